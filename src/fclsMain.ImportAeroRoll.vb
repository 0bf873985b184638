' Reads aero and roll text files and parses them into the form's breakpoint arrays, coefficient
' tables and multipliers, then shows the results in labels, text boxes and grids. ImportAero and
' ImportRoll first copy a whole file into arrImpAero or arrImpRoll, one string per line. They then
' hand index 0 to parsers that walk forward through NextImpAeroLine or NextImpRollLine, which skip
' blank lines and lines starting with '#'. Each parsing step passes the current line index on, so
' every section starts right after the previous one. Results are left in shared form fields such
' as WingMach, WingCl, RollAlpha and Roll before the grids are filled from them and the Fill and
' Draw routines run.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "file Import Aero"
    ''' <summary>
    ''' Only a path that exists and contains "_Aero" is read. The whole file is stored in arrImpAero
    ''' before any parsing starts, and the grids and multiplier boxes are then filled from the
    ''' fields that ImportClCdCy sets.
    ''' </summary>
    Private Sub ImportAero(ByVal FileName As String)
        Dim File As System.IO.FileStream, fReader As System.IO.StreamReader, Line As Integer

        If System.IO.File.Exists(FileName) = True Then
            Me.Cursor = Cursors.WaitCursor
            ' Paths without "_Aero" return at once. Nothing is read and the form is not reset;
            ' only the cursor is restored.
            If InStr(FileName, "_Aero") = 0 Then
                Me.Cursor = Cursors.Arrow
                GoTo ImportOnly
            End If
            Me.Cursor = Cursors.Arrow
            If arrImpAero IsNot Nothing Then
                Array.Clear(arrImpAero, 0, arrImpAero.Length)
            End If

            ' The file is opened for reading only and shares write access, so a read-only file, or
            ' one held open for writing elsewhere, can still be read.
            File = New System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            fReader = New System.IO.StreamReader(File)
            Line = 0
            ' Starting from an empty array and growing it by one element per ReadLine keeps
            ' arrImpAero.Length equal to the number of lines read. A three-line file ends with
            ' indexes 0 to 2, and no line from an earlier, longer file is left behind.
            Array.Resize(arrImpAero, 0)
            Try
                Do While Not fReader.EndOfStream
                    Array.Resize(arrImpAero, arrImpAero.Length + 1)
                    Line = arrImpAero.Length - 1
                    arrImpAero(Line) = fReader.ReadLine

                Loop
                File.Close()
                ' The save button is enabled only when every line was read without an exception.
                btnSaveFile.Enabled = True
            Catch ex As Exception
                ' After a read error the message is shown and control still falls through to
                ' parsing, which then works on whatever lines were stored before the error.
                MessageBox.Show("An error has occurred with reading the file " & ex.Message, "Open", MessageBoxButtons.OK, MessageBoxIcon.Error)
                File.Close()
            End Try
            File.Close()

        Else 'file doesn't exist
            MessageBox.Show("File does not exists! " & FileName, "Caution", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' ImportClCdCy is given 0 but advances to index 1 before reading, so the file's first line
        ' is passed over whatever it holds.
        If ImportClCdCy(0) Then
            ' Loading is held True while the labels, grids and tables are filled, and it is set
            ' back to False before any Draw call.
            Loading = True
            lblWingNrMach.Text = "Mach breakpts: " & WingNrMach
            lblWingNrAlpha.Text = "Alpha breakpts: " & WingNrAlpha
            txtWingClMultiplier.Text = WingClMultiplier
            txtWingCdMultiplier.Text = WingCdMultiplier
            txtWingCyMultiplier.Text = WingCyMultiplier
            'breakpoints
            dgvMachBreakpoints.Rows.Clear()
            For i As Integer = 0 To WingMach.Length - 1
                ' Grid rows are numbered from 1, so WingMach(0) shows as row 1.
                dgvMachBreakpoints.Rows.Add(i + 1, WingMach(i))
            Next

            dgvAlphaBreakpoints.Rows.Clear()
            For i As Integer = 0 To WingAlpha.Length - 1
                dgvAlphaBreakpoints.Rows.Add(i + 1, WingAlpha(i))
            Next
            'values
            FillWingCl()
            FillWingCd()
            FillCyBeta()
            FillLift()
            Loading = False
            DrawCl(False)
            DrawCd(False)
            DrawCLCD(False)
            DrawCy(False)
            DrawLift(False)
        Else
            lblWingNrMach.Text = "Mach breakpts: "
            lblWingNrAlpha.Text = "Alpha breakpts: "
            txtWingClMultiplier.Text = ""
            txtWingCdMultiplier.Text = ""
            txtWingCyMultiplier.Text = ""
            dgvMachBreakpoints.Rows.Clear()
            dgvAlphaBreakpoints.Rows.Clear()
        End If

        Me.Cursor = Cursors.Arrow
ImportOnly:
    End Sub

    ''' <summary>
    ''' Walks arrImpAero in a fixed order: the Mach count and values, the alpha count and values,
    ''' and then, for each of Cl, Cd and CyBeta, a multiplier line followed by one block per Mach
    ''' breakpoint. Every step moves past the line just used through NextImpAeroLine, so comment and
    ''' blank lines may sit between any two items. An index error on a short file propagates to the
    ''' caller. When the function completes, it returns True.
    ''' </summary>
    Private Function ImportClCdCy(ByVal Current As Integer) As Boolean
        Dim TempStr As String
        Dim NewLine As Integer, NewCol As Integer

        'wingcl:
        'mach breakpoint
        Current = NextImpAeroLine(Current + 1)
        WingNrMach = GetValueFromLine(arrImpAero(Current))
        ' ReDim to the count minus one gives exactly count elements, so a count of 5 yields
        ' WingMach(0) to WingMach(4).
        ReDim Preserve WingMach(WingNrMach - 1)

        'mach numbers
        Current = NextImpAeroLine(Current + 1)
        ' This values line is taken even when the count is zero. In that case the loop stores
        ' nothing, and the alpha count is read from a later line.
        TempStr = arrImpAero(Current)
        TempStr = Replace(TempStr, vbTab, " ")
        TempStr = Trim(TempStr)
        NewCol = 0
        ' Values may wrap across lines. With 5 breakpoints on the lines "0.2 0.4 0.6" and "0.8
        ' 1.0", the For stores three values, NewCol becomes 3 and the emptied string ends it. The
        ' Do then reads the next line and fills indexes 3 and 4. Words beyond the count on a line
        ' are ignored.
        Do While NewCol < WingMach.Length
            For NewLine = NewCol To WingMach.Length - 1
                NewCol += 1
                WingMach(NewLine) = FirstWord(TempStr)
                TempStr = CutFirstWord(TempStr)
                If TempStr.Length < 1 Then Exit For
            Next
            If NewCol >= WingMach.Length Then Exit Do
            Current = NextImpAeroLine(Current + 1)
            TempStr = arrImpAero(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
        Loop
        Current = NextImpAeroLine(Current + 1)
        WingNrAlpha = GetValueFromLine(arrImpAero(Current))
        ReDim Preserve WingAlpha(WingNrAlpha - 1)

        'alpha numbers
        Current = NextImpAeroLine(Current + 1)
        TempStr = arrImpAero(Current)
        TempStr = Replace(TempStr, vbTab, " ")
        TempStr = Trim(TempStr)
        NewCol = 0
        Do While NewCol < WingAlpha.Length
            For NewLine = NewCol To WingAlpha.Length - 1
                NewCol += 1
                WingAlpha(NewLine) = FirstWord(TempStr)
                TempStr = CutFirstWord(TempStr)
                If TempStr.Length < 1 Then Exit For
            Next
            If NewCol >= WingAlpha.Length Then Exit Do
            Current = NextImpAeroLine(Current + 1)
            TempStr = arrImpAero(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
        Loop

        'multiplier
        Current = NextImpAeroLine(Current + 1)
        WingClMultiplier = GetValueFromLine(arrImpAero(Current))

        ' Bounds run from 0 to WingNrMach and from 0 to WingNrAlpha, one more than each count. The
        ' loops fill only up to count minus one, so the last row and last column keep default
        ' values. Rows are Mach breakpoints and columns are alpha breakpoints.
        ReDim WingCl(WingNrMach, WingNrAlpha) '0-based arrays!!!
        For NewLine = 0 To WingMach.Length - 1
            ' Each Mach row starts on a fresh line; leftover words on the previous row's last line
            ' are dropped.
            Current = NextImpAeroLine(Current + 1)
            TempStr = arrImpAero(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)

            NewCol = 0
            Do While NewCol < WingNrAlpha
                For NewRow As Integer = NewCol To WingAlpha.Length - 1
                    NewCol += 1
                    WingCl(NewLine, NewRow) = FirstWord(TempStr)
                    TempStr = CutFirstWord(TempStr)
                    If TempStr.Length < 1 Then Exit For
                Next
                If NewCol >= WingNrAlpha Then Exit Do
                Current = NextImpAeroLine(Current + 1)
                TempStr = arrImpAero(Current)
                TempStr = Replace(TempStr, vbTab, " ")
                TempStr = Trim(TempStr)
            Loop
        Next

        Current = NextImpAeroLine(Current + 1)
        WingCdMultiplier = GetValueFromLine(arrImpAero(Current))

        'Wing Cd
        ReDim WingCd(WingNrMach, WingNrAlpha)
        For NewLine = 0 To WingMach.Length - 1
            Current = NextImpAeroLine(Current + 1)
            TempStr = arrImpAero(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
            NewCol = 0
            Do While NewCol < WingNrAlpha
                For NewRow As Integer = NewCol To WingAlpha.Length - 1
                    NewCol += 1
                    WingCd(NewLine, NewRow) = FirstWord(TempStr)
                    TempStr = CutFirstWord(TempStr)
                    If TempStr.Length < 1 Then Exit For
                Next
                If NewCol >= WingNrAlpha Then Exit Do
                Current = NextImpAeroLine(Current + 1)
                TempStr = arrImpAero(Current)
                TempStr = Replace(TempStr, vbTab, " ")
                TempStr = Trim(TempStr)
            Loop
        Next

        Current = NextImpAeroLine(Current + 1)
        WingCyMultiplier = GetValueFromLine(arrImpAero(Current))

        ' CyBeta follows the same block layout, with rows indexed by i over the Mach breakpoints.
        ReDim CyBeta(WingNrMach, WingNrAlpha)
        For i As Integer = 0 To WingMach.Length - 1
            Current = NextImpAeroLine(Current + 1)
            TempStr = arrImpAero(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
            NewCol = 0
            Do While NewCol < WingNrAlpha
                For NewRow As Integer = NewCol To WingAlpha.Length - 1
                    NewCol += 1
                    CyBeta(i, NewRow) = FirstWord(TempStr)
                    TempStr = CutFirstWord(TempStr)
                    If TempStr.Length < 1 Then Exit For
                Next
                If NewCol >= WingNrAlpha Then Exit Do
                Current = NextImpAeroLine(Current + 1)
                TempStr = arrImpAero(Current)
                TempStr = Replace(TempStr, vbTab, " ")
                TempStr = Trim(TempStr)
            Loop
        Next

        Return True
    End Function

    ''' <summary>
    ''' Returns the first index from Nr onward whose line, once trimmed and with tabs turned into
    ''' spaces, is not empty and does not start with '#'. A line made of a tab followed by "# note"
    ''' counts as a comment, because tabs are replaced before the second Trim. Stepping past the
    ''' last element raises IndexOutOfRangeException in the calling parser.
    ''' </summary>
    Private Function NextImpAeroLine(ByVal Nr As Integer)
        Dim TempStr As String, Str As String

        Do
            TempStr = Trim(arrImpAero(Nr))
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
            Str = Mid(TempStr, 1, 1)
            If Str = "#" Or Str = "" Then
                Nr += 1
            Else
                Exit Do
            End If
        Loop

        Return Nr
    End Function
#End Region

#Region "file Import Roll"
    ''' <summary>
    ''' Mirrors ImportAero for paths containing "_Roll", storing lines in arrImpRoll. Parsing is
    ''' split in two: ImportRollBreakpoints returns the last index it used, and ImportRollRate
    ''' resumes after it. The rate data must therefore follow the breakpoints directly, apart from
    ''' skipped comment and blank lines.
    ''' </summary>
    Private Sub ImportRoll(ByVal FileName As String)
        Dim File As System.IO.FileStream, fReader As System.IO.StreamReader, Line As Integer

        If System.IO.File.Exists(FileName) = True Then
            Me.Cursor = Cursors.WaitCursor
            ' Paths without "_Roll" return at once, leaving the roll grids as they were and
            ' restoring the cursor.
            If InStr(FileName, "_Roll") = 0 Then
                Me.Cursor = Cursors.Arrow
                GoTo ImportOnly
            End If
            Me.Cursor = Cursors.Arrow
            If arrImpRoll IsNot Nothing Then
                Array.Clear(arrImpRoll, 0, arrImpRoll.Length)
            End If

            File = New System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
            fReader = New System.IO.StreamReader(File)
            Line = 0
            Array.Resize(arrImpRoll, 0)
            Try
                Do While Not fReader.EndOfStream
                    Array.Resize(arrImpRoll, arrImpRoll.Length + 1)
                    Line = arrImpRoll.Length - 1
                    arrImpRoll(Line) = fReader.ReadLine
                Loop
                File.Close()
                ' As in ImportAero, the save button is enabled only after a complete read.
                btnSaveFile.Enabled = True
            Catch ex As Exception
                MessageBox.Show("An error has occurred with reading the file " & ex.Message, "Open", MessageBoxButtons.OK, MessageBoxIcon.Error)
                File.Close()
            End Try
            File.Close()

        Else 'file doesn't exist
            MessageBox.Show("File does not exists! " & FileName, "Caution", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' Here Loading stays True across FillRoll and DrawRoll, whereas ImportAero lowers it
        ' before drawing.
        Loading = True
        Line = 0
        Line = ImportRollBreakpoints(0)
        ' When ImportRollBreakpoints completes it returns at least 1, because its first step moves
        ' to index 1 or later.
        If Line > 0 Then
            'breakpoints
            lblRollNrAlpha.Text = "Alpha breakpts: " & RollNrAlpha
            dgvRollAlphaBreakpoints.Rows.Clear()
            For i As Integer = 0 To RollAlpha.Length - 1
                dgvRollAlphaBreakpoints.Rows.Add(i + 1, RollAlpha(i))
            Next
            lblRollNrQbar.Text = "Qbar breakpts: " & RollNrQbar
            dgvRollQbarBreakpoints.Rows.Clear()
            For i As Integer = 0 To RollQbar.Length - 1
                dgvRollQbarBreakpoints.Rows.Add(i + 1, RollQbar(i))
            Next
        Else
            lblRollNrAlpha.Text = "Alpha breakpts: "
            lblRollNrQbar.Text = "Qbar breakpts: "
            dgvRollAlphaBreakpoints.Rows.Clear()
            dgvRollQbarBreakpoints.Rows.Clear()
        End If
        ' Line carries the last index used by the breakpoint parser, so the rate multiplier is
        ' looked for on the next data line after it.
        If ImportRollRate(Line) Then
            txtRollMultiplier.Text = RollRateMultiplier
            FillRoll()
            DrawRoll(False)
        Else
            txtRollMultiplier.Text = ""
            dgvRoll.Rows.Clear()
            DrawRoll(False)
        End If
        Loading = False
        Me.Cursor = Cursors.Arrow
ImportOnly:
    End Sub

    ''' <summary>
    ''' Reads the alpha count and values, then the qbar count and values, starting after index
    ''' Current. It returns the index of the last line consumed so that ImportRollRate can continue
    ''' from there.
    ''' </summary>
    Private Function ImportRollBreakpoints(ByVal Current As Integer) As Integer
        Dim nr As Integer


        'Alpha breakpoint
        Current = NextImpRollLine(Current + 1)
        RollNrAlpha = GetValueFromLine(arrImpRoll(Current))
        ReDim Preserve RollAlpha(RollNrAlpha - 1)

        'Alpha numbers
        Current = NextImpRollLine(Current + 1)
        Dim TempStr As String = arrImpRoll(Current)
        TempStr = Replace(TempStr, vbTab, " ")
        TempStr = Trim(TempStr)
        ' nr counts the breakpoints stored so far. The Do loop reads further lines only while
        ' it is below the count.
        nr = 0
        ' This For takes values from the first values line only. With 4 alphas on the lines "0 5"
        ' and "10 15", it stores two values and leaves nr at 2, and the Do below reads the next
        ' line for the rest.
        For i As Integer = 0 To RollAlpha.Length - 1
            nr += 1
            RollAlpha(i) = FirstWord(TempStr)
            TempStr = CutFirstWord(TempStr)
            If TempStr.Length < 1 Then Exit For
        Next
        Do While nr < RollAlpha.Length
            Current = NextImpRollLine(Current + 1)
            TempStr = arrImpRoll(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
            For i As Integer = nr To RollAlpha.Length - 1
                nr += 1
                RollAlpha(i) = FirstWord(TempStr)
                TempStr = CutFirstWord(TempStr)
                If TempStr.Length < 1 Then Exit For
            Next

        Loop

        'Qbar breakpoint
        Current = NextImpRollLine(Current + 1)
        RollNrQbar = GetValueFromLine(arrImpRoll(Current))
        ' As with RollAlpha, a count of n gives indexes 0 to n-1.
        ReDim Preserve RollQbar(RollNrQbar - 1)

        'Qbar numbers
        Current = NextImpRollLine(Current + 1)
        TempStr = arrImpRoll(Current)
        TempStr = Replace(TempStr, vbTab, " ")
        TempStr = Trim(TempStr)
        nr = 0
        For i As Integer = 0 To RollQbar.Length - 1
            nr += 1
            RollQbar(i) = FirstWord(TempStr)
            TempStr = CutFirstWord(TempStr)
            If TempStr.Length < 1 Then Exit For
        Next
        Do While nr < RollQbar.Length
            Current = NextImpRollLine(Current + 1)
            TempStr = arrImpRoll(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
            For i As Integer = nr To RollQbar.Length - 1
                nr += 1
                RollQbar(i) = FirstWord(TempStr)
                TempStr = CutFirstWord(TempStr)
                If TempStr.Length < 1 Then Exit For
            Next
        Loop

        Return Current
    End Function

    ''' <summary>
    ''' Takes the multiplier as the first word of the next data line, ignoring anything after it on
    ''' that line. It then reads one block per alpha breakpoint, each holding RollNrQbar values and
    ''' wrapping across lines as needed, and returns True when done.
    ''' </summary>
    Private Function ImportRollRate(ByVal Current As Integer) As Boolean
        Dim nr As Integer, TempStr As String, NewLine As Integer
        'roll
        Current = NextImpRollLine(Current + 1)
        TempStr = arrImpRoll(Current)
        TempStr = Replace(TempStr, vbTab, " ")
        TempStr = Trim(TempStr)
        RollRateMultiplier = FirstWord(TempStr)

        ' Roll is sized one larger than both counts, so its last row and last column keep default
        ' values. Rows are alpha breakpoints and columns are qbar breakpoints.
        ReDim Roll(RollNrAlpha, RollNrQbar)
        For i As Integer = 0 To RollAlpha.Length - 1
            ' Each alpha row begins on a new data line; extra words on the line before are not
            ' carried over.
            Current = NextImpRollLine(Current + 1)
            TempStr = arrImpRoll(Current)
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)

            nr = 0
            Do While nr < RollNrQbar
                For NewLine = nr To RollQbar.Length - 1
                    nr += 1
                    Roll(i, NewLine) = FirstWord(TempStr)
                    TempStr = CutFirstWord(TempStr)
                    If TempStr.Length < 1 Then Exit For
                Next
                If Not nr < RollNrQbar Then Exit Do
                Current = NextImpRollLine(Current + 1)
                TempStr = arrImpRoll(Current)
                TempStr = Replace(TempStr, vbTab, " ")
                TempStr = Trim(TempStr)
            Loop
        Next
        Return True
    End Function

    ''' <summary>
    ''' Uses the same skipping rule as NextImpAeroLine, applied to arrImpRoll: it returns Nr
    ''' unchanged when that line already holds data.
    ''' </summary>
    Private Function NextImpRollLine(ByVal Nr As Integer)
        Dim TempStr As String, Str As String

        Do
            TempStr = Trim(arrImpRoll(Nr))
            TempStr = Replace(TempStr, vbTab, " ")
            TempStr = Trim(TempStr)
            Str = Mid(TempStr, 1, 1)
            If Str = "#" Or Str = "" Then
                Nr += 1
            Else
                Exit Do
            End If
        Loop

        Return Nr
    End Function

#End Region

End Class
