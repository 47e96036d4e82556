' A modal date picker that shows one month as a grid of day labels and returns the clicked day
' through the shared gsData as a dd/mm/yyyy string. Form_Load starts at today and fills the shared
' month table mMeses. Exibe uses that state to caption the month, lay out the grid and highlight
' the day before showing the form modally. The arrow images step the month and rebuild the grid
' through AjustaCalendario, which ends by calling sMarcaDia to move the red highlight.
Imports VBLibrary
Friend Class fCalendario
    Inherits VB6Form

    Public mLeft As Single
    Public mTop As Single
    Public mData As String = ""
    ''' <summary>
    ''' Grid index of the highlighted label, used by sMarcaDia to find the cell it must restore.
    ''' </summary>
    Private mIndDia As Short
    Private mOffSet As Short
    Private mDiasMes As Short
    ''' <summary>
    ''' OLE colour the highlighted label had before it turned red, put back when the highlight
    ''' moves.
    ''' </summary>
    Private mCorAnt As Integer
    Private mDia As Short
    Private mMes As Short
    Private mAno As Short
    Public WithEvents lblDia As VB6ControlArray(Of VB6Label)
    Public lblDSem As VB6ControlArray(Of VB6Label)

    Public Sub Exibe()
        lblMesAno.Caption = mMeses(mMes).NomeMes & " " & mAno
        AjustaCalendario(mData)
        sMarcaDia(mIndDia)
        Me.Show(1, Nothing)
    End Sub

    Private Sub Form_Load() Handles MyBase.Load
        Me.Height = 2595
        Me.Width = Shape1.Width + 160
        Me.Left = VisualBasic6_Support.Screen6.Width / 2 - Me.Width / 2
        Me.Top = VisualBasic6_Support.Screen6.Height / 2 - Me.Height / 2
        VB6Methods.DoEvents6()
        mCorAnt = VB6Support.ToOleColor6(lblDia(0).BackColor)
        MontaMeses()
        mData = VB6Methods.Format6(Today, "dd/mm/yyyy", 0, 0)
        mDia = Day(CDate(mData))
        mMes = Month(CDate(mData))
        mAno = Year(CDate(mData))
        gsData = mData
    End Sub

    Private Sub Form_QueryUnload(ByRef Cancel As Short, ByRef UnloadMode As Short) Handles MyBase.QueryUnload
        ' UnloadMode 1 is an Unload from code, as in lblDia_Click, so a chosen date survives while
        ' any other way of closing clears gsData.
        If UnloadMode <> 1 Then gsData = ""
    End Sub

    Private Sub lblDia_Click(ByRef Index As Short) Handles lblDia.Click
        sMarcaDia(Index)
        ' mDia was just read from the clicked label's caption, so day 5 of month 3 in 2024 becomes
        ' "05/03/2024".
        mData = VB6Methods.Format6(mDia & "/" & mMes & "/" & mAno, "dd/mm/yyyy", 0, 0)
        gsData = mData
        VB6Methods.Unload6(Me)
    End Sub

    Private Sub sMarcaDia(ByVal pIndice As Short)
        ' Errors are ignored, so an unreadable caption leaves mDia unchanged.
        On Error Resume Next
        lblDia(mIndDia).BackColor = VB6Support.FromOleColor6(mCorAnt)
        lblDia(mIndDia).BorderStyle = VB6BorderStyleConstants.bsNone
        mCorAnt = VB6Support.ToOleColor6(lblDia(pIndice).BackColor)
        lblDia(pIndice).BackColor = System.Drawing.Color.Red
        lblDia(pIndice).BorderStyle = VB6BorderStyleConstants.bsFixedSingle
        mDia = CShort(lblDia(pIndice).Caption)
        mIndDia = pIndice
    End Sub

    Friend Sub AjustaCalendario(ByVal pData As Date)
        On Error Resume Next
        Dim vDiaSemana As Short
        Dim vWeekDayCont As Short
        Dim vDiaMesCont As Short = 1
        Dim vMesValidacao As Short = Month(pData)
        Dim vAnoValidacao As Short = Year(pData)
        Dim vData As Object = Nothing
        'Ajusta Fevereiro
        mMeses(2).DiasMes = 28
        ' February gets 29 days when the year divides by 4, and every call first resets it to 28.
        If vMesValidacao = 2 And vAnoValidacao Mod 4 = 0 Then
            mMeses(2).DiasMes = 29
        End If
        'FIM -  Ajusta Fevereiro
        Dim iAux As Short
        ' Every cell is blanked and disabled first, so only the current month's days can be
        ' clicked.
        For iAux = 0 To 42
            lblDia(iAux).Caption = ""
            lblDia(iAux).BackColor = System.Drawing.SystemColors.Window
            lblDia(iAux).BorderStyle = VB6BorderStyleConstants.bsNone
            lblDia(iAux).Enabled = False
        Next iAux
        VB6Methods.DoEvents6()
        vData = VB6Methods.Format6(VB6Methods.Format6(vDiaMesCont, "0#", 0, 0) & "/" & VB6Methods.Format6(vMesValidacao, "0#", 0, 0) & "/" & vAnoValidacao, "dd/mm/yyyy", 0, 0)
        ' The grid's weeks start on Monday, so Sunday (1) maps to column 6 and other days to
        ' weekday minus 2; a month that starts on Wednesday (4) puts day 1 at index 2.
        vDiaSemana = VB6Support.Weekday6(CDate(vData), vbSunday)
        If vDiaSemana = 1 Then
            vWeekDayCont = 6
        Else
            vWeekDayCont = vDiaSemana - 2
        End If
        mOffSet = vDiaSemana
        ' Day 15 with day 1 at index 2 lands at index 16.
        mIndDia = Day(pData) + vWeekDayCont - 1
        Dim iAuxDia As Short
        Dim lMaxIndice As Short
        iAuxDia = 1
        ' A 30-day month with day 1 at index 2 fills indexes 2 through 31.
        lMaxIndice = mMeses(vMesValidacao).DiasMes - 1 + vWeekDayCont

        For iAux = vWeekDayCont To lMaxIndice
            lblDia(iAux).Caption = iAuxDia
            lblDia(iAux).Enabled = True

            vData = VB6Methods.Format6(iAuxDia & "/" & vMesValidacao & "/" & vAnoValidacao, "dd/mm/yyyy", 0, 0)

            vWeekDayCont = vWeekDayCont + 1
            iAuxDia = iAuxDia + 1
        Next iAux
        VB6Methods.DoEvents6()
        ' This reads the form's current month, mMes, rather than the month of pData.
        mDiasMes = mMeses(mMes).DiasMes
        sMarcaDia(mIndDia)
    End Sub

    Friend Sub MontaMeses()
        mMeses(1).NomeMes = "Janeiro"
        mMeses(1).DiasMes = 31
        mMeses(2).NomeMes = "Fevereiro"
        mMeses(2).DiasMes = 28
        mMeses(3).NomeMes = "Março"
        mMeses(3).DiasMes = 31
        mMeses(4).NomeMes = "Abril"
        mMeses(4).DiasMes = 30
        mMeses(5).NomeMes = "Maio"
        mMeses(5).DiasMes = 31
        mMeses(6).NomeMes = "Junho"
        mMeses(6).DiasMes = 30
        mMeses(7).NomeMes = "Julho"
        mMeses(7).DiasMes = 31
        mMeses(8).NomeMes = "Agosto"
        mMeses(8).DiasMes = 31
        mMeses(9).NomeMes = "Setembro"
        mMeses(9).DiasMes = 30
        mMeses(10).NomeMes = "Outubro"
        mMeses(10).DiasMes = 31
        mMeses(11).NomeMes = "Novembro"
        mMeses(11).DiasMes = 30
        mMeses(12).NomeMes = "Dezembro"
        mMeses(12).DiasMes = 31
    End Sub

    Private Sub picDir_Click() Handles picDir.Click
        On Error Resume Next
        ' Stepping past December rolls over to January of the next year.
        mMes = mMes + 1
        If mMes > 12 Then
            mMes = 1
            mAno = mAno + 1
        End If
        lblMesAno.Caption = mMeses(mMes).NomeMes & " " & mAno
        ' The day is clamped to the new month's length, so 31 becomes 30 when moving into April.
        If mDia > mMeses(mMes).DiasMes Then
            mDia = mMeses(mMes).DiasMes
        End If
        ' The string is converted to a Date when it is passed to AjustaCalendario.
        mData = VB6Methods.Format6(mDia & "/" & mMes & "/" & mAno, Nothing, 0, 0)
        AjustaCalendario(mData)
    End Sub

    Private Sub picEsq_Click() Handles picEsq.Click
        On Error Resume Next
        ' Stepping before January rolls back to December of the previous year, with the same
        ' clamping as picDir_Click.
        mMes = mMes - 1
        If mMes < 1 Then
            mMes = 12
            mAno = mAno - 1
        End If
        lblMesAno.Caption = mMeses(mMes).NomeMes & " " & mAno
        If mDia > mMeses(mMes).DiasMes Then
            mDia = mMeses(mMes).DiasMes
        End If
        mData = VB6Methods.Format6(mDia & "/" & mMes & "/" & mAno, Nothing, 0, 0)
        AjustaCalendario(mData)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' InitializeComponents then builds the lblDia and lblDSem control arrays that every
        ' handler indexes.
        MyBase.New()
        InitializeComponents()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub InitializeComponents()

        ' This call is required by the designer.
        ObjectIsInitializing = True
        InitializeComponent()
        lblDia = New VB6ControlArray(Of VB6Label)(New VB6Label() {lblDia_041, lblDia_040, lblDia_039, lblDia_038, lblDia_037, lblDia_036, lblDia_035, lblDia_034, lblDia_033, lblDia_032, lblDia_031, lblDia_030, lblDia_029, lblDia_028, lblDia_027, lblDia_026, lblDia_025, lblDia_024, lblDia_023, lblDia_022, lblDia_021, lblDia_020, lblDia_019, lblDia_018, lblDia_017, lblDia_016, lblDia_015, lblDia_014, lblDia_013, lblDia_012, lblDia_011, lblDia_010, lblDia_009, lblDia_008, lblDia_007, lblDia_006, lblDia_005, lblDia_004, lblDia_003, lblDia_002, lblDia_001, lblDia_000})
        lblDSem = New VB6ControlArray(Of VB6Label)(New VB6Label() {lblDSem_006, lblDSem_005, lblDSem_004, lblDSem_003, lblDSem_002, lblDSem_001, lblDSem_000})
        ObjectIsInitializing = False
    End Sub

End Class
