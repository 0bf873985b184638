' Keeps three intake lookup tables in step with their grids and breakpoint counters, and formats
' numeric control values into their labels. Each table has an AOA breakpoint list, a Mach
' breakpoint list and a 2-D string array indexed by them. Edits in a list or table grid are copied
' back into these arrays, and a list edit then rebuilds the table grid through FillIntakeN.
' Clicking a breakpoint counter runs SetIntakeN, which grows or shrinks a list while keeping
' existing table cells. The Clear methods reset the controls and arrays that every other method
' here reads.
Partial Public Class cntNozzle
    Inherits UserControl

    ''' <summary>
    ''' Shows the integer value as tenths with one decimal: 25 shows as "2.5", and the "#0" keeps a
    ''' leading zero so 5 shows as "0.5".
    ''' </summary>
    Private Sub numAnimIntakeRamp2Rate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimIntakeRamp2Rate.ValueChanged
        lblAnimIntakeRamp2RateVal.Text = Format(numAnimIntakeRamp2Rate.Value / 10, "#0.0")
    End Sub

    Private Sub numIntake3AoaBreakpoints_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake3AoaBreakpoints.ValueChanged
        ' Saves the count shown before this change, then shows the new count, so the label and
        ' LastIntake3AoaBp together hold the counter's before and after values.
        LastIntake3AoaBp = lblIntake3AoaBreakpointsVal.Text
        lblIntake3AoaBreakpointsVal.Text = numIntake3AoaBreakpoints.Value
    End Sub

    Private Sub numIntake3MachBreakpoints_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake3MachBreakpoints.ValueChanged
        ' Does the same before-and-after bookkeeping for the Mach counter, kept in
        ' LastIntake3MachBp.
        LastIntake3MachBp = lblIntake3MachBreakpointsVal.Text
        lblIntake3MachBreakpointsVal.Text = numIntake3MachBreakpoints.Value
    End Sub

    ''' <summary>
    ''' Uses the same tenths display as ramp 2, so 37 shows as "3.7".
    ''' </summary>
    Private Sub numAnimIntakeRamp3Rate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimIntakeRamp3Rate.ValueChanged
        lblAnimIntakeRamp3RateVal.Text = Format(numAnimIntakeRamp3Rate.Value / 10, "#0.0")
    End Sub

    ''' <summary>
    ''' Any click on the counter, its arrows included, runs the resize routine, which compares the
    ''' counter with the last recorded count to decide whether to add or drop a breakpoint.
    ''' </summary>
    Private Sub numIntake1AoaBreakpoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake1AoaBreakpoints.Click
        SetIntake1Aoa()
    End Sub

    Private Sub numIntake1MachBreakpoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake1MachBreakpoints.Click
        SetIntake1Mach()
    End Sub

    Private Sub numIntake2AoaBreakpoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake2AoaBreakpoints.Click
        SetIntake2Aoa()
    End Sub

    Private Sub numIntake2MachBreakpoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake2MachBreakpoints.Click
        SetIntake2Mach()
    End Sub

    Private Sub numIntake3AoaBreakpoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake3AoaBreakpoints.Click
        SetIntake3Aoa()
    End Sub

    Private Sub numIntake3MachBreakpoints_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles numIntake3MachBreakpoints.Click
        SetIntake3Mach()
    End Sub

    Private Sub numNozzleMil_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numNozzleMil.ValueChanged
        ' Shows the value as hundredths with two decimals: 85 shows as "0.85" and 120 as "1.20".
        lblNozzleMilVal.Text = Format(numNozzleMil.Value / 100, "#0.00")
    End Sub

    Private Sub numAnimExhNozIdle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimExhNozIdle.ValueChanged
        ' Shows the value as tenths with format "0.0": 0 shows as "0.0" and 150 as "15.0". The
        ' nozzle handlers below follow the same pattern.
        lblAnimExhNozIdleVal.Text = Format(numAnimExhNozIdle.Value / 10, "0.0")
    End Sub

    Private Sub numAnimExhNozMil_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimExhNozMil.ValueChanged
        lblAnimExhNozMilVal.Text = Format(numAnimExhNozMil.Value / 10, "0.0")
    End Sub

    Private Sub numAnimExhNozMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimExhNozMax.ValueChanged
        lblAnimExhNozMaxVal.Text = Format(numAnimExhNozMax.Value / 10, "0.0")
    End Sub

    Private Sub numAnimExhNozAB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimExhNozAB.ValueChanged
        lblAnimExhNozABVal.Text = Format(numAnimExhNozAB.Value / 10, "0.0")
    End Sub

    Private Sub numAnimExhNozABMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimExhNozABMax.ValueChanged
        lblAnimExhNozABMaxVal.Text = Format(numAnimExhNozABMax.Value / 10, "0.0")
    End Sub

    Private Sub numAnimExhNozRate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAnimExhNozRate.ValueChanged
        lblAnimExhNozRateVal.Text = Format(numAnimExhNozRate.Value / 10, "0.0")
    End Sub

    Private Sub numAFMVtolmaxExhaustangle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAFMVtolmaxExhaustangle.ValueChanged
        ' Shows the raw integer with no scaling, unlike the tenths-scaled VTOL values next to it,
        ' so 120 shows as "120".
        lblAFMVtolmaxExhaustangleVal.Text = numAFMVtolmaxExhaustangle.Value
    End Sub

    Private Sub numAFMVtolExhaustrate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAFMVtolExhaustrate.ValueChanged
        ' Shows the value as tenths; the default of 50 set by ClearVstol shows as "5.0".
        lblAFMVtolExhaustrateVal.Text = Format(numAFMVtolExhaustrate.Value / 10, "#0.0")
    End Sub

    Private Sub numAFMVtolPitchcontrol_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAFMVtolPitchcontrol.ValueChanged
        lblAFMVtolPitchcontrolVal.Text = Format(numAFMVtolPitchcontrol.Value / 10, "#0.0")
    End Sub

    Private Sub numAFMVtolRollcontrol_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAFMVtolRollcontrol.ValueChanged
        lblAFMVtolRollcontrolVal.Text = Format(numAFMVtolRollcontrol.Value / 10, "#0.0")
    End Sub

    Private Sub numAFMVtolYawcontrol_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAFMVtolYawcontrol.ValueChanged
        lblAFMVtolYawcontrolVal.Text = Format(numAFMVtolYawcontrol.Value / 10, "#0.0")
    End Sub

    ''' <summary>
    ''' Copies column 1 of each row back into the AOA breakpoint array; column 0 holds the 1-based
    ''' row number that FillIntake1Aoa wrote. The grid needs at least as many rows as the array has
    ''' elements. The table grid is then rebuilt so its row labels match the edited values.
    ''' </summary>
    Private Sub dgvIntake1AoaBreakpoints_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake1AoaBreakpoints.CellEndEdit
        Dim bp1 As Integer
        For bp1 = 0 To Intake1AoaBreakPoints.Length - 1
            Intake1AoaBreakPoints(bp1) = dgvIntake1AoaBreakpoints.Item(1, bp1).Value
        Next
        FillIntake1()
    End Sub

    ''' <summary>
    ''' Works like the AOA handler but for the Mach list; the rebuilt table takes its column headers
    ''' from these values.
    ''' </summary>
    Private Sub dgvIntake1MachBreakpoints_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake1MachBreakpoints.CellEndEdit
        Dim bp1 As Integer
        For bp1 = 0 To Intake1MachBreakPoints.Length - 1
            Intake1MachBreakPoints(bp1) = dgvIntake1MachBreakpoints.Item(1, bp1).Value
        Next
        FillIntake1()
    End Sub

    ''' <summary>
    ''' Copies the whole table back, not just the edited cell: grid column j + 1 maps to
    ''' Intake1(row, j) because column 0 holds the AOA label. No refill follows, so the grid keeps
    ''' exactly what was typed.
    ''' </summary>
    Private Sub dgvIntake1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake1.CellEndEdit
        Dim bp1, bp2 As Integer
        For bp1 = 0 To Intake1AoaBreakPoints.Length - 1
            For bp2 = 0 To Intake1MachBreakPoints.Length - 1
                Intake1(bp1, bp2) = dgvIntake1.Item(bp2 + 1, bp1).Value
            Next
        Next
    End Sub

    ''' <summary>
    ''' Uses the same write-back as intake 1, here feeding FillIntake2.
    ''' </summary>
    Private Sub dgvIntake2AoaBreakpoints_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake2AoaBreakpoints.CellEndEdit
        Dim bp1 As Integer
        For bp1 = 0 To Intake2AoaBreakPoints.Length - 1
            Intake2AoaBreakPoints(bp1) = dgvIntake2AoaBreakpoints.Item(1, bp1).Value
        Next
        FillIntake2()
    End Sub

    Private Sub dgvIntake2MachBreakpoints_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake2MachBreakpoints.CellEndEdit
        Dim bp1 As Integer
        For bp1 = 0 To Intake2MachBreakPoints.Length - 1
            Intake2MachBreakPoints(bp1) = dgvIntake2MachBreakpoints.Item(1, bp1).Value
        Next
        FillIntake2()
    End Sub

    ''' <summary>
    ''' Maps cells as in dgvIntake1: grid column bp2 + 1 goes to Intake2(bp1, bp2).
    ''' </summary>
    Private Sub dgvIntake2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake2.CellEndEdit
        Dim bp1, bp2 As Integer
        For bp1 = 0 To Intake2AoaBreakPoints.Length - 1
            For bp2 = 0 To Intake2MachBreakPoints.Length - 1
                Intake2(bp1, bp2) = dgvIntake2.Item(bp2 + 1, bp1).Value
            Next
        Next
    End Sub

    ''' <summary>
    ''' Uses the same write-back as intake 1, here feeding FillIntake3.
    ''' </summary>
    Private Sub dgvIntake3AoaBreakpoints_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake3AoaBreakpoints.CellEndEdit
        Dim bp1 As Integer
        For bp1 = 0 To Intake3AoaBreakPoints.Length - 1
            Intake3AoaBreakPoints(bp1) = dgvIntake3AoaBreakpoints.Item(1, bp1).Value
        Next
        FillIntake3()
    End Sub

    Private Sub dgvIntake3MachBreakpoints_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake3MachBreakpoints.CellEndEdit
        Dim bp1 As Integer
        For bp1 = 0 To Intake3MachBreakPoints.Length - 1
            Intake3MachBreakPoints(bp1) = dgvIntake3MachBreakpoints.Item(1, bp1).Value
        Next
        FillIntake3()
    End Sub

    ''' <summary>
    ''' Maps cells as in dgvIntake1: grid column bp2 + 1 goes to Intake3(bp1, bp2).
    ''' </summary>
    Private Sub dgvIntake3_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvIntake3.CellEndEdit
        Dim bp1, bp2 As Integer
        For bp1 = 0 To Intake3AoaBreakPoints.Length - 1
            For bp2 = 0 To Intake3MachBreakPoints.Length - 1
                Intake3(bp1, bp2) = dgvIntake3.Item(bp2 + 1, bp1).Value
            Next
        Next
    End Sub


    ''' <summary>
    ''' Rebuilds the AOA list grid as rows of (1-based index, value); an array that is Nothing
    ''' leaves the grid with no rows.
    ''' </summary>
    Public Sub FillIntake1Aoa()
        Dim aoabp As Integer
        dgvIntake1AoaBreakpoints.Rows.Clear()
        If Not Intake1AoaBreakPoints Is Nothing Then
            For aoabp = 0 To Intake1AoaBreakPoints.Length - 1
                Me.dgvIntake1AoaBreakpoints.Rows.Add(aoabp + 1, Intake1AoaBreakPoints(aoabp))
            Next
        End If
        ' Setting Value raises the counter's ValueChanged event only when the count differs. It
        ' throws if the row count lies outside the counter's Minimum to Maximum range.
        numIntake1AoaBreakpoints.Value = Me.dgvIntake1AoaBreakpoints.RowCount
    End Sub

    Public Sub FillIntake1Mach()
        Dim machbp As Integer
        dgvIntake1MachBreakpoints.Rows.Clear()
        If Not Intake1MachBreakPoints Is Nothing Then
            For machbp = 0 To Intake1MachBreakPoints.Length - 1
                Me.dgvIntake1MachBreakpoints.Rows.Add(machbp + 1, Intake1MachBreakPoints(machbp))
            Next
        End If
        numIntake1MachBreakpoints.Value = dgvIntake1MachBreakpoints.RowCount
    End Sub

    ''' <summary>
    ''' Rebuilds the table grid with a frozen "AOA" column, one column per Mach breakpoint named
    ''' after its value, and one row per AOA breakpoint. For example, AOA [0, 5] and Mach [0.2, 0.8]
    ''' give a grid of 3 columns and 2 rows.
    ''' </summary>
    Public Sub FillIntake1()
        Dim aoabr, machbp As Integer
        dgvIntake1.Rows.Clear()

        ' Checks the Mach counter, not the array: when the counter is 0 or less, the grid is left
        ' with no rows and no columns are reset.
        If numIntake1MachBreakpoints.Value <= 0 Then
            Exit Sub
        End If

        aoabr = Intake1AoaBreakPoints.Length
        machbp = Intake1MachBreakPoints.Length
        ' Setting ColumnCount adds or removes columns to fit, so the header names and widths below
        ' are reapplied on each rebuild.
        dgvIntake1.ColumnCount = machbp + 1
        dgvIntake1.Columns(0).Name = "AOA"
        dgvIntake1.Columns(0).Width = 40
        dgvIntake1.Columns(0).Frozen = True
        For i As Integer = 0 To machbp - 1
            dgvIntake1.Columns(i + 1).Name = Intake1MachBreakPoints(i)
            dgvIntake1.Columns(i + 1).Width = 30
        Next
        For i As Integer = 0 To aoabr - 1
            ' Puts the AOA value in column 0; the 1 fills the first data column as a placeholder
            ' that the loop below overwrites whenever a table value can be read.
            dgvIntake1.Rows.Add(Intake1AoaBreakPoints(i), 1)
        Next

        'add values
        For i As Integer = 0 To aoabr - 1
            For j As Integer = 0 To machbp - 1
                ' Writes each value through CurrentCell, so the grid's selection ends on the last
                ' cell filled.
                dgvIntake1.CurrentCell = dgvIntake1.Item(j + 1, i)
                ' Swallows any exception from reading or writing a cell, for example when Intake1
                ' is smaller than the breakpoint counts, and leaves that cell as Rows.Add made it.
                Try
                    ' In VB, a String compared to Nothing with = is also true for "", so both
                    ' unset and empty entries show as 0.
                    If Intake1(i, j) = Nothing Then
                        dgvIntake1.CurrentCell.Value = 0
                    Else
                        dgvIntake1.CurrentCell.Value = Intake1(i, j)
                    End If
                Catch ex As Exception
                End Try
            Next
        Next
    End Sub

    ''' <summary>
    ''' Follows the same pattern as FillIntake1Aoa for intake 2: rows of (index, value), then the
    ''' counter is set to the row count.
    ''' </summary>
    Public Sub FillIntake2Aoa()
        Dim aoabp As Integer
        dgvIntake2AoaBreakpoints.Rows.Clear()
        If Not Intake2AoaBreakPoints Is Nothing Then
            For aoabp = 0 To Intake2AoaBreakPoints.Length - 1
                Me.dgvIntake2AoaBreakpoints.Rows.Add(aoabp + 1, Intake2AoaBreakPoints(aoabp))
            Next
        End If
        numIntake2AoaBreakpoints.Value = Me.dgvIntake2AoaBreakpoints.RowCount
    End Sub

    Public Sub FillIntake2Mach()
        Dim machbp As Integer
        dgvIntake2MachBreakpoints.Rows.Clear()
        If Not Intake2MachBreakPoints Is Nothing Then
            For machbp = 0 To Intake2MachBreakPoints.Length - 1
                Me.dgvIntake2MachBreakpoints.Rows.Add(machbp + 1, Intake2MachBreakPoints(machbp))
            Next
        End If
        numIntake2MachBreakpoints.Value = dgvIntake2MachBreakpoints.RowCount
    End Sub

    ''' <summary>
    ''' Follows the same layout and fill rules as FillIntake1, driven by the intake 2 arrays and the
    ''' intake 2 Mach counter.
    ''' </summary>
    Public Sub FillIntake2()
        Dim aoabr, machbp As Integer
        dgvIntake2.Rows.Clear()

        If numIntake2MachBreakpoints.Value <= 0 Then
            Exit Sub
        End If

        aoabr = Intake2AoaBreakPoints.Length
        machbp = Intake2MachBreakPoints.Length
        dgvIntake2.ColumnCount = machbp + 1
        dgvIntake2.Columns(0).Name = "AOA"
        dgvIntake2.Columns(0).Width = 40
        dgvIntake2.Columns(0).Frozen = True
        For i As Integer = 0 To machbp - 1
            dgvIntake2.Columns(i + 1).Name = Intake2MachBreakPoints(i)
            dgvIntake2.Columns(i + 1).Width = 30
        Next
        For i As Integer = 0 To aoabr - 1
            dgvIntake2.Rows.Add(Intake2AoaBreakPoints(i), 1)
        Next

        'add values
        For i As Integer = 0 To aoabr - 1
            For j As Integer = 0 To machbp - 1
                dgvIntake2.CurrentCell = dgvIntake2.Item(j + 1, i)
                Try
                    If Intake2(i, j) = Nothing Then
                        dgvIntake2.CurrentCell.Value = 0
                    Else
                        dgvIntake2.CurrentCell.Value = Intake2(i, j)
                    End If
                Catch ex As Exception
                End Try
            Next
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the intake 3 AOA list. Setting the counter here also runs its ValueChanged handler,
    ''' which moves the old label text into LastIntake3AoaBp.
    ''' </summary>
    Public Sub FillIntake3Aoa()
        Dim aoabp As Integer
        dgvIntake3AoaBreakpoints.Rows.Clear()
        If Not Intake3AoaBreakPoints Is Nothing Then
            For aoabp = 0 To Intake3AoaBreakPoints.Length - 1
                Me.dgvIntake3AoaBreakpoints.Rows.Add(aoabp + 1, Intake3AoaBreakPoints(aoabp))
            Next
        End If
        numIntake3AoaBreakpoints.Value = Me.dgvIntake3AoaBreakpoints.RowCount
    End Sub

    Public Sub FillIntake3Mach()
        Dim machbp As Integer
        dgvIntake3MachBreakpoints.Rows.Clear()
        If Not Intake3MachBreakPoints Is Nothing Then
            For machbp = 0 To Intake3MachBreakPoints.Length - 1
                Me.dgvIntake3MachBreakpoints.Rows.Add(machbp + 1, Intake3MachBreakPoints(machbp))
            Next
        End If
        numIntake3MachBreakpoints.Value = dgvIntake3MachBreakpoints.RowCount
    End Sub

    ''' <summary>
    ''' Follows the same layout and fill rules as FillIntake1 for intake 3.
    ''' </summary>
    Public Sub FillIntake3()
        Dim aoabr, machbp As Integer
        dgvIntake3.Rows.Clear()

        If numIntake3MachBreakpoints.Value <= 0 Then
            Exit Sub
        End If

        aoabr = Intake3AoaBreakPoints.Length
        machbp = Intake3MachBreakPoints.Length
        dgvIntake3.ColumnCount = machbp + 1
        dgvIntake3.Columns(0).Name = "AOA"
        dgvIntake3.Columns(0).Width = 40
        dgvIntake3.Columns(0).Frozen = True
        For i As Integer = 0 To machbp - 1
            dgvIntake3.Columns(i + 1).Name = Intake3MachBreakPoints(i)
            dgvIntake3.Columns(i + 1).Width = 30
        Next
        For i As Integer = 0 To aoabr - 1
            dgvIntake3.Rows.Add(Intake3AoaBreakPoints(i), 1)
        Next

        'add values
        For i As Integer = 0 To aoabr - 1
            For j As Integer = 0 To machbp - 1
                dgvIntake3.CurrentCell = dgvIntake3.Item(j + 1, i)
                Try
                    If Intake3(i, j) = Nothing Then
                        dgvIntake3.CurrentCell.Value = 0
                    Else
                        dgvIntake3.CurrentCell.Value = Intake3(i, j)
                    End If
                Catch ex As Exception
                End Try
            Next
        Next
    End Sub

    ''' <summary>
    ''' Resets all three intakes: unchecks the moving-intake boxes, empties every grid and text box,
    ''' zeros the ramp rates and replaces the data arrays.
    ''' </summary>
    Public Sub ClearIntake()
        Me.chbUseMovingIntake1.Checked = False

        dgvIntake1AoaBreakpoints.Rows.Clear()
        dgvIntake1MachBreakpoints.Rows.Clear()
        dgvIntake1.Rows.Clear()
        numAnimIntakeRamp1Rate.Value = 0

        chbUseMovingIntake2.Checked = False

        dgvIntake2AoaBreakpoints.Rows.Clear()
        dgvIntake2MachBreakpoints.Rows.Clear()
        dgvIntake2.Rows.Clear()
        numAnimIntakeRamp2Rate.Value = 0

        chbUseMovingIntake3.Checked = False

        dgvIntake3AoaBreakpoints.Rows.Clear()
        dgvIntake3MachBreakpoints.Rows.Clear()
        dgvIntake3.Rows.Clear()
        numAnimIntakeRamp3Rate.Value = 0

        txtIntake1.Text = ""
        txtIntake2.Text = ""
        txtIntake3.Text = ""
        txtAnimIntakeRamp1Rate.Text = ""
        txtAnimIntakeRamp2Rate.Text = ""
        txtAnimIntakeRamp3Rate.Text = ""

        ' Sets the labels directly because ValueChanged does not fire when a ramp counter was
        ' already 0, so they read "0.0" either way.
        lblAnimIntakeRamp1RateVal.Text = "0.0"
        lblAnimIntakeRamp2RateVal.Text = "0.0"
        lblAnimIntakeRamp3RateVal.Text = "0.0"

        ' Array.Resize on a Nothing array creates a new empty one. After clearing, each breakpoint
        ' array is therefore non-null with Length 0, which the Fill and Set methods read.
        System.Array.Resize(Intake1AoaBreakPoints, 0)
        System.Array.Resize(Intake1MachBreakPoints, 0)
        ' Makes the table a single-element 1×1 array rather than an empty one; its only cell is
        ' Nothing.
        Intake1 = New String(0, 0) {}

        System.Array.Resize(Intake2AoaBreakPoints, 0)
        System.Array.Resize(Intake2MachBreakPoints, 0)
        Intake2 = New String(0, 0) {}

        System.Array.Resize(Intake3AoaBreakPoints, 0)
        System.Array.Resize(Intake3MachBreakPoints, 0)
        Intake3 = New String(0, 0) {}

    End Sub

    ''' <summary>
    ''' Restores the default counter values, which the ValueChanged handlers show as 0.0, 10.0, 5.0,
    ''' 0.0, 15.0 and 5.0, but only for values that actually change.
    ''' </summary>
    Public Sub ClearNozzle()
        numAnimExhNozIdle.Value = 0
        numAnimExhNozMil.Value = 100
        numAnimExhNozMax.Value = 50
        numAnimExhNozAB.Value = 0
        numAnimExhNozABMax.Value = 150
        numAnimExhNozRate.Value = 50

        ' Clears the text boxes separately; the counters above do not write to them.
        txtAnimExhNozIdle.Text = ""
        txtAnimExhNozMil.Text = ""
        txtAnimExhNozMax.Text = ""
        txtAnimExhNozAB.Text = ""
        txtAnimExhNozABMax.Text = ""
        txtAnimExhNozRate.Text = ""
    End Sub

    ''' <summary>
    ''' Clears both VTOL check boxes and restores the defaults, which show as "120" for the unscaled
    ''' exhaust angle and as 5.0, 1.0, 1.0 and 1.0 for the tenths-scaled rates.
    ''' </summary>
    Public Sub ClearVstol()
        chbIsVtol.Checked = False
        chbFlap2Nozzle.Checked = False

        numAFMVtolmaxExhaustangle.Value = 120
        numAFMVtolExhaustrate.Value = 50
        numAFMVtolPitchcontrol.Value = 10
        numAFMVtolRollcontrol.Value = 10
        numAFMVtolYawcontrol.Value = 10

        txtIsVtol.Text = ""
        txtFlap2Nozzle.Text = ""
        txtAFMVtolmaxExhaustangle.Text = ""
        txtAFMVtolExhaustrate.Text = ""
        txtAFMVtolPitchcontrol.Text = ""
        txtAFMVtolRollcontrol.Text = ""
        txtAFMVtolYawcontrol.Text = ""

    End Sub

    ''' <summary>
    ''' Adds or removes one AOA breakpoint, depending on whether the counter is above
    ''' LastIntake1AoaBp, and resizes Intake1 so the cells that remain keep their row and column.
    ''' </summary>
    Public Sub SetIntake1Aoa()
        Dim tempintake(0, 0) As String
        Dim bpOld, bp1, bp2 As Integer
        ' Sizes the snapshot with upper bounds equal to the lengths, giving it one spare row and
        ' column. A newly added row later copies that spare row, gets Nothing, and FillIntake1
        ' shows it as 0.
        ReDim tempintake((Intake1AoaBreakPoints.Length), (Intake1MachBreakPoints.Length))
        For bp1 = 0 To Intake1AoaBreakPoints.Length - 1
            For bp2 = 0 To Intake1MachBreakPoints.Length - 1
                tempintake(bp1, bp2) = Intake1(bp1, bp2)
            Next
        Next
        If Intake1AoaBreakPoints Is Nothing Then
            bpOld = 0
        Else
            bpOld = Intake1AoaBreakPoints.Length
        End If
        ' When growing, the new breakpoint is the previous one plus 1, or 0 when the list was
        ' empty; for example, [0, 5, 10] becomes [0, 5, 10, 11].
        If LastIntake1AoaBp < numIntake1AoaBreakpoints.Value Then
            ReDim Preserve Intake1AoaBreakPoints(bpOld)
            If bpOld = 0 Then
                Intake1AoaBreakPoints(bpOld) = 0
            Else
                Intake1AoaBreakPoints(bpOld) = Intake1AoaBreakPoints(bpOld - 1) + 1
            End If
        Else
            ' ReDim Preserve with upper bound bpOld - 2 keeps bpOld - 1 elements and drops the
            ' last, so [0, 5, 10] becomes [0, 5]. A single-element list gets upper bound -1 and
            ' becomes empty.
            If bpOld > 0 Then
                ReDim Preserve Intake1AoaBreakPoints(bpOld - 2)
            End If
        End If
        ' Rebuilds the AOA list grid before the table, so the counter already holds the new count
        ' when FillIntake1 runs.
        FillIntake1Aoa()
        If Not Intake1AoaBreakPoints Is Nothing And Not Intake1MachBreakPoints Is Nothing Then
            ' ReDim without Preserve discards the old table, and its values come back from the
            ' snapshot by index. Dropping the last AOA row loses that row's values, and the other
            ' rows stay in place.
            ReDim Intake1((Intake1AoaBreakPoints.Length), (Intake1MachBreakPoints.Length))
            For bp1 = 0 To Intake1AoaBreakPoints.Length - 1
                For bp2 = 0 To Intake1MachBreakPoints.Length - 1
                    Intake1(bp1, bp2) = tempintake(bp1, bp2)
                Next
            Next
            FillIntake1()
        End If
        ' Sets the label and counter to the final length, even though FillIntake1Aoa already set
        ' the counter to the grid's row count.
        lblIntake1AoaBreakpointsVal.Text = Intake1AoaBreakPoints.Length
        numIntake1AoaBreakpoints.Value = Intake1AoaBreakPoints.Length
    End Sub

    ''' <summary>
    ''' Applies the same add-or-drop algorithm as SetIntake1Aoa to the intake 2 AOA list and table,
    ''' comparing the counter with LastIntake2AoaBp.
    ''' </summary>
    Public Sub SetIntake2Aoa()
        Dim tempintake(0, 0) As String
        Dim bpOld, bp1, bp2 As Integer
        ReDim tempintake((Intake2AoaBreakPoints.Length), (Intake2MachBreakPoints.Length))
        For bp1 = 0 To Intake2AoaBreakPoints.Length - 1
            For bp2 = 0 To Intake2MachBreakPoints.Length - 1
                tempintake(bp1, bp2) = Intake2(bp1, bp2)
            Next
        Next
        If Intake2AoaBreakPoints Is Nothing Then
            bpOld = 0
        Else
            bpOld = Intake2AoaBreakPoints.Length
        End If
        ' Grows the list only when the counter is above the last recorded count; any other value,
        ' equal included, shrinks it when it is not empty.
        If LastIntake2AoaBp < numIntake2AoaBreakpoints.Value Then
            ReDim Preserve Intake2AoaBreakPoints(bpOld)
            If bpOld = 0 Then
                Intake2AoaBreakPoints(bpOld) = 0
            Else
                Intake2AoaBreakPoints(bpOld) = Intake2AoaBreakPoints(bpOld - 1) + 1
            End If
        Else
            If bpOld > 0 Then
                ReDim Preserve Intake2AoaBreakPoints(bpOld - 2)
            End If
        End If
        FillIntake2Aoa()
        If Not Intake2AoaBreakPoints Is Nothing And Not Intake2MachBreakPoints Is Nothing Then
            ' Reallocates the table from the snapshot as in intake 1, so an added AOA row starts
            ' as Nothing and shows as 0 after FillIntake2.
            ReDim Intake2((Intake2AoaBreakPoints.Length), (Intake2MachBreakPoints.Length))
            For bp1 = 0 To Intake2AoaBreakPoints.Length - 1
                For bp2 = 0 To Intake2MachBreakPoints.Length - 1
                    Intake2(bp1, bp2) = tempintake(bp1, bp2)
                Next
            Next
            FillIntake2()
        End If
        lblIntake2AoaBreakpointsVal.Text = Intake2AoaBreakPoints.Length
        numIntake2AoaBreakpoints.Value = Intake2AoaBreakPoints.Length
    End Sub

End Class
