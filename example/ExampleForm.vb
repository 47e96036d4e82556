''' <summary>Hosts one DalroRa: the label shows its Data each time it raises Click.</summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' WithEvents lets Picker_Click attach through Handles.
    ''' </summary>
    Private WithEvents Picker As New NorroRel.DalroRa With {.Location = New Point(12, 12), .BorderStyle = BorderStyle.FixedSingle}
    Private ReadOnly Picked As New Label With {.Location = New Point(40, 14), .AutoSize = True, .Name = "Picked"}

    Public Sub New()
        Text = "NorroRel"
        ClientSize = New Size(200, 45)
        Controls.Add(Picker)
        Controls.Add(Picked)
    End Sub

    Private Sub Picker_Click(sender As Object, e As EventArgs) Handles Picker.Click
        ' Click follows only a completed pick, so Data here is the picked date, such as
        ' 05/03/2027.
        Picked.Text = Picker.Data
    End Sub

    Public Shared Sub Main()
        Application.Run(New ExampleForm)
    End Sub
End Class
