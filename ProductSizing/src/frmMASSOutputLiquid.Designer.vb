<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMASSOutputLiquid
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
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents lblMainMenu As System.Windows.Forms.Label
	Public WithEvents imgMainMenu As System.Windows.Forms.PictureBox
	Public WithEvents fraMainMenu As System.Windows.Forms.Panel
	Public WithEvents vscrSensors As System.Windows.Forms.VScrollBar
	Public WithEvents lblDataUsed As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_0 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_2 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_3 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_1 As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents lblMsg As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents lblMsg_End As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_5 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_4 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_3 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_2 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_0 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_1 As System.Windows.Forms.Label
	Public WithEvents lblPressure_Drop_Max_Title As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_5 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_4 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_3 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_2 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_1 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_0 As System.Windows.Forms.Label
	Public WithEvents lblError_Max_Title As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_5 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_4 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_3 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_2 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_1 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_0 As System.Windows.Forms.Label
	Public WithEvents lblError_Min_Title As System.Windows.Forms.Label
	Public WithEvents _lblAccept_5 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_4 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_3 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_2 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_1 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_5 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_4 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_3 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_6 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_5 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_4 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_3 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_2 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_1 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_2 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_1 As System.Windows.Forms.Label
	Public WithEvents lblProduct_Ver_Title As System.Windows.Forms.Label
	Public WithEvents _lblAccept_0 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_0 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_0 As System.Windows.Forms.Label
	Public WithEvents _shpGray_0 As System.Windows.Forms.Label
	Public WithEvents _shpGray_1 As System.Windows.Forms.Label
	Public WithEvents _shpGray_2 As System.Windows.Forms.Label
	Public WithEvents _shpGray_4 As System.Windows.Forms.Label
	Public WithEvents _shpGray_3 As System.Windows.Forms.Label
	Public WithEvents _shpGray_5 As System.Windows.Forms.Label
	Public WithEvents lblAccept As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblDataUsedCol As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblError_Max As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblError_Min As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblPressure_Drop_Max As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblProduct_Ver As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lineVandret As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents shpGray As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMASSOutputLiquid))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.fraBack = New System.Windows.Forms.Panel
