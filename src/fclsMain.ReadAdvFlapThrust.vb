' Parses the advanced flap and propulsion sections of a line-based data file held in arrLines,
' filling Mach, angle and altitude breakpoint arrays and the coefficient and thrust tables indexed
' by them. Each reader takes a starting line index by value, steps forward with NextLine, and
' records the first and last line of each block it consumes in paired idx arrays, which is how a
' caller learns where the next section begins. Each list and each table row is read word by word
' and may wrap over several lines. ReadThrAlpha and ReadThrust size their tables from ThrustAlt
' and ThrustMach, so ReadThrustBreakpoints must run before them.
Partial Public Class fclsMain
    Inherits Form

#Region "Declarations"



#End Region

#Region "Read Flap File"

    ''' <summary>
    ''' Reads, in order, the flap Mach count and list, the flap angle count and list, then the CL
    ''' and CD tables with one row per Mach entry and one column per angle; returns True on every
    ''' path.
    ''' </summary>
    Private Function ReadAdvFlap(ByVal Current As Integer) As Boolean
        'Flap data from file
        Current = NextLine(Current + 1)
        ' Index 0 of each idx pair holds the first line of a block and index 1 its last line, both
        ' positions in arrLines.
        idxFlapMach(0) = Current

        'Number of mach entries (left top "flapmach")
        FlapNrMach = GetValueFromLine(arrLines(Current))

        'dimension array flap mach
        ReDim Preserve FlapMach(FlapNrMach - 1)

        'mach entries
        Current = NextLine(Current + 1)
        Dim strBuf = arrLines(Current)
        'Clean it
        strBuf = Replace(strBuf, vbTab, " ")
        strBuf = Trim(strBuf)

        ' j counts values stored so far and carries across lines: the For resumes at index j,
        ' exits when the current line runs out of words, and a new line is fetched only while j is
        ' below FlapMach.Length. With 5 entries split 3 and 2 over two lines, the first pass
        ' stores indexes 0 to 2 and leaves j at 3, the second stores 3 and 4, j reaches 5 and the
        ' Do ends. Extra words on the last line are ignored.
        Dim j As Integer = 0
        Do
            For i = j To FlapMach.Length - 1
                j += 1
                FlapMach(i) = CSng(FirstWord(strBuf))

                strBuf = CutFirstWord(strBuf)
                ' The cut happens before this check, so the last word of a line is stored before
                ' the loop moves to the next line.
                If strBuf.Length < 1 Then Exit For
            Next

            If j >= FlapMach.Length Then
                Exit Do
            End If

            Current = NextLine(Current + 1)
            strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)
        Loop

        idxFlapMach(1) = Current

        'Flap Alphas
        Current = NextLine(Current + 1)
        idxFlapAlpha(0) = Current

        'Number of flap angles (left top "flapalpha")
        FlapNrAlpha = GetValueFromLine(arrLines(Current))
        ' Array.Resize keeps FlapAlpha.Length equal to FlapNrAlpha, which the CL and CD loops rely
        ' on when they compare j with FlapNrAlpha.
        Array.Resize(FlapAlpha, FlapNrAlpha)

        'Flap angle break points
        Current = NextLine(Current + 1)
        strBuf = arrLines(Current)
        strBuf = Replace(strBuf, vbTab, " ")
        strBuf = Trim(strBuf)

        j = 0
        'Read until all entries are collected
        Do
            For i = j To FlapAlpha.Length - 1
                j += 1
                FlapAlpha(i) = CSng(FirstWord(strBuf))

                strBuf = CutFirstWord(strBuf)
                If strBuf.Length < 1 Then Exit For
            Next

            If j >= FlapAlpha.Length Then
                Exit Do
            End If

            Current = NextLine(Current + 1)
            strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)
        Loop

        idxFlapAlpha(1) = Current
        'Collect data for CL

        'Lift Force Coefficient Caused By Flap
        Current = NextLine(Current + 1)
        idxFlapCL(0) = Current
        ' Stepping back one line makes the row loop's NextLine(Current + 1) start its search from
        ' the recorded line again rather than the one after it, so the first CL row is read from
        ' that line.
        Current = Current - 1


        'Redim array
        ReDim FlapCl(FlapNrMach, FlapNrAlpha)

        'Come now to single CL values
        'From Mach entries
        For i = 0 To FlapMach.Length - 1
            ' Each Mach row begins on a fresh line even if the previous row ended partway through
            ' one, and a row may itself wrap over several lines.
            Current = NextLine(Current + 1)
            strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)

            'From Alpha entries
            'Read until all entries are collected
            j = 0
            Do
                For ii = j To FlapAlpha.Length - 1
                    j += 1
                    ' FlapCl was dimensioned with FlapNrMach and FlapNrAlpha as upper bounds, so
                    ' it has one more row and column than this loop fills; those stay zero.
                    FlapCl(i, ii) = CSng(FirstWord(strBuf))

                    strBuf = CutFirstWord(strBuf)
                    If strBuf.Length < 1 Then Exit For
                Next

                If j >= FlapNrAlpha Then
                    Exit Do
                End If

                Current = NextLine(Current + 1)
                strBuf = arrLines(Current)
                'Clean it
                strBuf = Replace(strBuf, vbTab, " ")
                strBuf = Trim(strBuf)
            Loop
        Next

        idxFlapCL(1) = Current

        'Drag Force Coefficient Caused By Flap
        Current = NextLine(Current + 1)
        idxFlapCD(0) = Current
        Current = Current - 1

        ' Same layout as FlapCl: index FlapNrMach in the first dimension and FlapNrAlpha in the
        ' second are never written by the loop below.
        ReDim FlapCd(FlapNrMach, FlapNrAlpha)
        'Come now to single Cd values
        'From Mach entries
        For i = 0 To FlapMach.Length - 1
            Current = NextLine(Current + 1)
            strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)
            'From Alpha entries
            'Read until all entries are collected
            j = 0
            Do
                For ii = j To FlapAlpha.Length - 1
                    j += 1
                    FlapCd(i, ii) = CSng(FirstWord(strBuf))

                    strBuf = CutFirstWord(strBuf)
                    If strBuf.Length < 1 Then Exit For
                Next

                If j >= FlapNrAlpha Then
                    Exit Do
                End If

                Current = NextLine(Current + 1)
                strBuf = arrLines(Current)
                'Clean it
                strBuf = Replace(strBuf, vbTab, " ")
                strBuf = Trim(strBuf)
            Loop

        Next

        idxFlapCD(1) = Current

        ' The propulsion marker is set to the last CD line, the same value as idxFlapCD(1).
        idxPropulsion(0) = Current
        Return True
    End Function

#End Region

#Region "Propulsion"

    ''' <summary>
    ''' Scans the lines after Current for a run of engopt lines, skipping lines whose first word is
    ''' #, and sets one flag per recognized option; the scan stops at the first line that is
    ''' neither. Returns True on every path.
    ''' </summary>
    Private Function ReadEngOpt(ByVal Current As Integer) As Boolean
        Dim stepFrom = Current
        idxEngOpt(0) = Current

        'Reset 
        blnHasEngOpt = False
        ' The option flags are class state, so they are cleared first to keep options from an
        ' earlier read out of this result.
        engOptAdvDynamics = False
        engOptAdvThrust = False
        engOptFuelFlow = False

        Dim S As String
        'Check lines for engopt until next section (ECON)

