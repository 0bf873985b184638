' Builds the text of an aerodynamic data file from the form's breakpoint grids, coefficient grids
' and multiplier text boxes, and returns it as one string. CreateAero fills a fixed array of lines
' in a set order: a header, optional aeropt lines, the wing Mach and alpha breakpoints, the CL, CD
' and CY-beta tables, an optional trailing-edge-flap section, and a footer. Every number is
' written with the same sign-and-width rule, ten values to a line. The counter ic is the only
' cursor into the array. Some blocks leave their last "#" line without advancing it, so the next
' block either increments past it or overwrites it with the same "#".
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Create aerofile"
    ''' <summary>
    ''' Reads the grids cell by cell and turns cells that are empty or not numeric into 0, so the
    ''' returned text always has one value per breakpoint. The lines are joined with vbCrLf, and the
    ''' last line also ends with vbCrLf.
    ''' </summary>
    Private Function CreateAero() As String
        Dim OutStr As String = ""
        Dim AeroText As String = ""
        ' Has 1001 slots (indices 0 to 1000). Large tables that need more lines than that raise
        ' IndexOutOfRangeException on the first write past index 1000.
        Dim FileContents(1000) As String
        Dim ii, jj, rr, cc As Integer
        Dim mach As Single
        Dim CD As Single
        Dim cy As Single
        Dim cl, alpha As Single
        Dim ic As Integer

        ' Header
        ' =====
        ic = 0
        FileContents(ic) = "#"
        ic = ic + 1
        FileContents(ic) = "#     BASIC AERODYNAMIC COEFFICIENTS"
        ic = ic + 1
        FileContents(ic) = "#"
        ic = ic + 1

        ' blnHasAerOpt gates both these option lines and, further down, the whole TEF section.
        If blnHasAerOpt Then
            FileContents(ic) = "# AERODATA OPTIONS MUST BE LISTED HERE"
            ic = ic + 1
            If AerOptAdvancedTEF = True Then
                FileContents(ic) = "aeropt AdvancedTEF"
                ic = ic + 1
            End If
            If AerOptLefIncludedinCL = True Then
                FileContents(ic) = "aeropt LefIncludedinCL"
                ic = ic + 1
            End If
        End If


        FileContents(ic) = "#"
        ic = ic + 1
        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        FileContents(ic) = "#     MACH BREAKPOINTS"
        ic = ic + 1
        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        ' The count comes from WingNrMach and not from the number of rows in dgvMachBreakpoints,
        ' and nothing here keeps the two equal.
        FileContents(ic) = "+" & Format(WingNrMach, "#0.000000") & "  # Num MACH"
        ic = ic + 1
        FileContents(ic) = "#"
        ic = ic + 1
        ' OutStr collects one output line of values and is flushed every ten values.
        OutStr = ""
        For ii = 0 To dgvMachBreakpoints.Rows.Count - 1
            ' The breakpoint value sits in column 1. The Object cell value is converted to Single
            ' implicitly.
            If IsNumeric(dgvMachBreakpoints.Rows(ii).Cells(1).Value) Then
                mach = dgvMachBreakpoints.Rows(ii).Cells(1).Value
            Else
                mach = 0
            End If
            ' Pads each value to the same width for magnitudes under 100, for example 0.5 gives "
            ' +0.500000", 12.5 gives " +12.500000", -0.5 gives "  -0.500000" and -12.5 gives "
            ' -12.500000", all 11 characters.
            If mach >= 0 Then
                If mach >= 10 Then
                    OutStr = OutStr & " +" & Format(mach, "#0.000000")
                Else
                    OutStr = OutStr & "  +" & Format(mach, "#0.000000")
                End If
            Else
                If mach <= -10 Then
                    OutStr = OutStr & " " & Format(mach, "#0.000000")
                Else
                    OutStr = OutStr & "  " & Format(mach, "#0.000000")
                End If
            End If
            ' Flushes after the 10th, 20th, 30th, 40th and 50th value. From index 50 on there is
            ' no further break, so value 51 and every value after it stay on one line. With
            ' exactly 10 rows, OutStr is already empty when the loop ends, so the line after the
            ' loop writes an empty line.
            If ii = 9 Or ii = 19 Or ii = 29 Or ii = 39 Or ii = 49 Then
                FileContents(ic) = OutStr
                ic = ic + 1
                OutStr = ""
            End If
        Next
        ' Writes the last partial row. This is an empty string when the grid has no rows or the
        ' last index was a flush point.
        FileContents(ic) = OutStr
        ic = ic + 1

        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        FileContents(ic) = "#     ALPHA BREAKPOINTS"
        ic = ic + 1
        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        ' As with the Mach count, this comes from WingNrAlpha and is not checked against
        ' dgvAlphaBreakpoints.
        FileContents(ic) = "+" & Format(WingNrAlpha, "#0.000000") & "  # Num Alpha"
        ic = ic + 1
        FileContents(ic) = "#"
        ic = ic + 1
        OutStr = ""
        ' Uses the same value source, zero default, padding and ten-per-line wrapping as the Mach
        ' loop.
        For jj = 0 To dgvAlphaBreakpoints.Rows.Count - 1
            If IsNumeric(dgvAlphaBreakpoints.Rows(jj).Cells(1).Value) Then
                alpha = dgvAlphaBreakpoints.Rows(jj).Cells(1).Value
            Else
                alpha = 0
            End If
            If alpha >= 0 Then
                If alpha >= 10 Then
                    OutStr = OutStr & " +" & Format(alpha, "#0.000000")
                Else
                    OutStr = OutStr & "  +" & Format(alpha, "#0.000000")
                End If
            Else
                If alpha <= -10 Then
                    OutStr = OutStr & " " & Format(alpha, "#0.000000")
                Else
                    OutStr = OutStr & "  " & Format(alpha, "#0.000000")
                End If
            End If
            If jj = 9 Or jj = 19 Or jj = 29 Or jj = 39 Or jj = 49 Then
                FileContents(ic) = OutStr
                ic = ic + 1
                OutStr = ""
            End If
        Next
        FileContents(ic) = OutStr
        ic = ic + 1
        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        FileContents(ic) = "#     LIFT COEFFICIENT  CL"
        ic = ic + 1
        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        ' CDbl has no zero fallback, unlike the grid cells: text that is empty or not a number
        ' raises InvalidCastException.
        FileContents(ic) = "+" & Format(CDbl(txtWingClMultiplier.Text), "#0.000000") & "   # Table Multiplier"
        ic = ic + 1
        ' Written without advancing ic. The first step of the loop below advances past it, and
        ' when there are no Mach rows the step after the loop does.
        FileContents(ic) = "#"
        ' Each Mach row gives one block: a "# Mach:" line, the wrapped values across all alpha
        ' breakpoints, and a closing "#". dgvWingCl is indexed directly, so it needs at least as
        ' many rows as dgvMachBreakpoints and two more columns than there are alpha breakpoints.
        For cc = 0 To dgvMachBreakpoints.Rows.Count - 1
            ic = ic + 1
            ' Concatenates the raw cell value without Format, so this label can differ in text
            ' from the formatted breakpoint list above.
            FileContents(ic) = "# Mach: " & dgvMachBreakpoints.Rows(cc).Cells(1).Value
            ic = ic + 1
            OutStr = ""
            For rr = 0 To dgvAlphaBreakpoints.Rows.Count - 1
                ' Coefficient values start at column 2. Row cc lines up with Mach breakpoint cc,
                ' and column rr+2 with alpha breakpoint rr.
                If IsNumeric(dgvWingCl.Rows(cc).Cells(rr + 2).Value) Then
                    cl = dgvWingCl.Rows(cc).Cells(rr + 2).Value
                Else
                    cl = 0
                End If
                If cl >= 0 Then
                    If cl >= 10 Then
                        OutStr = OutStr & " +" & Format(cl, "#0.000000")
                    Else
                        OutStr = OutStr & "  +" & Format(cl, "#0.000000")
                    End If
                Else
                    If cl <= -10 Then
                        OutStr = OutStr & " " & Format(cl, "#0.000000")
                    Else
                        OutStr = OutStr & "  " & Format(cl, "#0.000000")
                    End If
                End If
                ' Wraps the same way as the breakpoint lists, so a table row with exactly 10 alpha
                ' values is also followed by an empty line.
                If rr = 9 Or rr = 19 Or rr = 29 Or rr = 39 Or rr = 49 Then
                    FileContents(ic) = OutStr
                    OutStr = ""
                    ic = ic + 1
                End If
            Next
            FileContents(ic) = OutStr
            ic = ic + 1
            ' Left unadvanced, so the next iteration's first increment steps past it.
            FileContents(ic) = "#"
        Next
        ' Steps past the final "#" of the CL table before the CD header is written.
        ic = ic + 1


        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        FileContents(ic) = "#     DRAG COEFFICIENT  CD"
        ic = ic + 1
        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        ' Like the CL multiplier, this is parsed with CDbl and raises InvalidCastException on text
        ' that is not numeric.
        FileContents(ic) = "+" & Format(CDbl(txtWingCdMultiplier.Text), "#0.000000") & "   # Table Multiplier"
        ic = ic + 1
        FileContents(ic) = "#"
        ' Same block layout as CL, read from dgvWingCd, which needs the same row and column
        ' counts.
        For cc = 0 To dgvMachBreakpoints.Rows.Count - 1
            ic = ic + 1
            FileContents(ic) = "# Mach: " & dgvMachBreakpoints.Rows(cc).Cells(1).Value
            ic = ic + 1
            OutStr = ""
            For rr = 0 To dgvAlphaBreakpoints.Rows.Count - 1
                If IsNumeric(dgvWingCd.Rows(cc).Cells(rr + 2).Value) Then
                    CD = dgvWingCd.Rows(cc).Cells(rr + 2).Value
                Else
                    CD = 0
                End If
                If CD >= 0 Then
                    If CD >= 10 Then
                        OutStr = OutStr & " +" & Format(CD, "#0.000000")
                    Else
                        OutStr = OutStr & "  +" & Format(CD, "#0.000000")
                    End If
                Else
                    If CD <= -10 Then
                        OutStr = OutStr & " " & Format(CD, "#0.000000")
                    Else
                        OutStr = OutStr & "  " & Format(CD, "#0.000000")
                    End If
                End If
                If rr = 9 Or rr = 19 Or rr = 29 Or rr = 39 Or rr = 49 Then
                    FileContents(ic) = OutStr
                    OutStr = ""
                    ic = ic + 1
                End If
            Next
            FileContents(ic) = OutStr
            ic = ic + 1
            FileContents(ic) = "#"
        Next
        ' Steps past the last "#" of the CD table.
        ic = ic + 1

        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        FileContents(ic) = "#     SIDE FORCE DERIVATIVE CY-BETA"
        ic = ic + 1
        FileContents(ic) = "#-----------------------------------------------------"
        ic = ic + 1
        ' The CY-beta multiplier line follows the same CDbl rule as the CL and CD multipliers.
        FileContents(ic) = "+" & Format(CDbl(txtWingCyMultiplier.Text), "#0.000000") & "   # Table Multiplier"
        ic = ic + 1
        FileContents(ic) = "#"
        ' Same block layout again, read from dgvCyBeta.
        For cc = 0 To dgvMachBreakpoints.Rows.Count - 1
            ic = ic + 1
            FileContents(ic) = "# Mach: " & dgvMachBreakpoints.Rows(cc).Cells(1).Value
            ic = ic + 1

            OutStr = ""
            For rr = 0 To dgvAlphaBreakpoints.Rows.Count - 1
                If IsNumeric(dgvCyBeta.Rows(cc).Cells(rr + 2).Value) Then
                    cy = dgvCyBeta.Rows(cc).Cells(rr + 2).Value
                Else
                    cy = 0
                End If
                If cy >= 0 Then
                    If cy >= 10 Then
                        OutStr = OutStr & " +" & Format(cy, "#0.000000")
                    Else
                        OutStr = OutStr & "  +" & Format(cy, "#0.000000")
                    End If
                Else
                    If cy <= -10 Then
                        OutStr = OutStr & " " & Format(cy, "#0.000000")
                    Else
                        OutStr = OutStr & "  " & Format(cy, "#0.000000")
                    End If
                End If
                If rr = 9 Or rr = 19 Or rr = 29 Or rr = 39 Or rr = 49 Then
                    FileContents(ic) = OutStr
                    OutStr = ""
                    ic = ic + 1
                End If
            Next
            FileContents(ic) = OutStr
            ic = ic + 1
            ' Not advanced here. Either the TEF branch increments past it, or the footer's first
            ' line overwrites it with the same "#".
            FileContents(ic) = "#"
        Next

        ' TEF Parameters
        ' ==============

        If blnHasAerOpt Then
            ' Advanced even when the checkbox below is off, so the "#" above is kept and the
            ' footer adds another "#" after it.
            ic = ic + 1
            ' The aeropt line at the top depends on AerOptAdvancedTEF, while these tables depend
            ' on chbAdvancedTEF.Checked, and nothing in this method ties the two together.
            If chbAdvancedTEF.Checked = True Then
                FileContents(ic) = "#"
                ic = ic + 1
                FileContents(ic) = "# TEF PARAMETERS HERE"
                ic = ic + 1
                FileContents(ic) = "#"
                ic = ic + 1
                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                FileContents(ic) = "#     TEF MACH BREAKPOINTS"
                ic = ic + 1
                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                ' The flap count comes from FlapNrMach, separate from the wing count, and is not
                ' checked against dgvFlapMachBreakpoints.
                FileContents(ic) = "+" & Format(FlapNrMach, "#0.000000") & "  # Num MACH"
                ic = ic + 1
                FileContents(ic) = "#"
                ic = ic + 1
                OutStr = ""
                ' The flap breakpoints come from their own grids and use the same column 1, zero
                ' default, padding and wrapping as the wing lists.
                For ii = 0 To dgvFlapMachBreakpoints.Rows.Count - 1
                    If IsNumeric(dgvFlapMachBreakpoints.Rows(ii).Cells(1).Value) Then
                        mach = dgvFlapMachBreakpoints.Rows(ii).Cells(1).Value
                    Else
                        mach = 0
                    End If
                    If mach >= 0 Then
                        If mach >= 10 Then
                            OutStr = OutStr & " +" & Format(mach, "#0.000000")
                        Else
                            OutStr = OutStr & "  +" & Format(mach, "#0.000000")
                        End If
                    Else
                        If mach <= -10 Then
                            OutStr = OutStr & " " & Format(mach, "#0.000000")
                        Else
                            OutStr = OutStr & "  " & Format(mach, "#0.000000")
                        End If
                    End If
                    If ii = 9 Or ii = 19 Or ii = 29 Or ii = 39 Or ii = 49 Then
                        FileContents(ic) = OutStr
                        ic = ic + 1
                        OutStr = ""
                    End If
                Next
                FileContents(ic) = OutStr
                ic = ic + 1

                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                FileContents(ic) = "#     TEF ALPHA BREAKPOINTS"
                ic = ic + 1
                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                ' The count of flap alpha breakpoints comes from FlapNrAlpha.
                FileContents(ic) = "+" & Format(FlapNrAlpha, "#0.000000") & "  # Num Alpha"
                ic = ic + 1
                FileContents(ic) = "#"
                ic = ic + 1
                OutStr = ""
                For jj = 0 To dgvFlapAlphaBreakpoints.Rows.Count - 1
                    If IsNumeric(dgvFlapAlphaBreakpoints.Rows(jj).Cells(1).Value) Then
                        alpha = dgvFlapAlphaBreakpoints.Rows(jj).Cells(1).Value
                    Else
                        alpha = 0
                    End If
                    If alpha >= 0 Then
                        If alpha >= 10 Then
                            OutStr = OutStr & " +" & Format(alpha, "#0.000000")
                        Else
                            OutStr = OutStr & "  +" & Format(alpha, "#0.000000")
                        End If
                    Else
                        If alpha <= -10 Then
                            OutStr = OutStr & " " & Format(alpha, "#0.000000")
                        Else
                            OutStr = OutStr & "  " & Format(alpha, "#0.000000")
                        End If
                    End If
                    If jj = 9 Or jj = 19 Or jj = 29 Or jj = 39 Or jj = 49 Then
                        FileContents(ic) = OutStr
                        ic = ic + 1
                        OutStr = ""
                    End If
                Next
                FileContents(ic) = OutStr
                ic = ic + 1

                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                FileContents(ic) = "#     LIFT TEF COEFFICIENT  CL TEF"
                ic = ic + 1
                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                ' The TEF tables have no multiplier line, so the "#" follows the header directly
                ' and is left for the loop's first increment to step past.
                FileContents(ic) = "#"
                ' dgvFlapCl must have a row for each flap Mach breakpoint and two more columns
                ' than there are flap alpha breakpoints.
                For cc = 0 To dgvFlapMachBreakpoints.Rows.Count - 1
                    ic = ic + 1
                    FileContents(ic) = "# Mach: " & dgvFlapMachBreakpoints.Rows(cc).Cells(1).Value
                    ic = ic + 1
                    OutStr = ""
                    For rr = 0 To dgvFlapAlphaBreakpoints.Rows.Count - 1
                        If IsNumeric(dgvFlapCl.Rows(cc).Cells(rr + 2).Value) Then
                            cl = dgvFlapCl.Rows(cc).Cells(rr + 2).Value
                        Else
                            cl = 0
                        End If
                        If cl >= 0 Then
                            If cl >= 10 Then
                                OutStr = OutStr & " +" & Format(cl, "#0.000000")
                            Else
                                OutStr = OutStr & "  +" & Format(cl, "#0.000000")
                            End If
                        Else
                            If cl <= -10 Then
                                OutStr = OutStr & " " & Format(cl, "#0.000000")
                            Else
                                OutStr = OutStr & "  " & Format(cl, "#0.000000")
                            End If
                        End If
                        If rr = 9 Or rr = 19 Or rr = 29 Or rr = 39 Or rr = 49 Then
                            FileContents(ic) = OutStr
                            OutStr = ""
                            ic = ic + 1
                        End If
                    Next
                    FileContents(ic) = OutStr
                    ic = ic + 1
                    FileContents(ic) = "#"
                Next
                ' Steps past the last "#" of the CL TEF table.
                ic = ic + 1


                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                FileContents(ic) = "#     DRAG TEF COEFFICIENT  CD TEF"
                ic = ic + 1
                FileContents(ic) = "#-----------------------------------------------------"
                ic = ic + 1
                FileContents(ic) = "#"
                ' Same layout as CL TEF, read from dgvFlapCd.
                For cc = 0 To dgvFlapMachBreakpoints.Rows.Count - 1
                    ic = ic + 1
                    FileContents(ic) = "# Mach: " & dgvFlapMachBreakpoints.Rows(cc).Cells(1).Value
                    ic = ic + 1
                    OutStr = ""
                    For rr = 0 To dgvFlapAlphaBreakpoints.Rows.Count - 1
                        If IsNumeric(dgvFlapCd.Rows(cc).Cells(rr + 2).Value) Then
                            CD = dgvFlapCd.Rows(cc).Cells(rr + 2).Value
                        Else
                            CD = 0
                        End If
                        If CD >= 0 Then
                            If CD >= 10 Then
                                OutStr = OutStr & " +" & Format(CD, "#0.000000")
                            Else
                                OutStr = OutStr & "  +" & Format(CD, "#0.000000")
                            End If
                        Else
                            If CD <= -10 Then
                                OutStr = OutStr & " " & Format(CD, "#0.000000")
                            Else
                                OutStr = OutStr & "  " & Format(CD, "#0.000000")
                            End If
                        End If
                        If rr = 9 Or rr = 19 Or rr = 29 Or rr = 39 Or rr = 49 Then
                            FileContents(ic) = OutStr
                            OutStr = ""
                            ic = ic + 1
                        End If
                    Next
                    FileContents(ic) = OutStr
                    ic = ic + 1
                    ' Left unadvanced, and the footer's first "#" overwrites it.
                    FileContents(ic) = "#"
                Next
            End If
        End If

        ' This first footer line may land on a "#" left unadvanced by the previous block, which
        ' keeps the output free of a doubled separator in that case.
        FileContents(ic) = "#"
        ic = ic + 1
        FileContents(ic) = "# End of Aero Data"
        ic = ic + 1
        FileContents(ic) = "#"
        ic = ic + 1

        ' After the last increment, ic equals the number of lines written, so this keeps indices 0
        ' to ic-1 and drops the unused slots.
        ReDim Preserve FileContents(ic - 1)
        Dim ii1 As Integer
        ' Joins the lines by repeated string concatenation, adding vbCrLf after every line
        ' including the last.
        For ii1 = 0 To ic - 1
            AeroText = AeroText & FileContents(ii1) & vbCrLf
        Next ii1


        Return AeroText

    End Function
#End Region

End Class
