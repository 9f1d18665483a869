Option Strict Off
Option Explicit On

Imports com.siemens.sui.pi.sc.flow
Imports com.siemens.sui.pi.sc.flow.mass.result
Imports java.util

''' <summary>
''' The details of one liquid sizing: flow rate, pressure drop, velocity, Reynolds number and error
''' over the chosen spread of flow rates, and the data the calculation used.
''' </summary>
Class frmMASSPressDropLiquid

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Filled from massLiquidSizer.getDetails() on every activation and read by the titles, the
    ''' data-used columns, the table and the printout. It stays Nothing until the first Activated,
    ''' which runs after Load.
    ''' </summary>
    Private Details As Map

    ''' <summary>
    ''' Item order is set in the Load handler (0 exponential, 1 linear, 2 logarithmic). Before
    ''' Details is loaded this returns an empty list, so callers draw no rows.
    ''' </summary>
    Private Function getSelectedRange() As List
        If Details Is Nothing Then
            Return New ArrayList
        End If
        ' Any index other than 0 or 2 falls to the linear list. That includes -1, which the combo
        ' has right after Items.Clear in Load.
        Select Case cmbQfunction.SelectedIndex
            Case 0
                Return Details.get("ExpFlowRange")
            Case 2
                Return Details.get("LogFlowRange")
            Case Else
                Return Details.get("LinFlowRange")
        End Select
    End Function

    ''' <summary>
    ''' Called from the combo's change handler and from Activated, so the rows follow both a new
    ''' spread and a new sizing. Row i of the list is written into label i of every column.
    ''' </summary>
    Private Sub ShowTable()
        Dim detail As LiquidDetailItem
        Dim rows As java.util.List = getSelectedRange()
        Dim i As Integer
        ' size() is a Java int. With an empty list the bound is -1 and the body never runs.
        For i = 0 To CInt(rows.size() - 1)
            ' get returns Object; with Option Strict Off the assignment to LiquidDetailItem is a
            ' cast checked at run time.
            detail = rows.get(i)

            ' The item supplies the values already formatted as text, so nothing is rounded or
            ' formatted here.
            lblFlowRate(i).Text = detail.getFlowrate()
            lblPressureDrop(i).Text = detail.getPressureDrop()
            lblFlowVelocity(i).Text = detail.getVelocity()
            lblReynoldNo(i).Text = detail.getReynoldNo()
            lblMaxError(i).Text = detail.getMaxError()

            ' Both colours are set each time, since the labels are reused when the range changes.
            If detail.isVelocityOutOfBounds() Then
                ' RGB(255, 0, 0) builds an OLE colour value, and FromOle turns it into red; RGB(0,
                ' 0, 0) gives black in the same way.
                lblFlowVelocity(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            Else
                lblFlowVelocity(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
            End If
            ' The error flag is checked on its own, so a row can show its velocity, its error,
            ' both or neither in red.
            If detail.isMaxErrorOutOfBounds() Then
                lblMaxError(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            Else
                lblMaxError(i).ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 0, 0))
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex in Load raises this event before Details exists; getSelectedRange then
    ''' returns an empty list and nothing is drawn.
    ''' </summary>
    Private Sub cmbQfunction_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbQfunction.SelectedIndexChanged
        ShowTable()
    End Sub

    ''' <summary>
    ''' Details is fetched again on every activation, so the table shows the latest sizing.
    ''' </summary>
    Private Sub frmMASSPressDropLiquid_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' Load runs once and sets the texts that depend only on the language; this handler runs
        ' each time the form becomes active and fills everything that depends on the sizing.
        Details = massLiquidSizer.getDetails()
        ' Replaces the Load-time title, which has no product, by putting the product type and name
        ' between the two language parts.
        lblTitle.Text = mdlMain.language.get("pres_Title") & " " & Details.get("ProductType") & " " & Details.get("ProductName") & " " & mdlMain.language.get("pres_Title2")
        ' Each column title carries its unit, in brackets on a second line.
        lblFlowRateTitle.Text = mdlMain.language.get("pres_Flowrate") & vbCrLf & "[" & Details.get("Flowrate_Unit") & "]"
        lblFlowVelocityTitle.Text = mdlMain.language.get("pres_Velocity") & vbCrLf & "[" & Details.get("Velocity_Unit") & "]"
        lblPressureDropTitle.Text = mdlMain.language.get("pres_Pressure_Drop") & vbCrLf & "[" & Details.get("PressureDrop_Unit") & "]"

        ' Columns 1 and 3 hold the values beside the captions that Load puts in columns 0 and 2,
        ' one line each. The liquid name goes through TruncateString with 18 here, while the
        ' printed conditions use the full name.
        lblDataUsedCol(1).Text = TruncateString(Details.get("Liquid_Name"), 18) & vbCrLf & Details.get("Min_Flowrate") & vbCrLf & Details.get("Max_Flowrate")
        lblDataUsedCol(3).Text = Details.get("Density") & vbCrLf & Details.get("Viscosity")
        ' The chosen spread is kept across activations, so the table is redrawn from the new
        ' Details with the same spread.
        ShowTable()
    End Sub

    ''' <summary>
    ''' End stops the whole application, which is why moving between forms uses Show and Hide rather
    ''' than Close.
    ''' </summary>
    Private Sub frmMASSPressDropLiquid_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub

    Private Sub frmMASSPressDropLiquid_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SetupBranding(Me, imgLogo, Nothing, Nothing)
        lblTitle.Text = mdlMain.language.get("pres_Title") & " " & mdlMain.language.get("pres_Title2")
        lblReynoldNo_Title.Text = mdlMain.language.get("pres_Reynolds_No")
        lblMaxErrorTitle.Text = mdlMain.language.get("pres_Max_Error") & vbCrLf & "[" & mdlMain.language.get("input_ProcentOfFlow") & "]"

        lblBack.Text = mdlMain.language.get("Back")
        lblPrint.Text = mdlMain.language.get("Print")
        lblDataUsed.Text = mdlMain.language.get("pres_Data_For_Calc_Msg")
        lblDataUsedCol(0).Text = mdlMain.language.get("input_Liquid_Name") & vbCrLf & mdlMain.language.get("input_MinFlow") & vbCrLf & mdlMain.language.get("input_MaxFlow")
        lblDataUsedCol(2).Text = mdlMain.language.get("input_Density") & vbCrLf & mdlMain.language.get("input_Viscosity")
        lblMsg_End.Text = mdlMain.language.get("show_Msg_End")
        lblCopyright.Text = mdlMain.language.get("Copyright")
        lblQfunction.Text = mdlMain.language.get("pres_Qfunction")
        Me.Text = mdlMain.language.get("TitleMASS")

        ' Items are inserted at fixed positions, and getSelectedRange maps those positions to list
        ' keys. A change in this order must be matched there.
        cmbQfunction.Items.Clear()
        cmbQfunction.Items.Insert(0, mdlMain.language.get("pres_QFunc_Exp"))
        cmbQfunction.Items.Insert(1, mdlMain.language.get("pres_QFunc_Lin"))
        cmbQfunction.Items.Insert(2, mdlMain.language.get("pres_QFunc_Log"))
        ' Linear is the default spread.
        cmbQfunction.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' The frame, the image and the label all print, so the whole button area responds to a click.
    ''' </summary>
    Private Sub fraPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraPrint.Click
        PrintTable()
    End Sub

    Private Sub imgPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgPrint.Click
        PrintTable()
    End Sub

    Private Sub lblPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblPrint.Click
        PrintTable()
    End Sub

    ''' <summary>
    ''' The frame, the image and the label of the back button share the same action.
    ''' </summary>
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
    ''' The form is only hidden, so its state and its data stay in place if it is shown again.
    ''' </summary>
    Private Sub GoBack()
        frmMASSOutputLiquid.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Binding the dialog to detailsPrint makes the printer the user picks apply to that document;
    ''' Print then raises PrintPage.
    ''' </summary>
    Private Sub PrintTable()
        ' Only whole-document printing is offered.
        printDialog.AllowCurrentPage = False
        printDialog.AllowSelection = False
        printDialog.AllowSomePages = False
        printDialog.Document = detailsPrint

        ' On Cancel nothing is printed.
        If printDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The document is named after the on-screen title, which includes the product.
            detailsPrint.DocumentName = lblTitle.Text
            ' With OriginAtMargins False, drawing coordinates start at the page corner, so
            ' PrintPage places every block from MarginBounds itself.
            detailsPrint.OriginAtMargins = False
            detailsPrint.Print()
        End If
    End Sub

    ''' <summary>
    ''' Each block draws from printPt and returns the next free Y, so the order of blocks is the
    ''' vertical order on paper.
    ''' </summary>
    Private Sub detailsPrint_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles detailsPrint.PrintPage
        ' MarginBounds is an integer Rectangle and widens to RectangleF here.
        Dim pageRect As RectangleF = e.MarginBounds
        Dim printPt As New System.Drawing.PointF(pageRect.X, pageRect.Y)

        ' Each constructor receives the current printPt by value, so printPt must be updated from
        ' the previous Draw before the next block is built.
        Dim header As New PrintHeader(e.Graphics, pageRect, printPt, lblTitle.Text)
        printPt.Y = header.Draw()

        Dim columnTitles As String() = {lblFlowRateTitle.Text, lblPressureDropTitle.Text, lblFlowVelocityTitle.Text, lblReynoldNo_Title.Text, lblMaxErrorTitle.Text}
        ' Passes the same list that the screen shows, so the printout follows the spread chosen in
        ' the combo.
        Dim table As New PrintTable(e.Graphics, pageRect, printPt, columnTitles, getSelectedRange(), "", True)
        printPt.Y = table.Draw()

        ' The five input values come from Details without truncation, paired with the same
        ' language captions that the screen uses.
        Dim conditions As Condition() = {
            New Condition(mdlMain.language.get("input_Liquid_Name"), Details.get("Liquid_Name")),
            New Condition(mdlMain.language.get("input_MinFlow"), Details.get("Min_Flowrate")),
            New Condition(mdlMain.language.get("input_MaxFlow"), Details.get("Max_Flowrate")),
            New Condition(mdlMain.language.get("input_Density"), Details.get("Density")),
            New Condition(mdlMain.language.get("input_Viscosity"), Details.get("Viscosity"))}
        ' The caption is drawn as a bold title, and each value is aligned past the widest key.
        Dim printConditions As New PrintConditions(e.Graphics, pageRect, printPt, mdlMain.language.get("pres_Data_For_Calc_Msg"), conditions)
        printPt.Y = printConditions.Draw()

        ' Prints the same closing message that the form shows below the table.
        Dim printMessage As New PrintString(e.Graphics, pageRect, printPt, lblMsg_End.Text, False)
        printPt.Y = printMessage.Draw()

        ' The footer's return value is not used. HasMorePages is never set, so only one page is
        ' printed.
        Dim footer As New PrintFooter(e.Graphics, pageRect, printPt)
        footer.Draw()
    End Sub
End Class
