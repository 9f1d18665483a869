' Collects the inputs for sizing a MAG flow meter (flow range, flow unit, minimum accuracy,
' maximum velocity with its unit, sensor type and an optional preferred size) and hands them to
' magSizer.setParameters before showing the output form. Load fills the unit and sensor-type
' lists, using Branding to filter the sensor types and sizes offered. It also builds flowUnitMap,
' so the flow unit shown to the user can be turned back into the data store's own unit object. The
' min and max flow unit combos are kept on the same index. Closing this form ends the application,
' while the navigation handlers only hide it.
Option Strict Off
Option Explicit On
Imports com.siemens.sui.pi.sc.flow
Imports com.siemens.sui.pi.sc.flow.data
Friend Class frmMAGInput
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keys are the display copies placed in both flow unit combos, with each name missing its
    ''' first character; values are the original data store units. Filled in Load and read in
    ''' cmdNext_Click, where the selected combo item itself is the lookup key.
    ''' </summary>
    Private flowUnitMap As Dictionary(Of Data.Unit, Data.Unit)

    ''' <summary>
    ''' Keeps the min flow unit on the max unit's index. The count check skips syncing while Load
    ''' has added an item to one combo but not yet to the other, so the index always exists in the
    ''' target list.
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
    ''' Mirror of the max-unit handlers, so picking either flow unit moves both.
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
    ''' Any change of sensor type rebuilds the preferred-size list for that type.
    ''' </summary>
    Private Sub cmbSensorChoice_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbSensorChoice.SelectedIndexChanged
        UpdateSensorSize_Preferred(Me.cmbSensorChoice.SelectedItem)
    End Sub

    Private Sub cmdNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNext.Click
        Try
            ' TryCast gives Nothing when the leading blank entry is selected, so no preferred size
            ' is passed.
            Dim specPrefI As Data.mag.SensorSize = TryCast(cmbSensorSize_Preferred.SelectedItem, Data.mag.SensorSize)
            ' Decimal points are turned into commas before the text values go to the sizer. Only
            ' the max flow unit is passed, mapped back to its original unit; the min unit always
            ' matches it through the sync handlers.
            magSizer.setParameters(txtMin_Flowrate.Text.Replace(".", ","), txtMax_Flowrate.Text.Replace(".", ","), flowUnitMap(CType(cmbMax_Flowrate_Unit.SelectedItem, Data.Unit)), txtMinAccuracy.Text.Replace(".", ","), txtMaxVelocity.Text.Replace(".", ","), CType(cmbMaxVelocity_Unit.SelectedItem, Data.Unit), CType(cmbSensorChoice.SelectedItem, Data.mag.SensorType), specPrefI)
            Call frmMAGOutput.Show()
            Hide()
        Catch eI As java.lang.IllegalArgumentException
            MsgBox(eI.getMessage, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Text)
        End Try
    End Sub

    ''' <summary>
    ''' Clears and rebuilds the list, starting with a blank item that stands for no preference,
    ''' followed by the size of each sensor of the type that Branding allows.
    ''' </summary>
    Private Sub UpdateSensorSize_Preferred(ByRef type As com.siemens.sui.pi.sc.flow.data.mag.SensorType)
        Dim preferredI As Data.mag.MAGDataStore = DataStore.getInstance.getMagData()
        Me.cmbSensorSize_Preferred.Items.Clear()
        Me.cmbSensorSize_Preferred.Items.Add("")
        Dim sI As Data.mag.Sensor
        For Each sI In type.getSensors()
            If Branding.getInstance.allowMAGSensor(sI) Then
                Me.cmbSensorSize_Preferred.Items.Add(CType(sI.getSize, Data.mag.SensorSize))
            End If
        Next sI
    End Sub

    ''' <summary>
    ''' End stops the whole application, so closing this window is not a way back to another form.
    ''' </summary>
    Private Sub frmMAGInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub frmMAGInput_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SetupBranding(Me, imgLogo, Nothing, Nothing)
        Dim magDataN As Data.mag.MAGDataStore = DataStore.getInstance.getMagData()

        flowUnitMap = New Dictionary(Of Data.Unit, Data.Unit)
        Dim flowrateUnit1, flowrateUnit2, velocityUnit As Data.Unit
        Dim sensorTypeI As Data.mag.SensorType
        For Each flowrateUnit1 In DataStore.getInstance.getUnits.getUnits(UnitType.VOLUME_FLOWRATE)
            ' Copy keeps the id, type, factor and constant but drops the first character of the
            ' name; the "m3/h" default check below compares this shortened name.
            flowrateUnit2 = New Data.Unit(flowrateUnit1.getId, flowrateUnit1.getName.Substring(1), flowrateUnit1.getType, flowrateUnit1.getFactor, flowrateUnit1.getConstant)
            flowUnitMap.Add(flowrateUnit2, flowrateUnit1)
            cmbMin_Flowrate_Unit.Items.Add(flowrateUnit2)
            cmbMax_Flowrate_Unit.Items.Add(flowrateUnit2)
            If flowrateUnit2.getName = "m3/h" Then
                cmbMin_Flowrate_Unit.SelectedItem = flowrateUnit2
                cmbMax_Flowrate_Unit.SelectedItem = flowrateUnit2
            End If
        Next flowrateUnit1

        ' Velocity units are listed as stored, so no mapping is needed for them.
        For Each velocityUnit In DataStore.getInstance.getUnits.getUnits(UnitType.VELOCITY)
            cmbMaxVelocity_Unit.Items.Add(velocityUnit)
            If velocityUnit.getName = "m/s" Then
                cmbMaxVelocity_Unit.SelectedItem = velocityUnit
            End If
        Next velocityUnit

        Text = language.get("TitleMAG")
        lblTitle.Text = language.get("input_Titel")
        lblMsg.Text = language.get("input_MAG_Msg")
        lblLiquid_Name.Text = language.get("input_Liquid_Name")
        lblLiquid_Name2.Text = language.get("input_Liquid_Name_Txt")
        lblMin_Flowrate.Text = language.get("input_MinFlow")
        lblMax_Flowrate.Text = language.get("input_MaxFlow")
        lblMinAccuracy.Text = language.get("input_MinAccuracy")
        lblMaxVelocity.Text = language.get("input_MaxVelocity")
        lblSensorChoice.Text = language.get("input_SensorChoice")
        lblMinAccuracy_Unit.Text = language.get("input_ProcentOfFlow_2")
        lblSensorSize_Preferred.Text = language.get("input_SensorSize_Preferred")
        cmdNext.Text = language.get("input_Next") & " >"
        cmdReset.Text = language.get("input_Reset")
        lblBack.Text = language.get("Back")
        lblMainMenu.Text = language.get("MainMenu")
        lblCopyright.Text = language.get("Copyright")

        lblLeaveBlank(0).Text = language.get("input_LeaveBlank")
        lblLeaveBlank(1).Text = language.get("input_LeaveBlank")
        lblLeaveBlank(2).Text = language.get("input_LeaveBlank")

        ' Places the message 10 pixels under the title, whatever height the translated title has.
        lblMsg.Top = lblTitle.Top + lblTitle.Height + 10

        Me.txtMin_Flowrate.Focus()

        Me.cmbSensorChoice.Items.Clear()
        ' Only sensor types allowed by Branding are listed; MAG3100 becomes the default when it is
        ' among them.
        For Each sensorTypeI In magDataN.getSensorTypes()
            If Branding.getInstance.allowMAGSensorType(sensorTypeI) Then
                Me.cmbSensorChoice.Items.Add(sensorTypeI)
                If sensorTypeI.getName = "MAG3100" Then
                    Me.cmbSensorChoice.SelectedItem = sensorTypeI
                End If
            End If
        Next sensorTypeI
        ' Falls back to the first listed type when MAG3100 is not offered.
        If Me.cmbSensorChoice.SelectedItem Is Nothing Then
            Me.cmbSensorChoice.SelectedItem = Me.cmbSensorChoice.Items(0)
        End If
        ' Setting SelectedItem above may already have run the selection handler. Because the list
        ' is cleared first, repeating the rebuild here still leaves a single set of entries.
        UpdateSensorSize_Preferred(Me.cmbSensorChoice.SelectedItem)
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
    ''' Hides rather than closes, so FormClosed and its End do not run and the entered values
    ''' remain.
    ''' </summary>
    Private Sub GoBack()
        Call frmWelcome.Show()
        Hide()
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

    Private Sub cmdReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdReset.Click

        'reset waarden
        txtMin_Flowrate.Text = ""
        txtMax_Flowrate.Text = ""

        Dim flowrateUnit As Data.Unit
        ' Only the max flow unit is set; the sync handlers move the min unit to the same index.
        For Each flowrateUnit In Me.cmbMax_Flowrate_Unit.Items
            If flowrateUnit.getName = "m3/h" Then
                Me.cmbMax_Flowrate_Unit.SelectedItem = flowrateUnit
                Exit For
            End If
        Next flowrateUnit

        txtMinAccuracy.Text = ""
        txtMaxVelocity.Text = ""
        Dim velocityUnit As Data.Unit
        For Each velocityUnit In Me.cmbMaxVelocity_Unit.Items
            If velocityUnit.getName = "m/s" Then
                Me.cmbMaxVelocity_Unit.SelectedItem = velocityUnit
                Exit For
            End If
        Next velocityUnit

        Dim sensorTypeN As Data.mag.SensorType
        For Each sensorTypeN In Me.cmbSensorChoice.Items
            ' If MAG3100 is not offered, the current sensor type stays selected.
            If sensorTypeN.getName = "MAG3100" Then
                Me.cmbSensorChoice.SelectedItem = sensorTypeN
                Exit For
            End If
        Next sensorTypeN
        ' Rebuilding here also resets the preferred size when the sensor type did not change and
        ' so raised no selection event; after the rebuild, no size is selected.
        UpdateSensorSize_Preferred(Me.cmbSensorChoice.SelectedItem)
    End Sub

End Class
