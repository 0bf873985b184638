' Builds three text sections of a "key value" settings file from the form's cntAvionics,
' cntAircraft and cntWeapons controls. Each function uses the same pattern: fill a 101-slot string
' array with a three-line "#" banner and one setting per line, trim the array to the filled count,
' then join every line with vbNewLine. Checkboxes become 1 or 0. Avionics combo boxes give their
' SelectedIndex and hardpoint combo boxes give their Text. A non-empty companion text box adds "
' #note" to the end of its line. The functions only read control state and share no fields, so
' they can run in any order and their results can be joined directly.
Imports F4Utils.Namespaces

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the Avionics section, which is 40 lines: the 3 banner lines plus 37 settings in a
    ''' fixed order. Adding, removing or reordering settings changes the output file in exactly that
    ''' way, because nothing sorts or checks the keys.
    ''' </summary>
    Private Function CreateAvionics() As String
        Dim strResult As String = ""
        ' The array has indices 0 to 100, so it holds 101 lines. intLine is both the next slot to
        ' write and the number of lines written so far. Growing this section past 101 lines would
        ' throw IndexOutOfRangeException, so the bound must grow with it.
        Dim astrLines(0 To 100) As String : Dim intLine As Integer = 0
        ' intCount is only the index of the final join loop.
        Dim intCount As Integer

        ' The banner lines are written with no trailing note. Each one advances intLine on the
        ' same line of code.
        astrLines(intLine) = "#-----------------------------------------------------" : intLine += 1
        astrLines(intLine) = "# Avionics" : intLine += 1
        astrLines(intLine) = "#-----------------------------------------------------" : intLine += 1

        ' Each checkbox setting replaces the whole slot with "key 1" when checked and "key 0"
        ' otherwise. This has to happen before the note check below, because the note appends to
        ' that slot.
        If cntAvionics.chbAvionicsCanUseSpice.Checked = True Then astrLines(intLine) = "avionicsCanUseSpice 1" Else astrLines(intLine) = "avionicsCanUseSpice 0"
        ' The note is added only when the text box is not exactly empty. A box holding only spaces
        ' still adds " # " and those spaces. For example, a checked box with the note "test" gives
        ' "avionicsCanUseSpice 1 #test".
        If Not cntAvionics.txtAvionicsCanUseSpice.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsCanUseSpice.Text
        ' intLine moves forward only after the optional note. This keeps the setting and its note
        ' on one output line, and each later block writes to a fresh slot.
        intLine += 1

        If cntAvionics.chbAvionicsJDAMAvionicsType.Checked = True Then astrLines(intLine) = "avionicsJDAMAvionicsType 1" Else astrLines(intLine) = "avionicsJDAMAvionicsType 0"
        If Not cntAvionics.txtAvionicsJDAMAvionicsType.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsJDAMAvionicsType.Text
        intLine += 1

        If cntAvionics.chbAvionicsDiffICPStyle.Checked = True Then astrLines(intLine) = "avionicsDiffICPStyle 1" Else astrLines(intLine) = "avionicsDiffICPStyle 0"
        If Not cntAvionics.txtAvionicsDiffICPStyle.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsDiffICPStyle.Text
        intLine += 1

        ' Combo-box settings write the zero-based SelectedIndex, not the item text. Picking the
        ' third item gives "avionicsHudLadderTapeType 2". With no selection, SelectedIndex is -1
        ' and "-1" is written unchanged.
        astrLines(intLine) = "avionicsHudLadderTapeType " & cntAvionics.cboAvionicsHudLadderTapeType.SelectedIndex
        If Not cntAvionics.txtAvionicsHudLadderTapeType.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudLadderTapeType.Text
        intLine += 1

        ' Same index rule: the value is the item's position, so reordering the combo's items
        ' changes the number written for the same visible choice.
        astrLines(intLine) = "avionicsHudVAHTapeType " & cntAvionics.cboAvionicsHudVAHTapeType.SelectedIndex
        If Not cntAvionics.txtAvionicsHudVAHTapeType.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudVAHTapeType.Text
        intLine += 1

        ' The DGFT default mode is also written as a zero-based index. An empty selection gives
        ' -1.
        astrLines(intLine) = "avionicsHudDGFTDefaultMode " & cntAvionics.cboAvionicsHudDGFTDefaultMode.SelectedIndex
        If Not cntAvionics.txtAvionicsHudDGFTDefaultMode.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudDGFTDefaultMode.Text
        intLine += 1

        If cntAvionics.chbAvionicsDGFTMasterModeLabelOnHud.Checked = True Then astrLines(intLine) = "avionicsDGFTMasterModeLabelOnHud 1" Else astrLines(intLine) = "avionicsDGFTMasterModeLabelOnHud 0"
        If Not cntAvionics.txtAvionicsDGFTMasterModeLabelOnHud.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsDGFTMasterModeLabelOnHud.Text
        intLine += 1

        If cntAvionics.chbAvionicsDGFTAttitudeAwareness.Checked = True Then astrLines(intLine) = "avionicsDGFTAttitudeAwareness 1" Else astrLines(intLine) = "avionicsDGFTAttitudeAwareness 0"
        If Not cntAvionics.txtAvionicsDGFTAttitudeAwareness.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsDGFTAttitudeAwareness.Text
        intLine += 1

        If cntAvionics.chbAvionicsMLUM2TAOnHUD.Checked = True Then astrLines(intLine) = "avionicsMLUM2TAOnHUD 1" Else astrLines(intLine) = "avionicsMLUM2TAOnHUD 0"
        If Not cntAvionics.txtAvionicsMLUM2TAOnHUD.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsMLUM2TAOnHUD.Text
        intLine += 1

        If cntAvionics.chbAvionicsHudAATargetAspectAngle.Checked = True Then astrLines(intLine) = "avionicsHudAATargetAspectAngle 1" Else astrLines(intLine) = "avionicsHudAATargetAspectAngle 0"
        If Not cntAvionics.txtAvionicsHudAATargetAspectAngle.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudAATargetAspectAngle.Text
        intLine += 1

        If cntAvionics.chbAvionicsHudOlderMasterModeWindow.Checked = True Then astrLines(intLine) = "avionicsHudOlderMasterModeWindow 1" Else astrLines(intLine) = "avionicsHudOlderMasterModeWindow 0"
        If Not cntAvionics.txtAvionicsHudOlderMasterModeWindow.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudOlderMasterModeWindow.Text
        intLine += 1

        If cntAvionics.chbAvionicsNewAMRAAMdlz.Checked = True Then astrLines(intLine) = "avionicsNewAMRAAMdlz 1" Else astrLines(intLine) = "avionicsNewAMRAAMdlz 0"
        If Not cntAvionics.txtAvionicsNewAMRAAMdlz.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsNewAMRAAMdlz.Text
        intLine += 1

        If cntAvionics.chbAvionicsBullseyeOnHud.Checked = True Then astrLines(intLine) = "avionicsBullseyeOnHud 1" Else astrLines(intLine) = "avionicsBullseyeOnHud 0"
        If Not cntAvionics.txtAvionicsBullseyeOnHud.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsBullseyeOnHud.Text
        intLine += 1

        If cntAvionics.chbAvionicsDEDHudRepeaterBlanksOnDGFT.Checked = True Then astrLines(intLine) = "avionicsDEDHudRepeaterBlanksOnDGFT 1" Else astrLines(intLine) = "avionicsDEDHudRepeaterBlanksOnDGFT 0"
        If Not cntAvionics.txtAvionicsDEDHudRepeaterBlanksOnDGFT.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsDEDHudRepeaterBlanksOnDGFT.Text
        intLine += 1

        If cntAvionics.chbAvionicsHudNavDeclutterEnabled.Checked = True Then astrLines(intLine) = "avionicsHudNavDeclutterEnabled 1" Else astrLines(intLine) = "avionicsHudNavDeclutterEnabled 0"
        If Not cntAvionics.txtAvionicsHudNavDeclutterEnabled.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudNavDeclutterEnabled.Text
        intLine += 1

        If cntAvionics.chbAvionicsHudNavSpdAltTapesLag.Checked = True Then astrLines(intLine) = "avionicsHudNavSpdAltTapesLag 1" Else astrLines(intLine) = "avionicsHudNavSpdAltTapesLag 0"
        If Not cntAvionics.txtAvionicsHudNavSpdAltTapesLag.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudNavSpdAltTapesLag.Text
        intLine += 1

        If cntAvionics.chbAvionicsZenithNadirOnHud.Checked = True Then astrLines(intLine) = "avionicsZenithNadirOnHud 1" Else astrLines(intLine) = "avionicsZenithNadirOnHud 0"
        If Not cntAvionics.txtAvionicsZenithNadirOnHud.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsZenithNadirOnHud.Text
        intLine += 1

        If cntAvionics.chbAvionicsGhostHorizonAwareness.Checked = True Then astrLines(intLine) = "avionicsGhostHorizonAwareness 1" Else astrLines(intLine) = "avionicsGhostHorizonAwareness 0"
        If Not cntAvionics.txtAvionicsGhostHorizonAwareness.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsGhostHorizonAwareness.Text
        intLine += 1

        If cntAvionics.chbAvionicsEPAFRadarCues.Checked = True Then astrLines(intLine) = "avionicsEPAFRadarCues 1" Else astrLines(intLine) = "avionicsEPAFRadarCues 0"
        If Not cntAvionics.txtAvionicsEPAFRadarCues.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsEPAFRadarCues.Text
        intLine += 1

        If cntAvionics.chbAvionicsRadarJamChevrons.Checked = True Then astrLines(intLine) = "avionicsRadarJamChevrons 1" Else astrLines(intLine) = "avionicsRadarJamChevrons 0"
        If Not cntAvionics.txtAvionicsRadarJamChevrons.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsRadarJamChevrons.Text
        intLine += 1

        If cntAvionics.chbAvionicsColorMfd.Checked = True Then astrLines(intLine) = "avionicsColorMfd 1" Else astrLines(intLine) = "avionicsColorMfd 0"
        If Not cntAvionics.txtAvionicsColorMfd.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsColorMfd.Text
        intLine += 1

        ' The note box below is spelled with a lowercase "txt" prefix. Visual Basic identifiers
        ' are not case-sensitive, so this still refers to the same member however its declaration
        ' is cased.
        If cntAvionics.chbAvionicsGrayScaleGM.Checked = True Then astrLines(intLine) = "avionicsGrayScaleGM 1" Else astrLines(intLine) = "avionicsGrayScaleGM 0"
        If Not cntAvionics.txtavionicsGrayScaleGM.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtavionicsGrayScaleGM.Text
        intLine += 1

        ' The MFD boot setting is a combo index, not a checkbox. Its value can go above 1 and is
        ' -1 when nothing is selected.
        astrLines(intLine) = "avionicsActivateMFDBoot " & cntAvionics.cboAvionicsActivateMFDBoot.SelectedIndex
        If Not cntAvionics.txtAvionicsActivateMFDBoot.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsActivateMFDBoot.Text
        intLine += 1

        If cntAvionics.chbAvionicsAlternativeColorMFDBoot.Checked = True Then astrLines(intLine) = "avionicsAlternativeColorMFDBoot 1" Else astrLines(intLine) = "avionicsAlternativeColorMFDBoot 0"
        If Not cntAvionics.txtAvionicsAlternativeColorMFDBoot.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsAlternativeColorMFDBoot.Text
        intLine += 1

        If cntAvionics.chbAvionicsMMCUpgrade.Checked = True Then astrLines(intLine) = "avionicsMMCUpgrade 1" Else astrLines(intLine) = "avionicsMMCUpgrade 0"
        If Not cntAvionics.txtAvionicsMMCUpgrade.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsMMCUpgrade.Text
        intLine += 1

        If cntAvionics.chbAvionicsEGIUpgrade.Checked = True Then astrLines(intLine) = "avionicsEGIUpgrade 1" Else astrLines(intLine) = "avionicsEGIUpgrade 0"
        If Not cntAvionics.txtAvionicsEGIUpgrade.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsEGIUpgrade.Text
        intLine += 1

        If cntAvionics.chbAvionicsDigitalFLCS.Checked = True Then astrLines(intLine) = "avionicsDigitalFLCS 1" Else astrLines(intLine) = "avionicsDigitalFLCS 0"
        If Not cntAvionics.txtAvionicsDigitalFLCS.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsDigitalFLCS.Text
        intLine += 1

        ' The RWR type is written as the selected item's zero-based position.
        astrLines(intLine) = "avionicsRWRType " & cntAvionics.cboAvionicsRWRType.SelectedIndex
        If Not cntAvionics.txtAvionicsRWRType.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsRWRType.Text
        intLine += 1

        If cntAvionics.chbAvionicsGunEEGSMode.Checked = True Then astrLines(intLine) = "avionicsGunEEGSMode 1" Else astrLines(intLine) = "avionicsGunEEGSMode 0"
        If Not cntAvionics.txtAvionicsGunEEGSMode.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsGunEEGSMode.Text
        intLine += 1

        If cntAvionics.chbAvionicsGunSSLCMode.Checked = True Then astrLines(intLine) = "avionicsGunSSLCMode 1" Else astrLines(intLine) = "avionicsGunSSLCMode 0"
        If Not cntAvionics.txtAvionicsGunSSLCMode.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsGunSSLCMode.Text
        intLine += 1

        If cntAvionics.chbAvionicsGunLCOSMode.Checked = True Then astrLines(intLine) = "avionicsGunLCOSMode 1" Else astrLines(intLine) = "avionicsGunLCOSMode 0"
        If Not cntAvionics.txtAvionicsGunLCOSMode.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsGunLCOSMode.Text
        intLine += 1

        If cntAvionics.chbAvionicsGunSNAPMode.Checked = True Then astrLines(intLine) = "avionicsGunSNAPMode 1" Else astrLines(intLine) = "avionicsGunSNAPMode 0"
        If Not cntAvionics.txtAvionicsGunSNAPMode.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsGunSNAPMode.Text
        intLine += 1

        ' The engine type is written as the selected item's zero-based position. -1 means no
        ' selection.
        astrLines(intLine) = "avionicsEngineType " & cntAvionics.cboAvionicsEngineType.SelectedIndex
        If Not cntAvionics.txtAvionicsEngineType.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsEngineType.Text
        intLine += 1

        If cntAvionics.chbAvionicsMfdCataSymbolAim120.Checked = True Then astrLines(intLine) = "avionicsMfdCataSymbolAim120 1" Else astrLines(intLine) = "avionicsMfdCataSymbolAim120 0"
        If Not cntAvionics.txtAvionicsMfdCataSymbolAim120.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsMfdCataSymbolAim120.Text
        intLine += 1

        If cntAvionics.chbAvionicsHudOldBAIType.Checked = True Then astrLines(intLine) = "avionicsHudOldBAIType 1" Else astrLines(intLine) = "avionicsHudOldBAIType 0"
        If Not cntAvionics.txtAvionicsHudOldBAIType.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsHudOldBAIType.Text
        intLine += 1

        If cntAvionics.chbAvionicsCursorEnableAsToggle.Checked = True Then astrLines(intLine) = "avionicsCursorEnableAsToggle 1" Else astrLines(intLine) = "avionicsCursorEnableAsToggle 0"
        If Not cntAvionics.txtAvionicsCursorEnableAsToggle.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsCursorEnableAsToggle.Text
        intLine += 1

        ' This is the last avionics setting. After it, intLine is 40, the count used by the resize
        ' and the loop below.
        If cntAvionics.chbAvionicsMaverickHandoffCapeable.Checked = True Then astrLines(intLine) = "avionicsMaverickHandoffCapeable 1" Else astrLines(intLine) = "avionicsMaverickHandoffCapeable 0"
        If Not cntAvionics.txtAvionicsMaverickHandoffCapeable.Text = "" Then astrLines(intLine) &= " #" & cntAvionics.txtAvionicsMaverickHandoffCapeable.Text
        intLine += 1

        ' Array.Resize shrinks the array to exactly intLine elements and drops the unused Nothing
        ' slots. If intLine were 0, the array would become empty and the loop would not run,
        ' giving "".
        Array.Resize(astrLines, intLine)
        ' Every line, including the last, gets vbNewLine. The returned section therefore ends with
        ' a line break and can be joined to another section with no separator. 40 lines give 40
        ' line breaks.
        For intCount = 0 To intLine - 1
            strResult &= astrLines(intCount) & vbNewLine
        Next
        Return strResult
    End Function

    ''' <summary>
    ''' Returns the Locations section: 3 banner lines plus two coordinate lines, 5 lines in all. It
    ''' uses the same slot, note and join rules as the avionics section.
    ''' </summary>
    Private Function CreateLocations() As String
        Dim strResult As String = ""
        ' Only 5 of the 101 slots are used here. The resize below removes the rest before joining.
        Dim astrLines(0 To 100) As String : Dim intLine As Integer = 0
        Dim intCount As Integer

        astrLines(intLine) = "#-----------------------------------------------------" : intLine += 1
        astrLines(intLine) = "# Locations" : intLine += 1
        astrLines(intLine) = "#-----------------------------------------------------" : intLine += 1

        ' Coordinates are taken from the display labels' Text rather than from parsed numbers, so
        ' each value is written exactly as the label shows it.
        ' For example, labels showing 1.5, 0 and -2.3 with the note "eye" give "PilotEyePos 1.5 0
        ' -2.3 #eye". The axis order is always X, Y, Z.
        astrLines(intLine) = "PilotEyePos " & cntAircraft.lblPilotEyePosXVal.Text & " " & cntAircraft.lblPilotEyePosYVal.Text & " " & cntAircraft.lblPilotEyePosZVal.Text
        ' The eye-position note follows the same rule as the avionics notes: any non-empty text,
        ' including spaces, adds " #" and the text.
        If Not cntAircraft.txtPilotEyePos.Text = "" Then astrLines(intLine) &= " #" & cntAircraft.txtPilotEyePos.Text
        intLine += 1

        ' The wing tip line uses the same X, Y, Z order from label Text. If a label is empty, its
        ' space separators remain, so an empty Y label gives "wingTipLocation 1  2" with a double
        ' space.
        astrLines(intLine) = "wingTipLocation " & cntAircraft.lblWingTipLocationXVal.Text & " " & cntAircraft.lblWingTipLocationYVal.Text & " " & cntAircraft.lblWingTipLocationZVal.Text
        ' The optional wing tip note goes on the same line before intLine advances.
        If Not cntAircraft.txtWingTipLocation.Text = "" Then astrLines(intLine) &= " #" & cntAircraft.txtWingTipLocation.Text
        intLine += 1

        ' This trims the array to the 5 filled lines so the loop bound matches the array length.
        Array.Resize(astrLines, intLine)
        ' Each coordinate line ends with vbNewLine, matching the other sections, so results can be
        ' joined end to end.
        For intCount = 0 To intLine - 1
            strResult &= astrLines(intCount) & vbNewLine
        Next
        Return strResult
    End Function

    ''' <summary>
    ''' Returns the Hardpoint section: 3 banner lines plus one group line for each of hardpoints 1
    ''' to 16, 19 lines in all. Unlike the other sections, these lines have no note text boxes.
    ''' </summary>
    Private Function CreateHardpoints() As String
        Dim strResult As String = ""
        ' The same 101-slot buffer is used. Here 19 slots are filled.
        Dim astrLines(0 To 100) As String : Dim intLine As Integer = 0
        Dim intCount As Integer

        ' The banner matches the other sections, so each section starts with the same three-line
        ' "#" header.
        astrLines(intLine) = "#-----------------------------------------------------" : intLine += 1
        astrLines(intLine) = "# Hardpoint data" : intLine += 1
        astrLines(intLine) = "#-----------------------------------------------------" : intLine += 1

        ' Hardpoint values use the combo's Text, not its SelectedIndex. Whatever the box shows or
        ' holds as typed text is written unchanged. For example, a box showing "3" gives
        ' "hardpoint1Grp 3". An empty box gives "hardpoint1Grp " with a trailing space.
        astrLines(intLine) = "hardpoint1Grp " & cntWeapons.cboHardpoint1Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint2Grp " & cntWeapons.cboHardpoint2Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint3Grp " & cntWeapons.cboHardpoint3Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint4Grp " & cntWeapons.cboHardpoint4Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint5Grp " & cntWeapons.cboHardpoint5Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint6Grp " & cntWeapons.cboHardpoint6Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint7Grp " & cntWeapons.cboHardpoint7Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint8Grp " & cntWeapons.cboHardpoint8Grp.Text : intLine += 1
        ' The lines are written in numeric order 1 to 16. Each statement both fills a slot and
        ' advances intLine, so the keys appear in that fixed sequence.
        astrLines(intLine) = "hardpoint9Grp " & cntWeapons.cboHardpoint9Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint10Grp " & cntWeapons.cboHardpoint10Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint11Grp " & cntWeapons.cboHardpoint11Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint12Grp " & cntWeapons.cboHardpoint12Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint13Grp " & cntWeapons.cboHardpoint13Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint14Grp " & cntWeapons.cboHardpoint14Grp.Text : intLine += 1
        astrLines(intLine) = "hardpoint15Grp " & cntWeapons.cboHardpoint15Grp.Text : intLine += 1
        ' After hardpoint 16, intLine is 19. The resize and join below use this count.
        astrLines(intLine) = "hardpoint16Grp " & cntWeapons.cboHardpoint16Grp.Text : intLine += 1

        ' This shrinks the array to the 19 filled entries and discards the unused slots before
        ' joining.
        Array.Resize(astrLines, intLine)
        ' Each of the 19 lines is appended with a trailing vbNewLine, the same way the avionics
        ' and locations sections end.
        For intCount = 0 To intLine - 1
            strResult &= astrLines(intCount) & vbNewLine
        Next
        Return strResult
    End Function

End Class
