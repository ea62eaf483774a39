Imports System.Math

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public dtRecommendedUnits As DataTable
    'constants
    Public Const Pr As Double = 0.71                    '(-)       Prandtl number
    Public Const mu As Double = 0.0000182               'kg/m.s    viscosity
    Public Const AirConductivity As Double = 0.026      'W/m.K     thermal conductivity
    Public Const Cp As Double = 1007.0                  'J/kg.K    specific heat capacity
    Public Const Sigma As Double = 0.0000000567         'W/m2.K4   Stefan-Boltzman constant
    Public Const Clearness As Double = 1D               '(-)       solar clearness number
    Public Const RoofTiltAngle As Double = 0D           'degrees   zero (horizontal)
    Public Const SideWallTiltAngle As Double = 90D      'degrees   90 (vertical)
    Public Const SolarIncidence_Roof As Double = 0.904
    Public Const SolarIncidence_Side1 As Double = 0.395
    Public Const SolarIncidence_Side2 As Double = 0.164
    ''' <summary>
    ''' Negative incidence marks the faces turned away from the sun. CalculateSolarGain clamps their
    ''' direct part to zero.
    ''' </summary>
    Public Const SolarIncidence_Side3 As Double = -0.395
    Public Const SolarIncidence_Side4 As Double = -0.164
    ''' <summary>
    ''' Ratio of vertical to horizontal irradiation for each side; it scales only the reflected part
    ''' of the side-wall flux.
    ''' </summary>
    Public Const GvGh_Side1 As Double = 0.771
    Public Const GvGh_Side2 As Double = 0.63
    Public Const GvGh_Side3 As Double = 0.45
    Public Const GvGh_Side4 As Double = 0.487
    'end constants

    Private strUnits As String = "english"
    Private strProductType As String = String.Empty
    ''' <summary>
    ''' After btnCalculate_Click converts the inputs, dimensions are held in metres and temperatures
    ''' in kelvin.
    ''' </summary>
    Private dblHeight As Double = 0
    Private dblWidth As Double = 0
    Private dblDepth As Double = 0
    Private dblMaxIntTemp As Double = 0
    Private dblMaxExtTemp As Double = 0
    Private dblMinIntTemp As Double = 0
    Private dblMinExtTemp As Double = 0
    Private blnInsulation As Boolean = False
    Private dblRValue As Double = 0
    Private dblInsulationThickness As Double = 0
    Private dblDeltaT As Double
    Private dblDeltaT_F As Double = 0
    Private dblHeatLoad As Double
    Private strLocation As String = String.Empty
    Private strMaterial As String = String.Empty
    Private strPaintColor As String = String.Empty
    Private strAirFlow As String = String.Empty

    Private blnError As Boolean = False
    Private strErrorMessage As String = String.Empty
    Private strWarningMessage As String = String.Empty

    Private dblCoolingCapacity As Double = 0
    Private dblHeatingCapacity As Double = 0
    Private strCoolingCapacity As String = String.Empty
    Private strHeatingCapacity As String = String.Empty

    'These values are common to many methods and are calculated as they are needed
    Private dblArea_Total As Double = 0

    Private dblArea_Roof As Double = 0
    Private dblArea_Side1 As Double = 0
    Private dblArea_Side2 As Double = 0

    Private dblInnerAirVelocity As Double = 0
    Private dblMaterialThickness As Double = 0
    Private dblMaterialConductivity As Double = 0
    Private dblSolarAbsorptivity As Double = 0
    Private dblSolarEmissivity As Double = 0
    Private dblUValue As Double = 0
    Private dblAmbientAirVelocity As Double = 0

    Private dblDensityMinIntTemp As Double = 0
    Private dblDensityMaxIntTemp As Double = 0
    Private dblDensityMinExtTemp As Double = 0
    Private dblDensityMaxExtTemp As Double = 0

    Private dblReynoldsMinIntTemp As Double = 0
    Private dblReynoldsMaxIntTemp As Double = 0
    Private dblReynoldsMinExtTemp As Double = 0
    Private dblReynoldsMaxExtTemp As Double = 0

    Private dblRayleighNumber As Double
    Private dblNusseltNumber As Double

