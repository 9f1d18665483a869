' Collects the inputs for sizing a liquid mass flow meter, passes them to the shared sizer in
' mdlMain and moves on to the output form. On load it fills each unit combo from the data store
' and preselects a default unit by its name. It also fills the preferred-sensor list with a blank
' entry followed by the liquid sensors the branding allows. The min and max flow-rate unit combos
' are kept on the same index by four handlers that copy one selection to the other. Reset restores
' empty fields and the same defaults, and closing the form ends the application.
Option Strict Off
Option Explicit On

Imports com.siemens.sui.pi.sc.flow.data
Imports com.siemens.sui.pi.sc.flow.data.mass
Imports java.lang

Friend Class frmMASSInputLiquid
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' The copy runs only when both combos hold the same number of items. During Load the min list
	''' gets each unit one step before the max list, so the guard keeps an index from being copied
	''' into a shorter list.
	''' </summary>
	Private Sub cmbMax_Flowrate_Unit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMax_Flowrate_Unit.TextChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			cmbMin_Flowrate_Unit.SelectedIndex = cmbMax_Flowrate_Unit.SelectedIndex
		End If
	End Sub

	Private Sub cmbMax_Flowrate_Unit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMax_Flowrate_Unit.SelectedIndexChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			cmbMin_Flowrate_Unit.SelectedIndex = cmbMax_Flowrate_Unit.SelectedIndex
		End If
	End Sub

	''' <summary>
	''' Mirrors in the other direction, so a change made in either flow-rate combo moves both.
	''' </summary>
	Private Sub cmbMin_Flowrate_Unit_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMin_Flowrate_Unit.TextChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			cmbMax_Flowrate_Unit.SelectedIndex = cmbMin_Flowrate_Unit.SelectedIndex
		End If
	End Sub

	Private Sub cmbMin_Flowrate_Unit_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMin_Flowrate_Unit.SelectedIndexChanged
		If cmbMax_Flowrate_Unit.Items.Count = cmbMin_Flowrate_Unit.Items.Count Then
			cmbMax_Flowrate_Unit.SelectedIndex = cmbMin_Flowrate_Unit.SelectedIndex
		End If
	End Sub

    ''' <summary>
    ''' Decimal points typed in the numeric fields are turned into commas before the text is handed
    ''' to the sizer. An IllegalArgumentException from setParameters is shown as a warning, and this
    ''' form stays open with its values intact.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        Try
            Dim prefSensor As Object = cmbSensorSize_Preferred.SelectedItem
            ' The blank first entry of the sensor list means no preference and is passed on as
            ' Nothing.
            If prefSensor IsNot Nothing AndAlso prefSensor.Equals("") Then
                prefSensor = Nothing
            End If

            ' Only the max flow-rate unit is passed. The min value is read in that same unit,
            ' which the mirroring handlers keep selected in both combos.
            mdlMain.massLiquidSizer.setParameters(txtLiquid_Name.Text, _
                                     txtMin_Flowrate.Text.Replace(".", ","), _
                                     txtMax_Flowrate.Text.Replace(".", ","), _
                                     cmbMax_Flowrate_Unit.SelectedItem, _
                                     txtViscosity_Max.Text.Replace(".", ","), _
                                     cmbViscosity_Max_Unit.SelectedItem, _
                                     txtDensity.Text.Replace(".", ","), _
                                     cmbDensity_Unit.SelectedItem, _
                                     txtMax_Pressure_Drop.Text.Replace(".", ","), _
                                     cmbMax_Pressure_Drop_Unit.SelectedItem, _
                                     prefSensor)

            ' Reached only when setParameters returned without throwing.
            frmMASSOutputLiquid.Show()
            Me.Hide()
        Catch ex As IllegalArgumentException
            MsgBox(ex.getMessage, MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End Try
    End Sub

	''' <summary>
	''' Focus returns to the liquid name on every activation, including when the user comes back
	''' from another form.
	''' </summary>
	Private Sub frmMASSInputLiquid_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		txtLiquid_Name.Focus()
	End Sub

    ''' <summary>
    ''' End stops the whole program, so closing this window does not return to another form. GoBack
    ''' and Hide do not raise this event.
    ''' </summary>
    Private Sub frmMASSInputLiquid_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

	Private Sub frmMASSInputLiquid_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        SetupBranding(Me, imgLogo, Nothing, Nothing)

        ' init data
        Dim massData As MASSDataStore = DataStore.getInstance.getMassData

		' init units

		For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In DataStore.getInstance.getUnits.getUnits(UnitType.MASS_FLOWRATE)
			cmbMin_Flowrate_Unit.Items.Add(fsUnit)
			cmbMax_Flowrate_Unit.Items.Add(fsUnit)
			' The default is chosen by an exact name match. If no unit has that name, the combo is
			' left with no selection and SelectedItem is Nothing.
			If fsUnit.getName.Equals("kg/h") Then
				cmbMin_Flowrate_Unit.SelectedItem = fsUnit
				cmbMax_Flowrate_Unit.SelectedItem = fsUnit
			End If
		Next fsUnit


        ' Dynamic and kinematic viscosity units share one combo, so the user can enter either
        ' kind.
        For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In DataStore.getInstance.getUnits.getUnits(UnitType.DYNAMIC_VISCOSITY, UnitType.KINEMATIC_VISCOSITY)
            cmbViscosity_Max_Unit.Items.Add(fsUnit)
            If fsUnit.getName.Equals("cP  (mPa*s)") Then
                cmbViscosity_Max_Unit.SelectedItem = fsUnit
            End If
        Next fsUnit

        For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In DataStore.getInstance.getUnits.getUnits(UnitType.DENSITY)
            cmbDensity_Unit.Items.Add(fsUnit)
            If fsUnit.getName.Equals("kg/m3") Then
                cmbDensity_Unit.SelectedItem = fsUnit
            End If
        Next fsUnit

        For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In DataStore.getInstance.getUnits.getUnits(UnitType.PRESSURE)
            cmbMax_Pressure_Drop_Unit.Items.Add(fsUnit)
            If fsUnit.getName.Equals("bar") Then
                cmbMax_Pressure_Drop_Unit.SelectedItem = fsUnit
            End If
        Next fsUnit

        ' Clearing first keeps index 0 as the blank no-preference entry that cmdNext checks for.
        cmbSensorSize_Preferred.Items.Clear()
        cmbSensorSize_Preferred.Items.Add("")

        For Each fsSensor As Sensor In massData.getLiquidSensors
            ' Sensors the branding rejects never appear and cannot be chosen.
            If Branding.getInstance.allowMASSSensor(fsSensor) Then
                cmbSensorSize_Preferred.Items.Add(fsSensor)
            End If
        Next fsSensor

        lblTitle.Text = language.get("input_Titel")
		lblMsg.Text = language.get("input_Msg")
		lblLiquid_Name.Text = language.get("input_Liquid_Name")
		lblMin_Flowrate.Text = language.get("input_MinFlow")
		lblMax_Flowrate.Text = language.get("input_MaxFlow")
		lblViscosity_Max.Text = language.get("input_Viscosity")
		lblDensity.Text = language.get("input_Density")
		lblMax_Pressure_Drop.Text = language.get("input_Max_Pressure_Drop")
		lblSensorSize_Preferred.Text = language.get("input_SensorSize_Preferred")
		lblLeaveBlank(2).Text = language.get("input_LeaveBlank")

		cmdNext.Text = language.get("input_Next") & " >"
		cmdReset.Text = language.get("input_Reset")
		lblBack.Text = language.get("Back")
		lblMainMenu.Text = language.get("MainMenu")

		lblCopyright.Text = language.get("Copyright")
		Me.Text = language.get("TitleMASS")
		' The message label is placed 10 pixels below the title's bottom edge.
		lblMsg.Top = lblTitle.Top + lblTitle.Height + 10 'Dynamically adapt to different languages

	End Sub

	''' <summary>
	''' The form is hidden rather than closed, so FormClosed does not end the program and the
	''' entered values are still there when the form is shown again.
	''' </summary>
	Private Sub GoBack()

		frmWelcome.Show()
		Me.Hide()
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
	''' Only the max flow-rate unit is reset directly. Setting it fires the mirroring handler, which
	''' moves the min combo to the same index.
	''' </summary>
	Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
		txtLiquid_Name.Text = ""
		txtMin_Flowrate.Text = ""
		txtMax_Flowrate.Text = ""
		txtViscosity_Max.Text = ""
		txtDensity.Text = ""
		txtMax_Pressure_Drop.Text = ""
		' Exit For stops at the first unit with the matching name. The same pattern is used for
		' the other unit combos.
		For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In cmbMax_Flowrate_Unit.Items
			If fsUnit.getName.Equals("kg/h") Then
				cmbMax_Flowrate_Unit.SelectedItem = fsUnit
				Exit For
			End If
		Next fsUnit

		For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In cmbViscosity_Max_Unit.Items
			If fsUnit.getName.Equals("cP  (mPa*s)") Then
				cmbViscosity_Max_Unit.SelectedItem = fsUnit
				Exit For
			End If
		Next fsUnit

		For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In cmbDensity_Unit.Items
			If fsUnit.getName.Equals("kg/m3") Then
				cmbDensity_Unit.SelectedItem = fsUnit
				Exit For
			End If
		Next fsUnit

		For Each fsUnit As com.siemens.sui.pi.sc.flow.data.Unit In cmbMax_Pressure_Drop_Unit.Items
			If fsUnit.getName.Equals("bar") Then
				cmbMax_Pressure_Drop_Unit.SelectedItem = fsUnit
				Exit For
			End If
		Next fsUnit
		' This clears the selection, including the blank entry, and cmdNext then passes Nothing as
		' the preferred sensor.
		cmbSensorSize_Preferred.SelectedItem = Nothing
	End Sub

End Class
