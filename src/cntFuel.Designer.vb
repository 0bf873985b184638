Partial Class cntFuel
    Inherits System.Windows.Forms.UserControl

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpRefuelProbe = New System.Windows.Forms.GroupBox
        Me.chbAnimRefuelRate = New System.Windows.Forms.CheckBox
        Me.txtAnimRefuelRate = New System.Windows.Forms.TextBox
        Me.lblAnimRefuelRateVal = New System.Windows.Forms.Label
        Me.numAnimRefuelRate = New System.Windows.Forms.NumericUpDown
        Me.lblAnimRefuelRateInfo = New System.Windows.Forms.Label
        Me.chbAnimRefuelAngle = New System.Windows.Forms.CheckBox
        Me.txtAnimRefuelAngle = New System.Windows.Forms.TextBox
        Me.lblAnimRefuelAngleVal = New System.Windows.Forms.Label
        Me.numAnimRefuelAngle = New System.Windows.Forms.NumericUpDown
        Me.lblAnimRefuelAngleInfo = New System.Windows.Forms.Label
        Me.grpAirAirRefuel = New System.Windows.Forms.GroupBox
        Me.btnRefuelLocChange = New System.Windows.Forms.Button
        Me.chbIL78Factor = New System.Windows.Forms.CheckBox
        Me.txtReceiverRefuelServiceType = New System.Windows.Forms.TextBox
        Me.chbReceiverRefuelServiceType = New System.Windows.Forms.CheckBox
        Me.cboReceiverRefuelServiceType = New System.Windows.Forms.ComboBox
        Me.lblReceiverRefuelServiceTypeInfo = New System.Windows.Forms.Label
        Me.txtShortLeg = New System.Windows.Forms.TextBox
        Me.lblShortLegVal = New System.Windows.Forms.Label
        Me.numShortLeg = New System.Windows.Forms.NumericUpDown
        Me.lblShortLegInfo = New System.Windows.Forms.Label
        Me.lblShortLeg = New System.Windows.Forms.Label
        Me.txtLongLeg = New System.Windows.Forms.TextBox
        Me.lblLongLegVal = New System.Windows.Forms.Label
        Me.numLongLeg = New System.Windows.Forms.NumericUpDown
        Me.lblLongLegInfo = New System.Windows.Forms.Label
        Me.lblLongLeg = New System.Windows.Forms.Label
        Me.txtDesiredClosureFactor = New System.Windows.Forms.TextBox
        Me.lblDesiredClosureFactorVal = New System.Windows.Forms.Label
        Me.numDesiredClosureFactor = New System.Windows.Forms.NumericUpDown
        Me.lblDesiredClosureFactorInfo = New System.Windows.Forms.Label
        Me.lblDesiredClosureFactor = New System.Windows.Forms.Label
        Me.txtDecelDistance = New System.Windows.Forms.TextBox
        Me.lblDecelDistanceVal = New System.Windows.Forms.Label
        Me.numDecelDistance = New System.Windows.Forms.NumericUpDown
        Me.lblDecelDistanceInfo = New System.Windows.Forms.Label
        Me.lblDecelDistance = New System.Windows.Forms.Label
        Me.txtIL78Factor = New System.Windows.Forms.TextBox
        Me.lblIL78FactorVal = New System.Windows.Forms.Label
        Me.numIL78Factor = New System.Windows.Forms.NumericUpDown
        Me.lblIL78FactorInfo = New System.Windows.Forms.Label
        Me.lblFullTank = New System.Windows.Forms.Label
        Me.lblTimeToFillVal = New System.Windows.Forms.Label
        Me.lblTimeToFill = New System.Windows.Forms.Label
        Me.txtAIBoomDistance = New System.Windows.Forms.TextBox
        Me.lblAIBoomDistanceVal = New System.Windows.Forms.Label
        Me.lblAIBoomDistance = New System.Windows.Forms.Label
        Me.numAIBoomDistance = New System.Windows.Forms.NumericUpDown
        Me.lblAIBoomDistanceInfo = New System.Windows.Forms.Label
        Me.txtRefuelRate = New System.Windows.Forms.TextBox
        Me.lblRefuelRateVal = New System.Windows.Forms.Label
        Me.lblRefuelRate = New System.Windows.Forms.Label
        Me.numRefuelRate = New System.Windows.Forms.NumericUpDown
        Me.lblRefuelRateInfo = New System.Windows.Forms.Label
        Me.txtRefuelAltitude = New System.Windows.Forms.TextBox
        Me.lblRefuelAltitudeVal = New System.Windows.Forms.Label
        Me.lblRefuelAltitude = New System.Windows.Forms.Label
        Me.numRefuelAltitude = New System.Windows.Forms.NumericUpDown
        Me.lblRefuelAltitudeInfo = New System.Windows.Forms.Label
        Me.txtRefuelLocation = New System.Windows.Forms.TextBox
        Me.lblRefuelLocationX = New System.Windows.Forms.Label
        Me.txtRefuelSpeed = New System.Windows.Forms.TextBox
        Me.lblRefuelSpeedVal = New System.Windows.Forms.Label
        Me.lblRefuelSpeed = New System.Windows.Forms.Label
        Me.numRefuelSpeed = New System.Windows.Forms.NumericUpDown
        Me.lblRefuelSpeedInfo = New System.Windows.Forms.Label
        Me.lblRefuelLocationZVal = New System.Windows.Forms.Label
        Me.lblRefuelLocationYVal = New System.Windows.Forms.Label
        Me.lblRefuelLocationXVal = New System.Windows.Forms.Label
        Me.grpQuantity = New System.Windows.Forms.GroupBox
        Me.txtFuelWingExtRate = New System.Windows.Forms.TextBox
        Me.lblFuelWingExtRateVal = New System.Windows.Forms.Label
        Me.numFuelWingExtRate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelWingExtRateInfo = New System.Windows.Forms.Label
        Me.lblFuelWingExtRate = New System.Windows.Forms.Label
        Me.txtFuelClineRate = New System.Windows.Forms.TextBox
        Me.lblFuelClineRateVal = New System.Windows.Forms.Label
        Me.numFuelClineRate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelClineRateInfo = New System.Windows.Forms.Label
        Me.lblFuelClineRate = New System.Windows.Forms.Label
        Me.txtFuelWingFrRate = New System.Windows.Forms.TextBox
        Me.lblFuelWingFrRateVal = New System.Windows.Forms.Label
        Me.numFuelWingFrRate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelWingFrRateInfo = New System.Windows.Forms.Label
        Me.lblFuelWingFrRate = New System.Windows.Forms.Label
        Me.txtFuelWingAlRate = New System.Windows.Forms.TextBox
        Me.lblFuelWingAlRateVal = New System.Windows.Forms.Label
        Me.numFuelWingAlRate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelWingAlRateInfo = New System.Windows.Forms.Label
        Me.lblFuelWingAlRate = New System.Windows.Forms.Label
        Me.txtFuelAft1Rate = New System.Windows.Forms.TextBox
        Me.lblFuelAft1RateVal = New System.Windows.Forms.Label
        Me.numFuelAft1Rate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelAft1RateInfo = New System.Windows.Forms.Label
        Me.lblFuelAft1Rate = New System.Windows.Forms.Label
        Me.txtFuelFwd2Rate = New System.Windows.Forms.TextBox
        Me.lblFuelFwd2RateVal = New System.Windows.Forms.Label
        Me.numFuelFwd2Rate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFwd2RateInfo = New System.Windows.Forms.Label
        Me.lblFuelFwd2Rate = New System.Windows.Forms.Label
        Me.txtFuelFwd1Rate = New System.Windows.Forms.TextBox
        Me.lblFuelFwd1RateVal = New System.Windows.Forms.Label
        Me.numFuelFwd1Rate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFwd1RateInfo = New System.Windows.Forms.Label
        Me.lblFuelFwd1Rate = New System.Windows.Forms.Label
        Me.txtFuelAftResRate = New System.Windows.Forms.TextBox
        Me.lblFuelAftResRateVal = New System.Windows.Forms.Label
        Me.numFuelAftResRate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelAftResRateInfo = New System.Windows.Forms.Label
        Me.lblFuelAftResRate = New System.Windows.Forms.Label
        Me.txtFuelFwdResRate = New System.Windows.Forms.TextBox
        Me.lblFuelFwdResRateVal = New System.Windows.Forms.Label
        Me.numFuelFwdResRate = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFwdResRateInfo = New System.Windows.Forms.Label
        Me.lblFuelFwdResRate = New System.Windows.Forms.Label
        Me.grpMinimum = New System.Windows.Forms.GroupBox
        Me.numFuelMinFwd = New System.Windows.Forms.NumericUpDown
        Me.txtFuelMinAft = New System.Windows.Forms.TextBox
        Me.lblFuelMinFwd = New System.Windows.Forms.Label
        Me.lblFuelMinAftVal = New System.Windows.Forms.Label
        Me.lblFuelMinFwdInfo = New System.Windows.Forms.Label
        Me.numFuelMinAft = New System.Windows.Forms.NumericUpDown
        Me.lblFuelMinFwdVal = New System.Windows.Forms.Label
        Me.lblFuelMinAftInfo = New System.Windows.Forms.Label
        Me.txtFuelMinFwd = New System.Windows.Forms.TextBox
        Me.lblFuelMinAft = New System.Windows.Forms.Label
        Me.lblFuelTotalVal = New System.Windows.Forms.Label
        Me.lblFuelTotalInfo = New System.Windows.Forms.Label
        Me.txtFuelTotal = New System.Windows.Forms.Label
        Me.txtFuelWingFr = New System.Windows.Forms.TextBox
        Me.lblFuelWingFrVal = New System.Windows.Forms.Label
        Me.numFuelWingFr = New System.Windows.Forms.NumericUpDown
        Me.lblFuelWingFrInfo = New System.Windows.Forms.Label
        Me.lblFuelWingFr = New System.Windows.Forms.Label
        Me.txtFuelWingAl = New System.Windows.Forms.TextBox
        Me.lblFuelWingAlVal = New System.Windows.Forms.Label
        Me.numFuelWingAl = New System.Windows.Forms.NumericUpDown
        Me.lblFuelWingAlInfo = New System.Windows.Forms.Label
        Me.lblFuelWingAl = New System.Windows.Forms.Label
        Me.txtFuelAft1 = New System.Windows.Forms.TextBox
        Me.lblFuelAft1Val = New System.Windows.Forms.Label
        Me.numFuelAft1 = New System.Windows.Forms.NumericUpDown
        Me.lblFuelAft1Info = New System.Windows.Forms.Label
        Me.lblFuelAft1 = New System.Windows.Forms.Label
        Me.txtFuelFwd2 = New System.Windows.Forms.TextBox
        Me.lblFuelFwd2Val = New System.Windows.Forms.Label
        Me.numFuelFwd2 = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFwd2Info = New System.Windows.Forms.Label
        Me.lblFuelFwd2 = New System.Windows.Forms.Label
        Me.txtFuelFwd1 = New System.Windows.Forms.TextBox
        Me.lblFuelFwd1Val = New System.Windows.Forms.Label
        Me.numFuelFwd1 = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFwd1Info = New System.Windows.Forms.Label
        Me.lblFuelFwd1 = New System.Windows.Forms.Label
        Me.txtFuelAftRes = New System.Windows.Forms.TextBox
        Me.lblFuelAftResVal = New System.Windows.Forms.Label
        Me.numFuelAftRes = New System.Windows.Forms.NumericUpDown
        Me.lblFuelAftResInfo = New System.Windows.Forms.Label
        Me.lblFuelAftRes = New System.Windows.Forms.Label
        Me.txtFuelFwdRes = New System.Windows.Forms.TextBox
        Me.lblFuelFwdResVal = New System.Windows.Forms.Label
        Me.numFuelFwdRes = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFwdResInfo = New System.Windows.Forms.Label
        Me.lblFuelFwdRes = New System.Windows.Forms.Label
        Me.grpFuelFlow = New System.Windows.Forms.GroupBox
        Me.txtFuelGaugeMultiplier = New System.Windows.Forms.TextBox
        Me.lblFuelGaugeMultiplierVal = New System.Windows.Forms.Label
        Me.numFuelGaugeMultiplier = New System.Windows.Forms.NumericUpDown
        Me.lblFuelGaugeMultiplierInfo = New System.Windows.Forms.Label
        Me.lblFuelGaugeMultiplier = New System.Windows.Forms.Label
        Me.txtMinFuelFlow = New System.Windows.Forms.TextBox
        Me.lblMinFuelFlowVal = New System.Windows.Forms.Label
        Me.numMinFuelFlow = New System.Windows.Forms.NumericUpDown
        Me.lblMinFuelFlowInfo = New System.Windows.Forms.Label
        Me.lblMinFuelFlow = New System.Windows.Forms.Label
        Me.txtFuelFlowFactorAb = New System.Windows.Forms.TextBox
        Me.lblFuelFlowFactorAbVal = New System.Windows.Forms.Label
        Me.numFuelFlowFactorAb = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFlowFactorAbInfo = New System.Windows.Forms.Label
        Me.lblFuelFlowFactorAb = New System.Windows.Forms.Label
        Me.txtFuelFlowFactorNormal = New System.Windows.Forms.TextBox
        Me.lblFuelFlowFactorNormalVal = New System.Windows.Forms.Label
        Me.numFuelFlowFactorNormal = New System.Windows.Forms.NumericUpDown
        Me.lblFuelFlowFactorNormalInfo = New System.Windows.Forms.Label
        Me.lblFuelFlowFactorNormal = New System.Windows.Forms.Label
        Me.grpTanker = New System.Windows.Forms.GroupBox
        Me.btnDrogueLocChange = New System.Windows.Forms.Button
        Me.btnBoomLocChange = New System.Windows.Forms.Button
        Me.txtTankerRefuelServiceType = New System.Windows.Forms.TextBox
        Me.chbTankerRefuelServiceType = New System.Windows.Forms.CheckBox
        Me.cboTankerRefuelServiceType = New System.Windows.Forms.ComboBox
        Me.lblTankerRefuelServiceTypeInfo = New System.Windows.Forms.Label
        Me.txtRefuelFMRollRateFactor = New System.Windows.Forms.TextBox
        Me.lblRefuelFMRollRateFactorVal = New System.Windows.Forms.Label
        Me.lblRefuelFMRollRateFactor = New System.Windows.Forms.Label
        Me.numRefuelFMRollRateFactor = New System.Windows.Forms.NumericUpDown
        Me.lblRefuelFMRollRateFactorInfo = New System.Windows.Forms.Label
        Me.txtActiveDrogue = New System.Windows.Forms.TextBox
        Me.lblActiveDrogueVal = New System.Windows.Forms.Label
        Me.lblActiveDrogue = New System.Windows.Forms.Label
        Me.numActiveDrogue = New System.Windows.Forms.NumericUpDown
        Me.lblActiveDrogueInfo = New System.Windows.Forms.Label
        Me.txtBoomStoredAngle = New System.Windows.Forms.TextBox
        Me.lblBoomStoredAngleVal = New System.Windows.Forms.Label
        Me.lblBoomStoredAngle = New System.Windows.Forms.Label
        Me.numBoomStoredAngle = New System.Windows.Forms.NumericUpDown
        Me.lblBoomStoredAngleInfo = New System.Windows.Forms.Label
        Me.txtDrogueExt = New System.Windows.Forms.TextBox
        Me.lblDrogueExtVal = New System.Windows.Forms.Label
        Me.lblDrogueExt = New System.Windows.Forms.Label
        Me.numDrogueExt = New System.Windows.Forms.NumericUpDown
        Me.lblDrogueExtInfo = New System.Windows.Forms.Label
        Me.txtDrogueRFPos = New System.Windows.Forms.TextBox
        Me.lblDrogueRFPos = New System.Windows.Forms.Label
        Me.txtnDrogues = New System.Windows.Forms.TextBox
        Me.lblnDroguesVal = New System.Windows.Forms.Label
        Me.lblnDrogues = New System.Windows.Forms.Label
        Me.numnDrogues = New System.Windows.Forms.NumericUpDown
        Me.lblnDroguesInfo = New System.Windows.Forms.Label
        Me.txtBoomRFPos = New System.Windows.Forms.TextBox
        Me.lblBoomRFPosX = New System.Windows.Forms.Label
        Me.chbAcIsTanker = New System.Windows.Forms.CheckBox
        Me.txtnBooms = New System.Windows.Forms.TextBox
        Me.lblnBoomsVal = New System.Windows.Forms.Label
        Me.lblnBooms = New System.Windows.Forms.Label
        Me.numnBooms = New System.Windows.Forms.NumericUpDown
        Me.lblnBoomsInfo = New System.Windows.Forms.Label
        Me.lblBoomRFPosZVal = New System.Windows.Forms.Label
        Me.lblBoomRFPosYVal = New System.Windows.Forms.Label
        Me.lblBoomRFPosXVal = New System.Windows.Forms.Label
        Me.lblDrogueRFPosZVal = New System.Windows.Forms.Label
        Me.lblDrogueRFPosYVal = New System.Windows.Forms.Label
        Me.lblDrogueRFPosXVal = New System.Windows.Forms.Label
        Me.ttpFuel = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpRefuelProbe.SuspendLayout()
        CType(Me.numAnimRefuelRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimRefuelAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAirAirRefuel.SuspendLayout()
        CType(Me.numShortLeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLongLeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesiredClosureFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDecelDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIL78Factor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAIBoomDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRefuelRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRefuelAltitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRefuelSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpQuantity.SuspendLayout()
        CType(Me.numFuelWingExtRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelClineRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelWingFrRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelWingAlRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelAft1Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFwd2Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFwd1Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelAftResRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFwdResRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMinimum.SuspendLayout()
        CType(Me.numFuelMinFwd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelMinAft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelWingFr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelWingAl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelAft1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFwd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFwd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelAftRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFwdRes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFuelFlow.SuspendLayout()
        CType(Me.numFuelGaugeMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinFuelFlow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFlowFactorAb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelFlowFactorNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTanker.SuspendLayout()
        CType(Me.numRefuelFMRollRateFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numActiveDrogue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBoomStoredAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDrogueExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numnDrogues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numnBooms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpRefuelProbe
        '
        Me.grpRefuelProbe.Controls.Add(Me.chbAnimRefuelRate)
        Me.grpRefuelProbe.Controls.Add(Me.txtAnimRefuelRate)
        Me.grpRefuelProbe.Controls.Add(Me.lblAnimRefuelRateVal)
        Me.grpRefuelProbe.Controls.Add(Me.numAnimRefuelRate)
        Me.grpRefuelProbe.Controls.Add(Me.lblAnimRefuelRateInfo)
        Me.grpRefuelProbe.Controls.Add(Me.chbAnimRefuelAngle)
        Me.grpRefuelProbe.Controls.Add(Me.txtAnimRefuelAngle)
        Me.grpRefuelProbe.Controls.Add(Me.lblAnimRefuelAngleVal)
        Me.grpRefuelProbe.Controls.Add(Me.numAnimRefuelAngle)
        Me.grpRefuelProbe.Controls.Add(Me.lblAnimRefuelAngleInfo)
        Me.grpRefuelProbe.ForeColor = System.Drawing.Color.Black
        Me.grpRefuelProbe.Location = New System.Drawing.Point(813, 344)
        Me.grpRefuelProbe.Name = "grpRefuelProbe"
        Me.grpRefuelProbe.Size = New System.Drawing.Size(410, 74)
        Me.grpRefuelProbe.TabIndex = 154
        Me.grpRefuelProbe.TabStop = False
        Me.grpRefuelProbe.Text = "Refuel Probe"
        '
        'chbAnimRefuelRate
        '
        Me.chbAnimRefuelRate.AutoSize = True
        Me.chbAnimRefuelRate.Location = New System.Drawing.Point(25, 46)
        Me.chbAnimRefuelRate.Name = "chbAnimRefuelRate"
        Me.chbAnimRefuelRate.Size = New System.Drawing.Size(114, 17)
        Me.chbAnimRefuelRate.TabIndex = 159
        Me.chbAnimRefuelRate.Text = "Refuel Probe Rate"
        Me.chbAnimRefuelRate.UseVisualStyleBackColor = True
        '
        'txtAnimRefuelRate
        '
        Me.txtAnimRefuelRate.Location = New System.Drawing.Point(254, 45)
        Me.txtAnimRefuelRate.Name = "txtAnimRefuelRate"
        Me.txtAnimRefuelRate.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimRefuelRate.TabIndex = 163
        '
        'lblAnimRefuelRateVal
        '
        Me.lblAnimRefuelRateVal.Location = New System.Drawing.Point(142, 48)
        Me.lblAnimRefuelRateVal.Name = "lblAnimRefuelRateVal"
        Me.lblAnimRefuelRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimRefuelRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAnimRefuelRateVal.TabIndex = 162
        Me.lblAnimRefuelRateVal.Text = "0.0"
        Me.lblAnimRefuelRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimRefuelRate
        '
        Me.numAnimRefuelRate.Location = New System.Drawing.Point(183, 45)
        Me.numAnimRefuelRate.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numAnimRefuelRate.Name = "numAnimRefuelRate"
        Me.numAnimRefuelRate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimRefuelRate.TabIndex = 161
        Me.numAnimRefuelRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimRefuelRateInfo
        '
        Me.lblAnimRefuelRateInfo.Location = New System.Drawing.Point(202, 48)
        Me.lblAnimRefuelRateInfo.Name = "lblAnimRefuelRateInfo"
        Me.lblAnimRefuelRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblAnimRefuelRateInfo.TabIndex = 160
        Me.lblAnimRefuelRateInfo.Text = "deg/sec"
        '
        'chbAnimRefuelAngle
        '
        Me.chbAnimRefuelAngle.AutoSize = True
        Me.chbAnimRefuelAngle.Location = New System.Drawing.Point(25, 20)
        Me.chbAnimRefuelAngle.Name = "chbAnimRefuelAngle"
        Me.chbAnimRefuelAngle.Size = New System.Drawing.Size(118, 17)
        Me.chbAnimRefuelAngle.TabIndex = 154
        Me.chbAnimRefuelAngle.Text = "Refuel Probe Angle"
        Me.chbAnimRefuelAngle.UseVisualStyleBackColor = True
        '
        'txtAnimRefuelAngle
        '
        Me.txtAnimRefuelAngle.Location = New System.Drawing.Point(254, 19)
        Me.txtAnimRefuelAngle.Name = "txtAnimRefuelAngle"
        Me.txtAnimRefuelAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimRefuelAngle.TabIndex = 158
        '
        'lblAnimRefuelAngleVal
        '
        Me.lblAnimRefuelAngleVal.Location = New System.Drawing.Point(142, 22)
        Me.lblAnimRefuelAngleVal.Name = "lblAnimRefuelAngleVal"
        Me.lblAnimRefuelAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimRefuelAngleVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAnimRefuelAngleVal.TabIndex = 157
        Me.lblAnimRefuelAngleVal.Text = "0.0"
        Me.lblAnimRefuelAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimRefuelAngle
        '
        Me.numAnimRefuelAngle.Location = New System.Drawing.Point(183, 19)
        Me.numAnimRefuelAngle.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numAnimRefuelAngle.Name = "numAnimRefuelAngle"
        Me.numAnimRefuelAngle.Size = New System.Drawing.Size(18, 20)
        Me.numAnimRefuelAngle.TabIndex = 156
        Me.numAnimRefuelAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimRefuelAngleInfo
        '
        Me.lblAnimRefuelAngleInfo.Location = New System.Drawing.Point(202, 22)
        Me.lblAnimRefuelAngleInfo.Name = "lblAnimRefuelAngleInfo"
        Me.lblAnimRefuelAngleInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblAnimRefuelAngleInfo.TabIndex = 155
        Me.lblAnimRefuelAngleInfo.Text = "deg"
        '
        'grpAirAirRefuel
        '
        Me.grpAirAirRefuel.Controls.Add(Me.btnRefuelLocChange)
        Me.grpAirAirRefuel.Controls.Add(Me.chbIL78Factor)
        Me.grpAirAirRefuel.Controls.Add(Me.txtReceiverRefuelServiceType)
        Me.grpAirAirRefuel.Controls.Add(Me.chbReceiverRefuelServiceType)
        Me.grpAirAirRefuel.Controls.Add(Me.cboReceiverRefuelServiceType)
        Me.grpAirAirRefuel.Controls.Add(Me.lblReceiverRefuelServiceTypeInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.txtShortLeg)
        Me.grpAirAirRefuel.Controls.Add(Me.lblShortLegVal)
        Me.grpAirAirRefuel.Controls.Add(Me.numShortLeg)
        Me.grpAirAirRefuel.Controls.Add(Me.lblShortLegInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.lblShortLeg)
        Me.grpAirAirRefuel.Controls.Add(Me.txtLongLeg)
        Me.grpAirAirRefuel.Controls.Add(Me.lblLongLegVal)
        Me.grpAirAirRefuel.Controls.Add(Me.numLongLeg)
        Me.grpAirAirRefuel.Controls.Add(Me.lblLongLegInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.lblLongLeg)
        Me.grpAirAirRefuel.Controls.Add(Me.txtDesiredClosureFactor)
        Me.grpAirAirRefuel.Controls.Add(Me.lblDesiredClosureFactorVal)
        Me.grpAirAirRefuel.Controls.Add(Me.numDesiredClosureFactor)
        Me.grpAirAirRefuel.Controls.Add(Me.lblDesiredClosureFactorInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.lblDesiredClosureFactor)
        Me.grpAirAirRefuel.Controls.Add(Me.txtDecelDistance)
        Me.grpAirAirRefuel.Controls.Add(Me.lblDecelDistanceVal)
        Me.grpAirAirRefuel.Controls.Add(Me.numDecelDistance)
        Me.grpAirAirRefuel.Controls.Add(Me.lblDecelDistanceInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.lblDecelDistance)
        Me.grpAirAirRefuel.Controls.Add(Me.txtIL78Factor)
        Me.grpAirAirRefuel.Controls.Add(Me.lblIL78FactorVal)
        Me.grpAirAirRefuel.Controls.Add(Me.numIL78Factor)
        Me.grpAirAirRefuel.Controls.Add(Me.lblIL78FactorInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.lblFullTank)
        Me.grpAirAirRefuel.Controls.Add(Me.lblTimeToFillVal)
        Me.grpAirAirRefuel.Controls.Add(Me.lblTimeToFill)
        Me.grpAirAirRefuel.Controls.Add(Me.txtAIBoomDistance)
        Me.grpAirAirRefuel.Controls.Add(Me.lblAIBoomDistanceVal)
        Me.grpAirAirRefuel.Controls.Add(Me.lblAIBoomDistance)
        Me.grpAirAirRefuel.Controls.Add(Me.numAIBoomDistance)
        Me.grpAirAirRefuel.Controls.Add(Me.lblAIBoomDistanceInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.txtRefuelRate)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelRateVal)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelRate)
        Me.grpAirAirRefuel.Controls.Add(Me.numRefuelRate)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelRateInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.txtRefuelAltitude)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelAltitudeVal)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelAltitude)
        Me.grpAirAirRefuel.Controls.Add(Me.numRefuelAltitude)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelAltitudeInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.txtRefuelLocation)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelLocationX)
        Me.grpAirAirRefuel.Controls.Add(Me.txtRefuelSpeed)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelSpeedVal)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelSpeed)
        Me.grpAirAirRefuel.Controls.Add(Me.numRefuelSpeed)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelSpeedInfo)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelLocationZVal)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelLocationYVal)
        Me.grpAirAirRefuel.Controls.Add(Me.lblRefuelLocationXVal)
        Me.grpAirAirRefuel.ForeColor = System.Drawing.Color.Black
        Me.grpAirAirRefuel.Location = New System.Drawing.Point(399, 3)
        Me.grpAirAirRefuel.Name = "grpAirAirRefuel"
        Me.grpAirAirRefuel.Size = New System.Drawing.Size(410, 335)
        Me.grpAirAirRefuel.TabIndex = 152
        Me.grpAirAirRefuel.TabStop = False
        Me.grpAirAirRefuel.Text = "Air to Air Refuel"
        '
        'btnRefuelLocChange
        '
        Me.btnRefuelLocChange.Location = New System.Drawing.Point(272, 14)
        Me.btnRefuelLocChange.Name = "btnRefuelLocChange"
        Me.btnRefuelLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnRefuelLocChange.TabIndex = 181
        Me.btnRefuelLocChange.Text = "Change"
        Me.btnRefuelLocChange.UseVisualStyleBackColor = True
        '
        'chbIL78Factor
        '
        Me.chbIL78Factor.AutoSize = True
        Me.chbIL78Factor.Location = New System.Drawing.Point(25, 301)
        Me.chbIL78Factor.Name = "chbIL78Factor"
        Me.chbIL78Factor.Size = New System.Drawing.Size(128, 18)
        Me.chbIL78Factor.TabIndex = 3
        Me.chbIL78Factor.Text = "IL78 Fact (not in use)"
        Me.chbIL78Factor.UseVisualStyleBackColor = True
        '
        'txtReceiverRefuelServiceType
        '
        Me.txtReceiverRefuelServiceType.Location = New System.Drawing.Point(254, 272)
        Me.txtReceiverRefuelServiceType.Name = "txtReceiverRefuelServiceType"
        Me.txtReceiverRefuelServiceType.Size = New System.Drawing.Size(150, 20)
        Me.txtReceiverRefuelServiceType.TabIndex = 180
        '
        'chbReceiverRefuelServiceType
        '
        Me.chbReceiverRefuelServiceType.AutoSize = True
        Me.chbReceiverRefuelServiceType.Location = New System.Drawing.Point(25, 274)
        Me.chbReceiverRefuelServiceType.Name = "chbReceiverRefuelServiceType"
        Me.chbReceiverRefuelServiceType.Size = New System.Drawing.Size(90, 18)
        Me.chbReceiverRefuelServiceType.TabIndex = 179
        Me.chbReceiverRefuelServiceType.Text = "Service Type"
        Me.chbReceiverRefuelServiceType.UseVisualStyleBackColor = True
        '
        'cboReceiverRefuelServiceType
        '
        Me.cboReceiverRefuelServiceType.FormattingEnabled = True
        Me.cboReceiverRefuelServiceType.Items.AddRange(New Object() {"NONE", "BOOM", "DROGUE"})
        Me.cboReceiverRefuelServiceType.Location = New System.Drawing.Point(132, 272)
        Me.cboReceiverRefuelServiceType.Name = "cboReceiverRefuelServiceType"
        Me.cboReceiverRefuelServiceType.Size = New System.Drawing.Size(69, 22)
        Me.cboReceiverRefuelServiceType.TabIndex = 177
        '
        'lblReceiverRefuelServiceTypeInfo
        '
        Me.lblReceiverRefuelServiceTypeInfo.AutoSize = True
        Me.lblReceiverRefuelServiceTypeInfo.Location = New System.Drawing.Point(203, 276)
        Me.lblReceiverRefuelServiceTypeInfo.Name = "lblReceiverRefuelServiceTypeInfo"
        Me.lblReceiverRefuelServiceTypeInfo.Size = New System.Drawing.Size(10, 14)
        Me.lblReceiverRefuelServiceTypeInfo.TabIndex = 178
        Me.lblReceiverRefuelServiceTypeInfo.Text = "."
        '
        'txtShortLeg
        '
        Me.txtShortLeg.Location = New System.Drawing.Point(254, 245)
        Me.txtShortLeg.Name = "txtShortLeg"
        Me.txtShortLeg.Size = New System.Drawing.Size(150, 20)
        Me.txtShortLeg.TabIndex = 173
        '
        'lblShortLegVal
        '
        Me.lblShortLegVal.Location = New System.Drawing.Point(152, 249)
        Me.lblShortLegVal.Name = "lblShortLegVal"
        Me.lblShortLegVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShortLegVal.Size = New System.Drawing.Size(30, 13)
        Me.lblShortLegVal.TabIndex = 172
        Me.lblShortLegVal.Text = "0"
        Me.lblShortLegVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numShortLeg
        '
        Me.numShortLeg.Location = New System.Drawing.Point(183, 246)
        Me.numShortLeg.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numShortLeg.Name = "numShortLeg"
        Me.numShortLeg.Size = New System.Drawing.Size(18, 20)
        Me.numShortLeg.TabIndex = 171
        Me.numShortLeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblShortLegInfo
        '
        Me.lblShortLegInfo.Location = New System.Drawing.Point(202, 249)
        Me.lblShortLegInfo.Name = "lblShortLegInfo"
        Me.lblShortLegInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblShortLegInfo.TabIndex = 170
        Me.lblShortLegInfo.Text = "nm"
        '
        'lblShortLeg
        '
        Me.lblShortLeg.Location = New System.Drawing.Point(28, 249)
        Me.lblShortLeg.Name = "lblShortLeg"
        Me.lblShortLeg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblShortLeg.Size = New System.Drawing.Size(111, 14)
        Me.lblShortLeg.TabIndex = 169
        Me.lblShortLeg.Text = "Tanker Short Leg"
        '
        'txtLongLeg
        '
        Me.txtLongLeg.Location = New System.Drawing.Point(254, 219)
        Me.txtLongLeg.Name = "txtLongLeg"
        Me.txtLongLeg.Size = New System.Drawing.Size(150, 20)
        Me.txtLongLeg.TabIndex = 168
        '
        'lblLongLegVal
        '
        Me.lblLongLegVal.Location = New System.Drawing.Point(152, 223)
        Me.lblLongLegVal.Name = "lblLongLegVal"
        Me.lblLongLegVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLongLegVal.Size = New System.Drawing.Size(30, 13)
        Me.lblLongLegVal.TabIndex = 167
        Me.lblLongLegVal.Text = "0"
        Me.lblLongLegVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numLongLeg
        '
        Me.numLongLeg.Location = New System.Drawing.Point(183, 220)
        Me.numLongLeg.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numLongLeg.Name = "numLongLeg"
        Me.numLongLeg.Size = New System.Drawing.Size(18, 20)
        Me.numLongLeg.TabIndex = 166
        Me.numLongLeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLongLegInfo
        '
        Me.lblLongLegInfo.Location = New System.Drawing.Point(202, 223)
        Me.lblLongLegInfo.Name = "lblLongLegInfo"
        Me.lblLongLegInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblLongLegInfo.TabIndex = 165
        Me.lblLongLegInfo.Text = "nm"
        '
        'lblLongLeg
        '
        Me.lblLongLeg.Location = New System.Drawing.Point(25, 223)
        Me.lblLongLeg.Name = "lblLongLeg"
        Me.lblLongLeg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLongLeg.Size = New System.Drawing.Size(114, 14)
        Me.lblLongLeg.TabIndex = 164
        Me.lblLongLeg.Text = "Tanker Long Leg"
        '
        'txtDesiredClosureFactor
        '
        Me.txtDesiredClosureFactor.Location = New System.Drawing.Point(254, 194)
        Me.txtDesiredClosureFactor.Name = "txtDesiredClosureFactor"
        Me.txtDesiredClosureFactor.Size = New System.Drawing.Size(150, 20)
        Me.txtDesiredClosureFactor.TabIndex = 163
        '
        'lblDesiredClosureFactorVal
        '
        Me.lblDesiredClosureFactorVal.Location = New System.Drawing.Point(140, 197)
        Me.lblDesiredClosureFactorVal.Name = "lblDesiredClosureFactorVal"
        Me.lblDesiredClosureFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDesiredClosureFactorVal.Size = New System.Drawing.Size(42, 13)
        Me.lblDesiredClosureFactorVal.TabIndex = 162
        Me.lblDesiredClosureFactorVal.Text = "0.00"
        Me.lblDesiredClosureFactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numDesiredClosureFactor
        '
        Me.numDesiredClosureFactor.Location = New System.Drawing.Point(183, 194)
        Me.numDesiredClosureFactor.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numDesiredClosureFactor.Name = "numDesiredClosureFactor"
        Me.numDesiredClosureFactor.Size = New System.Drawing.Size(18, 20)
        Me.numDesiredClosureFactor.TabIndex = 161
        Me.numDesiredClosureFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDesiredClosureFactorInfo
        '
        Me.lblDesiredClosureFactorInfo.Location = New System.Drawing.Point(202, 197)
        Me.lblDesiredClosureFactorInfo.Name = "lblDesiredClosureFactorInfo"
        Me.lblDesiredClosureFactorInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblDesiredClosureFactorInfo.TabIndex = 160
        Me.lblDesiredClosureFactorInfo.Text = "feet"
        '
        'lblDesiredClosureFactor
        '
        Me.lblDesiredClosureFactor.Location = New System.Drawing.Point(17, 196)
        Me.lblDesiredClosureFactor.Name = "lblDesiredClosureFactor"
        Me.lblDesiredClosureFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDesiredClosureFactor.Size = New System.Drawing.Size(122, 14)
        Me.lblDesiredClosureFactor.TabIndex = 159
        Me.lblDesiredClosureFactor.Text = "Desired Closure Factor"
        '
        'txtDecelDistance
        '
        Me.txtDecelDistance.Location = New System.Drawing.Point(254, 168)
        Me.txtDecelDistance.Name = "txtDecelDistance"
        Me.txtDecelDistance.Size = New System.Drawing.Size(150, 20)
        Me.txtDecelDistance.TabIndex = 158
        '
        'lblDecelDistanceVal
        '
        Me.lblDecelDistanceVal.Location = New System.Drawing.Point(140, 171)
        Me.lblDecelDistanceVal.Name = "lblDecelDistanceVal"
        Me.lblDecelDistanceVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDecelDistanceVal.Size = New System.Drawing.Size(42, 13)
        Me.lblDecelDistanceVal.TabIndex = 157
        Me.lblDecelDistanceVal.Text = "0"
        Me.lblDecelDistanceVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numDecelDistance
        '
        Me.numDecelDistance.Location = New System.Drawing.Point(183, 168)
        Me.numDecelDistance.Name = "numDecelDistance"
        Me.numDecelDistance.Size = New System.Drawing.Size(18, 20)
        Me.numDecelDistance.TabIndex = 156
        Me.numDecelDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDecelDistanceInfo
        '
        Me.lblDecelDistanceInfo.Location = New System.Drawing.Point(202, 171)
        Me.lblDecelDistanceInfo.Name = "lblDecelDistanceInfo"
        Me.lblDecelDistanceInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblDecelDistanceInfo.TabIndex = 155
        Me.lblDecelDistanceInfo.Text = "feet"
        '
        'lblDecelDistance
        '
        Me.lblDecelDistance.Location = New System.Drawing.Point(17, 170)
        Me.lblDecelDistance.Name = "lblDecelDistance"
        Me.lblDecelDistance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDecelDistance.Size = New System.Drawing.Size(122, 14)
        Me.lblDecelDistance.TabIndex = 154
        Me.lblDecelDistance.Text = "Decel Distance"
        '
        'txtIL78Factor
        '
        Me.txtIL78Factor.Location = New System.Drawing.Point(254, 300)
        Me.txtIL78Factor.Name = "txtIL78Factor"
        Me.txtIL78Factor.Size = New System.Drawing.Size(150, 20)
        Me.txtIL78Factor.TabIndex = 153
        '
        'lblIL78FactorVal
        '
        Me.lblIL78FactorVal.Location = New System.Drawing.Point(142, 303)
        Me.lblIL78FactorVal.Name = "lblIL78FactorVal"
        Me.lblIL78FactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIL78FactorVal.Size = New System.Drawing.Size(40, 13)
        Me.lblIL78FactorVal.TabIndex = 152
        Me.lblIL78FactorVal.Text = "0"
        Me.lblIL78FactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numIL78Factor
        '
        Me.numIL78Factor.Location = New System.Drawing.Point(183, 300)
        Me.numIL78Factor.Name = "numIL78Factor"
        Me.numIL78Factor.Size = New System.Drawing.Size(18, 20)
        Me.numIL78Factor.TabIndex = 151
        Me.numIL78Factor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numIL78Factor.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblIL78FactorInfo
        '
        Me.lblIL78FactorInfo.Location = New System.Drawing.Point(202, 303)
        Me.lblIL78FactorInfo.Name = "lblIL78FactorInfo"
        Me.lblIL78FactorInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblIL78FactorInfo.TabIndex = 150
        Me.lblIL78FactorInfo.Text = "feet"
        '
        'lblFullTank
        '
        Me.lblFullTank.Location = New System.Drawing.Point(254, 123)
        Me.lblFullTank.Name = "lblFullTank"
        Me.lblFullTank.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFullTank.Size = New System.Drawing.Size(123, 14)
        Me.lblFullTank.TabIndex = 147
        Me.lblFullTank.Text = "Total Fuel: "
        '
        'lblTimeToFillVal
        '
        Me.lblTimeToFillVal.Location = New System.Drawing.Point(137, 123)
        Me.lblTimeToFillVal.Name = "lblTimeToFillVal"
        Me.lblTimeToFillVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTimeToFillVal.Size = New System.Drawing.Size(120, 13)
        Me.lblTimeToFillVal.TabIndex = 146
        Me.lblTimeToFillVal.Text = "0"
        '
        'lblTimeToFill
        '
        Me.lblTimeToFill.Location = New System.Drawing.Point(16, 123)
        Me.lblTimeToFill.Name = "lblTimeToFill"
        Me.lblTimeToFill.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTimeToFill.Size = New System.Drawing.Size(123, 14)
        Me.lblTimeToFill.TabIndex = 145
        Me.lblTimeToFill.Text = "Time to fill complete tank"
        '
        'txtAIBoomDistance
        '
        Me.txtAIBoomDistance.Location = New System.Drawing.Point(254, 142)
        Me.txtAIBoomDistance.Name = "txtAIBoomDistance"
        Me.txtAIBoomDistance.Size = New System.Drawing.Size(150, 20)
        Me.txtAIBoomDistance.TabIndex = 144
        '
        'lblAIBoomDistanceVal
        '
        Me.lblAIBoomDistanceVal.Location = New System.Drawing.Point(142, 145)
        Me.lblAIBoomDistanceVal.Name = "lblAIBoomDistanceVal"
        Me.lblAIBoomDistanceVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAIBoomDistanceVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAIBoomDistanceVal.TabIndex = 143
        Me.lblAIBoomDistanceVal.Text = "0"
        Me.lblAIBoomDistanceVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAIBoomDistance
        '
        Me.lblAIBoomDistance.Location = New System.Drawing.Point(16, 145)
        Me.lblAIBoomDistance.Name = "lblAIBoomDistance"
        Me.lblAIBoomDistance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAIBoomDistance.Size = New System.Drawing.Size(123, 14)
        Me.lblAIBoomDistance.TabIndex = 140
        Me.lblAIBoomDistance.Text = "AI Boom Distance"
        '
        'numAIBoomDistance
        '
        Me.numAIBoomDistance.Location = New System.Drawing.Point(183, 142)
        Me.numAIBoomDistance.Name = "numAIBoomDistance"
        Me.numAIBoomDistance.Size = New System.Drawing.Size(18, 20)
        Me.numAIBoomDistance.TabIndex = 142
        Me.numAIBoomDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numAIBoomDistance.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblAIBoomDistanceInfo
        '
        Me.lblAIBoomDistanceInfo.Location = New System.Drawing.Point(202, 145)
        Me.lblAIBoomDistanceInfo.Name = "lblAIBoomDistanceInfo"
        Me.lblAIBoomDistanceInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblAIBoomDistanceInfo.TabIndex = 141
        Me.lblAIBoomDistanceInfo.Text = "feet"
        '
        'txtRefuelRate
        '
        Me.txtRefuelRate.Location = New System.Drawing.Point(254, 97)
        Me.txtRefuelRate.Name = "txtRefuelRate"
        Me.txtRefuelRate.Size = New System.Drawing.Size(150, 20)
        Me.txtRefuelRate.TabIndex = 139
        '
        'lblRefuelRateVal
        '
        Me.lblRefuelRateVal.Location = New System.Drawing.Point(142, 100)
        Me.lblRefuelRateVal.Name = "lblRefuelRateVal"
        Me.lblRefuelRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRefuelRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRefuelRateVal.TabIndex = 138
        Me.lblRefuelRateVal.Text = "0"
        Me.lblRefuelRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRefuelRate
        '
        Me.lblRefuelRate.Location = New System.Drawing.Point(16, 100)
        Me.lblRefuelRate.Name = "lblRefuelRate"
        Me.lblRefuelRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRefuelRate.Size = New System.Drawing.Size(123, 14)
        Me.lblRefuelRate.TabIndex = 135
        Me.lblRefuelRate.Text = "Refuel Rate"
        '
        'numRefuelRate
        '
        Me.numRefuelRate.Location = New System.Drawing.Point(183, 97)
        Me.numRefuelRate.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numRefuelRate.Name = "numRefuelRate"
        Me.numRefuelRate.Size = New System.Drawing.Size(18, 20)
        Me.numRefuelRate.TabIndex = 137
        Me.numRefuelRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRefuelRate.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'lblRefuelRateInfo
        '
        Me.lblRefuelRateInfo.Location = New System.Drawing.Point(202, 100)
        Me.lblRefuelRateInfo.Name = "lblRefuelRateInfo"
        Me.lblRefuelRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRefuelRateInfo.TabIndex = 136
        Me.lblRefuelRateInfo.Text = "lbs/sec"
        '
        'txtRefuelAltitude
        '
        Me.txtRefuelAltitude.Location = New System.Drawing.Point(254, 71)
        Me.txtRefuelAltitude.Name = "txtRefuelAltitude"
        Me.txtRefuelAltitude.Size = New System.Drawing.Size(150, 20)
        Me.txtRefuelAltitude.TabIndex = 134
        '
        'lblRefuelAltitudeVal
        '
        Me.lblRefuelAltitudeVal.Location = New System.Drawing.Point(142, 74)
        Me.lblRefuelAltitudeVal.Name = "lblRefuelAltitudeVal"
        Me.lblRefuelAltitudeVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRefuelAltitudeVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRefuelAltitudeVal.TabIndex = 133
        Me.lblRefuelAltitudeVal.Text = "0"
        Me.lblRefuelAltitudeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRefuelAltitude
        '
        Me.lblRefuelAltitude.Location = New System.Drawing.Point(16, 74)
        Me.lblRefuelAltitude.Name = "lblRefuelAltitude"
        Me.lblRefuelAltitude.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRefuelAltitude.Size = New System.Drawing.Size(123, 14)
        Me.lblRefuelAltitude.TabIndex = 130
        Me.lblRefuelAltitude.Text = "Refuel Altitude"
        '
        'numRefuelAltitude
        '
        Me.numRefuelAltitude.Location = New System.Drawing.Point(183, 71)
        Me.numRefuelAltitude.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numRefuelAltitude.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numRefuelAltitude.Name = "numRefuelAltitude"
        Me.numRefuelAltitude.Size = New System.Drawing.Size(18, 20)
        Me.numRefuelAltitude.TabIndex = 132
        Me.numRefuelAltitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRefuelAltitude.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'lblRefuelAltitudeInfo
        '
        Me.lblRefuelAltitudeInfo.Location = New System.Drawing.Point(202, 74)
        Me.lblRefuelAltitudeInfo.Name = "lblRefuelAltitudeInfo"
        Me.lblRefuelAltitudeInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRefuelAltitudeInfo.TabIndex = 131
        Me.lblRefuelAltitudeInfo.Text = "feet"
        '
        'txtRefuelLocation
        '
        Me.txtRefuelLocation.Location = New System.Drawing.Point(301, 16)
        Me.txtRefuelLocation.Name = "txtRefuelLocation"
        Me.txtRefuelLocation.Size = New System.Drawing.Size(103, 20)
        Me.txtRefuelLocation.TabIndex = 129
        '
        'lblRefuelLocationX
        '
        Me.lblRefuelLocationX.Location = New System.Drawing.Point(16, 18)
        Me.lblRefuelLocationX.Name = "lblRefuelLocationX"
        Me.lblRefuelLocationX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRefuelLocationX.Size = New System.Drawing.Size(120, 14)
        Me.lblRefuelLocationX.TabIndex = 120
        Me.lblRefuelLocationX.Text = "Refuel Location X, Y, Z"
        '
        'txtRefuelSpeed
        '
        Me.txtRefuelSpeed.Location = New System.Drawing.Point(254, 45)
        Me.txtRefuelSpeed.Name = "txtRefuelSpeed"
        Me.txtRefuelSpeed.Size = New System.Drawing.Size(150, 20)
        Me.txtRefuelSpeed.TabIndex = 119
        '
        'lblRefuelSpeedVal
        '
        Me.lblRefuelSpeedVal.Location = New System.Drawing.Point(142, 48)
        Me.lblRefuelSpeedVal.Name = "lblRefuelSpeedVal"
        Me.lblRefuelSpeedVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRefuelSpeedVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRefuelSpeedVal.TabIndex = 118
        Me.lblRefuelSpeedVal.Text = "0"
        Me.lblRefuelSpeedVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRefuelSpeed
        '
        Me.lblRefuelSpeed.Location = New System.Drawing.Point(16, 48)
        Me.lblRefuelSpeed.Name = "lblRefuelSpeed"
        Me.lblRefuelSpeed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRefuelSpeed.Size = New System.Drawing.Size(123, 14)
        Me.lblRefuelSpeed.TabIndex = 115
        Me.lblRefuelSpeed.Text = "Refuel Speed"
        '
        'numRefuelSpeed
        '
        Me.numRefuelSpeed.Location = New System.Drawing.Point(183, 45)
        Me.numRefuelSpeed.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numRefuelSpeed.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numRefuelSpeed.Name = "numRefuelSpeed"
        Me.numRefuelSpeed.Size = New System.Drawing.Size(18, 20)
        Me.numRefuelSpeed.TabIndex = 117
        Me.numRefuelSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRefuelSpeed.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'lblRefuelSpeedInfo
        '
        Me.lblRefuelSpeedInfo.Location = New System.Drawing.Point(202, 48)
        Me.lblRefuelSpeedInfo.Name = "lblRefuelSpeedInfo"
        Me.lblRefuelSpeedInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRefuelSpeedInfo.TabIndex = 116
        Me.lblRefuelSpeedInfo.Text = "feet"
        '
        'lblRefuelLocationZVal
        '
        Me.lblRefuelLocationZVal.Location = New System.Drawing.Point(222, 19)
        Me.lblRefuelLocationZVal.Name = "lblRefuelLocationZVal"
        Me.lblRefuelLocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRefuelLocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblRefuelLocationZVal.TabIndex = 128
        Me.lblRefuelLocationZVal.Text = "-000.00"
        Me.lblRefuelLocationZVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRefuelLocationYVal
        '
        Me.lblRefuelLocationYVal.Location = New System.Drawing.Point(180, 19)
        Me.lblRefuelLocationYVal.Name = "lblRefuelLocationYVal"
        Me.lblRefuelLocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRefuelLocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblRefuelLocationYVal.TabIndex = 125
        Me.lblRefuelLocationYVal.Text = "-000.00"
        Me.lblRefuelLocationYVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRefuelLocationXVal
        '
        Me.lblRefuelLocationXVal.Location = New System.Drawing.Point(138, 19)
        Me.lblRefuelLocationXVal.Name = "lblRefuelLocationXVal"
        Me.lblRefuelLocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRefuelLocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblRefuelLocationXVal.TabIndex = 122
        Me.lblRefuelLocationXVal.Text = "-000.00"
        Me.lblRefuelLocationXVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpQuantity
        '
        Me.grpQuantity.Controls.Add(Me.txtFuelWingExtRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingExtRateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelWingExtRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingExtRateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingExtRate)
        Me.grpQuantity.Controls.Add(Me.txtFuelClineRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelClineRateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelClineRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelClineRateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelClineRate)
        Me.grpQuantity.Controls.Add(Me.txtFuelWingFrRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingFrRateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelWingFrRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingFrRateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingFrRate)
        Me.grpQuantity.Controls.Add(Me.txtFuelWingAlRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingAlRateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelWingAlRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingAlRateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingAlRate)
        Me.grpQuantity.Controls.Add(Me.txtFuelAft1Rate)
        Me.grpQuantity.Controls.Add(Me.lblFuelAft1RateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelAft1Rate)
        Me.grpQuantity.Controls.Add(Me.lblFuelAft1RateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelAft1Rate)
        Me.grpQuantity.Controls.Add(Me.txtFuelFwd2Rate)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd2RateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelFwd2Rate)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd2RateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd2Rate)
        Me.grpQuantity.Controls.Add(Me.txtFuelFwd1Rate)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd1RateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelFwd1Rate)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd1RateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd1Rate)
        Me.grpQuantity.Controls.Add(Me.txtFuelAftResRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelAftResRateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelAftResRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelAftResRateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelAftResRate)
        Me.grpQuantity.Controls.Add(Me.txtFuelFwdResRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwdResRateVal)
        Me.grpQuantity.Controls.Add(Me.numFuelFwdResRate)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwdResRateInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwdResRate)
        Me.grpQuantity.Controls.Add(Me.grpMinimum)
        Me.grpQuantity.Controls.Add(Me.lblFuelTotalVal)
        Me.grpQuantity.Controls.Add(Me.lblFuelTotalInfo)
        Me.grpQuantity.Controls.Add(Me.txtFuelTotal)
        Me.grpQuantity.Controls.Add(Me.txtFuelWingFr)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingFrVal)
        Me.grpQuantity.Controls.Add(Me.numFuelWingFr)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingFrInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingFr)
        Me.grpQuantity.Controls.Add(Me.txtFuelWingAl)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingAlVal)
        Me.grpQuantity.Controls.Add(Me.numFuelWingAl)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingAlInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelWingAl)
        Me.grpQuantity.Controls.Add(Me.txtFuelAft1)
        Me.grpQuantity.Controls.Add(Me.lblFuelAft1Val)
        Me.grpQuantity.Controls.Add(Me.numFuelAft1)
        Me.grpQuantity.Controls.Add(Me.lblFuelAft1Info)
        Me.grpQuantity.Controls.Add(Me.lblFuelAft1)
        Me.grpQuantity.Controls.Add(Me.txtFuelFwd2)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd2Val)
        Me.grpQuantity.Controls.Add(Me.numFuelFwd2)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd2Info)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd2)
        Me.grpQuantity.Controls.Add(Me.txtFuelFwd1)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd1Val)
        Me.grpQuantity.Controls.Add(Me.numFuelFwd1)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd1Info)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwd1)
        Me.grpQuantity.Controls.Add(Me.txtFuelAftRes)
        Me.grpQuantity.Controls.Add(Me.lblFuelAftResVal)
        Me.grpQuantity.Controls.Add(Me.numFuelAftRes)
        Me.grpQuantity.Controls.Add(Me.lblFuelAftResInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelAftRes)
        Me.grpQuantity.Controls.Add(Me.txtFuelFwdRes)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwdResVal)
        Me.grpQuantity.Controls.Add(Me.numFuelFwdRes)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwdResInfo)
        Me.grpQuantity.Controls.Add(Me.lblFuelFwdRes)
        Me.grpQuantity.ForeColor = System.Drawing.Color.Black
        Me.grpQuantity.Location = New System.Drawing.Point(3, 3)
        Me.grpQuantity.Name = "grpQuantity"
        Me.grpQuantity.Size = New System.Drawing.Size(390, 568)
        Me.grpQuantity.TabIndex = 151
        Me.grpQuantity.TabStop = False
        Me.grpQuantity.Text = "Tank Quantity and Rate"
        '
        'txtFuelWingExtRate
        '
        Me.txtFuelWingExtRate.Location = New System.Drawing.Point(230, 537)
        Me.txtFuelWingExtRate.Name = "txtFuelWingExtRate"
        Me.txtFuelWingExtRate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelWingExtRate.TabIndex = 208
        '
        'lblFuelWingExtRateVal
        '
        Me.lblFuelWingExtRateVal.Location = New System.Drawing.Point(118, 540)
        Me.lblFuelWingExtRateVal.Name = "lblFuelWingExtRateVal"
        Me.lblFuelWingExtRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelWingExtRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelWingExtRateVal.TabIndex = 207
        Me.lblFuelWingExtRateVal.Text = "0"
        Me.lblFuelWingExtRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelWingExtRate
        '
        Me.numFuelWingExtRate.Location = New System.Drawing.Point(159, 537)
        Me.numFuelWingExtRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelWingExtRate.Name = "numFuelWingExtRate"
        Me.numFuelWingExtRate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelWingExtRate.TabIndex = 206
        Me.numFuelWingExtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelWingExtRateInfo
        '
        Me.lblFuelWingExtRateInfo.Location = New System.Drawing.Point(178, 540)
        Me.lblFuelWingExtRateInfo.Name = "lblFuelWingExtRateInfo"
        Me.lblFuelWingExtRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelWingExtRateInfo.TabIndex = 205
        Me.lblFuelWingExtRateInfo.Text = "lbs/hour"
        '
        'lblFuelWingExtRate
        '
        Me.lblFuelWingExtRate.Location = New System.Drawing.Point(5, 539)
        Me.lblFuelWingExtRate.Name = "lblFuelWingExtRate"
        Me.lblFuelWingExtRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelWingExtRate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelWingExtRate.TabIndex = 204
        Me.lblFuelWingExtRate.Text = "Rate Wing Extrenal"
        '
        'txtFuelClineRate
        '
        Me.txtFuelClineRate.Location = New System.Drawing.Point(230, 511)
        Me.txtFuelClineRate.Name = "txtFuelClineRate"
        Me.txtFuelClineRate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelClineRate.TabIndex = 203
        '
        'lblFuelClineRateVal
        '
        Me.lblFuelClineRateVal.Location = New System.Drawing.Point(118, 514)
        Me.lblFuelClineRateVal.Name = "lblFuelClineRateVal"
        Me.lblFuelClineRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelClineRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelClineRateVal.TabIndex = 202
        Me.lblFuelClineRateVal.Text = "0"
        Me.lblFuelClineRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelClineRate
        '
        Me.numFuelClineRate.Location = New System.Drawing.Point(159, 511)
        Me.numFuelClineRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelClineRate.Name = "numFuelClineRate"
        Me.numFuelClineRate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelClineRate.TabIndex = 201
        Me.numFuelClineRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelClineRateInfo
        '
        Me.lblFuelClineRateInfo.Location = New System.Drawing.Point(178, 514)
        Me.lblFuelClineRateInfo.Name = "lblFuelClineRateInfo"
        Me.lblFuelClineRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelClineRateInfo.TabIndex = 200
        Me.lblFuelClineRateInfo.Text = "lbs/hour"
        '
        'lblFuelClineRate
        '
        Me.lblFuelClineRate.Location = New System.Drawing.Point(5, 513)
        Me.lblFuelClineRate.Name = "lblFuelClineRate"
        Me.lblFuelClineRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelClineRate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelClineRate.TabIndex = 199
        Me.lblFuelClineRate.Text = "Rate Center Line"
        '
        'txtFuelWingFrRate
        '
        Me.txtFuelWingFrRate.Location = New System.Drawing.Point(230, 485)
        Me.txtFuelWingFrRate.Name = "txtFuelWingFrRate"
        Me.txtFuelWingFrRate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelWingFrRate.TabIndex = 198
        '
        'lblFuelWingFrRateVal
        '
        Me.lblFuelWingFrRateVal.Location = New System.Drawing.Point(118, 488)
        Me.lblFuelWingFrRateVal.Name = "lblFuelWingFrRateVal"
        Me.lblFuelWingFrRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelWingFrRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelWingFrRateVal.TabIndex = 197
        Me.lblFuelWingFrRateVal.Text = "0"
        Me.lblFuelWingFrRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelWingFrRate
        '
        Me.numFuelWingFrRate.Location = New System.Drawing.Point(159, 485)
        Me.numFuelWingFrRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelWingFrRate.Name = "numFuelWingFrRate"
        Me.numFuelWingFrRate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelWingFrRate.TabIndex = 196
        Me.numFuelWingFrRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelWingFrRateInfo
        '
        Me.lblFuelWingFrRateInfo.Location = New System.Drawing.Point(178, 488)
        Me.lblFuelWingFrRateInfo.Name = "lblFuelWingFrRateInfo"
        Me.lblFuelWingFrRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelWingFrRateInfo.TabIndex = 195
        Me.lblFuelWingFrRateInfo.Text = "lbs/hour"
        '
        'lblFuelWingFrRate
        '
        Me.lblFuelWingFrRate.Location = New System.Drawing.Point(5, 487)
        Me.lblFuelWingFrRate.Name = "lblFuelWingFrRate"
        Me.lblFuelWingFrRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelWingFrRate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelWingFrRate.TabIndex = 194
        Me.lblFuelWingFrRate.Text = "Rate Wing Fwd Right"
        '
        'txtFuelWingAlRate
        '
        Me.txtFuelWingAlRate.Location = New System.Drawing.Point(230, 459)
        Me.txtFuelWingAlRate.Name = "txtFuelWingAlRate"
        Me.txtFuelWingAlRate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelWingAlRate.TabIndex = 193
        '
        'lblFuelWingAlRateVal
        '
        Me.lblFuelWingAlRateVal.Location = New System.Drawing.Point(118, 462)
        Me.lblFuelWingAlRateVal.Name = "lblFuelWingAlRateVal"
        Me.lblFuelWingAlRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelWingAlRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelWingAlRateVal.TabIndex = 192
        Me.lblFuelWingAlRateVal.Text = "0"
        Me.lblFuelWingAlRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelWingAlRate
        '
        Me.numFuelWingAlRate.Location = New System.Drawing.Point(159, 459)
        Me.numFuelWingAlRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelWingAlRate.Name = "numFuelWingAlRate"
        Me.numFuelWingAlRate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelWingAlRate.TabIndex = 191
        Me.numFuelWingAlRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelWingAlRateInfo
        '
        Me.lblFuelWingAlRateInfo.Location = New System.Drawing.Point(178, 462)
        Me.lblFuelWingAlRateInfo.Name = "lblFuelWingAlRateInfo"
        Me.lblFuelWingAlRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelWingAlRateInfo.TabIndex = 190
        Me.lblFuelWingAlRateInfo.Text = "lbs/hour"
        '
        'lblFuelWingAlRate
        '
        Me.lblFuelWingAlRate.Location = New System.Drawing.Point(5, 461)
        Me.lblFuelWingAlRate.Name = "lblFuelWingAlRate"
        Me.lblFuelWingAlRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelWingAlRate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelWingAlRate.TabIndex = 189
        Me.lblFuelWingAlRate.Text = "Rate Wing Aft Left"
        '
        'txtFuelAft1Rate
        '
        Me.txtFuelAft1Rate.Location = New System.Drawing.Point(230, 433)
        Me.txtFuelAft1Rate.Name = "txtFuelAft1Rate"
        Me.txtFuelAft1Rate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelAft1Rate.TabIndex = 188
        '
        'lblFuelAft1RateVal
        '
        Me.lblFuelAft1RateVal.Location = New System.Drawing.Point(118, 436)
        Me.lblFuelAft1RateVal.Name = "lblFuelAft1RateVal"
        Me.lblFuelAft1RateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelAft1RateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelAft1RateVal.TabIndex = 187
        Me.lblFuelAft1RateVal.Text = "0"
        Me.lblFuelAft1RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelAft1Rate
        '
        Me.numFuelAft1Rate.Location = New System.Drawing.Point(159, 433)
        Me.numFuelAft1Rate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelAft1Rate.Name = "numFuelAft1Rate"
        Me.numFuelAft1Rate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelAft1Rate.TabIndex = 186
        Me.numFuelAft1Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelAft1RateInfo
        '
        Me.lblFuelAft1RateInfo.Location = New System.Drawing.Point(178, 436)
        Me.lblFuelAft1RateInfo.Name = "lblFuelAft1RateInfo"
        Me.lblFuelAft1RateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelAft1RateInfo.TabIndex = 185
        Me.lblFuelAft1RateInfo.Text = "lbs/hour"
        '
        'lblFuelAft1Rate
        '
        Me.lblFuelAft1Rate.Location = New System.Drawing.Point(5, 435)
        Me.lblFuelAft1Rate.Name = "lblFuelAft1Rate"
        Me.lblFuelAft1Rate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelAft1Rate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelAft1Rate.TabIndex = 184
        Me.lblFuelAft1Rate.Text = "Rate Aft 1"
        '
        'txtFuelFwd2Rate
        '
        Me.txtFuelFwd2Rate.Location = New System.Drawing.Point(230, 407)
        Me.txtFuelFwd2Rate.Name = "txtFuelFwd2Rate"
        Me.txtFuelFwd2Rate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFwd2Rate.TabIndex = 183
        '
        'lblFuelFwd2RateVal
        '
        Me.lblFuelFwd2RateVal.Location = New System.Drawing.Point(118, 410)
        Me.lblFuelFwd2RateVal.Name = "lblFuelFwd2RateVal"
        Me.lblFuelFwd2RateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFwd2RateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFwd2RateVal.TabIndex = 182
        Me.lblFuelFwd2RateVal.Text = "0"
        Me.lblFuelFwd2RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFwd2Rate
        '
        Me.numFuelFwd2Rate.Location = New System.Drawing.Point(159, 407)
        Me.numFuelFwd2Rate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelFwd2Rate.Name = "numFuelFwd2Rate"
        Me.numFuelFwd2Rate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFwd2Rate.TabIndex = 181
        Me.numFuelFwd2Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFwd2RateInfo
        '
        Me.lblFuelFwd2RateInfo.Location = New System.Drawing.Point(178, 410)
        Me.lblFuelFwd2RateInfo.Name = "lblFuelFwd2RateInfo"
        Me.lblFuelFwd2RateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelFwd2RateInfo.TabIndex = 180
        Me.lblFuelFwd2RateInfo.Text = "lbs/hour"
        '
        'lblFuelFwd2Rate
        '
        Me.lblFuelFwd2Rate.Location = New System.Drawing.Point(5, 409)
        Me.lblFuelFwd2Rate.Name = "lblFuelFwd2Rate"
        Me.lblFuelFwd2Rate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFwd2Rate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelFwd2Rate.TabIndex = 179
        Me.lblFuelFwd2Rate.Text = "Rate Fwd 2"
        '
        'txtFuelFwd1Rate
        '
        Me.txtFuelFwd1Rate.Location = New System.Drawing.Point(230, 381)
        Me.txtFuelFwd1Rate.Name = "txtFuelFwd1Rate"
        Me.txtFuelFwd1Rate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFwd1Rate.TabIndex = 178
        '
        'lblFuelFwd1RateVal
        '
        Me.lblFuelFwd1RateVal.Location = New System.Drawing.Point(118, 384)
        Me.lblFuelFwd1RateVal.Name = "lblFuelFwd1RateVal"
        Me.lblFuelFwd1RateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFwd1RateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFwd1RateVal.TabIndex = 177
        Me.lblFuelFwd1RateVal.Text = "0"
        Me.lblFuelFwd1RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFwd1Rate
        '
        Me.numFuelFwd1Rate.Location = New System.Drawing.Point(159, 381)
        Me.numFuelFwd1Rate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelFwd1Rate.Name = "numFuelFwd1Rate"
        Me.numFuelFwd1Rate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFwd1Rate.TabIndex = 176
        Me.numFuelFwd1Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFwd1RateInfo
        '
        Me.lblFuelFwd1RateInfo.Location = New System.Drawing.Point(178, 384)
        Me.lblFuelFwd1RateInfo.Name = "lblFuelFwd1RateInfo"
        Me.lblFuelFwd1RateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelFwd1RateInfo.TabIndex = 175
        Me.lblFuelFwd1RateInfo.Text = "lbs/hour"
        '
        'lblFuelFwd1Rate
        '
        Me.lblFuelFwd1Rate.Location = New System.Drawing.Point(5, 383)
        Me.lblFuelFwd1Rate.Name = "lblFuelFwd1Rate"
        Me.lblFuelFwd1Rate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFwd1Rate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelFwd1Rate.TabIndex = 174
        Me.lblFuelFwd1Rate.Text = "Rate Fwd 1"
        '
        'txtFuelAftResRate
        '
        Me.txtFuelAftResRate.Location = New System.Drawing.Point(230, 355)
        Me.txtFuelAftResRate.Name = "txtFuelAftResRate"
        Me.txtFuelAftResRate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelAftResRate.TabIndex = 173
        '
        'lblFuelAftResRateVal
        '
        Me.lblFuelAftResRateVal.Location = New System.Drawing.Point(118, 358)
        Me.lblFuelAftResRateVal.Name = "lblFuelAftResRateVal"
        Me.lblFuelAftResRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelAftResRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelAftResRateVal.TabIndex = 172
        Me.lblFuelAftResRateVal.Text = "0"
        Me.lblFuelAftResRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelAftResRate
        '
        Me.numFuelAftResRate.Location = New System.Drawing.Point(159, 355)
        Me.numFuelAftResRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelAftResRate.Name = "numFuelAftResRate"
        Me.numFuelAftResRate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelAftResRate.TabIndex = 171
        Me.numFuelAftResRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelAftResRateInfo
        '
        Me.lblFuelAftResRateInfo.Location = New System.Drawing.Point(178, 358)
        Me.lblFuelAftResRateInfo.Name = "lblFuelAftResRateInfo"
        Me.lblFuelAftResRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelAftResRateInfo.TabIndex = 170
        Me.lblFuelAftResRateInfo.Text = "lbs/hour"
        '
        'lblFuelAftResRate
        '
        Me.lblFuelAftResRate.Location = New System.Drawing.Point(5, 357)
        Me.lblFuelAftResRate.Name = "lblFuelAftResRate"
        Me.lblFuelAftResRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelAftResRate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelAftResRate.TabIndex = 169
        Me.lblFuelAftResRate.Text = "Rate Aft Res"
        '
        'txtFuelFwdResRate
        '
        Me.txtFuelFwdResRate.Location = New System.Drawing.Point(230, 329)
        Me.txtFuelFwdResRate.Name = "txtFuelFwdResRate"
        Me.txtFuelFwdResRate.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFwdResRate.TabIndex = 168
        '
        'lblFuelFwdResRateVal
        '
        Me.lblFuelFwdResRateVal.Location = New System.Drawing.Point(118, 332)
        Me.lblFuelFwdResRateVal.Name = "lblFuelFwdResRateVal"
        Me.lblFuelFwdResRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFwdResRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFwdResRateVal.TabIndex = 167
        Me.lblFuelFwdResRateVal.Text = "0"
        Me.lblFuelFwdResRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFwdResRate
        '
        Me.numFuelFwdResRate.Location = New System.Drawing.Point(159, 329)
        Me.numFuelFwdResRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numFuelFwdResRate.Name = "numFuelFwdResRate"
        Me.numFuelFwdResRate.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFwdResRate.TabIndex = 166
        Me.numFuelFwdResRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFwdResRateInfo
        '
        Me.lblFuelFwdResRateInfo.Location = New System.Drawing.Point(178, 332)
        Me.lblFuelFwdResRateInfo.Name = "lblFuelFwdResRateInfo"
        Me.lblFuelFwdResRateInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelFwdResRateInfo.TabIndex = 165
        Me.lblFuelFwdResRateInfo.Text = "lbs/hour"
        '
        'lblFuelFwdResRate
        '
        Me.lblFuelFwdResRate.Location = New System.Drawing.Point(5, 331)
        Me.lblFuelFwdResRate.Name = "lblFuelFwdResRate"
        Me.lblFuelFwdResRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFwdResRate.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelFwdResRate.TabIndex = 164
        Me.lblFuelFwdResRate.Text = "Rate Fwd Res"
        '
        'grpMinimum
        '
        Me.grpMinimum.Controls.Add(Me.numFuelMinFwd)
        Me.grpMinimum.Controls.Add(Me.txtFuelMinAft)
        Me.grpMinimum.Controls.Add(Me.lblFuelMinFwd)
        Me.grpMinimum.Controls.Add(Me.lblFuelMinAftVal)
        Me.grpMinimum.Controls.Add(Me.lblFuelMinFwdInfo)
        Me.grpMinimum.Controls.Add(Me.numFuelMinAft)
        Me.grpMinimum.Controls.Add(Me.lblFuelMinFwdVal)
        Me.grpMinimum.Controls.Add(Me.lblFuelMinAftInfo)
        Me.grpMinimum.Controls.Add(Me.txtFuelMinFwd)
        Me.grpMinimum.Controls.Add(Me.lblFuelMinAft)
        Me.grpMinimum.ForeColor = System.Drawing.Color.Black
        Me.grpMinimum.Location = New System.Drawing.Point(6, 227)
        Me.grpMinimum.Name = "grpMinimum"
        Me.grpMinimum.Size = New System.Drawing.Size(378, 77)
        Me.grpMinimum.TabIndex = 163
        Me.grpMinimum.TabStop = False
        Me.grpMinimum.Text = "Minimums"
        '
        'numFuelMinFwd
        '
        Me.numFuelMinFwd.Location = New System.Drawing.Point(153, 20)
        Me.numFuelMinFwd.Maximum = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.numFuelMinFwd.Name = "numFuelMinFwd"
        Me.numFuelMinFwd.Size = New System.Drawing.Size(18, 20)
        Me.numFuelMinFwd.TabIndex = 155
        Me.numFuelMinFwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFuelMinAft
        '
        Me.txtFuelMinAft.Location = New System.Drawing.Point(224, 46)
        Me.txtFuelMinAft.Name = "txtFuelMinAft"
        Me.txtFuelMinAft.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelMinAft.TabIndex = 162
        '
        'lblFuelMinFwd
        '
        Me.lblFuelMinFwd.Location = New System.Drawing.Point(9, 22)
        Me.lblFuelMinFwd.Name = "lblFuelMinFwd"
        Me.lblFuelMinFwd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelMinFwd.Size = New System.Drawing.Size(100, 14)
        Me.lblFuelMinFwd.TabIndex = 153
        Me.lblFuelMinFwd.Text = "Fuel Minimum Fwd"
        '
        'lblFuelMinAftVal
        '
        Me.lblFuelMinAftVal.Location = New System.Drawing.Point(112, 49)
        Me.lblFuelMinAftVal.Name = "lblFuelMinAftVal"
        Me.lblFuelMinAftVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelMinAftVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelMinAftVal.TabIndex = 161
        Me.lblFuelMinAftVal.Text = "0"
        Me.lblFuelMinAftVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFuelMinFwdInfo
        '
        Me.lblFuelMinFwdInfo.Location = New System.Drawing.Point(172, 23)
        Me.lblFuelMinFwdInfo.Name = "lblFuelMinFwdInfo"
        Me.lblFuelMinFwdInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelMinFwdInfo.TabIndex = 154
        Me.lblFuelMinFwdInfo.Text = "lbs"
        '
        'numFuelMinAft
        '
        Me.numFuelMinAft.Location = New System.Drawing.Point(153, 46)
        Me.numFuelMinAft.Maximum = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.numFuelMinAft.Name = "numFuelMinAft"
        Me.numFuelMinAft.Size = New System.Drawing.Size(18, 20)
        Me.numFuelMinAft.TabIndex = 160
        Me.numFuelMinAft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelMinFwdVal
        '
        Me.lblFuelMinFwdVal.Location = New System.Drawing.Point(112, 23)
        Me.lblFuelMinFwdVal.Name = "lblFuelMinFwdVal"
        Me.lblFuelMinFwdVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelMinFwdVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelMinFwdVal.TabIndex = 156
        Me.lblFuelMinFwdVal.Text = "0"
        Me.lblFuelMinFwdVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFuelMinAftInfo
        '
        Me.lblFuelMinAftInfo.Location = New System.Drawing.Point(172, 49)
        Me.lblFuelMinAftInfo.Name = "lblFuelMinAftInfo"
        Me.lblFuelMinAftInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelMinAftInfo.TabIndex = 159
        Me.lblFuelMinAftInfo.Text = "lbs"
        '
        'txtFuelMinFwd
        '
        Me.txtFuelMinFwd.Location = New System.Drawing.Point(224, 20)
        Me.txtFuelMinFwd.Name = "txtFuelMinFwd"
        Me.txtFuelMinFwd.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelMinFwd.TabIndex = 157
        '
        'lblFuelMinAft
        '
        Me.lblFuelMinAft.Location = New System.Drawing.Point(9, 48)
        Me.lblFuelMinAft.Name = "lblFuelMinAft"
        Me.lblFuelMinAft.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelMinAft.Size = New System.Drawing.Size(100, 14)
        Me.lblFuelMinAft.TabIndex = 158
        Me.lblFuelMinAft.Text = "Fuel Minimum Aft"
        '
        'lblFuelTotalVal
        '
        Me.lblFuelTotalVal.Location = New System.Drawing.Point(118, 194)
        Me.lblFuelTotalVal.Name = "lblFuelTotalVal"
        Me.lblFuelTotalVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelTotalVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelTotalVal.TabIndex = 152
        Me.lblFuelTotalVal.Text = "0"
        Me.lblFuelTotalVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFuelTotalInfo
        '
        Me.lblFuelTotalInfo.Location = New System.Drawing.Point(178, 194)
        Me.lblFuelTotalInfo.Name = "lblFuelTotalInfo"
        Me.lblFuelTotalInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelTotalInfo.TabIndex = 151
        Me.lblFuelTotalInfo.Text = "lbs"
        '
        'txtFuelTotal
        '
        Me.txtFuelTotal.Location = New System.Drawing.Point(5, 194)
        Me.txtFuelTotal.Name = "txtFuelTotal"
        Me.txtFuelTotal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtFuelTotal.Size = New System.Drawing.Size(110, 14)
        Me.txtFuelTotal.TabIndex = 150
        Me.txtFuelTotal.Text = "Total"
        '
        'txtFuelWingFr
        '
        Me.txtFuelWingFr.Location = New System.Drawing.Point(230, 171)
        Me.txtFuelWingFr.Name = "txtFuelWingFr"
        Me.txtFuelWingFr.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelWingFr.TabIndex = 149
        '
        'lblFuelWingFrVal
        '
        Me.lblFuelWingFrVal.Location = New System.Drawing.Point(118, 174)
        Me.lblFuelWingFrVal.Name = "lblFuelWingFrVal"
        Me.lblFuelWingFrVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelWingFrVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelWingFrVal.TabIndex = 148
        Me.lblFuelWingFrVal.Text = "0"
        Me.lblFuelWingFrVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelWingFr
        '
        Me.numFuelWingFr.Location = New System.Drawing.Point(159, 171)
        Me.numFuelWingFr.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFuelWingFr.Name = "numFuelWingFr"
        Me.numFuelWingFr.Size = New System.Drawing.Size(18, 20)
        Me.numFuelWingFr.TabIndex = 147
        Me.numFuelWingFr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelWingFrInfo
        '
        Me.lblFuelWingFrInfo.Location = New System.Drawing.Point(178, 174)
        Me.lblFuelWingFrInfo.Name = "lblFuelWingFrInfo"
        Me.lblFuelWingFrInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelWingFrInfo.TabIndex = 146
        Me.lblFuelWingFrInfo.Text = "lbs"
        '
        'lblFuelWingFr
        '
        Me.lblFuelWingFr.Location = New System.Drawing.Point(5, 172)
        Me.lblFuelWingFr.Name = "lblFuelWingFr"
        Me.lblFuelWingFr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelWingFr.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelWingFr.TabIndex = 145
        Me.lblFuelWingFr.Text = "Fuel Wing Fore Right"
        '
        'txtFuelWingAl
        '
        Me.txtFuelWingAl.Location = New System.Drawing.Point(230, 145)
        Me.txtFuelWingAl.Name = "txtFuelWingAl"
        Me.txtFuelWingAl.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelWingAl.TabIndex = 144
        '
        'lblFuelWingAlVal
        '
        Me.lblFuelWingAlVal.Location = New System.Drawing.Point(118, 148)
        Me.lblFuelWingAlVal.Name = "lblFuelWingAlVal"
        Me.lblFuelWingAlVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelWingAlVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelWingAlVal.TabIndex = 143
        Me.lblFuelWingAlVal.Text = "0"
        Me.lblFuelWingAlVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelWingAl
        '
        Me.numFuelWingAl.Location = New System.Drawing.Point(159, 145)
        Me.numFuelWingAl.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFuelWingAl.Name = "numFuelWingAl"
        Me.numFuelWingAl.Size = New System.Drawing.Size(18, 20)
        Me.numFuelWingAl.TabIndex = 142
        Me.numFuelWingAl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelWingAlInfo
        '
        Me.lblFuelWingAlInfo.Location = New System.Drawing.Point(178, 148)
        Me.lblFuelWingAlInfo.Name = "lblFuelWingAlInfo"
        Me.lblFuelWingAlInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelWingAlInfo.TabIndex = 141
        Me.lblFuelWingAlInfo.Text = "lbs"
        '
        'lblFuelWingAl
        '
        Me.lblFuelWingAl.Location = New System.Drawing.Point(5, 146)
        Me.lblFuelWingAl.Name = "lblFuelWingAl"
        Me.lblFuelWingAl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelWingAl.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelWingAl.TabIndex = 140
        Me.lblFuelWingAl.Text = "Fuel Wing Aft Left"
        '
        'txtFuelAft1
        '
        Me.txtFuelAft1.Location = New System.Drawing.Point(230, 119)
        Me.txtFuelAft1.Name = "txtFuelAft1"
        Me.txtFuelAft1.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelAft1.TabIndex = 139
        '
        'lblFuelAft1Val
        '
        Me.lblFuelAft1Val.Location = New System.Drawing.Point(118, 122)
        Me.lblFuelAft1Val.Name = "lblFuelAft1Val"
        Me.lblFuelAft1Val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelAft1Val.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelAft1Val.TabIndex = 138
        Me.lblFuelAft1Val.Text = "0"
        Me.lblFuelAft1Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelAft1
        '
        Me.numFuelAft1.Location = New System.Drawing.Point(159, 119)
        Me.numFuelAft1.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFuelAft1.Name = "numFuelAft1"
        Me.numFuelAft1.Size = New System.Drawing.Size(18, 20)
        Me.numFuelAft1.TabIndex = 137
        Me.numFuelAft1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelAft1Info
        '
        Me.lblFuelAft1Info.Location = New System.Drawing.Point(178, 122)
        Me.lblFuelAft1Info.Name = "lblFuelAft1Info"
        Me.lblFuelAft1Info.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelAft1Info.TabIndex = 136
        Me.lblFuelAft1Info.Text = "lbs"
        '
        'lblFuelAft1
        '
        Me.lblFuelAft1.Location = New System.Drawing.Point(5, 120)
        Me.lblFuelAft1.Name = "lblFuelAft1"
        Me.lblFuelAft1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelAft1.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelAft1.TabIndex = 135
        Me.lblFuelAft1.Text = "Fuel Aft 1"
        '
        'txtFuelFwd2
        '
        Me.txtFuelFwd2.Location = New System.Drawing.Point(230, 93)
        Me.txtFuelFwd2.Name = "txtFuelFwd2"
        Me.txtFuelFwd2.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFwd2.TabIndex = 134
        '
        'lblFuelFwd2Val
        '
        Me.lblFuelFwd2Val.Location = New System.Drawing.Point(118, 96)
        Me.lblFuelFwd2Val.Name = "lblFuelFwd2Val"
        Me.lblFuelFwd2Val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFwd2Val.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFwd2Val.TabIndex = 133
        Me.lblFuelFwd2Val.Text = "0"
        Me.lblFuelFwd2Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFwd2
        '
        Me.numFuelFwd2.Location = New System.Drawing.Point(159, 93)
        Me.numFuelFwd2.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFuelFwd2.Name = "numFuelFwd2"
        Me.numFuelFwd2.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFwd2.TabIndex = 132
        Me.numFuelFwd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFwd2Info
        '
        Me.lblFuelFwd2Info.Location = New System.Drawing.Point(178, 96)
        Me.lblFuelFwd2Info.Name = "lblFuelFwd2Info"
        Me.lblFuelFwd2Info.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelFwd2Info.TabIndex = 131
        Me.lblFuelFwd2Info.Text = "lbs"
        '
        'lblFuelFwd2
        '
        Me.lblFuelFwd2.Location = New System.Drawing.Point(5, 94)
        Me.lblFuelFwd2.Name = "lblFuelFwd2"
        Me.lblFuelFwd2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFwd2.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelFwd2.TabIndex = 130
        Me.lblFuelFwd2.Text = "Fuel Fwd 2"
        '
        'txtFuelFwd1
        '
        Me.txtFuelFwd1.Location = New System.Drawing.Point(230, 67)
        Me.txtFuelFwd1.Name = "txtFuelFwd1"
        Me.txtFuelFwd1.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFwd1.TabIndex = 129
        '
        'lblFuelFwd1Val
        '
        Me.lblFuelFwd1Val.Location = New System.Drawing.Point(118, 70)
        Me.lblFuelFwd1Val.Name = "lblFuelFwd1Val"
        Me.lblFuelFwd1Val.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFwd1Val.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFwd1Val.TabIndex = 128
        Me.lblFuelFwd1Val.Text = "0"
        Me.lblFuelFwd1Val.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFwd1
        '
        Me.numFuelFwd1.Location = New System.Drawing.Point(159, 67)
        Me.numFuelFwd1.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numFuelFwd1.Name = "numFuelFwd1"
        Me.numFuelFwd1.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFwd1.TabIndex = 127
        Me.numFuelFwd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFwd1Info
        '
        Me.lblFuelFwd1Info.Location = New System.Drawing.Point(178, 70)
        Me.lblFuelFwd1Info.Name = "lblFuelFwd1Info"
        Me.lblFuelFwd1Info.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelFwd1Info.TabIndex = 126
        Me.lblFuelFwd1Info.Text = "lbs"
        '
        'lblFuelFwd1
        '
        Me.lblFuelFwd1.Location = New System.Drawing.Point(5, 68)
        Me.lblFuelFwd1.Name = "lblFuelFwd1"
        Me.lblFuelFwd1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFwd1.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelFwd1.TabIndex = 125
        Me.lblFuelFwd1.Text = "Fuel Fwd 1"
        '
        'txtFuelAftRes
        '
        Me.txtFuelAftRes.Location = New System.Drawing.Point(230, 41)
        Me.txtFuelAftRes.Name = "txtFuelAftRes"
        Me.txtFuelAftRes.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelAftRes.TabIndex = 124
        '
        'lblFuelAftResVal
        '
        Me.lblFuelAftResVal.Location = New System.Drawing.Point(118, 44)
        Me.lblFuelAftResVal.Name = "lblFuelAftResVal"
        Me.lblFuelAftResVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelAftResVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelAftResVal.TabIndex = 123
        Me.lblFuelAftResVal.Text = "0"
        Me.lblFuelAftResVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelAftRes
        '
        Me.numFuelAftRes.Location = New System.Drawing.Point(159, 41)
        Me.numFuelAftRes.Maximum = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.numFuelAftRes.Name = "numFuelAftRes"
        Me.numFuelAftRes.Size = New System.Drawing.Size(18, 20)
        Me.numFuelAftRes.TabIndex = 122
        Me.numFuelAftRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelAftResInfo
        '
        Me.lblFuelAftResInfo.Location = New System.Drawing.Point(178, 44)
        Me.lblFuelAftResInfo.Name = "lblFuelAftResInfo"
        Me.lblFuelAftResInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelAftResInfo.TabIndex = 121
        Me.lblFuelAftResInfo.Text = "lbs"
        '
        'lblFuelAftRes
        '
        Me.lblFuelAftRes.Location = New System.Drawing.Point(5, 42)
        Me.lblFuelAftRes.Name = "lblFuelAftRes"
        Me.lblFuelAftRes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelAftRes.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelAftRes.TabIndex = 120
        Me.lblFuelAftRes.Text = "Fuel Aft Res"
        '
        'txtFuelFwdRes
        '
        Me.txtFuelFwdRes.Location = New System.Drawing.Point(230, 15)
        Me.txtFuelFwdRes.Name = "txtFuelFwdRes"
        Me.txtFuelFwdRes.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFwdRes.TabIndex = 119
        '
        'lblFuelFwdResVal
        '
        Me.lblFuelFwdResVal.Location = New System.Drawing.Point(118, 18)
        Me.lblFuelFwdResVal.Name = "lblFuelFwdResVal"
        Me.lblFuelFwdResVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFwdResVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFwdResVal.TabIndex = 118
        Me.lblFuelFwdResVal.Text = "0"
        Me.lblFuelFwdResVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFwdRes
        '
        Me.numFuelFwdRes.Location = New System.Drawing.Point(159, 15)
        Me.numFuelFwdRes.Maximum = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.numFuelFwdRes.Name = "numFuelFwdRes"
        Me.numFuelFwdRes.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFwdRes.TabIndex = 117
        Me.numFuelFwdRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFwdResInfo
        '
        Me.lblFuelFwdResInfo.Location = New System.Drawing.Point(178, 18)
        Me.lblFuelFwdResInfo.Name = "lblFuelFwdResInfo"
        Me.lblFuelFwdResInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblFuelFwdResInfo.TabIndex = 116
        Me.lblFuelFwdResInfo.Text = "lbs"
        '
        'lblFuelFwdRes
        '
        Me.lblFuelFwdRes.Location = New System.Drawing.Point(5, 16)
        Me.lblFuelFwdRes.Name = "lblFuelFwdRes"
        Me.lblFuelFwdRes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFwdRes.Size = New System.Drawing.Size(110, 14)
        Me.lblFuelFwdRes.TabIndex = 115
        Me.lblFuelFwdRes.Text = "Fuel Fwd Res"
        '
        'grpFuelFlow
        '
        Me.grpFuelFlow.Controls.Add(Me.txtFuelGaugeMultiplier)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelGaugeMultiplierVal)
        Me.grpFuelFlow.Controls.Add(Me.numFuelGaugeMultiplier)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelGaugeMultiplierInfo)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelGaugeMultiplier)
        Me.grpFuelFlow.Controls.Add(Me.txtMinFuelFlow)
        Me.grpFuelFlow.Controls.Add(Me.lblMinFuelFlowVal)
        Me.grpFuelFlow.Controls.Add(Me.numMinFuelFlow)
        Me.grpFuelFlow.Controls.Add(Me.lblMinFuelFlowInfo)
        Me.grpFuelFlow.Controls.Add(Me.lblMinFuelFlow)
        Me.grpFuelFlow.Controls.Add(Me.txtFuelFlowFactorAb)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelFlowFactorAbVal)
        Me.grpFuelFlow.Controls.Add(Me.numFuelFlowFactorAb)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelFlowFactorAbInfo)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelFlowFactorAb)
        Me.grpFuelFlow.Controls.Add(Me.txtFuelFlowFactorNormal)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelFlowFactorNormalVal)
        Me.grpFuelFlow.Controls.Add(Me.numFuelFlowFactorNormal)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelFlowFactorNormalInfo)
        Me.grpFuelFlow.Controls.Add(Me.lblFuelFlowFactorNormal)
        Me.grpFuelFlow.ForeColor = System.Drawing.Color.Black
        Me.grpFuelFlow.Location = New System.Drawing.Point(399, 344)
        Me.grpFuelFlow.Name = "grpFuelFlow"
        Me.grpFuelFlow.Size = New System.Drawing.Size(410, 128)
        Me.grpFuelFlow.TabIndex = 150
        Me.grpFuelFlow.TabStop = False
        Me.grpFuelFlow.Text = "Fuel Flow and Factor Simple"
        '
        'txtFuelGaugeMultiplier
        '
        Me.txtFuelGaugeMultiplier.Location = New System.Drawing.Point(254, 19)
        Me.txtFuelGaugeMultiplier.Name = "txtFuelGaugeMultiplier"
        Me.txtFuelGaugeMultiplier.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelGaugeMultiplier.TabIndex = 119
        '
        'lblFuelGaugeMultiplierVal
        '
        Me.lblFuelGaugeMultiplierVal.Location = New System.Drawing.Point(142, 22)
        Me.lblFuelGaugeMultiplierVal.Name = "lblFuelGaugeMultiplierVal"
        Me.lblFuelGaugeMultiplierVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelGaugeMultiplierVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelGaugeMultiplierVal.TabIndex = 118
        Me.lblFuelGaugeMultiplierVal.Text = "0.0"
        Me.lblFuelGaugeMultiplierVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelGaugeMultiplier
        '
        Me.numFuelGaugeMultiplier.Location = New System.Drawing.Point(183, 19)
        Me.numFuelGaugeMultiplier.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numFuelGaugeMultiplier.Minimum = New Decimal(New Integer() {1000, 0, 0, -2147483648})
        Me.numFuelGaugeMultiplier.Name = "numFuelGaugeMultiplier"
        Me.numFuelGaugeMultiplier.Size = New System.Drawing.Size(18, 20)
        Me.numFuelGaugeMultiplier.TabIndex = 117
        Me.numFuelGaugeMultiplier.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelGaugeMultiplierInfo
        '
        Me.lblFuelGaugeMultiplierInfo.Location = New System.Drawing.Point(202, 22)
        Me.lblFuelGaugeMultiplierInfo.Name = "lblFuelGaugeMultiplierInfo"
        Me.lblFuelGaugeMultiplierInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblFuelGaugeMultiplierInfo.TabIndex = 116
        Me.lblFuelGaugeMultiplierInfo.Text = "fact"
        '
        'lblFuelGaugeMultiplier
        '
        Me.lblFuelGaugeMultiplier.Location = New System.Drawing.Point(16, 22)
        Me.lblFuelGaugeMultiplier.Name = "lblFuelGaugeMultiplier"
        Me.lblFuelGaugeMultiplier.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelGaugeMultiplier.Size = New System.Drawing.Size(123, 14)
        Me.lblFuelGaugeMultiplier.TabIndex = 115
        Me.lblFuelGaugeMultiplier.Text = "Fuel Gauge Multiplier"
        '
        'txtMinFuelFlow
        '
        Me.txtMinFuelFlow.Location = New System.Drawing.Point(254, 97)
        Me.txtMinFuelFlow.Name = "txtMinFuelFlow"
        Me.txtMinFuelFlow.Size = New System.Drawing.Size(150, 20)
        Me.txtMinFuelFlow.TabIndex = 114
        '
        'lblMinFuelFlowVal
        '
        Me.lblMinFuelFlowVal.Location = New System.Drawing.Point(142, 100)
        Me.lblMinFuelFlowVal.Name = "lblMinFuelFlowVal"
        Me.lblMinFuelFlowVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinFuelFlowVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMinFuelFlowVal.TabIndex = 113
        Me.lblMinFuelFlowVal.Text = "0"
        Me.lblMinFuelFlowVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMinFuelFlow
        '
        Me.numMinFuelFlow.Location = New System.Drawing.Point(183, 97)
        Me.numMinFuelFlow.Maximum = New Decimal(New Integer() {12000, 0, 0, 0})
        Me.numMinFuelFlow.Name = "numMinFuelFlow"
        Me.numMinFuelFlow.Size = New System.Drawing.Size(18, 20)
        Me.numMinFuelFlow.TabIndex = 112
        Me.numMinFuelFlow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinFuelFlowInfo
        '
        Me.lblMinFuelFlowInfo.Location = New System.Drawing.Point(202, 100)
        Me.lblMinFuelFlowInfo.Name = "lblMinFuelFlowInfo"
        Me.lblMinFuelFlowInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblMinFuelFlowInfo.TabIndex = 111
        Me.lblMinFuelFlowInfo.Text = "lbs/hour"
        '
        'lblMinFuelFlow
        '
        Me.lblMinFuelFlow.Location = New System.Drawing.Point(16, 100)
        Me.lblMinFuelFlow.Name = "lblMinFuelFlow"
        Me.lblMinFuelFlow.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMinFuelFlow.Size = New System.Drawing.Size(123, 14)
        Me.lblMinFuelFlow.TabIndex = 110
        Me.lblMinFuelFlow.Text = "Minimum Fuel Flow"
        '
        'txtFuelFlowFactorAb
        '
        Me.txtFuelFlowFactorAb.Location = New System.Drawing.Point(254, 71)
        Me.txtFuelFlowFactorAb.Name = "txtFuelFlowFactorAb"
        Me.txtFuelFlowFactorAb.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFlowFactorAb.TabIndex = 109
        '
        'lblFuelFlowFactorAbVal
        '
        Me.lblFuelFlowFactorAbVal.Location = New System.Drawing.Point(142, 74)
        Me.lblFuelFlowFactorAbVal.Name = "lblFuelFlowFactorAbVal"
        Me.lblFuelFlowFactorAbVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFlowFactorAbVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFlowFactorAbVal.TabIndex = 108
        Me.lblFuelFlowFactorAbVal.Text = "0.000"
        Me.lblFuelFlowFactorAbVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFlowFactorAb
        '
        Me.numFuelFlowFactorAb.Location = New System.Drawing.Point(183, 71)
        Me.numFuelFlowFactorAb.Maximum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.numFuelFlowFactorAb.Name = "numFuelFlowFactorAb"
        Me.numFuelFlowFactorAb.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFlowFactorAb.TabIndex = 107
        Me.numFuelFlowFactorAb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFlowFactorAbInfo
        '
        Me.lblFuelFlowFactorAbInfo.Location = New System.Drawing.Point(202, 74)
        Me.lblFuelFlowFactorAbInfo.Name = "lblFuelFlowFactorAbInfo"
        Me.lblFuelFlowFactorAbInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblFuelFlowFactorAbInfo.TabIndex = 106
        Me.lblFuelFlowFactorAbInfo.Text = "fact"
        '
        'lblFuelFlowFactorAb
        '
        Me.lblFuelFlowFactorAb.Location = New System.Drawing.Point(16, 74)
        Me.lblFuelFlowFactorAb.Name = "lblFuelFlowFactorAb"
        Me.lblFuelFlowFactorAb.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFlowFactorAb.Size = New System.Drawing.Size(123, 14)
        Me.lblFuelFlowFactorAb.TabIndex = 105
        Me.lblFuelFlowFactorAb.Text = "FuelFlow Factor Ab"
        '
        'txtFuelFlowFactorNormal
        '
        Me.txtFuelFlowFactorNormal.Location = New System.Drawing.Point(254, 45)
        Me.txtFuelFlowFactorNormal.Name = "txtFuelFlowFactorNormal"
        Me.txtFuelFlowFactorNormal.Size = New System.Drawing.Size(150, 20)
        Me.txtFuelFlowFactorNormal.TabIndex = 104
        '
        'lblFuelFlowFactorNormalVal
        '
        Me.lblFuelFlowFactorNormalVal.Location = New System.Drawing.Point(142, 48)
        Me.lblFuelFlowFactorNormalVal.Name = "lblFuelFlowFactorNormalVal"
        Me.lblFuelFlowFactorNormalVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFuelFlowFactorNormalVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFuelFlowFactorNormalVal.TabIndex = 103
        Me.lblFuelFlowFactorNormalVal.Text = "0.000"
        Me.lblFuelFlowFactorNormalVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFuelFlowFactorNormal
        '
        Me.numFuelFlowFactorNormal.Location = New System.Drawing.Point(183, 45)
        Me.numFuelFlowFactorNormal.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.numFuelFlowFactorNormal.Name = "numFuelFlowFactorNormal"
        Me.numFuelFlowFactorNormal.Size = New System.Drawing.Size(18, 20)
        Me.numFuelFlowFactorNormal.TabIndex = 102
        Me.numFuelFlowFactorNormal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFuelFlowFactorNormalInfo
        '
        Me.lblFuelFlowFactorNormalInfo.Location = New System.Drawing.Point(202, 48)
        Me.lblFuelFlowFactorNormalInfo.Name = "lblFuelFlowFactorNormalInfo"
        Me.lblFuelFlowFactorNormalInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblFuelFlowFactorNormalInfo.TabIndex = 101
        Me.lblFuelFlowFactorNormalInfo.Text = "fact"
        '
        'lblFuelFlowFactorNormal
        '
        Me.lblFuelFlowFactorNormal.Location = New System.Drawing.Point(16, 48)
        Me.lblFuelFlowFactorNormal.Name = "lblFuelFlowFactorNormal"
        Me.lblFuelFlowFactorNormal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFuelFlowFactorNormal.Size = New System.Drawing.Size(123, 14)
        Me.lblFuelFlowFactorNormal.TabIndex = 100
        Me.lblFuelFlowFactorNormal.Text = "FuelFlow Factor Normal"
        '
        'grpTanker
        '
        Me.grpTanker.Controls.Add(Me.btnDrogueLocChange)
        Me.grpTanker.Controls.Add(Me.btnBoomLocChange)
        Me.grpTanker.Controls.Add(Me.txtTankerRefuelServiceType)
        Me.grpTanker.Controls.Add(Me.chbTankerRefuelServiceType)
        Me.grpTanker.Controls.Add(Me.cboTankerRefuelServiceType)
        Me.grpTanker.Controls.Add(Me.lblTankerRefuelServiceTypeInfo)
        Me.grpTanker.Controls.Add(Me.txtRefuelFMRollRateFactor)
        Me.grpTanker.Controls.Add(Me.lblRefuelFMRollRateFactorVal)
        Me.grpTanker.Controls.Add(Me.lblRefuelFMRollRateFactor)
        Me.grpTanker.Controls.Add(Me.numRefuelFMRollRateFactor)
        Me.grpTanker.Controls.Add(Me.lblRefuelFMRollRateFactorInfo)
        Me.grpTanker.Controls.Add(Me.txtActiveDrogue)
        Me.grpTanker.Controls.Add(Me.lblActiveDrogueVal)
        Me.grpTanker.Controls.Add(Me.lblActiveDrogue)
        Me.grpTanker.Controls.Add(Me.numActiveDrogue)
        Me.grpTanker.Controls.Add(Me.lblActiveDrogueInfo)
        Me.grpTanker.Controls.Add(Me.txtBoomStoredAngle)
        Me.grpTanker.Controls.Add(Me.lblBoomStoredAngleVal)
        Me.grpTanker.Controls.Add(Me.lblBoomStoredAngle)
        Me.grpTanker.Controls.Add(Me.numBoomStoredAngle)
        Me.grpTanker.Controls.Add(Me.lblBoomStoredAngleInfo)
        Me.grpTanker.Controls.Add(Me.txtDrogueExt)
        Me.grpTanker.Controls.Add(Me.lblDrogueExtVal)
        Me.grpTanker.Controls.Add(Me.lblDrogueExt)
        Me.grpTanker.Controls.Add(Me.numDrogueExt)
        Me.grpTanker.Controls.Add(Me.lblDrogueExtInfo)
        Me.grpTanker.Controls.Add(Me.txtDrogueRFPos)
        Me.grpTanker.Controls.Add(Me.lblDrogueRFPos)
        Me.grpTanker.Controls.Add(Me.txtnDrogues)
        Me.grpTanker.Controls.Add(Me.lblnDroguesVal)
        Me.grpTanker.Controls.Add(Me.lblnDrogues)
        Me.grpTanker.Controls.Add(Me.numnDrogues)
        Me.grpTanker.Controls.Add(Me.lblnDroguesInfo)
        Me.grpTanker.Controls.Add(Me.txtBoomRFPos)
        Me.grpTanker.Controls.Add(Me.lblBoomRFPosX)
        Me.grpTanker.Controls.Add(Me.chbAcIsTanker)
        Me.grpTanker.Controls.Add(Me.txtnBooms)
        Me.grpTanker.Controls.Add(Me.lblnBoomsVal)
        Me.grpTanker.Controls.Add(Me.lblnBooms)
        Me.grpTanker.Controls.Add(Me.numnBooms)
        Me.grpTanker.Controls.Add(Me.lblnBoomsInfo)
        Me.grpTanker.Controls.Add(Me.lblBoomRFPosZVal)
        Me.grpTanker.Controls.Add(Me.lblBoomRFPosYVal)
        Me.grpTanker.Controls.Add(Me.lblBoomRFPosXVal)
        Me.grpTanker.Controls.Add(Me.lblDrogueRFPosZVal)
        Me.grpTanker.Controls.Add(Me.lblDrogueRFPosYVal)
        Me.grpTanker.Controls.Add(Me.lblDrogueRFPosXVal)
        Me.grpTanker.ForeColor = System.Drawing.Color.Black
        Me.grpTanker.Location = New System.Drawing.Point(813, 3)
        Me.grpTanker.Name = "grpTanker"
        Me.grpTanker.Size = New System.Drawing.Size(410, 335)
        Me.grpTanker.TabIndex = 153
        Me.grpTanker.TabStop = False
        Me.grpTanker.Text = "Tanker"
        '
        'btnDrogueLocChange
        '
        Me.btnDrogueLocChange.Location = New System.Drawing.Point(278, 173)
        Me.btnDrogueLocChange.Name = "btnDrogueLocChange"
        Me.btnDrogueLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnDrogueLocChange.TabIndex = 183
        Me.btnDrogueLocChange.Text = "Change"
        Me.btnDrogueLocChange.UseVisualStyleBackColor = True
        '
        'btnBoomLocChange
        '
        Me.btnBoomLocChange.Location = New System.Drawing.Point(278, 91)
        Me.btnBoomLocChange.Name = "btnBoomLocChange"
        Me.btnBoomLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnBoomLocChange.TabIndex = 182
        Me.btnBoomLocChange.Text = "Change"
        Me.btnBoomLocChange.UseVisualStyleBackColor = True
        '
        'txtTankerRefuelServiceType
        '
        Me.txtTankerRefuelServiceType.Location = New System.Drawing.Point(259, 40)
        Me.txtTankerRefuelServiceType.Name = "txtTankerRefuelServiceType"
        Me.txtTankerRefuelServiceType.Size = New System.Drawing.Size(144, 20)
        Me.txtTankerRefuelServiceType.TabIndex = 176
        '
        'chbTankerRefuelServiceType
        '
        Me.chbTankerRefuelServiceType.AutoSize = True
        Me.chbTankerRefuelServiceType.Location = New System.Drawing.Point(30, 42)
        Me.chbTankerRefuelServiceType.Name = "chbTankerRefuelServiceType"
        Me.chbTankerRefuelServiceType.Size = New System.Drawing.Size(89, 17)
        Me.chbTankerRefuelServiceType.TabIndex = 175
        Me.chbTankerRefuelServiceType.Text = "Service Type"
        Me.chbTankerRefuelServiceType.UseVisualStyleBackColor = True
        '
        'cboTankerRefuelServiceType
        '
        Me.cboTankerRefuelServiceType.FormattingEnabled = True
        Me.cboTankerRefuelServiceType.Items.AddRange(New Object() {"NONE", "BOOM", "DROGUE", "BOTH", "EITHER"})
        Me.cboTankerRefuelServiceType.Location = New System.Drawing.Point(137, 40)
        Me.cboTankerRefuelServiceType.Name = "cboTankerRefuelServiceType"
        Me.cboTankerRefuelServiceType.Size = New System.Drawing.Size(69, 22)
        Me.cboTankerRefuelServiceType.TabIndex = 173
        '
        'lblTankerRefuelServiceTypeInfo
        '
        Me.lblTankerRefuelServiceTypeInfo.AutoSize = True
        Me.lblTankerRefuelServiceTypeInfo.Location = New System.Drawing.Point(208, 44)
        Me.lblTankerRefuelServiceTypeInfo.Name = "lblTankerRefuelServiceTypeInfo"
        Me.lblTankerRefuelServiceTypeInfo.Size = New System.Drawing.Size(10, 14)
        Me.lblTankerRefuelServiceTypeInfo.TabIndex = 174
        Me.lblTankerRefuelServiceTypeInfo.Text = "."
        '
        'txtRefuelFMRollRateFactor
        '
        Me.txtRefuelFMRollRateFactor.Location = New System.Drawing.Point(259, 253)
        Me.txtRefuelFMRollRateFactor.Name = "txtRefuelFMRollRateFactor"
        Me.txtRefuelFMRollRateFactor.Size = New System.Drawing.Size(144, 20)
        Me.txtRefuelFMRollRateFactor.TabIndex = 172
        '
        'lblRefuelFMRollRateFactorVal
        '
        Me.lblRefuelFMRollRateFactorVal.Location = New System.Drawing.Point(147, 256)
        Me.lblRefuelFMRollRateFactorVal.Name = "lblRefuelFMRollRateFactorVal"
        Me.lblRefuelFMRollRateFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRefuelFMRollRateFactorVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRefuelFMRollRateFactorVal.TabIndex = 171
        Me.lblRefuelFMRollRateFactorVal.Text = "0"
        Me.lblRefuelFMRollRateFactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRefuelFMRollRateFactor
        '
        Me.lblRefuelFMRollRateFactor.Location = New System.Drawing.Point(26, 256)
        Me.lblRefuelFMRollRateFactor.Name = "lblRefuelFMRollRateFactor"
        Me.lblRefuelFMRollRateFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRefuelFMRollRateFactor.Size = New System.Drawing.Size(118, 14)
        Me.lblRefuelFMRollRateFactor.TabIndex = 168
        Me.lblRefuelFMRollRateFactor.Text = "Tanker Roll Rate Fact"
        '
        'numRefuelFMRollRateFactor
        '
        Me.numRefuelFMRollRateFactor.Location = New System.Drawing.Point(188, 253)
        Me.numRefuelFMRollRateFactor.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numRefuelFMRollRateFactor.Name = "numRefuelFMRollRateFactor"
        Me.numRefuelFMRollRateFactor.Size = New System.Drawing.Size(18, 20)
        Me.numRefuelFMRollRateFactor.TabIndex = 170
        Me.numRefuelFMRollRateFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRefuelFMRollRateFactorInfo
        '
        Me.lblRefuelFMRollRateFactorInfo.Location = New System.Drawing.Point(207, 256)
        Me.lblRefuelFMRollRateFactorInfo.Name = "lblRefuelFMRollRateFactorInfo"
        Me.lblRefuelFMRollRateFactorInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRefuelFMRollRateFactorInfo.TabIndex = 169
        '
        'txtActiveDrogue
        '
        Me.txtActiveDrogue.Location = New System.Drawing.Point(259, 227)
        Me.txtActiveDrogue.Name = "txtActiveDrogue"
        Me.txtActiveDrogue.Size = New System.Drawing.Size(144, 20)
        Me.txtActiveDrogue.TabIndex = 167
        '
        'lblActiveDrogueVal
        '
        Me.lblActiveDrogueVal.Location = New System.Drawing.Point(147, 230)
        Me.lblActiveDrogueVal.Name = "lblActiveDrogueVal"
        Me.lblActiveDrogueVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActiveDrogueVal.Size = New System.Drawing.Size(40, 13)
        Me.lblActiveDrogueVal.TabIndex = 166
        Me.lblActiveDrogueVal.Text = "0"
        Me.lblActiveDrogueVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblActiveDrogue
        '
        Me.lblActiveDrogue.Location = New System.Drawing.Point(26, 230)
        Me.lblActiveDrogue.Name = "lblActiveDrogue"
        Me.lblActiveDrogue.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblActiveDrogue.Size = New System.Drawing.Size(118, 14)
        Me.lblActiveDrogue.TabIndex = 163
        Me.lblActiveDrogue.Text = "Active Drogue"
        '
        'numActiveDrogue
        '
        Me.numActiveDrogue.Location = New System.Drawing.Point(188, 227)
        Me.numActiveDrogue.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numActiveDrogue.Name = "numActiveDrogue"
        Me.numActiveDrogue.Size = New System.Drawing.Size(18, 20)
        Me.numActiveDrogue.TabIndex = 165
        Me.numActiveDrogue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numActiveDrogue.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'lblActiveDrogueInfo
        '
        Me.lblActiveDrogueInfo.Location = New System.Drawing.Point(207, 230)
        Me.lblActiveDrogueInfo.Name = "lblActiveDrogueInfo"
        Me.lblActiveDrogueInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblActiveDrogueInfo.TabIndex = 164
        Me.lblActiveDrogueInfo.Text = "Slot nr"
        '
        'txtBoomStoredAngle
        '
        Me.txtBoomStoredAngle.Location = New System.Drawing.Point(259, 118)
        Me.txtBoomStoredAngle.Name = "txtBoomStoredAngle"
        Me.txtBoomStoredAngle.Size = New System.Drawing.Size(144, 20)
        Me.txtBoomStoredAngle.TabIndex = 162
        '
        'lblBoomStoredAngleVal
        '
        Me.lblBoomStoredAngleVal.Location = New System.Drawing.Point(147, 121)
        Me.lblBoomStoredAngleVal.Name = "lblBoomStoredAngleVal"
        Me.lblBoomStoredAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBoomStoredAngleVal.Size = New System.Drawing.Size(40, 13)
        Me.lblBoomStoredAngleVal.TabIndex = 161
        Me.lblBoomStoredAngleVal.Text = "0"
        Me.lblBoomStoredAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBoomStoredAngle
        '
        Me.lblBoomStoredAngle.Location = New System.Drawing.Point(26, 121)
        Me.lblBoomStoredAngle.Name = "lblBoomStoredAngle"
        Me.lblBoomStoredAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblBoomStoredAngle.Size = New System.Drawing.Size(118, 14)
        Me.lblBoomStoredAngle.TabIndex = 158
        Me.lblBoomStoredAngle.Text = "Boom Stored Angle"
        '
        'numBoomStoredAngle
        '
        Me.numBoomStoredAngle.Location = New System.Drawing.Point(188, 118)
        Me.numBoomStoredAngle.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numBoomStoredAngle.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.numBoomStoredAngle.Name = "numBoomStoredAngle"
        Me.numBoomStoredAngle.Size = New System.Drawing.Size(18, 20)
        Me.numBoomStoredAngle.TabIndex = 160
        Me.numBoomStoredAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBoomStoredAngleInfo
        '
        Me.lblBoomStoredAngleInfo.Location = New System.Drawing.Point(207, 121)
        Me.lblBoomStoredAngleInfo.Name = "lblBoomStoredAngleInfo"
        Me.lblBoomStoredAngleInfo.Size = New System.Drawing.Size(60, 14)
        Me.lblBoomStoredAngleInfo.TabIndex = 159
        Me.lblBoomStoredAngleInfo.Text = "deg (+ up)"
        '
        'txtDrogueExt
        '
        Me.txtDrogueExt.Location = New System.Drawing.Point(259, 201)
        Me.txtDrogueExt.Name = "txtDrogueExt"
        Me.txtDrogueExt.Size = New System.Drawing.Size(144, 20)
        Me.txtDrogueExt.TabIndex = 157
        '
        'lblDrogueExtVal
        '
        Me.lblDrogueExtVal.Location = New System.Drawing.Point(147, 204)
        Me.lblDrogueExtVal.Name = "lblDrogueExtVal"
        Me.lblDrogueExtVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDrogueExtVal.Size = New System.Drawing.Size(40, 13)
        Me.lblDrogueExtVal.TabIndex = 156
        Me.lblDrogueExtVal.Text = "0"
        Me.lblDrogueExtVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDrogueExt
        '
        Me.lblDrogueExt.Location = New System.Drawing.Point(26, 204)
        Me.lblDrogueExt.Name = "lblDrogueExt"
        Me.lblDrogueExt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDrogueExt.Size = New System.Drawing.Size(118, 14)
        Me.lblDrogueExt.TabIndex = 153
        Me.lblDrogueExt.Text = "Drogue Ext lenght"
        '
        'numDrogueExt
        '
        Me.numDrogueExt.Location = New System.Drawing.Point(188, 201)
        Me.numDrogueExt.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numDrogueExt.Name = "numDrogueExt"
        Me.numDrogueExt.Size = New System.Drawing.Size(18, 20)
        Me.numDrogueExt.TabIndex = 155
        Me.numDrogueExt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDrogueExt.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'lblDrogueExtInfo
        '
        Me.lblDrogueExtInfo.Location = New System.Drawing.Point(207, 204)
        Me.lblDrogueExtInfo.Name = "lblDrogueExtInfo"
        Me.lblDrogueExtInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblDrogueExtInfo.TabIndex = 154
        Me.lblDrogueExtInfo.Text = "feet"
        '
        'txtDrogueRFPos
        '
        Me.txtDrogueRFPos.Location = New System.Drawing.Point(307, 175)
        Me.txtDrogueRFPos.Name = "txtDrogueRFPos"
        Me.txtDrogueRFPos.Size = New System.Drawing.Size(96, 20)
        Me.txtDrogueRFPos.TabIndex = 152
        '
        'lblDrogueRFPos
        '
        Me.lblDrogueRFPos.Location = New System.Drawing.Point(27, 177)
        Me.lblDrogueRFPos.Name = "lblDrogueRFPos"
        Me.lblDrogueRFPos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDrogueRFPos.Size = New System.Drawing.Size(117, 14)
        Me.lblDrogueRFPos.TabIndex = 145
        Me.lblDrogueRFPos.Text = "Drogue RF Pos X, Y, Z"
        '
        'txtnDrogues
        '
        Me.txtnDrogues.Location = New System.Drawing.Point(259, 149)
        Me.txtnDrogues.Name = "txtnDrogues"
        Me.txtnDrogues.Size = New System.Drawing.Size(144, 20)
        Me.txtnDrogues.TabIndex = 144
        '
        'lblnDroguesVal
        '
        Me.lblnDroguesVal.Location = New System.Drawing.Point(147, 152)
        Me.lblnDroguesVal.Name = "lblnDroguesVal"
        Me.lblnDroguesVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnDroguesVal.Size = New System.Drawing.Size(40, 13)
        Me.lblnDroguesVal.TabIndex = 143
        Me.lblnDroguesVal.Text = "0"
        Me.lblnDroguesVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblnDrogues
        '
        Me.lblnDrogues.Location = New System.Drawing.Point(26, 152)
        Me.lblnDrogues.Name = "lblnDrogues"
        Me.lblnDrogues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblnDrogues.Size = New System.Drawing.Size(118, 14)
        Me.lblnDrogues.TabIndex = 140
        Me.lblnDrogues.Text = "Nr of Drogues"
        '
        'numnDrogues
        '
        Me.numnDrogues.Location = New System.Drawing.Point(188, 149)
        Me.numnDrogues.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numnDrogues.Name = "numnDrogues"
        Me.numnDrogues.Size = New System.Drawing.Size(18, 20)
        Me.numnDrogues.TabIndex = 142
        Me.numnDrogues.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numnDrogues.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'lblnDroguesInfo
        '
        Me.lblnDroguesInfo.Location = New System.Drawing.Point(207, 152)
        Me.lblnDroguesInfo.Name = "lblnDroguesInfo"
        Me.lblnDroguesInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblnDroguesInfo.TabIndex = 141
        '
        'txtBoomRFPos
        '
        Me.txtBoomRFPos.Location = New System.Drawing.Point(307, 92)
        Me.txtBoomRFPos.Name = "txtBoomRFPos"
        Me.txtBoomRFPos.Size = New System.Drawing.Size(96, 20)
        Me.txtBoomRFPos.TabIndex = 139
        '
        'lblBoomRFPosX
        '
        Me.lblBoomRFPosX.Location = New System.Drawing.Point(33, 95)
        Me.lblBoomRFPosX.Name = "lblBoomRFPosX"
        Me.lblBoomRFPosX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblBoomRFPosX.Size = New System.Drawing.Size(111, 14)
        Me.lblBoomRFPosX.TabIndex = 130
        Me.lblBoomRFPosX.Text = "Boom RF Pos X, Y, Z"
        '
        'chbAcIsTanker
        '
        Me.chbAcIsTanker.AutoSize = True
        Me.chbAcIsTanker.Location = New System.Drawing.Point(30, 19)
        Me.chbAcIsTanker.Name = "chbAcIsTanker"
        Me.chbAcIsTanker.Size = New System.Drawing.Size(362, 17)
        Me.chbAcIsTanker.TabIndex = 125
        Me.chbAcIsTanker.Text = "Aircraft is a tanker (if checked, the values below are included in the file)"
        Me.chbAcIsTanker.UseVisualStyleBackColor = True
        '
        'txtnBooms
        '
        Me.txtnBooms.Location = New System.Drawing.Point(259, 68)
        Me.txtnBooms.Name = "txtnBooms"
        Me.txtnBooms.Size = New System.Drawing.Size(144, 20)
        Me.txtnBooms.TabIndex = 124
        '
        'lblnBoomsVal
        '
        Me.lblnBoomsVal.Location = New System.Drawing.Point(147, 71)
        Me.lblnBoomsVal.Name = "lblnBoomsVal"
        Me.lblnBoomsVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblnBoomsVal.Size = New System.Drawing.Size(40, 13)
        Me.lblnBoomsVal.TabIndex = 123
        Me.lblnBoomsVal.Text = "0"
        Me.lblnBoomsVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblnBooms
        '
        Me.lblnBooms.Location = New System.Drawing.Point(26, 71)
        Me.lblnBooms.Name = "lblnBooms"
        Me.lblnBooms.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblnBooms.Size = New System.Drawing.Size(118, 14)
        Me.lblnBooms.TabIndex = 120
        Me.lblnBooms.Text = "Nr of Booms"
        '
        'numnBooms
        '
        Me.numnBooms.Location = New System.Drawing.Point(188, 68)
        Me.numnBooms.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numnBooms.Name = "numnBooms"
        Me.numnBooms.Size = New System.Drawing.Size(18, 20)
        Me.numnBooms.TabIndex = 122
        Me.numnBooms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numnBooms.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'lblnBoomsInfo
        '
        Me.lblnBoomsInfo.Location = New System.Drawing.Point(207, 71)
        Me.lblnBoomsInfo.Name = "lblnBoomsInfo"
        Me.lblnBoomsInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblnBoomsInfo.TabIndex = 121
        '
        'lblBoomRFPosZVal
        '
        Me.lblBoomRFPosZVal.Location = New System.Drawing.Point(228, 95)
        Me.lblBoomRFPosZVal.Name = "lblBoomRFPosZVal"
        Me.lblBoomRFPosZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBoomRFPosZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblBoomRFPosZVal.TabIndex = 138
        Me.lblBoomRFPosZVal.Text = "-000.00"
        Me.lblBoomRFPosZVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBoomRFPosYVal
        '
        Me.lblBoomRFPosYVal.Location = New System.Drawing.Point(186, 95)
        Me.lblBoomRFPosYVal.Name = "lblBoomRFPosYVal"
        Me.lblBoomRFPosYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBoomRFPosYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblBoomRFPosYVal.TabIndex = 135
        Me.lblBoomRFPosYVal.Text = "-000.00"
        Me.lblBoomRFPosYVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBoomRFPosXVal
        '
        Me.lblBoomRFPosXVal.Location = New System.Drawing.Point(144, 95)
        Me.lblBoomRFPosXVal.Name = "lblBoomRFPosXVal"
        Me.lblBoomRFPosXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBoomRFPosXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblBoomRFPosXVal.TabIndex = 132
        Me.lblBoomRFPosXVal.Text = "-000.00"
        Me.lblBoomRFPosXVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDrogueRFPosZVal
        '
        Me.lblDrogueRFPosZVal.Location = New System.Drawing.Point(228, 177)
        Me.lblDrogueRFPosZVal.Name = "lblDrogueRFPosZVal"
        Me.lblDrogueRFPosZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDrogueRFPosZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblDrogueRFPosZVal.TabIndex = 151
        Me.lblDrogueRFPosZVal.Text = "-000.00"
        Me.lblDrogueRFPosZVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDrogueRFPosYVal
        '
        Me.lblDrogueRFPosYVal.Location = New System.Drawing.Point(186, 177)
        Me.lblDrogueRFPosYVal.Name = "lblDrogueRFPosYVal"
        Me.lblDrogueRFPosYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDrogueRFPosYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblDrogueRFPosYVal.TabIndex = 149
        Me.lblDrogueRFPosYVal.Text = "-000.00"
        Me.lblDrogueRFPosYVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDrogueRFPosXVal
        '
        Me.lblDrogueRFPosXVal.Location = New System.Drawing.Point(144, 177)
        Me.lblDrogueRFPosXVal.Name = "lblDrogueRFPosXVal"
        Me.lblDrogueRFPosXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDrogueRFPosXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblDrogueRFPosXVal.TabIndex = 147
        Me.lblDrogueRFPosXVal.Text = "-000.00"
        Me.lblDrogueRFPosXVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ttpFuel
        '
        Me.ttpFuel.IsBalloon = True
        '
        'cntFuel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpRefuelProbe)
        Me.Controls.Add(Me.grpAirAirRefuel)
        Me.Controls.Add(Me.grpQuantity)
        Me.Controls.Add(Me.grpFuelFlow)
        Me.Controls.Add(Me.grpTanker)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "cntFuel"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpRefuelProbe.ResumeLayout(False)
        Me.grpRefuelProbe.PerformLayout()
        CType(Me.numAnimRefuelRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimRefuelAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAirAirRefuel.ResumeLayout(False)
        Me.grpAirAirRefuel.PerformLayout()
        CType(Me.numShortLeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLongLeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesiredClosureFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDecelDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIL78Factor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAIBoomDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRefuelRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRefuelAltitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRefuelSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpQuantity.ResumeLayout(False)
        Me.grpQuantity.PerformLayout()
        CType(Me.numFuelWingExtRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelClineRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelWingFrRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelWingAlRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelAft1Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFwd2Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFwd1Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelAftResRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFwdResRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMinimum.ResumeLayout(False)
        Me.grpMinimum.PerformLayout()
        CType(Me.numFuelMinFwd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelMinAft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelWingFr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelWingAl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelAft1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFwd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFwd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelAftRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFwdRes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFuelFlow.ResumeLayout(False)
        Me.grpFuelFlow.PerformLayout()
        CType(Me.numFuelGaugeMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinFuelFlow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFlowFactorAb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelFlowFactorNormal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTanker.ResumeLayout(False)
        Me.grpTanker.PerformLayout()
        CType(Me.numRefuelFMRollRateFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numActiveDrogue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBoomStoredAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDrogueExt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numnDrogues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numnBooms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
