' Shows the pressure-drop table for a gas sizing result and prints it. Load fills the fixed
' captions and the list of three Q functions. Activated fetches the Details map from massGasSizer,
' fills the title, the unit headings and the input-data columns, then calls ShowTable. The screen
' table and the printout both take their rows from getSelectedRange, so they always match the
' chosen Q function. Back shows frmMASSOutputGas and hides this form instead of closing it.
Option Strict Off
Option Explicit On

Imports com.siemens.sui.pi.sc.flow
Imports com.siemens.sui.pi.sc.flow.mass.result
Imports java.util

Class frmMASSPressDropGas

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Stays Nothing until the first Activated, so every reader of it before then must cope with
    ''' Nothing.
    ''' </summary>
    Private Details As Map

    ''' <summary>
    ''' Index 0 gives ExpFlowRange and 2 gives LogFlowRange; any other index, including 1 and -1
    ''' (nothing selected), gives LinFlowRange. This matches the item order inserted in Load. Before
    ''' Details is loaded it returns an empty list, so the ShowTable call fired from Load draws
    ''' nothing.
    ''' </summary>
    Private Function getSelectedRange() As List
        If Details Is Nothing Then
            Return New ArrayList
        Else
            Select Case cmbQfunction.SelectedIndex
                Case 0
                    Return Details.get("ExpFlowRange")
                Case 2
                    Return Details.get("LogFlowRange")
                Case Else
                    Return Details.get("LinFlowRange")
            End Select

        End If
    End Function

    ''' <summary>
    ''' Copies row i of the selected range into element i of each label array, so the list must not
    ''' be longer than the label arrays.
    ''' </summary>
    Private Sub ShowTable()
        Dim detail As GasDetailItem
        Dim rows As java.util.List = getSelectedRange()
        Dim i As Integer
        ' For an empty list, size() - 1 is -1, so the loop runs zero times.
        For i = 0 To CInt(rows.size() - 1)
            detail = rows.get(i)

            lblFlowRate(i).Text = detail.getFlowrate()
            lblPressureDrop(i).Text = detail.getPressureDrop()
            lblFlowVelocity(i).Text = detail.getVelocity()
            lblMach_No(i).Text = detail.getMachNo()
            lblMaxError(i).Text = detail.getMaxError()

            ' Each colour is set on both branches, so switching ranges never leaves a cell red
            ' from an earlier range.
            If detail.isVelocityOutOfBounds() Then
                lblFlowVelocity(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            Else
                lblFlowVelocity(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
            End If
            If detail.isMachNoOutOfBounds() Then
                lblMach_No(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            Else
                lblMach_No(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
            End If

            If detail.isMaxErrorOutOfBounds() Then
                lblMaxError(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            Else
                lblMaxError(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
            End If

        Next i
    End Sub

    ''' <summary>
    ''' Both this handler and SelectedIndexChanged redraw, so one choice may redraw twice; ShowTable
    ''' only sets text and colours, so repeating it changes nothing.
    ''' </summary>
    Private Sub cmbQfunction_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbQfunction.TextChanged
        ShowTable()
    End Sub

    Private Sub cmbQfunction_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbQfunction.SelectedIndexChanged
        ShowTable()
    End Sub

    ''' <summary>
    ''' Runs on every activation, including the return from another form, so the table is rebuilt
    ''' from a freshly fetched Details each time. The title set here replaces the shorter title set
    ''' in Load with one that includes the product type and name.
    ''' </summary>
    Private Sub frmMASSPressDropGas_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Details = massGasSizer.getDetails()
        lblTitle.Text = mdlMain.language.get("pres_Title") & " " & Details.get("ProductType") & " " & Details.get("ProductName") & " " & mdlMain.language.get("pres_Title2")
        lblFlowRateTitle.Text = mdlMain.language.get("pres_Flowrate") & vbCrLf & "[" & Details.get("Flowrate_Unit") & "]"
        lblFlowVelocityTitle.Text = mdlMain.language.get("pres_Velocity") & vbCrLf & "[" & Details.get("Velocity_Unit") & "]"
        lblPressureDropTitle.Text = mdlMain.language.get("pres_Pressure_Drop") & vbCrLf & "[" & Details.get("PressureDrop_Unit") & "]"


        ' Each vbCrLf-separated value lines up with the caption on the same line in the column
        ' Load fills. Column 1 pairs with column 0 and column 3 with column 2. The gas name goes
        ' through TruncateString with a limit of 18.
        lblDataUsedCol(1).Text = TruncateString(Details.get("Gas_Name"), 18) & vbCrLf & Details.get("Min_Flowrate") & vbCrLf & Details.get("Max_Flowrate") & vbCrLf & Details.get("OperatingPressure")
        lblDataUsedCol(3).Text = Details.get("Density") & vbCrLf & Details.get("Viscosity") & vbCrLf & Details.get("Temperature") & vbCrLf & Details.get("SoundSpeed")
        lblHigh_MachNo.Text = mdlMain.language.get("show_High_MachNo")
        lblMachNo.Text = mdlMain.language.get("show_Mach_No_Def")

        ' Puts the warning just below the Mach note: the same X, and a Y of the note's top plus
        ' its height.
        lblHigh_MachNo.Location = New System.Drawing.Point(lblMachNo.Location.X, lblMachNo.Location.Y + lblMachNo.Size.Height)

        ' Compares against the Java Boolean TRUE object. The map must hold this key, because a
        ' missing key returns Nothing and Equals cannot be called on it.
        If Details.get("FlowVelocityWarningHighlight").Equals(java.lang.Boolean.TRUE) Then

            lblHigh_MachNo.Visible = True
            lblHigh_MachNo.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
        Else
            lblHigh_MachNo.Visible = False
            lblHigh_MachNo.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
        End If


        ShowTable()
    End Sub

    ''' <summary>
    ''' End stops the whole application, not only this form. This is why GoBack hides the form
    ''' instead of closing it.
    ''' </summary>
    Private Sub frmMASSPressDropGas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub

    ''' <summary>
    ''' Sets only language text here; Details is not read until Activated.
    ''' </summary>
    Private Sub frmMASSPressDropGas_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SetupBranding(Me, imgLogo, Nothing, Nothing)
        lblTitle.Text = mdlMain.language.get("pres_Title") & " " & mdlMain.language.get("pres_Title2")
        lblMach_No_Title.Text = mdlMain.language.get("show_Mach_No")
        lblMaxErrorTitle.Text = mdlMain.language.get("pres_Max_Error") & vbCrLf & "[" & mdlMain.language.get("input_ProcentOfFlow") & "]"

        lblBack.Text = mdlMain.language.get("Back")
        lblPrint.Text = mdlMain.language.get("Print")
        lblDataUsed.Text = mdlMain.language.get("pres_Data_For_Calc_Msg")
        lblDataUsedCol(0).Text = mdlMain.language.get("input_Gas_Name") & vbCrLf & mdlMain.language.get("input_MinFlow") & vbCrLf & mdlMain.language.get("input_MaxFlow") & vbCrLf & mdlMain.language.get("input_Operating_Pres")
        lblDataUsedCol(2).Text = mdlMain.language.get("input_Density") & vbCrLf & mdlMain.language.get("input_Viscosity") & vbCrLf & mdlMain.language.get("input_Temperature") & vbCrLf & mdlMain.language.get("pres_Sound_Speed")
        lblMsg_End.Text = mdlMain.language.get("show_Msg_End")
        lblCopyright.Text = mdlMain.language.get("Copyright")
        lblQfunction.Text = mdlMain.language.get("pres_Qfunction")
        Me.Text = mdlMain.language.get("TitleMASS")

        ' The insert order (Exp, Lin, Log) must stay in step with the index cases in
        ' getSelectedRange. Setting index 1 selects the linear range and raises
        ' SelectedIndexChanged.
        cmbQfunction.Items.Clear()
        cmbQfunction.Items.Insert(0, mdlMain.language.get("pres_QFunc_Exp"))
        cmbQfunction.Items.Insert(1, mdlMain.language.get("pres_QFunc_Lin"))
        cmbQfunction.Items.Insert(2, mdlMain.language.get("pres_QFunc_Log"))
        cmbQfunction.SelectedIndex = 1
    End Sub

    Private Sub fraPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraPrint.Click
        PrintTable()
    End Sub

    Private Sub imgPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgPrint.Click
        PrintTable()
    End Sub

    Private Sub lblPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrint.Click
        PrintTable()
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
    ''' Hiding keeps this instance alive for the next Show and avoids the End in FormClosed.
    ''' </summary>
    Private Sub GoBack()
        frmMASSOutputGas.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Limits the dialog to printing the whole document. Print runs only when the user confirms,
    ''' and it raises PrintPage on detailsPrint.
    ''' </summary>
    Private Sub PrintTable()
        printDialog.AllowCurrentPage = False
        printDialog.AllowSelection = False
        printDialog.AllowSomePages = False

        printDialog.Document = detailsPrint

        Dim intReply As System.Windows.Forms.DialogResult
        intReply = printDialog.ShowDialog

        If intReply = Windows.Forms.DialogResult.OK Then
            ' The job is named after the on-screen title, which already holds the product details
            ' set in Activated.
            detailsPrint.DocumentName = lblTitle.Text
            detailsPrint.OriginAtMargins = False
            detailsPrint.Print()

        End If
    End Sub

    ''' <summary>
    ''' Stacks the sections down the page inside the margins. Each Draw returns the Y where the next
    ''' section starts, and X is reset to the left margin. HasMorePages is never set, so each print
    ''' produces one page.
    ''' </summary>
    Private Sub detailsPrint_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles detailsPrint.PrintPage
        Dim pageRect As RectangleF = e.MarginBounds
        Dim printPt As System.Drawing.PointF
        printPt = New System.Drawing.PointF(pageRect.X, pageRect.Y)

        Dim header As New PrintHeader(e.Graphics, pageRect, printPt, lblTitle.Text)
        printPt.Y = header.Draw()
        printPt.X = pageRect.X

        Dim columnTitles As String() = {lblFlowRateTitle.Text,
            lblPressureDropTitle.Text, lblFlowVelocityTitle.Text,
            lblMach_No_Title.Text, lblMaxErrorTitle.Text}

        ' Uses the same range as the screen, so the printout follows the current Q function
        ' choice.
        Dim table As New PrintTable(e.Graphics, pageRect, printPt, columnTitles, getSelectedRange(), "", True)
        printPt.Y = table.Draw()
        printPt.X = pageRect.X

        ' New Condition(7) has eight slots, indices 0 to 7, one for each input. The order matches
        ' the on-screen columns, but here the gas name is not truncated.
        Dim conditions As Condition() = New Condition(7) {
            New Condition(mdlMain.language.get("input_Gas_Name"), Details.get("Gas_Name")),
            New Condition(mdlMain.language.get("input_MinFlow"), Details.get("Min_Flowrate")),
            New Condition(mdlMain.language.get("input_MaxFlow"), Details.get("Max_Flowrate")),
            New Condition(mdlMain.language.get("input_Operating_Pres"), Details.get("OperatingPressure")),
            New Condition(mdlMain.language.get("input_Density"), Details.get("Density")),
            New Condition(mdlMain.language.get("input_Viscosity"), Details.get("Viscosity")),
            New Condition(mdlMain.language.get("input_Temperature"), Details.get("Temperature")),
            New Condition(mdlMain.language.get("pres_Sound_Speed"), Details.get("SoundSpeed"))}

        Dim printConditions As New PrintConditions(e.Graphics, pageRect, printPt, mdlMain.language.get("pres_Data_For_Calc_Msg"), conditions)
        printPt.Y = printConditions.Draw()
        printPt.X = pageRect.X

        Dim printMachNo As New PrintString(e.Graphics, pageRect, printPt, lblMachNo.Text, False)
        printPt.Y = printMachNo.Draw()
        printPt.X = pageRect.X

        ' The high Mach warning is printed only when the flag is true, and the flag is passed on
        ' to PrintString; the other strings on the page pass False.
        Dim highHighMassflow As Boolean = Details.get("FlowVelocityWarningHighlight").Equals(java.lang.Boolean.TRUE)
        If highHighMassflow Then

            Dim printHigh_MachNo As New PrintString(e.Graphics, pageRect, printPt, lblHigh_MachNo.Text, highHighMassflow)
            printPt.Y = printHigh_MachNo.Draw()
            printPt.X = pageRect.X

        End If

        Dim printMessage As New PrintString(e.Graphics, pageRect, printPt, lblMsg_End.Text, False)
        printPt.Y = printMessage.Draw()
        printPt.X = pageRect.X

        Dim footer As New PrintFooter(e.Graphics, pageRect, printPt)
        printPt.Y = footer.Draw()
        printPt.X = pageRect.X
    End Sub
End Class
