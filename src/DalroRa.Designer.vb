<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DalroRa
    Inherits VBLibrary.VB6UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DalroRa))
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'DalroRa
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96!,96!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"),System.Drawing.Image)
		Me.Name = "DalroRa"
		Me.Size = New System.Drawing.Size(33,31)
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)

End Sub
End Class
