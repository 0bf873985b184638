' Builds the text blocks that the model export writes out: a spot-light section from the
' spot-light page, a block of additionals kept as raw lines, and an aero table file from the Mach,
' alpha and coefficient grids. Each builder fills a fixed-size line array while keeping a running
' count, trims the array to that count, and joins the lines with newlines. ExportAero is the only
' member here that writes to disk: it calls CreateExportAero and saves the result to a file named
' from the title. Values are read from control text and grid cells at the moment of the call, so
' the form must be filled in first.
Imports System.IO

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region " Models creation and editing"

#Region " Models Creation "

    ''' <summary>
    ''' Creates spotlights data code used by subroutine ExportModel
    ''' </summary>
    ''' <returns>Returns string containing fdm text contributed by this form</returns>
    ''' <remarks></remarks>
    Private Function CreateSpotLights() As String
        Dim addtext As String = ""
        ' The array has 101 slots, and at most 30 are used: 3 header lines, 6 for the first light,
        ' and 7 for each of the other three lights, which also carry a '#' separator.
        Dim arrTextAdd(100) As String
        Dim cnt As Integer
        Dim i As Integer

        ' cnt is both the index of the next line to write and, at the end, the number of lines
        ' written.
        cnt = 0
        arrTextAdd(cnt) = "#-----------------------------------------------------"
        cnt = cnt + 1
        arrTextAdd(cnt) = "# Spot Lights"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#-----------------------------------------------------"
        cnt = cnt + 1

        ' An included light writes Color, Position, LookAt, Attenuation, InnerConeDeg and
        ' OuterConeDeg lines, taking the values as the labels show them. A non-empty note textbox
        ' is added as a trailing comment, e.g. 'SpotLight1Attenuation 0.5 # soft'.
        If cntSpotLight.chbSpotInclude1.Checked Then
            arrTextAdd(cnt) = "SpotLight1Color " & cntSpotLight.lblSpot1ColorVal.Text
            If cntSpotLight.txtSpotLight1Color.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight1Color.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight1Position " & cntSpotLight.lblSpotLight1PositionVal_X.Text & " " & cntSpotLight.lblSpotLight1PositionVal_Y.Text & " " & cntSpotLight.lblSpotLight1PositionVal_Z.Text
            If cntSpotLight.txtSpotLight1Position.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight1Position.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight1LookAt " & cntSpotLight.lblSpotLight1LookAtVal_X.Text & " " & cntSpotLight.lblSpotLight1LookAtVal_Y.Text & " " & cntSpotLight.lblSpotLight1LookAtVal_Z.Text
            If cntSpotLight.txtSpotLight1LookAt.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight1LookAt.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight1Attenuation " & cntSpotLight.lblSpotLight1AttenuationVal.Text
            If cntSpotLight.txtSpotLight1Attenuation.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight1Attenuation.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight1InnerConeDeg " & cntSpotLight.lblSpotLight1InnerConeDegVal.Text
            If cntSpotLight.txtSpotLight1InnerConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight1InnerConeDeg.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight1OuterConeDeg " & cntSpotLight.lblSpotLight1OuterConeDegVal.Text
            If cntSpotLight.txtSpotLight1OuterConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight1OuterConeDeg.Text
            ' This leaves cnt on the next free slot, which the next light's separator fills.
            cnt = cnt + 1

        End If

        ' Lights 2 to 4 open with a lone '#' line, while light 1 follows the header directly. An
        ' unchecked light is skipped entirely, so with none checked only the 3 header lines are
        ' returned.
        If cntSpotLight.chbSpotInclude2.Checked Then
            arrTextAdd(cnt) = "#"

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight2Color " & cntSpotLight.lblSpot2ColorVal.Text
            If cntSpotLight.txtSpotLight2Color.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight2Color.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight2Position " & cntSpotLight.lblSpotLight2PositionVal_X.Text & " " & cntSpotLight.lblSpotLight2PositionVal_Y.Text & " " & cntSpotLight.lblSpotLight2PositionVal_Z.Text
            If cntSpotLight.txtSpotLight2Position.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight2Position.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight2LookAt " & cntSpotLight.lblSpotLight2LookAtVal_X.Text & " " & cntSpotLight.lblSpotLight2LookAtVal_Y.Text & " " & cntSpotLight.lblSpotLight2LookAtVal_Z.Text
            If cntSpotLight.txtSpotLight2LookAt.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight2LookAt.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight2Attenuation " & cntSpotLight.lblSpotLight2AttenuationVal.Text
            If cntSpotLight.txtSpotLight2Attenuation.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight2Attenuation.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight2InnerConeDeg " & cntSpotLight.lblSpotLight2InnerConeDegVal.Text
            If cntSpotLight.txtSpotLight2InnerConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight2InnerConeDeg.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight2OuterConeDeg " & cntSpotLight.lblSpotLight2OuterConeDegVal.Text
            If cntSpotLight.txtSpotLight2OuterConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight2OuterConeDeg.Text
            cnt = cnt + 1

        End If

        If cntSpotLight.chbSpotInclude3.Checked Then
            arrTextAdd(cnt) = "#"

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight3Color " & cntSpotLight.lblSpot3ColorVal.Text
            If cntSpotLight.txtSpotLight3Color.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight3Color.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight3Position " & cntSpotLight.lblSpotLight3PositionVal_X.Text & " " & cntSpotLight.lblSpotLight3PositionVal_Y.Text & " " & cntSpotLight.lblSpotLight3PositionVal_Z.Text
            If cntSpotLight.txtSpotLight3Position.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight3Position.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight3LookAt " & cntSpotLight.lblSpotLight3LookAtVal_X.Text & " " & cntSpotLight.lblSpotLight3LookAtVal_Y.Text & " " & cntSpotLight.lblSpotLight3LookAtVal_Z.Text
            If cntSpotLight.txtSpotLight3LookAt.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight3LookAt.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight3Attenuation " & cntSpotLight.lblSpotLight3AttenuationVal.Text
            If cntSpotLight.txtSpotLight3Attenuation.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight3Attenuation.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight3InnerConeDeg " & cntSpotLight.lblSpotLight3InnerConeDegVal.Text
            If cntSpotLight.txtSpotLight3InnerConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight3InnerConeDeg.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight3OuterConeDeg " & cntSpotLight.lblSpotLight3OuterConeDegVal.Text
            If cntSpotLight.txtSpotLight3OuterConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight3OuterConeDeg.Text
            cnt = cnt + 1
        End If

        If cntSpotLight.chbSpotInclude4.Checked Then
            arrTextAdd(cnt) = "#"

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight4Color " & cntSpotLight.lblSpot4ColorVal.Text
            If cntSpotLight.txtSpotLight4Color.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight4Color.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight4Position " & cntSpotLight.lblSpotLight4PositionVal_X.Text & " " & cntSpotLight.lblSpotLight4PositionVal_Y.Text & " " & cntSpotLight.lblSpotLight4PositionVal_Z.Text
            If cntSpotLight.txtSpotLight4Position.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight4Position.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight4LookAt " & cntSpotLight.lblSpotLight4LookAtVal_X.Text & " " & cntSpotLight.lblSpotLight4LookAtVal_Y.Text & " " & cntSpotLight.lblSpotLight4LookAtVal_Z.Text
            If cntSpotLight.txtSpotLight4LookAt.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight4LookAt.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight4Attenuation " & cntSpotLight.lblSpotLight4AttenuationVal.Text
            If cntSpotLight.txtSpotLight4Attenuation.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight4Attenuation.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight4InnerConeDeg " & cntSpotLight.lblSpotLight4InnerConeDegVal.Text
            If cntSpotLight.txtSpotLight4InnerConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight4InnerConeDeg.Text

            cnt = cnt + 1
            arrTextAdd(cnt) = "SpotLight4OuterConeDeg " & cntSpotLight.lblSpotLight4OuterConeDegVal.Text
            If cntSpotLight.txtSpotLight4OuterConeDeg.Text <> "" Then arrTextAdd(cnt) += " # " & cntSpotLight.txtSpotLight4OuterConeDeg.Text
            cnt = cnt + 1
        End If

        ' Trims the unused slots so the join below sees only written lines. Each line, the last
        ' one included, ends with a newline.
        Array.Resize(arrTextAdd, cnt)
        For i = 0 To (cnt - 1)
            addtext = addtext & arrTextAdd(i) & ControlChars.NewLine
        Next i

        Return addtext
    End Function

    ''' <summary>
    ''' Create code for the not included additionals page used by subroutine ExportModel
    ''' </summary>
    ''' <returns>Returns string containing fdm text for additionals not included in FMM.</returns>
    ''' <remarks></remarks>
    Private Function CreateNotIncudedAdditionals() As String
        Dim addtext As String = ""

        addtext = "#-----------------------------------------------------" & ControlChars.NewLine
        addtext = addtext & "# Additionals that are not included in FMM." & ControlChars.NewLine
        addtext = addtext & "#-----------------------------------------------------" & ControlChars.NewLine
        Dim i As Integer
        ' Entries are copied in order and unchanged, one per line, after the 3-line header. An
        ' empty array leaves only the header.
        For i = 0 To arrNotIncudedAdditionals.Length - 1
            addtext = addtext & arrNotIncudedAdditionals(i) & ControlChars.NewLine
        Next i
        Return addtext
    End Function

    ''' <summary>
    ''' Returns initial + Diff spaces, but the loops count up from zero, so a negative total gives
    ''' an empty string. Examples: (4, 3) gives 7, (4, -2) gives 2 and (4, -6) gives none. With a
    ''' negative initial and Diff &gt;= 0, e.g. (-2, 3), the first loop adds nothing and the result
    ''' is 3 spaces.
    ''' </summary>
    Private Function getSpaces(ByVal initial As Integer, ByVal Diff As Integer) As String
        Dim space As String = ""
        Dim i As Integer
        Dim d As Integer
        Dim n As Integer
        If Diff >= 0 Then
            For i = 0 To (initial - 1)
                space = space & " "
            Next i

            For d = 0 To (Diff - 1)
                space = space & " "
            Next d
        Else
            For n = 0 To (initial + Diff - 1)
                space = space & " "
            Next n
        End If
        Return space
    End Function

