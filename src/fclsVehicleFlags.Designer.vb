<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsVehicleFlags
    Inherits System.Windows.Forms.Form

    'Form is overriding Dispose to clean up the component list.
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
        Me.chbAirforce = New System.Windows.Forms.CheckBox()
        Me.chbNavy = New System.Windows.Forms.CheckBox()
        Me.chbMarines = New System.Windows.Forms.CheckBox()
        Me.chbArmy = New System.Windows.Forms.CheckBox()
        Me.chbAllWeather = New System.Windows.Forms.CheckBox()
        Me.chbStealth = New System.Windows.Forms.CheckBox()
        Me.chbNight = New System.Windows.Forms.CheckBox()
        Me.chbVTOL = New System.Windows.Forms.CheckBox()
        Me.chbIsTowed = New System.Windows.Forms.CheckBox()
        Me.chbHasCrew = New System.Windows.Forms.CheckBox()
        Me.chbCanColapse = New System.Windows.Forms.CheckBox()
        Me.chbCanSmoke = New System.Windows.Forms.CheckBox()
        Me.chbCanBurn = New System.Windows.Forms.CheckBox()
        Me.chbCanExplode = New System.Windows.Forms.CheckBox()
        Me.chbElevContainer = New System.Windows.Forms.CheckBox()
        Me.chbFlatContainer = New System.Windows.Forms.CheckBox()
        Me.chbUsesUnitRadar = New System.Windows.Forms.CheckBox()
        Me.chbHasExactRWR = New System.Windows.Forms.CheckBox()
        Me.chbHasNCTR = New System.Windows.Forms.CheckBox()
        Me.chbIsAirDefence = New System.Windows.Forms.CheckBox()
        Me.chbHasJammer = New System.Windows.Forms.CheckBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'chbAirforce
        '
        Me.chbAirforce.AutoSize = True
        Me.chbAirforce.Location = New System.Drawing.Point(12, 12)
        Me.chbAirforce.Name = "chbAirforce"
        Me.chbAirforce.Size = New System.Drawing.Size(62, 17)
        Me.chbAirforce.TabIndex = 0
        Me.chbAirforce.Text = "Airforce"
        Me.chbAirforce.UseVisualStyleBackColor = True
        '
        'chbNavy
        '
        Me.chbNavy.AutoSize = True
        Me.chbNavy.Location = New System.Drawing.Point(12, 35)
        Me.chbNavy.Name = "chbNavy"
        Me.chbNavy.Size = New System.Drawing.Size(51, 17)
        Me.chbNavy.TabIndex = 1
        Me.chbNavy.Text = "Navy"
        Me.chbNavy.UseVisualStyleBackColor = True
        '
        'chbMarines
        '
        Me.chbMarines.AutoSize = True
        Me.chbMarines.Location = New System.Drawing.Point(12, 58)
        Me.chbMarines.Name = "chbMarines"
        Me.chbMarines.Size = New System.Drawing.Size(63, 17)
        Me.chbMarines.TabIndex = 2
        Me.chbMarines.Text = "Marines"
        Me.chbMarines.UseVisualStyleBackColor = True
        '
        'chbArmy
        '
        Me.chbArmy.AutoSize = True
        Me.chbArmy.Location = New System.Drawing.Point(12, 81)
        Me.chbArmy.Name = "chbArmy"
        Me.chbArmy.Size = New System.Drawing.Size(49, 17)
        Me.chbArmy.TabIndex = 3
        Me.chbArmy.Text = "Army"
        Me.chbArmy.UseVisualStyleBackColor = True
        '
        'chbAllWeather
        '
        Me.chbAllWeather.AutoSize = True
        Me.chbAllWeather.Location = New System.Drawing.Point(12, 104)
        Me.chbAllWeather.Name = "chbAllWeather"
        Me.chbAllWeather.Size = New System.Drawing.Size(81, 17)
        Me.chbAllWeather.TabIndex = 4
        Me.chbAllWeather.Text = "All Weather"
        Me.chbAllWeather.UseVisualStyleBackColor = True
        '
        'chbStealth
        '
        Me.chbStealth.AutoSize = True
        Me.chbStealth.Location = New System.Drawing.Point(12, 127)
        Me.chbStealth.Name = "chbStealth"
        Me.chbStealth.Size = New System.Drawing.Size(59, 17)
        Me.chbStealth.TabIndex = 5
        Me.chbStealth.Text = "Stealth"
        Me.chbStealth.UseVisualStyleBackColor = True
        '
        'chbNight
        '
        Me.chbNight.AutoSize = True
        Me.chbNight.Location = New System.Drawing.Point(12, 150)
        Me.chbNight.Name = "chbNight"
        Me.chbNight.Size = New System.Drawing.Size(51, 17)
        Me.chbNight.TabIndex = 6
        Me.chbNight.Text = "Night"
        Me.chbNight.UseVisualStyleBackColor = True
        '
        'chbVTOL
        '
        Me.chbVTOL.AutoSize = True
        Me.chbVTOL.Location = New System.Drawing.Point(12, 173)
        Me.chbVTOL.Name = "chbVTOL"
        Me.chbVTOL.Size = New System.Drawing.Size(54, 17)
        Me.chbVTOL.TabIndex = 7
        Me.chbVTOL.Text = "VTOL"
        Me.chbVTOL.UseVisualStyleBackColor = True
        '
        'chbIsTowed
        '
        Me.chbIsTowed.AutoSize = True
        Me.chbIsTowed.Location = New System.Drawing.Point(129, 173)
        Me.chbIsTowed.Name = "chbIsTowed"
        Me.chbIsTowed.Size = New System.Drawing.Size(70, 17)
        Me.chbIsTowed.TabIndex = 15
        Me.chbIsTowed.Text = "Is Towed"
        Me.chbIsTowed.UseVisualStyleBackColor = True
        '
        'chbHasCrew
        '
        Me.chbHasCrew.AutoSize = True
        Me.chbHasCrew.Location = New System.Drawing.Point(129, 150)
        Me.chbHasCrew.Name = "chbHasCrew"
        Me.chbHasCrew.Size = New System.Drawing.Size(72, 17)
        Me.chbHasCrew.TabIndex = 14
        Me.chbHasCrew.Text = "Has Crew"
        Me.chbHasCrew.UseVisualStyleBackColor = True
        '
        'chbCanColapse
        '
        Me.chbCanColapse.AutoSize = True
        Me.chbCanColapse.Location = New System.Drawing.Point(129, 127)
        Me.chbCanColapse.Name = "chbCanColapse"
        Me.chbCanColapse.Size = New System.Drawing.Size(86, 17)
        Me.chbCanColapse.TabIndex = 13
        Me.chbCanColapse.Text = "Can Colapse"
        Me.chbCanColapse.UseVisualStyleBackColor = True
        '
        'chbCanSmoke
        '
        Me.chbCanSmoke.AutoSize = True
        Me.chbCanSmoke.Location = New System.Drawing.Point(129, 104)
        Me.chbCanSmoke.Name = "chbCanSmoke"
        Me.chbCanSmoke.Size = New System.Drawing.Size(81, 17)
        Me.chbCanSmoke.TabIndex = 12
        Me.chbCanSmoke.Text = "Can Smoke"
        Me.chbCanSmoke.UseVisualStyleBackColor = True
        '
        'chbCanBurn
        '
        Me.chbCanBurn.AutoSize = True
        Me.chbCanBurn.Location = New System.Drawing.Point(129, 81)
        Me.chbCanBurn.Name = "chbCanBurn"
        Me.chbCanBurn.Size = New System.Drawing.Size(70, 17)
        Me.chbCanBurn.TabIndex = 11
        Me.chbCanBurn.Text = "Can Burn"
        Me.chbCanBurn.UseVisualStyleBackColor = True
        '
        'chbCanExplode
        '
        Me.chbCanExplode.AutoSize = True
        Me.chbCanExplode.Location = New System.Drawing.Point(129, 58)
        Me.chbCanExplode.Name = "chbCanExplode"
        Me.chbCanExplode.Size = New System.Drawing.Size(86, 17)
        Me.chbCanExplode.TabIndex = 10
        Me.chbCanExplode.Text = "Can Explode"
        Me.chbCanExplode.UseVisualStyleBackColor = True
        '
        'chbElevContainer
        '
        Me.chbElevContainer.AutoSize = True
        Me.chbElevContainer.Location = New System.Drawing.Point(129, 35)
        Me.chbElevContainer.Name = "chbElevContainer"
        Me.chbElevContainer.Size = New System.Drawing.Size(95, 17)
        Me.chbElevContainer.TabIndex = 9
        Me.chbElevContainer.Text = "Elev Container"
        Me.chbElevContainer.UseVisualStyleBackColor = True
        '
        'chbFlatContainer
        '
        Me.chbFlatContainer.AutoSize = True
        Me.chbFlatContainer.Location = New System.Drawing.Point(129, 12)
        Me.chbFlatContainer.Name = "chbFlatContainer"
        Me.chbFlatContainer.Size = New System.Drawing.Size(91, 17)
        Me.chbFlatContainer.TabIndex = 8
        Me.chbFlatContainer.Text = "Flat Container"
        Me.chbFlatContainer.UseVisualStyleBackColor = True
        '
        'chbUsesUnitRadar
        '
        Me.chbUsesUnitRadar.AutoSize = True
        Me.chbUsesUnitRadar.Location = New System.Drawing.Point(263, 104)
        Me.chbUsesUnitRadar.Name = "chbUsesUnitRadar"
        Me.chbUsesUnitRadar.Size = New System.Drawing.Size(104, 17)
        Me.chbUsesUnitRadar.TabIndex = 20
        Me.chbUsesUnitRadar.Text = "Uses Unit Radar"
        Me.chbUsesUnitRadar.UseVisualStyleBackColor = True
        '
        'chbHasExactRWR
        '
        Me.chbHasExactRWR.AutoSize = True
        Me.chbHasExactRWR.Location = New System.Drawing.Point(263, 81)
        Me.chbHasExactRWR.Name = "chbHasExactRWR"
        Me.chbHasExactRWR.Size = New System.Drawing.Size(105, 17)
        Me.chbHasExactRWR.TabIndex = 19
        Me.chbHasExactRWR.Text = "Has Exact RWR"
        Me.chbHasExactRWR.UseVisualStyleBackColor = True
        '
        'chbHasNCTR
        '
        Me.chbHasNCTR.AutoSize = True
        Me.chbHasNCTR.Location = New System.Drawing.Point(263, 58)
        Me.chbHasNCTR.Name = "chbHasNCTR"
        Me.chbHasNCTR.Size = New System.Drawing.Size(78, 17)
        Me.chbHasNCTR.TabIndex = 18
        Me.chbHasNCTR.Text = "Has NCTR"
        Me.chbHasNCTR.UseVisualStyleBackColor = True
        '
        'chbIsAirDefence
        '
        Me.chbIsAirDefence.AutoSize = True
        Me.chbIsAirDefence.Location = New System.Drawing.Point(263, 35)
        Me.chbIsAirDefence.Name = "chbIsAirDefence"
        Me.chbIsAirDefence.Size = New System.Drawing.Size(93, 17)
        Me.chbIsAirDefence.TabIndex = 17
        Me.chbIsAirDefence.Text = "Is Air Defence"
        Me.chbIsAirDefence.UseVisualStyleBackColor = True
        '
        'chbHasJammer
        '
        Me.chbHasJammer.AutoSize = True
        Me.chbHasJammer.Location = New System.Drawing.Point(263, 12)
        Me.chbHasJammer.Name = "chbHasJammer"
        Me.chbHasJammer.Size = New System.Drawing.Size(84, 17)
        Me.chbHasJammer.TabIndex = 16
        Me.chbHasJammer.Text = "Has Jammer"
        Me.chbHasJammer.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(431, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 21
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(431, 41)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 22
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'fclsVehicleFlags
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 201)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.chbUsesUnitRadar)
        Me.Controls.Add(Me.chbHasExactRWR)
        Me.Controls.Add(Me.chbHasNCTR)
        Me.Controls.Add(Me.chbIsAirDefence)
        Me.Controls.Add(Me.chbHasJammer)
        Me.Controls.Add(Me.chbIsTowed)
        Me.Controls.Add(Me.chbHasCrew)
        Me.Controls.Add(Me.chbCanColapse)
        Me.Controls.Add(Me.chbCanSmoke)
        Me.Controls.Add(Me.chbCanBurn)
        Me.Controls.Add(Me.chbCanExplode)
        Me.Controls.Add(Me.chbElevContainer)
        Me.Controls.Add(Me.chbFlatContainer)
        Me.Controls.Add(Me.chbVTOL)
        Me.Controls.Add(Me.chbNight)
        Me.Controls.Add(Me.chbStealth)
        Me.Controls.Add(Me.chbAllWeather)
        Me.Controls.Add(Me.chbArmy)
        Me.Controls.Add(Me.chbMarines)
        Me.Controls.Add(Me.chbNavy)
        Me.Controls.Add(Me.chbAirforce)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsVehicleFlags"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vehicle Flags"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chbAirforce As System.Windows.Forms.CheckBox
    Friend WithEvents chbNavy As System.Windows.Forms.CheckBox
    Friend WithEvents chbMarines As System.Windows.Forms.CheckBox
    Friend WithEvents chbArmy As System.Windows.Forms.CheckBox
    Friend WithEvents chbAllWeather As System.Windows.Forms.CheckBox
    Friend WithEvents chbStealth As System.Windows.Forms.CheckBox
    Friend WithEvents chbNight As System.Windows.Forms.CheckBox
    Friend WithEvents chbVTOL As System.Windows.Forms.CheckBox
    Friend WithEvents chbIsTowed As System.Windows.Forms.CheckBox
    Friend WithEvents chbHasCrew As System.Windows.Forms.CheckBox
    Friend WithEvents chbCanColapse As System.Windows.Forms.CheckBox
    Friend WithEvents chbCanSmoke As System.Windows.Forms.CheckBox
    Friend WithEvents chbCanBurn As System.Windows.Forms.CheckBox
    Friend WithEvents chbCanExplode As System.Windows.Forms.CheckBox
    Friend WithEvents chbElevContainer As System.Windows.Forms.CheckBox
    Friend WithEvents chbFlatContainer As System.Windows.Forms.CheckBox
    Friend WithEvents chbUsesUnitRadar As System.Windows.Forms.CheckBox
    Friend WithEvents chbHasExactRWR As System.Windows.Forms.CheckBox
    Friend WithEvents chbHasNCTR As System.Windows.Forms.CheckBox
    Friend WithEvents chbIsAirDefence As System.Windows.Forms.CheckBox
    Friend WithEvents chbHasJammer As System.Windows.Forms.CheckBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
