Imports System.ComponentModel
Imports VBLibrary
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fCalendario
	Inherits VB6Form

	'Descartar substituições de formulário para limpar a lista de componentes.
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

	'Exigido pelo Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'OBSERVAÇÃO: o procedimento a seguir é exigido pela Janela de Desenho do Windows Form
	'Pode ser modificado usando a Janela de Desenho do Windows Form. 
	'Não o modifique usando o editor de códigos.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As New ComponentResourceManager(GetType(fCalendario))
		Me.picDir = New VB6PictureBox()
		Me.picEsq = New VB6PictureBox()
		Me.lblDia_041 = New VB6Label()
		Me.lblDia_040 = New VB6Label()
		Me.lblDia_039 = New VB6Label()
		Me.lblDia_038 = New VB6Label()
		Me.lblDia_037 = New VB6Label()
		Me.lblDia_036 = New VB6Label()
		Me.lblDia_035 = New VB6Label()
		Me.lblMesAno = New VB6Label()
		Me.Line1 = New VB6Line()
		Me.Shape1 = New VB6Shape()
		Me.lblDia_034 = New VB6Label()
		Me.lblDia_033 = New VB6Label()
		Me.lblDia_032 = New VB6Label()
		Me.lblDia_031 = New VB6Label()
		Me.lblDia_030 = New VB6Label()
		Me.lblDia_029 = New VB6Label()
		Me.lblDia_028 = New VB6Label()
		Me.lblDia_027 = New VB6Label()
		Me.lblDia_026 = New VB6Label()
		Me.lblDia_025 = New VB6Label()
		Me.lblDia_024 = New VB6Label()
		Me.lblDia_023 = New VB6Label()
		Me.lblDia_022 = New VB6Label()
		Me.lblDia_021 = New VB6Label()
		Me.lblDia_020 = New VB6Label()
		Me.lblDia_019 = New VB6Label()
		Me.lblDia_018 = New VB6Label()
		Me.lblDia_017 = New VB6Label()
		Me.lblDia_016 = New VB6Label()
		Me.lblDia_015 = New VB6Label()
		Me.lblDia_014 = New VB6Label()
		Me.lblDia_013 = New VB6Label()
		Me.lblDia_012 = New VB6Label()
		Me.lblDia_011 = New VB6Label()
		Me.lblDia_010 = New VB6Label()
		Me.lblDia_009 = New VB6Label()
		Me.lblDia_008 = New VB6Label()
		Me.lblDia_007 = New VB6Label()
		Me.lblDia_006 = New VB6Label()
		Me.lblDia_005 = New VB6Label()
		Me.lblDia_004 = New VB6Label()
		Me.lblDia_003 = New VB6Label()
		Me.lblDia_002 = New VB6Label()
		Me.lblDSem_006 = New VB6Label()
		Me.lblDSem_005 = New VB6Label()
		Me.lblDSem_004 = New VB6Label()
		Me.lblDSem_003 = New VB6Label()
		Me.lblDSem_002 = New VB6Label()
		Me.lblDSem_001 = New VB6Label()
		Me.lblDSem_000 = New VB6Label()
		Me.lblDia_001 = New VB6Label()
		Me.lblDia_000 = New VB6Label()
		CType(Me.picDir, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picEsq, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Line1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Shape1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'picDir
		'
		Me.picDir.Appearance = VB6AppearanceConstants.Flat
		Me.picDir.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.picDir.BackgroundImage = CType(resources.GetObject("picDir.BackgroundImage"), System.Drawing.Image)
		Me.picDir.BorderStyle = VB6BorderStyleConstants.bsNone
		Me.picDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picDir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picDir.Location = New System.Drawing.Point(132, 0)
		Me.picDir.Name = "picDir"
        Me.picDir.Size = New System.Drawing.Size(17, 17)
		Me.picDir.TabIndex = 44
		'
		'picEsq
		'
		Me.picEsq.Appearance = VB6AppearanceConstants.Flat
		Me.picEsq.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.picEsq.BackgroundImage = CType(resources.GetObject("picEsq.BackgroundImage"), System.Drawing.Image)
		Me.picEsq.BorderStyle = VB6BorderStyleConstants.bsNone
		Me.picEsq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picEsq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picEsq.Location = New System.Drawing.Point(0, 0)
		Me.picEsq.Name = "picEsq"
        Me.picEsq.Size = New System.Drawing.Size(17, 17)
		Me.picEsq.TabIndex = 42
		'
		'lblDia_041
		'
		Me.lblDia_041.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_041.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_041.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_041.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_041.Location = New System.Drawing.Point(124, 128)
		Me.lblDia_041.Name = "lblDia_041"
        Me.lblDia_041.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_041.TabIndex = 51
		Me.lblDia_041.Text = "11"
		Me.lblDia_041.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_040
		'
		Me.lblDia_040.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_040.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_040.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_040.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_040.Location = New System.Drawing.Point(104, 128)
		Me.lblDia_040.Name = "lblDia_040"
        Me.lblDia_040.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_040.TabIndex = 50
		Me.lblDia_040.Text = "10"
		Me.lblDia_040.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_039
		'
		Me.lblDia_039.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_039.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_039.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_039.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_039.Location = New System.Drawing.Point(84, 128)
		Me.lblDia_039.Name = "lblDia_039"
        Me.lblDia_039.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_039.TabIndex = 49
		Me.lblDia_039.Text = "9"
		Me.lblDia_039.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_038
		'
		Me.lblDia_038.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_038.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_038.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_038.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_038.Location = New System.Drawing.Point(64, 128)
		Me.lblDia_038.Name = "lblDia_038"
        Me.lblDia_038.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_038.TabIndex = 48
		Me.lblDia_038.Text = "8"
		Me.lblDia_038.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_037
		'
		Me.lblDia_037.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_037.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_037.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_037.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_037.Location = New System.Drawing.Point(44, 128)
		Me.lblDia_037.Name = "lblDia_037"
        Me.lblDia_037.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_037.TabIndex = 47
		Me.lblDia_037.Text = "7"
		Me.lblDia_037.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_036
		'
		Me.lblDia_036.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_036.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_036.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_036.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_036.Location = New System.Drawing.Point(24, 128)
		Me.lblDia_036.Name = "lblDia_036"
        Me.lblDia_036.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_036.TabIndex = 46
		Me.lblDia_036.Text = "6"
		Me.lblDia_036.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_035
		'
		Me.lblDia_035.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_035.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_035.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_035.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_035.Location = New System.Drawing.Point(4, 128)
		Me.lblDia_035.Name = "lblDia_035"
        Me.lblDia_035.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_035.TabIndex = 45
		Me.lblDia_035.Text = "5"
		Me.lblDia_035.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblMesAno
		'
		Me.lblMesAno.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lblMesAno.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMesAno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMesAno.Location = New System.Drawing.Point(16, 0)
		Me.lblMesAno.Name = "lblMesAno"
        Me.lblMesAno.Size = New System.Drawing.Size(117, 17)
		Me.lblMesAno.TabIndex = 43
		Me.lblMesAno.Text = "Mes e Ano"
		Me.lblMesAno.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Line1
		'
        Me.Line1.Container = Me
        Me.Line1.Name = "Line1"
        Me.Line1.Name6 = "Line1"
        Me.Line1.ParentForm = Me
		Me.Line1.X1 = 60.0!
		Me.Line1.X2 = 2160.0!
		Me.Line1.Y1 = 600.0!
		Me.Line1.Y2 = 600.0!
		'
		'Shape1
		'
		Me.Shape1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.Shape1.Container = Me
        Me.Shape1.Height = 2235.0!
        Me.Shape1.Left = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Name6 = "Shape1"
        Me.Shape1.ParentForm = Me
        Me.Shape1.Top = 0.0!
        Me.Shape1.Width = 2235.0!
		'
		'lblDia_034
		'
		Me.lblDia_034.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_034.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_034.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_034.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_034.Location = New System.Drawing.Point(124, 112)
		Me.lblDia_034.Name = "lblDia_034"
        Me.lblDia_034.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_034.TabIndex = 41
		Me.lblDia_034.Text = "4"
		Me.lblDia_034.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_033
		'
		Me.lblDia_033.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_033.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_033.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_033.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_033.Location = New System.Drawing.Point(104, 112)
		Me.lblDia_033.Name = "lblDia_033"
        Me.lblDia_033.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_033.TabIndex = 40
		Me.lblDia_033.Text = "3"
		Me.lblDia_033.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_032
		'
		Me.lblDia_032.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_032.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_032.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_032.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_032.Location = New System.Drawing.Point(84, 112)
		Me.lblDia_032.Name = "lblDia_032"
        Me.lblDia_032.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_032.TabIndex = 39
		Me.lblDia_032.Text = "2"
		Me.lblDia_032.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_031
		'
		Me.lblDia_031.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_031.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_031.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_031.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_031.Location = New System.Drawing.Point(64, 112)
		Me.lblDia_031.Name = "lblDia_031"
        Me.lblDia_031.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_031.TabIndex = 38
		Me.lblDia_031.Text = "1"
		Me.lblDia_031.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_030
		'
		Me.lblDia_030.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_030.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_030.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_030.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_030.Location = New System.Drawing.Point(44, 112)
		Me.lblDia_030.Name = "lblDia_030"
        Me.lblDia_030.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_030.TabIndex = 37
		Me.lblDia_030.Text = "31"
		Me.lblDia_030.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_029
		'
		Me.lblDia_029.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_029.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_029.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_029.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_029.Location = New System.Drawing.Point(24, 112)
		Me.lblDia_029.Name = "lblDia_029"
        Me.lblDia_029.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_029.TabIndex = 36
		Me.lblDia_029.Text = "30"
		Me.lblDia_029.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_028
		'
		Me.lblDia_028.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_028.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_028.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_028.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_028.Location = New System.Drawing.Point(4, 112)
		Me.lblDia_028.Name = "lblDia_028"
        Me.lblDia_028.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_028.TabIndex = 35
		Me.lblDia_028.Text = "29"
		Me.lblDia_028.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_027
		'
		Me.lblDia_027.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_027.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_027.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_027.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_027.Location = New System.Drawing.Point(124, 96)
		Me.lblDia_027.Name = "lblDia_027"
        Me.lblDia_027.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_027.TabIndex = 34
		Me.lblDia_027.Text = "28"
		Me.lblDia_027.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_026
		'
		Me.lblDia_026.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_026.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_026.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_026.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_026.Location = New System.Drawing.Point(104, 96)
		Me.lblDia_026.Name = "lblDia_026"
        Me.lblDia_026.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_026.TabIndex = 33
		Me.lblDia_026.Text = "27"
		Me.lblDia_026.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_025
		'
		Me.lblDia_025.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_025.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_025.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_025.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_025.Location = New System.Drawing.Point(84, 96)
		Me.lblDia_025.Name = "lblDia_025"
        Me.lblDia_025.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_025.TabIndex = 32
		Me.lblDia_025.Text = "26"
		Me.lblDia_025.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_024
		'
		Me.lblDia_024.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_024.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_024.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_024.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_024.Location = New System.Drawing.Point(64, 96)
		Me.lblDia_024.Name = "lblDia_024"
        Me.lblDia_024.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_024.TabIndex = 31
		Me.lblDia_024.Text = "25"
		Me.lblDia_024.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_023
		'
		Me.lblDia_023.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_023.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_023.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_023.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_023.Location = New System.Drawing.Point(44, 96)
		Me.lblDia_023.Name = "lblDia_023"
        Me.lblDia_023.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_023.TabIndex = 30
		Me.lblDia_023.Text = "24"
		Me.lblDia_023.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_022
		'
		Me.lblDia_022.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_022.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_022.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_022.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_022.Location = New System.Drawing.Point(24, 96)
		Me.lblDia_022.Name = "lblDia_022"
        Me.lblDia_022.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_022.TabIndex = 29
		Me.lblDia_022.Text = "23"
		Me.lblDia_022.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_021
		'
		Me.lblDia_021.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_021.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_021.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_021.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_021.Location = New System.Drawing.Point(4, 96)
		Me.lblDia_021.Name = "lblDia_021"
        Me.lblDia_021.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_021.TabIndex = 28
		Me.lblDia_021.Text = "22"
		Me.lblDia_021.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_020
		'
		Me.lblDia_020.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_020.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_020.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_020.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_020.Location = New System.Drawing.Point(124, 80)
		Me.lblDia_020.Name = "lblDia_020"
        Me.lblDia_020.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_020.TabIndex = 27
		Me.lblDia_020.Text = "21"
		Me.lblDia_020.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_019
		'
		Me.lblDia_019.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_019.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_019.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_019.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_019.Location = New System.Drawing.Point(104, 80)
		Me.lblDia_019.Name = "lblDia_019"
        Me.lblDia_019.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_019.TabIndex = 26
		Me.lblDia_019.Text = "20"
		Me.lblDia_019.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_018
		'
		Me.lblDia_018.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_018.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_018.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_018.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_018.Location = New System.Drawing.Point(84, 80)
		Me.lblDia_018.Name = "lblDia_018"
        Me.lblDia_018.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_018.TabIndex = 25
		Me.lblDia_018.Text = "19"
		Me.lblDia_018.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_017
		'
		Me.lblDia_017.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_017.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_017.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_017.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_017.Location = New System.Drawing.Point(64, 80)
		Me.lblDia_017.Name = "lblDia_017"
        Me.lblDia_017.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_017.TabIndex = 24
		Me.lblDia_017.Text = "18"
		Me.lblDia_017.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_016
		'
		Me.lblDia_016.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_016.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_016.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_016.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_016.Location = New System.Drawing.Point(44, 80)
		Me.lblDia_016.Name = "lblDia_016"
        Me.lblDia_016.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_016.TabIndex = 23
		Me.lblDia_016.Text = "17"
		Me.lblDia_016.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_015
		'
		Me.lblDia_015.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_015.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_015.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_015.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_015.Location = New System.Drawing.Point(24, 80)
		Me.lblDia_015.Name = "lblDia_015"
        Me.lblDia_015.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_015.TabIndex = 22
		Me.lblDia_015.Text = "16"
		Me.lblDia_015.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_014
		'
		Me.lblDia_014.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_014.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_014.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_014.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_014.Location = New System.Drawing.Point(4, 80)
		Me.lblDia_014.Name = "lblDia_014"
        Me.lblDia_014.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_014.TabIndex = 21
		Me.lblDia_014.Text = "15"
		Me.lblDia_014.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_013
		'
		Me.lblDia_013.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_013.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_013.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_013.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_013.Location = New System.Drawing.Point(124, 64)
		Me.lblDia_013.Name = "lblDia_013"
        Me.lblDia_013.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_013.TabIndex = 20
		Me.lblDia_013.Text = "14"
		Me.lblDia_013.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_012
		'
		Me.lblDia_012.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_012.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_012.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_012.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_012.Location = New System.Drawing.Point(104, 64)
		Me.lblDia_012.Name = "lblDia_012"
        Me.lblDia_012.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_012.TabIndex = 19
		Me.lblDia_012.Text = "13"
		Me.lblDia_012.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_011
		'
		Me.lblDia_011.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_011.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_011.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_011.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_011.Location = New System.Drawing.Point(84, 64)
		Me.lblDia_011.Name = "lblDia_011"
        Me.lblDia_011.Size = New System.Drawing.Size(25, 16)
		Me.lblDia_011.TabIndex = 18
		Me.lblDia_011.Text = "12"
		Me.lblDia_011.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_010
		'
		Me.lblDia_010.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_010.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_010.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_010.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_010.Location = New System.Drawing.Point(64, 64)
		Me.lblDia_010.Name = "lblDia_010"
        Me.lblDia_010.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_010.TabIndex = 17
		Me.lblDia_010.Text = "11"
		Me.lblDia_010.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_009
		'
		Me.lblDia_009.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_009.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_009.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_009.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_009.Location = New System.Drawing.Point(44, 64)
		Me.lblDia_009.Name = "lblDia_009"
        Me.lblDia_009.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_009.TabIndex = 16
		Me.lblDia_009.Text = "10"
		Me.lblDia_009.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_008
		'
		Me.lblDia_008.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_008.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_008.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_008.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_008.Location = New System.Drawing.Point(24, 64)
		Me.lblDia_008.Name = "lblDia_008"
        Me.lblDia_008.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_008.TabIndex = 15
		Me.lblDia_008.Text = "9"
		Me.lblDia_008.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_007
		'
		Me.lblDia_007.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_007.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_007.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_007.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_007.Location = New System.Drawing.Point(4, 64)
		Me.lblDia_007.Name = "lblDia_007"
        Me.lblDia_007.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_007.TabIndex = 14
		Me.lblDia_007.Text = "8"
		Me.lblDia_007.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_006
		'
		Me.lblDia_006.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_006.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_006.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_006.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_006.Location = New System.Drawing.Point(124, 48)
		Me.lblDia_006.Name = "lblDia_006"
        Me.lblDia_006.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_006.TabIndex = 13
		Me.lblDia_006.Text = "7"
		Me.lblDia_006.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_005
		'
		Me.lblDia_005.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_005.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_005.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_005.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_005.Location = New System.Drawing.Point(104, 48)
		Me.lblDia_005.Name = "lblDia_005"
        Me.lblDia_005.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_005.TabIndex = 12
		Me.lblDia_005.Text = "6"
		Me.lblDia_005.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_004
		'
		Me.lblDia_004.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_004.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_004.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_004.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_004.Location = New System.Drawing.Point(84, 48)
		Me.lblDia_004.Name = "lblDia_004"
        Me.lblDia_004.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_004.TabIndex = 11
		Me.lblDia_004.Text = "5"
		Me.lblDia_004.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_003
		'
		Me.lblDia_003.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_003.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_003.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_003.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_003.Location = New System.Drawing.Point(64, 48)
		Me.lblDia_003.Name = "lblDia_003"
        Me.lblDia_003.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_003.TabIndex = 10
		Me.lblDia_003.Text = "4"
		Me.lblDia_003.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_002
		'
		Me.lblDia_002.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_002.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_002.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_002.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_002.Location = New System.Drawing.Point(44, 48)
		Me.lblDia_002.Name = "lblDia_002"
        Me.lblDia_002.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_002.TabIndex = 9
		Me.lblDia_002.Text = "3"
		Me.lblDia_002.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDSem_006
		'
		Me.lblDSem_006.BackColor = System.Drawing.SystemColors.Window
		Me.lblDSem_006.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSem_006.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSem_006.Location = New System.Drawing.Point(124, 24)
		Me.lblDSem_006.Name = "lblDSem_006"
        Me.lblDSem_006.Size = New System.Drawing.Size(21, 16)
		Me.lblDSem_006.TabIndex = 8
		Me.lblDSem_006.Text = "d"
		Me.lblDSem_006.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDSem_005
		'
		Me.lblDSem_005.BackColor = System.Drawing.SystemColors.Window
		Me.lblDSem_005.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSem_005.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSem_005.Location = New System.Drawing.Point(104, 24)
		Me.lblDSem_005.Name = "lblDSem_005"
        Me.lblDSem_005.Size = New System.Drawing.Size(21, 16)
		Me.lblDSem_005.TabIndex = 7
		Me.lblDSem_005.Text = "s"
		Me.lblDSem_005.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDSem_004
		'
		Me.lblDSem_004.BackColor = System.Drawing.SystemColors.Window
		Me.lblDSem_004.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSem_004.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSem_004.Location = New System.Drawing.Point(84, 24)
		Me.lblDSem_004.Name = "lblDSem_004"
        Me.lblDSem_004.Size = New System.Drawing.Size(21, 16)
		Me.lblDSem_004.TabIndex = 6
		Me.lblDSem_004.Text = "s"
		Me.lblDSem_004.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDSem_003
		'
		Me.lblDSem_003.BackColor = System.Drawing.SystemColors.Window
		Me.lblDSem_003.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSem_003.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSem_003.Location = New System.Drawing.Point(64, 24)
		Me.lblDSem_003.Name = "lblDSem_003"
        Me.lblDSem_003.Size = New System.Drawing.Size(21, 16)
		Me.lblDSem_003.TabIndex = 5
		Me.lblDSem_003.Text = "q"
		Me.lblDSem_003.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDSem_002
		'
		Me.lblDSem_002.BackColor = System.Drawing.SystemColors.Window
		Me.lblDSem_002.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSem_002.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSem_002.Location = New System.Drawing.Point(44, 24)
		Me.lblDSem_002.Name = "lblDSem_002"
        Me.lblDSem_002.Size = New System.Drawing.Size(21, 16)
		Me.lblDSem_002.TabIndex = 4
		Me.lblDSem_002.Text = "q"
		Me.lblDSem_002.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDSem_001
		'
		Me.lblDSem_001.BackColor = System.Drawing.SystemColors.Window
		Me.lblDSem_001.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSem_001.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSem_001.Location = New System.Drawing.Point(24, 24)
		Me.lblDSem_001.Name = "lblDSem_001"
        Me.lblDSem_001.Size = New System.Drawing.Size(21, 16)
		Me.lblDSem_001.TabIndex = 3
		Me.lblDSem_001.Text = "t"
		Me.lblDSem_001.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDSem_000
		'
		Me.lblDSem_000.BackColor = System.Drawing.SystemColors.Window
		Me.lblDSem_000.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDSem_000.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDSem_000.Location = New System.Drawing.Point(4, 24)
		Me.lblDSem_000.Name = "lblDSem_000"
        Me.lblDSem_000.Size = New System.Drawing.Size(21, 16)
		Me.lblDSem_000.TabIndex = 2
		Me.lblDSem_000.Text = "s"
		Me.lblDSem_000.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_001
		'
		Me.lblDia_001.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_001.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_001.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_001.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_001.Location = New System.Drawing.Point(24, 48)
		Me.lblDia_001.Name = "lblDia_001"
        Me.lblDia_001.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_001.TabIndex = 1
		Me.lblDia_001.Text = "2"
		Me.lblDia_001.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblDia_000
		'
		Me.lblDia_000.Appearance = VB6AppearanceConstants.Flat
		Me.lblDia_000.BackColor = System.Drawing.SystemColors.Window
		Me.lblDia_000.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDia_000.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblDia_000.Location = New System.Drawing.Point(4, 48)
		Me.lblDia_000.Name = "lblDia_000"
        Me.lblDia_000.Size = New System.Drawing.Size(21, 16)
		Me.lblDia_000.TabIndex = 0
		Me.lblDia_000.Text = "1"
		Me.lblDia_000.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'fCalendario
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoRedraw = True
		Me.BackColor = System.Drawing.SystemColors.Window
        Me.BorderStyle = VBRUN.FormBorderStyleConstants.vbFixedToolWindow
        Me.ClientSize = New System.Drawing.Size(174, 149)
		Me.Controls.Add(Me.picDir)
		Me.Controls.Add(Me.picEsq)
		Me.Controls.Add(Me.lblDia_041)
		Me.Controls.Add(Me.lblDia_040)
		Me.Controls.Add(Me.lblDia_039)
		Me.Controls.Add(Me.lblDia_038)
		Me.Controls.Add(Me.lblDia_037)
		Me.Controls.Add(Me.lblDia_036)
		Me.Controls.Add(Me.lblDia_035)
		Me.Controls.Add(Me.lblMesAno)
		Me.Controls.Add(Me.lblDia_034)
		Me.Controls.Add(Me.lblDia_033)
		Me.Controls.Add(Me.lblDia_032)
		Me.Controls.Add(Me.lblDia_031)
		Me.Controls.Add(Me.lblDia_030)
		Me.Controls.Add(Me.lblDia_029)
		Me.Controls.Add(Me.lblDia_028)
		Me.Controls.Add(Me.lblDia_027)
		Me.Controls.Add(Me.lblDia_026)
		Me.Controls.Add(Me.lblDia_025)
		Me.Controls.Add(Me.lblDia_024)
		Me.Controls.Add(Me.lblDia_023)
		Me.Controls.Add(Me.lblDia_022)
		Me.Controls.Add(Me.lblDia_021)
		Me.Controls.Add(Me.lblDia_020)
		Me.Controls.Add(Me.lblDia_019)
		Me.Controls.Add(Me.lblDia_018)
		Me.Controls.Add(Me.lblDia_017)
		Me.Controls.Add(Me.lblDia_016)
		Me.Controls.Add(Me.lblDia_015)
		Me.Controls.Add(Me.lblDia_014)
		Me.Controls.Add(Me.lblDia_013)
		Me.Controls.Add(Me.lblDia_012)
		Me.Controls.Add(Me.lblDia_011)
		Me.Controls.Add(Me.lblDia_010)
		Me.Controls.Add(Me.lblDia_009)
		Me.Controls.Add(Me.lblDia_008)
		Me.Controls.Add(Me.lblDia_007)
		Me.Controls.Add(Me.lblDia_006)
		Me.Controls.Add(Me.lblDia_005)
		Me.Controls.Add(Me.lblDia_004)
		Me.Controls.Add(Me.lblDia_003)
		Me.Controls.Add(Me.lblDia_002)
		Me.Controls.Add(Me.lblDSem_006)
		Me.Controls.Add(Me.lblDSem_005)
		Me.Controls.Add(Me.lblDSem_004)
		Me.Controls.Add(Me.lblDSem_003)
		Me.Controls.Add(Me.lblDSem_002)
		Me.Controls.Add(Me.lblDSem_001)
		Me.Controls.Add(Me.lblDSem_000)
		Me.Controls.Add(Me.lblDia_001)
		Me.Controls.Add(Me.lblDia_000)
        Me.FillColor = System.Drawing.SystemColors.WindowFrame
        Me.MaxButton = False
        Me.MinButton = False
        Me.MinimizeBox = False
        Me.Name = "fCalendario"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		CType(Me.picDir, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picEsq, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Line1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Shape1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

    End Sub
    Public WithEvents picDir As VB6PictureBox
    Public WithEvents picEsq As VB6PictureBox
    Public WithEvents lblDia_041 As VB6Label
    Public WithEvents lblDia_040 As VB6Label
    Public WithEvents lblDia_039 As VB6Label
    Public WithEvents lblDia_038 As VB6Label
    Public WithEvents lblDia_037 As VB6Label
    Public WithEvents lblDia_036 As VB6Label
    Public WithEvents lblDia_035 As VB6Label
    Public WithEvents lblMesAno As VB6Label
    Public WithEvents Line1 As VB6Line
    Public WithEvents Shape1 As VB6Shape
    Public WithEvents lblDia_034 As VB6Label
    Public WithEvents lblDia_033 As VB6Label
    Public WithEvents lblDia_032 As VB6Label
    Public WithEvents lblDia_031 As VB6Label
    Public WithEvents lblDia_030 As VB6Label
    Public WithEvents lblDia_029 As VB6Label
    Public WithEvents lblDia_028 As VB6Label
    Public WithEvents lblDia_027 As VB6Label
    Public WithEvents lblDia_026 As VB6Label
    Public WithEvents lblDia_025 As VB6Label
    Public WithEvents lblDia_024 As VB6Label
    Public WithEvents lblDia_023 As VB6Label
    Public WithEvents lblDia_022 As VB6Label
    Public WithEvents lblDia_021 As VB6Label
    Public WithEvents lblDia_020 As VB6Label
    Public WithEvents lblDia_019 As VB6Label
    Public WithEvents lblDia_018 As VB6Label
    Public WithEvents lblDia_017 As VB6Label
    Public WithEvents lblDia_016 As VB6Label
    Public WithEvents lblDia_015 As VB6Label
    Public WithEvents lblDia_014 As VB6Label
    Public WithEvents lblDia_013 As VB6Label
    Public WithEvents lblDia_012 As VB6Label
    Public WithEvents lblDia_011 As VB6Label
    Public WithEvents lblDia_010 As VB6Label
    Public WithEvents lblDia_009 As VB6Label
    Public WithEvents lblDia_008 As VB6Label
    Public WithEvents lblDia_007 As VB6Label
    Public WithEvents lblDia_006 As VB6Label
    Public WithEvents lblDia_005 As VB6Label
    Public WithEvents lblDia_004 As VB6Label
    Public WithEvents lblDia_003 As VB6Label
    Public WithEvents lblDia_002 As VB6Label
    Public WithEvents lblDSem_006 As VB6Label
    Public WithEvents lblDSem_005 As VB6Label
    Public WithEvents lblDSem_004 As VB6Label
    Public WithEvents lblDSem_003 As VB6Label
    Public WithEvents lblDSem_002 As VB6Label
    Public WithEvents lblDSem_001 As VB6Label
    Public WithEvents lblDSem_000 As VB6Label
    Public WithEvents lblDia_001 As VB6Label
    Public WithEvents lblDia_000 As VB6Label
End Class
