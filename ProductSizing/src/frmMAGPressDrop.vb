' Shows and prints a table of flow rate, velocity and maximum error rows for three ranges (low,
' selected and maximum flow), all read from the details map that magSizer returns. Load fills the
' combo box, Activated fetches the details and builds the titles, and ShowTable copies the rows
' into indexed label arrays. The combo's selection decides which of three selected-range lists is
' shown. The print page handler reads the same map and the same selection, so the printout matches
' what is on screen. Details is Nothing until the first Activated, so any ShowTable call before
' that returns without drawing.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports com.siemens.sui.pi.sc.flow
Imports com.siemens.sui.pi.sc.flow.mag.result
Imports java.util

Friend Class frmMAGPressDrop

    ''' <summary>
    ''' Key/value results from magSizer, refreshed on every activation and shared by ShowTable,
    ''' getSelectedRange and the print handler.
    ''' </summary>
    Private Details As Map

    ''' <summary>
    ''' ShowTable sets this to True when the details carry a high-velocity message; no code in this
    ''' class sets it back to False.
    ''' </summary>
    Private HighFlowVelocity As Boolean

    ''' <summary>
    ''' Maps the combo index to one of the three selected-range lists. The index order must match
    ''' the insert order in Load: 0 is exp, 1 is lin, 2 is log. Any other index, including -1 when
    ''' nothing is selected, falls to lin. When no details are loaded yet, an empty list is returned
    ''' so callers loop zero times.
    ''' </summary>
    Private Function getSelectedRange() As List
        If Details Is Nothing Then Return New java.util.ArrayList
        Select Case cmbQfunction.SelectedIndex
            Case 0 ' exp
                Return CType(Details.get("SelectedExpFlowRange"), List)
            Case 2 ' log
                Return CType(Details.get("SelectedLogFlowRange"), List)
            Case Else ' lin
                Return CType(Details.get("SelectedLinFlowRange"), List)
        End Select
    End Function

    ''' <summary>
    ''' Writes each row's flow rate, velocity and maximum error into the label arrays. The selected
    ''' range fills slots from 0, low-range rows start at slot 9 and maximum-range rows at slot 12.
    ''' For example, the second low-range item (index 1) goes to slot 10.
    ''' </summary>
    Private Sub ShowTable()

        If Details Is Nothing Then Return

        Dim d As DetailItem
        Dim selectedRange As List = getSelectedRange()
        Dim lowRange As List = CType(Details.get("LowFlowRange"), List)
        Dim maxRange As List = CType(Details.get("MaxFlowRange"), List)

        Dim i As Integer
        For i = 0 To selectedRange.size() - 1
            d = CType(selectedRange.get(i), DetailItem)
            lblFlowRate(i).Text = d.getFlowrate()
            lblFlowVelocity(i).Text = d.getVelocity()
            lblMaxError(i).Text = d.getMaxError()

            ' The colour is set in both branches because the labels keep their last colour.
            ' Without the reset to black, a value flagged red under one Q function would stay red
            ' after switching to a function where it is within bounds.
            If d.isMaxErrorOutOfBounds() Then
                lblMaxError(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            Else
                lblMaxError(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
            End If

            If d.isVelocityOutOfBounds() Then
                lblFlowVelocity(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            Else
                lblFlowVelocity(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
            End If
        Next i

        ' Only the colour is set here. The message text itself is written once in the Activated
        ' handler.
        If Details.containsKey("High_Velocity_Msg") Then
            lblHigh_Velocity.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            HighFlowVelocity = True
        Else
            lblHigh_Velocity.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
        End If

        ' The accuracy message is optional. When the key is absent, the label is hidden so it
        ' shows no text left over from earlier data.
        If Details.containsKey("Accuracy_Msg") Then
            lblAccuracyMsg.Text = CStr(Details.get("Accuracy_Msg"))
            lblAccuracyMsg.Visible = True
        Else
            lblAccuracyMsg.Visible = False
        End If

        Dim index As Integer
        For index = 0 To lowRange.size() - 1
            d = CType(lowRange.get(index), DetailItem)
            lblFlowRate(index + 9).Text = d.getFlowrate()
            lblFlowVelocity(index + 9).Text = d.getVelocity()
            lblMaxError(index + 9).Text = d.getMaxError()
        Next index

        For index = 0 To maxRange.size() - 1
            d = CType(maxRange.get(index), DetailItem)
            lblFlowRate(index + 12).Text = d.getFlowrate()
            lblFlowVelocity(index + 12).Text = d.getVelocity()
            lblMaxError(index + 12).Text = d.getMaxError()
        Next index
    End Sub

    ''' <summary>
    ''' Both this handler and the SelectedIndexChanged handler redraw, so one selection can run
    ''' ShowTable twice. Each run rewrites the same labels with the same values.
    ''' </summary>
    Private Sub cmbQfunction_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbQfunction.TextChanged
        ShowTable()
    End Sub

    Private Sub cmbQfunction_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbQfunction.SelectedIndexChanged
        ShowTable()
    End Sub

    ''' <summary>
    ''' Runs on every activation, not just the first, so returning from another form reloads the
    ''' details before the table is drawn. Option Strict Off lets the untyped map values be joined
    ''' straight into strings.
    ''' </summary>
    Private Sub frmMAGPressDrop_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Details = magSizer.getDetails()

        ' The three header sets get identical text. The print handler relies on this, because it
        ' reuses only set 0 for all three printed tables.
        lblFlowRateTitle(0).Text = language.get("pres_Flowrate") & vbCrLf & "[" & Details.get("Flowrate_Unit") & "]"
        lblFlowVelocityTitle(0).Text = language.get("pres_Velocity_Short_MAG") & vbCrLf & "[" & Details.get("Velocity_Unit") & "]"
        lblMaxErrorTitle(0).Text = language.get("pres_Max_Error_2") & vbCrLf & "[" & language.get("input_ProcentOfFlow") & "]"

        '###########################################################

        lblFlowRateTitle(1).Text = language.get("pres_Flowrate") & vbCrLf & "[" & Details.get("Flowrate_Unit") & "]"
        lblFlowVelocityTitle(1).Text = language.get("pres_Velocity_Short_MAG") & vbCrLf & "[" & Details.get("Velocity_Unit") & "]"
        lblMaxErrorTitle(1).Text = language.get("pres_Max_Error_2") & vbCrLf & "[" & language.get("input_ProcentOfFlow") & "]"

        '###########################################################

        lblFlowRateTitle(2).Text = language.get("pres_Flowrate") & vbCrLf & "[" & Details.get("Flowrate_Unit") & "]"
        lblFlowVelocityTitle(2).Text = language.get("pres_Velocity_Short_MAG") & vbCrLf & "[" & Details.get("Velocity_Unit") & "]"
        lblMaxErrorTitle(2).Text = language.get("pres_Max_Error_2") & vbCrLf & "[" & language.get("input_ProcentOfFlow") & "]"

        '###########################################################

        lblTitle.Text = language.get("pres_MAG_Title") & " " & Details.get("Sensor_Choice") & " " & Details.get("Sensor_Size") & " " & language.get("pres_MAG_Title2")

        ' Values column for the data-used block. Its four lines line up with the four captions put
        ' in lblDataUsedCol(0) during Load.
        lblDataUsedCol(1).Text = Details.get("Converter_Choice") & vbCrLf _
                                & Details.get("Sensor_Choice") & vbCrLf _
                                & Details.get("Min_Flowrate") & vbCrLf _
                                & Details.get("Max_Flowrate")

        ' The text is cleared when the key is missing, so a message from an earlier activation
        ' does not stay on screen.
        If Details.containsKey("High_Velocity_Msg") Then
            lblHigh_Velocity.Text = CStr(Details.get("High_Velocity_Msg"))
        Else
            lblHigh_Velocity.Text = ""
        End If

        ShowTable()
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form. That is why GoBack hides the form
    ''' instead of closing it.
    ''' </summary>
    Private Sub frmMAGPressDrop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub

    Private Sub frmMAGPressDrop_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SetupBranding(Me, imgLogo, Nothing, Nothing)

        lblTitle.Text = language.get("pres_Title") & " " & language.get("pres_Title2")
        lblSubTitle_Min.Text = language.get("pres_LowFlow")
        lblSubTitle_Selected.Text = language.get("pres_SelectedFlow")
        lblSubTitle_Max.Text = language.get("pres_MaxFlow")
        lblBack.Text = language.get("Back")
        lblPrint.Text = language.get("Print")
        lblDataUsed.Text = language.get("pres_MAG_Data_For_Calc_Msg")
        lblDataUsedCol(0).Text = language.get("pres_ConverterChoice") & vbCrLf _
                                & language.get("input_SensorChoice") & vbCrLf _
                                & language.get("input_MinFlow") & vbCrLf _
                                & language.get("input_MaxFlow")
        lblCopyright.Text = language.get("Copyright")
        lblQfunction.Text = language.get("pres_Qfunction")

        Text = language.get("TitleMAG")

        'Place the combo box right after the label
        cmbQfunction.Left = lblQfunction.Left + lblQfunction.Width + 4
        ' Items are inserted at fixed positions so that their indexes match the mapping in
        ' getSelectedRange.
        cmbQfunction.Items.Clear()
        cmbQfunction.Items.Insert(0, language.get("pres_QFunc_Exp"))
        cmbQfunction.Items.Insert(1, language.get("pres_QFunc_Lin"))
        cmbQfunction.Items.Insert(2, language.get("pres_QFunc_Log"))
        ' Setting index 1 (lin) raises SelectedIndexChanged. The resulting ShowTable call returns
        ' early, because Details is still Nothing until Activated runs.
        cmbQfunction.SelectedIndex = 1
    End Sub

    Private Sub fraBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraBack.Click
        GoBack()
    End Sub

    Private Sub fraPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraPrint.Click
        PrintTable()
    End Sub

    Private Sub imgBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgBack.Click
        GoBack()
    End Sub

    Private Sub imgPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgPrint.Click
        PrintTable()
    End Sub

    Private Sub lblBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblBack.Click
        GoBack()
    End Sub

    Private Sub lblPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrint.Click
        PrintTable()
    End Sub

    ''' <summary>
    ''' Hides rather than closes this form, because closing would end the application through the
    ''' FormClosed handler.
    ''' </summary>
    Private Sub GoBack()
        My.Forms.frmMAGOutput.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Page-range options are turned off because the page handler never sets HasMorePages, so the
    ''' document always prints as a single page.
    ''' </summary>
    Private Sub PrintTable()
        printDialog.AllowCurrentPage = False
        printDialog.AllowSelection = False
        printDialog.AllowSomePages = False
        printDialog.Document = detailsPrint

        Dim dlg As DialogResult

        dlg = printDialog.ShowDialog()
        If dlg = System.Windows.Forms.DialogResult.OK Then
            ' The on-screen title, including sensor and size, becomes the name of the print job.
            detailsPrint.DocumentName = lblTitle.Text
            detailsPrint.OriginAtMargins = False
            detailsPrint.Print()
        End If
    End Sub

    ''' <summary>
    ''' Lays out one page from top to bottom. Every section's Draw returns the Y position after that
    ''' section, which becomes the start of the next section. X is reset to the left margin each
    ''' time. Despite its name, leftMargin holds the full margin rectangle.
    ''' </summary>
    Private Sub detailsPrint_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles detailsPrint.PrintPage
        Dim leftMargin As System.Drawing.RectangleF = CType(e.MarginBounds, System.Drawing.RectangleF)
        Dim wrkingInner As System.Drawing.PointF
        wrkingInner.X = leftMargin.X
        wrkingInner.Y = leftMargin.Y

        Dim prtHeader As PrintHeader = New PrintHeader(e.Graphics, leftMargin, wrkingInner, lblTitle.Text)
        wrkingInner.Y = prtHeader.Draw()
        wrkingInner.X = leftMargin.X

        ' The header captions come from set 0 only and are used for all three tables, since
        ' Activated gives every set the same text.
        Dim tableHeads As String() = {lblFlowRateTitle.Item(0).Text, lblFlowVelocityTitle.Item(0).Text, lblMaxErrorTitle.Item(0).Text}
        Dim prtLowFlowTable As PrintTable = New PrintTable(e.Graphics, leftMargin, wrkingInner, tableHeads, CType(Details.get("LowFlowRange"), List), language.get("pres_LowFlow"), False)
        wrkingInner.Y = prtLowFlowTable.Draw()
        wrkingInner.X = leftMargin.X

        ' Uses the combo's current choice, so the printed selected range matches the displayed
        ' one. Only this table is built with True as the last argument.
        Dim prtSelectedFlowTable As PrintTable = New PrintTable(e.Graphics, leftMargin, wrkingInner, tableHeads, getSelectedRange(), language.get("pres_SelectedFlow"), True)
        wrkingInner.Y = prtSelectedFlowTable.Draw()
        wrkingInner.X = leftMargin.X

        Dim prtMaxFlowTable As PrintTable = New PrintTable(e.Graphics, leftMargin, wrkingInner, tableHeads, CType(Details.get("MaxFlowRange"), List), language.get("pres_MaxFlow"), False)
        wrkingInner.Y = prtMaxFlowTable.Draw()
        wrkingInner.X = leftMargin.X

        ' Same four captions and values as the on-screen data-used block, passed as caption/value
        ' pairs.
        Dim dataForCalculation As Condition() = {New Condition(language.get("pres_ConverterChoice"), CStr(Details.get("Converter_Choice"))), _
                                                 New Condition(language.get("input_SensorChoice"), CStr(Details.get("Sensor_Choice"))), _
                                                 New Condition(language.get("input_MinFlow"), CStr(Details.get("Min_Flowrate"))), _
                                                 New Condition(language.get("input_MaxFlow"), CStr(Details.get("Max_Flowrate")))}
        Dim prtConditions As PrintConditions = New PrintConditions(e.Graphics, leftMargin, wrkingInner, language.get("pres_MAG_Data_For_Calc_Msg"), dataForCalculation)
        wrkingInner.Y = prtConditions.Draw()
        wrkingInner.X = leftMargin.X

        'print note for high velocities
        If Details.containsKey("High_Velocity_Msg") Then
            ' Printed only when the details contain the message, mirroring the red high-velocity
            ' label on screen.
            Dim prtNoOilBase As PrintString = New PrintString(e.Graphics, leftMargin, wrkingInner, CStr(Details.get("High_Velocity_Msg")), True)
            wrkingInner.Y = prtNoOilBase.Draw()
            wrkingInner.X = leftMargin.X
        End If

        ' print accuracy msg.

        If (Details.containsKey("Accuracy_Msg")) Then

            Dim tmp As String
            tmp = CStr(Details.get("Accuracy_Msg"))


            Dim prtaccuracyMsg As PrintString = New PrintString(e.Graphics, leftMargin, wrkingInner, tmp, False)
            wrkingInner.Y = prtaccuracyMsg.Draw()
            wrkingInner.X = leftMargin.X

        End If

        ' The footer is drawn last, at whatever Y the optional sections above left behind.
        Dim prtFooter As PrintFooter = New PrintFooter(e.Graphics, leftMargin, wrkingInner)
        wrkingInner.Y = prtFooter.Draw()
        wrkingInner.X = leftMargin.X
    End Sub
End Class
