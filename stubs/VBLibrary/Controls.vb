' Stand-in for the VB6 support library's controls and forms: only the members that NorroRel calls,
' written from those callers. Sizes and positions given in twips are 15 to a pixel (96 DPI).

Namespace VBRUN
    Public Enum FormBorderStyleConstants
        vbFixedToolWindow = 4
    End Enum
End Namespace

Namespace VBLibrary
    Public Enum VB6AppearanceConstants
        Flat = 0
    End Enum

    Public Enum VB6BorderStyleConstants
        bsNone = 0
        bsFixedSingle = 1
    End Enum

    Public Class VB6UserControl
        Inherits UserControl
        Implements ISupportInitialize

        Protected Property ObjectIsInitializing As Boolean

        Public Sub New()
            UserControl_Initialize_VB6()
        End Sub

        Protected Overridable Sub InitializeComponents()
        End Sub

        ''' <summary>VB6's Initialize: called once, when the control is created.</summary>
        Protected Overridable Sub UserControl_Initialize_VB6()
        End Sub

        ' The designer brackets its settings with these; nothing waits for their end.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Property WidthTwips As Single
            Get
                Return Width * TwipsPerPixel
            End Get
            Set(value As Single)
                Width = CInt(value / TwipsPerPixel)
            End Set
        End Property

        Public Property HeightTwips As Single
            Get
                Return Height * TwipsPerPixel
            End Get
            Set(value As Single)
                Height = CInt(value / TwipsPerPixel)
            End Set
        End Property
    End Class

    Public Class VB6Form
        Inherits Form

        Private mLoaded As Boolean
        Private mUnloading As Boolean
        Private mBorderStyle As VBRUN.FormBorderStyleConstants

        ''' <summary>Raised before the form closes: UnloadMode is 1 for Unload6, 0 for the window's close box; a non-zero Cancel keeps it open.</summary>
        Public Event QueryUnload(ByRef Cancel As Short, ByRef UnloadMode As Short)

        Protected Property ObjectIsInitializing As Boolean
        Public Property AutoRedraw As Boolean
        Public Property FillColor As Color

        Protected Overridable Sub InitializeComponents()
        End Sub

        Public Property MaxButton As Boolean
            Get
                Return MaximizeBox
            End Get
            Set(value As Boolean)
                MaximizeBox = value
            End Set
        End Property

        Public Property MinButton As Boolean
            Get
                Return MinimizeBox
            End Get
            Set(value As Boolean)
                MinimizeBox = value
            End Set
        End Property

        Public Shadows Property BorderStyle As VBRUN.FormBorderStyleConstants
            Get
                Return mBorderStyle
            End Get
            Set(value As VBRUN.FormBorderStyleConstants)
                mBorderStyle = value
                ' Only vbFixedToolWindow changes the window here; any other value is kept for the
                ' getter but leaves the border as it was, whereas a VB6 form gives each
                ' BorderStyle value its own border.
                If value = VBRUN.FormBorderStyleConstants.vbFixedToolWindow Then FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
            End Set
        End Property

        Public Shadows Property Left As Single
            Get
                Return MyBase.Left * TwipsPerPixel
            End Get
            Set(value As Single)
                MyBase.Left = CInt(value / TwipsPerPixel)
            End Set
        End Property

        Public Shadows Property Top As Single
            Get
                Return MyBase.Top * TwipsPerPixel
            End Get
            Set(value As Single)
                MyBase.Top = CInt(value / TwipsPerPixel)
            End Set
        End Property

        Public Shadows Property Width As Single
            Get
                Return MyBase.Width * TwipsPerPixel
            End Get
            Set(value As Single)
                MyBase.Width = CInt(value / TwipsPerPixel)
            End Set
        End Property

        Public Shadows Property Height As Single
            Get
                Return MyBase.Height * TwipsPerPixel
            End Get
            Set(value As Single)
                MyBase.Height = CInt(value / TwipsPerPixel)
            End Set
        End Property

        ''' <summary>VB6's Show: modal 1 shows the form modally.</summary>
        Public Overloads Sub Show(ByVal Modal As Short, ByVal OwnerForm As IWin32Window)
            If Modal = 1 Then
                ShowDialog(OwnerForm)
            Else
                Show(OwnerForm)
            End If
        End Sub

        ''' <summary>Raises Load unless it has been raised already.</summary>
        Friend Sub LoadForm()
            OnLoad(EventArgs.Empty)
        End Sub

        Friend Sub UnloadForm()
            mUnloading = True
            Try
                Close()
            Finally
                mUnloading = False
            End Try
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            If mLoaded Then
                ' Mono's ShowDialog disables every form that has raised Load, this one too when
                ' Load6 raised it before the form was shown.
                Enabled = True
                Return
            End If
            mLoaded = True
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            Dim cancel As Short = 0
            Dim unloadMode As Short = If(mUnloading, 1S, 0S)
            RaiseEvent QueryUnload(cancel, unloadMode)
            e.Cancel = cancel <> 0
            MyBase.OnFormClosing(e)
        End Sub
    End Class

    Public Class VB6Label
        Inherits Label

        ''' <summary>
        ''' Appearance is only stored in this stub, so Flat changes nothing drawn, while in VB6 a
        ''' Flat label or picture box draws its single border flat instead of sunken.
        ''' </summary>
        Public Property Appearance As VB6AppearanceConstants

        Public Property Caption As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Shadows Property BorderStyle As VB6BorderStyleConstants
            Get
                Return ToVB6BorderStyle(MyBase.BorderStyle)
            End Get
            Set(value As VB6BorderStyleConstants)
                MyBase.BorderStyle = FromVB6BorderStyle(value)
            End Set
        End Property
    End Class

    Public Class VB6PictureBox
        Inherits PictureBox

        Public Property Appearance As VB6AppearanceConstants

        Public Shadows Property BorderStyle As VB6BorderStyleConstants
            Get
                Return ToVB6BorderStyle(MyBase.BorderStyle)
            End Get
            Set(value As VB6BorderStyleConstants)
                MyBase.BorderStyle = FromVB6BorderStyle(value)
            End Set
        End Property
    End Class

    ''' <summary>A graphic that is no child control: it draws itself on its container.</summary>
    Public MustInherit Class VB6Graphic
        Inherits Component
        Implements ISupportInitialize

        Private mContainer As Control

        Public Property Name As String
        Public Property Name6 As String
        Public Property ParentForm As Form

        Public Shadows Property Container As Control
            Get
                Return mContainer
            End Get
            Set(value As Control)
                If mContainer IsNot Nothing Then RemoveHandler mContainer.Paint, AddressOf PaintOn
                mContainer = value
                If value IsNot Nothing Then AddHandler value.Paint, AddressOf PaintOn
            End Set
        End Property

        Private Sub PaintOn(sender As Object, e As PaintEventArgs)
            Draw(e.Graphics)
        End Sub

        Protected MustOverride Sub Draw(g As Graphics)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If mContainer IsNot Nothing Then mContainer.Invalidate()
        End Sub
    End Class

    Public Class VB6Line
        Inherits VB6Graphic

        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single

        Protected Overrides Sub Draw(g As Graphics)
            g.DrawLine(SystemPens.WindowText, X1 / TwipsPerPixel, Y1 / TwipsPerPixel, X2 / TwipsPerPixel, Y2 / TwipsPerPixel)
        End Sub
    End Class

    Public Class VB6Shape
        Inherits VB6Graphic

        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property BorderColor As Color = SystemColors.WindowText

        Protected Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawRectangle(pen, Left / TwipsPerPixel, Top / TwipsPerPixel, Width / TwipsPerPixel - 1, Height / TwipsPerPixel - 1)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' A VB6 control array: each control stands at the number that ends its name (lblDia_015 is
    ''' item 15), and a click on any of them raises Click with that number.
    ''' </summary>
    Public Class VB6ControlArray(Of T As Control)
        Private ReadOnly mItems As New Dictionary(Of Integer, T)

        Public Event Click(ByRef Index As Short)

        Public Sub New(ByVal controls As T())
            For Each ctl As T In controls
                Dim index As Short = CShort(ctl.Name.Substring(ctl.Name.LastIndexOf("_"c) + 1))
                mItems.Add(index, ctl)
                AddHandler ctl.Click, Sub() RaiseEvent Click(index)
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Integer) As T
            Get
                Return mItems(Index)
            End Get
        End Property
    End Class

    Friend Module ControlHelpers
        Public Const TwipsPerPixel As Single = 15

        Public Function FromVB6BorderStyle(ByVal value As VB6BorderStyleConstants) As BorderStyle
            Return If(value = VB6BorderStyleConstants.bsFixedSingle, BorderStyle.FixedSingle, BorderStyle.None)
        End Function

        Public Function ToVB6BorderStyle(ByVal value As BorderStyle) As VB6BorderStyleConstants
            Return If(value = BorderStyle.None, VB6BorderStyleConstants.bsNone, VB6BorderStyleConstants.bsFixedSingle)
        End Function
    End Module
End Namespace
