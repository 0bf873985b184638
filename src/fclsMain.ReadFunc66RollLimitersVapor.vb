' Parses sections of a text file already split into arrLines into form-level arrays and controls:
' an optional function66 altitude table, the roll breakpoints and roll-rate table, the limiters
' and the vapor entries. Each reader starts from a line index, moves forward with NextLine and
' stores the first and last line of its section in an idx pair. The readers depend on each other
' in a fixed order. ReadRollRate needs RollAlpha and RollQbar sized by ReadRollBreakpoints,
' ReadLimiters starts after idxRollRate(1), and ReadVapor starts after idxLimiters(1). A numeric
' list may wrap over several lines until its declared count is reached.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Indicator Procedures"

    ''' <summary>
    ''' Searches the ten lines after Current for "function66" in any case, but not Current itself,
    ''' so StartLine+10 must be inside arrLines. On a miss it records an empty span at StartLine and
    ''' returns False, leaving P23, P23Alt and the grid unchanged.
    ''' </summary>
    Private Function ReadFunc66(ByVal Current As Integer) As Boolean

        Dim StartLine As Integer
        Dim i, x As Integer
        Dim cnt As Integer
        Dim tmp As String
        Dim FoundFunc66 As Boolean

        StartLine = Current

        FoundFunc66 = False
        For i = 1 To 10
            Current = StartLine + i
            tmp = arrLines(Current)
            tmp = LCase(tmp)
            If InStr(tmp, "function66") <> 0 Then
                FoundFunc66 = True
                Exit For
            End If
        Next i

        If FoundFunc66 = True Then

            'number of total items in P23
            Current = NextLine(Current + 1)
            ' idxFunc66(0) is the count line, and idxFunc66(1) later becomes the P23 values line,
            ' so the pair brackets the whole section.
            idxFunc66(0) = Current
            P23NrAlt = GetValueFromLine(arrLines(Current))
            ' ReDim Preserve P23Alt(n - 1) gives exactly n elements. With a count of 0 the array
            ' is empty, but the next two lines are still consumed as value lines.
            ReDim Preserve P23Alt(P23NrAlt - 1)

            'values of P23
            Current = NextLine(Current + 1)
            tmp = arrLines(Current)
            tmp = Replace(tmp, vbTab, " ")
            tmp = Trim(tmp)
            cnt = 0
            ' Example with count 5 and the lines "1 2 3" and "4 5": the first pass fills x = 0..2,
            ' leaving cnt = 3 and an empty line, so Exit For. Because cnt < 5 the next line is
            ' read, which fills x = 3..4 and makes cnt = 5, so Exit Do. Values beyond the count on
            ' a line are ignored because the For stops at the last index.
            Do
                For x = cnt To P23Alt.Length - 1
                    cnt = cnt + 1
                    P23Alt(x) = CSng(FirstWord(tmp))
                    tmp = CutFirstWord(tmp)
                    If tmp.Length < 1 Then Exit For
                Next x
                If cnt >= P23Alt.Length Then Exit Do
                Current = NextLine(Current + 1)
                tmp = arrLines(Current)
                tmp = Replace(tmp, vbTab, " ")
                tmp = Trim(tmp)
            Loop

            Current = NextLine(Current + 1)
            tmp = arrLines(Current)
            tmp = Replace(tmp, vbTab, " ")
            tmp = Trim(tmp)

            ' P23 gets one more element than P23Alt. Unlike P23Alt, its values come from this
            ' single line only, so any elements the line does not cover stay 0 after the ReDim.
            ReDim P23(P23Alt.Length)

            For x = 0 To P23Alt.Length - 1
                cnt = cnt + 1
                P23(x) = CSng(FirstWord(tmp))
                tmp = CutFirstWord(tmp)
                If tmp.Length < 1 Then Exit For
            Next x

            ' The grid is rebuilt from scratch, with one row per altitude holding a 1-based row
            ' number, P23Alt(x) and P23(x).
            Me.dgvP23AltBreakpoints.Rows.Clear()

            For x = 0 To P23Alt.Length - 1
                Me.dgvP23AltBreakpoints.Rows.Add(x + 1, P23Alt(x), P23(x))
            Next x

            idxFunc66(1) = Current

        Else
            idxFunc66(0) = StartLine
            idxFunc66(1) = StartLine
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Uses the same count-then-values pattern twice, first for RollAlpha and then for RollQbar.
    ''' There is no header search and the result is always True. idxRollBreak spans from the alpha
    ''' count line to the last Qbar line.
    ''' </summary>
    Private Function ReadRollBreakpoints(ByVal Current As Integer) As Boolean

        Dim x, y As Integer
        Dim i As Integer
        Dim tmp As String

        'number of total items in RollAlpha
        Current = NextLine(Current + 1)
        idxRollBreak(0) = Current
        RollNrAlpha = GetValueFromLine(arrLines(Current))
        ReDim Preserve RollAlpha(RollNrAlpha - 1)

        'values of RollAlpha
        Current = NextLine(Current + 1)
        tmp = arrLines(Current)
        tmp = Replace(tmp, vbTab, " ")
        tmp = Trim(tmp)
        i = 0
        Do
            For x = i To RollAlpha.Length - 1
                i = i + 1
                RollAlpha(x) = CSng(FirstWord(tmp))
                tmp = CutFirstWord(tmp)
                If tmp.Length < 1 Then Exit For
            Next x
            If i >= RollAlpha.Length Then Exit Do
            Current = NextLine(Current + 1)
            tmp = arrLines(Current)
            tmp = Replace(tmp, vbTab, " ")
            tmp = Trim(tmp)
        Loop

        'number of total items in RollQbar
        Current = NextLine(Current + 1)
        RollNrQbar = GetValueFromLine(arrLines(Current))
        ReDim Preserve RollQbar(RollNrQbar - 1)

        'values of RollQbar
        Current = NextLine(Current + 1)
        tmp = arrLines(Current)
        tmp = Replace(tmp, vbTab, " ")
        tmp = Trim(tmp)
        i = 0
        Do
            For y = i To RollQbar.Length - 1
                i = i + 1
                RollQbar(y) = CSng(FirstWord(tmp))
                tmp = CutFirstWord(tmp)
                If tmp.Length < 1 Then Exit For
            Next y
            If i >= RollQbar.Length Then Exit Do
            Current = NextLine(Current + 1)
            tmp = arrLines(Current)
            tmp = Replace(tmp, vbTab, " ")
            tmp = Trim(tmp)
        Loop

        idxRollBreak(1) = Current

        Return True

    End Function

    Private Function ReadRollRate(ByVal Current As Integer) As Boolean

        Dim x, y As Integer
        Dim i As Integer
        Dim tmp As String

        'RollRate
        Current = NextLine(Current + 1)
        idxRollRate(0) = Current
        tmp = arrLines(Current)
        tmp = Replace(tmp, vbTab, " ")
        tmp = Trim(tmp)
        ' Only the first word is used; the rest of the multiplier line is ignored.
        RollRateMultiplier = CSng(FirstWord(tmp))

        ' Roll is sized (RollNrAlpha + 1) by (RollNrQbar + 1), but only indexes 0 to Length - 1 of
        ' RollAlpha and RollQbar are filled. Each alpha row starts on a fresh line and may wrap
        ' onto further lines.
        ReDim Roll(RollNrAlpha, RollNrQbar)

        For x = 0 To RollAlpha.Length - 1
            Current = NextLine(Current + 1)
            tmp = arrLines(Current)
            tmp = Replace(tmp, vbTab, " ")
            tmp = Trim(tmp)
            i = 0
            Do
                For y = i To RollQbar.Length - 1
                    i = i + 1
                    Roll(x, y) = CSng(FirstWord(tmp))
                    tmp = CutFirstWord(tmp)
                    If tmp.Length < 1 Then Exit For
                Next y
                ' This exit test uses RollNrQbar, which equals RollQbar.Length only while RollQbar
                ' is sized from it in ReadRollBreakpoints.
                If i >= RollNrQbar Then Exit Do
                Current = NextLine(Current + 1)
                tmp = arrLines(Current)
                tmp = Replace(tmp, vbTab, " ")
                tmp = Trim(tmp)
            Loop
        Next x

        idxRollRate(1) = Current

        Return True

    End Function

