<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsLocation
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
        Me.trbX = New System.Windows.Forms.TrackBar()
        Me.lblXVal = New System.Windows.Forms.Label()
        Me.lblYVal = New System.Windows.Forms.Label()
        Me.trbY = New System.Windows.Forms.TrackBar()
        Me.lblZVal = New System.Windows.Forms.Label()
        Me.trbZ = New System.Windows.Forms.TrackBar()
        Me.lblForward = New System.Windows.Forms.Label()
        Me.lblAft = New System.Windows.Forms.Label()
        Me.lblX = New System.Windows.Forms.Label()
        Me.lblX_0 = New System.Windows.Forms.Label()
        Me.lblY_0 = New System.Windows.Forms.Label()
        Me.lblY = New System.Windows.Forms.Label()
        Me.lblLeft = New System.Windows.Forms.Label()
        Me.lblRight = New System.Windows.Forms.Label()
        Me.lblZ_0 = New System.Windows.Forms.Label()
        Me.lblZ = New System.Windows.Forms.Label()
        Me.lblUp = New System.Windows.Forms.Label()
        Me.lblDown = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.lblRngVal = New System.Windows.Forms.Label()
        Me.trbRange = New System.Windows.Forms.TrackBar()
        Me.btnFlipLeftRight = New System.Windows.Forms.Button()
        Me.btnFlipFwdAft = New System.Windows.Forms.Button()
        Me.btnFlipUpDown = New System.Windows.Forms.Button()
        Me.btnSmall = New System.Windows.Forms.Button()
        Me.btnLarge = New System.Windows.Forms.Button()
        Me.btnMedium = New System.Windows.Forms.Button()
        Me.lblX_Neg = New System.Windows.Forms.Label()
        Me.lblY_Neg = New System.Windows.Forms.Label()
        Me.lblZ_Neg = New System.Windows.Forms.Label()
        Me.lblX_Pos = New System.Windows.Forms.Label()
        Me.lblY_Pos = New System.Windows.Forms.Label()
        Me.lblZ_Pos = New System.Windows.Forms.Label()
        Me.lblRng_Max = New System.Windows.Forms.Label()
        Me.lblRng_Min = New System.Windows.Forms.Label()
        Me.grpScale = New System.Windows.Forms.GroupBox()
        Me.btnXs = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        CType(Me.trbX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpScale.SuspendLayout()
        Me.SuspendLayout()
        '
        'trbX
        '
        Me.trbX.AutoSize = False
        Me.trbX.LargeChange = 1
        Me.trbX.Location = New System.Drawing.Point(43, 46)
        Me.trbX.Maximum = 20000
        Me.trbX.Minimum = -20000
        Me.trbX.Name = "trbX"
        Me.trbX.Size = New System.Drawing.Size(577, 30)
        Me.trbX.TabIndex = 0
        Me.trbX.TickFrequency = 1000
        '
        'lblXVal
        '
        Me.lblXVal.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXVal.Location = New System.Drawing.Point(626, 46)
        Me.lblXVal.Name = "lblXVal"
        Me.lblXVal.Size = New System.Drawing.Size(73, 24)
        Me.lblXVal.TabIndex = 1
        Me.lblXVal.Text = "0.00"
        '
        'lblYVal
        '
        Me.lblYVal.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYVal.Location = New System.Drawing.Point(626, 141)
        Me.lblYVal.Name = "lblYVal"
        Me.lblYVal.Size = New System.Drawing.Size(73, 24)
        Me.lblYVal.TabIndex = 3
        Me.lblYVal.Text = "0.00"
        '
        'trbY
        '
        Me.trbY.AutoSize = False
        Me.trbY.LargeChange = 1
        Me.trbY.Location = New System.Drawing.Point(43, 144)
        Me.trbY.Maximum = 20000
        Me.trbY.Minimum = -20000
        Me.trbY.Name = "trbY"
        Me.trbY.Size = New System.Drawing.Size(577, 30)
        Me.trbY.TabIndex = 1
        Me.trbY.TickFrequency = 1000
        '
        'lblZVal
        '
        Me.lblZVal.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZVal.Location = New System.Drawing.Point(626, 247)
        Me.lblZVal.Name = "lblZVal"
        Me.lblZVal.Size = New System.Drawing.Size(73, 24)
        Me.lblZVal.TabIndex = 5
        Me.lblZVal.Text = "0.00"
        '
        'trbZ
        '
        Me.trbZ.AutoSize = False
        Me.trbZ.LargeChange = 1
        Me.trbZ.Location = New System.Drawing.Point(43, 247)
        Me.trbZ.Maximum = 20000
        Me.trbZ.Minimum = -20000
        Me.trbZ.Name = "trbZ"
        Me.trbZ.Size = New System.Drawing.Size(577, 30)
        Me.trbZ.TabIndex = 4
        Me.trbZ.TickFrequency = 1000
        '
        'lblForward
        '
        Me.lblForward.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForward.Location = New System.Drawing.Point(540, 19)
        Me.lblForward.Name = "lblForward"
        Me.lblForward.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblForward.Size = New System.Drawing.Size(80, 24)
        Me.lblForward.TabIndex = 6
        Me.lblForward.Text = "Forward"
        '
        'lblAft
        '
        Me.lblAft.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAft.Location = New System.Drawing.Point(52, 19)
        Me.lblAft.Name = "lblAft"
        Me.lblAft.Size = New System.Drawing.Size(41, 24)
        Me.lblAft.TabIndex = 7
        Me.lblAft.Text = "Aft"
        '
        'lblX
        '
        Me.lblX.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX.Location = New System.Drawing.Point(13, 46)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(24, 24)
        Me.lblX.TabIndex = 8
        Me.lblX.Text = "X"
        '
        'lblX_0
        '
        Me.lblX_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX_0.Location = New System.Drawing.Point(321, 79)
        Me.lblX_0.Name = "lblX_0"
        Me.lblX_0.Size = New System.Drawing.Size(22, 24)
        Me.lblX_0.TabIndex = 9
        Me.lblX_0.Text = "0"
        '
        'lblY_0
        '
        Me.lblY_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY_0.Location = New System.Drawing.Point(321, 174)
        Me.lblY_0.Name = "lblY_0"
        Me.lblY_0.Size = New System.Drawing.Size(22, 24)
        Me.lblY_0.TabIndex = 13
        Me.lblY_0.Text = "0"
        '
        'lblY
        '
        Me.lblY.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY.Location = New System.Drawing.Point(13, 141)
        Me.lblY.Name = "lblY"
        Me.lblY.Size = New System.Drawing.Size(24, 24)
        Me.lblY.TabIndex = 12
        Me.lblY.Text = "Y"
        '
        'lblLeft
        '
        Me.lblLeft.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeft.Location = New System.Drawing.Point(52, 117)
        Me.lblLeft.Name = "lblLeft"
        Me.lblLeft.Size = New System.Drawing.Size(50, 24)
        Me.lblLeft.TabIndex = 11
        Me.lblLeft.Text = "Left"
        '
        'lblRight
        '
        Me.lblRight.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRight.Location = New System.Drawing.Point(563, 117)
        Me.lblRight.Name = "lblRight"
        Me.lblRight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRight.Size = New System.Drawing.Size(57, 24)
        Me.lblRight.TabIndex = 10
        Me.lblRight.Text = "Right"
        '
        'lblZ_0
        '
        Me.lblZ_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ_0.Location = New System.Drawing.Point(321, 280)
        Me.lblZ_0.Name = "lblZ_0"
        Me.lblZ_0.Size = New System.Drawing.Size(22, 24)
        Me.lblZ_0.TabIndex = 17
        Me.lblZ_0.Text = "0"
        '
        'lblZ
        '
        Me.lblZ.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ.Location = New System.Drawing.Point(13, 247)
        Me.lblZ.Name = "lblZ"
        Me.lblZ.Size = New System.Drawing.Size(24, 24)
        Me.lblZ.TabIndex = 16
        Me.lblZ.Text = "Z"
        '
        'lblUp
        '
        Me.lblUp.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUp.Location = New System.Drawing.Point(52, 220)
        Me.lblUp.Name = "lblUp"
        Me.lblUp.Size = New System.Drawing.Size(41, 24)
        Me.lblUp.TabIndex = 15
        Me.lblUp.Text = "Up"
        '
        'lblDown
        '
        Me.lblDown.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDown.Location = New System.Drawing.Point(557, 220)
        Me.lblDown.Name = "lblDown"
        Me.lblDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDown.Size = New System.Drawing.Size(63, 24)
        Me.lblDown.TabIndex = 14
        Me.lblDown.Text = "Down"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(13, 407)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 34)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnApply.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.Location = New System.Drawing.Point(606, 407)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(93, 34)
        Me.btnApply.TabIndex = 19
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'lblRngVal
        '
        Me.lblRngVal.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRngVal.Location = New System.Drawing.Point(626, 332)
        Me.lblRngVal.Name = "lblRngVal"
        Me.lblRngVal.Size = New System.Drawing.Size(73, 24)
        Me.lblRngVal.TabIndex = 21
        Me.lblRngVal.Text = "0.00"
        '
        'trbRange
        '
        Me.trbRange.AutoSize = False
        Me.trbRange.LargeChange = 1
        Me.trbRange.Location = New System.Drawing.Point(43, 332)
        Me.trbRange.Maximum = 40000
        Me.trbRange.Name = "trbRange"
        Me.trbRange.Size = New System.Drawing.Size(577, 30)
        Me.trbRange.TabIndex = 20
        Me.trbRange.TickFrequency = 1000
        '
        'btnFlipLeftRight
        '
        Me.btnFlipLeftRight.Location = New System.Drawing.Point(624, 170)
        Me.btnFlipLeftRight.Name = "btnFlipLeftRight"
        Me.btnFlipLeftRight.Size = New System.Drawing.Size(50, 23)
        Me.btnFlipLeftRight.TabIndex = 22
        Me.btnFlipLeftRight.Text = "flip"
        Me.btnFlipLeftRight.UseVisualStyleBackColor = True
        '
        'btnFlipFwdAft
        '
        Me.btnFlipFwdAft.Location = New System.Drawing.Point(624, 73)
        Me.btnFlipFwdAft.Name = "btnFlipFwdAft"
        Me.btnFlipFwdAft.Size = New System.Drawing.Size(50, 23)
        Me.btnFlipFwdAft.TabIndex = 23
        Me.btnFlipFwdAft.Text = "flip"
        Me.btnFlipFwdAft.UseVisualStyleBackColor = True
        '
        'btnFlipUpDown
        '
        Me.btnFlipUpDown.Location = New System.Drawing.Point(624, 274)
        Me.btnFlipUpDown.Name = "btnFlipUpDown"
        Me.btnFlipUpDown.Size = New System.Drawing.Size(50, 23)
        Me.btnFlipUpDown.TabIndex = 24
        Me.btnFlipUpDown.Text = "flip"
        Me.btnFlipUpDown.UseVisualStyleBackColor = True
        '
        'btnSmall
        '
        Me.btnSmall.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmall.Location = New System.Drawing.Point(102, 19)
        Me.btnSmall.Name = "btnSmall"
        Me.btnSmall.Size = New System.Drawing.Size(90, 34)
        Me.btnSmall.TabIndex = 25
        Me.btnSmall.Text = "Small"
        Me.btnSmall.UseVisualStyleBackColor = True
        '
        'btnLarge
        '
        Me.btnLarge.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLarge.Location = New System.Drawing.Point(294, 19)
        Me.btnLarge.Name = "btnLarge"
        Me.btnLarge.Size = New System.Drawing.Size(90, 34)
        Me.btnLarge.TabIndex = 26
        Me.btnLarge.Text = "Large"
        Me.btnLarge.UseVisualStyleBackColor = True
        '
        'btnMedium
        '
        Me.btnMedium.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedium.Location = New System.Drawing.Point(198, 19)
        Me.btnMedium.Name = "btnMedium"
        Me.btnMedium.Size = New System.Drawing.Size(90, 34)
        Me.btnMedium.TabIndex = 27
        Me.btnMedium.Text = "Medium"
        Me.btnMedium.UseVisualStyleBackColor = True
        '
        'lblX_Neg
        '
        Me.lblX_Neg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX_Neg.Location = New System.Drawing.Point(46, 79)
        Me.lblX_Neg.Name = "lblX_Neg"
        Me.lblX_Neg.Size = New System.Drawing.Size(70, 24)
        Me.lblX_Neg.TabIndex = 28
        Me.lblX_Neg.Text = "0"
        '
        'lblY_Neg
        '
        Me.lblY_Neg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY_Neg.Location = New System.Drawing.Point(46, 174)
        Me.lblY_Neg.Name = "lblY_Neg"
        Me.lblY_Neg.Size = New System.Drawing.Size(70, 24)
        Me.lblY_Neg.TabIndex = 29
        Me.lblY_Neg.Text = "0"
        '
        'lblZ_Neg
        '
        Me.lblZ_Neg.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ_Neg.Location = New System.Drawing.Point(46, 280)
        Me.lblZ_Neg.Name = "lblZ_Neg"
        Me.lblZ_Neg.Size = New System.Drawing.Size(70, 24)
        Me.lblZ_Neg.TabIndex = 30
        Me.lblZ_Neg.Text = "0"
        '
        'lblX_Pos
        '
        Me.lblX_Pos.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblX_Pos.Location = New System.Drawing.Point(548, 79)
        Me.lblX_Pos.Name = "lblX_Pos"
        Me.lblX_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblX_Pos.Size = New System.Drawing.Size(70, 24)
        Me.lblX_Pos.TabIndex = 31
        Me.lblX_Pos.Text = "0"
        '
        'lblY_Pos
        '
        Me.lblY_Pos.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY_Pos.Location = New System.Drawing.Point(548, 174)
        Me.lblY_Pos.Name = "lblY_Pos"
        Me.lblY_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblY_Pos.Size = New System.Drawing.Size(70, 24)
        Me.lblY_Pos.TabIndex = 32
        Me.lblY_Pos.Text = "0"
        '
        'lblZ_Pos
        '
        Me.lblZ_Pos.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZ_Pos.Location = New System.Drawing.Point(548, 280)
        Me.lblZ_Pos.Name = "lblZ_Pos"
        Me.lblZ_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblZ_Pos.Size = New System.Drawing.Size(70, 24)
        Me.lblZ_Pos.TabIndex = 33
        Me.lblZ_Pos.Text = "0"
        '
        'lblRng_Max
        '
        Me.lblRng_Max.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRng_Max.Location = New System.Drawing.Point(548, 365)
        Me.lblRng_Max.Name = "lblRng_Max"
        Me.lblRng_Max.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRng_Max.Size = New System.Drawing.Size(70, 24)
        Me.lblRng_Max.TabIndex = 34
        Me.lblRng_Max.Text = "0"
        '
        'lblRng_Min
        '
        Me.lblRng_Min.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRng_Min.Location = New System.Drawing.Point(46, 365)
        Me.lblRng_Min.Name = "lblRng_Min"
        Me.lblRng_Min.Size = New System.Drawing.Size(70, 24)
        Me.lblRng_Min.TabIndex = 35
        Me.lblRng_Min.Text = "0"
        '
        'grpScale
        '
        Me.grpScale.Controls.Add(Me.btnXs)
        Me.grpScale.Controls.Add(Me.btnLarge)
        Me.grpScale.Controls.Add(Me.btnSmall)
        Me.grpScale.Controls.Add(Me.btnMedium)
        Me.grpScale.ForeColor = System.Drawing.Color.Black
        Me.grpScale.Location = New System.Drawing.Point(208, 388)
        Me.grpScale.Name = "grpScale"
        Me.grpScale.Size = New System.Drawing.Size(392, 64)
        Me.grpScale.TabIndex = 36
        Me.grpScale.TabStop = False
        Me.grpScale.Text = "Scale size"
        '
        'btnXs
        '
        Me.btnXs.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXs.Location = New System.Drawing.Point(6, 19)
        Me.btnXs.Name = "btnXs"
        Me.btnXs.Size = New System.Drawing.Size(90, 34)
        Me.btnXs.TabIndex = 28
        Me.btnXs.Text = "X-Small"
        Me.btnXs.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(115, 407)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 34)
        Me.btnClear.TabIndex = 37
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'fclsLocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 464)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.grpScale)
        Me.Controls.Add(Me.lblRng_Min)
        Me.Controls.Add(Me.lblRng_Max)
        Me.Controls.Add(Me.lblZ_Pos)
        Me.Controls.Add(Me.lblY_Pos)
        Me.Controls.Add(Me.lblX_Pos)
        Me.Controls.Add(Me.lblZ_Neg)
        Me.Controls.Add(Me.lblY_Neg)
        Me.Controls.Add(Me.lblX_Neg)
        Me.Controls.Add(Me.btnFlipUpDown)
        Me.Controls.Add(Me.btnFlipFwdAft)
        Me.Controls.Add(Me.btnFlipLeftRight)
        Me.Controls.Add(Me.lblRngVal)
        Me.Controls.Add(Me.trbRange)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblZ_0)
        Me.Controls.Add(Me.lblZ)
        Me.Controls.Add(Me.lblUp)
        Me.Controls.Add(Me.lblDown)
        Me.Controls.Add(Me.lblY_0)
        Me.Controls.Add(Me.lblY)
        Me.Controls.Add(Me.lblLeft)
        Me.Controls.Add(Me.lblRight)
        Me.Controls.Add(Me.lblX_0)
        Me.Controls.Add(Me.lblX)
        Me.Controls.Add(Me.lblAft)
        Me.Controls.Add(Me.lblForward)
        Me.Controls.Add(Me.lblZVal)
        Me.Controls.Add(Me.trbZ)
        Me.Controls.Add(Me.lblYVal)
        Me.Controls.Add(Me.trbY)
        Me.Controls.Add(Me.lblXVal)
        Me.Controls.Add(Me.trbX)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsLocation"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Location"
        CType(Me.trbX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpScale.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents trbX As System.Windows.Forms.TrackBar
    Friend WithEvents lblXVal As System.Windows.Forms.Label
    Friend WithEvents lblYVal As System.Windows.Forms.Label
    Friend WithEvents trbY As System.Windows.Forms.TrackBar
    Friend WithEvents lblZVal As System.Windows.Forms.Label
    Friend WithEvents trbZ As System.Windows.Forms.TrackBar
    Friend WithEvents lblForward As System.Windows.Forms.Label
    Friend WithEvents lblAft As System.Windows.Forms.Label
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents lblX_0 As System.Windows.Forms.Label
    Friend WithEvents lblY_0 As System.Windows.Forms.Label
    Friend WithEvents lblY As System.Windows.Forms.Label
    Friend WithEvents lblLeft As System.Windows.Forms.Label
    Friend WithEvents lblRight As System.Windows.Forms.Label
    Friend WithEvents lblZ_0 As System.Windows.Forms.Label
    Friend WithEvents lblZ As System.Windows.Forms.Label
    Friend WithEvents lblUp As System.Windows.Forms.Label
    Friend WithEvents lblDown As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents lblRngVal As System.Windows.Forms.Label
    Friend WithEvents trbRange As System.Windows.Forms.TrackBar
    Friend WithEvents btnFlipLeftRight As System.Windows.Forms.Button
    Friend WithEvents btnFlipFwdAft As System.Windows.Forms.Button
    Friend WithEvents btnFlipUpDown As System.Windows.Forms.Button
    Friend WithEvents btnSmall As System.Windows.Forms.Button
    Friend WithEvents btnLarge As System.Windows.Forms.Button
    Friend WithEvents btnMedium As System.Windows.Forms.Button
    Friend WithEvents lblX_Neg As System.Windows.Forms.Label
    Friend WithEvents lblY_Neg As System.Windows.Forms.Label
    Friend WithEvents lblZ_Neg As System.Windows.Forms.Label
    Friend WithEvents lblX_Pos As System.Windows.Forms.Label
    Friend WithEvents lblY_Pos As System.Windows.Forms.Label
    Friend WithEvents lblZ_Pos As System.Windows.Forms.Label
    Friend WithEvents lblRng_Max As System.Windows.Forms.Label
    Friend WithEvents lblRng_Min As System.Windows.Forms.Label
    Friend WithEvents grpScale As System.Windows.Forms.GroupBox
    Friend WithEvents btnXs As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
End Class
