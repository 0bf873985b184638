' Turns the settings shown on the AI and sensor panels of the form into plain text blocks for the
' aircraft data file. Each of the two functions fills a string array one line at a time. The value
' on each line comes from a label, a check box state or a combo box index on cntAi or cntSensors,
' and any note typed in the matching text box is appended after a hash. The array is then trimmed
' to the lines actually written and joined with CRLF endings. Both functions only read controls
' and change no form state, so they can be called in either order and as often as needed.
Imports System.Threading.Thread
Imports F4Utils.SimSupportFunctions
Imports System.IO
Imports F4Utils.Process
Imports F4Utils
Imports Microsoft.Win32
Imports F4Utils.Terrain
Imports System.Xml.XPath
Imports System.IO.Path
Imports FlightModelManager.dmMain
Imports F4Utils.Resources
Imports F4Utils.UIUtils
Imports FlightModelManager.dsConfigTableAdapters
Imports Un4seen.Bass
Imports FlightModelManager.dsPilot1

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ' Builds the AI behaviour section of the aircraft data file.
    Private Function CreateAiBehaviour() As String
        ' Working buffer that holds one output line per element, in the order the lines will
        ' appear in the file.
        Dim aiBehaviour() As String
        ' Always holds the index of the line currently being written, not a count, until the last
        ' increment before the trim turns it into the number of lines written.
        Dim lineCount As Integer
        ' Accumulates the joined result. It starts empty so that the first concatenation in the
        ' loop needs no special case.
        Dim sAiBehaviourText As String = ""

        ' Allocates 101 slots (indices 0 to 100). This section uses 29 of them (3 header lines
        ' plus 26 settings), so a new setting only fits while the total stays at 101 lines or
        ' fewer.
        ReDim aiBehaviour(100)
        lineCount = 0
        ' The three header lines are written at indices 0, 1 and 2, and every setting line after
        ' them advances lineCount by one before it is written.
        aiBehaviour(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        aiBehaviour(lineCount) = "# AI behaviour"
        lineCount += 1
        aiBehaviour(lineCount) = "#-----------------------------------------------------"

        ' Every setting follows the same pattern: step to the next slot, write the key, a space
        ' and the label text exactly as displayed, with no parsing or reformatting. For example, a
        ' label showing 45 gives "rollLimitForAiInWP 45".
        lineCount += 1
        aiBehaviour(lineCount) = "rollLimitForAiInWP " & cntAi.lblRollLimitForAiInWPVal.Text
        ' A note is appended only when the text box is non-empty. With a note of "deg", the line
        ' becomes "rollLimitForAiInWP 45 #deg", and with an empty box it stays "rollLimitForAiInWP
        ' 45".
        If cntAi.txtRollLimitForAiInWP.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtRollLimitForAiInWP.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "followRate " & cntAi.lblFollowRateVal.Text
        If cntAi.txtFollowRate.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtFollowRate.Text
        End If

        ' The key is written with a leading capital exactly as it appears in the literal, so case
        ' in these keys must be kept when editing.
        lineCount += 1
        aiBehaviour(lineCount) = "BingoReturnDistance " & cntAi.lblBingoReturnDistanceVal.Text
        If cntAi.txtBingoReturnDistance.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtBingoReturnDistance.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "jokerFactor " & cntAi.lblJokerFactorVal.Text
        If cntAi.txtJokerFactor.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtJokerFactor.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "bingoFactor " & cntAi.lblBingoFactorVal.Text
        If cntAi.txtBingoFactor.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtBingoFactor.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "fumesFactor " & cntAi.lblFumesFactorVal.Text
        If cntAi.txtFumesFactor.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtFumesFactor.Text
        End If

        ' Check box settings have no value label, so the value is the literal 1 or 0 chosen from
        ' the Checked state.
        lineCount += 1
        If cntAi.chbLargePark.Checked = True Then
            aiBehaviour(lineCount) = "largePark 1"
        Else
            aiBehaviour(lineCount) = "largePark 0"
        End If
        ' The note is appended after the 1 or 0 in the same way as for label-based lines, giving
        ' for example "largePark 1 #note".
        If cntAi.txtLargePark.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtLargePark.Text
        End If

        lineCount += 1
        ' Takeoff, climb and landing values follow, each read from its own display label on cntAi.
        aiBehaviour(lineCount) = "minTakeoffRunwayLength " & cntAi.lblMinTakeoffRunwayLengthVal.Text
        If cntAi.txtMinTakeoffRunwayLength.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtMinTakeoffRunwayLength.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "optTakeoffPitch " & cntAi.lblOptTakeoffPitchVal.Text
        If cntAi.txtOptTakeoffPitch.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtOptTakeoffPitch.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "gearRetractAlt " & cntAi.lblGearRetractAltVal.Text
        If cntAi.txtGearRetractAlt.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtGearRetractAlt.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "maxClimbPitch " & cntAi.lblMaxClimbPitchVal.Text
        If cntAi.txtMaxClimbPitch.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtMaxClimbPitch.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "optClimbSpeed " & cntAi.lblOptClimbSpeedVal.Text
        If cntAi.txtOptClimbSpeed.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtOptClimbSpeed.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "optClimbMach " & cntAi.lblOptClimbMachVal.Text
        If cntAi.txtOptClimbMach.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtOptClimbMach.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "minClimbRate " & cntAi.lblMinClimbRateVal.Text
        If cntAi.txtMinClimbRate.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtMinClimbRate.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "descentPath " & cntAi.lblDescentPathVal.Text
        If cntAi.txtDescentPath.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtDescentPath.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "landingAOA " & cntAi.lblLandingAoaVal.Text
        If cntAi.txtLandingAoa.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtLandingAoa.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "aiLandingOffset " & cntAi.lblAiLandingOffsetVal.Text
        If cntAi.txtAiLandingOffset.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtAiLandingOffset.Text
        End If

        lineCount += 1
        ' The MAR and WEZ keys that follow are written with the mixed case used in the literals,
        ' and each takes its value from its label like the earlier lines.
        aiBehaviour(lineCount) = "MinTGTMAR " & cntAi.lblMinTGTMARVal.Text
        If cntAi.txtMinTGTMAR.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtMinTGTMAR.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "MaxMARIdedStart " & cntAi.lblMaxMARIdedStartVal.Text
        If cntAi.txtMaxMARIdedStart.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtMaxMARIdedStart.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "AddMARIded5k " & cntAi.lblAddMARIded5kVal.Text
        If cntAi.txtAddMARIded5k.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtAddMARIded5k.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "AddMARIded18k " & cntAi.lblAddMARIded18kVal.Text
        If cntAi.txtAddMARIded18k.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtAddMARIded18k.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "AddMARIded28k " & cntAi.lblAddMARIded28kVal.Text
        If cntAi.txtAddMARIded28k.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtAddMARIded28k.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "AddMARIdedSpike " & cntAi.lblAddMARIdedSpikeVal.Text
        If cntAi.txtAddMARIdedSpike.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtAddMARIdedSpike.Text
        End If

        lineCount += 1
        aiBehaviour(lineCount) = "MaxWEZtaStart " & cntAi.lblMaxWEZtaStartVal.Text
        If cntAi.txtMaxWEZtaStart.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtMaxWEZtaStart.Text
        End If

        ' The two burn-threat flags are the last AI lines and use the check box pattern, so each
        ' always writes 1 or 0 and never a label value.
        lineCount += 1
        If cntAi.chbIsShortBurnThreat.Checked = True Then
            aiBehaviour(lineCount) = "IsShortBurnThreat 1"
        Else
            aiBehaviour(lineCount) = "IsShortBurnThreat 0"
        End If
        If cntAi.txtIsShortBurnThreat.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtIsShortBurnThreat.Text
        End If

        lineCount += 1
        If cntAi.chbIsLongBurnThreat.Checked = True Then
            aiBehaviour(lineCount) = "IsLongBurnThreat 1"
        Else
            aiBehaviour(lineCount) = "IsLongBurnThreat 0"
        End If
        If cntAi.txtIsLongBurnThreat.Text <> "" Then
            aiBehaviour(lineCount) = aiBehaviour(lineCount) & " #" & cntAi.txtIsLongBurnThreat.Text
        End If

        ' After the last setting, lineCount is 28. Incrementing it to 29 turns the last-used index
        ' into the count of written lines.
        lineCount += 1
        ' Shrinks the array to indices 0 to 28, keeping their contents and dropping the 72 unused
        ' slots, so the loop below never joins a Nothing entry.
        ReDim Preserve aiBehaviour(lineCount - 1)
        ' Joins every line with a trailing CRLF, so the returned text also ends with a line break
        ' and can be concatenated directly with another section.
        For i = 0 To lineCount - 1
            sAiBehaviourText = sAiBehaviourText & aiBehaviour(i) & vbCrLf
        Next

        ' Returns only this section's text. Writing it to a file is left to the caller.
        Return sAiBehaviourText

    End Function

    ' Builds the sensor sections of the aircraft data file.
    Private Function CreateSensor() As String

        ' Buffer for all sensor lines: TFR, TGP, HTS and Lantirn in that fixed order, within a
        ' single array.
        Dim sensor() As String
        ' Same indexing rule as in the AI function: this is the index of the current line until
        ' the final increment.
        Dim lineCount As Integer
        Dim sSensorText As String = ""

        ' Also allocates 101 slots. The sensor sections write 55 lines (indices 0 to 54), which
        ' leaves room for 46 more before the fixed size is exceeded.
        ReDim sensor(100)
        lineCount = 0
        ' The TFR header takes indices 0 to 2, and Has_TFR lands at index 3.
        sensor(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        sensor(lineCount) = "# TFR"
        lineCount += 1
        sensor(lineCount) = "#-----------------------------------------------------"

        lineCount += 1
        ' Has_TFR is written as 1 or 0 from the check box. The TFR values below are still written
        ' whether it is checked or not.
        If cntSensors.chbHas_TFR.Checked = True Then
            sensor(lineCount) = "Has_TFR 1"
        Else
            sensor(lineCount) = "Has_TFR 0"
        End If
        If cntSensors.txtHas_TFR.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHas_TFR.Text
        End If

        lineCount += 1
        ' The PID and TFR tuning values copy their display labels verbatim, with any note appended
        ' after " #" only when the text box is non-empty.
        sensor(lineCount) = "PID_K " & cntSensors.lblPID_KVal.Text
        If cntSensors.txtPID_K.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtPID_K.Text
        End If

        lineCount += 1
        sensor(lineCount) = "PID_KI " & cntSensors.lblPID_KIVal.Text
        If cntSensors.txtPID_KI.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtPID_KI.Text
        End If

        lineCount += 1
        sensor(lineCount) = "PID_KD " & cntSensors.lblPID_KDVal.Text
        If cntSensors.txtPID_KD.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtPID_KD.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_LimitMX " & cntSensors.lblTFR_LimitMXVal.Text
        If cntSensors.txtTFR_LimitMX.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_LimitMX.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_Corner " & cntSensors.lblTFR_CornerVal.Text
        If cntSensors.txtTFR_Corner.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_Corner.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_Gain " & cntSensors.lblTFR_GainVal.Text
        If cntSensors.txtTFR_Gain.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_Gain.Text
        End If

        lineCount += 1
        sensor(lineCount) = "EVA_Gain " & cntSensors.lblEVA_GainVal.Text
        If cntSensors.txtEVA_Gain.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtEVA_Gain.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_MaxRoll " & cntSensors.lblTFR_MaxRollVal.Text
        If cntSensors.txtTFR_MaxRoll.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_MaxRoll.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_SoftG " & cntSensors.lblTFR_SoftGVal.Text
        If cntSensors.txtTFR_SoftG.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_SoftG.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_MedG " & cntSensors.lblTFR_MedGVal.Text
        If cntSensors.txtTFR_MedG.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_MedG.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_HardG " & cntSensors.lblTFR_HardGVal.Text
        If cntSensors.txtTFR_HardG.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_HardG.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_Clearance " & cntSensors.lblTFR_ClearanceVal.Text
        If cntSensors.txtTFR_Clearance.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_Clearance.Text
        End If

        lineCount += 1
        sensor(lineCount) = "SlowPercent " & cntSensors.lblSlowPercentVal.Text
        If cntSensors.txtSlowPercent.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtSlowPercent.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TFR_lookAhead " & cntSensors.lblTFR_lookAheadVal.Text
        If cntSensors.txtTFR_lookAhead.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_lookAhead.Text
        End If

        lineCount += 1
        ' The EVA soft, medium and hard factors come in pairs (1 then 2), each from its own label.
        sensor(lineCount) = "EVA1_SoftFactor " & cntSensors.lblEVA1_SoftFactorVal.Text
        If cntSensors.txtEVA1_SoftFactor.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtEVA1_SoftFactor.Text
        End If

        lineCount += 1
        sensor(lineCount) = "EVA2_SoftFactor " & cntSensors.lblEVA2_SoftFactorVal.Text
        If cntSensors.txtEVA2_SoftFactor.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtEVA2_SoftFactor.Text
        End If

        lineCount += 1
        sensor(lineCount) = "EVA1_MedFactor " & cntSensors.lblEVA1_MedFactorVal.Text
        If cntSensors.txtEVA1_MedFactor.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtEVA1_MedFactor.Text
        End If

        lineCount += 1
        sensor(lineCount) = "EVA2_MedFactor " & cntSensors.lblEVA2_MedFactorVal.Text
        If cntSensors.txtEVA2_MedFactor.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtEVA2_MedFactor.Text
        End If

        lineCount += 1
        sensor(lineCount) = "EVA1_HardFactor " & cntSensors.lblEVA1_HardFactorVal.Text
        If cntSensors.txtEVA1_HardFactor.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtEVA1_HardFactor.Text
        End If

        lineCount += 1
        sensor(lineCount) = "EVA2_HardFactor " & cntSensors.lblEVA2_HardFactorVal.Text
        If cntSensors.txtEVA2_HardFactor.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtEVA2_HardFactor.Text
        End If

        lineCount += 1
        ' TFR_GammaCorrMult is the last TFR line, at index 24. The next section header starts at
        ' index 25.
        sensor(lineCount) = "TFR_GammaCorrMult " & cntSensors.lblTFR_GammaCorrMultVal.Text
        If cntSensors.txtTFR_GammaCorrMult.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTFR_GammaCorrMult.Text
        End If

        ' Each new section is introduced by the same three-line banner used at the top, written
        ' inline without any helper.
        lineCount += 1
        sensor(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        sensor(lineCount) = "# TGP"
        lineCount += 1
        sensor(lineCount) = "#-----------------------------------------------------"

        lineCount += 1
        ' Has_TGP sits at index 28. Like Has_TFR, the pod lines below are written regardless of
        ' the check box state.
        If cntSensors.chbHas_TGP.Checked = True Then
            sensor(lineCount) = "Has_TGP 1"
        Else
            sensor(lineCount) = "Has_TGP 0"
        End If
        If cntSensors.txtHas_TGP.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHas_TGP.Text
        End If

        lineCount += 1
        ' A second, separate flag for the onboard variant, also written as 1 or 0 from its own
        ' check box.
        If cntSensors.chbHas_OnboardTGP.Checked = True Then
            sensor(lineCount) = "Has_OnboardTGP 1"
        Else
            sensor(lineCount) = "Has_OnboardTGP 0"
        End If
        If cntSensors.txtHas_OnboardTGP.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHas_OnboardTGP.Text
        End If

        lineCount += 1
        ' Pod weight and drag are label values, copied as text in the same way as the other
        ' numeric settings.
        sensor(lineCount) = "TGP_PodWeight " & cntSensors.lblTGP_PodWeightVal.Text
        If cntSensors.txtTGP_PodWeight.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTGP_PodWeight.Text
        End If

        lineCount += 1
        sensor(lineCount) = "TGP_PodDrag " & cntSensors.lblTGP_PodDragVal.Text
        If cntSensors.txtTGP_PodDrag.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTGP_PodDrag.Text
        End If

        ' A fixed explanatory line written into the file ahead of the switch value. It is counted
        ' as a line, so it occupies its own slot at index 32.
        lineCount += 1
        sensor(lineCount) = "#Switch: 0 - none, 1 - left, 2 - right"

        lineCount += 1
        ' Writes the combo box SelectedIndex rather than its text, so the item order in the combo
        ' box must match the 0 none, 1 left, 2 right legend above. With no selection, the index is
        ' -1 and -1 is written.
        sensor(lineCount) = "TGP_PodPowerSwitch " & cntSensors.cboTGP_PodPowerSwitch.SelectedIndex
        If cntSensors.txtTGP_PodPowerSwitch.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTGP_PodPowerSwitch.Text
        End If

        lineCount += 1
        ' The X, Y and Z pod position lines come from labels named lblTGP_PodPosValX/Y/Z, which
        ' differ in name order from the text boxes txtTGP_PodPosX/Y/Z.
        sensor(lineCount) = "TGP_PodPosX " & cntSensors.lblTGP_PodPosValX.Text
        If cntSensors.txtTGP_PodPosX.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTGP_PodPosX.Text
        End If
        lineCount += 1
        sensor(lineCount) = "TGP_PodPosY " & cntSensors.lblTGP_PodPosValY.Text
        If cntSensors.txtTGP_PodPosY.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTGP_PodPosY.Text
        End If
        lineCount += 1
        sensor(lineCount) = "TGP_PodPosZ " & cntSensors.lblTGP_PodPosValZ.Text
        If cntSensors.txtTGP_PodPosZ.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtTGP_PodPosZ.Text
        End If

        ' The HTS header takes indices 37 to 39. The HTS block then repeats the TGP layout line
        ' for line with HTS keys and controls.
        lineCount += 1
        sensor(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        sensor(lineCount) = "# HTS"
        lineCount += 1
        sensor(lineCount) = "#-----------------------------------------------------"

        lineCount += 1
        ' Has_HTS is at index 40, and Has_OnboardHTS follows at 41, each written as 1 or 0.
        If cntSensors.chbHas_HTS.Checked = True Then
            sensor(lineCount) = "Has_HTS 1"
        Else
            sensor(lineCount) = "Has_HTS 0"
        End If
        If cntSensors.txtHas_HTS.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHas_HTS.Text
        End If

        lineCount += 1
        If cntSensors.chbHas_OnboardHTS.Checked = True Then
            sensor(lineCount) = "Has_OnboardHTS 1"
        Else
            sensor(lineCount) = "Has_OnboardHTS 0"
        End If
        If cntSensors.txtHas_OnboardHTS.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHas_OnboardHTS.Text
        End If

        lineCount += 1
        sensor(lineCount) = "HTS_PodWeight " & cntSensors.lblHTS_PodWeightVal.Text
        If cntSensors.txtHTS_PodWeight.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHTS_PodWeight.Text
        End If

        lineCount += 1
        sensor(lineCount) = "HTS_PodDrag " & cntSensors.lblHTS_PodDragVal.Text
        If cntSensors.txtHTS_PodDrag.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHTS_PodDrag.Text
        End If

        lineCount += 1
        ' The same fixed legend is written again so that the HTS switch value has its own
        ' explanation, at index 44.
        sensor(lineCount) = "#Switch: 0 - none, 1 - left, 2 - right"

        lineCount += 1
        ' Again the combo box index, not its text, is written, so the 0, 1, 2 legend depends on
        ' the item order of cboHTS_PodPowerSwitch.
        sensor(lineCount) = "HTS_PodPowerSwitch " & cntSensors.cboHTS_PodPowerSwitch.SelectedIndex
        If cntSensors.txtHTS_PodPowerSwitch.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHTS_PodPowerSwitch.Text
        End If

        lineCount += 1
        ' HTS pod position lines, using the same label naming as the TGP position lines.
        sensor(lineCount) = "HTS_PodPosX " & cntSensors.lblHTS_PodPosValX.Text
        If cntSensors.txtHTS_PodPosX.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHTS_PodPosX.Text
        End If
        lineCount += 1
        sensor(lineCount) = "HTS_PodPosY " & cntSensors.lblHTS_PodPosValY.Text
        If cntSensors.txtHTS_PodPosY.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHTS_PodPosY.Text
        End If
        lineCount += 1
        sensor(lineCount) = "HTS_PodPosZ " & cntSensors.lblHTS_PodPosValZ.Text
        If cntSensors.txtHTS_PodPosZ.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtHTS_PodPosZ.Text
        End If

        ' The Lantirn header takes indices 49 to 51. This section has no enable flag and writes
        ' only the three camera coordinates.
        lineCount += 1
        sensor(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        sensor(lineCount) = "# Lantirn"
        lineCount += 1
        sensor(lineCount) = "#-----------------------------------------------------"

        lineCount += 1
        ' The camera X, Y and Z values are taken from lblLantirnCameraValX/Y/Z, and any notes from
        ' the matching text boxes.
        sensor(lineCount) = "LantirnCameraX " & cntSensors.lblLantirnCameraValX.Text
        If cntSensors.txtLantirnCameraX.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtLantirnCameraX.Text
        End If
        lineCount += 1
        sensor(lineCount) = "LantirnCameraY " & cntSensors.lblLantirnCameraValY.Text
        If cntSensors.txtLantirnCameraY.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtLantirnCameraY.Text
        End If
        lineCount += 1
        sensor(lineCount) = "LantirnCameraZ " & cntSensors.lblLantirnCameraValZ.Text
        If cntSensors.txtLantirnCameraZ.Text <> "" Then
            sensor(lineCount) = sensor(lineCount) & " #" & cntSensors.txtLantirnCameraZ.Text
        End If

        ' The last written index is 54, so incrementing gives 55, the number of sensor lines.
        lineCount += 1
        ' Trims the array to indices 0 to 54, so that the join covers exactly the lines written.
        ReDim Preserve sensor(lineCount - 1)
        ' Appends CRLF after each line, including the last, which matches the output format of the
        ' AI function.
        For i = 0 To lineCount - 1
            sSensorText = sSensorText & sensor(i) & vbCrLf
        Next

        ' Returns the four sensor sections as a single string, in the order TFR, TGP, HTS,
        ' Lantirn.
        Return sSensorText

    End Function

End Class
