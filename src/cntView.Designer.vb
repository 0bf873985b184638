<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntView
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
        Me.grpTopGunView = New System.Windows.Forms.GroupBox
        Me.grpCamera4 = New System.Windows.Forms.GroupBox
        Me.lblTopGunCamera4_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera4_Y = New System.Windows.Forms.Label
        Me.btnCamera4RotChange = New System.Windows.Forms.Button
        Me.btnCamera4LocChange = New System.Windows.Forms.Button
        Me.lblTopGunCamera4_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera4_Fov = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera4Val_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera4 = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera4Val = New System.Windows.Forms.Label
        Me.lblTopGunCamera4 = New System.Windows.Forms.Label
        Me.lblTopGunCamera4_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera4_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera4Val_RotX = New System.Windows.Forms.Label
        Me.lblTopGunCamera4Val_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera4Val_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera4_RotX = New System.Windows.Forms.Label
        Me.txtTopGunCamera4 = New System.Windows.Forms.TextBox
        Me.lblTopGunCamera4Val_X = New System.Windows.Forms.Label
        Me.lblTopGunCamera4Val_Y = New System.Windows.Forms.Label
        Me.lblTopGunCamera4Val_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera4_X = New System.Windows.Forms.Label
        Me.grpCamera3 = New System.Windows.Forms.GroupBox
        Me.lblTopGunCamera3_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera3_Y = New System.Windows.Forms.Label
        Me.btnCamera3RotChange = New System.Windows.Forms.Button
        Me.btnCamera3LocChange = New System.Windows.Forms.Button
        Me.lblTopGunCamera3_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera3_Fov = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera3Val_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera3 = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera3Val = New System.Windows.Forms.Label
        Me.lblTopGunCamera3 = New System.Windows.Forms.Label
        Me.lblTopGunCamera3_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera3_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera3Val_RotX = New System.Windows.Forms.Label
        Me.lblTopGunCamera3Val_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera3Val_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera3_RotX = New System.Windows.Forms.Label
        Me.txtTopGunCamera3 = New System.Windows.Forms.TextBox
        Me.lblTopGunCamera3Val_X = New System.Windows.Forms.Label
        Me.lblTopGunCamera3Val_Y = New System.Windows.Forms.Label
        Me.lblTopGunCamera3Val_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera3_X = New System.Windows.Forms.Label
        Me.grpCamera2 = New System.Windows.Forms.GroupBox
        Me.lblTopGunCamera2_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera2_Y = New System.Windows.Forms.Label
        Me.btnCamera2RotChange = New System.Windows.Forms.Button
        Me.btnCamera2LocChange = New System.Windows.Forms.Button
        Me.lblTopGunCamera2_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera2_Fov = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera2Val_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera2 = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera2Val = New System.Windows.Forms.Label
        Me.lblTopGunCamera2 = New System.Windows.Forms.Label
        Me.lblTopGunCamera2_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera2_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera2Val_RotX = New System.Windows.Forms.Label
        Me.lblTopGunCamera2Val_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera2Val_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera2_RotX = New System.Windows.Forms.Label
        Me.txtTopGunCamera2 = New System.Windows.Forms.TextBox
        Me.lblTopGunCamera2Val_X = New System.Windows.Forms.Label
        Me.lblTopGunCamera2Val_Y = New System.Windows.Forms.Label
        Me.lblTopGunCamera2Val_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera2_X = New System.Windows.Forms.Label
        Me.grpCamera1 = New System.Windows.Forms.GroupBox
        Me.lblTopGunCamera1_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera1_Y = New System.Windows.Forms.Label
        Me.btnCamera1RotChange = New System.Windows.Forms.Button
        Me.btnCamera1LocChange = New System.Windows.Forms.Button
        Me.lblTopGunCamera1_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera1_Fov = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera1Val_Fov = New System.Windows.Forms.Label
        Me.numTopGunCamera1 = New System.Windows.Forms.NumericUpDown
        Me.lblTopGunCamera1Val = New System.Windows.Forms.Label
        Me.lblTopGunCamera1 = New System.Windows.Forms.Label
        Me.lblTopGunCamera1_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera1_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera1Val_RotX = New System.Windows.Forms.Label
        Me.lblTopGunCamera1Val_RotY = New System.Windows.Forms.Label
        Me.lblTopGunCamera1Val_RotZ = New System.Windows.Forms.Label
        Me.lblTopGunCamera1_RotX = New System.Windows.Forms.Label
        Me.txtTopGunCamera1 = New System.Windows.Forms.TextBox
        Me.lblTopGunCamera1Val_X = New System.Windows.Forms.Label
        Me.lblTopGunCamera1Val_Y = New System.Windows.Forms.Label
        Me.lblTopGunCamera1Val_Z = New System.Windows.Forms.Label
        Me.lblTopGunCamera1_X = New System.Windows.Forms.Label
        Me.grpTopGunView.SuspendLayout()
        Me.grpCamera4.SuspendLayout()
        CType(Me.numTopGunCamera4_Fov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTopGunCamera4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCamera3.SuspendLayout()
        CType(Me.numTopGunCamera3_Fov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTopGunCamera3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCamera2.SuspendLayout()
        CType(Me.numTopGunCamera2_Fov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTopGunCamera2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCamera1.SuspendLayout()
        CType(Me.numTopGunCamera1_Fov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTopGunCamera1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTopGunView
        '
        Me.grpTopGunView.Controls.Add(Me.grpCamera4)
        Me.grpTopGunView.Controls.Add(Me.grpCamera3)
        Me.grpTopGunView.Controls.Add(Me.grpCamera2)
        Me.grpTopGunView.Controls.Add(Me.grpCamera1)
        Me.grpTopGunView.ForeColor = System.Drawing.Color.Black
        Me.grpTopGunView.Location = New System.Drawing.Point(3, 3)
        Me.grpTopGunView.Name = "grpTopGunView"
        Me.grpTopGunView.Size = New System.Drawing.Size(917, 320)
        Me.grpTopGunView.TabIndex = 112
        Me.grpTopGunView.TabStop = False
        Me.grpTopGunView.Text = "Top Gun View"
        '
        'grpCamera4
        '
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4_Z)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4_Y)
        Me.grpCamera4.Controls.Add(Me.btnCamera4RotChange)
        Me.grpCamera4.Controls.Add(Me.btnCamera4LocChange)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4_Fov)
        Me.grpCamera4.Controls.Add(Me.numTopGunCamera4_Fov)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val_Fov)
        Me.grpCamera4.Controls.Add(Me.numTopGunCamera4)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4_RotZ)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4_RotY)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val_RotX)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val_RotY)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val_RotZ)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4_RotX)
        Me.grpCamera4.Controls.Add(Me.txtTopGunCamera4)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val_X)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val_Y)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4Val_Z)
        Me.grpCamera4.Controls.Add(Me.lblTopGunCamera4_X)
        Me.grpCamera4.ForeColor = System.Drawing.Color.Black
        Me.grpCamera4.Location = New System.Drawing.Point(463, 163)
        Me.grpCamera4.Name = "grpCamera4"
        Me.grpCamera4.Size = New System.Drawing.Size(441, 138)
        Me.grpCamera4.TabIndex = 126
        Me.grpCamera4.TabStop = False
        Me.grpCamera4.Text = "Camera 4"
        '
        'lblTopGunCamera4_Z
        '
        Me.lblTopGunCamera4_Z.Location = New System.Drawing.Point(227, 47)
        Me.lblTopGunCamera4_Z.Name = "lblTopGunCamera4_Z"
        Me.lblTopGunCamera4_Z.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4_Z.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4_Z.TabIndex = 191
        Me.lblTopGunCamera4_Z.Text = "Location Z"
        '
        'lblTopGunCamera4_Y
        '
        Me.lblTopGunCamera4_Y.Location = New System.Drawing.Point(117, 47)
        Me.lblTopGunCamera4_Y.Name = "lblTopGunCamera4_Y"
        Me.lblTopGunCamera4_Y.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4_Y.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4_Y.TabIndex = 190
        Me.lblTopGunCamera4_Y.Text = "Location Y"
        '
        'btnCamera4RotChange
        '
        Me.btnCamera4RotChange.Location = New System.Drawing.Point(349, 72)
        Me.btnCamera4RotChange.Name = "btnCamera4RotChange"
        Me.btnCamera4RotChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera4RotChange.TabIndex = 189
        Me.btnCamera4RotChange.Text = "Change"
        Me.btnCamera4RotChange.UseVisualStyleBackColor = True
        '
        'btnCamera4LocChange
        '
        Me.btnCamera4LocChange.Location = New System.Drawing.Point(349, 42)
        Me.btnCamera4LocChange.Name = "btnCamera4LocChange"
        Me.btnCamera4LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera4LocChange.TabIndex = 188
        Me.btnCamera4LocChange.Text = "Change"
        Me.btnCamera4LocChange.UseVisualStyleBackColor = True
        '
        'lblTopGunCamera4_Fov
        '
        Me.lblTopGunCamera4_Fov.Location = New System.Drawing.Point(148, 21)
        Me.lblTopGunCamera4_Fov.Name = "lblTopGunCamera4_Fov"
        Me.lblTopGunCamera4_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4_Fov.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4_Fov.TabIndex = 130
        Me.lblTopGunCamera4_Fov.Text = "FOV"
        '
        'numTopGunCamera4_Fov
        '
        Me.numTopGunCamera4_Fov.Location = New System.Drawing.Point(220, 19)
        Me.numTopGunCamera4_Fov.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numTopGunCamera4_Fov.Name = "numTopGunCamera4_Fov"
        Me.numTopGunCamera4_Fov.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera4_Fov.TabIndex = 128
        Me.numTopGunCamera4_Fov.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numTopGunCamera4_Fov.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'lblTopGunCamera4Val_Fov
        '
        Me.lblTopGunCamera4Val_Fov.Location = New System.Drawing.Point(244, 21)
        Me.lblTopGunCamera4Val_Fov.Name = "lblTopGunCamera4Val_Fov"
        Me.lblTopGunCamera4Val_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4Val_Fov.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera4Val_Fov.TabIndex = 129
        Me.lblTopGunCamera4Val_Fov.Text = "0.0"
        '
        'numTopGunCamera4
        '
        Me.numTopGunCamera4.Enabled = False
        Me.numTopGunCamera4.Location = New System.Drawing.Point(76, 19)
        Me.numTopGunCamera4.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numTopGunCamera4.Name = "numTopGunCamera4"
        Me.numTopGunCamera4.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera4.TabIndex = 123
        Me.numTopGunCamera4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTopGunCamera4Val
        '
        Me.lblTopGunCamera4Val.Location = New System.Drawing.Point(100, 21)
        Me.lblTopGunCamera4Val.Name = "lblTopGunCamera4Val"
        Me.lblTopGunCamera4Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4Val.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera4Val.TabIndex = 124
        Me.lblTopGunCamera4Val.Text = "0"
        '
        'lblTopGunCamera4
        '
        Me.lblTopGunCamera4.Location = New System.Drawing.Point(4, 22)
        Me.lblTopGunCamera4.Name = "lblTopGunCamera4"
        Me.lblTopGunCamera4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4.TabIndex = 122
        Me.lblTopGunCamera4.Text = "Amount Val"
        '
        'lblTopGunCamera4_RotZ
        '
        Me.lblTopGunCamera4_RotZ.Location = New System.Drawing.Point(227, 76)
        Me.lblTopGunCamera4_RotZ.Name = "lblTopGunCamera4_RotZ"
        Me.lblTopGunCamera4_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4_RotZ.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4_RotZ.TabIndex = 121
        Me.lblTopGunCamera4_RotZ.Text = "Rotation Z"
        '
        'lblTopGunCamera4_RotY
        '
        Me.lblTopGunCamera4_RotY.Location = New System.Drawing.Point(117, 76)
        Me.lblTopGunCamera4_RotY.Name = "lblTopGunCamera4_RotY"
        Me.lblTopGunCamera4_RotY.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4_RotY.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4_RotY.TabIndex = 120
        Me.lblTopGunCamera4_RotY.Text = "Rotation Y"
        '
        'lblTopGunCamera4Val_RotX
        '
        Me.lblTopGunCamera4Val_RotX.Location = New System.Drawing.Point(76, 76)
        Me.lblTopGunCamera4Val_RotX.Name = "lblTopGunCamera4Val_RotX"
        Me.lblTopGunCamera4Val_RotX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera4Val_RotX.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera4Val_RotX.TabIndex = 115
        Me.lblTopGunCamera4Val_RotX.Text = "-000.00"
        '
        'lblTopGunCamera4Val_RotY
        '
        Me.lblTopGunCamera4Val_RotY.Location = New System.Drawing.Point(187, 76)
        Me.lblTopGunCamera4Val_RotY.Name = "lblTopGunCamera4Val_RotY"
        Me.lblTopGunCamera4Val_RotY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera4Val_RotY.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera4Val_RotY.TabIndex = 117
        Me.lblTopGunCamera4Val_RotY.Text = "-000.00"
        '
        'lblTopGunCamera4Val_RotZ
        '
        Me.lblTopGunCamera4Val_RotZ.Location = New System.Drawing.Point(299, 76)
        Me.lblTopGunCamera4Val_RotZ.Name = "lblTopGunCamera4Val_RotZ"
        Me.lblTopGunCamera4Val_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera4Val_RotZ.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera4Val_RotZ.TabIndex = 119
        Me.lblTopGunCamera4Val_RotZ.Text = "-000.00"
        '
        'lblTopGunCamera4_RotX
        '
        Me.lblTopGunCamera4_RotX.Location = New System.Drawing.Point(4, 76)
        Me.lblTopGunCamera4_RotX.Name = "lblTopGunCamera4_RotX"
        Me.lblTopGunCamera4_RotX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4_RotX.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4_RotX.TabIndex = 113
        Me.lblTopGunCamera4_RotX.Text = "Rotation X"
        '
        'txtTopGunCamera4
        '
        Me.txtTopGunCamera4.Location = New System.Drawing.Point(6, 99)
        Me.txtTopGunCamera4.Name = "txtTopGunCamera4"
        Me.txtTopGunCamera4.Size = New System.Drawing.Size(429, 20)
        Me.txtTopGunCamera4.TabIndex = 110
        '
        'lblTopGunCamera4Val_X
        '
        Me.lblTopGunCamera4Val_X.Location = New System.Drawing.Point(76, 46)
        Me.lblTopGunCamera4Val_X.Name = "lblTopGunCamera4Val_X"
        Me.lblTopGunCamera4Val_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera4Val_X.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera4Val_X.TabIndex = 105
        Me.lblTopGunCamera4Val_X.Text = "-000.00"
        '
        'lblTopGunCamera4Val_Y
        '
        Me.lblTopGunCamera4Val_Y.Location = New System.Drawing.Point(187, 47)
        Me.lblTopGunCamera4Val_Y.Name = "lblTopGunCamera4Val_Y"
        Me.lblTopGunCamera4Val_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera4Val_Y.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera4Val_Y.TabIndex = 107
        Me.lblTopGunCamera4Val_Y.Text = "-000.00"
        '
        'lblTopGunCamera4Val_Z
        '
        Me.lblTopGunCamera4Val_Z.Location = New System.Drawing.Point(299, 46)
        Me.lblTopGunCamera4Val_Z.Name = "lblTopGunCamera4Val_Z"
        Me.lblTopGunCamera4Val_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera4Val_Z.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera4Val_Z.TabIndex = 109
        Me.lblTopGunCamera4Val_Z.Text = "-000.00"
        '
        'lblTopGunCamera4_X
        '
        Me.lblTopGunCamera4_X.Location = New System.Drawing.Point(4, 47)
        Me.lblTopGunCamera4_X.Name = "lblTopGunCamera4_X"
        Me.lblTopGunCamera4_X.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera4_X.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera4_X.TabIndex = 103
        Me.lblTopGunCamera4_X.Text = "Location X"
        '
        'grpCamera3
        '
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3_Z)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3_Y)
        Me.grpCamera3.Controls.Add(Me.btnCamera3RotChange)
        Me.grpCamera3.Controls.Add(Me.btnCamera3LocChange)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3_Fov)
        Me.grpCamera3.Controls.Add(Me.numTopGunCamera3_Fov)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val_Fov)
        Me.grpCamera3.Controls.Add(Me.numTopGunCamera3)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3_RotZ)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3_RotY)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val_RotX)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val_RotY)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val_RotZ)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3_RotX)
        Me.grpCamera3.Controls.Add(Me.txtTopGunCamera3)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val_X)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val_Y)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3Val_Z)
        Me.grpCamera3.Controls.Add(Me.lblTopGunCamera3_X)
        Me.grpCamera3.ForeColor = System.Drawing.Color.Black
        Me.grpCamera3.Location = New System.Drawing.Point(10, 163)
        Me.grpCamera3.Name = "grpCamera3"
        Me.grpCamera3.Size = New System.Drawing.Size(441, 138)
        Me.grpCamera3.TabIndex = 125
        Me.grpCamera3.TabStop = False
        Me.grpCamera3.Text = "Camera 3"
        '
        'lblTopGunCamera3_Z
        '
        Me.lblTopGunCamera3_Z.Location = New System.Drawing.Point(227, 47)
        Me.lblTopGunCamera3_Z.Name = "lblTopGunCamera3_Z"
        Me.lblTopGunCamera3_Z.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3_Z.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3_Z.TabIndex = 191
        Me.lblTopGunCamera3_Z.Text = "Location Z"
        '
        'lblTopGunCamera3_Y
        '
        Me.lblTopGunCamera3_Y.Location = New System.Drawing.Point(117, 47)
        Me.lblTopGunCamera3_Y.Name = "lblTopGunCamera3_Y"
        Me.lblTopGunCamera3_Y.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3_Y.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3_Y.TabIndex = 190
        Me.lblTopGunCamera3_Y.Text = "Location Y"
        '
        'btnCamera3RotChange
        '
        Me.btnCamera3RotChange.Location = New System.Drawing.Point(349, 72)
        Me.btnCamera3RotChange.Name = "btnCamera3RotChange"
        Me.btnCamera3RotChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera3RotChange.TabIndex = 189
        Me.btnCamera3RotChange.Text = "Change"
        Me.btnCamera3RotChange.UseVisualStyleBackColor = True
        '
        'btnCamera3LocChange
        '
        Me.btnCamera3LocChange.Location = New System.Drawing.Point(349, 43)
        Me.btnCamera3LocChange.Name = "btnCamera3LocChange"
        Me.btnCamera3LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera3LocChange.TabIndex = 188
        Me.btnCamera3LocChange.Text = "Change"
        Me.btnCamera3LocChange.UseVisualStyleBackColor = True
        '
        'lblTopGunCamera3_Fov
        '
        Me.lblTopGunCamera3_Fov.Location = New System.Drawing.Point(148, 21)
        Me.lblTopGunCamera3_Fov.Name = "lblTopGunCamera3_Fov"
        Me.lblTopGunCamera3_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3_Fov.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3_Fov.TabIndex = 130
        Me.lblTopGunCamera3_Fov.Text = "FOV"
        '
        'numTopGunCamera3_Fov
        '
        Me.numTopGunCamera3_Fov.Location = New System.Drawing.Point(220, 19)
        Me.numTopGunCamera3_Fov.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numTopGunCamera3_Fov.Name = "numTopGunCamera3_Fov"
        Me.numTopGunCamera3_Fov.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera3_Fov.TabIndex = 128
        Me.numTopGunCamera3_Fov.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numTopGunCamera3_Fov.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'lblTopGunCamera3Val_Fov
        '
        Me.lblTopGunCamera3Val_Fov.Location = New System.Drawing.Point(244, 21)
        Me.lblTopGunCamera3Val_Fov.Name = "lblTopGunCamera3Val_Fov"
        Me.lblTopGunCamera3Val_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3Val_Fov.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera3Val_Fov.TabIndex = 129
        Me.lblTopGunCamera3Val_Fov.Text = "0.0"
        '
        'numTopGunCamera3
        '
        Me.numTopGunCamera3.Enabled = False
        Me.numTopGunCamera3.Location = New System.Drawing.Point(76, 19)
        Me.numTopGunCamera3.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numTopGunCamera3.Name = "numTopGunCamera3"
        Me.numTopGunCamera3.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera3.TabIndex = 123
        Me.numTopGunCamera3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTopGunCamera3Val
        '
        Me.lblTopGunCamera3Val.Location = New System.Drawing.Point(100, 21)
        Me.lblTopGunCamera3Val.Name = "lblTopGunCamera3Val"
        Me.lblTopGunCamera3Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3Val.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera3Val.TabIndex = 124
        Me.lblTopGunCamera3Val.Text = "0"
        '
        'lblTopGunCamera3
        '
        Me.lblTopGunCamera3.Location = New System.Drawing.Point(4, 21)
        Me.lblTopGunCamera3.Name = "lblTopGunCamera3"
        Me.lblTopGunCamera3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3.TabIndex = 122
        Me.lblTopGunCamera3.Text = "Amount Val"
        '
        'lblTopGunCamera3_RotZ
        '
        Me.lblTopGunCamera3_RotZ.Location = New System.Drawing.Point(227, 76)
        Me.lblTopGunCamera3_RotZ.Name = "lblTopGunCamera3_RotZ"
        Me.lblTopGunCamera3_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3_RotZ.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3_RotZ.TabIndex = 121
        Me.lblTopGunCamera3_RotZ.Text = "Rotation Z"
        '
        'lblTopGunCamera3_RotY
        '
        Me.lblTopGunCamera3_RotY.Location = New System.Drawing.Point(117, 76)
        Me.lblTopGunCamera3_RotY.Name = "lblTopGunCamera3_RotY"
        Me.lblTopGunCamera3_RotY.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3_RotY.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3_RotY.TabIndex = 120
        Me.lblTopGunCamera3_RotY.Text = "Rotation Y"
        '
        'lblTopGunCamera3Val_RotX
        '
        Me.lblTopGunCamera3Val_RotX.Location = New System.Drawing.Point(76, 76)
        Me.lblTopGunCamera3Val_RotX.Name = "lblTopGunCamera3Val_RotX"
        Me.lblTopGunCamera3Val_RotX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera3Val_RotX.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera3Val_RotX.TabIndex = 115
        Me.lblTopGunCamera3Val_RotX.Text = "-000.00"
        '
        'lblTopGunCamera3Val_RotY
        '
        Me.lblTopGunCamera3Val_RotY.Location = New System.Drawing.Point(187, 76)
        Me.lblTopGunCamera3Val_RotY.Name = "lblTopGunCamera3Val_RotY"
        Me.lblTopGunCamera3Val_RotY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera3Val_RotY.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera3Val_RotY.TabIndex = 117
        Me.lblTopGunCamera3Val_RotY.Text = "-000.00"
        '
        'lblTopGunCamera3Val_RotZ
        '
        Me.lblTopGunCamera3Val_RotZ.Location = New System.Drawing.Point(299, 76)
        Me.lblTopGunCamera3Val_RotZ.Name = "lblTopGunCamera3Val_RotZ"
        Me.lblTopGunCamera3Val_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera3Val_RotZ.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera3Val_RotZ.TabIndex = 119
        Me.lblTopGunCamera3Val_RotZ.Text = "-000.00"
        '
        'lblTopGunCamera3_RotX
        '
        Me.lblTopGunCamera3_RotX.Location = New System.Drawing.Point(4, 76)
        Me.lblTopGunCamera3_RotX.Name = "lblTopGunCamera3_RotX"
        Me.lblTopGunCamera3_RotX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3_RotX.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3_RotX.TabIndex = 113
        Me.lblTopGunCamera3_RotX.Text = "Rotation X"
        '
        'txtTopGunCamera3
        '
        Me.txtTopGunCamera3.Location = New System.Drawing.Point(6, 99)
        Me.txtTopGunCamera3.Name = "txtTopGunCamera3"
        Me.txtTopGunCamera3.Size = New System.Drawing.Size(429, 20)
        Me.txtTopGunCamera3.TabIndex = 110
        '
        'lblTopGunCamera3Val_X
        '
        Me.lblTopGunCamera3Val_X.Location = New System.Drawing.Point(76, 46)
        Me.lblTopGunCamera3Val_X.Name = "lblTopGunCamera3Val_X"
        Me.lblTopGunCamera3Val_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera3Val_X.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera3Val_X.TabIndex = 105
        Me.lblTopGunCamera3Val_X.Text = "-000.00"
        '
        'lblTopGunCamera3Val_Y
        '
        Me.lblTopGunCamera3Val_Y.Location = New System.Drawing.Point(187, 46)
        Me.lblTopGunCamera3Val_Y.Name = "lblTopGunCamera3Val_Y"
        Me.lblTopGunCamera3Val_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera3Val_Y.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera3Val_Y.TabIndex = 107
        Me.lblTopGunCamera3Val_Y.Text = "-000.00"
        '
        'lblTopGunCamera3Val_Z
        '
        Me.lblTopGunCamera3Val_Z.Location = New System.Drawing.Point(299, 46)
        Me.lblTopGunCamera3Val_Z.Name = "lblTopGunCamera3Val_Z"
        Me.lblTopGunCamera3Val_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera3Val_Z.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera3Val_Z.TabIndex = 109
        Me.lblTopGunCamera3Val_Z.Text = "-000.00"
        '
        'lblTopGunCamera3_X
        '
        Me.lblTopGunCamera3_X.Location = New System.Drawing.Point(4, 46)
        Me.lblTopGunCamera3_X.Name = "lblTopGunCamera3_X"
        Me.lblTopGunCamera3_X.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera3_X.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera3_X.TabIndex = 103
        Me.lblTopGunCamera3_X.Text = "Location X"
        '
        'grpCamera2
        '
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2_Z)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2_Y)
        Me.grpCamera2.Controls.Add(Me.btnCamera2RotChange)
        Me.grpCamera2.Controls.Add(Me.btnCamera2LocChange)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2_Fov)
        Me.grpCamera2.Controls.Add(Me.numTopGunCamera2_Fov)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val_Fov)
        Me.grpCamera2.Controls.Add(Me.numTopGunCamera2)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2_RotZ)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2_RotY)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val_RotX)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val_RotY)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val_RotZ)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2_RotX)
        Me.grpCamera2.Controls.Add(Me.txtTopGunCamera2)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val_X)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val_Y)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2Val_Z)
        Me.grpCamera2.Controls.Add(Me.lblTopGunCamera2_X)
        Me.grpCamera2.ForeColor = System.Drawing.Color.Black
        Me.grpCamera2.Location = New System.Drawing.Point(463, 19)
        Me.grpCamera2.Name = "grpCamera2"
        Me.grpCamera2.Size = New System.Drawing.Size(441, 138)
        Me.grpCamera2.TabIndex = 125
        Me.grpCamera2.TabStop = False
        Me.grpCamera2.Text = "Camera 2"
        '
        'lblTopGunCamera2_Z
        '
        Me.lblTopGunCamera2_Z.Location = New System.Drawing.Point(227, 47)
        Me.lblTopGunCamera2_Z.Name = "lblTopGunCamera2_Z"
        Me.lblTopGunCamera2_Z.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2_Z.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2_Z.TabIndex = 191
        Me.lblTopGunCamera2_Z.Text = "Location Z"
        '
        'lblTopGunCamera2_Y
        '
        Me.lblTopGunCamera2_Y.Location = New System.Drawing.Point(117, 47)
        Me.lblTopGunCamera2_Y.Name = "lblTopGunCamera2_Y"
        Me.lblTopGunCamera2_Y.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2_Y.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2_Y.TabIndex = 190
        Me.lblTopGunCamera2_Y.Text = "Location Y"
        '
        'btnCamera2RotChange
        '
        Me.btnCamera2RotChange.Location = New System.Drawing.Point(349, 72)
        Me.btnCamera2RotChange.Name = "btnCamera2RotChange"
        Me.btnCamera2RotChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera2RotChange.TabIndex = 189
        Me.btnCamera2RotChange.Text = "Change"
        Me.btnCamera2RotChange.UseVisualStyleBackColor = True
        '
        'btnCamera2LocChange
        '
        Me.btnCamera2LocChange.Location = New System.Drawing.Point(349, 43)
        Me.btnCamera2LocChange.Name = "btnCamera2LocChange"
        Me.btnCamera2LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera2LocChange.TabIndex = 188
        Me.btnCamera2LocChange.Text = "Change"
        Me.btnCamera2LocChange.UseVisualStyleBackColor = True
        '
        'lblTopGunCamera2_Fov
        '
        Me.lblTopGunCamera2_Fov.Location = New System.Drawing.Point(148, 21)
        Me.lblTopGunCamera2_Fov.Name = "lblTopGunCamera2_Fov"
        Me.lblTopGunCamera2_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2_Fov.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2_Fov.TabIndex = 130
        Me.lblTopGunCamera2_Fov.Text = "FOV"
        '
        'numTopGunCamera2_Fov
        '
        Me.numTopGunCamera2_Fov.Location = New System.Drawing.Point(220, 19)
        Me.numTopGunCamera2_Fov.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numTopGunCamera2_Fov.Name = "numTopGunCamera2_Fov"
        Me.numTopGunCamera2_Fov.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera2_Fov.TabIndex = 128
        Me.numTopGunCamera2_Fov.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numTopGunCamera2_Fov.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'lblTopGunCamera2Val_Fov
        '
        Me.lblTopGunCamera2Val_Fov.Location = New System.Drawing.Point(244, 21)
        Me.lblTopGunCamera2Val_Fov.Name = "lblTopGunCamera2Val_Fov"
        Me.lblTopGunCamera2Val_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2Val_Fov.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera2Val_Fov.TabIndex = 129
        Me.lblTopGunCamera2Val_Fov.Text = "0.0"
        '
        'numTopGunCamera2
        '
        Me.numTopGunCamera2.Enabled = False
        Me.numTopGunCamera2.Location = New System.Drawing.Point(76, 19)
        Me.numTopGunCamera2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numTopGunCamera2.Name = "numTopGunCamera2"
        Me.numTopGunCamera2.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera2.TabIndex = 123
        Me.numTopGunCamera2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTopGunCamera2Val
        '
        Me.lblTopGunCamera2Val.Location = New System.Drawing.Point(100, 22)
        Me.lblTopGunCamera2Val.Name = "lblTopGunCamera2Val"
        Me.lblTopGunCamera2Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2Val.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera2Val.TabIndex = 124
        Me.lblTopGunCamera2Val.Text = "0"
        '
        'lblTopGunCamera2
        '
        Me.lblTopGunCamera2.Location = New System.Drawing.Point(3, 22)
        Me.lblTopGunCamera2.Name = "lblTopGunCamera2"
        Me.lblTopGunCamera2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2.TabIndex = 122
        Me.lblTopGunCamera2.Text = "Amount Val"
        '
        'lblTopGunCamera2_RotZ
        '
        Me.lblTopGunCamera2_RotZ.Location = New System.Drawing.Point(227, 76)
        Me.lblTopGunCamera2_RotZ.Name = "lblTopGunCamera2_RotZ"
        Me.lblTopGunCamera2_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2_RotZ.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2_RotZ.TabIndex = 121
        Me.lblTopGunCamera2_RotZ.Text = "Rotation Z"
        '
        'lblTopGunCamera2_RotY
        '
        Me.lblTopGunCamera2_RotY.Location = New System.Drawing.Point(117, 76)
        Me.lblTopGunCamera2_RotY.Name = "lblTopGunCamera2_RotY"
        Me.lblTopGunCamera2_RotY.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2_RotY.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2_RotY.TabIndex = 120
        Me.lblTopGunCamera2_RotY.Text = "Rotation Y"
        '
        'lblTopGunCamera2Val_RotX
        '
        Me.lblTopGunCamera2Val_RotX.Location = New System.Drawing.Point(76, 76)
        Me.lblTopGunCamera2Val_RotX.Name = "lblTopGunCamera2Val_RotX"
        Me.lblTopGunCamera2Val_RotX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera2Val_RotX.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera2Val_RotX.TabIndex = 115
        Me.lblTopGunCamera2Val_RotX.Text = "-000.00"
        '
        'lblTopGunCamera2Val_RotY
        '
        Me.lblTopGunCamera2Val_RotY.Location = New System.Drawing.Point(187, 76)
        Me.lblTopGunCamera2Val_RotY.Name = "lblTopGunCamera2Val_RotY"
        Me.lblTopGunCamera2Val_RotY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera2Val_RotY.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera2Val_RotY.TabIndex = 117
        Me.lblTopGunCamera2Val_RotY.Text = "-000.00"
        '
        'lblTopGunCamera2Val_RotZ
        '
        Me.lblTopGunCamera2Val_RotZ.Location = New System.Drawing.Point(299, 76)
        Me.lblTopGunCamera2Val_RotZ.Name = "lblTopGunCamera2Val_RotZ"
        Me.lblTopGunCamera2Val_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera2Val_RotZ.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera2Val_RotZ.TabIndex = 119
        Me.lblTopGunCamera2Val_RotZ.Text = "-000.00"
        '
        'lblTopGunCamera2_RotX
        '
        Me.lblTopGunCamera2_RotX.Location = New System.Drawing.Point(4, 76)
        Me.lblTopGunCamera2_RotX.Name = "lblTopGunCamera2_RotX"
        Me.lblTopGunCamera2_RotX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2_RotX.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2_RotX.TabIndex = 113
        Me.lblTopGunCamera2_RotX.Text = "Rotation X"
        '
        'txtTopGunCamera2
        '
        Me.txtTopGunCamera2.Location = New System.Drawing.Point(6, 99)
        Me.txtTopGunCamera2.Name = "txtTopGunCamera2"
        Me.txtTopGunCamera2.Size = New System.Drawing.Size(429, 20)
        Me.txtTopGunCamera2.TabIndex = 110
        '
        'lblTopGunCamera2Val_X
        '
        Me.lblTopGunCamera2Val_X.Location = New System.Drawing.Point(76, 47)
        Me.lblTopGunCamera2Val_X.Name = "lblTopGunCamera2Val_X"
        Me.lblTopGunCamera2Val_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera2Val_X.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera2Val_X.TabIndex = 105
        Me.lblTopGunCamera2Val_X.Text = "-000.00"
        '
        'lblTopGunCamera2Val_Y
        '
        Me.lblTopGunCamera2Val_Y.Location = New System.Drawing.Point(187, 47)
        Me.lblTopGunCamera2Val_Y.Name = "lblTopGunCamera2Val_Y"
        Me.lblTopGunCamera2Val_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera2Val_Y.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera2Val_Y.TabIndex = 107
        Me.lblTopGunCamera2Val_Y.Text = "-000.00"
        '
        'lblTopGunCamera2Val_Z
        '
        Me.lblTopGunCamera2Val_Z.Location = New System.Drawing.Point(299, 47)
        Me.lblTopGunCamera2Val_Z.Name = "lblTopGunCamera2Val_Z"
        Me.lblTopGunCamera2Val_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera2Val_Z.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera2Val_Z.TabIndex = 109
        Me.lblTopGunCamera2Val_Z.Text = "-000.00"
        '
        'lblTopGunCamera2_X
        '
        Me.lblTopGunCamera2_X.Location = New System.Drawing.Point(3, 47)
        Me.lblTopGunCamera2_X.Name = "lblTopGunCamera2_X"
        Me.lblTopGunCamera2_X.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera2_X.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera2_X.TabIndex = 103
        Me.lblTopGunCamera2_X.Text = "Location X"
        '
        'grpCamera1
        '
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1_Z)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1_Y)
        Me.grpCamera1.Controls.Add(Me.btnCamera1RotChange)
        Me.grpCamera1.Controls.Add(Me.btnCamera1LocChange)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1_Fov)
        Me.grpCamera1.Controls.Add(Me.numTopGunCamera1_Fov)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val_Fov)
        Me.grpCamera1.Controls.Add(Me.numTopGunCamera1)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1_RotZ)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1_RotY)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val_RotX)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val_RotY)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val_RotZ)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1_RotX)
        Me.grpCamera1.Controls.Add(Me.txtTopGunCamera1)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val_X)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val_Y)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1Val_Z)
        Me.grpCamera1.Controls.Add(Me.lblTopGunCamera1_X)
        Me.grpCamera1.ForeColor = System.Drawing.Color.Black
        Me.grpCamera1.Location = New System.Drawing.Point(10, 19)
        Me.grpCamera1.Name = "grpCamera1"
        Me.grpCamera1.Size = New System.Drawing.Size(441, 138)
        Me.grpCamera1.TabIndex = 111
        Me.grpCamera1.TabStop = False
        Me.grpCamera1.Text = "Camera 1"
        '
        'lblTopGunCamera1_Z
        '
        Me.lblTopGunCamera1_Z.Location = New System.Drawing.Point(227, 47)
        Me.lblTopGunCamera1_Z.Name = "lblTopGunCamera1_Z"
        Me.lblTopGunCamera1_Z.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1_Z.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1_Z.TabIndex = 190
        Me.lblTopGunCamera1_Z.Text = "Location Z"
        '
        'lblTopGunCamera1_Y
        '
        Me.lblTopGunCamera1_Y.Location = New System.Drawing.Point(117, 47)
        Me.lblTopGunCamera1_Y.Name = "lblTopGunCamera1_Y"
        Me.lblTopGunCamera1_Y.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1_Y.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1_Y.TabIndex = 189
        Me.lblTopGunCamera1_Y.Text = "Location Y"
        '
        'btnCamera1RotChange
        '
        Me.btnCamera1RotChange.Location = New System.Drawing.Point(349, 72)
        Me.btnCamera1RotChange.Name = "btnCamera1RotChange"
        Me.btnCamera1RotChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera1RotChange.TabIndex = 188
        Me.btnCamera1RotChange.Text = "Change"
        Me.btnCamera1RotChange.UseVisualStyleBackColor = True
        '
        'btnCamera1LocChange
        '
        Me.btnCamera1LocChange.Location = New System.Drawing.Point(349, 43)
        Me.btnCamera1LocChange.Name = "btnCamera1LocChange"
        Me.btnCamera1LocChange.Size = New System.Drawing.Size(23, 23)
        Me.btnCamera1LocChange.TabIndex = 187
        Me.btnCamera1LocChange.Text = "Change"
        Me.btnCamera1LocChange.UseVisualStyleBackColor = True
        '
        'lblTopGunCamera1_Fov
        '
        Me.lblTopGunCamera1_Fov.Location = New System.Drawing.Point(148, 22)
        Me.lblTopGunCamera1_Fov.Name = "lblTopGunCamera1_Fov"
        Me.lblTopGunCamera1_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1_Fov.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1_Fov.TabIndex = 127
        Me.lblTopGunCamera1_Fov.Text = "FOV"
        '
        'numTopGunCamera1_Fov
        '
        Me.numTopGunCamera1_Fov.Location = New System.Drawing.Point(220, 20)
        Me.numTopGunCamera1_Fov.Maximum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numTopGunCamera1_Fov.Name = "numTopGunCamera1_Fov"
        Me.numTopGunCamera1_Fov.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera1_Fov.TabIndex = 125
        Me.numTopGunCamera1_Fov.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numTopGunCamera1_Fov.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'lblTopGunCamera1Val_Fov
        '
        Me.lblTopGunCamera1Val_Fov.Location = New System.Drawing.Point(244, 22)
        Me.lblTopGunCamera1Val_Fov.Name = "lblTopGunCamera1Val_Fov"
        Me.lblTopGunCamera1Val_Fov.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1Val_Fov.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera1Val_Fov.TabIndex = 126
        Me.lblTopGunCamera1Val_Fov.Text = "0.0"
        '
        'numTopGunCamera1
        '
        Me.numTopGunCamera1.Enabled = False
        Me.numTopGunCamera1.Location = New System.Drawing.Point(76, 20)
        Me.numTopGunCamera1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numTopGunCamera1.Name = "numTopGunCamera1"
        Me.numTopGunCamera1.Size = New System.Drawing.Size(18, 20)
        Me.numTopGunCamera1.TabIndex = 123
        Me.numTopGunCamera1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTopGunCamera1Val
        '
        Me.lblTopGunCamera1Val.Location = New System.Drawing.Point(100, 22)
        Me.lblTopGunCamera1Val.Name = "lblTopGunCamera1Val"
        Me.lblTopGunCamera1Val.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1Val.Size = New System.Drawing.Size(40, 13)
        Me.lblTopGunCamera1Val.TabIndex = 124
        Me.lblTopGunCamera1Val.Text = "0"
        '
        'lblTopGunCamera1
        '
        Me.lblTopGunCamera1.Location = New System.Drawing.Point(4, 22)
        Me.lblTopGunCamera1.Name = "lblTopGunCamera1"
        Me.lblTopGunCamera1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1.TabIndex = 122
        Me.lblTopGunCamera1.Text = "Amount Val"
        '
        'lblTopGunCamera1_RotZ
        '
        Me.lblTopGunCamera1_RotZ.Location = New System.Drawing.Point(227, 76)
        Me.lblTopGunCamera1_RotZ.Name = "lblTopGunCamera1_RotZ"
        Me.lblTopGunCamera1_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1_RotZ.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1_RotZ.TabIndex = 121
        Me.lblTopGunCamera1_RotZ.Text = "Rotation Z"
        '
        'lblTopGunCamera1_RotY
        '
        Me.lblTopGunCamera1_RotY.Location = New System.Drawing.Point(117, 76)
        Me.lblTopGunCamera1_RotY.Name = "lblTopGunCamera1_RotY"
        Me.lblTopGunCamera1_RotY.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1_RotY.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1_RotY.TabIndex = 120
        Me.lblTopGunCamera1_RotY.Text = "Rotation Y"
        '
        'lblTopGunCamera1Val_RotX
        '
        Me.lblTopGunCamera1Val_RotX.Location = New System.Drawing.Point(76, 76)
        Me.lblTopGunCamera1Val_RotX.Name = "lblTopGunCamera1Val_RotX"
        Me.lblTopGunCamera1Val_RotX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera1Val_RotX.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera1Val_RotX.TabIndex = 115
        Me.lblTopGunCamera1Val_RotX.Text = "-000.00"
        '
        'lblTopGunCamera1Val_RotY
        '
        Me.lblTopGunCamera1Val_RotY.Location = New System.Drawing.Point(187, 76)
        Me.lblTopGunCamera1Val_RotY.Name = "lblTopGunCamera1Val_RotY"
        Me.lblTopGunCamera1Val_RotY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera1Val_RotY.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera1Val_RotY.TabIndex = 117
        Me.lblTopGunCamera1Val_RotY.Text = "-000.00"
        '
        'lblTopGunCamera1Val_RotZ
        '
        Me.lblTopGunCamera1Val_RotZ.Location = New System.Drawing.Point(299, 76)
        Me.lblTopGunCamera1Val_RotZ.Name = "lblTopGunCamera1Val_RotZ"
        Me.lblTopGunCamera1Val_RotZ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera1Val_RotZ.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera1Val_RotZ.TabIndex = 119
        Me.lblTopGunCamera1Val_RotZ.Text = "-000.00"
        '
        'lblTopGunCamera1_RotX
        '
        Me.lblTopGunCamera1_RotX.Location = New System.Drawing.Point(4, 76)
        Me.lblTopGunCamera1_RotX.Name = "lblTopGunCamera1_RotX"
        Me.lblTopGunCamera1_RotX.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1_RotX.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1_RotX.TabIndex = 113
        Me.lblTopGunCamera1_RotX.Text = "Rotation X"
        '
        'txtTopGunCamera1
        '
        Me.txtTopGunCamera1.Location = New System.Drawing.Point(6, 99)
        Me.txtTopGunCamera1.Name = "txtTopGunCamera1"
        Me.txtTopGunCamera1.Size = New System.Drawing.Size(429, 20)
        Me.txtTopGunCamera1.TabIndex = 110
        '
        'lblTopGunCamera1Val_X
        '
        Me.lblTopGunCamera1Val_X.Location = New System.Drawing.Point(76, 47)
        Me.lblTopGunCamera1Val_X.Name = "lblTopGunCamera1Val_X"
        Me.lblTopGunCamera1Val_X.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera1Val_X.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera1Val_X.TabIndex = 105
        Me.lblTopGunCamera1Val_X.Text = "-000.00"
        '
        'lblTopGunCamera1Val_Y
        '
        Me.lblTopGunCamera1Val_Y.Location = New System.Drawing.Point(187, 47)
        Me.lblTopGunCamera1Val_Y.Name = "lblTopGunCamera1Val_Y"
        Me.lblTopGunCamera1Val_Y.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera1Val_Y.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera1Val_Y.TabIndex = 107
        Me.lblTopGunCamera1Val_Y.Text = "-000.00"
        '
        'lblTopGunCamera1Val_Z
        '
        Me.lblTopGunCamera1Val_Z.Location = New System.Drawing.Point(299, 47)
        Me.lblTopGunCamera1Val_Z.Name = "lblTopGunCamera1Val_Z"
        Me.lblTopGunCamera1Val_Z.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopGunCamera1Val_Z.Size = New System.Drawing.Size(44, 13)
        Me.lblTopGunCamera1Val_Z.TabIndex = 109
        Me.lblTopGunCamera1Val_Z.Text = "-000.00"
        '
        'lblTopGunCamera1_X
        '
        Me.lblTopGunCamera1_X.Location = New System.Drawing.Point(4, 47)
        Me.lblTopGunCamera1_X.Name = "lblTopGunCamera1_X"
        Me.lblTopGunCamera1_X.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblTopGunCamera1_X.Size = New System.Drawing.Size(66, 14)
        Me.lblTopGunCamera1_X.TabIndex = 103
        Me.lblTopGunCamera1_X.Text = "Location X"
        '
        'cntView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpTopGunView)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntView"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpTopGunView.ResumeLayout(False)
        Me.grpCamera4.ResumeLayout(False)
        Me.grpCamera4.PerformLayout()
        CType(Me.numTopGunCamera4_Fov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTopGunCamera4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCamera3.ResumeLayout(False)
        Me.grpCamera3.PerformLayout()
        CType(Me.numTopGunCamera3_Fov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTopGunCamera3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCamera2.ResumeLayout(False)
        Me.grpCamera2.PerformLayout()
        CType(Me.numTopGunCamera2_Fov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTopGunCamera2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCamera1.ResumeLayout(False)
        Me.grpCamera1.PerformLayout()
        CType(Me.numTopGunCamera1_Fov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTopGunCamera1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpTopGunView As System.Windows.Forms.GroupBox
    Friend WithEvents grpCamera4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTopGunCamera4_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera4_Fov As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera4Val_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera4Val As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4 As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4Val_RotX As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4Val_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4Val_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4_RotX As System.Windows.Forms.Label
    Friend WithEvents txtTopGunCamera4 As System.Windows.Forms.TextBox
    Friend WithEvents lblTopGunCamera4Val_X As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4Val_Y As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4Val_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4_X As System.Windows.Forms.Label
    Friend WithEvents grpCamera3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTopGunCamera3_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera3_Fov As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera3Val_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera3Val As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3 As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3Val_RotX As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3Val_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3Val_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3_RotX As System.Windows.Forms.Label
    Friend WithEvents txtTopGunCamera3 As System.Windows.Forms.TextBox
    Friend WithEvents lblTopGunCamera3Val_X As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3Val_Y As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3Val_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3_X As System.Windows.Forms.Label
    Friend WithEvents grpCamera2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTopGunCamera2_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera2_Fov As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera2Val_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera2Val As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2 As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2Val_RotX As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2Val_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2Val_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2_RotX As System.Windows.Forms.Label
    Friend WithEvents txtTopGunCamera2 As System.Windows.Forms.TextBox
    Friend WithEvents lblTopGunCamera2Val_X As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2Val_Y As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2Val_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2_X As System.Windows.Forms.Label
    Friend WithEvents grpCamera1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTopGunCamera1_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera1_Fov As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera1Val_Fov As System.Windows.Forms.Label
    Friend WithEvents numTopGunCamera1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTopGunCamera1Val As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1 As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1Val_RotX As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1Val_RotY As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1Val_RotZ As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1_RotX As System.Windows.Forms.Label
    Friend WithEvents txtTopGunCamera1 As System.Windows.Forms.TextBox
    Friend WithEvents lblTopGunCamera1Val_X As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1Val_Y As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1Val_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera1_X As System.Windows.Forms.Label
    Friend WithEvents btnCamera4LocChange As System.Windows.Forms.Button
    Friend WithEvents btnCamera3LocChange As System.Windows.Forms.Button
    Friend WithEvents btnCamera2LocChange As System.Windows.Forms.Button
    Friend WithEvents btnCamera1LocChange As System.Windows.Forms.Button
    Friend WithEvents btnCamera4RotChange As System.Windows.Forms.Button
    Friend WithEvents btnCamera3RotChange As System.Windows.Forms.Button
    Friend WithEvents btnCamera2RotChange As System.Windows.Forms.Button
    Friend WithEvents lblTopGunCamera1_Y As System.Windows.Forms.Label
    Friend WithEvents btnCamera1RotChange As System.Windows.Forms.Button
    Friend WithEvents lblTopGunCamera1_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera4_Y As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera3_Y As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2_Z As System.Windows.Forms.Label
    Friend WithEvents lblTopGunCamera2_Y As System.Windows.Forms.Label

End Class
