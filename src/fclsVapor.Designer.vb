<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fclsVapor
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
        Me.lblStartZ_Pos = New System.Windows.Forms.Label()
        Me.lblStartY_Pos = New System.Windows.Forms.Label()
        Me.lblStartX_Pos = New System.Windows.Forms.Label()
        Me.lblStartZ_Neg = New System.Windows.Forms.Label()
        Me.lblStartY_Neg = New System.Windows.Forms.Label()
        Me.lblStartX_Neg = New System.Windows.Forms.Label()
        Me.btnStartFlipUpDown = New System.Windows.Forms.Button()
        Me.btnStartFlipFwdAft = New System.Windows.Forms.Button()
        Me.btnStartFlipLeftRight = New System.Windows.Forms.Button()
        Me.lblStartZ_0 = New System.Windows.Forms.Label()
        Me.lblStartZ = New System.Windows.Forms.Label()
        Me.lblStartUp = New System.Windows.Forms.Label()
        Me.lblStartDown = New System.Windows.Forms.Label()
        Me.lblStartY_0 = New System.Windows.Forms.Label()
        Me.lblStartY = New System.Windows.Forms.Label()
        Me.lblStartLeft = New System.Windows.Forms.Label()
        Me.lblStartRight = New System.Windows.Forms.Label()
        Me.lblStartX_0 = New System.Windows.Forms.Label()
        Me.lblStartX = New System.Windows.Forms.Label()
        Me.lblStartAft = New System.Windows.Forms.Label()
        Me.lblStartForward = New System.Windows.Forms.Label()
        Me.lblStartZVal = New System.Windows.Forms.Label()
        Me.trbStartZ = New System.Windows.Forms.TrackBar()
        Me.lblStartYVal = New System.Windows.Forms.Label()
        Me.trbStartY = New System.Windows.Forms.TrackBar()
        Me.lblStartXVal = New System.Windows.Forms.Label()
        Me.trbStartX = New System.Windows.Forms.TrackBar()
        Me.grpStartScale = New System.Windows.Forms.GroupBox()
        Me.btnStartXs = New System.Windows.Forms.Button()
        Me.btnStartLarge = New System.Windows.Forms.Button()
        Me.btnStartSmall = New System.Windows.Forms.Button()
        Me.btnStartMedium = New System.Windows.Forms.Button()
        Me.lblEndZ_Pos = New System.Windows.Forms.Label()
        Me.lblEndY_Pos = New System.Windows.Forms.Label()
        Me.lblEndX_Pos = New System.Windows.Forms.Label()
        Me.lblEndZ_Neg = New System.Windows.Forms.Label()
        Me.lblEndY_Neg = New System.Windows.Forms.Label()
        Me.lblEndX_Neg = New System.Windows.Forms.Label()
        Me.btnEndFlipUpDown = New System.Windows.Forms.Button()
        Me.btnEndFlipFwdAft = New System.Windows.Forms.Button()
        Me.btnEndFlipLeftRight = New System.Windows.Forms.Button()
        Me.lblEndZ_0 = New System.Windows.Forms.Label()
        Me.lblEndZ = New System.Windows.Forms.Label()
        Me.lblEndUp = New System.Windows.Forms.Label()
        Me.lblEndDown = New System.Windows.Forms.Label()
        Me.lblEndY_0 = New System.Windows.Forms.Label()
        Me.lblEndY = New System.Windows.Forms.Label()
        Me.lblEndLeft = New System.Windows.Forms.Label()
        Me.lblEndRight = New System.Windows.Forms.Label()
        Me.lblEndX_0 = New System.Windows.Forms.Label()
        Me.lblEndX = New System.Windows.Forms.Label()
        Me.lblEndAft = New System.Windows.Forms.Label()
        Me.lblEndForward = New System.Windows.Forms.Label()
        Me.lblEndZVal = New System.Windows.Forms.Label()
        Me.trbEndZ = New System.Windows.Forms.TrackBar()
        Me.lblEndYVal = New System.Windows.Forms.Label()
        Me.trbEndY = New System.Windows.Forms.TrackBar()
        Me.lblEndXVal = New System.Windows.Forms.Label()
        Me.trbEndX = New System.Windows.Forms.TrackBar()
        Me.grpStart = New System.Windows.Forms.GroupBox()
        Me.grpEnd = New System.Windows.Forms.GroupBox()
        Me.grpEndScale = New System.Windows.Forms.GroupBox()
        Me.btnEndXs = New System.Windows.Forms.Button()
        Me.btnEndLarge = New System.Windows.Forms.Button()
        Me.btnEndSmall = New System.Windows.Forms.Button()
        Me.btnEndMedium = New System.Windows.Forms.Button()
        Me.lblVaporNumber = New System.Windows.Forms.Label()
        Me.numVaporNumber = New System.Windows.Forms.NumericUpDown()
        Me.lblInit = New System.Windows.Forms.Label()
        Me.lblGrowth = New System.Windows.Forms.Label()
        Me.lblRandPos = New System.Windows.Forms.Label()
        Me.lblLevel = New System.Windows.Forms.Label()
        Me.lblPsid = New System.Windows.Forms.Label()
        Me.lblInitVal = New System.Windows.Forms.Label()
        Me.lblGrowthVal = New System.Windows.Forms.Label()
        Me.lblRandPosVal = New System.Windows.Forms.Label()
        Me.lblLevelVal = New System.Windows.Forms.Label()
        Me.lblPsidVal = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.lblT1Val = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblA1val = New System.Windows.Forms.Label()
        Me.lblA1 = New System.Windows.Forms.Label()
        Me.lblA2Val = New System.Windows.Forms.Label()
        Me.lblA2 = New System.Windows.Forms.Label()
        Me.lblT2Val = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.lblA3Val = New System.Windows.Forms.Label()
        Me.lblA3 = New System.Windows.Forms.Label()
        Me.lblT3Val = New System.Windows.Forms.Label()
        Me.lblT3 = New System.Windows.Forms.Label()
        Me.lblA4Val = New System.Windows.Forms.Label()
        Me.lblA4 = New System.Windows.Forms.Label()
        Me.lblT4Val = New System.Windows.Forms.Label()
        Me.lblT4 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.trbInit = New System.Windows.Forms.TrackBar()
        Me.grpOther = New System.Windows.Forms.GroupBox()
        Me.numPsid = New System.Windows.Forms.NumericUpDown()
        Me.numLevel = New System.Windows.Forms.NumericUpDown()
        Me.trbRandPos = New System.Windows.Forms.TrackBar()
        Me.trbGrowth = New System.Windows.Forms.TrackBar()
        Me.grpTandA = New System.Windows.Forms.GroupBox()
        Me.trbA4 = New System.Windows.Forms.TrackBar()
        Me.trbT4 = New System.Windows.Forms.TrackBar()
        Me.trbA3 = New System.Windows.Forms.TrackBar()
        Me.trbT3 = New System.Windows.Forms.TrackBar()
        Me.trbA2 = New System.Windows.Forms.TrackBar()
        Me.trbT2 = New System.Windows.Forms.TrackBar()
        Me.trbA1 = New System.Windows.Forms.TrackBar()
        Me.trbT1 = New System.Windows.Forms.TrackBar()
        CType(Me.trbStartZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbStartY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbStartX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStartScale.SuspendLayout()
        CType(Me.trbEndZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbEndY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbEndX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpStart.SuspendLayout()
        Me.grpEnd.SuspendLayout()
        Me.grpEndScale.SuspendLayout()
        CType(Me.numVaporNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbInit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpOther.SuspendLayout()
        CType(Me.numPsid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbRandPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbGrowth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTandA.SuspendLayout()
        CType(Me.trbA4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbT4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbT1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStartZ_Pos
        '
        Me.lblStartZ_Pos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartZ_Pos.Location = New System.Drawing.Point(583, 240)
        Me.lblStartZ_Pos.Name = "lblStartZ_Pos"
        Me.lblStartZ_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblStartZ_Pos.Size = New System.Drawing.Size(70, 16)
        Me.lblStartZ_Pos.TabIndex = 60
        Me.lblStartZ_Pos.Text = "0"
        '
        'lblStartY_Pos
        '
        Me.lblStartY_Pos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartY_Pos.Location = New System.Drawing.Point(583, 150)
        Me.lblStartY_Pos.Name = "lblStartY_Pos"
        Me.lblStartY_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblStartY_Pos.Size = New System.Drawing.Size(70, 16)
        Me.lblStartY_Pos.TabIndex = 59
        Me.lblStartY_Pos.Text = "0"
        '
        'lblStartX_Pos
        '
        Me.lblStartX_Pos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartX_Pos.Location = New System.Drawing.Point(583, 66)
        Me.lblStartX_Pos.Name = "lblStartX_Pos"
        Me.lblStartX_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblStartX_Pos.Size = New System.Drawing.Size(70, 16)
        Me.lblStartX_Pos.TabIndex = 58
        Me.lblStartX_Pos.Text = "0"
        '
        'lblStartZ_Neg
        '
        Me.lblStartZ_Neg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartZ_Neg.Location = New System.Drawing.Point(81, 240)
        Me.lblStartZ_Neg.Name = "lblStartZ_Neg"
        Me.lblStartZ_Neg.Size = New System.Drawing.Size(70, 16)
        Me.lblStartZ_Neg.TabIndex = 57
        Me.lblStartZ_Neg.Text = "0"
        '
        'lblStartY_Neg
        '
        Me.lblStartY_Neg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartY_Neg.Location = New System.Drawing.Point(81, 150)
        Me.lblStartY_Neg.Name = "lblStartY_Neg"
        Me.lblStartY_Neg.Size = New System.Drawing.Size(70, 16)
        Me.lblStartY_Neg.TabIndex = 56
        Me.lblStartY_Neg.Text = "0"
        '
        'lblStartX_Neg
        '
        Me.lblStartX_Neg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartX_Neg.Location = New System.Drawing.Point(81, 66)
        Me.lblStartX_Neg.Name = "lblStartX_Neg"
        Me.lblStartX_Neg.Size = New System.Drawing.Size(70, 16)
        Me.lblStartX_Neg.TabIndex = 55
        Me.lblStartX_Neg.Text = "0"
        '
        'btnStartFlipUpDown
        '
        Me.btnStartFlipUpDown.Location = New System.Drawing.Point(659, 234)
        Me.btnStartFlipUpDown.Name = "btnStartFlipUpDown"
        Me.btnStartFlipUpDown.Size = New System.Drawing.Size(50, 23)
        Me.btnStartFlipUpDown.TabIndex = 54
        Me.btnStartFlipUpDown.Text = "flip"
        Me.btnStartFlipUpDown.UseVisualStyleBackColor = True
        '
        'btnStartFlipFwdAft
        '
        Me.btnStartFlipFwdAft.Location = New System.Drawing.Point(659, 60)
        Me.btnStartFlipFwdAft.Name = "btnStartFlipFwdAft"
        Me.btnStartFlipFwdAft.Size = New System.Drawing.Size(50, 23)
        Me.btnStartFlipFwdAft.TabIndex = 53
        Me.btnStartFlipFwdAft.Text = "flip"
        Me.btnStartFlipFwdAft.UseVisualStyleBackColor = True
        '
        'btnStartFlipLeftRight
        '
        Me.btnStartFlipLeftRight.Location = New System.Drawing.Point(659, 146)
        Me.btnStartFlipLeftRight.Name = "btnStartFlipLeftRight"
        Me.btnStartFlipLeftRight.Size = New System.Drawing.Size(50, 23)
        Me.btnStartFlipLeftRight.TabIndex = 52
        Me.btnStartFlipLeftRight.Text = "flip"
        Me.btnStartFlipLeftRight.UseVisualStyleBackColor = True
        '
        'lblStartZ_0
        '
        Me.lblStartZ_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartZ_0.Location = New System.Drawing.Point(360, 240)
        Me.lblStartZ_0.Name = "lblStartZ_0"
        Me.lblStartZ_0.Size = New System.Drawing.Size(16, 16)
        Me.lblStartZ_0.TabIndex = 51
        Me.lblStartZ_0.Text = "0"
        '
        'lblStartZ
        '
        Me.lblStartZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartZ.Location = New System.Drawing.Point(5, 207)
        Me.lblStartZ.Name = "lblStartZ"
        Me.lblStartZ.Size = New System.Drawing.Size(67, 16)
        Me.lblStartZ.TabIndex = 50
        Me.lblStartZ.Text = "Start Z"
        '
        'lblStartUp
        '
        Me.lblStartUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartUp.Location = New System.Drawing.Point(87, 188)
        Me.lblStartUp.Name = "lblStartUp"
        Me.lblStartUp.Size = New System.Drawing.Size(41, 16)
        Me.lblStartUp.TabIndex = 49
        Me.lblStartUp.Text = "Up"
        '
        'lblStartDown
        '
        Me.lblStartDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartDown.Location = New System.Drawing.Point(592, 188)
        Me.lblStartDown.Name = "lblStartDown"
        Me.lblStartDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblStartDown.Size = New System.Drawing.Size(63, 16)
        Me.lblStartDown.TabIndex = 48
        Me.lblStartDown.Text = "Down"
        '
        'lblStartY_0
        '
        Me.lblStartY_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartY_0.Location = New System.Drawing.Point(360, 150)
        Me.lblStartY_0.Name = "lblStartY_0"
        Me.lblStartY_0.Size = New System.Drawing.Size(16, 16)
        Me.lblStartY_0.TabIndex = 47
        Me.lblStartY_0.Text = "0"
        '
        'lblStartY
        '
        Me.lblStartY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartY.Location = New System.Drawing.Point(5, 117)
        Me.lblStartY.Name = "lblStartY"
        Me.lblStartY.Size = New System.Drawing.Size(67, 16)
        Me.lblStartY.TabIndex = 46
        Me.lblStartY.Text = "Start Y"
        '
        'lblStartLeft
        '
        Me.lblStartLeft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartLeft.Location = New System.Drawing.Point(87, 101)
        Me.lblStartLeft.Name = "lblStartLeft"
        Me.lblStartLeft.Size = New System.Drawing.Size(50, 16)
        Me.lblStartLeft.TabIndex = 45
        Me.lblStartLeft.Text = "Left"
        '
        'lblStartRight
        '
        Me.lblStartRight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartRight.Location = New System.Drawing.Point(598, 101)
        Me.lblStartRight.Name = "lblStartRight"
        Me.lblStartRight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblStartRight.Size = New System.Drawing.Size(57, 16)
        Me.lblStartRight.TabIndex = 44
        Me.lblStartRight.Text = "Right"
        '
        'lblStartX_0
        '
        Me.lblStartX_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartX_0.Location = New System.Drawing.Point(360, 66)
        Me.lblStartX_0.Name = "lblStartX_0"
        Me.lblStartX_0.Size = New System.Drawing.Size(16, 16)
        Me.lblStartX_0.TabIndex = 43
        Me.lblStartX_0.Text = "0"
        '
        'lblStartX
        '
        Me.lblStartX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartX.Location = New System.Drawing.Point(5, 33)
        Me.lblStartX.Name = "lblStartX"
        Me.lblStartX.Size = New System.Drawing.Size(67, 16)
        Me.lblStartX.TabIndex = 42
        Me.lblStartX.Text = "Start X"
        '
        'lblStartAft
        '
        Me.lblStartAft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartAft.Location = New System.Drawing.Point(87, 14)
        Me.lblStartAft.Name = "lblStartAft"
        Me.lblStartAft.Size = New System.Drawing.Size(41, 16)
        Me.lblStartAft.TabIndex = 41
        Me.lblStartAft.Text = "Aft"
        '
        'lblStartForward
        '
        Me.lblStartForward.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartForward.Location = New System.Drawing.Point(575, 14)
        Me.lblStartForward.Name = "lblStartForward"
        Me.lblStartForward.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblStartForward.Size = New System.Drawing.Size(80, 16)
        Me.lblStartForward.TabIndex = 40
        Me.lblStartForward.Text = "Forward"
        '
        'lblStartZVal
        '
        Me.lblStartZVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartZVal.Location = New System.Drawing.Point(661, 207)
        Me.lblStartZVal.Name = "lblStartZVal"
        Me.lblStartZVal.Size = New System.Drawing.Size(73, 16)
        Me.lblStartZVal.TabIndex = 39
        Me.lblStartZVal.Text = "0.00"
        '
        'trbStartZ
        '
        Me.trbStartZ.AutoSize = False
        Me.trbStartZ.LargeChange = 1
        Me.trbStartZ.Location = New System.Drawing.Point(78, 207)
        Me.trbStartZ.Maximum = 20000
        Me.trbStartZ.Minimum = -20000
        Me.trbStartZ.Name = "trbStartZ"
        Me.trbStartZ.Size = New System.Drawing.Size(577, 30)
        Me.trbStartZ.TabIndex = 38
        Me.trbStartZ.TickFrequency = 1000
        '
        'lblStartYVal
        '
        Me.lblStartYVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartYVal.Location = New System.Drawing.Point(661, 117)
        Me.lblStartYVal.Name = "lblStartYVal"
        Me.lblStartYVal.Size = New System.Drawing.Size(73, 16)
        Me.lblStartYVal.TabIndex = 37
        Me.lblStartYVal.Text = "0.00"
        '
        'trbStartY
        '
        Me.trbStartY.AutoSize = False
        Me.trbStartY.LargeChange = 1
        Me.trbStartY.Location = New System.Drawing.Point(78, 120)
        Me.trbStartY.Maximum = 20000
        Me.trbStartY.Minimum = -20000
        Me.trbStartY.Name = "trbStartY"
        Me.trbStartY.Size = New System.Drawing.Size(577, 30)
        Me.trbStartY.TabIndex = 35
        Me.trbStartY.TickFrequency = 1000
        '
        'lblStartXVal
        '
        Me.lblStartXVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartXVal.Location = New System.Drawing.Point(661, 33)
        Me.lblStartXVal.Name = "lblStartXVal"
        Me.lblStartXVal.Size = New System.Drawing.Size(73, 16)
        Me.lblStartXVal.TabIndex = 36
        Me.lblStartXVal.Text = "0.00"
        '
        'trbStartX
        '
        Me.trbStartX.AutoSize = False
        Me.trbStartX.LargeChange = 1
        Me.trbStartX.Location = New System.Drawing.Point(78, 33)
        Me.trbStartX.Maximum = 20000
        Me.trbStartX.Minimum = -20000
        Me.trbStartX.Name = "trbStartX"
        Me.trbStartX.Size = New System.Drawing.Size(577, 30)
        Me.trbStartX.TabIndex = 34
        Me.trbStartX.TickFrequency = 1000
        '
        'grpStartScale
        '
        Me.grpStartScale.Controls.Add(Me.btnStartXs)
        Me.grpStartScale.Controls.Add(Me.btnStartLarge)
        Me.grpStartScale.Controls.Add(Me.btnStartSmall)
        Me.grpStartScale.Controls.Add(Me.btnStartMedium)
        Me.grpStartScale.ForeColor = System.Drawing.Color.Black
        Me.grpStartScale.Location = New System.Drawing.Point(227, 254)
        Me.grpStartScale.Name = "grpStartScale"
        Me.grpStartScale.Size = New System.Drawing.Size(278, 48)
        Me.grpStartScale.TabIndex = 61
        Me.grpStartScale.TabStop = False
        Me.grpStartScale.Text = "Start scale size"
        '
        'btnStartXs
        '
        Me.btnStartXs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartXs.Location = New System.Drawing.Point(6, 19)
        Me.btnStartXs.Name = "btnStartXs"
        Me.btnStartXs.Size = New System.Drawing.Size(60, 22)
        Me.btnStartXs.TabIndex = 28
        Me.btnStartXs.Text = "X-Small"
        Me.btnStartXs.UseVisualStyleBackColor = True
        '
        'btnStartLarge
        '
        Me.btnStartLarge.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartLarge.Location = New System.Drawing.Point(207, 19)
        Me.btnStartLarge.Name = "btnStartLarge"
        Me.btnStartLarge.Size = New System.Drawing.Size(60, 22)
        Me.btnStartLarge.TabIndex = 26
        Me.btnStartLarge.Text = "Large"
        Me.btnStartLarge.UseVisualStyleBackColor = True
        '
        'btnStartSmall
        '
        Me.btnStartSmall.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartSmall.Location = New System.Drawing.Point(72, 19)
        Me.btnStartSmall.Name = "btnStartSmall"
        Me.btnStartSmall.Size = New System.Drawing.Size(60, 22)
        Me.btnStartSmall.TabIndex = 25
        Me.btnStartSmall.Text = "Small"
        Me.btnStartSmall.UseVisualStyleBackColor = True
        '
        'btnStartMedium
        '
        Me.btnStartMedium.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartMedium.Location = New System.Drawing.Point(141, 19)
        Me.btnStartMedium.Name = "btnStartMedium"
        Me.btnStartMedium.Size = New System.Drawing.Size(60, 22)
        Me.btnStartMedium.TabIndex = 27
        Me.btnStartMedium.Text = "Medium"
        Me.btnStartMedium.UseVisualStyleBackColor = True
        '
        'lblEndZ_Pos
        '
        Me.lblEndZ_Pos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndZ_Pos.Location = New System.Drawing.Point(583, 242)
        Me.lblEndZ_Pos.Name = "lblEndZ_Pos"
        Me.lblEndZ_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEndZ_Pos.Size = New System.Drawing.Size(70, 16)
        Me.lblEndZ_Pos.TabIndex = 88
        Me.lblEndZ_Pos.Text = "0"
        '
        'lblEndY_Pos
        '
        Me.lblEndY_Pos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndY_Pos.Location = New System.Drawing.Point(583, 152)
        Me.lblEndY_Pos.Name = "lblEndY_Pos"
        Me.lblEndY_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEndY_Pos.Size = New System.Drawing.Size(70, 16)
        Me.lblEndY_Pos.TabIndex = 87
        Me.lblEndY_Pos.Text = "0"
        '
        'lblEndX_Pos
        '
        Me.lblEndX_Pos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndX_Pos.Location = New System.Drawing.Point(583, 68)
        Me.lblEndX_Pos.Name = "lblEndX_Pos"
        Me.lblEndX_Pos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEndX_Pos.Size = New System.Drawing.Size(70, 16)
        Me.lblEndX_Pos.TabIndex = 86
        Me.lblEndX_Pos.Text = "0"
        '
        'lblEndZ_Neg
        '
        Me.lblEndZ_Neg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndZ_Neg.Location = New System.Drawing.Point(81, 242)
        Me.lblEndZ_Neg.Name = "lblEndZ_Neg"
        Me.lblEndZ_Neg.Size = New System.Drawing.Size(70, 16)
        Me.lblEndZ_Neg.TabIndex = 85
        Me.lblEndZ_Neg.Text = "0"
        '
        'lblEndY_Neg
        '
        Me.lblEndY_Neg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndY_Neg.Location = New System.Drawing.Point(81, 152)
        Me.lblEndY_Neg.Name = "lblEndY_Neg"
        Me.lblEndY_Neg.Size = New System.Drawing.Size(70, 16)
        Me.lblEndY_Neg.TabIndex = 84
        Me.lblEndY_Neg.Text = "0"
        '
        'lblEndX_Neg
        '
        Me.lblEndX_Neg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndX_Neg.Location = New System.Drawing.Point(81, 68)
        Me.lblEndX_Neg.Name = "lblEndX_Neg"
        Me.lblEndX_Neg.Size = New System.Drawing.Size(70, 16)
        Me.lblEndX_Neg.TabIndex = 83
        Me.lblEndX_Neg.Text = "0"
        '
        'btnEndFlipUpDown
        '
        Me.btnEndFlipUpDown.Location = New System.Drawing.Point(659, 236)
        Me.btnEndFlipUpDown.Name = "btnEndFlipUpDown"
        Me.btnEndFlipUpDown.Size = New System.Drawing.Size(50, 23)
        Me.btnEndFlipUpDown.TabIndex = 82
        Me.btnEndFlipUpDown.Text = "flip"
        Me.btnEndFlipUpDown.UseVisualStyleBackColor = True
        '
        'btnEndFlipFwdAft
        '
        Me.btnEndFlipFwdAft.Location = New System.Drawing.Point(659, 62)
        Me.btnEndFlipFwdAft.Name = "btnEndFlipFwdAft"
        Me.btnEndFlipFwdAft.Size = New System.Drawing.Size(50, 23)
        Me.btnEndFlipFwdAft.TabIndex = 81
        Me.btnEndFlipFwdAft.Text = "flip"
        Me.btnEndFlipFwdAft.UseVisualStyleBackColor = True
        '
        'btnEndFlipLeftRight
        '
        Me.btnEndFlipLeftRight.Location = New System.Drawing.Point(659, 148)
        Me.btnEndFlipLeftRight.Name = "btnEndFlipLeftRight"
        Me.btnEndFlipLeftRight.Size = New System.Drawing.Size(50, 23)
        Me.btnEndFlipLeftRight.TabIndex = 80
        Me.btnEndFlipLeftRight.Text = "flip"
        Me.btnEndFlipLeftRight.UseVisualStyleBackColor = True
        '
        'lblEndZ_0
        '
        Me.lblEndZ_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndZ_0.Location = New System.Drawing.Point(360, 242)
        Me.lblEndZ_0.Name = "lblEndZ_0"
        Me.lblEndZ_0.Size = New System.Drawing.Size(16, 16)
        Me.lblEndZ_0.TabIndex = 79
        Me.lblEndZ_0.Text = "0"
        '
        'lblEndZ
        '
        Me.lblEndZ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndZ.Location = New System.Drawing.Point(5, 209)
        Me.lblEndZ.Name = "lblEndZ"
        Me.lblEndZ.Size = New System.Drawing.Size(67, 16)
        Me.lblEndZ.TabIndex = 78
        Me.lblEndZ.Text = "End Z"
        '
        'lblEndUp
        '
        Me.lblEndUp.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndUp.Location = New System.Drawing.Point(87, 190)
        Me.lblEndUp.Name = "lblEndUp"
        Me.lblEndUp.Size = New System.Drawing.Size(41, 16)
        Me.lblEndUp.TabIndex = 77
        Me.lblEndUp.Text = "Up"
        '
        'lblEndDown
        '
        Me.lblEndDown.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndDown.Location = New System.Drawing.Point(592, 190)
        Me.lblEndDown.Name = "lblEndDown"
        Me.lblEndDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEndDown.Size = New System.Drawing.Size(63, 16)
        Me.lblEndDown.TabIndex = 76
        Me.lblEndDown.Text = "Down"
        '
        'lblEndY_0
        '
        Me.lblEndY_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndY_0.Location = New System.Drawing.Point(360, 152)
        Me.lblEndY_0.Name = "lblEndY_0"
        Me.lblEndY_0.Size = New System.Drawing.Size(16, 16)
        Me.lblEndY_0.TabIndex = 75
        Me.lblEndY_0.Text = "0"
        '
        'lblEndY
        '
        Me.lblEndY.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndY.Location = New System.Drawing.Point(5, 119)
        Me.lblEndY.Name = "lblEndY"
        Me.lblEndY.Size = New System.Drawing.Size(67, 16)
        Me.lblEndY.TabIndex = 74
        Me.lblEndY.Text = " End Y"
        '
        'lblEndLeft
        '
        Me.lblEndLeft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndLeft.Location = New System.Drawing.Point(87, 103)
        Me.lblEndLeft.Name = "lblEndLeft"
        Me.lblEndLeft.Size = New System.Drawing.Size(50, 16)
        Me.lblEndLeft.TabIndex = 73
        Me.lblEndLeft.Text = "Left"
        '
        'lblEndRight
        '
        Me.lblEndRight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndRight.Location = New System.Drawing.Point(598, 103)
        Me.lblEndRight.Name = "lblEndRight"
        Me.lblEndRight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEndRight.Size = New System.Drawing.Size(57, 16)
        Me.lblEndRight.TabIndex = 72
        Me.lblEndRight.Text = "Right"
        '
        'lblEndX_0
        '
        Me.lblEndX_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndX_0.Location = New System.Drawing.Point(360, 68)
        Me.lblEndX_0.Name = "lblEndX_0"
        Me.lblEndX_0.Size = New System.Drawing.Size(16, 16)
        Me.lblEndX_0.TabIndex = 71
        Me.lblEndX_0.Text = "0"
        '
        'lblEndX
        '
        Me.lblEndX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndX.Location = New System.Drawing.Point(5, 35)
        Me.lblEndX.Name = "lblEndX"
        Me.lblEndX.Size = New System.Drawing.Size(67, 16)
        Me.lblEndX.TabIndex = 70
        Me.lblEndX.Text = "End X"
        '
        'lblEndAft
        '
        Me.lblEndAft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndAft.Location = New System.Drawing.Point(87, 16)
        Me.lblEndAft.Name = "lblEndAft"
        Me.lblEndAft.Size = New System.Drawing.Size(41, 16)
        Me.lblEndAft.TabIndex = 69
        Me.lblEndAft.Text = "Aft"
        '
        'lblEndForward
        '
        Me.lblEndForward.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndForward.Location = New System.Drawing.Point(575, 16)
        Me.lblEndForward.Name = "lblEndForward"
        Me.lblEndForward.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblEndForward.Size = New System.Drawing.Size(80, 16)
        Me.lblEndForward.TabIndex = 68
        Me.lblEndForward.Text = "Forward"
        '
        'lblEndZVal
        '
        Me.lblEndZVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndZVal.Location = New System.Drawing.Point(661, 209)
        Me.lblEndZVal.Name = "lblEndZVal"
        Me.lblEndZVal.Size = New System.Drawing.Size(73, 16)
        Me.lblEndZVal.TabIndex = 67
        Me.lblEndZVal.Text = "0.00"
        '
        'trbEndZ
        '
        Me.trbEndZ.AutoSize = False
        Me.trbEndZ.LargeChange = 1
        Me.trbEndZ.Location = New System.Drawing.Point(78, 209)
        Me.trbEndZ.Maximum = 20000
        Me.trbEndZ.Minimum = -20000
        Me.trbEndZ.Name = "trbEndZ"
        Me.trbEndZ.Size = New System.Drawing.Size(577, 30)
        Me.trbEndZ.TabIndex = 66
        Me.trbEndZ.TickFrequency = 1000
        '
        'lblEndYVal
        '
        Me.lblEndYVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndYVal.Location = New System.Drawing.Point(661, 119)
        Me.lblEndYVal.Name = "lblEndYVal"
        Me.lblEndYVal.Size = New System.Drawing.Size(73, 16)
        Me.lblEndYVal.TabIndex = 65
        Me.lblEndYVal.Text = "0.00"
        '
        'trbEndY
        '
        Me.trbEndY.AutoSize = False
        Me.trbEndY.LargeChange = 1
        Me.trbEndY.Location = New System.Drawing.Point(78, 122)
        Me.trbEndY.Maximum = 20000
        Me.trbEndY.Minimum = -20000
        Me.trbEndY.Name = "trbEndY"
        Me.trbEndY.Size = New System.Drawing.Size(577, 30)
        Me.trbEndY.TabIndex = 63
        Me.trbEndY.TickFrequency = 1000
        '
        'lblEndXVal
        '
        Me.lblEndXVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEndXVal.Location = New System.Drawing.Point(661, 35)
        Me.lblEndXVal.Name = "lblEndXVal"
        Me.lblEndXVal.Size = New System.Drawing.Size(73, 16)
        Me.lblEndXVal.TabIndex = 64
        Me.lblEndXVal.Text = "0.00"
        '
        'trbEndX
        '
        Me.trbEndX.AutoSize = False
        Me.trbEndX.LargeChange = 1
        Me.trbEndX.Location = New System.Drawing.Point(78, 35)
        Me.trbEndX.Maximum = 20000
        Me.trbEndX.Minimum = -20000
        Me.trbEndX.Name = "trbEndX"
        Me.trbEndX.Size = New System.Drawing.Size(577, 30)
        Me.trbEndX.TabIndex = 62
        Me.trbEndX.TickFrequency = 1000
        '
        'grpStart
        '
        Me.grpStart.Controls.Add(Me.trbStartX)
        Me.grpStart.Controls.Add(Me.lblStartXVal)
        Me.grpStart.Controls.Add(Me.trbStartY)
        Me.grpStart.Controls.Add(Me.lblStartYVal)
        Me.grpStart.Controls.Add(Me.trbStartZ)
        Me.grpStart.Controls.Add(Me.lblStartZVal)
        Me.grpStart.Controls.Add(Me.lblStartForward)
        Me.grpStart.Controls.Add(Me.lblStartAft)
        Me.grpStart.Controls.Add(Me.lblStartX)
        Me.grpStart.Controls.Add(Me.lblStartX_0)
        Me.grpStart.Controls.Add(Me.grpStartScale)
        Me.grpStart.Controls.Add(Me.lblStartRight)
        Me.grpStart.Controls.Add(Me.lblStartLeft)
        Me.grpStart.Controls.Add(Me.lblStartY)
        Me.grpStart.Controls.Add(Me.lblStartY_0)
        Me.grpStart.Controls.Add(Me.lblStartDown)
        Me.grpStart.Controls.Add(Me.lblStartUp)
        Me.grpStart.Controls.Add(Me.lblStartZ)
        Me.grpStart.Controls.Add(Me.lblStartZ_0)
        Me.grpStart.Controls.Add(Me.btnStartFlipLeftRight)
        Me.grpStart.Controls.Add(Me.btnStartFlipFwdAft)
        Me.grpStart.Controls.Add(Me.btnStartFlipUpDown)
        Me.grpStart.Controls.Add(Me.lblStartX_Neg)
        Me.grpStart.Controls.Add(Me.lblStartY_Neg)
        Me.grpStart.Controls.Add(Me.lblStartZ_Neg)
        Me.grpStart.Controls.Add(Me.lblStartX_Pos)
        Me.grpStart.Controls.Add(Me.lblStartY_Pos)
        Me.grpStart.Controls.Add(Me.lblStartZ_Pos)
        Me.grpStart.ForeColor = System.Drawing.Color.Black
        Me.grpStart.Location = New System.Drawing.Point(12, 58)
        Me.grpStart.Name = "grpStart"
        Me.grpStart.Size = New System.Drawing.Size(738, 312)
        Me.grpStart.TabIndex = 89
        Me.grpStart.TabStop = False
        Me.grpStart.Text = "Start Position"
        '
        'grpEnd
        '
        Me.grpEnd.Controls.Add(Me.grpEndScale)
        Me.grpEnd.Controls.Add(Me.lblEndAft)
        Me.grpEnd.Controls.Add(Me.trbEndX)
        Me.grpEnd.Controls.Add(Me.lblEndZ_Pos)
        Me.grpEnd.Controls.Add(Me.lblEndXVal)
        Me.grpEnd.Controls.Add(Me.lblEndY_Pos)
        Me.grpEnd.Controls.Add(Me.trbEndY)
        Me.grpEnd.Controls.Add(Me.lblEndX_Pos)
        Me.grpEnd.Controls.Add(Me.lblEndYVal)
        Me.grpEnd.Controls.Add(Me.lblEndZ_Neg)
        Me.grpEnd.Controls.Add(Me.trbEndZ)
        Me.grpEnd.Controls.Add(Me.lblEndY_Neg)
        Me.grpEnd.Controls.Add(Me.lblEndZVal)
        Me.grpEnd.Controls.Add(Me.lblEndX_Neg)
        Me.grpEnd.Controls.Add(Me.lblEndForward)
        Me.grpEnd.Controls.Add(Me.btnEndFlipUpDown)
        Me.grpEnd.Controls.Add(Me.lblEndX)
        Me.grpEnd.Controls.Add(Me.btnEndFlipFwdAft)
        Me.grpEnd.Controls.Add(Me.lblEndX_0)
        Me.grpEnd.Controls.Add(Me.btnEndFlipLeftRight)
        Me.grpEnd.Controls.Add(Me.lblEndRight)
        Me.grpEnd.Controls.Add(Me.lblEndZ_0)
        Me.grpEnd.Controls.Add(Me.lblEndLeft)
        Me.grpEnd.Controls.Add(Me.lblEndZ)
        Me.grpEnd.Controls.Add(Me.lblEndY)
        Me.grpEnd.Controls.Add(Me.lblEndUp)
        Me.grpEnd.Controls.Add(Me.lblEndY_0)
        Me.grpEnd.Controls.Add(Me.lblEndDown)
        Me.grpEnd.ForeColor = System.Drawing.Color.Black
        Me.grpEnd.Location = New System.Drawing.Point(12, 376)
        Me.grpEnd.Name = "grpEnd"
        Me.grpEnd.Size = New System.Drawing.Size(738, 312)
        Me.grpEnd.TabIndex = 90
        Me.grpEnd.TabStop = False
        Me.grpEnd.Text = "End Position"
        '
        'grpEndScale
        '
        Me.grpEndScale.Controls.Add(Me.btnEndXs)
        Me.grpEndScale.Controls.Add(Me.btnEndLarge)
        Me.grpEndScale.Controls.Add(Me.btnEndSmall)
        Me.grpEndScale.Controls.Add(Me.btnEndMedium)
        Me.grpEndScale.ForeColor = System.Drawing.Color.Black
        Me.grpEndScale.Location = New System.Drawing.Point(227, 256)
        Me.grpEndScale.Name = "grpEndScale"
        Me.grpEndScale.Size = New System.Drawing.Size(278, 48)
        Me.grpEndScale.TabIndex = 89
        Me.grpEndScale.TabStop = False
        Me.grpEndScale.Text = "End scale size"
        '
        'btnEndXs
        '
        Me.btnEndXs.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndXs.Location = New System.Drawing.Point(6, 19)
        Me.btnEndXs.Name = "btnEndXs"
        Me.btnEndXs.Size = New System.Drawing.Size(60, 22)
        Me.btnEndXs.TabIndex = 28
        Me.btnEndXs.Text = "X-Small"
        Me.btnEndXs.UseVisualStyleBackColor = True
        '
        'btnEndLarge
        '
        Me.btnEndLarge.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndLarge.Location = New System.Drawing.Point(207, 19)
        Me.btnEndLarge.Name = "btnEndLarge"
        Me.btnEndLarge.Size = New System.Drawing.Size(60, 22)
        Me.btnEndLarge.TabIndex = 26
        Me.btnEndLarge.Text = "Large"
        Me.btnEndLarge.UseVisualStyleBackColor = True
        '
        'btnEndSmall
        '
        Me.btnEndSmall.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndSmall.Location = New System.Drawing.Point(72, 19)
        Me.btnEndSmall.Name = "btnEndSmall"
        Me.btnEndSmall.Size = New System.Drawing.Size(60, 22)
        Me.btnEndSmall.TabIndex = 25
        Me.btnEndSmall.Text = "Small"
        Me.btnEndSmall.UseVisualStyleBackColor = True
        '
        'btnEndMedium
        '
        Me.btnEndMedium.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndMedium.Location = New System.Drawing.Point(141, 19)
        Me.btnEndMedium.Name = "btnEndMedium"
        Me.btnEndMedium.Size = New System.Drawing.Size(60, 22)
        Me.btnEndMedium.TabIndex = 27
        Me.btnEndMedium.Text = "Medium"
        Me.btnEndMedium.UseVisualStyleBackColor = True
        '
        'lblVaporNumber
        '
        Me.lblVaporNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVaporNumber.Location = New System.Drawing.Point(17, 20)
        Me.lblVaporNumber.Name = "lblVaporNumber"
        Me.lblVaporNumber.Size = New System.Drawing.Size(92, 16)
        Me.lblVaporNumber.TabIndex = 61
        Me.lblVaporNumber.Text = "Vapor Number"
        '
        'numVaporNumber
        '
        Me.numVaporNumber.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numVaporNumber.Location = New System.Drawing.Point(115, 14)
        Me.numVaporNumber.Name = "numVaporNumber"
        Me.numVaporNumber.Size = New System.Drawing.Size(48, 29)
        Me.numVaporNumber.TabIndex = 91
        '
        'lblInit
        '
        Me.lblInit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInit.Location = New System.Drawing.Point(6, 16)
        Me.lblInit.Name = "lblInit"
        Me.lblInit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblInit.Size = New System.Drawing.Size(62, 16)
        Me.lblInit.TabIndex = 92
        Me.lblInit.Text = "Init size"
        '
        'lblGrowth
        '
        Me.lblGrowth.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrowth.Location = New System.Drawing.Point(6, 56)
        Me.lblGrowth.Name = "lblGrowth"
        Me.lblGrowth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblGrowth.Size = New System.Drawing.Size(62, 16)
        Me.lblGrowth.TabIndex = 93
        Me.lblGrowth.Text = "Growth"
        '
        'lblRandPos
        '
        Me.lblRandPos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandPos.Location = New System.Drawing.Point(6, 96)
        Me.lblRandPos.Name = "lblRandPos"
        Me.lblRandPos.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblRandPos.Size = New System.Drawing.Size(62, 16)
        Me.lblRandPos.TabIndex = 94
        Me.lblRandPos.Text = "RandPos"
        '
        'lblLevel
        '
        Me.lblLevel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.Location = New System.Drawing.Point(85, 136)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblLevel.Size = New System.Drawing.Size(62, 16)
        Me.lblLevel.TabIndex = 95
        Me.lblLevel.Text = "Level"
        '
        'lblPsid
        '
        Me.lblPsid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPsid.Location = New System.Drawing.Point(243, 137)
        Me.lblPsid.Name = "lblPsid"
        Me.lblPsid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblPsid.Size = New System.Drawing.Size(62, 16)
        Me.lblPsid.TabIndex = 96
        Me.lblPsid.Text = "PSID"
        '
        'lblInitVal
        '
        Me.lblInitVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitVal.Location = New System.Drawing.Point(446, 16)
        Me.lblInitVal.Name = "lblInitVal"
        Me.lblInitVal.Size = New System.Drawing.Size(50, 16)
        Me.lblInitVal.TabIndex = 97
        Me.lblInitVal.Text = "0.000"
        '
        'lblGrowthVal
        '
        Me.lblGrowthVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrowthVal.Location = New System.Drawing.Point(446, 57)
        Me.lblGrowthVal.Name = "lblGrowthVal"
        Me.lblGrowthVal.Size = New System.Drawing.Size(50, 16)
        Me.lblGrowthVal.TabIndex = 98
        Me.lblGrowthVal.Text = "0.0000"
        '
        'lblRandPosVal
        '
        Me.lblRandPosVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRandPosVal.Location = New System.Drawing.Point(446, 96)
        Me.lblRandPosVal.Name = "lblRandPosVal"
        Me.lblRandPosVal.Size = New System.Drawing.Size(50, 16)
        Me.lblRandPosVal.TabIndex = 99
        Me.lblRandPosVal.Text = "0.000"
        '
        'lblLevelVal
        '
        Me.lblLevelVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevelVal.Location = New System.Drawing.Point(153, 136)
        Me.lblLevelVal.Name = "lblLevelVal"
        Me.lblLevelVal.Size = New System.Drawing.Size(19, 16)
        Me.lblLevelVal.TabIndex = 100
        Me.lblLevelVal.Text = "0"
        '
        'lblPsidVal
        '
        Me.lblPsidVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPsidVal.Location = New System.Drawing.Point(311, 137)
        Me.lblPsidVal.Name = "lblPsidVal"
        Me.lblPsidVal.Size = New System.Drawing.Size(19, 16)
        Me.lblPsidVal.TabIndex = 101
        Me.lblPsidVal.Text = "0"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(1057, 637)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 34)
        Me.btnCancel.TabIndex = 102
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnApply.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.Location = New System.Drawing.Point(1168, 637)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(90, 34)
        Me.btnApply.TabIndex = 103
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'lblT1Val
        '
        Me.lblT1Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1Val.Location = New System.Drawing.Point(446, 20)
        Me.lblT1Val.Name = "lblT1Val"
        Me.lblT1Val.Size = New System.Drawing.Size(41, 16)
        Me.lblT1Val.TabIndex = 105
        Me.lblT1Val.Text = "0.000"
        '
        'lblT1
        '
        Me.lblT1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.Location = New System.Drawing.Point(3, 20)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblT1.Size = New System.Drawing.Size(65, 16)
        Me.lblT1.TabIndex = 104
        Me.lblT1.Text = "Time 1"
        '
        'lblA1val
        '
        Me.lblA1val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1val.Location = New System.Drawing.Point(446, 65)
        Me.lblA1val.Name = "lblA1val"
        Me.lblA1val.Size = New System.Drawing.Size(41, 16)
        Me.lblA1val.TabIndex = 107
        Me.lblA1val.Text = "0.000"
        '
        'lblA1
        '
        Me.lblA1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA1.Location = New System.Drawing.Point(3, 66)
        Me.lblA1.Name = "lblA1"
        Me.lblA1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA1.Size = New System.Drawing.Size(65, 16)
        Me.lblA1.TabIndex = 106
        Me.lblA1.Text = "Alpha 1"
        '
        'lblA2Val
        '
        Me.lblA2Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2Val.Location = New System.Drawing.Point(446, 160)
        Me.lblA2Val.Name = "lblA2Val"
        Me.lblA2Val.Size = New System.Drawing.Size(41, 16)
        Me.lblA2Val.TabIndex = 111
        Me.lblA2Val.Text = "0.000"
        '
        'lblA2
        '
        Me.lblA2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA2.Location = New System.Drawing.Point(6, 160)
        Me.lblA2.Name = "lblA2"
        Me.lblA2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA2.Size = New System.Drawing.Size(65, 16)
        Me.lblA2.TabIndex = 110
        Me.lblA2.Text = "Alpha 2"
        '
        'lblT2Val
        '
        Me.lblT2Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2Val.Location = New System.Drawing.Point(446, 114)
        Me.lblT2Val.Name = "lblT2Val"
        Me.lblT2Val.Size = New System.Drawing.Size(41, 16)
        Me.lblT2Val.TabIndex = 109
        Me.lblT2Val.Text = "0.000"
        '
        'lblT2
        '
        Me.lblT2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.Location = New System.Drawing.Point(3, 114)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblT2.Size = New System.Drawing.Size(65, 16)
        Me.lblT2.TabIndex = 108
        Me.lblT2.Text = "Time 2"
        '
        'lblA3Val
        '
        Me.lblA3Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3Val.Location = New System.Drawing.Point(446, 249)
        Me.lblA3Val.Name = "lblA3Val"
        Me.lblA3Val.Size = New System.Drawing.Size(41, 16)
        Me.lblA3Val.TabIndex = 115
        Me.lblA3Val.Text = "0.000"
        '
        'lblA3
        '
        Me.lblA3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA3.Location = New System.Drawing.Point(6, 249)
        Me.lblA3.Name = "lblA3"
        Me.lblA3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA3.Size = New System.Drawing.Size(65, 16)
        Me.lblA3.TabIndex = 114
        Me.lblA3.Text = "Alpha 3"
        '
        'lblT3Val
        '
        Me.lblT3Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT3Val.Location = New System.Drawing.Point(446, 203)
        Me.lblT3Val.Name = "lblT3Val"
        Me.lblT3Val.Size = New System.Drawing.Size(41, 16)
        Me.lblT3Val.TabIndex = 113
        Me.lblT3Val.Text = "0.000"
        '
        'lblT3
        '
        Me.lblT3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT3.Location = New System.Drawing.Point(6, 203)
        Me.lblT3.Name = "lblT3"
        Me.lblT3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblT3.Size = New System.Drawing.Size(65, 16)
        Me.lblT3.TabIndex = 112
        Me.lblT3.Text = "Time 3"
        '
        'lblA4Val
        '
        Me.lblA4Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4Val.Location = New System.Drawing.Point(446, 336)
        Me.lblA4Val.Name = "lblA4Val"
        Me.lblA4Val.Size = New System.Drawing.Size(41, 16)
        Me.lblA4Val.TabIndex = 119
        Me.lblA4Val.Text = "0.000"
        '
        'lblA4
        '
        Me.lblA4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA4.Location = New System.Drawing.Point(6, 336)
        Me.lblA4.Name = "lblA4"
        Me.lblA4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblA4.Size = New System.Drawing.Size(65, 16)
        Me.lblA4.TabIndex = 118
        Me.lblA4.Text = "Alpha 4"
        '
        'lblT4Val
        '
        Me.lblT4Val.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4Val.Location = New System.Drawing.Point(446, 290)
        Me.lblT4Val.Name = "lblT4Val"
        Me.lblT4Val.Size = New System.Drawing.Size(41, 16)
        Me.lblT4Val.TabIndex = 117
        Me.lblT4Val.Text = "0.000"
        '
        'lblT4
        '
        Me.lblT4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT4.Location = New System.Drawing.Point(6, 290)
        Me.lblT4.Name = "lblT4"
        Me.lblT4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblT4.Size = New System.Drawing.Size(65, 16)
        Me.lblT4.TabIndex = 116
        Me.lblT4.Text = "Time 4"
        '
        'btnDelete
        '
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(928, 637)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 34)
        Me.btnDelete.TabIndex = 120
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'trbInit
        '
        Me.trbInit.AutoSize = False
        Me.trbInit.Location = New System.Drawing.Point(74, 13)
        Me.trbInit.Maximum = 3000
        Me.trbInit.Name = "trbInit"
        Me.trbInit.Size = New System.Drawing.Size(373, 30)
        Me.trbInit.TabIndex = 121
        Me.trbInit.TickFrequency = 100
        '
        'grpOther
        '
        Me.grpOther.Controls.Add(Me.numPsid)
        Me.grpOther.Controls.Add(Me.numLevel)
        Me.grpOther.Controls.Add(Me.trbRandPos)
        Me.grpOther.Controls.Add(Me.lblLevel)
        Me.grpOther.Controls.Add(Me.trbGrowth)
        Me.grpOther.Controls.Add(Me.lblPsid)
        Me.grpOther.Controls.Add(Me.lblGrowth)
        Me.grpOther.Controls.Add(Me.lblLevelVal)
        Me.grpOther.Controls.Add(Me.trbInit)
        Me.grpOther.Controls.Add(Me.lblPsidVal)
        Me.grpOther.Controls.Add(Me.lblRandPos)
        Me.grpOther.Controls.Add(Me.lblGrowthVal)
        Me.grpOther.Controls.Add(Me.lblRandPosVal)
        Me.grpOther.Controls.Add(Me.lblInit)
        Me.grpOther.Controls.Add(Me.lblInitVal)
        Me.grpOther.ForeColor = System.Drawing.Color.Black
        Me.grpOther.Location = New System.Drawing.Point(756, 58)
        Me.grpOther.Name = "grpOther"
        Me.grpOther.Size = New System.Drawing.Size(502, 169)
        Me.grpOther.TabIndex = 122
        Me.grpOther.TabStop = False
        Me.grpOther.Text = "Other"
        '
        'numPsid
        '
        Me.numPsid.Location = New System.Drawing.Point(332, 135)
        Me.numPsid.Name = "numPsid"
        Me.numPsid.Size = New System.Drawing.Size(18, 20)
        Me.numPsid.TabIndex = 103
        '
        'numLevel
        '
        Me.numLevel.Location = New System.Drawing.Point(174, 135)
        Me.numLevel.Name = "numLevel"
        Me.numLevel.Size = New System.Drawing.Size(18, 20)
        Me.numLevel.TabIndex = 102
        '
        'trbRandPos
        '
        Me.trbRandPos.AutoSize = False
        Me.trbRandPos.Location = New System.Drawing.Point(74, 93)
        Me.trbRandPos.Maximum = 1000
        Me.trbRandPos.Name = "trbRandPos"
        Me.trbRandPos.Size = New System.Drawing.Size(373, 30)
        Me.trbRandPos.TabIndex = 123
        Me.trbRandPos.TickFrequency = 100
        '
        'trbGrowth
        '
        Me.trbGrowth.AutoSize = False
        Me.trbGrowth.Location = New System.Drawing.Point(74, 53)
        Me.trbGrowth.Maximum = 10000
        Me.trbGrowth.Minimum = -10000
        Me.trbGrowth.Name = "trbGrowth"
        Me.trbGrowth.Size = New System.Drawing.Size(373, 30)
        Me.trbGrowth.TabIndex = 122
        Me.trbGrowth.TickFrequency = 1000
        '
        'grpTandA
        '
        Me.grpTandA.Controls.Add(Me.trbA4)
        Me.grpTandA.Controls.Add(Me.trbT4)
        Me.grpTandA.Controls.Add(Me.trbA3)
        Me.grpTandA.Controls.Add(Me.trbT3)
        Me.grpTandA.Controls.Add(Me.lblA4Val)
        Me.grpTandA.Controls.Add(Me.trbA2)
        Me.grpTandA.Controls.Add(Me.lblA4)
        Me.grpTandA.Controls.Add(Me.trbT2)
        Me.grpTandA.Controls.Add(Me.lblT4Val)
        Me.grpTandA.Controls.Add(Me.trbA1)
        Me.grpTandA.Controls.Add(Me.lblT4)
        Me.grpTandA.Controls.Add(Me.trbT1)
        Me.grpTandA.Controls.Add(Me.lblT1)
        Me.grpTandA.Controls.Add(Me.lblA1)
        Me.grpTandA.Controls.Add(Me.lblA3Val)
        Me.grpTandA.Controls.Add(Me.lblT1Val)
        Me.grpTandA.Controls.Add(Me.lblA3)
        Me.grpTandA.Controls.Add(Me.lblA1val)
        Me.grpTandA.Controls.Add(Me.lblT3Val)
        Me.grpTandA.Controls.Add(Me.lblT2)
        Me.grpTandA.Controls.Add(Me.lblT3)
        Me.grpTandA.Controls.Add(Me.lblT2Val)
        Me.grpTandA.Controls.Add(Me.lblA2)
        Me.grpTandA.Controls.Add(Me.lblA2Val)
        Me.grpTandA.ForeColor = System.Drawing.Color.Black
        Me.grpTandA.Location = New System.Drawing.Point(756, 233)
        Me.grpTandA.Name = "grpTandA"
        Me.grpTandA.Size = New System.Drawing.Size(502, 380)
        Me.grpTandA.TabIndex = 124
        Me.grpTandA.TabStop = False
        Me.grpTandA.Text = "T/A"
        '
        'trbA4
        '
        Me.trbA4.AutoSize = False
        Me.trbA4.Location = New System.Drawing.Point(67, 332)
        Me.trbA4.Maximum = 1000
        Me.trbA4.Name = "trbA4"
        Me.trbA4.Size = New System.Drawing.Size(373, 30)
        Me.trbA4.TabIndex = 131
        Me.trbA4.TickFrequency = 100
        '
        'trbT4
        '
        Me.trbT4.AutoSize = False
        Me.trbT4.Location = New System.Drawing.Point(67, 286)
        Me.trbT4.Maximum = 1000
        Me.trbT4.Name = "trbT4"
        Me.trbT4.Size = New System.Drawing.Size(373, 30)
        Me.trbT4.TabIndex = 130
        Me.trbT4.TickFrequency = 100
        '
        'trbA3
        '
        Me.trbA3.AutoSize = False
        Me.trbA3.Location = New System.Drawing.Point(67, 245)
        Me.trbA3.Maximum = 1000
        Me.trbA3.Name = "trbA3"
        Me.trbA3.Size = New System.Drawing.Size(373, 30)
        Me.trbA3.TabIndex = 129
        Me.trbA3.TickFrequency = 100
        '
        'trbT3
        '
        Me.trbT3.AutoSize = False
        Me.trbT3.Location = New System.Drawing.Point(67, 199)
        Me.trbT3.Maximum = 1000
        Me.trbT3.Name = "trbT3"
        Me.trbT3.Size = New System.Drawing.Size(373, 30)
        Me.trbT3.TabIndex = 128
        Me.trbT3.TickFrequency = 100
        '
        'trbA2
        '
        Me.trbA2.AutoSize = False
        Me.trbA2.Location = New System.Drawing.Point(67, 156)
        Me.trbA2.Maximum = 1000
        Me.trbA2.Name = "trbA2"
        Me.trbA2.Size = New System.Drawing.Size(373, 30)
        Me.trbA2.TabIndex = 127
        Me.trbA2.TickFrequency = 100
        '
        'trbT2
        '
        Me.trbT2.AutoSize = False
        Me.trbT2.Location = New System.Drawing.Point(67, 110)
        Me.trbT2.Maximum = 1000
        Me.trbT2.Name = "trbT2"
        Me.trbT2.Size = New System.Drawing.Size(373, 30)
        Me.trbT2.TabIndex = 126
        Me.trbT2.TickFrequency = 100
        '
        'trbA1
        '
        Me.trbA1.AutoSize = False
        Me.trbA1.Location = New System.Drawing.Point(67, 62)
        Me.trbA1.Maximum = 1000
        Me.trbA1.Name = "trbA1"
        Me.trbA1.Size = New System.Drawing.Size(373, 30)
        Me.trbA1.TabIndex = 125
        Me.trbA1.TickFrequency = 100
        '
        'trbT1
        '
        Me.trbT1.AutoSize = False
        Me.trbT1.Location = New System.Drawing.Point(67, 16)
        Me.trbT1.Maximum = 1000
        Me.trbT1.Name = "trbT1"
        Me.trbT1.Size = New System.Drawing.Size(373, 30)
        Me.trbT1.TabIndex = 124
        Me.trbT1.TickFrequency = 100
        '
        'fclsVapor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1270, 694)
        Me.Controls.Add(Me.grpStart)
        Me.Controls.Add(Me.grpTandA)
        Me.Controls.Add(Me.grpOther)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.numVaporNumber)
        Me.Controls.Add(Me.lblVaporNumber)
        Me.Controls.Add(Me.grpEnd)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fclsVapor"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Vapor"
        CType(Me.trbStartZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbStartY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbStartX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStartScale.ResumeLayout(False)
        CType(Me.trbEndZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbEndY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbEndX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpStart.ResumeLayout(False)
        Me.grpEnd.ResumeLayout(False)
        Me.grpEndScale.ResumeLayout(False)
        CType(Me.numVaporNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbInit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpOther.ResumeLayout(False)
        CType(Me.numPsid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbRandPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbGrowth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTandA.ResumeLayout(False)
        CType(Me.trbA4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbT4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trbT1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblStartZ_Pos As System.Windows.Forms.Label
    Friend WithEvents lblStartY_Pos As System.Windows.Forms.Label
    Friend WithEvents lblStartX_Pos As System.Windows.Forms.Label
    Friend WithEvents lblStartZ_Neg As System.Windows.Forms.Label
    Friend WithEvents lblStartY_Neg As System.Windows.Forms.Label
    Friend WithEvents lblStartX_Neg As System.Windows.Forms.Label
    Friend WithEvents btnStartFlipUpDown As System.Windows.Forms.Button
    Friend WithEvents btnStartFlipFwdAft As System.Windows.Forms.Button
    Friend WithEvents btnStartFlipLeftRight As System.Windows.Forms.Button
    Friend WithEvents lblStartZ_0 As System.Windows.Forms.Label
    Friend WithEvents lblStartZ As System.Windows.Forms.Label
    Friend WithEvents lblStartUp As System.Windows.Forms.Label
    Friend WithEvents lblStartDown As System.Windows.Forms.Label
    Friend WithEvents lblStartY_0 As System.Windows.Forms.Label
    Friend WithEvents lblStartY As System.Windows.Forms.Label
    Friend WithEvents lblStartLeft As System.Windows.Forms.Label
    Friend WithEvents lblStartRight As System.Windows.Forms.Label
    Friend WithEvents lblStartX_0 As System.Windows.Forms.Label
    Friend WithEvents lblStartX As System.Windows.Forms.Label
    Friend WithEvents lblStartAft As System.Windows.Forms.Label
    Friend WithEvents lblStartForward As System.Windows.Forms.Label
    Friend WithEvents lblStartZVal As System.Windows.Forms.Label
    Friend WithEvents trbStartZ As System.Windows.Forms.TrackBar
    Friend WithEvents lblStartYVal As System.Windows.Forms.Label
    Friend WithEvents trbStartY As System.Windows.Forms.TrackBar
    Friend WithEvents lblStartXVal As System.Windows.Forms.Label
    Friend WithEvents trbStartX As System.Windows.Forms.TrackBar
    Friend WithEvents grpStartScale As System.Windows.Forms.GroupBox
    Friend WithEvents btnStartXs As System.Windows.Forms.Button
    Friend WithEvents btnStartLarge As System.Windows.Forms.Button
    Friend WithEvents btnStartSmall As System.Windows.Forms.Button
    Friend WithEvents btnStartMedium As System.Windows.Forms.Button
    Friend WithEvents lblEndZ_Pos As System.Windows.Forms.Label
    Friend WithEvents lblEndY_Pos As System.Windows.Forms.Label
    Friend WithEvents lblEndX_Pos As System.Windows.Forms.Label
    Friend WithEvents lblEndZ_Neg As System.Windows.Forms.Label
    Friend WithEvents lblEndY_Neg As System.Windows.Forms.Label
    Friend WithEvents lblEndX_Neg As System.Windows.Forms.Label
    Friend WithEvents btnEndFlipUpDown As System.Windows.Forms.Button
    Friend WithEvents btnEndFlipFwdAft As System.Windows.Forms.Button
    Friend WithEvents btnEndFlipLeftRight As System.Windows.Forms.Button
    Friend WithEvents lblEndZ_0 As System.Windows.Forms.Label
    Friend WithEvents lblEndZ As System.Windows.Forms.Label
    Friend WithEvents lblEndUp As System.Windows.Forms.Label
    Friend WithEvents lblEndDown As System.Windows.Forms.Label
    Friend WithEvents lblEndY_0 As System.Windows.Forms.Label
    Friend WithEvents lblEndY As System.Windows.Forms.Label
    Friend WithEvents lblEndLeft As System.Windows.Forms.Label
    Friend WithEvents lblEndRight As System.Windows.Forms.Label
    Friend WithEvents lblEndX_0 As System.Windows.Forms.Label
    Friend WithEvents lblEndX As System.Windows.Forms.Label
    Friend WithEvents lblEndAft As System.Windows.Forms.Label
    Friend WithEvents lblEndForward As System.Windows.Forms.Label
    Friend WithEvents lblEndZVal As System.Windows.Forms.Label
    Friend WithEvents trbEndZ As System.Windows.Forms.TrackBar
    Friend WithEvents lblEndYVal As System.Windows.Forms.Label
    Friend WithEvents trbEndY As System.Windows.Forms.TrackBar
    Friend WithEvents lblEndXVal As System.Windows.Forms.Label
    Friend WithEvents trbEndX As System.Windows.Forms.TrackBar
    Friend WithEvents grpStart As System.Windows.Forms.GroupBox
    Friend WithEvents grpEnd As System.Windows.Forms.GroupBox
    Friend WithEvents lblVaporNumber As System.Windows.Forms.Label
    Friend WithEvents numVaporNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInit As System.Windows.Forms.Label
    Friend WithEvents lblGrowth As System.Windows.Forms.Label
    Friend WithEvents lblRandPos As System.Windows.Forms.Label
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents lblPsid As System.Windows.Forms.Label
    Friend WithEvents lblInitVal As System.Windows.Forms.Label
    Friend WithEvents lblGrowthVal As System.Windows.Forms.Label
    Friend WithEvents lblRandPosVal As System.Windows.Forms.Label
    Friend WithEvents lblLevelVal As System.Windows.Forms.Label
    Friend WithEvents lblPsidVal As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents lblT1Val As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblA1val As System.Windows.Forms.Label
    Friend WithEvents lblA1 As System.Windows.Forms.Label
    Friend WithEvents lblA2Val As System.Windows.Forms.Label
    Friend WithEvents lblA2 As System.Windows.Forms.Label
    Friend WithEvents lblT2Val As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents lblA3Val As System.Windows.Forms.Label
    Friend WithEvents lblA3 As System.Windows.Forms.Label
    Friend WithEvents lblT3Val As System.Windows.Forms.Label
    Friend WithEvents lblT3 As System.Windows.Forms.Label
    Friend WithEvents lblA4Val As System.Windows.Forms.Label
    Friend WithEvents lblA4 As System.Windows.Forms.Label
    Friend WithEvents lblT4Val As System.Windows.Forms.Label
    Friend WithEvents lblT4 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents trbInit As System.Windows.Forms.TrackBar
    Friend WithEvents grpOther As System.Windows.Forms.GroupBox
    Friend WithEvents trbGrowth As System.Windows.Forms.TrackBar
    Friend WithEvents trbRandPos As System.Windows.Forms.TrackBar
    Friend WithEvents numPsid As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpTandA As System.Windows.Forms.GroupBox
    Friend WithEvents trbA1 As System.Windows.Forms.TrackBar
    Friend WithEvents trbT1 As System.Windows.Forms.TrackBar
    Friend WithEvents trbA4 As System.Windows.Forms.TrackBar
    Friend WithEvents trbT4 As System.Windows.Forms.TrackBar
    Friend WithEvents trbA3 As System.Windows.Forms.TrackBar
    Friend WithEvents trbT3 As System.Windows.Forms.TrackBar
    Friend WithEvents trbA2 As System.Windows.Forms.TrackBar
    Friend WithEvents trbT2 As System.Windows.Forms.TrackBar
    Friend WithEvents grpEndScale As System.Windows.Forms.GroupBox
    Friend WithEvents btnEndXs As System.Windows.Forms.Button
    Friend WithEvents btnEndLarge As System.Windows.Forms.Button
    Friend WithEvents btnEndSmall As System.Windows.Forms.Button
    Friend WithEvents btnEndMedium As System.Windows.Forms.Button
End Class