#End Region

#Region "Buttons from Tab Limiters"

    Private Sub ReadLimiters()

        Dim tmp As String
        Dim Label As String
        Dim j, k As Integer

        ' The limiters section is located relative to the end of the roll-rate table, so
        ' ReadRollRate must already have set idxRollRate(1).
        Dim Current As Integer = idxRollRate(1)
        Current = NextLine(Current + 1)
        idxLimiters(0) = Current

        'number of limiters
        tmp = arrLines(Current)
        tmp = Replace(tmp, vbTab, " ")
        tmp = Trim(tmp)
        LimiterNr = CInt(FirstWord(tmp))
        Me.cntLimiters.txtLimiters.Text = CStr(LimiterNr)

        'labels of limiters
        For j = 0 To LimiterNr - 1
            Current = NextLine(Current + 1)

            tmp = arrLines(Current)
            tmp = Replace(tmp, vbTab, " ")
            tmp = Trim(tmp)

            Label = FirstWord(tmp)
            tmp = CutFirstWord(tmp)

            ' A limiter line holds a label, a numeric index k, then up to six more words for
            ' columns 2 to 7. Because k chooses the row, file order does not matter and a
            ' duplicate k overwrites the earlier row. A line whose second word is not numeric is
            ' consumed but stores nothing.
            If IsNumeric(FirstWord(tmp)) Then
                k = CInt(FirstWord(tmp))
                Limiters(k, 0) = Label
                Limiters(k, 1) = CStr(k)
                tmp = CutFirstWord(tmp)
                Limiters(k, 2) = FirstWord(tmp)
                tmp = CutFirstWord(tmp)
                ' A short line stops at the first empty remainder, and the later columns keep
                ' whatever they held before.
                If tmp = "" Then Continue For
                Limiters(k, 3) = FirstWord(tmp)
                tmp = CutFirstWord(tmp)
                If tmp = "" Then Continue For
                Limiters(k, 4) = FirstWord(tmp)
                tmp = CutFirstWord(tmp)
                If tmp = "" Then Continue For
                Limiters(k, 5) = FirstWord(tmp)
                tmp = CutFirstWord(tmp)
                If tmp = "" Then Continue For
                Limiters(k, 6) = FirstWord(tmp)
                tmp = CutFirstWord(tmp)
                If tmp = "" Then Continue For
                Limiters(k, 7) = FirstWord(tmp)
            End If
        Next j

        idxLimiters(1) = Current

        ' The end of the limiters also marks the end of the aero span and the position for
        ' idxAdditional, which ReadVapor moves further on.
        idxAero(1) = Current
        idxAdditional = Current

        FillLimiters()

    End Sub

