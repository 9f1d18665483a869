<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMAGPressDrop
    Inherits System.Windows.Forms.Form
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
	Public WithEvents lblSubTitle_Selected As System.Windows.Forms.Label
	Public WithEvents lblSubTitle_Min As System.Windows.Forms.Label
	Public WithEvents lblSubTitle_Max As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRateTitle_2 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_12 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_12 As System.Windows.Forms.Label
	Public WithEvents _Shape1_6 As System.Windows.Forms.Label
	Public WithEvents _lblMaxErrorTitle_2 As System.Windows.Forms.Label
	Public WithEvents _Shape1_5 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocityTitle_2 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_12 As System.Windows.Forms.Label
	Public WithEvents _Shape1_4 As System.Windows.Forms.Label
	Public WithEvents _Shape1_3 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_11 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_10 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_9 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocityTitle_1 As System.Windows.Forms.Label
	Public WithEvents _Shape1_2 As System.Windows.Forms.Label
	Public WithEvents _lblMaxErrorTitle_1 As System.Windows.Forms.Label
	Public WithEvents _Shape1_0 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_11 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_10 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_9 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_11 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_10 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_9 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRateTitle_1 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents lblQfunction As System.Windows.Forms.Label
	Public WithEvents lblHigh_Velocity As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRateTitle_0 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_1 As System.Windows.Forms.Label
	Public WithEvents _lblDataUsedCol_0 As System.Windows.Forms.Label
	Public WithEvents lblDataUsed As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_6 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_5 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_4 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_3 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_2 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_1 As System.Windows.Forms.Label
	Public WithEvents _lblMaxError_0 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_6 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_5 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_4 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_3 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_2 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_1 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocity_0 As System.Windows.Forms.Label
	Public WithEvents _Shape1_9 As System.Windows.Forms.Label
	Public WithEvents _lblMaxErrorTitle_0 As System.Windows.Forms.Label
	Public WithEvents _Shape1_7 As System.Windows.Forms.Label
	Public WithEvents _lblFlowVelocityTitle_0 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_6 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_5 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_4 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_3 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_2 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_1 As System.Windows.Forms.Label
	Public WithEvents _lblFlowRate_0 As System.Windows.Forms.Label
	Public WithEvents _Shape1_1 As System.Windows.Forms.Label
	Public WithEvents Shape1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblDataUsedCol As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblFlowRate As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblFlowRateTitle As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblFlowVelocity As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblFlowVelocityTitle As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblMaxError As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblMaxErrorTitle As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMAGPressDrop))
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
        Me.lblSubTitle_Selected = New System.Windows.Forms.Label
        Me.lblSubTitle_Min = New System.Windows.Forms.Label
        Me.lblSubTitle_Max = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me._lblFlowRateTitle_2 = New System.Windows.Forms.Label
        Me._lblMaxError_12 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_12 = New System.Windows.Forms.Label
        Me._Shape1_6 = New System.Windows.Forms.Label
        Me._lblMaxErrorTitle_2 = New System.Windows.Forms.Label
        Me._Shape1_5 = New System.Windows.Forms.Label
        Me._lblFlowVelocityTitle_2 = New System.Windows.Forms.Label
        Me._lblFlowRate_12 = New System.Windows.Forms.Label
        Me._Shape1_4 = New System.Windows.Forms.Label
        Me._Shape1_3 = New System.Windows.Forms.Label
        Me._lblFlowRate_11 = New System.Windows.Forms.Label
        Me._lblFlowRate_10 = New System.Windows.Forms.Label
        Me._lblFlowRate_9 = New System.Windows.Forms.Label
        Me._lblFlowVelocityTitle_1 = New System.Windows.Forms.Label
        Me._Shape1_2 = New System.Windows.Forms.Label
        Me._lblMaxErrorTitle_1 = New System.Windows.Forms.Label
        Me._Shape1_0 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_11 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_10 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_9 = New System.Windows.Forms.Label
        Me._lblMaxError_11 = New System.Windows.Forms.Label
        Me._lblMaxError_10 = New System.Windows.Forms.Label
        Me._lblMaxError_9 = New System.Windows.Forms.Label
        Me._lblFlowRateTitle_1 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.lblQfunction = New System.Windows.Forms.Label
        Me.lblHigh_Velocity = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._lblFlowRateTitle_0 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_1 = New System.Windows.Forms.Label
        Me._lblDataUsedCol_0 = New System.Windows.Forms.Label
        Me.lblDataUsed = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me._lblMaxError_6 = New System.Windows.Forms.Label
        Me._lblMaxError_5 = New System.Windows.Forms.Label
        Me._lblMaxError_4 = New System.Windows.Forms.Label
        Me._lblMaxError_3 = New System.Windows.Forms.Label
        Me._lblMaxError_2 = New System.Windows.Forms.Label
        Me._lblMaxError_1 = New System.Windows.Forms.Label
        Me._lblMaxError_0 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_6 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_5 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_4 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_3 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_2 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_1 = New System.Windows.Forms.Label
        Me._lblFlowVelocity_0 = New System.Windows.Forms.Label
        Me._Shape1_9 = New System.Windows.Forms.Label
        Me._lblMaxErrorTitle_0 = New System.Windows.Forms.Label
        Me._Shape1_7 = New System.Windows.Forms.Label
        Me._lblFlowVelocityTitle_0 = New System.Windows.Forms.Label
        Me._lblFlowRate_6 = New System.Windows.Forms.Label
        Me._lblFlowRate_5 = New System.Windows.Forms.Label
        Me._lblFlowRate_4 = New System.Windows.Forms.Label
        Me._lblFlowRate_3 = New System.Windows.Forms.Label
        Me._lblFlowRate_2 = New System.Windows.Forms.Label
        Me._lblFlowRate_1 = New System.Windows.Forms.Label
        Me._lblFlowRate_0 = New System.Windows.Forms.Label
        Me._Shape1_1 = New System.Windows.Forms.Label
        Me.Shape1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblDataUsedCol = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblFlowRate = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblFlowRateTitle = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblFlowVelocity = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblFlowVelocityTitle = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblMaxError = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblMaxErrorTitle = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.detailsPrint = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.lblAccuracyMsg = New System.Windows.Forms.Label
        Me.fraPrint.SuspendLayout()
        CType(Me.imgPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraBack.SuspendLayout()
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shape1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFlowRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFlowRateTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFlowVelocity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFlowVelocityTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaxError, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaxErrorTitle, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.fraPrint.TabIndex = 61
        '
        'lblPrint
        '
        Me.lblPrint.BackColor = System.Drawing.Color.Transparent
        Me.lblPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrint.Location = New System.Drawing.Point(0, 24)
        Me.lblPrint.Name = "lblPrint"
        Me.lblPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrint.Size = New System.Drawing.Size(57, 33)
        Me.lblPrint.TabIndex = 62
        Me.lblPrint.Text = "Print table"
        Me.lblPrint.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgPrint
        '
        Me.imgPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgPrint.Image = CType(resources.GetObject("imgPrint.Image"), System.Drawing.Image)
        Me.imgPrint.Location = New System.Drawing.Point(16, 0)
        Me.imgPrint.Name = "imgPrint"
        Me.imgPrint.Size = New System.Drawing.Size(24, 24)
        Me.imgPrint.TabIndex = 63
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
        Me.fraBack.TabIndex = 59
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
        Me.lblBack.TabIndex = 60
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
        Me.imgBack.TabIndex = 61
        Me.imgBack.TabStop = False
        '
        'cmbQfunction
        '
        Me.cmbQfunction.BackColor = System.Drawing.SystemColors.Window
        Me.cmbQfunction.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbQfunction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbQfunction.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbQfunction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbQfunction.Items.AddRange(New Object() {"Linear", "Exponential", "Logarithmic"})
        Me.cmbQfunction.Location = New System.Drawing.Point(248, 356)
        Me.cmbQfunction.Name = "cmbQfunction"
        Me.cmbQfunction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbQfunction.Size = New System.Drawing.Size(425, 24)
        Me.cmbQfunction.TabIndex = 35
        '
        'printDialog
        '
        Me.printDialog.AllowPrintToFile = False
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
        'lblSubTitle_Selected
        '
        Me.lblSubTitle_Selected.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTitle_Selected.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSubTitle_Selected.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitle_Selected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSubTitle_Selected.Location = New System.Drawing.Point(7, 111)
        Me.lblSubTitle_Selected.Name = "lblSubTitle_Selected"
        Me.lblSubTitle_Selected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSubTitle_Selected.Size = New System.Drawing.Size(375, 25)
        Me.lblSubTitle_Selected.TabIndex = 58
        Me.lblSubTitle_Selected.Text = "Selected flow range"
        '
        'lblSubTitle_Min
        '
        Me.lblSubTitle_Min.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTitle_Min.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSubTitle_Min.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitle_Min.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSubTitle_Min.Location = New System.Drawing.Point(400, 108)
        Me.lblSubTitle_Min.Name = "lblSubTitle_Min"
        Me.lblSubTitle_Min.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSubTitle_Min.Size = New System.Drawing.Size(375, 25)
        Me.lblSubTitle_Min.TabIndex = 57
        Me.lblSubTitle_Min.Text = "Minimum flow range"
        '
        'lblSubTitle_Max
        '
        Me.lblSubTitle_Max.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTitle_Max.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSubTitle_Max.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitle_Max.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSubTitle_Max.Location = New System.Drawing.Point(400, 248)
        Me.lblSubTitle_Max.Name = "lblSubTitle_Max"
        Me.lblSubTitle_Max.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSubTitle_Max.Size = New System.Drawing.Size(375, 25)
        Me.lblSubTitle_Max.TabIndex = 56
        Me.lblSubTitle_Max.Text = "Maximum flow velocity"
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
        Me.lblTitle.Size = New System.Drawing.Size(507, 32)
        Me.lblTitle.TabIndex = 55
        Me.lblTitle.Text = "Calculations on MAG6000 DI 0 sensor"
        '
        'Line3
        '
        Me.Line3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line3.Location = New System.Drawing.Point(400, 324)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(376, 1)
        Me.Line3.TabIndex = 63
        '
        '_lblFlowRateTitle_2
        '
        Me._lblFlowRateTitle_2.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRateTitle_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRateTitle_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRateTitle_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRateTitle.SetIndex(Me._lblFlowRateTitle_2, CType(2, Short))
        Me._lblFlowRateTitle_2.Location = New System.Drawing.Point(402, 274)
        Me._lblFlowRateTitle_2.Name = "_lblFlowRateTitle_2"
        Me._lblFlowRateTitle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRateTitle_2.Size = New System.Drawing.Size(109, 49)
        Me._lblFlowRateTitle_2.TabIndex = 54
        Me._lblFlowRateTitle_2.Text = "Flowrate:"
        Me._lblFlowRateTitle_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_12
        '
        Me._lblMaxError_12.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_12, CType(12, Short))
        Me._lblMaxError_12.Location = New System.Drawing.Point(656, 328)
        Me._lblMaxError_12.Name = "_lblMaxError_12"
        Me._lblMaxError_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_12.Size = New System.Drawing.Size(113, 17)
        Me._lblMaxError_12.TabIndex = 53
        Me._lblMaxError_12.Text = "0"
        Me._lblMaxError_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_12
        '
        Me._lblFlowVelocity_12.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_12, CType(12, Short))
        Me._lblFlowVelocity_12.Location = New System.Drawing.Point(520, 328)
        Me._lblFlowVelocity_12.Name = "_lblFlowVelocity_12"
        Me._lblFlowVelocity_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_12.Size = New System.Drawing.Size(121, 17)
        Me._lblFlowVelocity_12.TabIndex = 52
        Me._lblFlowVelocity_12.Text = "0"
        Me._lblFlowVelocity_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_6
        '
        Me._Shape1_6.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_6, CType(6, Short))
        Me._Shape1_6.Location = New System.Drawing.Point(648, 272)
        Me._Shape1_6.Name = "_Shape1_6"
        Me._Shape1_6.Size = New System.Drawing.Size(129, 75)
        Me._Shape1_6.TabIndex = 64
        '
        '_lblMaxErrorTitle_2
        '
        Me._lblMaxErrorTitle_2.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxErrorTitle_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxErrorTitle_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxErrorTitle_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxErrorTitle.SetIndex(Me._lblMaxErrorTitle_2, CType(2, Short))
        Me._lblMaxErrorTitle_2.Location = New System.Drawing.Point(650, 274)
        Me._lblMaxErrorTitle_2.Name = "_lblMaxErrorTitle_2"
        Me._lblMaxErrorTitle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxErrorTitle_2.Size = New System.Drawing.Size(125, 49)
        Me._lblMaxErrorTitle_2.TabIndex = 51
        Me._lblMaxErrorTitle_2.Text = "Max. error:"
        Me._lblMaxErrorTitle_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_5
        '
        Me._Shape1_5.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_5, CType(5, Short))
        Me._Shape1_5.Location = New System.Drawing.Point(512, 272)
        Me._Shape1_5.Name = "_Shape1_5"
        Me._Shape1_5.Size = New System.Drawing.Size(137, 75)
        Me._Shape1_5.TabIndex = 65
        '
        '_lblFlowVelocityTitle_2
        '
        Me._lblFlowVelocityTitle_2.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocityTitle_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocityTitle_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocityTitle_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocityTitle.SetIndex(Me._lblFlowVelocityTitle_2, CType(2, Short))
        Me._lblFlowVelocityTitle_2.Location = New System.Drawing.Point(514, 274)
        Me._lblFlowVelocityTitle_2.Name = "_lblFlowVelocityTitle_2"
        Me._lblFlowVelocityTitle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocityTitle_2.Size = New System.Drawing.Size(133, 49)
        Me._lblFlowVelocityTitle_2.TabIndex = 50
        Me._lblFlowVelocityTitle_2.Text = "Flow velocity:"
        Me._lblFlowVelocityTitle_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_12
        '
        Me._lblFlowRate_12.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_12, CType(12, Short))
        Me._lblFlowRate_12.Location = New System.Drawing.Point(408, 328)
        Me._lblFlowRate_12.Name = "_lblFlowRate_12"
        Me._lblFlowRate_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_12.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_12.TabIndex = 49
        Me._lblFlowRate_12.Text = "0"
        Me._lblFlowRate_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_4
        '
        Me._Shape1_4.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_4, CType(4, Short))
        Me._Shape1_4.Location = New System.Drawing.Point(400, 272)
        Me._Shape1_4.Name = "_Shape1_4"
        Me._Shape1_4.Size = New System.Drawing.Size(113, 75)
        Me._Shape1_4.TabIndex = 66
        '
        '_Shape1_3
        '
        Me._Shape1_3.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_3, CType(3, Short))
        Me._Shape1_3.Location = New System.Drawing.Point(400, 136)
        Me._Shape1_3.Name = "_Shape1_3"
        Me._Shape1_3.Size = New System.Drawing.Size(113, 107)
        Me._Shape1_3.TabIndex = 67
        '
        '_lblFlowRate_11
        '
        Me._lblFlowRate_11.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_11, CType(11, Short))
        Me._lblFlowRate_11.Location = New System.Drawing.Point(408, 224)
        Me._lblFlowRate_11.Name = "_lblFlowRate_11"
        Me._lblFlowRate_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_11.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_11.TabIndex = 48
        Me._lblFlowRate_11.Text = "0"
        Me._lblFlowRate_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_10
        '
        Me._lblFlowRate_10.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_10, CType(10, Short))
        Me._lblFlowRate_10.Location = New System.Drawing.Point(408, 208)
        Me._lblFlowRate_10.Name = "_lblFlowRate_10"
        Me._lblFlowRate_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_10.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_10.TabIndex = 47
        Me._lblFlowRate_10.Text = "0"
        Me._lblFlowRate_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_9
        '
        Me._lblFlowRate_9.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_9, CType(9, Short))
        Me._lblFlowRate_9.Location = New System.Drawing.Point(408, 192)
        Me._lblFlowRate_9.Name = "_lblFlowRate_9"
        Me._lblFlowRate_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_9.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_9.TabIndex = 46
        Me._lblFlowRate_9.Text = "0"
        Me._lblFlowRate_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocityTitle_1
        '
        Me._lblFlowVelocityTitle_1.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocityTitle_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocityTitle_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocityTitle_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocityTitle.SetIndex(Me._lblFlowVelocityTitle_1, CType(1, Short))
        Me._lblFlowVelocityTitle_1.Location = New System.Drawing.Point(514, 138)
        Me._lblFlowVelocityTitle_1.Name = "_lblFlowVelocityTitle_1"
        Me._lblFlowVelocityTitle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocityTitle_1.Size = New System.Drawing.Size(133, 49)
        Me._lblFlowVelocityTitle_1.TabIndex = 45
        Me._lblFlowVelocityTitle_1.Text = "Flow velocity:"
        Me._lblFlowVelocityTitle_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_2
        '
        Me._Shape1_2.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_2, CType(2, Short))
        Me._Shape1_2.Location = New System.Drawing.Point(512, 136)
        Me._Shape1_2.Name = "_Shape1_2"
        Me._Shape1_2.Size = New System.Drawing.Size(137, 107)
        Me._Shape1_2.TabIndex = 68
        '
        '_lblMaxErrorTitle_1
        '
        Me._lblMaxErrorTitle_1.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxErrorTitle_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxErrorTitle_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxErrorTitle_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxErrorTitle.SetIndex(Me._lblMaxErrorTitle_1, CType(1, Short))
        Me._lblMaxErrorTitle_1.Location = New System.Drawing.Point(650, 138)
        Me._lblMaxErrorTitle_1.Name = "_lblMaxErrorTitle_1"
        Me._lblMaxErrorTitle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxErrorTitle_1.Size = New System.Drawing.Size(125, 49)
        Me._lblMaxErrorTitle_1.TabIndex = 44
        Me._lblMaxErrorTitle_1.Text = "Max. error:"
        Me._lblMaxErrorTitle_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_0
        '
        Me._Shape1_0.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_0, CType(0, Short))
        Me._Shape1_0.Location = New System.Drawing.Point(648, 136)
        Me._Shape1_0.Name = "_Shape1_0"
        Me._Shape1_0.Size = New System.Drawing.Size(129, 107)
        Me._Shape1_0.TabIndex = 69
        '
        '_lblFlowVelocity_11
        '
        Me._lblFlowVelocity_11.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_11, CType(11, Short))
        Me._lblFlowVelocity_11.Location = New System.Drawing.Point(520, 224)
        Me._lblFlowVelocity_11.Name = "_lblFlowVelocity_11"
        Me._lblFlowVelocity_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_11.Size = New System.Drawing.Size(121, 17)
        Me._lblFlowVelocity_11.TabIndex = 43
        Me._lblFlowVelocity_11.Text = "0"
        Me._lblFlowVelocity_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_10
        '
        Me._lblFlowVelocity_10.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_10, CType(10, Short))
        Me._lblFlowVelocity_10.Location = New System.Drawing.Point(520, 208)
        Me._lblFlowVelocity_10.Name = "_lblFlowVelocity_10"
        Me._lblFlowVelocity_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_10.Size = New System.Drawing.Size(121, 17)
        Me._lblFlowVelocity_10.TabIndex = 42
        Me._lblFlowVelocity_10.Text = "0"
        Me._lblFlowVelocity_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_9
        '
        Me._lblFlowVelocity_9.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_9, CType(9, Short))
        Me._lblFlowVelocity_9.Location = New System.Drawing.Point(520, 192)
        Me._lblFlowVelocity_9.Name = "_lblFlowVelocity_9"
        Me._lblFlowVelocity_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_9.Size = New System.Drawing.Size(121, 17)
        Me._lblFlowVelocity_9.TabIndex = 41
        Me._lblFlowVelocity_9.Text = "0"
        Me._lblFlowVelocity_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_11
        '
        Me._lblMaxError_11.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_11, CType(11, Short))
        Me._lblMaxError_11.Location = New System.Drawing.Point(656, 224)
        Me._lblMaxError_11.Name = "_lblMaxError_11"
        Me._lblMaxError_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_11.Size = New System.Drawing.Size(113, 17)
        Me._lblMaxError_11.TabIndex = 40
        Me._lblMaxError_11.Text = "0"
        Me._lblMaxError_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_10
        '
        Me._lblMaxError_10.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_10, CType(10, Short))
        Me._lblMaxError_10.Location = New System.Drawing.Point(656, 208)
        Me._lblMaxError_10.Name = "_lblMaxError_10"
        Me._lblMaxError_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_10.Size = New System.Drawing.Size(113, 17)
        Me._lblMaxError_10.TabIndex = 39
        Me._lblMaxError_10.Text = "0"
        Me._lblMaxError_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_9
        '
        Me._lblMaxError_9.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_9, CType(9, Short))
        Me._lblMaxError_9.Location = New System.Drawing.Point(656, 192)
        Me._lblMaxError_9.Name = "_lblMaxError_9"
        Me._lblMaxError_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_9.Size = New System.Drawing.Size(113, 17)
        Me._lblMaxError_9.TabIndex = 38
        Me._lblMaxError_9.Text = "0"
        Me._lblMaxError_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRateTitle_1
        '
        Me._lblFlowRateTitle_1.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRateTitle_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRateTitle_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRateTitle_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRateTitle.SetIndex(Me._lblFlowRateTitle_1, CType(1, Short))
        Me._lblFlowRateTitle_1.Location = New System.Drawing.Point(402, 138)
        Me._lblFlowRateTitle_1.Name = "_lblFlowRateTitle_1"
        Me._lblFlowRateTitle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRateTitle_1.Size = New System.Drawing.Size(109, 49)
        Me._lblFlowRateTitle_1.TabIndex = 37
        Me._lblFlowRateTitle_1.Text = "Flowrate:"
        Me._lblFlowRateTitle_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line2.Location = New System.Drawing.Point(400, 188)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(376, 1)
        Me.Line2.TabIndex = 70
        '
        'lblQfunction
        '
        Me.lblQfunction.AutoSize = True
        Me.lblQfunction.BackColor = System.Drawing.Color.Transparent
        Me.lblQfunction.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblQfunction.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQfunction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQfunction.Location = New System.Drawing.Point(8, 359)
        Me.lblQfunction.Name = "lblQfunction"
        Me.lblQfunction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblQfunction.Size = New System.Drawing.Size(146, 16)
        Me.lblQfunction.TabIndex = 36
        Me.lblQfunction.Text = "Select flowrate function:"
        '
        'lblHigh_Velocity
        '
        Me.lblHigh_Velocity.BackColor = System.Drawing.Color.Transparent
        Me.lblHigh_Velocity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHigh_Velocity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHigh_Velocity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHigh_Velocity.Location = New System.Drawing.Point(464, 432)
        Me.lblHigh_Velocity.Name = "lblHigh_Velocity"
        Me.lblHigh_Velocity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHigh_Velocity.Size = New System.Drawing.Size(305, 73)
        Me.lblHigh_Velocity.TabIndex = 34
        Me.lblHigh_Velocity.Text = "Flow Velocities above 10 m/s are not recommended. Flow Velocities above 12 m/s wil" & _
            "l result in unstable measurements."
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.Location = New System.Drawing.Point(8, 188)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(376, 1)
        Me.Line1.TabIndex = 71
        '
        '_lblFlowRateTitle_0
        '
        Me._lblFlowRateTitle_0.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRateTitle_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRateTitle_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRateTitle_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRateTitle.SetIndex(Me._lblFlowRateTitle_0, CType(0, Short))
        Me._lblFlowRateTitle_0.Location = New System.Drawing.Point(10, 138)
        Me._lblFlowRateTitle_0.Name = "_lblFlowRateTitle_0"
        Me._lblFlowRateTitle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRateTitle_0.Size = New System.Drawing.Size(109, 49)
        Me._lblFlowRateTitle_0.TabIndex = 33
        Me._lblFlowRateTitle_0.Text = "Flowrate:"
        Me._lblFlowRateTitle_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblDataUsedCol_1
        '
        Me._lblDataUsedCol_1.BackColor = System.Drawing.Color.Transparent
        Me._lblDataUsedCol_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDataUsedCol_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDataUsedCol_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_1, CType(1, Short))
        Me._lblDataUsedCol_1.Location = New System.Drawing.Point(248, 432)
        Me._lblDataUsedCol_1.Name = "_lblDataUsedCol_1"
        Me._lblDataUsedCol_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDataUsedCol_1.Size = New System.Drawing.Size(209, 73)
        Me._lblDataUsedCol_1.TabIndex = 4
        Me._lblDataUsedCol_1.Text = "XXXXXXX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAG1100 Ceramic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000 kg/h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "000 kg/h"
        '
        '_lblDataUsedCol_0
        '
        Me._lblDataUsedCol_0.BackColor = System.Drawing.Color.Transparent
        Me._lblDataUsedCol_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblDataUsedCol_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblDataUsedCol_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsedCol.SetIndex(Me._lblDataUsedCol_0, CType(0, Short))
        Me._lblDataUsedCol_0.Location = New System.Drawing.Point(8, 432)
        Me._lblDataUsedCol_0.Name = "_lblDataUsedCol_0"
        Me._lblDataUsedCol_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblDataUsedCol_0.Size = New System.Drawing.Size(241, 73)
        Me._lblDataUsedCol_0.TabIndex = 3
        Me._lblDataUsedCol_0.Text = "Liquid Name:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sensor Choice:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimum flow rate:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum" & _
            " flow rate:"
        '
        'lblDataUsed
        '
        Me.lblDataUsed.BackColor = System.Drawing.Color.Transparent
        Me.lblDataUsed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDataUsed.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataUsed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDataUsed.Location = New System.Drawing.Point(8, 416)
        Me.lblDataUsed.Name = "lblDataUsed"
        Me.lblDataUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDataUsed.Size = New System.Drawing.Size(617, 17)
        Me.lblDataUsed.TabIndex = 2
        Me.lblDataUsed.Text = "The following data are used for the calculation:"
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
        Me.lblCopyright.TabIndex = 5
        Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype are registra" & _
            "ted trademarks of Siemens AG. All rights reserved."
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblMaxError_6
        '
        Me._lblMaxError_6.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_6, CType(6, Short))
        Me._lblMaxError_6.Location = New System.Drawing.Point(296, 288)
        Me._lblMaxError_6.Name = "_lblMaxError_6"
        Me._lblMaxError_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_6.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_6.TabIndex = 30
        Me._lblMaxError_6.Text = "0"
        Me._lblMaxError_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_5
        '
        Me._lblMaxError_5.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_5, CType(5, Short))
        Me._lblMaxError_5.Location = New System.Drawing.Point(296, 272)
        Me._lblMaxError_5.Name = "_lblMaxError_5"
        Me._lblMaxError_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_5.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_5.TabIndex = 29
        Me._lblMaxError_5.Text = "0"
        Me._lblMaxError_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_4
        '
        Me._lblMaxError_4.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_4, CType(4, Short))
        Me._lblMaxError_4.Location = New System.Drawing.Point(296, 256)
        Me._lblMaxError_4.Name = "_lblMaxError_4"
        Me._lblMaxError_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_4.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_4.TabIndex = 28
        Me._lblMaxError_4.Text = "0"
        Me._lblMaxError_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_3
        '
        Me._lblMaxError_3.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_3, CType(3, Short))
        Me._lblMaxError_3.Location = New System.Drawing.Point(296, 240)
        Me._lblMaxError_3.Name = "_lblMaxError_3"
        Me._lblMaxError_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_3.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_3.TabIndex = 27
        Me._lblMaxError_3.Text = "0"
        Me._lblMaxError_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_2
        '
        Me._lblMaxError_2.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_2, CType(2, Short))
        Me._lblMaxError_2.Location = New System.Drawing.Point(296, 224)
        Me._lblMaxError_2.Name = "_lblMaxError_2"
        Me._lblMaxError_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_2.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_2.TabIndex = 26
        Me._lblMaxError_2.Text = "0"
        Me._lblMaxError_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_1
        '
        Me._lblMaxError_1.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_1, CType(1, Short))
        Me._lblMaxError_1.Location = New System.Drawing.Point(296, 208)
        Me._lblMaxError_1.Name = "_lblMaxError_1"
        Me._lblMaxError_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_1.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_1.TabIndex = 25
        Me._lblMaxError_1.Text = "0"
        Me._lblMaxError_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblMaxError_0
        '
        Me._lblMaxError_0.BackColor = System.Drawing.Color.Transparent
        Me._lblMaxError_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxError_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxError_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxError.SetIndex(Me._lblMaxError_0, CType(0, Short))
        Me._lblMaxError_0.Location = New System.Drawing.Point(296, 192)
        Me._lblMaxError_0.Name = "_lblMaxError_0"
        Me._lblMaxError_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxError_0.Size = New System.Drawing.Size(81, 17)
        Me._lblMaxError_0.TabIndex = 24
        Me._lblMaxError_0.Text = "0"
        Me._lblMaxError_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_6
        '
        Me._lblFlowVelocity_6.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_6, CType(6, Short))
        Me._lblFlowVelocity_6.Location = New System.Drawing.Point(176, 288)
        Me._lblFlowVelocity_6.Name = "_lblFlowVelocity_6"
        Me._lblFlowVelocity_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_6.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_6.TabIndex = 21
        Me._lblFlowVelocity_6.Text = "0"
        Me._lblFlowVelocity_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_5
        '
        Me._lblFlowVelocity_5.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_5, CType(5, Short))
        Me._lblFlowVelocity_5.Location = New System.Drawing.Point(176, 272)
        Me._lblFlowVelocity_5.Name = "_lblFlowVelocity_5"
        Me._lblFlowVelocity_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_5.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_5.TabIndex = 20
        Me._lblFlowVelocity_5.Text = "0"
        Me._lblFlowVelocity_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_4
        '
        Me._lblFlowVelocity_4.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_4, CType(4, Short))
        Me._lblFlowVelocity_4.Location = New System.Drawing.Point(176, 256)
        Me._lblFlowVelocity_4.Name = "_lblFlowVelocity_4"
        Me._lblFlowVelocity_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_4.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_4.TabIndex = 19
        Me._lblFlowVelocity_4.Text = "0"
        Me._lblFlowVelocity_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_3
        '
        Me._lblFlowVelocity_3.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_3, CType(3, Short))
        Me._lblFlowVelocity_3.Location = New System.Drawing.Point(176, 240)
        Me._lblFlowVelocity_3.Name = "_lblFlowVelocity_3"
        Me._lblFlowVelocity_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_3.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_3.TabIndex = 18
        Me._lblFlowVelocity_3.Text = "0"
        Me._lblFlowVelocity_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_2
        '
        Me._lblFlowVelocity_2.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_2, CType(2, Short))
        Me._lblFlowVelocity_2.Location = New System.Drawing.Point(176, 224)
        Me._lblFlowVelocity_2.Name = "_lblFlowVelocity_2"
        Me._lblFlowVelocity_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_2.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_2.TabIndex = 17
        Me._lblFlowVelocity_2.Text = "0"
        Me._lblFlowVelocity_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_1
        '
        Me._lblFlowVelocity_1.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_1, CType(1, Short))
        Me._lblFlowVelocity_1.Location = New System.Drawing.Point(176, 208)
        Me._lblFlowVelocity_1.Name = "_lblFlowVelocity_1"
        Me._lblFlowVelocity_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_1.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_1.TabIndex = 16
        Me._lblFlowVelocity_1.Text = "0"
        Me._lblFlowVelocity_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowVelocity_0
        '
        Me._lblFlowVelocity_0.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocity_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocity_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocity_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocity.SetIndex(Me._lblFlowVelocity_0, CType(0, Short))
        Me._lblFlowVelocity_0.Location = New System.Drawing.Point(176, 192)
        Me._lblFlowVelocity_0.Name = "_lblFlowVelocity_0"
        Me._lblFlowVelocity_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocity_0.Size = New System.Drawing.Size(73, 17)
        Me._lblFlowVelocity_0.TabIndex = 15
        Me._lblFlowVelocity_0.Text = "0"
        Me._lblFlowVelocity_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_9
        '
        Me._Shape1_9.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_9, CType(9, Short))
        Me._Shape1_9.Location = New System.Drawing.Point(256, 136)
        Me._Shape1_9.Name = "_Shape1_9"
        Me._Shape1_9.Size = New System.Drawing.Size(129, 170)
        Me._Shape1_9.TabIndex = 72
        '
        '_lblMaxErrorTitle_0
        '
        Me._lblMaxErrorTitle_0.BackColor = System.Drawing.Color.White
        Me._lblMaxErrorTitle_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblMaxErrorTitle_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblMaxErrorTitle_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaxErrorTitle.SetIndex(Me._lblMaxErrorTitle_0, CType(0, Short))
        Me._lblMaxErrorTitle_0.Location = New System.Drawing.Point(258, 138)
        Me._lblMaxErrorTitle_0.Name = "_lblMaxErrorTitle_0"
        Me._lblMaxErrorTitle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblMaxErrorTitle_0.Size = New System.Drawing.Size(125, 49)
        Me._lblMaxErrorTitle_0.TabIndex = 1
        Me._lblMaxErrorTitle_0.Text = "Max. error:"
        Me._lblMaxErrorTitle_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_7
        '
        Me._Shape1_7.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_7, CType(7, Short))
        Me._Shape1_7.Location = New System.Drawing.Point(120, 136)
        Me._Shape1_7.Name = "_Shape1_7"
        Me._Shape1_7.Size = New System.Drawing.Size(137, 170)
        Me._Shape1_7.TabIndex = 73
        '
        '_lblFlowVelocityTitle_0
        '
        Me._lblFlowVelocityTitle_0.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowVelocityTitle_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowVelocityTitle_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowVelocityTitle_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowVelocityTitle.SetIndex(Me._lblFlowVelocityTitle_0, CType(0, Short))
        Me._lblFlowVelocityTitle_0.Location = New System.Drawing.Point(122, 138)
        Me._lblFlowVelocityTitle_0.Name = "_lblFlowVelocityTitle_0"
        Me._lblFlowVelocityTitle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowVelocityTitle_0.Size = New System.Drawing.Size(133, 49)
        Me._lblFlowVelocityTitle_0.TabIndex = 0
        Me._lblFlowVelocityTitle_0.Text = "Flow velocity:"
        Me._lblFlowVelocityTitle_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_6
        '
        Me._lblFlowRate_6.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_6, CType(6, Short))
        Me._lblFlowRate_6.Location = New System.Drawing.Point(16, 288)
        Me._lblFlowRate_6.Name = "_lblFlowRate_6"
        Me._lblFlowRate_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_6.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_6.TabIndex = 12
        Me._lblFlowRate_6.Text = "0"
        Me._lblFlowRate_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_5
        '
        Me._lblFlowRate_5.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_5, CType(5, Short))
        Me._lblFlowRate_5.Location = New System.Drawing.Point(16, 272)
        Me._lblFlowRate_5.Name = "_lblFlowRate_5"
        Me._lblFlowRate_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_5.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_5.TabIndex = 11
        Me._lblFlowRate_5.Text = "0"
        Me._lblFlowRate_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_4
        '
        Me._lblFlowRate_4.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_4, CType(4, Short))
        Me._lblFlowRate_4.Location = New System.Drawing.Point(16, 256)
        Me._lblFlowRate_4.Name = "_lblFlowRate_4"
        Me._lblFlowRate_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_4.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_4.TabIndex = 10
        Me._lblFlowRate_4.Text = "0"
        Me._lblFlowRate_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_3
        '
        Me._lblFlowRate_3.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_3, CType(3, Short))
        Me._lblFlowRate_3.Location = New System.Drawing.Point(16, 240)
        Me._lblFlowRate_3.Name = "_lblFlowRate_3"
        Me._lblFlowRate_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_3.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_3.TabIndex = 9
        Me._lblFlowRate_3.Text = "0"
        Me._lblFlowRate_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_2
        '
        Me._lblFlowRate_2.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_2, CType(2, Short))
        Me._lblFlowRate_2.Location = New System.Drawing.Point(16, 224)
        Me._lblFlowRate_2.Name = "_lblFlowRate_2"
        Me._lblFlowRate_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_2.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_2.TabIndex = 8
        Me._lblFlowRate_2.Text = "0"
        Me._lblFlowRate_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_1
        '
        Me._lblFlowRate_1.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_1, CType(1, Short))
        Me._lblFlowRate_1.Location = New System.Drawing.Point(16, 208)
        Me._lblFlowRate_1.Name = "_lblFlowRate_1"
        Me._lblFlowRate_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_1.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_1.TabIndex = 7
        Me._lblFlowRate_1.Text = "0"
        Me._lblFlowRate_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_lblFlowRate_0
        '
        Me._lblFlowRate_0.BackColor = System.Drawing.Color.Transparent
        Me._lblFlowRate_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblFlowRate_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblFlowRate_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFlowRate.SetIndex(Me._lblFlowRate_0, CType(0, Short))
        Me._lblFlowRate_0.Location = New System.Drawing.Point(16, 192)
        Me._lblFlowRate_0.Name = "_lblFlowRate_0"
        Me._lblFlowRate_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblFlowRate_0.Size = New System.Drawing.Size(97, 17)
        Me._lblFlowRate_0.TabIndex = 6
        Me._lblFlowRate_0.Text = "0"
        Me._lblFlowRate_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Shape1_1
        '
        Me._Shape1_1.BackColor = System.Drawing.Color.Transparent
        Me._Shape1_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Shape1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.SetIndex(Me._Shape1_1, CType(1, Short))
        Me._Shape1_1.Location = New System.Drawing.Point(8, 136)
        Me._Shape1_1.Name = "_Shape1_1"
        Me._Shape1_1.Size = New System.Drawing.Size(113, 170)
        Me._Shape1_1.TabIndex = 74
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'lblAccuracyMsg
        '
        Me.lblAccuracyMsg.AutoSize = True
        Me.lblAccuracyMsg.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblAccuracyMsg.Location = New System.Drawing.Point(8, 387)
        Me.lblAccuracyMsg.Name = "lblAccuracyMsg"
        Me.lblAccuracyMsg.Size = New System.Drawing.Size(88, 16)
        Me.lblAccuracyMsg.TabIndex = 75
        Me.lblAccuracyMsg.Text = "AccuracyMsg"
        Me.lblAccuracyMsg.Visible = False
        '
        'frmMAGPressDrop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 545)
        Me.Controls.Add(Me.lblAccuracyMsg)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.fraPrint)
        Me.Controls.Add(Me.fraBack)
        Me.Controls.Add(Me.cmbQfunction)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.lblSubTitle_Selected)
        Me.Controls.Add(Me.lblSubTitle_Min)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me._lblFlowRateTitle_2)
        Me.Controls.Add(Me._lblMaxError_12)
        Me.Controls.Add(Me._lblFlowVelocity_12)
        Me.Controls.Add(Me._lblMaxErrorTitle_2)
        Me.Controls.Add(Me._lblFlowVelocityTitle_2)
        Me.Controls.Add(Me._lblFlowRate_12)
        Me.Controls.Add(Me._Shape1_4)
        Me.Controls.Add(Me._lblFlowRate_11)
        Me.Controls.Add(Me._lblFlowRate_10)
        Me.Controls.Add(Me._lblFlowRate_9)
        Me.Controls.Add(Me._lblFlowVelocityTitle_1)
        Me.Controls.Add(Me._lblMaxErrorTitle_1)
        Me.Controls.Add(Me._lblFlowVelocity_11)
        Me.Controls.Add(Me._lblFlowVelocity_10)
        Me.Controls.Add(Me._lblFlowVelocity_9)
        Me.Controls.Add(Me._lblMaxError_11)
        Me.Controls.Add(Me._lblMaxError_10)
        Me.Controls.Add(Me._lblMaxError_9)
        Me.Controls.Add(Me._lblFlowRateTitle_1)
        Me.Controls.Add(Me.lblQfunction)
        Me.Controls.Add(Me.lblHigh_Velocity)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me._lblFlowRateTitle_0)
        Me.Controls.Add(Me._lblDataUsedCol_1)
        Me.Controls.Add(Me._lblDataUsedCol_0)
        Me.Controls.Add(Me.lblDataUsed)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me._lblMaxError_6)
        Me.Controls.Add(Me._lblMaxError_5)
        Me.Controls.Add(Me._lblMaxError_4)
        Me.Controls.Add(Me._lblMaxError_3)
        Me.Controls.Add(Me._lblMaxError_2)
        Me.Controls.Add(Me._lblMaxError_1)
        Me.Controls.Add(Me._lblMaxError_0)
        Me.Controls.Add(Me._lblFlowVelocity_6)
        Me.Controls.Add(Me._lblFlowVelocity_5)
        Me.Controls.Add(Me._lblFlowVelocity_4)
        Me.Controls.Add(Me._lblFlowVelocity_3)
        Me.Controls.Add(Me._lblFlowVelocity_2)
        Me.Controls.Add(Me._lblFlowVelocity_1)
        Me.Controls.Add(Me._lblFlowVelocity_0)
        Me.Controls.Add(Me._lblMaxErrorTitle_0)
        Me.Controls.Add(Me._lblFlowVelocityTitle_0)
        Me.Controls.Add(Me._lblFlowRate_6)
        Me.Controls.Add(Me._lblFlowRate_5)
        Me.Controls.Add(Me._lblFlowRate_4)
        Me.Controls.Add(Me._lblFlowRate_3)
        Me.Controls.Add(Me._lblFlowRate_2)
        Me.Controls.Add(Me._lblFlowRate_1)
        Me.Controls.Add(Me._lblFlowRate_0)
        Me.Controls.Add(Me._Shape1_1)
        Me.Controls.Add(Me._Shape1_7)
        Me.Controls.Add(Me._Shape1_3)
        Me.Controls.Add(Me._Shape1_5)
        Me.Controls.Add(Me._Shape1_6)
        Me.Controls.Add(Me._Shape1_9)
        Me.Controls.Add(Me._Shape1_2)
        Me.Controls.Add(Me._Shape1_0)
        Me.Controls.Add(Me.lblSubTitle_Max)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "frmMAGPressDrop"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MAGFLO® Sizing Program - Siemens Process Instrumentation"
        Me.fraPrint.ResumeLayout(False)
        CType(Me.imgPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraBack.ResumeLayout(False)
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shape1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDataUsedCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFlowRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFlowRateTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFlowVelocity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFlowVelocityTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMaxError, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMaxErrorTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents detailsPrint As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents lblAccuracyMsg As System.Windows.Forms.Label
#End Region 
End Class
