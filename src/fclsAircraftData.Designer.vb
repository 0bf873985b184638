<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsAircraftData
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtIRind = New System.Windows.Forms.TextBox()
        Me.lblIRind = New System.Windows.Forms.Label()
        Me.txtAirframe = New System.Windows.Forms.TextBox()
        Me.lblAirframe = New System.Windows.Forms.Label()
        Me.txtCombatC = New System.Windows.Forms.TextBox()
        Me.lblCombatC = New System.Windows.Forms.Label()
        Me.lblSen1 = New System.Windows.Forms.Label()
        Me.cboSen1 = New System.Windows.Forms.ComboBox()
        Me.cboSen2 = New System.Windows.Forms.ComboBox()
        Me.lblSen2 = New System.Windows.Forms.Label()
        Me.cboSen3 = New System.Windows.Forms.ComboBox()
        Me.lblSen3 = New System.Windows.Forms.Label()
        Me.cboSen4 = New System.Windows.Forms.ComboBox()
        Me.lblSen4 = New System.Windows.Forms.Label()
        Me.cboSen5 = New System.Windows.Forms.ComboBox()
        Me.lblSen5 = New System.Windows.Forms.Label()
        Me.txtSind3 = New System.Windows.Forms.TextBox()
        Me.txtSind2 = New System.Windows.Forms.TextBox()
        Me.txtSind1 = New System.Windows.Forms.TextBox()
        Me.txtSind5 = New System.Windows.Forms.TextBox()
        Me.txtSind4 = New System.Windows.Forms.TextBox()
        Me.btnSind1 = New System.Windows.Forms.Button()
        Me.btnSind2 = New System.Windows.Forms.Button()
        Me.btnSind3 = New System.Windows.Forms.Button()
        Me.btnSind4 = New System.Windows.Forms.Button()
        Me.btnSind5 = New System.Windows.Forms.Button()
        Me.btnUsedBy = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(281, 42)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(64, 24)
        Me.btnCancel.TabIndex = 52
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(281, 12)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(64, 24)
        Me.btnUpdate.TabIndex = 51
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(21, 23)
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(168, 30)
        Me.txtName.TabIndex = 53
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIRind
        '
        Me.txtIRind.Location = New System.Drawing.Point(83, 136)
        Me.txtIRind.Name = "txtIRind"
        Me.txtIRind.Size = New System.Drawing.Size(75, 20)
        Me.txtIRind.TabIndex = 59
        '
        'lblIRind
        '
        Me.lblIRind.AutoSize = True
        Me.lblIRind.Location = New System.Drawing.Point(18, 139)
        Me.lblIRind.Name = "lblIRind"
        Me.lblIRind.Size = New System.Drawing.Size(35, 13)
        Me.lblIRind.TabIndex = 58
        Me.lblIRind.Text = "IR ind"
        '
        'txtAirframe
        '
        Me.txtAirframe.Location = New System.Drawing.Point(83, 110)
        Me.txtAirframe.Name = "txtAirframe"
        Me.txtAirframe.Size = New System.Drawing.Size(75, 20)
        Me.txtAirframe.TabIndex = 57
        '
        'lblAirframe
        '
        Me.lblAirframe.AutoSize = True
        Me.lblAirframe.Location = New System.Drawing.Point(18, 113)
        Me.lblAirframe.Name = "lblAirframe"
        Me.lblAirframe.Size = New System.Drawing.Size(45, 13)
        Me.lblAirframe.TabIndex = 56
        Me.lblAirframe.Text = "Airframe"
        '
        'txtCombatC
        '
        Me.txtCombatC.Location = New System.Drawing.Point(83, 84)
        Me.txtCombatC.Name = "txtCombatC"
        Me.txtCombatC.Size = New System.Drawing.Size(75, 20)
        Me.txtCombatC.TabIndex = 55
        '
        'lblCombatC
        '
        Me.lblCombatC.Location = New System.Drawing.Point(18, 81)
        Me.lblCombatC.Name = "lblCombatC"
        Me.lblCombatC.Size = New System.Drawing.Size(47, 26)
        Me.lblCombatC.TabIndex = 54
        Me.lblCombatC.Text = "Combat Class"
        '
        'lblSen1
        '
        Me.lblSen1.AutoSize = True
        Me.lblSen1.Location = New System.Drawing.Point(18, 182)
        Me.lblSen1.Name = "lblSen1"
        Me.lblSen1.Size = New System.Drawing.Size(57, 13)
        Me.lblSen1.TabIndex = 60
        Me.lblSen1.Text = "1st Sensor"
        '
        'cboSen1
        '
        Me.cboSen1.FormattingEnabled = True
        Me.cboSen1.Items.AddRange(New Object() {"HTS", "IRST", "None", "Radar", "RadarHome", "RWR", "Targeting Pod", "Visual"})
        Me.cboSen1.Location = New System.Drawing.Point(83, 179)
        Me.cboSen1.Name = "cboSen1"
        Me.cboSen1.Size = New System.Drawing.Size(75, 21)
        Me.cboSen1.TabIndex = 61
        '
        'cboSen2
        '
        Me.cboSen2.FormattingEnabled = True
        Me.cboSen2.Items.AddRange(New Object() {"HTS", "IRST", "None", "Radar", "RadarHome", "RWR", "Targeting Pod", "Visual"})
        Me.cboSen2.Location = New System.Drawing.Point(83, 206)
        Me.cboSen2.Name = "cboSen2"
        Me.cboSen2.Size = New System.Drawing.Size(75, 21)
        Me.cboSen2.TabIndex = 63
        '
        'lblSen2
        '
        Me.lblSen2.AutoSize = True
        Me.lblSen2.Location = New System.Drawing.Point(18, 209)
        Me.lblSen2.Name = "lblSen2"
        Me.lblSen2.Size = New System.Drawing.Size(61, 13)
        Me.lblSen2.TabIndex = 62
        Me.lblSen2.Text = "2nd Sensor"
        '
        'cboSen3
        '
        Me.cboSen3.FormattingEnabled = True
        Me.cboSen3.Items.AddRange(New Object() {"HTS", "IRST", "None", "Radar", "RadarHome", "RWR", "Targeting Pod", "Visual"})
        Me.cboSen3.Location = New System.Drawing.Point(83, 233)
        Me.cboSen3.Name = "cboSen3"
        Me.cboSen3.Size = New System.Drawing.Size(75, 21)
        Me.cboSen3.TabIndex = 65
        '
        'lblSen3
        '
        Me.lblSen3.AutoSize = True
        Me.lblSen3.Location = New System.Drawing.Point(18, 236)
        Me.lblSen3.Name = "lblSen3"
        Me.lblSen3.Size = New System.Drawing.Size(58, 13)
        Me.lblSen3.TabIndex = 64
        Me.lblSen3.Text = "3rd Sensor"
        '
        'cboSen4
        '
        Me.cboSen4.FormattingEnabled = True
        Me.cboSen4.Items.AddRange(New Object() {"HTS", "IRST", "None", "Radar", "RadarHome", "RWR", "Targeting Pod", "Visual"})
        Me.cboSen4.Location = New System.Drawing.Point(83, 260)
        Me.cboSen4.Name = "cboSen4"
        Me.cboSen4.Size = New System.Drawing.Size(75, 21)
        Me.cboSen4.TabIndex = 67
        '
        'lblSen4
        '
        Me.lblSen4.AutoSize = True
        Me.lblSen4.Location = New System.Drawing.Point(18, 263)
        Me.lblSen4.Name = "lblSen4"
        Me.lblSen4.Size = New System.Drawing.Size(58, 13)
        Me.lblSen4.TabIndex = 66
        Me.lblSen4.Text = "4th Sensor"
        '
        'cboSen5
        '
        Me.cboSen5.FormattingEnabled = True
        Me.cboSen5.Items.AddRange(New Object() {"HTS", "IRST", "None", "Radar", "RadarHome", "RWR", "Targeting Pod", "Visual"})
        Me.cboSen5.Location = New System.Drawing.Point(83, 287)
        Me.cboSen5.Name = "cboSen5"
        Me.cboSen5.Size = New System.Drawing.Size(75, 21)
        Me.cboSen5.TabIndex = 69
        '
        'lblSen5
        '
        Me.lblSen5.AutoSize = True
        Me.lblSen5.Location = New System.Drawing.Point(18, 290)
        Me.lblSen5.Name = "lblSen5"
        Me.lblSen5.Size = New System.Drawing.Size(58, 13)
        Me.lblSen5.TabIndex = 68
        Me.lblSen5.Text = "5th Sensor"
        '
        'txtSind3
        '
        Me.txtSind3.Location = New System.Drawing.Point(298, 233)
        Me.txtSind3.Name = "txtSind3"
        Me.txtSind3.Size = New System.Drawing.Size(37, 20)
        Me.txtSind3.TabIndex = 72
        '
        'txtSind2
        '
        Me.txtSind2.Location = New System.Drawing.Point(298, 206)
        Me.txtSind2.Name = "txtSind2"
        Me.txtSind2.Size = New System.Drawing.Size(37, 20)
        Me.txtSind2.TabIndex = 71
        '
        'txtSind1
        '
        Me.txtSind1.Location = New System.Drawing.Point(298, 179)
        Me.txtSind1.Name = "txtSind1"
        Me.txtSind1.Size = New System.Drawing.Size(37, 20)
        Me.txtSind1.TabIndex = 70
        '
        'txtSind5
        '
        Me.txtSind5.Location = New System.Drawing.Point(298, 287)
        Me.txtSind5.Name = "txtSind5"
        Me.txtSind5.Size = New System.Drawing.Size(37, 20)
        Me.txtSind5.TabIndex = 74
        '
        'txtSind4
        '
        Me.txtSind4.Location = New System.Drawing.Point(298, 260)
        Me.txtSind4.Name = "txtSind4"
        Me.txtSind4.Size = New System.Drawing.Size(37, 20)
        Me.txtSind4.TabIndex = 73
        '
        'btnSind1
        '
        Me.btnSind1.Location = New System.Drawing.Point(242, 177)
        Me.btnSind1.Name = "btnSind1"
        Me.btnSind1.Size = New System.Drawing.Size(50, 23)
        Me.btnSind1.TabIndex = 75
        Me.btnSind1.Text = "Sind1"
        Me.btnSind1.UseVisualStyleBackColor = True
        '
        'btnSind2
        '
        Me.btnSind2.Location = New System.Drawing.Point(242, 204)
        Me.btnSind2.Name = "btnSind2"
        Me.btnSind2.Size = New System.Drawing.Size(50, 23)
        Me.btnSind2.TabIndex = 76
        Me.btnSind2.Text = "Sind2"
        Me.btnSind2.UseVisualStyleBackColor = True
        '
        'btnSind3
        '
        Me.btnSind3.Location = New System.Drawing.Point(242, 231)
        Me.btnSind3.Name = "btnSind3"
        Me.btnSind3.Size = New System.Drawing.Size(50, 23)
        Me.btnSind3.TabIndex = 77
        Me.btnSind3.Text = "Sind3"
        Me.btnSind3.UseVisualStyleBackColor = True
        '
        'btnSind4
        '
        Me.btnSind4.Location = New System.Drawing.Point(242, 258)
        Me.btnSind4.Name = "btnSind4"
        Me.btnSind4.Size = New System.Drawing.Size(50, 23)
        Me.btnSind4.TabIndex = 78
        Me.btnSind4.Text = "Sind4"
        Me.btnSind4.UseVisualStyleBackColor = True
        '
        'btnSind5
        '
        Me.btnSind5.Location = New System.Drawing.Point(242, 285)
        Me.btnSind5.Name = "btnSind5"
        Me.btnSind5.Size = New System.Drawing.Size(50, 23)
        Me.btnSind5.TabIndex = 79
        Me.btnSind5.Text = "Sind5"
        Me.btnSind5.UseVisualStyleBackColor = True
        '
        'btnUsedBy
        '
        Me.btnUsedBy.Enabled = False
        Me.btnUsedBy.Location = New System.Drawing.Point(176, 133)
        Me.btnUsedBy.Name = "btnUsedBy"
        Me.btnUsedBy.Size = New System.Drawing.Size(64, 24)
        Me.btnUsedBy.TabIndex = 80
        Me.btnUsedBy.Text = "Used By"
        Me.btnUsedBy.UseVisualStyleBackColor = True
        '
        'fclsAircraftData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(357, 326)
        Me.Controls.Add(Me.btnUsedBy)
        Me.Controls.Add(Me.btnSind5)
        Me.Controls.Add(Me.btnSind4)
        Me.Controls.Add(Me.btnSind3)
        Me.Controls.Add(Me.btnSind2)
        Me.Controls.Add(Me.btnSind1)
        Me.Controls.Add(Me.txtSind5)
        Me.Controls.Add(Me.txtSind4)
        Me.Controls.Add(Me.txtSind3)
        Me.Controls.Add(Me.txtSind2)
        Me.Controls.Add(Me.txtSind1)
        Me.Controls.Add(Me.cboSen5)
        Me.Controls.Add(Me.lblSen5)
        Me.Controls.Add(Me.cboSen4)
        Me.Controls.Add(Me.lblSen4)
        Me.Controls.Add(Me.cboSen3)
        Me.Controls.Add(Me.lblSen3)
        Me.Controls.Add(Me.cboSen2)
        Me.Controls.Add(Me.lblSen2)
        Me.Controls.Add(Me.cboSen1)
        Me.Controls.Add(Me.lblSen1)
        Me.Controls.Add(Me.txtIRind)
        Me.Controls.Add(Me.lblIRind)
        Me.Controls.Add(Me.txtAirframe)
        Me.Controls.Add(Me.lblAirframe)
        Me.Controls.Add(Me.txtCombatC)
        Me.Controls.Add(Me.lblCombatC)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUpdate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsAircraftData"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ACD Data"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtIRind As System.Windows.Forms.TextBox
    Friend WithEvents lblIRind As System.Windows.Forms.Label
    Friend WithEvents txtAirframe As System.Windows.Forms.TextBox
    Friend WithEvents lblAirframe As System.Windows.Forms.Label
    Friend WithEvents txtCombatC As System.Windows.Forms.TextBox
    Friend WithEvents lblCombatC As System.Windows.Forms.Label
    Friend WithEvents lblSen1 As System.Windows.Forms.Label
    Friend WithEvents cboSen1 As System.Windows.Forms.ComboBox
    Friend WithEvents cboSen2 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSen2 As System.Windows.Forms.Label
    Friend WithEvents cboSen3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSen3 As System.Windows.Forms.Label
    Friend WithEvents cboSen4 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSen4 As System.Windows.Forms.Label
    Friend WithEvents cboSen5 As System.Windows.Forms.ComboBox
    Friend WithEvents lblSen5 As System.Windows.Forms.Label
    Friend WithEvents txtSind3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSind2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSind1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSind5 As System.Windows.Forms.TextBox
    Friend WithEvents txtSind4 As System.Windows.Forms.TextBox
    Friend WithEvents btnSind1 As System.Windows.Forms.Button
    Friend WithEvents btnSind2 As System.Windows.Forms.Button
    Friend WithEvents btnSind3 As System.Windows.Forms.Button
    Friend WithEvents btnSind4 As System.Windows.Forms.Button
    Friend WithEvents btnSind5 As System.Windows.Forms.Button
    Friend WithEvents btnUsedBy As System.Windows.Forms.Button
End Class
