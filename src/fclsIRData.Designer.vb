<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsIRData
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
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnUsedBy = New System.Windows.Forms.Button()
        Me.lblName = New System.Windows.Forms.Label()
        Me.grpFloats = New System.Windows.Forms.GroupBox()
        Me.txtFlareChance = New System.Windows.Forms.TextBox()
        Me.lblFlareChance = New System.Windows.Forms.Label()
        Me.txtGimbalDeg = New System.Windows.Forms.TextBox()
        Me.txtGChance = New System.Windows.Forms.TextBox()
        Me.lblGChance = New System.Windows.Forms.Label()
        Me.txtGimbal = New System.Windows.Forms.TextBox()
        Me.lblGimbal = New System.Windows.Forms.Label()
        Me.txtFOV = New System.Windows.Forms.TextBox()
        Me.lblFOV = New System.Windows.Forms.Label()
        Me.txtRange = New System.Windows.Forms.TextBox()
        Me.lblRange = New System.Windows.Forms.Label()
        Me.grpFloats.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(364, 12)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 0
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(364, 41)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnUsedBy
        '
        Me.btnUsedBy.Location = New System.Drawing.Point(234, 41)
        Me.btnUsedBy.Name = "btnUsedBy"
        Me.btnUsedBy.Size = New System.Drawing.Size(75, 23)
        Me.btnUsedBy.TabIndex = 2
        Me.btnUsedBy.Text = "Used by"
        Me.btnUsedBy.UseVisualStyleBackColor = True
        '
        'lblName
        '
        Me.lblName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(53, 22)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(117, 42)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = "ICD 1"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpFloats
        '
        Me.grpFloats.Controls.Add(Me.txtFlareChance)
        Me.grpFloats.Controls.Add(Me.lblFlareChance)
        Me.grpFloats.Controls.Add(Me.txtGimbalDeg)
        Me.grpFloats.Controls.Add(Me.txtGChance)
        Me.grpFloats.Controls.Add(Me.lblGChance)
        Me.grpFloats.Controls.Add(Me.txtGimbal)
        Me.grpFloats.Controls.Add(Me.lblGimbal)
        Me.grpFloats.Controls.Add(Me.txtFOV)
        Me.grpFloats.Controls.Add(Me.lblFOV)
        Me.grpFloats.Controls.Add(Me.txtRange)
        Me.grpFloats.Controls.Add(Me.lblRange)
        Me.grpFloats.ForeColor = System.Drawing.Color.Black
        Me.grpFloats.Location = New System.Drawing.Point(12, 85)
        Me.grpFloats.Name = "grpFloats"
        Me.grpFloats.Size = New System.Drawing.Size(427, 106)
        Me.grpFloats.TabIndex = 4
        Me.grpFloats.TabStop = False
        Me.grpFloats.Text = "Floats"
        '
        'txtFlareChance
        '
        Me.txtFlareChance.Location = New System.Drawing.Point(337, 63)
        Me.txtFlareChance.Name = "txtFlareChance"
        Me.txtFlareChance.Size = New System.Drawing.Size(80, 20)
        Me.txtFlareChance.TabIndex = 11
        '
        'lblFlareChance
        '
        Me.lblFlareChance.Location = New System.Drawing.Point(286, 59)
        Me.lblFlareChance.Name = "lblFlareChance"
        Me.lblFlareChance.Size = New System.Drawing.Size(47, 33)
        Me.lblFlareChance.TabIndex = 10
        Me.lblFlareChance.Text = "Flare Chance"
        '
        'txtGimbalDeg
        '
        Me.txtGimbalDeg.Location = New System.Drawing.Point(280, 24)
        Me.txtGimbalDeg.Name = "txtGimbalDeg"
        Me.txtGimbalDeg.Size = New System.Drawing.Size(80, 20)
        Me.txtGimbalDeg.TabIndex = 9
        '
        'txtGChance
        '
        Me.txtGChance.Location = New System.Drawing.Point(194, 63)
        Me.txtGChance.Name = "txtGChance"
        Me.txtGChance.Size = New System.Drawing.Size(80, 20)
        Me.txtGChance.TabIndex = 7
        '
        'lblGChance
        '
        Me.lblGChance.Location = New System.Drawing.Point(147, 59)
        Me.lblGChance.Name = "lblGChance"
        Me.lblGChance.Size = New System.Drawing.Size(46, 33)
        Me.lblGChance.TabIndex = 6
        Me.lblGChance.Text = "Ground Factor"
        '
        'txtGimbal
        '
        Me.txtGimbal.Location = New System.Drawing.Point(194, 24)
        Me.txtGimbal.Name = "txtGimbal"
        Me.txtGimbal.Size = New System.Drawing.Size(80, 20)
        Me.txtGimbal.TabIndex = 5
        '
        'lblGimbal
        '
        Me.lblGimbal.AutoSize = True
        Me.lblGimbal.Location = New System.Drawing.Point(154, 27)
        Me.lblGimbal.Name = "lblGimbal"
        Me.lblGimbal.Size = New System.Drawing.Size(39, 13)
        Me.lblGimbal.TabIndex = 4
        Me.lblGimbal.Text = "Gimbal"
        '
        'txtFOV
        '
        Me.txtFOV.Location = New System.Drawing.Point(52, 63)
        Me.txtFOV.Name = "txtFOV"
        Me.txtFOV.Size = New System.Drawing.Size(80, 20)
        Me.txtFOV.TabIndex = 3
        '
        'lblFOV
        '
        Me.lblFOV.Location = New System.Drawing.Point(12, 59)
        Me.lblFOV.Name = "lblFOV"
        Me.lblFOV.Size = New System.Drawing.Size(34, 33)
        Me.lblFOV.TabIndex = 2
        Me.lblFOV.Text = "FOV Half"
        '
        'txtRange
        '
        Me.txtRange.Location = New System.Drawing.Point(52, 24)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(80, 20)
        Me.txtRange.TabIndex = 1
        '
        'lblRange
        '
        Me.lblRange.AutoSize = True
        Me.lblRange.Location = New System.Drawing.Point(12, 27)
        Me.lblRange.Name = "lblRange"
        Me.lblRange.Size = New System.Drawing.Size(39, 13)
        Me.lblRange.TabIndex = 0
        Me.lblRange.Text = "Range"
        '
        'fclsIRData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 203)
        Me.Controls.Add(Me.grpFloats)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.btnUsedBy)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnUpdate)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsIRData"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "IR Data"
        Me.TopMost = True
        Me.grpFloats.ResumeLayout(False)
        Me.grpFloats.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUsedBy As System.Windows.Forms.Button
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents grpFloats As System.Windows.Forms.GroupBox
    Friend WithEvents txtGChance As System.Windows.Forms.TextBox
    Friend WithEvents lblGChance As System.Windows.Forms.Label
    Friend WithEvents txtGimbal As System.Windows.Forms.TextBox
    Friend WithEvents lblGimbal As System.Windows.Forms.Label
    Friend WithEvents txtFOV As System.Windows.Forms.TextBox
    Friend WithEvents lblFOV As System.Windows.Forms.Label
    Friend WithEvents txtRange As System.Windows.Forms.TextBox
    Friend WithEvents lblRange As System.Windows.Forms.Label
    Friend WithEvents txtFlareChance As System.Windows.Forms.TextBox
    Friend WithEvents lblFlareChance As System.Windows.Forms.Label
    Friend WithEvents txtGimbalDeg As System.Windows.Forms.TextBox
End Class
