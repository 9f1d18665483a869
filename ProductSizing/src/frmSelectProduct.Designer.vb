<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSelectProduct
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
	Public WithEvents lblMASSFLO_desc As System.Windows.Forms.Label
    Public WithEvents lblMAGFLO_desc As System.Windows.Forms.Label
    Public WithEvents imgMASS As System.Windows.Forms.PictureBox
    Public WithEvents imgMAG As System.Windows.Forms.PictureBox
    Public WithEvents lblLastUpdate As System.Windows.Forms.Label
    Public WithEvents imgLogo As System.Windows.Forms.PictureBox
    Public WithEvents _lblLanguage_1 As System.Windows.Forms.Label
    Public WithEvents _lblLanguage_0 As System.Windows.Forms.Label
    Public WithEvents imgIconClose As System.Windows.Forms.PictureBox
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblLanguage As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectProduct))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.lblMASSFLO_desc = New System.Windows.Forms.Label()
        Me.lblMAGFLO_desc = New System.Windows.Forms.Label()
        Me.imgMASS = New System.Windows.Forms.PictureBox()
        Me.imgMAG = New System.Windows.Forms.PictureBox()
        Me.lblLastUpdate = New System.Windows.Forms.Label()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me._lblLanguage_1 = New System.Windows.Forms.Label()
        Me._lblLanguage_0 = New System.Windows.Forms.Label()
        Me.imgIconClose = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblLanguage = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        CType(Me.imgMASS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIconClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMASSFLO_desc
        '
        Me.lblMASSFLO_desc.AutoSize = True
        Me.lblMASSFLO_desc.BackColor = System.Drawing.Color.Transparent
        Me.lblMASSFLO_desc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMASSFLO_desc.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMASSFLO_desc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMASSFLO_desc.Location = New System.Drawing.Point(240, 100)
        Me.lblMASSFLO_desc.MaximumSize = New System.Drawing.Size(225, 0)
        Me.lblMASSFLO_desc.Name = "lblMASSFLO_desc"
        Me.lblMASSFLO_desc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMASSFLO_desc.Size = New System.Drawing.Size(222, 32)
        Me.lblMASSFLO_desc.TabIndex = 5
        Me.lblMASSFLO_desc.Text = "Mass flowmeters measure flow direct in kg/h."
        '
        'lblMAGFLO_desc
        '
        Me.lblMAGFLO_desc.AutoSize = True
        Me.lblMAGFLO_desc.BackColor = System.Drawing.Color.Transparent
        Me.lblMAGFLO_desc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMAGFLO_desc.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblMAGFLO_desc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMAGFLO_desc.Location = New System.Drawing.Point(240, 196)
        Me.lblMAGFLO_desc.MaximumSize = New System.Drawing.Size(225, 0)
        Me.lblMAGFLO_desc.Name = "lblMAGFLO_desc"
        Me.lblMAGFLO_desc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMAGFLO_desc.Size = New System.Drawing.Size(222, 32)
        Me.lblMAGFLO_desc.TabIndex = 4
        Me.lblMAGFLO_desc.Text = "Electromagnetic flowmeters are used for all electrically conductive liquids."
        '
        'imgMASS
        '
        Me.imgMASS.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMASS.Image = My.Resources.Resources.massflosensor_small
        Me.imgMASS.Location = New System.Drawing.Point(14, 87)
        Me.imgMASS.Name = "imgMASS"
        Me.imgMASS.Size = New System.Drawing.Size(204, 148)
        Me.imgMASS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgMASS.TabIndex = 6
        Me.imgMASS.TabStop = False
        '
        'imgMAG
        '
        Me.imgMAG.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMAG.Image = My.Resources.Resources.magflosensor_small
        Me.imgMAG.Location = New System.Drawing.Point(471, 96)
        Me.imgMAG.Name = "imgMAG"
        Me.imgMAG.Size = New System.Drawing.Size(196, 131)
        Me.imgMAG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgMAG.TabIndex = 7
        Me.imgMAG.TabStop = False
        '
        'lblLastUpdate
        '
        Me.lblLastUpdate.AutoSize = True
        Me.lblLastUpdate.BackColor = System.Drawing.Color.Transparent
        Me.lblLastUpdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLastUpdate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLastUpdate.Location = New System.Drawing.Point(545, 256)
        Me.lblLastUpdate.Name = "lblLastUpdate"
        Me.lblLastUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLastUpdate.Size = New System.Drawing.Size(153, 14)
        Me.lblLastUpdate.TabIndex = 3
        Me.lblLastUpdate.Text = "Version: 0.0.000 (0000-00-00)"
        Me.lblLastUpdate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'imgLogo
        '
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(574, 8)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(100, 37)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLogo.TabIndex = 8
        Me.imgLogo.TabStop = False
        '
        '_lblLanguage_1
        '
        Me._lblLanguage_1.AutoSize = True
        Me._lblLanguage_1.BackColor = System.Drawing.Color.Transparent
        Me._lblLanguage_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lblLanguage_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLanguage_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLanguage.SetIndex(Me._lblLanguage_1, CType(1, Short))
        Me._lblLanguage_1.Location = New System.Drawing.Point(240, 168)
        Me._lblLanguage_1.Name = "_lblLanguage_1"
        Me._lblLanguage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLanguage_1.Size = New System.Drawing.Size(108, 22)
        Me._lblLanguage_1.TabIndex = 1
        Me._lblLanguage_1.Text = "MAGFLO®"
        '
        '_lblLanguage_0
        '
        Me._lblLanguage_0.AutoSize = True
        Me._lblLanguage_0.BackColor = System.Drawing.Color.Transparent
        Me._lblLanguage_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lblLanguage_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLanguage_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLanguage.SetIndex(Me._lblLanguage_0, CType(0, Short))
        Me._lblLanguage_0.Location = New System.Drawing.Point(240, 72)
        Me._lblLanguage_0.Name = "_lblLanguage_0"
        Me._lblLanguage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLanguage_0.Size = New System.Drawing.Size(119, 22)
        Me._lblLanguage_0.TabIndex = 0
        Me._lblLanguage_0.Text = "MASSFLO®"
        '
        'imgIconClose
        '
        Me.imgIconClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgIconClose.Image = CType(resources.GetObject("imgIconClose.Image"), System.Drawing.Image)
        Me.imgIconClose.Location = New System.Drawing.Point(680, 8)
        Me.imgIconClose.Name = "imgIconClose"
        Me.imgIconClose.Size = New System.Drawing.Size(19, 19)
        Me.imgIconClose.TabIndex = 9
        Me.imgIconClose.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.MaximumSize = New System.Drawing.Size(554, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(439, 34)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Please select a product family:"
        '
        'frmSelectProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(704, 279)
        Me.Controls.Add(Me.lblMAGFLO_desc)
        Me.Controls.Add(Me._lblLanguage_0)
        Me.Controls.Add(Me._lblLanguage_1)
        Me.Controls.Add(Me.lblMASSFLO_desc)
        Me.Controls.Add(Me.imgMASS)
        Me.Controls.Add(Me.imgMAG)
        Me.Controls.Add(Me.lblLastUpdate)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.imgIconClose)
        Me.Controls.Add(Me.lblTitle)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSelectProduct"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Sizing - Siemens Process Instrumentation"
        CType(Me.imgMASS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgMAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgIconClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
