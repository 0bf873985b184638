' Builds the propulsion section of a text data file from the form's text boxes and grids and
' returns it as one string. CreatePropulsion fills a fixed string array one line at a time, with
' intPropCounter pointing at the next free slot, then trims the array and joins the lines with
' line breaks. Sections come out in a fixed order: header and engopt lines, the two multipliers,
' Mach and altitude breakpoint lists, an optional alpha table, and three thrust tables. Only while
' blnHasEngOpt is set does it go on to the fuel flow tables and the AdvancedDynamics charts. Each
' thrust and fuel flow table has one block per row of the altitude grid, and each block holds one
' value per row of the Mach grid.
Imports F4SharedMem

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates the CREATE-9 propultion section.
    ''' </summary>

    Private Function CreatePropulsion() As String

        'Standard Propulsion section

        Dim stPropulsion() As String, strAct As Object
        ' intPropCounter is the index of the next slot to fill in stPropulsion, and at the end it
        ' is the number of lines kept. Most writes are followed by an increment. The few that are
        ' not rely on the next step to advance first.
        Dim intPropCounter, intActualCount As Integer
        ' Every grid value passes through this one Single before formatting, so the padding
        ' branches below all test the converted number, never the raw cell text.
        Dim cellValue As Single
        Dim spaces As String
        Dim columnswidth As Integer
        Dim c As Integer

        ' Assigning to the function name sets the return value. Starting from an empty string lets
        ' the final loop simply append each kept line.
        CreatePropulsion = ""


        ' Gives 1001 slots, indices 0 to 1000. Writing past index 1000 raises
        ' IndexOutOfRangeException, so the total line count of every section together must fit.
        ' Many breakpoints times many altitude blocks use up slots fastest.
        ReDim stPropulsion(1000)

        intPropCounter = 0
        intActualCount = 0
        spaces = ""


        columnswidth = 9

        spaces = getSpaces(columnswidth, intActualCount)
        ' Section banners are three literal lines: a dashed rule, a title and another rule. The
        ' same rule text recurs throughout, so the output can be scanned by eye.
        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1
        stPropulsion(intPropCounter) = "# PROPULSION DATA"
        intPropCounter += 1
        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1

        ' blnHasEngOpt gates these option lines and, further down, the alpha table, the fuel flow
        ' tables and every AdvancedDynamics chart. With it set but none of the three option flags
        ' true, only the comment line below is written.
        If blnHasEngOpt = True Then
            stPropulsion(intPropCounter) = "# ENGINE OPTIONS MUST BE LISTED HERE"
            intPropCounter += 1

            'check which engine options are used
            If engOptFuelFlow = True Then
                ' Option lines always come out in the order fuelflow, AdvancedDynamics,
                ' AdvancedThrust, one line each. The fuelflow and AdvancedDynamics flags are also
                ' tested again later to decide which tables follow.
                stPropulsion(intPropCounter) = "engopt fuelflow"
                intPropCounter += 1
            End If

            If engOptAdvDynamics = True Then
                stPropulsion(intPropCounter) = "engopt AdvancedDynamics"
                intPropCounter += 1
            End If

            If engOptAdvThrust = True Then
                stPropulsion(intPropCounter) = "engopt AdvancedThrust"
                intPropCounter += 1
            End If

        End If

#Region "Thrust multiplier and Fuel Flow multiplier"

        ' A lone "#" separates the option lines (or the header, when there are none) from the
        ' multipliers.
        stPropulsion(intPropCounter) = "#"
        intPropCounter += 1

        spaces = ""

        ' Builds a six-space indent for the two multiplier lines. A thrust multiplier of 1.05
        ' comes out as "      +1.050000   # Thrust multiplier".
        For c = 0 To 5
            spaces = spaces + " "
        Next

        ' CDbl throws InvalidCastException on text it cannot convert, such as an empty box, and
        ' that stops the whole section. The "+" is prefixed literally because the "#0.000000"
        ' pattern only ever prints a sign for negatives.
        stPropulsion(intPropCounter) = spaces + "+" + Format(CDbl(cntPropulsion.txtThrustMultiplier.Text), "#0.000000") + "   # Thrust multiplier"
        intPropCounter += 1
        ' The fuel flow multiplier box is read from the form itself, while the thrust multiplier
        ' comes from the cntPropulsion control. Both use the same six-decimal format and the same
        ' indent.
        stPropulsion(intPropCounter) = spaces + "+" + Format(CDbl(txtFuelFlowMultiplier.Text), "#0.000000") + "   # Fuel Flow Multiplier"
        intPropCounter += 1


#End Region

#Region "Mach Breakpoints"

        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "# MACH BREAKPOINTS"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1


        ' The count comes from ThrustNrMach and is printed as a signed decimal, so 12 becomes
        ' "+12.000000". Nothing here compares it with the Mach grid's row count, which is what
        ' actually decides how many values are written below.
        stPropulsion(intPropCounter) = "+" + Format(ThrustNrMach, "#0.000000") + "  # Number of Mach Breaks"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#"
        intPropCounter += 1


        ' strAct accumulates one output row of values. It is reset after each flushed row and at
        ' the start of every list or block.
        strAct = ""
        For c = 0 To cntPropulsion.dgvThrMachBreakpoints.Rows.Count - 1
            ' Each breakpoint is taken from column 1 of its grid row. Anything IsNumeric rejects
            ' is written as zero rather than skipped, so the number of values written always
            ' equals the row count.
            If IsNumeric(cntPropulsion.dgvThrMachBreakpoints.Rows(c).Cells(1).Value) Then
                cellValue = CSng(cntPropulsion.dgvThrMachBreakpoints.Rows(c).Cells(1).Value)
            Else
                cellValue = 0
            End If

            ' The padding gives every entry an eleven-character field for magnitudes below 100.
            ' For example, 12.5 gives " +12.500000", 0.85 gives "  +0.850000", -0.5 gives "
            ' -0.500000" (Format supplies the minus) and -12.5 gives " -12.500000". A value of 100
            ' or more widens its field by one character per extra digit.
            If cellValue >= 0 Then
                If cellValue >= 10 Then
                    strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                Else
                    strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                End If

            Else
                ' Negative values get no literal sign because Format already prints the minus.
                ' That is why this branch pads one space less than the positive one for the same
                ' magnitude.
                If cellValue <= -10 Then
                    strAct = strAct + " " + Format(cellValue, "#0.000000")
                Else
                    strAct = strAct + "  " + Format(cellValue, "#0.000000")
                End If
            End If


            ' A row is flushed after the 10th, 20th, 30th, 40th and 50th value, giving ten values
            ' per line. With 23 breakpoints the rows hold 10, 10 and 3 values. From the 51st value
            ' on there are no more breaks, so all remaining values share the last line.
            If (c = 9 Or c = 19 Or c = 29 Or c = 39 Or c = 49) Then
                stPropulsion(intPropCounter) = strAct
                intPropCounter += 1
                strAct = ""
            End If
        Next

        ' Writes whatever is left as the final row. When the count is an exact multiple of ten, up
        ' to fifty, strAct is empty here and an empty line is written. An empty grid yields just
        ' that empty line.
        stPropulsion(intPropCounter) = strAct
        intPropCounter += 1

#End Region

#Region "Thrust Alt BreakPoints Breakpoints"

        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#     ALTITUDE BREAKPOINTS"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1


        ' The altitude count comes from ThrustNrAlt, with the same signed format as the Mach
        ' count.
        stPropulsion(intPropCounter) = "+" + Format(ThrustNrAlt, "#0.000000") + "  # Number of Alt Break Points"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#"
        intPropCounter += 1

        strAct = ""

        ' The altitude list uses the same column, zero substitution, padding and ten-per-row
        ' layout as the Mach list. This grid's row count also sets how many altitude blocks every
        ' table section below writes.
        For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1
            If IsNumeric(cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value) Then
                cellValue = CSng(cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value)
            Else
                cellValue = 0
            End If


            If cellValue >= 0 Then
                If cellValue >= 10 Then
                    strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                Else
                    strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                End If

            Else
                If cellValue <= -10 Then
                    strAct = strAct + " " + Format(cellValue, "#0.000000")
                Else
                    strAct = strAct + "  " + Format(cellValue, "#0.000000")
                End If
            End If

            ' Same ten-per-row flush as the Mach list, keyed on the altitude index c.
            If (c = 9 Or c = 19 Or c = 29 Or c = 39 Or c = 49) Then
                stPropulsion(intPropCounter) = strAct
                intPropCounter += 1
                strAct = ""
            End If

        Next

        ' Flushes the last altitude row. It can be empty for the same multiple-of-ten counts as
        ' the Mach list.
        stPropulsion(intPropCounter) = strAct
        intPropCounter += 1

        ' This "#" is followed straight by the alpha title when that table is written; there is no
        ' dashed rule above it.
        stPropulsion(intPropCounter) = "#"
        intPropCounter += 1
#End Region

#Region "Thrust Alpha BreakPoints Breakpoints"

        'only create thrust alpham breakpoints if engine options are active
        If blnHasEngOpt = True Then

            ' The alpha section appears only with engine options on and at least one alpha
            ' breakpoint. Otherwise the "#" above leads directly into the idle thrust banner.
            If cntPropulsion.dgvThrAlphaBreakpoints.RowCount > 0 Then
                stPropulsion(intPropCounter) = "#     Alpha BREAKPOINTS"
                intPropCounter += 1

                stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                intPropCounter += 1


                ' The alpha count comes from ThrustNrAlpha. Unlike the Mach and altitude counts,
                ' no "#" line follows it before the values.
                stPropulsion(intPropCounter) = "+" + Format(ThrustNrAlpha, "#0.000000") + "  # Number of Alpha Break Points"
                intPropCounter += 1

                strAct = ""
                For c = 0 To cntPropulsion.dgvThrAlphaBreakpoints.Rows.Count - 1
                    If IsNumeric(cntPropulsion.dgvThrAlphaBreakpoints.Rows(c).Cells(1).Value) Then
                        cellValue = CSng(cntPropulsion.dgvThrAlphaBreakpoints.Rows(c).Cells(1).Value)
                    Else
                        cellValue = 0
                    End If


                    If cellValue >= 0 Then
                        If cellValue >= 10 Then
                            strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                        End If

                    Else
                        If cellValue <= -10 Then
                            strAct = strAct + " " + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "  " + Format(cellValue, "#0.000000")
                        End If
                    End If

                    ' Alpha values wrap at the same ten-per-row points as the other breakpoint
                    ' lists.
                    If (c = 9 Or c = 19 Or c = 29 Or c = 39 Or c = 49) Then
                        stPropulsion(intPropCounter) = strAct
                        intPropCounter += 1
                        strAct = ""
                    End If
                Next

                stPropulsion(intPropCounter) = strAct
                intPropCounter += 1

                ' The alpha breakpoint list is followed directly by the alpha factor table's
                ' banner.
                stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                intPropCounter += 1


                stPropulsion(intPropCounter) = "#   THRUST ALPHA FACTOR"
                intPropCounter += 1

                ' This rule is written without advancing the counter. The first advance inside the
                ' loop moves past it, so it is kept.
                stPropulsion(intPropCounter) = "#-----------------------------------------------------"

                ' One block per altitude row, each listing dgvThrustAlpha row c across the alpha
                ' breakpoints. dgvThrustAlpha must have at least as many rows as the altitude grid
                ' and at least alpha count plus two columns, or the row or cell indexing throws
                ' ArgumentOutOfRangeException.
                For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1

                    intPropCounter += 1
                    ' The altitude label joins the raw cell value with &, so it shows as stored
                    ' (for example "# Alt: 10000"). Unlike the data rows, it is not padded or
                    ' signed.
                    stPropulsion(intPropCounter) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value
                    intPropCounter += 1

                    strAct = ""

                    For i = 0 To cntPropulsion.dgvThrAlphaBreakpoints.Rows.Count - 1


                        ' Cells(i + 2) skips the first two columns of the table grid, so alpha
                        ' breakpoint i is read from column i + 2. The values get the same
                        ' eleven-character padding as the breakpoint lists.
                        If IsNumeric(cntPropulsion.dgvThrustAlpha.Rows(c).Cells(i + 2).Value) Then
                            cellValue = CSng(cntPropulsion.dgvThrustAlpha.Rows(c).Cells(i + 2).Value)
                        Else
                            cellValue = 0
                        End If


                        If cellValue >= 0 Then
                            If cellValue >= 10 Then
                                strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                            Else
                                strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                            End If

                        Else
                            If cellValue <= -10 Then
                                strAct = strAct + " " + Format(cellValue, "#0.000000")
                            Else
                                strAct = strAct + "  " + Format(cellValue, "#0.000000")
                            End If
                        End If

                        ' Here the break test uses the inner index i, so each altitude block wraps
                        ' its own values at ten per line, independent of the outer loop.
                        If (i = 9 Or i = 19 Or i = 29 Or i = 39 Or i = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            strAct = ""
                            intPropCounter += 1
                        End If

                    Next

                    ' Writes the block's last row. It is empty when the alpha count is a multiple
                    ' of ten up to fifty.
                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                    ' This "#" is left at the current slot. The next pass's first advance keeps
                    ' it, but after the last pass the counter is not advanced, so the idle thrust
                    ' rule below takes that slot.
                    stPropulsion(intPropCounter) = "#"
                Next
            End If
        End If

#End Region

#Region "Thrust Idle"

        ' When the alpha table was written, this rule reuses the slot that held its final "#".
        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#    THRST1 - THRUST AT IDLE (THROTL = 0.00)"
        intPropCounter += 1

        ' This rule is again written without an advance; the loop's first increment keeps it.
        stPropulsion(intPropCounter) = "#-----------------------------------------------------"

        ' Idle thrust table: one block per altitude row. dgvThrust1 row c holds that altitude's
        ' values, with Mach breakpoint i in column i + 2. dgvThrust1 therefore needs at least the
        ' altitude count in rows and the Mach count plus two in columns.
        For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1

            intPropCounter += 1
            stPropulsion(intPropCounter) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value
            intPropCounter += 1

            strAct = ""
            For i = 0 To cntPropulsion.dgvThrMachBreakpoints.Rows.Count - 1


                If IsNumeric(cntPropulsion.dgvThrust1.Rows(c).Cells(i + 2).Value) Then
                    cellValue = CSng(cntPropulsion.dgvThrust1.Rows(c).Cells(i + 2).Value)
                Else
                    cellValue = 0
                End If


                ' Thrust values get a fourteen-character field for magnitudes below 100000. For
                ' example, 12345.5 gives " +12345.500000", 250 gives "   +250.000000" and 5 gives
                ' "     +5.000000". A value of 100000 or more widens its field.
                If cellValue >= 0 Then
                    If cellValue >= 10000 Then
                        strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 1000 Then
                        strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 100 Then
                        strAct = strAct + "   " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 10 Then
                        strAct = strAct + "    " + "+" + Format(cellValue, "#0.000000")
                    Else
                        strAct = strAct + "     " + "+" + Format(cellValue, "#0.000000")
                    End If

                Else
                    ' The negative bands mirror the positive ones, one space less each time
                    ' because Format prints the minus. For example, -1500 gives "  -1500.000000",
                    ' which is still fourteen characters.
                    If cellValue <= -10000 Then
                        strAct = strAct + " " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -1000 Then
                        strAct = strAct + "  " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -100 Then
                        strAct = strAct + "   " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -10 Then
                        strAct = strAct + "    " + Format(cellValue, "#0.000000")
                    Else
                        strAct = strAct + "     " + Format(cellValue, "#0.000000")
                    End If
                End If

                ' Thrust rows wrap at ten Mach values, using the same index list as every other
                ' loop.
                If (i = 9 Or i = 19 Or i = 29 Or i = 39 Or i = 49) Then
                    stPropulsion(intPropCounter) = strAct
                    strAct = ""
                    intPropCounter += 1
                End If

            Next

            stPropulsion(intPropCounter) = strAct
            intPropCounter += 1

            ' Each altitude's closing "#" is kept by the next pass's advance. After the last
            ' altitude, the mil-thrust rule below overwrites it.
            stPropulsion(intPropCounter) = "#"
        Next

#End Region

#Region "Thrust Mil"

        ' This rule lands on the slot holding the idle table's last "#".
        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#    THRST2 - THRUST AT MIL POWER (THROTL = 1.00)"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#-----------------------------------------------------"

        ' Military power table: same altitude-by-Mach indexing, size requirements and
        ' fourteen-character padding as the idle table, read from dgvThrust2.
        For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1

            intPropCounter += 1
            stPropulsion(intPropCounter) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value
            intPropCounter += 1

            strAct = ""
            For i = 0 To cntPropulsion.dgvThrMachBreakpoints.Rows.Count - 1


                If IsNumeric(cntPropulsion.dgvThrust2.Rows(c).Cells(i + 2).Value) Then
                    cellValue = CSng(cntPropulsion.dgvThrust2.Rows(c).Cells(i + 2).Value)
                Else
                    cellValue = 0
                End If


                ' Same five magnitude bands as the idle table, so a column of mixed values like
                ' 9.5 and 12000 still lines up.
                If cellValue >= 0 Then
                    If cellValue >= 10000 Then
                        strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 1000 Then
                        strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 100 Then
                        strAct = strAct + "   " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 10 Then
                        strAct = strAct + "    " + "+" + Format(cellValue, "#0.000000")
                    Else
                        strAct = strAct + "     " + "+" + Format(cellValue, "#0.000000")
                    End If

                Else
                    If cellValue <= -10000 Then
                        strAct = strAct + " " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -1000 Then
                        strAct = strAct + "  " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -100 Then
                        strAct = strAct + "   " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -10 Then
                        strAct = strAct + "    " + Format(cellValue, "#0.000000")
                    Else
                        strAct = strAct + "     " + Format(cellValue, "#0.000000")
                    End If
                End If

                ' Ten Mach values per line, keyed on the inner index i.
                If (i = 9 Or i = 19 Or i = 29 Or i = 39 Or i = 49) Then
                    stPropulsion(intPropCounter) = strAct
                    strAct = ""
                    intPropCounter += 1
                End If

            Next

            stPropulsion(intPropCounter) = strAct
            intPropCounter += 1

            ' As in the idle table, the last altitude's "#" is overwritten by the next banner
            ' rule.
            stPropulsion(intPropCounter) = "#"
        Next

#End Region

#Region "AB"

        stPropulsion(intPropCounter) = "#-----------------------------------------------------"
        intPropCounter += 1

        ' Afterburner table, read from dgvThrust3 with the same layout as the other two thrust
        ' tables.
        stPropulsion(intPropCounter) = "#    THRST3 - THRUST AT FULL AB (THROTL = 1.05)"
        intPropCounter += 1

        stPropulsion(intPropCounter) = "#-----------------------------------------------------"

        ' Needs dgvThrust3 to have at least the altitude count in rows and the Mach count plus two
        ' in columns.
        For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1

            intPropCounter += 1
            stPropulsion(intPropCounter) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value
            intPropCounter += 1

            strAct = ""
            For i = 0 To cntPropulsion.dgvThrMachBreakpoints.Rows.Count - 1


                If IsNumeric(cntPropulsion.dgvThrust3.Rows(c).Cells(i + 2).Value) Then
                    cellValue = CSng(cntPropulsion.dgvThrust3.Rows(c).Cells(i + 2).Value)
                Else
                    cellValue = 0
                End If


                ' Same fourteen-character banding as the idle and mil tables.
                If cellValue >= 0 Then
                    If cellValue >= 10000 Then
                        strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 1000 Then
                        strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 100 Then
                        strAct = strAct + "   " + "+" + Format(cellValue, "#0.000000")
                    ElseIf cellValue >= 10 Then
                        strAct = strAct + "    " + "+" + Format(cellValue, "#0.000000")
                    Else
                        strAct = strAct + "     " + "+" + Format(cellValue, "#0.000000")
                    End If

                Else
                    If cellValue <= -10000 Then
                        strAct = strAct + " " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -1000 Then
                        strAct = strAct + "  " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -100 Then
                        strAct = strAct + "   " + Format(cellValue, "#0.000000")
                    ElseIf cellValue <= -10 Then
                        strAct = strAct + "    " + Format(cellValue, "#0.000000")
                    Else
                        strAct = strAct + "     " + Format(cellValue, "#0.000000")
                    End If
                End If

                ' Ten values per line within each altitude block.
                If (i = 9 Or i = 19 Or i = 29 Or i = 39 Or i = 49) Then
                    stPropulsion(intPropCounter) = strAct
                    strAct = ""
                    intPropCounter += 1
                End If

            Next

            stPropulsion(intPropCounter) = strAct
            intPropCounter += 1

            ' The final afterburner "#" sits at the unadvanced slot. With engine options off, the
            ' trim at the end drops it. With them on but fuel flow off, the step before the P2/P3
            ' region keeps it. With fuel flow on, the first fuel flow rule overwrites it.
            stPropulsion(intPropCounter) = "#"

        Next

#End Region

#Region "FuelFlow"

        'only create fuelflow if engine options are active; the tables belong to "engopt fuelflow"
        If blnHasEngOpt = True Then
            If engOptFuelFlow = True Then

            ' This rule takes the slot of the last afterburner "#".
            stPropulsion(intPropCounter) = "#-----------------------------------------------------"
            intPropCounter += 1

            stPropulsion(intPropCounter) = "#    FUELFLOW1 - FUELFLOW AT IDLE (THROTL = 0.00)"
            intPropCounter += 1

            stPropulsion(intPropCounter) = "#-----------------------------------------------------"

            ' The three fuel flow tables are grids on the form itself (dgvFuelFlow1 to
            ' dgvFuelFlow3), but their loops are bounded by cntPropulsion's altitude and Mach
            ' grids. Each table needs at least that many rows, and Mach count plus two columns.
            For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1

                intPropCounter += 1
                stPropulsion(intPropCounter) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value
                intPropCounter += 1

                strAct = ""
                For i = 0 To cntPropulsion.dgvThrMachBreakpoints.Rows.Count - 1

                    ' Column i + 2 holds Mach breakpoint i, as in the thrust tables. Any value
                    ' IsNumeric rejects becomes zero.
                    If IsNumeric(dgvFuelFlow1.Rows(c).Cells(i + 2).Value) Then
                        cellValue = CSng(dgvFuelFlow1.Rows(c).Cells(i + 2).Value)
                    Else
                        cellValue = 0
                    End If


                    ' Fuel flow uses the same fourteen-character bands as thrust. For example, 850
                    ' gives "   +850.000000" and 12000 gives " +12000.000000".
                    If cellValue >= 0 Then
                        If cellValue >= 10000 Then
                            strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 1000 Then
                            strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 100 Then
                            strAct = strAct + "   " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 10 Then
                            strAct = strAct + "    " + "+" + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "     " + "+" + Format(cellValue, "#0.000000")
                        End If

                    Else
                        If cellValue <= -10000 Then
                            strAct = strAct + " " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -1000 Then
                            strAct = strAct + "  " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -100 Then
                            strAct = strAct + "   " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -10 Then
                            strAct = strAct + "    " + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "     " + Format(cellValue, "#0.000000")
                        End If
                    End If

                    ' Ten values per line, keyed on the Mach index.
                    If (i = 9 Or i = 19 Or i = 29 Or i = 39 Or i = 49) Then
                        stPropulsion(intPropCounter) = strAct
                        strAct = ""
                        intPropCounter += 1
                    End If

                Next

                stPropulsion(intPropCounter) = strAct
                intPropCounter += 1

                ' This "#" is kept by the next pass's advance. The last one is overwritten by the
                ' FUELFLOW2 rule.
                stPropulsion(intPropCounter) = "#"
            Next


            ' This rule takes the slot of FUELFLOW1's last "#".
            stPropulsion(intPropCounter) = "#-----------------------------------------------------"
            intPropCounter += 1

            stPropulsion(intPropCounter) = "#    FUELFLOW2 - FUELFLOW AT MIL POWER (THROTL = 1.00)"
            intPropCounter += 1

            stPropulsion(intPropCounter) = "#-----------------------------------------------------"

            ' Mil-power fuel flow from dgvFuelFlow2, with the same bounds and indexing as
            ' FUELFLOW1.
            For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1

                intPropCounter += 1
                stPropulsion(intPropCounter) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value
                intPropCounter += 1

                strAct = ""
                For i = 0 To cntPropulsion.dgvThrMachBreakpoints.Rows.Count - 1

                    If IsNumeric(dgvFuelFlow2.Rows(c).Cells(i + 2).Value) Then
                        cellValue = CSng(dgvFuelFlow2.Rows(c).Cells(i + 2).Value)
                    Else
                        cellValue = 0
                    End If


                    ' Same padding bands as every other thrust and fuel flow table.
                    If cellValue >= 0 Then
                        If cellValue >= 10000 Then
                            strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 1000 Then
                            strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 100 Then
                            strAct = strAct + "   " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 10 Then
                            strAct = strAct + "    " + "+" + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "     " + "+" + Format(cellValue, "#0.000000")
                        End If

                    Else
                        If cellValue <= -10000 Then
                            strAct = strAct + " " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -1000 Then
                            strAct = strAct + "  " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -100 Then
                            strAct = strAct + "   " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -10 Then
                            strAct = strAct + "    " + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "     " + Format(cellValue, "#0.000000")
                        End If
                    End If

                    ' Ten values per line.
                    If (i = 9 Or i = 19 Or i = 29 Or i = 39 Or i = 49) Then
                        stPropulsion(intPropCounter) = strAct
                        strAct = ""
                        intPropCounter += 1
                    End If

                Next

                stPropulsion(intPropCounter) = strAct
                intPropCounter += 1

                stPropulsion(intPropCounter) = "#"
            Next

            ' This rule takes the slot of FUELFLOW2's last "#".
            stPropulsion(intPropCounter) = "#-----------------------------------------------------"
            intPropCounter += 1

            stPropulsion(intPropCounter) = "#    FUELFLOW3 - FUELFLOW AT FULL AB (THROTL = 1.05)"
            intPropCounter += 1

            stPropulsion(intPropCounter) = "#-----------------------------------------------------"

            ' Full-afterburner fuel flow from dgvFuelFlow3, with the same bounds and indexing as
            ' the other two.
            For c = 0 To cntPropulsion.dgvThrAltBreakpoints.Rows.Count - 1

                intPropCounter += 1
                stPropulsion(intPropCounter) = "# Alt: " & cntPropulsion.dgvThrAltBreakpoints.Rows(c).Cells(1).Value
                intPropCounter += 1

                strAct = ""
                For i = 0 To cntPropulsion.dgvThrMachBreakpoints.Rows.Count - 1

                    If IsNumeric(dgvFuelFlow3.Rows(c).Cells(i + 2).Value) Then
                        cellValue = CSng(dgvFuelFlow3.Rows(c).Cells(i + 2).Value)
                    Else
                        cellValue = 0
                    End If


                    ' Same fourteen-character banding as the other fuel flow tables.
                    If cellValue >= 0 Then
                        If cellValue >= 10000 Then
                            strAct = strAct + " " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 1000 Then
                            strAct = strAct + "  " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 100 Then
                            strAct = strAct + "   " + "+" + Format(cellValue, "#0.000000")
                        ElseIf cellValue >= 10 Then
                            strAct = strAct + "    " + "+" + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "     " + "+" + Format(cellValue, "#0.000000")
                        End If

                    Else
                        If cellValue <= -10000 Then
                            strAct = strAct + " " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -1000 Then
                            strAct = strAct + "  " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -100 Then
                            strAct = strAct + "   " + Format(cellValue, "#0.000000")
                        ElseIf cellValue <= -10 Then
                            strAct = strAct + "    " + Format(cellValue, "#0.000000")
                        Else
                            strAct = strAct + "     " + Format(cellValue, "#0.000000")
                        End If
                    End If

                    ' Ten values per line.
                    If (i = 9 Or i = 19 Or i = 29 Or i = 39 Or i = 49) Then
                        stPropulsion(intPropCounter) = strAct
                        strAct = ""
                        intPropCounter += 1
                    End If

                Next

                stPropulsion(intPropCounter) = strAct
                intPropCounter += 1

                ' This last "#" is kept by the step that opens the P2/P3 region.
                stPropulsion(intPropCounter) = "#"
            Next
            End If

#End Region


#Region "P2 P3 Breakpoints"
            ' Steps past the '#' left by the last FUELFLOW3 (or thrust) pass, so it is kept, then
            ' adds a second '#'. Everything below is still inside the engine-options block.
            intPropCounter += 1
            ' Together with the kept "#" above, this leaves two "#" lines between the last table
            ' and the first AdvancedDynamics chart.
            stPropulsion(intPropCounter) = "#"
            intPropCounter += 1


            'engine options need to be active to create the below sections.

            If engOptAdvDynamics = True Then

                'check if idle throttle is used
                If dgvIdleThrMachBreakpoints.Rows.Count > 0 Then
                    ' The idle throttle chart is written only with AdvancedDynamics set and at
                    ' least one row in its Mach grid. Its altitude grid is not checked before
                    ' being read.
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "# IdleThrottle Chart"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    'mach
                    stPropulsion(intPropCounter) = dgvIdleThrMachBreakpoints.Rows.Count & " # mach breakpoints"
                    intPropCounter += 1

                    ' This "#" separates the Mach count from the Mach list. No such line separates
                    ' the altitude count from its list below.
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    ' The charts from here on print counts as plain integers ("7 # mach
                    ' breakpoints") and cell values exactly as stored, joined with &. There is no
                    ' sign, padding or zero substitution, and breakpoints are separated by three
                    ' spaces.
                    strAct = ""
                    For x = 0 To dgvIdleThrMachBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvIdleThrMachBreakpoints.Rows(x).Cells(1).Value
                        ' Same ten-per-line wrap as the thrust lists.
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                    'alt
                    stPropulsion(intPropCounter) = dgvIdleThrAltBreakpoints.Rows.Count & " # alt breakpoints"
                    intPropCounter += 1

                    ' The altitude list follows its count line directly.
                    strAct = ""
                    For x = 0 To dgvIdleThrAltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvIdleThrAltBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    ' The last altitude row is written without advancing; the first advance in the
                    ' loop below keeps it.
                    stPropulsion(intPropCounter) = strAct

                    ' One block per altitude row. dgvIdleThr row i supplies the values, with Mach
                    ' breakpoint z in column z + 2, separated by single spaces. dgvIdleThr needs
                    ' at least that many rows and Mach count plus two columns.
                    For i = 0 To dgvIdleThrAltBreakpoints.Rows.Count - 1
                        intPropCounter += 1
                        stPropulsion(intPropCounter) = "# Alt: " & dgvIdleThrAltBreakpoints.Rows(i).Cells(1).Value
                        intPropCounter += 1

                        strAct = ""
                        For z = 0 To dgvIdleThrMachBreakpoints.Rows.Count - 1
                            strAct = strAct + " " & dgvIdleThr.Rows(i).Cells(z + 2).Value
                            ' Chart rows wrap at ten values, keyed on the Mach index z.
                            If (z = 9 Or z = 19 Or z = 29 Or z = 39 Or z = 49) Then
                                stPropulsion(intPropCounter) = strAct
                                strAct = ""
                                intPropCounter += 1
                            End If

                        Next

                        stPropulsion(intPropCounter) = strAct
                        intPropCounter += 1

                        ' This "#" is kept by the next pass's advance, or after the last pass by
                        ' the step below.
                        stPropulsion(intPropCounter) = "#"

                    Next

                    ' Steps past the last altitude's "#" and adds another, so the chart ends with
                    ' two "#" lines before the next banner.
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                End If

                ' The MilRPM chart is gated on its own Mach grid having rows and is read from
                ' dgvMilThr. It has the same unformatted layout and size requirements as the idle
                ' throttle chart.
                If dgvMilThrMachBreakpoints.Rows.Count > 0 Then
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "# MilRPM Chart"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    'mach
                    stPropulsion(intPropCounter) = dgvMilThrMachBreakpoints.Rows.Count & " # mach breakpoints"
                    intPropCounter += 1

                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    strAct = ""
                    ' Raw Mach breakpoint values, three spaces apart, ten per line.
                    For x = 0 To dgvMilThrMachBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvMilThrMachBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                    'alt
                    stPropulsion(intPropCounter) = dgvMilThrAltBreakpoints.Rows.Count & " # alt breakpoints"
                    intPropCounter += 1

                    strAct = ""
                    ' Raw altitude breakpoint values. The last row is left unadvanced for the
                    ' block loop to keep.
                    For x = 0 To dgvMilThrAltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvMilThrAltBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct

                    ' One block per MilRPM altitude row, with dgvMilThr row i and Mach z in column
                    ' z + 2.
                    For i = 0 To dgvMilThrAltBreakpoints.Rows.Count - 1
                        intPropCounter += 1
                        stPropulsion(intPropCounter) = "# Alt: " & dgvMilThrAltBreakpoints.Rows(i).Cells(1).Value
                        intPropCounter += 1

                        strAct = ""
                        For z = 0 To dgvMilThrMachBreakpoints.Rows.Count - 1
                            strAct = strAct + " " & dgvMilThr.Rows(i).Cells(z + 2).Value
                            If (z = 9 Or z = 19 Or z = 29 Or z = 39 Or z = 49) Then
                                stPropulsion(intPropCounter) = strAct
                                strAct = ""
                                intPropCounter += 1
                            End If

                        Next

                        stPropulsion(intPropCounter) = strAct
                        intPropCounter += 1

                        stPropulsion(intPropCounter) = "#"

                    Next

                    ' Keeps the last block's "#" and adds a second one, matching the idle chart's
                    ' ending.
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                End If

                ' The MaxABRPM chart is gated on the rows of dgvABThr itself, not its Mach grid.
                ' If dgvABThr has rows but its breakpoint grids are empty, only the banner, zero
                ' counts, empty list lines and the closing "#" lines are written.
                If dgvABThr.Rows.Count > 0 Then
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "# MaxABRPM Chart"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    'mach
                    stPropulsion(intPropCounter) = dgvABThrMachBreakpoints.Rows.Count & " # mach breakpoints"
                    intPropCounter += 1

                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    strAct = ""
                    ' The Mach breakpoints for this chart come from dgvABThrMachBreakpoints, in
                    ' the same raw three-space layout.
                    For x = 0 To dgvABThrMachBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvABThrMachBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                    'alt
                    stPropulsion(intPropCounter) = dgvABThrAltBreakpoints.Rows.Count & " # alt breakpoints"
                    intPropCounter += 1

                    strAct = ""
                    For x = 0 To dgvABThrAltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvABThrAltBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct

                    ' One block per altitude row, with dgvABThr row i and Mach z in column z + 2.
                    For i = 0 To dgvABThrAltBreakpoints.Rows.Count - 1
                        intPropCounter += 1
                        stPropulsion(intPropCounter) = "# Alt: " & dgvABThrAltBreakpoints.Rows(i).Cells(1).Value
                        intPropCounter += 1

                        strAct = ""
                        For z = 0 To dgvABThrMachBreakpoints.Rows.Count - 1
                            strAct = strAct + " " & dgvABThr.Rows(i).Cells(z + 2).Value
                            If (z = 9 Or z = 19 Or z = 29 Or z = 39 Or z = 49) Then
                                stPropulsion(intPropCounter) = strAct
                                strAct = ""
                                intPropCounter += 1
                            End If

                        Next

                        stPropulsion(intPropCounter) = strAct
                        intPropCounter += 1

                        stPropulsion(intPropCounter) = "#"

                    Next

                    ' Two closing "#" lines, as with the other charts.
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1
                End If
            End If

            ' A second AdvancedDynamics block holds the nozzle chart, the rate lists and the P2-P3
            ' lists. Each is written only when its own grid has rows.
            If engOptAdvDynamics = True Then
                ' The nozzle chart uses the same raw chart layout as the RPM charts, with the
                ' table taken from dgvNozzle.
                If dgvNozzleMachBreakpoints.Rows.Count > 0 Then
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "# Nozzle Max Chart"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    'mach
                    stPropulsion(intPropCounter) = dgvNozzleMachBreakpoints.Rows.Count & " # mach breakpoints"
                    intPropCounter += 1

                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    strAct = ""
                    ' Raw Mach breakpoints for the nozzle chart, ten per line.
                    For x = 0 To dgvNozzleMachBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvNozzleMachBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                    'alt
                    stPropulsion(intPropCounter) = dgvNozzleAltBreakpoints.Rows.Count & " # alt breakpoints"
                    intPropCounter += 1

                    strAct = ""
                    For x = 0 To dgvNozzleAltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvNozzleAltBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct

                    ' One block per nozzle altitude row. dgvNozzle needs at least that many rows
                    ' and Mach count plus two columns.
                    For i = 0 To dgvNozzleAltBreakpoints.Rows.Count - 1
                        intPropCounter += 1
                        stPropulsion(intPropCounter) = "# Alt: " & dgvNozzleAltBreakpoints.Rows(i).Cells(1).Value
                        intPropCounter += 1

                        strAct = ""
                        For z = 0 To dgvNozzleMachBreakpoints.Rows.Count - 1
                            ' Nozzle values are joined with single spaces, exactly as stored in
                            ' the cells.
                            strAct = strAct + " " & dgvNozzle.Rows(i).Cells(z + 2).Value
                            If (z = 9 Or z = 19 Or z = 29 Or z = 39 Or z = 49) Then
                                stPropulsion(intPropCounter) = strAct
                                strAct = ""
                                intPropCounter += 1
                            End If

                        Next

                        stPropulsion(intPropCounter) = strAct
                        intPropCounter += 1

                        stPropulsion(intPropCounter) = "#"

                    Next

                    ' Keeps the final "#" and adds one more, closing the nozzle chart.
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1
                End If


                'A rate
                If dgvRateAltBreakpoints.Rows.Count > 0 Then
                    ' The rate section has no two-dimensional table. It writes the altitude
                    ' breakpoints from column 1, then a second list from column 2 of the same
                    ' rows, so both lists have the same length.
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "# a Rate"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    'Alt break points
                    stPropulsion(intPropCounter) = dgvRateAltBreakpoints.Rows.Count & " # alt breakpoints"
                    intPropCounter += 1

                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    strAct = ""
                    ' Altitude values, three spaces apart and ten per line.
                    For x = 0 To dgvRateAltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvRateAltBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    ' The second list reads column 2 of each row. Because each grid row supplies
                    ' one entry to each list, the lists stay paired.
                    strAct = ""
                    For x = 0 To dgvRateAltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvRateAltBreakpoints.Rows(x).Cells(2).Value
                        ' Same ten-per-row layout as the altitude list above, so both lists stay
                        ' aligned.
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next
                    ' After the last rate row, a "#" closes the section.
                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                End If

                ' The P2-P3 section uses the same pair-of-lists format from dgvP23AltBreakpoints
                ' columns 1 and 2. The doubled quotes in the title put literal quote marks in the
                ' output.
                If dgvP23AltBreakpoints.Rows.Count > 0 Then
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "# ""Function66"" P2 - P3"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#-----------------------------------------------------"
                    intPropCounter += 1
                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    'Alt break points
                    stPropulsion(intPropCounter) = dgvP23AltBreakpoints.Rows.Count & " # alt breakpoints"
                    intPropCounter += 1

                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    strAct = ""
                    ' First list: column 1 of each row.
                    For x = 0 To dgvP23AltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvP23AltBreakpoints.Rows(x).Cells(1).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next

                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                    stPropulsion(intPropCounter) = "#"
                    intPropCounter += 1

                    ' Second list: column 2 of the same rows, wrapped at the same indexes so its
                    ' line breaks match the first list.
                    strAct = ""
                    For x = 0 To dgvP23AltBreakpoints.Rows.Count - 1
                        strAct = strAct + "   " & dgvP23AltBreakpoints.Rows(x).Cells(2).Value
                        If (x = 9 Or x = 19 Or x = 29 Or x = 39 Or x = 49) Then
                            stPropulsion(intPropCounter) = strAct
                            intPropCounter += 1
                            strAct = ""
                        End If

                    Next
                    ' The last P2-P3 row is advanced past, so it is kept. No "#" follows it.
                    stPropulsion(intPropCounter) = strAct
                    intPropCounter += 1

                End If

            End If

        End If

#End Region
        ' Trims the array to the intPropCounter slots that were filled. A line written at index
        ' intPropCounter without a following advance, such as the final afterburner "#" when
        ' engine options are off, falls outside the range and is dropped.
        ReDim Preserve stPropulsion(intPropCounter - 1)
        ' Every kept line is followed by vbNewLine, so the returned text always ends with a line
        ' break.
        For c = 0 To intPropCounter - 1
            CreatePropulsion = CreatePropulsion + stPropulsion(c) + vbNewLine

        Next


    End Function

End Class
