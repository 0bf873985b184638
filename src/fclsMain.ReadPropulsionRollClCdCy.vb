' Parses the wing coefficient tables, the propulsion tables and the roll tables of a flight-model
' text already split into arrLines, storing the values in shared arrays and showing them in the
' form's grids, labels and charts. Parsing is positional: each reader starts from a line index
' and, on success, records where its block began and ended in a pair such as idxWingCY(0)/(1), and
' the next reader starts from that end. ReadClCdCy must run first because it leaves its end line
' in idxPropulsion(0). ReadAeroDataPropulsion starts from there and stores its own end in
' idxPropulsion(1), which ReadAeroDataRoll then picks up before clearing Loading.
Imports F4Utils.Terrain
Imports Outerspace


Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form
#Region "---Declarations---"

    '------AeroDataBody

    '-----Aerodata

    '---Roll / Control Effectiveness------

#End Region

#Region "---Controls---"
#End Region

#Region "---Aerodata---"
    ''' <summary>
    ''' Walks the propulsion blocks in file order, passing CurrentLine through each reader. A reader
    ''' that fails leaves CurrentLine unchanged, so the next reader searches from the same place,
    ''' and that block's controls are emptied so values from a previously loaded file are not left
    ''' on screen.
    ''' </summary>
    Private Sub ReadAeroDataPropulsion()
        '---------first Propulsion---------
        Dim CurrentLine As Integer
        CurrentLine = idxPropulsion(0) '<- Propulsion section header
        ' The group starts disabled and is enabled only if at least one of the three engine
        ' options reads as True; if ReadEngOpt fails, the checkboxes keep whatever state they
        ' already had.
        grpEngOpt.Enabled = False
        If ReadEngOpt(CurrentLine) = True Then
            If engOptFuelFlow = True Then
                chbFuelflow.Checked = True
                grpEngOpt.Enabled = True
            Else
                chbFuelflow.Checked = False
            End If
            If engOptAdvDynamics = True Then
                chbAdvancedDynamics.Checked = True
                grpEngOpt.Enabled = True
            Else
                chbAdvancedDynamics.Checked = False
            End If
            If engOptAdvThrust = True Then
                chbAdvancedThrust.Checked = True
                grpEngOpt.Enabled = True
            Else
                chbAdvancedThrust.Checked = False
            End If

        End If
        ' The breakpoint search starts from the end of the engine options block whether or not
        ' ReadEngOpt succeeded.
        CurrentLine = idxEngOpt(1) 'advanced propulsion Line number
        If ReadThrustBreakpoints(CurrentLine) Then
            cntPropulsion.txtThrustMultiplier.Text = ThrustMultiplier
            txtFuelFlowMultiplier.Text = FuelFlowMultiplier
            cntPropulsion.lblThrustNrMach.Text = "Mach breakpts: " & ThrustNrMach
            cntPropulsion.dgvThrMachBreakpoints.Rows.Clear()
            For i As Integer = 0 To ThrustMach.Length - 1
                ' Each grid row pairs a one-based row number with a breakpoint value, so the third
                ' Mach value appears as row 3.
                cntPropulsion.dgvThrMachBreakpoints.Rows.Add(New Object() {i + 1, ThrustMach(i)})
            Next

            cntPropulsion.lblThrustNrAlt.Text = "Alt breakpts: " & ThrustNrAlt
            cntPropulsion.dgvThrAltBreakpoints.Rows.Clear()
            For i As Integer = 0 To ThrustAlt.Length - 1
                cntPropulsion.dgvThrAltBreakpoints.Rows.Add(New Object() {i + 1, ThrustAlt(i)})
            Next

            ' Continue after the altitude breakpoint list, the last block consumed by
            ' ReadThrustBreakpoints.
            CurrentLine = idxThrAlt(1)
        Else
            cntPropulsion.txtThrustMultiplier.Text = ""
            txtFuelFlowMultiplier.Text = ""
            cntPropulsion.lblThrustNrMach.Text = "Mach breakpts: "
            cntPropulsion.dgvThrMachBreakpoints.Rows.Clear()
            cntPropulsion.dgvThrAltBreakpoints.Rows.Clear()
        End If

        If ReadThrAlpha(CurrentLine) Then
            cntPropulsion.lblPropulsionAlpha.Text = "Alpha"
            cntPropulsion.dgvThrAlphaBreakpoints.Rows.Clear()
            For i As Integer = 0 To ThrustAlpha.Length - 1
                cntPropulsion.dgvThrAlphaBreakpoints.Rows.Add(New Object() {i + 1, ThrustAlpha(i)})
            Next
            cntPropulsion.FillThrustAlpha()
            CurrentLine = idxThrAlpha(1)
        Else
            cntPropulsion.lblPropulsionAlpha.Text = "Alpha. There is no Propulsion Alpha data for this FM"
            cntPropulsion.dgvThrAlphaBreakpoints.Rows.Clear()
            cntPropulsion.dgvThrustAlpha.Rows.Clear()
        End If

        ' On success the search moves past the third thrust table. The three charts are redrawn in
        ' both branches so they match either the new tables or the emptied state.
        If ReadThrust(CurrentLine) Then
            CurrentLine = idxThr3(1)

            cntPropulsion.FillThrust1()
            cntPropulsion.FillThrust2()
            cntPropulsion.FillThrust3()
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

        ' Fuel flow tables are parsed only when the engine options enable them; otherwise the
        ' grids and charts are reset and CurrentLine does not move.
        If engOptFuelFlow = True Then
            If ReadFuelFlow(CurrentLine) Then
                CurrentLine = idxFF3(1)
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

        ' Six blocks follow in a fixed order (idle, mil, AB, nozzle, rate, Func66), each starting
        ' where the last successful one ended. If advanced dynamics is off, none of them is parsed
        ' and every related grid is cleared.
        If engOptAdvDynamics = True Then
            '----Idle - Mil - AB AFTER FUELFLOW!-------------

            If ReadIdleThr(CurrentLine) Then
                CurrentLine = idxIdleThr(1)
                lblIdleThrMachBreak.Text = "Mach breakpts: " & IdleThrNrMach
                lblIdleThrAltBreak.Text = "Alt breakpts: " & IdleThrNrAlt
                FillIdleThr()
            Else
                dgvIdleThrAltBreakpoints.Rows.Clear()
                dgvIdleThrMachBreakpoints.Rows.Clear()
                dgvIdleThr.Rows.Clear()
            End If

            If ReadMilRpm(CurrentLine) Then
                CurrentLine = idxMilRpm(1)
                lblMilThrMachBreak.Text = "Mach breakpts: " & MilThrNrMach
                lblMilThrAltBreak.Text = "Alt breakpts: " & MilThrNrAlt
                FillMilThr()
            Else
                dgvMilThrAltBreakpoints.Rows.Clear()
                dgvMilThrMachBreakpoints.Rows.Clear()
                dgvMilThr.Rows.Clear()
            End If

            If ReadAbRpm(CurrentLine) Then
                CurrentLine = idxAbRpm(1)
                lblABThrMachBreak.Text = "Mach breakpts: " & ABThrNrMach
                lblABThrAltBreak.Text = "Alt breakpts: " & ABThrNrAlt
                FillABThr()
            Else
                dgvABThrAltBreakpoints.Rows.Clear()
                dgvABThrMachBreakpoints.Rows.Clear()
                dgvABThr.Rows.Clear()
            End If


            If ReadNozzle(CurrentLine) Then
                CurrentLine = idxNozzle(1)
                lblNozzleMachBreak.Text = "Mach breakpts: " & NozzleNrMach
                lblNozzleAltBreak.Text = "Alt breakpts: " & NozzleNrAlt
                FillNozzle()
            Else
                dgvNozzleAltBreakpoints.Rows.Clear()
                dgvNozzleMachBreakpoints.Rows.Clear()
                dgvNozzle.Rows.Clear()
            End If


            ' Rate and Func66 update only their altitude breakpoint labels here; on failure only
            ' their breakpoint grids are cleared.
            If ReadRate(CurrentLine) Then
                CurrentLine = idxArate(1)
                lblRateAltBreak.Text = "Alt breakpts: " & RateNrAlt
            Else
                dgvRateAltBreakpoints.Rows.Clear()
            End If

            If ReadFunc66(CurrentLine) Then
                CurrentLine = idxFunc66(1)
                lblP23AltBreak.Text = "Alt breakpts: " & P23NrAlt
            Else
                dgvP23AltBreakpoints.Rows.Clear()

            End If

        Else

            dgvIdleThrAltBreakpoints.Rows.Clear()
            dgvIdleThrMachBreakpoints.Rows.Clear()
            dgvIdleThr.Rows.Clear()

            dgvMilThrAltBreakpoints.Rows.Clear()
            dgvMilThrMachBreakpoints.Rows.Clear()
            dgvMilThr.Rows.Clear()

            dgvABThrAltBreakpoints.Rows.Clear()
            dgvABThrMachBreakpoints.Rows.Clear()
            dgvABThr.Rows.Clear()

            dgvNozzleAltBreakpoints.Rows.Clear()
            dgvNozzleMachBreakpoints.Rows.Clear()
            dgvNozzle.Rows.Clear()

            dgvRateAltBreakpoints.Rows.Clear()
            dgvP23AltBreakpoints.Rows.Clear()

        End If


        ' Record where propulsion parsing stopped so ReadAeroDataRoll can continue from this line.
        idxPropulsion(1) = CurrentLine

    End Sub

    ''' <summary>
    ''' Continues from idxPropulsion(1): first the alpha and dynamic-pressure breakpoint lists, then
    ''' the roll rate table with its multiplier. The rate table is searched from the end of the
    ''' breakpoints only if they were read.
    ''' </summary>
    Private Sub ReadAeroDataRoll()


        Dim CurrentLine As Integer
        CurrentLine = idxPropulsion(1)

        If ReadRollBreakpoints(CurrentLine) Then
            CurrentLine = idxRollBreak(1)
            lblRollNrAlpha.Text = "Alpha breakpts: " & RollNrAlpha
            dgvRollAlphaBreakpoints.Rows.Clear()
            For i As Integer = 0 To RollAlpha.Length - 1
                dgvRollAlphaBreakpoints.Rows.Add(New Object() {i + 1, RollAlpha(i)})
            Next

            lblRollNrQbar.Text = "Qbar breakpts: " & RollNrQbar
            dgvRollQbarBreakpoints.Rows.Clear()
            For i As Integer = 0 To RollQbar.Length - 1
                dgvRollQbarBreakpoints.Rows.Add(New Object() {i + 1, RollQbar(i)})
            Next
        Else
            lblRollNrAlpha.Text = "Alpha breakpts: "
            lblRollNrQbar.Text = "Qbar breakpts: "
            dgvRollAlphaBreakpoints.Rows.Clear()
            dgvRollQbarBreakpoints.Rows.Clear()
        End If


        If ReadRollRate(CurrentLine) Then
            CurrentLine = idxRollRate(1)
            txtRollMultiplier.Text = RollRateMultiplier
            FillRoll()
            ' DrawRoll runs in both branches so the chart matches either the new table or the
            ' cleared grid.
            DrawRoll(False)
        Else
            txtRollMultiplier.Text = ""
            dgvRoll.Rows.Clear()
            DrawRoll(False)
        End If


        ' Loading becomes False only here, after all wing, propulsion and roll controls have been
        ' filled.
        Loading = False

    End Sub

    ''' <summary>
    ''' Reads the Mach and alpha breakpoint lists, then three Mach-by-alpha tables (Cl, Cd, Cy),
    ''' each preceded by a line holding its multiplier. Start and end lines go into the idxWing*
    ''' pairs. No path returns False.
    ''' </summary>
    Private Function ReadClCdCy(ByVal Current As Integer) As Boolean
        '----ClCdCY----
        Dim i, j As Integer

        Current = NextLine(Current + 1) 'go to ClCdCY
        idxWingMach(0) = Current
        WingNrMach = GetValueFromLine(arrLines(Current))
        ' Sizes WingMach to exactly WingNrMach entries; the upper bound is the count minus one.
        ReDim Preserve WingMach(WingNrMach - 1)

        Current = NextLine(Current + 1)
        Dim tempstr As String
        tempstr = arrLines(Current)
        ' Tabs become spaces so FirstWord and CutFirstWord can split the line into values.
        tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
        tempstr = Trim(tempstr)
        Dim idx As Integer
        idx = 0
        ' Values may wrap over several lines. With 5 Mach values given as "0 0.2 0.4" and then
        ' "0.6 0.8", the For loop fills indices 0 to 2, the line runs out and idx is 3. Because 3
        ' is less than 5, the next line is read and the loop resumes at index 3, filling 3 and 4.
        ' Now idx is 5 and the Do loop ends.
        Do
            For i = idx To WingMach.Length - 1
                idx = idx + 1
                WingMach(i) = FirstWord(tempstr)
                tempstr = CutFirstWord(tempstr)
                If tempstr.Length < 1 Then Exit For
            Next
            ' idx counts the values taken so far, so the inner For resumes at the right index on
            ' each new line; when the last value ends a line exactly, this test stops the loop
            ' before another line is read.
            If idx >= WingMach.Length Then Exit Do
            Current = NextLine(Current + 1)
            tempstr = arrLines(Current)
            tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
            tempstr = Trim(tempstr)
        Loop

        ' The end index is the line that held the last Mach value.
        idxWingMach(1) = Current

        Current = NextLine(Current + 1)
        idxWingAlpha(0) = Current
        WingNrAlpha = GetValueFromLine(arrLines(Current))
        ' Same wrapped-list parsing as the Mach list, now sized by the alpha count.
        ReDim Preserve WingAlpha(WingNrAlpha - 1)

        Current = NextLine(Current + 1)
        tempstr = arrLines(Current)
        tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
        tempstr = Trim(tempstr)
        idx = 0
        Do
            For i = idx To WingAlpha.Length - 1
                idx = idx + 1
                WingAlpha(i) = FirstWord(tempstr)
                tempstr = CutFirstWord(tempstr)
                If tempstr.Length < 1 Then Exit For
            Next
            If idx >= WingAlpha.Length Then Exit Do
            Current = NextLine(Current + 1)
            tempstr = arrLines(Current)
            tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
            tempstr = Trim(tempstr)
        Loop

        idxWingAlpha(1) = Current


        Current = NextLine(Current + 1)
        idxWingCL(0) = Current
        WingClMultiplier = GetValueFromLine(arrLines(Current))

        ' VB upper bounds are inclusive, so the array has one more row and column than there are
        ' breakpoints, and only indices 0 to count minus one are filled. No Preserve is used, so
        ' values from a previous load are discarded.
        ReDim WingCl(WingNrMach, WingNrAlpha)
        For i = 0 To WingMach.Length - 1
            ' Each Mach row begins on a new data line and may wrap. With 12 alpha values written 8
            ' per line, row i spans two lines and Current ends on the second.
            Current = NextLine(Current + 1)
            tempstr = arrLines(Current)
            tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
            tempstr = Trim(tempstr)
            idx = 0
            Do
                For j = idx To WingAlpha.Length - 1
                    idx = idx + 1
                    WingCl(i, j) = FirstWord(tempstr)
                    tempstr = CutFirstWord(tempstr)
                    If tempstr.Length < 1 Then Exit For
                Next
                ' WingNrAlpha equals WingAlpha.Length after the earlier ReDim Preserve, so this
                ' ends the row once every alpha column has a value.
                If idx >= WingNrAlpha Then Exit Do
                Current = NextLine(Current + 1)
                tempstr = arrLines(Current)
                tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
                tempstr = Trim(tempstr)
            Loop
        Next
        idxWingCL(1) = Current

        '-------------------------------------------------------------------------------
        ' read Cd values
        '-------------------------------------------------------------------------------
        Current = NextLine(Current + 1)
        idxWingCD(0) = Current
        WingCdMultiplier = GetValueFromLine(arrLines(Current))

        ' Cd uses the same layout as Cl: one row per Mach breakpoint, alpha values across, and the
        ' row may wrap.
        ReDim WingCd(WingNrMach, WingNrAlpha)

        For i = 0 To WingMach.Length - 1
            Current = NextLine(Current + 1)

            tempstr = arrLines(Current)
            tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
            tempstr = Trim(tempstr)
            idx = 0
            Do
                For j = idx To WingAlpha.Length - 1
                    idx = idx + 1
                    WingCd(i, j) = FirstWord(tempstr)
                    tempstr = CutFirstWord(tempstr)
                    If tempstr.Length < 1 Then Exit For
                Next
                If idx >= WingNrAlpha Then Exit Do
                Current = NextLine(Current + 1)
                tempstr = arrLines(Current)
                tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
                tempstr = Trim(tempstr)
            Loop
        Next
        idxWingCD(1) = Current


        '-------------------------------------------------------------------------------
        ' read Cy values
        '-------------------------------------------------------------------------------
        Current = NextLine(Current + 1)
        idxWingCY(0) = Current
        WingCyMultiplier = GetValueFromLine(arrLines(Current))

        ' The side force table uses the same Mach-by-alpha layout and is stored in CyBeta.
        ReDim CyBeta(WingNrMach, WingNrAlpha)
        For i = 0 To WingMach.Length - 1
            Current = NextLine(Current + 1)

            tempstr = arrLines(Current)
            tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
            tempstr = Trim(tempstr)
            idx = 0
            Do
                For j = idx To WingAlpha.Length - 1
                    idx = idx + 1
                    CyBeta(i, j) = FirstWord(tempstr)
                    tempstr = CutFirstWord(tempstr)
                    If tempstr.Length < 1 Then Exit For
                Next
                If idx >= WingNrAlpha Then Exit Do
                Current = NextLine(Current + 1)

                tempstr = arrLines(Current)
                tempstr = Replace(tempstr, vbTab, " ") 'clean "tabs" with "spaces"
                tempstr = Trim(tempstr)
            Loop
        Next


        idxWingCY(1) = Current

        ' The propulsion reader starts its search from the end of the Cy table, so this line ties
        ' the two sections together.
        idxPropulsion(0) = Current

        ' The result is always True, so callers cannot detect a malformed table from it.
        Return True

    End Function

#End Region



End Class
