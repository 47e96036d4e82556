Imports System.Reflection
Imports System.Runtime.ExceptionServices

Public Class PickTests
    ''' <summary>
    ''' Set afresh by each PickWith; Clicks counts how often it raised Click.
    ''' </summary>
    Private Picker As DalroRa
    Private Clicks As Integer

    ''' <summary>Clicks the control as a user does: through its own Click event.</summary>
    Private Shared Sub ClickOn(ByVal target As Control)
        ' OnClick is protected, so reflection calls it on the Control base to raise Click with no
        ' mouse.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks a DalroRa, and runs the steps on its calendar while the calendar is shown.</summary>
    Private Sub PickWith(ByVal steps As Action(Of fCalendario))
        Picker = New DalroRa
        AddHandler Picker.Click, Sub() Clicks += 1
        Dim failure As ExceptionDispatchInfo = Nothing
        Using timer As New Timer With {.Interval = 50}
            ' The steps run from Tick on the UI thread, polling every 50 ms until a calendar is
            ' visible.
            AddHandler timer.Tick,
                Sub()
                    Dim cal = Application.OpenForms.OfType(Of fCalendario).FirstOrDefault(Function(f) f.Visible)
                    If cal Is Nothing Then Return
                    ' Stopping first keeps a later tick from starting the steps again on the same
                    ' calendar.
                    timer.Stop()
                    Try
                        steps(cal)
                        Assert.False(cal.Visible, "The calendar is still open.")
                    Catch ex As Exception
                        failure = ExceptionDispatchInfo.Capture(ex)
                        ' Closing on failure takes the calendar down so the click can return and
                        ' the failure be thrown.
                        cal.Close()
                    End Try
                End Sub
            timer.Start()
            ClickOn(Picker)
        End Using
        ' Rethrows a failure from the steps with its original stack; Nothing means they passed.
        failure?.Throw()
    End Sub

    Private Shared Function Marked(ByVal cal As fCalendario) As String
        ' Single throws unless exactly one of the 42 cells is red, so this also checks there is
        ' one marked day.
        Return Enumerable.Range(0, 42).Select(Function(i) cal.lblDia(i)).Single(Function(l) l.BackColor = Color.Red).Caption
    End Function

    Private Shared Function Cell(ByVal cal As fCalendario, ByVal caption As String) As VB6Label
        ' Only for a caption found once; blank cells share an empty caption and would make Single
        ' throw.
        Return Enumerable.Range(0, 42).Select(Function(i) cal.lblDia(i)).Single(Function(l) l.Caption = caption)
    End Function

    <Fact>
    Public Sub PicksADayOfTheNextMonth()
        ' Only its year and month are used, so AddMonths clamping a day such as Jan 31 does not
        ' matter.
        Dim nextMonth = Today.AddMonths(1)
        PickWith(Sub(cal)
                     Assert.Equal(CStr(Today.Day), Marked(cal))
                     ClickOn(cal.picDir)
                     ' The caption reads month then year, so its second word is the year.
                     Assert.Equal(CStr(nextMonth.Year), cal.lblMesAno.Caption.Split(" "c)(1))
                     ClickOn(Cell(cal, "5"))
                 End Sub)
        ' Data is the picked day as dd/MM/yyyy: the 5th of March 2027 gives 05/03/2027.
        Assert.Equal(New Date(nextMonth.Year, nextMonth.Month, 5).ToString("dd/MM/yyyy"), Picker.Data)
        Assert.Equal(1, Clicks)
    End Sub

    <Fact>
    Public Sub ClosingWithoutAPickLeavesDataEmpty()
        PickWith(Sub(cal) cal.Close())
        Assert.Equal("", Picker.Data)
        Assert.Equal(0, Clicks)
    End Sub

    <Fact>
    Public Sub GoesBackAcrossTheYearsEndClampingIntoFebruary()
        PickWith(Sub(cal)
                     ' picDir steps forward until the calendar shows March, whose year then comes
                     ' from the caption.
                     Do Until cal.lblMesAno.Caption.StartsWith("Março ")
                         ClickOn(cal.picDir)
                     Loop
                     Dim year = CInt(cal.lblMesAno.Caption.Split(" "c)(1))
                     cal.AjustaCalendario(New Date(year, 3, 31))
                     Assert.Equal("31", Marked(cal))
                     For Each monthYear In {"Fevereiro " & year, "Janeiro " & year, "Dezembro " & (year - 1)}
                         ClickOn(cal.picEsq)
                         Assert.Equal(monthYear, cal.lblMesAno.Caption)
                         ' The 31st clamps to 28 on reaching February and stays 28 in January and
                         ' across the year's end into December.
                         Assert.Equal("28", Marked(cal))
                     Next
                     cal.Close()
                 End Sub)
    End Sub
End Class
