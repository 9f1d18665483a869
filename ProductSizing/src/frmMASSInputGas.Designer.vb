<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMASSInputGas
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmbSensorSize_Preferred As System.Windows.Forms.ComboBox
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents lblMainMenu As System.Windows.Forms.Label
	Public WithEvents imgMainMenu As System.Windows.Forms.PictureBox
	Public WithEvents fraMainMenu As System.Windows.Forms.Panel
	Public WithEvents cmbNo_Atoms As System.Windows.Forms.ComboBox
	Public WithEvents txtTemperature As System.Windows.Forms.TextBox
	Public WithEvents cmbTemperature_Unit As System.Windows.Forms.ComboBox
	Public WithEvents txtOperating_Pres As System.Windows.Forms.TextBox
	Public WithEvents cmbOperating_Pres_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbMin_Flowrate_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbMax_Flowrate_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbViscosity_Max_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbDensity_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbMax_Pressure_Drop_Unit As System.Windows.Forms.ComboBox
	Public WithEvents txtGas_Name As System.Windows.Forms.TextBox
	Public WithEvents cmdNext As System.Windows.Forms.Button
	Public WithEvents cmdReset As System.Windows.Forms.Button
	Public WithEvents txtMin_Flowrate As System.Windows.Forms.TextBox
	Public WithEvents txtMax_Flowrate As System.Windows.Forms.TextBox
	Public WithEvents txtViscosity_Max As System.Windows.Forms.TextBox
	Public WithEvents txtDensity As System.Windows.Forms.TextBox
	Public WithEvents txtMax_Pressure_Drop As System.Windows.Forms.TextBox
	Public WithEvents lblSensorSize_Preferred As System.Windows.Forms.Label
	Public WithEvents lblLeaveBlank As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents lblPress_Def As System.Windows.Forms.Label
	Public WithEvents lblNo_Atoms As System.Windows.Forms.Label
	Public WithEvents lblTemperature As System.Windows.Forms.Label
	Public WithEvents lblOperating_Pres As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents lblMin_Flowrate As System.Windows.Forms.Label
	Public WithEvents lblMax_Flowrate As System.Windows.Forms.Label
	Public WithEvents lblViscosity_Max As System.Windows.Forms.Label
	Public WithEvents lblDensity As System.Windows.Forms.Label
	Public WithEvents lblMax_Pressure_Drop As System.Windows.Forms.Label
	Public WithEvents lblGas_Name As System.Windows.Forms.Label
	Public WithEvents lblMsg As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMASSInputGas))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
