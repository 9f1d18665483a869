' Shows liquid mass-flow sizing results from massLiquidSizer's overview map as a six-row table
' that scrolls, with the chosen flow, density and viscosity inputs shown beside it. Each time the
' form is activated it reloads the map, sets the scrollbar range, scrolls toward the first
' acceptable item and fills the rows through ShowTable. Scroll events then redraw the table from
' the new scroll value. Clicking a row's accept label sends that item's sensor ID to
' massLiquidSizer and opens the pressure-drop form. Overview and OverviewList are filled on
' activation, so scrolling and row clicks depend on that having run first.
Option Strict Off
Option Explicit On

Imports com.siemens.sui.pi.sc.flow.mass.result
Imports java.util
Friend Class frmMASSOutputLiquid
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Map read from massLiquidSizer; besides the item list it holds the flow-rate, density and
	''' viscosity values shown in lblDataUsedCol.
	''' </summary>
	Dim Overview As Map
	''' <summary>
	''' Items stored under the "Overview" key; the item behind table row i is at index i plus the
	''' scroll value.
	''' </summary>
	Dim OverviewList As List
	
	' Rows are only visible, if they contain data
	Private Sub rowVisible(ByVal n As Integer, ByVal vis As Boolean)
		lblAccept.Item(n).Visible = vis
		lineVandret.Item(n + 1).Visible = vis
		lblProduct_Ver.Item(n).Visible = vis
		lblError_Min.Item(n).Visible = vis
		lblError_Max.Item(n).Visible = vis
		lblPressure_Drop_Max.Item(n).Visible = vis
		shpGray.Item(n).Visible = vis
		lineVandret.Item(n + 1).Visible = vis
	End Sub
	
	''' <summary>
	''' RecordID is the list index of the item shown in row 0. Rows 0 to MaxTableRows are filled and
	''' any rows after that are hidden.
	''' </summary>
	Private Sub ShowTable(ByVal RecordID As Short)
		Dim i As Short
		Dim MaxTableRows As Short
		
		MaxTableRows = 5
		
		' With fewer than six items the last row index is capped at size - 1. For example, 3 items
		' give rows 0 to 2, and rows 3 to 5 are hidden by the loop at the end.
		If MaxTableRows > OverviewList.size() - 1 Then
			MaxTableRows = CShort(OverviewList.size() - 1)
		End If
		
		For i = 0 To MaxTableRows
			Dim bgColor, fgColor As System.Drawing.Color
			Dim item As LiquidOverviewItem
			item = OverviewList.get(i + RecordID)
			rowVisible(i, True)
			lblProduct_Ver.Item(i).Text = item.getProductVersion & " " & item.getMeterSize
			lblError_Min.Item(i).Text = item.getErrorMinFlowRate
			lblError_Max.Item(i).Text = item.getErrorMaxFlowRate
			lblPressure_Drop_Max.Item(i).Text = item.getPressureDropMaxFlowRate
			
			' Unacceptable items get gray text on a white background. Acceptable items get black
			' on light gray and also show their gray shape.
			If Not item.isAcceptable Then
				bgColor = System.Drawing.Color.Gray
				fgColor = System.Drawing.Color.White
			Else
				bgColor = System.Drawing.Color.Black
				fgColor = System.Drawing.Color.LightGray
			End If
			
			lblAccept.Item(i).ForeColor = bgColor
			lblProduct_Ver.Item(i).ForeColor = bgColor
			lblError_Min.Item(i).ForeColor = bgColor
			lblError_Max.Item(i).ForeColor = bgColor
			lblPressure_Drop_Max.Item(i).ForeColor = bgColor
			lblAccept.Item(i).BackColor = fgColor
			lblProduct_Ver.Item(i).BackColor = fgColor
			lblError_Min.Item(i).BackColor = fgColor
			lblError_Max.Item(i).BackColor = fgColor
			lblPressure_Drop_Max.Item(i).BackColor = fgColor
			shpGray.Item(i).visible = item.isAcceptable
		Next i
		
		' This loop does not run when all six rows are filled.
		For i = MaxTableRows + 1 To 5
			rowVisible(i, False)
		Next i
	End Sub
	
	Private Sub frmMASSOutputLiquid_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Overview = massLiquidSizer.getOverview
		OverviewList = Overview.get("Overview")
		
		' A maximum of size - 6 keeps every visible row inside the list. For example, 9 items give
		' a maximum of 3, and a value of 3 shows items 3 to 8. Fewer than six items give a 0 to 0
		' range, and the scrollbar is hidden below.
		If OverviewList.size() < 6 Then
			vscrSensors.Minimum = 0
			vscrSensors.Maximum = 0
		Else
			vscrSensors.Minimum = 0
			vscrSensors.Maximum = OverviewList.size() - 6
		End If
		
		vscrSensors.Value = 0
		vscrSensors.Visible = True
		
		If vscrSensors.Maximum = vscrSensors.Minimum Then
			vscrSensors.Visible = False
		ElseIf Overview.size > 5 Then
			Dim i As Short
			' Looks for the first acceptable item and scrolls to it. The value is clamped to size
			' - 6 so the window stays full. Any exception while reading an item is ignored and the
			' search goes on.
			For i = 0 To OverviewList.size Step 1
				Try
					Dim item As AbstractOverviewItem = OverviewList.get(i)
					If item.isAcceptable Then
						If (i > OverviewList.size - 6) Then
							vscrSensors.Value = OverviewList.size - 6
						Else
							vscrSensors.Value = i
						End If
						Exit For
					End If
				Catch ex As Exception
				End Try
			Next i
		End If
		lblDataUsedCol.Item(1).Text = Overview.get("Min_Flowrate") & vbCrLf & Overview.get("Max_Flowrate")
		lblDataUsedCol.Item(3).Text = Overview.get("Density") & vbCrLf & Overview.get("Viscosity")
		ShowTable(vscrSensors.Value)
	End Sub
	
	''' <summary>
	''' End stops the whole application, not just this form.
	''' </summary>
	Private Sub frmMASSOutputLiquid_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		End
	End Sub
	
	''' <summary>
	''' Fills all the fixed captions from the language table. The result values are filled later, on
	''' activation.
	''' </summary>
	Private Sub frmMASSOutputLiquid_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		SetupBranding(Me, imgLogo, Nothing, Nothing)
		lblTitle.Text = language.get("input_Titel")
		lblMsg.Text = language.get("show_Msg")
		lblProduct_Ver_Title.Text = language.get("show_Product_Ver") & " / " & language.get("show_Meter_Size")
		lblError_Min_Title.Text = language.get("show_Error_Min")
		lblError_Max_Title.Text = language.get("show_Error_Max")
		lblPressure_Drop_Max_Title.Text = language.get("show_Pressure_Drop_Max")
		Dim idx As Object
		For idx = 0 To 5
			lblAccept(idx).Text = language.get("show_Accept")
		Next
		lblMsg_End.Text = language.get("show_Msg_End")
		lblBack.Text = language.get("Back")
		lblMainMenu.Text = language.get("MainMenu")
		lblCopyright.Text = language.get("Copyright")
		lblDataUsedCol.Item(0).Text = language.get("input_MinFlow") & vbCrLf & language.get("input_MaxFlow")
		lblDataUsedCol.Item(2).Text = language.get("input_Density") & vbCrLf & language.get("input_Viscosity")
		Me.Text = language.get("TitleMASS")
		' The title height is known only after its text is set, so the message is placed below it
		' at this point.
		lblMsg.Top = lblTitle.Top + lblTitle.Height + 10
	End Sub
	
	Private Sub fraBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles fraBack.Click
		GoBack()
	End Sub
	
	Private Sub imgBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgBack.Click
		GoBack()
	End Sub
	
	Private Sub lblAccept_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblAccept.Click
		Dim Index As Short = lblAccept.GetIndex(eventSender)
		
		Dim idmap As TreeMap = New TreeMap
		
		' Adding the scroll offset to the row index gives the list item that the clicked row
		' shows.
		Dim sensor As AbstractOverviewItem = OverviewList.get(Index + vscrSensors.Value)
		idmap.put("SensorID", sensor.getSensorID.ToString)
		massLiquidSizer.setIdentification(idmap)
		
		frmMASSPressDropLiquid.Show()
		Me.Hide()
	End Sub
	
	Private Sub GoBack()
		frmMASSInputLiquid.Show()
		Me.Hide()
	End Sub
	
	Private Sub lblBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblBack.Click
		GoBack()
	End Sub
	
	Private Sub vscrSensors_Change(ByVal newScrollValue As Integer)
		ShowTable(newScrollValue)
	End Sub
	
	Private Sub vscrSensors_ThumbTrack(ByVal newScrollValue As Integer)
		ShowTable(newScrollValue)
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
	
	''' <summary>
	''' Dragging the thumb redraws the table continuously, and the end of any scroll redraws it once
	''' more. Other scroll event types do nothing.
	''' </summary>
	Private Sub vscrSensors_Scroll(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles vscrSensors.Scroll
		Select Case eventArgs.Type
			Case System.Windows.Forms.ScrollEventType.ThumbTrack
				vscrSensors_ThumbTrack(eventArgs.NewValue)
			Case System.Windows.Forms.ScrollEventType.EndScroll
				vscrSensors_Change(eventArgs.NewValue)
		End Select
	End Sub
End Class
