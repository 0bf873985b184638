' Reads three engine tables out of the text lines in arrLines: an afterburner table and a nozzle
' table, each laid out over Mach and altitude breakpoints, and a rate table with one value per
' altitude. Each reader looks for its header keyword in the ten lines after the index it is given.
' If the keyword is missing, it collapses its index pair to that start line and returns False.
' Otherwise it reads breakpoint counts with GetValueFromLine and values with FirstWord and
' CutFirstWord, moving on with NextLine. It then fills the matching grid views and stores the
' first and last lines it consumed in its index pair.
Option Strict Off
Option Explicit On

Imports F4Utils.Readers
Imports System.Math


Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the afterburner table into ABThrMach, ABThrAlt and ABThr, shows the breakpoints in
    ''' their grids, and returns False when no header follows Current.
    ''' </summary>
    Private Function ReadAbRpm(ByVal Current As Integer) As Boolean

        'new version to avoid all those expensive redim

        Dim start As Integer = Current
        Dim found As Boolean = False
        Dim strLine As String
        ' Only lines start+1 through start+10 are checked, lowercased, so the header match ignores
        ' case; every one of those indices read before a match must exist in arrLines.
        For index = 1 To 10
            Current = start + index
            strLine = arrLines(Current)
            strLine = LCase(strLine)
            If InStr(strLine, "maxabrpm chart") <> 0 Then found = True
            If found Then Exit For
        Next

        ' On failure both recorded indices equal start, giving an empty span, and no table data is
        ' touched.
        If Not found Then
            idxAbRpm(0) = start
            idxAbRpm(1) = start
            Return (False)
        End If

        Dim i As Integer
        Dim j, k As Integer

        ' idxAbRpm(0) is the line holding the Mach count, not the header line itself.
        Current = NextLine(Current + 1)
        idxAbRpm(0) = Current

        ABThrNrMach = GetValueFromLine(arrLines(Current))
        ' The array is sized to the count from the file while keeping old contents where they fit;
        ' a count of 5 gives indices 0 to 4.
        ReDim Preserve ABThrMach(ABThrNrMach - 1)

        Current = NextLine(Current + 1)
        strLine = arrLines(Current)
        strLine = Replace(strLine, vbTab, " ")
        strLine = Trim(strLine)
        i = 0

        ' Values may wrap across lines: i counts values stored so far, and the For resumes at i
        ' after a new line is read. With 7 values split 4 and 3, the first pass fills 0 to 3 and
        ' leaves i at 4, the line is then empty, 4 is below 7, so the next line fills 4 to 6.
        ' Words past the array's end on a line are ignored.
        Do
            For j = i To ABThrMach.Length - 1
                i = i + 1
                ABThrMach(j) = FirstWord(strLine)
                strLine = CutFirstWord(strLine)
                If strLine.Length < 1 Then Exit For
            Next j

            If i >= ABThrMach.Length Then Exit Do

            Current = NextLine(Current + 1)
            strLine = arrLines(Current)
            strLine = Replace(strLine, vbTab, " ")
            strLine = Trim(strLine)
        Loop

        ' Grid rows are numbered from 1, alongside each breakpoint value.
        dgvABThrMachBreakpoints.Rows.Clear()
        For j = 0 To ABThrMach.Length - 1
            dgvABThrMachBreakpoints.Rows.Add({j + 1, ABThrMach(j)})
        Next j

        ' The altitude count line follows directly after the last line used for Mach breakpoints.
        Current = NextLine(Current + 1)
        ABThrNrAlt = GetValueFromLine(arrLines(Current))
        ReDim Preserve ABThrAlt(ABThrNrAlt - 1)

        Current = NextLine(Current + 1)
        strLine = arrLines(Current)
        strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
        strLine = Trim(strLine) 'workaround for FA's moronic first character control
        i = 0

        Do
            For j = i To ABThrAlt.Length - 1
                i = i + 1
                ABThrAlt(j) = FirstWord(strLine)
                strLine = CutFirstWord(strLine)
                If strLine.Length < 1 Then Exit For
            Next j

            If i >= ABThrAlt.Length Then Exit Do

            Current = NextLine(Current + 1)
            strLine = arrLines(Current)
            strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
            strLine = Trim(strLine) 'workaround for FA's moronic first character control
        Loop

        dgvABThrAltBreakpoints.Rows.Clear()
        For k = 0 To ABThrAlt.Length - 1
            dgvABThrAltBreakpoints.Rows.Add(k + 1, ABThrAlt(k))
        Next k

        ' ReDim bounds are inclusive, so the table is sized one row and one column past the
        ' breakpoint counts; only indices below each Length are filled below.
        ReDim ABThr(ABThrAlt.Length, ABThrMach.Length)

        ' Each altitude row starts on a fresh line, and its Mach values may wrap over further
        ' lines using the same resume logic as the breakpoints.
        For k = 0 To ABThrAlt.Length - 1
            Current = NextLine(Current + 1)
            strLine = arrLines(Current)
            strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
            strLine = Trim(strLine) 'workaround for FA's moronic first character control
            i = 0

            Do
                For j = i To ABThrMach.Length - 1
                    i = i + 1
                    ABThr(k, j) = FirstWord(strLine)
                    strLine = CutFirstWord(strLine)
                    If strLine.Length < 1 Then Exit For
                Next j

                If i >= ABThrMach.Length Then Exit Do

                Current = NextLine(Current + 1)
                strLine = arrLines(Current)
                strLine = Replace(strLine, vbTab, " ")
                strLine = Trim(strLine)
            Loop
        Next k

        ' idxAbRpm(1) is the last line consumed by the table body.
        idxAbRpm(1) = Current

        Return True

    End Function

    ''' <summary>
    ''' Reads the nozzle table into NozzleMach, NozzleAlt and Nozzle, with the same layout, wrapping
    ''' rules and index recording as the afterburner reader.
    ''' </summary>
    Private Function ReadNozzle(ByVal Current As Integer) As Boolean

        Dim start As Integer = Current
        Dim found As Boolean = False
        Dim strLine As String
        For index = 1 To 10
            Current = start + index
            strLine = arrLines(Current)
            strLine = LCase(strLine)
            ' Any line containing "nozzle" in any case counts as the header.
            If InStr(strLine, "nozzle") <> 0 Then found = True
            If found Then Exit For
        Next

        ' Failure leaves idxNozzle as an empty span at start and returns before any arrays or
        ' grids change.
        If Not found Then
            idxNozzle(0) = start
            idxNozzle(1) = start
            Return (False)
        End If

        Dim i As Integer
        Dim j, k As Integer

        Current = NextLine(Current + 1)
        idxNozzle(0) = Current

        NozzleNrMach = GetValueFromLine(arrLines(Current))
        ReDim Preserve NozzleMach(NozzleNrMach - 1)

        Current = NextLine(Current + 1)
        strLine = arrLines(Current)
        strLine = Replace(strLine, vbTab, " ")
        strLine = Trim(strLine)
        i = 0

        Do
            For j = i To NozzleMach.Length - 1
                i = i + 1
                NozzleMach(j) = FirstWord(strLine)
                strLine = CutFirstWord(strLine)
                If strLine.Length < 1 Then Exit For
            Next j

            If i >= NozzleMach.Length Then Exit Do

            Current = NextLine(Current + 1)
            strLine = arrLines(Current)
            strLine = Replace(strLine, vbTab, " ")
            strLine = Trim(strLine)
        Loop

        dgvNozzleMachBreakpoints.Rows.Clear()
        For j = 0 To NozzleMach.Length - 1
            dgvNozzleMachBreakpoints.Rows.Add({j + 1, NozzleMach(j)})
        Next j

        Current = NextLine(Current + 1)
        NozzleNrAlt = GetValueFromLine(arrLines(Current))
        ReDim Preserve NozzleAlt(NozzleNrAlt - 1)

        Current = NextLine(Current + 1)
        strLine = arrLines(Current)
        strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
        strLine = Trim(strLine) 'workaround for FA's moronic first character control
        i = 0

        Do
            For j = i To NozzleAlt.Length - 1
                i = i + 1
                NozzleAlt(j) = FirstWord(strLine)
                strLine = CutFirstWord(strLine)
                If strLine.Length < 1 Then Exit For
            Next j

            If i >= NozzleAlt.Length Then Exit Do

            Current = NextLine(Current + 1)
            strLine = arrLines(Current)
            strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
            strLine = Trim(strLine) 'workaround for FA's moronic first character control
        Loop

        dgvNozzleAltBreakpoints.Rows.Clear()
        For k = 0 To NozzleAlt.Length - 1
            dgvNozzleAltBreakpoints.Rows.Add(k + 1, NozzleAlt(k))
        Next k

        ' Sized one past each count like the afterburner table; rows follow the altitude order
        ' read above.
        ReDim Nozzle(NozzleAlt.Length, NozzleMach.Length)

        For k = 0 To NozzleAlt.Length - 1
            Current = NextLine(Current + 1)
            strLine = arrLines(Current)
            strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
            strLine = Trim(strLine) 'workaround for FA's moronic first character control
            i = 0

            Do
                For j = i To NozzleMach.Length - 1
                    i = i + 1
                    Nozzle(k, j) = FirstWord(strLine)
                    strLine = CutFirstWord(strLine)
                    If strLine.Length < 1 Then Exit For
                Next j

                If i >= NozzleMach.Length Then Exit Do

                Current = NextLine(Current + 1)
                strLine = arrLines(Current)
                strLine = Replace(strLine, vbTab, " ")
                strLine = Trim(strLine)
            Loop
        Next k

        ' Marks the last line of the nozzle table body.
        idxNozzle(1) = Current

        Return True


    End Function

    ''' <summary>
    ''' Reads altitude breakpoints that may wrap over several lines, then a single line holding one
    ''' rate per altitude, and shows them together in one grid.
    ''' </summary>
    Private Function ReadRate(ByVal Current As Integer) As Boolean


        Dim start As Integer = Current
        Dim found As Boolean = False
        Dim strLine As String
        For index = 1 To 10
            Current = start + index
            strLine = arrLines(Current)
            strLine = LCase(strLine)
            ' Any line containing "rate" as a substring, in any case, is taken as the header.
            If InStr(strLine, "rate") <> 0 Then found = True
            If found Then Exit For
        Next

        If Not found Then
            idxArate(0) = start
            idxArate(1) = start
            Return (False)
        End If

        Dim i As Integer
        Dim j, k As Integer

        ' The rate table has no Mach axis, so its first count is the altitude count.
        Current = NextLine(Current + 1)
        idxArate(0) = Current

        RateNrAlt = GetValueFromLine(arrLines(Current))
        ReDim Preserve RateAlt(RateNrAlt - 1)

        Current = NextLine(Current + 1)
        strLine = arrLines(Current)
        strLine = Replace(strLine, vbTab, " ")
        strLine = Trim(strLine)
        i = 0

        Do
            For j = i To RateAlt.Length - 1
                i = i + 1
                RateAlt(j) = FirstWord(strLine)
                strLine = CutFirstWord(strLine)
                If strLine.Length < 1 Then Exit For
            Next j

            If i >= RateAlt.Length Then Exit Do

            Current = NextLine(Current + 1)
            strLine = arrLines(Current)
            strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
            strLine = Trim(strLine)
        Loop

        ' Rate values are read from this one line only, with no wrap loop.
        Current = NextLine(Current + 1)
        strLine = arrLines(Current)
        strLine = Replace(strLine, vbTab, " ") 'workaround for FA's moronic use of tabs
        strLine = Trim(strLine)

        ' Sized one past the altitude count; only indices below RateAlt.Length are filled.
        ReDim Rate(RateAlt.Length)
        ' If the line holds fewer values than there are altitudes, the loop stops early and later
        ' Rate entries keep whatever the ReDim left there.
        For j = 0 To RateAlt.Length - 1
            i = i + 1
            Rate(j) = FirstWord(strLine)
            strLine = CutFirstWord(strLine)
            If strLine.Length < 1 Then Exit For
        Next j

        dgvRateAltBreakpoints.Rows.Clear()
        For k = 0 To RateAlt.Length - 1
            ' Each grid row pairs an altitude breakpoint with the rate at the same index.
            dgvRateAltBreakpoints.Rows.Add({k + 1, RateAlt(k), Rate(k)})
        Next k

        ' The rate line is the last one consumed, so it closes the recorded span.
        idxArate(1) = Current

        Return True

    End Function

End Class
