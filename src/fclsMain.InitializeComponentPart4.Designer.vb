Partial Class fclsMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fclsMain))
        Me.txtEmptyAcCgY.Size = New System.Drawing.Size(50, 20)
        Me.txtEmptyAcCgY.TabIndex = 4
        Me.txtIzzInertia.Location = New System.Drawing.Point(98, 265)
        Me.txtIzzInertia.Name = "txtIzzInertia"
        Me.txtIzzInertia.Size = New System.Drawing.Size(50, 20)
        Me.txtIzzInertia.TabIndex = 30
        Me.txtEmptyAcCgZ.Location = New System.Drawing.Point(210, 57)
        Me.txtEmptyAcCgZ.Name = "txtEmptyAcCgZ"
        Me.txtEmptyAcCgZ.Size = New System.Drawing.Size(50, 20)
        Me.txtEmptyAcCgZ.TabIndex = 5
        Me.lblIzzInertia.AutoSize = True
        Me.lblIzzInertia.Location = New System.Drawing.Point(20, 268)
        Me.lblIzzInertia.Name = "lblIzzInertia"
        Me.lblIzzInertia.Size = New System.Drawing.Size(55, 14)
        Me.lblIzzInertia.TabIndex = 29
        Me.lblIzzInertia.Text = "IZZ Inertia"
        Me.lblAdvDesignCgXYZ.AutoSize = True
        Me.lblAdvDesignCgXYZ.Location = New System.Drawing.Point(20, 86)
        Me.lblAdvDesignCgXYZ.Name = "lblAdvDesignCgXYZ"
        Me.lblAdvDesignCgXYZ.Size = New System.Drawing.Size(70, 14)
        Me.lblAdvDesignCgXYZ.TabIndex = 6
        Me.lblAdvDesignCgXYZ.Text = "Designed CG"
        Me.lblIyyInertiaInfo.AutoSize = True
        Me.lblIyyInertiaInfo.Location = New System.Drawing.Point(154, 242)
        Me.lblIyyInertiaInfo.Name = "lblIyyInertiaInfo"
        Me.lblIyyInertiaInfo.Size = New System.Drawing.Size(51, 14)
        Me.lblIyyInertiaInfo.TabIndex = 28
        Me.lblIyyInertiaInfo.Text = "/ CG axis"
        Me.txtDesignedCgX.Location = New System.Drawing.Point(98, 83)
        Me.txtDesignedCgX.Name = "txtDesignedCgX"
        Me.txtDesignedCgX.Size = New System.Drawing.Size(50, 20)
        Me.txtDesignedCgX.TabIndex = 7
        Me.txtIyyInertia.Location = New System.Drawing.Point(98, 239)
        Me.txtIyyInertia.Name = "txtIyyInertia"
        Me.txtIyyInertia.Size = New System.Drawing.Size(50, 20)
        Me.txtIyyInertia.TabIndex = 27
        Me.txtDesignedCgY.Location = New System.Drawing.Point(154, 83)
        Me.txtDesignedCgY.Name = "txtDesignedCgY"
        Me.txtDesignedCgY.Size = New System.Drawing.Size(50, 20)
        Me.txtDesignedCgY.TabIndex = 8
        Me.lblIyyInertia.AutoSize = True
        Me.lblIyyInertia.Location = New System.Drawing.Point(20, 242)
        Me.lblIyyInertia.Name = "lblIyyInertia"
        Me.lblIyyInertia.Size = New System.Drawing.Size(57, 14)
        Me.lblIyyInertia.TabIndex = 26
        Me.lblIyyInertia.Text = "IYY Inertia"
        Me.txtDesignedCgZ.Location = New System.Drawing.Point(210, 83)
        Me.txtDesignedCgZ.Name = "txtDesignedCgZ"
        Me.txtDesignedCgZ.Size = New System.Drawing.Size(50, 20)
        Me.txtDesignedCgZ.TabIndex = 9
        Me.lblIxxInertiaInfo.AutoSize = True
        Me.lblIxxInertiaInfo.Location = New System.Drawing.Point(154, 216)
        Me.lblIxxInertiaInfo.Name = "lblIxxInertiaInfo"
        Me.lblIxxInertiaInfo.Size = New System.Drawing.Size(106, 14)
        Me.lblIxxInertiaInfo.TabIndex = 25
        Me.lblIxxInertiaInfo.Text = "(lbs / ft ^2) / CG axis"
        Me.lblAdvLodCenterCgXYZ.AutoSize = True
        Me.lblAdvLodCenterCgXYZ.Location = New System.Drawing.Point(20, 112)
        Me.lblAdvLodCenterCgXYZ.Name = "lblAdvLodCenterCgXYZ"
        Me.lblAdvLodCenterCgXYZ.Size = New System.Drawing.Size(60, 14)
        Me.lblAdvLodCenterCgXYZ.TabIndex = 10
        Me.lblAdvLodCenterCgXYZ.Text = "Lod Center"
        Me.txtIxxInertia.Location = New System.Drawing.Point(98, 213)
        Me.txtIxxInertia.Name = "txtIxxInertia"
        Me.txtIxxInertia.Size = New System.Drawing.Size(50, 20)
        Me.txtIxxInertia.TabIndex = 24
        Me.txtLodCenterX.Location = New System.Drawing.Point(98, 109)
        Me.txtLodCenterX.Name = "txtLodCenterX"
        Me.txtLodCenterX.Size = New System.Drawing.Size(50, 20)
        Me.txtLodCenterX.TabIndex = 11
        Me.lblIxxInertia.AutoSize = True
        Me.lblIxxInertia.Location = New System.Drawing.Point(20, 216)
        Me.lblIxxInertia.Name = "lblIxxInertia"
        Me.lblIxxInertia.Size = New System.Drawing.Size(55, 14)
        Me.lblIxxInertia.TabIndex = 23
        Me.lblIxxInertia.Text = "IXX Inertia"
        Me.txtLodCenterY.Location = New System.Drawing.Point(154, 109)
        Me.txtLodCenterY.Name = "txtLodCenterY"
        Me.txtLodCenterY.Size = New System.Drawing.Size(50, 20)
        Me.txtLodCenterY.TabIndex = 12
        Me.lblAdvRefAreaInfo.AutoSize = True
        Me.lblAdvRefAreaInfo.Location = New System.Drawing.Point(154, 190)
        Me.lblAdvRefAreaInfo.Name = "lblAdvRefAreaInfo"
        Me.lblAdvRefAreaInfo.Size = New System.Drawing.Size(37, 14)
        Me.lblAdvRefAreaInfo.TabIndex = 22
        Me.lblAdvRefAreaInfo.Text = "feet^2"
        Me.txtLodCenterZ.Location = New System.Drawing.Point(210, 109)
        Me.txtLodCenterZ.Name = "txtLodCenterZ"
        Me.txtLodCenterZ.Size = New System.Drawing.Size(50, 20)
        Me.txtLodCenterZ.TabIndex = 13
        Me.txtAdvRefArea.Location = New System.Drawing.Point(98, 187)
        Me.txtAdvRefArea.Name = "txtAdvRefArea"
        Me.txtAdvRefArea.Size = New System.Drawing.Size(50, 20)
        Me.txtAdvRefArea.TabIndex = 21
        Me.lblAdvMeanC.AutoSize = True
        Me.lblAdvMeanC.Location = New System.Drawing.Point(20, 138)
        Me.lblAdvMeanC.Name = "lblAdvMeanC"
        Me.lblAdvMeanC.Size = New System.Drawing.Size(65, 14)
        Me.lblAdvMeanC.TabIndex = 14
        Me.lblAdvMeanC.Text = "Mean Chord"
        Me.lblAdvRefArea.AutoSize = True
        Me.lblAdvRefArea.Location = New System.Drawing.Point(20, 190)
        Me.lblAdvRefArea.Name = "lblAdvRefArea"
        Me.lblAdvRefArea.Size = New System.Drawing.Size(51, 14)
        Me.lblAdvRefArea.TabIndex = 20
        Me.lblAdvRefArea.Text = "Ref Area"
        Me.txtMeanChord.Location = New System.Drawing.Point(98, 135)
        Me.txtMeanChord.Name = "txtMeanChord"
        Me.txtMeanChord.Size = New System.Drawing.Size(50, 20)
        Me.txtMeanChord.TabIndex = 15
        Me.lblAdvWingSpanInfo.AutoSize = True
        Me.lblAdvWingSpanInfo.Location = New System.Drawing.Point(154, 164)
        Me.lblAdvWingSpanInfo.Name = "lblAdvWingSpanInfo"
        Me.lblAdvWingSpanInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblAdvWingSpanInfo.TabIndex = 19
        Me.lblAdvWingSpanInfo.Text = "feet"
        Me.lblAdvWingSpan.AutoSize = True
        Me.lblAdvWingSpan.Location = New System.Drawing.Point(20, 164)
        Me.lblAdvWingSpan.Name = "lblAdvWingSpan"
        Me.lblAdvWingSpan.Size = New System.Drawing.Size(56, 14)
        Me.lblAdvWingSpan.TabIndex = 16
        Me.lblAdvWingSpan.Text = "WingSpan"
        Me.lblAdvMeanCInfo.AutoSize = True
        Me.lblAdvMeanCInfo.Location = New System.Drawing.Point(154, 138)
        Me.lblAdvMeanCInfo.Name = "lblAdvMeanCInfo"
        Me.lblAdvMeanCInfo.Size = New System.Drawing.Size(26, 14)
        Me.lblAdvMeanCInfo.TabIndex = 18
        Me.lblAdvMeanCInfo.Text = "feet"
        Me.txtWingSpan.Location = New System.Drawing.Point(98, 161)
        Me.txtWingSpan.Name = "txtWingSpan"
        Me.txtWingSpan.Size = New System.Drawing.Size(50, 20)
        Me.txtWingSpan.TabIndex = 17
        Me.tabAdvGear.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tabAdvGear.Controls.Add(Me.grpNoseWheel)
        Me.tabAdvGear.Controls.Add(Me.grpAdvGear2)
        Me.tabAdvGear.Controls.Add(Me.grpAdvGear)
        Me.tabAdvGear.Location = New System.Drawing.Point(4, 23)
        Me.tabAdvGear.Name = "tabAdvGear"
        Me.tabAdvGear.Size = New System.Drawing.Size(1217, 615)
        Me.tabAdvGear.TabIndex = 9
        Me.tabAdvGear.Text = "Gear"
        Me.grpNoseWheel.Controls.Add(Me.lblNoseWheelComent)
        Me.grpNoseWheel.Controls.Add(Me.txtNoseWheelBrakepointComment)
        Me.grpNoseWheel.Controls.Add(Me.numNosewheelBrakepoints)
        Me.grpNoseWheel.Controls.Add(Me.lblNosewheelBrakepoints)
        Me.grpNoseWheel.ForeColor = System.Drawing.Color.Black
        Me.grpNoseWheel.Location = New System.Drawing.Point(522, 15)
        Me.grpNoseWheel.Name = "grpNoseWheel"
        Me.grpNoseWheel.Size = New System.Drawing.Size(371, 100)
        Me.grpNoseWheel.TabIndex = 40
        Me.grpNoseWheel.TabStop = False
        Me.grpNoseWheel.Text = "Nosewheel"
        Me.lblNoseWheelComent.AutoSize = True
        Me.lblNoseWheelComent.Location = New System.Drawing.Point(255, 12)
        Me.lblNoseWheelComent.Name = "lblNoseWheelComent"
        Me.lblNoseWheelComent.Size = New System.Drawing.Size(57, 14)
        Me.lblNoseWheelComent.TabIndex = 100
        Me.lblNoseWheelComent.Text = "Comments"
        Me.txtNoseWheelBrakepointComment.Location = New System.Drawing.Point(208, 36)
        Me.txtNoseWheelBrakepointComment.Name = "txtNoseWheelBrakepointComment"
        Me.txtNoseWheelBrakepointComment.Size = New System.Drawing.Size(150, 20)
        Me.txtNoseWheelBrakepointComment.TabIndex = 99
        Me.numNosewheelBrakepoints.Location = New System.Drawing.Point(141, 36)
        Me.numNosewheelBrakepoints.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numNosewheelBrakepoints.Name = "numNosewheelBrakepoints"
        Me.numNosewheelBrakepoints.Size = New System.Drawing.Size(34, 20)
        Me.numNosewheelBrakepoints.TabIndex = 38
        Me.numNosewheelBrakepoints.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblNosewheelBrakepoints.Location = New System.Drawing.Point(6, 39)
        Me.lblNosewheelBrakepoints.Name = "lblNosewheelBrakepoints"
        Me.lblNosewheelBrakepoints.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNosewheelBrakepoints.Size = New System.Drawing.Size(129, 14)
        Me.lblNosewheelBrakepoints.TabIndex = 37
        Me.lblNosewheelBrakepoints.Text = "Nosewheel brake points"
        Me.grpAdvGear2.Controls.Add(Me.dgvAdvGearFunctions)
        Me.grpAdvGear2.ForeColor = System.Drawing.Color.Black
        Me.grpAdvGear2.Location = New System.Drawing.Point(12, 259)
        Me.grpAdvGear2.Name = "grpAdvGear2"
        Me.grpAdvGear2.Size = New System.Drawing.Size(1046, 194)
        Me.grpAdvGear2.TabIndex = 39
        Me.grpAdvGear2.TabStop = False
        Me.grpAdvGear2.Text = "Gear Functions"
        Me.dgvAdvGearFunctions.AllowUserToAddRows = False
        Me.dgvAdvGearFunctions.AllowUserToDeleteRows = False
        Me.dgvAdvGearFunctions.AllowUserToResizeColumns = False
        Me.dgvAdvGearFunctions.AllowUserToResizeRows = False
        Me.dgvAdvGearFunctions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvGearFunctions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column17, Me.ColumnAdvGearMaxDisp, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16})
        Me.dgvAdvGearFunctions.Location = New System.Drawing.Point(11, 19)
        Me.dgvAdvGearFunctions.Name = "dgvAdvGearFunctions"
        Me.dgvAdvGearFunctions.RowHeadersVisible = False
        Me.dgvAdvGearFunctions.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvAdvGearFunctions.Size = New System.Drawing.Size(1023, 163)
        Me.dgvAdvGearFunctions.TabIndex = 0
        Me.Column17.HeaderText = "Nr"
        Me.Column17.Name = "Column17"
        Me.Column17.Width = 30
        Me.ColumnAdvGearMaxDisp.HeaderText = "MaxDisp"
        Me.ColumnAdvGearMaxDisp.Name = "ColumnAdvGearMaxDisp"
        Me.ColumnAdvGearMaxDisp.Width = 60
        Me.Column1.HeaderText = "Prestress"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 70
        Me.Column2.HeaderText = "Stiff (k)"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 70
        Me.Column3.HeaderText = "Elasti (F)"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 70
        Me.Column4.HeaderText = "Fstifzone2"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 70
        Me.Column5.HeaderText = "Defzone1"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 70
        Me.Column9.HeaderText = "Lat friction"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 70
        Me.Column10.HeaderText = "Slippct"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 70
        Me.Column11.HeaderText = "Wheel Friction"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 70
        Me.Column12.HeaderText = "Brake Friction"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 70
        Me.Column13.HeaderText = "Angle Slip"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 70
        Me.Column14.HeaderText = "Angle Brake"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 70
        Me.Column15.HeaderText = "Tire Latelasticity"
        Me.Column15.Name = "Column15"
        Me.Column15.Width = 70
        Me.Column16.HeaderText = "Tire Longlasticity"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 70
        Me.grpAdvGear.Controls.Add(Me.dgvAdvGear)
        Me.grpAdvGear.Controls.Add(Me.numAdvGear)
        Me.grpAdvGear.Controls.Add(Me.lblAdvNrGear)
        Me.grpAdvGear.ForeColor = System.Drawing.Color.Black
        Me.grpAdvGear.Location = New System.Drawing.Point(12, 15)
        Me.grpAdvGear.Name = "grpAdvGear"
        Me.grpAdvGear.Size = New System.Drawing.Size(488, 224)
        Me.grpAdvGear.TabIndex = 38
        Me.grpAdvGear.TabStop = False
        Me.grpAdvGear.Text = "Gear Locations"
        Me.dgvAdvGear.AllowUserToAddRows = False
        Me.dgvAdvGear.AllowUserToDeleteRows = False
        Me.dgvAdvGear.AllowUserToResizeColumns = False
        Me.dgvAdvGear.AllowUserToResizeRows = False
        Me.dgvAdvGear.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvGear.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51})
        Me.dgvAdvGear.Location = New System.Drawing.Point(11, 45)
        Me.dgvAdvGear.Name = "dgvAdvGear"
        Me.dgvAdvGear.RowHeadersVisible = False
        Me.dgvAdvGear.Size = New System.Drawing.Size(463, 170)
        Me.dgvAdvGear.TabIndex = 37
        Me.DataGridViewTextBoxColumn43.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 30
        Me.DataGridViewTextBoxColumn44.HeaderText = "X Down"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 60
        Me.DataGridViewTextBoxColumn45.HeaderText = "Y Down"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 60
        Me.DataGridViewTextBoxColumn46.HeaderText = "Z Down"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 60
        Me.DataGridViewTextBoxColumn47.HeaderText = "X Up"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 60
        Me.DataGridViewTextBoxColumn48.HeaderText = "Y Up"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 60
        Me.DataGridViewTextBoxColumn49.HeaderText = "Z Up"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 60
        Me.DataGridViewTextBoxColumn50.HeaderText = "Angle"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 50
        Me.DataGridViewTextBoxColumn51.HeaderText = ""
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 20
        Me.numAdvGear.Location = New System.Drawing.Point(78, 19)
        Me.numAdvGear.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.numAdvGear.Name = "numAdvGear"
        Me.numAdvGear.Size = New System.Drawing.Size(34, 20)
        Me.numAdvGear.TabIndex = 36
        Me.numAdvGear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.lblAdvNrGear.Location = New System.Drawing.Point(11, 22)
        Me.lblAdvNrGear.Name = "lblAdvNrGear"
        Me.lblAdvNrGear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAdvNrGear.Size = New System.Drawing.Size(66, 14)
        Me.lblAdvNrGear.TabIndex = 34
        Me.lblAdvNrGear.Text = "Nr of gear"
        Me.tabAdvAeroData.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.tabAdvAeroData.Controls.Add(Me.btnSaveAdvPicCLCd)
        Me.tabAdvAeroData.Controls.Add(Me.btnSaveAdvPicCd)
        Me.tabAdvAeroData.Controls.Add(Me.btnSaveAdvPicCL)
        Me.tabAdvAeroData.Controls.Add(Me.lblAdvClickClCd)
        Me.tabAdvAeroData.Controls.Add(Me.picAdvClCd)
        Me.tabAdvAeroData.Controls.Add(Me.lblAdvClickCd)
        Me.tabAdvAeroData.Controls.Add(Me.picAdvCd)
        Me.tabAdvAeroData.Controls.Add(Me.lblAdvClickCl)
        Me.tabAdvAeroData.Controls.Add(Me.picAdvCl)
        Me.tabAdvAeroData.Controls.Add(Me.lblAdvCdMultiplier)
        Me.tabAdvAeroData.Controls.Add(Me.txtAdvWingCdMultiplier)
        Me.tabAdvAeroData.Controls.Add(Me.dgvAdvWingCd)
        Me.tabAdvAeroData.Controls.Add(Me.lblAdvClMultiplier)
        Me.tabAdvAeroData.Controls.Add(Me.txtAdvWingClMultiplier)
        Me.tabAdvAeroData.Controls.Add(Me.dgvAdvWingCl)
        Me.tabAdvAeroData.Controls.Add(Me.lblAdvWingNrMach)
        Me.tabAdvAeroData.Controls.Add(Me.dgvAdvMachBreakpoints)
        Me.tabAdvAeroData.Controls.Add(Me.dgvAdvAlphaBreakpoints)
        Me.tabAdvAeroData.Controls.Add(Me.lblAdvWingNrAlpha)
        Me.tabAdvAeroData.Location = New System.Drawing.Point(4, 23)
        Me.tabAdvAeroData.Name = "tabAdvAeroData"
        Me.tabAdvAeroData.Size = New System.Drawing.Size(1217, 615)
        Me.tabAdvAeroData.TabIndex = 8
        Me.tabAdvAeroData.Text = "Adv Aero Data"
        Me.btnSaveAdvPicCLCd.Location = New System.Drawing.Point(648, 295)
        Me.btnSaveAdvPicCLCd.Name = "btnSaveAdvPicCLCd"
        Me.btnSaveAdvPicCLCd.Size = New System.Drawing.Size(110, 23)
        Me.btnSaveAdvPicCLCd.TabIndex = 30
        Me.btnSaveAdvPicCLCd.Text = "Save CL/CD picture"
        Me.btnSaveAdvPicCLCd.UseVisualStyleBackColor = True
        Me.btnSaveAdvPicCd.Location = New System.Drawing.Point(648, 166)
        Me.btnSaveAdvPicCd.Name = "btnSaveAdvPicCd"
        Me.btnSaveAdvPicCd.Size = New System.Drawing.Size(110, 23)
        Me.btnSaveAdvPicCd.TabIndex = 29
        Me.btnSaveAdvPicCd.Text = "Save CD picture"
        Me.btnSaveAdvPicCd.UseVisualStyleBackColor = True
        Me.btnSaveAdvPicCL.Location = New System.Drawing.Point(648, 34)
        Me.btnSaveAdvPicCL.Name = "btnSaveAdvPicCL"
        Me.btnSaveAdvPicCL.Size = New System.Drawing.Size(110, 23)
        Me.btnSaveAdvPicCL.TabIndex = 28
        Me.btnSaveAdvPicCL.Text = "Save CL picture"
        Me.btnSaveAdvPicCL.UseVisualStyleBackColor = True
        Me.lblAdvClickClCd.AutoSize = True
        Me.lblAdvClickClCd.Location = New System.Drawing.Point(505, 279)
        Me.lblAdvClickClCd.Name = "lblAdvClickClCd"
        Me.lblAdvClickClCd.Size = New System.Drawing.Size(119, 14)
        Me.lblAdvClickClCd.TabIndex = 27
        Me.lblAdvClickClCd.Text = "Click to enlarge CL / CD"
        Me.picAdvClCd.BackColor = System.Drawing.Color.White
        Me.picAdvClCd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAdvClCd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAdvClCd.Location = New System.Drawing.Point(502, 295)
        Me.picAdvClCd.Name = "picAdvClCd"
        Me.picAdvClCd.Size = New System.Drawing.Size(140, 100)
        Me.picAdvClCd.TabIndex = 26
        Me.picAdvClCd.TabStop = False
        Me.lblAdvClickCd.AutoSize = True
        Me.lblAdvClickCd.Location = New System.Drawing.Point(505, 150)
        Me.lblAdvClickCd.Name = "lblAdvClickCd"
        Me.lblAdvClickCd.Size = New System.Drawing.Size(132, 14)
        Me.lblAdvClickCd.TabIndex = 25
        Me.lblAdvClickCd.Text = "Click to enlarge CD / Mach"
        Me.picAdvCd.BackColor = System.Drawing.Color.White
        Me.picAdvCd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAdvCd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAdvCd.Location = New System.Drawing.Point(502, 166)
        Me.picAdvCd.Name = "picAdvCd"
        Me.picAdvCd.Size = New System.Drawing.Size(140, 100)
        Me.picAdvCd.TabIndex = 24
        Me.picAdvCd.TabStop = False
        Me.lblAdvClickCl.AutoSize = True
        Me.lblAdvClickCl.Location = New System.Drawing.Point(505, 18)
        Me.lblAdvClickCl.Name = "lblAdvClickCl"
        Me.lblAdvClickCl.Size = New System.Drawing.Size(131, 14)
        Me.lblAdvClickCl.TabIndex = 23
        Me.lblAdvClickCl.Text = "Click to enlarge CL / Mach"
        Me.picAdvCl.BackColor = System.Drawing.Color.White
        Me.picAdvCl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAdvCl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAdvCl.Location = New System.Drawing.Point(502, 34)
        Me.picAdvCl.Name = "picAdvCl"
        Me.picAdvCl.Size = New System.Drawing.Size(140, 100)
        Me.picAdvCl.TabIndex = 22
        Me.picAdvCl.TabStop = False
        Me.lblAdvCdMultiplier.AutoSize = True
        Me.lblAdvCdMultiplier.Location = New System.Drawing.Point(177, 314)
        Me.lblAdvCdMultiplier.Name = "lblAdvCdMultiplier"
        Me.lblAdvCdMultiplier.Size = New System.Drawing.Size(91, 14)
        Me.lblAdvCdMultiplier.TabIndex = 21
        Me.lblAdvCdMultiplier.Text = "CD table multiplier"
        Me.txtAdvWingCdMultiplier.Location = New System.Drawing.Point(273, 312)
        Me.txtAdvWingCdMultiplier.Name = "txtAdvWingCdMultiplier"
        Me.txtAdvWingCdMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtAdvWingCdMultiplier.TabIndex = 20
        Me.dgvAdvWingCd.AllowUserToAddRows = False
        Me.dgvAdvWingCd.AllowUserToDeleteRows = False
        Me.dgvAdvWingCd.AllowUserToResizeColumns = False
        Me.dgvAdvWingCd.AllowUserToResizeRows = False
        Me.dgvAdvWingCd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvWingCd.Location = New System.Drawing.Point(150, 334)
        Me.dgvAdvWingCd.Name = "dgvAdvWingCd"
        Me.dgvAdvWingCd.RowHeadersVisible = False
        Me.dgvAdvWingCd.Size = New System.Drawing.Size(314, 265)
        Me.dgvAdvWingCd.TabIndex = 19
        Me.lblAdvClMultiplier.AutoSize = True
        Me.lblAdvClMultiplier.Location = New System.Drawing.Point(177, 14)
        Me.lblAdvClMultiplier.Name = "lblAdvClMultiplier"
        Me.lblAdvClMultiplier.Size = New System.Drawing.Size(90, 14)
        Me.lblAdvClMultiplier.TabIndex = 18
        Me.lblAdvClMultiplier.Text = "CL table multiplier"
        Me.txtAdvWingClMultiplier.Location = New System.Drawing.Point(273, 12)
        Me.txtAdvWingClMultiplier.Name = "txtAdvWingClMultiplier"
        Me.txtAdvWingClMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtAdvWingClMultiplier.TabIndex = 17
        Me.dgvAdvWingCl.AllowUserToAddRows = False
        Me.dgvAdvWingCl.AllowUserToDeleteRows = False
        Me.dgvAdvWingCl.AllowUserToResizeColumns = False
        Me.dgvAdvWingCl.AllowUserToResizeRows = False
        Me.dgvAdvWingCl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvWingCl.Location = New System.Drawing.Point(150, 34)
        Me.dgvAdvWingCl.Name = "dgvAdvWingCl"
        Me.dgvAdvWingCl.RowHeadersVisible = False
        Me.dgvAdvWingCl.Size = New System.Drawing.Size(314, 265)
        Me.dgvAdvWingCl.TabIndex = 16
        Me.lblAdvWingNrMach.Location = New System.Drawing.Point(14, 15)
        Me.lblAdvWingNrMach.Name = "lblAdvWingNrMach"
        Me.lblAdvWingNrMach.Size = New System.Drawing.Size(105, 14)
        Me.lblAdvWingNrMach.TabIndex = 12
        Me.lblAdvWingNrMach.Text = "Mach breakpts: "
        Me.dgvAdvMachBreakpoints.AllowUserToAddRows = False
        Me.dgvAdvMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvAdvMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvAdvMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvAdvMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65})
        Me.dgvAdvMachBreakpoints.Location = New System.Drawing.Point(17, 34)
        Me.dgvAdvMachBreakpoints.MultiSelect = False
        Me.dgvAdvMachBreakpoints.Name = "dgvAdvMachBreakpoints"
        Me.dgvAdvMachBreakpoints.RowHeadersVisible = False
        Me.dgvAdvMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvAdvMachBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvAdvMachBreakpoints.TabIndex = 14
        Me.DataGridViewTextBoxColumn64.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 30
        Me.DataGridViewTextBoxColumn65.HeaderText = "Mach"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Width = 50
        Me.dgvAdvAlphaBreakpoints.AllowUserToAddRows = False
        Me.dgvAdvAlphaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvAdvAlphaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvAdvAlphaBreakpoints.AllowUserToResizeRows = False
        Me.dgvAdvAlphaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdvAlphaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67})
        Me.dgvAdvAlphaBreakpoints.Location = New System.Drawing.Point(17, 334)
        Me.dgvAdvAlphaBreakpoints.MultiSelect = False
        Me.dgvAdvAlphaBreakpoints.Name = "dgvAdvAlphaBreakpoints"
        Me.dgvAdvAlphaBreakpoints.RowHeadersVisible = False
        Me.dgvAdvAlphaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvAdvAlphaBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvAdvAlphaBreakpoints.TabIndex = 15
        Me.DataGridViewTextBoxColumn66.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Width = 30
        Me.DataGridViewTextBoxColumn67.HeaderText = "Alpha"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Width = 50
        Me.lblAdvWingNrAlpha.Location = New System.Drawing.Point(14, 315)
        Me.lblAdvWingNrAlpha.Name = "lblAdvWingNrAlpha"
        Me.lblAdvWingNrAlpha.Size = New System.Drawing.Size(105, 14)
        Me.lblAdvWingNrAlpha.TabIndex = 13
        Me.lblAdvWingNrAlpha.Text = "Alpha breakpts:"
        Me.numlblHTS_PodPosX.Location = New System.Drawing.Point(153, 149)
        Me.numlblHTS_PodPosX.Maximum = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numlblHTS_PodPosX.Minimum = New Decimal(New Integer() {50000, 0, 0, -2147483648})
        Me.numlblHTS_PodPosX.Name = "numlblHTS_PodPosX"
        Me.numlblHTS_PodPosX.Size = New System.Drawing.Size(18, 20)
        Me.numlblHTS_PodPosX.TabIndex = 184
        Me.numlblHTS_PodPosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ttpOldFm.IsBalloon = True
        Me.chbBMS432.AutoSize = True
        Me.chbBMS432.Location = New System.Drawing.Point(127, 41)
        Me.chbBMS432.Name = "chbBMS432"
        Me.chbBMS432.Size = New System.Drawing.Size(72, 18)
        Me.chbBMS432.TabIndex = 31
        Me.chbBMS432.Text = "BMS 4.32"
        Me.chbBMS432.UseVisualStyleBackColor = True
        Me.chbBMS433.AutoSize = True
        Me.chbBMS433.Location = New System.Drawing.Point(216, 41)
        Me.chbBMS433.Name = "chbBMS433"
        Me.chbBMS433.Size = New System.Drawing.Size(72, 18)
        Me.chbBMS433.TabIndex = 32
        Me.chbBMS433.Text = "BMS 4.33"
        Me.chbBMS433.UseVisualStyleBackColor = True
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1272, 756)
        Me.Controls.Add(Me.chbBMS433)
        Me.Controls.Add(Me.chbBMS432)
        Me.Controls.Add(Me.btnSaveFile)
        Me.Controls.Add(Me.lblAircraft)
        Me.Controls.Add(Me.txtFilename)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.tabModelType)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fclsMain"
        Me.Text = "Flight Model Manager"
        CType(Me.dgvAlphaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWingCl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMain.ResumeLayout(False)
        Me.tabInfo.ResumeLayout(False)
        Me.tabInfo.PerformLayout()
        Me.grpAirframeComment.ResumeLayout(False)
        Me.grpAirframeComment.PerformLayout()
        Me.tabAirframe.ResumeLayout(False)
        Me.tabAeroData.ResumeLayout(False)
        Me.tabAeroData.PerformLayout()
        CType(Me.dgvLift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCyBeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWingCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAeroDataFlaps.ResumeLayout(False)
        Me.tabAeroDataFlaps.PerformLayout()
        CType(Me.picFlapCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFlapCl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFlapCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFlapCl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFlapMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFlapAlphaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAeroOptions.ResumeLayout(False)
        Me.grpAeroOptions.PerformLayout()
        Me.tabRolldata.ResumeLayout(False)
        Me.tabRolldata.PerformLayout()
        CType(Me.trbAlt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbAirspeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRoll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRoll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRollQbarBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRollAlphaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPropulsion.ResumeLayout(False)
        Me.tabAdvPropulsion.ResumeLayout(False)
        Me.tabAdvPropulsion.PerformLayout()
        Me.grpEngOpt.ResumeLayout(False)
        Me.grpF66.ResumeLayout(False)
        CType(Me.dgvP23AltBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFF_AB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFF_Mil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFF_Idle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRate.ResumeLayout(False)
        CType(Me.dgvRateAltBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNozzle.ResumeLayout(False)
        CType(Me.dgvNozzle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvNozzleAltBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvNozzleMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpABThrottle.ResumeLayout(False)
        CType(Me.dgvABThr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvABThrAltBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvABThrMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMilThrottle.ResumeLayout(False)
        CType(Me.dgvMilThr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMilThrAltBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMilThrMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpIdleThrottle.ResumeLayout(False)
        CType(Me.dgvIdleThr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIdleThrAltBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvIdleThrMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFuelFlow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFuelFlow2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFuelFlow1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEngine.ResumeLayout(False)
        Me.tabNozzle.ResumeLayout(False)
        Me.tabLimiters.ResumeLayout(False)
        Me.tabVapor.ResumeLayout(False)
        Me.tabFlightControls.ResumeLayout(False)
        Me.tabFlaps.ResumeLayout(False)
        Me.tabGear.ResumeLayout(False)
        Me.tabBrakes.ResumeLayout(False)
        Me.tabFuel.ResumeLayout(False)
        Me.tabAvionics.ResumeLayout(False)
        Me.tabCounter.ResumeLayout(False)
        Me.tabWpn.ResumeLayout(False)
        Me.tabSensors.ResumeLayout(False)
        Me.tabAI.ResumeLayout(False)
        Me.tabSound.ResumeLayout(False)
        Me.tabSoundEngInt.ResumeLayout(False)
        Me.tabSoundEngExt.ResumeLayout(False)
        Me.tabSoundAero.ResumeLayout(False)
        Me.tabLights.ResumeLayout(False)
        Me.tabSpotLights.ResumeLayout(False)
        Me.tabViews.ResumeLayout(False)
        Me.tabModelType.ResumeLayout(False)
        Me.tabOldFm.ResumeLayout(False)
        Me.tabAdvFm.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabAdvAirframe.ResumeLayout(False)
        Me.grpAdvAcUsing.ResumeLayout(False)
        Me.grpAdvAcUsing.PerformLayout()
        CType(Me.dgvAdvAcUsing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdvFuelTanks.ResumeLayout(False)
        Me.grpAdvFuelTanks.PerformLayout()
        CType(Me.dgvFuelTanks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFuelTanks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdvAirframe.ResumeLayout(False)
        Me.grpAdvAirframe.PerformLayout()
        Me.tabAdvGear.ResumeLayout(False)
        Me.grpNoseWheel.ResumeLayout(False)
        Me.grpNoseWheel.PerformLayout()
        CType(Me.numNosewheelBrakepoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdvGear2.ResumeLayout(False)
        CType(Me.dgvAdvGearFunctions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAdvGear.ResumeLayout(False)
        CType(Me.dgvAdvGear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAdvGear, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAdvAeroData.ResumeLayout(False)
        Me.tabAdvAeroData.PerformLayout()
        CType(Me.picAdvClCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAdvCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAdvCl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAdvWingCd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAdvWingCl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAdvMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAdvAlphaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numlblHTS_PodPosX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