#End Region

#Region "Buttons from Tab Vapor"

    Private Sub ReadVapor()

        Dim tmp As String
        ' The vapor section is located relative to the end of the limiters, so ReadLimiters must
        ' run first.
        Dim Current As Integer = idxLimiters(1)

        Current = NextLine(Current + 1)
        idxVapor(0) = Current

        tmp = arrLines(Current)
        tmp = Replace(tmp, vbTab, " ")
        tmp = Trim(tmp)
        Dim NrVapor As String = FirstWord(tmp)
        ' A non-numeric count is treated as 0, so no vapor rows are read.
        If IsNumeric(NrVapor) Then
            cntVapor.numNrVapor.Value = CDec(NrVapor)
        Else
            cntVapor.numNrVapor.Value = 0
        End If

        cntVapor.txtNrVapor.Text = GetCommentFromLine(arrLines(Current))

        If cntVapor.numNrVapor.Value <> 0 Then

            ' The table is reset to empty and then grows by one element per row. For example, at j
            ' = 0 Length is 0, so ReDim Preserve tblVapor(0) yields one element at index 0.
            ReDim Preserve cntVapor.tblVapor(-1)
            Current = NextLine(Current + 1)

            For j As Integer = 0 To CInt(cntVapor.numNrVapor.Value - 1)
                ReDim Preserve cntVapor.tblVapor(cntVapor.tblVapor.Length)
                ' Rows are taken from consecutive lines through Current += 1 rather than NextLine,
                ' and without the tab replacement and trimming used elsewhere. Each row is 19
                ' words in a fixed order: start XYZ, end XYZ, init, growth, randPos, four
                ' time/amount pairs, level and PSID.
                tmp = arrLines(Current)

                Dim stX As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim stY As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim stZ As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)

                Dim edX As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim edY As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim edZ As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)

                Dim init As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim growth As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim randPos As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)

                Dim t1 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim a1 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)

                Dim t2 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim a2 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)

                Dim t3 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim a3 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)

                Dim t4 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim a4 As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)

                Dim level As String = FirstWord(tmp) : tmp = CutFirstWord(tmp)
                Dim psid As String = FirstWord(tmp)
                'Core
                cntVapor.tblVapor(j).StartX = stX
                cntVapor.tblVapor(j).StartY = stY
                cntVapor.tblVapor(j).StartZ = stZ
                cntVapor.tblVapor(j).EndX = edX
                cntVapor.tblVapor(j).EndY = edY
                cntVapor.tblVapor(j).EndZ = edZ
                cntVapor.tblVapor(j).Init = init
                cntVapor.tblVapor(j).Growth = growth
                cntVapor.tblVapor(j).RandPos = randPos
                cntVapor.tblVapor(j).T1 = t1
                cntVapor.tblVapor(j).A1 = a1
                cntVapor.tblVapor(j).T2 = t2
                cntVapor.tblVapor(j).A2 = a2
                cntVapor.tblVapor(j).T3 = t3
                cntVapor.tblVapor(j).A3 = a3
                cntVapor.tblVapor(j).T4 = t4
                cntVapor.tblVapor(j).A4 = a4
                cntVapor.tblVapor(j).Level = level
                cntVapor.tblVapor(j).PSID = psid
                Current += 1
            Next
            cntVapor.FillVaporData()

        Else
            ' Whether or not rows were read, Current ends one line past the last line consumed.
            Current += 1
        End If

        ' idxVapor(1) points one past the section, unlike the other idx(1) values, which point at
        ' the last line read.
        idxVapor(1) = Current
        idxAdditional = Current

    End Sub

#End Region

End Class
