Partial Class cntLights
    Inherits System.Windows.Forms.UserControl

    'NOTE: Das Folgende ist für den Windows Form Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpWingFlash = New System.Windows.Forms.GroupBox()
        Me.lblAnimWingFlashOffTime = New System.Windows.Forms.Label()
        Me.txtAnimWingFlashOffTime = New System.Windows.Forms.TextBox()
        Me.lblAnimWingFlashOffTimeInfo = New System.Windows.Forms.Label()
        Me.lblAnimWingFlashOnTimeInfo = New System.Windows.Forms.Label()
        Me.txtAnimWingFlashOnTime = New System.Windows.Forms.TextBox()
        Me.lblAnimWingFlashOffTimeVal = New System.Windows.Forms.Label()
        Me.numAnimWingFlashOffTime = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWingFlashOnTimeVal = New System.Windows.Forms.Label()
        Me.numAnimWingFlashOnTime = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimWingFlashOnTime = New System.Windows.Forms.Label()
        Me.grpStrobe = New System.Windows.Forms.GroupBox()
        Me.lblAnimStrobeOffTime = New System.Windows.Forms.Label()
        Me.txtAnimStrobeOffTime = New System.Windows.Forms.TextBox()
        Me.lblAnimStrobeOffTimeInfo = New System.Windows.Forms.Label()
        Me.lblAnimStrobeOnTimeInfo = New System.Windows.Forms.Label()
        Me.txtAnimStrobeOnTime = New System.Windows.Forms.TextBox()
        Me.lblAnimStrobeOffTimeVal = New System.Windows.Forms.Label()
        Me.numAnimStrobeOffTime = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimStrobeOnTimeVal = New System.Windows.Forms.Label()
        Me.numAnimStrobeOnTime = New System.Windows.Forms.NumericUpDown()
        Me.lbAnimStrobeOnTime = New System.Windows.Forms.Label()
        Me.grpLight12 = New System.Windows.Forms.GroupBox()
        Me.trbLight12Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc12 = New System.Windows.Forms.Button()
        Me.btnChangeColor12 = New System.Windows.Forms.Button()
        Me.lblLight12Color2Val = New System.Windows.Forms.Label()
        Me.numLight12Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight12RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight12Radius = New System.Windows.Forms.Label()
        Me.lblLight12AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight12Type = New System.Windows.Forms.Label()
        Me.cboLight12Type = New System.Windows.Forms.ComboBox()
        Me.lblLight12ColorVal = New System.Windows.Forms.Label()
        Me.lblLight12Position = New System.Windows.Forms.Label()
        Me.lblLight12PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight12PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight12PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight12 = New System.Windows.Forms.TextBox()
        Me.lblLight12Color = New System.Windows.Forms.Label()
        Me.cboLight12Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude12 = New System.Windows.Forms.CheckBox()
        Me.lblLight12Attenuation = New System.Windows.Forms.Label()
        Me.grpLight11 = New System.Windows.Forms.GroupBox()
        Me.trbLight11Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc11 = New System.Windows.Forms.Button()
        Me.btnChangeColor11 = New System.Windows.Forms.Button()
        Me.lblLight11Color2Val = New System.Windows.Forms.Label()
        Me.numLight11Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight11RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight11Radius = New System.Windows.Forms.Label()
        Me.lblLight11AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight11Type = New System.Windows.Forms.Label()
        Me.cboLight11Type = New System.Windows.Forms.ComboBox()
        Me.lblLight11ColorVal = New System.Windows.Forms.Label()
        Me.lblLight11Position = New System.Windows.Forms.Label()
        Me.lblLight11PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight11PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight11PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight11 = New System.Windows.Forms.TextBox()
        Me.lblLight11Color = New System.Windows.Forms.Label()
        Me.cboLight11Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude11 = New System.Windows.Forms.CheckBox()
        Me.lblLight11Attenuation = New System.Windows.Forms.Label()
        Me.grpLight10 = New System.Windows.Forms.GroupBox()
        Me.trbLight10Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc10 = New System.Windows.Forms.Button()
        Me.btnChangeColor10 = New System.Windows.Forms.Button()
        Me.lblLight10Color2Val = New System.Windows.Forms.Label()
        Me.numLight10Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight10RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight10Radius = New System.Windows.Forms.Label()
        Me.lblLight10AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight10Type = New System.Windows.Forms.Label()
        Me.cboLight10Type = New System.Windows.Forms.ComboBox()
        Me.lblLight10ColorVal = New System.Windows.Forms.Label()
        Me.lblLight10Position = New System.Windows.Forms.Label()
        Me.lblLight10PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight10PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight10PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight10 = New System.Windows.Forms.TextBox()
        Me.lblLight10Color = New System.Windows.Forms.Label()
        Me.cboLight10Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude10 = New System.Windows.Forms.CheckBox()
        Me.lblLight10Attenuation = New System.Windows.Forms.Label()
        Me.grpLight9 = New System.Windows.Forms.GroupBox()
        Me.trbLight9Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc9 = New System.Windows.Forms.Button()
        Me.btnChangeColor9 = New System.Windows.Forms.Button()
        Me.lblLight9Color2Val = New System.Windows.Forms.Label()
        Me.numLight9Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight9RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight9Radius = New System.Windows.Forms.Label()
        Me.lblLight9AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight9Type = New System.Windows.Forms.Label()
        Me.cboLight9Type = New System.Windows.Forms.ComboBox()
        Me.lblLight9ColorVal = New System.Windows.Forms.Label()
        Me.lblLight9Position = New System.Windows.Forms.Label()
        Me.lblLight9PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight9PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight9PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight9 = New System.Windows.Forms.TextBox()
        Me.lblLight9Color = New System.Windows.Forms.Label()
        Me.cboLight9Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude9 = New System.Windows.Forms.CheckBox()
        Me.lblLight9Attenuation = New System.Windows.Forms.Label()
        Me.grpLight8 = New System.Windows.Forms.GroupBox()
        Me.trbLight8Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc8 = New System.Windows.Forms.Button()
        Me.btnChangeColor8 = New System.Windows.Forms.Button()
        Me.lblLight8Color2Val = New System.Windows.Forms.Label()
        Me.numLight8Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight8RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight8Radius = New System.Windows.Forms.Label()
        Me.lblLight8AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight8Type = New System.Windows.Forms.Label()
        Me.cboLight8Type = New System.Windows.Forms.ComboBox()
        Me.lblLight8ColorVal = New System.Windows.Forms.Label()
        Me.lblLight8Position = New System.Windows.Forms.Label()
        Me.lblLight8PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight8PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight8PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight8 = New System.Windows.Forms.TextBox()
        Me.lblLight8Color = New System.Windows.Forms.Label()
        Me.cboLight8Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude8 = New System.Windows.Forms.CheckBox()
        Me.lblLight8Attenuation = New System.Windows.Forms.Label()
        Me.grpLight4 = New System.Windows.Forms.GroupBox()
        Me.trbLight4Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc4 = New System.Windows.Forms.Button()
        Me.btnChangeColor4 = New System.Windows.Forms.Button()
        Me.lblLight4Color2Val = New System.Windows.Forms.Label()
        Me.numLight4Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight4RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight4Radius = New System.Windows.Forms.Label()
        Me.lblLight4AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight4Type = New System.Windows.Forms.Label()
        Me.cboLight4Type = New System.Windows.Forms.ComboBox()
        Me.lblLight4ColorVal = New System.Windows.Forms.Label()
        Me.lblLight4Position = New System.Windows.Forms.Label()
        Me.lblLight4PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight4PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight4PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight4 = New System.Windows.Forms.TextBox()
        Me.lblLight4Color = New System.Windows.Forms.Label()
        Me.cboLight4Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude4 = New System.Windows.Forms.CheckBox()
        Me.lblLight4Attenuation = New System.Windows.Forms.Label()
        Me.grpLight7 = New System.Windows.Forms.GroupBox()
        Me.trbLight7Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc7 = New System.Windows.Forms.Button()
        Me.btnChangeColor7 = New System.Windows.Forms.Button()
        Me.lblLight7Color2Val = New System.Windows.Forms.Label()
        Me.numLight7Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight7RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight7Radius = New System.Windows.Forms.Label()
        Me.lblLight7AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight7Type = New System.Windows.Forms.Label()
        Me.cboLight7Type = New System.Windows.Forms.ComboBox()
        Me.lblLight7ColorVal = New System.Windows.Forms.Label()
        Me.lblLight7Position = New System.Windows.Forms.Label()
        Me.lblLight7PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight7PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight7PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight7 = New System.Windows.Forms.TextBox()
        Me.lblLight7Color = New System.Windows.Forms.Label()
        Me.cboLight7Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude7 = New System.Windows.Forms.CheckBox()
        Me.lblLight7Attenuation = New System.Windows.Forms.Label()
        Me.grpLight6 = New System.Windows.Forms.GroupBox()
        Me.trbLight6Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc6 = New System.Windows.Forms.Button()
        Me.btnChangeColor6 = New System.Windows.Forms.Button()
        Me.lblLight6Color2Val = New System.Windows.Forms.Label()
        Me.numLight6Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight6RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight6Radius = New System.Windows.Forms.Label()
        Me.lblLight6AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight6Type = New System.Windows.Forms.Label()
        Me.cboLight6Type = New System.Windows.Forms.ComboBox()
        Me.lblLight6ColorVal = New System.Windows.Forms.Label()
        Me.lblLight6Position = New System.Windows.Forms.Label()
        Me.lblLight6PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight6PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight6PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight6 = New System.Windows.Forms.TextBox()
        Me.lblLight6Color = New System.Windows.Forms.Label()
        Me.cboLight6Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude6 = New System.Windows.Forms.CheckBox()
        Me.lblLight6Attenuation = New System.Windows.Forms.Label()
        Me.grpLight3 = New System.Windows.Forms.GroupBox()
        Me.trbLight3Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc3 = New System.Windows.Forms.Button()
        Me.btnChangeColor3 = New System.Windows.Forms.Button()
        Me.lblLight3Color2Val = New System.Windows.Forms.Label()
        Me.numLight3Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight3RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight3Radius = New System.Windows.Forms.Label()
        Me.lblLight3AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight3Type = New System.Windows.Forms.Label()
        Me.cboLight3Type = New System.Windows.Forms.ComboBox()
        Me.lblLight3ColorVal = New System.Windows.Forms.Label()
        Me.lblLight3Position = New System.Windows.Forms.Label()
        Me.lblLight3PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight3PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight3PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight3 = New System.Windows.Forms.TextBox()
        Me.lblLight3Color = New System.Windows.Forms.Label()
        Me.cboLight3Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude3 = New System.Windows.Forms.CheckBox()
        Me.lblLight3Attenuation = New System.Windows.Forms.Label()
        Me.grpLight5 = New System.Windows.Forms.GroupBox()
        Me.trbLight5Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc5 = New System.Windows.Forms.Button()
        Me.btnChangeColor5 = New System.Windows.Forms.Button()
        Me.lblLight5Color2Val = New System.Windows.Forms.Label()
        Me.numLight5Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight5RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight5Radius = New System.Windows.Forms.Label()
        Me.lblLight5AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight5Type = New System.Windows.Forms.Label()
        Me.cboLight5Type = New System.Windows.Forms.ComboBox()
        Me.lblLight5ColorVal = New System.Windows.Forms.Label()
        Me.lblLight5Position = New System.Windows.Forms.Label()
        Me.lblLight5PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight5PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight5PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight5 = New System.Windows.Forms.TextBox()
        Me.lblLight5Color = New System.Windows.Forms.Label()
        Me.cboLight5Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude5 = New System.Windows.Forms.CheckBox()
        Me.lblLight5Attenuation = New System.Windows.Forms.Label()
        Me.grpLight2 = New System.Windows.Forms.GroupBox()
        Me.trbLight2Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc2 = New System.Windows.Forms.Button()
        Me.btnChangeColor2 = New System.Windows.Forms.Button()
        Me.lblLight2Color2Val = New System.Windows.Forms.Label()
        Me.numLight2Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight2RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight2Radius = New System.Windows.Forms.Label()
        Me.lblLight2AttenuationVal = New System.Windows.Forms.Label()
        Me.lblLight2Type = New System.Windows.Forms.Label()
        Me.cboLight2Type = New System.Windows.Forms.ComboBox()
        Me.lblLight2ColorVal = New System.Windows.Forms.Label()
        Me.lblLight2Position = New System.Windows.Forms.Label()
        Me.lblLight2PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight2PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight2PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight2 = New System.Windows.Forms.TextBox()
        Me.lblLight2Color = New System.Windows.Forms.Label()
        Me.cboLight2Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude2 = New System.Windows.Forms.CheckBox()
        Me.lblLight2Attenuation = New System.Windows.Forms.Label()
        Me.grpLight1 = New System.Windows.Forms.GroupBox()
        Me.lblLight1AttenuationVal = New System.Windows.Forms.Label()
        Me.trbLight1Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnChangeLoc1 = New System.Windows.Forms.Button()
        Me.btnChangeColor1 = New System.Windows.Forms.Button()
        Me.lblLight1Color2Val = New System.Windows.Forms.Label()
        Me.numLight1Radius = New System.Windows.Forms.NumericUpDown()
        Me.lblLight1RadiusVal = New System.Windows.Forms.Label()
        Me.lblLight1Radius = New System.Windows.Forms.Label()
        Me.lblLight1Type = New System.Windows.Forms.Label()
        Me.cboLight1Type = New System.Windows.Forms.ComboBox()
        Me.lblLight1ColorVal = New System.Windows.Forms.Label()
        Me.lblLight1Position = New System.Windows.Forms.Label()
        Me.lblLight1PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblLight1PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblLight1PositionVal_X = New System.Windows.Forms.Label()
        Me.txtLight1 = New System.Windows.Forms.TextBox()
        Me.lblLight1Color = New System.Windows.Forms.Label()
        Me.cboLight1Color = New System.Windows.Forms.ComboBox()
        Me.chbLightInclude1 = New System.Windows.Forms.CheckBox()
        Me.lblLight1Attenuation = New System.Windows.Forms.Label()
        Me.ttpLights = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpFormationLights = New System.Windows.Forms.GroupBox()
        Me.lblNumFormationLightLevelsInfo = New System.Windows.Forms.Label()
        Me.txtNumFormationLightLevels = New System.Windows.Forms.TextBox()
        Me.lblNumFormationLightLevelsVal = New System.Windows.Forms.Label()
        Me.numNumFormationLightLevels = New System.Windows.Forms.NumericUpDown()
        Me.lblNumFormationLightLevels = New System.Windows.Forms.Label()
        Me.grpWingFlash.SuspendLayout()
        CType(Me.numAnimWingFlashOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimWingFlashOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStrobe.SuspendLayout()
        CType(Me.numAnimStrobeOffTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimStrobeOnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight12.SuspendLayout()
        CType(Me.trbLight12Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight12Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight11.SuspendLayout()
        CType(Me.trbLight11Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight11Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight10.SuspendLayout()
        CType(Me.trbLight10Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight10Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight9.SuspendLayout()
        CType(Me.trbLight9Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight9Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight8.SuspendLayout()
        CType(Me.trbLight8Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight8Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight4.SuspendLayout()
        CType(Me.trbLight4Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight4Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight7.SuspendLayout()
        CType(Me.trbLight7Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight7Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight6.SuspendLayout()
        CType(Me.trbLight6Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight6Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight3.SuspendLayout()
        CType(Me.trbLight3Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight3Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight5.SuspendLayout()
        CType(Me.trbLight5Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight5Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight2.SuspendLayout()
        CType(Me.trbLight2Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight2Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLight1.SuspendLayout()
        CType(Me.trbLight1Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLight1Radius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFormationLights.SuspendLayout()
        CType(Me.numNumFormationLightLevels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpWingFlash
        '
        Me.grpWingFlash.Controls.Add(Me.lblAnimWingFlashOffTime)
        Me.grpWingFlash.Controls.Add(Me.txtAnimWingFlashOffTime)
        Me.grpWingFlash.Controls.Add(Me.lblAnimWingFlashOffTimeInfo)
        Me.grpWingFlash.Controls.Add(Me.lblAnimWingFlashOnTimeInfo)
        Me.grpWingFlash.Controls.Add(Me.txtAnimWingFlashOnTime)
        Me.grpWingFlash.Controls.Add(Me.lblAnimWingFlashOffTimeVal)
        Me.grpWingFlash.Controls.Add(Me.numAnimWingFlashOffTime)
        Me.grpWingFlash.Controls.Add(Me.lblAnimWingFlashOnTimeVal)
        Me.grpWingFlash.Controls.Add(Me.numAnimWingFlashOnTime)
        Me.grpWingFlash.Controls.Add(Me.lblAnimWingFlashOnTime)
        Me.grpWingFlash.ForeColor = System.Drawing.Color.Black
        Me.grpWingFlash.Location = New System.Drawing.Point(392, 519)
        Me.grpWingFlash.Name = "grpWingFlash"
        Me.grpWingFlash.Size = New System.Drawing.Size(380, 80)
        Me.grpWingFlash.TabIndex = 210
        Me.grpWingFlash.TabStop = False
        Me.grpWingFlash.Text = "Wing Flash"
        '
        'lblAnimWingFlashOffTime
        '
        Me.lblAnimWingFlashOffTime.Location = New System.Drawing.Point(24, 51)
        Me.lblAnimWingFlashOffTime.Name = "lblAnimWingFlashOffTime"
        Me.lblAnimWingFlashOffTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFlashOffTime.Size = New System.Drawing.Size(84, 15)
        Me.lblAnimWingFlashOffTime.TabIndex = 178
        Me.lblAnimWingFlashOffTime.Text = "Flash Off Time"
        '
        'txtAnimWingFlashOffTime
        '
        Me.txtAnimWingFlashOffTime.Location = New System.Drawing.Point(223, 48)
        Me.txtAnimWingFlashOffTime.Name = "txtAnimWingFlashOffTime"
        Me.txtAnimWingFlashOffTime.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimWingFlashOffTime.TabIndex = 176
        '
        'lblAnimWingFlashOffTimeInfo
        '
        Me.lblAnimWingFlashOffTimeInfo.Location = New System.Drawing.Point(171, 52)
        Me.lblAnimWingFlashOffTimeInfo.Name = "lblAnimWingFlashOffTimeInfo"
        Me.lblAnimWingFlashOffTimeInfo.Size = New System.Drawing.Size(48, 15)
        Me.lblAnimWingFlashOffTimeInfo.TabIndex = 174
        Me.lblAnimWingFlashOffTimeInfo.Text = "sec"
        '
        'lblAnimWingFlashOnTimeInfo
        '
        Me.lblAnimWingFlashOnTimeInfo.Location = New System.Drawing.Point(171, 23)
        Me.lblAnimWingFlashOnTimeInfo.Name = "lblAnimWingFlashOnTimeInfo"
        Me.lblAnimWingFlashOnTimeInfo.Size = New System.Drawing.Size(48, 15)
        Me.lblAnimWingFlashOnTimeInfo.TabIndex = 173
        Me.lblAnimWingFlashOnTimeInfo.Text = "sec"
        '
        'txtAnimWingFlashOnTime
        '
        Me.txtAnimWingFlashOnTime.Location = New System.Drawing.Point(223, 20)
        Me.txtAnimWingFlashOnTime.Name = "txtAnimWingFlashOnTime"
        Me.txtAnimWingFlashOnTime.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimWingFlashOnTime.TabIndex = 172
        '
        'lblAnimWingFlashOffTimeVal
        '
        Me.lblAnimWingFlashOffTimeVal.Location = New System.Drawing.Point(111, 52)
        Me.lblAnimWingFlashOffTimeVal.Name = "lblAnimWingFlashOffTimeVal"
        Me.lblAnimWingFlashOffTimeVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFlashOffTimeVal.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimWingFlashOffTimeVal.TabIndex = 169
        Me.lblAnimWingFlashOffTimeVal.Text = "0.00"
        '
        'numAnimWingFlashOffTime
        '
        Me.numAnimWingFlashOffTime.Location = New System.Drawing.Point(152, 48)
        Me.numAnimWingFlashOffTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWingFlashOffTime.Name = "numAnimWingFlashOffTime"
        Me.numAnimWingFlashOffTime.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWingFlashOffTime.TabIndex = 168
        Me.numAnimWingFlashOffTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimWingFlashOnTimeVal
        '
        Me.lblAnimWingFlashOnTimeVal.Location = New System.Drawing.Point(111, 24)
        Me.lblAnimWingFlashOnTimeVal.Name = "lblAnimWingFlashOnTimeVal"
        Me.lblAnimWingFlashOnTimeVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFlashOnTimeVal.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimWingFlashOnTimeVal.TabIndex = 167
        Me.lblAnimWingFlashOnTimeVal.Text = "0.00"
        '
        'numAnimWingFlashOnTime
        '
        Me.numAnimWingFlashOnTime.Location = New System.Drawing.Point(152, 20)
        Me.numAnimWingFlashOnTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimWingFlashOnTime.Name = "numAnimWingFlashOnTime"
        Me.numAnimWingFlashOnTime.Size = New System.Drawing.Size(18, 20)
        Me.numAnimWingFlashOnTime.TabIndex = 166
        Me.numAnimWingFlashOnTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimWingFlashOnTime
        '
        Me.lblAnimWingFlashOnTime.Location = New System.Drawing.Point(24, 24)
        Me.lblAnimWingFlashOnTime.Name = "lblAnimWingFlashOnTime"
        Me.lblAnimWingFlashOnTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimWingFlashOnTime.Size = New System.Drawing.Size(84, 15)
        Me.lblAnimWingFlashOnTime.TabIndex = 165
        Me.lblAnimWingFlashOnTime.Text = "Flash On Time"
        '
        'grpStrobe
        '
        Me.grpStrobe.Controls.Add(Me.lblAnimStrobeOffTime)
        Me.grpStrobe.Controls.Add(Me.txtAnimStrobeOffTime)
        Me.grpStrobe.Controls.Add(Me.lblAnimStrobeOffTimeInfo)
        Me.grpStrobe.Controls.Add(Me.lblAnimStrobeOnTimeInfo)
        Me.grpStrobe.Controls.Add(Me.txtAnimStrobeOnTime)
        Me.grpStrobe.Controls.Add(Me.lblAnimStrobeOffTimeVal)
        Me.grpStrobe.Controls.Add(Me.numAnimStrobeOffTime)
        Me.grpStrobe.Controls.Add(Me.lblAnimStrobeOnTimeVal)
        Me.grpStrobe.Controls.Add(Me.numAnimStrobeOnTime)
        Me.grpStrobe.Controls.Add(Me.lbAnimStrobeOnTime)
        Me.grpStrobe.ForeColor = System.Drawing.Color.Black
        Me.grpStrobe.Location = New System.Drawing.Point(6, 519)
        Me.grpStrobe.Name = "grpStrobe"
        Me.grpStrobe.Size = New System.Drawing.Size(380, 80)
        Me.grpStrobe.TabIndex = 209
        Me.grpStrobe.TabStop = False
        Me.grpStrobe.Text = "Strobe"
        '
        'lblAnimStrobeOffTime
        '
        Me.lblAnimStrobeOffTime.Location = New System.Drawing.Point(24, 51)
        Me.lblAnimStrobeOffTime.Name = "lblAnimStrobeOffTime"
        Me.lblAnimStrobeOffTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimStrobeOffTime.Size = New System.Drawing.Size(84, 15)
        Me.lblAnimStrobeOffTime.TabIndex = 178
        Me.lblAnimStrobeOffTime.Text = "Strobe Off Time"
        '
        'txtAnimStrobeOffTime
        '
        Me.txtAnimStrobeOffTime.Location = New System.Drawing.Point(223, 48)
        Me.txtAnimStrobeOffTime.Name = "txtAnimStrobeOffTime"
        Me.txtAnimStrobeOffTime.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimStrobeOffTime.TabIndex = 176
        '
        'lblAnimStrobeOffTimeInfo
        '
        Me.lblAnimStrobeOffTimeInfo.Location = New System.Drawing.Point(171, 52)
        Me.lblAnimStrobeOffTimeInfo.Name = "lblAnimStrobeOffTimeInfo"
        Me.lblAnimStrobeOffTimeInfo.Size = New System.Drawing.Size(48, 15)
        Me.lblAnimStrobeOffTimeInfo.TabIndex = 174
        Me.lblAnimStrobeOffTimeInfo.Text = "sec"
        '
        'lblAnimStrobeOnTimeInfo
        '
        Me.lblAnimStrobeOnTimeInfo.Location = New System.Drawing.Point(171, 23)
        Me.lblAnimStrobeOnTimeInfo.Name = "lblAnimStrobeOnTimeInfo"
        Me.lblAnimStrobeOnTimeInfo.Size = New System.Drawing.Size(48, 15)
        Me.lblAnimStrobeOnTimeInfo.TabIndex = 173
        Me.lblAnimStrobeOnTimeInfo.Text = "sec"
        '
        'txtAnimStrobeOnTime
        '
        Me.txtAnimStrobeOnTime.Location = New System.Drawing.Point(223, 20)
        Me.txtAnimStrobeOnTime.Name = "txtAnimStrobeOnTime"
        Me.txtAnimStrobeOnTime.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimStrobeOnTime.TabIndex = 172
        '
        'lblAnimStrobeOffTimeVal
        '
        Me.lblAnimStrobeOffTimeVal.Location = New System.Drawing.Point(111, 52)
        Me.lblAnimStrobeOffTimeVal.Name = "lblAnimStrobeOffTimeVal"
        Me.lblAnimStrobeOffTimeVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimStrobeOffTimeVal.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimStrobeOffTimeVal.TabIndex = 169
        Me.lblAnimStrobeOffTimeVal.Text = "0.00"
        '
        'numAnimStrobeOffTime
        '
        Me.numAnimStrobeOffTime.Location = New System.Drawing.Point(152, 48)
        Me.numAnimStrobeOffTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimStrobeOffTime.Name = "numAnimStrobeOffTime"
        Me.numAnimStrobeOffTime.Size = New System.Drawing.Size(18, 20)
        Me.numAnimStrobeOffTime.TabIndex = 168
        Me.numAnimStrobeOffTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimStrobeOnTimeVal
        '
        Me.lblAnimStrobeOnTimeVal.Location = New System.Drawing.Point(111, 24)
        Me.lblAnimStrobeOnTimeVal.Name = "lblAnimStrobeOnTimeVal"
        Me.lblAnimStrobeOnTimeVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimStrobeOnTimeVal.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimStrobeOnTimeVal.TabIndex = 167
        Me.lblAnimStrobeOnTimeVal.Text = "0.00"
        '
        'numAnimStrobeOnTime
        '
        Me.numAnimStrobeOnTime.Location = New System.Drawing.Point(152, 20)
        Me.numAnimStrobeOnTime.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimStrobeOnTime.Name = "numAnimStrobeOnTime"
        Me.numAnimStrobeOnTime.Size = New System.Drawing.Size(18, 20)
        Me.numAnimStrobeOnTime.TabIndex = 166
        Me.numAnimStrobeOnTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbAnimStrobeOnTime
        '
        Me.lbAnimStrobeOnTime.Location = New System.Drawing.Point(24, 24)
        Me.lbAnimStrobeOnTime.Name = "lbAnimStrobeOnTime"
        Me.lbAnimStrobeOnTime.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbAnimStrobeOnTime.Size = New System.Drawing.Size(84, 15)
        Me.lbAnimStrobeOnTime.TabIndex = 165
        Me.lbAnimStrobeOnTime.Text = "Strobe On Time"
        '
        'grpLight12
        '
        Me.grpLight12.Controls.Add(Me.trbLight12Attenuation)
        Me.grpLight12.Controls.Add(Me.btnChangeLoc12)
        Me.grpLight12.Controls.Add(Me.btnChangeColor12)
        Me.grpLight12.Controls.Add(Me.lblLight12Color2Val)
        Me.grpLight12.Controls.Add(Me.numLight12Radius)
        Me.grpLight12.Controls.Add(Me.lblLight12RadiusVal)
        Me.grpLight12.Controls.Add(Me.lblLight12Radius)
        Me.grpLight12.Controls.Add(Me.lblLight12AttenuationVal)
        Me.grpLight12.Controls.Add(Me.lblLight12Type)
        Me.grpLight12.Controls.Add(Me.cboLight12Type)
        Me.grpLight12.Controls.Add(Me.lblLight12ColorVal)
        Me.grpLight12.Controls.Add(Me.lblLight12Position)
        Me.grpLight12.Controls.Add(Me.lblLight12PositionVal_Z)
        Me.grpLight12.Controls.Add(Me.lblLight12PositionVal_Y)
        Me.grpLight12.Controls.Add(Me.lblLight12PositionVal_X)
        Me.grpLight12.Controls.Add(Me.txtLight12)
        Me.grpLight12.Controls.Add(Me.lblLight12Color)
        Me.grpLight12.Controls.Add(Me.cboLight12Color)
        Me.grpLight12.Controls.Add(Me.chbLightInclude12)
        Me.grpLight12.Controls.Add(Me.lblLight12Attenuation)
        Me.grpLight12.ForeColor = System.Drawing.Color.Black
        Me.grpLight12.Location = New System.Drawing.Point(918, 348)
        Me.grpLight12.Name = "grpLight12"
        Me.grpLight12.Size = New System.Drawing.Size(290, 166)
        Me.grpLight12.TabIndex = 207
        Me.grpLight12.TabStop = False
        Me.grpLight12.Text = "Light 12"
        '
        'trbLight12Attenuation
        '
        Me.trbLight12Attenuation.AutoSize = False
        Me.trbLight12Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight12Attenuation.Maximum = 2000
        Me.trbLight12Attenuation.Name = "trbLight12Attenuation"
        Me.trbLight12Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight12Attenuation.TabIndex = 192
        Me.trbLight12Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc12
        '
        Me.btnChangeLoc12.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc12.Name = "btnChangeLoc12"
        Me.btnChangeLoc12.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc12.TabIndex = 191
        Me.btnChangeLoc12.Text = "Change"
        Me.btnChangeLoc12.UseVisualStyleBackColor = True
        '
        'btnChangeColor12
        '
        Me.btnChangeColor12.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor12.Name = "btnChangeColor12"
        Me.btnChangeColor12.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor12.TabIndex = 190
        Me.btnChangeColor12.Text = "Change"
        Me.btnChangeColor12.UseVisualStyleBackColor = True
        '
        'lblLight12Color2Val
        '
        Me.lblLight12Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight12Color2Val.Name = "lblLight12Color2Val"
        Me.lblLight12Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight12Color2Val.TabIndex = 189
        Me.lblLight12Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight12Radius
        '
        Me.numLight12Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight12Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight12Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight12Radius.Name = "numLight12Radius"
        Me.numLight12Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight12Radius.TabIndex = 188
        Me.numLight12Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight12Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight12RadiusVal
        '
        Me.lblLight12RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight12RadiusVal.Name = "lblLight12RadiusVal"
        Me.lblLight12RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight12RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight12RadiusVal.TabIndex = 187
        Me.lblLight12RadiusVal.Text = "1"
        '
        'lblLight12Radius
        '
        Me.lblLight12Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight12Radius.Name = "lblLight12Radius"
        Me.lblLight12Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight12Radius.TabIndex = 186
        Me.lblLight12Radius.Text = "Radius"
        '
        'lblLight12AttenuationVal
        '
        Me.lblLight12AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight12AttenuationVal.Name = "lblLight12AttenuationVal"
        Me.lblLight12AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight12AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight12AttenuationVal.TabIndex = 184
        Me.lblLight12AttenuationVal.Text = "0.000"
        '
        'lblLight12Type
        '
        Me.lblLight12Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight12Type.Name = "lblLight12Type"
        Me.lblLight12Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight12Type.TabIndex = 170
        Me.lblLight12Type.Text = "Type"
        '
        'cboLight12Type
        '
        Me.cboLight12Type.FormattingEnabled = True
        Me.cboLight12Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight12Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight12Type.Name = "cboLight12Type"
        Me.cboLight12Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight12Type.TabIndex = 169
        '
        'lblLight12ColorVal
        '
        Me.lblLight12ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight12ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight12ColorVal.Name = "lblLight12ColorVal"
        Me.lblLight12ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight12ColorVal.TabIndex = 168
        '
        'lblLight12Position
        '
        Me.lblLight12Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight12Position.Name = "lblLight12Position"
        Me.lblLight12Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight12Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight12Position.TabIndex = 138
        Me.lblLight12Position.Text = "Location X, Y, Z"
        '
        'lblLight12PositionVal_Z
        '
        Me.lblLight12PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight12PositionVal_Z.Name = "lblLight12PositionVal_Z"
        Me.lblLight12PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight12PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight12PositionVal_Z.TabIndex = 144
        Me.lblLight12PositionVal_Z.Text = "-000.00"
        '
        'lblLight12PositionVal_Y
        '
        Me.lblLight12PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight12PositionVal_Y.Name = "lblLight12PositionVal_Y"
        Me.lblLight12PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight12PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight12PositionVal_Y.TabIndex = 142
        Me.lblLight12PositionVal_Y.Text = "-000.00"
        '
        'lblLight12PositionVal_X
        '
        Me.lblLight12PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight12PositionVal_X.Name = "lblLight12PositionVal_X"
        Me.lblLight12PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight12PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight12PositionVal_X.TabIndex = 140
        Me.lblLight12PositionVal_X.Text = "-000.00"
        '
        'txtLight12
        '
        Me.txtLight12.Location = New System.Drawing.Point(101, 18)
        Me.txtLight12.Name = "txtLight12"
        Me.txtLight12.Size = New System.Drawing.Size(175, 20)
        Me.txtLight12.TabIndex = 137
        '
        'lblLight12Color
        '
        Me.lblLight12Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight12Color.Name = "lblLight12Color"
        Me.lblLight12Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight12Color.TabIndex = 136
        Me.lblLight12Color.Text = "Color"
        '
        'cboLight12Color
        '
        Me.cboLight12Color.FormattingEnabled = True
        Me.cboLight12Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight12Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight12Color.Name = "cboLight12Color"
        Me.cboLight12Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight12Color.TabIndex = 135
        '
        'chbLightInclude12
        '
        Me.chbLightInclude12.AutoSize = True
        Me.chbLightInclude12.Checked = True
        Me.chbLightInclude12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude12.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude12.Name = "chbLightInclude12"
        Me.chbLightInclude12.Size = New System.Drawing.Size(86, 17)
        Me.chbLightInclude12.TabIndex = 134
        Me.chbLightInclude12.Text = "Use Light 12"
        Me.chbLightInclude12.UseVisualStyleBackColor = True
        '
        'lblLight12Attenuation
        '
        Me.lblLight12Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight12Attenuation.Name = "lblLight12Attenuation"
        Me.lblLight12Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight12Attenuation.TabIndex = 183
        Me.lblLight12Attenuation.Text = "Attenuation"
        '
        'grpLight11
        '
        Me.grpLight11.Controls.Add(Me.trbLight11Attenuation)
        Me.grpLight11.Controls.Add(Me.btnChangeLoc11)
        Me.grpLight11.Controls.Add(Me.btnChangeColor11)
        Me.grpLight11.Controls.Add(Me.lblLight11Color2Val)
        Me.grpLight11.Controls.Add(Me.numLight11Radius)
        Me.grpLight11.Controls.Add(Me.lblLight11RadiusVal)
        Me.grpLight11.Controls.Add(Me.lblLight11Radius)
        Me.grpLight11.Controls.Add(Me.lblLight11AttenuationVal)
        Me.grpLight11.Controls.Add(Me.lblLight11Type)
        Me.grpLight11.Controls.Add(Me.cboLight11Type)
        Me.grpLight11.Controls.Add(Me.lblLight11ColorVal)
        Me.grpLight11.Controls.Add(Me.lblLight11Position)
        Me.grpLight11.Controls.Add(Me.lblLight11PositionVal_Z)
        Me.grpLight11.Controls.Add(Me.lblLight11PositionVal_Y)
        Me.grpLight11.Controls.Add(Me.lblLight11PositionVal_X)
        Me.grpLight11.Controls.Add(Me.txtLight11)
        Me.grpLight11.Controls.Add(Me.lblLight11Color)
        Me.grpLight11.Controls.Add(Me.cboLight11Color)
        Me.grpLight11.Controls.Add(Me.chbLightInclude11)
        Me.grpLight11.Controls.Add(Me.lblLight11Attenuation)
        Me.grpLight11.ForeColor = System.Drawing.Color.Black
        Me.grpLight11.Location = New System.Drawing.Point(918, 176)
        Me.grpLight11.Name = "grpLight11"
        Me.grpLight11.Size = New System.Drawing.Size(290, 166)
        Me.grpLight11.TabIndex = 208
        Me.grpLight11.TabStop = False
        Me.grpLight11.Text = "Light 11"
        '
        'trbLight11Attenuation
        '
        Me.trbLight11Attenuation.AutoSize = False
        Me.trbLight11Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight11Attenuation.Maximum = 2000
        Me.trbLight11Attenuation.Name = "trbLight11Attenuation"
        Me.trbLight11Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight11Attenuation.TabIndex = 192
        Me.trbLight11Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc11
        '
        Me.btnChangeLoc11.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc11.Name = "btnChangeLoc11"
        Me.btnChangeLoc11.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc11.TabIndex = 191
        Me.btnChangeLoc11.Text = "Change"
        Me.btnChangeLoc11.UseVisualStyleBackColor = True
        '
        'btnChangeColor11
        '
        Me.btnChangeColor11.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor11.Name = "btnChangeColor11"
        Me.btnChangeColor11.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor11.TabIndex = 190
        Me.btnChangeColor11.Text = "Change"
        Me.btnChangeColor11.UseVisualStyleBackColor = True
        '
        'lblLight11Color2Val
        '
        Me.lblLight11Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight11Color2Val.Name = "lblLight11Color2Val"
        Me.lblLight11Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight11Color2Val.TabIndex = 189
        Me.lblLight11Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight11Radius
        '
        Me.numLight11Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight11Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight11Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight11Radius.Name = "numLight11Radius"
        Me.numLight11Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight11Radius.TabIndex = 188
        Me.numLight11Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight11Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight11RadiusVal
        '
        Me.lblLight11RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight11RadiusVal.Name = "lblLight11RadiusVal"
        Me.lblLight11RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight11RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight11RadiusVal.TabIndex = 187
        Me.lblLight11RadiusVal.Text = "1"
        '
        'lblLight11Radius
        '
        Me.lblLight11Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight11Radius.Name = "lblLight11Radius"
        Me.lblLight11Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight11Radius.TabIndex = 186
        Me.lblLight11Radius.Text = "Radius"
        '
        'lblLight11AttenuationVal
        '
        Me.lblLight11AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight11AttenuationVal.Name = "lblLight11AttenuationVal"
        Me.lblLight11AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight11AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight11AttenuationVal.TabIndex = 184
        Me.lblLight11AttenuationVal.Text = "0.000"
        '
        'lblLight11Type
        '
        Me.lblLight11Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight11Type.Name = "lblLight11Type"
        Me.lblLight11Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight11Type.TabIndex = 170
        Me.lblLight11Type.Text = "Type"
        '
        'cboLight11Type
        '
        Me.cboLight11Type.FormattingEnabled = True
        Me.cboLight11Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight11Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight11Type.Name = "cboLight11Type"
        Me.cboLight11Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight11Type.TabIndex = 169
        '
        'lblLight11ColorVal
        '
        Me.lblLight11ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight11ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight11ColorVal.Name = "lblLight11ColorVal"
        Me.lblLight11ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight11ColorVal.TabIndex = 168
        '
        'lblLight11Position
        '
        Me.lblLight11Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight11Position.Name = "lblLight11Position"
        Me.lblLight11Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight11Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight11Position.TabIndex = 138
        Me.lblLight11Position.Text = "Location X, Y, Z"
        '
        'lblLight11PositionVal_Z
        '
        Me.lblLight11PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight11PositionVal_Z.Name = "lblLight11PositionVal_Z"
        Me.lblLight11PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight11PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight11PositionVal_Z.TabIndex = 144
        Me.lblLight11PositionVal_Z.Text = "-000.00"
        '
        'lblLight11PositionVal_Y
        '
        Me.lblLight11PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight11PositionVal_Y.Name = "lblLight11PositionVal_Y"
        Me.lblLight11PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight11PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight11PositionVal_Y.TabIndex = 142
        Me.lblLight11PositionVal_Y.Text = "-000.00"
        '
        'lblLight11PositionVal_X
        '
        Me.lblLight11PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight11PositionVal_X.Name = "lblLight11PositionVal_X"
        Me.lblLight11PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight11PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight11PositionVal_X.TabIndex = 140
        Me.lblLight11PositionVal_X.Text = "-000.00"
        '
        'txtLight11
        '
        Me.txtLight11.Location = New System.Drawing.Point(101, 18)
        Me.txtLight11.Name = "txtLight11"
        Me.txtLight11.Size = New System.Drawing.Size(175, 20)
        Me.txtLight11.TabIndex = 137
        '
        'lblLight11Color
        '
        Me.lblLight11Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight11Color.Name = "lblLight11Color"
        Me.lblLight11Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight11Color.TabIndex = 136
        Me.lblLight11Color.Text = "Color"
        '
        'cboLight11Color
        '
        Me.cboLight11Color.FormattingEnabled = True
        Me.cboLight11Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight11Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight11Color.Name = "cboLight11Color"
        Me.cboLight11Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight11Color.TabIndex = 135
        '
        'chbLightInclude11
        '
        Me.chbLightInclude11.AutoSize = True
        Me.chbLightInclude11.Checked = True
        Me.chbLightInclude11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude11.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude11.Name = "chbLightInclude11"
        Me.chbLightInclude11.Size = New System.Drawing.Size(86, 17)
        Me.chbLightInclude11.TabIndex = 134
        Me.chbLightInclude11.Text = "Use Light 11"
        Me.chbLightInclude11.UseVisualStyleBackColor = True
        '
        'lblLight11Attenuation
        '
        Me.lblLight11Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight11Attenuation.Name = "lblLight11Attenuation"
        Me.lblLight11Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight11Attenuation.TabIndex = 183
        Me.lblLight11Attenuation.Text = "Attenuation"
        '
        'grpLight10
        '
        Me.grpLight10.Controls.Add(Me.trbLight10Attenuation)
        Me.grpLight10.Controls.Add(Me.btnChangeLoc10)
        Me.grpLight10.Controls.Add(Me.btnChangeColor10)
        Me.grpLight10.Controls.Add(Me.lblLight10Color2Val)
        Me.grpLight10.Controls.Add(Me.numLight10Radius)
        Me.grpLight10.Controls.Add(Me.lblLight10RadiusVal)
        Me.grpLight10.Controls.Add(Me.lblLight10Radius)
        Me.grpLight10.Controls.Add(Me.lblLight10AttenuationVal)
        Me.grpLight10.Controls.Add(Me.lblLight10Type)
        Me.grpLight10.Controls.Add(Me.cboLight10Type)
        Me.grpLight10.Controls.Add(Me.lblLight10ColorVal)
        Me.grpLight10.Controls.Add(Me.lblLight10Position)
        Me.grpLight10.Controls.Add(Me.lblLight10PositionVal_Z)
        Me.grpLight10.Controls.Add(Me.lblLight10PositionVal_Y)
        Me.grpLight10.Controls.Add(Me.lblLight10PositionVal_X)
        Me.grpLight10.Controls.Add(Me.txtLight10)
        Me.grpLight10.Controls.Add(Me.lblLight10Color)
        Me.grpLight10.Controls.Add(Me.cboLight10Color)
        Me.grpLight10.Controls.Add(Me.chbLightInclude10)
        Me.grpLight10.Controls.Add(Me.lblLight10Attenuation)
        Me.grpLight10.ForeColor = System.Drawing.Color.Black
        Me.grpLight10.Location = New System.Drawing.Point(918, 4)
        Me.grpLight10.Name = "grpLight10"
        Me.grpLight10.Size = New System.Drawing.Size(290, 166)
        Me.grpLight10.TabIndex = 206
        Me.grpLight10.TabStop = False
        Me.grpLight10.Text = "Light 10"
        '
        'trbLight10Attenuation
        '
        Me.trbLight10Attenuation.AutoSize = False
        Me.trbLight10Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight10Attenuation.Maximum = 2000
        Me.trbLight10Attenuation.Name = "trbLight10Attenuation"
        Me.trbLight10Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight10Attenuation.TabIndex = 192
        Me.trbLight10Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc10
        '
        Me.btnChangeLoc10.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc10.Name = "btnChangeLoc10"
        Me.btnChangeLoc10.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc10.TabIndex = 191
        Me.btnChangeLoc10.Text = "Change"
        Me.btnChangeLoc10.UseVisualStyleBackColor = True
        '
        'btnChangeColor10
        '
        Me.btnChangeColor10.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor10.Name = "btnChangeColor10"
        Me.btnChangeColor10.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor10.TabIndex = 190
        Me.btnChangeColor10.Text = "Change"
        Me.btnChangeColor10.UseVisualStyleBackColor = True
        '
        'lblLight10Color2Val
        '
        Me.lblLight10Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight10Color2Val.Name = "lblLight10Color2Val"
        Me.lblLight10Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight10Color2Val.TabIndex = 189
        Me.lblLight10Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight10Radius
        '
        Me.numLight10Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight10Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight10Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight10Radius.Name = "numLight10Radius"
        Me.numLight10Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight10Radius.TabIndex = 188
        Me.numLight10Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight10Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight10RadiusVal
        '
        Me.lblLight10RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight10RadiusVal.Name = "lblLight10RadiusVal"
        Me.lblLight10RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight10RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight10RadiusVal.TabIndex = 187
        Me.lblLight10RadiusVal.Text = "1"
        '
        'lblLight10Radius
        '
        Me.lblLight10Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight10Radius.Name = "lblLight10Radius"
        Me.lblLight10Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight10Radius.TabIndex = 186
        Me.lblLight10Radius.Text = "Radius"
        '
        'lblLight10AttenuationVal
        '
        Me.lblLight10AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight10AttenuationVal.Name = "lblLight10AttenuationVal"
        Me.lblLight10AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight10AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight10AttenuationVal.TabIndex = 184
        Me.lblLight10AttenuationVal.Text = "0.000"
        '
        'lblLight10Type
        '
        Me.lblLight10Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight10Type.Name = "lblLight10Type"
        Me.lblLight10Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight10Type.TabIndex = 170
        Me.lblLight10Type.Text = "Type"
        '
        'cboLight10Type
        '
        Me.cboLight10Type.FormattingEnabled = True
        Me.cboLight10Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight10Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight10Type.Name = "cboLight10Type"
        Me.cboLight10Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight10Type.TabIndex = 169
        '
        'lblLight10ColorVal
        '
        Me.lblLight10ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight10ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight10ColorVal.Name = "lblLight10ColorVal"
        Me.lblLight10ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight10ColorVal.TabIndex = 168
        '
        'lblLight10Position
        '
        Me.lblLight10Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight10Position.Name = "lblLight10Position"
        Me.lblLight10Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight10Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight10Position.TabIndex = 138
        Me.lblLight10Position.Text = "Location X, Y, Z"
        '
        'lblLight10PositionVal_Z
        '
        Me.lblLight10PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight10PositionVal_Z.Name = "lblLight10PositionVal_Z"
        Me.lblLight10PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight10PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight10PositionVal_Z.TabIndex = 144
        Me.lblLight10PositionVal_Z.Text = "-000.00"
        '
        'lblLight10PositionVal_Y
        '
        Me.lblLight10PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight10PositionVal_Y.Name = "lblLight10PositionVal_Y"
        Me.lblLight10PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight10PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight10PositionVal_Y.TabIndex = 142
        Me.lblLight10PositionVal_Y.Text = "-000.00"
        '
        'lblLight10PositionVal_X
        '
        Me.lblLight10PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight10PositionVal_X.Name = "lblLight10PositionVal_X"
        Me.lblLight10PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight10PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight10PositionVal_X.TabIndex = 140
        Me.lblLight10PositionVal_X.Text = "-000.00"
        '
        'txtLight10
        '
        Me.txtLight10.Location = New System.Drawing.Point(101, 18)
        Me.txtLight10.Name = "txtLight10"
        Me.txtLight10.Size = New System.Drawing.Size(175, 20)
        Me.txtLight10.TabIndex = 137
        '
        'lblLight10Color
        '
        Me.lblLight10Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight10Color.Name = "lblLight10Color"
        Me.lblLight10Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight10Color.TabIndex = 136
        Me.lblLight10Color.Text = "Color"
        '
        'cboLight10Color
        '
        Me.cboLight10Color.FormattingEnabled = True
        Me.cboLight10Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight10Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight10Color.Name = "cboLight10Color"
        Me.cboLight10Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight10Color.TabIndex = 135
        '
        'chbLightInclude10
        '
        Me.chbLightInclude10.AutoSize = True
        Me.chbLightInclude10.Checked = True
        Me.chbLightInclude10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude10.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude10.Name = "chbLightInclude10"
        Me.chbLightInclude10.Size = New System.Drawing.Size(86, 17)
        Me.chbLightInclude10.TabIndex = 134
        Me.chbLightInclude10.Text = "Use Light 10"
        Me.chbLightInclude10.UseVisualStyleBackColor = True
        '
        'lblLight10Attenuation
        '
        Me.lblLight10Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight10Attenuation.Name = "lblLight10Attenuation"
        Me.lblLight10Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight10Attenuation.TabIndex = 183
        Me.lblLight10Attenuation.Text = "Attenuation"
        '
        'grpLight9
        '
        Me.grpLight9.Controls.Add(Me.trbLight9Attenuation)
        Me.grpLight9.Controls.Add(Me.btnChangeLoc9)
        Me.grpLight9.Controls.Add(Me.btnChangeColor9)
        Me.grpLight9.Controls.Add(Me.lblLight9Color2Val)
        Me.grpLight9.Controls.Add(Me.numLight9Radius)
        Me.grpLight9.Controls.Add(Me.lblLight9RadiusVal)
        Me.grpLight9.Controls.Add(Me.lblLight9Radius)
        Me.grpLight9.Controls.Add(Me.lblLight9AttenuationVal)
        Me.grpLight9.Controls.Add(Me.lblLight9Type)
        Me.grpLight9.Controls.Add(Me.cboLight9Type)
        Me.grpLight9.Controls.Add(Me.lblLight9ColorVal)
        Me.grpLight9.Controls.Add(Me.lblLight9Position)
        Me.grpLight9.Controls.Add(Me.lblLight9PositionVal_Z)
        Me.grpLight9.Controls.Add(Me.lblLight9PositionVal_Y)
        Me.grpLight9.Controls.Add(Me.lblLight9PositionVal_X)
        Me.grpLight9.Controls.Add(Me.txtLight9)
        Me.grpLight9.Controls.Add(Me.lblLight9Color)
        Me.grpLight9.Controls.Add(Me.cboLight9Color)
        Me.grpLight9.Controls.Add(Me.chbLightInclude9)
        Me.grpLight9.Controls.Add(Me.lblLight9Attenuation)
        Me.grpLight9.ForeColor = System.Drawing.Color.Black
        Me.grpLight9.Location = New System.Drawing.Point(612, 348)
        Me.grpLight9.Name = "grpLight9"
        Me.grpLight9.Size = New System.Drawing.Size(290, 166)
        Me.grpLight9.TabIndex = 205
        Me.grpLight9.TabStop = False
        Me.grpLight9.Text = "Light 9"
        '
        'trbLight9Attenuation
        '
        Me.trbLight9Attenuation.AutoSize = False
        Me.trbLight9Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight9Attenuation.Maximum = 2000
        Me.trbLight9Attenuation.Name = "trbLight9Attenuation"
        Me.trbLight9Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight9Attenuation.TabIndex = 192
        Me.trbLight9Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc9
        '
        Me.btnChangeLoc9.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc9.Name = "btnChangeLoc9"
        Me.btnChangeLoc9.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc9.TabIndex = 191
        Me.btnChangeLoc9.Text = "Change"
        Me.btnChangeLoc9.UseVisualStyleBackColor = True
        '
        'btnChangeColor9
        '
        Me.btnChangeColor9.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor9.Name = "btnChangeColor9"
        Me.btnChangeColor9.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor9.TabIndex = 190
        Me.btnChangeColor9.Text = "Change"
        Me.btnChangeColor9.UseVisualStyleBackColor = True
        '
        'lblLight9Color2Val
        '
        Me.lblLight9Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight9Color2Val.Name = "lblLight9Color2Val"
        Me.lblLight9Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight9Color2Val.TabIndex = 189
        Me.lblLight9Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight9Radius
        '
        Me.numLight9Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight9Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight9Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight9Radius.Name = "numLight9Radius"
        Me.numLight9Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight9Radius.TabIndex = 188
        Me.numLight9Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight9Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight9RadiusVal
        '
        Me.lblLight9RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight9RadiusVal.Name = "lblLight9RadiusVal"
        Me.lblLight9RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight9RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight9RadiusVal.TabIndex = 187
        Me.lblLight9RadiusVal.Text = "1"
        '
        'lblLight9Radius
        '
        Me.lblLight9Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight9Radius.Name = "lblLight9Radius"
        Me.lblLight9Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight9Radius.TabIndex = 186
        Me.lblLight9Radius.Text = "Radius"
        '
        'lblLight9AttenuationVal
        '
        Me.lblLight9AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight9AttenuationVal.Name = "lblLight9AttenuationVal"
        Me.lblLight9AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight9AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight9AttenuationVal.TabIndex = 184
        Me.lblLight9AttenuationVal.Text = "0.000"
        '
        'lblLight9Type
        '
        Me.lblLight9Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight9Type.Name = "lblLight9Type"
        Me.lblLight9Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight9Type.TabIndex = 170
        Me.lblLight9Type.Text = "Type"
        '
        'cboLight9Type
        '
        Me.cboLight9Type.FormattingEnabled = True
        Me.cboLight9Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight9Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight9Type.Name = "cboLight9Type"
        Me.cboLight9Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight9Type.TabIndex = 169
        '
        'lblLight9ColorVal
        '
        Me.lblLight9ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight9ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight9ColorVal.Name = "lblLight9ColorVal"
        Me.lblLight9ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight9ColorVal.TabIndex = 168
        '
        'lblLight9Position
        '
        Me.lblLight9Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight9Position.Name = "lblLight9Position"
        Me.lblLight9Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight9Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight9Position.TabIndex = 138
        Me.lblLight9Position.Text = "Location X, Y, Z"
        '
        'lblLight9PositionVal_Z
        '
        Me.lblLight9PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight9PositionVal_Z.Name = "lblLight9PositionVal_Z"
        Me.lblLight9PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight9PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight9PositionVal_Z.TabIndex = 144
        Me.lblLight9PositionVal_Z.Text = "-000.00"
        '
        'lblLight9PositionVal_Y
        '
        Me.lblLight9PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight9PositionVal_Y.Name = "lblLight9PositionVal_Y"
        Me.lblLight9PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight9PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight9PositionVal_Y.TabIndex = 142
        Me.lblLight9PositionVal_Y.Text = "-000.00"
        '
        'lblLight9PositionVal_X
        '
        Me.lblLight9PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight9PositionVal_X.Name = "lblLight9PositionVal_X"
        Me.lblLight9PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight9PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight9PositionVal_X.TabIndex = 140
        Me.lblLight9PositionVal_X.Text = "-000.00"
        '
        'txtLight9
        '
        Me.txtLight9.Location = New System.Drawing.Point(101, 18)
        Me.txtLight9.Name = "txtLight9"
        Me.txtLight9.Size = New System.Drawing.Size(175, 20)
        Me.txtLight9.TabIndex = 137
        '
        'lblLight9Color
        '
        Me.lblLight9Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight9Color.Name = "lblLight9Color"
        Me.lblLight9Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight9Color.TabIndex = 136
        Me.lblLight9Color.Text = "Color"
        '
        'cboLight9Color
        '
        Me.cboLight9Color.FormattingEnabled = True
        Me.cboLight9Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight9Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight9Color.Name = "cboLight9Color"
        Me.cboLight9Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight9Color.TabIndex = 135
        '
        'chbLightInclude9
        '
        Me.chbLightInclude9.AutoSize = True
        Me.chbLightInclude9.Checked = True
        Me.chbLightInclude9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude9.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude9.Name = "chbLightInclude9"
        Me.chbLightInclude9.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude9.TabIndex = 134
        Me.chbLightInclude9.Text = "Use Light 9"
        Me.chbLightInclude9.UseVisualStyleBackColor = True
        '
        'lblLight9Attenuation
        '
        Me.lblLight9Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight9Attenuation.Name = "lblLight9Attenuation"
        Me.lblLight9Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight9Attenuation.TabIndex = 183
        Me.lblLight9Attenuation.Text = "Attenuation"
        '
        'grpLight8
        '
        Me.grpLight8.Controls.Add(Me.trbLight8Attenuation)
        Me.grpLight8.Controls.Add(Me.btnChangeLoc8)
        Me.grpLight8.Controls.Add(Me.btnChangeColor8)
        Me.grpLight8.Controls.Add(Me.lblLight8Color2Val)
        Me.grpLight8.Controls.Add(Me.numLight8Radius)
        Me.grpLight8.Controls.Add(Me.lblLight8RadiusVal)
        Me.grpLight8.Controls.Add(Me.lblLight8Radius)
        Me.grpLight8.Controls.Add(Me.lblLight8AttenuationVal)
        Me.grpLight8.Controls.Add(Me.lblLight8Type)
        Me.grpLight8.Controls.Add(Me.cboLight8Type)
        Me.grpLight8.Controls.Add(Me.lblLight8ColorVal)
        Me.grpLight8.Controls.Add(Me.lblLight8Position)
        Me.grpLight8.Controls.Add(Me.lblLight8PositionVal_Z)
        Me.grpLight8.Controls.Add(Me.lblLight8PositionVal_Y)
        Me.grpLight8.Controls.Add(Me.lblLight8PositionVal_X)
        Me.grpLight8.Controls.Add(Me.txtLight8)
        Me.grpLight8.Controls.Add(Me.lblLight8Color)
        Me.grpLight8.Controls.Add(Me.cboLight8Color)
        Me.grpLight8.Controls.Add(Me.chbLightInclude8)
        Me.grpLight8.Controls.Add(Me.lblLight8Attenuation)
        Me.grpLight8.ForeColor = System.Drawing.Color.Black
        Me.grpLight8.Location = New System.Drawing.Point(612, 176)
        Me.grpLight8.Name = "grpLight8"
        Me.grpLight8.Size = New System.Drawing.Size(290, 166)
        Me.grpLight8.TabIndex = 203
        Me.grpLight8.TabStop = False
        Me.grpLight8.Text = "Light 8"
        '
        'trbLight8Attenuation
        '
        Me.trbLight8Attenuation.AutoSize = False
        Me.trbLight8Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight8Attenuation.Maximum = 2000
        Me.trbLight8Attenuation.Name = "trbLight8Attenuation"
        Me.trbLight8Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight8Attenuation.TabIndex = 192
        Me.trbLight8Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc8
        '
        Me.btnChangeLoc8.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc8.Name = "btnChangeLoc8"
        Me.btnChangeLoc8.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc8.TabIndex = 191
        Me.btnChangeLoc8.Text = "Change"
        Me.btnChangeLoc8.UseVisualStyleBackColor = True
        '
        'btnChangeColor8
        '
        Me.btnChangeColor8.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor8.Name = "btnChangeColor8"
        Me.btnChangeColor8.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor8.TabIndex = 190
        Me.btnChangeColor8.Text = "Change"
        Me.btnChangeColor8.UseVisualStyleBackColor = True
        '
        'lblLight8Color2Val
        '
        Me.lblLight8Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight8Color2Val.Name = "lblLight8Color2Val"
        Me.lblLight8Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight8Color2Val.TabIndex = 189
        Me.lblLight8Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight8Radius
        '
        Me.numLight8Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight8Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight8Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight8Radius.Name = "numLight8Radius"
        Me.numLight8Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight8Radius.TabIndex = 188
        Me.numLight8Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight8Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight8RadiusVal
        '
        Me.lblLight8RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight8RadiusVal.Name = "lblLight8RadiusVal"
        Me.lblLight8RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight8RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight8RadiusVal.TabIndex = 187
        Me.lblLight8RadiusVal.Text = "1"
        '
        'lblLight8Radius
        '
        Me.lblLight8Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight8Radius.Name = "lblLight8Radius"
        Me.lblLight8Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight8Radius.TabIndex = 186
        Me.lblLight8Radius.Text = "Radius"
        '
        'lblLight8AttenuationVal
        '
        Me.lblLight8AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight8AttenuationVal.Name = "lblLight8AttenuationVal"
        Me.lblLight8AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight8AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight8AttenuationVal.TabIndex = 184
        Me.lblLight8AttenuationVal.Text = "0.000"
        '
        'lblLight8Type
        '
        Me.lblLight8Type.AutoSize = True
        Me.lblLight8Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight8Type.Name = "lblLight8Type"
        Me.lblLight8Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight8Type.TabIndex = 170
        Me.lblLight8Type.Text = "Type"
        '
        'cboLight8Type
        '
        Me.cboLight8Type.FormattingEnabled = True
        Me.cboLight8Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight8Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight8Type.Name = "cboLight8Type"
        Me.cboLight8Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight8Type.TabIndex = 169
        '
        'lblLight8ColorVal
        '
        Me.lblLight8ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight8ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight8ColorVal.Name = "lblLight8ColorVal"
        Me.lblLight8ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight8ColorVal.TabIndex = 168
        '
        'lblLight8Position
        '
        Me.lblLight8Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight8Position.Name = "lblLight8Position"
        Me.lblLight8Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight8Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight8Position.TabIndex = 138
        Me.lblLight8Position.Text = "Location X, Y, Z"
        '
        'lblLight8PositionVal_Z
        '
        Me.lblLight8PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight8PositionVal_Z.Name = "lblLight8PositionVal_Z"
        Me.lblLight8PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight8PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight8PositionVal_Z.TabIndex = 144
        Me.lblLight8PositionVal_Z.Text = "-000.00"
        '
        'lblLight8PositionVal_Y
        '
        Me.lblLight8PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight8PositionVal_Y.Name = "lblLight8PositionVal_Y"
        Me.lblLight8PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight8PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight8PositionVal_Y.TabIndex = 142
        Me.lblLight8PositionVal_Y.Text = "-000.00"
        '
        'lblLight8PositionVal_X
        '
        Me.lblLight8PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight8PositionVal_X.Name = "lblLight8PositionVal_X"
        Me.lblLight8PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight8PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight8PositionVal_X.TabIndex = 140
        Me.lblLight8PositionVal_X.Text = "-000.00"
        '
        'txtLight8
        '
        Me.txtLight8.Location = New System.Drawing.Point(101, 18)
        Me.txtLight8.Name = "txtLight8"
        Me.txtLight8.Size = New System.Drawing.Size(175, 20)
        Me.txtLight8.TabIndex = 137
        '
        'lblLight8Color
        '
        Me.lblLight8Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight8Color.Name = "lblLight8Color"
        Me.lblLight8Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight8Color.TabIndex = 136
        Me.lblLight8Color.Text = "Color"
        '
        'cboLight8Color
        '
        Me.cboLight8Color.FormattingEnabled = True
        Me.cboLight8Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight8Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight8Color.Name = "cboLight8Color"
        Me.cboLight8Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight8Color.TabIndex = 135
        '
        'chbLightInclude8
        '
        Me.chbLightInclude8.AutoSize = True
        Me.chbLightInclude8.Checked = True
        Me.chbLightInclude8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude8.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude8.Name = "chbLightInclude8"
        Me.chbLightInclude8.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude8.TabIndex = 134
        Me.chbLightInclude8.Text = "Use Light 8"
        Me.chbLightInclude8.UseVisualStyleBackColor = True
        '
        'lblLight8Attenuation
        '
        Me.lblLight8Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight8Attenuation.Name = "lblLight8Attenuation"
        Me.lblLight8Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight8Attenuation.TabIndex = 183
        Me.lblLight8Attenuation.Text = "Attenuation"
        '
        'grpLight4
        '
        Me.grpLight4.Controls.Add(Me.trbLight4Attenuation)
        Me.grpLight4.Controls.Add(Me.btnChangeLoc4)
        Me.grpLight4.Controls.Add(Me.btnChangeColor4)
        Me.grpLight4.Controls.Add(Me.lblLight4Color2Val)
        Me.grpLight4.Controls.Add(Me.numLight4Radius)
        Me.grpLight4.Controls.Add(Me.lblLight4RadiusVal)
        Me.grpLight4.Controls.Add(Me.lblLight4Radius)
        Me.grpLight4.Controls.Add(Me.lblLight4AttenuationVal)
        Me.grpLight4.Controls.Add(Me.lblLight4Type)
        Me.grpLight4.Controls.Add(Me.cboLight4Type)
        Me.grpLight4.Controls.Add(Me.lblLight4ColorVal)
        Me.grpLight4.Controls.Add(Me.lblLight4Position)
        Me.grpLight4.Controls.Add(Me.lblLight4PositionVal_Z)
        Me.grpLight4.Controls.Add(Me.lblLight4PositionVal_Y)
        Me.grpLight4.Controls.Add(Me.lblLight4PositionVal_X)
        Me.grpLight4.Controls.Add(Me.txtLight4)
        Me.grpLight4.Controls.Add(Me.lblLight4Color)
        Me.grpLight4.Controls.Add(Me.cboLight4Color)
        Me.grpLight4.Controls.Add(Me.chbLightInclude4)
        Me.grpLight4.Controls.Add(Me.lblLight4Attenuation)
        Me.grpLight4.ForeColor = System.Drawing.Color.Black
        Me.grpLight4.Location = New System.Drawing.Point(309, 4)
        Me.grpLight4.Name = "grpLight4"
        Me.grpLight4.Size = New System.Drawing.Size(290, 166)
        Me.grpLight4.TabIndex = 198
        Me.grpLight4.TabStop = False
        Me.grpLight4.Text = "Light 4"
        '
        'trbLight4Attenuation
        '
        Me.trbLight4Attenuation.AutoSize = False
        Me.trbLight4Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight4Attenuation.Maximum = 2000
        Me.trbLight4Attenuation.Name = "trbLight4Attenuation"
        Me.trbLight4Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight4Attenuation.TabIndex = 188
        Me.trbLight4Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc4
        '
        Me.btnChangeLoc4.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc4.Name = "btnChangeLoc4"
        Me.btnChangeLoc4.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc4.TabIndex = 186
        Me.btnChangeLoc4.Text = "Change"
        Me.btnChangeLoc4.UseVisualStyleBackColor = True
        '
        'btnChangeColor4
        '
        Me.btnChangeColor4.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor4.Name = "btnChangeColor4"
        Me.btnChangeColor4.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor4.TabIndex = 185
        Me.btnChangeColor4.Text = "Change"
        Me.btnChangeColor4.UseVisualStyleBackColor = True
        '
        'lblLight4Color2Val
        '
        Me.lblLight4Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight4Color2Val.Name = "lblLight4Color2Val"
        Me.lblLight4Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight4Color2Val.TabIndex = 184
        Me.lblLight4Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight4Radius
        '
        Me.numLight4Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight4Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight4Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight4Radius.Name = "numLight4Radius"
        Me.numLight4Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight4Radius.TabIndex = 176
        Me.numLight4Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight4Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight4RadiusVal
        '
        Me.lblLight4RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight4RadiusVal.Name = "lblLight4RadiusVal"
        Me.lblLight4RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight4RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight4RadiusVal.TabIndex = 175
        Me.lblLight4RadiusVal.Text = "1"
        '
        'lblLight4Radius
        '
        Me.lblLight4Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight4Radius.Name = "lblLight4Radius"
        Me.lblLight4Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight4Radius.TabIndex = 174
        Me.lblLight4Radius.Text = "Radius"
        '
        'lblLight4AttenuationVal
        '
        Me.lblLight4AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight4AttenuationVal.Name = "lblLight4AttenuationVal"
        Me.lblLight4AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight4AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight4AttenuationVal.TabIndex = 172
        Me.lblLight4AttenuationVal.Text = "0.000"
        '
        'lblLight4Type
        '
        Me.lblLight4Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight4Type.Name = "lblLight4Type"
        Me.lblLight4Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight4Type.TabIndex = 170
        Me.lblLight4Type.Text = "Type"
        '
        'cboLight4Type
        '
        Me.cboLight4Type.FormattingEnabled = True
        Me.cboLight4Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight4Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight4Type.Name = "cboLight4Type"
        Me.cboLight4Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight4Type.TabIndex = 169
        '
        'lblLight4ColorVal
        '
        Me.lblLight4ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight4ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight4ColorVal.Name = "lblLight4ColorVal"
        Me.lblLight4ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight4ColorVal.TabIndex = 168
        '
        'lblLight4Position
        '
        Me.lblLight4Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight4Position.Name = "lblLight4Position"
        Me.lblLight4Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight4Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight4Position.TabIndex = 138
        Me.lblLight4Position.Text = "Location X, Y, Z"
        '
        'lblLight4PositionVal_Z
        '
        Me.lblLight4PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight4PositionVal_Z.Name = "lblLight4PositionVal_Z"
        Me.lblLight4PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight4PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight4PositionVal_Z.TabIndex = 144
        Me.lblLight4PositionVal_Z.Text = "-000.00"
        '
        'lblLight4PositionVal_Y
        '
        Me.lblLight4PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight4PositionVal_Y.Name = "lblLight4PositionVal_Y"
        Me.lblLight4PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight4PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight4PositionVal_Y.TabIndex = 142
        Me.lblLight4PositionVal_Y.Text = "-000.00"
        '
        'lblLight4PositionVal_X
        '
        Me.lblLight4PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight4PositionVal_X.Name = "lblLight4PositionVal_X"
        Me.lblLight4PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight4PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight4PositionVal_X.TabIndex = 140
        Me.lblLight4PositionVal_X.Text = "-000.00"
        '
        'txtLight4
        '
        Me.txtLight4.Location = New System.Drawing.Point(101, 18)
        Me.txtLight4.Name = "txtLight4"
        Me.txtLight4.Size = New System.Drawing.Size(175, 20)
        Me.txtLight4.TabIndex = 137
        '
        'lblLight4Color
        '
        Me.lblLight4Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight4Color.Name = "lblLight4Color"
        Me.lblLight4Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight4Color.TabIndex = 136
        Me.lblLight4Color.Text = "Color"
        '
        'cboLight4Color
        '
        Me.cboLight4Color.FormattingEnabled = True
        Me.cboLight4Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight4Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight4Color.Name = "cboLight4Color"
        Me.cboLight4Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight4Color.TabIndex = 135
        '
        'chbLightInclude4
        '
        Me.chbLightInclude4.AutoSize = True
        Me.chbLightInclude4.Checked = True
        Me.chbLightInclude4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude4.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude4.Name = "chbLightInclude4"
        Me.chbLightInclude4.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude4.TabIndex = 134
        Me.chbLightInclude4.Text = "Use Light 4"
        Me.chbLightInclude4.UseVisualStyleBackColor = True
        '
        'lblLight4Attenuation
        '
        Me.lblLight4Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight4Attenuation.Name = "lblLight4Attenuation"
        Me.lblLight4Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight4Attenuation.TabIndex = 171
        Me.lblLight4Attenuation.Text = "Attenuation"
        '
        'grpLight7
        '
        Me.grpLight7.Controls.Add(Me.trbLight7Attenuation)
        Me.grpLight7.Controls.Add(Me.btnChangeLoc7)
        Me.grpLight7.Controls.Add(Me.btnChangeColor7)
        Me.grpLight7.Controls.Add(Me.lblLight7Color2Val)
        Me.grpLight7.Controls.Add(Me.numLight7Radius)
        Me.grpLight7.Controls.Add(Me.lblLight7RadiusVal)
        Me.grpLight7.Controls.Add(Me.lblLight7Radius)
        Me.grpLight7.Controls.Add(Me.lblLight7AttenuationVal)
        Me.grpLight7.Controls.Add(Me.lblLight7Type)
        Me.grpLight7.Controls.Add(Me.cboLight7Type)
        Me.grpLight7.Controls.Add(Me.lblLight7ColorVal)
        Me.grpLight7.Controls.Add(Me.lblLight7Position)
        Me.grpLight7.Controls.Add(Me.lblLight7PositionVal_Z)
        Me.grpLight7.Controls.Add(Me.lblLight7PositionVal_Y)
        Me.grpLight7.Controls.Add(Me.lblLight7PositionVal_X)
        Me.grpLight7.Controls.Add(Me.txtLight7)
        Me.grpLight7.Controls.Add(Me.lblLight7Color)
        Me.grpLight7.Controls.Add(Me.cboLight7Color)
        Me.grpLight7.Controls.Add(Me.chbLightInclude7)
        Me.grpLight7.Controls.Add(Me.lblLight7Attenuation)
        Me.grpLight7.ForeColor = System.Drawing.Color.Black
        Me.grpLight7.Location = New System.Drawing.Point(612, 4)
        Me.grpLight7.Name = "grpLight7"
        Me.grpLight7.Size = New System.Drawing.Size(290, 166)
        Me.grpLight7.TabIndex = 204
        Me.grpLight7.TabStop = False
        Me.grpLight7.Text = "Light 7"
        '
        'trbLight7Attenuation
        '
        Me.trbLight7Attenuation.AutoSize = False
        Me.trbLight7Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight7Attenuation.Maximum = 2000
        Me.trbLight7Attenuation.Name = "trbLight7Attenuation"
        Me.trbLight7Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight7Attenuation.TabIndex = 192
        Me.trbLight7Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc7
        '
        Me.btnChangeLoc7.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc7.Name = "btnChangeLoc7"
        Me.btnChangeLoc7.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc7.TabIndex = 191
        Me.btnChangeLoc7.Text = "Change"
        Me.btnChangeLoc7.UseVisualStyleBackColor = True
        '
        'btnChangeColor7
        '
        Me.btnChangeColor7.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor7.Name = "btnChangeColor7"
        Me.btnChangeColor7.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor7.TabIndex = 190
        Me.btnChangeColor7.Text = "Change"
        Me.btnChangeColor7.UseVisualStyleBackColor = True
        '
        'lblLight7Color2Val
        '
        Me.lblLight7Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight7Color2Val.Name = "lblLight7Color2Val"
        Me.lblLight7Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight7Color2Val.TabIndex = 189
        Me.lblLight7Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight7Radius
        '
        Me.numLight7Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight7Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight7Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight7Radius.Name = "numLight7Radius"
        Me.numLight7Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight7Radius.TabIndex = 188
        Me.numLight7Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight7Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight7RadiusVal
        '
        Me.lblLight7RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight7RadiusVal.Name = "lblLight7RadiusVal"
        Me.lblLight7RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight7RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight7RadiusVal.TabIndex = 187
        Me.lblLight7RadiusVal.Text = "1"
        '
        'lblLight7Radius
        '
        Me.lblLight7Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight7Radius.Name = "lblLight7Radius"
        Me.lblLight7Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight7Radius.TabIndex = 186
        Me.lblLight7Radius.Text = "Radius"
        '
        'lblLight7AttenuationVal
        '
        Me.lblLight7AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight7AttenuationVal.Name = "lblLight7AttenuationVal"
        Me.lblLight7AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight7AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight7AttenuationVal.TabIndex = 184
        Me.lblLight7AttenuationVal.Text = "0.000"
        '
        'lblLight7Type
        '
        Me.lblLight7Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight7Type.Name = "lblLight7Type"
        Me.lblLight7Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight7Type.TabIndex = 170
        Me.lblLight7Type.Text = "Type"
        '
        'cboLight7Type
        '
        Me.cboLight7Type.FormattingEnabled = True
        Me.cboLight7Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight7Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight7Type.Name = "cboLight7Type"
        Me.cboLight7Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight7Type.TabIndex = 169
        '
        'lblLight7ColorVal
        '
        Me.lblLight7ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight7ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight7ColorVal.Name = "lblLight7ColorVal"
        Me.lblLight7ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight7ColorVal.TabIndex = 168
        '
        'lblLight7Position
        '
        Me.lblLight7Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight7Position.Name = "lblLight7Position"
        Me.lblLight7Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight7Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight7Position.TabIndex = 138
        Me.lblLight7Position.Text = "Location X, Y, Z"
        '
        'lblLight7PositionVal_Z
        '
        Me.lblLight7PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight7PositionVal_Z.Name = "lblLight7PositionVal_Z"
        Me.lblLight7PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight7PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight7PositionVal_Z.TabIndex = 144
        Me.lblLight7PositionVal_Z.Text = "-000.00"
        '
        'lblLight7PositionVal_Y
        '
        Me.lblLight7PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight7PositionVal_Y.Name = "lblLight7PositionVal_Y"
        Me.lblLight7PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight7PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight7PositionVal_Y.TabIndex = 142
        Me.lblLight7PositionVal_Y.Text = "-000.00"
        '
        'lblLight7PositionVal_X
        '
        Me.lblLight7PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight7PositionVal_X.Name = "lblLight7PositionVal_X"
        Me.lblLight7PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight7PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight7PositionVal_X.TabIndex = 140
        Me.lblLight7PositionVal_X.Text = "-000.00"
        '
        'txtLight7
        '
        Me.txtLight7.Location = New System.Drawing.Point(101, 18)
        Me.txtLight7.Name = "txtLight7"
        Me.txtLight7.Size = New System.Drawing.Size(175, 20)
        Me.txtLight7.TabIndex = 137
        '
        'lblLight7Color
        '
        Me.lblLight7Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight7Color.Name = "lblLight7Color"
        Me.lblLight7Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight7Color.TabIndex = 136
        Me.lblLight7Color.Text = "Color"
        '
        'cboLight7Color
        '
        Me.cboLight7Color.FormattingEnabled = True
        Me.cboLight7Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight7Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight7Color.Name = "cboLight7Color"
        Me.cboLight7Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight7Color.TabIndex = 135
        '
        'chbLightInclude7
        '
        Me.chbLightInclude7.AutoSize = True
        Me.chbLightInclude7.Checked = True
        Me.chbLightInclude7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude7.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude7.Name = "chbLightInclude7"
        Me.chbLightInclude7.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude7.TabIndex = 134
        Me.chbLightInclude7.Text = "Use Light 7"
        Me.chbLightInclude7.UseVisualStyleBackColor = True
        '
        'lblLight7Attenuation
        '
        Me.lblLight7Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight7Attenuation.Name = "lblLight7Attenuation"
        Me.lblLight7Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight7Attenuation.TabIndex = 183
        Me.lblLight7Attenuation.Text = "Attenuation"
        '
        'grpLight6
        '
        Me.grpLight6.Controls.Add(Me.trbLight6Attenuation)
        Me.grpLight6.Controls.Add(Me.btnChangeLoc6)
        Me.grpLight6.Controls.Add(Me.btnChangeColor6)
        Me.grpLight6.Controls.Add(Me.lblLight6Color2Val)
        Me.grpLight6.Controls.Add(Me.numLight6Radius)
        Me.grpLight6.Controls.Add(Me.lblLight6RadiusVal)
        Me.grpLight6.Controls.Add(Me.lblLight6Radius)
        Me.grpLight6.Controls.Add(Me.lblLight6AttenuationVal)
        Me.grpLight6.Controls.Add(Me.lblLight6Type)
        Me.grpLight6.Controls.Add(Me.cboLight6Type)
        Me.grpLight6.Controls.Add(Me.lblLight6ColorVal)
        Me.grpLight6.Controls.Add(Me.lblLight6Position)
        Me.grpLight6.Controls.Add(Me.lblLight6PositionVal_Z)
        Me.grpLight6.Controls.Add(Me.lblLight6PositionVal_Y)
        Me.grpLight6.Controls.Add(Me.lblLight6PositionVal_X)
        Me.grpLight6.Controls.Add(Me.txtLight6)
        Me.grpLight6.Controls.Add(Me.lblLight6Color)
        Me.grpLight6.Controls.Add(Me.cboLight6Color)
        Me.grpLight6.Controls.Add(Me.chbLightInclude6)
        Me.grpLight6.Controls.Add(Me.lblLight6Attenuation)
        Me.grpLight6.ForeColor = System.Drawing.Color.Black
        Me.grpLight6.Location = New System.Drawing.Point(309, 347)
        Me.grpLight6.Name = "grpLight6"
        Me.grpLight6.Size = New System.Drawing.Size(290, 166)
        Me.grpLight6.TabIndex = 202
        Me.grpLight6.TabStop = False
        Me.grpLight6.Text = "Light 6"
        '
        'trbLight6Attenuation
        '
        Me.trbLight6Attenuation.AutoSize = False
        Me.trbLight6Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight6Attenuation.Maximum = 2000
        Me.trbLight6Attenuation.Name = "trbLight6Attenuation"
        Me.trbLight6Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight6Attenuation.TabIndex = 192
        Me.trbLight6Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc6
        '
        Me.btnChangeLoc6.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc6.Name = "btnChangeLoc6"
        Me.btnChangeLoc6.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc6.TabIndex = 191
        Me.btnChangeLoc6.Text = "Change"
        Me.btnChangeLoc6.UseVisualStyleBackColor = True
        '
        'btnChangeColor6
        '
        Me.btnChangeColor6.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor6.Name = "btnChangeColor6"
        Me.btnChangeColor6.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor6.TabIndex = 190
        Me.btnChangeColor6.Text = "Change"
        Me.btnChangeColor6.UseVisualStyleBackColor = True
        '
        'lblLight6Color2Val
        '
        Me.lblLight6Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight6Color2Val.Name = "lblLight6Color2Val"
        Me.lblLight6Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight6Color2Val.TabIndex = 189
        Me.lblLight6Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight6Radius
        '
        Me.numLight6Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight6Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight6Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight6Radius.Name = "numLight6Radius"
        Me.numLight6Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight6Radius.TabIndex = 188
        Me.numLight6Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight6Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight6RadiusVal
        '
        Me.lblLight6RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight6RadiusVal.Name = "lblLight6RadiusVal"
        Me.lblLight6RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight6RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight6RadiusVal.TabIndex = 187
        Me.lblLight6RadiusVal.Text = "1"
        '
        'lblLight6Radius
        '
        Me.lblLight6Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight6Radius.Name = "lblLight6Radius"
        Me.lblLight6Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight6Radius.TabIndex = 186
        Me.lblLight6Radius.Text = "Radius"
        '
        'lblLight6AttenuationVal
        '
        Me.lblLight6AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight6AttenuationVal.Name = "lblLight6AttenuationVal"
        Me.lblLight6AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight6AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight6AttenuationVal.TabIndex = 184
        Me.lblLight6AttenuationVal.Text = "0.000"
        '
        'lblLight6Type
        '
        Me.lblLight6Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight6Type.Name = "lblLight6Type"
        Me.lblLight6Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight6Type.TabIndex = 170
        Me.lblLight6Type.Text = "Type"
        '
        'cboLight6Type
        '
        Me.cboLight6Type.FormattingEnabled = True
        Me.cboLight6Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight6Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight6Type.Name = "cboLight6Type"
        Me.cboLight6Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight6Type.TabIndex = 169
        '
        'lblLight6ColorVal
        '
        Me.lblLight6ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight6ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight6ColorVal.Name = "lblLight6ColorVal"
        Me.lblLight6ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight6ColorVal.TabIndex = 168
        '
        'lblLight6Position
        '
        Me.lblLight6Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight6Position.Name = "lblLight6Position"
        Me.lblLight6Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight6Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight6Position.TabIndex = 138
        Me.lblLight6Position.Text = "Location X, Y, Z"
        '
        'lblLight6PositionVal_Z
        '
        Me.lblLight6PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight6PositionVal_Z.Name = "lblLight6PositionVal_Z"
        Me.lblLight6PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight6PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight6PositionVal_Z.TabIndex = 144
        Me.lblLight6PositionVal_Z.Text = "-000.00"
        '
        'lblLight6PositionVal_Y
        '
        Me.lblLight6PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight6PositionVal_Y.Name = "lblLight6PositionVal_Y"
        Me.lblLight6PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight6PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight6PositionVal_Y.TabIndex = 142
        Me.lblLight6PositionVal_Y.Text = "-000.00"
        '
        'lblLight6PositionVal_X
        '
        Me.lblLight6PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight6PositionVal_X.Name = "lblLight6PositionVal_X"
        Me.lblLight6PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight6PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight6PositionVal_X.TabIndex = 140
        Me.lblLight6PositionVal_X.Text = "-000.00"
        '
        'txtLight6
        '
        Me.txtLight6.Location = New System.Drawing.Point(101, 18)
        Me.txtLight6.Name = "txtLight6"
        Me.txtLight6.Size = New System.Drawing.Size(175, 20)
        Me.txtLight6.TabIndex = 137
        '
        'lblLight6Color
        '
        Me.lblLight6Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight6Color.Name = "lblLight6Color"
        Me.lblLight6Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight6Color.TabIndex = 136
        Me.lblLight6Color.Text = "Color"
        '
        'cboLight6Color
        '
        Me.cboLight6Color.FormattingEnabled = True
        Me.cboLight6Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight6Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight6Color.Name = "cboLight6Color"
        Me.cboLight6Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight6Color.TabIndex = 135
        '
        'chbLightInclude6
        '
        Me.chbLightInclude6.AutoSize = True
        Me.chbLightInclude6.Checked = True
        Me.chbLightInclude6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude6.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude6.Name = "chbLightInclude6"
        Me.chbLightInclude6.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude6.TabIndex = 134
        Me.chbLightInclude6.Text = "Use Light 6"
        Me.chbLightInclude6.UseVisualStyleBackColor = True
        '
        'lblLight6Attenuation
        '
        Me.lblLight6Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight6Attenuation.Name = "lblLight6Attenuation"
        Me.lblLight6Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight6Attenuation.TabIndex = 183
        Me.lblLight6Attenuation.Text = "Attenuation"
        '
        'grpLight3
        '
        Me.grpLight3.Controls.Add(Me.trbLight3Attenuation)
        Me.grpLight3.Controls.Add(Me.btnChangeLoc3)
        Me.grpLight3.Controls.Add(Me.btnChangeColor3)
        Me.grpLight3.Controls.Add(Me.lblLight3Color2Val)
        Me.grpLight3.Controls.Add(Me.numLight3Radius)
        Me.grpLight3.Controls.Add(Me.lblLight3RadiusVal)
        Me.grpLight3.Controls.Add(Me.lblLight3Radius)
        Me.grpLight3.Controls.Add(Me.lblLight3AttenuationVal)
        Me.grpLight3.Controls.Add(Me.lblLight3Type)
        Me.grpLight3.Controls.Add(Me.cboLight3Type)
        Me.grpLight3.Controls.Add(Me.lblLight3ColorVal)
        Me.grpLight3.Controls.Add(Me.lblLight3Position)
        Me.grpLight3.Controls.Add(Me.lblLight3PositionVal_Z)
        Me.grpLight3.Controls.Add(Me.lblLight3PositionVal_Y)
        Me.grpLight3.Controls.Add(Me.lblLight3PositionVal_X)
        Me.grpLight3.Controls.Add(Me.txtLight3)
        Me.grpLight3.Controls.Add(Me.lblLight3Color)
        Me.grpLight3.Controls.Add(Me.cboLight3Color)
        Me.grpLight3.Controls.Add(Me.chbLightInclude3)
        Me.grpLight3.Controls.Add(Me.lblLight3Attenuation)
        Me.grpLight3.ForeColor = System.Drawing.Color.Black
        Me.grpLight3.Location = New System.Drawing.Point(6, 347)
        Me.grpLight3.Name = "grpLight3"
        Me.grpLight3.Size = New System.Drawing.Size(290, 166)
        Me.grpLight3.TabIndex = 200
        Me.grpLight3.TabStop = False
        Me.grpLight3.Text = "Light 3"
        '
        'trbLight3Attenuation
        '
        Me.trbLight3Attenuation.AutoSize = False
        Me.trbLight3Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight3Attenuation.Maximum = 2000
        Me.trbLight3Attenuation.Name = "trbLight3Attenuation"
        Me.trbLight3Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight3Attenuation.TabIndex = 192
        Me.trbLight3Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc3
        '
        Me.btnChangeLoc3.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc3.Name = "btnChangeLoc3"
        Me.btnChangeLoc3.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc3.TabIndex = 191
        Me.btnChangeLoc3.Text = "Change"
        Me.btnChangeLoc3.UseVisualStyleBackColor = True
        '
        'btnChangeColor3
        '
        Me.btnChangeColor3.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor3.Name = "btnChangeColor3"
        Me.btnChangeColor3.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor3.TabIndex = 190
        Me.btnChangeColor3.Text = "Change"
        Me.btnChangeColor3.UseVisualStyleBackColor = True
        '
        'lblLight3Color2Val
        '
        Me.lblLight3Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight3Color2Val.Name = "lblLight3Color2Val"
        Me.lblLight3Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight3Color2Val.TabIndex = 189
        Me.lblLight3Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight3Radius
        '
        Me.numLight3Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight3Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight3Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight3Radius.Name = "numLight3Radius"
        Me.numLight3Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight3Radius.TabIndex = 188
        Me.numLight3Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight3Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight3RadiusVal
        '
        Me.lblLight3RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight3RadiusVal.Name = "lblLight3RadiusVal"
        Me.lblLight3RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight3RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight3RadiusVal.TabIndex = 187
        Me.lblLight3RadiusVal.Text = "1"
        '
        'lblLight3Radius
        '
        Me.lblLight3Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight3Radius.Name = "lblLight3Radius"
        Me.lblLight3Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight3Radius.TabIndex = 186
        Me.lblLight3Radius.Text = "Radius"
        '
        'lblLight3AttenuationVal
        '
        Me.lblLight3AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight3AttenuationVal.Name = "lblLight3AttenuationVal"
        Me.lblLight3AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight3AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight3AttenuationVal.TabIndex = 184
        Me.lblLight3AttenuationVal.Text = "0.000"
        '
        'lblLight3Type
        '
        Me.lblLight3Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight3Type.Name = "lblLight3Type"
        Me.lblLight3Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight3Type.TabIndex = 170
        Me.lblLight3Type.Text = "Type"
        '
        'cboLight3Type
        '
        Me.cboLight3Type.FormattingEnabled = True
        Me.cboLight3Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight3Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight3Type.Name = "cboLight3Type"
        Me.cboLight3Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight3Type.TabIndex = 169
        '
        'lblLight3ColorVal
        '
        Me.lblLight3ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight3ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight3ColorVal.Name = "lblLight3ColorVal"
        Me.lblLight3ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight3ColorVal.TabIndex = 168
        '
        'lblLight3Position
        '
        Me.lblLight3Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight3Position.Name = "lblLight3Position"
        Me.lblLight3Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight3Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight3Position.TabIndex = 138
        Me.lblLight3Position.Text = "Location X, Y, Z"
        '
        'lblLight3PositionVal_Z
        '
        Me.lblLight3PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight3PositionVal_Z.Name = "lblLight3PositionVal_Z"
        Me.lblLight3PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight3PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight3PositionVal_Z.TabIndex = 144
        Me.lblLight3PositionVal_Z.Text = "-000.00"
        '
        'lblLight3PositionVal_Y
        '
        Me.lblLight3PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight3PositionVal_Y.Name = "lblLight3PositionVal_Y"
        Me.lblLight3PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight3PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight3PositionVal_Y.TabIndex = 142
        Me.lblLight3PositionVal_Y.Text = "-000.00"
        '
        'lblLight3PositionVal_X
        '
        Me.lblLight3PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight3PositionVal_X.Name = "lblLight3PositionVal_X"
        Me.lblLight3PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight3PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight3PositionVal_X.TabIndex = 140
        Me.lblLight3PositionVal_X.Text = "-000.00"
        '
        'txtLight3
        '
        Me.txtLight3.Location = New System.Drawing.Point(101, 18)
        Me.txtLight3.Name = "txtLight3"
        Me.txtLight3.Size = New System.Drawing.Size(175, 20)
        Me.txtLight3.TabIndex = 137
        '
        'lblLight3Color
        '
        Me.lblLight3Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight3Color.Name = "lblLight3Color"
        Me.lblLight3Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight3Color.TabIndex = 136
        Me.lblLight3Color.Text = "Color"
        '
        'cboLight3Color
        '
        Me.cboLight3Color.FormattingEnabled = True
        Me.cboLight3Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight3Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight3Color.Name = "cboLight3Color"
        Me.cboLight3Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight3Color.TabIndex = 135
        '
        'chbLightInclude3
        '
        Me.chbLightInclude3.AutoSize = True
        Me.chbLightInclude3.Checked = True
        Me.chbLightInclude3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude3.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude3.Name = "chbLightInclude3"
        Me.chbLightInclude3.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude3.TabIndex = 134
        Me.chbLightInclude3.Text = "Use Light 3"
        Me.chbLightInclude3.UseVisualStyleBackColor = True
        '
        'lblLight3Attenuation
        '
        Me.lblLight3Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight3Attenuation.Name = "lblLight3Attenuation"
        Me.lblLight3Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight3Attenuation.TabIndex = 183
        Me.lblLight3Attenuation.Text = "Attenuation"
        '
        'grpLight5
        '
        Me.grpLight5.Controls.Add(Me.trbLight5Attenuation)
        Me.grpLight5.Controls.Add(Me.btnChangeLoc5)
        Me.grpLight5.Controls.Add(Me.btnChangeColor5)
        Me.grpLight5.Controls.Add(Me.lblLight5Color2Val)
        Me.grpLight5.Controls.Add(Me.numLight5Radius)
        Me.grpLight5.Controls.Add(Me.lblLight5RadiusVal)
        Me.grpLight5.Controls.Add(Me.lblLight5Radius)
        Me.grpLight5.Controls.Add(Me.lblLight5AttenuationVal)
        Me.grpLight5.Controls.Add(Me.lblLight5Type)
        Me.grpLight5.Controls.Add(Me.cboLight5Type)
        Me.grpLight5.Controls.Add(Me.lblLight5ColorVal)
        Me.grpLight5.Controls.Add(Me.lblLight5Position)
        Me.grpLight5.Controls.Add(Me.lblLight5PositionVal_Z)
        Me.grpLight5.Controls.Add(Me.lblLight5PositionVal_Y)
        Me.grpLight5.Controls.Add(Me.lblLight5PositionVal_X)
        Me.grpLight5.Controls.Add(Me.txtLight5)
        Me.grpLight5.Controls.Add(Me.lblLight5Color)
        Me.grpLight5.Controls.Add(Me.cboLight5Color)
        Me.grpLight5.Controls.Add(Me.chbLightInclude5)
        Me.grpLight5.Controls.Add(Me.lblLight5Attenuation)
        Me.grpLight5.ForeColor = System.Drawing.Color.Black
        Me.grpLight5.Location = New System.Drawing.Point(309, 174)
        Me.grpLight5.Name = "grpLight5"
        Me.grpLight5.Size = New System.Drawing.Size(290, 166)
        Me.grpLight5.TabIndex = 201
        Me.grpLight5.TabStop = False
        Me.grpLight5.Text = "Light 5"
        '
        'trbLight5Attenuation
        '
        Me.trbLight5Attenuation.AutoSize = False
        Me.trbLight5Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight5Attenuation.Maximum = 2000
        Me.trbLight5Attenuation.Name = "trbLight5Attenuation"
        Me.trbLight5Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight5Attenuation.TabIndex = 192
        Me.trbLight5Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc5
        '
        Me.btnChangeLoc5.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc5.Name = "btnChangeLoc5"
        Me.btnChangeLoc5.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc5.TabIndex = 191
        Me.btnChangeLoc5.Text = "Change"
        Me.btnChangeLoc5.UseVisualStyleBackColor = True
        '
        'btnChangeColor5
        '
        Me.btnChangeColor5.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor5.Name = "btnChangeColor5"
        Me.btnChangeColor5.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor5.TabIndex = 190
        Me.btnChangeColor5.Text = "Change"
        Me.btnChangeColor5.UseVisualStyleBackColor = True
        '
        'lblLight5Color2Val
        '
        Me.lblLight5Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight5Color2Val.Name = "lblLight5Color2Val"
        Me.lblLight5Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight5Color2Val.TabIndex = 189
        Me.lblLight5Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight5Radius
        '
        Me.numLight5Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight5Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight5Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight5Radius.Name = "numLight5Radius"
        Me.numLight5Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight5Radius.TabIndex = 188
        Me.numLight5Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight5Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight5RadiusVal
        '
        Me.lblLight5RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight5RadiusVal.Name = "lblLight5RadiusVal"
        Me.lblLight5RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight5RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight5RadiusVal.TabIndex = 187
        Me.lblLight5RadiusVal.Text = "1"
        '
        'lblLight5Radius
        '
        Me.lblLight5Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight5Radius.Name = "lblLight5Radius"
        Me.lblLight5Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight5Radius.TabIndex = 186
        Me.lblLight5Radius.Text = "Radius"
        '
        'lblLight5AttenuationVal
        '
        Me.lblLight5AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight5AttenuationVal.Name = "lblLight5AttenuationVal"
        Me.lblLight5AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight5AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight5AttenuationVal.TabIndex = 184
        Me.lblLight5AttenuationVal.Text = "0.000"
        '
        'lblLight5Type
        '
        Me.lblLight5Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight5Type.Name = "lblLight5Type"
        Me.lblLight5Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight5Type.TabIndex = 170
        Me.lblLight5Type.Text = "Type"
        '
        'cboLight5Type
        '
        Me.cboLight5Type.FormattingEnabled = True
        Me.cboLight5Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight5Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight5Type.Name = "cboLight5Type"
        Me.cboLight5Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight5Type.TabIndex = 169
        '
        'lblLight5ColorVal
        '
        Me.lblLight5ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight5ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight5ColorVal.Name = "lblLight5ColorVal"
        Me.lblLight5ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight5ColorVal.TabIndex = 168
        '
        'lblLight5Position
        '
        Me.lblLight5Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight5Position.Name = "lblLight5Position"
        Me.lblLight5Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight5Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight5Position.TabIndex = 138
        Me.lblLight5Position.Text = "Location X, Y, Z"
        '
        'lblLight5PositionVal_Z
        '
        Me.lblLight5PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight5PositionVal_Z.Name = "lblLight5PositionVal_Z"
        Me.lblLight5PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight5PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight5PositionVal_Z.TabIndex = 144
        Me.lblLight5PositionVal_Z.Text = "-000.00"
        '
        'lblLight5PositionVal_Y
        '
        Me.lblLight5PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight5PositionVal_Y.Name = "lblLight5PositionVal_Y"
        Me.lblLight5PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight5PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight5PositionVal_Y.TabIndex = 142
        Me.lblLight5PositionVal_Y.Text = "-000.00"
        '
        'lblLight5PositionVal_X
        '
        Me.lblLight5PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight5PositionVal_X.Name = "lblLight5PositionVal_X"
        Me.lblLight5PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight5PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight5PositionVal_X.TabIndex = 140
        Me.lblLight5PositionVal_X.Text = "-000.00"
        '
        'txtLight5
        '
        Me.txtLight5.Location = New System.Drawing.Point(101, 18)
        Me.txtLight5.Name = "txtLight5"
        Me.txtLight5.Size = New System.Drawing.Size(175, 20)
        Me.txtLight5.TabIndex = 137
        '
        'lblLight5Color
        '
        Me.lblLight5Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight5Color.Name = "lblLight5Color"
        Me.lblLight5Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight5Color.TabIndex = 136
        Me.lblLight5Color.Text = "Color"
        '
        'cboLight5Color
        '
        Me.cboLight5Color.FormattingEnabled = True
        Me.cboLight5Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight5Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight5Color.Name = "cboLight5Color"
        Me.cboLight5Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight5Color.TabIndex = 135
        '
        'chbLightInclude5
        '
        Me.chbLightInclude5.AutoSize = True
        Me.chbLightInclude5.Checked = True
        Me.chbLightInclude5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude5.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude5.Name = "chbLightInclude5"
        Me.chbLightInclude5.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude5.TabIndex = 134
        Me.chbLightInclude5.Text = "Use Light 5"
        Me.chbLightInclude5.UseVisualStyleBackColor = True
        '
        'lblLight5Attenuation
        '
        Me.lblLight5Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight5Attenuation.Name = "lblLight5Attenuation"
        Me.lblLight5Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight5Attenuation.TabIndex = 183
        Me.lblLight5Attenuation.Text = "Attenuation"
        '
        'grpLight2
        '
        Me.grpLight2.Controls.Add(Me.trbLight2Attenuation)
        Me.grpLight2.Controls.Add(Me.btnChangeLoc2)
        Me.grpLight2.Controls.Add(Me.btnChangeColor2)
        Me.grpLight2.Controls.Add(Me.lblLight2Color2Val)
        Me.grpLight2.Controls.Add(Me.numLight2Radius)
        Me.grpLight2.Controls.Add(Me.lblLight2RadiusVal)
        Me.grpLight2.Controls.Add(Me.lblLight2Radius)
        Me.grpLight2.Controls.Add(Me.lblLight2AttenuationVal)
        Me.grpLight2.Controls.Add(Me.lblLight2Type)
        Me.grpLight2.Controls.Add(Me.cboLight2Type)
        Me.grpLight2.Controls.Add(Me.lblLight2ColorVal)
        Me.grpLight2.Controls.Add(Me.lblLight2Position)
        Me.grpLight2.Controls.Add(Me.lblLight2PositionVal_Z)
        Me.grpLight2.Controls.Add(Me.lblLight2PositionVal_Y)
        Me.grpLight2.Controls.Add(Me.lblLight2PositionVal_X)
        Me.grpLight2.Controls.Add(Me.txtLight2)
        Me.grpLight2.Controls.Add(Me.lblLight2Color)
        Me.grpLight2.Controls.Add(Me.cboLight2Color)
        Me.grpLight2.Controls.Add(Me.chbLightInclude2)
        Me.grpLight2.Controls.Add(Me.lblLight2Attenuation)
        Me.grpLight2.ForeColor = System.Drawing.Color.Black
        Me.grpLight2.Location = New System.Drawing.Point(6, 176)
        Me.grpLight2.Name = "grpLight2"
        Me.grpLight2.Size = New System.Drawing.Size(290, 166)
        Me.grpLight2.TabIndex = 199
        Me.grpLight2.TabStop = False
        Me.grpLight2.Text = "Light 2"
        '
        'trbLight2Attenuation
        '
        Me.trbLight2Attenuation.AutoSize = False
        Me.trbLight2Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight2Attenuation.Maximum = 2000
        Me.trbLight2Attenuation.Name = "trbLight2Attenuation"
        Me.trbLight2Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight2Attenuation.TabIndex = 192
        Me.trbLight2Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc2
        '
        Me.btnChangeLoc2.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc2.Name = "btnChangeLoc2"
        Me.btnChangeLoc2.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc2.TabIndex = 191
        Me.btnChangeLoc2.Text = "Change"
        Me.btnChangeLoc2.UseVisualStyleBackColor = True
        '
        'btnChangeColor2
        '
        Me.btnChangeColor2.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor2.Name = "btnChangeColor2"
        Me.btnChangeColor2.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor2.TabIndex = 190
        Me.btnChangeColor2.Text = "Change"
        Me.btnChangeColor2.UseVisualStyleBackColor = True
        '
        'lblLight2Color2Val
        '
        Me.lblLight2Color2Val.Location = New System.Drawing.Point(178, 80)
        Me.lblLight2Color2Val.Name = "lblLight2Color2Val"
        Me.lblLight2Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight2Color2Val.TabIndex = 189
        Me.lblLight2Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight2Radius
        '
        Me.numLight2Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight2Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight2Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight2Radius.Name = "numLight2Radius"
        Me.numLight2Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight2Radius.TabIndex = 188
        Me.numLight2Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight2Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight2RadiusVal
        '
        Me.lblLight2RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight2RadiusVal.Name = "lblLight2RadiusVal"
        Me.lblLight2RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight2RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight2RadiusVal.TabIndex = 187
        Me.lblLight2RadiusVal.Text = "1"
        '
        'lblLight2Radius
        '
        Me.lblLight2Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight2Radius.Name = "lblLight2Radius"
        Me.lblLight2Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight2Radius.TabIndex = 186
        Me.lblLight2Radius.Text = "Radius"
        '
        'lblLight2AttenuationVal
        '
        Me.lblLight2AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight2AttenuationVal.Name = "lblLight2AttenuationVal"
        Me.lblLight2AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight2AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight2AttenuationVal.TabIndex = 184
        Me.lblLight2AttenuationVal.Text = "0.000"
        '
        'lblLight2Type
        '
        Me.lblLight2Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight2Type.Name = "lblLight2Type"
        Me.lblLight2Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight2Type.TabIndex = 170
        Me.lblLight2Type.Text = "Type"
        '
        'cboLight2Type
        '
        Me.cboLight2Type.FormattingEnabled = True
        Me.cboLight2Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight2Type.Location = New System.Drawing.Point(44, 47)
        Me.cboLight2Type.Name = "cboLight2Type"
        Me.cboLight2Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight2Type.TabIndex = 169
        '
        'lblLight2ColorVal
        '
        Me.lblLight2ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight2ColorVal.Location = New System.Drawing.Point(147, 75)
        Me.lblLight2ColorVal.Name = "lblLight2ColorVal"
        Me.lblLight2ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight2ColorVal.TabIndex = 168
        '
        'lblLight2Position
        '
        Me.lblLight2Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight2Position.Name = "lblLight2Position"
        Me.lblLight2Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight2Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight2Position.TabIndex = 138
        Me.lblLight2Position.Text = "Location X, Y, Z"
        '
        'lblLight2PositionVal_Z
        '
        Me.lblLight2PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight2PositionVal_Z.Name = "lblLight2PositionVal_Z"
        Me.lblLight2PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight2PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight2PositionVal_Z.TabIndex = 144
        Me.lblLight2PositionVal_Z.Text = "-000.00"
        '
        'lblLight2PositionVal_Y
        '
        Me.lblLight2PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight2PositionVal_Y.Name = "lblLight2PositionVal_Y"
        Me.lblLight2PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight2PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight2PositionVal_Y.TabIndex = 142
        Me.lblLight2PositionVal_Y.Text = "-000.00"
        '
        'lblLight2PositionVal_X
        '
        Me.lblLight2PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight2PositionVal_X.Name = "lblLight2PositionVal_X"
        Me.lblLight2PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight2PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight2PositionVal_X.TabIndex = 140
        Me.lblLight2PositionVal_X.Text = "-000.00"
        '
        'txtLight2
        '
        Me.txtLight2.Location = New System.Drawing.Point(101, 18)
        Me.txtLight2.Name = "txtLight2"
        Me.txtLight2.Size = New System.Drawing.Size(175, 20)
        Me.txtLight2.TabIndex = 137
        '
        'lblLight2Color
        '
        Me.lblLight2Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight2Color.Name = "lblLight2Color"
        Me.lblLight2Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight2Color.TabIndex = 136
        Me.lblLight2Color.Text = "Color"
        '
        'cboLight2Color
        '
        Me.cboLight2Color.FormattingEnabled = True
        Me.cboLight2Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight2Color.Location = New System.Drawing.Point(44, 75)
        Me.cboLight2Color.Name = "cboLight2Color"
        Me.cboLight2Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight2Color.TabIndex = 135
        '
        'chbLightInclude2
        '
        Me.chbLightInclude2.AutoSize = True
        Me.chbLightInclude2.Checked = True
        Me.chbLightInclude2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude2.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude2.Name = "chbLightInclude2"
        Me.chbLightInclude2.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude2.TabIndex = 134
        Me.chbLightInclude2.Text = "Use Light 2"
        Me.chbLightInclude2.UseVisualStyleBackColor = True
        '
        'lblLight2Attenuation
        '
        Me.lblLight2Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight2Attenuation.Name = "lblLight2Attenuation"
        Me.lblLight2Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight2Attenuation.TabIndex = 183
        Me.lblLight2Attenuation.Text = "Attenuation"
        '
        'grpLight1
        '
        Me.grpLight1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grpLight1.Controls.Add(Me.lblLight1AttenuationVal)
        Me.grpLight1.Controls.Add(Me.trbLight1Attenuation)
        Me.grpLight1.Controls.Add(Me.btnChangeLoc1)
        Me.grpLight1.Controls.Add(Me.btnChangeColor1)
        Me.grpLight1.Controls.Add(Me.lblLight1Color2Val)
        Me.grpLight1.Controls.Add(Me.numLight1Radius)
        Me.grpLight1.Controls.Add(Me.lblLight1RadiusVal)
        Me.grpLight1.Controls.Add(Me.lblLight1Radius)
        Me.grpLight1.Controls.Add(Me.lblLight1Type)
        Me.grpLight1.Controls.Add(Me.cboLight1Type)
        Me.grpLight1.Controls.Add(Me.lblLight1ColorVal)
        Me.grpLight1.Controls.Add(Me.lblLight1Position)
        Me.grpLight1.Controls.Add(Me.lblLight1PositionVal_Z)
        Me.grpLight1.Controls.Add(Me.lblLight1PositionVal_Y)
        Me.grpLight1.Controls.Add(Me.lblLight1PositionVal_X)
        Me.grpLight1.Controls.Add(Me.txtLight1)
        Me.grpLight1.Controls.Add(Me.lblLight1Color)
        Me.grpLight1.Controls.Add(Me.cboLight1Color)
        Me.grpLight1.Controls.Add(Me.chbLightInclude1)
        Me.grpLight1.Controls.Add(Me.lblLight1Attenuation)
        Me.grpLight1.ForeColor = System.Drawing.Color.Black
        Me.grpLight1.Location = New System.Drawing.Point(6, 3)
        Me.grpLight1.Name = "grpLight1"
        Me.grpLight1.Size = New System.Drawing.Size(290, 166)
        Me.grpLight1.TabIndex = 197
        Me.grpLight1.TabStop = False
        Me.grpLight1.Text = "Light 1"
        '
        'lblLight1AttenuationVal
        '
        Me.lblLight1AttenuationVal.Location = New System.Drawing.Point(9, 145)
        Me.lblLight1AttenuationVal.Name = "lblLight1AttenuationVal"
        Me.lblLight1AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight1AttenuationVal.Size = New System.Drawing.Size(54, 13)
        Me.lblLight1AttenuationVal.TabIndex = 178
        Me.lblLight1AttenuationVal.Text = "0.000"
        '
        'trbLight1Attenuation
        '
        Me.trbLight1Attenuation.AutoSize = False
        Me.trbLight1Attenuation.Location = New System.Drawing.Point(66, 132)
        Me.trbLight1Attenuation.Maximum = 2000
        Me.trbLight1Attenuation.Name = "trbLight1Attenuation"
        Me.trbLight1Attenuation.Size = New System.Drawing.Size(215, 24)
        Me.trbLight1Attenuation.TabIndex = 187
        Me.trbLight1Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'btnChangeLoc1
        '
        Me.btnChangeLoc1.Location = New System.Drawing.Point(258, 104)
        Me.btnChangeLoc1.Name = "btnChangeLoc1"
        Me.btnChangeLoc1.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeLoc1.TabIndex = 185
        Me.btnChangeLoc1.Text = "Change"
        Me.btnChangeLoc1.UseVisualStyleBackColor = True
        '
        'btnChangeColor1
        '
        Me.btnChangeColor1.Location = New System.Drawing.Point(258, 76)
        Me.btnChangeColor1.Name = "btnChangeColor1"
        Me.btnChangeColor1.Size = New System.Drawing.Size(23, 23)
        Me.btnChangeColor1.TabIndex = 184
        Me.btnChangeColor1.Text = "Change"
        Me.btnChangeColor1.UseVisualStyleBackColor = True
        '
        'lblLight1Color2Val
        '
        Me.lblLight1Color2Val.Location = New System.Drawing.Point(179, 80)
        Me.lblLight1Color2Val.Name = "lblLight1Color2Val"
        Me.lblLight1Color2Val.Size = New System.Drawing.Size(76, 13)
        Me.lblLight1Color2Val.TabIndex = 183
        Me.lblLight1Color2Val.Text = "0.00 0.00 0.00"
        '
        'numLight1Radius
        '
        Me.numLight1Radius.Location = New System.Drawing.Point(260, 49)
        Me.numLight1Radius.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLight1Radius.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLight1Radius.Name = "numLight1Radius"
        Me.numLight1Radius.Size = New System.Drawing.Size(18, 20)
        Me.numLight1Radius.TabIndex = 182
        Me.numLight1Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numLight1Radius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLight1RadiusVal
        '
        Me.lblLight1RadiusVal.Location = New System.Drawing.Point(228, 52)
        Me.lblLight1RadiusVal.Name = "lblLight1RadiusVal"
        Me.lblLight1RadiusVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLight1RadiusVal.Size = New System.Drawing.Size(30, 15)
        Me.lblLight1RadiusVal.TabIndex = 181
        Me.lblLight1RadiusVal.Text = "1"
        '
        'lblLight1Radius
        '
        Me.lblLight1Radius.Location = New System.Drawing.Point(188, 53)
        Me.lblLight1Radius.Name = "lblLight1Radius"
        Me.lblLight1Radius.Size = New System.Drawing.Size(40, 14)
        Me.lblLight1Radius.TabIndex = 180
        Me.lblLight1Radius.Text = "Radius"
        '
        'lblLight1Type
        '
        Me.lblLight1Type.Location = New System.Drawing.Point(11, 51)
        Me.lblLight1Type.Name = "lblLight1Type"
        Me.lblLight1Type.Size = New System.Drawing.Size(31, 14)
        Me.lblLight1Type.TabIndex = 170
        Me.lblLight1Type.Text = "Type"
        '
        'cboLight1Type
        '
        Me.cboLight1Type.FormattingEnabled = True
        Me.cboLight1Type.Items.AddRange(New Object() {"Formation (1)", "Tail strobe (2)", "Tail strobe (3)", "Landing Light (4)", "Afterburner (10)", "Afterburner (11)", "Gun (20)"})
        Me.cboLight1Type.Location = New System.Drawing.Point(45, 47)
        Me.cboLight1Type.Name = "cboLight1Type"
        Me.cboLight1Type.Size = New System.Drawing.Size(100, 22)
        Me.cboLight1Type.TabIndex = 169
        '
        'lblLight1ColorVal
        '
        Me.lblLight1ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLight1ColorVal.Location = New System.Drawing.Point(148, 75)
        Me.lblLight1ColorVal.Name = "lblLight1ColorVal"
        Me.lblLight1ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblLight1ColorVal.TabIndex = 168
        '
        'lblLight1Position
        '
        Me.lblLight1Position.Location = New System.Drawing.Point(11, 108)
        Me.lblLight1Position.Name = "lblLight1Position"
        Me.lblLight1Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight1Position.Size = New System.Drawing.Size(86, 15)
        Me.lblLight1Position.TabIndex = 138
        Me.lblLight1Position.Text = "Location X, Y, Z"
        '
        'lblLight1PositionVal_Z
        '
        Me.lblLight1PositionVal_Z.Location = New System.Drawing.Point(188, 108)
        Me.lblLight1PositionVal_Z.Name = "lblLight1PositionVal_Z"
        Me.lblLight1PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight1PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblLight1PositionVal_Z.TabIndex = 144
        Me.lblLight1PositionVal_Z.Text = "-000.00"
        '
        'lblLight1PositionVal_Y
        '
        Me.lblLight1PositionVal_Y.Location = New System.Drawing.Point(144, 108)
        Me.lblLight1PositionVal_Y.Name = "lblLight1PositionVal_Y"
        Me.lblLight1PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight1PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblLight1PositionVal_Y.TabIndex = 142
        Me.lblLight1PositionVal_Y.Text = "-000.00"
        '
        'lblLight1PositionVal_X
        '
        Me.lblLight1PositionVal_X.Location = New System.Drawing.Point(100, 108)
        Me.lblLight1PositionVal_X.Name = "lblLight1PositionVal_X"
        Me.lblLight1PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLight1PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblLight1PositionVal_X.TabIndex = 140
        Me.lblLight1PositionVal_X.Text = "-000.00"
        '
        'txtLight1
        '
        Me.txtLight1.Location = New System.Drawing.Point(101, 18)
        Me.txtLight1.Name = "txtLight1"
        Me.txtLight1.Size = New System.Drawing.Size(175, 20)
        Me.txtLight1.TabIndex = 137
        '
        'lblLight1Color
        '
        Me.lblLight1Color.Location = New System.Drawing.Point(11, 79)
        Me.lblLight1Color.Name = "lblLight1Color"
        Me.lblLight1Color.Size = New System.Drawing.Size(32, 14)
        Me.lblLight1Color.TabIndex = 136
        Me.lblLight1Color.Text = "Color"
        '
        'cboLight1Color
        '
        Me.cboLight1Color.FormattingEnabled = True
        Me.cboLight1Color.Items.AddRange(New Object() {"Red", "Green", "White", "Burner1", "Burner2"})
        Me.cboLight1Color.Location = New System.Drawing.Point(45, 75)
        Me.cboLight1Color.Name = "cboLight1Color"
        Me.cboLight1Color.Size = New System.Drawing.Size(100, 22)
        Me.cboLight1Color.TabIndex = 135
        '
        'chbLightInclude1
        '
        Me.chbLightInclude1.AutoSize = True
        Me.chbLightInclude1.Checked = True
        Me.chbLightInclude1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbLightInclude1.Location = New System.Drawing.Point(16, 20)
        Me.chbLightInclude1.Name = "chbLightInclude1"
        Me.chbLightInclude1.Size = New System.Drawing.Size(80, 17)
        Me.chbLightInclude1.TabIndex = 134
        Me.chbLightInclude1.Text = "Use Light 1"
        Me.chbLightInclude1.UseVisualStyleBackColor = True
        '
        'lblLight1Attenuation
        '
        Me.lblLight1Attenuation.Location = New System.Drawing.Point(6, 129)
        Me.lblLight1Attenuation.Name = "lblLight1Attenuation"
        Me.lblLight1Attenuation.Size = New System.Drawing.Size(64, 14)
        Me.lblLight1Attenuation.TabIndex = 177
        Me.lblLight1Attenuation.Text = "Attenuation"
        '
        'ttpLights
        '
        Me.ttpLights.IsBalloon = True
        '
        'grpFormationLights
        '
        Me.grpFormationLights.Controls.Add(Me.lblNumFormationLightLevelsInfo)
        Me.grpFormationLights.Controls.Add(Me.txtNumFormationLightLevels)
        Me.grpFormationLights.Controls.Add(Me.lblNumFormationLightLevelsVal)
        Me.grpFormationLights.Controls.Add(Me.numNumFormationLightLevels)
        Me.grpFormationLights.Controls.Add(Me.lblNumFormationLightLevels)
        Me.grpFormationLights.ForeColor = System.Drawing.Color.Black
        Me.grpFormationLights.Location = New System.Drawing.Point(779, 520)
        Me.grpFormationLights.Name = "grpFormationLights"
        Me.grpFormationLights.Size = New System.Drawing.Size(371, 79)
        Me.grpFormationLights.TabIndex = 211
        Me.grpFormationLights.TabStop = False
        Me.grpFormationLights.Text = "Formation Lights"
        '
        'lblNumFormationLightLevelsInfo
        '
        Me.lblNumFormationLightLevelsInfo.Location = New System.Drawing.Point(158, 23)
        Me.lblNumFormationLightLevelsInfo.Name = "lblNumFormationLightLevelsInfo"
        Me.lblNumFormationLightLevelsInfo.Size = New System.Drawing.Size(48, 15)
        Me.lblNumFormationLightLevelsInfo.TabIndex = 178
        Me.lblNumFormationLightLevelsInfo.Text = "."
        '
        'txtNumFormationLightLevels
        '
        Me.txtNumFormationLightLevels.Location = New System.Drawing.Point(210, 20)
        Me.txtNumFormationLightLevels.Name = "txtNumFormationLightLevels"
        Me.txtNumFormationLightLevels.Size = New System.Drawing.Size(150, 20)
        Me.txtNumFormationLightLevels.TabIndex = 177
        '
        'lblNumFormationLightLevelsVal
        '
        Me.lblNumFormationLightLevelsVal.Location = New System.Drawing.Point(98, 24)
        Me.lblNumFormationLightLevelsVal.Name = "lblNumFormationLightLevelsVal"
        Me.lblNumFormationLightLevelsVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNumFormationLightLevelsVal.Size = New System.Drawing.Size(40, 14)
        Me.lblNumFormationLightLevelsVal.TabIndex = 176
        Me.lblNumFormationLightLevelsVal.Text = "0"
        '
        'numNumFormationLightLevels
        '
        Me.numNumFormationLightLevels.Location = New System.Drawing.Point(139, 20)
        Me.numNumFormationLightLevels.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numNumFormationLightLevels.Name = "numNumFormationLightLevels"
        Me.numNumFormationLightLevels.Size = New System.Drawing.Size(18, 20)
        Me.numNumFormationLightLevels.TabIndex = 175
        Me.numNumFormationLightLevels.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNumFormationLightLevels
        '
        Me.lblNumFormationLightLevels.Location = New System.Drawing.Point(11, 24)
        Me.lblNumFormationLightLevels.Name = "lblNumFormationLightLevels"
        Me.lblNumFormationLightLevels.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNumFormationLightLevels.Size = New System.Drawing.Size(84, 15)
        Me.lblNumFormationLightLevels.TabIndex = 174
        Me.lblNumFormationLightLevels.Text = "Nr of Levels"
        '
        'cntLights
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpFormationLights)
        Me.Controls.Add(Me.grpWingFlash)
        Me.Controls.Add(Me.grpStrobe)
        Me.Controls.Add(Me.grpLight12)
        Me.Controls.Add(Me.grpLight11)
        Me.Controls.Add(Me.grpLight10)
        Me.Controls.Add(Me.grpLight9)
        Me.Controls.Add(Me.grpLight8)
        Me.Controls.Add(Me.grpLight4)
        Me.Controls.Add(Me.grpLight7)
        Me.Controls.Add(Me.grpLight6)
        Me.Controls.Add(Me.grpLight3)
        Me.Controls.Add(Me.grpLight5)
        Me.Controls.Add(Me.grpLight2)
        Me.Controls.Add(Me.grpLight1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntLights"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpWingFlash.ResumeLayout(False)
        Me.grpWingFlash.PerformLayout()
        CType(Me.numAnimWingFlashOffTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimWingFlashOnTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStrobe.ResumeLayout(False)
        Me.grpStrobe.PerformLayout()
        CType(Me.numAnimStrobeOffTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimStrobeOnTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight12.ResumeLayout(False)
        Me.grpLight12.PerformLayout()
        CType(Me.trbLight12Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight12Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight11.ResumeLayout(False)
        Me.grpLight11.PerformLayout()
        CType(Me.trbLight11Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight11Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight10.ResumeLayout(False)
        Me.grpLight10.PerformLayout()
        CType(Me.trbLight10Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight10Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight9.ResumeLayout(False)
        Me.grpLight9.PerformLayout()
        CType(Me.trbLight9Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight9Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight8.ResumeLayout(False)
        Me.grpLight8.PerformLayout()
        CType(Me.trbLight8Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight8Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight4.ResumeLayout(False)
        Me.grpLight4.PerformLayout()
        CType(Me.trbLight4Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight4Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight7.ResumeLayout(False)
        Me.grpLight7.PerformLayout()
        CType(Me.trbLight7Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight7Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight6.ResumeLayout(False)
        Me.grpLight6.PerformLayout()
        CType(Me.trbLight6Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight6Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight3.ResumeLayout(False)
        Me.grpLight3.PerformLayout()
        CType(Me.trbLight3Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight3Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight5.ResumeLayout(False)
        Me.grpLight5.PerformLayout()
        CType(Me.trbLight5Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight5Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight2.ResumeLayout(False)
        Me.grpLight2.PerformLayout()
        CType(Me.trbLight2Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight2Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLight1.ResumeLayout(False)
        Me.grpLight1.PerformLayout()
        CType(Me.trbLight1Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLight1Radius, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFormationLights.ResumeLayout(False)
        Me.grpFormationLights.PerformLayout()
        CType(Me.numNumFormationLightLevels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
