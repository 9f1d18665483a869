<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMAGInput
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
	Public WithEvents imgMainMenu As System.Windows.Forms.PictureBox
	Public WithEvents lblMainMenu As System.Windows.Forms.Label
	Public WithEvents fraMainMenu As System.Windows.Forms.Panel
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents cmbSensorChoice As System.Windows.Forms.ComboBox
	Public WithEvents txtMaxVelocity As System.Windows.Forms.TextBox
	Public WithEvents txtMinAccuracy As System.Windows.Forms.TextBox
	Public WithEvents txtMax_Flowrate As System.Windows.Forms.TextBox
	Public WithEvents txtMin_Flowrate As System.Windows.Forms.TextBox
	Public WithEvents cmdReset As System.Windows.Forms.Button
	Public WithEvents cmdNext As System.Windows.Forms.Button
	Public WithEvents cmbMaxVelocity_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbMax_Flowrate_Unit As System.Windows.Forms.ComboBox
	Public WithEvents cmbMin_Flowrate_Unit As System.Windows.Forms.ComboBox
	Public WithEvents lblSensorSize_Preferred As System.Windows.Forms.Label
	Public WithEvents _lblLeaveBlank_2 As System.Windows.Forms.Label
	Public WithEvents _lblLeaveBlank_1 As System.Windows.Forms.Label
	Public WithEvents _lblLeaveBlank_0 As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents lblSensorChoice As System.Windows.Forms.Label
	Public WithEvents lblLiquid_Name2 As System.Windows.Forms.Label
	Public WithEvents lblMinAccuracy_Unit As System.Windows.Forms.Label
	Public WithEvents lblMsg As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents lblLiquid_Name As System.Windows.Forms.Label
	Public WithEvents lblMaxVelocity As System.Windows.Forms.Label
	Public WithEvents lblMinAccuracy As System.Windows.Forms.Label
	Public WithEvents lblMax_Flowrate As System.Windows.Forms.Label
	Public WithEvents lblMin_Flowrate As System.Windows.Forms.Label
	Public WithEvents lblLeaveBlank As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMAGInput))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.cmbSensorSize_Preferred = New System.Windows.Forms.ComboBox()
		Me.fraMainMenu = New System.Windows.Forms.Panel()
		Me.imgMainMenu = New System.Windows.Forms.PictureBox()
		Me.lblMainMenu = New System.Windows.Forms.Label()
		Me.fraBack = New System.Windows.Forms.Panel()
		Me.lblBack = New System.Windows.Forms.Label()
		Me.imgBack = New System.Windows.Forms.PictureBox()
		Me.cmbSensorChoice = New System.Windows.Forms.ComboBox()
		Me.txtMaxVelocity = New System.Windows.Forms.TextBox()
		Me.txtMinAccuracy = New System.Windows.Forms.TextBox()
		Me.txtMax_Flowrate = New System.Windows.Forms.TextBox()
		Me.txtMin_Flowrate = New System.Windows.Forms.TextBox()
		Me.cmdReset = New System.Windows.Forms.Button()
		Me.cmdNext = New System.Windows.Forms.Button()
		Me.cmbMaxVelocity_Unit = New System.Windows.Forms.ComboBox()
		Me.cmbMax_Flowrate_Unit = New System.Windows.Forms.ComboBox()
		Me.cmbMin_Flowrate_Unit = New System.Windows.Forms.ComboBox()
		Me.lblSensorSize_Preferred = New System.Windows.Forms.Label()
		Me._lblLeaveBlank_2 = New System.Windows.Forms.Label()
		Me._lblLeaveBlank_1 = New System.Windows.Forms.Label()
		Me._lblLeaveBlank_0 = New System.Windows.Forms.Label()
		Me.imgLogo = New System.Windows.Forms.PictureBox()
		Me.lblSensorChoice = New System.Windows.Forms.Label()
		Me.lblLiquid_Name2 = New System.Windows.Forms.Label()
		Me.lblMinAccuracy_Unit = New System.Windows.Forms.Label()
		Me.lblMsg = New System.Windows.Forms.Label()
		Me.lblTitle = New System.Windows.Forms.Label()
		Me.lblCopyright = New System.Windows.Forms.Label()
		Me.lblLiquid_Name = New System.Windows.Forms.Label()
		Me.lblMaxVelocity = New System.Windows.Forms.Label()
		Me.lblMinAccuracy = New System.Windows.Forms.Label()
		Me.lblMax_Flowrate = New System.Windows.Forms.Label()
		Me.lblMin_Flowrate = New System.Windows.Forms.Label()
		Me.lblLeaveBlank = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.fraMainMenu.SuspendLayout()
		CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraBack.SuspendLayout()
		CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLeaveBlank, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.cmbSensorSize_Preferred.BackColor = System.Drawing.SystemColors.Window
		Me.cmbSensorSize_Preferred.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbSensorSize_Preferred.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbSensorSize_Preferred.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbSensorSize_Preferred.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorSize_Preferred.Items.AddRange(New Object(){"Millimeters", "Inches"})
		Me.cmbSensorSize_Preferred.Location = New System.Drawing.Point(272, 325)
		Me.cmbSensorSize_Preferred.Name = "cmbSensorSize_Preferred"
		Me.cmbSensorSize_Preferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbSensorSize_Preferred.Size = New System.Drawing.Size(265, 24)
		Me.cmbSensorSize_Preferred.TabIndex = 9
		Me.fraMainMenu.BackColor = System.Drawing.SystemColors.Window
		Me.fraMainMenu.Controls.Add(imgMainMenu)
		Me.fraMainMenu.Controls.Add(lblMainMenu)
		Me.fraMainMenu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMainMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMainMenu.Location = New System.Drawing.Point(728, 48)
		Me.fraMainMenu.Name = "fraMainMenu"
		Me.fraMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMainMenu.Size = New System.Drawing.Size(49, 57)
		Me.fraMainMenu.TabIndex = 25
		Me.imgMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imgMainMenu.Image = CType(resources.GetObject("imgMainMenu.Image"), System.Drawing.Image)
		Me.imgMainMenu.Location = New System.Drawing.Point(16, 0)
		Me.imgMainMenu.Name = "imgMainMenu"
		Me.imgMainMenu.Size = New System.Drawing.Size(18, 19)
		Me.imgMainMenu.TabIndex = 0
		Me.imgMainMenu.TabStop = false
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
		Me.fraBack.BackColor = System.Drawing.SystemColors.Window
		Me.fraBack.Controls.Add(lblBack)
		Me.fraBack.Controls.Add(imgBack)
		Me.fraBack.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBack.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraBack.Location = New System.Drawing.Point(664, 56)
		Me.fraBack.Name = "fraBack"
		Me.fraBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBack.Size = New System.Drawing.Size(57, 33)
		Me.fraBack.TabIndex = 23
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
		Me.imgBack.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imgBack.Image = CType(resources.GetObject("imgBack.Image"), System.Drawing.Image)
		Me.imgBack.Location = New System.Drawing.Point(20, 0)
		Me.imgBack.Name = "imgBack"
		Me.imgBack.Size = New System.Drawing.Size(14, 12)
		Me.imgBack.TabIndex = 25
		Me.imgBack.TabStop = false
		Me.cmbSensorChoice.BackColor = System.Drawing.SystemColors.Window
		Me.cmbSensorChoice.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbSensorChoice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbSensorChoice.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbSensorChoice.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbSensorChoice.Location = New System.Drawing.Point(272, 295)
		Me.cmbSensorChoice.Name = "cmbSensorChoice"
		Me.cmbSensorChoice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbSensorChoice.Size = New System.Drawing.Size(265, 24)
		Me.cmbSensorChoice.TabIndex = 7
		Me.txtMaxVelocity.AcceptsReturn = true
		Me.txtMaxVelocity.BackColor = System.Drawing.SystemColors.Window
		Me.txtMaxVelocity.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMaxVelocity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMaxVelocity.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMaxVelocity.Location = New System.Drawing.Point(272, 265)
		Me.txtMaxVelocity.MaxLength = 0
		Me.txtMaxVelocity.Name = "txtMaxVelocity"
		Me.txtMaxVelocity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMaxVelocity.Size = New System.Drawing.Size(145, 22)
		Me.txtMaxVelocity.TabIndex = 5
		Me.txtMinAccuracy.AcceptsReturn = true
		Me.txtMinAccuracy.BackColor = System.Drawing.SystemColors.Window
		Me.txtMinAccuracy.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMinAccuracy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMinAccuracy.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMinAccuracy.Location = New System.Drawing.Point(272, 235)
		Me.txtMinAccuracy.MaxLength = 0
		Me.txtMinAccuracy.Name = "txtMinAccuracy"
		Me.txtMinAccuracy.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMinAccuracy.Size = New System.Drawing.Size(145, 22)
		Me.txtMinAccuracy.TabIndex = 4
		Me.txtMax_Flowrate.AcceptsReturn = true
		Me.txtMax_Flowrate.BackColor = System.Drawing.SystemColors.Window
		Me.txtMax_Flowrate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMax_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMax_Flowrate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMax_Flowrate.Location = New System.Drawing.Point(272, 205)
		Me.txtMax_Flowrate.MaxLength = 0
		Me.txtMax_Flowrate.Name = "txtMax_Flowrate"
		Me.txtMax_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMax_Flowrate.Size = New System.Drawing.Size(145, 22)
		Me.txtMax_Flowrate.TabIndex = 2
		Me.txtMin_Flowrate.AcceptsReturn = true
		Me.txtMin_Flowrate.BackColor = System.Drawing.SystemColors.Window
		Me.txtMin_Flowrate.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMin_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMin_Flowrate.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMin_Flowrate.Location = New System.Drawing.Point(272, 175)
		Me.txtMin_Flowrate.MaxLength = 0
		Me.txtMin_Flowrate.Name = "txtMin_Flowrate"
		Me.txtMin_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMin_Flowrate.Size = New System.Drawing.Size(145, 22)
		Me.txtMin_Flowrate.TabIndex = 0
		Me.cmdReset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReset.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdReset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReset.Location = New System.Drawing.Point(544, 440)
		Me.cmdReset.Name = "cmdReset"
		Me.cmdReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReset.Size = New System.Drawing.Size(81, 25)
		Me.cmdReset.TabIndex = 11
		Me.cmdReset.Text = "Reset"
		Me.cmdReset.UseVisualStyleBackColor = false
		Me.cmdNext.BackColor = System.Drawing.SystemColors.Control
		Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNext.Location = New System.Drawing.Point(456, 440)
		Me.cmdNext.Name = "cmdNext"
		Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNext.Size = New System.Drawing.Size(81, 25)
		Me.cmdNext.TabIndex = 10
		Me.cmdNext.Text = "Next >"
		Me.cmdNext.UseVisualStyleBackColor = false
		Me.cmbMaxVelocity_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMaxVelocity_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMaxVelocity_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMaxVelocity_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbMaxVelocity_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMaxVelocity_Unit.Location = New System.Drawing.Point(424, 265)
		Me.cmbMaxVelocity_Unit.Name = "cmbMaxVelocity_Unit"
		Me.cmbMaxVelocity_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMaxVelocity_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbMaxVelocity_Unit.TabIndex = 6
		Me.cmbMax_Flowrate_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMax_Flowrate_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMax_Flowrate_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMax_Flowrate_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbMax_Flowrate_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMax_Flowrate_Unit.Location = New System.Drawing.Point(424, 205)
		Me.cmbMax_Flowrate_Unit.Name = "cmbMax_Flowrate_Unit"
		Me.cmbMax_Flowrate_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMax_Flowrate_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbMax_Flowrate_Unit.TabIndex = 3
		Me.cmbMin_Flowrate_Unit.BackColor = System.Drawing.SystemColors.Window
		Me.cmbMin_Flowrate_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmbMin_Flowrate_Unit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmbMin_Flowrate_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmbMin_Flowrate_Unit.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmbMin_Flowrate_Unit.Location = New System.Drawing.Point(423, 175)
		Me.cmbMin_Flowrate_Unit.Name = "cmbMin_Flowrate_Unit"
		Me.cmbMin_Flowrate_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmbMin_Flowrate_Unit.Size = New System.Drawing.Size(113, 24)
		Me.cmbMin_Flowrate_Unit.TabIndex = 1
		Me.lblSensorSize_Preferred.BackColor = System.Drawing.Color.Transparent
		Me.lblSensorSize_Preferred.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSensorSize_Preferred.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSensorSize_Preferred.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorSize_Preferred.Location = New System.Drawing.Point(8, 328)
		Me.lblSensorSize_Preferred.Name = "lblSensorSize_Preferred"
		Me.lblSensorSize_Preferred.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSensorSize_Preferred.Size = New System.Drawing.Size(249, 17)
		Me.lblSensorSize_Preferred.TabIndex = 31
		Me.lblSensorSize_Preferred.Text = "Preferred meter size:"
		Me._lblLeaveBlank_2.AutoSize = false
		Me._lblLeaveBlank_2.BackColor = System.Drawing.Color.Transparent
		Me._lblLeaveBlank_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLeaveBlank_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLeaveBlank_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeaveBlank.SetIndex(_lblLeaveBlank_2, CType(2, Short))
		Me._lblLeaveBlank_2.Location = New System.Drawing.Point(552, 320)
		Me._lblLeaveBlank_2.Name = "_lblLeaveBlank_2"
		Me._lblLeaveBlank_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLeaveBlank_2.Size = New System.Drawing.Size(220, 32)
		Me._lblLeaveBlank_2.TabIndex = 30
		Me._lblLeaveBlank_2.Text = "(This field can be left blank) "
		Me._lblLeaveBlank_2.MaximumSize = New System.Drawing.Size(220, 0)
		Me._lblLeaveBlank_2.MinimumSize = New System.Drawing.Size(0, 32)
		Me._lblLeaveBlank_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._lblLeaveBlank_1.AutoSize = false
		Me._lblLeaveBlank_1.BackColor = System.Drawing.Color.Transparent
		Me._lblLeaveBlank_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLeaveBlank_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLeaveBlank_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeaveBlank.SetIndex(_lblLeaveBlank_1, CType(1, Short))
		Me._lblLeaveBlank_1.Location = New System.Drawing.Point(552, 260)
		Me._lblLeaveBlank_1.Name = "_lblLeaveBlank_1"
		Me._lblLeaveBlank_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLeaveBlank_1.Size = New System.Drawing.Size(220, 32)
		Me._lblLeaveBlank_1.TabIndex = 28
		Me._lblLeaveBlank_1.Text = "(This field can be left blank) "
		Me._lblLeaveBlank_1.MaximumSize = New System.Drawing.Size(220, 0)
		Me._lblLeaveBlank_1.MinimumSize = New System.Drawing.Size(0, 32)
		Me._lblLeaveBlank_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._lblLeaveBlank_0.AutoSize = false
		Me._lblLeaveBlank_0.BackColor = System.Drawing.Color.Transparent
		Me._lblLeaveBlank_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLeaveBlank_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblLeaveBlank_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLeaveBlank.SetIndex(_lblLeaveBlank_0, CType(0, Short))
		Me._lblLeaveBlank_0.Location = New System.Drawing.Point(552, 230)
		Me._lblLeaveBlank_0.Name = "_lblLeaveBlank_0"
		Me._lblLeaveBlank_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblLeaveBlank_0.Size = New System.Drawing.Size(220, 32)
		Me._lblLeaveBlank_0.TabIndex = 27
		Me._lblLeaveBlank_0.Text = "(This field can be left blank) "
		Me._lblLeaveBlank_0.MaximumSize = New System.Drawing.Size(220, 0)
		Me._lblLeaveBlank_0.MinimumSize = New System.Drawing.Size(0, 32)
		Me._lblLeaveBlank_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
		Me.imgLogo.Location = New System.Drawing.Point(680, 8)
		Me.imgLogo.Name = "imgLogo"
		Me.imgLogo.Size = New System.Drawing.Size(100, 37)
		Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.imgLogo.TabIndex = 32
		Me.imgLogo.TabStop = false
		Me.lblSensorChoice.BackColor = System.Drawing.Color.Transparent
		Me.lblSensorChoice.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSensorChoice.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSensorChoice.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblSensorChoice.Location = New System.Drawing.Point(8, 298)
		Me.lblSensorChoice.Name = "lblSensorChoice"
		Me.lblSensorChoice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSensorChoice.Size = New System.Drawing.Size(249, 17)
		Me.lblSensorChoice.TabIndex = 22
		Me.lblSensorChoice.Text = "Sensor Choice:"
		Me.lblLiquid_Name2.BackColor = System.Drawing.Color.Transparent
		Me.lblLiquid_Name2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLiquid_Name2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLiquid_Name2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLiquid_Name2.Location = New System.Drawing.Point(272, 152)
		Me.lblLiquid_Name2.Name = "lblLiquid_Name2"
		Me.lblLiquid_Name2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLiquid_Name2.Size = New System.Drawing.Size(433, 17)
		Me.lblLiquid_Name2.TabIndex = 21
		Me.lblLiquid_Name2.Text = "Conductive Liquid"
		Me.lblMinAccuracy_Unit.BackColor = System.Drawing.Color.Transparent
		Me.lblMinAccuracy_Unit.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMinAccuracy_Unit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMinAccuracy_Unit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMinAccuracy_Unit.Location = New System.Drawing.Point(424, 238)
		Me.lblMinAccuracy_Unit.Name = "lblMinAccuracy_Unit"
		Me.lblMinAccuracy_Unit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMinAccuracy_Unit.Size = New System.Drawing.Size(353, 17)
		Me.lblMinAccuracy_Unit.TabIndex = 20
		Me.lblMinAccuracy_Unit.Text = "% of flowrate"
		Me.lblMsg.AutoSize = true
		Me.lblMsg.BackColor = System.Drawing.Color.Transparent
		Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMsg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMsg.Location = New System.Drawing.Point(8, 56)
		Me.lblMsg.MaximumSize = New System.Drawing.Size(630, 0)
		Me.lblMsg.Name = "lblMsg"
		Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMsg.Size = New System.Drawing.Size(574, 32)
		Me.lblMsg.TabIndex = 19
		Me.lblMsg.Text = "Please enter the relevant data in the fields below and press ""Next"" when done." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The data will be used to determ"& _ 
		"ine the best MASSFLO® mass flowmeter size for your application."
		Me.lblTitle.AutoSize = true
		Me.lblTitle.BackColor = System.Drawing.Color.Transparent
		Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitle.Location = New System.Drawing.Point(8, 8)
		Me.lblTitle.MaximumSize = New System.Drawing.Size(650, 0)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle.Size = New System.Drawing.Size(539, 32)
		Me.lblTitle.TabIndex = 18
		Me.lblTitle.Text = "Selecting the right flowmeter for the job"
		Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
		Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCopyright.Location = New System.Drawing.Point(8, 512)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCopyright.Size = New System.Drawing.Size(769, 33)
		Me.lblCopyright.TabIndex = 17
		Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype are registrated trademarks of Siemens AG. All "& _ 
		"rights reserved."
		Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblLiquid_Name.BackColor = System.Drawing.Color.Transparent
		Me.lblLiquid_Name.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLiquid_Name.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLiquid_Name.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLiquid_Name.Location = New System.Drawing.Point(8, 152)
		Me.lblLiquid_Name.Name = "lblLiquid_Name"
		Me.lblLiquid_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLiquid_Name.Size = New System.Drawing.Size(249, 17)
		Me.lblLiquid_Name.TabIndex = 12
		Me.lblLiquid_Name.Text = "Liquid name:"
		Me.lblMaxVelocity.BackColor = System.Drawing.Color.Transparent
		Me.lblMaxVelocity.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMaxVelocity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMaxVelocity.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMaxVelocity.Location = New System.Drawing.Point(8, 259)
		Me.lblMaxVelocity.Name = "lblMaxVelocity"
		Me.lblMaxVelocity.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMaxVelocity.Size = New System.Drawing.Size(249, 34)
		Me.lblMaxVelocity.TabIndex = 16
		Me.lblMaxVelocity.Text = "Max allowable velocity:"
		Me.lblMaxVelocity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblMinAccuracy.BackColor = System.Drawing.Color.Transparent
		Me.lblMinAccuracy.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMinAccuracy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMinAccuracy.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMinAccuracy.Location = New System.Drawing.Point(8, 238)
		Me.lblMinAccuracy.Name = "lblMinAccuracy"
		Me.lblMinAccuracy.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMinAccuracy.Size = New System.Drawing.Size(249, 17)
		Me.lblMinAccuracy.TabIndex = 15
		Me.lblMinAccuracy.Text = "Required accuracy:"
		Me.lblMax_Flowrate.BackColor = System.Drawing.Color.Transparent
		Me.lblMax_Flowrate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMax_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMax_Flowrate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMax_Flowrate.Location = New System.Drawing.Point(8, 208)
		Me.lblMax_Flowrate.Name = "lblMax_Flowrate"
		Me.lblMax_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMax_Flowrate.Size = New System.Drawing.Size(249, 17)
		Me.lblMax_Flowrate.TabIndex = 14
		Me.lblMax_Flowrate.Text = "Maximum flow rate:"
		Me.lblMin_Flowrate.BackColor = System.Drawing.Color.Transparent
		Me.lblMin_Flowrate.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMin_Flowrate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMin_Flowrate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMin_Flowrate.Location = New System.Drawing.Point(8, 178)
		Me.lblMin_Flowrate.Name = "lblMin_Flowrate"
		Me.lblMin_Flowrate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMin_Flowrate.Size = New System.Drawing.Size(249, 17)
		Me.lblMin_Flowrate.TabIndex = 13
		Me.lblMin_Flowrate.Text = "Minimum flow rate:"
		Me.AcceptButton = Me.cmdNext
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(784, 545)
		Me.Controls.Add(cmbSensorSize_Preferred)
		Me.Controls.Add(fraMainMenu)
		Me.Controls.Add(fraBack)
		Me.Controls.Add(cmbSensorChoice)
		Me.Controls.Add(txtMaxVelocity)
		Me.Controls.Add(txtMinAccuracy)
		Me.Controls.Add(txtMax_Flowrate)
		Me.Controls.Add(txtMin_Flowrate)
		Me.Controls.Add(cmdReset)
		Me.Controls.Add(cmdNext)
		Me.Controls.Add(cmbMaxVelocity_Unit)
		Me.Controls.Add(cmbMax_Flowrate_Unit)
		Me.Controls.Add(cmbMin_Flowrate_Unit)
		Me.Controls.Add(lblSensorSize_Preferred)
		Me.Controls.Add(_lblLeaveBlank_2)
		Me.Controls.Add(_lblLeaveBlank_1)
		Me.Controls.Add(_lblLeaveBlank_0)
		Me.Controls.Add(imgLogo)
		Me.Controls.Add(lblSensorChoice)
		Me.Controls.Add(lblLiquid_Name2)
		Me.Controls.Add(lblMinAccuracy_Unit)
		Me.Controls.Add(lblMsg)
		Me.Controls.Add(lblTitle)
		Me.Controls.Add(lblCopyright)
		Me.Controls.Add(lblLiquid_Name)
		Me.Controls.Add(lblMaxVelocity)
		Me.Controls.Add(lblMinAccuracy)
		Me.Controls.Add(lblMax_Flowrate)
		Me.Controls.Add(lblMin_Flowrate)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = false
		Me.Name = "frmMAGInput"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "MAGFLO® Sizing Program - Siemens Process Instrumentation"
		Me.fraMainMenu.ResumeLayout(false)
		CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraBack.ResumeLayout(false)
		CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblLeaveBlank, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
#End Region 
End Class
