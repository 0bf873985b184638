Imports F4Utils.Terrain
Imports Bass.Net
Imports F4Utils

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the engine page from arrLines, one keyword per line. The keyword match ignores case,
    ''' but the values are used as written. Each handled keyword writes "1" at its index in
    ''' arrCheck, so arrCheck must be at least as long as arrLines. The numeric controls take the
    ''' scaled value directly. A value outside a control's Minimum to Maximum range raises an
    ''' exception that leaves this method.
    ''' </summary>
    Private Sub ReadEngine()
        Dim Comment As Boolean
        Dim FirstChar As String
        Dim CommentText As String
        Dim strLine As String
        Dim wd As String
        Dim wd1 As String
        Dim wd2 As String
        Dim wd3 As String
        Dim wd4 As String
        Dim wd5 As String
        Dim wd6 As String
        Dim wd7 As String
        Dim wd8 As String


        Dim x As Single
        Dim y As Single
        Dim z As Single

        Dim x2 As Single
        Dim y2 As Single
        Dim z2 As Single

        Dim x3 As Single
        Dim y3 As Single
        Dim z3 As Single

        Dim x4 As Single
        Dim y4 As Single
        Dim z4 As Single

        CommentText = ""
        Comment = False

        Dim i As Integer
        i = 0

        ' An empty arrLines runs no iterations and leaves every control as it was. The index i
        ' also picks the arrCheck slot that is marked for this line.
        For i = 0 To arrLines.Length - 1

            ' CommentText is cleared for each line, so a comment never carries over to the next
            ' keyword.
            CommentText = ""
            ' arrLines(i) is only read here. The copy in strLine is what the later cuts shorten,
            ' so the array keeps the full text.
            strLine = arrLines(i)
            ' Mid returns an empty string for a blank line instead of failing, so a blank line
            ' reaches the Select and matches no keyword.
            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                Comment = True
            Else
                Comment = False
            End If

            ' The first word is the keyword and the second is its first value. wd2 to wd8 hold any
            ' further values.
            wd = FirstWord(strLine)
            ' Each FirstWord and CutFirstWord pair must keep this order. The word is read before
            ' it is cut, and the next test for "#" looks only at what remains.
            strLine = CutFirstWord(strLine)

            wd1 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            ' When the "#" comes straight after the keyword, it becomes wd1 instead. wd1 then
            ' fails IsNumeric, and the line changes no control.
            FirstChar = Mid(strLine, 1, 1)


            ' A "#" is only recognised at the start of what is left after the keyword and at least
            ' one value have been cut. A later match in the same line replaces an earlier one.
            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If

            ' The scan continues past the values that any case uses, so a "#" after the keyword
            ' and one to eight values is still found as the comment.
            wd2 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If

            wd3 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If

            wd4 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If

            wd5 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If

            wd6 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If


            wd7 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If

            wd8 = FirstWord(strLine)
            ' After this last cut, the test below catches a comment that begins after the eighth
            ' value. A "#" that starts any later is never taken as comment text.
            strLine = CutFirstWord(strLine)

            FirstChar = Mid(strLine, 1, 1)


            If FirstChar = "#" Then
                CommentText = Mid(strLine, 2, strLine.Length)

            End If

            ' A blank Y and Z become "0", so a location line with only an X value still converts
            ' to Single. Converting an empty string would throw.
            If wd2 = "" OrElse Mid(wd2, 1, 1) = "#" Then
                ' Assigning the Integer 0 stores the string "0". wd3 is zeroed as well, because
                ' when wd2 starts a comment wd3 holds comment text. For example, "engine2location
                ' 1.5 #left wing" gives Y and Z of 0.
                wd2 = 0
                wd3 = 0
            End If

            ' This catches a comment that begins at the third value. For example, "engine3location
            ' 1.5 2 #aft" keeps Y at 2 and sets Z to 0.
            If wd3 = "" OrElse Mid(wd3, 1, 1) = "#" Then
                wd3 = 0
            End If

            ' Lower-casing makes "NEngines" and "nengines" the same key, which is why every Case
            ' label below is written in lower case.
            wd = LCase(wd)
            ' The text after "#" keeps any leading space, so "# idle" gives " idle" before
            ' trimming.
            CommentText = Trim(CommentText)


            ' A line whose keyword matches no Case leaves arrCheck(i) untouched, and that includes
            ' lines that start with "#". A keyword that appears twice is applied twice, so the
            ' later line's values win.
            Select Case wd

                Case "typeengine"

                    ' Only wd1 is tested. When it is not numeric, neither the control nor its
                    ' comment box changes, and both keep what they held before this read.
                    If IsNumeric(wd1) Then

                        cntEngine.chbEngineType.Checked = True

                        ' The value is converted to an Integer index and must be a valid item of
                        ' cboEngineType.
                        cntEngine.cboEngineType.SelectedIndex = wd1

                        cntEngine.txtEngineType.Text = CommentText

                    End If
                    ' This is set whether or not the value was numeric, so the line counts as
                    ' handled either way.
                    arrCheck(i) = 1
                Case "nengines"

                    ' IsNumeric and the implicit string-to-number conversions after it both follow
                    ' the current culture's decimal separator.
                    If IsNumeric(wd1) Then


                        ' Counts outside 1 to 4 are clamped with a warning, so numNrEng only
                        ' receives 1 to 4 from here.
                        If wd1 < 1 Then
                            ' The comparison is numeric, so "0.5" counts as below 1. It is raised
                            ' to 1 once the user closes this modal warning.
                            MessageBox.Show("Engine amount was less than 1." & vbNewLine & "Engine amount set to 1.", "Warning", MessageBoxButtons.OK)
                            cntEngine.numNrEng.Value = 1
                        ElseIf wd1 > 4 Then
                            MessageBox.Show("Engine amount was more than 4." & vbNewLine & "Engine amount set to 4.", "Warning", MessageBoxButtons.OK)
                            cntEngine.numNrEng.Value = 4
                        Else
                            ' A fractional count such as 2.5 passes both checks and is handed to
                            ' the control as it stands.
                            cntEngine.numNrEng.Value = wd1
                        End If

                        cntEngine.txtNrEng.Text = CommentText

                    End If
                    arrCheck(i) = 1
                Case "engine1location"

                    If IsNumeric(wd1) Then

                        ' Only wd1 was checked by IsNumeric. A Y or Z that is non-numeric text not
                        ' starting with "#" fails to convert to Single and throws, which ends the
                        ' read at this line.
                        x = wd1
                        y = wd2
                        z = wd3
                        ' "#0.00" keeps two decimals and at least one integer digit. For example,
                        ' 3.1 shows as "3.10" and -0.5 as "-0.50".
                        cntEngine.lblEngine1LocationXVal.Text = Format(x, "#0.00")
                        cntEngine.lblEngine1LocationYVal.Text = Format(y, "#0.00")
                        cntEngine.lblEngine1LocationZVal.Text = Format(z, "#0.00")
                        cntEngine.txtEngine1Location.Text = CommentText

                    End If
                    arrCheck(i) = 1
                Case "engine2location"

                    If IsNumeric(wd1) Then

                        ' Same conversion and formatting as engine 1. Only the target labels
                        ' differ.
                        x2 = wd1
                        y2 = wd2
                        z2 = wd3
                        cntEngine.lblEngine2LocationXVal.Text = Format(x2, "#0.00")
                        cntEngine.lblEngine2LocationYVal.Text = Format(y2, "#0.00")
                        cntEngine.lblEngine2LocationZVal.Text = Format(z2, "#0.00")
                        cntEngine.txtEngine2Location.Text = CommentText

                    End If
                    arrCheck(i) = 1
                Case "engine3location"

                    If IsNumeric(wd1) Then

                        x3 = wd1
                        y3 = wd2
                        z3 = wd3
                        cntEngine.lblEngine3LocationXVal.Text = Format(x3, "#0.00")
                        cntEngine.lblEngine3LocationYVal.Text = Format(y3, "#0.00")
                        cntEngine.lblEngine3LocationZVal.Text = Format(z3, "#0.00")
                        cntEngine.txtEngine3Location.Text = CommentText

                    End If
                    arrCheck(i) = 1
                Case "engine4location"

                    If IsNumeric(wd1) Then

                        x4 = wd1
                        y4 = wd2
                        z4 = wd3

                        cntEngine.lblEngine4LocationXVal.Text = Format(x4, "#0.00")
                        cntEngine.lblEngine4LocationYVal.Text = Format(y4, "#0.00")
                        cntEngine.lblEngine4LocationZVal.Text = Format(z4, "#0.00")

                        cntEngine.txtEngine4Location.Text = CommentText

                    End If
                    arrCheck(i) = 1
                Case "enginesmokes"

                    If IsNumeric(wd1) Then


                        ' Any value above 3 selects index 3.
                        If wd1 > 3 Then

                            ' Index 3 is always selectable here, so the combo box needs at least
                            ' four items.
                            cntEngine.cboSmokeType.SelectedIndex = 3

                        Else

                            ' The string is rounded to an Integer first. A value of -1 clears the
                            ' selection, and anything below -1 makes the ComboBox throw.
                            cntEngine.cboSmokeType.SelectedIndex = wd1

                        End If

                        ' The box is ticked only after the index is set, so a throw on the line
                        ' above leaves it unchanged.
                        cntEngine.chbSmokeType.Checked = True
                        cntEngine.txtSmokeType.Text = CommentText

                    End If
                    arrCheck(i) = 1
                Case "normspoolrate"

                    If IsNumeric(wd1) Then
                        ' The page shows the rate times ten, but both sound pages get the raw file
                        ' value. For example, 0.25 in the file shows as 2.5 here and stays 0.25 on
                        ' the sound pages.
                        cntEngine.numNormSpoolRate.Value = wd1 * 10
                        cntSoundEngExt.NormalSpool = wd1
                        cntSoundEngInt.NormalSpool = wd1
                        cntEngine.txtNormSpoolRate.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "abspoolrate"

                    If IsNumeric(wd1) Then
                        ' The afterburner rate reaches only this page, not the sound pages. A file
                        ' value of 0.5 shows as 5.
                        cntEngine.numABSpoolRate.Value = wd1 * 10
                        cntEngine.txtABSpoolRate.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "ftitstart"

                    If IsNumeric(wd1) Then
                        ' FTIT values are shown times 100, so 7.5 becomes 750. Every other field
                        ' using * 100 is scaled the same way.
                        cntEngine.numFTITStart.Value = wd1 * 100
                        cntEngine.txtFTITStart.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "ftitidle"

                    If IsNumeric(wd1) Then
                        cntEngine.numFTITIdle.Value = wd1 * 100
                        cntEngine.txtFTITIdle.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "ftitmax"

                    If IsNumeric(wd1) Then
                        cntEngine.numFTITMax.Value = wd1 * 100
                        cntEngine.txtFTITMax.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "ftitab"

                    If IsNumeric(wd1) Then
                        cntEngine.numFTITAB.Value = wd1 * 100
                        cntEngine.txtFTITAB.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "jfsstartuptime"

                    If IsNumeric(wd1) Then
                        ' Times are taken as written, with no scaling.
                        cntEngine.numJfsStartUpTime.Value = wd1
                        cntEngine.txtJfsStartUpTime.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "jfsspooluprate"

                    If IsNumeric(wd1) Then
                        ' The JFS spool-up rate is split the same way: times ten here, raw on both
                        ' sound pages.
                        cntEngine.numJfsSpoolUpRate.Value = wd1 * 10
                        ' Both sound pages get the same raw number, so the exterior and interior
                        ' pages stay in step with each other.
                        cntSoundEngExt.JsfSpoolUp = wd1
                        cntSoundEngInt.JsfSpoolUp = wd1
                        cntEngine.txtJfsSpoolUpRate.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "jfsspooluplimit"

                    If IsNumeric(wd1) Then
                        ' Stored in hundredths, so 0.6 in the file shows as 60.
                        cntEngine.numJfsSpoolUpLimit.Value = wd1 * 100
                        cntEngine.txtJfsSpoolUpLimit.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "lightupspoolrate"

                    If IsNumeric(wd1) Then
                        ' The lightup and flameout spool rates follow the normal spool rate's
                        ' split: tenths on this page and the raw file value on both sound pages.
                        cntEngine.numLightupSpoolRate.Value = wd1 * 10
                        cntSoundEngExt.LightupSpool = wd1
                        cntSoundEngInt.LightupSpool = wd1
                        cntEngine.txtLightupSpoolRate.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "flameoutspoolrate"

                    If IsNumeric(wd1) Then
                        cntEngine.numFlameoutSpoolRate.Value = wd1 * 10
                        cntSoundEngExt.FlameoutSpool = wd1
                        cntSoundEngInt.FlameoutSpool = wd1
                        cntEngine.txtFlameoutSpoolRate.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "jfsrechargetime"

                    If IsNumeric(wd1) Then
                        cntEngine.numJfsRechargeTime.Value = wd1
                        cntEngine.txtJfsRechargeTime.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "jfsminrechargerpm"

                    If IsNumeric(wd1) Then
                        cntEngine.numJfsMinRechargeRpm.Value = wd1 * 100
                        cntEngine.txtJfsMinRechargeRpm.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "jfsspintime"

                    If IsNumeric(wd1) Then
                        cntEngine.numJfsSpinTime.Value = wd1
                        cntEngine.txtJfsSpinTime.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "maingenrpm"

                    If IsNumeric(wd1) Then
                        cntEngine.numMainGenRpm.Value = wd1 * 100
                        cntEngine.txtMainGenRpm.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "stbygenrpm"

                    If IsNumeric(wd1) Then
                        cntEngine.numStbyGenRpm.Value = wd1 * 100
                        cntEngine.txtStbyGenRpm.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "epuburntime"

                    If IsNumeric(wd1) Then
                        cntEngine.numEpuBurnTime.Value = wd1
                        cntEngine.txtEpuBurnTime.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "deepstallenginestall"

                    If IsNumeric(wd1) Then
                        ' The test is an exact numeric match. "1" ticks the box, while "2" or
                        ' "0.99" clears it.
                        If CDbl(wd1) = 1 Then
                            cntEngine.chbDeepStallEngineStall.Checked = True
                        Else
                            cntEngine.chbDeepStallEngineStall.Checked = False
                        End If
                        cntEngine.txtDeepStallEngineStall.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "enginedamagestopthreshold"

                    If IsNumeric(wd1) Then
                        ' The three damage thresholds are used unscaled, so each file value must
                        ' already lie within its control's range.
                        cntEngine.numEngineDamageStopThreshold.Value = wd1
                        cntEngine.txtEngineDamageStopThreshold.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "enginedamagenorestartthreshold"

                    If IsNumeric(wd1) Then
                        cntEngine.numEngineDamageNoRestartThreshold.Value = wd1
                        cntEngine.txtEngineDamageNoRestartThreshold.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "enginedamagehitthreshold"

                    If IsNumeric(wd1) Then
                        cntEngine.numEngineDamageHitThreshold.Value = wd1
                        cntEngine.txtEngineDamageHitThreshold.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "lgidle"

                    If IsNumeric(wd1) Then
                        ' As with the deep stall box, only a value equal to 1 ticks the landing
                        ' gear idle box; any other number clears it.
                        If CDbl(wd1) = 1 Then
                            cntEngine.chbLGIdle.Checked = True
                        Else
                            cntEngine.chbLGIdle.Checked = False
                        End If

                        cntEngine.txtLGIdle.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "propengineswitchstates"

                    If IsNumeric(wd1) Then
                        cntEngine.numPropEngineSwitchStates.Value = wd1
                        cntEngine.txtPropEngineSwitchStates.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "animenginerpmmult"

                    If IsNumeric(wd1) Then
                        ' The file value is divided by 100, so 250 in the file shows as 2.5.
                        cntEngine.numAnimEngineRPMMult.Value = wd1 / 100
                        cntEngine.txtAnimEngineRPMMult.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "heatblurshift"

                    If IsNumeric(wd1) Then
                        cntEngine.numHeatBlurShift.Value = wd1
                        cntEngine.txtHeatBlurShift.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "hasreversethrust"

                    If IsNumeric(wd1) Then
                        ' This compares numbers, so "1.0" also ticks the box.
                        If wd1 = 1 Then
                            cntEngine.chbhasReverseThrust.Checked = True
                        Else
                            cntEngine.chbhasReverseThrust.Checked = False
                        End If
                        cntEngine.txthasReverseThrust.Text = CommentText

                    End If
                    arrCheck(i) = 1
                Case "reversethrustfactor"

                    If IsNumeric(wd1) Then
                        ' Stored in tenths, so 0.3 in the file shows as 3.
                        cntEngine.numReverseThrustFactor.Value = wd1 * 10
                        cntEngine.txtReverseThrustFactor.Text = CommentText



                    End If
                    arrCheck(i) = 1
                Case "minreversethrustspeed"

                    If IsNumeric(wd1) Then
                        cntEngine.numMinReverseThrustSpeed.Value = wd1
                        cntEngine.txtminReverseThrustSpeed.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "animreverseangle"

                    If IsNumeric(wd1) Then
                        cntEngine.numAnimReverseAngle.Value = wd1
                        cntEngine.txtAnimReverseAngle.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "animreverserate"

                    If IsNumeric(wd1) Then
                        cntEngine.numAnimReverseRate.Value = wd1
                        cntEngine.txtAnimReverseRate.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "wakefactor"

                    If IsNumeric(wd1) Then
                        ' The wake factor is stored in tenths, while the wake angle below uses
                        ' hundredths. A factor of 1.5 shows as 15, and an angle of 0.2 shows as
                        ' 20.
                        cntEngine.numWakefactor.Value = wd1 * 10
                        cntEngine.txtWakefactor.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "wakeangle"

                    If IsNumeric(wd1) Then
                        cntEngine.numWakeAngle.Value = wd1 * 100
                        cntEngine.txtWakeAngle.Text = CommentText


                    End If
                    arrCheck(i) = 1
                Case "wakedistance"

                    If IsNumeric(wd1) Then
                        ' The wake distance is used unscaled, like the times above.
                        cntEngine.numWakeDistance.Value = wd1
                        cntEngine.txtWakeDistance.Text = CommentText


                    End If
                    arrCheck(i) = 1


            End Select


        Next


    End Sub


End Class
