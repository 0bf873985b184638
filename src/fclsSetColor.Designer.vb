<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsSetColor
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
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.lblColorVal = New System.Windows.Forms.Label()
        Me.lblBVal = New System.Windows.Forms.Label()
        Me.lblGVal = New System.Windows.Forms.Label()
        Me.lblRVal = New System.Windows.Forms.Label()
        Me.lblR = New System.Windows.Forms.Label()
        Me.lblG = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.trbR = New System.Windows.Forms.TrackBar()
        Me.trbG = New System.Windows.Forms.TrackBar()
        Me.trbB = New System.Windows.Forms.TrackBar()
        Me.trbA = New System.Windows.Forms.TrackBar()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblAVal = New System.Windows.Forms.Label()
        CType(Me.trbR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(273, 285)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 30)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnApply.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.Location = New System.Drawing.Point(11, 285)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(80, 30)
        Me.btnApply.TabIndex = 1
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'lblColorVal
        '
        Me.lblColorVal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblColorVal.Location = New System.Drawing.Point(133, 21)
        Me.lblColorVal.Name = "lblColorVal"
        Me.lblColorVal.Size = New System.Drawing.Size(100, 100)
        Me.lblColorVal.TabIndex = 2
        '
        'lblBVal
        '
        Me.lblBVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBVal.Location = New System.Drawing.Point(293, 223)
        Me.lblBVal.Name = "lblBVal"
        Me.lblBVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBVal.Size = New System.Drawing.Size(60, 24)
        Me.lblBVal.TabIndex = 150
        Me.lblBVal.Text = "0.00"
        '
        'lblGVal
        '
        Me.lblGVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGVal.Location = New System.Drawing.Point(293, 181)
        Me.lblGVal.Name = "lblGVal"
        Me.lblGVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblGVal.Size = New System.Drawing.Size(60, 24)
        Me.lblGVal.TabIndex = 148
        Me.lblGVal.Text = "0.00"
        '
        'lblRVal
        '
        Me.lblRVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRVal.Location = New System.Drawing.Point(293, 142)
        Me.lblRVal.Name = "lblRVal"
        Me.lblRVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRVal.Size = New System.Drawing.Size(60, 24)
        Me.lblRVal.TabIndex = 146
        Me.lblRVal.Text = "0.00"
        '
        'lblR
        '
        Me.lblR.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.Location = New System.Drawing.Point(27, 142)
        Me.lblR.Name = "lblR"
        Me.lblR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblR.Size = New System.Drawing.Size(24, 24)
        Me.lblR.TabIndex = 151
        Me.lblR.Text = "R"
        '
        'lblG
        '
        Me.lblG.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG.Location = New System.Drawing.Point(27, 181)
        Me.lblG.Name = "lblG"
        Me.lblG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblG.Size = New System.Drawing.Size(24, 24)
        Me.lblG.TabIndex = 152
        Me.lblG.Text = "G"
        '
        'lblB
        '
        Me.lblB.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB.Location = New System.Drawing.Point(27, 223)
        Me.lblB.Name = "lblB"
        Me.lblB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblB.Size = New System.Drawing.Size(24, 24)
        Me.lblB.TabIndex = 153
        Me.lblB.Text = "B"
        '
        'trbR
        '
        Me.trbR.AutoSize = False
        Me.trbR.LargeChange = 1
        Me.trbR.Location = New System.Drawing.Point(57, 142)
        Me.trbR.Maximum = 100
        Me.trbR.Name = "trbR"
        Me.trbR.Size = New System.Drawing.Size(235, 24)
        Me.trbR.TabIndex = 154
        Me.trbR.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'trbG
        '
        Me.trbG.AutoSize = False
        Me.trbG.LargeChange = 1
        Me.trbG.Location = New System.Drawing.Point(57, 181)
        Me.trbG.Maximum = 100
        Me.trbG.Name = "trbG"
        Me.trbG.Size = New System.Drawing.Size(235, 24)
        Me.trbG.TabIndex = 155
        Me.trbG.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'trbB
        '
        Me.trbB.AutoSize = False
        Me.trbB.LargeChange = 1
        Me.trbB.Location = New System.Drawing.Point(57, 223)
        Me.trbB.Maximum = 100
        Me.trbB.Name = "trbB"
        Me.trbB.Size = New System.Drawing.Size(235, 24)
        Me.trbB.TabIndex = 156
        Me.trbB.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'trbA
        '
        Me.trbA.AutoSize = False
        Me.trbA.LargeChange = 1
        Me.trbA.Location = New System.Drawing.Point(57, 255)
        Me.trbA.Maximum = 255
        Me.trbA.Name = "trbA"
        Me.trbA.Size = New System.Drawing.Size(235, 24)
        Me.trbA.TabIndex = 159
        Me.trbA.TickStyle = System.Windows.Forms.TickStyle.None
        Me.trbA.Value = 255
        '
        'lblA
        '
        Me.lblA.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Location = New System.Drawing.Point(27, 255)
        Me.lblA.Name = "lblA"
        Me.lblA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA.Size = New System.Drawing.Size(24, 24)
        Me.lblA.TabIndex = 158
        Me.lblA.Text = "A"
        '
        'lblAVal
        '
        Me.lblAVal.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAVal.Location = New System.Drawing.Point(293, 255)
        Me.lblAVal.Name = "lblAVal"
        Me.lblAVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAVal.Size = New System.Drawing.Size(60, 24)
        Me.lblAVal.TabIndex = 157
        Me.lblAVal.Text = "255"
        '
        'fclsSetColor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 327)
        Me.Controls.Add(Me.trbA)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblAVal)
        Me.Controls.Add(Me.trbB)
        Me.Controls.Add(Me.trbG)
        Me.Controls.Add(Me.trbR)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblG)
        Me.Controls.Add(Me.lblR)
        Me.Controls.Add(Me.lblBVal)
        Me.Controls.Add(Me.lblGVal)
        Me.Controls.Add(Me.lblRVal)
        Me.Controls.Add(Me.lblColorVal)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsSetColor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Color"
        Me.TopMost = True
        CType(Me.trbR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents lblColorVal As System.Windows.Forms.Label
    Friend WithEvents lblBVal As System.Windows.Forms.Label
    Friend WithEvents lblGVal As System.Windows.Forms.Label
    Friend WithEvents lblRVal As System.Windows.Forms.Label
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents trbR As System.Windows.Forms.TrackBar
    Friend WithEvents trbG As System.Windows.Forms.TrackBar
    Friend WithEvents trbB As System.Windows.Forms.TrackBar
    Friend WithEvents trbA As System.Windows.Forms.TrackBar
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblAVal As System.Windows.Forms.Label
End Class
