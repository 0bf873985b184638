' Fills the weapons panel cntWeapons from the text lines held in arrLines, one line at a time.
' Each line is split into a title word, a code word and up to seven further words, and any
' remainder that starts with '#' becomes that line's description. The lowercased title then
' chooses which cntWeapons control receives the code, with some values scaled first: gun pitch and
' yaw are multiplied by 100, and most altitude and range values are divided by 100. arrLines must
' be filled before ReadWeapons runs, and arrCheck must have at least as many slots as arrLines,
' because every recognised line writes arrCheck(i) at the same index.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    'Instances

    'Private Variables

    Private Sub ReadWeapons()

        Dim blnHasPoundSign As Boolean
        Dim strFirstChar As String
        Dim strCode As String
        Dim strTitle As String
        Dim strValue As String
        Dim strValue2 As String
        Dim strValue3 As String
        Dim strValue4 As String
        Dim strValue5 As String
        Dim strValue6 As String
        Dim strValue7 As String
        ' Holds the text after a '#' on the current line, without the '#' and trimmed; it stays
        ' empty when no remainder checked below starts with '#'.
        Dim strDescription As String

        strDescription = ""
        blnHasPoundSign = False
        Dim i As Integer
        ' Walks every index of arrLines, and the same index i is used for arrCheck, so the two
        ' arrays must stay aligned.
        For i = 0 To arrLines.Length - 1
            ' The description is reset for each line, so a line without '#' never shows the
            ' previous line's description in its text box.
            strDescription = ""
            Dim strLine As String = arrLines(i)
            'Check for PoundSign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                blnHasPoundSign = True
            Else
                blnHasPoundSign = False
            End If

            ' The title is taken first and the code second, and strLine is cut after each take, so
            ' every later check looks only at what is still unread.
            strTitle = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            strCode = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            ' The same take-then-check step repeats after each word, so a '#' description is found
            ' whether it follows the code or any of the seven values; if several remainders start
            ' with '#', the last one checked wins. For example, a remainder "#front gun" gives
            ' "front gun".
            If strFirstChar = "#" Then
                ' Starting at character 2 drops the '#'; a length of strLine.Length reaches past
                ' the end, and Mid simply stops at the end of the string.
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            ' Only strCode, strValue and strValue2 are read by the cases below; the later values
            ' are split off so the '#' checks can reach further along the line.
            strValue = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            strValue2 = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            strValue3 = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            strValue4 = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            strValue5 = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            strValue6 = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            strValue7 = FirstWord(strLine) : strLine = CutFirstWord(strLine)
            'Check for Poundsign
            strFirstChar = Mid$(strLine, 1, 1)
            If strFirstChar = "#" Then
                strDescription = Mid(strLine, 2, strLine.Length)
            End If

            ' Missing second and third values, or ones where a '#' comment starts, become "0", so
            ' a gun location with only an X still gives Y and Z as 0 rather than failing in CSng.
            If strValue = "" OrElse Mid(strValue, 1, 1) = "#" Then strValue = 0 : strValue2 = 0
            ' This runs even when strValue was present, so "gunlocation 1.5 2" keeps Y as "2" and
            ' gets "0" for Z.
            If strValue2 = "" OrElse Mid(strValue2, 1, 1) = "#" Then strValue2 = 0

            ' Lowercasing makes title matching case-insensitive, so "GunPitch" and "gunpitch"
            ' reach the same case; strCode keeps its case.
            strTitle = LCase(strTitle)

            strDescription = Trim(strDescription) 'Remove the leading white spaces and trailing white spaces

            ' Every recognised title sets arrCheck(i) to 1, even when its value is not numeric and
            ' no control changes; a line with any other title leaves arrCheck(i) as it was.
            Select Case strTitle
                ' Hardpoint codes are copied to the combo box text as they are, with no numeric
                ' check, so any word is accepted.
                Case "hardpoint1grp"
                    cntWeapons.cboHardpoint1Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint2grp"
                    cntWeapons.cboHardpoint2Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint3grp"
                    cntWeapons.cboHardpoint3Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint4grp"
                    cntWeapons.cboHardpoint4Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint5grp"
                    cntWeapons.cboHardpoint5Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint6grp"
                    cntWeapons.cboHardpoint6Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint7grp"
                    cntWeapons.cboHardpoint7Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint8grp"
                    cntWeapons.cboHardpoint8Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint9grp"
                    cntWeapons.cboHardpoint9Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint10grp"
                    cntWeapons.cboHardpoint10Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint11grp"
                    cntWeapons.cboHardpoint11Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint12grp"
                    cntWeapons.cboHardpoint12Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint13grp"
                    cntWeapons.cboHardpoint13Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint14grp"
                    cntWeapons.cboHardpoint14Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint15grp"
                    cntWeapons.cboHardpoint15Grp.Text = strCode
                    arrCheck(i) = 1
                Case "hardpoint16grp"
                    cntWeapons.cboHardpoint16Grp.Text = strCode
                    arrCheck(i) = 1
                ' Only the X value (strCode) is tested with IsNumeric; Y and Z come from strValue
                ' and strValue2, which the defaulting above has already turned into "0" when they
                ' were missing.
                Case "gunlocation"
                    If IsNumeric(strCode) Then
                        Dim sngX As Single = CSng(strCode)
                        Dim sngY As Single = CSng(strValue)
                        Dim sngZ As Single = CSng(strValue2)
                        ' "#0.00" keeps at least one whole-number digit and two decimals, so 2
                        ' shows as "2.00" and -0.5 as "-0.50".
                        cntWeapons.lblGunLocationXVal.Text = Format(sngX, "#0.00")
                        cntWeapons.lblGunLocationYVal.Text = Format(sngY, "#0.00")
                        cntWeapons.lblGunLocationZVal.Text = Format(sngZ, "#0.00")
                        cntWeapons.txtGunLocation.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "guntrailid"
                    If IsNumeric(strCode) Then
                        cntWeapons.numGunTrailID.Value = CDec(strCode)
                        cntWeapons.txtGunTrailID.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "guneffect"
                    If IsNumeric(strCode) Then
                        cntWeapons.numGunEffect.Value = CDec(strCode)
                        cntWeapons.txtGunEffect.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "gunpitch"
                    If IsNumeric(strCode) Then
                        ' The file value is scaled by 100 before it goes into the control; for
                        ' example, "0.25" becomes 25.
                        cntWeapons.numGunPitch.Value = CDec(CDbl(strCode) * 100)
                        cntWeapons.txtGunPitch.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "gunyaw"
                    If IsNumeric(strCode) Then
                        cntWeapons.numGunYaw.Value = CDec(CDbl(strCode) * 100)
                        cntWeapons.txtGunYaw.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "candogunstrafe"
                    ' This is an exact string match, so only "1" ticks the box, while "1.0" or any
                    ' other text clears it; rktaltisagl below compares numbers instead.
                    If strCode = "1" Then
                        cntWeapons.chbCanDoGunStrafe.Checked = True
                    Else : cntWeapons.chbCanDoGunStrafe.Checked = False
                    End If
                    arrCheck(i) = 1
                Case "a2gharmalt"
                    If IsNumeric(strCode) Then
                        ' Dividing by 100 turns a file value of "2500" into 25. A NumericUpDown
                        ' raises an exception when Value is set outside its Minimum and Maximum,
                        ' and the Catch then uses a fixed fallback instead.
                        Try
                            cntWeapons.numA2GHarmAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GHarmAlt.Text = strDescription
                        Catch ex As Exception
                            ' Each altitude case has its own fallback: 200 here and for the GBU
                            ' altitude, 80 for AGM, 15 for dumb high-drag, 140 for cluster, 160
                            ' for dumb low-drag, 35 for gun/rocket and 120 for camera. The
                            ' description is still shown when the fallback is used.
                            cntWeapons.numA2GHarmAlt.Value = CInt(200)
                            cntWeapons.txtA2GHarmAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "a2gagmalt"
                    If IsNumeric(strCode) Then
                        Try
                            cntWeapons.numA2GAGMAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GAGMAlt.Text = strDescription
                        Catch ex As Exception
                            cntWeapons.numA2GAGMAlt.Value = CInt(80)
                            cntWeapons.txtA2GAGMAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "a2ggbualt"
                    If IsNumeric(strCode) Then
                        Try
                            cntWeapons.numA2GGBUAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GGBUAlt.Text = strDescription
                        Catch ex As Exception
                            cntWeapons.numA2GGBUAlt.Value = CInt(200)
                            cntWeapons.txtA2GGBUAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "a2gdumbhdalt"
                    If IsNumeric(strCode) Then
                        Try
                            cntWeapons.numA2GDumbHDAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GDumbHDAlt.Text = strDescription
                        Catch ex As Exception
                            cntWeapons.numA2GDumbHDAlt.Value = CInt(15)
                            cntWeapons.txtA2GDumbHDAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "a2gclusteralt"
                    If IsNumeric(strCode) Then
                        Try
                            cntWeapons.numA2GClusterAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GClusterAlt.Text = strDescription
                        Catch ex As Exception
                            cntWeapons.numA2GClusterAlt.Value = CInt(140)
                            cntWeapons.txtA2GClusterAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "a2gdumbldalt"
                    If IsNumeric(strCode) Then
                        Try
                            cntWeapons.numA2GDumbLDAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GDumbLDAlt.Text = strDescription
                        Catch ex As Exception
                            cntWeapons.numA2GDumbLDAlt.Value = CInt(160)
                            cntWeapons.txtA2GDumbLDAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "a2ggunrocketalt"
                    If IsNumeric(strCode) Then
                        Try
                            cntWeapons.numA2GGunRocketAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GGunRocketAlt.Text = strDescription
                        Catch ex As Exception
                            cntWeapons.numA2GGunRocketAlt.Value = CInt(35)
                            cntWeapons.txtA2GGunRocketAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "a2gcameraalt"
                    If IsNumeric(strCode) Then
                        Try
                            cntWeapons.numA2GCameraAlt.Value = CDec(CDbl(strCode) / 100)
                            cntWeapons.txtA2GCameraAlt.Text = strDescription
                        Catch ex As Exception
                            cntWeapons.numA2GCameraAlt.Value = CInt(120)
                            cntWeapons.txtA2GCameraAlt.Text = strDescription
                        End Try
                    End If
                    arrCheck(i) = 1
                Case "maxripplecount"
                    If IsNumeric(strCode) Then
                        ' The code is used without scaling, so "4" sets the control to 4.
                        cntWeapons.numMaxRippleCount.Value = CDec(strCode)
                        cntWeapons.txtMaxRippleCount.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rktaltisagl"
                    If IsNumeric(strCode) Then
                        ' Because the code is compared as a number, "1" and "1.0" both tick the
                        ' box and any other number clears it; non-numeric text leaves the box and
                        ' its description unchanged.
                        If CDbl(strCode) = 1 Then
                            cntWeapons.chbRktAltIsAgl.Checked = True
                        Else : cntWeapons.chbRktAltIsAgl.Checked = False
                        End If
                        cntWeapons.txtRktAltIsAgl.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rkthighalt"
                    If IsNumeric(strCode) Then
                        ' The rocket altitudes and the fire range are divided by 100 like the A2G
                        ' altitudes but have no Try, so a value outside the control's range is not
                        ' replaced by a fallback here.
                        cntWeapons.numRktHighAlt.Value = CDec(CDbl(strCode) / 100)
                        cntWeapons.txtRktHighAlt.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rktpreferedalt"
                    If IsNumeric(strCode) Then
                        cntWeapons.numRktPreferedAlt.Value = CDec(CDbl(strCode) / 100)
                        cntWeapons.txtRktPreferedAlt.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rktlowalt"
                    If IsNumeric(strCode) Then
                        cntWeapons.numRktLowAlt.Value = CDec(CDbl(strCode) / 100)
                        cntWeapons.txtRktLowAlt.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rktemergencyalt"
                    If IsNumeric(strCode) Then
                        cntWeapons.numRktEmergencyAlt.Value = CDec(CDbl(strCode) / 100)
                        cntWeapons.txtRktEmergencyAlt.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rktfirerange"
                    If IsNumeric(strCode) Then
                        cntWeapons.numRktFireRange.Value = CDec(CDbl(strCode) / 100)
                        cntWeapons.txtRktFireRange.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rktpopuprange"
                    If IsNumeric(strCode) Then
                        ' The popup range and popup altitude are not scaled, so "1500" sets the
                        ' control to 1500, not 15.
                        cntWeapons.numRktPopupRange.Value = CDec(strCode)
                        cntWeapons.txtRktPopupRange.Text = strDescription
                    End If
                    arrCheck(i) = 1
                Case "rktpopupalt"
                    If IsNumeric(strCode) Then
                        cntWeapons.numRktPopupAlt.Value = CDec(strCode)
                        cntWeapons.txtRktPopupAlt.Text = strDescription
                    End If
                    arrCheck(i) = 1

            End Select
        Next i

    End Sub

End Class
