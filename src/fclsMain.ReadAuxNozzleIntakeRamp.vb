' Reads the keyword lines held in arrLines and copies nozzle, VTOL and intake-ramp settings onto
' the cntNozzle control, writing each value (often scaled) and any "#" comment text into paired
' controls. Both methods scan every line, match the lowercased first word against their own
' keywords, and put a 1 in arrCheck at the same index for lines they handle, so arrCheck must hold
' at least as many entries as arrLines and both arrays must be filled before either method runs.
' When a keyword appears on several lines, the last one wins because each match overwrites the
' controls. ReadIntakeRamp also parses three 2-D ramp tables into arrays on cntNozzle, then calls
' its Fill methods once all lines are read.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Nozzle"
#End Region

    ''' <summary>
    ''' Peels up to nine words off each line: the keyword, the value, then seven more that only
    ''' serve to find where a "#" comment starts. Lines whose keyword is not listed below are
    ''' skipped and stay unmarked in arrCheck.
    ''' </summary>
    Private Sub ReadAuxNozzle()
        Dim ComNozzle As Boolean, strCom As String
        Dim tmpStr, strLength, strComment, strFirstChar As String
        Dim lngRow As Integer '*line read
        Dim strValue, strValue2, strValue3, strValue4 As String, strValue5, strValue6, strValue7 As String

        tmpStr = ""
        strComment = ""
        ComNozzle = False
        ' The loop index doubles as the arrCheck index, which ties each mark to the line it came
        ' from.
        For lngRow = 0 To arrLines.Length - 1
            strComment = ""
            tmpStr = arrLines(lngRow)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then ComNozzle = True Else ComNozzle = False
            '* Read first word.
            strCom = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strValue = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            ' Whenever the rest of the line starts with "#", the text after it becomes the
            ' comment. Each later check can overwrite strComment, so the last such point wins.
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)
            strLength = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)
            strValue2 = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)
            strValue3 = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)
            strValue4 = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)
            strValue5 = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)
            strValue6 = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)
            strValue7 = FirstWord(tmpStr) : tmpStr = CutFirstWord(tmpStr)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then strComment = Mid(tmpStr, 2, tmpStr.Length)

            If strLength = "" Then strLength = 0
            If strValue2 = "" Then strValue2 = 0

            ' Lowercasing makes the keyword match case-insensitive, so "NozzleMil" hits
            ' "nozzlemil"; trimming turns a comment remainder like " idle" (from "# idle") into
            ' "idle".
            strCom = LCase(strCom)
            strComment = Trim(strComment)
            Select Case strCom
                '* ComplexNozzle
                Case "complexnozzle"
                    ' A non-numeric value leaves the controls as they were, but the line is still
                    ' marked handled below; the same holds for every case in this procedure.
                    If IsNumeric(strValue) Then
                        ' This is a numeric compare, so "1", "1.0" and "01" all check the box.
                        ' isvtol compares the same way.
                        If CDbl(strValue) = 1 Then
                            cntNozzle.chbComplexnozzle.Checked = True
                        Else
                            cntNozzle.chbComplexnozzle.Checked = False
                        End If
                        cntNozzle.txtComplexnozzle.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                    ' Nozzle
                Case "nozzlemil"
                    If IsNumeric(strValue) Then
                        ' The control holds the file value times 100, e.g. 0.85 is shown as 85.
                        cntNozzle.numNozzleMil.Value = CDbl(strValue) * 100
                        cntNozzle.txtNozzleMil.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animexhnozidle"
                    If IsNumeric(strValue) Then
                        ' The animation values are stored times 10, e.g. 0.5 becomes 5; the other
                        ' animexhnoz lines below scale the same way.
                        cntNozzle.numAnimExhNozIdle.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimExhNozIdle.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animexhnozmil"
                    If IsNumeric(strValue) Then
                        cntNozzle.numAnimExhNozMil.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimExhNozMil.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animexhnozmax"
                    If IsNumeric(strValue) Then
                        cntNozzle.numAnimExhNozMax.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimExhNozMax.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animexhnozab"
                    If IsNumeric(strValue) Then
                        cntNozzle.numAnimExhNozAB.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimExhNozAB.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animexhnozabmax"
                    If IsNumeric(strValue) Then
                        cntNozzle.numAnimExhNozABMax.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimExhNozABMax.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animexhnozrate"
                    If IsNumeric(strValue) Then
                        cntNozzle.numAnimExhNozRate.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimExhNozRate.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                ' VTOL
                Case "isvtol"
                    If IsNumeric(strValue) Then
                        If CDbl(strValue) = 1 Then
                            cntNozzle.chbIsVtol.Checked = True
                        Else
                            cntNozzle.chbIsVtol.Checked = False
                        End If
                        cntNozzle.txtIsVtol.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "afmvtolmaxexhaustangle"
                    If IsNumeric(strValue) Then
                        ' Unlike its neighbours this value is assigned without scaling, so 30 in
                        ' the file stays 30 on the control.
                        cntNozzle.numAFMVtolmaxExhaustangle.Value = strValue
                        cntNozzle.txtAFMVtolmaxExhaustangle.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "afmvtolexhaustrate"
                    If IsNumeric(strValue) Then
                        ' Scaled by 10 like the exhaust animation rates, e.g. 1.2 becomes 12.
                        cntNozzle.numAFMVtolExhaustrate.Value = CDbl(strValue) * 10
                        cntNozzle.txtAFMVtolExhaustrate.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
            End Select
        Next lngRow
    End Sub

    ''' <summary>
    ''' Reads three intake-ramp tables and their rates in one pass over arrLines. A table line packs
    ''' an AoA count and list, a Mach count and list, and one row of values per AoA breakpoint, with
    ''' commas between the segments; each parsed table replaces the arrays and breakpoint counts on
    ''' cntNozzle before the Fill calls at the end.
    ''' </summary>
    Private Sub ReadIntakeRamp()
        Dim ComIntakeRamp As Boolean, strAoaList, strRow As String
        Dim tmpStr, strCom, strComment, strMachList, strFirstChar As String
        Dim lngRow As Integer '*line read
        Dim lngAoa As Integer
        Dim lngBRead As Integer '*character read
        Dim lngBreakpoint As Integer '*breakpoint number read
        Dim strValue As String

        tmpStr = ""
        strComment = ""
        ComIntakeRamp = False
        For lngRow = 0 To arrLines.Length - 1
            ' Reset per line so a comment from an earlier line is never carried onto one without
            ' "#".
            strComment = ""
            tmpStr = arrLines(lngRow)
            strFirstChar = Mid(tmpStr, 1, 1)
            If strFirstChar = "#" Then ComIntakeRamp = True Else ComIntakeRamp = False
            '* Read first word.
            strCom = FirstWord(tmpStr) : strCom = LCase(strCom) : tmpStr = CutFirstWord(tmpStr)
            ' Commas are stripped only from this copy so a count written as "3," still passes
            ' IsNumeric; tmpStr keeps the original text, which the table parsing relies on.
            strValue = FirstWord(tmpStr) : strValue = Replace(strValue, ",", "")
            '* Get any possible comment
            lngBRead = tmpStr.IndexOf("#")
            If lngBRead > 1 Then strComment = Trim(Mid(tmpStr, lngBRead, tmpStr.Length)) : strComment = Trim(Replace(strComment, "#", ""))
            '* Parse as a function of the inputs
            Select Case strCom
                ' Example line: "animintakeramp1table 2 0 10, 3 0.5 1 2, 0.1 0.2 0.3, 0.4 0.5 0.6"
                ' gives AoA breakpoints 0 and 10, Mach breakpoints 0.5, 1 and 2, and a 2 by 3
                ' table whose first row is 0.1 0.2 0.3.
                Case "animintakeramp1table"
                    If IsNumeric(strValue) Then
                        cntNozzle.numIntake1AoaBreakpoints.Value = strValue
                        ' Resizing to the new count and clearing it means no breakpoint from an
                        ' earlier table line survives when this one is shorter.
                        Array.Resize(cntNozzle.Intake1AoaBreakPoints, CInt(cntNozzle.numIntake1AoaBreakpoints.Value))
                        Array.Clear(cntNozzle.Intake1AoaBreakPoints, 0, CInt(cntNozzle.numIntake1AoaBreakpoints.Value))
                        ' Appending a comma terminates the last table row like the others, so the
                        ' row loop below can always cut at FirstComma.
                        tmpStr += ","
                        ' Drops the AoA count word, leaving the AoA list at the front.
                        tmpStr = CutFirstWord(tmpStr)
                        ' FirstComma is used as a one-based position: text before it is the AoA
                        ' list, text after it (trimmed) starts with the Mach count.
                        lngBRead = FirstComma(tmpStr)
                        strAoaList = Mid(tmpStr, 1, lngBRead - 1)
                        tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                        ' Exactly as many words are read as the count says; in the example the
                        ' list "0 10" fills two entries.
                        For lngBreakpoint = 0 To cntNozzle.numIntake1AoaBreakpoints.Value - 1
                            cntNozzle.Intake1AoaBreakPoints(lngBreakpoint) = FirstWord(strAoaList)
                            strAoaList = CutFirstWord(strAoaList)
                        Next lngBreakpoint
                        ' The second segment begins with its own count, e.g. 3 in the example,
                        ' followed by that many Mach breakpoints up to the next comma.
                        cntNozzle.numIntake1MachBreakpoints.Value = FirstWord(tmpStr)
                        Array.Resize(cntNozzle.Intake1MachBreakPoints, CInt(cntNozzle.numIntake1MachBreakpoints.Value))
                        Array.Clear(cntNozzle.Intake1MachBreakPoints, 0, CInt(cntNozzle.numIntake1MachBreakpoints.Value))
                        tmpStr = CutFirstWord(tmpStr)
                        lngBRead = FirstComma(tmpStr)
                        strMachList = Mid(tmpStr, 1, lngBRead - 1)
                        tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                        For lngBreakpoint = 0 To cntNozzle.numIntake1MachBreakpoints.Value - 1
                            cntNozzle.Intake1MachBreakPoints(lngBreakpoint) = FirstWord(strMachList)
                            strMachList = CutFirstWord(strMachList)
                        Next lngBreakpoint
                        ' ReDim takes upper bounds, so counts 2 and 3 create a 3 by 4 array; only
                        ' indices 0 to 1 and 0 to 2 are filled, and the extra row and column stay
                        ' untouched.
                        ReDim cntNozzle.Intake1(cntNozzle.numIntake1AoaBreakpoints.Value, cntNozzle.numIntake1MachBreakpoints.Value)
                        For lngAoa = 0 To cntNozzle.numIntake1AoaBreakpoints.Value - 1
                            ' Each AoA row is one comma-terminated segment holding one value per
                            ' Mach breakpoint, consumed in order from the front of tmpStr.
                            lngBRead = FirstComma(tmpStr)
                            strRow = Mid(tmpStr, 1, lngBRead - 1)
                            tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                            For lngBreakpoint = 0 To cntNozzle.numIntake1MachBreakpoints.Value - 1
                                cntNozzle.Intake1(lngAoa, lngBreakpoint) = FirstWord(strRow)
                                strRow = CutFirstWord(strRow)
                            Next lngBreakpoint
                        Next lngAoa
                        ' Loading a table switches the moving-intake option on. This line is
                        ' marked in arrCheck only when the count was numeric, unlike the rate
                        ' keywords, which are marked either way.
                        cntNozzle.chbUseMovingIntake1.Checked = True
                        cntNozzle.txtIntake1.Text = strComment
                        arrCheck(lngRow) = 1
                    End If
                ' Same parsing as the first ramp table, writing to the Intake2 arrays and
                ' controls.
                Case "animintakeramp2table"
                    If IsNumeric(strValue) Then
                        cntNozzle.numIntake2AoaBreakpoints.Value = strValue
                        Array.Resize(cntNozzle.Intake2AoaBreakPoints, CInt(cntNozzle.numIntake2AoaBreakpoints.Value))
                        Array.Clear(cntNozzle.Intake2AoaBreakPoints, 0, CInt(cntNozzle.numIntake2AoaBreakpoints.Value))
                        tmpStr += ","
                        tmpStr = CutFirstWord(tmpStr)
                        lngBRead = FirstComma(tmpStr)
                        strAoaList = Mid(tmpStr, 1, lngBRead - 1)
                        tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                        For lngBreakpoint = 0 To cntNozzle.numIntake2AoaBreakpoints.Value - 1
                            cntNozzle.Intake2AoaBreakPoints(lngBreakpoint) = FirstWord(strAoaList)
                            strAoaList = CutFirstWord(strAoaList)
                        Next lngBreakpoint
                        cntNozzle.numIntake2MachBreakpoints.Value = FirstWord(tmpStr)
                        Array.Resize(cntNozzle.Intake2MachBreakPoints, CInt(cntNozzle.numIntake2MachBreakpoints.Value))
                        Array.Clear(cntNozzle.Intake2MachBreakPoints, 0, CInt(cntNozzle.numIntake2MachBreakpoints.Value))
                        tmpStr = CutFirstWord(tmpStr)
                        lngBRead = FirstComma(tmpStr)
                        strMachList = Mid(tmpStr, 1, lngBRead - 1)
                        tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                        For lngBreakpoint = 0 To cntNozzle.numIntake2MachBreakpoints.Value - 1
                            cntNozzle.Intake2MachBreakPoints(lngBreakpoint) = FirstWord(strMachList)
                            strMachList = CutFirstWord(strMachList)
                        Next lngBreakpoint
                        ReDim cntNozzle.Intake2(cntNozzle.numIntake2AoaBreakpoints.Value, cntNozzle.numIntake2MachBreakpoints.Value)
                        For lngAoa = 0 To cntNozzle.numIntake2AoaBreakpoints.Value - 1
                            lngBRead = FirstComma(tmpStr)
                            strRow = Mid(tmpStr, 1, lngBRead - 1)
                            tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                            For lngBreakpoint = 0 To cntNozzle.numIntake2MachBreakpoints.Value - 1
                                cntNozzle.Intake2(lngAoa, lngBreakpoint) = FirstWord(strRow)
                                strRow = CutFirstWord(strRow)
                            Next lngBreakpoint
                        Next lngAoa
                        cntNozzle.chbUseMovingIntake2.Checked = True
                        cntNozzle.txtIntake2.Text = strComment
                        arrCheck(lngRow) = 1
                    End If
                ' Same parsing as the first ramp table, writing to the Intake3 arrays and
                ' controls.
                Case "animintakeramp3table"
                    If IsNumeric(strValue) Then
                        cntNozzle.numIntake3AoaBreakpoints.Value = strValue
                        Array.Resize(cntNozzle.Intake3AoaBreakPoints, CInt(cntNozzle.numIntake3AoaBreakpoints.Value))
                        Array.Clear(cntNozzle.Intake3AoaBreakPoints, 0, CInt(cntNozzle.numIntake3AoaBreakpoints.Value))
                        tmpStr += ","
                        tmpStr = CutFirstWord(tmpStr)
                        lngBRead = FirstComma(tmpStr)
                        strAoaList = Mid(tmpStr, 1, lngBRead - 1)
                        tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                        For lngBreakpoint = 0 To cntNozzle.numIntake3AoaBreakpoints.Value - 1
                            cntNozzle.Intake3AoaBreakPoints(lngBreakpoint) = FirstWord(strAoaList)
                            strAoaList = CutFirstWord(strAoaList)
                        Next lngBreakpoint
                        cntNozzle.numIntake3MachBreakpoints.Value = FirstWord(tmpStr)
                        Array.Resize(cntNozzle.Intake3MachBreakPoints, CInt(cntNozzle.numIntake3MachBreakpoints.Value))
                        Array.Clear(cntNozzle.Intake3MachBreakPoints, 0, CInt(cntNozzle.numIntake3MachBreakpoints.Value))
                        tmpStr = CutFirstWord(tmpStr)
                        lngBRead = FirstComma(tmpStr)
                        strMachList = Mid(tmpStr, 1, lngBRead - 1)
                        tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                        For lngBreakpoint = 0 To cntNozzle.numIntake3MachBreakpoints.Value - 1
                            cntNozzle.Intake3MachBreakPoints(lngBreakpoint) = FirstWord(strMachList)
                            strMachList = CutFirstWord(strMachList)
                        Next lngBreakpoint
                        ReDim cntNozzle.Intake3(cntNozzle.numIntake3AoaBreakpoints.Value, cntNozzle.numIntake3MachBreakpoints.Value)
                        For lngAoa = 0 To cntNozzle.numIntake3AoaBreakpoints.Value - 1
                            lngBRead = FirstComma(tmpStr)
                            strRow = Mid(tmpStr, 1, lngBRead - 1)
                            tmpStr = Trim(Mid(tmpStr, lngBRead + 1, tmpStr.Length))
                            For lngBreakpoint = 0 To cntNozzle.numIntake3MachBreakpoints.Value - 1
                                cntNozzle.Intake3(lngAoa, lngBreakpoint) = FirstWord(strRow)
                                strRow = CutFirstWord(strRow)
                            Next lngBreakpoint
                        Next lngAoa
                        cntNozzle.chbUseMovingIntake3.Checked = True
                        cntNozzle.txtIntake3.Text = strComment
                        arrCheck(lngRow) = 1
                    End If
                Case "animintakeramp1rate"
                    If IsNumeric(strValue) Then
                        ' Ramp rates are stored times 10, e.g. 0.25 becomes 2.5; the other two
                        ' ramp rates scale the same way.
                        cntNozzle.numAnimIntakeRamp1Rate.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimIntakeRamp1Rate.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animintakeramp2rate"
                    If IsNumeric(strValue) Then
                        cntNozzle.numAnimIntakeRamp2Rate.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimIntakeRamp2Rate.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
                Case "animintakeramp3rate"
                    If IsNumeric(strValue) Then
                        cntNozzle.numAnimIntakeRamp3Rate.Value = CDbl(strValue) * 10
                        cntNozzle.txtAnimIntakeRamp3Rate.Text = strComment
                    End If
                    arrCheck(lngRow) = 1
            End Select
        Next lngRow
        ' These run once after every line is read, for all three ramps, so they see the arrays as
        ' left by the last table line of each kind, or unchanged when no such line exists.
        cntNozzle.FillIntake1Aoa()
        cntNozzle.FillIntake1Mach()
        cntNozzle.FillIntake1()
        cntNozzle.FillIntake2Aoa()
        cntNozzle.FillIntake2Mach()
        cntNozzle.FillIntake2()
        cntNozzle.FillIntake3Aoa()
        cntNozzle.FillIntake3Mach()
        cntNozzle.FillIntake3()
    End Sub
End Class
