Partial Class cntSound
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cntSound))
        Me.grpSoundWind = New System.Windows.Forms.GroupBox()
        Me.btnSndWind = New System.Windows.Forms.Button()
        Me.chbSndWindInclude = New System.Windows.Forms.CheckBox()
        Me.txtSndWind = New System.Windows.Forms.TextBox()
        Me.lblSndWind = New System.Windows.Forms.Label()
        Me.cboSndWind = New System.Windows.Forms.ComboBox()
        Me.grpSoundCanopy = New System.Windows.Forms.GroupBox()
        Me.btnSndCanopyCloseEnd = New System.Windows.Forms.Button()
        Me.btnSndCanopyCloseLoop = New System.Windows.Forms.Button()
        Me.btnSndCanopyCloseStart = New System.Windows.Forms.Button()
        Me.btnSndCanopyOpenEnd = New System.Windows.Forms.Button()
        Me.btnSndCanopyOpenLoop = New System.Windows.Forms.Button()
        Me.btnSndCanopyOpenStart = New System.Windows.Forms.Button()
        Me.txtSndCanopyCloseLoop = New System.Windows.Forms.TextBox()
        Me.lblSndCanopyCloseLoop = New System.Windows.Forms.Label()
        Me.cboSndCanopyCloseLoop = New System.Windows.Forms.ComboBox()
        Me.txtSndCanopyOpenEnd = New System.Windows.Forms.TextBox()
        Me.lblSndCanopyOpenEnd = New System.Windows.Forms.Label()
        Me.cboSndCanopyOpenEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndCanopyOpenStart = New System.Windows.Forms.TextBox()
        Me.lblSndCanopyOpenStart = New System.Windows.Forms.Label()
        Me.cboSndCanopyOpenStart = New System.Windows.Forms.ComboBox()
        Me.txtSndCanopyCloseEnd = New System.Windows.Forms.TextBox()
        Me.lblSndCanopyCloseEnd = New System.Windows.Forms.Label()
        Me.cboSndCanopyCloseEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndCanopyCloseStart = New System.Windows.Forms.TextBox()
        Me.lblSndCanopyCloseStart = New System.Windows.Forms.Label()
        Me.cboSndCanopyCloseStart = New System.Windows.Forms.ComboBox()
        Me.txtSndCanopyOpenLoop = New System.Windows.Forms.TextBox()
        Me.lblSndCanopyOpenLoop = New System.Windows.Forms.Label()
        Me.cboSndCanopyOpenLoop = New System.Windows.Forms.ComboBox()
        Me.grpSoundHook = New System.Windows.Forms.GroupBox()
        Me.btnSndHookEnd = New System.Windows.Forms.Button()
        Me.btnSndHookLoop = New System.Windows.Forms.Button()
        Me.btnSndHookStart = New System.Windows.Forms.Button()
        Me.txtSndHookEnd = New System.Windows.Forms.TextBox()
        Me.lblSndHookEnd = New System.Windows.Forms.Label()
        Me.cboSndHookEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndHookLoop = New System.Windows.Forms.TextBox()
        Me.lblSndHookLoop = New System.Windows.Forms.Label()
        Me.cboSndHookLoop = New System.Windows.Forms.ComboBox()
        Me.txtSndHookStart = New System.Windows.Forms.TextBox()
        Me.lblSndHookStart = New System.Windows.Forms.Label()
        Me.cboSndHookStart = New System.Windows.Forms.ComboBox()
        Me.grpSoundFlaps = New System.Windows.Forms.GroupBox()
        Me.btnSndFlapEnd = New System.Windows.Forms.Button()
        Me.btnSndFlapLoop = New System.Windows.Forms.Button()
        Me.btnSndFlapStart = New System.Windows.Forms.Button()
        Me.txtSndFlapEnd = New System.Windows.Forms.TextBox()
        Me.lblSndFlapEnd = New System.Windows.Forms.Label()
        Me.cboSndFlapEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndFlapLoop = New System.Windows.Forms.TextBox()
        Me.lblSndFlapLoop = New System.Windows.Forms.Label()
        Me.cboSndFlapLoop = New System.Windows.Forms.ComboBox()
        Me.txtSndFlapStart = New System.Windows.Forms.TextBox()
        Me.lblSndFlapStart = New System.Windows.Forms.Label()
        Me.cboSndFlapStart = New System.Windows.Forms.ComboBox()
        Me.grpSoundGear = New System.Windows.Forms.GroupBox()
        Me.btnSndGearLoop = New System.Windows.Forms.Button()
        Me.btnSndGearOpenEnd = New System.Windows.Forms.Button()
        Me.btnSndGearOpenStart = New System.Windows.Forms.Button()
        Me.btnSndGearCloseEnd = New System.Windows.Forms.Button()
        Me.btnSndGearCloseStart = New System.Windows.Forms.Button()
        Me.btnSndWheelBrakes = New System.Windows.Forms.Button()
        Me.btnSndTouchDown = New System.Windows.Forms.Button()
        Me.txtSndGearLoop = New System.Windows.Forms.TextBox()
        Me.lblSndGearLoop = New System.Windows.Forms.Label()
        Me.cboSndGearLoop = New System.Windows.Forms.ComboBox()
        Me.txtSndGearOpenEnd = New System.Windows.Forms.TextBox()
        Me.lblSndGearOpenEnd = New System.Windows.Forms.Label()
        Me.cboSndGearOpenEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndGearOpenStart = New System.Windows.Forms.TextBox()
        Me.lblSndGearOpenStart = New System.Windows.Forms.Label()
        Me.cboSndGearOpenStart = New System.Windows.Forms.ComboBox()
        Me.txtSndGearCloseEnd = New System.Windows.Forms.TextBox()
        Me.lblSndGearCloseEnd = New System.Windows.Forms.Label()
        Me.cboSndGearCloseEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndGearCloseStart = New System.Windows.Forms.TextBox()
        Me.lblSndGearCloseStart = New System.Windows.Forms.Label()
        Me.cboSndGearCloseStart = New System.Windows.Forms.ComboBox()
        Me.txtSndWheelBrakes = New System.Windows.Forms.TextBox()
        Me.lblSndWheelBrakes = New System.Windows.Forms.Label()
        Me.cboSndWheelBrakes = New System.Windows.Forms.ComboBox()
        Me.txtSndTouchDown = New System.Windows.Forms.TextBox()
        Me.lblSndTouchDown = New System.Windows.Forms.Label()
        Me.cboSndTouchDown = New System.Windows.Forms.ComboBox()
        Me.grpSoundBitchingBetty = New System.Windows.Forms.GroupBox()
        Me.btnSndBBLock = New System.Windows.Forms.Button()
        Me.btnSndBBAltitude = New System.Windows.Forms.Button()
        Me.btnSndBBChaffFlareOut = New System.Windows.Forms.Button()
        Me.btnSndBBChaffFlare = New System.Windows.Forms.Button()
        Me.btnSndBBFlare = New System.Windows.Forms.Button()
        Me.btnSndBBChaffFlareLow = New System.Windows.Forms.Button()
        Me.btnSndBBBeeps = New System.Windows.Forms.Button()
        Me.btnSndBBCaution = New System.Windows.Forms.Button()
        Me.btnSndBBWarning = New System.Windows.Forms.Button()
        Me.btnSndBBBingo = New System.Windows.Forms.Button()
        Me.btnSndBBPullup = New System.Windows.Forms.Button()
        Me.txtSndBBBeeps = New System.Windows.Forms.TextBox()
        Me.lblSndBBBeeps = New System.Windows.Forms.Label()
        Me.cboSndBBBeeps = New System.Windows.Forms.ComboBox()
        Me.txtSndBBLock = New System.Windows.Forms.TextBox()
        Me.lblSndBBLock = New System.Windows.Forms.Label()
        Me.cboSndBBLock = New System.Windows.Forms.ComboBox()
        Me.txtSndBBAltitude = New System.Windows.Forms.TextBox()
        Me.lblSndBBAltitude = New System.Windows.Forms.Label()
        Me.cboSndBBAltitude = New System.Windows.Forms.ComboBox()
        Me.txtSndBBChaffFlareOut = New System.Windows.Forms.TextBox()
        Me.lblSndBBChaffFlareOut = New System.Windows.Forms.Label()
        Me.cboSndBBChaffFlareOut = New System.Windows.Forms.ComboBox()
        Me.txtSndBBChaffFlare = New System.Windows.Forms.TextBox()
        Me.lblSndBBChaffFlare = New System.Windows.Forms.Label()
        Me.cboSndBBChaffFlare = New System.Windows.Forms.ComboBox()
        Me.txtSndBBFlare = New System.Windows.Forms.TextBox()
        Me.lblSndBBFlare = New System.Windows.Forms.Label()
        Me.cboSndBBFlare = New System.Windows.Forms.ComboBox()
        Me.txtSndBBChaffFlareLow = New System.Windows.Forms.TextBox()
        Me.SndBBChaffFlareLow = New System.Windows.Forms.Label()
        Me.cboSndBBChaffFlareLow = New System.Windows.Forms.ComboBox()
        Me.txtSndBBCaution = New System.Windows.Forms.TextBox()
        Me.lblSndBBCaution = New System.Windows.Forms.Label()
        Me.cboSndBBCaution = New System.Windows.Forms.ComboBox()
        Me.txtSndBBWarning = New System.Windows.Forms.TextBox()
        Me.lblSndBBWarning = New System.Windows.Forms.Label()
        Me.cboSndBBWarning = New System.Windows.Forms.ComboBox()
        Me.txtSndBBBingo = New System.Windows.Forms.TextBox()
        Me.lblSndBBBingo = New System.Windows.Forms.Label()
        Me.cboSndBBBingo = New System.Windows.Forms.ComboBox()
        Me.txtSndBBPullup = New System.Windows.Forms.TextBox()
        Me.lblSndBBPullup = New System.Windows.Forms.Label()
        Me.cboSndBBPullup = New System.Windows.Forms.ComboBox()
        Me.grpSoundGun = New System.Windows.Forms.GroupBox()
        Me.btnSndGunEnd = New System.Windows.Forms.Button()
        Me.btnSndGunLoop = New System.Windows.Forms.Button()
        Me.btnSndGunStart = New System.Windows.Forms.Button()
        Me.txtSndGunEnd = New System.Windows.Forms.TextBox()
        Me.lblSndGunEnd = New System.Windows.Forms.Label()
        Me.cboSndGunEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndGunLoop = New System.Windows.Forms.TextBox()
        Me.lblSndGunLoop = New System.Windows.Forms.Label()
        Me.cboSndGunLoop = New System.Windows.Forms.ComboBox()
        Me.txtSndGunStart = New System.Windows.Forms.TextBox()
        Me.lblSndGunStart = New System.Windows.Forms.Label()
        Me.cboSndGunStart = New System.Windows.Forms.ComboBox()
        Me.grpSoundOverSpd = New System.Windows.Forms.GroupBox()
        Me.btnSndLowSpeed = New System.Windows.Forms.Button()
        Me.btnSndOverSpeed2 = New System.Windows.Forms.Button()
        Me.btnSndOverSpeed1 = New System.Windows.Forms.Button()
        Me.txtSndLowSpeed = New System.Windows.Forms.TextBox()
        Me.lblSndLowSpeed = New System.Windows.Forms.Label()
        Me.cboSndLowSpeed = New System.Windows.Forms.ComboBox()
        Me.txtsndOverSpeed2 = New System.Windows.Forms.TextBox()
        Me.lblSndOverSpeed2 = New System.Windows.Forms.Label()
        Me.cboSndOverSpeed2 = New System.Windows.Forms.ComboBox()
        Me.txtSndOverSpeed1 = New System.Windows.Forms.TextBox()
        Me.lblSndOverSpeed1 = New System.Windows.Forms.Label()
        Me.cboSndOverSpeed1 = New System.Windows.Forms.ComboBox()
        Me.grpSoundSpeedBrake = New System.Windows.Forms.GroupBox()
        Me.btnSndDragChute = New System.Windows.Forms.Button()
        Me.btnSndSpdBrakeWind = New System.Windows.Forms.Button()
        Me.btnSndSpdBrakeEnd = New System.Windows.Forms.Button()
        Me.btnSndSpdBrakeLoop = New System.Windows.Forms.Button()
        Me.btnSndSpdBrakeStart = New System.Windows.Forms.Button()
        Me.txtSndDragChute = New System.Windows.Forms.TextBox()
        Me.lblSndDragChute = New System.Windows.Forms.Label()
        Me.cboSndDragChute = New System.Windows.Forms.ComboBox()
        Me.txtSndSpdBrakeWind = New System.Windows.Forms.TextBox()
        Me.lblSndSpdBrakeWind = New System.Windows.Forms.Label()
        Me.cboSndSpdBrakeWind = New System.Windows.Forms.ComboBox()
        Me.txtSndSpdBrakeEnd = New System.Windows.Forms.TextBox()
        Me.lblSndSpdBrakeEnd = New System.Windows.Forms.Label()
        Me.cboSndSpdBrakeEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndSpdBrakeLoop = New System.Windows.Forms.TextBox()
        Me.lblSndSpdBrakeLoop = New System.Windows.Forms.Label()
        Me.cboSndSpdBrakeLoop = New System.Windows.Forms.ComboBox()
        Me.txtSndSpdBrakeStart = New System.Windows.Forms.TextBox()
        Me.lblSndSpdBrakeStart = New System.Windows.Forms.Label()
        Me.cboSndSpdBrakeStart = New System.Windows.Forms.ComboBox()
        Me.grpEject = New System.Windows.Forms.GroupBox()
        Me.btnSndEject = New System.Windows.Forms.Button()
        Me.txtSndEject = New System.Windows.Forms.TextBox()
        Me.lblSndEject = New System.Windows.Forms.Label()
        Me.cboSndEject = New System.Windows.Forms.ComboBox()
        Me.grpSoundCockpit = New System.Windows.Forms.GroupBox()
        Me.btnRadioBuzz = New System.Windows.Forms.Button()
        Me.btnBattery = New System.Windows.Forms.Button()
        Me.txtSndRadioBuzz = New System.Windows.Forms.TextBox()
        Me.lblSndRadioBuzz = New System.Windows.Forms.Label()
        Me.cboSndRadioBuzz = New System.Windows.Forms.ComboBox()
        Me.txtSndBattery = New System.Windows.Forms.TextBox()
        Me.lblSndBattery = New System.Windows.Forms.Label()
        Me.cboSndBattery = New System.Windows.Forms.ComboBox()
        Me.grpSoundExternal = New System.Windows.Forms.GroupBox()
        Me.lblSndExternalVolVal = New System.Windows.Forms.Label()
        Me.trbSndExternalVol = New System.Windows.Forms.TrackBar()
        Me.txtSndExternalVol = New System.Windows.Forms.TextBox()
        Me.lblSndExternalVol = New System.Windows.Forms.Label()
        Me.grpSoundJfs = New System.Windows.Forms.GroupBox()
        Me.btnSndJFSendInt = New System.Windows.Forms.Button()
        Me.btnSndJFSLoopInt = New System.Windows.Forms.Button()
        Me.btnSndJFSStartInt = New System.Windows.Forms.Button()
        Me.btnSndJFSEnd = New System.Windows.Forms.Button()
        Me.btnSndJFSLoop = New System.Windows.Forms.Button()
        Me.btnSndJFSStart = New System.Windows.Forms.Button()
        Me.txtSndJFSendInt = New System.Windows.Forms.TextBox()
        Me.lblSndJFSendInt = New System.Windows.Forms.Label()
        Me.cboSndJFSendInt = New System.Windows.Forms.ComboBox()
        Me.txtSndJFSLoopInt = New System.Windows.Forms.TextBox()
        Me.lblSndJFSLoopInt = New System.Windows.Forms.Label()
        Me.cboSndJFSLoopInt = New System.Windows.Forms.ComboBox()
        Me.txtSndJFSStartInt = New System.Windows.Forms.TextBox()
        Me.lblSndJFSStartInt = New System.Windows.Forms.Label()
        Me.cboSndJFSStartInt = New System.Windows.Forms.ComboBox()
        Me.txtSndJFSEnd = New System.Windows.Forms.TextBox()
        Me.lblSndJFSEnd = New System.Windows.Forms.Label()
        Me.cboSndJFSEnd = New System.Windows.Forms.ComboBox()
        Me.txtSndJFSLoop = New System.Windows.Forms.TextBox()
        Me.lblSndJFSLoop = New System.Windows.Forms.Label()
        Me.cboSndJFSLoop = New System.Windows.Forms.ComboBox()
        Me.txtSndJFSStart = New System.Windows.Forms.TextBox()
        Me.lblSndJFSStart = New System.Windows.Forms.Label()
        Me.cboSndJFSStart = New System.Windows.Forms.ComboBox()
        Me.grpSoundWind.SuspendLayout()
        Me.grpSoundCanopy.SuspendLayout()
        Me.grpSoundHook.SuspendLayout()
        Me.grpSoundFlaps.SuspendLayout()
        Me.grpSoundGear.SuspendLayout()
        Me.grpSoundBitchingBetty.SuspendLayout()
        Me.grpSoundGun.SuspendLayout()
        Me.grpSoundOverSpd.SuspendLayout()
        Me.grpSoundSpeedBrake.SuspendLayout()
        Me.grpEject.SuspendLayout()
        Me.grpSoundCockpit.SuspendLayout()
        Me.grpSoundExternal.SuspendLayout()
        CType(Me.trbSndExternalVol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSoundJfs.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSoundWind
        '
        Me.grpSoundWind.Controls.Add(Me.btnSndWind)
        Me.grpSoundWind.Controls.Add(Me.chbSndWindInclude)
        Me.grpSoundWind.Controls.Add(Me.txtSndWind)
        Me.grpSoundWind.Controls.Add(Me.lblSndWind)
        Me.grpSoundWind.Controls.Add(Me.cboSndWind)
        Me.grpSoundWind.ForeColor = System.Drawing.Color.Black
        Me.grpSoundWind.Location = New System.Drawing.Point(415, 449)
        Me.grpSoundWind.Name = "grpSoundWind"
        Me.grpSoundWind.Size = New System.Drawing.Size(400, 50)
        Me.grpSoundWind.TabIndex = 135
        Me.grpSoundWind.TabStop = False
        Me.grpSoundWind.Text = "Wind"
        '
        'btnSndWind
        '
        Me.btnSndWind.BackgroundImage = CType(resources.GetObject("btnSndWind.BackgroundImage"), System.Drawing.Image)
        Me.btnSndWind.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndWind.Location = New System.Drawing.Point(285, 18)
        Me.btnSndWind.Name = "btnSndWind"
        Me.btnSndWind.Size = New System.Drawing.Size(24, 24)
        Me.btnSndWind.TabIndex = 117
        Me.btnSndWind.UseVisualStyleBackColor = True
        '
        'chbSndWindInclude
        '
        Me.chbSndWindInclude.AutoSize = True
        Me.chbSndWindInclude.Checked = True
        Me.chbSndWindInclude.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbSndWindInclude.Location = New System.Drawing.Point(11, 23)
        Me.chbSndWindInclude.Name = "chbSndWindInclude"
        Me.chbSndWindInclude.Size = New System.Drawing.Size(15, 14)
        Me.chbSndWindInclude.TabIndex = 127
        Me.chbSndWindInclude.UseVisualStyleBackColor = True
        '
        'txtSndWind
        '
        Me.txtSndWind.Location = New System.Drawing.Point(314, 19)
        Me.txtSndWind.Name = "txtSndWind"
        Me.txtSndWind.Size = New System.Drawing.Size(80, 20)
        Me.txtSndWind.TabIndex = 106
        '
        'lblSndWind
        '
        Me.lblSndWind.Location = New System.Drawing.Point(41, 22)
        Me.lblSndWind.Name = "lblSndWind"
        Me.lblSndWind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndWind.Size = New System.Drawing.Size(43, 14)
        Me.lblSndWind.TabIndex = 105
        Me.lblSndWind.Text = "Wind"
        '
        'cboSndWind
        '
        Me.cboSndWind.FormattingEnabled = True
        Me.cboSndWind.Location = New System.Drawing.Point(99, 18)
        Me.cboSndWind.Name = "cboSndWind"
        Me.cboSndWind.Size = New System.Drawing.Size(180, 22)
        Me.cboSndWind.TabIndex = 104
        '
        'grpSoundCanopy
        '
        Me.grpSoundCanopy.Controls.Add(Me.btnSndCanopyCloseEnd)
        Me.grpSoundCanopy.Controls.Add(Me.btnSndCanopyCloseLoop)
        Me.grpSoundCanopy.Controls.Add(Me.btnSndCanopyCloseStart)
        Me.grpSoundCanopy.Controls.Add(Me.btnSndCanopyOpenEnd)
        Me.grpSoundCanopy.Controls.Add(Me.btnSndCanopyOpenLoop)
        Me.grpSoundCanopy.Controls.Add(Me.btnSndCanopyOpenStart)
        Me.grpSoundCanopy.Controls.Add(Me.txtSndCanopyCloseLoop)
        Me.grpSoundCanopy.Controls.Add(Me.lblSndCanopyCloseLoop)
        Me.grpSoundCanopy.Controls.Add(Me.cboSndCanopyCloseLoop)
        Me.grpSoundCanopy.Controls.Add(Me.txtSndCanopyOpenEnd)
        Me.grpSoundCanopy.Controls.Add(Me.lblSndCanopyOpenEnd)
        Me.grpSoundCanopy.Controls.Add(Me.cboSndCanopyOpenEnd)
        Me.grpSoundCanopy.Controls.Add(Me.txtSndCanopyOpenStart)
        Me.grpSoundCanopy.Controls.Add(Me.lblSndCanopyOpenStart)
        Me.grpSoundCanopy.Controls.Add(Me.cboSndCanopyOpenStart)
        Me.grpSoundCanopy.Controls.Add(Me.txtSndCanopyCloseEnd)
        Me.grpSoundCanopy.Controls.Add(Me.lblSndCanopyCloseEnd)
        Me.grpSoundCanopy.Controls.Add(Me.cboSndCanopyCloseEnd)
        Me.grpSoundCanopy.Controls.Add(Me.txtSndCanopyCloseStart)
        Me.grpSoundCanopy.Controls.Add(Me.lblSndCanopyCloseStart)
        Me.grpSoundCanopy.Controls.Add(Me.cboSndCanopyCloseStart)
        Me.grpSoundCanopy.Controls.Add(Me.txtSndCanopyOpenLoop)
        Me.grpSoundCanopy.Controls.Add(Me.lblSndCanopyOpenLoop)
        Me.grpSoundCanopy.Controls.Add(Me.cboSndCanopyOpenLoop)
        Me.grpSoundCanopy.ForeColor = System.Drawing.Color.Black
        Me.grpSoundCanopy.Location = New System.Drawing.Point(825, 226)
        Me.grpSoundCanopy.Name = "grpSoundCanopy"
        Me.grpSoundCanopy.Size = New System.Drawing.Size(400, 190)
        Me.grpSoundCanopy.TabIndex = 134
        Me.grpSoundCanopy.TabStop = False
        Me.grpSoundCanopy.Text = "Canopy"
        '
        'btnSndCanopyCloseEnd
        '
        Me.btnSndCanopyCloseEnd.BackgroundImage = CType(resources.GetObject("btnSndCanopyCloseEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndCanopyCloseEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndCanopyCloseEnd.Location = New System.Drawing.Point(284, 157)
        Me.btnSndCanopyCloseEnd.Name = "btnSndCanopyCloseEnd"
        Me.btnSndCanopyCloseEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndCanopyCloseEnd.TabIndex = 141
        Me.btnSndCanopyCloseEnd.UseVisualStyleBackColor = True
        '
        'btnSndCanopyCloseLoop
        '
        Me.btnSndCanopyCloseLoop.BackgroundImage = CType(resources.GetObject("btnSndCanopyCloseLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndCanopyCloseLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndCanopyCloseLoop.Location = New System.Drawing.Point(284, 129)
        Me.btnSndCanopyCloseLoop.Name = "btnSndCanopyCloseLoop"
        Me.btnSndCanopyCloseLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndCanopyCloseLoop.TabIndex = 140
        Me.btnSndCanopyCloseLoop.UseVisualStyleBackColor = True
        '
        'btnSndCanopyCloseStart
        '
        Me.btnSndCanopyCloseStart.BackgroundImage = CType(resources.GetObject("btnSndCanopyCloseStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndCanopyCloseStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndCanopyCloseStart.Location = New System.Drawing.Point(284, 102)
        Me.btnSndCanopyCloseStart.Name = "btnSndCanopyCloseStart"
        Me.btnSndCanopyCloseStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndCanopyCloseStart.TabIndex = 139
        Me.btnSndCanopyCloseStart.UseVisualStyleBackColor = True
        '
        'btnSndCanopyOpenEnd
        '
        Me.btnSndCanopyOpenEnd.BackgroundImage = CType(resources.GetObject("btnSndCanopyOpenEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndCanopyOpenEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndCanopyOpenEnd.Location = New System.Drawing.Point(284, 72)
        Me.btnSndCanopyOpenEnd.Name = "btnSndCanopyOpenEnd"
        Me.btnSndCanopyOpenEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndCanopyOpenEnd.TabIndex = 138
        Me.btnSndCanopyOpenEnd.UseVisualStyleBackColor = True
        '
        'btnSndCanopyOpenLoop
        '
        Me.btnSndCanopyOpenLoop.BackgroundImage = CType(resources.GetObject("btnSndCanopyOpenLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndCanopyOpenLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndCanopyOpenLoop.Location = New System.Drawing.Point(284, 45)
        Me.btnSndCanopyOpenLoop.Name = "btnSndCanopyOpenLoop"
        Me.btnSndCanopyOpenLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndCanopyOpenLoop.TabIndex = 137
        Me.btnSndCanopyOpenLoop.UseVisualStyleBackColor = True
        '
        'btnSndCanopyOpenStart
        '
        Me.btnSndCanopyOpenStart.BackgroundImage = CType(resources.GetObject("btnSndCanopyOpenStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndCanopyOpenStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndCanopyOpenStart.Location = New System.Drawing.Point(284, 17)
        Me.btnSndCanopyOpenStart.Name = "btnSndCanopyOpenStart"
        Me.btnSndCanopyOpenStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndCanopyOpenStart.TabIndex = 136
        Me.btnSndCanopyOpenStart.UseVisualStyleBackColor = True
        '
        'txtSndCanopyCloseLoop
        '
        Me.txtSndCanopyCloseLoop.Location = New System.Drawing.Point(314, 132)
        Me.txtSndCanopyCloseLoop.Name = "txtSndCanopyCloseLoop"
        Me.txtSndCanopyCloseLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndCanopyCloseLoop.TabIndex = 124
        '
        'lblSndCanopyCloseLoop
        '
        Me.lblSndCanopyCloseLoop.Location = New System.Drawing.Point(3, 135)
        Me.lblSndCanopyCloseLoop.Name = "lblSndCanopyCloseLoop"
        Me.lblSndCanopyCloseLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndCanopyCloseLoop.Size = New System.Drawing.Size(90, 14)
        Me.lblSndCanopyCloseLoop.TabIndex = 123
        Me.lblSndCanopyCloseLoop.Text = "Can Close Loop"
        '
        'cboSndCanopyCloseLoop
        '
        Me.cboSndCanopyCloseLoop.FormattingEnabled = True
        Me.cboSndCanopyCloseLoop.Location = New System.Drawing.Point(99, 131)
        Me.cboSndCanopyCloseLoop.Name = "cboSndCanopyCloseLoop"
        Me.cboSndCanopyCloseLoop.Size = New System.Drawing.Size(180, 22)
        Me.cboSndCanopyCloseLoop.TabIndex = 122
        '
        'txtSndCanopyOpenEnd
        '
        Me.txtSndCanopyOpenEnd.Location = New System.Drawing.Point(314, 76)
        Me.txtSndCanopyOpenEnd.Name = "txtSndCanopyOpenEnd"
        Me.txtSndCanopyOpenEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndCanopyOpenEnd.TabIndex = 121
        '
        'lblSndCanopyOpenEnd
        '
        Me.lblSndCanopyOpenEnd.Location = New System.Drawing.Point(3, 79)
        Me.lblSndCanopyOpenEnd.Name = "lblSndCanopyOpenEnd"
        Me.lblSndCanopyOpenEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndCanopyOpenEnd.Size = New System.Drawing.Size(90, 14)
        Me.lblSndCanopyOpenEnd.TabIndex = 120
        Me.lblSndCanopyOpenEnd.Text = "Can Open End"
        '
        'cboSndCanopyOpenEnd
        '
        Me.cboSndCanopyOpenEnd.FormattingEnabled = True
        Me.cboSndCanopyOpenEnd.Location = New System.Drawing.Point(99, 75)
        Me.cboSndCanopyOpenEnd.Name = "cboSndCanopyOpenEnd"
        Me.cboSndCanopyOpenEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndCanopyOpenEnd.TabIndex = 119
        '
        'txtSndCanopyOpenStart
        '
        Me.txtSndCanopyOpenStart.Location = New System.Drawing.Point(314, 20)
        Me.txtSndCanopyOpenStart.Name = "txtSndCanopyOpenStart"
        Me.txtSndCanopyOpenStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndCanopyOpenStart.TabIndex = 118
        '
        'lblSndCanopyOpenStart
        '
        Me.lblSndCanopyOpenStart.Location = New System.Drawing.Point(3, 23)
        Me.lblSndCanopyOpenStart.Name = "lblSndCanopyOpenStart"
        Me.lblSndCanopyOpenStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndCanopyOpenStart.Size = New System.Drawing.Size(90, 14)
        Me.lblSndCanopyOpenStart.TabIndex = 117
        Me.lblSndCanopyOpenStart.Text = "Can Open Start"
        '
        'cboSndCanopyOpenStart
        '
        Me.cboSndCanopyOpenStart.FormattingEnabled = True
        Me.cboSndCanopyOpenStart.Location = New System.Drawing.Point(99, 19)
        Me.cboSndCanopyOpenStart.Name = "cboSndCanopyOpenStart"
        Me.cboSndCanopyOpenStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndCanopyOpenStart.TabIndex = 116
        '
        'txtSndCanopyCloseEnd
        '
        Me.txtSndCanopyCloseEnd.Location = New System.Drawing.Point(314, 160)
        Me.txtSndCanopyCloseEnd.Name = "txtSndCanopyCloseEnd"
        Me.txtSndCanopyCloseEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndCanopyCloseEnd.TabIndex = 115
        '
        'lblSndCanopyCloseEnd
        '
        Me.lblSndCanopyCloseEnd.Location = New System.Drawing.Point(3, 163)
        Me.lblSndCanopyCloseEnd.Name = "lblSndCanopyCloseEnd"
        Me.lblSndCanopyCloseEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndCanopyCloseEnd.Size = New System.Drawing.Size(90, 14)
        Me.lblSndCanopyCloseEnd.TabIndex = 114
        Me.lblSndCanopyCloseEnd.Text = "Can Close End"
        '
        'cboSndCanopyCloseEnd
        '
        Me.cboSndCanopyCloseEnd.FormattingEnabled = True
        Me.cboSndCanopyCloseEnd.Location = New System.Drawing.Point(99, 159)
        Me.cboSndCanopyCloseEnd.Name = "cboSndCanopyCloseEnd"
        Me.cboSndCanopyCloseEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndCanopyCloseEnd.TabIndex = 113
        '
        'txtSndCanopyCloseStart
        '
        Me.txtSndCanopyCloseStart.Location = New System.Drawing.Point(314, 104)
        Me.txtSndCanopyCloseStart.Name = "txtSndCanopyCloseStart"
        Me.txtSndCanopyCloseStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndCanopyCloseStart.TabIndex = 112
        '
        'lblSndCanopyCloseStart
        '
        Me.lblSndCanopyCloseStart.Location = New System.Drawing.Point(3, 107)
        Me.lblSndCanopyCloseStart.Name = "lblSndCanopyCloseStart"
        Me.lblSndCanopyCloseStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndCanopyCloseStart.Size = New System.Drawing.Size(90, 14)
        Me.lblSndCanopyCloseStart.TabIndex = 111
        Me.lblSndCanopyCloseStart.Text = "Can Close Start"
        '
        'cboSndCanopyCloseStart
        '
        Me.cboSndCanopyCloseStart.FormattingEnabled = True
        Me.cboSndCanopyCloseStart.Location = New System.Drawing.Point(99, 103)
        Me.cboSndCanopyCloseStart.Name = "cboSndCanopyCloseStart"
        Me.cboSndCanopyCloseStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndCanopyCloseStart.TabIndex = 110
        '
        'txtSndCanopyOpenLoop
        '
        Me.txtSndCanopyOpenLoop.Location = New System.Drawing.Point(314, 48)
        Me.txtSndCanopyOpenLoop.Name = "txtSndCanopyOpenLoop"
        Me.txtSndCanopyOpenLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndCanopyOpenLoop.TabIndex = 109
        '
        'lblSndCanopyOpenLoop
        '
        Me.lblSndCanopyOpenLoop.Location = New System.Drawing.Point(3, 51)
        Me.lblSndCanopyOpenLoop.Name = "lblSndCanopyOpenLoop"
        Me.lblSndCanopyOpenLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndCanopyOpenLoop.Size = New System.Drawing.Size(90, 14)
        Me.lblSndCanopyOpenLoop.TabIndex = 108
        Me.lblSndCanopyOpenLoop.Text = "Can Open Loop"
        '
        'cboSndCanopyOpenLoop
        '
        Me.cboSndCanopyOpenLoop.FormattingEnabled = True
        Me.cboSndCanopyOpenLoop.Location = New System.Drawing.Point(99, 47)
        Me.cboSndCanopyOpenLoop.Name = "cboSndCanopyOpenLoop"
        Me.cboSndCanopyOpenLoop.Size = New System.Drawing.Size(180, 22)
        Me.cboSndCanopyOpenLoop.TabIndex = 107
        '
        'grpSoundHook
        '
        Me.grpSoundHook.Controls.Add(Me.btnSndHookEnd)
        Me.grpSoundHook.Controls.Add(Me.btnSndHookLoop)
        Me.grpSoundHook.Controls.Add(Me.btnSndHookStart)
        Me.grpSoundHook.Controls.Add(Me.txtSndHookEnd)
        Me.grpSoundHook.Controls.Add(Me.lblSndHookEnd)
        Me.grpSoundHook.Controls.Add(Me.cboSndHookEnd)
        Me.grpSoundHook.Controls.Add(Me.txtSndHookLoop)
        Me.grpSoundHook.Controls.Add(Me.lblSndHookLoop)
        Me.grpSoundHook.Controls.Add(Me.cboSndHookLoop)
        Me.grpSoundHook.Controls.Add(Me.txtSndHookStart)
        Me.grpSoundHook.Controls.Add(Me.lblSndHookStart)
        Me.grpSoundHook.Controls.Add(Me.cboSndHookStart)
        Me.grpSoundHook.ForeColor = System.Drawing.Color.Black
        Me.grpSoundHook.Location = New System.Drawing.Point(3, 449)
        Me.grpSoundHook.Name = "grpSoundHook"
        Me.grpSoundHook.Size = New System.Drawing.Size(400, 104)
        Me.grpSoundHook.TabIndex = 133
        Me.grpSoundHook.TabStop = False
        Me.grpSoundHook.Text = "Hook"
        '
        'btnSndHookEnd
        '
        Me.btnSndHookEnd.BackgroundImage = CType(resources.GetObject("btnSndHookEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndHookEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndHookEnd.Location = New System.Drawing.Point(284, 74)
        Me.btnSndHookEnd.Name = "btnSndHookEnd"
        Me.btnSndHookEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndHookEnd.TabIndex = 119
        Me.btnSndHookEnd.UseVisualStyleBackColor = True
        '
        'btnSndHookLoop
        '
        Me.btnSndHookLoop.BackgroundImage = CType(resources.GetObject("btnSndHookLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndHookLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndHookLoop.Location = New System.Drawing.Point(284, 46)
        Me.btnSndHookLoop.Name = "btnSndHookLoop"
        Me.btnSndHookLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndHookLoop.TabIndex = 118
        Me.btnSndHookLoop.UseVisualStyleBackColor = True
        '
        'btnSndHookStart
        '
        Me.btnSndHookStart.BackgroundImage = CType(resources.GetObject("btnSndHookStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndHookStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndHookStart.Location = New System.Drawing.Point(284, 18)
        Me.btnSndHookStart.Name = "btnSndHookStart"
        Me.btnSndHookStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndHookStart.TabIndex = 117
        Me.btnSndHookStart.UseVisualStyleBackColor = True
        '
        'txtSndHookEnd
        '
        Me.txtSndHookEnd.Location = New System.Drawing.Point(314, 75)
        Me.txtSndHookEnd.Name = "txtSndHookEnd"
        Me.txtSndHookEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndHookEnd.TabIndex = 103
        '
        'lblSndHookEnd
        '
        Me.lblSndHookEnd.Location = New System.Drawing.Point(4, 78)
        Me.lblSndHookEnd.Name = "lblSndHookEnd"
        Me.lblSndHookEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndHookEnd.Size = New System.Drawing.Size(80, 14)
        Me.lblSndHookEnd.TabIndex = 102
        Me.lblSndHookEnd.Text = "Hook End"
        '
        'cboSndHookEnd
        '
        Me.cboSndHookEnd.FormattingEnabled = True
        Me.cboSndHookEnd.Location = New System.Drawing.Point(98, 75)
        Me.cboSndHookEnd.Name = "cboSndHookEnd"
        Me.cboSndHookEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndHookEnd.TabIndex = 101
        '
        'txtSndHookLoop
        '
        Me.txtSndHookLoop.Location = New System.Drawing.Point(314, 47)
        Me.txtSndHookLoop.Name = "txtSndHookLoop"
        Me.txtSndHookLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndHookLoop.TabIndex = 100
        '
        'lblSndHookLoop
        '
        Me.lblSndHookLoop.Location = New System.Drawing.Point(4, 50)
        Me.lblSndHookLoop.Name = "lblSndHookLoop"
        Me.lblSndHookLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndHookLoop.Size = New System.Drawing.Size(80, 14)
        Me.lblSndHookLoop.TabIndex = 99
        Me.lblSndHookLoop.Text = "Hook Loop"
        '
        'cboSndHookLoop
        '
        Me.cboSndHookLoop.FormattingEnabled = True
        Me.cboSndHookLoop.Location = New System.Drawing.Point(98, 47)
        Me.cboSndHookLoop.Name = "cboSndHookLoop"
        Me.cboSndHookLoop.Size = New System.Drawing.Size(180, 22)
        Me.cboSndHookLoop.TabIndex = 98
        '
        'txtSndHookStart
        '
        Me.txtSndHookStart.Location = New System.Drawing.Point(314, 19)
        Me.txtSndHookStart.Name = "txtSndHookStart"
        Me.txtSndHookStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndHookStart.TabIndex = 97
        '
        'lblSndHookStart
        '
        Me.lblSndHookStart.Location = New System.Drawing.Point(4, 22)
        Me.lblSndHookStart.Name = "lblSndHookStart"
        Me.lblSndHookStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndHookStart.Size = New System.Drawing.Size(80, 14)
        Me.lblSndHookStart.TabIndex = 96
        Me.lblSndHookStart.Text = "Hook Start"
        '
        'cboSndHookStart
        '
        Me.cboSndHookStart.FormattingEnabled = True
        Me.cboSndHookStart.Location = New System.Drawing.Point(98, 19)
        Me.cboSndHookStart.Name = "cboSndHookStart"
        Me.cboSndHookStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndHookStart.TabIndex = 95
        '
        'grpSoundFlaps
        '
        Me.grpSoundFlaps.Controls.Add(Me.btnSndFlapEnd)
        Me.grpSoundFlaps.Controls.Add(Me.btnSndFlapLoop)
        Me.grpSoundFlaps.Controls.Add(Me.btnSndFlapStart)
        Me.grpSoundFlaps.Controls.Add(Me.txtSndFlapEnd)
        Me.grpSoundFlaps.Controls.Add(Me.lblSndFlapEnd)
        Me.grpSoundFlaps.Controls.Add(Me.cboSndFlapEnd)
        Me.grpSoundFlaps.Controls.Add(Me.txtSndFlapLoop)
        Me.grpSoundFlaps.Controls.Add(Me.lblSndFlapLoop)
        Me.grpSoundFlaps.Controls.Add(Me.cboSndFlapLoop)
        Me.grpSoundFlaps.Controls.Add(Me.txtSndFlapStart)
        Me.grpSoundFlaps.Controls.Add(Me.lblSndFlapStart)
        Me.grpSoundFlaps.Controls.Add(Me.cboSndFlapStart)
        Me.grpSoundFlaps.ForeColor = System.Drawing.Color.Black
        Me.grpSoundFlaps.Location = New System.Drawing.Point(3, 339)
        Me.grpSoundFlaps.Name = "grpSoundFlaps"
        Me.grpSoundFlaps.Size = New System.Drawing.Size(400, 104)
        Me.grpSoundFlaps.TabIndex = 132
        Me.grpSoundFlaps.TabStop = False
        Me.grpSoundFlaps.Text = "Flaps"
        '
        'btnSndFlapEnd
        '
        Me.btnSndFlapEnd.BackgroundImage = CType(resources.GetObject("btnSndFlapEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndFlapEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndFlapEnd.Location = New System.Drawing.Point(284, 73)
        Me.btnSndFlapEnd.Name = "btnSndFlapEnd"
        Me.btnSndFlapEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndFlapEnd.TabIndex = 116
        Me.btnSndFlapEnd.UseVisualStyleBackColor = True
        '
        'btnSndFlapLoop
        '
        Me.btnSndFlapLoop.BackgroundImage = CType(resources.GetObject("btnSndFlapLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndFlapLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndFlapLoop.Location = New System.Drawing.Point(284, 45)
        Me.btnSndFlapLoop.Name = "btnSndFlapLoop"
        Me.btnSndFlapLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndFlapLoop.TabIndex = 115
        Me.btnSndFlapLoop.UseVisualStyleBackColor = True
        '
        'btnSndFlapStart
        '
        Me.btnSndFlapStart.BackgroundImage = CType(resources.GetObject("btnSndFlapStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndFlapStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndFlapStart.Location = New System.Drawing.Point(284, 17)
        Me.btnSndFlapStart.Name = "btnSndFlapStart"
        Me.btnSndFlapStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndFlapStart.TabIndex = 114
        Me.btnSndFlapStart.UseVisualStyleBackColor = True
        '
        'txtSndFlapEnd
        '
        Me.txtSndFlapEnd.Location = New System.Drawing.Point(314, 74)
        Me.txtSndFlapEnd.Name = "txtSndFlapEnd"
        Me.txtSndFlapEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndFlapEnd.TabIndex = 103
        '
        'lblSndFlapEnd
        '
        Me.lblSndFlapEnd.Location = New System.Drawing.Point(4, 78)
        Me.lblSndFlapEnd.Name = "lblSndFlapEnd"
        Me.lblSndFlapEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndFlapEnd.Size = New System.Drawing.Size(80, 14)
        Me.lblSndFlapEnd.TabIndex = 102
        Me.lblSndFlapEnd.Text = "Flap End"
        '
        'cboSndFlapEnd
        '
        Me.cboSndFlapEnd.FormattingEnabled = True
        Me.cboSndFlapEnd.Location = New System.Drawing.Point(98, 74)
        Me.cboSndFlapEnd.Name = "cboSndFlapEnd"
        Me.cboSndFlapEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndFlapEnd.TabIndex = 101
        '
        'txtSndFlapLoop
        '
        Me.txtSndFlapLoop.Location = New System.Drawing.Point(314, 46)
        Me.txtSndFlapLoop.Name = "txtSndFlapLoop"
        Me.txtSndFlapLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndFlapLoop.TabIndex = 100
        '
        'lblSndFlapLoop
        '
        Me.lblSndFlapLoop.Location = New System.Drawing.Point(4, 50)
        Me.lblSndFlapLoop.Name = "lblSndFlapLoop"
        Me.lblSndFlapLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndFlapLoop.Size = New System.Drawing.Size(80, 14)
        Me.lblSndFlapLoop.TabIndex = 99
        Me.lblSndFlapLoop.Text = "Flap Loop"
        '
        'cboSndFlapLoop
        '
        Me.cboSndFlapLoop.FormattingEnabled = True
        Me.cboSndFlapLoop.Location = New System.Drawing.Point(98, 46)
        Me.cboSndFlapLoop.Name = "cboSndFlapLoop"
        Me.cboSndFlapLoop.Size = New System.Drawing.Size(180, 22)
        Me.cboSndFlapLoop.TabIndex = 98
        '
        'txtSndFlapStart
        '
        Me.txtSndFlapStart.Location = New System.Drawing.Point(314, 18)
        Me.txtSndFlapStart.Name = "txtSndFlapStart"
        Me.txtSndFlapStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndFlapStart.TabIndex = 97
        '
        'lblSndFlapStart
        '
        Me.lblSndFlapStart.Location = New System.Drawing.Point(4, 22)
        Me.lblSndFlapStart.Name = "lblSndFlapStart"
        Me.lblSndFlapStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndFlapStart.Size = New System.Drawing.Size(80, 14)
        Me.lblSndFlapStart.TabIndex = 96
        Me.lblSndFlapStart.Text = "Flap Start"
        '
        'cboSndFlapStart
        '
        Me.cboSndFlapStart.FormattingEnabled = True
        Me.cboSndFlapStart.Location = New System.Drawing.Point(98, 18)
        Me.cboSndFlapStart.Name = "cboSndFlapStart"
        Me.cboSndFlapStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndFlapStart.TabIndex = 95
        '
        'grpSoundGear
        '
        Me.grpSoundGear.Controls.Add(Me.btnSndGearLoop)
        Me.grpSoundGear.Controls.Add(Me.btnSndGearOpenEnd)
        Me.grpSoundGear.Controls.Add(Me.btnSndGearOpenStart)
        Me.grpSoundGear.Controls.Add(Me.btnSndGearCloseEnd)
        Me.grpSoundGear.Controls.Add(Me.btnSndGearCloseStart)
        Me.grpSoundGear.Controls.Add(Me.btnSndWheelBrakes)
        Me.grpSoundGear.Controls.Add(Me.btnSndTouchDown)
        Me.grpSoundGear.Controls.Add(Me.txtSndGearLoop)
        Me.grpSoundGear.Controls.Add(Me.lblSndGearLoop)
        Me.grpSoundGear.Controls.Add(Me.cboSndGearLoop)
        Me.grpSoundGear.Controls.Add(Me.txtSndGearOpenEnd)
        Me.grpSoundGear.Controls.Add(Me.lblSndGearOpenEnd)
        Me.grpSoundGear.Controls.Add(Me.cboSndGearOpenEnd)
        Me.grpSoundGear.Controls.Add(Me.txtSndGearOpenStart)
        Me.grpSoundGear.Controls.Add(Me.lblSndGearOpenStart)
        Me.grpSoundGear.Controls.Add(Me.cboSndGearOpenStart)
        Me.grpSoundGear.Controls.Add(Me.txtSndGearCloseEnd)
        Me.grpSoundGear.Controls.Add(Me.lblSndGearCloseEnd)
        Me.grpSoundGear.Controls.Add(Me.cboSndGearCloseEnd)
        Me.grpSoundGear.Controls.Add(Me.txtSndGearCloseStart)
        Me.grpSoundGear.Controls.Add(Me.lblSndGearCloseStart)
        Me.grpSoundGear.Controls.Add(Me.cboSndGearCloseStart)
        Me.grpSoundGear.Controls.Add(Me.txtSndWheelBrakes)
        Me.grpSoundGear.Controls.Add(Me.lblSndWheelBrakes)
        Me.grpSoundGear.Controls.Add(Me.cboSndWheelBrakes)
        Me.grpSoundGear.Controls.Add(Me.txtSndTouchDown)
        Me.grpSoundGear.Controls.Add(Me.lblSndTouchDown)
        Me.grpSoundGear.Controls.Add(Me.cboSndTouchDown)
        Me.grpSoundGear.ForeColor = System.Drawing.Color.Black
        Me.grpSoundGear.Location = New System.Drawing.Point(825, 3)
        Me.grpSoundGear.Name = "grpSoundGear"
        Me.grpSoundGear.Size = New System.Drawing.Size(400, 216)
        Me.grpSoundGear.TabIndex = 131
        Me.grpSoundGear.TabStop = False
        Me.grpSoundGear.Text = "Gear"
        '
        'btnSndGearLoop
        '
        Me.btnSndGearLoop.BackgroundImage = CType(resources.GetObject("btnSndGearLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGearLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGearLoop.Location = New System.Drawing.Point(285, 184)
        Me.btnSndGearLoop.Name = "btnSndGearLoop"
        Me.btnSndGearLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGearLoop.TabIndex = 135
        Me.btnSndGearLoop.UseVisualStyleBackColor = True
        '
        'btnSndGearOpenEnd
        '
        Me.btnSndGearOpenEnd.BackgroundImage = CType(resources.GetObject("btnSndGearOpenEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGearOpenEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGearOpenEnd.Location = New System.Drawing.Point(285, 157)
        Me.btnSndGearOpenEnd.Name = "btnSndGearOpenEnd"
        Me.btnSndGearOpenEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGearOpenEnd.TabIndex = 134
        Me.btnSndGearOpenEnd.UseVisualStyleBackColor = True
        '
        'btnSndGearOpenStart
        '
        Me.btnSndGearOpenStart.BackgroundImage = CType(resources.GetObject("btnSndGearOpenStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGearOpenStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGearOpenStart.Location = New System.Drawing.Point(285, 128)
        Me.btnSndGearOpenStart.Name = "btnSndGearOpenStart"
        Me.btnSndGearOpenStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGearOpenStart.TabIndex = 133
        Me.btnSndGearOpenStart.UseVisualStyleBackColor = True
        '
        'btnSndGearCloseEnd
        '
        Me.btnSndGearCloseEnd.BackgroundImage = CType(resources.GetObject("btnSndGearCloseEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGearCloseEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGearCloseEnd.Location = New System.Drawing.Point(285, 99)
        Me.btnSndGearCloseEnd.Name = "btnSndGearCloseEnd"
        Me.btnSndGearCloseEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGearCloseEnd.TabIndex = 132
        Me.btnSndGearCloseEnd.UseVisualStyleBackColor = True
        '
        'btnSndGearCloseStart
        '
        Me.btnSndGearCloseStart.BackgroundImage = CType(resources.GetObject("btnSndGearCloseStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGearCloseStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGearCloseStart.Location = New System.Drawing.Point(285, 73)
        Me.btnSndGearCloseStart.Name = "btnSndGearCloseStart"
        Me.btnSndGearCloseStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGearCloseStart.TabIndex = 131
        Me.btnSndGearCloseStart.UseVisualStyleBackColor = True
        '
        'btnSndWheelBrakes
        '
        Me.btnSndWheelBrakes.BackgroundImage = CType(resources.GetObject("btnSndWheelBrakes.BackgroundImage"), System.Drawing.Image)
        Me.btnSndWheelBrakes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndWheelBrakes.Location = New System.Drawing.Point(285, 45)
        Me.btnSndWheelBrakes.Name = "btnSndWheelBrakes"
        Me.btnSndWheelBrakes.Size = New System.Drawing.Size(24, 24)
        Me.btnSndWheelBrakes.TabIndex = 130
        Me.btnSndWheelBrakes.UseVisualStyleBackColor = True
        '
        'btnSndTouchDown
        '
        Me.btnSndTouchDown.BackgroundImage = CType(resources.GetObject("btnSndTouchDown.BackgroundImage"), System.Drawing.Image)
        Me.btnSndTouchDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndTouchDown.Location = New System.Drawing.Point(285, 16)
        Me.btnSndTouchDown.Name = "btnSndTouchDown"
        Me.btnSndTouchDown.Size = New System.Drawing.Size(24, 24)
        Me.btnSndTouchDown.TabIndex = 129
        Me.btnSndTouchDown.UseVisualStyleBackColor = True
        '
        'txtSndGearLoop
        '
        Me.txtSndGearLoop.Location = New System.Drawing.Point(314, 187)
        Me.txtSndGearLoop.Name = "txtSndGearLoop"
        Me.txtSndGearLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGearLoop.TabIndex = 124
        '
        'lblSndGearLoop
        '
        Me.lblSndGearLoop.Location = New System.Drawing.Point(3, 189)
        Me.lblSndGearLoop.Name = "lblSndGearLoop"
        Me.lblSndGearLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGearLoop.Size = New System.Drawing.Size(90, 14)
        Me.lblSndGearLoop.TabIndex = 123
        Me.lblSndGearLoop.Text = "Gear Loop"
        '
        'cboSndGearLoop
        '
        Me.cboSndGearLoop.FormattingEnabled = True
        Me.cboSndGearLoop.Location = New System.Drawing.Point(99, 185)
        Me.cboSndGearLoop.Name = "cboSndGearLoop"
        Me.cboSndGearLoop.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGearLoop.TabIndex = 122
        '
        'txtSndGearOpenEnd
        '
        Me.txtSndGearOpenEnd.Location = New System.Drawing.Point(314, 159)
        Me.txtSndGearOpenEnd.Name = "txtSndGearOpenEnd"
        Me.txtSndGearOpenEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGearOpenEnd.TabIndex = 121
        '
        'lblSndGearOpenEnd
        '
        Me.lblSndGearOpenEnd.Location = New System.Drawing.Point(3, 161)
        Me.lblSndGearOpenEnd.Name = "lblSndGearOpenEnd"
        Me.lblSndGearOpenEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGearOpenEnd.Size = New System.Drawing.Size(90, 14)
        Me.lblSndGearOpenEnd.TabIndex = 120
        Me.lblSndGearOpenEnd.Text = "Gear Open End"
        '
        'cboSndGearOpenEnd
        '
        Me.cboSndGearOpenEnd.FormattingEnabled = True
        Me.cboSndGearOpenEnd.Location = New System.Drawing.Point(99, 157)
        Me.cboSndGearOpenEnd.Name = "cboSndGearOpenEnd"
        Me.cboSndGearOpenEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGearOpenEnd.TabIndex = 119
        '
        'txtSndGearOpenStart
        '
        Me.txtSndGearOpenStart.Location = New System.Drawing.Point(314, 131)
        Me.txtSndGearOpenStart.Name = "txtSndGearOpenStart"
        Me.txtSndGearOpenStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGearOpenStart.TabIndex = 118
        '
        'lblSndGearOpenStart
        '
        Me.lblSndGearOpenStart.Location = New System.Drawing.Point(3, 133)
        Me.lblSndGearOpenStart.Name = "lblSndGearOpenStart"
        Me.lblSndGearOpenStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGearOpenStart.Size = New System.Drawing.Size(90, 14)
        Me.lblSndGearOpenStart.TabIndex = 117
        Me.lblSndGearOpenStart.Text = "Gear Open Start"
        '
        'cboSndGearOpenStart
        '
        Me.cboSndGearOpenStart.FormattingEnabled = True
        Me.cboSndGearOpenStart.Location = New System.Drawing.Point(99, 129)
        Me.cboSndGearOpenStart.Name = "cboSndGearOpenStart"
        Me.cboSndGearOpenStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGearOpenStart.TabIndex = 116
        '
        'txtSndGearCloseEnd
        '
        Me.txtSndGearCloseEnd.Location = New System.Drawing.Point(314, 103)
        Me.txtSndGearCloseEnd.Name = "txtSndGearCloseEnd"
        Me.txtSndGearCloseEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGearCloseEnd.TabIndex = 115
        '
        'lblSndGearCloseEnd
        '
        Me.lblSndGearCloseEnd.Location = New System.Drawing.Point(3, 105)
        Me.lblSndGearCloseEnd.Name = "lblSndGearCloseEnd"
        Me.lblSndGearCloseEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGearCloseEnd.Size = New System.Drawing.Size(90, 14)
        Me.lblSndGearCloseEnd.TabIndex = 114
        Me.lblSndGearCloseEnd.Text = "Gear Close End"
        '
        'cboSndGearCloseEnd
        '
        Me.cboSndGearCloseEnd.FormattingEnabled = True
        Me.cboSndGearCloseEnd.Location = New System.Drawing.Point(99, 101)
        Me.cboSndGearCloseEnd.Name = "cboSndGearCloseEnd"
        Me.cboSndGearCloseEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGearCloseEnd.TabIndex = 113
        '
        'txtSndGearCloseStart
        '
        Me.txtSndGearCloseStart.Location = New System.Drawing.Point(314, 75)
        Me.txtSndGearCloseStart.Name = "txtSndGearCloseStart"
        Me.txtSndGearCloseStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGearCloseStart.TabIndex = 112
        '
        'lblSndGearCloseStart
        '
        Me.lblSndGearCloseStart.Location = New System.Drawing.Point(3, 77)
        Me.lblSndGearCloseStart.Name = "lblSndGearCloseStart"
        Me.lblSndGearCloseStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGearCloseStart.Size = New System.Drawing.Size(90, 14)
        Me.lblSndGearCloseStart.TabIndex = 111
        Me.lblSndGearCloseStart.Text = "Gear Close Start"
        '
        'cboSndGearCloseStart
        '
        Me.cboSndGearCloseStart.FormattingEnabled = True
        Me.cboSndGearCloseStart.Location = New System.Drawing.Point(99, 73)
        Me.cboSndGearCloseStart.Name = "cboSndGearCloseStart"
        Me.cboSndGearCloseStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGearCloseStart.TabIndex = 110
        '
        'txtSndWheelBrakes
        '
        Me.txtSndWheelBrakes.Location = New System.Drawing.Point(314, 47)
        Me.txtSndWheelBrakes.Name = "txtSndWheelBrakes"
        Me.txtSndWheelBrakes.Size = New System.Drawing.Size(80, 20)
        Me.txtSndWheelBrakes.TabIndex = 109
        '
        'lblSndWheelBrakes
        '
        Me.lblSndWheelBrakes.Location = New System.Drawing.Point(3, 49)
        Me.lblSndWheelBrakes.Name = "lblSndWheelBrakes"
        Me.lblSndWheelBrakes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndWheelBrakes.Size = New System.Drawing.Size(90, 14)
        Me.lblSndWheelBrakes.TabIndex = 108
        Me.lblSndWheelBrakes.Text = "Wheel Brakes"
        '
        'cboSndWheelBrakes
        '
        Me.cboSndWheelBrakes.FormattingEnabled = True
        Me.cboSndWheelBrakes.Location = New System.Drawing.Point(99, 45)
        Me.cboSndWheelBrakes.Name = "cboSndWheelBrakes"
        Me.cboSndWheelBrakes.Size = New System.Drawing.Size(180, 22)
        Me.cboSndWheelBrakes.TabIndex = 107
        '
        'txtSndTouchDown
        '
        Me.txtSndTouchDown.Location = New System.Drawing.Point(314, 19)
        Me.txtSndTouchDown.Name = "txtSndTouchDown"
        Me.txtSndTouchDown.Size = New System.Drawing.Size(80, 20)
        Me.txtSndTouchDown.TabIndex = 106
        '
        'lblSndTouchDown
        '
        Me.lblSndTouchDown.Location = New System.Drawing.Point(3, 21)
        Me.lblSndTouchDown.Name = "lblSndTouchDown"
        Me.lblSndTouchDown.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndTouchDown.Size = New System.Drawing.Size(90, 14)
        Me.lblSndTouchDown.TabIndex = 105
        Me.lblSndTouchDown.Text = "Touch Down"
        '
        'cboSndTouchDown
        '
        Me.cboSndTouchDown.FormattingEnabled = True
        Me.cboSndTouchDown.Location = New System.Drawing.Point(99, 17)
        Me.cboSndTouchDown.Name = "cboSndTouchDown"
        Me.cboSndTouchDown.Size = New System.Drawing.Size(180, 22)
        Me.cboSndTouchDown.TabIndex = 104
        '
        'grpSoundBitchingBetty
        '
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBLock)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBAltitude)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBChaffFlareOut)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBChaffFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBChaffFlareLow)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBBeeps)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBCaution)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBWarning)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBBingo)
        Me.grpSoundBitchingBetty.Controls.Add(Me.btnSndBBPullup)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBBeeps)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBBeeps)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBBeeps)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBLock)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBLock)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBLock)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBAltitude)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBAltitude)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBAltitude)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBChaffFlareOut)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBChaffFlareOut)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBChaffFlareOut)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBChaffFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBChaffFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBChaffFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBFlare)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBChaffFlareLow)
        Me.grpSoundBitchingBetty.Controls.Add(Me.SndBBChaffFlareLow)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBChaffFlareLow)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBCaution)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBCaution)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBCaution)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBWarning)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBWarning)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBWarning)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBBingo)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBBingo)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBBingo)
        Me.grpSoundBitchingBetty.Controls.Add(Me.txtSndBBPullup)
        Me.grpSoundBitchingBetty.Controls.Add(Me.lblSndBBPullup)
        Me.grpSoundBitchingBetty.Controls.Add(Me.cboSndBBPullup)
        Me.grpSoundBitchingBetty.ForeColor = System.Drawing.Color.Black
        Me.grpSoundBitchingBetty.Location = New System.Drawing.Point(415, 3)
        Me.grpSoundBitchingBetty.Name = "grpSoundBitchingBetty"
        Me.grpSoundBitchingBetty.Size = New System.Drawing.Size(400, 330)
        Me.grpSoundBitchingBetty.TabIndex = 129
        Me.grpSoundBitchingBetty.TabStop = False
        Me.grpSoundBitchingBetty.Text = "Bitching Betty"
        '
        'btnSndBBLock
        '
        Me.btnSndBBLock.BackgroundImage = CType(resources.GetObject("btnSndBBLock.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBLock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBLock.Location = New System.Drawing.Point(285, 296)
        Me.btnSndBBLock.Name = "btnSndBBLock"
        Me.btnSndBBLock.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBLock.TabIndex = 138
        Me.btnSndBBLock.UseVisualStyleBackColor = True
        '
        'btnSndBBAltitude
        '
        Me.btnSndBBAltitude.BackgroundImage = CType(resources.GetObject("btnSndBBAltitude.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBAltitude.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBAltitude.Location = New System.Drawing.Point(285, 267)
        Me.btnSndBBAltitude.Name = "btnSndBBAltitude"
        Me.btnSndBBAltitude.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBAltitude.TabIndex = 137
        Me.btnSndBBAltitude.UseVisualStyleBackColor = True
        '
        'btnSndBBChaffFlareOut
        '
        Me.btnSndBBChaffFlareOut.BackgroundImage = CType(resources.GetObject("btnSndBBChaffFlareOut.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBChaffFlareOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBChaffFlareOut.Location = New System.Drawing.Point(285, 240)
        Me.btnSndBBChaffFlareOut.Name = "btnSndBBChaffFlareOut"
        Me.btnSndBBChaffFlareOut.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBChaffFlareOut.TabIndex = 136
        Me.btnSndBBChaffFlareOut.UseVisualStyleBackColor = True
        '
        'btnSndBBChaffFlare
        '
        Me.btnSndBBChaffFlare.BackgroundImage = CType(resources.GetObject("btnSndBBChaffFlare.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBChaffFlare.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBChaffFlare.Location = New System.Drawing.Point(285, 214)
        Me.btnSndBBChaffFlare.Name = "btnSndBBChaffFlare"
        Me.btnSndBBChaffFlare.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBChaffFlare.TabIndex = 135
        Me.btnSndBBChaffFlare.UseVisualStyleBackColor = True
        '
        'btnSndBBFlare
        '
        Me.btnSndBBFlare.BackgroundImage = CType(resources.GetObject("btnSndBBFlare.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBFlare.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBFlare.Location = New System.Drawing.Point(285, 186)
        Me.btnSndBBFlare.Name = "btnSndBBFlare"
        Me.btnSndBBFlare.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBFlare.TabIndex = 134
        Me.btnSndBBFlare.UseVisualStyleBackColor = True
        '
        'btnSndBBChaffFlareLow
        '
        Me.btnSndBBChaffFlareLow.BackgroundImage = CType(resources.GetObject("btnSndBBChaffFlareLow.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBChaffFlareLow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBChaffFlareLow.Location = New System.Drawing.Point(285, 158)
        Me.btnSndBBChaffFlareLow.Name = "btnSndBBChaffFlareLow"
        Me.btnSndBBChaffFlareLow.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBChaffFlareLow.TabIndex = 133
        Me.btnSndBBChaffFlareLow.UseVisualStyleBackColor = True
        '
        'btnSndBBBeeps
        '
        Me.btnSndBBBeeps.BackgroundImage = CType(resources.GetObject("btnSndBBBeeps.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBBeeps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBBeeps.Location = New System.Drawing.Point(285, 130)
        Me.btnSndBBBeeps.Name = "btnSndBBBeeps"
        Me.btnSndBBBeeps.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBBeeps.TabIndex = 132
        Me.btnSndBBBeeps.UseVisualStyleBackColor = True
        '
        'btnSndBBCaution
        '
        Me.btnSndBBCaution.BackgroundImage = CType(resources.GetObject("btnSndBBCaution.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBCaution.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBCaution.Location = New System.Drawing.Point(285, 102)
        Me.btnSndBBCaution.Name = "btnSndBBCaution"
        Me.btnSndBBCaution.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBCaution.TabIndex = 131
        Me.btnSndBBCaution.UseVisualStyleBackColor = True
        '
        'btnSndBBWarning
        '
        Me.btnSndBBWarning.BackgroundImage = CType(resources.GetObject("btnSndBBWarning.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBWarning.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBWarning.Location = New System.Drawing.Point(285, 74)
        Me.btnSndBBWarning.Name = "btnSndBBWarning"
        Me.btnSndBBWarning.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBWarning.TabIndex = 130
        Me.btnSndBBWarning.UseVisualStyleBackColor = True
        '
        'btnSndBBBingo
        '
        Me.btnSndBBBingo.BackgroundImage = CType(resources.GetObject("btnSndBBBingo.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBBingo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBBingo.Location = New System.Drawing.Point(285, 46)
        Me.btnSndBBBingo.Name = "btnSndBBBingo"
        Me.btnSndBBBingo.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBBingo.TabIndex = 129
        Me.btnSndBBBingo.UseVisualStyleBackColor = True
        '
        'btnSndBBPullup
        '
        Me.btnSndBBPullup.BackgroundImage = CType(resources.GetObject("btnSndBBPullup.BackgroundImage"), System.Drawing.Image)
        Me.btnSndBBPullup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndBBPullup.Location = New System.Drawing.Point(285, 18)
        Me.btnSndBBPullup.Name = "btnSndBBPullup"
        Me.btnSndBBPullup.Size = New System.Drawing.Size(24, 24)
        Me.btnSndBBPullup.TabIndex = 128
        Me.btnSndBBPullup.UseVisualStyleBackColor = True
        '
        'txtSndBBBeeps
        '
        Me.txtSndBBBeeps.Location = New System.Drawing.Point(314, 130)
        Me.txtSndBBBeeps.Name = "txtSndBBBeeps"
        Me.txtSndBBBeeps.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBBeeps.TabIndex = 127
        '
        'lblSndBBBeeps
        '
        Me.lblSndBBBeeps.Location = New System.Drawing.Point(3, 134)
        Me.lblSndBBBeeps.Name = "lblSndBBBeeps"
        Me.lblSndBBBeeps.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBBeeps.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBBeeps.TabIndex = 126
        Me.lblSndBBBeeps.Text = "Beeps"
        '
        'cboSndBBBeeps
        '
        Me.cboSndBBBeeps.FormattingEnabled = True
        Me.cboSndBBBeeps.Location = New System.Drawing.Point(99, 131)
        Me.cboSndBBBeeps.Name = "cboSndBBBeeps"
        Me.cboSndBBBeeps.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBBeeps.TabIndex = 125
        '
        'txtSndBBLock
        '
        Me.txtSndBBLock.Location = New System.Drawing.Point(314, 296)
        Me.txtSndBBLock.Name = "txtSndBBLock"
        Me.txtSndBBLock.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBLock.TabIndex = 124
        '
        'lblSndBBLock
        '
        Me.lblSndBBLock.Location = New System.Drawing.Point(3, 300)
        Me.lblSndBBLock.Name = "lblSndBBLock"
        Me.lblSndBBLock.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBLock.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBLock.TabIndex = 123
        Me.lblSndBBLock.Text = "Lock"
        '
        'cboSndBBLock
        '
        Me.cboSndBBLock.FormattingEnabled = True
        Me.cboSndBBLock.Location = New System.Drawing.Point(99, 297)
        Me.cboSndBBLock.Name = "cboSndBBLock"
        Me.cboSndBBLock.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBLock.TabIndex = 122
        '
        'txtSndBBAltitude
        '
        Me.txtSndBBAltitude.Location = New System.Drawing.Point(314, 268)
        Me.txtSndBBAltitude.Name = "txtSndBBAltitude"
        Me.txtSndBBAltitude.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBAltitude.TabIndex = 121
        '
        'lblSndBBAltitude
        '
        Me.lblSndBBAltitude.Location = New System.Drawing.Point(3, 272)
        Me.lblSndBBAltitude.Name = "lblSndBBAltitude"
        Me.lblSndBBAltitude.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBAltitude.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBAltitude.TabIndex = 120
        Me.lblSndBBAltitude.Text = "Altitude"
        '
        'cboSndBBAltitude
        '
        Me.cboSndBBAltitude.FormattingEnabled = True
        Me.cboSndBBAltitude.Location = New System.Drawing.Point(99, 269)
        Me.cboSndBBAltitude.Name = "cboSndBBAltitude"
        Me.cboSndBBAltitude.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBAltitude.TabIndex = 119
        '
        'txtSndBBChaffFlareOut
        '
        Me.txtSndBBChaffFlareOut.Location = New System.Drawing.Point(314, 240)
        Me.txtSndBBChaffFlareOut.Name = "txtSndBBChaffFlareOut"
        Me.txtSndBBChaffFlareOut.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBChaffFlareOut.TabIndex = 118
        '
        'lblSndBBChaffFlareOut
        '
        Me.lblSndBBChaffFlareOut.Location = New System.Drawing.Point(3, 244)
        Me.lblSndBBChaffFlareOut.Name = "lblSndBBChaffFlareOut"
        Me.lblSndBBChaffFlareOut.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBChaffFlareOut.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBChaffFlareOut.TabIndex = 117
        Me.lblSndBBChaffFlareOut.Text = "Chaff Flare Out"
        '
        'cboSndBBChaffFlareOut
        '
        Me.cboSndBBChaffFlareOut.FormattingEnabled = True
        Me.cboSndBBChaffFlareOut.Location = New System.Drawing.Point(99, 241)
        Me.cboSndBBChaffFlareOut.Name = "cboSndBBChaffFlareOut"
        Me.cboSndBBChaffFlareOut.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBChaffFlareOut.TabIndex = 116
        '
        'txtSndBBChaffFlare
        '
        Me.txtSndBBChaffFlare.Location = New System.Drawing.Point(314, 214)
        Me.txtSndBBChaffFlare.Name = "txtSndBBChaffFlare"
        Me.txtSndBBChaffFlare.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBChaffFlare.TabIndex = 115
        '
        'lblSndBBChaffFlare
        '
        Me.lblSndBBChaffFlare.Location = New System.Drawing.Point(3, 218)
        Me.lblSndBBChaffFlare.Name = "lblSndBBChaffFlare"
        Me.lblSndBBChaffFlare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBChaffFlare.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBChaffFlare.TabIndex = 114
        Me.lblSndBBChaffFlare.Text = "Chaff Flare"
        '
        'cboSndBBChaffFlare
        '
        Me.cboSndBBChaffFlare.FormattingEnabled = True
        Me.cboSndBBChaffFlare.Location = New System.Drawing.Point(99, 215)
        Me.cboSndBBChaffFlare.Name = "cboSndBBChaffFlare"
        Me.cboSndBBChaffFlare.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBChaffFlare.TabIndex = 113
        '
        'txtSndBBFlare
        '
        Me.txtSndBBFlare.Location = New System.Drawing.Point(314, 186)
        Me.txtSndBBFlare.Name = "txtSndBBFlare"
        Me.txtSndBBFlare.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBFlare.TabIndex = 112
        '
        'lblSndBBFlare
        '
        Me.lblSndBBFlare.Location = New System.Drawing.Point(3, 190)
        Me.lblSndBBFlare.Name = "lblSndBBFlare"
        Me.lblSndBBFlare.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBFlare.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBFlare.TabIndex = 111
        Me.lblSndBBFlare.Text = "Flare"
        '
        'cboSndBBFlare
        '
        Me.cboSndBBFlare.FormattingEnabled = True
        Me.cboSndBBFlare.Location = New System.Drawing.Point(99, 187)
        Me.cboSndBBFlare.Name = "cboSndBBFlare"
        Me.cboSndBBFlare.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBFlare.TabIndex = 110
        '
        'txtSndBBChaffFlareLow
        '
        Me.txtSndBBChaffFlareLow.Location = New System.Drawing.Point(314, 158)
        Me.txtSndBBChaffFlareLow.Name = "txtSndBBChaffFlareLow"
        Me.txtSndBBChaffFlareLow.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBChaffFlareLow.TabIndex = 109
        '
        'SndBBChaffFlareLow
        '
        Me.SndBBChaffFlareLow.Location = New System.Drawing.Point(3, 162)
        Me.SndBBChaffFlareLow.Name = "SndBBChaffFlareLow"
        Me.SndBBChaffFlareLow.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SndBBChaffFlareLow.Size = New System.Drawing.Size(90, 14)
        Me.SndBBChaffFlareLow.TabIndex = 108
        Me.SndBBChaffFlareLow.Text = "Chaff Flare Low"
        '
        'cboSndBBChaffFlareLow
        '
        Me.cboSndBBChaffFlareLow.FormattingEnabled = True
        Me.cboSndBBChaffFlareLow.Location = New System.Drawing.Point(99, 159)
        Me.cboSndBBChaffFlareLow.Name = "cboSndBBChaffFlareLow"
        Me.cboSndBBChaffFlareLow.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBChaffFlareLow.TabIndex = 107
        '
        'txtSndBBCaution
        '
        Me.txtSndBBCaution.Location = New System.Drawing.Point(314, 102)
        Me.txtSndBBCaution.Name = "txtSndBBCaution"
        Me.txtSndBBCaution.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBCaution.TabIndex = 106
        '
        'lblSndBBCaution
        '
        Me.lblSndBBCaution.Location = New System.Drawing.Point(3, 106)
        Me.lblSndBBCaution.Name = "lblSndBBCaution"
        Me.lblSndBBCaution.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBCaution.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBCaution.TabIndex = 105
        Me.lblSndBBCaution.Text = "Caution"
        '
        'cboSndBBCaution
        '
        Me.cboSndBBCaution.FormattingEnabled = True
        Me.cboSndBBCaution.Location = New System.Drawing.Point(99, 103)
        Me.cboSndBBCaution.Name = "cboSndBBCaution"
        Me.cboSndBBCaution.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBCaution.TabIndex = 104
        '
        'txtSndBBWarning
        '
        Me.txtSndBBWarning.Location = New System.Drawing.Point(314, 74)
        Me.txtSndBBWarning.Name = "txtSndBBWarning"
        Me.txtSndBBWarning.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBWarning.TabIndex = 103
        '
        'lblSndBBWarning
        '
        Me.lblSndBBWarning.Location = New System.Drawing.Point(3, 78)
        Me.lblSndBBWarning.Name = "lblSndBBWarning"
        Me.lblSndBBWarning.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBWarning.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBWarning.TabIndex = 102
        Me.lblSndBBWarning.Text = "Warning"
        '
        'cboSndBBWarning
        '
        Me.cboSndBBWarning.FormattingEnabled = True
        Me.cboSndBBWarning.Location = New System.Drawing.Point(99, 75)
        Me.cboSndBBWarning.Name = "cboSndBBWarning"
        Me.cboSndBBWarning.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBWarning.TabIndex = 101
        '
        'txtSndBBBingo
        '
        Me.txtSndBBBingo.Location = New System.Drawing.Point(314, 46)
        Me.txtSndBBBingo.Name = "txtSndBBBingo"
        Me.txtSndBBBingo.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBBingo.TabIndex = 100
        '
        'lblSndBBBingo
        '
        Me.lblSndBBBingo.Location = New System.Drawing.Point(3, 50)
        Me.lblSndBBBingo.Name = "lblSndBBBingo"
        Me.lblSndBBBingo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBBingo.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBBingo.TabIndex = 99
        Me.lblSndBBBingo.Text = "Bingo"
        '
        'cboSndBBBingo
        '
        Me.cboSndBBBingo.FormattingEnabled = True
        Me.cboSndBBBingo.Location = New System.Drawing.Point(99, 47)
        Me.cboSndBBBingo.Name = "cboSndBBBingo"
        Me.cboSndBBBingo.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBBingo.TabIndex = 98
        '
        'txtSndBBPullup
        '
        Me.txtSndBBPullup.Location = New System.Drawing.Point(314, 18)
        Me.txtSndBBPullup.Name = "txtSndBBPullup"
        Me.txtSndBBPullup.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBBPullup.TabIndex = 97
        '
        'lblSndBBPullup
        '
        Me.lblSndBBPullup.Location = New System.Drawing.Point(3, 22)
        Me.lblSndBBPullup.Name = "lblSndBBPullup"
        Me.lblSndBBPullup.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBBPullup.Size = New System.Drawing.Size(90, 14)
        Me.lblSndBBPullup.TabIndex = 96
        Me.lblSndBBPullup.Text = "Pullup"
        '
        'cboSndBBPullup
        '
        Me.cboSndBBPullup.FormattingEnabled = True
        Me.cboSndBBPullup.Location = New System.Drawing.Point(99, 19)
        Me.cboSndBBPullup.Name = "cboSndBBPullup"
        Me.cboSndBBPullup.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBBPullup.TabIndex = 95
        '
        'grpSoundGun
        '
        Me.grpSoundGun.Controls.Add(Me.btnSndGunEnd)
        Me.grpSoundGun.Controls.Add(Me.btnSndGunLoop)
        Me.grpSoundGun.Controls.Add(Me.btnSndGunStart)
        Me.grpSoundGun.Controls.Add(Me.txtSndGunEnd)
        Me.grpSoundGun.Controls.Add(Me.lblSndGunEnd)
        Me.grpSoundGun.Controls.Add(Me.cboSndGunEnd)
        Me.grpSoundGun.Controls.Add(Me.txtSndGunLoop)
        Me.grpSoundGun.Controls.Add(Me.lblSndGunLoop)
        Me.grpSoundGun.Controls.Add(Me.cboSndGunLoop)
        Me.grpSoundGun.Controls.Add(Me.txtSndGunStart)
        Me.grpSoundGun.Controls.Add(Me.lblSndGunStart)
        Me.grpSoundGun.Controls.Add(Me.cboSndGunStart)
        Me.grpSoundGun.ForeColor = System.Drawing.Color.Black
        Me.grpSoundGun.Location = New System.Drawing.Point(415, 339)
        Me.grpSoundGun.Name = "grpSoundGun"
        Me.grpSoundGun.Size = New System.Drawing.Size(400, 104)
        Me.grpSoundGun.TabIndex = 130
        Me.grpSoundGun.TabStop = False
        Me.grpSoundGun.Text = "Gun"
        '
        'btnSndGunEnd
        '
        Me.btnSndGunEnd.BackgroundImage = CType(resources.GetObject("btnSndGunEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGunEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGunEnd.Location = New System.Drawing.Point(285, 75)
        Me.btnSndGunEnd.Name = "btnSndGunEnd"
        Me.btnSndGunEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGunEnd.TabIndex = 116
        Me.btnSndGunEnd.UseVisualStyleBackColor = True
        '
        'btnSndGunLoop
        '
        Me.btnSndGunLoop.BackgroundImage = CType(resources.GetObject("btnSndGunLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGunLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGunLoop.Location = New System.Drawing.Point(285, 47)
        Me.btnSndGunLoop.Name = "btnSndGunLoop"
        Me.btnSndGunLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGunLoop.TabIndex = 115
        Me.btnSndGunLoop.UseVisualStyleBackColor = True
        '
        'btnSndGunStart
        '
        Me.btnSndGunStart.BackgroundImage = CType(resources.GetObject("btnSndGunStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndGunStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndGunStart.Location = New System.Drawing.Point(285, 19)
        Me.btnSndGunStart.Name = "btnSndGunStart"
        Me.btnSndGunStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndGunStart.TabIndex = 114
        Me.btnSndGunStart.UseVisualStyleBackColor = True
        '
        'txtSndGunEnd
        '
        Me.txtSndGunEnd.Location = New System.Drawing.Point(314, 75)
        Me.txtSndGunEnd.Name = "txtSndGunEnd"
        Me.txtSndGunEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGunEnd.TabIndex = 103
        '
        'lblSndGunEnd
        '
        Me.lblSndGunEnd.Location = New System.Drawing.Point(13, 78)
        Me.lblSndGunEnd.Name = "lblSndGunEnd"
        Me.lblSndGunEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGunEnd.Size = New System.Drawing.Size(80, 14)
        Me.lblSndGunEnd.TabIndex = 102
        Me.lblSndGunEnd.Text = "GUN End"
        '
        'cboSndGunEnd
        '
        Me.cboSndGunEnd.FormattingEnabled = True
        Me.cboSndGunEnd.Location = New System.Drawing.Point(99, 75)
        Me.cboSndGunEnd.Name = "cboSndGunEnd"
        Me.cboSndGunEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGunEnd.TabIndex = 101
        '
        'txtSndGunLoop
        '
        Me.txtSndGunLoop.Location = New System.Drawing.Point(314, 47)
        Me.txtSndGunLoop.Name = "txtSndGunLoop"
        Me.txtSndGunLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGunLoop.TabIndex = 100
        '
        'lblSndGunLoop
        '
        Me.lblSndGunLoop.Location = New System.Drawing.Point(13, 50)
        Me.lblSndGunLoop.Name = "lblSndGunLoop"
        Me.lblSndGunLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGunLoop.Size = New System.Drawing.Size(80, 14)
        Me.lblSndGunLoop.TabIndex = 99
        Me.lblSndGunLoop.Text = "GUN Loop"
        '
        'cboSndGunLoop
        '
        Me.cboSndGunLoop.FormattingEnabled = True
        Me.cboSndGunLoop.Location = New System.Drawing.Point(99, 47)
        Me.cboSndGunLoop.Name = "cboSndGunLoop"
        Me.cboSndGunLoop.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGunLoop.TabIndex = 98
        '
        'txtSndGunStart
        '
        Me.txtSndGunStart.Location = New System.Drawing.Point(314, 19)
        Me.txtSndGunStart.Name = "txtSndGunStart"
        Me.txtSndGunStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndGunStart.TabIndex = 97
        '
        'lblSndGunStart
        '
        Me.lblSndGunStart.Location = New System.Drawing.Point(13, 22)
        Me.lblSndGunStart.Name = "lblSndGunStart"
        Me.lblSndGunStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndGunStart.Size = New System.Drawing.Size(80, 14)
        Me.lblSndGunStart.TabIndex = 96
        Me.lblSndGunStart.Text = "GUN Start"
        '
        'cboSndGunStart
        '
        Me.cboSndGunStart.FormattingEnabled = True
        Me.cboSndGunStart.Location = New System.Drawing.Point(99, 19)
        Me.cboSndGunStart.Name = "cboSndGunStart"
        Me.cboSndGunStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndGunStart.TabIndex = 95
        '
        'grpSoundOverSpd
        '
        Me.grpSoundOverSpd.Controls.Add(Me.btnSndLowSpeed)
        Me.grpSoundOverSpd.Controls.Add(Me.btnSndOverSpeed2)
        Me.grpSoundOverSpd.Controls.Add(Me.btnSndOverSpeed1)
        Me.grpSoundOverSpd.Controls.Add(Me.txtSndLowSpeed)
        Me.grpSoundOverSpd.Controls.Add(Me.lblSndLowSpeed)
        Me.grpSoundOverSpd.Controls.Add(Me.cboSndLowSpeed)
        Me.grpSoundOverSpd.Controls.Add(Me.txtsndOverSpeed2)
        Me.grpSoundOverSpd.Controls.Add(Me.lblSndOverSpeed2)
        Me.grpSoundOverSpd.Controls.Add(Me.cboSndOverSpeed2)
        Me.grpSoundOverSpd.Controls.Add(Me.txtSndOverSpeed1)
        Me.grpSoundOverSpd.Controls.Add(Me.lblSndOverSpeed1)
        Me.grpSoundOverSpd.Controls.Add(Me.cboSndOverSpeed1)
        Me.grpSoundOverSpd.ForeColor = System.Drawing.Color.Black
        Me.grpSoundOverSpd.Location = New System.Drawing.Point(3, 226)
        Me.grpSoundOverSpd.Name = "grpSoundOverSpd"
        Me.grpSoundOverSpd.Size = New System.Drawing.Size(400, 107)
        Me.grpSoundOverSpd.TabIndex = 128
        Me.grpSoundOverSpd.TabStop = False
        Me.grpSoundOverSpd.Text = "Overspeed and Low Speed"
        '
        'btnSndLowSpeed
        '
        Me.btnSndLowSpeed.BackgroundImage = CType(resources.GetObject("btnSndLowSpeed.BackgroundImage"), System.Drawing.Image)
        Me.btnSndLowSpeed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndLowSpeed.Location = New System.Drawing.Point(284, 72)
        Me.btnSndLowSpeed.Name = "btnSndLowSpeed"
        Me.btnSndLowSpeed.Size = New System.Drawing.Size(24, 24)
        Me.btnSndLowSpeed.TabIndex = 121
        Me.btnSndLowSpeed.UseVisualStyleBackColor = True
        '
        'btnSndOverSpeed2
        '
        Me.btnSndOverSpeed2.BackgroundImage = CType(resources.GetObject("btnSndOverSpeed2.BackgroundImage"), System.Drawing.Image)
        Me.btnSndOverSpeed2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndOverSpeed2.Location = New System.Drawing.Point(284, 44)
        Me.btnSndOverSpeed2.Name = "btnSndOverSpeed2"
        Me.btnSndOverSpeed2.Size = New System.Drawing.Size(24, 24)
        Me.btnSndOverSpeed2.TabIndex = 120
        Me.btnSndOverSpeed2.UseVisualStyleBackColor = True
        '
        'btnSndOverSpeed1
        '
        Me.btnSndOverSpeed1.BackgroundImage = CType(resources.GetObject("btnSndOverSpeed1.BackgroundImage"), System.Drawing.Image)
        Me.btnSndOverSpeed1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndOverSpeed1.Location = New System.Drawing.Point(284, 16)
        Me.btnSndOverSpeed1.Name = "btnSndOverSpeed1"
        Me.btnSndOverSpeed1.Size = New System.Drawing.Size(24, 24)
        Me.btnSndOverSpeed1.TabIndex = 119
        Me.btnSndOverSpeed1.UseVisualStyleBackColor = True
        '
        'txtSndLowSpeed
        '
        Me.txtSndLowSpeed.Location = New System.Drawing.Point(314, 73)
        Me.txtSndLowSpeed.Name = "txtSndLowSpeed"
        Me.txtSndLowSpeed.Size = New System.Drawing.Size(80, 20)
        Me.txtSndLowSpeed.TabIndex = 109
        '
        'lblSndLowSpeed
        '
        Me.lblSndLowSpeed.Location = New System.Drawing.Point(4, 76)
        Me.lblSndLowSpeed.Name = "lblSndLowSpeed"
        Me.lblSndLowSpeed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndLowSpeed.Size = New System.Drawing.Size(80, 14)
        Me.lblSndLowSpeed.TabIndex = 108
        Me.lblSndLowSpeed.Text = "Low Speed"
        '
        'cboSndLowSpeed
        '
        Me.cboSndLowSpeed.FormattingEnabled = True
        Me.cboSndLowSpeed.Location = New System.Drawing.Point(98, 73)
        Me.cboSndLowSpeed.Name = "cboSndLowSpeed"
        Me.cboSndLowSpeed.Size = New System.Drawing.Size(180, 22)
        Me.cboSndLowSpeed.TabIndex = 107
        '
        'txtsndOverSpeed2
        '
        Me.txtsndOverSpeed2.Location = New System.Drawing.Point(314, 45)
        Me.txtsndOverSpeed2.Name = "txtsndOverSpeed2"
        Me.txtsndOverSpeed2.Size = New System.Drawing.Size(80, 20)
        Me.txtsndOverSpeed2.TabIndex = 106
        '
        'lblSndOverSpeed2
        '
        Me.lblSndOverSpeed2.Location = New System.Drawing.Point(4, 48)
        Me.lblSndOverSpeed2.Name = "lblSndOverSpeed2"
        Me.lblSndOverSpeed2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndOverSpeed2.Size = New System.Drawing.Size(80, 14)
        Me.lblSndOverSpeed2.TabIndex = 105
        Me.lblSndOverSpeed2.Text = "OverSpeed 2"
        '
        'cboSndOverSpeed2
        '
        Me.cboSndOverSpeed2.FormattingEnabled = True
        Me.cboSndOverSpeed2.Location = New System.Drawing.Point(98, 45)
        Me.cboSndOverSpeed2.Name = "cboSndOverSpeed2"
        Me.cboSndOverSpeed2.Size = New System.Drawing.Size(180, 22)
        Me.cboSndOverSpeed2.TabIndex = 104
        '
        'txtSndOverSpeed1
        '
        Me.txtSndOverSpeed1.Location = New System.Drawing.Point(314, 17)
        Me.txtSndOverSpeed1.Name = "txtSndOverSpeed1"
        Me.txtSndOverSpeed1.Size = New System.Drawing.Size(80, 20)
        Me.txtSndOverSpeed1.TabIndex = 103
        '
        'lblSndOverSpeed1
        '
        Me.lblSndOverSpeed1.Location = New System.Drawing.Point(4, 20)
        Me.lblSndOverSpeed1.Name = "lblSndOverSpeed1"
        Me.lblSndOverSpeed1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndOverSpeed1.Size = New System.Drawing.Size(80, 14)
        Me.lblSndOverSpeed1.TabIndex = 102
        Me.lblSndOverSpeed1.Text = "OverSpeed 1"
        '
        'cboSndOverSpeed1
        '
        Me.cboSndOverSpeed1.FormattingEnabled = True
        Me.cboSndOverSpeed1.Location = New System.Drawing.Point(98, 17)
        Me.cboSndOverSpeed1.Name = "cboSndOverSpeed1"
        Me.cboSndOverSpeed1.Size = New System.Drawing.Size(180, 22)
        Me.cboSndOverSpeed1.TabIndex = 101
        '
        'grpSoundSpeedBrake
        '
        Me.grpSoundSpeedBrake.Controls.Add(Me.btnSndDragChute)
        Me.grpSoundSpeedBrake.Controls.Add(Me.btnSndSpdBrakeWind)
        Me.grpSoundSpeedBrake.Controls.Add(Me.btnSndSpdBrakeEnd)
        Me.grpSoundSpeedBrake.Controls.Add(Me.btnSndSpdBrakeLoop)
        Me.grpSoundSpeedBrake.Controls.Add(Me.btnSndSpdBrakeStart)
        Me.grpSoundSpeedBrake.Controls.Add(Me.txtSndDragChute)
        Me.grpSoundSpeedBrake.Controls.Add(Me.lblSndDragChute)
        Me.grpSoundSpeedBrake.Controls.Add(Me.cboSndDragChute)
        Me.grpSoundSpeedBrake.Controls.Add(Me.txtSndSpdBrakeWind)
        Me.grpSoundSpeedBrake.Controls.Add(Me.lblSndSpdBrakeWind)
        Me.grpSoundSpeedBrake.Controls.Add(Me.cboSndSpdBrakeWind)
        Me.grpSoundSpeedBrake.Controls.Add(Me.txtSndSpdBrakeEnd)
        Me.grpSoundSpeedBrake.Controls.Add(Me.lblSndSpdBrakeEnd)
        Me.grpSoundSpeedBrake.Controls.Add(Me.cboSndSpdBrakeEnd)
        Me.grpSoundSpeedBrake.Controls.Add(Me.txtSndSpdBrakeLoop)
        Me.grpSoundSpeedBrake.Controls.Add(Me.lblSndSpdBrakeLoop)
        Me.grpSoundSpeedBrake.Controls.Add(Me.cboSndSpdBrakeLoop)
        Me.grpSoundSpeedBrake.Controls.Add(Me.txtSndSpdBrakeStart)
        Me.grpSoundSpeedBrake.Controls.Add(Me.lblSndSpdBrakeStart)
        Me.grpSoundSpeedBrake.Controls.Add(Me.cboSndSpdBrakeStart)
        Me.grpSoundSpeedBrake.ForeColor = System.Drawing.Color.Black
        Me.grpSoundSpeedBrake.Location = New System.Drawing.Point(3, 59)
        Me.grpSoundSpeedBrake.Name = "grpSoundSpeedBrake"
        Me.grpSoundSpeedBrake.Size = New System.Drawing.Size(400, 161)
        Me.grpSoundSpeedBrake.TabIndex = 127
        Me.grpSoundSpeedBrake.TabStop = False
        Me.grpSoundSpeedBrake.Text = "Speed brake and Drag chute"
        '
        'btnSndDragChute
        '
        Me.btnSndDragChute.BackgroundImage = CType(resources.GetObject("btnSndDragChute.BackgroundImage"), System.Drawing.Image)
        Me.btnSndDragChute.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndDragChute.Location = New System.Drawing.Point(284, 127)
        Me.btnSndDragChute.Name = "btnSndDragChute"
        Me.btnSndDragChute.Size = New System.Drawing.Size(24, 24)
        Me.btnSndDragChute.TabIndex = 118
        Me.btnSndDragChute.UseVisualStyleBackColor = True
        '
        'btnSndSpdBrakeWind
        '
        Me.btnSndSpdBrakeWind.BackgroundImage = CType(resources.GetObject("btnSndSpdBrakeWind.BackgroundImage"), System.Drawing.Image)
        Me.btnSndSpdBrakeWind.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndSpdBrakeWind.Location = New System.Drawing.Point(284, 100)
        Me.btnSndSpdBrakeWind.Name = "btnSndSpdBrakeWind"
        Me.btnSndSpdBrakeWind.Size = New System.Drawing.Size(24, 24)
        Me.btnSndSpdBrakeWind.TabIndex = 117
        Me.btnSndSpdBrakeWind.UseVisualStyleBackColor = True
        '
        'btnSndSpdBrakeEnd
        '
        Me.btnSndSpdBrakeEnd.BackgroundImage = CType(resources.GetObject("btnSndSpdBrakeEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndSpdBrakeEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndSpdBrakeEnd.Location = New System.Drawing.Point(284, 72)
        Me.btnSndSpdBrakeEnd.Name = "btnSndSpdBrakeEnd"
        Me.btnSndSpdBrakeEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndSpdBrakeEnd.TabIndex = 116
        Me.btnSndSpdBrakeEnd.UseVisualStyleBackColor = True
        '
        'btnSndSpdBrakeLoop
        '
        Me.btnSndSpdBrakeLoop.BackgroundImage = CType(resources.GetObject("btnSndSpdBrakeLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndSpdBrakeLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndSpdBrakeLoop.Location = New System.Drawing.Point(284, 44)
        Me.btnSndSpdBrakeLoop.Name = "btnSndSpdBrakeLoop"
        Me.btnSndSpdBrakeLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndSpdBrakeLoop.TabIndex = 115
        Me.btnSndSpdBrakeLoop.UseVisualStyleBackColor = True
        '
        'btnSndSpdBrakeStart
        '
        Me.btnSndSpdBrakeStart.BackgroundImage = CType(resources.GetObject("btnSndSpdBrakeStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndSpdBrakeStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndSpdBrakeStart.Location = New System.Drawing.Point(284, 16)
        Me.btnSndSpdBrakeStart.Name = "btnSndSpdBrakeStart"
        Me.btnSndSpdBrakeStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndSpdBrakeStart.TabIndex = 114
        Me.btnSndSpdBrakeStart.UseVisualStyleBackColor = True
        '
        'txtSndDragChute
        '
        Me.txtSndDragChute.Location = New System.Drawing.Point(314, 128)
        Me.txtSndDragChute.Name = "txtSndDragChute"
        Me.txtSndDragChute.Size = New System.Drawing.Size(80, 20)
        Me.txtSndDragChute.TabIndex = 109
        '
        'lblSndDragChute
        '
        Me.lblSndDragChute.Location = New System.Drawing.Point(6, 131)
        Me.lblSndDragChute.Name = "lblSndDragChute"
        Me.lblSndDragChute.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndDragChute.Size = New System.Drawing.Size(86, 14)
        Me.lblSndDragChute.TabIndex = 108
        Me.lblSndDragChute.Text = "Drag Chute"
        '
        'cboSndDragChute
        '
        Me.cboSndDragChute.FormattingEnabled = True
        Me.cboSndDragChute.Location = New System.Drawing.Point(98, 128)
        Me.cboSndDragChute.Name = "cboSndDragChute"
        Me.cboSndDragChute.Size = New System.Drawing.Size(180, 22)
        Me.cboSndDragChute.TabIndex = 107
        '
        'txtSndSpdBrakeWind
        '
        Me.txtSndSpdBrakeWind.Location = New System.Drawing.Point(314, 101)
        Me.txtSndSpdBrakeWind.Name = "txtSndSpdBrakeWind"
        Me.txtSndSpdBrakeWind.Size = New System.Drawing.Size(80, 20)
        Me.txtSndSpdBrakeWind.TabIndex = 106
        '
        'lblSndSpdBrakeWind
        '
        Me.lblSndSpdBrakeWind.Location = New System.Drawing.Point(4, 104)
        Me.lblSndSpdBrakeWind.Name = "lblSndSpdBrakeWind"
        Me.lblSndSpdBrakeWind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndSpdBrakeWind.Size = New System.Drawing.Size(88, 14)
        Me.lblSndSpdBrakeWind.TabIndex = 105
        Me.lblSndSpdBrakeWind.Text = "Spd Brake Wind"
        '
        'cboSndSpdBrakeWind
        '
        Me.cboSndSpdBrakeWind.FormattingEnabled = True
        Me.cboSndSpdBrakeWind.Location = New System.Drawing.Point(98, 101)
        Me.cboSndSpdBrakeWind.Name = "cboSndSpdBrakeWind"
        Me.cboSndSpdBrakeWind.Size = New System.Drawing.Size(180, 22)
        Me.cboSndSpdBrakeWind.TabIndex = 104
        '
        'txtSndSpdBrakeEnd
        '
        Me.txtSndSpdBrakeEnd.Location = New System.Drawing.Point(314, 73)
        Me.txtSndSpdBrakeEnd.Name = "txtSndSpdBrakeEnd"
        Me.txtSndSpdBrakeEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndSpdBrakeEnd.TabIndex = 103
        '
        'lblSndSpdBrakeEnd
        '
        Me.lblSndSpdBrakeEnd.Location = New System.Drawing.Point(6, 76)
        Me.lblSndSpdBrakeEnd.Name = "lblSndSpdBrakeEnd"
        Me.lblSndSpdBrakeEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndSpdBrakeEnd.Size = New System.Drawing.Size(86, 14)
        Me.lblSndSpdBrakeEnd.TabIndex = 102
        Me.lblSndSpdBrakeEnd.Text = "Spd Brake End"
        '
        'cboSndSpdBrakeEnd
        '
        Me.cboSndSpdBrakeEnd.FormattingEnabled = True
        Me.cboSndSpdBrakeEnd.Location = New System.Drawing.Point(98, 73)
        Me.cboSndSpdBrakeEnd.Name = "cboSndSpdBrakeEnd"
        Me.cboSndSpdBrakeEnd.Size = New System.Drawing.Size(180, 22)
        Me.cboSndSpdBrakeEnd.TabIndex = 101
        '
        'txtSndSpdBrakeLoop
        '
        Me.txtSndSpdBrakeLoop.Location = New System.Drawing.Point(314, 45)
        Me.txtSndSpdBrakeLoop.Name = "txtSndSpdBrakeLoop"
        Me.txtSndSpdBrakeLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndSpdBrakeLoop.TabIndex = 100
        '
        'lblSndSpdBrakeLoop
        '
        Me.lblSndSpdBrakeLoop.Location = New System.Drawing.Point(4, 48)
        Me.lblSndSpdBrakeLoop.Name = "lblSndSpdBrakeLoop"
        Me.lblSndSpdBrakeLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndSpdBrakeLoop.Size = New System.Drawing.Size(88, 14)
        Me.lblSndSpdBrakeLoop.TabIndex = 99
        Me.lblSndSpdBrakeLoop.Text = "Spd Brake Loop"
        '
        'cboSndSpdBrakeLoop
        '
        Me.cboSndSpdBrakeLoop.FormattingEnabled = True
        Me.cboSndSpdBrakeLoop.Location = New System.Drawing.Point(98, 45)
        Me.cboSndSpdBrakeLoop.Name = "cboSndSpdBrakeLoop"
        Me.cboSndSpdBrakeLoop.Size = New System.Drawing.Size(180, 22)
        Me.cboSndSpdBrakeLoop.TabIndex = 98
        '
        'txtSndSpdBrakeStart
        '
        Me.txtSndSpdBrakeStart.Location = New System.Drawing.Point(314, 17)
        Me.txtSndSpdBrakeStart.Name = "txtSndSpdBrakeStart"
        Me.txtSndSpdBrakeStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndSpdBrakeStart.TabIndex = 97
        '
        'lblSndSpdBrakeStart
        '
        Me.lblSndSpdBrakeStart.Location = New System.Drawing.Point(8, 20)
        Me.lblSndSpdBrakeStart.Name = "lblSndSpdBrakeStart"
        Me.lblSndSpdBrakeStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndSpdBrakeStart.Size = New System.Drawing.Size(84, 14)
        Me.lblSndSpdBrakeStart.TabIndex = 96
        Me.lblSndSpdBrakeStart.Text = "Spd Brake Start"
        '
        'cboSndSpdBrakeStart
        '
        Me.cboSndSpdBrakeStart.FormattingEnabled = True
        Me.cboSndSpdBrakeStart.Location = New System.Drawing.Point(98, 17)
        Me.cboSndSpdBrakeStart.Name = "cboSndSpdBrakeStart"
        Me.cboSndSpdBrakeStart.Size = New System.Drawing.Size(180, 22)
        Me.cboSndSpdBrakeStart.TabIndex = 95
        '
        'grpEject
        '
        Me.grpEject.Controls.Add(Me.btnSndEject)
        Me.grpEject.Controls.Add(Me.txtSndEject)
        Me.grpEject.Controls.Add(Me.lblSndEject)
        Me.grpEject.Controls.Add(Me.cboSndEject)
        Me.grpEject.ForeColor = System.Drawing.Color.Black
        Me.grpEject.Location = New System.Drawing.Point(3, 562)
        Me.grpEject.Name = "grpEject"
        Me.grpEject.Size = New System.Drawing.Size(400, 50)
        Me.grpEject.TabIndex = 136
        Me.grpEject.TabStop = False
        Me.grpEject.Text = "Eject"
        '
        'btnSndEject
        '
        Me.btnSndEject.BackgroundImage = CType(resources.GetObject("btnSndEject.BackgroundImage"), System.Drawing.Image)
        Me.btnSndEject.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndEject.Location = New System.Drawing.Point(284, 17)
        Me.btnSndEject.Name = "btnSndEject"
        Me.btnSndEject.Size = New System.Drawing.Size(24, 24)
        Me.btnSndEject.TabIndex = 120
        Me.btnSndEject.UseVisualStyleBackColor = True
        '
        'txtSndEject
        '
        Me.txtSndEject.Location = New System.Drawing.Point(314, 18)
        Me.txtSndEject.Name = "txtSndEject"
        Me.txtSndEject.Size = New System.Drawing.Size(80, 20)
        Me.txtSndEject.TabIndex = 106
        '
        'lblSndEject
        '
        Me.lblSndEject.Location = New System.Drawing.Point(50, 22)
        Me.lblSndEject.Name = "lblSndEject"
        Me.lblSndEject.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndEject.Size = New System.Drawing.Size(43, 14)
        Me.lblSndEject.TabIndex = 105
        Me.lblSndEject.Text = "Eject"
        '
        'cboSndEject
        '
        Me.cboSndEject.FormattingEnabled = True
        Me.cboSndEject.Location = New System.Drawing.Point(99, 18)
        Me.cboSndEject.Name = "cboSndEject"
        Me.cboSndEject.Size = New System.Drawing.Size(180, 22)
        Me.cboSndEject.TabIndex = 104
        '
        'grpSoundCockpit
        '
        Me.grpSoundCockpit.Controls.Add(Me.btnRadioBuzz)
        Me.grpSoundCockpit.Controls.Add(Me.btnBattery)
        Me.grpSoundCockpit.Controls.Add(Me.txtSndRadioBuzz)
        Me.grpSoundCockpit.Controls.Add(Me.lblSndRadioBuzz)
        Me.grpSoundCockpit.Controls.Add(Me.cboSndRadioBuzz)
        Me.grpSoundCockpit.Controls.Add(Me.txtSndBattery)
        Me.grpSoundCockpit.Controls.Add(Me.lblSndBattery)
        Me.grpSoundCockpit.Controls.Add(Me.cboSndBattery)
        Me.grpSoundCockpit.ForeColor = System.Drawing.Color.Black
        Me.grpSoundCockpit.Location = New System.Drawing.Point(415, 533)
        Me.grpSoundCockpit.Name = "grpSoundCockpit"
        Me.grpSoundCockpit.Size = New System.Drawing.Size(400, 79)
        Me.grpSoundCockpit.TabIndex = 137
        Me.grpSoundCockpit.TabStop = False
        Me.grpSoundCockpit.Text = "Cockpit"
        '
        'btnRadioBuzz
        '
        Me.btnRadioBuzz.BackgroundImage = CType(resources.GetObject("btnRadioBuzz.BackgroundImage"), System.Drawing.Image)
        Me.btnRadioBuzz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRadioBuzz.Location = New System.Drawing.Point(285, 46)
        Me.btnRadioBuzz.Name = "btnRadioBuzz"
        Me.btnRadioBuzz.Size = New System.Drawing.Size(24, 24)
        Me.btnRadioBuzz.TabIndex = 114
        Me.btnRadioBuzz.UseVisualStyleBackColor = True
        '
        'btnBattery
        '
        Me.btnBattery.BackgroundImage = CType(resources.GetObject("btnBattery.BackgroundImage"), System.Drawing.Image)
        Me.btnBattery.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBattery.Location = New System.Drawing.Point(285, 19)
        Me.btnBattery.Name = "btnBattery"
        Me.btnBattery.Size = New System.Drawing.Size(24, 24)
        Me.btnBattery.TabIndex = 113
        Me.btnBattery.UseVisualStyleBackColor = True
        '
        'txtSndRadioBuzz
        '
        Me.txtSndRadioBuzz.Location = New System.Drawing.Point(314, 47)
        Me.txtSndRadioBuzz.Name = "txtSndRadioBuzz"
        Me.txtSndRadioBuzz.Size = New System.Drawing.Size(80, 20)
        Me.txtSndRadioBuzz.TabIndex = 112
        '
        'lblSndRadioBuzz
        '
        Me.lblSndRadioBuzz.Location = New System.Drawing.Point(13, 51)
        Me.lblSndRadioBuzz.Name = "lblSndRadioBuzz"
        Me.lblSndRadioBuzz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndRadioBuzz.Size = New System.Drawing.Size(71, 14)
        Me.lblSndRadioBuzz.TabIndex = 111
        Me.lblSndRadioBuzz.Text = "Radio Buzz"
        '
        'cboSndRadioBuzz
        '
        Me.cboSndRadioBuzz.FormattingEnabled = True
        Me.cboSndRadioBuzz.Location = New System.Drawing.Point(99, 47)
        Me.cboSndRadioBuzz.Name = "cboSndRadioBuzz"
        Me.cboSndRadioBuzz.Size = New System.Drawing.Size(180, 22)
        Me.cboSndRadioBuzz.TabIndex = 110
        '
        'txtSndBattery
        '
        Me.txtSndBattery.Location = New System.Drawing.Point(314, 19)
        Me.txtSndBattery.Name = "txtSndBattery"
        Me.txtSndBattery.Size = New System.Drawing.Size(80, 20)
        Me.txtSndBattery.TabIndex = 109
        '
        'lblSndBattery
        '
        Me.lblSndBattery.Location = New System.Drawing.Point(41, 23)
        Me.lblSndBattery.Name = "lblSndBattery"
        Me.lblSndBattery.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndBattery.Size = New System.Drawing.Size(43, 14)
        Me.lblSndBattery.TabIndex = 108
        Me.lblSndBattery.Text = "Battery"
        '
        'cboSndBattery
        '
        Me.cboSndBattery.FormattingEnabled = True
        Me.cboSndBattery.Location = New System.Drawing.Point(99, 19)
        Me.cboSndBattery.Name = "cboSndBattery"
        Me.cboSndBattery.Size = New System.Drawing.Size(180, 22)
        Me.cboSndBattery.TabIndex = 107
        '
        'grpSoundExternal
        '
        Me.grpSoundExternal.Controls.Add(Me.lblSndExternalVolVal)
        Me.grpSoundExternal.Controls.Add(Me.trbSndExternalVol)
        Me.grpSoundExternal.Controls.Add(Me.txtSndExternalVol)
        Me.grpSoundExternal.Controls.Add(Me.lblSndExternalVol)
        Me.grpSoundExternal.ForeColor = System.Drawing.Color.Black
        Me.grpSoundExternal.Location = New System.Drawing.Point(3, 3)
        Me.grpSoundExternal.Name = "grpSoundExternal"
        Me.grpSoundExternal.Size = New System.Drawing.Size(400, 50)
        Me.grpSoundExternal.TabIndex = 137
        Me.grpSoundExternal.TabStop = False
        Me.grpSoundExternal.Text = "External Volume"
        '
        'lblSndExternalVolVal
        '
        Me.lblSndExternalVolVal.Location = New System.Drawing.Point(273, 22)
        Me.lblSndExternalVolVal.Name = "lblSndExternalVolVal"
        Me.lblSndExternalVolVal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSndExternalVolVal.Size = New System.Drawing.Size(40, 13)
        Me.lblSndExternalVolVal.TabIndex = 187
        Me.lblSndExternalVolVal.Text = "-2000"
        '
        'trbSndExternalVol
        '
        Me.trbSndExternalVol.AutoSize = False
        Me.trbSndExternalVol.Location = New System.Drawing.Point(91, 14)
        Me.trbSndExternalVol.Maximum = 0
        Me.trbSndExternalVol.Minimum = -5000
        Me.trbSndExternalVol.Name = "trbSndExternalVol"
        Me.trbSndExternalVol.Size = New System.Drawing.Size(178, 30)
        Me.trbSndExternalVol.TabIndex = 188
        Me.trbSndExternalVol.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'txtSndExternalVol
        '
        Me.txtSndExternalVol.Location = New System.Drawing.Point(314, 18)
        Me.txtSndExternalVol.Name = "txtSndExternalVol"
        Me.txtSndExternalVol.Size = New System.Drawing.Size(80, 20)
        Me.txtSndExternalVol.TabIndex = 106
        '
        'lblSndExternalVol
        '
        Me.lblSndExternalVol.Location = New System.Drawing.Point(8, 22)
        Me.lblSndExternalVol.Name = "lblSndExternalVol"
        Me.lblSndExternalVol.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndExternalVol.Size = New System.Drawing.Size(85, 14)
        Me.lblSndExternalVol.TabIndex = 105
        Me.lblSndExternalVol.Text = "External Vol"
        '
        'grpSoundJfs
        '
        Me.grpSoundJfs.Controls.Add(Me.btnSndJFSendInt)
        Me.grpSoundJfs.Controls.Add(Me.btnSndJFSLoopInt)
        Me.grpSoundJfs.Controls.Add(Me.btnSndJFSStartInt)
        Me.grpSoundJfs.Controls.Add(Me.btnSndJFSEnd)
        Me.grpSoundJfs.Controls.Add(Me.btnSndJFSLoop)
        Me.grpSoundJfs.Controls.Add(Me.btnSndJFSStart)
        Me.grpSoundJfs.Controls.Add(Me.txtSndJFSendInt)
        Me.grpSoundJfs.Controls.Add(Me.lblSndJFSendInt)
        Me.grpSoundJfs.Controls.Add(Me.cboSndJFSendInt)
        Me.grpSoundJfs.Controls.Add(Me.txtSndJFSLoopInt)
        Me.grpSoundJfs.Controls.Add(Me.lblSndJFSLoopInt)
        Me.grpSoundJfs.Controls.Add(Me.cboSndJFSLoopInt)
        Me.grpSoundJfs.Controls.Add(Me.txtSndJFSStartInt)
        Me.grpSoundJfs.Controls.Add(Me.lblSndJFSStartInt)
        Me.grpSoundJfs.Controls.Add(Me.cboSndJFSStartInt)
        Me.grpSoundJfs.Controls.Add(Me.txtSndJFSEnd)
        Me.grpSoundJfs.Controls.Add(Me.lblSndJFSEnd)
        Me.grpSoundJfs.Controls.Add(Me.cboSndJFSEnd)
        Me.grpSoundJfs.Controls.Add(Me.txtSndJFSLoop)
        Me.grpSoundJfs.Controls.Add(Me.lblSndJFSLoop)
        Me.grpSoundJfs.Controls.Add(Me.cboSndJFSLoop)
        Me.grpSoundJfs.Controls.Add(Me.txtSndJFSStart)
        Me.grpSoundJfs.Controls.Add(Me.lblSndJFSStart)
        Me.grpSoundJfs.Controls.Add(Me.cboSndJFSStart)
        Me.grpSoundJfs.ForeColor = System.Drawing.Color.Black
        Me.grpSoundJfs.Location = New System.Drawing.Point(825, 422)
        Me.grpSoundJfs.Name = "grpSoundJfs"
        Me.grpSoundJfs.Size = New System.Drawing.Size(400, 190)
        Me.grpSoundJfs.TabIndex = 138
        Me.grpSoundJfs.TabStop = False
        Me.grpSoundJfs.Text = "JFS"
        '
        'btnSndJFSendInt
        '
        Me.btnSndJFSendInt.BackgroundImage = CType(resources.GetObject("btnSndJFSendInt.BackgroundImage"), System.Drawing.Image)
        Me.btnSndJFSendInt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndJFSendInt.Location = New System.Drawing.Point(284, 157)
        Me.btnSndJFSendInt.Name = "btnSndJFSendInt"
        Me.btnSndJFSendInt.Size = New System.Drawing.Size(24, 24)
        Me.btnSndJFSendInt.TabIndex = 147
        Me.btnSndJFSendInt.UseVisualStyleBackColor = True
        '
        'btnSndJFSLoopInt
        '
        Me.btnSndJFSLoopInt.BackgroundImage = CType(resources.GetObject("btnSndJFSLoopInt.BackgroundImage"), System.Drawing.Image)
        Me.btnSndJFSLoopInt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndJFSLoopInt.Location = New System.Drawing.Point(284, 129)
        Me.btnSndJFSLoopInt.Name = "btnSndJFSLoopInt"
        Me.btnSndJFSLoopInt.Size = New System.Drawing.Size(24, 24)
        Me.btnSndJFSLoopInt.TabIndex = 146
        Me.btnSndJFSLoopInt.UseVisualStyleBackColor = True
        '
        'btnSndJFSStartInt
        '
        Me.btnSndJFSStartInt.BackgroundImage = CType(resources.GetObject("btnSndJFSStartInt.BackgroundImage"), System.Drawing.Image)
        Me.btnSndJFSStartInt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndJFSStartInt.Location = New System.Drawing.Point(284, 101)
        Me.btnSndJFSStartInt.Name = "btnSndJFSStartInt"
        Me.btnSndJFSStartInt.Size = New System.Drawing.Size(24, 24)
        Me.btnSndJFSStartInt.TabIndex = 145
        Me.btnSndJFSStartInt.UseVisualStyleBackColor = True
        '
        'btnSndJFSEnd
        '
        Me.btnSndJFSEnd.BackgroundImage = CType(resources.GetObject("btnSndJFSEnd.BackgroundImage"), System.Drawing.Image)
        Me.btnSndJFSEnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndJFSEnd.Location = New System.Drawing.Point(284, 73)
        Me.btnSndJFSEnd.Name = "btnSndJFSEnd"
        Me.btnSndJFSEnd.Size = New System.Drawing.Size(24, 24)
        Me.btnSndJFSEnd.TabIndex = 144
        Me.btnSndJFSEnd.UseVisualStyleBackColor = True
        '
        'btnSndJFSLoop
        '
        Me.btnSndJFSLoop.BackgroundImage = CType(resources.GetObject("btnSndJFSLoop.BackgroundImage"), System.Drawing.Image)
        Me.btnSndJFSLoop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndJFSLoop.Location = New System.Drawing.Point(284, 45)
        Me.btnSndJFSLoop.Name = "btnSndJFSLoop"
        Me.btnSndJFSLoop.Size = New System.Drawing.Size(24, 24)
        Me.btnSndJFSLoop.TabIndex = 143
        Me.btnSndJFSLoop.UseVisualStyleBackColor = True
        '
        'btnSndJFSStart
        '
        Me.btnSndJFSStart.BackgroundImage = CType(resources.GetObject("btnSndJFSStart.BackgroundImage"), System.Drawing.Image)
        Me.btnSndJFSStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSndJFSStart.Location = New System.Drawing.Point(284, 17)
        Me.btnSndJFSStart.Name = "btnSndJFSStart"
        Me.btnSndJFSStart.Size = New System.Drawing.Size(24, 24)
        Me.btnSndJFSStart.TabIndex = 142
        Me.btnSndJFSStart.UseVisualStyleBackColor = True
        '
        'txtSndJFSendInt
        '
        Me.txtSndJFSendInt.Location = New System.Drawing.Point(314, 159)
        Me.txtSndJFSendInt.Name = "txtSndJFSendInt"
        Me.txtSndJFSendInt.Size = New System.Drawing.Size(80, 20)
        Me.txtSndJFSendInt.TabIndex = 115
        '
        'lblSndJFSendInt
        '
        Me.lblSndJFSendInt.Location = New System.Drawing.Point(3, 162)
        Me.lblSndJFSendInt.Name = "lblSndJFSendInt"
        Me.lblSndJFSendInt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndJFSendInt.Size = New System.Drawing.Size(70, 14)
        Me.lblSndJFSendInt.TabIndex = 114
        Me.lblSndJFSendInt.Text = "JFS end Int"
        '
        'cboSndJFSendInt
        '
        Me.cboSndJFSendInt.FormattingEnabled = True
        Me.cboSndJFSendInt.Location = New System.Drawing.Point(79, 159)
        Me.cboSndJFSendInt.Name = "cboSndJFSendInt"
        Me.cboSndJFSendInt.Size = New System.Drawing.Size(200, 22)
        Me.cboSndJFSendInt.TabIndex = 113
        '
        'txtSndJFSLoopInt
        '
        Me.txtSndJFSLoopInt.Location = New System.Drawing.Point(314, 131)
        Me.txtSndJFSLoopInt.Name = "txtSndJFSLoopInt"
        Me.txtSndJFSLoopInt.Size = New System.Drawing.Size(80, 20)
        Me.txtSndJFSLoopInt.TabIndex = 112
        '
        'lblSndJFSLoopInt
        '
        Me.lblSndJFSLoopInt.Location = New System.Drawing.Point(3, 134)
        Me.lblSndJFSLoopInt.Name = "lblSndJFSLoopInt"
        Me.lblSndJFSLoopInt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndJFSLoopInt.Size = New System.Drawing.Size(70, 14)
        Me.lblSndJFSLoopInt.TabIndex = 111
        Me.lblSndJFSLoopInt.Text = "JFS Loop Int"
        '
        'cboSndJFSLoopInt
        '
        Me.cboSndJFSLoopInt.FormattingEnabled = True
        Me.cboSndJFSLoopInt.Location = New System.Drawing.Point(79, 131)
        Me.cboSndJFSLoopInt.Name = "cboSndJFSLoopInt"
        Me.cboSndJFSLoopInt.Size = New System.Drawing.Size(200, 22)
        Me.cboSndJFSLoopInt.TabIndex = 110
        '
        'txtSndJFSStartInt
        '
        Me.txtSndJFSStartInt.Location = New System.Drawing.Point(314, 103)
        Me.txtSndJFSStartInt.Name = "txtSndJFSStartInt"
        Me.txtSndJFSStartInt.Size = New System.Drawing.Size(80, 20)
        Me.txtSndJFSStartInt.TabIndex = 109
        '
        'lblSndJFSStartInt
        '
        Me.lblSndJFSStartInt.Location = New System.Drawing.Point(3, 106)
        Me.lblSndJFSStartInt.Name = "lblSndJFSStartInt"
        Me.lblSndJFSStartInt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndJFSStartInt.Size = New System.Drawing.Size(70, 14)
        Me.lblSndJFSStartInt.TabIndex = 108
        Me.lblSndJFSStartInt.Text = "JFS Start Int"
        '
        'cboSndJFSStartInt
        '
        Me.cboSndJFSStartInt.FormattingEnabled = True
        Me.cboSndJFSStartInt.Location = New System.Drawing.Point(79, 103)
        Me.cboSndJFSStartInt.Name = "cboSndJFSStartInt"
        Me.cboSndJFSStartInt.Size = New System.Drawing.Size(200, 22)
        Me.cboSndJFSStartInt.TabIndex = 107
        '
        'txtSndJFSEnd
        '
        Me.txtSndJFSEnd.Location = New System.Drawing.Point(314, 75)
        Me.txtSndJFSEnd.Name = "txtSndJFSEnd"
        Me.txtSndJFSEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtSndJFSEnd.TabIndex = 106
        '
        'lblSndJFSEnd
        '
        Me.lblSndJFSEnd.Location = New System.Drawing.Point(3, 78)
        Me.lblSndJFSEnd.Name = "lblSndJFSEnd"
        Me.lblSndJFSEnd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndJFSEnd.Size = New System.Drawing.Size(70, 14)
        Me.lblSndJFSEnd.TabIndex = 105
        Me.lblSndJFSEnd.Text = "JFS End"
        '
        'cboSndJFSEnd
        '
        Me.cboSndJFSEnd.FormattingEnabled = True
        Me.cboSndJFSEnd.Location = New System.Drawing.Point(79, 75)
        Me.cboSndJFSEnd.Name = "cboSndJFSEnd"
        Me.cboSndJFSEnd.Size = New System.Drawing.Size(200, 22)
        Me.cboSndJFSEnd.TabIndex = 104
        '
        'txtSndJFSLoop
        '
        Me.txtSndJFSLoop.Location = New System.Drawing.Point(314, 47)
        Me.txtSndJFSLoop.Name = "txtSndJFSLoop"
        Me.txtSndJFSLoop.Size = New System.Drawing.Size(80, 20)
        Me.txtSndJFSLoop.TabIndex = 103
        '
        'lblSndJFSLoop
        '
        Me.lblSndJFSLoop.Location = New System.Drawing.Point(3, 50)
        Me.lblSndJFSLoop.Name = "lblSndJFSLoop"
        Me.lblSndJFSLoop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndJFSLoop.Size = New System.Drawing.Size(70, 14)
        Me.lblSndJFSLoop.TabIndex = 102
        Me.lblSndJFSLoop.Text = "JFS Loop"
        '
        'cboSndJFSLoop
        '
        Me.cboSndJFSLoop.FormattingEnabled = True
        Me.cboSndJFSLoop.Location = New System.Drawing.Point(79, 47)
        Me.cboSndJFSLoop.Name = "cboSndJFSLoop"
        Me.cboSndJFSLoop.Size = New System.Drawing.Size(200, 22)
        Me.cboSndJFSLoop.TabIndex = 101
        '
        'txtSndJFSStart
        '
        Me.txtSndJFSStart.Location = New System.Drawing.Point(314, 19)
        Me.txtSndJFSStart.Name = "txtSndJFSStart"
        Me.txtSndJFSStart.Size = New System.Drawing.Size(80, 20)
        Me.txtSndJFSStart.TabIndex = 100
        '
        'lblSndJFSStart
        '
        Me.lblSndJFSStart.Location = New System.Drawing.Point(3, 22)
        Me.lblSndJFSStart.Name = "lblSndJFSStart"
        Me.lblSndJFSStart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSndJFSStart.Size = New System.Drawing.Size(70, 14)
        Me.lblSndJFSStart.TabIndex = 99
        Me.lblSndJFSStart.Text = "JFS Start"
        '
        'cboSndJFSStart
        '
        Me.cboSndJFSStart.FormattingEnabled = True
        Me.cboSndJFSStart.Location = New System.Drawing.Point(79, 19)
        Me.cboSndJFSStart.Name = "cboSndJFSStart"
        Me.cboSndJFSStart.Size = New System.Drawing.Size(200, 22)
        Me.cboSndJFSStart.TabIndex = 98
        '
        'cntSound
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.grpSoundJfs)
        Me.Controls.Add(Me.grpSoundExternal)
        Me.Controls.Add(Me.grpSoundCockpit)
        Me.Controls.Add(Me.grpEject)
        Me.Controls.Add(Me.grpSoundWind)
        Me.Controls.Add(Me.grpSoundCanopy)
        Me.Controls.Add(Me.grpSoundHook)
        Me.Controls.Add(Me.grpSoundFlaps)
        Me.Controls.Add(Me.grpSoundGear)
        Me.Controls.Add(Me.grpSoundBitchingBetty)
        Me.Controls.Add(Me.grpSoundGun)
        Me.Controls.Add(Me.grpSoundOverSpd)
        Me.Controls.Add(Me.grpSoundSpeedBrake)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntSound"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpSoundWind.ResumeLayout(False)
        Me.grpSoundWind.PerformLayout()
        Me.grpSoundCanopy.ResumeLayout(False)
        Me.grpSoundCanopy.PerformLayout()
        Me.grpSoundHook.ResumeLayout(False)
        Me.grpSoundHook.PerformLayout()
        Me.grpSoundFlaps.ResumeLayout(False)
        Me.grpSoundFlaps.PerformLayout()
        Me.grpSoundGear.ResumeLayout(False)
        Me.grpSoundGear.PerformLayout()
        Me.grpSoundBitchingBetty.ResumeLayout(False)
        Me.grpSoundBitchingBetty.PerformLayout()
        Me.grpSoundGun.ResumeLayout(False)
        Me.grpSoundGun.PerformLayout()
        Me.grpSoundOverSpd.ResumeLayout(False)
        Me.grpSoundOverSpd.PerformLayout()
        Me.grpSoundSpeedBrake.ResumeLayout(False)
        Me.grpSoundSpeedBrake.PerformLayout()
        Me.grpEject.ResumeLayout(False)
        Me.grpEject.PerformLayout()
        Me.grpSoundCockpit.ResumeLayout(False)
        Me.grpSoundCockpit.PerformLayout()
        Me.grpSoundExternal.ResumeLayout(False)
        Me.grpSoundExternal.PerformLayout()
        CType(Me.trbSndExternalVol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSoundJfs.ResumeLayout(False)
        Me.grpSoundJfs.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
