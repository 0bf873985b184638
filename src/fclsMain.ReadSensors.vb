' Loads sensor settings from the configuration lines in arrLines into the controls of cntSensors.
' ReadSensors takes each line in turn and peels off up to nine words with FirstWord and
' CutFirstWord. It keeps any text that follows a '#' as the line's comment, then picks a branch by
' the lowercased first word. Each recognised keyword converts its second word, often scales it,
' and writes it into one control, with the comment going into a matching text box; it then sets
' the line's arrCheck entry to 1. arrLines must be filled, and arrCheck must have at least as many
' entries, before the call.
Partial Public Class fclsMain
    Inherits Form

    ''' <summary>
    ''' Results go only to shared form state: the controls under cntSensors and the entries of
    ''' arrCheck; nothing is returned. Lines whose first word matches no keyword touch neither, so
    ''' their arrCheck entries keep whatever value they held before the call.
    ''' </summary>
    Private Sub ReadSensors()
        Dim blnIsLineComment As Boolean
        Dim strCommentSymbol, strFirstWord, secondWord, thirdWord, fourthWord, fifthWord, sixthWord, seventhWord, eighthWord, ninthWord, strLine, strComment As String
        Dim sngValueX, sngValueY, sngValueZ As Single
        Dim intLoopCounter As Integer
        strLine = ""
        strComment = ""
        blnIsLineComment = False

        ' arrLines and arrCheck share one index, so intLoopCounter addresses the same line in
        ' both; an empty arrLines runs no iterations and changes nothing.
        For intLoopCounter = 0 To arrLines.Length - 1

            ' Cleared for each line so that a comment read from an earlier line is not written
            ' into the text box of a later line that has none.
            strComment = ""
            strLine = arrLines(intLoopCounter)
            strCommentSymbol = Mid$(strLine, 1, 1)
            ' Mid$ at position 1 with length 1 gives the first character, or an empty string for
            ' an empty line, so an empty line is treated as a normal line here.
            If strCommentSymbol = "#" Then
                blnIsLineComment = True  'its a comment line 
            Else
                blnIsLineComment = False  'its a normal line
            End If

            'lets try to read a labeled configuration line of comma delimeted values
            strFirstWord = FirstWord(strLine)
            ' CutFirstWord returns the text left after the first word, and strLine is overwritten
            ' with it at each step, which is why it is reloaded from arrLines at the top of the
            ' loop.
            strLine = CutFirstWord(strLine)
            secondWord = FirstWord(strLine)
            ' secondWord is the value that every keyword branch below reads; the later words are
            ' split off so that a '#' comment further along the line can still be found.
            strLine = CutFirstWord(strLine)
            'is the next value a comment symbol?
            strCommentSymbol = Mid$(strLine, 1, 1)
            ' If the text left after the first two words starts with '#', everything after that
            ' character becomes the comment; Mid$ with a length past the end simply stops at the
            ' end of the string. For a remainder of '# gain term' the comment is ' gain term',
            ' trimmed later to 'gain term'.
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If

            thirdWord = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strCommentSymbol = Mid$(strLine, 1, 1)
            ' The same check is repeated after each further word, and every check that finds '#'
            ' at the front of the remainder replaces strComment, so the comment kept is the one
            ' found at the last such position.
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If

            fourthWord = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strCommentSymbol = Mid$(strLine, 1, 1)
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If

            fifthWord = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strCommentSymbol = Mid$(strLine, 1, 1)
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If

            sixthWord = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strCommentSymbol = Mid$(strLine, 1, 1)
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If

            seventhWord = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strCommentSymbol = Mid$(strLine, 1, 1)
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If

            eighthWord = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strCommentSymbol = Mid$(strLine, 1, 1)
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If

            ninthWord = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strCommentSymbol = Mid$(strLine, 1, 1)
            If strCommentSymbol = "#" Then
                strComment = Mid$(strLine, 2, strLine.Length)
            End If
            ' An empty third or fourth word, as on a line holding only a keyword and a value, is
            ' stored as the string "0" instead of being left empty.
            If thirdWord = "" Then
                thirdWord = CStr(0)
            End If
            If fourthWord = "" Then
                fourthWord = CStr(0)
            End If
            ' The Case labels are all lowercase, so lowercasing the keyword makes matching
            ' independent of the case used in the file; the value words keep their original case.
            strFirstWord = LCase(strFirstWord)
            ' Trim removes the spaces that usually sit between '#' and the comment text, and any
            ' at its end, before the text reaches a text box.
            strComment = Trim(strComment)

            ' There is no Case Else: a '#' comment line, a blank line or an unknown keyword
            ' changes no control and leaves its arrCheck entry as it was.
            Select Case strFirstWord
                'First HAS a special control group to show and hide when activated, second ALWAYS shows this group
                Case "has_tfr"
                    'has samethree
                    If IsNumeric(secondWord) Then
                        ' Only a value equal to exactly 1 ticks the box; any other number, such as
                        ' 0, 2 or 0.5, clears it. A non-numeric value skips this block and keeps
                        ' the box's previous state.
                        If CDbl(secondWord) = 1 Then
                            cntSensors.chbHas_TFR.Checked = True
                        Else
                            cntSensors.chbHas_TFR.Checked = False
                        End If
                        ' The comment is written only when the value is numeric, so a bad value
                        ' also leaves the old comment text in place.
                        cntSensors.txtHas_TFR.Text = strComment
                    End If
                    ' The line is marked as recognised whether or not its value passed IsNumeric;
                    ' every keyword branch below does the same after its own test.
                    arrCheck(intLoopCounter) = 1
                Case "pid_k"
                    If IsNumeric(secondWord) Then
                        ' The control holds ten times the file value: 1.5 becomes 15 and 0.25
                        ' becomes 2.5. The product is assigned directly, with no rounding or range
                        ' check here.
                        cntSensors.numPID_K.Value = CDbl(secondWord) * 10
                        cntSensors.txtPID_K.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "pid_ki"
                    If IsNumeric(secondWord) Then
                        cntSensors.numPID_KI.Value = CDbl(secondWord) * 10
                        cntSensors.txtPID_KI.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "pid_kd"
                    If IsNumeric(secondWord) Then
                        cntSensors.numPID_KD.Value = CDbl(secondWord) * 10
                        cntSensors.txtPID_KD.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_limitmx"
                    If IsNumeric(secondWord) Then
                        cntSensors.numTFR_LimitMX.Value = CDbl(secondWord) * 10
                        cntSensors.txtTFR_LimitMX.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_corner"
                    If IsNumeric(secondWord) Then
                        ' Unlike the scaled entries, the corner value is stored unchanged through
                        ' CDec: a file value of 3 shows as 3.
                        cntSensors.numTFR_Corner.Value = CDec(secondWord)
                        cntSensors.txtTFR_Corner.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_gain"
                    If IsNumeric(secondWord) Then
                        ' Gain uses a factor of 1000 instead of 10: 0.025 in the file becomes 25
                        ' in the control.
                        cntSensors.numTFR_Gain.Value = CDbl(secondWord) * 1000
                        cntSensors.txtTFR_Gain.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "eva_gain"
                    If IsNumeric(secondWord) Then
                        cntSensors.numEVA_Gain.Value = CDbl(secondWord) * 10
                        cntSensors.txtEVA_Gain.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_maxroll"
                    If IsNumeric(secondWord) Then
                        ' Stored as written, with no scale factor, like the corner, clearance,
                        ' slow percent and look-ahead entries.
                        cntSensors.numTFR_MaxRoll.Value = CDec(secondWord)
                        cntSensors.txtTFR_MaxRoll.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_softg"
                    If IsNumeric(secondWord) Then
                        cntSensors.numTFR_SoftG.Value = CDbl(secondWord) * 10
                        cntSensors.txtTFR_SoftG.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_medg"
                    If IsNumeric(secondWord) Then
                        cntSensors.numTFR_MedG.Value = CDbl(secondWord) * 10
                        cntSensors.txtTFR_MedG.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_hardg"
                    If IsNumeric(secondWord) Then
                        cntSensors.numTFR_HardG.Value = CDbl(secondWord) * 10
                        cntSensors.txtTFR_HardG.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_clearance"
                    'is a tfr line
                    If IsNumeric(secondWord) Then
                        cntSensors.numTFR_Clearance.Value = CDec(secondWord)
                        cntSensors.txtTFR_Clearance.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "slowpercent"
                    'is a tfr line
                    If IsNumeric(secondWord) Then
                        cntSensors.numSlowPercent.Value = CDec(secondWord)
                        cntSensors.txtSlowPercent.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_lookahead"
                    If IsNumeric(secondWord) Then
                        cntSensors.numTFR_lookAhead.Value = CDec(secondWord)
                        cntSensors.txtTFR_lookAhead.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "eva1_softfactor"
                    If IsNumeric(secondWord) Then
                        cntSensors.numEVA1_SoftFactor.Value = CDbl(secondWord) * 10
                        cntSensors.txtEVA1_SoftFactor.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "eva2_softfactor"
                    If IsNumeric(secondWord) Then
                        cntSensors.numEVA2_SoftFactor.Value = CDbl(secondWord) * 10
                        cntSensors.txtEVA2_SoftFactor.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "eva1_medfactor"
                    If IsNumeric(secondWord) Then
                        cntSensors.numEVA1_MedFactor.Value = CDbl(secondWord) * 10
                        cntSensors.txtEVA1_MedFactor.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "eva2_medfactor"
                    If IsNumeric(secondWord) Then
                        cntSensors.numEVA2_MedFactor.Value = CDbl(secondWord) * 10
                        cntSensors.txtEVA2_MedFactor.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "eva1_hardfactor"
                    If IsNumeric(secondWord) Then
                        cntSensors.numEVA1_HardFactor.Value = CDbl(secondWord) * 10
                        cntSensors.txtEVA1_HardFactor.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "eva2_hardfactor"
                    If IsNumeric(secondWord) Then
                        cntSensors.numEVA2_HardFactor.Value = CDbl(secondWord) * 10
                        cntSensors.txtEVA2_HardFactor.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tfr_gammacorrmult"
                    If IsNumeric(secondWord) Then
                        cntSensors.numTFR_GammaCorrMult.Value = CDbl(secondWord) * 10
                        cntSensors.txtTFR_GammaCorrMult.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "has_tgp"
                    'has samethree
                    If IsNumeric(secondWord) Then
                        ' Same rule as has_tfr: only a value of exactly 1 ticks the box, and any
                        ' other number clears it.
                        If CDbl(secondWord) = 1 Then
                            cntSensors.chbHas_TGP.Checked = True
                        Else
                            cntSensors.chbHas_TGP.Checked = False
                        End If
                        cntSensors.txtHas_TGP.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "has_onboardtgp"
                    'has samethree
                    If IsNumeric(secondWord) Then
                        If CDbl(secondWord) = 1 Then
                            cntSensors.chbHas_OnboardTGP.Checked = True
                        Else
                            cntSensors.chbHas_OnboardTGP.Checked = False
                        End If
                        cntSensors.txtHas_OnboardTGP.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tgp_podweight"
                    If IsNumeric(secondWord) Then
                        ' Pod weight and drag follow the tenfold scaling: a weight of 12.5 in the
                        ' file becomes 125 in the control.
                        cntSensors.numTGP_PodWeight.Value = CDbl(secondWord) * 10
                        cntSensors.txtTGP_PodWeight.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tgp_poddrag"
                    If IsNumeric(secondWord) Then
                        cntSensors.numTGP_PodDrag.Value = CDbl(secondWord) * 10
                        cntSensors.txtTGP_PodDrag.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tgp_podpowerswitch"
                    If IsNumeric(secondWord) Then
                        ' 0, 1 and 2 select the list entry with the same index; any other number,
                        ' such as 3 or 1.5, falls back to index 0. Index 2 needs at least three
                        ' entries in the list.
                        If CDbl(secondWord) = 0 Then
                            cntSensors.cboTGP_PodPowerSwitch.SelectedIndex = 0
                        ElseIf CDbl(secondWord) = 1 Then
                            cntSensors.cboTGP_PodPowerSwitch.SelectedIndex = 1
                        ElseIf CDbl(secondWord) = 2 Then
                            cntSensors.cboTGP_PodPowerSwitch.SelectedIndex = 2
                        Else
                            cntSensors.cboTGP_PodPowerSwitch.SelectedIndex = 0
                        End If
                        cntSensors.txtTGP_PodPowerSwitch.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tgp_podposx"
                    If IsNumeric(secondWord) Then
                        ' The string is converted implicitly to Single and shown only in a label,
                        ' with no scaling. The "#0.00" format always gives at least one digit
                        ' before the point and two after it: 3 shows as 3.00 and .5 as 0.50.
                        sngValueX = secondWord
                        cntSensors.lblTGP_PodPosValX.Text = Format(sngValueX, "#0.00")
                        cntSensors.txtTGP_PodPosX.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tgp_podposy"
                    If IsNumeric(secondWord) Then
                        ' Unlike the X line, the Y and Z lines for this pod put no comment in a
                        ' text box, so a comment on them is read but not displayed.
                        sngValueY = secondWord
                        cntSensors.lblTGP_PodPosValY.Text = Format(sngValueY, "#0.00")
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "tgp_podposz"
                    If IsNumeric(secondWord) Then
                        sngValueZ = secondWord
                        cntSensors.lblTGP_PodPosValZ.Text = Format(sngValueZ, "#0.00")
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "has_hts"
                    'has samethree
                    If IsNumeric(secondWord) Then
                        ' Only exactly 1 ticks the HTS box; 0 or any other number clears it, and a
                        ' non-numeric value leaves both box and comment unchanged.
                        If CDbl(secondWord) = 1 Then
                            cntSensors.chbHas_HTS.Checked = True
                        Else
                            cntSensors.chbHas_HTS.Checked = False
                        End If
                        cntSensors.txtHas_HTS.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "has_onboardhts"
                    'has samethree
                    If IsNumeric(secondWord) Then
                        If CDbl(secondWord) = 1 Then
                            cntSensors.chbHas_OnboardHTS.Checked = True
                        Else
                            cntSensors.chbHas_OnboardHTS.Checked = False
                        End If
                        cntSensors.txtHas_OnboardHTS.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "hts_podweight"
                    If IsNumeric(secondWord) Then
                        ' Same tenfold scaling as the TGP pod weight: 8 in the file becomes 80.
                        cntSensors.numHTS_PodWeight.Value = CDbl(secondWord) * 10
                        cntSensors.txtHTS_PodWeight.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "hts_poddrag"
                    If IsNumeric(secondWord) Then
                        cntSensors.numHTS_PodDrag.Value = CDbl(secondWord) * 10
                        cntSensors.txtHTS_PodDrag.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "hts_podpowerswitch"
                    If IsNumeric(secondWord) Then
                        ' Same mapping as the TGP switch above: 0, 1 and 2 pick that index, and
                        ' any other number picks index 0.
                        If CDbl(secondWord) = 0 Then
                            cntSensors.cboHTS_PodPowerSwitch.SelectedIndex = 0
                        ElseIf CDbl(secondWord) = 1 Then
                            cntSensors.cboHTS_PodPowerSwitch.SelectedIndex = 1
                        ElseIf CDbl(secondWord) = 2 Then
                            cntSensors.cboHTS_PodPowerSwitch.SelectedIndex = 2
                        Else
                            cntSensors.cboHTS_PodPowerSwitch.SelectedIndex = 0
                        End If
                        cntSensors.txtHTS_PodPowerSwitch.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "hts_podposx"
                    If IsNumeric(secondWord) Then
                        ' Shown in a label with two decimals and no scaling, as for the TGP pod
                        ' position: 1.2 shows as 1.20.
                        sngValueX = secondWord
                        cntSensors.lblHTS_PodPosValX.Text = Format(sngValueX, "#0.00")
                        cntSensors.txtHTS_PodPosX.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "hts_podposy"
                    If IsNumeric(secondWord) Then
                        ' As with the TGP pod, only the X position line shows its comment; the Y
                        ' and Z comments are read and then dropped.
                        sngValueY = secondWord
                        cntSensors.lblHTS_PodPosValY.Text = Format(sngValueY, "#0.00")
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "hts_podposz"
                    If IsNumeric(secondWord) Then
                        sngValueZ = secondWord
                        cntSensors.lblHTS_PodPosValZ.Text = Format(sngValueZ, "#0.00")
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "lantirncamerax"
                    If IsNumeric(secondWord) Then
                        ' sngValueX, sngValueY and sngValueZ are reused by every position keyword.
                        ' Each one only holds the value of the line being read.
                        sngValueX = secondWord
                        cntSensors.lblLantirnCameraValX.Text = Format(sngValueX, "#0.00")
                        cntSensors.txtLantirnCameraX.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "lantirncameray"
                    If IsNumeric(secondWord) Then
                        ' Unlike the pod position lines, each camera axis also shows its own
                        ' comment, so all three axis text boxes are filled.
                        sngValueY = secondWord
                        cntSensors.lblLantirnCameraValY.Text = Format(sngValueY, "#0.00")
                        cntSensors.txtLantirnCameraY.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
                Case "lantirncameraz"
                    If IsNumeric(secondWord) Then
                        ' The Z value goes through the same implicit Single conversion and "#0.00"
                        ' format as X and Y: -4 shows as -4.00.
                        sngValueZ = secondWord
                        cntSensors.lblLantirnCameraValZ.Text = Format(sngValueZ, "#0.00")
                        cntSensors.txtLantirnCameraZ.Text = strComment
                    End If
                    arrCheck(intLoopCounter) = 1
            End Select
        Next intLoopCounter
    End Sub
End Class
