<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMASSPressDropGas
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
	Public WithEvents lblPrint As System.Windows.Forms.Label
	Public WithEvents imgPrint As System.Windows.Forms.PictureBox
	Public WithEvents fraPrint As System.Windows.Forms.Panel
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents cmbQfunction As System.Windows.Forms.ComboBox
	Public printDialog As System.Windows.Forms.PrintDialog
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblQfunction As System.Windows.Forms.Label
	Public WithEvents lblHigh_MachNo As System.Windows.Forms.Label
	Public WithEvents _Shape1_0 As System.Windows.Forms.Label
	Public WithEvents _Shape1_1 As System.Windows.Forms.Label
	Public WithEvents _Shape1_2 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_0 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_1 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_2 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_3 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_4 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_5 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_6 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_7 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_8 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_9 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_10 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_11 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_0 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_1 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_2 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_3 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_4 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_5 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_6 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_7 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_8 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_9 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_10 As System.Windows.Forms.Label
	Public WithEvents _lblPressureDrop_11 As System.Windows.Forms.Label
	Public WithEvents lblPressureDropTitle As System.Windows.Forms.Label
	Public WithEvents lblMach_No_Title As System.Windows.Forms.Label
	Public WithEvents lblFlowVelocityTitle As System.Windows.Forms.Label
	Public WithEvents _Shape1_7 As System.Windows.Forms.Label
	Public WithEvents lblMaxErrorTitle As System.Windows.Forms.Label
	Public WithEvents _Shape1_9 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_0 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_1 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_2 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_3 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_4 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_5 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_6 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_7 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_8 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_9 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_10 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_11 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_0 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_1 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_2 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_3 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_4 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_5 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_6 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_7 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_8 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_9 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_10 As System.Windows.Forms.Label
	Public WithEvents _lblMach_No_11 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_0 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_1 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_2 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_3 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_4 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_5 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_6 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_7 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_8 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_9 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_10 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_11 As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents lblMsg_End As System.Windows.Forms.Label
	Public WithEvents lblDataUsed As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_0 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_2 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_3 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_1 As System.Windows.Forms.Label
	Public WithEvents lblFlowRateTitle As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents Shape1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblDataUsedCol As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblFlowRate As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblFlowVelocity As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblMach_No As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblMaxError As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents lblPressureDrop As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMASSPressDropGas))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraPrint = New System.Windows.Forms.Panel
        Me.lblPrint = New System.Windows.Forms.Label
        Me.imgPrint = New System.Windows.Forms.PictureBox
        Me.fraBack = New System.Windows.Forms.Panel
        Me.lblBack = New System.Windows.Forms.Label
        Me.imgBack = New System.Windows.Forms.PictureBox
        Me.cmbQfunction = New System.Windows.Forms.ComboBox
        Me.printDialog = New System.Windows.Forms.PrintDialog
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblQfunction = New System.Windows.Forms.Label
        Me.lblHigh_MachNo = New System.Windows.Forms.Label
        Me._Shape1_0 = New System.Windows.Forms.Label
        Me._Shape1_1 = New System.Windows.Forms.Label
        Me._Shape1_2 = New System.Windows.Forms.Label
        Me._lblFlowRate_0 = New System.Windows.Forms.Label
        Me._lblFlowRate_1 = New System.Windows.Forms.Label
        Me._lblFlowRate_2 = New System.Windows.Forms.Label
        Me._lblFlowRate_3 = New System.Windows.Forms.Label
        Me._lblFlowRate_4 = New System.Windows.Forms.Label
        Me._lblFlowRate_5 = New System.Windows.Forms.Label
        Me._lblFlowRate_6 = New System.Windows.Forms.Label
        Me._lblFlowRate_7 = New System.Windows.Forms.Label
        Me._lblFlowRate_8 = New System.Windows.Forms.Label
        Me._lblFlowRate_9 = New System.Windows.Forms.Label
        Me._lblFlowRate_10 = New System.Windows.Forms.Label
        Me._lblFlowRate_11 = New System.Windows.Forms.Label
        Me._lblPressureDrop_0 = New System.Windows.Forms.Label
        Me._lblPressureDrop_1 = New System.Windows.Forms.Label
        Me._lblPressureDrop_2 = New System.Windows.Forms.Label
        Me._lblPressureDrop_3 = New System.Windows.Forms.Label
        Me._lblPressureDrop_4 = New System.Windows.Forms.Label
        Me._lblPressureDrop_5 = New System.Windows.Forms.Label
        Me._lblPressureDrop_6 = New System.Windows.Forms.Label
        Me._lblPressureDrop_7 = New System.Windows.Forms.Label
        Me._lblPressureDrop_8 = New System.Windows.Forms.Label
        Me._lblPressureDrop_9 = New System.Windows.Forms.Label
        Me._lblPressureDrop_10 = New System.Windows.Forms.Label
        Me._lblPressureDrop_11 = New System.Windows.Forms.Label
        Me.lblPressureDropTitle = New System.Windows.Forms.Label
        Me.lblMach_No_Title = New System.Windows.Forms.Label
        Me.lblFlowVelocityTitle = New System.Windows.Forms.Label
        Me._Shape1_7 = New System.Windows.Forms.Label
        Me.lblMaxErrorTitle = New System.Windows.Forms.Label
        Me._Shape1_9 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_0 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_1 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_2 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_3 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_4 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_5 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_6 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_7 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_8 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_9 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_10 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_11 = New System.Windows.Forms.Label
        Me._lblMach_No_0 = New System.Windows.Forms.Label
        Me._lblMach_No_1 = New System.Windows.Forms.Label
        Me._lblMach_No_2 = New System.Windows.Forms.Label
        Me._lblMach_No_3 = New System.Windows.Forms.Label
        Me._lblMach_No_4 = New System.Windows.Forms.Label
        Me._lblMach_No_5 = New System.Windows.Forms.Label
        Me._lblMach_No_6 = New System.Windows.Forms.Label
        Me._lblMach_No_7 = New System.Windows.Forms.Label
        Me._lblMach_No_8 = New System.Windows.Forms.Label
        Me._lblMach_No_9 = New System.Windows.Forms.Label
        Me._lblMach_No_10 = New System.Windows.Forms.Label
        Me._lblMach_No_11 = New System.Windows.Forms.Label
        Me._lblMaxError_0 = New System.Windows.Forms.Label
        Me._lblMaxError_1 = New System.Windows.Forms.Label
        Me._lblMaxError_2 = New System.Windows.Forms.Label
        Me._lblMaxError_3 = New System.Windows.Forms.Label
        Me._lblMaxError_4 = New System.Windows.Forms.Label
        Me._lblMaxError_5 = New System.Windows.Forms.Label
        Me._lblMaxError_6 = New System.Windows.Forms.Label
        Me._lblMaxError_7 = New System.Windows.Forms.Label
        Me._lblMaxError_8 = New System.Windows.Forms.Label
        Me._lblMaxError_9 = New System.Windows.Forms.Label
        Me._lblMaxError_10 = New System.Windows.Forms.Label
        Me._lblMaxError_11 = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.lblMsg_End = New System.Windows.Forms.Label
        Me.lblDataUsed = New System.Windows.Forms.Label
        Me._lblDataUsedCol_0 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_2 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_3 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_1 = New System.Windows.Forms.Label
        Me.lblFlowRateTitle = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.Shape1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblDataUsedCol = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblFlowRate = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblFlowVelocity = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblMach_No = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblMaxError = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPressureDrop = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.detailsPrint = New System.Drawing.Printing.PrintDocument
        Me.lblMachNo = New System.Windows.Forms.Label
        Me.fraPrint.SuspendLayout()
        CType(Me.imgPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBack.SuspendLayout()
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shape1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFlowRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFlowVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMach_No, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaxError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPressureDrop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraPrint
        '
        Me.fraPrint.BackColor = System.Drawing.SystemColors.Window
        Me.fraPrint.Controls.Add(Me.lblPrint)
        Me.fraPrint.Controls.Add(Me.imgPrint)
        Me.fraPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraPrint.Location = New System.Drawing.Point(720, 48)
        Me.fraPrint.Name = "fraPrint"
        Me.fraPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPrint.Size = New System.Drawing.Size(57, 57)
        Me.fraPrint.TabIndex = 79
        '
        'lblPrint
        '
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrint.Location = New System.Drawing.Point(0, 24)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrint.Size = New System.Drawing.Size(57, 33)
        Me.lblPrint.TabIndex = 80
        Me.lblPrint.Text = "Print table"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgPrint
        '
        Me.imgPrint.Image = CType(resources.GetObject("imgPrint.Image"), System.Drawing.Image)
        Me.imgPrint.Location = New System.Drawing.Point(16, 0)
        Me.imgPrint.Name = "imgPrint"
        Me.imgPrint.Size = New System.Drawing.Size(24, 24)
        Me.imgPrint.TabIndex = 81
        Me.imgPrint.TabStop = False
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
        Me.fraBack.TabIndex = 77
        '
        'lblBack
        '
        Me.lblBack.BackColor = System.Drawing.Color.Transparent
        Me.lblBack.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBack.Location = New System.Drawing.Point(0, 16)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBack.Size = New System.Drawing.Size(57, 17)
        Me.lblBack.TabIndex = 78
        Me.lblBack.Text = "Back"
        Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgBack
        '
        Me.imgBack.Image = CType(resources.GetObject("imgBack.Image"), System.Drawing.Image)
        Me.imgBack.Location = New System.Drawing.Point(20, 0)
        Me.imgBack.Name = "imgBack"
        Me.imgBack.Size = New System.Drawing.Size(14, 12)
        Me.imgBack.TabIndex = 79
        Me.imgBack.TabStop = False
        '
        'cmbQfunction
        '
        Me.cmbQfunction.BackColor = System.Drawing.SystemColors.Window
        Me.cmbQfunction.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbQfunction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbQfunction.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cmbQfunction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbQfunction.Items.AddRange(New Object() {"Linear", "Exponential", "Logarithmic"})
        Me.cmbQfunction.Location = New System.Drawing.Point(320, 397)
        Me.cmbQfunction.Name = "cmbQfunction"
        Me.cmbQfunction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbQfunction.Size = New System.Drawing.Size(433, 24)
        Me.cmbQfunction.TabIndex = 74
        '
        'imgLogo
        '
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(680, 8)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(100, 37)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLogo.TabIndex = 80
        Me.imgLogo.TabStop = False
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
        Me.lblTitle.Size = New System.Drawing.Size(530, 32)
        Me.lblTitle.TabIndex = 76
        Me.lblTitle.Text = "Calculations on MASS 2100 DI 0 sensor"
        '
        'lblQfunction
        '
        Me.lblQfunction.AutoSize = True
        Me.lblQfunction.BackColor = System.Drawing.Color.Transparent
        Me.lblQfunction.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQfunction.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblQfunction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQfunction.Location = New System.Drawing.Point(8, 400)
        Me.lblQfunction.Name = "lblQfunction"
        Me.lblQfunction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQfunction.Size = New System.Drawing.Size(146, 16)
        Me.lblQfunction.TabIndex = 75
        Me.lblQfunction.Text = "Select flowrate function:"
        '
        'lblHigh_MachNo
        '
        Me.lblHigh_MachNo.AutoSize = True
        Me.lblHigh_MachNo.BackColor = System.Drawing.Color.Transparent
        Me.lblHigh_MachNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHigh_MachNo.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblHigh_MachNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHigh_MachNo.Location = New System.Drawing.Point(599, 237)
        Me.lblHigh_MachNo.MaximumSize = New System.Drawing.Size(180, 0)
        Me.lblHigh_MachNo.Name = "lblHigh_MachNo"
        Me.lblHigh_MachNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHigh_MachNo.Size = New System.Drawing.Size(167, 64)
        Me.lblHigh_MachNo.TabIndex = 72
        Me.lblHigh_MachNo.Text = "To avoid unstable measurements, make sure the mach no. does not exceed 0,20."
        '
        '_Shape1_0
        '
        Me._Shape1_0.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_0, CType(0, Short))
        Me._Shape1_0.Location = New System.Drawing.Point(120, 54)
        Me._Shape1_0.Name = "_Shape1_0"
        Me._Shape1_0.Size = New System.Drawing.Size(113, 249)
        Me._Shape1_0.TabIndex = 81
        '
        '_Shape1_1
        '
        Me._Shape1_1.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_1, CType(1, Short))
        Me._Shape1_1.Location = New System.Drawing.Point(8, 54)
        Me._Shape1_1.Name = "_Shape1_1"
        Me._Shape1_1.Size = New System.Drawing.Size(113, 249)
        Me._Shape1_1.TabIndex = 82
        '
        '_Shape1_2
        '
        Me._Shape1_2.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_2, CType(2, Short))
        Me._Shape1_2.Location = New System.Drawing.Point(376, 54)
        Me._Shape1_2.Name = "_Shape1_2"
        Me._Shape1_2.Size = New System.Drawing.Size(85, 249)
        Me._Shape1_2.TabIndex = 83
        '
        '_lblFlowRate_0
        '
        Me._lblFlowRate_0.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_0, CType(0, Short))
        Me._lblFlowRate_0.Location = New System.Drawing.Point(16, 109)
        Me._lblFlowRate_0.Name = "_lblFlowRate_0"
        Me._lblFlowRate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_0.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_0.TabIndex = 71
        Me._lblFlowRate_0.Text = "0"
        Me._lblFlowRate_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_1
        '
        Me._lblFlowRate_1.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_1, CType(1, Short))
        Me._lblFlowRate_1.Location = New System.Drawing.Point(16, 125)
        Me._lblFlowRate_1.Name = "_lblFlowRate_1"
        Me._lblFlowRate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_1.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_1.TabIndex = 70
        Me._lblFlowRate_1.Text = "0"
        Me._lblFlowRate_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_2
        '
        Me._lblFlowRate_2.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_2, CType(2, Short))
        Me._lblFlowRate_2.Location = New System.Drawing.Point(16, 141)
        Me._lblFlowRate_2.Name = "_lblFlowRate_2"
        Me._lblFlowRate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_2.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_2.TabIndex = 69
        Me._lblFlowRate_2.Text = "0"
        Me._lblFlowRate_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_3
        '
        Me._lblFlowRate_3.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_3, CType(3, Short))
        Me._lblFlowRate_3.Location = New System.Drawing.Point(16, 157)
        Me._lblFlowRate_3.Name = "_lblFlowRate_3"
        Me._lblFlowRate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_3.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_3.TabIndex = 68
        Me._lblFlowRate_3.Text = "0"
        Me._lblFlowRate_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_4
        '
        Me._lblFlowRate_4.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_4, CType(4, Short))
        Me._lblFlowRate_4.Location = New System.Drawing.Point(16, 173)
        Me._lblFlowRate_4.Name = "_lblFlowRate_4"
        Me._lblFlowRate_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_4.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_4.TabIndex = 67
        Me._lblFlowRate_4.Text = "0"
        Me._lblFlowRate_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_5
        '
        Me._lblFlowRate_5.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_5, CType(5, Short))
        Me._lblFlowRate_5.Location = New System.Drawing.Point(16, 189)
        Me._lblFlowRate_5.Name = "_lblFlowRate_5"
        Me._lblFlowRate_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_5.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_5.TabIndex = 66
        Me._lblFlowRate_5.Text = "0"
        Me._lblFlowRate_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_6
        '
        Me._lblFlowRate_6.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_6, CType(6, Short))
        Me._lblFlowRate_6.Location = New System.Drawing.Point(16, 205)
        Me._lblFlowRate_6.Name = "_lblFlowRate_6"
        Me._lblFlowRate_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_6.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_6.TabIndex = 65
        Me._lblFlowRate_6.Text = "0"
        Me._lblFlowRate_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_7
        '
        Me._lblFlowRate_7.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_7, CType(7, Short))
        Me._lblFlowRate_7.Location = New System.Drawing.Point(16, 221)
        Me._lblFlowRate_7.Name = "_lblFlowRate_7"
        Me._lblFlowRate_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_7.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_7.TabIndex = 64
        Me._lblFlowRate_7.Text = "0"
        Me._lblFlowRate_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_8
        '
        Me._lblFlowRate_8.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_8, CType(8, Short))
        Me._lblFlowRate_8.Location = New System.Drawing.Point(16, 237)
        Me._lblFlowRate_8.Name = "_lblFlowRate_8"
        Me._lblFlowRate_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_8.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_8.TabIndex = 63
        Me._lblFlowRate_8.Text = "0"
        Me._lblFlowRate_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_9
        '
        Me._lblFlowRate_9.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_9, CType(9, Short))
        Me._lblFlowRate_9.Location = New System.Drawing.Point(16, 253)
        Me._lblFlowRate_9.Name = "_lblFlowRate_9"
        Me._lblFlowRate_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_9.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_9.TabIndex = 62
        Me._lblFlowRate_9.Text = "0"
        Me._lblFlowRate_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_10
        '
        Me._lblFlowRate_10.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_10, CType(10, Short))
        Me._lblFlowRate_10.Location = New System.Drawing.Point(16, 269)
        Me._lblFlowRate_10.Name = "_lblFlowRate_10"
        Me._lblFlowRate_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_10.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_10.TabIndex = 61
        Me._lblFlowRate_10.Text = "0"
        Me._lblFlowRate_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_11
        '
        Me._lblFlowRate_11.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowRate_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_11, CType(11, Short))
        Me._lblFlowRate_11.Location = New System.Drawing.Point(16, 285)
        Me._lblFlowRate_11.Name = "_lblFlowRate_11"
        Me._lblFlowRate_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_11.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_11.TabIndex = 60
        Me._lblFlowRate_11.Text = "0"
        Me._lblFlowRate_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_0
        '
        Me._lblPressureDrop_0.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_0, CType(0, Short))
        Me._lblPressureDrop_0.Location = New System.Drawing.Point(144, 109)
        Me._lblPressureDrop_0.Name = "_lblPressureDrop_0"
        Me._lblPressureDrop_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_0.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_0.TabIndex = 59
        Me._lblPressureDrop_0.Text = "0"
        Me._lblPressureDrop_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_1
        '
        Me._lblPressureDrop_1.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_1, CType(1, Short))
        Me._lblPressureDrop_1.Location = New System.Drawing.Point(144, 125)
        Me._lblPressureDrop_1.Name = "_lblPressureDrop_1"
        Me._lblPressureDrop_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_1.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_1.TabIndex = 58
        Me._lblPressureDrop_1.Text = "0"
        Me._lblPressureDrop_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_2
        '
        Me._lblPressureDrop_2.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_2, CType(2, Short))
        Me._lblPressureDrop_2.Location = New System.Drawing.Point(144, 141)
        Me._lblPressureDrop_2.Name = "_lblPressureDrop_2"
        Me._lblPressureDrop_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_2.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_2.TabIndex = 57
        Me._lblPressureDrop_2.Text = "0"
        Me._lblPressureDrop_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_3
        '
        Me._lblPressureDrop_3.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_3, CType(3, Short))
        Me._lblPressureDrop_3.Location = New System.Drawing.Point(144, 157)
        Me._lblPressureDrop_3.Name = "_lblPressureDrop_3"
        Me._lblPressureDrop_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_3.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_3.TabIndex = 56
        Me._lblPressureDrop_3.Text = "0"
        Me._lblPressureDrop_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_4
        '
        Me._lblPressureDrop_4.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_4, CType(4, Short))
        Me._lblPressureDrop_4.Location = New System.Drawing.Point(144, 173)
        Me._lblPressureDrop_4.Name = "_lblPressureDrop_4"
        Me._lblPressureDrop_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_4.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_4.TabIndex = 55
        Me._lblPressureDrop_4.Text = "0"
        Me._lblPressureDrop_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_5
        '
        Me._lblPressureDrop_5.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_5, CType(5, Short))
        Me._lblPressureDrop_5.Location = New System.Drawing.Point(144, 189)
        Me._lblPressureDrop_5.Name = "_lblPressureDrop_5"
        Me._lblPressureDrop_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_5.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_5.TabIndex = 54
        Me._lblPressureDrop_5.Text = "0"
        Me._lblPressureDrop_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_6
        '
        Me._lblPressureDrop_6.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_6, CType(6, Short))
        Me._lblPressureDrop_6.Location = New System.Drawing.Point(144, 205)
        Me._lblPressureDrop_6.Name = "_lblPressureDrop_6"
        Me._lblPressureDrop_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_6.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_6.TabIndex = 53
        Me._lblPressureDrop_6.Text = "0"
        Me._lblPressureDrop_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_7
        '
        Me._lblPressureDrop_7.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_7, CType(7, Short))
        Me._lblPressureDrop_7.Location = New System.Drawing.Point(144, 221)
        Me._lblPressureDrop_7.Name = "_lblPressureDrop_7"
        Me._lblPressureDrop_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_7.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_7.TabIndex = 52
        Me._lblPressureDrop_7.Text = "0"
        Me._lblPressureDrop_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_8
        '
        Me._lblPressureDrop_8.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_8, CType(8, Short))
        Me._lblPressureDrop_8.Location = New System.Drawing.Point(144, 237)
        Me._lblPressureDrop_8.Name = "_lblPressureDrop_8"
        Me._lblPressureDrop_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_8.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_8.TabIndex = 51
        Me._lblPressureDrop_8.Text = "0"
        Me._lblPressureDrop_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_9
        '
        Me._lblPressureDrop_9.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_9, CType(9, Short))
        Me._lblPressureDrop_9.Location = New System.Drawing.Point(144, 253)
        Me._lblPressureDrop_9.Name = "_lblPressureDrop_9"
        Me._lblPressureDrop_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_9.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_9.TabIndex = 50
        Me._lblPressureDrop_9.Text = "0"
        Me._lblPressureDrop_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_10
        '
        Me._lblPressureDrop_10.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_10, CType(10, Short))
        Me._lblPressureDrop_10.Location = New System.Drawing.Point(144, 269)
        Me._lblPressureDrop_10.Name = "_lblPressureDrop_10"
        Me._lblPressureDrop_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_10.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_10.TabIndex = 49
        Me._lblPressureDrop_10.Text = "0"
        Me._lblPressureDrop_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblPressureDrop_11
        '
        Me._lblPressureDrop_11.BackColor = System.Drawing.Color.Transparent
        Me._lblPressureDrop_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPressureDrop_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblPressureDrop_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDrop.SetIndex(Me._lblPressureDrop_11, CType(11, Short))
        Me._lblPressureDrop_11.Location = New System.Drawing.Point(144, 285)
        Me._lblPressureDrop_11.Name = "_lblPressureDrop_11"
        Me._lblPressureDrop_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPressureDrop_11.Size = New System.Drawing.Size(81, 17)
        Me._lblPressureDrop_11.TabIndex = 48
        Me._lblPressureDrop_11.Text = "0"
        Me._lblPressureDrop_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPressureDropTitle
        '
        Me.lblPressureDropTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblPressureDropTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPressureDropTitle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblPressureDropTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPressureDropTitle.Location = New System.Drawing.Point(122, 56)
        Me.lblPressureDropTitle.Name = "lblPressureDropTitle"
        Me.lblPressureDropTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPressureDropTitle.Size = New System.Drawing.Size(109, 49)
        Me.lblPressureDropTitle.TabIndex = 47
        Me.lblPressureDropTitle.Text = "Pressure drop:"
        Me.lblPressureDropTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMach_No_Title
        '
        Me.lblMach_No_Title.BackColor = System.Drawing.Color.Transparent
        Me.lblMach_No_Title.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMach_No_Title.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMach_No_Title.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No_Title.Location = New System.Drawing.Point(378, 55)
        Me.lblMach_No_Title.Name = "lblMach_No_Title"
        Me.lblMach_No_Title.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMach_No_Title.Size = New System.Drawing.Size(77, 49)
        Me.lblMach_No_Title.TabIndex = 46
        Me.lblMach_No_Title.Text = "Mach cijfer"
        Me.lblMach_No_Title.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFlowVelocityTitle
        '
        Me.lblFlowVelocityTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFlowVelocityTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlowVelocityTitle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblFlowVelocityTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocityTitle.Location = New System.Drawing.Point(234, 56)
        Me.lblFlowVelocityTitle.Name = "lblFlowVelocityTitle"
        Me.lblFlowVelocityTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlowVelocityTitle.Size = New System.Drawing.Size(141, 49)
        Me.lblFlowVelocityTitle.TabIndex = 45
        Me.lblFlowVelocityTitle.Text = "Flow velocity:"
        Me.lblFlowVelocityTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_7
        '
        Me._Shape1_7.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_7, CType(7, Short))
        Me._Shape1_7.Location = New System.Drawing.Point(232, 54)
        Me._Shape1_7.Name = "_Shape1_7"
        Me._Shape1_7.Size = New System.Drawing.Size(145, 249)
        Me._Shape1_7.TabIndex = 84
        '
        'lblMaxErrorTitle
        '
        Me.lblMaxErrorTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblMaxErrorTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaxErrorTitle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMaxErrorTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxErrorTitle.Location = New System.Drawing.Point(462, 55)
        Me.lblMaxErrorTitle.Name = "lblMaxErrorTitle"
        Me.lblMaxErrorTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxErrorTitle.Size = New System.Drawing.Size(129, 52)
        Me.lblMaxErrorTitle.TabIndex = 44
        Me.lblMaxErrorTitle.Text = "Max. error:"
        Me.lblMaxErrorTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_9
        '
        Me._Shape1_9.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_9, CType(9, Short))
        Me._Shape1_9.Location = New System.Drawing.Point(460, 54)
        Me._Shape1_9.Name = "_Shape1_9"
        Me._Shape1_9.Size = New System.Drawing.Size(133, 249)
        Me._Shape1_9.TabIndex = 85
        '
        '_lblFlowVelocity_0
        '
        Me._lblFlowVelocity_0.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_0, CType(0, Short))
        Me._lblFlowVelocity_0.Location = New System.Drawing.Point(296, 109)
        Me._lblFlowVelocity_0.Name = "_lblFlowVelocity_0"
        Me._lblFlowVelocity_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_0.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_0.TabIndex = 43
        Me._lblFlowVelocity_0.Text = "0"
        Me._lblFlowVelocity_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_1
        '
        Me._lblFlowVelocity_1.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_1, CType(1, Short))
        Me._lblFlowVelocity_1.Location = New System.Drawing.Point(296, 125)
        Me._lblFlowVelocity_1.Name = "_lblFlowVelocity_1"
        Me._lblFlowVelocity_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_1.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_1.TabIndex = 42
        Me._lblFlowVelocity_1.Text = "0"
        Me._lblFlowVelocity_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_2
        '
        Me._lblFlowVelocity_2.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_2, CType(2, Short))
        Me._lblFlowVelocity_2.Location = New System.Drawing.Point(296, 141)
        Me._lblFlowVelocity_2.Name = "_lblFlowVelocity_2"
        Me._lblFlowVelocity_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_2.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_2.TabIndex = 41
        Me._lblFlowVelocity_2.Text = "0"
        Me._lblFlowVelocity_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_3
        '
        Me._lblFlowVelocity_3.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_3, CType(3, Short))
        Me._lblFlowVelocity_3.Location = New System.Drawing.Point(296, 157)
        Me._lblFlowVelocity_3.Name = "_lblFlowVelocity_3"
        Me._lblFlowVelocity_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_3.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_3.TabIndex = 40
        Me._lblFlowVelocity_3.Text = "0"
        Me._lblFlowVelocity_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_4
        '
        Me._lblFlowVelocity_4.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_4, CType(4, Short))
        Me._lblFlowVelocity_4.Location = New System.Drawing.Point(296, 173)
        Me._lblFlowVelocity_4.Name = "_lblFlowVelocity_4"
        Me._lblFlowVelocity_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_4.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_4.TabIndex = 39
        Me._lblFlowVelocity_4.Text = "0"
        Me._lblFlowVelocity_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_5
        '
        Me._lblFlowVelocity_5.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_5, CType(5, Short))
        Me._lblFlowVelocity_5.Location = New System.Drawing.Point(296, 189)
        Me._lblFlowVelocity_5.Name = "_lblFlowVelocity_5"
        Me._lblFlowVelocity_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_5.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_5.TabIndex = 38
        Me._lblFlowVelocity_5.Text = "0"
        Me._lblFlowVelocity_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_6
        '
        Me._lblFlowVelocity_6.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_6, CType(6, Short))
        Me._lblFlowVelocity_6.Location = New System.Drawing.Point(296, 205)
        Me._lblFlowVelocity_6.Name = "_lblFlowVelocity_6"
        Me._lblFlowVelocity_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_6.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_6.TabIndex = 37
        Me._lblFlowVelocity_6.Text = "0"
        Me._lblFlowVelocity_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_7
        '
        Me._lblFlowVelocity_7.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_7, CType(7, Short))
        Me._lblFlowVelocity_7.Location = New System.Drawing.Point(296, 221)
        Me._lblFlowVelocity_7.Name = "_lblFlowVelocity_7"
        Me._lblFlowVelocity_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_7.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_7.TabIndex = 36
        Me._lblFlowVelocity_7.Text = "0"
        Me._lblFlowVelocity_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_8
        '
        Me._lblFlowVelocity_8.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_8, CType(8, Short))
        Me._lblFlowVelocity_8.Location = New System.Drawing.Point(296, 237)
        Me._lblFlowVelocity_8.Name = "_lblFlowVelocity_8"
        Me._lblFlowVelocity_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_8.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_8.TabIndex = 35
        Me._lblFlowVelocity_8.Text = "0"
        Me._lblFlowVelocity_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_9
        '
        Me._lblFlowVelocity_9.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_9, CType(9, Short))
        Me._lblFlowVelocity_9.Location = New System.Drawing.Point(296, 253)
        Me._lblFlowVelocity_9.Name = "_lblFlowVelocity_9"
        Me._lblFlowVelocity_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_9.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_9.TabIndex = 34
        Me._lblFlowVelocity_9.Text = "0"
        Me._lblFlowVelocity_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_10
        '
        Me._lblFlowVelocity_10.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_10, CType(10, Short))
        Me._lblFlowVelocity_10.Location = New System.Drawing.Point(296, 269)
        Me._lblFlowVelocity_10.Name = "_lblFlowVelocity_10"
        Me._lblFlowVelocity_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_10.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_10.TabIndex = 33
        Me._lblFlowVelocity_10.Text = "0"
        Me._lblFlowVelocity_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_11
        '
        Me._lblFlowVelocity_11.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblFlowVelocity_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_11, CType(11, Short))
        Me._lblFlowVelocity_11.Location = New System.Drawing.Point(296, 285)
        Me._lblFlowVelocity_11.Name = "_lblFlowVelocity_11"
        Me._lblFlowVelocity_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_11.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_11.TabIndex = 32
        Me._lblFlowVelocity_11.Text = "0"
        Me._lblFlowVelocity_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_0
        '
        Me._lblMach_No_0.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_0, CType(0, Short))
        Me._lblMach_No_0.Location = New System.Drawing.Point(388, 109)
        Me._lblMach_No_0.Name = "_lblMach_No_0"
        Me._lblMach_No_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_0.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_0.TabIndex = 31
        Me._lblMach_No_0.Text = "0"
        Me._lblMach_No_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_1
        '
        Me._lblMach_No_1.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_1, CType(1, Short))
        Me._lblMach_No_1.Location = New System.Drawing.Point(388, 125)
        Me._lblMach_No_1.Name = "_lblMach_No_1"
        Me._lblMach_No_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_1.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_1.TabIndex = 30
        Me._lblMach_No_1.Text = "0"
        Me._lblMach_No_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_2
        '
        Me._lblMach_No_2.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_2, CType(2, Short))
        Me._lblMach_No_2.Location = New System.Drawing.Point(388, 141)
        Me._lblMach_No_2.Name = "_lblMach_No_2"
        Me._lblMach_No_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_2.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_2.TabIndex = 29
        Me._lblMach_No_2.Text = "0"
        Me._lblMach_No_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_3
        '
        Me._lblMach_No_3.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_3, CType(3, Short))
        Me._lblMach_No_3.Location = New System.Drawing.Point(388, 157)
        Me._lblMach_No_3.Name = "_lblMach_No_3"
        Me._lblMach_No_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_3.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_3.TabIndex = 28
        Me._lblMach_No_3.Text = "0"
        Me._lblMach_No_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_4
        '
        Me._lblMach_No_4.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_4, CType(4, Short))
        Me._lblMach_No_4.Location = New System.Drawing.Point(388, 173)
        Me._lblMach_No_4.Name = "_lblMach_No_4"
        Me._lblMach_No_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_4.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_4.TabIndex = 27
        Me._lblMach_No_4.Text = "0"
        Me._lblMach_No_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_5
        '
        Me._lblMach_No_5.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_5, CType(5, Short))
        Me._lblMach_No_5.Location = New System.Drawing.Point(388, 189)
        Me._lblMach_No_5.Name = "_lblMach_No_5"
        Me._lblMach_No_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_5.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_5.TabIndex = 26
        Me._lblMach_No_5.Text = "0"
        Me._lblMach_No_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_6
        '
        Me._lblMach_No_6.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_6, CType(6, Short))
        Me._lblMach_No_6.Location = New System.Drawing.Point(388, 205)
        Me._lblMach_No_6.Name = "_lblMach_No_6"
        Me._lblMach_No_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_6.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_6.TabIndex = 25
        Me._lblMach_No_6.Text = "0"
        Me._lblMach_No_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_7
        '
        Me._lblMach_No_7.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_7, CType(7, Short))
        Me._lblMach_No_7.Location = New System.Drawing.Point(388, 221)
        Me._lblMach_No_7.Name = "_lblMach_No_7"
        Me._lblMach_No_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_7.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_7.TabIndex = 24
        Me._lblMach_No_7.Text = "0"
        Me._lblMach_No_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_8
        '
        Me._lblMach_No_8.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_8, CType(8, Short))
        Me._lblMach_No_8.Location = New System.Drawing.Point(388, 237)
        Me._lblMach_No_8.Name = "_lblMach_No_8"
        Me._lblMach_No_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_8.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_8.TabIndex = 23
        Me._lblMach_No_8.Text = "0"
        Me._lblMach_No_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_9
        '
        Me._lblMach_No_9.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_9, CType(9, Short))
        Me._lblMach_No_9.Location = New System.Drawing.Point(388, 253)
        Me._lblMach_No_9.Name = "_lblMach_No_9"
        Me._lblMach_No_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_9.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_9.TabIndex = 22
        Me._lblMach_No_9.Text = "0"
        Me._lblMach_No_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_10
        '
        Me._lblMach_No_10.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_10, CType(10, Short))
        Me._lblMach_No_10.Location = New System.Drawing.Point(388, 269)
        Me._lblMach_No_10.Name = "_lblMach_No_10"
        Me._lblMach_No_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_10.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_10.TabIndex = 21
        Me._lblMach_No_10.Text = "0"
        Me._lblMach_No_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMach_No_11
        '
        Me._lblMach_No_11.BackColor = System.Drawing.Color.Transparent
        Me._lblMach_No_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMach_No_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMach_No_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMach_No.SetIndex(Me._lblMach_No_11, CType(11, Short))
        Me._lblMach_No_11.Location = New System.Drawing.Point(388, 285)
        Me._lblMach_No_11.Name = "_lblMach_No_11"
        Me._lblMach_No_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMach_No_11.Size = New System.Drawing.Size(65, 17)
        Me._lblMach_No_11.TabIndex = 20
        Me._lblMach_No_11.Text = "0"
        Me._lblMach_No_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_0
        '
        Me._lblMaxError_0.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_0, CType(0, Short))
        Me._lblMaxError_0.Location = New System.Drawing.Point(504, 109)
        Me._lblMaxError_0.Name = "_lblMaxError_0"
        Me._lblMaxError_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_0.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_0.TabIndex = 19
        Me._lblMaxError_0.Text = "0"
        Me._lblMaxError_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_1
        '
        Me._lblMaxError_1.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_1, CType(1, Short))
        Me._lblMaxError_1.Location = New System.Drawing.Point(504, 125)
        Me._lblMaxError_1.Name = "_lblMaxError_1"
        Me._lblMaxError_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_1.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_1.TabIndex = 18
        Me._lblMaxError_1.Text = "0"
        Me._lblMaxError_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_2
        '
        Me._lblMaxError_2.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_2, CType(2, Short))
        Me._lblMaxError_2.Location = New System.Drawing.Point(504, 141)
        Me._lblMaxError_2.Name = "_lblMaxError_2"
        Me._lblMaxError_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_2.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_2.TabIndex = 17
        Me._lblMaxError_2.Text = "0"
        Me._lblMaxError_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_3
        '
        Me._lblMaxError_3.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_3, CType(3, Short))
        Me._lblMaxError_3.Location = New System.Drawing.Point(504, 157)
        Me._lblMaxError_3.Name = "_lblMaxError_3"
        Me._lblMaxError_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_3.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_3.TabIndex = 16
        Me._lblMaxError_3.Text = "0"
        Me._lblMaxError_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_4
        '
        Me._lblMaxError_4.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_4, CType(4, Short))
        Me._lblMaxError_4.Location = New System.Drawing.Point(504, 173)
        Me._lblMaxError_4.Name = "_lblMaxError_4"
        Me._lblMaxError_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_4.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_4.TabIndex = 15
        Me._lblMaxError_4.Text = "0"
        Me._lblMaxError_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_5
        '
        Me._lblMaxError_5.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_5, CType(5, Short))
        Me._lblMaxError_5.Location = New System.Drawing.Point(504, 189)
        Me._lblMaxError_5.Name = "_lblMaxError_5"
        Me._lblMaxError_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_5.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_5.TabIndex = 14
        Me._lblMaxError_5.Text = "0"
        Me._lblMaxError_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_6
        '
        Me._lblMaxError_6.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_6, CType(6, Short))
        Me._lblMaxError_6.Location = New System.Drawing.Point(504, 205)
        Me._lblMaxError_6.Name = "_lblMaxError_6"
        Me._lblMaxError_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_6.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_6.TabIndex = 13
        Me._lblMaxError_6.Text = "0"
        Me._lblMaxError_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_7
        '
        Me._lblMaxError_7.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_7.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_7, CType(7, Short))
        Me._lblMaxError_7.Location = New System.Drawing.Point(504, 221)
        Me._lblMaxError_7.Name = "_lblMaxError_7"
        Me._lblMaxError_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_7.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_7.TabIndex = 12
        Me._lblMaxError_7.Text = "0"
        Me._lblMaxError_7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_8
        '
        Me._lblMaxError_8.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_8, CType(8, Short))
        Me._lblMaxError_8.Location = New System.Drawing.Point(504, 237)
        Me._lblMaxError_8.Name = "_lblMaxError_8"
        Me._lblMaxError_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_8.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_8.TabIndex = 11
        Me._lblMaxError_8.Text = "0"
        Me._lblMaxError_8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_9
        '
        Me._lblMaxError_9.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_9.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_9, CType(9, Short))
        Me._lblMaxError_9.Location = New System.Drawing.Point(504, 253)
        Me._lblMaxError_9.Name = "_lblMaxError_9"
        Me._lblMaxError_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_9.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_9.TabIndex = 10
        Me._lblMaxError_9.Text = "0"
        Me._lblMaxError_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_10
        '
        Me._lblMaxError_10.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_10, CType(10, Short))
        Me._lblMaxError_10.Location = New System.Drawing.Point(504, 269)
        Me._lblMaxError_10.Name = "_lblMaxError_10"
        Me._lblMaxError_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_10.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_10.TabIndex = 9
        Me._lblMaxError_10.Text = "0"
        Me._lblMaxError_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_11
        '
        Me._lblMaxError_11.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_11.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblMaxError_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_11, CType(11, Short))
        Me._lblMaxError_11.Location = New System.Drawing.Point(504, 285)
        Me._lblMaxError_11.Name = "_lblMaxError_11"
        Me._lblMaxError_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_11.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_11.TabIndex = 8
        Me._lblMaxError_11.Text = "0"
        Me._lblMaxError_11.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblCopyright.TabIndex = 7
        Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype are registrated trademarks of Siemens AG. All rights reserved."
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMsg_End
        '
        Me.lblMsg_End.AutoSize = True
        Me.lblMsg_End.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg_End.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMsg_End.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMsg_End.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMsg_End.Location = New System.Drawing.Point(8, 429)
        Me.lblMsg_End.MaximumSize = New System.Drawing.Size(770, 0)
        Me.lblMsg_End.Name = "lblMsg_End"
        Me.lblMsg_End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMsg_End.Size = New System.Drawing.Size(765, 112)
        Me.lblMsg_End.TabIndex = 6
        Me.lblMsg_End.Text = resources.GetString("lblMsg_End.Text")
        '
        'lblDataUsed
        '
        Me.lblDataUsed.BackColor = System.Drawing.Color.Transparent
        Me.lblDataUsed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDataUsed.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDataUsed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsed.Location = New System.Drawing.Point(8, 309)
        Me.lblDataUsed.Name = "lblDataUsed"
        Me.lblDataUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDataUsed.Size = New System.Drawing.Size(769, 17)
        Me.lblDataUsed.TabIndex = 5
        Me.lblDataUsed.Text = "The following data are used for the pressure drop calculation:"
        '
        '_lblDataUsedCol_0
        '
        Me._lblDataUsedCol_0.BackColor = System.Drawing.Color.Transparent
        Me._lblDataUsedCol_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDataUsedCol_0.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblDataUsedCol_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_0, CType(0, Short))
        Me._lblDataUsedCol_0.Location = New System.Drawing.Point(8, 325)
        Me._lblDataUsedCol_0.Name = "_lblDataUsedCol_0"
        Me._lblDataUsedCol_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDataUsedCol_0.Size = New System.Drawing.Size(201, 65)
        Me._lblDataUsedCol_0.TabIndex = 4
        Me._lblDataUsedCol_0.Text = "Gas Name:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimum flow rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum flow rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Operating " & _
            "pressure:"
        '
        '_lblDataUsedCol_2
        '
        Me._lblDataUsedCol_2.BackColor = System.Drawing.Color.Transparent
        Me._lblDataUsedCol_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDataUsedCol_2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblDataUsedCol_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_2, CType(2, Short))
        Me._lblDataUsedCol_2.Location = New System.Drawing.Point(400, 325)
        Me._lblDataUsedCol_2.Name = "_lblDataUsedCol_2"
        Me._lblDataUsedCol_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDataUsedCol_2.Size = New System.Drawing.Size(201, 65)
        Me._lblDataUsedCol_2.TabIndex = 3
        Me._lblDataUsedCol_2.Text = "Density:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viscosity:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sound speed:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ting:"
        '
        '_lblDataUsedCol_3
        '
        Me._lblDataUsedCol_3.BackColor = System.Drawing.Color.Transparent
        Me._lblDataUsedCol_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDataUsedCol_3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblDataUsedCol_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_3, CType(3, Short))
        Me._lblDataUsedCol_3.Location = New System.Drawing.Point(608, 325)
        Me._lblDataUsedCol_3.Name = "_lblDataUsedCol_3"
        Me._lblDataUsedCol_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDataUsedCol_3.Size = New System.Drawing.Size(169, 65)
        Me._lblDataUsedCol_3.TabIndex = 2
        Me._lblDataUsedCol_3.Text = "000 kg/m3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0,00 cP (mPa*s)"
        '
        '_lblDataUsedCol_1
        '
        Me._lblDataUsedCol_1.BackColor = System.Drawing.Color.Transparent
        Me._lblDataUsedCol_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDataUsedCol_1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me._lblDataUsedCol_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_1, CType(1, Short))
        Me._lblDataUsedCol_1.Location = New System.Drawing.Point(216, 325)
        Me._lblDataUsedCol_1.Name = "_lblDataUsedCol_1"
        Me._lblDataUsedCol_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDataUsedCol_1.Size = New System.Drawing.Size(177, 65)
        Me._lblDataUsedCol_1.TabIndex = 1
        Me._lblDataUsedCol_1.Text = "XXXXXXX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000 kg/h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000 kg/h"
        '
        'lblFlowRateTitle
        '
        Me.lblFlowRateTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblFlowRateTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFlowRateTitle.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblFlowRateTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRateTitle.Location = New System.Drawing.Point(10, 56)
        Me.lblFlowRateTitle.Name = "lblFlowRateTitle"
        Me.lblFlowRateTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlowRateTitle.Size = New System.Drawing.Size(109, 49)
        Me.lblFlowRateTitle.TabIndex = 0
        Me.lblFlowRateTitle.Text = "Flowrate:"
        Me.lblFlowRateTitle.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.Location = New System.Drawing.Point(8, 106)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(584, 1)
        Me.Line1.TabIndex = 86
        '
        'lblMachNo
        '
        Me.lblMachNo.AutoSize = True
        Me.lblMachNo.BackColor = System.Drawing.Color.Transparent
        Me.lblMachNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMachNo.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMachNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMachNo.Location = New System.Drawing.Point(599, 144)
        Me.lblMachNo.MaximumSize = New System.Drawing.Size(180, 0)
        Me.lblMachNo.Name = "lblMachNo"
        Me.lblMachNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMachNo.Size = New System.Drawing.Size(167, 64)
        Me.lblMachNo.TabIndex = 87
        Me.lblMachNo.Text = "To avoid unstable measurements, make sure the mach no. does not exceed 0,20."
        '
        'frmMASSPressDropGas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 545)
        Me.Controls.Add(Me.lblMachNo)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblPressureDropTitle)
        Me.Controls.Add(Me.lblMach_No_Title)
        Me.Controls.Add(Me.lblFlowVelocityTitle)
        Me.Controls.Add(Me.lblFlowRateTitle)
        Me.Controls.Add(Me.lblMaxErrorTitle)
        Me.Controls.Add(Me.fraPrint)
        Me.Controls.Add(Me.fraBack)
        Me.Controls.Add(Me.cmbQfunction)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.lblQfunction)
        Me.Controls.Add(Me.lblHigh_MachNo)
        Me.Controls.Add(Me._lblFlowRate_0)
        Me.Controls.Add(Me._lblFlowRate_1)
        Me.Controls.Add(Me._lblFlowRate_2)
        Me.Controls.Add(Me._lblFlowRate_3)
        Me.Controls.Add(Me._lblFlowRate_4)
        Me.Controls.Add(Me._lblFlowRate_5)
        Me.Controls.Add(Me._lblFlowRate_6)
        Me.Controls.Add(Me._lblFlowRate_7)
        Me.Controls.Add(Me._lblFlowRate_8)
        Me.Controls.Add(Me._lblFlowRate_9)
        Me.Controls.Add(Me._lblFlowRate_10)
        Me.Controls.Add(Me._lblFlowRate_11)
        Me.Controls.Add(Me._lblPressureDrop_0)
        Me.Controls.Add(Me._lblPressureDrop_1)
        Me.Controls.Add(Me._lblPressureDrop_2)
        Me.Controls.Add(Me._lblPressureDrop_3)
        Me.Controls.Add(Me._lblPressureDrop_4)
        Me.Controls.Add(Me._lblPressureDrop_5)
        Me.Controls.Add(Me._lblPressureDrop_6)
        Me.Controls.Add(Me._lblPressureDrop_7)
        Me.Controls.Add(Me._lblPressureDrop_8)
        Me.Controls.Add(Me._lblPressureDrop_9)
        Me.Controls.Add(Me._lblPressureDrop_10)
        Me.Controls.Add(Me._lblPressureDrop_11)
        Me.Controls.Add(Me._lblFlowVelocity_0)
        Me.Controls.Add(Me._lblFlowVelocity_1)
        Me.Controls.Add(Me._lblFlowVelocity_2)
        Me.Controls.Add(Me._lblFlowVelocity_3)
        Me.Controls.Add(Me._lblFlowVelocity_4)
        Me.Controls.Add(Me._lblFlowVelocity_5)
        Me.Controls.Add(Me._lblFlowVelocity_6)
        Me.Controls.Add(Me._lblFlowVelocity_7)
        Me.Controls.Add(Me._lblFlowVelocity_8)
        Me.Controls.Add(Me._lblFlowVelocity_9)
        Me.Controls.Add(Me._lblFlowVelocity_10)
        Me.Controls.Add(Me._lblFlowVelocity_11)
        Me.Controls.Add(Me._lblMach_No_0)
        Me.Controls.Add(Me._lblMach_No_1)
        Me.Controls.Add(Me._lblMach_No_2)
        Me.Controls.Add(Me._lblMach_No_3)
        Me.Controls.Add(Me._lblMach_No_4)
        Me.Controls.Add(Me._lblMach_No_5)
        Me.Controls.Add(Me._lblMach_No_6)
        Me.Controls.Add(Me._lblMach_No_7)
        Me.Controls.Add(Me._lblMach_No_8)
        Me.Controls.Add(Me._lblMach_No_9)
        Me.Controls.Add(Me._lblMach_No_10)
        Me.Controls.Add(Me._lblMach_No_11)
        Me.Controls.Add(Me._lblMaxError_0)
        Me.Controls.Add(Me._lblMaxError_1)
        Me.Controls.Add(Me._lblMaxError_2)
        Me.Controls.Add(Me._lblMaxError_3)
        Me.Controls.Add(Me._lblMaxError_4)
        Me.Controls.Add(Me._lblMaxError_5)
        Me.Controls.Add(Me._lblMaxError_6)
        Me.Controls.Add(Me._lblMaxError_7)
        Me.Controls.Add(Me._lblMaxError_8)
        Me.Controls.Add(Me._lblMaxError_9)
        Me.Controls.Add(Me._lblMaxError_10)
        Me.Controls.Add(Me._lblMaxError_11)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblMsg_End)
        Me.Controls.Add(Me.lblDataUsed)
        Me.Controls.Add(Me._lblDataUsedCol_0)
        Me.Controls.Add(Me._lblDataUsedCol_2)
        Me.Controls.Add(Me._lblDataUsedCol_3)
        Me.Controls.Add(Me._lblDataUsedCol_1)
        Me.Controls.Add(Me._Shape1_7)
        Me.Controls.Add(Me._Shape1_0)
        Me.Controls.Add(Me._Shape1_1)
        Me.Controls.Add(Me._Shape1_2)
        Me.Controls.Add(Me._Shape1_9)
        Me.Controls.Add(Me.lblTitle)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "frmMASSPressDropGas"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MASSFLO® Sizing Program - Siemens Process Instrumentation"
        Me.fraPrint.ResumeLayout(False)
        CType(Me.imgPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBack.ResumeLayout(False)
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shape1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFlowRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFlowVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMach_No, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMaxError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPressureDrop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents detailsPrint As System.Drawing.Printing.PrintDocument
    Public WithEvents lblMachNo As System.Windows.Forms.Label
#End Region
End Class
