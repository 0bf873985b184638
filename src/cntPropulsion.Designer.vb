<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntPropulsion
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
        Me.btnMilToAb = New System.Windows.Forms.Button
        Me.btnThrFineGrid = New System.Windows.Forms.Button
        Me.btnSaveMil = New System.Windows.Forms.Button
        Me.btnSaveIdle = New System.Windows.Forms.Button
        Me.btnSavePicAb = New System.Windows.Forms.Button
        Me.btnSavePicMil = New System.Windows.Forms.Button
        Me.btnSavePicIdle = New System.Windows.Forms.Button
        Me.lblAbInfo = New System.Windows.Forms.Label
        Me.picAb = New System.Windows.Forms.PictureBox
        Me.lblIdleInfo = New System.Windows.Forms.Label
        Me.picIdle = New System.Windows.Forms.PictureBox
        Me.lblMilInfo = New System.Windows.Forms.Label
        Me.picMil = New System.Windows.Forms.PictureBox
        Me.lblThrustNrAlpha = New System.Windows.Forms.Label
        Me.dgvThrAlphaBreakpoints = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblPropulsionThr3 = New System.Windows.Forms.Label
        Me.lblPropulsionThr2 = New System.Windows.Forms.Label
        Me.lblPropulsionThr1 = New System.Windows.Forms.Label
        Me.lblPropulsionAlpha = New System.Windows.Forms.Label
        Me.dgvThrustAlpha = New System.Windows.Forms.DataGridView
        Me.dgvThrust3 = New System.Windows.Forms.DataGridView
        Me.dgvThrust2 = New System.Windows.Forms.DataGridView
        Me.lblThrustNrAlt = New System.Windows.Forms.Label
        Me.dgvThrAltBreakpoints = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblThrustNrMach = New System.Windows.Forms.Label
        Me.dgvThrMachBreakpoints = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblThrustMultiplier = New System.Windows.Forms.Label
        Me.txtThrustMultiplier = New System.Windows.Forms.TextBox
        Me.dgvThrust1 = New System.Windows.Forms.DataGridView
        Me.btnSaveAb = New System.Windows.Forms.Button
        Me.btnExportData = New System.Windows.Forms.Button
        Me.btnImportData = New System.Windows.Forms.Button
        CType(Me.picAb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIdle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThrAlphaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThrustAlpha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThrust3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThrust2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThrAltBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThrMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvThrust1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnMilToAb
        '
        Me.btnMilToAb.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMilToAb.ForeColor = System.Drawing.Color.Black
        Me.btnMilToAb.Location = New System.Drawing.Point(823, 462)
        Me.btnMilToAb.Name = "btnMilToAb"
        Me.btnMilToAb.Size = New System.Drawing.Size(34, 31)
        Me.btnMilToAb.TabIndex = 69
        Me.btnMilToAb.Text = ">>"
        Me.btnMilToAb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMilToAb.UseVisualStyleBackColor = True
        '
        'btnThrFineGrid
        '
        Me.btnThrFineGrid.Location = New System.Drawing.Point(1031, 20)
        Me.btnThrFineGrid.Name = "btnThrFineGrid"
        Me.btnThrFineGrid.Size = New System.Drawing.Size(103, 23)
        Me.btnThrFineGrid.TabIndex = 68
        Me.btnThrFineGrid.Text = "Show Fine Grid"
        Me.btnThrFineGrid.UseVisualStyleBackColor = True
        '
        'btnSaveMil
        '
        Me.btnSaveMil.Location = New System.Drawing.Point(744, 312)
        Me.btnSaveMil.Name = "btnSaveMil"
        Me.btnSaveMil.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveMil.TabIndex = 67
        Me.btnSaveMil.Text = "Save Mil"
        Me.btnSaveMil.UseVisualStyleBackColor = True
        Me.btnSaveMil.Visible = False
        '
        'btnSaveIdle
        '
        Me.btnSaveIdle.Location = New System.Drawing.Point(394, 312)
        Me.btnSaveIdle.Name = "btnSaveIdle"
        Me.btnSaveIdle.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveIdle.TabIndex = 66
        Me.btnSaveIdle.Text = "Save Idle"
        Me.btnSaveIdle.UseVisualStyleBackColor = True
        Me.btnSaveIdle.Visible = False
        '
        'btnSavePicAb
        '
        Me.btnSavePicAb.Location = New System.Drawing.Point(1031, 111)
        Me.btnSavePicAb.Name = "btnSavePicAb"
        Me.btnSavePicAb.Size = New System.Drawing.Size(103, 23)
        Me.btnSavePicAb.TabIndex = 65
        Me.btnSavePicAb.Text = "Save AB picture"
        Me.btnSavePicAb.UseVisualStyleBackColor = True
        '
        'btnSavePicMil
        '
        Me.btnSavePicMil.Location = New System.Drawing.Point(1031, 82)
        Me.btnSavePicMil.Name = "btnSavePicMil"
        Me.btnSavePicMil.Size = New System.Drawing.Size(103, 23)
        Me.btnSavePicMil.TabIndex = 64
        Me.btnSavePicMil.Text = "Save MIL picture"
        Me.btnSavePicMil.UseVisualStyleBackColor = True
        '
        'btnSavePicIdle
        '
        Me.btnSavePicIdle.Location = New System.Drawing.Point(1031, 53)
        Me.btnSavePicIdle.Name = "btnSavePicIdle"
        Me.btnSavePicIdle.Size = New System.Drawing.Size(103, 23)
        Me.btnSavePicIdle.TabIndex = 63
        Me.btnSavePicIdle.Text = "Save Idle picture"
        Me.btnSavePicIdle.UseVisualStyleBackColor = True
        '
        'lblAbInfo
        '
        Me.lblAbInfo.AutoSize = True
        Me.lblAbInfo.Location = New System.Drawing.Point(1034, 169)
        Me.lblAbInfo.Name = "lblAbInfo"
        Me.lblAbInfo.Size = New System.Drawing.Size(133, 14)
        Me.lblAbInfo.TabIndex = 62
        Me.lblAbInfo.Text = "Click to enlarge AB Power"
        '
        'picAb
        '
        Me.picAb.BackColor = System.Drawing.Color.White
        Me.picAb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picAb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picAb.Location = New System.Drawing.Point(1031, 185)
        Me.picAb.Name = "picAb"
        Me.picAb.Size = New System.Drawing.Size(140, 100)
        Me.picAb.TabIndex = 61
        Me.picAb.TabStop = False
        '
        'lblIdleInfo
        '
        Me.lblIdleInfo.AutoSize = True
        Me.lblIdleInfo.Location = New System.Drawing.Point(863, 15)
        Me.lblIdleInfo.Name = "lblIdleInfo"
        Me.lblIdleInfo.Size = New System.Drawing.Size(134, 14)
        Me.lblIdleInfo.TabIndex = 60
        Me.lblIdleInfo.Text = "Click to enlarge Idle Power"
        '
        'picIdle
        '
        Me.picIdle.BackColor = System.Drawing.Color.White
        Me.picIdle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picIdle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picIdle.Location = New System.Drawing.Point(860, 31)
        Me.picIdle.Name = "picIdle"
        Me.picIdle.Size = New System.Drawing.Size(140, 100)
        Me.picIdle.TabIndex = 59
        Me.picIdle.TabStop = False
        '
        'lblMilInfo
        '
        Me.lblMilInfo.AutoSize = True
        Me.lblMilInfo.Location = New System.Drawing.Point(863, 168)
        Me.lblMilInfo.Name = "lblMilInfo"
        Me.lblMilInfo.Size = New System.Drawing.Size(130, 14)
        Me.lblMilInfo.TabIndex = 58
        Me.lblMilInfo.Text = "Click to enlarge Mil Power"
        '
        'picMil
        '
        Me.picMil.BackColor = System.Drawing.Color.White
        Me.picMil.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picMil.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picMil.Location = New System.Drawing.Point(860, 184)
        Me.picMil.Name = "picMil"
        Me.picMil.Size = New System.Drawing.Size(140, 100)
        Me.picMil.TabIndex = 57
        Me.picMil.TabStop = False
        '
        'lblThrustNrAlpha
        '
        Me.lblThrustNrAlpha.Location = New System.Drawing.Point(263, 14)
        Me.lblThrustNrAlpha.Name = "lblThrustNrAlpha"
        Me.lblThrustNrAlpha.Size = New System.Drawing.Size(105, 14)
        Me.lblThrustNrAlpha.TabIndex = 55
        Me.lblThrustNrAlpha.Text = "Alpha breakpts: "
        '
        'dgvThrAlphaBreakpoints
        '
        Me.dgvThrAlphaBreakpoints.AllowUserToAddRows = False
        Me.dgvThrAlphaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvThrAlphaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvThrAlphaBreakpoints.AllowUserToResizeRows = False
        Me.dgvThrAlphaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThrAlphaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgvThrAlphaBreakpoints.Location = New System.Drawing.Point(266, 33)
        Me.dgvThrAlphaBreakpoints.MultiSelect = False
        Me.dgvThrAlphaBreakpoints.Name = "dgvThrAlphaBreakpoints"
        Me.dgvThrAlphaBreakpoints.RowHeadersVisible = False
        Me.dgvThrAlphaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvThrAlphaBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvThrAlphaBreakpoints.TabIndex = 56
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 30
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Alpha"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'lblPropulsionThr3
        '
        Me.lblPropulsionThr3.Location = New System.Drawing.Point(862, 321)
        Me.lblPropulsionThr3.Name = "lblPropulsionThr3"
        Me.lblPropulsionThr3.Size = New System.Drawing.Size(105, 14)
        Me.lblPropulsionThr3.TabIndex = 54
        Me.lblPropulsionThr3.Text = "Thrust 3 Max AB Power"
        '
        'lblPropulsionThr2
        '
        Me.lblPropulsionThr2.Location = New System.Drawing.Point(509, 321)
        Me.lblPropulsionThr2.Name = "lblPropulsionThr2"
        Me.lblPropulsionThr2.Size = New System.Drawing.Size(105, 14)
        Me.lblPropulsionThr2.TabIndex = 53
        Me.lblPropulsionThr2.Text = "Thrust 2 Mil Power"
        '
        'lblPropulsionThr1
        '
        Me.lblPropulsionThr1.Location = New System.Drawing.Point(158, 321)
        Me.lblPropulsionThr1.Name = "lblPropulsionThr1"
        Me.lblPropulsionThr1.Size = New System.Drawing.Size(105, 14)
        Me.lblPropulsionThr1.TabIndex = 52
        Me.lblPropulsionThr1.Text = "Thrust 1 Idle Power"
        '
        'lblPropulsionAlpha
        '
        Me.lblPropulsionAlpha.Location = New System.Drawing.Point(508, 18)
        Me.lblPropulsionAlpha.Name = "lblPropulsionAlpha"
        Me.lblPropulsionAlpha.Size = New System.Drawing.Size(311, 14)
        Me.lblPropulsionAlpha.TabIndex = 51
        Me.lblPropulsionAlpha.Text = "Alpha"
        '
        'dgvThrustAlpha
        '
        Me.dgvThrustAlpha.AllowUserToAddRows = False
        Me.dgvThrustAlpha.AllowUserToDeleteRows = False
        Me.dgvThrustAlpha.AllowUserToResizeColumns = False
        Me.dgvThrustAlpha.AllowUserToResizeRows = False
        Me.dgvThrustAlpha.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThrustAlpha.Location = New System.Drawing.Point(506, 33)
        Me.dgvThrustAlpha.Name = "dgvThrustAlpha"
        Me.dgvThrustAlpha.RowHeadersVisible = False
        Me.dgvThrustAlpha.Size = New System.Drawing.Size(314, 265)
        Me.dgvThrustAlpha.TabIndex = 50
        '
        'dgvThrust3
        '
        Me.dgvThrust3.AllowUserToAddRows = False
        Me.dgvThrust3.AllowUserToDeleteRows = False
        Me.dgvThrust3.AllowUserToResizeColumns = False
        Me.dgvThrust3.AllowUserToResizeRows = False
        Me.dgvThrust3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThrust3.Location = New System.Drawing.Point(860, 336)
        Me.dgvThrust3.Name = "dgvThrust3"
        Me.dgvThrust3.RowHeadersVisible = False
        Me.dgvThrust3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvThrust3.Size = New System.Drawing.Size(314, 265)
        Me.dgvThrust3.TabIndex = 49
        '
        'dgvThrust2
        '
        Me.dgvThrust2.AllowUserToAddRows = False
        Me.dgvThrust2.AllowUserToDeleteRows = False
        Me.dgvThrust2.AllowUserToResizeColumns = False
        Me.dgvThrust2.AllowUserToResizeRows = False
        Me.dgvThrust2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThrust2.Location = New System.Drawing.Point(506, 336)
        Me.dgvThrust2.Name = "dgvThrust2"
        Me.dgvThrust2.RowHeadersVisible = False
        Me.dgvThrust2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvThrust2.Size = New System.Drawing.Size(314, 265)
        Me.dgvThrust2.TabIndex = 48
        '
        'lblThrustNrAlt
        '
        Me.lblThrustNrAlt.Location = New System.Drawing.Point(133, 14)
        Me.lblThrustNrAlt.Name = "lblThrustNrAlt"
        Me.lblThrustNrAlt.Size = New System.Drawing.Size(105, 14)
        Me.lblThrustNrAlt.TabIndex = 46
        Me.lblThrustNrAlt.Text = "Alt breakpts: "
        '
        'dgvThrAltBreakpoints
        '
        Me.dgvThrAltBreakpoints.AllowUserToAddRows = False
        Me.dgvThrAltBreakpoints.AllowUserToDeleteRows = False
        Me.dgvThrAltBreakpoints.AllowUserToResizeColumns = False
        Me.dgvThrAltBreakpoints.AllowUserToResizeRows = False
        Me.dgvThrAltBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThrAltBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvThrAltBreakpoints.Location = New System.Drawing.Point(136, 33)
        Me.dgvThrAltBreakpoints.MultiSelect = False
        Me.dgvThrAltBreakpoints.Name = "dgvThrAltBreakpoints"
        Me.dgvThrAltBreakpoints.RowHeadersVisible = False
        Me.dgvThrAltBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvThrAltBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvThrAltBreakpoints.TabIndex = 47
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 30
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Alt"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'lblThrustNrMach
        '
        Me.lblThrustNrMach.Location = New System.Drawing.Point(12, 14)
        Me.lblThrustNrMach.Name = "lblThrustNrMach"
        Me.lblThrustNrMach.Size = New System.Drawing.Size(105, 14)
        Me.lblThrustNrMach.TabIndex = 44
        Me.lblThrustNrMach.Text = "Mach breakpts: "
        '
        'dgvThrMachBreakpoints
        '
        Me.dgvThrMachBreakpoints.AllowUserToAddRows = False
        Me.dgvThrMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvThrMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvThrMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvThrMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThrMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvThrMachBreakpoints.Location = New System.Drawing.Point(15, 33)
        Me.dgvThrMachBreakpoints.MultiSelect = False
        Me.dgvThrMachBreakpoints.Name = "dgvThrMachBreakpoints"
        Me.dgvThrMachBreakpoints.RowHeadersVisible = False
        Me.dgvThrMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvThrMachBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvThrMachBreakpoints.TabIndex = 45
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
        'lblThrustMultiplier
        '
        Me.lblThrustMultiplier.AutoSize = True
        Me.lblThrustMultiplier.Location = New System.Drawing.Point(5, 339)
        Me.lblThrustMultiplier.Name = "lblThrustMultiplier"
        Me.lblThrustMultiplier.Size = New System.Drawing.Size(82, 14)
        Me.lblThrustMultiplier.TabIndex = 43
        Me.lblThrustMultiplier.Text = "Thrust multiplier"
        '
        'txtThrustMultiplier
        '
        Me.txtThrustMultiplier.Location = New System.Drawing.Point(89, 336)
        Me.txtThrustMultiplier.Name = "txtThrustMultiplier"
        Me.txtThrustMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtThrustMultiplier.TabIndex = 42
        '
        'dgvThrust1
        '
        Me.dgvThrust1.AllowUserToAddRows = False
        Me.dgvThrust1.AllowUserToDeleteRows = False
        Me.dgvThrust1.AllowUserToResizeColumns = False
        Me.dgvThrust1.AllowUserToResizeRows = False
        Me.dgvThrust1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvThrust1.Location = New System.Drawing.Point(155, 336)
        Me.dgvThrust1.Name = "dgvThrust1"
        Me.dgvThrust1.RowHeadersVisible = False
        Me.dgvThrust1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvThrust1.Size = New System.Drawing.Size(314, 265)
        Me.dgvThrust1.TabIndex = 41
        '
        'btnSaveAb
        '
        Me.btnSaveAb.Location = New System.Drawing.Point(1099, 312)
        Me.btnSaveAb.Name = "btnSaveAb"
        Me.btnSaveAb.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveAb.TabIndex = 70
        Me.btnSaveAb.Text = "Save AB"
        Me.btnSaveAb.UseVisualStyleBackColor = True
        Me.btnSaveAb.Visible = False
        '
        'btnExportData
        '
        Me.btnExportData.Location = New System.Drawing.Point(391, 108)
        Me.btnExportData.Name = "btnExportData"
        Me.btnExportData.Size = New System.Drawing.Size(95, 23)
        Me.btnExportData.TabIndex = 71
        Me.btnExportData.Text = "Export Thrust"
        Me.btnExportData.UseVisualStyleBackColor = True
        '
        'btnImportData
        '
        Me.btnImportData.Location = New System.Drawing.Point(391, 137)
        Me.btnImportData.Name = "btnImportData"
        Me.btnImportData.Size = New System.Drawing.Size(95, 23)
        Me.btnImportData.TabIndex = 72
        Me.btnImportData.Text = "Import Thrust"
        Me.btnImportData.UseVisualStyleBackColor = True
        '
        'cntPropulsion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.btnImportData)
        Me.Controls.Add(Me.btnExportData)
        Me.Controls.Add(Me.btnSaveAb)
        Me.Controls.Add(Me.btnMilToAb)
        Me.Controls.Add(Me.btnThrFineGrid)
        Me.Controls.Add(Me.btnSaveMil)
        Me.Controls.Add(Me.btnSaveIdle)
        Me.Controls.Add(Me.btnSavePicAb)
        Me.Controls.Add(Me.btnSavePicMil)
        Me.Controls.Add(Me.btnSavePicIdle)
        Me.Controls.Add(Me.lblAbInfo)
        Me.Controls.Add(Me.picAb)
        Me.Controls.Add(Me.lblIdleInfo)
        Me.Controls.Add(Me.picIdle)
        Me.Controls.Add(Me.lblMilInfo)
        Me.Controls.Add(Me.picMil)
        Me.Controls.Add(Me.lblThrustNrAlpha)
        Me.Controls.Add(Me.dgvThrAlphaBreakpoints)
        Me.Controls.Add(Me.lblPropulsionThr3)
        Me.Controls.Add(Me.lblPropulsionThr2)
        Me.Controls.Add(Me.lblPropulsionThr1)
        Me.Controls.Add(Me.lblPropulsionAlpha)
        Me.Controls.Add(Me.dgvThrustAlpha)
        Me.Controls.Add(Me.dgvThrust3)
        Me.Controls.Add(Me.dgvThrust2)
        Me.Controls.Add(Me.lblThrustNrAlt)
        Me.Controls.Add(Me.dgvThrAltBreakpoints)
        Me.Controls.Add(Me.lblThrustNrMach)
        Me.Controls.Add(Me.dgvThrMachBreakpoints)
        Me.Controls.Add(Me.lblThrustMultiplier)
        Me.Controls.Add(Me.txtThrustMultiplier)
        Me.Controls.Add(Me.dgvThrust1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "cntPropulsion"
        Me.Size = New System.Drawing.Size(1228, 670)
        CType(Me.picAb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIdle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThrAlphaBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThrustAlpha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThrust3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThrust2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThrAltBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThrMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvThrust1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMilToAb As System.Windows.Forms.Button
    Friend WithEvents btnThrFineGrid As System.Windows.Forms.Button
    Friend WithEvents btnSaveMil As System.Windows.Forms.Button
    Friend WithEvents btnSaveIdle As System.Windows.Forms.Button
    Friend WithEvents btnSavePicAb As System.Windows.Forms.Button
    Friend WithEvents btnSavePicMil As System.Windows.Forms.Button
    Friend WithEvents btnSavePicIdle As System.Windows.Forms.Button
    Friend WithEvents lblAbInfo As System.Windows.Forms.Label
    Friend WithEvents picAb As System.Windows.Forms.PictureBox
    Friend WithEvents lblIdleInfo As System.Windows.Forms.Label
    Friend WithEvents picIdle As System.Windows.Forms.PictureBox
    Friend WithEvents lblMilInfo As System.Windows.Forms.Label
    Friend WithEvents picMil As System.Windows.Forms.PictureBox
    Friend WithEvents lblThrustNrAlpha As System.Windows.Forms.Label
    Friend WithEvents dgvThrAlphaBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblPropulsionThr3 As System.Windows.Forms.Label
    Friend WithEvents lblPropulsionThr2 As System.Windows.Forms.Label
    Friend WithEvents lblPropulsionThr1 As System.Windows.Forms.Label
    Friend WithEvents lblPropulsionAlpha As System.Windows.Forms.Label
    Friend WithEvents dgvThrustAlpha As System.Windows.Forms.DataGridView
    Friend WithEvents dgvThrust3 As System.Windows.Forms.DataGridView
    Friend WithEvents dgvThrust2 As System.Windows.Forms.DataGridView
    Friend WithEvents lblThrustNrAlt As System.Windows.Forms.Label
    Friend WithEvents dgvThrAltBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblThrustNrMach As System.Windows.Forms.Label
    Friend WithEvents dgvThrMachBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblThrustMultiplier As System.Windows.Forms.Label
    Friend WithEvents txtThrustMultiplier As System.Windows.Forms.TextBox
    Friend WithEvents dgvThrust1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnSaveAb As System.Windows.Forms.Button
    Friend WithEvents btnExportData As System.Windows.Forms.Button
    Friend WithEvents btnImportData As System.Windows.Forms.Button
End Class
