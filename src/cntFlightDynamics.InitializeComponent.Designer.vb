Partial Class cntFlightDynamics
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpTrim = New System.Windows.Forms.GroupBox()
        Me.lblTrimDeadZonePercentage = New System.Windows.Forms.Label()
        Me.txtTrimDeadZonePercentage = New System.Windows.Forms.TextBox()
        Me.lblTrimDeadZonePercentageVal = New System.Windows.Forms.Label()
        Me.numTrimDeadZonePercentage = New System.Windows.Forms.NumericUpDown()
        Me.lblPitchRudderTrimRate = New System.Windows.Forms.Label()
        Me.lblPitchAileronTrimRate = New System.Windows.Forms.Label()
        Me.lblPitchElevatorTrimRate = New System.Windows.Forms.Label()
        Me.txtPitchRudderTrimRate = New System.Windows.Forms.TextBox()
        Me.txtPitchAileronTrimRate = New System.Windows.Forms.TextBox()
        Me.txtPitchElevatorTrimRate = New System.Windows.Forms.TextBox()
        Me.lblPitchRudderTrimRateVal = New System.Windows.Forms.Label()
        Me.numPitchRudderTrimRate = New System.Windows.Forms.NumericUpDown()
        Me.lblPitchAileronTrimRateVal = New System.Windows.Forms.Label()
        Me.numPitchAileronTrimRate = New System.Windows.Forms.NumericUpDown()
        Me.lblPitchElevatorTrimRateVal = New System.Windows.Forms.Label()
        Me.numPitchElevatorTrimRate = New System.Windows.Forms.NumericUpDown()
        Me.grpAdvancedFlightmodel = New System.Windows.Forms.GroupBox()
        Me.lblAFMcriticalAOAInfo = New System.Windows.Forms.Label()
        Me.chbAFMcriticalAOA = New System.Windows.Forms.CheckBox()
        Me.txtAFMcriticalAOA = New System.Windows.Forms.TextBox()
        Me.lblAFMcriticalAOAVal = New System.Windows.Forms.Label()
        Me.numAFMcriticalAOA = New System.Windows.Forms.NumericUpDown()
        Me.grpControls = New System.Windows.Forms.GroupBox()
        Me.lblRudderRateInfo = New System.Windows.Forms.Label()
        Me.txtRudderRate = New System.Windows.Forms.TextBox()
        Me.lblRudderRate = New System.Windows.Forms.Label()
        Me.lblRudderRateVal = New System.Windows.Forms.Label()
        Me.numRudderRate = New System.Windows.Forms.NumericUpDown()
        Me.lblElevRateInfo = New System.Windows.Forms.Label()
        Me.txtRollCouple = New System.Windows.Forms.TextBox()
        Me.txtElevRate = New System.Windows.Forms.TextBox()
        Me.numRollCouple = New System.Windows.Forms.NumericUpDown()
        Me.lblRollCoupleVal = New System.Windows.Forms.Label()
        Me.lblElevRate = New System.Windows.Forms.Label()
        Me.lblRollCouple = New System.Windows.Forms.Label()
        Me.lblElevRateVal = New System.Windows.Forms.Label()
        Me.chbElevatorRoll = New System.Windows.Forms.CheckBox()
        Me.numElevRate = New System.Windows.Forms.NumericUpDown()
        Me.txtElevatorRoll = New System.Windows.Forms.TextBox()
        Me.lblElevonMaxAngleInfo = New System.Windows.Forms.Label()
        Me.lblAileronMaxAngleInfo = New System.Windows.Forms.Label()
        Me.lblRudderMaxAngleInfo = New System.Windows.Forms.Label()
        Me.lblAnimAileronRateInfo = New System.Windows.Forms.Label()
        Me.txtAnimAileronRate = New System.Windows.Forms.TextBox()
        Me.lblAnimAileronRate = New System.Windows.Forms.Label()
        Me.lblAnimAileronRateVal = New System.Windows.Forms.Label()
        Me.numAnimAileronRate = New System.Windows.Forms.NumericUpDown()
        Me.txtElevonMaxAngle = New System.Windows.Forms.TextBox()
        Me.numElevonMaxAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblElevonMaxAngleVal = New System.Windows.Forms.Label()
        Me.txtAileronMaxAngle = New System.Windows.Forms.TextBox()
        Me.lblElevonMaxAngle = New System.Windows.Forms.Label()
        Me.txtRudderMaxAngle = New System.Windows.Forms.TextBox()
        Me.lblAileronMaxAngle = New System.Windows.Forms.Label()
        Me.lblAileronMaxAngleVal = New System.Windows.Forms.Label()
        Me.numAileronMaxAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblRudderMaxAngle = New System.Windows.Forms.Label()
        Me.lblRudderMaxAngleVal = New System.Windows.Forms.Label()
        Me.numRudderMaxAngle = New System.Windows.Forms.NumericUpDown()
        Me.grpBasic = New System.Windows.Forms.GroupBox()
        Me.txtPitchGearGain = New System.Windows.Forms.TextBox()
        Me.txtYawGearGain = New System.Windows.Forms.TextBox()
        Me.txtRollGearGain = New System.Windows.Forms.TextBox()
        Me.txtGearPitchFactor = New System.Windows.Forms.TextBox()
        Me.txtPitchElasticity = New System.Windows.Forms.TextBox()
        Me.txtYawMomentum = New System.Windows.Forms.TextBox()
        Me.txtPitchMomentum = New System.Windows.Forms.TextBox()
        Me.txtRollMomentum = New System.Windows.Forms.TextBox()
        Me.lblPitchGearGain = New System.Windows.Forms.Label()
        Me.lblPitchGearGainVal = New System.Windows.Forms.Label()
        Me.numPitchMomentum = New System.Windows.Forms.NumericUpDown()
        Me.lblPitchMomentumVal = New System.Windows.Forms.Label()
        Me.numPitchGearGain = New System.Windows.Forms.NumericUpDown()
        Me.lblPitchMomentum = New System.Windows.Forms.Label()
        Me.lblYawGearGain = New System.Windows.Forms.Label()
        Me.lblYawGearGainVal = New System.Windows.Forms.Label()
        Me.numYawGearGain = New System.Windows.Forms.NumericUpDown()
        Me.lblRollGearGain = New System.Windows.Forms.Label()
        Me.lblRollGearGainVal = New System.Windows.Forms.Label()
        Me.numRollGearGain = New System.Windows.Forms.NumericUpDown()
        Me.lblGearPitchFactor = New System.Windows.Forms.Label()
        Me.lblGearPitchFactorVal = New System.Windows.Forms.Label()
        Me.numGearPitchFactor = New System.Windows.Forms.NumericUpDown()
        Me.lblPitchElasticity = New System.Windows.Forms.Label()
        Me.lblPitchElasticityVal = New System.Windows.Forms.Label()
        Me.numPitchElasticity = New System.Windows.Forms.NumericUpDown()
        Me.lblYawMomentum = New System.Windows.Forms.Label()
        Me.lblYawMomentumVal = New System.Windows.Forms.Label()
        Me.numYawMomentum = New System.Windows.Forms.NumericUpDown()
        Me.lblRollMomentum = New System.Windows.Forms.Label()
        Me.lblRollMomentumVal = New System.Windows.Forms.Label()
        Me.numRollMomentum = New System.Windows.Forms.NumericUpDown()
        Me.grpSwingWing = New System.Windows.Forms.GroupBox()
        Me.btnHingeLocChange = New System.Windows.Forms.Button()
        Me.txtSwingWingHinge = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingRateInfo = New System.Windows.Forms.Label()
        Me.txtAnimSwingWingRate = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingRate = New System.Windows.Forms.Label()
        Me.lblSwingWingHinge = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingRateVal = New System.Windows.Forms.Label()
        Me.lblSwingWingHingeZVal = New System.Windows.Forms.Label()
        Me.numAnimSwingWingRate = New System.Windows.Forms.NumericUpDown()
        Me.lblSwingWingHingeYVal = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle10 = New System.Windows.Forms.Label()
        Me.lblSwingWingHingeXVal = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle10Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle10 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle9 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle9Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle9 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle8 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle8Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle8 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle7 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle7Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle7 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle6 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle6Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle6 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle5 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle5Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle5 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle4 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle4Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle4 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle3 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle3Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle3 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle2 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle2Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle2 = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSwingWingAngle1 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingAngle1Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingAngle1 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach10 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach10 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach10Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach10 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach9 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach9 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach9Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach9 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach8 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach8 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach8Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach8 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach7 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach7 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach7Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach7 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach6 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach6 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach6Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach6 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach5 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach5 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach5Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach5 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach4 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach4 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach4Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach4 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach3 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach3 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach3Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach3 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach2 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach2 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach2Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach2 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingMach1 = New System.Windows.Forms.TextBox()
        Me.lblAnimSwingWingMach1 = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingMach1Val = New System.Windows.Forms.Label()
        Me.numAnimSwingWingMach1 = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimSwingWingStages = New System.Windows.Forms.TextBox()
        Me.AnimSwingWingStages = New System.Windows.Forms.Label()
        Me.lblAnimSwingWingStagesVal = New System.Windows.Forms.Label()
        Me.numAnimSwingWingStages = New System.Windows.Forms.NumericUpDown()
        Me.txtSwingWing = New System.Windows.Forms.TextBox()
        Me.chbSwingWing = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblAnimWingFoldAngleInfo = New System.Windows.Forms.Label()
        Me.txtAnimWingFoldRate = New System.Windows.Forms.TextBox()
        Me.txtAnimWingFoldAngle = New System.Windows.Forms.TextBox()
        Me.lblAnimWingFoldRateVal = New System.Windows.Forms.Label()
        Me.numAnimWingFoldRate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWingFoldRateInfo = New System.Windows.Forms.Label()
        Me.lblAnimWingFoldRate = New System.Windows.Forms.Label()
        Me.lblAnimWingFoldAngleVal = New System.Windows.Forms.Label()
        Me.numAnimWingFoldAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWingFoldAngle = New System.Windows.Forms.Label()
        Me.ttpFD = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpTrim.SuspendLayout()
        CType(Me.numTrimDeadZonePercentage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPitchRudderTrimRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPitchAileronTrimRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPitchElevatorTrimRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdvancedFlightmodel.SuspendLayout()
        CType(Me.numAFMcriticalAOA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpControls.SuspendLayout()
        CType(Me.numRudderRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRollCouple, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numElevRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimAileronRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numElevonMaxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAileronMaxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRudderMaxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBasic.SuspendLayout()
        CType(Me.numPitchMomentum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPitchGearGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numYawGearGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRollGearGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGearPitchFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPitchElasticity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numYawMomentum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRollMomentum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSwingWing.SuspendLayout()
        CType(Me.numAnimSwingWingRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingAngle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingMach1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSwingWingStages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numAnimWingFoldRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWingFoldAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTrim
        '
        Me.grpTrim.Controls.Add(Me.lblTrimDeadZonePercentage)
        Me.grpTrim.Controls.Add(Me.txtTrimDeadZonePercentage)
        Me.grpTrim.Controls.Add(Me.lblTrimDeadZonePercentageVal)
        Me.grpTrim.Controls.Add(Me.numTrimDeadZonePercentage)
        Me.grpTrim.Controls.Add(Me.lblPitchRudderTrimRate)
        Me.grpTrim.Controls.Add(Me.lblPitchAileronTrimRate)
        Me.grpTrim.Controls.Add(Me.lblPitchElevatorTrimRate)
        Me.grpTrim.Controls.Add(Me.txtPitchRudderTrimRate)
        Me.grpTrim.Controls.Add(Me.txtPitchAileronTrimRate)
        Me.grpTrim.Controls.Add(Me.txtPitchElevatorTrimRate)
        Me.grpTrim.Controls.Add(Me.lblPitchRudderTrimRateVal)
        Me.grpTrim.Controls.Add(Me.numPitchRudderTrimRate)
        Me.grpTrim.Controls.Add(Me.lblPitchAileronTrimRateVal)
        Me.grpTrim.Controls.Add(Me.numPitchAileronTrimRate)
        Me.grpTrim.Controls.Add(Me.lblPitchElevatorTrimRateVal)
        Me.grpTrim.Controls.Add(Me.numPitchElevatorTrimRate)
        Me.grpTrim.ForeColor = System.Drawing.Color.Black
        Me.grpTrim.Location = New System.Drawing.Point(798, 275)
        Me.grpTrim.Name = "grpTrim"
        Me.grpTrim.Size = New System.Drawing.Size(364, 128)
        Me.grpTrim.TabIndex = 9
        Me.grpTrim.TabStop = False
        Me.grpTrim.Text = "Trim"
        '
        'lblTrimDeadZonePercentage
        '
        Me.lblTrimDeadZonePercentage.Location = New System.Drawing.Point(11, 100)
        Me.lblTrimDeadZonePercentage.Name = "lblTrimDeadZonePercentage"
        Me.lblTrimDeadZonePercentage.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTrimDeadZonePercentage.Size = New System.Drawing.Size(95, 13)
        Me.lblTrimDeadZonePercentage.TabIndex = 122
        Me.lblTrimDeadZonePercentage.Text = "Trim DeadZone"
        '
        'txtTrimDeadZonePercentage
        '
        Me.txtTrimDeadZonePercentage.Location = New System.Drawing.Point(208, 97)
        Me.txtTrimDeadZonePercentage.Name = "txtTrimDeadZonePercentage"
        Me.txtTrimDeadZonePercentage.Size = New System.Drawing.Size(150, 20)
        Me.txtTrimDeadZonePercentage.TabIndex = 121
        '
        'lblTrimDeadZonePercentageVal
        '
        Me.lblTrimDeadZonePercentageVal.Location = New System.Drawing.Point(104, 100)
        Me.lblTrimDeadZonePercentageVal.Name = "lblTrimDeadZonePercentageVal"
        Me.lblTrimDeadZonePercentageVal.Size = New System.Drawing.Size(34, 14)
        Me.lblTrimDeadZonePercentageVal.TabIndex = 120
        Me.lblTrimDeadZonePercentageVal.Text = "0.00"
        Me.lblTrimDeadZonePercentageVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numTrimDeadZonePercentage
        '
        Me.numTrimDeadZonePercentage.Location = New System.Drawing.Point(140, 97)
        Me.numTrimDeadZonePercentage.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numTrimDeadZonePercentage.Name = "numTrimDeadZonePercentage"
        Me.numTrimDeadZonePercentage.Size = New System.Drawing.Size(18, 20)
        Me.numTrimDeadZonePercentage.TabIndex = 119
        Me.numTrimDeadZonePercentage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPitchRudderTrimRate
        '
        Me.lblPitchRudderTrimRate.Location = New System.Drawing.Point(27, 74)
        Me.lblPitchRudderTrimRate.Name = "lblPitchRudderTrimRate"
        Me.lblPitchRudderTrimRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPitchRudderTrimRate.Size = New System.Drawing.Size(79, 13)
        Me.lblPitchRudderTrimRate.TabIndex = 118
        Me.lblPitchRudderTrimRate.Text = "Elevator Rate"
        '
        'lblPitchAileronTrimRate
        '
        Me.lblPitchAileronTrimRate.Location = New System.Drawing.Point(27, 47)
        Me.lblPitchAileronTrimRate.Name = "lblPitchAileronTrimRate"
        Me.lblPitchAileronTrimRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPitchAileronTrimRate.Size = New System.Drawing.Size(79, 13)
        Me.lblPitchAileronTrimRate.TabIndex = 117
        Me.lblPitchAileronTrimRate.Text = "Aileron Rate"
        '
        'lblPitchElevatorTrimRate
        '
        Me.lblPitchElevatorTrimRate.Location = New System.Drawing.Point(27, 21)
        Me.lblPitchElevatorTrimRate.Name = "lblPitchElevatorTrimRate"
        Me.lblPitchElevatorTrimRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPitchElevatorTrimRate.Size = New System.Drawing.Size(79, 13)
        Me.lblPitchElevatorTrimRate.TabIndex = 116
        Me.lblPitchElevatorTrimRate.Text = "Elevator Rate"
        '
        'txtPitchRudderTrimRate
        '
        Me.txtPitchRudderTrimRate.Location = New System.Drawing.Point(208, 71)
        Me.txtPitchRudderTrimRate.Name = "txtPitchRudderTrimRate"
        Me.txtPitchRudderTrimRate.Size = New System.Drawing.Size(150, 20)
        Me.txtPitchRudderTrimRate.TabIndex = 105
        '
        'txtPitchAileronTrimRate
        '
        Me.txtPitchAileronTrimRate.Location = New System.Drawing.Point(208, 45)
        Me.txtPitchAileronTrimRate.Name = "txtPitchAileronTrimRate"
        Me.txtPitchAileronTrimRate.Size = New System.Drawing.Size(150, 20)
        Me.txtPitchAileronTrimRate.TabIndex = 104
        '
        'txtPitchElevatorTrimRate
        '
        Me.txtPitchElevatorTrimRate.Location = New System.Drawing.Point(208, 19)
        Me.txtPitchElevatorTrimRate.Name = "txtPitchElevatorTrimRate"
        Me.txtPitchElevatorTrimRate.Size = New System.Drawing.Size(150, 20)
        Me.txtPitchElevatorTrimRate.TabIndex = 103
        '
        'lblPitchRudderTrimRateVal
        '
        Me.lblPitchRudderTrimRateVal.Location = New System.Drawing.Point(104, 74)
        Me.lblPitchRudderTrimRateVal.Name = "lblPitchRudderTrimRateVal"
        Me.lblPitchRudderTrimRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblPitchRudderTrimRateVal.TabIndex = 96
        Me.lblPitchRudderTrimRateVal.Text = "0.00"
        Me.lblPitchRudderTrimRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPitchRudderTrimRate
        '
        Me.numPitchRudderTrimRate.Location = New System.Drawing.Point(140, 71)
        Me.numPitchRudderTrimRate.Maximum = New Decimal(New Integer() {900000, 0, 0, 0})
        Me.numPitchRudderTrimRate.Name = "numPitchRudderTrimRate"
        Me.numPitchRudderTrimRate.Size = New System.Drawing.Size(18, 20)
        Me.numPitchRudderTrimRate.TabIndex = 95
        Me.numPitchRudderTrimRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPitchAileronTrimRateVal
        '
        Me.lblPitchAileronTrimRateVal.Location = New System.Drawing.Point(104, 48)
        Me.lblPitchAileronTrimRateVal.Name = "lblPitchAileronTrimRateVal"
        Me.lblPitchAileronTrimRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblPitchAileronTrimRateVal.TabIndex = 93
        Me.lblPitchAileronTrimRateVal.Text = "0.00"
        Me.lblPitchAileronTrimRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPitchAileronTrimRate
        '
        Me.numPitchAileronTrimRate.Location = New System.Drawing.Point(140, 45)
        Me.numPitchAileronTrimRate.Maximum = New Decimal(New Integer() {900000, 0, 0, 0})
        Me.numPitchAileronTrimRate.Name = "numPitchAileronTrimRate"
        Me.numPitchAileronTrimRate.Size = New System.Drawing.Size(18, 20)
        Me.numPitchAileronTrimRate.TabIndex = 92
        Me.numPitchAileronTrimRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPitchElevatorTrimRateVal
        '
        Me.lblPitchElevatorTrimRateVal.Location = New System.Drawing.Point(104, 22)
        Me.lblPitchElevatorTrimRateVal.Name = "lblPitchElevatorTrimRateVal"
        Me.lblPitchElevatorTrimRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblPitchElevatorTrimRateVal.TabIndex = 90
        Me.lblPitchElevatorTrimRateVal.Text = "0.00"
        Me.lblPitchElevatorTrimRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPitchElevatorTrimRate
        '
        Me.numPitchElevatorTrimRate.Location = New System.Drawing.Point(140, 19)
        Me.numPitchElevatorTrimRate.Maximum = New Decimal(New Integer() {900000, 0, 0, 0})
        Me.numPitchElevatorTrimRate.Name = "numPitchElevatorTrimRate"
        Me.numPitchElevatorTrimRate.Size = New System.Drawing.Size(18, 20)
        Me.numPitchElevatorTrimRate.TabIndex = 89
        Me.numPitchElevatorTrimRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpAdvancedFlightmodel
        '
        Me.grpAdvancedFlightmodel.Controls.Add(Me.lblAFMcriticalAOAInfo)
        Me.grpAdvancedFlightmodel.Controls.Add(Me.chbAFMcriticalAOA)
        Me.grpAdvancedFlightmodel.Controls.Add(Me.txtAFMcriticalAOA)
        Me.grpAdvancedFlightmodel.Controls.Add(Me.lblAFMcriticalAOAVal)
        Me.grpAdvancedFlightmodel.Controls.Add(Me.numAFMcriticalAOA)
        Me.grpAdvancedFlightmodel.ForeColor = System.Drawing.Color.Black
        Me.grpAdvancedFlightmodel.Location = New System.Drawing.Point(3, 352)
        Me.grpAdvancedFlightmodel.Name = "grpAdvancedFlightmodel"
        Me.grpAdvancedFlightmodel.Size = New System.Drawing.Size(364, 51)
        Me.grpAdvancedFlightmodel.TabIndex = 8
        Me.grpAdvancedFlightmodel.TabStop = False
        Me.grpAdvancedFlightmodel.Text = "Advanced Flightmodel"
        '
        'lblAFMcriticalAOAInfo
        '
        Me.lblAFMcriticalAOAInfo.Location = New System.Drawing.Point(159, 23)
        Me.lblAFMcriticalAOAInfo.Name = "lblAFMcriticalAOAInfo"
        Me.lblAFMcriticalAOAInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblAFMcriticalAOAInfo.TabIndex = 120
        Me.lblAFMcriticalAOAInfo.Text = "deg"
        '
        'chbAFMcriticalAOA
        '
        Me.chbAFMcriticalAOA.Location = New System.Drawing.Point(22, 22)
        Me.chbAFMcriticalAOA.Name = "chbAFMcriticalAOA"
        Me.chbAFMcriticalAOA.Size = New System.Drawing.Size(86, 17)
        Me.chbAFMcriticalAOA.TabIndex = 119
        Me.chbAFMcriticalAOA.Text = "Critical AOA"
        Me.chbAFMcriticalAOA.UseVisualStyleBackColor = True
        '
        'txtAFMcriticalAOA
        '
        Me.txtAFMcriticalAOA.Location = New System.Drawing.Point(208, 20)
        Me.txtAFMcriticalAOA.Name = "txtAFMcriticalAOA"
        Me.txtAFMcriticalAOA.Size = New System.Drawing.Size(150, 20)
        Me.txtAFMcriticalAOA.TabIndex = 104
        '
        'lblAFMcriticalAOAVal
        '
        Me.lblAFMcriticalAOAVal.Location = New System.Drawing.Point(103, 23)
        Me.lblAFMcriticalAOAVal.Name = "lblAFMcriticalAOAVal"
        Me.lblAFMcriticalAOAVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAFMcriticalAOAVal.TabIndex = 72
        Me.lblAFMcriticalAOAVal.Text = "0.0"
        Me.lblAFMcriticalAOAVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAFMcriticalAOA
        '
        Me.numAFMcriticalAOA.Location = New System.Drawing.Point(139, 20)
        Me.numAFMcriticalAOA.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.numAFMcriticalAOA.Name = "numAFMcriticalAOA"
        Me.numAFMcriticalAOA.Size = New System.Drawing.Size(18, 20)
        Me.numAFMcriticalAOA.TabIndex = 71
        Me.numAFMcriticalAOA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpControls
        '
        Me.grpControls.Controls.Add(Me.lblRudderRateInfo)
        Me.grpControls.Controls.Add(Me.txtRudderRate)
        Me.grpControls.Controls.Add(Me.lblRudderRate)
        Me.grpControls.Controls.Add(Me.lblRudderRateVal)
        Me.grpControls.Controls.Add(Me.numRudderRate)
        Me.grpControls.Controls.Add(Me.lblElevRateInfo)
        Me.grpControls.Controls.Add(Me.txtRollCouple)
        Me.grpControls.Controls.Add(Me.txtElevRate)
        Me.grpControls.Controls.Add(Me.numRollCouple)
        Me.grpControls.Controls.Add(Me.lblRollCoupleVal)
        Me.grpControls.Controls.Add(Me.lblElevRate)
        Me.grpControls.Controls.Add(Me.lblRollCouple)
        Me.grpControls.Controls.Add(Me.lblElevRateVal)
        Me.grpControls.Controls.Add(Me.chbElevatorRoll)
        Me.grpControls.Controls.Add(Me.numElevRate)
        Me.grpControls.Controls.Add(Me.txtElevatorRoll)
        Me.grpControls.Controls.Add(Me.lblElevonMaxAngleInfo)
        Me.grpControls.Controls.Add(Me.lblAileronMaxAngleInfo)
        Me.grpControls.Controls.Add(Me.lblRudderMaxAngleInfo)
        Me.grpControls.Controls.Add(Me.lblAnimAileronRateInfo)
        Me.grpControls.Controls.Add(Me.txtAnimAileronRate)
        Me.grpControls.Controls.Add(Me.lblAnimAileronRate)
        Me.grpControls.Controls.Add(Me.lblAnimAileronRateVal)
        Me.grpControls.Controls.Add(Me.numAnimAileronRate)
        Me.grpControls.Controls.Add(Me.txtElevonMaxAngle)
        Me.grpControls.Controls.Add(Me.numElevonMaxAngle)
        Me.grpControls.Controls.Add(Me.lblElevonMaxAngleVal)
        Me.grpControls.Controls.Add(Me.txtAileronMaxAngle)
        Me.grpControls.Controls.Add(Me.lblElevonMaxAngle)
        Me.grpControls.Controls.Add(Me.txtRudderMaxAngle)
        Me.grpControls.Controls.Add(Me.lblAileronMaxAngle)
        Me.grpControls.Controls.Add(Me.lblAileronMaxAngleVal)
        Me.grpControls.Controls.Add(Me.numAileronMaxAngle)
        Me.grpControls.Controls.Add(Me.lblRudderMaxAngle)
        Me.grpControls.Controls.Add(Me.lblRudderMaxAngleVal)
        Me.grpControls.Controls.Add(Me.numRudderMaxAngle)
        Me.grpControls.ForeColor = System.Drawing.Color.Black
        Me.grpControls.Location = New System.Drawing.Point(798, 3)
        Me.grpControls.Name = "grpControls"
        Me.grpControls.Size = New System.Drawing.Size(364, 231)
        Me.grpControls.TabIndex = 7
        Me.grpControls.TabStop = False
        Me.grpControls.Text = "Controls"
        '
        'lblRudderRateInfo
        '
        Me.lblRudderRateInfo.Location = New System.Drawing.Point(159, 152)
        Me.lblRudderRateInfo.Name = "lblRudderRateInfo"
        Me.lblRudderRateInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRudderRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblRudderRateInfo.TabIndex = 137
        Me.lblRudderRateInfo.Text = "deg/sec"
        Me.lblRudderRateInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRudderRate
        '
        Me.txtRudderRate.Location = New System.Drawing.Point(208, 149)
        Me.txtRudderRate.Name = "txtRudderRate"
        Me.txtRudderRate.Size = New System.Drawing.Size(150, 20)
        Me.txtRudderRate.TabIndex = 136
        '
        'lblRudderRate
        '
        Me.lblRudderRate.Location = New System.Drawing.Point(14, 152)
        Me.lblRudderRate.Name = "lblRudderRate"
        Me.lblRudderRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRudderRate.Size = New System.Drawing.Size(93, 14)
        Me.lblRudderRate.TabIndex = 133
        Me.lblRudderRate.Text = "Rudder Rate"
        '
        'lblRudderRateVal
        '
        Me.lblRudderRateVal.Location = New System.Drawing.Point(104, 152)
        Me.lblRudderRateVal.Name = "lblRudderRateVal"
        Me.lblRudderRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblRudderRateVal.TabIndex = 135
        Me.lblRudderRateVal.Text = "0"
        Me.lblRudderRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numRudderRate
        '
        Me.numRudderRate.Location = New System.Drawing.Point(140, 149)
        Me.numRudderRate.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numRudderRate.Name = "numRudderRate"
        Me.numRudderRate.Size = New System.Drawing.Size(18, 20)
        Me.numRudderRate.TabIndex = 134
        Me.numRudderRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblElevRateInfo
        '
        Me.lblElevRateInfo.Location = New System.Drawing.Point(159, 100)
        Me.lblElevRateInfo.Name = "lblElevRateInfo"
        Me.lblElevRateInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblElevRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblElevRateInfo.TabIndex = 132
        Me.lblElevRateInfo.Text = "deg/sec"
        Me.lblElevRateInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRollCouple
        '
        Me.txtRollCouple.Location = New System.Drawing.Point(208, 174)
        Me.txtRollCouple.Name = "txtRollCouple"
        Me.txtRollCouple.Size = New System.Drawing.Size(150, 20)
        Me.txtRollCouple.TabIndex = 106
        '
        'txtElevRate
        '
        Me.txtElevRate.Location = New System.Drawing.Point(208, 97)
        Me.txtElevRate.Name = "txtElevRate"
        Me.txtElevRate.Size = New System.Drawing.Size(150, 20)
        Me.txtElevRate.TabIndex = 131
        '
        'numRollCouple
        '
        Me.numRollCouple.Location = New System.Drawing.Point(140, 175)
        Me.numRollCouple.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.numRollCouple.Minimum = New Decimal(New Integer() {600, 0, 0, -2147483648})
        Me.numRollCouple.Name = "numRollCouple"
        Me.numRollCouple.Size = New System.Drawing.Size(18, 20)
        Me.numRollCouple.TabIndex = 77
        Me.numRollCouple.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRollCoupleVal
        '
        Me.lblRollCoupleVal.Location = New System.Drawing.Point(104, 178)
        Me.lblRollCoupleVal.Name = "lblRollCoupleVal"
        Me.lblRollCoupleVal.Size = New System.Drawing.Size(34, 14)
        Me.lblRollCoupleVal.TabIndex = 78
        Me.lblRollCoupleVal.Text = "0.00"
        Me.lblRollCoupleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblElevRate
        '
        Me.lblElevRate.Location = New System.Drawing.Point(14, 100)
        Me.lblElevRate.Name = "lblElevRate"
        Me.lblElevRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblElevRate.Size = New System.Drawing.Size(93, 14)
        Me.lblElevRate.TabIndex = 128
        Me.lblElevRate.Text = "Elevator Rate"
        '
        'lblRollCouple
        '
        Me.lblRollCouple.AutoSize = True
        Me.lblRollCouple.Location = New System.Drawing.Point(44, 177)
        Me.lblRollCouple.Name = "lblRollCouple"
        Me.lblRollCouple.Size = New System.Drawing.Size(60, 14)
        Me.lblRollCouple.TabIndex = 76
        Me.lblRollCouple.Text = "Roll Couple"
        '
        'lblElevRateVal
        '
        Me.lblElevRateVal.Location = New System.Drawing.Point(104, 100)
        Me.lblElevRateVal.Name = "lblElevRateVal"
        Me.lblElevRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblElevRateVal.TabIndex = 130
        Me.lblElevRateVal.Text = "0"
        Me.lblElevRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chbElevatorRoll
        '
        Me.chbElevatorRoll.AutoSize = True
        Me.chbElevatorRoll.Location = New System.Drawing.Point(37, 202)
        Me.chbElevatorRoll.Name = "chbElevatorRoll"
        Me.chbElevatorRoll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbElevatorRoll.Size = New System.Drawing.Size(86, 17)
        Me.chbElevatorRoll.TabIndex = 118
        Me.chbElevatorRoll.Text = "Elevator Roll"
        Me.chbElevatorRoll.UseVisualStyleBackColor = True
        '
        'numElevRate
        '
        Me.numElevRate.Location = New System.Drawing.Point(140, 97)
        Me.numElevRate.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numElevRate.Name = "numElevRate"
        Me.numElevRate.Size = New System.Drawing.Size(18, 20)
        Me.numElevRate.TabIndex = 129
        Me.numElevRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtElevatorRoll
        '
        Me.txtElevatorRoll.Location = New System.Drawing.Point(208, 200)
        Me.txtElevatorRoll.Name = "txtElevatorRoll"
        Me.txtElevatorRoll.Size = New System.Drawing.Size(150, 20)
        Me.txtElevatorRoll.TabIndex = 119
        '
        'lblElevonMaxAngleInfo
        '
        Me.lblElevonMaxAngleInfo.Location = New System.Drawing.Point(160, 22)
        Me.lblElevonMaxAngleInfo.Name = "lblElevonMaxAngleInfo"
        Me.lblElevonMaxAngleInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblElevonMaxAngleInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblElevonMaxAngleInfo.TabIndex = 127
        Me.lblElevonMaxAngleInfo.Text = "deg"
        Me.lblElevonMaxAngleInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAileronMaxAngleInfo
        '
        Me.lblAileronMaxAngleInfo.Location = New System.Drawing.Point(160, 48)
        Me.lblAileronMaxAngleInfo.Name = "lblAileronMaxAngleInfo"
        Me.lblAileronMaxAngleInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAileronMaxAngleInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAileronMaxAngleInfo.TabIndex = 126
        Me.lblAileronMaxAngleInfo.Text = "deg"
        Me.lblAileronMaxAngleInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRudderMaxAngleInfo
        '
        Me.lblRudderMaxAngleInfo.Location = New System.Drawing.Point(160, 74)
        Me.lblRudderMaxAngleInfo.Name = "lblRudderMaxAngleInfo"
        Me.lblRudderMaxAngleInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRudderMaxAngleInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblRudderMaxAngleInfo.TabIndex = 125
        Me.lblRudderMaxAngleInfo.Text = "deg"
        Me.lblRudderMaxAngleInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAnimAileronRateInfo
        '
        Me.lblAnimAileronRateInfo.Location = New System.Drawing.Point(159, 126)
        Me.lblAnimAileronRateInfo.Name = "lblAnimAileronRateInfo"
        Me.lblAnimAileronRateInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimAileronRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimAileronRateInfo.TabIndex = 124
        Me.lblAnimAileronRateInfo.Text = "deg/sec"
        Me.lblAnimAileronRateInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimAileronRate
        '
        Me.txtAnimAileronRate.Location = New System.Drawing.Point(208, 123)
        Me.txtAnimAileronRate.Name = "txtAnimAileronRate"
        Me.txtAnimAileronRate.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimAileronRate.TabIndex = 123
        '
        'lblAnimAileronRate
        '
        Me.lblAnimAileronRate.Location = New System.Drawing.Point(14, 126)
        Me.lblAnimAileronRate.Name = "lblAnimAileronRate"
        Me.lblAnimAileronRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimAileronRate.Size = New System.Drawing.Size(93, 14)
        Me.lblAnimAileronRate.TabIndex = 120
        Me.lblAnimAileronRate.Text = "Anim Aileron Rate"
        '
        'lblAnimAileronRateVal
        '
        Me.lblAnimAileronRateVal.Location = New System.Drawing.Point(104, 126)
        Me.lblAnimAileronRateVal.Name = "lblAnimAileronRateVal"
        Me.lblAnimAileronRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimAileronRateVal.TabIndex = 122
        Me.lblAnimAileronRateVal.Text = "0"
        Me.lblAnimAileronRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimAileronRate
        '
        Me.numAnimAileronRate.Location = New System.Drawing.Point(140, 123)
        Me.numAnimAileronRate.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numAnimAileronRate.Name = "numAnimAileronRate"
        Me.numAnimAileronRate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimAileronRate.TabIndex = 121
        Me.numAnimAileronRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtElevonMaxAngle
        '
        Me.txtElevonMaxAngle.Location = New System.Drawing.Point(208, 18)
        Me.txtElevonMaxAngle.Name = "txtElevonMaxAngle"
        Me.txtElevonMaxAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtElevonMaxAngle.TabIndex = 105
        '
        'numElevonMaxAngle
        '
        Me.numElevonMaxAngle.Location = New System.Drawing.Point(140, 19)
        Me.numElevonMaxAngle.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numElevonMaxAngle.Name = "numElevonMaxAngle"
        Me.numElevonMaxAngle.Size = New System.Drawing.Size(18, 20)
        Me.numElevonMaxAngle.TabIndex = 74
        Me.numElevonMaxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblElevonMaxAngleVal
        '
        Me.lblElevonMaxAngleVal.Location = New System.Drawing.Point(104, 22)
        Me.lblElevonMaxAngleVal.Name = "lblElevonMaxAngleVal"
        Me.lblElevonMaxAngleVal.Size = New System.Drawing.Size(34, 14)
        Me.lblElevonMaxAngleVal.TabIndex = 75
        Me.lblElevonMaxAngleVal.Text = "0.0"
        Me.lblElevonMaxAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAileronMaxAngle
        '
        Me.txtAileronMaxAngle.Location = New System.Drawing.Point(208, 44)
        Me.txtAileronMaxAngle.Name = "txtAileronMaxAngle"
        Me.txtAileronMaxAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtAileronMaxAngle.TabIndex = 104
        '
        'lblElevonMaxAngle
        '
        Me.lblElevonMaxAngle.AutoSize = True
        Me.lblElevonMaxAngle.Location = New System.Drawing.Point(11, 21)
        Me.lblElevonMaxAngle.Name = "lblElevonMaxAngle"
        Me.lblElevonMaxAngle.Size = New System.Drawing.Size(93, 14)
        Me.lblElevonMaxAngle.TabIndex = 73
        Me.lblElevonMaxAngle.Text = "Elevon Max Angle"
        '
        'txtRudderMaxAngle
        '
        Me.txtRudderMaxAngle.Location = New System.Drawing.Point(208, 70)
        Me.txtRudderMaxAngle.Name = "txtRudderMaxAngle"
        Me.txtRudderMaxAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtRudderMaxAngle.TabIndex = 103
        '
        'lblAileronMaxAngle
        '
        Me.lblAileronMaxAngle.AutoSize = True
        Me.lblAileronMaxAngle.Location = New System.Drawing.Point(9, 48)
        Me.lblAileronMaxAngle.Name = "lblAileronMaxAngle"
        Me.lblAileronMaxAngle.Size = New System.Drawing.Size(95, 14)
        Me.lblAileronMaxAngle.TabIndex = 70
        Me.lblAileronMaxAngle.Text = "Aileron Max Angle"
        '
        'lblAileronMaxAngleVal
        '
        Me.lblAileronMaxAngleVal.Location = New System.Drawing.Point(104, 48)
        Me.lblAileronMaxAngleVal.Name = "lblAileronMaxAngleVal"
        Me.lblAileronMaxAngleVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAileronMaxAngleVal.TabIndex = 72
        Me.lblAileronMaxAngleVal.Text = "0.0"
        Me.lblAileronMaxAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAileronMaxAngle
        '
        Me.numAileronMaxAngle.Location = New System.Drawing.Point(140, 45)
        Me.numAileronMaxAngle.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAileronMaxAngle.Name = "numAileronMaxAngle"
        Me.numAileronMaxAngle.Size = New System.Drawing.Size(18, 20)
        Me.numAileronMaxAngle.TabIndex = 71
        Me.numAileronMaxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRudderMaxAngle
        '
        Me.lblRudderMaxAngle.AutoSize = True
        Me.lblRudderMaxAngle.Location = New System.Drawing.Point(8, 74)
        Me.lblRudderMaxAngle.Name = "lblRudderMaxAngle"
        Me.lblRudderMaxAngle.Size = New System.Drawing.Size(96, 14)
        Me.lblRudderMaxAngle.TabIndex = 67
        Me.lblRudderMaxAngle.Text = "Rudder Max Angle"
        '
        'lblRudderMaxAngleVal
        '
        Me.lblRudderMaxAngleVal.Location = New System.Drawing.Point(104, 74)
        Me.lblRudderMaxAngleVal.Name = "lblRudderMaxAngleVal"
        Me.lblRudderMaxAngleVal.Size = New System.Drawing.Size(34, 14)
        Me.lblRudderMaxAngleVal.TabIndex = 69
        Me.lblRudderMaxAngleVal.Text = "0.0"
        Me.lblRudderMaxAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numRudderMaxAngle
        '
        Me.numRudderMaxAngle.Location = New System.Drawing.Point(140, 71)
        Me.numRudderMaxAngle.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numRudderMaxAngle.Name = "numRudderMaxAngle"
        Me.numRudderMaxAngle.Size = New System.Drawing.Size(18, 20)
        Me.numRudderMaxAngle.TabIndex = 68
        Me.numRudderMaxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpBasic
        '
        Me.grpBasic.Controls.Add(Me.txtPitchGearGain)
        Me.grpBasic.Controls.Add(Me.txtYawGearGain)
        Me.grpBasic.Controls.Add(Me.txtRollGearGain)
        Me.grpBasic.Controls.Add(Me.txtGearPitchFactor)
        Me.grpBasic.Controls.Add(Me.txtPitchElasticity)
        Me.grpBasic.Controls.Add(Me.txtYawMomentum)
        Me.grpBasic.Controls.Add(Me.txtPitchMomentum)
        Me.grpBasic.Controls.Add(Me.txtRollMomentum)
        Me.grpBasic.Controls.Add(Me.lblPitchGearGain)
        Me.grpBasic.Controls.Add(Me.lblPitchGearGainVal)
        Me.grpBasic.Controls.Add(Me.numPitchMomentum)
        Me.grpBasic.Controls.Add(Me.lblPitchMomentumVal)
        Me.grpBasic.Controls.Add(Me.numPitchGearGain)
        Me.grpBasic.Controls.Add(Me.lblPitchMomentum)
        Me.grpBasic.Controls.Add(Me.lblYawGearGain)
        Me.grpBasic.Controls.Add(Me.lblYawGearGainVal)
        Me.grpBasic.Controls.Add(Me.numYawGearGain)
        Me.grpBasic.Controls.Add(Me.lblRollGearGain)
        Me.grpBasic.Controls.Add(Me.lblRollGearGainVal)
        Me.grpBasic.Controls.Add(Me.numRollGearGain)
        Me.grpBasic.Controls.Add(Me.lblGearPitchFactor)
        Me.grpBasic.Controls.Add(Me.lblGearPitchFactorVal)
        Me.grpBasic.Controls.Add(Me.numGearPitchFactor)
        Me.grpBasic.Controls.Add(Me.lblPitchElasticity)
        Me.grpBasic.Controls.Add(Me.lblPitchElasticityVal)
        Me.grpBasic.Controls.Add(Me.numPitchElasticity)
        Me.grpBasic.Controls.Add(Me.lblYawMomentum)
        Me.grpBasic.Controls.Add(Me.lblYawMomentumVal)
        Me.grpBasic.Controls.Add(Me.numYawMomentum)
        Me.grpBasic.Controls.Add(Me.lblRollMomentum)
        Me.grpBasic.Controls.Add(Me.lblRollMomentumVal)
        Me.grpBasic.Controls.Add(Me.numRollMomentum)
        Me.grpBasic.ForeColor = System.Drawing.Color.Black
        Me.grpBasic.Location = New System.Drawing.Point(3, 3)
        Me.grpBasic.Name = "grpBasic"
        Me.grpBasic.Size = New System.Drawing.Size(364, 255)
        Me.grpBasic.TabIndex = 6
        Me.grpBasic.TabStop = False
        Me.grpBasic.Text = "Basic"
        '
        'txtPitchGearGain
        '
        Me.txtPitchGearGain.Location = New System.Drawing.Point(208, 170)
        Me.txtPitchGearGain.Name = "txtPitchGearGain"
        Me.txtPitchGearGain.Size = New System.Drawing.Size(150, 20)
        Me.txtPitchGearGain.TabIndex = 102
        '
        'txtYawGearGain
        '
        Me.txtYawGearGain.Location = New System.Drawing.Point(208, 222)
        Me.txtYawGearGain.Name = "txtYawGearGain"
        Me.txtYawGearGain.Size = New System.Drawing.Size(150, 20)
        Me.txtYawGearGain.TabIndex = 101
        '
        'txtRollGearGain
        '
        Me.txtRollGearGain.Location = New System.Drawing.Point(208, 196)
        Me.txtRollGearGain.Name = "txtRollGearGain"
        Me.txtRollGearGain.Size = New System.Drawing.Size(150, 20)
        Me.txtRollGearGain.TabIndex = 100
        '
        'txtGearPitchFactor
        '
        Me.txtGearPitchFactor.Location = New System.Drawing.Point(208, 134)
        Me.txtGearPitchFactor.Name = "txtGearPitchFactor"
        Me.txtGearPitchFactor.Size = New System.Drawing.Size(150, 20)
        Me.txtGearPitchFactor.TabIndex = 99
        '
        'txtPitchElasticity
        '
        Me.txtPitchElasticity.Location = New System.Drawing.Point(208, 108)
        Me.txtPitchElasticity.Name = "txtPitchElasticity"
        Me.txtPitchElasticity.Size = New System.Drawing.Size(150, 20)
        Me.txtPitchElasticity.TabIndex = 98
        '
        'txtYawMomentum
        '
        Me.txtYawMomentum.Location = New System.Drawing.Point(208, 71)
        Me.txtYawMomentum.Name = "txtYawMomentum"
        Me.txtYawMomentum.Size = New System.Drawing.Size(150, 20)
        Me.txtYawMomentum.TabIndex = 97
        '
        'txtPitchMomentum
        '
        Me.txtPitchMomentum.Location = New System.Drawing.Point(208, 18)
        Me.txtPitchMomentum.Name = "txtPitchMomentum"
        Me.txtPitchMomentum.Size = New System.Drawing.Size(150, 20)
        Me.txtPitchMomentum.TabIndex = 96
        '
        'txtRollMomentum
        '
        Me.txtRollMomentum.Location = New System.Drawing.Point(208, 45)
        Me.txtRollMomentum.Name = "txtRollMomentum"
        Me.txtRollMomentum.Size = New System.Drawing.Size(150, 20)
        Me.txtRollMomentum.TabIndex = 95
        '
        'lblPitchGearGain
        '
        Me.lblPitchGearGain.AutoSize = True
        Me.lblPitchGearGain.Location = New System.Drawing.Point(21, 173)
        Me.lblPitchGearGain.Name = "lblPitchGearGain"
        Me.lblPitchGearGain.Size = New System.Drawing.Size(82, 14)
        Me.lblPitchGearGain.TabIndex = 85
        Me.lblPitchGearGain.Text = "Pitch Gear Gain"
        '
        'lblPitchGearGainVal
        '
        Me.lblPitchGearGainVal.Location = New System.Drawing.Point(104, 172)
        Me.lblPitchGearGainVal.Name = "lblPitchGearGainVal"
        Me.lblPitchGearGainVal.Size = New System.Drawing.Size(34, 14)
        Me.lblPitchGearGainVal.TabIndex = 87
        Me.lblPitchGearGainVal.Text = "0.00"
        Me.lblPitchGearGainVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPitchMomentum
        '
        Me.numPitchMomentum.Location = New System.Drawing.Point(140, 18)
        Me.numPitchMomentum.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numPitchMomentum.Name = "numPitchMomentum"
        Me.numPitchMomentum.Size = New System.Drawing.Size(18, 20)
        Me.numPitchMomentum.TabIndex = 68
        Me.numPitchMomentum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPitchMomentumVal
        '
        Me.lblPitchMomentumVal.Location = New System.Drawing.Point(104, 21)
        Me.lblPitchMomentumVal.Name = "lblPitchMomentumVal"
        Me.lblPitchMomentumVal.Size = New System.Drawing.Size(34, 14)
        Me.lblPitchMomentumVal.TabIndex = 69
        Me.lblPitchMomentumVal.Text = "0.00"
        Me.lblPitchMomentumVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPitchGearGain
        '
        Me.numPitchGearGain.Location = New System.Drawing.Point(140, 169)
        Me.numPitchGearGain.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numPitchGearGain.Name = "numPitchGearGain"
        Me.numPitchGearGain.Size = New System.Drawing.Size(18, 20)
        Me.numPitchGearGain.TabIndex = 86
        Me.numPitchGearGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPitchMomentum
        '
        Me.lblPitchMomentum.AutoSize = True
        Me.lblPitchMomentum.Location = New System.Drawing.Point(19, 21)
        Me.lblPitchMomentum.Name = "lblPitchMomentum"
        Me.lblPitchMomentum.Size = New System.Drawing.Size(84, 14)
        Me.lblPitchMomentum.TabIndex = 67
        Me.lblPitchMomentum.Text = "Pitch Momentum"
        '
        'lblYawGearGain
        '
        Me.lblYawGearGain.AutoSize = True
        Me.lblYawGearGain.Location = New System.Drawing.Point(20, 225)
        Me.lblYawGearGain.Name = "lblYawGearGain"
        Me.lblYawGearGain.Size = New System.Drawing.Size(83, 14)
        Me.lblYawGearGain.TabIndex = 82
        Me.lblYawGearGain.Text = "Yaw Gear Gain"
        '
        'lblYawGearGainVal
        '
        Me.lblYawGearGainVal.Location = New System.Drawing.Point(104, 224)
        Me.lblYawGearGainVal.Name = "lblYawGearGainVal"
        Me.lblYawGearGainVal.Size = New System.Drawing.Size(34, 14)
        Me.lblYawGearGainVal.TabIndex = 84
        Me.lblYawGearGainVal.Text = "0.00"
        Me.lblYawGearGainVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numYawGearGain
        '
        Me.numYawGearGain.Location = New System.Drawing.Point(140, 221)
        Me.numYawGearGain.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numYawGearGain.Name = "numYawGearGain"
        Me.numYawGearGain.Size = New System.Drawing.Size(18, 20)
        Me.numYawGearGain.TabIndex = 83
        Me.numYawGearGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRollGearGain
        '
        Me.lblRollGearGain.AutoSize = True
        Me.lblRollGearGain.Location = New System.Drawing.Point(27, 199)
        Me.lblRollGearGain.Name = "lblRollGearGain"
        Me.lblRollGearGain.Size = New System.Drawing.Size(76, 14)
        Me.lblRollGearGain.TabIndex = 79
        Me.lblRollGearGain.Text = "Roll Gear Gain"
        '
        'lblRollGearGainVal
        '
        Me.lblRollGearGainVal.Location = New System.Drawing.Point(104, 198)
        Me.lblRollGearGainVal.Name = "lblRollGearGainVal"
        Me.lblRollGearGainVal.Size = New System.Drawing.Size(34, 14)
        Me.lblRollGearGainVal.TabIndex = 81
        Me.lblRollGearGainVal.Text = "0.00"
        Me.lblRollGearGainVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numRollGearGain
        '
        Me.numRollGearGain.Location = New System.Drawing.Point(140, 195)
        Me.numRollGearGain.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numRollGearGain.Name = "numRollGearGain"
        Me.numRollGearGain.Size = New System.Drawing.Size(18, 20)
        Me.numRollGearGain.TabIndex = 80
        Me.numRollGearGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblGearPitchFactor
        '
        Me.lblGearPitchFactor.AutoSize = True
        Me.lblGearPitchFactor.Location = New System.Drawing.Point(12, 137)
        Me.lblGearPitchFactor.Name = "lblGearPitchFactor"
        Me.lblGearPitchFactor.Size = New System.Drawing.Size(91, 14)
        Me.lblGearPitchFactor.TabIndex = 76
        Me.lblGearPitchFactor.Text = "Gear Pitch Factor"
        '
        'lblGearPitchFactorVal
        '
        Me.lblGearPitchFactorVal.Location = New System.Drawing.Point(104, 137)
        Me.lblGearPitchFactorVal.Name = "lblGearPitchFactorVal"
        Me.lblGearPitchFactorVal.Size = New System.Drawing.Size(34, 14)
        Me.lblGearPitchFactorVal.TabIndex = 78
        Me.lblGearPitchFactorVal.Text = "0.00"
        Me.lblGearPitchFactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numGearPitchFactor
        '
        Me.numGearPitchFactor.Location = New System.Drawing.Point(140, 134)
        Me.numGearPitchFactor.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numGearPitchFactor.Name = "numGearPitchFactor"
        Me.numGearPitchFactor.Size = New System.Drawing.Size(18, 20)
        Me.numGearPitchFactor.TabIndex = 77
        Me.numGearPitchFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPitchElasticity
        '
        Me.lblPitchElasticity.AutoSize = True
        Me.lblPitchElasticity.Location = New System.Drawing.Point(28, 111)
        Me.lblPitchElasticity.Name = "lblPitchElasticity"
        Me.lblPitchElasticity.Size = New System.Drawing.Size(75, 14)
        Me.lblPitchElasticity.TabIndex = 73
        Me.lblPitchElasticity.Text = "Pitch Elasticity"
        '
        'lblPitchElasticityVal
        '
        Me.lblPitchElasticityVal.Location = New System.Drawing.Point(104, 111)
        Me.lblPitchElasticityVal.Name = "lblPitchElasticityVal"
        Me.lblPitchElasticityVal.Size = New System.Drawing.Size(34, 14)
        Me.lblPitchElasticityVal.TabIndex = 75
        Me.lblPitchElasticityVal.Text = "0.00"
        Me.lblPitchElasticityVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPitchElasticity
        '
        Me.numPitchElasticity.Location = New System.Drawing.Point(140, 108)
        Me.numPitchElasticity.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numPitchElasticity.Name = "numPitchElasticity"
        Me.numPitchElasticity.Size = New System.Drawing.Size(18, 20)
        Me.numPitchElasticity.TabIndex = 74
        Me.numPitchElasticity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYawMomentum
        '
        Me.lblYawMomentum.AutoSize = True
        Me.lblYawMomentum.Location = New System.Drawing.Point(18, 74)
        Me.lblYawMomentum.Name = "lblYawMomentum"
        Me.lblYawMomentum.Size = New System.Drawing.Size(85, 14)
        Me.lblYawMomentum.TabIndex = 70
        Me.lblYawMomentum.Text = "Yaw Momentum"
        '
        'lblYawMomentumVal
        '
        Me.lblYawMomentumVal.Location = New System.Drawing.Point(104, 74)
        Me.lblYawMomentumVal.Name = "lblYawMomentumVal"
        Me.lblYawMomentumVal.Size = New System.Drawing.Size(34, 14)
        Me.lblYawMomentumVal.TabIndex = 72
        Me.lblYawMomentumVal.Text = "0.00"
        Me.lblYawMomentumVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numYawMomentum
        '
        Me.numYawMomentum.Location = New System.Drawing.Point(140, 71)
        Me.numYawMomentum.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numYawMomentum.Name = "numYawMomentum"
        Me.numYawMomentum.Size = New System.Drawing.Size(18, 20)
        Me.numYawMomentum.TabIndex = 71
        Me.numYawMomentum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRollMomentum
        '
        Me.lblRollMomentum.AutoSize = True
        Me.lblRollMomentum.Location = New System.Drawing.Point(25, 48)
        Me.lblRollMomentum.Name = "lblRollMomentum"
        Me.lblRollMomentum.Size = New System.Drawing.Size(78, 14)
        Me.lblRollMomentum.TabIndex = 64
        Me.lblRollMomentum.Text = "Roll Momentum"
        '
        'lblRollMomentumVal
        '
        Me.lblRollMomentumVal.Location = New System.Drawing.Point(104, 48)
        Me.lblRollMomentumVal.Name = "lblRollMomentumVal"
        Me.lblRollMomentumVal.Size = New System.Drawing.Size(34, 14)
        Me.lblRollMomentumVal.TabIndex = 66
        Me.lblRollMomentumVal.Text = "0.00"
        Me.lblRollMomentumVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numRollMomentum
        '
        Me.numRollMomentum.Location = New System.Drawing.Point(140, 45)
        Me.numRollMomentum.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numRollMomentum.Name = "numRollMomentum"
        Me.numRollMomentum.Size = New System.Drawing.Size(18, 20)
        Me.numRollMomentum.TabIndex = 65
        Me.numRollMomentum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSwingWing
        '
        Me.grpSwingWing.Controls.Add(Me.btnHingeLocChange)
        Me.grpSwingWing.Controls.Add(Me.txtSwingWingHinge)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingRateInfo)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingRate)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingRate)
        Me.grpSwingWing.Controls.Add(Me.lblSwingWingHinge)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingRateVal)
        Me.grpSwingWing.Controls.Add(Me.lblSwingWingHingeZVal)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingRate)
        Me.grpSwingWing.Controls.Add(Me.lblSwingWingHingeYVal)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle10)
        Me.grpSwingWing.Controls.Add(Me.lblSwingWingHingeXVal)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle10Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle10)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle9)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle9Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle9)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle8)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle8Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle8)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle7)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle7Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle7)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle6)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle6Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle6)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle5)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle5Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle5)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle4)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle4Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle4)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle3)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle3Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle3)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle2)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle2Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle2)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle1)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingAngle1Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingAngle1)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach10)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach10)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach10Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach10)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach9)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach9)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach9Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach9)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach8)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach8)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach8Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach8)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach7)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach7)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach7Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach7)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach6)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach6)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach6Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach6)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach5)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach5)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach5Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach5)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach4)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach4)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach4Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach4)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach3)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach3)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach3Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach3)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach2)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach2)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach2Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach2)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingMach1)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach1)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingMach1Val)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingMach1)
        Me.grpSwingWing.Controls.Add(Me.txtAnimSwingWingStages)
        Me.grpSwingWing.Controls.Add(Me.AnimSwingWingStages)
        Me.grpSwingWing.Controls.Add(Me.lblAnimSwingWingStagesVal)
        Me.grpSwingWing.Controls.Add(Me.numAnimSwingWingStages)
        Me.grpSwingWing.Controls.Add(Me.txtSwingWing)
        Me.grpSwingWing.Controls.Add(Me.chbSwingWing)
        Me.grpSwingWing.ForeColor = System.Drawing.Color.Black
        Me.grpSwingWing.Location = New System.Drawing.Point(383, 3)
        Me.grpSwingWing.Name = "grpSwingWing"
        Me.grpSwingWing.Size = New System.Drawing.Size(400, 400)
        Me.grpSwingWing.TabIndex = 113
        Me.grpSwingWing.TabStop = False
        Me.grpSwingWing.Text = "Swing Wing"
        '
        'btnHingeLocChange
        '
        Me.btnHingeLocChange.Location = New System.Drawing.Point(214, 96)
        Me.btnHingeLocChange.Name = "btnHingeLocChange"
        Me.btnHingeLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnHingeLocChange.TabIndex = 193
        Me.btnHingeLocChange.Text = "Change"
        Me.btnHingeLocChange.UseVisualStyleBackColor = True
        '
        'txtSwingWingHinge
        '
        Me.txtSwingWingHinge.Location = New System.Drawing.Point(243, 98)
        Me.txtSwingWingHinge.Name = "txtSwingWingHinge"
        Me.txtSwingWingHinge.Size = New System.Drawing.Size(150, 20)
        Me.txtSwingWingHinge.TabIndex = 120
        '
        'lblAnimSwingWingRateInfo
        '
        Me.lblAnimSwingWingRateInfo.Location = New System.Drawing.Point(159, 75)
        Me.lblAnimSwingWingRateInfo.Name = "lblAnimSwingWingRateInfo"
        Me.lblAnimSwingWingRateInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSwingWingRateInfo.TabIndex = 192
        Me.lblAnimSwingWingRateInfo.Text = "deg/sec"
        Me.lblAnimSwingWingRateInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimSwingWingRate
        '
        Me.txtAnimSwingWingRate.Location = New System.Drawing.Point(243, 71)
        Me.txtAnimSwingWingRate.Name = "txtAnimSwingWingRate"
        Me.txtAnimSwingWingRate.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingRate.TabIndex = 191
        '
        'lblAnimSwingWingRate
        '
        Me.lblAnimSwingWingRate.Location = New System.Drawing.Point(17, 73)
        Me.lblAnimSwingWingRate.Name = "lblAnimSwingWingRate"
        Me.lblAnimSwingWingRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingRate.Size = New System.Drawing.Size(80, 14)
        Me.lblAnimSwingWingRate.TabIndex = 188
        Me.lblAnimSwingWingRate.Text = "Swing Rate"
        '
        'lblSwingWingHinge
        '
        Me.lblSwingWingHinge.Location = New System.Drawing.Point(4, 100)
        Me.lblSwingWingHinge.Name = "lblSwingWingHinge"
        Me.lblSwingWingHinge.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSwingWingHinge.Size = New System.Drawing.Size(73, 14)
        Me.lblSwingWingHinge.TabIndex = 113
        Me.lblSwingWingHinge.Text = "Hinge X, Y, Z"
        '
        'lblAnimSwingWingRateVal
        '
        Me.lblAnimSwingWingRateVal.Location = New System.Drawing.Point(103, 74)
        Me.lblAnimSwingWingRateVal.Name = "lblAnimSwingWingRateVal"
        Me.lblAnimSwingWingRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingRateVal.TabIndex = 190
        Me.lblAnimSwingWingRateVal.Text = "0.0"
        Me.lblAnimSwingWingRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSwingWingHingeZVal
        '
        Me.lblSwingWingHingeZVal.Location = New System.Drawing.Point(165, 100)
        Me.lblSwingWingHingeZVal.Name = "lblSwingWingHingeZVal"
        Me.lblSwingWingHingeZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSwingWingHingeZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblSwingWingHingeZVal.TabIndex = 119
        Me.lblSwingWingHingeZVal.Text = "-000.00"
        '
        'numAnimSwingWingRate
        '
        Me.numAnimSwingWingRate.Location = New System.Drawing.Point(139, 72)
        Me.numAnimSwingWingRate.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numAnimSwingWingRate.Name = "numAnimSwingWingRate"
        Me.numAnimSwingWingRate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingRate.TabIndex = 189
        Me.numAnimSwingWingRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSwingWingHingeYVal
        '
        Me.lblSwingWingHingeYVal.Location = New System.Drawing.Point(123, 100)
        Me.lblSwingWingHingeYVal.Name = "lblSwingWingHingeYVal"
        Me.lblSwingWingHingeYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSwingWingHingeYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblSwingWingHingeYVal.TabIndex = 117
        Me.lblSwingWingHingeYVal.Text = "-000.00"
        '
        'lblAnimSwingWingAngle10
        '
        Me.lblAnimSwingWingAngle10.Location = New System.Drawing.Point(133, 372)
        Me.lblAnimSwingWingAngle10.Name = "lblAnimSwingWingAngle10"
        Me.lblAnimSwingWingAngle10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle10.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle10.TabIndex = 185
        Me.lblAnimSwingWingAngle10.Text = "Angle 10"
        '
        'lblSwingWingHingeXVal
        '
        Me.lblSwingWingHingeXVal.Location = New System.Drawing.Point(81, 100)
        Me.lblSwingWingHingeXVal.Name = "lblSwingWingHingeXVal"
        Me.lblSwingWingHingeXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSwingWingHingeXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblSwingWingHingeXVal.TabIndex = 115
        Me.lblSwingWingHingeXVal.Text = "-000.00"
        '
        'lblAnimSwingWingAngle10Val
        '
        Me.lblAnimSwingWingAngle10Val.Location = New System.Drawing.Point(181, 372)
        Me.lblAnimSwingWingAngle10Val.Name = "lblAnimSwingWingAngle10Val"
        Me.lblAnimSwingWingAngle10Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle10Val.TabIndex = 187
        Me.lblAnimSwingWingAngle10Val.Text = "0.0"
        Me.lblAnimSwingWingAngle10Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle10
        '
        Me.numAnimSwingWingAngle10.Location = New System.Drawing.Point(217, 369)
        Me.numAnimSwingWingAngle10.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle10.Name = "numAnimSwingWingAngle10"
        Me.numAnimSwingWingAngle10.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle10.TabIndex = 186
        Me.numAnimSwingWingAngle10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle9
        '
        Me.lblAnimSwingWingAngle9.Location = New System.Drawing.Point(133, 346)
        Me.lblAnimSwingWingAngle9.Name = "lblAnimSwingWingAngle9"
        Me.lblAnimSwingWingAngle9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle9.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle9.TabIndex = 182
        Me.lblAnimSwingWingAngle9.Text = "Angle 9"
        '
        'lblAnimSwingWingAngle9Val
        '
        Me.lblAnimSwingWingAngle9Val.Location = New System.Drawing.Point(181, 346)
        Me.lblAnimSwingWingAngle9Val.Name = "lblAnimSwingWingAngle9Val"
        Me.lblAnimSwingWingAngle9Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle9Val.TabIndex = 184
        Me.lblAnimSwingWingAngle9Val.Text = "0.0"
        Me.lblAnimSwingWingAngle9Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle9
        '
        Me.numAnimSwingWingAngle9.Location = New System.Drawing.Point(217, 343)
        Me.numAnimSwingWingAngle9.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle9.Name = "numAnimSwingWingAngle9"
        Me.numAnimSwingWingAngle9.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle9.TabIndex = 183
        Me.numAnimSwingWingAngle9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle8
        '
        Me.lblAnimSwingWingAngle8.Location = New System.Drawing.Point(133, 320)
        Me.lblAnimSwingWingAngle8.Name = "lblAnimSwingWingAngle8"
        Me.lblAnimSwingWingAngle8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle8.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle8.TabIndex = 179
        Me.lblAnimSwingWingAngle8.Text = "Angle 8"
        '
        'lblAnimSwingWingAngle8Val
        '
        Me.lblAnimSwingWingAngle8Val.Location = New System.Drawing.Point(181, 320)
        Me.lblAnimSwingWingAngle8Val.Name = "lblAnimSwingWingAngle8Val"
        Me.lblAnimSwingWingAngle8Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle8Val.TabIndex = 181
        Me.lblAnimSwingWingAngle8Val.Text = "0.0"
        Me.lblAnimSwingWingAngle8Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle8
        '
        Me.numAnimSwingWingAngle8.Location = New System.Drawing.Point(217, 317)
        Me.numAnimSwingWingAngle8.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle8.Name = "numAnimSwingWingAngle8"
        Me.numAnimSwingWingAngle8.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle8.TabIndex = 180
        Me.numAnimSwingWingAngle8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle7
        '
        Me.lblAnimSwingWingAngle7.Location = New System.Drawing.Point(133, 294)
        Me.lblAnimSwingWingAngle7.Name = "lblAnimSwingWingAngle7"
        Me.lblAnimSwingWingAngle7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle7.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle7.TabIndex = 176
        Me.lblAnimSwingWingAngle7.Text = "Angle 7"
        '
        'lblAnimSwingWingAngle7Val
        '
        Me.lblAnimSwingWingAngle7Val.Location = New System.Drawing.Point(181, 294)
        Me.lblAnimSwingWingAngle7Val.Name = "lblAnimSwingWingAngle7Val"
        Me.lblAnimSwingWingAngle7Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle7Val.TabIndex = 178
        Me.lblAnimSwingWingAngle7Val.Text = "0.0"
        Me.lblAnimSwingWingAngle7Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle7
        '
        Me.numAnimSwingWingAngle7.Location = New System.Drawing.Point(217, 291)
        Me.numAnimSwingWingAngle7.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle7.Name = "numAnimSwingWingAngle7"
        Me.numAnimSwingWingAngle7.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle7.TabIndex = 177
        Me.numAnimSwingWingAngle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle6
        '
        Me.lblAnimSwingWingAngle6.Location = New System.Drawing.Point(133, 268)
        Me.lblAnimSwingWingAngle6.Name = "lblAnimSwingWingAngle6"
        Me.lblAnimSwingWingAngle6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle6.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle6.TabIndex = 173
        Me.lblAnimSwingWingAngle6.Text = "Angle 6"
        '
        'lblAnimSwingWingAngle6Val
        '
        Me.lblAnimSwingWingAngle6Val.Location = New System.Drawing.Point(181, 268)
        Me.lblAnimSwingWingAngle6Val.Name = "lblAnimSwingWingAngle6Val"
        Me.lblAnimSwingWingAngle6Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle6Val.TabIndex = 175
        Me.lblAnimSwingWingAngle6Val.Text = "0.0"
        Me.lblAnimSwingWingAngle6Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle6
        '
        Me.numAnimSwingWingAngle6.Location = New System.Drawing.Point(217, 265)
        Me.numAnimSwingWingAngle6.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle6.Name = "numAnimSwingWingAngle6"
        Me.numAnimSwingWingAngle6.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle6.TabIndex = 174
        Me.numAnimSwingWingAngle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle5
        '
        Me.lblAnimSwingWingAngle5.Location = New System.Drawing.Point(133, 242)
        Me.lblAnimSwingWingAngle5.Name = "lblAnimSwingWingAngle5"
        Me.lblAnimSwingWingAngle5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle5.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle5.TabIndex = 170
        Me.lblAnimSwingWingAngle5.Text = "Angle 5"
        '
        'lblAnimSwingWingAngle5Val
        '
        Me.lblAnimSwingWingAngle5Val.Location = New System.Drawing.Point(181, 242)
        Me.lblAnimSwingWingAngle5Val.Name = "lblAnimSwingWingAngle5Val"
        Me.lblAnimSwingWingAngle5Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle5Val.TabIndex = 172
        Me.lblAnimSwingWingAngle5Val.Text = "0.0"
        Me.lblAnimSwingWingAngle5Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle5
        '
        Me.numAnimSwingWingAngle5.Location = New System.Drawing.Point(217, 239)
        Me.numAnimSwingWingAngle5.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle5.Name = "numAnimSwingWingAngle5"
        Me.numAnimSwingWingAngle5.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle5.TabIndex = 171
        Me.numAnimSwingWingAngle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle4
        '
        Me.lblAnimSwingWingAngle4.Location = New System.Drawing.Point(133, 216)
        Me.lblAnimSwingWingAngle4.Name = "lblAnimSwingWingAngle4"
        Me.lblAnimSwingWingAngle4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle4.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle4.TabIndex = 167
        Me.lblAnimSwingWingAngle4.Text = "Angle 4"
        '
        'lblAnimSwingWingAngle4Val
        '
        Me.lblAnimSwingWingAngle4Val.Location = New System.Drawing.Point(181, 216)
        Me.lblAnimSwingWingAngle4Val.Name = "lblAnimSwingWingAngle4Val"
        Me.lblAnimSwingWingAngle4Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle4Val.TabIndex = 169
        Me.lblAnimSwingWingAngle4Val.Text = "0.0"
        Me.lblAnimSwingWingAngle4Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle4
        '
        Me.numAnimSwingWingAngle4.Location = New System.Drawing.Point(217, 213)
        Me.numAnimSwingWingAngle4.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle4.Name = "numAnimSwingWingAngle4"
        Me.numAnimSwingWingAngle4.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle4.TabIndex = 168
        Me.numAnimSwingWingAngle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle3
        '
        Me.lblAnimSwingWingAngle3.Location = New System.Drawing.Point(133, 190)
        Me.lblAnimSwingWingAngle3.Name = "lblAnimSwingWingAngle3"
        Me.lblAnimSwingWingAngle3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle3.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle3.TabIndex = 164
        Me.lblAnimSwingWingAngle3.Text = "Angle 3"
        '
        'lblAnimSwingWingAngle3Val
        '
        Me.lblAnimSwingWingAngle3Val.Location = New System.Drawing.Point(181, 190)
        Me.lblAnimSwingWingAngle3Val.Name = "lblAnimSwingWingAngle3Val"
        Me.lblAnimSwingWingAngle3Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle3Val.TabIndex = 166
        Me.lblAnimSwingWingAngle3Val.Text = "0.0"
        Me.lblAnimSwingWingAngle3Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle3
        '
        Me.numAnimSwingWingAngle3.Location = New System.Drawing.Point(217, 187)
        Me.numAnimSwingWingAngle3.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle3.Name = "numAnimSwingWingAngle3"
        Me.numAnimSwingWingAngle3.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle3.TabIndex = 165
        Me.numAnimSwingWingAngle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle2
        '
        Me.lblAnimSwingWingAngle2.Location = New System.Drawing.Point(133, 164)
        Me.lblAnimSwingWingAngle2.Name = "lblAnimSwingWingAngle2"
        Me.lblAnimSwingWingAngle2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle2.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle2.TabIndex = 161
        Me.lblAnimSwingWingAngle2.Text = "Angle 2"
        '
        'lblAnimSwingWingAngle2Val
        '
        Me.lblAnimSwingWingAngle2Val.Location = New System.Drawing.Point(181, 164)
        Me.lblAnimSwingWingAngle2Val.Name = "lblAnimSwingWingAngle2Val"
        Me.lblAnimSwingWingAngle2Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle2Val.TabIndex = 163
        Me.lblAnimSwingWingAngle2Val.Text = "0.0"
        Me.lblAnimSwingWingAngle2Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle2
        '
        Me.numAnimSwingWingAngle2.Location = New System.Drawing.Point(217, 161)
        Me.numAnimSwingWingAngle2.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle2.Name = "numAnimSwingWingAngle2"
        Me.numAnimSwingWingAngle2.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle2.TabIndex = 162
        Me.numAnimSwingWingAngle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSwingWingAngle1
        '
        Me.lblAnimSwingWingAngle1.Location = New System.Drawing.Point(133, 138)
        Me.lblAnimSwingWingAngle1.Name = "lblAnimSwingWingAngle1"
        Me.lblAnimSwingWingAngle1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingAngle1.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingAngle1.TabIndex = 158
        Me.lblAnimSwingWingAngle1.Text = "Angle 1"
        '
        'lblAnimSwingWingAngle1Val
        '
        Me.lblAnimSwingWingAngle1Val.Location = New System.Drawing.Point(181, 138)
        Me.lblAnimSwingWingAngle1Val.Name = "lblAnimSwingWingAngle1Val"
        Me.lblAnimSwingWingAngle1Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingAngle1Val.TabIndex = 160
        Me.lblAnimSwingWingAngle1Val.Text = "0.0"
        Me.lblAnimSwingWingAngle1Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingAngle1
        '
        Me.numAnimSwingWingAngle1.Location = New System.Drawing.Point(217, 135)
        Me.numAnimSwingWingAngle1.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSwingWingAngle1.Name = "numAnimSwingWingAngle1"
        Me.numAnimSwingWingAngle1.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingAngle1.TabIndex = 159
        Me.numAnimSwingWingAngle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach10
        '
        Me.txtAnimSwingWingMach10.Location = New System.Drawing.Point(243, 368)
        Me.txtAnimSwingWingMach10.Name = "txtAnimSwingWingMach10"
        Me.txtAnimSwingWingMach10.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach10.TabIndex = 157
        '
        'lblAnimSwingWingMach10
        '
        Me.lblAnimSwingWingMach10.Location = New System.Drawing.Point(12, 372)
        Me.lblAnimSwingWingMach10.Name = "lblAnimSwingWingMach10"
        Me.lblAnimSwingWingMach10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach10.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach10.TabIndex = 154
        Me.lblAnimSwingWingMach10.Text = "Mach 10"
        '
        'lblAnimSwingWingMach10Val
        '
        Me.lblAnimSwingWingMach10Val.Location = New System.Drawing.Point(60, 372)
        Me.lblAnimSwingWingMach10Val.Name = "lblAnimSwingWingMach10Val"
        Me.lblAnimSwingWingMach10Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach10Val.TabIndex = 156
        Me.lblAnimSwingWingMach10Val.Text = "0.00"
        Me.lblAnimSwingWingMach10Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach10
        '
        Me.numAnimSwingWingMach10.Location = New System.Drawing.Point(96, 369)
        Me.numAnimSwingWingMach10.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach10.Name = "numAnimSwingWingMach10"
        Me.numAnimSwingWingMach10.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach10.TabIndex = 155
        Me.numAnimSwingWingMach10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach9
        '
        Me.txtAnimSwingWingMach9.Location = New System.Drawing.Point(243, 342)
        Me.txtAnimSwingWingMach9.Name = "txtAnimSwingWingMach9"
        Me.txtAnimSwingWingMach9.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach9.TabIndex = 153
        '
        'lblAnimSwingWingMach9
        '
        Me.lblAnimSwingWingMach9.Location = New System.Drawing.Point(12, 346)
        Me.lblAnimSwingWingMach9.Name = "lblAnimSwingWingMach9"
        Me.lblAnimSwingWingMach9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach9.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach9.TabIndex = 150
        Me.lblAnimSwingWingMach9.Text = "Mach 9"
        '
        'lblAnimSwingWingMach9Val
        '
        Me.lblAnimSwingWingMach9Val.Location = New System.Drawing.Point(60, 346)
        Me.lblAnimSwingWingMach9Val.Name = "lblAnimSwingWingMach9Val"
        Me.lblAnimSwingWingMach9Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach9Val.TabIndex = 152
        Me.lblAnimSwingWingMach9Val.Text = "0.00"
        Me.lblAnimSwingWingMach9Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach9
        '
        Me.numAnimSwingWingMach9.Location = New System.Drawing.Point(96, 343)
        Me.numAnimSwingWingMach9.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach9.Name = "numAnimSwingWingMach9"
        Me.numAnimSwingWingMach9.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach9.TabIndex = 151
        Me.numAnimSwingWingMach9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach8
        '
        Me.txtAnimSwingWingMach8.Location = New System.Drawing.Point(243, 316)
        Me.txtAnimSwingWingMach8.Name = "txtAnimSwingWingMach8"
        Me.txtAnimSwingWingMach8.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach8.TabIndex = 149
        '
        'lblAnimSwingWingMach8
        '
        Me.lblAnimSwingWingMach8.Location = New System.Drawing.Point(12, 320)
        Me.lblAnimSwingWingMach8.Name = "lblAnimSwingWingMach8"
        Me.lblAnimSwingWingMach8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach8.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach8.TabIndex = 146
        Me.lblAnimSwingWingMach8.Text = "Mach 8"
        '
        'lblAnimSwingWingMach8Val
        '
        Me.lblAnimSwingWingMach8Val.Location = New System.Drawing.Point(60, 320)
        Me.lblAnimSwingWingMach8Val.Name = "lblAnimSwingWingMach8Val"
        Me.lblAnimSwingWingMach8Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach8Val.TabIndex = 148
        Me.lblAnimSwingWingMach8Val.Text = "0.00"
        Me.lblAnimSwingWingMach8Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach8
        '
        Me.numAnimSwingWingMach8.Location = New System.Drawing.Point(96, 317)
        Me.numAnimSwingWingMach8.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach8.Name = "numAnimSwingWingMach8"
        Me.numAnimSwingWingMach8.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach8.TabIndex = 147
        Me.numAnimSwingWingMach8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach7
        '
        Me.txtAnimSwingWingMach7.Location = New System.Drawing.Point(243, 290)
        Me.txtAnimSwingWingMach7.Name = "txtAnimSwingWingMach7"
        Me.txtAnimSwingWingMach7.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach7.TabIndex = 145
        '
        'lblAnimSwingWingMach7
        '
        Me.lblAnimSwingWingMach7.Location = New System.Drawing.Point(12, 294)
        Me.lblAnimSwingWingMach7.Name = "lblAnimSwingWingMach7"
        Me.lblAnimSwingWingMach7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach7.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach7.TabIndex = 142
        Me.lblAnimSwingWingMach7.Text = "Mach 7"
        '
        'lblAnimSwingWingMach7Val
        '
        Me.lblAnimSwingWingMach7Val.Location = New System.Drawing.Point(60, 294)
        Me.lblAnimSwingWingMach7Val.Name = "lblAnimSwingWingMach7Val"
        Me.lblAnimSwingWingMach7Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach7Val.TabIndex = 144
        Me.lblAnimSwingWingMach7Val.Text = "0.00"
        Me.lblAnimSwingWingMach7Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach7
        '
        Me.numAnimSwingWingMach7.Location = New System.Drawing.Point(96, 291)
        Me.numAnimSwingWingMach7.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach7.Name = "numAnimSwingWingMach7"
        Me.numAnimSwingWingMach7.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach7.TabIndex = 143
        Me.numAnimSwingWingMach7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach6
        '
        Me.txtAnimSwingWingMach6.Location = New System.Drawing.Point(243, 264)
        Me.txtAnimSwingWingMach6.Name = "txtAnimSwingWingMach6"
        Me.txtAnimSwingWingMach6.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach6.TabIndex = 141
        '
        'lblAnimSwingWingMach6
        '
        Me.lblAnimSwingWingMach6.Location = New System.Drawing.Point(12, 268)
        Me.lblAnimSwingWingMach6.Name = "lblAnimSwingWingMach6"
        Me.lblAnimSwingWingMach6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach6.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach6.TabIndex = 138
        Me.lblAnimSwingWingMach6.Text = "Mach 6"
        '
        'lblAnimSwingWingMach6Val
        '
        Me.lblAnimSwingWingMach6Val.Location = New System.Drawing.Point(60, 268)
        Me.lblAnimSwingWingMach6Val.Name = "lblAnimSwingWingMach6Val"
        Me.lblAnimSwingWingMach6Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach6Val.TabIndex = 140
        Me.lblAnimSwingWingMach6Val.Text = "0.00"
        Me.lblAnimSwingWingMach6Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach6
        '
        Me.numAnimSwingWingMach6.Location = New System.Drawing.Point(96, 265)
        Me.numAnimSwingWingMach6.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach6.Name = "numAnimSwingWingMach6"
        Me.numAnimSwingWingMach6.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach6.TabIndex = 139
        Me.numAnimSwingWingMach6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach5
        '
        Me.txtAnimSwingWingMach5.Location = New System.Drawing.Point(243, 238)
        Me.txtAnimSwingWingMach5.Name = "txtAnimSwingWingMach5"
        Me.txtAnimSwingWingMach5.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach5.TabIndex = 137
        '
        'lblAnimSwingWingMach5
        '
        Me.lblAnimSwingWingMach5.Location = New System.Drawing.Point(12, 242)
        Me.lblAnimSwingWingMach5.Name = "lblAnimSwingWingMach5"
        Me.lblAnimSwingWingMach5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach5.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach5.TabIndex = 134
        Me.lblAnimSwingWingMach5.Text = "Mach 5"
        '
        'lblAnimSwingWingMach5Val
        '
        Me.lblAnimSwingWingMach5Val.Location = New System.Drawing.Point(60, 242)
        Me.lblAnimSwingWingMach5Val.Name = "lblAnimSwingWingMach5Val"
        Me.lblAnimSwingWingMach5Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach5Val.TabIndex = 136
        Me.lblAnimSwingWingMach5Val.Text = "0.00"
        Me.lblAnimSwingWingMach5Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach5
        '
        Me.numAnimSwingWingMach5.Location = New System.Drawing.Point(96, 239)
        Me.numAnimSwingWingMach5.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach5.Name = "numAnimSwingWingMach5"
        Me.numAnimSwingWingMach5.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach5.TabIndex = 135
        Me.numAnimSwingWingMach5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach4
        '
        Me.txtAnimSwingWingMach4.Location = New System.Drawing.Point(243, 212)
        Me.txtAnimSwingWingMach4.Name = "txtAnimSwingWingMach4"
        Me.txtAnimSwingWingMach4.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach4.TabIndex = 133
        '
        'lblAnimSwingWingMach4
        '
        Me.lblAnimSwingWingMach4.Location = New System.Drawing.Point(12, 216)
        Me.lblAnimSwingWingMach4.Name = "lblAnimSwingWingMach4"
        Me.lblAnimSwingWingMach4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach4.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach4.TabIndex = 130
        Me.lblAnimSwingWingMach4.Text = "Mach 4"
        '
        'lblAnimSwingWingMach4Val
        '
        Me.lblAnimSwingWingMach4Val.Location = New System.Drawing.Point(60, 216)
        Me.lblAnimSwingWingMach4Val.Name = "lblAnimSwingWingMach4Val"
        Me.lblAnimSwingWingMach4Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach4Val.TabIndex = 132
        Me.lblAnimSwingWingMach4Val.Text = "0.00"
        Me.lblAnimSwingWingMach4Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach4
        '
        Me.numAnimSwingWingMach4.Location = New System.Drawing.Point(96, 213)
        Me.numAnimSwingWingMach4.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach4.Name = "numAnimSwingWingMach4"
        Me.numAnimSwingWingMach4.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach4.TabIndex = 131
        Me.numAnimSwingWingMach4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach3
        '
        Me.txtAnimSwingWingMach3.Location = New System.Drawing.Point(243, 186)
        Me.txtAnimSwingWingMach3.Name = "txtAnimSwingWingMach3"
        Me.txtAnimSwingWingMach3.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach3.TabIndex = 129
        '
        'lblAnimSwingWingMach3
        '
        Me.lblAnimSwingWingMach3.Location = New System.Drawing.Point(12, 190)
        Me.lblAnimSwingWingMach3.Name = "lblAnimSwingWingMach3"
        Me.lblAnimSwingWingMach3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach3.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach3.TabIndex = 126
        Me.lblAnimSwingWingMach3.Text = "Mach 3"
        '
        'lblAnimSwingWingMach3Val
        '
        Me.lblAnimSwingWingMach3Val.Location = New System.Drawing.Point(60, 190)
        Me.lblAnimSwingWingMach3Val.Name = "lblAnimSwingWingMach3Val"
        Me.lblAnimSwingWingMach3Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach3Val.TabIndex = 128
        Me.lblAnimSwingWingMach3Val.Text = "0.00"
        Me.lblAnimSwingWingMach3Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach3
        '
        Me.numAnimSwingWingMach3.Location = New System.Drawing.Point(96, 187)
        Me.numAnimSwingWingMach3.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach3.Name = "numAnimSwingWingMach3"
        Me.numAnimSwingWingMach3.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach3.TabIndex = 127
        Me.numAnimSwingWingMach3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach2
        '
        Me.txtAnimSwingWingMach2.Location = New System.Drawing.Point(243, 160)
        Me.txtAnimSwingWingMach2.Name = "txtAnimSwingWingMach2"
        Me.txtAnimSwingWingMach2.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach2.TabIndex = 125
        '
        'lblAnimSwingWingMach2
        '
        Me.lblAnimSwingWingMach2.Location = New System.Drawing.Point(12, 164)
        Me.lblAnimSwingWingMach2.Name = "lblAnimSwingWingMach2"
        Me.lblAnimSwingWingMach2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach2.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach2.TabIndex = 122
        Me.lblAnimSwingWingMach2.Text = "Mach 2"
        '
        'lblAnimSwingWingMach2Val
        '
        Me.lblAnimSwingWingMach2Val.Location = New System.Drawing.Point(60, 164)
        Me.lblAnimSwingWingMach2Val.Name = "lblAnimSwingWingMach2Val"
        Me.lblAnimSwingWingMach2Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach2Val.TabIndex = 124
        Me.lblAnimSwingWingMach2Val.Text = "0.00"
        Me.lblAnimSwingWingMach2Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach2
        '
        Me.numAnimSwingWingMach2.Location = New System.Drawing.Point(96, 161)
        Me.numAnimSwingWingMach2.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach2.Name = "numAnimSwingWingMach2"
        Me.numAnimSwingWingMach2.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach2.TabIndex = 123
        Me.numAnimSwingWingMach2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingMach1
        '
        Me.txtAnimSwingWingMach1.Location = New System.Drawing.Point(243, 134)
        Me.txtAnimSwingWingMach1.Name = "txtAnimSwingWingMach1"
        Me.txtAnimSwingWingMach1.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingMach1.TabIndex = 121
        '
        'lblAnimSwingWingMach1
        '
        Me.lblAnimSwingWingMach1.Location = New System.Drawing.Point(12, 138)
        Me.lblAnimSwingWingMach1.Name = "lblAnimSwingWingMach1"
        Me.lblAnimSwingWingMach1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSwingWingMach1.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimSwingWingMach1.TabIndex = 118
        Me.lblAnimSwingWingMach1.Text = "Mach 1"
        '
        'lblAnimSwingWingMach1Val
        '
        Me.lblAnimSwingWingMach1Val.Location = New System.Drawing.Point(60, 138)
        Me.lblAnimSwingWingMach1Val.Name = "lblAnimSwingWingMach1Val"
        Me.lblAnimSwingWingMach1Val.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingMach1Val.TabIndex = 120
        Me.lblAnimSwingWingMach1Val.Text = "0.00"
        Me.lblAnimSwingWingMach1Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingMach1
        '
        Me.numAnimSwingWingMach1.Location = New System.Drawing.Point(96, 135)
        Me.numAnimSwingWingMach1.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numAnimSwingWingMach1.Name = "numAnimSwingWingMach1"
        Me.numAnimSwingWingMach1.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingMach1.TabIndex = 119
        Me.numAnimSwingWingMach1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimSwingWingStages
        '
        Me.txtAnimSwingWingStages.Location = New System.Drawing.Point(243, 45)
        Me.txtAnimSwingWingStages.Name = "txtAnimSwingWingStages"
        Me.txtAnimSwingWingStages.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSwingWingStages.TabIndex = 111
        '
        'AnimSwingWingStages
        '
        Me.AnimSwingWingStages.Location = New System.Drawing.Point(17, 47)
        Me.AnimSwingWingStages.Name = "AnimSwingWingStages"
        Me.AnimSwingWingStages.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AnimSwingWingStages.Size = New System.Drawing.Size(80, 14)
        Me.AnimSwingWingStages.TabIndex = 108
        Me.AnimSwingWingStages.Text = "Swing Stages"
        '
        'lblAnimSwingWingStagesVal
        '
        Me.lblAnimSwingWingStagesVal.Location = New System.Drawing.Point(103, 48)
        Me.lblAnimSwingWingStagesVal.Name = "lblAnimSwingWingStagesVal"
        Me.lblAnimSwingWingStagesVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSwingWingStagesVal.TabIndex = 110
        Me.lblAnimSwingWingStagesVal.Text = "0"
        Me.lblAnimSwingWingStagesVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSwingWingStages
        '
        Me.numAnimSwingWingStages.Location = New System.Drawing.Point(139, 46)
        Me.numAnimSwingWingStages.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numAnimSwingWingStages.Name = "numAnimSwingWingStages"
        Me.numAnimSwingWingStages.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSwingWingStages.TabIndex = 109
        Me.numAnimSwingWingStages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSwingWing
        '
        Me.txtSwingWing.Location = New System.Drawing.Point(243, 19)
        Me.txtSwingWing.Name = "txtSwingWing"
        Me.txtSwingWing.Size = New System.Drawing.Size(150, 20)
        Me.txtSwingWing.TabIndex = 104
        '
        'chbSwingWing
        '
        Me.chbSwingWing.AutoSize = True
        Me.chbSwingWing.Location = New System.Drawing.Point(4, 21)
        Me.chbSwingWing.Name = "chbSwingWing"
        Me.chbSwingWing.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbSwingWing.Size = New System.Drawing.Size(143, 17)
        Me.chbSwingWing.TabIndex = 103
        Me.chbSwingWing.Text = "Aircraft has a swing wing"
        Me.chbSwingWing.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblAnimWingFoldAngleInfo)
        Me.GroupBox1.Controls.Add(Me.txtAnimWingFoldRate)
        Me.GroupBox1.Controls.Add(Me.txtAnimWingFoldAngle)
        Me.GroupBox1.Controls.Add(Me.lblAnimWingFoldRateVal)
        Me.GroupBox1.Controls.Add(Me.numAnimWingFoldRate)
        Me.GroupBox1.Controls.Add(Me.lblAnimWingFoldRateInfo)
        Me.GroupBox1.Controls.Add(Me.lblAnimWingFoldRate)
        Me.GroupBox1.Controls.Add(Me.lblAnimWingFoldAngleVal)
        Me.GroupBox1.Controls.Add(Me.numAnimWingFoldAngle)
        Me.GroupBox1.Controls.Add(Me.lblAnimWingFoldAngle)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(3, 265)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 77)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Wing Fold"
        '
        'lblAnimWingFoldAngleInfo
        '
        Me.lblAnimWingFoldAngleInfo.Location = New System.Drawing.Point(159, 21)
        Me.lblAnimWingFoldAngleInfo.Name = "lblAnimWingFoldAngleInfo"
        Me.lblAnimWingFoldAngleInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblAnimWingFoldAngleInfo.TabIndex = 106
        Me.lblAnimWingFoldAngleInfo.Text = "deg"
        '
        'txtAnimWingFoldRate
        '
        Me.txtAnimWingFoldRate.Location = New System.Drawing.Point(208, 44)
        Me.txtAnimWingFoldRate.Name = "txtAnimWingFoldRate"
        Me.txtAnimWingFoldRate.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimWingFoldRate.TabIndex = 105
        '
        'txtAnimWingFoldAngle
        '
        Me.txtAnimWingFoldAngle.Location = New System.Drawing.Point(208, 18)
        Me.txtAnimWingFoldAngle.Name = "txtAnimWingFoldAngle"
        Me.txtAnimWingFoldAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimWingFoldAngle.TabIndex = 104
        '
        'lblAnimWingFoldRateVal
        '
        Me.lblAnimWingFoldRateVal.Location = New System.Drawing.Point(99, 47)
        Me.lblAnimWingFoldRateVal.Name = "lblAnimWingFoldRateVal"
        Me.lblAnimWingFoldRateVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFoldRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAnimWingFoldRateVal.TabIndex = 54
        Me.lblAnimWingFoldRateVal.Text = "0"
        '
        'numAnimWingFoldRate
        '
        Me.numAnimWingFoldRate.Location = New System.Drawing.Point(140, 45)
        Me.numAnimWingFoldRate.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.numAnimWingFoldRate.Name = "numAnimWingFoldRate"
        Me.numAnimWingFoldRate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWingFoldRate.TabIndex = 53
        Me.numAnimWingFoldRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimWingFoldRateInfo
        '
        Me.lblAnimWingFoldRateInfo.Location = New System.Drawing.Point(159, 48)
        Me.lblAnimWingFoldRateInfo.Name = "lblAnimWingFoldRateInfo"
        Me.lblAnimWingFoldRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblAnimWingFoldRateInfo.TabIndex = 52
        Me.lblAnimWingFoldRateInfo.Text = "deg/sec"
        '
        'lblAnimWingFoldRate
        '
        Me.lblAnimWingFoldRate.Location = New System.Drawing.Point(11, 47)
        Me.lblAnimWingFoldRate.Name = "lblAnimWingFoldRate"
        Me.lblAnimWingFoldRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFoldRate.Size = New System.Drawing.Size(87, 14)
        Me.lblAnimWingFoldRate.TabIndex = 51
        Me.lblAnimWingFoldRate.Text = "Wing Fold Rate"
        '
        'lblAnimWingFoldAngleVal
        '
        Me.lblAnimWingFoldAngleVal.Location = New System.Drawing.Point(99, 21)
        Me.lblAnimWingFoldAngleVal.Name = "lblAnimWingFoldAngleVal"
        Me.lblAnimWingFoldAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFoldAngleVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAnimWingFoldAngleVal.TabIndex = 50
        Me.lblAnimWingFoldAngleVal.Text = "0"
        '
        'numAnimWingFoldAngle
        '
        Me.numAnimWingFoldAngle.Location = New System.Drawing.Point(140, 19)
        Me.numAnimWingFoldAngle.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numAnimWingFoldAngle.Name = "numAnimWingFoldAngle"
        Me.numAnimWingFoldAngle.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWingFoldAngle.TabIndex = 49
        Me.numAnimWingFoldAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimWingFoldAngle
        '
        Me.lblAnimWingFoldAngle.Location = New System.Drawing.Point(11, 21)
        Me.lblAnimWingFoldAngle.Name = "lblAnimWingFoldAngle"
        Me.lblAnimWingFoldAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFoldAngle.Size = New System.Drawing.Size(87, 14)
        Me.lblAnimWingFoldAngle.TabIndex = 47
        Me.lblAnimWingFoldAngle.Text = "Wing Fold Angle"
        '
        'ttpFD
        '
        Me.ttpFD.IsBalloon = True
        '
        'cntFlightDynamics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpSwingWing)
        Me.Controls.Add(Me.grpTrim)
        Me.Controls.Add(Me.grpAdvancedFlightmodel)
        Me.Controls.Add(Me.grpControls)
        Me.Controls.Add(Me.grpBasic)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntFlightDynamics"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpTrim.ResumeLayout(False)
        Me.grpTrim.PerformLayout()
        CType(Me.numTrimDeadZonePercentage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPitchRudderTrimRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPitchAileronTrimRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPitchElevatorTrimRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdvancedFlightmodel.ResumeLayout(False)
        Me.grpAdvancedFlightmodel.PerformLayout()
        CType(Me.numAFMcriticalAOA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpControls.ResumeLayout(False)
        Me.grpControls.PerformLayout()
        CType(Me.numRudderRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRollCouple, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numElevRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimAileronRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numElevonMaxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAileronMaxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRudderMaxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBasic.ResumeLayout(False)
        Me.grpBasic.PerformLayout()
        CType(Me.numPitchMomentum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPitchGearGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numYawGearGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRollGearGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGearPitchFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPitchElasticity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numYawMomentum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRollMomentum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSwingWing.ResumeLayout(False)
        Me.grpSwingWing.PerformLayout()
        CType(Me.numAnimSwingWingRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingAngle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingMach1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSwingWingStages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numAnimWingFoldRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWingFoldAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
