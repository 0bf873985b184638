' Reads landing-gear settings from the loaded lines into the gear controls. Each entry of arrLines
' is split into a key, a value, up to seven further words and an optional '#' comment. A Select
' Case on the lowercased key picks which cntGear control receives the value, scaled to that
' control's units, and which text box receives the comment. Every key it recognises sets arrCheck
' at the same index to 1, so arrCheck must be at least as long as arrLines. Lines whose key
' matches no case, including lines that begin with '#', change nothing.
Imports F4Utils

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only assigns to controls named by keys present in the lines and never resets the others, so
    ''' a control whose key is absent keeps whatever value it held before the call.
    ''' </summary>
    Private Sub ReadGear()
        Dim strFirstchar As String
        Dim strComment As String = ""
        Dim blnComment As Boolean = False

        For I = 0 To arrLines.Length - 1
            ' Reset per line so a comment read on an earlier line is not shown beside a key that
            ' has none.
            strComment = ""

            Dim strLine As String = arrLines(I)

            strFirstchar = Mid(strLine, 1, 1)
            If strFirstchar = "#" Then blnComment = True Else blnComment = False

            Dim strKey As String
            ' The key is the first word and the value the second; each CutFirstWord call drops the
            ' word just read, so strLine always holds the unread rest of the line.
            strKey = FirstWord(strLine)
            Dim strValue As String
            Dim strArg1, strArg2, strArg3, strArg4, strArg5, strArg6, strArg7 As String
            strLine = CutFirstWord(strLine)
            strValue = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strArg1 = FirstWord(strLine)
            ' The '#' test looks at the segment before it is cut, that is, the text strArg1 was
            ' taken from. If that segment is '#soft touch', the comment becomes 'soft touch'.
            strFirstchar = Mid(strLine, 1, 1)
            ' Mid with a length past the end returns the rest of the string, so strLine.Length only
            ' needs to be large enough.
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            strLine = CutFirstWord(strLine)
            strArg2 = FirstWord(strLine)
            strFirstchar = Mid(strLine, 1, 1)
            ' Each later test overwrites strComment when its segment also starts with '#', so the
            ' last such segment among those checked wins.
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            strLine = CutFirstWord(strLine)
            strArg3 = FirstWord(strLine)
            strFirstchar = Mid(strLine, 1, 1)
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            strLine = CutFirstWord(strLine)
            strArg4 = FirstWord(strLine)
            strFirstchar = Mid(strLine, 1, 1)
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            strLine = CutFirstWord(strLine)
            strArg5 = FirstWord(strLine)
            strFirstchar = Mid(strLine, 1, 1)
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            strLine = CutFirstWord(strLine)
            strArg6 = FirstWord(strLine)
            strFirstchar = Mid(strLine, 1, 1)
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            strLine = CutFirstWord(strLine)
            strArg7 = FirstWord(strLine)
            strFirstchar = Mid(strLine, 1, 1)
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            strLine = CutFirstWord(strLine)
            strFirstchar = Mid(strLine, 1, 1)
            ' This is the last position tested, the segment after the seventh argument. A comment
            ' that starts any later in the line is not captured.
            If strFirstchar = "#" Then strComment = Mid(strLine, 2, strLine.Length)

            ' Empty first and second arguments become the string "0" through implicit conversion
            ' of the integer 0.
            If strArg1 = "" Then strArg1 = 0
            If strArg2 = "" Then strArg2 = 0

            ' Lowercasing makes key matching case-insensitive, so "SinkRate" and "SINKRATE" both
            ' reach the "sinkrate" case.
            strKey = LCase(strKey)
            ' Trimmed once here, so the spaces left after the '#' never reach the text boxes.
            strComment = Trim(strComment)

            Select Case strKey
                Case "cdldgfactor"
                    ' A non-numeric value leaves both the control and its comment box unchanged,
                    ' yet arrCheck is still set below, so a recognised key with a bad value still
                    ' counts as recognised.
                    If IsNumeric(strValue) Then
                        ' The trackbar holds the factor in integer steps of 1/10000: "0.025"
                        ' becomes 250, and the label divides it back to show "0.025". A TrackBar
                        ' throws ArgumentOutOfRangeException when Value is outside its Minimum and
                        ' Maximum.
                        cntGear.trbGearDrag.Value = CDbl(strValue) * 10000
                        cntGear.lblLgDragVal.Text = Format(cntGear.trbGearDrag.Value / 10000, "#0.000")
                        cntGear.txtLgDrag.Text = strComment
                    End If
                    ' Marks this line index as recognised. It is set for every matching case
                    ' whether or not the value was numeric.
                    arrCheck(I) = 1
                Case "sinkrate"
                    If IsNumeric(strValue) Then
                        ' Assigned unscaled; the string converts late-bound to the Decimal that
                        ' NumericUpDown.Value takes, and a value outside the control's Minimum and
                        ' Maximum raises ArgumentOutOfRangeException.
                        cntGear.numSinkRate.Value = strValue
                        cntGear.txtSinkRate.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "mlgwowpercentage"
                    If IsNumeric(strValue) Then
                        ' The file holds a fraction and the control a percentage, so "0.85"
                        ' becomes 85. The nose-gear entry below uses the same scaling.
                        cntGear.numMLGWOWPercentage.Value = strValue * 100
                        cntGear.txtMLGWOWPercentage.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "nlgwowpercentage"
                    If IsNumeric(strValue) Then
                        cntGear.numNLGWOWPercentage.Value = strValue * 100
                        cntGear.txtNLGWOWPercentage.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "nwsrateup"
                    If IsNumeric(strValue) Then
                        ' Nosewheel steering rates are scaled by 10, so "2.5" becomes 25; the
                        ' rate-down entry is handled the same way.
                        cntGear.numNWSRateUp.Value = strValue * 10
                        cntGear.txtNWSRateUp.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "nwsratedown"
                    If IsNumeric(strValue) Then
                        cntGear.numNWSRateDown.Value = strValue * 10
                        cntGear.txtNWSRateDown.Text = strComment
                    End If
                    arrCheck(I) = 1

                    '' ANIM GEAR
                Case "animwheelradius1"
                    If IsNumeric(strValue) Then
                        ' Each of the eight wheel radii is scaled by 100, so "0.35" becomes 35.
                        cntGear.numAnimWheelRadius1.Value = strValue * 100
                        cntGear.txtAnimWheelRadius1.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animwheelradius2"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimWheelRadius2.Value = strValue * 100
                        cntGear.txtAnimWheelRadius2.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animwheelradius3"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimWheelRadius3.Value = strValue * 100
                        cntGear.txtAnimWheelRadius3.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animwheelradius4"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimWheelRadius4.Value = strValue * 100
                        cntGear.txtAnimWheelRadius4.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animwheelradius5"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimWheelRadius5.Value = strValue * 100
                        cntGear.txtAnimWheelRadius5.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animwheelradius6"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimWheelRadius6.Value = strValue * 100
                        cntGear.txtAnimWheelRadius6.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animwheelradius7"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimWheelRadius7.Value = strValue * 100
                        cntGear.txtAnimWheelRadius7.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animwheelradius8"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimWheelRadius8.Value = strValue * 100
                        cntGear.txtAnimWheelRadius8.Text = strComment
                    End If
                    arrCheck(I) = 1


                    '' GEAR LIMB ANIM IN FLIGHT
                Case "animgearmaxcomp1"
                    If IsNumeric(strValue) Then
                        ' The compression and extension limits for all eight gear entries are
                        ' scaled by 100 as well, so "0.2" becomes 20.
                        cntGear.numAnimGearMaxComp1.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp1.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxcomp2"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxComp2.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp2.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxcomp3"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxComp3.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp3.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxcomp4"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxComp4.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp4.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxcomp5"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxComp5.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp5.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxcomp6"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxComp6.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp6.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxcomp7"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxComp7.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp7.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxcomp8"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxComp8.Value = strValue * 100
                        cntGear.txtAnimGearMaxComp8.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext1"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt1.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt1.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext2"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt2.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt2.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext3"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt3.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt3.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext4"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt4.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt4.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext5"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt5.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt5.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext6"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt6.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt6.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext7"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt7.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt7.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearmaxext8"
                    If IsNumeric(strValue) Then
                        cntGear.numAnimGearMaxExt8.Value = strValue * 100
                        cntGear.txtAnimGearMaxExt8.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "animgearinverted"
                    If IsNumeric(strValue) Then
                        ' Only a numeric value equal to 1 checks the box: "1" and "1.0" check it,
                        ' while "0" or "2" clear it.
                        If CDbl(strValue) = 1 Then cntGear.chbAnimGearInverted.Checked = True Else cntGear.chbAnimGearInverted.Checked = False
                        cntGear.txtAnimGearInverted.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "catapultdist"
                    If IsNumeric(strValue) Then
                        ' The carrier box is only ever set to checked in this method, never
                        ' cleared. A numeric catapultdist or compressionperc line therefore leaves
                        ' it on for the rest of the read.
                        cntGear.chbCarrierBased.Checked = True
                        ' Catapult distance goes in unscaled, as does the compression percentage
                        ' below.
                        cntGear.numCATAPULTDist.Value = strValue
                        cntGear.txtCATAPULTDist.Text = strComment
                    End If
                    arrCheck(I) = 1
                Case "compressionperc"
                    If IsNumeric(strValue) Then
                        cntGear.chbCarrierBased.Checked = True
                        cntGear.numCOMPRESSIONPerc.Value = strValue
                        cntGear.txtCOMPRESSIONPerc.Text = strComment
                    End If
                    arrCheck(I) = 1
            End Select

        Next

    End Sub

End Class
