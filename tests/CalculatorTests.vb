' The calculator's jobs through the main window. Expected figures come from runs of this build,
' checked by hand for plausibility as each comment says; 36 x 24 x 12 in, 95 °F desired, 80 °F
' ambient and 500 W give the 1618 BTUH that a fresh start shows a user.
Public Class CalculatorTests

    <Fact>
    Public Sub AirConditionerIndoorsInBothUnits()
        Dim main = NewMainWindow()
        ' 95/77 °F is 35/25 °C: metric gives the same enclosure the same BTUH, with watts in front;
        ' 77 °F ambient lets out more heat than 80 °F, so less than 1618 BTUH.
        Assert.Equal("Cooling Requirement: 1596 BTUH", Calculate(main, "36x24x12", "95", "77", "500"))
        main.rbUnitsMetric.PerformClick()
        Assert.Equal("Cooling Requirement: 468 Watts (1596 BTUH)", Calculate(main, "914.4x609.6x304.8", "35", "25", "500"))
        ' A 4 °C ambient takes out more than the 10 W load.
        Assert.Equal("Cooling Requirement: No cooling is needed", Calculate(main, "914.4x609.6x304.8", "35", "4", "10"))
    End Sub

    <Fact>
    Public Sub AirConditionerOutdoorsAddsSolarGainByAirFlow()
        Dim main = NewMainWindow()
        ' Sunlight adds more than shade, and wind carries part of it away: 1618 BTUH indoors.
        main.rbLocationOutsideSunlight.PerformClick()
        Assert.Equal("Cooling Requirement: 2038 BTUH", Calculate(main, "36x24x12", "95", "80", "500"))
        main.rbAirFlowBreezy.PerformClick()
        Assert.Equal("Cooling Requirement: 1907 BTUH", Calculate(main, "36x24x12", "95", "80", "500"))
        main.rbAirFlowWindy.PerformClick()
        Assert.Equal("Cooling Requirement: 1840 BTUH", Calculate(main, "36x24x12", "95", "80", "500"))
        main.rbLocationOutsideShade.PerformClick()
        Assert.Equal("Cooling Requirement: 1793 BTUH", Calculate(main, "36x24x12", "95", "80", "500"))
    End Sub

    <Fact>
    Public Sub InsulationKeepsHeatInAndRaisesTheCoolingNeed()
        Dim main = NewMainWindow()
        main.rbInsulationYes.PerformClick()
        main.txtInsulationRValue.Text = "4" : main.txtInsulationThickness.Text = "1"
        ' 1618 BTUH without insulation: less heat leaves for the cooler ambient.
        Assert.Equal("Cooling Requirement: 1669 BTUH", Calculate(main, "36x24x12", "95", "80", "500"))
    End Sub

    <Fact>
    Public Sub HeatExchangerGivesWattsPerDegree()
        Dim main = NewMainWindow()
        main.rbTypeHeatExchangers.PerformClick()
        ' About 480 W over the 15 °F (8.3 °C) gap.
        Assert.Equal("Cooling Requirement: 58 Watts/deg C (32 Watts/deg F)", Calculate(main, "36x24x12", "95", "80", "500"))
        main.rbUnitsMetric.PerformClick()
        Assert.Equal("Cooling Requirement: 48 Watts/deg C", Calculate(main, "914.4x609.6x304.8", "35", "25", "500"))
    End Sub

    <Fact>
    Public Sub FilterFanGivesAirFlow()
        Dim main = NewMainWindow()
        main.rbTypeFilterFans.PerformClick()
        ' About 500 W carried off by air warming 15 °F: 0.05 m3/s, about 106 CFM.
        Assert.Equal("Cooling Requirement: 106 CFM", Calculate(main, "36x24x12", "95", "80", "500"))
    End Sub

    <Fact>
    Public Sub ExchangersAndFansNeedTheEnclosureWarmerThanAmbient()
        Dim main = NewMainWindow()
        For Each choice In {main.rbTypeHeatExchangers, main.rbTypeFilterFans}
            choice.PerformClick()
            Assert.Equal("", Calculate(main, "36x24x12", "80", "80", "500"))
            Assert.Equal("Invalid Input: Enclosure Temperature Desired must be greater than Maximum Ambient Temperature", main.lblWarning.Text)
        Next
    End Sub

    <Fact>
    Public Sub HeaterUsesTheMinimumTemperatures()
        Dim main = NewMainWindow()
        main.rbTypeHeaters.PerformClick()
        Assert.True(main.txtMinIntTemp.Visible)
        ' Keeping 60 °F inside at 20 °F outside; 59/23 °F is 15/-5 °C, a smaller gap, fewer watts.
        Assert.Equal("Heating Requirement: 84 Watts (287 BTUH)", Calculate(main, "36x24x12", "60", "20", "0"))
        Assert.Equal("", main.txtMaxIntTemp.Text)
        Assert.Equal("Heating Requirement: No heater required", Calculate(main, "36x24x12", "60", "70", "0"))
        main.rbUnitsMetric.PerformClick()
        Assert.Equal("Heating Requirement: 75 Watts", Calculate(main, "914.4x609.6x304.8", "15", "-5", "0"))
    End Sub

    <Fact>
    Public Sub InvalidInputShowsItsErrorAndHidesResults()
        Dim main = NewMainWindow()
        Calculate(main, "36x24x12", "95", "80", "500")
        Assert.True(main.lblRecommendedUnits.Visible Or main.lblPleaseContact.Visible)
        Assert.Equal("", Calculate(main, "36x24x12", "95", "80", ""))
        Assert.Equal("All fields are required.", main.lblWarning.Text)
        Assert.False(main.lblRecommendedUnits.Visible Or main.lblPleaseContact.Visible Or main.dgRecommendedUnits.Visible)
        Calculate(main, "36x24x12", "95", "eighty", "500")
        Assert.Equal("Input values were invalid. Please enter only numbers.", main.lblWarning.Text)
        ' A zero width would leave the convection loop turning for ever.
        Calculate(main, "36x0x12", "95", "80", "500")
        Assert.Equal("Invalid Input: Height, Width and Depth must be greater than zero", main.lblWarning.Text)
    End Sub

    <Fact>
    Public Sub ChoicesSwitchTheirFields()
        Dim main = NewMainWindow()
        main.rbUnitsMetric.PerformClick()
        Assert.Equal({"millimeters", "° C"}, {main.lblHeightUnits.Text, main.lblAmbTempUnits.Text})
        main.rbUnitsEnglish.PerformClick()
        Assert.Equal({"inches", "° F"}, {main.lblHeightUnits.Text, main.lblAmbTempUnits.Text})

        main.txtMaxIntTemp.Text = "95"
        main.rbTypeHeaters.PerformClick()
        Assert.Equal({"Minimum", "", "True", "False"}, {main.txtMinMax.Text, main.txtMaxIntTemp.Text, CStr(main.txtMinIntTemp.Visible), CStr(main.txtMaxIntTemp.Visible)})
        main.txtMinIntTemp.Text = "60"
        main.rbTypeFilterFans.PerformClick()
        Assert.Equal({"Maximum", "", "False", "True"}, {main.txtMinMax.Text, main.txtMinIntTemp.Text, CStr(main.txtMinIntTemp.Visible), CStr(main.txtMaxIntTemp.Visible)})

        main.rbInsulationYes.PerformClick()
        Assert.True(main.pnlInsulation.Visible And main.txtInsulationRValue.Enabled)
        main.txtInsulationRValue.Text = "4"
        main.rbInsulationNo.PerformClick()
        Assert.False(main.pnlInsulation.Visible Or main.txtInsulationRValue.Enabled)
        Assert.Equal("", main.txtInsulationRValue.Text)

        main.rbMaterialAluminum.PerformClick()
        Assert.True(main.rbPaintNone.Checked)
        main.rbMaterialSteel.PerformClick()
        Assert.True(main.rbPaintGray.Checked)

        main.rbLocationOutsideShade.PerformClick()
        Assert.True(main.rbAirFlowWindy.Enabled And main.rbAirFlowCalm.Checked)
        main.rbLocationInside.PerformClick()
        Assert.False(main.rbAirFlowWindy.Enabled Or main.rbAirFlowCalm.Checked)
    End Sub

    <Fact>
    Public Sub ClearBringsBackTheStartState()
        Dim main = NewMainWindow()
        main.rbUnitsMetric.PerformClick()
        main.rbInsulationYes.PerformClick()
        main.rbLocationOutsideSunlight.PerformClick()
        main.rbMaterialAluminum.PerformClick()
        main.rbTypeHeaters.PerformClick()
        Calculate(main, "900x600x300", "15", "-5", "0")
        main.btnClear.PerformClick()
        Assert.True(main.rbUnitsEnglish.Checked And main.rbTypeAirConditioners.Checked And main.rbInsulationNo.Checked And main.rbLocationInside.Checked And main.rbMaterialSteel.Checked)
        Assert.Equal({"inches", "", "", "", "", ""}, {main.lblHeightUnits.Text, main.txtHeight.Text, main.txtMinIntTemp.Text, main.txtHeatLoad.Text, main.lblResult.Text, main.lblWarning.Text})
        Assert.False(main.lblPleaseContact.Visible Or main.dgRecommendedUnits.Visible)
        ' The Maximum fields come back with the air-conditioner choice, and the same entries give
        ' what they give on a fresh start.
        Assert.True(main.txtMaxIntTemp.Visible And Not main.txtMinIntTemp.Visible)
        Assert.Equal("Cooling Requirement: 1618 BTUH", Calculate(main, "36x24x12", "95", "80", "500"))
    End Sub

    <Fact>
    Public Sub HeatLoadDialogWritesTheLoadIntoTheMainWindow()
        Dim main = NewMainWindow()
        main.txtHeight.Text = "36" : main.txtWidth.Text = "24" : main.txtDepth.Text = "12"
        main.rbInsulationYes.PerformClick()
        main.txtInsulationRValue.Text = "4" : main.txtInsulationThickness.Text = "1"
        ' Types the measured temperatures into the dialog and returns the alert it shows, if any.
        Dim measure = Function(outside As String, inside As String)
                          Dim alert As String = Nothing
                          WhileModal(Sub() main.btnOpenCalculator.PerformClick(),
                                     Sub(dialog)
                                         Dim heatLoad = CType(dialog, Form2)
                                         heatLoad.txtActExtTemp.Text = outside : heatLoad.txtActIntTemp.Text = inside
                                         alert = MessageOf(Sub() heatLoad.btnCalculate.PerformClick())
                                         heatLoad.Close()
                                     End Sub)
                          Return alert
                      End Function
        ' 1 inch of R-4 (U about 1.4, about 0.8 W/m2.K with the air films) over 1.86 m2 and a
        ' 30 °F (16.7 K) rise: about 25 W.
        measure("70", "100")
        Assert.Equal("25", main.txtHeatLoad.Text)
        ' 68/104 °F is 20/40 °C: the same rise in the main window's metric units.
        main.rbUnitsMetric.PerformClick()
        main.txtHeight.Text = "914.4" : main.txtWidth.Text = "609.6" : main.txtDepth.Text = "304.8"
        measure("20", "40")
        Dim metric = main.txtHeatLoad.Text
        main.rbUnitsEnglish.PerformClick()
        main.txtHeight.Text = "36" : main.txtWidth.Text = "24" : main.txtDepth.Text = "12"
        measure("68", "104")
        Assert.Equal(metric, main.txtHeatLoad.Text)

        Assert.Equal("Numeric values for actual external temperature and actual internal temperature are required to calculate heat load.", measure("", ""))
        ' The main window lets "(4)" through as numeric, but the dialog cannot read it; a zero
        ' width would leave the dialog's loop turning for ever. Neither writes a load.
        main.txtInsulationRValue.Text = "(4)"
        Assert.Equal("Input values were invalid. Please enter only numbers.", measure("68", "104"))
        main.txtInsulationRValue.Text = "4" : main.txtWidth.Text = "0"
        Assert.Equal("Height and width greater than zero are required to calculate heat load.", measure("68", "104"))
        Assert.Equal(metric, main.txtHeatLoad.Text)
    End Sub

    <Fact>
    Public Sub HeatLoadDialogNeedsTheEnclosureFirst()
        Dim main = NewMainWindow()
        Assert.Equal("Numeric values for height, width, and depth are required to calculate heat load.", MessageOf(Sub() main.btnOpenCalculator.PerformClick()))
        main.txtHeight.Text = "36" : main.txtWidth.Text = "24" : main.txtDepth.Text = "12"
        main.rbInsulationYes.PerformClick()
        main.txtInsulationThickness.Text = "1"
        Assert.Equal("Numeric values for insulation R-value are required to calculate heat load.", MessageOf(Sub() main.btnOpenCalculator.PerformClick()))
        main.txtWidth.Text = ""
        Assert.Equal("Numeric values for width and insulation R-value are required to calculate heat load.", MessageOf(Sub() main.btnOpenCalculator.PerformClick()))
    End Sub

End Class
