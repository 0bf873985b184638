' Parses engine chart tables from the loaded text lines in arrLines, starting at a given line
' index, and stores them in form-level arrays. It also notes the first and last line index of each
' table in the idx arrays. ReadFuelFlow reads three fuel-flow grids sized by the existing
' ThrustAlt and ThrustMach arrays, so those must be loaded first. ReadIdleThr and ReadMilRpm each
' read their own Mach and altitude breakpoint lists, show them in grids, then read the table those
' lists size. Every reader moves through lines with NextLine and splits values with FirstWord and
' CutFirstWord, so a row may wrap over several lines.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    'Idle Thr

    'Mil Thr

    Private Function ReadFuelFlow(ByVal Current As Integer) As Boolean
        ' Looks for a line containing "fuel" among the ten lines after Current, then reads three
        ' consecutive tables, each with one row per ThrustAlt entry and one column per ThrustMach
        ' entry. The header line goes to idxFF1(0), and each table's last line becomes both its
        ' end and the next table's start.
        Dim Found As Boolean
        Dim f As Integer, ln As String
        Dim StartLine As Integer = Current
        Dim k As Integer, a As Integer, t As Integer

        Found = False
        ' Only lines StartLine+1 through StartLine+10 are checked, so the start line itself is
        ' skipped; the match ignores case because the line is lowercased first.
        For k = 1 To 10
            Current = StartLine + k
            ln = arrLines(Current)
            ln = LCase(ln)
            If InStr(ln, "fuel") <> 0 Then
                Found = True
                Exit For
            End If
        Next
        If Found = True Then
            idxFF1(0) = Current
            ' ReDim discards any previous contents; bounds of 0 To Length leave one spare row and
            ' column beyond the cells the loops fill.
            ReDim FuelFlow1(0 To ThrustAlt.Length, 0 To ThrustMach.Length)
            For a = 0 To ThrustAlt.Length - 1
                ' NextLine is given the line after the current one, so each row starts on the line
                ' it returns rather than on the header or the previous row.
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ' Tabs become spaces so FirstWord and CutFirstWord see a single kind of separator.
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
                ' f counts the values stored so far in this row and is where reading resumes after
                ' a wrap. With 7 Mach columns and a line of 4 values, the For stops when the line
                ' runs out with f = 4; the next line fills columns 4 to 6 and f reaches 7, which
                ' ends the row.
                f = 0
                Do
                    For t = f To ThrustMach.Length - 1
                        f = f + 1
                        FuelFlow1(a, t) = FirstWord(ln)
                        ln = CutFirstWord(ln)
                        If ln.Length < 1 Then Exit For
                    Next
                    ' Extra values left on a line once the row is full are ignored, because the
                    ' For stops at the last column.
                    If f >= ThrustMach.Length Then Exit Do
                    Current = NextLine(Current + 1)
                    ln = arrLines(Current)
                    ln = Replace(ln, vbTab, " ")
                    ln = Trim(ln)
                Loop
            Next
            ' The end line of table 1 doubles as the start of table 2; table 2 has no header
            ' search and begins at the next line NextLine returns.
            idxFF1(1) = Current   'fine grafico
            idxFF2(0) = Current
            ReDim FuelFlow2(0 To ThrustAlt.Length, 0 To ThrustMach.Length)
            For a = 0 To ThrustAlt.Length - 1
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
                f = 0
                Do
                    For t = f To ThrustMach.Length - 1
                        f = f + 1
                        FuelFlow2(a, t) = FirstWord(ln)
                        ln = CutFirstWord(ln)
                        If ln.Length < 1 Then Exit For
                    Next
                    If f >= ThrustMach.Length Then Exit Do
                    Current = NextLine(Current + 1)
                    ln = arrLines(Current)
                    ln = Replace(ln, vbTab, " ")
                    ln = Trim(ln)
                Loop
            Next
            idxFF2(1) = Current   'fine grafico
            ' Table 3 follows table 2 directly in the same way.
            idxFF3(0) = Current
            ReDim FuelFlow3(0 To ThrustAlt.Length, 0 To ThrustMach.Length)
            For a = 0 To ThrustAlt.Length - 1
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
                f = 0
                Do
                    For t = f To ThrustMach.Length - 1
                        f = f + 1
                        FuelFlow3(a, t) = FirstWord(ln)
                        ln = CutFirstWord(ln)
                        If ln.Length < 1 Then Exit For
                    Next
                    If f >= ThrustMach.Length Then Exit Do
                    Current = NextLine(Current + 1)
                    ln = arrLines(Current)
                    ln = Replace(ln, vbTab, " ")
                    ln = Trim(ln)
                Loop
            Next
            idxFF3(1) = Current   'fine grafico

        Else
            ' When the header is missing nothing is changed: the arrays and idxFF indices keep
            ' their previous values.
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Finds the "idlethrottle chart" header within ten lines after Current. It then reads a Mach
    ''' count and list, an altitude count and list, and an IdleThr table with one row per altitude
    ''' and one column per Mach value.
    ''' </summary>
    Private Function ReadIdleThr(ByVal Current As Integer) As Boolean
        Dim StartLine As Integer = Current
        Dim Found As Boolean = False
        Dim i As Integer, ln As String
        Dim k As Integer, a As Integer, t As Integer

        For k = 1 To 10
            Current = StartLine + k
            ln = arrLines(Current)
            ln = LCase(ln)
            If InStr(ln, "idlethrottle chart") <> 0 Then
                Found = True
                Exit For
            End If
        Next
        If Found = True Then
            'read first nr of Mach values
            'read table
            Current = NextLine(Current + 1)   'skip to next uncommented line
            ' The recorded start is the Mach count line, not the header line found by the search.
            idxIdleThr(0) = Current    'timesaver
            IdleThrNrMach = GetValueFromLine(arrLines(Current))
            ' A count of N gives indices 0 to N-1, and Preserve keeps earlier values within that
            ' range. A count of 0 leaves an empty array, so the reading loop stores nothing and
            ' exits at once.
            ReDim Preserve IdleThrMach(0 To IdleThrNrMach - 1)
            Current = NextLine(Current + 1)
            ln = arrLines(Current)
            ln = Replace(ln, vbTab, " ")
            ln = Trim(ln)
            i = 0
            Do
                ' Uses the same wrapping scheme as the fuel tables: i counts breakpoints read and
                ' resumes on the next line when a line runs out.
                For a = i To IdleThrMach.Length - 1
                    i = i + 1
                    IdleThrMach(a) = FirstWord(ln)
                    ln = CutFirstWord(ln)
                    If ln.Length < 1 Then Exit For
                Next
                If i >= IdleThrMach.Length Then Exit Do
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
            Loop

            'populate dgv
            dgvIdleThrMachBreakpoints.Rows.Clear()
            ' The grid is cleared, then each row shows a 1-based position next to its breakpoint
            ' value.
            For a = 0 To IdleThrMach.Length - 1
                dgvIdleThrMachBreakpoints.Rows.Add(a + 1, IdleThrMach(a))
            Next

            Current = NextLine(Current + 1)   'skip to next uncommented line
            ' The altitude count line is the first one NextLine finds after the last line of the
            ' Mach list.
            IdleThrNrAlt = GetValueFromLine(arrLines(Current))
            ReDim Preserve IdleThrAlt(0 To IdleThrNrAlt - 1)
            Current = NextLine(Current + 1)
            ln = arrLines(Current)
            ln = Replace(ln, vbTab, " ")
            ln = Trim(ln)
            i = 0
            Do
                For a = i To IdleThrAlt.Length - 1
                    i = i + 1
                    IdleThrAlt(a) = FirstWord(ln)
                    ln = CutFirstWord(ln)
                    If ln.Length < 1 Then Exit For
                Next
                If i >= IdleThrAlt.Length Then Exit Do
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
            Loop

            'populate dgv
            dgvIdleThrAltBreakpoints.Rows.Clear()
            For a = 0 To IdleThrAlt.Length - 1
                dgvIdleThrAltBreakpoints.Rows.Add(a + 1, IdleThrAlt(a))
            Next

            ' Sized from the lengths just read, with one spare row and column, so the table can
            ' only be read after both breakpoint lists.
            ReDim IdleThr(0 To IdleThrAlt.Length, 0 To IdleThrMach.Length)
            For a = 0 To IdleThrAlt.Length - 1
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
                i = 0
                Do
                    For t = i To IdleThrMach.Length - 1
                        i = i + 1
                        IdleThr(a, t) = FirstWord(ln)
                        ln = CutFirstWord(ln)
                        If ln.Length < 1 Then Exit For
                    Next
                    If i >= IdleThrMach.Length Then Exit Do
                    Current = NextLine(Current + 1)
                    ln = arrLines(Current)
                    ln = Replace(ln, vbTab, " ")
                    ln = Trim(ln)
                Loop
            Next
            ' Marks the last line of the table as the end of the chart section.
            idxIdleThr(1) = Current    'timesaver
        Else
            ' Setting both ends to StartLine records a zero-length section at the search start
            ' when the header is absent; the breakpoint arrays and grids keep their previous
            ' contents.
            idxIdleThr(0) = StartLine    'timesaver
            idxIdleThr(1) = StartLine    'timesaver
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Follows the same layout and steps as ReadIdleThr, but looks for "milrpm chart" and fills the
    ''' MilThr arrays, the Mil grids and idxMilRpm.
    ''' </summary>
    Private Function ReadMilRpm(ByVal Current As Integer) As Boolean
        Dim StartLine As Integer = Current
        Dim Found As Boolean = False
        Dim i As Integer, ln As String
        Dim k As Integer, a As Integer, t As Integer

        For k = 1 To 10
            Current = StartLine + k
            ln = arrLines(Current)
            ln = LCase(ln)
            If InStr(ln, "milrpm chart") <> 0 Then
                Found = True
                Exit For
            End If
        Next
        If Found = True Then
            'read first nr of Mach values
            'read table
            Current = NextLine(Current + 1)   'skip to next uncommented line
            idxMilRpm(0) = Current    'timesaver
            ' MilThrNrMach sets the size of MilThrMach, and MilThrNrAlt below does the same for
            ' MilThrAlt; together they size MilThr.
            MilThrNrMach = GetValueFromLine(arrLines(Current))
            ReDim Preserve MilThrMach(0 To MilThrNrMach - 1)
            Current = NextLine(Current + 1)
            ln = arrLines(Current)
            ln = Replace(ln, vbTab, " ")
            ln = Trim(ln)
            i = 0
            Do
                For a = i To MilThrMach.Length - 1
                    i = i + 1
                    MilThrMach(a) = FirstWord(ln)
                    ln = CutFirstWord(ln)
                    If ln.Length < 1 Then Exit For
                Next
                If i >= MilThrMach.Length Then Exit Do
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
            Loop

            'populate dgv
            dgvMilThrMachBreakpoints.Rows.Clear()
            For a = 0 To MilThrMach.Length - 1
                dgvMilThrMachBreakpoints.Rows.Add(a + 1, MilThrMach(a))
            Next

            Current = NextLine(Current + 1)   'skip to next uncommented line
            MilThrNrAlt = GetValueFromLine(arrLines(Current))
            ReDim Preserve MilThrAlt(0 To MilThrNrAlt - 1)
            Current = NextLine(Current + 1)
            ln = arrLines(Current)
            ln = Replace(ln, vbTab, " ")
            ln = Trim(ln)
            i = 0
            Do
                For a = i To MilThrAlt.Length - 1
                    i = i + 1
                    MilThrAlt(a) = FirstWord(ln)
                    ln = CutFirstWord(ln)
                    If ln.Length < 1 Then Exit For
                Next
                If i >= MilThrAlt.Length Then Exit Do
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
            Loop

            'populate dgv
            dgvMilThrAltBreakpoints.Rows.Clear()
            For a = 0 To MilThrAlt.Length - 1
                dgvMilThrAltBreakpoints.Rows.Add(a + 1, MilThrAlt(a))
            Next


            ' Rows are read in altitude order, each wrapping across lines until MilThrMach.Length
            ' values are stored.
            ReDim MilThr(0 To MilThrAlt.Length, 0 To MilThrMach.Length)
            For a = 0 To MilThrAlt.Length - 1
                Current = NextLine(Current + 1)
                ln = arrLines(Current)
                ln = Replace(ln, vbTab, " ")
                ln = Trim(ln)
                i = 0
                Do
                    For t = i To MilThrMach.Length - 1
                        i = i + 1
                        MilThr(a, t) = FirstWord(ln)
                        ln = CutFirstWord(ln)
                        If ln.Length < 1 Then Exit For
                    Next
                    If i >= MilThrMach.Length Then Exit Do
                    Current = NextLine(Current + 1)
                    ln = arrLines(Current)
                    ln = Replace(ln, vbTab, " ")
                    ln = Trim(ln)
                Loop
            Next
            idxMilRpm(1) = Current    'timesaver
        Else
            ' As in ReadIdleThr, a missing header leaves a zero-length section at StartLine.
            idxMilRpm(0) = StartLine
            idxMilRpm(1) = StartLine
            Return False
        End If

        Return True
    End Function
End Class
