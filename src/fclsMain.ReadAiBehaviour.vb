' Loads AI behaviour settings from the text lines already held in arrLines into the controls on
' cntAi. ReadAiBehaviour splits each line into a key and a value with FirstWord and CutFirstWord,
' keeps any text that follows a '#' as that line's comment, and matches the lowercased key against
' a fixed set of setting names. For each recognized key, a numeric value is scaled or clamped into
' its control, the comment goes to the matching text box, and arrCheck is set to 1 at the line's
' index. arrLines and arrCheck must be filled before the call, and arrCheck must be at least as
' long as arrLines.
Imports F4Utils.Terrain
Imports F4Utils
Imports F4Utils.CampLib


Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form


#Region "      VARIABLES      "
#End Region

#Region "      AI Behaviour      "

    ''' <summary>
    ''' Works through arrLines once, in order, and only writes to cntAi controls and arrCheck. If a
    ''' key appears on more than one line, the last line's value and comment are the ones that
    ''' remain.
    ''' </summary>
    Private Sub ReadAiBehaviour()

        Dim line As String

        Dim tmp_id As String = ""
        Dim tmp_idcom As String = ""
        Dim commented As Boolean = False
        Dim first_char As String = ""


        Dim tmp_value As String
        Dim tmp_min As String
        Dim tmp_max As String
        Dim tmp_unit As String
        Dim tmp_type As String
        Dim tmp_category As String
        Dim tmp_cpt As String
        Dim tmp_com As String



        ' The index j links each line to its slot in arrCheck, so both arrays are indexed by the
        ' same position.
        For j As Integer = 0 To arrLines.Length - 1 Step 1

            ' Cleared on every line. Without this, a recognized line that has no comment would
            ' inherit the previous line's comment text instead of blanking its text box.
            tmp_idcom = ""

            line = arrLines(j)

            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                commented = True
            Else
                commented = False
            End If

            ' The first token is the setting name and the second is its value. After each cut,
            ' line holds only the text that has not been consumed yet.
            tmp_id = FirstWord(line)
            line = CutFirstWord(line)
            tmp_value = FirstWord(line)
            line = CutFirstWord(line)

            ' If the remainder starts with '#', everything after that character becomes the
            ' comment. Mid clamps the over-long length to the end of the string, so a remainder of
            ' "# roll limit" gives " roll limit", which is trimmed further down.
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If

            ' The same take-token, cut and '#'-check pattern repeats for each further field.
            ' Whenever a later remainder also begins with '#', its text replaces the comment
            ' captured so far.
            tmp_min = FirstWord(line)
            line = CutFirstWord(line)
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If

            tmp_max = FirstWord(line)
            line = CutFirstWord(line)
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If

            tmp_unit = FirstWord(line)
            line = CutFirstWord(line)
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If

            tmp_type = FirstWord(line)
            line = CutFirstWord(line)
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If

            tmp_category = FirstWord(line)
            line = CutFirstWord(line)
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If

            tmp_cpt = FirstWord(line)
            line = CutFirstWord(line)
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If

            tmp_com = FirstWord(line)
            line = CutFirstWord(line)
            first_char = Mid(line, 1, 1)
            If first_char = "#" Then
                tmp_idcom = Mid(line, 2, line.Length)
            End If


            If tmp_min = "" Then
                tmp_min = CStr(0)
            End If

            If tmp_max = "" Then
                tmp_max = CStr(0)
            End If


            ' Keys are compared in lowercase, so "FollowRate" and "followrate" select the same
            ' case.
            tmp_id = LCase(tmp_id)
            ' Removes the space that usually follows the '#', so the text box shows only the
            ' comment words.
            tmp_idcom = Trim(tmp_idcom)

            ' Keys that match no case leave both the controls and their arrCheck entry unchanged.
            Select Case tmp_id

                ' In every case, the control and its comment box are updated only when the value
                ' parses as a number under IsNumeric. A key with a non-numeric value still counts
                ' as recognized through arrCheck.
                Case "rolllimitforaiinwp"

                    If IsNumeric(tmp_value) Then
                        cntAi.numRollLimitForAiInWP.Value = CDec(tmp_value)
                        cntAi.txtRollLimitForAiInWP.Text = tmp_idcom
                    End If
                    ' Marks this line as handled by this reader, whether or not the value could be
                    ' applied.
                    arrCheck(j) = CStr(1)

                Case "followrate"

                    If IsNumeric(tmp_value) Then
                        cntAi.numFollowRate.Value = CDec(tmp_value)
                        cntAi.txtFollowRate.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "bingoreturndistance"

                    If IsNumeric(tmp_value) Then
                        cntAi.numBingoReturnDistance.Value = CDec(tmp_value)
                        cntAi.txtBingoReturnDistance.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' The file value is multiplied by 10 before it is stored, so 1.5 becomes 15. The
                ' string-times-number expression relies on VB's implicit conversion of tmp_value
                ' to a number.
                Case "jokerfactor"

                    If IsNumeric(tmp_value) Then
                        cntAi.numJokerFactor.Value = CDec(tmp_value * 10)
                        cntAi.txtJokerFactor.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "bingofactor"

                    If IsNumeric(tmp_value) Then
                        cntAi.numBingoFactor.Value = CDec(tmp_value * 10)
                        cntAi.txtBingoFactor.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "fumesfactor"

                    If IsNumeric(tmp_value) Then
                        cntAi.numFumesFactor.Value = CDec(tmp_value * 10)
                        cntAi.txtFumesFactor.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' Only a value of exactly 1 ticks the box. Any other number, including 2 or 0.5,
                ' unticks it.
                Case "largepark"

                    If IsNumeric(tmp_value) Then
                        If CDbl(tmp_value) = 1 Then
                            cntAi.chbLargePark.Checked = True
                        Else
                            cntAi.chbLargePark.Checked = False
                        End If

                        cntAi.txtLargePark.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' Values below 0 become -1, values above 20 are capped at 200, and anything in
                ' between is scaled by 10. For example, 3.5 becomes 35 and 25 becomes 200.
                Case "descentpath"

                    If IsNumeric(tmp_value) Then
                        If CDbl(tmp_value) < 0 Then
                            cntAi.numDescentPath.Value = CDec(-1)
                        ElseIf CDbl(tmp_value) > 20 Then
                            cntAi.numDescentPath.Value = CDec(200)
                        Else
                            cntAi.numDescentPath.Value = CDec(tmp_value * 10)
                        End If

                        cntAi.txtDescentPath.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "landingaoa"

                    If IsNumeric(tmp_value) Then
                        cntAi.numLandingAoa.Value = CDec(tmp_value * 10)
                        cntAi.txtLandingAoa.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' Both branches store the value divided by 100 and rounded. Math.Round uses
                ' banker's rounding by default, so 1250 gives 12.5, which rounds to 12, while 1350
                ' gives 14.
                Case "ailandingoffset"

                    If IsNumeric(tmp_value) Then

                        If CDbl(tmp_value) > -2000 And CDbl(tmp_value) < 2000 Then
                            cntAi.numAiLandingOffset.Value = CDec(Math.Round(CDbl(tmp_value) / 100, 0))
                        Else
                            cntAi.numAiLandingOffset.Value = CDec(Math.Round(CDbl(tmp_value) / 100, 0))
                        End If

                        cntAi.txtAiLandingOffset.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' -1 is kept as -1. Values from 0 to 10000 are divided by 100 and rounded, so 8000
                ' becomes 80. Any other value, such as 15000 or -5, becomes 100.
                Case "mintakeoffrunwaylength"

                    If IsNumeric(tmp_value) Then
                        If CDbl(tmp_value) = -1 Then
                            cntAi.numMinTakeoffRunwayLength.Value = CDec(-1)
                        ElseIf CDbl(tmp_value) >= 0 And CDbl(tmp_value) <= 10000 Then
                            cntAi.numMinTakeoffRunwayLength.Value = CDec(Math.Round(CDbl(tmp_value) / 100, 0))
                        Else
                            cntAi.numMinTakeoffRunwayLength.Value = CDec(100)
                        End If

                        cntAi.txtMinTakeoffRunwayLength.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "opttakeoffpitch"

                    If IsNumeric(tmp_value) Then
                        cntAi.numOptTakeoffPitch.Value = CDec(tmp_value * 10)
                        cntAi.txtOptTakeoffPitch.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' The pitch is clamped to the range 0 to 30 and then scaled by 10. For example, 45
                ' becomes 300, -3 becomes 0, and 12.5 becomes 125.
                Case "maxclimbpitch"

                    If IsNumeric(tmp_value) Then
                        If CDbl(tmp_value) > 30 Then
                            cntAi.numMaxClimbPitch.Value = CDec(30 * 10)
                        ElseIf CDbl(tmp_value) < 0 Then
                            cntAi.numMaxClimbPitch.Value = CDec(0)

                        Else
                            cntAi.numMaxClimbPitch.Value = CDec(tmp_value * 10)
                        End If
                        cntAi.txtMaxClimbPitch.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "optclimbspeed"

                    If IsNumeric(tmp_value) Then
                        cntAi.numOptClimbSpeed.Value = CDec(tmp_value)
                        cntAi.txtOptClimbSpeed.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' Mach is scaled by 100 instead of 10, so 0.85 becomes 85.
                Case "optclimbmach"

                    If IsNumeric(tmp_value) Then
                        cntAi.numOptClimbMach.Value = CDec(tmp_value * 100)
                        cntAi.txtOptClimbMach.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' The rate is divided by 100 rather than multiplied, so 1500 becomes 15. A value
                ' such as 1550 gives 15.5, which the control must be able to accept.
                Case "minclimbrate"

                    If IsNumeric(tmp_value) Then
                        cntAi.numMinClimbRate.Value = CDec(tmp_value / 100)
                        cntAi.txtMinClimbRate.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "gearretractalt"

                    If IsNumeric(tmp_value) Then
                        cntAi.numGearRetractAlt.Value = CDec(tmp_value)
                        cntAi.txtGearRetractAlt.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' This key and the MAR and WEZ keys below it are stored unscaled, exactly as CDec
                ' parses them.
                Case "mintgtmar"

                    If IsNumeric(tmp_value) Then
                        cntAi.numMinTGTMAR.Value = CDec(tmp_value)
                        cntAi.txtMinTGTMAR.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "maxmaridedstart"

                    If IsNumeric(tmp_value) Then
                        cntAi.numMaxMARIdedStart.Value = CDec(tmp_value)
                        cntAi.txtMaxMARIdedStart.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "addmarided5k"

                    If IsNumeric(tmp_value) Then
                        cntAi.numAddMARIded5k.Value = CDec(tmp_value)
                        cntAi.txtAddMARIded5k.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "addmarided18k"

                    If IsNumeric(tmp_value) Then
                        cntAi.numAddMARIded18k.Value = CDec(tmp_value)
                        cntAi.txtAddMARIded18k.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "addmarided28k"

                    If IsNumeric(tmp_value) Then
                        cntAi.numAddMARIded28k.Value = CDec(tmp_value)
                        cntAi.txtAddMARIded28k.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "addmarided28k"

                    If IsNumeric(tmp_value) Then
                        cntAi.numAddMARIded28k.Value = CDec(tmp_value)
                        cntAi.txtAddMARIded28k.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "addmaridedspike"

                    If IsNumeric(tmp_value) Then
                        cntAi.numAddMARIdedSpike.Value = CDec(tmp_value)
                        cntAi.txtAddMARIdedSpike.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "maxweztastart"

                    If IsNumeric(tmp_value) Then
                        cntAi.numMaxWEZtaStart.Value = CDec(tmp_value)
                        cntAi.txtMaxWEZtaStart.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                ' Both threat flags follow the same rule as largepark: exactly 1 ticks the box,
                ' and any other number clears it.
                Case "isshortburnthreat"

                    If IsNumeric(tmp_value) Then
                        If CDbl(tmp_value) = 1 Then
                            cntAi.chbIsShortBurnThreat.Checked = True
                        Else
                            cntAi.chbIsShortBurnThreat.Checked = False
                        End If

                        cntAi.txtIsShortBurnThreat.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)

                Case "islongburnthreat"

                    If IsNumeric(tmp_value) Then
                        If CDbl(tmp_value) = 1 Then
                            cntAi.chbIsLongBurnThreat.Checked = True
                        Else
                            cntAi.chbIsLongBurnThreat.Checked = False
                        End If

                        cntAi.txtIsLongBurnThreat.Text = tmp_idcom
                    End If
                    arrCheck(j) = CStr(1)


            End Select

        Next j


    End Sub

#End Region

End Class
