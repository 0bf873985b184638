<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvFlaps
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grpAdvFlaps = New System.Windows.Forms.GroupBox()
        Me.lblWingNrMach = New System.Windows.Forms.Label()
        Me.dgvMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chbLefIncludedinCL = New System.Windows.Forms.CheckBox()
        Me.chbAdvancedTEF = New System.Windows.Forms.CheckBox()
        Me.grpAdvFlaps.SuspendLayout()
        CType(Me.dgvMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpAdvFlaps
        '
        Me.grpAdvFlaps.Controls.Add(Me.lblWingNrMach)
        Me.grpAdvFlaps.Controls.Add(Me.dgvMachBreakpoints)
        Me.grpAdvFlaps.Controls.Add(Me.chbLefIncludedinCL)
        Me.grpAdvFlaps.Controls.Add(Me.chbAdvancedTEF)
        Me.grpAdvFlaps.ForeColor = System.Drawing.Color.Black
        Me.grpAdvFlaps.Location = New System.Drawing.Point(434, 182)
        Me.grpAdvFlaps.Name = "grpAdvFlaps"
        Me.grpAdvFlaps.Size = New System.Drawing.Size(360, 307)
        Me.grpAdvFlaps.TabIndex = 85
        Me.grpAdvFlaps.TabStop = False
        Me.grpAdvFlaps.Text = "Advance Flaps"
        '
        'lblWingNrMach
        '
        Me.lblWingNrMach.Location = New System.Drawing.Point(128, 11)
        Me.lblWingNrMach.Name = "lblWingNrMach"
        Me.lblWingNrMach.Size = New System.Drawing.Size(105, 14)
        Me.lblWingNrMach.TabIndex = 3
        Me.lblWingNrMach.Text = "Mach breakpts: "
        '
        'dgvMachBreakpoints
        '
        Me.dgvMachBreakpoints.AllowUserToAddRows = False
        Me.dgvMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column6})
        Me.dgvMachBreakpoints.Location = New System.Drawing.Point(131, 30)
        Me.dgvMachBreakpoints.MultiSelect = False
        Me.dgvMachBreakpoints.Name = "dgvMachBreakpoints"
        Me.dgvMachBreakpoints.RowHeadersVisible = False
        Me.dgvMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvMachBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvMachBreakpoints.TabIndex = 4
        '
        'Column7
        '
        Me.Column7.HeaderText = "Nr"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 30
        '
        'Column6
        '
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column6.HeaderText = "Mach"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 50
        '
        'chbLefIncludedinCL
        '
        Me.chbLefIncludedinCL.Location = New System.Drawing.Point(18, 42)
        Me.chbLefIncludedinCL.Name = "chbLefIncludedinCL"
        Me.chbLefIncludedinCL.Size = New System.Drawing.Size(119, 17)
        Me.chbLefIncludedinCL.TabIndex = 1
        Me.chbLefIncludedinCL.Text = "LEF Included in CL"
        Me.chbLefIncludedinCL.UseVisualStyleBackColor = True
        '
        'chbAdvancedTEF
        '
        Me.chbAdvancedTEF.Location = New System.Drawing.Point(18, 19)
        Me.chbAdvancedTEF.Name = "chbAdvancedTEF"
        Me.chbAdvancedTEF.Size = New System.Drawing.Size(104, 17)
        Me.chbAdvancedTEF.TabIndex = 0
        Me.chbAdvancedTEF.Text = "Advanced TEF"
        Me.chbAdvancedTEF.UseVisualStyleBackColor = True
        '
        'AdvFlaps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpAdvFlaps)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "AdvFlaps"
        Me.Size = New System.Drawing.Size(1228, 670)
        Me.grpAdvFlaps.ResumeLayout(False)
        CType(Me.dgvMachBreakpoints, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAdvFlaps As System.Windows.Forms.GroupBox
    Friend WithEvents lblWingNrMach As System.Windows.Forms.Label
    Friend WithEvents dgvMachBreakpoints As System.Windows.Forms.DataGridView
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chbLefIncludedinCL As System.Windows.Forms.CheckBox
    Friend WithEvents chbAdvancedTEF As System.Windows.Forms.CheckBox

End Class
