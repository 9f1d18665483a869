<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMASSOutputGas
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
	Public WithEvents imgMainMenu As System.Windows.Forms.PictureBox
	Public WithEvents lblMainMenu As System.Windows.Forms.Label
	Public WithEvents fraMainMenu As System.Windows.Forms.Panel
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents vscrSensors As System.Windows.Forms.VScrollBar
	Public WithEvents _lblDataUsedCol_1 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_3 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_2 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_0 As System.Windows.Forms.Label
	Public WithEvents lblDataUsed As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents _lblHigh_MachNo_5 As System.Windows.Forms.Label
	Public WithEvents _lblHigh_MachNo_4 As System.Windows.Forms.Label
	Public WithEvents _lblHigh_MachNo_3 As System.Windows.Forms.Label
	Public WithEvents _lblHigh_MachNo_2 As System.Windows.Forms.Label
	Public WithEvents _lblHigh_MachNo_1 As System.Windows.Forms.Label
	Public WithEvents lblHigh_MachNo_Title As System.Windows.Forms.Label
	Public WithEvents _lblHigh_MachNo_0 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_5 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_4 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_3 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_2 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_1 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_0 As System.Windows.Forms.Label
	Public WithEvents lblMach_No_Title As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_0 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_0 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_0 As System.Windows.Forms.Label
	Public WithEvents lblProduct_Ver_Title As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_1 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_2 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_1 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_2 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_3 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_4 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_5 As System.Windows.Forms.Label
	Public WithEvents _lineVandret_6 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_3 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_4 As System.Windows.Forms.Label
	Public WithEvents _lblProduct_Ver_5 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_1 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_2 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_3 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_4 As System.Windows.Forms.Label
	Public WithEvents _lblAccept_5 As System.Windows.Forms.Label
	Public WithEvents lblError_Min_Title As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_0 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_1 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_2 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_3 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_4 As System.Windows.Forms.Label
	Public WithEvents _lblError_Min_5 As System.Windows.Forms.Label
	Public WithEvents lblError_Max_Title As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_0 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_1 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_2 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_3 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_4 As System.Windows.Forms.Label
	Public WithEvents _lblError_Max_5 As System.Windows.Forms.Label
	Public WithEvents lblPressure_Drop_Max_Title As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_1 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_0 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_2 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_3 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_4 As System.Windows.Forms.Label
	Public WithEvents _lblPressure_Drop_Max_5 As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents lblMsg_End As System.Windows.Forms.Label
	Public WithEvents lblMsg As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents _shpGray_5 As System.Windows.Forms.Label
	Public WithEvents _shpGray_3 As System.Windows.Forms.Label
	Public WithEvents _shpGray_4 As System.Windows.Forms.Label
	Public WithEvents _shpGray_2 As System.Windows.Forms.Label
	Public WithEvents _shpGray_1 As System.Windows.Forms.Label
	Public WithEvents _shpGray_0 As System.Windows.Forms.Label
	Public WithEvents lblAccept As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblDataUsedCol As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblError_Max As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblError_Min As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblHigh_MachNo As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblMach_No As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblPressure_Drop_Max As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblProduct_Ver As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lineVandret As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents shpGray As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMASSOutputGas))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraMainMenu = New System.Windows.Forms.Panel
        Me.imgMainMenu = New System.Windows.Forms.PictureBox
        Me.lblMainMenu = New System.Windows.Forms.Label
        Me.fraBack = New System.Windows.Forms.Panel
        Me.lblBack = New System.Windows.Forms.Label
        Me.imgBack = New System.Windows.Forms.PictureBox
        Me.vscrSensors = New System.Windows.Forms.VScrollBar
        Me._lblDataUsedCol_1 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_3 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_2 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_0 = New System.Windows.Forms.Label
        Me.lblDataUsed = New System.Windows.Forms.Label
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me._lblHigh_MachNo_5 = New System.Windows.Forms.Label
        Me._lblHigh_MachNo_4 = New System.Windows.Forms.Label
        Me._lblHigh_MachNo_3 = New System.Windows.Forms.Label
        Me._lblHigh_MachNo_2 = New System.Windows.Forms.Label
        Me._lblHigh_MachNo_1 = New System.Windows.Forms.Label
        Me.lblHigh_MachNo_Title = New System.Windows.Forms.Label
        Me._lblHigh_MachNo_0 = New System.Windows.Forms.Label
        Me._lblMach_No_5 = New System.Windows.Forms.Label
        Me._lblMach_No_4 = New System.Windows.Forms.Label
        Me._lblMach_No_3 = New System.Windows.Forms.Label
        Me._lblMach_No_2 = New System.Windows.Forms.Label
        Me._lblMach_No_1 = New System.Windows.Forms.Label
        Me._lblMach_No_0 = New System.Windows.Forms.Label
        Me.lblMach_No_Title = New System.Windows.Forms.Label
        Me._lblProduct_Ver_0 = New System.Windows.Forms.Label
        Me._lineVandret_0 = New System.Windows.Forms.Label
        Me._lblAccept_0 = New System.Windows.Forms.Label
        Me.lblProduct_Ver_Title = New System.Windows.Forms.Label
        Me._lblProduct_Ver_1 = New System.Windows.Forms.Label
        Me._lblProduct_Ver_2 = New System.Windows.Forms.Label
        Me._lineVandret_1 = New System.Windows.Forms.Label
        Me._lineVandret_2 = New System.Windows.Forms.Label
        Me._lineVandret_3 = New System.Windows.Forms.Label
        Me._lineVandret_4 = New System.Windows.Forms.Label
        Me._lineVandret_5 = New System.Windows.Forms.Label
        Me._lineVandret_6 = New System.Windows.Forms.Label
        Me._lblProduct_Ver_3 = New System.Windows.Forms.Label
        Me._lblProduct_Ver_4 = New System.Windows.Forms.Label
        Me._lblProduct_Ver_5 = New System.Windows.Forms.Label
        Me._lblAccept_1 = New System.Windows.Forms.Label
        Me._lblAccept_2 = New System.Windows.Forms.Label
        Me._lblAccept_3 = New System.Windows.Forms.Label
        Me._lblAccept_4 = New System.Windows.Forms.Label
        Me._lblAccept_5 = New System.Windows.Forms.Label
        Me.lblError_Min_Title = New System.Windows.Forms.Label
        Me._lblError_Min_0 = New System.Windows.Forms.Label
        Me._lblError_Min_1 = New System.Windows.Forms.Label
        Me._lblError_Min_2 = New System.Windows.Forms.Label
        Me._lblError_Min_3 = New System.Windows.Forms.Label
        Me._lblError_Min_4 = New System.Windows.Forms.Label
        Me._lblError_Min_5 = New System.Windows.Forms.Label
        Me.lblError_Max_Title = New System.Windows.Forms.Label
        Me._lblError_Max_0 = New System.Windows.Forms.Label
        Me._lblError_Max_1 = New System.Windows.Forms.Label
        Me._lblError_Max_2 = New System.Windows.Forms.Label
        Me._lblError_Max_3 = New System.Windows.Forms.Label
        Me._lblError_Max_4 = New System.Windows.Forms.Label
        Me._lblError_Max_5 = New System.Windows.Forms.Label
        Me.lblPressure_Drop_Max_Title = New System.Windows.Forms.Label
        Me._lblPressure_Drop_Max_1 = New System.Windows.Forms.Label
        Me._lblPressure_Drop_Max_0 = New System.Windows.Forms.Label
        Me._lblPressure_Drop_Max_2 = New System.Windows.Forms.Label
        Me._lblPressure_Drop_Max_3 = New System.Windows.Forms.Label
        Me._lblPressure_Drop_Max_4 = New System.Windows.Forms.Label
        Me._lblPressure_Drop_Max_5 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblMsg_End = New System.Windows.Forms.Label
        Me.lblMsg = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me._shpGray_5 = New System.Windows.Forms.Label
        Me._shpGray_3 = New System.Windows.Forms.Label
        Me._shpGray_4 = New System.Windows.Forms.Label
        Me._shpGray_2 = New System.Windows.Forms.Label
        Me._shpGray_1 = New System.Windows.Forms.Label
        Me._shpGray_0 = New System.Windows.Forms.Label
        Me.lblAccept = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblDataUsedCol = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblError_Max = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblError_Min = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblHigh_MachNo = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblMach_No = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPressure_Drop_Max = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblProduct_Ver = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lineVandret = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.shpGray = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.fraMainMenu.SuspendLayout()
        CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBack.SuspendLayout()
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblError_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblError_Min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHigh_MachNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMach_No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPressure_Drop_Max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProduct_Ver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lineVandret, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shpGray, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraMainMenu
        '
		Me.fraMainMenu.BackColor = System.Drawing.SystemColors.Window
        Me.fraMainMenu.Controls.Add(Me.imgMainMenu)
        Me.fraMainMenu.Controls.Add(Me.lblMainMenu)
        Me.fraMainMenu.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMainMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMainMenu.Location = New System.Drawing.Point(728, 48)
		Me.fraMainMenu.Name = "fraMainMenu"
		Me.fraMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMainMenu.Size = New System.Drawing.Size(49, 57)
		Me.fraMainMenu.TabIndex = 55
		'
		'imgMainMenu
		'
		Me.imgMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgMainMenu.Image = CType(resources.GetObject("imgMainMenu.Image"), System.Drawing.Image)
        Me.imgMainMenu.Location = New System.Drawing.Point(16, 0)
		Me.imgMainMenu.Name = "imgMainMenu"
		Me.imgMainMenu.Size = New System.Drawing.Size(18, 19)
		Me.imgMainMenu.TabIndex = 0
		Me.imgMainMenu.TabStop = False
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
		Me.lblMainMenu.TabIndex = 56
		Me.lblMainMenu.Text = "Main menu"
		Me.lblMainMenu.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'fraBack
		'
		Me.fraBack.BackColor = System.Drawing.SystemColors.Window
        Me.fraBack.Controls.Add(Me.lblBack)
        Me.fraBack.Controls.Add(Me.imgBack)
        Me.fraBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBack.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraBack.Location = New System.Drawing.Point(664, 56)
		Me.fraBack.Name = "fraBack"
		Me.fraBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBack.Size = New System.Drawing.Size(57, 33)
		Me.fraBack.TabIndex = 53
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
		Me.lblBack.TabIndex = 54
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
		Me.imgBack.TabIndex = 55
		Me.imgBack.TabStop = False
		'
		'vscrSensors
		'
		Me.vscrSensors.Cursor = System.Windows.Forms.Cursors.Default
		Me.vscrSensors.LargeChange = 1
		Me.vscrSensors.Location = New System.Drawing.Point(760, 172)
		Me.vscrSensors.Maximum = 32767
		Me.vscrSensors.Name = "vscrSensors"
		Me.vscrSensors.Size = New System.Drawing.Size(17, 145)
		Me.vscrSensors.TabIndex = 52
		Me.vscrSensors.TabStop = True
		'
		'_lblDataUsedCol_1
		'
		Me._lblDataUsedCol_1.BackColor = System.Drawing.Color.Transparent
		Me._lblDataUsedCol_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDataUsedCol_1.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblDataUsedCol_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_1, CType(1, Short))
		Me._lblDataUsedCol_1.Location = New System.Drawing.Point(216, 340)
		Me._lblDataUsedCol_1.Name = "_lblDataUsedCol_1"
		Me._lblDataUsedCol_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDataUsedCol_1.Size = New System.Drawing.Size(177, 65)
		Me._lblDataUsedCol_1.TabIndex = 61
		Me._lblDataUsedCol_1.Text = "000 kg/h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000 kg/h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000"
		'
		'_lblDataUsedCol_3
		'
		Me._lblDataUsedCol_3.BackColor = System.Drawing.Color.Transparent
		Me._lblDataUsedCol_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDataUsedCol_3.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblDataUsedCol_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_3, CType(3, Short))
		Me._lblDataUsedCol_3.Location = New System.Drawing.Point(608, 340)
		Me._lblDataUsedCol_3.Name = "_lblDataUsedCol_3"
		Me._lblDataUsedCol_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDataUsedCol_3.Size = New System.Drawing.Size(169, 65)
		Me._lblDataUsedCol_3.TabIndex = 60
		Me._lblDataUsedCol_3.Text = "000 kg/m3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00 cP (mPa*s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00"
		'
		'_lblDataUsedCol_2
		'
		Me._lblDataUsedCol_2.BackColor = System.Drawing.Color.Transparent
		Me._lblDataUsedCol_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDataUsedCol_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblDataUsedCol_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_2, CType(2, Short))
		Me._lblDataUsedCol_2.Location = New System.Drawing.Point(400, 340)
		Me._lblDataUsedCol_2.Name = "_lblDataUsedCol_2"
		Me._lblDataUsedCol_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDataUsedCol_2.Size = New System.Drawing.Size(201, 65)
		Me._lblDataUsedCol_2.TabIndex = 59
		Me._lblDataUsedCol_2.Text = "Density:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viscosity:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sound speed:"
		'
		'_lblDataUsedCol_0
		'
		Me._lblDataUsedCol_0.BackColor = System.Drawing.Color.Transparent
		Me._lblDataUsedCol_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblDataUsedCol_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblDataUsedCol_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_0, CType(0, Short))
		Me._lblDataUsedCol_0.Location = New System.Drawing.Point(8, 340)
		Me._lblDataUsedCol_0.Name = "_lblDataUsedCol_0"
		Me._lblDataUsedCol_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblDataUsedCol_0.Size = New System.Drawing.Size(201, 65)
		Me._lblDataUsedCol_0.TabIndex = 58
		Me._lblDataUsedCol_0.Text = "Minimum flow rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum flow rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Operating pre" & _
            "ssure:"
		'
		'lblDataUsed
		'
		Me.lblDataUsed.BackColor = System.Drawing.Color.Transparent
		Me.lblDataUsed.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblDataUsed.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.lblDataUsed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblDataUsed.Location = New System.Drawing.Point(8, 324)
		Me.lblDataUsed.Name = "lblDataUsed"
		Me.lblDataUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblDataUsed.Size = New System.Drawing.Size(769, 17)
		Me.lblDataUsed.TabIndex = 57
		Me.lblDataUsed.Text = "The following data are used for the pressure drop calculation:"
		'
		'imgLogo
		'
		Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(680, 8)
		Me.imgLogo.Name = "imgLogo"
		Me.imgLogo.Size = New System.Drawing.Size(100, 37)
		Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.imgLogo.TabIndex = 62
		Me.imgLogo.TabStop = False
		'
		'_lblHigh_MachNo_5
		'
		Me._lblHigh_MachNo_5.AutoSize = True
		Me._lblHigh_MachNo_5.BackColor = System.Drawing.Color.LightGray
		Me._lblHigh_MachNo_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblHigh_MachNo_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._lblHigh_MachNo_5.ForeColor = System.Drawing.Color.Red
		Me.lblHigh_MachNo.SetIndex(Me._lblHigh_MachNo_5, CType(5, Short))
		Me._lblHigh_MachNo_5.Location = New System.Drawing.Point(648, 297)
		Me._lblHigh_MachNo_5.Name = "_lblHigh_MachNo_5"
		Me._lblHigh_MachNo_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblHigh_MachNo_5.Size = New System.Drawing.Size(67, 16)
		Me._lblHigh_MachNo_5.TabIndex = 51
		Me._lblHigh_MachNo_5.Text = "Too high!"
		Me._lblHigh_MachNo_5.Visible = False
		'
		'_lblHigh_MachNo_4
		'
		Me._lblHigh_MachNo_4.AutoSize = True
		Me._lblHigh_MachNo_4.BackColor = System.Drawing.Color.LightGray
		Me._lblHigh_MachNo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblHigh_MachNo_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._lblHigh_MachNo_4.ForeColor = System.Drawing.Color.Red
		Me.lblHigh_MachNo.SetIndex(Me._lblHigh_MachNo_4, CType(4, Short))
		Me._lblHigh_MachNo_4.Location = New System.Drawing.Point(648, 273)
		Me._lblHigh_MachNo_4.Name = "_lblHigh_MachNo_4"
		Me._lblHigh_MachNo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblHigh_MachNo_4.Size = New System.Drawing.Size(67, 16)
		Me._lblHigh_MachNo_4.TabIndex = 50
		Me._lblHigh_MachNo_4.Text = "Too high!"
		Me._lblHigh_MachNo_4.Visible = False
		'
		'_lblHigh_MachNo_3
		'
		Me._lblHigh_MachNo_3.AutoSize = True
		Me._lblHigh_MachNo_3.BackColor = System.Drawing.Color.LightGray
		Me._lblHigh_MachNo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblHigh_MachNo_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._lblHigh_MachNo_3.ForeColor = System.Drawing.Color.Red
		Me.lblHigh_MachNo.SetIndex(Me._lblHigh_MachNo_3, CType(3, Short))
		Me._lblHigh_MachNo_3.Location = New System.Drawing.Point(648, 249)
		Me._lblHigh_MachNo_3.Name = "_lblHigh_MachNo_3"
		Me._lblHigh_MachNo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblHigh_MachNo_3.Size = New System.Drawing.Size(67, 16)
		Me._lblHigh_MachNo_3.TabIndex = 49
		Me._lblHigh_MachNo_3.Text = "Too high!"
		Me._lblHigh_MachNo_3.Visible = False
		'
		'_lblHigh_MachNo_2
		'
		Me._lblHigh_MachNo_2.AutoSize = True
		Me._lblHigh_MachNo_2.BackColor = System.Drawing.Color.LightGray
		Me._lblHigh_MachNo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblHigh_MachNo_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._lblHigh_MachNo_2.ForeColor = System.Drawing.Color.Red
		Me.lblHigh_MachNo.SetIndex(Me._lblHigh_MachNo_2, CType(2, Short))
		Me._lblHigh_MachNo_2.Location = New System.Drawing.Point(648, 225)
		Me._lblHigh_MachNo_2.Name = "_lblHigh_MachNo_2"
		Me._lblHigh_MachNo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblHigh_MachNo_2.Size = New System.Drawing.Size(67, 16)
		Me._lblHigh_MachNo_2.TabIndex = 48
		Me._lblHigh_MachNo_2.Text = "Too high!"
		Me._lblHigh_MachNo_2.Visible = False
		'
		'_lblHigh_MachNo_1
		'
		Me._lblHigh_MachNo_1.AutoSize = True
		Me._lblHigh_MachNo_1.BackColor = System.Drawing.Color.LightGray
		Me._lblHigh_MachNo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblHigh_MachNo_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._lblHigh_MachNo_1.ForeColor = System.Drawing.Color.Red
		Me.lblHigh_MachNo.SetIndex(Me._lblHigh_MachNo_1, CType(1, Short))
		Me._lblHigh_MachNo_1.Location = New System.Drawing.Point(648, 201)
		Me._lblHigh_MachNo_1.Name = "_lblHigh_MachNo_1"
		Me._lblHigh_MachNo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblHigh_MachNo_1.Size = New System.Drawing.Size(67, 16)
		Me._lblHigh_MachNo_1.TabIndex = 47
		Me._lblHigh_MachNo_1.Text = "Too high!"
		Me._lblHigh_MachNo_1.Visible = False
		'
		'lblHigh_MachNo_Title
		'
		Me.lblHigh_MachNo_Title.BackColor = System.Drawing.Color.Transparent
		Me.lblHigh_MachNo_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHigh_MachNo_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHigh_MachNo_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblHigh_MachNo_Title.Location = New System.Drawing.Point(648, 124)
		Me.lblHigh_MachNo_Title.Name = "lblHigh_MachNo_Title"
		Me.lblHigh_MachNo_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHigh_MachNo_Title.Size = New System.Drawing.Size(113, 49)
		Me.lblHigh_MachNo_Title.TabIndex = 46
		Me.lblHigh_MachNo_Title.Text = "Flow Velocity"
		'
		'_lblHigh_MachNo_0
		'
		Me._lblHigh_MachNo_0.AutoSize = True
		Me._lblHigh_MachNo_0.BackColor = System.Drawing.Color.LightGray
		Me._lblHigh_MachNo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblHigh_MachNo_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me._lblHigh_MachNo_0.ForeColor = System.Drawing.Color.Red
		Me.lblHigh_MachNo.SetIndex(Me._lblHigh_MachNo_0, CType(0, Short))
		Me._lblHigh_MachNo_0.Location = New System.Drawing.Point(648, 177)
		Me._lblHigh_MachNo_0.Name = "_lblHigh_MachNo_0"
		Me._lblHigh_MachNo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblHigh_MachNo_0.Size = New System.Drawing.Size(67, 16)
		Me._lblHigh_MachNo_0.TabIndex = 45
		Me._lblHigh_MachNo_0.Text = "Too high!"
		Me._lblHigh_MachNo_0.Visible = False
		'
		'_lblMach_No_5
		'
		Me._lblMach_No_5.AutoSize = True
		Me._lblMach_No_5.BackColor = System.Drawing.Color.LightGray
		Me._lblMach_No_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMach_No_5.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblMach_No_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMach_No.SetIndex(Me._lblMach_No_5, CType(5, Short))
		Me._lblMach_No_5.Location = New System.Drawing.Point(592, 297)
		Me._lblMach_No_5.Name = "_lblMach_No_5"
		Me._lblMach_No_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMach_No_5.Size = New System.Drawing.Size(33, 16)
		Me._lblMach_No_5.TabIndex = 44
		Me._lblMach_No_5.Text = "X,XX"
		'
		'_lblMach_No_4
		'
		Me._lblMach_No_4.AutoSize = True
		Me._lblMach_No_4.BackColor = System.Drawing.Color.LightGray
		Me._lblMach_No_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMach_No_4.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblMach_No_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMach_No.SetIndex(Me._lblMach_No_4, CType(4, Short))
		Me._lblMach_No_4.Location = New System.Drawing.Point(592, 273)
		Me._lblMach_No_4.Name = "_lblMach_No_4"
		Me._lblMach_No_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMach_No_4.Size = New System.Drawing.Size(33, 16)
		Me._lblMach_No_4.TabIndex = 43
		Me._lblMach_No_4.Text = "X,XX"
		'
		'_lblMach_No_3
		'
		Me._lblMach_No_3.AutoSize = True
		Me._lblMach_No_3.BackColor = System.Drawing.Color.LightGray
		Me._lblMach_No_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMach_No_3.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblMach_No_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMach_No.SetIndex(Me._lblMach_No_3, CType(3, Short))
		Me._lblMach_No_3.Location = New System.Drawing.Point(592, 249)
		Me._lblMach_No_3.Name = "_lblMach_No_3"
		Me._lblMach_No_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMach_No_3.Size = New System.Drawing.Size(33, 16)
		Me._lblMach_No_3.TabIndex = 42
		Me._lblMach_No_3.Text = "X,XX"
		'
		'_lblMach_No_2
		'
		Me._lblMach_No_2.AutoSize = True
		Me._lblMach_No_2.BackColor = System.Drawing.Color.LightGray
		Me._lblMach_No_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMach_No_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblMach_No_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMach_No.SetIndex(Me._lblMach_No_2, CType(2, Short))
		Me._lblMach_No_2.Location = New System.Drawing.Point(592, 225)
		Me._lblMach_No_2.Name = "_lblMach_No_2"
		Me._lblMach_No_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMach_No_2.Size = New System.Drawing.Size(33, 16)
		Me._lblMach_No_2.TabIndex = 41
		Me._lblMach_No_2.Text = "X,XX"
		'
		'_lblMach_No_1
		'
		Me._lblMach_No_1.AutoSize = True
		Me._lblMach_No_1.BackColor = System.Drawing.Color.LightGray
		Me._lblMach_No_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMach_No_1.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblMach_No_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMach_No.SetIndex(Me._lblMach_No_1, CType(1, Short))
		Me._lblMach_No_1.Location = New System.Drawing.Point(592, 201)
		Me._lblMach_No_1.Name = "_lblMach_No_1"
		Me._lblMach_No_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMach_No_1.Size = New System.Drawing.Size(33, 16)
		Me._lblMach_No_1.TabIndex = 40
		Me._lblMach_No_1.Text = "X,XX"
		'
		'_lblMach_No_0
		'
		Me._lblMach_No_0.AutoSize = True
		Me._lblMach_No_0.BackColor = System.Drawing.Color.LightGray
		Me._lblMach_No_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblMach_No_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblMach_No_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMach_No.SetIndex(Me._lblMach_No_0, CType(0, Short))
		Me._lblMach_No_0.Location = New System.Drawing.Point(592, 177)
		Me._lblMach_No_0.Name = "_lblMach_No_0"
		Me._lblMach_No_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblMach_No_0.Size = New System.Drawing.Size(33, 16)
		Me._lblMach_No_0.TabIndex = 39
		Me._lblMach_No_0.Text = "X,XX"
		'
		'lblMach_No_Title
		'
		Me.lblMach_No_Title.BackColor = System.Drawing.Color.Transparent
		Me.lblMach_No_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMach_No_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMach_No_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMach_No_Title.Location = New System.Drawing.Point(592, 124)
		Me.lblMach_No_Title.Name = "lblMach_No_Title"
		Me.lblMach_No_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMach_No_Title.Size = New System.Drawing.Size(52, 49)
		Me.lblMach_No_Title.TabIndex = 38
		Me.lblMach_No_Title.Text = "Mach No."
		'
		'_lblProduct_Ver_0
		'
		Me._lblProduct_Ver_0.AutoSize = True
		Me._lblProduct_Ver_0.BackColor = System.Drawing.Color.LightGray
		Me._lblProduct_Ver_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblProduct_Ver_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblProduct_Ver_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_0, CType(0, Short))
		Me._lblProduct_Ver_0.Location = New System.Drawing.Point(80, 177)
		Me._lblProduct_Ver_0.Name = "_lblProduct_Ver_0"
		Me._lblProduct_Ver_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblProduct_Ver_0.Size = New System.Drawing.Size(74, 16)
		Me._lblProduct_Ver_0.TabIndex = 37
		Me._lblProduct_Ver_0.Text = "MASSXXXX"
		'
		'_lineVandret_0
		'
		Me._lineVandret_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._lineVandret_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lineVandret.SetIndex(Me._lineVandret_0, CType(0, Short))
		Me._lineVandret_0.Location = New System.Drawing.Point(8, 172)
		Me._lineVandret_0.Name = "_lineVandret_0"
		Me._lineVandret_0.Size = New System.Drawing.Size(768, 1)
		Me._lineVandret_0.TabIndex = 63
		'
		'_lblAccept_0
		'
		Me._lblAccept_0.AutoSize = True
		Me._lblAccept_0.BackColor = System.Drawing.Color.LightGray
		Me._lblAccept_0.Cursor = System.Windows.Forms.Cursors.Hand
		Me._lblAccept_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAccept_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblAccept.SetIndex(Me._lblAccept_0, CType(0, Short))
		Me._lblAccept_0.Location = New System.Drawing.Point(16, 177)
		Me._lblAccept_0.Name = "_lblAccept_0"
		Me._lblAccept_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAccept_0.Size = New System.Drawing.Size(49, 16)
		Me._lblAccept_0.TabIndex = 36
		Me._lblAccept_0.Text = "Accept"
		'
		'lblProduct_Ver_Title
		'
		Me.lblProduct_Ver_Title.BackColor = System.Drawing.Color.Transparent
		Me.lblProduct_Ver_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblProduct_Ver_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProduct_Ver_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProduct_Ver_Title.Location = New System.Drawing.Point(80, 124)
		Me.lblProduct_Ver_Title.Name = "lblProduct_Ver_Title"
		Me.lblProduct_Ver_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblProduct_Ver_Title.Size = New System.Drawing.Size(161, 49)
		Me.lblProduct_Ver_Title.TabIndex = 35
		Me.lblProduct_Ver_Title.Text = "Product version"
		'
		'_lblProduct_Ver_1
		'
		Me._lblProduct_Ver_1.AutoSize = True
		Me._lblProduct_Ver_1.BackColor = System.Drawing.Color.LightGray
		Me._lblProduct_Ver_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblProduct_Ver_1.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblProduct_Ver_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_1, CType(1, Short))
		Me._lblProduct_Ver_1.Location = New System.Drawing.Point(80, 201)
		Me._lblProduct_Ver_1.Name = "_lblProduct_Ver_1"
		Me._lblProduct_Ver_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblProduct_Ver_1.Size = New System.Drawing.Size(74, 16)
		Me._lblProduct_Ver_1.TabIndex = 34
		Me._lblProduct_Ver_1.Text = "MASSXXXX"
		'
		'_lblProduct_Ver_2
		'
		Me._lblProduct_Ver_2.AutoSize = True
		Me._lblProduct_Ver_2.BackColor = System.Drawing.Color.LightGray
		Me._lblProduct_Ver_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblProduct_Ver_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblProduct_Ver_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_2, CType(2, Short))
		Me._lblProduct_Ver_2.Location = New System.Drawing.Point(80, 225)
		Me._lblProduct_Ver_2.Name = "_lblProduct_Ver_2"
		Me._lblProduct_Ver_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblProduct_Ver_2.Size = New System.Drawing.Size(74, 16)
		Me._lblProduct_Ver_2.TabIndex = 33
		Me._lblProduct_Ver_2.Text = "MASSXXXX"
		'
		'_lineVandret_1
		'
		Me._lineVandret_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._lineVandret_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lineVandret.SetIndex(Me._lineVandret_1, CType(1, Short))
		Me._lineVandret_1.Location = New System.Drawing.Point(8, 196)
		Me._lineVandret_1.Name = "_lineVandret_1"
		Me._lineVandret_1.Size = New System.Drawing.Size(768, 1)
		Me._lineVandret_1.TabIndex = 64
		'
		'_lineVandret_2
		'
		Me._lineVandret_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._lineVandret_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lineVandret.SetIndex(Me._lineVandret_2, CType(2, Short))
		Me._lineVandret_2.Location = New System.Drawing.Point(8, 220)
		Me._lineVandret_2.Name = "_lineVandret_2"
		Me._lineVandret_2.Size = New System.Drawing.Size(768, 1)
		Me._lineVandret_2.TabIndex = 65
		'
		'_lineVandret_3
		'
		Me._lineVandret_3.BackColor = System.Drawing.SystemColors.WindowText
		Me._lineVandret_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lineVandret.SetIndex(Me._lineVandret_3, CType(3, Short))
		Me._lineVandret_3.Location = New System.Drawing.Point(8, 244)
		Me._lineVandret_3.Name = "_lineVandret_3"
		Me._lineVandret_3.Size = New System.Drawing.Size(768, 1)
		Me._lineVandret_3.TabIndex = 66
		'
		'_lineVandret_4
		'
		Me._lineVandret_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._lineVandret_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lineVandret.SetIndex(Me._lineVandret_4, CType(4, Short))
		Me._lineVandret_4.Location = New System.Drawing.Point(8, 268)
		Me._lineVandret_4.Name = "_lineVandret_4"
		Me._lineVandret_4.Size = New System.Drawing.Size(768, 1)
		Me._lineVandret_4.TabIndex = 67
		'
		'_lineVandret_5
		'
		Me._lineVandret_5.BackColor = System.Drawing.SystemColors.WindowText
		Me._lineVandret_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lineVandret.SetIndex(Me._lineVandret_5, CType(5, Short))
		Me._lineVandret_5.Location = New System.Drawing.Point(8, 292)
		Me._lineVandret_5.Name = "_lineVandret_5"
		Me._lineVandret_5.Size = New System.Drawing.Size(768, 1)
		Me._lineVandret_5.TabIndex = 68
		'
		'_lineVandret_6
		'
		Me._lineVandret_6.BackColor = System.Drawing.SystemColors.WindowText
		Me._lineVandret_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lineVandret.SetIndex(Me._lineVandret_6, CType(6, Short))
		Me._lineVandret_6.Location = New System.Drawing.Point(8, 316)
		Me._lineVandret_6.Name = "_lineVandret_6"
		Me._lineVandret_6.Size = New System.Drawing.Size(768, 1)
		Me._lineVandret_6.TabIndex = 69
		'
		'_lblProduct_Ver_3
		'
		Me._lblProduct_Ver_3.AutoSize = True
		Me._lblProduct_Ver_3.BackColor = System.Drawing.Color.LightGray
		Me._lblProduct_Ver_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblProduct_Ver_3.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblProduct_Ver_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_3, CType(3, Short))
		Me._lblProduct_Ver_3.Location = New System.Drawing.Point(80, 249)
		Me._lblProduct_Ver_3.Name = "_lblProduct_Ver_3"
		Me._lblProduct_Ver_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblProduct_Ver_3.Size = New System.Drawing.Size(74, 16)
		Me._lblProduct_Ver_3.TabIndex = 32
		Me._lblProduct_Ver_3.Text = "MASSXXXX"
		'
		'_lblProduct_Ver_4
		'
		Me._lblProduct_Ver_4.AutoSize = True
		Me._lblProduct_Ver_4.BackColor = System.Drawing.Color.LightGray
		Me._lblProduct_Ver_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblProduct_Ver_4.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblProduct_Ver_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_4, CType(4, Short))
		Me._lblProduct_Ver_4.Location = New System.Drawing.Point(80, 273)
		Me._lblProduct_Ver_4.Name = "_lblProduct_Ver_4"
		Me._lblProduct_Ver_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblProduct_Ver_4.Size = New System.Drawing.Size(74, 16)
		Me._lblProduct_Ver_4.TabIndex = 31
		Me._lblProduct_Ver_4.Text = "MASSXXXX"
		'
		'_lblProduct_Ver_5
		'
		Me._lblProduct_Ver_5.AutoSize = True
		Me._lblProduct_Ver_5.BackColor = System.Drawing.Color.LightGray
		Me._lblProduct_Ver_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblProduct_Ver_5.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblProduct_Ver_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblProduct_Ver.SetIndex(Me._lblProduct_Ver_5, CType(5, Short))
		Me._lblProduct_Ver_5.Location = New System.Drawing.Point(80, 297)
		Me._lblProduct_Ver_5.Name = "_lblProduct_Ver_5"
		Me._lblProduct_Ver_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblProduct_Ver_5.Size = New System.Drawing.Size(74, 16)
		Me._lblProduct_Ver_5.TabIndex = 30
		Me._lblProduct_Ver_5.Text = "MASSXXXX"
		'
		'_lblAccept_1
		'
		Me._lblAccept_1.AutoSize = True
		Me._lblAccept_1.BackColor = System.Drawing.Color.LightGray
		Me._lblAccept_1.Cursor = System.Windows.Forms.Cursors.Hand
		Me._lblAccept_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAccept_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblAccept.SetIndex(Me._lblAccept_1, CType(1, Short))
		Me._lblAccept_1.Location = New System.Drawing.Point(16, 201)
		Me._lblAccept_1.Name = "_lblAccept_1"
		Me._lblAccept_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAccept_1.Size = New System.Drawing.Size(49, 16)
		Me._lblAccept_1.TabIndex = 29
		Me._lblAccept_1.Text = "Accept"
		'
		'_lblAccept_2
		'
		Me._lblAccept_2.AutoSize = True
		Me._lblAccept_2.BackColor = System.Drawing.Color.LightGray
		Me._lblAccept_2.Cursor = System.Windows.Forms.Cursors.Hand
		Me._lblAccept_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAccept_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblAccept.SetIndex(Me._lblAccept_2, CType(2, Short))
		Me._lblAccept_2.Location = New System.Drawing.Point(16, 225)
		Me._lblAccept_2.Name = "_lblAccept_2"
		Me._lblAccept_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAccept_2.Size = New System.Drawing.Size(49, 16)
		Me._lblAccept_2.TabIndex = 28
		Me._lblAccept_2.Text = "Accept"
		'
		'_lblAccept_3
		'
		Me._lblAccept_3.AutoSize = True
		Me._lblAccept_3.BackColor = System.Drawing.Color.LightGray
		Me._lblAccept_3.Cursor = System.Windows.Forms.Cursors.Hand
		Me._lblAccept_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAccept_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblAccept.SetIndex(Me._lblAccept_3, CType(3, Short))
		Me._lblAccept_3.Location = New System.Drawing.Point(16, 249)
		Me._lblAccept_3.Name = "_lblAccept_3"
		Me._lblAccept_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAccept_3.Size = New System.Drawing.Size(49, 16)
		Me._lblAccept_3.TabIndex = 27
		Me._lblAccept_3.Text = "Accept"
		'
		'_lblAccept_4
		'
		Me._lblAccept_4.AutoSize = True
		Me._lblAccept_4.BackColor = System.Drawing.Color.LightGray
		Me._lblAccept_4.Cursor = System.Windows.Forms.Cursors.Hand
		Me._lblAccept_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAccept_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblAccept.SetIndex(Me._lblAccept_4, CType(4, Short))
		Me._lblAccept_4.Location = New System.Drawing.Point(16, 273)
		Me._lblAccept_4.Name = "_lblAccept_4"
		Me._lblAccept_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAccept_4.Size = New System.Drawing.Size(49, 16)
		Me._lblAccept_4.TabIndex = 26
		Me._lblAccept_4.Text = "Accept"
		'
		'_lblAccept_5
		'
		Me._lblAccept_5.AutoSize = True
		Me._lblAccept_5.BackColor = System.Drawing.Color.LightGray
		Me._lblAccept_5.Cursor = System.Windows.Forms.Cursors.Hand
		Me._lblAccept_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._lblAccept_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblAccept.SetIndex(Me._lblAccept_5, CType(5, Short))
		Me._lblAccept_5.Location = New System.Drawing.Point(16, 297)
		Me._lblAccept_5.Name = "_lblAccept_5"
		Me._lblAccept_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblAccept_5.Size = New System.Drawing.Size(49, 16)
		Me._lblAccept_5.TabIndex = 25
		Me._lblAccept_5.Text = "Accept"
		'
		'lblError_Min_Title
		'
		Me.lblError_Min_Title.BackColor = System.Drawing.Color.Transparent
		Me.lblError_Min_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblError_Min_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblError_Min_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Min_Title.Location = New System.Drawing.Point(248, 124)
		Me.lblError_Min_Title.Name = "lblError_Min_Title"
		Me.lblError_Min_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblError_Min_Title.Size = New System.Drawing.Size(129, 49)
		Me.lblError_Min_Title.TabIndex = 24
		Me.lblError_Min_Title.Text = "Error at min. flow rate"
		'
		'_lblError_Min_0
		'
		Me._lblError_Min_0.AutoSize = True
		Me._lblError_Min_0.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Min_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Min_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Min_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Min.SetIndex(Me._lblError_Min_0, CType(0, Short))
		Me._lblError_Min_0.Location = New System.Drawing.Point(248, 177)
		Me._lblError_Min_0.Name = "_lblError_Min_0"
		Me._lblError_Min_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Min_0.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Min_0.TabIndex = 23
		Me._lblError_Min_0.Text = "± XX,XX %"
		'
		'_lblError_Min_1
		'
		Me._lblError_Min_1.AutoSize = True
		Me._lblError_Min_1.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Min_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Min_1.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Min_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Min.SetIndex(Me._lblError_Min_1, CType(1, Short))
		Me._lblError_Min_1.Location = New System.Drawing.Point(248, 201)
		Me._lblError_Min_1.Name = "_lblError_Min_1"
		Me._lblError_Min_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Min_1.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Min_1.TabIndex = 22
		Me._lblError_Min_1.Text = "± XX,XX %"
		'
		'_lblError_Min_2
		'
		Me._lblError_Min_2.AutoSize = True
		Me._lblError_Min_2.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Min_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Min_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Min_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Min.SetIndex(Me._lblError_Min_2, CType(2, Short))
		Me._lblError_Min_2.Location = New System.Drawing.Point(248, 225)
		Me._lblError_Min_2.Name = "_lblError_Min_2"
		Me._lblError_Min_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Min_2.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Min_2.TabIndex = 21
		Me._lblError_Min_2.Text = "± XX,XX %"
		'
		'_lblError_Min_3
		'
		Me._lblError_Min_3.AutoSize = True
		Me._lblError_Min_3.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Min_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Min_3.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Min_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Min.SetIndex(Me._lblError_Min_3, CType(3, Short))
		Me._lblError_Min_3.Location = New System.Drawing.Point(248, 249)
		Me._lblError_Min_3.Name = "_lblError_Min_3"
		Me._lblError_Min_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Min_3.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Min_3.TabIndex = 20
		Me._lblError_Min_3.Text = "± XX,XX %"
		'
		'_lblError_Min_4
		'
		Me._lblError_Min_4.AutoSize = True
		Me._lblError_Min_4.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Min_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Min_4.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Min_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Min.SetIndex(Me._lblError_Min_4, CType(4, Short))
		Me._lblError_Min_4.Location = New System.Drawing.Point(248, 273)
		Me._lblError_Min_4.Name = "_lblError_Min_4"
		Me._lblError_Min_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Min_4.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Min_4.TabIndex = 19
		Me._lblError_Min_4.Text = "± XX,XX %"
		'
		'_lblError_Min_5
		'
		Me._lblError_Min_5.AutoSize = True
		Me._lblError_Min_5.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Min_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Min_5.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Min_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Min.SetIndex(Me._lblError_Min_5, CType(5, Short))
		Me._lblError_Min_5.Location = New System.Drawing.Point(248, 297)
		Me._lblError_Min_5.Name = "_lblError_Min_5"
		Me._lblError_Min_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Min_5.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Min_5.TabIndex = 18
		Me._lblError_Min_5.Text = "± XX,XX %"
		'
		'lblError_Max_Title
		'
		Me.lblError_Max_Title.BackColor = System.Drawing.Color.Transparent
		Me.lblError_Max_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblError_Max_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblError_Max_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Max_Title.Location = New System.Drawing.Point(376, 124)
		Me.lblError_Max_Title.Name = "lblError_Max_Title"
		Me.lblError_Max_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblError_Max_Title.Size = New System.Drawing.Size(129, 49)
		Me.lblError_Max_Title.TabIndex = 17
		Me.lblError_Max_Title.Text = "Error at max. flow rate"
		'
		'_lblError_Max_0
		'
		Me._lblError_Max_0.AutoSize = True
		Me._lblError_Max_0.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Max_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Max_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Max_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Max.SetIndex(Me._lblError_Max_0, CType(0, Short))
		Me._lblError_Max_0.Location = New System.Drawing.Point(376, 177)
		Me._lblError_Max_0.Name = "_lblError_Max_0"
		Me._lblError_Max_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Max_0.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Max_0.TabIndex = 16
		Me._lblError_Max_0.Text = "± XX,XX %"
		'
		'_lblError_Max_1
		'
		Me._lblError_Max_1.AutoSize = True
		Me._lblError_Max_1.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Max_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Max_1.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Max_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Max.SetIndex(Me._lblError_Max_1, CType(1, Short))
		Me._lblError_Max_1.Location = New System.Drawing.Point(376, 201)
		Me._lblError_Max_1.Name = "_lblError_Max_1"
		Me._lblError_Max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Max_1.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Max_1.TabIndex = 15
		Me._lblError_Max_1.Text = "± XX,XX %"
		'
		'_lblError_Max_2
		'
		Me._lblError_Max_2.AutoSize = True
		Me._lblError_Max_2.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Max_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Max_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Max_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Max.SetIndex(Me._lblError_Max_2, CType(2, Short))
		Me._lblError_Max_2.Location = New System.Drawing.Point(376, 225)
		Me._lblError_Max_2.Name = "_lblError_Max_2"
		Me._lblError_Max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Max_2.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Max_2.TabIndex = 14
		Me._lblError_Max_2.Text = "± XX,XX %"
		'
		'_lblError_Max_3
		'
		Me._lblError_Max_3.AutoSize = True
		Me._lblError_Max_3.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Max_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Max_3.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Max_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Max.SetIndex(Me._lblError_Max_3, CType(3, Short))
		Me._lblError_Max_3.Location = New System.Drawing.Point(376, 249)
		Me._lblError_Max_3.Name = "_lblError_Max_3"
		Me._lblError_Max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Max_3.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Max_3.TabIndex = 13
		Me._lblError_Max_3.Text = "± XX,XX %"
		'
		'_lblError_Max_4
		'
		Me._lblError_Max_4.AutoSize = True
		Me._lblError_Max_4.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Max_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Max_4.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Max_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Max.SetIndex(Me._lblError_Max_4, CType(4, Short))
		Me._lblError_Max_4.Location = New System.Drawing.Point(376, 273)
		Me._lblError_Max_4.Name = "_lblError_Max_4"
		Me._lblError_Max_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Max_4.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Max_4.TabIndex = 12
		Me._lblError_Max_4.Text = "± XX,XX %"
		'
		'_lblError_Max_5
		'
		Me._lblError_Max_5.AutoSize = True
		Me._lblError_Max_5.BackColor = System.Drawing.Color.LightGray
		Me._lblError_Max_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblError_Max_5.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblError_Max_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblError_Max.SetIndex(Me._lblError_Max_5, CType(5, Short))
		Me._lblError_Max_5.Location = New System.Drawing.Point(376, 297)
		Me._lblError_Max_5.Name = "_lblError_Max_5"
		Me._lblError_Max_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblError_Max_5.Size = New System.Drawing.Size(67, 16)
		Me._lblError_Max_5.TabIndex = 11
		Me._lblError_Max_5.Text = "± XX,XX %"
		'
		'lblPressure_Drop_Max_Title
		'
		Me.lblPressure_Drop_Max_Title.BackColor = System.Drawing.Color.Transparent
		Me.lblPressure_Drop_Max_Title.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblPressure_Drop_Max_Title.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPressure_Drop_Max_Title.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPressure_Drop_Max_Title.Location = New System.Drawing.Point(504, 124)
		Me.lblPressure_Drop_Max_Title.Name = "lblPressure_Drop_Max_Title"
		Me.lblPressure_Drop_Max_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblPressure_Drop_Max_Title.Size = New System.Drawing.Size(89, 49)
		Me.lblPressure_Drop_Max_Title.TabIndex = 10
		Me.lblPressure_Drop_Max_Title.Text = "Max. druckverlust"
		'
		'_lblPressure_Drop_Max_1
		'
		Me._lblPressure_Drop_Max_1.AutoSize = True
		Me._lblPressure_Drop_Max_1.BackColor = System.Drawing.Color.LightGray
		Me._lblPressure_Drop_Max_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPressure_Drop_Max_1.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblPressure_Drop_Max_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_1, CType(1, Short))
		Me._lblPressure_Drop_Max_1.Location = New System.Drawing.Point(504, 201)
		Me._lblPressure_Drop_Max_1.Name = "_lblPressure_Drop_Max_1"
		Me._lblPressure_Drop_Max_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPressure_Drop_Max_1.Size = New System.Drawing.Size(55, 16)
		Me._lblPressure_Drop_Max_1.TabIndex = 9
		Me._lblPressure_Drop_Max_1.Text = "X,XX bar"
		'
		'_lblPressure_Drop_Max_0
		'
		Me._lblPressure_Drop_Max_0.AutoSize = True
		Me._lblPressure_Drop_Max_0.BackColor = System.Drawing.Color.LightGray
		Me._lblPressure_Drop_Max_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPressure_Drop_Max_0.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblPressure_Drop_Max_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_0, CType(0, Short))
		Me._lblPressure_Drop_Max_0.Location = New System.Drawing.Point(504, 177)
		Me._lblPressure_Drop_Max_0.Name = "_lblPressure_Drop_Max_0"
		Me._lblPressure_Drop_Max_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPressure_Drop_Max_0.Size = New System.Drawing.Size(55, 16)
		Me._lblPressure_Drop_Max_0.TabIndex = 8
		Me._lblPressure_Drop_Max_0.Text = "X,XX bar"
		'
		'_lblPressure_Drop_Max_2
		'
		Me._lblPressure_Drop_Max_2.AutoSize = True
		Me._lblPressure_Drop_Max_2.BackColor = System.Drawing.Color.LightGray
		Me._lblPressure_Drop_Max_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPressure_Drop_Max_2.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblPressure_Drop_Max_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_2, CType(2, Short))
		Me._lblPressure_Drop_Max_2.Location = New System.Drawing.Point(504, 225)
		Me._lblPressure_Drop_Max_2.Name = "_lblPressure_Drop_Max_2"
		Me._lblPressure_Drop_Max_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPressure_Drop_Max_2.Size = New System.Drawing.Size(55, 16)
		Me._lblPressure_Drop_Max_2.TabIndex = 7
		Me._lblPressure_Drop_Max_2.Text = "X,XX bar"
		'
		'_lblPressure_Drop_Max_3
		'
		Me._lblPressure_Drop_Max_3.AutoSize = True
		Me._lblPressure_Drop_Max_3.BackColor = System.Drawing.Color.LightGray
		Me._lblPressure_Drop_Max_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPressure_Drop_Max_3.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblPressure_Drop_Max_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_3, CType(3, Short))
		Me._lblPressure_Drop_Max_3.Location = New System.Drawing.Point(504, 249)
		Me._lblPressure_Drop_Max_3.Name = "_lblPressure_Drop_Max_3"
		Me._lblPressure_Drop_Max_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPressure_Drop_Max_3.Size = New System.Drawing.Size(55, 16)
		Me._lblPressure_Drop_Max_3.TabIndex = 6
		Me._lblPressure_Drop_Max_3.Text = "X,XX bar"
		'
		'_lblPressure_Drop_Max_4
		'
		Me._lblPressure_Drop_Max_4.AutoSize = True
		Me._lblPressure_Drop_Max_4.BackColor = System.Drawing.Color.LightGray
		Me._lblPressure_Drop_Max_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPressure_Drop_Max_4.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblPressure_Drop_Max_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_4, CType(4, Short))
		Me._lblPressure_Drop_Max_4.Location = New System.Drawing.Point(504, 273)
		Me._lblPressure_Drop_Max_4.Name = "_lblPressure_Drop_Max_4"
		Me._lblPressure_Drop_Max_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPressure_Drop_Max_4.Size = New System.Drawing.Size(55, 16)
		Me._lblPressure_Drop_Max_4.TabIndex = 5
		Me._lblPressure_Drop_Max_4.Text = "X,XX bar"
		'
		'_lblPressure_Drop_Max_5
		'
		Me._lblPressure_Drop_Max_5.AutoSize = True
		Me._lblPressure_Drop_Max_5.BackColor = System.Drawing.Color.LightGray
		Me._lblPressure_Drop_Max_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblPressure_Drop_Max_5.Font = New System.Drawing.Font("Arial", 9.75!)
		Me._lblPressure_Drop_Max_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblPressure_Drop_Max.SetIndex(Me._lblPressure_Drop_Max_5, CType(5, Short))
		Me._lblPressure_Drop_Max_5.Location = New System.Drawing.Point(504, 297)
		Me._lblPressure_Drop_Max_5.Name = "_lblPressure_Drop_Max_5"
		Me._lblPressure_Drop_Max_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._lblPressure_Drop_Max_5.Size = New System.Drawing.Size(55, 16)
		Me._lblPressure_Drop_Max_5.TabIndex = 4
		Me._lblPressure_Drop_Max_5.Text = "X,XX bar"
		'
		'lblTitle
		'
		Me.lblTitle.AutoSize = True
		Me.lblTitle.BackColor = System.Drawing.Color.Transparent
		Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitle.Location = New System.Drawing.Point(8, 8)
		Me.lblTitle.MaximumSize = New System.Drawing.Size(670, 0)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle.Size = New System.Drawing.Size(539, 32)
		Me.lblTitle.TabIndex = 3
		Me.lblTitle.Text = "Selecting the right flowmeter for the job"
		'
		'lblMsg_End
		'
		Me.lblMsg_End.AutoSize = True
		Me.lblMsg_End.BackColor = System.Drawing.Color.Transparent
		Me.lblMsg_End.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblMsg_End.Font = New System.Drawing.Font("Arial", 9.75!)
		Me.lblMsg_End.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMsg_End.Location = New System.Drawing.Point(8, 396)
		Me.lblMsg_End.MaximumSize = New System.Drawing.Size(770, 0)
		Me.lblMsg_End.Name = "lblMsg_End"
		Me.lblMsg_End.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMsg_End.Size = New System.Drawing.Size(770, 112)
		Me.lblMsg_End.TabIndex = 2
		Me.lblMsg_End.Text = resources.GetString("lblMsg_End.Text")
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
		Me.lblMsg.Size = New System.Drawing.Size(650, 64)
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
        Me.lblCopyright.TabIndex = 0
        Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype are registrated trad" & _
            "emarks of Siemens AG. All rights reserved."
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_shpGray_5
        '
        Me._shpGray_5.BackColor = System.Drawing.Color.LightGray
        Me._shpGray_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shpGray.SetIndex(Me._shpGray_5, CType(5, Short))
        Me._shpGray_5.Location = New System.Drawing.Point(8, 292)
        Me._shpGray_5.Name = "_shpGray_5"
        Me._shpGray_5.Size = New System.Drawing.Size(769, 25)
        Me._shpGray_5.TabIndex = 70
        '
        '_shpGray_3
        '
        Me._shpGray_3.BackColor = System.Drawing.Color.LightGray
        Me._shpGray_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shpGray.SetIndex(Me._shpGray_3, CType(3, Short))
        Me._shpGray_3.Location = New System.Drawing.Point(8, 244)
        Me._shpGray_3.Name = "_shpGray_3"
        Me._shpGray_3.Size = New System.Drawing.Size(769, 25)
        Me._shpGray_3.TabIndex = 71
        '
        '_shpGray_4
        '
        Me._shpGray_4.BackColor = System.Drawing.Color.LightGray
        Me._shpGray_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shpGray.SetIndex(Me._shpGray_4, CType(4, Short))
        Me._shpGray_4.Location = New System.Drawing.Point(8, 268)
        Me._shpGray_4.Name = "_shpGray_4"
        Me._shpGray_4.Size = New System.Drawing.Size(769, 25)
        Me._shpGray_4.TabIndex = 72
        '
        '_shpGray_2
        '
        Me._shpGray_2.BackColor = System.Drawing.Color.LightGray
        Me._shpGray_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shpGray.SetIndex(Me._shpGray_2, CType(2, Short))
        Me._shpGray_2.Location = New System.Drawing.Point(8, 220)
        Me._shpGray_2.Name = "_shpGray_2"
        Me._shpGray_2.Size = New System.Drawing.Size(769, 25)
        Me._shpGray_2.TabIndex = 73
        '
        '_shpGray_1
        '
        Me._shpGray_1.BackColor = System.Drawing.Color.LightGray
        Me._shpGray_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shpGray.SetIndex(Me._shpGray_1, CType(1, Short))
        Me._shpGray_1.Location = New System.Drawing.Point(8, 196)
        Me._shpGray_1.Name = "_shpGray_1"
        Me._shpGray_1.Size = New System.Drawing.Size(769, 25)
        Me._shpGray_1.TabIndex = 74
        '
        '_shpGray_0
        '
        Me._shpGray_0.BackColor = System.Drawing.Color.LightGray
        Me._shpGray_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.shpGray.SetIndex(Me._shpGray_0, CType(0, Short))
        Me._shpGray_0.Location = New System.Drawing.Point(8, 172)
        Me._shpGray_0.Name = "_shpGray_0"
        Me._shpGray_0.Size = New System.Drawing.Size(769, 25)
        Me._shpGray_0.TabIndex = 75
        '
        'frmMASSOutputGas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 545)
        Me.Controls.Add(Me.vscrSensors)
        Me.Controls.Add(Me._lineVandret_2)
        Me.Controls.Add(Me._lineVandret_3)
        Me.Controls.Add(Me._lineVandret_4)
        Me.Controls.Add(Me._lineVandret_5)
        Me.Controls.Add(Me._lineVandret_6)
        Me.Controls.Add(Me._lineVandret_0)
        Me.Controls.Add(Me._lineVandret_1)
        Me.Controls.Add(Me.lblMsg_End)
        Me.Controls.Add(Me.fraMainMenu)
        Me.Controls.Add(Me.fraBack)
        Me.Controls.Add(Me._lblDataUsedCol_1)
        Me.Controls.Add(Me._lblDataUsedCol_3)
        Me.Controls.Add(Me._lblDataUsedCol_2)
        Me.Controls.Add(Me._lblDataUsedCol_0)
        Me.Controls.Add(Me.lblDataUsed)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me._lblHigh_MachNo_5)
        Me.Controls.Add(Me._lblHigh_MachNo_4)
        Me.Controls.Add(Me._lblHigh_MachNo_3)
        Me.Controls.Add(Me._lblHigh_MachNo_2)
        Me.Controls.Add(Me._lblHigh_MachNo_1)
        Me.Controls.Add(Me.lblHigh_MachNo_Title)
        Me.Controls.Add(Me._lblHigh_MachNo_0)
        Me.Controls.Add(Me._lblMach_No_5)
        Me.Controls.Add(Me._lblMach_No_4)
        Me.Controls.Add(Me._lblMach_No_3)
        Me.Controls.Add(Me._lblMach_No_2)
        Me.Controls.Add(Me._lblMach_No_1)
        Me.Controls.Add(Me._lblMach_No_0)
        Me.Controls.Add(Me.lblMach_No_Title)
        Me.Controls.Add(Me._lblProduct_Ver_0)
        Me.Controls.Add(Me._lblAccept_0)
        Me.Controls.Add(Me.lblProduct_Ver_Title)
        Me.Controls.Add(Me._lblProduct_Ver_1)
        Me.Controls.Add(Me._lblProduct_Ver_2)
        Me.Controls.Add(Me._lblProduct_Ver_3)
        Me.Controls.Add(Me._lblProduct_Ver_4)
        Me.Controls.Add(Me._lblProduct_Ver_5)
        Me.Controls.Add(Me._lblAccept_1)
        Me.Controls.Add(Me._lblAccept_2)
        Me.Controls.Add(Me._lblAccept_3)
        Me.Controls.Add(Me._lblAccept_4)
        Me.Controls.Add(Me._lblAccept_5)
        Me.Controls.Add(Me.lblError_Min_Title)
        Me.Controls.Add(Me._lblError_Min_0)
        Me.Controls.Add(Me._lblError_Min_1)
        Me.Controls.Add(Me._lblError_Min_2)
        Me.Controls.Add(Me._lblError_Min_3)
        Me.Controls.Add(Me._lblError_Min_4)
        Me.Controls.Add(Me._lblError_Min_5)
        Me.Controls.Add(Me.lblError_Max_Title)
        Me.Controls.Add(Me._lblError_Max_0)
        Me.Controls.Add(Me._lblError_Max_1)
        Me.Controls.Add(Me._lblError_Max_2)
        Me.Controls.Add(Me._lblError_Max_3)
        Me.Controls.Add(Me._lblError_Max_4)
        Me.Controls.Add(Me._lblError_Max_5)
        Me.Controls.Add(Me.lblPressure_Drop_Max_Title)
        Me.Controls.Add(Me._lblPressure_Drop_Max_1)
        Me.Controls.Add(Me._lblPressure_Drop_Max_0)
        Me.Controls.Add(Me._lblPressure_Drop_Max_2)
        Me.Controls.Add(Me._lblPressure_Drop_Max_3)
        Me.Controls.Add(Me._lblPressure_Drop_Max_4)
        Me.Controls.Add(Me._lblPressure_Drop_Max_5)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblMsg)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me._shpGray_5)
        Me.Controls.Add(Me._shpGray_3)
        Me.Controls.Add(Me._shpGray_4)
        Me.Controls.Add(Me._shpGray_2)
        Me.Controls.Add(Me._shpGray_1)
        Me.Controls.Add(Me._shpGray_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "frmMASSOutputGas"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MASSFLO® Sizing Program - Siemens Process Instrumentation"
        Me.fraMainMenu.ResumeLayout(False)
        CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBack.ResumeLayout(False)
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblError_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblError_Min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHigh_MachNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMach_No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPressure_Drop_Max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProduct_Ver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lineVandret, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shpGray, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