#Region "Calculations: "


    Private Sub btnCalculate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        'Reset error messages and other variables
        blnError = False
        ' A fresh empty table means every type except air conditioners reaches
        ' ShowRecommendedUnits with zero rows, so the grid hides and the contact label shows.
        dtRecommendedUnits = New DataTable()

        'Assign input strings to double values
        If txtHeight.Text = "" Or txtWidth.Text = "" Or txtDepth.Text = "" _
            Or (txtMaxIntTemp.Text = "" And txtMinIntTemp.Text = "") Or (txtMaxExtTemp.Text = "" And txtMinExtTemp.Text = "") _
            Or txtHeatLoad.Text = "" Then
            blnError = True
            strErrorMessage = "All fields are required."
        End If

        If Not blnError Then
            blnInsulation = rbInsulationYes.Checked

            If rbUnitsMetric.Checked Then
                strUnits = "metric"
            Else
                strUnits = "english"
            End If

            Try
                If strUnits = "english" Then
                    dblHeight = ConvertInchesToMeters(CDbl(txtHeight.Text))
                    dblWidth = ConvertInchesToMeters(CDbl(txtWidth.Text))
                    dblDepth = ConvertInchesToMeters(CDbl(txtDepth.Text))
                    ' Only filled fields are converted. An empty one keeps the value the previous
                    ' calculation left in its form-level field.
                    If txtMaxIntTemp.Text <> "" Then dblMaxIntTemp = ConvertFahrenheitToKelvin(CType(txtMaxIntTemp.Text, Double))
                    If txtMaxExtTemp.Text <> "" Then dblMaxExtTemp = ConvertFahrenheitToKelvin(CType(txtMaxExtTemp.Text, Double))
                    If txtMinIntTemp.Text <> "" Then dblMinIntTemp = ConvertFahrenheitToKelvin(CType(txtMinIntTemp.Text, Double))
                    If txtMinExtTemp.Text <> "" Then dblMinExtTemp = ConvertFahrenheitToKelvin(CType(txtMinExtTemp.Text, Double))
                Else
                    dblHeight = ConvertMillimetersToMeters(CDbl(txtHeight.Text))
                    dblWidth = ConvertMillimetersToMeters(CDbl(txtWidth.Text))
                    dblDepth = ConvertMillimetersToMeters(CDbl(txtDepth.Text))

                    If txtMaxIntTemp.Text <> "" Then dblMaxIntTemp = ConvertCelsiusToKelvin(CType(txtMaxIntTemp.Text, Double))
                    If txtMaxExtTemp.Text <> "" Then dblMaxExtTemp = ConvertCelsiusToKelvin(CType(txtMaxExtTemp.Text, Double))
                    If txtMinIntTemp.Text <> "" Then dblMinIntTemp = ConvertCelsiusToKelvin(CType(txtMinIntTemp.Text, Double))
                    If txtMinExtTemp.Text <> "" Then dblMinExtTemp = ConvertCelsiusToKelvin(CType(txtMinExtTemp.Text, Double))
                End If
                ' With a zero or negative size the convection loops get no finite coefficients
                ' and never converge.
                If dblHeight <= 0 Or dblWidth <= 0 Or dblDepth <= 0 Then
                    blnError = True
                    strErrorMessage = "Invalid Input: Height, Width and Depth must be greater than zero"
                End If

                ' The conversion is linear, so this equals 1.8 × dblDeltaT. For example, 25 °C
                ' ambient and 35 °C inside give −10 K and −18 °F. Both are negative whenever the
                ' inside is warmer.
                dblDeltaT_F = ConvertKelvinToFahrenheit(dblMaxExtTemp) - ConvertKelvinToFahrenheit(dblMaxIntTemp)
                dblDeltaT = dblMaxExtTemp - dblMaxIntTemp

                'Assign String values to doubles for calculations
                If rbTypeAirConditioners.Checked Then strProductType = "air_conditioners"
                If rbTypeHeatExchangers.Checked Then strProductType = "heat_exchangers"
                If rbTypeFilterFans.Checked Then strProductType = "filter_fans"
                If rbTypeHeaters.Checked Then strProductType = "heaters"

                ' These keys must match the literals compared in GetRequirements,
                ' GetMaterialThickness, GetSolarAbsorptivity, GetAmbientAirVelocity and the solar
                ' code. A key that matches none of them falls through to that function's default.
                If rbLocationInside.Checked Then strLocation = "indoor"
                If rbLocationOutsideShade.Checked Then strLocation = "outside_shade"
                If rbLocationOutsideSunlight.Checked Then strLocation = "outside_sunlight"

                If rbMaterialSteel.Checked Then strMaterial = "steel"
                If rbMaterialStainlessSteel.Checked Then strMaterial = "stainless_steel"
                If rbMaterialAluminum.Checked Then strMaterial = "aluminum"

                If rbPaintNone.Checked Then strPaintColor = "none"
                If rbPaintDark.Checked Then strPaintColor = "dark"
                If rbPaintGray.Checked Then strPaintColor = "gray"
                If rbPaintWhite.Checked Then strPaintColor = "white"

                If rbAirFlowCalm.Checked Then strAirFlow = "calm"
                If rbAirFlowBreezy.Checked Then strAirFlow = "breezy"
                If rbAirFlowWindy.Checked Then strAirFlow = "windy"

                If blnInsulation Then
                    dblRValue = Convert.ToDouble(txtInsulationRValue.Text)
                    ' Insulation thickness is always read as inches, in both unit systems, which
                    ' matches its fixed "inches" label.
                    dblInsulationThickness = ConvertInchesToMeters(Convert.ToDouble(txtInsulationThickness.Text))
                End If

                ' The heat load is in watts in both unit systems.
                dblHeatLoad = Convert.ToDouble(txtHeatLoad.Text)

                ' Both product types later divide by the gap between enclosure and ambient
                ' temperature: air flow in GetFilterFanAirFlowRequirement, watts per degree in
                ' GetHeatExchangerRequirement. The desired enclosure temperature must therefore be
                ' strictly above ambient. Equal values would divide by zero, and lower ones would
                ' flip the sign.
                If (strProductType = "heat_exchangers" Or strProductType = "filter_fans") And (dblMaxIntTemp <= dblMaxExtTemp) Then
                    blnError = True
                    strErrorMessage = "Invalid Input: Enclosure Temperature Desired must be greater than Maximum Ambient Temperature"
                End If
            Catch ex As Exception
                ' Any failed conversion lands here, including empty insulation fields, because
                ' those are not part of the required-field check.
                blnError = True
                strErrorMessage = "Input values were invalid. Please enter only numbers."
            End Try
        End If


        If blnError Then
            lblResult.Text = ""
            lblWarning.Text = strErrorMessage
            HideRecommendedUnits()
        Else
            ' The form fields are passed ByRef, so the results land in them. Only the field for
            ' the selected type is written; the other keeps its earlier value.
            GetRequirements(dblCoolingCapacity, dblHeatingCapacity)

            If strProductType = "air_conditioners" Then
                strCoolingCapacity = GetACCoolingRequirement(strUnits, dblCoolingCapacity)

                ' The service query uses °F and BTUH. CInt rounds to the nearest integer, with
                ' halves going to the even value, so 1234.5 becomes 1234.
                dtRecommendedUnits = GetRecommendedUnits(ConvertKelvinToFahrenheit(dblMaxExtTemp), ConvertKelvinToFahrenheit(dblMaxIntTemp), CInt(ConvertWattsToBTUH(dblCoolingCapacity)))

            ElseIf strProductType = "heat_exchangers" Then
                strCoolingCapacity = GetHeatExchangerRequirement(strUnits, dblCoolingCapacity, dblDeltaT, dblDeltaT_F)
            ElseIf strProductType = "filter_fans" Then
                strCoolingCapacity = GetFilterFanCapacity(dblCoolingCapacity)
            Else
                strHeatingCapacity = GetHeaterCapacity(strUnits, dblHeatingCapacity)
            End If

            If strProductType = "air_conditioners" Or strProductType = "heat_exchangers" Or strProductType = "filter_fans" Then
                lblResult.Text = "Cooling Requirement: " & strCoolingCapacity
            Else
                lblResult.Text = "Heating Requirement: " & strHeatingCapacity
            End If

            'END CALCULATIONS
            ShowRecommendedUnits()
            lblWarning.Text = String.Empty
        End If

    End Sub

    ' Returns the heating and cooling capacity requirements calculated by the model
    ' All units are SI (W, K, m) unless otherwise specified
    Public Sub GetRequirements(ByRef dblCoolingCapacity As Double, ByRef dblHeatingCapacity As Double)
        'Find total area - this is needed for calculating convective heat transfer
        dblArea_Total = GetTotalArea(dblHeight, dblWidth, dblDepth)

        'These areas are needed for calculating solar gain from each side
        dblArea_Roof = dblWidth * dblDepth
        dblArea_Side1 = dblWidth * dblHeight
        ' Only two side areas are kept because opposite walls are equal in size.
        dblArea_Side2 = dblDepth * dblHeight

        'Assign velocity of inner surface (in m/s) based on products selection
        'The values will be different based on what the unit is being used for
        'velocities needed for calculating convective heat transfer on the inside surface
        If strProductType = "air_conditioners" Then
            dblInnerAirVelocity = 1.0
        ElseIf strProductType = "heat_exchangers" Then
            dblInnerAirVelocity = 0.5
        ElseIf strProductType = "heaters" Then
            dblInnerAirVelocity = 0.75
        Else
            ' Filter fans start from the same 0.141 m3/s flow that GetFilterFanAirFlowRequirement
            ' iterates from, spread over the depth × height cross-section. For example, 0.4 m ×
            ' 1.0 m gives 0.3525 m/s.
            dblInnerAirVelocity = 0.141 / (dblDepth * dblHeight)
        End If

        'Assign materials based on inputs
        'Steel, stainless steel, or aluminum
        dblMaterialThickness = GetMaterialThickness(strMaterial)
        dblMaterialConductivity = GetMaterialConductivity(strMaterial)
        dblSolarAbsorptivity = GetSolarAbsorptivity(strPaintColor, strMaterial)
        dblSolarEmissivity = GetSolarEmissivity(strPaintColor, strMaterial)
        dblUValue = CalculateUValue(dblMaterialThickness, dblMaterialConductivity, blnInsulation, dblRValue, dblInsulationThickness)
        dblAmbientAirVelocity = GetAmbientAirVelocity(strAirFlow)

        'Assign Density values for Reynolds number calculations (these values are in kg/m3)
        dblDensityMinIntTemp = CalculateDensity(dblMinIntTemp)
        dblDensityMaxIntTemp = CalculateDensity(dblMaxIntTemp)
        dblDensityMinExtTemp = CalculateDensity(dblMinExtTemp)
        dblDensityMaxExtTemp = CalculateDensity(dblMaxExtTemp)

        'Get total heating and cooling capacity needed
        If strProductType = "air_conditioners" Or strProductType = "heat_exchangers" Then
            dblCoolingCapacity = GetCoolingRequirement()

        ElseIf strProductType = "filter_fans" Then
            dblCoolingCapacity = GetFilterFanAirFlowRequirement()
        ElseIf strProductType = "heaters" Then
            dblHeatingCapacity = GetHeatingRequirement()
        End If
    End Sub

    Private Function GetCoolingRequirement() As Double
        'this calculation will get an air condition unit or heat exchanger cooling requirement
        'it will use the Max Ambient External Temp, and Max Ambient Internal Temp

        'Assign Reynold's Numbers
        'Do not assign Reynold's number for minimum internal temperature in cooling calculation
        dblReynoldsMaxIntTemp = CalculateReynoldsNumber(dblDensityMaxIntTemp, dblInnerAirVelocity, dblWidth)
        dblReynoldsMaxExtTemp = CalculateReynoldsNumber(dblDensityMaxExtTemp, dblAmbientAirVelocity, dblWidth)

        'If the unit is outside, cooling requirement will be based on solar gain, inside cooling requirement will be based on convection alone
        Dim dblCoolingRequirement As Double = 0
        Dim dblConvectiveHeatTransfer As Double = 0
        Dim dblSolarLoadInWatts As Double = 0

        ' Outdoors, the requirement is the summed solar faces plus the heat load, with no separate
        ' convection term. Indoors, it is convection plus the heat load.
        If strLocation <> "indoor" Then
            'Get cooling requirement from solar gain
            Dim dblRadiativeHeatTransfer_Roof    As Double = CalculateRadiativeHeatTransfer(True, SolarIncidence_Roof, Clearness, dblArea_Roof)
            Dim dblRadiativeHeatTransfer_Side1   As Double = CalculateRadiativeHeatTransfer(False, SolarIncidence_Side1, GvGh_Side1, dblArea_Side1)
            Dim dblRadiativeHeatTransfer_Side2   As Double = CalculateRadiativeHeatTransfer(False, SolarIncidence_Side2, GvGh_Side2, dblArea_Side2)
            ' Sides 3 and 4 are the faces opposite 1 and 2, so they reuse the Side1 and Side2
            ' areas.
            Dim dblRadiativeHeatTransfer_Side3   As Double = CalculateRadiativeHeatTransfer(False, SolarIncidence_Side3, GvGh_Side3, dblArea_Side1)
            Dim dblRadiativeHeatTransfer_Side4   As Double = CalculateRadiativeHeatTransfer(False, SolarIncidence_Side4, GvGh_Side4, dblArea_Side2)

            dblSolarLoadInWatts = dblRadiativeHeatTransfer_Roof + dblRadiativeHeatTransfer_Side1 + dblRadiativeHeatTransfer_Side2 + dblRadiativeHeatTransfer_Side3 + dblRadiativeHeatTransfer_Side4

            dblCoolingRequirement = dblSolarLoadInWatts + dblHeatLoad
        Else
            'Get cooling requirement from convection
            dblConvectiveHeatTransfer = CalculateConvectiveHeatTransfer()
            dblCoolingRequirement = dblConvectiveHeatTransfer + dblHeatLoad
        End If
        Return dblCoolingRequirement
    End Function

    ''' <summary>
    ''' Fixed-point iteration. A guessed flow sets the inside air velocity, which sets the cooling
    ''' load, which sets the next flow. It stops when two flows agree within 0.01 m3/s, and the
    ''' result is in CFM, not watts.
    ''' </summary>
    Private Function GetFilterFanAirFlowRequirement() As Double
        'this calculation assumes heat flux is in purely in steady state (Rate of heat flow in = Rate of heat flow out)
        '     thus, the filter fan asks how much air needs to be blown through an enclosure to cool components inside

        'Assign Reynold's Numbers
        dblReynoldsMinIntTemp = CalculateReynoldsNumber(dblDensityMinIntTemp, dblInnerAirVelocity, dblWidth)
        dblReynoldsMaxIntTemp = CalculateReynoldsNumber(dblDensityMaxIntTemp, dblInnerAirVelocity, dblWidth)
        dblReynoldsMinExtTemp = CalculateReynoldsNumber(dblDensityMinExtTemp, dblAmbientAirVelocity, dblWidth)
        dblReynoldsMaxExtTemp = CalculateReynoldsNumber(dblDensityMaxExtTemp, dblAmbientAirVelocity, dblWidth)

        Dim dblAirFlow As Double      '(m3/s)
        Dim dblCoolingRequirement As Double '(W)
        ' The starting flow of 0.141 differs from this 0 by more than 0.01, so the loop body
        ' always runs at least once.
        Dim dblPreviousAirFlow As Double = 0

        dblAirFlow = 0.141     'fan is blowing 0.141 m3/s

        dblCoolingRequirement = 0

        'This loop repeats until the air flow changes by less than 0.01
        Do Until Abs(dblPreviousAirFlow - dblAirFlow) < 0.01

            dblPreviousAirFlow = dblAirFlow
            'determine inside air velocity - dblAirFlow (m3/s) / area of unit (this value is in m2 not in3)
            dblInnerAirVelocity = dblAirFlow / (dblHeight * dblDepth)

            'Need to calculate Reynold's number in order to get the net heat flux required to cool down the enclosure
            dblReynoldsMinIntTemp = CalculateReynoldsNumber(dblDensityMinIntTemp, dblInnerAirVelocity, dblWidth)
            dblReynoldsMaxIntTemp = CalculateReynoldsNumber(dblDensityMaxIntTemp, dblInnerAirVelocity, dblWidth)

            dblCoolingRequirement = GetCoolingRequirement()

            ' A zero or negative cooling requirement ends the loop with no flow. Otherwise the
            ' next flow is heat / (mean density × Cp × (inside − ambient)). For example, 500 W
            ' with a mean density of 1.17 kg/m3 and a 10 K rise gives 500 / (1.17 × 1007 × 10) ≈
            ' 0.0424 m3/s, or about 90 CFM after the final conversion.
            If dblCoolingRequirement <= 0D Then
                dblAirFlow = 0D
                Exit Do
            End If

            'relate watts to air flow
            dblAirFlow = dblCoolingRequirement / ((dblDensityMaxExtTemp + dblDensityMaxIntTemp) / 2 * Cp * (dblMaxIntTemp - dblMaxExtTemp))
        Loop

        'convert m3/s to CFM
        Return dblAirFlow / 0.00047
    End Function

    Private Function GetHeatingRequirement() As Double
        'Assign Reynold's Numbers
        dblReynoldsMinIntTemp = CalculateReynoldsNumber(dblDensityMinIntTemp, dblInnerAirVelocity, dblWidth)
        dblReynoldsMaxIntTemp = CalculateReynoldsNumber(dblDensityMaxIntTemp, dblInnerAirVelocity, dblWidth)
        dblReynoldsMinExtTemp = CalculateReynoldsNumber(dblDensityMinExtTemp, dblAmbientAirVelocity, dblWidth)
        dblReynoldsMaxExtTemp = CalculateReynoldsNumber(dblDensityMaxExtTemp, dblAmbientAirVelocity, dblWidth)

        ' Tw will be used to iterate through all necessary methods to find the inside and outside wall temps
        Dim Tw As Double
        Dim Tw_next As Double
        Dim dblInnerHTC As Double
        Dim dblOuterHTC As Double
        Dim dblInnerWallTemp As Double

        ' Set the initial values for the variables Tw and Twnext used in the iterative process
        ' Tw will be set to zero and iterated upon until it equals Twnext within a 0.00001 degree difference
        Tw = 0.0
        ' Tw starts at 0 and the guess at 270 K, so the loop runs at least once and dblInnerHTC
        ' and dblInnerWallTemp are set before the return. Heating uses the minimum temperatures
        ' throughout.
        Tw_next = 270.0

        Do Until Abs(Tw - Tw_next) < 0.00001
            Tw = Tw_next
            dblInnerHTC = CalculateForcedConvectionHTC(dblReynoldsMinIntTemp, dblWidth)

            'The outer HTC depends on whether or not the unit is located outside and whether or not air flow is present
            'If there is no forced air flow outside, natural convection must be used so that Temperatures, densities, and velocities do not need to be assumed
            If strLocation = "indoor" Or (strLocation <> "indoor" And strAirFlow = "calm") Then
                dblOuterHTC = CalculateNaturalConvectionHTC(dblMinExtTemp, Tw_next, dblDensityMinExtTemp, dblHeight)

            Else
                'Will not likely need this calculation since this is for a heater inside an enclosure
                dblOuterHTC = CalculateForcedConvectionHTC(dblReynoldsMinExtTemp, dblWidth)
            End If

            'Now that HTCs are known, current guesses for outer and inner wall temperature can be calculated
            dblInnerWallTemp = CalculateInnerWallTemp(dblInnerHTC, dblUValue, Tw_next, dblMinIntTemp)
            Tw_next = CalculateOuterWallTemp(dblOuterHTC, dblUValue, dblInnerWallTemp, dblMinExtTemp)
        Loop

        ' Positive when the inside air is warmer than the inner wall, which is the heat the heater
        ' must replace.
        Return dblInnerHTC * dblArea_Total * (dblMinIntTemp - dblInnerWallTemp)

    End Function

    'This function returns the string that will be displayed as the cooling requirement for an air conditioner
    Public Function GetACCoolingRequirement(ByVal strUnits As String, ByVal dblWattsRequired As Double) As String
        Dim dblBTUH As Double = ConvertWattsToBTUH(dblWattsRequired)
        If dblWattsRequired <= 0D Then
            Return "No cooling is needed"
        Else
            ' Rounded up so the displayed rating is never below the computed one. For example,
            ' 1000 W gives 3415.18, which displays as 3416 BTUH. Metric adds the watts in front.
            GetACCoolingRequirement = Math.Ceiling(dblBTUH) & " BTUH"
            If strUnits = "metric" Then
                GetACCoolingRequirement = Math.Ceiling(dblWattsRequired) & " Watts (" & Math.Ceiling(dblBTUH) & " BTUH)"
            End If
        End If
    End Function

    'This function returns the string that will be displayed as the cooling requirement for a heat exchanger
    Public Function GetHeatExchangerRequirement(ByVal strUnits As String, ByVal dblWattsRequired As Double, ByVal dblDeltaT As Double, ByVal dblDeltaT_F As Double) As String
        Dim dblWatts_C As Double
        Dim dblWatts_F As Double
        ' dblDeltaT is ambient minus inside, and validation keeps it negative, so dividing by
        ' −dblDeltaT gives positive watts per degree. For example, 400 W over −10 K gives 40 W/°C
        ' and over −18 °F gives about 22.2, which displays as 23 W/°F.
        dblWatts_C = dblWattsRequired / -dblDeltaT
        dblWatts_F = dblWattsRequired / -dblDeltaT_F

        If dblWattsRequired <= 0D Then
            Return "No cooling is needed"
        Else
            GetHeatExchangerRequirement = Math.Ceiling(dblWatts_C) & " Watts/deg C"
            If strUnits = "english" Then
                GetHeatExchangerRequirement = GetHeatExchangerRequirement & " (" & Math.Ceiling(dblWatts_F) & " Watts/deg F)"
            End If
        End If
    End Function

    Public Function GetFilterFanCapacity(ByVal dblCFMRequired As Double) As String
        If dblCFMRequired <= 0D Then
            Return "No cooling is needed"
        End If

        Return Math.Ceiling(dblCFMRequired) & " CFM"
    End Function

    Public Function GetHeaterCapacity(ByVal strUnits As String, ByVal dblWattsRequired As Double) As String
        Dim dblBTUH As Double = ConvertWattsToBTUH(dblWattsRequired)
        If dblWattsRequired <= 0D Then
            Return "No heater required"
        Else
            ' English appends BTUH here. For air conditioners it is metric that appends the second
            ' unit.
            GetHeaterCapacity = Math.Ceiling(dblWattsRequired) & " Watts"
            If strUnits = "english" Then
                GetHeaterCapacity = GetHeaterCapacity & " (" & Math.Ceiling(dblBTUH) & " BTUH)"
            End If
        End If
    End Function

#End Region

#Region "New Calcs:"

    ' This function uses the base equations to solve for the heat transfer by convection
    ' from the outer wall to the ambient air temperature (dblMaxExtTemp). It uses iteration
    ' to find the outer wall temperature and the inner wall temperature
    Public Function CalculateConvectiveHeatTransfer() As Double
        ' Tw will be used to iterate through all necessary methods to find the inside and outside wall temps
        Dim Tw As Double
        Dim Tw_next As Double
        Dim dblInnerHTC As Double
        Dim dblOuterHTC As Double
        Dim dblInnerWallTemp As Double

        ' Set the initial values for the variables Tw and Twnext used in the iterative process
        ' Tw will be set to zero and iterated upon until it equals Twnext within a 0.00001 degree difference
        Tw = 0.0
        ' Tw starts at 0 and the guess at 320 K, so one pass always runs. The result, h_in ×
        ' A_total × (inner wall − inside air), is positive when heat flows into the enclosure.
        Tw_next = 320.0

        'Begin Iterative Loop
        Do Until Abs(Tw - Tw_next) < 0.00001
            Tw = Tw_next
            'Since we know the temp of the inside air, we can calculate the inside heat transfer coefficient
            dblInnerHTC = CalculateForcedConvectionHTC(dblReynoldsMaxIntTemp, dblWidth)

            'Based on the user's inputs on location/air flow, the correct equation must be used for the heat transfer coefficient of the 
            'outer wall. If the location is outdoors and there is no forced air flow, the natural convection heat transfer coefficient will
            'be used(the Reynold's number cannot be found without air velocities). If air flow is forced, the forced convection heat 
            'transfer coefficient will be used.
            If strLocation = "indoor" Or (strLocation <> "indoor" And strAirFlow = "calm") Then
                dblOuterHTC = CalculateNaturalConvectionHTC(dblMaxExtTemp, Tw_next, dblDensityMaxExtTemp, dblHeight)
            Else
                dblOuterHTC = CalculateForcedConvectionHTC(dblReynoldsMaxExtTemp, dblWidth)

            End If

            'Now that the inside and outside heat transfer coefficients are found, we can use the heat exchanger equations to find
            'both the inside wall temperature and outer wall temperature
            dblInnerWallTemp = CalculateInnerWallTemp(dblInnerHTC, dblUValue, Tw_next, dblMaxIntTemp)
            'Now solve for the outer wall temperature by setting it equal to the conduction from the inner wall temperature
            Tw_next = CalculateOuterWallTemp(dblOuterHTC, dblUValue, dblInnerWallTemp, dblMaxExtTemp)

        Loop

        'Return the heat transfer needed from the outer wall
        Return dblInnerHTC * dblArea_Total * (dblInnerWallTemp - dblMaxIntTemp)
    End Function

    'This function will solve for the heat transfer rate from the sun to the inner wall
    'The heat transfer will be found by setting it equal to the conduction from the inner wall to outer wall
    Public Function CalculateRadiativeHeatTransfer(ByVal blnRoof As Boolean, ByVal SolarIncidence As Double, ByVal GvGh As Double, ByVal Area As Double) As Double

        'Solve for Forced HTC
        Dim dblInnerHTC As Double = CalculateForcedConvectionHTC(dblReynoldsMaxIntTemp, dblWidth)
        ' The inner HTC depends only on the inside air, so it is computed once for all iterations.
        Dim T_sky As Double
        If blnRoof Then
            ' The roof radiates to a sky 6 K below ambient.
            T_sky = dblMaxExtTemp - 6
        Else
            T_sky = Cos(45 * PI / 180) * (dblMaxExtTemp - 6) + (1 - Cos(45 * PI / 180)) * (dblMaxExtTemp)
        End If

        ' Tw will be used to iterate through all necessary methods to find the inside and outside wall temps
        Dim Tw As Double
        Dim Tw_next As Double
        Dim dblQsolar As Double
        Dim H_critical As Double
        Dim H_sky As Double
        Dim H_g As Double
        Dim dblInnerWallTemp As Double

        ' Set the initial values for the variables Tw and Twnext used in the iterative process
        ' Tw will be set to zero and iterated upon until it equals Twnext within a 0.00001 degree difference
        Tw = 0.0
        ' Tw starts at 0, so the loop runs at least once and dblInnerWallTemp is set before the
        ' return uses it. The return is per face, scaled by the Area passed in.
        Tw_next = 340.0

        ' Primary wall temperature iterative loop
        Do Until Abs(Tw - Tw_next) < 0.00001
            Tw = Tw_next        'Update Tw with the present Tw_next
            'Calculate the radiation heat transfer coefficients
            If blnRoof Then
                ' (Ts⁴ − Tw⁴) / (Ts − Tw) equals (Ts² + Tw²)(Ts + Tw), so H × (Ts − Tw) reproduces
                ' the net emissivity × Sigma × (Ts⁴ − Tw⁴) exchange. The roof sees only sky, so
                ' its ground term is zero.
                H_sky = dblSolarEmissivity * Sigma * (((T_sky ^ 4 - Tw_next ^ 4) / (T_sky - Tw_next)))
                H_g = 0
            Else
                ' Side walls see half sky and half ground, hence the 0.5 factors. The ground is
                ' taken as ambient + 10 K, the same value the radiative CalculateOuterWallTemp
                ' uses.
                H_sky = dblSolarEmissivity * Sigma * (0.5 * ((T_sky ^ 4 - Tw_next ^ 4) / (T_sky - Tw_next)))
                H_g = dblSolarEmissivity * Sigma * (0.5 * (((dblMaxExtTemp + 10) ^ 4 - Tw_next ^ 4) / (dblMaxExtTemp + 10 - Tw_next)))
            End If


            'Calculate solar gain
            dblQsolar = CalculateSolarGain(GvGh, SolarIncidence, blnRoof, strLocation)

            'Calculate critical outer heat transfer coeff, which results from forced convection
            'Hc = SQR( (0.84(Tw - Tinf)^(1/3))^2 + (2.86*AmbientAirVelocity^(0.617))^2 )
            Dim term1 As Double = (Abs(Tw_next - dblMaxExtTemp)) ^ (1.0 / 3.0)
            ' Root-sum-square of the natural and forced terms. For example, an 8 K wall-to-air
            ' difference and breezy air (3.35 m/s) give (0.84 × 2)² = 2.82 and (2.86 × 2.108)² =
            ' 36.36, so H_critical ≈ 6.26 W/m2.K. With calm air the forced term is 0.
            Dim Hconv As Double = ((0.84 * term1) ^ 2)
            Dim Hfor As Double = ((2.86 * (dblAmbientAirVelocity ^ (0.617))) ^ 2)
            H_critical = Math.Sqrt(Hconv + Hfor)

            'Calculate the temperature of the inner wall
            dblInnerWallTemp = CalculateInnerWallTemp(dblInnerHTC, dblUValue, Tw_next, dblMaxIntTemp)
            'Solve for the outer wall temperature including the solar heat gain
            Tw_next = CalculateOuterWallTemp(dblInnerWallTemp, dblUValue, dblSolarAbsorptivity, dblQsolar, H_critical, dblMaxExtTemp, T_sky, H_sky, H_g)

        Loop

        'solve for the heat transfer required to cool the outer surface to match the inner surface
        Return dblInnerHTC * Area * (dblInnerWallTemp - dblMaxIntTemp)
    End Function

    'CONVECTION EQUATION

    Public Function CalculateForcedConvectionHTC(ByVal dblReynoldsNumber As Double, ByVal dblWidth As Double) As Double
        Dim NusseltNumber As Double

        ' The laminar flat-plate form applies below Re 500000, and the mixed laminar/turbulent
        ' form applies above it.
        If dblReynoldsNumber < 500000 Then
            NusseltNumber = 0.664 * (dblReynoldsNumber ^ (0.5)) * (Pr ^ (1 / 3))
        Else
            NusseltNumber = ((0.037 * dblReynoldsNumber ^ (0.8) - 871) * (Pr ^ (1 / 3)))
        End If

        ' The width is the length scale. For example, Re = 39100 gives Nu = 0.664 × 197.7 × 0.892
        ' ≈ 117.1, so h ≈ 117.1 × 0.026 / 0.6 ≈ 5.07 W/m2.K.
        Return NusseltNumber * AirConductivity / dblWidth
    End Function

    ' CalculateNaturalConvectionHTC
    '
    ' dblAirTemp               - temp of air away from surface (in K)
    ' dblOuterWallTemp          - temp of wall (in K)
    ' dblDensity               - air den (in kg/m3)
    ' dblHeight                - height of object (in m)
    '
    Public Function CalculateNaturalConvectionHTC(ByVal dblAirTemp As Double, ByVal dblOuterWallTemp As Double, ByVal dblDensity As Double, ByVal dblHeight As Double) As Double
        'Calculate Rayleigh number --
        Dim BetaTerm As Double = 1 / ((dblAirTemp + dblOuterWallTemp) / 2.0)                 'thermal expansion ~ 1/Tinf, per K
        ' Beta uses the mean of the air and wall temperatures. Abs makes the coefficient the same
        ' whether the wall is hotter or colder than the air.
        Dim GrTerm As Double = (Abs(dblAirTemp - dblOuterWallTemp) * (dblHeight ^ 3.0))      'Grashof part: dT * height^3
        ' mu / density is the kinematic viscosity, so Ra = 9.81 × beta × ΔT × H³ × Pr / ν².
        Dim RaTerm As Double = Pr / ((mu / dblDensity) ^ 2.0)                                'Rayleigh part: Pr / (dynamic viscosity / density)^2
        dblRayleighNumber = 9.81 * BetaTerm * GrTerm * RaTerm

        'Calculate Nusselt number --
        Dim Num As Double = (0.387 * (dblRayleighNumber ^ (1.0 / 6.0)))
        Dim Den As Double = (1.0 + (0.492 / Pr) ^ (9.0 / 16.0)) ^ (8.0 / 27.0)
        dblNusseltNumber = ((0.825 + (Num / Den)) ^ 2.0)

        'Calculate Heat Transfer Coefficient for Natural Convection 
        Return dblNusseltNumber * AirConductivity / dblHeight
    End Function

    Public Function CalculateInnerWallTemp(ByVal dblInnerHTC As Double, ByVal dblUValue As Double, ByVal dblOuterWallTemp As Double, ByVal dblInternalTemp As Double) As Double
        ' Weighted average of outer wall and inside air with r = U / h. For example, U = 2, h = 5,
        ' an outer wall of 320 K and inside air of 308 K give r = 0.4 and (0.4 × 320 + 308) / 1.4
        ' ≈ 311.43 K.
        Return ((dblUValue / dblInnerHTC) / (1 + dblUValue / dblInnerHTC)) * dblOuterWallTemp + dblInternalTemp / (1 + dblUValue / dblInnerHTC)
    End Function

    ''' <summary>
    ''' Overloaded. This four-argument version takes the outer HTC first, while the nine-argument
    ''' radiative version takes the inner wall temperature first. Both are Doubles, so swapped
    ''' arguments still compile.
    ''' </summary>
    Public Function CalculateOuterWallTemp(ByVal dblOuterHTC As Double, ByVal dblUValue As Double, ByVal dblInnerWallTemp As Double, ByVal dblExternalTemp As Double) As Double
        Return ((dblUValue / dblOuterHTC) / (1 + dblUValue / dblOuterHTC)) * dblInnerWallTemp + dblExternalTemp / (1 + dblUValue / dblOuterHTC)
    End Function

    ' RADIATION EQUATION

    'CalculateOuterWallTemp
    Public Function CalculateOuterWallTemp(ByVal dblInnerWallTemp As Double, ByVal dblUValue As Double, ByVal dblSolarAbsorptivity As Double, ByVal dblSolarGain As Double, ByVal dblOuterHTC As Double, ByVal dblMaxExternalTemp As Double, ByVal T_sky As Double, ByVal H_sky As Double, ByVal H_g As Double) As Double
        'Solve for the outer wall temperature based on the air temperature outside the enclosure, with the addition of solar gains
        Return (((((dblUValue * dblInnerWallTemp) + (dblSolarAbsorptivity * dblSolarGain) + (dblOuterHTC * dblMaxExternalTemp) + H_g * (dblMaxExternalTemp + 10) + (H_sky * T_sky))) / (dblUValue + dblOuterHTC + H_g + H_sky)))
    End Function

    ' CalculateSolarGain
    ' all units in Watts per square meter unless otherwise noted
    '
    ' dblGvGh           - ratio of Solar Irradiation on Vertical Wall/Horizontal Surface under Clear Sky at Various Incidence Angles
    ' dblIncidenceAngle - factor for the angle at which sun hits the wall
    ' blnRoof           - tells if surface being cast on is a roof
    ' strLocation       - user given location, changes input direct component of heat flux
    '
    ' dblRDC            - Diffuse Component of Horizontal Solar Radiation under Clear Sky (reflective component)
    ' dblDirComponent   - amount of heat flux from direct solar irradiation on vertical or tilted wall (in W/m2)
    ' DifComponent      - amount of heat flux from diffuse solar light on vertical wall (in W/m2)

    Public Function CalculateSolarGain(ByVal dblGvGh As Double, ByVal dblIncidenceAngle As Double, ByVal blnRoof As Boolean, ByVal strLocation As String) As Double
        'Solar calculations 
        Dim I_scth As Double = 890 ' solar constant

        'Solar Irradiation on Tilted Walls Facing the SUN
        Dim dblDirComponent As Double        'direct part of heat flux on vertical wall in W/m2
        ' Shade removes only the direct part; the reflected and diffuse parts still apply.
        If strLocation = "outside_shade" Then
            dblDirComponent = 0
        Else
            dblDirComponent = I_scth * dblIncidenceAngle
            ' Negative incidence factors (Side3, Side4) would give negative direct flux. These
            ' faces face away from the sun and keep only the reflected and diffuse parts.
            If dblDirComponent < 0 Then dblDirComponent = 0
        End If

        'Solar Irradiation on Horizontal Surface under Clear Sky (reflective component)
        'For vertical walls the ratio of Solar Irradiation also applies to the indirect portion
        Dim dblRDC As Double
        Dim DifComponent As Double
        If blnRoof Then
            dblRDC = 0.138 * I_scth        'reflective portion of the heat flux on a roof (horizontal wall)
            DifComponent = 0
        Else
            dblRDC = dblGvGh * 0.138 * I_scth    'reflective portion of heat flux on vertical wall
            DifComponent = 0.1 * I_scth
        End If
        ' Example for Side1 in sunlight: 890 × 0.395 + 0.771 × 0.138 × 890 + 0.1 × 890 ≈ 351.6 +
        ' 94.7 + 89 = 535.3 W/m2. For the roof: 890 × 0.904 + 0.138 × 890 ≈ 927.4 W/m2.
        Return dblDirComponent + dblRDC + DifComponent
    End Function

    Public Function GetMaterialThickness(ByVal strMaterial As String) As Double
        Dim MaterialThickness As Double = 0  '(m)
        If strMaterial = "steel" Then
            MaterialThickness = 0.00266
        ElseIf strMaterial = "stainless_steel" Then
            MaterialThickness = 0.002779 '(IA)
        ElseIf strMaterial = "aluminum" Then
            MaterialThickness = 0.00205
        End If

        Return MaterialThickness
    End Function

    Public Function GetMaterialConductivity(ByVal strMaterial As String) As Double
        'conductivities are stated in W/m.C
        Dim MaterialConductivity As Double = 0
        If strMaterial = "steel" Then
            MaterialConductivity = 50
        ElseIf strMaterial = "stainless_steel" Then
            MaterialConductivity = 16  '(IA)
        ElseIf strMaterial = "aluminum" Then
            MaterialConductivity = 235
        End If

        Return MaterialConductivity
    End Function

    Public Function GetSolarAbsorptivity(ByVal strPaintColor As String, ByVal strMaterial As String) As Double
        'absorptivity for the paint color, or for the material if not painted
        Dim SolarAbsorptivity As Double = 0 'no units
        ' Paint takes precedence. The material value is used only when the paint is "none", or any
        ' other key not matched above.
        If strPaintColor = "dark" Then
            SolarAbsorptivity = 0.97
        ElseIf strPaintColor = "gray" Then
            SolarAbsorptivity = 0.56
        ElseIf strPaintColor = "white" Then
            SolarAbsorptivity = 0.14
        ElseIf strMaterial = "steel" Then
            SolarAbsorptivity = 0.87 '(IA)
        ElseIf strMaterial = "stainless_steel" Then
            SolarAbsorptivity = 0.37 ' (IA)
        ElseIf strMaterial = "aluminum" Then
            SolarAbsorptivity = 0.53 '(IA)
        End If

        Return SolarAbsorptivity
    End Function

    Public Function GetSolarEmissivity(ByVal strPaintColor As String, ByVal strMaterial As String) As Double
        'emissivity for the paint color, or for the material if not painted
        Dim SolarEmissivity As Double 'no units
        ' This emissivity feeds the long-wave sky and ground coefficients in
        ' CalculateRadiativeHeatTransfer, not just the solar terms.
        If strPaintColor = "dark" Then
            SolarEmissivity = 0.97
        ElseIf strPaintColor = "gray" Then
            SolarEmissivity = 0.95
        ElseIf strPaintColor = "white" Then
            SolarEmissivity = 0.93
        ElseIf strMaterial = "steel" Then
            SolarEmissivity = 0.09 '(IA)
        ElseIf strMaterial = "stainless_steel" Then
            SolarEmissivity = 0.6 '(IA)
        ElseIf strMaterial = "aluminum" Then
            SolarEmissivity = 0.25 '(IA)
        End If

        Return SolarEmissivity
    End Function

    Public Function CalculateUValue(ByVal dblMaterialThickness As Double, ByVal dblMaterialConductivity As Double, ByVal blnInsulation As Boolean, ByVal dblRValue As Double, ByVal dblInsulationThickness As Double) As Double
        Dim dblInsulationConductivity As Double = 0     '(W/m.K)
        Dim dblSum As Double = 0                        '(m2.K/W)
        ' Wall and insulation resistances are in series, while the air-film resistances are
        ' handled separately through the HTCs. For example, bare steel gives 0.00266 / 50 =
        ' 5.32e-5, so U ≈ 18800 W/m2.K. Adding 1 inch of R-4 insulation brings U to about 1.42.
        dblSum = (dblMaterialThickness / dblMaterialConductivity)
        If blnInsulation = True Then
            ' R-value per inch × 0.176 gives m2.K/W per inch, and × 39.37 gives it per metre, so
            ' this is the conductivity. For example, R-4 per inch gives 4 × 0.176 × 39.37 ≈ 27.7,
            ' so k ≈ 0.036 W/m.K, and 1 inch (0.0254 m) adds about 0.70 m2.K/W.
            dblInsulationConductivity = 1 / (dblRValue * 0.176 * 39.37)             'per in thickness
            dblSum = dblSum + (dblInsulationThickness / dblInsulationConductivity)
        End If
        Return 1 / dblSum                               '(W/m2.K)
    End Function

    'Use this function to find the ambient air velocity in the new Reynold's equation
    Public Function GetAmbientAirVelocity(ByVal strAirFlow As String) As Double
        Dim dblAmbientAirVelocity As Double = 0  '(m/s)
        ' Calm, or any other key, gives 0 m/s, which leaves only the natural term in H_critical.
        If strAirFlow = "breezy" Then
            dblAmbientAirVelocity = 3.35
        ElseIf strAirFlow = "windy" Then
            dblAmbientAirVelocity = 6.7
        End If
        Return dblAmbientAirVelocity
    End Function

    'This function will calculate the density of the inside air at a given temperature
    Public Function CalculateDensity(ByVal dblTemperatureInKelvin As Double) As Double
        Dim dblTemperatureInCelcius As Double = ConvertKelvinToCelcius(dblTemperatureInKelvin)
        ' Quadratic fit in °C. For example, 25 °C gives 0.0125 − 0.12 + 1.2937 ≈ 1.186 kg/m3.
        Return 0.00002 * dblTemperatureInCelcius ^ 2 - 0.0048 * dblTemperatureInCelcius + 1.2937
    End Function

    Public Function CalculateReynoldsNumber(ByVal dblRho As Double, ByVal dblAirVelocity As Double, ByVal dblWidth As Double) As Double

        ' For example, density 1.186, velocity 1.0 m/s and width 0.6 m give 1.186 × 1.0 × 0.6 /
        ' 0.0000182 ≈ 39100, which is in the laminar branch of CalculateForcedConvectionHTC.
        Return dblRho * dblAirVelocity * dblWidth / mu

    End Function

    Public Function GetTotalArea(ByVal dblHeight As Double, ByVal dblWidth As Double, ByVal dblDepth As Double) As Double
        ' Roof plus four walls; the floor is not counted. For example, H = 1.0, W = 0.6, D = 0.4
        ' gives 0.24 + 2 × (0.6 + 0.4) = 2.24 m2.
        Return dblWidth * dblDepth + 2 * (dblHeight * dblWidth + dblHeight * dblDepth) '(m2)
    End Function

