<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntFlaps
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
        Me.grpGeneral = New System.Windows.Forms.GroupBox()
        Me.dgvFlaps = New System.Windows.Forms.DataGridView()
        Me.clmFlapsNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmFlapSetting = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmFlapSpeed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtFlapVcasRange = New System.Windows.Forms.TextBox()
        Me.txtMaxFlapVcas = New System.Windows.Forms.TextBox()
        Me.txtFlapGearRelative = New System.Windows.Forms.TextBox()
        Me.txtFlaperons = New System.Windows.Forms.TextBox()
        Me.lblFullFlapSpeedInfo = New System.Windows.Forms.Label()
        Me.lblFullFlapSpeed = New System.Windows.Forms.Label()
        Me.lblFullFlapSpeedVal = New System.Windows.Forms.Label()
        Me.lblFlapVcasRangeInfo = New System.Windows.Forms.Label()
        Me.lblMaxFlapVcasInfo = New System.Windows.Forms.Label()
        Me.chbFlapGearRelative = New System.Windows.Forms.CheckBox()
        Me.numFlapVcasRange = New System.Windows.Forms.NumericUpDown()
        Me.lblFlapVcasRangeVal = New System.Windows.Forms.Label()
        Me.numMaxFlapVcas = New System.Windows.Forms.NumericUpDown()
        Me.lblFlapVcasRange = New System.Windows.Forms.Label()
        Me.lblMaxFlapVcasVal = New System.Windows.Forms.Label()
        Me.chbFlaperons = New System.Windows.Forms.CheckBox()
        Me.lblMaxFlapVcas = New System.Windows.Forms.Label()
        Me.grpTEF = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNoTefSound = New System.Windows.Forms.TextBox()
        Me.chbNoTefSound = New System.Windows.Forms.CheckBox()
        Me.txtTefRate = New System.Windows.Forms.TextBox()
        Me.grpTefAfm = New System.Windows.Forms.GroupBox()
        Me.txtTefAfmRollAssym = New System.Windows.Forms.TextBox()
        Me.txtTefAfmCm = New System.Windows.Forms.TextBox()
        Me.txtTefAfmCd = New System.Windows.Forms.TextBox()
        Me.txtTefAfmCl = New System.Windows.Forms.TextBox()
        Me.numTefAfmRollAssym = New System.Windows.Forms.NumericUpDown()
        Me.lblTefAfmRollAssymVal = New System.Windows.Forms.Label()
        Me.chbTefAfmRollAssym = New System.Windows.Forms.CheckBox()
        Me.chbTefAfmCl = New System.Windows.Forms.CheckBox()
        Me.numTefAfmCm = New System.Windows.Forms.NumericUpDown()
        Me.lblTefAfmClVal = New System.Windows.Forms.Label()
        Me.lblTefAfmCmVal = New System.Windows.Forms.Label()
        Me.numTefAfmCl = New System.Windows.Forms.NumericUpDown()
        Me.chbTefAfmCm = New System.Windows.Forms.CheckBox()
        Me.chbTefAfmCd = New System.Windows.Forms.CheckBox()
        Me.numTefAfmCd = New System.Windows.Forms.NumericUpDown()
        Me.lblTefAfmCdVal = New System.Windows.Forms.Label()
        Me.txtTefDrag = New System.Windows.Forms.TextBox()
        Me.txtTefLift = New System.Windows.Forms.TextBox()
        Me.txtTefType = New System.Windows.Forms.TextBox()
        Me.txtTefStages = New System.Windows.Forms.TextBox()
        Me.txtTefTakeOff = New System.Windows.Forms.TextBox()
        Me.txtTefMaxAngle = New System.Windows.Forms.TextBox()
        Me.numTefLift = New System.Windows.Forms.NumericUpDown()
        Me.lblTefLiftVal = New System.Windows.Forms.Label()
        Me.lblTefLift = New System.Windows.Forms.Label()
        Me.numTefRate = New System.Windows.Forms.NumericUpDown()
        Me.lblTefRateVal = New System.Windows.Forms.Label()
        Me.lblTefRate = New System.Windows.Forms.Label()
        Me.numTefDrag = New System.Windows.Forms.NumericUpDown()
        Me.numTefStages = New System.Windows.Forms.NumericUpDown()
        Me.lblTefStages = New System.Windows.Forms.Label()
        Me.lblTefDragVal = New System.Windows.Forms.Label()
        Me.lblTefStagesVal = New System.Windows.Forms.Label()
        Me.lblTefDrag = New System.Windows.Forms.Label()
        Me.lblTefMaxAngleInfo = New System.Windows.Forms.Label()
        Me.numTefMaxAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblTefMaxAngleVal = New System.Windows.Forms.Label()
        Me.lblTefMaxAngle = New System.Windows.Forms.Label()
        Me.lblTefTakeOffInfo = New System.Windows.Forms.Label()
        Me.numTefTakeOff = New System.Windows.Forms.NumericUpDown()
        Me.lblTefTakeOffVal = New System.Windows.Forms.Label()
        Me.lblTefTakeOff = New System.Windows.Forms.Label()
        Me.lblTefType = New System.Windows.Forms.Label()
        Me.cboTefType = New System.Windows.Forms.ComboBox()
        Me.grpLEF = New System.Windows.Forms.GroupBox()
        Me.lblLefRateInfo = New System.Windows.Forms.Label()
        Me.txtLefRate = New System.Windows.Forms.TextBox()
        Me.txtLefDrag = New System.Windows.Forms.TextBox()
        Me.txtLefMaxMach = New System.Windows.Forms.TextBox()
        Me.txtLefMaxAngle = New System.Windows.Forms.TextBox()
        Me.txtLefGround = New System.Windows.Forms.TextBox()
        Me.txtLefStages = New System.Windows.Forms.TextBox()
        Me.txtLefType = New System.Windows.Forms.TextBox()
        Me.numLefRate = New System.Windows.Forms.NumericUpDown()
        Me.lblLefRateVal = New System.Windows.Forms.Label()
        Me.lblLefRate = New System.Windows.Forms.Label()
        Me.numLefDrag = New System.Windows.Forms.NumericUpDown()
        Me.numLefStages = New System.Windows.Forms.NumericUpDown()
        Me.lblLefStages = New System.Windows.Forms.Label()
        Me.lblLefDragVal = New System.Windows.Forms.Label()
        Me.lblLefStagesVal = New System.Windows.Forms.Label()
        Me.lblLefDrag = New System.Windows.Forms.Label()
        Me.lblLefMaxMachInfo = New System.Windows.Forms.Label()
        Me.numLefMaxMach = New System.Windows.Forms.NumericUpDown()
        Me.lblLefMaxMachVal = New System.Windows.Forms.Label()
        Me.lblLefMaxMach = New System.Windows.Forms.Label()
        Me.lblLefMaxAngleInfo = New System.Windows.Forms.Label()
        Me.numLefMaxAngle = New System.Windows.Forms.NumericUpDown()
        Me.lblLefMaxAngleVal = New System.Windows.Forms.Label()
        Me.lblLefMaxAngle = New System.Windows.Forms.Label()
        Me.lblLefGroundInfo = New System.Windows.Forms.Label()
        Me.numLefGround = New System.Windows.Forms.NumericUpDown()
        Me.lblLefGroundVal = New System.Windows.Forms.Label()
        Me.lblLefGround = New System.Windows.Forms.Label()
        Me.lblLefType = New System.Windows.Forms.Label()
        Me.cboLefType = New System.Windows.Forms.ComboBox()
        Me.ttpFlaps = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpGeneral.SuspendLayout()
        CType(Me.dgvFlaps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlapVcasRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxFlapVcas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTEF.SuspendLayout()
        Me.grpTefAfm.SuspendLayout()
        CType(Me.numTefAfmRollAssym, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefAfmCm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefAfmCl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefAfmCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefLift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefDrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefStages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefMaxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTefTakeOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLEF.SuspendLayout()
        CType(Me.numLefRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLefDrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLefStages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLefMaxMach, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLefMaxAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLefGround, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpGeneral
        '
        Me.grpGeneral.Controls.Add(Me.dgvFlaps)
        Me.grpGeneral.Controls.Add(Me.txtFlapVcasRange)
        Me.grpGeneral.Controls.Add(Me.txtMaxFlapVcas)
        Me.grpGeneral.Controls.Add(Me.txtFlapGearRelative)
        Me.grpGeneral.Controls.Add(Me.txtFlaperons)
        Me.grpGeneral.Controls.Add(Me.lblFullFlapSpeedInfo)
        Me.grpGeneral.Controls.Add(Me.lblFullFlapSpeed)
        Me.grpGeneral.Controls.Add(Me.lblFullFlapSpeedVal)
        Me.grpGeneral.Controls.Add(Me.lblFlapVcasRangeInfo)
        Me.grpGeneral.Controls.Add(Me.lblMaxFlapVcasInfo)
        Me.grpGeneral.Controls.Add(Me.chbFlapGearRelative)
        Me.grpGeneral.Controls.Add(Me.numFlapVcasRange)
        Me.grpGeneral.Controls.Add(Me.lblFlapVcasRangeVal)
        Me.grpGeneral.Controls.Add(Me.numMaxFlapVcas)
        Me.grpGeneral.Controls.Add(Me.lblFlapVcasRange)
        Me.grpGeneral.Controls.Add(Me.lblMaxFlapVcasVal)
        Me.grpGeneral.Controls.Add(Me.chbFlaperons)
        Me.grpGeneral.Controls.Add(Me.lblMaxFlapVcas)
        Me.grpGeneral.ForeColor = System.Drawing.Color.Black
        Me.grpGeneral.Location = New System.Drawing.Point(3, 3)
        Me.grpGeneral.Name = "grpGeneral"
        Me.grpGeneral.Size = New System.Drawing.Size(380, 386)
        Me.grpGeneral.TabIndex = 83
        Me.grpGeneral.TabStop = False
        Me.grpGeneral.Text = "Flaps General"
        '
        'dgvFlaps
        '
        Me.dgvFlaps.AllowUserToAddRows = False
        Me.dgvFlaps.AllowUserToDeleteRows = False
        Me.dgvFlaps.AllowUserToResizeColumns = False
        Me.dgvFlaps.AllowUserToResizeRows = False
        Me.dgvFlaps.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFlaps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmFlapsNr, Me.clmFlapSetting, Me.clmFlapSpeed})
        Me.dgvFlaps.Location = New System.Drawing.Point(19, 125)
        Me.dgvFlaps.Name = "dgvFlaps"
        Me.dgvFlaps.RowHeadersVisible = False
        Me.dgvFlaps.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvFlaps.Size = New System.Drawing.Size(134, 255)
        Me.dgvFlaps.TabIndex = 105
        '
        'clmFlapsNr
        '
        Me.clmFlapsNr.HeaderText = "Nr"
        Me.clmFlapsNr.Name = "clmFlapsNr"
        Me.clmFlapsNr.Width = 30
        '
        'clmFlapSetting
        '
        Me.clmFlapSetting.HeaderText = "Flaps"
        Me.clmFlapSetting.Name = "clmFlapSetting"
        Me.clmFlapSetting.Width = 40
        '
        'clmFlapSpeed
        '
        Me.clmFlapSpeed.HeaderText = "Speed"
        Me.clmFlapSpeed.Name = "clmFlapSpeed"
        Me.clmFlapSpeed.Width = 50
        '
        'txtFlapVcasRange
        '
        Me.txtFlapVcasRange.Location = New System.Drawing.Point(224, 99)
        Me.txtFlapVcasRange.Name = "txtFlapVcasRange"
        Me.txtFlapVcasRange.Size = New System.Drawing.Size(150, 20)
        Me.txtFlapVcasRange.TabIndex = 104
        '
        'txtMaxFlapVcas
        '
        Me.txtMaxFlapVcas.Location = New System.Drawing.Point(224, 73)
        Me.txtMaxFlapVcas.Name = "txtMaxFlapVcas"
        Me.txtMaxFlapVcas.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxFlapVcas.TabIndex = 103
        '
        'txtFlapGearRelative
        '
        Me.txtFlapGearRelative.Location = New System.Drawing.Point(224, 47)
        Me.txtFlapGearRelative.Name = "txtFlapGearRelative"
        Me.txtFlapGearRelative.Size = New System.Drawing.Size(150, 20)
        Me.txtFlapGearRelative.TabIndex = 102
        '
        'txtFlaperons
        '
        Me.txtFlaperons.Location = New System.Drawing.Point(224, 21)
        Me.txtFlaperons.Name = "txtFlaperons"
        Me.txtFlaperons.Size = New System.Drawing.Size(150, 20)
        Me.txtFlaperons.TabIndex = 101
        '
        'lblFullFlapSpeedInfo
        '
        Me.lblFullFlapSpeedInfo.AutoSize = True
        Me.lblFullFlapSpeedInfo.Location = New System.Drawing.Point(353, 137)
        Me.lblFullFlapSpeedInfo.Name = "lblFullFlapSpeedInfo"
        Me.lblFullFlapSpeedInfo.Size = New System.Drawing.Size(21, 14)
        Me.lblFullFlapSpeedInfo.TabIndex = 100
        Me.lblFullFlapSpeedInfo.Text = "kts"
        Me.lblFullFlapSpeedInfo.Visible = False
        '
        'lblFullFlapSpeed
        '
        Me.lblFullFlapSpeed.AutoSize = True
        Me.lblFullFlapSpeed.Location = New System.Drawing.Point(211, 137)
        Me.lblFullFlapSpeed.Name = "lblFullFlapSpeed"
        Me.lblFullFlapSpeed.Size = New System.Drawing.Size(80, 14)
        Me.lblFullFlapSpeed.TabIndex = 99
        Me.lblFullFlapSpeed.Text = "Full Flap Speed"
        Me.lblFullFlapSpeed.Visible = False
        '
        'lblFullFlapSpeedVal
        '
        Me.lblFullFlapSpeedVal.Location = New System.Drawing.Point(297, 137)
        Me.lblFullFlapSpeedVal.Name = "lblFullFlapSpeedVal"
        Me.lblFullFlapSpeedVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFullFlapSpeedVal.Size = New System.Drawing.Size(35, 14)
        Me.lblFullFlapSpeedVal.TabIndex = 81
        Me.lblFullFlapSpeedVal.Text = "0"
        Me.lblFullFlapSpeedVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblFullFlapSpeedVal.Visible = False
        '
        'lblFlapVcasRangeInfo
        '
        Me.lblFlapVcasRangeInfo.AutoSize = True
        Me.lblFlapVcasRangeInfo.Location = New System.Drawing.Point(156, 102)
        Me.lblFlapVcasRangeInfo.Name = "lblFlapVcasRangeInfo"
        Me.lblFlapVcasRangeInfo.Size = New System.Drawing.Size(21, 14)
        Me.lblFlapVcasRangeInfo.TabIndex = 97
        Me.lblFlapVcasRangeInfo.Text = "kts"
        '
        'lblMaxFlapVcasInfo
        '
        Me.lblMaxFlapVcasInfo.AutoSize = True
        Me.lblMaxFlapVcasInfo.Location = New System.Drawing.Point(156, 76)
        Me.lblMaxFlapVcasInfo.Name = "lblMaxFlapVcasInfo"
        Me.lblMaxFlapVcasInfo.Size = New System.Drawing.Size(21, 14)
        Me.lblMaxFlapVcasInfo.TabIndex = 93
        Me.lblMaxFlapVcasInfo.Text = "kts"
        '
        'chbFlapGearRelative
        '
        Me.chbFlapGearRelative.Location = New System.Drawing.Point(14, 49)
        Me.chbFlapGearRelative.Name = "chbFlapGearRelative"
        Me.chbFlapGearRelative.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbFlapGearRelative.Size = New System.Drawing.Size(139, 18)
        Me.chbFlapGearRelative.TabIndex = 84
        Me.chbFlapGearRelative.Text = "Only when gear down"
        Me.chbFlapGearRelative.UseVisualStyleBackColor = True
        '
        'numFlapVcasRange
        '
        Me.numFlapVcasRange.Location = New System.Drawing.Point(136, 99)
        Me.numFlapVcasRange.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numFlapVcasRange.Minimum = New Decimal(New Integer() {3600, 0, 0, -2147483648})
        Me.numFlapVcasRange.Name = "numFlapVcasRange"
        Me.numFlapVcasRange.Size = New System.Drawing.Size(18, 20)
        Me.numFlapVcasRange.TabIndex = 96
        Me.numFlapVcasRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFlapVcasRangeVal
        '
        Me.lblFlapVcasRangeVal.Location = New System.Drawing.Point(100, 102)
        Me.lblFlapVcasRangeVal.Name = "lblFlapVcasRangeVal"
        Me.lblFlapVcasRangeVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFlapVcasRangeVal.Size = New System.Drawing.Size(35, 14)
        Me.lblFlapVcasRangeVal.TabIndex = 95
        Me.lblFlapVcasRangeVal.Text = "0"
        Me.lblFlapVcasRangeVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numMaxFlapVcas
        '
        Me.numMaxFlapVcas.Location = New System.Drawing.Point(136, 73)
        Me.numMaxFlapVcas.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numMaxFlapVcas.Minimum = New Decimal(New Integer() {3600, 0, 0, -2147483648})
        Me.numMaxFlapVcas.Name = "numMaxFlapVcas"
        Me.numMaxFlapVcas.Size = New System.Drawing.Size(18, 20)
        Me.numMaxFlapVcas.TabIndex = 92
        Me.numMaxFlapVcas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFlapVcasRange
        '
        Me.lblFlapVcasRange.AutoSize = True
        Me.lblFlapVcasRange.Location = New System.Drawing.Point(14, 103)
        Me.lblFlapVcasRange.Name = "lblFlapVcasRange"
        Me.lblFlapVcasRange.Size = New System.Drawing.Size(61, 14)
        Me.lblFlapVcasRange.TabIndex = 94
        Me.lblFlapVcasRange.Text = "Flap Range"
        '
        'lblMaxFlapVcasVal
        '
        Me.lblMaxFlapVcasVal.Location = New System.Drawing.Point(100, 76)
        Me.lblMaxFlapVcasVal.Name = "lblMaxFlapVcasVal"
        Me.lblMaxFlapVcasVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaxFlapVcasVal.Size = New System.Drawing.Size(35, 14)
        Me.lblMaxFlapVcasVal.TabIndex = 91
        Me.lblMaxFlapVcasVal.Text = "0"
        Me.lblMaxFlapVcasVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chbFlaperons
        '
        Me.chbFlaperons.Location = New System.Drawing.Point(57, 22)
        Me.chbFlaperons.Name = "chbFlaperons"
        Me.chbFlaperons.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbFlaperons.Size = New System.Drawing.Size(96, 18)
        Me.chbFlaperons.TabIndex = 83
        Me.chbFlaperons.Text = "Has Flaperons"
        Me.chbFlaperons.UseVisualStyleBackColor = True
        '
        'lblMaxFlapVcas
        '
        Me.lblMaxFlapVcas.AutoSize = True
        Me.lblMaxFlapVcas.Location = New System.Drawing.Point(14, 77)
        Me.lblMaxFlapVcas.Name = "lblMaxFlapVcas"
        Me.lblMaxFlapVcas.Size = New System.Drawing.Size(56, 14)
        Me.lblMaxFlapVcas.TabIndex = 90
        Me.lblMaxFlapVcas.Text = "Max Vcas"
        '
        'grpTEF
        '
        Me.grpTEF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grpTEF.Controls.Add(Me.Label1)
        Me.grpTEF.Controls.Add(Me.txtNoTefSound)
        Me.grpTEF.Controls.Add(Me.chbNoTefSound)
        Me.grpTEF.Controls.Add(Me.txtTefRate)
        Me.grpTEF.Controls.Add(Me.grpTefAfm)
        Me.grpTEF.Controls.Add(Me.txtTefDrag)
        Me.grpTEF.Controls.Add(Me.txtTefLift)
        Me.grpTEF.Controls.Add(Me.txtTefType)
        Me.grpTEF.Controls.Add(Me.txtTefStages)
        Me.grpTEF.Controls.Add(Me.txtTefTakeOff)
        Me.grpTEF.Controls.Add(Me.txtTefMaxAngle)
        Me.grpTEF.Controls.Add(Me.numTefLift)
        Me.grpTEF.Controls.Add(Me.lblTefLiftVal)
        Me.grpTEF.Controls.Add(Me.lblTefLift)
        Me.grpTEF.Controls.Add(Me.numTefRate)
        Me.grpTEF.Controls.Add(Me.lblTefRateVal)
        Me.grpTEF.Controls.Add(Me.lblTefRate)
        Me.grpTEF.Controls.Add(Me.numTefDrag)
        Me.grpTEF.Controls.Add(Me.numTefStages)
        Me.grpTEF.Controls.Add(Me.lblTefStages)
        Me.grpTEF.Controls.Add(Me.lblTefDragVal)
        Me.grpTEF.Controls.Add(Me.lblTefStagesVal)
        Me.grpTEF.Controls.Add(Me.lblTefDrag)
        Me.grpTEF.Controls.Add(Me.lblTefMaxAngleInfo)
        Me.grpTEF.Controls.Add(Me.numTefMaxAngle)
        Me.grpTEF.Controls.Add(Me.lblTefMaxAngleVal)
        Me.grpTEF.Controls.Add(Me.lblTefMaxAngle)
        Me.grpTEF.Controls.Add(Me.lblTefTakeOffInfo)
        Me.grpTEF.Controls.Add(Me.numTefTakeOff)
        Me.grpTEF.Controls.Add(Me.lblTefTakeOffVal)
        Me.grpTEF.Controls.Add(Me.lblTefTakeOff)
        Me.grpTEF.Controls.Add(Me.lblTefType)
        Me.grpTEF.Controls.Add(Me.cboTefType)
        Me.grpTEF.ForeColor = System.Drawing.Color.Black
        Me.grpTEF.Location = New System.Drawing.Point(799, 3)
        Me.grpTEF.Name = "grpTEF"
        Me.grpTEF.Size = New System.Drawing.Size(380, 386)
        Me.grpTEF.TabIndex = 82
        Me.grpTEF.TabStop = False
        Me.grpTEF.Text = "Trailing Edge (Flaps)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(173, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 14)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "deg/sec"
        '
        'txtNoTefSound
        '
        Me.txtNoTefSound.Location = New System.Drawing.Point(224, 213)
        Me.txtNoTefSound.Name = "txtNoTefSound"
        Me.txtNoTefSound.Size = New System.Drawing.Size(150, 20)
        Me.txtNoTefSound.TabIndex = 101
        '
        'chbNoTefSound
        '
        Me.chbNoTefSound.Location = New System.Drawing.Point(61, 215)
        Me.chbNoTefSound.Name = "chbNoTefSound"
        Me.chbNoTefSound.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbNoTefSound.Size = New System.Drawing.Size(108, 18)
        Me.chbNoTefSound.TabIndex = 106
        Me.chbNoTefSound.Text = "No Flap Sound"
        Me.chbNoTefSound.UseVisualStyleBackColor = True
        '
        'txtTefRate
        '
        Me.txtTefRate.Location = New System.Drawing.Point(224, 187)
        Me.txtTefRate.Name = "txtTefRate"
        Me.txtTefRate.Size = New System.Drawing.Size(150, 20)
        Me.txtTefRate.TabIndex = 96
        '
        'grpTefAfm
        '
        Me.grpTefAfm.Controls.Add(Me.txtTefAfmRollAssym)
        Me.grpTefAfm.Controls.Add(Me.txtTefAfmCm)
        Me.grpTefAfm.Controls.Add(Me.txtTefAfmCd)
        Me.grpTefAfm.Controls.Add(Me.txtTefAfmCl)
        Me.grpTefAfm.Controls.Add(Me.numTefAfmRollAssym)
        Me.grpTefAfm.Controls.Add(Me.lblTefAfmRollAssymVal)
        Me.grpTefAfm.Controls.Add(Me.chbTefAfmRollAssym)
        Me.grpTefAfm.Controls.Add(Me.chbTefAfmCl)
        Me.grpTefAfm.Controls.Add(Me.numTefAfmCm)
        Me.grpTefAfm.Controls.Add(Me.lblTefAfmClVal)
        Me.grpTefAfm.Controls.Add(Me.lblTefAfmCmVal)
        Me.grpTefAfm.Controls.Add(Me.numTefAfmCl)
        Me.grpTefAfm.Controls.Add(Me.chbTefAfmCm)
        Me.grpTefAfm.Controls.Add(Me.chbTefAfmCd)
        Me.grpTefAfm.Controls.Add(Me.numTefAfmCd)
        Me.grpTefAfm.Controls.Add(Me.lblTefAfmCdVal)
        Me.grpTefAfm.ForeColor = System.Drawing.Color.Black
        Me.grpTefAfm.Location = New System.Drawing.Point(9, 250)
        Me.grpTefAfm.Name = "grpTefAfm"
        Me.grpTefAfm.Size = New System.Drawing.Size(365, 130)
        Me.grpTefAfm.TabIndex = 89
        Me.grpTefAfm.TabStop = False
        Me.grpTefAfm.Text = "Advanced Flight Model"
        '
        'txtTefAfmRollAssym
        '
        Me.txtTefAfmRollAssym.Location = New System.Drawing.Point(209, 95)
        Me.txtTefAfmRollAssym.Name = "txtTefAfmRollAssym"
        Me.txtTefAfmRollAssym.Size = New System.Drawing.Size(150, 20)
        Me.txtTefAfmRollAssym.TabIndex = 100
        '
        'txtTefAfmCm
        '
        Me.txtTefAfmCm.Location = New System.Drawing.Point(209, 69)
        Me.txtTefAfmCm.Name = "txtTefAfmCm"
        Me.txtTefAfmCm.Size = New System.Drawing.Size(150, 20)
        Me.txtTefAfmCm.TabIndex = 99
        '
        'txtTefAfmCd
        '
        Me.txtTefAfmCd.Location = New System.Drawing.Point(209, 44)
        Me.txtTefAfmCd.Name = "txtTefAfmCd"
        Me.txtTefAfmCd.Size = New System.Drawing.Size(150, 20)
        Me.txtTefAfmCd.TabIndex = 98
        '
        'txtTefAfmCl
        '
        Me.txtTefAfmCl.Location = New System.Drawing.Point(209, 18)
        Me.txtTefAfmCl.Name = "txtTefAfmCl"
        Me.txtTefAfmCl.Size = New System.Drawing.Size(150, 20)
        Me.txtTefAfmCl.TabIndex = 97
        '
        'numTefAfmRollAssym
        '
        Me.numTefAfmRollAssym.Location = New System.Drawing.Point(166, 96)
        Me.numTefAfmRollAssym.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numTefAfmRollAssym.Name = "numTefAfmRollAssym"
        Me.numTefAfmRollAssym.Size = New System.Drawing.Size(18, 20)
        Me.numTefAfmRollAssym.TabIndex = 90
        Me.numTefAfmRollAssym.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefAfmRollAssymVal
        '
        Me.lblTefAfmRollAssymVal.Location = New System.Drawing.Point(130, 99)
        Me.lblTefAfmRollAssymVal.Name = "lblTefAfmRollAssymVal"
        Me.lblTefAfmRollAssymVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefAfmRollAssymVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefAfmRollAssymVal.TabIndex = 89
        Me.lblTefAfmRollAssymVal.Text = "0.0"
        Me.lblTefAfmRollAssymVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chbTefAfmRollAssym
        '
        Me.chbTefAfmRollAssym.AutoSize = True
        Me.chbTefAfmRollAssym.Location = New System.Drawing.Point(12, 97)
        Me.chbTefAfmRollAssym.Name = "chbTefAfmRollAssym"
        Me.chbTefAfmRollAssym.Size = New System.Drawing.Size(110, 17)
        Me.chbTefAfmRollAssym.TabIndex = 91
        Me.chbTefAfmRollAssym.Text = "Roll Assym Factor"
        Me.chbTefAfmRollAssym.UseVisualStyleBackColor = True
        '
        'chbTefAfmCl
        '
        Me.chbTefAfmCl.AutoSize = True
        Me.chbTefAfmCl.Location = New System.Drawing.Point(12, 19)
        Me.chbTefAfmCl.Name = "chbTefAfmCl"
        Me.chbTefAfmCl.Size = New System.Drawing.Size(73, 17)
        Me.chbTefAfmCl.TabIndex = 82
        Me.chbTefAfmCl.Text = "Lift Factor"
        Me.chbTefAfmCl.UseVisualStyleBackColor = True
        '
        'numTefAfmCm
        '
        Me.numTefAfmCm.Location = New System.Drawing.Point(166, 70)
        Me.numTefAfmCm.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numTefAfmCm.Name = "numTefAfmCm"
        Me.numTefAfmCm.Size = New System.Drawing.Size(18, 20)
        Me.numTefAfmCm.TabIndex = 87
        Me.numTefAfmCm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefAfmClVal
        '
        Me.lblTefAfmClVal.Location = New System.Drawing.Point(130, 21)
        Me.lblTefAfmClVal.Name = "lblTefAfmClVal"
        Me.lblTefAfmClVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefAfmClVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefAfmClVal.TabIndex = 67
        Me.lblTefAfmClVal.Text = "0.0"
        Me.lblTefAfmClVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTefAfmCmVal
        '
        Me.lblTefAfmCmVal.Location = New System.Drawing.Point(130, 73)
        Me.lblTefAfmCmVal.Name = "lblTefAfmCmVal"
        Me.lblTefAfmCmVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefAfmCmVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefAfmCmVal.TabIndex = 86
        Me.lblTefAfmCmVal.Text = "0.0"
        Me.lblTefAfmCmVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numTefAfmCl
        '
        Me.numTefAfmCl.Location = New System.Drawing.Point(166, 18)
        Me.numTefAfmCl.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numTefAfmCl.Name = "numTefAfmCl"
        Me.numTefAfmCl.Size = New System.Drawing.Size(18, 20)
        Me.numTefAfmCl.TabIndex = 68
        Me.numTefAfmCl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chbTefAfmCm
        '
        Me.chbTefAfmCm.AutoSize = True
        Me.chbTefAfmCm.Location = New System.Drawing.Point(12, 71)
        Me.chbTefAfmCm.Name = "chbTefAfmCm"
        Me.chbTefAfmCm.Size = New System.Drawing.Size(97, 17)
        Me.chbTefAfmCm.TabIndex = 88
        Me.chbTefAfmCm.Text = "Moment Factor"
        Me.chbTefAfmCm.UseVisualStyleBackColor = True
        '
        'chbTefAfmCd
        '
        Me.chbTefAfmCd.AutoSize = True
        Me.chbTefAfmCd.Location = New System.Drawing.Point(12, 45)
        Me.chbTefAfmCd.Name = "chbTefAfmCd"
        Me.chbTefAfmCd.Size = New System.Drawing.Size(82, 17)
        Me.chbTefAfmCd.TabIndex = 85
        Me.chbTefAfmCd.Text = "Drag Factor"
        Me.chbTefAfmCd.UseVisualStyleBackColor = True
        '
        'numTefAfmCd
        '
        Me.numTefAfmCd.Location = New System.Drawing.Point(166, 44)
        Me.numTefAfmCd.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numTefAfmCd.Name = "numTefAfmCd"
        Me.numTefAfmCd.Size = New System.Drawing.Size(18, 20)
        Me.numTefAfmCd.TabIndex = 84
        Me.numTefAfmCd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefAfmCdVal
        '
        Me.lblTefAfmCdVal.Location = New System.Drawing.Point(130, 47)
        Me.lblTefAfmCdVal.Name = "lblTefAfmCdVal"
        Me.lblTefAfmCdVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefAfmCdVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefAfmCdVal.TabIndex = 83
        Me.lblTefAfmCdVal.Text = "0.0"
        Me.lblTefAfmCdVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTefDrag
        '
        Me.txtTefDrag.Location = New System.Drawing.Point(224, 161)
        Me.txtTefDrag.Name = "txtTefDrag"
        Me.txtTefDrag.Size = New System.Drawing.Size(150, 20)
        Me.txtTefDrag.TabIndex = 95
        '
        'txtTefLift
        '
        Me.txtTefLift.Location = New System.Drawing.Point(224, 135)
        Me.txtTefLift.Name = "txtTefLift"
        Me.txtTefLift.Size = New System.Drawing.Size(150, 20)
        Me.txtTefLift.TabIndex = 94
        '
        'txtTefType
        '
        Me.txtTefType.Location = New System.Drawing.Point(224, 19)
        Me.txtTefType.Name = "txtTefType"
        Me.txtTefType.Size = New System.Drawing.Size(150, 20)
        Me.txtTefType.TabIndex = 93
        '
        'txtTefStages
        '
        Me.txtTefStages.Location = New System.Drawing.Point(224, 53)
        Me.txtTefStages.Name = "txtTefStages"
        Me.txtTefStages.Size = New System.Drawing.Size(150, 20)
        Me.txtTefStages.TabIndex = 92
        '
        'txtTefTakeOff
        '
        Me.txtTefTakeOff.Location = New System.Drawing.Point(224, 79)
        Me.txtTefTakeOff.Name = "txtTefTakeOff"
        Me.txtTefTakeOff.Size = New System.Drawing.Size(150, 20)
        Me.txtTefTakeOff.TabIndex = 91
        '
        'txtTefMaxAngle
        '
        Me.txtTefMaxAngle.Location = New System.Drawing.Point(224, 106)
        Me.txtTefMaxAngle.Name = "txtTefMaxAngle"
        Me.txtTefMaxAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtTefMaxAngle.TabIndex = 90
        '
        'numTefLift
        '
        Me.numTefLift.Location = New System.Drawing.Point(153, 135)
        Me.numTefLift.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.numTefLift.Name = "numTefLift"
        Me.numTefLift.Size = New System.Drawing.Size(18, 20)
        Me.numTefLift.TabIndex = 81
        Me.numTefLift.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefLiftVal
        '
        Me.lblTefLiftVal.Location = New System.Drawing.Point(117, 138)
        Me.lblTefLiftVal.Name = "lblTefLiftVal"
        Me.lblTefLiftVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefLiftVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefLiftVal.TabIndex = 80
        Me.lblTefLiftVal.Text = "0.0"
        Me.lblTefLiftVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTefLift
        '
        Me.lblTefLift.AutoSize = True
        Me.lblTefLift.Location = New System.Drawing.Point(57, 138)
        Me.lblTefLift.Name = "lblTefLift"
        Me.lblTefLift.Size = New System.Drawing.Size(56, 14)
        Me.lblTefLift.TabIndex = 79
        Me.lblTefLift.Text = "Lift Factor"
        '
        'numTefRate
        '
        Me.numTefRate.Location = New System.Drawing.Point(153, 187)
        Me.numTefRate.Name = "numTefRate"
        Me.numTefRate.Size = New System.Drawing.Size(18, 20)
        Me.numTefRate.TabIndex = 78
        Me.numTefRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefRateVal
        '
        Me.lblTefRateVal.Location = New System.Drawing.Point(117, 190)
        Me.lblTefRateVal.Name = "lblTefRateVal"
        Me.lblTefRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefRateVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefRateVal.TabIndex = 77
        Me.lblTefRateVal.Text = "0"
        Me.lblTefRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTefRate
        '
        Me.lblTefRate.AutoSize = True
        Me.lblTefRate.Location = New System.Drawing.Point(92, 190)
        Me.lblTefRate.Name = "lblTefRate"
        Me.lblTefRate.Size = New System.Drawing.Size(29, 14)
        Me.lblTefRate.TabIndex = 76
        Me.lblTefRate.Text = "Rate"
        '
        'numTefDrag
        '
        Me.numTefDrag.Location = New System.Drawing.Point(153, 161)
        Me.numTefDrag.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numTefDrag.Name = "numTefDrag"
        Me.numTefDrag.Size = New System.Drawing.Size(18, 20)
        Me.numTefDrag.TabIndex = 75
        Me.numTefDrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numTefStages
        '
        Me.numTefStages.Location = New System.Drawing.Point(153, 54)
        Me.numTefStages.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numTefStages.Name = "numTefStages"
        Me.numTefStages.Size = New System.Drawing.Size(18, 20)
        Me.numTefStages.TabIndex = 72
        Me.numTefStages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefStages
        '
        Me.lblTefStages.AutoSize = True
        Me.lblTefStages.Location = New System.Drawing.Point(66, 57)
        Me.lblTefStages.Name = "lblTefStages"
        Me.lblTefStages.Size = New System.Drawing.Size(55, 14)
        Me.lblTefStages.TabIndex = 70
        Me.lblTefStages.Text = "Nr Stages"
        '
        'lblTefDragVal
        '
        Me.lblTefDragVal.Location = New System.Drawing.Point(117, 164)
        Me.lblTefDragVal.Name = "lblTefDragVal"
        Me.lblTefDragVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefDragVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefDragVal.TabIndex = 74
        Me.lblTefDragVal.Text = "0.0"
        Me.lblTefDragVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTefStagesVal
        '
        Me.lblTefStagesVal.Location = New System.Drawing.Point(117, 57)
        Me.lblTefStagesVal.Name = "lblTefStagesVal"
        Me.lblTefStagesVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefStagesVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefStagesVal.TabIndex = 71
        Me.lblTefStagesVal.Text = "0"
        Me.lblTefStagesVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTefDrag
        '
        Me.lblTefDrag.AutoSize = True
        Me.lblTefDrag.Location = New System.Drawing.Point(57, 164)
        Me.lblTefDrag.Name = "lblTefDrag"
        Me.lblTefDrag.Size = New System.Drawing.Size(64, 14)
        Me.lblTefDrag.TabIndex = 73
        Me.lblTefDrag.Text = "Drag Factor"
        '
        'lblTefMaxAngleInfo
        '
        Me.lblTefMaxAngleInfo.AutoSize = True
        Me.lblTefMaxAngleInfo.Location = New System.Drawing.Point(173, 109)
        Me.lblTefMaxAngleInfo.Name = "lblTefMaxAngleInfo"
        Me.lblTefMaxAngleInfo.Size = New System.Drawing.Size(25, 14)
        Me.lblTefMaxAngleInfo.TabIndex = 65
        Me.lblTefMaxAngleInfo.Text = "deg"
        '
        'numTefMaxAngle
        '
        Me.numTefMaxAngle.Location = New System.Drawing.Point(153, 106)
        Me.numTefMaxAngle.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numTefMaxAngle.Minimum = New Decimal(New Integer() {3600, 0, 0, -2147483648})
        Me.numTefMaxAngle.Name = "numTefMaxAngle"
        Me.numTefMaxAngle.Size = New System.Drawing.Size(18, 20)
        Me.numTefMaxAngle.TabIndex = 64
        Me.numTefMaxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefMaxAngleVal
        '
        Me.lblTefMaxAngleVal.Location = New System.Drawing.Point(117, 109)
        Me.lblTefMaxAngleVal.Name = "lblTefMaxAngleVal"
        Me.lblTefMaxAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefMaxAngleVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefMaxAngleVal.TabIndex = 63
        Me.lblTefMaxAngleVal.Text = "0.0"
        Me.lblTefMaxAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTefMaxAngle
        '
        Me.lblTefMaxAngle.AutoSize = True
        Me.lblTefMaxAngle.Location = New System.Drawing.Point(63, 109)
        Me.lblTefMaxAngle.Name = "lblTefMaxAngle"
        Me.lblTefMaxAngle.Size = New System.Drawing.Size(58, 14)
        Me.lblTefMaxAngle.TabIndex = 62
        Me.lblTefMaxAngle.Text = "Max Angle"
        '
        'lblTefTakeOffInfo
        '
        Me.lblTefTakeOffInfo.AutoSize = True
        Me.lblTefTakeOffInfo.Location = New System.Drawing.Point(173, 83)
        Me.lblTefTakeOffInfo.Name = "lblTefTakeOffInfo"
        Me.lblTefTakeOffInfo.Size = New System.Drawing.Size(25, 14)
        Me.lblTefTakeOffInfo.TabIndex = 61
        Me.lblTefTakeOffInfo.Text = "deg"
        '
        'numTefTakeOff
        '
        Me.numTefTakeOff.Location = New System.Drawing.Point(153, 80)
        Me.numTefTakeOff.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numTefTakeOff.Minimum = New Decimal(New Integer() {3600, 0, 0, -2147483648})
        Me.numTefTakeOff.Name = "numTefTakeOff"
        Me.numTefTakeOff.Size = New System.Drawing.Size(18, 20)
        Me.numTefTakeOff.TabIndex = 60
        Me.numTefTakeOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTefTakeOffVal
        '
        Me.lblTefTakeOffVal.Location = New System.Drawing.Point(117, 83)
        Me.lblTefTakeOffVal.Name = "lblTefTakeOffVal"
        Me.lblTefTakeOffVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTefTakeOffVal.Size = New System.Drawing.Size(35, 14)
        Me.lblTefTakeOffVal.TabIndex = 3
        Me.lblTefTakeOffVal.Text = "0.0"
        Me.lblTefTakeOffVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTefTakeOff
        '
        Me.lblTefTakeOff.AutoSize = True
        Me.lblTefTakeOff.Location = New System.Drawing.Point(75, 83)
        Me.lblTefTakeOff.Name = "lblTefTakeOff"
        Me.lblTefTakeOff.Size = New System.Drawing.Size(46, 14)
        Me.lblTefTakeOff.TabIndex = 2
        Me.lblTefTakeOff.Text = "TakeOff"
        '
        'lblTefType
        '
        Me.lblTefType.AutoSize = True
        Me.lblTefType.Location = New System.Drawing.Point(6, 21)
        Me.lblTefType.Name = "lblTefType"
        Me.lblTefType.Size = New System.Drawing.Size(31, 14)
        Me.lblTefType.TabIndex = 1
        Me.lblTefType.Text = "Type"
        '
        'cboTefType
        '
        Me.cboTefType.FormattingEnabled = True
        Me.cboTefType.Items.AddRange(New Object() {"None", "Manual", "AOA controlled", "Mach", "LEF TEF"})
        Me.cboTefType.Location = New System.Drawing.Point(51, 18)
        Me.cboTefType.Name = "cboTefType"
        Me.cboTefType.Size = New System.Drawing.Size(129, 22)
        Me.cboTefType.TabIndex = 1
        '
        'grpLEF
        '
        Me.grpLEF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grpLEF.Controls.Add(Me.lblLefRateInfo)
        Me.grpLEF.Controls.Add(Me.txtLefRate)
        Me.grpLEF.Controls.Add(Me.txtLefDrag)
        Me.grpLEF.Controls.Add(Me.txtLefMaxMach)
        Me.grpLEF.Controls.Add(Me.txtLefMaxAngle)
        Me.grpLEF.Controls.Add(Me.txtLefGround)
        Me.grpLEF.Controls.Add(Me.txtLefStages)
        Me.grpLEF.Controls.Add(Me.txtLefType)
        Me.grpLEF.Controls.Add(Me.numLefRate)
        Me.grpLEF.Controls.Add(Me.lblLefRateVal)
        Me.grpLEF.Controls.Add(Me.lblLefRate)
        Me.grpLEF.Controls.Add(Me.numLefDrag)
        Me.grpLEF.Controls.Add(Me.numLefStages)
        Me.grpLEF.Controls.Add(Me.lblLefStages)
        Me.grpLEF.Controls.Add(Me.lblLefDragVal)
        Me.grpLEF.Controls.Add(Me.lblLefStagesVal)
        Me.grpLEF.Controls.Add(Me.lblLefDrag)
        Me.grpLEF.Controls.Add(Me.lblLefMaxMachInfo)
        Me.grpLEF.Controls.Add(Me.numLefMaxMach)
        Me.grpLEF.Controls.Add(Me.lblLefMaxMachVal)
        Me.grpLEF.Controls.Add(Me.lblLefMaxMach)
        Me.grpLEF.Controls.Add(Me.lblLefMaxAngleInfo)
        Me.grpLEF.Controls.Add(Me.numLefMaxAngle)
        Me.grpLEF.Controls.Add(Me.lblLefMaxAngleVal)
        Me.grpLEF.Controls.Add(Me.lblLefMaxAngle)
        Me.grpLEF.Controls.Add(Me.lblLefGroundInfo)
        Me.grpLEF.Controls.Add(Me.numLefGround)
        Me.grpLEF.Controls.Add(Me.lblLefGroundVal)
        Me.grpLEF.Controls.Add(Me.lblLefGround)
        Me.grpLEF.Controls.Add(Me.lblLefType)
        Me.grpLEF.Controls.Add(Me.cboLefType)
        Me.grpLEF.ForeColor = System.Drawing.Color.Black
        Me.grpLEF.Location = New System.Drawing.Point(413, 3)
        Me.grpLEF.Name = "grpLEF"
        Me.grpLEF.Size = New System.Drawing.Size(360, 219)
        Me.grpLEF.TabIndex = 81
        Me.grpLEF.TabStop = False
        Me.grpLEF.Text = "Leading Edge (Slats)"
        '
        'lblLefRateInfo
        '
        Me.lblLefRateInfo.AutoSize = True
        Me.lblLefRateInfo.Location = New System.Drawing.Point(127, 190)
        Me.lblLefRateInfo.Name = "lblLefRateInfo"
        Me.lblLefRateInfo.Size = New System.Drawing.Size(46, 14)
        Me.lblLefRateInfo.TabIndex = 101
        Me.lblLefRateInfo.Text = "deg/sec"
        '
        'txtLefRate
        '
        Me.txtLefRate.Location = New System.Drawing.Point(204, 186)
        Me.txtLefRate.Name = "txtLefRate"
        Me.txtLefRate.Size = New System.Drawing.Size(150, 20)
        Me.txtLefRate.TabIndex = 100
        '
        'txtLefDrag
        '
        Me.txtLefDrag.Location = New System.Drawing.Point(204, 160)
        Me.txtLefDrag.Name = "txtLefDrag"
        Me.txtLefDrag.Size = New System.Drawing.Size(150, 20)
        Me.txtLefDrag.TabIndex = 99
        '
        'txtLefMaxMach
        '
        Me.txtLefMaxMach.Location = New System.Drawing.Point(204, 134)
        Me.txtLefMaxMach.Name = "txtLefMaxMach"
        Me.txtLefMaxMach.Size = New System.Drawing.Size(150, 20)
        Me.txtLefMaxMach.TabIndex = 98
        '
        'txtLefMaxAngle
        '
        Me.txtLefMaxAngle.Location = New System.Drawing.Point(204, 108)
        Me.txtLefMaxAngle.Name = "txtLefMaxAngle"
        Me.txtLefMaxAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtLefMaxAngle.TabIndex = 97
        '
        'txtLefGround
        '
        Me.txtLefGround.Location = New System.Drawing.Point(204, 82)
        Me.txtLefGround.Name = "txtLefGround"
        Me.txtLefGround.Size = New System.Drawing.Size(150, 20)
        Me.txtLefGround.TabIndex = 96
        '
        'txtLefStages
        '
        Me.txtLefStages.Location = New System.Drawing.Point(204, 56)
        Me.txtLefStages.Name = "txtLefStages"
        Me.txtLefStages.Size = New System.Drawing.Size(150, 20)
        Me.txtLefStages.TabIndex = 95
        '
        'txtLefType
        '
        Me.txtLefType.Location = New System.Drawing.Point(204, 21)
        Me.txtLefType.Name = "txtLefType"
        Me.txtLefType.Size = New System.Drawing.Size(150, 20)
        Me.txtLefType.TabIndex = 94
        '
        'numLefRate
        '
        Me.numLefRate.Location = New System.Drawing.Point(107, 187)
        Me.numLefRate.Name = "numLefRate"
        Me.numLefRate.Size = New System.Drawing.Size(18, 20)
        Me.numLefRate.TabIndex = 78
        Me.numLefRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLefRateVal
        '
        Me.lblLefRateVal.Location = New System.Drawing.Point(71, 190)
        Me.lblLefRateVal.Name = "lblLefRateVal"
        Me.lblLefRateVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLefRateVal.Size = New System.Drawing.Size(35, 14)
        Me.lblLefRateVal.TabIndex = 77
        Me.lblLefRateVal.Text = "0"
        Me.lblLefRateVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLefRate
        '
        Me.lblLefRate.AutoSize = True
        Me.lblLefRate.Location = New System.Drawing.Point(46, 190)
        Me.lblLefRate.Name = "lblLefRate"
        Me.lblLefRate.Size = New System.Drawing.Size(29, 14)
        Me.lblLefRate.TabIndex = 76
        Me.lblLefRate.Text = "Rate"
        '
        'numLefDrag
        '
        Me.numLefDrag.Location = New System.Drawing.Point(107, 160)
        Me.numLefDrag.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.numLefDrag.Name = "numLefDrag"
        Me.numLefDrag.Size = New System.Drawing.Size(18, 20)
        Me.numLefDrag.TabIndex = 75
        Me.numLefDrag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numLefStages
        '
        Me.numLefStages.Location = New System.Drawing.Point(107, 56)
        Me.numLefStages.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numLefStages.Name = "numLefStages"
        Me.numLefStages.Size = New System.Drawing.Size(18, 20)
        Me.numLefStages.TabIndex = 72
        Me.numLefStages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLefStages
        '
        Me.lblLefStages.AutoSize = True
        Me.lblLefStages.Location = New System.Drawing.Point(20, 59)
        Me.lblLefStages.Name = "lblLefStages"
        Me.lblLefStages.Size = New System.Drawing.Size(55, 14)
        Me.lblLefStages.TabIndex = 70
        Me.lblLefStages.Text = "Nr Stages"
        '
        'lblLefDragVal
        '
        Me.lblLefDragVal.Location = New System.Drawing.Point(71, 163)
        Me.lblLefDragVal.Name = "lblLefDragVal"
        Me.lblLefDragVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLefDragVal.Size = New System.Drawing.Size(35, 14)
        Me.lblLefDragVal.TabIndex = 74
        Me.lblLefDragVal.Text = "0.0"
        Me.lblLefDragVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLefStagesVal
        '
        Me.lblLefStagesVal.Location = New System.Drawing.Point(71, 59)
        Me.lblLefStagesVal.Name = "lblLefStagesVal"
        Me.lblLefStagesVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLefStagesVal.Size = New System.Drawing.Size(35, 14)
        Me.lblLefStagesVal.TabIndex = 71
        Me.lblLefStagesVal.Text = "0"
        Me.lblLefStagesVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLefDrag
        '
        Me.lblLefDrag.AutoSize = True
        Me.lblLefDrag.Location = New System.Drawing.Point(11, 163)
        Me.lblLefDrag.Name = "lblLefDrag"
        Me.lblLefDrag.Size = New System.Drawing.Size(64, 14)
        Me.lblLefDrag.TabIndex = 73
        Me.lblLefDrag.Text = "Drag Factor"
        '
        'lblLefMaxMachInfo
        '
        Me.lblLefMaxMachInfo.AutoSize = True
        Me.lblLefMaxMachInfo.Location = New System.Drawing.Point(127, 137)
        Me.lblLefMaxMachInfo.Name = "lblLefMaxMachInfo"
        Me.lblLefMaxMachInfo.Size = New System.Drawing.Size(10, 14)
        Me.lblLefMaxMachInfo.TabIndex = 69
        Me.lblLefMaxMachInfo.Text = "."
        '
        'numLefMaxMach
        '
        Me.numLefMaxMach.Location = New System.Drawing.Point(107, 134)
        Me.numLefMaxMach.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numLefMaxMach.Name = "numLefMaxMach"
        Me.numLefMaxMach.Size = New System.Drawing.Size(18, 20)
        Me.numLefMaxMach.TabIndex = 68
        Me.numLefMaxMach.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLefMaxMachVal
        '
        Me.lblLefMaxMachVal.Location = New System.Drawing.Point(71, 137)
        Me.lblLefMaxMachVal.Name = "lblLefMaxMachVal"
        Me.lblLefMaxMachVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLefMaxMachVal.Size = New System.Drawing.Size(35, 14)
        Me.lblLefMaxMachVal.TabIndex = 67
        Me.lblLefMaxMachVal.Text = "0.0"
        Me.lblLefMaxMachVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLefMaxMach
        '
        Me.lblLefMaxMach.AutoSize = True
        Me.lblLefMaxMach.Location = New System.Drawing.Point(19, 137)
        Me.lblLefMaxMach.Name = "lblLefMaxMach"
        Me.lblLefMaxMach.Size = New System.Drawing.Size(56, 14)
        Me.lblLefMaxMach.TabIndex = 66
        Me.lblLefMaxMach.Text = "Max Mach"
        '
        'lblLefMaxAngleInfo
        '
        Me.lblLefMaxAngleInfo.AutoSize = True
        Me.lblLefMaxAngleInfo.Location = New System.Drawing.Point(127, 111)
        Me.lblLefMaxAngleInfo.Name = "lblLefMaxAngleInfo"
        Me.lblLefMaxAngleInfo.Size = New System.Drawing.Size(25, 14)
        Me.lblLefMaxAngleInfo.TabIndex = 65
        Me.lblLefMaxAngleInfo.Text = "deg"
        '
        'numLefMaxAngle
        '
        Me.numLefMaxAngle.Location = New System.Drawing.Point(107, 108)
        Me.numLefMaxAngle.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numLefMaxAngle.Minimum = New Decimal(New Integer() {3600, 0, 0, -2147483648})
        Me.numLefMaxAngle.Name = "numLefMaxAngle"
        Me.numLefMaxAngle.Size = New System.Drawing.Size(18, 20)
        Me.numLefMaxAngle.TabIndex = 64
        Me.numLefMaxAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLefMaxAngleVal
        '
        Me.lblLefMaxAngleVal.Location = New System.Drawing.Point(71, 111)
        Me.lblLefMaxAngleVal.Name = "lblLefMaxAngleVal"
        Me.lblLefMaxAngleVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLefMaxAngleVal.Size = New System.Drawing.Size(35, 14)
        Me.lblLefMaxAngleVal.TabIndex = 63
        Me.lblLefMaxAngleVal.Text = "0.0"
        Me.lblLefMaxAngleVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLefMaxAngle
        '
        Me.lblLefMaxAngle.AutoSize = True
        Me.lblLefMaxAngle.Location = New System.Drawing.Point(17, 111)
        Me.lblLefMaxAngle.Name = "lblLefMaxAngle"
        Me.lblLefMaxAngle.Size = New System.Drawing.Size(58, 14)
        Me.lblLefMaxAngle.TabIndex = 62
        Me.lblLefMaxAngle.Text = "Max Angle"
        '
        'lblLefGroundInfo
        '
        Me.lblLefGroundInfo.AutoSize = True
        Me.lblLefGroundInfo.Location = New System.Drawing.Point(127, 85)
        Me.lblLefGroundInfo.Name = "lblLefGroundInfo"
        Me.lblLefGroundInfo.Size = New System.Drawing.Size(25, 14)
        Me.lblLefGroundInfo.TabIndex = 61
        Me.lblLefGroundInfo.Text = "deg"
        '
        'numLefGround
        '
        Me.numLefGround.Location = New System.Drawing.Point(107, 82)
        Me.numLefGround.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.numLefGround.Minimum = New Decimal(New Integer() {3600, 0, 0, -2147483648})
        Me.numLefGround.Name = "numLefGround"
        Me.numLefGround.Size = New System.Drawing.Size(18, 20)
        Me.numLefGround.TabIndex = 60
        Me.numLefGround.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLefGroundVal
        '
        Me.lblLefGroundVal.Location = New System.Drawing.Point(71, 85)
        Me.lblLefGroundVal.Name = "lblLefGroundVal"
        Me.lblLefGroundVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLefGroundVal.Size = New System.Drawing.Size(35, 14)
        Me.lblLefGroundVal.TabIndex = 3
        Me.lblLefGroundVal.Text = "0.0"
        Me.lblLefGroundVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLefGround
        '
        Me.lblLefGround.AutoSize = True
        Me.lblLefGround.Location = New System.Drawing.Point(15, 85)
        Me.lblLefGround.Name = "lblLefGround"
        Me.lblLefGround.Size = New System.Drawing.Size(60, 14)
        Me.lblLefGround.TabIndex = 2
        Me.lblLefGround.Text = "On Ground"
        '
        'lblLefType
        '
        Me.lblLefType.AutoSize = True
        Me.lblLefType.Location = New System.Drawing.Point(6, 23)
        Me.lblLefType.Name = "lblLefType"
        Me.lblLefType.Size = New System.Drawing.Size(31, 14)
        Me.lblLefType.TabIndex = 1
        Me.lblLefType.Text = "Type"
        '
        'cboLefType
        '
        Me.cboLefType.FormattingEnabled = True
        Me.cboLefType.Items.AddRange(New Object() {"None", "Manual", "AOA controlled", "Mach", "Manual, linked to TEF"})
        Me.cboLefType.Location = New System.Drawing.Point(51, 20)
        Me.cboLefType.Name = "cboLefType"
        Me.cboLefType.Size = New System.Drawing.Size(129, 22)
        Me.cboLefType.TabIndex = 1
        '
        'ttpFlaps
        '
        Me.ttpFlaps.IsBalloon = True
        '
        'cntFlaps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpGeneral)
        Me.Controls.Add(Me.grpTEF)
        Me.Controls.Add(Me.grpLEF)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntFlaps"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpGeneral.ResumeLayout(False)
        Me.grpGeneral.PerformLayout()
        CType(Me.dgvFlaps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlapVcasRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxFlapVcas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTEF.ResumeLayout(False)
        Me.grpTEF.PerformLayout()
        Me.grpTefAfm.ResumeLayout(False)
        Me.grpTefAfm.PerformLayout()
        CType(Me.numTefAfmRollAssym, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefAfmCm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefAfmCl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefAfmCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefLift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefDrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefStages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefMaxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTefTakeOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLEF.ResumeLayout(False)
        Me.grpLEF.PerformLayout()
        CType(Me.numLefRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLefDrag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLefStages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLefMaxMach, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLefMaxAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLefGround, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGeneral As System.Windows.Forms.GroupBox
    Friend WithEvents txtFlapVcasRange As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxFlapVcas As System.Windows.Forms.TextBox
    Friend WithEvents txtFlapGearRelative As System.Windows.Forms.TextBox
    Friend WithEvents txtFlaperons As System.Windows.Forms.TextBox
    Friend WithEvents lblFullFlapSpeedInfo As System.Windows.Forms.Label
    Friend WithEvents lblFullFlapSpeed As System.Windows.Forms.Label
    Friend WithEvents lblFullFlapSpeedVal As System.Windows.Forms.Label
    Friend WithEvents lblFlapVcasRangeInfo As System.Windows.Forms.Label
    Friend WithEvents lblMaxFlapVcasInfo As System.Windows.Forms.Label
    Friend WithEvents chbFlapGearRelative As System.Windows.Forms.CheckBox
    Friend WithEvents numFlapVcasRange As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFlapVcasRangeVal As System.Windows.Forms.Label
    Friend WithEvents numMaxFlapVcas As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFlapVcasRange As System.Windows.Forms.Label
    Friend WithEvents lblMaxFlapVcasVal As System.Windows.Forms.Label
    Friend WithEvents chbFlaperons As System.Windows.Forms.CheckBox
    Friend WithEvents lblMaxFlapVcas As System.Windows.Forms.Label
    Friend WithEvents grpTEF As System.Windows.Forms.GroupBox
    Friend WithEvents txtNoTefSound As System.Windows.Forms.TextBox
    Friend WithEvents chbNoTefSound As System.Windows.Forms.CheckBox
    Friend WithEvents txtTefRate As System.Windows.Forms.TextBox
    Friend WithEvents txtTefDrag As System.Windows.Forms.TextBox
    Friend WithEvents txtTefLift As System.Windows.Forms.TextBox
    Friend WithEvents txtTefType As System.Windows.Forms.TextBox
    Friend WithEvents txtTefStages As System.Windows.Forms.TextBox
    Friend WithEvents txtTefTakeOff As System.Windows.Forms.TextBox
    Friend WithEvents txtTefMaxAngle As System.Windows.Forms.TextBox
    Friend WithEvents grpTefAfm As System.Windows.Forms.GroupBox
    Friend WithEvents txtTefAfmRollAssym As System.Windows.Forms.TextBox
    Friend WithEvents txtTefAfmCm As System.Windows.Forms.TextBox
    Friend WithEvents txtTefAfmCd As System.Windows.Forms.TextBox
    Friend WithEvents txtTefAfmCl As System.Windows.Forms.TextBox
    Friend WithEvents numTefAfmRollAssym As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefAfmRollAssymVal As System.Windows.Forms.Label
    Friend WithEvents chbTefAfmRollAssym As System.Windows.Forms.CheckBox
    Friend WithEvents chbTefAfmCl As System.Windows.Forms.CheckBox
    Friend WithEvents numTefAfmCm As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefAfmClVal As System.Windows.Forms.Label
    Friend WithEvents lblTefAfmCmVal As System.Windows.Forms.Label
    Friend WithEvents numTefAfmCl As System.Windows.Forms.NumericUpDown
    Friend WithEvents chbTefAfmCm As System.Windows.Forms.CheckBox
    Friend WithEvents chbTefAfmCd As System.Windows.Forms.CheckBox
    Friend WithEvents numTefAfmCd As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefAfmCdVal As System.Windows.Forms.Label
    Friend WithEvents numTefLift As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefLiftVal As System.Windows.Forms.Label
    Friend WithEvents lblTefLift As System.Windows.Forms.Label
    Friend WithEvents numTefRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefRateVal As System.Windows.Forms.Label
    Friend WithEvents lblTefRate As System.Windows.Forms.Label
    Friend WithEvents numTefDrag As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTefStages As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefStages As System.Windows.Forms.Label
    Friend WithEvents lblTefDragVal As System.Windows.Forms.Label
    Friend WithEvents lblTefStagesVal As System.Windows.Forms.Label
    Friend WithEvents lblTefDrag As System.Windows.Forms.Label
    Friend WithEvents lblTefMaxAngleInfo As System.Windows.Forms.Label
    Friend WithEvents numTefMaxAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefMaxAngleVal As System.Windows.Forms.Label
    Friend WithEvents lblTefMaxAngle As System.Windows.Forms.Label
    Friend WithEvents lblTefTakeOffInfo As System.Windows.Forms.Label
    Friend WithEvents numTefTakeOff As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTefTakeOffVal As System.Windows.Forms.Label
    Friend WithEvents lblTefTakeOff As System.Windows.Forms.Label
    Friend WithEvents lblTefType As System.Windows.Forms.Label
    Friend WithEvents cboTefType As System.Windows.Forms.ComboBox
    Friend WithEvents grpLEF As System.Windows.Forms.GroupBox
    Friend WithEvents txtLefRate As System.Windows.Forms.TextBox
    Friend WithEvents txtLefDrag As System.Windows.Forms.TextBox
    Friend WithEvents txtLefMaxMach As System.Windows.Forms.TextBox
    Friend WithEvents txtLefMaxAngle As System.Windows.Forms.TextBox
    Friend WithEvents txtLefGround As System.Windows.Forms.TextBox
    Friend WithEvents txtLefStages As System.Windows.Forms.TextBox
    Friend WithEvents txtLefType As System.Windows.Forms.TextBox
    Friend WithEvents numLefRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLefRateVal As System.Windows.Forms.Label
    Friend WithEvents lblLefRate As System.Windows.Forms.Label
    Friend WithEvents numLefDrag As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLefStages As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLefStages As System.Windows.Forms.Label
    Friend WithEvents lblLefDragVal As System.Windows.Forms.Label
    Friend WithEvents lblLefStagesVal As System.Windows.Forms.Label
    Friend WithEvents lblLefDrag As System.Windows.Forms.Label
    Friend WithEvents lblLefMaxMachInfo As System.Windows.Forms.Label
    Friend WithEvents numLefMaxMach As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLefMaxMachVal As System.Windows.Forms.Label
    Friend WithEvents lblLefMaxMach As System.Windows.Forms.Label
    Friend WithEvents lblLefMaxAngleInfo As System.Windows.Forms.Label
    Friend WithEvents numLefMaxAngle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLefMaxAngleVal As System.Windows.Forms.Label
    Friend WithEvents lblLefMaxAngle As System.Windows.Forms.Label
    Friend WithEvents lblLefGroundInfo As System.Windows.Forms.Label
    Friend WithEvents numLefGround As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLefGroundVal As System.Windows.Forms.Label
    Friend WithEvents lblLefGround As System.Windows.Forms.Label
    Friend WithEvents lblLefType As System.Windows.Forms.Label
    Friend WithEvents cboLefType As System.Windows.Forms.ComboBox
    Friend WithEvents ttpFlaps As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLefRateInfo As System.Windows.Forms.Label
    Friend WithEvents dgvFlaps As System.Windows.Forms.DataGridView
    Friend WithEvents clmFlapsNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmFlapSetting As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmFlapSpeed As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
