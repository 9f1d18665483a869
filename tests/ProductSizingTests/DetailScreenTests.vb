Imports com.siemens.sui.pi.sc.flow.mass.result

''' <summary>From an overview row to its details page, and that page printed.</summary>
Public Class DetailScreenTests

    ''' <summary>
    ''' Picks the product family, opens that family's input form from the welcome screen, lets fill
    ''' enter the test values, presses next and waits until the overview form is visible. Each wait
    ''' names the screen it is waiting for.
    ''' </summary>
    Private Shared Sub ShowOverview(ByVal family As Short, ByVal input As Form, ByVal fill As Action, ByVal nextButton As Button, ByVal overview As Form)
        ChooseFamily(family)
        ' Family 1 opens the MAG input; any other value opens the liquid input, so this helper
        ' never reaches the gas input.
        If family = 1 Then Forms.frmWelcome.cmdMAGInput.PerformClick() Else Forms.frmWelcome.cmdLiquid.PerformClick()
        WaitFor(Function() input.Visible, "input")
        fill()
        nextButton.PerformClick()
        WaitFor(Function() overview.Visible, "overview")
    End Sub

    ''' <summary>Header at the top of the page and footer at its bottom margin.</summary>
    Private Shared Sub AssertPrintsHeaderAndFooter(ByVal document As System.Drawing.Printing.PrintDocument)
        ' Checks three horizontal bands of the rendered page: ink near the top for the header, ink
        ' just above 1050 for the footer, and no ink from 1050 to 1100 below the footer.
        Using page As Bitmap = PrintedPage(document)
            Assert.True(Inked(page, 50, 80))
            Assert.True(Inked(page, 1020, 1050))
            Assert.False(Inked(page, 1050, 1100))
        End Using
    End Sub

    ''' <summary>
    ''' Enters only the two flow rates, checks the first overview rows, then picks the second row
    ''' and follows it to the details page.
    ''' </summary>
    <Fact>
    Public Sub MagOverviewRowHandsItsIdsToTheSizerAndOpensItsDetails()
        OnScreen(Sub()
                     Dim input = Forms.frmMAGInput
                     Dim overview = Forms.frmMAGOutput
                     ShowOverview(1, input, Sub()
                                                input.txtMin_Flowrate.Text = "1"
                                                input.txtMax_Flowrate.Text = "10"
                                            End Sub, input.cmdNext, overview)
                     Assert.Equal("Standard transmitter DN 25 / 1""", overview.lblProduct_Ver(0).Text)
                     Assert.Equal("Precision transmitter DN 25 / 1""", overview.lblProduct_Ver(1).Text)
                     Assert.Equal("0.88 m3/h", overview.lblMeter_Min_Flowrate(0).Text)
                     Assert.Equal("5.66 m/s", overview.lblVelocity_Max(0).Text)
                     Assert.Equal("± 0.58 %", overview.lblError_Min(0).Text)
                     Assert.Equal("± 0.42 %", overview.lblError_Max(0).Text)
                     ' Clicking the second row rather than the first shows that the row index plus
                     ' the scroll offset, not just the first item, decides which ids reach the
                     ' sizer.
                     Click(overview.lblAccept(1))
                     Dim details = Forms.frmMAGPressDrop
                     WaitFor(Function() details.Visible, "MAG details")
                     ' Reads back from the sizer what the details form was built from, so the
                     ' check covers the ids that lblAccept_Click handed over.
                     Dim shown As java.util.Map = ProductSizing.mdlMain.magSizer.getDetails()
                     Assert.Equal("Precision transmitter", shown.get("Converter_Choice"))
                     Assert.Equal("DN 25 / 1""", shown.get("Sensor_Size"))
                     Assert.Equal("Results for MAG3100 DN 25 / 1"" sensor", details.lblTitle.Text)
                     AssertPrintsHeaderAndFooter(details.detailsPrint)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LiquidDetailsShowTheRowsOfTheChosenSpreadAndPrint()
        OnScreen(Sub()
                     Dim input = Forms.frmMASSInputLiquid
                     ' Fills every liquid input so the sizer accepts them and the overview opens.
                     ShowOverview(0, input, Sub()
                                                input.txtLiquid_Name.Text = "Water"
                                                input.txtMin_Flowrate.Text = "100"
                                                input.txtMax_Flowrate.Text = "1000"
                                                input.txtViscosity_Max.Text = "1"
                                                input.txtDensity.Text = "1000"
                                                input.txtMax_Pressure_Drop.Text = "1"
                                            End Sub, input.cmdNext, Forms.frmMASSOutputLiquid)
                     Assert.Equal("MASS Standard DN 15", Forms.frmMASSOutputLiquid.lblProduct_Ver(0).Text)
                     Click(Forms.frmMASSOutputLiquid.lblAccept(0))
                     Dim details = Forms.frmMASSPressDropLiquid
                     WaitFor(Function() details.Visible, "liquid details")
                     Assert.Equal("Results for MASS Standard DN 15 sensor", details.lblTitle.Text)
                     Dim shown As java.util.Map = ProductSizing.mdlMain.massLiquidSizer.getDetails()
                     ' Each pair holds a combo index and the Details key that index should show.
                     ' Setting SelectedIndex raises the change handler, which redraws the table;
                     ' the first 12 rows are compared. Linear comes last, so it stays selected for
                     ' the checks after the loop.
                     For Each spread In New Object() {New Object() {0, "ExpFlowRange"}, New Object() {2, "LogFlowRange"}, New Object() {1, "LinFlowRange"}}
                         details.cmbQfunction.SelectedIndex = spread(0)
                         Dim rows As java.util.List = shown.get(spread(1))
                         For i As Integer = 0 To 11
                             Dim row As LiquidDetailItem = rows.get(i)
                             Assert.Equal(row.getFlowrate(), details.lblFlowRate(i).Text)
                             Assert.Equal(row.getReynoldNo(), details.lblReynoldNo(i).Text)
                         Next
                     Next
                     ' Row 1 of the linear spread with a minimum of 100 and a maximum of 1000.
                     Assert.Equal("181.82", details.lblFlowRate(1).Text)
                     ' The printout is taken with the linear spread still selected.
                     AssertPrintsHeaderAndFooter(details.detailsPrint)
                 End Sub)
    End Sub

End Class
