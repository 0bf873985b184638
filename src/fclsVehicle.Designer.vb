<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsVehicle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.grpBasicData = New System.Windows.Forms.GroupBox()
        Me.btnFlags = New System.Windows.Forms.Button()
        Me.txtCallSlot = New System.Windows.Forms.TextBox()
        Me.lblCallSlot = New System.Windows.Forms.Label()
        Me.txtFlags = New System.Windows.Forms.TextBox()
        Me.txtCrew = New System.Windows.Forms.TextBox()
        Me.lblCrew = New System.Windows.Forms.Label()
        Me.txtEngNoise = New System.Windows.Forms.TextBox()
        Me.lblEngNoise = New System.Windows.Forms.Label()
        Me.txtRadarCS = New System.Windows.Forms.TextBox()
        Me.lblRadarCS = New System.Windows.Forms.Label()
        Me.txtCallsign = New System.Windows.Forms.TextBox()
        Me.lblCallsign = New System.Windows.Forms.Label()
        Me.txtMaxSpd = New System.Windows.Forms.TextBox()
        Me.lblMaxSpd = New System.Windows.Forms.Label()
        Me.txtCruiseAlt = New System.Windows.Forms.TextBox()
        Me.lblCruiseAlt = New System.Windows.Forms.Label()
        Me.txtMinAlt = New System.Windows.Forms.TextBox()
        Me.lblMinAlt = New System.Windows.Forms.Label()
        Me.txtMaxAlt = New System.Windows.Forms.TextBox()
        Me.lblMaxAlt = New System.Windows.Forms.Label()
        Me.txtECMStrength = New System.Windows.Forms.TextBox()
        Me.lblECMStrength = New System.Windows.Forms.Label()
        Me.txtHitPoints = New System.Windows.Forms.TextBox()
        Me.lblHitPoints = New System.Windows.Forms.Label()
        Me.txtFuelRate = New System.Windows.Forms.TextBox()
        Me.lblFuelRate = New System.Windows.Forms.Label()
        Me.txtFuel = New System.Windows.Forms.TextBox()
        Me.lblFuel = New System.Windows.Forms.Label()
        Me.txtEmptyWeight = New System.Windows.Forms.TextBox()
        Me.lblEmptyWeight = New System.Windows.Forms.Label()
        Me.txtMTOW = New System.Windows.Forms.TextBox()
        Me.lblMTOW = New System.Windows.Forms.Label()
        Me.txtIR = New System.Windows.Forms.TextBox()
        Me.lblIR = New System.Windows.Forms.Label()
        Me.txtVisSig = New System.Windows.Forms.TextBox()
        Me.lblVisSig = New System.Windows.Forms.Label()
        Me.txtRadarPtr = New System.Windows.Forms.TextBox()
        Me.txtNCTR = New System.Windows.Forms.TextBox()
        Me.lblNCTR = New System.Windows.Forms.Label()
        Me.txtCTRecd = New System.Windows.Forms.TextBox()
        Me.txtVclNo = New System.Windows.Forms.TextBox()
        Me.lblVCLNo = New System.Windows.Forms.Label()
        Me.btnCTRecd = New System.Windows.Forms.Button()
        Me.btnRadarPtr = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpStats = New System.Windows.Forms.GroupBox()
        Me.dgvStats = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpDamage = New System.Windows.Forms.GroupBox()
        Me.dgvDamage = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtACD = New System.Windows.Forms.TextBox()
        Me.btnACD = New System.Windows.Forms.Button()
        Me.grpHptWpn = New System.Windows.Forms.GroupBox()
        Me.dgvHptWpn = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblIndex = New System.Windows.Forms.Label()
        Me.btnSeeModel = New System.Windows.Forms.Button()
        Me.grpBasicData.SuspendLayout()
        Me.grpStats.SuspendLayout()
        CType(Me.dgvStats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDamage.SuspendLayout()
        CType(Me.dgvDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHptWpn.SuspendLayout()
        CType(Me.dgvHptWpn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(28, 21)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(156, 31)
        Me.txtName.TabIndex = 0
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpBasicData
        '
        Me.grpBasicData.Controls.Add(Me.btnFlags)
        Me.grpBasicData.Controls.Add(Me.txtCallSlot)
        Me.grpBasicData.Controls.Add(Me.lblCallSlot)
        Me.grpBasicData.Controls.Add(Me.txtFlags)
        Me.grpBasicData.Controls.Add(Me.txtCrew)
        Me.grpBasicData.Controls.Add(Me.lblCrew)
        Me.grpBasicData.Controls.Add(Me.txtEngNoise)
        Me.grpBasicData.Controls.Add(Me.lblEngNoise)
        Me.grpBasicData.Controls.Add(Me.txtRadarCS)
        Me.grpBasicData.Controls.Add(Me.lblRadarCS)
        Me.grpBasicData.Controls.Add(Me.txtCallsign)
        Me.grpBasicData.Controls.Add(Me.lblCallsign)
        Me.grpBasicData.Controls.Add(Me.txtMaxSpd)
        Me.grpBasicData.Controls.Add(Me.lblMaxSpd)
        Me.grpBasicData.Controls.Add(Me.txtCruiseAlt)
        Me.grpBasicData.Controls.Add(Me.lblCruiseAlt)
        Me.grpBasicData.Controls.Add(Me.txtMinAlt)
        Me.grpBasicData.Controls.Add(Me.lblMinAlt)
        Me.grpBasicData.Controls.Add(Me.txtMaxAlt)
        Me.grpBasicData.Controls.Add(Me.lblMaxAlt)
        Me.grpBasicData.Controls.Add(Me.txtECMStrength)
        Me.grpBasicData.Controls.Add(Me.lblECMStrength)
        Me.grpBasicData.Controls.Add(Me.txtHitPoints)
        Me.grpBasicData.Controls.Add(Me.lblHitPoints)
        Me.grpBasicData.Controls.Add(Me.txtFuelRate)
        Me.grpBasicData.Controls.Add(Me.lblFuelRate)
        Me.grpBasicData.Controls.Add(Me.txtFuel)
        Me.grpBasicData.Controls.Add(Me.lblFuel)
        Me.grpBasicData.Controls.Add(Me.txtEmptyWeight)
        Me.grpBasicData.Controls.Add(Me.lblEmptyWeight)
        Me.grpBasicData.Controls.Add(Me.txtMTOW)
        Me.grpBasicData.Controls.Add(Me.lblMTOW)
        Me.grpBasicData.ForeColor = System.Drawing.Color.Black
        Me.grpBasicData.Location = New System.Drawing.Point(28, 77)
        Me.grpBasicData.Name = "grpBasicData"
        Me.grpBasicData.Size = New System.Drawing.Size(745, 202)
        Me.grpBasicData.TabIndex = 1
        Me.grpBasicData.TabStop = False
        Me.grpBasicData.Text = "Basic Data"
        '
        'btnFlags
        '
        Me.btnFlags.Location = New System.Drawing.Point(304, 107)
        Me.btnFlags.Name = "btnFlags"
        Me.btnFlags.Size = New System.Drawing.Size(60, 23)
        Me.btnFlags.TabIndex = 32
        Me.btnFlags.Text = "Flags"
        Me.btnFlags.UseVisualStyleBackColor = True
        '
        'txtCallSlot
        '
        Me.txtCallSlot.Location = New System.Drawing.Point(379, 136)
        Me.txtCallSlot.Name = "txtCallSlot"
        Me.txtCallSlot.Size = New System.Drawing.Size(62, 20)
        Me.txtCallSlot.TabIndex = 31
        '
        'lblCallSlot
        '
        Me.lblCallSlot.AutoSize = True
        Me.lblCallSlot.Location = New System.Drawing.Point(309, 139)
        Me.lblCallSlot.Name = "lblCallSlot"
        Me.lblCallSlot.Size = New System.Drawing.Size(45, 13)
        Me.lblCallSlot.TabIndex = 30
        Me.lblCallSlot.Text = "Call Slot"
        '
        'txtFlags
        '
        Me.txtFlags.Enabled = False
        Me.txtFlags.Location = New System.Drawing.Point(379, 109)
        Me.txtFlags.Name = "txtFlags"
        Me.txtFlags.Size = New System.Drawing.Size(62, 20)
        Me.txtFlags.TabIndex = 29
        '
        'txtCrew
        '
        Me.txtCrew.Location = New System.Drawing.Point(379, 83)
        Me.txtCrew.Name = "txtCrew"
        Me.txtCrew.Size = New System.Drawing.Size(62, 20)
        Me.txtCrew.TabIndex = 27
        '
        'lblCrew
        '
        Me.lblCrew.AutoSize = True
        Me.lblCrew.Location = New System.Drawing.Point(309, 86)
        Me.lblCrew.Name = "lblCrew"
        Me.lblCrew.Size = New System.Drawing.Size(31, 13)
        Me.lblCrew.TabIndex = 26
        Me.lblCrew.Text = "Crew"
        '
        'txtEngNoise
        '
        Me.txtEngNoise.Location = New System.Drawing.Point(379, 56)
        Me.txtEngNoise.Name = "txtEngNoise"
        Me.txtEngNoise.Size = New System.Drawing.Size(62, 20)
        Me.txtEngNoise.TabIndex = 25
        '
        'lblEngNoise
        '
        Me.lblEngNoise.AutoSize = True
        Me.lblEngNoise.Location = New System.Drawing.Point(309, 59)
        Me.lblEngNoise.Name = "lblEngNoise"
        Me.lblEngNoise.Size = New System.Drawing.Size(70, 13)
        Me.lblEngNoise.TabIndex = 24
        Me.lblEngNoise.Text = "Engine Noise"
        '
        'txtRadarCS
        '
        Me.txtRadarCS.Location = New System.Drawing.Point(379, 29)
        Me.txtRadarCS.Name = "txtRadarCS"
        Me.txtRadarCS.Size = New System.Drawing.Size(62, 20)
        Me.txtRadarCS.TabIndex = 23
        '
        'lblRadarCS
        '
        Me.lblRadarCS.AutoSize = True
        Me.lblRadarCS.Location = New System.Drawing.Point(309, 32)
        Me.lblRadarCS.Name = "lblRadarCS"
        Me.lblRadarCS.Size = New System.Drawing.Size(53, 13)
        Me.lblRadarCS.TabIndex = 22
        Me.lblRadarCS.Text = "Radar CS"
        '
        'txtCallsign
        '
        Me.txtCallsign.Location = New System.Drawing.Point(221, 136)
        Me.txtCallsign.Name = "txtCallsign"
        Me.txtCallsign.Size = New System.Drawing.Size(62, 20)
        Me.txtCallsign.TabIndex = 21
        '
        'lblCallsign
        '
        Me.lblCallsign.AutoSize = True
        Me.lblCallsign.Location = New System.Drawing.Point(160, 139)
        Me.lblCallsign.Name = "lblCallsign"
        Me.lblCallsign.Size = New System.Drawing.Size(43, 13)
        Me.lblCallsign.TabIndex = 20
        Me.lblCallsign.Text = "Callsign"
        '
        'txtMaxSpd
        '
        Me.txtMaxSpd.Location = New System.Drawing.Point(221, 109)
        Me.txtMaxSpd.Name = "txtMaxSpd"
        Me.txtMaxSpd.Size = New System.Drawing.Size(62, 20)
        Me.txtMaxSpd.TabIndex = 19
        '
        'lblMaxSpd
        '
        Me.lblMaxSpd.AutoSize = True
        Me.lblMaxSpd.Location = New System.Drawing.Point(160, 112)
        Me.lblMaxSpd.Name = "lblMaxSpd"
        Me.lblMaxSpd.Size = New System.Drawing.Size(61, 13)
        Me.lblMaxSpd.TabIndex = 18
        Me.lblMaxSpd.Text = "Max Speed"
        '
        'txtCruiseAlt
        '
        Me.txtCruiseAlt.Location = New System.Drawing.Point(221, 83)
        Me.txtCruiseAlt.Name = "txtCruiseAlt"
        Me.txtCruiseAlt.Size = New System.Drawing.Size(62, 20)
        Me.txtCruiseAlt.TabIndex = 17
        '
        'lblCruiseAlt
        '
        Me.lblCruiseAlt.AutoSize = True
        Me.lblCruiseAlt.Location = New System.Drawing.Point(160, 86)
        Me.lblCruiseAlt.Name = "lblCruiseAlt"
        Me.lblCruiseAlt.Size = New System.Drawing.Size(51, 13)
        Me.lblCruiseAlt.TabIndex = 16
        Me.lblCruiseAlt.Text = "Cruise Alt"
        '
        'txtMinAlt
        '
        Me.txtMinAlt.Location = New System.Drawing.Point(221, 56)
        Me.txtMinAlt.Name = "txtMinAlt"
        Me.txtMinAlt.Size = New System.Drawing.Size(62, 20)
        Me.txtMinAlt.TabIndex = 15
        '
        'lblMinAlt
        '
        Me.lblMinAlt.AutoSize = True
        Me.lblMinAlt.Location = New System.Drawing.Point(160, 59)
        Me.lblMinAlt.Name = "lblMinAlt"
        Me.lblMinAlt.Size = New System.Drawing.Size(39, 13)
        Me.lblMinAlt.TabIndex = 14
        Me.lblMinAlt.Text = "Min Alt"
        '
        'txtMaxAlt
        '
        Me.txtMaxAlt.Location = New System.Drawing.Point(221, 29)
        Me.txtMaxAlt.Name = "txtMaxAlt"
        Me.txtMaxAlt.Size = New System.Drawing.Size(62, 20)
        Me.txtMaxAlt.TabIndex = 13
        '
        'lblMaxAlt
        '
        Me.lblMaxAlt.AutoSize = True
        Me.lblMaxAlt.Location = New System.Drawing.Point(160, 32)
        Me.lblMaxAlt.Name = "lblMaxAlt"
        Me.lblMaxAlt.Size = New System.Drawing.Size(42, 13)
        Me.lblMaxAlt.TabIndex = 12
        Me.lblMaxAlt.Text = "Max Alt"
        '
        'txtECMStrength
        '
        Me.txtECMStrength.Location = New System.Drawing.Point(74, 168)
        Me.txtECMStrength.Name = "txtECMStrength"
        Me.txtECMStrength.Size = New System.Drawing.Size(62, 20)
        Me.txtECMStrength.TabIndex = 11
        '
        'lblECMStrength
        '
        Me.lblECMStrength.Location = New System.Drawing.Point(21, 163)
        Me.lblECMStrength.Name = "lblECMStrength"
        Me.lblECMStrength.Size = New System.Drawing.Size(53, 30)
        Me.lblECMStrength.TabIndex = 10
        Me.lblECMStrength.Text = "ECM Strength"
        '
        'txtHitPoints
        '
        Me.txtHitPoints.Location = New System.Drawing.Point(74, 136)
        Me.txtHitPoints.Name = "txtHitPoints"
        Me.txtHitPoints.Size = New System.Drawing.Size(62, 20)
        Me.txtHitPoints.TabIndex = 9
        '
        'lblHitPoints
        '
        Me.lblHitPoints.AutoSize = True
        Me.lblHitPoints.Location = New System.Drawing.Point(21, 139)
        Me.lblHitPoints.Name = "lblHitPoints"
        Me.lblHitPoints.Size = New System.Drawing.Size(52, 13)
        Me.lblHitPoints.TabIndex = 8
        Me.lblHitPoints.Text = "Hit Points"
        '
        'txtFuelRate
        '
        Me.txtFuelRate.Location = New System.Drawing.Point(74, 109)
        Me.txtFuelRate.Name = "txtFuelRate"
        Me.txtFuelRate.Size = New System.Drawing.Size(62, 20)
        Me.txtFuelRate.TabIndex = 7
        '
        'lblFuelRate
        '
        Me.lblFuelRate.AutoSize = True
        Me.lblFuelRate.Location = New System.Drawing.Point(21, 112)
        Me.lblFuelRate.Name = "lblFuelRate"
        Me.lblFuelRate.Size = New System.Drawing.Size(53, 13)
        Me.lblFuelRate.TabIndex = 6
        Me.lblFuelRate.Text = "Fuel Rate"
        '
        'txtFuel
        '
        Me.txtFuel.Location = New System.Drawing.Point(74, 83)
        Me.txtFuel.Name = "txtFuel"
        Me.txtFuel.Size = New System.Drawing.Size(62, 20)
        Me.txtFuel.TabIndex = 5
        '
        'lblFuel
        '
        Me.lblFuel.AutoSize = True
        Me.lblFuel.Location = New System.Drawing.Point(21, 86)
        Me.lblFuel.Name = "lblFuel"
        Me.lblFuel.Size = New System.Drawing.Size(27, 13)
        Me.lblFuel.TabIndex = 4
        Me.lblFuel.Text = "Fuel"
        '
        'txtEmptyWeight
        '
        Me.txtEmptyWeight.Location = New System.Drawing.Point(74, 56)
        Me.txtEmptyWeight.Name = "txtEmptyWeight"
        Me.txtEmptyWeight.Size = New System.Drawing.Size(62, 20)
        Me.txtEmptyWeight.TabIndex = 3
        '
        'lblEmptyWeight
        '
        Me.lblEmptyWeight.Location = New System.Drawing.Point(21, 52)
        Me.lblEmptyWeight.Name = "lblEmptyWeight"
        Me.lblEmptyWeight.Size = New System.Drawing.Size(42, 30)
        Me.lblEmptyWeight.TabIndex = 2
        Me.lblEmptyWeight.Text = "Empty Weight"
        '
        'txtMTOW
        '
        Me.txtMTOW.Location = New System.Drawing.Point(74, 29)
        Me.txtMTOW.Name = "txtMTOW"
        Me.txtMTOW.Size = New System.Drawing.Size(62, 20)
        Me.txtMTOW.TabIndex = 1
        '
        'lblMTOW
        '
        Me.lblMTOW.AutoSize = True
        Me.lblMTOW.Location = New System.Drawing.Point(21, 32)
        Me.lblMTOW.Name = "lblMTOW"
        Me.lblMTOW.Size = New System.Drawing.Size(42, 13)
        Me.lblMTOW.TabIndex = 0
        Me.lblMTOW.Text = "MTOW"
        '
        'txtIR
        '
        Me.txtIR.Location = New System.Drawing.Point(518, 53)
        Me.txtIR.Name = "txtIR"
        Me.txtIR.Size = New System.Drawing.Size(62, 20)
        Me.txtIR.TabIndex = 37
        '
        'lblIR
        '
        Me.lblIR.AutoSize = True
        Me.lblIR.Location = New System.Drawing.Point(473, 56)
        Me.lblIR.Name = "lblIR"
        Me.lblIR.Size = New System.Drawing.Size(18, 13)
        Me.lblIR.TabIndex = 36
        Me.lblIR.Text = "IR"
        '
        'txtVisSig
        '
        Me.txtVisSig.Location = New System.Drawing.Point(518, 21)
        Me.txtVisSig.Name = "txtVisSig"
        Me.txtVisSig.Size = New System.Drawing.Size(62, 20)
        Me.txtVisSig.TabIndex = 35
        '
        'lblVisSig
        '
        Me.lblVisSig.AutoSize = True
        Me.lblVisSig.Location = New System.Drawing.Point(473, 24)
        Me.lblVisSig.Name = "lblVisSig"
        Me.lblVisSig.Size = New System.Drawing.Size(39, 13)
        Me.lblVisSig.TabIndex = 34
        Me.lblVisSig.Text = "Vis Sig"
        '
        'txtRadarPtr
        '
        Me.txtRadarPtr.Location = New System.Drawing.Point(398, 53)
        Me.txtRadarPtr.Name = "txtRadarPtr"
        Me.txtRadarPtr.Size = New System.Drawing.Size(62, 20)
        Me.txtRadarPtr.TabIndex = 33
        '
        'txtNCTR
        '
        Me.txtNCTR.Location = New System.Drawing.Point(398, 21)
        Me.txtNCTR.Name = "txtNCTR"
        Me.txtNCTR.Size = New System.Drawing.Size(62, 20)
        Me.txtNCTR.TabIndex = 31
        '
        'lblNCTR
        '
        Me.lblNCTR.Location = New System.Drawing.Point(346, 17)
        Me.lblNCTR.Name = "lblNCTR"
        Me.lblNCTR.Size = New System.Drawing.Size(46, 28)
        Me.lblNCTR.TabIndex = 30
        Me.lblNCTR.Text = "NCTR/ Cockpit"
        '
        'txtCTRecd
        '
        Me.txtCTRecd.Location = New System.Drawing.Point(260, 53)
        Me.txtCTRecd.Name = "txtCTRecd"
        Me.txtCTRecd.Size = New System.Drawing.Size(62, 20)
        Me.txtCTRecd.TabIndex = 29
        '
        'txtVclNo
        '
        Me.txtVclNo.Location = New System.Drawing.Point(260, 21)
        Me.txtVclNo.Name = "txtVclNo"
        Me.txtVclNo.Size = New System.Drawing.Size(62, 20)
        Me.txtVclNo.TabIndex = 27
        '
        'lblVCLNo
        '
        Me.lblVCLNo.AutoSize = True
        Me.lblVCLNo.Location = New System.Drawing.Point(207, 24)
        Me.lblVCLNo.Name = "lblVCLNo"
        Me.lblVCLNo.Size = New System.Drawing.Size(39, 13)
        Me.lblVCLNo.TabIndex = 26
        Me.lblVCLNo.Text = "Vcl No"
        '
        'btnCTRecd
        '
        Me.btnCTRecd.Location = New System.Drawing.Point(194, 50)
        Me.btnCTRecd.Name = "btnCTRecd"
        Me.btnCTRecd.Size = New System.Drawing.Size(60, 23)
        Me.btnCTRecd.TabIndex = 33
        Me.btnCTRecd.Text = "CT Recd"
        Me.btnCTRecd.UseVisualStyleBackColor = True
        '
        'btnRadarPtr
        '
        Me.btnRadarPtr.Location = New System.Drawing.Point(332, 50)
        Me.btnRadarPtr.Name = "btnRadarPtr"
        Me.btnRadarPtr.Size = New System.Drawing.Size(60, 23)
        Me.btnRadarPtr.TabIndex = 38
        Me.btnRadarPtr.Text = "Radar Ptr"
        Me.btnRadarPtr.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(713, 19)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(60, 23)
        Me.btnUpdate.TabIndex = 39
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(713, 51)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(60, 23)
        Me.btnCancel.TabIndex = 40
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpStats
        '
        Me.grpStats.Controls.Add(Me.dgvStats)
        Me.grpStats.ForeColor = System.Drawing.Color.Black
        Me.grpStats.Location = New System.Drawing.Point(28, 287)
        Me.grpStats.Name = "grpStats"
        Me.grpStats.Size = New System.Drawing.Size(331, 186)
        Me.grpStats.TabIndex = 41
        Me.grpStats.TabStop = False
        Me.grpStats.Text = "Stats"
        '
        'dgvStats
        '
        Me.dgvStats.AllowUserToAddRows = False
        Me.dgvStats.AllowUserToDeleteRows = False
        Me.dgvStats.AllowUserToResizeRows = False
        Me.dgvStats.BackgroundColor = System.Drawing.Color.White
        Me.dgvStats.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStats.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        Me.dgvStats.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvStats.Location = New System.Drawing.Point(6, 19)
        Me.dgvStats.MultiSelect = False
        Me.dgvStats.Name = "dgvStats"
        Me.dgvStats.RowHeadersWidth = 4
        Me.dgvStats.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvStats.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvStats.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvStats.Size = New System.Drawing.Size(317, 161)
        Me.dgvStats.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "Target"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "To Hit"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "Strength"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "Range"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 50
        '
        'Column5
        '
        Me.Column5.HeaderText = "Detection"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 60
        '
        'grpDamage
        '
        Me.grpDamage.Controls.Add(Me.dgvDamage)
        Me.grpDamage.ForeColor = System.Drawing.Color.Black
        Me.grpDamage.Location = New System.Drawing.Point(609, 287)
        Me.grpDamage.Name = "grpDamage"
        Me.grpDamage.Size = New System.Drawing.Size(164, 186)
        Me.grpDamage.TabIndex = 42
        Me.grpDamage.TabStop = False
        Me.grpDamage.Text = "Damage"
        '
        'dgvDamage
        '
        Me.dgvDamage.AllowUserToAddRows = False
        Me.dgvDamage.AllowUserToDeleteRows = False
        Me.dgvDamage.AllowUserToResizeRows = False
        Me.dgvDamage.BackgroundColor = System.Drawing.Color.White
        Me.dgvDamage.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDamage.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvDamage.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvDamage.Location = New System.Drawing.Point(6, 19)
        Me.dgvDamage.MultiSelect = False
        Me.dgvDamage.Name = "dgvDamage"
        Me.dgvDamage.RowHeadersWidth = 4
        Me.dgvDamage.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvDamage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvDamage.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDamage.Size = New System.Drawing.Size(146, 161)
        Me.dgvDamage.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "From"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "%"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'txtACD
        '
        Me.txtACD.Enabled = False
        Me.txtACD.Location = New System.Drawing.Point(627, 53)
        Me.txtACD.Name = "txtACD"
        Me.txtACD.Size = New System.Drawing.Size(62, 20)
        Me.txtACD.TabIndex = 46
        '
        'btnACD
        '
        Me.btnACD.Location = New System.Drawing.Point(627, 19)
        Me.btnACD.Name = "btnACD"
        Me.btnACD.Size = New System.Drawing.Size(60, 23)
        Me.btnACD.TabIndex = 47
        Me.btnACD.Text = "ACD"
        Me.btnACD.UseVisualStyleBackColor = True
        '
        'grpHptWpn
        '
        Me.grpHptWpn.Controls.Add(Me.dgvHptWpn)
        Me.grpHptWpn.ForeColor = System.Drawing.Color.Black
        Me.grpHptWpn.Location = New System.Drawing.Point(28, 479)
        Me.grpHptWpn.Name = "grpHptWpn"
        Me.grpHptWpn.Size = New System.Drawing.Size(745, 186)
        Me.grpHptWpn.TabIndex = 42
        Me.grpHptWpn.TabStop = False
        Me.grpHptWpn.Text = "Hardpoints/Weapons"
        '
        'dgvHptWpn
        '
        Me.dgvHptWpn.AllowUserToAddRows = False
        Me.dgvHptWpn.AllowUserToDeleteRows = False
        Me.dgvHptWpn.AllowUserToResizeRows = False
        Me.dgvHptWpn.BackgroundColor = System.Drawing.Color.White
        Me.dgvHptWpn.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHptWpn.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Column6, Me.Column7})
        Me.dgvHptWpn.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvHptWpn.Location = New System.Drawing.Point(6, 19)
        Me.dgvHptWpn.MultiSelect = False
        Me.dgvHptWpn.Name = "dgvHptWpn"
        Me.dgvHptWpn.RowHeadersWidth = 4
        Me.dgvHptWpn.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvHptWpn.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvHptWpn.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvHptWpn.Size = New System.Drawing.Size(507, 161)
        Me.dgvHptWpn.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "No"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Visible"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Rack"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'Column6
        '
        Me.Column6.HeaderText = "Ammunition"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column7
        '
        Me.Column7.HeaderText = "WCD/WLD-Nr"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 80
        '
        'lblIndex
        '
        Me.lblIndex.Location = New System.Drawing.Point(31, 54)
        Me.lblIndex.Name = "lblIndex"
        Me.lblIndex.Size = New System.Drawing.Size(92, 13)
        Me.lblIndex.TabIndex = 48
        Me.lblIndex.Text = "Index:"
        '
        'btnSeeModel
        '
        Me.btnSeeModel.Location = New System.Drawing.Point(442, 332)
        Me.btnSeeModel.Name = "btnSeeModel"
        Me.btnSeeModel.Size = New System.Drawing.Size(81, 23)
        Me.btnSeeModel.TabIndex = 33
        Me.btnSeeModel.Text = "See Model"
        Me.btnSeeModel.UseVisualStyleBackColor = True
        '
        'fclsVehicle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 684)
        Me.Controls.Add(Me.btnSeeModel)
        Me.Controls.Add(Me.lblIndex)
        Me.Controls.Add(Me.grpHptWpn)
        Me.Controls.Add(Me.btnACD)
        Me.Controls.Add(Me.txtACD)
        Me.Controls.Add(Me.grpDamage)
        Me.Controls.Add(Me.grpStats)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnRadarPtr)
        Me.Controls.Add(Me.btnCTRecd)
        Me.Controls.Add(Me.txtIR)
        Me.Controls.Add(Me.lblIR)
        Me.Controls.Add(Me.txtVisSig)
        Me.Controls.Add(Me.lblVisSig)
        Me.Controls.Add(Me.txtRadarPtr)
        Me.Controls.Add(Me.txtNCTR)
        Me.Controls.Add(Me.lblNCTR)
        Me.Controls.Add(Me.txtCTRecd)
        Me.Controls.Add(Me.txtVclNo)
        Me.Controls.Add(Me.lblVCLNo)
        Me.Controls.Add(Me.grpBasicData)
        Me.Controls.Add(Me.txtName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsVehicle"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vehicle Data (VCD)"
        Me.grpBasicData.ResumeLayout(False)
        Me.grpBasicData.PerformLayout()
        Me.grpStats.ResumeLayout(False)
        CType(Me.dgvStats, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDamage.ResumeLayout(False)
        CType(Me.dgvDamage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHptWpn.ResumeLayout(False)
        CType(Me.dgvHptWpn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents grpBasicData As System.Windows.Forms.GroupBox
    Friend WithEvents txtEmptyWeight As System.Windows.Forms.TextBox
    Friend WithEvents lblEmptyWeight As System.Windows.Forms.Label
    Friend WithEvents txtMTOW As System.Windows.Forms.TextBox
    Friend WithEvents lblMTOW As System.Windows.Forms.Label
    Friend WithEvents txtFuelRate As System.Windows.Forms.TextBox
    Friend WithEvents lblFuelRate As System.Windows.Forms.Label
    Friend WithEvents txtFuel As System.Windows.Forms.TextBox
    Friend WithEvents lblFuel As System.Windows.Forms.Label
    Friend WithEvents txtECMStrength As System.Windows.Forms.TextBox
    Friend WithEvents lblECMStrength As System.Windows.Forms.Label
    Friend WithEvents txtHitPoints As System.Windows.Forms.TextBox
    Friend WithEvents lblHitPoints As System.Windows.Forms.Label
    Friend WithEvents txtCallsign As System.Windows.Forms.TextBox
    Friend WithEvents lblCallsign As System.Windows.Forms.Label
    Friend WithEvents txtMaxSpd As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxSpd As System.Windows.Forms.Label
    Friend WithEvents txtCruiseAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblCruiseAlt As System.Windows.Forms.Label
    Friend WithEvents txtMinAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblMinAlt As System.Windows.Forms.Label
    Friend WithEvents txtMaxAlt As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxAlt As System.Windows.Forms.Label
    Friend WithEvents btnFlags As System.Windows.Forms.Button
    Friend WithEvents txtCallSlot As System.Windows.Forms.TextBox
    Friend WithEvents lblCallSlot As System.Windows.Forms.Label
    Friend WithEvents txtFlags As System.Windows.Forms.TextBox
    Friend WithEvents txtCrew As System.Windows.Forms.TextBox
    Friend WithEvents lblCrew As System.Windows.Forms.Label
    Friend WithEvents txtEngNoise As System.Windows.Forms.TextBox
    Friend WithEvents lblEngNoise As System.Windows.Forms.Label
    Friend WithEvents txtRadarCS As System.Windows.Forms.TextBox
    Friend WithEvents lblRadarCS As System.Windows.Forms.Label
    Friend WithEvents txtIR As System.Windows.Forms.TextBox
    Friend WithEvents lblIR As System.Windows.Forms.Label
    Friend WithEvents txtVisSig As System.Windows.Forms.TextBox
    Friend WithEvents lblVisSig As System.Windows.Forms.Label
    Friend WithEvents txtRadarPtr As System.Windows.Forms.TextBox
    Friend WithEvents txtNCTR As System.Windows.Forms.TextBox
    Friend WithEvents lblNCTR As System.Windows.Forms.Label
    Friend WithEvents txtCTRecd As System.Windows.Forms.TextBox
    Friend WithEvents txtVclNo As System.Windows.Forms.TextBox
    Friend WithEvents lblVCLNo As System.Windows.Forms.Label
    Friend WithEvents btnCTRecd As System.Windows.Forms.Button
    Friend WithEvents btnRadarPtr As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpStats As System.Windows.Forms.GroupBox
    Friend WithEvents dgvStats As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpDamage As System.Windows.Forms.GroupBox
    Friend WithEvents dgvDamage As System.Windows.Forms.DataGridView
    Friend WithEvents txtACD As System.Windows.Forms.TextBox
    Friend WithEvents btnACD As System.Windows.Forms.Button
    Friend WithEvents grpHptWpn As System.Windows.Forms.GroupBox
    Friend WithEvents dgvHptWpn As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblIndex As System.Windows.Forms.Label
    Friend WithEvents btnSeeModel As System.Windows.Forms.Button
End Class
