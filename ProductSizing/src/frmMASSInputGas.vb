' Collects the operating conditions for sizing a gas mass-flow application and passes them as
' strings plus selected units to massGasSizer.setParameters. Load fills the gas, unit, sensor and
' atom-count lists, and the unit handlers keep paired unit boxes on the same index.
' updateSelectedGas shows the extra rows that the chosen gas needs and then stacks the visible
' rows so that hidden ones leave no gap. cmdNext picks one of three setParameters overloads,
' depending on whether the gas is "Other gas" and whether it has a stored density, then shows the
' output form.
Option Strict Off
Option Explicit On

Imports com.siemens.sui.pi.sc.flow.data
Imports com.siemens.sui.pi.sc.flow.data.mass

Partial Friend Class frmMASSInputGas
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Min and max flow rate share one unit: each box's handlers copy its index to the other, so a
	''' change in either ends with both on the same index. The equal-count guard matters during
	''' Load, where items are added to Min before Max, so the two lists briefly differ in length and
	''' an index from the longer list could be out of range for the shorter one.
	''' </summary>
	Private Sub cmbMax_Flowrate_Unit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMax_Flowrate_Unit.TextChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			  'set minimum flow rate to same unit as maximum flow rate
			  cmbMin_Flowrate_Unit.SelectedIndex = cmbMax_Flowrate_Unit.SelectedIndex
			End If
	End Sub
	
	Private Sub cmbMax_Flowrate_Unit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMax_Flowrate_Unit.SelectedIndexChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			  'set minimum flow rate to same unit as maximum flow rate
			  cmbMin_Flowrate_Unit.SelectedIndex = cmbMax_Flowrate_Unit.SelectedIndex
			End If
	End Sub
	
	''' <summary>
	''' Max pressure drop and operating pressure are kept on the same pressure unit, with the same
	''' count guard as the flow-rate pair, since Load adds each pressure unit to the operating box
	''' first.
	''' </summary>
	Private Sub cmbMax_Pressure_Drop_Unit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMax_Pressure_Drop_Unit.TextChanged
		If cmbMax_Pressure_Drop_Unit.Items.Count = cmbOperating_Pres_Unit.Items.Count Then
			  'set operating pressure unit to same unit as max. allowable differential pressure
			  cmbOperating_Pres_Unit.SelectedIndex = cmbMax_Pressure_Drop_Unit.SelectedIndex
			End If
	End Sub
	
	Private Sub cmbMax_Pressure_Drop_Unit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMax_Pressure_Drop_Unit.SelectedIndexChanged
		If cmbMax_Pressure_Drop_Unit.Items.Count = cmbOperating_Pres_Unit.Items.Count Then
			  'set operating pressure unit to same unit as max. allowable differential pressure
			  cmbOperating_Pres_Unit.SelectedIndex = cmbMax_Pressure_Drop_Unit.SelectedIndex
			End If
	End Sub
	
	Private Sub cmbMin_Flowrate_Unit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMin_Flowrate_Unit.TextChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			  'set maximum flow rate to same unit as minimum flow rate
			  cmbMax_Flowrate_Unit.SelectedIndex = cmbMin_Flowrate_Unit.SelectedIndex
			End If
	End Sub
	
	Private Sub cmbMin_Flowrate_Unit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMin_Flowrate_Unit.SelectedIndexChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			  'set maximum flow rate to same unit as minimum flow rate
			  cmbMax_Flowrate_Unit.SelectedIndex = cmbMin_Flowrate_Unit.SelectedIndex
			End If
	End Sub
	
	Private Sub cmbOperating_Pres_Unit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbOperating_Pres_Unit.TextChanged
		If cmbMax_Pressure_Drop_Unit.Items.Count = cmbOperating_Pres_Unit.Items.Count Then
			  'set max. allowable pressure drop unit to same unit as operating pressure
			  cmbMax_Pressure_Drop_Unit.SelectedIndex = cmbOperating_Pres_Unit.SelectedIndex
			End If
	End Sub
	
	Private Sub cmbOperating_Pres_Unit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbOperating_Pres_Unit.SelectedIndexChanged
		If cmbMax_Pressure_Drop_Unit.Items.Count = cmbOperating_Pres_Unit.Items.Count Then
			  'set max. allowable pressure drop unit to same unit as operating pressure
			  cmbMax_Pressure_Drop_Unit.SelectedIndex = cmbOperating_Pres_Unit.SelectedIndex
			End If
	End Sub
	
	''' <summary>
	''' Validates the gas-specific inputs, calls the sizer, and on success moves on to the output
	''' form. Any IllegalArgumentException, whether thrown here or by setParameters, is shown in a
	''' message box and the form stays open. Other exception types are not caught.
	''' </summary>
	Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
		Try
			  
			  ' Stays 0 unless the atom row is shown, which happens only for "Other gas", the only
			  ' branch that passes it on.
			  Dim noAtoms As Integer
			  
			  If cmbNo_Atoms.Visible Then
					Dim atoms As String = cmbNo_Atoms.Text
					' The three list texts map to 1, 2 and 3, so ">2 atoms" is sent as 3. An empty
					' selection matches none of them and throws.
					If atoms = "1 atom" Then
						noAtoms = 1
					ElseIf atoms = "2 atoms" Then 
						noAtoms = 2
					ElseIf atoms = ">2 atoms" Then 
						noAtoms = 3
					Else
						Throw New java.lang.IllegalArgumentException("Error in application with atom count selection")
					End If
				End If
				
				Dim preferredSensorSize As Object
				preferredSensorSize = cmbSensorSize_Preferred.SelectedItem
				' The blank first entry means no preferred sensor. It is turned into Nothing so
				' that the later cast to Sensor does not fail on a String. A cleared selection
				' after Reset is already Nothing and passes straight through.
				If preferredSensorSize IsNot Nothing AndAlso preferredSensorSize.Equals("") Then
					preferredSensorSize = Nothing
				End If
				
				If cmbGas.SelectedItem Is Nothing Then
					Throw New java.lang.IllegalArgumentException(language.Get("input_Gas_Msg"))
				Else 
					' The gas list holds Gas objects plus one String entry, so the string is
					' tested before any cast to Gas.
					If cmbGas.SelectedItem.Equals("Other gas") Then
						' Every numeric text has each "." replaced by "," before it is passed on,
						' so "1.5" arrives as "1,5". The minimum and maximum flow rates both use
						' the min-flow unit, which the sync handlers keep equal to the max-flow
						' unit.
						massGasSizer.setParameters(txtGas_Name.Text, txtMin_Flowrate.Text.Replace(".", ","), txtMax_Flowrate.Text.Replace(".", ","), CType(cmbMin_Flowrate_Unit.SelectedItem, Unit), txtOperating_Pres.Text.Replace(".", ","), CType(cmbOperating_Pres_Unit.SelectedItem, Unit), txtTemperature.Text.Replace(".", ","), CType(cmbTemperature_Unit.SelectedItem, Unit), txtDensity.Text.Replace(".", ","), CType(cmbDensity_Unit.SelectedItem, Unit), txtViscosity_Max.Text.Replace(".", ","), CType(cmbViscosity_Max_Unit.SelectedItem, Unit), noAtoms, txtMax_Pressure_Drop.Text.Replace(".", ","), CType(cmbMax_Pressure_Drop_Unit.SelectedItem, Unit), CType(preferredSensorSize, Sensor))
					Else 
						Dim tmpSelectedGas As Gas = CType(cmbGas.SelectedItem, Gas)
						' A stored gas without its own density takes the density typed by the
						' user; a gas with a density uses the overload that has no density
						' arguments. This matches the rows that updateSelectedGas shows.
						If tmpSelectedGas.getDensity() Is Nothing Then
							massGasSizer.setParameters(CType(cmbGas.SelectedItem, Gas), txtMin_Flowrate.Text.Replace(".", ","), txtMax_Flowrate.Text.Replace(".", ","), CType(cmbMin_Flowrate_Unit.SelectedItem, Unit), txtOperating_Pres.Text.Replace(".", ","), CType(cmbOperating_Pres_Unit.SelectedItem, Unit), txtTemperature.Text.Replace(".", ","), CType(cmbTemperature_Unit.SelectedItem, Unit), txtDensity.Text.Replace(".", ","), CType(cmbDensity_Unit.SelectedItem, Unit), txtMax_Pressure_Drop.Text.Replace(".", ","), CType(cmbMax_Pressure_Drop_Unit.SelectedItem, Unit), CType(preferredSensorSize, Sensor))
						Else 
							massGasSizer.setParameters(CType(cmbGas.SelectedItem, Gas), txtMin_Flowrate.Text.Replace(".", ","), txtMax_Flowrate.Text.Replace(".", ","), CType(cmbMin_Flowrate_Unit.SelectedItem, Unit), txtOperating_Pres.Text.Replace(".", ","), CType(cmbOperating_Pres_Unit.SelectedItem, Unit), txtTemperature.Text.Replace(".", ","), CType(cmbTemperature_Unit.SelectedItem, Unit), txtMax_Pressure_Drop.Text.Replace(".", ","), CType(cmbMax_Pressure_Drop_Unit.SelectedItem, Unit), CType(preferredSensorSize, Sensor))
						End If

					End If
				End If
				
				' This runs only if no exception was thrown above.
				frmMASSOutputGas.Show()
				Me.Hide()
				
			Catch exc As java.lang.IllegalArgumentException
				MsgBox(exc.getMessage(), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, Me.Text)
			End Try
	End Sub
	
	''' <summary>
	''' Runs the layout again each time the form is activated, such as on its first display and when
	''' returning from another form. During Load the form is not yet displayed, so Control.Visible
	''' reads False for every control and the row stacking cannot place rows correctly until now.
	''' </summary>
	Private Sub frmMASSInputGas_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		updateSelectedGas()
		cmbGas.Focus() 'UmToVB6.2.0 Manually added code
	End Sub
	
    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub frmMASSInputGas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
	
	''' <summary>
	''' Fills all lists once, picks default units, and sets the localized texts.
	''' </summary>
	Private Sub frmMASSInputGas_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SetupBranding(Me, imgLogo, Nothing, Nothing)
		

		Dim massData As MASSDataStore = DataStore.getInstance().getMassData()
		Dim gases() As Gas = massData.getGases()
		For Each gasItem As Gas In gases
			    cmbGas.Items.Add(gasItem)
			Next gasItem
		' The literal "Other gas" is added after the stored gases as a plain String. cmdNext and
		' updateSelectedGas compare against this exact text.
		cmbGas.Items.Add("Other gas") 'UmToVB6.2.0 Manually added code
		updateSelectedGas()
		
        ' Mass and volume flow units are listed together, with kg/h as the default for both flow
        ' boxes.
        Dim selectableFlowrateUnits() As Unit = DataStore.getInstance().getUnits().getUnits(UnitType.MASS_FLOWRATE, UnitType.VOLUME_FLOWRATE)
			For Each flowrateUnit As Unit In selectableFlowrateUnits
				cmbMin_Flowrate_Unit.Items.Add(flowrateUnit)
				cmbMax_Flowrate_Unit.Items.Add(flowrateUnit)
				If flowrateUnit.getName().Equals("kg/h") Then
					cmbMin_Flowrate_Unit.SelectedItem = flowrateUnit
					cmbMax_Flowrate_Unit.SelectedItem = flowrateUnit
				End If
			Next flowrateUnit
			
			Dim selectableViscosityUnits() As Unit = DataStore.getInstance().getUnits().getUnits(UnitType.DYNAMIC_VISCOSITY, UnitType.KINEMATIC_VISCOSITY)
			For Each viscosityUnit As Unit In selectableViscosityUnits
				cmbViscosity_Max_Unit.Items.Add(viscosityUnit)
				If viscosityUnit.getName().Equals("cP  (mPa*s)") Then
					cmbViscosity_Max_Unit.SelectedItem = viscosityUnit
				End If
			Next viscosityUnit
			
			Dim selectableDensityUnits() As Unit = DataStore.getInstance().getUnits().getUnits(UnitType.DENSITY)
			For Each densityUnit As Unit In selectableDensityUnits
				cmbDensity_Unit.Items.Add(densityUnit)
				If densityUnit.getName().Equals("kg/m3") Then
					cmbDensity_Unit.SelectedItem = densityUnit
				End If
			Next densityUnit
			
			Dim selectablePresDropUnits() As Unit = DataStore.getInstance().getUnits().getUnits(UnitType.PRESSURE)
			For Each pressureUnit As Unit In selectablePresDropUnits
				cmbOperating_Pres_Unit.Items.Add(pressureUnit)
				cmbMax_Pressure_Drop_Unit.Items.Add(pressureUnit)
				If pressureUnit.getName().Equals("bar") Then
					cmbOperating_Pres_Unit.SelectedItem = pressureUnit
					cmbMax_Pressure_Drop_Unit.SelectedItem = pressureUnit
				End If
			Next pressureUnit
			
			Dim selectableTemperatureUnits() As Unit = DataStore.getInstance().getUnits().getUnits(UnitType.TEMPERATURE)
			For Each temperatureUnit As Unit In selectableTemperatureUnits
				cmbTemperature_Unit.Items.Add(temperatureUnit)
				' Matches a unit whose name is "C" after its first character. For example, a
				' two-character name "°C" gives "C" and becomes the default.
				If temperatureUnit.getName().Substring(1).Equals("C") Then
					cmbTemperature_Unit.SelectedItem = temperatureUnit
				End If
			Next temperatureUnit
			
			' Index 0 is a blank entry that stands for no preferred sensor; cmdNext turns it into
			' Nothing.
			cmbSensorSize_Preferred.Items.Clear()
			cmbSensorSize_Preferred.Items.Add("") 'source for this empty item is silly but done like this in the original software: sensor group is not required in the gas formula.
			Dim sensors() As Sensor = massData.getGasSensors()
			For Each sensorItem As Sensor In sensors
				cmbSensorSize_Preferred.Items.Add(sensorItem)
			Next sensorItem
			
			cmbNo_Atoms.Items.Add("1 atom")
			cmbNo_Atoms.Items.Add("2 atoms")
			cmbNo_Atoms.Items.Add(">2 atoms")
			
			' Connect the labels to language variables
			lblTitle.Text = language.Get("input_Titel")
			lblMsg.Text = language.Get("input_Msg")
			lblGas.Text = language.Get("menu_Gas") & ":" 'UmToVB6.2.0 Manually added code
			lblGas_Name.Text = language.Get("input_Gas_Name")
			lblMin_Flowrate.Text = language.Get("input_MinFlow")
			lblMax_Flowrate.Text = language.Get("input_MaxFlow")
			lblViscosity_Max.Text = language.Get("input_Viscosity")
			lblDensity.Text = language.Get("input_Density")
			lblMax_Pressure_Drop.Text = language.Get("input_Max_Pressure_Drop")
			cmdNext.Text = language.Get("input_Next") & " >"
			cmdReset.Text = language.Get("input_Reset")
			lblOperating_Pres.Text = language.Get("input_Operating_Pres")
			lblTemperature.Text = language.Get("input_Temperature")
			lblNo_Atoms.Text = language.Get("input_No_Atoms")
			lblPress_Def.Text = language.Get("input_Press_Def")
			lblSensorSize_Preferred.Text = language.Get("input_SensorSize_Preferred")
            lblLeaveBlank.Text = language.Get("input_LeaveBlank")
			lblBack.Text = language.Get("Back")
			lblMainMenu.Text = language.Get("MainMenu")
			lblCopyright.Text = language.Get("Copyright")
			Me.Text = language.Get("TitleMASS")
			
			' Title position
			lblMsg.Top = lblTitle.Top + lblTitle.Height + 10
		
	End Sub
	
	''' <summary>
	''' Hides all optional rows, then shows them by case. "Other gas" shows name, operating density,
	''' viscosity and atom count. A stored gas with no density shows only a standard-density row. A
	''' stored gas with a density, or no selection, shows none of them. The density label text also
	''' changes with the case.
	''' </summary>
	Private Sub updateSelectedGas()
		
		lblGas_Name.Visible = False
		txtGas_Name.Visible = False
		lblDensity.Visible = False
		txtDensity.Visible = False
		cmbDensity_Unit.Visible = False
		lblViscosity_Max.Visible = False
		txtViscosity_Max.Visible = False
		cmbViscosity_Max_Unit.Visible = False
		lblNo_Atoms.Visible = False
		cmbNo_Atoms.Visible = False
		
		If cmbGas.SelectedItem Is Nothing Then
		Else 
			If cmbGas.SelectedItem.Equals("Other gas") Then
				lblDensity.Text = language.Get("input_Density_Operating")
				lblGas_Name.Visible = True
				txtGas_Name.Visible = True
				lblDensity.Visible = True
				txtDensity.Visible = True
				cmbDensity_Unit.Visible = True
				lblViscosity_Max.Visible = True
				txtViscosity_Max.Visible = True
				cmbViscosity_Max_Unit.Visible = True
				lblNo_Atoms.Visible = True
				cmbNo_Atoms.Visible = True
			Else
				Dim tmpSelectedGas As Gas = CType(cmbGas.SelectedItem, Gas)
				If tmpSelectedGas.getDensity() Is Nothing Then
					lblDensity.Text = language.Get("input_Density_Norm")
					lblDensity.Visible = True
					txtDensity.Visible = True
					cmbDensity_Unit.Visible = True
				End If
			End If
		End If
		
		
		' Each inner array is one row. Row 0 (gas) is the anchor and is never moved. Each later
		' control is positioned from the first control of the row before it, which the loop has
		' already moved.
		Dim cntl As System.Windows.Forms.Control
		Dim ctlsToMove As New System.Collections.Generic.List(Of Control())
		ctlsToMove.Add(New Control(){lblGas, cmbGas})
		ctlsToMove.Add(New Control(){lblGas_Name, txtGas_Name})
		ctlsToMove.Add(New Control(){lblMin_Flowrate, txtMin_Flowrate, cmbMin_Flowrate_Unit})
		ctlsToMove.Add(New Control(){lblMax_Flowrate, txtMax_Flowrate, cmbMax_Flowrate_Unit})
		ctlsToMove.Add(New Control(){lblOperating_Pres, txtOperating_Pres, cmbOperating_Pres_Unit, lblPress_Def})
		ctlsToMove.Add(New Control(){lblTemperature, txtTemperature, cmbTemperature_Unit})
		ctlsToMove.Add(New Control(){lblDensity, txtDensity, cmbDensity_Unit})
		ctlsToMove.Add(New Control(){lblViscosity_Max, txtViscosity_Max, cmbViscosity_Max_Unit})
		ctlsToMove.Add(New Control(){lblNo_Atoms, cmbNo_Atoms})
		ctlsToMove.Add(New Control(){lblMax_Pressure_Drop, txtMax_Pressure_Drop, cmbMax_Pressure_Drop_Unit})
		ctlsToMove.Add(New Control(){lblSensorSize_Preferred, cmbSensorSize_Preferred, lblLeaveBlank})
		Dim i As Integer
		' Example: if the gas label is at Y=100 and a stored gas with a density is chosen, the gas
		' name row stays at 100, the flow rows go to 130 and 160, operating pressure to 190 and
		' temperature to 220. Density, viscosity and atoms all collapse onto 220, max pressure
		' drop goes to 250 and sensor size to 280.
		For i = 1 To ctlsToMove.Count - 1
			For Each cntl In ctlsToMove.Item(i)
				If cntl.Visible Then
					'Visible controls are placed one row below the previous row
					cntl.Location = New System.Drawing.Point(cntl.Location.X, ctlsToMove.Item(i - 1)(0).Location.Y + 30)
				Else
					'Hidden controls take the position of the previous row
					cntl.Location = New System.Drawing.Point(cntl.Location.X, ctlsToMove.Item(i - 1)(0).Location.Y)
				End If
			Next cntl
		Next i
		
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
	''' Returns to the welcome form and only hides this one, so its inputs are still there when it
	''' is shown again.
	''' </summary>
	Private Sub GoBack()
		frmWelcome.Show()
		Me.Hide()
	End Sub
	
	''' <summary>
	''' The three Main Menu click targets share one action, just as the three Back targets share
	''' GoBack.
	''' </summary>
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
	''' Any change of gas rebuilds the visible rows and their positions.
	''' </summary>
	Private Sub cmbGas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGas.SelectedIndexChanged
		Me.updateSelectedGas()
	End Sub
	
	
	''' <summary>
	''' Clears all entries and sets the default units again. Only the max flow and operating
	''' pressure boxes are set here; their paired boxes follow through the sync handlers. Each unit
	''' loop stops at the first name that matches.
	''' </summary>
	Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
		
        'Sets the default values
		txtGas_Name.Text = ""
		txtMin_Flowrate.Text = ""
		txtMax_Flowrate.Text = ""
		txtOperating_Pres.Text = ""
		txtTemperature.Text = ""
		txtDensity.Text = ""
		txtViscosity_Max.Text = ""
		txtMax_Pressure_Drop.Text = ""
		' Clearing the gas and then calling updateSelectedGas hides every optional row, whatever
		' was visible before.
		cmbGas.SelectedItem = Nothing
		updateSelectedGas()
		For Each max_Flowrate_Unit As Unit In cmbMax_Flowrate_Unit.Items
			If max_Flowrate_Unit.getName().Equals("kg/h") Then
				cmbMax_Flowrate_Unit.SelectedItem = max_Flowrate_Unit
				Exit For
			End If
		Next max_Flowrate_Unit
		For Each viscosity_Max_Unit As Unit In cmbViscosity_Max_Unit.Items
			If viscosity_Max_Unit.getName().Equals("cP  (mPa*s)") Then
				cmbViscosity_Max_Unit.SelectedItem = viscosity_Max_Unit
				Exit For
			End If
		Next viscosity_Max_Unit
		For Each density_Unit As Unit In cmbDensity_Unit.Items
			If density_Unit.getName().Equals("kg/m3") Then
				cmbDensity_Unit.SelectedItem = density_Unit
				Exit For
			End If
		Next density_Unit
		For Each operating_Pres_Unit As Unit In cmbOperating_Pres_Unit.Items
			If operating_Pres_Unit.getName().Equals("bar") Then
				cmbOperating_Pres_Unit.SelectedItem = operating_Pres_Unit
				Exit For
			End If
		Next operating_Pres_Unit
		For Each temperature_Unit As Unit In cmbTemperature_Unit.Items
			If temperature_Unit.getName().Substring(1).Equals("C") Then
				cmbTemperature_Unit.SelectedItem = temperature_Unit
				Exit For
			End If
		Next temperature_Unit
		' This sets the sensor box to no selection rather than to the blank item. cmdNext treats
		' both as no preferred sensor.
		cmbSensorSize_Preferred.SelectedItem = Nothing
		cmbNo_Atoms.SelectedItem = Nothing
		
	End Sub
End Class
