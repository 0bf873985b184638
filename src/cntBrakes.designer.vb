<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntBrakes
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grpSpeedBrake = New System.Windows.Forms.GroupBox()
        Me.txtAirbrakeApproachAngle = New System.Windows.Forms.TextBox()
        Me.lblAirbrakeApproachAngleInfo = New System.Windows.Forms.Label()
        Me.numAirbrakeApproachAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblAirbrakeApproachAngleVal = New System.Windows.Forms.Label()
        Me.lblAirbrakeApproachAngle = New System.Windows.Forms.Label()
        Me.txtAirbrakeInRateFactor = New System.Windows.Forms.TextBox()
        Me.lblAirbrakeInRateFactorVal = New System.Windows.Forms.Label()
        Me.numAirbrakeInRateFactor = New System.Windows.Forms.NumericUpDown()
        Me.lblAirbrakeInRateFactorInfo = New System.Windows.Forms.Label()
        Me.lblAirbrakeInRateFactor = New System.Windows.Forms.Label()
        Me.txtAirbrakeOutRateFactor = New System.Windows.Forms.TextBox()
        Me.lblAirbrakeOutRateFactorVal = New System.Windows.Forms.Label()
        Me.numAirbrakeOutRateFactor = New System.Windows.Forms.NumericUpDown()
        Me.lblAirbrakeOutRateFactorInfo = New System.Windows.Forms.Label()
        Me.lblAirbrakeOutRateFactor = New System.Windows.Forms.Label()
        Me.txtAirbrakeMaxAngle = New System.Windows.Forms.TextBox()
        Me.txtCDSPDB = New System.Windows.Forms.TextBox()
        Me.lblairbrakeMaxAngleVal = New System.Windows.Forms.Label()
        Me.numAirbrakeMaxAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblairbrakeMaxAngleInfo = New System.Windows.Forms.Label()
        Me.lblAirbrakeMaxAngle = New System.Windows.Forms.Label()
        Me.lblCDSPDBVal = New System.Windows.Forms.Label()
        Me.numCDSPDB = New System.Windows.Forms.NumericUpDown()
        Me.lblCDSPDB = New System.Windows.Forms.Label()
        Me.grpSpoiler2 = New System.Windows.Forms.GroupBox()
        Me.chbAnimSpoiler2AirBrake = New System.Windows.Forms.CheckBox()
        Me.txtAnimSpoiler2AirBrake = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler2OffAtWingSweepInfo = New System.Windows.Forms.Label()
        Me.txtAnimSpoiler2OffAtWingSweep = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler2OffAtWingSweep = New System.Windows.Forms.Label()
        Me.lblAnimSpoiler2OffAtWingSweepVal = New System.Windows.Forms.Label()
        Me.numAnimSpoiler2OffAtWingSweep = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSpoiler2RateInfo = New System.Windows.Forms.Label()
        Me.txtAnimSpoiler2Rate = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler2Rate = New System.Windows.Forms.Label()
        Me.lblAnimSpoiler2RateVal = New System.Windows.Forms.Label()
        Me.numAnimSpoiler2Rate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSpoiler2MaxInfo = New System.Windows.Forms.Label()
        Me.txtAnimSpoiler2Max = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler2Max = New System.Windows.Forms.Label()
        Me.lblAnimSpoiler2MaxVal = New System.Windows.Forms.Label()
        Me.numAnimSpoiler2Max = New System.Windows.Forms.NumericUpDown()
        Me.grpSpoiler1 = New System.Windows.Forms.GroupBox()
        Me.chbAnimSpoiler1AirBrake = New System.Windows.Forms.CheckBox()
        Me.txtAnimSpoiler1AirBrake = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler1OffAtWingSweepInfo = New System.Windows.Forms.Label()
        Me.txtAnimSpoiler1OffAtWingSweep = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler1OffAtWingSweep = New System.Windows.Forms.Label()
        Me.lblAnimSpoiler1OffAtWingSweepVal = New System.Windows.Forms.Label()
        Me.numAnimSpoiler1OffAtWingSweep = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSpoiler1RateInfo = New System.Windows.Forms.Label()
        Me.txtAnimSpoiler1Rate = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler1Rate = New System.Windows.Forms.Label()
        Me.lblAnimSpoiler1RateVal = New System.Windows.Forms.Label()
        Me.numAnimSpoiler1Rate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimSpoiler1MaxInfo = New System.Windows.Forms.Label()
        Me.txtAnimSpoiler1Max = New System.Windows.Forms.TextBox()
        Me.lblAnimSpoiler1Max = New System.Windows.Forms.Label()
        Me.lblAnimSpoiler1MaxVal = New System.Windows.Forms.Label()
        Me.numAnimSpoiler1Max = New System.Windows.Forms.NumericUpDown()
        Me.grpHook = New System.Windows.Forms.GroupBox()
        Me.btnHookLocChange = New System.Windows.Forms.Button()
        Me.txtHook = New System.Windows.Forms.TextBox()
        Me.txtAnimHookAngle = New System.Windows.Forms.TextBox()
        Me.txtAnimHookRate = New System.Windows.Forms.TextBox()
        Me.lblAnimHookRateInfo = New System.Windows.Forms.Label()
        Me.lblAnimHookRateVal = New System.Windows.Forms.Label()
        Me.numAnimHookRate = New System.Windows.Forms.NumericUpDown()
        Me.chbAnimHookRate = New System.Windows.Forms.CheckBox()
        Me.lblAnimHookAngleInfo = New System.Windows.Forms.Label()
        Me.lblAnimHookAngleVal = New System.Windows.Forms.Label()
        Me.numAnimHookAngle = New System.Windows.Forms.NumericUpDown()
        Me.chbAnimHookAngle = New System.Windows.Forms.CheckBox()
        Me.lblHook_X = New System.Windows.Forms.Label()
        Me.lblHookVal_Z = New System.Windows.Forms.Label()
        Me.lblHookVal_Y = New System.Windows.Forms.Label()
        Me.lblHookVal_X = New System.Windows.Forms.Label()
        Me.grpDragChute = New System.Windows.Forms.GroupBox()
        Me.txtDragChuteDelay = New System.Windows.Forms.TextBox()
        Me.lblDragChuteDelayVal = New System.Windows.Forms.Label()
        Me.numDragChuteDelay = New System.Windows.Forms.NumericUpDown()
        Me.lblDragChuteDelayInfo = New System.Windows.Forms.Label()
        Me.lblDragChuteDelay = New System.Windows.Forms.Label()
        Me.txtDragChuteDropSpeed = New System.Windows.Forms.TextBox()
        Me.txtDragChuteMinRunwayLength = New System.Windows.Forms.TextBox()
        Me.lblDragChuteDropSpeed = New System.Windows.Forms.Label()
        Me.lblDragChuteMinRunwayLengthVal = New System.Windows.Forms.Label()
        Me.lblDragChuteDropSpeedInfo = New System.Windows.Forms.Label()
        Me.numDragChuteMinRunwayLength = New System.Windows.Forms.NumericUpDown()
        Me.numDragChuteDropSpeed = New System.Windows.Forms.NumericUpDown()
        Me.lblDragChuteDropSpeedVal = New System.Windows.Forms.Label()
        Me.lblDragChuteMinRunwayLengthInfo = New System.Windows.Forms.Label()
        Me.lblDragChuteMinRunwayLength = New System.Windows.Forms.Label()
        Me.txtDragChuteMaxSpeed = New System.Windows.Forms.TextBox()
        Me.txtDragChuteCd = New System.Windows.Forms.TextBox()
        Me.lblDragChuteMaxSpeedVal = New System.Windows.Forms.Label()
        Me.numDragChuteMaxSpeed = New System.Windows.Forms.NumericUpDown()
        Me.lblDragChuteMaxSpeedInfo = New System.Windows.Forms.Label()
        Me.lblDragChuteMaxSpeed = New System.Windows.Forms.Label()
        Me.lblDragChuteCdVal = New System.Windows.Forms.Label()
        Me.numDragChuteCd = New System.Windows.Forms.NumericUpDown()
        Me.lblDragChuteCd = New System.Windows.Forms.Label()
        Me.ttpBrakes = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpSpeedBrake.SuspendLayout()
        CType(Me.numAirbrakeApproachAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAirbrakeInRateFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAirbrakeOutRateFactor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAirbrakeMaxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCDSPDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSpoiler2.SuspendLayout()
        CType(Me.numAnimSpoiler2OffAtWingSweep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSpoiler2Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSpoiler2Max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSpoiler1.SuspendLayout()
        CType(Me.numAnimSpoiler1OffAtWingSweep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSpoiler1Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimSpoiler1Max, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHook.SuspendLayout()
        CType(Me.numAnimHookRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimHookAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDragChute.SuspendLayout()
        CType(Me.numDragChuteDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDragChuteMinRunwayLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDragChuteDropSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDragChuteMaxSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDragChuteCd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSpeedBrake
        '
        Me.grpSpeedBrake.Controls.Add(Me.txtAirbrakeApproachAngle)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeApproachAngleInfo)
        Me.grpSpeedBrake.Controls.Add(Me.numAirbrakeApproachAngle)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeApproachAngleVal)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeApproachAngle)
        Me.grpSpeedBrake.Controls.Add(Me.txtAirbrakeInRateFactor)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeInRateFactorVal)
        Me.grpSpeedBrake.Controls.Add(Me.numAirbrakeInRateFactor)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeInRateFactorInfo)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeInRateFactor)
        Me.grpSpeedBrake.Controls.Add(Me.txtAirbrakeOutRateFactor)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeOutRateFactorVal)
        Me.grpSpeedBrake.Controls.Add(Me.numAirbrakeOutRateFactor)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeOutRateFactorInfo)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeOutRateFactor)
        Me.grpSpeedBrake.Controls.Add(Me.txtAirbrakeMaxAngle)
        Me.grpSpeedBrake.Controls.Add(Me.txtCDSPDB)
        Me.grpSpeedBrake.Controls.Add(Me.lblairbrakeMaxAngleVal)
        Me.grpSpeedBrake.Controls.Add(Me.numAirbrakeMaxAngle)
        Me.grpSpeedBrake.Controls.Add(Me.lblairbrakeMaxAngleInfo)
        Me.grpSpeedBrake.Controls.Add(Me.lblAirbrakeMaxAngle)
        Me.grpSpeedBrake.Controls.Add(Me.lblCDSPDBVal)
        Me.grpSpeedBrake.Controls.Add(Me.numCDSPDB)
        Me.grpSpeedBrake.Controls.Add(Me.lblCDSPDB)
        Me.grpSpeedBrake.ForeColor = System.Drawing.Color.Black
        Me.grpSpeedBrake.Location = New System.Drawing.Point(3, 3)
        Me.grpSpeedBrake.Name = "grpSpeedBrake"
        Me.grpSpeedBrake.Size = New System.Drawing.Size(390, 153)
        Me.grpSpeedBrake.TabIndex = 124
        Me.grpSpeedBrake.TabStop = False
        Me.grpSpeedBrake.Text = "Speed Brake"
        '
        'txtAirbrakeApproachAngle
        '
        Me.txtAirbrakeApproachAngle.Location = New System.Drawing.Point(227, 122)
        Me.txtAirbrakeApproachAngle.Name = "txtAirbrakeApproachAngle"
        Me.txtAirbrakeApproachAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtAirbrakeApproachAngle.TabIndex = 119
        '
        'lblAirbrakeApproachAngleInfo
        '
        Me.lblAirbrakeApproachAngleInfo.Location = New System.Drawing.Point(162, 125)
        Me.lblAirbrakeApproachAngleInfo.Name = "lblAirbrakeApproachAngleInfo"
        Me.lblAirbrakeApproachAngleInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAirbrakeApproachAngleInfo.Size = New System.Drawing.Size(57, 13)
        Me.lblAirbrakeApproachAngleInfo.TabIndex = 118
        Me.lblAirbrakeApproachAngleInfo.Text = "deg"
        '
        'numAirbrakeApproachAngle
        '
        Me.numAirbrakeApproachAngle.Location = New System.Drawing.Point(140, 123)
        Me.numAirbrakeApproachAngle.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numAirbrakeApproachAngle.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.numAirbrakeApproachAngle.Name = "numAirbrakeApproachAngle"
        Me.numAirbrakeApproachAngle.Size = New System.Drawing.Size(18, 20)
        Me.numAirbrakeApproachAngle.TabIndex = 117
        Me.numAirbrakeApproachAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAirbrakeApproachAngleVal
        '
        Me.lblAirbrakeApproachAngleVal.Location = New System.Drawing.Point(107, 125)
        Me.lblAirbrakeApproachAngleVal.Name = "lblAirbrakeApproachAngleVal"
        Me.lblAirbrakeApproachAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAirbrakeApproachAngleVal.Size = New System.Drawing.Size(32, 14)
        Me.lblAirbrakeApproachAngleVal.TabIndex = 116
        Me.lblAirbrakeApproachAngleVal.Text = "0"
        Me.lblAirbrakeApproachAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAirbrakeApproachAngle
        '
        Me.lblAirbrakeApproachAngle.Location = New System.Drawing.Point(6, 125)
        Me.lblAirbrakeApproachAngle.Name = "lblAirbrakeApproachAngle"
        Me.lblAirbrakeApproachAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAirbrakeApproachAngle.Size = New System.Drawing.Size(92, 14)
        Me.lblAirbrakeApproachAngle.TabIndex = 115
        Me.lblAirbrakeApproachAngle.Text = "Approach Angle"
        '
        'txtAirbrakeInRateFactor
        '
        Me.txtAirbrakeInRateFactor.Location = New System.Drawing.Point(227, 96)
        Me.txtAirbrakeInRateFactor.Name = "txtAirbrakeInRateFactor"
        Me.txtAirbrakeInRateFactor.Size = New System.Drawing.Size(150, 20)
        Me.txtAirbrakeInRateFactor.TabIndex = 114
        '
        'lblAirbrakeInRateFactorVal
        '
        Me.lblAirbrakeInRateFactorVal.Location = New System.Drawing.Point(162, 99)
        Me.lblAirbrakeInRateFactorVal.Name = "lblAirbrakeInRateFactorVal"
        Me.lblAirbrakeInRateFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAirbrakeInRateFactorVal.Size = New System.Drawing.Size(57, 13)
        Me.lblAirbrakeInRateFactorVal.TabIndex = 113
        Me.lblAirbrakeInRateFactorVal.Text = "0.000000"
        '
        'numAirbrakeInRateFactor
        '
        Me.numAirbrakeInRateFactor.Location = New System.Drawing.Point(140, 97)
        Me.numAirbrakeInRateFactor.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.numAirbrakeInRateFactor.Name = "numAirbrakeInRateFactor"
        Me.numAirbrakeInRateFactor.Size = New System.Drawing.Size(18, 20)
        Me.numAirbrakeInRateFactor.TabIndex = 112
        Me.numAirbrakeInRateFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAirbrakeInRateFactorInfo
        '
        Me.lblAirbrakeInRateFactorInfo.Location = New System.Drawing.Point(107, 99)
        Me.lblAirbrakeInRateFactorInfo.Name = "lblAirbrakeInRateFactorInfo"
        Me.lblAirbrakeInRateFactorInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAirbrakeInRateFactorInfo.Size = New System.Drawing.Size(32, 14)
        Me.lblAirbrakeInRateFactorInfo.TabIndex = 111
        Me.lblAirbrakeInRateFactorInfo.Text = "0.0"
        Me.lblAirbrakeInRateFactorInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAirbrakeInRateFactor
        '
        Me.lblAirbrakeInRateFactor.Location = New System.Drawing.Point(6, 99)
        Me.lblAirbrakeInRateFactor.Name = "lblAirbrakeInRateFactor"
        Me.lblAirbrakeInRateFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAirbrakeInRateFactor.Size = New System.Drawing.Size(92, 14)
        Me.lblAirbrakeInRateFactor.TabIndex = 110
        Me.lblAirbrakeInRateFactor.Text = "In Rate  in sec"
        '
        'txtAirbrakeOutRateFactor
        '
        Me.txtAirbrakeOutRateFactor.Location = New System.Drawing.Point(227, 70)
        Me.txtAirbrakeOutRateFactor.Name = "txtAirbrakeOutRateFactor"
        Me.txtAirbrakeOutRateFactor.Size = New System.Drawing.Size(150, 20)
        Me.txtAirbrakeOutRateFactor.TabIndex = 109
        '
        'lblAirbrakeOutRateFactorVal
        '
        Me.lblAirbrakeOutRateFactorVal.Location = New System.Drawing.Point(162, 75)
        Me.lblAirbrakeOutRateFactorVal.Name = "lblAirbrakeOutRateFactorVal"
        Me.lblAirbrakeOutRateFactorVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAirbrakeOutRateFactorVal.Size = New System.Drawing.Size(57, 13)
        Me.lblAirbrakeOutRateFactorVal.TabIndex = 108
        Me.lblAirbrakeOutRateFactorVal.Text = "0.000000"
        '
        'numAirbrakeOutRateFactor
        '
        Me.numAirbrakeOutRateFactor.Location = New System.Drawing.Point(140, 71)
        Me.numAirbrakeOutRateFactor.Maximum = New Decimal(New Integer() {200000, 0, 0, 0})
        Me.numAirbrakeOutRateFactor.Name = "numAirbrakeOutRateFactor"
        Me.numAirbrakeOutRateFactor.Size = New System.Drawing.Size(18, 20)
        Me.numAirbrakeOutRateFactor.TabIndex = 107
        Me.numAirbrakeOutRateFactor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAirbrakeOutRateFactorInfo
        '
        Me.lblAirbrakeOutRateFactorInfo.Location = New System.Drawing.Point(107, 73)
        Me.lblAirbrakeOutRateFactorInfo.Name = "lblAirbrakeOutRateFactorInfo"
        Me.lblAirbrakeOutRateFactorInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAirbrakeOutRateFactorInfo.Size = New System.Drawing.Size(32, 14)
        Me.lblAirbrakeOutRateFactorInfo.TabIndex = 106
        Me.lblAirbrakeOutRateFactorInfo.Text = "0.0"
        Me.lblAirbrakeOutRateFactorInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAirbrakeOutRateFactor
        '
        Me.lblAirbrakeOutRateFactor.Location = New System.Drawing.Point(6, 73)
        Me.lblAirbrakeOutRateFactor.Name = "lblAirbrakeOutRateFactor"
        Me.lblAirbrakeOutRateFactor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAirbrakeOutRateFactor.Size = New System.Drawing.Size(92, 14)
        Me.lblAirbrakeOutRateFactor.TabIndex = 105
        Me.lblAirbrakeOutRateFactor.Text = "Out Rate in sec"
        '
        'txtAirbrakeMaxAngle
        '
        Me.txtAirbrakeMaxAngle.Location = New System.Drawing.Point(227, 44)
        Me.txtAirbrakeMaxAngle.Name = "txtAirbrakeMaxAngle"
        Me.txtAirbrakeMaxAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtAirbrakeMaxAngle.TabIndex = 104
        '
        'txtCDSPDB
        '
        Me.txtCDSPDB.Location = New System.Drawing.Point(227, 18)
        Me.txtCDSPDB.Name = "txtCDSPDB"
        Me.txtCDSPDB.Size = New System.Drawing.Size(150, 20)
        Me.txtCDSPDB.TabIndex = 103
        '
        'lblairbrakeMaxAngleVal
        '
        Me.lblairbrakeMaxAngleVal.Location = New System.Drawing.Point(99, 47)
        Me.lblairbrakeMaxAngleVal.Name = "lblairbrakeMaxAngleVal"
        Me.lblairbrakeMaxAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblairbrakeMaxAngleVal.Size = New System.Drawing.Size(40, 13)
        Me.lblairbrakeMaxAngleVal.TabIndex = 54
        Me.lblairbrakeMaxAngleVal.Text = "0"
        Me.lblairbrakeMaxAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAirbrakeMaxAngle
        '
        Me.numAirbrakeMaxAngle.Location = New System.Drawing.Point(140, 45)
        Me.numAirbrakeMaxAngle.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numAirbrakeMaxAngle.Name = "numAirbrakeMaxAngle"
        Me.numAirbrakeMaxAngle.Size = New System.Drawing.Size(18, 20)
        Me.numAirbrakeMaxAngle.TabIndex = 53
        Me.numAirbrakeMaxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblairbrakeMaxAngleInfo
        '
        Me.lblairbrakeMaxAngleInfo.Location = New System.Drawing.Point(159, 48)
        Me.lblairbrakeMaxAngleInfo.Name = "lblairbrakeMaxAngleInfo"
        Me.lblairbrakeMaxAngleInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblairbrakeMaxAngleInfo.TabIndex = 52
        Me.lblairbrakeMaxAngleInfo.Text = "deg"
        '
        'lblAirbrakeMaxAngle
        '
        Me.lblAirbrakeMaxAngle.Location = New System.Drawing.Point(11, 47)
        Me.lblAirbrakeMaxAngle.Name = "lblAirbrakeMaxAngle"
        Me.lblAirbrakeMaxAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAirbrakeMaxAngle.Size = New System.Drawing.Size(87, 14)
        Me.lblAirbrakeMaxAngle.TabIndex = 51
        Me.lblAirbrakeMaxAngle.Text = "Max Angle"
        '
        'lblCDSPDBVal
        '
        Me.lblCDSPDBVal.Location = New System.Drawing.Point(99, 21)
        Me.lblCDSPDBVal.Name = "lblCDSPDBVal"
        Me.lblCDSPDBVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCDSPDBVal.Size = New System.Drawing.Size(40, 13)
        Me.lblCDSPDBVal.TabIndex = 50
        Me.lblCDSPDBVal.Text = "0.000"
        Me.lblCDSPDBVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numCDSPDB
        '
        Me.numCDSPDB.Location = New System.Drawing.Point(140, 19)
        Me.numCDSPDB.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.numCDSPDB.Name = "numCDSPDB"
        Me.numCDSPDB.Size = New System.Drawing.Size(18, 20)
        Me.numCDSPDB.TabIndex = 49
        Me.numCDSPDB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCDSPDB
        '
        Me.lblCDSPDB.Location = New System.Drawing.Point(11, 21)
        Me.lblCDSPDB.Name = "lblCDSPDB"
        Me.lblCDSPDB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblCDSPDB.Size = New System.Drawing.Size(87, 14)
        Me.lblCDSPDB.TabIndex = 47
        Me.lblCDSPDB.Text = "Drag Factor"
        '
        'grpSpoiler2
        '
        Me.grpSpoiler2.Controls.Add(Me.chbAnimSpoiler2AirBrake)
        Me.grpSpoiler2.Controls.Add(Me.txtAnimSpoiler2AirBrake)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2OffAtWingSweepInfo)
        Me.grpSpoiler2.Controls.Add(Me.txtAnimSpoiler2OffAtWingSweep)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2OffAtWingSweep)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2OffAtWingSweepVal)
        Me.grpSpoiler2.Controls.Add(Me.numAnimSpoiler2OffAtWingSweep)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2RateInfo)
        Me.grpSpoiler2.Controls.Add(Me.txtAnimSpoiler2Rate)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2Rate)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2RateVal)
        Me.grpSpoiler2.Controls.Add(Me.numAnimSpoiler2Rate)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2MaxInfo)
        Me.grpSpoiler2.Controls.Add(Me.txtAnimSpoiler2Max)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2Max)
        Me.grpSpoiler2.Controls.Add(Me.lblAnimSpoiler2MaxVal)
        Me.grpSpoiler2.Controls.Add(Me.numAnimSpoiler2Max)
        Me.grpSpoiler2.ForeColor = System.Drawing.Color.Black
        Me.grpSpoiler2.Location = New System.Drawing.Point(3, 294)
        Me.grpSpoiler2.Name = "grpSpoiler2"
        Me.grpSpoiler2.Size = New System.Drawing.Size(390, 126)
        Me.grpSpoiler2.TabIndex = 123
        Me.grpSpoiler2.TabStop = False
        Me.grpSpoiler2.Text = "Spoiler 2"
        '
        'chbAnimSpoiler2AirBrake
        '
        Me.chbAnimSpoiler2AirBrake.Location = New System.Drawing.Point(17, 99)
        Me.chbAnimSpoiler2AirBrake.Name = "chbAnimSpoiler2AirBrake"
        Me.chbAnimSpoiler2AirBrake.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAnimSpoiler2AirBrake.Size = New System.Drawing.Size(120, 17)
        Me.chbAnimSpoiler2AirBrake.TabIndex = 123
        Me.chbAnimSpoiler2AirBrake.Text = "Spoiler is AirBrake"
        Me.chbAnimSpoiler2AirBrake.UseVisualStyleBackColor = True
        '
        'txtAnimSpoiler2AirBrake
        '
        Me.txtAnimSpoiler2AirBrake.Location = New System.Drawing.Point(227, 97)
        Me.txtAnimSpoiler2AirBrake.Name = "txtAnimSpoiler2AirBrake"
        Me.txtAnimSpoiler2AirBrake.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler2AirBrake.TabIndex = 122
        '
        'lblAnimSpoiler2OffAtWingSweepInfo
        '
        Me.lblAnimSpoiler2OffAtWingSweepInfo.Location = New System.Drawing.Point(160, 74)
        Me.lblAnimSpoiler2OffAtWingSweepInfo.Name = "lblAnimSpoiler2OffAtWingSweepInfo"
        Me.lblAnimSpoiler2OffAtWingSweepInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler2OffAtWingSweepInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSpoiler2OffAtWingSweepInfo.TabIndex = 118
        Me.lblAnimSpoiler2OffAtWingSweepInfo.Text = "deg"
        Me.lblAnimSpoiler2OffAtWingSweepInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimSpoiler2OffAtWingSweep
        '
        Me.txtAnimSpoiler2OffAtWingSweep.Location = New System.Drawing.Point(227, 71)
        Me.txtAnimSpoiler2OffAtWingSweep.Name = "txtAnimSpoiler2OffAtWingSweep"
        Me.txtAnimSpoiler2OffAtWingSweep.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler2OffAtWingSweep.TabIndex = 117
        '
        'lblAnimSpoiler2OffAtWingSweep
        '
        Me.lblAnimSpoiler2OffAtWingSweep.Location = New System.Drawing.Point(13, 74)
        Me.lblAnimSpoiler2OffAtWingSweep.Name = "lblAnimSpoiler2OffAtWingSweep"
        Me.lblAnimSpoiler2OffAtWingSweep.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler2OffAtWingSweep.Size = New System.Drawing.Size(82, 14)
        Me.lblAnimSpoiler2OffAtWingSweep.TabIndex = 114
        Me.lblAnimSpoiler2OffAtWingSweep.Text = "Off at Sweep"
        '
        'lblAnimSpoiler2OffAtWingSweepVal
        '
        Me.lblAnimSpoiler2OffAtWingSweepVal.Location = New System.Drawing.Point(104, 74)
        Me.lblAnimSpoiler2OffAtWingSweepVal.Name = "lblAnimSpoiler2OffAtWingSweepVal"
        Me.lblAnimSpoiler2OffAtWingSweepVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimSpoiler2OffAtWingSweepVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSpoiler2OffAtWingSweepVal.TabIndex = 116
        Me.lblAnimSpoiler2OffAtWingSweepVal.Text = "0.0"
        Me.lblAnimSpoiler2OffAtWingSweepVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSpoiler2OffAtWingSweep
        '
        Me.numAnimSpoiler2OffAtWingSweep.Location = New System.Drawing.Point(140, 71)
        Me.numAnimSpoiler2OffAtWingSweep.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSpoiler2OffAtWingSweep.Name = "numAnimSpoiler2OffAtWingSweep"
        Me.numAnimSpoiler2OffAtWingSweep.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSpoiler2OffAtWingSweep.TabIndex = 115
        Me.numAnimSpoiler2OffAtWingSweep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSpoiler2RateInfo
        '
        Me.lblAnimSpoiler2RateInfo.Location = New System.Drawing.Point(160, 48)
        Me.lblAnimSpoiler2RateInfo.Name = "lblAnimSpoiler2RateInfo"
        Me.lblAnimSpoiler2RateInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler2RateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSpoiler2RateInfo.TabIndex = 113
        Me.lblAnimSpoiler2RateInfo.Text = "deg/sec"
        Me.lblAnimSpoiler2RateInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimSpoiler2Rate
        '
        Me.txtAnimSpoiler2Rate.Location = New System.Drawing.Point(227, 45)
        Me.txtAnimSpoiler2Rate.Name = "txtAnimSpoiler2Rate"
        Me.txtAnimSpoiler2Rate.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler2Rate.TabIndex = 112
        '
        'lblAnimSpoiler2Rate
        '
        Me.lblAnimSpoiler2Rate.Location = New System.Drawing.Point(18, 48)
        Me.lblAnimSpoiler2Rate.Name = "lblAnimSpoiler2Rate"
        Me.lblAnimSpoiler2Rate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler2Rate.Size = New System.Drawing.Size(80, 14)
        Me.lblAnimSpoiler2Rate.TabIndex = 109
        Me.lblAnimSpoiler2Rate.Text = "Rate"
        '
        'lblAnimSpoiler2RateVal
        '
        Me.lblAnimSpoiler2RateVal.Location = New System.Drawing.Point(95, 48)
        Me.lblAnimSpoiler2RateVal.Name = "lblAnimSpoiler2RateVal"
        Me.lblAnimSpoiler2RateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimSpoiler2RateVal.Size = New System.Drawing.Size(43, 14)
        Me.lblAnimSpoiler2RateVal.TabIndex = 111
        Me.lblAnimSpoiler2RateVal.Text = "0.0"
        Me.lblAnimSpoiler2RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSpoiler2Rate
        '
        Me.numAnimSpoiler2Rate.Location = New System.Drawing.Point(140, 45)
        Me.numAnimSpoiler2Rate.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numAnimSpoiler2Rate.Name = "numAnimSpoiler2Rate"
        Me.numAnimSpoiler2Rate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSpoiler2Rate.TabIndex = 110
        Me.numAnimSpoiler2Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSpoiler2MaxInfo
        '
        Me.lblAnimSpoiler2MaxInfo.Location = New System.Drawing.Point(160, 21)
        Me.lblAnimSpoiler2MaxInfo.Name = "lblAnimSpoiler2MaxInfo"
        Me.lblAnimSpoiler2MaxInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler2MaxInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSpoiler2MaxInfo.TabIndex = 108
        Me.lblAnimSpoiler2MaxInfo.Text = "deg"
        Me.lblAnimSpoiler2MaxInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimSpoiler2Max
        '
        Me.txtAnimSpoiler2Max.Location = New System.Drawing.Point(227, 18)
        Me.txtAnimSpoiler2Max.Name = "txtAnimSpoiler2Max"
        Me.txtAnimSpoiler2Max.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler2Max.TabIndex = 107
        '
        'lblAnimSpoiler2Max
        '
        Me.lblAnimSpoiler2Max.Location = New System.Drawing.Point(18, 21)
        Me.lblAnimSpoiler2Max.Name = "lblAnimSpoiler2Max"
        Me.lblAnimSpoiler2Max.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler2Max.Size = New System.Drawing.Size(80, 14)
        Me.lblAnimSpoiler2Max.TabIndex = 104
        Me.lblAnimSpoiler2Max.Text = "Max Angle"
        '
        'lblAnimSpoiler2MaxVal
        '
        Me.lblAnimSpoiler2MaxVal.Location = New System.Drawing.Point(104, 21)
        Me.lblAnimSpoiler2MaxVal.Name = "lblAnimSpoiler2MaxVal"
        Me.lblAnimSpoiler2MaxVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimSpoiler2MaxVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSpoiler2MaxVal.TabIndex = 106
        Me.lblAnimSpoiler2MaxVal.Text = "0"
        Me.lblAnimSpoiler2MaxVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSpoiler2Max
        '
        Me.numAnimSpoiler2Max.Location = New System.Drawing.Point(140, 18)
        Me.numAnimSpoiler2Max.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.numAnimSpoiler2Max.Name = "numAnimSpoiler2Max"
        Me.numAnimSpoiler2Max.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSpoiler2Max.TabIndex = 105
        Me.numAnimSpoiler2Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpSpoiler1
        '
        Me.grpSpoiler1.Controls.Add(Me.chbAnimSpoiler1AirBrake)
        Me.grpSpoiler1.Controls.Add(Me.txtAnimSpoiler1AirBrake)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1OffAtWingSweepInfo)
        Me.grpSpoiler1.Controls.Add(Me.txtAnimSpoiler1OffAtWingSweep)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1OffAtWingSweep)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1OffAtWingSweepVal)
        Me.grpSpoiler1.Controls.Add(Me.numAnimSpoiler1OffAtWingSweep)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1RateInfo)
        Me.grpSpoiler1.Controls.Add(Me.txtAnimSpoiler1Rate)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1Rate)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1RateVal)
        Me.grpSpoiler1.Controls.Add(Me.numAnimSpoiler1Rate)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1MaxInfo)
        Me.grpSpoiler1.Controls.Add(Me.txtAnimSpoiler1Max)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1Max)
        Me.grpSpoiler1.Controls.Add(Me.lblAnimSpoiler1MaxVal)
        Me.grpSpoiler1.Controls.Add(Me.numAnimSpoiler1Max)
        Me.grpSpoiler1.ForeColor = System.Drawing.Color.Black
        Me.grpSpoiler1.Location = New System.Drawing.Point(3, 162)
        Me.grpSpoiler1.Name = "grpSpoiler1"
        Me.grpSpoiler1.Size = New System.Drawing.Size(390, 126)
        Me.grpSpoiler1.TabIndex = 122
        Me.grpSpoiler1.TabStop = False
        Me.grpSpoiler1.Text = "Spoiler 1"
        '
        'chbAnimSpoiler1AirBrake
        '
        Me.chbAnimSpoiler1AirBrake.Location = New System.Drawing.Point(17, 100)
        Me.chbAnimSpoiler1AirBrake.Name = "chbAnimSpoiler1AirBrake"
        Me.chbAnimSpoiler1AirBrake.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAnimSpoiler1AirBrake.Size = New System.Drawing.Size(120, 17)
        Me.chbAnimSpoiler1AirBrake.TabIndex = 123
        Me.chbAnimSpoiler1AirBrake.Text = "Spoiler is AirBrake"
        Me.chbAnimSpoiler1AirBrake.UseVisualStyleBackColor = True
        '
        'txtAnimSpoiler1AirBrake
        '
        Me.txtAnimSpoiler1AirBrake.Location = New System.Drawing.Point(227, 97)
        Me.txtAnimSpoiler1AirBrake.Name = "txtAnimSpoiler1AirBrake"
        Me.txtAnimSpoiler1AirBrake.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler1AirBrake.TabIndex = 122
        '
        'lblAnimSpoiler1OffAtWingSweepInfo
        '
        Me.lblAnimSpoiler1OffAtWingSweepInfo.Location = New System.Drawing.Point(160, 75)
        Me.lblAnimSpoiler1OffAtWingSweepInfo.Name = "lblAnimSpoiler1OffAtWingSweepInfo"
        Me.lblAnimSpoiler1OffAtWingSweepInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler1OffAtWingSweepInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSpoiler1OffAtWingSweepInfo.TabIndex = 118
        Me.lblAnimSpoiler1OffAtWingSweepInfo.Text = "deg"
        Me.lblAnimSpoiler1OffAtWingSweepInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimSpoiler1OffAtWingSweep
        '
        Me.txtAnimSpoiler1OffAtWingSweep.Location = New System.Drawing.Point(227, 71)
        Me.txtAnimSpoiler1OffAtWingSweep.Name = "txtAnimSpoiler1OffAtWingSweep"
        Me.txtAnimSpoiler1OffAtWingSweep.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler1OffAtWingSweep.TabIndex = 117
        '
        'lblAnimSpoiler1OffAtWingSweep
        '
        Me.lblAnimSpoiler1OffAtWingSweep.Location = New System.Drawing.Point(13, 75)
        Me.lblAnimSpoiler1OffAtWingSweep.Name = "lblAnimSpoiler1OffAtWingSweep"
        Me.lblAnimSpoiler1OffAtWingSweep.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler1OffAtWingSweep.Size = New System.Drawing.Size(82, 14)
        Me.lblAnimSpoiler1OffAtWingSweep.TabIndex = 114
        Me.lblAnimSpoiler1OffAtWingSweep.Text = "Off at Sweep"
        '
        'lblAnimSpoiler1OffAtWingSweepVal
        '
        Me.lblAnimSpoiler1OffAtWingSweepVal.Location = New System.Drawing.Point(104, 75)
        Me.lblAnimSpoiler1OffAtWingSweepVal.Name = "lblAnimSpoiler1OffAtWingSweepVal"
        Me.lblAnimSpoiler1OffAtWingSweepVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimSpoiler1OffAtWingSweepVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSpoiler1OffAtWingSweepVal.TabIndex = 116
        Me.lblAnimSpoiler1OffAtWingSweepVal.Text = "0.0"
        Me.lblAnimSpoiler1OffAtWingSweepVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSpoiler1OffAtWingSweep
        '
        Me.numAnimSpoiler1OffAtWingSweep.Location = New System.Drawing.Point(140, 72)
        Me.numAnimSpoiler1OffAtWingSweep.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimSpoiler1OffAtWingSweep.Name = "numAnimSpoiler1OffAtWingSweep"
        Me.numAnimSpoiler1OffAtWingSweep.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSpoiler1OffAtWingSweep.TabIndex = 115
        Me.numAnimSpoiler1OffAtWingSweep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSpoiler1RateInfo
        '
        Me.lblAnimSpoiler1RateInfo.Location = New System.Drawing.Point(160, 49)
        Me.lblAnimSpoiler1RateInfo.Name = "lblAnimSpoiler1RateInfo"
        Me.lblAnimSpoiler1RateInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler1RateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSpoiler1RateInfo.TabIndex = 113
        Me.lblAnimSpoiler1RateInfo.Text = "deg/sec"
        Me.lblAnimSpoiler1RateInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimSpoiler1Rate
        '
        Me.txtAnimSpoiler1Rate.Location = New System.Drawing.Point(227, 45)
        Me.txtAnimSpoiler1Rate.Name = "txtAnimSpoiler1Rate"
        Me.txtAnimSpoiler1Rate.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler1Rate.TabIndex = 112
        '
        'lblAnimSpoiler1Rate
        '
        Me.lblAnimSpoiler1Rate.Location = New System.Drawing.Point(18, 49)
        Me.lblAnimSpoiler1Rate.Name = "lblAnimSpoiler1Rate"
        Me.lblAnimSpoiler1Rate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler1Rate.Size = New System.Drawing.Size(80, 14)
        Me.lblAnimSpoiler1Rate.TabIndex = 109
        Me.lblAnimSpoiler1Rate.Text = "Rate"
        '
        'lblAnimSpoiler1RateVal
        '
        Me.lblAnimSpoiler1RateVal.Location = New System.Drawing.Point(92, 49)
        Me.lblAnimSpoiler1RateVal.Name = "lblAnimSpoiler1RateVal"
        Me.lblAnimSpoiler1RateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimSpoiler1RateVal.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSpoiler1RateVal.TabIndex = 111
        Me.lblAnimSpoiler1RateVal.Text = "0.0"
        Me.lblAnimSpoiler1RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSpoiler1Rate
        '
        Me.numAnimSpoiler1Rate.Location = New System.Drawing.Point(140, 46)
        Me.numAnimSpoiler1Rate.Maximum = New Decimal(New Integer() {36000, 0, 0, 0})
        Me.numAnimSpoiler1Rate.Name = "numAnimSpoiler1Rate"
        Me.numAnimSpoiler1Rate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSpoiler1Rate.TabIndex = 110
        Me.numAnimSpoiler1Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimSpoiler1MaxInfo
        '
        Me.lblAnimSpoiler1MaxInfo.Location = New System.Drawing.Point(160, 22)
        Me.lblAnimSpoiler1MaxInfo.Name = "lblAnimSpoiler1MaxInfo"
        Me.lblAnimSpoiler1MaxInfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler1MaxInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblAnimSpoiler1MaxInfo.TabIndex = 108
        Me.lblAnimSpoiler1MaxInfo.Text = "deg"
        Me.lblAnimSpoiler1MaxInfo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAnimSpoiler1Max
        '
        Me.txtAnimSpoiler1Max.Location = New System.Drawing.Point(227, 18)
        Me.txtAnimSpoiler1Max.Name = "txtAnimSpoiler1Max"
        Me.txtAnimSpoiler1Max.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimSpoiler1Max.TabIndex = 107
        '
        'lblAnimSpoiler1Max
        '
        Me.lblAnimSpoiler1Max.Location = New System.Drawing.Point(18, 22)
        Me.lblAnimSpoiler1Max.Name = "lblAnimSpoiler1Max"
        Me.lblAnimSpoiler1Max.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimSpoiler1Max.Size = New System.Drawing.Size(80, 14)
        Me.lblAnimSpoiler1Max.TabIndex = 104
        Me.lblAnimSpoiler1Max.Text = "Max Angle"
        '
        'lblAnimSpoiler1MaxVal
        '
        Me.lblAnimSpoiler1MaxVal.Location = New System.Drawing.Point(104, 22)
        Me.lblAnimSpoiler1MaxVal.Name = "lblAnimSpoiler1MaxVal"
        Me.lblAnimSpoiler1MaxVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimSpoiler1MaxVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimSpoiler1MaxVal.TabIndex = 106
        Me.lblAnimSpoiler1MaxVal.Text = "0"
        Me.lblAnimSpoiler1MaxVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimSpoiler1Max
        '
        Me.numAnimSpoiler1Max.Location = New System.Drawing.Point(140, 19)
        Me.numAnimSpoiler1Max.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.numAnimSpoiler1Max.Name = "numAnimSpoiler1Max"
        Me.numAnimSpoiler1Max.Size = New System.Drawing.Size(18, 20)
        Me.numAnimSpoiler1Max.TabIndex = 105
        Me.numAnimSpoiler1Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpHook
        '
        Me.grpHook.Controls.Add(Me.btnHookLocChange)
        Me.grpHook.Controls.Add(Me.txtHook)
        Me.grpHook.Controls.Add(Me.txtAnimHookAngle)
        Me.grpHook.Controls.Add(Me.txtAnimHookRate)
        Me.grpHook.Controls.Add(Me.lblAnimHookRateInfo)
        Me.grpHook.Controls.Add(Me.lblAnimHookRateVal)
        Me.grpHook.Controls.Add(Me.numAnimHookRate)
        Me.grpHook.Controls.Add(Me.chbAnimHookRate)
        Me.grpHook.Controls.Add(Me.lblAnimHookAngleInfo)
        Me.grpHook.Controls.Add(Me.lblAnimHookAngleVal)
        Me.grpHook.Controls.Add(Me.numAnimHookAngle)
        Me.grpHook.Controls.Add(Me.chbAnimHookAngle)
        Me.grpHook.Controls.Add(Me.lblHook_X)
        Me.grpHook.Controls.Add(Me.lblHookVal_Z)
        Me.grpHook.Controls.Add(Me.lblHookVal_Y)
        Me.grpHook.Controls.Add(Me.lblHookVal_X)
        Me.grpHook.ForeColor = System.Drawing.Color.Black
        Me.grpHook.Location = New System.Drawing.Point(399, 162)
        Me.grpHook.Name = "grpHook"
        Me.grpHook.Size = New System.Drawing.Size(390, 126)
        Me.grpHook.TabIndex = 121
        Me.grpHook.TabStop = False
        Me.grpHook.Text = "Hook"
        '
        'btnHookLocChange
        '
        Me.btnHookLocChange.Location = New System.Drawing.Point(196, 17)
        Me.btnHookLocChange.Name = "btnHookLocChange"
        Me.btnHookLocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnHookLocChange.TabIndex = 126
        Me.btnHookLocChange.Text = "Change"
        Me.btnHookLocChange.UseVisualStyleBackColor = True
        '
        'txtHook
        '
        Me.txtHook.Location = New System.Drawing.Point(232, 17)
        Me.txtHook.Name = "txtHook"
        Me.txtHook.Size = New System.Drawing.Size(152, 20)
        Me.txtHook.TabIndex = 102
        '
        'txtAnimHookAngle
        '
        Me.txtAnimHookAngle.Location = New System.Drawing.Point(232, 46)
        Me.txtAnimHookAngle.Name = "txtAnimHookAngle"
        Me.txtAnimHookAngle.Size = New System.Drawing.Size(152, 20)
        Me.txtAnimHookAngle.TabIndex = 99
        '
        'txtAnimHookRate
        '
        Me.txtAnimHookRate.Location = New System.Drawing.Point(232, 73)
        Me.txtAnimHookRate.Name = "txtAnimHookRate"
        Me.txtAnimHookRate.Size = New System.Drawing.Size(152, 20)
        Me.txtAnimHookRate.TabIndex = 98
        '
        'lblAnimHookRateInfo
        '
        Me.lblAnimHookRateInfo.Location = New System.Drawing.Point(153, 76)
        Me.lblAnimHookRateInfo.Name = "lblAnimHookRateInfo"
        Me.lblAnimHookRateInfo.Size = New System.Drawing.Size(57, 14)
        Me.lblAnimHookRateInfo.TabIndex = 74
        Me.lblAnimHookRateInfo.Text = "deg / sec"
        '
        'lblAnimHookRateVal
        '
        Me.lblAnimHookRateVal.Location = New System.Drawing.Point(93, 76)
        Me.lblAnimHookRateVal.Name = "lblAnimHookRateVal"
        Me.lblAnimHookRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimHookRateVal.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimHookRateVal.TabIndex = 73
        Me.lblAnimHookRateVal.Text = "0.0"
        Me.lblAnimHookRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimHookRate
        '
        Me.numAnimHookRate.Location = New System.Drawing.Point(134, 73)
        Me.numAnimHookRate.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimHookRate.Name = "numAnimHookRate"
        Me.numAnimHookRate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimHookRate.TabIndex = 72
        '
        'chbAnimHookRate
        '
        Me.chbAnimHookRate.AutoSize = True
        Me.chbAnimHookRate.Location = New System.Drawing.Point(15, 75)
        Me.chbAnimHookRate.Name = "chbAnimHookRate"
        Me.chbAnimHookRate.Size = New System.Drawing.Size(75, 18)
        Me.chbAnimHookRate.TabIndex = 71
        Me.chbAnimHookRate.Text = "Hook Rate"
        Me.chbAnimHookRate.UseVisualStyleBackColor = True
        '
        'lblAnimHookAngleInfo
        '
        Me.lblAnimHookAngleInfo.Location = New System.Drawing.Point(153, 50)
        Me.lblAnimHookAngleInfo.Name = "lblAnimHookAngleInfo"
        Me.lblAnimHookAngleInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblAnimHookAngleInfo.TabIndex = 70
        Me.lblAnimHookAngleInfo.Text = "deg"
        '
        'lblAnimHookAngleVal
        '
        Me.lblAnimHookAngleVal.Location = New System.Drawing.Point(93, 50)
        Me.lblAnimHookAngleVal.Name = "lblAnimHookAngleVal"
        Me.lblAnimHookAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnimHookAngleVal.Size = New System.Drawing.Size(39, 13)
        Me.lblAnimHookAngleVal.TabIndex = 69
        Me.lblAnimHookAngleVal.Text = "0.0"
        Me.lblAnimHookAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAnimHookAngle
        '
        Me.numAnimHookAngle.Location = New System.Drawing.Point(134, 47)
        Me.numAnimHookAngle.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.numAnimHookAngle.Name = "numAnimHookAngle"
        Me.numAnimHookAngle.Size = New System.Drawing.Size(18, 20)
        Me.numAnimHookAngle.TabIndex = 68
        '
        'chbAnimHookAngle
        '
        Me.chbAnimHookAngle.AutoSize = True
        Me.chbAnimHookAngle.Location = New System.Drawing.Point(15, 49)
        Me.chbAnimHookAngle.Name = "chbAnimHookAngle"
        Me.chbAnimHookAngle.Size = New System.Drawing.Size(81, 18)
        Me.chbAnimHookAngle.TabIndex = 67
        Me.chbAnimHookAngle.Text = "Hook Angle"
        Me.chbAnimHookAngle.UseVisualStyleBackColor = True
        '
        'lblHook_X
        '
        Me.lblHook_X.Location = New System.Drawing.Point(3, 21)
        Me.lblHook_X.Name = "lblHook_X"
        Me.lblHook_X.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblHook_X.Size = New System.Drawing.Size(58, 14)
        Me.lblHook_X.TabIndex = 51
        Me.lblHook_X.Text = "Location"
        '
        'lblHookVal_Z
        '
        Me.lblHookVal_Z.Location = New System.Drawing.Point(148, 21)
        Me.lblHookVal_Z.Name = "lblHookVal_Z"
        Me.lblHookVal_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHookVal_Z.Size = New System.Drawing.Size(44, 13)
        Me.lblHookVal_Z.TabIndex = 59
        Me.lblHookVal_Z.Text = "-000.00"
        '
        'lblHookVal_Y
        '
        Me.lblHookVal_Y.Location = New System.Drawing.Point(105, 21)
        Me.lblHookVal_Y.Name = "lblHookVal_Y"
        Me.lblHookVal_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHookVal_Y.Size = New System.Drawing.Size(44, 13)
        Me.lblHookVal_Y.TabIndex = 56
        Me.lblHookVal_Y.Text = "-000.00"
        '
        'lblHookVal_X
        '
        Me.lblHookVal_X.Location = New System.Drawing.Point(62, 21)
        Me.lblHookVal_X.Name = "lblHookVal_X"
        Me.lblHookVal_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHookVal_X.Size = New System.Drawing.Size(44, 13)
        Me.lblHookVal_X.TabIndex = 53
        Me.lblHookVal_X.Text = "-000.00"
        '
        'grpDragChute
        '
        Me.grpDragChute.Controls.Add(Me.txtDragChuteDelay)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteDelayVal)
        Me.grpDragChute.Controls.Add(Me.numDragChuteDelay)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteDelayInfo)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteDelay)
        Me.grpDragChute.Controls.Add(Me.txtDragChuteDropSpeed)
        Me.grpDragChute.Controls.Add(Me.txtDragChuteMinRunwayLength)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteDropSpeed)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteMinRunwayLengthVal)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteDropSpeedInfo)
        Me.grpDragChute.Controls.Add(Me.numDragChuteMinRunwayLength)
        Me.grpDragChute.Controls.Add(Me.numDragChuteDropSpeed)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteDropSpeedVal)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteMinRunwayLengthInfo)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteMinRunwayLength)
        Me.grpDragChute.Controls.Add(Me.txtDragChuteMaxSpeed)
        Me.grpDragChute.Controls.Add(Me.txtDragChuteCd)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteMaxSpeedVal)
        Me.grpDragChute.Controls.Add(Me.numDragChuteMaxSpeed)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteMaxSpeedInfo)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteMaxSpeed)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteCdVal)
        Me.grpDragChute.Controls.Add(Me.numDragChuteCd)
        Me.grpDragChute.Controls.Add(Me.lblDragChuteCd)
        Me.grpDragChute.ForeColor = System.Drawing.Color.Black
        Me.grpDragChute.Location = New System.Drawing.Point(399, 4)
        Me.grpDragChute.Name = "grpDragChute"
        Me.grpDragChute.Size = New System.Drawing.Size(390, 152)
        Me.grpDragChute.TabIndex = 120
        Me.grpDragChute.TabStop = False
        Me.grpDragChute.Text = "Drag Chute"
        '
        'txtDragChuteDelay
        '
        Me.txtDragChuteDelay.Location = New System.Drawing.Point(234, 70)
        Me.txtDragChuteDelay.Name = "txtDragChuteDelay"
        Me.txtDragChuteDelay.Size = New System.Drawing.Size(150, 20)
        Me.txtDragChuteDelay.TabIndex = 120
        '
        'lblDragChuteDelayVal
        '
        Me.lblDragChuteDelayVal.Location = New System.Drawing.Point(99, 73)
        Me.lblDragChuteDelayVal.Name = "lblDragChuteDelayVal"
        Me.lblDragChuteDelayVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDragChuteDelayVal.Size = New System.Drawing.Size(40, 13)
        Me.lblDragChuteDelayVal.TabIndex = 119
        Me.lblDragChuteDelayVal.Text = "0"
        Me.lblDragChuteDelayVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numDragChuteDelay
        '
        Me.numDragChuteDelay.Location = New System.Drawing.Point(140, 71)
        Me.numDragChuteDelay.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.numDragChuteDelay.Name = "numDragChuteDelay"
        Me.numDragChuteDelay.Size = New System.Drawing.Size(18, 20)
        Me.numDragChuteDelay.TabIndex = 118
        Me.numDragChuteDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDragChuteDelayInfo
        '
        Me.lblDragChuteDelayInfo.Location = New System.Drawing.Point(159, 74)
        Me.lblDragChuteDelayInfo.Name = "lblDragChuteDelayInfo"
        Me.lblDragChuteDelayInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblDragChuteDelayInfo.TabIndex = 117
        Me.lblDragChuteDelayInfo.Text = "sec"
        '
        'lblDragChuteDelay
        '
        Me.lblDragChuteDelay.Location = New System.Drawing.Point(11, 73)
        Me.lblDragChuteDelay.Name = "lblDragChuteDelay"
        Me.lblDragChuteDelay.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDragChuteDelay.Size = New System.Drawing.Size(87, 14)
        Me.lblDragChuteDelay.TabIndex = 116
        Me.lblDragChuteDelay.Text = "Deploy Delay"
        '
        'txtDragChuteDropSpeed
        '
        Me.txtDragChuteDropSpeed.Location = New System.Drawing.Point(234, 122)
        Me.txtDragChuteDropSpeed.Name = "txtDragChuteDropSpeed"
        Me.txtDragChuteDropSpeed.Size = New System.Drawing.Size(150, 20)
        Me.txtDragChuteDropSpeed.TabIndex = 110
        '
        'txtDragChuteMinRunwayLength
        '
        Me.txtDragChuteMinRunwayLength.Location = New System.Drawing.Point(234, 96)
        Me.txtDragChuteMinRunwayLength.Name = "txtDragChuteMinRunwayLength"
        Me.txtDragChuteMinRunwayLength.Size = New System.Drawing.Size(150, 20)
        Me.txtDragChuteMinRunwayLength.TabIndex = 115
        '
        'lblDragChuteDropSpeed
        '
        Me.lblDragChuteDropSpeed.Location = New System.Drawing.Point(11, 125)
        Me.lblDragChuteDropSpeed.Name = "lblDragChuteDropSpeed"
        Me.lblDragChuteDropSpeed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDragChuteDropSpeed.Size = New System.Drawing.Size(87, 14)
        Me.lblDragChuteDropSpeed.TabIndex = 106
        Me.lblDragChuteDropSpeed.Text = "Drop Speed"
        '
        'lblDragChuteMinRunwayLengthVal
        '
        Me.lblDragChuteMinRunwayLengthVal.Location = New System.Drawing.Point(99, 99)
        Me.lblDragChuteMinRunwayLengthVal.Name = "lblDragChuteMinRunwayLengthVal"
        Me.lblDragChuteMinRunwayLengthVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDragChuteMinRunwayLengthVal.Size = New System.Drawing.Size(40, 13)
        Me.lblDragChuteMinRunwayLengthVal.TabIndex = 114
        Me.lblDragChuteMinRunwayLengthVal.Text = "0"
        Me.lblDragChuteMinRunwayLengthVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDragChuteDropSpeedInfo
        '
        Me.lblDragChuteDropSpeedInfo.Location = New System.Drawing.Point(159, 126)
        Me.lblDragChuteDropSpeedInfo.Name = "lblDragChuteDropSpeedInfo"
        Me.lblDragChuteDropSpeedInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblDragChuteDropSpeedInfo.TabIndex = 107
        Me.lblDragChuteDropSpeedInfo.Text = "kts"
        '
        'numDragChuteMinRunwayLength
        '
        Me.numDragChuteMinRunwayLength.Location = New System.Drawing.Point(140, 97)
        Me.numDragChuteMinRunwayLength.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numDragChuteMinRunwayLength.Name = "numDragChuteMinRunwayLength"
        Me.numDragChuteMinRunwayLength.Size = New System.Drawing.Size(18, 20)
        Me.numDragChuteMinRunwayLength.TabIndex = 113
        Me.numDragChuteMinRunwayLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numDragChuteDropSpeed
        '
        Me.numDragChuteDropSpeed.Location = New System.Drawing.Point(140, 123)
        Me.numDragChuteDropSpeed.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.numDragChuteDropSpeed.Name = "numDragChuteDropSpeed"
        Me.numDragChuteDropSpeed.Size = New System.Drawing.Size(18, 20)
        Me.numDragChuteDropSpeed.TabIndex = 108
        Me.numDragChuteDropSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDragChuteDropSpeedVal
        '
        Me.lblDragChuteDropSpeedVal.Location = New System.Drawing.Point(99, 125)
        Me.lblDragChuteDropSpeedVal.Name = "lblDragChuteDropSpeedVal"
        Me.lblDragChuteDropSpeedVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDragChuteDropSpeedVal.Size = New System.Drawing.Size(40, 13)
        Me.lblDragChuteDropSpeedVal.TabIndex = 109
        Me.lblDragChuteDropSpeedVal.Text = "0"
        Me.lblDragChuteDropSpeedVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDragChuteMinRunwayLengthInfo
        '
        Me.lblDragChuteMinRunwayLengthInfo.Location = New System.Drawing.Point(159, 100)
        Me.lblDragChuteMinRunwayLengthInfo.Name = "lblDragChuteMinRunwayLengthInfo"
        Me.lblDragChuteMinRunwayLengthInfo.Size = New System.Drawing.Size(74, 14)
        Me.lblDragChuteMinRunwayLengthInfo.TabIndex = 112
        Me.lblDragChuteMinRunwayLengthInfo.Text = "feet"
        '
        'lblDragChuteMinRunwayLength
        '
        Me.lblDragChuteMinRunwayLength.Location = New System.Drawing.Point(11, 99)
        Me.lblDragChuteMinRunwayLength.Name = "lblDragChuteMinRunwayLength"
        Me.lblDragChuteMinRunwayLength.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDragChuteMinRunwayLength.Size = New System.Drawing.Size(87, 14)
        Me.lblDragChuteMinRunwayLength.TabIndex = 111
        Me.lblDragChuteMinRunwayLength.Text = "Min RWY Lenght"
        '
        'txtDragChuteMaxSpeed
        '
        Me.txtDragChuteMaxSpeed.Location = New System.Drawing.Point(234, 44)
        Me.txtDragChuteMaxSpeed.Name = "txtDragChuteMaxSpeed"
        Me.txtDragChuteMaxSpeed.Size = New System.Drawing.Size(150, 20)
        Me.txtDragChuteMaxSpeed.TabIndex = 105
        '
        'txtDragChuteCd
        '
        Me.txtDragChuteCd.Location = New System.Drawing.Point(234, 18)
        Me.txtDragChuteCd.Name = "txtDragChuteCd"
        Me.txtDragChuteCd.Size = New System.Drawing.Size(150, 20)
        Me.txtDragChuteCd.TabIndex = 104
        '
        'lblDragChuteMaxSpeedVal
        '
        Me.lblDragChuteMaxSpeedVal.Location = New System.Drawing.Point(99, 47)
        Me.lblDragChuteMaxSpeedVal.Name = "lblDragChuteMaxSpeedVal"
        Me.lblDragChuteMaxSpeedVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDragChuteMaxSpeedVal.Size = New System.Drawing.Size(40, 13)
        Me.lblDragChuteMaxSpeedVal.TabIndex = 54
        Me.lblDragChuteMaxSpeedVal.Text = "0"
        Me.lblDragChuteMaxSpeedVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numDragChuteMaxSpeed
        '
        Me.numDragChuteMaxSpeed.Location = New System.Drawing.Point(140, 45)
        Me.numDragChuteMaxSpeed.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.numDragChuteMaxSpeed.Name = "numDragChuteMaxSpeed"
        Me.numDragChuteMaxSpeed.Size = New System.Drawing.Size(18, 20)
        Me.numDragChuteMaxSpeed.TabIndex = 53
        Me.numDragChuteMaxSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDragChuteMaxSpeedInfo
        '
        Me.lblDragChuteMaxSpeedInfo.Location = New System.Drawing.Point(159, 48)
        Me.lblDragChuteMaxSpeedInfo.Name = "lblDragChuteMaxSpeedInfo"
        Me.lblDragChuteMaxSpeedInfo.Size = New System.Drawing.Size(28, 14)
        Me.lblDragChuteMaxSpeedInfo.TabIndex = 52
        Me.lblDragChuteMaxSpeedInfo.Text = "kts"
        '
        'lblDragChuteMaxSpeed
        '
        Me.lblDragChuteMaxSpeed.Location = New System.Drawing.Point(11, 47)
        Me.lblDragChuteMaxSpeed.Name = "lblDragChuteMaxSpeed"
        Me.lblDragChuteMaxSpeed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDragChuteMaxSpeed.Size = New System.Drawing.Size(87, 14)
        Me.lblDragChuteMaxSpeed.TabIndex = 51
        Me.lblDragChuteMaxSpeed.Text = "Max Speed"
        '
        'lblDragChuteCdVal
        '
        Me.lblDragChuteCdVal.Location = New System.Drawing.Point(99, 21)
        Me.lblDragChuteCdVal.Name = "lblDragChuteCdVal"
        Me.lblDragChuteCdVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDragChuteCdVal.Size = New System.Drawing.Size(40, 13)
        Me.lblDragChuteCdVal.TabIndex = 50
        Me.lblDragChuteCdVal.Text = "0.00"
        Me.lblDragChuteCdVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numDragChuteCd
        '
        Me.numDragChuteCd.Location = New System.Drawing.Point(140, 19)
        Me.numDragChuteCd.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numDragChuteCd.Name = "numDragChuteCd"
        Me.numDragChuteCd.Size = New System.Drawing.Size(18, 20)
        Me.numDragChuteCd.TabIndex = 49
        Me.numDragChuteCd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDragChuteCd
        '
        Me.lblDragChuteCd.Location = New System.Drawing.Point(11, 21)
        Me.lblDragChuteCd.Name = "lblDragChuteCd"
        Me.lblDragChuteCd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDragChuteCd.Size = New System.Drawing.Size(87, 14)
        Me.lblDragChuteCd.TabIndex = 47
        Me.lblDragChuteCd.Text = "Drag Factor"
        '
        'ttpBrakes
        '
        Me.ttpBrakes.IsBalloon = True
        '
        'cntBrakes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpSpeedBrake)
        Me.Controls.Add(Me.grpSpoiler2)
        Me.Controls.Add(Me.grpSpoiler1)
        Me.Controls.Add(Me.grpHook)
        Me.Controls.Add(Me.grpDragChute)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntBrakes"
        Me.Size = New System.Drawing.Size(1228, 670)
        Me.grpSpeedBrake.ResumeLayout(False)
        Me.grpSpeedBrake.PerformLayout()
        CType(Me.numAirbrakeApproachAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAirbrakeInRateFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAirbrakeOutRateFactor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAirbrakeMaxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCDSPDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSpoiler2.ResumeLayout(False)
        Me.grpSpoiler2.PerformLayout()
        CType(Me.numAnimSpoiler2OffAtWingSweep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSpoiler2Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSpoiler2Max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSpoiler1.ResumeLayout(False)
        Me.grpSpoiler1.PerformLayout()
        CType(Me.numAnimSpoiler1OffAtWingSweep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSpoiler1Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimSpoiler1Max, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHook.ResumeLayout(False)
        Me.grpHook.PerformLayout()
        CType(Me.numAnimHookRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimHookAngle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDragChute.ResumeLayout(False)
        Me.grpDragChute.PerformLayout()
        CType(Me.numDragChuteDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDragChuteMinRunwayLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDragChuteDropSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDragChuteMaxSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDragChuteCd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpSpeedBrake As System.Windows.Forms.GroupBox
    Friend WithEvents txtAirbrakeInRateFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblAirbrakeInRateFactorVal As System.Windows.Forms.Label
    Friend WithEvents numAirbrakeInRateFactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAirbrakeInRateFactorInfo As System.Windows.Forms.Label
    Friend WithEvents lblAirbrakeInRateFactor As System.Windows.Forms.Label
    Friend WithEvents txtAirbrakeOutRateFactor As System.Windows.Forms.TextBox
    Friend WithEvents lblAirbrakeOutRateFactorVal As System.Windows.Forms.Label
    Friend WithEvents numAirbrakeOutRateFactor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAirbrakeOutRateFactorInfo As System.Windows.Forms.Label
    Friend WithEvents lblAirbrakeOutRateFactor As System.Windows.Forms.Label
    Friend WithEvents txtAirbrakeMaxAngle As System.Windows.Forms.TextBox
    Friend WithEvents txtCDSPDB As System.Windows.Forms.TextBox
    Friend WithEvents lblairbrakeMaxAngleVal As System.Windows.Forms.Label
    Friend WithEvents numAirbrakeMaxAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblairbrakeMaxAngleInfo As System.Windows.Forms.Label
    Friend WithEvents lblAirbrakeMaxAngle As System.Windows.Forms.Label
    Friend WithEvents lblCDSPDBVal As System.Windows.Forms.Label
    Friend WithEvents numCDSPDB As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCDSPDB As System.Windows.Forms.Label
    Friend WithEvents grpSpoiler2 As System.Windows.Forms.GroupBox
    Friend WithEvents chbAnimSpoiler2AirBrake As System.Windows.Forms.CheckBox
    Friend WithEvents txtAnimSpoiler2AirBrake As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler2OffAtWingSweepInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimSpoiler2OffAtWingSweep As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler2OffAtWingSweep As System.Windows.Forms.Label
    Friend WithEvents lblAnimSpoiler2OffAtWingSweepVal As System.Windows.Forms.Label
    Friend WithEvents numAnimSpoiler2OffAtWingSweep As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimSpoiler2RateInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimSpoiler2Rate As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler2Rate As System.Windows.Forms.Label
    Friend WithEvents lblAnimSpoiler2RateVal As System.Windows.Forms.Label
    Friend WithEvents numAnimSpoiler2Rate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimSpoiler2MaxInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimSpoiler2Max As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler2Max As System.Windows.Forms.Label
    Friend WithEvents lblAnimSpoiler2MaxVal As System.Windows.Forms.Label
    Friend WithEvents numAnimSpoiler2Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpSpoiler1 As System.Windows.Forms.GroupBox
    Friend WithEvents chbAnimSpoiler1AirBrake As System.Windows.Forms.CheckBox
    Friend WithEvents txtAnimSpoiler1AirBrake As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler1OffAtWingSweepInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimSpoiler1OffAtWingSweep As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler1OffAtWingSweep As System.Windows.Forms.Label
    Friend WithEvents lblAnimSpoiler1OffAtWingSweepVal As System.Windows.Forms.Label
    Friend WithEvents numAnimSpoiler1OffAtWingSweep As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimSpoiler1RateInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimSpoiler1Rate As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler1Rate As System.Windows.Forms.Label
    Friend WithEvents lblAnimSpoiler1RateVal As System.Windows.Forms.Label
    Friend WithEvents numAnimSpoiler1Rate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAnimSpoiler1MaxInfo As System.Windows.Forms.Label
    Friend WithEvents txtAnimSpoiler1Max As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimSpoiler1Max As System.Windows.Forms.Label
    Friend WithEvents lblAnimSpoiler1MaxVal As System.Windows.Forms.Label
    Friend WithEvents numAnimSpoiler1Max As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpHook As System.Windows.Forms.GroupBox
    Friend WithEvents btnHookLocChange As System.Windows.Forms.Button
    Friend WithEvents txtHook As System.Windows.Forms.TextBox
    Friend WithEvents txtAnimHookAngle As System.Windows.Forms.TextBox
    Friend WithEvents txtAnimHookRate As System.Windows.Forms.TextBox
    Friend WithEvents lblAnimHookRateInfo As System.Windows.Forms.Label
    Friend WithEvents lblAnimHookRateVal As System.Windows.Forms.Label
    Friend WithEvents numAnimHookRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents chbAnimHookRate As System.Windows.Forms.CheckBox
    Friend WithEvents lblAnimHookAngleInfo As System.Windows.Forms.Label
    Friend WithEvents lblAnimHookAngleVal As System.Windows.Forms.Label
    Friend WithEvents numAnimHookAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents chbAnimHookAngle As System.Windows.Forms.CheckBox
    Friend WithEvents lblHook_X As System.Windows.Forms.Label
    Friend WithEvents lblHookVal_Z As System.Windows.Forms.Label
    Friend WithEvents lblHookVal_Y As System.Windows.Forms.Label
    Friend WithEvents lblHookVal_X As System.Windows.Forms.Label
    Friend WithEvents grpDragChute As System.Windows.Forms.GroupBox
    Friend WithEvents txtDragChuteMaxSpeed As System.Windows.Forms.TextBox
    Friend WithEvents txtDragChuteCd As System.Windows.Forms.TextBox
    Friend WithEvents lblDragChuteMaxSpeedVal As System.Windows.Forms.Label
    Friend WithEvents numDragChuteMaxSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDragChuteMaxSpeedInfo As System.Windows.Forms.Label
    Friend WithEvents lblDragChuteMaxSpeed As System.Windows.Forms.Label
    Friend WithEvents lblDragChuteCdVal As System.Windows.Forms.Label
    Friend WithEvents numDragChuteCd As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDragChuteCd As System.Windows.Forms.Label
    Friend WithEvents ttpBrakes As System.Windows.Forms.ToolTip
    Friend WithEvents txtDragChuteDropSpeed As System.Windows.Forms.TextBox
    Friend WithEvents lblDragChuteDropSpeedVal As System.Windows.Forms.Label
    Friend WithEvents numDragChuteDropSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDragChuteDropSpeedInfo As System.Windows.Forms.Label
    Friend WithEvents lblDragChuteDropSpeed As System.Windows.Forms.Label
    Friend WithEvents txtDragChuteMinRunwayLength As System.Windows.Forms.TextBox
    Friend WithEvents lblDragChuteMinRunwayLengthVal As System.Windows.Forms.Label
    Friend WithEvents numDragChuteMinRunwayLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDragChuteMinRunwayLengthInfo As System.Windows.Forms.Label
    Friend WithEvents lblDragChuteMinRunwayLength As System.Windows.Forms.Label
    Friend WithEvents txtAirbrakeApproachAngle As System.Windows.Forms.TextBox
    Friend WithEvents lblAirbrakeApproachAngleInfo As System.Windows.Forms.Label
    Friend WithEvents numAirbrakeApproachAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAirbrakeApproachAngleVal As System.Windows.Forms.Label
    Friend WithEvents lblAirbrakeApproachAngle As System.Windows.Forms.Label
    Friend WithEvents txtDragChuteDelay As System.Windows.Forms.TextBox
    Friend WithEvents lblDragChuteDelayVal As System.Windows.Forms.Label
    Friend WithEvents numDragChuteDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDragChuteDelayInfo As System.Windows.Forms.Label
    Friend WithEvents lblDragChuteDelay As System.Windows.Forms.Label

End Class
