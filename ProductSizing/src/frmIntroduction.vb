#Region "Imports"

#End Region


Friend Class frmIntroduction
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' End stops the whole program, so closing this form quits rather than returning to the welcome
	''' form.
	''' </summary>
	Private Sub frmIntroduction_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub


    Private Sub frmIntroduction_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        '===============================================================
        'Purpose:
        '   Event handler initializing form upon activation.
        '
        'Inputs:
        '   As specified in a standard CLS event handler.
        '
        'Outputs:
        '   As specified in a standard CLS event handler.
        '===============================================================

        Me.txtIntroduction.Text = ""
        ' For any other family the text box stays empty and the title and caption keep their
        ' earlier values.
        Select Case mdlMain.ProductFamily
            Case "MASS"
                txtIntroduction.Text = CType(massLiquidSizer, com.siemens.sui.pi.sc.flow.AbstractSizing).getIntroduction()
                Me.lblTitle.Text = language.get("IntroductionTitleMASS")
                Me.Text = language.get("TitleMASS")
            Case "MAG"
                txtIntroduction.Text = CType(magSizer, com.siemens.sui.pi.sc.flow.AbstractSizing).getIntroduction()
                Me.lblTitle.Text = language.get("IntroductionTitleMAG")
                Me.Text = language.get("TitleMAG")
        End Select
        Me.lblBack.Text = language.get("Back")
        Me.lblCopyright.Text = language.get("Copyright")

        'Adjust sizes
        Me.txtIntroduction.Top = lblTitle.Bottom
        Me.txtIntroduction.Height = Me.lblCopyright.Top - Me.txtIntroduction.Top
        Me.txtIntroduction.SelectionLength = 0
    End Sub

    Private Sub fraBack_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles fraBack.Click
        Call GoBack()
    End Sub

    Private Sub imgBack_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles imgBack.Click
        Call GoBack()
    End Sub


    Private Sub GoBack()
        '===============================================================
        'Purpose:
        '   Returns to the welcome form when Back is clicked.
        '===============================================================

        frmWelcome.Show()
        ' Hide, not Close, because closing would run the FormClosed handler and end the program.
        Me.Hide()
    End Sub

    Private Sub lblBack_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles lblBack.Click
        Call GoBack()
    End Sub



End Class
