Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmMASSInputLiquid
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
	Public WithEvents lblMainMenu As System.Windows.Forms.Label
	Public WithEvents imgMainMenu As System.Windows.Forms.PictureBox
	Public WithEvents fraMainMenu As System.Windows.Forms.Panel
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents txtMax_Pressure_Drop As System.Windows.Forms.TextBox
	Public WithEvents txtDensity As System.Windows.Forms.TextBox
	Public WithEvents txtViscosity_Max As System.Windows.Forms.TextBox
	Public WithEvents txtMax_Flowrate As System.Windows.Forms.TextBox
	Public WithEvents txtMin_Flowrate As System.Windows.Forms.TextBox
	Public WithEvents cmdReset As System.Windows.Forms.Button
	Public WithEvents cmdNext As System.Windows.Forms.Button
	Public WithEvents txtLiquid_Name As System.Windows.Forms.TextBox
	Public WithEvents cmbMax_Pressure_Drop_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbDensity_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbViscosity_Max_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbMax_Flowrate_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbMin_Flowrate_Unit As System.Windows.Forms.ComboBox
	Public WithEvents _lblLeaveBlank_2 As System.Windows.Forms.Label
	Public WithEvents lblSensorSize_Preferred As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents lblMsg As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents lblLiquid_Name As System.Windows.Forms.Label
	Public WithEvents lblMax_Pressure_Drop As System.Windows.Forms.Label
	Public WithEvents lblDensity As System.Windows.Forms.Label
	Public WithEvents lblViscosity_Max As System.Windows.Forms.Label
	Public WithEvents lblMax_Flowrate As System.Windows.Forms.Label
	Public WithEvents lblMin_Flowrate As System.Windows.Forms.Label
	Public WithEvents lblLeaveBlank As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMASSInputLiquid))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmbSensorSize_Preferred = New System.Windows.Forms.ComboBox
		Me.fraMainMenu = New System.Windows.Forms.Panel
		Me.lblMainMenu = New System.Windows.Forms.Label
		Me.imgMainMenu = New System.Windows.Forms.PictureBox
		Me.fraBack = New System.Windows.Forms.Panel
		Me.lblBack = New System.Windows.Forms.Label
		Me.imgBack = New System.Windows.Forms.PictureBox
		Me.txtMax_Pressure_Drop = New System.Windows.Forms.TextBox
		Me.txtDensity = New System.Windows.Forms.TextBox
		Me.txtViscosity_Max = New System.Windows.Forms.TextBox
		Me.txtMax_Flowrate = New System.Windows.Forms.TextBox
		Me.txtMin_Flowrate = New System.Windows.Forms.TextBox
		Me.cmdReset = New System.Windows.Forms.Button
		Me.cmdNext = New System.Windows.Forms.Button
		Me.txtLiquid_Name = New System.Windows.Forms.TextBox
		Me.cmbMax_Pressure_Drop_Unit = New System.Windows.Forms.ComboBox
		Me.cmbDensity_Unit = New System.Windows.Forms.ComboBox
		Me.cmbViscosity_Max_Unit = New System.Windows.Forms.ComboBox
		Me.cmbMax_Flowrate_Unit = New System.Windows.Forms.ComboBox
		Me.cmbMin_Flowrate_Unit = New System.Windows.Forms.ComboBox
		Me._lblLeaveBlank_2 = New System.Windows.Forms.Label
		Me.lblSensorSize_Preferred = New System.Windows.Forms.Label
		Me.imgLogo = New System.Windows.Forms.PictureBox
		Me.lblMsg = New System.Windows.Forms.Label
		Me.lblTitle = New System.Windows.Forms.Label
		Me.lblCopyright = New System.Windows.Forms.Label
		Me.lblLiquid_Name = New System.Windows.Forms.Label
		Me.lblMax_Pressure_Drop = New System.Windows.Forms.Label
		Me.lblDensity = New System.Windows.Forms.Label
		Me.lblViscosity_Max = New System.Windows.Forms.Label
		Me.lblMax_Flowrate = New System.Windows.Forms.Label
		Me.lblMin_Flowrate = New System.Windows.Forms.Label
		Me.lblLeaveBlank = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.fraMainMenu.SuspendLayout()
		CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraBack.SuspendLayout()
		CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLeaveBlank, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmbSensorSize_Preferred
		'
		Me.cmbSensorSize_Preferred.BackColor = System.Drawing.SystemColors.Window
		Me.cmbSensorSize_Preferred.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbSensorSize_Preferred.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbSensorSize_Preferred.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbSensorSize_Preferred.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorSize_Preferred.Items.AddRange(New Object() {"Millimeters", "Inches"})
		Me.cmbSensorSize_Preferred.Location = New System.Drawing.Point(272, 344)
		Me.cmbSensorSize_Preferred.Name = "cmbSensorSize_Preferred"
		Me.cmbSensorSize_Preferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbSensorSize_Preferred.Size = New System.Drawing.Size(265, 24)
		Me.cmbSensorSize_Preferred.TabIndex = 11
		'
		'fraMainMenu
		'
		Me.fraMainMenu.BackColor = System.Drawing.SystemColors.Window
		Me.fraMainMenu.Controls.Add(Me.lblMainMenu)
		Me.fraMainMenu.Controls.Add(Me.imgMainMenu)
		Me.fraMainMenu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMainMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMainMenu.Location = New System.Drawing.Point(728, 48)
		Me.fraMainMenu.Name = "fraMainMenu"
		Me.fraMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMainMenu.Size = New System.Drawing.Size(49, 57)
		Me.fraMainMenu.TabIndex = 28
		'
		'lblMainMenu
		'
		Me.lblMainMenu.BackColor = System.Drawing.Color.Transparent
		Me.lblMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblMainMenu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMainMenu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMainMenu.Location = New System.Drawing.Point(0, 24)
		Me.lblMainMenu.Name = "lblMainMenu"
		Me.lblMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMainMenu.Size = New System.Drawing.Size(49, 33)
		Me.lblMainMenu.TabIndex = 26
		Me.lblMainMenu.Text = "Main menu"
		Me.lblMainMenu.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'imgMainMenu
		'
		Me.imgMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imgMainMenu.Image = CType(resources.GetObject("imgMainMenu.Image"), System.Drawing.Image)
		Me.imgMainMenu.Location = New System.Drawing.Point(16, 0)
		Me.imgMainMenu.Name = "imgMainMenu"
		Me.imgMainMenu.Size = New System.Drawing.Size(18, 19)
		Me.imgMainMenu.TabIndex = 27
		Me.imgMainMenu.TabStop = False
		'
		'fraBack
		'
		Me.fraBack.BackColor = System.Drawing.SystemColors.Window
		Me.fraBack.Controls.Add(Me.lblBack)
		Me.fraBack.Controls.Add(Me.imgBack)
		Me.fraBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBack.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraBack.Location = New System.Drawing.Point(664, 56)
		Me.fraBack.Name = "fraBack"
		Me.fraBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBack.Size = New System.Drawing.Size(57, 33)
		Me.fraBack.TabIndex = 23
		'
		'lblBack
		'
		Me.lblBack.BackColor = System.Drawing.Color.Transparent
		Me.lblBack.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblBack.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBack.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblBack.Location = New System.Drawing.Point(0, 16)
		Me.lblBack.Name = "lblBack"
		Me.lblBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBack.Size = New System.Drawing.Size(57, 17)
		Me.lblBack.TabIndex = 24
		Me.lblBack.Text = "Back"
		Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'imgBack
		'
		Me.imgBack.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imgBack.Image = CType(resources.GetObject("imgBack.Image"), System.Drawing.Image)
		Me.imgBack.Location = New System.Drawing.Point(20, 0)
		Me.imgBack.Name = "imgBack"
		Me.imgBack.Size = New System.Drawing.Size(14, 12)
		Me.imgBack.TabIndex = 25
		Me.imgBack.TabStop = False
		'
		'txtMax_Pressure_Drop
		'
		Me.txtMax_Pressure_Drop.AcceptsReturn = True
		Me.txtMax_Pressure_Drop.BackColor = System.Drawing.SystemColors.Window
		Me.txtMax_Pressure_Drop.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMax_Pressure_Drop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMax_Pressure_Drop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMax_Pressure_Drop.Location = New System.Drawing.Point(272, 312)
		Me.txtMax_Pressure_Drop.MaxLength = 0
		Me.txtMax_Pressure_Drop.Name = "txtMax_Pressure_Drop"
		Me.txtMax_Pressure_Drop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMax_Pressure_Drop.Size = New System.Drawing.Size(145, 22)
		Me.txtMax_Pressure_Drop.TabIndex = 9
		'
		'txtDensity
		'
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
		Me.txtDensity.TabIndex = 7
		'
		'txtViscosity_Max
		'
		Me.txtViscosity_Max.AcceptsReturn = True
		Me.txtViscosity_Max.BackColor = System.Drawing.SystemColors.Window
		Me.txtViscosity_Max.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtViscosity_Max.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtViscosity_Max.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtViscosity_Max.Location = New System.Drawing.Point(272, 248)
		Me.txtViscosity_Max.MaxLength = 0
		Me.txtViscosity_Max.Name = "txtViscosity_Max"
		Me.txtViscosity_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtViscosity_Max.Size = New System.Drawing.Size(145, 22)
		Me.txtViscosity_Max.TabIndex = 5
		'
		'txtMax_Flowrate
		'
		Me.txtMax_Flowrate.AcceptsReturn = True
		Me.txtMax_Flowrate.BackColor = System.Drawing.SystemColors.Window
		Me.txtMax_Flowrate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMax_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMax_Flowrate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMax_Flowrate.Location = New System.Drawing.Point(272, 216)
		Me.txtMax_Flowrate.MaxLength = 0
		Me.txtMax_Flowrate.Name = "txtMax_Flowrate"
		Me.txtMax_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMax_Flowrate.Size = New System.Drawing.Size(145, 22)
		Me.txtMax_Flowrate.TabIndex = 3
		'
		'txtMin_Flowrate
		'
		Me.txtMin_Flowrate.AcceptsReturn = True
		Me.txtMin_Flowrate.BackColor = System.Drawing.SystemColors.Window
		Me.txtMin_Flowrate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMin_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMin_Flowrate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMin_Flowrate.Location = New System.Drawing.Point(272, 184)
		Me.txtMin_Flowrate.MaxLength = 0
		Me.txtMin_Flowrate.Name = "txtMin_Flowrate"
		Me.txtMin_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMin_Flowrate.Size = New System.Drawing.Size(145, 22)
		Me.txtMin_Flowrate.TabIndex = 1
		'
		'cmdReset
		'
		Me.cmdReset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReset.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdReset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReset.Location = New System.Drawing.Point(544, 440)
		Me.cmdReset.Name = "cmdReset"
		Me.cmdReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReset.Size = New System.Drawing.Size(81, 25)
		Me.cmdReset.TabIndex = 13
		Me.cmdReset.Text = "Reset"
		Me.cmdReset.UseVisualStyleBackColor = False
		'
		'cmdNext
		'
		Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNext.Location = New System.Drawing.Point(456, 440)
		Me.cmdNext.Name = "cmdNext"
		Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNext.Size = New System.Drawing.Size(81, 25)
		Me.cmdNext.TabIndex = 12
		Me.cmdNext.Text = "Next >"
		Me.cmdNext.UseVisualStyleBackColor = False
		'
		'txtLiquid_Name
		'
		Me.txtLiquid_Name.AcceptsReturn = True
		Me.txtLiquid_Name.BackColor = System.Drawing.SystemColors.Window
		Me.txtLiquid_Name.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLiquid_Name.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLiquid_Name.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLiquid_Name.Location = New System.Drawing.Point(272, 152)
		Me.txtLiquid_Name.MaxLength = 0
		Me.txtLiquid_Name.Name = "txtLiquid_Name"
		Me.txtLiquid_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLiquid_Name.Size = New System.Drawing.Size(265, 22)
		Me.txtLiquid_Name.TabIndex = 0
		'
		'cmbMax_Pressure_Drop_Unit
		'
		Me.cmbMax_Pressure_Drop_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMax_Pressure_Drop_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMax_Pressure_Drop_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMax_Pressure_Drop_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbMax_Pressure_Drop_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMax_Pressure_Drop_Unit.Location = New System.Drawing.Point(424, 312)
		Me.cmbMax_Pressure_Drop_Unit.Name = "cmbMax_Pressure_Drop_Unit"
		Me.cmbMax_Pressure_Drop_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMax_Pressure_Drop_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbMax_Pressure_Drop_Unit.TabIndex = 10
		'
		'cmbDensity_Unit
		'
		Me.cmbDensity_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbDensity_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbDensity_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbDensity_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbDensity_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbDensity_Unit.Location = New System.Drawing.Point(424, 280)
		Me.cmbDensity_Unit.Name = "cmbDensity_Unit"
		Me.cmbDensity_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbDensity_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbDensity_Unit.TabIndex = 8
		'
		'cmbViscosity_Max_Unit
		'
		Me.cmbViscosity_Max_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbViscosity_Max_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbViscosity_Max_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbViscosity_Max_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbViscosity_Max_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbViscosity_Max_Unit.Location = New System.Drawing.Point(424, 248)
		Me.cmbViscosity_Max_Unit.Name = "cmbViscosity_Max_Unit"
		Me.cmbViscosity_Max_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbViscosity_Max_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbViscosity_Max_Unit.TabIndex = 6
		'
		'cmbMax_Flowrate_Unit
		'
		Me.cmbMax_Flowrate_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMax_Flowrate_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMax_Flowrate_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMax_Flowrate_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbMax_Flowrate_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMax_Flowrate_Unit.Location = New System.Drawing.Point(424, 216)
		Me.cmbMax_Flowrate_Unit.Name = "cmbMax_Flowrate_Unit"
		Me.cmbMax_Flowrate_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMax_Flowrate_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbMax_Flowrate_Unit.TabIndex = 4
		'
		'cmbMin_Flowrate_Unit
		'
		Me.cmbMin_Flowrate_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMin_Flowrate_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMin_Flowrate_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMin_Flowrate_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbMin_Flowrate_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMin_Flowrate_Unit.Location = New System.Drawing.Point(424, 184)
		Me.cmbMin_Flowrate_Unit.Name = "cmbMin_Flowrate_Unit"
		Me.cmbMin_Flowrate_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMin_Flowrate_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbMin_Flowrate_Unit.TabIndex = 2
		'
		'_lblLeaveBlank_2
		'
		Me._lblLeaveBlank_2.AutoSize = False
		Me._lblLeaveBlank_2.BackColor = System.Drawing.Color.Transparent
		Me._lblLeaveBlank_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLeaveBlank_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLeaveBlank_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeaveBlank.SetIndex(Me._lblLeaveBlank_2, CType(2, Short))
		Me._lblLeaveBlank_2.Location = New System.Drawing.Point(552, 339)
		Me._lblLeaveBlank_2.Name = "_lblLeaveBlank_2"
		Me._lblLeaveBlank_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLeaveBlank_2.Size = New System.Drawing.Size(220, 32)
		Me._lblLeaveBlank_2.TabIndex = 24
		Me._lblLeaveBlank_2.Text = "(This field can be left blank) "
		Me._lblLeaveBlank_2.MaximumSize = New System.Drawing.Size(220, 0)
		Me._lblLeaveBlank_2.MinimumSize = New System.Drawing.Size(0, 32)
		Me._lblLeaveBlank_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblSensorSize_Preferred
		'
		Me.lblSensorSize_Preferred.BackColor = System.Drawing.Color.Transparent
		Me.lblSensorSize_Preferred.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSensorSize_Preferred.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSensorSize_Preferred.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorSize_Preferred.Location = New System.Drawing.Point(8, 344)
		Me.lblSensorSize_Preferred.Name = "lblSensorSize_Preferred"
		Me.lblSensorSize_Preferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSensorSize_Preferred.Size = New System.Drawing.Size(249, 17)
		Me.lblSensorSize_Preferred.TabIndex = 23
		Me.lblSensorSize_Preferred.Text = "Preferred meter size:"
		'
		'imgLogo
		'
		Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
		Me.imgLogo.Location = New System.Drawing.Point(680, 8)
		Me.imgLogo.Name = "imgLogo"
		Me.imgLogo.Size = New System.Drawing.Size(100, 37)
		Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.imgLogo.TabIndex = 29
		Me.imgLogo.TabStop = False
		'
		'lblMsg
		'
		Me.lblMsg.AutoSize = True
		Me.lblMsg.BackColor = System.Drawing.Color.Transparent
		Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMsg.Location = New System.Drawing.Point(8, 48)
		Me.lblMsg.MaximumSize = New System.Drawing.Size(630, 0)
		Me.lblMsg.Name = "lblMsg"
		Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMsg.Size = New System.Drawing.Size(574, 32)
		Me.lblMsg.TabIndex = 26
		Me.lblMsg.Text = "Please enter the relevant data in the fields below and press ""Next"" when done." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The data will be used to determine the best MASSFLO® mass flowmeter s" & _
			"ize for your application."
		'
		'lblTitle
		'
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
		Me.lblTitle.TabIndex = 27
		Me.lblTitle.Text = "Selecting the right flowmeter for the job"
		'
		'lblCopyright
		'
		Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
		Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCopyright.Location = New System.Drawing.Point(8, 512)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCopyright.Size = New System.Drawing.Size(769, 33)
		Me.lblCopyright.TabIndex = 25
		Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype" & _
			" are registrated trademarks of Siemens AG. All rights reserved."
		Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblLiquid_Name
		'
		Me.lblLiquid_Name.BackColor = System.Drawing.Color.Transparent
		Me.lblLiquid_Name.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLiquid_Name.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLiquid_Name.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLiquid_Name.Location = New System.Drawing.Point(8, 152)
		Me.lblLiquid_Name.Name = "lblLiquid_Name"
		Me.lblLiquid_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLiquid_Name.Size = New System.Drawing.Size(257, 17)
		Me.lblLiquid_Name.TabIndex = 16
		Me.lblLiquid_Name.Text = "Liquid name:"
		'
		'lblMax_Pressure_Drop
		'
		Me.lblMax_Pressure_Drop.BackColor = System.Drawing.Color.Transparent
		Me.lblMax_Pressure_Drop.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMax_Pressure_Drop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMax_Pressure_Drop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMax_Pressure_Drop.Location = New System.Drawing.Point(8, 312)
		Me.lblMax_Pressure_Drop.Name = "lblMax_Pressure_Drop"
		Me.lblMax_Pressure_Drop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMax_Pressure_Drop.Size = New System.Drawing.Size(257, 17)
		Me.lblMax_Pressure_Drop.TabIndex = 22
		Me.lblMax_Pressure_Drop.Text = "Max allowable pressure drop:"
		'
		'lblDensity
		'
		Me.lblDensity.BackColor = System.Drawing.Color.Transparent
		Me.lblDensity.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDensity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDensity.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDensity.Location = New System.Drawing.Point(8, 280)
		Me.lblDensity.Name = "lblDensity"
		Me.lblDensity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDensity.Size = New System.Drawing.Size(257, 17)
		Me.lblDensity.TabIndex = 20
		Me.lblDensity.Text = "Density:"
		'
		'lblViscosity_Max
		'
		Me.lblViscosity_Max.BackColor = System.Drawing.Color.Transparent
		Me.lblViscosity_Max.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblViscosity_Max.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblViscosity_Max.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblViscosity_Max.Location = New System.Drawing.Point(8, 248)
		Me.lblViscosity_Max.Name = "lblViscosity_Max"
		Me.lblViscosity_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblViscosity_Max.Size = New System.Drawing.Size(257, 17)
		Me.lblViscosity_Max.TabIndex = 19
		Me.lblViscosity_Max.Text = "Viscosity:"
		'
		'lblMax_Flowrate
		'
		Me.lblMax_Flowrate.BackColor = System.Drawing.Color.Transparent
		Me.lblMax_Flowrate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMax_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMax_Flowrate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMax_Flowrate.Location = New System.Drawing.Point(8, 216)
		Me.lblMax_Flowrate.Name = "lblMax_Flowrate"
		Me.lblMax_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMax_Flowrate.Size = New System.Drawing.Size(257, 17)
		Me.lblMax_Flowrate.TabIndex = 18
		Me.lblMax_Flowrate.Text = "Maximum flow rate:"
		'
		'lblMin_Flowrate
		'
		Me.lblMin_Flowrate.BackColor = System.Drawing.Color.Transparent
		Me.lblMin_Flowrate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMin_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMin_Flowrate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMin_Flowrate.Location = New System.Drawing.Point(8, 184)
		Me.lblMin_Flowrate.Name = "lblMin_Flowrate"
		Me.lblMin_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMin_Flowrate.Size = New System.Drawing.Size(257, 17)
		Me.lblMin_Flowrate.TabIndex = 17
		Me.lblMin_Flowrate.Text = "Minimum flow rate:"
		'
		'frmMASSInputLiquid
		'
		Me.AcceptButton = Me.cmdNext
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(784, 545)
		Me.Controls.Add(Me.cmbSensorSize_Preferred)
		Me.Controls.Add(Me.fraMainMenu)
		Me.Controls.Add(Me.fraBack)
		Me.Controls.Add(Me.txtMax_Pressure_Drop)
		Me.Controls.Add(Me.txtDensity)
		Me.Controls.Add(Me.txtViscosity_Max)
		Me.Controls.Add(Me.txtMax_Flowrate)
		Me.Controls.Add(Me.txtMin_Flowrate)
		Me.Controls.Add(Me.cmdReset)
		Me.Controls.Add(Me.cmdNext)
		Me.Controls.Add(Me.txtLiquid_Name)
		Me.Controls.Add(Me.cmbMax_Pressure_Drop_Unit)
		Me.Controls.Add(Me.cmbDensity_Unit)
		Me.Controls.Add(Me.cmbViscosity_Max_Unit)
		Me.Controls.Add(Me.cmbMax_Flowrate_Unit)
		Me.Controls.Add(Me.cmbMin_Flowrate_Unit)
		Me.Controls.Add(Me._lblLeaveBlank_2)
		Me.Controls.Add(Me.lblSensorSize_Preferred)
		Me.Controls.Add(Me.imgLogo)
		Me.Controls.Add(Me.lblMsg)
		Me.Controls.Add(Me.lblTitle)
		Me.Controls.Add(Me.lblCopyright)
		Me.Controls.Add(Me.lblLiquid_Name)
		Me.Controls.Add(Me.lblMax_Pressure_Drop)
		Me.Controls.Add(Me.lblDensity)
		Me.Controls.Add(Me.lblViscosity_Max)
		Me.Controls.Add(Me.lblMax_Flowrate)
		Me.Controls.Add(Me.lblMin_Flowrate)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.Name = "frmMASSInputLiquid"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "MASSFLO® Sizing Program - Siemens Process Instrumentation"
		Me.fraMainMenu.ResumeLayout(False)
		CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraBack.ResumeLayout(False)
		CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblLeaveBlank, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
