Imports com.siemens.sui.pi.sc.flow.data

''' <summary>The program's jobs from its start: language, product, welcome, introduction and input.</summary>
Public Class ProgramJobTests

    ''' <summary>
    ''' Checks that picking a language in the first form reaches all three sizers, not just the
    ''' program's language pack.
    ''' </summary>
    <Fact>
    Public Sub ChoosingALanguageGivesItsPackToTheProgramAndTheSizers()
        OnScreen(Sub()
                     ' Picks entry 3 of the language list, whose code must then be "de".
                     ChooseLanguage(3)
                     Assert.Equal("de", ProductSizing.mdlMain.language.getCode())
                     ' Each sizer now reports in that language.
                     Dim empty As New java.util.HashMap()
                     empty.put("MGWK_7MF1001_FLRAMIN", "")
                     Assert.Equal("Bitte Min. Durchfluss ausfüllen.", Assert.Throws(Of java.lang.IllegalArgumentException)(Sub() ProductSizing.mdlMain.magSizer.setParameters(empty)).getMessage())
                     ' A value that is not a number gives the same localized message from both
                     ' mass sizers, so both received the locale as well.
                     Dim mass As New java.util.HashMap()
                     mass.put("MGWK_7MF1002_FLRAMIN", "x")
                     Assert.Equal("Min. Durchfluss muss eine Zahl sein.", Assert.Throws(Of java.lang.IllegalArgumentException)(Sub() ProductSizing.mdlMain.massLiquidSizer.setParameters(mass)).getMessage())
                     Assert.Equal("Min. Durchfluss muss eine Zahl sein.", Assert.Throws(Of java.lang.IllegalArgumentException)(Sub() ProductSizing.mdlMain.massGasSizer.setParameters(mass)).getMessage())
                 End Sub)
    End Sub

    ''' <summary>
    ''' The welcome screen is shared by both families. It shows only the buttons of the chosen
    ''' family and takes its window text from that family.
    ''' </summary>
    <Fact>
    Public Sub ChoosingAFamilyOpensItsWelcomeScreen()
        OnScreen(Sub()
                     ChooseFamily(1)
                     Dim welcome = Forms.frmWelcome
                     Assert.Equal("MAGFLO Sizing Program", welcome.Text)
                     Assert.True(welcome.cmdMAGInput.Visible)
                     Assert.False(welcome.cmdLiquid.Visible)
                     Assert.False(welcome.cmdGas.Visible)

                     Click(welcome.lblBack)
                     ' Waits for both conditions, so the welcome screen has really been hidden and
                     ' the product screen shown before the next click.
                     WaitFor(Function() Forms.frmSelectProduct.Visible AndAlso Not welcome.Visible, "back to product selection")
                     ' Label 0 of the product selection screen chooses the other family, and the
                     ' same welcome screen then shows that family's buttons.
                     Click(Forms.frmSelectProduct.lblLanguage(0))
                     WaitFor(Function() welcome.Visible, "welcome")
                     Assert.Equal("MASSFLO Sizing Program", welcome.Text)
                     Assert.True(welcome.cmdLiquid.Visible)
                     Assert.True(welcome.cmdGas.Visible)
                     Assert.False(welcome.cmdMAGInput.Visible)
                 End Sub)
    End Sub

    ''' <summary>
    ''' The introduction form takes its title and its text from the chosen family, and Back returns
    ''' to the welcome screen.
    ''' </summary>
    <Fact>
    Public Sub IntroductionShowsTheFamilysText()
        OnScreen(Sub()
                     ChooseFamily(1)
                     Forms.frmWelcome.cmdIntroduction.PerformClick()
                     WaitFor(Function() Forms.frmIntroduction.Visible, "introduction")
                     Assert.Equal("Introduction to MAGFLO sizing", Forms.frmIntroduction.lblTitle.Text)
                     Assert.StartsWith("Sizing an electromagnetic flow meter", Forms.frmIntroduction.txtIntroduction.Text)
                     Click(Forms.frmIntroduction.lblBack)
                     WaitFor(Function() Forms.frmWelcome.Visible, "welcome")
                 End Sub)
    End Sub

    ''' <summary>
    ''' With the minimum flow rate empty, pressing next must leave the input form up and the
    ''' parameters incomplete. Once the field is filled, the overview opens and the sizer holds the
    ''' values and its default choices.
    ''' </summary>
    <Fact>
    Public Sub MagInputHandsTheSizerItsParametersOrStaysOnAMistake()
        OnScreen(Sub()
                     ChooseFamily(1)
                     Forms.frmWelcome.cmdMAGInput.PerformClick()
                     Dim input = Forms.frmMAGInput
                     WaitFor(Function() input.Visible, "MAG input")
                     input.txtMin_Flowrate.Text = ""
                     input.txtMax_Flowrate.Text = "10"
                     PressDismissingMessages(input.cmdNext)
                     Assert.True(input.Visible)
                     Assert.False(ProductSizing.mdlMain.magSizer.getParameters().isComplete())

                     input.txtMin_Flowrate.Text = "1"
                     PressDismissingMessages(input.cmdNext)
                     WaitFor(Function() Forms.frmMAGOutput.Visible, "MAG overview")
                     Assert.False(input.Visible)
                     Dim params = ProductSizing.mdlMain.magSizer.getParameters()
                     ' The maximum comes back as a Double, so 10.0 is compared rather than the
                     ' text "10".
                     Assert.Equal(10.0, params.getUserMaxFlowrate())
                     Assert.Equal("MAG3100", params.getSensorType().getName())
                     Assert.Equal("m3/h", params.getFlowrateUnit().getName())
                 End Sub)
    End Sub

    ''' <summary>
    ''' The same pattern for the liquid input, with density as the missing field.
    ''' </summary>
    <Fact>
    Public Sub LiquidInputHandsTheSizerItsParametersOrStaysOnAMistake()
        OnScreen(Sub()
                     ChooseFamily(0)
                     Forms.frmWelcome.cmdLiquid.PerformClick()
                     Dim input = Forms.frmMASSInputLiquid
                     WaitFor(Function() input.Visible, "liquid input")
                     input.txtLiquid_Name.Text = "Water"
                     input.txtMin_Flowrate.Text = "100"
                     input.txtMax_Flowrate.Text = "1000"
                     input.txtViscosity_Max.Text = "1"
                     input.txtDensity.Text = ""
                     input.txtMax_Pressure_Drop.Text = "1"
                     PressDismissingMessages(input.cmdNext)
                     Assert.True(input.Visible)
                     Assert.False(ProductSizing.mdlMain.massLiquidSizer.getParameters().isComplete())

                     input.txtDensity.Text = "1000"
                     PressDismissingMessages(input.cmdNext)
                     WaitFor(Function() Forms.frmMASSOutputLiquid.Visible, "liquid overview")
                     Dim params = ProductSizing.mdlMain.massLiquidSizer.getParameters()
                     Assert.True(params.isComplete())
                     Assert.Equal("Water", params.getLiquidName())
                     ' getUserDensity returns a boxed Java number, so doubleValue is needed before
                     ' comparing it.
                     Assert.Equal(1000.0, params.getUserDensity().doubleValue())
                     Assert.Equal("kg/h", params.getFlowrateUnit().getName())
                 End Sub)
    End Sub

    ''' <summary>
    ''' Leaves the temperature empty first. The second attempt also changes the maximum pressure
    ''' drop, then goes on from the overview to the details page.
    ''' </summary>
    <Fact>
    Public Sub GasInputHandsTheSizerItsParametersOrStaysOnAMistake()
        OnScreen(Sub()
                     ChooseFamily(0)
                     Forms.frmWelcome.cmdGas.PerformClick()
                     Dim input = Forms.frmMASSInputGas
                     WaitFor(Function() input.Visible, "gas input")
                     ' Index 0 selects the first gas in the list, and the later check expects that
                     ' gas's name in the parameters.
                     input.cmbGas.SelectedIndex = 0
                     input.txtMin_Flowrate.Text = "10"
                     input.txtMax_Flowrate.Text = "100"
                     input.txtOperating_Pres.Text = "10"
                     input.txtTemperature.Text = ""
                     input.txtMax_Pressure_Drop.Text = "0.5"
                     PressDismissingMessages(input.cmdNext)
                     Assert.True(input.Visible)
                     Assert.False(ProductSizing.mdlMain.massGasSizer.getParameters().isComplete())

                     input.txtTemperature.Text = "20"
                     input.txtMax_Pressure_Drop.Text = "1"
                     PressDismissingMessages(input.cmdNext)
                     WaitFor(Function() Forms.frmMASSOutputGas.Visible, "gas overview")
                     Dim params = ProductSizing.mdlMain.massGasSizer.getParameters()
                     Assert.True(params.isComplete())
                     Assert.Equal("Air (N2/O2)", params.getGasName())
                     Assert.Equal(20.0, params.getUserTemperature())
                     Assert.Equal("°C", params.getTemperatureUnit().getName())

                     Dim overview = Forms.frmMASSOutputGas
                     ' The product text is read before the click, because the details title must
                     ' embed exactly that row's product.
                     Dim product As String = overview.lblProduct_Ver(0).Text
                     Click(overview.lblAccept(0))
                     WaitFor(Function() Forms.frmMASSPressDropGas.Visible, "gas details")
                     Assert.Equal("Results for " & product & " sensor", Forms.frmMASSPressDropGas.lblTitle.Text)
                 End Sub)
    End Sub

End Class
