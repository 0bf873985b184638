<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntVapor
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.numNrVapor = New System.Windows.Forms.NumericUpDown()
        Me.lblNrOfVapor = New System.Windows.Forms.Label()
        Me.dgvVapor = New System.Windows.Forms.DataGridView()
        Me.VaporNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporStartX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporStartY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporStartZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporEndX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporEndY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporEndZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporInit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporGrowth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporRandPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporT1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporA1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporT2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporA2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporT3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporA3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporT4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporA4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporLevel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VaporPSID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblExplain = New System.Windows.Forms.Label()
        Me.txtNrVapor = New System.Windows.Forms.TextBox()
        Me.btnDeleteAll = New System.Windows.Forms.Button()
        CType(Me.numNrVapor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvVapor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numNrVapor
        '
        Me.numNrVapor.Location = New System.Drawing.Point(96, 10)
        Me.numNrVapor.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.numNrVapor.Name = "numNrVapor"
        Me.numNrVapor.Size = New System.Drawing.Size(37, 20)
        Me.numNrVapor.TabIndex = 41
        Me.numNrVapor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNrOfVapor
        '
        Me.lblNrOfVapor.Location = New System.Drawing.Point(11, 12)
        Me.lblNrOfVapor.Name = "lblNrOfVapor"
        Me.lblNrOfVapor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblNrOfVapor.Size = New System.Drawing.Size(79, 14)
        Me.lblNrOfVapor.TabIndex = 40
        Me.lblNrOfVapor.Text = "Num of Vapor"
        '
        'dgvVapor
        '
        Me.dgvVapor.AllowUserToAddRows = False
        Me.dgvVapor.AllowUserToDeleteRows = False
        Me.dgvVapor.AllowUserToResizeColumns = False
        Me.dgvVapor.AllowUserToResizeRows = False
        Me.dgvVapor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVapor.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VaporNr, Me.VaporStartX, Me.VaporStartY, Me.VaporStartZ, Me.VaporEndX, Me.VaporEndY, Me.VaporEndZ, Me.VaporInit, Me.VaporGrowth, Me.VaporRandPos, Me.VaporT1, Me.VaporA1, Me.VaporT2, Me.VaporA2, Me.VaporT3, Me.VaporA3, Me.VaporT4, Me.VaporA4, Me.VaporLevel, Me.VaporPSID})
        Me.dgvVapor.Location = New System.Drawing.Point(7, 41)
        Me.dgvVapor.MultiSelect = False
        Me.dgvVapor.Name = "dgvVapor"
        Me.dgvVapor.ReadOnly = True
        Me.dgvVapor.RowHeadersVisible = False
        Me.dgvVapor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvVapor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvVapor.Size = New System.Drawing.Size(1016, 548)
        Me.dgvVapor.TabIndex = 39
        '
        'VaporNr
        '
        Me.VaporNr.HeaderText = "Nr"
        Me.VaporNr.Name = "VaporNr"
        Me.VaporNr.ReadOnly = True
        Me.VaporNr.Width = 40
        '
        'VaporStartX
        '
        Me.VaporStartX.HeaderText = "StartX"
        Me.VaporStartX.Name = "VaporStartX"
        Me.VaporStartX.ReadOnly = True
        Me.VaporStartX.Width = 50
        '
        'VaporStartY
        '
        Me.VaporStartY.HeaderText = "StartY"
        Me.VaporStartY.Name = "VaporStartY"
        Me.VaporStartY.ReadOnly = True
        Me.VaporStartY.Width = 50
        '
        'VaporStartZ
        '
        Me.VaporStartZ.HeaderText = "StartZ"
        Me.VaporStartZ.Name = "VaporStartZ"
        Me.VaporStartZ.ReadOnly = True
        Me.VaporStartZ.Width = 50
        '
        'VaporEndX
        '
        Me.VaporEndX.HeaderText = "EndX"
        Me.VaporEndX.Name = "VaporEndX"
        Me.VaporEndX.ReadOnly = True
        Me.VaporEndX.Width = 50
        '
        'VaporEndY
        '
        Me.VaporEndY.HeaderText = "EndY"
        Me.VaporEndY.Name = "VaporEndY"
        Me.VaporEndY.ReadOnly = True
        Me.VaporEndY.Width = 50
        '
        'VaporEndZ
        '
        Me.VaporEndZ.HeaderText = "EndZ"
        Me.VaporEndZ.Name = "VaporEndZ"
        Me.VaporEndZ.ReadOnly = True
        Me.VaporEndZ.Width = 50
        '
        'VaporInit
        '
        Me.VaporInit.HeaderText = "Init"
        Me.VaporInit.Name = "VaporInit"
        Me.VaporInit.ReadOnly = True
        Me.VaporInit.Width = 50
        '
        'VaporGrowth
        '
        Me.VaporGrowth.HeaderText = "Growth"
        Me.VaporGrowth.Name = "VaporGrowth"
        Me.VaporGrowth.ReadOnly = True
        Me.VaporGrowth.Width = 50
        '
        'VaporRandPos
        '
        Me.VaporRandPos.HeaderText = "RandPos"
        Me.VaporRandPos.Name = "VaporRandPos"
        Me.VaporRandPos.ReadOnly = True
        Me.VaporRandPos.Width = 60
        '
        'VaporT1
        '
        Me.VaporT1.HeaderText = "T1"
        Me.VaporT1.Name = "VaporT1"
        Me.VaporT1.ReadOnly = True
        Me.VaporT1.Width = 50
        '
        'VaporA1
        '
        Me.VaporA1.HeaderText = "A1"
        Me.VaporA1.Name = "VaporA1"
        Me.VaporA1.ReadOnly = True
        Me.VaporA1.Width = 50
        '
        'VaporT2
        '
        Me.VaporT2.HeaderText = "T2"
        Me.VaporT2.Name = "VaporT2"
        Me.VaporT2.ReadOnly = True
        Me.VaporT2.Width = 50
        '
        'VaporA2
        '
        Me.VaporA2.HeaderText = "A2"
        Me.VaporA2.Name = "VaporA2"
        Me.VaporA2.ReadOnly = True
        Me.VaporA2.Width = 50
        '
        'VaporT3
        '
        Me.VaporT3.HeaderText = "T3"
        Me.VaporT3.Name = "VaporT3"
        Me.VaporT3.ReadOnly = True
        Me.VaporT3.Width = 50
        '
        'VaporA3
        '
        Me.VaporA3.HeaderText = "A3"
        Me.VaporA3.Name = "VaporA3"
        Me.VaporA3.ReadOnly = True
        Me.VaporA3.Width = 50
        '
        'VaporT4
        '
        Me.VaporT4.HeaderText = "T4"
        Me.VaporT4.Name = "VaporT4"
        Me.VaporT4.ReadOnly = True
        Me.VaporT4.Width = 50
        '
        'VaporA4
        '
        Me.VaporA4.HeaderText = "A4"
        Me.VaporA4.Name = "VaporA4"
        Me.VaporA4.ReadOnly = True
        Me.VaporA4.Width = 50
        '
        'VaporLevel
        '
        Me.VaporLevel.HeaderText = "Level"
        Me.VaporLevel.Name = "VaporLevel"
        Me.VaporLevel.ReadOnly = True
        Me.VaporLevel.Width = 50
        '
        'VaporPSID
        '
        Me.VaporPSID.HeaderText = "PSID"
        Me.VaporPSID.Name = "VaporPSID"
        Me.VaporPSID.ReadOnly = True
        Me.VaporPSID.Width = 50
        '
        'lblExplain
        '
        Me.lblExplain.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExplain.Location = New System.Drawing.Point(1039, 271)
        Me.lblExplain.Name = "lblExplain"
        Me.lblExplain.Size = New System.Drawing.Size(176, 57)
        Me.lblExplain.TabIndex = 42
        Me.lblExplain.Text = "Double click to change values"
        '
        'txtNrVapor
        '
        Me.txtNrVapor.Location = New System.Drawing.Point(139, 10)
        Me.txtNrVapor.Name = "txtNrVapor"
        Me.txtNrVapor.Size = New System.Drawing.Size(884, 20)
        Me.txtNrVapor.TabIndex = 106
        '
        'btnDeleteAll
        '
        Me.btnDeleteAll.Location = New System.Drawing.Point(1043, 41)
        Me.btnDeleteAll.Name = "btnDeleteAll"
        Me.btnDeleteAll.Size = New System.Drawing.Size(80, 23)
        Me.btnDeleteAll.TabIndex = 107
        Me.btnDeleteAll.Text = "Delete All"
        Me.btnDeleteAll.UseVisualStyleBackColor = True
        '
        'cntVapor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.btnDeleteAll)
        Me.Controls.Add(Me.txtNrVapor)
        Me.Controls.Add(Me.lblExplain)
        Me.Controls.Add(Me.numNrVapor)
        Me.Controls.Add(Me.lblNrOfVapor)
        Me.Controls.Add(Me.dgvVapor)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "cntVapor"
        Me.Size = New System.Drawing.Size(1228, 622)
        CType(Me.numNrVapor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvVapor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numNrVapor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNrOfVapor As System.Windows.Forms.Label
    Friend WithEvents dgvVapor As System.Windows.Forms.DataGridView
    Friend WithEvents VaporNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporStartX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporStartY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporStartZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporEndX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporEndY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporEndZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporInit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporGrowth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporRandPos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporA1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporT2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporA2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporT3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporA3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporT4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporA4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporLevel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VaporPSID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblExplain As System.Windows.Forms.Label
    Friend WithEvents txtNrVapor As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteAll As System.Windows.Forms.Button

End Class
