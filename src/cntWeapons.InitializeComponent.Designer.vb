Partial Class cntWeapons
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpHardpoints = New System.Windows.Forms.GroupBox()
        Me.txtHardpointGrp16 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp15 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp14 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp13 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp12 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp11 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp10 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp9 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp8 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp7 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp6 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp5 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp4 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp3 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp2 = New System.Windows.Forms.TextBox()
        Me.txtHardpointGrp1 = New System.Windows.Forms.TextBox()
        Me.cboHardpoint16Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp16 = New System.Windows.Forms.Label()
        Me.cboHardpoint15Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp15 = New System.Windows.Forms.Label()
        Me.cboHardpoint14Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp14 = New System.Windows.Forms.Label()
        Me.cboHardpoint13Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp13 = New System.Windows.Forms.Label()
        Me.cboHardpoint12Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp12 = New System.Windows.Forms.Label()
        Me.cboHardpoint11Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp11 = New System.Windows.Forms.Label()
        Me.cboHardpoint10Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp10 = New System.Windows.Forms.Label()
        Me.cboHardpoint9Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp9 = New System.Windows.Forms.Label()
        Me.cboHardpoint8Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp8 = New System.Windows.Forms.Label()
        Me.cboHardpoint7Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp7 = New System.Windows.Forms.Label()
        Me.cboHardpoint6Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp6 = New System.Windows.Forms.Label()
        Me.cboHardpoint5Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp5 = New System.Windows.Forms.Label()
        Me.cboHardpoint4Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp4 = New System.Windows.Forms.Label()
        Me.cboHardpoint3Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp3 = New System.Windows.Forms.Label()
        Me.cboHardpoint2Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp2 = New System.Windows.Forms.Label()
        Me.cboHardpoint1Grp = New System.Windows.Forms.ComboBox()
        Me.lblHardpointGrp1 = New System.Windows.Forms.Label()
        Me.grpGun = New System.Windows.Forms.GroupBox()
        Me.chbCanDoGunStrafe = New System.Windows.Forms.CheckBox()
        Me.txtCanDoGunStrafe = New System.Windows.Forms.TextBox()
        Me.lblGunYaw = New System.Windows.Forms.Label()
        Me.txtGunYaw = New System.Windows.Forms.TextBox()
        Me.lblGunYawVal = New System.Windows.Forms.Label()
        Me.numGunYaw = New System.Windows.Forms.NumericUpDown()
        Me.lblGunPitch = New System.Windows.Forms.Label()
        Me.txtGunPitch = New System.Windows.Forms.TextBox()
        Me.lblGunPitchVal = New System.Windows.Forms.Label()
        Me.numGunPitch = New System.Windows.Forms.NumericUpDown()
        Me.lblGunEffect = New System.Windows.Forms.Label()
        Me.txtGunEffect = New System.Windows.Forms.TextBox()
        Me.lblGunEffectVal = New System.Windows.Forms.Label()
        Me.numGunEffect = New System.Windows.Forms.NumericUpDown()
        Me.lblGunTrailID = New System.Windows.Forms.Label()
        Me.btnGunLocChange = New System.Windows.Forms.Button()
        Me.txtGunTrailID = New System.Windows.Forms.TextBox()
        Me.lblGunTrailIDVal = New System.Windows.Forms.Label()
        Me.numGunTrailID = New System.Windows.Forms.NumericUpDown()
        Me.txtGunLocation = New System.Windows.Forms.TextBox()
        Me.lblGunLocationZVal = New System.Windows.Forms.Label()
        Me.lblGunLocationYVal = New System.Windows.Forms.Label()
        Me.lblGunLocationXVal = New System.Windows.Forms.Label()
        Me.lblGunLocationX = New System.Windows.Forms.Label()
        Me.grpWeapons = New System.Windows.Forms.GroupBox()
        Me.btnWpnDefault = New System.Windows.Forms.Button()
        Me.txtMaxRippleCount = New System.Windows.Forms.TextBox()
        Me.lblMaxRippleCountVal = New System.Windows.Forms.Label()
        Me.lblMaxRippleCount = New System.Windows.Forms.Label()
        Me.numMaxRippleCount = New System.Windows.Forms.NumericUpDown()
        Me.lblMaxRippleCountInfo = New System.Windows.Forms.Label()
        Me.txtA2GCameraAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GCameraAltVal = New System.Windows.Forms.Label()
        Me.lblA2GCameraAlt = New System.Windows.Forms.Label()
        Me.numA2GCameraAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GCameraAltInfo = New System.Windows.Forms.Label()
        Me.txtA2GGunRocketAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GGunRocketAltVal = New System.Windows.Forms.Label()
        Me.lblA2GGunRocketAlt = New System.Windows.Forms.Label()
        Me.numA2GGunRocketAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GGunRocketAltInfo = New System.Windows.Forms.Label()
        Me.txtA2GClusterAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GClusterAltVal = New System.Windows.Forms.Label()
        Me.lblA2GClusterAlt = New System.Windows.Forms.Label()
        Me.numA2GClusterAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GClusterAltInfo = New System.Windows.Forms.Label()
        Me.txtA2GDumbLDAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GDumbLDAltVal = New System.Windows.Forms.Label()
        Me.lblA2GDumbLDAlt = New System.Windows.Forms.Label()
        Me.numA2GDumbLDAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GDumbLDAltInfo = New System.Windows.Forms.Label()
        Me.txtA2GDumbHDAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GDumbHDAltVal = New System.Windows.Forms.Label()
        Me.lblA2GDumbHDAlt = New System.Windows.Forms.Label()
        Me.numA2GDumbHDAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GDumbHDAltInfo = New System.Windows.Forms.Label()
        Me.txtA2GGBUAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GGBUAltVal = New System.Windows.Forms.Label()
        Me.lblA2GGBUAlt = New System.Windows.Forms.Label()
        Me.numA2GGBUAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GGBUAltInfo = New System.Windows.Forms.Label()
        Me.txtA2GAGMAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GAGMAltVal = New System.Windows.Forms.Label()
        Me.lblA2GAGMAlt = New System.Windows.Forms.Label()
        Me.numA2GAGMAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GAGMAltInfo = New System.Windows.Forms.Label()
        Me.txtA2GHarmAlt = New System.Windows.Forms.TextBox()
        Me.lblA2GHarmAltVal = New System.Windows.Forms.Label()
        Me.lblA2GHarmAlt = New System.Windows.Forms.Label()
        Me.numA2GHarmAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblA2GHarmAltInfo = New System.Windows.Forms.Label()
        Me.grpRockets = New System.Windows.Forms.GroupBox()
        Me.chbRktAltIsAgl = New System.Windows.Forms.CheckBox()
        Me.btnRocketDefault = New System.Windows.Forms.Button()
        Me.txtRktPopupAlt = New System.Windows.Forms.TextBox()
        Me.lblRktPopupAltVal = New System.Windows.Forms.Label()
        Me.lblRktPopupAlt = New System.Windows.Forms.Label()
        Me.numRktPopupAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblRktPopupAltInfo = New System.Windows.Forms.Label()
        Me.txtRktPopupRange = New System.Windows.Forms.TextBox()
        Me.lblRktPopupRangeVal = New System.Windows.Forms.Label()
        Me.lblRktPopupRange = New System.Windows.Forms.Label()
        Me.numRktPopupRange = New System.Windows.Forms.NumericUpDown()
        Me.lblRktPopupRangeInfo = New System.Windows.Forms.Label()
        Me.txtRktFireRange = New System.Windows.Forms.TextBox()
        Me.lblRktFireRangeVal = New System.Windows.Forms.Label()
        Me.lblRktFireRange = New System.Windows.Forms.Label()
        Me.numRktFireRange = New System.Windows.Forms.NumericUpDown()
        Me.lblRktFireRangeInfo = New System.Windows.Forms.Label()
        Me.txtRktEmergencyAlt = New System.Windows.Forms.TextBox()
        Me.lblRktEmergencyAltVal = New System.Windows.Forms.Label()
        Me.lblRktEmergencyAlt = New System.Windows.Forms.Label()
        Me.numRktEmergencyAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblRktEmergencyAltInfo = New System.Windows.Forms.Label()
        Me.txtRktLowAlt = New System.Windows.Forms.TextBox()
        Me.lblRktLowAltVal = New System.Windows.Forms.Label()
        Me.lblRktLowAlt = New System.Windows.Forms.Label()
        Me.numRktLowAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblRktLowAltInfo = New System.Windows.Forms.Label()
        Me.txtRktPreferedAlt = New System.Windows.Forms.TextBox()
        Me.lblRktPreferedAltVal = New System.Windows.Forms.Label()
        Me.lblRktPreferedAlt = New System.Windows.Forms.Label()
        Me.numRktPreferedAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblRktPreferedAltInfo = New System.Windows.Forms.Label()
        Me.txtRktHighAlt = New System.Windows.Forms.TextBox()
        Me.lblRktHighAltVal = New System.Windows.Forms.Label()
        Me.lblRktHighAlt = New System.Windows.Forms.Label()
        Me.numRktHighAlt = New System.Windows.Forms.NumericUpDown()
        Me.lblRktHighAltInfo = New System.Windows.Forms.Label()
        Me.txtRktAltIsAgl = New System.Windows.Forms.TextBox()
        Me.grpHardpoints.SuspendLayout()
        Me.grpGun.SuspendLayout()
        CType(Me.numGunYaw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGunPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGunEffect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGunTrailID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpWeapons.SuspendLayout()
        CType(Me.numMaxRippleCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GCameraAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GGunRocketAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GClusterAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GDumbLDAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GDumbHDAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GGBUAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GAGMAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numA2GHarmAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRockets.SuspendLayout()
        CType(Me.numRktPopupAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRktPopupRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRktFireRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRktEmergencyAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRktLowAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRktPreferedAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRktHighAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpHardpoints
        '
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp16)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp15)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp14)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp13)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp12)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp11)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp10)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp9)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp8)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp7)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp6)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp5)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp4)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp3)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp2)
        Me.grpHardpoints.Controls.Add(Me.txtHardpointGrp1)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint16Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp16)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint15Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp15)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint14Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp14)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint13Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp13)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint12Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp12)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint11Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp11)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint10Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp10)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint9Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp9)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint8Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp8)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint7Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp7)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint6Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp6)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint5Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp5)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint4Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp4)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint3Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp3)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint2Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp2)
        Me.grpHardpoints.Controls.Add(Me.cboHardpoint1Grp)
        Me.grpHardpoints.Controls.Add(Me.lblHardpointGrp1)
        Me.grpHardpoints.ForeColor = System.Drawing.Color.Black
        Me.grpHardpoints.Location = New System.Drawing.Point(3, 5)
        Me.grpHardpoints.Name = "grpHardpoints"
        Me.grpHardpoints.Size = New System.Drawing.Size(386, 472)
        Me.grpHardpoints.TabIndex = 7
        Me.grpHardpoints.TabStop = False
        Me.grpHardpoints.Text = "Hardpoints"
        '
        'txtHardpointGrp16
        '
        Me.txtHardpointGrp16.Location = New System.Drawing.Point(206, 439)
        Me.txtHardpointGrp16.Name = "txtHardpointGrp16"
        Me.txtHardpointGrp16.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp16.TabIndex = 168
        '
        'txtHardpointGrp15
        '
        Me.txtHardpointGrp15.Location = New System.Drawing.Point(206, 411)
        Me.txtHardpointGrp15.Name = "txtHardpointGrp15"
        Me.txtHardpointGrp15.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp15.TabIndex = 167
        '
        'txtHardpointGrp14
        '
        Me.txtHardpointGrp14.Location = New System.Drawing.Point(206, 383)
        Me.txtHardpointGrp14.Name = "txtHardpointGrp14"
        Me.txtHardpointGrp14.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp14.TabIndex = 166
        '
        'txtHardpointGrp13
        '
        Me.txtHardpointGrp13.Location = New System.Drawing.Point(206, 355)
        Me.txtHardpointGrp13.Name = "txtHardpointGrp13"
        Me.txtHardpointGrp13.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp13.TabIndex = 165
        '
        'txtHardpointGrp12
        '
        Me.txtHardpointGrp12.Location = New System.Drawing.Point(206, 327)
        Me.txtHardpointGrp12.Name = "txtHardpointGrp12"
        Me.txtHardpointGrp12.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp12.TabIndex = 164
        '
        'txtHardpointGrp11
        '
        Me.txtHardpointGrp11.Location = New System.Drawing.Point(206, 299)
        Me.txtHardpointGrp11.Name = "txtHardpointGrp11"
        Me.txtHardpointGrp11.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp11.TabIndex = 163
        '
        'txtHardpointGrp10
        '
        Me.txtHardpointGrp10.Location = New System.Drawing.Point(206, 271)
        Me.txtHardpointGrp10.Name = "txtHardpointGrp10"
        Me.txtHardpointGrp10.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp10.TabIndex = 162
        '
        'txtHardpointGrp9
        '
        Me.txtHardpointGrp9.Location = New System.Drawing.Point(206, 243)
        Me.txtHardpointGrp9.Name = "txtHardpointGrp9"
        Me.txtHardpointGrp9.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp9.TabIndex = 161
        '
        'txtHardpointGrp8
        '
        Me.txtHardpointGrp8.Location = New System.Drawing.Point(206, 215)
        Me.txtHardpointGrp8.Name = "txtHardpointGrp8"
        Me.txtHardpointGrp8.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp8.TabIndex = 160
        '
        'txtHardpointGrp7
        '
        Me.txtHardpointGrp7.Location = New System.Drawing.Point(206, 187)
        Me.txtHardpointGrp7.Name = "txtHardpointGrp7"
        Me.txtHardpointGrp7.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp7.TabIndex = 159
        '
        'txtHardpointGrp6
        '
        Me.txtHardpointGrp6.Location = New System.Drawing.Point(206, 159)
        Me.txtHardpointGrp6.Name = "txtHardpointGrp6"
        Me.txtHardpointGrp6.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp6.TabIndex = 158
        '
        'txtHardpointGrp5
        '
        Me.txtHardpointGrp5.Location = New System.Drawing.Point(206, 131)
        Me.txtHardpointGrp5.Name = "txtHardpointGrp5"
        Me.txtHardpointGrp5.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp5.TabIndex = 157
        '
        'txtHardpointGrp4
        '
        Me.txtHardpointGrp4.Location = New System.Drawing.Point(206, 103)
        Me.txtHardpointGrp4.Name = "txtHardpointGrp4"
        Me.txtHardpointGrp4.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp4.TabIndex = 156
        '
        'txtHardpointGrp3
        '
        Me.txtHardpointGrp3.Location = New System.Drawing.Point(206, 75)
        Me.txtHardpointGrp3.Name = "txtHardpointGrp3"
        Me.txtHardpointGrp3.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp3.TabIndex = 155
        '
        'txtHardpointGrp2
        '
        Me.txtHardpointGrp2.Location = New System.Drawing.Point(206, 47)
        Me.txtHardpointGrp2.Name = "txtHardpointGrp2"
        Me.txtHardpointGrp2.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp2.TabIndex = 154
        '
        'txtHardpointGrp1
        '
        Me.txtHardpointGrp1.Location = New System.Drawing.Point(206, 19)
        Me.txtHardpointGrp1.Name = "txtHardpointGrp1"
        Me.txtHardpointGrp1.Size = New System.Drawing.Size(173, 20)
        Me.txtHardpointGrp1.TabIndex = 153
        '
        'cboHardpoint16Grp
        '
        Me.cboHardpoint16Grp.FormattingEnabled = True
        Me.cboHardpoint16Grp.Location = New System.Drawing.Point(79, 439)
        Me.cboHardpoint16Grp.Name = "cboHardpoint16Grp"
        Me.cboHardpoint16Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint16Grp.TabIndex = 152
        '
        'lblHardpointGrp16
        '
        Me.lblHardpointGrp16.Location = New System.Drawing.Point(3, 442)
        Me.lblHardpointGrp16.Name = "lblHardpointGrp16"
        Me.lblHardpointGrp16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp16.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp16.TabIndex = 151
        Me.lblHardpointGrp16.Text = "HP Group 16"
        '
        'cboHardpoint15Grp
        '
        Me.cboHardpoint15Grp.FormattingEnabled = True
        Me.cboHardpoint15Grp.Location = New System.Drawing.Point(79, 411)
        Me.cboHardpoint15Grp.Name = "cboHardpoint15Grp"
        Me.cboHardpoint15Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint15Grp.TabIndex = 150
        '
        'lblHardpointGrp15
        '
        Me.lblHardpointGrp15.Location = New System.Drawing.Point(3, 414)
        Me.lblHardpointGrp15.Name = "lblHardpointGrp15"
        Me.lblHardpointGrp15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp15.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp15.TabIndex = 149
        Me.lblHardpointGrp15.Text = "HP Group 15"
        '
        'cboHardpoint14Grp
        '
        Me.cboHardpoint14Grp.FormattingEnabled = True
        Me.cboHardpoint14Grp.Location = New System.Drawing.Point(79, 383)
        Me.cboHardpoint14Grp.Name = "cboHardpoint14Grp"
        Me.cboHardpoint14Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint14Grp.TabIndex = 148
        '
        'lblHardpointGrp14
        '
        Me.lblHardpointGrp14.Location = New System.Drawing.Point(3, 386)
        Me.lblHardpointGrp14.Name = "lblHardpointGrp14"
        Me.lblHardpointGrp14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp14.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp14.TabIndex = 147
        Me.lblHardpointGrp14.Text = "HP Group 14"
        '
        'cboHardpoint13Grp
        '
        Me.cboHardpoint13Grp.FormattingEnabled = True
        Me.cboHardpoint13Grp.Location = New System.Drawing.Point(79, 355)
        Me.cboHardpoint13Grp.Name = "cboHardpoint13Grp"
        Me.cboHardpoint13Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint13Grp.TabIndex = 146
        '
        'lblHardpointGrp13
        '
        Me.lblHardpointGrp13.Location = New System.Drawing.Point(3, 358)
        Me.lblHardpointGrp13.Name = "lblHardpointGrp13"
        Me.lblHardpointGrp13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp13.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp13.TabIndex = 145
        Me.lblHardpointGrp13.Text = "HP Group 13"
        '
        'cboHardpoint12Grp
        '
        Me.cboHardpoint12Grp.FormattingEnabled = True
        Me.cboHardpoint12Grp.Location = New System.Drawing.Point(79, 327)
        Me.cboHardpoint12Grp.Name = "cboHardpoint12Grp"
        Me.cboHardpoint12Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint12Grp.TabIndex = 144
        '
        'lblHardpointGrp12
        '
        Me.lblHardpointGrp12.Location = New System.Drawing.Point(3, 330)
        Me.lblHardpointGrp12.Name = "lblHardpointGrp12"
        Me.lblHardpointGrp12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp12.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp12.TabIndex = 143
        Me.lblHardpointGrp12.Text = "HP Group 12"
        '
        'cboHardpoint11Grp
        '
        Me.cboHardpoint11Grp.FormattingEnabled = True
        Me.cboHardpoint11Grp.Location = New System.Drawing.Point(79, 299)
        Me.cboHardpoint11Grp.Name = "cboHardpoint11Grp"
        Me.cboHardpoint11Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint11Grp.TabIndex = 142
        '
        'lblHardpointGrp11
        '
        Me.lblHardpointGrp11.Location = New System.Drawing.Point(3, 302)
        Me.lblHardpointGrp11.Name = "lblHardpointGrp11"
        Me.lblHardpointGrp11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp11.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp11.TabIndex = 141
        Me.lblHardpointGrp11.Text = "HP Group 11"
        '
        'cboHardpoint10Grp
        '
        Me.cboHardpoint10Grp.FormattingEnabled = True
        Me.cboHardpoint10Grp.Location = New System.Drawing.Point(79, 271)
        Me.cboHardpoint10Grp.Name = "cboHardpoint10Grp"
        Me.cboHardpoint10Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint10Grp.TabIndex = 140
        '
        'lblHardpointGrp10
        '
        Me.lblHardpointGrp10.Location = New System.Drawing.Point(3, 274)
        Me.lblHardpointGrp10.Name = "lblHardpointGrp10"
        Me.lblHardpointGrp10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp10.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp10.TabIndex = 139
        Me.lblHardpointGrp10.Text = "HP Group 10"
        '
        'cboHardpoint9Grp
        '
        Me.cboHardpoint9Grp.FormattingEnabled = True
        Me.cboHardpoint9Grp.Location = New System.Drawing.Point(79, 243)
        Me.cboHardpoint9Grp.Name = "cboHardpoint9Grp"
        Me.cboHardpoint9Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint9Grp.TabIndex = 138
        '
        'lblHardpointGrp9
        '
        Me.lblHardpointGrp9.Location = New System.Drawing.Point(3, 246)
        Me.lblHardpointGrp9.Name = "lblHardpointGrp9"
        Me.lblHardpointGrp9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp9.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp9.TabIndex = 137
        Me.lblHardpointGrp9.Text = "HP Group 9"
        '
        'cboHardpoint8Grp
        '
        Me.cboHardpoint8Grp.FormattingEnabled = True
        Me.cboHardpoint8Grp.Location = New System.Drawing.Point(79, 215)
        Me.cboHardpoint8Grp.Name = "cboHardpoint8Grp"
        Me.cboHardpoint8Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint8Grp.TabIndex = 136
        '
        'lblHardpointGrp8
        '
        Me.lblHardpointGrp8.Location = New System.Drawing.Point(3, 218)
        Me.lblHardpointGrp8.Name = "lblHardpointGrp8"
        Me.lblHardpointGrp8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp8.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp8.TabIndex = 135
        Me.lblHardpointGrp8.Text = "HP Group 8"
        '
        'cboHardpoint7Grp
        '
        Me.cboHardpoint7Grp.FormattingEnabled = True
        Me.cboHardpoint7Grp.Location = New System.Drawing.Point(79, 187)
        Me.cboHardpoint7Grp.Name = "cboHardpoint7Grp"
        Me.cboHardpoint7Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint7Grp.TabIndex = 134
        '
        'lblHardpointGrp7
        '
        Me.lblHardpointGrp7.Location = New System.Drawing.Point(3, 190)
        Me.lblHardpointGrp7.Name = "lblHardpointGrp7"
        Me.lblHardpointGrp7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp7.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp7.TabIndex = 133
        Me.lblHardpointGrp7.Text = "HP Group 7"
        '
        'cboHardpoint6Grp
        '
        Me.cboHardpoint6Grp.FormattingEnabled = True
        Me.cboHardpoint6Grp.Location = New System.Drawing.Point(79, 159)
        Me.cboHardpoint6Grp.Name = "cboHardpoint6Grp"
        Me.cboHardpoint6Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint6Grp.TabIndex = 132
        '
        'lblHardpointGrp6
        '
        Me.lblHardpointGrp6.Location = New System.Drawing.Point(3, 162)
        Me.lblHardpointGrp6.Name = "lblHardpointGrp6"
        Me.lblHardpointGrp6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp6.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp6.TabIndex = 131
        Me.lblHardpointGrp6.Text = "HP Group 6"
        '
        'cboHardpoint5Grp
        '
        Me.cboHardpoint5Grp.FormattingEnabled = True
        Me.cboHardpoint5Grp.Location = New System.Drawing.Point(79, 131)
        Me.cboHardpoint5Grp.Name = "cboHardpoint5Grp"
        Me.cboHardpoint5Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint5Grp.TabIndex = 130
        '
        'lblHardpointGrp5
        '
        Me.lblHardpointGrp5.Location = New System.Drawing.Point(3, 134)
        Me.lblHardpointGrp5.Name = "lblHardpointGrp5"
        Me.lblHardpointGrp5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp5.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp5.TabIndex = 129
        Me.lblHardpointGrp5.Text = "HP Group 5"
        '
        'cboHardpoint4Grp
        '
        Me.cboHardpoint4Grp.FormattingEnabled = True
        Me.cboHardpoint4Grp.Location = New System.Drawing.Point(79, 103)
        Me.cboHardpoint4Grp.Name = "cboHardpoint4Grp"
        Me.cboHardpoint4Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint4Grp.TabIndex = 128
        '
        'lblHardpointGrp4
        '
        Me.lblHardpointGrp4.Location = New System.Drawing.Point(3, 106)
        Me.lblHardpointGrp4.Name = "lblHardpointGrp4"
        Me.lblHardpointGrp4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp4.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp4.TabIndex = 127
        Me.lblHardpointGrp4.Text = "HP Group 4"
        '
        'cboHardpoint3Grp
        '
        Me.cboHardpoint3Grp.FormattingEnabled = True
        Me.cboHardpoint3Grp.Location = New System.Drawing.Point(79, 75)
        Me.cboHardpoint3Grp.Name = "cboHardpoint3Grp"
        Me.cboHardpoint3Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint3Grp.TabIndex = 126
        '
        'lblHardpointGrp3
        '
        Me.lblHardpointGrp3.Location = New System.Drawing.Point(3, 78)
        Me.lblHardpointGrp3.Name = "lblHardpointGrp3"
        Me.lblHardpointGrp3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp3.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp3.TabIndex = 125
        Me.lblHardpointGrp3.Text = "HP Group 3"
        '
        'cboHardpoint2Grp
        '
        Me.cboHardpoint2Grp.FormattingEnabled = True
        Me.cboHardpoint2Grp.Location = New System.Drawing.Point(79, 47)
        Me.cboHardpoint2Grp.Name = "cboHardpoint2Grp"
        Me.cboHardpoint2Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint2Grp.TabIndex = 124
        '
        'lblHardpointGrp2
        '
        Me.lblHardpointGrp2.Location = New System.Drawing.Point(3, 50)
        Me.lblHardpointGrp2.Name = "lblHardpointGrp2"
        Me.lblHardpointGrp2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp2.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp2.TabIndex = 123
        Me.lblHardpointGrp2.Text = "HP Group 2"
        '
        'cboHardpoint1Grp
        '
        Me.cboHardpoint1Grp.FormattingEnabled = True
        Me.cboHardpoint1Grp.Location = New System.Drawing.Point(79, 19)
        Me.cboHardpoint1Grp.Name = "cboHardpoint1Grp"
        Me.cboHardpoint1Grp.Size = New System.Drawing.Size(121, 22)
        Me.cboHardpoint1Grp.TabIndex = 122
        '
        'lblHardpointGrp1
        '
        Me.lblHardpointGrp1.Location = New System.Drawing.Point(3, 22)
        Me.lblHardpointGrp1.Name = "lblHardpointGrp1"
        Me.lblHardpointGrp1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHardpointGrp1.Size = New System.Drawing.Size(70, 14)
        Me.lblHardpointGrp1.TabIndex = 121
        Me.lblHardpointGrp1.Text = "HP Group 1"
        '
        'grpGun
        '
        Me.grpGun.Controls.Add(Me.chbCanDoGunStrafe)
        Me.grpGun.Controls.Add(Me.txtCanDoGunStrafe)
        Me.grpGun.Controls.Add(Me.lblGunYaw)
        Me.grpGun.Controls.Add(Me.txtGunYaw)
        Me.grpGun.Controls.Add(Me.lblGunYawVal)
        Me.grpGun.Controls.Add(Me.numGunYaw)
        Me.grpGun.Controls.Add(Me.lblGunPitch)
        Me.grpGun.Controls.Add(Me.txtGunPitch)
        Me.grpGun.Controls.Add(Me.lblGunPitchVal)
        Me.grpGun.Controls.Add(Me.numGunPitch)
        Me.grpGun.Controls.Add(Me.lblGunEffect)
        Me.grpGun.Controls.Add(Me.txtGunEffect)
        Me.grpGun.Controls.Add(Me.lblGunEffectVal)
        Me.grpGun.Controls.Add(Me.numGunEffect)
        Me.grpGun.Controls.Add(Me.lblGunTrailID)
        Me.grpGun.Controls.Add(Me.btnGunLocChange)
        Me.grpGun.Controls.Add(Me.txtGunTrailID)
        Me.grpGun.Controls.Add(Me.lblGunTrailIDVal)
        Me.grpGun.Controls.Add(Me.numGunTrailID)
        Me.grpGun.Controls.Add(Me.txtGunLocation)
        Me.grpGun.Controls.Add(Me.lblGunLocationZVal)
        Me.grpGun.Controls.Add(Me.lblGunLocationYVal)
        Me.grpGun.Controls.Add(Me.lblGunLocationXVal)
        Me.grpGun.Controls.Add(Me.lblGunLocationX)
        Me.grpGun.ForeColor = System.Drawing.Color.Black
        Me.grpGun.Location = New System.Drawing.Point(804, 5)
        Me.grpGun.Name = "grpGun"
        Me.grpGun.Size = New System.Drawing.Size(386, 181)
        Me.grpGun.TabIndex = 6
        Me.grpGun.TabStop = False
        Me.grpGun.Text = "GUN"
        '
        'chbCanDoGunStrafe
        '
        Me.chbCanDoGunStrafe.AutoSize = True
        Me.chbCanDoGunStrafe.Location = New System.Drawing.Point(42, 150)
        Me.chbCanDoGunStrafe.Name = "chbCanDoGunStrafe"
        Me.chbCanDoGunStrafe.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbCanDoGunStrafe.Size = New System.Drawing.Size(130, 17)
        Me.chbCanDoGunStrafe.TabIndex = 185
        Me.chbCanDoGunStrafe.Text = "AC can go Gun Strafe"
        Me.chbCanDoGunStrafe.UseVisualStyleBackColor = True
        '
        'txtCanDoGunStrafe
        '
        Me.txtCanDoGunStrafe.Location = New System.Drawing.Point(206, 148)
        Me.txtCanDoGunStrafe.Name = "txtCanDoGunStrafe"
        Me.txtCanDoGunStrafe.Size = New System.Drawing.Size(173, 20)
        Me.txtCanDoGunStrafe.TabIndex = 186
        '
        'lblGunYaw
        '
        Me.lblGunYaw.Location = New System.Drawing.Point(49, 124)
        Me.lblGunYaw.Name = "lblGunYaw"
        Me.lblGunYaw.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGunYaw.Size = New System.Drawing.Size(65, 14)
        Me.lblGunYaw.TabIndex = 184
        Me.lblGunYaw.Text = "Gun Yaw"
        '
        'txtGunYaw
        '
        Me.txtGunYaw.Location = New System.Drawing.Point(206, 120)
        Me.txtGunYaw.Name = "txtGunYaw"
        Me.txtGunYaw.Size = New System.Drawing.Size(173, 20)
        Me.txtGunYaw.TabIndex = 183
        '
        'lblGunYawVal
        '
        Me.lblGunYawVal.Location = New System.Drawing.Point(117, 125)
        Me.lblGunYawVal.Name = "lblGunYawVal"
        Me.lblGunYawVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGunYawVal.Size = New System.Drawing.Size(40, 13)
        Me.lblGunYawVal.TabIndex = 182
        Me.lblGunYawVal.Text = "0"
        Me.lblGunYawVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numGunYaw
        '
        Me.numGunYaw.Location = New System.Drawing.Point(158, 122)
        Me.numGunYaw.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numGunYaw.Name = "numGunYaw"
        Me.numGunYaw.Size = New System.Drawing.Size(18, 20)
        Me.numGunYaw.TabIndex = 181
        Me.numGunYaw.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numGunYaw.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'lblGunPitch
        '
        Me.lblGunPitch.Location = New System.Drawing.Point(49, 98)
        Me.lblGunPitch.Name = "lblGunPitch"
        Me.lblGunPitch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGunPitch.Size = New System.Drawing.Size(65, 14)
        Me.lblGunPitch.TabIndex = 180
        Me.lblGunPitch.Text = "Gun Pitch"
        '
        'txtGunPitch
        '
        Me.txtGunPitch.Location = New System.Drawing.Point(206, 94)
        Me.txtGunPitch.Name = "txtGunPitch"
        Me.txtGunPitch.Size = New System.Drawing.Size(173, 20)
        Me.txtGunPitch.TabIndex = 179
        '
        'lblGunPitchVal
        '
        Me.lblGunPitchVal.Location = New System.Drawing.Point(117, 99)
        Me.lblGunPitchVal.Name = "lblGunPitchVal"
        Me.lblGunPitchVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGunPitchVal.Size = New System.Drawing.Size(40, 13)
        Me.lblGunPitchVal.TabIndex = 178
        Me.lblGunPitchVal.Text = "0"
        Me.lblGunPitchVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numGunPitch
        '
        Me.numGunPitch.Location = New System.Drawing.Point(158, 96)
        Me.numGunPitch.Maximum = New Decimal(New Integer() {9000, 0, 0, 0})
        Me.numGunPitch.Minimum = New Decimal(New Integer() {9000, 0, 0, -2147483648})
        Me.numGunPitch.Name = "numGunPitch"
        Me.numGunPitch.Size = New System.Drawing.Size(18, 20)
        Me.numGunPitch.TabIndex = 177
        Me.numGunPitch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numGunPitch.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'lblGunEffect
        '
        Me.lblGunEffect.Location = New System.Drawing.Point(49, 72)
        Me.lblGunEffect.Name = "lblGunEffect"
        Me.lblGunEffect.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGunEffect.Size = New System.Drawing.Size(65, 14)
        Me.lblGunEffect.TabIndex = 176
        Me.lblGunEffect.Text = "Gun Effect"
        '
        'txtGunEffect
        '
        Me.txtGunEffect.Location = New System.Drawing.Point(206, 68)
        Me.txtGunEffect.Name = "txtGunEffect"
        Me.txtGunEffect.Size = New System.Drawing.Size(173, 20)
        Me.txtGunEffect.TabIndex = 175
        '
        'lblGunEffectVal
        '
        Me.lblGunEffectVal.Location = New System.Drawing.Point(117, 73)
        Me.lblGunEffectVal.Name = "lblGunEffectVal"
        Me.lblGunEffectVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGunEffectVal.Size = New System.Drawing.Size(40, 13)
        Me.lblGunEffectVal.TabIndex = 174
        Me.lblGunEffectVal.Text = "0"
        Me.lblGunEffectVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numGunEffect
        '
        Me.numGunEffect.Location = New System.Drawing.Point(158, 70)
        Me.numGunEffect.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numGunEffect.Name = "numGunEffect"
        Me.numGunEffect.Size = New System.Drawing.Size(18, 20)
        Me.numGunEffect.TabIndex = 173
        Me.numGunEffect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numGunEffect.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'lblGunTrailID
        '
        Me.lblGunTrailID.Location = New System.Drawing.Point(49, 46)
        Me.lblGunTrailID.Name = "lblGunTrailID"
        Me.lblGunTrailID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGunTrailID.Size = New System.Drawing.Size(65, 14)
        Me.lblGunTrailID.TabIndex = 172
        Me.lblGunTrailID.Text = "Gun Trail ID"
        '
        'btnGunLocChange
        '
        Me.btnGunLocChange.Location = New System.Drawing.Point(250, 17)
        Me.btnGunLocChange.Name = "btnGunLocChange"
        Me.btnGunLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnGunLocChange.TabIndex = 171
        Me.btnGunLocChange.Text = "Change"
        Me.btnGunLocChange.UseVisualStyleBackColor = True
        '
        'txtGunTrailID
        '
        Me.txtGunTrailID.Location = New System.Drawing.Point(206, 42)
        Me.txtGunTrailID.Name = "txtGunTrailID"
        Me.txtGunTrailID.Size = New System.Drawing.Size(173, 20)
        Me.txtGunTrailID.TabIndex = 169
        '
        'lblGunTrailIDVal
        '
        Me.lblGunTrailIDVal.Location = New System.Drawing.Point(117, 47)
        Me.lblGunTrailIDVal.Name = "lblGunTrailIDVal"
        Me.lblGunTrailIDVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGunTrailIDVal.Size = New System.Drawing.Size(40, 13)
        Me.lblGunTrailIDVal.TabIndex = 168
        Me.lblGunTrailIDVal.Text = "0"
        Me.lblGunTrailIDVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numGunTrailID
        '
        Me.numGunTrailID.Location = New System.Drawing.Point(158, 44)
        Me.numGunTrailID.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.numGunTrailID.Name = "numGunTrailID"
        Me.numGunTrailID.Size = New System.Drawing.Size(18, 20)
        Me.numGunTrailID.TabIndex = 167
        Me.numGunTrailID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numGunTrailID.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'txtGunLocation
        '
        Me.txtGunLocation.Location = New System.Drawing.Point(279, 18)
        Me.txtGunLocation.Name = "txtGunLocation"
        Me.txtGunLocation.Size = New System.Drawing.Size(100, 20)
        Me.txtGunLocation.TabIndex = 110
        '
        'lblGunLocationZVal
        '
        Me.lblGunLocationZVal.Location = New System.Drawing.Point(200, 21)
        Me.lblGunLocationZVal.Name = "lblGunLocationZVal"
        Me.lblGunLocationZVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGunLocationZVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGunLocationZVal.TabIndex = 109
        Me.lblGunLocationZVal.Text = "-000.00"
        Me.lblGunLocationZVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGunLocationYVal
        '
        Me.lblGunLocationYVal.Location = New System.Drawing.Point(156, 21)
        Me.lblGunLocationYVal.Name = "lblGunLocationYVal"
        Me.lblGunLocationYVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGunLocationYVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGunLocationYVal.TabIndex = 107
        Me.lblGunLocationYVal.Text = "-000.00"
        Me.lblGunLocationYVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGunLocationXVal
        '
        Me.lblGunLocationXVal.Location = New System.Drawing.Point(112, 21)
        Me.lblGunLocationXVal.Name = "lblGunLocationXVal"
        Me.lblGunLocationXVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGunLocationXVal.Size = New System.Drawing.Size(44, 13)
        Me.lblGunLocationXVal.TabIndex = 105
        Me.lblGunLocationXVal.Text = "-000.00"
        Me.lblGunLocationXVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGunLocationX
        '
        Me.lblGunLocationX.Location = New System.Drawing.Point(8, 21)
        Me.lblGunLocationX.Name = "lblGunLocationX"
        Me.lblGunLocationX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGunLocationX.Size = New System.Drawing.Size(106, 14)
        Me.lblGunLocationX.TabIndex = 103
        Me.lblGunLocationX.Text = "Gun Location X,Y,Z"
        '
        'grpWeapons
        '
        Me.grpWeapons.Controls.Add(Me.btnWpnDefault)
        Me.grpWeapons.Controls.Add(Me.txtMaxRippleCount)
        Me.grpWeapons.Controls.Add(Me.lblMaxRippleCountVal)
        Me.grpWeapons.Controls.Add(Me.lblMaxRippleCount)
        Me.grpWeapons.Controls.Add(Me.numMaxRippleCount)
        Me.grpWeapons.Controls.Add(Me.lblMaxRippleCountInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GCameraAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GCameraAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GCameraAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GCameraAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GCameraAltInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GGunRocketAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GGunRocketAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GGunRocketAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GGunRocketAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GGunRocketAltInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GClusterAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GClusterAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GClusterAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GClusterAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GClusterAltInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GDumbLDAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GDumbLDAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GDumbLDAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GDumbLDAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GDumbLDAltInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GDumbHDAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GDumbHDAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GDumbHDAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GDumbHDAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GDumbHDAltInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GGBUAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GGBUAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GGBUAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GGBUAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GGBUAltInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GAGMAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GAGMAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GAGMAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GAGMAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GAGMAltInfo)
        Me.grpWeapons.Controls.Add(Me.txtA2GHarmAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GHarmAltVal)
        Me.grpWeapons.Controls.Add(Me.lblA2GHarmAlt)
        Me.grpWeapons.Controls.Add(Me.numA2GHarmAlt)
        Me.grpWeapons.Controls.Add(Me.lblA2GHarmAltInfo)
        Me.grpWeapons.ForeColor = System.Drawing.Color.Black
        Me.grpWeapons.Location = New System.Drawing.Point(428, 5)
        Me.grpWeapons.Name = "grpWeapons"
        Me.grpWeapons.Size = New System.Drawing.Size(357, 280)
        Me.grpWeapons.TabIndex = 5
        Me.grpWeapons.TabStop = False
        Me.grpWeapons.Text = "AI Weapon use"
        '
        'btnWpnDefault
        '
        Me.btnWpnDefault.Location = New System.Drawing.Point(8, 16)
        Me.btnWpnDefault.Name = "btnWpnDefault"
        Me.btnWpnDefault.Size = New System.Drawing.Size(120, 23)
        Me.btnWpnDefault.TabIndex = 165
        Me.btnWpnDefault.Text = "Set default values"
        Me.btnWpnDefault.UseVisualStyleBackColor = True
        '
        'txtMaxRippleCount
        '
        Me.txtMaxRippleCount.Location = New System.Drawing.Point(246, 252)
        Me.txtMaxRippleCount.Name = "txtMaxRippleCount"
        Me.txtMaxRippleCount.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxRippleCount.TabIndex = 164
        '
        'lblMaxRippleCountVal
        '
        Me.lblMaxRippleCountVal.Location = New System.Drawing.Point(134, 255)
        Me.lblMaxRippleCountVal.Name = "lblMaxRippleCountVal"
        Me.lblMaxRippleCountVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxRippleCountVal.Size = New System.Drawing.Size(40, 13)
        Me.lblMaxRippleCountVal.TabIndex = 163
        Me.lblMaxRippleCountVal.Text = "0"
        Me.lblMaxRippleCountVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMaxRippleCount
        '
        Me.lblMaxRippleCount.Location = New System.Drawing.Point(8, 255)
        Me.lblMaxRippleCount.Name = "lblMaxRippleCount"
        Me.lblMaxRippleCount.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblMaxRippleCount.Size = New System.Drawing.Size(123, 14)
        Me.lblMaxRippleCount.TabIndex = 160
        Me.lblMaxRippleCount.Text = "Max Ripple Count"
        '
        'numMaxRippleCount
        '
        Me.numMaxRippleCount.Location = New System.Drawing.Point(175, 252)
        Me.numMaxRippleCount.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numMaxRippleCount.Name = "numMaxRippleCount"
        Me.numMaxRippleCount.Size = New System.Drawing.Size(18, 20)
        Me.numMaxRippleCount.TabIndex = 162
        Me.numMaxRippleCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numMaxRippleCount.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'lblMaxRippleCountInfo
        '
        Me.lblMaxRippleCountInfo.Location = New System.Drawing.Point(194, 255)
        Me.lblMaxRippleCountInfo.Name = "lblMaxRippleCountInfo"
        Me.lblMaxRippleCountInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblMaxRippleCountInfo.TabIndex = 161
        Me.lblMaxRippleCountInfo.Text = "amount"
        '
        'txtA2GCameraAlt
        '
        Me.txtA2GCameraAlt.Location = New System.Drawing.Point(246, 226)
        Me.txtA2GCameraAlt.Name = "txtA2GCameraAlt"
        Me.txtA2GCameraAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GCameraAlt.TabIndex = 159
        '
        'lblA2GCameraAltVal
        '
        Me.lblA2GCameraAltVal.Location = New System.Drawing.Point(134, 229)
        Me.lblA2GCameraAltVal.Name = "lblA2GCameraAltVal"
        Me.lblA2GCameraAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GCameraAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GCameraAltVal.TabIndex = 158
        Me.lblA2GCameraAltVal.Text = "0"
        Me.lblA2GCameraAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GCameraAlt
        '
        Me.lblA2GCameraAlt.Location = New System.Drawing.Point(8, 229)
        Me.lblA2GCameraAlt.Name = "lblA2GCameraAlt"
        Me.lblA2GCameraAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GCameraAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GCameraAlt.TabIndex = 155
        Me.lblA2GCameraAlt.Text = "Camera"
        '
        'numA2GCameraAlt
        '
        Me.numA2GCameraAlt.Location = New System.Drawing.Point(175, 226)
        Me.numA2GCameraAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GCameraAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GCameraAlt.Name = "numA2GCameraAlt"
        Me.numA2GCameraAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GCameraAlt.TabIndex = 157
        Me.numA2GCameraAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GCameraAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GCameraAltInfo
        '
        Me.lblA2GCameraAltInfo.Location = New System.Drawing.Point(194, 229)
        Me.lblA2GCameraAltInfo.Name = "lblA2GCameraAltInfo"
        Me.lblA2GCameraAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GCameraAltInfo.TabIndex = 156
        Me.lblA2GCameraAltInfo.Text = "feet"
        '
        'txtA2GGunRocketAlt
        '
        Me.txtA2GGunRocketAlt.Location = New System.Drawing.Point(246, 200)
        Me.txtA2GGunRocketAlt.Name = "txtA2GGunRocketAlt"
        Me.txtA2GGunRocketAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GGunRocketAlt.TabIndex = 154
        '
        'lblA2GGunRocketAltVal
        '
        Me.lblA2GGunRocketAltVal.Location = New System.Drawing.Point(134, 203)
        Me.lblA2GGunRocketAltVal.Name = "lblA2GGunRocketAltVal"
        Me.lblA2GGunRocketAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GGunRocketAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GGunRocketAltVal.TabIndex = 153
        Me.lblA2GGunRocketAltVal.Text = "0"
        Me.lblA2GGunRocketAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GGunRocketAlt
        '
        Me.lblA2GGunRocketAlt.Location = New System.Drawing.Point(8, 203)
        Me.lblA2GGunRocketAlt.Name = "lblA2GGunRocketAlt"
        Me.lblA2GGunRocketAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GGunRocketAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GGunRocketAlt.TabIndex = 150
        Me.lblA2GGunRocketAlt.Text = "Gun and Rockets"
        '
        'numA2GGunRocketAlt
        '
        Me.numA2GGunRocketAlt.Location = New System.Drawing.Point(175, 200)
        Me.numA2GGunRocketAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GGunRocketAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GGunRocketAlt.Name = "numA2GGunRocketAlt"
        Me.numA2GGunRocketAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GGunRocketAlt.TabIndex = 152
        Me.numA2GGunRocketAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GGunRocketAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GGunRocketAltInfo
        '
        Me.lblA2GGunRocketAltInfo.Location = New System.Drawing.Point(194, 203)
        Me.lblA2GGunRocketAltInfo.Name = "lblA2GGunRocketAltInfo"
        Me.lblA2GGunRocketAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GGunRocketAltInfo.TabIndex = 151
        Me.lblA2GGunRocketAltInfo.Text = "feet"
        '
        'txtA2GClusterAlt
        '
        Me.txtA2GClusterAlt.Location = New System.Drawing.Point(246, 174)
        Me.txtA2GClusterAlt.Name = "txtA2GClusterAlt"
        Me.txtA2GClusterAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GClusterAlt.TabIndex = 149
        '
        'lblA2GClusterAltVal
        '
        Me.lblA2GClusterAltVal.Location = New System.Drawing.Point(134, 177)
        Me.lblA2GClusterAltVal.Name = "lblA2GClusterAltVal"
        Me.lblA2GClusterAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GClusterAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GClusterAltVal.TabIndex = 148
        Me.lblA2GClusterAltVal.Text = "0"
        Me.lblA2GClusterAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GClusterAlt
        '
        Me.lblA2GClusterAlt.Location = New System.Drawing.Point(8, 177)
        Me.lblA2GClusterAlt.Name = "lblA2GClusterAlt"
        Me.lblA2GClusterAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GClusterAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GClusterAlt.TabIndex = 145
        Me.lblA2GClusterAlt.Text = "Cluster Bomb"
        '
        'numA2GClusterAlt
        '
        Me.numA2GClusterAlt.Location = New System.Drawing.Point(175, 174)
        Me.numA2GClusterAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GClusterAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GClusterAlt.Name = "numA2GClusterAlt"
        Me.numA2GClusterAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GClusterAlt.TabIndex = 147
        Me.numA2GClusterAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GClusterAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GClusterAltInfo
        '
        Me.lblA2GClusterAltInfo.Location = New System.Drawing.Point(194, 177)
        Me.lblA2GClusterAltInfo.Name = "lblA2GClusterAltInfo"
        Me.lblA2GClusterAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GClusterAltInfo.TabIndex = 146
        Me.lblA2GClusterAltInfo.Text = "feet"
        '
        'txtA2GDumbLDAlt
        '
        Me.txtA2GDumbLDAlt.Location = New System.Drawing.Point(246, 148)
        Me.txtA2GDumbLDAlt.Name = "txtA2GDumbLDAlt"
        Me.txtA2GDumbLDAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GDumbLDAlt.TabIndex = 144
        '
        'lblA2GDumbLDAltVal
        '
        Me.lblA2GDumbLDAltVal.Location = New System.Drawing.Point(134, 151)
        Me.lblA2GDumbLDAltVal.Name = "lblA2GDumbLDAltVal"
        Me.lblA2GDumbLDAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GDumbLDAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GDumbLDAltVal.TabIndex = 143
        Me.lblA2GDumbLDAltVal.Text = "0"
        Me.lblA2GDumbLDAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GDumbLDAlt
        '
        Me.lblA2GDumbLDAlt.Location = New System.Drawing.Point(8, 151)
        Me.lblA2GDumbLDAlt.Name = "lblA2GDumbLDAlt"
        Me.lblA2GDumbLDAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GDumbLDAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GDumbLDAlt.TabIndex = 140
        Me.lblA2GDumbLDAlt.Text = "Dumb Bomb Low drag"
        '
        'numA2GDumbLDAlt
        '
        Me.numA2GDumbLDAlt.Location = New System.Drawing.Point(175, 148)
        Me.numA2GDumbLDAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GDumbLDAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GDumbLDAlt.Name = "numA2GDumbLDAlt"
        Me.numA2GDumbLDAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GDumbLDAlt.TabIndex = 142
        Me.numA2GDumbLDAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GDumbLDAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GDumbLDAltInfo
        '
        Me.lblA2GDumbLDAltInfo.Location = New System.Drawing.Point(194, 151)
        Me.lblA2GDumbLDAltInfo.Name = "lblA2GDumbLDAltInfo"
        Me.lblA2GDumbLDAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GDumbLDAltInfo.TabIndex = 141
        Me.lblA2GDumbLDAltInfo.Text = "feet"
        '
        'txtA2GDumbHDAlt
        '
        Me.txtA2GDumbHDAlt.Location = New System.Drawing.Point(246, 122)
        Me.txtA2GDumbHDAlt.Name = "txtA2GDumbHDAlt"
        Me.txtA2GDumbHDAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GDumbHDAlt.TabIndex = 139
        '
        'lblA2GDumbHDAltVal
        '
        Me.lblA2GDumbHDAltVal.Location = New System.Drawing.Point(134, 125)
        Me.lblA2GDumbHDAltVal.Name = "lblA2GDumbHDAltVal"
        Me.lblA2GDumbHDAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GDumbHDAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GDumbHDAltVal.TabIndex = 138
        Me.lblA2GDumbHDAltVal.Text = "0"
        Me.lblA2GDumbHDAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GDumbHDAlt
        '
        Me.lblA2GDumbHDAlt.Location = New System.Drawing.Point(8, 125)
        Me.lblA2GDumbHDAlt.Name = "lblA2GDumbHDAlt"
        Me.lblA2GDumbHDAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GDumbHDAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GDumbHDAlt.TabIndex = 135
        Me.lblA2GDumbHDAlt.Text = "Dumb Bomb High drag"
        '
        'numA2GDumbHDAlt
        '
        Me.numA2GDumbHDAlt.Location = New System.Drawing.Point(175, 122)
        Me.numA2GDumbHDAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GDumbHDAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GDumbHDAlt.Name = "numA2GDumbHDAlt"
        Me.numA2GDumbHDAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GDumbHDAlt.TabIndex = 137
        Me.numA2GDumbHDAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GDumbHDAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GDumbHDAltInfo
        '
        Me.lblA2GDumbHDAltInfo.Location = New System.Drawing.Point(194, 125)
        Me.lblA2GDumbHDAltInfo.Name = "lblA2GDumbHDAltInfo"
        Me.lblA2GDumbHDAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GDumbHDAltInfo.TabIndex = 136
        Me.lblA2GDumbHDAltInfo.Text = "feet"
        '
        'txtA2GGBUAlt
        '
        Me.txtA2GGBUAlt.Location = New System.Drawing.Point(246, 96)
        Me.txtA2GGBUAlt.Name = "txtA2GGBUAlt"
        Me.txtA2GGBUAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GGBUAlt.TabIndex = 134
        '
        'lblA2GGBUAltVal
        '
        Me.lblA2GGBUAltVal.Location = New System.Drawing.Point(134, 99)
        Me.lblA2GGBUAltVal.Name = "lblA2GGBUAltVal"
        Me.lblA2GGBUAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GGBUAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GGBUAltVal.TabIndex = 133
        Me.lblA2GGBUAltVal.Text = "0"
        Me.lblA2GGBUAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GGBUAlt
        '
        Me.lblA2GGBUAlt.Location = New System.Drawing.Point(8, 99)
        Me.lblA2GGBUAlt.Name = "lblA2GGBUAlt"
        Me.lblA2GGBUAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GGBUAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GGBUAlt.TabIndex = 130
        Me.lblA2GGBUAlt.Text = "Guided Bomb"
        '
        'numA2GGBUAlt
        '
        Me.numA2GGBUAlt.Location = New System.Drawing.Point(175, 96)
        Me.numA2GGBUAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GGBUAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GGBUAlt.Name = "numA2GGBUAlt"
        Me.numA2GGBUAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GGBUAlt.TabIndex = 132
        Me.numA2GGBUAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GGBUAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GGBUAltInfo
        '
        Me.lblA2GGBUAltInfo.Location = New System.Drawing.Point(194, 99)
        Me.lblA2GGBUAltInfo.Name = "lblA2GGBUAltInfo"
        Me.lblA2GGBUAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GGBUAltInfo.TabIndex = 131
        Me.lblA2GGBUAltInfo.Text = "feet"
        '
        'txtA2GAGMAlt
        '
        Me.txtA2GAGMAlt.Location = New System.Drawing.Point(246, 70)
        Me.txtA2GAGMAlt.Name = "txtA2GAGMAlt"
        Me.txtA2GAGMAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GAGMAlt.TabIndex = 129
        '
        'lblA2GAGMAltVal
        '
        Me.lblA2GAGMAltVal.Location = New System.Drawing.Point(134, 73)
        Me.lblA2GAGMAltVal.Name = "lblA2GAGMAltVal"
        Me.lblA2GAGMAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GAGMAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GAGMAltVal.TabIndex = 128
        Me.lblA2GAGMAltVal.Text = "0"
        Me.lblA2GAGMAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GAGMAlt
        '
        Me.lblA2GAGMAlt.Location = New System.Drawing.Point(8, 73)
        Me.lblA2GAGMAlt.Name = "lblA2GAGMAlt"
        Me.lblA2GAGMAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GAGMAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GAGMAlt.TabIndex = 125
        Me.lblA2GAGMAlt.Text = "Air to Ground Missile"
        '
        'numA2GAGMAlt
        '
        Me.numA2GAGMAlt.Location = New System.Drawing.Point(175, 70)
        Me.numA2GAGMAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GAGMAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GAGMAlt.Name = "numA2GAGMAlt"
        Me.numA2GAGMAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GAGMAlt.TabIndex = 127
        Me.numA2GAGMAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GAGMAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GAGMAltInfo
        '
        Me.lblA2GAGMAltInfo.Location = New System.Drawing.Point(194, 73)
        Me.lblA2GAGMAltInfo.Name = "lblA2GAGMAltInfo"
        Me.lblA2GAGMAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GAGMAltInfo.TabIndex = 126
        Me.lblA2GAGMAltInfo.Text = "feet"
        '
        'txtA2GHarmAlt
        '
        Me.txtA2GHarmAlt.Location = New System.Drawing.Point(246, 44)
        Me.txtA2GHarmAlt.Name = "txtA2GHarmAlt"
        Me.txtA2GHarmAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtA2GHarmAlt.TabIndex = 124
        '
        'lblA2GHarmAltVal
        '
        Me.lblA2GHarmAltVal.Location = New System.Drawing.Point(134, 47)
        Me.lblA2GHarmAltVal.Name = "lblA2GHarmAltVal"
        Me.lblA2GHarmAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA2GHarmAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblA2GHarmAltVal.TabIndex = 123
        Me.lblA2GHarmAltVal.Text = "0"
        Me.lblA2GHarmAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblA2GHarmAlt
        '
        Me.lblA2GHarmAlt.Location = New System.Drawing.Point(8, 47)
        Me.lblA2GHarmAlt.Name = "lblA2GHarmAlt"
        Me.lblA2GHarmAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2GHarmAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblA2GHarmAlt.TabIndex = 120
        Me.lblA2GHarmAlt.Text = "HARM"
        '
        'numA2GHarmAlt
        '
        Me.numA2GHarmAlt.Location = New System.Drawing.Point(175, 44)
        Me.numA2GHarmAlt.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numA2GHarmAlt.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numA2GHarmAlt.Name = "numA2GHarmAlt"
        Me.numA2GHarmAlt.Size = New System.Drawing.Size(18, 20)
        Me.numA2GHarmAlt.TabIndex = 122
        Me.numA2GHarmAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numA2GHarmAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblA2GHarmAltInfo
        '
        Me.lblA2GHarmAltInfo.Location = New System.Drawing.Point(194, 47)
        Me.lblA2GHarmAltInfo.Name = "lblA2GHarmAltInfo"
        Me.lblA2GHarmAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblA2GHarmAltInfo.TabIndex = 121
        Me.lblA2GHarmAltInfo.Text = "feet"
        '
        'grpRockets
        '
        Me.grpRockets.Controls.Add(Me.chbRktAltIsAgl)
        Me.grpRockets.Controls.Add(Me.btnRocketDefault)
        Me.grpRockets.Controls.Add(Me.txtRktPopupAlt)
        Me.grpRockets.Controls.Add(Me.lblRktPopupAltVal)
        Me.grpRockets.Controls.Add(Me.lblRktPopupAlt)
        Me.grpRockets.Controls.Add(Me.numRktPopupAlt)
        Me.grpRockets.Controls.Add(Me.lblRktPopupAltInfo)
        Me.grpRockets.Controls.Add(Me.txtRktPopupRange)
        Me.grpRockets.Controls.Add(Me.lblRktPopupRangeVal)
        Me.grpRockets.Controls.Add(Me.lblRktPopupRange)
        Me.grpRockets.Controls.Add(Me.numRktPopupRange)
        Me.grpRockets.Controls.Add(Me.lblRktPopupRangeInfo)
        Me.grpRockets.Controls.Add(Me.txtRktFireRange)
        Me.grpRockets.Controls.Add(Me.lblRktFireRangeVal)
        Me.grpRockets.Controls.Add(Me.lblRktFireRange)
        Me.grpRockets.Controls.Add(Me.numRktFireRange)
        Me.grpRockets.Controls.Add(Me.lblRktFireRangeInfo)
        Me.grpRockets.Controls.Add(Me.txtRktEmergencyAlt)
        Me.grpRockets.Controls.Add(Me.lblRktEmergencyAltVal)
        Me.grpRockets.Controls.Add(Me.lblRktEmergencyAlt)
        Me.grpRockets.Controls.Add(Me.numRktEmergencyAlt)
        Me.grpRockets.Controls.Add(Me.lblRktEmergencyAltInfo)
        Me.grpRockets.Controls.Add(Me.txtRktLowAlt)
        Me.grpRockets.Controls.Add(Me.lblRktLowAltVal)
        Me.grpRockets.Controls.Add(Me.lblRktLowAlt)
        Me.grpRockets.Controls.Add(Me.numRktLowAlt)
        Me.grpRockets.Controls.Add(Me.lblRktLowAltInfo)
        Me.grpRockets.Controls.Add(Me.txtRktPreferedAlt)
        Me.grpRockets.Controls.Add(Me.lblRktPreferedAltVal)
        Me.grpRockets.Controls.Add(Me.lblRktPreferedAlt)
        Me.grpRockets.Controls.Add(Me.numRktPreferedAlt)
        Me.grpRockets.Controls.Add(Me.lblRktPreferedAltInfo)
        Me.grpRockets.Controls.Add(Me.txtRktHighAlt)
        Me.grpRockets.Controls.Add(Me.lblRktHighAltVal)
        Me.grpRockets.Controls.Add(Me.lblRktHighAlt)
        Me.grpRockets.Controls.Add(Me.numRktHighAlt)
        Me.grpRockets.Controls.Add(Me.lblRktHighAltInfo)
        Me.grpRockets.Controls.Add(Me.txtRktAltIsAgl)
        Me.grpRockets.ForeColor = System.Drawing.Color.Black
        Me.grpRockets.Location = New System.Drawing.Point(428, 308)
        Me.grpRockets.Name = "grpRockets"
        Me.grpRockets.Size = New System.Drawing.Size(357, 254)
        Me.grpRockets.TabIndex = 8
        Me.grpRockets.TabStop = False
        Me.grpRockets.Text = "AI Rocket use"
        '
        'chbRktAltIsAgl
        '
        Me.chbRktAltIsAgl.AutoSize = True
        Me.chbRktAltIsAgl.Location = New System.Drawing.Point(60, 47)
        Me.chbRktAltIsAgl.Name = "chbRktAltIsAgl"
        Me.chbRktAltIsAgl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbRktAltIsAgl.Size = New System.Drawing.Size(110, 17)
        Me.chbRktAltIsAgl.TabIndex = 9
        Me.chbRktAltIsAgl.Text = "Rocket Alt is AGL"
        Me.chbRktAltIsAgl.UseVisualStyleBackColor = True
        '
        'btnRocketDefault
        '
        Me.btnRocketDefault.Location = New System.Drawing.Point(8, 16)
        Me.btnRocketDefault.Name = "btnRocketDefault"
        Me.btnRocketDefault.Size = New System.Drawing.Size(120, 23)
        Me.btnRocketDefault.TabIndex = 165
        Me.btnRocketDefault.Text = "Set default values"
        Me.btnRocketDefault.UseVisualStyleBackColor = True
        '
        'txtRktPopupAlt
        '
        Me.txtRktPopupAlt.Location = New System.Drawing.Point(246, 226)
        Me.txtRktPopupAlt.Name = "txtRktPopupAlt"
        Me.txtRktPopupAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtRktPopupAlt.TabIndex = 164
        '
        'lblRktPopupAltVal
        '
        Me.lblRktPopupAltVal.Location = New System.Drawing.Point(134, 229)
        Me.lblRktPopupAltVal.Name = "lblRktPopupAltVal"
        Me.lblRktPopupAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRktPopupAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRktPopupAltVal.TabIndex = 163
        Me.lblRktPopupAltVal.Text = "0"
        Me.lblRktPopupAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRktPopupAlt
        '
        Me.lblRktPopupAlt.Location = New System.Drawing.Point(8, 229)
        Me.lblRktPopupAlt.Name = "lblRktPopupAlt"
        Me.lblRktPopupAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRktPopupAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblRktPopupAlt.TabIndex = 160
        Me.lblRktPopupAlt.Text = "Rocket Popup Alt"
        '
        'numRktPopupAlt
        '
        Me.numRktPopupAlt.Location = New System.Drawing.Point(175, 226)
        Me.numRktPopupAlt.Maximum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.numRktPopupAlt.Name = "numRktPopupAlt"
        Me.numRktPopupAlt.Size = New System.Drawing.Size(18, 20)
        Me.numRktPopupAlt.TabIndex = 162
        Me.numRktPopupAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRktPopupAlt.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'lblRktPopupAltInfo
        '
        Me.lblRktPopupAltInfo.Location = New System.Drawing.Point(194, 229)
        Me.lblRktPopupAltInfo.Name = "lblRktPopupAltInfo"
        Me.lblRktPopupAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRktPopupAltInfo.TabIndex = 161
        Me.lblRktPopupAltInfo.Text = "feet"
        '
        'txtRktPopupRange
        '
        Me.txtRktPopupRange.Location = New System.Drawing.Point(246, 200)
        Me.txtRktPopupRange.Name = "txtRktPopupRange"
        Me.txtRktPopupRange.Size = New System.Drawing.Size(100, 20)
        Me.txtRktPopupRange.TabIndex = 159
        '
        'lblRktPopupRangeVal
        '
        Me.lblRktPopupRangeVal.Location = New System.Drawing.Point(134, 203)
        Me.lblRktPopupRangeVal.Name = "lblRktPopupRangeVal"
        Me.lblRktPopupRangeVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRktPopupRangeVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRktPopupRangeVal.TabIndex = 158
        Me.lblRktPopupRangeVal.Text = "0"
        Me.lblRktPopupRangeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRktPopupRange
        '
        Me.lblRktPopupRange.Location = New System.Drawing.Point(8, 203)
        Me.lblRktPopupRange.Name = "lblRktPopupRange"
        Me.lblRktPopupRange.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRktPopupRange.Size = New System.Drawing.Size(123, 14)
        Me.lblRktPopupRange.TabIndex = 155
        Me.lblRktPopupRange.Text = "Rocket Popup Range"
        '
        'numRktPopupRange
        '
        Me.numRktPopupRange.Location = New System.Drawing.Point(175, 200)
        Me.numRktPopupRange.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.numRktPopupRange.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.numRktPopupRange.Name = "numRktPopupRange"
        Me.numRktPopupRange.Size = New System.Drawing.Size(18, 20)
        Me.numRktPopupRange.TabIndex = 157
        Me.numRktPopupRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRktPopupRange.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblRktPopupRangeInfo
        '
        Me.lblRktPopupRangeInfo.Location = New System.Drawing.Point(194, 203)
        Me.lblRktPopupRangeInfo.Name = "lblRktPopupRangeInfo"
        Me.lblRktPopupRangeInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRktPopupRangeInfo.TabIndex = 156
        Me.lblRktPopupRangeInfo.Text = "feet"
        '
        'txtRktFireRange
        '
        Me.txtRktFireRange.Location = New System.Drawing.Point(246, 174)
        Me.txtRktFireRange.Name = "txtRktFireRange"
        Me.txtRktFireRange.Size = New System.Drawing.Size(100, 20)
        Me.txtRktFireRange.TabIndex = 154
        '
        'lblRktFireRangeVal
        '
        Me.lblRktFireRangeVal.Location = New System.Drawing.Point(134, 177)
        Me.lblRktFireRangeVal.Name = "lblRktFireRangeVal"
        Me.lblRktFireRangeVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRktFireRangeVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRktFireRangeVal.TabIndex = 153
        Me.lblRktFireRangeVal.Text = "0"
        Me.lblRktFireRangeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRktFireRange
        '
        Me.lblRktFireRange.Location = New System.Drawing.Point(8, 177)
        Me.lblRktFireRange.Name = "lblRktFireRange"
        Me.lblRktFireRange.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRktFireRange.Size = New System.Drawing.Size(123, 14)
        Me.lblRktFireRange.TabIndex = 150
        Me.lblRktFireRange.Text = "Rocket Fire Range"
        '
        'numRktFireRange
        '
        Me.numRktFireRange.Location = New System.Drawing.Point(175, 174)
        Me.numRktFireRange.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.numRktFireRange.Name = "numRktFireRange"
        Me.numRktFireRange.Size = New System.Drawing.Size(18, 20)
        Me.numRktFireRange.TabIndex = 152
        Me.numRktFireRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRktFireRange.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblRktFireRangeInfo
        '
        Me.lblRktFireRangeInfo.Location = New System.Drawing.Point(194, 177)
        Me.lblRktFireRangeInfo.Name = "lblRktFireRangeInfo"
        Me.lblRktFireRangeInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRktFireRangeInfo.TabIndex = 151
        Me.lblRktFireRangeInfo.Text = "feet"
        '
        'txtRktEmergencyAlt
        '
        Me.txtRktEmergencyAlt.Location = New System.Drawing.Point(246, 148)
        Me.txtRktEmergencyAlt.Name = "txtRktEmergencyAlt"
        Me.txtRktEmergencyAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtRktEmergencyAlt.TabIndex = 149
        '
        'lblRktEmergencyAltVal
        '
        Me.lblRktEmergencyAltVal.Location = New System.Drawing.Point(134, 151)
        Me.lblRktEmergencyAltVal.Name = "lblRktEmergencyAltVal"
        Me.lblRktEmergencyAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRktEmergencyAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRktEmergencyAltVal.TabIndex = 148
        Me.lblRktEmergencyAltVal.Text = "0"
        Me.lblRktEmergencyAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRktEmergencyAlt
        '
        Me.lblRktEmergencyAlt.Location = New System.Drawing.Point(8, 151)
        Me.lblRktEmergencyAlt.Name = "lblRktEmergencyAlt"
        Me.lblRktEmergencyAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRktEmergencyAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblRktEmergencyAlt.TabIndex = 145
        Me.lblRktEmergencyAlt.Text = "Rocket Emergency Alt"
        '
        'numRktEmergencyAlt
        '
        Me.numRktEmergencyAlt.Location = New System.Drawing.Point(175, 148)
        Me.numRktEmergencyAlt.Maximum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.numRktEmergencyAlt.Name = "numRktEmergencyAlt"
        Me.numRktEmergencyAlt.Size = New System.Drawing.Size(18, 20)
        Me.numRktEmergencyAlt.TabIndex = 147
        Me.numRktEmergencyAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRktEmergencyAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblRktEmergencyAltInfo
        '
        Me.lblRktEmergencyAltInfo.Location = New System.Drawing.Point(194, 151)
        Me.lblRktEmergencyAltInfo.Name = "lblRktEmergencyAltInfo"
        Me.lblRktEmergencyAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRktEmergencyAltInfo.TabIndex = 146
        Me.lblRktEmergencyAltInfo.Text = "feet"
        '
        'txtRktLowAlt
        '
        Me.txtRktLowAlt.Location = New System.Drawing.Point(246, 122)
        Me.txtRktLowAlt.Name = "txtRktLowAlt"
        Me.txtRktLowAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtRktLowAlt.TabIndex = 139
        '
        'lblRktLowAltVal
        '
        Me.lblRktLowAltVal.Location = New System.Drawing.Point(134, 125)
        Me.lblRktLowAltVal.Name = "lblRktLowAltVal"
        Me.lblRktLowAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRktLowAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRktLowAltVal.TabIndex = 138
        Me.lblRktLowAltVal.Text = "0"
        Me.lblRktLowAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRktLowAlt
        '
        Me.lblRktLowAlt.Location = New System.Drawing.Point(8, 125)
        Me.lblRktLowAlt.Name = "lblRktLowAlt"
        Me.lblRktLowAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRktLowAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblRktLowAlt.TabIndex = 135
        Me.lblRktLowAlt.Text = "Rocket Low Alt"
        '
        'numRktLowAlt
        '
        Me.numRktLowAlt.Location = New System.Drawing.Point(175, 122)
        Me.numRktLowAlt.Maximum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.numRktLowAlt.Name = "numRktLowAlt"
        Me.numRktLowAlt.Size = New System.Drawing.Size(18, 20)
        Me.numRktLowAlt.TabIndex = 137
        Me.numRktLowAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRktLowAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblRktLowAltInfo
        '
        Me.lblRktLowAltInfo.Location = New System.Drawing.Point(194, 125)
        Me.lblRktLowAltInfo.Name = "lblRktLowAltInfo"
        Me.lblRktLowAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRktLowAltInfo.TabIndex = 136
        Me.lblRktLowAltInfo.Text = "feet"
        '
        'txtRktPreferedAlt
        '
        Me.txtRktPreferedAlt.Location = New System.Drawing.Point(246, 96)
        Me.txtRktPreferedAlt.Name = "txtRktPreferedAlt"
        Me.txtRktPreferedAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtRktPreferedAlt.TabIndex = 134
        '
        'lblRktPreferedAltVal
        '
        Me.lblRktPreferedAltVal.Location = New System.Drawing.Point(134, 99)
        Me.lblRktPreferedAltVal.Name = "lblRktPreferedAltVal"
        Me.lblRktPreferedAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRktPreferedAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRktPreferedAltVal.TabIndex = 133
        Me.lblRktPreferedAltVal.Text = "0"
        Me.lblRktPreferedAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRktPreferedAlt
        '
        Me.lblRktPreferedAlt.Location = New System.Drawing.Point(8, 99)
        Me.lblRktPreferedAlt.Name = "lblRktPreferedAlt"
        Me.lblRktPreferedAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRktPreferedAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblRktPreferedAlt.TabIndex = 130
        Me.lblRktPreferedAlt.Text = "Rocket Prefered Alt"
        '
        'numRktPreferedAlt
        '
        Me.numRktPreferedAlt.Location = New System.Drawing.Point(175, 96)
        Me.numRktPreferedAlt.Maximum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.numRktPreferedAlt.Name = "numRktPreferedAlt"
        Me.numRktPreferedAlt.Size = New System.Drawing.Size(18, 20)
        Me.numRktPreferedAlt.TabIndex = 132
        Me.numRktPreferedAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRktPreferedAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblRktPreferedAltInfo
        '
        Me.lblRktPreferedAltInfo.Location = New System.Drawing.Point(194, 99)
        Me.lblRktPreferedAltInfo.Name = "lblRktPreferedAltInfo"
        Me.lblRktPreferedAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRktPreferedAltInfo.TabIndex = 131
        Me.lblRktPreferedAltInfo.Text = "feet"
        '
        'txtRktHighAlt
        '
        Me.txtRktHighAlt.Location = New System.Drawing.Point(246, 70)
        Me.txtRktHighAlt.Name = "txtRktHighAlt"
        Me.txtRktHighAlt.Size = New System.Drawing.Size(100, 20)
        Me.txtRktHighAlt.TabIndex = 129
        '
        'lblRktHighAltVal
        '
        Me.lblRktHighAltVal.Location = New System.Drawing.Point(134, 73)
        Me.lblRktHighAltVal.Name = "lblRktHighAltVal"
        Me.lblRktHighAltVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRktHighAltVal.Size = New System.Drawing.Size(40, 13)
        Me.lblRktHighAltVal.TabIndex = 128
        Me.lblRktHighAltVal.Text = "0"
        Me.lblRktHighAltVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRktHighAlt
        '
        Me.lblRktHighAlt.Location = New System.Drawing.Point(8, 73)
        Me.lblRktHighAlt.Name = "lblRktHighAlt"
        Me.lblRktHighAlt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRktHighAlt.Size = New System.Drawing.Size(123, 14)
        Me.lblRktHighAlt.TabIndex = 125
        Me.lblRktHighAlt.Text = "Rocket High Alt"
        '
        'numRktHighAlt
        '
        Me.numRktHighAlt.Location = New System.Drawing.Point(175, 70)
        Me.numRktHighAlt.Maximum = New Decimal(New Integer() {8000, 0, 0, 0})
        Me.numRktHighAlt.Name = "numRktHighAlt"
        Me.numRktHighAlt.Size = New System.Drawing.Size(18, 20)
        Me.numRktHighAlt.TabIndex = 127
        Me.numRktHighAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numRktHighAlt.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblRktHighAltInfo
        '
        Me.lblRktHighAltInfo.Location = New System.Drawing.Point(194, 73)
        Me.lblRktHighAltInfo.Name = "lblRktHighAltInfo"
        Me.lblRktHighAltInfo.Size = New System.Drawing.Size(48, 14)
        Me.lblRktHighAltInfo.TabIndex = 126
        Me.lblRktHighAltInfo.Text = "feet"
        '
        'txtRktAltIsAgl
        '
        Me.txtRktAltIsAgl.Location = New System.Drawing.Point(246, 44)
        Me.txtRktAltIsAgl.Name = "txtRktAltIsAgl"
        Me.txtRktAltIsAgl.Size = New System.Drawing.Size(100, 20)
        Me.txtRktAltIsAgl.TabIndex = 124
        '
        'cntWeapons
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpRockets)
        Me.Controls.Add(Me.grpHardpoints)
        Me.Controls.Add(Me.grpGun)
        Me.Controls.Add(Me.grpWeapons)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntWeapons"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpHardpoints.ResumeLayout(False)
        Me.grpHardpoints.PerformLayout()
        Me.grpGun.ResumeLayout(False)
        Me.grpGun.PerformLayout()
        CType(Me.numGunYaw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGunPitch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGunEffect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGunTrailID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpWeapons.ResumeLayout(False)
        Me.grpWeapons.PerformLayout()
        CType(Me.numMaxRippleCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GCameraAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GGunRocketAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GClusterAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GDumbLDAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GDumbHDAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GGBUAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GAGMAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numA2GHarmAlt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRockets.ResumeLayout(False)
        Me.grpRockets.PerformLayout()
        CType(Me.numRktPopupAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRktPopupRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRktFireRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRktEmergencyAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRktLowAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRktPreferedAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRktHighAlt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
