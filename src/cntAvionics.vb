''' <summary>
''' Supplies the avionics option controls with hover help and a reset to fixed defaults. On load,
''' SetToolTip registers one explanatory text per option with the shared ttpAvionics tooltip
''' component. ClearAvionics is the public entry point other code calls to reset the options. It
''' returns each check box, combo box and paired text box it touches to a fixed starting value. The
''' two methods share only the controls: neither reads state that the other writes.
''' </summary>
Public Class cntAvionics
    ''' <summary>
    ''' The tooltips are wired once, when the Load event fires, so they are in place before the user
    ''' can hover over anything. Calling SetToolTip again later would only replace the same texts,
    ''' because ToolTip.SetToolTip stores a single string per control and overwrites it.
    ''' </summary>
    Private Sub cntAvionics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Each call ties one control to one text inside ttpAvionics. For options chosen from a combo
    ''' box, the text goes on the matching lbl label rather than on the cbo box, so hovering over
    ''' the list itself shows no help. Check-box options carry the text on the check box directly.
    ''' </summary>
    Private Sub SetToolTip()
        ttpAvionics.SetToolTip(lblAvionicsEngineType, "Choose between Pratt & Whitney or General Electric engine brands.")
        ttpAvionics.SetToolTip(chbAvionicsMMCUpgrade, "Enables Mission Modular Computer (MMC) upgrade as part of Mid-Life Update package.")
        ' Multi-line help is built by joining sentences with vbCrLf and line continuations.
        ' ToolTip draws each vbCrLf as a new line, so the break points set the shape of the popup.
        ttpAvionics.SetToolTip(chbAvionicsEGIUpgrade, "Enables Embedded GPS/INS (EGI) upgrade." & vbCrLf & _
                               "EGI replaces Global Positioning System (GPS) and Inertial Navigation System (INS) subsystems." & vbCrLf & _
                               "The INS alignment (flashing RDY) will change from 8 min to 4 min for a Normal Gyrocompass alignment" & vbCrLf & _
                               "and from 90 sec to 30 sec for a Stored Heading alignment.")
        ttpAvionics.SetToolTip(chbAvionicsDigitalFLCS, "Enables Digital FLCS (Block 40 and up excluding MLU jets)." & vbCrLf & _
                               "Digital FLCS shows additional maintenace data on FLCS MFD page and has DBU switch")
        ttpAvionics.SetToolTip(chbAvionicsColorMfd, "Instead of monochrone green MFD screens use full color ones.")
        ' This help belongs to the cboAvionicsActivateMFDBoot choices but sits on their label. The
        ' doubled vbCrLf pairs leave blank lines between the paragraphs.
        ttpAvionics.SetToolTip(lblAvionicsActivateMFDBoot, "Activates various selectable MFD boot sequences." & vbCrLf & _
                               "Otherwise, MFD powerup will be instant. " & vbCrLf & vbCrLf & _
                               "Cold start is after 5min OFF period." & vbCrLf & vbCrLf & _
                               "With green MFD option on, it doesn't matter what option you select." & vbCrLf & _
                               "You will always get green MFD Boot." & vbCrLf & vbCrLf & _
                               "Green MFD:" & vbCrLf & _
                               "Cold start: 20sec warm up, 8sec full bright green." & vbCrLf & _
                               "Warm start: 2sec warm up, 8sec full bright green.")
        ttpAvionics.SetToolTip(chbAvionicsAlternativeColorMFDBoot, "")
        ' The EPAF radar cue and jamming chevron texts both end with the same sentence about EPAF
        ' defaults. These two boxes are also checked by default in ClearAvionics.
        ttpAvionics.SetToolTip(chbAvionicsEPAFRadarCues, "Draw MFD radar targets as square boxes rather than triangles." & vbCrLf & _
                               "This is the default for EPAF countries F-16 models.")
        ttpAvionics.SetToolTip(chbAvionicsRadarJamChevrons, "Draws chevrons symbols instead X sybol over radar jamming targets." & vbCrLf & _
                               "This is the default for EPAF countries F-16 models.")
        ttpAvionics.SetToolTip(chbAvionicsGrayScaleGM, "Makes GM/GMT/SEA radar modes gray scale as per MLU radar.")
        ttpAvionics.SetToolTip(chbAvionicsMfdCataSymbolAim120, "Enabels AIM120 Cata symbol on FCR MFD." & vbCrLf & _
                               "Only older blocks have it.")
        ttpAvionics.SetToolTip(chbAvionicsGunEEGSMode, "Enables EEGS gun mode.")
        ttpAvionics.SetToolTip(chbAvionicsGunSSLCMode, "Enables SSLC gun mode.")
        ttpAvionics.SetToolTip(chbAvionicsGunLCOSMode, "Enables LCOS gun mode.")
        ttpAvionics.SetToolTip(chbAvionicsGunSNAPMode, "Enables SNAP gun mode.")
        ttpAvionics.SetToolTip(lblAvionicsRWRType, "Enables different radar warning receiver types.")
        ttpAvionics.SetToolTip(lblAvionicsHudLadderTapeType, "Enabels different HUD ladder tape types.")
        ttpAvionics.SetToolTip(lblAvionicsHudVAHTapeType, "Enables different HUD VAH (Velocity/Altitude/Heading) tape types.")
        ttpAvionics.SetToolTip(lblAvionicsHudDGFTDefaultMode, "Specifies default HUD DGFT gun mode.")
        ttpAvionics.SetToolTip(chbAvionicsDGFTMasterModeLabelOnHud, "DGFT Master Mode label is displayed on older block HUDs in DGFT mode.")
        ' Texts marked as MLU M2 features go with DGFT attitude awareness, the M2 target altitude,
        ' and the M2 style AMRAAM DLZ. ClearAvionics checks all three by default.
        ttpAvionics.SetToolTip(chbAvionicsDGFTAttitudeAwareness, "Attitude awareness in DGFT is privided on the HUD" & vbCrLf & _
                               "through the Attitude Awareness Arc and the Ghost Horizin Line." & vbCrLf & _
                               "MLU M2 feature.")
        ttpAvionics.SetToolTip(chbAvionicsMLUM2TAOnHUD, "The target altitude replaces the ALOW setting on the HUD when the FCR is in an A-A mode" & vbCrLf & _
                               "and data concerning the bugged target and system altitude are valid." & vbCrLf & _
                               "The ALOW altitude setting is moved above the altitude scale." & vbCrLf & _
                               "MLU M2 feature.")
        ttpAvionics.SetToolTip(chbAvionicsHudAATargetAspectAngle, "Displays A-A Target Aspet Angle on DGFT HUD.")
        ttpAvionics.SetToolTip(chbAvionicsHudOlderMasterModeWindow, "Displays older Master Mode window on HUD." & vbCrLf & _
                               "Without weapos quantity and AAM/MSL instead #SRM/#MRM.")
        ttpAvionics.SetToolTip(chbAvionicsNewAMRAAMdlz, "Enables the MLU M2 style AMRAAM DLZ w/ Raero, Ropt, RPI Fpol/Apole ect.")
        ttpAvionics.SetToolTip(chbAvionicsBullseyeOnHud, "Enables Bullseye info on HUD.")
        ttpAvionics.SetToolTip(chbAvionicsDEDHudRepeaterBlanksOnDGFT, "DED/PFL HUD repeater in DGFT mode.")
        ttpAvionics.SetToolTip(chbAvionicsHudNavDeclutterEnabled, "The HUD can be quickly decluttered for landing by pressing the uncage button," & vbCrLf & _
                               "airborne with gear downin the NAV master mode." & vbCrLf & _
                               "The heading scale moves to the top position and the roll indicator symbology are removed." & vbCrLf & _
                               "Uncage again will return the HUD to previous display.")
        ttpAvionics.SetToolTip(chbAvionicsHudNavSpdAltTapesLag, "Enables HUD NAV mode ALT and SPD tapes lag FPM when gear is down." & vbCrLf & _
                               "This can be found on newer tapes like Block 52+.")
        ttpAvionics.SetToolTip(chbAvionicsZenithNadirOnHud, "Zenith and Nadir symbols are provided on +90/-90 pitch HUD tape.")
        ttpAvionics.SetToolTip(chbAvionicsGhostHorizonAwareness, "Ghost Horizon is provided on HUD when pitch ladder horizon line is outside HUD FOV.")
        ttpAvionics.SetToolTip(chbAvionicsHudOldBAIType, "The Bank Angle Indicator (BAI) is displayed above the Flight Path Marker" & vbCrLf & _
                               "instead of the Roll Indicatore when VV/VAH scales are selected.")
        ' The weapon and cursor options near the end are the only tooltips not tied to HUD, MFD or
        ' radar display.
        ttpAvionics.SetToolTip(chbAvionicsCanUseSpice, "Enables the SPICE weapon guidance software." & vbCrLf & _
                               "Smart Precise Impact Cost Effective is an Israeli weapon.")
        ttpAvionics.SetToolTip(chbAvionicsJDAMAvionicsType, "Enables the JDAM software.")
        ttpAvionics.SetToolTip(chbAvionicsCursorEnableAsToggle, "Cursor enable as toggle or press and hold.")
        ttpAvionics.SetToolTip(chbAvionicsMaverickHandoffCapeable, "Enables Maverick handoff.")
    End Sub
    ''' <summary>
    ''' Sets each option to a hard-coded default rather than restoring an earlier saved state.
    ''' Assigning Checked raises CheckedChanged only when the value actually changes. A box that is
    ''' already at its default therefore raises no event here.
    ''' </summary>
    Public Sub ClearAvionics()
        chbAvionicsCanUseSpice.Checked = False
        chbAvionicsJDAMAvionicsType.Checked = False
        ' chbAvionicsDiffICPStyle is reset here even though SetToolTip gives it no help text.
        chbAvionicsDiffICPStyle.Checked = False
        chbAvionicsDGFTMasterModeLabelOnHud.Checked = False
        ' The defaults are not uniform. Most HUD, MFD, radar, upgrade and gun-mode boxes start
        ' checked. SPICE, JDAM, the ICP style, the DGFT label, the older master mode window, the
        ' tape lag, the AIM120 Cata symbol, the old BAI, the cursor toggle and the alternative
        ' color MFD boot start unchecked.
        chbAvionicsDGFTAttitudeAwareness.Checked = True
        chbAvionicsMLUM2TAOnHUD.Checked = True
        chbAvionicsZenithNadirOnHud.Checked = True
        chbAvionicsGhostHorizonAwareness.Checked = True
        chbAvionicsEPAFRadarCues.Checked = True
        chbAvionicsRadarJamChevrons.Checked = True
        chbAvionicsColorMfd.Checked = True
        chbAvionicsGrayScaleGM.Checked = True
        chbAvionicsMMCUpgrade.Checked = True
        chbAvionicsEGIUpgrade.Checked = True
        chbAvionicsDigitalFLCS.Checked = True
        ' All four gun modes, EEGS, SSLC, LCOS and SNAP, default to enabled together.
        chbAvionicsGunEEGSMode.Checked = True
        chbAvionicsGunSSLCMode.Checked = True
        chbAvionicsGunLCOSMode.Checked = True
        chbAvionicsGunSNAPMode.Checked = True
        chbAvionicsHudAATargetAspectAngle.Checked = True
        chbAvionicsHudOlderMasterModeWindow.Checked = False
        chbAvionicsNewAMRAAMdlz.Checked = True
        chbAvionicsBullseyeOnHud.Checked = True
        chbAvionicsDEDHudRepeaterBlanksOnDGFT.Checked = True
        chbAvionicsHudNavDeclutterEnabled.Checked = True
        chbAvionicsHudNavSpdAltTapesLag.Checked = False
        chbAvionicsMfdCataSymbolAim120.Checked = False
        chbAvionicsHudOldBAIType.Checked = False
        chbAvionicsCursorEnableAsToggle.Checked = False
        chbAvionicsMaverickHandoffCapeable.Checked = True
        chbAvionicsAlternativeColorMFDBoot.Checked = False
        ' Index 0 selects the first entry of each list. Setting SelectedIndex to 0 on a ComboBox
        ' with no items throws ArgumentOutOfRangeException, so each of these lists must already
        ' hold at least one item when ClearAvionics runs.
        cboAvionicsActivateMFDBoot.SelectedIndex = 0
        cboAvionicsRWRType.SelectedIndex = 0
        cboAvionicsHudLadderTapeType.SelectedIndex = 0
        cboAvionicsHudVAHTapeType.SelectedIndex = 0
        cboAvionicsHudDGFTDefaultMode.SelectedIndex = 0
        cboAvionicsEngineType.SelectedIndex = 0
        ' Each option has a text box named with the same suffix as its check box or combo box. All
        ' of them are emptied here, so every reset leaves matched control and text pairs.
        txtAvionicsCanUseSpice.Text = ""
        txtAvionicsJDAMAvionicsType.Text = ""
        txtAvionicsDiffICPStyle.Text = ""
        txtAvionicsDGFTMasterModeLabelOnHud.Text = ""
        txtAvionicsDGFTAttitudeAwareness.Text = ""
        txtAvionicsMLUM2TAOnHUD.Text = ""
        txtAvionicsZenithNadirOnHud.Text = ""
        txtAvionicsGhostHorizonAwareness.Text = ""
        txtAvionicsEPAFRadarCues.Text = ""
        txtAvionicsRadarJamChevrons.Text = ""
        txtAvionicsColorMfd.Text = ""
        ' The lower-case prefix still names txtAvionicsGrayScaleGM, because Visual Basic
        ' identifiers are case-insensitive.
        txtavionicsGrayScaleGM.Text = ""
        txtAvionicsMMCUpgrade.Text = ""
        txtAvionicsEGIUpgrade.Text = ""
        txtAvionicsDigitalFLCS.Text = ""
        txtAvionicsGunEEGSMode.Text = ""
        txtAvionicsGunSSLCMode.Text = ""
        txtAvionicsGunLCOSMode.Text = ""
        txtAvionicsGunSNAPMode.Text = ""
        txtAvionicsHudAATargetAspectAngle.Text = ""
        txtAvionicsHudOlderMasterModeWindow.Text = ""
        txtAvionicsNewAMRAAMdlz.Text = ""
        txtAvionicsBullseyeOnHud.Text = ""
        txtAvionicsDEDHudRepeaterBlanksOnDGFT.Text = ""
        txtAvionicsHudNavDeclutterEnabled.Text = ""
        txtAvionicsHudNavSpdAltTapesLag.Text = ""
        txtAvionicsMfdCataSymbolAim120.Text = ""
        txtAvionicsHudOldBAIType.Text = ""
        txtAvionicsCursorEnableAsToggle.Text = ""
        txtAvionicsMaverickHandoffCapeable.Text = ""
        txtAvionicsAlternativeColorMFDBoot.Text = ""
        ' From here on, the cleared boxes are the ones paired with the six combo-box options,
        ' ending with the engine type.
        txtAvionicsActivateMFDBoot.Text = ""
        txtAvionicsRWRType.Text = ""
        txtAvionicsHudLadderTapeType.Text = ""
        txtAvionicsHudVAHTapeType.Text = ""
        txtAvionicsHudDGFTDefaultMode.Text = ""
        txtAvionicsEngineType.Text = ""
    End Sub

End Class
