Partial Class cntAiBehaviour
    Inherits System.Windows.Forms.UserControl

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpTargetThreat = New System.Windows.Forms.GroupBox()
        Me.chbIsLongBurnThreat = New System.Windows.Forms.CheckBox()
        Me.txtIsLongBurnThreat = New System.Windows.Forms.TextBox()
        Me.chbIsShortBurnThreat = New System.Windows.Forms.CheckBox()
        Me.txtIsShortBurnThreat = New System.Windows.Forms.TextBox()
        Me.txtMaxWEZtaStart = New System.Windows.Forms.TextBox()
        Me.lblMaxWEZtaStartVal = New System.Windows.Forms.Label()
        Me.numMaxWEZtaStart = New System.Windows.Forms.NumericUpDown()
        Me.lblMaxWEZtaStartInfo = New System.Windows.Forms.Label()
        Me.lblMaxWEZtaStart = New System.Windows.Forms.Label()
        Me.txtAddMARIdedSpike = New System.Windows.Forms.TextBox()
        Me.lblAddMARIdedSpikeVal = New System.Windows.Forms.Label()
        Me.numAddMARIdedSpike = New System.Windows.Forms.NumericUpDown()
        Me.lblAddMARIdedSpikeInfo = New System.Windows.Forms.Label()
        Me.lblAddMARIdedSpike = New System.Windows.Forms.Label()
        Me.txtAddMARIded28k = New System.Windows.Forms.TextBox()
        Me.lblAddMARIded28kVal = New System.Windows.Forms.Label()
        Me.numAddMARIded28k = New System.Windows.Forms.NumericUpDown()
        Me.lblAddMARIded28kInfo = New System.Windows.Forms.Label()
        Me.lblAddMARIded28k = New System.Windows.Forms.Label()
        Me.txtAddMARIded18k = New System.Windows.Forms.TextBox()
        Me.lblAddMARIded18kVal = New System.Windows.Forms.Label()
        Me.numAddMARIded18k = New System.Windows.Forms.NumericUpDown()
        Me.lblAddMARIded18kInfo = New System.Windows.Forms.Label()
        Me.lblAddMARIded18k = New System.Windows.Forms.Label()
        Me.txtAddMARIded5k = New System.Windows.Forms.TextBox()
        Me.lblAddMARIded5kVal = New System.Windows.Forms.Label()
        Me.numAddMARIded5k = New System.Windows.Forms.NumericUpDown()
        Me.lblAddMARIded5kInfo = New System.Windows.Forms.Label()
        Me.lblAddMARIded5k = New System.Windows.Forms.Label()
        Me.txtMaxMARIdedStart = New System.Windows.Forms.TextBox()
        Me.lblMaxMARIdedStartVal = New System.Windows.Forms.Label()
        Me.numMaxMARIdedStart = New System.Windows.Forms.NumericUpDown()
        Me.lblMaxMARIdedStartInfo = New System.Windows.Forms.Label()
        Me.lblMaxMARIdedStart = New System.Windows.Forms.Label()
        Me.txtMinTGTMAR = New System.Windows.Forms.TextBox()
        Me.lblMinTGTMARVal = New System.Windows.Forms.Label()
        Me.numMinTGTMAR = New System.Windows.Forms.NumericUpDown()
        Me.lblMinTGTMARInfo = New System.Windows.Forms.Label()
        Me.lblMinTGTMAR = New System.Windows.Forms.Label()
        Me.grpLanding = New System.Windows.Forms.GroupBox()
        Me.lblAiLandingOffsetVal = New System.Windows.Forms.Label()
        Me.lblAiLandingOffset = New System.Windows.Forms.Label()
        Me.txtAiLandingOffset = New System.Windows.Forms.TextBox()
        Me.lblAiLandingOffsetInfo = New System.Windows.Forms.Label()
        Me.numAiLandingOffset = New System.Windows.Forms.NumericUpDown()
        Me.lblLandingAoa = New System.Windows.Forms.Label()
        Me.txtLandingAoa = New System.Windows.Forms.TextBox()
        Me.lblLandingAoaInfo = New System.Windows.Forms.Label()
        Me.numLandingAoa = New System.Windows.Forms.NumericUpDown()
        Me.lblLandingAoaVal = New System.Windows.Forms.Label()
        Me.grpClimb = New System.Windows.Forms.GroupBox()
        Me.lblMinClimbRate = New System.Windows.Forms.Label()
        Me.lblOptClimbMach = New System.Windows.Forms.Label()
        Me.lblOptClimbSpeed = New System.Windows.Forms.Label()
        Me.lblMaxClimbPitch = New System.Windows.Forms.Label()
        Me.lblMinClimbRateInfo = New System.Windows.Forms.Label()
        Me.txtMinClimbRate = New System.Windows.Forms.TextBox()
        Me.numMinClimbRate = New System.Windows.Forms.NumericUpDown()
        Me.lblMinClimbRateVal = New System.Windows.Forms.Label()
        Me.numMaxClimbPitch = New System.Windows.Forms.NumericUpDown()
        Me.lblMaxClimbPitchInfo = New System.Windows.Forms.Label()
        Me.lblMaxClimbPitchVal = New System.Windows.Forms.Label()
        Me.txtMaxClimbPitch = New System.Windows.Forms.TextBox()
        Me.lblOptClimbSpeedInfo = New System.Windows.Forms.Label()
        Me.numOptClimbSpeed = New System.Windows.Forms.NumericUpDown()
        Me.lblOptClimbSpeedVal = New System.Windows.Forms.Label()
        Me.txtOptClimbSpeed = New System.Windows.Forms.TextBox()
        Me.lblOptClimbMachInfo = New System.Windows.Forms.Label()
        Me.txtOptClimbMach = New System.Windows.Forms.TextBox()
        Me.numOptClimbMach = New System.Windows.Forms.NumericUpDown()
        Me.lblOptClimbMachVal = New System.Windows.Forms.Label()
        Me.grpIdontKnowYet = New System.Windows.Forms.GroupBox()
        Me.txtFollowRate = New System.Windows.Forms.TextBox()
        Me.lblFollowRateVal = New System.Windows.Forms.Label()
        Me.numFollowRate = New System.Windows.Forms.NumericUpDown()
        Me.lblFollowRateInfo = New System.Windows.Forms.Label()
        Me.lblFollowRate = New System.Windows.Forms.Label()
        Me.chbLargePark = New System.Windows.Forms.CheckBox()
        Me.txtLargePark = New System.Windows.Forms.TextBox()
        Me.txtFumesFactor = New System.Windows.Forms.TextBox()
        Me.lblFumesFactorVal = New System.Windows.Forms.Label()
        Me.numFumesFactor = New System.Windows.Forms.NumericUpDown()
        Me.lblFumesFactorInfo = New System.Windows.Forms.Label()
        Me.lblFumesFactor = New System.Windows.Forms.Label()
        Me.txtBingoFactor = New System.Windows.Forms.TextBox()
        Me.lblBingoFactorVal = New System.Windows.Forms.Label()
        Me.numBingoFactor = New System.Windows.Forms.NumericUpDown()
        Me.lblBingoFactorInfo = New System.Windows.Forms.Label()
        Me.lblBingoFactor = New System.Windows.Forms.Label()
        Me.txtRollLimitForAiInWP = New System.Windows.Forms.TextBox()
        Me.lblRollLimitForAiInWPVal = New System.Windows.Forms.Label()
        Me.numRollLimitForAiInWP = New System.Windows.Forms.NumericUpDown()
        Me.lblRollLimitForAiInWPInfo = New System.Windows.Forms.Label()
        Me.lblRollLimitForAiInWP = New System.Windows.Forms.Label()
        Me.txtJokerFactor = New System.Windows.Forms.TextBox()
        Me.lblJokerFactorVal = New System.Windows.Forms.Label()
        Me.numJokerFactor = New System.Windows.Forms.NumericUpDown()
        Me.lblJokerFactorInfo = New System.Windows.Forms.Label()
        Me.lblJokerFactor = New System.Windows.Forms.Label()
        Me.txtBingoReturnDistance = New System.Windows.Forms.TextBox()
        Me.lblBingoReturnDistance = New System.Windows.Forms.Label()
        Me.lblBingoReturnDistanceVal = New System.Windows.Forms.Label()
        Me.numBingoReturnDistance = New System.Windows.Forms.NumericUpDown()
        Me.lblBingoReturnDistanceInfo = New System.Windows.Forms.Label()
        Me.grpTakeoffLanding = New System.Windows.Forms.GroupBox()
        Me.txtMinTakeoffRunwayLength = New System.Windows.Forms.TextBox()
        Me.lblMinTakeoffRunwayLengthVal = New System.Windows.Forms.Label()
        Me.numMinTakeoffRunwayLength = New System.Windows.Forms.NumericUpDown()
        Me.lblMinTakeoffRunwayLengthInfo = New System.Windows.Forms.Label()
        Me.lblMinTakeoffRunwayLength = New System.Windows.Forms.Label()
        Me.lblOptTakeoffPitch = New System.Windows.Forms.Label()
        Me.lblGearRetractAlt = New System.Windows.Forms.Label()
        Me.txtGearRetractAlt = New System.Windows.Forms.TextBox()
        Me.lblGearRetractAltVal = New System.Windows.Forms.Label()
        Me.numGearRetractAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblGearRetractAltIngo = New System.Windows.Forms.Label()
        Me.txtOptTakeoffPitch = New System.Windows.Forms.TextBox()
        Me.lblOptTakeoffPitchVal = New System.Windows.Forms.Label()
        Me.numOptTakeoffPitch = New System.Windows.Forms.NumericUpDown()
        Me.lblOptTakeoffPitchInfo = New System.Windows.Forms.Label()
        Me.txtThetaMax = New System.Windows.Forms.TextBox()
        Me.lblThetaMaxVal = New System.Windows.Forms.Label()
        Me.numThetaMax = New System.Windows.Forms.NumericUpDown()
        Me.lblThetaMaxInfo = New System.Windows.Forms.Label()
        Me.lblThetaMax = New System.Windows.Forms.Label()
        Me.ttpAi = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpDescent = New System.Windows.Forms.GroupBox()
        Me.lblDescentPath = New System.Windows.Forms.Label()
        Me.txtDescentPath = New System.Windows.Forms.TextBox()
        Me.lblDescentPathInfo = New System.Windows.Forms.Label()
        Me.numDescentPath = New System.Windows.Forms.NumericUpDown()
        Me.lblDescentPathVal = New System.Windows.Forms.Label()
        Me.grpTargetThreat.SuspendLayout()
        CType(Me.numMaxWEZtaStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAddMARIdedSpike, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAddMARIded28k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAddMARIded18k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAddMARIded5k, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxMARIdedStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinTGTMAR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLanding.SuspendLayout()
        CType(Me.numAiLandingOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLandingAoa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpClimb.SuspendLayout()
        CType(Me.numMinClimbRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxClimbPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOptClimbSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOptClimbMach, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIdontKnowYet.SuspendLayout()
        CType(Me.numFollowRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFumesFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBingoFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRollLimitForAiInWP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJokerFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBingoReturnDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTakeoffLanding.SuspendLayout()
        CType(Me.numMinTakeoffRunwayLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGearRetractAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numOptTakeoffPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThetaMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDescent.SuspendLayout()
        CType(Me.numDescentPath, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTargetThreat
        '
        Me.grpTargetThreat.Controls.Add(Me.chbIsLongBurnThreat)
        Me.grpTargetThreat.Controls.Add(Me.txtIsLongBurnThreat)
        Me.grpTargetThreat.Controls.Add(Me.chbIsShortBurnThreat)
        Me.grpTargetThreat.Controls.Add(Me.txtIsShortBurnThreat)
        Me.grpTargetThreat.Controls.Add(Me.txtMaxWEZtaStart)
        Me.grpTargetThreat.Controls.Add(Me.lblMaxWEZtaStartVal)
        Me.grpTargetThreat.Controls.Add(Me.numMaxWEZtaStart)
        Me.grpTargetThreat.Controls.Add(Me.lblMaxWEZtaStartInfo)
        Me.grpTargetThreat.Controls.Add(Me.lblMaxWEZtaStart)
        Me.grpTargetThreat.Controls.Add(Me.txtAddMARIdedSpike)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIdedSpikeVal)
        Me.grpTargetThreat.Controls.Add(Me.numAddMARIdedSpike)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIdedSpikeInfo)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIdedSpike)
        Me.grpTargetThreat.Controls.Add(Me.txtAddMARIded28k)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded28kVal)
        Me.grpTargetThreat.Controls.Add(Me.numAddMARIded28k)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded28kInfo)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded28k)
        Me.grpTargetThreat.Controls.Add(Me.txtAddMARIded18k)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded18kVal)
        Me.grpTargetThreat.Controls.Add(Me.numAddMARIded18k)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded18kInfo)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded18k)
        Me.grpTargetThreat.Controls.Add(Me.txtAddMARIded5k)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded5kVal)
        Me.grpTargetThreat.Controls.Add(Me.numAddMARIded5k)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded5kInfo)
        Me.grpTargetThreat.Controls.Add(Me.lblAddMARIded5k)
        Me.grpTargetThreat.Controls.Add(Me.txtMaxMARIdedStart)
        Me.grpTargetThreat.Controls.Add(Me.lblMaxMARIdedStartVal)
        Me.grpTargetThreat.Controls.Add(Me.numMaxMARIdedStart)
        Me.grpTargetThreat.Controls.Add(Me.lblMaxMARIdedStartInfo)
        Me.grpTargetThreat.Controls.Add(Me.lblMaxMARIdedStart)
        Me.grpTargetThreat.Controls.Add(Me.txtMinTGTMAR)
        Me.grpTargetThreat.Controls.Add(Me.lblMinTGTMARVal)
        Me.grpTargetThreat.Controls.Add(Me.numMinTGTMAR)
        Me.grpTargetThreat.Controls.Add(Me.lblMinTGTMARInfo)
        Me.grpTargetThreat.Controls.Add(Me.lblMinTGTMAR)
        Me.grpTargetThreat.ForeColor = System.Drawing.Color.Black
        Me.grpTargetThreat.Location = New System.Drawing.Point(395, 227)
        Me.grpTargetThreat.Name = "grpTargetThreat"
        Me.grpTargetThreat.Size = New System.Drawing.Size(420, 263)
        Me.grpTargetThreat.TabIndex = 10
        Me.grpTargetThreat.TabStop = False
        Me.grpTargetThreat.Text = "Target and Threat"
        '
        'chbIsLongBurnThreat
        '
        Me.chbIsLongBurnThreat.AutoSize = True
        Me.chbIsLongBurnThreat.Location = New System.Drawing.Point(66, 229)
        Me.chbIsLongBurnThreat.Name = "chbIsLongBurnThreat"
        Me.chbIsLongBurnThreat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbIsLongBurnThreat.Size = New System.Drawing.Size(120, 17)
        Me.chbIsLongBurnThreat.TabIndex = 226
        Me.chbIsLongBurnThreat.Text = "Is Long Burn Threat"
        Me.chbIsLongBurnThreat.UseVisualStyleBackColor = True
        '
        'txtIsLongBurnThreat
        '
        Me.txtIsLongBurnThreat.Location = New System.Drawing.Point(260, 227)
        Me.txtIsLongBurnThreat.Name = "txtIsLongBurnThreat"
        Me.txtIsLongBurnThreat.Size = New System.Drawing.Size(150, 20)
        Me.txtIsLongBurnThreat.TabIndex = 225
        '
        'chbIsShortBurnThreat
        '
        Me.chbIsShortBurnThreat.AutoSize = True
        Me.chbIsShortBurnThreat.Location = New System.Drawing.Point(64, 204)
        Me.chbIsShortBurnThreat.Name = "chbIsShortBurnThreat"
        Me.chbIsShortBurnThreat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbIsShortBurnThreat.Size = New System.Drawing.Size(121, 17)
        Me.chbIsShortBurnThreat.TabIndex = 224
        Me.chbIsShortBurnThreat.Text = "Is Short Burn Threat"
        Me.chbIsShortBurnThreat.UseVisualStyleBackColor = True
        '
        'txtIsShortBurnThreat
        '
        Me.txtIsShortBurnThreat.Location = New System.Drawing.Point(260, 201)
        Me.txtIsShortBurnThreat.Name = "txtIsShortBurnThreat"
        Me.txtIsShortBurnThreat.Size = New System.Drawing.Size(150, 20)
        Me.txtIsShortBurnThreat.TabIndex = 223
        '
        'txtMaxWEZtaStart
        '
        Me.txtMaxWEZtaStart.Location = New System.Drawing.Point(260, 175)
        Me.txtMaxWEZtaStart.Name = "txtMaxWEZtaStart"
        Me.txtMaxWEZtaStart.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxWEZtaStart.TabIndex = 218
        '
        'lblMaxWEZtaStartVal
        '
        Me.lblMaxWEZtaStartVal.Location = New System.Drawing.Point(158, 178)
        Me.lblMaxWEZtaStartVal.Name = "lblMaxWEZtaStartVal"
        Me.lblMaxWEZtaStartVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxWEZtaStartVal.Size = New System.Drawing.Size(30, 13)
        Me.lblMaxWEZtaStartVal.TabIndex = 217
        Me.lblMaxWEZtaStartVal.Text = "0"
        Me.lblMaxWEZtaStartVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMaxWEZtaStart
        '
        Me.numMaxWEZtaStart.Location = New System.Drawing.Point(189, 175)
        Me.numMaxWEZtaStart.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numMaxWEZtaStart.Name = "numMaxWEZtaStart"
        Me.numMaxWEZtaStart.Size = New System.Drawing.Size(18, 20)
        Me.numMaxWEZtaStart.TabIndex = 216
        Me.numMaxWEZtaStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMaxWEZtaStartInfo
        '
        Me.lblMaxWEZtaStartInfo.Location = New System.Drawing.Point(208, 178)
        Me.lblMaxWEZtaStartInfo.Name = "lblMaxWEZtaStartInfo"
        Me.lblMaxWEZtaStartInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblMaxWEZtaStartInfo.TabIndex = 215
        Me.lblMaxWEZtaStartInfo.Text = "."
        '
        'lblMaxWEZtaStart
        '
        Me.lblMaxWEZtaStart.Location = New System.Drawing.Point(23, 177)
        Me.lblMaxWEZtaStart.Name = "lblMaxWEZtaStart"
        Me.lblMaxWEZtaStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMaxWEZtaStart.Size = New System.Drawing.Size(122, 14)
        Me.lblMaxWEZtaStart.TabIndex = 214
        Me.lblMaxWEZtaStart.Text = "Max WEZ target Start"
        '
        'txtAddMARIdedSpike
        '
        Me.txtAddMARIdedSpike.Location = New System.Drawing.Point(260, 149)
        Me.txtAddMARIdedSpike.Name = "txtAddMARIdedSpike"
        Me.txtAddMARIdedSpike.Size = New System.Drawing.Size(150, 20)
        Me.txtAddMARIdedSpike.TabIndex = 213
        '
        'lblAddMARIdedSpikeVal
        '
        Me.lblAddMARIdedSpikeVal.Location = New System.Drawing.Point(158, 152)
        Me.lblAddMARIdedSpikeVal.Name = "lblAddMARIdedSpikeVal"
        Me.lblAddMARIdedSpikeVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddMARIdedSpikeVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAddMARIdedSpikeVal.TabIndex = 212
        Me.lblAddMARIdedSpikeVal.Text = "0"
        Me.lblAddMARIdedSpikeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAddMARIdedSpike
        '
        Me.numAddMARIdedSpike.Location = New System.Drawing.Point(189, 149)
        Me.numAddMARIdedSpike.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAddMARIdedSpike.Name = "numAddMARIdedSpike"
        Me.numAddMARIdedSpike.Size = New System.Drawing.Size(18, 20)
        Me.numAddMARIdedSpike.TabIndex = 211
        Me.numAddMARIdedSpike.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAddMARIdedSpikeInfo
        '
        Me.lblAddMARIdedSpikeInfo.Location = New System.Drawing.Point(208, 152)
        Me.lblAddMARIdedSpikeInfo.Name = "lblAddMARIdedSpikeInfo"
        Me.lblAddMARIdedSpikeInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblAddMARIdedSpikeInfo.TabIndex = 210
        Me.lblAddMARIdedSpikeInfo.Text = "."
        '
        'lblAddMARIdedSpike
        '
        Me.lblAddMARIdedSpike.Location = New System.Drawing.Point(23, 151)
        Me.lblAddMARIdedSpike.Name = "lblAddMARIdedSpike"
        Me.lblAddMARIdedSpike.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAddMARIdedSpike.Size = New System.Drawing.Size(122, 14)
        Me.lblAddMARIdedSpike.TabIndex = 209
        Me.lblAddMARIdedSpike.Text = "Add MAR Ided Spike"
        '
        'txtAddMARIded28k
        '
        Me.txtAddMARIded28k.Location = New System.Drawing.Point(260, 123)
        Me.txtAddMARIded28k.Name = "txtAddMARIded28k"
        Me.txtAddMARIded28k.Size = New System.Drawing.Size(150, 20)
        Me.txtAddMARIded28k.TabIndex = 208
        '
        'lblAddMARIded28kVal
        '
        Me.lblAddMARIded28kVal.Location = New System.Drawing.Point(158, 126)
        Me.lblAddMARIded28kVal.Name = "lblAddMARIded28kVal"
        Me.lblAddMARIded28kVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddMARIded28kVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAddMARIded28kVal.TabIndex = 207
        Me.lblAddMARIded28kVal.Text = "0"
        Me.lblAddMARIded28kVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAddMARIded28k
        '
        Me.numAddMARIded28k.Location = New System.Drawing.Point(189, 123)
        Me.numAddMARIded28k.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAddMARIded28k.Name = "numAddMARIded28k"
        Me.numAddMARIded28k.Size = New System.Drawing.Size(18, 20)
        Me.numAddMARIded28k.TabIndex = 206
        Me.numAddMARIded28k.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAddMARIded28kInfo
        '
        Me.lblAddMARIded28kInfo.Location = New System.Drawing.Point(208, 126)
        Me.lblAddMARIded28kInfo.Name = "lblAddMARIded28kInfo"
        Me.lblAddMARIded28kInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblAddMARIded28kInfo.TabIndex = 205
        Me.lblAddMARIded28kInfo.Text = "."
        '
        'lblAddMARIded28k
        '
        Me.lblAddMARIded28k.Location = New System.Drawing.Point(23, 125)
        Me.lblAddMARIded28k.Name = "lblAddMARIded28k"
        Me.lblAddMARIded28k.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAddMARIded28k.Size = New System.Drawing.Size(122, 14)
        Me.lblAddMARIded28k.TabIndex = 204
        Me.lblAddMARIded28k.Text = "Add MAR Ided 28k"
        '
        'txtAddMARIded18k
        '
        Me.txtAddMARIded18k.Location = New System.Drawing.Point(260, 97)
        Me.txtAddMARIded18k.Name = "txtAddMARIded18k"
        Me.txtAddMARIded18k.Size = New System.Drawing.Size(150, 20)
        Me.txtAddMARIded18k.TabIndex = 203
        '
        'lblAddMARIded18kVal
        '
        Me.lblAddMARIded18kVal.Location = New System.Drawing.Point(158, 100)
        Me.lblAddMARIded18kVal.Name = "lblAddMARIded18kVal"
        Me.lblAddMARIded18kVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddMARIded18kVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAddMARIded18kVal.TabIndex = 202
        Me.lblAddMARIded18kVal.Text = "0"
        Me.lblAddMARIded18kVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAddMARIded18k
        '
        Me.numAddMARIded18k.Location = New System.Drawing.Point(189, 97)
        Me.numAddMARIded18k.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAddMARIded18k.Name = "numAddMARIded18k"
        Me.numAddMARIded18k.Size = New System.Drawing.Size(18, 20)
        Me.numAddMARIded18k.TabIndex = 201
        Me.numAddMARIded18k.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAddMARIded18kInfo
        '
        Me.lblAddMARIded18kInfo.Location = New System.Drawing.Point(208, 100)
        Me.lblAddMARIded18kInfo.Name = "lblAddMARIded18kInfo"
        Me.lblAddMARIded18kInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblAddMARIded18kInfo.TabIndex = 200
        Me.lblAddMARIded18kInfo.Text = "."
        '
        'lblAddMARIded18k
        '
        Me.lblAddMARIded18k.Location = New System.Drawing.Point(23, 99)
        Me.lblAddMARIded18k.Name = "lblAddMARIded18k"
        Me.lblAddMARIded18k.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAddMARIded18k.Size = New System.Drawing.Size(122, 14)
        Me.lblAddMARIded18k.TabIndex = 199
        Me.lblAddMARIded18k.Text = "Add MAR Ided 18k"
        '
        'txtAddMARIded5k
        '
        Me.txtAddMARIded5k.Location = New System.Drawing.Point(260, 71)
        Me.txtAddMARIded5k.Name = "txtAddMARIded5k"
        Me.txtAddMARIded5k.Size = New System.Drawing.Size(150, 20)
        Me.txtAddMARIded5k.TabIndex = 198
        '
        'lblAddMARIded5kVal
        '
        Me.lblAddMARIded5kVal.Location = New System.Drawing.Point(158, 74)
        Me.lblAddMARIded5kVal.Name = "lblAddMARIded5kVal"
        Me.lblAddMARIded5kVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddMARIded5kVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAddMARIded5kVal.TabIndex = 197
        Me.lblAddMARIded5kVal.Text = "0"
        Me.lblAddMARIded5kVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAddMARIded5k
        '
        Me.numAddMARIded5k.Location = New System.Drawing.Point(189, 71)
        Me.numAddMARIded5k.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAddMARIded5k.Name = "numAddMARIded5k"
        Me.numAddMARIded5k.Size = New System.Drawing.Size(18, 20)
        Me.numAddMARIded5k.TabIndex = 196
        Me.numAddMARIded5k.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAddMARIded5kInfo
        '
        Me.lblAddMARIded5kInfo.Location = New System.Drawing.Point(208, 74)
        Me.lblAddMARIded5kInfo.Name = "lblAddMARIded5kInfo"
        Me.lblAddMARIded5kInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblAddMARIded5kInfo.TabIndex = 195
        Me.lblAddMARIded5kInfo.Text = "."
        '
        'lblAddMARIded5k
        '
        Me.lblAddMARIded5k.Location = New System.Drawing.Point(23, 73)
        Me.lblAddMARIded5k.Name = "lblAddMARIded5k"
        Me.lblAddMARIded5k.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAddMARIded5k.Size = New System.Drawing.Size(122, 14)
        Me.lblAddMARIded5k.TabIndex = 194
        Me.lblAddMARIded5k.Text = "Add MAR Ided 5k"
        '
        'txtMaxMARIdedStart
        '
        Me.txtMaxMARIdedStart.Location = New System.Drawing.Point(260, 45)
        Me.txtMaxMARIdedStart.Name = "txtMaxMARIdedStart"
        Me.txtMaxMARIdedStart.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxMARIdedStart.TabIndex = 193
        '
        'lblMaxMARIdedStartVal
        '
        Me.lblMaxMARIdedStartVal.Location = New System.Drawing.Point(158, 48)
        Me.lblMaxMARIdedStartVal.Name = "lblMaxMARIdedStartVal"
        Me.lblMaxMARIdedStartVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxMARIdedStartVal.Size = New System.Drawing.Size(30, 13)
        Me.lblMaxMARIdedStartVal.TabIndex = 192
        Me.lblMaxMARIdedStartVal.Text = "0"
        Me.lblMaxMARIdedStartVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMaxMARIdedStart
        '
        Me.numMaxMARIdedStart.Location = New System.Drawing.Point(189, 45)
        Me.numMaxMARIdedStart.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numMaxMARIdedStart.Name = "numMaxMARIdedStart"
        Me.numMaxMARIdedStart.Size = New System.Drawing.Size(18, 20)
        Me.numMaxMARIdedStart.TabIndex = 191
        Me.numMaxMARIdedStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMaxMARIdedStartInfo
        '
        Me.lblMaxMARIdedStartInfo.Location = New System.Drawing.Point(208, 48)
        Me.lblMaxMARIdedStartInfo.Name = "lblMaxMARIdedStartInfo"
        Me.lblMaxMARIdedStartInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblMaxMARIdedStartInfo.TabIndex = 190
        Me.lblMaxMARIdedStartInfo.Text = "."
        '
        'lblMaxMARIdedStart
        '
        Me.lblMaxMARIdedStart.Location = New System.Drawing.Point(23, 47)
        Me.lblMaxMARIdedStart.Name = "lblMaxMARIdedStart"
        Me.lblMaxMARIdedStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMaxMARIdedStart.Size = New System.Drawing.Size(122, 14)
        Me.lblMaxMARIdedStart.TabIndex = 189
        Me.lblMaxMARIdedStart.Text = "Max MAR Ided Start"
        '
        'txtMinTGTMAR
        '
        Me.txtMinTGTMAR.Location = New System.Drawing.Point(260, 19)
        Me.txtMinTGTMAR.Name = "txtMinTGTMAR"
        Me.txtMinTGTMAR.Size = New System.Drawing.Size(150, 20)
        Me.txtMinTGTMAR.TabIndex = 188
        '
        'lblMinTGTMARVal
        '
        Me.lblMinTGTMARVal.Location = New System.Drawing.Point(158, 22)
        Me.lblMinTGTMARVal.Name = "lblMinTGTMARVal"
        Me.lblMinTGTMARVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinTGTMARVal.Size = New System.Drawing.Size(30, 13)
        Me.lblMinTGTMARVal.TabIndex = 187
        Me.lblMinTGTMARVal.Text = "0"
        Me.lblMinTGTMARVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMinTGTMAR
        '
        Me.numMinTGTMAR.Location = New System.Drawing.Point(189, 19)
        Me.numMinTGTMAR.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numMinTGTMAR.Name = "numMinTGTMAR"
        Me.numMinTGTMAR.Size = New System.Drawing.Size(18, 20)
        Me.numMinTGTMAR.TabIndex = 186
        Me.numMinTGTMAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinTGTMARInfo
        '
        Me.lblMinTGTMARInfo.Location = New System.Drawing.Point(208, 22)
        Me.lblMinTGTMARInfo.Name = "lblMinTGTMARInfo"
        Me.lblMinTGTMARInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblMinTGTMARInfo.TabIndex = 185
        Me.lblMinTGTMARInfo.Text = "."
        '
        'lblMinTGTMAR
        '
        Me.lblMinTGTMAR.Location = New System.Drawing.Point(23, 21)
        Me.lblMinTGTMAR.Name = "lblMinTGTMAR"
        Me.lblMinTGTMAR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMinTGTMAR.Size = New System.Drawing.Size(122, 14)
        Me.lblMinTGTMAR.TabIndex = 184
        Me.lblMinTGTMAR.Text = "Min TGT MAR"
        '
        'grpLanding
        '
        Me.grpLanding.Controls.Add(Me.lblAiLandingOffsetVal)
        Me.grpLanding.Controls.Add(Me.lblAiLandingOffset)
        Me.grpLanding.Controls.Add(Me.txtAiLandingOffset)
        Me.grpLanding.Controls.Add(Me.lblAiLandingOffsetInfo)
        Me.grpLanding.Controls.Add(Me.numAiLandingOffset)
        Me.grpLanding.Controls.Add(Me.lblLandingAoa)
        Me.grpLanding.Controls.Add(Me.txtLandingAoa)
        Me.grpLanding.Controls.Add(Me.lblLandingAoaInfo)
        Me.grpLanding.Controls.Add(Me.numLandingAoa)
        Me.grpLanding.Controls.Add(Me.lblLandingAoaVal)
        Me.grpLanding.ForeColor = System.Drawing.Color.Black
        Me.grpLanding.Location = New System.Drawing.Point(3, 414)
        Me.grpLanding.Name = "grpLanding"
        Me.grpLanding.Size = New System.Drawing.Size(386, 76)
        Me.grpLanding.TabIndex = 9
        Me.grpLanding.TabStop = False
        Me.grpLanding.Text = "Landing"
        '
        'lblAiLandingOffsetVal
        '
        Me.lblAiLandingOffsetVal.Location = New System.Drawing.Point(112, 48)
        Me.lblAiLandingOffsetVal.Name = "lblAiLandingOffsetVal"
        Me.lblAiLandingOffsetVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAiLandingOffsetVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAiLandingOffsetVal.TabIndex = 119
        Me.lblAiLandingOffsetVal.Text = "1000"
        Me.lblAiLandingOffsetVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAiLandingOffset
        '
        Me.lblAiLandingOffset.Location = New System.Drawing.Point(35, 47)
        Me.lblAiLandingOffset.Name = "lblAiLandingOffset"
        Me.lblAiLandingOffset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAiLandingOffset.Size = New System.Drawing.Size(82, 14)
        Me.lblAiLandingOffset.TabIndex = 116
        Me.lblAiLandingOffset.Text = "Landing Offset"
        Me.lblAiLandingOffset.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAiLandingOffset
        '
        Me.txtAiLandingOffset.Location = New System.Drawing.Point(240, 45)
        Me.txtAiLandingOffset.Name = "txtAiLandingOffset"
        Me.txtAiLandingOffset.Size = New System.Drawing.Size(134, 20)
        Me.txtAiLandingOffset.TabIndex = 120
        '
        'lblAiLandingOffsetInfo
        '
        Me.lblAiLandingOffsetInfo.Location = New System.Drawing.Point(172, 48)
        Me.lblAiLandingOffsetInfo.Name = "lblAiLandingOffsetInfo"
        Me.lblAiLandingOffsetInfo.Size = New System.Drawing.Size(62, 14)
        Me.lblAiLandingOffsetInfo.TabIndex = 117
        Me.lblAiLandingOffsetInfo.Text = "feet, 0 m"
        '
        'numAiLandingOffset
        '
        Me.numAiLandingOffset.Location = New System.Drawing.Point(153, 45)
        Me.numAiLandingOffset.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numAiLandingOffset.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.numAiLandingOffset.Name = "numAiLandingOffset"
        Me.numAiLandingOffset.Size = New System.Drawing.Size(18, 20)
        Me.numAiLandingOffset.TabIndex = 118
        Me.numAiLandingOffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numAiLandingOffset.Value = New Decimal(New Integer() {20, 0, 0, -2147483648})
        '
        'lblLandingAoa
        '
        Me.lblLandingAoa.Location = New System.Drawing.Point(45, 21)
        Me.lblLandingAoa.Name = "lblLandingAoa"
        Me.lblLandingAoa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLandingAoa.Size = New System.Drawing.Size(72, 14)
        Me.lblLandingAoa.TabIndex = 111
        Me.lblLandingAoa.Text = "Landing AOA"
        Me.lblLandingAoa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtLandingAoa
        '
        Me.txtLandingAoa.Location = New System.Drawing.Point(224, 19)
        Me.txtLandingAoa.Name = "txtLandingAoa"
        Me.txtLandingAoa.Size = New System.Drawing.Size(150, 20)
        Me.txtLandingAoa.TabIndex = 115
        '
        'lblLandingAoaInfo
        '
        Me.lblLandingAoaInfo.Location = New System.Drawing.Point(172, 22)
        Me.lblLandingAoaInfo.Name = "lblLandingAoaInfo"
        Me.lblLandingAoaInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblLandingAoaInfo.TabIndex = 112
        Me.lblLandingAoaInfo.Text = "deg"
        '
        'numLandingAoa
        '
        Me.numLandingAoa.Location = New System.Drawing.Point(153, 19)
        Me.numLandingAoa.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numLandingAoa.Name = "numLandingAoa"
        Me.numLandingAoa.Size = New System.Drawing.Size(18, 20)
        Me.numLandingAoa.TabIndex = 113
        Me.numLandingAoa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLandingAoaVal
        '
        Me.lblLandingAoaVal.Location = New System.Drawing.Point(112, 22)
        Me.lblLandingAoaVal.Name = "lblLandingAoaVal"
        Me.lblLandingAoaVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLandingAoaVal.Size = New System.Drawing.Size(40, 13)
        Me.lblLandingAoaVal.TabIndex = 114
        Me.lblLandingAoaVal.Text = "0.0"
        Me.lblLandingAoaVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpClimb
        '
        Me.grpClimb.Controls.Add(Me.lblMinClimbRate)
        Me.grpClimb.Controls.Add(Me.lblOptClimbMach)
        Me.grpClimb.Controls.Add(Me.lblOptClimbSpeed)
        Me.grpClimb.Controls.Add(Me.lblMaxClimbPitch)
        Me.grpClimb.Controls.Add(Me.lblMinClimbRateInfo)
        Me.grpClimb.Controls.Add(Me.txtMinClimbRate)
        Me.grpClimb.Controls.Add(Me.numMinClimbRate)
        Me.grpClimb.Controls.Add(Me.lblMinClimbRateVal)
        Me.grpClimb.Controls.Add(Me.numMaxClimbPitch)
        Me.grpClimb.Controls.Add(Me.lblMaxClimbPitchInfo)
        Me.grpClimb.Controls.Add(Me.lblMaxClimbPitchVal)
        Me.grpClimb.Controls.Add(Me.txtMaxClimbPitch)
        Me.grpClimb.Controls.Add(Me.lblOptClimbSpeedInfo)
        Me.grpClimb.Controls.Add(Me.numOptClimbSpeed)
        Me.grpClimb.Controls.Add(Me.lblOptClimbSpeedVal)
        Me.grpClimb.Controls.Add(Me.txtOptClimbSpeed)
        Me.grpClimb.Controls.Add(Me.lblOptClimbMachInfo)
        Me.grpClimb.Controls.Add(Me.txtOptClimbMach)
        Me.grpClimb.Controls.Add(Me.numOptClimbMach)
        Me.grpClimb.Controls.Add(Me.lblOptClimbMachVal)
        Me.grpClimb.ForeColor = System.Drawing.Color.Black
        Me.grpClimb.Location = New System.Drawing.Point(3, 148)
        Me.grpClimb.Name = "grpClimb"
        Me.grpClimb.Size = New System.Drawing.Size(386, 149)
        Me.grpClimb.TabIndex = 8
        Me.grpClimb.TabStop = False
        Me.grpClimb.Text = "Climb"
        '
        'lblMinClimbRate
        '
        Me.lblMinClimbRate.Location = New System.Drawing.Point(37, 117)
        Me.lblMinClimbRate.Name = "lblMinClimbRate"
        Me.lblMinClimbRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinClimbRate.Size = New System.Drawing.Size(85, 14)
        Me.lblMinClimbRate.TabIndex = 156
        Me.lblMinClimbRate.Text = "Min Climb Rate"
        Me.lblMinClimbRate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOptClimbMach
        '
        Me.lblOptClimbMach.Location = New System.Drawing.Point(34, 73)
        Me.lblOptClimbMach.Name = "lblOptClimbMach"
        Me.lblOptClimbMach.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptClimbMach.Size = New System.Drawing.Size(85, 14)
        Me.lblOptClimbMach.TabIndex = 155
        Me.lblOptClimbMach.Text = "Opt Climb Mach"
        Me.lblOptClimbMach.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOptClimbSpeed
        '
        Me.lblOptClimbSpeed.Location = New System.Drawing.Point(16, 47)
        Me.lblOptClimbSpeed.Name = "lblOptClimbSpeed"
        Me.lblOptClimbSpeed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptClimbSpeed.Size = New System.Drawing.Size(103, 14)
        Me.lblOptClimbSpeed.TabIndex = 154
        Me.lblOptClimbSpeed.Text = "Opt Climb Speed"
        Me.lblOptClimbSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMaxClimbPitch
        '
        Me.lblMaxClimbPitch.Location = New System.Drawing.Point(34, 21)
        Me.lblMaxClimbPitch.Name = "lblMaxClimbPitch"
        Me.lblMaxClimbPitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxClimbPitch.Size = New System.Drawing.Size(85, 14)
        Me.lblMaxClimbPitch.TabIndex = 147
        Me.lblMaxClimbPitch.Text = "Max Climb Pitch"
        Me.lblMaxClimbPitch.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMinClimbRateInfo
        '
        Me.lblMinClimbRateInfo.Location = New System.Drawing.Point(172, 118)
        Me.lblMinClimbRateInfo.Name = "lblMinClimbRateInfo"
        Me.lblMinClimbRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblMinClimbRateInfo.TabIndex = 150
        Me.lblMinClimbRateInfo.Text = "feet/min"
        '
        'txtMinClimbRate
        '
        Me.txtMinClimbRate.Location = New System.Drawing.Point(224, 115)
        Me.txtMinClimbRate.Name = "txtMinClimbRate"
        Me.txtMinClimbRate.Size = New System.Drawing.Size(150, 20)
        Me.txtMinClimbRate.TabIndex = 153
        '
        'numMinClimbRate
        '
        Me.numMinClimbRate.Location = New System.Drawing.Point(153, 115)
        Me.numMinClimbRate.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numMinClimbRate.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numMinClimbRate.Name = "numMinClimbRate"
        Me.numMinClimbRate.Size = New System.Drawing.Size(18, 20)
        Me.numMinClimbRate.TabIndex = 151
        Me.numMinClimbRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numMinClimbRate.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'lblMinClimbRateVal
        '
        Me.lblMinClimbRateVal.Location = New System.Drawing.Point(112, 118)
        Me.lblMinClimbRateVal.Name = "lblMinClimbRateVal"
        Me.lblMinClimbRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinClimbRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMinClimbRateVal.TabIndex = 152
        Me.lblMinClimbRateVal.Text = "0"
        Me.lblMinClimbRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMaxClimbPitch
        '
        Me.numMaxClimbPitch.Location = New System.Drawing.Point(153, 19)
        Me.numMaxClimbPitch.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numMaxClimbPitch.Name = "numMaxClimbPitch"
        Me.numMaxClimbPitch.Size = New System.Drawing.Size(18, 20)
        Me.numMaxClimbPitch.TabIndex = 128
        Me.numMaxClimbPitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMaxClimbPitchInfo
        '
        Me.lblMaxClimbPitchInfo.Location = New System.Drawing.Point(172, 22)
        Me.lblMaxClimbPitchInfo.Name = "lblMaxClimbPitchInfo"
        Me.lblMaxClimbPitchInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblMaxClimbPitchInfo.TabIndex = 127
        Me.lblMaxClimbPitchInfo.Text = "deg"
        '
        'lblMaxClimbPitchVal
        '
        Me.lblMaxClimbPitchVal.Location = New System.Drawing.Point(112, 22)
        Me.lblMaxClimbPitchVal.Name = "lblMaxClimbPitchVal"
        Me.lblMaxClimbPitchVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxClimbPitchVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMaxClimbPitchVal.TabIndex = 129
        Me.lblMaxClimbPitchVal.Text = "0.0"
        Me.lblMaxClimbPitchVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMaxClimbPitch
        '
        Me.txtMaxClimbPitch.Location = New System.Drawing.Point(224, 19)
        Me.txtMaxClimbPitch.Name = "txtMaxClimbPitch"
        Me.txtMaxClimbPitch.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxClimbPitch.TabIndex = 130
        '
        'lblOptClimbSpeedInfo
        '
        Me.lblOptClimbSpeedInfo.Location = New System.Drawing.Point(172, 48)
        Me.lblOptClimbSpeedInfo.Name = "lblOptClimbSpeedInfo"
        Me.lblOptClimbSpeedInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblOptClimbSpeedInfo.TabIndex = 132
        Me.lblOptClimbSpeedInfo.Text = "kts"
        '
        'numOptClimbSpeed
        '
        Me.numOptClimbSpeed.Location = New System.Drawing.Point(153, 45)
        Me.numOptClimbSpeed.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numOptClimbSpeed.Name = "numOptClimbSpeed"
        Me.numOptClimbSpeed.Size = New System.Drawing.Size(18, 20)
        Me.numOptClimbSpeed.TabIndex = 133
        Me.numOptClimbSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOptClimbSpeedVal
        '
        Me.lblOptClimbSpeedVal.Location = New System.Drawing.Point(112, 48)
        Me.lblOptClimbSpeedVal.Name = "lblOptClimbSpeedVal"
        Me.lblOptClimbSpeedVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptClimbSpeedVal.Size = New System.Drawing.Size(40, 13)
        Me.lblOptClimbSpeedVal.TabIndex = 134
        Me.lblOptClimbSpeedVal.Text = "0"
        Me.lblOptClimbSpeedVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtOptClimbSpeed
        '
        Me.txtOptClimbSpeed.Location = New System.Drawing.Point(224, 45)
        Me.txtOptClimbSpeed.Name = "txtOptClimbSpeed"
        Me.txtOptClimbSpeed.Size = New System.Drawing.Size(150, 20)
        Me.txtOptClimbSpeed.TabIndex = 135
        '
        'lblOptClimbMachInfo
        '
        Me.lblOptClimbMachInfo.Location = New System.Drawing.Point(172, 74)
        Me.lblOptClimbMachInfo.Name = "lblOptClimbMachInfo"
        Me.lblOptClimbMachInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblOptClimbMachInfo.TabIndex = 137
        Me.lblOptClimbMachInfo.Text = "m"
        '
        'txtOptClimbMach
        '
        Me.txtOptClimbMach.Location = New System.Drawing.Point(224, 71)
        Me.txtOptClimbMach.Name = "txtOptClimbMach"
        Me.txtOptClimbMach.Size = New System.Drawing.Size(150, 20)
        Me.txtOptClimbMach.TabIndex = 140
        '
        'numOptClimbMach
        '
        Me.numOptClimbMach.Location = New System.Drawing.Point(153, 71)
        Me.numOptClimbMach.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numOptClimbMach.Name = "numOptClimbMach"
        Me.numOptClimbMach.Size = New System.Drawing.Size(18, 20)
        Me.numOptClimbMach.TabIndex = 138
        Me.numOptClimbMach.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOptClimbMachVal
        '
        Me.lblOptClimbMachVal.Location = New System.Drawing.Point(112, 74)
        Me.lblOptClimbMachVal.Name = "lblOptClimbMachVal"
        Me.lblOptClimbMachVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptClimbMachVal.Size = New System.Drawing.Size(40, 13)
        Me.lblOptClimbMachVal.TabIndex = 139
        Me.lblOptClimbMachVal.Text = "0.00"
        Me.lblOptClimbMachVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpIdontKnowYet
        '
        Me.grpIdontKnowYet.Controls.Add(Me.txtFollowRate)
        Me.grpIdontKnowYet.Controls.Add(Me.lblFollowRateVal)
        Me.grpIdontKnowYet.Controls.Add(Me.numFollowRate)
        Me.grpIdontKnowYet.Controls.Add(Me.lblFollowRateInfo)
        Me.grpIdontKnowYet.Controls.Add(Me.lblFollowRate)
        Me.grpIdontKnowYet.Controls.Add(Me.chbLargePark)
        Me.grpIdontKnowYet.Controls.Add(Me.txtLargePark)
        Me.grpIdontKnowYet.Controls.Add(Me.txtFumesFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.lblFumesFactorVal)
        Me.grpIdontKnowYet.Controls.Add(Me.numFumesFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.lblFumesFactorInfo)
        Me.grpIdontKnowYet.Controls.Add(Me.lblFumesFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.txtBingoFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.lblBingoFactorVal)
        Me.grpIdontKnowYet.Controls.Add(Me.numBingoFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.lblBingoFactorInfo)
        Me.grpIdontKnowYet.Controls.Add(Me.lblBingoFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.txtRollLimitForAiInWP)
        Me.grpIdontKnowYet.Controls.Add(Me.lblRollLimitForAiInWPVal)
        Me.grpIdontKnowYet.Controls.Add(Me.numRollLimitForAiInWP)
        Me.grpIdontKnowYet.Controls.Add(Me.lblRollLimitForAiInWPInfo)
        Me.grpIdontKnowYet.Controls.Add(Me.lblRollLimitForAiInWP)
        Me.grpIdontKnowYet.Controls.Add(Me.txtJokerFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.lblJokerFactorVal)
        Me.grpIdontKnowYet.Controls.Add(Me.numJokerFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.lblJokerFactorInfo)
        Me.grpIdontKnowYet.Controls.Add(Me.lblJokerFactor)
        Me.grpIdontKnowYet.Controls.Add(Me.txtBingoReturnDistance)
        Me.grpIdontKnowYet.Controls.Add(Me.lblBingoReturnDistance)
        Me.grpIdontKnowYet.Controls.Add(Me.lblBingoReturnDistanceVal)
        Me.grpIdontKnowYet.Controls.Add(Me.numBingoReturnDistance)
        Me.grpIdontKnowYet.Controls.Add(Me.lblBingoReturnDistanceInfo)
        Me.grpIdontKnowYet.ForeColor = System.Drawing.Color.Black
        Me.grpIdontKnowYet.Location = New System.Drawing.Point(395, 3)
        Me.grpIdontKnowYet.Name = "grpIdontKnowYet"
        Me.grpIdontKnowYet.Size = New System.Drawing.Size(420, 218)
        Me.grpIdontKnowYet.TabIndex = 7
        Me.grpIdontKnowYet.TabStop = False
        Me.grpIdontKnowYet.Text = "I dont know how to name this yet"
        '
        'txtFollowRate
        '
        Me.txtFollowRate.Location = New System.Drawing.Point(260, 45)
        Me.txtFollowRate.Name = "txtFollowRate"
        Me.txtFollowRate.Size = New System.Drawing.Size(150, 20)
        Me.txtFollowRate.TabIndex = 204
        '
        'lblFollowRateVal
        '
        Me.lblFollowRateVal.Location = New System.Drawing.Point(158, 48)
        Me.lblFollowRateVal.Name = "lblFollowRateVal"
        Me.lblFollowRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFollowRateVal.Size = New System.Drawing.Size(30, 13)
        Me.lblFollowRateVal.TabIndex = 203
        Me.lblFollowRateVal.Text = "0"
        Me.lblFollowRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFollowRate
        '
        Me.numFollowRate.Location = New System.Drawing.Point(189, 45)
        Me.numFollowRate.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numFollowRate.Name = "numFollowRate"
        Me.numFollowRate.Size = New System.Drawing.Size(18, 20)
        Me.numFollowRate.TabIndex = 202
        Me.numFollowRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFollowRateInfo
        '
        Me.lblFollowRateInfo.Location = New System.Drawing.Point(208, 48)
        Me.lblFollowRateInfo.Name = "lblFollowRateInfo"
        Me.lblFollowRateInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblFollowRateInfo.TabIndex = 201
        Me.lblFollowRateInfo.Text = "deg "
        '
        'lblFollowRate
        '
        Me.lblFollowRate.Location = New System.Drawing.Point(23, 48)
        Me.lblFollowRate.Name = "lblFollowRate"
        Me.lblFollowRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFollowRate.Size = New System.Drawing.Size(122, 14)
        Me.lblFollowRate.TabIndex = 200
        Me.lblFollowRate.Text = "Follow Rate"
        '
        'chbLargePark
        '
        Me.chbLargePark.AutoSize = True
        Me.chbLargePark.Location = New System.Drawing.Point(4, 176)
        Me.chbLargePark.Name = "chbLargePark"
        Me.chbLargePark.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbLargePark.Size = New System.Drawing.Size(176, 17)
        Me.chbLargePark.TabIndex = 199
        Me.chbLargePark.Text = "AC requires a large parking spot"
        Me.chbLargePark.UseVisualStyleBackColor = True
        '
        'txtLargePark
        '
        Me.txtLargePark.Location = New System.Drawing.Point(260, 174)
        Me.txtLargePark.Name = "txtLargePark"
        Me.txtLargePark.Size = New System.Drawing.Size(150, 20)
        Me.txtLargePark.TabIndex = 198
        '
        'txtFumesFactor
        '
        Me.txtFumesFactor.Location = New System.Drawing.Point(260, 148)
        Me.txtFumesFactor.Name = "txtFumesFactor"
        Me.txtFumesFactor.Size = New System.Drawing.Size(150, 20)
        Me.txtFumesFactor.TabIndex = 193
        '
        'lblFumesFactorVal
        '
        Me.lblFumesFactorVal.Location = New System.Drawing.Point(142, 152)
        Me.lblFumesFactorVal.Name = "lblFumesFactorVal"
        Me.lblFumesFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFumesFactorVal.Size = New System.Drawing.Size(46, 13)
        Me.lblFumesFactorVal.TabIndex = 192
        Me.lblFumesFactorVal.Text = "0.0"
        Me.lblFumesFactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFumesFactor
        '
        Me.numFumesFactor.Location = New System.Drawing.Point(189, 149)
        Me.numFumesFactor.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.numFumesFactor.Name = "numFumesFactor"
        Me.numFumesFactor.Size = New System.Drawing.Size(18, 20)
        Me.numFumesFactor.TabIndex = 191
        Me.numFumesFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFumesFactorInfo
        '
        Me.lblFumesFactorInfo.Location = New System.Drawing.Point(208, 152)
        Me.lblFumesFactorInfo.Name = "lblFumesFactorInfo"
        Me.lblFumesFactorInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblFumesFactorInfo.TabIndex = 190
        Me.lblFumesFactorInfo.Text = "."
        '
        'lblFumesFactor
        '
        Me.lblFumesFactor.Location = New System.Drawing.Point(34, 152)
        Me.lblFumesFactor.Name = "lblFumesFactor"
        Me.lblFumesFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFumesFactor.Size = New System.Drawing.Size(111, 14)
        Me.lblFumesFactor.TabIndex = 189
        Me.lblFumesFactor.Text = "Fumes Factor"
        '
        'txtBingoFactor
        '
        Me.txtBingoFactor.Location = New System.Drawing.Point(260, 122)
        Me.txtBingoFactor.Name = "txtBingoFactor"
        Me.txtBingoFactor.Size = New System.Drawing.Size(150, 20)
        Me.txtBingoFactor.TabIndex = 188
        '
        'lblBingoFactorVal
        '
        Me.lblBingoFactorVal.Location = New System.Drawing.Point(158, 126)
        Me.lblBingoFactorVal.Name = "lblBingoFactorVal"
        Me.lblBingoFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBingoFactorVal.Size = New System.Drawing.Size(30, 13)
        Me.lblBingoFactorVal.TabIndex = 187
        Me.lblBingoFactorVal.Text = "0.0"
        Me.lblBingoFactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numBingoFactor
        '
        Me.numBingoFactor.Location = New System.Drawing.Point(189, 123)
        Me.numBingoFactor.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numBingoFactor.Name = "numBingoFactor"
        Me.numBingoFactor.Size = New System.Drawing.Size(18, 20)
        Me.numBingoFactor.TabIndex = 186
        Me.numBingoFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBingoFactorInfo
        '
        Me.lblBingoFactorInfo.Location = New System.Drawing.Point(208, 126)
        Me.lblBingoFactorInfo.Name = "lblBingoFactorInfo"
        Me.lblBingoFactorInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblBingoFactorInfo.TabIndex = 185
        Me.lblBingoFactorInfo.Text = "."
        '
        'lblBingoFactor
        '
        Me.lblBingoFactor.Location = New System.Drawing.Point(34, 126)
        Me.lblBingoFactor.Name = "lblBingoFactor"
        Me.lblBingoFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblBingoFactor.Size = New System.Drawing.Size(111, 14)
        Me.lblBingoFactor.TabIndex = 184
        Me.lblBingoFactor.Text = "Bingo Factor"
        '
        'txtRollLimitForAiInWP
        '
        Me.txtRollLimitForAiInWP.Location = New System.Drawing.Point(260, 19)
        Me.txtRollLimitForAiInWP.Name = "txtRollLimitForAiInWP"
        Me.txtRollLimitForAiInWP.Size = New System.Drawing.Size(150, 20)
        Me.txtRollLimitForAiInWP.TabIndex = 183
        '
        'lblRollLimitForAiInWPVal
        '
        Me.lblRollLimitForAiInWPVal.Location = New System.Drawing.Point(158, 22)
        Me.lblRollLimitForAiInWPVal.Name = "lblRollLimitForAiInWPVal"
        Me.lblRollLimitForAiInWPVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRollLimitForAiInWPVal.Size = New System.Drawing.Size(30, 13)
        Me.lblRollLimitForAiInWPVal.TabIndex = 182
        Me.lblRollLimitForAiInWPVal.Text = "0"
        Me.lblRollLimitForAiInWPVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numRollLimitForAiInWP
        '
        Me.numRollLimitForAiInWP.Location = New System.Drawing.Point(189, 19)
        Me.numRollLimitForAiInWP.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numRollLimitForAiInWP.Name = "numRollLimitForAiInWP"
        Me.numRollLimitForAiInWP.Size = New System.Drawing.Size(18, 20)
        Me.numRollLimitForAiInWP.TabIndex = 181
        Me.numRollLimitForAiInWP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRollLimitForAiInWPInfo
        '
        Me.lblRollLimitForAiInWPInfo.Location = New System.Drawing.Point(208, 22)
        Me.lblRollLimitForAiInWPInfo.Name = "lblRollLimitForAiInWPInfo"
        Me.lblRollLimitForAiInWPInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblRollLimitForAiInWPInfo.TabIndex = 180
        Me.lblRollLimitForAiInWPInfo.Text = "deg "
        '
        'lblRollLimitForAiInWP
        '
        Me.lblRollLimitForAiInWP.Location = New System.Drawing.Point(23, 22)
        Me.lblRollLimitForAiInWP.Name = "lblRollLimitForAiInWP"
        Me.lblRollLimitForAiInWP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRollLimitForAiInWP.Size = New System.Drawing.Size(122, 14)
        Me.lblRollLimitForAiInWP.TabIndex = 179
        Me.lblRollLimitForAiInWP.Text = "Max Roll (Bank) at STPT"
        '
        'txtJokerFactor
        '
        Me.txtJokerFactor.Location = New System.Drawing.Point(260, 96)
        Me.txtJokerFactor.Name = "txtJokerFactor"
        Me.txtJokerFactor.Size = New System.Drawing.Size(150, 20)
        Me.txtJokerFactor.TabIndex = 178
        '
        'lblJokerFactorVal
        '
        Me.lblJokerFactorVal.Location = New System.Drawing.Point(158, 100)
        Me.lblJokerFactorVal.Name = "lblJokerFactorVal"
        Me.lblJokerFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblJokerFactorVal.Size = New System.Drawing.Size(30, 13)
        Me.lblJokerFactorVal.TabIndex = 177
        Me.lblJokerFactorVal.Text = "0.0"
        Me.lblJokerFactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numJokerFactor
        '
        Me.numJokerFactor.Location = New System.Drawing.Point(189, 97)
        Me.numJokerFactor.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numJokerFactor.Name = "numJokerFactor"
        Me.numJokerFactor.Size = New System.Drawing.Size(18, 20)
        Me.numJokerFactor.TabIndex = 176
        Me.numJokerFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblJokerFactorInfo
        '
        Me.lblJokerFactorInfo.Location = New System.Drawing.Point(208, 100)
        Me.lblJokerFactorInfo.Name = "lblJokerFactorInfo"
        Me.lblJokerFactorInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblJokerFactorInfo.TabIndex = 175
        Me.lblJokerFactorInfo.Text = "."
        '
        'lblJokerFactor
        '
        Me.lblJokerFactor.Location = New System.Drawing.Point(34, 100)
        Me.lblJokerFactor.Name = "lblJokerFactor"
        Me.lblJokerFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblJokerFactor.Size = New System.Drawing.Size(111, 14)
        Me.lblJokerFactor.TabIndex = 174
        Me.lblJokerFactor.Text = "Joker Factor"
        '
        'txtBingoReturnDistance
        '
        Me.txtBingoReturnDistance.Location = New System.Drawing.Point(260, 71)
        Me.txtBingoReturnDistance.Name = "txtBingoReturnDistance"
        Me.txtBingoReturnDistance.Size = New System.Drawing.Size(150, 20)
        Me.txtBingoReturnDistance.TabIndex = 120
        '
        'lblBingoReturnDistance
        '
        Me.lblBingoReturnDistance.Location = New System.Drawing.Point(23, 73)
        Me.lblBingoReturnDistance.Name = "lblBingoReturnDistance"
        Me.lblBingoReturnDistance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblBingoReturnDistance.Size = New System.Drawing.Size(122, 14)
        Me.lblBingoReturnDistance.TabIndex = 116
        Me.lblBingoReturnDistance.Text = "Bingo Return Distance"
        '
        'lblBingoReturnDistanceVal
        '
        Me.lblBingoReturnDistanceVal.Location = New System.Drawing.Point(148, 74)
        Me.lblBingoReturnDistanceVal.Name = "lblBingoReturnDistanceVal"
        Me.lblBingoReturnDistanceVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBingoReturnDistanceVal.Size = New System.Drawing.Size(40, 13)
        Me.lblBingoReturnDistanceVal.TabIndex = 119
        Me.lblBingoReturnDistanceVal.Text = "0.0"
        Me.lblBingoReturnDistanceVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numBingoReturnDistance
        '
        Me.numBingoReturnDistance.Location = New System.Drawing.Point(189, 71)
        Me.numBingoReturnDistance.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numBingoReturnDistance.Name = "numBingoReturnDistance"
        Me.numBingoReturnDistance.Size = New System.Drawing.Size(18, 20)
        Me.numBingoReturnDistance.TabIndex = 118
        Me.numBingoReturnDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBingoReturnDistanceInfo
        '
        Me.lblBingoReturnDistanceInfo.Location = New System.Drawing.Point(208, 74)
        Me.lblBingoReturnDistanceInfo.Name = "lblBingoReturnDistanceInfo"
        Me.lblBingoReturnDistanceInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblBingoReturnDistanceInfo.TabIndex = 117
        Me.lblBingoReturnDistanceInfo.Text = "nm"
        '
        'grpTakeoffLanding
        '
        Me.grpTakeoffLanding.Controls.Add(Me.lblMinTakeoffRunwayLengthVal)
        Me.grpTakeoffLanding.Controls.Add(Me.txtMinTakeoffRunwayLength)
        Me.grpTakeoffLanding.Controls.Add(Me.numMinTakeoffRunwayLength)
        Me.grpTakeoffLanding.Controls.Add(Me.lblMinTakeoffRunwayLengthInfo)
        Me.grpTakeoffLanding.Controls.Add(Me.lblMinTakeoffRunwayLength)
        Me.grpTakeoffLanding.Controls.Add(Me.lblOptTakeoffPitch)
        Me.grpTakeoffLanding.Controls.Add(Me.lblGearRetractAlt)
        Me.grpTakeoffLanding.Controls.Add(Me.txtGearRetractAlt)
        Me.grpTakeoffLanding.Controls.Add(Me.lblGearRetractAltVal)
        Me.grpTakeoffLanding.Controls.Add(Me.numGearRetractAlt)
        Me.grpTakeoffLanding.Controls.Add(Me.lblGearRetractAltIngo)
        Me.grpTakeoffLanding.Controls.Add(Me.txtOptTakeoffPitch)
        Me.grpTakeoffLanding.Controls.Add(Me.lblOptTakeoffPitchVal)
        Me.grpTakeoffLanding.Controls.Add(Me.numOptTakeoffPitch)
        Me.grpTakeoffLanding.Controls.Add(Me.lblOptTakeoffPitchInfo)
        Me.grpTakeoffLanding.Controls.Add(Me.txtThetaMax)
        Me.grpTakeoffLanding.Controls.Add(Me.lblThetaMaxVal)
        Me.grpTakeoffLanding.Controls.Add(Me.numThetaMax)
        Me.grpTakeoffLanding.Controls.Add(Me.lblThetaMaxInfo)
        Me.grpTakeoffLanding.Controls.Add(Me.lblThetaMax)
        Me.grpTakeoffLanding.ForeColor = System.Drawing.Color.Black
        Me.grpTakeoffLanding.Location = New System.Drawing.Point(3, 3)
        Me.grpTakeoffLanding.Name = "grpTakeoffLanding"
        Me.grpTakeoffLanding.Size = New System.Drawing.Size(386, 139)
        Me.grpTakeoffLanding.TabIndex = 6
        Me.grpTakeoffLanding.TabStop = False
        Me.grpTakeoffLanding.Text = "Takeoff "
        '
        'txtMinTakeoffRunwayLength
        '
        Me.txtMinTakeoffRunwayLength.Location = New System.Drawing.Point(240, 22)
        Me.txtMinTakeoffRunwayLength.Name = "txtMinTakeoffRunwayLength"
        Me.txtMinTakeoffRunwayLength.Size = New System.Drawing.Size(134, 20)
        Me.txtMinTakeoffRunwayLength.TabIndex = 151
        '
        'lblMinTakeoffRunwayLengthVal
        '
        Me.lblMinTakeoffRunwayLengthVal.Location = New System.Drawing.Point(115, 25)
        Me.lblMinTakeoffRunwayLengthVal.Name = "lblMinTakeoffRunwayLengthVal"
        Me.lblMinTakeoffRunwayLengthVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinTakeoffRunwayLengthVal.Size = New System.Drawing.Size(37, 13)
        Me.lblMinTakeoffRunwayLengthVal.TabIndex = 150
        Me.lblMinTakeoffRunwayLengthVal.Text = "0"
        Me.lblMinTakeoffRunwayLengthVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMinTakeoffRunwayLength
        '
        Me.numMinTakeoffRunwayLength.Location = New System.Drawing.Point(153, 22)
        Me.numMinTakeoffRunwayLength.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.numMinTakeoffRunwayLength.Name = "numMinTakeoffRunwayLength"
        Me.numMinTakeoffRunwayLength.Size = New System.Drawing.Size(18, 20)
        Me.numMinTakeoffRunwayLength.TabIndex = 149
        Me.numMinTakeoffRunwayLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinTakeoffRunwayLengthInfo
        '
        Me.lblMinTakeoffRunwayLengthInfo.Location = New System.Drawing.Point(172, 25)
        Me.lblMinTakeoffRunwayLengthInfo.Name = "lblMinTakeoffRunwayLengthInfo"
        Me.lblMinTakeoffRunwayLengthInfo.Size = New System.Drawing.Size(72, 14)
        Me.lblMinTakeoffRunwayLengthInfo.TabIndex = 148
        Me.lblMinTakeoffRunwayLengthInfo.Text = "feet, 0 m"
        '
        'lblMinTakeoffRunwayLength
        '
        Me.lblMinTakeoffRunwayLength.Location = New System.Drawing.Point(49, 25)
        Me.lblMinTakeoffRunwayLength.Name = "lblMinTakeoffRunwayLength"
        Me.lblMinTakeoffRunwayLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinTakeoffRunwayLength.Size = New System.Drawing.Size(70, 14)
        Me.lblMinTakeoffRunwayLength.TabIndex = 147
        Me.lblMinTakeoffRunwayLength.Text = "Min TODA"
        Me.lblMinTakeoffRunwayLength.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblOptTakeoffPitch
        '
        Me.lblOptTakeoffPitch.Location = New System.Drawing.Point(34, 102)
        Me.lblOptTakeoffPitch.Name = "lblOptTakeoffPitch"
        Me.lblOptTakeoffPitch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptTakeoffPitch.Size = New System.Drawing.Size(85, 14)
        Me.lblOptTakeoffPitch.TabIndex = 146
        Me.lblOptTakeoffPitch.Text = "Climb out Pitch"
        Me.lblOptTakeoffPitch.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGearRetractAlt
        '
        Me.lblGearRetractAlt.Location = New System.Drawing.Point(15, 77)
        Me.lblGearRetractAlt.Name = "lblGearRetractAlt"
        Me.lblGearRetractAlt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGearRetractAlt.Size = New System.Drawing.Size(104, 13)
        Me.lblGearRetractAlt.TabIndex = 11
        Me.lblGearRetractAlt.Text = "Gear Retract Alt"
        Me.lblGearRetractAlt.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtGearRetractAlt
        '
        Me.txtGearRetractAlt.Location = New System.Drawing.Point(224, 74)
        Me.txtGearRetractAlt.Name = "txtGearRetractAlt"
        Me.txtGearRetractAlt.Size = New System.Drawing.Size(150, 20)
        Me.txtGearRetractAlt.TabIndex = 145
        '
        'lblGearRetractAltVal
        '
        Me.lblGearRetractAltVal.Location = New System.Drawing.Point(122, 77)
        Me.lblGearRetractAltVal.Name = "lblGearRetractAltVal"
        Me.lblGearRetractAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGearRetractAltVal.Size = New System.Drawing.Size(30, 13)
        Me.lblGearRetractAltVal.TabIndex = 144
        Me.lblGearRetractAltVal.Text = "0"
        Me.lblGearRetractAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numGearRetractAlt
        '
        Me.numGearRetractAlt.Location = New System.Drawing.Point(153, 74)
        Me.numGearRetractAlt.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numGearRetractAlt.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numGearRetractAlt.Name = "numGearRetractAlt"
        Me.numGearRetractAlt.Size = New System.Drawing.Size(18, 20)
        Me.numGearRetractAlt.TabIndex = 143
        Me.numGearRetractAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numGearRetractAlt.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'lblGearRetractAltIngo
        '
        Me.lblGearRetractAltIngo.Location = New System.Drawing.Point(172, 77)
        Me.lblGearRetractAltIngo.Name = "lblGearRetractAltIngo"
        Me.lblGearRetractAltIngo.Size = New System.Drawing.Size(46, 14)
        Me.lblGearRetractAltIngo.TabIndex = 142
        Me.lblGearRetractAltIngo.Text = "feet"
        '
        'txtOptTakeoffPitch
        '
        Me.txtOptTakeoffPitch.Location = New System.Drawing.Point(224, 100)
        Me.txtOptTakeoffPitch.Name = "txtOptTakeoffPitch"
        Me.txtOptTakeoffPitch.Size = New System.Drawing.Size(150, 20)
        Me.txtOptTakeoffPitch.TabIndex = 125
        '
        'lblOptTakeoffPitchVal
        '
        Me.lblOptTakeoffPitchVal.Location = New System.Drawing.Point(112, 103)
        Me.lblOptTakeoffPitchVal.Name = "lblOptTakeoffPitchVal"
        Me.lblOptTakeoffPitchVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOptTakeoffPitchVal.Size = New System.Drawing.Size(40, 13)
        Me.lblOptTakeoffPitchVal.TabIndex = 124
        Me.lblOptTakeoffPitchVal.Text = "0.0"
        Me.lblOptTakeoffPitchVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numOptTakeoffPitch
        '
        Me.numOptTakeoffPitch.Location = New System.Drawing.Point(153, 100)
        Me.numOptTakeoffPitch.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numOptTakeoffPitch.Name = "numOptTakeoffPitch"
        Me.numOptTakeoffPitch.Size = New System.Drawing.Size(18, 20)
        Me.numOptTakeoffPitch.TabIndex = 123
        Me.numOptTakeoffPitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOptTakeoffPitchInfo
        '
        Me.lblOptTakeoffPitchInfo.Location = New System.Drawing.Point(172, 103)
        Me.lblOptTakeoffPitchInfo.Name = "lblOptTakeoffPitchInfo"
        Me.lblOptTakeoffPitchInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblOptTakeoffPitchInfo.TabIndex = 122
        Me.lblOptTakeoffPitchInfo.Text = "deg"
        '
        'txtThetaMax
        '
        Me.txtThetaMax.Location = New System.Drawing.Point(224, 48)
        Me.txtThetaMax.Name = "txtThetaMax"
        Me.txtThetaMax.Size = New System.Drawing.Size(150, 20)
        Me.txtThetaMax.TabIndex = 120
        '
        'lblThetaMaxVal
        '
        Me.lblThetaMaxVal.Location = New System.Drawing.Point(122, 51)
        Me.lblThetaMaxVal.Name = "lblThetaMaxVal"
        Me.lblThetaMaxVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblThetaMaxVal.Size = New System.Drawing.Size(30, 13)
        Me.lblThetaMaxVal.TabIndex = 119
        Me.lblThetaMaxVal.Text = "0"
        Me.lblThetaMaxVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numThetaMax
        '
        Me.numThetaMax.Location = New System.Drawing.Point(153, 48)
        Me.numThetaMax.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numThetaMax.Name = "numThetaMax"
        Me.numThetaMax.Size = New System.Drawing.Size(18, 20)
        Me.numThetaMax.TabIndex = 118
        Me.numThetaMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThetaMaxInfo
        '
        Me.lblThetaMaxInfo.Location = New System.Drawing.Point(172, 51)
        Me.lblThetaMaxInfo.Name = "lblThetaMaxInfo"
        Me.lblThetaMaxInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblThetaMaxInfo.TabIndex = 117
        Me.lblThetaMaxInfo.Text = "deg"
        '
        'lblThetaMax
        '
        Me.lblThetaMax.Location = New System.Drawing.Point(49, 51)
        Me.lblThetaMax.Name = "lblThetaMax"
        Me.lblThetaMax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblThetaMax.Size = New System.Drawing.Size(70, 14)
        Me.lblThetaMax.TabIndex = 116
        Me.lblThetaMax.Text = "Theta Max"
        Me.lblThetaMax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ttpAi
        '
        Me.ttpAi.IsBalloon = True
        '
        'grpDescent
        '
        Me.grpDescent.Controls.Add(Me.lblDescentPath)
        Me.grpDescent.Controls.Add(Me.txtDescentPath)
        Me.grpDescent.Controls.Add(Me.lblDescentPathInfo)
        Me.grpDescent.Controls.Add(Me.numDescentPath)
        Me.grpDescent.Controls.Add(Me.lblDescentPathVal)
        Me.grpDescent.ForeColor = System.Drawing.Color.Black
        Me.grpDescent.Location = New System.Drawing.Point(3, 357)
        Me.grpDescent.Name = "grpDescent"
        Me.grpDescent.Size = New System.Drawing.Size(386, 51)
        Me.grpDescent.TabIndex = 116
        Me.grpDescent.TabStop = False
        Me.grpDescent.Text = "Descent"
        '
        'lblDescentPath
        '
        Me.lblDescentPath.Location = New System.Drawing.Point(35, 21)
        Me.lblDescentPath.Name = "lblDescentPath"
        Me.lblDescentPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescentPath.Size = New System.Drawing.Size(82, 14)
        Me.lblDescentPath.TabIndex = 111
        Me.lblDescentPath.Text = "descent Path"
        Me.lblDescentPath.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtDescentPath
        '
        Me.txtDescentPath.Location = New System.Drawing.Point(224, 19)
        Me.txtDescentPath.Name = "txtDescentPath"
        Me.txtDescentPath.Size = New System.Drawing.Size(150, 20)
        Me.txtDescentPath.TabIndex = 115
        '
        'lblDescentPathInfo
        '
        Me.lblDescentPathInfo.Location = New System.Drawing.Point(172, 22)
        Me.lblDescentPathInfo.Name = "lblDescentPathInfo"
        Me.lblDescentPathInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblDescentPathInfo.TabIndex = 112
        Me.lblDescentPathInfo.Text = "deg"
        '
        'numDescentPath
        '
        Me.numDescentPath.Location = New System.Drawing.Point(153, 19)
        Me.numDescentPath.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numDescentPath.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.numDescentPath.Name = "numDescentPath"
        Me.numDescentPath.Size = New System.Drawing.Size(18, 20)
        Me.numDescentPath.TabIndex = 113
        Me.numDescentPath.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescentPathVal
        '
        Me.lblDescentPathVal.Location = New System.Drawing.Point(112, 22)
        Me.lblDescentPathVal.Name = "lblDescentPathVal"
        Me.lblDescentPathVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDescentPathVal.Size = New System.Drawing.Size(40, 13)
        Me.lblDescentPathVal.TabIndex = 114
        Me.lblDescentPathVal.Text = "0.0"
        Me.lblDescentPathVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cntAiBehaviour
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpDescent)
        Me.Controls.Add(Me.grpTargetThreat)
        Me.Controls.Add(Me.grpLanding)
        Me.Controls.Add(Me.grpClimb)
        Me.Controls.Add(Me.grpIdontKnowYet)
        Me.Controls.Add(Me.grpTakeoffLanding)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntAiBehaviour"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpTargetThreat.ResumeLayout(False)
        Me.grpTargetThreat.PerformLayout()
        CType(Me.numMaxWEZtaStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAddMARIdedSpike, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAddMARIded28k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAddMARIded18k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAddMARIded5k, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxMARIdedStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinTGTMAR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLanding.ResumeLayout(False)
        Me.grpLanding.PerformLayout()
        CType(Me.numAiLandingOffset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLandingAoa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpClimb.ResumeLayout(False)
        Me.grpClimb.PerformLayout()
        CType(Me.numMinClimbRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxClimbPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOptClimbSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOptClimbMach, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIdontKnowYet.ResumeLayout(False)
        Me.grpIdontKnowYet.PerformLayout()
        CType(Me.numFollowRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFumesFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBingoFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRollLimitForAiInWP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJokerFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBingoReturnDistance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTakeoffLanding.ResumeLayout(False)
        Me.grpTakeoffLanding.PerformLayout()
        CType(Me.numMinTakeoffRunwayLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGearRetractAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numOptTakeoffPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThetaMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDescent.ResumeLayout(False)
        Me.grpDescent.PerformLayout()
        CType(Me.numDescentPath, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
