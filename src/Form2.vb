''' <summary>
''' Computes an enclosure's convective heat load from the dimensions, material and insulation
''' choices on Form1 and two air temperatures typed on this form. The unit mode comes from Form1
''' once, at Load. btnCalculate_Click converts every input to meters and kelvin and stores it in the
''' form-level fields. It then has Form1's helpers derive area, U-value, densities and Reynolds
''' numbers. CalculateConvectiveHeatTransfer reads those fields, so it depends on the click handler
''' filling them first. The rounded-up result is written back to Form1's heat-load box and this form
''' closes.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Holds "english" or "metric". Load sets it, and btnCalculate_Click reads it to choose the
    ''' conversion branch.
    ''' </summary>
    Dim strUnits As String = "english"
    Dim dblHeight As Double = 0, dblWidth As Double = 0, dblDepth As Double = 0
    Dim strMaterial As String = String.Empty
    Dim strPaintColor As String = String.Empty
    Dim blnInsulation As Boolean = False
    Dim dblRValue As Double = 0
    Dim dblInsulationThickness As Double = 0
    Dim dblHeatLoad As Double = 0
    Dim dblArea_Total As Double = 0
    ''' <summary>
    ''' Fixed inner air velocity, used only for the internal Reynolds number. Nothing on this form
    ''' changes it.
    ''' </summary>
    Dim dblInnerAirVelocity As Double = 1
    Dim dblMaterialThickness As Double = 0, dblMaterialConductivity As Double = 0, dblUValue As Double = 0
    ''' <summary>
    ''' Temperatures in these fields are in kelvin once btnCalculate_Click has converted them, and
    ''' the densities and Reynolds numbers are derived from those kelvin values.
    ''' </summary>
    Dim dblOuterAirVelocity As Double = 0, dblActualExternalTemp As Double = 0, dblAirDensity_Internal As Double = 0, dblReynolds_Internal As Double = 0, dblActualInternalTemp As Double = 0, dblAirDensity_External As Double = 0, dblReynolds_External As Double = 0
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The unit mode is read from Form1 when this form loads, so changing it on Form1
        ' afterwards has no effect on this instance.
        If Form1.rbUnitsMetric.Checked = True Then strUnits = "metric" : SetUnitsToMetric() Else strUnits = "english" : SetUnitsToEnglish()
    End Sub
    Function CalculateConvectiveHeatTransfer() As Double
        Dim dblInnerHeatTransferCoeff As Double, dblOuterHeatTransferCoeff As Double, dblInnerWallTemp As Double, dblOuterWallTemp As Double
        Dim dblLastOuterWallTemp As Double = 0
        ' Starting guess for the outer wall, in kelvin like the other temperatures. With the last
        ' value starting at 0, the loop body runs at least once.
        dblOuterWallTemp = 320
        ' Iterates until two successive outer-wall estimates differ by less than 0.00001.
        Do Until Math.Abs(dblLastOuterWallTemp - dblOuterWallTemp) < 0.00001
            dblLastOuterWallTemp = dblOuterWallTemp
            ' The forced-convection coefficient does not depend on wall temperature, so it is the
            ' same on every pass. Only the natural-convection coefficient changes, because it
            ' depends on the outer wall estimate.
            dblInnerHeatTransferCoeff = Me.CalculateForcedConvectionHTC(dblReynolds_Internal, dblWidth)
            dblOuterHeatTransferCoeff = Me.CalculateNaturalConvectionHTC(dblActualExternalTemp, dblOuterWallTemp, dblAirDensity_External, dblHeight)
            ' The inner wall is solved from the current outer-wall guess, and the outer wall is
            ' then re-solved from that new inner wall before the next convergence test.
            dblInnerWallTemp = Me.CalculateInnerWallTemp(dblInnerHeatTransferCoeff, dblUValue, dblOuterWallTemp, dblActualInternalTemp)
            dblOuterWallTemp = Me.CalculateOuterWallTemp(dblOuterHeatTransferCoeff, dblUValue, dblInnerWallTemp, dblActualExternalTemp)
        Loop
        ' The heat flow is taken at the inner surface from the last pass. It is positive when the
        ' internal air is warmer than the inner wall.
        CalculateConvectiveHeatTransfer = dblInnerHeatTransferCoeff * dblArea_Total * (dblActualInternalTemp - dblInnerWallTemp)
    End Function
    Private Function CalculateForcedConvectionHTC(ByVal dblReynoldsNumber As Double, ByVal dblWidth As Double) As Double
        Dim dblNusseltNum As Double
        ' Reynolds 500000 is the switch between the two correlations. Pr ^ (1/3), about 0.892, is
        ' the Prandtl factor. For example, Re = 10000 and width 0.5 give a Nusselt number of about
        ' 59.2 and a coefficient of about 3.08.
        If dblReynoldsNumber < 500000 Then
            dblNusseltNum = ((0.664 * dblReynoldsNumber ^ 0.5) * (Form1.Pr ^ (1 / 3)))
        Else
            dblNusseltNum = (((0.037 * dblReynoldsNumber ^ 0.8) - 871) * (Form1.Pr ^ (1 / 3)))
        End If
        ' Width serves as the length scale here; the click handler rejects widths of zero or less
        ' before this is reached.
        CalculateForcedConvectionHTC = (dblNusseltNum * Form1.AirConductivity) / dblWidth
    End Function
    ''' <summary>
    ''' Churchill–Chu vertical-plate correlation, with height as the length scale.
    ''' </summary>
    Private Function CalculateNaturalConvectionHTC(ByVal dblAirTemp As Double, ByVal dblOuterWallTemp As Double, ByVal dblDensity As Double, ByVal dblHeight As Double) As Double
        Dim dblBetaTerm, dblGrTerm, dblRaTerm, dblRayleighNum, dblNum, dblNusseltNum As Double
        ' One over the mean of air and wall temperature, which is only meaningful in kelvin.
        dblBetaTerm = 1 / ((dblAirTemp + dblOuterWallTemp) / 2)
        ' The absolute difference keeps the Rayleigh number positive whether the wall is hotter or
        ' colder than the air. A negative value would make the fractional power below undefined.
        dblGrTerm = Math.Abs(dblAirTemp - dblOuterWallTemp) * dblHeight ^ 3
        ' mu divided by density gives kinematic viscosity, so this holds Pr over its square, and
        ' the next line's product is the Rayleigh number.
        dblRaTerm = Form1.Pr / (Form1.mu / dblDensity) ^ 2
        dblRayleighNum = 9.81 * dblBetaTerm * dblGrTerm * dblRaTerm
        dblNum = 0.387 * dblRayleighNum ^ (1 / 6)
        Dim dblDen As Double
        dblDen = (1 + (0.492 / Form1.Pr) ^ (9 / 16)) ^ (8 / 27)
        dblNusseltNum = (0.825 + dblNum / dblDen) ^ 2
        CalculateNaturalConvectionHTC = dblNusseltNum * Form1.AirConductivity / dblHeight
    End Function
    ''' <summary>
    ''' Weighted average of outer wall and internal air with r = U/h. For example, U = 2 and h = 8
    ''' give r = 0.25, so the weights are 0.2 and 0.8; an outer wall of 300 and air at 310 give 60 +
    ''' 248 = 308.
    ''' </summary>
    Private Function CalculateInnerWallTemp(ByVal dblInnerHTC As Double, ByVal dblUValue As Double, ByVal dblOuterWallTemp As Double, ByVal dblInternalTemp As Double) As Double
        CalculateInnerWallTemp = ((dblUValue / dblInnerHTC) / (1 + (dblUValue / dblInnerHTC)) * dblOuterWallTemp) + (dblInternalTemp / (1 + (dblUValue / dblInnerHTC)))
    End Function
    ''' <summary>
    ''' Same weighting as the inner wall, using the outer coefficient and the external air
    ''' temperature.
    ''' </summary>
    Private Function CalculateOuterWallTemp(ByVal dblOuterHTC As Double, ByVal dblUValue As Double, ByVal dblInnerWallTemp As Double, ByVal dblExternalTemp As Double) As Double
        CalculateOuterWallTemp = ((dblUValue / dblOuterHTC) / (1 + (dblUValue / dblOuterHTC)) * dblInnerWallTemp) + (dblExternalTemp / (1 + (dblUValue / dblOuterHTC)))
    End Function
    ''' <summary>
    ''' Only the labels change; strUnits decides how input is converted.
    ''' </summary>
    Public Sub SetUnitsToEnglish()
        lblExtTempUnits.Text = "° F"
        lblIntTempUnits.Text = "° F"
    End Sub
    Public Sub SetUnitsToMetric()
        lblExtTempUnits.Text = "° C"
        lblIntTempUnits.Text = "° C"
    End Sub
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Only the two temperature boxes are checked here. Non-numeric dimension text on Form1
        ' fails inside the Try below and is caught there.
        If Not (IsNumeric(txtActIntTemp.Text) And IsNumeric(txtActExtTemp.Text)) Then
            MessageBox.Show("Numeric values for actual external temperature and actual internal temperature are required to calculate heat load.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            If strUnits = "english" Then
                ' English mode reads dimensions as inches and temperatures as Fahrenheit, so
                ' everything after this point is in meters and kelvin.
                dblHeight = Form1.ConvertInchesToMeters(Form1.txtHeight.Text)
                dblWidth = Form1.ConvertInchesToMeters(Form1.txtWidth.Text)
                dblDepth = Form1.ConvertInchesToMeters(Form1.txtDepth.Text)
                dblActualInternalTemp = Form1.ConvertFahrenheitToKelvin(Convert.ToDouble(txtActIntTemp.Text))
                dblActualExternalTemp = Form1.ConvertFahrenheitToKelvin(Convert.ToDouble(txtActExtTemp.Text))
            Else
                dblHeight = Form1.ConvertMillimetersToMeters(Form1.txtHeight.Text)
                dblWidth = Form1.ConvertMillimetersToMeters(Form1.txtWidth.Text)
                dblDepth = Form1.ConvertMillimetersToMeters(Form1.txtDepth.Text)
                dblActualInternalTemp = Form1.ConvertCelsiusToKelvin(Convert.ToDouble(txtActIntTemp.Text))
                dblActualExternalTemp = Form1.ConvertCelsiusToKelvin(Convert.ToDouble(txtActExtTemp.Text))
            End If
            ' These strings are the keys passed to Form1's material lookups. If no button is
            ' checked, the field keeps its previous value.
            If Form1.rbMaterialSteel.Checked = True Then strMaterial = "steel"
            If Form1.rbMaterialStainlessSteel.Checked = True Then strMaterial = "stainless_steel"
            If Form1.rbMaterialAluminum.Checked = True Then strMaterial = "aluminum"
            If Form1.rbPaintNone.Checked = True Then strPaintColor = "none"
            If Form1.rbPaintDark.Checked = True Then strPaintColor = "dark"
            If Form1.rbPaintGray.Checked = True Then strPaintColor = "gray"
            If Form1.rbPaintWhite.Checked = True Then strPaintColor = "white"
            blnInsulation = Form1.rbInsulationYes.Checked
            If blnInsulation = True Then
                dblRValue = Convert.ToDouble(Form1.txtInsulationRValue.Text)
                ' Insulation thickness is converted as inches in both unit modes.
                dblInsulationThickness = Form1.ConvertInchesToMeters(Convert.ToDouble(Form1.txtInsulationThickness.Text))
            End If
        Catch
            MessageBox.Show("Input values were invalid. Please enter only numbers.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try
        ' A zero or negative height or width gives no finite coefficient, so the loop in
        ' CalculateConvectiveHeatTransfer would never converge.
        If dblHeight <= 0 Or dblWidth <= 0 Then
            MessageBox.Show("Height and width greater than zero are required to calculate heat load.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Order matters: the U-value needs thickness and conductivity, the Reynolds numbers need
        ' the densities, and all of them must be set before CalculateConvectiveHeatTransfer reads
        ' the fields.
        dblArea_Total = Form1.GetTotalArea(dblHeight, dblWidth, dblDepth)
        dblMaterialThickness = Form1.GetMaterialThickness(strMaterial)
        dblMaterialConductivity = Form1.GetMaterialConductivity(strMaterial)
        dblUValue = Form1.CalculateUValue(dblMaterialThickness, dblMaterialConductivity, blnInsulation, dblRValue, dblInsulationThickness)
        dblAirDensity_Internal = Form1.CalculateDensity(dblActualInternalTemp)
        dblAirDensity_External = Form1.CalculateDensity(dblActualExternalTemp)
        dblReynolds_Internal = Form1.CalculateReynoldsNumber(dblAirDensity_Internal, dblInnerAirVelocity, dblWidth)
        dblReynolds_External = Form1.CalculateReynoldsNumber(dblAirDensity_External, dblOuterAirVelocity, dblWidth)
        ' Rounds up to the next whole number, so 41.2 becomes 42.
        dblHeatLoad = Math.Ceiling(Me.CalculateConvectiveHeatTransfer)
        Form1.txtHeatLoad.Text = dblHeatLoad
        Me.Close()
    End Sub
End Class