Me.cmbSensorSize_Preferred = New System.Windows.Forms.ComboBox
Me.fraBack = New System.Windows.Forms.Panel
Me.imgBack = New System.Windows.Forms.PictureBox
Me.lblBack = New System.Windows.Forms.Label
Me.fraMainMenu = New System.Windows.Forms.Panel
Me.lblMainMenu = New System.Windows.Forms.Label
Me.imgMainMenu = New System.Windows.Forms.PictureBox
Me.cmbNo_Atoms = New System.Windows.Forms.ComboBox
Me.txtTemperature = New System.Windows.Forms.TextBox
Me.cmbTemperature_Unit = New System.Windows.Forms.ComboBox
Me.txtOperating_Pres = New System.Windows.Forms.TextBox
Me.cmbOperating_Pres_Unit = New System.Windows.Forms.ComboBox
Me.cmbMin_Flowrate_Unit = New System.Windows.Forms.ComboBox
Me.cmbMax_Flowrate_Unit = New System.Windows.Forms.ComboBox
Me.cmbViscosity_Max_Unit = New System.Windows.Forms.ComboBox
Me.cmbDensity_Unit = New System.Windows.Forms.ComboBox
Me.cmbMax_Pressure_Drop_Unit = New System.Windows.Forms.ComboBox
Me.txtGas_Name = New System.Windows.Forms.TextBox
Me.cmdNext = New System.Windows.Forms.Button
Me.cmdReset = New System.Windows.Forms.Button
Me.txtMin_Flowrate = New System.Windows.Forms.TextBox
Me.txtMax_Flowrate = New System.Windows.Forms.TextBox
Me.txtViscosity_Max = New System.Windows.Forms.TextBox
Me.txtDensity = New System.Windows.Forms.TextBox
Me.txtMax_Pressure_Drop = New System.Windows.Forms.TextBox
Me.lblSensorSize_Preferred = New System.Windows.Forms.Label
Me.lblLeaveBlank = New System.Windows.Forms.Label
Me.imgLogo = New System.Windows.Forms.PictureBox
Me.lblPress_Def = New System.Windows.Forms.Label
Me.lblNo_Atoms = New System.Windows.Forms.Label
Me.lblTemperature = New System.Windows.Forms.Label
Me.lblOperating_Pres = New System.Windows.Forms.Label
Me.lblTitle = New System.Windows.Forms.Label
Me.lblMin_Flowrate = New System.Windows.Forms.Label
Me.lblMax_Flowrate = New System.Windows.Forms.Label
Me.lblViscosity_Max = New System.Windows.Forms.Label
Me.lblDensity = New System.Windows.Forms.Label
Me.lblMax_Pressure_Drop = New System.Windows.Forms.Label
Me.lblGas_Name = New System.Windows.Forms.Label
Me.lblMsg = New System.Windows.Forms.Label
Me.lblCopyright = New System.Windows.Forms.Label
Me.cmbGas = New System.Windows.Forms.ComboBox
Me.lblGas = New System.Windows.Forms.Label
Me.fraBack.SuspendLayout()
CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
Me.fraMainMenu.SuspendLayout()
CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
Me.cmbSensorSize_Preferred.BackColor = System.Drawing.SystemColors.Window
Me.cmbSensorSize_Preferred.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbSensorSize_Preferred.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbSensorSize_Preferred.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbSensorSize_Preferred.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbSensorSize_Preferred.Items.AddRange(New Object() {"Millimeters", "Inches"})
Me.cmbSensorSize_Preferred.Location = New System.Drawing.Point(272, 408)
Me.cmbSensorSize_Preferred.Name = "cmbSensorSize_Preferred"
Me.cmbSensorSize_Preferred.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbSensorSize_Preferred.Size = New System.Drawing.Size(265, 24)
Me.cmbSensorSize_Preferred.TabIndex = 16
Me.fraBack.BackColor = System.Drawing.SystemColors.Window
Me.fraBack.Controls.Add(Me.imgBack)
Me.fraBack.Controls.Add(Me.lblBack)
Me.fraBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraBack.ForeColor = System.Drawing.SystemColors.WindowText
Me.fraBack.Location = New System.Drawing.Point(664, 56)
Me.fraBack.Name = "fraBack"
Me.fraBack.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraBack.Size = New System.Drawing.Size(57, 33)
Me.fraBack.TabIndex = 34
Me.imgBack.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgBack.Image = CType(resources.GetObject("imgBack.Image"), System.Drawing.Image)
Me.imgBack.Location = New System.Drawing.Point(20, 0)
Me.imgBack.Name = "imgBack"
Me.imgBack.Size = New System.Drawing.Size(14, 12)
Me.imgBack.TabIndex = 0
Me.imgBack.TabStop = False
Me.lblBack.BackColor = System.Drawing.Color.Transparent
Me.lblBack.Cursor = System.Windows.Forms.Cursors.Hand
Me.lblBack.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblBack.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblBack.Location = New System.Drawing.Point(0, 16)
Me.lblBack.Name = "lblBack"
Me.lblBack.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblBack.Size = New System.Drawing.Size(57, 17)
Me.lblBack.TabIndex = 35
Me.lblBack.Text = "Back"
Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.fraMainMenu.BackColor = System.Drawing.SystemColors.Window
Me.fraMainMenu.Controls.Add(Me.lblMainMenu)
Me.fraMainMenu.Controls.Add(Me.imgMainMenu)
Me.fraMainMenu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraMainMenu.ForeColor = System.Drawing.SystemColors.WindowText
Me.fraMainMenu.Location = New System.Drawing.Point(728, 48)
Me.fraMainMenu.Name = "fraMainMenu"
Me.fraMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraMainMenu.Size = New System.Drawing.Size(49, 57)
Me.fraMainMenu.TabIndex = 32
Me.lblMainMenu.BackColor = System.Drawing.Color.Transparent
Me.lblMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
Me.lblMainMenu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblMainMenu.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMainMenu.Location = New System.Drawing.Point(0, 24)
Me.lblMainMenu.Name = "lblMainMenu"
Me.lblMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMainMenu.Size = New System.Drawing.Size(49, 33)
Me.lblMainMenu.TabIndex = 33
Me.lblMainMenu.Text = "Main menu"
Me.lblMainMenu.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.imgMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgMainMenu.Image = CType(resources.GetObject("imgMainMenu.Image"), System.Drawing.Image)
Me.imgMainMenu.Location = New System.Drawing.Point(16, 0)
Me.imgMainMenu.Name = "imgMainMenu"
Me.imgMainMenu.Size = New System.Drawing.Size(18, 19)
Me.imgMainMenu.TabIndex = 34
Me.imgMainMenu.TabStop = False
Me.cmbNo_Atoms.BackColor = System.Drawing.SystemColors.Window
Me.cmbNo_Atoms.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbNo_Atoms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbNo_Atoms.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbNo_Atoms.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbNo_Atoms.Location = New System.Drawing.Point(272, 344)
Me.cmbNo_Atoms.Name = "cmbNo_Atoms"
Me.cmbNo_Atoms.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbNo_Atoms.Size = New System.Drawing.Size(145, 24)
Me.cmbNo_Atoms.TabIndex = 13
Me.txtTemperature.AcceptsReturn = True
Me.txtTemperature.BackColor = System.Drawing.SystemColors.Window
Me.txtTemperature.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtTemperature.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtTemperature.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtTemperature.Location = New System.Drawing.Point(272, 248)
Me.txtTemperature.MaxLength = 0
Me.txtTemperature.Name = "txtTemperature"
Me.txtTemperature.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtTemperature.Size = New System.Drawing.Size(145, 22)
Me.txtTemperature.TabIndex = 7
Me.cmbTemperature_Unit.BackColor = System.Drawing.SystemColors.Window
Me.cmbTemperature_Unit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbTemperature_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbTemperature_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbTemperature_Unit.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbTemperature_Unit.Location = New System.Drawing.Point(424, 248)
Me.cmbTemperature_Unit.Name = "cmbTemperature_Unit"
Me.cmbTemperature_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbTemperature_Unit.Size = New System.Drawing.Size(113, 24)
Me.cmbTemperature_Unit.TabIndex = 8
Me.txtOperating_Pres.AcceptsReturn = True
Me.txtOperating_Pres.BackColor = System.Drawing.SystemColors.Window
Me.txtOperating_Pres.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtOperating_Pres.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtOperating_Pres.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtOperating_Pres.Location = New System.Drawing.Point(272, 216)
Me.txtOperating_Pres.MaxLength = 0
Me.txtOperating_Pres.Name = "txtOperating_Pres"
Me.txtOperating_Pres.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtOperating_Pres.Size = New System.Drawing.Size(145, 22)
Me.txtOperating_Pres.TabIndex = 5
Me.cmbOperating_Pres_Unit.BackColor = System.Drawing.SystemColors.Window
Me.cmbOperating_Pres_Unit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbOperating_Pres_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbOperating_Pres_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbOperating_Pres_Unit.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbOperating_Pres_Unit.Location = New System.Drawing.Point(424, 216)
Me.cmbOperating_Pres_Unit.Name = "cmbOperating_Pres_Unit"
Me.cmbOperating_Pres_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbOperating_Pres_Unit.Size = New System.Drawing.Size(113, 24)
Me.cmbOperating_Pres_Unit.TabIndex = 6
Me.cmbMin_Flowrate_Unit.BackColor = System.Drawing.SystemColors.Window
Me.cmbMin_Flowrate_Unit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbMin_Flowrate_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbMin_Flowrate_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbMin_Flowrate_Unit.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbMin_Flowrate_Unit.Location = New System.Drawing.Point(424, 150)
Me.cmbMin_Flowrate_Unit.Name = "cmbMin_Flowrate_Unit"
Me.cmbMin_Flowrate_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbMin_Flowrate_Unit.Size = New System.Drawing.Size(113, 24)
Me.cmbMin_Flowrate_Unit.TabIndex = 2
Me.cmbMax_Flowrate_Unit.BackColor = System.Drawing.SystemColors.Window
Me.cmbMax_Flowrate_Unit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbMax_Flowrate_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbMax_Flowrate_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbMax_Flowrate_Unit.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbMax_Flowrate_Unit.Location = New System.Drawing.Point(424, 180)
Me.cmbMax_Flowrate_Unit.Name = "cmbMax_Flowrate_Unit"
Me.cmbMax_Flowrate_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbMax_Flowrate_Unit.Size = New System.Drawing.Size(113, 24)
Me.cmbMax_Flowrate_Unit.TabIndex = 4
Me.cmbViscosity_Max_Unit.BackColor = System.Drawing.SystemColors.Window
Me.cmbViscosity_Max_Unit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbViscosity_Max_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbViscosity_Max_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbViscosity_Max_Unit.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbViscosity_Max_Unit.Location = New System.Drawing.Point(424, 312)
Me.cmbViscosity_Max_Unit.Name = "cmbViscosity_Max_Unit"
Me.cmbViscosity_Max_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbViscosity_Max_Unit.Size = New System.Drawing.Size(113, 24)
Me.cmbViscosity_Max_Unit.TabIndex = 12
Me.cmbDensity_Unit.BackColor = System.Drawing.SystemColors.Window
Me.cmbDensity_Unit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbDensity_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbDensity_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbDensity_Unit.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbDensity_Unit.Location = New System.Drawing.Point(424, 280)
Me.cmbDensity_Unit.Name = "cmbDensity_Unit"
Me.cmbDensity_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbDensity_Unit.Size = New System.Drawing.Size(113, 24)
Me.cmbDensity_Unit.TabIndex = 10
Me.cmbMax_Pressure_Drop_Unit.BackColor = System.Drawing.SystemColors.Window
Me.cmbMax_Pressure_Drop_Unit.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbMax_Pressure_Drop_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbMax_Pressure_Drop_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbMax_Pressure_Drop_Unit.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbMax_Pressure_Drop_Unit.Location = New System.Drawing.Point(424, 376)
Me.cmbMax_Pressure_Drop_Unit.Name = "cmbMax_Pressure_Drop_Unit"
Me.cmbMax_Pressure_Drop_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbMax_Pressure_Drop_Unit.Size = New System.Drawing.Size(113, 24)
Me.cmbMax_Pressure_Drop_Unit.TabIndex = 15
Me.txtGas_Name.AcceptsReturn = True
Me.txtGas_Name.BackColor = System.Drawing.SystemColors.Window
Me.txtGas_Name.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtGas_Name.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtGas_Name.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtGas_Name.Location = New System.Drawing.Point(272, 120)
Me.txtGas_Name.MaxLength = 0
Me.txtGas_Name.Name = "txtGas_Name"
Me.txtGas_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtGas_Name.Size = New System.Drawing.Size(265, 22)
Me.txtGas_Name.TabIndex = 0
Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdNext.Location = New System.Drawing.Point(456, 470)
Me.cmdNext.Name = "cmdNext"
Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdNext.Size = New System.Drawing.Size(81, 25)
Me.cmdNext.TabIndex = 17
Me.cmdNext.Text = "Next >"
Me.cmdNext.UseVisualStyleBackColor = False
Me.cmdReset.BackColor = System.Drawing.SystemColors.Control
Me.cmdReset.Cursor = System.Windows.Forms.Cursors.Default
Me.cmdReset.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmdReset.ForeColor = System.Drawing.SystemColors.ControlText
Me.cmdReset.Location = New System.Drawing.Point(544, 470)
Me.cmdReset.Name = "cmdReset"
Me.cmdReset.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmdReset.Size = New System.Drawing.Size(81, 25)
Me.cmdReset.TabIndex = 18
Me.cmdReset.Text = "Reset"
Me.cmdReset.UseVisualStyleBackColor = False
Me.txtMin_Flowrate.AcceptsReturn = True
Me.txtMin_Flowrate.BackColor = System.Drawing.SystemColors.Window
Me.txtMin_Flowrate.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtMin_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtMin_Flowrate.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtMin_Flowrate.Location = New System.Drawing.Point(272, 150)
Me.txtMin_Flowrate.MaxLength = 0
Me.txtMin_Flowrate.Name = "txtMin_Flowrate"
Me.txtMin_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtMin_Flowrate.Size = New System.Drawing.Size(145, 22)
Me.txtMin_Flowrate.TabIndex = 1
Me.txtMax_Flowrate.AcceptsReturn = True
Me.txtMax_Flowrate.BackColor = System.Drawing.SystemColors.Window
Me.txtMax_Flowrate.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtMax_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtMax_Flowrate.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtMax_Flowrate.Location = New System.Drawing.Point(272, 180)
Me.txtMax_Flowrate.MaxLength = 0
Me.txtMax_Flowrate.Name = "txtMax_Flowrate"
Me.txtMax_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtMax_Flowrate.Size = New System.Drawing.Size(145, 22)
Me.txtMax_Flowrate.TabIndex = 3
Me.txtViscosity_Max.AcceptsReturn = True
Me.txtViscosity_Max.BackColor = System.Drawing.SystemColors.Window
Me.txtViscosity_Max.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtViscosity_Max.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtViscosity_Max.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtViscosity_Max.Location = New System.Drawing.Point(272, 312)
Me.txtViscosity_Max.MaxLength = 0
Me.txtViscosity_Max.Name = "txtViscosity_Max"
Me.txtViscosity_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtViscosity_Max.Size = New System.Drawing.Size(145, 22)
Me.txtViscosity_Max.TabIndex = 11
Me.txtDensity.AcceptsReturn = True
Me.txtDensity.BackColor = System.Drawing.SystemColors.Window
Me.txtDensity.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtDensity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtDensity.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtDensity.Location = New System.Drawing.Point(272, 280)
Me.txtDensity.MaxLength = 0
Me.txtDensity.Name = "txtDensity"
Me.txtDensity.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtDensity.Size = New System.Drawing.Size(145, 22)
Me.txtDensity.TabIndex = 9
Me.txtMax_Pressure_Drop.AcceptsReturn = True
Me.txtMax_Pressure_Drop.BackColor = System.Drawing.SystemColors.Window
Me.txtMax_Pressure_Drop.Cursor = System.Windows.Forms.Cursors.IBeam
Me.txtMax_Pressure_Drop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.txtMax_Pressure_Drop.ForeColor = System.Drawing.SystemColors.WindowText
Me.txtMax_Pressure_Drop.Location = New System.Drawing.Point(272, 376)
Me.txtMax_Pressure_Drop.MaxLength = 0
Me.txtMax_Pressure_Drop.Name = "txtMax_Pressure_Drop"
Me.txtMax_Pressure_Drop.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.txtMax_Pressure_Drop.Size = New System.Drawing.Size(145, 22)
Me.txtMax_Pressure_Drop.TabIndex = 14
Me.lblSensorSize_Preferred.BackColor = System.Drawing.Color.Transparent
Me.lblSensorSize_Preferred.Cursor = System.Windows.Forms.Cursors.Default
Me.lblSensorSize_Preferred.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblSensorSize_Preferred.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblSensorSize_Preferred.Location = New System.Drawing.Point(8, 408)
Me.lblSensorSize_Preferred.Name = "lblSensorSize_Preferred"
Me.lblSensorSize_Preferred.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblSensorSize_Preferred.Size = New System.Drawing.Size(249, 17)
Me.lblSensorSize_Preferred.TabIndex = 37
Me.lblSensorSize_Preferred.Text = "Preferred meter size:"
Me.lblLeaveBlank.BackColor = System.Drawing.Color.Transparent
Me.lblLeaveBlank.Cursor = System.Windows.Forms.Cursors.Default
Me.lblLeaveBlank.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblLeaveBlank.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblLeaveBlank.Location = New System.Drawing.Point(552, 403)
Me.lblLeaveBlank.MaximumSize = New System.Drawing.Size(220, 0)
Me.lblLeaveBlank.MinimumSize = New System.Drawing.Size(0, 32)
Me.lblLeaveBlank.Name = "lblLeaveBlank"
Me.lblLeaveBlank.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblLeaveBlank.Size = New System.Drawing.Size(220, 32)
Me.lblLeaveBlank.TabIndex = 36
Me.lblLeaveBlank.Text = "(This field can be left blank) "
Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
Me.imgLogo.Location = New System.Drawing.Point(680, 8)
Me.imgLogo.Name = "imgLogo"
Me.imgLogo.Size = New System.Drawing.Size(100, 37)
Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
Me.imgLogo.TabIndex = 38
Me.imgLogo.TabStop = False
Me.lblPress_Def.BackColor = System.Drawing.Color.Transparent
Me.lblPress_Def.Cursor = System.Windows.Forms.Cursors.Default
Me.lblPress_Def.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblPress_Def.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPress_Def.Location = New System.Drawing.Point(552, 216)
Me.lblPress_Def.Name = "lblPress_Def"
Me.lblPress_Def.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblPress_Def.Size = New System.Drawing.Size(200, 85)
Me.lblPress_Def.TabIndex = 31
Me.lblPress_Def.Text = "Please note: The pressure is absolute pressure (2 BarA ~ 2 - 1 BarG)."
Me.lblNo_Atoms.BackColor = System.Drawing.Color.Transparent
Me.lblNo_Atoms.Cursor = System.Windows.Forms.Cursors.Default
Me.lblNo_Atoms.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblNo_Atoms.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblNo_Atoms.Location = New System.Drawing.Point(8, 344)
Me.lblNo_Atoms.Name = "lblNo_Atoms"
Me.lblNo_Atoms.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblNo_Atoms.Size = New System.Drawing.Size(257, 17)
Me.lblNo_Atoms.TabIndex = 30
Me.lblNo_Atoms.Text = "No. of atoms in gas molecule:"
Me.lblTemperature.BackColor = System.Drawing.Color.Transparent
Me.lblTemperature.Cursor = System.Windows.Forms.Cursors.Default
Me.lblTemperature.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblTemperature.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblTemperature.Location = New System.Drawing.Point(8, 248)
Me.lblTemperature.Name = "lblTemperature"
Me.lblTemperature.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblTemperature.Size = New System.Drawing.Size(257, 17)
Me.lblTemperature.TabIndex = 29
Me.lblTemperature.Text = "Temperature:"
Me.lblOperating_Pres.BackColor = System.Drawing.Color.Transparent
Me.lblOperating_Pres.Cursor = System.Windows.Forms.Cursors.Default
Me.lblOperating_Pres.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblOperating_Pres.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblOperating_Pres.Location = New System.Drawing.Point(8, 216)
Me.lblOperating_Pres.Name = "lblOperating_Pres"
Me.lblOperating_Pres.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblOperating_Pres.Size = New System.Drawing.Size(257, 17)
Me.lblOperating_Pres.TabIndex = 28
Me.lblOperating_Pres.Text = "Operating pressure:"
Me.lblTitle.AutoSize = True
Me.lblTitle.BackColor = System.Drawing.Color.Transparent
Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblTitle.Location = New System.Drawing.Point(8, 8)
Me.lblTitle.MaximumSize = New System.Drawing.Size(650, 0)
Me.lblTitle.Name = "lblTitle"
Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblTitle.Size = New System.Drawing.Size(539, 32)
Me.lblTitle.TabIndex = 21
Me.lblTitle.Text = "Selecting the right flowmeter for the job"
Me.lblMin_Flowrate.BackColor = System.Drawing.Color.Transparent
Me.lblMin_Flowrate.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMin_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblMin_Flowrate.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMin_Flowrate.Location = New System.Drawing.Point(8, 153)
Me.lblMin_Flowrate.Name = "lblMin_Flowrate"
Me.lblMin_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMin_Flowrate.Size = New System.Drawing.Size(257, 17)
Me.lblMin_Flowrate.TabIndex = 27
Me.lblMin_Flowrate.Text = "Minimum flow rate:"
Me.lblMax_Flowrate.BackColor = System.Drawing.Color.Transparent
Me.lblMax_Flowrate.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMax_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblMax_Flowrate.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMax_Flowrate.Location = New System.Drawing.Point(8, 183)
Me.lblMax_Flowrate.Name = "lblMax_Flowrate"
Me.lblMax_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMax_Flowrate.Size = New System.Drawing.Size(257, 17)
Me.lblMax_Flowrate.TabIndex = 26
Me.lblMax_Flowrate.Text = "Maximum flow rate:"
Me.lblViscosity_Max.BackColor = System.Drawing.Color.Transparent
Me.lblViscosity_Max.Cursor = System.Windows.Forms.Cursors.Default
Me.lblViscosity_Max.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblViscosity_Max.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblViscosity_Max.Location = New System.Drawing.Point(8, 312)
Me.lblViscosity_Max.Name = "lblViscosity_Max"
Me.lblViscosity_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblViscosity_Max.Size = New System.Drawing.Size(257, 17)
Me.lblViscosity_Max.TabIndex = 25
Me.lblViscosity_Max.Text = "Viscosity:"
Me.lblDensity.BackColor = System.Drawing.Color.Transparent
Me.lblDensity.Cursor = System.Windows.Forms.Cursors.Default
Me.lblDensity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblDensity.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblDensity.Location = New System.Drawing.Point(8, 272)
Me.lblDensity.Name = "lblDensity"
Me.lblDensity.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblDensity.Size = New System.Drawing.Size(257, 32)
Me.lblDensity.TabIndex = 24
Me.lblDensity.Text = "Density:"
Me.lblMax_Pressure_Drop.BackColor = System.Drawing.Color.Transparent
Me.lblMax_Pressure_Drop.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMax_Pressure_Drop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblMax_Pressure_Drop.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMax_Pressure_Drop.Location = New System.Drawing.Point(8, 376)
Me.lblMax_Pressure_Drop.Name = "lblMax_Pressure_Drop"
Me.lblMax_Pressure_Drop.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMax_Pressure_Drop.Size = New System.Drawing.Size(257, 17)
Me.lblMax_Pressure_Drop.TabIndex = 23
Me.lblMax_Pressure_Drop.Text = "Max allowable pressure drop:"
Me.lblGas_Name.BackColor = System.Drawing.Color.Transparent
Me.lblGas_Name.Cursor = System.Windows.Forms.Cursors.Default
Me.lblGas_Name.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblGas_Name.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblGas_Name.Location = New System.Drawing.Point(8, 120)
Me.lblGas_Name.Name = "lblGas_Name"
Me.lblGas_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblGas_Name.Size = New System.Drawing.Size(257, 17)
Me.lblGas_Name.TabIndex = 22
Me.lblGas_Name.Text = "Gas name:"
Me.lblMsg.AutoSize = True
Me.lblMsg.BackColor = System.Drawing.Color.Transparent
Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMsg.Location = New System.Drawing.Point(8, 56)
Me.lblMsg.MaximumSize = New System.Drawing.Size(630, 0)
Me.lblMsg.Name = "lblMsg"
Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMsg.Size = New System.Drawing.Size(574, 32)
Me.lblMsg.TabIndex = 20
Me.lblMsg.Text = "Please enter the relevant data in the fields below and press ""Next"" when done." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The data will be used to determine the best MASSF" & _
    "LO® mass flowmeter size for your application."
Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblCopyright.Location = New System.Drawing.Point(8, 512)
Me.lblCopyright.Name = "lblCopyright"
Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblCopyright.Size = New System.Drawing.Size(769, 33)
Me.lblCopyright.TabIndex = 19
Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype are registrated t" & _
    "rademarks of Siemens AG. All rights reserved."
Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
Me.cmbGas.BackColor = System.Drawing.SystemColors.Window
Me.cmbGas.Cursor = System.Windows.Forms.Cursors.Default
Me.cmbGas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.cmbGas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.cmbGas.ForeColor = System.Drawing.SystemColors.WindowText
Me.cmbGas.Location = New System.Drawing.Point(271, 132)
Me.cmbGas.Name = "cmbGas"
Me.cmbGas.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.cmbGas.Size = New System.Drawing.Size(265, 24)
Me.cmbGas.TabIndex = 39
Me.lblGas.BackColor = System.Drawing.Color.Transparent
Me.lblGas.Cursor = System.Windows.Forms.Cursors.Default
Me.lblGas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblGas.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblGas.Location = New System.Drawing.Point(7, 135)
Me.lblGas.Name = "lblGas"
Me.lblGas.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblGas.Size = New System.Drawing.Size(257, 17)
Me.lblGas.TabIndex = 40
Me.lblGas.Text = "Gas:"
Me.AcceptButton = Me.cmdNext
Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(784, 545)
Me.Controls.Add(Me.lblGas)
Me.Controls.Add(Me.cmbGas)
Me.Controls.Add(Me.cmbSensorSize_Preferred)
Me.Controls.Add(Me.fraBack)
Me.Controls.Add(Me.fraMainMenu)
Me.Controls.Add(Me.cmbNo_Atoms)
Me.Controls.Add(Me.txtTemperature)
Me.Controls.Add(Me.cmbTemperature_Unit)
Me.Controls.Add(Me.txtOperating_Pres)
Me.Controls.Add(Me.cmbOperating_Pres_Unit)
Me.Controls.Add(Me.cmbMin_Flowrate_Unit)
Me.Controls.Add(Me.cmbMax_Flowrate_Unit)
Me.Controls.Add(Me.cmbViscosity_Max_Unit)
Me.Controls.Add(Me.cmbDensity_Unit)
Me.Controls.Add(Me.cmbMax_Pressure_Drop_Unit)
Me.Controls.Add(Me.txtGas_Name)
Me.Controls.Add(Me.cmdNext)
Me.Controls.Add(Me.cmdReset)
Me.Controls.Add(Me.txtMin_Flowrate)
Me.Controls.Add(Me.txtMax_Flowrate)
Me.Controls.Add(Me.txtViscosity_Max)
Me.Controls.Add(Me.txtDensity)
Me.Controls.Add(Me.txtMax_Pressure_Drop)
Me.Controls.Add(Me.lblSensorSize_Preferred)
Me.Controls.Add(Me.lblLeaveBlank)
Me.Controls.Add(Me.imgLogo)
Me.Controls.Add(Me.lblPress_Def)
Me.Controls.Add(Me.lblNo_Atoms)
Me.Controls.Add(Me.lblTemperature)
Me.Controls.Add(Me.lblOperating_Pres)
Me.Controls.Add(Me.lblTitle)
Me.Controls.Add(Me.lblMin_Flowrate)
Me.Controls.Add(Me.lblMax_Flowrate)
Me.Controls.Add(Me.lblViscosity_Max)
Me.Controls.Add(Me.lblDensity)
Me.Controls.Add(Me.lblMax_Pressure_Drop)
Me.Controls.Add(Me.lblGas_Name)
Me.Controls.Add(Me.lblMsg)
Me.Controls.Add(Me.lblCopyright)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(3, 22)
Me.MaximizeBox = False
Me.Name = "frmMASSInputGas"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "MASSFLO® Sizing Program - Siemens Process Instrumentation"
Me.fraBack.ResumeLayout(False)
CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
Me.fraMainMenu.ResumeLayout(False)
CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()
End Sub
	Public WithEvents cmbGas As System.Windows.Forms.ComboBox
	Public WithEvents lblGas As System.Windows.Forms.Label
#End Region 
End Class
