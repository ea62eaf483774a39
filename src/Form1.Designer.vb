<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.txtWidth = New System.Windows.Forms.TextBox()
        Me.txtDepth = New System.Windows.Forms.TextBox()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblWidthUnits = New System.Windows.Forms.Label()
        Me.lblHeightUnits = New System.Windows.Forms.Label()
        Me.lblDepthUnits = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMaxIntTemp = New System.Windows.Forms.TextBox()
        Me.txtMaxExtTemp = New System.Windows.Forms.TextBox()
        Me.lblAmbTempUnits = New System.Windows.Forms.Label()
        Me.lblIntTempUnits = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtHeatLoad = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbLocationOutsideSunlight = New System.Windows.Forms.RadioButton()
        Me.rbLocationOutsideShade = New System.Windows.Forms.RadioButton()
        Me.rbLocationInside = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbMaterialSteel = New System.Windows.Forms.RadioButton()
        Me.rbMaterialAluminum = New System.Windows.Forms.RadioButton()
        Me.rbMaterialStainlessSteel = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbAirFlowCalm = New System.Windows.Forms.RadioButton()
        Me.rbAirFlowWindy = New System.Windows.Forms.RadioButton()
        Me.rbAirFlowBreezy = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblWebsite = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rbUnitsMetric = New System.Windows.Forms.RadioButton()
        Me.rbUnitsEnglish = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rbTypeHeaters = New System.Windows.Forms.RadioButton()
        Me.rbTypeFilterFans = New System.Windows.Forms.RadioButton()
        Me.rbTypeHeatExchangers = New System.Windows.Forms.RadioButton()
        Me.rbTypeAirConditioners = New System.Windows.Forms.RadioButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.pnlInsulation = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtInsulationRValue = New System.Windows.Forms.TextBox()
        Me.txtInsulationThickness = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.rbInsulationYes = New System.Windows.Forms.RadioButton()
        Me.rbInsulationNo = New System.Windows.Forms.RadioButton()
        Me.btnOpenCalculator = New System.Windows.Forms.Button()
        Me.txtMinExtTemp = New System.Windows.Forms.TextBox()
        Me.txtMinIntTemp = New System.Windows.Forms.TextBox()
        Me.txtMinMax = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.rbPaintDark = New System.Windows.Forms.RadioButton()
        Me.rbPaintNone = New System.Windows.Forms.RadioButton()
        Me.rbPaintWhite = New System.Windows.Forms.RadioButton()
        Me.rbPaintGray = New System.Windows.Forms.RadioButton()
        Me.dgRecommendedUnits = New System.Windows.Forms.DataGridView()
        Me.colModel = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.colRating = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVoltage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDepth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUrl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblRecommendedUnits = New System.Windows.Forms.Label()
        Me.lblPleaseContact = New System.Windows.Forms.Label()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.pnlInsulation.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.dgRecommendedUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(52, 206)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(95, 20)
        Me.txtHeight.TabIndex = 0
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(52, 235)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(95, 20)
        Me.txtWidth.TabIndex = 1
        '
        'txtDepth
        '
        Me.txtDepth.Location = New System.Drawing.Point(52, 264)
        Me.txtDepth.Name = "txtDepth"
        Me.txtDepth.Size = New System.Drawing.Size(95, 20)
        Me.txtDepth.TabIndex = 2
        '
        'imgLogo
        '
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(7, 6)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(219, 71)
        Me.imgLogo.TabIndex = 3
        Me.imgLogo.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 209)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 14)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Height:"
        '
        'lblWidthUnits
        '
        Me.lblWidthUnits.AutoSize = True
        Me.lblWidthUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblWidthUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWidthUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblWidthUnits.Location = New System.Drawing.Point(150, 209)
        Me.lblWidthUnits.Name = "lblWidthUnits"
        Me.lblWidthUnits.Size = New System.Drawing.Size(39, 14)
        Me.lblWidthUnits.TabIndex = 5
        Me.lblWidthUnits.Text = "inches"
        '
        'lblHeightUnits
        '
        Me.lblHeightUnits.AutoSize = True
        Me.lblHeightUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblHeightUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblHeightUnits.Location = New System.Drawing.Point(150, 238)
        Me.lblHeightUnits.Name = "lblHeightUnits"
        Me.lblHeightUnits.Size = New System.Drawing.Size(39, 14)
        Me.lblHeightUnits.TabIndex = 6
        Me.lblHeightUnits.Text = "inches"
        '
        'lblDepthUnits
        '
        Me.lblDepthUnits.AutoSize = True
        Me.lblDepthUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblDepthUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDepthUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblDepthUnits.Location = New System.Drawing.Point(150, 267)
        Me.lblDepthUnits.Name = "lblDepthUnits"
        Me.lblDepthUnits.Size = New System.Drawing.Size(39, 14)
        Me.lblDepthUnits.TabIndex = 7
        Me.lblDepthUnits.Text = "inches"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(12, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Width:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 267)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 14)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Depth:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(12, 189)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Enclosure Dimensions"
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.ForeColor = System.Drawing.Color.White
        Me.btnCalculate.Location = New System.Drawing.Point(7, 555)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(119, 23)
        Me.btnCalculate.TabIndex = 6
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(221, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 14)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Environmental Temperatures"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(221, 209)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(164, 14)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Desired Enclosure Temperature: "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(221, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 14)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Ambient Temperature: "
        '
        'txtMaxIntTemp
        '
        Me.txtMaxIntTemp.Location = New System.Drawing.Point(469, 207)
        Me.txtMaxIntTemp.Name = "txtMaxIntTemp"
        Me.txtMaxIntTemp.Size = New System.Drawing.Size(95, 20)
        Me.txtMaxIntTemp.TabIndex = 3
        '
        'txtMaxExtTemp
        '
        Me.txtMaxExtTemp.Location = New System.Drawing.Point(469, 233)
        Me.txtMaxExtTemp.Name = "txtMaxExtTemp"
        Me.txtMaxExtTemp.Size = New System.Drawing.Size(95, 20)
        Me.txtMaxExtTemp.TabIndex = 4
        '
        'lblAmbTempUnits
        '
        Me.lblAmbTempUnits.AutoSize = True
        Me.lblAmbTempUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblAmbTempUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmbTempUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblAmbTempUnits.Location = New System.Drawing.Point(566, 209)
        Me.lblAmbTempUnits.Name = "lblAmbTempUnits"
        Me.lblAmbTempUnits.Size = New System.Drawing.Size(20, 14)
        Me.lblAmbTempUnits.TabIndex = 18
        Me.lblAmbTempUnits.Text = "° F"
        '
        'lblIntTempUnits
        '
        Me.lblIntTempUnits.AutoSize = True
        Me.lblIntTempUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblIntTempUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntTempUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblIntTempUnits.Location = New System.Drawing.Point(566, 235)
        Me.lblIntTempUnits.Name = "lblIntTempUnits"
        Me.lblIntTempUnits.Size = New System.Drawing.Size(20, 14)
        Me.lblIntTempUnits.TabIndex = 19
        Me.lblIntTempUnits.Text = "° F"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(338, 302)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 14)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Heat Load"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(338, 322)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 14)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Heat load:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(495, 322)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 14)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "watts"
        '
        'txtHeatLoad
        '
        Me.txtHeatLoad.Location = New System.Drawing.Point(397, 319)
        Me.txtHeatLoad.Name = "txtHeatLoad"
        Me.txtHeatLoad.Size = New System.Drawing.Size(95, 20)
        Me.txtHeatLoad.TabIndex = 5
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(12, 461)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 14)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Unit Location"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(12, 481)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 14)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Location:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(9, 508)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 14)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Air Flow Conditions:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbLocationOutsideSunlight)
        Me.Panel1.Controls.Add(Me.rbLocationOutsideShade)
        Me.Panel1.Controls.Add(Me.rbLocationInside)
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(69, 478)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(437, 24)
        Me.Panel1.TabIndex = 6
        '
        'rbLocationOutsideSunlight
        '
        Me.rbLocationOutsideSunlight.AutoSize = True
        Me.rbLocationOutsideSunlight.Location = New System.Drawing.Point(205, 4)
        Me.rbLocationOutsideSunlight.Name = "rbLocationOutsideSunlight"
        Me.rbLocationOutsideSunlight.Size = New System.Drawing.Size(140, 17)
        Me.rbLocationOutsideSunlight.TabIndex = 2
        Me.rbLocationOutsideSunlight.Text = "Outside in direct sunlight"
        Me.rbLocationOutsideSunlight.UseVisualStyleBackColor = True
        '
        'rbLocationOutsideShade
        '
        Me.rbLocationOutsideShade.AutoSize = True
        Me.rbLocationOutsideShade.BackColor = System.Drawing.Color.Transparent
        Me.rbLocationOutsideShade.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLocationOutsideShade.Location = New System.Drawing.Point(78, 3)
        Me.rbLocationOutsideShade.Name = "rbLocationOutsideShade"
        Me.rbLocationOutsideShade.Size = New System.Drawing.Size(106, 18)
        Me.rbLocationOutsideShade.TabIndex = 1
        Me.rbLocationOutsideShade.Text = "Outside in shade"
        Me.rbLocationOutsideShade.UseVisualStyleBackColor = False
        '
        'rbLocationInside
        '
        Me.rbLocationInside.AutoSize = True
        Me.rbLocationInside.BackColor = System.Drawing.Color.Transparent
        Me.rbLocationInside.Checked = True
        Me.rbLocationInside.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLocationInside.Location = New System.Drawing.Point(4, 3)
        Me.rbLocationInside.Name = "rbLocationInside"
        Me.rbLocationInside.Size = New System.Drawing.Size(53, 18)
        Me.rbLocationInside.TabIndex = 0
        Me.rbLocationInside.TabStop = True
        Me.rbLocationInside.Text = "Inside"
        Me.rbLocationInside.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rbMaterialSteel)
        Me.Panel2.Controls.Add(Me.rbMaterialAluminum)
        Me.Panel2.Controls.Add(Me.rbMaterialStainlessSteel)
        Me.Panel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Panel2.Location = New System.Drawing.Point(11, 405)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(271, 31)
        Me.Panel2.TabIndex = 7
        '
        'rbMaterialSteel
        '
        Me.rbMaterialSteel.AutoSize = True
        Me.rbMaterialSteel.BackColor = System.Drawing.Color.Transparent
        Me.rbMaterialSteel.Checked = True
        Me.rbMaterialSteel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMaterialSteel.Location = New System.Drawing.Point(4, 4)
        Me.rbMaterialSteel.Name = "rbMaterialSteel"
        Me.rbMaterialSteel.Size = New System.Drawing.Size(49, 18)
        Me.rbMaterialSteel.TabIndex = 201
        Me.rbMaterialSteel.TabStop = True
        Me.rbMaterialSteel.Text = "Steel"
        Me.rbMaterialSteel.UseVisualStyleBackColor = False
        '
        'rbMaterialAluminum
        '
        Me.rbMaterialAluminum.AutoSize = True
        Me.rbMaterialAluminum.BackColor = System.Drawing.Color.Transparent
        Me.rbMaterialAluminum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMaterialAluminum.Location = New System.Drawing.Point(199, 4)
        Me.rbMaterialAluminum.Name = "rbMaterialAluminum"
        Me.rbMaterialAluminum.Size = New System.Drawing.Size(71, 18)
        Me.rbMaterialAluminum.TabIndex = 203
        Me.rbMaterialAluminum.Text = "Aluminum"
        Me.rbMaterialAluminum.UseVisualStyleBackColor = False
        '
        'rbMaterialStainlessSteel
        '
        Me.rbMaterialStainlessSteel.AutoSize = True
        Me.rbMaterialStainlessSteel.BackColor = System.Drawing.Color.Transparent
        Me.rbMaterialStainlessSteel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMaterialStainlessSteel.Location = New System.Drawing.Point(57, 4)
        Me.rbMaterialStainlessSteel.Name = "rbMaterialStainlessSteel"
        Me.rbMaterialStainlessSteel.Size = New System.Drawing.Size(139, 18)
        Me.rbMaterialStainlessSteel.TabIndex = 202
        Me.rbMaterialStainlessSteel.Text = "Polished Stainless Steel"
        Me.rbMaterialStainlessSteel.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbAirFlowCalm)
        Me.Panel3.Controls.Add(Me.rbAirFlowWindy)
        Me.Panel3.Controls.Add(Me.rbAirFlowBreezy)
        Me.Panel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(119, 505)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(471, 26)
        Me.Panel3.TabIndex = 8
        '
        'rbAirFlowCalm
        '
        Me.rbAirFlowCalm.AutoSize = True
        Me.rbAirFlowCalm.BackColor = System.Drawing.Color.Transparent
        Me.rbAirFlowCalm.Enabled = False
        Me.rbAirFlowCalm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAirFlowCalm.Location = New System.Drawing.Point(4, 3)
        Me.rbAirFlowCalm.Name = "rbAirFlowCalm"
        Me.rbAirFlowCalm.Size = New System.Drawing.Size(48, 18)
        Me.rbAirFlowCalm.TabIndex = 4
        Me.rbAirFlowCalm.Text = "Calm"
        Me.rbAirFlowCalm.UseVisualStyleBackColor = False
        '
        'rbAirFlowWindy
        '
        Me.rbAirFlowWindy.AutoSize = True
        Me.rbAirFlowWindy.BackColor = System.Drawing.Color.Transparent
        Me.rbAirFlowWindy.Enabled = False
        Me.rbAirFlowWindy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAirFlowWindy.Location = New System.Drawing.Point(152, 3)
        Me.rbAirFlowWindy.Name = "rbAirFlowWindy"
        Me.rbAirFlowWindy.Size = New System.Drawing.Size(55, 18)
        Me.rbAirFlowWindy.TabIndex = 2
        Me.rbAirFlowWindy.Text = "Windy"
        Me.rbAirFlowWindy.UseVisualStyleBackColor = False
        '
        'rbAirFlowBreezy
        '
        Me.rbAirFlowBreezy.AutoSize = True
        Me.rbAirFlowBreezy.BackColor = System.Drawing.Color.Transparent
        Me.rbAirFlowBreezy.Enabled = False
        Me.rbAirFlowBreezy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAirFlowBreezy.Location = New System.Drawing.Point(67, 3)
        Me.rbAirFlowBreezy.Name = "rbAirFlowBreezy"
        Me.rbAirFlowBreezy.Size = New System.Drawing.Size(60, 18)
        Me.rbAirFlowBreezy.TabIndex = 1
        Me.rbAirFlowBreezy.Text = "Breezy"
        Me.rbAirFlowBreezy.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(512, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 15)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "555.010.0100"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(512, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 15)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "555.010.0101"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWebsite
        '
        Me.lblWebsite.AutoSize = True
        Me.lblWebsite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWebsite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblWebsite.Location = New System.Drawing.Point(451, 51)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.Size = New System.Drawing.Size(144, 15)
        Me.lblWebsite.TabIndex = 37
        Me.lblWebsite.Text = "www.coolvent.example"
        Me.lblWebsite.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-1, 86)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(605, 35)
        Me.PictureBox3.TabIndex = 39
        Me.PictureBox3.TabStop = False
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnClear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.White
        Me.btnClear.Location = New System.Drawing.Point(146, 555)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 12
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(150, 719)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(303, 13)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "v3.0.4 Copyright © 2013 Coolvent, Inc. All rights reserved."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblResult.Location = New System.Drawing.Point(11, 587)
        Me.lblResult.MaximumSize = New System.Drawing.Size(572, 20)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(0, 16)
        Me.lblResult.TabIndex = 43
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.lblWarning.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Location = New System.Drawing.Point(11, 587)
        Me.lblWarning.MaximumSize = New System.Drawing.Size(572, 20)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(0, 14)
        Me.lblWarning.TabIndex = 44
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(12, 124)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(131, 14)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "Calculator Unit System"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.rbUnitsMetric)
        Me.Panel5.Controls.Add(Me.rbUnitsEnglish)
        Me.Panel5.Location = New System.Drawing.Point(15, 142)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(132, 28)
        Me.Panel5.TabIndex = 47
        '
        'rbUnitsMetric
        '
        Me.rbUnitsMetric.AutoSize = True
        Me.rbUnitsMetric.Location = New System.Drawing.Point(64, -1)
        Me.rbUnitsMetric.Name = "rbUnitsMetric"
        Me.rbUnitsMetric.Size = New System.Drawing.Size(54, 17)
        Me.rbUnitsMetric.TabIndex = 1
        Me.rbUnitsMetric.Text = "Metric"
        Me.rbUnitsMetric.UseVisualStyleBackColor = True
        '
        'rbUnitsEnglish
        '
        Me.rbUnitsEnglish.AutoSize = True
        Me.rbUnitsEnglish.Checked = True
        Me.rbUnitsEnglish.Location = New System.Drawing.Point(0, -1)
        Me.rbUnitsEnglish.Name = "rbUnitsEnglish"
        Me.rbUnitsEnglish.Size = New System.Drawing.Size(59, 17)
        Me.rbUnitsEnglish.TabIndex = 0
        Me.rbUnitsEnglish.TabStop = True
        Me.rbUnitsEnglish.Text = "English"
        Me.rbUnitsEnglish.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(189, 124)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 14)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Calculator Type"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.rbTypeHeaters)
        Me.Panel6.Controls.Add(Me.rbTypeFilterFans)
        Me.Panel6.Controls.Add(Me.rbTypeHeatExchangers)
        Me.Panel6.Controls.Add(Me.rbTypeAirConditioners)
        Me.Panel6.Location = New System.Drawing.Point(192, 142)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(390, 28)
        Me.Panel6.TabIndex = 49
        '
        'rbTypeHeaters
        '
        Me.rbTypeHeaters.AutoSize = True
        Me.rbTypeHeaters.Location = New System.Drawing.Point(328, -1)
        Me.rbTypeHeaters.Name = "rbTypeHeaters"
        Me.rbTypeHeaters.Size = New System.Drawing.Size(62, 17)
        Me.rbTypeHeaters.TabIndex = 3
        Me.rbTypeHeaters.Text = "Heaters"
        Me.rbTypeHeaters.UseVisualStyleBackColor = True
        '
        'rbTypeFilterFans
        '
        Me.rbTypeFilterFans.AutoSize = True
        Me.rbTypeFilterFans.Location = New System.Drawing.Point(246, -1)
        Me.rbTypeFilterFans.Name = "rbTypeFilterFans"
        Me.rbTypeFilterFans.Size = New System.Drawing.Size(73, 17)
        Me.rbTypeFilterFans.TabIndex = 2
        Me.rbTypeFilterFans.Text = "Filter Fans"
        Me.rbTypeFilterFans.UseVisualStyleBackColor = True
        '
        'rbTypeHeatExchangers
        '
        Me.rbTypeHeatExchangers.AutoSize = True
        Me.rbTypeHeatExchangers.Location = New System.Drawing.Point(108, -1)
        Me.rbTypeHeatExchangers.Name = "rbTypeHeatExchangers"
        Me.rbTypeHeatExchangers.Size = New System.Drawing.Size(130, 17)
        Me.rbTypeHeatExchangers.TabIndex = 1
        Me.rbTypeHeatExchangers.Text = "A2A Heat Exchangers"
        Me.rbTypeHeatExchangers.UseVisualStyleBackColor = True
        '
        'rbTypeAirConditioners
        '
        Me.rbTypeAirConditioners.AutoSize = True
        Me.rbTypeAirConditioners.Checked = True
        Me.rbTypeAirConditioners.Location = New System.Drawing.Point(0, 0)
        Me.rbTypeAirConditioners.Name = "rbTypeAirConditioners"
        Me.rbTypeAirConditioners.Size = New System.Drawing.Size(98, 17)
        Me.rbTypeAirConditioners.TabIndex = 0
        Me.rbTypeAirConditioners.TabStop = True
        Me.rbTypeAirConditioners.Text = "Air Conditioners"
        Me.rbTypeAirConditioners.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(12, 302)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(119, 14)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "Enclosure Insulation"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.pnlInsulation)
        Me.Panel7.Controls.Add(Me.rbInsulationYes)
        Me.Panel7.Controls.Add(Me.rbInsulationNo)
        Me.Panel7.Location = New System.Drawing.Point(10, 318)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(315, 61)
        Me.Panel7.TabIndex = 51
        '
        'pnlInsulation
        '
        Me.pnlInsulation.Controls.Add(Me.Label20)
        Me.pnlInsulation.Controls.Add(Me.Label27)
        Me.pnlInsulation.Controls.Add(Me.Label29)
        Me.pnlInsulation.Controls.Add(Me.txtInsulationRValue)
        Me.pnlInsulation.Controls.Add(Me.txtInsulationThickness)
        Me.pnlInsulation.Controls.Add(Me.Label18)
        Me.pnlInsulation.Location = New System.Drawing.Point(109, 1)
        Me.pnlInsulation.Name = "pnlInsulation"
        Me.pnlInsulation.Size = New System.Drawing.Size(200, 53)
        Me.pnlInsulation.TabIndex = 8
        Me.pnlInsulation.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(166, 31)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "inches"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "R-Value:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(-2, 31)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 13)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Thickness:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInsulationRValue
        '
        Me.txtInsulationRValue.Enabled = False
        Me.txtInsulationRValue.Location = New System.Drawing.Point(63, 2)
        Me.txtInsulationRValue.Name = "txtInsulationRValue"
        Me.txtInsulationRValue.Size = New System.Drawing.Size(100, 20)
        Me.txtInsulationRValue.TabIndex = 100
        '
        'txtInsulationThickness
        '
        Me.txtInsulationThickness.Enabled = False
        Me.txtInsulationThickness.Location = New System.Drawing.Point(63, 28)
        Me.txtInsulationThickness.Name = "txtInsulationThickness"
        Me.txtInsulationThickness.Size = New System.Drawing.Size(100, 20)
        Me.txtInsulationThickness.TabIndex = 101
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(166, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "/ inch"
        '
        'rbInsulationYes
        '
        Me.rbInsulationYes.AutoSize = True
        Me.rbInsulationYes.Location = New System.Drawing.Point(49, 4)
        Me.rbInsulationYes.Name = "rbInsulationYes"
        Me.rbInsulationYes.Size = New System.Drawing.Size(43, 17)
        Me.rbInsulationYes.TabIndex = 1
        Me.rbInsulationYes.Text = "Yes"
        Me.rbInsulationYes.UseVisualStyleBackColor = True
        '
        'rbInsulationNo
        '
        Me.rbInsulationNo.AutoSize = True
        Me.rbInsulationNo.Checked = True
        Me.rbInsulationNo.Location = New System.Drawing.Point(4, 4)
        Me.rbInsulationNo.Name = "rbInsulationNo"
        Me.rbInsulationNo.Size = New System.Drawing.Size(39, 17)
        Me.rbInsulationNo.TabIndex = 0
        Me.rbInsulationNo.TabStop = True
        Me.rbInsulationNo.Text = "No"
        Me.rbInsulationNo.UseVisualStyleBackColor = True
        '
        'btnOpenCalculator
        '
        Me.btnOpenCalculator.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.btnOpenCalculator.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenCalculator.ForeColor = System.Drawing.Color.White
        Me.btnOpenCalculator.Location = New System.Drawing.Point(397, 345)
        Me.btnOpenCalculator.Name = "btnOpenCalculator"
        Me.btnOpenCalculator.Size = New System.Drawing.Size(139, 20)
        Me.btnOpenCalculator.TabIndex = 52
        Me.btnOpenCalculator.Text = "Calculate heat load ..."
        Me.btnOpenCalculator.UseVisualStyleBackColor = False
        '
        'txtMinExtTemp
        '
        Me.txtMinExtTemp.Location = New System.Drawing.Point(469, 233)
        Me.txtMinExtTemp.Name = "txtMinExtTemp"
        Me.txtMinExtTemp.Size = New System.Drawing.Size(95, 20)
        Me.txtMinExtTemp.TabIndex = 4
        Me.txtMinExtTemp.Visible = False
        '
        'txtMinIntTemp
        '
        Me.txtMinIntTemp.Location = New System.Drawing.Point(469, 207)
        Me.txtMinIntTemp.Name = "txtMinIntTemp"
        Me.txtMinIntTemp.Size = New System.Drawing.Size(95, 20)
        Me.txtMinIntTemp.TabIndex = 3
        Me.txtMinIntTemp.Visible = False
        '
        'txtMinMax
        '
        Me.txtMinMax.AutoSize = True
        Me.txtMinMax.Location = New System.Drawing.Point(518, 189)
        Me.txtMinMax.Name = "txtMinMax"
        Me.txtMinMax.Size = New System.Drawing.Size(51, 13)
        Me.txtMinMax.TabIndex = 59
        Me.txtMinMax.Text = "Maximum"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(12, 393)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(109, 14)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Enclosure Material"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(299, 393)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(131, 14)
        Me.Label28.TabIndex = 62
        Me.Label28.Text = "Enclosure Color / Paint"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.rbPaintDark)
        Me.Panel8.Controls.Add(Me.rbPaintNone)
        Me.Panel8.Controls.Add(Me.rbPaintWhite)
        Me.Panel8.Controls.Add(Me.rbPaintGray)
        Me.Panel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.Panel8.Location = New System.Drawing.Point(298, 405)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(288, 31)
        Me.Panel8.TabIndex = 61
        '
        'rbPaintDark
        '
        Me.rbPaintDark.AutoSize = True
        Me.rbPaintDark.BackColor = System.Drawing.Color.Transparent
        Me.rbPaintDark.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPaintDark.Location = New System.Drawing.Point(137, 4)
        Me.rbPaintDark.Name = "rbPaintDark"
        Me.rbPaintDark.Size = New System.Drawing.Size(47, 18)
        Me.rbPaintDark.TabIndex = 303
        Me.rbPaintDark.Text = "Dark"
        Me.rbPaintDark.UseVisualStyleBackColor = False
        '
        'rbPaintNone
        '
        Me.rbPaintNone.AutoSize = True
        Me.rbPaintNone.BackColor = System.Drawing.Color.Transparent
        Me.rbPaintNone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPaintNone.Location = New System.Drawing.Point(197, 4)
        Me.rbPaintNone.Name = "rbPaintNone"
        Me.rbPaintNone.Size = New System.Drawing.Size(79, 18)
        Me.rbPaintNone.TabIndex = 304
        Me.rbPaintNone.Text = "Not Painted"
        Me.rbPaintNone.UseVisualStyleBackColor = False
        '
        'rbPaintWhite
        '
        Me.rbPaintWhite.AutoSize = True
        Me.rbPaintWhite.BackColor = System.Drawing.Color.Transparent
        Me.rbPaintWhite.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPaintWhite.Location = New System.Drawing.Point(10, 4)
        Me.rbPaintWhite.Name = "rbPaintWhite"
        Me.rbPaintWhite.Size = New System.Drawing.Size(52, 18)
        Me.rbPaintWhite.TabIndex = 301
        Me.rbPaintWhite.Text = "White"
        Me.rbPaintWhite.UseVisualStyleBackColor = False
        '
        'rbPaintGray
        '
        Me.rbPaintGray.AutoSize = True
        Me.rbPaintGray.BackColor = System.Drawing.Color.Transparent
        Me.rbPaintGray.Checked = True
        Me.rbPaintGray.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPaintGray.Location = New System.Drawing.Point(75, 4)
        Me.rbPaintGray.Name = "rbPaintGray"
        Me.rbPaintGray.Size = New System.Drawing.Size(49, 18)
        Me.rbPaintGray.TabIndex = 302
        Me.rbPaintGray.TabStop = True
        Me.rbPaintGray.Text = "Gray"
        Me.rbPaintGray.UseVisualStyleBackColor = False
        '
        'dgRecommendedUnits
        '
        Me.dgRecommendedUnits.AllowUserToAddRows = False
        Me.dgRecommendedUnits.AllowUserToDeleteRows = False
        Me.dgRecommendedUnits.AllowUserToResizeColumns = False
        Me.dgRecommendedUnits.AllowUserToResizeRows = False
        Me.dgRecommendedUnits.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dgRecommendedUnits.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgRecommendedUnits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgRecommendedUnits.CausesValidation = False
        Me.dgRecommendedUnits.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgRecommendedUnits.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.dgRecommendedUnits.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgRecommendedUnits.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgRecommendedUnits.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRecommendedUnits.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colModel, Me.colRating, Me.colVoltage, Me.colDepth, Me.colUrl})
        Me.dgRecommendedUnits.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgRecommendedUnits.EnableHeadersVisualStyles = False
        Me.dgRecommendedUnits.GridColor = System.Drawing.SystemColors.Window
        Me.dgRecommendedUnits.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.dgRecommendedUnits.Location = New System.Drawing.Point(10, 621)
        Me.dgRecommendedUnits.MultiSelect = False
        Me.dgRecommendedUnits.Name = "dgRecommendedUnits"
        Me.dgRecommendedUnits.ReadOnly = True
        Me.dgRecommendedUnits.RowHeadersVisible = False
        Me.dgRecommendedUnits.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.White
        Me.dgRecommendedUnits.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Me.dgRecommendedUnits.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgRecommendedUnits.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgRecommendedUnits.ShowCellErrors = False
        Me.dgRecommendedUnits.ShowCellToolTips = False
        Me.dgRecommendedUnits.ShowEditingIcon = False
        Me.dgRecommendedUnits.ShowRowErrors = False
        Me.dgRecommendedUnits.Size = New System.Drawing.Size(580, 80)
        Me.dgRecommendedUnits.TabIndex = 66
        Me.dgRecommendedUnits.TabStop = False
        Me.dgRecommendedUnits.Visible = False
        '
        'colModel
        '
        Me.colModel.HeaderText = "Model"
        Me.colModel.Name = "colModel"
        Me.colModel.ReadOnly = True
        Me.colModel.Width = 75
        '
        'colRating
        '
        Me.colRating.HeaderText = "Nominal BTUH Rating"
        Me.colRating.Name = "colRating"
        Me.colRating.ReadOnly = True
        Me.colRating.Width = 160
        '
        'colVoltage
        '
        Me.colVoltage.HeaderText = "Standard Voltages (Single Phase 60Hz)"
        Me.colVoltage.Name = "colVoltage"
        Me.colVoltage.ReadOnly = True
        Me.colVoltage.Width = 175
        '
        'colDepth
        '
        Me.colDepth.HeaderText = "Minimum Enclosure Depth"
        Me.colDepth.Name = "colDepth"
        Me.colDepth.ReadOnly = True
        Me.colDepth.Width = 200
        '
        'colUrl
        '
        Me.colUrl.HeaderText = "URL"
        Me.colUrl.Name = "colUrl"
        Me.colUrl.ReadOnly = True
        Me.colUrl.Visible = False
        '
        'lblRecommendedUnits
        '
        Me.lblRecommendedUnits.AutoSize = True
        Me.lblRecommendedUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblRecommendedUnits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecommendedUnits.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblRecommendedUnits.Location = New System.Drawing.Point(12, 615)
        Me.lblRecommendedUnits.Name = "lblRecommendedUnits"
        Me.lblRecommendedUnits.Size = New System.Drawing.Size(122, 14)
        Me.lblRecommendedUnits.TabIndex = 67
        Me.lblRecommendedUnits.Text = "Recommended Units"
        Me.lblRecommendedUnits.Visible = False
        '
        'lblPleaseContact
        '
        Me.lblPleaseContact.AutoSize = True
        Me.lblPleaseContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.lblPleaseContact.Location = New System.Drawing.Point(12, 615)
        Me.lblPleaseContact.Name = "lblPleaseContact"
        Me.lblPleaseContact.Size = New System.Drawing.Size(407, 13)
        Me.lblPleaseContact.TabIndex = 68
        Me.lblPleaseContact.Text = "Please contact Coolvent sales at 555.010.0100 or 555.010.0101 for assistance." & _
    ""
        Me.lblPleaseContact.Visible = False
        '
        'Form1
        '
        Me.AcceptButton = Me.btnCalculate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(595, 732)
        Me.Controls.Add(Me.lblPleaseContact)
        Me.Controls.Add(Me.lblRecommendedUnits)
        Me.Controls.Add(Me.dgRecommendedUnits)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtMinMax)
        Me.Controls.Add(Me.txtMinExtTemp)
        Me.Controls.Add(Me.txtMinIntTemp)
        Me.Controls.Add(Me.btnOpenCalculator)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblWebsite)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtHeatLoad)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblIntTempUnits)
        Me.Controls.Add(Me.lblAmbTempUnits)
        Me.Controls.Add(Me.txtMaxExtTemp)
        Me.Controls.Add(Me.txtMaxIntTemp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblDepthUnits)
        Me.Controls.Add(Me.lblHeightUnits)
        Me.Controls.Add(Me.lblWidthUnits)
        Me.Controls.Add(Me.imgLogo)
        Me.Controls.Add(Me.txtDepth)
        Me.Controls.Add(Me.txtWidth)
        Me.Controls.Add(Me.txtHeight)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(611, 770)
        Me.MinimumSize = New System.Drawing.Size(611, 770)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Coolvent BTUH Calculator"
        Me.TransparencyKey = System.Drawing.Color.Crimson
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.pnlInsulation.ResumeLayout(False)
        Me.pnlInsulation.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.dgRecommendedUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtDepth As System.Windows.Forms.TextBox
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblWidthUnits As System.Windows.Forms.Label
    Friend WithEvents lblHeightUnits As System.Windows.Forms.Label
    Friend WithEvents lblDepthUnits As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtMaxIntTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxExtTemp As System.Windows.Forms.TextBox
    Friend WithEvents lblAmbTempUnits As System.Windows.Forms.Label
    Friend WithEvents lblIntTempUnits As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtHeatLoad As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbLocationOutsideShade As System.Windows.Forms.RadioButton
    Friend WithEvents rbLocationInside As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rbMaterialAluminum As System.Windows.Forms.RadioButton
    Friend WithEvents rbMaterialStainlessSteel As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents rbAirFlowWindy As System.Windows.Forms.RadioButton
    Friend WithEvents rbAirFlowBreezy As System.Windows.Forms.RadioButton
    Friend WithEvents rbMaterialSteel As System.Windows.Forms.RadioButton
    Friend WithEvents rbAirFlowCalm As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblWebsite As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents rbUnitsEnglish As System.Windows.Forms.RadioButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents rbTypeHeaters As System.Windows.Forms.RadioButton
    Friend WithEvents rbTypeFilterFans As System.Windows.Forms.RadioButton
    Friend WithEvents rbTypeHeatExchangers As System.Windows.Forms.RadioButton
    Friend WithEvents rbTypeAirConditioners As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtInsulationRValue As System.Windows.Forms.TextBox
    Friend WithEvents rbInsulationYes As System.Windows.Forms.RadioButton
    Friend WithEvents rbInsulationNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents rbLocationOutsideSunlight As System.Windows.Forms.RadioButton
    Friend WithEvents rbUnitsMetric As System.Windows.Forms.RadioButton
    Friend WithEvents btnOpenCalculator As System.Windows.Forms.Button
    Friend WithEvents txtMinExtTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtMinIntTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtMinMax As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents rbPaintNone As System.Windows.Forms.RadioButton
    Friend WithEvents rbPaintWhite As System.Windows.Forms.RadioButton
    Friend WithEvents rbPaintGray As System.Windows.Forms.RadioButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtInsulationThickness As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents rbPaintDark As System.Windows.Forms.RadioButton
    Friend WithEvents pnlInsulation As System.Windows.Forms.Panel
    Friend WithEvents dgRecommendedUnits As System.Windows.Forms.DataGridView
    Friend WithEvents colModel As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents colRating As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colVoltage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDepth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colUrl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblRecommendedUnits As System.Windows.Forms.Label
    Friend WithEvents lblPleaseContact As System.Windows.Forms.Label

End Class
