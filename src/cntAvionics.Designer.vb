<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cntAvionics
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
        Me.components = New System.ComponentModel.Container
        Me.grpAvionicsGun = New System.Windows.Forms.GroupBox
        Me.chbAvionicsGunSNAPMode = New System.Windows.Forms.CheckBox
        Me.txtAvionicsGunSNAPMode = New System.Windows.Forms.TextBox
        Me.chbAvionicsGunLCOSMode = New System.Windows.Forms.CheckBox
        Me.txtAvionicsGunLCOSMode = New System.Windows.Forms.TextBox
        Me.chbAvionicsGunSSLCMode = New System.Windows.Forms.CheckBox
        Me.txtAvionicsGunSSLCMode = New System.Windows.Forms.TextBox
        Me.txtAvionicsGunEEGSMode = New System.Windows.Forms.TextBox
        Me.chbAvionicsGunEEGSMode = New System.Windows.Forms.CheckBox
        Me.grpFlcs = New System.Windows.Forms.GroupBox
        Me.txtAvionicsDigitalFLCS = New System.Windows.Forms.TextBox
        Me.chbAvionicsDigitalFLCS = New System.Windows.Forms.CheckBox
        Me.grpAvionics = New System.Windows.Forms.GroupBox
        Me.chbAvionicsEGIUpgrade = New System.Windows.Forms.CheckBox
        Me.txtAvionicsEGIUpgrade = New System.Windows.Forms.TextBox
        Me.chbAvionicsMMCUpgrade = New System.Windows.Forms.CheckBox
        Me.txtAvionicsMMCUpgrade = New System.Windows.Forms.TextBox
        Me.chbAvionicsDiffICPStyle = New System.Windows.Forms.CheckBox
        Me.txtAvionicsDiffICPStyle = New System.Windows.Forms.TextBox
        Me.grpAvionicsEngine = New System.Windows.Forms.GroupBox
        Me.lblAvionicsEngineType = New System.Windows.Forms.Label
        Me.cboAvionicsEngineType = New System.Windows.Forms.ComboBox
        Me.txtAvionicsEngineType = New System.Windows.Forms.TextBox
        Me.grpMFD = New System.Windows.Forms.GroupBox
        Me.lblAvionicsActivateMFDBoot = New System.Windows.Forms.Label
        Me.cboAvionicsActivateMFDBoot = New System.Windows.Forms.ComboBox
        Me.chbAvionicsAlternativeColorMFDBoot = New System.Windows.Forms.CheckBox
        Me.txtAvionicsColorMfd = New System.Windows.Forms.TextBox
        Me.txtAvionicsAlternativeColorMFDBoot = New System.Windows.Forms.TextBox
        Me.chbAvionicsColorMfd = New System.Windows.Forms.CheckBox
        Me.txtAvionicsActivateMFDBoot = New System.Windows.Forms.TextBox
        Me.grpFCR = New System.Windows.Forms.GroupBox
        Me.chbAvionicsMfdCataSymbolAim120 = New System.Windows.Forms.CheckBox
        Me.txtAvionicsMfdCataSymbolAim120 = New System.Windows.Forms.TextBox
        Me.chbAvionicsGrayScaleGM = New System.Windows.Forms.CheckBox
        Me.txtavionicsGrayScaleGM = New System.Windows.Forms.TextBox
        Me.chbAvionicsRadarJamChevrons = New System.Windows.Forms.CheckBox
        Me.txtAvionicsRadarJamChevrons = New System.Windows.Forms.TextBox
        Me.txtAvionicsEPAFRadarCues = New System.Windows.Forms.TextBox
        Me.chbAvionicsEPAFRadarCues = New System.Windows.Forms.CheckBox
        Me.grpHUD = New System.Windows.Forms.GroupBox
        Me.lblAvionicsHudLadderTapeType = New System.Windows.Forms.Label
        Me.lblAvionicsHudVAHTapeType = New System.Windows.Forms.Label
        Me.lblAvionicsHudDGFTDefaultMode = New System.Windows.Forms.Label
        Me.cboAvionicsHudVAHTapeType = New System.Windows.Forms.ComboBox
        Me.cboAvionicsHudLadderTapeType = New System.Windows.Forms.ComboBox
        Me.cboAvionicsHudDGFTDefaultMode = New System.Windows.Forms.ComboBox
        Me.chbAvionicsHudOldBAIType = New System.Windows.Forms.CheckBox
        Me.txtAvionicsHudOldBAIType = New System.Windows.Forms.TextBox
        Me.chbAvionicsHudNavSpdAltTapesLag = New System.Windows.Forms.CheckBox
        Me.txtAvionicsHudNavSpdAltTapesLag = New System.Windows.Forms.TextBox
        Me.chbAvionicsHudNavDeclutterEnabled = New System.Windows.Forms.CheckBox
        Me.txtAvionicsHudNavDeclutterEnabled = New System.Windows.Forms.TextBox
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT = New System.Windows.Forms.CheckBox
        Me.txtAvionicsDEDHudRepeaterBlanksOnDGFT = New System.Windows.Forms.TextBox
        Me.chbAvionicsBullseyeOnHud = New System.Windows.Forms.CheckBox
        Me.txtAvionicsBullseyeOnHud = New System.Windows.Forms.TextBox
        Me.chbAvionicsNewAMRAAMdlz = New System.Windows.Forms.CheckBox
        Me.txtAvionicsNewAMRAAMdlz = New System.Windows.Forms.TextBox
        Me.chbAvionicsHudOlderMasterModeWindow = New System.Windows.Forms.CheckBox
        Me.txtAvionicsHudOlderMasterModeWindow = New System.Windows.Forms.TextBox
        Me.chbAvionicsHudAATargetAspectAngle = New System.Windows.Forms.CheckBox
        Me.txtAvionicsHudAATargetAspectAngle = New System.Windows.Forms.TextBox
        Me.txtAvionicsHudDGFTDefaultMode = New System.Windows.Forms.TextBox
        Me.txtAvionicsHudVAHTapeType = New System.Windows.Forms.TextBox
        Me.txtAvionicsHudLadderTapeType = New System.Windows.Forms.TextBox
        Me.chbAvionicsGhostHorizonAwareness = New System.Windows.Forms.CheckBox
        Me.txtAvionicsGhostHorizonAwareness = New System.Windows.Forms.TextBox
        Me.chbAvionicsZenithNadirOnHud = New System.Windows.Forms.CheckBox
        Me.txtAvionicsZenithNadirOnHud = New System.Windows.Forms.TextBox
        Me.chbAvionicsMLUM2TAOnHUD = New System.Windows.Forms.CheckBox
        Me.txtAvionicsMLUM2TAOnHUD = New System.Windows.Forms.TextBox
        Me.chbAvionicsDGFTAttitudeAwareness = New System.Windows.Forms.CheckBox
        Me.txtAvionicsDGFTAttitudeAwareness = New System.Windows.Forms.TextBox
        Me.chbAvionicsDGFTMasterModeLabelOnHud = New System.Windows.Forms.CheckBox
        Me.txtAvionicsDGFTMasterModeLabelOnHud = New System.Windows.Forms.TextBox
        Me.grpRwr = New System.Windows.Forms.GroupBox
        Me.lblAvionicsRWRType = New System.Windows.Forms.Label
        Me.cboAvionicsRWRType = New System.Windows.Forms.ComboBox
        Me.txtAvionicsRWRType = New System.Windows.Forms.TextBox
        Me.ttpAvionics = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpAvionicsWeapons = New System.Windows.Forms.GroupBox
        Me.chbAvionicsMaverickHandoffCapeable = New System.Windows.Forms.CheckBox
        Me.txtAvionicsMaverickHandoffCapeable = New System.Windows.Forms.TextBox
        Me.chbAvionicsCursorEnableAsToggle = New System.Windows.Forms.CheckBox
        Me.chbAvionicsJDAMAvionicsType = New System.Windows.Forms.CheckBox
        Me.txtAvionicsJDAMAvionicsType = New System.Windows.Forms.TextBox
        Me.txtAvionicsCursorEnableAsToggle = New System.Windows.Forms.TextBox
        Me.chbAvionicsCanUseSpice = New System.Windows.Forms.CheckBox
        Me.txtAvionicsCanUseSpice = New System.Windows.Forms.TextBox
        Me.grpAvionicsGun.SuspendLayout()
        Me.grpFlcs.SuspendLayout()
        Me.grpAvionics.SuspendLayout()
        Me.grpAvionicsEngine.SuspendLayout()
        Me.grpMFD.SuspendLayout()
        Me.grpFCR.SuspendLayout()
        Me.grpHUD.SuspendLayout()
        Me.grpRwr.SuspendLayout()
        Me.grpAvionicsWeapons.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAvionicsGun
        '
        Me.grpAvionicsGun.Controls.Add(Me.chbAvionicsGunSNAPMode)
        Me.grpAvionicsGun.Controls.Add(Me.txtAvionicsGunSNAPMode)
        Me.grpAvionicsGun.Controls.Add(Me.chbAvionicsGunLCOSMode)
        Me.grpAvionicsGun.Controls.Add(Me.txtAvionicsGunLCOSMode)
        Me.grpAvionicsGun.Controls.Add(Me.chbAvionicsGunSSLCMode)
        Me.grpAvionicsGun.Controls.Add(Me.txtAvionicsGunSSLCMode)
        Me.grpAvionicsGun.Controls.Add(Me.txtAvionicsGunEEGSMode)
        Me.grpAvionicsGun.Controls.Add(Me.chbAvionicsGunEEGSMode)
        Me.grpAvionicsGun.ForeColor = System.Drawing.Color.Black
        Me.grpAvionicsGun.Location = New System.Drawing.Point(746, 137)
        Me.grpAvionicsGun.Name = "grpAvionicsGun"
        Me.grpAvionicsGun.Size = New System.Drawing.Size(335, 126)
        Me.grpAvionicsGun.TabIndex = 15
        Me.grpAvionicsGun.TabStop = False
        Me.grpAvionicsGun.Text = "GUN"
        '
        'chbAvionicsGunSNAPMode
        '
        Me.chbAvionicsGunSNAPMode.AutoSize = True
        Me.chbAvionicsGunSNAPMode.Location = New System.Drawing.Point(67, 98)
        Me.chbAvionicsGunSNAPMode.Name = "chbAvionicsGunSNAPMode"
        Me.chbAvionicsGunSNAPMode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsGunSNAPMode.Size = New System.Drawing.Size(108, 17)
        Me.chbAvionicsGunSNAPMode.TabIndex = 132
        Me.chbAvionicsGunSNAPMode.Text = "SNAP Gun Mode"
        Me.chbAvionicsGunSNAPMode.UseVisualStyleBackColor = True
        '
        'txtAvionicsGunSNAPMode
        '
        Me.txtAvionicsGunSNAPMode.Location = New System.Drawing.Point(179, 97)
        Me.txtAvionicsGunSNAPMode.Name = "txtAvionicsGunSNAPMode"
        Me.txtAvionicsGunSNAPMode.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsGunSNAPMode.TabIndex = 131
        '
        'chbAvionicsGunLCOSMode
        '
        Me.chbAvionicsGunLCOSMode.AutoSize = True
        Me.chbAvionicsGunLCOSMode.Location = New System.Drawing.Point(67, 73)
        Me.chbAvionicsGunLCOSMode.Name = "chbAvionicsGunLCOSMode"
        Me.chbAvionicsGunLCOSMode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsGunLCOSMode.Size = New System.Drawing.Size(107, 17)
        Me.chbAvionicsGunLCOSMode.TabIndex = 130
        Me.chbAvionicsGunLCOSMode.Text = "LCOS Gun Mode"
        Me.chbAvionicsGunLCOSMode.UseVisualStyleBackColor = True
        '
        'txtAvionicsGunLCOSMode
        '
        Me.txtAvionicsGunLCOSMode.Location = New System.Drawing.Point(179, 71)
        Me.txtAvionicsGunLCOSMode.Name = "txtAvionicsGunLCOSMode"
        Me.txtAvionicsGunLCOSMode.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsGunLCOSMode.TabIndex = 129
        '
        'chbAvionicsGunSSLCMode
        '
        Me.chbAvionicsGunSSLCMode.AutoSize = True
        Me.chbAvionicsGunSSLCMode.Location = New System.Drawing.Point(68, 47)
        Me.chbAvionicsGunSSLCMode.Name = "chbAvionicsGunSSLCMode"
        Me.chbAvionicsGunSSLCMode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsGunSSLCMode.Size = New System.Drawing.Size(106, 17)
        Me.chbAvionicsGunSSLCMode.TabIndex = 126
        Me.chbAvionicsGunSSLCMode.Text = "SSLC Gun Mode"
        Me.chbAvionicsGunSSLCMode.UseVisualStyleBackColor = True
        '
        'txtAvionicsGunSSLCMode
        '
        Me.txtAvionicsGunSSLCMode.Location = New System.Drawing.Point(179, 45)
        Me.txtAvionicsGunSSLCMode.Name = "txtAvionicsGunSSLCMode"
        Me.txtAvionicsGunSSLCMode.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsGunSSLCMode.TabIndex = 125
        '
        'txtAvionicsGunEEGSMode
        '
        Me.txtAvionicsGunEEGSMode.Location = New System.Drawing.Point(179, 19)
        Me.txtAvionicsGunEEGSMode.Name = "txtAvionicsGunEEGSMode"
        Me.txtAvionicsGunEEGSMode.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsGunEEGSMode.TabIndex = 121
        '
        'chbAvionicsGunEEGSMode
        '
        Me.chbAvionicsGunEEGSMode.AutoSize = True
        Me.chbAvionicsGunEEGSMode.Location = New System.Drawing.Point(68, 21)
        Me.chbAvionicsGunEEGSMode.Name = "chbAvionicsGunEEGSMode"
        Me.chbAvionicsGunEEGSMode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsGunEEGSMode.Size = New System.Drawing.Size(108, 17)
        Me.chbAvionicsGunEEGSMode.TabIndex = 122
        Me.chbAvionicsGunEEGSMode.Text = "EEGS Gun Mode"
        Me.chbAvionicsGunEEGSMode.UseVisualStyleBackColor = True
        '
        'grpFlcs
        '
        Me.grpFlcs.Controls.Add(Me.txtAvionicsDigitalFLCS)
        Me.grpFlcs.Controls.Add(Me.chbAvionicsDigitalFLCS)
        Me.grpFlcs.ForeColor = System.Drawing.Color.Black
        Me.grpFlcs.Location = New System.Drawing.Point(3, 176)
        Me.grpFlcs.Name = "grpFlcs"
        Me.grpFlcs.Size = New System.Drawing.Size(322, 52)
        Me.grpFlcs.TabIndex = 14
        Me.grpFlcs.TabStop = False
        Me.grpFlcs.Text = "FLCS"
        '
        'txtAvionicsDigitalFLCS
        '
        Me.txtAvionicsDigitalFLCS.Location = New System.Drawing.Point(166, 19)
        Me.txtAvionicsDigitalFLCS.Name = "txtAvionicsDigitalFLCS"
        Me.txtAvionicsDigitalFLCS.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsDigitalFLCS.TabIndex = 142
        '
        'chbAvionicsDigitalFLCS
        '
        Me.chbAvionicsDigitalFLCS.AutoSize = True
        Me.chbAvionicsDigitalFLCS.Location = New System.Drawing.Point(76, 22)
        Me.chbAvionicsDigitalFLCS.Name = "chbAvionicsDigitalFLCS"
        Me.chbAvionicsDigitalFLCS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsDigitalFLCS.Size = New System.Drawing.Size(84, 17)
        Me.chbAvionicsDigitalFLCS.TabIndex = 143
        Me.chbAvionicsDigitalFLCS.Text = "Digital FLCS"
        Me.chbAvionicsDigitalFLCS.UseVisualStyleBackColor = True
        '
        'grpAvionics
        '
        Me.grpAvionics.Controls.Add(Me.chbAvionicsEGIUpgrade)
        Me.grpAvionics.Controls.Add(Me.txtAvionicsEGIUpgrade)
        Me.grpAvionics.Controls.Add(Me.chbAvionicsMMCUpgrade)
        Me.grpAvionics.Controls.Add(Me.txtAvionicsMMCUpgrade)
        Me.grpAvionics.Controls.Add(Me.chbAvionicsDiffICPStyle)
        Me.grpAvionics.Controls.Add(Me.txtAvionicsDiffICPStyle)
        Me.grpAvionics.ForeColor = System.Drawing.Color.Black
        Me.grpAvionics.Location = New System.Drawing.Point(3, 63)
        Me.grpAvionics.Name = "grpAvionics"
        Me.grpAvionics.Size = New System.Drawing.Size(322, 98)
        Me.grpAvionics.TabIndex = 13
        Me.grpAvionics.TabStop = False
        Me.grpAvionics.Text = "Avionics"
        '
        'chbAvionicsEGIUpgrade
        '
        Me.chbAvionicsEGIUpgrade.AutoSize = True
        Me.chbAvionicsEGIUpgrade.Location = New System.Drawing.Point(71, 47)
        Me.chbAvionicsEGIUpgrade.Name = "chbAvionicsEGIUpgrade"
        Me.chbAvionicsEGIUpgrade.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsEGIUpgrade.Size = New System.Drawing.Size(88, 17)
        Me.chbAvionicsEGIUpgrade.TabIndex = 138
        Me.chbAvionicsEGIUpgrade.Text = "EGI Upgrade"
        Me.chbAvionicsEGIUpgrade.UseVisualStyleBackColor = True
        '
        'txtAvionicsEGIUpgrade
        '
        Me.txtAvionicsEGIUpgrade.Location = New System.Drawing.Point(166, 45)
        Me.txtAvionicsEGIUpgrade.Name = "txtAvionicsEGIUpgrade"
        Me.txtAvionicsEGIUpgrade.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsEGIUpgrade.TabIndex = 137
        '
        'chbAvionicsMMCUpgrade
        '
        Me.chbAvionicsMMCUpgrade.AutoSize = True
        Me.chbAvionicsMMCUpgrade.Location = New System.Drawing.Point(64, 21)
        Me.chbAvionicsMMCUpgrade.Name = "chbAvionicsMMCUpgrade"
        Me.chbAvionicsMMCUpgrade.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsMMCUpgrade.Size = New System.Drawing.Size(95, 17)
        Me.chbAvionicsMMCUpgrade.TabIndex = 136
        Me.chbAvionicsMMCUpgrade.Text = "MMC Upgrade"
        Me.chbAvionicsMMCUpgrade.UseVisualStyleBackColor = True
        '
        'txtAvionicsMMCUpgrade
        '
        Me.txtAvionicsMMCUpgrade.Location = New System.Drawing.Point(166, 19)
        Me.txtAvionicsMMCUpgrade.Name = "txtAvionicsMMCUpgrade"
        Me.txtAvionicsMMCUpgrade.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsMMCUpgrade.TabIndex = 135
        '
        'chbAvionicsDiffICPStyle
        '
        Me.chbAvionicsDiffICPStyle.Location = New System.Drawing.Point(41, 74)
        Me.chbAvionicsDiffICPStyle.Name = "chbAvionicsDiffICPStyle"
        Me.chbAvionicsDiffICPStyle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsDiffICPStyle.Size = New System.Drawing.Size(116, 17)
        Me.chbAvionicsDiffICPStyle.TabIndex = 118
        Me.chbAvionicsDiffICPStyle.Text = "Different ICP Style"
        Me.chbAvionicsDiffICPStyle.UseVisualStyleBackColor = True
        '
        'txtAvionicsDiffICPStyle
        '
        Me.txtAvionicsDiffICPStyle.Location = New System.Drawing.Point(166, 71)
        Me.txtAvionicsDiffICPStyle.Name = "txtAvionicsDiffICPStyle"
        Me.txtAvionicsDiffICPStyle.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsDiffICPStyle.TabIndex = 117
        '
        'grpAvionicsEngine
        '
        Me.grpAvionicsEngine.Controls.Add(Me.lblAvionicsEngineType)
        Me.grpAvionicsEngine.Controls.Add(Me.cboAvionicsEngineType)
        Me.grpAvionicsEngine.Controls.Add(Me.txtAvionicsEngineType)
        Me.grpAvionicsEngine.ForeColor = System.Drawing.Color.Black
        Me.grpAvionicsEngine.Location = New System.Drawing.Point(3, 3)
        Me.grpAvionicsEngine.Name = "grpAvionicsEngine"
        Me.grpAvionicsEngine.Size = New System.Drawing.Size(322, 54)
        Me.grpAvionicsEngine.TabIndex = 12
        Me.grpAvionicsEngine.TabStop = False
        Me.grpAvionicsEngine.Text = "Engine"
        '
        'lblAvionicsEngineType
        '
        Me.lblAvionicsEngineType.Location = New System.Drawing.Point(11, 22)
        Me.lblAvionicsEngineType.Name = "lblAvionicsEngineType"
        Me.lblAvionicsEngineType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAvionicsEngineType.Size = New System.Drawing.Size(40, 13)
        Me.lblAvionicsEngineType.TabIndex = 143
        Me.lblAvionicsEngineType.Text = "Type"
        '
        'cboAvionicsEngineType
        '
        Me.cboAvionicsEngineType.FormattingEnabled = True
        Me.cboAvionicsEngineType.Items.AddRange(New Object() {"Default", "PW engine", "GE engine"})
        Me.cboAvionicsEngineType.Location = New System.Drawing.Point(57, 18)
        Me.cboAvionicsEngineType.Name = "cboAvionicsEngineType"
        Me.cboAvionicsEngineType.Size = New System.Drawing.Size(102, 22)
        Me.cboAvionicsEngineType.TabIndex = 111
        '
        'txtAvionicsEngineType
        '
        Me.txtAvionicsEngineType.Location = New System.Drawing.Point(166, 19)
        Me.txtAvionicsEngineType.Name = "txtAvionicsEngineType"
        Me.txtAvionicsEngineType.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsEngineType.TabIndex = 112
        '
        'grpMFD
        '
        Me.grpMFD.Controls.Add(Me.lblAvionicsActivateMFDBoot)
        Me.grpMFD.Controls.Add(Me.cboAvionicsActivateMFDBoot)
        Me.grpMFD.Controls.Add(Me.chbAvionicsAlternativeColorMFDBoot)
        Me.grpMFD.Controls.Add(Me.txtAvionicsColorMfd)
        Me.grpMFD.Controls.Add(Me.txtAvionicsAlternativeColorMFDBoot)
        Me.grpMFD.Controls.Add(Me.chbAvionicsColorMfd)
        Me.grpMFD.Controls.Add(Me.txtAvionicsActivateMFDBoot)
        Me.grpMFD.ForeColor = System.Drawing.Color.Black
        Me.grpMFD.Location = New System.Drawing.Point(3, 242)
        Me.grpMFD.Name = "grpMFD"
        Me.grpMFD.Size = New System.Drawing.Size(322, 127)
        Me.grpMFD.TabIndex = 11
        Me.grpMFD.TabStop = False
        Me.grpMFD.Text = "MFD"
        '
        'lblAvionicsActivateMFDBoot
        '
        Me.lblAvionicsActivateMFDBoot.Location = New System.Drawing.Point(28, 46)
        Me.lblAvionicsActivateMFDBoot.Name = "lblAvionicsActivateMFDBoot"
        Me.lblAvionicsActivateMFDBoot.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAvionicsActivateMFDBoot.Size = New System.Drawing.Size(57, 30)
        Me.lblAvionicsActivateMFDBoot.TabIndex = 142
        Me.lblAvionicsActivateMFDBoot.Text = "Activate MFD Boot"
        '
        'cboAvionicsActivateMFDBoot
        '
        Me.cboAvionicsActivateMFDBoot.FormattingEnabled = True
        Me.cboAvionicsActivateMFDBoot.Items.AddRange(New Object() {"Default", "2 sec", "24 sec"})
        Me.cboAvionicsActivateMFDBoot.Location = New System.Drawing.Point(91, 50)
        Me.cboAvionicsActivateMFDBoot.Name = "cboAvionicsActivateMFDBoot"
        Me.cboAvionicsActivateMFDBoot.Size = New System.Drawing.Size(70, 22)
        Me.cboAvionicsActivateMFDBoot.TabIndex = 141
        '
        'chbAvionicsAlternativeColorMFDBoot
        '
        Me.chbAvionicsAlternativeColorMFDBoot.Location = New System.Drawing.Point(42, 83)
        Me.chbAvionicsAlternativeColorMFDBoot.Name = "chbAvionicsAlternativeColorMFDBoot"
        Me.chbAvionicsAlternativeColorMFDBoot.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsAlternativeColorMFDBoot.Size = New System.Drawing.Size(119, 32)
        Me.chbAvionicsAlternativeColorMFDBoot.TabIndex = 134
        Me.chbAvionicsAlternativeColorMFDBoot.Text = "Alternative Color MFD Boot"
        Me.chbAvionicsAlternativeColorMFDBoot.UseVisualStyleBackColor = True
        '
        'txtAvionicsColorMfd
        '
        Me.txtAvionicsColorMfd.Location = New System.Drawing.Point(166, 19)
        Me.txtAvionicsColorMfd.Name = "txtAvionicsColorMfd"
        Me.txtAvionicsColorMfd.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsColorMfd.TabIndex = 127
        '
        'txtAvionicsAlternativeColorMFDBoot
        '
        Me.txtAvionicsAlternativeColorMFDBoot.Location = New System.Drawing.Point(166, 89)
        Me.txtAvionicsAlternativeColorMFDBoot.Name = "txtAvionicsAlternativeColorMFDBoot"
        Me.txtAvionicsAlternativeColorMFDBoot.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsAlternativeColorMFDBoot.TabIndex = 133
        '
        'chbAvionicsColorMfd
        '
        Me.chbAvionicsColorMfd.AutoSize = True
        Me.chbAvionicsColorMfd.Location = New System.Drawing.Point(86, 21)
        Me.chbAvionicsColorMfd.Name = "chbAvionicsColorMfd"
        Me.chbAvionicsColorMfd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsColorMfd.Size = New System.Drawing.Size(76, 17)
        Me.chbAvionicsColorMfd.TabIndex = 128
        Me.chbAvionicsColorMfd.Text = "Color MFD"
        Me.chbAvionicsColorMfd.UseVisualStyleBackColor = True
        '
        'txtAvionicsActivateMFDBoot
        '
        Me.txtAvionicsActivateMFDBoot.Location = New System.Drawing.Point(166, 50)
        Me.txtAvionicsActivateMFDBoot.Name = "txtAvionicsActivateMFDBoot"
        Me.txtAvionicsActivateMFDBoot.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsActivateMFDBoot.TabIndex = 131
        '
        'grpFCR
        '
        Me.grpFCR.Controls.Add(Me.chbAvionicsMfdCataSymbolAim120)
        Me.grpFCR.Controls.Add(Me.txtAvionicsMfdCataSymbolAim120)
        Me.grpFCR.Controls.Add(Me.chbAvionicsGrayScaleGM)
        Me.grpFCR.Controls.Add(Me.txtavionicsGrayScaleGM)
        Me.grpFCR.Controls.Add(Me.chbAvionicsRadarJamChevrons)
        Me.grpFCR.Controls.Add(Me.txtAvionicsRadarJamChevrons)
        Me.grpFCR.Controls.Add(Me.txtAvionicsEPAFRadarCues)
        Me.grpFCR.Controls.Add(Me.chbAvionicsEPAFRadarCues)
        Me.grpFCR.ForeColor = System.Drawing.Color.Black
        Me.grpFCR.Location = New System.Drawing.Point(3, 383)
        Me.grpFCR.Name = "grpFCR"
        Me.grpFCR.Size = New System.Drawing.Size(322, 129)
        Me.grpFCR.TabIndex = 10
        Me.grpFCR.TabStop = False
        Me.grpFCR.Text = "FCR"
        '
        'chbAvionicsMfdCataSymbolAim120
        '
        Me.chbAvionicsMfdCataSymbolAim120.AutoSize = True
        Me.chbAvionicsMfdCataSymbolAim120.Location = New System.Drawing.Point(7, 99)
        Me.chbAvionicsMfdCataSymbolAim120.Name = "chbAvionicsMfdCataSymbolAim120"
        Me.chbAvionicsMfdCataSymbolAim120.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsMfdCataSymbolAim120.Size = New System.Drawing.Size(152, 17)
        Me.chbAvionicsMfdCataSymbolAim120.TabIndex = 132
        Me.chbAvionicsMfdCataSymbolAim120.Text = "MFD Cata Symbol Aim-120"
        Me.chbAvionicsMfdCataSymbolAim120.UseVisualStyleBackColor = True
        '
        'txtAvionicsMfdCataSymbolAim120
        '
        Me.txtAvionicsMfdCataSymbolAim120.Location = New System.Drawing.Point(166, 97)
        Me.txtAvionicsMfdCataSymbolAim120.Name = "txtAvionicsMfdCataSymbolAim120"
        Me.txtAvionicsMfdCataSymbolAim120.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsMfdCataSymbolAim120.TabIndex = 131
        '
        'chbAvionicsGrayScaleGM
        '
        Me.chbAvionicsGrayScaleGM.AutoSize = True
        Me.chbAvionicsGrayScaleGM.Location = New System.Drawing.Point(12, 73)
        Me.chbAvionicsGrayScaleGM.Name = "chbAvionicsGrayScaleGM"
        Me.chbAvionicsGrayScaleGM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsGrayScaleGM.Size = New System.Drawing.Size(153, 17)
        Me.chbAvionicsGrayScaleGM.TabIndex = 130
        Me.chbAvionicsGrayScaleGM.Text = "GM/GMT/SEA Gray Scale"
        Me.chbAvionicsGrayScaleGM.UseVisualStyleBackColor = True
        '
        'txtavionicsGrayScaleGM
        '
        Me.txtavionicsGrayScaleGM.Location = New System.Drawing.Point(166, 71)
        Me.txtavionicsGrayScaleGM.Name = "txtavionicsGrayScaleGM"
        Me.txtavionicsGrayScaleGM.Size = New System.Drawing.Size(150, 20)
        Me.txtavionicsGrayScaleGM.TabIndex = 129
        '
        'chbAvionicsRadarJamChevrons
        '
        Me.chbAvionicsRadarJamChevrons.AutoSize = True
        Me.chbAvionicsRadarJamChevrons.Location = New System.Drawing.Point(33, 47)
        Me.chbAvionicsRadarJamChevrons.Name = "chbAvionicsRadarJamChevrons"
        Me.chbAvionicsRadarJamChevrons.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsRadarJamChevrons.Size = New System.Drawing.Size(125, 17)
        Me.chbAvionicsRadarJamChevrons.TabIndex = 126
        Me.chbAvionicsRadarJamChevrons.Text = "Radar Jam Chevrons"
        Me.chbAvionicsRadarJamChevrons.UseVisualStyleBackColor = True
        '
        'txtAvionicsRadarJamChevrons
        '
        Me.txtAvionicsRadarJamChevrons.Location = New System.Drawing.Point(166, 45)
        Me.txtAvionicsRadarJamChevrons.Name = "txtAvionicsRadarJamChevrons"
        Me.txtAvionicsRadarJamChevrons.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsRadarJamChevrons.TabIndex = 125
        '
        'txtAvionicsEPAFRadarCues
        '
        Me.txtAvionicsEPAFRadarCues.Location = New System.Drawing.Point(166, 19)
        Me.txtAvionicsEPAFRadarCues.Name = "txtAvionicsEPAFRadarCues"
        Me.txtAvionicsEPAFRadarCues.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsEPAFRadarCues.TabIndex = 121
        '
        'chbAvionicsEPAFRadarCues
        '
        Me.chbAvionicsEPAFRadarCues.AutoSize = True
        Me.chbAvionicsEPAFRadarCues.Location = New System.Drawing.Point(48, 21)
        Me.chbAvionicsEPAFRadarCues.Name = "chbAvionicsEPAFRadarCues"
        Me.chbAvionicsEPAFRadarCues.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsEPAFRadarCues.Size = New System.Drawing.Size(112, 17)
        Me.chbAvionicsEPAFRadarCues.TabIndex = 122
        Me.chbAvionicsEPAFRadarCues.Text = "EPAF Radar Cues"
        Me.chbAvionicsEPAFRadarCues.UseVisualStyleBackColor = True
        '
        'grpHUD
        '
        Me.grpHUD.Controls.Add(Me.lblAvionicsHudLadderTapeType)
        Me.grpHUD.Controls.Add(Me.lblAvionicsHudVAHTapeType)
        Me.grpHUD.Controls.Add(Me.lblAvionicsHudDGFTDefaultMode)
        Me.grpHUD.Controls.Add(Me.cboAvionicsHudVAHTapeType)
        Me.grpHUD.Controls.Add(Me.cboAvionicsHudLadderTapeType)
        Me.grpHUD.Controls.Add(Me.cboAvionicsHudDGFTDefaultMode)
        Me.grpHUD.Controls.Add(Me.chbAvionicsHudOldBAIType)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudOldBAIType)
        Me.grpHUD.Controls.Add(Me.chbAvionicsHudNavSpdAltTapesLag)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudNavSpdAltTapesLag)
        Me.grpHUD.Controls.Add(Me.chbAvionicsHudNavDeclutterEnabled)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudNavDeclutterEnabled)
        Me.grpHUD.Controls.Add(Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT)
        Me.grpHUD.Controls.Add(Me.txtAvionicsDEDHudRepeaterBlanksOnDGFT)
        Me.grpHUD.Controls.Add(Me.chbAvionicsBullseyeOnHud)
        Me.grpHUD.Controls.Add(Me.txtAvionicsBullseyeOnHud)
        Me.grpHUD.Controls.Add(Me.chbAvionicsNewAMRAAMdlz)
        Me.grpHUD.Controls.Add(Me.txtAvionicsNewAMRAAMdlz)
        Me.grpHUD.Controls.Add(Me.chbAvionicsHudOlderMasterModeWindow)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudOlderMasterModeWindow)
        Me.grpHUD.Controls.Add(Me.chbAvionicsHudAATargetAspectAngle)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudAATargetAspectAngle)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudDGFTDefaultMode)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudVAHTapeType)
        Me.grpHUD.Controls.Add(Me.txtAvionicsHudLadderTapeType)
        Me.grpHUD.Controls.Add(Me.chbAvionicsGhostHorizonAwareness)
        Me.grpHUD.Controls.Add(Me.txtAvionicsGhostHorizonAwareness)
        Me.grpHUD.Controls.Add(Me.chbAvionicsZenithNadirOnHud)
        Me.grpHUD.Controls.Add(Me.txtAvionicsZenithNadirOnHud)
        Me.grpHUD.Controls.Add(Me.chbAvionicsMLUM2TAOnHUD)
        Me.grpHUD.Controls.Add(Me.txtAvionicsMLUM2TAOnHUD)
        Me.grpHUD.Controls.Add(Me.chbAvionicsDGFTAttitudeAwareness)
        Me.grpHUD.Controls.Add(Me.txtAvionicsDGFTAttitudeAwareness)
        Me.grpHUD.Controls.Add(Me.chbAvionicsDGFTMasterModeLabelOnHud)
        Me.grpHUD.Controls.Add(Me.txtAvionicsDGFTMasterModeLabelOnHud)
        Me.grpHUD.ForeColor = System.Drawing.Color.Black
        Me.grpHUD.Location = New System.Drawing.Point(331, 3)
        Me.grpHUD.Name = "grpHUD"
        Me.grpHUD.Size = New System.Drawing.Size(409, 442)
        Me.grpHUD.TabIndex = 9
        Me.grpHUD.TabStop = False
        Me.grpHUD.Text = "HUD"
        '
        'lblAvionicsHudLadderTapeType
        '
        Me.lblAvionicsHudLadderTapeType.Location = New System.Drawing.Point(21, 22)
        Me.lblAvionicsHudLadderTapeType.Name = "lblAvionicsHudLadderTapeType"
        Me.lblAvionicsHudLadderTapeType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAvionicsHudLadderTapeType.Size = New System.Drawing.Size(123, 13)
        Me.lblAvionicsHudLadderTapeType.TabIndex = 145
        Me.lblAvionicsHudLadderTapeType.Text = "HUD Ladder Tape Type"
        '
        'lblAvionicsHudVAHTapeType
        '
        Me.lblAvionicsHudVAHTapeType.Location = New System.Drawing.Point(21, 48)
        Me.lblAvionicsHudVAHTapeType.Name = "lblAvionicsHudVAHTapeType"
        Me.lblAvionicsHudVAHTapeType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAvionicsHudVAHTapeType.Size = New System.Drawing.Size(123, 13)
        Me.lblAvionicsHudVAHTapeType.TabIndex = 146
        Me.lblAvionicsHudVAHTapeType.Text = "HUD VAH Tape Type"
        '
        'lblAvionicsHudDGFTDefaultMode
        '
        Me.lblAvionicsHudDGFTDefaultMode.Location = New System.Drawing.Point(21, 74)
        Me.lblAvionicsHudDGFTDefaultMode.Name = "lblAvionicsHudDGFTDefaultMode"
        Me.lblAvionicsHudDGFTDefaultMode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAvionicsHudDGFTDefaultMode.Size = New System.Drawing.Size(123, 13)
        Me.lblAvionicsHudDGFTDefaultMode.TabIndex = 147
        Me.lblAvionicsHudDGFTDefaultMode.Text = "HUD DGFT Default Mode"
        '
        'cboAvionicsHudVAHTapeType
        '
        Me.cboAvionicsHudVAHTapeType.FormattingEnabled = True
        Me.cboAvionicsHudVAHTapeType.Items.AddRange(New Object() {"Default", "Newer VAH", "Older VAH"})
        Me.cboAvionicsHudVAHTapeType.Location = New System.Drawing.Point(145, 45)
        Me.cboAvionicsHudVAHTapeType.Name = "cboAvionicsHudVAHTapeType"
        Me.cboAvionicsHudVAHTapeType.Size = New System.Drawing.Size(102, 22)
        Me.cboAvionicsHudVAHTapeType.TabIndex = 164
        '
        'cboAvionicsHudLadderTapeType
        '
        Me.cboAvionicsHudLadderTapeType.FormattingEnabled = True
        Me.cboAvionicsHudLadderTapeType.Items.AddRange(New Object() {"Default", "Newer Ladder", "Older Ladder"})
        Me.cboAvionicsHudLadderTapeType.Location = New System.Drawing.Point(145, 19)
        Me.cboAvionicsHudLadderTapeType.Name = "cboAvionicsHudLadderTapeType"
        Me.cboAvionicsHudLadderTapeType.Size = New System.Drawing.Size(102, 22)
        Me.cboAvionicsHudLadderTapeType.TabIndex = 163
        '
        'cboAvionicsHudDGFTDefaultMode
        '
        Me.cboAvionicsHudDGFTDefaultMode.FormattingEnabled = True
        Me.cboAvionicsHudDGFTDefaultMode.Items.AddRange(New Object() {"Default", "EEGS", "SSLC", "LCOS", "SNAP"})
        Me.cboAvionicsHudDGFTDefaultMode.Location = New System.Drawing.Point(145, 71)
        Me.cboAvionicsHudDGFTDefaultMode.Name = "cboAvionicsHudDGFTDefaultMode"
        Me.cboAvionicsHudDGFTDefaultMode.Size = New System.Drawing.Size(102, 22)
        Me.cboAvionicsHudDGFTDefaultMode.TabIndex = 162
        '
        'chbAvionicsHudOldBAIType
        '
        Me.chbAvionicsHudOldBAIType.Location = New System.Drawing.Point(52, 415)
        Me.chbAvionicsHudOldBAIType.Name = "chbAvionicsHudOldBAIType"
        Me.chbAvionicsHudOldBAIType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsHudOldBAIType.Size = New System.Drawing.Size(195, 17)
        Me.chbAvionicsHudOldBAIType.TabIndex = 144
        Me.chbAvionicsHudOldBAIType.Text = "Older Bank Angle Indicator on HUD"
        Me.chbAvionicsHudOldBAIType.UseVisualStyleBackColor = True
        '
        'txtAvionicsHudOldBAIType
        '
        Me.txtAvionicsHudOldBAIType.Location = New System.Drawing.Point(253, 412)
        Me.txtAvionicsHudOldBAIType.Name = "txtAvionicsHudOldBAIType"
        Me.txtAvionicsHudOldBAIType.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudOldBAIType.TabIndex = 143
        '
        'chbAvionicsHudNavSpdAltTapesLag
        '
        Me.chbAvionicsHudNavSpdAltTapesLag.Location = New System.Drawing.Point(47, 334)
        Me.chbAvionicsHudNavSpdAltTapesLag.Name = "chbAvionicsHudNavSpdAltTapesLag"
        Me.chbAvionicsHudNavSpdAltTapesLag.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsHudNavSpdAltTapesLag.Size = New System.Drawing.Size(200, 17)
        Me.chbAvionicsHudNavSpdAltTapesLag.TabIndex = 142
        Me.chbAvionicsHudNavSpdAltTapesLag.Text = "HUD NAV mode ALT/SPD tapes lag"
        Me.chbAvionicsHudNavSpdAltTapesLag.UseVisualStyleBackColor = True
        '
        'txtAvionicsHudNavSpdAltTapesLag
        '
        Me.txtAvionicsHudNavSpdAltTapesLag.Location = New System.Drawing.Point(253, 331)
        Me.txtAvionicsHudNavSpdAltTapesLag.Name = "txtAvionicsHudNavSpdAltTapesLag"
        Me.txtAvionicsHudNavSpdAltTapesLag.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudNavSpdAltTapesLag.TabIndex = 141
        '
        'chbAvionicsHudNavDeclutterEnabled
        '
        Me.chbAvionicsHudNavDeclutterEnabled.Location = New System.Drawing.Point(91, 308)
        Me.chbAvionicsHudNavDeclutterEnabled.Name = "chbAvionicsHudNavDeclutterEnabled"
        Me.chbAvionicsHudNavDeclutterEnabled.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsHudNavDeclutterEnabled.Size = New System.Drawing.Size(156, 17)
        Me.chbAvionicsHudNavDeclutterEnabled.TabIndex = 140
        Me.chbAvionicsHudNavDeclutterEnabled.Text = "HUD NAV landing declutter"
        Me.chbAvionicsHudNavDeclutterEnabled.UseVisualStyleBackColor = True
        '
        'txtAvionicsHudNavDeclutterEnabled
        '
        Me.txtAvionicsHudNavDeclutterEnabled.Location = New System.Drawing.Point(253, 305)
        Me.txtAvionicsHudNavDeclutterEnabled.Name = "txtAvionicsHudNavDeclutterEnabled"
        Me.txtAvionicsHudNavDeclutterEnabled.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudNavDeclutterEnabled.TabIndex = 139
        '
        'chbAvionicsDEDHudRepeaterBlanksOnDGFT
        '
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT.Location = New System.Drawing.Point(11, 282)
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT.Name = "chbAvionicsDEDHudRepeaterBlanksOnDGFT"
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT.Size = New System.Drawing.Size(236, 17)
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT.TabIndex = 138
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT.Text = "DED/PFL HUD repeater DGFT mode blanking"
        Me.chbAvionicsDEDHudRepeaterBlanksOnDGFT.UseVisualStyleBackColor = True
        '
        'txtAvionicsDEDHudRepeaterBlanksOnDGFT
        '
        Me.txtAvionicsDEDHudRepeaterBlanksOnDGFT.Location = New System.Drawing.Point(253, 279)
        Me.txtAvionicsDEDHudRepeaterBlanksOnDGFT.Name = "txtAvionicsDEDHudRepeaterBlanksOnDGFT"
        Me.txtAvionicsDEDHudRepeaterBlanksOnDGFT.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsDEDHudRepeaterBlanksOnDGFT.TabIndex = 137
        '
        'chbAvionicsBullseyeOnHud
        '
        Me.chbAvionicsBullseyeOnHud.Location = New System.Drawing.Point(138, 256)
        Me.chbAvionicsBullseyeOnHud.Name = "chbAvionicsBullseyeOnHud"
        Me.chbAvionicsBullseyeOnHud.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsBullseyeOnHud.Size = New System.Drawing.Size(109, 17)
        Me.chbAvionicsBullseyeOnHud.TabIndex = 136
        Me.chbAvionicsBullseyeOnHud.Text = "Bullseye On HUD"
        Me.chbAvionicsBullseyeOnHud.UseVisualStyleBackColor = True
        '
        'txtAvionicsBullseyeOnHud
        '
        Me.txtAvionicsBullseyeOnHud.Location = New System.Drawing.Point(253, 253)
        Me.txtAvionicsBullseyeOnHud.Name = "txtAvionicsBullseyeOnHud"
        Me.txtAvionicsBullseyeOnHud.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsBullseyeOnHud.TabIndex = 135
        '
        'chbAvionicsNewAMRAAMdlz
        '
        Me.chbAvionicsNewAMRAAMdlz.Location = New System.Drawing.Point(87, 230)
        Me.chbAvionicsNewAMRAAMdlz.Name = "chbAvionicsNewAMRAAMdlz"
        Me.chbAvionicsNewAMRAAMdlz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsNewAMRAAMdlz.Size = New System.Drawing.Size(160, 17)
        Me.chbAvionicsNewAMRAAMdlz.TabIndex = 134
        Me.chbAvionicsNewAMRAAMdlz.Text = "MLU M2 Style AIM-120 DLZ"
        Me.chbAvionicsNewAMRAAMdlz.UseVisualStyleBackColor = True
        '
        'txtAvionicsNewAMRAAMdlz
        '
        Me.txtAvionicsNewAMRAAMdlz.Location = New System.Drawing.Point(253, 227)
        Me.txtAvionicsNewAMRAAMdlz.Name = "txtAvionicsNewAMRAAMdlz"
        Me.txtAvionicsNewAMRAAMdlz.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsNewAMRAAMdlz.TabIndex = 133
        '
        'chbAvionicsHudOlderMasterModeWindow
        '
        Me.chbAvionicsHudOlderMasterModeWindow.Location = New System.Drawing.Point(62, 204)
        Me.chbAvionicsHudOlderMasterModeWindow.Name = "chbAvionicsHudOlderMasterModeWindow"
        Me.chbAvionicsHudOlderMasterModeWindow.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsHudOlderMasterModeWindow.Size = New System.Drawing.Size(185, 17)
        Me.chbAvionicsHudOlderMasterModeWindow.TabIndex = 132
        Me.chbAvionicsHudOlderMasterModeWindow.Text = "HUD Older Master Mode Window"
        Me.chbAvionicsHudOlderMasterModeWindow.UseVisualStyleBackColor = True
        '
        'txtAvionicsHudOlderMasterModeWindow
        '
        Me.txtAvionicsHudOlderMasterModeWindow.Location = New System.Drawing.Point(253, 201)
        Me.txtAvionicsHudOlderMasterModeWindow.Name = "txtAvionicsHudOlderMasterModeWindow"
        Me.txtAvionicsHudOlderMasterModeWindow.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudOlderMasterModeWindow.TabIndex = 131
        '
        'chbAvionicsHudAATargetAspectAngle
        '
        Me.chbAvionicsHudAATargetAspectAngle.Location = New System.Drawing.Point(80, 178)
        Me.chbAvionicsHudAATargetAspectAngle.Name = "chbAvionicsHudAATargetAspectAngle"
        Me.chbAvionicsHudAATargetAspectAngle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsHudAATargetAspectAngle.Size = New System.Drawing.Size(167, 17)
        Me.chbAvionicsHudAATargetAspectAngle.TabIndex = 130
        Me.chbAvionicsHudAATargetAspectAngle.Text = "HUD AA Target Aspect Angle"
        Me.chbAvionicsHudAATargetAspectAngle.UseVisualStyleBackColor = True
        '
        'txtAvionicsHudAATargetAspectAngle
        '
        Me.txtAvionicsHudAATargetAspectAngle.Location = New System.Drawing.Point(253, 175)
        Me.txtAvionicsHudAATargetAspectAngle.Name = "txtAvionicsHudAATargetAspectAngle"
        Me.txtAvionicsHudAATargetAspectAngle.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudAATargetAspectAngle.TabIndex = 129
        '
        'txtAvionicsHudDGFTDefaultMode
        '
        Me.txtAvionicsHudDGFTDefaultMode.Location = New System.Drawing.Point(253, 71)
        Me.txtAvionicsHudDGFTDefaultMode.Name = "txtAvionicsHudDGFTDefaultMode"
        Me.txtAvionicsHudDGFTDefaultMode.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudDGFTDefaultMode.TabIndex = 127
        '
        'txtAvionicsHudVAHTapeType
        '
        Me.txtAvionicsHudVAHTapeType.Location = New System.Drawing.Point(253, 45)
        Me.txtAvionicsHudVAHTapeType.Name = "txtAvionicsHudVAHTapeType"
        Me.txtAvionicsHudVAHTapeType.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudVAHTapeType.TabIndex = 125
        '
        'txtAvionicsHudLadderTapeType
        '
        Me.txtAvionicsHudLadderTapeType.Location = New System.Drawing.Point(253, 19)
        Me.txtAvionicsHudLadderTapeType.Name = "txtAvionicsHudLadderTapeType"
        Me.txtAvionicsHudLadderTapeType.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsHudLadderTapeType.TabIndex = 123
        '
        'chbAvionicsGhostHorizonAwareness
        '
        Me.chbAvionicsGhostHorizonAwareness.Location = New System.Drawing.Point(57, 389)
        Me.chbAvionicsGhostHorizonAwareness.Name = "chbAvionicsGhostHorizonAwareness"
        Me.chbAvionicsGhostHorizonAwareness.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsGhostHorizonAwareness.Size = New System.Drawing.Size(190, 17)
        Me.chbAvionicsGhostHorizonAwareness.TabIndex = 120
        Me.chbAvionicsGhostHorizonAwareness.Text = "Ghost Horizon Awareness on HUD"
        Me.chbAvionicsGhostHorizonAwareness.UseVisualStyleBackColor = True
        '
        'txtAvionicsGhostHorizonAwareness
        '
        Me.txtAvionicsGhostHorizonAwareness.Location = New System.Drawing.Point(253, 386)
        Me.txtAvionicsGhostHorizonAwareness.Name = "txtAvionicsGhostHorizonAwareness"
        Me.txtAvionicsGhostHorizonAwareness.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsGhostHorizonAwareness.TabIndex = 119
        '
        'chbAvionicsZenithNadirOnHud
        '
        Me.chbAvionicsZenithNadirOnHud.Location = New System.Drawing.Point(81, 363)
        Me.chbAvionicsZenithNadirOnHud.Name = "chbAvionicsZenithNadirOnHud"
        Me.chbAvionicsZenithNadirOnHud.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsZenithNadirOnHud.Size = New System.Drawing.Size(166, 17)
        Me.chbAvionicsZenithNadirOnHud.TabIndex = 118
        Me.chbAvionicsZenithNadirOnHud.Text = "Zenith Nadir symbols on HUD"
        Me.chbAvionicsZenithNadirOnHud.UseVisualStyleBackColor = True
        '
        'txtAvionicsZenithNadirOnHud
        '
        Me.txtAvionicsZenithNadirOnHud.Location = New System.Drawing.Point(253, 360)
        Me.txtAvionicsZenithNadirOnHud.Name = "txtAvionicsZenithNadirOnHud"
        Me.txtAvionicsZenithNadirOnHud.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsZenithNadirOnHud.TabIndex = 117
        '
        'chbAvionicsMLUM2TAOnHUD
        '
        Me.chbAvionicsMLUM2TAOnHUD.Location = New System.Drawing.Point(104, 152)
        Me.chbAvionicsMLUM2TAOnHUD.Name = "chbAvionicsMLUM2TAOnHUD"
        Me.chbAvionicsMLUM2TAOnHUD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsMLUM2TAOnHUD.Size = New System.Drawing.Size(143, 17)
        Me.chbAvionicsMLUM2TAOnHUD.TabIndex = 116
        Me.chbAvionicsMLUM2TAOnHUD.Text = "MLU M2 Target on HUD"
        Me.chbAvionicsMLUM2TAOnHUD.UseVisualStyleBackColor = True
        '
        'txtAvionicsMLUM2TAOnHUD
        '
        Me.txtAvionicsMLUM2TAOnHUD.Location = New System.Drawing.Point(253, 149)
        Me.txtAvionicsMLUM2TAOnHUD.Name = "txtAvionicsMLUM2TAOnHUD"
        Me.txtAvionicsMLUM2TAOnHUD.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsMLUM2TAOnHUD.TabIndex = 115
        '
        'chbAvionicsDGFTAttitudeAwareness
        '
        Me.chbAvionicsDGFTAttitudeAwareness.Location = New System.Drawing.Point(98, 126)
        Me.chbAvionicsDGFTAttitudeAwareness.Name = "chbAvionicsDGFTAttitudeAwareness"
        Me.chbAvionicsDGFTAttitudeAwareness.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsDGFTAttitudeAwareness.Size = New System.Drawing.Size(149, 17)
        Me.chbAvionicsDGFTAttitudeAwareness.TabIndex = 114
        Me.chbAvionicsDGFTAttitudeAwareness.Text = "DGFT Attitude Awareness"
        Me.chbAvionicsDGFTAttitudeAwareness.UseVisualStyleBackColor = True
        '
        'txtAvionicsDGFTAttitudeAwareness
        '
        Me.txtAvionicsDGFTAttitudeAwareness.Location = New System.Drawing.Point(253, 123)
        Me.txtAvionicsDGFTAttitudeAwareness.Name = "txtAvionicsDGFTAttitudeAwareness"
        Me.txtAvionicsDGFTAttitudeAwareness.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsDGFTAttitudeAwareness.TabIndex = 113
        '
        'chbAvionicsDGFTMasterModeLabelOnHud
        '
        Me.chbAvionicsDGFTMasterModeLabelOnHud.Location = New System.Drawing.Point(58, 100)
        Me.chbAvionicsDGFTMasterModeLabelOnHud.Name = "chbAvionicsDGFTMasterModeLabelOnHud"
        Me.chbAvionicsDGFTMasterModeLabelOnHud.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsDGFTMasterModeLabelOnHud.Size = New System.Drawing.Size(189, 17)
        Me.chbAvionicsDGFTMasterModeLabelOnHud.TabIndex = 112
        Me.chbAvionicsDGFTMasterModeLabelOnHud.Text = "DGFT Master Mode Label On Hud"
        Me.chbAvionicsDGFTMasterModeLabelOnHud.UseVisualStyleBackColor = True
        '
        'txtAvionicsDGFTMasterModeLabelOnHud
        '
        Me.txtAvionicsDGFTMasterModeLabelOnHud.Location = New System.Drawing.Point(253, 97)
        Me.txtAvionicsDGFTMasterModeLabelOnHud.Name = "txtAvionicsDGFTMasterModeLabelOnHud"
        Me.txtAvionicsDGFTMasterModeLabelOnHud.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsDGFTMasterModeLabelOnHud.TabIndex = 111
        '
        'grpRwr
        '
        Me.grpRwr.Controls.Add(Me.lblAvionicsRWRType)
        Me.grpRwr.Controls.Add(Me.cboAvionicsRWRType)
        Me.grpRwr.Controls.Add(Me.txtAvionicsRWRType)
        Me.grpRwr.ForeColor = System.Drawing.Color.Black
        Me.grpRwr.Location = New System.Drawing.Point(331, 457)
        Me.grpRwr.Name = "grpRwr"
        Me.grpRwr.Size = New System.Drawing.Size(409, 55)
        Me.grpRwr.TabIndex = 8
        Me.grpRwr.TabStop = False
        Me.grpRwr.Text = "RWR"
        '
        'lblAvionicsRWRType
        '
        Me.lblAvionicsRWRType.Location = New System.Drawing.Point(84, 24)
        Me.lblAvionicsRWRType.Name = "lblAvionicsRWRType"
        Me.lblAvionicsRWRType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblAvionicsRWRType.Size = New System.Drawing.Size(58, 13)
        Me.lblAvionicsRWRType.TabIndex = 144
        Me.lblAvionicsRWRType.Text = "RWR Type"
        '
        'cboAvionicsRWRType
        '
        Me.cboAvionicsRWRType.FormattingEnabled = True
        Me.cboAvionicsRWRType.Items.AddRange(New Object() {"Default", "AN/ALR-56M", "AN/ALR-69(V)", "AN/ALR-93(V)1", "AN/ALR-67(V)", "AN/ALR-67(V)3", "Carapace", "Terma"})
        Me.cboAvionicsRWRType.Location = New System.Drawing.Point(144, 19)
        Me.cboAvionicsRWRType.Name = "cboAvionicsRWRType"
        Me.cboAvionicsRWRType.Size = New System.Drawing.Size(102, 22)
        Me.cboAvionicsRWRType.TabIndex = 2
        '
        'txtAvionicsRWRType
        '
        Me.txtAvionicsRWRType.Location = New System.Drawing.Point(253, 19)
        Me.txtAvionicsRWRType.Name = "txtAvionicsRWRType"
        Me.txtAvionicsRWRType.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsRWRType.TabIndex = 109
        '
        'ttpAvionics
        '
        Me.ttpAvionics.IsBalloon = True
        '
        'grpAvionicsWeapons
        '
        Me.grpAvionicsWeapons.Controls.Add(Me.chbAvionicsMaverickHandoffCapeable)
        Me.grpAvionicsWeapons.Controls.Add(Me.txtAvionicsMaverickHandoffCapeable)
        Me.grpAvionicsWeapons.Controls.Add(Me.chbAvionicsCursorEnableAsToggle)
        Me.grpAvionicsWeapons.Controls.Add(Me.chbAvionicsJDAMAvionicsType)
        Me.grpAvionicsWeapons.Controls.Add(Me.txtAvionicsJDAMAvionicsType)
        Me.grpAvionicsWeapons.Controls.Add(Me.txtAvionicsCursorEnableAsToggle)
        Me.grpAvionicsWeapons.Controls.Add(Me.chbAvionicsCanUseSpice)
        Me.grpAvionicsWeapons.Controls.Add(Me.txtAvionicsCanUseSpice)
        Me.grpAvionicsWeapons.ForeColor = System.Drawing.Color.Black
        Me.grpAvionicsWeapons.Location = New System.Drawing.Point(746, 3)
        Me.grpAvionicsWeapons.Name = "grpAvionicsWeapons"
        Me.grpAvionicsWeapons.Size = New System.Drawing.Size(335, 125)
        Me.grpAvionicsWeapons.TabIndex = 16
        Me.grpAvionicsWeapons.TabStop = False
        Me.grpAvionicsWeapons.Text = "Weapons"
        '
        'chbAvionicsMaverickHandoffCapeable
        '
        Me.chbAvionicsMaverickHandoffCapeable.Location = New System.Drawing.Point(11, 100)
        Me.chbAvionicsMaverickHandoffCapeable.Name = "chbAvionicsMaverickHandoffCapeable"
        Me.chbAvionicsMaverickHandoffCapeable.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsMaverickHandoffCapeable.Size = New System.Drawing.Size(162, 17)
        Me.chbAvionicsMaverickHandoffCapeable.TabIndex = 122
        Me.chbAvionicsMaverickHandoffCapeable.Text = "Maverick Handoff Capable"
        Me.chbAvionicsMaverickHandoffCapeable.UseVisualStyleBackColor = True
        '
        'txtAvionicsMaverickHandoffCapeable
        '
        Me.txtAvionicsMaverickHandoffCapeable.Location = New System.Drawing.Point(179, 97)
        Me.txtAvionicsMaverickHandoffCapeable.Name = "txtAvionicsMaverickHandoffCapeable"
        Me.txtAvionicsMaverickHandoffCapeable.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsMaverickHandoffCapeable.TabIndex = 121
        '
        'chbAvionicsCursorEnableAsToggle
        '
        Me.chbAvionicsCursorEnableAsToggle.Location = New System.Drawing.Point(19, 74)
        Me.chbAvionicsCursorEnableAsToggle.Name = "chbAvionicsCursorEnableAsToggle"
        Me.chbAvionicsCursorEnableAsToggle.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsCursorEnableAsToggle.Size = New System.Drawing.Size(154, 17)
        Me.chbAvionicsCursorEnableAsToggle.TabIndex = 120
        Me.chbAvionicsCursorEnableAsToggle.Text = "Cursor Enable As Toggle"
        Me.chbAvionicsCursorEnableAsToggle.UseVisualStyleBackColor = True
        '
        'chbAvionicsJDAMAvionicsType
        '
        Me.chbAvionicsJDAMAvionicsType.Location = New System.Drawing.Point(11, 48)
        Me.chbAvionicsJDAMAvionicsType.Name = "chbAvionicsJDAMAvionicsType"
        Me.chbAvionicsJDAMAvionicsType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsJDAMAvionicsType.Size = New System.Drawing.Size(162, 17)
        Me.chbAvionicsJDAMAvionicsType.TabIndex = 116
        Me.chbAvionicsJDAMAvionicsType.Text = "JDAM Avionics Type"
        Me.chbAvionicsJDAMAvionicsType.UseVisualStyleBackColor = True
        '
        'txtAvionicsJDAMAvionicsType
        '
        Me.txtAvionicsJDAMAvionicsType.Location = New System.Drawing.Point(179, 45)
        Me.txtAvionicsJDAMAvionicsType.Name = "txtAvionicsJDAMAvionicsType"
        Me.txtAvionicsJDAMAvionicsType.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsJDAMAvionicsType.TabIndex = 115
        '
        'txtAvionicsCursorEnableAsToggle
        '
        Me.txtAvionicsCursorEnableAsToggle.Location = New System.Drawing.Point(179, 71)
        Me.txtAvionicsCursorEnableAsToggle.Name = "txtAvionicsCursorEnableAsToggle"
        Me.txtAvionicsCursorEnableAsToggle.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsCursorEnableAsToggle.TabIndex = 119
        '
        'chbAvionicsCanUseSpice
        '
        Me.chbAvionicsCanUseSpice.Location = New System.Drawing.Point(11, 22)
        Me.chbAvionicsCanUseSpice.Name = "chbAvionicsCanUseSpice"
        Me.chbAvionicsCanUseSpice.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbAvionicsCanUseSpice.Size = New System.Drawing.Size(162, 17)
        Me.chbAvionicsCanUseSpice.TabIndex = 114
        Me.chbAvionicsCanUseSpice.Text = "Can Use SPICE"
        Me.chbAvionicsCanUseSpice.UseVisualStyleBackColor = True
        '
        'txtAvionicsCanUseSpice
        '
        Me.txtAvionicsCanUseSpice.Location = New System.Drawing.Point(179, 19)
        Me.txtAvionicsCanUseSpice.Name = "txtAvionicsCanUseSpice"
        Me.txtAvionicsCanUseSpice.Size = New System.Drawing.Size(150, 20)
        Me.txtAvionicsCanUseSpice.TabIndex = 113
        '
        'cntAvionics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Controls.Add(Me.grpAvionicsWeapons)
        Me.Controls.Add(Me.grpAvionicsGun)
        Me.Controls.Add(Me.grpFlcs)
        Me.Controls.Add(Me.grpAvionics)
        Me.Controls.Add(Me.grpAvionicsEngine)
        Me.Controls.Add(Me.grpMFD)
        Me.Controls.Add(Me.grpFCR)
        Me.Controls.Add(Me.grpHUD)
        Me.Controls.Add(Me.grpRwr)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "cntAvionics"
        Me.Size = New System.Drawing.Size(1228, 622)
        Me.grpAvionicsGun.ResumeLayout(False)
        Me.grpAvionicsGun.PerformLayout()
        Me.grpFlcs.ResumeLayout(False)
        Me.grpFlcs.PerformLayout()
        Me.grpAvionics.ResumeLayout(False)
        Me.grpAvionics.PerformLayout()
        Me.grpAvionicsEngine.ResumeLayout(False)
        Me.grpAvionicsEngine.PerformLayout()
        Me.grpMFD.ResumeLayout(False)
        Me.grpMFD.PerformLayout()
        Me.grpFCR.ResumeLayout(False)
        Me.grpFCR.PerformLayout()
        Me.grpHUD.ResumeLayout(False)
        Me.grpHUD.PerformLayout()
        Me.grpRwr.ResumeLayout(False)
        Me.grpRwr.PerformLayout()
        Me.grpAvionicsWeapons.ResumeLayout(False)
        Me.grpAvionicsWeapons.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAvionicsGun As System.Windows.Forms.GroupBox
    Friend WithEvents chbAvionicsGunSNAPMode As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsGunSNAPMode As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsGunLCOSMode As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsGunLCOSMode As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsGunSSLCMode As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsGunSSLCMode As System.Windows.Forms.TextBox
    Friend WithEvents txtAvionicsGunEEGSMode As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsGunEEGSMode As System.Windows.Forms.CheckBox
    Friend WithEvents grpFlcs As System.Windows.Forms.GroupBox
    Friend WithEvents txtAvionicsDigitalFLCS As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsDigitalFLCS As System.Windows.Forms.CheckBox
    Friend WithEvents grpAvionics As System.Windows.Forms.GroupBox
    Friend WithEvents chbAvionicsEGIUpgrade As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsEGIUpgrade As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsMMCUpgrade As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsMMCUpgrade As System.Windows.Forms.TextBox
    Friend WithEvents grpAvionicsEngine As System.Windows.Forms.GroupBox
    Friend WithEvents cboAvionicsEngineType As System.Windows.Forms.ComboBox
    Friend WithEvents txtAvionicsEngineType As System.Windows.Forms.TextBox
    Friend WithEvents grpMFD As System.Windows.Forms.GroupBox
    Friend WithEvents cboAvionicsActivateMFDBoot As System.Windows.Forms.ComboBox
    Friend WithEvents chbAvionicsAlternativeColorMFDBoot As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsColorMfd As System.Windows.Forms.TextBox
    Friend WithEvents txtAvionicsAlternativeColorMFDBoot As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsColorMfd As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsActivateMFDBoot As System.Windows.Forms.TextBox
    Friend WithEvents grpFCR As System.Windows.Forms.GroupBox
    Friend WithEvents chbAvionicsMfdCataSymbolAim120 As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsMfdCataSymbolAim120 As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsGrayScaleGM As System.Windows.Forms.CheckBox
    Friend WithEvents txtavionicsGrayScaleGM As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsRadarJamChevrons As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsRadarJamChevrons As System.Windows.Forms.TextBox
    Friend WithEvents txtAvionicsEPAFRadarCues As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsEPAFRadarCues As System.Windows.Forms.CheckBox
    Friend WithEvents grpHUD As System.Windows.Forms.GroupBox
    Friend WithEvents cboAvionicsHudVAHTapeType As System.Windows.Forms.ComboBox
    Friend WithEvents cboAvionicsHudLadderTapeType As System.Windows.Forms.ComboBox
    Friend WithEvents cboAvionicsHudDGFTDefaultMode As System.Windows.Forms.ComboBox
    Friend WithEvents chbAvionicsHudOldBAIType As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsHudOldBAIType As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsHudNavSpdAltTapesLag As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsHudNavSpdAltTapesLag As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsHudNavDeclutterEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsHudNavDeclutterEnabled As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsDEDHudRepeaterBlanksOnDGFT As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsDEDHudRepeaterBlanksOnDGFT As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsBullseyeOnHud As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsBullseyeOnHud As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsNewAMRAAMdlz As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsNewAMRAAMdlz As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsHudOlderMasterModeWindow As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsHudOlderMasterModeWindow As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsHudAATargetAspectAngle As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsHudAATargetAspectAngle As System.Windows.Forms.TextBox
    Friend WithEvents txtAvionicsHudDGFTDefaultMode As System.Windows.Forms.TextBox
    Friend WithEvents txtAvionicsHudVAHTapeType As System.Windows.Forms.TextBox
    Friend WithEvents txtAvionicsHudLadderTapeType As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsGhostHorizonAwareness As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsGhostHorizonAwareness As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsZenithNadirOnHud As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsZenithNadirOnHud As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsMLUM2TAOnHUD As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsMLUM2TAOnHUD As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsDGFTAttitudeAwareness As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsDGFTAttitudeAwareness As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsDGFTMasterModeLabelOnHud As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsDGFTMasterModeLabelOnHud As System.Windows.Forms.TextBox
    Friend WithEvents grpRwr As System.Windows.Forms.GroupBox
    Friend WithEvents cboAvionicsRWRType As System.Windows.Forms.ComboBox
    Friend WithEvents txtAvionicsRWRType As System.Windows.Forms.TextBox
    Friend WithEvents ttpAvionics As System.Windows.Forms.ToolTip
    Friend WithEvents lblAvionicsActivateMFDBoot As System.Windows.Forms.Label
    Friend WithEvents lblAvionicsEngineType As System.Windows.Forms.Label
    Friend WithEvents lblAvionicsHudLadderTapeType As System.Windows.Forms.Label
    Friend WithEvents lblAvionicsHudVAHTapeType As System.Windows.Forms.Label
    Friend WithEvents lblAvionicsHudDGFTDefaultMode As System.Windows.Forms.Label
    Friend WithEvents lblAvionicsRWRType As System.Windows.Forms.Label
    Friend WithEvents grpAvionicsWeapons As System.Windows.Forms.GroupBox
    Friend WithEvents chbAvionicsCanUseSpice As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsCanUseSpice As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsJDAMAvionicsType As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsJDAMAvionicsType As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsDiffICPStyle As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsDiffICPStyle As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsCursorEnableAsToggle As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsCursorEnableAsToggle As System.Windows.Forms.TextBox
    Friend WithEvents chbAvionicsMaverickHandoffCapeable As System.Windows.Forms.CheckBox
    Friend WithEvents txtAvionicsMaverickHandoffCapeable As System.Windows.Forms.TextBox

End Class
