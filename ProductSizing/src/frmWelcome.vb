' Shows the welcome screen for the current product family and sends the user on to an input form,
' recording the chosen calculation in the shared CalcMode. Load fills every caption from the
' language table once. Activated runs each time the form becomes active, for example when it is
' shown again from another form. It picks the image, buttons, default button and title from the
' shared ProductFamily and lays them out against the current client size. Back controls return to
' frmSelectProduct, and closing this form ends the application.
Imports ProductSizing.mdlMain

Friend Class frmWelcome

	Private Sub cmdgas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGas.Click
		frmMASSInputGas.Show()
		CalcMode = "MASSGas"
		Me.Hide()
	End Sub

	Private Sub cmdIntroduction_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIntroduction.Click
		frmIntroduction.Show()
		Me.Hide()
	End Sub

	Private Sub cmdliquid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLiquid.Click
		frmMASSInputLiquid.Show()
		CalcMode = "MASSLiquid"
		Me.Hide()
	End Sub


	Private Sub cmdMAGInput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMAGInput.Click
		frmMAGInput.Show()
		CalcMode = "MAG"
		Me.Hide()
	End Sub


	Private Sub frmWelcome_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

		Select Case ProductFamily

			Case "MASS"

				imgMASS.Visible = True
				imgMAG.Visible = False

				' Pins the image 8 pixels from the right edge; the text width is then set so the
				' text stops where the image starts.
				imgMASS.Left = Me.ClientRectangle.Width - imgMASS.Width - 8

				lblWecomeTxt.Text = language.Get("WelcomeTxt")

				lblWecomeTxt.Width = imgMASS.Left - lblWelcome.Left

				cmdLiquid.Visible = True
				cmdGas.Visible = True
				cmdMAGInput.Visible = False
				Me.AcceptButton = cmdLiquid

				' Centres three buttons with 16-pixel gaps around cmdGas. For example, with a
				' client width of 600 and 120-pixel buttons, Gas sits at 240, Liquid at 104
				' (ending at 224) and Introduction at 376.
				cmdLiquid.Left = Me.ClientRectangle.Width / 2 - cmdLiquid.Width - 16 - cmdGas.Width / 2
				cmdGas.Left = Me.ClientRectangle.Width / 2 - cmdGas.Width / 2
				cmdIntroduction.Left = Me.ClientRectangle.Width / 2 + 16 + cmdGas.Width / 2
				Me.Text = language.Get("TitleMASS")

			Case "MAG"

				imgMAG.Visible = True
				imgMASS.Visible = False

				imgMAG.Left = Me.ClientRectangle.Width - imgMAG.Width - 8

				lblWecomeTxt.Text = language.Get("MAGWelcomeTxt")

				lblWecomeTxt.Width = imgMAG.Left - lblWelcome.Left

				cmdMAGInput.Visible = True
				cmdLiquid.Visible = False
				cmdGas.Visible = False
				Me.AcceptButton = cmdMAGInput

				' Two buttons share the centre line with a 16-pixel gap: the input button ends 8
				' pixels left of centre and Introduction starts 8 pixels right of it.
				cmdMAGInput.Left = Me.ClientRectangle.Width / 2 - cmdMAGInput.Width - 8
				cmdIntroduction.Left = Me.ClientRectangle.Width / 2 + 8
				Me.Text = language.Get("TitleMAG")


		End Select


		lblWecomeTxt.Top = lblWelcome.Top + lblWelcome.Height + 10
		' Each button's bottom edge sits midway down the space below the text. With a client
		' height of 400, text top 60 and text height 100, the space is 240, so the bottom is at
		' 280 and a 30-pixel button gets top 250. Hidden buttons are placed the same way.
		cmdMAGInput.Top = lblWecomeTxt.Top + lblWecomeTxt.Height + (Me.ClientRectangle.Height - lblWecomeTxt.Top - lblWecomeTxt.Height) / 2 - cmdMAGInput.Height
		cmdLiquid.Top = lblWecomeTxt.Top + lblWecomeTxt.Height + (Me.ClientRectangle.Height - lblWecomeTxt.Top - lblWecomeTxt.Height) / 2 - cmdLiquid.Height
		cmdGas.Top = lblWecomeTxt.Top + lblWecomeTxt.Height + (Me.ClientRectangle.Height - lblWecomeTxt.Top - lblWecomeTxt.Height) / 2 - cmdGas.Height
		cmdIntroduction.Top = lblWecomeTxt.Top + lblWecomeTxt.Height + (Me.ClientRectangle.Height - lblWecomeTxt.Top - lblWecomeTxt.Height) / 2 - cmdIntroduction.Height

		Select Case ProductFamily
			Case "MASS"
				cmdLiquid.Focus()
			Case "MAG"
				cmdMAGInput.Focus()
		End Select

		' On screens 600 pixels tall or less, the form is moved to the top so it fits.
		If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height <= 600 Then
			Me.Top = 0
		End If

	End Sub

	''' <summary>
	''' End stops the whole process, including forms that are only hidden.
	''' </summary>
	Private Sub frmWelcome_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub

	Private Sub frmWelcome_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		SetupBranding(Me, imgLogo, imgMAG, imgMASS)

		lblWelcome.Text = language.Get("Welcome")
		' For MAG, Activated replaces this text with MAGWelcomeTxt.
		lblWecomeTxt.Text = language.Get("WelcomeTxt")
		lblCopyright.Text = language.Get("Copyright")
		cmdLiquid.Text = language.Get("menu_Liquid")
		cmdGas.Text = language.Get("menu_Gas")
		cmdIntroduction.Text = language.Get("menu_Introduction")
		cmdMAGInput.Text = language.Get("menu_Calculation")

		lblBack.Text = language.Get("Back")
		lblMainMenu.Text = language.Get("MainMenu")
	End Sub

	Private Sub fraBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraBack.Click
		GoBack()
	End Sub

	Private Sub imgBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgBack.Click
		GoBack()
	End Sub

	Private Sub lblBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblBack.Click
		GoBack()
	End Sub

	''' <summary>
	''' Shared by the frame, image and label Back controls, so all three behave the same.
	''' </summary>
	Private Sub GoBack()
		frmSelectProduct.Show()
		Me.Hide()
	End Sub

	Private Sub fraMainMenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraMainMenu.Click
		GoMainMenu(Me)
	End Sub

	Private Sub imgMainMenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgMainMenu.Click
		GoMainMenu(Me)
	End Sub

	Private Sub lblMainMenu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblMainMenu.Click
		GoMainMenu(Me)
	End Sub

End Class
