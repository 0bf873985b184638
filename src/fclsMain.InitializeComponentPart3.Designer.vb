Partial Class fclsMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'dgvABThrMachBreakpoints
        '
        Me.dgvABThrMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvABThrMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvABThrMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.dgvABThrMachBreakpoints.Location = New System.Drawing.Point(9, 35)
        Me.dgvABThrMachBreakpoints.MultiSelect = False
        Me.dgvABThrMachBreakpoints.Name = "dgvABThrMachBreakpoints"
        Me.dgvABThrMachBreakpoints.RowHeadersVisible = False
        Me.dgvABThrMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvABThrMachBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvABThrMachBreakpoints.TabIndex = 27
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 30
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 50
        '
        'grpMilThrottle
        '
        Me.grpMilThrottle.Controls.Add(Me.dgvMilThr)
        Me.grpMilThrottle.Controls.Add(Me.lblMilThrAltBreak)
        Me.grpMilThrottle.Controls.Add(Me.dgvMilThrAltBreakpoints)
        Me.grpMilThrottle.Controls.Add(Me.lblMilThrMachBreak)
        Me.grpMilThrottle.Controls.Add(Me.dgvMilThrMachBreakpoints)
        Me.grpMilThrottle.ForeColor = System.Drawing.Color.Black
        Me.grpMilThrottle.Location = New System.Drawing.Point(257, 383)
        Me.grpMilThrottle.Name = "grpMilThrottle"
        Me.grpMilThrottle.Size = New System.Drawing.Size(199, 231)
        Me.grpMilThrottle.TabIndex = 30
        Me.grpMilThrottle.TabStop = False
        Me.grpMilThrottle.Text = "Mil Throttle"
        '
        'dgvMilThr
        '
        Me.dgvMilThr.AllowUserToAddRows = False
        Me.dgvMilThr.AllowUserToDeleteRows = False
        Me.dgvMilThr.AllowUserToResizeColumns = False
        Me.dgvMilThr.AllowUserToResizeRows = False
        Me.dgvMilThr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMilThr.Location = New System.Drawing.Point(9, 153)
        Me.dgvMilThr.Name = "dgvMilThr"
        Me.dgvMilThr.RowHeadersVisible = False
        Me.dgvMilThr.Size = New System.Drawing.Size(154, 68)
        Me.dgvMilThr.TabIndex = 31
        '
        'lblMilThrAltBreak
        '
        Me.lblMilThrAltBreak.Location = New System.Drawing.Point(101, 18)
        Me.lblMilThrAltBreak.Name = "lblMilThrAltBreak"
        Me.lblMilThrAltBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblMilThrAltBreak.TabIndex = 28
        Me.lblMilThrAltBreak.Text = "Alt breakpts: "
        '
        'dgvMilThrAltBreakpoints
        '
        Me.dgvMilThrAltBreakpoints.AllowUserToAddRows = False
        Me.dgvMilThrAltBreakpoints.AllowUserToDeleteRows = False
        Me.dgvMilThrAltBreakpoints.AllowUserToResizeColumns = False
        Me.dgvMilThrAltBreakpoints.AllowUserToResizeRows = False
        Me.dgvMilThrAltBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMilThrAltBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.dgvMilThrAltBreakpoints.Location = New System.Drawing.Point(104, 35)
        Me.dgvMilThrAltBreakpoints.MultiSelect = False
        Me.dgvMilThrAltBreakpoints.Name = "dgvMilThrAltBreakpoints"
        Me.dgvMilThrAltBreakpoints.RowHeadersVisible = False
        Me.dgvMilThrAltBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvMilThrAltBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvMilThrAltBreakpoints.TabIndex = 29
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 30
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Alt"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'lblMilThrMachBreak
        '
        Me.lblMilThrMachBreak.Location = New System.Drawing.Point(6, 18)
        Me.lblMilThrMachBreak.Name = "lblMilThrMachBreak"
        Me.lblMilThrMachBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblMilThrMachBreak.TabIndex = 26
        Me.lblMilThrMachBreak.Text = "Mach breakpts: "
        '
        'dgvMilThrMachBreakpoints
        '
        Me.dgvMilThrMachBreakpoints.AllowUserToAddRows = False
        Me.dgvMilThrMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvMilThrMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvMilThrMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvMilThrMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMilThrMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.dgvMilThrMachBreakpoints.Location = New System.Drawing.Point(9, 35)
        Me.dgvMilThrMachBreakpoints.MultiSelect = False
        Me.dgvMilThrMachBreakpoints.Name = "dgvMilThrMachBreakpoints"
        Me.dgvMilThrMachBreakpoints.RowHeadersVisible = False
        Me.dgvMilThrMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvMilThrMachBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvMilThrMachBreakpoints.TabIndex = 27
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 30
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 50
        '
        'grpIdleThrottle
        '
        Me.grpIdleThrottle.Controls.Add(Me.dgvIdleThr)
        Me.grpIdleThrottle.Controls.Add(Me.lblIdleThrAltBreak)
        Me.grpIdleThrottle.Controls.Add(Me.dgvIdleThrAltBreakpoints)
        Me.grpIdleThrottle.Controls.Add(Me.lblIdleThrMachBreak)
        Me.grpIdleThrottle.Controls.Add(Me.dgvIdleThrMachBreakpoints)
        Me.grpIdleThrottle.ForeColor = System.Drawing.Color.Black
        Me.grpIdleThrottle.Location = New System.Drawing.Point(17, 383)
        Me.grpIdleThrottle.Name = "grpIdleThrottle"
        Me.grpIdleThrottle.Size = New System.Drawing.Size(234, 231)
        Me.grpIdleThrottle.TabIndex = 28
        Me.grpIdleThrottle.TabStop = False
        Me.grpIdleThrottle.Text = "Idle Throttle"
        '
        'dgvIdleThr
        '
        Me.dgvIdleThr.AllowUserToAddRows = False
        Me.dgvIdleThr.AllowUserToDeleteRows = False
        Me.dgvIdleThr.AllowUserToResizeColumns = False
        Me.dgvIdleThr.AllowUserToResizeRows = False
        Me.dgvIdleThr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIdleThr.Location = New System.Drawing.Point(9, 153)
        Me.dgvIdleThr.Name = "dgvIdleThr"
        Me.dgvIdleThr.RowHeadersVisible = False
        Me.dgvIdleThr.Size = New System.Drawing.Size(214, 68)
        Me.dgvIdleThr.TabIndex = 30
        '
        'lblIdleThrAltBreak
        '
        Me.lblIdleThrAltBreak.Location = New System.Drawing.Point(101, 18)
        Me.lblIdleThrAltBreak.Name = "lblIdleThrAltBreak"
        Me.lblIdleThrAltBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblIdleThrAltBreak.TabIndex = 28
        Me.lblIdleThrAltBreak.Text = "Alt breakpts: "
        '
        'dgvIdleThrAltBreakpoints
        '
        Me.dgvIdleThrAltBreakpoints.AllowUserToAddRows = False
        Me.dgvIdleThrAltBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIdleThrAltBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIdleThrAltBreakpoints.AllowUserToResizeRows = False
        Me.dgvIdleThrAltBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIdleThrAltBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.dgvIdleThrAltBreakpoints.Location = New System.Drawing.Point(104, 35)
        Me.dgvIdleThrAltBreakpoints.MultiSelect = False
        Me.dgvIdleThrAltBreakpoints.Name = "dgvIdleThrAltBreakpoints"
        Me.dgvIdleThrAltBreakpoints.RowHeadersVisible = False
        Me.dgvIdleThrAltBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIdleThrAltBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIdleThrAltBreakpoints.TabIndex = 29
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 30
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Alt"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'lblIdleThrMachBreak
        '
        Me.lblIdleThrMachBreak.Location = New System.Drawing.Point(6, 18)
        Me.lblIdleThrMachBreak.Name = "lblIdleThrMachBreak"
        Me.lblIdleThrMachBreak.Size = New System.Drawing.Size(105, 16)
        Me.lblIdleThrMachBreak.TabIndex = 26
        Me.lblIdleThrMachBreak.Text = "Mach breakpts: "
        '
        'dgvIdleThrMachBreakpoints
        '
        Me.dgvIdleThrMachBreakpoints.AllowUserToAddRows = False
        Me.dgvIdleThrMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvIdleThrMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvIdleThrMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvIdleThrMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvIdleThrMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.dgvIdleThrMachBreakpoints.Location = New System.Drawing.Point(9, 35)
        Me.dgvIdleThrMachBreakpoints.MultiSelect = False
        Me.dgvIdleThrMachBreakpoints.Name = "dgvIdleThrMachBreakpoints"
        Me.dgvIdleThrMachBreakpoints.RowHeadersVisible = False
        Me.dgvIdleThrMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvIdleThrMachBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvIdleThrMachBreakpoints.TabIndex = 27
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 30
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'lblFuelFlowThr3
        '
        Me.lblFuelFlowThr3.Location = New System.Drawing.Point(889, 14)
        Me.lblFuelFlowThr3.Name = "lblFuelFlowThr3"
        Me.lblFuelFlowThr3.Size = New System.Drawing.Size(114, 14)
        Me.lblFuelFlowThr3.TabIndex = 25
        Me.lblFuelFlowThr3.Text = "FuelFlow 3 Max AB Power"
        '
        'lblFuelFlowThr2
        '
        Me.lblFuelFlowThr2.Location = New System.Drawing.Point(554, 14)
        Me.lblFuelFlowThr2.Name = "lblFuelFlowThr2"
        Me.lblFuelFlowThr2.Size = New System.Drawing.Size(114, 14)
        Me.lblFuelFlowThr2.TabIndex = 24
        Me.lblFuelFlowThr2.Text = "FuelFlow 2 Mil Power"
        '
        'lblFuelFlowThr1
        '
        Me.lblFuelFlowThr1.Location = New System.Drawing.Point(216, 14)
        Me.lblFuelFlowThr1.Name = "lblFuelFlowThr1"
        Me.lblFuelFlowThr1.Size = New System.Drawing.Size(119, 14)
        Me.lblFuelFlowThr1.TabIndex = 23
        Me.lblFuelFlowThr1.Text = "FuelFlow 1 Idle Power"
        '
        'dgvFuelFlow3
        '
        Me.dgvFuelFlow3.AllowUserToAddRows = False
        Me.dgvFuelFlow3.AllowUserToDeleteRows = False
        Me.dgvFuelFlow3.AllowUserToResizeColumns = False
        Me.dgvFuelFlow3.AllowUserToResizeRows = False
        Me.dgvFuelFlow3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFuelFlow3.Location = New System.Drawing.Point(887, 29)
        Me.dgvFuelFlow3.Name = "dgvFuelFlow3"
        Me.dgvFuelFlow3.RowHeadersVisible = False
        Me.dgvFuelFlow3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvFuelFlow3.Size = New System.Drawing.Size(314, 265)
        Me.dgvFuelFlow3.TabIndex = 20
        '
        'dgvFuelFlow2
        '
        Me.dgvFuelFlow2.AllowUserToAddRows = False
        Me.dgvFuelFlow2.AllowUserToDeleteRows = False
        Me.dgvFuelFlow2.AllowUserToResizeColumns = False
        Me.dgvFuelFlow2.AllowUserToResizeRows = False
        Me.dgvFuelFlow2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFuelFlow2.Location = New System.Drawing.Point(552, 29)
        Me.dgvFuelFlow2.Name = "dgvFuelFlow2"
        Me.dgvFuelFlow2.RowHeadersVisible = False
        Me.dgvFuelFlow2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvFuelFlow2.Size = New System.Drawing.Size(314, 265)
        Me.dgvFuelFlow2.TabIndex = 19
        '
        'dgvFuelFlow1
        '
        Me.dgvFuelFlow1.AllowUserToAddRows = False
        Me.dgvFuelFlow1.AllowUserToDeleteRows = False
        Me.dgvFuelFlow1.AllowUserToResizeColumns = False
        Me.dgvFuelFlow1.AllowUserToResizeRows = False
        Me.dgvFuelFlow1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFuelFlow1.Location = New System.Drawing.Point(214, 29)
        Me.dgvFuelFlow1.Name = "dgvFuelFlow1"
        Me.dgvFuelFlow1.RowHeadersVisible = False
        Me.dgvFuelFlow1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvFuelFlow1.Size = New System.Drawing.Size(314, 265)
        Me.dgvFuelFlow1.TabIndex = 18
        '
        'tabEngine
        '
        Me.tabEngine.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabEngine.Controls.Add(Me.cntEngine)
        Me.tabEngine.Location = New System.Drawing.Point(4, 42)
        Me.tabEngine.Name = "tabEngine"
        Me.tabEngine.Size = New System.Drawing.Size(1232, 628)
        Me.tabEngine.TabIndex = 10
        Me.tabEngine.Text = "Engine"
        '
        'cntEngine
        '
        Me.cntEngine.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntEngine.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntEngine.Location = New System.Drawing.Point(0, 0)
        Me.cntEngine.Name = "cntEngine"
        Me.cntEngine.Size = New System.Drawing.Size(1228, 622)
        Me.cntEngine.TabIndex = 0
        '
        'tabNozzle
        '
        Me.tabNozzle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabNozzle.Controls.Add(Me.cntNozzle)
        Me.tabNozzle.Location = New System.Drawing.Point(4, 42)
        Me.tabNozzle.Name = "tabNozzle"
        Me.tabNozzle.Size = New System.Drawing.Size(1232, 628)
        Me.tabNozzle.TabIndex = 27
        Me.tabNozzle.Text = "Nozzle"
        '
        'cntNozzle
        '
        Me.cntNozzle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntNozzle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntNozzle.Location = New System.Drawing.Point(0, 0)
        Me.cntNozzle.Name = "cntNozzle"
        Me.cntNozzle.Size = New System.Drawing.Size(1228, 670)
        Me.cntNozzle.TabIndex = 0
        '
        'tabLimiters
        '
        Me.tabLimiters.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabLimiters.Controls.Add(Me.cntLimiters)
        Me.tabLimiters.Location = New System.Drawing.Point(4, 42)
        Me.tabLimiters.Name = "tabLimiters"
        Me.tabLimiters.Size = New System.Drawing.Size(1232, 628)
        Me.tabLimiters.TabIndex = 5
        Me.tabLimiters.Text = "Limiters"
        '
        'cntLimiters
        '
        Me.cntLimiters.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntLimiters.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntLimiters.Location = New System.Drawing.Point(0, 0)
        Me.cntLimiters.Name = "cntLimiters"
        Me.cntLimiters.Size = New System.Drawing.Size(1228, 622)
        Me.cntLimiters.TabIndex = 0
        '
        'tabVapor
        '
        Me.tabVapor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabVapor.Controls.Add(Me.cntVapor)
        Me.tabVapor.Location = New System.Drawing.Point(4, 42)
        Me.tabVapor.Name = "tabVapor"
        Me.tabVapor.Size = New System.Drawing.Size(1232, 628)
        Me.tabVapor.TabIndex = 14
        Me.tabVapor.Text = "Vapor"
        '
        'cntVapor
        '
        Me.cntVapor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntVapor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntVapor.ForeColor = System.Drawing.Color.Black
        Me.cntVapor.Location = New System.Drawing.Point(0, 0)
        Me.cntVapor.Name = "cntVapor"
        Me.cntVapor.Size = New System.Drawing.Size(1228, 622)
        Me.cntVapor.TabIndex = 0
        '
        'tabFlightControls
        '
        Me.tabFlightControls.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabFlightControls.Controls.Add(Me.cntFlightDynamics)
        Me.tabFlightControls.Location = New System.Drawing.Point(4, 42)
        Me.tabFlightControls.Name = "tabFlightControls"
        Me.tabFlightControls.Size = New System.Drawing.Size(1232, 628)
        Me.tabFlightControls.TabIndex = 13
        Me.tabFlightControls.Text = "Flight Controls"
        '
        'cntFlightDynamics
        '
        Me.cntFlightDynamics.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntFlightDynamics.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntFlightDynamics.Location = New System.Drawing.Point(0, 0)
        Me.cntFlightDynamics.Name = "cntFlightDynamics"
        Me.cntFlightDynamics.Size = New System.Drawing.Size(1228, 622)
        Me.cntFlightDynamics.TabIndex = 0
        '
        'tabFlaps
        '
        Me.tabFlaps.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabFlaps.Controls.Add(Me.cntFlaps)
        Me.tabFlaps.Location = New System.Drawing.Point(4, 42)
        Me.tabFlaps.Name = "tabFlaps"
        Me.tabFlaps.Size = New System.Drawing.Size(1232, 628)
        Me.tabFlaps.TabIndex = 7
        Me.tabFlaps.Text = "Flaps"
        '
        'cntFlaps
        '
        Me.cntFlaps.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntFlaps.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntFlaps.Location = New System.Drawing.Point(0, 0)
        Me.cntFlaps.Name = "cntFlaps"
        Me.cntFlaps.Size = New System.Drawing.Size(1228, 622)
        Me.cntFlaps.TabIndex = 0
        '
        'tabGear
        '
        Me.tabGear.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabGear.Controls.Add(Me.cntGear)
        Me.tabGear.Location = New System.Drawing.Point(4, 42)
        Me.tabGear.Name = "tabGear"
        Me.tabGear.Size = New System.Drawing.Size(1232, 628)
        Me.tabGear.TabIndex = 8
        Me.tabGear.Text = "Gear"
        '
        'cntGear
        '
        Me.cntGear.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntGear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntGear.Location = New System.Drawing.Point(0, 0)
        Me.cntGear.Name = "cntGear"
        Me.cntGear.Size = New System.Drawing.Size(1228, 622)
        Me.cntGear.TabIndex = 0
        '
        'tabBrakes
        '
        Me.tabBrakes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabBrakes.Controls.Add(Me.cntBrakes)
        Me.tabBrakes.Location = New System.Drawing.Point(4, 42)
        Me.tabBrakes.Name = "tabBrakes"
        Me.tabBrakes.Size = New System.Drawing.Size(1232, 628)
        Me.tabBrakes.TabIndex = 25
        Me.tabBrakes.Text = "Brakes"
        '
        'cntBrakes
        '
        Me.cntBrakes.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntBrakes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntBrakes.Location = New System.Drawing.Point(0, 0)
        Me.cntBrakes.Name = "cntBrakes"
        Me.cntBrakes.Size = New System.Drawing.Size(1228, 670)
        Me.cntBrakes.TabIndex = 0
        '
        'tabFuel
        '
        Me.tabFuel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabFuel.Controls.Add(Me.cntFuel)
        Me.tabFuel.Location = New System.Drawing.Point(4, 42)
        Me.tabFuel.Name = "tabFuel"
        Me.tabFuel.Size = New System.Drawing.Size(1232, 628)
        Me.tabFuel.TabIndex = 15
        Me.tabFuel.Text = "Fuel"
        '
        'cntFuel
        '
        Me.cntFuel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntFuel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntFuel.ForeColor = System.Drawing.Color.Black
        Me.cntFuel.Location = New System.Drawing.Point(0, 0)
        Me.cntFuel.Name = "cntFuel"
        Me.cntFuel.Size = New System.Drawing.Size(1228, 622)
        Me.cntFuel.TabIndex = 0
        '
        'tabAvionics
        '
        Me.tabAvionics.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabAvionics.Controls.Add(Me.cntAvionics)
        Me.tabAvionics.Location = New System.Drawing.Point(4, 42)
        Me.tabAvionics.Name = "tabAvionics"
        Me.tabAvionics.Size = New System.Drawing.Size(1232, 628)
        Me.tabAvionics.TabIndex = 18
        Me.tabAvionics.Text = "Avionics"
        '
        'cntAvionics
        '
        Me.cntAvionics.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntAvionics.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntAvionics.Location = New System.Drawing.Point(0, 0)
        Me.cntAvionics.Name = "cntAvionics"
        Me.cntAvionics.Size = New System.Drawing.Size(1228, 622)
        Me.cntAvionics.TabIndex = 0
        '
        'tabCounter
        '
        Me.tabCounter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabCounter.Controls.Add(Me.cntCounter)
        Me.tabCounter.Location = New System.Drawing.Point(4, 42)
        Me.tabCounter.Name = "tabCounter"
        Me.tabCounter.Size = New System.Drawing.Size(1232, 628)
        Me.tabCounter.TabIndex = 26
        Me.tabCounter.Text = "Counter"
        '
        'cntCounter
        '
        Me.cntCounter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntCounter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntCounter.Location = New System.Drawing.Point(0, 0)
        Me.cntCounter.Name = "cntCounter"
        Me.cntCounter.Size = New System.Drawing.Size(1228, 670)
        Me.cntCounter.TabIndex = 0
        '
        'tabWpn
        '
        Me.tabWpn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabWpn.Controls.Add(Me.cntWeapons)
        Me.tabWpn.Location = New System.Drawing.Point(4, 42)
        Me.tabWpn.Name = "tabWpn"
        Me.tabWpn.Size = New System.Drawing.Size(1232, 628)
        Me.tabWpn.TabIndex = 16
        Me.tabWpn.Text = "Weapons"
        '
        'cntWeapons
        '
        Me.cntWeapons.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntWeapons.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntWeapons.Location = New System.Drawing.Point(0, 0)
        Me.cntWeapons.Name = "cntWeapons"
        Me.cntWeapons.Size = New System.Drawing.Size(1228, 622)
        Me.cntWeapons.TabIndex = 0
        '
        'tabSensors
        '
        Me.tabSensors.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabSensors.Controls.Add(Me.cntSensors)
        Me.tabSensors.Location = New System.Drawing.Point(4, 42)
        Me.tabSensors.Name = "tabSensors"
        Me.tabSensors.Size = New System.Drawing.Size(1232, 628)
        Me.tabSensors.TabIndex = 17
        Me.tabSensors.Text = "Sensors"
        '
        'cntSensors
        '
        Me.cntSensors.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntSensors.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntSensors.Location = New System.Drawing.Point(0, 0)
        Me.cntSensors.Name = "cntSensors"
        Me.cntSensors.Size = New System.Drawing.Size(1228, 622)
        Me.cntSensors.TabIndex = 0
        '
        'tabAI
        '
        Me.tabAI.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabAI.Controls.Add(Me.cntAi)
        Me.tabAI.Location = New System.Drawing.Point(4, 42)
        Me.tabAI.Name = "tabAI"
        Me.tabAI.Size = New System.Drawing.Size(1232, 628)
        Me.tabAI.TabIndex = 9
        Me.tabAI.Text = "AI Behaviour"
        '
        'cntAi
        '
        Me.cntAi.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntAi.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntAi.Location = New System.Drawing.Point(0, 0)
        Me.cntAi.Name = "cntAi"
        Me.cntAi.Size = New System.Drawing.Size(1228, 622)
        Me.cntAi.TabIndex = 0
        '
        'tabSound
        '
        Me.tabSound.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabSound.Controls.Add(Me.cntSound)
        Me.tabSound.Location = New System.Drawing.Point(4, 42)
        Me.tabSound.Name = "tabSound"
        Me.tabSound.Size = New System.Drawing.Size(1232, 628)
        Me.tabSound.TabIndex = 11
        Me.tabSound.Text = "Sounds"
        '
        'cntSound
        '
        Me.cntSound.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntSound.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntSound.Location = New System.Drawing.Point(0, 0)
        Me.cntSound.Name = "cntSound"
        Me.cntSound.Size = New System.Drawing.Size(1228, 622)
        Me.cntSound.TabIndex = 0
        '
        'tabSoundEngInt
        '
        Me.tabSoundEngInt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabSoundEngInt.Controls.Add(Me.cntSoundEngInt)
        Me.tabSoundEngInt.Location = New System.Drawing.Point(4, 42)
        Me.tabSoundEngInt.Name = "tabSoundEngInt"
        Me.tabSoundEngInt.Size = New System.Drawing.Size(1232, 628)
        Me.tabSoundEngInt.TabIndex = 24
        Me.tabSoundEngInt.Text = "Snd Eng Int"
        '
        'cntSoundEngInt
        '
        Me.cntSoundEngInt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntSoundEngInt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntSoundEngInt.Location = New System.Drawing.Point(0, 0)
        Me.cntSoundEngInt.Name = "cntSoundEngInt"
        Me.cntSoundEngInt.Size = New System.Drawing.Size(1228, 622)
        Me.cntSoundEngInt.TabIndex = 0
        '
        'tabSoundEngExt
        '
        Me.tabSoundEngExt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabSoundEngExt.Controls.Add(Me.cntSoundEngExt)
        Me.tabSoundEngExt.Location = New System.Drawing.Point(4, 42)
        Me.tabSoundEngExt.Name = "tabSoundEngExt"
        Me.tabSoundEngExt.Size = New System.Drawing.Size(1232, 628)
        Me.tabSoundEngExt.TabIndex = 28
        Me.tabSoundEngExt.Text = "Snd Eng Ext"
        '
        'cntSoundEngExt
        '
        Me.cntSoundEngExt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntSoundEngExt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntSoundEngExt.Location = New System.Drawing.Point(0, 0)
        Me.cntSoundEngExt.Name = "cntSoundEngExt"
        Me.cntSoundEngExt.Size = New System.Drawing.Size(1228, 622)
        Me.cntSoundEngExt.TabIndex = 0
        '
        'tabSoundAero
        '
        Me.tabSoundAero.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabSoundAero.Controls.Add(Me.cntSoundAero)
        Me.tabSoundAero.Location = New System.Drawing.Point(4, 42)
        Me.tabSoundAero.Name = "tabSoundAero"
        Me.tabSoundAero.Size = New System.Drawing.Size(1232, 628)
        Me.tabSoundAero.TabIndex = 23
        Me.tabSoundAero.Text = "SoundAero"
        '
        'cntSoundAero
        '
        Me.cntSoundAero.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntSoundAero.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntSoundAero.Location = New System.Drawing.Point(0, 0)
        Me.cntSoundAero.Name = "cntSoundAero"
        Me.cntSoundAero.Size = New System.Drawing.Size(1228, 622)
        Me.cntSoundAero.TabIndex = 0
        '
        'tabLights
        '
        Me.tabLights.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabLights.Controls.Add(Me.cntLights)
        Me.tabLights.Location = New System.Drawing.Point(4, 42)
        Me.tabLights.Name = "tabLights"
        Me.tabLights.Size = New System.Drawing.Size(1232, 628)
        Me.tabLights.TabIndex = 21
        Me.tabLights.Text = "Lights"
        '
        'cntLights
        '
        Me.cntLights.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntLights.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntLights.Location = New System.Drawing.Point(0, 0)
        Me.cntLights.Name = "cntLights"
        Me.cntLights.Size = New System.Drawing.Size(1228, 622)
        Me.cntLights.TabIndex = 0
        '
        'tabSpotLights
        '
        Me.tabSpotLights.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabSpotLights.Controls.Add(Me.cntSpotLight)
        Me.tabSpotLights.Location = New System.Drawing.Point(4, 42)
        Me.tabSpotLights.Name = "tabSpotLights"
        Me.tabSpotLights.Size = New System.Drawing.Size(1232, 628)
        Me.tabSpotLights.TabIndex = 12
        Me.tabSpotLights.Text = "Spot Lights"
        '
        'cntSpotLight
        '
        Me.cntSpotLight.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntSpotLight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntSpotLight.Location = New System.Drawing.Point(0, 0)
        Me.cntSpotLight.Name = "cntSpotLight"
        Me.cntSpotLight.Size = New System.Drawing.Size(1228, 622)
        Me.cntSpotLight.TabIndex = 0
        '
        'tabViews
        '
        Me.tabViews.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabViews.Controls.Add(Me.cntView)
        Me.tabViews.Location = New System.Drawing.Point(4, 42)
        Me.tabViews.Name = "tabViews"
        Me.tabViews.Size = New System.Drawing.Size(1232, 628)
        Me.tabViews.TabIndex = 22
        Me.tabViews.Text = "Views"
        '
        'cntView
        '
        Me.cntView.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntView.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntView.Location = New System.Drawing.Point(0, 0)
        Me.cntView.Name = "cntView"
        Me.cntView.Size = New System.Drawing.Size(1228, 622)
        Me.cntView.TabIndex = 0
        '
        'btnSaveFile
        '
        Me.btnSaveFile.Location = New System.Drawing.Point(1185, 12)
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.Size = New System.Drawing.Size(75, 25)
        Me.btnSaveFile.TabIndex = 30
        Me.btnSaveFile.Text = "Save File"
        Me.btnSaveFile.UseVisualStyleBackColor = True
        '
        'tabModelType
        '
        Me.tabModelType.Controls.Add(Me.tabOldFm)
        Me.tabModelType.Controls.Add(Me.tabAdvFm)
        Me.tabModelType.Location = New System.Drawing.Point(12, 44)
        Me.tabModelType.Name = "tabModelType"
        Me.tabModelType.SelectedIndex = 0
        Me.tabModelType.Size = New System.Drawing.Size(1254, 710)
        Me.tabModelType.TabIndex = 11
        '
        'tabOldFm
        '
        Me.tabOldFm.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabOldFm.Controls.Add(Me.tabMain)
        Me.tabOldFm.Location = New System.Drawing.Point(4, 23)
        Me.tabOldFm.Name = "tabOldFm"
        Me.tabOldFm.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOldFm.Size = New System.Drawing.Size(1246, 683)
        Me.tabOldFm.TabIndex = 0
        Me.tabOldFm.Text = "Old FM"
        '
        'tabAdvFm
        '
        Me.tabAdvFm.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tabAdvFm.Controls.Add(Me.TabControl1)
        Me.tabAdvFm.Location = New System.Drawing.Point(4, 23)
        Me.tabAdvFm.Name = "tabAdvFm"
        Me.tabAdvFm.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAdvFm.Size = New System.Drawing.Size(1246, 683)
        Me.tabAdvFm.TabIndex = 1
        Me.tabAdvFm.Text = "Adv FM"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabAdvAirframe)
        Me.TabControl1.Controls.Add(Me.tabAdvGear)
        Me.TabControl1.Controls.Add(Me.tabAdvAeroData)
        Me.TabControl1.Location = New System.Drawing.Point(8, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1225, 642)
        Me.TabControl1.TabIndex = 11
        '
        'tabAdvAirframe
        '
        Me.tabAdvAirframe.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tabAdvAirframe.Controls.Add(Me.grpAdvAcUsing)
        Me.tabAdvAirframe.Controls.Add(Me.grpAdvFuelTanks)
        Me.tabAdvAirframe.Controls.Add(Me.grpAdvAirframe)
        Me.tabAdvAirframe.Location = New System.Drawing.Point(4, 23)
        Me.tabAdvAirframe.Name = "tabAdvAirframe"
        Me.tabAdvAirframe.Size = New System.Drawing.Size(1217, 615)
        Me.tabAdvAirframe.TabIndex = 7
        Me.tabAdvAirframe.Text = "Adv Airframe"
        '
        'grpAdvAcUsing
        '
        Me.grpAdvAcUsing.Controls.Add(Me.lblAfmAcUsingThisFileInfo)
        Me.grpAdvAcUsing.Controls.Add(Me.dgvAdvAcUsing)
        Me.grpAdvAcUsing.ForeColor = System.Drawing.Color.Black
        Me.grpAdvAcUsing.Location = New System.Drawing.Point(775, 12)
        Me.grpAdvAcUsing.Name = "grpAdvAcUsing"
        Me.grpAdvAcUsing.Size = New System.Drawing.Size(333, 186)
        Me.grpAdvAcUsing.TabIndex = 37
        Me.grpAdvAcUsing.TabStop = False
        Me.grpAdvAcUsing.Text = "AC using this file"
        '
        'lblAfmAcUsingThisFileInfo
        '
        Me.lblAfmAcUsingThisFileInfo.AutoSize = True
        Me.lblAfmAcUsingThisFileInfo.Location = New System.Drawing.Point(10, 166)
        Me.lblAfmAcUsingThisFileInfo.Name = "lblAfmAcUsingThisFileInfo"
        Me.lblAfmAcUsingThisFileInfo.Size = New System.Drawing.Size(265, 14)
        Me.lblAfmAcUsingThisFileInfo.TabIndex = 3
        Me.lblAfmAcUsingThisFileInfo.Text = "Double click to see the aircraft values in the database"
        '
        'dgvAdvAcUsing
        '
        Me.dgvAdvAcUsing.AllowUserToAddRows = False
        Me.dgvAdvAcUsing.AllowUserToDeleteRows = False
        Me.dgvAdvAcUsing.AllowUserToResizeColumns = False
        Me.dgvAdvAcUsing.AllowUserToResizeRows = False
        Me.dgvAdvAcUsing.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvAcUsing.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.AcUsingEmpty})
        Me.dgvAdvAcUsing.Location = New System.Drawing.Point(6, 17)
        Me.dgvAdvAcUsing.Name = "dgvAdvAcUsing"
        Me.dgvAdvAcUsing.RowHeadersVisible = False
        Me.dgvAdvAcUsing.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvAdvAcUsing.Size = New System.Drawing.Size(318, 146)
        Me.dgvAdvAcUsing.TabIndex = 0
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "AC"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 40
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 120
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "CT"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 40
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "Fuel"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'AcUsingEmpty
        '
        Me.AcUsingEmpty.HeaderText = ""
        Me.AcUsingEmpty.Name = "AcUsingEmpty"
        Me.AcUsingEmpty.Width = 16
        '
        'grpAdvFuelTanks
        '
        Me.grpAdvFuelTanks.Controls.Add(Me.lblTotalFuelVal)
        Me.grpAdvFuelTanks.Controls.Add(Me.lblTotalFuel)
        Me.grpAdvFuelTanks.Controls.Add(Me.dgvFuelTanks)
        Me.grpAdvFuelTanks.Controls.Add(Me.numFuelTanks)
        Me.grpAdvFuelTanks.Controls.Add(Me.lblNrFuelTanks)
        Me.grpAdvFuelTanks.Controls.Add(Me.lblAdvFuelInfo)
        Me.grpAdvFuelTanks.ForeColor = System.Drawing.Color.Black
        Me.grpAdvFuelTanks.Location = New System.Drawing.Point(320, 12)
        Me.grpAdvFuelTanks.Name = "grpAdvFuelTanks"
        Me.grpAdvFuelTanks.Size = New System.Drawing.Size(435, 320)
        Me.grpAdvFuelTanks.TabIndex = 36
        Me.grpAdvFuelTanks.TabStop = False
        Me.grpAdvFuelTanks.Text = "Fuel Tank Location"
        '
        'lblTotalFuelVal
        '
        Me.lblTotalFuelVal.Location = New System.Drawing.Point(352, 22)
        Me.lblTotalFuelVal.Name = "lblTotalFuelVal"
        Me.lblTotalFuelVal.Size = New System.Drawing.Size(56, 14)
        Me.lblTotalFuelVal.TabIndex = 5
        '
        'lblTotalFuel
        '
        Me.lblTotalFuel.AutoSize = True
        Me.lblTotalFuel.Location = New System.Drawing.Point(300, 22)
        Me.lblTotalFuel.Name = "lblTotalFuel"
        Me.lblTotalFuel.Size = New System.Drawing.Size(56, 14)
        Me.lblTotalFuel.TabIndex = 4
        Me.lblTotalFuel.Text = "Total Fuel:"
        '
        'dgvFuelTanks
        '
        Me.dgvFuelTanks.AllowUserToAddRows = False
        Me.dgvFuelTanks.AllowUserToDeleteRows = False
        Me.dgvFuelTanks.AllowUserToResizeColumns = False
        Me.dgvFuelTanks.AllowUserToResizeRows = False
        Me.dgvFuelTanks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFuelTanks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59})
        Me.dgvFuelTanks.Location = New System.Drawing.Point(20, 47)
        Me.dgvFuelTanks.Name = "dgvFuelTanks"
        Me.dgvFuelTanks.RowHeadersVisible = False
        Me.dgvFuelTanks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvFuelTanks.Size = New System.Drawing.Size(398, 254)
        Me.dgvFuelTanks.TabIndex = 3
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 30
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.HeaderText = "XCG (300)"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 50
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.HeaderText = "XCG (600)"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 50
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.HeaderText = "YCG"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 50
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.HeaderText = "ZCG"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.Width = 50
        '
        'DataGridViewTextBoxColumn57
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.DataGridViewTextBoxColumn57.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn57.HeaderText = "Qty"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Width = 50
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.HeaderText = "Comment"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.HeaderText = ""
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 15
        '
        'numFuelTanks
        '
        Me.numFuelTanks.Location = New System.Drawing.Point(105, 19)
        Me.numFuelTanks.Name = "numFuelTanks"
        Me.numFuelTanks.Size = New System.Drawing.Size(37, 20)
        Me.numFuelTanks.TabIndex = 2
        '
        'lblNrFuelTanks
        '
        Me.lblNrFuelTanks.AutoSize = True
        Me.lblNrFuelTanks.Location = New System.Drawing.Point(17, 22)
        Me.lblNrFuelTanks.Name = "lblNrFuelTanks"
        Me.lblNrFuelTanks.Size = New System.Drawing.Size(86, 14)
        Me.lblNrFuelTanks.TabIndex = 1
        Me.lblNrFuelTanks.Text = "Nr of Fuel Tanks"
        '
        'lblAdvFuelInfo
        '
        Me.lblAdvFuelInfo.AutoSize = True
        Me.lblAdvFuelInfo.Location = New System.Drawing.Point(144, 22)
        Me.lblAdvFuelInfo.Name = "lblAdvFuelInfo"
        Me.lblAdvFuelInfo.Size = New System.Drawing.Size(111, 14)
        Me.lblAdvFuelInfo.TabIndex = 6
        Me.lblAdvFuelInfo.Text = "(Including drop tanks)"
        '
        'grpAdvAirframe
        '
        Me.grpAdvAirframe.Controls.Add(Me.cboFM)
        Me.grpAdvAirframe.Controls.Add(Me.lblIxzInertiaInfo)
        Me.grpAdvAirframe.Controls.Add(Me.lblFmType)
        Me.grpAdvAirframe.Controls.Add(Me.txtIxzInertia)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvEmptyCgXYZ)
        Me.grpAdvAirframe.Controls.Add(Me.lblIxzInertia)
        Me.grpAdvAirframe.Controls.Add(Me.txtEmptyAcCgX)
        Me.grpAdvAirframe.Controls.Add(Me.lblIzzInertiaInfo)
        Me.grpAdvAirframe.Controls.Add(Me.txtEmptyAcCgY)
        Me.grpAdvAirframe.Controls.Add(Me.txtIzzInertia)
        Me.grpAdvAirframe.Controls.Add(Me.txtEmptyAcCgZ)
        Me.grpAdvAirframe.Controls.Add(Me.lblIzzInertia)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvDesignCgXYZ)
        Me.grpAdvAirframe.Controls.Add(Me.lblIyyInertiaInfo)
        Me.grpAdvAirframe.Controls.Add(Me.txtDesignedCgX)
        Me.grpAdvAirframe.Controls.Add(Me.txtIyyInertia)
        Me.grpAdvAirframe.Controls.Add(Me.txtDesignedCgY)
        Me.grpAdvAirframe.Controls.Add(Me.lblIyyInertia)
        Me.grpAdvAirframe.Controls.Add(Me.txtDesignedCgZ)
        Me.grpAdvAirframe.Controls.Add(Me.lblIxxInertiaInfo)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvLodCenterCgXYZ)
        Me.grpAdvAirframe.Controls.Add(Me.txtIxxInertia)
        Me.grpAdvAirframe.Controls.Add(Me.txtLodCenterX)
        Me.grpAdvAirframe.Controls.Add(Me.lblIxxInertia)
        Me.grpAdvAirframe.Controls.Add(Me.txtLodCenterY)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvRefAreaInfo)
        Me.grpAdvAirframe.Controls.Add(Me.txtLodCenterZ)
        Me.grpAdvAirframe.Controls.Add(Me.txtAdvRefArea)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvMeanC)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvRefArea)
        Me.grpAdvAirframe.Controls.Add(Me.txtMeanChord)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvWingSpanInfo)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvWingSpan)
        Me.grpAdvAirframe.Controls.Add(Me.lblAdvMeanCInfo)
        Me.grpAdvAirframe.Controls.Add(Me.txtWingSpan)
        Me.grpAdvAirframe.ForeColor = System.Drawing.Color.Black
        Me.grpAdvAirframe.Location = New System.Drawing.Point(17, 12)
        Me.grpAdvAirframe.Name = "grpAdvAirframe"
        Me.grpAdvAirframe.Size = New System.Drawing.Size(278, 320)
        Me.grpAdvAirframe.TabIndex = 35
        Me.grpAdvAirframe.TabStop = False
        Me.grpAdvAirframe.Text = "Airframe"
        '
        'cboFM
        '
        Me.cboFM.FormattingEnabled = True
        Me.cboFM.Items.AddRange(New Object() {"", "Manual", "Fly-By-Wire"})
        Me.cboFM.Location = New System.Drawing.Point(85, 18)
        Me.cboFM.Name = "cboFM"
        Me.cboFM.Size = New System.Drawing.Size(84, 22)
        Me.cboFM.TabIndex = 1
        '
        'lblIxzInertiaInfo
        '
        Me.lblIxzInertiaInfo.AutoSize = True
        Me.lblIxzInertiaInfo.Location = New System.Drawing.Point(154, 294)
        Me.lblIxzInertiaInfo.Name = "lblIxzInertiaInfo"
        Me.lblIxzInertiaInfo.Size = New System.Drawing.Size(51, 14)
        Me.lblIxzInertiaInfo.TabIndex = 34
        Me.lblIxzInertiaInfo.Text = "/ CG axis"
        '
        'lblFmType
        '
        Me.lblFmType.AutoSize = True
        Me.lblFmType.Location = New System.Drawing.Point(20, 22)
        Me.lblFmType.Name = "lblFmType"
        Me.lblFmType.Size = New System.Drawing.Size(63, 14)
        Me.lblFmType.TabIndex = 0
        Me.lblFmType.Text = "Flight Model"
        '
        'txtIxzInertia
        '
        Me.txtIxzInertia.Location = New System.Drawing.Point(98, 291)
        Me.txtIxzInertia.Name = "txtIxzInertia"
        Me.txtIxzInertia.Size = New System.Drawing.Size(50, 20)
        Me.txtIxzInertia.TabIndex = 33
        '
        'lblAdvEmptyCgXYZ
        '
        Me.lblAdvEmptyCgXYZ.AutoSize = True
        Me.lblAdvEmptyCgXYZ.Location = New System.Drawing.Point(20, 60)
        Me.lblAdvEmptyCgXYZ.Name = "lblAdvEmptyCgXYZ"
        Me.lblAdvEmptyCgXYZ.Size = New System.Drawing.Size(72, 14)
        Me.lblAdvEmptyCgXYZ.TabIndex = 2
        Me.lblAdvEmptyCgXYZ.Text = "Empty AC CG"
        '
        'lblIxzInertia
        '
        Me.lblIxzInertia.AutoSize = True
        Me.lblIxzInertia.Location = New System.Drawing.Point(20, 294)
        Me.lblIxzInertia.Name = "lblIxzInertia"
        Me.lblIxzInertia.Size = New System.Drawing.Size(55, 14)
        Me.lblIxzInertia.TabIndex = 32
        Me.lblIxzInertia.Text = "IXZ Inertia"
        '
        'txtEmptyAcCgX
        '
        Me.txtEmptyAcCgX.Location = New System.Drawing.Point(98, 57)
        Me.txtEmptyAcCgX.Name = "txtEmptyAcCgX"
        Me.txtEmptyAcCgX.Size = New System.Drawing.Size(50, 20)
        Me.txtEmptyAcCgX.TabIndex = 3
        '
        'lblIzzInertiaInfo
        '
        Me.lblIzzInertiaInfo.AutoSize = True
        Me.lblIzzInertiaInfo.Location = New System.Drawing.Point(154, 268)
        Me.lblIzzInertiaInfo.Name = "lblIzzInertiaInfo"
        Me.lblIzzInertiaInfo.Size = New System.Drawing.Size(51, 14)
        Me.lblIzzInertiaInfo.TabIndex = 31
        Me.lblIzzInertiaInfo.Text = "/ CG axis"
        '
        'txtEmptyAcCgY
        '
        Me.txtEmptyAcCgY.Location = New System.Drawing.Point(154, 57)
        Me.txtEmptyAcCgY.Name = "txtEmptyAcCgY"
        Me.txtEmptyAcCgY.Size = New System.Drawing.Size(50, 20)
        Me.txtEmptyAcCgY.TabIndex = 4
        '
        'txtIzzInertia
        '
        Me.txtIzzInertia.Location = New System.Drawing.Point(98, 265)
        Me.txtIzzInertia.Name = "txtIzzInertia"
        Me.txtIzzInertia.Size = New System.Drawing.Size(50, 20)
        Me.txtIzzInertia.TabIndex = 30
        '
        'txtEmptyAcCgZ
        '
        Me.txtEmptyAcCgZ.Location = New System.Drawing.Point(210, 57)
        Me.txtEmptyAcCgZ.Name = "txtEmptyAcCgZ"
        Me.txtEmptyAcCgZ.Size = New System.Drawing.Size(50, 20)
        Me.txtEmptyAcCgZ.TabIndex = 5
        '
        'lblIzzInertia
        '
        Me.lblIzzInertia.AutoSize = True
        Me.lblIzzInertia.Location = New System.Drawing.Point(20, 268)
        Me.lblIzzInertia.Name = "lblIzzInertia"
        Me.lblIzzInertia.Size = New System.Drawing.Size(56, 14)
        Me.lblIzzInertia.TabIndex = 29
        Me.lblIzzInertia.Text = "IZZ Inertia"
        '
        'lblAdvDesignCgXYZ
        '
        Me.lblAdvDesignCgXYZ.AutoSize = True
        Me.lblAdvDesignCgXYZ.Location = New System.Drawing.Point(20, 80)
        Me.lblAdvDesignCgXYZ.Name = "lblAdvDesignCgXYZ"
        Me.lblAdvDesignCgXYZ.Size = New System.Drawing.Size(71, 14)
        Me.lblAdvDesignCgXYZ.TabIndex = 6
        Me.lblAdvDesignCgXYZ.Text = "Design AC CG"
        '
        'lblIyyInertiaInfo
        '
        Me.lblIyyInertiaInfo.AutoSize = True
        Me.lblIyyInertiaInfo.Location = New System.Drawing.Point(154, 242)
        Me.lblIyyInertiaInfo.Name = "lblIyyInertiaInfo"
        Me.lblIyyInertiaInfo.Size = New System.Drawing.Size(51, 14)
        Me.lblIyyInertiaInfo.TabIndex = 28
        Me.lblIyyInertiaInfo.Text = "/ CG axis"
        '
        'txtDesignedCgX
        '
        Me.txtDesignedCgX.Location = New System.Drawing.Point(98, 77)
        Me.txtDesignedCgX.Name = "txtDesignedCgX"
        Me.txtDesignedCgX.Size = New System.Drawing.Size(50, 20)
        Me.txtDesignedCgX.TabIndex = 7
        '
        'txtIyyInertia
        '
        Me.txtIyyInertia.Location = New System.Drawing.Point(98, 239)
        Me.txtIyyInertia.Name = "txtIyyInertia"
        Me.txtIyyInertia.Size = New System.Drawing.Size(50, 20)
        Me.txtIyyInertia.TabIndex = 27
        '
        'txtDesignedCgY
        '
        Me.txtDesignedCgY.Location = New System.Drawing.Point(154, 77)
        Me.txtDesignedCgY.Name = "txtDesignedCgY"
        Me.txtDesignedCgY.Size = New System.Drawing.Size(50, 20)
        Me.txtDesignedCgY.TabIndex = 8
        '
        'lblIyyInertia
        '
        Me.lblIyyInertia.AutoSize = True
        Me.lblIyyInertia.Location = New System.Drawing.Point(20, 242)
        Me.lblIyyInertia.Name = "lblIyyInertia"
        Me.lblIyyInertia.Size = New System.Drawing.Size(56, 14)
        Me.lblIyyInertia.TabIndex = 26
        Me.lblIyyInertia.Text = "IYY Inertia"
        '
        'txtDesignedCgZ
        '
        Me.txtDesignedCgZ.Location = New System.Drawing.Point(210, 77)
        Me.txtDesignedCgZ.Name = "txtDesignedCgZ"
        Me.txtDesignedCgZ.Size = New System.Drawing.Size(50, 20)
        Me.txtDesignedCgZ.TabIndex = 9
        '
        'lblIxxInertiaInfo
        '
        Me.lblIxxInertiaInfo.AutoSize = True
        Me.lblIxxInertiaInfo.Location = New System.Drawing.Point(154, 216)
        Me.lblIxxInertiaInfo.Name = "lblIxxInertiaInfo"
        Me.lblIxxInertiaInfo.Size = New System.Drawing.Size(51, 14)
        Me.lblIxxInertiaInfo.TabIndex = 25
        Me.lblIxxInertiaInfo.Text = "/ CG axis"
        '
        'lblAdvLodCenterCgXYZ
        '
        Me.lblAdvLodCenterCgXYZ.AutoSize = True
        Me.lblAdvLodCenterCgXYZ.Location = New System.Drawing.Point(17, 176)
        Me.lblAdvLodCenterCgXYZ.Name = "lblAdvLodCenterCgXYZ"
        Me.lblAdvLodCenterCgXYZ.Size = New System.Drawing.Size(66, 14)
        Me.lblAdvLodCenterCgXYZ.TabIndex = 10
        Me.lblAdvLodCenterCgXYZ.Text = "LOD Center"
        '
        'txtIxxInertia
        '
        Me.txtIxxInertia.Location = New System.Drawing.Point(98, 213)
        Me.txtIxxInertia.Name = "txtIxxInertia"
        Me.txtIxxInertia.Size = New System.Drawing.Size(50, 20)
        Me.txtIxxInertia.TabIndex = 24
        '
        'txtLodCenterX
        '
        Me.txtLodCenterX.Location = New System.Drawing.Point(98, 193)
        Me.txtLodCenterX.Name = "txtLodCenterX"
        Me.txtLodCenterX.Size = New System.Drawing.Size(50, 20)
        Me.txtLodCenterX.TabIndex = 11
        '
        'lblIxxInertia
        '
        Me.lblIxxInertia.AutoSize = True
        Me.lblIxxInertia.Location = New System.Drawing.Point(20, 216)
        Me.lblIxxInertia.Name = "lblIxxInertia"
        Me.lblIxxInertia.Size = New System.Drawing.Size(56, 14)
        Me.lblIxxInertia.TabIndex = 23
        Me.lblIxxInertia.Text = "IXX Inertia"
        '
        'txtLodCenterY
        '
        Me.txtLodCenterY.Location = New System.Drawing.Point(154, 193)
        Me.txtLodCenterY.Name = "txtLodCenterY"
        Me.txtLodCenterY.Size = New System.Drawing.Size(50, 20)
        Me.txtLodCenterY.TabIndex = 12
        '
        'lblAdvRefAreaInfo
        '
        Me.lblAdvRefAreaInfo.AutoSize = True
        Me.lblAdvRefAreaInfo.Location = New System.Drawing.Point(154, 102)
        Me.lblAdvRefAreaInfo.Name = "lblAdvRefAreaInfo"
        Me.lblAdvRefAreaInfo.Size = New System.Drawing.Size(82, 14)
        Me.lblAdvRefAreaInfo.TabIndex = 22
        Me.lblAdvRefAreaInfo.Text = "sqft, in square"
        '
        'txtLodCenterZ
        '
        Me.txtLodCenterZ.Location = New System.Drawing.Point(210, 193)
        Me.txtLodCenterZ.Name = "txtLodCenterZ"
        Me.txtLodCenterZ.Size = New System.Drawing.Size(50, 20)
        Me.txtLodCenterZ.TabIndex = 13
        '
        'txtAdvRefArea
        '
        Me.txtAdvRefArea.Location = New System.Drawing.Point(98, 99)
        Me.txtAdvRefArea.Name = "txtAdvRefArea"
        Me.txtAdvRefArea.Size = New System.Drawing.Size(50, 20)
        Me.txtAdvRefArea.TabIndex = 21
        '
        'lblAdvMeanC
        '
        Me.lblAdvMeanC.AutoSize = True
        Me.lblAdvMeanC.Location = New System.Drawing.Point(20, 128)
        Me.lblAdvMeanC.Name = "lblAdvMeanC"
        Me.lblAdvMeanC.Size = New System.Drawing.Size(58, 14)
        Me.lblAdvMeanC.TabIndex = 14
        Me.lblAdvMeanC.Text = "Mean Chord"
        '
        'lblAdvRefArea
        '
        Me.lblAdvRefArea.AutoSize = True
        Me.lblAdvRefArea.Location = New System.Drawing.Point(20, 102)
        Me.lblAdvRefArea.Name = "lblAdvRefArea"
        Me.lblAdvRefArea.Size = New System.Drawing.Size(63, 14)
        Me.lblAdvRefArea.TabIndex = 20
        Me.lblAdvRefArea.Text = "Reference A"
        '
        'txtMeanChord
        '
        Me.txtMeanChord.Location = New System.Drawing.Point(98, 125)
        Me.txtMeanChord.Name = "txtMeanChord"
        Me.txtMeanChord.Size = New System.Drawing.Size(50, 20)
        Me.txtMeanChord.TabIndex = 15
        '
        'lblAdvWingSpanInfo
        '
        Me.lblAdvWingSpanInfo.AutoSize = True
        Me.lblAdvWingSpanInfo.Location = New System.Drawing.Point(154, 154)
        Me.lblAdvWingSpanInfo.Name = "lblAdvWingSpanInfo"
        Me.lblAdvWingSpanInfo.Size = New System.Drawing.Size(20, 14)
        Me.lblAdvWingSpanInfo.TabIndex = 18
        Me.lblAdvWingSpanInfo.Text = "ft."
        '
        'lblAdvWingSpan
        '
        Me.lblAdvWingSpan.AutoSize = True
        Me.lblAdvWingSpan.Location = New System.Drawing.Point(20, 154)
        Me.lblAdvWingSpan.Name = "lblAdvWingSpan"
        Me.lblAdvWingSpan.Size = New System.Drawing.Size(64, 14)
        Me.lblAdvWingSpan.TabIndex = 16
        Me.lblAdvWingSpan.Text = "All Wing Span"
        '
        'lblAdvMeanCInfo
        '
        Me.lblAdvMeanCInfo.AutoSize = True
        Me.lblAdvMeanCInfo.Location = New System.Drawing.Point(154, 128)
        Me.lblAdvMeanCInfo.Name = "lblAdvMeanCInfo"
        Me.lblAdvMeanCInfo.Size = New System.Drawing.Size(13, 14)
        Me.lblAdvMeanCInfo.TabIndex = 19
        Me.lblAdvMeanCInfo.Text = "ft"
        '
        'txtWingSpan
        '
        Me.txtWingSpan.Location = New System.Drawing.Point(98, 151)
        Me.txtWingSpan.Name = "txtWingSpan"
        Me.txtWingSpan.Size = New System.Drawing.Size(50, 20)
        Me.txtWingSpan.TabIndex = 17
    End Sub


End Class