#End Region

#Region " Aero.cfg file export "

    ''' <summary>
    ''' Builds the aero text, saves it under a name made from txtTitle.Text with the suffix
    ''' '_Aero.txt', and then reports the path. Any failure is shown in a message box and does not
    ''' propagate to the caller.
    ''' </summary>
    Private Sub ExportAero()
        ' Starts as Nothing so the Catch block can tell whether the file had been opened before
        ' the failure.
        Dim writer As StreamWriter = Nothing
        Dim addtext As String = ""

        ' The text is built inside the Try, so an exception raised while building it is
        ' reported by the message below.
        Try
            addtext = CreateExportAero()
            ' CreateText replaces any existing file of the same name. A backslash is added here,
            ' so ProgramPath is expected without a trailing one. Characters of the title not
            ' allowed in file names become "_", as in the chart pictures' names.
            writer = File.CreateText(ProgramFile(txtTitle.Text, "_Aero.txt"))
            writer.Write(addtext)
            writer.Flush()
            writer.Close()
            ' ProgramFile is called again for the message, so the path shown is rebuilt from the
            ' title rather than read from the writer.
            MessageBox.Show("Aero data saved to: " & ProgramFile(txtTitle.Text, "_Aero.txt"))

        Catch ex As Exception
            ' Dispose releases the file handle when the failure came after CreateText. writer is
            ' still Nothing when building the text or opening the file failed, so there is nothing
            ' to release.
            If writer IsNot Nothing Then writer.Dispose()
            MsgBox("File could not be created or written to." & ControlChars.NewLine & "Please verify that the filename is correct, and that you have write permissions for the desired directory." & ControlChars.NewLine & ControlChars.NewLine & "Exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Describes aero.cfg table dimensions and contents.
    ''' </summary>
    ''' <returns>Text string containing all aero.cfg to be written to file</returns>
    ''' <remarks></remarks>
    Private Function CreateExportAero() As String
        Dim aeroCoeffStr As String = ""
        ' The array has 1001 slots. The file takes 31 + 9*M lines for M Mach rows, whatever the
        ' alpha count, so M = 3 gives 58 lines. More than 107 Mach rows need more slots than the
        ' array holds.
        Dim arrTextAdd(1000) As String ' # of lines allocated to be written in aero.cfg file
        Dim cnt As Integer  ' # of lines in aero.cfg file
        Dim i As Integer
        Dim cellValue As Single

        ' Here cnt is advanced before each write within a section, so after each table loop it
        ' sits on the last line written rather than on the next free slot.
        cnt = 0
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#     BASIC AERODYNAMIC COEFFICIENTS"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#     MACH BREAKPOINTS"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        ' The count is printed like a coefficient, with a leading '+' and six decimals; a value of
        ' 5 gives '+5.000000'.
        arrTextAdd(cnt) = "+" & Format(WingNrMach, "#0.000000") & "  # Num MACH"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        Dim MACHStr As Object
        MACHStr = ""
        ' Breakpoints come from column 1 of the grid, one value per row, all joined on a single
        ' line. Non-numeric or empty cells are written as 0.
        For i = 0 To dgvMachBreakpoints.Rows.Count - 1
            If IsNumeric(dgvMachBreakpoints.Rows(i).Cells(1).Value) Then
                cellValue = CSng(dgvMachBreakpoints.Rows(i).Cells(1).Value)
            Else
                cellValue = 0
            End If
            ' The padding keeps each entry 11 characters wide for magnitudes under 100: 2.5 gives
            ' '  +2.500000', 12.5 gives ' +12.500000', -2.5 gives '  -2.500000' and -12.5 gives '
            ' -12.500000'. Larger magnitudes widen the entry and shift the later columns.
            If cellValue >= 0 Then
                If cellValue >= 10 Then
                    MACHStr = MACHStr & " +" & Format(cellValue, "#0.000000")
                Else
                    MACHStr = MACHStr & "  +" & Format(cellValue, "#0.000000")
                End If
            Else
                If cellValue <= -10 Then
                    MACHStr = MACHStr & " " & Format(cellValue, "#0.000000")
                Else
                    MACHStr = MACHStr & "  " & Format(cellValue, "#0.000000")
                End If
            End If
        Next i
        arrTextAdd(cnt) = MACHStr
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"

        cnt = cnt + 1
        arrTextAdd(cnt) = "#     ALPHA BREAKPOINTS"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "+" & Format(WingNrAlpha, "#0.000000") & "  # Num Alpha"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        Dim ALPHAStr As Object
        ALPHAStr = ""
        ' Uses the same layout as the Mach line, read from column 1 of the alpha grid.
        For i = 0 To dgvAlphaBreakpoints.Rows.Count - 1
            If IsNumeric(dgvAlphaBreakpoints.Rows(i).Cells(1).Value) Then
                cellValue = CSng(dgvAlphaBreakpoints.Rows(i).Cells(1).Value)
            Else
                cellValue = 0
            End If
            If cellValue >= 0 Then
                If cellValue >= 10 Then
                    ALPHAStr = ALPHAStr & " +" & Format(cellValue, "#0.000000")
                Else
                    ALPHAStr = ALPHAStr & "  +" & Format(cellValue, "#0.000000")
                End If
            Else
                If cellValue <= -10 Then
                    ALPHAStr = ALPHAStr & " " & Format(cellValue, "#0.000000")
                Else
                    ALPHAStr = ALPHAStr & "  " & Format(cellValue, "#0.000000")
                End If
            End If
        Next i
        arrTextAdd(cnt) = ALPHAStr
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"

        cnt = cnt + 1
        arrTextAdd(cnt) = "#     LIFT COEFFICIENT  CL"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        ' CDbl throws on text that is not a number. ExportAero catches this and reports it, so no
        ' file is written in that case.
        arrTextAdd(cnt) = "+" & Format(CDbl(txtWingClMultiplier.Text), "#0.000000") & "   # Table Multiplier"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"

        ' Writes one block per Mach breakpoint: a '# Mach:' label, then a single row holding one
        ' value per alpha breakpoint. Row i of dgvWingCl belongs to Mach row i, and alpha k is
        ' read from column k + 2. The grid therefore needs at least as many rows as Mach
        ' breakpoints and alpha count + 2 columns; otherwise the index error ends the export.
        For i = 0 To dgvMachBreakpoints.Rows.Count - 1
            cnt = cnt + 1
            ' The label uses the raw cell value, not the formatted number, so a cell holding text
            ' appears here as typed while the breakpoint line shows 0.
            arrTextAdd(cnt) = "# Mach: " & dgvMachBreakpoints.Rows(i).Cells(1).Value
            cnt = cnt + 1
            Dim CLStr As Object
            CLStr = ""
            For k = 0 To dgvAlphaBreakpoints.Rows.Count - 1
                If IsNumeric(dgvWingCl.Rows(i).Cells(k + 2).Value) Then
                    cellValue = CSng(dgvWingCl.Rows(i).Cells(k + 2).Value)
                Else
                    cellValue = 0
                End If
                If cellValue >= 0 Then
                    If cellValue >= 10 Then
                        CLStr = CLStr & " +" & Format(cellValue, "#0.000000")
                    Else
                        CLStr = CLStr & "  +" & Format(cellValue, "#0.000000")
                    End If
                Else
                    If cellValue <= -10 Then
                        CLStr = CLStr & " " & Format(cellValue, "#0.000000")
                    Else
                        CLStr = CLStr & "  " & Format(cellValue, "#0.000000")
                    End If
                End If
            Next k
            arrTextAdd(cnt) = CLStr
            cnt = cnt + 1
            ' Each block closes with '#'. cnt stays on that line, and the next iteration moves
            ' past it before writing.
            arrTextAdd(cnt) = "#"
        Next i

        ' The drag section starts like the lift section, but with an extra leading '#', because
        ' cnt was sitting on the last block's closing line.
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#     DRAG COEFFICIENT  CD"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "+" & Format(CDbl(txtWingCdMultiplier.Text), "#0.000000") & "   # Table Multiplier"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"

        ' Uses the same per-Mach layout as the lift table, read from dgvWingCd.
        For i = 0 To dgvMachBreakpoints.Rows.Count - 1
            cnt = cnt + 1
            arrTextAdd(cnt) = "# Mach: " & dgvMachBreakpoints.Rows(i).Cells(1).Value
            cnt = cnt + 1
            Dim CDStr As Object
            CDStr = ""
            For k = 0 To dgvAlphaBreakpoints.Rows.Count - 1
                If IsNumeric(dgvWingCd.Rows(i).Cells(k + 2).Value) Then
                    cellValue = CSng(dgvWingCd.Rows(i).Cells(k + 2).Value)
                Else
                    cellValue = 0
                End If
                If cellValue >= 0 Then
                    If cellValue >= 10 Then
                        CDStr = CDStr & " +" & Format(cellValue, "#0.000000")
                    Else
                        CDStr = CDStr & "  +" & Format(cellValue, "#0.000000")
                    End If
                Else
                    If cellValue <= -10 Then
                        CDStr = CDStr & " " & Format(cellValue, "#0.000000")
                    Else
                        CDStr = CDStr & "  " & Format(cellValue, "#0.000000")
                    End If
                End If
            Next k
            arrTextAdd(cnt) = CDStr
            cnt = cnt + 1
            arrTextAdd(cnt) = "#"
        Next i

        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#     SIDE FORCE DERIVATIVE CY-BETA"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        cnt = cnt + 1
        arrTextAdd(cnt) = "+" & Format(CDbl(txtWingCyMultiplier.Text), "#0.000000") & "   # Table Multiplier"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"

        ' Uses the same layout again for the side-force table, read from dgvCyBeta.
        For i = 0 To dgvMachBreakpoints.Rows.Count - 1
            cnt = cnt + 1
            arrTextAdd(cnt) = "# Mach: " & dgvMachBreakpoints.Rows(i).Cells(1).Value
            cnt = cnt + 1
            Dim CYStr As Object
            CYStr = ""
            For k = 0 To dgvAlphaBreakpoints.Rows.Count - 1
                If IsNumeric(dgvCyBeta.Rows(i).Cells(k + 2).Value) Then
                    cellValue = CSng(dgvCyBeta.Rows(i).Cells(k + 2).Value)
                Else
                    cellValue = 0
                End If
                If cellValue >= 0 Then
                    If cellValue >= 10 Then
                        CYStr = CYStr & " +" & Format(cellValue, "#0.000000")
                    Else
                        CYStr = CYStr & "  +" & Format(cellValue, "#0.000000")
                    End If
                Else
                    If cellValue <= -10 Then
                        CYStr = CYStr & " " & Format(cellValue, "#0.000000")
                    Else
                        CYStr = CYStr & "  " & Format(cellValue, "#0.000000")
                    End If
                End If
            Next k
            arrTextAdd(cnt) = CYStr
            cnt = cnt + 1
            arrTextAdd(cnt) = "#"
        Next i

        ' This line is written without advancing cnt, so it replaces the '#' that closed the last
        ' side-force block. With no Mach rows, it replaces the '#' after the side-force
        ' multiplier.
        arrTextAdd(cnt) = "# End of Aero Data"
        cnt = cnt + 1
        arrTextAdd(cnt) = "#"
        ' After this step cnt equals the number of lines, which the resize and the join below rely
        ' on.
        cnt = cnt + 1
        Array.Resize(arrTextAdd, cnt)
        ' Each line, the last one included, ends with a newline.
        For i = 0 To (cnt - 1)
            aeroCoeffStr = aeroCoeffStr & arrTextAdd(i) & ControlChars.NewLine
        Next i
        Return aeroCoeffStr
    End Function

#End Region

#End Region
End Class
