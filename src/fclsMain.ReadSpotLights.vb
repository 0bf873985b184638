' Loads the settings for four spot lights from the lines already held in arrLines into the
' cntSpotLight panel. Each line has its '//' markers turned into '#' and is split into up to nine
' words, and any text after a '#' is kept as a trailing note. The lowercased first word picks a
' key such as spotlight3lookat. The following words feed color channels, coordinate labels or
' trackbar values, the note goes to the matching text box, and arrCheck is set to 1 at that line's
' index. Lines whose first word matches no key, including lines that start with '#', leave
' arrCheck as it was.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Lighting - Spot light"
    ''' <summary>
    ''' Needs arrLines filled, and arrCheck at least as long, because both are indexed by
    ''' iLineCount. An empty arrLines makes the loop run zero times and changes nothing.
    ''' </summary>
    Private Sub ReadSpotLights()

        Dim bComment As Boolean
        Dim sSearchChar As String
        Dim sMsg As String = ""
        Dim sComment As String = ""
        bComment = False


        For iLineCount = 0 To arrLines.Length - 1

            ' sComment is reset for each line, so a note from an earlier line is never written
            ' into a later line's text box.
            sComment = ""

            Dim s As String = arrLines(iLineCount)
            ' Turning '//' into '#' lets both comment styles pass the single-character '#' tests
            ' below. It also rewrites any '//' that appears inside a word.
            s = Replace(s, "//", "#")

            ' Empty lines are skipped before any parsing and never touch arrCheck.
            If s = "" Then
                Continue For
            End If

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                bComment = True
            Else
                bComment = False
            End If

            'Read all the words on the line
            Dim sWord1, sWord2, sWord3, sWord4, sWord5, sWord6, sWord7, sWord8, sWord9 As String

            ' The first word is the key. No '#' check follows it, so a line that begins with '#'
            ' keeps that word as its key and then matches no case below.
            sWord1 = FirstWord(s)
            s = CutFirstWord(s)

            sWord2 = FirstWord(s)
            s = CutFirstWord(s)

            ' After each cut, a remainder that begins with '#' is taken as the note, and Mid from
            ' position 2 drops the '#'. Later checks overwrite earlier ones, so the note comes
            ' from the last remainder that starts with '#'. For example, a remainder of '# warm
            ' key' after word 4 gives ' warm key', which Trim below turns into 'warm key'.
            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            sWord3 = FirstWord(s)
            s = CutFirstWord(s)

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            sWord4 = FirstWord(s)
            s = CutFirstWord(s)

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            sWord5 = FirstWord(s)
            s = CutFirstWord(s)

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            sWord6 = FirstWord(s)
            s = CutFirstWord(s)

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            sWord7 = FirstWord(s)
            s = CutFirstWord(s)

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            sWord8 = FirstWord(s)
            s = CutFirstWord(s)

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            ' Only nine words are ever split off. Text past the ninth word reaches the handlers
            ' only through sComment.
            sWord9 = FirstWord(s)
            s = CutFirstWord(s)

            sSearchChar = Mid(s, 1, 1)
            If sSearchChar = "#" Then
                sComment = Mid(s, 2, s.Length)
            End If

            ' An empty green or blue word, or a '#' comment in its place, becomes "0" so CDbl in
            ' the color cases does not throw when a line gives fewer than three values. The
            ' position and look-at cases rely on IsNumeric instead.
            If sWord3 = "" Or Mid(sWord3, 1, 1) = "#" Then sWord3 = 0 : sWord4 = 0
            ' With the defaulting above, 'spotlight1color 1 0.5' yields R=1, G=0.5 and B=0.
            If sWord4 = "" Or Mid(sWord4, 1, 1) = "#" Then sWord4 = 0
            ' Lowercasing makes the keys case-insensitive, so 'SpotLight1Color' and
            ' 'SPOTLIGHT1COLOR' reach the same case.
            sWord1 = LCase(sWord1)

            'Trim the comment
            sComment = Trim(sComment)

            'Set the spot light values
            Select Case sWord1

                ' The include checkbox is set before the numeric test, so a color line enables
                ' light 1 even when its values are not numeric.
                Case "spotlight1color"

                    cntSpotLight.chbSpotInclude1.Checked = True

                    ' Only sWord2 is tested. Green and blue go straight through CDbl on the
                    ' strength of the "0" defaulting. Unlike the other keys, the note is stored
                    ' only inside this branch.
                    If IsNumeric(sWord2) Then
                        cntSpotLight.Color1_R = CDbl(sWord2)
                        cntSpotLight.Color1_G = CDbl(sWord3)
                        cntSpotLight.Color1_B = CDbl(sWord4)
                        ' Runs after all three channel properties are assigned, so it is called
                        ' with the whole new triple in place.
                        cntSpotLight.SetSpotColor1()

                        cntSpotLight.txtSpotLight1Color.Text = sComment
                    End If

                    ' Marks this line index in arrCheck as consumed by the spot light reader.
                    arrCheck(iLineCount) = 1


                Case "spotlight1position"

                    ' Each axis is tested on its own. A non-numeric coordinate leaves that axis
                    ' label with its previous text while the other axes update.
                    If IsNumeric(sWord2) Then
                        Dim sngPos_X As Single
                        sngPos_X = CSng(sWord2)
                        ' The '#0.00' pattern keeps at least one integer digit and exactly two
                        ' decimals, so 0.5 shows as '0.50' and 12 as '12.00'.
                        cntSpotLight.lblSpotLight1PositionVal_X.Text = Format(sngPos_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngPos_Y As Single
                        sngPos_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight1PositionVal_Y.Text = Format(sngPos_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngPos_Z As Single
                        sngPos_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight1PositionVal_Z.Text = Format(sngPos_Z, "#0.00")
                    End If
                    ' The note is assigned even when empty, which clears any text the box held
                    ' before.
                    cntSpotLight.txtSpotLight1Position.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Look-at coordinates use the same per-axis test and two-decimal labels as the
                ' position.
                Case "spotlight1lookat"

                    If IsNumeric(sWord2) Then
                        Dim sngLookAt_X As Single
                        sngLookAt_X = CSng(sWord2)
                        cntSpotLight.lblSpotLight1LookAtVal_X.Text = Format(sngLookAt_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngLookAt_Y As Single
                        sngLookAt_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight1LookAtVal_Y.Text = Format(sngLookAt_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngLookAt_Z As Single
                        sngLookAt_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight1LookAtVal_Z.Text = Format(sngLookAt_Z, "#0.00")
                    End If
                    ' Assigned whether or not any coordinate parsed.
                    cntSpotLight.txtSpotLight1LookAt.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight1attenuation"

                    If IsNumeric(sWord2) Then
                        ' sWord2 is a string compared with a Double, so it is converted to a
                        ' number first. Anything under 0.00001, including zero and negatives, pins
                        ' the trackbar to 1.
                        If sWord2 < 0.00001 Then
                            cntSpotLight.trbSpotLight1Attenuation.Value = 1
                        Else
                            ' The value is scaled by 100000 and converted implicitly to the
                            ' Integer Value, so 0.0002 becomes 20 and 0.00005 becomes 5. A
                            ' TrackBar throws when Value falls outside its Minimum and Maximum.
                            cntSpotLight.trbSpotLight1Attenuation.Value = sWord2 * 100000
                        End If
                    End If
                    cntSpotLight.txtSpotLight1Attenuation.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight1innerconedeg"

                    If IsNumeric(sWord2) Then
                        ' Degrees are stored in thousandths, so 22.5 becomes 22500. CInt rounds
                        ' halves to even. There is no lower clamp as there is for attenuation, so
                        ' 0 or a negative value goes straight to the trackbar.
                        cntSpotLight.trbSpotLight1InnerConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight1InnerConeDeg.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight1outerconedeg"

                    If IsNumeric(sWord2) Then
                        ' Uses the same thousandths scaling as the inner cone. Inner and outer are
                        ' set independently, each from its own line.
                        cntSpotLight.trbSpotLight1OuterConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight1OuterConeDeg.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 2 repeats light 1's color handling with its own checkbox, Color2
                ' properties and SetSpotColor2.
                Case "spotlight2color"

                    cntSpotLight.chbSpotInclude2.Checked = True

                    If IsNumeric(sWord2) Then
                        cntSpotLight.Color2_R = CDbl(sWord2)
                        cntSpotLight.Color2_G = CDbl(sWord3)
                        cntSpotLight.Color2_B = CDbl(sWord4)
                        ' Called only after Color2_R, Color2_G and Color2_B all hold the new
                        ' values.
                        cntSpotLight.SetSpotColor2()

                        cntSpotLight.txtSpotLight2Color.Text = sComment
                    End If

                    arrCheck(iLineCount) = 1

                ' Light 2's position uses the same per-axis parsing as light 1's, aimed at light
                ' 2's labels.
                Case "spotlight2position"

                    If IsNumeric(sWord2) Then
                        Dim sngPos_X As Single
                        sngPos_X = CSng(sWord2)
                        cntSpotLight.lblSpotLight2PositionVal_X.Text = Format(sngPos_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngPos_Y As Single
                        sngPos_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight2PositionVal_Y.Text = Format(sngPos_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngPos_Z As Single
                        sngPos_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight2PositionVal_Z.Text = Format(sngPos_Z, "#0.00")
                    End If
                    cntSpotLight.txtSpotLight2Position.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 2's look-at also updates only the axes whose words are numeric.
                Case "spotlight2lookat"

                    If IsNumeric(sWord2) Then
                        Dim sngLookAt_X As Single
                        sngLookAt_X = CSng(sWord2)
                        cntSpotLight.lblSpotLight2LookAtVal_X.Text = Format(sngLookAt_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngLookAt_Y As Single
                        sngLookAt_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight2LookAtVal_Y.Text = Format(sngLookAt_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngLookAt_Z As Single
                        sngLookAt_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight2LookAtVal_Z.Text = Format(sngLookAt_Z, "#0.00")
                    End If
                    cntSpotLight.txtSpotLight2LookAt.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight2attenuation"

                    If IsNumeric(sWord2) Then
                        ' Values below 0.00001 are clamped to 1 here as well; for example,
                        ' 0.000001 still gives 1.
                        If sWord2 < 0.00001 Then
                            cntSpotLight.trbSpotLight2Attenuation.Value = 1
                        Else
                            cntSpotLight.trbSpotLight2Attenuation.Value = sWord2 * 100000
                        End If
                    End If
                    cntSpotLight.txtSpotLight2Attenuation.Text = sComment

                    arrCheck(iLineCount) = 1

                ' For light 2's inner cone, 10 becomes 10000 on the trackbar.
                Case "spotlight2innerconedeg"

                    If IsNumeric(sWord2) Then
                        cntSpotLight.trbSpotLight2InnerConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight2InnerConeDeg.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight2outerconedeg"

                    If IsNumeric(sWord2) Then
                        ' Light 2's outer cone uses the same factor of 1000, so 45 becomes 45000.
                        cntSpotLight.trbSpotLight2OuterConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight2OuterConeDeg.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 3 mirrors lights 1 and 2. Its checkbox is set even when the color words
                ' fail the numeric test.
                Case "spotlight3color"

                    cntSpotLight.chbSpotInclude3.Checked = True

                    ' Color3_G and Color3_B depend on the "0" defaulting when the line stops
                    ' early.
                    If IsNumeric(sWord2) Then
                        cntSpotLight.Color3_R = CDbl(sWord2)
                        cntSpotLight.Color3_G = CDbl(sWord3)
                        cntSpotLight.Color3_B = CDbl(sWord4)
                        cntSpotLight.SetSpotColor3()

                        cntSpotLight.txtSpotLight3Color.Text = sComment
                    End If

                    arrCheck(iLineCount) = 1

                ' Light 3's position: each of the X, Y and Z labels changes only if its own word
                ' is numeric.
                Case "spotlight3position"

                    If IsNumeric(sWord2) Then
                        Dim sngPos_X As Single
                        sngPos_X = CSng(sWord2)
                        cntSpotLight.lblSpotLight3PositionVal_X.Text = Format(sngPos_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngPos_Y As Single
                        sngPos_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight3PositionVal_Y.Text = Format(sngPos_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngPos_Z As Single
                        sngPos_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight3PositionVal_Z.Text = Format(sngPos_Z, "#0.00")
                    End If
                    cntSpotLight.txtSpotLight3Position.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 3's look-at labels follow the same two-decimal format.
                Case "spotlight3lookat"

                    If IsNumeric(sWord2) Then
                        Dim sngLookAt_X As Single
                        sngLookAt_X = CSng(sWord2)
                        cntSpotLight.lblSpotLight3LookAtVal_X.Text = Format(sngLookAt_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngLookAt_Y As Single
                        sngLookAt_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight3LookAtVal_Y.Text = Format(sngLookAt_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngLookAt_Z As Single
                        sngLookAt_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight3LookAtVal_Z.Text = Format(sngLookAt_Z, "#0.00")
                    End If
                    cntSpotLight.txtSpotLight3LookAt.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight3attenuation"

                    If IsNumeric(sWord2) Then
                        ' Light 3's attenuation shares the clamp to 1 and the factor of 100000.
                        If sWord2 < 0.00001 Then
                            cntSpotLight.trbSpotLight3Attenuation.Value = 1
                        Else
                            cntSpotLight.trbSpotLight3Attenuation.Value = sWord2 * 100000
                        End If
                    End If
                    cntSpotLight.txtSpotLight3Attenuation.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 3's inner cone is scaled by 1000 and rounded by CInt.
                Case "spotlight3innerconedeg"

                    If IsNumeric(sWord2) Then
                        cntSpotLight.trbSpotLight3InnerConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight3InnerConeDeg.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight3outerconedeg"

                    ' Light 3's outer cone has no clamp, so the value must already fit the
                    ' trackbar's range.
                    If IsNumeric(sWord2) Then
                        cntSpotLight.trbSpotLight3OuterConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight3OuterConeDeg.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 4 is the last one handled. A key naming any higher light number matches no
                ' case.
                Case "spotlight4color"

                    cntSpotLight.chbSpotInclude4.Checked = True

                    If IsNumeric(sWord2) Then
                        cntSpotLight.Color4_R = CDbl(sWord2)
                        cntSpotLight.Color4_G = CDbl(sWord3)
                        cntSpotLight.Color4_B = CDbl(sWord4)
                        ' Runs once all three Color4 channels are assigned.
                        cntSpotLight.SetSpotColor4()

                        cntSpotLight.txtSpotLight4Color.Text = sComment
                    End If

                    arrCheck(iLineCount) = 1

                ' Light 4's position writes only to light 4's labels and note box.
                Case "spotlight4position"

                    If IsNumeric(sWord2) Then
                        Dim sngPos_X As Single
                        sngPos_X = CSng(sWord2)
                        cntSpotLight.lblSpotLight4PositionVal_X.Text = Format(sngPos_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngPos_Y As Single
                        sngPos_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight4PositionVal_Y.Text = Format(sngPos_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngPos_Z As Single
                        sngPos_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight4PositionVal_Z.Text = Format(sngPos_Z, "#0.00")
                    End If
                    cntSpotLight.txtSpotLight4Position.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 4's look-at uses the same independent per-axis updates.
                Case "spotlight4lookat"

                    If IsNumeric(sWord2) Then
                        Dim sngLookAt_X As Single
                        sngLookAt_X = CSng(sWord2)
                        cntSpotLight.lblSpotLight4LookAtVal_X.Text = Format(sngLookAt_X, "#0.00")
                    End If

                    If IsNumeric(sWord3) Then
                        Dim sngLookAt_Y As Single
                        sngLookAt_Y = CSng(sWord3)
                        cntSpotLight.lblSpotLight4LookAtVal_Y.Text = Format(sngLookAt_Y, "#0.00")
                    End If

                    If IsNumeric(sWord4) Then
                        Dim sngLookAt_Z As Single
                        sngLookAt_Z = CSng(sWord4)
                        cntSpotLight.lblSpotLight4LookAtVal_Z.Text = Format(sngLookAt_Z, "#0.00")
                    End If
                    cntSpotLight.txtSpotLight4LookAt.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight4attenuation"

                    If IsNumeric(sWord2) Then
                        ' Light 4's attenuation: 0.00003 gives 3, and anything below 0.00001 gives
                        ' 1.
                        If sWord2 < 0.00001 Then
                            cntSpotLight.trbSpotLight4Attenuation.Value = 1
                        Else
                            cntSpotLight.trbSpotLight4Attenuation.Value = sWord2 * 100000
                        End If
                    End If
                    cntSpotLight.txtSpotLight4Attenuation.Text = sComment

                    arrCheck(iLineCount) = 1

                ' Light 4's inner cone: 5.5 becomes 5500.
                Case "spotlight4innerconedeg"

                    If IsNumeric(sWord2) Then
                        cntSpotLight.trbSpotLight4InnerConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight4InnerConeDeg.Text = sComment

                    arrCheck(iLineCount) = 1

                Case "spotlight4outerconedeg"

                    ' Light 4's outer cone uses the same thousandths scaling.
                    If IsNumeric(sWord2) Then
                        cntSpotLight.trbSpotLight4OuterConeDeg.Value = CInt(sWord2 * 1000)
                    End If
                    cntSpotLight.txtSpotLight4OuterConeDeg.Text = sComment

                    ' Any line whose key matches none of these cases leaves the Select with its
                    ' arrCheck entry unchanged.
                    arrCheck(iLineCount) = 1

            End Select

        Next

    End Sub
#End Region

End Class
