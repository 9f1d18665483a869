' Presents the gas mass-flow sizing results as a six-row table of meter candidates that can be
' scrolled. On each activation it fetches the overview map from the shared sizer and sets the
' scrollbar range from the size of the "Overview" list. It scrolls to the first acceptable item
' and then draws the six visible rows through ShowTable, using the scroll value as the list
' offset. Clicking a row's accept label stores that item's sensor ID in the sizer and moves on to
' the pressure-drop form. Back and main-menu controls navigate away, and closing the form ends the
' application.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32
Imports System.Math
Imports java.util

Friend Class frmMASSOutputGas
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both fields are refreshed in the Activated handler, which has to run before ShowTable or a
    ''' row click uses OverviewList.
    ''' </summary>
    Private Overview As Map
    Private OverviewList As List

    ''' <summary>
    ''' Shows or hides every control of one table row. The separator lines are indexed one ahead of
    ''' the rows, so row n toggles lineVandret(n + 1).
    ''' </summary>
    Private Sub rowVisible(ByVal n As Integer, ByVal vis As Boolean)
        lblAccept(CShort(n)).Visible = vis
        lblProduct_Ver(CShort(n)).Visible = vis
        lblError_Min(CShort(n)).Visible = vis
        lblError_Max(CShort(n)).Visible = vis
        lblPressure_Drop_Max(CShort(n)).Visible = vis
        lblMach_No(CShort(n)).Visible = vis
        lblHigh_MachNo(CShort(n)).Visible = vis
        shpGray(CShort(n)).Visible = vis
        lineVandret(CShort(n + 1)).Visible = vis
    End Sub

    ''' <summary>
    ''' Fills rows 0 to 5 with the list items starting at RecordID, which is the scrollbar value.
    ''' For example, RecordID 3 shows items 3 to 8.
    ''' </summary>
    Private Sub ShowTable(ByVal RecordID As Short)
        Dim DarkColor As System.Drawing.Color
        Dim BrightColor As System.Drawing.Color
        Dim Overview_item As com.siemens.sui.pi.sc.flow.mass.result.GasOverviewItem

        Dim row As Short ' row/line. Rows start from zero

        ' The last row index is capped at size - 1, so a list of 4 items fills rows 0 to 3. An
        ' empty list gives -1, which skips the loop and hides all six rows.
        Dim MAX_ROWS As Short = 5
        If MAX_ROWS > OverviewList.size() - 1 Then
            MAX_ROWS = CShort(OverviewList.size() - 1)
        End If

        'iterate through the sensors (=rows)
        For row = 0 To MAX_ROWS

            Overview_item = DirectCast(OverviewList.[get](CShort(row + RecordID)), com.siemens.sui.pi.sc.flow.mass.result.GasOverviewItem)

            rowVisible(row, True)
            lblAccept(row).Visible = True
            lineVandret(CShort(row + 1)).Visible = True

            lblProduct_Ver(row).Text = Overview_item.getProductVersion() & " " & Overview_item.getMeterSize()
            lblError_Min(row).Text = Overview_item.getErrorMinFlowRate()
            lblError_Max(row).Text = Overview_item.getErrorMaxFlowRate()
            lblPressure_Drop_Max(row).Text = Overview_item.getPressureDropMaxFlowRate()
            lblMach_No(row).Text = Overview_item.getMachNo()
            ' The "too high" label is shown only when the item reports a flow velocity warning.
            lblHigh_MachNo(row).Visible = Overview_item.isFlowVelocityWarning()

            'set table colors
            If (Not Overview_item.isAcceptable()) Then
                '"not acceptable" -> gray
                DarkColor = System.Drawing.Color.Gray
                ' Unacceptable items get gray text on white, and acceptable ones get black on
                ' light gray.
                BrightColor = System.Drawing.Color.White
            Else
                '"acceptable" -> black
                DarkColor = System.Drawing.Color.Black
                BrightColor = System.Drawing.Color.LightGray
            End If

            lblAccept(row).ForeColor = DarkColor
            lblProduct_Ver(row).ForeColor = DarkColor
            lblError_Min(row).ForeColor = DarkColor
            lblError_Max(row).ForeColor = DarkColor
            lblPressure_Drop_Max(row).ForeColor = DarkColor
            lblMach_No(row).ForeColor = DarkColor

            lblAccept(row).BackColor = BrightColor
            lblProduct_Ver(row).BackColor = BrightColor
            lblError_Min(row).BackColor = BrightColor
            lblError_Max(row).BackColor = BrightColor
            lblPressure_Drop_Max(row).BackColor = BrightColor
            lblMach_No(row).BackColor = BrightColor
            lblHigh_MachNo(row).BackColor = BrightColor

            ' The gray shape behind a row appears only for acceptable items.
            shpGray(row).Visible = Overview_item.isAcceptable()

        Next

        'make the rest of the rows invisible
        row = CShort(MAX_ROWS + 1)
        ' Hides the rows that had no item, so rows left from an earlier, longer list do not stay
        ' on screen.
        While row <= 5
            rowVisible(row, False)
            row = row + 1
        End While

    End Sub


    Private Sub frmMASSOutputGas_Activated(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Activated

        ' The overview is read again on every activation, so returning from the input page shows
        ' the newly calculated results.
        Overview = mdlMain.massGasSizer.getOverview()
        OverviewList = DirectCast(Overview.[get]("Overview"), List)

        'Initialize scrollbar
        If OverviewList.size() < 6 Then
            vscrSensors.Minimum = 0
            vscrSensors.Maximum = 0
        Else
            'Parameter according to the number of products
            vscrSensors.Minimum = 0
            vscrSensors.Maximum = OverviewList.size() - 6
        End If
        vscrSensors.Value = 0
        vscrSensors.Visible = True

        ' When there is nothing to scroll, the bar is hidden and the table starts at item 0.
        If vscrSensors.Maximum = vscrSensors.Minimum Then
            vscrSensors.Visible = False
        ElseIf Overview.size() > 5 Then

            'set the first meter size which is acceptable

            Dim i As Short
            For i = 0 To OverviewList.size() - 1
                Try
                    Dim item As com.siemens.sui.pi.sc.flow.mass.result.AbstractOverviewItem = DirectCast(OverviewList.[get](i), com.siemens.sui.pi.sc.flow.mass.result.AbstractOverviewItem)
                    If (item.isAcceptable()) Then
                        ' The scroll position is clamped so the window never runs past the list
                        ' end. With 10 items and the first acceptable item at 8, the value becomes
                        ' 4 and items 4 to 9 are shown.
                        If i > OverviewList.size() - 6 Then
                            vscrSensors.Value = OverviewList.size() - 6
                        Else
                            vscrSensors.Value = i
                        End If
                        ' Only the first acceptable item sets the position.
                        Exit For
                    End If
                Catch ex As System.Exception
                End Try
            Next i
        End If

        'Print the data in the table
        lblDataUsedCol(1).Text = Overview.[get]("Min_Flowrate") & vbCrLf & Overview.[get]("Max_Flowrate") & vbCrLf & Overview.[get]("OperatingPressure")

        ' The right column of the input summary shows density, viscosity and sound speed as three
        ' lines, matching the captions set in Load.
        lblDataUsedCol(3).Text = Overview.[get]("Density") & vbCrLf & Overview.[get]("Viscosity") & vbCrLf & Overview.[get]("SoundSpeed")

        ' The table is drawn only after the scroll value is settled, so the rows match the
        ' scrollbar's position.
        ShowTable(CType(vscrSensors.Value, Short))

    End Sub

    Private Sub frmMASSOutputGas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        End
    End Sub

    Private Sub frmMASSOutputGas_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load

        mdlMain.SetupBranding(Me, imgLogo, Nothing, Nothing)

        'Load language selected
        Console.WriteLine(mdlMain.language.[get]("show_Msg"))
        ' All captions come from the shared language map, keyed by text IDs.
        lblTitle.Text = mdlMain.language.[get]("input_Titel")
        lblMsg.Text = mdlMain.language.[get]("show_Msg")
        lblProduct_Ver_Title.Text = mdlMain.language.[get]("show_Product_Ver") & " / " & mdlMain.language.[get]("show_Meter_Size")
        lblError_Min_Title.Text = mdlMain.language.[get]("show_Error_Min")
        lblError_Max_Title.Text = mdlMain.language.[get]("show_Error_Max")
        lblPressure_Drop_Max_Title.Text = mdlMain.language.[get]("show_Pressure_Drop_Max")
        lblMach_No_Title.Text = mdlMain.language.[get]("show_Mach_No")
        lblHigh_MachNo_Title.Text = mdlMain.language.[get]("pres_Velocity_Short")

        Dim n As Short
        ' Each of the six rows gets the same warning and accept captions, so ShowTable only needs
        ' to toggle visibility and colors.
        For n = 0 To 5
            lblHigh_MachNo(n).Text = mdlMain.language.[get]("show_Too_High")
        Next n

        Me.Text = mdlMain.language.[get]("TitleMASS")
        For n = 0 To 5
            lblAccept(n).Text = mdlMain.language.[get]("show_Accept")
        Next n
        lblMsg_End.Text = mdlMain.language.[get]("show_Msg_End") & vbCrLf & vbCrLf & mdlMain.language.[get]("show_Mach_No_Def")
        lblBack.Text = mdlMain.language.[get]("Back")
        lblMainMenu.Text = mdlMain.language.[get]("MainMenu")
        lblCopyright.Text = mdlMain.language.[get]("Copyright")
        lblDataUsed.Text = mdlMain.language.[get]("pres_Data_For_Calc_Msg")
        lblDataUsedCol(0).Text = mdlMain.language.[get]("input_MinFlow") & vbCrLf & mdlMain.language.[get]("input_MaxFlow") & vbCrLf & mdlMain.language.[get]("input_Operating_Pres")

        lblDataUsedCol(2).Text = mdlMain.language.[get]("input_Density") & vbCrLf & mdlMain.language.[get]("input_Viscosity") & vbCrLf & mdlMain.language.[get]("pres_Sound_Speed")


        ' Places the message 7 pixels below the title, whose height depends on the loaded text.
        lblMsg.Top = lblTitle.Top + lblTitle.Height + 7

    End Sub

    Private Sub fraBack_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraBack.Click
        GoBack()
    End Sub

    Private Sub imgBack_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles imgBack.Click
        GoBack()
    End Sub

    Private Sub lblAccept_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles lblAccept.Click

        ' The clicked label's array index is a row number, and adding the scroll value turns it
        ' into a list index. For example, row 2 with scroll value 3 selects item 5.
        Dim Meter_Nr As Short = lblAccept.GetIndex(DirectCast(eventSender, System.Windows.Forms.Label))

        'show next page (pressure drop)

        'Save meter size selected
        Dim p As New TreeMap()
        ' Only the sensor ID is passed on, as a string under the key "SensorID".
        p.put("SensorID", DirectCast(OverviewList.[get](Meter_Nr + vscrSensors.Value), com.siemens.sui.pi.sc.flow.mass.result.AbstractOverviewItem).getSensorID().ToString())
        massGasSizer.setIdentification(p)

        ' The pressure-drop form is shown before this one is hidden.
        frmMASSPressDropGas.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Shared target of the three back controls. It returns to the input form and only hides this
    ''' one, so Activated reloads the results when the form is shown again.
    ''' </summary>
    Private Sub GoBack()
        'go to input page
        frmMASSInputGas.Show()
        Me.Hide()
    End Sub

    Private Sub lblBack_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles lblBack.Click
        GoBack()
    End Sub

    Private Sub vscrSensors_Change(ByVal newScrollValue As Integer)
        ' Redraws the table once scrolling ends.
        ShowTable(CShort(newScrollValue))
    End Sub

    Private Sub vscrSensors_ThumbTrack(ByVal newScrollValue As Integer)
        ' Redraws the table while the thumb is dragged, so the rows follow the drag live.
        ShowTable(CShort(newScrollValue))
    End Sub

    Private Sub fraMainMenu_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles fraMainMenu.Click
        GoMainMenu(Me)
    End Sub

    Private Sub imgMainMenu_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles imgMainMenu.Click
        GoMainMenu(Me)
    End Sub

    Private Sub lblMainMenu_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles lblMainMenu.Click
        GoMainMenu(Me)
    End Sub

    Private Sub vscrSensors_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles vscrSensors.Scroll
        ' Only thumb drags and the end of a scroll trigger a redraw, and other scroll event types
        ' are ignored.
        Select Case eventArgs.Type
            Case System.Windows.Forms.ScrollEventType.ThumbTrack
                vscrSensors_ThumbTrack(eventArgs.NewValue)
            Case System.Windows.Forms.ScrollEventType.EndScroll
                vscrSensors_Change(eventArgs.NewValue)
        End Select
    End Sub

End Class
