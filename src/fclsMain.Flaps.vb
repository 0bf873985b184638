' Loads flap settings from the text lines in arrLines into the controls of the cntFlaps panel,
' plus one checkbox on cntNozzle. ReadFlaps splits each line into a key, a value, up to seven
' further tokens and an optional trailing comment after "#". It then matches the key without
' regard to case and pushes the value, usually scaled, into the matching control and the comment
' into its text box. Some trailing-edge keys also keep the raw value and comment in two-element
' arrays held by the form. Each line whose key is recognized is marked with 1 at the same index in
' arrCheck, so arrCheck must be filled and have at least as many elements as arrLines before the
' call.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Definitions"

#End Region

    Private Sub ReadFlaps()
        Dim strFirstChar, strLine, strParam, strVal As String
        Dim strComment As String = ""
        Dim blnIsCommented As Boolean
        strComment = ""
        Dim i As Integer
        ' Walks the loaded lines by index so the same index can flag arrCheck for the lines this
        ' method handled.
        For i = 0 To arrLines.Length - 1
            ' Reset per line so a comment from the previous line never carries over to a line
            ' without "#".
            strComment = ""
            strLine = arrLines(i)
            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                blnIsCommented = True
                'Is commented line
            Else
                blnIsCommented = False
            End If
            ' Tokens are peeled off the front one at a time: FirstWord reads the next word and
            ' CutFirstWord drops it, so strLine always holds the unread remainder.
            strParam = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strVal = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            strFirstChar = Mid(strLine, 1, 1)
            ' Before each following token the remainder is tested for a leading "#", and the text
            ' after it becomes the comment. Mid with length strLine.Length takes everything to the
            ' end. If several positions match, the last one checked wins.
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            ' The unit, min, max and default tokens are read so the remainder keeps advancing, but
            ' only strUnit1 and strUnit2 get any further handling here.
            Dim strUnit1, strUnit2, strMin1, strMin2, strMax1, strMax2, strDefault As String
            strUnit1 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            strUnit2 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            strMin1 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            strMin2 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            strMax1 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            strMax2 = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            strDefault = FirstWord(strLine)
            strLine = CutFirstWord(strLine)

            strFirstChar = Mid(strLine, 1, 1)
            If strFirstChar = "#" Then
                strComment = Mid(strLine, 2, strLine.Length)
            End If
            ' Empty units become "0" through the implicit conversion of 0 to String.
            If strUnit1 = "" Then strUnit1 = 0
            If strUnit2 = "" Then strUnit2 = 0

            ' Only the key is lowercased, and each branch lowercases its literal too, so "HASTEF",
            ' "hasTef" and "hastef" all match. Keys that match no branch leave arrCheck(i) as it
            ' was.
            strParam = LCase(strParam)
            strComment = Trim(strComment)
            If strParam = LCase("hasTEF") Then
                'has tef = 0, no tef available
                'has tef >0, 1=FT TEF, 2=JAGUAR TEF, 3=VARIABLE CAMBER LE/TE AIRFOIL
                If IsNumeric(strVal) Then
                    ' Index 0 holds the raw value text and index 1 the trimmed comment. Only the
                    ' trailing-edge keys from hasTEF to tefrate fill these arrays.
                    strhasTef(0) = strVal
                    strhasTef(1) = strComment
                    ' The numeric code is used directly as the list position, so the combo items
                    ' must stay in code order 0 to 3 as listed above. A code beyond the item count
                    ' makes SelectedIndex throw.
                    cntFlaps.cboTefType.SelectedIndex = strVal
                End If
                ' The comment text box is updated even when the value is not numeric, so a bad
                ' value still shows its comment.
                cntFlaps.txtTefType.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("tefTakeoff") Then
                'tefTakeOff factor
                If IsNumeric(strVal) Then
                    strtefTakeoff(0) = strVal
                    strtefTakeoff(1) = strComment
                    ' Multiplying converts the string to Double, and the control holds tenths as
                    ' whole units, so a value of 1.5 becomes 15. The control's Minimum and Maximum
                    ' must allow the scaled result, or setting Value throws
                    ' ArgumentOutOfRangeException.
                    cntFlaps.numTefTakeOff.Value = strVal * 10
                End If
                cntFlaps.txtTefTakeOff.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("tefmaxangle") Then
                'tefMaxAngle indegrees*10
                If IsNumeric(strVal) Then
                    strtefMaxAngle(0) = strVal
                    strtefMaxAngle(1) = strComment
                    cntFlaps.numTefMaxAngle.Value = strVal * 10
                End If
                cntFlaps.txtTefMaxAngle.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("tefNStages") Then

                'tef number of animation stages
                'should always be 7, means 0% is first position and 100% the last
                If IsNumeric(strVal) Then
                    strtefNStages(0) = strVal
                    strtefNStages(1) = strComment
                    ' Stage counts and rates go into their controls unscaled.
                    cntFlaps.numTefStages.Value = strVal
                End If
                cntFlaps.txtTefStages.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("clTEFFactor") Then
                'CL factor for tef for first stage of movement (angle/8), for each next stage it will increase linearly by this amount
                If IsNumeric(strVal) Then
                    strtefCLFactor(0) = strVal
                    strtefCLFactor(1) = strComment
                    ' Lift and drag factors are scaled by 100, so 0.25 shows as 25.
                    cntFlaps.numTefLift.Value = strVal * 100
                End If
                cntFlaps.txtTefLift.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("cdTEFFactor") Then
                'CD factor for tef for first stage of movement (angle/8), for each next stage it will increase linearly by this amount
                If IsNumeric(strVal) Then
                    strtefCDFactor(0) = strVal
                    strtefCDFactor(1) = strComment
                    cntFlaps.numTefDrag.Value = strVal * 100
                End If
                cntFlaps.txtTefDrag.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("tefrate") Then
                'rate tef
                If IsNumeric(strVal) Then
                    strtefRate(0) = strVal
                    strtefRate(1) = strComment
                    cntFlaps.numTefRate.Value = strVal
                End If
                cntFlaps.txtTefRate.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("AFMCLTEFFactor") Then
                ' The checkbox is ticked when a numeric value is present and left unchanged
                ' otherwise, so its state reflects whether the file supplied the factor.
                If IsNumeric(strVal) Then
                    cntFlaps.numTefAfmCl.Value = strVal * 100
                    cntFlaps.chbTefAfmCl.Checked = True
                End If
                cntFlaps.txtTefAfmCl.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("AFMCDTEFFactor") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numTefAfmCd.Value = strVal * 100
                    cntFlaps.chbTefAfmCd.Checked = True
                End If
                cntFlaps.txtTefAfmCd.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("AFMCMTEFFactor") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numTefAfmCm.Value = strVal * 100
                    cntFlaps.chbTefAfmCm.Checked = True
                End If
                cntFlaps.txtTefAfmCm.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("AFMRollAssymFactor") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numTefAfmRollAssym.Value = strVal * 100
                    cntFlaps.chbTefAfmRollAssym.Checked = True
                End If
                cntFlaps.txtTefAfmRollAssym.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("noTefSound") Then
                'no tef sounds?
                If IsNumeric(strVal) Then
                    ' This is a numeric comparison, so "1" and "1.0" both tick the box and any
                    ' other number clears it.
                    If strVal = 1 Then cntFlaps.chbNoTefSound.Checked = True Else cntFlaps.chbNoTefSound.Checked = False
                End If
                cntFlaps.txtNoTefSound.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("hasLEF") Then
                'has lef = 0, no lef available
                'has lef >0, 1=FT LEF, 2=JAGUAR LEF, 3=VARIABLE CAMBER LE AIRFOIL
                If IsNumeric(strVal) Then
                    ' LEF keys only set controls and keep no copy in the string arrays.
                    cntFlaps.cboLefType.SelectedIndex = strVal
                End If
                cntFlaps.txtLefType.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("LefGround") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numLefGround.Value = strVal * 10
                End If
                cntFlaps.txtLefGround.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("LefMaxAngle") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numLefMaxAngle.Value = strVal * 10
                End If
                cntFlaps.txtLefMaxAngle.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("LefMaxMach") Then
                If IsNumeric(strVal) Then
                    ' Mach values above 4 or below 0 are replaced by 1.0, which the ×100 scaling
                    ' stores as 100, and the user is warned. An in-range 0.9 becomes 90.
                    If strVal > 4 Then
                        MessageBox.Show("LEF Max Mach was larger than 4." & vbNewLine & "Value is set to Mach 1.0", "Warning", MessageBoxButtons.OK)
                        cntFlaps.numLefMaxMach.Value = 1 * 100
                    ElseIf strVal < 0 Then
                        MessageBox.Show("LEF Max Mach was smaller than 0." & vbNewLine & "Value is set to Mach 1.0", "Warning", MessageBoxButtons.OK)
                        cntFlaps.numLefMaxMach.Value = 1 * 100
                    Else
                        cntFlaps.numLefMaxMach.Value = strVal * 100
                    End If
                    ' Here the comment is set only inside the numeric check, so a non-numeric
                    ' value leaves the text box unchanged, though the line is still flagged.
                    cntFlaps.txtLefMaxMach.Text = strComment
                End If
                arrCheck(i) = 1
            ElseIf strParam = LCase("LefNStages") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numLefStages.Value = strVal
                End If
                cntFlaps.txtLefStages.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("CDLEFFactor") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numLefDrag.Value = strVal * 100
                End If
                cntFlaps.txtLefDrag.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("LefRate") Then
                'rate lef
                If IsNumeric(strVal) Then
                    cntFlaps.numLefRate.Value = strVal
                End If
                cntFlaps.txtLefRate.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("hasFlapperons") Then
                If IsNumeric(strVal) Then
                    ' This compares strings, so only exactly "1" ticks the box and "1.0" clears
                    ' it.
                    If strVal = "1" Then cntFlaps.chbFlaperons.Checked = True Else cntFlaps.chbFlaperons.Checked = False
                End If
                cntFlaps.txtFlaperons.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("FlapGearRelative") Then
                If IsNumeric(strVal) Then
                    If strVal = "1" Then cntFlaps.chbFlapGearRelative.Checked = True Else cntFlaps.chbFlapGearRelative.Checked = False
                End If
                cntFlaps.txtFlapGearRelative.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("MaxFlapVcas") Then
                If IsNumeric(strVal) Then
                    ' Airspeed limit and range pass through unscaled.
                    cntFlaps.numMaxFlapVcas.Value = strVal
                End If
                cntFlaps.txtMaxFlapVcas.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("FlapVcasRange") Then
                If IsNumeric(strVal) Then
                    cntFlaps.numFlapVcasRange.Value = strVal
                End If
                cntFlaps.txtFlapVcasRange.Text = strComment
                arrCheck(i) = 1
            ElseIf strParam = LCase("Flap2Nozzle") Then
                'bForceOpenNozzleWithBrFlap
                If IsNumeric(strVal) Then
                    ' This key belongs to the nozzle panel but is read here. It ticks
                    ' cntNozzle.chbFlap2Nozzle when the value equals 1 numerically.
                    If strVal = 1 Then cntNozzle.chbFlap2Nozzle.Checked = True Else cntNozzle.chbFlap2Nozzle.Checked = False
                End If
                cntNozzle.txtFlap2Nozzle.Text = strComment
                arrCheck(i) = 1
            End If
        Next
    End Sub


End Class
