Partial Class cntSensors
	Inherits System.Windows.Forms.UserControl

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.grpLantrin = New System.Windows.Forms.GroupBox()
		Me.btnLantirnCamera = New System.Windows.Forms.Button()
		Me.lblLantirnCameraZ = New System.Windows.Forms.Label()
		Me.lblLantirnCameraY = New System.Windows.Forms.Label()
		Me.txtLantirnCameraZ = New System.Windows.Forms.TextBox()
		Me.txtLantirnCameraY = New System.Windows.Forms.TextBox()
		Me.lblLantirnCameraInfoZ = New System.Windows.Forms.Label()
		Me.lblLantirnCameraInfoY = New System.Windows.Forms.Label()
		Me.lblLantirnCameraInfoX = New System.Windows.Forms.Label()
		Me.txtLantirnCameraX = New System.Windows.Forms.TextBox()
		Me.lblLantirnCameraValZ = New System.Windows.Forms.Label()
		Me.lblLantirnCameraValY = New System.Windows.Forms.Label()
		Me.lblLantirnCameraValX = New System.Windows.Forms.Label()
		Me.lblLantirnCameraX = New System.Windows.Forms.Label()
		Me.grpHTS = New System.Windows.Forms.GroupBox()
		Me.btnHTS_PodPos = New System.Windows.Forms.Button()
		Me.lblHTS_PodPosZ = New System.Windows.Forms.Label()
		Me.lblHTS_PodPosY = New System.Windows.Forms.Label()
		Me.txtHTS_PodPosZ = New System.Windows.Forms.TextBox()
		Me.txtHTS_PodPosY = New System.Windows.Forms.TextBox()
		Me.lblHTS_PodPosInfoZ = New System.Windows.Forms.Label()
		Me.lblHTS_PodPosInfoY = New System.Windows.Forms.Label()
		Me.lblHTS_PodPosInfoX = New System.Windows.Forms.Label()
		Me.txtHTS_PodPosX = New System.Windows.Forms.TextBox()
		Me.lblHTS_PodPosValZ = New System.Windows.Forms.Label()
		Me.lblHTS_PodPosValY = New System.Windows.Forms.Label()
		Me.lblHTS_PodPosValX = New System.Windows.Forms.Label()
		Me.lblHTS_PodPosX = New System.Windows.Forms.Label()
		Me.cboHTS_PodPowerSwitch = New System.Windows.Forms.ComboBox()
		Me.txtHTS_PodPowerSwitch = New System.Windows.Forms.TextBox()
		Me.lblHTS_PodPowerSwitch = New System.Windows.Forms.Label()
		Me.lblHTS_PodPowerSwitchInfo = New System.Windows.Forms.Label()
		Me.txtHTS_PodDrag = New System.Windows.Forms.TextBox()
		Me.lblHTS_PodDragVal = New System.Windows.Forms.Label()
		Me.lblHTS_PodDrag = New System.Windows.Forms.Label()
		Me.numHTS_PodDrag = New System.Windows.Forms.NumericUpDown()
		Me.lblHTS_PodDragInfo = New System.Windows.Forms.Label()
		Me.txtHas_OnboardHTS = New System.Windows.Forms.TextBox()
		Me.chbHas_OnboardHTS = New System.Windows.Forms.CheckBox()
		Me.txtHas_HTS = New System.Windows.Forms.TextBox()
		Me.chbHas_HTS = New System.Windows.Forms.CheckBox()
		Me.txtHTS_PodWeight = New System.Windows.Forms.TextBox()
		Me.lblHTS_PodWeightVal = New System.Windows.Forms.Label()
		Me.lblHTS_PodWeight = New System.Windows.Forms.Label()
		Me.numHTS_PodWeight = New System.Windows.Forms.NumericUpDown()
		Me.lblHTS_PodWeightInfo = New System.Windows.Forms.Label()
		Me.grpTgp = New System.Windows.Forms.GroupBox()
		Me.lblTGP_PodPosZInfo = New System.Windows.Forms.Label()
		Me.lblTGP_PodPosYInfo = New System.Windows.Forms.Label()
		Me.lblTGP_PodPosXInfo = New System.Windows.Forms.Label()
		Me.txtTGP_PodPosZ = New System.Windows.Forms.TextBox()
		Me.txtTGP_PodPosY = New System.Windows.Forms.TextBox()
		Me.lblTGP_PodPosZ = New System.Windows.Forms.Label()
		Me.lblTGP_PodPosY = New System.Windows.Forms.Label()
		Me.btnTGP_PodPos = New System.Windows.Forms.Button()
		Me.txtTGP_PodPosX = New System.Windows.Forms.TextBox()
		Me.lblTGP_PodPosValZ = New System.Windows.Forms.Label()
		Me.lblTGP_PodPosValY = New System.Windows.Forms.Label()
		Me.lblTGP_PodPosValX = New System.Windows.Forms.Label()
		Me.lblTGP_PodPosX = New System.Windows.Forms.Label()
		Me.cboTGP_PodPowerSwitch = New System.Windows.Forms.ComboBox()
		Me.txtTGP_PodPowerSwitch = New System.Windows.Forms.TextBox()
		Me.lblTGP_PodPowerSwitch = New System.Windows.Forms.Label()
		Me.lblTGP_PodPowerSwitchInfo = New System.Windows.Forms.Label()
		Me.txtTGP_PodDrag = New System.Windows.Forms.TextBox()
		Me.lblTGP_PodDragVal = New System.Windows.Forms.Label()
		Me.lblTGP_PodDrag = New System.Windows.Forms.Label()
		Me.numTGP_PodDrag = New System.Windows.Forms.NumericUpDown()
		Me.lblTGP_PodDragInfo = New System.Windows.Forms.Label()
		Me.txtHas_OnboardTGP = New System.Windows.Forms.TextBox()
		Me.chbHas_OnboardTGP = New System.Windows.Forms.CheckBox()
		Me.txtHas_TGP = New System.Windows.Forms.TextBox()
		Me.chbHas_TGP = New System.Windows.Forms.CheckBox()
		Me.txtTGP_PodWeight = New System.Windows.Forms.TextBox()
		Me.lblTGP_PodWeightVal = New System.Windows.Forms.Label()
		Me.lblTGP_PodWeight = New System.Windows.Forms.Label()
		Me.numTGP_PodWeight = New System.Windows.Forms.NumericUpDown()
		Me.lblTGP_PodWeightInfo = New System.Windows.Forms.Label()
		Me.grpTfr = New System.Windows.Forms.GroupBox()
		Me.txtTFR_GammaCorrMult = New System.Windows.Forms.TextBox()
		Me.lblTFR_GammaCorrMultVal = New System.Windows.Forms.Label()
		Me.lblTFR_GammaCorrMult = New System.Windows.Forms.Label()
		Me.numTFR_GammaCorrMult = New System.Windows.Forms.NumericUpDown()
		Me.txtEVA2_SoftFactor = New System.Windows.Forms.TextBox()
		Me.lblEVA2_SoftFactorInfo = New System.Windows.Forms.Label()
		Me.txtEVA2_HardFactor = New System.Windows.Forms.TextBox()
		Me.numEVA2_SoftFactor = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_GammaCorrMultInfo = New System.Windows.Forms.Label()
		Me.lblEVA2_SoftFactor = New System.Windows.Forms.Label()
		Me.lblEVA2_HardFactorInfo = New System.Windows.Forms.Label()
		Me.lblEVA2_SoftFactorVal = New System.Windows.Forms.Label()
		Me.txtEVA1_HardFactor = New System.Windows.Forms.TextBox()
		Me.lblEVA2_MedFactorInfo = New System.Windows.Forms.Label()
		Me.numEVA2_HardFactor = New System.Windows.Forms.NumericUpDown()
		Me.numEVA2_MedFactor = New System.Windows.Forms.NumericUpDown()
		Me.lblEVA2_HardFactor = New System.Windows.Forms.Label()
		Me.lblEVA2_MedFactor = New System.Windows.Forms.Label()
		Me.lblEVA1_HardFactorVal = New System.Windows.Forms.Label()
		Me.lblEVA2_MedFactorVal = New System.Windows.Forms.Label()
		Me.lblEVA2_HardFactorVal = New System.Windows.Forms.Label()
		Me.txtEVA2_MedFactor = New System.Windows.Forms.TextBox()
		Me.lblEVA1_HardFactor = New System.Windows.Forms.Label()
		Me.numEVA1_HardFactor = New System.Windows.Forms.NumericUpDown()
		Me.lblEVA1_HardFactorInfo = New System.Windows.Forms.Label()
		Me.txtEVA1_MedFactor = New System.Windows.Forms.TextBox()
		Me.lblEVA1_MedFactorVal = New System.Windows.Forms.Label()
		Me.lblEVA1_MedFactor = New System.Windows.Forms.Label()
		Me.numEVA1_MedFactor = New System.Windows.Forms.NumericUpDown()
		Me.lblEVA1_MedFactorInfo = New System.Windows.Forms.Label()
		Me.txtEVA1_SoftFactor = New System.Windows.Forms.TextBox()
		Me.lblEVA1_SoftFactorVal = New System.Windows.Forms.Label()
		Me.lblEVA1_SoftFactor = New System.Windows.Forms.Label()
		Me.numEVA1_SoftFactor = New System.Windows.Forms.NumericUpDown()
		Me.lblEVA1_SoftFactorInfo = New System.Windows.Forms.Label()
		Me.txtTFR_lookAhead = New System.Windows.Forms.TextBox()
		Me.lblTFR_lookAheadVal = New System.Windows.Forms.Label()
		Me.lblTFR_lookAhead = New System.Windows.Forms.Label()
		Me.numTFR_lookAhead = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_lookAheadInfo = New System.Windows.Forms.Label()
		Me.txtSlowPercent = New System.Windows.Forms.TextBox()
		Me.lblSlowPercentVal = New System.Windows.Forms.Label()
		Me.lblSlowPercent = New System.Windows.Forms.Label()
		Me.numSlowPercent = New System.Windows.Forms.NumericUpDown()
		Me.lblSlowPercentInfo = New System.Windows.Forms.Label()
		Me.txtTFR_Clearance = New System.Windows.Forms.TextBox()
		Me.lblTFR_ClearanceVal = New System.Windows.Forms.Label()
		Me.lblTFR_Clearance = New System.Windows.Forms.Label()
		Me.numTFR_Clearance = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_ClearanceInfo = New System.Windows.Forms.Label()
		Me.txtTFR_HardG = New System.Windows.Forms.TextBox()
		Me.lblTFR_HardGVal = New System.Windows.Forms.Label()
		Me.lblTFR_HardG = New System.Windows.Forms.Label()
		Me.numTFR_HardG = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_HardGInfo = New System.Windows.Forms.Label()
		Me.txtTFR_MedG = New System.Windows.Forms.TextBox()
		Me.lblTFR_MedGVal = New System.Windows.Forms.Label()
		Me.lblTFR_MedG = New System.Windows.Forms.Label()
		Me.numTFR_MedG = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_MedGInfo = New System.Windows.Forms.Label()
		Me.txtTFR_SoftG = New System.Windows.Forms.TextBox()
		Me.lblTFR_SoftGVal = New System.Windows.Forms.Label()
		Me.lblTFR_SoftG = New System.Windows.Forms.Label()
		Me.numTFR_SoftG = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_SoftGInfo = New System.Windows.Forms.Label()
		Me.txtTFR_MaxRoll = New System.Windows.Forms.TextBox()
		Me.lblTFR_MaxRollVal = New System.Windows.Forms.Label()
		Me.lblTFR_MaxRoll = New System.Windows.Forms.Label()
		Me.numTFR_MaxRoll = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_MaxRollInfo = New System.Windows.Forms.Label()
		Me.txtEVA_Gain = New System.Windows.Forms.TextBox()
		Me.lblEVA_GainVal = New System.Windows.Forms.Label()
		Me.lblEVA_Gain = New System.Windows.Forms.Label()
		Me.numEVA_Gain = New System.Windows.Forms.NumericUpDown()
		Me.lblEVA_GainInfo = New System.Windows.Forms.Label()
		Me.txtTFR_Gain = New System.Windows.Forms.TextBox()
		Me.lblTFR_GainVal = New System.Windows.Forms.Label()
		Me.lblTFR_Gain = New System.Windows.Forms.Label()
		Me.numTFR_Gain = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_GainInfo = New System.Windows.Forms.Label()
		Me.txtTFR_Corner = New System.Windows.Forms.TextBox()
		Me.lblTFR_CornerVal = New System.Windows.Forms.Label()
		Me.lblTFR_Corner = New System.Windows.Forms.Label()
		Me.numTFR_Corner = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_CornerInfo = New System.Windows.Forms.Label()
		Me.txtTFR_LimitMX = New System.Windows.Forms.TextBox()
		Me.lblTFR_LimitMXVal = New System.Windows.Forms.Label()
		Me.lblTFR_LimitMX = New System.Windows.Forms.Label()
		Me.numTFR_LimitMX = New System.Windows.Forms.NumericUpDown()
		Me.lblTFR_LimitMXInfo = New System.Windows.Forms.Label()
		Me.txtPID_KD = New System.Windows.Forms.TextBox()
		Me.lblPID_KDVal = New System.Windows.Forms.Label()
		Me.txtPID_KI = New System.Windows.Forms.TextBox()
		Me.lblPID_KD = New System.Windows.Forms.Label()
		Me.lblPID_KIVal = New System.Windows.Forms.Label()
		Me.numPID_KD = New System.Windows.Forms.NumericUpDown()
		Me.lblPID_KI = New System.Windows.Forms.Label()
		Me.lblPID_KDInfo = New System.Windows.Forms.Label()
		Me.numPID_KI = New System.Windows.Forms.NumericUpDown()
		Me.lblPID_KIInfo = New System.Windows.Forms.Label()
		Me.txtPID_K = New System.Windows.Forms.TextBox()
		Me.lblPID_KVal = New System.Windows.Forms.Label()
		Me.lblPID_K = New System.Windows.Forms.Label()
		Me.numPID_K = New System.Windows.Forms.NumericUpDown()
		Me.lblPID_KInfo = New System.Windows.Forms.Label()
		Me.txtHas_TFR = New System.Windows.Forms.TextBox()
		Me.chbHas_TFR = New System.Windows.Forms.CheckBox()
		Me.ttpSensor = New System.Windows.Forms.ToolTip(Me.components)
		Me.grpLantrin.SuspendLayout()
		Me.grpHTS.SuspendLayout()
		CType(Me.numHTS_PodDrag, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numHTS_PodWeight, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grpTgp.SuspendLayout()
		CType(Me.numTGP_PodDrag, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTGP_PodWeight, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grpTfr.SuspendLayout()
		CType(Me.numTFR_GammaCorrMult, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numEVA2_SoftFactor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numEVA2_HardFactor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numEVA2_MedFactor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numEVA1_HardFactor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numEVA1_MedFactor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numEVA1_SoftFactor, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_lookAhead, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numSlowPercent, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_Clearance, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_HardG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_MedG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_SoftG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_MaxRoll, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numEVA_Gain, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_Gain, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_Corner, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numTFR_LimitMX, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numPID_KD, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numPID_KI, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.numPID_K, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'grpLantrin
		'
		Me.grpLantrin.Controls.Add(Me.btnLantirnCamera)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraZ)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraY)
		Me.grpLantrin.Controls.Add(Me.txtLantirnCameraZ)
		Me.grpLantrin.Controls.Add(Me.txtLantirnCameraY)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraInfoZ)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraInfoY)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraInfoX)
		Me.grpLantrin.Controls.Add(Me.txtLantirnCameraX)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraValZ)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraValY)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraValX)
		Me.grpLantrin.Controls.Add(Me.lblLantirnCameraX)
		Me.grpLantrin.ForeColor = System.Drawing.Color.Black
		Me.grpLantrin.Location = New System.Drawing.Point(3, 494)
		Me.grpLantrin.Name = "grpLantrin"
		Me.grpLantrin.Size = New System.Drawing.Size(380, 101)
		Me.grpLantrin.TabIndex = 5
		Me.grpLantrin.TabStop = False
		Me.grpLantrin.Text = "LANTRIN"
		'
		'btnLantirnCamera
		'
		Me.btnLantirnCamera.Location = New System.Drawing.Point(193, 18)
		Me.btnLantirnCamera.Name = "btnLantirnCamera"
		Me.btnLantirnCamera.Size = New System.Drawing.Size(23, 23)
		Me.btnLantirnCamera.TabIndex = 190
		Me.btnLantirnCamera.Text = "Change"
		Me.btnLantirnCamera.UseVisualStyleBackColor = True
		'
		'lblLantirnCameraZ
		'
		Me.lblLantirnCameraZ.Location = New System.Drawing.Point(25, 74)
		Me.lblLantirnCameraZ.Name = "lblLantirnCameraZ"
		Me.lblLantirnCameraZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblLantirnCameraZ.Size = New System.Drawing.Size(84, 14)
		Me.lblLantirnCameraZ.TabIndex = 179
		Me.lblLantirnCameraZ.Text = "Camera Pos Z"
		'
		'lblLantirnCameraY
		'
		Me.lblLantirnCameraY.Location = New System.Drawing.Point(25, 47)
		Me.lblLantirnCameraY.Name = "lblLantirnCameraY"
		Me.lblLantirnCameraY.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblLantirnCameraY.Size = New System.Drawing.Size(84, 14)
		Me.lblLantirnCameraY.TabIndex = 178
		Me.lblLantirnCameraY.Text = "Camera Pos Y"
		'
		'txtLantirnCameraZ
		'
		Me.txtLantirnCameraZ.Location = New System.Drawing.Point(220, 71)
		Me.txtLantirnCameraZ.Name = "txtLantirnCameraZ"
		Me.txtLantirnCameraZ.Size = New System.Drawing.Size(150, 20)
		Me.txtLantirnCameraZ.TabIndex = 177
		'
		'txtLantirnCameraY
		'
		Me.txtLantirnCameraY.Location = New System.Drawing.Point(220, 45)
		Me.txtLantirnCameraY.Name = "txtLantirnCameraY"
		Me.txtLantirnCameraY.Size = New System.Drawing.Size(150, 20)
		Me.txtLantirnCameraY.TabIndex = 176
		'
		'lblLantirnCameraInfoZ
		'
		Me.lblLantirnCameraInfoZ.Location = New System.Drawing.Point(161, 74)
		Me.lblLantirnCameraInfoZ.Name = "lblLantirnCameraInfoZ"
		Me.lblLantirnCameraInfoZ.Size = New System.Drawing.Size(30, 14)
		Me.lblLantirnCameraInfoZ.TabIndex = 175
		Me.lblLantirnCameraInfoZ.Text = "feet"
		'
		'lblLantirnCameraInfoY
		'
		Me.lblLantirnCameraInfoY.Location = New System.Drawing.Point(161, 49)
		Me.lblLantirnCameraInfoY.Name = "lblLantirnCameraInfoY"
		Me.lblLantirnCameraInfoY.Size = New System.Drawing.Size(30, 14)
		Me.lblLantirnCameraInfoY.TabIndex = 174
		Me.lblLantirnCameraInfoY.Text = "feet"
		'
		'lblLantirnCameraInfoX
		'
		Me.lblLantirnCameraInfoX.Location = New System.Drawing.Point(161, 22)
		Me.lblLantirnCameraInfoX.Name = "lblLantirnCameraInfoX"
		Me.lblLantirnCameraInfoX.Size = New System.Drawing.Size(30, 14)
		Me.lblLantirnCameraInfoX.TabIndex = 173
		Me.lblLantirnCameraInfoX.Text = "feet"
		'
		'txtLantirnCameraX
		'
		Me.txtLantirnCameraX.Location = New System.Drawing.Point(220, 19)
		Me.txtLantirnCameraX.Name = "txtLantirnCameraX"
		Me.txtLantirnCameraX.Size = New System.Drawing.Size(150, 20)
		Me.txtLantirnCameraX.TabIndex = 172
		'
		'lblLantirnCameraValZ
		'
		Me.lblLantirnCameraValZ.Location = New System.Drawing.Point(112, 74)
		Me.lblLantirnCameraValZ.Name = "lblLantirnCameraValZ"
		Me.lblLantirnCameraValZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLantirnCameraValZ.Size = New System.Drawing.Size(44, 13)
		Me.lblLantirnCameraValZ.TabIndex = 171
		Me.lblLantirnCameraValZ.Text = "-000.00"
		'
		'lblLantirnCameraValY
		'
		Me.lblLantirnCameraValY.Location = New System.Drawing.Point(112, 48)
		Me.lblLantirnCameraValY.Name = "lblLantirnCameraValY"
		Me.lblLantirnCameraValY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLantirnCameraValY.Size = New System.Drawing.Size(44, 13)
		Me.lblLantirnCameraValY.TabIndex = 169
		Me.lblLantirnCameraValY.Text = "-000.00"
		'
		'lblLantirnCameraValX
		'
		Me.lblLantirnCameraValX.Location = New System.Drawing.Point(112, 22)
		Me.lblLantirnCameraValX.Name = "lblLantirnCameraValX"
		Me.lblLantirnCameraValX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLantirnCameraValX.Size = New System.Drawing.Size(44, 13)
		Me.lblLantirnCameraValX.TabIndex = 167
		Me.lblLantirnCameraValX.Text = "-000.00"
		'
		'lblLantirnCameraX
		'
		Me.lblLantirnCameraX.Location = New System.Drawing.Point(25, 22)
		Me.lblLantirnCameraX.Name = "lblLantirnCameraX"
		Me.lblLantirnCameraX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblLantirnCameraX.Size = New System.Drawing.Size(84, 14)
		Me.lblLantirnCameraX.TabIndex = 165
		Me.lblLantirnCameraX.Text = "Camera Pos X"
		'
		'grpHTS
		'
		Me.grpHTS.Controls.Add(Me.btnHTS_PodPos)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosZ)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosY)
		Me.grpHTS.Controls.Add(Me.txtHTS_PodPosZ)
		Me.grpHTS.Controls.Add(Me.txtHTS_PodPosY)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosInfoZ)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosInfoY)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosInfoX)
		Me.grpHTS.Controls.Add(Me.txtHTS_PodPosX)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosValZ)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosValY)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosValX)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPosX)
		Me.grpHTS.Controls.Add(Me.cboHTS_PodPowerSwitch)
		Me.grpHTS.Controls.Add(Me.txtHTS_PodPowerSwitch)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPowerSwitch)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodPowerSwitchInfo)
		Me.grpHTS.Controls.Add(Me.txtHTS_PodDrag)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodDragVal)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodDrag)
		Me.grpHTS.Controls.Add(Me.numHTS_PodDrag)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodDragInfo)
		Me.grpHTS.Controls.Add(Me.txtHas_OnboardHTS)
		Me.grpHTS.Controls.Add(Me.chbHas_OnboardHTS)
		Me.grpHTS.Controls.Add(Me.txtHas_HTS)
		Me.grpHTS.Controls.Add(Me.chbHas_HTS)
		Me.grpHTS.Controls.Add(Me.txtHTS_PodWeight)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodWeightVal)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodWeight)
		Me.grpHTS.Controls.Add(Me.numHTS_PodWeight)
		Me.grpHTS.Controls.Add(Me.lblHTS_PodWeightInfo)
		Me.grpHTS.ForeColor = System.Drawing.Color.Black
		Me.grpHTS.Location = New System.Drawing.Point(3, 249)
		Me.grpHTS.Name = "grpHTS"
		Me.grpHTS.Size = New System.Drawing.Size(380, 233)
		Me.grpHTS.TabIndex = 6
		Me.grpHTS.TabStop = False
		Me.grpHTS.Text = "Harm Targeting System"
		'
		'btnHTS_PodPos
		'
		Me.btnHTS_PodPos.Location = New System.Drawing.Point(195, 148)
		Me.btnHTS_PodPos.Name = "btnHTS_PodPos"
		Me.btnHTS_PodPos.Size = New System.Drawing.Size(23, 23)
		Me.btnHTS_PodPos.TabIndex = 198
		Me.btnHTS_PodPos.Text = "Change"
		Me.btnHTS_PodPos.UseVisualStyleBackColor = True
		'
		'lblHTS_PodPosZ
		'
		Me.lblHTS_PodPosZ.Location = New System.Drawing.Point(25, 204)
		Me.lblHTS_PodPosZ.Name = "lblHTS_PodPosZ"
		Me.lblHTS_PodPosZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodPosZ.Size = New System.Drawing.Size(84, 14)
		Me.lblHTS_PodPosZ.TabIndex = 197
		Me.lblHTS_PodPosZ.Text = "Pod Pos Z"
		'
		'lblHTS_PodPosY
		'
		Me.lblHTS_PodPosY.Location = New System.Drawing.Point(25, 177)
		Me.lblHTS_PodPosY.Name = "lblHTS_PodPosY"
		Me.lblHTS_PodPosY.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodPosY.Size = New System.Drawing.Size(84, 14)
		Me.lblHTS_PodPosY.TabIndex = 196
		Me.lblHTS_PodPosY.Text = "Pod Pos Y"
		'
		'txtHTS_PodPosZ
		'
		Me.txtHTS_PodPosZ.Location = New System.Drawing.Point(224, 201)
		Me.txtHTS_PodPosZ.Name = "txtHTS_PodPosZ"
		Me.txtHTS_PodPosZ.Size = New System.Drawing.Size(150, 20)
		Me.txtHTS_PodPosZ.TabIndex = 195
		'
		'txtHTS_PodPosY
		'
		Me.txtHTS_PodPosY.Location = New System.Drawing.Point(224, 175)
		Me.txtHTS_PodPosY.Name = "txtHTS_PodPosY"
		Me.txtHTS_PodPosY.Size = New System.Drawing.Size(150, 20)
		Me.txtHTS_PodPosY.TabIndex = 194
		'
		'lblHTS_PodPosInfoZ
		'
		Me.lblHTS_PodPosInfoZ.Location = New System.Drawing.Point(162, 204)
		Me.lblHTS_PodPosInfoZ.Name = "lblHTS_PodPosInfoZ"
		Me.lblHTS_PodPosInfoZ.Size = New System.Drawing.Size(30, 14)
		Me.lblHTS_PodPosInfoZ.TabIndex = 193
		Me.lblHTS_PodPosInfoZ.Text = "feet"
		'
		'lblHTS_PodPosInfoY
		'
		Me.lblHTS_PodPosInfoY.Location = New System.Drawing.Point(162, 177)
		Me.lblHTS_PodPosInfoY.Name = "lblHTS_PodPosInfoY"
		Me.lblHTS_PodPosInfoY.Size = New System.Drawing.Size(30, 14)
		Me.lblHTS_PodPosInfoY.TabIndex = 192
		Me.lblHTS_PodPosInfoY.Text = "feet"
		'
		'lblHTS_PodPosInfoX
		'
		Me.lblHTS_PodPosInfoX.Location = New System.Drawing.Point(161, 152)
		Me.lblHTS_PodPosInfoX.Name = "lblHTS_PodPosInfoX"
		Me.lblHTS_PodPosInfoX.Size = New System.Drawing.Size(30, 14)
		Me.lblHTS_PodPosInfoX.TabIndex = 191
		Me.lblHTS_PodPosInfoX.Text = "feet"
		'
		'txtHTS_PodPosX
		'
		Me.txtHTS_PodPosX.Location = New System.Drawing.Point(224, 149)
		Me.txtHTS_PodPosX.Name = "txtHTS_PodPosX"
		Me.txtHTS_PodPosX.Size = New System.Drawing.Size(150, 20)
		Me.txtHTS_PodPosX.TabIndex = 190
		'
		'lblHTS_PodPosValZ
		'
		Me.lblHTS_PodPosValZ.Location = New System.Drawing.Point(112, 204)
		Me.lblHTS_PodPosValZ.Name = "lblHTS_PodPosValZ"
		Me.lblHTS_PodPosValZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHTS_PodPosValZ.Size = New System.Drawing.Size(44, 13)
		Me.lblHTS_PodPosValZ.TabIndex = 189
		Me.lblHTS_PodPosValZ.Text = "-000.00"
		'
		'lblHTS_PodPosValY
		'
		Me.lblHTS_PodPosValY.Location = New System.Drawing.Point(112, 177)
		Me.lblHTS_PodPosValY.Name = "lblHTS_PodPosValY"
		Me.lblHTS_PodPosValY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHTS_PodPosValY.Size = New System.Drawing.Size(44, 13)
		Me.lblHTS_PodPosValY.TabIndex = 187
		Me.lblHTS_PodPosValY.Text = "-000.00"
		'
		'lblHTS_PodPosValX
		'
		Me.lblHTS_PodPosValX.Location = New System.Drawing.Point(112, 152)
		Me.lblHTS_PodPosValX.Name = "lblHTS_PodPosValX"
		Me.lblHTS_PodPosValX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHTS_PodPosValX.Size = New System.Drawing.Size(44, 13)
		Me.lblHTS_PodPosValX.TabIndex = 185
		Me.lblHTS_PodPosValX.Text = "-000.00"
		'
		'lblHTS_PodPosX
		'
		Me.lblHTS_PodPosX.Location = New System.Drawing.Point(25, 152)
		Me.lblHTS_PodPosX.Name = "lblHTS_PodPosX"
		Me.lblHTS_PodPosX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodPosX.Size = New System.Drawing.Size(84, 14)
		Me.lblHTS_PodPosX.TabIndex = 183
		Me.lblHTS_PodPosX.Text = "Pod Pos X"
		'
		'cboHTS_PodPowerSwitch
		'
		Me.cboHTS_PodPowerSwitch.FormattingEnabled = True
		Me.cboHTS_PodPowerSwitch.Items.AddRange(New Object() {"None", "Left", "Right"})
		Me.cboHTS_PodPowerSwitch.Location = New System.Drawing.Point(117, 123)
		Me.cboHTS_PodPowerSwitch.Name = "cboHTS_PodPowerSwitch"
		Me.cboHTS_PodPowerSwitch.Size = New System.Drawing.Size(54, 22)
		Me.cboHTS_PodPowerSwitch.TabIndex = 182
		Me.cboHTS_PodPowerSwitch.Text = "None"
		'
		'txtHTS_PodPowerSwitch
		'
		Me.txtHTS_PodPowerSwitch.Location = New System.Drawing.Point(224, 123)
		Me.txtHTS_PodPowerSwitch.Name = "txtHTS_PodPowerSwitch"
		Me.txtHTS_PodPowerSwitch.Size = New System.Drawing.Size(150, 20)
		Me.txtHTS_PodPowerSwitch.TabIndex = 181
		'
		'lblHTS_PodPowerSwitch
		'
		Me.lblHTS_PodPowerSwitch.Location = New System.Drawing.Point(6, 126)
		Me.lblHTS_PodPowerSwitch.Name = "lblHTS_PodPowerSwitch"
		Me.lblHTS_PodPowerSwitch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodPowerSwitch.Size = New System.Drawing.Size(103, 14)
		Me.lblHTS_PodPowerSwitch.TabIndex = 179
		Me.lblHTS_PodPowerSwitch.Text = "Pod Power Switch"
		'
		'lblHTS_PodPowerSwitchInfo
		'
		Me.lblHTS_PodPowerSwitchInfo.Location = New System.Drawing.Point(172, 126)
		Me.lblHTS_PodPowerSwitchInfo.Name = "lblHTS_PodPowerSwitchInfo"
		Me.lblHTS_PodPowerSwitchInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblHTS_PodPowerSwitchInfo.TabIndex = 180
		Me.lblHTS_PodPowerSwitchInfo.Text = "."
		'
		'txtHTS_PodDrag
		'
		Me.txtHTS_PodDrag.Location = New System.Drawing.Point(224, 97)
		Me.txtHTS_PodDrag.Name = "txtHTS_PodDrag"
		Me.txtHTS_PodDrag.Size = New System.Drawing.Size(150, 20)
		Me.txtHTS_PodDrag.TabIndex = 178
		'
		'lblHTS_PodDragVal
		'
		Me.lblHTS_PodDragVal.Location = New System.Drawing.Point(112, 100)
		Me.lblHTS_PodDragVal.Name = "lblHTS_PodDragVal"
		Me.lblHTS_PodDragVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodDragVal.Size = New System.Drawing.Size(40, 13)
		Me.lblHTS_PodDragVal.TabIndex = 177
		Me.lblHTS_PodDragVal.Text = "0.0"
		'
		'lblHTS_PodDrag
		'
		Me.lblHTS_PodDrag.Location = New System.Drawing.Point(6, 100)
		Me.lblHTS_PodDrag.Name = "lblHTS_PodDrag"
		Me.lblHTS_PodDrag.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodDrag.Size = New System.Drawing.Size(103, 14)
		Me.lblHTS_PodDrag.TabIndex = 174
		Me.lblHTS_PodDrag.Text = "Pod Drag"
		'
		'numHTS_PodDrag
		'
		Me.numHTS_PodDrag.Location = New System.Drawing.Point(153, 97)
		Me.numHTS_PodDrag.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
		Me.numHTS_PodDrag.Name = "numHTS_PodDrag"
		Me.numHTS_PodDrag.Size = New System.Drawing.Size(18, 20)
		Me.numHTS_PodDrag.TabIndex = 176
		Me.numHTS_PodDrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblHTS_PodDragInfo
		'
		Me.lblHTS_PodDragInfo.Location = New System.Drawing.Point(172, 100)
		Me.lblHTS_PodDragInfo.Name = "lblHTS_PodDragInfo"
		Me.lblHTS_PodDragInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblHTS_PodDragInfo.TabIndex = 175
		Me.lblHTS_PodDragInfo.Text = "index"
		'
		'txtHas_OnboardHTS
		'
		Me.txtHas_OnboardHTS.Location = New System.Drawing.Point(224, 45)
		Me.txtHas_OnboardHTS.Name = "txtHas_OnboardHTS"
		Me.txtHas_OnboardHTS.Size = New System.Drawing.Size(150, 20)
		Me.txtHas_OnboardHTS.TabIndex = 173
		'
		'chbHas_OnboardHTS
		'
		Me.chbHas_OnboardHTS.AutoSize = True
		Me.chbHas_OnboardHTS.Location = New System.Drawing.Point(36, 47)
		Me.chbHas_OnboardHTS.Name = "chbHas_OnboardHTS"
		Me.chbHas_OnboardHTS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chbHas_OnboardHTS.Size = New System.Drawing.Size(114, 17)
		Me.chbHas_OnboardHTS.TabIndex = 172
		Me.chbHas_OnboardHTS.Text = "Has Onboard HTS"
		Me.chbHas_OnboardHTS.UseVisualStyleBackColor = True
		'
		'txtHas_HTS
		'
		Me.txtHas_HTS.Location = New System.Drawing.Point(224, 19)
		Me.txtHas_HTS.Name = "txtHas_HTS"
		Me.txtHas_HTS.Size = New System.Drawing.Size(150, 20)
		Me.txtHas_HTS.TabIndex = 171
		'
		'chbHas_HTS
		'
		Me.chbHas_HTS.AutoSize = True
		Me.chbHas_HTS.Location = New System.Drawing.Point(81, 21)
		Me.chbHas_HTS.Name = "chbHas_HTS"
		Me.chbHas_HTS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chbHas_HTS.Size = New System.Drawing.Size(70, 17)
		Me.chbHas_HTS.TabIndex = 170
		Me.chbHas_HTS.Text = "Has HTS"
		Me.chbHas_HTS.UseVisualStyleBackColor = True
		'
		'txtHTS_PodWeight
		'
		Me.txtHTS_PodWeight.Location = New System.Drawing.Point(224, 71)
		Me.txtHTS_PodWeight.Name = "txtHTS_PodWeight"
		Me.txtHTS_PodWeight.Size = New System.Drawing.Size(150, 20)
		Me.txtHTS_PodWeight.TabIndex = 169
		'
		'lblHTS_PodWeightVal
		'
		Me.lblHTS_PodWeightVal.Location = New System.Drawing.Point(112, 74)
		Me.lblHTS_PodWeightVal.Name = "lblHTS_PodWeightVal"
		Me.lblHTS_PodWeightVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodWeightVal.Size = New System.Drawing.Size(40, 13)
		Me.lblHTS_PodWeightVal.TabIndex = 168
		Me.lblHTS_PodWeightVal.Text = "0.0"
		'
		'lblHTS_PodWeight
		'
		Me.lblHTS_PodWeight.Location = New System.Drawing.Point(6, 74)
		Me.lblHTS_PodWeight.Name = "lblHTS_PodWeight"
		Me.lblHTS_PodWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblHTS_PodWeight.Size = New System.Drawing.Size(103, 14)
		Me.lblHTS_PodWeight.TabIndex = 165
		Me.lblHTS_PodWeight.Text = "Pod Weight"
		'
		'numHTS_PodWeight
		'
		Me.numHTS_PodWeight.Location = New System.Drawing.Point(153, 71)
		Me.numHTS_PodWeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
		Me.numHTS_PodWeight.Name = "numHTS_PodWeight"
		Me.numHTS_PodWeight.Size = New System.Drawing.Size(18, 20)
		Me.numHTS_PodWeight.TabIndex = 167
		Me.numHTS_PodWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblHTS_PodWeightInfo
		'
		Me.lblHTS_PodWeightInfo.Location = New System.Drawing.Point(172, 74)
		Me.lblHTS_PodWeightInfo.Name = "lblHTS_PodWeightInfo"
		Me.lblHTS_PodWeightInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblHTS_PodWeightInfo.TabIndex = 166
		Me.lblHTS_PodWeightInfo.Text = "lbs"
		'
		'grpTgp
		'
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosZInfo)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosYInfo)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosXInfo)
		Me.grpTgp.Controls.Add(Me.txtTGP_PodPosZ)
		Me.grpTgp.Controls.Add(Me.txtTGP_PodPosY)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosZ)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosY)
		Me.grpTgp.Controls.Add(Me.btnTGP_PodPos)
		Me.grpTgp.Controls.Add(Me.txtTGP_PodPosX)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosValZ)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosValY)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosValX)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPosX)
		Me.grpTgp.Controls.Add(Me.cboTGP_PodPowerSwitch)
		Me.grpTgp.Controls.Add(Me.txtTGP_PodPowerSwitch)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPowerSwitch)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodPowerSwitchInfo)
		Me.grpTgp.Controls.Add(Me.txtTGP_PodDrag)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodDragVal)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodDrag)
		Me.grpTgp.Controls.Add(Me.numTGP_PodDrag)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodDragInfo)
		Me.grpTgp.Controls.Add(Me.txtHas_OnboardTGP)
		Me.grpTgp.Controls.Add(Me.chbHas_OnboardTGP)
		Me.grpTgp.Controls.Add(Me.txtHas_TGP)
		Me.grpTgp.Controls.Add(Me.chbHas_TGP)
		Me.grpTgp.Controls.Add(Me.txtTGP_PodWeight)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodWeightVal)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodWeight)
		Me.grpTgp.Controls.Add(Me.numTGP_PodWeight)
		Me.grpTgp.Controls.Add(Me.lblTGP_PodWeightInfo)
		Me.grpTgp.ForeColor = System.Drawing.Color.Black
		Me.grpTgp.Location = New System.Drawing.Point(3, 3)
		Me.grpTgp.Name = "grpTgp"
		Me.grpTgp.Size = New System.Drawing.Size(380, 233)
		Me.grpTgp.TabIndex = 4
		Me.grpTgp.TabStop = False
		Me.grpTgp.Text = "Target Pod"
		'
		'lblTGP_PodPosZInfo
		'
		Me.lblTGP_PodPosZInfo.Location = New System.Drawing.Point(161, 204)
		Me.lblTGP_PodPosZInfo.Name = "lblTGP_PodPosZInfo"
		Me.lblTGP_PodPosZInfo.Size = New System.Drawing.Size(30, 14)
		Me.lblTGP_PodPosZInfo.TabIndex = 196
		Me.lblTGP_PodPosZInfo.Text = "feet"
		'
		'lblTGP_PodPosYInfo
		'
		Me.lblTGP_PodPosYInfo.Location = New System.Drawing.Point(161, 177)
		Me.lblTGP_PodPosYInfo.Name = "lblTGP_PodPosYInfo"
		Me.lblTGP_PodPosYInfo.Size = New System.Drawing.Size(30, 14)
		Me.lblTGP_PodPosYInfo.TabIndex = 195
		Me.lblTGP_PodPosYInfo.Text = "feet"
		'
		'lblTGP_PodPosXInfo
		'
		Me.lblTGP_PodPosXInfo.Location = New System.Drawing.Point(161, 152)
		Me.lblTGP_PodPosXInfo.Name = "lblTGP_PodPosXInfo"
		Me.lblTGP_PodPosXInfo.Size = New System.Drawing.Size(30, 14)
		Me.lblTGP_PodPosXInfo.TabIndex = 194
		Me.lblTGP_PodPosXInfo.Text = "feet"
		'
		'txtTGP_PodPosZ
		'
		Me.txtTGP_PodPosZ.Location = New System.Drawing.Point(220, 201)
		Me.txtTGP_PodPosZ.Name = "txtTGP_PodPosZ"
		Me.txtTGP_PodPosZ.Size = New System.Drawing.Size(150, 20)
		Me.txtTGP_PodPosZ.TabIndex = 193
		'
		'txtTGP_PodPosY
		'
		Me.txtTGP_PodPosY.Location = New System.Drawing.Point(220, 174)
		Me.txtTGP_PodPosY.Name = "txtTGP_PodPosY"
		Me.txtTGP_PodPosY.Size = New System.Drawing.Size(150, 20)
		Me.txtTGP_PodPosY.TabIndex = 192
		'
		'lblTGP_PodPosZ
		'
		Me.lblTGP_PodPosZ.Location = New System.Drawing.Point(49, 204)
		Me.lblTGP_PodPosZ.Name = "lblTGP_PodPosZ"
		Me.lblTGP_PodPosZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodPosZ.Size = New System.Drawing.Size(60, 14)
		Me.lblTGP_PodPosZ.TabIndex = 191
		Me.lblTGP_PodPosZ.Text = "Pod Pos Z"
		'
		'lblTGP_PodPosY
		'
		Me.lblTGP_PodPosY.Location = New System.Drawing.Point(49, 177)
		Me.lblTGP_PodPosY.Name = "lblTGP_PodPosY"
		Me.lblTGP_PodPosY.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodPosY.Size = New System.Drawing.Size(60, 14)
		Me.lblTGP_PodPosY.TabIndex = 190
		Me.lblTGP_PodPosY.Text = "Pod Pos Y"
		'
		'btnTGP_PodPos
		'
		Me.btnTGP_PodPos.Location = New System.Drawing.Point(193, 147)
		Me.btnTGP_PodPos.Name = "btnTGP_PodPos"
		Me.btnTGP_PodPos.Size = New System.Drawing.Size(23, 23)
		Me.btnTGP_PodPos.TabIndex = 189
		Me.btnTGP_PodPos.Text = "Change"
		Me.btnTGP_PodPos.UseVisualStyleBackColor = True
		'
		'txtTGP_PodPosX
		'
		Me.txtTGP_PodPosX.Location = New System.Drawing.Point(220, 149)
		Me.txtTGP_PodPosX.Name = "txtTGP_PodPosX"
		Me.txtTGP_PodPosX.Size = New System.Drawing.Size(150, 20)
		Me.txtTGP_PodPosX.TabIndex = 157
		'
		'lblTGP_PodPosValZ
		'
		Me.lblTGP_PodPosValZ.Location = New System.Drawing.Point(112, 204)
		Me.lblTGP_PodPosValZ.Name = "lblTGP_PodPosValZ"
		Me.lblTGP_PodPosValZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTGP_PodPosValZ.Size = New System.Drawing.Size(44, 13)
		Me.lblTGP_PodPosValZ.TabIndex = 156
		Me.lblTGP_PodPosValZ.Text = "-000.00"
		'
		'lblTGP_PodPosValY
		'
		Me.lblTGP_PodPosValY.Location = New System.Drawing.Point(112, 177)
		Me.lblTGP_PodPosValY.Name = "lblTGP_PodPosValY"
		Me.lblTGP_PodPosValY.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTGP_PodPosValY.Size = New System.Drawing.Size(44, 13)
		Me.lblTGP_PodPosValY.TabIndex = 154
		Me.lblTGP_PodPosValY.Text = "-000.00"
		'
		'lblTGP_PodPosValX
		'
		Me.lblTGP_PodPosValX.Location = New System.Drawing.Point(112, 152)
		Me.lblTGP_PodPosValX.Name = "lblTGP_PodPosValX"
		Me.lblTGP_PodPosValX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTGP_PodPosValX.Size = New System.Drawing.Size(44, 13)
		Me.lblTGP_PodPosValX.TabIndex = 152
		Me.lblTGP_PodPosValX.Text = "-000.00"
		'
		'lblTGP_PodPosX
		'
		Me.lblTGP_PodPosX.Location = New System.Drawing.Point(49, 152)
		Me.lblTGP_PodPosX.Name = "lblTGP_PodPosX"
		Me.lblTGP_PodPosX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodPosX.Size = New System.Drawing.Size(60, 14)
		Me.lblTGP_PodPosX.TabIndex = 150
		Me.lblTGP_PodPosX.Text = "Pod Pos X"
		'
		'cboTGP_PodPowerSwitch
		'
		Me.cboTGP_PodPowerSwitch.FormattingEnabled = True
		Me.cboTGP_PodPowerSwitch.Items.AddRange(New Object() {"None", "Left", "Right"})
		Me.cboTGP_PodPowerSwitch.Location = New System.Drawing.Point(117, 122)
		Me.cboTGP_PodPowerSwitch.Name = "cboTGP_PodPowerSwitch"
		Me.cboTGP_PodPowerSwitch.Size = New System.Drawing.Size(54, 22)
		Me.cboTGP_PodPowerSwitch.TabIndex = 149
		Me.cboTGP_PodPowerSwitch.Text = "None"
		'
		'txtTGP_PodPowerSwitch
		'
		Me.txtTGP_PodPowerSwitch.Location = New System.Drawing.Point(220, 123)
		Me.txtTGP_PodPowerSwitch.Name = "txtTGP_PodPowerSwitch"
		Me.txtTGP_PodPowerSwitch.Size = New System.Drawing.Size(150, 20)
		Me.txtTGP_PodPowerSwitch.TabIndex = 148
		'
		'lblTGP_PodPowerSwitch
		'
		Me.lblTGP_PodPowerSwitch.Location = New System.Drawing.Point(6, 126)
		Me.lblTGP_PodPowerSwitch.Name = "lblTGP_PodPowerSwitch"
		Me.lblTGP_PodPowerSwitch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodPowerSwitch.Size = New System.Drawing.Size(103, 14)
		Me.lblTGP_PodPowerSwitch.TabIndex = 144
		Me.lblTGP_PodPowerSwitch.Text = "Pod Power Switch"
		'
		'lblTGP_PodPowerSwitchInfo
		'
		Me.lblTGP_PodPowerSwitchInfo.Location = New System.Drawing.Point(172, 126)
		Me.lblTGP_PodPowerSwitchInfo.Name = "lblTGP_PodPowerSwitchInfo"
		Me.lblTGP_PodPowerSwitchInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTGP_PodPowerSwitchInfo.TabIndex = 145
		Me.lblTGP_PodPowerSwitchInfo.Text = "."
		'
		'txtTGP_PodDrag
		'
		Me.txtTGP_PodDrag.Location = New System.Drawing.Point(220, 97)
		Me.txtTGP_PodDrag.Name = "txtTGP_PodDrag"
		Me.txtTGP_PodDrag.Size = New System.Drawing.Size(150, 20)
		Me.txtTGP_PodDrag.TabIndex = 143
		'
		'lblTGP_PodDragVal
		'
		Me.lblTGP_PodDragVal.Location = New System.Drawing.Point(112, 99)
		Me.lblTGP_PodDragVal.Name = "lblTGP_PodDragVal"
		Me.lblTGP_PodDragVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodDragVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTGP_PodDragVal.TabIndex = 142
		Me.lblTGP_PodDragVal.Text = "0.0"
		'
		'lblTGP_PodDrag
		'
		Me.lblTGP_PodDrag.Location = New System.Drawing.Point(6, 100)
		Me.lblTGP_PodDrag.Name = "lblTGP_PodDrag"
		Me.lblTGP_PodDrag.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodDrag.Size = New System.Drawing.Size(103, 14)
		Me.lblTGP_PodDrag.TabIndex = 139
		Me.lblTGP_PodDrag.Text = "Pod Drag"
		'
		'numTGP_PodDrag
		'
		Me.numTGP_PodDrag.Location = New System.Drawing.Point(153, 96)
		Me.numTGP_PodDrag.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
		Me.numTGP_PodDrag.Name = "numTGP_PodDrag"
		Me.numTGP_PodDrag.Size = New System.Drawing.Size(18, 20)
		Me.numTGP_PodDrag.TabIndex = 141
		Me.numTGP_PodDrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTGP_PodDragInfo
		'
		Me.lblTGP_PodDragInfo.Location = New System.Drawing.Point(172, 99)
		Me.lblTGP_PodDragInfo.Name = "lblTGP_PodDragInfo"
		Me.lblTGP_PodDragInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTGP_PodDragInfo.TabIndex = 140
		Me.lblTGP_PodDragInfo.Text = "index"
		'
		'txtHas_OnboardTGP
		'
		Me.txtHas_OnboardTGP.Location = New System.Drawing.Point(220, 45)
		Me.txtHas_OnboardTGP.Name = "txtHas_OnboardTGP"
		Me.txtHas_OnboardTGP.Size = New System.Drawing.Size(150, 20)
		Me.txtHas_OnboardTGP.TabIndex = 138
		'
		'chbHas_OnboardTGP
		'
		Me.chbHas_OnboardTGP.AutoSize = True
		Me.chbHas_OnboardTGP.Location = New System.Drawing.Point(36, 47)
		Me.chbHas_OnboardTGP.Name = "chbHas_OnboardTGP"
		Me.chbHas_OnboardTGP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chbHas_OnboardTGP.Size = New System.Drawing.Size(114, 17)
		Me.chbHas_OnboardTGP.TabIndex = 137
		Me.chbHas_OnboardTGP.Text = "Has Onboard TGP"
		Me.chbHas_OnboardTGP.UseVisualStyleBackColor = True
		'
		'txtHas_TGP
		'
		Me.txtHas_TGP.Location = New System.Drawing.Point(220, 19)
		Me.txtHas_TGP.Name = "txtHas_TGP"
		Me.txtHas_TGP.Size = New System.Drawing.Size(150, 20)
		Me.txtHas_TGP.TabIndex = 136
		'
		'chbHas_TGP
		'
		Me.chbHas_TGP.AutoSize = True
		Me.chbHas_TGP.Location = New System.Drawing.Point(81, 21)
		Me.chbHas_TGP.Name = "chbHas_TGP"
		Me.chbHas_TGP.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chbHas_TGP.Size = New System.Drawing.Size(70, 17)
		Me.chbHas_TGP.TabIndex = 135
		Me.chbHas_TGP.Text = "Has TGP"
		Me.chbHas_TGP.UseVisualStyleBackColor = True
		'
		'txtTGP_PodWeight
		'
		Me.txtTGP_PodWeight.Location = New System.Drawing.Point(220, 71)
		Me.txtTGP_PodWeight.Name = "txtTGP_PodWeight"
		Me.txtTGP_PodWeight.Size = New System.Drawing.Size(150, 20)
		Me.txtTGP_PodWeight.TabIndex = 134
		'
		'lblTGP_PodWeightVal
		'
		Me.lblTGP_PodWeightVal.Location = New System.Drawing.Point(112, 73)
		Me.lblTGP_PodWeightVal.Name = "lblTGP_PodWeightVal"
		Me.lblTGP_PodWeightVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodWeightVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTGP_PodWeightVal.TabIndex = 133
		Me.lblTGP_PodWeightVal.Text = "0.0"
		'
		'lblTGP_PodWeight
		'
		Me.lblTGP_PodWeight.Location = New System.Drawing.Point(6, 74)
		Me.lblTGP_PodWeight.Name = "lblTGP_PodWeight"
		Me.lblTGP_PodWeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTGP_PodWeight.Size = New System.Drawing.Size(103, 14)
		Me.lblTGP_PodWeight.TabIndex = 130
		Me.lblTGP_PodWeight.Text = "Pod Weight"
		'
		'numTGP_PodWeight
		'
		Me.numTGP_PodWeight.Location = New System.Drawing.Point(153, 70)
		Me.numTGP_PodWeight.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
		Me.numTGP_PodWeight.Name = "numTGP_PodWeight"
		Me.numTGP_PodWeight.Size = New System.Drawing.Size(18, 20)
		Me.numTGP_PodWeight.TabIndex = 132
		Me.numTGP_PodWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTGP_PodWeightInfo
		'
		Me.lblTGP_PodWeightInfo.Location = New System.Drawing.Point(172, 73)
		Me.lblTGP_PodWeightInfo.Name = "lblTGP_PodWeightInfo"
		Me.lblTGP_PodWeightInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTGP_PodWeightInfo.TabIndex = 131
		Me.lblTGP_PodWeightInfo.Text = "lbs"
		'
		'grpTfr
		'
		Me.grpTfr.Controls.Add(Me.txtTFR_GammaCorrMult)
		Me.grpTfr.Controls.Add(Me.lblTFR_GammaCorrMultVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_GammaCorrMult)
		Me.grpTfr.Controls.Add(Me.numTFR_GammaCorrMult)
		Me.grpTfr.Controls.Add(Me.txtEVA2_SoftFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA2_SoftFactorInfo)
		Me.grpTfr.Controls.Add(Me.txtEVA2_HardFactor)
		Me.grpTfr.Controls.Add(Me.numEVA2_SoftFactor)
		Me.grpTfr.Controls.Add(Me.lblTFR_GammaCorrMultInfo)
		Me.grpTfr.Controls.Add(Me.lblEVA2_SoftFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA2_HardFactorInfo)
		Me.grpTfr.Controls.Add(Me.lblEVA2_SoftFactorVal)
		Me.grpTfr.Controls.Add(Me.txtEVA1_HardFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA2_MedFactorInfo)
		Me.grpTfr.Controls.Add(Me.numEVA2_HardFactor)
		Me.grpTfr.Controls.Add(Me.numEVA2_MedFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA2_HardFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA2_MedFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA1_HardFactorVal)
		Me.grpTfr.Controls.Add(Me.lblEVA2_MedFactorVal)
		Me.grpTfr.Controls.Add(Me.lblEVA2_HardFactorVal)
		Me.grpTfr.Controls.Add(Me.txtEVA2_MedFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA1_HardFactor)
		Me.grpTfr.Controls.Add(Me.numEVA1_HardFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA1_HardFactorInfo)
		Me.grpTfr.Controls.Add(Me.txtEVA1_MedFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA1_MedFactorVal)
		Me.grpTfr.Controls.Add(Me.lblEVA1_MedFactor)
		Me.grpTfr.Controls.Add(Me.numEVA1_MedFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA1_MedFactorInfo)
		Me.grpTfr.Controls.Add(Me.txtEVA1_SoftFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA1_SoftFactorVal)
		Me.grpTfr.Controls.Add(Me.lblEVA1_SoftFactor)
		Me.grpTfr.Controls.Add(Me.numEVA1_SoftFactor)
		Me.grpTfr.Controls.Add(Me.lblEVA1_SoftFactorInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_lookAhead)
		Me.grpTfr.Controls.Add(Me.lblTFR_lookAheadVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_lookAhead)
		Me.grpTfr.Controls.Add(Me.numTFR_lookAhead)
		Me.grpTfr.Controls.Add(Me.lblTFR_lookAheadInfo)
		Me.grpTfr.Controls.Add(Me.txtSlowPercent)
		Me.grpTfr.Controls.Add(Me.lblSlowPercentVal)
		Me.grpTfr.Controls.Add(Me.lblSlowPercent)
		Me.grpTfr.Controls.Add(Me.numSlowPercent)
		Me.grpTfr.Controls.Add(Me.lblSlowPercentInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_Clearance)
		Me.grpTfr.Controls.Add(Me.lblTFR_ClearanceVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_Clearance)
		Me.grpTfr.Controls.Add(Me.numTFR_Clearance)
		Me.grpTfr.Controls.Add(Me.lblTFR_ClearanceInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_HardG)
		Me.grpTfr.Controls.Add(Me.lblTFR_HardGVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_HardG)
		Me.grpTfr.Controls.Add(Me.numTFR_HardG)
		Me.grpTfr.Controls.Add(Me.lblTFR_HardGInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_MedG)
		Me.grpTfr.Controls.Add(Me.lblTFR_MedGVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_MedG)
		Me.grpTfr.Controls.Add(Me.numTFR_MedG)
		Me.grpTfr.Controls.Add(Me.lblTFR_MedGInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_SoftG)
		Me.grpTfr.Controls.Add(Me.lblTFR_SoftGVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_SoftG)
		Me.grpTfr.Controls.Add(Me.numTFR_SoftG)
		Me.grpTfr.Controls.Add(Me.lblTFR_SoftGInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_MaxRoll)
		Me.grpTfr.Controls.Add(Me.lblTFR_MaxRollVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_MaxRoll)
		Me.grpTfr.Controls.Add(Me.numTFR_MaxRoll)
		Me.grpTfr.Controls.Add(Me.lblTFR_MaxRollInfo)
		Me.grpTfr.Controls.Add(Me.txtEVA_Gain)
		Me.grpTfr.Controls.Add(Me.lblEVA_GainVal)
		Me.grpTfr.Controls.Add(Me.lblEVA_Gain)
		Me.grpTfr.Controls.Add(Me.numEVA_Gain)
		Me.grpTfr.Controls.Add(Me.lblEVA_GainInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_Gain)
		Me.grpTfr.Controls.Add(Me.lblTFR_GainVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_Gain)
		Me.grpTfr.Controls.Add(Me.numTFR_Gain)
		Me.grpTfr.Controls.Add(Me.lblTFR_GainInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_Corner)
		Me.grpTfr.Controls.Add(Me.lblTFR_CornerVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_Corner)
		Me.grpTfr.Controls.Add(Me.numTFR_Corner)
		Me.grpTfr.Controls.Add(Me.lblTFR_CornerInfo)
		Me.grpTfr.Controls.Add(Me.txtTFR_LimitMX)
		Me.grpTfr.Controls.Add(Me.lblTFR_LimitMXVal)
		Me.grpTfr.Controls.Add(Me.lblTFR_LimitMX)
		Me.grpTfr.Controls.Add(Me.numTFR_LimitMX)
		Me.grpTfr.Controls.Add(Me.lblTFR_LimitMXInfo)
		Me.grpTfr.Controls.Add(Me.txtPID_KD)
		Me.grpTfr.Controls.Add(Me.lblPID_KDVal)
		Me.grpTfr.Controls.Add(Me.txtPID_KI)
		Me.grpTfr.Controls.Add(Me.lblPID_KD)
		Me.grpTfr.Controls.Add(Me.lblPID_KIVal)
		Me.grpTfr.Controls.Add(Me.numPID_KD)
		Me.grpTfr.Controls.Add(Me.lblPID_KI)
		Me.grpTfr.Controls.Add(Me.lblPID_KDInfo)
		Me.grpTfr.Controls.Add(Me.numPID_KI)
		Me.grpTfr.Controls.Add(Me.lblPID_KIInfo)
		Me.grpTfr.Controls.Add(Me.txtPID_K)
		Me.grpTfr.Controls.Add(Me.lblPID_KVal)
		Me.grpTfr.Controls.Add(Me.lblPID_K)
		Me.grpTfr.Controls.Add(Me.numPID_K)
		Me.grpTfr.Controls.Add(Me.lblPID_KInfo)
		Me.grpTfr.Controls.Add(Me.txtHas_TFR)
		Me.grpTfr.Controls.Add(Me.chbHas_TFR)
		Me.grpTfr.ForeColor = System.Drawing.Color.Black
		Me.grpTfr.Location = New System.Drawing.Point(406, 3)
		Me.grpTfr.Name = "grpTfr"
		Me.grpTfr.Size = New System.Drawing.Size(765, 340)
		Me.grpTfr.TabIndex = 3
		Me.grpTfr.TabStop = False
		Me.grpTfr.Text = "Terrain Following Radar"
		'
		'txtTFR_GammaCorrMult
		'
		Me.txtTFR_GammaCorrMult.Location = New System.Drawing.Point(604, 304)
		Me.txtTFR_GammaCorrMult.Name = "txtTFR_GammaCorrMult"
		Me.txtTFR_GammaCorrMult.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_GammaCorrMult.TabIndex = 269
		'
		'lblTFR_GammaCorrMultVal
		'
		Me.lblTFR_GammaCorrMultVal.Location = New System.Drawing.Point(492, 307)
		Me.lblTFR_GammaCorrMultVal.Name = "lblTFR_GammaCorrMultVal"
		Me.lblTFR_GammaCorrMultVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_GammaCorrMultVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_GammaCorrMultVal.TabIndex = 268
		Me.lblTFR_GammaCorrMultVal.Text = "0"
		'
		'lblTFR_GammaCorrMult
		'
		Me.lblTFR_GammaCorrMult.Location = New System.Drawing.Point(386, 307)
		Me.lblTFR_GammaCorrMult.Name = "lblTFR_GammaCorrMult"
		Me.lblTFR_GammaCorrMult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_GammaCorrMult.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_GammaCorrMult.TabIndex = 265
		Me.lblTFR_GammaCorrMult.Text = "Gamma Corr Multi"
		'
		'numTFR_GammaCorrMult
		'
		Me.numTFR_GammaCorrMult.Location = New System.Drawing.Point(533, 304)
		Me.numTFR_GammaCorrMult.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numTFR_GammaCorrMult.Name = "numTFR_GammaCorrMult"
		Me.numTFR_GammaCorrMult.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_GammaCorrMult.TabIndex = 267
		Me.numTFR_GammaCorrMult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtEVA2_SoftFactor
		'
		Me.txtEVA2_SoftFactor.Location = New System.Drawing.Point(604, 200)
		Me.txtEVA2_SoftFactor.Name = "txtEVA2_SoftFactor"
		Me.txtEVA2_SoftFactor.Size = New System.Drawing.Size(150, 20)
		Me.txtEVA2_SoftFactor.TabIndex = 244
		'
		'lblEVA2_SoftFactorInfo
		'
		Me.lblEVA2_SoftFactorInfo.Location = New System.Drawing.Point(552, 203)
		Me.lblEVA2_SoftFactorInfo.Name = "lblEVA2_SoftFactorInfo"
		Me.lblEVA2_SoftFactorInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblEVA2_SoftFactorInfo.TabIndex = 241
		Me.lblEVA2_SoftFactorInfo.Text = "."
		'
		'txtEVA2_HardFactor
		'
		Me.txtEVA2_HardFactor.Location = New System.Drawing.Point(604, 252)
		Me.txtEVA2_HardFactor.Name = "txtEVA2_HardFactor"
		Me.txtEVA2_HardFactor.Size = New System.Drawing.Size(150, 20)
		Me.txtEVA2_HardFactor.TabIndex = 259
		'
		'numEVA2_SoftFactor
		'
		Me.numEVA2_SoftFactor.Location = New System.Drawing.Point(533, 200)
		Me.numEVA2_SoftFactor.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numEVA2_SoftFactor.Name = "numEVA2_SoftFactor"
		Me.numEVA2_SoftFactor.Size = New System.Drawing.Size(18, 20)
		Me.numEVA2_SoftFactor.TabIndex = 242
		Me.numEVA2_SoftFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_GammaCorrMultInfo
		'
		Me.lblTFR_GammaCorrMultInfo.Location = New System.Drawing.Point(552, 307)
		Me.lblTFR_GammaCorrMultInfo.Name = "lblTFR_GammaCorrMultInfo"
		Me.lblTFR_GammaCorrMultInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_GammaCorrMultInfo.TabIndex = 266
		Me.lblTFR_GammaCorrMultInfo.Text = "."
		'
		'lblEVA2_SoftFactor
		'
		Me.lblEVA2_SoftFactor.Location = New System.Drawing.Point(386, 203)
		Me.lblEVA2_SoftFactor.Name = "lblEVA2_SoftFactor"
		Me.lblEVA2_SoftFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA2_SoftFactor.Size = New System.Drawing.Size(103, 14)
		Me.lblEVA2_SoftFactor.TabIndex = 240
		Me.lblEVA2_SoftFactor.Text = "EVA2 Soft Factor"
		'
		'lblEVA2_HardFactorInfo
		'
		Me.lblEVA2_HardFactorInfo.Location = New System.Drawing.Point(552, 255)
		Me.lblEVA2_HardFactorInfo.Name = "lblEVA2_HardFactorInfo"
		Me.lblEVA2_HardFactorInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblEVA2_HardFactorInfo.TabIndex = 256
		Me.lblEVA2_HardFactorInfo.Text = "."
		'
		'lblEVA2_SoftFactorVal
		'
		Me.lblEVA2_SoftFactorVal.Location = New System.Drawing.Point(492, 203)
		Me.lblEVA2_SoftFactorVal.Name = "lblEVA2_SoftFactorVal"
		Me.lblEVA2_SoftFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA2_SoftFactorVal.Size = New System.Drawing.Size(40, 13)
		Me.lblEVA2_SoftFactorVal.TabIndex = 243
		Me.lblEVA2_SoftFactorVal.Text = "0"
		'
		'txtEVA1_HardFactor
		'
		Me.txtEVA1_HardFactor.Location = New System.Drawing.Point(604, 174)
		Me.txtEVA1_HardFactor.Name = "txtEVA1_HardFactor"
		Me.txtEVA1_HardFactor.Size = New System.Drawing.Size(150, 20)
		Me.txtEVA1_HardFactor.TabIndex = 264
		'
		'lblEVA2_MedFactorInfo
		'
		Me.lblEVA2_MedFactorInfo.Location = New System.Drawing.Point(552, 229)
		Me.lblEVA2_MedFactorInfo.Name = "lblEVA2_MedFactorInfo"
		Me.lblEVA2_MedFactorInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblEVA2_MedFactorInfo.TabIndex = 251
		Me.lblEVA2_MedFactorInfo.Text = "."
		'
		'numEVA2_HardFactor
		'
		Me.numEVA2_HardFactor.Location = New System.Drawing.Point(533, 252)
		Me.numEVA2_HardFactor.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numEVA2_HardFactor.Name = "numEVA2_HardFactor"
		Me.numEVA2_HardFactor.Size = New System.Drawing.Size(18, 20)
		Me.numEVA2_HardFactor.TabIndex = 257
		Me.numEVA2_HardFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'numEVA2_MedFactor
		'
		Me.numEVA2_MedFactor.Location = New System.Drawing.Point(533, 226)
		Me.numEVA2_MedFactor.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numEVA2_MedFactor.Name = "numEVA2_MedFactor"
		Me.numEVA2_MedFactor.Size = New System.Drawing.Size(18, 20)
		Me.numEVA2_MedFactor.TabIndex = 252
		Me.numEVA2_MedFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEVA2_HardFactor
		'
		Me.lblEVA2_HardFactor.Location = New System.Drawing.Point(386, 255)
		Me.lblEVA2_HardFactor.Name = "lblEVA2_HardFactor"
		Me.lblEVA2_HardFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA2_HardFactor.Size = New System.Drawing.Size(103, 14)
		Me.lblEVA2_HardFactor.TabIndex = 255
		Me.lblEVA2_HardFactor.Text = "EVA2 Hard Factor"
		'
		'lblEVA2_MedFactor
		'
		Me.lblEVA2_MedFactor.Location = New System.Drawing.Point(386, 229)
		Me.lblEVA2_MedFactor.Name = "lblEVA2_MedFactor"
		Me.lblEVA2_MedFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA2_MedFactor.Size = New System.Drawing.Size(103, 14)
		Me.lblEVA2_MedFactor.TabIndex = 250
		Me.lblEVA2_MedFactor.Text = "EVA2 Med Factor"
		'
		'lblEVA1_HardFactorVal
		'
		Me.lblEVA1_HardFactorVal.Location = New System.Drawing.Point(492, 177)
		Me.lblEVA1_HardFactorVal.Name = "lblEVA1_HardFactorVal"
		Me.lblEVA1_HardFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA1_HardFactorVal.Size = New System.Drawing.Size(40, 13)
		Me.lblEVA1_HardFactorVal.TabIndex = 263
		Me.lblEVA1_HardFactorVal.Text = "0"
		'
		'lblEVA2_MedFactorVal
		'
		Me.lblEVA2_MedFactorVal.Location = New System.Drawing.Point(492, 229)
		Me.lblEVA2_MedFactorVal.Name = "lblEVA2_MedFactorVal"
		Me.lblEVA2_MedFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA2_MedFactorVal.Size = New System.Drawing.Size(40, 13)
		Me.lblEVA2_MedFactorVal.TabIndex = 253
		Me.lblEVA2_MedFactorVal.Text = "0"
		'
		'lblEVA2_HardFactorVal
		'
		Me.lblEVA2_HardFactorVal.Location = New System.Drawing.Point(492, 255)
		Me.lblEVA2_HardFactorVal.Name = "lblEVA2_HardFactorVal"
		Me.lblEVA2_HardFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA2_HardFactorVal.Size = New System.Drawing.Size(40, 13)
		Me.lblEVA2_HardFactorVal.TabIndex = 258
		Me.lblEVA2_HardFactorVal.Text = "0"
		'
		'txtEVA2_MedFactor
		'
		Me.txtEVA2_MedFactor.Location = New System.Drawing.Point(604, 226)
		Me.txtEVA2_MedFactor.Name = "txtEVA2_MedFactor"
		Me.txtEVA2_MedFactor.Size = New System.Drawing.Size(150, 20)
		Me.txtEVA2_MedFactor.TabIndex = 254
		'
		'lblEVA1_HardFactor
		'
		Me.lblEVA1_HardFactor.Location = New System.Drawing.Point(386, 177)
		Me.lblEVA1_HardFactor.Name = "lblEVA1_HardFactor"
		Me.lblEVA1_HardFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA1_HardFactor.Size = New System.Drawing.Size(103, 14)
		Me.lblEVA1_HardFactor.TabIndex = 260
		Me.lblEVA1_HardFactor.Text = "EVA1 Hard Factor"
		'
		'numEVA1_HardFactor
		'
		Me.numEVA1_HardFactor.Location = New System.Drawing.Point(533, 174)
		Me.numEVA1_HardFactor.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numEVA1_HardFactor.Name = "numEVA1_HardFactor"
		Me.numEVA1_HardFactor.Size = New System.Drawing.Size(18, 20)
		Me.numEVA1_HardFactor.TabIndex = 262
		Me.numEVA1_HardFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEVA1_HardFactorInfo
		'
		Me.lblEVA1_HardFactorInfo.Location = New System.Drawing.Point(552, 177)
		Me.lblEVA1_HardFactorInfo.Name = "lblEVA1_HardFactorInfo"
		Me.lblEVA1_HardFactorInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblEVA1_HardFactorInfo.TabIndex = 261
		Me.lblEVA1_HardFactorInfo.Text = "."
		'
		'txtEVA1_MedFactor
		'
		Me.txtEVA1_MedFactor.Location = New System.Drawing.Point(604, 148)
		Me.txtEVA1_MedFactor.Name = "txtEVA1_MedFactor"
		Me.txtEVA1_MedFactor.Size = New System.Drawing.Size(150, 20)
		Me.txtEVA1_MedFactor.TabIndex = 249
		'
		'lblEVA1_MedFactorVal
		'
		Me.lblEVA1_MedFactorVal.Location = New System.Drawing.Point(492, 151)
		Me.lblEVA1_MedFactorVal.Name = "lblEVA1_MedFactorVal"
		Me.lblEVA1_MedFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA1_MedFactorVal.Size = New System.Drawing.Size(40, 13)
		Me.lblEVA1_MedFactorVal.TabIndex = 248
		Me.lblEVA1_MedFactorVal.Text = "0"
		'
		'lblEVA1_MedFactor
		'
		Me.lblEVA1_MedFactor.Location = New System.Drawing.Point(386, 151)
		Me.lblEVA1_MedFactor.Name = "lblEVA1_MedFactor"
		Me.lblEVA1_MedFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA1_MedFactor.Size = New System.Drawing.Size(103, 14)
		Me.lblEVA1_MedFactor.TabIndex = 245
		Me.lblEVA1_MedFactor.Text = "EVA1 Med Factor"
		'
		'numEVA1_MedFactor
		'
		Me.numEVA1_MedFactor.Location = New System.Drawing.Point(533, 148)
		Me.numEVA1_MedFactor.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numEVA1_MedFactor.Name = "numEVA1_MedFactor"
		Me.numEVA1_MedFactor.Size = New System.Drawing.Size(18, 20)
		Me.numEVA1_MedFactor.TabIndex = 247
		Me.numEVA1_MedFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEVA1_MedFactorInfo
		'
		Me.lblEVA1_MedFactorInfo.Location = New System.Drawing.Point(552, 151)
		Me.lblEVA1_MedFactorInfo.Name = "lblEVA1_MedFactorInfo"
		Me.lblEVA1_MedFactorInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblEVA1_MedFactorInfo.TabIndex = 246
		Me.lblEVA1_MedFactorInfo.Text = "."
		'
		'txtEVA1_SoftFactor
		'
		Me.txtEVA1_SoftFactor.Location = New System.Drawing.Point(604, 122)
		Me.txtEVA1_SoftFactor.Name = "txtEVA1_SoftFactor"
		Me.txtEVA1_SoftFactor.Size = New System.Drawing.Size(150, 20)
		Me.txtEVA1_SoftFactor.TabIndex = 239
		'
		'lblEVA1_SoftFactorVal
		'
		Me.lblEVA1_SoftFactorVal.Location = New System.Drawing.Point(492, 125)
		Me.lblEVA1_SoftFactorVal.Name = "lblEVA1_SoftFactorVal"
		Me.lblEVA1_SoftFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA1_SoftFactorVal.Size = New System.Drawing.Size(40, 13)
		Me.lblEVA1_SoftFactorVal.TabIndex = 238
		Me.lblEVA1_SoftFactorVal.Text = "0"
		'
		'lblEVA1_SoftFactor
		'
		Me.lblEVA1_SoftFactor.Location = New System.Drawing.Point(386, 125)
		Me.lblEVA1_SoftFactor.Name = "lblEVA1_SoftFactor"
		Me.lblEVA1_SoftFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA1_SoftFactor.Size = New System.Drawing.Size(103, 14)
		Me.lblEVA1_SoftFactor.TabIndex = 235
		Me.lblEVA1_SoftFactor.Text = "EVA1 Soft Factor"
		'
		'numEVA1_SoftFactor
		'
		Me.numEVA1_SoftFactor.Location = New System.Drawing.Point(533, 122)
		Me.numEVA1_SoftFactor.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numEVA1_SoftFactor.Name = "numEVA1_SoftFactor"
		Me.numEVA1_SoftFactor.Size = New System.Drawing.Size(18, 20)
		Me.numEVA1_SoftFactor.TabIndex = 237
		Me.numEVA1_SoftFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEVA1_SoftFactorInfo
		'
		Me.lblEVA1_SoftFactorInfo.Location = New System.Drawing.Point(552, 125)
		Me.lblEVA1_SoftFactorInfo.Name = "lblEVA1_SoftFactorInfo"
		Me.lblEVA1_SoftFactorInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblEVA1_SoftFactorInfo.TabIndex = 236
		Me.lblEVA1_SoftFactorInfo.Text = "."
		'
		'txtTFR_lookAhead
		'
		Me.txtTFR_lookAhead.Location = New System.Drawing.Point(604, 70)
		Me.txtTFR_lookAhead.Name = "txtTFR_lookAhead"
		Me.txtTFR_lookAhead.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_lookAhead.TabIndex = 234
		'
		'lblTFR_lookAheadVal
		'
		Me.lblTFR_lookAheadVal.Location = New System.Drawing.Point(492, 73)
		Me.lblTFR_lookAheadVal.Name = "lblTFR_lookAheadVal"
		Me.lblTFR_lookAheadVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_lookAheadVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_lookAheadVal.TabIndex = 233
		Me.lblTFR_lookAheadVal.Text = "0"
		'
		'lblTFR_lookAhead
		'
		Me.lblTFR_lookAhead.Location = New System.Drawing.Point(386, 73)
		Me.lblTFR_lookAhead.Name = "lblTFR_lookAhead"
		Me.lblTFR_lookAhead.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_lookAhead.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_lookAhead.TabIndex = 230
		Me.lblTFR_lookAhead.Text = "Look Ahead"
		'
		'numTFR_lookAhead
		'
		Me.numTFR_lookAhead.Location = New System.Drawing.Point(533, 70)
		Me.numTFR_lookAhead.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
		Me.numTFR_lookAhead.Name = "numTFR_lookAhead"
		Me.numTFR_lookAhead.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_lookAhead.TabIndex = 232
		Me.numTFR_lookAhead.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_lookAheadInfo
		'
		Me.lblTFR_lookAheadInfo.Location = New System.Drawing.Point(552, 73)
		Me.lblTFR_lookAheadInfo.Name = "lblTFR_lookAheadInfo"
		Me.lblTFR_lookAheadInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_lookAheadInfo.TabIndex = 231
		Me.lblTFR_lookAheadInfo.Text = "feet"
		'
		'txtSlowPercent
		'
		Me.txtSlowPercent.Location = New System.Drawing.Point(604, 44)
		Me.txtSlowPercent.Name = "txtSlowPercent"
		Me.txtSlowPercent.Size = New System.Drawing.Size(150, 20)
		Me.txtSlowPercent.TabIndex = 229
		'
		'lblSlowPercentVal
		'
		Me.lblSlowPercentVal.Location = New System.Drawing.Point(492, 47)
		Me.lblSlowPercentVal.Name = "lblSlowPercentVal"
		Me.lblSlowPercentVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblSlowPercentVal.Size = New System.Drawing.Size(40, 13)
		Me.lblSlowPercentVal.TabIndex = 228
		Me.lblSlowPercentVal.Text = "0"
		'
		'lblSlowPercent
		'
		Me.lblSlowPercent.Location = New System.Drawing.Point(386, 47)
		Me.lblSlowPercent.Name = "lblSlowPercent"
		Me.lblSlowPercent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblSlowPercent.Size = New System.Drawing.Size(103, 14)
		Me.lblSlowPercent.TabIndex = 225
		Me.lblSlowPercent.Text = "Slow Percent"
		'
		'numSlowPercent
		'
		Me.numSlowPercent.Location = New System.Drawing.Point(533, 44)
		Me.numSlowPercent.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
		Me.numSlowPercent.Name = "numSlowPercent"
		Me.numSlowPercent.Size = New System.Drawing.Size(18, 20)
		Me.numSlowPercent.TabIndex = 227
		Me.numSlowPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblSlowPercentInfo
		'
		Me.lblSlowPercentInfo.Location = New System.Drawing.Point(552, 47)
		Me.lblSlowPercentInfo.Name = "lblSlowPercentInfo"
		Me.lblSlowPercentInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblSlowPercentInfo.TabIndex = 226
		Me.lblSlowPercentInfo.Text = "%"
		'
		'txtTFR_Clearance
		'
		Me.txtTFR_Clearance.Location = New System.Drawing.Point(604, 18)
		Me.txtTFR_Clearance.Name = "txtTFR_Clearance"
		Me.txtTFR_Clearance.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_Clearance.TabIndex = 224
		'
		'lblTFR_ClearanceVal
		'
		Me.lblTFR_ClearanceVal.Location = New System.Drawing.Point(492, 21)
		Me.lblTFR_ClearanceVal.Name = "lblTFR_ClearanceVal"
		Me.lblTFR_ClearanceVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_ClearanceVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_ClearanceVal.TabIndex = 223
		Me.lblTFR_ClearanceVal.Text = "0"
		'
		'lblTFR_Clearance
		'
		Me.lblTFR_Clearance.Location = New System.Drawing.Point(386, 21)
		Me.lblTFR_Clearance.Name = "lblTFR_Clearance"
		Me.lblTFR_Clearance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_Clearance.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_Clearance.TabIndex = 220
		Me.lblTFR_Clearance.Text = "Minimum Clearance"
		'
		'numTFR_Clearance
		'
		Me.numTFR_Clearance.Location = New System.Drawing.Point(533, 18)
		Me.numTFR_Clearance.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
		Me.numTFR_Clearance.Name = "numTFR_Clearance"
		Me.numTFR_Clearance.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_Clearance.TabIndex = 222
		Me.numTFR_Clearance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_ClearanceInfo
		'
		Me.lblTFR_ClearanceInfo.Location = New System.Drawing.Point(552, 21)
		Me.lblTFR_ClearanceInfo.Name = "lblTFR_ClearanceInfo"
		Me.lblTFR_ClearanceInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_ClearanceInfo.TabIndex = 221
		Me.lblTFR_ClearanceInfo.Text = "feet"
		'
		'txtTFR_HardG
		'
		Me.txtTFR_HardG.Location = New System.Drawing.Point(224, 304)
		Me.txtTFR_HardG.Name = "txtTFR_HardG"
		Me.txtTFR_HardG.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_HardG.TabIndex = 219
		'
		'lblTFR_HardGVal
		'
		Me.lblTFR_HardGVal.Location = New System.Drawing.Point(112, 307)
		Me.lblTFR_HardGVal.Name = "lblTFR_HardGVal"
		Me.lblTFR_HardGVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_HardGVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_HardGVal.TabIndex = 218
		Me.lblTFR_HardGVal.Text = "0"
		'
		'lblTFR_HardG
		'
		Me.lblTFR_HardG.Location = New System.Drawing.Point(6, 307)
		Me.lblTFR_HardG.Name = "lblTFR_HardG"
		Me.lblTFR_HardG.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_HardG.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_HardG.TabIndex = 215
		Me.lblTFR_HardG.Text = "Hard G"
		'
		'numTFR_HardG
		'
		Me.numTFR_HardG.Location = New System.Drawing.Point(153, 304)
		Me.numTFR_HardG.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
		Me.numTFR_HardG.Name = "numTFR_HardG"
		Me.numTFR_HardG.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_HardG.TabIndex = 217
		Me.numTFR_HardG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_HardGInfo
		'
		Me.lblTFR_HardGInfo.Location = New System.Drawing.Point(172, 307)
		Me.lblTFR_HardGInfo.Name = "lblTFR_HardGInfo"
		Me.lblTFR_HardGInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_HardGInfo.TabIndex = 216
		Me.lblTFR_HardGInfo.Text = "G"
		'
		'txtTFR_MedG
		'
		Me.txtTFR_MedG.Location = New System.Drawing.Point(224, 278)
		Me.txtTFR_MedG.Name = "txtTFR_MedG"
		Me.txtTFR_MedG.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_MedG.TabIndex = 214
		'
		'lblTFR_MedGVal
		'
		Me.lblTFR_MedGVal.Location = New System.Drawing.Point(112, 281)
		Me.lblTFR_MedGVal.Name = "lblTFR_MedGVal"
		Me.lblTFR_MedGVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_MedGVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_MedGVal.TabIndex = 213
		Me.lblTFR_MedGVal.Text = "0"
		'
		'lblTFR_MedG
		'
		Me.lblTFR_MedG.Location = New System.Drawing.Point(6, 281)
		Me.lblTFR_MedG.Name = "lblTFR_MedG"
		Me.lblTFR_MedG.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_MedG.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_MedG.TabIndex = 210
		Me.lblTFR_MedG.Text = "Medium G"
		'
		'numTFR_MedG
		'
		Me.numTFR_MedG.Location = New System.Drawing.Point(153, 278)
		Me.numTFR_MedG.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
		Me.numTFR_MedG.Name = "numTFR_MedG"
		Me.numTFR_MedG.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_MedG.TabIndex = 212
		Me.numTFR_MedG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_MedGInfo
		'
		Me.lblTFR_MedGInfo.Location = New System.Drawing.Point(172, 281)
		Me.lblTFR_MedGInfo.Name = "lblTFR_MedGInfo"
		Me.lblTFR_MedGInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_MedGInfo.TabIndex = 211
		Me.lblTFR_MedGInfo.Text = "G"
		'
		'txtTFR_SoftG
		'
		Me.txtTFR_SoftG.Location = New System.Drawing.Point(224, 252)
		Me.txtTFR_SoftG.Name = "txtTFR_SoftG"
		Me.txtTFR_SoftG.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_SoftG.TabIndex = 209
		'
		'lblTFR_SoftGVal
		'
		Me.lblTFR_SoftGVal.Location = New System.Drawing.Point(112, 255)
		Me.lblTFR_SoftGVal.Name = "lblTFR_SoftGVal"
		Me.lblTFR_SoftGVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_SoftGVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_SoftGVal.TabIndex = 208
		Me.lblTFR_SoftGVal.Text = "0"
		'
		'lblTFR_SoftG
		'
		Me.lblTFR_SoftG.Location = New System.Drawing.Point(6, 255)
		Me.lblTFR_SoftG.Name = "lblTFR_SoftG"
		Me.lblTFR_SoftG.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_SoftG.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_SoftG.TabIndex = 205
		Me.lblTFR_SoftG.Text = "Soft G"
		'
		'numTFR_SoftG
		'
		Me.numTFR_SoftG.Location = New System.Drawing.Point(153, 252)
		Me.numTFR_SoftG.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
		Me.numTFR_SoftG.Name = "numTFR_SoftG"
		Me.numTFR_SoftG.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_SoftG.TabIndex = 207
		Me.numTFR_SoftG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_SoftGInfo
		'
		Me.lblTFR_SoftGInfo.Location = New System.Drawing.Point(172, 255)
		Me.lblTFR_SoftGInfo.Name = "lblTFR_SoftGInfo"
		Me.lblTFR_SoftGInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_SoftGInfo.TabIndex = 206
		Me.lblTFR_SoftGInfo.Text = "G"
		'
		'txtTFR_MaxRoll
		'
		Me.txtTFR_MaxRoll.Location = New System.Drawing.Point(224, 226)
		Me.txtTFR_MaxRoll.Name = "txtTFR_MaxRoll"
		Me.txtTFR_MaxRoll.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_MaxRoll.TabIndex = 204
		'
		'lblTFR_MaxRollVal
		'
		Me.lblTFR_MaxRollVal.Location = New System.Drawing.Point(112, 229)
		Me.lblTFR_MaxRollVal.Name = "lblTFR_MaxRollVal"
		Me.lblTFR_MaxRollVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_MaxRollVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_MaxRollVal.TabIndex = 203
		Me.lblTFR_MaxRollVal.Text = "0"
		'
		'lblTFR_MaxRoll
		'
		Me.lblTFR_MaxRoll.Location = New System.Drawing.Point(6, 229)
		Me.lblTFR_MaxRoll.Name = "lblTFR_MaxRoll"
		Me.lblTFR_MaxRoll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_MaxRoll.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_MaxRoll.TabIndex = 200
		Me.lblTFR_MaxRoll.Text = "Max Roll"
		'
		'numTFR_MaxRoll
		'
		Me.numTFR_MaxRoll.Location = New System.Drawing.Point(153, 226)
		Me.numTFR_MaxRoll.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.numTFR_MaxRoll.Name = "numTFR_MaxRoll"
		Me.numTFR_MaxRoll.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_MaxRoll.TabIndex = 202
		Me.numTFR_MaxRoll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_MaxRollInfo
		'
		Me.lblTFR_MaxRollInfo.Location = New System.Drawing.Point(172, 229)
		Me.lblTFR_MaxRollInfo.Name = "lblTFR_MaxRollInfo"
		Me.lblTFR_MaxRollInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_MaxRollInfo.TabIndex = 201
		Me.lblTFR_MaxRollInfo.Text = "."
		'
		'txtEVA_Gain
		'
		Me.txtEVA_Gain.Location = New System.Drawing.Point(224, 200)
		Me.txtEVA_Gain.Name = "txtEVA_Gain"
		Me.txtEVA_Gain.Size = New System.Drawing.Size(150, 20)
		Me.txtEVA_Gain.TabIndex = 199
		'
		'lblEVA_GainVal
		'
		Me.lblEVA_GainVal.Location = New System.Drawing.Point(112, 203)
		Me.lblEVA_GainVal.Name = "lblEVA_GainVal"
		Me.lblEVA_GainVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA_GainVal.Size = New System.Drawing.Size(40, 13)
		Me.lblEVA_GainVal.TabIndex = 198
		Me.lblEVA_GainVal.Text = "0"
		'
		'lblEVA_Gain
		'
		Me.lblEVA_Gain.Location = New System.Drawing.Point(6, 203)
		Me.lblEVA_Gain.Name = "lblEVA_Gain"
		Me.lblEVA_Gain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblEVA_Gain.Size = New System.Drawing.Size(103, 14)
		Me.lblEVA_Gain.TabIndex = 195
		Me.lblEVA_Gain.Text = "Evade Gain"
		'
		'numEVA_Gain
		'
		Me.numEVA_Gain.Location = New System.Drawing.Point(153, 200)
		Me.numEVA_Gain.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.numEVA_Gain.Name = "numEVA_Gain"
		Me.numEVA_Gain.Size = New System.Drawing.Size(18, 20)
		Me.numEVA_Gain.TabIndex = 197
		Me.numEVA_Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblEVA_GainInfo
		'
		Me.lblEVA_GainInfo.Location = New System.Drawing.Point(172, 203)
		Me.lblEVA_GainInfo.Name = "lblEVA_GainInfo"
		Me.lblEVA_GainInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblEVA_GainInfo.TabIndex = 196
		Me.lblEVA_GainInfo.Text = "."
		'
		'txtTFR_Gain
		'
		Me.txtTFR_Gain.Location = New System.Drawing.Point(224, 174)
		Me.txtTFR_Gain.Name = "txtTFR_Gain"
		Me.txtTFR_Gain.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_Gain.TabIndex = 194
		'
		'lblTFR_GainVal
		'
		Me.lblTFR_GainVal.Location = New System.Drawing.Point(112, 177)
		Me.lblTFR_GainVal.Name = "lblTFR_GainVal"
		Me.lblTFR_GainVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_GainVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_GainVal.TabIndex = 193
		Me.lblTFR_GainVal.Text = "0"
		'
		'lblTFR_Gain
		'
		Me.lblTFR_Gain.Location = New System.Drawing.Point(6, 177)
		Me.lblTFR_Gain.Name = "lblTFR_Gain"
		Me.lblTFR_Gain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_Gain.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_Gain.TabIndex = 190
		Me.lblTFR_Gain.Text = "TFR Gain"
		'
		'numTFR_Gain
		'
		Me.numTFR_Gain.Location = New System.Drawing.Point(153, 174)
		Me.numTFR_Gain.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.numTFR_Gain.Name = "numTFR_Gain"
		Me.numTFR_Gain.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_Gain.TabIndex = 192
		Me.numTFR_Gain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_GainInfo
		'
		Me.lblTFR_GainInfo.Location = New System.Drawing.Point(172, 177)
		Me.lblTFR_GainInfo.Name = "lblTFR_GainInfo"
		Me.lblTFR_GainInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_GainInfo.TabIndex = 191
		Me.lblTFR_GainInfo.Text = "."
		'
		'txtTFR_Corner
		'
		Me.txtTFR_Corner.Location = New System.Drawing.Point(224, 148)
		Me.txtTFR_Corner.Name = "txtTFR_Corner"
		Me.txtTFR_Corner.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_Corner.TabIndex = 189
		'
		'lblTFR_CornerVal
		'
		Me.lblTFR_CornerVal.Location = New System.Drawing.Point(112, 151)
		Me.lblTFR_CornerVal.Name = "lblTFR_CornerVal"
		Me.lblTFR_CornerVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_CornerVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_CornerVal.TabIndex = 188
		Me.lblTFR_CornerVal.Text = "0"
		'
		'lblTFR_Corner
		'
		Me.lblTFR_Corner.Location = New System.Drawing.Point(6, 151)
		Me.lblTFR_Corner.Name = "lblTFR_Corner"
		Me.lblTFR_Corner.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_Corner.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_Corner.TabIndex = 185
		Me.lblTFR_Corner.Text = "Corner Speed"
		'
		'numTFR_Corner
		'
		Me.numTFR_Corner.Location = New System.Drawing.Point(153, 148)
		Me.numTFR_Corner.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
		Me.numTFR_Corner.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
		Me.numTFR_Corner.Name = "numTFR_Corner"
		Me.numTFR_Corner.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_Corner.TabIndex = 187
		Me.numTFR_Corner.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.numTFR_Corner.Value = New Decimal(New Integer() {200, 0, 0, 0})
		'
		'lblTFR_CornerInfo
		'
		Me.lblTFR_CornerInfo.Location = New System.Drawing.Point(172, 151)
		Me.lblTFR_CornerInfo.Name = "lblTFR_CornerInfo"
		Me.lblTFR_CornerInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_CornerInfo.TabIndex = 186
		Me.lblTFR_CornerInfo.Text = "kts"
		'
		'txtTFR_LimitMX
		'
		Me.txtTFR_LimitMX.Location = New System.Drawing.Point(224, 122)
		Me.txtTFR_LimitMX.Name = "txtTFR_LimitMX"
		Me.txtTFR_LimitMX.Size = New System.Drawing.Size(150, 20)
		Me.txtTFR_LimitMX.TabIndex = 184
		'
		'lblTFR_LimitMXVal
		'
		Me.lblTFR_LimitMXVal.Location = New System.Drawing.Point(112, 125)
		Me.lblTFR_LimitMXVal.Name = "lblTFR_LimitMXVal"
		Me.lblTFR_LimitMXVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_LimitMXVal.Size = New System.Drawing.Size(40, 13)
		Me.lblTFR_LimitMXVal.TabIndex = 183
		Me.lblTFR_LimitMXVal.Text = "0.0"
		'
		'lblTFR_LimitMX
		'
		Me.lblTFR_LimitMX.Location = New System.Drawing.Point(6, 125)
		Me.lblTFR_LimitMX.Name = "lblTFR_LimitMX"
		Me.lblTFR_LimitMX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblTFR_LimitMX.Size = New System.Drawing.Size(103, 14)
		Me.lblTFR_LimitMX.TabIndex = 180
		Me.lblTFR_LimitMX.Text = "Limit MX"
		'
		'numTFR_LimitMX
		'
		Me.numTFR_LimitMX.Location = New System.Drawing.Point(153, 122)
		Me.numTFR_LimitMX.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
		Me.numTFR_LimitMX.Name = "numTFR_LimitMX"
		Me.numTFR_LimitMX.Size = New System.Drawing.Size(18, 20)
		Me.numTFR_LimitMX.TabIndex = 182
		Me.numTFR_LimitMX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblTFR_LimitMXInfo
		'
		Me.lblTFR_LimitMXInfo.Location = New System.Drawing.Point(172, 125)
		Me.lblTFR_LimitMXInfo.Name = "lblTFR_LimitMXInfo"
		Me.lblTFR_LimitMXInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblTFR_LimitMXInfo.TabIndex = 181
		Me.lblTFR_LimitMXInfo.Text = "."
		'
		'txtPID_KD
		'
		Me.txtPID_KD.Location = New System.Drawing.Point(224, 96)
		Me.txtPID_KD.Name = "txtPID_KD"
		Me.txtPID_KD.Size = New System.Drawing.Size(150, 20)
		Me.txtPID_KD.TabIndex = 174
		'
		'lblPID_KDVal
		'
		Me.lblPID_KDVal.Location = New System.Drawing.Point(112, 99)
		Me.lblPID_KDVal.Name = "lblPID_KDVal"
		Me.lblPID_KDVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblPID_KDVal.Size = New System.Drawing.Size(40, 13)
		Me.lblPID_KDVal.TabIndex = 173
		Me.lblPID_KDVal.Text = "0.0"
		'
		'txtPID_KI
		'
		Me.txtPID_KI.Location = New System.Drawing.Point(224, 70)
		Me.txtPID_KI.Name = "txtPID_KI"
		Me.txtPID_KI.Size = New System.Drawing.Size(150, 20)
		Me.txtPID_KI.TabIndex = 179
		'
		'lblPID_KD
		'
		Me.lblPID_KD.Location = New System.Drawing.Point(6, 99)
		Me.lblPID_KD.Name = "lblPID_KD"
		Me.lblPID_KD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblPID_KD.Size = New System.Drawing.Size(103, 14)
		Me.lblPID_KD.TabIndex = 170
		Me.lblPID_KD.Text = "Differential gain"
		'
		'lblPID_KIVal
		'
		Me.lblPID_KIVal.Location = New System.Drawing.Point(112, 73)
		Me.lblPID_KIVal.Name = "lblPID_KIVal"
		Me.lblPID_KIVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblPID_KIVal.Size = New System.Drawing.Size(40, 13)
		Me.lblPID_KIVal.TabIndex = 178
		Me.lblPID_KIVal.Text = "0.0"
		'
		'numPID_KD
		'
		Me.numPID_KD.Location = New System.Drawing.Point(153, 96)
		Me.numPID_KD.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
		Me.numPID_KD.Name = "numPID_KD"
		Me.numPID_KD.Size = New System.Drawing.Size(18, 20)
		Me.numPID_KD.TabIndex = 172
		Me.numPID_KD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblPID_KI
		'
		Me.lblPID_KI.Location = New System.Drawing.Point(6, 73)
		Me.lblPID_KI.Name = "lblPID_KI"
		Me.lblPID_KI.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblPID_KI.Size = New System.Drawing.Size(103, 14)
		Me.lblPID_KI.TabIndex = 175
		Me.lblPID_KI.Text = "Intergral gain"
		'
		'lblPID_KDInfo
		'
		Me.lblPID_KDInfo.Location = New System.Drawing.Point(172, 99)
		Me.lblPID_KDInfo.Name = "lblPID_KDInfo"
		Me.lblPID_KDInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblPID_KDInfo.TabIndex = 171
		Me.lblPID_KDInfo.Text = "PID KD"
		'
		'numPID_KI
		'
		Me.numPID_KI.Location = New System.Drawing.Point(153, 70)
		Me.numPID_KI.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
		Me.numPID_KI.Name = "numPID_KI"
		Me.numPID_KI.Size = New System.Drawing.Size(18, 20)
		Me.numPID_KI.TabIndex = 177
		Me.numPID_KI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblPID_KIInfo
		'
		Me.lblPID_KIInfo.Location = New System.Drawing.Point(172, 73)
		Me.lblPID_KIInfo.Name = "lblPID_KIInfo"
		Me.lblPID_KIInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblPID_KIInfo.TabIndex = 176
		Me.lblPID_KIInfo.Text = "PID KI"
		'
		'txtPID_K
		'
		Me.txtPID_K.Location = New System.Drawing.Point(224, 44)
		Me.txtPID_K.Name = "txtPID_K"
		Me.txtPID_K.Size = New System.Drawing.Size(150, 20)
		Me.txtPID_K.TabIndex = 174
		'
		'lblPID_KVal
		'
		Me.lblPID_KVal.Location = New System.Drawing.Point(112, 47)
		Me.lblPID_KVal.Name = "lblPID_KVal"
		Me.lblPID_KVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblPID_KVal.Size = New System.Drawing.Size(40, 13)
		Me.lblPID_KVal.TabIndex = 173
		Me.lblPID_KVal.Text = "0.0"
		'
		'lblPID_K
		'
		Me.lblPID_K.Location = New System.Drawing.Point(6, 47)
		Me.lblPID_K.Name = "lblPID_K"
		Me.lblPID_K.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lblPID_K.Size = New System.Drawing.Size(103, 14)
		Me.lblPID_K.TabIndex = 170
		Me.lblPID_K.Text = "Proportianal gain"
		'
		'numPID_K
		'
		Me.numPID_K.Location = New System.Drawing.Point(153, 44)
		Me.numPID_K.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
		Me.numPID_K.Name = "numPID_K"
		Me.numPID_K.Size = New System.Drawing.Size(18, 20)
		Me.numPID_K.TabIndex = 172
		Me.numPID_K.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblPID_KInfo
		'
		Me.lblPID_KInfo.Location = New System.Drawing.Point(172, 47)
		Me.lblPID_KInfo.Name = "lblPID_KInfo"
		Me.lblPID_KInfo.Size = New System.Drawing.Size(48, 14)
		Me.lblPID_KInfo.TabIndex = 171
		Me.lblPID_KInfo.Text = "PID K"
		'
		'txtHas_TFR
		'
		Me.txtHas_TFR.Location = New System.Drawing.Point(224, 18)
		Me.txtHas_TFR.Name = "txtHas_TFR"
		Me.txtHas_TFR.Size = New System.Drawing.Size(150, 20)
		Me.txtHas_TFR.TabIndex = 138
		'
		'chbHas_TFR
		'
		Me.chbHas_TFR.AutoSize = True
		Me.chbHas_TFR.Location = New System.Drawing.Point(81, 20)
		Me.chbHas_TFR.Name = "chbHas_TFR"
		Me.chbHas_TFR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.chbHas_TFR.Size = New System.Drawing.Size(69, 17)
		Me.chbHas_TFR.TabIndex = 137
		Me.chbHas_TFR.Text = "Has TFR"
		Me.chbHas_TFR.UseVisualStyleBackColor = True
		'
		'ttpSensor
		'
		Me.ttpSensor.IsBalloon = True
		'
		'cntSensors
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Controls.Add(Me.grpTfr)
		Me.Controls.Add(Me.grpLantrin)
		Me.Controls.Add(Me.grpHTS)
		Me.Controls.Add(Me.grpTgp)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "cntSensors"
		Me.Size = New System.Drawing.Size(1228, 622)
		Me.grpLantrin.ResumeLayout(False)
		Me.grpLantrin.PerformLayout()
		Me.grpHTS.ResumeLayout(False)
		Me.grpHTS.PerformLayout()
		CType(Me.numHTS_PodDrag, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numHTS_PodWeight, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpTgp.ResumeLayout(False)
		Me.grpTgp.PerformLayout()
		CType(Me.numTGP_PodDrag, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTGP_PodWeight, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpTfr.ResumeLayout(False)
		Me.grpTfr.PerformLayout()
		CType(Me.numTFR_GammaCorrMult, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numEVA2_SoftFactor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numEVA2_HardFactor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numEVA2_MedFactor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numEVA1_HardFactor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numEVA1_MedFactor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numEVA1_SoftFactor, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_lookAhead, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numSlowPercent, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_Clearance, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_HardG, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_MedG, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_SoftG, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_MaxRoll, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numEVA_Gain, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_Gain, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_Corner, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numTFR_LimitMX, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numPID_KD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numPID_KI, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.numPID_K, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
