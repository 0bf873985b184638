' Loads flight-dynamics, control-surface, spoiler, swing-wing and wing-fold settings from the text
' lines held in arrLines into the controls of cntFlightDynamics and cntBrakes. ReadFlightDynamics
' walks every line and splits it into a key word, up to eight following words and an optional
' trailing comment introduced by '#'. It then matches the lower-cased key against a fixed list of
' names. A matched line writes its scaled value into a control and its comment into the text box
' beside it, and it marks the same index of arrCheck with "1". Lines with other keys leave
' arrCheck untouched. arrLines and arrCheck are shared form state, so both must be filled before
' this routine runs, and arrCheck needs an entry at every index of arrLines.
Option Strict Off
Option Explicit On

Imports FlightModelManager.StringManipulationClass

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Flight Model Start Methods"

    ''' <summary>
    ''' Makes one pass over all of arrLines and reports only through the controls and arrCheck. When
    ''' a key appears on more than one line, each line is applied in turn, so the last line's value
    ''' and comment win.
    ''' </summary>
    Private Sub ReadFlightDynamics()
        Dim strFirstChar As String
        Dim strComment As String
        Dim blnCheck As Boolean
        Dim intCount As Integer

        strComment = ""
        blnCheck = False
        ' intCount indexes both arrLines and arrCheck, so any line that matches a key writes to
        ' arrCheck at the same position.
        For intCount = 0 To arrLines.Length - 1
            Dim strTemp As String
            Dim strEighth As String
            Dim strFirst As String
            Dim strSecond As String
            Dim strThird As String
            Dim strFourth As String
            Dim strFifth As String
            Dim strSixth As String
            Dim strSeventh As String
            Dim strKey As String

            ' Cleared for every line so that a comment found on an earlier line is never carried
            ' onto a line that has none of its own.
            strComment = ""
            strTemp = arrLines(intCount)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                blnCheck = True
            Else
                blnCheck = False
            End If
            ' FirstWord and CutFirstWord are used as a pair throughout: one gives the word to
            ' keep, and the other gives the rest, which is stored back into strTemp. The line
            ' therefore shrinks by one word at each step. No comment check is made after the key
            ' itself, only after each value word.
            strKey = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)

            strFirst = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            ' After each value word is taken, the remainder is tested for a leading '#'. If it has
            ' one, everything after the '#' becomes the comment. For example, a remainder of
            ' '#roll feel' gives the comment 'roll feel'.
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            ' The same take-and-check step repeats for the second to the eighth positions. A later
            ' hit overwrites strComment, so the comment kept is the one found at the latest
            ' position checked. A '#' that first appears after the eighth value word is never
            ' picked up as a comment.
            strSecond = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            strThird = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            strFourth = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            strFifth = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            strSixth = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            strSeventh = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            ' The eighth word is split off only so the comment check after it can run. Its value
            ' is not used by any Case below.
            strEighth = FirstWord(strTemp)
            strTemp = CutFirstWord(strTemp)
            strFirstChar = Mid(strTemp, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strTemp, 2, strTemp.Length)
            End If

            ' An empty second word defaults to 0. Because Option Strict is Off, the integer is
            ' stored as the string "0", so it passes IsNumeric later. A hinge line with only an X
            ' value therefore still yields Y = 0.
            If strSecond = "" Then
                strSecond = 0
            End If

            ' The same default applies to the third word, which gives Z = 0 for a hinge line with
            ' only X and Y.
            If strThird = "" Then
                strThird = 0
            End If

            ' Lower-casing makes key matching case-insensitive, so 'RollMomentum' and
            ' 'ROLLMOMENTUM' reach the same Case.
            strKey = LCase(strKey)
            ' Trim drops the spaces left between the '#' and the comment text, as well as any
            ' spaces after it.
            strComment = Trim(strComment)

            ' Every Case follows one pattern. The value is applied only when the first word is
            ' numeric, but the line is marked in arrCheck either way. A key that is not listed
            ' changes nothing. The stored value is often the file value times 10 or 100, so the
            ' controls hold scaled numbers.
            Select Case strKey
                Case "rollmomentum"
                    If IsNumeric(strFirst) = True Then
                        ' Stored in hundredths, so 0.35 becomes 35. The same factor of 100 applies
                        ' to the other momentum, elasticity, gear-gain, roll-couple, trim-rate and
                        ' dead-zone keys below.
                        cntFlightDynamics.numRollMomentum.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtRollMomentum.Text = strComment
                    End If
                    ' CStr(1) stores the string "1". That value marks this line index as
                    ' recognised, even when the value was not numeric and no control changed.
                    arrCheck(intCount) = CStr(1)
                Case "pitchmomentum"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numPitchMomentum.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtPitchMomentum.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "yawmomentum"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numYawMomentum.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtYawMomentum.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "pitchelasticity"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numPitchElasticity.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtPitchElasticity.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "gearpitchfactor"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numGearPitchFactor.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtGearPitchFactor.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "rollgeargain"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numRollGearGain.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtRollGearGain.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "yawgeargain"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numYawGearGain.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtYawGearGain.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "pitchgeargain"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numPitchGearGain.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtPitchGearGain.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "afmcriticalaoa"
                    If IsNumeric(strFirst) = True Then
                        ' Finding a numeric value for this key also switches on the enabling
                        ' checkbox. A line that is missing or non-numeric leaves the checkbox as
                        ' it was.
                        cntFlightDynamics.chbAFMcriticalAOA.Checked = True
                        ' Kept in tenths, so an angle of 15.5 becomes 155.
                        cntFlightDynamics.numAFMcriticalAOA.Value = CDec(CDbl(strFirst) * 10)
                        cntFlightDynamics.txtAFMcriticalAOA.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "ruddermaxangle"
                    If IsNumeric(strFirst) = True Then
                        ' The maximum angles for rudder, aileron and elevon are all kept in
                        ' tenths, so 25 becomes 250.
                        cntFlightDynamics.numRudderMaxAngle.Value = CDec(CDbl(strFirst) * 10)
                        cntFlightDynamics.txtRudderMaxAngle.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "aileronmaxangle"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAileronMaxAngle.Value = CDec(CDbl(strFirst) * 10)
                        cntFlightDynamics.txtAileronMaxAngle.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "elevonmaxangle"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numElevonMaxAngle.Value = CDec(CDbl(strFirst) * 10)
                        cntFlightDynamics.txtElevonMaxAngle.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "rollcouple"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numRollCouple.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtRollCouple.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "elevatorroll"
                    If IsNumeric(strFirst) = True Then
                        ' Only a value equal to 1 checks the box. Values such as 0, 2 or -1 all
                        ' clear it, and '1.0' also counts as 1 because it is compared as a Double.
                        If CDbl(strFirst) = 1 Then
                            cntFlightDynamics.chbElevatorRoll.Checked = True
                        Else
                            cntFlightDynamics.chbElevatorRoll.Checked = False
                        End If
                        cntFlightDynamics.txtElevatorRoll.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animaileronrate"
                    If IsNumeric(strFirst) = True Then
                        ' Taken without scaling, so 3 stays 3. The elevator and rudder rates below
                        ' are treated the same way.
                        cntFlightDynamics.numAnimAileronRate.Value = CDec(strFirst)
                        cntFlightDynamics.txtAnimAileronRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "elevrate"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numElevRate.Value = CDec(strFirst)
                        cntFlightDynamics.txtElevRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "rudderrate"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numRudderRate.Value = CDec(strFirst)
                        cntFlightDynamics.txtRudderRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "pitchelevatortrimrate"
                    If IsNumeric(strFirst) = True Then
                        ' The three trim rates are stored in hundredths, so 0.5 becomes 50.
                        cntFlightDynamics.numPitchElevatorTrimRate.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtPitchElevatorTrimRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "pitchailerontrimrate"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numPitchAileronTrimRate.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtPitchAileronTrimRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "pitchruddertrimrate"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numPitchRudderTrimRate.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtPitchRudderTrimRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "trimdeadzonepercentage"
                    If IsNumeric(strFirst) = True Then
                        ' The dead-zone percentage is also stored in hundredths, so 0.05 becomes
                        ' 5.
                        cntFlightDynamics.numTrimDeadZonePercentage.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtTrimDeadZonePercentage.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler1max"
                    If IsNumeric(strFirst) = True Then
                        ' Spoiler keys fill cntBrakes rather than cntFlightDynamics. The maximum
                        ' is stored unscaled, while the rate and the wing-sweep cut-off that
                        ' follow are stored in tenths.
                        cntBrakes.numAnimSpoiler1Max.Value = CDec(strFirst)
                        cntBrakes.txtAnimSpoiler1Max.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler1rate"
                    If IsNumeric(strFirst) = True Then
                        ' Stored in tenths, so a rate of 1.5 becomes 15.
                        cntBrakes.numAnimSpoiler1Rate.Value = CDec(CDbl(strFirst) * 10)
                        cntBrakes.txtAnimSpoiler1Rate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler1offatwingsweep"
                    If IsNumeric(strFirst) = True Then
                        cntBrakes.numAnimSpoiler1OffAtWingSweep.Value = CDec(CDbl(strFirst) * 10)
                        cntBrakes.txtAnimSpoiler1OffAtWingSweep.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler1airbrake"
                    If IsNumeric(strFirst) = True Then
                        ' strFirst is a String compared with the Integer 1. With Option Strict
                        ' Off, the string is converted to a number for the comparison, so this
                        ' behaves like the CDbl test used for elevatorroll.
                        If strFirst = 1 Then
                            cntBrakes.chbAnimSpoiler1AirBrake.Checked = True
                        Else
                            cntBrakes.chbAnimSpoiler1AirBrake.Checked = False
                        End If
                        cntBrakes.txtAnimSpoiler1AirBrake.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler2max"
                    If IsNumeric(strFirst) = True Then
                        cntBrakes.numAnimSpoiler2Max.Value = CDec(strFirst)
                        cntBrakes.txtAnimSpoiler2Max.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler2rate"
                    If IsNumeric(strFirst) = True Then
                        cntBrakes.numAnimSpoiler2Rate.Value = CDec(CDbl(strFirst) * 10)
                        cntBrakes.txtAnimSpoiler2Rate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler2offatwingsweep"
                    If IsNumeric(strFirst) = True Then
                        cntBrakes.numAnimSpoiler2OffAtWingSweep.Value = CDec(CDbl(strFirst) * 10)
                        cntBrakes.txtAnimSpoiler2OffAtWingSweep.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animspoiler2airbrake"
                    If IsNumeric(strFirst) = True Then
                        ' Same numeric comparison as for the first spoiler: only a value of 1
                        ' checks the box.
                        If strFirst = 1 Then
                            cntBrakes.chbAnimSpoiler2AirBrake.Checked = True
                        Else
                            cntBrakes.chbAnimSpoiler2AirBrake.Checked = False
                        End If
                        cntBrakes.txtAnimSpoiler2AirBrake.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                ' Unlike most keys, this one sets only the checkbox and writes no comment text.
                Case "hasswingwing"
                    If IsNumeric(strFirst) = True Then
                        If CDbl(strFirst) = 1 Then
                            cntFlightDynamics.chbSwingWing.Checked = True
                        Else
                            cntFlightDynamics.chbSwingWing.Checked = False
                        End If
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingstages"
                    If IsNumeric(strFirst) = True Then
                        ' The number of stages is taken unscaled, so 4 stays 4.
                        cntFlightDynamics.numAnimSwingWingStages.Value = CDec(strFirst)
                        cntFlightDynamics.txtAnimSwingWingStages.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "swingwinghinge"
                    ' The hinge line carries three coordinates, X, Y and Z, in the first three
                    ' value words. They are shown in labels rather than numeric controls.
                    If IsNumeric(strFirst) = True Then
                        Dim sngX As Single
                        Dim sngY As Single
                        Dim sngZ As Single

                        sngX = CSng(strFirst)
                        ' Y comes from the second word. Because of the default set earlier, it is
                        ' 0 when that word is missing.
                        sngY = If(IsNumeric(strSecond), CSng(strSecond), 0)
                        ' Z is read only when Y is also numeric, so a non-numeric second word sets
                        ' both Y and Z to 0.
                        sngZ = If(IsNumeric(strSecond) AndAlso IsNumeric(strThird), CSng(strThird), 0)

                        ' A negative Y is mirrored to positive and the user is told, so -1.5
                        ' becomes 1.5. Only Y is checked, and X and Z keep their sign.
                        If sngY < 0 Then
                            sngY = sngY * -1
                            MessageBox.Show("Swing Wing location Y was on the wrong side, changed this correct side.")
                        End If

                        ' Each coordinate is shown as text with at least one integer digit and two
                        ' decimals, so 3 becomes '3.00'. Because these are labels, no control
                        ' range limits the value.
                        cntFlightDynamics.lblSwingWingHingeXVal.Text = Format(sngX, "#0.00")
                        cntFlightDynamics.lblSwingWingHingeYVal.Text = Format(sngY, "#0.00")
                        cntFlightDynamics.lblSwingWingHingeZVal.Text = Format(sngZ, "#0.00")
                        cntFlightDynamics.txtSwingWingHinge.Text = strComment
                    End If

                    arrCheck(intCount) = CStr(1)
                Case "animswingwingrate"
                    If IsNumeric(strFirst) = True Then
                        ' Stored in tenths, so a sweep rate of 2.5 becomes 25.
                        cntFlightDynamics.numAnimSwingWingRate.Value = CDec(CDbl(strFirst) * 10)
                        cntFlightDynamics.txtAnimSwingWingRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach1"
                    If IsNumeric(strFirst) = True Then
                        ' The ten Mach breakpoints are stored in hundredths, one key per stage, so
                        ' 0.85 becomes 85.
                        cntFlightDynamics.numAnimSwingWingMach1.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach1.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach2"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach2.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach2.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach3"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach3.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach3.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach4"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach4.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach4.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach5"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach5.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach5.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach6"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach6.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach6.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach7"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach7.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach7.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach8"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach8.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach8.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach9"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach9.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach9.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingmach10"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingMach10.Value = CDec(CDbl(strFirst) * 100)
                        cntFlightDynamics.txtAnimSwingWingMach10.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                ' The ten sweep angles are stored in tenths, so 45 becomes 450. These keys fill no
                ' comment box, so any comment on these lines is dropped.
                Case "animswingwingangle1"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle1.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle2"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle2.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle3"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle3.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle4"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle4.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle5"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle5.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle6"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle6.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle7"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle7.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle8"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle8.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle9"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle9.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animswingwingangle10"
                    If IsNumeric(strFirst) = True Then
                        cntFlightDynamics.numAnimSwingWingAngle10.Value = CDec(CDbl(strFirst) * 10)
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animwingfoldangle"
                    If IsNumeric(strFirst) = True Then
                        ' The fold angle is taken unscaled, so 90 stays 90.
                        cntFlightDynamics.numAnimWingFoldAngle.Value = CDec(strFirst)
                        cntFlightDynamics.txtAnimWingFoldAngle.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
                Case "animwingfoldrate"
                    If IsNumeric(strFirst) = True Then
                        ' The fold rate is stored in tenths, so 1.2 becomes 12.
                        cntFlightDynamics.numAnimWingFoldRate.Value = CDec(CDbl(strFirst) * 10)
                        cntFlightDynamics.txtAnimWingFoldRate.Text = strComment
                    End If
                    arrCheck(intCount) = CStr(1)
            End Select
        Next


    End Sub

#End Region

End Class
