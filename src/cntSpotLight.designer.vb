Partial Class cntSpotLight
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpSpot4 = New System.Windows.Forms.GroupBox()
        Me.trbSpotLight4OuterConeDeg = New System.Windows.Forms.TrackBar()
        Me.trbSpotLight4InnerConeDeg = New System.Windows.Forms.TrackBar()
        Me.btnSpot4LookAtChange = New System.Windows.Forms.Button()
        Me.trbSpotLight4Attenuation = New System.Windows.Forms.TrackBar()
        Me.txtSpotLight4Attenuation = New System.Windows.Forms.TextBox()
        Me.btnSpot4LocChange = New System.Windows.Forms.Button()
        Me.lblSpotLight4AttenuationVal = New System.Windows.Forms.Label()
        Me.btnChangeColor4 = New System.Windows.Forms.Button()
        Me.lblSpotLight4Attenuation = New System.Windows.Forms.Label()
        Me.lblSpotLight4ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight4OuterConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight4OuterConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpot4ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight4OuterConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight4OuterConeDeg = New System.Windows.Forms.Label()
        Me.lblSpotLight4InnerConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight4InnerConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpotLight4InnerConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight4InnerConeDeg = New System.Windows.Forms.Label()
        Me.txtSpotLight4LookAt = New System.Windows.Forms.TextBox()
        Me.lblSpotLight4LookAt = New System.Windows.Forms.Label()
        Me.lblSpotLight4LookAtVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight4LookAtVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight4LookAtVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight4Position = New System.Windows.Forms.TextBox()
        Me.lblSpotLight4Position = New System.Windows.Forms.Label()
        Me.lblSpotLight4PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight4PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight4PositionVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight4Color = New System.Windows.Forms.TextBox()
        Me.lblSpotLight4Color = New System.Windows.Forms.Label()
        Me.chbSpotInclude4 = New System.Windows.Forms.CheckBox()
        Me.grpSpot2 = New System.Windows.Forms.GroupBox()
        Me.trbSpotLight2OuterConeDeg = New System.Windows.Forms.TrackBar()
        Me.trbSpotLight2InnerConeDeg = New System.Windows.Forms.TrackBar()
        Me.btnSpot2LookAtChange = New System.Windows.Forms.Button()
        Me.trbSpotLight2Attenuation = New System.Windows.Forms.TrackBar()
        Me.txtSpotLight2Attenuation = New System.Windows.Forms.TextBox()
        Me.btnSpot2LocChange = New System.Windows.Forms.Button()
        Me.btnChangeColor2 = New System.Windows.Forms.Button()
        Me.lblSpot2ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight2Attenuation = New System.Windows.Forms.Label()
        Me.lblSpotLight2ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight2OuterConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight2OuterConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpotLight2OuterConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight2OuterConeDeg = New System.Windows.Forms.Label()
        Me.lblSpotLight2InnerConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight2InnerConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpotLight2InnerConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight2InnerConeDeg = New System.Windows.Forms.Label()
        Me.lblSpotLight2AttenuationVal = New System.Windows.Forms.Label()
        Me.txtSpotLight2LookAt = New System.Windows.Forms.TextBox()
        Me.lblSpotLight2LookAt = New System.Windows.Forms.Label()
        Me.lblSpotLight2LookAtVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight2LookAtVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight2LookAtVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight2Position = New System.Windows.Forms.TextBox()
        Me.lblSpotLight2Position = New System.Windows.Forms.Label()
        Me.lblSpotLight2PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight2PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight2PositionVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight2Color = New System.Windows.Forms.TextBox()
        Me.lblSpotLight2Color = New System.Windows.Forms.Label()
        Me.chbSpotInclude2 = New System.Windows.Forms.CheckBox()
        Me.grpSpot3 = New System.Windows.Forms.GroupBox()
        Me.trbSpotLight3OuterConeDeg = New System.Windows.Forms.TrackBar()
        Me.trbSpotLight3InnerConeDeg = New System.Windows.Forms.TrackBar()
        Me.btnSpot3LookAtChange = New System.Windows.Forms.Button()
        Me.trbSpotLight3Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnSpot3LocChange = New System.Windows.Forms.Button()
        Me.btnChangeColor3 = New System.Windows.Forms.Button()
        Me.txtSpotLight3Attenuation = New System.Windows.Forms.TextBox()
        Me.lblSpotLight3Attenuation = New System.Windows.Forms.Label()
        Me.lblSpot3ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight3AttenuationVal = New System.Windows.Forms.Label()
        Me.lblSpotLight3ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight3OuterConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight3OuterConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpotLight3OuterConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight3OuterConeDeg = New System.Windows.Forms.Label()
        Me.lblSpotLight3InnerConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight3InnerConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpotLight3InnerConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight3InnerConeDeg = New System.Windows.Forms.Label()
        Me.txtSpotLight3LookAt = New System.Windows.Forms.TextBox()
        Me.lblSpotLight3LookAt = New System.Windows.Forms.Label()
        Me.lblSpotLight3LookAtVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight3LookAtVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight3LookAtVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight3Position = New System.Windows.Forms.TextBox()
        Me.lblSpotLight3Position = New System.Windows.Forms.Label()
        Me.lblSpotLight3PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight3PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight3PositionVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight3Color = New System.Windows.Forms.TextBox()
        Me.lblSpotLight3Color = New System.Windows.Forms.Label()
        Me.chbSpotInclude3 = New System.Windows.Forms.CheckBox()
        Me.grpSpot1 = New System.Windows.Forms.GroupBox()
        Me.trbSpotLight1OuterConeDeg = New System.Windows.Forms.TrackBar()
        Me.trbSpotLight1InnerConeDeg = New System.Windows.Forms.TrackBar()
        Me.btnSpot1LookAtChange = New System.Windows.Forms.Button()
        Me.trbSpotLight1Attenuation = New System.Windows.Forms.TrackBar()
        Me.btnSpot1LocChange = New System.Windows.Forms.Button()
        Me.btnChangeColor1 = New System.Windows.Forms.Button()
        Me.lblSpot1ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight1ColorVal = New System.Windows.Forms.Label()
        Me.lblSpotLight1OuterConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight1OuterConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpotLight1OuterConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight1OuterConeDeg = New System.Windows.Forms.Label()
        Me.lblSpotLight1InnerConeDegInfo = New System.Windows.Forms.Label()
        Me.txtSpotLight1InnerConeDeg = New System.Windows.Forms.TextBox()
        Me.lblSpotLight1InnerConeDegVal = New System.Windows.Forms.Label()
        Me.lblSpotLight1InnerConeDeg = New System.Windows.Forms.Label()
        Me.txtSpotLight1Attenuation = New System.Windows.Forms.TextBox()
        Me.lblSpotLight1AttenuationVal = New System.Windows.Forms.Label()
        Me.lblSpotLight1Attenuation = New System.Windows.Forms.Label()
        Me.txtSpotLight1LookAt = New System.Windows.Forms.TextBox()
        Me.lblSpotLight1LookAt = New System.Windows.Forms.Label()
        Me.lblSpotLight1LookAtVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight1LookAtVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight1LookAtVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight1Position = New System.Windows.Forms.TextBox()
        Me.lblSpotLight1Position = New System.Windows.Forms.Label()
        Me.lblSpotLight1PositionVal_Z = New System.Windows.Forms.Label()
        Me.lblSpotLight1PositionVal_Y = New System.Windows.Forms.Label()
        Me.lblSpotLight1PositionVal_X = New System.Windows.Forms.Label()
        Me.txtSpotLight1Color = New System.Windows.Forms.TextBox()
        Me.lblSpotLight1Color = New System.Windows.Forms.Label()
        Me.chbSpotInclude1 = New System.Windows.Forms.CheckBox()
        Me.grpSpot4.SuspendLayout()
        CType(Me.trbSpotLight4OuterConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight4InnerConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight4Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSpot2.SuspendLayout()
        CType(Me.trbSpotLight2OuterConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight2InnerConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight2Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSpot3.SuspendLayout()
        CType(Me.trbSpotLight3OuterConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight3InnerConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight3Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSpot1.SuspendLayout()
        CType(Me.trbSpotLight1OuterConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight1InnerConeDeg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbSpotLight1Attenuation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSpot4
        '
        Me.grpSpot4.Controls.Add(Me.trbSpotLight4OuterConeDeg)
        Me.grpSpot4.Controls.Add(Me.trbSpotLight4InnerConeDeg)
        Me.grpSpot4.Controls.Add(Me.btnSpot4LookAtChange)
        Me.grpSpot4.Controls.Add(Me.trbSpotLight4Attenuation)
        Me.grpSpot4.Controls.Add(Me.txtSpotLight4Attenuation)
        Me.grpSpot4.Controls.Add(Me.btnSpot4LocChange)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4AttenuationVal)
        Me.grpSpot4.Controls.Add(Me.btnChangeColor4)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4Attenuation)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4ColorVal)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4OuterConeDegInfo)
        Me.grpSpot4.Controls.Add(Me.txtSpotLight4OuterConeDeg)
        Me.grpSpot4.Controls.Add(Me.lblSpot4ColorVal)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4OuterConeDegVal)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4OuterConeDeg)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4InnerConeDegInfo)
        Me.grpSpot4.Controls.Add(Me.txtSpotLight4InnerConeDeg)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4InnerConeDegVal)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4InnerConeDeg)
        Me.grpSpot4.Controls.Add(Me.txtSpotLight4LookAt)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4LookAt)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4LookAtVal_Z)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4LookAtVal_Y)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4LookAtVal_X)
        Me.grpSpot4.Controls.Add(Me.txtSpotLight4Position)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4Position)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4PositionVal_Z)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4PositionVal_Y)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4PositionVal_X)
        Me.grpSpot4.Controls.Add(Me.txtSpotLight4Color)
        Me.grpSpot4.Controls.Add(Me.lblSpotLight4Color)
        Me.grpSpot4.Controls.Add(Me.chbSpotInclude4)
        Me.grpSpot4.ForeColor = System.Drawing.Color.Black
        Me.grpSpot4.Location = New System.Drawing.Point(614, 314)
        Me.grpSpot4.Name = "grpSpot4"
        Me.grpSpot4.Size = New System.Drawing.Size(596, 300)
        Me.grpSpot4.TabIndex = 138
        Me.grpSpot4.TabStop = False
        Me.grpSpot4.Text = "Spot 4"
        '
        'trbSpotLight4OuterConeDeg
        '
        Me.trbSpotLight4OuterConeDeg.AutoSize = False
        Me.trbSpotLight4OuterConeDeg.Location = New System.Drawing.Point(72, 166)
        Me.trbSpotLight4OuterConeDeg.Maximum = 180000
        Me.trbSpotLight4OuterConeDeg.Name = "trbSpotLight4OuterConeDeg"
        Me.trbSpotLight4OuterConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight4OuterConeDeg.TabIndex = 191
        Me.trbSpotLight4OuterConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight4OuterConeDeg.Value = 90
        '
        'trbSpotLight4InnerConeDeg
        '
        Me.trbSpotLight4InnerConeDeg.AutoSize = False
        Me.trbSpotLight4InnerConeDeg.Location = New System.Drawing.Point(72, 97)
        Me.trbSpotLight4InnerConeDeg.Maximum = 180000
        Me.trbSpotLight4InnerConeDeg.Name = "trbSpotLight4InnerConeDeg"
        Me.trbSpotLight4InnerConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight4InnerConeDeg.TabIndex = 190
        Me.trbSpotLight4InnerConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight4InnerConeDeg.Value = 90
        '
        'btnSpot4LookAtChange
        '
        Me.btnSpot4LookAtChange.Location = New System.Drawing.Point(248, 71)
        Me.btnSpot4LookAtChange.Name = "btnSpot4LookAtChange"
        Me.btnSpot4LookAtChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot4LookAtChange.TabIndex = 189
        Me.btnSpot4LookAtChange.Text = "Change"
        Me.btnSpot4LookAtChange.UseVisualStyleBackColor = True
        '
        'trbSpotLight4Attenuation
        '
        Me.trbSpotLight4Attenuation.AutoSize = False
        Me.trbSpotLight4Attenuation.Location = New System.Drawing.Point(68, 236)
        Me.trbSpotLight4Attenuation.Maximum = 10000
        Me.trbSpotLight4Attenuation.Minimum = 1
        Me.trbSpotLight4Attenuation.Name = "trbSpotLight4Attenuation"
        Me.trbSpotLight4Attenuation.Size = New System.Drawing.Size(451, 26)
        Me.trbSpotLight4Attenuation.TabIndex = 188
        Me.trbSpotLight4Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight4Attenuation.Value = 50
        '
        'txtSpotLight4Attenuation
        '
        Me.txtSpotLight4Attenuation.Location = New System.Drawing.Point(288, 263)
        Me.txtSpotLight4Attenuation.Name = "txtSpotLight4Attenuation"
        Me.txtSpotLight4Attenuation.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight4Attenuation.TabIndex = 157
        '
        'btnSpot4LocChange
        '
        Me.btnSpot4LocChange.Location = New System.Drawing.Point(248, 42)
        Me.btnSpot4LocChange.Name = "btnSpot4LocChange"
        Me.btnSpot4LocChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot4LocChange.TabIndex = 187
        Me.btnSpot4LocChange.Text = "Change"
        Me.btnSpot4LocChange.UseVisualStyleBackColor = True
        '
        'lblSpotLight4AttenuationVal
        '
        Me.lblSpotLight4AttenuationVal.Location = New System.Drawing.Point(525, 236)
        Me.lblSpotLight4AttenuationVal.Name = "lblSpotLight4AttenuationVal"
        Me.lblSpotLight4AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4AttenuationVal.Size = New System.Drawing.Size(52, 15)
        Me.lblSpotLight4AttenuationVal.TabIndex = 155
        Me.lblSpotLight4AttenuationVal.Text = "0.00000"
        '
        'btnChangeColor4
        '
        Me.btnChangeColor4.Location = New System.Drawing.Point(185, 15)
        Me.btnChangeColor4.Name = "btnChangeColor4"
        Me.btnChangeColor4.Size = New System.Drawing.Size(56, 25)
        Me.btnChangeColor4.TabIndex = 186
        Me.btnChangeColor4.Text = "Change"
        Me.btnChangeColor4.UseVisualStyleBackColor = True
        '
        'lblSpotLight4Attenuation
        '
        Me.lblSpotLight4Attenuation.Location = New System.Drawing.Point(10, 236)
        Me.lblSpotLight4Attenuation.Name = "lblSpotLight4Attenuation"
        Me.lblSpotLight4Attenuation.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight4Attenuation.TabIndex = 154
        Me.lblSpotLight4Attenuation.Text = "Attenuation"
        '
        'lblSpotLight4ColorVal
        '
        Me.lblSpotLight4ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpotLight4ColorVal.Location = New System.Drawing.Point(257, 16)
        Me.lblSpotLight4ColorVal.Name = "lblSpotLight4ColorVal"
        Me.lblSpotLight4ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblSpotLight4ColorVal.TabIndex = 168
        '
        'lblSpotLight4OuterConeDegInfo
        '
        Me.lblSpotLight4OuterConeDegInfo.Location = New System.Drawing.Point(564, 168)
        Me.lblSpotLight4OuterConeDegInfo.Name = "lblSpotLight4OuterConeDegInfo"
        Me.lblSpotLight4OuterConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4OuterConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight4OuterConeDegInfo.TabIndex = 167
        Me.lblSpotLight4OuterConeDegInfo.Text = "deg"
        '
        'txtSpotLight4OuterConeDeg
        '
        Me.txtSpotLight4OuterConeDeg.Location = New System.Drawing.Point(288, 198)
        Me.txtSpotLight4OuterConeDeg.Name = "txtSpotLight4OuterConeDeg"
        Me.txtSpotLight4OuterConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight4OuterConeDeg.TabIndex = 166
        '
        'lblSpot4ColorVal
        '
        Me.lblSpot4ColorVal.Location = New System.Drawing.Point(291, 20)
        Me.lblSpot4ColorVal.Name = "lblSpot4ColorVal"
        Me.lblSpot4ColorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpot4ColorVal.Size = New System.Drawing.Size(84, 14)
        Me.lblSpot4ColorVal.TabIndex = 176
        Me.lblSpot4ColorVal.Text = "0.00 0.00 0.00"
        '
        'lblSpotLight4OuterConeDegVal
        '
        Me.lblSpotLight4OuterConeDegVal.Location = New System.Drawing.Point(519, 168)
        Me.lblSpotLight4OuterConeDegVal.Name = "lblSpotLight4OuterConeDegVal"
        Me.lblSpotLight4OuterConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight4OuterConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight4OuterConeDegVal.TabIndex = 164
        Me.lblSpotLight4OuterConeDegVal.Text = "180.000"
        '
        'lblSpotLight4OuterConeDeg
        '
        Me.lblSpotLight4OuterConeDeg.Location = New System.Drawing.Point(13, 168)
        Me.lblSpotLight4OuterConeDeg.Name = "lblSpotLight4OuterConeDeg"
        Me.lblSpotLight4OuterConeDeg.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight4OuterConeDeg.TabIndex = 163
        Me.lblSpotLight4OuterConeDeg.Text = "Outer Cone"
        '
        'lblSpotLight4InnerConeDegInfo
        '
        Me.lblSpotLight4InnerConeDegInfo.Location = New System.Drawing.Point(564, 100)
        Me.lblSpotLight4InnerConeDegInfo.Name = "lblSpotLight4InnerConeDegInfo"
        Me.lblSpotLight4InnerConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4InnerConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight4InnerConeDegInfo.TabIndex = 162
        Me.lblSpotLight4InnerConeDegInfo.Text = "deg"
        '
        'txtSpotLight4InnerConeDeg
        '
        Me.txtSpotLight4InnerConeDeg.Location = New System.Drawing.Point(288, 131)
        Me.txtSpotLight4InnerConeDeg.Name = "txtSpotLight4InnerConeDeg"
        Me.txtSpotLight4InnerConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight4InnerConeDeg.TabIndex = 161
        '
        'lblSpotLight4InnerConeDegVal
        '
        Me.lblSpotLight4InnerConeDegVal.Location = New System.Drawing.Point(519, 100)
        Me.lblSpotLight4InnerConeDegVal.Name = "lblSpotLight4InnerConeDegVal"
        Me.lblSpotLight4InnerConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight4InnerConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight4InnerConeDegVal.TabIndex = 159
        Me.lblSpotLight4InnerConeDegVal.Text = "180.000"
        '
        'lblSpotLight4InnerConeDeg
        '
        Me.lblSpotLight4InnerConeDeg.Location = New System.Drawing.Point(13, 100)
        Me.lblSpotLight4InnerConeDeg.Name = "lblSpotLight4InnerConeDeg"
        Me.lblSpotLight4InnerConeDeg.Size = New System.Drawing.Size(59, 15)
        Me.lblSpotLight4InnerConeDeg.TabIndex = 158
        Me.lblSpotLight4InnerConeDeg.Text = "Inner Cone"
        '
        'txtSpotLight4LookAt
        '
        Me.txtSpotLight4LookAt.Location = New System.Drawing.Point(288, 71)
        Me.txtSpotLight4LookAt.Name = "txtSpotLight4LookAt"
        Me.txtSpotLight4LookAt.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight4LookAt.TabIndex = 153
        '
        'lblSpotLight4LookAt
        '
        Me.lblSpotLight4LookAt.Location = New System.Drawing.Point(13, 75)
        Me.lblSpotLight4LookAt.Name = "lblSpotLight4LookAt"
        Me.lblSpotLight4LookAt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4LookAt.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight4LookAt.TabIndex = 146
        Me.lblSpotLight4LookAt.Text = "Look At X, Y, Z"
        '
        'lblSpotLight4LookAtVal_Z
        '
        Me.lblSpotLight4LookAtVal_Z.Location = New System.Drawing.Point(197, 76)
        Me.lblSpotLight4LookAtVal_Z.Name = "lblSpotLight4LookAtVal_Z"
        Me.lblSpotLight4LookAtVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4LookAtVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight4LookAtVal_Z.TabIndex = 152
        Me.lblSpotLight4LookAtVal_Z.Text = "-000.00"
        '
        'lblSpotLight4LookAtVal_Y
        '
        Me.lblSpotLight4LookAtVal_Y.Location = New System.Drawing.Point(154, 76)
        Me.lblSpotLight4LookAtVal_Y.Name = "lblSpotLight4LookAtVal_Y"
        Me.lblSpotLight4LookAtVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4LookAtVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight4LookAtVal_Y.TabIndex = 150
        Me.lblSpotLight4LookAtVal_Y.Text = "-000.00"
        '
        'lblSpotLight4LookAtVal_X
        '
        Me.lblSpotLight4LookAtVal_X.Location = New System.Drawing.Point(111, 76)
        Me.lblSpotLight4LookAtVal_X.Name = "lblSpotLight4LookAtVal_X"
        Me.lblSpotLight4LookAtVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4LookAtVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight4LookAtVal_X.TabIndex = 148
        Me.lblSpotLight4LookAtVal_X.Text = "-000.00"
        '
        'txtSpotLight4Position
        '
        Me.txtSpotLight4Position.Location = New System.Drawing.Point(288, 43)
        Me.txtSpotLight4Position.Name = "txtSpotLight4Position"
        Me.txtSpotLight4Position.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight4Position.TabIndex = 145
        '
        'lblSpotLight4Position
        '
        Me.lblSpotLight4Position.Location = New System.Drawing.Point(13, 47)
        Me.lblSpotLight4Position.Name = "lblSpotLight4Position"
        Me.lblSpotLight4Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4Position.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight4Position.TabIndex = 138
        Me.lblSpotLight4Position.Text = "Location X, Y, Z"
        '
        'lblSpotLight4PositionVal_Z
        '
        Me.lblSpotLight4PositionVal_Z.Location = New System.Drawing.Point(197, 47)
        Me.lblSpotLight4PositionVal_Z.Name = "lblSpotLight4PositionVal_Z"
        Me.lblSpotLight4PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight4PositionVal_Z.TabIndex = 144
        Me.lblSpotLight4PositionVal_Z.Text = "-000.00"
        '
        'lblSpotLight4PositionVal_Y
        '
        Me.lblSpotLight4PositionVal_Y.Location = New System.Drawing.Point(154, 47)
        Me.lblSpotLight4PositionVal_Y.Name = "lblSpotLight4PositionVal_Y"
        Me.lblSpotLight4PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight4PositionVal_Y.TabIndex = 142
        Me.lblSpotLight4PositionVal_Y.Text = "-000.00"
        '
        'lblSpotLight4PositionVal_X
        '
        Me.lblSpotLight4PositionVal_X.Location = New System.Drawing.Point(111, 47)
        Me.lblSpotLight4PositionVal_X.Name = "lblSpotLight4PositionVal_X"
        Me.lblSpotLight4PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight4PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight4PositionVal_X.TabIndex = 140
        Me.lblSpotLight4PositionVal_X.Text = "-000.00"
        '
        'txtSpotLight4Color
        '
        Me.txtSpotLight4Color.Location = New System.Drawing.Point(394, 17)
        Me.txtSpotLight4Color.Name = "txtSpotLight4Color"
        Me.txtSpotLight4Color.Size = New System.Drawing.Size(195, 20)
        Me.txtSpotLight4Color.TabIndex = 137
        '
        'lblSpotLight4Color
        '
        Me.lblSpotLight4Color.AutoSize = True
        Me.lblSpotLight4Color.Location = New System.Drawing.Point(117, 22)
        Me.lblSpotLight4Color.Name = "lblSpotLight4Color"
        Me.lblSpotLight4Color.Size = New System.Drawing.Size(32, 14)
        Me.lblSpotLight4Color.TabIndex = 136
        Me.lblSpotLight4Color.Text = "Color"
        '
        'chbSpotInclude4
        '
        Me.chbSpotInclude4.AutoSize = True
        Me.chbSpotInclude4.Checked = True
        Me.chbSpotInclude4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSpotInclude4.Location = New System.Drawing.Point(13, 20)
        Me.chbSpotInclude4.Name = "chbSpotInclude4"
        Me.chbSpotInclude4.Size = New System.Drawing.Size(79, 18)
        Me.chbSpotInclude4.TabIndex = 134
        Me.chbSpotInclude4.Text = "Use Spot 4"
        Me.chbSpotInclude4.UseVisualStyleBackColor = True
        '
        'grpSpot2
        '
        Me.grpSpot2.Controls.Add(Me.trbSpotLight2OuterConeDeg)
        Me.grpSpot2.Controls.Add(Me.trbSpotLight2InnerConeDeg)
        Me.grpSpot2.Controls.Add(Me.btnSpot2LookAtChange)
        Me.grpSpot2.Controls.Add(Me.trbSpotLight2Attenuation)
        Me.grpSpot2.Controls.Add(Me.txtSpotLight2Attenuation)
        Me.grpSpot2.Controls.Add(Me.btnSpot2LocChange)
        Me.grpSpot2.Controls.Add(Me.btnChangeColor2)
        Me.grpSpot2.Controls.Add(Me.lblSpot2ColorVal)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2Attenuation)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2ColorVal)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2OuterConeDegInfo)
        Me.grpSpot2.Controls.Add(Me.txtSpotLight2OuterConeDeg)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2OuterConeDegVal)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2OuterConeDeg)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2InnerConeDegInfo)
        Me.grpSpot2.Controls.Add(Me.txtSpotLight2InnerConeDeg)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2InnerConeDegVal)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2InnerConeDeg)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2AttenuationVal)
        Me.grpSpot2.Controls.Add(Me.txtSpotLight2LookAt)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2LookAt)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2LookAtVal_Z)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2LookAtVal_Y)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2LookAtVal_X)
        Me.grpSpot2.Controls.Add(Me.txtSpotLight2Position)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2Position)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2PositionVal_Z)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2PositionVal_Y)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2PositionVal_X)
        Me.grpSpot2.Controls.Add(Me.txtSpotLight2Color)
        Me.grpSpot2.Controls.Add(Me.lblSpotLight2Color)
        Me.grpSpot2.Controls.Add(Me.chbSpotInclude2)
        Me.grpSpot2.ForeColor = System.Drawing.Color.Black
        Me.grpSpot2.Location = New System.Drawing.Point(614, 8)
        Me.grpSpot2.Name = "grpSpot2"
        Me.grpSpot2.Size = New System.Drawing.Size(596, 300)
        Me.grpSpot2.TabIndex = 137
        Me.grpSpot2.TabStop = False
        Me.grpSpot2.Text = "Spot 2"
        '
        'trbSpotLight2OuterConeDeg
        '
        Me.trbSpotLight2OuterConeDeg.AutoSize = False
        Me.trbSpotLight2OuterConeDeg.Location = New System.Drawing.Point(72, 165)
        Me.trbSpotLight2OuterConeDeg.Maximum = 180000
        Me.trbSpotLight2OuterConeDeg.Name = "trbSpotLight2OuterConeDeg"
        Me.trbSpotLight2OuterConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight2OuterConeDeg.TabIndex = 191
        Me.trbSpotLight2OuterConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight2OuterConeDeg.Value = 90
        '
        'trbSpotLight2InnerConeDeg
        '
        Me.trbSpotLight2InnerConeDeg.AutoSize = False
        Me.trbSpotLight2InnerConeDeg.Location = New System.Drawing.Point(72, 97)
        Me.trbSpotLight2InnerConeDeg.Maximum = 180000
        Me.trbSpotLight2InnerConeDeg.Name = "trbSpotLight2InnerConeDeg"
        Me.trbSpotLight2InnerConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight2InnerConeDeg.TabIndex = 190
        Me.trbSpotLight2InnerConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight2InnerConeDeg.Value = 90
        '
        'btnSpot2LookAtChange
        '
        Me.btnSpot2LookAtChange.Location = New System.Drawing.Point(248, 70)
        Me.btnSpot2LookAtChange.Name = "btnSpot2LookAtChange"
        Me.btnSpot2LookAtChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot2LookAtChange.TabIndex = 189
        Me.btnSpot2LookAtChange.Text = "Change"
        Me.btnSpot2LookAtChange.UseVisualStyleBackColor = True
        '
        'trbSpotLight2Attenuation
        '
        Me.trbSpotLight2Attenuation.AutoSize = False
        Me.trbSpotLight2Attenuation.Location = New System.Drawing.Point(68, 235)
        Me.trbSpotLight2Attenuation.Maximum = 10000
        Me.trbSpotLight2Attenuation.Minimum = 1
        Me.trbSpotLight2Attenuation.Name = "trbSpotLight2Attenuation"
        Me.trbSpotLight2Attenuation.Size = New System.Drawing.Size(451, 26)
        Me.trbSpotLight2Attenuation.TabIndex = 188
        Me.trbSpotLight2Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight2Attenuation.Value = 50
        '
        'txtSpotLight2Attenuation
        '
        Me.txtSpotLight2Attenuation.Location = New System.Drawing.Point(288, 262)
        Me.txtSpotLight2Attenuation.Name = "txtSpotLight2Attenuation"
        Me.txtSpotLight2Attenuation.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight2Attenuation.TabIndex = 157
        '
        'btnSpot2LocChange
        '
        Me.btnSpot2LocChange.Location = New System.Drawing.Point(248, 41)
        Me.btnSpot2LocChange.Name = "btnSpot2LocChange"
        Me.btnSpot2LocChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot2LocChange.TabIndex = 187
        Me.btnSpot2LocChange.Text = "Change"
        Me.btnSpot2LocChange.UseVisualStyleBackColor = True
        '
        'btnChangeColor2
        '
        Me.btnChangeColor2.Location = New System.Drawing.Point(185, 13)
        Me.btnChangeColor2.Name = "btnChangeColor2"
        Me.btnChangeColor2.Size = New System.Drawing.Size(56, 25)
        Me.btnChangeColor2.TabIndex = 186
        Me.btnChangeColor2.Text = "Change"
        Me.btnChangeColor2.UseVisualStyleBackColor = True
        '
        'lblSpot2ColorVal
        '
        Me.lblSpot2ColorVal.Location = New System.Drawing.Point(291, 18)
        Me.lblSpot2ColorVal.Name = "lblSpot2ColorVal"
        Me.lblSpot2ColorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpot2ColorVal.Size = New System.Drawing.Size(84, 14)
        Me.lblSpot2ColorVal.TabIndex = 170
        Me.lblSpot2ColorVal.Text = "0.00 0.00 0.00"
        '
        'lblSpotLight2Attenuation
        '
        Me.lblSpotLight2Attenuation.Location = New System.Drawing.Point(10, 235)
        Me.lblSpotLight2Attenuation.Name = "lblSpotLight2Attenuation"
        Me.lblSpotLight2Attenuation.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight2Attenuation.TabIndex = 154
        Me.lblSpotLight2Attenuation.Text = "Attenuation"
        '
        'lblSpotLight2ColorVal
        '
        Me.lblSpotLight2ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpotLight2ColorVal.Location = New System.Drawing.Point(257, 14)
        Me.lblSpotLight2ColorVal.Name = "lblSpotLight2ColorVal"
        Me.lblSpotLight2ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblSpotLight2ColorVal.TabIndex = 168
        '
        'lblSpotLight2OuterConeDegInfo
        '
        Me.lblSpotLight2OuterConeDegInfo.Location = New System.Drawing.Point(564, 167)
        Me.lblSpotLight2OuterConeDegInfo.Name = "lblSpotLight2OuterConeDegInfo"
        Me.lblSpotLight2OuterConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2OuterConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight2OuterConeDegInfo.TabIndex = 167
        Me.lblSpotLight2OuterConeDegInfo.Text = "deg"
        '
        'txtSpotLight2OuterConeDeg
        '
        Me.txtSpotLight2OuterConeDeg.Location = New System.Drawing.Point(288, 197)
        Me.txtSpotLight2OuterConeDeg.Name = "txtSpotLight2OuterConeDeg"
        Me.txtSpotLight2OuterConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight2OuterConeDeg.TabIndex = 166
        '
        'lblSpotLight2OuterConeDegVal
        '
        Me.lblSpotLight2OuterConeDegVal.Location = New System.Drawing.Point(519, 168)
        Me.lblSpotLight2OuterConeDegVal.Name = "lblSpotLight2OuterConeDegVal"
        Me.lblSpotLight2OuterConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight2OuterConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight2OuterConeDegVal.TabIndex = 164
        Me.lblSpotLight2OuterConeDegVal.Text = "180.000"
        '
        'lblSpotLight2OuterConeDeg
        '
        Me.lblSpotLight2OuterConeDeg.Location = New System.Drawing.Point(13, 167)
        Me.lblSpotLight2OuterConeDeg.Name = "lblSpotLight2OuterConeDeg"
        Me.lblSpotLight2OuterConeDeg.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight2OuterConeDeg.TabIndex = 163
        Me.lblSpotLight2OuterConeDeg.Text = "Outer Cone"
        '
        'lblSpotLight2InnerConeDegInfo
        '
        Me.lblSpotLight2InnerConeDegInfo.Location = New System.Drawing.Point(564, 100)
        Me.lblSpotLight2InnerConeDegInfo.Name = "lblSpotLight2InnerConeDegInfo"
        Me.lblSpotLight2InnerConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2InnerConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight2InnerConeDegInfo.TabIndex = 162
        Me.lblSpotLight2InnerConeDegInfo.Text = "deg"
        '
        'txtSpotLight2InnerConeDeg
        '
        Me.txtSpotLight2InnerConeDeg.Location = New System.Drawing.Point(288, 130)
        Me.txtSpotLight2InnerConeDeg.Name = "txtSpotLight2InnerConeDeg"
        Me.txtSpotLight2InnerConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight2InnerConeDeg.TabIndex = 161
        '
        'lblSpotLight2InnerConeDegVal
        '
        Me.lblSpotLight2InnerConeDegVal.Location = New System.Drawing.Point(519, 100)
        Me.lblSpotLight2InnerConeDegVal.Name = "lblSpotLight2InnerConeDegVal"
        Me.lblSpotLight2InnerConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight2InnerConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight2InnerConeDegVal.TabIndex = 159
        Me.lblSpotLight2InnerConeDegVal.Text = "180.000"
        '
        'lblSpotLight2InnerConeDeg
        '
        Me.lblSpotLight2InnerConeDeg.Location = New System.Drawing.Point(13, 99)
        Me.lblSpotLight2InnerConeDeg.Name = "lblSpotLight2InnerConeDeg"
        Me.lblSpotLight2InnerConeDeg.Size = New System.Drawing.Size(59, 15)
        Me.lblSpotLight2InnerConeDeg.TabIndex = 158
        Me.lblSpotLight2InnerConeDeg.Text = "Inner Cone"
        '
        'lblSpotLight2AttenuationVal
        '
        Me.lblSpotLight2AttenuationVal.Location = New System.Drawing.Point(525, 235)
        Me.lblSpotLight2AttenuationVal.Name = "lblSpotLight2AttenuationVal"
        Me.lblSpotLight2AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2AttenuationVal.Size = New System.Drawing.Size(52, 15)
        Me.lblSpotLight2AttenuationVal.TabIndex = 155
        Me.lblSpotLight2AttenuationVal.Text = "0.00000"
        '
        'txtSpotLight2LookAt
        '
        Me.txtSpotLight2LookAt.Location = New System.Drawing.Point(288, 70)
        Me.txtSpotLight2LookAt.Name = "txtSpotLight2LookAt"
        Me.txtSpotLight2LookAt.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight2LookAt.TabIndex = 153
        '
        'lblSpotLight2LookAt
        '
        Me.lblSpotLight2LookAt.Location = New System.Drawing.Point(13, 75)
        Me.lblSpotLight2LookAt.Name = "lblSpotLight2LookAt"
        Me.lblSpotLight2LookAt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2LookAt.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight2LookAt.TabIndex = 146
        Me.lblSpotLight2LookAt.Text = "Look At X, Y, Z"
        '
        'lblSpotLight2LookAtVal_Z
        '
        Me.lblSpotLight2LookAtVal_Z.Location = New System.Drawing.Point(197, 75)
        Me.lblSpotLight2LookAtVal_Z.Name = "lblSpotLight2LookAtVal_Z"
        Me.lblSpotLight2LookAtVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2LookAtVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight2LookAtVal_Z.TabIndex = 152
        Me.lblSpotLight2LookAtVal_Z.Text = "-000.00"
        '
        'lblSpotLight2LookAtVal_Y
        '
        Me.lblSpotLight2LookAtVal_Y.Location = New System.Drawing.Point(154, 75)
        Me.lblSpotLight2LookAtVal_Y.Name = "lblSpotLight2LookAtVal_Y"
        Me.lblSpotLight2LookAtVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2LookAtVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight2LookAtVal_Y.TabIndex = 150
        Me.lblSpotLight2LookAtVal_Y.Text = "-000.00"
        '
        'lblSpotLight2LookAtVal_X
        '
        Me.lblSpotLight2LookAtVal_X.Location = New System.Drawing.Point(111, 75)
        Me.lblSpotLight2LookAtVal_X.Name = "lblSpotLight2LookAtVal_X"
        Me.lblSpotLight2LookAtVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2LookAtVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight2LookAtVal_X.TabIndex = 148
        Me.lblSpotLight2LookAtVal_X.Text = "-000.00"
        '
        'txtSpotLight2Position
        '
        Me.txtSpotLight2Position.Location = New System.Drawing.Point(288, 42)
        Me.txtSpotLight2Position.Name = "txtSpotLight2Position"
        Me.txtSpotLight2Position.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight2Position.TabIndex = 145
        '
        'lblSpotLight2Position
        '
        Me.lblSpotLight2Position.Location = New System.Drawing.Point(13, 47)
        Me.lblSpotLight2Position.Name = "lblSpotLight2Position"
        Me.lblSpotLight2Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2Position.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight2Position.TabIndex = 138
        Me.lblSpotLight2Position.Text = "Location X, Y, Z"
        '
        'lblSpotLight2PositionVal_Z
        '
        Me.lblSpotLight2PositionVal_Z.Location = New System.Drawing.Point(197, 46)
        Me.lblSpotLight2PositionVal_Z.Name = "lblSpotLight2PositionVal_Z"
        Me.lblSpotLight2PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight2PositionVal_Z.TabIndex = 144
        Me.lblSpotLight2PositionVal_Z.Text = "-000.00"
        '
        'lblSpotLight2PositionVal_Y
        '
        Me.lblSpotLight2PositionVal_Y.Location = New System.Drawing.Point(154, 46)
        Me.lblSpotLight2PositionVal_Y.Name = "lblSpotLight2PositionVal_Y"
        Me.lblSpotLight2PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight2PositionVal_Y.TabIndex = 142
        Me.lblSpotLight2PositionVal_Y.Text = "-000.00"
        '
        'lblSpotLight2PositionVal_X
        '
        Me.lblSpotLight2PositionVal_X.Location = New System.Drawing.Point(111, 46)
        Me.lblSpotLight2PositionVal_X.Name = "lblSpotLight2PositionVal_X"
        Me.lblSpotLight2PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight2PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight2PositionVal_X.TabIndex = 140
        Me.lblSpotLight2PositionVal_X.Text = "-000.00"
        '
        'txtSpotLight2Color
        '
        Me.txtSpotLight2Color.Location = New System.Drawing.Point(394, 16)
        Me.txtSpotLight2Color.Name = "txtSpotLight2Color"
        Me.txtSpotLight2Color.Size = New System.Drawing.Size(195, 20)
        Me.txtSpotLight2Color.TabIndex = 137
        '
        'lblSpotLight2Color
        '
        Me.lblSpotLight2Color.AutoSize = True
        Me.lblSpotLight2Color.Location = New System.Drawing.Point(117, 20)
        Me.lblSpotLight2Color.Name = "lblSpotLight2Color"
        Me.lblSpotLight2Color.Size = New System.Drawing.Size(32, 14)
        Me.lblSpotLight2Color.TabIndex = 136
        Me.lblSpotLight2Color.Text = "Color"
        '
        'chbSpotInclude2
        '
        Me.chbSpotInclude2.AutoSize = True
        Me.chbSpotInclude2.Checked = True
        Me.chbSpotInclude2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSpotInclude2.Location = New System.Drawing.Point(13, 20)
        Me.chbSpotInclude2.Name = "chbSpotInclude2"
        Me.chbSpotInclude2.Size = New System.Drawing.Size(79, 18)
        Me.chbSpotInclude2.TabIndex = 134
        Me.chbSpotInclude2.Text = "Use Spot 2"
        Me.chbSpotInclude2.UseVisualStyleBackColor = True
        '
        'grpSpot3
        '
        Me.grpSpot3.Controls.Add(Me.trbSpotLight3OuterConeDeg)
        Me.grpSpot3.Controls.Add(Me.trbSpotLight3InnerConeDeg)
        Me.grpSpot3.Controls.Add(Me.btnSpot3LookAtChange)
        Me.grpSpot3.Controls.Add(Me.trbSpotLight3Attenuation)
        Me.grpSpot3.Controls.Add(Me.btnSpot3LocChange)
        Me.grpSpot3.Controls.Add(Me.btnChangeColor3)
        Me.grpSpot3.Controls.Add(Me.txtSpotLight3Attenuation)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3Attenuation)
        Me.grpSpot3.Controls.Add(Me.lblSpot3ColorVal)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3AttenuationVal)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3ColorVal)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3OuterConeDegInfo)
        Me.grpSpot3.Controls.Add(Me.txtSpotLight3OuterConeDeg)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3OuterConeDegVal)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3OuterConeDeg)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3InnerConeDegInfo)
        Me.grpSpot3.Controls.Add(Me.txtSpotLight3InnerConeDeg)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3InnerConeDegVal)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3InnerConeDeg)
        Me.grpSpot3.Controls.Add(Me.txtSpotLight3LookAt)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3LookAt)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3LookAtVal_Z)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3LookAtVal_Y)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3LookAtVal_X)
        Me.grpSpot3.Controls.Add(Me.txtSpotLight3Position)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3Position)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3PositionVal_Z)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3PositionVal_Y)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3PositionVal_X)
        Me.grpSpot3.Controls.Add(Me.txtSpotLight3Color)
        Me.grpSpot3.Controls.Add(Me.lblSpotLight3Color)
        Me.grpSpot3.Controls.Add(Me.chbSpotInclude3)
        Me.grpSpot3.ForeColor = System.Drawing.Color.Black
        Me.grpSpot3.Location = New System.Drawing.Point(12, 314)
        Me.grpSpot3.Name = "grpSpot3"
        Me.grpSpot3.Size = New System.Drawing.Size(596, 300)
        Me.grpSpot3.TabIndex = 136
        Me.grpSpot3.TabStop = False
        Me.grpSpot3.Text = "Spot 3"
        '
        'trbSpotLight3OuterConeDeg
        '
        Me.trbSpotLight3OuterConeDeg.AutoSize = False
        Me.trbSpotLight3OuterConeDeg.Location = New System.Drawing.Point(72, 168)
        Me.trbSpotLight3OuterConeDeg.Maximum = 180000
        Me.trbSpotLight3OuterConeDeg.Name = "trbSpotLight3OuterConeDeg"
        Me.trbSpotLight3OuterConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight3OuterConeDeg.TabIndex = 191
        Me.trbSpotLight3OuterConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight3OuterConeDeg.Value = 90
        '
        'trbSpotLight3InnerConeDeg
        '
        Me.trbSpotLight3InnerConeDeg.AutoSize = False
        Me.trbSpotLight3InnerConeDeg.Location = New System.Drawing.Point(72, 97)
        Me.trbSpotLight3InnerConeDeg.Maximum = 180000
        Me.trbSpotLight3InnerConeDeg.Name = "trbSpotLight3InnerConeDeg"
        Me.trbSpotLight3InnerConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight3InnerConeDeg.TabIndex = 190
        Me.trbSpotLight3InnerConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight3InnerConeDeg.Value = 90
        '
        'btnSpot3LookAtChange
        '
        Me.btnSpot3LookAtChange.Location = New System.Drawing.Point(248, 73)
        Me.btnSpot3LookAtChange.Name = "btnSpot3LookAtChange"
        Me.btnSpot3LookAtChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot3LookAtChange.TabIndex = 189
        Me.btnSpot3LookAtChange.Text = "Change"
        Me.btnSpot3LookAtChange.UseVisualStyleBackColor = True
        '
        'trbSpotLight3Attenuation
        '
        Me.trbSpotLight3Attenuation.AutoSize = False
        Me.trbSpotLight3Attenuation.Location = New System.Drawing.Point(68, 238)
        Me.trbSpotLight3Attenuation.Maximum = 10000
        Me.trbSpotLight3Attenuation.Minimum = 1
        Me.trbSpotLight3Attenuation.Name = "trbSpotLight3Attenuation"
        Me.trbSpotLight3Attenuation.Size = New System.Drawing.Size(451, 26)
        Me.trbSpotLight3Attenuation.TabIndex = 188
        Me.trbSpotLight3Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight3Attenuation.Value = 50
        '
        'btnSpot3LocChange
        '
        Me.btnSpot3LocChange.Location = New System.Drawing.Point(248, 44)
        Me.btnSpot3LocChange.Name = "btnSpot3LocChange"
        Me.btnSpot3LocChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot3LocChange.TabIndex = 187
        Me.btnSpot3LocChange.Text = "Change"
        Me.btnSpot3LocChange.UseVisualStyleBackColor = True
        '
        'btnChangeColor3
        '
        Me.btnChangeColor3.Location = New System.Drawing.Point(185, 13)
        Me.btnChangeColor3.Name = "btnChangeColor3"
        Me.btnChangeColor3.Size = New System.Drawing.Size(56, 25)
        Me.btnChangeColor3.TabIndex = 186
        Me.btnChangeColor3.Text = "Change"
        Me.btnChangeColor3.UseVisualStyleBackColor = True
        '
        'txtSpotLight3Attenuation
        '
        Me.txtSpotLight3Attenuation.Location = New System.Drawing.Point(288, 265)
        Me.txtSpotLight3Attenuation.Name = "txtSpotLight3Attenuation"
        Me.txtSpotLight3Attenuation.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight3Attenuation.TabIndex = 157
        '
        'lblSpotLight3Attenuation
        '
        Me.lblSpotLight3Attenuation.Location = New System.Drawing.Point(10, 238)
        Me.lblSpotLight3Attenuation.Name = "lblSpotLight3Attenuation"
        Me.lblSpotLight3Attenuation.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight3Attenuation.TabIndex = 154
        Me.lblSpotLight3Attenuation.Text = "Attenuation"
        '
        'lblSpot3ColorVal
        '
        Me.lblSpot3ColorVal.Location = New System.Drawing.Point(291, 18)
        Me.lblSpot3ColorVal.Name = "lblSpot3ColorVal"
        Me.lblSpot3ColorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpot3ColorVal.Size = New System.Drawing.Size(84, 14)
        Me.lblSpot3ColorVal.TabIndex = 169
        Me.lblSpot3ColorVal.Text = "0.00 0.00 0.00"
        '
        'lblSpotLight3AttenuationVal
        '
        Me.lblSpotLight3AttenuationVal.Location = New System.Drawing.Point(525, 238)
        Me.lblSpotLight3AttenuationVal.Name = "lblSpotLight3AttenuationVal"
        Me.lblSpotLight3AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3AttenuationVal.Size = New System.Drawing.Size(52, 15)
        Me.lblSpotLight3AttenuationVal.TabIndex = 155
        Me.lblSpotLight3AttenuationVal.Text = "0.00000"
        '
        'lblSpotLight3ColorVal
        '
        Me.lblSpotLight3ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpotLight3ColorVal.Location = New System.Drawing.Point(257, 14)
        Me.lblSpotLight3ColorVal.Name = "lblSpotLight3ColorVal"
        Me.lblSpotLight3ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblSpotLight3ColorVal.TabIndex = 135
        '
        'lblSpotLight3OuterConeDegInfo
        '
        Me.lblSpotLight3OuterConeDegInfo.Location = New System.Drawing.Point(564, 168)
        Me.lblSpotLight3OuterConeDegInfo.Name = "lblSpotLight3OuterConeDegInfo"
        Me.lblSpotLight3OuterConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3OuterConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight3OuterConeDegInfo.TabIndex = 167
        Me.lblSpotLight3OuterConeDegInfo.Text = "deg"
        '
        'txtSpotLight3OuterConeDeg
        '
        Me.txtSpotLight3OuterConeDeg.Location = New System.Drawing.Point(288, 200)
        Me.txtSpotLight3OuterConeDeg.Name = "txtSpotLight3OuterConeDeg"
        Me.txtSpotLight3OuterConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight3OuterConeDeg.TabIndex = 166
        '
        'lblSpotLight3OuterConeDegVal
        '
        Me.lblSpotLight3OuterConeDegVal.Location = New System.Drawing.Point(519, 168)
        Me.lblSpotLight3OuterConeDegVal.Name = "lblSpotLight3OuterConeDegVal"
        Me.lblSpotLight3OuterConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight3OuterConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight3OuterConeDegVal.TabIndex = 164
        Me.lblSpotLight3OuterConeDegVal.Text = "180.000"
        '
        'lblSpotLight3OuterConeDeg
        '
        Me.lblSpotLight3OuterConeDeg.Location = New System.Drawing.Point(13, 170)
        Me.lblSpotLight3OuterConeDeg.Name = "lblSpotLight3OuterConeDeg"
        Me.lblSpotLight3OuterConeDeg.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight3OuterConeDeg.TabIndex = 163
        Me.lblSpotLight3OuterConeDeg.Text = "Outer Cone"
        '
        'lblSpotLight3InnerConeDegInfo
        '
        Me.lblSpotLight3InnerConeDegInfo.Location = New System.Drawing.Point(564, 100)
        Me.lblSpotLight3InnerConeDegInfo.Name = "lblSpotLight3InnerConeDegInfo"
        Me.lblSpotLight3InnerConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3InnerConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight3InnerConeDegInfo.TabIndex = 162
        Me.lblSpotLight3InnerConeDegInfo.Text = "deg"
        '
        'txtSpotLight3InnerConeDeg
        '
        Me.txtSpotLight3InnerConeDeg.Location = New System.Drawing.Point(288, 133)
        Me.txtSpotLight3InnerConeDeg.Name = "txtSpotLight3InnerConeDeg"
        Me.txtSpotLight3InnerConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight3InnerConeDeg.TabIndex = 161
        '
        'lblSpotLight3InnerConeDegVal
        '
        Me.lblSpotLight3InnerConeDegVal.Location = New System.Drawing.Point(519, 100)
        Me.lblSpotLight3InnerConeDegVal.Name = "lblSpotLight3InnerConeDegVal"
        Me.lblSpotLight3InnerConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight3InnerConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight3InnerConeDegVal.TabIndex = 159
        Me.lblSpotLight3InnerConeDegVal.Text = "180.000"
        '
        'lblSpotLight3InnerConeDeg
        '
        Me.lblSpotLight3InnerConeDeg.Location = New System.Drawing.Point(13, 102)
        Me.lblSpotLight3InnerConeDeg.Name = "lblSpotLight3InnerConeDeg"
        Me.lblSpotLight3InnerConeDeg.Size = New System.Drawing.Size(59, 15)
        Me.lblSpotLight3InnerConeDeg.TabIndex = 158
        Me.lblSpotLight3InnerConeDeg.Text = "Inner Cone"
        '
        'txtSpotLight3LookAt
        '
        Me.txtSpotLight3LookAt.Location = New System.Drawing.Point(288, 71)
        Me.txtSpotLight3LookAt.Name = "txtSpotLight3LookAt"
        Me.txtSpotLight3LookAt.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight3LookAt.TabIndex = 153
        '
        'lblSpotLight3LookAt
        '
        Me.lblSpotLight3LookAt.Location = New System.Drawing.Point(7, 74)
        Me.lblSpotLight3LookAt.Name = "lblSpotLight3LookAt"
        Me.lblSpotLight3LookAt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3LookAt.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight3LookAt.TabIndex = 146
        Me.lblSpotLight3LookAt.Text = "Look At X, Y, Z"
        '
        'lblSpotLight3LookAtVal_Z
        '
        Me.lblSpotLight3LookAtVal_Z.Location = New System.Drawing.Point(197, 78)
        Me.lblSpotLight3LookAtVal_Z.Name = "lblSpotLight3LookAtVal_Z"
        Me.lblSpotLight3LookAtVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3LookAtVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight3LookAtVal_Z.TabIndex = 152
        Me.lblSpotLight3LookAtVal_Z.Text = "-000.00"
        '
        'lblSpotLight3LookAtVal_Y
        '
        Me.lblSpotLight3LookAtVal_Y.Location = New System.Drawing.Point(154, 78)
        Me.lblSpotLight3LookAtVal_Y.Name = "lblSpotLight3LookAtVal_Y"
        Me.lblSpotLight3LookAtVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3LookAtVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight3LookAtVal_Y.TabIndex = 150
        Me.lblSpotLight3LookAtVal_Y.Text = "-000.00"
        '
        'lblSpotLight3LookAtVal_X
        '
        Me.lblSpotLight3LookAtVal_X.Location = New System.Drawing.Point(111, 78)
        Me.lblSpotLight3LookAtVal_X.Name = "lblSpotLight3LookAtVal_X"
        Me.lblSpotLight3LookAtVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3LookAtVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight3LookAtVal_X.TabIndex = 148
        Me.lblSpotLight3LookAtVal_X.Text = "-000.00"
        '
        'txtSpotLight3Position
        '
        Me.txtSpotLight3Position.Location = New System.Drawing.Point(288, 42)
        Me.txtSpotLight3Position.Name = "txtSpotLight3Position"
        Me.txtSpotLight3Position.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight3Position.TabIndex = 145
        '
        'lblSpotLight3Position
        '
        Me.lblSpotLight3Position.Location = New System.Drawing.Point(7, 46)
        Me.lblSpotLight3Position.Name = "lblSpotLight3Position"
        Me.lblSpotLight3Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3Position.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight3Position.TabIndex = 138
        Me.lblSpotLight3Position.Text = "Location X, Y, Z"
        '
        'lblSpotLight3PositionVal_Z
        '
        Me.lblSpotLight3PositionVal_Z.Location = New System.Drawing.Point(197, 49)
        Me.lblSpotLight3PositionVal_Z.Name = "lblSpotLight3PositionVal_Z"
        Me.lblSpotLight3PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight3PositionVal_Z.TabIndex = 144
        Me.lblSpotLight3PositionVal_Z.Text = "-000.00"
        '
        'lblSpotLight3PositionVal_Y
        '
        Me.lblSpotLight3PositionVal_Y.Location = New System.Drawing.Point(154, 49)
        Me.lblSpotLight3PositionVal_Y.Name = "lblSpotLight3PositionVal_Y"
        Me.lblSpotLight3PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight3PositionVal_Y.TabIndex = 142
        Me.lblSpotLight3PositionVal_Y.Text = "-000.00"
        '
        'lblSpotLight3PositionVal_X
        '
        Me.lblSpotLight3PositionVal_X.Location = New System.Drawing.Point(111, 49)
        Me.lblSpotLight3PositionVal_X.Name = "lblSpotLight3PositionVal_X"
        Me.lblSpotLight3PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight3PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight3PositionVal_X.TabIndex = 140
        Me.lblSpotLight3PositionVal_X.Text = "-000.00"
        '
        'txtSpotLight3Color
        '
        Me.txtSpotLight3Color.Location = New System.Drawing.Point(394, 15)
        Me.txtSpotLight3Color.Name = "txtSpotLight3Color"
        Me.txtSpotLight3Color.Size = New System.Drawing.Size(195, 20)
        Me.txtSpotLight3Color.TabIndex = 137
        '
        'lblSpotLight3Color
        '
        Me.lblSpotLight3Color.AutoSize = True
        Me.lblSpotLight3Color.Location = New System.Drawing.Point(117, 20)
        Me.lblSpotLight3Color.Name = "lblSpotLight3Color"
        Me.lblSpotLight3Color.Size = New System.Drawing.Size(32, 14)
        Me.lblSpotLight3Color.TabIndex = 136
        Me.lblSpotLight3Color.Text = "Color"
        '
        'chbSpotInclude3
        '
        Me.chbSpotInclude3.AutoSize = True
        Me.chbSpotInclude3.Checked = True
        Me.chbSpotInclude3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSpotInclude3.Location = New System.Drawing.Point(13, 20)
        Me.chbSpotInclude3.Name = "chbSpotInclude3"
        Me.chbSpotInclude3.Size = New System.Drawing.Size(79, 18)
        Me.chbSpotInclude3.TabIndex = 134
        Me.chbSpotInclude3.Text = "Use Spot 3"
        Me.chbSpotInclude3.UseVisualStyleBackColor = True
        '
        'grpSpot1
        '
        Me.grpSpot1.Controls.Add(Me.trbSpotLight1OuterConeDeg)
        Me.grpSpot1.Controls.Add(Me.trbSpotLight1InnerConeDeg)
        Me.grpSpot1.Controls.Add(Me.btnSpot1LookAtChange)
        Me.grpSpot1.Controls.Add(Me.trbSpotLight1Attenuation)
        Me.grpSpot1.Controls.Add(Me.btnSpot1LocChange)
        Me.grpSpot1.Controls.Add(Me.btnChangeColor1)
        Me.grpSpot1.Controls.Add(Me.lblSpot1ColorVal)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1ColorVal)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1OuterConeDegInfo)
        Me.grpSpot1.Controls.Add(Me.txtSpotLight1OuterConeDeg)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1OuterConeDegVal)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1OuterConeDeg)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1InnerConeDegInfo)
        Me.grpSpot1.Controls.Add(Me.txtSpotLight1InnerConeDeg)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1InnerConeDegVal)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1InnerConeDeg)
        Me.grpSpot1.Controls.Add(Me.txtSpotLight1Attenuation)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1AttenuationVal)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1Attenuation)
        Me.grpSpot1.Controls.Add(Me.txtSpotLight1LookAt)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1LookAt)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1LookAtVal_Z)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1LookAtVal_Y)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1LookAtVal_X)
        Me.grpSpot1.Controls.Add(Me.txtSpotLight1Position)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1Position)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1PositionVal_Z)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1PositionVal_Y)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1PositionVal_X)
        Me.grpSpot1.Controls.Add(Me.txtSpotLight1Color)
        Me.grpSpot1.Controls.Add(Me.lblSpotLight1Color)
        Me.grpSpot1.Controls.Add(Me.chbSpotInclude1)
        Me.grpSpot1.ForeColor = System.Drawing.Color.Black
        Me.grpSpot1.Location = New System.Drawing.Point(12, 8)
        Me.grpSpot1.Name = "grpSpot1"
        Me.grpSpot1.Size = New System.Drawing.Size(596, 300)
        Me.grpSpot1.TabIndex = 135
        Me.grpSpot1.TabStop = False
        Me.grpSpot1.Text = "Spot 1"
        '
        'trbSpotLight1OuterConeDeg
        '
        Me.trbSpotLight1OuterConeDeg.AutoSize = False
        Me.trbSpotLight1OuterConeDeg.Location = New System.Drawing.Point(72, 166)
        Me.trbSpotLight1OuterConeDeg.Maximum = 180000
        Me.trbSpotLight1OuterConeDeg.Name = "trbSpotLight1OuterConeDeg"
        Me.trbSpotLight1OuterConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight1OuterConeDeg.TabIndex = 189
        Me.trbSpotLight1OuterConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight1OuterConeDeg.Value = 90
        '
        'trbSpotLight1InnerConeDeg
        '
        Me.trbSpotLight1InnerConeDeg.AutoSize = False
        Me.trbSpotLight1InnerConeDeg.Location = New System.Drawing.Point(72, 97)
        Me.trbSpotLight1InnerConeDeg.Maximum = 180000
        Me.trbSpotLight1InnerConeDeg.Name = "trbSpotLight1InnerConeDeg"
        Me.trbSpotLight1InnerConeDeg.Size = New System.Drawing.Size(447, 26)
        Me.trbSpotLight1InnerConeDeg.TabIndex = 188
        Me.trbSpotLight1InnerConeDeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight1InnerConeDeg.Value = 90
        '
        'btnSpot1LookAtChange
        '
        Me.btnSpot1LookAtChange.Location = New System.Drawing.Point(248, 71)
        Me.btnSpot1LookAtChange.Name = "btnSpot1LookAtChange"
        Me.btnSpot1LookAtChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot1LookAtChange.TabIndex = 187
        Me.btnSpot1LookAtChange.Text = "Change"
        Me.btnSpot1LookAtChange.UseVisualStyleBackColor = True
        '
        'trbSpotLight1Attenuation
        '
        Me.trbSpotLight1Attenuation.AutoSize = False
        Me.trbSpotLight1Attenuation.Location = New System.Drawing.Point(68, 236)
        Me.trbSpotLight1Attenuation.Maximum = 10000
        Me.trbSpotLight1Attenuation.Minimum = 1
        Me.trbSpotLight1Attenuation.Name = "trbSpotLight1Attenuation"
        Me.trbSpotLight1Attenuation.Size = New System.Drawing.Size(451, 26)
        Me.trbSpotLight1Attenuation.TabIndex = 139
        Me.trbSpotLight1Attenuation.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbSpotLight1Attenuation.Value = 50
        '
        'btnSpot1LocChange
        '
        Me.btnSpot1LocChange.Location = New System.Drawing.Point(248, 42)
        Me.btnSpot1LocChange.Name = "btnSpot1LocChange"
        Me.btnSpot1LocChange.Size = New System.Drawing.Size(23, 25)
        Me.btnSpot1LocChange.TabIndex = 186
        Me.btnSpot1LocChange.Text = "Change"
        Me.btnSpot1LocChange.UseVisualStyleBackColor = True
        '
        'btnChangeColor1
        '
        Me.btnChangeColor1.Location = New System.Drawing.Point(185, 13)
        Me.btnChangeColor1.Name = "btnChangeColor1"
        Me.btnChangeColor1.Size = New System.Drawing.Size(56, 25)
        Me.btnChangeColor1.TabIndex = 185
        Me.btnChangeColor1.Text = "Change"
        Me.btnChangeColor1.UseVisualStyleBackColor = True
        '
        'lblSpot1ColorVal
        '
        Me.lblSpot1ColorVal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpot1ColorVal.Location = New System.Drawing.Point(291, 18)
        Me.lblSpot1ColorVal.Name = "lblSpot1ColorVal"
        Me.lblSpot1ColorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpot1ColorVal.Size = New System.Drawing.Size(84, 14)
        Me.lblSpot1ColorVal.TabIndex = 136
        Me.lblSpot1ColorVal.Text = "0.00 0.00 0.00"
        '
        'lblSpotLight1ColorVal
        '
        Me.lblSpotLight1ColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSpotLight1ColorVal.Location = New System.Drawing.Point(257, 14)
        Me.lblSpotLight1ColorVal.Name = "lblSpotLight1ColorVal"
        Me.lblSpotLight1ColorVal.Size = New System.Drawing.Size(28, 23)
        Me.lblSpotLight1ColorVal.TabIndex = 134
        '
        'lblSpotLight1OuterConeDegInfo
        '
        Me.lblSpotLight1OuterConeDegInfo.Location = New System.Drawing.Point(564, 168)
        Me.lblSpotLight1OuterConeDegInfo.Name = "lblSpotLight1OuterConeDegInfo"
        Me.lblSpotLight1OuterConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight1OuterConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight1OuterConeDegInfo.TabIndex = 133
        Me.lblSpotLight1OuterConeDegInfo.Text = "deg"
        '
        'txtSpotLight1OuterConeDeg
        '
        Me.txtSpotLight1OuterConeDeg.Location = New System.Drawing.Point(288, 198)
        Me.txtSpotLight1OuterConeDeg.Name = "txtSpotLight1OuterConeDeg"
        Me.txtSpotLight1OuterConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight1OuterConeDeg.TabIndex = 132
        '
        'lblSpotLight1OuterConeDegVal
        '
        Me.lblSpotLight1OuterConeDegVal.Location = New System.Drawing.Point(519, 168)
        Me.lblSpotLight1OuterConeDegVal.Name = "lblSpotLight1OuterConeDegVal"
        Me.lblSpotLight1OuterConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight1OuterConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight1OuterConeDegVal.TabIndex = 130
        Me.lblSpotLight1OuterConeDegVal.Text = "180.000"
        '
        'lblSpotLight1OuterConeDeg
        '
        Me.lblSpotLight1OuterConeDeg.Location = New System.Drawing.Point(13, 168)
        Me.lblSpotLight1OuterConeDeg.Name = "lblSpotLight1OuterConeDeg"
        Me.lblSpotLight1OuterConeDeg.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight1OuterConeDeg.TabIndex = 129
        Me.lblSpotLight1OuterConeDeg.Text = "Outer Cone"
        '
        'lblSpotLight1InnerConeDegInfo
        '
        Me.lblSpotLight1InnerConeDegInfo.Location = New System.Drawing.Point(564, 100)
        Me.lblSpotLight1InnerConeDegInfo.Name = "lblSpotLight1InnerConeDegInfo"
        Me.lblSpotLight1InnerConeDegInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight1InnerConeDegInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblSpotLight1InnerConeDegInfo.TabIndex = 128
        Me.lblSpotLight1InnerConeDegInfo.Text = "deg"
        '
        'txtSpotLight1InnerConeDeg
        '
        Me.txtSpotLight1InnerConeDeg.Location = New System.Drawing.Point(288, 131)
        Me.txtSpotLight1InnerConeDeg.Name = "txtSpotLight1InnerConeDeg"
        Me.txtSpotLight1InnerConeDeg.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight1InnerConeDeg.TabIndex = 127
        '
        'lblSpotLight1InnerConeDegVal
        '
        Me.lblSpotLight1InnerConeDegVal.Location = New System.Drawing.Point(519, 100)
        Me.lblSpotLight1InnerConeDegVal.Name = "lblSpotLight1InnerConeDegVal"
        Me.lblSpotLight1InnerConeDegVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSpotLight1InnerConeDegVal.Size = New System.Drawing.Size(50, 15)
        Me.lblSpotLight1InnerConeDegVal.TabIndex = 125
        Me.lblSpotLight1InnerConeDegVal.Text = "180.000"
        '
        'lblSpotLight1InnerConeDeg
        '
        Me.lblSpotLight1InnerConeDeg.Location = New System.Drawing.Point(13, 100)
        Me.lblSpotLight1InnerConeDeg.Name = "lblSpotLight1InnerConeDeg"
        Me.lblSpotLight1InnerConeDeg.Size = New System.Drawing.Size(59, 15)
        Me.lblSpotLight1InnerConeDeg.TabIndex = 124
        Me.lblSpotLight1InnerConeDeg.Text = "Inner Cone"
        '
        'txtSpotLight1Attenuation
        '
        Me.txtSpotLight1Attenuation.Location = New System.Drawing.Point(288, 263)
        Me.txtSpotLight1Attenuation.Name = "txtSpotLight1Attenuation"
        Me.txtSpotLight1Attenuation.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight1Attenuation.TabIndex = 123
        '
        'lblSpotLight1AttenuationVal
        '
        Me.lblSpotLight1AttenuationVal.Location = New System.Drawing.Point(525, 236)
        Me.lblSpotLight1AttenuationVal.Name = "lblSpotLight1AttenuationVal"
        Me.lblSpotLight1AttenuationVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1AttenuationVal.Size = New System.Drawing.Size(53, 15)
        Me.lblSpotLight1AttenuationVal.TabIndex = 120
        Me.lblSpotLight1AttenuationVal.Text = "0.00000"
        '
        'lblSpotLight1Attenuation
        '
        Me.lblSpotLight1Attenuation.Location = New System.Drawing.Point(10, 236)
        Me.lblSpotLight1Attenuation.Name = "lblSpotLight1Attenuation"
        Me.lblSpotLight1Attenuation.Size = New System.Drawing.Size(62, 15)
        Me.lblSpotLight1Attenuation.TabIndex = 119
        Me.lblSpotLight1Attenuation.Text = "Attenuation"
        '
        'txtSpotLight1LookAt
        '
        Me.txtSpotLight1LookAt.Location = New System.Drawing.Point(288, 71)
        Me.txtSpotLight1LookAt.Name = "txtSpotLight1LookAt"
        Me.txtSpotLight1LookAt.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight1LookAt.TabIndex = 118
        '
        'lblSpotLight1LookAt
        '
        Me.lblSpotLight1LookAt.Location = New System.Drawing.Point(13, 76)
        Me.lblSpotLight1LookAt.Name = "lblSpotLight1LookAt"
        Me.lblSpotLight1LookAt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1LookAt.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight1LookAt.TabIndex = 111
        Me.lblSpotLight1LookAt.Text = "Look At X, Y, Z"
        '
        'lblSpotLight1LookAtVal_Z
        '
        Me.lblSpotLight1LookAtVal_Z.Location = New System.Drawing.Point(197, 76)
        Me.lblSpotLight1LookAtVal_Z.Name = "lblSpotLight1LookAtVal_Z"
        Me.lblSpotLight1LookAtVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1LookAtVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight1LookAtVal_Z.TabIndex = 117
        Me.lblSpotLight1LookAtVal_Z.Text = "-000.00"
        '
        'lblSpotLight1LookAtVal_Y
        '
        Me.lblSpotLight1LookAtVal_Y.Location = New System.Drawing.Point(154, 76)
        Me.lblSpotLight1LookAtVal_Y.Name = "lblSpotLight1LookAtVal_Y"
        Me.lblSpotLight1LookAtVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1LookAtVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight1LookAtVal_Y.TabIndex = 115
        Me.lblSpotLight1LookAtVal_Y.Text = "-000.00"
        '
        'lblSpotLight1LookAtVal_X
        '
        Me.lblSpotLight1LookAtVal_X.Location = New System.Drawing.Point(111, 76)
        Me.lblSpotLight1LookAtVal_X.Name = "lblSpotLight1LookAtVal_X"
        Me.lblSpotLight1LookAtVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1LookAtVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight1LookAtVal_X.TabIndex = 113
        Me.lblSpotLight1LookAtVal_X.Text = "-000.00"
        '
        'txtSpotLight1Position
        '
        Me.txtSpotLight1Position.Location = New System.Drawing.Point(288, 43)
        Me.txtSpotLight1Position.Name = "txtSpotLight1Position"
        Me.txtSpotLight1Position.Size = New System.Drawing.Size(301, 20)
        Me.txtSpotLight1Position.TabIndex = 110
        '
        'lblSpotLight1Position
        '
        Me.lblSpotLight1Position.Location = New System.Drawing.Point(13, 48)
        Me.lblSpotLight1Position.Name = "lblSpotLight1Position"
        Me.lblSpotLight1Position.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1Position.Size = New System.Drawing.Size(86, 15)
        Me.lblSpotLight1Position.TabIndex = 103
        Me.lblSpotLight1Position.Text = "Location X, Y, Z"
        '
        'lblSpotLight1PositionVal_Z
        '
        Me.lblSpotLight1PositionVal_Z.Location = New System.Drawing.Point(197, 47)
        Me.lblSpotLight1PositionVal_Z.Name = "lblSpotLight1PositionVal_Z"
        Me.lblSpotLight1PositionVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1PositionVal_Z.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight1PositionVal_Z.TabIndex = 109
        Me.lblSpotLight1PositionVal_Z.Text = "-000.00"
        '
        'lblSpotLight1PositionVal_Y
        '
        Me.lblSpotLight1PositionVal_Y.Location = New System.Drawing.Point(154, 47)
        Me.lblSpotLight1PositionVal_Y.Name = "lblSpotLight1PositionVal_Y"
        Me.lblSpotLight1PositionVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1PositionVal_Y.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight1PositionVal_Y.TabIndex = 107
        Me.lblSpotLight1PositionVal_Y.Text = "-000.00"
        '
        'lblSpotLight1PositionVal_X
        '
        Me.lblSpotLight1PositionVal_X.Location = New System.Drawing.Point(111, 47)
        Me.lblSpotLight1PositionVal_X.Name = "lblSpotLight1PositionVal_X"
        Me.lblSpotLight1PositionVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSpotLight1PositionVal_X.Size = New System.Drawing.Size(44, 14)
        Me.lblSpotLight1PositionVal_X.TabIndex = 105
        Me.lblSpotLight1PositionVal_X.Text = "-000.00"
        '
        'txtSpotLight1Color
        '
        Me.txtSpotLight1Color.Location = New System.Drawing.Point(394, 17)
        Me.txtSpotLight1Color.Name = "txtSpotLight1Color"
        Me.txtSpotLight1Color.Size = New System.Drawing.Size(195, 20)
        Me.txtSpotLight1Color.TabIndex = 97
        '
        'lblSpotLight1Color
        '
        Me.lblSpotLight1Color.AutoSize = True
        Me.lblSpotLight1Color.Location = New System.Drawing.Point(117, 20)
        Me.lblSpotLight1Color.Name = "lblSpotLight1Color"
        Me.lblSpotLight1Color.Size = New System.Drawing.Size(32, 14)
        Me.lblSpotLight1Color.TabIndex = 96
        Me.lblSpotLight1Color.Text = "Color"
        '
        'chbSpotInclude1
        '
        Me.chbSpotInclude1.AutoSize = True
        Me.chbSpotInclude1.Checked = True
        Me.chbSpotInclude1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSpotInclude1.Location = New System.Drawing.Point(13, 20)
        Me.chbSpotInclude1.Name = "chbSpotInclude1"
        Me.chbSpotInclude1.Size = New System.Drawing.Size(79, 18)
        Me.chbSpotInclude1.TabIndex = 0
        Me.chbSpotInclude1.Text = "Use Spot 1"
        Me.chbSpotInclude1.UseVisualStyleBackColor = True
        '
        'cntSpotLight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpSpot4)
        Me.Controls.Add(Me.grpSpot2)
        Me.Controls.Add(Me.grpSpot3)
        Me.Controls.Add(Me.grpSpot1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntSpotLight"
        Me.Size = New System.Drawing.Size(1228, 627)
        Me.grpSpot4.ResumeLayout(False)
        Me.grpSpot4.PerformLayout()
        CType(Me.trbSpotLight4OuterConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight4InnerConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight4Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSpot2.ResumeLayout(False)
        Me.grpSpot2.PerformLayout()
        CType(Me.trbSpotLight2OuterConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight2InnerConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight2Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSpot3.ResumeLayout(False)
        Me.grpSpot3.PerformLayout()
        CType(Me.trbSpotLight3OuterConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight3InnerConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight3Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSpot1.ResumeLayout(False)
        Me.grpSpot1.PerformLayout()
        CType(Me.trbSpotLight1OuterConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight1InnerConeDeg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbSpotLight1Attenuation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
