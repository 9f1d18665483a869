' Lets the user pick one of two product families, then moves on to the welcome form. Every pick
' stores a family code in the shared ProductFamily value before showing frmWelcome and hiding this
' form. On activation, when branding allows exactly one family, that family is picked
' automatically. Closing this form stops the application.
Imports com.siemens.sui.pi.sc.flow.data

Friend Class frmSelectProduct

    Private Sub frmSelectProduct_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

        ' If branding allows both families or neither, nothing happens here and the user must
        ' click a choice. Activated fires on every activation, so the auto-skip runs again each
        ' time.
        If Branding.getInstance().allowMASS() And Not Branding.getInstance().allowMAG() Then
            ProductFamily = "MASS"
            My.Forms.frmWelcome.Show()
            Me.Hide()
        ElseIf Branding.getInstance().allowMAG() And Not Branding.getInstance().allowMASS() Then
            ProductFamily = "MAG"
            My.Forms.frmWelcome.Show()
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' The End statement terminates the whole application, not just this form.
    ''' </summary>
    Private Sub frmSelectProduct_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End

    End Sub

    Private Sub frmSelectProduct_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Setup the main form
        SetupBranding(Me, imgLogo, imgMAG, imgMASS)

        ' Setup all text elements
        ' Load all text visible on this form
        lblTitle.Text = language.get("SelectProduct")
        lblLastUpdate.Text = getVersion()
        ' Index 0 is the first family and index 1 the second; lblLanguage_Click relies on this
        ' order.
        lblLanguage.Item(0).Text = language.get("mainmenu_MASSFLO")
        lblLanguage.Item(1).Text = language.get("mainmenu_MAGFLO")
        lblMASSFLO_desc.Text = language.get("mainmenu_MASSFLO_desc")
        lblMAGFLO_desc.Text = language.get("mainmenu_MAGFLO_desc")

    End Sub

    Private Sub imgIconClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgIconClose.Click
        End
    End Sub


    Private Sub lblLanguage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblLanguage.Click
        ' Any index other than 0 or 1 leaves ProductFamily unchanged but still opens frmWelcome.
        Dim Index As Short = lblLanguage.GetIndex(CType(eventSender, System.Windows.Forms.Label))

        Select Case Index
            Case 0 ' MASSFLO
                ProductFamily = "MASS"
            Case 1 ' MAGFLO
                ProductFamily = "MAG"
        End Select

        My.Forms.frmWelcome.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The description labels are extra click targets with the same effect as the matching title
    ''' label.
    ''' </summary>
    Private Sub lblMAGFLO_desc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblMAGFLO_desc.Click
        ProductFamily = "MAG"
        My.Forms.frmWelcome.Show()
        Me.Hide()
    End Sub

    Private Sub lblMASSFLO_desc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblMASSFLO_desc.Click
        ProductFamily = "MASS"
        My.Forms.frmWelcome.Show()
        Me.Hide()
    End Sub

End Class
