<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class BuildTests
    <Fact>
    Public Sub DalroRaStaysNineteenPixelsSquare()
        Using host As New Form, picker As New DalroRa
            host.Controls.Add(picker)
            ' A new DalroRa comes up at 19 by 19 pixels, which at 15 twips a pixel is the 285
            ' twips checked next.
            Assert.Equal(New Size(19, 19), picker.Size)
            Assert.Equal(285.0!, picker.WidthTwips)
            ' The resize request is overridden: the control keeps itself at 19 by 19.
            picker.Size = New Size(60, 40)
            Assert.Equal(New Size(19, 19), picker.Size)
        End Using
    End Sub

    <Fact>
    Public Sub AjustaCalendarioLaysOutDecember2026()
        Using cal As New fCalendario
            ' Load6 raises the form's Load without showing it, so the layout runs with no form on
            ' screen.
            VB6Methods.Load6(cal)
            cal.AjustaCalendario(#12/15/2026#)
            Assert.Equal("t", cal.lblDSem(1).Caption)
            ' The 1st, a Tuesday, is in cell 1, so cell i holds day i.
            For i = 0 To 41
                Dim cell = cal.lblDia(i)
                ' Of the 42 cells, only 1 to 31 hold a day; cell 0 and cells 32 to 41 stay blank
                ' and disabled.
                Dim filled = i >= 1 AndAlso i <= 31
                Assert.Equal(If(filled, CStr(i), ""), cell.Caption)
                Assert.Equal(filled, cell.Enabled)
                Dim marked = (i = 15)
                Assert.Equal(If(marked, Color.Red, SystemColors.Window), cell.BackColor)
                Assert.Equal(If(marked, VB6BorderStyleConstants.bsFixedSingle, VB6BorderStyleConstants.bsNone), cell.BorderStyle)
            Next
        End Using
    End Sub
End Class
