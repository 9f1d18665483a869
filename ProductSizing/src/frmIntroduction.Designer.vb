<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmIntroduction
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
	
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents txtIntroduction As System.Windows.Forms.TextBox
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIntroduction))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.fraBack = New System.Windows.Forms.Panel
        Me.imgBack = New System.Windows.Forms.PictureBox
        Me.lblBack = New System.Windows.Forms.Label
        Me.txtIntroduction = New System.Windows.Forms.TextBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblCopyright = New System.Windows.Forms.Label
        Me.fraBack.SuspendLayout()
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'fraBack
        '
        Me.fraBack.BackColor = System.Drawing.SystemColors.Window
        Me.fraBack.Controls.Add(Me.imgBack)
        Me.fraBack.Controls.Add(Me.lblBack)
        Me.fraBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBack.ForeColor = System.Drawing.SystemColors.WindowText
        Me.fraBack.Location = New System.Drawing.Point(720, 8)
        Me.fraBack.Name = "fraBack"
        Me.fraBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBack.Size = New System.Drawing.Size(57, 33)
        Me.fraBack.TabIndex = 3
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
        Me.lblBack.TabIndex = 4
        Me.lblBack.Text = "Back"
        Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtIntroduction
        '
        Me.txtIntroduction.AcceptsReturn = True
        Me.txtIntroduction.BackColor = System.Drawing.SystemColors.Window
        Me.txtIntroduction.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIntroduction.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntroduction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIntroduction.Location = New System.Drawing.Point(8, 56)
        Me.txtIntroduction.MaxLength = 0
        Me.txtIntroduction.Multiline = True
        Me.txtIntroduction.Name = "txtIntroduction"
        Me.txtIntroduction.ReadOnly = True
        Me.txtIntroduction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIntroduction.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIntroduction.Size = New System.Drawing.Size(769, 449)
        Me.txtIntroduction.TabIndex = 1
        Me.txtIntroduction.Text = "[Introduction]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.MaximumSize = New System.Drawing.Size(729, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.Size = New System.Drawing.Size(583, 32)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "Introduction to MASSFLO® Sizing Program"
        '
        'lblCopyright
        '
        Me.lblCopyright.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCopyright.Location = New System.Drawing.Point(8, 512)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCopyright.Size = New System.Drawing.Size(769, 33)
        Me.lblCopyright.TabIndex = 0
        Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype" & _
            " are registrated trademarks of Siemens AG. All rights reserved."
        Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmIntroduction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 545)
        Me.Controls.Add(Me.fraBack)
        Me.Controls.Add(Me.txtIntroduction)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblCopyright)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "frmIntroduction"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Sizing Program - Siemens Process Instrumentation"
        Me.fraBack.ResumeLayout(False)
        CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
