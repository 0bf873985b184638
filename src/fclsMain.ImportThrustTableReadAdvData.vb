' Loads an advanced flight model into the main form by walking line arrays in a fixed order. The
' thrust importer reads three altitude-by-Mach tables from the imported thrust lines and returns
' its cursor so the caller can carry on after them. The airframe reader copies reference data,
' inertias, fuel tanks and gear rows from the AFM lines into controls and grids. The aero reader
' finds the lift and drag table block, hands it to ReadAdvClCd and then refreshes the breakpoint
' grids and plots. Counts read earlier, such as tanks and gears, decide how many later lines are
' consumed, so their order in the file matters.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "AdvancedModelLoader"

    ''' <summary>
    ''' Fills Thrust1, Thrust2 and Thrust3 one after another, one row per altitude breakpoint,
    ''' starting at the first data line after Current. It returns the index of the last line it
    ''' consumed.
    ''' </summary>
    Private Function ImportThrust(ByVal Current As Integer) As Integer
        ' ReDim takes upper bounds, so the table gets one spare row and one spare column beyond
        ' the altitude and Mach counts. Only indices 0 to Length-1 are filled.
        ReDim Thrust1(ThrustAlt.Length, ThrustMach.Length)
        Dim tmpStr As String, l As Integer
        Dim h, a, b, c As Integer
        For h = 0 To ThrustAlt.Length - 1
            Current = NextImpThrustLine(Current + 1)
            tmpStr = arrImpThrust(Current)
            tmpStr = Replace(tmpStr, vbTab, " ")
            tmpStr = Trim(tmpStr)
            ' l counts the values already stored for this altitude, so a row may wrap over several
            ' lines. With 5 Mach breakpoints and 3 values on the first line, l ends at 3 and the
            ' next line fills columns 3 and 4.
            l = 0
            Do
                For a = l To ThrustMach.Length - 1
                    l += 1
                    Thrust1(h, a) = FirstWord(tmpStr)
                    tmpStr = CutFirstWord(tmpStr)
                    ' Leaves the line once its last word is taken. Any words beyond the Mach count
                    ' stay unread and are dropped when the next row fetches a fresh line.
                    If tmpStr.Length < 1 Then Exit For
                Next
                ' A complete row ends the altitude. Otherwise the row continues on the next data
                ' line, starting at column l.
                If Not l < ThrustMach.Length Then Exit Do
                Current = NextImpThrustLine(Current + 1)
                tmpStr = arrImpThrust(Current)
                tmpStr = Replace(tmpStr, vbTab, " ")
                tmpStr = Trim(tmpStr)
            Loop
        Next
        ' Same wrapping read as Thrust1, continuing from the line after the last one Thrust1 used.
        ReDim Thrust2(ThrustAlt.Length, ThrustMach.Length)
        For h = 0 To ThrustAlt.Length - 1
            Current = NextImpThrustLine(Current + 1)
            tmpStr = arrImpThrust(Current)
            tmpStr = Replace(tmpStr, vbTab, " ")
            tmpStr = Trim(tmpStr)
            l = 0
            Do
                For b = l To ThrustMach.Length - 1
                    l += 1
                    Thrust2(h, b) = FirstWord(tmpStr)
                    tmpStr = CutFirstWord(tmpStr)
                    If tmpStr.Length < 1 Then Exit For
                Next
                If Not l < ThrustMach.Length Then Exit Do
                Current = NextImpThrustLine(Current + 1)
                tmpStr = arrImpThrust(Current)
                tmpStr = Replace(tmpStr, vbTab, " ")
                tmpStr = Trim(tmpStr)
            Loop
        Next
        ' Third table, read the same way directly after Thrust2.
        ReDim Thrust3(ThrustAlt.Length, ThrustMach.Length)
        For h = 0 To ThrustAlt.Length - 1
            Current = NextImpThrustLine(Current + 1)
            tmpStr = arrImpThrust(Current)
            tmpStr = Replace(tmpStr, vbTab, " ")
            tmpStr = Trim(tmpStr)
            l = 0
            Do
                For c = l To ThrustMach.Length - 1
                    l += 1
                    Thrust3(h, c) = FirstWord(tmpStr)
                    tmpStr = CutFirstWord(tmpStr)
                    If tmpStr.Length < 1 Then Exit For
                Next
                If Not l < ThrustMach.Length Then Exit Do
                Current = NextImpThrustLine(Current + 1)
                tmpStr = arrImpThrust(Current)
                tmpStr = Replace(tmpStr, vbTab, " ")
                tmpStr = Trim(tmpStr)
            Loop
        Next
        Return Current
    End Function

    ''' <summary>
    ''' Returns the first index at or after Nr whose trimmed text is neither empty nor starts with
    ''' "#". It expects such a line to exist before the end of arrImpThrust.
    ''' </summary>
    Private Function NextImpThrustLine(ByVal Nr As Integer)
        Do
            ' Tabs become spaces and the line is trimmed again, so a line of only tabs counts as
            ' blank and an indented "#" still marks a comment.
            Dim tmpStr As String = Trim(arrImpThrust(Nr))
            tmpStr = Replace(tmpStr, vbTab, " ")
            tmpStr = Trim(tmpStr)
            Dim FirstLetter = Mid(tmpStr, 1, 1)
            If FirstLetter = "#" Or FirstLetter = "" Then
                Nr += 1
            Else
                Exit Do
            End If
        Loop
        Return Nr
    End Function


    Private Sub ReadAdvAirframeData()
        'import aerodyn.inp

        Dim tmpStr, FirstIdent, SecondIdent, ThirdIdent, FourthIdent, FifthIdent, SixthIdent, SeventhIdent, EightIdent, NinthIdent, TenthIdent, EleventhIdent, TwelfthIdent, ThirteenthIdent, FourteenthIdent, tmp As String
        Dim LineNr As Integer

        ' The first data line holds the flight model selection, used directly as the combo box
        ' index.
        LineNr = NextAfmLine(1)
        cboFM.SelectedIndex = GetValueFromAfmLine(LineNr)

        'CG E
        LineNr = NextAfmLine(LineNr + 1)
        ' Unlike the thrust importer, these lines are not trimmed before FirstWord; tabs are only
        ' turned into spaces.
        tmpStr = arrAFMLines(LineNr)
        tmpStr = Replace(tmpStr, vbTab, " ")
        txtEmptyAcCgX.Text = FirstWord(tmpStr)
        tmpStr = CutFirstWord(tmpStr)
        txtEmptyAcCgY.Text = FirstWord(tmpStr)
        tmpStr = CutFirstWord(tmpStr)
        txtEmptyAcCgZ.Text = FirstWord(tmpStr)


        'Default CG
        LineNr = NextAfmLine(LineNr + 1)
        tmpStr = arrAFMLines(LineNr)
        tmpStr = Replace(tmpStr, vbTab, " ")
        txtDesignedCgX.Text = FirstWord(tmpStr)
        tmpStr = CutFirstWord(tmpStr)
        txtDesignedCgY.Text = FirstWord(tmpStr)
        tmpStr = CutFirstWord(tmpStr)
        txtDesignedCgZ.Text = FirstWord(tmpStr)


        'Level of Detail Center
        LineNr = NextAfmLine(LineNr + 1)
        tmpStr = arrAFMLines(LineNr)
        tmpStr = Replace(tmpStr, vbTab, " ")
        txtLodCenterX.Text = FirstWord(tmpStr)
        tmpStr = CutFirstWord(tmpStr)
        txtLodCenterY.Text = FirstWord(tmpStr)
        tmpStr = CutFirstWord(tmpStr)
        txtLodCenterZ.Text = FirstWord(tmpStr)


        'Mean Chord
        LineNr = NextAfmLine(LineNr + 1)
        txtMeanChord.Text = GetValueFromAfmLine(LineNr)

        'Wing Span
        LineNr = NextAfmLine(LineNr + 1)
        txtWingSpan.Text = GetValueFromAfmLine(LineNr)

        'Wing REF Area
        LineNr = NextAfmLine(LineNr + 1)
        txtAdvRefArea.Text = GetValueFromAfmLine(LineNr)

        'Inertance Ixx
        LineNr = NextAfmLine(LineNr + 1)
        txtIxxInertia.Text = GetValueFromAfmLine(LineNr)

        'Inertance Iyy
        LineNr = NextAfmLine(LineNr + 1)
        txtIyyInertia.Text = GetValueFromAfmLine(LineNr)

        'Inertance Izz
        LineNr = NextAfmLine(LineNr + 1)
        txtIzzInertia.Text = GetValueFromAfmLine(LineNr)

        'Inertance Ixz
        LineNr = NextAfmLine(LineNr + 1)
        txtIxzInertia.Text = GetValueFromAfmLine(LineNr)

        'Number of fuel tanks
        LineNr = NextAfmLine(LineNr + 1)
        numFuelTanks.Value = GetValueFromAfmLine(LineNr)


        'Fuel Tanks
        LineNr = NextAfmLine(LineNr + 1)
        ' NextAfmLine has already moved to the first tank line, or to the gear count line when
        ' there are no tanks.
        dgvFuelTanks.Rows.Clear()
        For fuel As Integer = 0 To numFuelTanks.Value - 1
            ' The line is read before the cursor advances, so after the loop LineNr already points
            ' at the gear count line. That is why the gear count below is read without another
            ' NextAfmLine.
            tmpStr = arrAFMLines(LineNr)
            LineNr = NextAfmLine(LineNr + 1)
            tmpStr = Replace(tmpStr, vbTab, " ")
            FirstIdent = FirstWord(tmpStr) 'number of tank
            tmpStr = CutFirstWord(tmpStr)
            SecondIdent = FirstWord(tmpStr) 'x
            tmpStr = CutFirstWord(tmpStr)
            ThirdIdent = FirstWord(tmpStr) 'y
            tmpStr = CutFirstWord(tmpStr)
            FourthIdent = FirstWord(tmpStr) 'z
            tmpStr = CutFirstWord(tmpStr)
            FifthIdent = FirstWord(tmpStr) 'max. fuel
            tmpStr = CutFirstWord(tmpStr)
            tmp = FirstWord(tmpStr) 'amount of fuel
            ' A "#" in the sixth position is skipped and the following word is taken as the amount
            ' instead.
            If tmp = "#" Then
                tmpStr = CutFirstWord(tmpStr)
                tmp = FirstWord(tmpStr)
            End If

            ' Grid columns are the 1-based running index followed by the six words read from the
            ' line.
            dgvFuelTanks.Rows.Add(fuel + 1, FirstIdent, SecondIdent, ThirdIdent, FourthIdent, FifthIdent, tmp)
        Next
        Dim tmpTotalFuel As Integer = 0
        ' Column 5 holds the fifth word of each tank line (max. fuel), so the total shown is the
        ' sum of that column. Setting CurrentCell moves the grid selection as a side effect.
        For LineIndex As Integer = 0 To dgvFuelTanks.RowCount - 1
            dgvFuelTanks.CurrentCell = dgvFuelTanks.Item(5, LineIndex)
            tmpTotalFuel += dgvFuelTanks.CurrentCell.Value
        Next
        lblTotalFuelVal.Text = tmpTotalFuel

        'Gear Positions
        numAdvGear.Value = GetValueFromAfmLine(LineNr)
        dgvAdvGear.Rows.Clear()
        ' Each gear takes one data line of seven words. The line is read after advancing, the
        ' opposite order to the fuel tank loop.
        For gears As Integer = 0 To numAdvGear.Value - 1
            LineNr = NextAfmLine(LineNr + 1)
            tmpStr = arrAFMLines(LineNr)
            tmpStr = Replace(tmpStr, vbTab, " ")
            FirstIdent = FirstWord(tmpStr) 'number of gear
            tmpStr = CutFirstWord(tmpStr)
            SecondIdent = FirstWord(tmpStr) 'x
            tmpStr = CutFirstWord(tmpStr)
            ThirdIdent = FirstWord(tmpStr) 'y
            tmpStr = CutFirstWord(tmpStr)
            FourthIdent = FirstWord(tmpStr) 'z
            tmpStr = CutFirstWord(tmpStr)
            FifthIdent = FirstWord(tmpStr) 'behind shock
            tmpStr = CutFirstWord(tmpStr)
            SixthIdent = FirstWord(tmpStr) 'gear radius
            tmpStr = CutFirstWord(tmpStr)
            SeventhIdent = FirstWord(tmpStr) 'stroke length

            dgvAdvGear.Rows.Add(gears + 1, FirstIdent, SecondIdent, ThirdIdent, FourthIdent, FifthIdent, SixthIdent, SeventhIdent)
        Next

        'Gear Positions Functions
        dgvAdvGearFunctions.Rows.Clear()
        ' A second block gives one function line per gear, in the same count as the position block
        ' above.
        For gearsfct As Integer = 0 To numAdvGear.Value - 1
            LineNr = NextAfmLine(LineNr + 1)
            tmpStr = arrAFMLines(LineNr)
            tmpStr = Replace(tmpStr, vbTab, " ")
            FirstIdent = FirstWord(tmpStr) 'number of gear
            tmpStr = CutFirstWord(tmpStr)
            SecondIdent = FirstWord(tmpStr) 'brake application time
            tmpStr = CutFirstWord(tmpStr)
            ThirdIdent = FirstWord(tmpStr) 'brake release time
            tmpStr = CutFirstWord(tmpStr)
            FourthIdent = FirstWord(tmpStr) 'pre-extend time
            tmpStr = CutFirstWord(tmpStr)
            SixthIdent = FirstWord(tmpStr) 'pre-extend distance
            tmpStr = CutFirstWord(tmpStr)
            EightIdent = FirstWord(tmpStr) 'tire pressure macro
            tmpStr = CutFirstWord(tmpStr)
            NinthIdent = FirstWord(tmpStr) 'takeoff body angle
            tmpStr = CutFirstWord(tmpStr)
            TenthIdent = FirstWord(tmpStr) 'takeoff angle macro
            tmpStr = CutFirstWord(tmpStr)
            EleventhIdent = FirstWord(tmpStr) 'takeoff extension length
            tmpStr = CutFirstWord(tmpStr)
            TwelfthIdent = FirstWord(tmpStr) 'takeoff slowdown time
            tmpStr = CutFirstWord(tmpStr)
            FifthIdent = FirstWord(tmpStr) 'landing body angle
            tmpStr = CutFirstWord(tmpStr)
            SeventhIdent = FirstWord(tmpStr) 'landing angle macro
            tmpStr = CutFirstWord(tmpStr)
            ThirteenthIdent = FirstWord(tmpStr) 'landing extension function
            tmpStr = CutFirstWord(tmpStr)
            FourteenthIdent = FirstWord(tmpStr) 'landing slowdown time

            ' The Ident variables are filled out of numeric order, but the argument list follows
            ' the order the words were read. Grid columns therefore match the word order of the
            ' file line.
            dgvAdvGearFunctions.Rows.Add(gearsfct + 1, FirstIdent, SecondIdent, ThirdIdent, FourthIdent, SixthIdent, EightIdent, NinthIdent, TenthIdent, EleventhIdent, TwelfthIdent, FifthIdent, SeventhIdent, ThirteenthIdent, FourteenthIdent)
        Next

        'Nosewheel Breakpoints
        LineNr = NextAfmLine(LineNr + 1)
        ' The breakpoint count and its comment text both come from the same line.
        numNosewheelBrakepoints.Value = GetValueFromAfmLine(LineNr)

        txtNoseWheelBrakepointComment.Text = GetCommentFromAfmLine(LineNr)

    End Sub

    Private Sub ReadAdvAeroData()
        ' Loading stays True while the grids and labels are refilled and is cleared at the end.
        Loading = True
        Dim LineNr, SuchCl As Integer
        LineNr = NextAfmLine(1)

        SuchCl = 0
        ' SuchCl becomes the index of the first line containing the table marker. If the marker is
        ' absent it stays 0.
        For i As Integer = 0 To arrAFMLines.Length - 1
            If InStr(arrAFMLines(i), "CLIFT AND CDRAG TABLEs") Then
                SuchCl = i
                Exit For
            End If
        Next
        If SuchCl Then
            ' On success the breakpoint counts, multipliers and arrays set by ReadAdvClCd are
            ' shown, with grid rows numbered from 1.
            If ReadAdvClCd(SuchCl) Then
                lblAdvWingNrMach.Text = "Mach breakpts: " & AdvWingNrMach
                lblAdvWingNrAlpha.Text = "Alpha breakpts: " & AdvWingNrAlpha
                txtAdvWingClMultiplier.Text = AdvWingClMultiplier
                txtAdvWingCdMultiplier.Text = AdvWingCdMultiplier

                dgvAdvMachBreakpoints.Rows.Clear()
                For i As Integer = 0 To AdvWingMach.Length - 1
                    dgvAdvMachBreakpoints.Rows.Add(i + 1, AdvWingMach(i))
                Next i
                dgvAdvAlphaBreakpoints.Rows.Clear()
                For i As Integer = 0 To AdvWingAlpha.Length - 1
                    dgvAdvAlphaBreakpoints.Rows.Add(i + 1, AdvWingAlpha(i))
                Next i


                ' The Cl and Cd grids are filled before the three plots are drawn from the same
                ' data.
                FillAdvWingCl()
                FillAdvWingCd()
                DrawAdvCl(False)
                DrawAdvCd(False)
                DrawAdvCLCD(False)
            Else
                ' When the table block cannot be read, the labels keep their prefixes and the
                ' multiplier boxes and breakpoint grids are emptied.
                lblAdvWingNrMach.Text = "Mach breakpts: "
                lblAdvWingNrAlpha.Text = "Alpha breakpts: "
                txtAdvWingClMultiplier.Text = ""
                txtAdvWingCdMultiplier.Text = ""

                dgvAdvMachBreakpoints.Rows.Clear()
                dgvAdvAlphaBreakpoints.Rows.Clear()
            End If
        End If
        Loading = False
    End Sub
#End Region


End Class
