Imports F4SharedMem
Imports Utility
Imports F4Utils.Process
Imports System.Drawing.Drawing2D
Imports Un4seen.Bass

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Main"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'picCd
        '
        Me.picCd.Size = New System.Drawing.Size(140, 100)
        Me.picCd.TabIndex = 12
        Me.picCd.TabStop = False
        '
        'lblWingCdMultiplier
        '
        Me.lblWingCdMultiplier.AutoSize = True
        Me.lblWingCdMultiplier.Location = New System.Drawing.Point(183, 313)
        Me.lblWingCdMultiplier.Name = "lblWingCdMultiplier"
        Me.lblWingCdMultiplier.Size = New System.Drawing.Size(91, 14)
        Me.lblWingCdMultiplier.TabIndex = 11
        Me.lblWingCdMultiplier.Text = "CD table multiplier"
        '
        'txtWingCdMultiplier
        '
        Me.txtWingCdMultiplier.Location = New System.Drawing.Point(279, 311)
        Me.txtWingCdMultiplier.Name = "txtWingCdMultiplier"
        Me.txtWingCdMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtWingCdMultiplier.TabIndex = 10
        '
        'dgvWingCd
        '
        Me.dgvWingCd.AllowUserToAddRows = False
        Me.dgvWingCd.AllowUserToDeleteRows = False
        Me.dgvWingCd.AllowUserToResizeColumns = False
        Me.dgvWingCd.AllowUserToResizeRows = False
        Me.dgvWingCd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWingCd.Location = New System.Drawing.Point(156, 333)
        Me.dgvWingCd.Name = "dgvWingCd"
        Me.dgvWingCd.RowHeadersVisible = False
        Me.dgvWingCd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvWingCd.Size = New System.Drawing.Size(314, 265)
        Me.dgvWingCd.TabIndex = 9
        '
        'lblClGraphInfo
        '
        Me.lblClGraphInfo.AutoSize = True
        Me.lblClGraphInfo.Location = New System.Drawing.Point(857, 18)
        Me.lblClGraphInfo.Name = "lblClGraphInfo"
        Me.lblClGraphInfo.Size = New System.Drawing.Size(129, 14)
        Me.lblClGraphInfo.TabIndex = 8
        Me.lblClGraphInfo.Text = "Click to enlarge CL / AOA"
        '
        'picCl
        '
        Me.picCl.BackColor = System.Drawing.Color.White
        Me.picCl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCl.Location = New System.Drawing.Point(854, 34)
        Me.picCl.Name = "picCl"
        Me.picCl.Size = New System.Drawing.Size(140, 100)
        Me.picCl.TabIndex = 7
        Me.picCl.TabStop = False
        '
        'tabAeroDataFlaps
        '
        Me.tabAeroDataFlaps.Controls.Add(Me.lblFlapCD)
        Me.tabAeroDataFlaps.Controls.Add(Me.lblFlapCL)
        Me.tabAeroDataFlaps.Controls.Add(Me.btnSavePicFlapCD)
        Me.tabAeroDataFlaps.Controls.Add(Me.btnSavePicFlapCL)
        Me.tabAeroDataFlaps.Controls.Add(Me.lblFlapFlapCdGraphInfo)
        Me.tabAeroDataFlaps.Controls.Add(Me.picFlapCd)
        Me.tabAeroDataFlaps.Controls.Add(Me.lblFlapClGraphInfo)
        Me.tabAeroDataFlaps.Controls.Add(Me.picFlapCl)
        Me.tabAeroDataFlaps.Controls.Add(Me.dgvFlapCd)
        Me.tabAeroDataFlaps.Controls.Add(Me.dgvFlapCl)
        Me.tabAeroDataFlaps.Controls.Add(Me.lblFlapNrMach)
        Me.tabAeroDataFlaps.Controls.Add(Me.dgvFlapMachBreakpoints)
        Me.tabAeroDataFlaps.Controls.Add(Me.dgvFlapAlphaBreakpoints)
        Me.tabAeroDataFlaps.Controls.Add(Me.lblFlapNrAlpha)
        Me.tabAeroDataFlaps.Controls.Add(Me.grpAeroOptions)
        Me.tabAeroDataFlaps.Location = New System.Drawing.Point(4, 42)
        Me.tabAeroDataFlaps.Name = "tabAeroDataFlaps"
        Me.tabAeroDataFlaps.Size = New System.Drawing.Size(1232, 628)
        Me.tabAeroDataFlaps.TabIndex = 29
        Me.tabAeroDataFlaps.Text = "AeroData Flaps"
        Me.tabAeroDataFlaps.UseVisualStyleBackColor = True
        '
        'lblFlapCD
        '
        Me.lblFlapCD.Location = New System.Drawing.Point(318, 311)
        Me.lblFlapCD.Name = "lblFlapCD"
        Me.lblFlapCD.Size = New System.Drawing.Size(48, 14)
        Me.lblFlapCD.TabIndex = 65
        Me.lblFlapCD.Text = "Flap CD"
        '
        'lblFlapCL
        '
        Me.lblFlapCL.Location = New System.Drawing.Point(318, 11)
        Me.lblFlapCL.Name = "lblFlapCL"
        Me.lblFlapCL.Size = New System.Drawing.Size(48, 14)
        Me.lblFlapCL.TabIndex = 64
        Me.lblFlapCL.Text = "Flap CL"
        '
        'btnSavePicFlapCD
        '
        Me.btnSavePicFlapCD.Location = New System.Drawing.Point(1115, 330)
        Me.btnSavePicFlapCD.Name = "btnSavePicFlapCD"
        Me.btnSavePicFlapCD.Size = New System.Drawing.Size(110, 23)
        Me.btnSavePicFlapCD.TabIndex = 63
        Me.btnSavePicFlapCD.Text = "Save CD picture"
        Me.btnSavePicFlapCD.UseVisualStyleBackColor = True
        '
        'btnSavePicFlapCL
        '
        Me.btnSavePicFlapCL.Location = New System.Drawing.Point(1115, 30)
        Me.btnSavePicFlapCL.Name = "btnSavePicFlapCL"
        Me.btnSavePicFlapCL.Size = New System.Drawing.Size(110, 23)
        Me.btnSavePicFlapCL.TabIndex = 62
        Me.btnSavePicFlapCL.Text = "Save CL picture"
        Me.btnSavePicFlapCL.UseVisualStyleBackColor = True
        '
        'lblFlapFlapCdGraphInfo
        '
        Me.lblFlapFlapCdGraphInfo.AutoSize = True
        Me.lblFlapFlapCdGraphInfo.Location = New System.Drawing.Point(972, 314)
        Me.lblFlapFlapCdGraphInfo.Name = "lblFlapFlapCdGraphInfo"
        Me.lblFlapFlapCdGraphInfo.Size = New System.Drawing.Size(130, 14)
        Me.lblFlapFlapCdGraphInfo.TabIndex = 61
        Me.lblFlapFlapCdGraphInfo.Text = "Click to enlarge CD / AOA"
        '
        'picFlapCd
        '
        Me.picFlapCd.BackColor = System.Drawing.Color.White
        Me.picFlapCd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picFlapCd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picFlapCd.Location = New System.Drawing.Point(969, 330)
        Me.picFlapCd.Name = "picFlapCd"
        Me.picFlapCd.Size = New System.Drawing.Size(140, 100)
        Me.picFlapCd.TabIndex = 60
        Me.picFlapCd.TabStop = False
        '
        'lblFlapClGraphInfo
        '
        Me.lblFlapClGraphInfo.AutoSize = True
        Me.lblFlapClGraphInfo.Location = New System.Drawing.Point(972, 14)
        Me.lblFlapClGraphInfo.Name = "lblFlapClGraphInfo"
        Me.lblFlapClGraphInfo.Size = New System.Drawing.Size(129, 14)
        Me.lblFlapClGraphInfo.TabIndex = 59
        Me.lblFlapClGraphInfo.Text = "Click to enlarge CL / AOA"
        '
        'picFlapCl
        '
        Me.picFlapCl.BackColor = System.Drawing.Color.White
        Me.picFlapCl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picFlapCl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picFlapCl.Location = New System.Drawing.Point(969, 30)
        Me.picFlapCl.Name = "picFlapCl"
        Me.picFlapCl.Size = New System.Drawing.Size(140, 100)
        Me.picFlapCl.TabIndex = 58
        Me.picFlapCl.TabStop = False
        '
        'dgvFlapCd
        '
        Me.dgvFlapCd.AllowUserToAddRows = False
        Me.dgvFlapCd.AllowUserToDeleteRows = False
        Me.dgvFlapCd.AllowUserToResizeColumns = False
        Me.dgvFlapCd.AllowUserToResizeRows = False
        Me.dgvFlapCd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFlapCd.Location = New System.Drawing.Point(318, 330)
        Me.dgvFlapCd.Name = "dgvFlapCd"
        Me.dgvFlapCd.RowHeadersVisible = False
        Me.dgvFlapCd.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvFlapCd.Size = New System.Drawing.Size(607, 265)
        Me.dgvFlapCd.TabIndex = 57
        '
        'dgvFlapCl
        '
        Me.dgvFlapCl.AllowUserToAddRows = False
        Me.dgvFlapCl.AllowUserToDeleteRows = False
        Me.dgvFlapCl.AllowUserToResizeColumns = False
        Me.dgvFlapCl.AllowUserToResizeRows = False
        Me.dgvFlapCl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFlapCl.Location = New System.Drawing.Point(318, 30)
        Me.dgvFlapCl.Name = "dgvFlapCl"
        Me.dgvFlapCl.RowHeadersVisible = False
        Me.dgvFlapCl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvFlapCl.Size = New System.Drawing.Size(607, 265)
        Me.dgvFlapCl.TabIndex = 56
        '
        'lblFlapNrMach
        '
        Me.lblFlapNrMach.Location = New System.Drawing.Point(191, 11)
        Me.lblFlapNrMach.Name = "lblFlapNrMach"
        Me.lblFlapNrMach.Size = New System.Drawing.Size(105, 14)
        Me.lblFlapNrMach.TabIndex = 52
        Me.lblFlapNrMach.Text = "Mach breakpts: "
        '
        'dgvFlapMachBreakpoints
        '
        Me.dgvFlapMachBreakpoints.AllowUserToAddRows = False
        Me.dgvFlapMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvFlapMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvFlapMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvFlapMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFlapMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvFlapMachBreakpoints.Location = New System.Drawing.Point(194, 30)
        Me.dgvFlapMachBreakpoints.MultiSelect = False
        Me.dgvFlapMachBreakpoints.Name = "dgvFlapMachBreakpoints"
        Me.dgvFlapMachBreakpoints.RowHeadersVisible = False
        Me.dgvFlapMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvFlapMachBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvFlapMachBreakpoints.TabIndex = 54
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn4.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'dgvFlapAlphaBreakpoints
        '
        Me.dgvFlapAlphaBreakpoints.AllowUserToAddRows = False
        Me.dgvFlapAlphaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvFlapAlphaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvFlapAlphaBreakpoints.AllowUserToResizeRows = False
        Me.dgvFlapAlphaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFlapAlphaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvFlapAlphaBreakpoints.Location = New System.Drawing.Point(194, 330)
        Me.dgvFlapAlphaBreakpoints.MultiSelect = False
        Me.dgvFlapAlphaBreakpoints.Name = "dgvFlapAlphaBreakpoints"
        Me.dgvFlapAlphaBreakpoints.RowHeadersVisible = False
        Me.dgvFlapAlphaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvFlapAlphaBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvFlapAlphaBreakpoints.TabIndex = 55
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 30
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn6.HeaderText = "Alpha"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'lblFlapNrAlpha
        '
        Me.lblFlapNrAlpha.Location = New System.Drawing.Point(191, 311)
        Me.lblFlapNrAlpha.Name = "lblFlapNrAlpha"
        Me.lblFlapNrAlpha.Size = New System.Drawing.Size(105, 14)
        Me.lblFlapNrAlpha.TabIndex = 53
        Me.lblFlapNrAlpha.Text = "Alpha breakpts:"
        '
        'grpAeroOptions
        '
        Me.grpAeroOptions.Controls.Add(Me.chbLefIncludedinCL)
        Me.grpAeroOptions.Controls.Add(Me.chbAdvancedTEF)
        Me.grpAeroOptions.ForeColor = System.Drawing.Color.Black
        Me.grpAeroOptions.Location = New System.Drawing.Point(16, 30)
        Me.grpAeroOptions.Name = "grpAeroOptions"
        Me.grpAeroOptions.Size = New System.Drawing.Size(161, 67)
        Me.grpAeroOptions.TabIndex = 51
        Me.grpAeroOptions.TabStop = False
        Me.grpAeroOptions.Text = "Aero Options"
        '
        'chbLefIncludedinCL
        '
        Me.chbLefIncludedinCL.AutoSize = True
        Me.chbLefIncludedinCL.Location = New System.Drawing.Point(6, 42)
        Me.chbLefIncludedinCL.Name = "chbLefIncludedinCL"
        Me.chbLefIncludedinCL.Size = New System.Drawing.Size(112, 17)
        Me.chbLefIncludedinCL.TabIndex = 1
        Me.chbLefIncludedinCL.Text = "Lef Included in CL"
        Me.chbLefIncludedinCL.UseVisualStyleBackColor = True
        '
        'chbAdvancedTEF
        '
        Me.chbAdvancedTEF.AutoSize = True
        Me.chbAdvancedTEF.Location = New System.Drawing.Point(6, 18)
        Me.chbAdvancedTEF.Name = "chbAdvancedTEF"
        Me.chbAdvancedTEF.Size = New System.Drawing.Size(98, 17)
        Me.chbAdvancedTEF.TabIndex = 0
        Me.chbAdvancedTEF.Text = "Advanced TEF"
        Me.chbAdvancedTEF.UseVisualStyleBackColor = True
        '
        'tabRolldata
        '
        Me.tabRolldata.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabRolldata.Controls.Add(Me.btnImportRollData)
        Me.tabRolldata.Controls.Add(Me.btnExportRollData)
        Me.tabRolldata.Controls.Add(Me.lblMach)
        Me.tabRolldata.Controls.Add(Me.lblTas)
        Me.tabRolldata.Controls.Add(Me.lblQbar)
        Me.tabRolldata.Controls.Add(Me.lblAlt)
        Me.tabRolldata.Controls.Add(Me.lblSelAlt)
        Me.tabRolldata.Controls.Add(Me.trbAlt)
        Me.tabRolldata.Controls.Add(Me.lblCas)
        Me.tabRolldata.Controls.Add(Me.lblAirspeed)
        Me.tabRolldata.Controls.Add(Me.trbAirspeed)
        Me.tabRolldata.Controls.Add(Me.btnSaveRoll)
        Me.tabRolldata.Controls.Add(Me.btnSavePicRoll)
        Me.tabRolldata.Controls.Add(Me.lblRoll_Click)
        Me.tabRolldata.Controls.Add(Me.picRoll)
        Me.tabRolldata.Controls.Add(Me.lblRollMultiplier)
        Me.tabRolldata.Controls.Add(Me.txtRollMultiplier)
        Me.tabRolldata.Controls.Add(Me.dgvRoll)
        Me.tabRolldata.Controls.Add(Me.lblRollNrQbar)
        Me.tabRolldata.Controls.Add(Me.dgvRollQbarBreakpoints)
        Me.tabRolldata.Controls.Add(Me.dgvRollAlphaBreakpoints)
        Me.tabRolldata.Controls.Add(Me.lblRollNrAlpha)
        Me.tabRolldata.Location = New System.Drawing.Point(4, 42)
        Me.tabRolldata.Name = "tabRolldata"
        Me.tabRolldata.Size = New System.Drawing.Size(1232, 628)
        Me.tabRolldata.TabIndex = 4
        Me.tabRolldata.Text = "Roll data"
        '
        'btnImportRollData
        '
        Me.btnImportRollData.Location = New System.Drawing.Point(673, 181)
        Me.btnImportRollData.Name = "btnImportRollData"
        Me.btnImportRollData.Size = New System.Drawing.Size(95, 23)
        Me.btnImportRollData.TabIndex = 74
        Me.btnImportRollData.Text = "Import Roll"
        Me.btnImportRollData.UseVisualStyleBackColor = True
        '
        'btnExportRollData
        '
        Me.btnExportRollData.Location = New System.Drawing.Point(673, 152)
        Me.btnExportRollData.Name = "btnExportRollData"
        Me.btnExportRollData.Size = New System.Drawing.Size(95, 23)
        Me.btnExportRollData.TabIndex = 73
        Me.btnExportRollData.Text = "Export Roll"
        Me.btnExportRollData.UseVisualStyleBackColor = True
        '
        'lblMach
        '
        Me.lblMach.AutoSize = True
        Me.lblMach.Location = New System.Drawing.Point(537, 363)
        Me.lblMach.Name = "lblMach"
        Me.lblMach.Size = New System.Drawing.Size(13, 14)
        Me.lblMach.TabIndex = 56
        Me.lblMach.Text = "0"
        '
        'lblTas
        '
        Me.lblTas.AutoSize = True
        Me.lblTas.Location = New System.Drawing.Point(537, 344)
        Me.lblTas.Name = "lblTas"
        Me.lblTas.Size = New System.Drawing.Size(13, 14)
        Me.lblTas.TabIndex = 55
        Me.lblTas.Text = "0"
        '
        'lblQbar
        '
        Me.lblQbar.AutoSize = True
        Me.lblQbar.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQbar.Location = New System.Drawing.Point(219, 466)
        Me.lblQbar.Name = "lblQbar"
        Me.lblQbar.Size = New System.Drawing.Size(68, 22)
        Me.lblQbar.TabIndex = 54
        Me.lblQbar.Text = "Qbar ="
        '
        'lblAlt
        '
        Me.lblAlt.AutoSize = True
        Me.lblAlt.Location = New System.Drawing.Point(178, 393)
        Me.lblAlt.Name = "lblAlt"
        Me.lblAlt.Size = New System.Drawing.Size(20, 14)
        Me.lblAlt.TabIndex = 53
        Me.lblAlt.Text = "Alt"
        '
        'lblSelAlt
        '
        Me.lblSelAlt.AutoSize = True
        Me.lblSelAlt.Location = New System.Drawing.Point(537, 393)
        Me.lblSelAlt.Name = "lblSelAlt"
        Me.lblSelAlt.Size = New System.Drawing.Size(13, 14)
        Me.lblSelAlt.TabIndex = 52
        Me.lblSelAlt.Text = "0"
        '
        'trbAlt
        '
        Me.trbAlt.LargeChange = 1000
        Me.trbAlt.Location = New System.Drawing.Point(212, 383)
        Me.trbAlt.Maximum = 60
        Me.trbAlt.Name = "trbAlt"
        Me.trbAlt.Size = New System.Drawing.Size(319, 45)
        Me.trbAlt.TabIndex = 51
        Me.trbAlt.TickFrequency = 5
        '
        'lblCas
        '
        Me.lblCas.AutoSize = True
        Me.lblCas.Location = New System.Drawing.Point(178, 342)
        Me.lblCas.Name = "lblCas"
        Me.lblCas.Size = New System.Drawing.Size(29, 14)
        Me.lblCas.TabIndex = 50
        Me.lblCas.Text = "CAS"
        '
        'lblAirspeed
        '
        Me.lblAirspeed.AutoSize = True
        Me.lblAirspeed.Location = New System.Drawing.Point(537, 323)
        Me.lblAirspeed.Name = "lblAirspeed"
        Me.lblAirspeed.Size = New System.Drawing.Size(13, 14)
        Me.lblAirspeed.TabIndex = 49
        Me.lblAirspeed.Text = "0"
        '
        'trbAirspeed
        '
        Me.trbAirspeed.LargeChange = 10
        Me.trbAirspeed.Location = New System.Drawing.Point(212, 332)
        Me.trbAirspeed.Maximum = 2500
        Me.trbAirspeed.Name = "trbAirspeed"
        Me.trbAirspeed.Size = New System.Drawing.Size(319, 45)
        Me.trbAirspeed.TabIndex = 48
        Me.trbAirspeed.TickFrequency = 50
        Me.trbAirspeed.Value = 10
        '
        'btnSaveRoll
        '
        Me.btnSaveRoll.Location = New System.Drawing.Point(567, 8)
        Me.btnSaveRoll.Name = "btnSaveRoll"
        Me.btnSaveRoll.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveRoll.TabIndex = 46
        Me.btnSaveRoll.Text = "Save Roll"
        Me.btnSaveRoll.UseVisualStyleBackColor = True
        Me.btnSaveRoll.Visible = False
        '
        'btnSavePicRoll
        '
        Me.btnSavePicRoll.Location = New System.Drawing.Point(822, 31)
        Me.btnSavePicRoll.Name = "btnSavePicRoll"
        Me.btnSavePicRoll.Size = New System.Drawing.Size(110, 23)
        Me.btnSavePicRoll.TabIndex = 24
        Me.btnSavePicRoll.Text = "Save Roll picture"
        Me.btnSavePicRoll.UseVisualStyleBackColor = True
        '
        'lblRoll_Click
        '
        Me.lblRoll_Click.AutoSize = True
        Me.lblRoll_Click.Location = New System.Drawing.Point(676, 15)
        Me.lblRoll_Click.Name = "lblRoll_Click"
        Me.lblRoll_Click.Size = New System.Drawing.Size(100, 14)
        Me.lblRoll_Click.TabIndex = 23
        Me.lblRoll_Click.Text = "Click to enlarge Roll"
        '
        'picRoll
        '
        Me.picRoll.BackColor = System.Drawing.Color.White
        Me.picRoll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picRoll.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picRoll.Location = New System.Drawing.Point(673, 31)
        Me.picRoll.Name = "picRoll"
        Me.picRoll.Size = New System.Drawing.Size(140, 100)
        Me.picRoll.TabIndex = 22
        Me.picRoll.TabStop = False
        '
        'lblRollMultiplier
        '
        Me.lblRollMultiplier.AutoSize = True
        Me.lblRollMultiplier.Location = New System.Drawing.Point(152, 14)
        Me.lblRollMultiplier.Name = "lblRollMultiplier"
        Me.lblRollMultiplier.Size = New System.Drawing.Size(94, 14)
        Me.lblRollMultiplier.TabIndex = 13
        Me.lblRollMultiplier.Text = "Roll table multiplier"
        '
        'txtRollMultiplier
        '
        Me.txtRollMultiplier.Location = New System.Drawing.Point(248, 11)
        Me.txtRollMultiplier.Name = "txtRollMultiplier"
        Me.txtRollMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtRollMultiplier.TabIndex = 12
        '
        'dgvRoll
        '
        Me.dgvRoll.AllowUserToAddRows = False
        Me.dgvRoll.AllowUserToDeleteRows = False
        Me.dgvRoll.AllowUserToResizeColumns = False
        Me.dgvRoll.AllowUserToResizeRows = False
        Me.dgvRoll.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRoll.Location = New System.Drawing.Point(156, 33)
        Me.dgvRoll.Name = "dgvRoll"
        Me.dgvRoll.RowHeadersVisible = False
        Me.dgvRoll.Size = New System.Drawing.Size(493, 265)
        Me.dgvRoll.TabIndex = 11
        '
        'lblRollNrQbar
        '
        Me.lblRollNrQbar.Location = New System.Drawing.Point(20, 314)
        Me.lblRollNrQbar.Name = "lblRollNrQbar"
        Me.lblRollNrQbar.Size = New System.Drawing.Size(105, 14)
        Me.lblRollNrQbar.TabIndex = 7
        Me.lblRollNrQbar.Text = "Qbar breakpts: "
        '
        'dgvRollQbarBreakpoints
        '
        Me.dgvRollQbarBreakpoints.AllowUserToAddRows = False
        Me.dgvRollQbarBreakpoints.AllowUserToDeleteRows = False
        Me.dgvRollQbarBreakpoints.AllowUserToResizeColumns = False
        Me.dgvRollQbarBreakpoints.AllowUserToResizeRows = False
        Me.dgvRollQbarBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRollQbarBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.dgvRollQbarBreakpoints.Location = New System.Drawing.Point(23, 333)
        Me.dgvRollQbarBreakpoints.MultiSelect = False
        Me.dgvRollQbarBreakpoints.Name = "dgvRollQbarBreakpoints"
        Me.dgvRollQbarBreakpoints.RowHeadersVisible = False
        Me.dgvRollQbarBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvRollQbarBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvRollQbarBreakpoints.TabIndex = 9
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 30
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Qbar"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'dgvRollAlphaBreakpoints
        '
        Me.dgvRollAlphaBreakpoints.AllowUserToAddRows = False
        Me.dgvRollAlphaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvRollAlphaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvRollAlphaBreakpoints.AllowUserToResizeRows = False
        Me.dgvRollAlphaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRollAlphaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33})
        Me.dgvRollAlphaBreakpoints.Location = New System.Drawing.Point(23, 33)
        Me.dgvRollAlphaBreakpoints.MultiSelect = False
        Me.dgvRollAlphaBreakpoints.Name = "dgvRollAlphaBreakpoints"
        Me.dgvRollAlphaBreakpoints.RowHeadersVisible = False
        Me.dgvRollAlphaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvRollAlphaBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvRollAlphaBreakpoints.TabIndex = 10
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 30
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Alpha"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'lblRollNrAlpha
        '
        Me.lblRollNrAlpha.Location = New System.Drawing.Point(20, 14)
        Me.lblRollNrAlpha.Name = "lblRollNrAlpha"
        Me.lblRollNrAlpha.Size = New System.Drawing.Size(105, 14)
        Me.lblRollNrAlpha.TabIndex = 8
        Me.lblRollNrAlpha.Text = "Alpha breakpts:"
        '
        'tabPropulsion
        '
        Me.tabPropulsion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabPropulsion.Controls.Add(Me.cntPropulsion)
        Me.tabPropulsion.Location = New System.Drawing.Point(4, 42)
        Me.tabPropulsion.Name = "tabPropulsion"
        Me.tabPropulsion.Size = New System.Drawing.Size(1232, 628)
        Me.tabPropulsion.TabIndex = 2
        Me.tabPropulsion.Text = "Propulsion"
        '
        'cntPropulsion
        '
        Me.cntPropulsion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntPropulsion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntPropulsion.ForeColor = System.Drawing.Color.Black
        Me.cntPropulsion.Location = New System.Drawing.Point(0, 0)
        Me.cntPropulsion.Name = "cntPropulsion"
        Me.cntPropulsion.Size = New System.Drawing.Size(1228, 670)
        Me.cntPropulsion.TabIndex = 0
        '
        'tabAdvPropulsion
        '
        Me.tabAdvPropulsion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabAdvPropulsion.Controls.Add(Me.grpEngOpt)
        Me.tabAdvPropulsion.Controls.Add(Me.lblFuelFlowMultiplier)
        Me.tabAdvPropulsion.Controls.Add(Me.txtFuelFlowMultiplier)
        Me.tabAdvPropulsion.Controls.Add(Me.grpF66)
        Me.tabAdvPropulsion.Controls.Add(Me.btnSaveFFAB)
        Me.tabAdvPropulsion.Controls.Add(Me.btnSaveFFMil)
        Me.tabAdvPropulsion.Controls.Add(Me.btnSaveFFIdle)
        Me.tabAdvPropulsion.Controls.Add(Me.btnSavePicFFAB)
        Me.tabAdvPropulsion.Controls.Add(Me.btnSavePicFFMil)
        Me.tabAdvPropulsion.Controls.Add(Me.btnSavePicFFIdle)
        Me.tabAdvPropulsion.Controls.Add(Me.lblFF_Click_AB)
        Me.tabAdvPropulsion.Controls.Add(Me.lblFF_Click_Mil)
        Me.tabAdvPropulsion.Controls.Add(Me.lblFF_Click_Idle)
        Me.tabAdvPropulsion.Controls.Add(Me.picFF_AB)
        Me.tabAdvPropulsion.Controls.Add(Me.picFF_Mil)
        Me.tabAdvPropulsion.Controls.Add(Me.picFF_Idle)
        Me.tabAdvPropulsion.Controls.Add(Me.grpRate)
        Me.tabAdvPropulsion.Controls.Add(Me.grpNozzle)
        Me.tabAdvPropulsion.Controls.Add(Me.grpABThrottle)
        Me.tabAdvPropulsion.Controls.Add(Me.grpMilThrottle)
        Me.tabAdvPropulsion.Controls.Add(Me.grpIdleThrottle)
        Me.tabAdvPropulsion.Controls.Add(Me.lblFuelFlowThr3)
        Me.tabAdvPropulsion.Controls.Add(Me.lblFuelFlowThr2)
        Me.tabAdvPropulsion.Controls.Add(Me.lblFuelFlowThr1)
        Me.tabAdvPropulsion.Controls.Add(Me.dgvFuelFlow3)
        Me.tabAdvPropulsion.Controls.Add(Me.dgvFuelFlow2)
        Me.tabAdvPropulsion.Controls.Add(Me.dgvFuelFlow1)
        Me.tabAdvPropulsion.Location = New System.Drawing.Point(4, 42)
        Me.tabAdvPropulsion.Name = "tabAdvPropulsion"
        Me.tabAdvPropulsion.Size = New System.Drawing.Size(1232, 628)
        Me.tabAdvPropulsion.TabIndex = 3
        Me.tabAdvPropulsion.Text = "Adv Propulsion"
        '
        'grpEngOpt
        '
        Me.grpEngOpt.Controls.Add(Me.chbAdvancedThrust)
        Me.grpEngOpt.Controls.Add(Me.chbAdvancedDynamics)
        Me.grpEngOpt.Controls.Add(Me.chbFuelflow)
        Me.grpEngOpt.ForeColor = System.Drawing.Color.Black
        Me.grpEngOpt.Location = New System.Drawing.Point(20, 55)
        Me.grpEngOpt.Name = "grpEngOpt"
        Me.grpEngOpt.Size = New System.Drawing.Size(161, 90)
        Me.grpEngOpt.TabIndex = 50
        Me.grpEngOpt.TabStop = False
        Me.grpEngOpt.Text = "Engine Options"
        '
        'chbAdvancedThrust
        '
        Me.chbAdvancedThrust.Location = New System.Drawing.Point(6, 66)
        Me.chbAdvancedThrust.Name = "chbAdvancedThrust"
        Me.chbAdvancedThrust.Size = New System.Drawing.Size(148, 17)
        Me.chbAdvancedThrust.TabIndex = 2
        Me.chbAdvancedThrust.Text = "Advanced Thrust"
        Me.chbAdvancedThrust.UseVisualStyleBackColor = True
        '
        'chbAdvancedDynamics
        '
        Me.chbAdvancedDynamics.Location = New System.Drawing.Point(6, 42)
        Me.chbAdvancedDynamics.Name = "chbAdvancedDynamics"
        Me.chbAdvancedDynamics.Size = New System.Drawing.Size(148, 17)
        Me.chbAdvancedDynamics.TabIndex = 1
        Me.chbAdvancedDynamics.Text = "Advanced Dynamics"
        Me.chbAdvancedDynamics.UseVisualStyleBackColor = True
        '
        'chbFuelflow
        '
        Me.chbFuelflow.Location = New System.Drawing.Point(6, 18)
        Me.chbFuelflow.Name = "chbFuelflow"
        Me.chbFuelflow.Size = New System.Drawing.Size(148, 17)
        Me.chbFuelflow.TabIndex = 0
        Me.chbFuelflow.Text = "Fuel Flow"
        Me.chbFuelflow.UseVisualStyleBackColor = True
        '
        'lblFuelFlowMultiplier
        '
        Me.lblFuelFlowMultiplier.AutoSize = True
        Me.lblFuelFlowMultiplier.Location = New System.Drawing.Point(17, 32)
        Me.lblFuelFlowMultiplier.Name = "lblFuelFlowMultiplier"
        Me.lblFuelFlowMultiplier.Size = New System.Drawing.Size(98, 14)
        Me.lblFuelFlowMultiplier.TabIndex = 49
        Me.lblFuelFlowMultiplier.Text = "Fuel Flow multiplier"
        '
        'txtFuelFlowMultiplier
        '
        Me.txtFuelFlowMultiplier.Location = New System.Drawing.Point(121, 29)
        Me.txtFuelFlowMultiplier.Name = "txtFuelFlowMultiplier"
        Me.txtFuelFlowMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtFuelFlowMultiplier.TabIndex = 48
        '
        'grpF66
        '
        Me.grpF66.Controls.Add(Me.dgvP23AltBreakpoints)
        Me.grpF66.Controls.Add(Me.lblP23AltBreak)
        Me.grpF66.ForeColor = System.Drawing.Color.Black
        Me.grpF66.Location = New System.Drawing.Point(1050, 456)
        Me.grpF66.Name = "grpF66"
        Me.grpF66.Size = New System.Drawing.Size(172, 158)
        Me.grpF66.TabIndex = 35
        Me.grpF66.TabStop = False
        Me.grpF66.Text = "Function66"
        '
        'dgvP23AltBreakpoints
        '
        Me.dgvP23AltBreakpoints.AllowUserToAddRows = False
        Me.dgvP23AltBreakpoints.AllowUserToDeleteRows = False
        Me.dgvP23AltBreakpoints.AllowUserToResizeColumns = False
        Me.dgvP23AltBreakpoints.AllowUserToResizeRows = False
        Me.dgvP23AltBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvP23AltBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.dgvP23AltBreakpoints.Location = New System.Drawing.Point(9, 35)
        Me.dgvP23AltBreakpoints.MultiSelect = False
        Me.dgvP23AltBreakpoints.Name = "dgvP23AltBreakpoints"
        Me.dgvP23AltBreakpoints.RowHeadersVisible = False
        Me.dgvP23AltBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvP23AltBreakpoints.Size = New System.Drawing.Size(153, 110)
        Me.dgvP23AltBreakpoints.TabIndex = 30
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 30
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Alt"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 70
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 50
        '
        'lblP23AltBreak
        '
        Me.lblP23AltBreak.Location = New System.Drawing.Point(6, 18)
        Me.lblP23AltBreak.Name = "lblP23AltBreak"
        Me.lblP23AltBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblP23AltBreak.TabIndex = 28
        Me.lblP23AltBreak.Text = "P2-P3 breakpts: "
        '
        'btnSaveFFAB
        '
        Me.btnSaveFFAB.Location = New System.Drawing.Point(1126, 5)
        Me.btnSaveFFAB.Name = "btnSaveFFAB"
        Me.btnSaveFFAB.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveFFAB.TabIndex = 47
        Me.btnSaveFFAB.Text = "Save AB"
        Me.btnSaveFFAB.UseVisualStyleBackColor = True
        '
        'btnSaveFFMil
        '
        Me.btnSaveFFMil.Location = New System.Drawing.Point(791, 5)
        Me.btnSaveFFMil.Name = "btnSaveFFMil"
        Me.btnSaveFFMil.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveFFMil.TabIndex = 46
        Me.btnSaveFFMil.Text = "Save Mil"
        Me.btnSaveFFMil.UseVisualStyleBackColor = True
        '
        'btnSaveFFIdle
        '
        Me.btnSaveFFIdle.Location = New System.Drawing.Point(453, 5)
        Me.btnSaveFFIdle.Name = "btnSaveFFIdle"
        Me.btnSaveFFIdle.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveFFIdle.TabIndex = 45
        Me.btnSaveFFIdle.Text = "Save Idle"
        Me.btnSaveFFIdle.UseVisualStyleBackColor = True
        '
        'btnSavePicFFAB
        '
        Me.btnSavePicFFAB.Location = New System.Drawing.Point(973, 328)
        Me.btnSavePicFFAB.Name = "btnSavePicFFAB"
        Me.btnSavePicFFAB.Size = New System.Drawing.Size(103, 23)
        Me.btnSavePicFFAB.TabIndex = 44
        Me.btnSavePicFFAB.Text = "Save AB picture"
        Me.btnSavePicFFAB.UseVisualStyleBackColor = True
        '
        'btnSavePicFFMil
        '
        Me.btnSavePicFFMil.Location = New System.Drawing.Point(638, 328)
        Me.btnSavePicFFMil.Name = "btnSavePicFFMil"
        Me.btnSavePicFFMil.Size = New System.Drawing.Size(103, 23)
        Me.btnSavePicFFMil.TabIndex = 43
        Me.btnSavePicFFMil.Text = "Save MIL picture"
        Me.btnSavePicFFMil.UseVisualStyleBackColor = True
        '
        'btnSavePicFFIdle
        '
        Me.btnSavePicFFIdle.Location = New System.Drawing.Point(300, 328)
        Me.btnSavePicFFIdle.Name = "btnSavePicFFIdle"
        Me.btnSavePicFFIdle.Size = New System.Drawing.Size(103, 23)
        Me.btnSavePicFFIdle.TabIndex = 42
        Me.btnSavePicFFIdle.Text = "Save Idle picture"
        Me.btnSavePicFFIdle.UseVisualStyleBackColor = True
        '
        'lblFF_Click_AB
        '
        Me.lblFF_Click_AB.AutoSize = True
        Me.lblFF_Click_AB.Location = New System.Drawing.Point(969, 306)
        Me.lblFF_Click_AB.Name = "lblFF_Click_AB"
        Me.lblFF_Click_AB.Size = New System.Drawing.Size(133, 14)
        Me.lblFF_Click_AB.TabIndex = 41
        Me.lblFF_Click_AB.Text = "Click to enlarge AB Power"
        '
        'lblFF_Click_Mil
        '
        Me.lblFF_Click_Mil.AutoSize = True
        Me.lblFF_Click_Mil.Location = New System.Drawing.Point(634, 306)
        Me.lblFF_Click_Mil.Name = "lblFF_Click_Mil"
        Me.lblFF_Click_Mil.Size = New System.Drawing.Size(130, 14)
        Me.lblFF_Click_Mil.TabIndex = 40
        Me.lblFF_Click_Mil.Text = "Click to enlarge Mil Power"
        '
        'lblFF_Click_Idle
        '
        Me.lblFF_Click_Idle.AutoSize = True
        Me.lblFF_Click_Idle.Location = New System.Drawing.Point(296, 306)
        Me.lblFF_Click_Idle.Name = "lblFF_Click_Idle"
        Me.lblFF_Click_Idle.Size = New System.Drawing.Size(134, 14)
        Me.lblFF_Click_Idle.TabIndex = 39
        Me.lblFF_Click_Idle.Text = "Click to enlarge Idle Power"
        '
        'picFF_AB
        '
        Me.picFF_AB.BackColor = System.Drawing.Color.White
        Me.picFF_AB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picFF_AB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picFF_AB.Location = New System.Drawing.Point(892, 302)
        Me.picFF_AB.Name = "picFF_AB"
        Me.picFF_AB.Size = New System.Drawing.Size(75, 75)
        Me.picFF_AB.TabIndex = 38
        Me.picFF_AB.TabStop = False
        '
        'picFF_Mil
        '
        Me.picFF_Mil.BackColor = System.Drawing.Color.White
        Me.picFF_Mil.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picFF_Mil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picFF_Mil.Location = New System.Drawing.Point(557, 302)
        Me.picFF_Mil.Name = "picFF_Mil"
        Me.picFF_Mil.Size = New System.Drawing.Size(75, 75)
        Me.picFF_Mil.TabIndex = 37
        Me.picFF_Mil.TabStop = False
        '
        'picFF_Idle
        '
        Me.picFF_Idle.BackColor = System.Drawing.Color.White
        Me.picFF_Idle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picFF_Idle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picFF_Idle.Location = New System.Drawing.Point(219, 302)
        Me.picFF_Idle.Name = "picFF_Idle"
        Me.picFF_Idle.Size = New System.Drawing.Size(75, 75)
        Me.picFF_Idle.TabIndex = 36
        Me.picFF_Idle.TabStop = False
        '
        'grpRate
        '
        Me.grpRate.Controls.Add(Me.lblRateAltBreak)
        Me.grpRate.Controls.Add(Me.dgvRateAltBreakpoints)
        Me.grpRate.ForeColor = System.Drawing.Color.Black
        Me.grpRate.Location = New System.Drawing.Point(872, 456)
        Me.grpRate.Name = "grpRate"
        Me.grpRate.Size = New System.Drawing.Size(172, 158)
        Me.grpRate.TabIndex = 34
        Me.grpRate.TabStop = False
        Me.grpRate.Text = "Rate"
        '
        'lblRateAltBreak
        '
        Me.lblRateAltBreak.Location = New System.Drawing.Point(6, 18)
        Me.lblRateAltBreak.Name = "lblRateAltBreak"
        Me.lblRateAltBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblRateAltBreak.TabIndex = 28
        Me.lblRateAltBreak.Text = "Alt breakpts: "
        '
        'dgvRateAltBreakpoints
        '
        Me.dgvRateAltBreakpoints.AllowUserToAddRows = False
        Me.dgvRateAltBreakpoints.AllowUserToDeleteRows = False
        Me.dgvRateAltBreakpoints.AllowUserToResizeColumns = False
        Me.dgvRateAltBreakpoints.AllowUserToResizeRows = False
        Me.dgvRateAltBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRateAltBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.Column8})
        Me.dgvRateAltBreakpoints.Location = New System.Drawing.Point(9, 35)
        Me.dgvRateAltBreakpoints.MultiSelect = False
        Me.dgvRateAltBreakpoints.Name = "dgvRateAltBreakpoints"
        Me.dgvRateAltBreakpoints.RowHeadersVisible = False
        Me.dgvRateAltBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvRateAltBreakpoints.Size = New System.Drawing.Size(153, 110)
        Me.dgvRateAltBreakpoints.TabIndex = 29
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 30
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Alt"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 70
        '
        'Column8
        '
        Me.Column8.HeaderText = "Value"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 50
        '
        'grpNozzle
        '
        Me.grpNozzle.Controls.Add(Me.dgvNozzle)
        Me.grpNozzle.Controls.Add(Me.lblNozzleAltBreak)
        Me.grpNozzle.Controls.Add(Me.dgvNozzleAltBreakpoints)
        Me.grpNozzle.Controls.Add(Me.lblNozzleMachBreak)
        Me.grpNozzle.Controls.Add(Me.dgvNozzleMachBreakpoints)
        Me.grpNozzle.ForeColor = System.Drawing.Color.Black
        Me.grpNozzle.Location = New System.Drawing.Point(667, 383)
        Me.grpNozzle.Name = "grpNozzle"
        Me.grpNozzle.Size = New System.Drawing.Size(199, 231)
        Me.grpNozzle.TabIndex = 32
        Me.grpNozzle.TabStop = False
        Me.grpNozzle.Text = "Nozzle Max"
        '
        'dgvNozzle
        '
        Me.dgvNozzle.AllowUserToAddRows = False
        Me.dgvNozzle.AllowUserToDeleteRows = False
        Me.dgvNozzle.AllowUserToResizeColumns = False
        Me.dgvNozzle.AllowUserToResizeRows = False
        Me.dgvNozzle.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNozzle.Location = New System.Drawing.Point(9, 153)
        Me.dgvNozzle.Name = "dgvNozzle"
        Me.dgvNozzle.RowHeadersVisible = False
        Me.dgvNozzle.Size = New System.Drawing.Size(154, 68)
        Me.dgvNozzle.TabIndex = 33
        '
        'lblNozzleAltBreak
        '
        Me.lblNozzleAltBreak.Location = New System.Drawing.Point(101, 18)
        Me.lblNozzleAltBreak.Name = "lblNozzleAltBreak"
        Me.lblNozzleAltBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblNozzleAltBreak.TabIndex = 28
        Me.lblNozzleAltBreak.Text = "Alt breakpts: "
        '
        'dgvNozzleAltBreakpoints
        '
        Me.dgvNozzleAltBreakpoints.AllowUserToAddRows = False
        Me.dgvNozzleAltBreakpoints.AllowUserToDeleteRows = False
        Me.dgvNozzleAltBreakpoints.AllowUserToResizeColumns = False
        Me.dgvNozzleAltBreakpoints.AllowUserToResizeRows = False
        Me.dgvNozzleAltBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNozzleAltBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.dgvNozzleAltBreakpoints.Location = New System.Drawing.Point(104, 35)
        Me.dgvNozzleAltBreakpoints.MultiSelect = False
        Me.dgvNozzleAltBreakpoints.Name = "dgvNozzleAltBreakpoints"
        Me.dgvNozzleAltBreakpoints.RowHeadersVisible = False
        Me.dgvNozzleAltBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvNozzleAltBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvNozzleAltBreakpoints.TabIndex = 29
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 30
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Alt"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'lblNozzleMachBreak
        '
        Me.lblNozzleMachBreak.Location = New System.Drawing.Point(6, 18)
        Me.lblNozzleMachBreak.Name = "lblNozzleMachBreak"
        Me.lblNozzleMachBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblNozzleMachBreak.TabIndex = 26
        Me.lblNozzleMachBreak.Text = "Mach breakpts: "
        '
        'dgvNozzleMachBreakpoints
        '
        Me.dgvNozzleMachBreakpoints.AllowUserToAddRows = False
        Me.dgvNozzleMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvNozzleMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvNozzleMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvNozzleMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvNozzleMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.dgvNozzleMachBreakpoints.Location = New System.Drawing.Point(9, 35)
        Me.dgvNozzleMachBreakpoints.MultiSelect = False
        Me.dgvNozzleMachBreakpoints.Name = "dgvNozzleMachBreakpoints"
        Me.dgvNozzleMachBreakpoints.RowHeadersVisible = False
        Me.dgvNozzleMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvNozzleMachBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvNozzleMachBreakpoints.TabIndex = 27
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 30
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'grpABThrottle
        '
        Me.grpABThrottle.Controls.Add(Me.dgvABThr)
        Me.grpABThrottle.Controls.Add(Me.lblABThrAltBreak)
        Me.grpABThrottle.Controls.Add(Me.dgvABThrAltBreakpoints)
        Me.grpABThrottle.Controls.Add(Me.lblABThrMachBreak)
        Me.grpABThrottle.Controls.Add(Me.dgvABThrMachBreakpoints)
        Me.grpABThrottle.ForeColor = System.Drawing.Color.Black
        Me.grpABThrottle.Location = New System.Drawing.Point(462, 383)
        Me.grpABThrottle.Name = "grpABThrottle"
        Me.grpABThrottle.Size = New System.Drawing.Size(199, 231)
        Me.grpABThrottle.TabIndex = 31
        Me.grpABThrottle.TabStop = False
        Me.grpABThrottle.Text = "Max AB Throttle"
        '
        'dgvABThr
        '
        Me.dgvABThr.AllowUserToAddRows = False
        Me.dgvABThr.AllowUserToDeleteRows = False
        Me.dgvABThr.AllowUserToResizeColumns = False
        Me.dgvABThr.AllowUserToResizeRows = False
        Me.dgvABThr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvABThr.Location = New System.Drawing.Point(9, 153)
        Me.dgvABThr.Name = "dgvABThr"
        Me.dgvABThr.RowHeadersVisible = False
        Me.dgvABThr.Size = New System.Drawing.Size(154, 68)
        Me.dgvABThr.TabIndex = 32
        '
        'lblABThrAltBreak
        '
        Me.lblABThrAltBreak.Location = New System.Drawing.Point(101, 18)
        Me.lblABThrAltBreak.Name = "lblABThrAltBreak"
        Me.lblABThrAltBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblABThrAltBreak.TabIndex = 28
        Me.lblABThrAltBreak.Text = "Alt breakpts: "
        '
        'dgvABThrAltBreakpoints
        '
        Me.dgvABThrAltBreakpoints.AllowUserToAddRows = False
        Me.dgvABThrAltBreakpoints.AllowUserToDeleteRows = False
        Me.dgvABThrAltBreakpoints.AllowUserToResizeColumns = False
        Me.dgvABThrAltBreakpoints.AllowUserToResizeRows = False
        Me.dgvABThrAltBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvABThrAltBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.dgvABThrAltBreakpoints.Location = New System.Drawing.Point(104, 35)
        Me.dgvABThrAltBreakpoints.MultiSelect = False
        Me.dgvABThrAltBreakpoints.Name = "dgvABThrAltBreakpoints"
        Me.dgvABThrAltBreakpoints.RowHeadersVisible = False
        Me.dgvABThrAltBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvABThrAltBreakpoints.Size = New System.Drawing.Size(84, 112)
        Me.dgvABThrAltBreakpoints.TabIndex = 29
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 30
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Alt"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'lblABThrMachBreak
        '
        Me.lblABThrMachBreak.Location = New System.Drawing.Point(6, 18)
        Me.lblABThrMachBreak.Name = "lblABThrMachBreak"
        Me.lblABThrMachBreak.Size = New System.Drawing.Size(87, 16)
        Me.lblABThrMachBreak.TabIndex = 26
        Me.lblABThrMachBreak.Text = "Mach breakpts: "
        '
        'dgvABThrMachBreakpoints
        '
        Me.dgvABThrMachBreakpoints.AllowUserToAddRows = False
        Me.dgvABThrMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvABThrMachBreakpoints.AllowUserToResizeColumns = False
    End Sub
#End Region
End Class
