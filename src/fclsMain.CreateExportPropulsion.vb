' Builds the propulsion block of an exported flight model as one text string, reading multipliers,
' breakpoint grids and thrust, fuel-flow and engine-chart tables from the form's controls and the
' cntPropulsion container. Lines are collected in output order in a fixed-size string array, with
' a write position that advances as each line is finished, then joined with CRLF at the end. The
' multipliers, Mach and altitude breakpoints and the three thrust tables are always written.
' Engine-option lines, alpha data, fuel-flow tables and the engine charts are added only when
' blnHasEngOpt is True, and most of those also only when a grid they read has rows. Table grids
' are read by altitude row and by breakpoint column offset by two, so their shape must match the
' breakpoint grids they are paired with.
Partial Public Class fclsMain
    Inherits Form

    ''' <summary>
    ''' Returns every collected line followed by vbCrLf, so the text ends with a line break. The
    ''' caller decides where the text goes. Grid cells and text boxes are read as they stand when
    ''' the call is made.
    ''' </summary>
    Private Function CreateExportPropulsion() As String
        'This function writes all propulsion data to the flight model file.

        Dim Mach As Single, Alt As Single, Alpha As Single
        ' There is one working value per table. Each value is set again for every cell, so a
        ' non-numeric cell gives 0 rather than the previous cell's value.
        Dim Thrust1 As Single, Thrust2 As Single, Thrust3 As Single
        Dim FuelFlow1 As Single, FuelFlow2 As Single, FuelFlow3 As Single
        Dim i As Integer, j As Integer, Counter As Integer
        ' strData holds the output lines in order, and index is the slot being written. A line
        ' survives only if index is advanced past it, either right away or by the next write's
        ' leading index += 1. Otherwise it is overwritten, or dropped by the resize at the end.
        Dim strData() As String, index As Integer, tempString As String
        Dim ThrustAlphaRatio As Single
        Dim Result As String = ""

        ' Slots 0 to 1000 leave room for 1001 lines, and a longer export raises
        ' IndexOutOfRangeException before any text is returned. As a size guide, with 20 altitude
        ' rows each thrust or fuel-flow table takes about 2 × 20 + 3 = 43 lines, so six such
        ' tables use about 258 lines before the charts are added.
        ReDim strData(1000)
        index = 0
        Counter = 0
        tempString = ""

        Dim Spaces As Integer = 9
        tempString = getSpaces(Spaces, Counter)

        'Write header for propulsion data
        strData(index) = "#"
        index += 1
        strData(index) = "# PROPULSION DATA"
        index += 1
        strData(index) = "#"
        index += 1
        ' The engine-option header line is written whenever blnHasEngOpt is True. Each engopt
        ' keyword line then follows only for its own flag, so with no flag set the header comment
        ' line stands alone.
        If blnHasEngOpt = True Then
            strData(index) = "# ENGINE OPTIONS MUST BE LISTED HERE"
            index += 1
            If engOptFuelFlow = True Then
                strData(index) = "engopt fuelflow"
                index += 1
            End If
            If engOptAdvDynamics = True Then
                strData(index) = "engopt AdvancedDynamics"
                index += 1
            End If
            If engOptAdvThrust = True Then
                strData(index) = "engopt AdvancedThrust"
                index += 1
            End If
        End If
        ' This "#" closes the header block in both the engine-option and plain cases.
        strData(index) = "#"
        index += 1

        ' Builds the six-space indent placed before the two multiplier lines. CDbl raises
        ' InvalidCastException when a text box does not hold a number. Format "#0.000000" keeps at
        ' least one integer digit and six decimals, so a multiplier of 1.2 is written as "
        ' +1.200000   # Thrust multiplier".
        tempString = ""
        For i = 0 To 5
            tempString = tempString & " "
        Next
        'Write Thrust Multiplier

        strData(index) = tempString & "+" & _
            Format(CDbl(cntPropulsion.txtThrustMultiplier.Text), "#0.000000") & "   # Thrust multiplier"
        index += 1

        'Write txtFuelFlowMultiplier
        strData(index) = tempString & "+" & _
            Format(CDbl(txtFuelFlowMultiplier.Text), "#0.000000") & "   # Fuel Flow Multiplier"
        index += 1

        strData(index) = "#"
        index += 1

        'Write Mach breakpoint header for propulsion
        strData(index) = "# MACH BREAKPOINTS"
        index += 1
        strData(index) = "#"
        index += 1

        'Write number of Mach breakpoints
        strData(index) = "+" & Format(ThrustNrMach, "#0.000000") & _
            "  # Number of Mach Breaks"
        ' The count above comes from ThrustNrMach, not from the grid's row count, and is written
        ' as a real number: 5 becomes "+5.000000". The breakpoint line below lists every grid row
        ' regardless, so the file is consistent only when ThrustNrMach equals the grid's row
        ' count.
        index += 1

        'Write Mach breakpoints data
        strData(index) = "#"
        index += 1
        ' All Mach breakpoints go on a single line, built by appending one padded field per grid
        ' row. Cell 1 of each row holds the breakpoint value.
        tempString = ""
        With cntPropulsion.dgvThrMachBreakpoints
            For i = 0 To .Rows.Count - 1
                ' A blank or non-numeric cell is exported as 0 instead of stopping the export.
                If IsNumeric(.Rows(i).Cells(1).Value) Then
                    Mach = CSng(.Rows(i).Cells(1).Value)
                Else
                    Mach = 0
                End If
                ' The padding keeps each field 11 characters wide for values under 100 in size.
                ' For example, 0.8 becomes "  +0.800000" and 12.5 becomes " +12.500000". Negatives
                ' use the minus sign from Format in place of the plus, so -0.5 becomes "
                ' -0.500000". Values of 100 or more take the one-space form and come out wider.
                If Mach >= 0 Then
                    If Mach >= 10 Then
                        tempString &= " +" & Format(Mach, "#0.000000")
                    Else
                        tempString &= "  +" & Format(Mach, "#0.000000")
                    End If
                Else
                    If Mach <= -10 Then
                        tempString &= " " & Format(Mach, "#0.000000")
                    Else
                        tempString &= "  " & Format(Mach, "#0.000000")
                    End If
                End If
            Next i
        End With
        ' An empty Mach grid still writes this line, and it is empty.
        strData(index) = tempString
        index += 1
        strData(index) = "#"
        index += 1

        'Write header for Altitude breakpoint data for propulsion
        strData(index) = "#     ALTITUDE BREAKPOINTS"
        index += 1
        strData(index) = "#"
        index += 1

        'Write number of Altitude breakpoints
        strData(index) = "+" & Format(ThrustNrAlt, "#0.000000") & _
            "  # Number of Alt Break Points"
        ' As with Mach, the count comes from the ThrustNrAlt field, while the line below is built
        ' from the grid rows.
        index += 1

        'Write Altitude breakpoints data
        strData(index) = "#"
        index += 1
        ' Altitudes use the same two-tier padding as Mach, so every altitude of 10 or more takes
        ' the single-space form. For example, 5000 becomes " +5000.000000" and 30000 becomes "
        ' +30000.000000".
        tempString = ""
        With cntPropulsion.dgvThrAltBreakpoints
            For i = 0 To .Rows.Count - 1
                If IsNumeric(.Rows(i).Cells(1).Value) Then
                    Alt = CSng(.Rows(i).Cells(1).Value)
                Else
                    Alt = 0
                End If
                If Alt >= 0 Then
                    If Alt >= 10 Then
                        tempString &= " +" & Format(Alt, "#0.000000")
                    Else
                        tempString &= "  +" & Format(Alt, "#0.000000")
                    End If
                Else
                    If Alt <= -10 Then
                        tempString &= " " & Format(Alt, "#0.000000")
                    Else
                        tempString &= "  " & Format(Alt, "#0.000000")
                    End If
                End If
            Next
        End With
        strData(index) = tempString
        index += 1
        strData(index) = "#"
        index += 1

        'Write header for Alpha breakpoint data for propulsion
        If blnHasEngOpt = True Then
            If cntPropulsion.dgvThrAlphaBreakpoints.RowCount > 0 Then
                strData(index) = "#     Alpha BREAKPOINTS"
                index += 1
                strData(index) = "#"
                index += 1
                'Write number of Alpha breakpoints
                strData(index) = "+" & Format(ThrustNrAlpha, "#0.000000") & _
                    "  # Number of Alpha Break Points"
                ' The alpha count is taken from ThrustNrAlpha in the same way the Mach and
                ' altitude counts come from their fields.
                index += 1
                'Write Alpha breakpoints data
                tempString = ""
                With cntPropulsion.dgvThrAlphaBreakpoints
                    ' Alpha breakpoints share one line and use the same 11-character padding as
                    ' Mach, with cell 1 as the value.
                    For i = 0 To .Rows.Count - 1
                        If IsNumeric(.Rows(i).Cells(1).Value) Then
                            Alpha = CSng(.Rows(i).Cells(1).Value)
                        Else
                            Alpha = 0
                        End If
                        If Alpha >= 0 Then
                            If Alpha >= 10 Then
                                tempString &= " +" & Format(Alpha, "#0.000000")
                            Else
                                tempString &= "  +" & Format(Alpha, "#0.000000")
                            End If
                        Else
                            If Alpha <= -10 Then
                                tempString &= " " & Format(Alpha, "#0.000000")
                            Else
                                tempString &= "  " & Format(Alpha, "#0.000000")
                            End If
                        End If
                    Next
                End With
                strData(index) = tempString
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = "#   THRUST ALPHA FACTOR"
                index += 1
                ' This "#" is left at index without advancing. The loop's first index += 1 keeps
                ' it, and each row's trailing "#" is kept the same way by the next row. After the
                ' last row, the pending "#" is overwritten by the section's closing "#", which has
                ' the same text.
                strData(index) = "#"
                With cntPropulsion.dgvThrAltBreakpoints
                    For i = 0 To .Rows.Count - 1
                        index += 1
                        ' The altitude label concatenates the raw cell value, so it prints as
                        ' entered in the grid rather than in six-decimal form. A Nothing value
                        ' concatenates as an empty string.
                        strData(index) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(i).Cells(1).Value
                        index += 1
                        tempString = ""
                        With cntPropulsion.dgvThrAlphaBreakpoints
                            ' dgvThrustAlpha rows follow the altitude grid, and its columns j + 2
                            ' follow the alpha grid; columns 0 and 1 are not read. It therefore
                            ' needs at least as many rows as altitudes and alpha count + 2
                            ' columns, or Rows(i) or Cells access raises
                            ' ArgumentOutOfRangeException.
                            For j = 0 To .Rows.Count - 1
                                If IsNumeric(cntPropulsion.dgvThrustAlpha.Rows(i).Cells(j + 2).Value) Then
                                    ThrustAlphaRatio = CSng(cntPropulsion.dgvThrustAlpha.Rows(i).Cells(j + 2).Value)
                                Else
                                    ThrustAlphaRatio = 0
                                End If
                                ' Factors use the 11-character padding of the breakpoint lines, so
                                ' 0.95 becomes "  +0.950000".
                                If ThrustAlphaRatio >= 0 Then
                                    If ThrustAlphaRatio >= 10 Then
                                        tempString &= " +" & Format(ThrustAlphaRatio, "#0.000000")
                                    Else
                                        tempString &= "  +" & Format(ThrustAlphaRatio, "#0.000000")
                                    End If
                                Else
                                    If ThrustAlphaRatio <= -10 Then
                                        tempString &= " " & Format(ThrustAlphaRatio, "#0.000000")
                                    Else
                                        tempString &= "  " & Format(ThrustAlphaRatio, "#0.000000")
                                    End If
                                End If
                            Next j
                        End With
                        strData(index) = tempString
                        index += 1
                        strData(index) = "#"
                    Next i
                End With
            End If
        End If
        ' This closes the alpha table by taking its pending slot, or follows the altitude
        ' breakpoints' "#" when no alpha block was written.
        strData(index) = "#"
        index += 1

        'Write header for Thrust 1 ("Thrust at Idle") data for propulsion
        strData(index) = "#    THRST1 - THRUST AT IDLE (THROTL = 0.00)"
        index += 1
        strData(index) = "#"
        With cntPropulsion.dgvThrAltBreakpoints
            ' Each altitude produces an "# Alt:" label line and a line holding one value per Mach
            ' breakpoint. dgvThrust1 is read at row i and column j + 2, so it must have a row per
            ' altitude and Mach count + 2 columns.
            For i = 0 To .Rows.Count - 1
                index += 1
                strData(index) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(i).Cells(1).Value
                index += 1
                tempString = ""
                With cntPropulsion.dgvThrMachBreakpoints
                    For j = 0 To .Rows.Count - 1
                        If IsNumeric(cntPropulsion.dgvThrust1.Rows(i).Cells(j + 2).Value) Then
                            Thrust1 = CSng(cntPropulsion.dgvThrust1.Rows(i).Cells(j + 2).Value)
                        Else
                            Thrust1 = 0
                        End If
                        ' Thrust uses five padding tiers, so every field under 100000 in size is
                        ' 14 characters wide. For example, 2500.5 becomes "  +2500.500000" and
                        ' 7.25 becomes "     +7.250000". Negatives swap the plus for the minus
                        ' sign, so -150 becomes "   -150.000000".
                        If Thrust1 >= 0 Then
                            If Thrust1 >= 10000 Then
                                tempString &= " +" & Format(Thrust1, "#0.000000")
                            ElseIf Thrust1 >= 1000 Then
                                tempString &= "  +" & Format(Thrust1, "#0.000000")
                            ElseIf Thrust1 >= 100 Then
                                tempString &= "   +" & Format(Thrust1, "#0.000000")
                            ElseIf Thrust1 >= 10 Then
                                tempString &= "    +" & Format(Thrust1, "#0.000000")
                            Else
                                tempString &= "     +" & Format(Thrust1, "#0.000000")
                            End If
                        Else
                            If Thrust1 <= -10000 Then
                                tempString &= " " & Format(Thrust1, "#0.000000")
                            ElseIf Thrust1 <= -1000 Then
                                tempString &= "  " & Format(Thrust1, "#0.000000")
                            ElseIf Thrust1 <= -100 Then
                                tempString &= "   " & Format(Thrust1, "#0.000000")
                            ElseIf Thrust1 <= -10 Then
                                tempString &= "    " & Format(Thrust1, "#0.000000")
                            Else
                                tempString &= "     " & Format(Thrust1, "#0.000000")
                            End If
                        End If
                    Next j
                End With
                strData(index) = tempString
                index += 1
                ' The row's closing "#" stays pending at index. The next row's index += 1 keeps
                ' it, and after the last row the section's closing "#" takes the slot.
                strData(index) = "#"
            Next i
        End With
        ' Fills the slot left pending by the last THRST1 row, then advances.
        strData(index) = "#"
        index += 1

        'Write header for Thrust 2 ("Thrust at Military") data for propulsion
        strData(index) = "#    THRST2 - THRUST AT MIL POWER (THROTL = 1.00)"
        index += 1
        strData(index) = "#"
        With cntPropulsion.dgvThrAltBreakpoints
            ' THRST2 follows the THRST1 layout and padding, reading dgvThrust2 at row i and column
            ' j + 2.
            For i = 0 To .Rows.Count - 1
                index += 1
                strData(index) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(i).Cells(1).Value
                index += 1
                tempString = ""
                With cntPropulsion.dgvThrMachBreakpoints
                    For j = 0 To .Rows.Count - 1
                        If IsNumeric(cntPropulsion.dgvThrust2.Rows(i).Cells(j + 2).Value) Then
                            Thrust2 = CSng(cntPropulsion.dgvThrust2.Rows(i).Cells(j + 2).Value)
                        Else
                            Thrust2 = 0
                        End If
                        If Thrust2 >= 0 Then
                            If Thrust2 >= 10000 Then
                                tempString &= " +" & Format(Thrust2, "#0.000000")
                            ElseIf Thrust2 >= 1000 Then
                                tempString &= "  +" & Format(Thrust2, "#0.000000")
                            ElseIf Thrust2 >= 100 Then
                                tempString &= "   +" & Format(Thrust2, "#0.000000")
                            ElseIf Thrust2 >= 10 Then
                                tempString &= "    +" & Format(Thrust2, "#0.000000")
                            Else
                                tempString &= "     +" & Format(Thrust2, "#0.000000")
                            End If
                        Else
                            If Thrust2 <= -10000 Then
                                tempString &= " " & Format(Thrust2, "#0.000000")
                            ElseIf Thrust2 <= -1000 Then
                                tempString &= "  " & Format(Thrust2, "#0.000000")
                            ElseIf Thrust2 <= -100 Then
                                tempString &= "   " & Format(Thrust2, "#0.000000")
                            ElseIf Thrust2 <= -10 Then
                                tempString &= "    " & Format(Thrust2, "#0.000000")
                            Else
                                tempString &= "     " & Format(Thrust2, "#0.000000")
                            End If
                        End If

                    Next j
                End With
                strData(index) = tempString
                index += 1
                strData(index) = "#"
            Next i
        End With
        strData(index) = "#"
        index += 1

        'Write header for Thrust 3 ("Thrust at Full AB") data for propulsion
        strData(index) = "#    THRST3 - THRUST AT FULL AB (THROTL = 1.05)"
        index += 1
        strData(index) = "#"
        With cntPropulsion.dgvThrAltBreakpoints
            ' THRST3 repeats the same layout from dgvThrust3.
            For i = 0 To .Rows.Count - 1
                index += 1
                strData(index) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(i).Cells(1).Value
                index += 1
                tempString = ""
                With cntPropulsion.dgvThrMachBreakpoints
                    For j = 0 To .Rows.Count - 1
                        If IsNumeric(cntPropulsion.dgvThrust3.Rows(i).Cells(j + 2).Value) Then
                            Thrust3 = CSng(cntPropulsion.dgvThrust3.Rows(i).Cells(j + 2).Value)
                        Else
                            Thrust3 = 0
                        End If
                        If Thrust3 >= 0 Then
                            If Thrust3 >= 10000 Then
                                tempString &= " +" & Format(Thrust3, "#0.000000")
                            ElseIf Thrust3 >= 1000 Then
                                tempString &= "  +" & Format(Thrust3, "#0.000000")
                            ElseIf Thrust3 >= 100 Then
                                tempString &= "   +" & Format(Thrust3, "#0.000000")
                            ElseIf Thrust3 >= 10 Then
                                tempString &= "    +" & Format(Thrust3, "#0.000000")
                            Else
                                tempString &= "     +" & Format(Thrust3, "#0.000000")
                            End If
                        Else
                            If Thrust3 <= -10000 Then
                                tempString &= " " & Format(Thrust3, "#0.000000")
                            ElseIf Thrust3 <= -1000 Then
                                tempString &= "  " & Format(Thrust3, "#0.000000")
                            ElseIf Thrust3 <= -100 Then
                                tempString &= "   " & Format(Thrust3, "#0.000000")
                            ElseIf Thrust3 <= -10 Then
                                tempString &= "    " & Format(Thrust3, "#0.000000")
                            Else
                                tempString &= "     " & Format(Thrust3, "#0.000000")
                            End If
                        End If

                    Next j
                End With
                strData(index) = tempString
                index += 1
                ' When blnHasEngOpt is False, this pending "#" is the last line written. The
                ' resize at the end drops it because index is never advanced past it.
                strData(index) = "#"
            Next i
        End With
        'Write "FuelFlow" data for propulsion 
        If blnHasEngOpt = True Then
            'Write header for "Fuel Flow at Idle"
            strData(index) = "#"
            ' The "#" just above fills the slot left pending by the THRST3 loop.
            index += 1
            strData(index) = "#    FUELFLOW1 - FUELFLOW AT IDLE (THROTL = 0.00)"
            index += 1
            strData(index) = "#"
            With cntPropulsion.dgvThrAltBreakpoints
                For i = 0 To .Rows.Count - 1
                    index += 1
                    strData(index) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(i).Cells(1).Value
                    index += 1
                    tempString = ""
                    With cntPropulsion.dgvThrMachBreakpoints
                        For j = 0 To .Rows.Count - 1
                            ' The fuel-flow grids belong to the form itself rather than to
                            ' cntPropulsion. They still use the thrust altitude rows and Mach
                            ' columns (j + 2) and the 14-character thrust padding, so each one
                            ' needs the same shape as dgvThrust1.
                            If IsNumeric(dgvFuelFlow1.Rows(i).Cells(j + 2).Value) Then
                                FuelFlow1 = CSng(dgvFuelFlow1.Rows(i).Cells(j + 2).Value)
                            Else
                                FuelFlow1 = 0
                            End If
                            If FuelFlow1 >= 0 Then
                                If FuelFlow1 >= 10000 Then
                                    tempString &= " +" & Format(FuelFlow1, "#0.000000")
                                ElseIf FuelFlow1 >= 1000 Then
                                    tempString &= "  +" & Format(FuelFlow1, "#0.000000")
                                ElseIf FuelFlow1 >= 100 Then
                                    tempString &= "   +" & Format(FuelFlow1, "#0.000000")
                                ElseIf FuelFlow1 >= 10 Then
                                    tempString &= "    +" & Format(FuelFlow1, "#0.000000")
                                Else
                                    tempString &= "     +" & Format(FuelFlow1, "#0.000000")
                                End If
                            Else
                                If FuelFlow1 <= -10000 Then
                                    tempString &= " " & Format(FuelFlow1, "#0.000000")
                                ElseIf FuelFlow1 <= -1000 Then
                                    tempString &= "  " & Format(FuelFlow1, "#0.000000")
                                ElseIf FuelFlow1 <= -100 Then
                                    tempString &= "   " & Format(FuelFlow1, "#0.000000")
                                ElseIf FuelFlow1 <= -10 Then
                                    tempString &= "    " & Format(FuelFlow1, "#0.000000")
                                Else
                                    tempString &= "     " & Format(FuelFlow1, "#0.000000")
                                End If
                            End If
                        Next j
                    End With
                    strData(index) = tempString
                    index += 1
                    strData(index) = "#"
                Next i
            End With
            'Write header for "Fuel Flow at Mil Power" data
            strData(index) = "#"
            index += 1
            strData(index) = "#    FUELFLOW2 - FUELFLOW AT MIL POWER (THROTL = 1.00)"
            index += 1
            strData(index) = "#"
            With cntPropulsion.dgvThrAltBreakpoints
                For i = 0 To .Rows.Count - 1
                    index += 1
                    strData(index) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(i).Cells(1).Value
                    index += 1
                    tempString = ""
                    With cntPropulsion.dgvThrMachBreakpoints
                        For j = 0 To .Rows.Count - 1
                            ' FUELFLOW2 reads dgvFuelFlow2 in the same altitude-by-Mach layout.
                            If IsNumeric(dgvFuelFlow2.Rows(i).Cells(j + 2).Value) Then
                                FuelFlow2 = CSng(dgvFuelFlow2.Rows(i).Cells(j + 2).Value)
                            Else
                                FuelFlow2 = 0
                            End If
                            If FuelFlow2 >= 0 Then
                                If FuelFlow2 >= 10000 Then
                                    tempString &= " +" & Format(FuelFlow2, "#0.000000")
                                ElseIf FuelFlow2 >= 1000 Then
                                    tempString &= "  +" & Format(FuelFlow2, "#0.000000")
                                ElseIf FuelFlow2 >= 100 Then
                                    tempString &= "   +" & Format(FuelFlow2, "#0.000000")
                                ElseIf FuelFlow2 >= 10 Then
                                    tempString &= "    +" & Format(FuelFlow2, "#0.000000")
                                Else
                                    tempString &= "     +" & Format(FuelFlow2, "#0.000000")
                                End If
                            Else
                                If FuelFlow2 <= -10000 Then
                                    tempString &= " " & Format(FuelFlow2, "#0.000000")
                                ElseIf FuelFlow2 <= -1000 Then
                                    tempString &= "  " & Format(FuelFlow2, "#0.000000")
                                ElseIf FuelFlow2 <= -100 Then
                                    tempString &= "   " & Format(FuelFlow2, "#0.000000")
                                ElseIf FuelFlow2 <= -10 Then
                                    tempString &= "    " & Format(FuelFlow2, "#0.000000")
                                Else
                                    tempString &= "     " & Format(FuelFlow2, "#0.000000")
                                End If
                            End If
                        Next j
                    End With
                    strData(index) = tempString
                    index += 1
                    strData(index) = "#"
                Next i
            End With
            'Write header for "Fuel Flow at Full AB" data
            strData(index) = "#"
            index += 1
            strData(index) = "#    FUELFLOW3 - FUELFLOW AT FULL AB (THROTL = 1.05)"
            index += 1
            strData(index) = "#"
            With cntPropulsion.dgvThrAltBreakpoints
                For i = 0 To .Rows.Count - 1
                    index += 1
                    strData(index) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(i).Cells(1).Value
                    index += 1
                    tempString = ""
                    With cntPropulsion.dgvThrMachBreakpoints
                        For j = 0 To .Rows.Count - 1
                            ' FUELFLOW3 reads dgvFuelFlow3 in the same layout.
                            If IsNumeric(dgvFuelFlow3.Rows(i).Cells(j + 2).Value) Then
                                FuelFlow3 = CSng(dgvFuelFlow3.Rows(i).Cells(j + 2).Value)
                            Else
                                FuelFlow3 = 0
                            End If
                            If FuelFlow3 >= 0 Then
                                If FuelFlow3 >= 10000 Then
                                    tempString &= " +" & Format(FuelFlow3, "#0.000000")
                                ElseIf FuelFlow3 >= 1000 Then
                                    tempString &= "  +" & Format(FuelFlow3, "#0.000000")
                                ElseIf FuelFlow3 >= 100 Then
                                    tempString &= "   +" & Format(FuelFlow3, "#0.000000")
                                ElseIf FuelFlow3 >= 10 Then
                                    tempString &= "    +" & Format(FuelFlow3, "#0.000000")
                                Else
                                    tempString &= "     +" & Format(FuelFlow3, "#0.000000")
                                End If
                            Else
                                If FuelFlow3 <= -10000 Then
                                    tempString &= " " & Format(FuelFlow3, "#0.000000")
                                ElseIf FuelFlow3 <= -1000 Then
                                    tempString &= "  " & Format(FuelFlow3, "#0.000000")
                                ElseIf FuelFlow3 <= -100 Then
                                    tempString &= "   " & Format(FuelFlow3, "#0.000000")
                                ElseIf FuelFlow3 <= -10 Then
                                    tempString &= "    " & Format(FuelFlow3, "#0.000000")
                                Else
                                    tempString &= "     " & Format(FuelFlow3, "#0.000000")
                                End If
                            End If
                        Next j
                    End With
                    strData(index) = tempString
                    index += 1
                    strData(index) = "#"
                Next i
            End With

            ' Advancing here keeps the last fuel-flow row's pending "#", so two "#" lines close
            ' the fuel-flow block.
            index += 1
            strData(index) = "#"
            index += 1

            'Write data for idle thr
            If dgvIdleThrMachBreakpoints.Rows.Count > 0 Then
                strData(index) = "#"
                index += 1
                strData(index) = "# IdleThrottle Chart"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = dgvIdleThrMachBreakpoints.Rows.Count & " # mach breakpoints"
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvIdleThrMachBreakpoints.Rows.Count - 1
                    ' Each Mach value is preceded by three spaces, so breakpoints 0.5 and 0.9 give
                    ' "   0.5   0.9".
                    tempString &= "   " & dgvIdleThrMachBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString
                index += 1

                ' The altitude count follows the Mach breakpoint line directly, with no "#" line
                ' between them.
                strData(index) = dgvIdleThrAltBreakpoints.Rows.Count & " # alt breakpoints"
                index += 1
                tempString = ""
                For i = 0 To dgvIdleThrAltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvIdleThrAltBreakpoints.Rows(i).Cells(1).Value
                Next
                ' The altitude breakpoint line is left at index without advancing. The loop below
                ' starts with index += 1, which keeps it.
                strData(index) = tempString

                For i = 0 To dgvIdleThrAltBreakpoints.Rows.Count - 1
                    index += 1
                    strData(index) = "# Alt: " & dgvIdleThrAltBreakpoints.Rows(i).Cells(1).Value
                    index += 1
                    tempString = ""
                    For j = 0 To dgvIdleThrMachBreakpoints.Rows.Count - 1
                        ' dgvIdleThr is read at row i per altitude and column j + 2 per Mach
                        ' breakpoint, and its values are joined with single spaces. It needs as
                        ' many rows as altitude breakpoints.
                        tempString &= " " & dgvIdleThr.Rows(i).Cells(j + 2).Value
                    Next
                    strData(index) = tempString
                    index += 1
                    strData(index) = "#"
                Next
                ' Advances past the last row's pending "#" and then writes another "#", so the
                ' chart ends with two "#" lines.
                index += 1
                strData(index) = "#"
                index += 1

            End If

            ' The military chart uses the idle chart's layout, built from the dgvMilThr grids.
            If dgvMilThrMachBreakpoints.Rows.Count > 0 Then
                strData(index) = "#"
                index += 1
                strData(index) = "# MilRPM Chart"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = dgvMilThrMachBreakpoints.Rows.Count & " # mach breakpoints"
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvMilThrMachBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvMilThrMachBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString
                index += 1

                strData(index) = dgvMilThrAltBreakpoints.Rows.Count & " # alt breakpoints"
                index += 1
                tempString = ""
                For i = 0 To dgvMilThrAltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvMilThrAltBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString

                For i = 0 To dgvMilThrAltBreakpoints.Rows.Count - 1
                    index += 1
                    strData(index) = "# Alt: " & dgvMilThrAltBreakpoints.Rows(i).Cells(1).Value
                    index += 1
                    tempString = ""
                    For j = 0 To dgvMilThrMachBreakpoints.Rows.Count - 1
                        tempString &= " " & dgvMilThr.Rows(i).Cells(j + 2).Value
                    Next
                    strData(index) = tempString
                    index += 1
                    strData(index) = "#"
                Next
                index += 1
                strData(index) = "#"
                index += 1

            End If


            ' The afterburner chart is gated on its data grid, dgvABThr, having rows. Its counts
            ' and loops use the dgvABThrMachBreakpoints and dgvABThrAltBreakpoints grids, so
            ' dgvABThr needs a row per altitude breakpoint and Mach count + 2 columns.
            If dgvABThr.Rows.Count > 0 Then
                strData(index) = "#"
                index += 1
                strData(index) = "# MaxABRPM Chart"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = dgvABThrMachBreakpoints.Rows.Count & " # mach breakpoints"
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvABThrMachBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvABThrMachBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString
                index += 1

                strData(index) = dgvABThrAltBreakpoints.Rows.Count & " # alt breakpoints"
                index += 1
                tempString = ""
                For i = 0 To dgvABThrAltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvABThrAltBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString

                For i = 0 To dgvABThrAltBreakpoints.Rows.Count - 1
                    index += 1
                    strData(index) = "# Alt: " & dgvABThrAltBreakpoints.Rows(i).Cells(1).Value
                    index += 1
                    tempString = ""
                    For j = 0 To dgvABThrMachBreakpoints.Rows.Count - 1
                        tempString &= " " & dgvABThr.Rows(i).Cells(j + 2).Value
                    Next
                    strData(index) = tempString
                    index += 1
                    strData(index) = "#"
                Next
                index += 1
                strData(index) = "#"
                index += 1

            End If

            ' The nozzle chart uses the same two-dimensional layout, read from the dgvNozzle
            ' grids.
            If dgvNozzleMachBreakpoints.Rows.Count > 0 Then
                strData(index) = "#"
                index += 1
                strData(index) = "# Nozzle Max Chart"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = dgvNozzleMachBreakpoints.Rows.Count & " # mach breakpoints"
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvNozzleMachBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvNozzleMachBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString
                index += 1

                strData(index) = dgvNozzleAltBreakpoints.Rows.Count & " # alt breakpoints"
                index += 1
                tempString = ""
                For i = 0 To dgvNozzleAltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvNozzleAltBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString

                For i = 0 To dgvNozzleAltBreakpoints.Rows.Count - 1
                    index += 1
                    strData(index) = "# Alt: " & dgvNozzleAltBreakpoints.Rows(i).Cells(1).Value
                    index += 1
                    tempString = ""
                    For j = 0 To dgvNozzleMachBreakpoints.Rows.Count - 1
                        tempString &= " " & dgvNozzle.Rows(i).Cells(j + 2).Value
                    Next
                    strData(index) = tempString
                    index += 1
                    strData(index) = "#"
                Next
                index += 1
                strData(index) = "#"
                index += 1

            End If


            ' The rate chart has a single dimension. It writes one line of altitudes from cell 1
            ' and one line of values from cell 2 of the same rows, with no Mach breakpoints.
            If dgvRateAltBreakpoints.Rows.Count > 0 Then
                strData(index) = "#"
                index += 1
                strData(index) = "# a Rate"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = dgvRateAltBreakpoints.Rows.Count & " # alt breakpoints"
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvRateAltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvRateAltBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvRateAltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvRateAltBreakpoints.Rows(i).Cells(2).Value
                Next
                strData(index) = tempString
                index += 1
                strData(index) = "#"
                index += 1


            End If

            ' The P2-P3 chart follows the rate layout, with altitudes from cell 1 and values from
            ' cell 2 of dgvP23AltBreakpoints.
            If dgvP23AltBreakpoints.Rows.Count > 0 Then
                strData(index) = "#"
                index += 1
                ' The doubled quotes put literal quote marks around Function66 in the output line.
                strData(index) = "# ""Function66"" P2 - P3"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = "#"
                index += 1
                strData(index) = dgvP23AltBreakpoints.Rows.Count & " # alt breakpoints"
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvP23AltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvP23AltBreakpoints.Rows(i).Cells(1).Value
                Next
                strData(index) = tempString
                index += 1
                strData(index) = "#"
                index += 1
                tempString = ""
                For i = 0 To dgvP23AltBreakpoints.Rows.Count - 1
                    tempString &= "   " & dgvP23AltBreakpoints.Rows(i).Cells(2).Value
                Next
                strData(index) = tempString
                index += 1


            End If

        End If

        ' Trims the array to the index lines that were finished. An entry written at index without
        ' advancing is not included in the result.
        Array.Resize(strData, index)
        ' Joins the lines with vbCrLf after each one, so "#", "# PROPULSION DATA" and "#" become
        ' "#" CRLF "# PROPULSION DATA" CRLF "#" CRLF.
        For i = 0 To index - 1
            Result &= strData(i) & vbCrLf
        Next
        'Return the final string
        Return Result
    End Function
End Class
