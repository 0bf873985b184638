Partial Class cntAircraft
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grpAirframeLocations = New System.Windows.Forms.GroupBox
        Me.btnPilotEyeLocChange = New System.Windows.Forms.Button
        Me.btnWingTipLocChange = New System.Windows.Forms.Button
        Me.txtPilotEyePos = New System.Windows.Forms.TextBox
        Me.lblPilotEyePos = New System.Windows.Forms.Label
        Me.txtWingTipLocation = New System.Windows.Forms.TextBox
        Me.lblWingTipLocation = New System.Windows.Forms.Label
        Me.lblPilotEyePosZVal = New System.Windows.Forms.Label
        Me.lblPilotEyePosYVal = New System.Windows.Forms.Label
        Me.lblPilotEyePosXVal = New System.Windows.Forms.Label
        Me.lblWingTipLocationZVal = New System.Windows.Forms.Label
        Me.lblWingTipLocationYVal = New System.Windows.Forms.Label
        Me.lblWingTipLocationXVal = New System.Windows.Forms.Label
        Me.grpAcUsing = New System.Windows.Forms.GroupBox
        Me.lblAcUsingThisFileInfo = New System.Windows.Forms.Label
        Me.dgvAcUsing = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpCanopy = New System.Windows.Forms.GroupBox
        Me.lblCanopyMaxSpeed = New System.Windows.Forms.Label
        Me.lblCanopyMaxSpeedInfo = New System.Windows.Forms.Label
        Me.txtCanopyMaxSpeed = New System.Windows.Forms.TextBox
        Me.lblCanopyMaxSpeedVal = New System.Windows.Forms.Label
        Me.numCanopyMaxSpeed = New System.Windows.Forms.NumericUpDown
        Me.lblCanopyCloseRate = New System.Windows.Forms.Label
        Me.lblCanopyCloseRateInfo = New System.Windows.Forms.Label
        Me.lblCanopyOpenRate = New System.Windows.Forms.Label
        Me.lblCanopyOpenRateInfo = New System.Windows.Forms.Label
        Me.txtCanopyCloseRate = New System.Windows.Forms.TextBox
        Me.txtCanopyOpenRate = New System.Windows.Forms.TextBox
        Me.txtCanopyMaxAngle = New System.Windows.Forms.TextBox
        Me.lblCanopyCloseRateVal = New System.Windows.Forms.Label
        Me.numCanopyCloseRate = New System.Windows.Forms.NumericUpDown
        Me.lblCanopyOpenRateVal = New System.Windows.Forms.Label
        Me.numCanopyOpenRate = New System.Windows.Forms.NumericUpDown
        Me.lblCanopyMaxAngleVal = New System.Windows.Forms.Label
        Me.numCanopyMaxAngle = New System.Windows.Forms.NumericUpDown
        Me.lblCanopyMaxAngleInfo = New System.Windows.Forms.Label
        Me.lblCanopyMaxAngle = New System.Windows.Forms.Label
        Me.grpAirframGeneral = New System.Windows.Forms.GroupBox
        Me.chbTypeAC = New System.Windows.Forms.CheckBox
        Me.txtIsComplex = New System.Windows.Forms.TextBox
        Me.txtTypeAC = New System.Windows.Forms.TextBox
        Me.chbIsComplex = New System.Windows.Forms.CheckBox
        Me.cboTypeAC = New System.Windows.Forms.ComboBox
        Me.grpMassAndGeomerticProperties = New System.Windows.Forms.GroupBox
        Me.txtInternalFuel = New System.Windows.Forms.TextBox
        Me.txtRefArea = New System.Windows.Forms.TextBox
        Me.txtEmptyWeight = New System.Windows.Forms.TextBox
        Me.lblEmptyWeightVal = New System.Windows.Forms.Label
        Me.lblInternalFuelVal = New System.Windows.Forms.Label
        Me.lblRefAreaVal = New System.Windows.Forms.Label
        Me.numRefArea = New System.Windows.Forms.NumericUpDown
        Me.lblTotalWeightInfo = New System.Windows.Forms.Label
        Me.lblTotalWeightValue = New System.Windows.Forms.Label
        Me.lblTotalWeight = New System.Windows.Forms.Label
        Me.numInternalFuel = New System.Windows.Forms.NumericUpDown
        Me.lblInternalFuelInfo = New System.Windows.Forms.Label
        Me.lblInternalFuel = New System.Windows.Forms.Label
        Me.lblRefAreaInfo = New System.Windows.Forms.Label
        Me.lblRefArea = New System.Windows.Forms.Label
        Me.numEmptyWeight = New System.Windows.Forms.NumericUpDown
        Me.lblEmptyWeightInfo = New System.Windows.Forms.Label
        Me.lblEmptyWeight = New System.Windows.Forms.Label
        Me.grpPhysicalData = New System.Windows.Forms.GroupBox
        Me.txtTailHeight = New System.Windows.Forms.TextBox
        Me.txtFusRadius = New System.Windows.Forms.TextBox
        Me.txtArea2Span = New System.Windows.Forms.TextBox
        Me.txtSpan = New System.Windows.Forms.TextBox
        Me.txtLength = New System.Windows.Forms.TextBox
        Me.txtCg = New System.Windows.Forms.TextBox
        Me.lblArea2SpanVal = New System.Windows.Forms.Label
        Me.numArea2Span = New System.Windows.Forms.NumericUpDown
        Me.lblArea2Span = New System.Windows.Forms.Label
        Me.lblTailHeightVal = New System.Windows.Forms.Label
        Me.numTailHeight = New System.Windows.Forms.NumericUpDown
        Me.lblFusRadiusVal = New System.Windows.Forms.Label
        Me.numFusRadius = New System.Windows.Forms.NumericUpDown
        Me.lblSpanVal = New System.Windows.Forms.Label
        Me.numSpan = New System.Windows.Forms.NumericUpDown
        Me.lblLengthVal = New System.Windows.Forms.Label
        Me.numLength = New System.Windows.Forms.NumericUpDown
        Me.lblCgVal = New System.Windows.Forms.Label
        Me.numCg = New System.Windows.Forms.NumericUpDown
        Me.lblLengthInfo = New System.Windows.Forms.Label
        Me.lblLength = New System.Windows.Forms.Label
        Me.lblTailHeightInfo = New System.Windows.Forms.Label
        Me.lblTailHeight = New System.Windows.Forms.Label
        Me.lblFusRadiusInfo = New System.Windows.Forms.Label
        Me.lblFusRadius = New System.Windows.Forms.Label
        Me.lblSpanInfo = New System.Windows.Forms.Label
        Me.lblSpan = New System.Windows.Forms.Label
        Me.lblCgInfo = New System.Windows.Forms.Label
        Me.lblCg = New System.Windows.Forms.Label
        Me.grpAoaAndSideslipLimits = New System.Windows.Forms.GroupBox
        Me.txtCornerVcas = New System.Windows.Forms.TextBox
        Me.txtMaxVcas = New System.Windows.Forms.TextBox
        Me.txtMinVcas = New System.Windows.Forms.TextBox
        Me.txtMaxRoll = New System.Windows.Forms.TextBox
        Me.txtMaxG = New System.Windows.Forms.TextBox
        Me.txtBetaMin = New System.Windows.Forms.TextBox
        Me.txtBetaMax = New System.Windows.Forms.TextBox
        Me.txtAoaMin = New System.Windows.Forms.TextBox
        Me.txtAoaMax = New System.Windows.Forms.TextBox
        Me.lblCornerVcasVal = New System.Windows.Forms.Label
        Me.lblMaxVcasVal = New System.Windows.Forms.Label
        Me.lblMinVcasVal = New System.Windows.Forms.Label
        Me.lblMaxRollVal = New System.Windows.Forms.Label
        Me.lblMaxGVal = New System.Windows.Forms.Label
        Me.numMaxG = New System.Windows.Forms.NumericUpDown
        Me.lblBetaMinVal = New System.Windows.Forms.Label
        Me.lblBetaMaxVal = New System.Windows.Forms.Label
        Me.lblAoaMinVal = New System.Windows.Forms.Label
        Me.lblAoaMaxVal = New System.Windows.Forms.Label
        Me.numCornerVcas = New System.Windows.Forms.NumericUpDown
        Me.CornerVcasInfo = New System.Windows.Forms.Label
        Me.lblCornerVcas = New System.Windows.Forms.Label
        Me.numMaxVcas = New System.Windows.Forms.NumericUpDown
        Me.MaxVcasInfo = New System.Windows.Forms.Label
        Me.lblMaxVcas = New System.Windows.Forms.Label
        Me.numMinVcas = New System.Windows.Forms.NumericUpDown
        Me.lblMinVcasInfo = New System.Windows.Forms.Label
        Me.lblMinVcas = New System.Windows.Forms.Label
        Me.numMaxRoll = New System.Windows.Forms.NumericUpDown
        Me.lblMaxRollInfo = New System.Windows.Forms.Label
        Me.lblMaxRoll = New System.Windows.Forms.Label
        Me.lblMaxGInfo = New System.Windows.Forms.Label
        Me.lblMaxG = New System.Windows.Forms.Label
        Me.numBetaMin = New System.Windows.Forms.NumericUpDown
        Me.lblBetaMinInfo = New System.Windows.Forms.Label
        Me.lblBetaMin = New System.Windows.Forms.Label
        Me.numBetaMax = New System.Windows.Forms.NumericUpDown
        Me.lblBetaMaxInfo = New System.Windows.Forms.Label
        Me.lblBetaMax = New System.Windows.Forms.Label
        Me.numAoaMin = New System.Windows.Forms.NumericUpDown
        Me.lblAoaMinInfo = New System.Windows.Forms.Label
        Me.lblAoaMin = New System.Windows.Forms.Label
        Me.numAoaMax = New System.Windows.Forms.NumericUpDown
        Me.lblAoaMaxInfo = New System.Windows.Forms.Label
        Me.lblAoaMax = New System.Windows.Forms.Label
        Me.ttpAircraft = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnView3D = New System.Windows.Forms.Button
        Me.grpMinVcas = New System.Windows.Forms.GroupBox
        Me.lblVcas12 = New System.Windows.Forms.Label
        Me.lblVcas11 = New System.Windows.Forms.Label
        Me.lblVcas10 = New System.Windows.Forms.Label
        Me.lblVcas08 = New System.Windows.Forms.Label
        Me.lblVcas06 = New System.Windows.Forms.Label
        Me.lblVcas09 = New System.Windows.Forms.Label
        Me.grpAirframeLocations.SuspendLayout()
        Me.grpAcUsing.SuspendLayout()
        CType(Me.dgvAcUsing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCanopy.SuspendLayout()
        CType(Me.numCanopyMaxSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCanopyCloseRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCanopyOpenRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCanopyMaxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAirframGeneral.SuspendLayout()
        Me.grpMassAndGeomerticProperties.SuspendLayout()
        CType(Me.numRefArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInternalFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEmptyWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPhysicalData.SuspendLayout()
        CType(Me.numArea2Span, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTailHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFusRadius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAoaAndSideslipLimits.SuspendLayout()
        CType(Me.numMaxG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCornerVcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxVcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinVcas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxRoll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBetaMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBetaMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAoaMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAoaMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMinVcas.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAirframeLocations
        '
        Me.grpAirframeLocations.Controls.Add(Me.btnPilotEyeLocChange)
        Me.grpAirframeLocations.Controls.Add(Me.btnWingTipLocChange)
        Me.grpAirframeLocations.Controls.Add(Me.txtPilotEyePos)
        Me.grpAirframeLocations.Controls.Add(Me.lblPilotEyePos)
        Me.grpAirframeLocations.Controls.Add(Me.txtWingTipLocation)
        Me.grpAirframeLocations.Controls.Add(Me.lblWingTipLocation)
        Me.grpAirframeLocations.Controls.Add(Me.lblPilotEyePosZVal)
        Me.grpAirframeLocations.Controls.Add(Me.lblPilotEyePosYVal)
        Me.grpAirframeLocations.Controls.Add(Me.lblPilotEyePosXVal)
        Me.grpAirframeLocations.Controls.Add(Me.lblWingTipLocationZVal)
        Me.grpAirframeLocations.Controls.Add(Me.lblWingTipLocationYVal)
        Me.grpAirframeLocations.Controls.Add(Me.lblWingTipLocationXVal)
        Me.grpAirframeLocations.ForeColor = System.Drawing.Color.Black
        Me.grpAirframeLocations.Location = New System.Drawing.Point(439, 86)
        Me.grpAirframeLocations.Name = "grpAirframeLocations"
        Me.grpAirframeLocations.Size = New System.Drawing.Size(430, 79)
        Me.grpAirframeLocations.TabIndex = 20
        Me.grpAirframeLocations.TabStop = False
        Me.grpAirframeLocations.Text = "Locations"
        '
        'btnPilotEyeLocChange
        '
        Me.btnPilotEyeLocChange.Location = New System.Drawing.Point(245, 45)
        Me.btnPilotEyeLocChange.Name = "btnPilotEyeLocChange"
        Me.btnPilotEyeLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnPilotEyeLocChange.TabIndex = 127
        Me.btnPilotEyeLocChange.Text = "Change"
        Me.btnPilotEyeLocChange.UseVisualStyleBackColor = True
        '
        'btnWingTipLocChange
        '
        Me.btnWingTipLocChange.Location = New System.Drawing.Point(245, 17)
        Me.btnWingTipLocChange.Name = "btnWingTipLocChange"
        Me.btnWingTipLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnWingTipLocChange.TabIndex = 126
        Me.btnWingTipLocChange.Text = "Change"
        Me.btnWingTipLocChange.UseVisualStyleBackColor = True
        '
        'txtPilotEyePos
        '
        Me.txtPilotEyePos.Location = New System.Drawing.Point(274, 47)
        Me.txtPilotEyePos.Name = "txtPilotEyePos"
        Me.txtPilotEyePos.Size = New System.Drawing.Size(149, 20)
        Me.txtPilotEyePos.TabIndex = 118
        '
        'lblPilotEyePos
        '
        Me.lblPilotEyePos.Location = New System.Drawing.Point(6, 49)
        Me.lblPilotEyePos.Name = "lblPilotEyePos"
        Me.lblPilotEyePos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPilotEyePos.Size = New System.Drawing.Size(106, 14)
        Me.lblPilotEyePos.TabIndex = 111
        Me.lblPilotEyePos.Text = "Pilot Eye Pos X, Y, Z"
        '
        'txtWingTipLocation
        '
        Me.txtWingTipLocation.Location = New System.Drawing.Point(274, 19)
        Me.txtWingTipLocation.Name = "txtWingTipLocation"
        Me.txtWingTipLocation.Size = New System.Drawing.Size(149, 20)
        Me.txtWingTipLocation.TabIndex = 110
        '
        'lblWingTipLocation
        '
        Me.lblWingTipLocation.Location = New System.Drawing.Point(6, 21)
        Me.lblWingTipLocation.Name = "lblWingTipLocation"
        Me.lblWingTipLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblWingTipLocation.Size = New System.Drawing.Size(106, 14)
        Me.lblWingTipLocation.TabIndex = 103
        Me.lblWingTipLocation.Text = "Wing Tip X, Y, Z"
        '
        'lblPilotEyePosZVal
        '
        Me.lblPilotEyePosZVal.Location = New System.Drawing.Point(200, 50)
        Me.lblPilotEyePosZVal.Name = "lblPilotEyePosZVal"
        Me.lblPilotEyePosZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPilotEyePosZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblPilotEyePosZVal.TabIndex = 117
        Me.lblPilotEyePosZVal.Text = "-000.00"
        '
        'lblPilotEyePosYVal
        '
        Me.lblPilotEyePosYVal.Location = New System.Drawing.Point(157, 50)
        Me.lblPilotEyePosYVal.Name = "lblPilotEyePosYVal"
        Me.lblPilotEyePosYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPilotEyePosYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblPilotEyePosYVal.TabIndex = 115
        Me.lblPilotEyePosYVal.Text = "-000.00"
        '
        'lblPilotEyePosXVal
        '
        Me.lblPilotEyePosXVal.Location = New System.Drawing.Point(114, 50)
        Me.lblPilotEyePosXVal.Name = "lblPilotEyePosXVal"
        Me.lblPilotEyePosXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPilotEyePosXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblPilotEyePosXVal.TabIndex = 113
        Me.lblPilotEyePosXVal.Text = "-000.00"
        '
        'lblWingTipLocationZVal
        '
        Me.lblWingTipLocationZVal.Location = New System.Drawing.Point(200, 22)
        Me.lblWingTipLocationZVal.Name = "lblWingTipLocationZVal"
        Me.lblWingTipLocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWingTipLocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblWingTipLocationZVal.TabIndex = 109
        Me.lblWingTipLocationZVal.Text = "-000.00"
        '
        'lblWingTipLocationYVal
        '
        Me.lblWingTipLocationYVal.Location = New System.Drawing.Point(157, 22)
        Me.lblWingTipLocationYVal.Name = "lblWingTipLocationYVal"
        Me.lblWingTipLocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWingTipLocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblWingTipLocationYVal.TabIndex = 107
        Me.lblWingTipLocationYVal.Text = "-000.00"
        '
        'lblWingTipLocationXVal
        '
        Me.lblWingTipLocationXVal.Location = New System.Drawing.Point(114, 22)
        Me.lblWingTipLocationXVal.Name = "lblWingTipLocationXVal"
        Me.lblWingTipLocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWingTipLocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblWingTipLocationXVal.TabIndex = 105
        Me.lblWingTipLocationXVal.Text = "-000.00"
        '
        'grpAcUsing
        '
        Me.grpAcUsing.Controls.Add(Me.lblAcUsingThisFileInfo)
        Me.grpAcUsing.Controls.Add(Me.dgvAcUsing)
        Me.grpAcUsing.ForeColor = System.Drawing.Color.Black
        Me.grpAcUsing.Location = New System.Drawing.Point(874, 3)
        Me.grpAcUsing.Name = "grpAcUsing"
        Me.grpAcUsing.Size = New System.Drawing.Size(333, 186)
        Me.grpAcUsing.TabIndex = 19
        Me.grpAcUsing.TabStop = False
        Me.grpAcUsing.Text = "AC using this file"
        '
        'lblAcUsingThisFileInfo
        '
        Me.lblAcUsingThisFileInfo.AutoSize = True
        Me.lblAcUsingThisFileInfo.Location = New System.Drawing.Point(11, 165)
        Me.lblAcUsingThisFileInfo.Name = "lblAcUsingThisFileInfo"
        Me.lblAcUsingThisFileInfo.Size = New System.Drawing.Size(265, 14)
        Me.lblAcUsingThisFileInfo.TabIndex = 2
        Me.lblAcUsingThisFileInfo.Text = "Double click to see the aircraft values in the database"
        '
        'dgvAcUsing
        '
        Me.dgvAcUsing.AllowUserToAddRows = False
        Me.dgvAcUsing.AllowUserToDeleteRows = False
        Me.dgvAcUsing.AllowUserToResizeColumns = False
        Me.dgvAcUsing.AllowUserToResizeRows = False
        Me.dgvAcUsing.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAcUsing.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42})
        Me.dgvAcUsing.Location = New System.Drawing.Point(7, 16)
        Me.dgvAcUsing.Name = "dgvAcUsing"
        Me.dgvAcUsing.RowHeadersVisible = False
        Me.dgvAcUsing.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvAcUsing.Size = New System.Drawing.Size(318, 146)
        Me.dgvAcUsing.TabIndex = 1
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "AC"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 40
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 120
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "CT"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 40
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "Fuel"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = ""
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 16
        '
        'grpCanopy
        '
        Me.grpCanopy.Controls.Add(Me.lblCanopyMaxSpeed)
        Me.grpCanopy.Controls.Add(Me.lblCanopyMaxSpeedInfo)
        Me.grpCanopy.Controls.Add(Me.txtCanopyMaxSpeed)
        Me.grpCanopy.Controls.Add(Me.lblCanopyMaxSpeedVal)
        Me.grpCanopy.Controls.Add(Me.numCanopyMaxSpeed)
        Me.grpCanopy.Controls.Add(Me.lblCanopyCloseRate)
        Me.grpCanopy.Controls.Add(Me.lblCanopyCloseRateInfo)
        Me.grpCanopy.Controls.Add(Me.lblCanopyOpenRate)
        Me.grpCanopy.Controls.Add(Me.lblCanopyOpenRateInfo)
        Me.grpCanopy.Controls.Add(Me.txtCanopyCloseRate)
        Me.grpCanopy.Controls.Add(Me.txtCanopyOpenRate)
        Me.grpCanopy.Controls.Add(Me.txtCanopyMaxAngle)
        Me.grpCanopy.Controls.Add(Me.lblCanopyCloseRateVal)
        Me.grpCanopy.Controls.Add(Me.numCanopyCloseRate)
        Me.grpCanopy.Controls.Add(Me.lblCanopyOpenRateVal)
        Me.grpCanopy.Controls.Add(Me.numCanopyOpenRate)
        Me.grpCanopy.Controls.Add(Me.lblCanopyMaxAngleVal)
        Me.grpCanopy.Controls.Add(Me.numCanopyMaxAngle)
        Me.grpCanopy.Controls.Add(Me.lblCanopyMaxAngleInfo)
        Me.grpCanopy.Controls.Add(Me.lblCanopyMaxAngle)
        Me.grpCanopy.ForeColor = System.Drawing.Color.Black
        Me.grpCanopy.Location = New System.Drawing.Point(439, 171)
        Me.grpCanopy.Name = "grpCanopy"
        Me.grpCanopy.Size = New System.Drawing.Size(430, 120)
        Me.grpCanopy.TabIndex = 18
        Me.grpCanopy.TabStop = False
        Me.grpCanopy.Text = "Canopy"
        '
        'lblCanopyMaxSpeed
        '
        Me.lblCanopyMaxSpeed.Location = New System.Drawing.Point(6, 95)
        Me.lblCanopyMaxSpeed.Name = "lblCanopyMaxSpeed"
        Me.lblCanopyMaxSpeed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyMaxSpeed.Size = New System.Drawing.Size(116, 14)
        Me.lblCanopyMaxSpeed.TabIndex = 120
        Me.lblCanopyMaxSpeed.Text = "Canopy Max Speed"
        '
        'lblCanopyMaxSpeedInfo
        '
        Me.lblCanopyMaxSpeedInfo.Location = New System.Drawing.Point(186, 95)
        Me.lblCanopyMaxSpeedInfo.Name = "lblCanopyMaxSpeedInfo"
        Me.lblCanopyMaxSpeedInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblCanopyMaxSpeedInfo.TabIndex = 121
        Me.lblCanopyMaxSpeedInfo.Text = "kts"
        '
        'txtCanopyMaxSpeed
        '
        Me.txtCanopyMaxSpeed.Location = New System.Drawing.Point(273, 92)
        Me.txtCanopyMaxSpeed.Name = "txtCanopyMaxSpeed"
        Me.txtCanopyMaxSpeed.Size = New System.Drawing.Size(150, 20)
        Me.txtCanopyMaxSpeed.TabIndex = 119
        '
        'lblCanopyMaxSpeedVal
        '
        Me.lblCanopyMaxSpeedVal.Location = New System.Drawing.Point(126, 95)
        Me.lblCanopyMaxSpeedVal.Name = "lblCanopyMaxSpeedVal"
        Me.lblCanopyMaxSpeedVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyMaxSpeedVal.Size = New System.Drawing.Size(40, 13)
        Me.lblCanopyMaxSpeedVal.TabIndex = 118
        Me.lblCanopyMaxSpeedVal.Text = "0"
        '
        'numCanopyMaxSpeed
        '
        Me.numCanopyMaxSpeed.Location = New System.Drawing.Point(167, 92)
        Me.numCanopyMaxSpeed.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numCanopyMaxSpeed.Name = "numCanopyMaxSpeed"
        Me.numCanopyMaxSpeed.Size = New System.Drawing.Size(18, 20)
        Me.numCanopyMaxSpeed.TabIndex = 117
        Me.numCanopyMaxSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCanopyCloseRate
        '
        Me.lblCanopyCloseRate.Location = New System.Drawing.Point(6, 69)
        Me.lblCanopyCloseRate.Name = "lblCanopyCloseRate"
        Me.lblCanopyCloseRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyCloseRate.Size = New System.Drawing.Size(116, 14)
        Me.lblCanopyCloseRate.TabIndex = 113
        Me.lblCanopyCloseRate.Text = "Canopy Close Rate"
        '
        'lblCanopyCloseRateInfo
        '
        Me.lblCanopyCloseRateInfo.Location = New System.Drawing.Point(186, 69)
        Me.lblCanopyCloseRateInfo.Name = "lblCanopyCloseRateInfo"
        Me.lblCanopyCloseRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblCanopyCloseRateInfo.TabIndex = 116
        Me.lblCanopyCloseRateInfo.Text = "deg/sec"
        '
        'lblCanopyOpenRate
        '
        Me.lblCanopyOpenRate.Location = New System.Drawing.Point(6, 43)
        Me.lblCanopyOpenRate.Name = "lblCanopyOpenRate"
        Me.lblCanopyOpenRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyOpenRate.Size = New System.Drawing.Size(116, 14)
        Me.lblCanopyOpenRate.TabIndex = 112
        Me.lblCanopyOpenRate.Text = "Canopy Open Rate"
        '
        'lblCanopyOpenRateInfo
        '
        Me.lblCanopyOpenRateInfo.Location = New System.Drawing.Point(186, 43)
        Me.lblCanopyOpenRateInfo.Name = "lblCanopyOpenRateInfo"
        Me.lblCanopyOpenRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblCanopyOpenRateInfo.TabIndex = 115
        Me.lblCanopyOpenRateInfo.Text = "deg/sec"
        '
        'txtCanopyCloseRate
        '
        Me.txtCanopyCloseRate.Location = New System.Drawing.Point(273, 66)
        Me.txtCanopyCloseRate.Name = "txtCanopyCloseRate"
        Me.txtCanopyCloseRate.Size = New System.Drawing.Size(150, 20)
        Me.txtCanopyCloseRate.TabIndex = 106
        '
        'txtCanopyOpenRate
        '
        Me.txtCanopyOpenRate.Location = New System.Drawing.Point(273, 40)
        Me.txtCanopyOpenRate.Name = "txtCanopyOpenRate"
        Me.txtCanopyOpenRate.Size = New System.Drawing.Size(150, 20)
        Me.txtCanopyOpenRate.TabIndex = 105
        '
        'txtCanopyMaxAngle
        '
        Me.txtCanopyMaxAngle.Location = New System.Drawing.Point(273, 13)
        Me.txtCanopyMaxAngle.Name = "txtCanopyMaxAngle"
        Me.txtCanopyMaxAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtCanopyMaxAngle.TabIndex = 103
        '
        'lblCanopyCloseRateVal
        '
        Me.lblCanopyCloseRateVal.Location = New System.Drawing.Point(126, 69)
        Me.lblCanopyCloseRateVal.Name = "lblCanopyCloseRateVal"
        Me.lblCanopyCloseRateVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyCloseRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblCanopyCloseRateVal.TabIndex = 56
        Me.lblCanopyCloseRateVal.Text = "0.0"
        '
        'numCanopyCloseRate
        '
        Me.numCanopyCloseRate.Location = New System.Drawing.Point(167, 66)
        Me.numCanopyCloseRate.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numCanopyCloseRate.Name = "numCanopyCloseRate"
        Me.numCanopyCloseRate.Size = New System.Drawing.Size(18, 20)
        Me.numCanopyCloseRate.TabIndex = 55
        Me.numCanopyCloseRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCanopyOpenRateVal
        '
        Me.lblCanopyOpenRateVal.Location = New System.Drawing.Point(126, 43)
        Me.lblCanopyOpenRateVal.Name = "lblCanopyOpenRateVal"
        Me.lblCanopyOpenRateVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyOpenRateVal.Size = New System.Drawing.Size(40, 13)
        Me.lblCanopyOpenRateVal.TabIndex = 53
        Me.lblCanopyOpenRateVal.Text = "0.0"
        '
        'numCanopyOpenRate
        '
        Me.numCanopyOpenRate.Location = New System.Drawing.Point(167, 40)
        Me.numCanopyOpenRate.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numCanopyOpenRate.Name = "numCanopyOpenRate"
        Me.numCanopyOpenRate.Size = New System.Drawing.Size(18, 20)
        Me.numCanopyOpenRate.TabIndex = 52
        Me.numCanopyOpenRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCanopyMaxAngleVal
        '
        Me.lblCanopyMaxAngleVal.Location = New System.Drawing.Point(126, 17)
        Me.lblCanopyMaxAngleVal.Name = "lblCanopyMaxAngleVal"
        Me.lblCanopyMaxAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyMaxAngleVal.Size = New System.Drawing.Size(40, 13)
        Me.lblCanopyMaxAngleVal.TabIndex = 50
        Me.lblCanopyMaxAngleVal.Text = "0"
        '
        'numCanopyMaxAngle
        '
        Me.numCanopyMaxAngle.Location = New System.Drawing.Point(167, 14)
        Me.numCanopyMaxAngle.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numCanopyMaxAngle.Name = "numCanopyMaxAngle"
        Me.numCanopyMaxAngle.Size = New System.Drawing.Size(18, 20)
        Me.numCanopyMaxAngle.TabIndex = 49
        Me.numCanopyMaxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCanopyMaxAngleInfo
        '
        Me.lblCanopyMaxAngleInfo.Location = New System.Drawing.Point(186, 17)
        Me.lblCanopyMaxAngleInfo.Name = "lblCanopyMaxAngleInfo"
        Me.lblCanopyMaxAngleInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblCanopyMaxAngleInfo.TabIndex = 48
        Me.lblCanopyMaxAngleInfo.Text = "deg"
        '
        'lblCanopyMaxAngle
        '
        Me.lblCanopyMaxAngle.AutoSize = True
        Me.lblCanopyMaxAngle.Location = New System.Drawing.Point(24, 16)
        Me.lblCanopyMaxAngle.Name = "lblCanopyMaxAngle"
        Me.lblCanopyMaxAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCanopyMaxAngle.Size = New System.Drawing.Size(98, 14)
        Me.lblCanopyMaxAngle.TabIndex = 47
        Me.lblCanopyMaxAngle.Text = "Canopy Max Angle"
        '
        'grpAirframGeneral
        '
        Me.grpAirframGeneral.Controls.Add(Me.chbTypeAC)
        Me.grpAirframGeneral.Controls.Add(Me.txtIsComplex)
        Me.grpAirframGeneral.Controls.Add(Me.txtTypeAC)
        Me.grpAirframGeneral.Controls.Add(Me.chbIsComplex)
        Me.grpAirframGeneral.Controls.Add(Me.cboTypeAC)
        Me.grpAirframGeneral.ForeColor = System.Drawing.Color.Black
        Me.grpAirframGeneral.Location = New System.Drawing.Point(439, 3)
        Me.grpAirframGeneral.Name = "grpAirframGeneral"
        Me.grpAirframGeneral.Size = New System.Drawing.Size(430, 76)
        Me.grpAirframGeneral.TabIndex = 17
        Me.grpAirframGeneral.TabStop = False
        Me.grpAirframGeneral.Text = "General"
        '
        'chbTypeAC
        '
        Me.chbTypeAC.AutoSize = True
        Me.chbTypeAC.Location = New System.Drawing.Point(16, 21)
        Me.chbTypeAC.Name = "chbTypeAC"
        Me.chbTypeAC.Size = New System.Drawing.Size(67, 17)
        Me.chbTypeAC.TabIndex = 114
        Me.chbTypeAC.Text = "Type AC"
        Me.chbTypeAC.UseVisualStyleBackColor = True
        '
        'txtIsComplex
        '
        Me.txtIsComplex.Location = New System.Drawing.Point(274, 45)
        Me.txtIsComplex.Name = "txtIsComplex"
        Me.txtIsComplex.Size = New System.Drawing.Size(150, 20)
        Me.txtIsComplex.TabIndex = 101
        '
        'txtTypeAC
        '
        Me.txtTypeAC.Location = New System.Drawing.Point(274, 19)
        Me.txtTypeAC.Name = "txtTypeAC"
        Me.txtTypeAC.Size = New System.Drawing.Size(150, 20)
        Me.txtTypeAC.TabIndex = 99
        '
        'chbIsComplex
        '
        Me.chbIsComplex.AutoSize = True
        Me.chbIsComplex.Location = New System.Drawing.Point(16, 47)
        Me.chbIsComplex.Name = "chbIsComplex"
        Me.chbIsComplex.Size = New System.Drawing.Size(125, 17)
        Me.chbIsComplex.TabIndex = 11
        Me.chbIsComplex.Text = "3D Model is Complex"
        Me.chbIsComplex.UseVisualStyleBackColor = True
        '
        'cboTypeAC
        '
        Me.cboTypeAC.FormattingEnabled = True
        Me.cboTypeAC.Items.AddRange(New Object() {"None", "F16A/B", "F16C/D", "F15A/B", "F15C/D", "F15E", "F14A", "F14B/D", "F18A", "F18C/D", "F18E/F", "F4E", "A10"})
        Me.cboTypeAC.Location = New System.Drawing.Point(105, 19)
        Me.cboTypeAC.Name = "cboTypeAC"
        Me.cboTypeAC.Size = New System.Drawing.Size(60, 22)
        Me.cboTypeAC.TabIndex = 6
        '
        'grpMassAndGeomerticProperties
        '
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.txtInternalFuel)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.txtRefArea)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.txtEmptyWeight)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblEmptyWeightVal)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblInternalFuelVal)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblRefAreaVal)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.numRefArea)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblTotalWeightInfo)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblTotalWeightValue)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblTotalWeight)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.numInternalFuel)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblInternalFuelInfo)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblInternalFuel)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblRefAreaInfo)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblRefArea)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.numEmptyWeight)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblEmptyWeightInfo)
        Me.grpMassAndGeomerticProperties.Controls.Add(Me.lblEmptyWeight)
        Me.grpMassAndGeomerticProperties.ForeColor = System.Drawing.Color.Black
        Me.grpMassAndGeomerticProperties.Location = New System.Drawing.Point(3, 3)
        Me.grpMassAndGeomerticProperties.Name = "grpMassAndGeomerticProperties"
        Me.grpMassAndGeomerticProperties.Size = New System.Drawing.Size(430, 132)
        Me.grpMassAndGeomerticProperties.TabIndex = 14
        Me.grpMassAndGeomerticProperties.TabStop = False
        Me.grpMassAndGeomerticProperties.Text = "Mass and Geomertic Properties"
        '
        'txtInternalFuel
        '
        Me.txtInternalFuel.Location = New System.Drawing.Point(270, 72)
        Me.txtInternalFuel.Name = "txtInternalFuel"
        Me.txtInternalFuel.Size = New System.Drawing.Size(150, 20)
        Me.txtInternalFuel.TabIndex = 96
        '
        'txtRefArea
        '
        Me.txtRefArea.Location = New System.Drawing.Point(270, 46)
        Me.txtRefArea.Name = "txtRefArea"
        Me.txtRefArea.Size = New System.Drawing.Size(150, 20)
        Me.txtRefArea.TabIndex = 95
        '
        'txtEmptyWeight
        '
        Me.txtEmptyWeight.Location = New System.Drawing.Point(270, 20)
        Me.txtEmptyWeight.Name = "txtEmptyWeight"
        Me.txtEmptyWeight.Size = New System.Drawing.Size(150, 20)
        Me.txtEmptyWeight.TabIndex = 94
        '
        'lblEmptyWeightVal
        '
        Me.lblEmptyWeightVal.Location = New System.Drawing.Point(90, 23)
        Me.lblEmptyWeightVal.Name = "lblEmptyWeightVal"
        Me.lblEmptyWeightVal.Size = New System.Drawing.Size(74, 14)
        Me.lblEmptyWeightVal.TabIndex = 60
        Me.lblEmptyWeightVal.Text = "0"
        Me.lblEmptyWeightVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInternalFuelVal
        '
        Me.lblInternalFuelVal.Location = New System.Drawing.Point(90, 75)
        Me.lblInternalFuelVal.Name = "lblInternalFuelVal"
        Me.lblInternalFuelVal.Size = New System.Drawing.Size(74, 14)
        Me.lblInternalFuelVal.TabIndex = 59
        Me.lblInternalFuelVal.Text = "0"
        Me.lblInternalFuelVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRefAreaVal
        '
        Me.lblRefAreaVal.Location = New System.Drawing.Point(90, 49)
        Me.lblRefAreaVal.Name = "lblRefAreaVal"
        Me.lblRefAreaVal.Size = New System.Drawing.Size(74, 14)
        Me.lblRefAreaVal.TabIndex = 58
        Me.lblRefAreaVal.Text = "0"
        Me.lblRefAreaVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numRefArea
        '
        Me.numRefArea.Location = New System.Drawing.Point(165, 46)
        Me.numRefArea.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.numRefArea.Name = "numRefArea"
        Me.numRefArea.Size = New System.Drawing.Size(18, 20)
        Me.numRefArea.TabIndex = 57
        Me.numRefArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalWeightInfo
        '
        Me.lblTotalWeightInfo.AutoSize = True
        Me.lblTotalWeightInfo.Location = New System.Drawing.Point(184, 104)
        Me.lblTotalWeightInfo.Name = "lblTotalWeightInfo"
        Me.lblTotalWeightInfo.Size = New System.Drawing.Size(21, 14)
        Me.lblTotalWeightInfo.TabIndex = 15
        Me.lblTotalWeightInfo.Text = "lbs"
        '
        'lblTotalWeightValue
        '
        Me.lblTotalWeightValue.Location = New System.Drawing.Point(90, 104)
        Me.lblTotalWeightValue.Name = "lblTotalWeightValue"
        Me.lblTotalWeightValue.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTotalWeightValue.Size = New System.Drawing.Size(74, 14)
        Me.lblTotalWeightValue.TabIndex = 14
        Me.lblTotalWeightValue.Text = "0"
        '
        'lblTotalWeight
        '
        Me.lblTotalWeight.AutoSize = True
        Me.lblTotalWeight.Location = New System.Drawing.Point(24, 104)
        Me.lblTotalWeight.Name = "lblTotalWeight"
        Me.lblTotalWeight.Size = New System.Drawing.Size(66, 14)
        Me.lblTotalWeight.TabIndex = 13
        Me.lblTotalWeight.Text = "Total Weight"
        '
        'numInternalFuel
        '
        Me.numInternalFuel.Location = New System.Drawing.Point(165, 72)
        Me.numInternalFuel.Maximum = New Decimal(New Integer() {700000, 0, 0, 0})
        Me.numInternalFuel.Name = "numInternalFuel"
        Me.numInternalFuel.Size = New System.Drawing.Size(18, 20)
        Me.numInternalFuel.TabIndex = 12
        Me.numInternalFuel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInternalFuelInfo
        '
        Me.lblInternalFuelInfo.AutoSize = True
        Me.lblInternalFuelInfo.Location = New System.Drawing.Point(184, 75)
        Me.lblInternalFuelInfo.Name = "lblInternalFuelInfo"
        Me.lblInternalFuelInfo.Size = New System.Drawing.Size(21, 14)
        Me.lblInternalFuelInfo.TabIndex = 11
        Me.lblInternalFuelInfo.Text = "lbs"
        '
        'lblInternalFuel
        '
        Me.lblInternalFuel.AutoSize = True
        Me.lblInternalFuel.Location = New System.Drawing.Point(24, 75)
        Me.lblInternalFuel.Name = "lblInternalFuel"
        Me.lblInternalFuel.Size = New System.Drawing.Size(65, 14)
        Me.lblInternalFuel.TabIndex = 10
        Me.lblInternalFuel.Text = "Internal Fuel"
        '
        'lblRefAreaInfo
        '
        Me.lblRefAreaInfo.AutoSize = True
        Me.lblRefAreaInfo.Location = New System.Drawing.Point(184, 49)
        Me.lblRefAreaInfo.Name = "lblRefAreaInfo"
        Me.lblRefAreaInfo.Size = New System.Drawing.Size(35, 14)
        Me.lblRefAreaInfo.TabIndex = 8
        Me.lblRefAreaInfo.Text = "sq. ft."
        '
        'lblRefArea
        '
        Me.lblRefArea.AutoSize = True
        Me.lblRefArea.Location = New System.Drawing.Point(38, 49)
        Me.lblRefArea.Name = "lblRefArea"
        Me.lblRefArea.Size = New System.Drawing.Size(51, 14)
        Me.lblRefArea.TabIndex = 7
        Me.lblRefArea.Text = "Ref Area"
        '
        'numEmptyWeight
        '
        Me.numEmptyWeight.Location = New System.Drawing.Point(165, 20)
        Me.numEmptyWeight.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numEmptyWeight.Name = "numEmptyWeight"
        Me.numEmptyWeight.Size = New System.Drawing.Size(18, 20)
        Me.numEmptyWeight.TabIndex = 6
        Me.numEmptyWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEmptyWeightInfo
        '
        Me.lblEmptyWeightInfo.AutoSize = True
        Me.lblEmptyWeightInfo.Location = New System.Drawing.Point(184, 23)
        Me.lblEmptyWeightInfo.Name = "lblEmptyWeightInfo"
        Me.lblEmptyWeightInfo.Size = New System.Drawing.Size(21, 14)
        Me.lblEmptyWeightInfo.TabIndex = 5
        Me.lblEmptyWeightInfo.Text = "lbs"
        '
        'lblEmptyWeight
        '
        Me.lblEmptyWeight.AutoSize = True
        Me.lblEmptyWeight.Location = New System.Drawing.Point(17, 23)
        Me.lblEmptyWeight.Name = "lblEmptyWeight"
        Me.lblEmptyWeight.Size = New System.Drawing.Size(72, 14)
        Me.lblEmptyWeight.TabIndex = 4
        Me.lblEmptyWeight.Text = "Empty Weight"
        '
        'grpPhysicalData
        '
        Me.grpPhysicalData.Controls.Add(Me.txtTailHeight)
        Me.grpPhysicalData.Controls.Add(Me.txtFusRadius)
        Me.grpPhysicalData.Controls.Add(Me.txtArea2Span)
        Me.grpPhysicalData.Controls.Add(Me.txtSpan)
        Me.grpPhysicalData.Controls.Add(Me.txtLength)
        Me.grpPhysicalData.Controls.Add(Me.txtCg)
        Me.grpPhysicalData.Controls.Add(Me.lblArea2SpanVal)
        Me.grpPhysicalData.Controls.Add(Me.numArea2Span)
        Me.grpPhysicalData.Controls.Add(Me.lblArea2Span)
        Me.grpPhysicalData.Controls.Add(Me.lblTailHeightVal)
        Me.grpPhysicalData.Controls.Add(Me.numTailHeight)
        Me.grpPhysicalData.Controls.Add(Me.lblFusRadiusVal)
        Me.grpPhysicalData.Controls.Add(Me.numFusRadius)
        Me.grpPhysicalData.Controls.Add(Me.lblSpanVal)
        Me.grpPhysicalData.Controls.Add(Me.numSpan)
        Me.grpPhysicalData.Controls.Add(Me.lblLengthVal)
        Me.grpPhysicalData.Controls.Add(Me.numLength)
        Me.grpPhysicalData.Controls.Add(Me.lblCgVal)
        Me.grpPhysicalData.Controls.Add(Me.numCg)
        Me.grpPhysicalData.Controls.Add(Me.lblLengthInfo)
        Me.grpPhysicalData.Controls.Add(Me.lblLength)
        Me.grpPhysicalData.Controls.Add(Me.lblTailHeightInfo)
        Me.grpPhysicalData.Controls.Add(Me.lblTailHeight)
        Me.grpPhysicalData.Controls.Add(Me.lblFusRadiusInfo)
        Me.grpPhysicalData.Controls.Add(Me.lblFusRadius)
        Me.grpPhysicalData.Controls.Add(Me.lblSpanInfo)
        Me.grpPhysicalData.Controls.Add(Me.lblSpan)
        Me.grpPhysicalData.Controls.Add(Me.lblCgInfo)
        Me.grpPhysicalData.Controls.Add(Me.lblCg)
        Me.grpPhysicalData.ForeColor = System.Drawing.Color.Black
        Me.grpPhysicalData.Location = New System.Drawing.Point(3, 141)
        Me.grpPhysicalData.Name = "grpPhysicalData"
        Me.grpPhysicalData.Size = New System.Drawing.Size(430, 189)
        Me.grpPhysicalData.TabIndex = 16
        Me.grpPhysicalData.TabStop = False
        Me.grpPhysicalData.Text = "Physical Data"
        '
        'txtTailHeight
        '
        Me.txtTailHeight.Location = New System.Drawing.Point(270, 153)
        Me.txtTailHeight.Name = "txtTailHeight"
        Me.txtTailHeight.Size = New System.Drawing.Size(150, 20)
        Me.txtTailHeight.TabIndex = 105
        '
        'txtFusRadius
        '
        Me.txtFusRadius.Location = New System.Drawing.Point(270, 127)
        Me.txtFusRadius.Name = "txtFusRadius"
        Me.txtFusRadius.Size = New System.Drawing.Size(150, 20)
        Me.txtFusRadius.TabIndex = 104
        '
        'txtArea2Span
        '
        Me.txtArea2Span.Location = New System.Drawing.Point(270, 101)
        Me.txtArea2Span.Name = "txtArea2Span"
        Me.txtArea2Span.Size = New System.Drawing.Size(150, 20)
        Me.txtArea2Span.TabIndex = 103
        '
        'txtSpan
        '
        Me.txtSpan.Location = New System.Drawing.Point(270, 75)
        Me.txtSpan.Name = "txtSpan"
        Me.txtSpan.Size = New System.Drawing.Size(150, 20)
        Me.txtSpan.TabIndex = 102
        '
        'txtLength
        '
        Me.txtLength.Location = New System.Drawing.Point(270, 49)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.Size = New System.Drawing.Size(150, 20)
        Me.txtLength.TabIndex = 101
        '
        'txtCg
        '
        Me.txtCg.Location = New System.Drawing.Point(270, 23)
        Me.txtCg.Name = "txtCg"
        Me.txtCg.Size = New System.Drawing.Size(150, 20)
        Me.txtCg.TabIndex = 99
        '
        'lblArea2SpanVal
        '
        Me.lblArea2SpanVal.Location = New System.Drawing.Point(81, 104)
        Me.lblArea2SpanVal.Name = "lblArea2SpanVal"
        Me.lblArea2SpanVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblArea2SpanVal.Size = New System.Drawing.Size(40, 13)
        Me.lblArea2SpanVal.TabIndex = 73
        Me.lblArea2SpanVal.Text = "0.0000"
        '
        'numArea2Span
        '
        Me.numArea2Span.Location = New System.Drawing.Point(122, 101)
        Me.numArea2Span.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numArea2Span.Name = "numArea2Span"
        Me.numArea2Span.Size = New System.Drawing.Size(18, 20)
        Me.numArea2Span.TabIndex = 72
        Me.numArea2Span.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblArea2Span
        '
        Me.lblArea2Span.Location = New System.Drawing.Point(7, 103)
        Me.lblArea2Span.Name = "lblArea2Span"
        Me.lblArea2Span.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblArea2Span.Size = New System.Drawing.Size(72, 14)
        Me.lblArea2Span.TabIndex = 70
        Me.lblArea2Span.Text = "Area 2 Span"
        '
        'lblTailHeightVal
        '
        Me.lblTailHeightVal.Location = New System.Drawing.Point(81, 156)
        Me.lblTailHeightVal.Name = "lblTailHeightVal"
        Me.lblTailHeightVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTailHeightVal.Size = New System.Drawing.Size(40, 13)
        Me.lblTailHeightVal.TabIndex = 69
        Me.lblTailHeightVal.Text = "0.0"
        '
        'numTailHeight
        '
        Me.numTailHeight.Location = New System.Drawing.Point(122, 153)
        Me.numTailHeight.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numTailHeight.Name = "numTailHeight"
        Me.numTailHeight.Size = New System.Drawing.Size(18, 20)
        Me.numTailHeight.TabIndex = 68
        Me.numTailHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFusRadiusVal
        '
        Me.lblFusRadiusVal.Location = New System.Drawing.Point(81, 130)
        Me.lblFusRadiusVal.Name = "lblFusRadiusVal"
        Me.lblFusRadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFusRadiusVal.Size = New System.Drawing.Size(40, 13)
        Me.lblFusRadiusVal.TabIndex = 67
        Me.lblFusRadiusVal.Text = "0.0"
        '
        'numFusRadius
        '
        Me.numFusRadius.Location = New System.Drawing.Point(122, 127)
        Me.numFusRadius.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numFusRadius.Name = "numFusRadius"
        Me.numFusRadius.Size = New System.Drawing.Size(18, 20)
        Me.numFusRadius.TabIndex = 66
        Me.numFusRadius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSpanVal
        '
        Me.lblSpanVal.Location = New System.Drawing.Point(81, 78)
        Me.lblSpanVal.Name = "lblSpanVal"
        Me.lblSpanVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpanVal.Size = New System.Drawing.Size(40, 13)
        Me.lblSpanVal.TabIndex = 65
        Me.lblSpanVal.Text = "0.0"
        '
        'numSpan
        '
        Me.numSpan.Location = New System.Drawing.Point(122, 75)
        Me.numSpan.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numSpan.Name = "numSpan"
        Me.numSpan.Size = New System.Drawing.Size(18, 20)
        Me.numSpan.TabIndex = 64
        Me.numSpan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLengthVal
        '
        Me.lblLengthVal.Location = New System.Drawing.Point(81, 52)
        Me.lblLengthVal.Name = "lblLengthVal"
        Me.lblLengthVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLengthVal.Size = New System.Drawing.Size(40, 13)
        Me.lblLengthVal.TabIndex = 63
        Me.lblLengthVal.Text = "0.0"
        '
        'numLength
        '
        Me.numLength.Location = New System.Drawing.Point(122, 49)
        Me.numLength.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numLength.Name = "numLength"
        Me.numLength.Size = New System.Drawing.Size(18, 20)
        Me.numLength.TabIndex = 62
        Me.numLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCgVal
        '
        Me.lblCgVal.Location = New System.Drawing.Point(81, 26)
        Me.lblCgVal.Name = "lblCgVal"
        Me.lblCgVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCgVal.Size = New System.Drawing.Size(40, 13)
        Me.lblCgVal.TabIndex = 61
        Me.lblCgVal.Text = "0.0"
        '
        'numCg
        '
        Me.numCg.Location = New System.Drawing.Point(122, 23)
        Me.numCg.Maximum = New Decimal(New Integer() {1200, 0, 0, 0})
        Me.numCg.Name = "numCg"
        Me.numCg.Size = New System.Drawing.Size(18, 20)
        Me.numCg.TabIndex = 60
        Me.numCg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLengthInfo
        '
        Me.lblLengthInfo.Location = New System.Drawing.Point(141, 52)
        Me.lblLengthInfo.Name = "lblLengthInfo"
        Me.lblLengthInfo.Size = New System.Drawing.Size(113, 14)
        Me.lblLengthInfo.TabIndex = 59
        Me.lblLengthInfo.Text = "feet"
        '
        'lblLength
        '
        Me.lblLength.Location = New System.Drawing.Point(29, 52)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLength.Size = New System.Drawing.Size(50, 14)
        Me.lblLength.TabIndex = 58
        Me.lblLength.Text = "Length"
        '
        'lblTailHeightInfo
        '
        Me.lblTailHeightInfo.Location = New System.Drawing.Point(141, 156)
        Me.lblTailHeightInfo.Name = "lblTailHeightInfo"
        Me.lblTailHeightInfo.Size = New System.Drawing.Size(113, 14)
        Me.lblTailHeightInfo.TabIndex = 56
        Me.lblTailHeightInfo.Text = "feet"
        '
        'lblTailHeight
        '
        Me.lblTailHeight.Location = New System.Drawing.Point(15, 156)
        Me.lblTailHeight.Name = "lblTailHeight"
        Me.lblTailHeight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTailHeight.Size = New System.Drawing.Size(64, 14)
        Me.lblTailHeight.TabIndex = 55
        Me.lblTailHeight.Text = "Tail Height"
        '
        'lblFusRadiusInfo
        '
        Me.lblFusRadiusInfo.Location = New System.Drawing.Point(141, 130)
        Me.lblFusRadiusInfo.Name = "lblFusRadiusInfo"
        Me.lblFusRadiusInfo.Size = New System.Drawing.Size(113, 14)
        Me.lblFusRadiusInfo.TabIndex = 53
        Me.lblFusRadiusInfo.Text = "feet"
        '
        'lblFusRadius
        '
        Me.lblFusRadius.Location = New System.Drawing.Point(15, 130)
        Me.lblFusRadius.Name = "lblFusRadius"
        Me.lblFusRadius.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblFusRadius.Size = New System.Drawing.Size(64, 14)
        Me.lblFusRadius.TabIndex = 52
        Me.lblFusRadius.Text = "Fus Radius"
        '
        'lblSpanInfo
        '
        Me.lblSpanInfo.Location = New System.Drawing.Point(141, 78)
        Me.lblSpanInfo.Name = "lblSpanInfo"
        Me.lblSpanInfo.Size = New System.Drawing.Size(113, 14)
        Me.lblSpanInfo.TabIndex = 50
        Me.lblSpanInfo.Text = "feet"
        '
        'lblSpan
        '
        Me.lblSpan.Location = New System.Drawing.Point(29, 78)
        Me.lblSpan.Name = "lblSpan"
        Me.lblSpan.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpan.Size = New System.Drawing.Size(50, 14)
        Me.lblSpan.TabIndex = 49
        Me.lblSpan.Text = "Span"
        '
        'lblCgInfo
        '
        Me.lblCgInfo.Location = New System.Drawing.Point(141, 26)
        Me.lblCgInfo.Name = "lblCgInfo"
        Me.lblCgInfo.Size = New System.Drawing.Size(113, 14)
        Me.lblCgInfo.TabIndex = 47
        Me.lblCgInfo.Text = "feet from nose of AC"
        '
        'lblCg
        '
        Me.lblCg.Location = New System.Drawing.Point(29, 25)
        Me.lblCg.Name = "lblCg"
        Me.lblCg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCg.Size = New System.Drawing.Size(50, 14)
        Me.lblCg.TabIndex = 46
        Me.lblCg.Text = "CG"
        '
        'grpAoaAndSideslipLimits
        '
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtCornerVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtMaxVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtMinVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtMaxRoll)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtMaxG)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtBetaMin)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtBetaMax)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtAoaMin)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.txtAoaMax)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblCornerVcasVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxVcasVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMinVcasVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxRollVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxGVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numMaxG)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblBetaMinVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblBetaMaxVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblAoaMinVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblAoaMaxVal)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numCornerVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.CornerVcasInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblCornerVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numMaxVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.MaxVcasInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numMinVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMinVcasInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMinVcas)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numMaxRoll)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxRollInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxRoll)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxGInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblMaxG)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numBetaMin)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblBetaMinInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblBetaMin)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numBetaMax)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblBetaMaxInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblBetaMax)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numAoaMin)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblAoaMinInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblAoaMin)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.numAoaMax)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblAoaMaxInfo)
        Me.grpAoaAndSideslipLimits.Controls.Add(Me.lblAoaMax)
        Me.grpAoaAndSideslipLimits.ForeColor = System.Drawing.Color.Black
        Me.grpAoaAndSideslipLimits.Location = New System.Drawing.Point(3, 336)
        Me.grpAoaAndSideslipLimits.Name = "grpAoaAndSideslipLimits"
        Me.grpAoaAndSideslipLimits.Size = New System.Drawing.Size(430, 258)
        Me.grpAoaAndSideslipLimits.TabIndex = 15
        Me.grpAoaAndSideslipLimits.TabStop = False
        Me.grpAoaAndSideslipLimits.Text = "AOA And Sideslip Limits"
        '
        'txtCornerVcas
        '
        Me.txtCornerVcas.Location = New System.Drawing.Point(274, 226)
        Me.txtCornerVcas.Name = "txtCornerVcas"
        Me.txtCornerVcas.Size = New System.Drawing.Size(150, 20)
        Me.txtCornerVcas.TabIndex = 108
        '
        'txtMaxVcas
        '
        Me.txtMaxVcas.Location = New System.Drawing.Point(274, 201)
        Me.txtMaxVcas.Name = "txtMaxVcas"
        Me.txtMaxVcas.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxVcas.TabIndex = 107
        '
        'txtMinVcas
        '
        Me.txtMinVcas.Location = New System.Drawing.Point(274, 176)
        Me.txtMinVcas.Name = "txtMinVcas"
        Me.txtMinVcas.Size = New System.Drawing.Size(150, 20)
        Me.txtMinVcas.TabIndex = 106
        '
        'txtMaxRoll
        '
        Me.txtMaxRoll.Location = New System.Drawing.Point(274, 150)
        Me.txtMaxRoll.Name = "txtMaxRoll"
        Me.txtMaxRoll.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxRoll.TabIndex = 105
        '
        'txtMaxG
        '
        Me.txtMaxG.Location = New System.Drawing.Point(274, 124)
        Me.txtMaxG.Name = "txtMaxG"
        Me.txtMaxG.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxG.TabIndex = 104
        '
        'txtBetaMin
        '
        Me.txtBetaMin.Location = New System.Drawing.Point(274, 98)
        Me.txtBetaMin.Name = "txtBetaMin"
        Me.txtBetaMin.Size = New System.Drawing.Size(150, 20)
        Me.txtBetaMin.TabIndex = 103
        '
        'txtBetaMax
        '
        Me.txtBetaMax.Location = New System.Drawing.Point(274, 71)
        Me.txtBetaMax.Name = "txtBetaMax"
        Me.txtBetaMax.Size = New System.Drawing.Size(150, 20)
        Me.txtBetaMax.TabIndex = 102
        '
        'txtAoaMin
        '
        Me.txtAoaMin.Location = New System.Drawing.Point(274, 45)
        Me.txtAoaMin.Name = "txtAoaMin"
        Me.txtAoaMin.Size = New System.Drawing.Size(150, 20)
        Me.txtAoaMin.TabIndex = 101
        '
        'txtAoaMax
        '
        Me.txtAoaMax.Location = New System.Drawing.Point(274, 19)
        Me.txtAoaMax.Name = "txtAoaMax"
        Me.txtAoaMax.Size = New System.Drawing.Size(150, 20)
        Me.txtAoaMax.TabIndex = 99
        '
        'lblCornerVcasVal
        '
        Me.lblCornerVcasVal.Location = New System.Drawing.Point(81, 230)
        Me.lblCornerVcasVal.Name = "lblCornerVcasVal"
        Me.lblCornerVcasVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCornerVcasVal.Size = New System.Drawing.Size(40, 13)
        Me.lblCornerVcasVal.TabIndex = 55
        Me.lblCornerVcasVal.Text = "0"
        Me.lblCornerVcasVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMaxVcasVal
        '
        Me.lblMaxVcasVal.Location = New System.Drawing.Point(81, 204)
        Me.lblMaxVcasVal.Name = "lblMaxVcasVal"
        Me.lblMaxVcasVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxVcasVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMaxVcasVal.TabIndex = 54
        Me.lblMaxVcasVal.Text = "0"
        Me.lblMaxVcasVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMinVcasVal
        '
        Me.lblMinVcasVal.Location = New System.Drawing.Point(81, 178)
        Me.lblMinVcasVal.Name = "lblMinVcasVal"
        Me.lblMinVcasVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMinVcasVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMinVcasVal.TabIndex = 53
        Me.lblMinVcasVal.Text = "0"
        Me.lblMinVcasVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMaxRollVal
        '
        Me.lblMaxRollVal.Location = New System.Drawing.Point(81, 153)
        Me.lblMaxRollVal.Name = "lblMaxRollVal"
        Me.lblMaxRollVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxRollVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMaxRollVal.TabIndex = 52
        Me.lblMaxRollVal.Text = "0"
        Me.lblMaxRollVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMaxGVal
        '
        Me.lblMaxGVal.Location = New System.Drawing.Point(81, 126)
        Me.lblMaxGVal.Name = "lblMaxGVal"
        Me.lblMaxGVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxGVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMaxGVal.TabIndex = 51
        Me.lblMaxGVal.Text = "0.0"
        Me.lblMaxGVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMaxG
        '
        Me.numMaxG.Location = New System.Drawing.Point(122, 123)
        Me.numMaxG.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numMaxG.Name = "numMaxG"
        Me.numMaxG.Size = New System.Drawing.Size(18, 20)
        Me.numMaxG.TabIndex = 50
        Me.numMaxG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBetaMinVal
        '
        Me.lblBetaMinVal.Location = New System.Drawing.Point(81, 101)
        Me.lblBetaMinVal.Name = "lblBetaMinVal"
        Me.lblBetaMinVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBetaMinVal.Size = New System.Drawing.Size(40, 13)
        Me.lblBetaMinVal.TabIndex = 49
        Me.lblBetaMinVal.Text = "0"
        Me.lblBetaMinVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBetaMaxVal
        '
        Me.lblBetaMaxVal.Location = New System.Drawing.Point(81, 75)
        Me.lblBetaMaxVal.Name = "lblBetaMaxVal"
        Me.lblBetaMaxVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBetaMaxVal.Size = New System.Drawing.Size(40, 13)
        Me.lblBetaMaxVal.TabIndex = 48
        Me.lblBetaMaxVal.Text = "0"
        Me.lblBetaMaxVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAoaMinVal
        '
        Me.lblAoaMinVal.Location = New System.Drawing.Point(81, 48)
        Me.lblAoaMinVal.Name = "lblAoaMinVal"
        Me.lblAoaMinVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAoaMinVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAoaMinVal.TabIndex = 47
        Me.lblAoaMinVal.Text = "0"
        Me.lblAoaMinVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAoaMaxVal
        '
        Me.lblAoaMaxVal.Location = New System.Drawing.Point(81, 22)
        Me.lblAoaMaxVal.Name = "lblAoaMaxVal"
        Me.lblAoaMaxVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAoaMaxVal.Size = New System.Drawing.Size(40, 13)
        Me.lblAoaMaxVal.TabIndex = 46
        Me.lblAoaMaxVal.Text = "0"
        Me.lblAoaMaxVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numCornerVcas
        '
        Me.numCornerVcas.Location = New System.Drawing.Point(122, 227)
        Me.numCornerVcas.Maximum = New Decimal(New Integer() {800, 0, 0, 0})
        Me.numCornerVcas.Name = "numCornerVcas"
        Me.numCornerVcas.Size = New System.Drawing.Size(18, 20)
        Me.numCornerVcas.TabIndex = 42
        Me.numCornerVcas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CornerVcasInfo
        '
        Me.CornerVcasInfo.Location = New System.Drawing.Point(141, 230)
        Me.CornerVcasInfo.Name = "CornerVcasInfo"
        Me.CornerVcasInfo.Size = New System.Drawing.Size(28, 14)
        Me.CornerVcasInfo.TabIndex = 41
        Me.CornerVcasInfo.Text = "kts"
        '
        'lblCornerVcas
        '
        Me.lblCornerVcas.Location = New System.Drawing.Point(10, 230)
        Me.lblCornerVcas.Name = "lblCornerVcas"
        Me.lblCornerVcas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCornerVcas.Size = New System.Drawing.Size(70, 14)
        Me.lblCornerVcas.TabIndex = 40
        Me.lblCornerVcas.Text = "Corner Vcas"
        '
        'numMaxVcas
        '
        Me.numMaxVcas.Location = New System.Drawing.Point(122, 201)
        Me.numMaxVcas.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.numMaxVcas.Name = "numMaxVcas"
        Me.numMaxVcas.Size = New System.Drawing.Size(18, 20)
        Me.numMaxVcas.TabIndex = 39
        Me.numMaxVcas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaxVcasInfo
        '
        Me.MaxVcasInfo.Location = New System.Drawing.Point(141, 204)
        Me.MaxVcasInfo.Name = "MaxVcasInfo"
        Me.MaxVcasInfo.Size = New System.Drawing.Size(28, 14)
        Me.MaxVcasInfo.TabIndex = 38
        Me.MaxVcasInfo.Text = "kts"
        '
        'lblMaxVcas
        '
        Me.lblMaxVcas.Location = New System.Drawing.Point(17, 204)
        Me.lblMaxVcas.Name = "lblMaxVcas"
        Me.lblMaxVcas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMaxVcas.Size = New System.Drawing.Size(63, 14)
        Me.lblMaxVcas.TabIndex = 37
        Me.lblMaxVcas.Text = "Max Vcas"
        '
        'numMinVcas
        '
        Me.numMinVcas.Location = New System.Drawing.Point(122, 175)
        Me.numMinVcas.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numMinVcas.Name = "numMinVcas"
        Me.numMinVcas.Size = New System.Drawing.Size(18, 20)
        Me.numMinVcas.TabIndex = 36
        Me.numMinVcas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numMinVcas.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'lblMinVcasInfo
        '
        Me.lblMinVcasInfo.Location = New System.Drawing.Point(141, 178)
        Me.lblMinVcasInfo.Name = "lblMinVcasInfo"
        Me.lblMinVcasInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblMinVcasInfo.TabIndex = 35
        Me.lblMinVcasInfo.Text = "kts"
        '
        'lblMinVcas
        '
        Me.lblMinVcas.Location = New System.Drawing.Point(25, 178)
        Me.lblMinVcas.Name = "lblMinVcas"
        Me.lblMinVcas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMinVcas.Size = New System.Drawing.Size(55, 14)
        Me.lblMinVcas.TabIndex = 34
        Me.lblMinVcas.Text = "Min Vcas"
        '
        'numMaxRoll
        '
        Me.numMaxRoll.Location = New System.Drawing.Point(122, 149)
        Me.numMaxRoll.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.numMaxRoll.Name = "numMaxRoll"
        Me.numMaxRoll.Size = New System.Drawing.Size(18, 20)
        Me.numMaxRoll.TabIndex = 33
        Me.numMaxRoll.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMaxRollInfo
        '
        Me.lblMaxRollInfo.Location = New System.Drawing.Point(141, 152)
        Me.lblMaxRollInfo.Name = "lblMaxRollInfo"
        Me.lblMaxRollInfo.Size = New System.Drawing.Size(115, 14)
        Me.lblMaxRollInfo.TabIndex = 32
        Me.lblMaxRollInfo.Text = "deg (max Bank???)"
        '
        'lblMaxRoll
        '
        Me.lblMaxRoll.Location = New System.Drawing.Point(30, 152)
        Me.lblMaxRoll.Name = "lblMaxRoll"
        Me.lblMaxRoll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMaxRoll.Size = New System.Drawing.Size(50, 14)
        Me.lblMaxRoll.TabIndex = 31
        Me.lblMaxRoll.Text = "Max Roll"
        '
        'lblMaxGInfo
        '
        Me.lblMaxGInfo.Location = New System.Drawing.Point(141, 126)
        Me.lblMaxGInfo.Name = "lblMaxGInfo"
        Me.lblMaxGInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblMaxGInfo.TabIndex = 29
        Me.lblMaxGInfo.Text = "G"
        '
        'lblMaxG
        '
        Me.lblMaxG.Location = New System.Drawing.Point(30, 126)
        Me.lblMaxG.Name = "lblMaxG"
        Me.lblMaxG.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMaxG.Size = New System.Drawing.Size(50, 14)
        Me.lblMaxG.TabIndex = 28
        Me.lblMaxG.Text = "Max G"
        '
        'numBetaMin
        '
        Me.numBetaMin.Location = New System.Drawing.Point(122, 98)
        Me.numBetaMin.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numBetaMin.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.numBetaMin.Name = "numBetaMin"
        Me.numBetaMin.Size = New System.Drawing.Size(18, 20)
        Me.numBetaMin.TabIndex = 27
        Me.numBetaMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBetaMinInfo
        '
        Me.lblBetaMinInfo.Location = New System.Drawing.Point(141, 100)
        Me.lblBetaMinInfo.Name = "lblBetaMinInfo"
        Me.lblBetaMinInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblBetaMinInfo.TabIndex = 26
        Me.lblBetaMinInfo.Text = "deg"
        '
        'lblBetaMin
        '
        Me.lblBetaMin.Location = New System.Drawing.Point(30, 100)
        Me.lblBetaMin.Name = "lblBetaMin"
        Me.lblBetaMin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblBetaMin.Size = New System.Drawing.Size(50, 14)
        Me.lblBetaMin.TabIndex = 25
        Me.lblBetaMin.Text = "Beta Min"
        '
        'numBetaMax
        '
        Me.numBetaMax.Location = New System.Drawing.Point(122, 71)
        Me.numBetaMax.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numBetaMax.Name = "numBetaMax"
        Me.numBetaMax.Size = New System.Drawing.Size(18, 20)
        Me.numBetaMax.TabIndex = 24
        Me.numBetaMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBetaMaxInfo
        '
        Me.lblBetaMaxInfo.Location = New System.Drawing.Point(141, 74)
        Me.lblBetaMaxInfo.Name = "lblBetaMaxInfo"
        Me.lblBetaMaxInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblBetaMaxInfo.TabIndex = 23
        Me.lblBetaMaxInfo.Text = "deg"
        '
        'lblBetaMax
        '
        Me.lblBetaMax.Location = New System.Drawing.Point(26, 74)
        Me.lblBetaMax.Name = "lblBetaMax"
        Me.lblBetaMax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblBetaMax.Size = New System.Drawing.Size(54, 14)
        Me.lblBetaMax.TabIndex = 22
        Me.lblBetaMax.Text = "Beta Max"
        '
        'numAoaMin
        '
        Me.numAoaMin.Location = New System.Drawing.Point(122, 45)
        Me.numAoaMin.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numAoaMin.Minimum = New Decimal(New Integer() {90, 0, 0, -2147483648})
        Me.numAoaMin.Name = "numAoaMin"
        Me.numAoaMin.Size = New System.Drawing.Size(18, 20)
        Me.numAoaMin.TabIndex = 21
        Me.numAoaMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAoaMinInfo
        '
        Me.lblAoaMinInfo.Location = New System.Drawing.Point(141, 48)
        Me.lblAoaMinInfo.Name = "lblAoaMinInfo"
        Me.lblAoaMinInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblAoaMinInfo.TabIndex = 20
        Me.lblAoaMinInfo.Text = "deg"
        '
        'lblAoaMin
        '
        Me.lblAoaMin.Location = New System.Drawing.Point(26, 48)
        Me.lblAoaMin.Name = "lblAoaMin"
        Me.lblAoaMin.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAoaMin.Size = New System.Drawing.Size(54, 14)
        Me.lblAoaMin.TabIndex = 19
        Me.lblAoaMin.Text = "AOA Min"
        '
        'numAoaMax
        '
        Me.numAoaMax.Location = New System.Drawing.Point(122, 19)
        Me.numAoaMax.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numAoaMax.Name = "numAoaMax"
        Me.numAoaMax.Size = New System.Drawing.Size(18, 20)
        Me.numAoaMax.TabIndex = 18
        Me.numAoaMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAoaMaxInfo
        '
        Me.lblAoaMaxInfo.Location = New System.Drawing.Point(141, 22)
        Me.lblAoaMaxInfo.Name = "lblAoaMaxInfo"
        Me.lblAoaMaxInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblAoaMaxInfo.TabIndex = 17
        Me.lblAoaMaxInfo.Text = "deg"
        '
        'lblAoaMax
        '
        Me.lblAoaMax.Location = New System.Drawing.Point(25, 22)
        Me.lblAoaMax.Name = "lblAoaMax"
        Me.lblAoaMax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAoaMax.Size = New System.Drawing.Size(55, 14)
        Me.lblAoaMax.TabIndex = 16
        Me.lblAoaMax.Text = "AOA Max"
        '
        'ttpAircraft
        '
        Me.ttpAircraft.IsBalloon = True
        '
        'btnView3D
        '
        Me.btnView3D.Location = New System.Drawing.Point(1000, 195)
        Me.btnView3D.Name = "btnView3D"
        Me.btnView3D.Size = New System.Drawing.Size(103, 23)
        Me.btnView3D.TabIndex = 21
        Me.btnView3D.Text = "View 3D Model"
        Me.btnView3D.UseVisualStyleBackColor = True
        '
        'grpMinVcas
        '
        Me.grpMinVcas.Controls.Add(Me.lblVcas09)
        Me.grpMinVcas.Controls.Add(Me.lblVcas12)
        Me.grpMinVcas.Controls.Add(Me.lblVcas11)
        Me.grpMinVcas.Controls.Add(Me.lblVcas10)
        Me.grpMinVcas.Controls.Add(Me.lblVcas08)
        Me.grpMinVcas.Controls.Add(Me.lblVcas06)
        Me.grpMinVcas.ForeColor = System.Drawing.Color.Black
        Me.grpMinVcas.Location = New System.Drawing.Point(439, 336)
        Me.grpMinVcas.Name = "grpMinVcas"
        Me.grpMinVcas.Size = New System.Drawing.Size(200, 248)
        Me.grpMinVcas.TabIndex = 22
        Me.grpMinVcas.TabStop = False
        Me.grpMinVcas.Text = "Minimum VCAS"
        '
        'lblVcas12
        '
        Me.lblVcas12.Location = New System.Drawing.Point(21, 146)
        Me.lblVcas12.Name = "lblVcas12"
        Me.lblVcas12.Size = New System.Drawing.Size(110, 14)
        Me.lblVcas12.TabIndex = 114
        Me.lblVcas12.Text = "min VCAS*1.2"
        '
        'lblVcas11
        '
        Me.lblVcas11.Location = New System.Drawing.Point(21, 121)
        Me.lblVcas11.Name = "lblVcas11"
        Me.lblVcas11.Size = New System.Drawing.Size(110, 14)
        Me.lblVcas11.TabIndex = 113
        Me.lblVcas11.Text = "min VCAS*1.1"
        '
        'lblVcas10
        '
        Me.lblVcas10.Location = New System.Drawing.Point(21, 94)
        Me.lblVcas10.Name = "lblVcas10"
        Me.lblVcas10.Size = New System.Drawing.Size(110, 14)
        Me.lblVcas10.TabIndex = 112
        Me.lblVcas10.Text = "min VCAS*1.0"
        '
        'lblVcas08
        '
        Me.lblVcas08.Location = New System.Drawing.Point(21, 48)
        Me.lblVcas08.Name = "lblVcas08"
        Me.lblVcas08.Size = New System.Drawing.Size(110, 14)
        Me.lblVcas08.TabIndex = 111
        Me.lblVcas08.Text = "min VCAS*0.8"
        '
        'lblVcas06
        '
        Me.lblVcas06.Location = New System.Drawing.Point(21, 25)
        Me.lblVcas06.Name = "lblVcas06"
        Me.lblVcas06.Size = New System.Drawing.Size(110, 14)
        Me.lblVcas06.TabIndex = 110
        Me.lblVcas06.Text = "min VCAS*0.6"
        '
        'lblVcas09
        '
        Me.lblVcas09.Location = New System.Drawing.Point(21, 71)
        Me.lblVcas09.Name = "lblVcas09"
        Me.lblVcas09.Size = New System.Drawing.Size(110, 14)
        Me.lblVcas09.TabIndex = 115
        Me.lblVcas09.Text = "min VCAS*0.9"
        '
        'cntAircraft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpMinVcas)
        Me.Controls.Add(Me.btnView3D)
        Me.Controls.Add(Me.grpAirframeLocations)
        Me.Controls.Add(Me.grpAcUsing)
        Me.Controls.Add(Me.grpCanopy)
        Me.Controls.Add(Me.grpAirframGeneral)
        Me.Controls.Add(Me.grpMassAndGeomerticProperties)
        Me.Controls.Add(Me.grpPhysicalData)
        Me.Controls.Add(Me.grpAoaAndSideslipLimits)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntAircraft"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpAirframeLocations.ResumeLayout(False)
        Me.grpAirframeLocations.PerformLayout()
        Me.grpAcUsing.ResumeLayout(False)
        Me.grpAcUsing.PerformLayout()
        CType(Me.dgvAcUsing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCanopy.ResumeLayout(False)
        Me.grpCanopy.PerformLayout()
        CType(Me.numCanopyMaxSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCanopyCloseRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCanopyOpenRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCanopyMaxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAirframGeneral.ResumeLayout(False)
        Me.grpAirframGeneral.PerformLayout()
        Me.grpMassAndGeomerticProperties.ResumeLayout(False)
        Me.grpMassAndGeomerticProperties.PerformLayout()
        CType(Me.numRefArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInternalFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEmptyWeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPhysicalData.ResumeLayout(False)
        Me.grpPhysicalData.PerformLayout()
        CType(Me.numArea2Span, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTailHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFusRadius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAoaAndSideslipLimits.ResumeLayout(False)
        Me.grpAoaAndSideslipLimits.PerformLayout()
        CType(Me.numMaxG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCornerVcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxVcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinVcas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxRoll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBetaMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBetaMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAoaMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAoaMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMinVcas.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