#End Region

#Region "Converting & Clearing"

    'Conversion functions

    Public Function ConvertInchesToMeters(ByVal dblInches As Double) As Double
        'Returns a value in (m)
        Return dblInches * 0.0254     '(m)  1 in = 0.0254 m
    End Function

    Public Function ConvertMillimetersToMeters(ByVal dblMillimeters As Double) As Double
        Return dblMillimeters / 1000      '(m)  1 mm = 1 m * 1 / 1000
    End Function

    Public Function ConvertFahrenheitToKelvin(ByVal dblDegreesF As Double) As Double
        'Returns a value in K
        Return 5 / 9 * (dblDegreesF - 32D) + 273.15
    End Function

    Public Function ConvertKelvinToFahrenheit(ByVal dblDegreesK As Double) As Double
        'Returns a value in °F
        Return 1.8D * (dblDegreesK - 273.15) + 32D
    End Function

    Public Function ConvertCelsiusToKelvin(ByVal dblDegreesC As Double) As Double
        'No need to round, could lead to significant digit problems
        'Returns a value in K
        Return dblDegreesC + 273.15
    End Function

    Public Function ConvertKelvinToCelcius(ByVal dblTemperature As Double) As Double
        Return (dblTemperature - 273.15)
    End Function

    Public Function ConvertCelciusToFahrenheit(ByVal dblDegreesC As Double) As Double
        Return 1.8 * dblDegreesC + 32D
    End Function

    Public Function ConvertFahrenheitToCelcius(ByVal dblDegreesF As Double) As Double
        Return (dblDegreesF - 32.0) * (5 / 9)
    End Function

    Public Function ConvertWattsToBTUH(ByVal dblWatts As Double) As Double
        Return (dblWatts * 3.415179)
    End Function

    'Other functions

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        rbUnitsEnglish.Checked = True
        SetUnitsToEnglish()
        rbTypeAirConditioners.Checked = True
        EnableMaximums()

        txtWidth.Text = ""
        txtHeight.Text = ""
        txtDepth.Text = ""

        rbInsulationNo.Checked = True
        txtInsulationRValue.Text = ""
        txtInsulationThickness.Text = ""

        txtHeatLoad.Text = ""
        txtMaxIntTemp.Text = ""
        txtMaxExtTemp.Text = ""
        txtMinIntTemp.Text = ""
        txtMinExtTemp.Text = ""

        rbLocationInside.Checked = True
        rbMaterialSteel.Checked = True
        rbAirFlowCalm.Checked = True

        lblResult.Text = String.Empty
        lblWarning.Text = String.Empty
        HideRecommendedUnits()

    End Sub

    Private Sub imgLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgLogo.Click
        System.Diagnostics.Process.Start("http://www.coolvent.example")
    End Sub

    Private Sub lblWebsite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWebsite.Click
        System.Diagnostics.Process.Start("http://www.coolvent.example")
    End Sub

    Private Sub rbUnitsMetric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUnitsMetric.Click
        SetUnitsToMetric()

    End Sub

    Private Sub rbUnitsEnglish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbUnitsEnglish.Click
        SetUnitsToEnglish()

    End Sub

    Public Sub rbTypeAirConditioners_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTypeAirConditioners.Click
        EnableMaximums()

    End Sub

    Public Sub rbTypeHeatExchangers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTypeHeatExchangers.Click
        EnableMaximums()
    End Sub

    Public Sub rbTypeFilterFans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTypeFilterFans.Click
        EnableMaximums()
    End Sub

    Public Sub rbTypeHeaters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTypeHeaters.Click
        EnableMinumums()
    End Sub

    Public Sub EnableMaximums()
        ' The min and max boxes overlap on screen. Clearing the hidden pair means the
        ' required-field check in btnCalculate_Click sees only the pair that is visible.
        txtMinIntTemp.Text = ""
        txtMinExtTemp.Text = ""
        txtMinIntTemp.Visible = False
        txtMinExtTemp.Visible = False
        txtMaxIntTemp.Visible = True
        txtMaxExtTemp.Visible = True
        txtMinMax.Text = "Maximum"
    End Sub

    Public Sub EnableMinumums()
        txtMaxIntTemp.Text = ""
        txtMaxExtTemp.Text = ""
        txtMinIntTemp.Visible = True
        txtMinExtTemp.Visible = True
        txtMaxIntTemp.Visible = False
        txtMaxExtTemp.Visible = False
        txtMinMax.Text = "Minimum"
    End Sub

    Public Sub rbInsulationNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbInsulationNo.Click
        'No Insulation
        txtInsulationRValue.Text = ""
        txtInsulationRValue.Enabled = False
        txtInsulationThickness.Text = ""
        txtInsulationThickness.Enabled = False
        pnlInsulation.Visible = False
    End Sub

    Private Sub rbInsulationYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbInsulationYes.Click
        'With Insulation
        txtInsulationRValue.Enabled = True
        txtInsulationThickness.Enabled = True
        pnlInsulation.Visible = True
    End Sub

    Private Sub rbMaterialSteel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMaterialSteel.Click
        ' Steel defaults to gray paint. Stainless steel and aluminium default to unpainted, so
        ' their own absorptivity and emissivity apply.
        rbPaintGray.Checked = True
    End Sub

    Private Sub rbMaterialStainlessSteel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMaterialStainlessSteel.Click
        rbPaintNone.Checked = True
    End Sub

    Private Sub rbMaterialAluminum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMaterialAluminum.Click
        rbPaintNone.Checked = True
    End Sub

    Private Sub rbLocationInside_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbLocationInside.Click
        rbAirFlowCalm.Enabled = False
        rbAirFlowBreezy.Enabled = False
        rbAirFlowWindy.Enabled = False

        ' With every air-flow button cleared, strAirFlow is not reassigned during calculation. The
        ' indoor branches use natural convection regardless of air flow.
        rbAirFlowCalm.Checked = False
        rbAirFlowBreezy.Checked = False
        rbAirFlowWindy.Checked = False

    End Sub

    Private Sub rbLocationOutsideSunlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbLocationOutsideSunlight.Click
        rbAirFlowCalm.Enabled = True
        rbAirFlowBreezy.Enabled = True
        rbAirFlowWindy.Enabled = True

        rbAirFlowCalm.Checked = True
    End Sub

    Private Sub rbLocationOutsideShade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbLocationOutsideShade.Click
        rbAirFlowCalm.Enabled = True
        rbAirFlowBreezy.Enabled = True
        rbAirFlowWindy.Enabled = True

        rbAirFlowCalm.Checked = True

    End Sub

    Private Sub SetUnitsToEnglish()
        lblWidthUnits.Text = "inches"
        lblHeightUnits.Text = "inches"
        lblDepthUnits.Text = "inches"
        lblAmbTempUnits.Text = "° F"
        lblIntTempUnits.Text = "° F"
    End Sub

    Private Sub SetUnitsToMetric()
        lblWidthUnits.Text = "millimeters"
        lblHeightUnits.Text = "millimeters"
        lblDepthUnits.Text = "millimeters"
        lblAmbTempUnits.Text = "° C"
        lblIntTempUnits.Text = "° C"
    End Sub

    Private Sub btnOpenCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenCalculator.Click
        Dim alMissingValues As New ArrayList()
        If txtHeight.Text = "" Or Not IsNumeric(txtHeight.Text) Then alMissingValues.Add("height")
        If txtWidth.Text = "" Or Not IsNumeric(txtWidth.Text) Then alMissingValues.Add("width")
        If txtDepth.Text = "" Or Not IsNumeric(txtDepth.Text) Then alMissingValues.Add("depth")
        If rbInsulationYes.Checked Then
            If txtInsulationRValue.Text = "" Or Not IsNumeric(txtInsulationRValue.Text) Then alMissingValues.Add("insulation R-value")
            If txtInsulationThickness.Text = "" Or Not IsNumeric(txtInsulationThickness.Text) Then alMissingValues.Add("insulation thickness")
        End If
        ' Form2 opens modally only when every dimension, and the insulation values when insulation
        ' is on, is numeric.
        If alMissingValues.Count = 0 Then
            Dim myForm As New Form2()
            myForm.ShowDialog()
        Else
            Dim strMissingValues As String = String.Empty
            Dim strCommas As String = ","
            If alMissingValues.Count = 2 Then strCommas = ""

            For Each strValue As String In alMissingValues
                ' Items are compared by value, so this depends on each label being unique.
                ' Results: "height", "height and width", "height, width, and depth".
                If strValue <> alMissingValues(0).ToString() Then
                    If strValue <> alMissingValues(alMissingValues.Count - 1).ToString() Then
                        strMissingValues &= strCommas & " "
                    Else
                        strMissingValues &= strCommas & " and "
                    End If
                End If
                strMissingValues &= strValue
            Next
            MessageBox.Show("Numeric values for " & strMissingValues & " are required to calculate heat load.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
#End Region

#Region "Recommended Units"
    Private Sub ShowRecommendedUnits()
        If dtRecommendedUnits.Rows.Count > 0 Then
            lblRecommendedUnits.Visible = True
            dgRecommendedUnits.Visible = True
            ' The data source is reset before AutoGenerateColumns is turned off, so columns from
            ' the previous binding do not carry over.
            dgRecommendedUnits.DataSource = New DataTable()

            dgRecommendedUnits.AutoGenerateColumns = False
            ' These property names must match the columns renamed in GetRecommendedUnits.
            dgRecommendedUnits.Columns("colModel").DataPropertyName = "ModelNumber"
            dgRecommendedUnits.Columns("colRating").DataPropertyName = "Rating"
            dgRecommendedUnits.Columns("colVoltage").DataPropertyName = "Voltage"
            dgRecommendedUnits.Columns("colDepth").DataPropertyName = "Depth"
            dgRecommendedUnits.Columns("colUrl").DataPropertyName = "Url"
            dgRecommendedUnits.DataSource = dtRecommendedUnits
        Else
            HideRecommendedUnits()
        End If
        ' The contact label shows exactly when the grid is hidden.
        lblPleaseContact.Visible = Not dgRecommendedUnits.Visible
    End Sub
    Private Sub dgRecommendedUnits_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgRecommendedUnits.CellClick
        ' Column 0 is the model link. RowIndex −1 is the header row.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Process.Start("www.coolvent.example" & dgRecommendedUnits.Rows.Item(e.RowIndex).Cells("colUrl").Value)
        End If
    End Sub

    Private Sub HideRecommendedUnits()
        lblRecommendedUnits.Visible = False
        lblPleaseContact.Visible = False
        dgRecommendedUnits.Visible = False
        dgRecommendedUnits.DataSource = New DataTable()
    End Sub

    Public Function GetRecommendedUnits(ByVal dblAmbientTemp As Double, ByVal dblInternalTemp As Double, ByVal intRequiredCapacity As Integer) As DataTable
        Me.Cursor = Cursors.WaitCursor
        Dim dtUnits As New DataTable

        Using myReader = New System.Xml.XmlTextReader(My.Settings.RecommendedUnitsAddress & "/calculator/RecommendedUnits.ashx?intemp=" & dblInternalTemp.ToString() & "&ambtemp=" & dblAmbientTemp.ToString() & "&capacity=" & intRequiredCapacity.ToString())
            ' A response that carries a DTD causes an exception, which the catch below turns into
            ' an empty result.
            myReader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            ' WebRequest.DefaultWebProxy is process-wide, so every later web request in the
            ' application also runs without a proxy.
            Net.WebRequest.DefaultWebProxy = Nothing
            Dim myDataSet As New DataSet
            Try
                myDataSet.ReadXml(myReader)
                ' Any other table count, or any exception, returns an empty table, and the contact
                ' label shows instead of the grid.
                If myDataSet.Tables.Count = 1 Then
                    dtUnits = myDataSet.Tables(0)
                    ' Columns are renamed by position, so the service's column order must be
                    ' model, rating, depth, voltage, URL.
                    dtUnits.Columns(0).ColumnName = "ModelNumber"
                    dtUnits.Columns(1).ColumnName = "Rating"
                    dtUnits.Columns(2).ColumnName = "Depth"
                    dtUnits.Columns(3).ColumnName = "Voltage"
                    dtUnits.Columns(4).ColumnName = "Url"
                End If
            Catch ex As Exception

            End Try
        End Using
        Me.Cursor = Cursors.Default
        Return dtUnits
    End Function
#End Region

End Class
