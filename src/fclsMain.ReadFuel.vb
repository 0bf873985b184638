' Fills the fuel panel cntFuel from the text lines held in arrLines, which must be loaded before
' ReadFuel is called. Each line is split into a key, up to eight following words and an optional
' trailing '#' comment, and the key is lowercased and matched against a fixed set of names. A
' matched key with a numeric first value writes that value, often rescaled, into a numeric
' control, a label trio or a combo box, and writes the comment into the paired text box. Every
' matched line is then flagged with "1" in arrCheck at the same index, so arrLines and arrCheck
' are shared state that this reader and the rest of the form rely on.
Imports Bass.Net
Imports System.Security.Cryptography
Imports Microsoft.Win32

Partial Public Class fclsMain
    Inherits Form

    'SECTION 068

    '<aircraft_section name="Fuel">

    '-------------------------------------Reading FUEL section----------------------------------------------
    Private Sub ReadFuel()

        Dim blCommentedLine As Boolean
        Dim szCurrentLine As String
        Dim szKey As String
        ' The eight parameter slots take successive words of the line; only the first three feed
        ' values, while peeling off the rest lets a '#' that follows any of the first eight words
        ' be picked up as the line's comment.
        Dim szParam1 As String
        Dim szParam2 As String
        Dim szParam3 As String
        Dim szParam4 As String
        Dim szParam5 As String
        Dim szParam6 As String
        Dim szParam7 As String
        Dim szParam8 As String
        Dim szComment As String
        Dim szCheck As String
        ' Shared by the refuellocation, boomrfpos and droguerfpos keys and overwritten by each of
        ' them, so they only carry a value within the line that set them.
        Dim fXCm As Single
        Dim fYCm As Single
        Dim fZCm As Single

        szComment = ""
        blCommentedLine = False

        ' Runs over every entry of arrLines, and arrCheck must have an element for each of those
        ' indexes, because matched lines write arrCheck(i).
        For i = 0 To arrLines.Length - 1

            ' Cleared for every line so that a comment found on one line never ends up in the text
            ' box of a later key without one.
            szComment = ""
            szCurrentLine = arrLines(i)

            szCheck = Mid(szCurrentLine, 1, 1)

            If szCheck = "#" Then
                blCommentedLine = True
            Else
                blCommentedLine = False
            End If

            ' The key is taken before any comment check, so a '#' is only ever treated as a
            ' comment after the first parameter; CutFirstWord's result becomes the remainder that
            ' each following step reads from.
            szKey = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            szParam1 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            ' When the remainder begins with '#', everything after that sign is kept as the
            ' comment; asking Mid for the full length simply runs to the end, and on an empty
            ' remainder Mid returns "" so no comment is recorded.
            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            szParam2 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            ' The same test is repeated after each word, and any later remainder that still starts
            ' with '#' replaces the comment text found earlier.
            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            szParam3 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            szParam4 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            szParam5 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            szParam6 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            szParam7 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            szParam8 = FirstWord(szCurrentLine)
            szCurrentLine = CutFirstWord(szCurrentLine)

            szCheck = Mid(szCurrentLine, 1, 1)
            If szCheck = "#" Then
                szComment = Mid(szCurrentLine, 2, szCurrentLine.Length)
            End If

            ' Defaulting Y and Z to "0" lets the coordinate keys convert when only X is given, also
            ' when a '#' comment follows. For example, "refuellocation 1.5" shows 1.50, 0.00, 0.00.
            ' Values from the fourth onward get no default.
            If szParam2 = "" Or Mid(szParam2, 1, 1) = "#" Then
                szParam2 = "0"
                szParam3 = ""
            End If
            If szParam3 = "" Or Mid(szParam3, 1, 1) = "#" Then
                szParam3 = "0"
            End If

            ' Lowercasing makes matching case-insensitive, so "FuelFwd1" and "FUELFWD1" both reach
            ' the "fuelfwd1" branch.
            szKey = LCase(szKey)
            ' Trimming drops the spaces that sit between '#' and the comment text before it is
            ' shown in a text box.
            szComment = Trim(szComment)

            ' A key that matches no Case leaves its controls and arrCheck(i) untouched.
            Select Case szKey

                Case "fuelgaugemultiplier"
                    ' The IsNumeric guard means a non-numeric value leaves the control at its
                    ' previous value, while the line is still flagged below. The value is stored
                    ' in tenths, so 0.5 becomes 5 and 1.2 becomes 12.
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelGaugeMultiplier.Value = CDec(szParam1 * 10)
                        cntFuel.txtFuelGaugeMultiplier.Text = szComment
                    End If
                    ' The flag is set for every matched key, whether or not the value was numeric
                    ' and accepted.
                    arrCheck(i) = "1"

                Case "fuelflowfactornormal"
                    If IsNumeric(szParam1) Then
                        ' Flow factors are stored in thousandths, so 0.002 becomes 2 and 0.015
                        ' becomes 15.
                        cntFuel.numFuelFlowFactorNormal.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelFlowFactorNormal.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelflowfactorab"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelFlowFactorAb.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelFlowFactorAb.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "minfuelflow"
                    If IsNumeric(szParam1) Then
                        ' Reserve, tank and minimum-fuel amounts are stored exactly as read, with
                        ' no scaling.
                        cntFuel.numMinFuelFlow.Value = CDec(szParam1)
                        cntFuel.txtMinFuelFlow.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelfwdres"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelFwdRes.Value = CDec(szParam1)
                        cntFuel.txtFuelFwdRes.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelaftres"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelAftRes.Value = CDec(szParam1)
                        cntFuel.txtFuelAftRes.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelfwd1"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelFwd1.Value = CDec(szParam1)
                        cntFuel.txtFuelFwd1.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelfwd2"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelFwd2.Value = CDec(szParam1)
                        cntFuel.txtFuelFwd2.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelaft1"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelAft1.Value = CDec(szParam1)
                        cntFuel.txtFuelAft1.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelwingal"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelWingAl.Value = CDec(szParam1)
                        cntFuel.txtFuelWingAl.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelwingfr"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelWingFr.Value = CDec(szParam1)
                        cntFuel.txtFuelWingFr.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelfwdresrate"
                    If IsNumeric(szParam1) Then
                        ' Every "...rate" key for the tanks and lines uses the same thousandths
                        ' scaling as the flow factors, so 0.25 becomes 250.
                        cntFuel.numFuelFwdResRate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelFwdResRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelaftresrate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelAftResRate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelAftResRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelfwd1rate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelFwd1Rate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelFwd1Rate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelfwd2rate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelFwd2Rate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelFwd2Rate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelaft1rate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelAft1Rate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelAft1Rate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelwingalrate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelWingAlRate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelWingAlRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelwingfrrate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelWingFrRate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelWingFrRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelclinerate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelClineRate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelClineRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelwingextrate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelWingExtRate.Value = CDec(szParam1 * 1000)
                        cntFuel.txtFuelWingExtRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelminfwd"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelMinFwd.Value = CDec(szParam1)
                        cntFuel.txtFuelMinFwd.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "fuelminaft"
                    If IsNumeric(szParam1) Then
                        cntFuel.numFuelMinAft.Value = CDec(szParam1)
                        cntFuel.txtFuelMinAft.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "refuellocation"
                    If IsNumeric(szParam1) Then
                        ' Only X is checked with IsNumeric, so Y and Z rely on the "0" defaults
                        ' above when they are absent or replaced by a comment.
                        fXCm = CSng(szParam1)
                        fYCm = CSng(szParam2)
                        fZCm = CSng(szParam3)
                        ' The "#0.00" pattern gives at least one integer digit and exactly two
                        ' decimals, so 1.5 shows as 1.50 and -0.257 shows as -0.26.
                        cntFuel.lblRefuelLocationXVal.Text = Format(fXCm, "#0.00")
                        cntFuel.lblRefuelLocationYVal.Text = Format(fYCm, "#0.00")
                        cntFuel.lblRefuelLocationZVal.Text = Format(fZCm, "#0.00")
                        cntFuel.txtRefuelLocation.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "refuelspeed"
                    If IsNumeric(szParam1) Then
                        ' Refuel speed is stored as read.
                        cntFuel.numRefuelSpeed.Value = CDec(szParam1)
                        cntFuel.txtRefuelSpeed.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "refuelaltitude"
                    If IsNumeric(szParam1) Then
                        ' Altitude is stored in hundreds, so 25000 becomes 250 and 18550 becomes
                        ' 185.5 before the control applies its own decimal places.
                        cntFuel.numRefuelAltitude.Value = CDec(szParam1 / 100)
                        cntFuel.txtRefuelAltitude.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "refuelrate"
                    If IsNumeric(szParam1) Then
                        cntFuel.numRefuelRate.Value = CDec(szParam1)
                        cntFuel.txtRefuelRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "aiboomdistance"
                    If IsNumeric(szParam1) Then
                        cntFuel.numAIBoomDistance.Value = CDec(szParam1)
                        cntFuel.txtAIBoomDistance.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "nbooms"
                    If IsNumeric(szParam1) Then
                        ' Only a value in the half-open range from the control's Minimum up to but
                        ' not including its Maximum is accepted; with Minimum 0 and Maximum 4, the
                        ' value 3 is taken while 4 shows the message. An accepted value also ticks
                        ' the tanker check box.
                        If CDbl(szParam1) < Convert.ToDouble(cntFuel.numnBooms.Maximum) And CDbl(szParam1) >= Convert.ToDouble(cntFuel.numnBooms.Minimum) Then
                            cntFuel.numnBooms.Value = CDec(szParam1)
                            cntFuel.txtnBooms.Text = szComment
                            cntFuel.chbAcIsTanker.Checked = True
                        Else
                            ' A rejected value leaves the count, its comment and the tanker check
                            ' box as they were, and the line is still flagged below.
                            MessageBox.Show("Check: Tanker Nr of Booms!")
                        End If
                    End If
                    arrCheck(i) = "1"

                Case "boomrfpos"
                    If IsNumeric(szParam1) Then
                        fXCm = CSng(szParam1)
                        fYCm = CSng(szParam2)
                        fZCm = CSng(szParam3)
                        ' Formatted the same way as the refuel location, each axis to two
                        ' decimals.
                        cntFuel.lblBoomRFPosXVal.Text = Format(fXCm, "#0.00")
                        cntFuel.lblBoomRFPosYVal.Text = Format(fYCm, "#0.00")
                        cntFuel.lblBoomRFPosZVal.Text = Format(fZCm, "#0.00")
                        cntFuel.txtBoomRFPos.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "boomstoredangle"
                    If IsNumeric(szParam1) Then
                        ' Uses the same half-open range test against the control's own bounds as
                        ' the boom count, but does not touch the tanker check box.
                        If CDbl(szParam1) < Convert.ToDouble(cntFuel.numBoomStoredAngle.Maximum) And CDbl(szParam1) >= Convert.ToDouble(cntFuel.numBoomStoredAngle.Minimum) Then
                            cntFuel.numBoomStoredAngle.Value = CDec(szParam1)
                            cntFuel.txtBoomStoredAngle.Text = szComment
                        Else
                            MessageBox.Show("Check: Tanker Boom stored angle!")
                        End If
                    End If
                    arrCheck(i) = "1"

                Case "ndrogues"
                    If IsNumeric(szParam1) Then
                        ' Same range rule as the boom count, with no effect on the tanker check
                        ' box.
                        If CDbl(szParam1) < Convert.ToDouble(cntFuel.numnDrogues.Maximum) And CDbl(szParam1) >= Convert.ToDouble(cntFuel.numnDrogues.Minimum) Then
                            cntFuel.numnDrogues.Value = CDec(szParam1)
                            cntFuel.txtnDrogues.Text = szComment
                        Else
                            MessageBox.Show("Check: Tanker Nr of Drogues!")
                        End If
                    End If
                    arrCheck(i) = "1"

                Case "droguerfpos"
                    If IsNumeric(szParam1) Then
                        fXCm = CSng(szParam1)
                        fYCm = CSng(szParam2)
                        fZCm = CSng(szParam3)
                        ' Drogue position labels follow the same two-decimal format as the other
                        ' coordinate keys.
                        cntFuel.lblDrogueRFPosXVal.Text = Format(fXCm, "#0.00")
                        cntFuel.lblDrogueRFPosYVal.Text = Format(fYCm, "#0.00")
                        cntFuel.lblDrogueRFPosZVal.Text = Format(fZCm, "#0.00")
                        cntFuel.txtDrogueRFPos.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "drogueext"
                    If IsNumeric(szParam1) Then
                        ' Same half-open range test against numDrogueExt's bounds.
                        If CDbl(szParam1) < Convert.ToDouble(cntFuel.numDrogueExt.Maximum) And CDbl(szParam1) >= Convert.ToDouble(cntFuel.numDrogueExt.Minimum) Then
                            cntFuel.numDrogueExt.Value = CDec(szParam1)
                            cntFuel.txtDrogueExt.Text = szComment
                        Else
                            MessageBox.Show("Check: Tanker Drogue Ext!")
                        End If
                    End If
                    arrCheck(i) = "1"

                Case "activedrogue"
                    If IsNumeric(szParam1) Then
                        ' Same half-open range test, applied to numActiveDrogue's Minimum and
                        ' Maximum.
                        If CDbl(szParam1) < Convert.ToDouble(cntFuel.numActiveDrogue.Maximum) And CDbl(szParam1) >= Convert.ToDouble(cntFuel.numActiveDrogue.Minimum) Then
                            cntFuel.numActiveDrogue.Value = CDec(szParam1)
                            cntFuel.txtActiveDrogue.Text = szComment
                        Else
                            MessageBox.Show("Check: Tanker Active Drogue!")
                        End If
                    End If
                    arrCheck(i) = "1"

                Case "refuelfmrollratefactor"
                    If IsNumeric(szParam1) Then
                        ' The control holds tenths, so its bounds are divided by 10 before the raw
                        ' value is compared with them. With Maximum 50 the raw value must stay
                        ' below 5, and an accepted 2.5 is stored as 25.
                        If CDbl(szParam1) < Convert.ToDouble(cntFuel.numRefuelFMRollRateFactor.Maximum / 10) And CDbl(szParam1) >= Convert.ToDouble(cntFuel.numRefuelFMRollRateFactor.Minimum / 10) Then
                            cntFuel.numRefuelFMRollRateFactor.Value = CDec(szParam1 * 10)
                            cntFuel.txtRefuelFMRollRateFactor.Text = szComment
                        Else
                            MessageBox.Show("Check: Tanker roll rate factor!")
                        End If
                    End If
                    arrCheck(i) = "1"

                Case "deceldistance"
                    If IsNumeric(szParam1) Then
                        ' Stored in hundreds like the refuel altitude, so 1500 becomes 15.
                        cntFuel.numDecelDistance.Value = CDec(szParam1 / 100)
                        cntFuel.txtDecelDistance.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "desiredclosurefactor"
                    If IsNumeric(szParam1) Then
                        ' Stored in hundredths, so 0.75 becomes 75 and 1.2 becomes 120.
                        cntFuel.numDesiredClosureFactor.Value = CDec(szParam1 * 100)
                        cntFuel.txtDesiredClosureFactor.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "longleg"
                    If IsNumeric(szParam1) Then
                        ' Leg lengths are stored as read.
                        cntFuel.numLongLeg.Value = CDec(szParam1)
                        cntFuel.txtLongLeg.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "shortleg"
                    If IsNumeric(szParam1) Then
                        cntFuel.numShortLeg.Value = CDec(szParam1)
                        cntFuel.txtShortLeg.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "il78factor"
                    If IsNumeric(szParam1) Then
                        ' The check box is ticked whenever a numeric value is present, before the
                        ' value itself is stored.
                        cntFuel.chbIL78Factor.Checked = True
                        cntFuel.numIL78Factor.Value = CDec(szParam1)
                        cntFuel.txtIL78Factor.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "tankerrefuelservicetype"
                    If IsNumeric(szParam1) Then
                        ' CInt rounds to the nearest whole number, with halves going to the even
                        ' one, so "2.4" selects index 2, "2.5" selects 2 and "3.5" selects 4.
                        cntFuel.cboTankerRefuelServiceType.SelectedIndex = CInt(szParam1)
                        cntFuel.chbTankerRefuelServiceType.Checked = True
                        cntFuel.txtTankerRefuelServiceType.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "receiverrefuelservicetype"
                    If IsNumeric(szParam1) Then
                        ' Uses the same CInt rounding to choose the receiver list entry and ticks
                        ' its check box.
                        cntFuel.cboReceiverRefuelServiceType.SelectedIndex = CInt(szParam1)
                        cntFuel.chbReceiverRefuelServiceType.Checked = True
                        cntFuel.txtReceiverRefuelServiceType.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "animrefuelangle"
                    If IsNumeric(szParam1) Then
                        ' Stored in tenths and enables the matching check box, so 12.5 becomes
                        ' 125.
                        cntFuel.numAnimRefuelAngle.Value = CDec(szParam1 * 10)
                        cntFuel.chbAnimRefuelAngle.Checked = True
                        cntFuel.txtAnimRefuelAngle.Text = szComment
                    End If
                    arrCheck(i) = "1"

                Case "animrefuelrate"
                    If IsNumeric(szParam1) Then
                        ' Scaled to tenths like the refuel angle, so 0.8 becomes 8, and the
                        ' matching check box is ticked.
                        cntFuel.numAnimRefuelRate.Value = CDec(szParam1 * 10)
                        cntFuel.chbAnimRefuelRate.Checked = True
                        cntFuel.txtAnimRefuelRate.Text = szComment
                    End If
                    arrCheck(i) = "1"

            End Select
        Next

    End Sub
    '</aircraft_section>
    '------------------------------------------------------------------------------------------------------------------------------------------

End Class
