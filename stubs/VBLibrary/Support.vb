' Stand-in for the VB6 support library's runtime functions: only the members that NorroRel calls,
' written from those callers.

Namespace VBLibrary
    <AttributeUsage(AttributeTargets.Class)>
    Public Class VB6ObjectAttribute
        Inherits Attribute

        Public ReadOnly Property ProgId As String

        Public Sub New(ByVal progId As String)
            Me.ProgId = progId
        End Sub
    End Class

    Public Module VB6Methods
        ''' <summary>Loads the form, raising its Load, without showing it.</summary>
        Public Sub Load6(ByVal form As VB6Form)
            form.LoadForm()
        End Sub

        ''' <summary>Closes the form as code does (QueryUnload's UnloadMode 1).</summary>
        Public Sub Unload6(ByVal form As VB6Form)
            form.UnloadForm()
        End Sub

        Public Sub DoEvents6()
            Application.DoEvents()
        End Sub

        ''' <summary>
        ''' VB6's Format for the formats NorroRel uses: none (the value as text), a number format
        ''' such as "0#", and a date format such as "dd/mm/yyyy", where mm is the month and a text
        ''' value is read as a date in the current culture.
        ''' </summary>
        Public Function Format6(ByVal Expression As Object, ByVal Style As String, ByVal DayOfWeek As Integer, ByVal WeekOfYear As Integer) As String
            If String.IsNullOrEmpty(Style) Then Return CStr(Expression)
            If IsNumeric(Expression) Then Return CDbl(Expression).ToString(Style, CultureInfo.CurrentCulture)
            Return CDate(Expression).ToString(Style.Replace("m", "M"), CultureInfo.CurrentCulture)
        End Function
    End Module

    Public Class VB6Screen
        Public ReadOnly Property Width As Single
            Get
                Return Screen.PrimaryScreen.Bounds.Width * TwipsPerPixel
            End Get
        End Property

        Public ReadOnly Property Height As Single
            Get
                Return Screen.PrimaryScreen.Bounds.Height * TwipsPerPixel
            End Get
        End Property
    End Class

    Public Module VisualBasic6_Support
        ''' <summary>The screen's size in twips.</summary>
        Public ReadOnly Screen6 As New VB6Screen

        ''' <summary>This stand-in has nothing to set up.</summary>
        Public Sub EnsureVB6LibraryInitialization()
        End Sub
    End Module

    Public Module VB6Support
        Public Function ToOleColor6(ByVal color As Color) As Integer
            Return ColorTranslator.ToOle(color)
        End Function

        Public Function FromOleColor6(ByVal oleColor As Integer) As Color
            Return ColorTranslator.FromOle(oleColor)
        End Function

        Public Function Weekday6(ByVal dateValue As Date, ByVal firstDayOfWeek As FirstDayOfWeek) As Integer
            Return Weekday(dateValue, firstDayOfWeek)
        End Function
    End Module
End Namespace

Namespace VBLibrary.Events
    Public Delegate Sub VB6EventHandler(ByVal sender As Object, ByVal e As EventArgs)

    Public Class VB6EventDispatcher
        ''' <summary>Raises the sender's own event of that name, declared with VB6EventHandler.</summary>
        Public Shared Sub Raise(ByVal sender As Object, ByVal eventName As String)
            Dim type As Type = sender.GetType()
            Dim field As FieldInfo = Nothing
            Do While field Is Nothing AndAlso type IsNot Nothing
                field = type.GetField(eventName & "Event", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                type = type.BaseType
            Loop
            Dim handler = TryCast(field?.GetValue(sender), VB6EventHandler)
            handler?.Invoke(sender, EventArgs.Empty)
        End Sub
    End Class
End Namespace
