<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelcome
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
	Public WithEvents imgBack As System.Windows.Forms.PictureBox
	Public WithEvents lblBack As System.Windows.Forms.Label
	Public WithEvents fraBack As System.Windows.Forms.Panel
	Public WithEvents lblMainMenu As System.Windows.Forms.Label
	Public WithEvents imgMainMenu As System.Windows.Forms.PictureBox
	Public WithEvents fraMainMenu As System.Windows.Forms.Panel
	Public WithEvents cmdMAGInput As System.Windows.Forms.Button
	Public WithEvents cmdGas As System.Windows.Forms.Button
	Public WithEvents cmdIntroduction As System.Windows.Forms.Button
	Public WithEvents cmdLiquid As System.Windows.Forms.Button
	Public WithEvents lblWecomeTxt As System.Windows.Forms.Label
	Public WithEvents lblCopyright As System.Windows.Forms.Label
	Public WithEvents imgLogo As System.Windows.Forms.PictureBox
	Public WithEvents lblWelcome As System.Windows.Forms.Label
	Public WithEvents imgMASS As System.Windows.Forms.PictureBox
	Public WithEvents imgMAG As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWelcome))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.fraBack = New System.Windows.Forms.Panel
		Me.imgBack = New System.Windows.Forms.PictureBox
		Me.lblBack = New System.Windows.Forms.Label
		Me.fraMainMenu = New System.Windows.Forms.Panel
		Me.lblMainMenu = New System.Windows.Forms.Label
		Me.imgMainMenu = New System.Windows.Forms.PictureBox
		Me.cmdMAGInput = New System.Windows.Forms.Button
		Me.cmdGas = New System.Windows.Forms.Button
		Me.cmdIntroduction = New System.Windows.Forms.Button
		Me.cmdLiquid = New System.Windows.Forms.Button
		Me.lblWecomeTxt = New System.Windows.Forms.Label
		Me.lblCopyright = New System.Windows.Forms.Label
		Me.lblWelcome = New System.Windows.Forms.Label
		Me.imgLogo = New System.Windows.Forms.PictureBox
		Me.imgMASS = New System.Windows.Forms.PictureBox
		Me.imgMAG = New System.Windows.Forms.PictureBox
		Me.fraBack.SuspendLayout()
		CType(Me.imgBack, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraMainMenu.SuspendLayout()
		CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imgMASS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.imgMAG, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.fraBack.BackColor = System.Drawing.SystemColors.Window
		Me.fraBack.Controls.Add(Me.imgBack)
		Me.fraBack.Controls.Add(Me.lblBack)
		Me.fraBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraBack.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraBack.Location = New System.Drawing.Point(664, 56)
		Me.fraBack.Name = "fraBack"
		Me.fraBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraBack.Size = New System.Drawing.Size(57, 33)
		Me.fraBack.TabIndex = 8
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
		Me.lblBack.Location = New System.Drawing.Point(1, 16)
		Me.lblBack.Name = "lblBack"
		Me.lblBack.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblBack.Size = New System.Drawing.Size(55, 16)
		Me.lblBack.TabIndex = 9
		Me.lblBack.Text = "Back"
		Me.lblBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.fraMainMenu.BackColor = System.Drawing.SystemColors.Window
		Me.fraMainMenu.Controls.Add(Me.lblMainMenu)
		Me.fraMainMenu.Controls.Add(Me.imgMainMenu)
		Me.fraMainMenu.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraMainMenu.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fraMainMenu.Location = New System.Drawing.Point(728, 48)
		Me.fraMainMenu.Name = "fraMainMenu"
		Me.fraMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraMainMenu.Size = New System.Drawing.Size(49, 57)
		Me.fraMainMenu.TabIndex = 6
		Me.lblMainMenu.BackColor = System.Drawing.Color.Transparent
		Me.lblMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblMainMenu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMainMenu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblMainMenu.Location = New System.Drawing.Point(0, 24)
		Me.lblMainMenu.Name = "lblMainMenu"
		Me.lblMainMenu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblMainMenu.Size = New System.Drawing.Size(49, 33)
		Me.lblMainMenu.TabIndex = 7
		Me.lblMainMenu.Text = "Main menu"
		Me.lblMainMenu.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.imgMainMenu.Cursor = System.Windows.Forms.Cursors.Hand
		Me.imgMainMenu.Image = CType(resources.GetObject("imgMainMenu.Image"), System.Drawing.Image)
		Me.imgMainMenu.Location = New System.Drawing.Point(16, 0)
		Me.imgMainMenu.Name = "imgMainMenu"
		Me.imgMainMenu.Size = New System.Drawing.Size(18, 19)
		Me.imgMainMenu.TabIndex = 8
		Me.imgMainMenu.TabStop = False
		Me.cmdMAGInput.BackColor = System.Drawing.SystemColors.Control
		Me.cmdMAGInput.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdMAGInput.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdMAGInput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdMAGInput.Location = New System.Drawing.Point(96, 400)
		Me.cmdMAGInput.Name = "cmdMAGInput"
		Me.cmdMAGInput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdMAGInput.Size = New System.Drawing.Size(145, 33)
		Me.cmdMAGInput.TabIndex = 2
		Me.cmdMAGInput.Text = "Calculation"
		Me.cmdMAGInput.UseVisualStyleBackColor = False
		Me.cmdGas.BackColor = System.Drawing.SystemColors.Control
		Me.cmdGas.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdGas.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdGas.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdGas.Location = New System.Drawing.Point(400, 400)
		Me.cmdGas.Name = "cmdGas"
		Me.cmdGas.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdGas.Size = New System.Drawing.Size(129, 33)
		Me.cmdGas.TabIndex = 1
		Me.cmdGas.Text = "Gas"
		Me.cmdGas.UseVisualStyleBackColor = False
		Me.cmdIntroduction.BackColor = System.Drawing.SystemColors.Control
		Me.cmdIntroduction.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdIntroduction.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdIntroduction.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdIntroduction.Location = New System.Drawing.Point(544, 400)
		Me.cmdIntroduction.Name = "cmdIntroduction"
		Me.cmdIntroduction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdIntroduction.Size = New System.Drawing.Size(129, 33)
		Me.cmdIntroduction.TabIndex = 3
		Me.cmdIntroduction.Text = "Introduction"
		Me.cmdIntroduction.UseVisualStyleBackColor = False
		Me.cmdLiquid.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLiquid.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLiquid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdLiquid.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLiquid.Location = New System.Drawing.Point(256, 400)
		Me.cmdLiquid.Name = "cmdLiquid"
		Me.cmdLiquid.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLiquid.Size = New System.Drawing.Size(129, 33)
		Me.cmdLiquid.TabIndex = 0
		Me.cmdLiquid.Text = "Liquid"
		Me.cmdLiquid.UseVisualStyleBackColor = False
		Me.lblWecomeTxt.AutoSize = True
		Me.lblWecomeTxt.BackColor = System.Drawing.Color.Transparent
		Me.lblWecomeTxt.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWecomeTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWecomeTxt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWecomeTxt.Location = New System.Drawing.Point(8, 128)
		Me.lblWecomeTxt.MaximumSize = New System.Drawing.Size(450, 0)
		Me.lblWecomeTxt.Name = "lblWecomeTxt"
		Me.lblWecomeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWecomeTxt.Size = New System.Drawing.Size(449, 128)
		Me.lblWecomeTxt.TabIndex = 10
		Me.lblWecomeTxt.Text = resources.GetString("lblWecomeTxt.Text")
		Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
		Me.lblCopyright.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCopyright.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblCopyright.Location = New System.Drawing.Point(8, 512)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblCopyright.Size = New System.Drawing.Size(769, 33)
		Me.lblCopyright.TabIndex = 5
		Me.lblCopyright.Text = "© Copyright 2000-2018 Siemens Process Instrumentation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siemens and the Siemens logotype are registrate" & _
			"d trademarks of Siemens AG. All rights reserved."
		Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.lblWelcome.AutoSize = True
		Me.lblWelcome.BackColor = System.Drawing.Color.Transparent
		Me.lblWelcome.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblWelcome.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblWelcome.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblWelcome.Location = New System.Drawing.Point(8, 8)
		Me.lblWelcome.MaximumSize = New System.Drawing.Size(640, 0)
		Me.lblWelcome.Name = "lblWelcome"
		Me.lblWelcome.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblWelcome.Size = New System.Drawing.Size(633, 34)
		Me.lblWelcome.TabIndex = 4
		Me.lblWelcome.Text = "Welcome to flow measurement made simple."
		Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
		Me.imgLogo.Location = New System.Drawing.Point(680, 8)
		Me.imgLogo.Name = "imgLogo"
		Me.imgLogo.Size = New System.Drawing.Size(100, 37)
		Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.imgLogo.TabIndex = 11
		Me.imgLogo.TabStop = False
		Me.imgMASS.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgMASS.Image = My.Resources.massflosensor
		Me.imgMASS.Location = New System.Drawing.Point(520, 128)
		Me.imgMASS.Name = "imgMASS"
		Me.imgMASS.Size = New System.Drawing.Size(256, 182)
		Me.imgMASS.TabIndex = 12
		Me.imgMASS.TabStop = False
		Me.imgMAG.Cursor = System.Windows.Forms.Cursors.Default
		Me.imgMAG.Image = My.Resources.magflosensor
		Me.imgMAG.Location = New System.Drawing.Point(466, 128)
		Me.imgMAG.Name = "imgMAG"
		Me.imgMAG.Size = New System.Drawing.Size(307, 194)
		Me.imgMAG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
		Me.imgMAG.TabIndex = 13
		Me.imgMAG.TabStop = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(784, 545)
		Me.Controls.Add(Me.imgMAG)
		Me.Controls.Add(Me.fraBack)
		Me.Controls.Add(Me.fraMainMenu)
		Me.Controls.Add(Me.cmdMAGInput)
		Me.Controls.Add(Me.cmdGas)
		Me.Controls.Add(Me.cmdIntroduction)
		Me.Controls.Add(Me.cmdLiquid)
		Me.Controls.Add(Me.lblWecomeTxt)
		Me.Controls.Add(Me.lblCopyright)
		Me.Controls.Add(Me.imgLogo)
		Me.Controls.Add(Me.lblWelcome)
		Me.Controls.Add(Me.imgMASS)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.Name = "frmWelcome"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "MASSFLO® Sizing Program - Siemens Process Instrumentation"
		Me.fraBack.ResumeLayout(False)
		CType(Me.imgBack, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraMainMenu.ResumeLayout(False)
		CType(Me.imgMainMenu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.imgMASS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.imgMAG, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
