' Shows the sensor and transmitter systems from magSizer's overview as a six-row table that the
' scrollbar pages through. Each activation reloads the list and its data-used summary, then
' scrolls to the first acceptable item; Load only fills the translated captions. ShowTable and
' lblAccept_Click share OverviewList and the scrollbar value, so a screen row plus that value
' names the same list item in both. Accepting a row stores its ids in magSizer and moves to
' frmMAGPressDrop, Back returns to frmMAGInput, and closing the form ends the program.
Option Strict Off
Option Explicit On

Imports com.siemens.sui.pi.sc.flow.mag.result
Imports java.util
''' <summary>
''' The overview of the sensor and transmitter systems that suit the MAG input. Clicking a row's
''' accept label opens the details of that system.
''' </summary>
Friend Class frmMAGOutput
	Inherits System.Windows.Forms.Form
	Dim Overview As Map
	Dim OverviewList As List

	' Rows are only visible, if they contain data
	Private Sub rowVisible(ByVal n As Integer, ByVal vis As Boolean)
		lblAccept.Item(n).Visible = vis
		lblProduct_Ver.Item(n).Visible = vis
		lblMeter_Min_Flowrate.Item(n).Visible = vis
		lblVelocity_Max.Item(n).Visible = vis
		lblError_Min.Item(n).Visible = vis
		lblError_Max.Item(n).Visible = vis
		shpGray.Item(n).Visible = vis
		lineVandret.Item(n + 1).Visible = vis
	End Sub

	''' <summary>
	''' Shows six rows starting at list item RecordID; screen row i holds item i + RecordID.
	''' </summary>
	Private Sub ShowTable(ByVal RecordID As Short)
		Dim i As Short
		' The last screen row to fill, clamped to the list: 3 items give 2, so rows 0 to 2 are
		' filled and 3 to 5 hidden, and an empty list gives -1, so no row is filled.
		Dim MaxTableRows As Short = 5

		If MaxTableRows > OverviewList.size() - 1 Then
			MaxTableRows = CShort(OverviewList.size() - 1)
		End If

		For i = 0 To MaxTableRows
			Dim bgColor, fgColor As System.Drawing.Color
			' When the list is longer than six, RecordID is at most size - 6, so i + RecordID
			' stays inside the list.
			Dim item As OverviewItem = OverviewList.get(i + RecordID)
			rowVisible(i, True)
			lblProduct_Ver.Item(i).Text = item.getProduct_Ver & " " & item.getMeter_Size
			lblMeter_Min_Flowrate.Item(i).Text = item.getMeter_Min_Flowrate
			lblVelocity_Max.Item(i).Text = item.getVelocity_Max
			lblError_Min.Item(i).Text = item.getError_Min
			lblError_Max.Item(i).Text = item.getError_Max

			' Unacceptable items get a gray-and-white pair, acceptable ones black and light gray;
			' the loop below applies the pair to every column of the row.
			If Not item.isAcceptable Then
				bgColor = System.Drawing.Color.Gray
				fgColor = System.Drawing.Color.White
			Else
				bgColor = System.Drawing.Color.Black
				fgColor = System.Drawing.Color.LightGray
			End If

			For Each column As Microsoft.VisualBasic.Compatibility.VB6.LabelArray In New Microsoft.VisualBasic.Compatibility.VB6.LabelArray() {lblAccept, lblProduct_Ver, lblMeter_Min_Flowrate, lblVelocity_Max, lblError_Min, lblError_Max}
				column.Item(i).ForeColor = bgColor
				column.Item(i).BackColor = fgColor
			Next column
			shpGray.Item(i).Visible = item.isAcceptable
		Next i

		' Hides leftover rows so text from an earlier, longer list does not stay on screen.
		For i = MaxTableRows + 1 To 5
			rowVisible(i, False)
		Next i
	End Sub

	Private Sub frmMAGOutput_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		' Runs on every activation, including returns from later screens, so the table follows the
		' sizer's latest overview.
		Overview = magSizer.getOverview
		OverviewList = Overview.get("Overview")

		vscrSensors.Minimum = 0
		' The maximum is the first item of the last full window: 10 items give 4, showing items 4
		' to 9; six or fewer give 0 and hide the scrollbar.
		vscrSensors.Maximum = System.Math.Max(0, OverviewList.size() - 6)
		vscrSensors.Value = 0
		vscrSensors.Visible = vscrSensors.Maximum > 0

		' Scrolls to the first acceptable item, clamped so a full window of six still shows.
		Dim i As Integer
		For i = 0 To OverviewList.size() - 1
			If CType(OverviewList.get(i), OverviewItem).isAcceptable Then
				' With 10 items and the first acceptable one at index 7, the value becomes Min(7,
				' 4) = 4.
				vscrSensors.Value = System.Math.Min(i, vscrSensors.Maximum)
				Exit For
			End If
		Next i
		' One value per line, lined up with the captions Load puts in the first column.
		lblDataUsedCol.Item(1).Text = Overview.get("Sensor_Choice") & vbCrLf & Overview.get("Min_Flowrate") & vbCrLf & Overview.get("Max_Flowrate")
		ShowTable(vscrSensors.Value)
	End Sub

	''' <summary>
	''' End stops the whole application, not just this form.
	''' </summary>
	Private Sub frmMAGOutput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub

	Private Sub frmMAGOutput_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		SetupBranding(Me, imgLogo, Nothing, Nothing)
		lblTitle.Text = language.get("input_Titel")
		lblMsg.Text = language.get("show_Msg")
		lblProduct_Ver_Title.Text = language.get("show_Product_Ver") & " / " & language.get("show_Meter_Size")
		lblMeter_Min_Flowrate_Title.Text = language.get("show_Meter_Min_Flowrate")
		lblVelocity_Max_Title.Text = language.get("show_Velocity_Max")
		lblError_Min_Title.Text = language.get("show_Error_Min")
		lblError_Max_Title.Text = language.get("show_Error_Max")
		Dim idx As Short
		For idx = 0 To 5
			lblAccept(idx).Text = language.get("show_Accept")
		Next
		lblMsg_End.Text = language.get("show_Msg_End")
		lblBack.Text = language.get("Back")
		lblMainMenu.Text = language.get("MainMenu")
		lblCopyright.Text = language.get("Copyright")
		lblDataUsed.Text = language.get("pres_MAG_Data_For_Calc_Msg")
		lblDataUsedCol.Item(0).Text = language.get("input_SensorChoice") & vbCrLf & language.get("input_MinFlow") & vbCrLf & language.get("input_MaxFlow")
		Me.Text = language.get("TitleMAG")
		' The title may wrap when translated, so the message is moved below its actual height.
		lblMsg.Top = lblTitle.Top + lblTitle.Height + 10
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
	''' The clicked row index plus the scroll offset gives the list item; its ids are handed to the
	''' sizer as strings before the details page reads them.
	''' </summary>
	Private Sub lblAccept_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblAccept.Click
		' The screen row; adding the scroll value maps it back to the list item shown there.
		Dim Index As Short = lblAccept.GetIndex(eventSender)
		Dim system As OverviewItem = OverviewList.get(Index + vscrSensors.Value)

		Dim idmap As TreeMap = New TreeMap
		idmap.put("TransmitterID", system.getTransmitterID.ToString)
		idmap.put("SensorID", system.getSensorID.ToString)
		' Stored before the next screen is shown, so the details page finds these ids when it
		' reads them.
		magSizer.setIdentification(idmap)

		frmMAGPressDrop.Show()
		Me.Hide()
	End Sub

	Private Sub GoBack()
		frmMAGInput.Show()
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

	Private Sub vscrSensors_Scroll(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles vscrSensors.Scroll
		Select Case eventArgs.Type
			' Redraws while the thumb is dragged and when scrolling ends; NewValue is the list
			' index of the top row.
			Case System.Windows.Forms.ScrollEventType.ThumbTrack, System.Windows.Forms.ScrollEventType.EndScroll
				ShowTable(eventArgs.NewValue)
		End Select
	End Sub
End Class
