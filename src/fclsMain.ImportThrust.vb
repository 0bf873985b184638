' Loads a text thrust file into the line array arrImpThrust, then parses it from front to back
' using one shared line position that is handed from reader to reader. ImportEngOpt reads the
' optional engopt flags. ImportThrustBreakpoints reads the multipliers and the Mach and altitude
' breakpoints, and ImportThrAlpha reads an optional alpha table. The ImportThrust overload that
' takes a position runs next, and the Sub itself then reads three fuel flow tables when fuel flow
' is on. Each reader starts one past the last line consumed and returns the last line it consumed,
' so the calls must keep this order, and breakpoint counts read early size every later table.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    '_________________________________________________________________propulsion

    Public Sub ImportThrust(ByVal FileName As String)

        ' A missing file only produces a message, and the Sub exits before any parsed array or
        ' grid is changed.
        If IO.File.Exists(FileName) Then
            Me.Cursor = Cursors.WaitCursor

            ' A path without "_Thrust" anywhere in it is ignored silently: the Sub exits with the
            ' arrow cursor and shows no message.
            If InStr(FileName, "_Thrust") <> 0 Then
                Me.Cursor = Cursors.Arrow
                If arrImpThrust IsNot Nothing Then
                    Array.Clear(arrImpThrust, 0, arrImpThrust.Length)
                End If
                ' FileShare.ReadWrite lets the file be opened even while another program has it
                ' open for writing.
                Dim fs As IO.FileStream = New IO.FileStream(FileName, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Dim sr As IO.StreamReader = New IO.StreamReader(fs)

                Dim Cnt As Integer = 0

                ' ReDim to upper bound -1 leaves zero elements, so the loop below builds the array
                ' up from empty.
                ReDim Preserve arrImpThrust(-1)

                Try
                    Do While Not sr.EndOfStream
                        ' The array grows by one slot per line. For example, with Length 3 the
                        ' ReDim sets upper bound 3, giving 4 slots, and Cnt becomes 3, the new
                        ' last index.
                        ReDim Preserve arrImpThrust(arrImpThrust.Length) 'Preserve keeps the data 
                        Cnt = arrImpThrust.Length - 1
                        ' in the array 
                        arrImpThrust(Cnt) = sr.ReadLine() 'reads strings to the array 
                    Loop
                    fs.Close()
                    ' Saving is enabled only after the whole file has been read without an
                    ' exception.
                    btnSaveFile.Enabled = True
                Catch ex As Exception
                    ' A read failure is reported, but execution still continues past the Try to
                    ' parse whatever lines were read.
                    MessageBox.Show("An error has occurred with reading the file " & ex.Message, "Open", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    fs.Close()
                End Try

                fs.Close()

            Else
                Me.Cursor = Cursors.Arrow
                Exit Sub
            End If
        Else
            MessageBox.Show("File does not exists! " & FileName, "Caution", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' Loading stays True through the whole parse and grid fill. ThrustPos starts at 0, so the
        ' first reader begins at NextImpThrustLine(1).
        Loading = True
        Dim ThrustPos As Integer = 0
        Dim mach As Integer
        Dim alt As Integer
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer
        Dim alphNr As Integer = -1
        ' The engopt flags set by ImportEngOpt are mirrored into the three check boxes, and any
        ' flag that is on also enables grpEngOpt.
        ThrustPos = ImportEngOpt(ThrustPos)
        If engOptFuelFlow Then
            chbFuelflow.Checked = True
            grpEngOpt.Enabled = True
        Else
            chbFuelflow.Checked = False
        End If

        If engOptAdvDynamics Then
            chbAdvancedDynamics.Checked = True
            grpEngOpt.Enabled = True
        Else
            chbAdvancedDynamics.Checked = False
        End If
        If engOptAdvThrust Then
            chbAdvancedThrust.Checked = True
            grpEngOpt.Enabled = True
        Else
            chbAdvancedThrust.Checked = False
        End If
        ThrustPos = ImportThrustBreakpoints(ThrustPos)
        ' A positive returned position counts as a successful breakpoint read; each grid row shows
        ' a 1-based number beside its breakpoint value.
        If ThrustPos > 0 Then
            Me.cntPropulsion.txtThrustMultiplier.Text = ThrustMultiplier
            Me.txtFuelFlowMultiplier.Text = FuelFlowMultiplier
            Me.cntPropulsion.lblThrustNrMach.Text = "Mach breakpts: " & ThrustNrMach
            Me.cntPropulsion.dgvThrMachBreakpoints.Rows.Clear()

            For x = 0 To ThrustMach.Length - 1
                Me.cntPropulsion.dgvThrMachBreakpoints.Rows.Add(x + 1, ThrustMach(x))
            Next
            Me.cntPropulsion.lblThrustNrAlt.Text = "Alt breakpts: " & ThrustNrAlt
            Me.cntPropulsion.dgvThrAltBreakpoints.Rows.Clear()
            For y = 0 To ThrustAlt.Length - 1
                Me.cntPropulsion.dgvThrAltBreakpoints.Rows.Add(y + 1, ThrustAlt(y))
            Next
        Else
            Me.cntPropulsion.txtThrustMultiplier.Text = ""
            Me.txtFuelFlowMultiplier.Text = ""
            Me.cntPropulsion.lblThrustNrMach.Text = "Mach breakpts: "
            Me.cntPropulsion.dgvThrMachBreakpoints.Rows.Clear()
            Me.cntPropulsion.dgvThrAltBreakpoints.Rows.Clear()
        End If

        ' ImportThrAlpha returns -1 when there is no alpha table; ThrustPos then keeps its old
        ' value, so the next reader starts from the same line.
        alphNr = ImportThrAlpha(ThrustPos)
        If alphNr <> -1 Then
            ThrustPos = alphNr

            Me.cntPropulsion.lblPropulsionAlpha.Text = "Alpha"
            Me.cntPropulsion.dgvThrAlphaBreakpoints.Rows.Clear()

            For z = 0 To ThrustAlpha.Length - 1
                Me.cntPropulsion.dgvThrAlphaBreakpoints.Rows.Add(z + 1, ThrustAlpha(z))
            Next

            Me.cntPropulsion.FillThrustAlpha()
        Else
            Me.cntPropulsion.lblPropulsionAlpha.Text = "Alpha. There is no Propulsion Alpha data for this FM"
            Me.cntPropulsion.dgvThrAlphaBreakpoints.Rows.Clear()
            Me.cntPropulsion.dgvThrustAlpha.Rows.Clear()
        End If

        ' The position-taking overload reads on from the end of the alpha section. A result of 0
        ' or less clears the fuel flow grids instead, and the three thrust charts are redrawn
        ' either way.
        ThrustPos = ImportThrust(ThrustPos)
        If ThrustPos > 0 Then

            Me.cntPropulsion.FillThrust1()
            Me.cntPropulsion.FillThrust2()
            Me.cntPropulsion.FillThrust3()
            DrawThrustIdle(False)
            DrawThrustMil(False)
            DrawThrustAb(False)
        Else
            dgvFuelFlow1.Rows.Clear()
            dgvFuelFlow2.Rows.Clear()
            dgvFuelFlow3.Rows.Clear()
            DrawThrustIdle(False)
            DrawThrustMil(False)
            DrawThrustAb(False)
        End If

        ' This check box was set from the engopt fuelflow flag above, and it decides whether three
        ' fuel flow tables are read after the thrust data.
        If Me.chbFuelflow.Checked = True Then
            ' Each table has one row per altitude breakpoint and one value per Mach breakpoint.
            ' ReDim takes upper bounds, so it allocates one spare row and one spare column, which
            ' stay at their defaults.
            ReDim FuelFlow1(ThrustAlt.Length, ThrustMach.Length)
            For alt = 0 To ThrustAlt.Length - 1
                ' Every altitude row starts on a fresh line, even when the previous row's last
                ' line held more values than were needed.
                ThrustPos = NextImpThrustLine(ThrustPos + 1)
                Dim rowLine = arrImpThrust(ThrustPos)
                rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                rowLine = Trim(rowLine)
                Dim Cnt = 0
                ' Values may wrap across lines. With 5 Mach breakpoints written 3 then 2, the For
                ' fills mach 0 to 2 and exits when the line is used up. Cnt is then 3, so the next
                ' line is read, and the For resumes at mach 3 and fills 3 and 4. Cnt ends at 5,
                ' which ends the Do.
                Do
                    For mach = Cnt To ThrustMach.Length - 1
                        Cnt = Cnt + 1
                        FuelFlow1(alt, mach) = FirstWord(rowLine)
                        rowLine = CutFirstWord(rowLine)
                        If rowLine.Length < 1 Then Exit For
                    Next
                    If Cnt >= ThrustMach.Length Then Exit Do
                    ThrustPos = NextImpThrustLine(ThrustPos + 1)
                    rowLine = arrImpThrust(ThrustPos)
                    rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                    rowLine = Trim(rowLine)
                Loop
            Next

            ' FuelFlow2 follows FuelFlow1 in the file and has the same row-per-altitude layout.
            ReDim FuelFlow2(ThrustAlt.Length, ThrustMach.Length)
            For alt = 0 To ThrustAlt.Length - 1
                ThrustPos = NextImpThrustLine(ThrustPos + 1)
                Dim rowLine = arrImpThrust(ThrustPos)
                rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                rowLine = Trim(rowLine)
                Dim Cnt = 0
                Do
                    For mach = Cnt To ThrustMach.Length - 1
                        Cnt = Cnt + 1
                        FuelFlow2(alt, mach) = FirstWord(rowLine)
                        rowLine = CutFirstWord(rowLine)
                        If rowLine.Length < 1 Then Exit For
                    Next
                    If Cnt >= ThrustMach.Length Then Exit Do
                    ThrustPos = NextImpThrustLine(ThrustPos + 1)
                    rowLine = arrImpThrust(ThrustPos)
                    rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                    rowLine = Trim(rowLine)
                Loop

            Next

            ' FuelFlow3 follows FuelFlow2 and is read the same way.
            ReDim FuelFlow3(ThrustAlt.Length, ThrustMach.Length)
            For alt = 0 To ThrustAlt.Length - 1
                ThrustPos = NextImpThrustLine(ThrustPos + 1)
                Dim rowLine = arrImpThrust(ThrustPos)
                rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                rowLine = Trim(rowLine)
                Dim Cnt = 0
                Do
                    For mach = Cnt To ThrustMach.Length - 1
                        Cnt = Cnt + 1
                        FuelFlow3(alt, mach) = FirstWord(rowLine)
                        rowLine = CutFirstWord(rowLine)
                        If rowLine.Length < 1 Then Exit For
                    Next
                    If Cnt >= ThrustMach.Length Then Exit Do
                    ThrustPos = NextImpThrustLine(ThrustPos + 1)
                    rowLine = arrImpThrust(ThrustPos)
                    rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                    rowLine = Trim(rowLine)
                Loop
            Next
            ' The three tables are labelled idle, military and max afterburner in the order they
            ' appear in the file.
            lblFuelFlowThr1.Text = "FuelFlow 1 Idle Power"
            lblFuelFlowThr2.Text = "FuelFlow 2 Mil Power"
            lblFuelFlowThr3.Text = "FuelFlow 3 Max AB Power"
            FillFuelFlow1()
            FillFuelFlow2()
            FillFuelFlow3()

            DrawFF_Idle(False)
            DrawFF_Mil(False)
            DrawFF_AB(False)

        Else
            lblFuelFlowThr1.Text = "No FuelFlow found"
            lblFuelFlowThr2.Text = "No FuelFlow found"
            lblFuelFlowThr3.Text = "No FuelFlow found"
            dgvFuelFlow1.Rows.Clear()
            dgvFuelFlow2.Rows.Clear()
            dgvFuelFlow3.Rows.Clear()
            DrawFF_Idle(False)
            DrawFF_Mil(False)
            DrawFF_AB(False)
        End If
        Loading = False

        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Reads any engopt option lines after Current, sets the three engine option flags, and returns
    ''' the position where the next reader should continue.
    ''' </summary>
    Private Function ImportEngOpt(ByVal Current As Integer) As Integer
        Dim MemCur As Integer = Current 'at the start the Current and the MemCur is the same number.
        blnHasEngOpt = False 'Goes back to false, if more FMs, sharing the same Ricu.
        engOptAdvDynamics = False
        engOptAdvThrust = False
        engOptFuelFlow = False
' Loop point: a line whose first word is engopt sets the flag named by the rest of that line, and
' a line whose first word is # is skipped.
DoOpt:
        Current = NextImpThrustLine(Current + 1)

        Dim Words As String = FirstWord(arrImpThrust(Current))
        If Words = "engopt" Then
            blnHasEngOpt = True
            Words = CutFirstWord(arrImpThrust(Current))
            ' The whole remainder after engopt must match exactly. fuelflow accepts two spellings
            ' and the other two options accept one each; any other text sets no flag but still
            ' continues the loop.
            If Words = "fuelflow" Or Words = "FuelFlow" Then
                engOptFuelFlow = True
            End If
            If Words = "AdvancedDynamics" Then
                engOptAdvDynamics = True
            End If
            If Words = "AdvancedThrust" Then
                engOptAdvThrust = True
            End If

            GoTo DoOpt
        End If
        If Words = "#" Then GoTo DoOpt

        ' Stepping back one line makes the next reader's NextImpThrustLine(Current + 1) land on
        ' this first non-option line again.
        If engOptFuelFlow = True Or engOptAdvDynamics = True Or engOptAdvThrust = True Then
            'if the current line is not engopt, the Current = Current -1. If is not engopt at the start,
            'the MemCur and the Current are the same
            Current = Current - 1
        Else
            ' When no flag was set, even if unrecognised engopt lines or # lines were passed over,
            ' the starting position is returned, so the next reader scans those lines again.
            Current = MemCur
        End If
        Return Current
    End Function

    ''' <summary>
    ''' Reads one line each for the thrust multiplier, the fuel flow multiplier and the Mach count,
    ''' then the Mach values, then the altitude count and the altitude values. It returns the
    ''' position of the last altitude line read.
    ''' </summary>
    Private Function ImportThrustBreakpoints(ByVal Current As Integer) As Integer
        Dim mach As Integer
        Dim alt As Integer
        Current = NextImpThrustLine(Current + 1)

        ThrustMultiplier = GetValueFromLine(arrImpThrust(Current))

        Current = NextImpThrustLine(Current + 1)
        FuelFlowMultiplier = GetValueFromLine(arrImpThrust(Current))

        Current = NextImpThrustLine(Current + 1)
        ThrustNrMach = GetValueFromLine(arrImpThrust(Current))
        ' ReDim to count - 1 gives exactly count elements; for example, a count of 3 gives
        ' ThrustMach(0 To 2).
        ReDim Preserve ThrustMach(ThrustNrMach - 1)
        Current = NextImpThrustLine(Current + 1)
        Dim rowLine = arrImpThrust(Current)
        rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
        rowLine = Trim(rowLine)
        Dim Cnt = 0
        Do
            For mach = Cnt To ThrustMach.Length - 1
                Cnt = Cnt + 1
                ThrustMach(mach) = FirstWord(rowLine)
                Dim wordsFromMach = CountWords(rowLine)
                rowLine = CutFirstWord(rowLine)
                ' If a line holds more values than are still needed, the extra ones are ignored,
                ' because the For stops at the last index.
                If rowLine.Length < 1 Then Exit For
            Next
            If Cnt >= ThrustMach.Length Then Exit Do
            Current = NextImpThrustLine(Current + 1)
            rowLine = arrImpThrust(Current)
            rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
            rowLine = Trim(rowLine)
        Loop


        Current = NextImpThrustLine(Current + 1)
        ThrustNrAlt = GetValueFromLine(arrImpThrust(Current))
        ' Altitude values are read the same way as the Mach values, wrapping onto further lines
        ' until ThrustNrAlt values have been taken.
        ReDim Preserve ThrustAlt(ThrustNrAlt - 1)
        Current = NextImpThrustLine(Current + 1)
        rowLine = arrImpThrust(Current)
        rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
        rowLine = Trim(rowLine)
        Cnt = 0
        Do
            For alt = Cnt To ThrustAlt.Length - 1
                Cnt = Cnt + 1
                ThrustAlt(alt) = FirstWord(rowLine)
                rowLine = CutFirstWord(rowLine)
                If rowLine.Length < 1 Then Exit For
            Next
            If Cnt >= ThrustAlt.Length Then Exit Do
            Current = NextImpThrustLine(Current + 1)
            rowLine = arrImpThrust(Current)
            rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
            rowLine = Trim(rowLine)
        Loop

        Return Current
    End Function

    ''' <summary>
    ''' Reads an optional alpha section: a breakpoint count, the alpha values, and a table with one
    ''' row per altitude breakpoint. ThrustAlt must therefore already be sized by
    ''' ImportThrustBreakpoints.
    ''' </summary>
    Private Function ImportThrAlpha(ByVal Current As Integer) As Integer
        Dim alt As Integer
        Dim alpha As Integer

        Current = NextImpThrustLine(Current + 1)
        Dim tempInteger As Integer = CInt(GetValueFromLine(arrImpThrust(Current)))


        ' A count above 0 is taken as an Alpha breakpoint count. Otherwise the table is absent,
        ' and the line is left for the next reader.
        If tempInteger > 0 Then
            ThrustNrAlpha = tempInteger
            ReDim Preserve ThrustAlpha(ThrustNrAlpha - 1)
            Current = NextImpThrustLine(Current + 1)
            Dim rowLine = arrImpThrust(Current)
            rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
            rowLine = Trim(rowLine)
            Dim Cnt = 0
            Do
                For alpha = Cnt To ThrustAlpha.Length - 1
                    Cnt = Cnt + 1
                    ThrustAlpha(alpha) = FirstWord(rowLine)
                    rowLine = CutFirstWord(rowLine)
                    If rowLine.Length < 1 Then Exit For
                Next
                If Cnt >= ThrustAlpha.Length Then Exit Do
                Current = NextImpThrustLine(Current + 1)
                rowLine = arrImpThrust(Current)
                rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                rowLine = Trim(rowLine)
            Loop

            ' Rows come from the altitude count read earlier and columns from the alpha count, and
            ' each dimension is allocated one larger than its count.
            ReDim ThrustAlphaData(ThrustAlt.Length, ThrustAlpha.Length)
            For alt = 0 To ThrustAlt.Length - 1
                ' Each altitude row begins on a new line and may wrap across lines like the
                ' breakpoint lists.
                Current = NextImpThrustLine(Current + 1)
                rowLine = arrImpThrust(Current)
                rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                rowLine = Trim(rowLine)
                Cnt = 0
                Do
                    For alpha = Cnt To ThrustAlpha.Length - 1
                        Cnt = Cnt + 1
                        ThrustAlphaData(alt, alpha) = FirstWord(rowLine)
                        rowLine = CutFirstWord(rowLine)
                        If rowLine.Length < 1 Then Exit For
                    Next
                    If Cnt >= ThrustAlpha.Length Then Exit Do
                    Current = NextImpThrustLine(Current + 1)
                    rowLine = arrImpThrust(Current)
                    rowLine = Replace(rowLine, vbTab, " ") ' replace tabulator to spaces
                    rowLine = Trim(rowLine)
                Loop
            Next
        Else

            ' -1 tells the caller that no table was read, so the caller keeps its own position
            ' instead of taking Current.
            Return -1

        End If

        ' Position of the last line of the alpha table, from which the next reader continues.
        Return Current

    End Function
End Class
