Partial Class cntLimiters
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPosGInfo_5 = New System.Windows.Forms.Label
        Me.lblPosGInfo_3 = New System.Windows.Forms.Label
        Me.lblPosGInfo_1 = New System.Windows.Forms.Label
        Me.numPosG_6 = New System.Windows.Forms.NumericUpDown
        Me.lblPosGInfo_6 = New System.Windows.Forms.Label
        Me.numPosG_4 = New System.Windows.Forms.NumericUpDown
        Me.lblPosGInfo_4 = New System.Windows.Forms.Label
        Me.numPosG_2 = New System.Windows.Forms.NumericUpDown
        Me.lblPosGInfo_2 = New System.Windows.Forms.Label
        Me.numNegG_4 = New System.Windows.Forms.NumericUpDown
        Me.lblNegGInfo_4 = New System.Windows.Forms.Label
        Me.numNegG_2 = New System.Windows.Forms.NumericUpDown
        Me.lblNegGInfo_2 = New System.Windows.Forms.Label
        Me.lblCat3AOAInfo = New System.Windows.Forms.Label
        Me.numCat3AOA = New System.Windows.Forms.NumericUpDown
        Me.numCat3MaxG = New System.Windows.Forms.NumericUpDown
        Me.lblCat3MaxGInfo = New System.Windows.Forms.Label
        Me.lblAoaInfo = New System.Windows.Forms.Label
        Me.numAoa = New System.Windows.Forms.NumericUpDown
        Me.btnApply = New System.Windows.Forms.Button
        Me.chbAoa = New System.Windows.Forms.CheckBox
        Me.chbCat3MaxG = New System.Windows.Forms.CheckBox
        Me.chbLowSpeedPitchDown = New System.Windows.Forms.CheckBox
        Me.chbStoresDrag = New System.Windows.Forms.CheckBox
        Me.chbLowSpdOmega = New System.Windows.Forms.CheckBox
        Me.chbCommandType = New System.Windows.Forms.CheckBox
        Me.chbRollDamper = New System.Windows.Forms.CheckBox
        Me.chbPitchYawDamper = New System.Windows.Forms.CheckBox
        Me.chbCat3YawRollRate = New System.Windows.Forms.CheckBox
        Me.chbCat3YawAlpha = New System.Windows.Forms.CheckBox
        Me.chbCat3RollRate = New System.Windows.Forms.CheckBox
        Me.chbCat3AOA = New System.Windows.Forms.CheckBox
        Me.chbCat3CommandType = New System.Windows.Forms.CheckBox
        Me.chbYawRollRate = New System.Windows.Forms.CheckBox
        Me.chbYawAlpha = New System.Windows.Forms.CheckBox
        Me.chbRollRateLim = New System.Windows.Forms.CheckBox
        Me.chbPosG = New System.Windows.Forms.CheckBox
        Me.chbNegG = New System.Windows.Forms.CheckBox
        Me.txtLowSpeedPitchDown_1 = New System.Windows.Forms.TextBox
        Me.cboLimType16 = New System.Windows.Forms.ComboBox
        Me.txtStoresDrag_4 = New System.Windows.Forms.TextBox
        Me.txtStoresDrag_3 = New System.Windows.Forms.TextBox
        Me.txtLowSpdOmega_6 = New System.Windows.Forms.TextBox
        Me.txtLowSpdOmega_5 = New System.Windows.Forms.TextBox
        Me.txtLowSpdOmega_4 = New System.Windows.Forms.TextBox
        Me.txtLowSpdOmega_3 = New System.Windows.Forms.TextBox
        Me.txtRollDamper_6 = New System.Windows.Forms.TextBox
        Me.txtRollDamper_5 = New System.Windows.Forms.TextBox
        Me.txtRollDamper_4 = New System.Windows.Forms.TextBox
        Me.txtRollDamper_3 = New System.Windows.Forms.TextBox
        Me.txtPitchYawDamper_6 = New System.Windows.Forms.TextBox
        Me.txtPitchYawDamper_5 = New System.Windows.Forms.TextBox
        Me.txtPitchYawDamper_4 = New System.Windows.Forms.TextBox
        Me.txtPitchYawDamper_3 = New System.Windows.Forms.TextBox
        Me.txtCat3YawRollRate_4 = New System.Windows.Forms.TextBox
        Me.txtCat3YawRollRate_3 = New System.Windows.Forms.TextBox
        Me.txtCat3YawAlpha_4 = New System.Windows.Forms.TextBox
        Me.txtCat3YawAlpha_3 = New System.Windows.Forms.TextBox
        Me.txtPosG_6 = New System.Windows.Forms.TextBox
        Me.txtPosG_5 = New System.Windows.Forms.TextBox
        Me.txtNegG_4 = New System.Windows.Forms.TextBox
        Me.txtPosG_4 = New System.Windows.Forms.TextBox
        Me.txtRollRate_4 = New System.Windows.Forms.TextBox
        Me.txtYawAlpha_4 = New System.Windows.Forms.TextBox
        Me.txtYawRollRate_4 = New System.Windows.Forms.TextBox
        Me.txtCat3Command_4 = New System.Windows.Forms.TextBox
        Me.txtNegG_3 = New System.Windows.Forms.TextBox
        Me.txtPosG_3 = New System.Windows.Forms.TextBox
        Me.txtRollRate_3 = New System.Windows.Forms.TextBox
        Me.txtYawAlpha_3 = New System.Windows.Forms.TextBox
        Me.txtYawRollRate_3 = New System.Windows.Forms.TextBox
        Me.txtCat3Command_3 = New System.Windows.Forms.TextBox
        Me.txtNegG_2 = New System.Windows.Forms.TextBox
        Me.txtPosG_2 = New System.Windows.Forms.TextBox
        Me.txtRollRate_2 = New System.Windows.Forms.TextBox
        Me.txtYawAlpha_2 = New System.Windows.Forms.TextBox
        Me.txtYawRollRate_2 = New System.Windows.Forms.TextBox
        Me.txtCat3Command_2 = New System.Windows.Forms.TextBox
        Me.txtCat3YawAlpha_2 = New System.Windows.Forms.TextBox
        Me.txtCat3YawRollRate_2 = New System.Windows.Forms.TextBox
        Me.txtPitchYawDamper_2 = New System.Windows.Forms.TextBox
        Me.txtRollDamper_2 = New System.Windows.Forms.TextBox
        Me.txtLowSpdOmega_2 = New System.Windows.Forms.TextBox
        Me.txtStoresDrag_2 = New System.Windows.Forms.TextBox
        Me.txtNegG_1 = New System.Windows.Forms.TextBox
        Me.txtPosG_1 = New System.Windows.Forms.TextBox
        Me.txtRollRate_1 = New System.Windows.Forms.TextBox
        Me.txtYawAlpha_1 = New System.Windows.Forms.TextBox
        Me.txtYawRollRate_1 = New System.Windows.Forms.TextBox
        Me.txtCat3Command_1 = New System.Windows.Forms.TextBox
        Me.txtCat3Aoa_1 = New System.Windows.Forms.TextBox
        Me.txtCat3RollRate_1 = New System.Windows.Forms.TextBox
        Me.txtCat3YawAlpha_1 = New System.Windows.Forms.TextBox
        Me.txtCat3YawRollRate_1 = New System.Windows.Forms.TextBox
        Me.txtPitchYawDamper_1 = New System.Windows.Forms.TextBox
        Me.txtRollDamper_1 = New System.Windows.Forms.TextBox
        Me.txtCommand_1 = New System.Windows.Forms.TextBox
        Me.txtLowSpdOmega_1 = New System.Windows.Forms.TextBox
        Me.txtStoresDrag_1 = New System.Windows.Forms.TextBox
        Me.txtCat3MaxG_1 = New System.Windows.Forms.TextBox
        Me.txtAOA_1 = New System.Windows.Forms.TextBox
        Me.cboLimType18 = New System.Windows.Forms.ComboBox
        Me.cboLimType17 = New System.Windows.Forms.ComboBox
        Me.cboLimType15 = New System.Windows.Forms.ComboBox
        Me.cboLimType14 = New System.Windows.Forms.ComboBox
        Me.cboLimType13 = New System.Windows.Forms.ComboBox
        Me.cboLimType12 = New System.Windows.Forms.ComboBox
        Me.cboLimType11 = New System.Windows.Forms.ComboBox
        Me.cboLimType10 = New System.Windows.Forms.ComboBox
        Me.cboLimType9 = New System.Windows.Forms.ComboBox
        Me.cboLimType8 = New System.Windows.Forms.ComboBox
        Me.cboLimType7 = New System.Windows.Forms.ComboBox
        Me.cboLimType6 = New System.Windows.Forms.ComboBox
        Me.cboLimType5 = New System.Windows.Forms.ComboBox
        Me.cboLimType4 = New System.Windows.Forms.ComboBox
        Me.cboLimType3 = New System.Windows.Forms.ComboBox
        Me.cboLimType2 = New System.Windows.Forms.ComboBox
        Me.cboLimType1 = New System.Windows.Forms.ComboBox
        Me.txtLimiters = New System.Windows.Forms.TextBox
        Me.lblNumLimiters = New System.Windows.Forms.Label
        CType(Me.numPosG_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPosG_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPosG_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNegG_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNegG_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCat3AOA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCat3MaxG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAoa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPosGInfo_5
        '
        Me.lblPosGInfo_5.AutoSize = True
        Me.lblPosGInfo_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosGInfo_5.Location = New System.Drawing.Point(935, 67)
        Me.lblPosGInfo_5.Name = "lblPosGInfo_5"
        Me.lblPosGInfo_5.Size = New System.Drawing.Size(51, 22)
        Me.lblPosGInfo_5.TabIndex = 281
        Me.lblPosGInfo_5.Text = "AOA"
        '
        'lblPosGInfo_3
        '
        Me.lblPosGInfo_3.AutoSize = True
        Me.lblPosGInfo_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosGInfo_3.Location = New System.Drawing.Point(671, 68)
        Me.lblPosGInfo_3.Name = "lblPosGInfo_3"
        Me.lblPosGInfo_3.Size = New System.Drawing.Size(51, 22)
        Me.lblPosGInfo_3.TabIndex = 280
        Me.lblPosGInfo_3.Text = "AOA"
        '
        'lblPosGInfo_1
        '
        Me.lblPosGInfo_1.AutoSize = True
        Me.lblPosGInfo_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosGInfo_1.Location = New System.Drawing.Point(409, 68)
        Me.lblPosGInfo_1.Name = "lblPosGInfo_1"
        Me.lblPosGInfo_1.Size = New System.Drawing.Size(51, 22)
        Me.lblPosGInfo_1.TabIndex = 279
        Me.lblPosGInfo_1.Text = "AOA"
        '
        'numPosG_6
        '
        Me.numPosG_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPosG_6.Location = New System.Drawing.Point(1029, 66)
        Me.numPosG_6.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numPosG_6.Name = "numPosG_6"
        Me.numPosG_6.Size = New System.Drawing.Size(18, 26)
        Me.numPosG_6.TabIndex = 278
        '
        'lblPosGInfo_6
        '
        Me.lblPosGInfo_6.AutoSize = True
        Me.lblPosGInfo_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosGInfo_6.Location = New System.Drawing.Point(1049, 67)
        Me.lblPosGInfo_6.Name = "lblPosGInfo_6"
        Me.lblPosGInfo_6.Size = New System.Drawing.Size(21, 22)
        Me.lblPosGInfo_6.TabIndex = 277
        Me.lblPosGInfo_6.Text = "g"
        '
        'numPosG_4
        '
        Me.numPosG_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPosG_4.Location = New System.Drawing.Point(765, 67)
        Me.numPosG_4.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numPosG_4.Name = "numPosG_4"
        Me.numPosG_4.Size = New System.Drawing.Size(18, 26)
        Me.numPosG_4.TabIndex = 276
        '
        'lblPosGInfo_4
        '
        Me.lblPosGInfo_4.AutoSize = True
        Me.lblPosGInfo_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosGInfo_4.Location = New System.Drawing.Point(785, 68)
        Me.lblPosGInfo_4.Name = "lblPosGInfo_4"
        Me.lblPosGInfo_4.Size = New System.Drawing.Size(21, 22)
        Me.lblPosGInfo_4.TabIndex = 275
        Me.lblPosGInfo_4.Text = "g"
        '
        'numPosG_2
        '
        Me.numPosG_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPosG_2.Location = New System.Drawing.Point(503, 67)
        Me.numPosG_2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numPosG_2.Name = "numPosG_2"
        Me.numPosG_2.Size = New System.Drawing.Size(18, 26)
        Me.numPosG_2.TabIndex = 274
        '
        'lblPosGInfo_2
        '
        Me.lblPosGInfo_2.AutoSize = True
        Me.lblPosGInfo_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPosGInfo_2.Location = New System.Drawing.Point(523, 68)
        Me.lblPosGInfo_2.Name = "lblPosGInfo_2"
        Me.lblPosGInfo_2.Size = New System.Drawing.Size(21, 22)
        Me.lblPosGInfo_2.TabIndex = 273
        Me.lblPosGInfo_2.Text = "g"
        '
        'numNegG_4
        '
        Me.numNegG_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numNegG_4.Location = New System.Drawing.Point(628, 36)
        Me.numNegG_4.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numNegG_4.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numNegG_4.Name = "numNegG_4"
        Me.numNegG_4.Size = New System.Drawing.Size(18, 26)
        Me.numNegG_4.TabIndex = 272
        '
        'lblNegGInfo_4
        '
        Me.lblNegGInfo_4.AutoSize = True
        Me.lblNegGInfo_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNegGInfo_4.Location = New System.Drawing.Point(648, 37)
        Me.lblNegGInfo_4.Name = "lblNegGInfo_4"
        Me.lblNegGInfo_4.Size = New System.Drawing.Size(21, 22)
        Me.lblNegGInfo_4.TabIndex = 271
        Me.lblNegGInfo_4.Text = "g"
        '
        'numNegG_2
        '
        Me.numNegG_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numNegG_2.Location = New System.Drawing.Point(454, 36)
        Me.numNegG_2.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.numNegG_2.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numNegG_2.Name = "numNegG_2"
        Me.numNegG_2.Size = New System.Drawing.Size(18, 26)
        Me.numNegG_2.TabIndex = 270
        '
        'lblNegGInfo_2
        '
        Me.lblNegGInfo_2.AutoSize = True
        Me.lblNegGInfo_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNegGInfo_2.Location = New System.Drawing.Point(474, 37)
        Me.lblNegGInfo_2.Name = "lblNegGInfo_2"
        Me.lblNegGInfo_2.Size = New System.Drawing.Size(21, 22)
        Me.lblNegGInfo_2.TabIndex = 269
        Me.lblNegGInfo_2.Text = "g"
        '
        'lblCat3AOAInfo
        '
        Me.lblCat3AOAInfo.AutoSize = True
        Me.lblCat3AOAInfo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat3AOAInfo.Location = New System.Drawing.Point(388, 227)
        Me.lblCat3AOAInfo.Name = "lblCat3AOAInfo"
        Me.lblCat3AOAInfo.Size = New System.Drawing.Size(43, 22)
        Me.lblCat3AOAInfo.TabIndex = 268
        Me.lblCat3AOAInfo.Text = "deg"
        '
        'numCat3AOA
        '
        Me.numCat3AOA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCat3AOA.Location = New System.Drawing.Point(368, 226)
        Me.numCat3AOA.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numCat3AOA.Name = "numCat3AOA"
        Me.numCat3AOA.Size = New System.Drawing.Size(18, 26)
        Me.numCat3AOA.TabIndex = 267
        '
        'numCat3MaxG
        '
        Me.numCat3MaxG.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCat3MaxG.Location = New System.Drawing.Point(368, 547)
        Me.numCat3MaxG.Name = "numCat3MaxG"
        Me.numCat3MaxG.Size = New System.Drawing.Size(18, 26)
        Me.numCat3MaxG.TabIndex = 266
        '
        'lblCat3MaxGInfo
        '
        Me.lblCat3MaxGInfo.AutoSize = True
        Me.lblCat3MaxGInfo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCat3MaxGInfo.Location = New System.Drawing.Point(388, 548)
        Me.lblCat3MaxGInfo.Name = "lblCat3MaxGInfo"
        Me.lblCat3MaxGInfo.Size = New System.Drawing.Size(21, 22)
        Me.lblCat3MaxGInfo.TabIndex = 265
        Me.lblCat3MaxGInfo.Text = "g"
        '
        'lblAoaInfo
        '
        Me.lblAoaInfo.AutoSize = True
        Me.lblAoaInfo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAoaInfo.Location = New System.Drawing.Point(388, 580)
        Me.lblAoaInfo.Name = "lblAoaInfo"
        Me.lblAoaInfo.Size = New System.Drawing.Size(43, 22)
        Me.lblAoaInfo.TabIndex = 264
        Me.lblAoaInfo.Text = "deg"
        '
        'numAoa
        '
        Me.numAoa.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAoa.Location = New System.Drawing.Point(368, 579)
        Me.numAoa.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAoa.Name = "numAoa"
        Me.numAoa.Size = New System.Drawing.Size(18, 26)
        Me.numAoa.TabIndex = 263
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(241, 6)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(90, 23)
        Me.btnApply.TabIndex = 262
        Me.btnApply.Text = "Apply Limiters"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'chbAoa
        '
        Me.chbAoa.AutoSize = True
        Me.chbAoa.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbAoa.Location = New System.Drawing.Point(7, 579)
        Me.chbAoa.Name = "chbAoa"
        Me.chbAoa.Size = New System.Drawing.Size(102, 26)
        Me.chbAoa.TabIndex = 261
        Me.chbAoa.Text = "18: AOA"
        Me.chbAoa.UseVisualStyleBackColor = True
        '
        'chbCat3MaxG
        '
        Me.chbCat3MaxG.AutoSize = True
        Me.chbCat3MaxG.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbCat3MaxG.Location = New System.Drawing.Point(7, 547)
        Me.chbCat3MaxG.Name = "chbCat3MaxG"
        Me.chbCat3MaxG.Size = New System.Drawing.Size(170, 26)
        Me.chbCat3MaxG.TabIndex = 260
        Me.chbCat3MaxG.Text = "17: CAT3 Max G"
        Me.chbCat3MaxG.UseVisualStyleBackColor = True
        '
        'chbLowSpeedPitchDown
        '
        Me.chbLowSpeedPitchDown.AutoSize = True
        Me.chbLowSpeedPitchDown.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbLowSpeedPitchDown.Location = New System.Drawing.Point(7, 513)
        Me.chbLowSpeedPitchDown.Name = "chbLowSpeedPitchDown"
        Me.chbLowSpeedPitchDown.Size = New System.Drawing.Size(231, 26)
        Me.chbLowSpeedPitchDown.TabIndex = 259
        Me.chbLowSpeedPitchDown.Text = "16: LowSpd Pitch Down"
        Me.chbLowSpeedPitchDown.UseVisualStyleBackColor = True
        '
        'chbStoresDrag
        '
        Me.chbStoresDrag.AutoSize = True
        Me.chbStoresDrag.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbStoresDrag.Location = New System.Drawing.Point(7, 482)
        Me.chbStoresDrag.Name = "chbStoresDrag"
        Me.chbStoresDrag.Size = New System.Drawing.Size(163, 26)
        Me.chbStoresDrag.TabIndex = 258
        Me.chbStoresDrag.Text = "15: Stores Drag"
        Me.chbStoresDrag.UseVisualStyleBackColor = True
        '
        'chbLowSpdOmega
        '
        Me.chbLowSpdOmega.AutoSize = True
        Me.chbLowSpdOmega.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbLowSpdOmega.Location = New System.Drawing.Point(7, 450)
        Me.chbLowSpdOmega.Name = "chbLowSpdOmega"
        Me.chbLowSpdOmega.Size = New System.Drawing.Size(226, 26)
        Me.chbLowSpdOmega.TabIndex = 257
        Me.chbLowSpdOmega.Text = "14: Low Speed Omega"
        Me.chbLowSpdOmega.UseVisualStyleBackColor = True
        '
        'chbCommandType
        '
        Me.chbCommandType.AutoSize = True
        Me.chbCommandType.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbCommandType.Location = New System.Drawing.Point(7, 418)
        Me.chbCommandType.Name = "chbCommandType"
        Me.chbCommandType.Size = New System.Drawing.Size(197, 26)
        Me.chbCommandType.TabIndex = 256
        Me.chbCommandType.Text = "13: Command Type"
        Me.chbCommandType.UseVisualStyleBackColor = True
        '
        'chbRollDamper
        '
        Me.chbRollDamper.AutoSize = True
        Me.chbRollDamper.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbRollDamper.Location = New System.Drawing.Point(8, 386)
        Me.chbRollDamper.Name = "chbRollDamper"
        Me.chbRollDamper.Size = New System.Drawing.Size(167, 26)
        Me.chbRollDamper.TabIndex = 255
        Me.chbRollDamper.Text = "12: Roll Damper"
        Me.chbRollDamper.UseVisualStyleBackColor = True
        '
        'chbPitchYawDamper
        '
        Me.chbPitchYawDamper.AutoSize = True
        Me.chbPitchYawDamper.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbPitchYawDamper.Location = New System.Drawing.Point(7, 354)
        Me.chbPitchYawDamper.Name = "chbPitchYawDamper"
        Me.chbPitchYawDamper.Size = New System.Drawing.Size(216, 26)
        Me.chbPitchYawDamper.TabIndex = 254
        Me.chbPitchYawDamper.Text = "11: Pitch Yaw Damper"
        Me.chbPitchYawDamper.UseVisualStyleBackColor = True
        '
        'chbCat3YawRollRate
        '
        Me.chbCat3YawRollRate.AutoSize = True
        Me.chbCat3YawRollRate.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbCat3YawRollRate.Location = New System.Drawing.Point(7, 322)
        Me.chbCat3YawRollRate.Name = "chbCat3YawRollRate"
        Me.chbCat3YawRollRate.Size = New System.Drawing.Size(234, 26)
        Me.chbCat3YawRollRate.TabIndex = 253
        Me.chbCat3YawRollRate.Text = "10: CAT3 Yaw Roll Rate"
        Me.chbCat3YawRollRate.UseVisualStyleBackColor = True
        '
        'chbCat3YawAlpha
        '
        Me.chbCat3YawAlpha.AutoSize = True
        Me.chbCat3YawAlpha.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbCat3YawAlpha.Location = New System.Drawing.Point(7, 290)
        Me.chbCat3YawAlpha.Name = "chbCat3YawAlpha"
        Me.chbCat3YawAlpha.Size = New System.Drawing.Size(193, 26)
        Me.chbCat3YawAlpha.TabIndex = 252
        Me.chbCat3YawAlpha.Text = "9: CAT3 Yaw Alpha"
        Me.chbCat3YawAlpha.UseVisualStyleBackColor = True
        '
        'chbCat3RollRate
        '
        Me.chbCat3RollRate.AutoSize = True
        Me.chbCat3RollRate.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbCat3RollRate.Location = New System.Drawing.Point(7, 258)
        Me.chbCat3RollRate.Name = "chbCat3RollRate"
        Me.chbCat3RollRate.Size = New System.Drawing.Size(183, 26)
        Me.chbCat3RollRate.TabIndex = 251
        Me.chbCat3RollRate.Text = "8: CAT3 Roll Rate"
        Me.chbCat3RollRate.UseVisualStyleBackColor = True
        '
        'chbCat3AOA
        '
        Me.chbCat3AOA.AutoSize = True
        Me.chbCat3AOA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbCat3AOA.Location = New System.Drawing.Point(7, 226)
        Me.chbCat3AOA.Name = "chbCat3AOA"
        Me.chbCat3AOA.Size = New System.Drawing.Size(146, 26)
        Me.chbCat3AOA.TabIndex = 250
        Me.chbCat3AOA.Text = "7: CAT3 AOA"
        Me.chbCat3AOA.UseVisualStyleBackColor = True
        '
        'chbCat3CommandType
        '
        Me.chbCat3CommandType.AutoSize = True
        Me.chbCat3CommandType.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbCat3CommandType.Location = New System.Drawing.Point(7, 194)
        Me.chbCat3CommandType.Name = "chbCat3CommandType"
        Me.chbCat3CommandType.Size = New System.Drawing.Size(193, 26)
        Me.chbCat3CommandType.TabIndex = 249
        Me.chbCat3CommandType.Text = "6: CAT3 Command"
        Me.chbCat3CommandType.UseVisualStyleBackColor = True
        '
        'chbYawRollRate
        '
        Me.chbYawRollRate.AutoSize = True
        Me.chbYawRollRate.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbYawRollRate.Location = New System.Drawing.Point(7, 162)
        Me.chbYawRollRate.Name = "chbYawRollRate"
        Me.chbYawRollRate.Size = New System.Drawing.Size(168, 26)
        Me.chbYawRollRate.TabIndex = 248
        Me.chbYawRollRate.Text = "5: Yaw Roll Rate"
        Me.chbYawRollRate.UseVisualStyleBackColor = True
        '
        'chbYawAlpha
        '
        Me.chbYawAlpha.AutoSize = True
        Me.chbYawAlpha.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbYawAlpha.Location = New System.Drawing.Point(7, 130)
        Me.chbYawAlpha.Name = "chbYawAlpha"
        Me.chbYawAlpha.Size = New System.Drawing.Size(138, 26)
        Me.chbYawAlpha.TabIndex = 247
        Me.chbYawAlpha.Text = "4: Yaw Alpha"
        Me.chbYawAlpha.UseVisualStyleBackColor = True
        '
        'chbRollRateLim
        '
        Me.chbRollRateLim.AutoSize = True
        Me.chbRollRateLim.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbRollRateLim.Location = New System.Drawing.Point(7, 98)
        Me.chbRollRateLim.Name = "chbRollRateLim"
        Me.chbRollRateLim.Size = New System.Drawing.Size(128, 26)
        Me.chbRollRateLim.TabIndex = 246
        Me.chbRollRateLim.Text = "3: Roll Rate"
        Me.chbRollRateLim.UseVisualStyleBackColor = True
        '
        'chbPosG
        '
        Me.chbPosG.AutoSize = True
        Me.chbPosG.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbPosG.Location = New System.Drawing.Point(7, 66)
        Me.chbPosG.Name = "chbPosG"
        Me.chbPosG.Size = New System.Drawing.Size(171, 26)
        Me.chbPosG.TabIndex = 245
        Me.chbPosG.Text = "2: Pos G (CAT1)"
        Me.chbPosG.UseVisualStyleBackColor = True
        '
        'chbNegG
        '
        Me.chbNegG.AutoSize = True
        Me.chbNegG.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbNegG.Location = New System.Drawing.Point(7, 36)
        Me.chbNegG.Name = "chbNegG"
        Me.chbNegG.Size = New System.Drawing.Size(105, 26)
        Me.chbNegG.TabIndex = 244
        Me.chbNegG.Text = "1: Neg G"
        Me.chbNegG.UseVisualStyleBackColor = True
        '
        'txtLowSpeedPitchDown_1
        '
        Me.txtLowSpeedPitchDown_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowSpeedPitchDown_1.Location = New System.Drawing.Point(327, 514)
        Me.txtLowSpeedPitchDown_1.Name = "txtLowSpeedPitchDown_1"
        Me.txtLowSpeedPitchDown_1.Size = New System.Drawing.Size(80, 26)
        Me.txtLowSpeedPitchDown_1.TabIndex = 243
        '
        'cboLimType16
        '
        Me.cboLimType16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType16.FormattingEnabled = True
        Me.cboLimType16.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType16.Location = New System.Drawing.Point(241, 514)
        Me.cboLimType16.Name = "cboLimType16"
        Me.cboLimType16.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType16.TabIndex = 242
        '
        'txtStoresDrag_4
        '
        Me.txtStoresDrag_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStoresDrag_4.Location = New System.Drawing.Point(585, 482)
        Me.txtStoresDrag_4.Name = "txtStoresDrag_4"
        Me.txtStoresDrag_4.Size = New System.Drawing.Size(80, 26)
        Me.txtStoresDrag_4.TabIndex = 241
        '
        'txtStoresDrag_3
        '
        Me.txtStoresDrag_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStoresDrag_3.Location = New System.Drawing.Point(499, 482)
        Me.txtStoresDrag_3.Name = "txtStoresDrag_3"
        Me.txtStoresDrag_3.Size = New System.Drawing.Size(80, 26)
        Me.txtStoresDrag_3.TabIndex = 240
        '
        'txtLowSpdOmega_6
        '
        Me.txtLowSpdOmega_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowSpdOmega_6.Location = New System.Drawing.Point(757, 450)
        Me.txtLowSpdOmega_6.Name = "txtLowSpdOmega_6"
        Me.txtLowSpdOmega_6.Size = New System.Drawing.Size(80, 26)
        Me.txtLowSpdOmega_6.TabIndex = 239
        '
        'txtLowSpdOmega_5
        '
        Me.txtLowSpdOmega_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowSpdOmega_5.Location = New System.Drawing.Point(671, 450)
        Me.txtLowSpdOmega_5.Name = "txtLowSpdOmega_5"
        Me.txtLowSpdOmega_5.Size = New System.Drawing.Size(80, 26)
        Me.txtLowSpdOmega_5.TabIndex = 238
        '
        'txtLowSpdOmega_4
        '
        Me.txtLowSpdOmega_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowSpdOmega_4.Location = New System.Drawing.Point(585, 450)
        Me.txtLowSpdOmega_4.Name = "txtLowSpdOmega_4"
        Me.txtLowSpdOmega_4.Size = New System.Drawing.Size(80, 26)
        Me.txtLowSpdOmega_4.TabIndex = 237
        '
        'txtLowSpdOmega_3
        '
        Me.txtLowSpdOmega_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowSpdOmega_3.Location = New System.Drawing.Point(499, 450)
        Me.txtLowSpdOmega_3.Name = "txtLowSpdOmega_3"
        Me.txtLowSpdOmega_3.Size = New System.Drawing.Size(80, 26)
        Me.txtLowSpdOmega_3.TabIndex = 236
        '
        'txtRollDamper_6
        '
        Me.txtRollDamper_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollDamper_6.Location = New System.Drawing.Point(757, 386)
        Me.txtRollDamper_6.Name = "txtRollDamper_6"
        Me.txtRollDamper_6.Size = New System.Drawing.Size(80, 26)
        Me.txtRollDamper_6.TabIndex = 235
        '
        'txtRollDamper_5
        '
        Me.txtRollDamper_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollDamper_5.Location = New System.Drawing.Point(671, 386)
        Me.txtRollDamper_5.Name = "txtRollDamper_5"
        Me.txtRollDamper_5.Size = New System.Drawing.Size(80, 26)
        Me.txtRollDamper_5.TabIndex = 234
        '
        'txtRollDamper_4
        '
        Me.txtRollDamper_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollDamper_4.Location = New System.Drawing.Point(585, 386)
        Me.txtRollDamper_4.Name = "txtRollDamper_4"
        Me.txtRollDamper_4.Size = New System.Drawing.Size(80, 26)
        Me.txtRollDamper_4.TabIndex = 233
        '
        'txtRollDamper_3
        '
        Me.txtRollDamper_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollDamper_3.Location = New System.Drawing.Point(499, 386)
        Me.txtRollDamper_3.Name = "txtRollDamper_3"
        Me.txtRollDamper_3.Size = New System.Drawing.Size(80, 26)
        Me.txtRollDamper_3.TabIndex = 232
        '
        'txtPitchYawDamper_6
        '
        Me.txtPitchYawDamper_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPitchYawDamper_6.Location = New System.Drawing.Point(757, 354)
        Me.txtPitchYawDamper_6.Name = "txtPitchYawDamper_6"
        Me.txtPitchYawDamper_6.Size = New System.Drawing.Size(80, 26)
        Me.txtPitchYawDamper_6.TabIndex = 231
        '
        'txtPitchYawDamper_5
        '
        Me.txtPitchYawDamper_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPitchYawDamper_5.Location = New System.Drawing.Point(671, 354)
        Me.txtPitchYawDamper_5.Name = "txtPitchYawDamper_5"
        Me.txtPitchYawDamper_5.Size = New System.Drawing.Size(80, 26)
        Me.txtPitchYawDamper_5.TabIndex = 230
        '
        'txtPitchYawDamper_4
        '
        Me.txtPitchYawDamper_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPitchYawDamper_4.Location = New System.Drawing.Point(585, 354)
        Me.txtPitchYawDamper_4.Name = "txtPitchYawDamper_4"
        Me.txtPitchYawDamper_4.Size = New System.Drawing.Size(80, 26)
        Me.txtPitchYawDamper_4.TabIndex = 229
        '
        'txtPitchYawDamper_3
        '
        Me.txtPitchYawDamper_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPitchYawDamper_3.Location = New System.Drawing.Point(499, 354)
        Me.txtPitchYawDamper_3.Name = "txtPitchYawDamper_3"
        Me.txtPitchYawDamper_3.Size = New System.Drawing.Size(80, 26)
        Me.txtPitchYawDamper_3.TabIndex = 228
        '
        'txtCat3YawRollRate_4
        '
        Me.txtCat3YawRollRate_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawRollRate_4.Location = New System.Drawing.Point(585, 322)
        Me.txtCat3YawRollRate_4.Name = "txtCat3YawRollRate_4"
        Me.txtCat3YawRollRate_4.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawRollRate_4.TabIndex = 227
        '
        'txtCat3YawRollRate_3
        '
        Me.txtCat3YawRollRate_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawRollRate_3.Location = New System.Drawing.Point(499, 322)
        Me.txtCat3YawRollRate_3.Name = "txtCat3YawRollRate_3"
        Me.txtCat3YawRollRate_3.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawRollRate_3.TabIndex = 226
        '
        'txtCat3YawAlpha_4
        '
        Me.txtCat3YawAlpha_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawAlpha_4.Location = New System.Drawing.Point(585, 290)
        Me.txtCat3YawAlpha_4.Name = "txtCat3YawAlpha_4"
        Me.txtCat3YawAlpha_4.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawAlpha_4.TabIndex = 225
        '
        'txtCat3YawAlpha_3
        '
        Me.txtCat3YawAlpha_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawAlpha_3.Location = New System.Drawing.Point(499, 290)
        Me.txtCat3YawAlpha_3.Name = "txtCat3YawAlpha_3"
        Me.txtCat3YawAlpha_3.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawAlpha_3.TabIndex = 224
        '
        'txtPosG_6
        '
        Me.txtPosG_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosG_6.Location = New System.Drawing.Point(988, 66)
        Me.txtPosG_6.Name = "txtPosG_6"
        Me.txtPosG_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPosG_6.Size = New System.Drawing.Size(40, 26)
        Me.txtPosG_6.TabIndex = 223
        '
        'txtPosG_5
        '
        Me.txtPosG_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosG_5.Location = New System.Drawing.Point(853, 66)
        Me.txtPosG_5.Name = "txtPosG_5"
        Me.txtPosG_5.Size = New System.Drawing.Size(80, 26)
        Me.txtPosG_5.TabIndex = 222
        '
        'txtNegG_4
        '
        Me.txtNegG_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNegG_4.Location = New System.Drawing.Point(587, 36)
        Me.txtNegG_4.Name = "txtNegG_4"
        Me.txtNegG_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNegG_4.Size = New System.Drawing.Size(40, 26)
        Me.txtNegG_4.TabIndex = 221
        '
        'txtPosG_4
        '
        Me.txtPosG_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosG_4.Location = New System.Drawing.Point(724, 67)
        Me.txtPosG_4.Name = "txtPosG_4"
        Me.txtPosG_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPosG_4.Size = New System.Drawing.Size(40, 26)
        Me.txtPosG_4.TabIndex = 220
        '
        'txtRollRate_4
        '
        Me.txtRollRate_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollRate_4.Location = New System.Drawing.Point(587, 98)
        Me.txtRollRate_4.Name = "txtRollRate_4"
        Me.txtRollRate_4.Size = New System.Drawing.Size(80, 26)
        Me.txtRollRate_4.TabIndex = 219
        '
        'txtYawAlpha_4
        '
        Me.txtYawAlpha_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawAlpha_4.Location = New System.Drawing.Point(587, 130)
        Me.txtYawAlpha_4.Name = "txtYawAlpha_4"
        Me.txtYawAlpha_4.Size = New System.Drawing.Size(80, 26)
        Me.txtYawAlpha_4.TabIndex = 218
        '
        'txtYawRollRate_4
        '
        Me.txtYawRollRate_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawRollRate_4.Location = New System.Drawing.Point(587, 162)
        Me.txtYawRollRate_4.Name = "txtYawRollRate_4"
        Me.txtYawRollRate_4.Size = New System.Drawing.Size(80, 26)
        Me.txtYawRollRate_4.TabIndex = 217
        '
        'txtCat3Command_4
        '
        Me.txtCat3Command_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3Command_4.Location = New System.Drawing.Point(587, 194)
        Me.txtCat3Command_4.Name = "txtCat3Command_4"
        Me.txtCat3Command_4.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3Command_4.TabIndex = 216
        '
        'txtNegG_3
        '
        Me.txtNegG_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNegG_3.Location = New System.Drawing.Point(501, 36)
        Me.txtNegG_3.Name = "txtNegG_3"
        Me.txtNegG_3.Size = New System.Drawing.Size(80, 26)
        Me.txtNegG_3.TabIndex = 215
        '
        'txtPosG_3
        '
        Me.txtPosG_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosG_3.Location = New System.Drawing.Point(589, 66)
        Me.txtPosG_3.Name = "txtPosG_3"
        Me.txtPosG_3.Size = New System.Drawing.Size(80, 26)
        Me.txtPosG_3.TabIndex = 214
        '
        'txtRollRate_3
        '
        Me.txtRollRate_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollRate_3.Location = New System.Drawing.Point(501, 98)
        Me.txtRollRate_3.Name = "txtRollRate_3"
        Me.txtRollRate_3.Size = New System.Drawing.Size(80, 26)
        Me.txtRollRate_3.TabIndex = 213
        '
        'txtYawAlpha_3
        '
        Me.txtYawAlpha_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawAlpha_3.Location = New System.Drawing.Point(501, 130)
        Me.txtYawAlpha_3.Name = "txtYawAlpha_3"
        Me.txtYawAlpha_3.Size = New System.Drawing.Size(80, 26)
        Me.txtYawAlpha_3.TabIndex = 212
        '
        'txtYawRollRate_3
        '
        Me.txtYawRollRate_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawRollRate_3.Location = New System.Drawing.Point(501, 162)
        Me.txtYawRollRate_3.Name = "txtYawRollRate_3"
        Me.txtYawRollRate_3.Size = New System.Drawing.Size(80, 26)
        Me.txtYawRollRate_3.TabIndex = 211
        '
        'txtCat3Command_3
        '
        Me.txtCat3Command_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3Command_3.Location = New System.Drawing.Point(501, 194)
        Me.txtCat3Command_3.Name = "txtCat3Command_3"
        Me.txtCat3Command_3.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3Command_3.TabIndex = 210
        '
        'txtNegG_2
        '
        Me.txtNegG_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNegG_2.Location = New System.Drawing.Point(413, 36)
        Me.txtNegG_2.Name = "txtNegG_2"
        Me.txtNegG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNegG_2.Size = New System.Drawing.Size(40, 26)
        Me.txtNegG_2.TabIndex = 209
        '
        'txtPosG_2
        '
        Me.txtPosG_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosG_2.Location = New System.Drawing.Point(462, 67)
        Me.txtPosG_2.Name = "txtPosG_2"
        Me.txtPosG_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPosG_2.Size = New System.Drawing.Size(40, 26)
        Me.txtPosG_2.TabIndex = 208
        '
        'txtRollRate_2
        '
        Me.txtRollRate_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollRate_2.Location = New System.Drawing.Point(413, 98)
        Me.txtRollRate_2.Name = "txtRollRate_2"
        Me.txtRollRate_2.Size = New System.Drawing.Size(80, 26)
        Me.txtRollRate_2.TabIndex = 207
        '
        'txtYawAlpha_2
        '
        Me.txtYawAlpha_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawAlpha_2.Location = New System.Drawing.Point(413, 130)
        Me.txtYawAlpha_2.Name = "txtYawAlpha_2"
        Me.txtYawAlpha_2.Size = New System.Drawing.Size(80, 26)
        Me.txtYawAlpha_2.TabIndex = 206
        '
        'txtYawRollRate_2
        '
        Me.txtYawRollRate_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawRollRate_2.Location = New System.Drawing.Point(413, 162)
        Me.txtYawRollRate_2.Name = "txtYawRollRate_2"
        Me.txtYawRollRate_2.Size = New System.Drawing.Size(80, 26)
        Me.txtYawRollRate_2.TabIndex = 205
        '
        'txtCat3Command_2
        '
        Me.txtCat3Command_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3Command_2.Location = New System.Drawing.Point(413, 194)
        Me.txtCat3Command_2.Name = "txtCat3Command_2"
        Me.txtCat3Command_2.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3Command_2.TabIndex = 204
        '
        'txtCat3YawAlpha_2
        '
        Me.txtCat3YawAlpha_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawAlpha_2.Location = New System.Drawing.Point(413, 290)
        Me.txtCat3YawAlpha_2.Name = "txtCat3YawAlpha_2"
        Me.txtCat3YawAlpha_2.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawAlpha_2.TabIndex = 203
        '
        'txtCat3YawRollRate_2
        '
        Me.txtCat3YawRollRate_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawRollRate_2.Location = New System.Drawing.Point(413, 322)
        Me.txtCat3YawRollRate_2.Name = "txtCat3YawRollRate_2"
        Me.txtCat3YawRollRate_2.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawRollRate_2.TabIndex = 202
        '
        'txtPitchYawDamper_2
        '
        Me.txtPitchYawDamper_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPitchYawDamper_2.Location = New System.Drawing.Point(413, 354)
        Me.txtPitchYawDamper_2.Name = "txtPitchYawDamper_2"
        Me.txtPitchYawDamper_2.Size = New System.Drawing.Size(80, 26)
        Me.txtPitchYawDamper_2.TabIndex = 201
        '
        'txtRollDamper_2
        '
        Me.txtRollDamper_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollDamper_2.Location = New System.Drawing.Point(413, 386)
        Me.txtRollDamper_2.Name = "txtRollDamper_2"
        Me.txtRollDamper_2.Size = New System.Drawing.Size(80, 26)
        Me.txtRollDamper_2.TabIndex = 200
        '
        'txtLowSpdOmega_2
        '
        Me.txtLowSpdOmega_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowSpdOmega_2.Location = New System.Drawing.Point(413, 450)
        Me.txtLowSpdOmega_2.Name = "txtLowSpdOmega_2"
        Me.txtLowSpdOmega_2.Size = New System.Drawing.Size(80, 26)
        Me.txtLowSpdOmega_2.TabIndex = 199
        '
        'txtStoresDrag_2
        '
        Me.txtStoresDrag_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStoresDrag_2.Location = New System.Drawing.Point(413, 482)
        Me.txtStoresDrag_2.Name = "txtStoresDrag_2"
        Me.txtStoresDrag_2.Size = New System.Drawing.Size(80, 26)
        Me.txtStoresDrag_2.TabIndex = 198
        '
        'txtNegG_1
        '
        Me.txtNegG_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNegG_1.Location = New System.Drawing.Point(327, 36)
        Me.txtNegG_1.Name = "txtNegG_1"
        Me.txtNegG_1.Size = New System.Drawing.Size(80, 26)
        Me.txtNegG_1.TabIndex = 197
        '
        'txtPosG_1
        '
        Me.txtPosG_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosG_1.Location = New System.Drawing.Point(327, 66)
        Me.txtPosG_1.Name = "txtPosG_1"
        Me.txtPosG_1.Size = New System.Drawing.Size(80, 26)
        Me.txtPosG_1.TabIndex = 196
        '
        'txtRollRate_1
        '
        Me.txtRollRate_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollRate_1.Location = New System.Drawing.Point(327, 98)
        Me.txtRollRate_1.Name = "txtRollRate_1"
        Me.txtRollRate_1.Size = New System.Drawing.Size(80, 26)
        Me.txtRollRate_1.TabIndex = 195
        '
        'txtYawAlpha_1
        '
        Me.txtYawAlpha_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawAlpha_1.Location = New System.Drawing.Point(327, 130)
        Me.txtYawAlpha_1.Name = "txtYawAlpha_1"
        Me.txtYawAlpha_1.Size = New System.Drawing.Size(80, 26)
        Me.txtYawAlpha_1.TabIndex = 194
        '
        'txtYawRollRate_1
        '
        Me.txtYawRollRate_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYawRollRate_1.Location = New System.Drawing.Point(327, 162)
        Me.txtYawRollRate_1.Name = "txtYawRollRate_1"
        Me.txtYawRollRate_1.Size = New System.Drawing.Size(80, 26)
        Me.txtYawRollRate_1.TabIndex = 193
        '
        'txtCat3Command_1
        '
        Me.txtCat3Command_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3Command_1.Location = New System.Drawing.Point(327, 194)
        Me.txtCat3Command_1.Name = "txtCat3Command_1"
        Me.txtCat3Command_1.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3Command_1.TabIndex = 192
        '
        'txtCat3Aoa_1
        '
        Me.txtCat3Aoa_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3Aoa_1.Location = New System.Drawing.Point(327, 226)
        Me.txtCat3Aoa_1.Name = "txtCat3Aoa_1"
        Me.txtCat3Aoa_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCat3Aoa_1.Size = New System.Drawing.Size(40, 26)
        Me.txtCat3Aoa_1.TabIndex = 191
        '
        'txtCat3RollRate_1
        '
        Me.txtCat3RollRate_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3RollRate_1.Location = New System.Drawing.Point(327, 258)
        Me.txtCat3RollRate_1.Name = "txtCat3RollRate_1"
        Me.txtCat3RollRate_1.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3RollRate_1.TabIndex = 190
        '
        'txtCat3YawAlpha_1
        '
        Me.txtCat3YawAlpha_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawAlpha_1.Location = New System.Drawing.Point(327, 290)
        Me.txtCat3YawAlpha_1.Name = "txtCat3YawAlpha_1"
        Me.txtCat3YawAlpha_1.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawAlpha_1.TabIndex = 189
        '
        'txtCat3YawRollRate_1
        '
        Me.txtCat3YawRollRate_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3YawRollRate_1.Location = New System.Drawing.Point(327, 322)
        Me.txtCat3YawRollRate_1.Name = "txtCat3YawRollRate_1"
        Me.txtCat3YawRollRate_1.Size = New System.Drawing.Size(80, 26)
        Me.txtCat3YawRollRate_1.TabIndex = 188
        '
        'txtPitchYawDamper_1
        '
        Me.txtPitchYawDamper_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPitchYawDamper_1.Location = New System.Drawing.Point(327, 354)
        Me.txtPitchYawDamper_1.Name = "txtPitchYawDamper_1"
        Me.txtPitchYawDamper_1.Size = New System.Drawing.Size(80, 26)
        Me.txtPitchYawDamper_1.TabIndex = 187
        '
        'txtRollDamper_1
        '
        Me.txtRollDamper_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRollDamper_1.Location = New System.Drawing.Point(327, 386)
        Me.txtRollDamper_1.Name = "txtRollDamper_1"
        Me.txtRollDamper_1.Size = New System.Drawing.Size(80, 26)
        Me.txtRollDamper_1.TabIndex = 186
        '
        'txtCommand_1
        '
        Me.txtCommand_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommand_1.Location = New System.Drawing.Point(327, 418)
        Me.txtCommand_1.Name = "txtCommand_1"
        Me.txtCommand_1.Size = New System.Drawing.Size(80, 26)
        Me.txtCommand_1.TabIndex = 185
        '
        'txtLowSpdOmega_1
        '
        Me.txtLowSpdOmega_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowSpdOmega_1.Location = New System.Drawing.Point(327, 450)
        Me.txtLowSpdOmega_1.Name = "txtLowSpdOmega_1"
        Me.txtLowSpdOmega_1.Size = New System.Drawing.Size(80, 26)
        Me.txtLowSpdOmega_1.TabIndex = 184
        '
        'txtStoresDrag_1
        '
        Me.txtStoresDrag_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStoresDrag_1.Location = New System.Drawing.Point(327, 482)
        Me.txtStoresDrag_1.Name = "txtStoresDrag_1"
        Me.txtStoresDrag_1.Size = New System.Drawing.Size(80, 26)
        Me.txtStoresDrag_1.TabIndex = 183
        '
        'txtCat3MaxG_1
        '
        Me.txtCat3MaxG_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCat3MaxG_1.Location = New System.Drawing.Point(327, 547)
        Me.txtCat3MaxG_1.Name = "txtCat3MaxG_1"
        Me.txtCat3MaxG_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCat3MaxG_1.Size = New System.Drawing.Size(40, 26)
        Me.txtCat3MaxG_1.TabIndex = 182
        '
        'txtAOA_1
        '
        Me.txtAOA_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAOA_1.Location = New System.Drawing.Point(327, 579)
        Me.txtAOA_1.Name = "txtAOA_1"
        Me.txtAOA_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAOA_1.Size = New System.Drawing.Size(40, 26)
        Me.txtAOA_1.TabIndex = 181
        '
        'cboLimType18
        '
        Me.cboLimType18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType18.FormattingEnabled = True
        Me.cboLimType18.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType18.Location = New System.Drawing.Point(241, 579)
        Me.cboLimType18.Name = "cboLimType18"
        Me.cboLimType18.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType18.TabIndex = 180
        '
        'cboLimType17
        '
        Me.cboLimType17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType17.FormattingEnabled = True
        Me.cboLimType17.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType17.Location = New System.Drawing.Point(241, 547)
        Me.cboLimType17.Name = "cboLimType17"
        Me.cboLimType17.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType17.TabIndex = 179
        '
        'cboLimType15
        '
        Me.cboLimType15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType15.FormattingEnabled = True
        Me.cboLimType15.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType15.Location = New System.Drawing.Point(241, 482)
        Me.cboLimType15.Name = "cboLimType15"
        Me.cboLimType15.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType15.TabIndex = 178
        '
        'cboLimType14
        '
        Me.cboLimType14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType14.FormattingEnabled = True
        Me.cboLimType14.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType14.Location = New System.Drawing.Point(241, 450)
        Me.cboLimType14.Name = "cboLimType14"
        Me.cboLimType14.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType14.TabIndex = 177
        '
        'cboLimType13
        '
        Me.cboLimType13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType13.FormattingEnabled = True
        Me.cboLimType13.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType13.Location = New System.Drawing.Point(241, 418)
        Me.cboLimType13.Name = "cboLimType13"
        Me.cboLimType13.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType13.TabIndex = 176
        '
        'cboLimType12
        '
        Me.cboLimType12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType12.FormattingEnabled = True
        Me.cboLimType12.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType12.Location = New System.Drawing.Point(241, 386)
        Me.cboLimType12.Name = "cboLimType12"
        Me.cboLimType12.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType12.TabIndex = 175
        '
        'cboLimType11
        '
        Me.cboLimType11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType11.FormattingEnabled = True
        Me.cboLimType11.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType11.Location = New System.Drawing.Point(241, 354)
        Me.cboLimType11.Name = "cboLimType11"
        Me.cboLimType11.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType11.TabIndex = 174
        '
        'cboLimType10
        '
        Me.cboLimType10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType10.FormattingEnabled = True
        Me.cboLimType10.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType10.Location = New System.Drawing.Point(241, 322)
        Me.cboLimType10.Name = "cboLimType10"
        Me.cboLimType10.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType10.TabIndex = 173
        '
        'cboLimType9
        '
        Me.cboLimType9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType9.FormattingEnabled = True
        Me.cboLimType9.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType9.Location = New System.Drawing.Point(241, 290)
        Me.cboLimType9.Name = "cboLimType9"
        Me.cboLimType9.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType9.TabIndex = 172
        '
        'cboLimType8
        '
        Me.cboLimType8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType8.FormattingEnabled = True
        Me.cboLimType8.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType8.Location = New System.Drawing.Point(241, 258)
        Me.cboLimType8.Name = "cboLimType8"
        Me.cboLimType8.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType8.TabIndex = 171
        '
        'cboLimType7
        '
        Me.cboLimType7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType7.FormattingEnabled = True
        Me.cboLimType7.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType7.Location = New System.Drawing.Point(241, 226)
        Me.cboLimType7.Name = "cboLimType7"
        Me.cboLimType7.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType7.TabIndex = 170
        '
        'cboLimType6
        '
        Me.cboLimType6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType6.FormattingEnabled = True
        Me.cboLimType6.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType6.Location = New System.Drawing.Point(241, 194)
        Me.cboLimType6.Name = "cboLimType6"
        Me.cboLimType6.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType6.TabIndex = 169
        '
        'cboLimType5
        '
        Me.cboLimType5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType5.FormattingEnabled = True
        Me.cboLimType5.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType5.Location = New System.Drawing.Point(241, 162)
        Me.cboLimType5.Name = "cboLimType5"
        Me.cboLimType5.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType5.TabIndex = 168
        '
        'cboLimType4
        '
        Me.cboLimType4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType4.FormattingEnabled = True
        Me.cboLimType4.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType4.Location = New System.Drawing.Point(241, 130)
        Me.cboLimType4.Name = "cboLimType4"
        Me.cboLimType4.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType4.TabIndex = 167
        '
        'cboLimType3
        '
        Me.cboLimType3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType3.FormattingEnabled = True
        Me.cboLimType3.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType3.Location = New System.Drawing.Point(241, 98)
        Me.cboLimType3.Name = "cboLimType3"
        Me.cboLimType3.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType3.TabIndex = 166
        '
        'cboLimType2
        '
        Me.cboLimType2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType2.FormattingEnabled = True
        Me.cboLimType2.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType2.Location = New System.Drawing.Point(241, 66)
        Me.cboLimType2.Name = "cboLimType2"
        Me.cboLimType2.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType2.TabIndex = 165
        '
        'cboLimType1
        '
        Me.cboLimType1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLimType1.FormattingEnabled = True
        Me.cboLimType1.Items.AddRange(New Object() {"Line", "Value", "Percent", "ThreePt", "MinMax"})
        Me.cboLimType1.Location = New System.Drawing.Point(241, 36)
        Me.cboLimType1.Name = "cboLimType1"
        Me.cboLimType1.Size = New System.Drawing.Size(80, 26)
        Me.cboLimType1.TabIndex = 164
        '
        'txtLimiters
        '
        Me.txtLimiters.Enabled = False
        Me.txtLimiters.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLimiters.Location = New System.Drawing.Point(86, 6)
        Me.txtLimiters.Name = "txtLimiters"
        Me.txtLimiters.Size = New System.Drawing.Size(43, 29)
        Me.txtLimiters.TabIndex = 163
        '
        'lblNumLimiters
        '
        Me.lblNumLimiters.AutoSize = True
        Me.lblNumLimiters.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumLimiters.Location = New System.Drawing.Point(3, 9)
        Me.lblNumLimiters.Name = "lblNumLimiters"
        Me.lblNumLimiters.Size = New System.Drawing.Size(77, 22)
        Me.lblNumLimiters.TabIndex = 162
        Me.lblNumLimiters.Text = "Limiters"
        '
        'cntLimiters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.lblPosGInfo_5)
        Me.Controls.Add(Me.lblPosGInfo_3)
        Me.Controls.Add(Me.lblPosGInfo_1)
        Me.Controls.Add(Me.numPosG_6)
        Me.Controls.Add(Me.lblPosGInfo_6)
        Me.Controls.Add(Me.numPosG_4)
        Me.Controls.Add(Me.lblPosGInfo_4)
        Me.Controls.Add(Me.numPosG_2)
        Me.Controls.Add(Me.lblPosGInfo_2)
        Me.Controls.Add(Me.numNegG_4)
        Me.Controls.Add(Me.lblNegGInfo_4)
        Me.Controls.Add(Me.numNegG_2)
        Me.Controls.Add(Me.lblNegGInfo_2)
        Me.Controls.Add(Me.lblCat3AOAInfo)
        Me.Controls.Add(Me.numCat3AOA)
        Me.Controls.Add(Me.numCat3MaxG)
        Me.Controls.Add(Me.lblCat3MaxGInfo)
        Me.Controls.Add(Me.lblAoaInfo)
        Me.Controls.Add(Me.numAoa)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.chbAoa)
        Me.Controls.Add(Me.chbCat3MaxG)
        Me.Controls.Add(Me.chbLowSpeedPitchDown)
        Me.Controls.Add(Me.chbStoresDrag)
        Me.Controls.Add(Me.chbLowSpdOmega)
        Me.Controls.Add(Me.chbCommandType)
        Me.Controls.Add(Me.chbRollDamper)
        Me.Controls.Add(Me.chbPitchYawDamper)
        Me.Controls.Add(Me.chbCat3YawRollRate)
        Me.Controls.Add(Me.chbCat3YawAlpha)
        Me.Controls.Add(Me.chbCat3RollRate)
        Me.Controls.Add(Me.chbCat3AOA)
        Me.Controls.Add(Me.chbCat3CommandType)
        Me.Controls.Add(Me.chbYawRollRate)
        Me.Controls.Add(Me.chbYawAlpha)
        Me.Controls.Add(Me.chbRollRateLim)
        Me.Controls.Add(Me.chbPosG)
        Me.Controls.Add(Me.chbNegG)
        Me.Controls.Add(Me.txtLowSpeedPitchDown_1)
        Me.Controls.Add(Me.cboLimType16)
        Me.Controls.Add(Me.txtStoresDrag_4)
        Me.Controls.Add(Me.txtStoresDrag_3)
        Me.Controls.Add(Me.txtLowSpdOmega_6)
        Me.Controls.Add(Me.txtLowSpdOmega_5)
        Me.Controls.Add(Me.txtLowSpdOmega_4)
        Me.Controls.Add(Me.txtLowSpdOmega_3)
        Me.Controls.Add(Me.txtRollDamper_6)
        Me.Controls.Add(Me.txtRollDamper_5)
        Me.Controls.Add(Me.txtRollDamper_4)
        Me.Controls.Add(Me.txtRollDamper_3)
        Me.Controls.Add(Me.txtPitchYawDamper_6)
        Me.Controls.Add(Me.txtPitchYawDamper_5)
        Me.Controls.Add(Me.txtPitchYawDamper_4)
        Me.Controls.Add(Me.txtPitchYawDamper_3)
        Me.Controls.Add(Me.txtCat3YawRollRate_4)
        Me.Controls.Add(Me.txtCat3YawRollRate_3)
        Me.Controls.Add(Me.txtCat3YawAlpha_4)
        Me.Controls.Add(Me.txtCat3YawAlpha_3)
        Me.Controls.Add(Me.txtPosG_6)
        Me.Controls.Add(Me.txtPosG_5)
        Me.Controls.Add(Me.txtNegG_4)
        Me.Controls.Add(Me.txtPosG_4)
        Me.Controls.Add(Me.txtRollRate_4)
        Me.Controls.Add(Me.txtYawAlpha_4)
        Me.Controls.Add(Me.txtYawRollRate_4)
        Me.Controls.Add(Me.txtCat3Command_4)
        Me.Controls.Add(Me.txtNegG_3)
        Me.Controls.Add(Me.txtPosG_3)
        Me.Controls.Add(Me.txtRollRate_3)
        Me.Controls.Add(Me.txtYawAlpha_3)
        Me.Controls.Add(Me.txtYawRollRate_3)
        Me.Controls.Add(Me.txtCat3Command_3)
        Me.Controls.Add(Me.txtNegG_2)
        Me.Controls.Add(Me.txtPosG_2)
        Me.Controls.Add(Me.txtRollRate_2)
        Me.Controls.Add(Me.txtYawAlpha_2)
        Me.Controls.Add(Me.txtYawRollRate_2)
        Me.Controls.Add(Me.txtCat3Command_2)
        Me.Controls.Add(Me.txtCat3YawAlpha_2)
        Me.Controls.Add(Me.txtCat3YawRollRate_2)
        Me.Controls.Add(Me.txtPitchYawDamper_2)
        Me.Controls.Add(Me.txtRollDamper_2)
        Me.Controls.Add(Me.txtLowSpdOmega_2)
        Me.Controls.Add(Me.txtStoresDrag_2)
        Me.Controls.Add(Me.txtNegG_1)
        Me.Controls.Add(Me.txtPosG_1)
        Me.Controls.Add(Me.txtRollRate_1)
        Me.Controls.Add(Me.txtYawAlpha_1)
        Me.Controls.Add(Me.txtYawRollRate_1)
        Me.Controls.Add(Me.txtCat3Command_1)
        Me.Controls.Add(Me.txtCat3Aoa_1)
        Me.Controls.Add(Me.txtCat3RollRate_1)
        Me.Controls.Add(Me.txtCat3YawAlpha_1)
        Me.Controls.Add(Me.txtCat3YawRollRate_1)
        Me.Controls.Add(Me.txtPitchYawDamper_1)
        Me.Controls.Add(Me.txtRollDamper_1)
        Me.Controls.Add(Me.txtCommand_1)
        Me.Controls.Add(Me.txtLowSpdOmega_1)
        Me.Controls.Add(Me.txtStoresDrag_1)
        Me.Controls.Add(Me.txtCat3MaxG_1)
        Me.Controls.Add(Me.txtAOA_1)
        Me.Controls.Add(Me.cboLimType18)
        Me.Controls.Add(Me.cboLimType17)
        Me.Controls.Add(Me.cboLimType15)
        Me.Controls.Add(Me.cboLimType14)
        Me.Controls.Add(Me.cboLimType13)
        Me.Controls.Add(Me.cboLimType12)
        Me.Controls.Add(Me.cboLimType11)
        Me.Controls.Add(Me.cboLimType10)
        Me.Controls.Add(Me.cboLimType9)
        Me.Controls.Add(Me.cboLimType8)
        Me.Controls.Add(Me.cboLimType7)
        Me.Controls.Add(Me.cboLimType6)
        Me.Controls.Add(Me.cboLimType5)
        Me.Controls.Add(Me.cboLimType4)
        Me.Controls.Add(Me.cboLimType3)
        Me.Controls.Add(Me.cboLimType2)
        Me.Controls.Add(Me.cboLimType1)
        Me.Controls.Add(Me.txtLimiters)
        Me.Controls.Add(Me.lblNumLimiters)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntLimiters"
        Me.Size = New System.Drawing.Size(1228, 622)
        CType(Me.numPosG_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPosG_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPosG_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNegG_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNegG_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCat3AOA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCat3MaxG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAoa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
