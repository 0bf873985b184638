Partial Class cntEngine
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpJetBlast = New System.Windows.Forms.GroupBox()
        Me.txtWakeDistance = New System.Windows.Forms.TextBox()
        Me.lblWakeDistanceVal = New System.Windows.Forms.Label()
        Me.numWakeDistance = New System.Windows.Forms.NumericUpDown()
        Me.lblWakeDistanceInfo = New System.Windows.Forms.Label()
        Me.lblWakeDistance = New System.Windows.Forms.Label()
        Me.txtWakeAngle = New System.Windows.Forms.TextBox()
        Me.lblWakeAngleVal = New System.Windows.Forms.Label()
        Me.numWakeAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblWakeAngleInfo = New System.Windows.Forms.Label()
        Me.lblWakeAngle = New System.Windows.Forms.Label()
        Me.txtWakefactor = New System.Windows.Forms.TextBox()
        Me.lblWakefactorVal = New System.Windows.Forms.Label()
        Me.numWakefactor = New System.Windows.Forms.NumericUpDown()
        Me.lblWakefactorInfo = New System.Windows.Forms.Label()
        Me.lblWakefactor = New System.Windows.Forms.Label()
        Me.grpEngineExtra = New System.Windows.Forms.GroupBox()
        Me.txtHeatBlurShift = New System.Windows.Forms.TextBox()
        Me.lblHeatBlurShiftInfo = New System.Windows.Forms.Label()
        Me.lblHeatBlurShiftVal = New System.Windows.Forms.Label()
        Me.lblHeatBlurShift = New System.Windows.Forms.Label()
        Me.numHeatBlurShift = New System.Windows.Forms.NumericUpDown()
        Me.txtAnimEngineRPMMult = New System.Windows.Forms.TextBox()
        Me.lblAnimEngineRPMMultVal = New System.Windows.Forms.Label()
        Me.numAnimEngineRPMMult = New System.Windows.Forms.NumericUpDown()
        Me.txtLGIdle = New System.Windows.Forms.TextBox()
        Me.chbLGIdle = New System.Windows.Forms.CheckBox()
        Me.lblAnimEngineRPMMult = New System.Windows.Forms.Label()
        Me.txtEpuBurnTime = New System.Windows.Forms.TextBox()
        Me.lblEpuBurnTimeInfo = New System.Windows.Forms.Label()
        Me.lblEpuBurnTimeVal = New System.Windows.Forms.Label()
        Me.lblEpuBurnTime = New System.Windows.Forms.Label()
        Me.numEpuBurnTime = New System.Windows.Forms.NumericUpDown()
        Me.grpEngineDamage = New System.Windows.Forms.GroupBox()
        Me.txtEngineDamageHitThreshold = New System.Windows.Forms.TextBox()
        Me.txtEngineDamageNoRestartThreshold = New System.Windows.Forms.TextBox()
        Me.txtEngineDamageStopThreshold = New System.Windows.Forms.TextBox()
        Me.txtDeepStallEngineStall = New System.Windows.Forms.TextBox()
        Me.lblDeepStallEngineStall = New System.Windows.Forms.Label()
        Me.lblEngineDamageHitThresholdInfo = New System.Windows.Forms.Label()
        Me.lblEngineDamageHitThresholdVal = New System.Windows.Forms.Label()
        Me.numEngineDamageHitThreshold = New System.Windows.Forms.NumericUpDown()
        Me.lblEngineDamageHitThreshold = New System.Windows.Forms.Label()
        Me.lblEngineDamageNoRestartThresholdInfo = New System.Windows.Forms.Label()
        Me.lblEngineDamageNoRestartThresholdVal = New System.Windows.Forms.Label()
        Me.numEngineDamageNoRestartThreshold = New System.Windows.Forms.NumericUpDown()
        Me.lblEngineDamageNoRestartThreshold = New System.Windows.Forms.Label()
        Me.lblEngineDamageStopThresholdInfo = New System.Windows.Forms.Label()
        Me.lblEngineDamageStopThresholdVal = New System.Windows.Forms.Label()
        Me.numEngineDamageStopThreshold = New System.Windows.Forms.NumericUpDown()
        Me.lblEngineDamageStopThreshold = New System.Windows.Forms.Label()
        Me.chbDeepStallEngineStall = New System.Windows.Forms.CheckBox()
        Me.grpEngineOptions = New System.Windows.Forms.GroupBox()
        Me.numLightupSpoolRate = New System.Windows.Forms.NumericUpDown()
        Me.lblLightupSpoolRate = New System.Windows.Forms.Label()
        Me.lblLightupSpoolRateVal = New System.Windows.Forms.Label()
        Me.lblFlameoutSpoolRate = New System.Windows.Forms.Label()
        Me.numFlameoutSpoolRate = New System.Windows.Forms.NumericUpDown()
        Me.lblFlameoutSpoolRateVal = New System.Windows.Forms.Label()
        Me.cboEngineType = New System.Windows.Forms.ComboBox()
        Me.txtLightupSpoolRate = New System.Windows.Forms.TextBox()
        Me.txtEngineType = New System.Windows.Forms.TextBox()
        Me.txtFlameoutSpoolRate = New System.Windows.Forms.TextBox()
        Me.chbEngineType = New System.Windows.Forms.CheckBox()
        Me.txtABSpoolRate = New System.Windows.Forms.TextBox()
        Me.txtNormSpoolRate = New System.Windows.Forms.TextBox()
        Me.txtSmokeType = New System.Windows.Forms.TextBox()
        Me.chbSmokeType = New System.Windows.Forms.CheckBox()
        Me.cboSmokeType = New System.Windows.Forms.ComboBox()
        Me.lblABSpoolRateVal = New System.Windows.Forms.Label()
        Me.lblSmokeInfo = New System.Windows.Forms.Label()
        Me.numABSpoolRate = New System.Windows.Forms.NumericUpDown()
        Me.lblNormSpoolRate = New System.Windows.Forms.Label()
        Me.lblNormSpoolRateVal = New System.Windows.Forms.Label()
        Me.lblABSpoolRate = New System.Windows.Forms.Label()
        Me.numNormSpoolRate = New System.Windows.Forms.NumericUpDown()
        Me.lblJfsStartUpTime = New System.Windows.Forms.Label()
        Me.txtJfsStartUpTime = New System.Windows.Forms.TextBox()
        Me.lblJfsStartUpTimeVal = New System.Windows.Forms.Label()
        Me.numJfsStartUpTime = New System.Windows.Forms.NumericUpDown()
        Me.txtStbyGenRpm = New System.Windows.Forms.TextBox()
        Me.txtMainGenRpm = New System.Windows.Forms.TextBox()
        Me.txtJfsSpinTime = New System.Windows.Forms.TextBox()
        Me.txtJfsMinRechargeRpm = New System.Windows.Forms.TextBox()
        Me.txtJfsRechargeTime = New System.Windows.Forms.TextBox()
        Me.txtJfsSpoolUpLimit = New System.Windows.Forms.TextBox()
        Me.txtJfsSpoolUpRate = New System.Windows.Forms.TextBox()
        Me.lblStbyGenRpmInfo = New System.Windows.Forms.Label()
        Me.lblStbyGenRpmVal = New System.Windows.Forms.Label()
        Me.numStbyGenRpm = New System.Windows.Forms.NumericUpDown()
        Me.lblStbyGenRpm = New System.Windows.Forms.Label()
        Me.lblMainGenRpmInfo = New System.Windows.Forms.Label()
        Me.lblMainGenRpmVal = New System.Windows.Forms.Label()
        Me.numMainGenRpm = New System.Windows.Forms.NumericUpDown()
        Me.lblMainGenRpm = New System.Windows.Forms.Label()
        Me.lblJfsSpinTimeInfo = New System.Windows.Forms.Label()
        Me.lblJfsSpinTimeVal = New System.Windows.Forms.Label()
        Me.numJfsSpinTime = New System.Windows.Forms.NumericUpDown()
        Me.lblJfsSpinTime = New System.Windows.Forms.Label()
        Me.lblJfsMinRechargeRpmInfo = New System.Windows.Forms.Label()
        Me.lblJfsMinRechargeRpmVal = New System.Windows.Forms.Label()
        Me.numJfsMinRechargeRpm = New System.Windows.Forms.NumericUpDown()
        Me.lblJfsMinRechargeRpm = New System.Windows.Forms.Label()
        Me.lblJfsRechargeTimeInfo = New System.Windows.Forms.Label()
        Me.lblJfsSpoolUpLimitInfo = New System.Windows.Forms.Label()
        Me.lblJfsRechargeTimeVal = New System.Windows.Forms.Label()
        Me.numJfsRechargeTime = New System.Windows.Forms.NumericUpDown()
        Me.lblJfsRechargeTime = New System.Windows.Forms.Label()
        Me.lblJfsSpoolUpLimitVal = New System.Windows.Forms.Label()
        Me.numJfsSpoolUpLimit = New System.Windows.Forms.NumericUpDown()
        Me.lblJfsSpoolUpLimit = New System.Windows.Forms.Label()
        Me.lblJfsSpoolUpRateVal = New System.Windows.Forms.Label()
        Me.numJfsSpoolUpRate = New System.Windows.Forms.NumericUpDown()
        Me.lblJfsSpoolUpRate = New System.Windows.Forms.Label()
        Me.grpEngineLocation = New System.Windows.Forms.GroupBox()
        Me.lblEngine4LocationZVal = New System.Windows.Forms.Label()
        Me.lblEngine4LocationYVal = New System.Windows.Forms.Label()
        Me.lblEngine4LocationXVal = New System.Windows.Forms.Label()
        Me.lblEngine3LocationZVal = New System.Windows.Forms.Label()
        Me.lblEngine3LocationYVal = New System.Windows.Forms.Label()
        Me.lblEngine3LocationXVal = New System.Windows.Forms.Label()
        Me.lblEngine2LocationZVal = New System.Windows.Forms.Label()
        Me.lblEngine2LocationYVal = New System.Windows.Forms.Label()
        Me.lblEngine2LocationXVal = New System.Windows.Forms.Label()
        Me.lblEngine1LocationZVal = New System.Windows.Forms.Label()
        Me.lblEngine1LocationYVal = New System.Windows.Forms.Label()
        Me.btnEng4LocChange = New System.Windows.Forms.Button()
        Me.btnEng3LocChange = New System.Windows.Forms.Button()
        Me.txtEngine4Location = New System.Windows.Forms.TextBox()
        Me.lblEngine4Location = New System.Windows.Forms.Label()
        Me.txtEngine3Location = New System.Windows.Forms.TextBox()
        Me.lblEngine3Location = New System.Windows.Forms.Label()
        Me.btnEng2LocChange = New System.Windows.Forms.Button()
        Me.btnEng1LocChange = New System.Windows.Forms.Button()
        Me.txtEngine2Location = New System.Windows.Forms.TextBox()
        Me.lblEngine2Location = New System.Windows.Forms.Label()
        Me.txtEngine1Location = New System.Windows.Forms.TextBox()
        Me.lblEngine1LocationXVal = New System.Windows.Forms.Label()
        Me.lblEngine1Location = New System.Windows.Forms.Label()
        Me.txtNrEng = New System.Windows.Forms.TextBox()
        Me.numNrEng = New System.Windows.Forms.NumericUpDown()
        Me.lblNrEng = New System.Windows.Forms.Label()
        Me.ttpEngine = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpProp = New System.Windows.Forms.GroupBox()
        Me.txtPropEngineSwitchStates = New System.Windows.Forms.TextBox()
        Me.lblPropEngineSwitchStates = New System.Windows.Forms.Label()
        Me.lblPropEngineSwitchStatesVal = New System.Windows.Forms.Label()
        Me.numPropEngineSwitchStates = New System.Windows.Forms.NumericUpDown()
        Me.grpEngineJfs = New System.Windows.Forms.GroupBox()
        Me.lblJfsStartUpTimeInfo = New System.Windows.Forms.Label()
        Me.grpEngineGen = New System.Windows.Forms.GroupBox()
        Me.grpEngineFtit = New System.Windows.Forms.GroupBox()
        Me.lblFTITABInfo = New System.Windows.Forms.Label()
        Me.lblFTITMaxInfo = New System.Windows.Forms.Label()
        Me.lblFTITIdleInfo = New System.Windows.Forms.Label()
        Me.lblFTITStartInfo = New System.Windows.Forms.Label()
        Me.txtFTITAB = New System.Windows.Forms.TextBox()
        Me.lblFTITAB = New System.Windows.Forms.Label()
        Me.lblFTITABVal = New System.Windows.Forms.Label()
        Me.numFTITAB = New System.Windows.Forms.NumericUpDown()
        Me.txtFTITMax = New System.Windows.Forms.TextBox()
        Me.lblFTITMax = New System.Windows.Forms.Label()
        Me.lblFTITMaxVal = New System.Windows.Forms.Label()
        Me.numFTITMax = New System.Windows.Forms.NumericUpDown()
        Me.txtFTITIdle = New System.Windows.Forms.TextBox()
        Me.lblFTITIdle = New System.Windows.Forms.Label()
        Me.lblFTITIdleVal = New System.Windows.Forms.Label()
        Me.numFTITIdle = New System.Windows.Forms.NumericUpDown()
        Me.txtFTITStart = New System.Windows.Forms.TextBox()
        Me.lblFTITStart = New System.Windows.Forms.Label()
        Me.lblFTITStartVal = New System.Windows.Forms.Label()
        Me.numFTITStart = New System.Windows.Forms.NumericUpDown()
        Me.grpReverse = New System.Windows.Forms.GroupBox()
        Me.lblAnimReverseRateInfo = New System.Windows.Forms.Label()
        Me.txtAnimReverseRate = New System.Windows.Forms.TextBox()
        Me.lblanimReverseRateVal = New System.Windows.Forms.Label()
        Me.numAnimReverseRate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimReverseRate = New System.Windows.Forms.Label()
        Me.lblAnimReverseAngleInfo = New System.Windows.Forms.Label()
        Me.txtAnimReverseAngle = New System.Windows.Forms.TextBox()
        Me.lblAnimReverseAngleVal = New System.Windows.Forms.Label()
        Me.numAnimReverseAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimReverseAngle = New System.Windows.Forms.Label()
        Me.lblReverseThrustFactorInfo = New System.Windows.Forms.Label()
        Me.lblMinReverseThrustSpeedInfo = New System.Windows.Forms.Label()
        Me.txtminReverseThrustSpeed = New System.Windows.Forms.TextBox()
        Me.lblminReverseThrustSpeedVal = New System.Windows.Forms.Label()
        Me.numMinReverseThrustSpeed = New System.Windows.Forms.NumericUpDown()
        Me.lblMinReverseThrustSpeed = New System.Windows.Forms.Label()
        Me.txtReverseThrustFactor = New System.Windows.Forms.TextBox()
        Me.lblReverseThrustFactorVal = New System.Windows.Forms.Label()
        Me.numReverseThrustFactor = New System.Windows.Forms.NumericUpDown()
        Me.txthasReverseThrust = New System.Windows.Forms.TextBox()
        Me.chbhasReverseThrust = New System.Windows.Forms.CheckBox()
        Me.lblReverseThrustFactor = New System.Windows.Forms.Label()
        Me.grpJetBlast.SuspendLayout()
        CType(Me.numWakeDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWakeAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWakefactor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEngineExtra.SuspendLayout()
        CType(Me.numHeatBlurShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimEngineRPMMult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEpuBurnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEngineDamage.SuspendLayout()
        CType(Me.numEngineDamageHitThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngineDamageNoRestartThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngineDamageStopThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEngineOptions.SuspendLayout()
        CType(Me.numLightupSpoolRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlameoutSpoolRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numABSpoolRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNormSpoolRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJfsStartUpTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStbyGenRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMainGenRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJfsSpinTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJfsMinRechargeRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJfsRechargeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJfsSpoolUpLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJfsSpoolUpRate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEngineLocation.SuspendLayout()
        CType(Me.numNrEng, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProp.SuspendLayout()
        CType(Me.numPropEngineSwitchStates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEngineJfs.SuspendLayout()
        Me.grpEngineGen.SuspendLayout()
        Me.grpEngineFtit.SuspendLayout()
        CType(Me.numFTITAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFTITMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFTITIdle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFTITStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReverse.SuspendLayout()
        CType(Me.numAnimReverseRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimReverseAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinReverseThrustSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numReverseThrustFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpJetBlast
        '
        Me.grpJetBlast.Controls.Add(Me.txtWakeDistance)
        Me.grpJetBlast.Controls.Add(Me.lblWakeDistanceVal)
        Me.grpJetBlast.Controls.Add(Me.numWakeDistance)
        Me.grpJetBlast.Controls.Add(Me.lblWakeDistanceInfo)
        Me.grpJetBlast.Controls.Add(Me.lblWakeDistance)
        Me.grpJetBlast.Controls.Add(Me.txtWakeAngle)
        Me.grpJetBlast.Controls.Add(Me.lblWakeAngleVal)
        Me.grpJetBlast.Controls.Add(Me.numWakeAngle)
        Me.grpJetBlast.Controls.Add(Me.lblWakeAngleInfo)
        Me.grpJetBlast.Controls.Add(Me.lblWakeAngle)
        Me.grpJetBlast.Controls.Add(Me.txtWakefactor)
        Me.grpJetBlast.Controls.Add(Me.lblWakefactorVal)
        Me.grpJetBlast.Controls.Add(Me.numWakefactor)
        Me.grpJetBlast.Controls.Add(Me.lblWakefactorInfo)
        Me.grpJetBlast.Controls.Add(Me.lblWakefactor)
        Me.grpJetBlast.ForeColor = System.Drawing.Color.Black
        Me.grpJetBlast.Location = New System.Drawing.Point(388, 409)
        Me.grpJetBlast.Name = "grpJetBlast"
        Me.grpJetBlast.Size = New System.Drawing.Size(350, 101)
        Me.grpJetBlast.TabIndex = 122
        Me.grpJetBlast.TabStop = False
        Me.grpJetBlast.Text = "Jet blast"
        '
        'txtWakeDistance
        '
        Me.txtWakeDistance.Location = New System.Drawing.Point(234, 72)
        Me.txtWakeDistance.Name = "txtWakeDistance"
        Me.txtWakeDistance.Size = New System.Drawing.Size(110, 20)
        Me.txtWakeDistance.TabIndex = 114
        '
        'lblWakeDistanceVal
        '
        Me.lblWakeDistanceVal.Location = New System.Drawing.Point(124, 74)
        Me.lblWakeDistanceVal.Name = "lblWakeDistanceVal"
        Me.lblWakeDistanceVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWakeDistanceVal.Size = New System.Drawing.Size(40, 13)
        Me.lblWakeDistanceVal.TabIndex = 113
        Me.lblWakeDistanceVal.Text = "0"
        '
        'numWakeDistance
        '
        Me.numWakeDistance.Location = New System.Drawing.Point(165, 71)
        Me.numWakeDistance.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.numWakeDistance.Name = "numWakeDistance"
        Me.numWakeDistance.Size = New System.Drawing.Size(18, 20)
        Me.numWakeDistance.TabIndex = 112
        Me.numWakeDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWakeDistanceInfo
        '
        Me.lblWakeDistanceInfo.Location = New System.Drawing.Point(184, 74)
        Me.lblWakeDistanceInfo.Name = "lblWakeDistanceInfo"
        Me.lblWakeDistanceInfo.Size = New System.Drawing.Size(30, 14)
        Me.lblWakeDistanceInfo.TabIndex = 111
        Me.lblWakeDistanceInfo.Text = "feet"
        '
        'lblWakeDistance
        '
        Me.lblWakeDistance.Location = New System.Drawing.Point(56, 73)
        Me.lblWakeDistance.Name = "lblWakeDistance"
        Me.lblWakeDistance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWakeDistance.Size = New System.Drawing.Size(66, 14)
        Me.lblWakeDistance.TabIndex = 110
        Me.lblWakeDistance.Text = "Wake dist"
        '
        'txtWakeAngle
        '
        Me.txtWakeAngle.Location = New System.Drawing.Point(234, 46)
        Me.txtWakeAngle.Name = "txtWakeAngle"
        Me.txtWakeAngle.Size = New System.Drawing.Size(110, 20)
        Me.txtWakeAngle.TabIndex = 109
        '
        'lblWakeAngleVal
        '
        Me.lblWakeAngleVal.Location = New System.Drawing.Point(124, 48)
        Me.lblWakeAngleVal.Name = "lblWakeAngleVal"
        Me.lblWakeAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWakeAngleVal.Size = New System.Drawing.Size(40, 13)
        Me.lblWakeAngleVal.TabIndex = 108
        Me.lblWakeAngleVal.Text = "0.00"
        '
        'numWakeAngle
        '
        Me.numWakeAngle.Location = New System.Drawing.Point(165, 45)
        Me.numWakeAngle.Maximum = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.numWakeAngle.Name = "numWakeAngle"
        Me.numWakeAngle.Size = New System.Drawing.Size(18, 20)
        Me.numWakeAngle.TabIndex = 107
        Me.numWakeAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWakeAngleInfo
        '
        Me.lblWakeAngleInfo.Location = New System.Drawing.Point(184, 48)
        Me.lblWakeAngleInfo.Name = "lblWakeAngleInfo"
        Me.lblWakeAngleInfo.Size = New System.Drawing.Size(30, 14)
        Me.lblWakeAngleInfo.TabIndex = 106
        Me.lblWakeAngleInfo.Text = "deg"
        '
        'lblWakeAngle
        '
        Me.lblWakeAngle.Location = New System.Drawing.Point(56, 47)
        Me.lblWakeAngle.Name = "lblWakeAngle"
        Me.lblWakeAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWakeAngle.Size = New System.Drawing.Size(66, 14)
        Me.lblWakeAngle.TabIndex = 105
        Me.lblWakeAngle.Text = "Wake Angle"
        '
        'txtWakefactor
        '
        Me.txtWakefactor.Location = New System.Drawing.Point(234, 20)
        Me.txtWakefactor.Name = "txtWakefactor"
        Me.txtWakefactor.Size = New System.Drawing.Size(110, 20)
        Me.txtWakefactor.TabIndex = 104
        '
        'lblWakefactorVal
        '
        Me.lblWakefactorVal.Location = New System.Drawing.Point(124, 22)
        Me.lblWakefactorVal.Name = "lblWakefactorVal"
        Me.lblWakefactorVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWakefactorVal.Size = New System.Drawing.Size(40, 13)
        Me.lblWakefactorVal.TabIndex = 103
        Me.lblWakefactorVal.Text = "0"
        '
        'numWakefactor
        '
        Me.numWakefactor.Location = New System.Drawing.Point(165, 19)
        Me.numWakefactor.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numWakefactor.Name = "numWakefactor"
        Me.numWakefactor.Size = New System.Drawing.Size(18, 20)
        Me.numWakefactor.TabIndex = 102
        Me.numWakefactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWakefactorInfo
        '
        Me.lblWakefactorInfo.Location = New System.Drawing.Point(184, 22)
        Me.lblWakefactorInfo.Name = "lblWakefactorInfo"
        Me.lblWakefactorInfo.Size = New System.Drawing.Size(30, 14)
        Me.lblWakefactorInfo.TabIndex = 101
        Me.lblWakefactorInfo.Text = "."
        '
        'lblWakefactor
        '
        Me.lblWakefactor.Location = New System.Drawing.Point(56, 21)
        Me.lblWakefactor.Name = "lblWakefactor"
        Me.lblWakefactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWakefactor.Size = New System.Drawing.Size(66, 14)
        Me.lblWakefactor.TabIndex = 100
        Me.lblWakefactor.Text = "Wake factor"
        '
        'grpEngineExtra
        '
        Me.grpEngineExtra.Controls.Add(Me.txtHeatBlurShift)
        Me.grpEngineExtra.Controls.Add(Me.lblHeatBlurShiftInfo)
        Me.grpEngineExtra.Controls.Add(Me.lblHeatBlurShiftVal)
        Me.grpEngineExtra.Controls.Add(Me.lblHeatBlurShift)
        Me.grpEngineExtra.Controls.Add(Me.numHeatBlurShift)
        Me.grpEngineExtra.Controls.Add(Me.txtAnimEngineRPMMult)
        Me.grpEngineExtra.Controls.Add(Me.lblAnimEngineRPMMultVal)
        Me.grpEngineExtra.Controls.Add(Me.numAnimEngineRPMMult)
        Me.grpEngineExtra.Controls.Add(Me.txtLGIdle)
        Me.grpEngineExtra.Controls.Add(Me.chbLGIdle)
        Me.grpEngineExtra.Controls.Add(Me.lblAnimEngineRPMMult)
        Me.grpEngineExtra.Controls.Add(Me.txtEpuBurnTime)
        Me.grpEngineExtra.Controls.Add(Me.lblEpuBurnTimeInfo)
        Me.grpEngineExtra.Controls.Add(Me.lblEpuBurnTimeVal)
        Me.grpEngineExtra.Controls.Add(Me.lblEpuBurnTime)
        Me.grpEngineExtra.Controls.Add(Me.numEpuBurnTime)
        Me.grpEngineExtra.ForeColor = System.Drawing.Color.Black
        Me.grpEngineExtra.Location = New System.Drawing.Point(774, 83)
        Me.grpEngineExtra.Name = "grpEngineExtra"
        Me.grpEngineExtra.Size = New System.Drawing.Size(350, 128)
        Me.grpEngineExtra.TabIndex = 121
        Me.grpEngineExtra.TabStop = False
        Me.grpEngineExtra.Text = "Extra"
        '
        'txtHeatBlurShift
        '
        Me.txtHeatBlurShift.Location = New System.Drawing.Point(234, 97)
        Me.txtHeatBlurShift.Name = "txtHeatBlurShift"
        Me.txtHeatBlurShift.Size = New System.Drawing.Size(110, 20)
        Me.txtHeatBlurShift.TabIndex = 128
        '
        'lblHeatBlurShiftInfo
        '
        Me.lblHeatBlurShiftInfo.Location = New System.Drawing.Point(185, 100)
        Me.lblHeatBlurShiftInfo.Name = "lblHeatBlurShiftInfo"
        Me.lblHeatBlurShiftInfo.Size = New System.Drawing.Size(27, 13)
        Me.lblHeatBlurShiftInfo.TabIndex = 127
        Me.lblHeatBlurShiftInfo.Text = "."
        '
        'lblHeatBlurShiftVal
        '
        Me.lblHeatBlurShiftVal.Location = New System.Drawing.Point(129, 100)
        Me.lblHeatBlurShiftVal.Name = "lblHeatBlurShiftVal"
        Me.lblHeatBlurShiftVal.Size = New System.Drawing.Size(34, 14)
        Me.lblHeatBlurShiftVal.TabIndex = 126
        Me.lblHeatBlurShiftVal.Text = "0"
        Me.lblHeatBlurShiftVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHeatBlurShift
        '
        Me.lblHeatBlurShift.AutoSize = True
        Me.lblHeatBlurShift.Location = New System.Drawing.Point(52, 99)
        Me.lblHeatBlurShift.Name = "lblHeatBlurShift"
        Me.lblHeatBlurShift.Size = New System.Drawing.Size(76, 14)
        Me.lblHeatBlurShift.TabIndex = 124
        Me.lblHeatBlurShift.Text = "Heat Blur Shift"
        '
        'numHeatBlurShift
        '
        Me.numHeatBlurShift.Location = New System.Drawing.Point(165, 97)
        Me.numHeatBlurShift.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numHeatBlurShift.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.numHeatBlurShift.Name = "numHeatBlurShift"
        Me.numHeatBlurShift.Size = New System.Drawing.Size(18, 20)
        Me.numHeatBlurShift.TabIndex = 125
        Me.numHeatBlurShift.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnimEngineRPMMult
        '
        Me.txtAnimEngineRPMMult.Location = New System.Drawing.Point(234, 44)
        Me.txtAnimEngineRPMMult.Name = "txtAnimEngineRPMMult"
        Me.txtAnimEngineRPMMult.Size = New System.Drawing.Size(110, 20)
        Me.txtAnimEngineRPMMult.TabIndex = 123
        '
        'lblAnimEngineRPMMultVal
        '
        Me.lblAnimEngineRPMMultVal.Location = New System.Drawing.Point(119, 48)
        Me.lblAnimEngineRPMMultVal.Name = "lblAnimEngineRPMMultVal"
        Me.lblAnimEngineRPMMultVal.Size = New System.Drawing.Size(44, 14)
        Me.lblAnimEngineRPMMultVal.TabIndex = 122
        Me.lblAnimEngineRPMMultVal.Text = "1000"
        Me.lblAnimEngineRPMMultVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimEngineRPMMult
        '
        Me.numAnimEngineRPMMult.Location = New System.Drawing.Point(165, 45)
        Me.numAnimEngineRPMMult.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numAnimEngineRPMMult.Name = "numAnimEngineRPMMult"
        Me.numAnimEngineRPMMult.Size = New System.Drawing.Size(18, 20)
        Me.numAnimEngineRPMMult.TabIndex = 121
        Me.numAnimEngineRPMMult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLGIdle
        '
        Me.txtLGIdle.Location = New System.Drawing.Point(234, 18)
        Me.txtLGIdle.Name = "txtLGIdle"
        Me.txtLGIdle.Size = New System.Drawing.Size(110, 20)
        Me.txtLGIdle.TabIndex = 117
        '
        'chbLGIdle
        '
        Me.chbLGIdle.AutoSize = True
        Me.chbLGIdle.Location = New System.Drawing.Point(71, 20)
        Me.chbLGIdle.Name = "chbLGIdle"
        Me.chbLGIdle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbLGIdle.Size = New System.Drawing.Size(110, 17)
        Me.chbLGIdle.TabIndex = 67
        Me.chbLGIdle.Text = "Landing Gear Idle"
        Me.chbLGIdle.UseVisualStyleBackColor = True
        '
        'lblAnimEngineRPMMult
        '
        Me.lblAnimEngineRPMMult.Location = New System.Drawing.Point(1, 48)
        Me.lblAnimEngineRPMMult.Name = "lblAnimEngineRPMMult"
        Me.lblAnimEngineRPMMult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimEngineRPMMult.Size = New System.Drawing.Size(120, 14)
        Me.lblAnimEngineRPMMult.TabIndex = 120
        Me.lblAnimEngineRPMMult.Text = "Anim Engine RPM Mult"
        '
        'txtEpuBurnTime
        '
        Me.txtEpuBurnTime.Location = New System.Drawing.Point(266, 71)
        Me.txtEpuBurnTime.Name = "txtEpuBurnTime"
        Me.txtEpuBurnTime.Size = New System.Drawing.Size(78, 20)
        Me.txtEpuBurnTime.TabIndex = 115
        '
        'lblEpuBurnTimeInfo
        '
        Me.lblEpuBurnTimeInfo.Location = New System.Drawing.Point(185, 74)
        Me.lblEpuBurnTimeInfo.Name = "lblEpuBurnTimeInfo"
        Me.lblEpuBurnTimeInfo.Size = New System.Drawing.Size(80, 13)
        Me.lblEpuBurnTimeInfo.TabIndex = 101
        Me.lblEpuBurnTimeInfo.Text = "sec (00:00min)"
        '
        'lblEpuBurnTimeVal
        '
        Me.lblEpuBurnTimeVal.Location = New System.Drawing.Point(129, 74)
        Me.lblEpuBurnTimeVal.Name = "lblEpuBurnTimeVal"
        Me.lblEpuBurnTimeVal.Size = New System.Drawing.Size(34, 14)
        Me.lblEpuBurnTimeVal.TabIndex = 100
        Me.lblEpuBurnTimeVal.Text = "0"
        Me.lblEpuBurnTimeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEpuBurnTime
        '
        Me.lblEpuBurnTime.AutoSize = True
        Me.lblEpuBurnTime.Location = New System.Drawing.Point(52, 73)
        Me.lblEpuBurnTime.Name = "lblEpuBurnTime"
        Me.lblEpuBurnTime.Size = New System.Drawing.Size(76, 14)
        Me.lblEpuBurnTime.TabIndex = 98
        Me.lblEpuBurnTime.Text = "Epu Burn Time"
        '
        'numEpuBurnTime
        '
        Me.numEpuBurnTime.Location = New System.Drawing.Point(165, 71)
        Me.numEpuBurnTime.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.numEpuBurnTime.Name = "numEpuBurnTime"
        Me.numEpuBurnTime.Size = New System.Drawing.Size(18, 20)
        Me.numEpuBurnTime.TabIndex = 99
        Me.numEpuBurnTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpEngineDamage
        '
        Me.grpEngineDamage.Controls.Add(Me.txtEngineDamageHitThreshold)
        Me.grpEngineDamage.Controls.Add(Me.txtEngineDamageNoRestartThreshold)
        Me.grpEngineDamage.Controls.Add(Me.txtEngineDamageStopThreshold)
        Me.grpEngineDamage.Controls.Add(Me.txtDeepStallEngineStall)
        Me.grpEngineDamage.Controls.Add(Me.lblDeepStallEngineStall)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageHitThresholdInfo)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageHitThresholdVal)
        Me.grpEngineDamage.Controls.Add(Me.numEngineDamageHitThreshold)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageHitThreshold)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageNoRestartThresholdInfo)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageNoRestartThresholdVal)
        Me.grpEngineDamage.Controls.Add(Me.numEngineDamageNoRestartThreshold)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageNoRestartThreshold)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageStopThresholdInfo)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageStopThresholdVal)
        Me.grpEngineDamage.Controls.Add(Me.numEngineDamageStopThreshold)
        Me.grpEngineDamage.Controls.Add(Me.lblEngineDamageStopThreshold)
        Me.grpEngineDamage.Controls.Add(Me.chbDeepStallEngineStall)
        Me.grpEngineDamage.ForeColor = System.Drawing.Color.Black
        Me.grpEngineDamage.Location = New System.Drawing.Point(388, 271)
        Me.grpEngineDamage.Name = "grpEngineDamage"
        Me.grpEngineDamage.Size = New System.Drawing.Size(350, 130)
        Me.grpEngineDamage.TabIndex = 120
        Me.grpEngineDamage.TabStop = False
        Me.grpEngineDamage.Text = "Engine Damage"
        '
        'txtEngineDamageHitThreshold
        '
        Me.txtEngineDamageHitThreshold.Location = New System.Drawing.Point(241, 104)
        Me.txtEngineDamageHitThreshold.Name = "txtEngineDamageHitThreshold"
        Me.txtEngineDamageHitThreshold.Size = New System.Drawing.Size(102, 20)
        Me.txtEngineDamageHitThreshold.TabIndex = 119
        '
        'txtEngineDamageNoRestartThreshold
        '
        Me.txtEngineDamageNoRestartThreshold.Location = New System.Drawing.Point(241, 78)
        Me.txtEngineDamageNoRestartThreshold.Name = "txtEngineDamageNoRestartThreshold"
        Me.txtEngineDamageNoRestartThreshold.Size = New System.Drawing.Size(102, 20)
        Me.txtEngineDamageNoRestartThreshold.TabIndex = 118
        '
        'txtEngineDamageStopThreshold
        '
        Me.txtEngineDamageStopThreshold.Location = New System.Drawing.Point(241, 52)
        Me.txtEngineDamageStopThreshold.Name = "txtEngineDamageStopThreshold"
        Me.txtEngineDamageStopThreshold.Size = New System.Drawing.Size(102, 20)
        Me.txtEngineDamageStopThreshold.TabIndex = 117
        '
        'txtDeepStallEngineStall
        '
        Me.txtDeepStallEngineStall.Location = New System.Drawing.Point(233, 23)
        Me.txtDeepStallEngineStall.Name = "txtDeepStallEngineStall"
        Me.txtDeepStallEngineStall.Size = New System.Drawing.Size(110, 20)
        Me.txtDeepStallEngineStall.TabIndex = 116
        '
        'lblDeepStallEngineStall
        '
        Me.lblDeepStallEngineStall.Location = New System.Drawing.Point(59, 17)
        Me.lblDeepStallEngineStall.Name = "lblDeepStallEngineStall"
        Me.lblDeepStallEngineStall.Size = New System.Drawing.Size(146, 31)
        Me.lblDeepStallEngineStall.TabIndex = 110
        Me.lblDeepStallEngineStall.Text = "Using AB in deep stall might result in a engine stall"
        '
        'lblEngineDamageHitThresholdInfo
        '
        Me.lblEngineDamageHitThresholdInfo.AutoSize = True
        Me.lblEngineDamageHitThresholdInfo.Location = New System.Drawing.Point(184, 107)
        Me.lblEngineDamageHitThresholdInfo.Name = "lblEngineDamageHitThresholdInfo"
        Me.lblEngineDamageHitThresholdInfo.Size = New System.Drawing.Size(56, 14)
        Me.lblEngineDamageHitThresholdInfo.TabIndex = 109
        Me.lblEngineDamageHitThresholdInfo.Text = "% chance"
        '
        'lblEngineDamageHitThresholdVal
        '
        Me.lblEngineDamageHitThresholdVal.Location = New System.Drawing.Point(133, 107)
        Me.lblEngineDamageHitThresholdVal.Name = "lblEngineDamageHitThresholdVal"
        Me.lblEngineDamageHitThresholdVal.Size = New System.Drawing.Size(30, 14)
        Me.lblEngineDamageHitThresholdVal.TabIndex = 108
        Me.lblEngineDamageHitThresholdVal.Text = "0"
        Me.lblEngineDamageHitThresholdVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numEngineDamageHitThreshold
        '
        Me.numEngineDamageHitThreshold.Location = New System.Drawing.Point(164, 104)
        Me.numEngineDamageHitThreshold.Name = "numEngineDamageHitThreshold"
        Me.numEngineDamageHitThreshold.Size = New System.Drawing.Size(18, 20)
        Me.numEngineDamageHitThreshold.TabIndex = 107
        Me.numEngineDamageHitThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEngineDamageHitThreshold
        '
        Me.lblEngineDamageHitThreshold.AutoSize = True
        Me.lblEngineDamageHitThreshold.Location = New System.Drawing.Point(49, 107)
        Me.lblEngineDamageHitThreshold.Name = "lblEngineDamageHitThreshold"
        Me.lblEngineDamageHitThreshold.Size = New System.Drawing.Size(70, 14)
        Me.lblEngineDamageHitThreshold.TabIndex = 106
        Me.lblEngineDamageHitThreshold.Text = "Hit Threshold"
        '
        'lblEngineDamageNoRestartThresholdInfo
        '
        Me.lblEngineDamageNoRestartThresholdInfo.AutoSize = True
        Me.lblEngineDamageNoRestartThresholdInfo.Location = New System.Drawing.Point(184, 81)
        Me.lblEngineDamageNoRestartThresholdInfo.Name = "lblEngineDamageNoRestartThresholdInfo"
        Me.lblEngineDamageNoRestartThresholdInfo.Size = New System.Drawing.Size(56, 14)
        Me.lblEngineDamageNoRestartThresholdInfo.TabIndex = 105
        Me.lblEngineDamageNoRestartThresholdInfo.Text = "% chance"
        '
        'lblEngineDamageNoRestartThresholdVal
        '
        Me.lblEngineDamageNoRestartThresholdVal.Location = New System.Drawing.Point(133, 81)
        Me.lblEngineDamageNoRestartThresholdVal.Name = "lblEngineDamageNoRestartThresholdVal"
        Me.lblEngineDamageNoRestartThresholdVal.Size = New System.Drawing.Size(30, 14)
        Me.lblEngineDamageNoRestartThresholdVal.TabIndex = 104
        Me.lblEngineDamageNoRestartThresholdVal.Text = "0"
        Me.lblEngineDamageNoRestartThresholdVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numEngineDamageNoRestartThreshold
        '
        Me.numEngineDamageNoRestartThreshold.Location = New System.Drawing.Point(164, 78)
        Me.numEngineDamageNoRestartThreshold.Name = "numEngineDamageNoRestartThreshold"
        Me.numEngineDamageNoRestartThreshold.Size = New System.Drawing.Size(18, 20)
        Me.numEngineDamageNoRestartThreshold.TabIndex = 103
        Me.numEngineDamageNoRestartThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEngineDamageNoRestartThreshold
        '
        Me.lblEngineDamageNoRestartThreshold.AutoSize = True
        Me.lblEngineDamageNoRestartThreshold.Location = New System.Drawing.Point(10, 80)
        Me.lblEngineDamageNoRestartThreshold.Name = "lblEngineDamageNoRestartThreshold"
        Me.lblEngineDamageNoRestartThreshold.Size = New System.Drawing.Size(109, 14)
        Me.lblEngineDamageNoRestartThreshold.TabIndex = 102
        Me.lblEngineDamageNoRestartThreshold.Text = "No Restart Threshold"
        '
        'lblEngineDamageStopThresholdInfo
        '
        Me.lblEngineDamageStopThresholdInfo.AutoSize = True
        Me.lblEngineDamageStopThresholdInfo.Location = New System.Drawing.Point(184, 55)
        Me.lblEngineDamageStopThresholdInfo.Name = "lblEngineDamageStopThresholdInfo"
        Me.lblEngineDamageStopThresholdInfo.Size = New System.Drawing.Size(56, 14)
        Me.lblEngineDamageStopThresholdInfo.TabIndex = 101
        Me.lblEngineDamageStopThresholdInfo.Text = "% chance"
        '
        'lblEngineDamageStopThresholdVal
        '
        Me.lblEngineDamageStopThresholdVal.Location = New System.Drawing.Point(133, 55)
        Me.lblEngineDamageStopThresholdVal.Name = "lblEngineDamageStopThresholdVal"
        Me.lblEngineDamageStopThresholdVal.Size = New System.Drawing.Size(30, 14)
        Me.lblEngineDamageStopThresholdVal.TabIndex = 100
        Me.lblEngineDamageStopThresholdVal.Text = "0"
        Me.lblEngineDamageStopThresholdVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numEngineDamageStopThreshold
        '
        Me.numEngineDamageStopThreshold.Location = New System.Drawing.Point(164, 52)
        Me.numEngineDamageStopThreshold.Name = "numEngineDamageStopThreshold"
        Me.numEngineDamageStopThreshold.Size = New System.Drawing.Size(18, 20)
        Me.numEngineDamageStopThreshold.TabIndex = 99
        Me.numEngineDamageStopThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEngineDamageStopThreshold
        '
        Me.lblEngineDamageStopThreshold.AutoSize = True
        Me.lblEngineDamageStopThreshold.Location = New System.Drawing.Point(39, 55)
        Me.lblEngineDamageStopThreshold.Name = "lblEngineDamageStopThreshold"
        Me.lblEngineDamageStopThreshold.Size = New System.Drawing.Size(80, 14)
        Me.lblEngineDamageStopThreshold.TabIndex = 98
        Me.lblEngineDamageStopThreshold.Text = "Stop Threshold"
        '
        'chbDeepStallEngineStall
        '
        Me.chbDeepStallEngineStall.AutoSize = True
        Me.chbDeepStallEngineStall.Location = New System.Drawing.Point(43, 27)
        Me.chbDeepStallEngineStall.Name = "chbDeepStallEngineStall"
        Me.chbDeepStallEngineStall.Size = New System.Drawing.Size(15, 14)
        Me.chbDeepStallEngineStall.TabIndex = 0
        Me.chbDeepStallEngineStall.UseVisualStyleBackColor = True
        '
        'grpEngineOptions
        '
        Me.grpEngineOptions.Controls.Add(Me.numLightupSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.lblLightupSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.lblLightupSpoolRateVal)
        Me.grpEngineOptions.Controls.Add(Me.lblFlameoutSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.numFlameoutSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.lblFlameoutSpoolRateVal)
        Me.grpEngineOptions.Controls.Add(Me.cboEngineType)
        Me.grpEngineOptions.Controls.Add(Me.txtLightupSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.txtEngineType)
        Me.grpEngineOptions.Controls.Add(Me.txtFlameoutSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.chbEngineType)
        Me.grpEngineOptions.Controls.Add(Me.txtABSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.txtNormSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.txtSmokeType)
        Me.grpEngineOptions.Controls.Add(Me.chbSmokeType)
        Me.grpEngineOptions.Controls.Add(Me.cboSmokeType)
        Me.grpEngineOptions.Controls.Add(Me.lblABSpoolRateVal)
        Me.grpEngineOptions.Controls.Add(Me.lblSmokeInfo)
        Me.grpEngineOptions.Controls.Add(Me.numABSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.lblNormSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.lblNormSpoolRateVal)
        Me.grpEngineOptions.Controls.Add(Me.lblABSpoolRate)
        Me.grpEngineOptions.Controls.Add(Me.numNormSpoolRate)
        Me.grpEngineOptions.ForeColor = System.Drawing.Color.Black
        Me.grpEngineOptions.Location = New System.Drawing.Point(3, 183)
        Me.grpEngineOptions.Name = "grpEngineOptions"
        Me.grpEngineOptions.Size = New System.Drawing.Size(350, 185)
        Me.grpEngineOptions.TabIndex = 119
        Me.grpEngineOptions.TabStop = False
        Me.grpEngineOptions.Text = "Options"
        '
        'numLightupSpoolRate
        '
        Me.numLightupSpoolRate.Location = New System.Drawing.Point(165, 129)
        Me.numLightupSpoolRate.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numLightupSpoolRate.Name = "numLightupSpoolRate"
        Me.numLightupSpoolRate.Size = New System.Drawing.Size(18, 20)
        Me.numLightupSpoolRate.TabIndex = 72
        Me.numLightupSpoolRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLightupSpoolRate
        '
        Me.lblLightupSpoolRate.AutoSize = True
        Me.lblLightupSpoolRate.Location = New System.Drawing.Point(31, 132)
        Me.lblLightupSpoolRate.Name = "lblLightupSpoolRate"
        Me.lblLightupSpoolRate.Size = New System.Drawing.Size(97, 14)
        Me.lblLightupSpoolRate.TabIndex = 71
        Me.lblLightupSpoolRate.Text = "Lightup Spool Rate"
        '
        'lblLightupSpoolRateVal
        '
        Me.lblLightupSpoolRateVal.Location = New System.Drawing.Point(129, 132)
        Me.lblLightupSpoolRateVal.Name = "lblLightupSpoolRateVal"
        Me.lblLightupSpoolRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblLightupSpoolRateVal.TabIndex = 73
        Me.lblLightupSpoolRateVal.Text = "0"
        Me.lblLightupSpoolRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFlameoutSpoolRate
        '
        Me.lblFlameoutSpoolRate.AutoSize = True
        Me.lblFlameoutSpoolRate.Location = New System.Drawing.Point(23, 157)
        Me.lblFlameoutSpoolRate.Name = "lblFlameoutSpoolRate"
        Me.lblFlameoutSpoolRate.Size = New System.Drawing.Size(105, 14)
        Me.lblFlameoutSpoolRate.TabIndex = 74
        Me.lblFlameoutSpoolRate.Text = "Flameout Spool Rate"
        '
        'numFlameoutSpoolRate
        '
        Me.numFlameoutSpoolRate.Location = New System.Drawing.Point(165, 155)
        Me.numFlameoutSpoolRate.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numFlameoutSpoolRate.Name = "numFlameoutSpoolRate"
        Me.numFlameoutSpoolRate.Size = New System.Drawing.Size(18, 20)
        Me.numFlameoutSpoolRate.TabIndex = 75
        Me.numFlameoutSpoolRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFlameoutSpoolRateVal
        '
        Me.lblFlameoutSpoolRateVal.Location = New System.Drawing.Point(129, 158)
        Me.lblFlameoutSpoolRateVal.Name = "lblFlameoutSpoolRateVal"
        Me.lblFlameoutSpoolRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblFlameoutSpoolRateVal.TabIndex = 76
        Me.lblFlameoutSpoolRateVal.Text = "0"
        Me.lblFlameoutSpoolRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboEngineType
        '
        Me.cboEngineType.FormattingEnabled = True
        Me.cboEngineType.Items.AddRange(New Object() {"Not defined", "F100-PW-100", "F100-PW-220", "F100-PW-229", "F110-GE-100", "F110-GE-129", "GE404-400", "GE404-402", "GE414-400 (F18E/F)", "F110-GE-400 (F14B/D)", "TF30-P-414A (F-14A/B)", "J79-GE-17 (F-4E)", "TF34-GE-100 (A10)", "Generic Old Engine"})
        Me.cboEngineType.Location = New System.Drawing.Point(114, 21)
        Me.cboEngineType.Name = "cboEngineType"
        Me.cboEngineType.Size = New System.Drawing.Size(152, 22)
        Me.cboEngineType.TabIndex = 116
        '
        'txtLightupSpoolRate
        '
        Me.txtLightupSpoolRate.Location = New System.Drawing.Point(234, 127)
        Me.txtLightupSpoolRate.Name = "txtLightupSpoolRate"
        Me.txtLightupSpoolRate.Size = New System.Drawing.Size(110, 20)
        Me.txtLightupSpoolRate.TabIndex = 108
        '
        'txtEngineType
        '
        Me.txtEngineType.Location = New System.Drawing.Point(273, 21)
        Me.txtEngineType.Name = "txtEngineType"
        Me.txtEngineType.Size = New System.Drawing.Size(71, 20)
        Me.txtEngineType.TabIndex = 119
        '
        'txtFlameoutSpoolRate
        '
        Me.txtFlameoutSpoolRate.Location = New System.Drawing.Point(234, 153)
        Me.txtFlameoutSpoolRate.Name = "txtFlameoutSpoolRate"
        Me.txtFlameoutSpoolRate.Size = New System.Drawing.Size(110, 20)
        Me.txtFlameoutSpoolRate.TabIndex = 109
        '
        'chbEngineType
        '
        Me.chbEngineType.AutoSize = True
        Me.chbEngineType.Location = New System.Drawing.Point(20, 23)
        Me.chbEngineType.Name = "chbEngineType"
        Me.chbEngineType.Size = New System.Drawing.Size(86, 17)
        Me.chbEngineType.TabIndex = 118
        Me.chbEngineType.Text = "Engine Type"
        Me.chbEngineType.UseVisualStyleBackColor = True
        '
        'txtABSpoolRate
        '
        Me.txtABSpoolRate.Location = New System.Drawing.Point(234, 101)
        Me.txtABSpoolRate.Name = "txtABSpoolRate"
        Me.txtABSpoolRate.Size = New System.Drawing.Size(110, 20)
        Me.txtABSpoolRate.TabIndex = 105
        '
        'txtNormSpoolRate
        '
        Me.txtNormSpoolRate.Location = New System.Drawing.Point(234, 75)
        Me.txtNormSpoolRate.Name = "txtNormSpoolRate"
        Me.txtNormSpoolRate.Size = New System.Drawing.Size(110, 20)
        Me.txtNormSpoolRate.TabIndex = 104
        '
        'txtSmokeType
        '
        Me.txtSmokeType.Location = New System.Drawing.Point(234, 49)
        Me.txtSmokeType.Name = "txtSmokeType"
        Me.txtSmokeType.Size = New System.Drawing.Size(110, 20)
        Me.txtSmokeType.TabIndex = 103
        '
        'chbSmokeType
        '
        Me.chbSmokeType.AutoSize = True
        Me.chbSmokeType.Location = New System.Drawing.Point(20, 51)
        Me.chbSmokeType.Name = "chbSmokeType"
        Me.chbSmokeType.Size = New System.Drawing.Size(86, 17)
        Me.chbSmokeType.TabIndex = 102
        Me.chbSmokeType.Text = "Smoke Type"
        Me.chbSmokeType.UseVisualStyleBackColor = True
        '
        'cboSmokeType
        '
        Me.cboSmokeType.FormattingEnabled = True
        Me.cboSmokeType.Items.AddRange(New Object() {"No smoke", "Vortex", "Light", "Dark"})
        Me.cboSmokeType.Location = New System.Drawing.Point(114, 49)
        Me.cboSmokeType.Name = "cboSmokeType"
        Me.cboSmokeType.Size = New System.Drawing.Size(69, 22)
        Me.cboSmokeType.TabIndex = 8
        '
        'lblABSpoolRateVal
        '
        Me.lblABSpoolRateVal.Location = New System.Drawing.Point(129, 106)
        Me.lblABSpoolRateVal.Name = "lblABSpoolRateVal"
        Me.lblABSpoolRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblABSpoolRateVal.TabIndex = 65
        Me.lblABSpoolRateVal.Text = "0"
        Me.lblABSpoolRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSmokeInfo
        '
        Me.lblSmokeInfo.AutoSize = True
        Me.lblSmokeInfo.Location = New System.Drawing.Point(185, 53)
        Me.lblSmokeInfo.Name = "lblSmokeInfo"
        Me.lblSmokeInfo.Size = New System.Drawing.Size(39, 14)
        Me.lblSmokeInfo.TabIndex = 9
        Me.lblSmokeInfo.Text = "AB off"
        '
        'numABSpoolRate
        '
        Me.numABSpoolRate.Location = New System.Drawing.Point(165, 103)
        Me.numABSpoolRate.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numABSpoolRate.Name = "numABSpoolRate"
        Me.numABSpoolRate.Size = New System.Drawing.Size(18, 20)
        Me.numABSpoolRate.TabIndex = 64
        Me.numABSpoolRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNormSpoolRate
        '
        Me.lblNormSpoolRate.AutoSize = True
        Me.lblNormSpoolRate.Location = New System.Drawing.Point(41, 79)
        Me.lblNormSpoolRate.Name = "lblNormSpoolRate"
        Me.lblNormSpoolRate.Size = New System.Drawing.Size(87, 14)
        Me.lblNormSpoolRate.TabIndex = 10
        Me.lblNormSpoolRate.Text = "Norm Spool Rate"
        '
        'lblNormSpoolRateVal
        '
        Me.lblNormSpoolRateVal.Location = New System.Drawing.Point(129, 80)
        Me.lblNormSpoolRateVal.Name = "lblNormSpoolRateVal"
        Me.lblNormSpoolRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblNormSpoolRateVal.TabIndex = 63
        Me.lblNormSpoolRateVal.Text = "0"
        Me.lblNormSpoolRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblABSpoolRate
        '
        Me.lblABSpoolRate.AutoSize = True
        Me.lblABSpoolRate.Location = New System.Drawing.Point(51, 105)
        Me.lblABSpoolRate.Name = "lblABSpoolRate"
        Me.lblABSpoolRate.Size = New System.Drawing.Size(77, 14)
        Me.lblABSpoolRate.TabIndex = 12
        Me.lblABSpoolRate.Text = "AB Spool Rate"
        '
        'numNormSpoolRate
        '
        Me.numNormSpoolRate.Location = New System.Drawing.Point(165, 77)
        Me.numNormSpoolRate.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numNormSpoolRate.Name = "numNormSpoolRate"
        Me.numNormSpoolRate.Size = New System.Drawing.Size(18, 20)
        Me.numNormSpoolRate.TabIndex = 62
        Me.numNormSpoolRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblJfsStartUpTime
        '
        Me.lblJfsStartUpTime.AutoSize = True
        Me.lblJfsStartUpTime.Location = New System.Drawing.Point(37, 22)
        Me.lblJfsStartUpTime.Name = "lblJfsStartUpTime"
        Me.lblJfsStartUpTime.Size = New System.Drawing.Size(92, 14)
        Me.lblJfsStartUpTime.TabIndex = 125
        Me.lblJfsStartUpTime.Text = "JFS Start Up Time"
        '
        'txtJfsStartUpTime
        '
        Me.txtJfsStartUpTime.Location = New System.Drawing.Point(234, 20)
        Me.txtJfsStartUpTime.Name = "txtJfsStartUpTime"
        Me.txtJfsStartUpTime.Size = New System.Drawing.Size(110, 20)
        Me.txtJfsStartUpTime.TabIndex = 123
        '
        'lblJfsStartUpTimeVal
        '
        Me.lblJfsStartUpTimeVal.Location = New System.Drawing.Point(130, 23)
        Me.lblJfsStartUpTimeVal.Name = "lblJfsStartUpTimeVal"
        Me.lblJfsStartUpTimeVal.Size = New System.Drawing.Size(34, 14)
        Me.lblJfsStartUpTimeVal.TabIndex = 122
        Me.lblJfsStartUpTimeVal.Text = "0"
        Me.lblJfsStartUpTimeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numJfsStartUpTime
        '
        Me.numJfsStartUpTime.Location = New System.Drawing.Point(166, 20)
        Me.numJfsStartUpTime.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numJfsStartUpTime.Name = "numJfsStartUpTime"
        Me.numJfsStartUpTime.Size = New System.Drawing.Size(18, 20)
        Me.numJfsStartUpTime.TabIndex = 121
        Me.numJfsStartUpTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStbyGenRpm
        '
        Me.txtStbyGenRpm.Location = New System.Drawing.Point(234, 45)
        Me.txtStbyGenRpm.Name = "txtStbyGenRpm"
        Me.txtStbyGenRpm.Size = New System.Drawing.Size(110, 20)
        Me.txtStbyGenRpm.TabIndex = 114
        '
        'txtMainGenRpm
        '
        Me.txtMainGenRpm.Location = New System.Drawing.Point(234, 19)
        Me.txtMainGenRpm.Name = "txtMainGenRpm"
        Me.txtMainGenRpm.Size = New System.Drawing.Size(110, 20)
        Me.txtMainGenRpm.TabIndex = 113
        '
        'txtJfsSpinTime
        '
        Me.txtJfsSpinTime.Location = New System.Drawing.Point(266, 150)
        Me.txtJfsSpinTime.Name = "txtJfsSpinTime"
        Me.txtJfsSpinTime.Size = New System.Drawing.Size(78, 20)
        Me.txtJfsSpinTime.TabIndex = 112
        '
        'txtJfsMinRechargeRpm
        '
        Me.txtJfsMinRechargeRpm.Location = New System.Drawing.Point(234, 124)
        Me.txtJfsMinRechargeRpm.Name = "txtJfsMinRechargeRpm"
        Me.txtJfsMinRechargeRpm.Size = New System.Drawing.Size(110, 20)
        Me.txtJfsMinRechargeRpm.TabIndex = 111
        '
        'txtJfsRechargeTime
        '
        Me.txtJfsRechargeTime.Location = New System.Drawing.Point(266, 98)
        Me.txtJfsRechargeTime.Name = "txtJfsRechargeTime"
        Me.txtJfsRechargeTime.Size = New System.Drawing.Size(78, 20)
        Me.txtJfsRechargeTime.TabIndex = 110
        '
        'txtJfsSpoolUpLimit
        '
        Me.txtJfsSpoolUpLimit.Location = New System.Drawing.Point(234, 72)
        Me.txtJfsSpoolUpLimit.Name = "txtJfsSpoolUpLimit"
        Me.txtJfsSpoolUpLimit.Size = New System.Drawing.Size(110, 20)
        Me.txtJfsSpoolUpLimit.TabIndex = 107
        '
        'txtJfsSpoolUpRate
        '
        Me.txtJfsSpoolUpRate.Location = New System.Drawing.Point(234, 46)
        Me.txtJfsSpoolUpRate.Name = "txtJfsSpoolUpRate"
        Me.txtJfsSpoolUpRate.Size = New System.Drawing.Size(110, 20)
        Me.txtJfsSpoolUpRate.TabIndex = 106
        '
        'lblStbyGenRpmInfo
        '
        Me.lblStbyGenRpmInfo.AutoSize = True
        Me.lblStbyGenRpmInfo.Location = New System.Drawing.Point(185, 49)
        Me.lblStbyGenRpmInfo.Name = "lblStbyGenRpmInfo"
        Me.lblStbyGenRpmInfo.Size = New System.Drawing.Size(38, 14)
        Me.lblStbyGenRpmInfo.TabIndex = 97
        Me.lblStbyGenRpmInfo.Text = "% rpm"
        '
        'lblStbyGenRpmVal
        '
        Me.lblStbyGenRpmVal.Location = New System.Drawing.Point(129, 49)
        Me.lblStbyGenRpmVal.Name = "lblStbyGenRpmVal"
        Me.lblStbyGenRpmVal.Size = New System.Drawing.Size(34, 14)
        Me.lblStbyGenRpmVal.TabIndex = 96
        Me.lblStbyGenRpmVal.Text = "0"
        Me.lblStbyGenRpmVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numStbyGenRpm
        '
        Me.numStbyGenRpm.Location = New System.Drawing.Point(165, 46)
        Me.numStbyGenRpm.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.numStbyGenRpm.Name = "numStbyGenRpm"
        Me.numStbyGenRpm.Size = New System.Drawing.Size(18, 20)
        Me.numStbyGenRpm.TabIndex = 95
        Me.numStbyGenRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblStbyGenRpm
        '
        Me.lblStbyGenRpm.AutoSize = True
        Me.lblStbyGenRpm.Location = New System.Drawing.Point(52, 48)
        Me.lblStbyGenRpm.Name = "lblStbyGenRpm"
        Me.lblStbyGenRpm.Size = New System.Drawing.Size(76, 14)
        Me.lblStbyGenRpm.TabIndex = 94
        Me.lblStbyGenRpm.Text = "Stby Gen Rpm"
        '
        'lblMainGenRpmInfo
        '
        Me.lblMainGenRpmInfo.AutoSize = True
        Me.lblMainGenRpmInfo.Location = New System.Drawing.Point(185, 23)
        Me.lblMainGenRpmInfo.Name = "lblMainGenRpmInfo"
        Me.lblMainGenRpmInfo.Size = New System.Drawing.Size(38, 14)
        Me.lblMainGenRpmInfo.TabIndex = 93
        Me.lblMainGenRpmInfo.Text = "% rpm"
        '
        'lblMainGenRpmVal
        '
        Me.lblMainGenRpmVal.Location = New System.Drawing.Point(129, 23)
        Me.lblMainGenRpmVal.Name = "lblMainGenRpmVal"
        Me.lblMainGenRpmVal.Size = New System.Drawing.Size(34, 14)
        Me.lblMainGenRpmVal.TabIndex = 92
        Me.lblMainGenRpmVal.Text = "0"
        Me.lblMainGenRpmVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMainGenRpm
        '
        Me.numMainGenRpm.Location = New System.Drawing.Point(165, 20)
        Me.numMainGenRpm.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.numMainGenRpm.Name = "numMainGenRpm"
        Me.numMainGenRpm.Size = New System.Drawing.Size(18, 20)
        Me.numMainGenRpm.TabIndex = 91
        Me.numMainGenRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMainGenRpm
        '
        Me.lblMainGenRpm.AutoSize = True
        Me.lblMainGenRpm.Location = New System.Drawing.Point(52, 22)
        Me.lblMainGenRpm.Name = "lblMainGenRpm"
        Me.lblMainGenRpm.Size = New System.Drawing.Size(76, 14)
        Me.lblMainGenRpm.TabIndex = 90
        Me.lblMainGenRpm.Text = "Main Gen Rpm"
        '
        'lblJfsSpinTimeInfo
        '
        Me.lblJfsSpinTimeInfo.Location = New System.Drawing.Point(186, 153)
        Me.lblJfsSpinTimeInfo.Name = "lblJfsSpinTimeInfo"
        Me.lblJfsSpinTimeInfo.Size = New System.Drawing.Size(80, 13)
        Me.lblJfsSpinTimeInfo.TabIndex = 89
        Me.lblJfsSpinTimeInfo.Text = "sec (00:00min)"
        '
        'lblJfsSpinTimeVal
        '
        Me.lblJfsSpinTimeVal.Location = New System.Drawing.Point(130, 153)
        Me.lblJfsSpinTimeVal.Name = "lblJfsSpinTimeVal"
        Me.lblJfsSpinTimeVal.Size = New System.Drawing.Size(34, 14)
        Me.lblJfsSpinTimeVal.TabIndex = 88
        Me.lblJfsSpinTimeVal.Text = "0"
        Me.lblJfsSpinTimeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numJfsSpinTime
        '
        Me.numJfsSpinTime.Location = New System.Drawing.Point(166, 150)
        Me.numJfsSpinTime.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.numJfsSpinTime.Name = "numJfsSpinTime"
        Me.numJfsSpinTime.Size = New System.Drawing.Size(18, 20)
        Me.numJfsSpinTime.TabIndex = 87
        Me.numJfsSpinTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblJfsSpinTime
        '
        Me.lblJfsSpinTime.AutoSize = True
        Me.lblJfsSpinTime.Location = New System.Drawing.Point(58, 153)
        Me.lblJfsSpinTime.Name = "lblJfsSpinTime"
        Me.lblJfsSpinTime.Size = New System.Drawing.Size(71, 14)
        Me.lblJfsSpinTime.TabIndex = 86
        Me.lblJfsSpinTime.Text = "Jfs Spin Time"
        '
        'lblJfsMinRechargeRpmInfo
        '
        Me.lblJfsMinRechargeRpmInfo.AutoSize = True
        Me.lblJfsMinRechargeRpmInfo.Location = New System.Drawing.Point(186, 127)
        Me.lblJfsMinRechargeRpmInfo.Name = "lblJfsMinRechargeRpmInfo"
        Me.lblJfsMinRechargeRpmInfo.Size = New System.Drawing.Size(38, 14)
        Me.lblJfsMinRechargeRpmInfo.TabIndex = 85
        Me.lblJfsMinRechargeRpmInfo.Text = "% rpm"
        '
        'lblJfsMinRechargeRpmVal
        '
        Me.lblJfsMinRechargeRpmVal.Location = New System.Drawing.Point(130, 127)
        Me.lblJfsMinRechargeRpmVal.Name = "lblJfsMinRechargeRpmVal"
        Me.lblJfsMinRechargeRpmVal.Size = New System.Drawing.Size(34, 14)
        Me.lblJfsMinRechargeRpmVal.TabIndex = 84
        Me.lblJfsMinRechargeRpmVal.Text = "0"
        Me.lblJfsMinRechargeRpmVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numJfsMinRechargeRpm
        '
        Me.numJfsMinRechargeRpm.Location = New System.Drawing.Point(166, 124)
        Me.numJfsMinRechargeRpm.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.numJfsMinRechargeRpm.Name = "numJfsMinRechargeRpm"
        Me.numJfsMinRechargeRpm.Size = New System.Drawing.Size(18, 20)
        Me.numJfsMinRechargeRpm.TabIndex = 83
        Me.numJfsMinRechargeRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblJfsMinRechargeRpm
        '
        Me.lblJfsMinRechargeRpm.AutoSize = True
        Me.lblJfsMinRechargeRpm.Location = New System.Drawing.Point(14, 127)
        Me.lblJfsMinRechargeRpm.Name = "lblJfsMinRechargeRpm"
        Me.lblJfsMinRechargeRpm.Size = New System.Drawing.Size(115, 14)
        Me.lblJfsMinRechargeRpm.TabIndex = 82
        Me.lblJfsMinRechargeRpm.Text = "Jfs Min Recharge Rpm"
        '
        'lblJfsRechargeTimeInfo
        '
        Me.lblJfsRechargeTimeInfo.Location = New System.Drawing.Point(186, 101)
        Me.lblJfsRechargeTimeInfo.Name = "lblJfsRechargeTimeInfo"
        Me.lblJfsRechargeTimeInfo.Size = New System.Drawing.Size(80, 13)
        Me.lblJfsRechargeTimeInfo.TabIndex = 81
        Me.lblJfsRechargeTimeInfo.Text = "sec (00:00min)"
        '
        'lblJfsSpoolUpLimitInfo
        '
        Me.lblJfsSpoolUpLimitInfo.AutoSize = True
        Me.lblJfsSpoolUpLimitInfo.Location = New System.Drawing.Point(186, 75)
        Me.lblJfsSpoolUpLimitInfo.Name = "lblJfsSpoolUpLimitInfo"
        Me.lblJfsSpoolUpLimitInfo.Size = New System.Drawing.Size(38, 14)
        Me.lblJfsSpoolUpLimitInfo.TabIndex = 80
        Me.lblJfsSpoolUpLimitInfo.Text = "% rpm"
        '
        'lblJfsRechargeTimeVal
        '
        Me.lblJfsRechargeTimeVal.Location = New System.Drawing.Point(130, 101)
        Me.lblJfsRechargeTimeVal.Name = "lblJfsRechargeTimeVal"
        Me.lblJfsRechargeTimeVal.Size = New System.Drawing.Size(34, 14)
        Me.lblJfsRechargeTimeVal.TabIndex = 79
        Me.lblJfsRechargeTimeVal.Text = "0"
        Me.lblJfsRechargeTimeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numJfsRechargeTime
        '
        Me.numJfsRechargeTime.Location = New System.Drawing.Point(166, 98)
        Me.numJfsRechargeTime.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numJfsRechargeTime.Name = "numJfsRechargeTime"
        Me.numJfsRechargeTime.Size = New System.Drawing.Size(18, 20)
        Me.numJfsRechargeTime.TabIndex = 78
        Me.numJfsRechargeTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblJfsRechargeTime
        '
        Me.lblJfsRechargeTime.AutoSize = True
        Me.lblJfsRechargeTime.Location = New System.Drawing.Point(32, 101)
        Me.lblJfsRechargeTime.Name = "lblJfsRechargeTime"
        Me.lblJfsRechargeTime.Size = New System.Drawing.Size(97, 14)
        Me.lblJfsRechargeTime.TabIndex = 77
        Me.lblJfsRechargeTime.Text = "Jfs Recharge Time"
        '
        'lblJfsSpoolUpLimitVal
        '
        Me.lblJfsSpoolUpLimitVal.Location = New System.Drawing.Point(130, 75)
        Me.lblJfsSpoolUpLimitVal.Name = "lblJfsSpoolUpLimitVal"
        Me.lblJfsSpoolUpLimitVal.Size = New System.Drawing.Size(34, 14)
        Me.lblJfsSpoolUpLimitVal.TabIndex = 70
        Me.lblJfsSpoolUpLimitVal.Text = "0"
        Me.lblJfsSpoolUpLimitVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numJfsSpoolUpLimit
        '
        Me.numJfsSpoolUpLimit.Location = New System.Drawing.Point(166, 72)
        Me.numJfsSpoolUpLimit.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.numJfsSpoolUpLimit.Name = "numJfsSpoolUpLimit"
        Me.numJfsSpoolUpLimit.Size = New System.Drawing.Size(18, 20)
        Me.numJfsSpoolUpLimit.TabIndex = 69
        Me.numJfsSpoolUpLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblJfsSpoolUpLimit
        '
        Me.lblJfsSpoolUpLimit.AutoSize = True
        Me.lblJfsSpoolUpLimit.Location = New System.Drawing.Point(34, 75)
        Me.lblJfsSpoolUpLimit.Name = "lblJfsSpoolUpLimit"
        Me.lblJfsSpoolUpLimit.Size = New System.Drawing.Size(95, 14)
        Me.lblJfsSpoolUpLimit.TabIndex = 68
        Me.lblJfsSpoolUpLimit.Text = "JFS Spool Up Limit"
        '
        'lblJfsSpoolUpRateVal
        '
        Me.lblJfsSpoolUpRateVal.Location = New System.Drawing.Point(130, 49)
        Me.lblJfsSpoolUpRateVal.Name = "lblJfsSpoolUpRateVal"
        Me.lblJfsSpoolUpRateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblJfsSpoolUpRateVal.TabIndex = 67
        Me.lblJfsSpoolUpRateVal.Text = "0"
        Me.lblJfsSpoolUpRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numJfsSpoolUpRate
        '
        Me.numJfsSpoolUpRate.Location = New System.Drawing.Point(166, 46)
        Me.numJfsSpoolUpRate.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numJfsSpoolUpRate.Name = "numJfsSpoolUpRate"
        Me.numJfsSpoolUpRate.Size = New System.Drawing.Size(18, 20)
        Me.numJfsSpoolUpRate.TabIndex = 66
        Me.numJfsSpoolUpRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblJfsSpoolUpRate
        '
        Me.lblJfsSpoolUpRate.AutoSize = True
        Me.lblJfsSpoolUpRate.Location = New System.Drawing.Point(33, 49)
        Me.lblJfsSpoolUpRate.Name = "lblJfsSpoolUpRate"
        Me.lblJfsSpoolUpRate.Size = New System.Drawing.Size(96, 14)
        Me.lblJfsSpoolUpRate.TabIndex = 14
        Me.lblJfsSpoolUpRate.Text = "JFS Spool Up Rate"
        '
        'grpEngineLocation
        '
        Me.grpEngineLocation.Controls.Add(Me.lblEngine4LocationZVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine4LocationYVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine4LocationXVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine3LocationZVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine3LocationYVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine3LocationXVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine2LocationZVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine2LocationYVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine2LocationXVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine1LocationZVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine1LocationYVal)
        Me.grpEngineLocation.Controls.Add(Me.btnEng4LocChange)
        Me.grpEngineLocation.Controls.Add(Me.btnEng3LocChange)
        Me.grpEngineLocation.Controls.Add(Me.txtEngine4Location)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine4Location)
        Me.grpEngineLocation.Controls.Add(Me.txtEngine3Location)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine3Location)
        Me.grpEngineLocation.Controls.Add(Me.btnEng2LocChange)
        Me.grpEngineLocation.Controls.Add(Me.btnEng1LocChange)
        Me.grpEngineLocation.Controls.Add(Me.txtEngine2Location)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine2Location)
        Me.grpEngineLocation.Controls.Add(Me.txtEngine1Location)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine1LocationXVal)
        Me.grpEngineLocation.Controls.Add(Me.lblEngine1Location)
        Me.grpEngineLocation.Controls.Add(Me.txtNrEng)
        Me.grpEngineLocation.Controls.Add(Me.numNrEng)
        Me.grpEngineLocation.Controls.Add(Me.lblNrEng)
        Me.grpEngineLocation.ForeColor = System.Drawing.Color.Black
        Me.grpEngineLocation.Location = New System.Drawing.Point(3, 3)
        Me.grpEngineLocation.Name = "grpEngineLocation"
        Me.grpEngineLocation.Size = New System.Drawing.Size(350, 163)
        Me.grpEngineLocation.TabIndex = 118
        Me.grpEngineLocation.TabStop = False
        Me.grpEngineLocation.Text = "Location"
        '
        'lblEngine4LocationZVal
        '
        Me.lblEngine4LocationZVal.Location = New System.Drawing.Point(150, 132)
        Me.lblEngine4LocationZVal.Name = "lblEngine4LocationZVal"
        Me.lblEngine4LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine4LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine4LocationZVal.TabIndex = 145
        Me.lblEngine4LocationZVal.Text = "-000.00"
        '
        'lblEngine4LocationYVal
        '
        Me.lblEngine4LocationYVal.Location = New System.Drawing.Point(107, 132)
        Me.lblEngine4LocationYVal.Name = "lblEngine4LocationYVal"
        Me.lblEngine4LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine4LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine4LocationYVal.TabIndex = 144
        Me.lblEngine4LocationYVal.Text = "-000.00"
        '
        'lblEngine4LocationXVal
        '
        Me.lblEngine4LocationXVal.Location = New System.Drawing.Point(64, 132)
        Me.lblEngine4LocationXVal.Name = "lblEngine4LocationXVal"
        Me.lblEngine4LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine4LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine4LocationXVal.TabIndex = 143
        Me.lblEngine4LocationXVal.Text = "-000.00"
        '
        'lblEngine3LocationZVal
        '
        Me.lblEngine3LocationZVal.Location = New System.Drawing.Point(150, 106)
        Me.lblEngine3LocationZVal.Name = "lblEngine3LocationZVal"
        Me.lblEngine3LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine3LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine3LocationZVal.TabIndex = 142
        Me.lblEngine3LocationZVal.Text = "-000.00"
        '
        'lblEngine3LocationYVal
        '
        Me.lblEngine3LocationYVal.Location = New System.Drawing.Point(107, 106)
        Me.lblEngine3LocationYVal.Name = "lblEngine3LocationYVal"
        Me.lblEngine3LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine3LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine3LocationYVal.TabIndex = 141
        Me.lblEngine3LocationYVal.Text = "-000.00"
        '
        'lblEngine3LocationXVal
        '
        Me.lblEngine3LocationXVal.Location = New System.Drawing.Point(64, 106)
        Me.lblEngine3LocationXVal.Name = "lblEngine3LocationXVal"
        Me.lblEngine3LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine3LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine3LocationXVal.TabIndex = 140
        Me.lblEngine3LocationXVal.Text = "-000.00"
        '
        'lblEngine2LocationZVal
        '
        Me.lblEngine2LocationZVal.Location = New System.Drawing.Point(150, 80)
        Me.lblEngine2LocationZVal.Name = "lblEngine2LocationZVal"
        Me.lblEngine2LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine2LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine2LocationZVal.TabIndex = 139
        Me.lblEngine2LocationZVal.Text = "-000.00"
        '
        'lblEngine2LocationYVal
        '
        Me.lblEngine2LocationYVal.Location = New System.Drawing.Point(107, 80)
        Me.lblEngine2LocationYVal.Name = "lblEngine2LocationYVal"
        Me.lblEngine2LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine2LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine2LocationYVal.TabIndex = 138
        Me.lblEngine2LocationYVal.Text = "-000.00"
        '
        'lblEngine2LocationXVal
        '
        Me.lblEngine2LocationXVal.Location = New System.Drawing.Point(64, 80)
        Me.lblEngine2LocationXVal.Name = "lblEngine2LocationXVal"
        Me.lblEngine2LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine2LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine2LocationXVal.TabIndex = 137
        Me.lblEngine2LocationXVal.Text = "-000.00"
        '
        'lblEngine1LocationZVal
        '
        Me.lblEngine1LocationZVal.Location = New System.Drawing.Point(150, 54)
        Me.lblEngine1LocationZVal.Name = "lblEngine1LocationZVal"
        Me.lblEngine1LocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine1LocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine1LocationZVal.TabIndex = 136
        Me.lblEngine1LocationZVal.Text = "-000.00"
        '
        'lblEngine1LocationYVal
        '
        Me.lblEngine1LocationYVal.Location = New System.Drawing.Point(107, 54)
        Me.lblEngine1LocationYVal.Name = "lblEngine1LocationYVal"
        Me.lblEngine1LocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine1LocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine1LocationYVal.TabIndex = 135
        Me.lblEngine1LocationYVal.Text = "-000.00"
        '
        'btnEng4LocChange
        '
        Me.btnEng4LocChange.Location = New System.Drawing.Point(199, 128)
        Me.btnEng4LocChange.Name = "btnEng4LocChange"
        Me.btnEng4LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnEng4LocChange.TabIndex = 134
        Me.btnEng4LocChange.Text = "Change"
        Me.btnEng4LocChange.UseVisualStyleBackColor = True
        '
        'btnEng3LocChange
        '
        Me.btnEng3LocChange.Location = New System.Drawing.Point(199, 101)
        Me.btnEng3LocChange.Name = "btnEng3LocChange"
        Me.btnEng3LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnEng3LocChange.TabIndex = 133
        Me.btnEng3LocChange.Text = "Change"
        Me.btnEng3LocChange.UseVisualStyleBackColor = True
        '
        'txtEngine4Location
        '
        Me.txtEngine4Location.Location = New System.Drawing.Point(234, 129)
        Me.txtEngine4Location.Name = "txtEngine4Location"
        Me.txtEngine4Location.Size = New System.Drawing.Size(110, 20)
        Me.txtEngine4Location.TabIndex = 132
        '
        'lblEngine4Location
        '
        Me.lblEngine4Location.Location = New System.Drawing.Point(14, 132)
        Me.lblEngine4Location.Name = "lblEngine4Location"
        Me.lblEngine4Location.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEngine4Location.Size = New System.Drawing.Size(50, 14)
        Me.lblEngine4Location.TabIndex = 130
        Me.lblEngine4Location.Text = "Engine 4"
        '
        'txtEngine3Location
        '
        Me.txtEngine3Location.Location = New System.Drawing.Point(234, 102)
        Me.txtEngine3Location.Name = "txtEngine3Location"
        Me.txtEngine3Location.Size = New System.Drawing.Size(110, 20)
        Me.txtEngine3Location.TabIndex = 129
        '
        'lblEngine3Location
        '
        Me.lblEngine3Location.Location = New System.Drawing.Point(14, 106)
        Me.lblEngine3Location.Name = "lblEngine3Location"
        Me.lblEngine3Location.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEngine3Location.Size = New System.Drawing.Size(50, 14)
        Me.lblEngine3Location.TabIndex = 127
        Me.lblEngine3Location.Text = "Engine 3"
        '
        'btnEng2LocChange
        '
        Me.btnEng2LocChange.Location = New System.Drawing.Point(199, 76)
        Me.btnEng2LocChange.Name = "btnEng2LocChange"
        Me.btnEng2LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnEng2LocChange.TabIndex = 126
        Me.btnEng2LocChange.Text = "Change"
        Me.btnEng2LocChange.UseVisualStyleBackColor = True
        '
        'btnEng1LocChange
        '
        Me.btnEng1LocChange.Location = New System.Drawing.Point(199, 49)
        Me.btnEng1LocChange.Name = "btnEng1LocChange"
        Me.btnEng1LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnEng1LocChange.TabIndex = 125
        Me.btnEng1LocChange.Text = "Change"
        Me.btnEng1LocChange.UseVisualStyleBackColor = True
        '
        'txtEngine2Location
        '
        Me.txtEngine2Location.Location = New System.Drawing.Point(234, 76)
        Me.txtEngine2Location.Name = "txtEngine2Location"
        Me.txtEngine2Location.Size = New System.Drawing.Size(110, 20)
        Me.txtEngine2Location.TabIndex = 124
        '
        'lblEngine2Location
        '
        Me.lblEngine2Location.Location = New System.Drawing.Point(14, 80)
        Me.lblEngine2Location.Name = "lblEngine2Location"
        Me.lblEngine2Location.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEngine2Location.Size = New System.Drawing.Size(50, 14)
        Me.lblEngine2Location.TabIndex = 122
        Me.lblEngine2Location.Text = "Engine 2"
        '
        'txtEngine1Location
        '
        Me.txtEngine1Location.Location = New System.Drawing.Point(234, 50)
        Me.txtEngine1Location.Name = "txtEngine1Location"
        Me.txtEngine1Location.Size = New System.Drawing.Size(110, 20)
        Me.txtEngine1Location.TabIndex = 121
        '
        'lblEngine1LocationXVal
        '
        Me.lblEngine1LocationXVal.Location = New System.Drawing.Point(64, 54)
        Me.lblEngine1LocationXVal.Name = "lblEngine1LocationXVal"
        Me.lblEngine1LocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEngine1LocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblEngine1LocationXVal.TabIndex = 120
        Me.lblEngine1LocationXVal.Text = "-000.00"
        '
        'lblEngine1Location
        '
        Me.lblEngine1Location.Location = New System.Drawing.Point(14, 54)
        Me.lblEngine1Location.Name = "lblEngine1Location"
        Me.lblEngine1Location.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEngine1Location.Size = New System.Drawing.Size(50, 14)
        Me.lblEngine1Location.TabIndex = 119
        Me.lblEngine1Location.Text = "Engine 1"
        '
        'txtNrEng
        '
        Me.txtNrEng.Location = New System.Drawing.Point(234, 24)
        Me.txtNrEng.Name = "txtNrEng"
        Me.txtNrEng.Size = New System.Drawing.Size(110, 20)
        Me.txtNrEng.TabIndex = 118
        '
        'numNrEng
        '
        Me.numNrEng.Location = New System.Drawing.Point(101, 25)
        Me.numNrEng.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numNrEng.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numNrEng.Name = "numNrEng"
        Me.numNrEng.Size = New System.Drawing.Size(42, 20)
        Me.numNrEng.TabIndex = 1
        Me.numNrEng.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblNrEng
        '
        Me.lblNrEng.AutoSize = True
        Me.lblNrEng.Location = New System.Drawing.Point(11, 28)
        Me.lblNrEng.Name = "lblNrEng"
        Me.lblNrEng.Size = New System.Drawing.Size(72, 14)
        Me.lblNrEng.TabIndex = 0
        Me.lblNrEng.Text = "Nr of Engines"
        '
        'ttpEngine
        '
        Me.ttpEngine.IsBalloon = True
        '
        'grpProp
        '
        Me.grpProp.Controls.Add(Me.txtPropEngineSwitchStates)
        Me.grpProp.Controls.Add(Me.lblPropEngineSwitchStates)
        Me.grpProp.Controls.Add(Me.lblPropEngineSwitchStatesVal)
        Me.grpProp.Controls.Add(Me.numPropEngineSwitchStates)
        Me.grpProp.ForeColor = System.Drawing.Color.Black
        Me.grpProp.Location = New System.Drawing.Point(774, 3)
        Me.grpProp.Name = "grpProp"
        Me.grpProp.Size = New System.Drawing.Size(350, 50)
        Me.grpProp.TabIndex = 124
        Me.grpProp.TabStop = False
        Me.grpProp.Text = "Propellor"
        '
        'txtPropEngineSwitchStates
        '
        Me.txtPropEngineSwitchStates.Location = New System.Drawing.Point(234, 20)
        Me.txtPropEngineSwitchStates.Name = "txtPropEngineSwitchStates"
        Me.txtPropEngineSwitchStates.Size = New System.Drawing.Size(110, 20)
        Me.txtPropEngineSwitchStates.TabIndex = 108
        '
        'lblPropEngineSwitchStates
        '
        Me.lblPropEngineSwitchStates.Location = New System.Drawing.Point(20, 23)
        Me.lblPropEngineSwitchStates.Name = "lblPropEngineSwitchStates"
        Me.lblPropEngineSwitchStates.Size = New System.Drawing.Size(100, 14)
        Me.lblPropEngineSwitchStates.TabIndex = 105
        Me.lblPropEngineSwitchStates.Text = "Prop Switch States"
        '
        'lblPropEngineSwitchStatesVal
        '
        Me.lblPropEngineSwitchStatesVal.Location = New System.Drawing.Point(129, 23)
        Me.lblPropEngineSwitchStatesVal.Name = "lblPropEngineSwitchStatesVal"
        Me.lblPropEngineSwitchStatesVal.Size = New System.Drawing.Size(34, 14)
        Me.lblPropEngineSwitchStatesVal.TabIndex = 107
        Me.lblPropEngineSwitchStatesVal.Text = "0"
        Me.lblPropEngineSwitchStatesVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPropEngineSwitchStates
        '
        Me.numPropEngineSwitchStates.Location = New System.Drawing.Point(165, 20)
        Me.numPropEngineSwitchStates.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numPropEngineSwitchStates.Name = "numPropEngineSwitchStates"
        Me.numPropEngineSwitchStates.Size = New System.Drawing.Size(18, 20)
        Me.numPropEngineSwitchStates.TabIndex = 106
        Me.numPropEngineSwitchStates.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpEngineJfs
        '
        Me.grpEngineJfs.Controls.Add(Me.lblJfsStartUpTimeInfo)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsStartUpTime)
        Me.grpEngineJfs.Controls.Add(Me.numJfsStartUpTime)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpoolUpRate)
        Me.grpEngineJfs.Controls.Add(Me.numJfsSpoolUpRate)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpoolUpRateVal)
        Me.grpEngineJfs.Controls.Add(Me.txtJfsStartUpTime)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpoolUpLimit)
        Me.grpEngineJfs.Controls.Add(Me.numJfsSpoolUpLimit)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsStartUpTimeVal)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpoolUpLimitVal)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsRechargeTime)
        Me.grpEngineJfs.Controls.Add(Me.numJfsRechargeTime)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsRechargeTimeVal)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpoolUpLimitInfo)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsRechargeTimeInfo)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsMinRechargeRpm)
        Me.grpEngineJfs.Controls.Add(Me.numJfsMinRechargeRpm)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsMinRechargeRpmVal)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsMinRechargeRpmInfo)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpinTime)
        Me.grpEngineJfs.Controls.Add(Me.numJfsSpinTime)
        Me.grpEngineJfs.Controls.Add(Me.txtJfsSpinTime)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpinTimeVal)
        Me.grpEngineJfs.Controls.Add(Me.txtJfsMinRechargeRpm)
        Me.grpEngineJfs.Controls.Add(Me.lblJfsSpinTimeInfo)
        Me.grpEngineJfs.Controls.Add(Me.txtJfsRechargeTime)
        Me.grpEngineJfs.Controls.Add(Me.txtJfsSpoolUpRate)
        Me.grpEngineJfs.Controls.Add(Me.txtJfsSpoolUpLimit)
        Me.grpEngineJfs.ForeColor = System.Drawing.Color.Black
        Me.grpEngineJfs.Location = New System.Drawing.Point(388, 81)
        Me.grpEngineJfs.Name = "grpEngineJfs"
        Me.grpEngineJfs.Size = New System.Drawing.Size(350, 184)
        Me.grpEngineJfs.TabIndex = 125
        Me.grpEngineJfs.TabStop = False
        Me.grpEngineJfs.Text = "Jet Fuel Starter (JFS)"
        '
        'lblJfsStartUpTimeInfo
        '
        Me.lblJfsStartUpTimeInfo.AutoSize = True
        Me.lblJfsStartUpTimeInfo.Location = New System.Drawing.Point(186, 23)
        Me.lblJfsStartUpTimeInfo.Name = "lblJfsStartUpTimeInfo"
        Me.lblJfsStartUpTimeInfo.Size = New System.Drawing.Size(25, 14)
        Me.lblJfsStartUpTimeInfo.TabIndex = 126
        Me.lblJfsStartUpTimeInfo.Text = "sec"
        '
        'grpEngineGen
        '
        Me.grpEngineGen.Controls.Add(Me.txtMainGenRpm)
        Me.grpEngineGen.Controls.Add(Me.lblMainGenRpm)
        Me.grpEngineGen.Controls.Add(Me.numMainGenRpm)
        Me.grpEngineGen.Controls.Add(Me.lblMainGenRpmVal)
        Me.grpEngineGen.Controls.Add(Me.lblMainGenRpmInfo)
        Me.grpEngineGen.Controls.Add(Me.lblStbyGenRpm)
        Me.grpEngineGen.Controls.Add(Me.numStbyGenRpm)
        Me.grpEngineGen.Controls.Add(Me.lblStbyGenRpmVal)
        Me.grpEngineGen.Controls.Add(Me.lblStbyGenRpmInfo)
        Me.grpEngineGen.Controls.Add(Me.txtStbyGenRpm)
        Me.grpEngineGen.ForeColor = System.Drawing.Color.Black
        Me.grpEngineGen.Location = New System.Drawing.Point(388, 3)
        Me.grpEngineGen.Name = "grpEngineGen"
        Me.grpEngineGen.Size = New System.Drawing.Size(350, 72)
        Me.grpEngineGen.TabIndex = 126
        Me.grpEngineGen.TabStop = False
        Me.grpEngineGen.Text = "Generators"
        '
        'grpEngineFtit
        '
        Me.grpEngineFtit.Controls.Add(Me.lblFTITABInfo)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITMaxInfo)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITIdleInfo)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITStartInfo)
        Me.grpEngineFtit.Controls.Add(Me.txtFTITAB)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITAB)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITABVal)
        Me.grpEngineFtit.Controls.Add(Me.numFTITAB)
        Me.grpEngineFtit.Controls.Add(Me.txtFTITMax)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITMax)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITMaxVal)
        Me.grpEngineFtit.Controls.Add(Me.numFTITMax)
        Me.grpEngineFtit.Controls.Add(Me.txtFTITIdle)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITIdle)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITIdleVal)
        Me.grpEngineFtit.Controls.Add(Me.numFTITIdle)
        Me.grpEngineFtit.Controls.Add(Me.txtFTITStart)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITStart)
        Me.grpEngineFtit.Controls.Add(Me.lblFTITStartVal)
        Me.grpEngineFtit.Controls.Add(Me.numFTITStart)
        Me.grpEngineFtit.ForeColor = System.Drawing.Color.Black
        Me.grpEngineFtit.Location = New System.Drawing.Point(3, 386)
        Me.grpEngineFtit.Name = "grpEngineFtit"
        Me.grpEngineFtit.Size = New System.Drawing.Size(350, 124)
        Me.grpEngineFtit.TabIndex = 127
        Me.grpEngineFtit.TabStop = False
        Me.grpEngineFtit.Text = "Fan Turbine Inlet Temperature (FTIT)"
        '
        'lblFTITABInfo
        '
        Me.lblFTITABInfo.Location = New System.Drawing.Point(185, 100)
        Me.lblFTITABInfo.Name = "lblFTITABInfo"
        Me.lblFTITABInfo.Size = New System.Drawing.Size(39, 14)
        Me.lblFTITABInfo.TabIndex = 128
        Me.lblFTITABInfo.Text = "ºC"
        '
        'lblFTITMaxInfo
        '
        Me.lblFTITMaxInfo.Location = New System.Drawing.Point(185, 74)
        Me.lblFTITMaxInfo.Name = "lblFTITMaxInfo"
        Me.lblFTITMaxInfo.Size = New System.Drawing.Size(39, 14)
        Me.lblFTITMaxInfo.TabIndex = 127
        Me.lblFTITMaxInfo.Text = "ºC"
        '
        'lblFTITIdleInfo
        '
        Me.lblFTITIdleInfo.Location = New System.Drawing.Point(185, 48)
        Me.lblFTITIdleInfo.Name = "lblFTITIdleInfo"
        Me.lblFTITIdleInfo.Size = New System.Drawing.Size(39, 14)
        Me.lblFTITIdleInfo.TabIndex = 126
        Me.lblFTITIdleInfo.Text = "ºC"
        '
        'lblFTITStartInfo
        '
        Me.lblFTITStartInfo.Location = New System.Drawing.Point(185, 22)
        Me.lblFTITStartInfo.Name = "lblFTITStartInfo"
        Me.lblFTITStartInfo.Size = New System.Drawing.Size(39, 14)
        Me.lblFTITStartInfo.TabIndex = 125
        Me.lblFTITStartInfo.Text = "ºC"
        '
        'txtFTITAB
        '
        Me.txtFTITAB.Location = New System.Drawing.Point(234, 97)
        Me.txtFTITAB.Name = "txtFTITAB"
        Me.txtFTITAB.Size = New System.Drawing.Size(110, 20)
        Me.txtFTITAB.TabIndex = 124
        '
        'lblFTITAB
        '
        Me.lblFTITAB.Location = New System.Drawing.Point(20, 100)
        Me.lblFTITAB.Name = "lblFTITAB"
        Me.lblFTITAB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFTITAB.Size = New System.Drawing.Size(100, 14)
        Me.lblFTITAB.TabIndex = 121
        Me.lblFTITAB.Text = "FTIT at AB power"
        '
        'lblFTITABVal
        '
        Me.lblFTITABVal.Location = New System.Drawing.Point(129, 100)
        Me.lblFTITABVal.Name = "lblFTITABVal"
        Me.lblFTITABVal.Size = New System.Drawing.Size(34, 14)
        Me.lblFTITABVal.TabIndex = 123
        Me.lblFTITABVal.Text = "0"
        Me.lblFTITABVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFTITAB
        '
        Me.numFTITAB.Location = New System.Drawing.Point(165, 97)
        Me.numFTITAB.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numFTITAB.Name = "numFTITAB"
        Me.numFTITAB.Size = New System.Drawing.Size(18, 20)
        Me.numFTITAB.TabIndex = 122
        Me.numFTITAB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFTITMax
        '
        Me.txtFTITMax.Location = New System.Drawing.Point(234, 71)
        Me.txtFTITMax.Name = "txtFTITMax"
        Me.txtFTITMax.Size = New System.Drawing.Size(110, 20)
        Me.txtFTITMax.TabIndex = 120
        '
        'lblFTITMax
        '
        Me.lblFTITMax.Location = New System.Drawing.Point(20, 74)
        Me.lblFTITMax.Name = "lblFTITMax"
        Me.lblFTITMax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFTITMax.Size = New System.Drawing.Size(100, 14)
        Me.lblFTITMax.TabIndex = 117
        Me.lblFTITMax.Text = "FTIT at Mil power"
        '
        'lblFTITMaxVal
        '
        Me.lblFTITMaxVal.Location = New System.Drawing.Point(129, 74)
        Me.lblFTITMaxVal.Name = "lblFTITMaxVal"
        Me.lblFTITMaxVal.Size = New System.Drawing.Size(34, 14)
        Me.lblFTITMaxVal.TabIndex = 119
        Me.lblFTITMaxVal.Text = "0"
        Me.lblFTITMaxVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFTITMax
        '
        Me.numFTITMax.Location = New System.Drawing.Point(165, 71)
        Me.numFTITMax.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numFTITMax.Name = "numFTITMax"
        Me.numFTITMax.Size = New System.Drawing.Size(18, 20)
        Me.numFTITMax.TabIndex = 118
        Me.numFTITMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFTITIdle
        '
        Me.txtFTITIdle.Location = New System.Drawing.Point(234, 45)
        Me.txtFTITIdle.Name = "txtFTITIdle"
        Me.txtFTITIdle.Size = New System.Drawing.Size(110, 20)
        Me.txtFTITIdle.TabIndex = 116
        '
        'lblFTITIdle
        '
        Me.lblFTITIdle.Location = New System.Drawing.Point(20, 48)
        Me.lblFTITIdle.Name = "lblFTITIdle"
        Me.lblFTITIdle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFTITIdle.Size = New System.Drawing.Size(100, 14)
        Me.lblFTITIdle.TabIndex = 113
        Me.lblFTITIdle.Text = "FTIT at Idle power"
        '
        'lblFTITIdleVal
        '
        Me.lblFTITIdleVal.Location = New System.Drawing.Point(129, 48)
        Me.lblFTITIdleVal.Name = "lblFTITIdleVal"
        Me.lblFTITIdleVal.Size = New System.Drawing.Size(34, 14)
        Me.lblFTITIdleVal.TabIndex = 115
        Me.lblFTITIdleVal.Text = "0"
        Me.lblFTITIdleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFTITIdle
        '
        Me.numFTITIdle.Location = New System.Drawing.Point(165, 45)
        Me.numFTITIdle.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numFTITIdle.Name = "numFTITIdle"
        Me.numFTITIdle.Size = New System.Drawing.Size(18, 20)
        Me.numFTITIdle.TabIndex = 114
        Me.numFTITIdle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFTITStart
        '
        Me.txtFTITStart.Location = New System.Drawing.Point(234, 19)
        Me.txtFTITStart.Name = "txtFTITStart"
        Me.txtFTITStart.Size = New System.Drawing.Size(110, 20)
        Me.txtFTITStart.TabIndex = 112
        '
        'lblFTITStart
        '
        Me.lblFTITStart.Location = New System.Drawing.Point(6, 22)
        Me.lblFTITStart.Name = "lblFTITStart"
        Me.lblFTITStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFTITStart.Size = New System.Drawing.Size(114, 14)
        Me.lblFTITStart.TabIndex = 109
        Me.lblFTITStart.Text = "FTIT peak at eng start"
        '
        'lblFTITStartVal
        '
        Me.lblFTITStartVal.Location = New System.Drawing.Point(129, 22)
        Me.lblFTITStartVal.Name = "lblFTITStartVal"
        Me.lblFTITStartVal.Size = New System.Drawing.Size(34, 14)
        Me.lblFTITStartVal.TabIndex = 111
        Me.lblFTITStartVal.Text = "0"
        Me.lblFTITStartVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFTITStart
        '
        Me.numFTITStart.Location = New System.Drawing.Point(165, 19)
        Me.numFTITStart.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numFTITStart.Name = "numFTITStart"
        Me.numFTITStart.Size = New System.Drawing.Size(18, 20)
        Me.numFTITStart.TabIndex = 110
        Me.numFTITStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpReverse
        '
        Me.grpReverse.Controls.Add(Me.lblAnimReverseRateInfo)
        Me.grpReverse.Controls.Add(Me.txtAnimReverseRate)
        Me.grpReverse.Controls.Add(Me.lblanimReverseRateVal)
        Me.grpReverse.Controls.Add(Me.numAnimReverseRate)
        Me.grpReverse.Controls.Add(Me.lblAnimReverseRate)
        Me.grpReverse.Controls.Add(Me.lblAnimReverseAngleInfo)
        Me.grpReverse.Controls.Add(Me.txtAnimReverseAngle)
        Me.grpReverse.Controls.Add(Me.lblAnimReverseAngleVal)
        Me.grpReverse.Controls.Add(Me.numAnimReverseAngle)
        Me.grpReverse.Controls.Add(Me.lblAnimReverseAngle)
        Me.grpReverse.Controls.Add(Me.lblReverseThrustFactorInfo)
        Me.grpReverse.Controls.Add(Me.lblMinReverseThrustSpeedInfo)
        Me.grpReverse.Controls.Add(Me.txtminReverseThrustSpeed)
        Me.grpReverse.Controls.Add(Me.lblminReverseThrustSpeedVal)
        Me.grpReverse.Controls.Add(Me.numMinReverseThrustSpeed)
        Me.grpReverse.Controls.Add(Me.lblMinReverseThrustSpeed)
        Me.grpReverse.Controls.Add(Me.txtReverseThrustFactor)
        Me.grpReverse.Controls.Add(Me.lblReverseThrustFactorVal)
        Me.grpReverse.Controls.Add(Me.numReverseThrustFactor)
        Me.grpReverse.Controls.Add(Me.txthasReverseThrust)
        Me.grpReverse.Controls.Add(Me.chbhasReverseThrust)
        Me.grpReverse.Controls.Add(Me.lblReverseThrustFactor)
        Me.grpReverse.ForeColor = System.Drawing.Color.Black
        Me.grpReverse.Location = New System.Drawing.Point(774, 226)
        Me.grpReverse.Name = "grpReverse"
        Me.grpReverse.Size = New System.Drawing.Size(350, 175)
        Me.grpReverse.TabIndex = 129
        Me.grpReverse.TabStop = False
        Me.grpReverse.Text = "Reverse Thrust"
        '
        'lblAnimReverseRateInfo
        '
        Me.lblAnimReverseRateInfo.Location = New System.Drawing.Point(185, 126)
        Me.lblAnimReverseRateInfo.Name = "lblAnimReverseRateInfo"
        Me.lblAnimReverseRateInfo.Size = New System.Drawing.Size(46, 13)
        Me.lblAnimReverseRateInfo.TabIndex = 139
        Me.lblAnimReverseRateInfo.Text = "deg/sec"
        '
        'txtAnimReverseRate
        '
        Me.txtAnimReverseRate.Location = New System.Drawing.Point(234, 122)
        Me.txtAnimReverseRate.Name = "txtAnimReverseRate"
        Me.txtAnimReverseRate.Size = New System.Drawing.Size(110, 20)
        Me.txtAnimReverseRate.TabIndex = 138
        '
        'lblanimReverseRateVal
        '
        Me.lblanimReverseRateVal.Location = New System.Drawing.Point(132, 126)
        Me.lblanimReverseRateVal.Name = "lblanimReverseRateVal"
        Me.lblanimReverseRateVal.Size = New System.Drawing.Size(31, 14)
        Me.lblanimReverseRateVal.TabIndex = 137
        Me.lblanimReverseRateVal.Text = "0.0"
        Me.lblanimReverseRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimReverseRate
        '
        Me.numAnimReverseRate.Location = New System.Drawing.Point(165, 123)
        Me.numAnimReverseRate.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numAnimReverseRate.Name = "numAnimReverseRate"
        Me.numAnimReverseRate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimReverseRate.TabIndex = 136
        Me.numAnimReverseRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimReverseRate
        '
        Me.lblAnimReverseRate.Location = New System.Drawing.Point(11, 126)
        Me.lblAnimReverseRate.Name = "lblAnimReverseRate"
        Me.lblAnimReverseRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimReverseRate.Size = New System.Drawing.Size(120, 14)
        Me.lblAnimReverseRate.TabIndex = 135
        Me.lblAnimReverseRate.Text = "Reverse Rate"
        '
        'lblAnimReverseAngleInfo
        '
        Me.lblAnimReverseAngleInfo.Location = New System.Drawing.Point(185, 100)
        Me.lblAnimReverseAngleInfo.Name = "lblAnimReverseAngleInfo"
        Me.lblAnimReverseAngleInfo.Size = New System.Drawing.Size(27, 13)
        Me.lblAnimReverseAngleInfo.TabIndex = 134
        Me.lblAnimReverseAngleInfo.Text = "deg"
        '
        'txtAnimReverseAngle
        '
        Me.txtAnimReverseAngle.Location = New System.Drawing.Point(234, 96)
        Me.txtAnimReverseAngle.Name = "txtAnimReverseAngle"
        Me.txtAnimReverseAngle.Size = New System.Drawing.Size(110, 20)
        Me.txtAnimReverseAngle.TabIndex = 133
        '
        'lblAnimReverseAngleVal
        '
        Me.lblAnimReverseAngleVal.Location = New System.Drawing.Point(132, 100)
        Me.lblAnimReverseAngleVal.Name = "lblAnimReverseAngleVal"
        Me.lblAnimReverseAngleVal.Size = New System.Drawing.Size(31, 14)
        Me.lblAnimReverseAngleVal.TabIndex = 132
        Me.lblAnimReverseAngleVal.Text = "0"
        Me.lblAnimReverseAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimReverseAngle
        '
        Me.numAnimReverseAngle.Location = New System.Drawing.Point(165, 97)
        Me.numAnimReverseAngle.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numAnimReverseAngle.Name = "numAnimReverseAngle"
        Me.numAnimReverseAngle.Size = New System.Drawing.Size(18, 20)
        Me.numAnimReverseAngle.TabIndex = 131
        Me.numAnimReverseAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimReverseAngle
        '
        Me.lblAnimReverseAngle.Location = New System.Drawing.Point(11, 100)
        Me.lblAnimReverseAngle.Name = "lblAnimReverseAngle"
        Me.lblAnimReverseAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimReverseAngle.Size = New System.Drawing.Size(120, 14)
        Me.lblAnimReverseAngle.TabIndex = 130
        Me.lblAnimReverseAngle.Text = "Reverse Angle"
        '
        'lblReverseThrustFactorInfo
        '
        Me.lblReverseThrustFactorInfo.Location = New System.Drawing.Point(185, 48)
        Me.lblReverseThrustFactorInfo.Name = "lblReverseThrustFactorInfo"
        Me.lblReverseThrustFactorInfo.Size = New System.Drawing.Size(27, 13)
        Me.lblReverseThrustFactorInfo.TabIndex = 129
        Me.lblReverseThrustFactorInfo.Text = "."
        '
        'lblMinReverseThrustSpeedInfo
        '
        Me.lblMinReverseThrustSpeedInfo.Location = New System.Drawing.Point(185, 74)
        Me.lblMinReverseThrustSpeedInfo.Name = "lblMinReverseThrustSpeedInfo"
        Me.lblMinReverseThrustSpeedInfo.Size = New System.Drawing.Size(27, 13)
        Me.lblMinReverseThrustSpeedInfo.TabIndex = 128
        Me.lblMinReverseThrustSpeedInfo.Text = "kts"
        '
        'txtminReverseThrustSpeed
        '
        Me.txtminReverseThrustSpeed.Location = New System.Drawing.Point(234, 70)
        Me.txtminReverseThrustSpeed.Name = "txtminReverseThrustSpeed"
        Me.txtminReverseThrustSpeed.Size = New System.Drawing.Size(110, 20)
        Me.txtminReverseThrustSpeed.TabIndex = 127
        '
        'lblminReverseThrustSpeedVal
        '
        Me.lblminReverseThrustSpeedVal.Location = New System.Drawing.Point(132, 74)
        Me.lblminReverseThrustSpeedVal.Name = "lblminReverseThrustSpeedVal"
        Me.lblminReverseThrustSpeedVal.Size = New System.Drawing.Size(31, 14)
        Me.lblminReverseThrustSpeedVal.TabIndex = 126
        Me.lblminReverseThrustSpeedVal.Text = "0"
        Me.lblminReverseThrustSpeedVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMinReverseThrustSpeed
        '
        Me.numMinReverseThrustSpeed.Location = New System.Drawing.Point(165, 71)
        Me.numMinReverseThrustSpeed.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numMinReverseThrustSpeed.Name = "numMinReverseThrustSpeed"
        Me.numMinReverseThrustSpeed.Size = New System.Drawing.Size(18, 20)
        Me.numMinReverseThrustSpeed.TabIndex = 125
        Me.numMinReverseThrustSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMinReverseThrustSpeed
        '
        Me.lblMinReverseThrustSpeed.Location = New System.Drawing.Point(11, 74)
        Me.lblMinReverseThrustSpeed.Name = "lblMinReverseThrustSpeed"
        Me.lblMinReverseThrustSpeed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMinReverseThrustSpeed.Size = New System.Drawing.Size(120, 14)
        Me.lblMinReverseThrustSpeed.TabIndex = 124
        Me.lblMinReverseThrustSpeed.Text = "Min Reverse Speed"
        '
        'txtReverseThrustFactor
        '
        Me.txtReverseThrustFactor.Location = New System.Drawing.Point(234, 44)
        Me.txtReverseThrustFactor.Name = "txtReverseThrustFactor"
        Me.txtReverseThrustFactor.Size = New System.Drawing.Size(110, 20)
        Me.txtReverseThrustFactor.TabIndex = 123
        '
        'lblReverseThrustFactorVal
        '
        Me.lblReverseThrustFactorVal.Location = New System.Drawing.Point(132, 48)
        Me.lblReverseThrustFactorVal.Name = "lblReverseThrustFactorVal"
        Me.lblReverseThrustFactorVal.Size = New System.Drawing.Size(31, 14)
        Me.lblReverseThrustFactorVal.TabIndex = 122
        Me.lblReverseThrustFactorVal.Text = "0.0"
        Me.lblReverseThrustFactorVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numReverseThrustFactor
        '
        Me.numReverseThrustFactor.Location = New System.Drawing.Point(165, 45)
        Me.numReverseThrustFactor.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numReverseThrustFactor.Name = "numReverseThrustFactor"
        Me.numReverseThrustFactor.Size = New System.Drawing.Size(18, 20)
        Me.numReverseThrustFactor.TabIndex = 121
        Me.numReverseThrustFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txthasReverseThrust
        '
        Me.txthasReverseThrust.Location = New System.Drawing.Point(234, 18)
        Me.txthasReverseThrust.Name = "txthasReverseThrust"
        Me.txthasReverseThrust.Size = New System.Drawing.Size(110, 20)
        Me.txthasReverseThrust.TabIndex = 117
        '
        'chbhasReverseThrust
        '
        Me.chbhasReverseThrust.AutoSize = True
        Me.chbhasReverseThrust.Location = New System.Drawing.Point(92, 19)
        Me.chbhasReverseThrust.Name = "chbhasReverseThrust"
        Me.chbhasReverseThrust.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbhasReverseThrust.Size = New System.Drawing.Size(89, 18)
        Me.chbhasReverseThrust.TabIndex = 67
        Me.chbhasReverseThrust.Text = "Has Reverse"
        Me.chbhasReverseThrust.UseVisualStyleBackColor = True
        '
        'lblReverseThrustFactor
        '
        Me.lblReverseThrustFactor.Location = New System.Drawing.Point(11, 48)
        Me.lblReverseThrustFactor.Name = "lblReverseThrustFactor"
        Me.lblReverseThrustFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblReverseThrustFactor.Size = New System.Drawing.Size(120, 14)
        Me.lblReverseThrustFactor.TabIndex = 120
        Me.lblReverseThrustFactor.Text = "Thrust Factor"
        '
        'cntEngine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpReverse)
        Me.Controls.Add(Me.grpEngineFtit)
        Me.Controls.Add(Me.grpEngineGen)
        Me.Controls.Add(Me.grpEngineJfs)
        Me.Controls.Add(Me.grpProp)
        Me.Controls.Add(Me.grpJetBlast)
        Me.Controls.Add(Me.grpEngineExtra)
        Me.Controls.Add(Me.grpEngineDamage)
        Me.Controls.Add(Me.grpEngineOptions)
        Me.Controls.Add(Me.grpEngineLocation)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntEngine"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpJetBlast.ResumeLayout(False)
        Me.grpJetBlast.PerformLayout()
        CType(Me.numWakeDistance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWakeAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWakefactor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEngineExtra.ResumeLayout(False)
        Me.grpEngineExtra.PerformLayout()
        CType(Me.numHeatBlurShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimEngineRPMMult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEpuBurnTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEngineDamage.ResumeLayout(False)
        Me.grpEngineDamage.PerformLayout()
        CType(Me.numEngineDamageHitThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngineDamageNoRestartThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngineDamageStopThreshold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEngineOptions.ResumeLayout(False)
        Me.grpEngineOptions.PerformLayout()
        CType(Me.numLightupSpoolRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlameoutSpoolRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numABSpoolRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNormSpoolRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJfsStartUpTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStbyGenRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMainGenRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJfsSpinTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJfsMinRechargeRpm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJfsRechargeTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJfsSpoolUpLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJfsSpoolUpRate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEngineLocation.ResumeLayout(False)
        Me.grpEngineLocation.PerformLayout()
        CType(Me.numNrEng, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProp.ResumeLayout(False)
        Me.grpProp.PerformLayout()
        CType(Me.numPropEngineSwitchStates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEngineJfs.ResumeLayout(False)
        Me.grpEngineJfs.PerformLayout()
        Me.grpEngineGen.ResumeLayout(False)
        Me.grpEngineGen.PerformLayout()
        Me.grpEngineFtit.ResumeLayout(False)
        Me.grpEngineFtit.PerformLayout()
        CType(Me.numFTITAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFTITMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFTITIdle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFTITStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReverse.ResumeLayout(False)
        Me.grpReverse.PerformLayout()
        CType(Me.numAnimReverseRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimReverseAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinReverseThrustSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numReverseThrustFactor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
