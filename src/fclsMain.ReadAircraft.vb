' Loads aircraft settings from the lines in arrLines into the controls of cntAircraft.
' ReadAircraft walks every line, splits it with FirstWord and CutFirstWord into a lowercased key,
' up to three values and an optional trailing comment that begins with "#", then chooses the
' matching control by key. Each recognised key sets arrCheck for that line index to 1, even when
' its value is not numeric, while unknown keys leave arrCheck untouched. The typeac value is also
' kept in strTypeAC, and pre-existing canopy rates decide whether canopyrate applies.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Aircraft"
    Private Sub ReadAircraft()
        Dim v_strComment As String = ""
        Dim v_blnIsCommented As Boolean = False
        For i As Integer = 0 To arrLines.Length - 1
            'Temp variables 
            Dim v_strLine As String

            Dim v_strFirstChar, v_strCommand As String
            Dim v_X, v_Y, v_Z As String
            Dim v_fltX, v_fltY, v_fltZ As Single
            Dim v_fltTipX, v_fltTipY, v_fltTipZ As Single

            ' The comment variable lives outside the loop, so it is cleared here to stop one
            ' line's comment from carrying over to the next line.
            v_strComment = ""
            v_strLine = arrLines(i)

            'Check Commented line
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_blnIsCommented = True
            Else
                v_blnIsCommented = False
            End If

            'Keyvar
            v_strCommand = FirstWord(v_strLine)
            v_strLine = CutFirstWord(v_strLine)

            'Value
            v_X = FirstWord(v_strLine)
            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                ' Takes everything after the "#" as the comment and empties the rest of the line,
                ' so Y and Z then read as empty; for example a remainder of "#seat height" gives
                ' the comment "seat height".
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
                v_strLine = ""
            End If

            'Position Y
            v_Y = FirstWord(v_strLine)
            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
                v_strLine = ""
            End If

            'Position Z
            v_Z = FirstWord(v_strLine)
            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
            End If

            ' Up to five further words are dropped one at a time, and each time a "#" that starts
            ' the remainder is caught, so a comment after extra values is still found; when
            ' several match, the last one found is kept.
            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
            End If

            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
            End If

            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
            End If

            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
            End If

            v_strLine = CutFirstWord(v_strLine)

            'If value is a comment
            v_strFirstChar = Mid(v_strLine, 1, 1)
            If v_strFirstChar = "#" Then
                v_strComment = Mid(v_strLine, 2, v_strLine.Length)
            End If

            ' Missing Y and Z become 0 so that CSng below does not fail on an empty string for
            ' keys that give only X.
            If v_Y = "" Then v_Y = 0
            If v_Z = "" Then v_Z = 0

            ' Lowercasing makes key matching case-insensitive, so "TypeAC" and "typeac" both reach
            ' the same case.
            v_strCommand = LCase(v_strCommand)

            v_strComment = Trim(v_strComment)

            Select Case v_strCommand
                Case "iscomplex"
                    If IsNumeric(v_X) Then
                        ' Only a value of exactly 1 ticks the box; any other number, such as 0 or
                        ' 2, clears it.
                        If CDbl(v_X) = 1 Then
                            cntAircraft.chbIsComplex.Checked = True
                        Else
                            cntAircraft.chbIsComplex.Checked = False
                        End If
                        cntAircraft.txtIsComplex.Text = v_strComment
                    End If
                    ' The line counts as handled even when the value is not numeric and nothing is
                    ' set.
                    arrCheck(i) = 1
                Case "typeac"
                    If IsNumeric(v_X) Then
                        strTypeAC(0) = v_X
                        strTypeAC(1) = v_strComment
                        cntAircraft.chbTypeAC.Checked = True
                        ' The numeric string is converted to the index, so "2" selects the third
                        ' entry of the list.
                        cntAircraft.cboTypeAC.SelectedIndex = v_X
                        cntAircraft.txtTypeAC.Text = v_strComment
                    End If
                    arrCheck(i) = 1

                Case "area2span"
                    If IsNumeric(v_X) Then
                        ' The control holds the ratio scaled by 10000; for example 0.25 is shown
                        ' as 2500.
                        cntAircraft.numArea2Span.Value = CDbl(v_X) * 10000
                    End If
                    arrCheck(i) = 1
                Case "canopymaxangle"
                    If IsNumeric(v_X) Then
                        cntAircraft.numCanopyMaxAngle.Value = CDec(v_X)
                        cntAircraft.txtCanopyMaxAngle.Text = v_strComment
                    End If
                    arrCheck(i) = 1
                Case "canopymaxspeed"
                    If IsNumeric(v_X) Then
                        cntAircraft.numCanopyMaxSpeed.Value = CDec(v_X)
                        cntAircraft.txtCanopyMaxSpeed.Text = v_strComment
                    End If

                    arrCheck(i) = 1
                Case "canopyrate"
                    If IsNumeric(v_X) Then
                        ' The shared rate fills the open and close rates only where they are still
                        ' 0, so an earlier canopyopenrate or canopycloserate is kept; a rate of
                        ' 1.5 becomes 15.
                        If cntAircraft.numCanopyOpenRate.Value = 0 Then cntAircraft.numCanopyOpenRate.Value = CDbl(v_X) * 10
                        If cntAircraft.numCanopyCloseRate.Value = 0 Then cntAircraft.numCanopyCloseRate.Value = CDbl(v_X) * 10
                        cntAircraft.txtCanopyOpenRate.Text = v_strComment
                    End If
                    arrCheck(i) = 1
                Case "canopyopenrate"
                    If IsNumeric(v_X) Then
                        ' Sets the open rate unconditionally with the same times-10 scaling, so it
                        ' overrides a value already set from canopyrate.
                        cntAircraft.numCanopyOpenRate.Value = CDbl(v_X) * 10
                        cntAircraft.txtCanopyOpenRate.Text = v_strComment
                    End If
                    arrCheck(i) = 1
                Case "canopycloserate"
                    If IsNumeric(v_X) Then
                        cntAircraft.numCanopyCloseRate.Value = CDbl(v_X) * 10
                        cntAircraft.txtCanopyCloseRate.Text = v_strComment
                    End If
                    arrCheck(i) = 1

                Case "piloteyepos"
                    If IsNumeric(v_X) Then
                        v_fltX = CSng(v_X)
                        v_fltY = CSng(v_Y)
                        v_fltZ = CSng(v_Z)
                        ' Values are shown with two decimals, so 1.5 appears as "1.50".
                        cntAircraft.lblPilotEyePosXVal.Text = Format(v_fltX, "#0.00")
                        cntAircraft.lblPilotEyePosYVal.Text = Format(v_fltY, "#0.00")
                        cntAircraft.lblPilotEyePosZVal.Text = Format(v_fltZ, "#0.00")
                        cntAircraft.txtPilotEyePos.Text = v_strComment
                    End If
                    arrCheck(i) = 1
                Case "wingtiplocation"
                    If IsNumeric(v_X) Then
                        v_fltTipX = CSng(v_X)
                        v_fltTipY = CSng(v_Y)
                        v_fltTipZ = CSng(v_Z)
                        ' A negative Y is mirrored to positive and the user is told; for example
                        ' -4.2 is shown as "4.20".
                        If v_fltTipY < 0 Then
                            v_fltTipY *= -1
                            MessageBox.Show("Wingtip location Y was on the wrong side, changed this correct side.")
                        End If
                        cntAircraft.lblWingTipLocationXVal.Text = Format(v_fltTipX, "#0.00")
                        cntAircraft.lblWingTipLocationYVal.Text = Format(v_fltTipY, "#0.00")
                        cntAircraft.lblWingTipLocationZVal.Text = Format(v_fltTipZ, "#0.00")
                        cntAircraft.txtWingTipLocation.Text = v_strComment
                    End If
                    arrCheck(i) = 1
            End Select
        Next i
    End Sub
#End Region

End Class
