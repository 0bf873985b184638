' Resizes the breakpoint axes of three string grids, Intake1, Intake2 and Intake3, each indexed by
' an Aoa row and a Mach column, and enables or disables the VTOL settings as a group. Each Set
' method first snapshots its grid. It then adds or removes one breakpoint at the end of one axis,
' depending on whether the numeric control now exceeds the last recorded count. It rebuilds the
' grid at the new size and copies the surviving cells back. The axis fill routine runs after the
' array changes and the grid fill routine after the rebuild, and the label and numeric control are
' finally set from the array length so they agree with the data.
Partial Public Class cntNozzle
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Adds or removes one Aoa breakpoint of Intake3 and keeps the Intake3 grid in step. For
    ''' example, breakpoints {0,1,2} with the numeric raised above LastIntake3AoaBp become
    ''' {0,1,2,3}, and with it lowered they become {0,1}.
    ''' </summary>
    Public Sub SetIntake3Aoa()
        Dim TmpIntake3(0,0) As String
        ' The upper bounds equal the lengths, so the snapshot has one spare row and column. After
        ' growth, the copy-back loop reads index old-length, which is still in range and yields
        ' Nothing for the new row.
        ReDim TmpIntake3(Intake3AoaBreakPoints.Length, Intake3MachBreakPoints.Length)
        For i = 0 To Intake3AoaBreakPoints.Length - 1
            For j = 0 To Intake3MachBreakPoints.Length - 1
                TmpIntake3(i, j) = Intake3(i, j)
            Next
        Next
        ' LastIndex is the current count, which is also the index a newly appended breakpoint
        ' takes.
        Dim LastIndex As Integer
        If Intake3AoaBreakPoints Is Nothing Then
            LastIndex = 0
        Else
            LastIndex = Intake3AoaBreakPoints.Length
        End If
        ' Only a numeric value above the last recorded count adds a breakpoint; any other value,
        ' an equal one included, takes the removal branch.
        If LastIntake3AoaBp < numIntake3AoaBreakpoints.Value Then
            ReDim Preserve Intake3AoaBreakPoints(LastIndex)
            If LastIndex = 0 Then
                Intake3AoaBreakPoints(LastIndex) = 0
            Else
                ' A new breakpoint is one more than the previous last value; on an empty axis it
                ' starts at 0.
                Intake3AoaBreakPoints(LastIndex) = Intake3AoaBreakPoints(LastIndex - 1) + 1
            End If
        Else
            If LastIndex > 0 Then
                ' ReDim takes an upper bound, so LastIndex - 2 leaves LastIndex - 1 elements and
                ' drops the last one. With a single element the bound is -1, which leaves an empty
                ' array rather than Nothing.
                ReDim Preserve Intake3AoaBreakPoints(LastIndex - 2)
            End If
        End If
        ' Runs after the axis array already has its new size and before the grid is rebuilt.
        FillIntake3Aoa()
        If Not Intake3AoaBreakPoints Is Nothing And Not Intake3MachBreakPoints Is Nothing Then
            ' ReDim without Preserve clears the grid, which is why the snapshot was taken first.
            ' When the axis shrank, the loops stop one row short, so the last row of values is
            ' discarded.
            ReDim Intake3(Intake3AoaBreakPoints.Length, Intake3MachBreakPoints.Length)
            For i = 0 To Intake3AoaBreakPoints.Length - 1
                For j = 0 To Intake3MachBreakPoints.Length - 1
                    Intake3(i, j) = TmpIntake3(i, j)
                Next
            Next
            ' The grid is refilled only when both axes exist.
            FillIntake3()
        End If

        ' The displayed count and the numeric control are set from the actual array length after
        ' the change.
        lblIntake3AoaBreakpointsVal.Text = Intake3AoaBreakPoints.Length
        numIntake3AoaBreakpoints.Value = Intake3AoaBreakPoints.Length
    End Sub

    ''' <summary>
    ''' Applies the steps of SetIntake3Aoa to the Mach axis of Intake1. It snapshots the grid,
    ''' appends or removes the last entry of Intake1MachBreakPoints and calls FillIntake1Mach. It
    ''' then rebuilds Intake1, where the last column is left empty after growth or dropped after
    ''' removal.
    ''' </summary>
    Public Sub SetIntake1Mach()
        Dim TmpIntake1(0,0) As String
        ReDim TmpIntake1(Intake1AoaBreakPoints.Length, Intake1MachBreakPoints.Length)
        For i = 0 To Intake1AoaBreakPoints.Length - 1
            For j = 0 To Intake1MachBreakPoints.Length - 1
                TmpIntake1(i, j) = Intake1(i, j)
            Next
        Next
        Dim LastIndex As Integer
        If Intake1MachBreakPoints Is Nothing Then
            LastIndex = 0
        Else
            LastIndex = Intake1MachBreakPoints.Length
        End If
        If LastIntake1MachBp < numIntake1MachBreakpoints.Value Then
            ReDim Preserve Intake1MachBreakPoints(LastIndex)
            If LastIndex = 0 Then
                Intake1MachBreakPoints(LastIndex) = 0
            Else
                Intake1MachBreakPoints(LastIndex) = Intake1MachBreakPoints(LastIndex - 1) + 1
            End If
        Else
            If LastIndex > 0 Then
                ' An upper bound of LastIndex - 2 keeps all but the last Mach breakpoint.
                ReDim Preserve Intake1MachBreakPoints(LastIndex - 2)
            End If
        End If
        FillIntake1Mach()
        If Not Intake1AoaBreakPoints Is Nothing And Not Intake1MachBreakPoints Is Nothing Then
            ReDim Intake1(Intake1AoaBreakPoints.Length, Intake1MachBreakPoints.Length)
            For i = 0 To Intake1AoaBreakPoints.Length - 1
                For j = 0 To Intake1MachBreakPoints.Length - 1
                    Intake1(i, j) = TmpIntake1(i, j)
                Next
            Next
            FillIntake1()
        End If

        lblIntake1MachBreakpointsVal.Text = Intake1MachBreakPoints.Length
        numIntake1MachBreakpoints.Value = Intake1MachBreakPoints.Length
    End Sub

    ''' <summary>
    ''' Applies the same resize to the Mach axis of Intake2, comparing the numeric control with
    ''' LastIntake2MachBp and rebuilding Intake2 column-wise.
    ''' </summary>
    Public Sub SetIntake2Mach()
        Dim TmpIntake2(0,0) As String
        ReDim TmpIntake2(Intake2AoaBreakPoints.Length, Intake2MachBreakPoints.Length)
        For i = 0 To Intake2AoaBreakPoints.Length - 1
            For j = 0 To Intake2MachBreakPoints.Length - 1
                TmpIntake2(i, j) = Intake2(i, j)
            Next
        Next
        Dim LastIndex As Integer
        If Intake2MachBreakPoints Is Nothing Then
            LastIndex = 0
        Else
            LastIndex = Intake2MachBreakPoints.Length
        End If
        If LastIntake2MachBp < numIntake2MachBreakpoints.Value Then
            ReDim Preserve Intake2MachBreakPoints(LastIndex)
            If LastIndex = 0 Then
                Intake2MachBreakPoints(LastIndex) = 0
            Else
                Intake2MachBreakPoints(LastIndex) = Intake2MachBreakPoints(LastIndex - 1) + 1
            End If
        Else
            If LastIndex > 0 Then
                ' An upper bound of LastIndex - 2 removes the final Mach breakpoint.
                ReDim Preserve Intake2MachBreakPoints(LastIndex - 2)
            End If
        End If
        FillIntake2Mach()
        If Not Intake2AoaBreakPoints Is Nothing And Not Intake2MachBreakPoints Is Nothing Then
            ReDim Intake2(Intake2AoaBreakPoints.Length, Intake2MachBreakPoints.Length)
            For i = 0 To Intake2AoaBreakPoints.Length - 1
                For j = 0 To Intake2MachBreakPoints.Length - 1
                    Intake2(i, j) = TmpIntake2(i, j)
                Next
            Next
            FillIntake2()
        End If

        lblIntake2MachBreakpointsVal.Text = Intake2MachBreakPoints.Length
        numIntake2MachBreakpoints.Value = Intake2MachBreakPoints.Length
    End Sub

    ''' <summary>
    ''' Applies the same resize to the Mach axis of Intake3. It shares the Intake3 grid with
    ''' SetIntake3Aoa, so either axis change rebuilds the same table.
    ''' </summary>
    Public Sub SetIntake3Mach()
        Dim TmpIntake3(0,0) As String
        ReDim TmpIntake3(Intake3AoaBreakPoints.Length, Intake3MachBreakPoints.Length)
        For i = 0 To Intake3AoaBreakPoints.Length - 1
            For j = 0 To Intake3MachBreakPoints.Length - 1
                TmpIntake3(i, j) = Intake3(i, j)
            Next
        Next
        Dim LastIndex As Integer
        If Intake3MachBreakPoints Is Nothing Then
            LastIndex = 0
        Else
            LastIndex = Intake3MachBreakPoints.Length
        End If
        If LastIntake3MachBp < numIntake3MachBreakpoints.Value Then
            ReDim Preserve Intake3MachBreakPoints(LastIndex)
            If LastIndex = 0 Then
                Intake3MachBreakPoints(LastIndex) = 0
            Else
                Intake3MachBreakPoints(LastIndex) = Intake3MachBreakPoints(LastIndex - 1) + 1
            End If
        Else
            If LastIndex > 0 Then
                ' An upper bound of LastIndex - 2 removes the final Mach breakpoint.
                ReDim Preserve Intake3MachBreakPoints(LastIndex - 2)
            End If
        End If
        FillIntake3Mach()
        If Not Intake3AoaBreakPoints Is Nothing And Not Intake3MachBreakPoints Is Nothing Then
            ReDim Intake3(Intake3AoaBreakPoints.Length, Intake3MachBreakPoints.Length)
            For i = 0 To Intake3AoaBreakPoints.Length - 1
                For j = 0 To Intake3MachBreakPoints.Length - 1
                    Intake3(i, j) = TmpIntake3(i, j)
                Next
            Next
            FillIntake3()
        End If

        lblIntake3MachBreakpointsVal.Text = Intake3MachBreakPoints.Length
        numIntake3MachBreakpoints.Value = Intake3MachBreakPoints.Length
    End Sub

    ''' <summary>
    ''' Ties chbFlap2Nozzle and five VTOL groups to the checkbox. Each group is a label, a value
    ''' label, a numeric control, an info label and a text box, and each control in it is enabled
    ''' when the box is checked and disabled otherwise.
    ''' </summary>
    Private Sub chbIsVtol_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbIsVtol.CheckedChanged
        If chbIsVtol.Checked Then
            chbFlap2Nozzle.Enabled = True
            lblAFMVtolmaxExhaustangle.Enabled = True
            lblAFMVtolmaxExhaustangleVal.Enabled = True
            numAFMVtolmaxExhaustangle.Enabled = True
            lblAFMVtolmaxExhaustangleInfo.Enabled = True
            txtAFMVtolmaxExhaustangle.Enabled = True

            lblAFMVtolExhaustrate.Enabled = True
            lblAFMVtolExhaustrateVal.Enabled = True
            numAFMVtolExhaustrate.Enabled = True
            lblAFMVtolExhaustrateInfo.Enabled = True
            txtAFMVtolExhaustrate.Enabled = True

            lblAFMVtolPitchcontrol.Enabled = True
            lblAFMVtolPitchcontrolVal.Enabled = True
            numAFMVtolPitchcontrol.Enabled = True
            lblAFMVtolPitchcontrolInfo.Enabled = True
            txtAFMVtolPitchcontrol.Enabled = True

            lblAFMVtolRollcontrol.Enabled = True
            lblAFMVtolRollcontrolVal.Enabled = True
            numAFMVtolRollcontrol.Enabled = True
            lblAFMVtolRollcontrolInfo.Enabled = True
            txtAFMVtolRollcontrol.Enabled = True

            lblAFMVtolYawcontrol.Enabled = True
            lblAFMVtolYawcontrolVal.Enabled = True
            numAFMVtolYawcontrol.Enabled = True
            lblAFMVtolYawcontrolInfo.Enabled = True
            txtAFMVtolYawcontrol.Enabled = True

        Else
            ' Only Enabled changes here, so the values entered in the disabled controls are kept.
            chbFlap2Nozzle.Enabled = False
            lblAFMVtolmaxExhaustangle.Enabled = False
            lblAFMVtolmaxExhaustangleVal.Enabled = False
            numAFMVtolmaxExhaustangle.Enabled = False
            lblAFMVtolmaxExhaustangleInfo.Enabled = False
            txtAFMVtolmaxExhaustangle.Enabled = False

            lblAFMVtolExhaustrate.Enabled = False
            lblAFMVtolExhaustrateVal.Enabled = False
            numAFMVtolExhaustrate.Enabled = False
            lblAFMVtolExhaustrateInfo.Enabled = False
            txtAFMVtolExhaustrate.Enabled = False

            lblAFMVtolPitchcontrol.Enabled = False
            lblAFMVtolPitchcontrolVal.Enabled = False
            numAFMVtolPitchcontrol.Enabled = False
            lblAFMVtolPitchcontrolInfo.Enabled = False
            txtAFMVtolPitchcontrol.Enabled = False

            lblAFMVtolRollcontrol.Enabled = False
            lblAFMVtolRollcontrolVal.Enabled = False
            numAFMVtolRollcontrol.Enabled = False
            lblAFMVtolRollcontrolInfo.Enabled = False
            txtAFMVtolRollcontrol.Enabled = False

            lblAFMVtolYawcontrol.Enabled = False
            lblAFMVtolYawcontrolVal.Enabled = False
            numAFMVtolYawcontrol.Enabled = False
            lblAFMVtolYawcontrolInfo.Enabled = False
            txtAFMVtolYawcontrol.Enabled = False
        End If
    End Sub
End Class
