<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmLanguage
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
	Public WithEvents VScroll1 As System.Windows.Forms.VScrollBar
	Public WithEvents imgMASS As System.Windows.Forms.PictureBox
	Public WithEvents imgMAG As System.Windows.Forms.PictureBox
	Public WithEvents lblLastUpdate As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents _lblLanguage_4 As System.Windows.Forms.Label
	Public WithEvents _lblLanguage_3 As System.Windows.Forms.Label
	Public WithEvents _lblLanguage_2 As System.Windows.Forms.Label
	Public WithEvents _lblLanguage_1 As System.Windows.Forms.Label
	Public WithEvents _lblLanguage_0 As System.Windows.Forms.Label
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents imgIconClose As System.Windows.Forms.PictureBox
	Public WithEvents lblLanguage As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLanguage))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.VScroll1 = New System.Windows.Forms.VScrollBar
        Me.imgMASS = New System.Windows.Forms.PictureBox
        Me.imgMAG = New System.Windows.Forms.PictureBox
        Me.lblLastUpdate = New System.Windows.Forms.Label
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me._lblLanguage_4 = New System.Windows.Forms.Label
        Me._lblLanguage_3 = New System.Windows.Forms.Label
        Me._lblLanguage_2 = New System.Windows.Forms.Label
        Me._lblLanguage_1 = New System.Windows.Forms.Label
        Me._lblLanguage_0 = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.imgIconClose = New System.Windows.Forms.PictureBox
        Me.lblLanguage = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblLoading = New System.Windows.Forms.Label
        CType(Me.imgMASS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgMAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIconClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VScroll1
        '
        Me.VScroll1.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScroll1.LargeChange = 1
        Me.VScroll1.Location = New System.Drawing.Point(416, 56)
        Me.VScroll1.Maximum = 32767
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(17, 193)
        Me.VScroll1.TabIndex = 7
        Me.VScroll1.TabStop = True
        Me.VScroll1.Visible = False
        '
        'imgMASS
        '
        Me.imgMASS.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMASS.Image = Global.ProductSizing.My.Resources.Resources.massflosensor_small
        Me.imgMASS.Location = New System.Drawing.Point(12, 56)
        Me.imgMASS.Name = "imgMASS"
        Me.imgMASS.Size = New System.Drawing.Size(200, 190)
        Me.imgMASS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgMASS.TabIndex = 8
        Me.imgMASS.TabStop = False
        '
        'imgMAG
        '
        Me.imgMAG.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgMAG.Image = Global.ProductSizing.My.Resources.Resources.magflosensor_small
        Me.imgMAG.Location = New System.Drawing.Point(473, 64)
        Me.imgMAG.Name = "imgMAG"
        Me.imgMAG.Size = New System.Drawing.Size(202, 179)
        Me.imgMAG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgMAG.TabIndex = 9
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
        Me.lblLastUpdate.TabIndex = 6
        Me.lblLastUpdate.Text = "Version: 0.0.000 (0000-00-00)"
        Me.lblLastUpdate.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'imgLogo
        '
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(574, 8)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(100, 37)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgLogo.TabIndex = 10
        Me.imgLogo.TabStop = False
        '
        '_lblLanguage_4
        '
        Me._lblLanguage_4.AutoSize = True
        Me._lblLanguage_4.BackColor = System.Drawing.Color.Transparent
        Me._lblLanguage_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lblLanguage_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLanguage_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLanguage.SetIndex(Me._lblLanguage_4, CType(4, Short))
        Me._lblLanguage_4.Location = New System.Drawing.Point(288, 224)
        Me._lblLanguage_4.Name = "_lblLanguage_4"
        Me._lblLanguage_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLanguage_4.Size = New System.Drawing.Size(80, 22)
        Me._lblLanguage_4.TabIndex = 4
        Me._lblLanguage_4.Text = "English"
        Me._lblLanguage_4.Visible = False
        '
        '_lblLanguage_3
        '
        Me._lblLanguage_3.AutoSize = True
        Me._lblLanguage_3.BackColor = System.Drawing.Color.Transparent
        Me._lblLanguage_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lblLanguage_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLanguage_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLanguage.SetIndex(Me._lblLanguage_3, CType(3, Short))
        Me._lblLanguage_3.Location = New System.Drawing.Point(288, 184)
        Me._lblLanguage_3.Name = "_lblLanguage_3"
        Me._lblLanguage_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLanguage_3.Size = New System.Drawing.Size(80, 22)
        Me._lblLanguage_3.TabIndex = 3
        Me._lblLanguage_3.Text = "English"
        Me._lblLanguage_3.Visible = False
        '
        '_lblLanguage_2
        '
        Me._lblLanguage_2.AutoSize = True
        Me._lblLanguage_2.BackColor = System.Drawing.Color.Transparent
        Me._lblLanguage_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lblLanguage_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLanguage_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLanguage.SetIndex(Me._lblLanguage_2, CType(2, Short))
        Me._lblLanguage_2.Location = New System.Drawing.Point(288, 144)
        Me._lblLanguage_2.Name = "_lblLanguage_2"
        Me._lblLanguage_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLanguage_2.Size = New System.Drawing.Size(80, 22)
        Me._lblLanguage_2.TabIndex = 2
        Me._lblLanguage_2.Text = "English"
        Me._lblLanguage_2.Visible = False
        '
        '_lblLanguage_1
        '
        Me._lblLanguage_1.AutoSize = True
        Me._lblLanguage_1.BackColor = System.Drawing.Color.Transparent
        Me._lblLanguage_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lblLanguage_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLanguage_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLanguage.SetIndex(Me._lblLanguage_1, CType(1, Short))
        Me._lblLanguage_1.Location = New System.Drawing.Point(288, 104)
        Me._lblLanguage_1.Name = "_lblLanguage_1"
        Me._lblLanguage_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLanguage_1.Size = New System.Drawing.Size(80, 22)
        Me._lblLanguage_1.TabIndex = 1
        Me._lblLanguage_1.Text = "English"
        Me._lblLanguage_1.Visible = False
        '
        '_lblLanguage_0
        '
        Me._lblLanguage_0.AutoSize = True
        Me._lblLanguage_0.BackColor = System.Drawing.Color.Transparent
        Me._lblLanguage_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me._lblLanguage_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblLanguage_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLanguage.SetIndex(Me._lblLanguage_0, CType(0, Short))
        Me._lblLanguage_0.Location = New System.Drawing.Point(288, 64)
        Me._lblLanguage_0.Name = "_lblLanguage_0"
        Me._lblLanguage_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLanguage_0.Size = New System.Drawing.Size(80, 22)
        Me._lblLanguage_0.TabIndex = 0
        Me._lblLanguage_0.Text = "English"
        Me._lblLanguage_0.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(492, 33)
        Me.lblTitle.TabIndex = 5
        Me.lblTitle.Text = "Please select a language:"
        '
        'imgIconClose
        '
        Me.imgIconClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgIconClose.Image = CType(resources.GetObject("imgIconClose.Image"), System.Drawing.Image)
        Me.imgIconClose.Location = New System.Drawing.Point(680, 8)
        Me.imgIconClose.Name = "imgIconClose"
        Me.imgIconClose.Size = New System.Drawing.Size(19, 19)
        Me.imgIconClose.TabIndex = 11
        Me.imgIconClose.TabStop = False
        '
        'lblLoading
        '
        Me.lblLoading.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoading.Enabled = False
        Me.lblLoading.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.Location = New System.Drawing.Point(238, 115)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(211, 69)
        Me.lblLoading.TabIndex = 12
        Me.lblLoading.Text = "Loading..."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'frmLanguage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(704, 279)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.imgMASS)
        Me.Controls.Add(Me.imgMAG)
        Me.Controls.Add(Me.lblLastUpdate)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me._lblLanguage_4)
        Me.Controls.Add(Me._lblLanguage_3)
        Me.Controls.Add(Me._lblLanguage_2)
        Me.Controls.Add(Me._lblLanguage_1)
        Me.Controls.Add(Me._lblLanguage_0)
        Me.Controls.Add(Me.imgIconClose)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmLanguage"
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
    Friend WithEvents lblLoading As System.Windows.Forms.Label
#End Region
End Class
