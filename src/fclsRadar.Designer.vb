<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsRadar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtLookDown = New System.Windows.Forms.TextBox()
        Me.lblLookDown = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtBeamWidth = New System.Windows.Forms.TextBox()
        Me.lblBeamWidth = New System.Windows.Forms.Label()
        Me.txtRWR = New System.Windows.Forms.TextBox()
        Me.lblRWR = New System.Windows.Forms.Label()
        Me.txtBeamDist = New System.Windows.Forms.TextBox()
        Me.lblBeamDist = New System.Windows.Forms.Label()
        Me.txtSound = New System.Windows.Forms.TextBox()
        Me.lblSound = New System.Windows.Forms.Label()
        Me.txtChaff = New System.Windows.Forms.TextBox()
        Me.lblChaff = New System.Windows.Forms.Label()
        Me.txtAzimuth = New System.Windows.Forms.TextBox()
        Me.lblAzimuth = New System.Windows.Forms.Label()
        Me.txtLowRWR = New System.Windows.Forms.TextBox()
        Me.lblLowRWR = New System.Windows.Forms.Label()
        Me.txtDataIndex = New System.Windows.Forms.TextBox()
        Me.lblDataIndex = New System.Windows.Forms.Label()
        Me.txtSymbol = New System.Windows.Forms.TextBox()
        Me.lblSymbol = New System.Windows.Forms.Label()
        Me.txtECMRange = New System.Windows.Forms.TextBox()
        Me.lblECMRange = New System.Windows.Forms.Label()
        Me.txtLockTime = New System.Windows.Forms.TextBox()
        Me.lblLockTime = New System.Windows.Forms.Label()
        Me.txtRange = New System.Windows.Forms.TextBox()
        Me.lblRange = New System.Windows.Forms.Label()
        Me.txtMinDoppler = New System.Windows.Forms.TextBox()
        Me.lblMinDoppler = New System.Windows.Forms.Label()
        Me.txtSweep = New System.Windows.Forms.TextBox()
        Me.lblSweep = New System.Windows.Forms.Label()
        Me.btnFlags = New System.Windows.Forms.Button()
        Me.txtFlags = New System.Windows.Forms.TextBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnUsedBy = New System.Windows.Forms.Button()
        Me.btnACDusage = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtLookDown
        '
        Me.txtLookDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLookDown.Location = New System.Drawing.Point(82, 155)
        Me.txtLookDown.Name = "txtLookDown"
        Me.txtLookDown.Size = New System.Drawing.Size(60, 20)
        Me.txtLookDown.TabIndex = 37
        '
        'lblLookDown
        '
        Me.lblLookDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLookDown.Location = New System.Drawing.Point(17, 152)
        Me.lblLookDown.Name = "lblLookDown"
        Me.lblLookDown.Size = New System.Drawing.Size(64, 26)
        Me.lblLookDown.TabIndex = 36
        Me.lblLookDown.Text = "Look Down range"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(12, 17)
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(199, 34)
        Me.txtName.TabIndex = 33
        Me.txtName.Text = "Radar Data 0"
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBeamWidth
        '
        Me.txtBeamWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeamWidth.Location = New System.Drawing.Point(82, 129)
        Me.txtBeamWidth.Name = "txtBeamWidth"
        Me.txtBeamWidth.Size = New System.Drawing.Size(60, 20)
        Me.txtBeamWidth.TabIndex = 32
        '
        'lblBeamWidth
        '
        Me.lblBeamWidth.AutoSize = True
        Me.lblBeamWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeamWidth.Location = New System.Drawing.Point(18, 132)
        Me.lblBeamWidth.Name = "lblBeamWidth"
        Me.lblBeamWidth.Size = New System.Drawing.Size(62, 13)
        Me.lblBeamWidth.TabIndex = 31
        Me.lblBeamWidth.Text = "BeamWidth"
        '
        'txtRWR
        '
        Me.txtRWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRWR.Location = New System.Drawing.Point(82, 104)
        Me.txtRWR.Name = "txtRWR"
        Me.txtRWR.Size = New System.Drawing.Size(60, 20)
        Me.txtRWR.TabIndex = 30
        '
        'lblRWR
        '
        Me.lblRWR.AutoSize = True
        Me.lblRWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRWR.Location = New System.Drawing.Point(22, 107)
        Me.lblRWR.Name = "lblRWR"
        Me.lblRWR.Size = New System.Drawing.Size(59, 13)
        Me.lblRWR.TabIndex = 29
        Me.lblRWR.Text = "RWR Gain"
        '
        'txtBeamDist
        '
        Me.txtBeamDist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBeamDist.Location = New System.Drawing.Point(82, 181)
        Me.txtBeamDist.Name = "txtBeamDist"
        Me.txtBeamDist.Size = New System.Drawing.Size(60, 20)
        Me.txtBeamDist.TabIndex = 26
        '
        'lblBeamDist
        '
        Me.lblBeamDist.AutoSize = True
        Me.lblBeamDist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeamDist.Location = New System.Drawing.Point(25, 184)
        Me.lblBeamDist.Name = "lblBeamDist"
        Me.lblBeamDist.Size = New System.Drawing.Size(55, 13)
        Me.lblBeamDist.TabIndex = 25
        Me.lblBeamDist.Text = "Beam Dist"
        '
        'txtSound
        '
        Me.txtSound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSound.Location = New System.Drawing.Point(82, 79)
        Me.txtSound.Name = "txtSound"
        Me.txtSound.Size = New System.Drawing.Size(60, 20)
        Me.txtSound.TabIndex = 22
        '
        'lblSound
        '
        Me.lblSound.AutoSize = True
        Me.lblSound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSound.Location = New System.Drawing.Point(43, 82)
        Me.lblSound.Name = "lblSound"
        Me.lblSound.Size = New System.Drawing.Size(38, 13)
        Me.lblSound.TabIndex = 21
        Me.lblSound.Text = "Sound"
        '
        'txtChaff
        '
        Me.txtChaff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChaff.Location = New System.Drawing.Point(238, 155)
        Me.txtChaff.Name = "txtChaff"
        Me.txtChaff.Size = New System.Drawing.Size(60, 20)
        Me.txtChaff.TabIndex = 47
        '
        'lblChaff
        '
        Me.lblChaff.AutoSize = True
        Me.lblChaff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChaff.Location = New System.Drawing.Point(164, 158)
        Me.lblChaff.Name = "lblChaff"
        Me.lblChaff.Size = New System.Drawing.Size(72, 13)
        Me.lblChaff.TabIndex = 46
        Me.lblChaff.Text = "Chaff Chance"
        '
        'txtAzimuth
        '
        Me.txtAzimuth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAzimuth.Location = New System.Drawing.Point(238, 129)
        Me.txtAzimuth.Name = "txtAzimuth"
        Me.txtAzimuth.Size = New System.Drawing.Size(60, 20)
        Me.txtAzimuth.TabIndex = 45
        '
        'lblAzimuth
        '
        Me.lblAzimuth.AutoSize = True
        Me.lblAzimuth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAzimuth.Location = New System.Drawing.Point(192, 132)
        Me.lblAzimuth.Name = "lblAzimuth"
        Me.lblAzimuth.Size = New System.Drawing.Size(44, 13)
        Me.lblAzimuth.TabIndex = 44
        Me.lblAzimuth.Text = "Azimuth"
        '
        'txtLowRWR
        '
        Me.txtLowRWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLowRWR.Location = New System.Drawing.Point(238, 104)
        Me.txtLowRWR.Name = "txtLowRWR"
        Me.txtLowRWR.Size = New System.Drawing.Size(60, 20)
        Me.txtLowRWR.TabIndex = 43
        '
        'lblLowRWR
        '
        Me.lblLowRWR.AutoSize = True
        Me.lblLowRWR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowRWR.Location = New System.Drawing.Point(154, 107)
        Me.lblLowRWR.Name = "lblLowRWR"
        Me.lblLowRWR.Size = New System.Drawing.Size(82, 13)
        Me.lblLowRWR.TabIndex = 42
        Me.lblLowRWR.Text = "Low RWR Gain"
        '
        'txtDataIndex
        '
        Me.txtDataIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataIndex.Location = New System.Drawing.Point(238, 181)
        Me.txtDataIndex.Name = "txtDataIndex"
        Me.txtDataIndex.Size = New System.Drawing.Size(60, 20)
        Me.txtDataIndex.TabIndex = 41
        '
        'lblDataIndex
        '
        Me.lblDataIndex.AutoSize = True
        Me.lblDataIndex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataIndex.Location = New System.Drawing.Point(180, 184)
        Me.lblDataIndex.Name = "lblDataIndex"
        Me.lblDataIndex.Size = New System.Drawing.Size(56, 13)
        Me.lblDataIndex.TabIndex = 40
        Me.lblDataIndex.Text = "DataIndex"
        '
        'txtSymbol
        '
        Me.txtSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSymbol.Location = New System.Drawing.Point(238, 79)
        Me.txtSymbol.Name = "txtSymbol"
        Me.txtSymbol.Size = New System.Drawing.Size(60, 20)
        Me.txtSymbol.TabIndex = 39
        '
        'lblSymbol
        '
        Me.lblSymbol.AutoSize = True
        Me.lblSymbol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSymbol.Location = New System.Drawing.Point(195, 82)
        Me.lblSymbol.Name = "lblSymbol"
        Me.lblSymbol.Size = New System.Drawing.Size(41, 13)
        Me.lblSymbol.TabIndex = 38
        Me.lblSymbol.Text = "Symbol"
        '
        'txtECMRange
        '
        Me.txtECMRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtECMRange.Location = New System.Drawing.Point(394, 155)
        Me.txtECMRange.Name = "txtECMRange"
        Me.txtECMRange.Size = New System.Drawing.Size(60, 20)
        Me.txtECMRange.TabIndex = 57
        '
        'lblECMRange
        '
        Me.lblECMRange.AutoSize = True
        Me.lblECMRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECMRange.Location = New System.Drawing.Point(327, 158)
        Me.lblECMRange.Name = "lblECMRange"
        Me.lblECMRange.Size = New System.Drawing.Size(65, 13)
        Me.lblECMRange.TabIndex = 56
        Me.lblECMRange.Text = "ECM Range"
        '
        'txtLockTime
        '
        Me.txtLockTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLockTime.Location = New System.Drawing.Point(394, 129)
        Me.txtLockTime.Name = "txtLockTime"
        Me.txtLockTime.Size = New System.Drawing.Size(60, 20)
        Me.txtLockTime.TabIndex = 55
        '
        'lblLockTime
        '
        Me.lblLockTime.AutoSize = True
        Me.lblLockTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLockTime.Location = New System.Drawing.Point(313, 132)
        Me.lblLockTime.Name = "lblLockTime"
        Me.lblLockTime.Size = New System.Drawing.Size(79, 13)
        Me.lblLockTime.TabIndex = 54
        Me.lblLockTime.Text = "Lock Time (ms)"
        '
        'txtRange
        '
        Me.txtRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRange.Location = New System.Drawing.Point(394, 104)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(60, 20)
        Me.txtRange.TabIndex = 53
        '
        'lblRange
        '
        Me.lblRange.AutoSize = True
        Me.lblRange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRange.Location = New System.Drawing.Point(353, 107)
        Me.lblRange.Name = "lblRange"
        Me.lblRange.Size = New System.Drawing.Size(39, 13)
        Me.lblRange.TabIndex = 52
        Me.lblRange.Text = "Range"
        '
        'txtMinDoppler
        '
        Me.txtMinDoppler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinDoppler.Location = New System.Drawing.Point(394, 181)
        Me.txtMinDoppler.Name = "txtMinDoppler"
        Me.txtMinDoppler.Size = New System.Drawing.Size(60, 20)
        Me.txtMinDoppler.TabIndex = 51
        '
        'lblMinDoppler
        '
        Me.lblMinDoppler.AutoSize = True
        Me.lblMinDoppler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinDoppler.Location = New System.Drawing.Point(328, 184)
        Me.lblMinDoppler.Name = "lblMinDoppler"
        Me.lblMinDoppler.Size = New System.Drawing.Size(64, 13)
        Me.lblMinDoppler.TabIndex = 50
        Me.lblMinDoppler.Text = "Min Doppler"
        '
        'txtSweep
        '
        Me.txtSweep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSweep.Location = New System.Drawing.Point(394, 79)
        Me.txtSweep.Name = "txtSweep"
        Me.txtSweep.Size = New System.Drawing.Size(60, 20)
        Me.txtSweep.TabIndex = 49
        '
        'lblSweep
        '
        Me.lblSweep.AutoSize = True
        Me.lblSweep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSweep.Location = New System.Drawing.Point(326, 82)
        Me.lblSweep.Name = "lblSweep"
        Me.lblSweep.Size = New System.Drawing.Size(66, 13)
        Me.lblSweep.TabIndex = 48
        Me.lblSweep.Text = "Sweep Time"
        '
        'btnFlags
        '
        Me.btnFlags.Enabled = False
        Me.btnFlags.Location = New System.Drawing.Point(306, 23)
        Me.btnFlags.Name = "btnFlags"
        Me.btnFlags.Size = New System.Drawing.Size(50, 23)
        Me.btnFlags.TabIndex = 59
        Me.btnFlags.Text = "Flags"
        Me.btnFlags.UseVisualStyleBackColor = True
        '
        'txtFlags
        '
        Me.txtFlags.Enabled = False
        Me.txtFlags.Location = New System.Drawing.Point(362, 25)
        Me.txtFlags.Name = "txtFlags"
        Me.txtFlags.Size = New System.Drawing.Size(37, 20)
        Me.txtFlags.TabIndex = 58
        '
        'btnUpdate
        '
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(425, 12)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(50, 23)
        Me.btnUpdate.TabIndex = 60
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(425, 41)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 23)
        Me.btnCancel.TabIndex = 61
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnUsedBy
        '
        Me.btnUsedBy.Enabled = False
        Me.btnUsedBy.Location = New System.Drawing.Point(224, 12)
        Me.btnUsedBy.Name = "btnUsedBy"
        Me.btnUsedBy.Size = New System.Drawing.Size(71, 23)
        Me.btnUsedBy.TabIndex = 62
        Me.btnUsedBy.Text = "Used By..."
        Me.btnUsedBy.UseVisualStyleBackColor = True
        '
        'btnACDusage
        '
        Me.btnACDusage.Location = New System.Drawing.Point(224, 41)
        Me.btnACDusage.Name = "btnACDusage"
        Me.btnACDusage.Size = New System.Drawing.Size(71, 23)
        Me.btnACDusage.TabIndex = 63
        Me.btnACDusage.Text = "ACD Usage"
        Me.btnACDusage.UseVisualStyleBackColor = True
        '
        'fclsRadar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(487, 219)
        Me.Controls.Add(Me.btnACDusage)
        Me.Controls.Add(Me.btnUsedBy)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnFlags)
        Me.Controls.Add(Me.txtFlags)
        Me.Controls.Add(Me.txtECMRange)
        Me.Controls.Add(Me.lblECMRange)
        Me.Controls.Add(Me.txtLockTime)
        Me.Controls.Add(Me.lblLockTime)
        Me.Controls.Add(Me.txtRange)
        Me.Controls.Add(Me.lblRange)
        Me.Controls.Add(Me.txtMinDoppler)
        Me.Controls.Add(Me.lblMinDoppler)
        Me.Controls.Add(Me.txtSweep)
        Me.Controls.Add(Me.lblSweep)
        Me.Controls.Add(Me.txtChaff)
        Me.Controls.Add(Me.lblChaff)
        Me.Controls.Add(Me.txtAzimuth)
        Me.Controls.Add(Me.lblAzimuth)
        Me.Controls.Add(Me.txtLowRWR)
        Me.Controls.Add(Me.lblLowRWR)
        Me.Controls.Add(Me.txtDataIndex)
        Me.Controls.Add(Me.lblDataIndex)
        Me.Controls.Add(Me.txtSymbol)
        Me.Controls.Add(Me.lblSymbol)
        Me.Controls.Add(Me.txtLookDown)
        Me.Controls.Add(Me.lblLookDown)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtBeamWidth)
        Me.Controls.Add(Me.lblBeamWidth)
        Me.Controls.Add(Me.txtRWR)
        Me.Controls.Add(Me.lblRWR)
        Me.Controls.Add(Me.txtBeamDist)
        Me.Controls.Add(Me.lblBeamDist)
        Me.Controls.Add(Me.txtSound)
        Me.Controls.Add(Me.lblSound)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsRadar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Radar Data (RCD)"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLookDown As System.Windows.Forms.TextBox
    Friend WithEvents lblLookDown As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtBeamWidth As System.Windows.Forms.TextBox
    Friend WithEvents lblBeamWidth As System.Windows.Forms.Label
    Friend WithEvents txtRWR As System.Windows.Forms.TextBox
    Friend WithEvents lblRWR As System.Windows.Forms.Label
    Friend WithEvents txtBeamDist As System.Windows.Forms.TextBox
    Friend WithEvents lblBeamDist As System.Windows.Forms.Label
    Friend WithEvents txtSound As System.Windows.Forms.TextBox
    Friend WithEvents lblSound As System.Windows.Forms.Label
    Friend WithEvents txtChaff As System.Windows.Forms.TextBox
    Friend WithEvents lblChaff As System.Windows.Forms.Label
    Friend WithEvents txtAzimuth As System.Windows.Forms.TextBox
    Friend WithEvents lblAzimuth As System.Windows.Forms.Label
    Friend WithEvents txtLowRWR As System.Windows.Forms.TextBox
    Friend WithEvents lblLowRWR As System.Windows.Forms.Label
    Friend WithEvents txtDataIndex As System.Windows.Forms.TextBox
    Friend WithEvents lblDataIndex As System.Windows.Forms.Label
    Friend WithEvents txtSymbol As System.Windows.Forms.TextBox
    Friend WithEvents lblSymbol As System.Windows.Forms.Label
    Friend WithEvents txtECMRange As System.Windows.Forms.TextBox
    Friend WithEvents lblECMRange As System.Windows.Forms.Label
    Friend WithEvents txtLockTime As System.Windows.Forms.TextBox
    Friend WithEvents lblLockTime As System.Windows.Forms.Label
    Friend WithEvents txtRange As System.Windows.Forms.TextBox
    Friend WithEvents lblRange As System.Windows.Forms.Label
    Friend WithEvents txtMinDoppler As System.Windows.Forms.TextBox
    Friend WithEvents lblMinDoppler As System.Windows.Forms.Label
    Friend WithEvents txtSweep As System.Windows.Forms.TextBox
    Friend WithEvents lblSweep As System.Windows.Forms.Label
    Friend WithEvents btnFlags As System.Windows.Forms.Button
    Friend WithEvents txtFlags As System.Windows.Forms.TextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUsedBy As System.Windows.Forms.Button
    Friend WithEvents btnACDusage As System.Windows.Forms.Button
End Class