Me.imgBack = New System.Windows.Forms.PictureBox
Me.lblBack = New System.Windows.Forms.Label
Me.fraMainMenu = New System.Windows.Forms.Panel
Me.lblMainMenu = New System.Windows.Forms.Label
Me.imgMainMenu = New System.Windows.Forms.PictureBox
Me.vscrSensors = New System.Windows.Forms.VScrollBar
Me.lblDataUsed = New System.Windows.Forms.Label
Me._lblDataUsedCol_0 = New System.Windows.Forms.Label
Me._lblDataUsedCol_2 = New System.Windows.Forms.Label
Me._lblDataUsedCol_3 = New System.Windows.Forms.Label
Me._lblDataUsedCol_1 = New System.Windows.Forms.Label
Me.imgLogo = New System.Windows.Forms.PictureBox
Me.lblMsg = New System.Windows.Forms.Label
Me.lblCopyright = New System.Windows.Forms.Label
Me.lblMsg_End = New System.Windows.Forms.Label
Me.lblTitle = New System.Windows.Forms.Label
Me._lblPressure_Drop_Max_5 = New System.Windows.Forms.Label
Me._lblPressure_Drop_Max_4 = New System.Windows.Forms.Label
Me._lblPressure_Drop_Max_3 = New System.Windows.Forms.Label
Me._lblPressure_Drop_Max_2 = New System.Windows.Forms.Label
Me._lblPressure_Drop_Max_0 = New System.Windows.Forms.Label
Me._lblPressure_Drop_Max_1 = New System.Windows.Forms.Label
Me.lblPressure_Drop_Max_Title = New System.Windows.Forms.Label
Me._lblError_Max_5 = New System.Windows.Forms.Label
Me._lblError_Max_4 = New System.Windows.Forms.Label
Me._lblError_Max_3 = New System.Windows.Forms.Label
Me._lblError_Max_2 = New System.Windows.Forms.Label
Me._lblError_Max_1 = New System.Windows.Forms.Label
Me._lblError_Max_0 = New System.Windows.Forms.Label
Me.lblError_Max_Title = New System.Windows.Forms.Label
Me._lblError_Min_5 = New System.Windows.Forms.Label
Me._lblError_Min_4 = New System.Windows.Forms.Label
Me._lblError_Min_3 = New System.Windows.Forms.Label
Me._lblError_Min_2 = New System.Windows.Forms.Label
Me._lblError_Min_1 = New System.Windows.Forms.Label
Me._lblError_Min_0 = New System.Windows.Forms.Label
Me.lblError_Min_Title = New System.Windows.Forms.Label
Me._lblAccept_5 = New System.Windows.Forms.Label
Me._lblAccept_4 = New System.Windows.Forms.Label
Me._lblAccept_3 = New System.Windows.Forms.Label
Me._lblAccept_2 = New System.Windows.Forms.Label
Me._lblAccept_1 = New System.Windows.Forms.Label
Me._lblProduct_Ver_5 = New System.Windows.Forms.Label
Me._lblProduct_Ver_4 = New System.Windows.Forms.Label
Me._lblProduct_Ver_3 = New System.Windows.Forms.Label
Me._lineVandret_6 = New System.Windows.Forms.Label
Me._lineVandret_5 = New System.Windows.Forms.Label
Me._lineVandret_4 = New System.Windows.Forms.Label
Me._lineVandret_3 = New System.Windows.Forms.Label
Me._lineVandret_2 = New System.Windows.Forms.Label
Me._lineVandret_1 = New System.Windows.Forms.Label
Me._lblProduct_Ver_2 = New System.Windows.Forms.Label
Me._lblProduct_Ver_1 = New System.Windows.Forms.Label
Me.lblProduct_Ver_Title = New System.Windows.Forms.Label
Me._lblAccept_0 = New System.Windows.Forms.Label
Me._lineVandret_0 = New System.Windows.Forms.Label
Me._lblProduct_Ver_0 = New System.Windows.Forms.Label
Me._shpGray_0 = New System.Windows.Forms.Label
Me._shpGray_1 = New System.Windows.Forms.Label
Me._shpGray_2 = New System.Windows.Forms.Label
Me._shpGray_4 = New System.Windows.Forms.Label
Me._shpGray_3 = New System.Windows.Forms.Label
Me._shpGray_5 = New System.Windows.Forms.Label
Me.lblAccept = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.lblDataUsedCol = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.lblError_Max = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.lblError_Min = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.lblPressure_Drop_Max = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.lblProduct_Ver = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.lineVandret = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.shpGray = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
Me.fraBack.SuspendLayout()
CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
Me.fraMainMenu.SuspendLayout()
CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.lblAccept, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.lblError_Max, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.lblError_Min, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.lblPressure_Drop_Max, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.lblProduct_Ver, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.lineVandret, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.shpGray, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'fraBack
'
Me.fraBack.BackColor = System.Drawing.SystemColors.Window
Me.fraBack.Controls.Add(Me.imgBack)
Me.fraBack.Controls.Add(Me.lblBack)
Me.fraBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraBack.ForeColor = System.Drawing.SystemColors.WindowText
Me.fraBack.Location = New System.Drawing.Point(664, 56)
Me.fraBack.Name = "fraBack"
Me.fraBack.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraBack.Size = New System.Drawing.Size(57, 33)
Me.fraBack.TabIndex = 41
'
'imgBack
'
Me.imgBack.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgBack.Image = CType(resources.GetObject("imgBack.Image"), System.Drawing.Image)
Me.imgBack.Location = New System.Drawing.Point(20, 0)
Me.imgBack.Name = "imgBack"
Me.imgBack.Size = New System.Drawing.Size(14, 12)
Me.imgBack.TabIndex = 0
Me.imgBack.TabStop = False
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
Me.lblBack.TabIndex = 42
Me.lblBack.Text = "Back"
Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
'
'fraMainMenu
'
Me.fraMainMenu.BackColor = System.Drawing.SystemColors.Window
Me.fraMainMenu.Controls.Add(Me.lblMainMenu)
Me.fraMainMenu.Controls.Add(Me.imgMainMenu)
Me.fraMainMenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.fraMainMenu.ForeColor = System.Drawing.SystemColors.WindowText
Me.fraMainMenu.Location = New System.Drawing.Point(728, 48)
Me.fraMainMenu.Name = "fraMainMenu"
Me.fraMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.fraMainMenu.Size = New System.Drawing.Size(49, 57)
Me.fraMainMenu.TabIndex = 39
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
Me.lblMainMenu.TabIndex = 40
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
Me.imgMainMenu.TabIndex = 41
Me.imgMainMenu.TabStop = False
'
'vscrSensors
'
Me.vscrSensors.Cursor = System.Windows.Forms.Cursors.Default
Me.vscrSensors.LargeChange = 1
Me.vscrSensors.Location = New System.Drawing.Point(760, 176)
Me.vscrSensors.Maximum = 32767
Me.vscrSensors.Name = "vscrSensors"
Me.vscrSensors.Size = New System.Drawing.Size(17, 145)
Me.vscrSensors.TabIndex = 38
Me.vscrSensors.TabStop = True
'
'lblDataUsed
'
Me.lblDataUsed.BackColor = System.Drawing.Color.Transparent
Me.lblDataUsed.Cursor = System.Windows.Forms.Cursors.Default
Me.lblDataUsed.Font = New System.Drawing.Font("Arial", 9.75!)
Me.lblDataUsed.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblDataUsed.Location = New System.Drawing.Point(8, 328)
Me.lblDataUsed.Name = "lblDataUsed"
Me.lblDataUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblDataUsed.Size = New System.Drawing.Size(617, 17)
Me.lblDataUsed.TabIndex = 47
Me.lblDataUsed.Text = "The following data are used for the pressure drop calculation:"
'
'_lblDataUsedCol_0
'
Me._lblDataUsedCol_0.BackColor = System.Drawing.Color.Transparent
Me._lblDataUsedCol_0.Cursor = System.Windows.Forms.Cursors.Default
Me._lblDataUsedCol_0.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblDataUsedCol_0.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_0, CType(0, Short))
Me._lblDataUsedCol_0.Location = New System.Drawing.Point(8, 344)
Me._lblDataUsedCol_0.Name = "_lblDataUsedCol_0"
Me._lblDataUsedCol_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblDataUsedCol_0.Size = New System.Drawing.Size(201, 41)
Me._lblDataUsedCol_0.TabIndex = 46
Me._lblDataUsedCol_0.Text = "Minimum flow rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum flow rate:"
'
'_lblDataUsedCol_2
'
Me._lblDataUsedCol_2.BackColor = System.Drawing.Color.Transparent
Me._lblDataUsedCol_2.Cursor = System.Windows.Forms.Cursors.Default
Me._lblDataUsedCol_2.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblDataUsedCol_2.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_2, CType(2, Short))
Me._lblDataUsedCol_2.Location = New System.Drawing.Point(400, 344)
Me._lblDataUsedCol_2.Name = "_lblDataUsedCol_2"
Me._lblDataUsedCol_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblDataUsedCol_2.Size = New System.Drawing.Size(201, 41)
Me._lblDataUsedCol_2.TabIndex = 45
Me._lblDataUsedCol_2.Text = "Density:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viscosity:"
'
'_lblDataUsedCol_3
'
Me._lblDataUsedCol_3.BackColor = System.Drawing.Color.Transparent
Me._lblDataUsedCol_3.Cursor = System.Windows.Forms.Cursors.Default
Me._lblDataUsedCol_3.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblDataUsedCol_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_3, CType(3, Short))
Me._lblDataUsedCol_3.Location = New System.Drawing.Point(608, 344)
Me._lblDataUsedCol_3.Name = "_lblDataUsedCol_3"
Me._lblDataUsedCol_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblDataUsedCol_3.Size = New System.Drawing.Size(169, 41)
Me._lblDataUsedCol_3.TabIndex = 44
Me._lblDataUsedCol_3.Text = "000 kg/m3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00 cP (mPa*s)"
'
'_lblDataUsedCol_1
'
Me._lblDataUsedCol_1.BackColor = System.Drawing.Color.Transparent
Me._lblDataUsedCol_1.Cursor = System.Windows.Forms.Cursors.Default
Me._lblDataUsedCol_1.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblDataUsedCol_1.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_1, CType(1, Short))
Me._lblDataUsedCol_1.Location = New System.Drawing.Point(216, 344)
Me._lblDataUsedCol_1.Name = "_lblDataUsedCol_1"
Me._lblDataUsedCol_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblDataUsedCol_1.Size = New System.Drawing.Size(177, 41)
Me._lblDataUsedCol_1.TabIndex = 43
Me._lblDataUsedCol_1.Text = "000 kg/h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000 kg/h"
'
'imgLogo
'
Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
Me.imgLogo.Location = New System.Drawing.Point(680, 8)
Me.imgLogo.Name = "imgLogo"
Me.imgLogo.Size = New System.Drawing.Size(100, 37)
Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
Me.imgLogo.TabIndex = 48
Me.imgLogo.TabStop = False
'
'lblMsg
'
Me.lblMsg.AutoSize = True
Me.lblMsg.BackColor = System.Drawing.Color.Transparent
Me.lblMsg.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMsg.Font = New System.Drawing.Font("Arial", 9.75!)
Me.lblMsg.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMsg.Location = New System.Drawing.Point(8, 56)
Me.lblMsg.MaximumSize = New System.Drawing.Size(660, 0)
Me.lblMsg.Name = "lblMsg"
Me.lblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMsg.Size = New System.Drawing.Size(624, 48)
Me.lblMsg.TabIndex = 1
Me.lblMsg.Text = resources.GetString("lblMsg.Text")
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
Me.lblCopyright.TabIndex = 37
Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype are " & _
        "registrated trademarks of Siemens AG. All rights reserved."
Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
'
'lblMsg_End
'
Me.lblMsg_End.AutoSize = True
Me.lblMsg_End.BackColor = System.Drawing.Color.Transparent
Me.lblMsg_End.Cursor = System.Windows.Forms.Cursors.Default
Me.lblMsg_End.Font = New System.Drawing.Font("Arial", 9.75!)
Me.lblMsg_End.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblMsg_End.Location = New System.Drawing.Point(8, 384)
Me.lblMsg_End.MaximumSize = New System.Drawing.Size(780, 0)
Me.lblMsg_End.Name = "lblMsg_End"
Me.lblMsg_End.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblMsg_End.Size = New System.Drawing.Size(770, 32)
Me.lblMsg_End.TabIndex = 36
Me.lblMsg_End.Text = resources.GetString("lblMsg_End.Text")
'
'lblTitle
'
Me.lblTitle.AutoSize = True
Me.lblTitle.BackColor = System.Drawing.Color.Transparent
Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblTitle.Location = New System.Drawing.Point(8, 8)
Me.lblTitle.MaximumSize = New System.Drawing.Size(670, 0)
Me.lblTitle.Name = "lblTitle"
Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblTitle.Size = New System.Drawing.Size(539, 32)
Me.lblTitle.TabIndex = 0
Me.lblTitle.Text = "Selecting the right flowmeter for the job"
'
'_lblPressure_Drop_Max_5
'
Me._lblPressure_Drop_Max_5.AutoSize = True
Me._lblPressure_Drop_Max_5.BackColor = System.Drawing.Color.LightGray
Me._lblPressure_Drop_Max_5.Cursor = System.Windows.Forms.Cursors.Default
Me._lblPressure_Drop_Max_5.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblPressure_Drop_Max_5.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_5, CType(5, Short))
Me._lblPressure_Drop_Max_5.Location = New System.Drawing.Point(600, 301)
Me._lblPressure_Drop_Max_5.Name = "_lblPressure_Drop_Max_5"
Me._lblPressure_Drop_Max_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblPressure_Drop_Max_5.Size = New System.Drawing.Size(55, 16)
Me._lblPressure_Drop_Max_5.TabIndex = 35
Me._lblPressure_Drop_Max_5.Text = "0,00 bar"
Me._lblPressure_Drop_Max_5.Visible = False
'
'_lblPressure_Drop_Max_4
'
Me._lblPressure_Drop_Max_4.AutoSize = True
Me._lblPressure_Drop_Max_4.BackColor = System.Drawing.Color.LightGray
Me._lblPressure_Drop_Max_4.Cursor = System.Windows.Forms.Cursors.Default
Me._lblPressure_Drop_Max_4.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblPressure_Drop_Max_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_4, CType(4, Short))
Me._lblPressure_Drop_Max_4.Location = New System.Drawing.Point(600, 277)
Me._lblPressure_Drop_Max_4.Name = "_lblPressure_Drop_Max_4"
Me._lblPressure_Drop_Max_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblPressure_Drop_Max_4.Size = New System.Drawing.Size(55, 16)
Me._lblPressure_Drop_Max_4.TabIndex = 34
Me._lblPressure_Drop_Max_4.Text = "0,00 bar"
Me._lblPressure_Drop_Max_4.Visible = False
'
'_lblPressure_Drop_Max_3
'
Me._lblPressure_Drop_Max_3.AutoSize = True
Me._lblPressure_Drop_Max_3.BackColor = System.Drawing.Color.LightGray
Me._lblPressure_Drop_Max_3.Cursor = System.Windows.Forms.Cursors.Default
Me._lblPressure_Drop_Max_3.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblPressure_Drop_Max_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_3, CType(3, Short))
Me._lblPressure_Drop_Max_3.Location = New System.Drawing.Point(600, 253)
Me._lblPressure_Drop_Max_3.Name = "_lblPressure_Drop_Max_3"
Me._lblPressure_Drop_Max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblPressure_Drop_Max_3.Size = New System.Drawing.Size(55, 16)
Me._lblPressure_Drop_Max_3.TabIndex = 33
Me._lblPressure_Drop_Max_3.Text = "0,00 bar"
Me._lblPressure_Drop_Max_3.Visible = False
'
'_lblPressure_Drop_Max_2
'
Me._lblPressure_Drop_Max_2.AutoSize = True
Me._lblPressure_Drop_Max_2.BackColor = System.Drawing.Color.LightGray
Me._lblPressure_Drop_Max_2.Cursor = System.Windows.Forms.Cursors.Default
Me._lblPressure_Drop_Max_2.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblPressure_Drop_Max_2.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_2, CType(2, Short))
Me._lblPressure_Drop_Max_2.Location = New System.Drawing.Point(600, 229)
Me._lblPressure_Drop_Max_2.Name = "_lblPressure_Drop_Max_2"
Me._lblPressure_Drop_Max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblPressure_Drop_Max_2.Size = New System.Drawing.Size(55, 16)
Me._lblPressure_Drop_Max_2.TabIndex = 32
Me._lblPressure_Drop_Max_2.Text = "0,00 bar"
Me._lblPressure_Drop_Max_2.Visible = False
'
'_lblPressure_Drop_Max_0
'
Me._lblPressure_Drop_Max_0.AutoSize = True
Me._lblPressure_Drop_Max_0.BackColor = System.Drawing.Color.LightGray
Me._lblPressure_Drop_Max_0.Cursor = System.Windows.Forms.Cursors.Default
Me._lblPressure_Drop_Max_0.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblPressure_Drop_Max_0.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_0, CType(0, Short))
Me._lblPressure_Drop_Max_0.Location = New System.Drawing.Point(600, 181)
Me._lblPressure_Drop_Max_0.Name = "_lblPressure_Drop_Max_0"
Me._lblPressure_Drop_Max_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblPressure_Drop_Max_0.Size = New System.Drawing.Size(55, 16)
Me._lblPressure_Drop_Max_0.TabIndex = 31
Me._lblPressure_Drop_Max_0.Text = "0,00 bar"
Me._lblPressure_Drop_Max_0.Visible = False
'
'_lblPressure_Drop_Max_1
'
Me._lblPressure_Drop_Max_1.AutoSize = True
Me._lblPressure_Drop_Max_1.BackColor = System.Drawing.Color.LightGray
Me._lblPressure_Drop_Max_1.Cursor = System.Windows.Forms.Cursors.Default
Me._lblPressure_Drop_Max_1.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblPressure_Drop_Max_1.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_1, CType(1, Short))
Me._lblPressure_Drop_Max_1.Location = New System.Drawing.Point(600, 205)
Me._lblPressure_Drop_Max_1.Name = "_lblPressure_Drop_Max_1"
Me._lblPressure_Drop_Max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblPressure_Drop_Max_1.Size = New System.Drawing.Size(55, 16)
Me._lblPressure_Drop_Max_1.TabIndex = 30
Me._lblPressure_Drop_Max_1.Text = "0,00 bar"
Me._lblPressure_Drop_Max_1.Visible = False
'
'lblPressure_Drop_Max_Title
'
Me.lblPressure_Drop_Max_Title.BackColor = System.Drawing.Color.Transparent
Me.lblPressure_Drop_Max_Title.Cursor = System.Windows.Forms.Cursors.Default
Me.lblPressure_Drop_Max_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblPressure_Drop_Max_Title.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblPressure_Drop_Max_Title.Location = New System.Drawing.Point(600, 144)
Me.lblPressure_Drop_Max_Title.Name = "lblPressure_Drop_Max_Title"
Me.lblPressure_Drop_Max_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblPressure_Drop_Max_Title.Size = New System.Drawing.Size(153, 33)
Me.lblPressure_Drop_Max_Title.TabIndex = 5
Me.lblPressure_Drop_Max_Title.Text = "Pressure drop max."
'
'_lblError_Max_5
'
Me._lblError_Max_5.AutoSize = True
Me._lblError_Max_5.BackColor = System.Drawing.Color.LightGray
Me._lblError_Max_5.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Max_5.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Max_5.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Max.SetIndex(Me._lblError_Max_5, CType(5, Short))
Me._lblError_Max_5.Location = New System.Drawing.Point(440, 301)
Me._lblError_Max_5.Name = "_lblError_Max_5"
Me._lblError_Max_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Max_5.Size = New System.Drawing.Size(100, 16)
Me._lblError_Max_5.TabIndex = 29
Me._lblError_Max_5.Text = "± 0,00 % of rate"
Me._lblError_Max_5.Visible = False
'
'_lblError_Max_4
'
Me._lblError_Max_4.AutoSize = True
Me._lblError_Max_4.BackColor = System.Drawing.Color.LightGray
Me._lblError_Max_4.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Max_4.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Max_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Max.SetIndex(Me._lblError_Max_4, CType(4, Short))
Me._lblError_Max_4.Location = New System.Drawing.Point(440, 277)
Me._lblError_Max_4.Name = "_lblError_Max_4"
Me._lblError_Max_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Max_4.Size = New System.Drawing.Size(100, 16)
Me._lblError_Max_4.TabIndex = 28
Me._lblError_Max_4.Text = "± 0,00 % of rate"
Me._lblError_Max_4.Visible = False
'
'_lblError_Max_3
'
Me._lblError_Max_3.AutoSize = True
Me._lblError_Max_3.BackColor = System.Drawing.Color.LightGray
Me._lblError_Max_3.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Max_3.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Max_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Max.SetIndex(Me._lblError_Max_3, CType(3, Short))
Me._lblError_Max_3.Location = New System.Drawing.Point(440, 253)
Me._lblError_Max_3.Name = "_lblError_Max_3"
Me._lblError_Max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Max_3.Size = New System.Drawing.Size(100, 16)
Me._lblError_Max_3.TabIndex = 27
Me._lblError_Max_3.Text = "± 0,00 % of rate"
Me._lblError_Max_3.Visible = False
'
'_lblError_Max_2
'
Me._lblError_Max_2.AutoSize = True
Me._lblError_Max_2.BackColor = System.Drawing.Color.LightGray
Me._lblError_Max_2.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Max_2.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Max_2.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Max.SetIndex(Me._lblError_Max_2, CType(2, Short))
Me._lblError_Max_2.Location = New System.Drawing.Point(440, 229)
Me._lblError_Max_2.Name = "_lblError_Max_2"
Me._lblError_Max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Max_2.Size = New System.Drawing.Size(100, 16)
Me._lblError_Max_2.TabIndex = 26
Me._lblError_Max_2.Text = "± 0,00 % of rate"
Me._lblError_Max_2.Visible = False
'
'_lblError_Max_1
'
Me._lblError_Max_1.AutoSize = True
Me._lblError_Max_1.BackColor = System.Drawing.Color.LightGray
Me._lblError_Max_1.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Max_1.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Max_1.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Max.SetIndex(Me._lblError_Max_1, CType(1, Short))
Me._lblError_Max_1.Location = New System.Drawing.Point(440, 205)
Me._lblError_Max_1.Name = "_lblError_Max_1"
Me._lblError_Max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Max_1.Size = New System.Drawing.Size(100, 16)
Me._lblError_Max_1.TabIndex = 25
Me._lblError_Max_1.Text = "± 0,00 % of rate"
Me._lblError_Max_1.Visible = False
'
'_lblError_Max_0
'
Me._lblError_Max_0.AutoSize = True
Me._lblError_Max_0.BackColor = System.Drawing.Color.LightGray
Me._lblError_Max_0.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Max_0.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Max_0.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Max.SetIndex(Me._lblError_Max_0, CType(0, Short))
Me._lblError_Max_0.Location = New System.Drawing.Point(440, 181)
Me._lblError_Max_0.Name = "_lblError_Max_0"
Me._lblError_Max_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Max_0.Size = New System.Drawing.Size(100, 16)
Me._lblError_Max_0.TabIndex = 24
Me._lblError_Max_0.Text = "± 0,00 % of rate"
Me._lblError_Max_0.Visible = False
'
'lblError_Max_Title
'
Me.lblError_Max_Title.BackColor = System.Drawing.Color.Transparent
Me.lblError_Max_Title.Cursor = System.Windows.Forms.Cursors.Default
Me.lblError_Max_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblError_Max_Title.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Max_Title.Location = New System.Drawing.Point(440, 144)
Me.lblError_Max_Title.Name = "lblError_Max_Title"
Me.lblError_Max_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblError_Max_Title.Size = New System.Drawing.Size(161, 33)
Me.lblError_Max_Title.TabIndex = 4
Me.lblError_Max_Title.Text = "Error at max. flow rate"
'
'_lblError_Min_5
'
Me._lblError_Min_5.AutoSize = True
Me._lblError_Min_5.BackColor = System.Drawing.Color.LightGray
Me._lblError_Min_5.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Min_5.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Min_5.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Min.SetIndex(Me._lblError_Min_5, CType(5, Short))
Me._lblError_Min_5.Location = New System.Drawing.Point(280, 301)
Me._lblError_Min_5.Name = "_lblError_Min_5"
Me._lblError_Min_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Min_5.Size = New System.Drawing.Size(100, 16)
Me._lblError_Min_5.TabIndex = 23
Me._lblError_Min_5.Text = "± 0,00 % of rate"
Me._lblError_Min_5.Visible = False
'
'_lblError_Min_4
'
Me._lblError_Min_4.AutoSize = True
Me._lblError_Min_4.BackColor = System.Drawing.Color.LightGray
Me._lblError_Min_4.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Min_4.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Min_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Min.SetIndex(Me._lblError_Min_4, CType(4, Short))
Me._lblError_Min_4.Location = New System.Drawing.Point(280, 277)
Me._lblError_Min_4.Name = "_lblError_Min_4"
Me._lblError_Min_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Min_4.Size = New System.Drawing.Size(100, 16)
Me._lblError_Min_4.TabIndex = 22
Me._lblError_Min_4.Text = "± 0,00 % of rate"
Me._lblError_Min_4.Visible = False
'
'_lblError_Min_3
'
Me._lblError_Min_3.AutoSize = True
Me._lblError_Min_3.BackColor = System.Drawing.Color.LightGray
Me._lblError_Min_3.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Min_3.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Min_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Min.SetIndex(Me._lblError_Min_3, CType(3, Short))
Me._lblError_Min_3.Location = New System.Drawing.Point(280, 253)
Me._lblError_Min_3.Name = "_lblError_Min_3"
Me._lblError_Min_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Min_3.Size = New System.Drawing.Size(100, 16)
Me._lblError_Min_3.TabIndex = 21
Me._lblError_Min_3.Text = "± 0,00 % of rate"
Me._lblError_Min_3.Visible = False
'
'_lblError_Min_2
'
Me._lblError_Min_2.AutoSize = True
Me._lblError_Min_2.BackColor = System.Drawing.Color.LightGray
Me._lblError_Min_2.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Min_2.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Min_2.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Min.SetIndex(Me._lblError_Min_2, CType(2, Short))
Me._lblError_Min_2.Location = New System.Drawing.Point(280, 229)
Me._lblError_Min_2.Name = "_lblError_Min_2"
Me._lblError_Min_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Min_2.Size = New System.Drawing.Size(100, 16)
Me._lblError_Min_2.TabIndex = 20
Me._lblError_Min_2.Text = "± 0,00 % of rate"
Me._lblError_Min_2.Visible = False
'
'_lblError_Min_1
'
Me._lblError_Min_1.AutoSize = True
Me._lblError_Min_1.BackColor = System.Drawing.Color.LightGray
Me._lblError_Min_1.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Min_1.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Min_1.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Min.SetIndex(Me._lblError_Min_1, CType(1, Short))
Me._lblError_Min_1.Location = New System.Drawing.Point(280, 205)
Me._lblError_Min_1.Name = "_lblError_Min_1"
Me._lblError_Min_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Min_1.Size = New System.Drawing.Size(100, 16)
Me._lblError_Min_1.TabIndex = 19
Me._lblError_Min_1.Text = "± 0,00 % of rate"
Me._lblError_Min_1.Visible = False
'
'_lblError_Min_0
'
Me._lblError_Min_0.AutoSize = True
Me._lblError_Min_0.BackColor = System.Drawing.Color.LightGray
Me._lblError_Min_0.Cursor = System.Windows.Forms.Cursors.Default
Me._lblError_Min_0.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblError_Min_0.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Min.SetIndex(Me._lblError_Min_0, CType(0, Short))
Me._lblError_Min_0.Location = New System.Drawing.Point(280, 181)
Me._lblError_Min_0.Name = "_lblError_Min_0"
Me._lblError_Min_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblError_Min_0.Size = New System.Drawing.Size(100, 16)
Me._lblError_Min_0.TabIndex = 18
Me._lblError_Min_0.Text = "± 0,00 % of rate"
Me._lblError_Min_0.Visible = False
'
'lblError_Min_Title
'
Me.lblError_Min_Title.BackColor = System.Drawing.Color.Transparent
Me.lblError_Min_Title.Cursor = System.Windows.Forms.Cursors.Default
Me.lblError_Min_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblError_Min_Title.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblError_Min_Title.Location = New System.Drawing.Point(280, 144)
Me.lblError_Min_Title.Name = "lblError_Min_Title"
Me.lblError_Min_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblError_Min_Title.Size = New System.Drawing.Size(161, 33)
Me.lblError_Min_Title.TabIndex = 3
Me.lblError_Min_Title.Text = "Error at min. flow rate"
'
'_lblAccept_5
'
Me._lblAccept_5.AutoSize = True
Me._lblAccept_5.BackColor = System.Drawing.Color.LightGray
Me._lblAccept_5.Cursor = System.Windows.Forms.Cursors.Hand
Me._lblAccept_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._lblAccept_5.ForeColor = System.Drawing.SystemColors.WindowText
Me.lblAccept.SetIndex(Me._lblAccept_5, CType(5, Short))
Me._lblAccept_5.Location = New System.Drawing.Point(16, 301)
Me._lblAccept_5.Name = "_lblAccept_5"
Me._lblAccept_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblAccept_5.Size = New System.Drawing.Size(49, 16)
Me._lblAccept_5.TabIndex = 17
Me._lblAccept_5.Text = "Accept"
Me._lblAccept_5.Visible = False
'
'_lblAccept_4
'
Me._lblAccept_4.AutoSize = True
Me._lblAccept_4.BackColor = System.Drawing.Color.LightGray
Me._lblAccept_4.Cursor = System.Windows.Forms.Cursors.Hand
Me._lblAccept_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._lblAccept_4.ForeColor = System.Drawing.SystemColors.WindowText
Me.lblAccept.SetIndex(Me._lblAccept_4, CType(4, Short))
Me._lblAccept_4.Location = New System.Drawing.Point(16, 277)
Me._lblAccept_4.Name = "_lblAccept_4"
Me._lblAccept_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblAccept_4.Size = New System.Drawing.Size(49, 16)
Me._lblAccept_4.TabIndex = 16
Me._lblAccept_4.Text = "Accept"
Me._lblAccept_4.Visible = False
'
'_lblAccept_3
'
Me._lblAccept_3.AutoSize = True
Me._lblAccept_3.BackColor = System.Drawing.Color.LightGray
Me._lblAccept_3.Cursor = System.Windows.Forms.Cursors.Hand
Me._lblAccept_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._lblAccept_3.ForeColor = System.Drawing.SystemColors.WindowText
Me.lblAccept.SetIndex(Me._lblAccept_3, CType(3, Short))
Me._lblAccept_3.Location = New System.Drawing.Point(16, 253)
Me._lblAccept_3.Name = "_lblAccept_3"
Me._lblAccept_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblAccept_3.Size = New System.Drawing.Size(49, 16)
Me._lblAccept_3.TabIndex = 15
Me._lblAccept_3.Text = "Accept"
Me._lblAccept_3.Visible = False
'
'_lblAccept_2
'
Me._lblAccept_2.AutoSize = True
Me._lblAccept_2.BackColor = System.Drawing.Color.LightGray
Me._lblAccept_2.Cursor = System.Windows.Forms.Cursors.Hand
Me._lblAccept_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._lblAccept_2.ForeColor = System.Drawing.SystemColors.WindowText
Me.lblAccept.SetIndex(Me._lblAccept_2, CType(2, Short))
Me._lblAccept_2.Location = New System.Drawing.Point(16, 229)
Me._lblAccept_2.Name = "_lblAccept_2"
Me._lblAccept_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblAccept_2.Size = New System.Drawing.Size(49, 16)
Me._lblAccept_2.TabIndex = 14
Me._lblAccept_2.Text = "Accept"
Me._lblAccept_2.Visible = False
'
'_lblAccept_1
'
Me._lblAccept_1.AutoSize = True
Me._lblAccept_1.BackColor = System.Drawing.Color.LightGray
Me._lblAccept_1.Cursor = System.Windows.Forms.Cursors.Hand
Me._lblAccept_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._lblAccept_1.ForeColor = System.Drawing.SystemColors.WindowText
Me.lblAccept.SetIndex(Me._lblAccept_1, CType(1, Short))
Me._lblAccept_1.Location = New System.Drawing.Point(16, 205)
Me._lblAccept_1.Name = "_lblAccept_1"
Me._lblAccept_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblAccept_1.Size = New System.Drawing.Size(49, 16)
Me._lblAccept_1.TabIndex = 13
Me._lblAccept_1.Text = "Accept"
Me._lblAccept_1.Visible = False
'
'_lblProduct_Ver_5
'
Me._lblProduct_Ver_5.AutoSize = True
Me._lblProduct_Ver_5.BackColor = System.Drawing.Color.LightGray
Me._lblProduct_Ver_5.Cursor = System.Windows.Forms.Cursors.Default
Me._lblProduct_Ver_5.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblProduct_Ver_5.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_5, CType(5, Short))
Me._lblProduct_Ver_5.Location = New System.Drawing.Point(80, 301)
Me._lblProduct_Ver_5.Name = "_lblProduct_Ver_5"
Me._lblProduct_Ver_5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblProduct_Ver_5.Size = New System.Drawing.Size(74, 16)
Me._lblProduct_Ver_5.TabIndex = 12
Me._lblProduct_Ver_5.Text = "MASS2100"
Me._lblProduct_Ver_5.Visible = False
'
'_lblProduct_Ver_4
'
Me._lblProduct_Ver_4.AutoSize = True
Me._lblProduct_Ver_4.BackColor = System.Drawing.Color.LightGray
Me._lblProduct_Ver_4.Cursor = System.Windows.Forms.Cursors.Default
Me._lblProduct_Ver_4.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblProduct_Ver_4.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_4, CType(4, Short))
Me._lblProduct_Ver_4.Location = New System.Drawing.Point(80, 277)
Me._lblProduct_Ver_4.Name = "_lblProduct_Ver_4"
Me._lblProduct_Ver_4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblProduct_Ver_4.Size = New System.Drawing.Size(74, 16)
Me._lblProduct_Ver_4.TabIndex = 11
Me._lblProduct_Ver_4.Text = "MASS2100"
Me._lblProduct_Ver_4.Visible = False
'
'_lblProduct_Ver_3
'
Me._lblProduct_Ver_3.AutoSize = True
Me._lblProduct_Ver_3.BackColor = System.Drawing.Color.LightGray
Me._lblProduct_Ver_3.Cursor = System.Windows.Forms.Cursors.Default
Me._lblProduct_Ver_3.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblProduct_Ver_3.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_3, CType(3, Short))
Me._lblProduct_Ver_3.Location = New System.Drawing.Point(80, 253)
Me._lblProduct_Ver_3.Name = "_lblProduct_Ver_3"
Me._lblProduct_Ver_3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblProduct_Ver_3.Size = New System.Drawing.Size(74, 16)
Me._lblProduct_Ver_3.TabIndex = 10
Me._lblProduct_Ver_3.Text = "MASS2100"
Me._lblProduct_Ver_3.Visible = False
'
'_lineVandret_6
'
Me._lineVandret_6.BackColor = System.Drawing.SystemColors.WindowText
Me._lineVandret_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lineVandret.SetIndex(Me._lineVandret_6, CType(6, Short))
Me._lineVandret_6.Location = New System.Drawing.Point(8, 320)
Me._lineVandret_6.Name = "_lineVandret_6"
Me._lineVandret_6.Size = New System.Drawing.Size(768, 1)
Me._lineVandret_6.TabIndex = 49
Me._lineVandret_6.Visible = False
'
'_lineVandret_5
'
Me._lineVandret_5.BackColor = System.Drawing.SystemColors.WindowText
Me._lineVandret_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lineVandret.SetIndex(Me._lineVandret_5, CType(5, Short))
Me._lineVandret_5.Location = New System.Drawing.Point(8, 296)
Me._lineVandret_5.Name = "_lineVandret_5"
Me._lineVandret_5.Size = New System.Drawing.Size(768, 1)
Me._lineVandret_5.TabIndex = 50
Me._lineVandret_5.Visible = False
'
'_lineVandret_4
'
Me._lineVandret_4.BackColor = System.Drawing.SystemColors.WindowText
Me._lineVandret_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lineVandret.SetIndex(Me._lineVandret_4, CType(4, Short))
Me._lineVandret_4.Location = New System.Drawing.Point(8, 272)
Me._lineVandret_4.Name = "_lineVandret_4"
Me._lineVandret_4.Size = New System.Drawing.Size(768, 1)
Me._lineVandret_4.TabIndex = 51
Me._lineVandret_4.Visible = False
'
'_lineVandret_3
'
Me._lineVandret_3.BackColor = System.Drawing.SystemColors.WindowText
Me._lineVandret_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lineVandret.SetIndex(Me._lineVandret_3, CType(3, Short))
Me._lineVandret_3.Location = New System.Drawing.Point(8, 248)
Me._lineVandret_3.Name = "_lineVandret_3"
Me._lineVandret_3.Size = New System.Drawing.Size(768, 1)
Me._lineVandret_3.TabIndex = 52
Me._lineVandret_3.Visible = False
'
'_lineVandret_2
'
Me._lineVandret_2.BackColor = System.Drawing.SystemColors.WindowText
Me._lineVandret_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lineVandret.SetIndex(Me._lineVandret_2, CType(2, Short))
Me._lineVandret_2.Location = New System.Drawing.Point(8, 224)
Me._lineVandret_2.Name = "_lineVandret_2"
Me._lineVandret_2.Size = New System.Drawing.Size(768, 1)
Me._lineVandret_2.TabIndex = 53
Me._lineVandret_2.Visible = False
'
'_lineVandret_1
'
Me._lineVandret_1.BackColor = System.Drawing.SystemColors.WindowText
Me._lineVandret_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lineVandret.SetIndex(Me._lineVandret_1, CType(1, Short))
Me._lineVandret_1.Location = New System.Drawing.Point(8, 200)
Me._lineVandret_1.Name = "_lineVandret_1"
Me._lineVandret_1.Size = New System.Drawing.Size(768, 1)
Me._lineVandret_1.TabIndex = 54
Me._lineVandret_1.Visible = False
'
'_lblProduct_Ver_2
'
Me._lblProduct_Ver_2.AutoSize = True
Me._lblProduct_Ver_2.BackColor = System.Drawing.Color.LightGray
Me._lblProduct_Ver_2.Cursor = System.Windows.Forms.Cursors.Default
Me._lblProduct_Ver_2.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblProduct_Ver_2.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_2, CType(2, Short))
Me._lblProduct_Ver_2.Location = New System.Drawing.Point(80, 229)
Me._lblProduct_Ver_2.Name = "_lblProduct_Ver_2"
Me._lblProduct_Ver_2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblProduct_Ver_2.Size = New System.Drawing.Size(74, 16)
Me._lblProduct_Ver_2.TabIndex = 9
Me._lblProduct_Ver_2.Text = "MASS2100"
Me._lblProduct_Ver_2.Visible = False
'
'_lblProduct_Ver_1
'
Me._lblProduct_Ver_1.AutoSize = True
Me._lblProduct_Ver_1.BackColor = System.Drawing.Color.LightGray
Me._lblProduct_Ver_1.Cursor = System.Windows.Forms.Cursors.Default
Me._lblProduct_Ver_1.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblProduct_Ver_1.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_1, CType(1, Short))
Me._lblProduct_Ver_1.Location = New System.Drawing.Point(80, 205)
Me._lblProduct_Ver_1.Name = "_lblProduct_Ver_1"
Me._lblProduct_Ver_1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblProduct_Ver_1.Size = New System.Drawing.Size(74, 16)
Me._lblProduct_Ver_1.TabIndex = 8
Me._lblProduct_Ver_1.Text = "MASS2100"
Me._lblProduct_Ver_1.Visible = False
'
'lblProduct_Ver_Title
'
Me.lblProduct_Ver_Title.BackColor = System.Drawing.Color.Transparent
Me.lblProduct_Ver_Title.Cursor = System.Windows.Forms.Cursors.Default
Me.lblProduct_Ver_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblProduct_Ver_Title.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblProduct_Ver_Title.Location = New System.Drawing.Point(80, 144)
Me.lblProduct_Ver_Title.Name = "lblProduct_Ver_Title"
Me.lblProduct_Ver_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblProduct_Ver_Title.Size = New System.Drawing.Size(193, 33)
Me.lblProduct_Ver_Title.TabIndex = 2
Me.lblProduct_Ver_Title.Text = "Product version"
'
'_lblAccept_0
'
Me._lblAccept_0.AutoSize = True
Me._lblAccept_0.BackColor = System.Drawing.Color.LightGray
Me._lblAccept_0.Cursor = System.Windows.Forms.Cursors.Hand
Me._lblAccept_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me._lblAccept_0.ForeColor = System.Drawing.SystemColors.WindowText
Me.lblAccept.SetIndex(Me._lblAccept_0, CType(0, Short))
Me._lblAccept_0.Location = New System.Drawing.Point(16, 181)
Me._lblAccept_0.Name = "_lblAccept_0"
Me._lblAccept_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblAccept_0.Size = New System.Drawing.Size(49, 16)
Me._lblAccept_0.TabIndex = 6
Me._lblAccept_0.Text = "Accept"
Me._lblAccept_0.Visible = False
'
'_lineVandret_0
'
Me._lineVandret_0.BackColor = System.Drawing.SystemColors.WindowText
Me._lineVandret_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lineVandret.SetIndex(Me._lineVandret_0, CType(0, Short))
Me._lineVandret_0.Location = New System.Drawing.Point(8, 176)
Me._lineVandret_0.Name = "_lineVandret_0"
Me._lineVandret_0.Size = New System.Drawing.Size(768, 1)
Me._lineVandret_0.TabIndex = 55
'
'_lblProduct_Ver_0
'
Me._lblProduct_Ver_0.AutoSize = True
Me._lblProduct_Ver_0.BackColor = System.Drawing.Color.LightGray
Me._lblProduct_Ver_0.Cursor = System.Windows.Forms.Cursors.Default
Me._lblProduct_Ver_0.Font = New System.Drawing.Font("Arial", 9.75!)
Me._lblProduct_Ver_0.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_0, CType(0, Short))
Me._lblProduct_Ver_0.Location = New System.Drawing.Point(80, 181)
Me._lblProduct_Ver_0.Name = "_lblProduct_Ver_0"
Me._lblProduct_Ver_0.RightToLeft = System.Windows.Forms.RightToLeft.No
Me._lblProduct_Ver_0.Size = New System.Drawing.Size(74, 16)
Me._lblProduct_Ver_0.TabIndex = 7
Me._lblProduct_Ver_0.Text = "MASS2100"
Me._lblProduct_Ver_0.Visible = False
'
'_shpGray_0
'
Me._shpGray_0.BackColor = System.Drawing.Color.LightGray
Me._shpGray_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.shpGray.SetIndex(Me._shpGray_0, CType(0, Short))
Me._shpGray_0.Location = New System.Drawing.Point(8, 176)
Me._shpGray_0.Name = "_shpGray_0"
Me._shpGray_0.Size = New System.Drawing.Size(769, 25)
Me._shpGray_0.TabIndex = 56
Me._shpGray_0.Visible = False
'
'_shpGray_1
'
Me._shpGray_1.BackColor = System.Drawing.Color.LightGray
Me._shpGray_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.shpGray.SetIndex(Me._shpGray_1, CType(1, Short))
Me._shpGray_1.Location = New System.Drawing.Point(8, 200)
Me._shpGray_1.Name = "_shpGray_1"
Me._shpGray_1.Size = New System.Drawing.Size(769, 25)
Me._shpGray_1.TabIndex = 57
Me._shpGray_1.Visible = False
'
'_shpGray_2
'
Me._shpGray_2.BackColor = System.Drawing.Color.LightGray
Me._shpGray_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.shpGray.SetIndex(Me._shpGray_2, CType(2, Short))
Me._shpGray_2.Location = New System.Drawing.Point(8, 224)
Me._shpGray_2.Name = "_shpGray_2"
Me._shpGray_2.Size = New System.Drawing.Size(769, 25)
Me._shpGray_2.TabIndex = 58
Me._shpGray_2.Visible = False
'
'_shpGray_4
'
Me._shpGray_4.BackColor = System.Drawing.Color.LightGray
Me._shpGray_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.shpGray.SetIndex(Me._shpGray_4, CType(4, Short))
Me._shpGray_4.Location = New System.Drawing.Point(8, 272)
Me._shpGray_4.Name = "_shpGray_4"
Me._shpGray_4.Size = New System.Drawing.Size(769, 25)
Me._shpGray_4.TabIndex = 59
Me._shpGray_4.Visible = False
'
'_shpGray_3
'
Me._shpGray_3.BackColor = System.Drawing.Color.LightGray
Me._shpGray_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.shpGray.SetIndex(Me._shpGray_3, CType(3, Short))
Me._shpGray_3.Location = New System.Drawing.Point(8, 248)
Me._shpGray_3.Name = "_shpGray_3"
Me._shpGray_3.Size = New System.Drawing.Size(769, 25)
Me._shpGray_3.TabIndex = 60
Me._shpGray_3.Visible = False
'
'_shpGray_5
'
Me._shpGray_5.BackColor = System.Drawing.Color.LightGray
Me._shpGray_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.shpGray.SetIndex(Me._shpGray_5, CType(5, Short))
Me._shpGray_5.Location = New System.Drawing.Point(8, 296)
Me._shpGray_5.Name = "_shpGray_5"
Me._shpGray_5.Size = New System.Drawing.Size(769, 25)
Me._shpGray_5.TabIndex = 61
Me._shpGray_5.Visible = False
'
'frmMASSOutputLiquid
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(784, 545)
Me.Controls.Add(Me.vscrSensors)
Me.Controls.Add(Me._lineVandret_6)
Me.Controls.Add(Me._lineVandret_5)
Me.Controls.Add(Me._lineVandret_3)
Me.Controls.Add(Me._lineVandret_4)
Me.Controls.Add(Me._lineVandret_2)
Me.Controls.Add(Me._lineVandret_1)
Me.Controls.Add(Me._lineVandret_0)
Me.Controls.Add(Me.fraBack)
Me.Controls.Add(Me.fraMainMenu)
Me.Controls.Add(Me.lblDataUsed)
Me.Controls.Add(Me._lblDataUsedCol_0)
Me.Controls.Add(Me._lblDataUsedCol_2)
Me.Controls.Add(Me._lblDataUsedCol_3)
Me.Controls.Add(Me._lblDataUsedCol_1)
Me.Controls.Add(Me.imgLogo)
Me.Controls.Add(Me.lblMsg)
Me.Controls.Add(Me.lblCopyright)
Me.Controls.Add(Me.lblMsg_End)
Me.Controls.Add(Me.lblTitle)
Me.Controls.Add(Me._lblPressure_Drop_Max_5)
Me.Controls.Add(Me._lblPressure_Drop_Max_4)
Me.Controls.Add(Me._lblPressure_Drop_Max_3)
Me.Controls.Add(Me._lblPressure_Drop_Max_2)
Me.Controls.Add(Me._lblPressure_Drop_Max_0)
Me.Controls.Add(Me._lblPressure_Drop_Max_1)
Me.Controls.Add(Me.lblPressure_Drop_Max_Title)
Me.Controls.Add(Me._lblError_Max_5)
Me.Controls.Add(Me._lblError_Max_4)
Me.Controls.Add(Me._lblError_Max_3)
Me.Controls.Add(Me._lblError_Max_2)
Me.Controls.Add(Me._lblError_Max_1)
Me.Controls.Add(Me._lblError_Max_0)
Me.Controls.Add(Me.lblError_Max_Title)
Me.Controls.Add(Me._lblError_Min_5)
Me.Controls.Add(Me._lblError_Min_4)
Me.Controls.Add(Me._lblError_Min_3)
Me.Controls.Add(Me._lblError_Min_2)
Me.Controls.Add(Me._lblError_Min_1)
Me.Controls.Add(Me._lblError_Min_0)
Me.Controls.Add(Me.lblError_Min_Title)
Me.Controls.Add(Me._lblAccept_5)
Me.Controls.Add(Me._lblAccept_4)
Me.Controls.Add(Me._lblAccept_3)
Me.Controls.Add(Me._lblAccept_2)
Me.Controls.Add(Me._lblAccept_1)
Me.Controls.Add(Me._lblProduct_Ver_5)
Me.Controls.Add(Me._lblProduct_Ver_4)
Me.Controls.Add(Me._lblProduct_Ver_3)
Me.Controls.Add(Me._lblProduct_Ver_2)
Me.Controls.Add(Me._lblProduct_Ver_1)
Me.Controls.Add(Me.lblProduct_Ver_Title)
Me.Controls.Add(Me._lblAccept_0)
Me.Controls.Add(Me._lblProduct_Ver_0)
Me.Controls.Add(Me._shpGray_0)
Me.Controls.Add(Me._shpGray_1)
Me.Controls.Add(Me._shpGray_2)
Me.Controls.Add(Me._shpGray_4)
Me.Controls.Add(Me._shpGray_3)
Me.Controls.Add(Me._shpGray_5)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(-705, 47)
Me.MaximizeBox = False
Me.Name = "frmMASSOutputLiquid"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "MASSFLO® Sizing Program - Siemens Process Instrumentation"
Me.fraBack.ResumeLayout(False)
CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
Me.fraMainMenu.ResumeLayout(False)
CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.lblAccept, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.lblError_Max, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.lblError_Min, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.lblPressure_Drop_Max, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.lblProduct_Ver, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.lineVandret, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.shpGray, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
#End Region 
End Class
