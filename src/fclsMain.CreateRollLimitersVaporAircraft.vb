' Builds text sections of a '#'-commented data file from the form's grids, text boxes and check
' boxes: roll tables, limiter rows, vapor chains, an additional-data header and aircraft flags.
' Each function fills a local 101-entry line array, moving a cursor i to the next free slot. It
' then trims the array to i entries with ReDim Preserve and joins them with vbNewLine, so every
' returned section ends in a newline. The functions only read controls and the Limiters array and
' write no shared state, so they can be called in any order. A section needing more than 101 lines
' raises an index exception.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Variables"
    'movement
#End Region

#Region "Create Files"
    ''' <summary>
    ''' Writes the alpha and dynamic pressure breakpoint lists, then one block per alpha breakpoint
    ''' with the peak roll rate values from dgvRoll for every dynamic pressure breakpoint. dgvRoll
    ''' is read with rows as dynamic pressure and column n + 2 as alpha, so it needs at least as
    ''' many rows as dgvRollQbarBreakpoints, and two more columns than dgvRollAlphaBreakpoints has
    ''' rows.
    ''' </summary>
    Private Function CreateRollData() As String
        Dim i As Integer
        Dim m, n As Integer
        Dim Buffer As Object
        Dim tmp As String
        Dim FileData(100) As String
        tmp = ""

        FileData(0) = "#-----------------------------------------------------"
        FileData(1) = "#    ROLL DATA"
        FileData(2) = "#-----------------------------------------------------"
        FileData(3) = "#    ALPHA BREAKPOINTS"
        FileData(4) = dgvRollAlphaBreakpoints.Rows.Count & " # Num ALPHA"
        i = 5
        Buffer = ""
        For m = 0 To dgvRollAlphaBreakpoints.Rows.Count - 1
            Buffer = Buffer + ("   " & dgvRollAlphaBreakpoints.Rows(m).Cells(1).Value)

            If m = 9 Or m = 18 Then
                FileData(i) = Buffer
                i += 1
                Buffer = ""
            End If
        Next m
        FileData(i) = Buffer
        i += 1

        FileData(i) = "#"
        i += 1
        FileData(i) = dgvRollQbarBreakpoints.Rows.Count & " # DYNAMIC PRESSURE BREAKPOINTS"
        i += 1
        Buffer = ""
        ' Same line splitting as the alpha list, applied to the dynamic pressure breakpoints.
        For m = 0 To dgvRollQbarBreakpoints.Rows.Count - 1
            Buffer = Buffer + ("   " & dgvRollQbarBreakpoints.Rows(m).Cells(1).Value)

            If m = 9 Or m = 18 Then
                FileData(i) = Buffer
                i += 1
                Buffer = ""
            End If
        Next m
        FileData(i) = Buffer
        i += 1

        FileData(i) = "#-----------------------------------------------------"
        i += 1
        FileData(i) = "#     RCMDMX - PEAK ROLL RATE"
        i += 1
        FileData(i) = "#-----------------------------------------------------"
        i += 1
        ' The multiplier is copied as typed, without being parsed.
        FileData(i) = txtRollMultiplier.Text & "   # Table Multiplier"
        i += 1
        For n = 0 To dgvRollAlphaBreakpoints.Rows.Count - 1
            ' Moves past the previous block's '#' line. On the first pass it instead skips a slot
            ' that stays Nothing, which the join turns into an empty line after the multiplier.
            i += 1
            FileData(i) = "# ALPHA " & dgvRollAlphaBreakpoints.Rows(n).Cells(1).Value
            i += 1
            Buffer = ""

            For m = 0 To dgvRollQbarBreakpoints.Rows.Count - 1
                Buffer = Buffer + (" " & dgvRoll.Rows(m).Cells(n + 2).Value)
                ' Table rows wrap after 16 values (m = 15 and m = 31), so 20 dynamic pressure
                ' breakpoints give lines of 16 and 4 values.
                If m = 15 Or m = 31 Then
                    FileData(i) = Buffer
                    Buffer = ""
                    i += 1
                End If
            Next m
            FileData(i) = Buffer
            i += 1
            FileData(i) = "#"
        Next n
        ' Moves past the last block's '#' line, which the loop writes without advancing i.
        i += 1
        FileData(i) = "# End Of Roll Data"

        i += 1
        FileData(i) = "#"

        i += 1
        ' Here i is one past the last written entry, so keeping indices 0 to i - 1 drops only
        ' unused slots.
        ReDim Preserve FileData(i - 1)
        For k As Integer = 0 To i - 1
            tmp = tmp & FileData(k) & vbNewLine
        Next

        Return tmp
    End Function

    Private Function CreateLimiters() As String
        Dim m As Integer
        Dim i As Integer
        Dim Buffer As Object
        Dim tmp As String
        Dim FileData(100) As String
        tmp = ""

        FileData(0) = "#-----------------------------------------------------"
        FileData(1) = "# LIMITERS" 'title
        FileData(2) = "#-----------------------------------------------------"
        FileData(3) = cntLimiters.txtLimiters.Text & "   # Number of limiters"
        FileData(4) = "# Type Key Values"
        FileData(5) = "#"
        i = 6
        ' Each branch writes the limiter's title at slot i without advancing i. An unchecked box
        ' skips the limiter entirely.
        For k As Integer = 0 To 17
            Buffer = ""

            '#----Write Limiters--------
            If k = 0 Then 'NEG G LIMITER
                If cntLimiters.chbNegG.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Neg G Limiter"
                End If

            ElseIf k = 1 Then 'POS G LIMITER - CAT1
                If cntLimiters.chbPosG.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Pos G Limiter (Cat I)"
                End If

            ElseIf k = 2 Then ' ROLL RATE LIMITER
                If cntLimiters.chbRollRateLim.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Roll Rate Limiter"
                End If

            ElseIf k = 3 Then 'YAW ALPHA LIMITER
                If cntLimiters.chbYawAlpha.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Yaw Alpha Limiter"
                End If

            ElseIf k = 4 Then 'YAW ROLL RATE LIMITER
                If cntLimiters.chbYawRollRate.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Yaw Roll Rate Limiter"
                End If

            ElseIf k = 5 Then 'Cat III Command type
                If cntLimiters.chbCat3CommandType.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Cat III Command Type"
                End If

            ElseIf k = 6 Then 'CAT III AOA LIMITER
                If cntLimiters.chbCat3AOA.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Cat III AOA Limiter"
                End If

            ElseIf k = 7 Then 'Cat III Roll Rate limiter
                If cntLimiters.chbCat3RollRate.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Cat III Roll Rate Limiter"
                End If

            ElseIf k = 8 Then 'Cat III Yaw alpha limiter
                If cntLimiters.chbCat3YawAlpha.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Cat III Yaw Alpha Limiter"
                End If

            ElseIf k = 9 Then 'Cat III yaw roll rate limiter
                If cntLimiters.chbCat3YawRollRate.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Cat III Yaw Roll Rate Limiter"
                End If

            ElseIf k = 10 Then 'Pitch and Yaw Control Damper limiter
                If cntLimiters.chbPitchYawDamper.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Pitch and Yaw Control Damper"
                End If

            ElseIf k = 11 Then 'Roll Control Damper limiter
                If cntLimiters.chbRollDamper.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Roll Control Damper"
                End If

            ElseIf k = 12 Then 'Command Type limiter
                If cntLimiters.chbCommandType.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Command Type"
                End If

            ElseIf k = 13 Then 'LOW SPD OMEGA LIMITER
                If cntLimiters.chbLowSpdOmega.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Low Speed Omega"
                End If

            ElseIf k = 14 Then 'STORES DRAG
                If cntLimiters.chbStoresDrag.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Stores Drag"
                End If

            ElseIf k = 15 Then 'Low Speed Pitch Down
                If cntLimiters.chbLowSpeedPitchDown.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# LowSpeedPitchDown"
                End If

            ElseIf k = 16 Then 'Cat III Max Gs limiter
                If cntLimiters.chbCat3MaxG.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# Cat III Max Gs"
                End If

            ElseIf k = 17 Then 'AOA LIMITER
                If cntLimiters.chbAoa.Checked = False Then
                    Continue For
                Else
                    FileData(i) = "# AOA Limiter"
                End If

            End If

            '#----------------------------------

            For m = 0 To 8
                ' The nine Limiters values for row k are joined in this pattern: the first value,
                ' one space, the second value, then five spaces before each of the remaining
                ' seven.
                If m = 0 Then
                    Buffer = Limiters(k, m)
                ElseIf m = 1 Then
                    Buffer += (" " & Limiters(k, m))
                Else
                    Buffer += ("     " & Limiters(k, m))
                End If
            Next m

            Buffer = Trim(Buffer)
            If Not Buffer = "" Then
                i += 1
                FileData(i) = Buffer
                i += 1
            End If
        Next k

        ReDim Preserve FileData(i - 1)
        For k As Integer = 0 To i - 1
            tmp = tmp & FileData(k) & vbNewLine
        Next

        Return tmp
    End Function

    ''' <summary>
    ''' Writes the vapor chain count and two column-header lines, then one line per dgvVapor row
    ''' holding cells 1 to 19, which are the 19 fields named in the header.
    ''' </summary>
    Private Function CreateVapor() As String
        Dim Buffer As Object
        Dim tmp As String
        Dim FileData(100) As String
        tmp = ""

        FileData(0) = "#-----------------------------------------------------"
        FileData(1) = "# Vapor data"
        FileData(2) = "#-----------------------------------------------------"
        ' With no text in txtNrVapor a default warning is used as the comment. The count itself is
        ' always the grid's row count.
        If cntVapor.txtNrVapor.Text = "" Then
            FileData(3) = cntVapor.dgvVapor.Rows.Count & "   #Total Number of vapor chains - MUST MATCH THE REAL NUMBER OF CHAINS DEFINED LATER OR YOU'LL GET CTDs! "
        Else
            FileData(3) = cntVapor.dgvVapor.Rows.Count & "   #" & cntVapor.txtNrVapor.Text
        End If

        FileData(4) = "#"
        FileData(5) = "#" & vbTab & vbTab & "              POSITION" & vbTab & vbTab & vbTab & vbTab & "  SIZE" & vbTab & vbTab & vbTab & vbTab & vbTab & "   TIME/ALPHA" & vbTab & vbTab & vbTab & vbTab & "   OTHER" & vbTab
        FileData(6) = "#" & vbTab & "startX  startY  startZ  endX" & vbTab & "endY" & vbTab & "endZ" & vbTab & "Init" & vbTab & "Growth" & vbTab & "RandPos t1" & vbTab & "a1" & vbTab & "t2" & vbTab & "a2" & vbTab & "t3" & vbTab & "a3" & vbTab & "t4" & vbTab & "a4" & vbTab & "LEVEL" & vbTab & "PSID"
        ' Data rows start at slot 7, after the header lines, so at most 94 rows fit in the array.
        Dim i As Integer = 7

        For m = 0 To cntVapor.dgvVapor.Rows.Count - 1
            Buffer = ""

            For n = 1 To 19
                ' Each cell is stripped of '+' and parsed with CDbl, so a blank or non-numeric
                ' cell throws an InvalidCastException. Values of zero or more get an explicit '+',
                ' and every value is preceded by a tab: '+2' becomes tab '+2', '0' becomes tab
                ' '+0', and '-0.5' stays tab '-0.5'.
                Dim tmpValue As String = CStr(cntVapor.dgvVapor.Rows(m).Cells(n).Value)
                tmpValue = tmpValue.Replace("+", "")
                If CDbl(tmpValue) >= 0 Then
                    Buffer += vbTab & "+" & tmpValue
                Else
                    Buffer += vbTab & tmpValue
                End If
            Next n

            FileData(i) = Buffer
            i += 1
        Next m

        ReDim Preserve FileData(i - 1)
        For k As Integer = 0 To i - 1
            tmp = tmp & FileData(k) & vbNewLine
        Next

        Return tmp
    End Function

    ''' <summary>
    ''' Returns only a three-line '#' header; setting i = 3 keeps entries 0 to 2.
    ''' </summary>
    Private Function CreateAdditional() As String
        Dim i As Integer
        Dim tmp As String
        Dim FileData(100) As String
        tmp = ""

        FileData(0) = "#"
        FileData(1) = "# ADDITIONAL DATA"
        FileData(2) = "#"
        i = 3

        ReDim Preserve FileData(i - 1)
        For k As Integer = 0 To i - 1
            tmp = tmp & FileData(k) & vbNewLine
        Next

        Return tmp
    End Function

    ''' <summary>
    ''' The typeAC line is written only when chbTypeAC is checked and holds the combo box's
    ''' SelectedIndex, which is -1 when nothing is selected. The isComplex line is always written,
    ''' as 1 or 0. Either line gets a ' #' comment when its text box is not empty.
    ''' </summary>
    Private Function CreateAircraft() As String
        Dim i As Integer
        Dim tmp As String
        Dim FileData(100) As String
        tmp = ""

        i = 0
        FileData(i) = "#-----------------------------------------------------"
        i += 1
        FileData(i) = "# Aircraft"
        i += 1
        FileData(i) = "#-----------------------------------------------------"

        ' i now points at the first free slot after the header. The optional typeAC line advances
        ' it only when written, so isComplex lands at slot 3 or 4.
        i += 1

        If cntAircraft.chbTypeAC.Checked = True Then
            FileData(i) = "typeAC " & cntAircraft.cboTypeAC.SelectedIndex
            If cntAircraft.txtTypeAC.Text <> "" Then
                FileData(i) += " #" & cntAircraft.txtTypeAC.Text
            End If
            i += 1
        End If

        If cntAircraft.chbIsComplex.Checked = True Then
            FileData(i) = "isComplex " & 1
        Else
            FileData(i) = "isComplex " & 0
        End If

        If cntAircraft.txtIsComplex.Text <> "" Then
            FileData(i) += " #" & cntAircraft.txtIsComplex.Text
        End If
        i += 1

        ' With the typeAC line written, i is 5 and five lines are returned; without it, four.
        ReDim Preserve FileData(i - 1)
        For k As Integer = 0 To i - 1
            tmp = tmp & FileData(k) & vbNewLine
        Next

        Return tmp
    End Function
#End Region

End Class
