Partial Class cntNozzle
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Designer erforderlich
    'Das Bearbeiten ist mit dem Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grpIntakeRamp = New System.Windows.Forms.GroupBox()
        Me.grpIntake2 = New System.Windows.Forms.GroupBox()
        Me.txtAnimIntakeRamp2Rate = New System.Windows.Forms.TextBox()
        Me.txtIntake2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAnimIntakeRamp2Rate = New System.Windows.Forms.Label()
        Me.numAnimIntakeRamp2Rate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimIntakeRamp2RateVal = New System.Windows.Forms.Label()
        Me.chbUseMovingIntake2 = New System.Windows.Forms.CheckBox()
        Me.dgvIntake2 = New System.Windows.Forms.DataGridView()
        Me.dgvIntake2MachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvIntake2AoaBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblIntake2MachBreakpointsVal = New System.Windows.Forms.Label()
        Me.numIntake2AoaBreakpoints = New System.Windows.Forms.NumericUpDown()
        Me.numIntake2MachBreakpoints = New System.Windows.Forms.NumericUpDown()
        Me.lblIntake2AoaBreakpoints = New System.Windows.Forms.Label()
        Me.lblIntake2MachBreakpoints = New System.Windows.Forms.Label()
        Me.lblIntake2AoaBreakpointsVal = New System.Windows.Forms.Label()
        Me.grpIntake3 = New System.Windows.Forms.GroupBox()
        Me.txtAnimIntakeRamp3Rate = New System.Windows.Forms.TextBox()
        Me.txtIntake3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAnimIntakeRamp3Rate = New System.Windows.Forms.Label()
        Me.numAnimIntakeRamp3Rate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimIntakeRamp3RateVal = New System.Windows.Forms.Label()
        Me.chbUseMovingIntake3 = New System.Windows.Forms.CheckBox()
        Me.dgvIntake3 = New System.Windows.Forms.DataGridView()
        Me.dgvIntake3MachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblIntake3MachBreakpointsVal = New System.Windows.Forms.Label()
        Me.dgvIntake3AoaBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numIntake3MachBreakpoints = New System.Windows.Forms.NumericUpDown()
        Me.lblIntake3AoaBreakpoints = New System.Windows.Forms.Label()
        Me.lblIntake3MachBreakpoints = New System.Windows.Forms.Label()
        Me.numIntake3AoaBreakpoints = New System.Windows.Forms.NumericUpDown()
        Me.lblIntake3AoaBreakpointsVal = New System.Windows.Forms.Label()
        Me.grpIntake1 = New System.Windows.Forms.GroupBox()
        Me.txtIntake1 = New System.Windows.Forms.TextBox()
        Me.txtAnimIntakeRamp1Rate = New System.Windows.Forms.TextBox()
        Me.lblAnimIntakeRamp1RateInfo = New System.Windows.Forms.Label()
        Me.lblAnimIntakeRamp1Rate = New System.Windows.Forms.Label()
        Me.numAnimIntakeRamp1Rate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimIntakeRamp1RateVal = New System.Windows.Forms.Label()
        Me.dgvIntake1 = New System.Windows.Forms.DataGridView()
        Me.lblIntake1AoaBreakpoints = New System.Windows.Forms.Label()
        Me.dgvIntake1MachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chbUseMovingIntake1 = New System.Windows.Forms.CheckBox()
        Me.numIntake1AoaBreakpoints = New System.Windows.Forms.NumericUpDown()
        Me.lblIntake1AoaBreakpointsVal = New System.Windows.Forms.Label()
        Me.dgvIntake1AoaBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblIntake1MachBreakpoints = New System.Windows.Forms.Label()
        Me.numIntake1MachBreakpoints = New System.Windows.Forms.NumericUpDown()
        Me.lblIntake1MachBreakpointsVal = New System.Windows.Forms.Label()
        Me.grpNozzle = New System.Windows.Forms.GroupBox()
        Me.lblNozzleMilInfo = New System.Windows.Forms.Label()
        Me.grpNozzleNormalAnim = New System.Windows.Forms.GroupBox()
        Me.txtAnimExhNozIdle = New System.Windows.Forms.TextBox()
        Me.lblAnimExhNozIdleInfo = New System.Windows.Forms.Label()
        Me.numAnimExhNozIdle = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimExhNozIdleVal = New System.Windows.Forms.Label()
        Me.lblAnimExhNozMilInfo = New System.Windows.Forms.Label()
        Me.numAnimExhNozMil = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimExhNozMilVal = New System.Windows.Forms.Label()
        Me.lblAnimExhNozRate = New System.Windows.Forms.Label()
        Me.txtAnimExhNozMil = New System.Windows.Forms.TextBox()
        Me.numAnimExhNozMax = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimExhNozABInfo = New System.Windows.Forms.Label()
        Me.lblAnimExhNozMax = New System.Windows.Forms.Label()
        Me.numAnimExhNozAB = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimExhNozABMax = New System.Windows.Forms.Label()
        Me.lblAnimExhNozABVal = New System.Windows.Forms.Label()
        Me.lblAnimExhNozMaxInfo = New System.Windows.Forms.Label()
        Me.txtAnimExhNozAB = New System.Windows.Forms.TextBox()
        Me.lblAnimExhNozAB = New System.Windows.Forms.Label()
        Me.lblAnimExhNozABMaxInfo = New System.Windows.Forms.Label()
        Me.lblAnimExhNozMaxVal = New System.Windows.Forms.Label()
        Me.numAnimExhNozABMax = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimExhNozMil = New System.Windows.Forms.Label()
        Me.lblAnimExhNozABMaxVal = New System.Windows.Forms.Label()
        Me.txtAnimExhNozMax = New System.Windows.Forms.TextBox()
        Me.txtAnimExhNozABMax = New System.Windows.Forms.TextBox()
        Me.lblAnimExhNozIdle = New System.Windows.Forms.Label()
        Me.lblAnimExhNozRateInfo = New System.Windows.Forms.Label()
        Me.txtAnimExhNozRate = New System.Windows.Forms.TextBox()
        Me.numAnimExhNozRate = New System.Windows.Forms.NumericUpDown()
        Me.lblAnimExhNozRateVal = New System.Windows.Forms.Label()
        Me.lblNozzleMilVal = New System.Windows.Forms.Label()
        Me.txtNozzleMil = New System.Windows.Forms.TextBox()
        Me.txtComplexnozzle = New System.Windows.Forms.TextBox()
        Me.chbComplexnozzle = New System.Windows.Forms.CheckBox()
        Me.lblNozzleMil = New System.Windows.Forms.Label()
        Me.numNozzleMil = New System.Windows.Forms.NumericUpDown()
        Me.ttpNozzle = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpVTOL = New System.Windows.Forms.GroupBox()
        Me.txtFlap2Nozzle = New System.Windows.Forms.TextBox()
        Me.chbFlap2Nozzle = New System.Windows.Forms.CheckBox()
        Me.txtAFMVtolmaxExhaustangle = New System.Windows.Forms.TextBox()
        Me.lblAFMVtolmaxExhaustangleInfo = New System.Windows.Forms.Label()
        Me.txtIsVtol = New System.Windows.Forms.TextBox()
        Me.numAFMVtolmaxExhaustangle = New System.Windows.Forms.NumericUpDown()
        Me.chbIsVtol = New System.Windows.Forms.CheckBox()
        Me.lblAFMVtolmaxExhaustangleVal = New System.Windows.Forms.Label()
        Me.lblAFMVtolmaxExhaustangle = New System.Windows.Forms.Label()
        Me.lblAFMVtolExhaustrateInfo = New System.Windows.Forms.Label()
        Me.numAFMVtolExhaustrate = New System.Windows.Forms.NumericUpDown()
        Me.lblAFMVtolExhaustrateVal = New System.Windows.Forms.Label()
        Me.lblAFMVtolExhaustrate = New System.Windows.Forms.Label()
        Me.txtAFMVtolExhaustrate = New System.Windows.Forms.TextBox()
        Me.txtAFMVtolYawcontrol = New System.Windows.Forms.TextBox()
        Me.txtAFMVtolPitchcontrol = New System.Windows.Forms.TextBox()
        Me.lblAFMVtolYawcontrolVal = New System.Windows.Forms.Label()
        Me.numAFMVtolYawcontrol = New System.Windows.Forms.NumericUpDown()
        Me.numAFMVtolPitchcontrol = New System.Windows.Forms.NumericUpDown()
        Me.lblAFMVtolPitchcontrolVal = New System.Windows.Forms.Label()
        Me.lblAFMVtolRollcontrolInfo = New System.Windows.Forms.Label()
        Me.lblAFMVtolYawcontrolInfo = New System.Windows.Forms.Label()
        Me.lblAFMVtolPitchcontrol = New System.Windows.Forms.Label()
        Me.lblAFMVtolRollcontrol = New System.Windows.Forms.Label()
        Me.numAFMVtolRollcontrol = New System.Windows.Forms.NumericUpDown()
        Me.txtAFMVtolRollcontrol = New System.Windows.Forms.TextBox()
        Me.lblAFMVtolYawcontrol = New System.Windows.Forms.Label()
        Me.lblAFMVtolPitchcontrolInfo = New System.Windows.Forms.Label()
        Me.lblAFMVtolRollcontrolVal = New System.Windows.Forms.Label()
        Me.grpOld = New System.Windows.Forms.GroupBox()
        Me.grpIntakeRamp.SuspendLayout()
        Me.grpIntake2.SuspendLayout()
        CType(Me.numAnimIntakeRamp2Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake2MachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake2AoaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntake2AoaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntake2MachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIntake3.SuspendLayout()
        CType(Me.numAnimIntakeRamp3Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake3MachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake3AoaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntake3MachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntake3AoaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIntake1.SuspendLayout()
        CType(Me.numAnimIntakeRamp1Rate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake1MachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntake1AoaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIntake1AoaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntake1MachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNozzle.SuspendLayout()
        Me.grpNozzleNormalAnim.SuspendLayout()
        CType(Me.numAnimExhNozIdle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimExhNozMil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimExhNozMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimExhNozAB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimExhNozABMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAnimExhNozRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNozzleMil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpVTOL.SuspendLayout()
        CType(Me.numAFMVtolmaxExhaustangle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAFMVtolExhaustrate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAFMVtolYawcontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAFMVtolPitchcontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAFMVtolRollcontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOld.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpIntakeRamp
        '
        Me.grpIntakeRamp.Controls.Add(Me.grpIntake2)
        Me.grpIntakeRamp.Controls.Add(Me.grpIntake3)
        Me.grpIntakeRamp.Controls.Add(Me.grpIntake1)
        Me.grpIntakeRamp.ForeColor = System.Drawing.Color.Black
        Me.grpIntakeRamp.Location = New System.Drawing.Point(631, 3)
        Me.grpIntakeRamp.Name = "grpIntakeRamp"
        Me.grpIntakeRamp.Size = New System.Drawing.Size(539, 611)
        Me.grpIntakeRamp.TabIndex = 126
        Me.grpIntakeRamp.TabStop = False
        Me.grpIntakeRamp.Text = "Intake Ramp"
        '
        'grpIntake2
        '
        Me.grpIntake2.Controls.Add(Me.txtAnimIntakeRamp2Rate)
        Me.grpIntake2.Controls.Add(Me.txtIntake2)
        Me.grpIntake2.Controls.Add(Me.Label1)
        Me.grpIntake2.Controls.Add(Me.lblAnimIntakeRamp2Rate)
        Me.grpIntake2.Controls.Add(Me.numAnimIntakeRamp2Rate)
        Me.grpIntake2.Controls.Add(Me.lblAnimIntakeRamp2RateVal)
        Me.grpIntake2.Controls.Add(Me.chbUseMovingIntake2)
        Me.grpIntake2.Controls.Add(Me.dgvIntake2)
        Me.grpIntake2.Controls.Add(Me.dgvIntake2MachBreakpoints)
        Me.grpIntake2.Controls.Add(Me.dgvIntake2AoaBreakpoints)
        Me.grpIntake2.Controls.Add(Me.lblIntake2MachBreakpointsVal)
        Me.grpIntake2.Controls.Add(Me.numIntake2AoaBreakpoints)
        Me.grpIntake2.Controls.Add(Me.numIntake2MachBreakpoints)
        Me.grpIntake2.Controls.Add(Me.lblIntake2AoaBreakpoints)
        Me.grpIntake2.Controls.Add(Me.lblIntake2MachBreakpoints)
        Me.grpIntake2.Controls.Add(Me.lblIntake2AoaBreakpointsVal)
        Me.grpIntake2.ForeColor = System.Drawing.Color.Black
        Me.grpIntake2.Location = New System.Drawing.Point(6, 213)
        Me.grpIntake2.Name = "grpIntake2"
        Me.grpIntake2.Size = New System.Drawing.Size(527, 188)
        Me.grpIntake2.TabIndex = 90
        Me.grpIntake2.TabStop = False
        Me.grpIntake2.Text = "Intake2 (DOF 84 and 87)"
        '
        'txtAnimIntakeRamp2Rate
        '
        Me.txtAnimIntakeRamp2Rate.Location = New System.Drawing.Point(265, 42)
        Me.txtAnimIntakeRamp2Rate.Name = "txtAnimIntakeRamp2Rate"
        Me.txtAnimIntakeRamp2Rate.Size = New System.Drawing.Size(256, 20)
        Me.txtAnimIntakeRamp2Rate.TabIndex = 136
        '
        'txtIntake2
        '
        Me.txtIntake2.Location = New System.Drawing.Point(265, 15)
        Me.txtIntake2.Name = "txtIntake2"
        Me.txtIntake2.Size = New System.Drawing.Size(256, 20)
        Me.txtIntake2.TabIndex = 135
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(209, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 14)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "deg/sec"
        '
        'lblAnimIntakeRamp2Rate
        '
        Me.lblAnimIntakeRamp2Rate.Location = New System.Drawing.Point(127, 45)
        Me.lblAnimIntakeRamp2Rate.Name = "lblAnimIntakeRamp2Rate"
        Me.lblAnimIntakeRamp2Rate.Size = New System.Drawing.Size(30, 14)
        Me.lblAnimIntakeRamp2Rate.TabIndex = 92
        Me.lblAnimIntakeRamp2Rate.Text = "Rate"
        '
        'numAnimIntakeRamp2Rate
        '
        Me.numAnimIntakeRamp2Rate.Location = New System.Drawing.Point(190, 42)
        Me.numAnimIntakeRamp2Rate.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.numAnimIntakeRamp2Rate.Name = "numAnimIntakeRamp2Rate"
        Me.numAnimIntakeRamp2Rate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimIntakeRamp2Rate.TabIndex = 93
        Me.numAnimIntakeRamp2Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimIntakeRamp2RateVal
        '
        Me.lblAnimIntakeRamp2RateVal.Location = New System.Drawing.Point(154, 45)
        Me.lblAnimIntakeRamp2RateVal.Name = "lblAnimIntakeRamp2RateVal"
        Me.lblAnimIntakeRamp2RateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimIntakeRamp2RateVal.TabIndex = 94
        Me.lblAnimIntakeRamp2RateVal.Text = "180.0"
        Me.lblAnimIntakeRamp2RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chbUseMovingIntake2
        '
        Me.chbUseMovingIntake2.AutoSize = True
        Me.chbUseMovingIntake2.Location = New System.Drawing.Point(127, 17)
        Me.chbUseMovingIntake2.Name = "chbUseMovingIntake2"
        Me.chbUseMovingIntake2.Size = New System.Drawing.Size(112, 18)
        Me.chbUseMovingIntake2.TabIndex = 89
        Me.chbUseMovingIntake2.Text = "Use Intake Anim 2"
        Me.chbUseMovingIntake2.UseVisualStyleBackColor = True
        '
        'dgvIntake2
        '
        Me.dgvIntake2.AllowUserToAddRows = False
        Me.dgvIntake2.AllowUserToDeleteRows = False
        Me.dgvIntake2.AllowUserToResizeColumns = False
        Me.dgvIntake2.AllowUserToResizeRows = False
        Me.dgvIntake2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake2.Location = New System.Drawing.Point(187, 68)
        Me.dgvIntake2.MultiSelect = False
        Me.dgvIntake2.Name = "dgvIntake2"
        Me.dgvIntake2.RowHeadersVisible = False
        Me.dgvIntake2.Size = New System.Drawing.Size(334, 112)
        Me.dgvIntake2.TabIndex = 88
        '
        'dgvIntake2MachBreakpoints
        '
        Me.dgvIntake2MachBreakpoints.AllowUserToAddRows = False
        Me.dgvIntake2MachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIntake2MachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIntake2MachBreakpoints.AllowUserToResizeRows = False
        Me.dgvIntake2MachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake2MachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgvIntake2MachBreakpoints.Location = New System.Drawing.Point(97, 68)
        Me.dgvIntake2MachBreakpoints.MultiSelect = False
        Me.dgvIntake2MachBreakpoints.Name = "dgvIntake2MachBreakpoints"
        Me.dgvIntake2MachBreakpoints.RowHeadersVisible = False
        Me.dgvIntake2MachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIntake2MachBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIntake2MachBreakpoints.TabIndex = 87
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 30
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'dgvIntake2AoaBreakpoints
        '
        Me.dgvIntake2AoaBreakpoints.AllowUserToAddRows = False
        Me.dgvIntake2AoaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIntake2AoaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIntake2AoaBreakpoints.AllowUserToResizeRows = False
        Me.dgvIntake2AoaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake2AoaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.dgvIntake2AoaBreakpoints.Location = New System.Drawing.Point(6, 68)
        Me.dgvIntake2AoaBreakpoints.MultiSelect = False
        Me.dgvIntake2AoaBreakpoints.Name = "dgvIntake2AoaBreakpoints"
        Me.dgvIntake2AoaBreakpoints.RowHeadersVisible = False
        Me.dgvIntake2AoaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIntake2AoaBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIntake2AoaBreakpoints.TabIndex = 71
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 30
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "AOA"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'lblIntake2MachBreakpointsVal
        '
        Me.lblIntake2MachBreakpointsVal.Location = New System.Drawing.Point(61, 45)
        Me.lblIntake2MachBreakpointsVal.Name = "lblIntake2MachBreakpointsVal"
        Me.lblIntake2MachBreakpointsVal.Size = New System.Drawing.Size(24, 14)
        Me.lblIntake2MachBreakpointsVal.TabIndex = 80
        Me.lblIntake2MachBreakpointsVal.Text = "0"
        Me.lblIntake2MachBreakpointsVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numIntake2AoaBreakpoints
        '
        Me.numIntake2AoaBreakpoints.Location = New System.Drawing.Point(88, 16)
        Me.numIntake2AoaBreakpoints.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numIntake2AoaBreakpoints.Name = "numIntake2AoaBreakpoints"
        Me.numIntake2AoaBreakpoints.Size = New System.Drawing.Size(18, 20)
        Me.numIntake2AoaBreakpoints.TabIndex = 76
        Me.numIntake2AoaBreakpoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numIntake2MachBreakpoints
        '
        Me.numIntake2MachBreakpoints.Location = New System.Drawing.Point(88, 42)
        Me.numIntake2MachBreakpoints.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numIntake2MachBreakpoints.Name = "numIntake2MachBreakpoints"
        Me.numIntake2MachBreakpoints.Size = New System.Drawing.Size(18, 20)
        Me.numIntake2MachBreakpoints.TabIndex = 79
        Me.numIntake2MachBreakpoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblIntake2AoaBreakpoints
        '
        Me.lblIntake2AoaBreakpoints.Location = New System.Drawing.Point(10, 18)
        Me.lblIntake2AoaBreakpoints.Name = "lblIntake2AoaBreakpoints"
        Me.lblIntake2AoaBreakpoints.Size = New System.Drawing.Size(50, 14)
        Me.lblIntake2AoaBreakpoints.TabIndex = 75
        Me.lblIntake2AoaBreakpoints.Text = "Aoa BP"
        '
        'lblIntake2MachBreakpoints
        '
        Me.lblIntake2MachBreakpoints.Location = New System.Drawing.Point(10, 45)
        Me.lblIntake2MachBreakpoints.Name = "lblIntake2MachBreakpoints"
        Me.lblIntake2MachBreakpoints.Size = New System.Drawing.Size(50, 14)
        Me.lblIntake2MachBreakpoints.TabIndex = 78
        Me.lblIntake2MachBreakpoints.Text = "Mach BP"
        '
        'lblIntake2AoaBreakpointsVal
        '
        Me.lblIntake2AoaBreakpointsVal.Location = New System.Drawing.Point(61, 19)
        Me.lblIntake2AoaBreakpointsVal.Name = "lblIntake2AoaBreakpointsVal"
        Me.lblIntake2AoaBreakpointsVal.Size = New System.Drawing.Size(24, 14)
        Me.lblIntake2AoaBreakpointsVal.TabIndex = 77
        Me.lblIntake2AoaBreakpointsVal.Text = "0"
        Me.lblIntake2AoaBreakpointsVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpIntake3
        '
        Me.grpIntake3.Controls.Add(Me.txtAnimIntakeRamp3Rate)
        Me.grpIntake3.Controls.Add(Me.txtIntake3)
        Me.grpIntake3.Controls.Add(Me.Label2)
        Me.grpIntake3.Controls.Add(Me.lblAnimIntakeRamp3Rate)
        Me.grpIntake3.Controls.Add(Me.numAnimIntakeRamp3Rate)
        Me.grpIntake3.Controls.Add(Me.lblAnimIntakeRamp3RateVal)
        Me.grpIntake3.Controls.Add(Me.chbUseMovingIntake3)
        Me.grpIntake3.Controls.Add(Me.dgvIntake3)
        Me.grpIntake3.Controls.Add(Me.dgvIntake3MachBreakpoints)
        Me.grpIntake3.Controls.Add(Me.lblIntake3MachBreakpointsVal)
        Me.grpIntake3.Controls.Add(Me.dgvIntake3AoaBreakpoints)
        Me.grpIntake3.Controls.Add(Me.numIntake3MachBreakpoints)
        Me.grpIntake3.Controls.Add(Me.lblIntake3AoaBreakpoints)
        Me.grpIntake3.Controls.Add(Me.lblIntake3MachBreakpoints)
        Me.grpIntake3.Controls.Add(Me.numIntake3AoaBreakpoints)
        Me.grpIntake3.Controls.Add(Me.lblIntake3AoaBreakpointsVal)
        Me.grpIntake3.ForeColor = System.Drawing.Color.Black
        Me.grpIntake3.Location = New System.Drawing.Point(6, 408)
        Me.grpIntake3.Name = "grpIntake3"
        Me.grpIntake3.Size = New System.Drawing.Size(527, 188)
        Me.grpIntake3.TabIndex = 90
        Me.grpIntake3.TabStop = False
        Me.grpIntake3.Text = "Intake3 (DOF 85 and 88)"
        '
        'txtAnimIntakeRamp3Rate
        '
        Me.txtAnimIntakeRamp3Rate.Location = New System.Drawing.Point(265, 43)
        Me.txtAnimIntakeRamp3Rate.Name = "txtAnimIntakeRamp3Rate"
        Me.txtAnimIntakeRamp3Rate.Size = New System.Drawing.Size(256, 20)
        Me.txtAnimIntakeRamp3Rate.TabIndex = 138
        '
        'txtIntake3
        '
        Me.txtIntake3.Location = New System.Drawing.Point(265, 15)
        Me.txtIntake3.Name = "txtIntake3"
        Me.txtIntake3.Size = New System.Drawing.Size(256, 20)
        Me.txtIntake3.TabIndex = 137
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(209, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 14)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "deg/sec"
        '
        'lblAnimIntakeRamp3Rate
        '
        Me.lblAnimIntakeRamp3Rate.Location = New System.Drawing.Point(127, 45)
        Me.lblAnimIntakeRamp3Rate.Name = "lblAnimIntakeRamp3Rate"
        Me.lblAnimIntakeRamp3Rate.Size = New System.Drawing.Size(30, 14)
        Me.lblAnimIntakeRamp3Rate.TabIndex = 92
        Me.lblAnimIntakeRamp3Rate.Text = "Rate"
        '
        'numAnimIntakeRamp3Rate
        '
        Me.numAnimIntakeRamp3Rate.Location = New System.Drawing.Point(190, 42)
        Me.numAnimIntakeRamp3Rate.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.numAnimIntakeRamp3Rate.Name = "numAnimIntakeRamp3Rate"
        Me.numAnimIntakeRamp3Rate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimIntakeRamp3Rate.TabIndex = 93
        Me.numAnimIntakeRamp3Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimIntakeRamp3RateVal
        '
        Me.lblAnimIntakeRamp3RateVal.Location = New System.Drawing.Point(154, 45)
        Me.lblAnimIntakeRamp3RateVal.Name = "lblAnimIntakeRamp3RateVal"
        Me.lblAnimIntakeRamp3RateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimIntakeRamp3RateVal.TabIndex = 94
        Me.lblAnimIntakeRamp3RateVal.Text = "180.0"
        Me.lblAnimIntakeRamp3RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chbUseMovingIntake3
        '
        Me.chbUseMovingIntake3.AutoSize = True
        Me.chbUseMovingIntake3.Location = New System.Drawing.Point(127, 17)
        Me.chbUseMovingIntake3.Name = "chbUseMovingIntake3"
        Me.chbUseMovingIntake3.Size = New System.Drawing.Size(112, 18)
        Me.chbUseMovingIntake3.TabIndex = 89
        Me.chbUseMovingIntake3.Text = "Use Intake Anim 3"
        Me.chbUseMovingIntake3.UseVisualStyleBackColor = True
        '
        'dgvIntake3
        '
        Me.dgvIntake3.AllowUserToAddRows = False
        Me.dgvIntake3.AllowUserToDeleteRows = False
        Me.dgvIntake3.AllowUserToResizeColumns = False
        Me.dgvIntake3.AllowUserToResizeRows = False
        Me.dgvIntake3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake3.Location = New System.Drawing.Point(187, 68)
        Me.dgvIntake3.MultiSelect = False
        Me.dgvIntake3.Name = "dgvIntake3"
        Me.dgvIntake3.RowHeadersVisible = False
        Me.dgvIntake3.Size = New System.Drawing.Size(334, 112)
        Me.dgvIntake3.TabIndex = 88
        '
        'dgvIntake3MachBreakpoints
        '
        Me.dgvIntake3MachBreakpoints.AllowUserToAddRows = False
        Me.dgvIntake3MachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIntake3MachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIntake3MachBreakpoints.AllowUserToResizeRows = False
        Me.dgvIntake3MachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake3MachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvIntake3MachBreakpoints.Location = New System.Drawing.Point(97, 68)
        Me.dgvIntake3MachBreakpoints.MultiSelect = False
        Me.dgvIntake3MachBreakpoints.Name = "dgvIntake3MachBreakpoints"
        Me.dgvIntake3MachBreakpoints.RowHeadersVisible = False
        Me.dgvIntake3MachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIntake3MachBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIntake3MachBreakpoints.TabIndex = 87
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'lblIntake3MachBreakpointsVal
        '
        Me.lblIntake3MachBreakpointsVal.Location = New System.Drawing.Point(61, 45)
        Me.lblIntake3MachBreakpointsVal.Name = "lblIntake3MachBreakpointsVal"
        Me.lblIntake3MachBreakpointsVal.Size = New System.Drawing.Size(24, 14)
        Me.lblIntake3MachBreakpointsVal.TabIndex = 86
        Me.lblIntake3MachBreakpointsVal.Text = "0"
        Me.lblIntake3MachBreakpointsVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dgvIntake3AoaBreakpoints
        '
        Me.dgvIntake3AoaBreakpoints.AllowUserToAddRows = False
        Me.dgvIntake3AoaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIntake3AoaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIntake3AoaBreakpoints.AllowUserToResizeRows = False
        Me.dgvIntake3AoaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake3AoaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvIntake3AoaBreakpoints.Location = New System.Drawing.Point(6, 68)
        Me.dgvIntake3AoaBreakpoints.MultiSelect = False
        Me.dgvIntake3AoaBreakpoints.Name = "dgvIntake3AoaBreakpoints"
        Me.dgvIntake3AoaBreakpoints.RowHeadersVisible = False
        Me.dgvIntake3AoaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIntake3AoaBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIntake3AoaBreakpoints.TabIndex = 71
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 30
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "AOA"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'numIntake3MachBreakpoints
        '
        Me.numIntake3MachBreakpoints.Location = New System.Drawing.Point(88, 42)
        Me.numIntake3MachBreakpoints.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numIntake3MachBreakpoints.Name = "numIntake3MachBreakpoints"
        Me.numIntake3MachBreakpoints.Size = New System.Drawing.Size(18, 20)
        Me.numIntake3MachBreakpoints.TabIndex = 85
        Me.numIntake3MachBreakpoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblIntake3AoaBreakpoints
        '
        Me.lblIntake3AoaBreakpoints.Location = New System.Drawing.Point(10, 18)
        Me.lblIntake3AoaBreakpoints.Name = "lblIntake3AoaBreakpoints"
        Me.lblIntake3AoaBreakpoints.Size = New System.Drawing.Size(50, 14)
        Me.lblIntake3AoaBreakpoints.TabIndex = 81
        Me.lblIntake3AoaBreakpoints.Text = "Aoa BP"
        '
        'lblIntake3MachBreakpoints
        '
        Me.lblIntake3MachBreakpoints.Location = New System.Drawing.Point(10, 45)
        Me.lblIntake3MachBreakpoints.Name = "lblIntake3MachBreakpoints"
        Me.lblIntake3MachBreakpoints.Size = New System.Drawing.Size(50, 14)
        Me.lblIntake3MachBreakpoints.TabIndex = 84
        Me.lblIntake3MachBreakpoints.Text = "Mach BP"
        '
        'numIntake3AoaBreakpoints
        '
        Me.numIntake3AoaBreakpoints.Location = New System.Drawing.Point(88, 16)
        Me.numIntake3AoaBreakpoints.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numIntake3AoaBreakpoints.Name = "numIntake3AoaBreakpoints"
        Me.numIntake3AoaBreakpoints.Size = New System.Drawing.Size(18, 20)
        Me.numIntake3AoaBreakpoints.TabIndex = 82
        Me.numIntake3AoaBreakpoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblIntake3AoaBreakpointsVal
        '
        Me.lblIntake3AoaBreakpointsVal.Location = New System.Drawing.Point(61, 19)
        Me.lblIntake3AoaBreakpointsVal.Name = "lblIntake3AoaBreakpointsVal"
        Me.lblIntake3AoaBreakpointsVal.Size = New System.Drawing.Size(24, 14)
        Me.lblIntake3AoaBreakpointsVal.TabIndex = 83
        Me.lblIntake3AoaBreakpointsVal.Text = "0"
        Me.lblIntake3AoaBreakpointsVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpIntake1
        '
        Me.grpIntake1.Controls.Add(Me.txtIntake1)
        Me.grpIntake1.Controls.Add(Me.txtAnimIntakeRamp1Rate)
        Me.grpIntake1.Controls.Add(Me.lblAnimIntakeRamp1RateInfo)
        Me.grpIntake1.Controls.Add(Me.lblAnimIntakeRamp1Rate)
        Me.grpIntake1.Controls.Add(Me.numAnimIntakeRamp1Rate)
        Me.grpIntake1.Controls.Add(Me.lblAnimIntakeRamp1RateVal)
        Me.grpIntake1.Controls.Add(Me.dgvIntake1)
        Me.grpIntake1.Controls.Add(Me.lblIntake1AoaBreakpoints)
        Me.grpIntake1.Controls.Add(Me.dgvIntake1MachBreakpoints)
        Me.grpIntake1.Controls.Add(Me.chbUseMovingIntake1)
        Me.grpIntake1.Controls.Add(Me.numIntake1AoaBreakpoints)
        Me.grpIntake1.Controls.Add(Me.lblIntake1AoaBreakpointsVal)
        Me.grpIntake1.Controls.Add(Me.dgvIntake1AoaBreakpoints)
        Me.grpIntake1.Controls.Add(Me.lblIntake1MachBreakpoints)
        Me.grpIntake1.Controls.Add(Me.numIntake1MachBreakpoints)
        Me.grpIntake1.Controls.Add(Me.lblIntake1MachBreakpointsVal)
        Me.grpIntake1.ForeColor = System.Drawing.Color.Black
        Me.grpIntake1.Location = New System.Drawing.Point(6, 19)
        Me.grpIntake1.Name = "grpIntake1"
        Me.grpIntake1.Size = New System.Drawing.Size(527, 188)
        Me.grpIntake1.TabIndex = 89
        Me.grpIntake1.TabStop = False
        Me.grpIntake1.Text = "Intake1 (DOF 83 and 86)"
        '
        'txtIntake1
        '
        Me.txtIntake1.Location = New System.Drawing.Point(265, 15)
        Me.txtIntake1.Name = "txtIntake1"
        Me.txtIntake1.Size = New System.Drawing.Size(256, 20)
        Me.txtIntake1.TabIndex = 134
        '
        'txtAnimIntakeRamp1Rate
        '
        Me.txtAnimIntakeRamp1Rate.Location = New System.Drawing.Point(265, 41)
        Me.txtAnimIntakeRamp1Rate.Name = "txtAnimIntakeRamp1Rate"
        Me.txtAnimIntakeRamp1Rate.Size = New System.Drawing.Size(256, 20)
        Me.txtAnimIntakeRamp1Rate.TabIndex = 133
        '
        'lblAnimIntakeRamp1RateInfo
        '
        Me.lblAnimIntakeRamp1RateInfo.Location = New System.Drawing.Point(209, 45)
        Me.lblAnimIntakeRamp1RateInfo.Name = "lblAnimIntakeRamp1RateInfo"
        Me.lblAnimIntakeRamp1RateInfo.Size = New System.Drawing.Size(50, 14)
        Me.lblAnimIntakeRamp1RateInfo.TabIndex = 92
        Me.lblAnimIntakeRamp1RateInfo.Text = "deg/sec"
        '
        'lblAnimIntakeRamp1Rate
        '
        Me.lblAnimIntakeRamp1Rate.Location = New System.Drawing.Point(127, 45)
        Me.lblAnimIntakeRamp1Rate.Name = "lblAnimIntakeRamp1Rate"
        Me.lblAnimIntakeRamp1Rate.Size = New System.Drawing.Size(30, 14)
        Me.lblAnimIntakeRamp1Rate.TabIndex = 89
        Me.lblAnimIntakeRamp1Rate.Text = "Rate"
        '
        'numAnimIntakeRamp1Rate
        '
        Me.numAnimIntakeRamp1Rate.Location = New System.Drawing.Point(190, 43)
        Me.numAnimIntakeRamp1Rate.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.numAnimIntakeRamp1Rate.Name = "numAnimIntakeRamp1Rate"
        Me.numAnimIntakeRamp1Rate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimIntakeRamp1Rate.TabIndex = 90
        Me.numAnimIntakeRamp1Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimIntakeRamp1RateVal
        '
        Me.lblAnimIntakeRamp1RateVal.Location = New System.Drawing.Point(154, 45)
        Me.lblAnimIntakeRamp1RateVal.Name = "lblAnimIntakeRamp1RateVal"
        Me.lblAnimIntakeRamp1RateVal.Size = New System.Drawing.Size(34, 14)
        Me.lblAnimIntakeRamp1RateVal.TabIndex = 91
        Me.lblAnimIntakeRamp1RateVal.Text = "180.0"
        Me.lblAnimIntakeRamp1RateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dgvIntake1
        '
        Me.dgvIntake1.AllowUserToAddRows = False
        Me.dgvIntake1.AllowUserToDeleteRows = False
        Me.dgvIntake1.AllowUserToResizeColumns = False
        Me.dgvIntake1.AllowUserToResizeRows = False
        Me.dgvIntake1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvIntake1.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvIntake1.Location = New System.Drawing.Point(187, 68)
        Me.dgvIntake1.MultiSelect = False
        Me.dgvIntake1.Name = "dgvIntake1"
        Me.dgvIntake1.RowHeadersVisible = False
        Me.dgvIntake1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvIntake1.Size = New System.Drawing.Size(334, 112)
        Me.dgvIntake1.TabIndex = 88
        '
        'lblIntake1AoaBreakpoints
        '
        Me.lblIntake1AoaBreakpoints.Location = New System.Drawing.Point(10, 18)
        Me.lblIntake1AoaBreakpoints.Name = "lblIntake1AoaBreakpoints"
        Me.lblIntake1AoaBreakpoints.Size = New System.Drawing.Size(50, 14)
        Me.lblIntake1AoaBreakpoints.TabIndex = 68
        Me.lblIntake1AoaBreakpoints.Text = "Aoa BP"
        '
        'dgvIntake1MachBreakpoints
        '
        Me.dgvIntake1MachBreakpoints.AllowUserToAddRows = False
        Me.dgvIntake1MachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIntake1MachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIntake1MachBreakpoints.AllowUserToResizeRows = False
        Me.dgvIntake1MachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake1MachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvIntake1MachBreakpoints.Location = New System.Drawing.Point(97, 68)
        Me.dgvIntake1MachBreakpoints.MultiSelect = False
        Me.dgvIntake1MachBreakpoints.Name = "dgvIntake1MachBreakpoints"
        Me.dgvIntake1MachBreakpoints.RowHeadersVisible = False
        Me.dgvIntake1MachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIntake1MachBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIntake1MachBreakpoints.TabIndex = 87
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'chbUseMovingIntake1
        '
        Me.chbUseMovingIntake1.AutoSize = True
        Me.chbUseMovingIntake1.Location = New System.Drawing.Point(127, 17)
        Me.chbUseMovingIntake1.Name = "chbUseMovingIntake1"
        Me.chbUseMovingIntake1.Size = New System.Drawing.Size(112, 18)
        Me.chbUseMovingIntake1.TabIndex = 0
        Me.chbUseMovingIntake1.Text = "Use Intake Anim 1"
        Me.chbUseMovingIntake1.UseVisualStyleBackColor = True
        '
        'numIntake1AoaBreakpoints
        '
        Me.numIntake1AoaBreakpoints.Location = New System.Drawing.Point(88, 16)
        Me.numIntake1AoaBreakpoints.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numIntake1AoaBreakpoints.Name = "numIntake1AoaBreakpoints"
        Me.numIntake1AoaBreakpoints.Size = New System.Drawing.Size(18, 20)
        Me.numIntake1AoaBreakpoints.TabIndex = 69
        Me.numIntake1AoaBreakpoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblIntake1AoaBreakpointsVal
        '
        Me.lblIntake1AoaBreakpointsVal.Location = New System.Drawing.Point(61, 19)
        Me.lblIntake1AoaBreakpointsVal.Name = "lblIntake1AoaBreakpointsVal"
        Me.lblIntake1AoaBreakpointsVal.Size = New System.Drawing.Size(24, 14)
        Me.lblIntake1AoaBreakpointsVal.TabIndex = 70
        Me.lblIntake1AoaBreakpointsVal.Text = "0"
        Me.lblIntake1AoaBreakpointsVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'dgvIntake1AoaBreakpoints
        '
        Me.dgvIntake1AoaBreakpoints.AllowUserToAddRows = False
        Me.dgvIntake1AoaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIntake1AoaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIntake1AoaBreakpoints.AllowUserToResizeRows = False
        Me.dgvIntake1AoaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIntake1AoaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.dgvIntake1AoaBreakpoints.Location = New System.Drawing.Point(6, 68)
        Me.dgvIntake1AoaBreakpoints.MultiSelect = False
        Me.dgvIntake1AoaBreakpoints.Name = "dgvIntake1AoaBreakpoints"
        Me.dgvIntake1AoaBreakpoints.RowHeadersVisible = False
        Me.dgvIntake1AoaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIntake1AoaBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIntake1AoaBreakpoints.TabIndex = 71
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 30
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "AOA"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'lblIntake1MachBreakpoints
        '
        Me.lblIntake1MachBreakpoints.Location = New System.Drawing.Point(10, 45)
        Me.lblIntake1MachBreakpoints.Name = "lblIntake1MachBreakpoints"
        Me.lblIntake1MachBreakpoints.Size = New System.Drawing.Size(50, 14)
        Me.lblIntake1MachBreakpoints.TabIndex = 72
        Me.lblIntake1MachBreakpoints.Text = "Mach BP"
        '
        'numIntake1MachBreakpoints
        '
        Me.numIntake1MachBreakpoints.Location = New System.Drawing.Point(88, 42)
        Me.numIntake1MachBreakpoints.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numIntake1MachBreakpoints.Name = "numIntake1MachBreakpoints"
        Me.numIntake1MachBreakpoints.Size = New System.Drawing.Size(18, 20)
        Me.numIntake1MachBreakpoints.TabIndex = 73
        Me.numIntake1MachBreakpoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblIntake1MachBreakpointsVal
        '
        Me.lblIntake1MachBreakpointsVal.Location = New System.Drawing.Point(61, 45)
        Me.lblIntake1MachBreakpointsVal.Name = "lblIntake1MachBreakpointsVal"
        Me.lblIntake1MachBreakpointsVal.Size = New System.Drawing.Size(24, 14)
        Me.lblIntake1MachBreakpointsVal.TabIndex = 74
        Me.lblIntake1MachBreakpointsVal.Text = "0"
        Me.lblIntake1MachBreakpointsVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grpNozzle
        '
        Me.grpNozzle.Controls.Add(Me.lblNozzleMilInfo)
        Me.grpNozzle.Controls.Add(Me.grpNozzleNormalAnim)
        Me.grpNozzle.Controls.Add(Me.lblNozzleMilVal)
        Me.grpNozzle.Controls.Add(Me.txtNozzleMil)
        Me.grpNozzle.Controls.Add(Me.txtComplexnozzle)
        Me.grpNozzle.Controls.Add(Me.chbComplexnozzle)
        Me.grpNozzle.Controls.Add(Me.lblNozzleMil)
        Me.grpNozzle.Controls.Add(Me.numNozzleMil)
        Me.grpNozzle.ForeColor = System.Drawing.Color.Black
        Me.grpNozzle.Location = New System.Drawing.Point(3, 3)
        Me.grpNozzle.Name = "grpNozzle"
        Me.grpNozzle.Size = New System.Drawing.Size(382, 259)
        Me.grpNozzle.TabIndex = 127
        Me.grpNozzle.TabStop = False
        Me.grpNozzle.Text = "Normal Nozzle"
        '
        'lblNozzleMilInfo
        '
        Me.lblNozzleMilInfo.AutoSize = True
        Me.lblNozzleMilInfo.Location = New System.Drawing.Point(164, 48)
        Me.lblNozzleMilInfo.Name = "lblNozzleMilInfo"
        Me.lblNozzleMilInfo.Size = New System.Drawing.Size(17, 14)
        Me.lblNozzleMilInfo.TabIndex = 137
        Me.lblNozzleMilInfo.Text = "%"
        '
        'grpNozzleNormalAnim
        '
        Me.grpNozzleNormalAnim.Controls.Add(Me.txtAnimExhNozIdle)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozIdleInfo)
        Me.grpNozzleNormalAnim.Controls.Add(Me.numAnimExhNozIdle)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozIdleVal)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozMilInfo)
        Me.grpNozzleNormalAnim.Controls.Add(Me.numAnimExhNozMil)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozMilVal)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozRate)
        Me.grpNozzleNormalAnim.Controls.Add(Me.txtAnimExhNozMil)
        Me.grpNozzleNormalAnim.Controls.Add(Me.numAnimExhNozMax)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozABInfo)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozMax)
        Me.grpNozzleNormalAnim.Controls.Add(Me.numAnimExhNozAB)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozABMax)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozABVal)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozMaxInfo)
        Me.grpNozzleNormalAnim.Controls.Add(Me.txtAnimExhNozAB)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozAB)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozABMaxInfo)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozMaxVal)
        Me.grpNozzleNormalAnim.Controls.Add(Me.numAnimExhNozABMax)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozMil)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozABMaxVal)
        Me.grpNozzleNormalAnim.Controls.Add(Me.txtAnimExhNozMax)
        Me.grpNozzleNormalAnim.Controls.Add(Me.txtAnimExhNozABMax)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozIdle)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozRateInfo)
        Me.grpNozzleNormalAnim.Controls.Add(Me.txtAnimExhNozRate)
        Me.grpNozzleNormalAnim.Controls.Add(Me.numAnimExhNozRate)
        Me.grpNozzleNormalAnim.Controls.Add(Me.lblAnimExhNozRateVal)
        Me.grpNozzleNormalAnim.ForeColor = System.Drawing.Color.Black
        Me.grpNozzleNormalAnim.Location = New System.Drawing.Point(6, 71)
        Me.grpNozzleNormalAnim.Name = "grpNozzleNormalAnim"
        Me.grpNozzleNormalAnim.Size = New System.Drawing.Size(367, 178)
        Me.grpNozzleNormalAnim.TabIndex = 136
        Me.grpNozzleNormalAnim.TabStop = False
        Me.grpNozzleNormalAnim.Text = "Animation"
        '
        'txtAnimExhNozIdle
        '
        Me.txtAnimExhNozIdle.Location = New System.Drawing.Point(208, 19)
        Me.txtAnimExhNozIdle.Name = "txtAnimExhNozIdle"
        Me.txtAnimExhNozIdle.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimExhNozIdle.TabIndex = 104
        '
        'lblAnimExhNozIdleInfo
        '
        Me.lblAnimExhNozIdleInfo.Location = New System.Drawing.Point(158, 22)
        Me.lblAnimExhNozIdleInfo.Name = "lblAnimExhNozIdleInfo"
        Me.lblAnimExhNozIdleInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimExhNozIdleInfo.TabIndex = 101
        Me.lblAnimExhNozIdleInfo.Text = "."
        '
        'numAnimExhNozIdle
        '
        Me.numAnimExhNozIdle.Location = New System.Drawing.Point(139, 19)
        Me.numAnimExhNozIdle.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimExhNozIdle.Name = "numAnimExhNozIdle"
        Me.numAnimExhNozIdle.Size = New System.Drawing.Size(18, 20)
        Me.numAnimExhNozIdle.TabIndex = 102
        Me.numAnimExhNozIdle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimExhNozIdleVal
        '
        Me.lblAnimExhNozIdleVal.Location = New System.Drawing.Point(107, 22)
        Me.lblAnimExhNozIdleVal.Name = "lblAnimExhNozIdleVal"
        Me.lblAnimExhNozIdleVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozIdleVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAnimExhNozIdleVal.TabIndex = 103
        Me.lblAnimExhNozIdleVal.Text = "0"
        '
        'lblAnimExhNozMilInfo
        '
        Me.lblAnimExhNozMilInfo.Location = New System.Drawing.Point(158, 48)
        Me.lblAnimExhNozMilInfo.Name = "lblAnimExhNozMilInfo"
        Me.lblAnimExhNozMilInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimExhNozMilInfo.TabIndex = 106
        Me.lblAnimExhNozMilInfo.Text = "."
        '
        'numAnimExhNozMil
        '
        Me.numAnimExhNozMil.Location = New System.Drawing.Point(139, 45)
        Me.numAnimExhNozMil.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimExhNozMil.Name = "numAnimExhNozMil"
        Me.numAnimExhNozMil.Size = New System.Drawing.Size(18, 20)
        Me.numAnimExhNozMil.TabIndex = 107
        Me.numAnimExhNozMil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimExhNozMilVal
        '
        Me.lblAnimExhNozMilVal.Location = New System.Drawing.Point(107, 48)
        Me.lblAnimExhNozMilVal.Name = "lblAnimExhNozMilVal"
        Me.lblAnimExhNozMilVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozMilVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAnimExhNozMilVal.TabIndex = 108
        Me.lblAnimExhNozMilVal.Text = "0"
        '
        'lblAnimExhNozRate
        '
        Me.lblAnimExhNozRate.Location = New System.Drawing.Point(20, 151)
        Me.lblAnimExhNozRate.Name = "lblAnimExhNozRate"
        Me.lblAnimExhNozRate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozRate.Size = New System.Drawing.Size(84, 14)
        Me.lblAnimExhNozRate.TabIndex = 125
        Me.lblAnimExhNozRate.Text = "Anim Rate"
        '
        'txtAnimExhNozMil
        '
        Me.txtAnimExhNozMil.Location = New System.Drawing.Point(208, 45)
        Me.txtAnimExhNozMil.Name = "txtAnimExhNozMil"
        Me.txtAnimExhNozMil.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimExhNozMil.TabIndex = 109
        '
        'numAnimExhNozMax
        '
        Me.numAnimExhNozMax.Location = New System.Drawing.Point(139, 71)
        Me.numAnimExhNozMax.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimExhNozMax.Name = "numAnimExhNozMax"
        Me.numAnimExhNozMax.Size = New System.Drawing.Size(18, 20)
        Me.numAnimExhNozMax.TabIndex = 117
        Me.numAnimExhNozMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimExhNozABInfo
        '
        Me.lblAnimExhNozABInfo.Location = New System.Drawing.Point(158, 100)
        Me.lblAnimExhNozABInfo.Name = "lblAnimExhNozABInfo"
        Me.lblAnimExhNozABInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimExhNozABInfo.TabIndex = 111
        Me.lblAnimExhNozABInfo.Text = "."
        '
        'lblAnimExhNozMax
        '
        Me.lblAnimExhNozMax.Location = New System.Drawing.Point(20, 74)
        Me.lblAnimExhNozMax.Name = "lblAnimExhNozMax"
        Me.lblAnimExhNozMax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozMax.Size = New System.Drawing.Size(84, 14)
        Me.lblAnimExhNozMax.TabIndex = 115
        Me.lblAnimExhNozMax.Text = "Anim Max"
        '
        'numAnimExhNozAB
        '
        Me.numAnimExhNozAB.Location = New System.Drawing.Point(139, 97)
        Me.numAnimExhNozAB.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimExhNozAB.Name = "numAnimExhNozAB"
        Me.numAnimExhNozAB.Size = New System.Drawing.Size(18, 20)
        Me.numAnimExhNozAB.TabIndex = 112
        Me.numAnimExhNozAB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimExhNozABMax
        '
        Me.lblAnimExhNozABMax.Location = New System.Drawing.Point(20, 125)
        Me.lblAnimExhNozABMax.Name = "lblAnimExhNozABMax"
        Me.lblAnimExhNozABMax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozABMax.Size = New System.Drawing.Size(84, 14)
        Me.lblAnimExhNozABMax.TabIndex = 120
        Me.lblAnimExhNozABMax.Text = "Anim AB Max"
        '
        'lblAnimExhNozABVal
        '
        Me.lblAnimExhNozABVal.Location = New System.Drawing.Point(107, 100)
        Me.lblAnimExhNozABVal.Name = "lblAnimExhNozABVal"
        Me.lblAnimExhNozABVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozABVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAnimExhNozABVal.TabIndex = 113
        Me.lblAnimExhNozABVal.Text = "0"
        '
        'lblAnimExhNozMaxInfo
        '
        Me.lblAnimExhNozMaxInfo.Location = New System.Drawing.Point(158, 74)
        Me.lblAnimExhNozMaxInfo.Name = "lblAnimExhNozMaxInfo"
        Me.lblAnimExhNozMaxInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimExhNozMaxInfo.TabIndex = 116
        Me.lblAnimExhNozMaxInfo.Text = "."
        '
        'txtAnimExhNozAB
        '
        Me.txtAnimExhNozAB.Location = New System.Drawing.Point(208, 97)
        Me.txtAnimExhNozAB.Name = "txtAnimExhNozAB"
        Me.txtAnimExhNozAB.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimExhNozAB.TabIndex = 114
        '
        'lblAnimExhNozAB
        '
        Me.lblAnimExhNozAB.Location = New System.Drawing.Point(20, 99)
        Me.lblAnimExhNozAB.Name = "lblAnimExhNozAB"
        Me.lblAnimExhNozAB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozAB.Size = New System.Drawing.Size(84, 14)
        Me.lblAnimExhNozAB.TabIndex = 110
        Me.lblAnimExhNozAB.Text = "Anim AB"
        '
        'lblAnimExhNozABMaxInfo
        '
        Me.lblAnimExhNozABMaxInfo.Location = New System.Drawing.Point(158, 126)
        Me.lblAnimExhNozABMaxInfo.Name = "lblAnimExhNozABMaxInfo"
        Me.lblAnimExhNozABMaxInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimExhNozABMaxInfo.TabIndex = 121
        Me.lblAnimExhNozABMaxInfo.Text = "."
        '
        'lblAnimExhNozMaxVal
        '
        Me.lblAnimExhNozMaxVal.Location = New System.Drawing.Point(107, 74)
        Me.lblAnimExhNozMaxVal.Name = "lblAnimExhNozMaxVal"
        Me.lblAnimExhNozMaxVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozMaxVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAnimExhNozMaxVal.TabIndex = 118
        Me.lblAnimExhNozMaxVal.Text = "0"
        '
        'numAnimExhNozABMax
        '
        Me.numAnimExhNozABMax.Location = New System.Drawing.Point(139, 123)
        Me.numAnimExhNozABMax.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimExhNozABMax.Name = "numAnimExhNozABMax"
        Me.numAnimExhNozABMax.Size = New System.Drawing.Size(18, 20)
        Me.numAnimExhNozABMax.TabIndex = 122
        Me.numAnimExhNozABMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimExhNozMil
        '
        Me.lblAnimExhNozMil.Location = New System.Drawing.Point(20, 47)
        Me.lblAnimExhNozMil.Name = "lblAnimExhNozMil"
        Me.lblAnimExhNozMil.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozMil.Size = New System.Drawing.Size(84, 14)
        Me.lblAnimExhNozMil.TabIndex = 105
        Me.lblAnimExhNozMil.Text = "Anim Mil"
        '
        'lblAnimExhNozABMaxVal
        '
        Me.lblAnimExhNozABMaxVal.Location = New System.Drawing.Point(107, 126)
        Me.lblAnimExhNozABMaxVal.Name = "lblAnimExhNozABMaxVal"
        Me.lblAnimExhNozABMaxVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozABMaxVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAnimExhNozABMaxVal.TabIndex = 123
        Me.lblAnimExhNozABMaxVal.Text = "0"
        '
        'txtAnimExhNozMax
        '
        Me.txtAnimExhNozMax.Location = New System.Drawing.Point(208, 71)
        Me.txtAnimExhNozMax.Name = "txtAnimExhNozMax"
        Me.txtAnimExhNozMax.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimExhNozMax.TabIndex = 119
        '
        'txtAnimExhNozABMax
        '
        Me.txtAnimExhNozABMax.Location = New System.Drawing.Point(208, 123)
        Me.txtAnimExhNozABMax.Name = "txtAnimExhNozABMax"
        Me.txtAnimExhNozABMax.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimExhNozABMax.TabIndex = 124
        '
        'lblAnimExhNozIdle
        '
        Me.lblAnimExhNozIdle.Location = New System.Drawing.Point(20, 21)
        Me.lblAnimExhNozIdle.Name = "lblAnimExhNozIdle"
        Me.lblAnimExhNozIdle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozIdle.Size = New System.Drawing.Size(84, 14)
        Me.lblAnimExhNozIdle.TabIndex = 100
        Me.lblAnimExhNozIdle.Text = "Anim Idle"
        '
        'lblAnimExhNozRateInfo
        '
        Me.lblAnimExhNozRateInfo.Location = New System.Drawing.Point(158, 152)
        Me.lblAnimExhNozRateInfo.Name = "lblAnimExhNozRateInfo"
        Me.lblAnimExhNozRateInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAnimExhNozRateInfo.TabIndex = 126
        Me.lblAnimExhNozRateInfo.Text = "."
        '
        'txtAnimExhNozRate
        '
        Me.txtAnimExhNozRate.Location = New System.Drawing.Point(208, 149)
        Me.txtAnimExhNozRate.Name = "txtAnimExhNozRate"
        Me.txtAnimExhNozRate.Size = New System.Drawing.Size(150, 20)
        Me.txtAnimExhNozRate.TabIndex = 129
        '
        'numAnimExhNozRate
        '
        Me.numAnimExhNozRate.Location = New System.Drawing.Point(139, 149)
        Me.numAnimExhNozRate.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAnimExhNozRate.Name = "numAnimExhNozRate"
        Me.numAnimExhNozRate.Size = New System.Drawing.Size(18, 20)
        Me.numAnimExhNozRate.TabIndex = 127
        Me.numAnimExhNozRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAnimExhNozRateVal
        '
        Me.lblAnimExhNozRateVal.Location = New System.Drawing.Point(107, 152)
        Me.lblAnimExhNozRateVal.Name = "lblAnimExhNozRateVal"
        Me.lblAnimExhNozRateVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAnimExhNozRateVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAnimExhNozRateVal.TabIndex = 128
        Me.lblAnimExhNozRateVal.Text = "0"
        '
        'lblNozzleMilVal
        '
        Me.lblNozzleMilVal.Location = New System.Drawing.Point(107, 48)
        Me.lblNozzleMilVal.Name = "lblNozzleMilVal"
        Me.lblNozzleMilVal.Size = New System.Drawing.Size(34, 14)
        Me.lblNozzleMilVal.TabIndex = 135
        Me.lblNozzleMilVal.Text = "0"
        Me.lblNozzleMilVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNozzleMil
        '
        Me.txtNozzleMil.Location = New System.Drawing.Point(214, 45)
        Me.txtNozzleMil.Name = "txtNozzleMil"
        Me.txtNozzleMil.Size = New System.Drawing.Size(150, 20)
        Me.txtNozzleMil.TabIndex = 134
        '
        'txtComplexnozzle
        '
        Me.txtComplexnozzle.Location = New System.Drawing.Point(214, 20)
        Me.txtComplexnozzle.Name = "txtComplexnozzle"
        Me.txtComplexnozzle.Size = New System.Drawing.Size(150, 20)
        Me.txtComplexnozzle.TabIndex = 133
        '
        'chbComplexnozzle
        '
        Me.chbComplexnozzle.Location = New System.Drawing.Point(56, 22)
        Me.chbComplexnozzle.Name = "chbComplexnozzle"
        Me.chbComplexnozzle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbComplexnozzle.Size = New System.Drawing.Size(107, 18)
        Me.chbComplexnozzle.TabIndex = 132
        Me.chbComplexnozzle.Text = "Complex Nozzle"
        Me.chbComplexnozzle.UseVisualStyleBackColor = True
        '
        'lblNozzleMil
        '
        Me.lblNozzleMil.AutoSize = True
        Me.lblNozzleMil.Location = New System.Drawing.Point(55, 48)
        Me.lblNozzleMil.Name = "lblNozzleMil"
        Me.lblNozzleMil.Size = New System.Drawing.Size(55, 14)
        Me.lblNozzleMil.TabIndex = 130
        Me.lblNozzleMil.Text = "Nozzle Mil"
        '
        'numNozzleMil
        '
        Me.numNozzleMil.Location = New System.Drawing.Point(145, 45)
        Me.numNozzleMil.Maximum = New Decimal(New Integer() {600000, 0, 0, 0})
        Me.numNozzleMil.Name = "numNozzleMil"
        Me.numNozzleMil.Size = New System.Drawing.Size(18, 20)
        Me.numNozzleMil.TabIndex = 131
        Me.numNozzleMil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ttpNozzle
        '
        Me.ttpNozzle.IsBalloon = True
        '
        'grpVTOL
        '
        Me.grpVTOL.Controls.Add(Me.txtFlap2Nozzle)
        Me.grpVTOL.Controls.Add(Me.chbFlap2Nozzle)
        Me.grpVTOL.Controls.Add(Me.txtAFMVtolmaxExhaustangle)
        Me.grpVTOL.Controls.Add(Me.lblAFMVtolmaxExhaustangleInfo)
        Me.grpVTOL.Controls.Add(Me.txtIsVtol)
        Me.grpVTOL.Controls.Add(Me.numAFMVtolmaxExhaustangle)
        Me.grpVTOL.Controls.Add(Me.chbIsVtol)
        Me.grpVTOL.Controls.Add(Me.lblAFMVtolmaxExhaustangleVal)
        Me.grpVTOL.Controls.Add(Me.lblAFMVtolmaxExhaustangle)
        Me.grpVTOL.Controls.Add(Me.lblAFMVtolExhaustrateInfo)
        Me.grpVTOL.Controls.Add(Me.numAFMVtolExhaustrate)
        Me.grpVTOL.Controls.Add(Me.lblAFMVtolExhaustrateVal)
        Me.grpVTOL.Controls.Add(Me.lblAFMVtolExhaustrate)
        Me.grpVTOL.Controls.Add(Me.txtAFMVtolExhaustrate)
        Me.grpVTOL.ForeColor = System.Drawing.Color.Black
        Me.grpVTOL.Location = New System.Drawing.Point(3, 284)
        Me.grpVTOL.Name = "grpVTOL"
        Me.grpVTOL.Size = New System.Drawing.Size(382, 134)
        Me.grpVTOL.TabIndex = 128
        Me.grpVTOL.TabStop = False
        Me.grpVTOL.Text = "VTOL (Harrier)"
        '
        'txtFlap2Nozzle
        '
        Me.txtFlap2Nozzle.Location = New System.Drawing.Point(214, 45)
        Me.txtFlap2Nozzle.Name = "txtFlap2Nozzle"
        Me.txtFlap2Nozzle.Size = New System.Drawing.Size(150, 20)
        Me.txtFlap2Nozzle.TabIndex = 141
        '
        'chbFlap2Nozzle
        '
        Me.chbFlap2Nozzle.Location = New System.Drawing.Point(7, 47)
        Me.chbFlap2Nozzle.Name = "chbFlap2Nozzle"
        Me.chbFlap2Nozzle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbFlap2Nozzle.Size = New System.Drawing.Size(156, 18)
        Me.chbFlap2Nozzle.TabIndex = 140
        Me.chbFlap2Nozzle.Text = "Flap2Nozzle"
        Me.chbFlap2Nozzle.UseVisualStyleBackColor = True
        '
        'txtAFMVtolmaxExhaustangle
        '
        Me.txtAFMVtolmaxExhaustangle.Location = New System.Drawing.Point(214, 71)
        Me.txtAFMVtolmaxExhaustangle.Name = "txtAFMVtolmaxExhaustangle"
        Me.txtAFMVtolmaxExhaustangle.Size = New System.Drawing.Size(150, 20)
        Me.txtAFMVtolmaxExhaustangle.TabIndex = 104
        '
        'lblAFMVtolmaxExhaustangleInfo
        '
        Me.lblAFMVtolmaxExhaustangleInfo.Location = New System.Drawing.Point(164, 74)
        Me.lblAFMVtolmaxExhaustangleInfo.Name = "lblAFMVtolmaxExhaustangleInfo"
        Me.lblAFMVtolmaxExhaustangleInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAFMVtolmaxExhaustangleInfo.TabIndex = 101
        Me.lblAFMVtolmaxExhaustangleInfo.Text = "deg"
        '
        'txtIsVtol
        '
        Me.txtIsVtol.Location = New System.Drawing.Point(214, 19)
        Me.txtIsVtol.Name = "txtIsVtol"
        Me.txtIsVtol.Size = New System.Drawing.Size(150, 20)
        Me.txtIsVtol.TabIndex = 139
        '
        'numAFMVtolmaxExhaustangle
        '
        Me.numAFMVtolmaxExhaustangle.Location = New System.Drawing.Point(145, 71)
        Me.numAFMVtolmaxExhaustangle.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAFMVtolmaxExhaustangle.Name = "numAFMVtolmaxExhaustangle"
        Me.numAFMVtolmaxExhaustangle.Size = New System.Drawing.Size(18, 20)
        Me.numAFMVtolmaxExhaustangle.TabIndex = 102
        Me.numAFMVtolmaxExhaustangle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chbIsVtol
        '
        Me.chbIsVtol.Checked = True
        Me.chbIsVtol.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbIsVtol.Location = New System.Drawing.Point(56, 21)
        Me.chbIsVtol.Name = "chbIsVtol"
        Me.chbIsVtol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbIsVtol.Size = New System.Drawing.Size(107, 18)
        Me.chbIsVtol.TabIndex = 138
        Me.chbIsVtol.Text = "Is VSTOL"
        Me.chbIsVtol.UseVisualStyleBackColor = True
        '
        'lblAFMVtolmaxExhaustangleVal
        '
        Me.lblAFMVtolmaxExhaustangleVal.Location = New System.Drawing.Point(113, 74)
        Me.lblAFMVtolmaxExhaustangleVal.Name = "lblAFMVtolmaxExhaustangleVal"
        Me.lblAFMVtolmaxExhaustangleVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolmaxExhaustangleVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAFMVtolmaxExhaustangleVal.TabIndex = 103
        Me.lblAFMVtolmaxExhaustangleVal.Text = "0"
        '
        'lblAFMVtolmaxExhaustangle
        '
        Me.lblAFMVtolmaxExhaustangle.Location = New System.Drawing.Point(6, 73)
        Me.lblAFMVtolmaxExhaustangle.Name = "lblAFMVtolmaxExhaustangle"
        Me.lblAFMVtolmaxExhaustangle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolmaxExhaustangle.Size = New System.Drawing.Size(101, 14)
        Me.lblAFMVtolmaxExhaustangle.TabIndex = 100
        Me.lblAFMVtolmaxExhaustangle.Text = "Max Exhaust Angle"
        '
        'lblAFMVtolExhaustrateInfo
        '
        Me.lblAFMVtolExhaustrateInfo.Location = New System.Drawing.Point(164, 100)
        Me.lblAFMVtolExhaustrateInfo.Name = "lblAFMVtolExhaustrateInfo"
        Me.lblAFMVtolExhaustrateInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAFMVtolExhaustrateInfo.TabIndex = 106
        Me.lblAFMVtolExhaustrateInfo.Text = "."
        '
        'numAFMVtolExhaustrate
        '
        Me.numAFMVtolExhaustrate.Location = New System.Drawing.Point(145, 97)
        Me.numAFMVtolExhaustrate.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAFMVtolExhaustrate.Name = "numAFMVtolExhaustrate"
        Me.numAFMVtolExhaustrate.Size = New System.Drawing.Size(18, 20)
        Me.numAFMVtolExhaustrate.TabIndex = 107
        Me.numAFMVtolExhaustrate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAFMVtolExhaustrateVal
        '
        Me.lblAFMVtolExhaustrateVal.Location = New System.Drawing.Point(113, 100)
        Me.lblAFMVtolExhaustrateVal.Name = "lblAFMVtolExhaustrateVal"
        Me.lblAFMVtolExhaustrateVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolExhaustrateVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAFMVtolExhaustrateVal.TabIndex = 108
        Me.lblAFMVtolExhaustrateVal.Text = "0.0"
        '
        'lblAFMVtolExhaustrate
        '
        Me.lblAFMVtolExhaustrate.Location = New System.Drawing.Point(23, 99)
        Me.lblAFMVtolExhaustrate.Name = "lblAFMVtolExhaustrate"
        Me.lblAFMVtolExhaustrate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolExhaustrate.Size = New System.Drawing.Size(84, 14)
        Me.lblAFMVtolExhaustrate.TabIndex = 105
        Me.lblAFMVtolExhaustrate.Text = "Exhaust Rate"
        '
        'txtAFMVtolExhaustrate
        '
        Me.txtAFMVtolExhaustrate.Location = New System.Drawing.Point(214, 97)
        Me.txtAFMVtolExhaustrate.Name = "txtAFMVtolExhaustrate"
        Me.txtAFMVtolExhaustrate.Size = New System.Drawing.Size(150, 20)
        Me.txtAFMVtolExhaustrate.TabIndex = 109
        '
        'txtAFMVtolYawcontrol
        '
        Me.txtAFMVtolYawcontrol.Location = New System.Drawing.Point(214, 71)
        Me.txtAFMVtolYawcontrol.Name = "txtAFMVtolYawcontrol"
        Me.txtAFMVtolYawcontrol.Size = New System.Drawing.Size(150, 20)
        Me.txtAFMVtolYawcontrol.TabIndex = 124
        '
        'txtAFMVtolPitchcontrol
        '
        Me.txtAFMVtolPitchcontrol.Location = New System.Drawing.Point(214, 19)
        Me.txtAFMVtolPitchcontrol.Name = "txtAFMVtolPitchcontrol"
        Me.txtAFMVtolPitchcontrol.Size = New System.Drawing.Size(150, 20)
        Me.txtAFMVtolPitchcontrol.TabIndex = 119
        '
        'lblAFMVtolYawcontrolVal
        '
        Me.lblAFMVtolYawcontrolVal.Location = New System.Drawing.Point(113, 74)
        Me.lblAFMVtolYawcontrolVal.Name = "lblAFMVtolYawcontrolVal"
        Me.lblAFMVtolYawcontrolVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolYawcontrolVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAFMVtolYawcontrolVal.TabIndex = 123
        Me.lblAFMVtolYawcontrolVal.Text = "0.0"
        '
        'numAFMVtolYawcontrol
        '
        Me.numAFMVtolYawcontrol.Location = New System.Drawing.Point(145, 71)
        Me.numAFMVtolYawcontrol.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAFMVtolYawcontrol.Name = "numAFMVtolYawcontrol"
        Me.numAFMVtolYawcontrol.Size = New System.Drawing.Size(18, 20)
        Me.numAFMVtolYawcontrol.TabIndex = 122
        Me.numAFMVtolYawcontrol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numAFMVtolPitchcontrol
        '
        Me.numAFMVtolPitchcontrol.Location = New System.Drawing.Point(145, 19)
        Me.numAFMVtolPitchcontrol.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAFMVtolPitchcontrol.Name = "numAFMVtolPitchcontrol"
        Me.numAFMVtolPitchcontrol.Size = New System.Drawing.Size(18, 20)
        Me.numAFMVtolPitchcontrol.TabIndex = 117
        Me.numAFMVtolPitchcontrol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAFMVtolPitchcontrolVal
        '
        Me.lblAFMVtolPitchcontrolVal.Location = New System.Drawing.Point(113, 22)
        Me.lblAFMVtolPitchcontrolVal.Name = "lblAFMVtolPitchcontrolVal"
        Me.lblAFMVtolPitchcontrolVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolPitchcontrolVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAFMVtolPitchcontrolVal.TabIndex = 118
        Me.lblAFMVtolPitchcontrolVal.Text = "0.0"
        '
        'lblAFMVtolRollcontrolInfo
        '
        Me.lblAFMVtolRollcontrolInfo.Location = New System.Drawing.Point(164, 48)
        Me.lblAFMVtolRollcontrolInfo.Name = "lblAFMVtolRollcontrolInfo"
        Me.lblAFMVtolRollcontrolInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAFMVtolRollcontrolInfo.TabIndex = 111
        Me.lblAFMVtolRollcontrolInfo.Text = "."
        '
        'lblAFMVtolYawcontrolInfo
        '
        Me.lblAFMVtolYawcontrolInfo.Location = New System.Drawing.Point(164, 74)
        Me.lblAFMVtolYawcontrolInfo.Name = "lblAFMVtolYawcontrolInfo"
        Me.lblAFMVtolYawcontrolInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAFMVtolYawcontrolInfo.TabIndex = 121
        Me.lblAFMVtolYawcontrolInfo.Text = "."
        '
        'lblAFMVtolPitchcontrol
        '
        Me.lblAFMVtolPitchcontrol.Location = New System.Drawing.Point(23, 22)
        Me.lblAFMVtolPitchcontrol.Name = "lblAFMVtolPitchcontrol"
        Me.lblAFMVtolPitchcontrol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolPitchcontrol.Size = New System.Drawing.Size(84, 14)
        Me.lblAFMVtolPitchcontrol.TabIndex = 115
        Me.lblAFMVtolPitchcontrol.Text = "Pitch Control"
        '
        'lblAFMVtolRollcontrol
        '
        Me.lblAFMVtolRollcontrol.Location = New System.Drawing.Point(23, 47)
        Me.lblAFMVtolRollcontrol.Name = "lblAFMVtolRollcontrol"
        Me.lblAFMVtolRollcontrol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolRollcontrol.Size = New System.Drawing.Size(84, 14)
        Me.lblAFMVtolRollcontrol.TabIndex = 110
        Me.lblAFMVtolRollcontrol.Text = "Roll Control"
        '
        'numAFMVtolRollcontrol
        '
        Me.numAFMVtolRollcontrol.Location = New System.Drawing.Point(145, 45)
        Me.numAFMVtolRollcontrol.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.numAFMVtolRollcontrol.Name = "numAFMVtolRollcontrol"
        Me.numAFMVtolRollcontrol.Size = New System.Drawing.Size(18, 20)
        Me.numAFMVtolRollcontrol.TabIndex = 112
        Me.numAFMVtolRollcontrol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAFMVtolRollcontrol
        '
        Me.txtAFMVtolRollcontrol.Location = New System.Drawing.Point(214, 45)
        Me.txtAFMVtolRollcontrol.Name = "txtAFMVtolRollcontrol"
        Me.txtAFMVtolRollcontrol.Size = New System.Drawing.Size(150, 20)
        Me.txtAFMVtolRollcontrol.TabIndex = 114
        '
        'lblAFMVtolYawcontrol
        '
        Me.lblAFMVtolYawcontrol.Location = New System.Drawing.Point(23, 73)
        Me.lblAFMVtolYawcontrol.Name = "lblAFMVtolYawcontrol"
        Me.lblAFMVtolYawcontrol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolYawcontrol.Size = New System.Drawing.Size(84, 14)
        Me.lblAFMVtolYawcontrol.TabIndex = 120
        Me.lblAFMVtolYawcontrol.Text = "Yaw Control"
        '
        'lblAFMVtolPitchcontrolInfo
        '
        Me.lblAFMVtolPitchcontrolInfo.Location = New System.Drawing.Point(164, 22)
        Me.lblAFMVtolPitchcontrolInfo.Name = "lblAFMVtolPitchcontrolInfo"
        Me.lblAFMVtolPitchcontrolInfo.Size = New System.Drawing.Size(40, 14)
        Me.lblAFMVtolPitchcontrolInfo.TabIndex = 116
        Me.lblAFMVtolPitchcontrolInfo.Text = "."
        '
        'lblAFMVtolRollcontrolVal
        '
        Me.lblAFMVtolRollcontrolVal.Location = New System.Drawing.Point(113, 48)
        Me.lblAFMVtolRollcontrolVal.Name = "lblAFMVtolRollcontrolVal"
        Me.lblAFMVtolRollcontrolVal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAFMVtolRollcontrolVal.Size = New System.Drawing.Size(30, 13)
        Me.lblAFMVtolRollcontrolVal.TabIndex = 113
        Me.lblAFMVtolRollcontrolVal.Text = "0.0"
        '
        'grpOld
        '
        Me.grpOld.Controls.Add(Me.txtAFMVtolPitchcontrol)
        Me.grpOld.Controls.Add(Me.lblAFMVtolRollcontrolVal)
        Me.grpOld.Controls.Add(Me.lblAFMVtolPitchcontrolInfo)
        Me.grpOld.Controls.Add(Me.lblAFMVtolYawcontrol)
        Me.grpOld.Controls.Add(Me.txtAFMVtolRollcontrol)
        Me.grpOld.Controls.Add(Me.numAFMVtolRollcontrol)
        Me.grpOld.Controls.Add(Me.lblAFMVtolRollcontrol)
        Me.grpOld.Controls.Add(Me.lblAFMVtolPitchcontrol)
        Me.grpOld.Controls.Add(Me.lblAFMVtolYawcontrolInfo)
        Me.grpOld.Controls.Add(Me.lblAFMVtolRollcontrolInfo)
        Me.grpOld.Controls.Add(Me.txtAFMVtolYawcontrol)
        Me.grpOld.Controls.Add(Me.lblAFMVtolPitchcontrolVal)
        Me.grpOld.Controls.Add(Me.numAFMVtolPitchcontrol)
        Me.grpOld.Controls.Add(Me.numAFMVtolYawcontrol)
        Me.grpOld.Controls.Add(Me.lblAFMVtolYawcontrolVal)
        Me.grpOld.ForeColor = System.Drawing.Color.Black
        Me.grpOld.Location = New System.Drawing.Point(3, 500)
        Me.grpOld.Name = "grpOld"
        Me.grpOld.Size = New System.Drawing.Size(382, 100)
        Me.grpOld.TabIndex = 129
        Me.grpOld.TabStop = False
        Me.grpOld.Text = "Old"
        Me.grpOld.Visible = False
        '
        'cntNozzle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpOld)
        Me.Controls.Add(Me.grpVTOL)
        Me.Controls.Add(Me.grpNozzle)
        Me.Controls.Add(Me.grpIntakeRamp)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntNozzle"
        Me.Size = New System.Drawing.Size(1228, 670)
        Me.grpIntakeRamp.ResumeLayout(False)
        Me.grpIntake2.ResumeLayout(False)
        Me.grpIntake2.PerformLayout()
        CType(Me.numAnimIntakeRamp2Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake2MachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake2AoaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntake2AoaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntake2MachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIntake3.ResumeLayout(False)
        Me.grpIntake3.PerformLayout()
        CType(Me.numAnimIntakeRamp3Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake3MachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake3AoaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntake3MachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntake3AoaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIntake1.ResumeLayout(False)
        Me.grpIntake1.PerformLayout()
        CType(Me.numAnimIntakeRamp1Rate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake1MachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntake1AoaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIntake1AoaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntake1MachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNozzle.ResumeLayout(False)
        Me.grpNozzle.PerformLayout()
        Me.grpNozzleNormalAnim.ResumeLayout(False)
        Me.grpNozzleNormalAnim.PerformLayout()
        CType(Me.numAnimExhNozIdle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimExhNozMil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimExhNozMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimExhNozAB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimExhNozABMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAnimExhNozRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNozzleMil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpVTOL.ResumeLayout(False)
        Me.grpVTOL.PerformLayout()
        CType(Me.numAFMVtolmaxExhaustangle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAFMVtolExhaustrate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAFMVtolYawcontrol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAFMVtolPitchcontrol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAFMVtolRollcontrol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOld.ResumeLayout(False)
        Me.grpOld.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