beginEngOpt:
        Current = NextLine(Current + 1)
        S = FirstWord(arrLines(Current))
        S = LCase(S)

        ' Keywords are compared after LCase, so ENGOPT or EngOpt also match.
        If S = "engopt" Then
            blnHasEngOpt = True

            ' The option is the rest of the line after the first word, lowered, and must equal one
            ' of the three keywords as CutFirstWord returns it; any other option still sets
            ' blnHasEngOpt but no option flag.
            S = CutFirstWord(arrLines(Current))
            S = LCase(S)
            If S = "fuelflow" Then
                engOptFuelFlow = True
            End If
            If S = "advanceddynamics" Then
                engOptAdvDynamics = True
            End If
            If S = "advancedthrust" Then
                engOptAdvThrust = True
            End If

            'Check further down if more than one engopt is defined
            GoTo beginEngOpt

        ElseIf S = "#" Then
            GoTo beginEngOpt
        End If

        ' With at least one recognized option the block ends on the line just before the one that
        ' stopped the scan; otherwise both indices equal the starting line, marking an empty
        ' block.
        If engOptFuelFlow Or engOptAdvDynamics Or engOptAdvThrust Then
            idxEngOpt(1) = Current - 1
        Else
            idxEngOpt(1) = stepFrom
        End If

        Return True

    End Function

    ''' <summary>
    ''' Reads the thrust and fuel-flow multipliers from the next two lines, then the thrust Mach and
    ''' altitude breakpoint lists, each a count line followed by values that may wrap over lines.
    ''' Returns True on every path.
    ''' </summary>
    Private Function ReadThrustBreakpoints(ByVal Current As Integer) As Boolean

        'Multiplier
        Current = NextLine(Current + 1)
        ' No idx pair is stored for the two multiplier lines; only the breakpoint blocks are
        ' recorded.
        ThrustMultiplier = GetValueFromLine(arrLines(Current))

        'Fuel Multiplier
        Current = NextLine(Current + 1)
        FuelFlowMultiplier = GetValueFromLine(arrLines(Current))

        'Thrust Mach bp
        Current = NextLine(Current + 1)
        idxThrMach(0) = Current

        'Number of entries (left top "thrustmach")
        ThrustNrMach = GetValueFromLine(arrLines(Current))
        'dimension array thrust mach
        ReDim Preserve ThrustMach(ThrustNrMach - 1)

        'Mach entries
        Current = NextLine(Current + 1)
        Dim strBuf = arrLines(Current)
        'Clean it
        strBuf = Replace(strBuf, vbTab, " ")
        strBuf = Trim(strBuf)

        Dim nr As Integer
        nr = 0
        ' nr is the number of Mach values stored so far; each new line resumes at index nr and
        ' reading stops once nr reaches the array length, the same pattern as the flap lists.
        Do
            For i As Integer = nr To ThrustMach.Length - 1
                nr += 1
                ThrustMach(i) = CSng(FirstWord(strBuf))

                strBuf = CutFirstWord(strBuf)
                If strBuf.Length < 1 Then Exit For
            Next

            If nr >= ThrustMach.Length Then
                Exit Do
            End If

            Current = NextLine(Current + 1)
            strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)
        Loop

        idxThrMach(1) = Current

        'Altitude breakpoints
        Current = NextLine(Current + 1)
        ' ThrustAlt sized here sets the row count for the tables read by ReadThrAlpha and
        ' ReadThrust.
        idxThrAlt(0) = Current

        'Number of altitudes (left top "thrustalt")
        ThrustNrAlt = GetValueFromLine(arrLines(Current))
        'dimension array thrust alt
        ReDim Preserve ThrustAlt(ThrustNrAlt - 1)

        'Alt entries
        Current = NextLine(Current + 1)
        strBuf = arrLines(Current)
        'Clean it
        strBuf = Replace(strBuf, vbTab, " ")
        strBuf = Trim(strBuf)

        nr = 0
        Do
            For i As Integer = nr To ThrustAlt.Length - 1
                nr += 1
                ThrustAlt(i) = CSng(FirstWord(strBuf))

                strBuf = CutFirstWord(strBuf)
                If strBuf.Length < 1 Then Exit For
            Next

            If nr >= ThrustAlt.Length Then
                Exit Do
            End If

            Current = NextLine(Current + 1)
            strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)
        Loop

        idxThrAlt(1) = Current

        Return True
    End Function

    ''' <summary>
    ''' Reads an optional angle-of-attack breakpoint list and a thrust table with one row per
    ''' altitude and one column per angle. Returns True when the count is positive; otherwise it
    ''' reads nothing past the count line, leaves ThrustNrAlpha and ThrustAlpha as they were, and
    ''' returns False.
    ''' </summary>
    Private Function ReadThrAlpha(ByVal Current As Integer) As Boolean
        'Alpha breakpoints
        Current = NextLine(Current + 1)
        idxThrA(0) = Current

        'Number of entries (left top "thrustalpha")
        Dim NrAlpha As Integer = GetValueFromLine(arrLines(Current))

        If NrAlpha > 0 Then
            ThrustNrAlpha = NrAlpha
            'dimension array thrust alpha
            ReDim Preserve ThrustAlpha(ThrustNrAlpha - 1)

            'Alpha entries
            Current = NextLine(Current + 1)
            Dim strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)

            Dim nr As Integer

            nr = 0
            Do
                For j As Integer = nr To ThrustAlpha.Length - 1
                    nr += 1
                    ThrustAlpha(j) = CSng(FirstWord(strBuf))

                    strBuf = CutFirstWord(strBuf)
                    If strBuf.Length < 1 Then Exit For
                Next

                If nr >= ThrustAlpha.Length Then
                    Exit Do
                End If

                Current = NextLine(Current + 1)
                strBuf = arrLines(Current)
                'Clean it
                strBuf = Replace(strBuf, vbTab, " ")
                strBuf = Trim(strBuf)
            Loop

            ' The angle table's start index is set to this same last breakpoint line, because the
            ' row loop advances before reading its first row.
            idxThrA(1) = Current

            'Thrust versus AoA
            idxThrAlpha(0) = Current

            'Dimension array
            ReDim ThrustAlphaData(ThrustAlt.Length, ThrustAlpha.Length)

            ' Rows follow ThrustAlt, so it must already hold the altitude breakpoints;
            ' ThrustAlphaData has upper bounds ThrustAlt.Length and ThrustAlpha.Length, leaving
            ' its last row and column unfilled.
            For i = 0 To ThrustAlt.Length - 1
                Current = NextLine(Current + 1)
                strBuf = arrLines(Current)
                'Clean it
                strBuf = Replace(strBuf, vbTab, " ")
                strBuf = Trim(strBuf)

                nr = 0
                Do
                    For j As Integer = nr To ThrustAlpha.Length - 1
                        nr += 1
                        ThrustAlphaData(i, j) = CSng(FirstWord(strBuf))

                        strBuf = CutFirstWord(strBuf)
                        If strBuf.Length < 1 Then Exit For
                    Next

                    If nr >= ThrustAlpha.Length Then
                        Exit Do
                    End If

                    Current = NextLine(Current + 1)
                    strBuf = arrLines(Current)
                    'Clean it
                    strBuf = Replace(strBuf, vbTab, " ")
                    strBuf = Trim(strBuf)
                Loop

            Next

            idxThrAlpha(1) = Current
            Return True

        Else
            ' All three indices collapse onto the count line, so the empty block spans that one
            ' line.
            idxThrA(1) = idxThrA(0)
            idxThrAlpha(0) = idxThrA(0)
            idxThrAlpha(1) = idxThrA(0)

            Return False
        End If
    End Function

    ''' <summary>
    ''' Reads three consecutive thrust tables of identical shape, each with one row per ThrustAlt
    ''' entry and one column per ThrustMach entry. Returns True on every path.
    ''' </summary>
    Private Function ReadThrust(ByVal Current As Integer) As Boolean
        'Thrust Data Currently 3 real possible, only one used
        'Read first Thrust datablock
        idxThr1(0) = Current
        ' Upper bounds of ThrustAlt.Length and ThrustMach.Length give one extra row and column
        ' that stay zero.
        ReDim Thrust1(ThrustAlt.Length, ThrustMach.Length)

        Dim nr As Integer
        For i = 0 To ThrustAlt.Length - 1
            ' Each altitude row starts on a new line; a row with more Mach values than one line
            ' holds continues on the following lines.
            Current = NextLine(Current + 1)
            Dim strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)

            nr = 0
            Do
                For j As Integer = nr To ThrustMach.Length - 1
                    nr += 1
                    Thrust1(i, j) = CSng(FirstWord(strBuf))

                    strBuf = CutFirstWord(strBuf)
                    If strBuf.Length < 1 Then Exit For
                Next

                If nr >= ThrustMach.Length Then
                    Exit Do
                End If

                Current = NextLine(Current + 1)
                strBuf = arrLines(Current)
                'Clean it
                strBuf = Replace(strBuf, vbTab, " ")
                strBuf = Trim(strBuf)
            Loop
        Next
        idxThr1(1) = Current


        'Second Thrust table currently not used
        idxThr2(0) = Current
        ReDim Thrust2(ThrustAlt.Length, ThrustMach.Length)

        For i = 0 To ThrustAlt.Length - 1
            Current = NextLine(Current + 1)
            Dim strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)

            nr = 0
            Do
                For j As Integer = nr To ThrustMach.Length - 1
                    nr += 1
                    Thrust2(i, j) = CSng(FirstWord(strBuf))

                    strBuf = CutFirstWord(strBuf)
                    If strBuf.Length < 1 Then Exit For
                Next

                If nr >= ThrustMach.Length Then
                    Exit Do
                End If

                Current = NextLine(Current + 1)
                strBuf = arrLines(Current)
                'Clean it
                strBuf = Replace(strBuf, vbTab, " ")
                strBuf = Trim(strBuf)
            Loop

        Next

        idxThr2(1) = Current


        'Third Thrust table currently not used
        idxThr3(0) = Current
        ReDim Thrust3(ThrustAlt.Length, ThrustMach.Length)

        For i = 0 To ThrustAlt.Length - 1
            Current = NextLine(Current + 1)
            Dim strBuf = arrLines(Current)
            'Clean it
            strBuf = Replace(strBuf, vbTab, " ")
            strBuf = Trim(strBuf)

            nr = 0
            Do
                For j As Integer = nr To ThrustMach.Length - 1
                    nr += 1
                    Thrust3(i, j) = CSng(FirstWord(strBuf))

                    strBuf = CutFirstWord(strBuf)
                    If strBuf.Length < 1 Then Exit For
                Next

                If nr >= ThrustMach.Length Then
                    Exit Do
                End If

                Current = NextLine(Current + 1)
                strBuf = arrLines(Current)
                'Clean it
                strBuf = Replace(strBuf, vbTab, " ")
                strBuf = Trim(strBuf)
            Loop

        Next

        ' Current is a ByVal copy, so idxThr3(1) is how a caller finds the last line of the thrust
        ' data.
        idxThr3(1) = Current

        Return True
    End Function

#End Region

End Class
