' Handles mouse clicks and cell edits on the form's coefficient grids (wing Cl, Cd and Cy, flap Cl
' and Cd, three fuel-flow tables and roll), fills three of those grids from in-memory arrays,
' lists the vehicles that use the current airframe, and keeps option flags in step with check
' boxes. Each grid's Click handler selects the clicked row, flips that row's 0/1 flag in column 1,
' redraws the matching picture box, and copies its image to a detached graph window when that
' window is visible. The CellValueChanged handlers do the same redraw but return early while the
' shared Loading flag is True, so bulk filling can write many cells without a redraw for each one.
' The Fill routines put the Mach value in column 0, the flag in column 1 and one alpha value per
' column from column 2 on, which is the layout the toggle code depends on.
Imports System.Runtime.InteropServices
Imports F4Utils.Terrain

Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Wing"
    ''' <summary>
    ''' A left-click on a data cell selects its whole row, and a click that leaves the current cell
    ''' in column 1 flips that row's flag between 1 and 0. The Cd plot and the combined Cl-Cd plot
    ''' are then redrawn for any button and any click position, including header clicks.
    ''' </summary>
    Private Sub dgvWingCd_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvWingCd.Click

        ' HitTest is called late-bound through sender, so this relies on sender being the
        ' DataGridView that raised the event.
        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            ' Only a hit on a data cell has a usable RowIndex, so header and blank-area clicks
            ' skip this step. A row that is already selected is left alone, so an existing
            ' multi-row selection is kept.
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvWingCd.Rows(hti.RowIndex).Selected) = False Then
                dgvWingCd.ClearSelection()
                dgvWingCd.Rows(hti.RowIndex).Selected = True
            End If


            ' CurrentCell can be Nothing, and a flag cell whose value can't be converted to
            ' Integer throws at the read below. In either case the exception is swallowed and the
            ' click only leads to the redraw that follows.
            Try

                intCol = dgvWingCd.CurrentCell.ColumnIndex
                intRow = dgvWingCd.CurrentCell.RowIndex
                ' The column test reads the current cell, which is normally the clicked cell by
                ' the time Click is raised. The hit-type test stops clicks on the column 1 header
                ' from toggling anything.
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvWingCd.CurrentCell = dgvWingCd(1, intRow)
                    ' Only a value of 1 turns into 0, and any other number turns into 1. For
                    ' example, a flag of 1 becomes 0, and a flag of 0 or 2 becomes 1.
                    intFlag = dgvWingCd.CurrentCell.Value
                    If intFlag = 1 Then
                        ' Writing Value raises dgvWingCd_CellValueChanged, so when Loading is
                        ' False the plots are drawn once in that handler and again below.
                        dgvWingCd.CurrentCell.Value = 0
                    Else
                        dgvWingCd.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        ' Both plots are redrawn because a Cd edit affects the Cd plot and also the combined plot
        ' drawn by DrawCLCD. Every handler in this file passes False.
        DrawCd(False)
        DrawCLCD(False)


        ' The detached window shows picCd's background image, so after each redraw that image has
        ' to be reassigned and the window refreshed. Hidden windows are skipped.
        If objGraphCd.Visible = True Then
            objGraphCd.BackgroundImage = picCd.BackgroundImage
            objGraphCd.Refresh()
        End If

        If objGraphClCd.Visible = True Then
            objGraphClCd.BackgroundImage = picClCd.BackgroundImage
            objGraphClCd.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Uses the same row-select and flag-toggle steps as dgvWingCd_Click, but redraws only the Cy
    ''' plot and its graph window.
    ''' </summary>
    Private Sub dgvCyBeta_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvCyBeta.Click

        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvCyBeta.Rows(hti.RowIndex).Selected) = False Then
                dgvCyBeta.ClearSelection()
                dgvCyBeta.Rows(hti.RowIndex).Selected = True
            End If


            ' Any exception, such as a missing current cell or a flag that won't convert to
            ' Integer, is ignored and the redraw still runs.
            Try

                intCol = dgvCyBeta.CurrentCell.ColumnIndex
                intRow = dgvCyBeta.CurrentCell.RowIndex
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvCyBeta.CurrentCell = dgvCyBeta(1, intRow)
                    intFlag = dgvCyBeta.CurrentCell.Value
                    If intFlag = 1 Then
                        dgvCyBeta.CurrentCell.Value = 0
                    Else
                        dgvCyBeta.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        DrawCy(False)

        If objGraphCy.Visible = True Then
            objGraphCy.BackgroundImage = picCy.BackgroundImage
            objGraphCy.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Returning while Loading is True lets the Fill routines write every cell without a redraw per
    ''' write. Otherwise each edit redraws the Cl plot and the combined Cl-Cd plot and pushes both
    ''' images to whichever graph windows are open.
    ''' </summary>
    Private Sub dgvWingCl_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWingCl.CellValueChanged
        If Loading = True Then Exit Sub

        DrawCl(False)
        DrawCLCD(False)

        If objGraphCL.Visible = True Then
            objGraphCL.BackgroundImage = picCl.BackgroundImage
            objGraphCL.Refresh()
        End If

        If objGraphClCd.Visible = True Then
            objGraphClCd.BackgroundImage = picClCd.BackgroundImage
            objGraphClCd.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the Cl handler for Cd. Both handlers call DrawCLCD, so an edit in either grid
    ''' refreshes the combined plot.
    ''' </summary>
    Private Sub dgvWingCd_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvWingCd.CellValueChanged
        If Loading = True Then Exit Sub

        DrawCd(False)
        DrawCLCD(False)

        If objGraphCd.Visible = True Then
            objGraphCd.BackgroundImage = picCd.BackgroundImage
            objGraphCd.Refresh()
        End If

        If objGraphClCd.Visible = True Then
            objGraphClCd.BackgroundImage = picClCd.BackgroundImage
            objGraphClCd.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' A Cy edit redraws only the Cy plot, since no combined plot uses this grid here.
    ''' </summary>
    Private Sub dgvCyBeta_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCyBeta.CellValueChanged
        If Loading = True Then Exit Sub

        DrawCy(False)

        If objGraphCy.Visible = True Then
            objGraphCy.BackgroundImage = picCy.BackgroundImage
            objGraphCy.Refresh()
        End If
    End Sub
#End Region

#Region "Leading edge flaps"
    ''' <summary>
    ''' The flap Cl grid uses the same click logic as dgvWingCd_Click, but redraws only the flap Cl
    ''' plot and its window.
    ''' </summary>
    Private Sub dgvFlapCl_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvFlapCl.Click

        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvFlapCl.Rows(hti.RowIndex).Selected) = False Then
                dgvFlapCl.ClearSelection()
                dgvFlapCl.Rows(hti.RowIndex).Selected = True
            End If


            Try

                intCol = dgvFlapCl.CurrentCell.ColumnIndex
                intRow = dgvFlapCl.CurrentCell.RowIndex
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvFlapCl.CurrentCell = dgvFlapCl(1, intRow)
                    intFlag = dgvFlapCl.CurrentCell.Value
                    If intFlag = 1 Then
                        dgvFlapCl.CurrentCell.Value = 0
                    Else
                        dgvFlapCl.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        DrawFlapCl(False)

        If objGraphFlapCL.Visible = True Then
            objGraphFlapCL.BackgroundImage = picFlapCl.BackgroundImage
            objGraphFlapCL.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' The flap Cd grid uses the same click logic, redrawing through DrawFlapCd and refreshing
    ''' objGraphFlapCd when it is shown.
    ''' </summary>
    Private Sub dgvFlapCd_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvFlapCd.Click

        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvFlapCd.Rows(hti.RowIndex).Selected) = False Then
                dgvFlapCd.ClearSelection()
                dgvFlapCd.Rows(hti.RowIndex).Selected = True
            End If


            Try

                intCol = dgvFlapCd.CurrentCell.ColumnIndex
                intRow = dgvFlapCd.CurrentCell.RowIndex
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvFlapCd.CurrentCell = dgvFlapCd(1, intRow)
                    intFlag = dgvFlapCd.CurrentCell.Value
                    If intFlag = 1 Then
                        dgvFlapCd.CurrentCell.Value = 0
                    Else
                        dgvFlapCd.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        DrawFlapCd(False)

        If objGraphFlapCd.Visible = True Then
            objGraphFlapCd.BackgroundImage = picFlapCd.BackgroundImage
            objGraphFlapCd.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Skipped while Loading is True, and otherwise keeps the flap Cl plot and its detached window
    ''' in step with each edit.
    ''' </summary>
    Private Sub dgvFlapCl_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFlapCl.CellValueChanged
        If Loading = True Then Exit Sub

        DrawFlapCl(False)

        If objGraphFlapCL.Visible = True Then
            objGraphFlapCL.BackgroundImage = picFlapCl.BackgroundImage
            objGraphFlapCL.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Skipped while Loading is True, and otherwise redraws the flap Cd plot after each edit.
    ''' </summary>
    Private Sub dgvFlapCd_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFlapCd.CellValueChanged
        If Loading = True Then Exit Sub

        DrawFlapCd(False)

        If objGraphFlapCd.Visible = True Then
            objGraphFlapCd.BackgroundImage = picFlapCd.BackgroundImage
            objGraphFlapCd.Refresh()
        End If

    End Sub
#End Region

#Region "FuelFlow"
    ''' <summary>
    ''' Fuel-flow grids 1, 2 and 3 are drawn by DrawFF_Idle, DrawFF_Mil and DrawFF_AB in that order.
    ''' Each Click handler repeats the row-select and flag-toggle steps for its own grid and graph
    ''' window.
    ''' </summary>
    Private Sub dgvFuelFlow1_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvFuelFlow1.Click

        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvFuelFlow1.Rows(hti.RowIndex).Selected) = False Then
                dgvFuelFlow1.ClearSelection()
                dgvFuelFlow1.Rows(hti.RowIndex).Selected = True
            End If


            Try

                intCol = dgvFuelFlow1.CurrentCell.ColumnIndex
                intRow = dgvFuelFlow1.CurrentCell.RowIndex
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvFuelFlow1.CurrentCell = dgvFuelFlow1(1, intRow)
                    intFlag = dgvFuelFlow1.CurrentCell.Value
                    If intFlag = 1 Then
                        dgvFuelFlow1.CurrentCell.Value = 0
                    Else
                        dgvFuelFlow1.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        DrawFF_Idle(False)

        If objGraphFF1.Visible = True Then
            objGraphFF1.BackgroundImage = picFF_Idle.BackgroundImage
            objGraphFF1.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Grid 2 pairs with DrawFF_Mil, picFF_Mil and objGraphFF2.
    ''' </summary>
    Private Sub dgvFuelFlow2_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvFuelFlow2.Click

        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvFuelFlow2.Rows(hti.RowIndex).Selected) = False Then
                dgvFuelFlow2.ClearSelection()
                dgvFuelFlow2.Rows(hti.RowIndex).Selected = True
            End If


            Try

                intCol = dgvFuelFlow2.CurrentCell.ColumnIndex
                intRow = dgvFuelFlow2.CurrentCell.RowIndex
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvFuelFlow2.CurrentCell = dgvFuelFlow2(1, intRow)
                    intFlag = dgvFuelFlow2.CurrentCell.Value
                    If intFlag = 1 Then
                        dgvFuelFlow2.CurrentCell.Value = 0
                    Else
                        dgvFuelFlow2.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        DrawFF_Mil(False)

        If objGraphFF2.Visible = True Then
            objGraphFF2.BackgroundImage = picFF_Mil.BackgroundImage
            objGraphFF2.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Grid 3 pairs with DrawFF_AB, picFF_AB and objGraphFF3.
    ''' </summary>
    Private Sub dgvFuelFlow3_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvFuelFlow3.Click

        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvFuelFlow3.Rows(hti.RowIndex).Selected) = False Then
                dgvFuelFlow3.ClearSelection()
                dgvFuelFlow3.Rows(hti.RowIndex).Selected = True
            End If


            Try

                intCol = dgvFuelFlow3.CurrentCell.ColumnIndex
                intRow = dgvFuelFlow3.CurrentCell.RowIndex
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvFuelFlow3.CurrentCell = dgvFuelFlow3(1, intRow)
                    intFlag = dgvFuelFlow3.CurrentCell.Value
                    If intFlag = 1 Then
                        dgvFuelFlow3.CurrentCell.Value = 0
                    Else
                        dgvFuelFlow3.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        DrawFF_AB(False)

        If objGraphFF3.Visible = True Then
            objGraphFF3.BackgroundImage = picFF_AB.BackgroundImage
            objGraphFF3.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Skipped while Loading is True. Otherwise each edit in grid 1 redraws through DrawFF_Idle.
    ''' </summary>
    Private Sub dgvFuelFlow1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFuelFlow1.CellValueChanged
        If Loading = True Then Exit Sub

        DrawFF_Idle(False)

        If objGraphFF1.Visible = True Then
            objGraphFF1.BackgroundImage = picFF_Idle.BackgroundImage
            objGraphFF1.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Skipped while Loading is True. Otherwise each edit in grid 2 redraws through DrawFF_Mil.
    ''' </summary>
    Private Sub dgvFuelFlow2_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFuelFlow2.CellValueChanged
        If Loading = True Then Exit Sub

        DrawFF_Mil(False)

        If objGraphFF2.Visible = True Then
            objGraphFF2.BackgroundImage = picFF_Mil.BackgroundImage
            objGraphFF2.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Skipped while Loading is True. Otherwise each edit in grid 3 redraws through DrawFF_AB.
    ''' </summary>
    Private Sub dgvFuelFlow3_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFuelFlow3.CellValueChanged
        If Loading = True Then Exit Sub

        DrawFF_AB(False)

        If objGraphFF3.Visible = True Then
            objGraphFF3.BackgroundImage = picFF_AB.BackgroundImage
            objGraphFF3.Refresh()
        End If
    End Sub
#End Region

#Region "Roll"
    ''' <summary>
    ''' The roll grid uses the same click logic, toggling the column 1 flag and redrawing through
    ''' DrawRoll.
    ''' </summary>
    Private Sub dgvRoll_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvRoll.Click

        Dim hti As DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)

        Dim intFlag As Integer = (-1)
        Dim intCol As Integer = (-1)
        Dim intRow As Integer = (-1)

        'Allow a Click Event when User clicks on Row Selector
        If (e.Button = MouseButtons.Left) Then
            If (hti.Type = DataGridViewHitTestType.Cell) = True AndAlso (dgvRoll.Rows(hti.RowIndex).Selected) = False Then
                dgvRoll.ClearSelection()
                dgvRoll.Rows(hti.RowIndex).Selected = True
            End If


            Try

                intCol = dgvRoll.CurrentCell.ColumnIndex
                intRow = dgvRoll.CurrentCell.RowIndex
                If intCol = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvRoll.CurrentCell = dgvRoll(1, intRow)
                    intFlag = dgvRoll.CurrentCell.Value
                    If intFlag = 1 Then
                        dgvRoll.CurrentCell.Value = 0
                    Else
                        dgvRoll.CurrentCell.Value = 1
                    End If
                End If
            Catch ex As Exception
                'Do nothing
            End Try
        End If

        DrawRoll(False)

        If objGraphRoll.Visible = True Then
            objGraphRoll.BackgroundImage = picRoll.BackgroundImage
            objGraphRoll.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' Unlike the other CellValueChanged handlers, only the redraw is gated on Loading here. The
    ''' graph window is still given picRoll's current image and refreshed while Loading is True.
    ''' </summary>
    Private Sub dgvRoll_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvRoll.CellValueChanged
        If Loading = False Then DrawRoll(False)
        If objGraphRoll.Visible = True Then
            objGraphRoll.BackgroundImage = picRoll.BackgroundImage
            objGraphRoll.Refresh()
        End If
    End Sub
#End Region

#Region "Flight Model Manager's controls' events"
    ''' <summary>
    ''' Acts only when the box becomes checked outside of loading, and unchecking does nothing.
    ''' BmsVersion is set before Startup is called, so Startup sees 432.
    ''' </summary>
    Private Sub chbBMS432_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbBMS432.CheckedChanged
        If Loading = True OrElse chbBMS432.Checked = False Then Exit Sub
        BmsVersion = 432
        Startup()
    End Sub
    ''' <summary>
    ''' Same as the 432 handler but records 433. Checking either box reruns Startup.
    ''' </summary>
    Private Sub chbBMS433_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbBMS433.CheckedChanged
        If Loading = True OrElse chbBMS433.Checked = False Then Exit Sub
        BmsVersion = 433
        Startup()
    End Sub

    ''' <summary>
    ''' These option handlers run on Click, so changing Checked in code doesn't update the aero
    ''' option flags or blnHasEngOpt. The three engine option flags follow their boxes on
    ''' CheckedChanged.
    ''' </summary>
    Private Sub chbAdvancedTEF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbAdvancedTEF.Click
        CheckAdvOpt()
    End Sub
    Private Sub chbLefIncludedinCL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbLefIncludedinCL.Click
        CheckAdvOpt()
    End Sub
    Private Sub chbFuelflow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbFuelflow.Click
        CheckEngOpt()
    End Sub
    Private Sub chbAdvancedDynamics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbAdvancedDynamics.Click
        CheckEngOpt()
    End Sub
    Private Sub chbAdvancedThrust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chbAdvancedThrust.Click
        CheckEngOpt()
    End Sub

    ''' <summary>
    ''' blnHasAerOpt follows chbAdvancedTEF alone. With TEF unchecked and LEF-in-CL checked,
    ''' AerOptLefIncludedinCL is True while blnHasAerOpt is False.
    ''' </summary>
    Private Sub CheckAdvOpt()
        If chbAdvancedTEF.Checked = True Then
            AerOptAdvancedTEF = True
            blnHasAerOpt = True
        Else
            AerOptAdvancedTEF = False
            blnHasAerOpt = False
        End If

        If chbLefIncludedinCL.Checked = True Then
            AerOptLefIncludedinCL = True
        Else
            AerOptLefIncludedinCL = False
        End If
    End Sub
    ''' <summary>
    ''' blnHasEngOpt is True when at least one of the three engine boxes is checked. The
    ''' non-short-circuit Or only reads three Checked properties, so evaluating all of them has no
    ''' side effect.
    ''' </summary>
    Private Sub CheckEngOpt()
        If chbAdvancedDynamics.Checked = True Or chbAdvancedThrust.Checked = True Or chbFuelflow.Checked = True Then
            blnHasEngOpt = True
        Else
            blnHasEngOpt = False
        End If
    End Sub

    ''' <summary>
    ''' Changing tabs stops any sound still playing by calling StopAllSounds.
    ''' </summary>
    Private Sub tabMain_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabMain.SelectedIndexChanged
        Call StopAllSounds()
    End Sub
#End Region

    ''' <summary>
    ''' Rebuilds both aircraft lists, the one inside cntAircraft and dgvAdvAcUsing, with each
    ''' vehicle whose class entry points at a SimACDefEntries entry for the current airframe. Each
    ''' row holds the vehicle's position i in VehicleDataEntries, its name passed through L.FixName,
    ''' its class-table index and its fuel weight.
    ''' </summary>
    Public Sub FillAcUsing()
        cntAircraft.dgvAcUsing.Rows.Clear()
        dgvAdvAcUsing.Rows.Clear()
        ' With AirframeIdx at -1 both grids are left empty after the clear.
        If AirframeIdx = -1 Then Exit Sub

        Dim AcDefIdx As Integer
        Dim i As Integer
        Dim inttmp As Integer

        ' For every definition of this airframe, all vehicles are scanned, so the work is
        ' definitions times vehicles. A vehicle can appear at most once, because its class entry
        ' holds a single vehicleDataIndex.
        For AcDefIdx = 0 To SimACDefEntries.Length - 1
            If SimACDefEntries(AcDefIdx).airframeIdx = AirframeIdx Then
                For i = 0 To VehicleDataEntries.Length - 1
                    ' Vehicles whose Index is at or past the end of classTableEntries are skipped
                    ' rather than indexed.
                    If VehicleDataEntries(i).Index < classTableEntries.Length Then
                        If classTableEntries(VehicleDataEntries(i).Index).vehicleDataIndex = AcDefIdx Then
                            'This AC matches the Ac in SimACDefEntries
                            If classTableEntries(VehicleDataEntries(i).Index).vuClassData.classInfo_(0) = 2 Then
                                ' Only class entries with classInfo_(0) equal to 2 reach this
                                ' step, and classInfo_(2) is then read for the next test.
                                inttmp = classTableEntries(VehicleDataEntries(i).Index).vuClassData.classInfo_(2)
                                If inttmp <> 5 Then 'Don't include Tanker
                                    cntAircraft.dgvAcUsing.Rows.Add(i, L.FixName(VehicleDataEntries(i).Name), VehicleDataEntries(i).Index, VehicleDataEntries(i).FuelWt)
                                    ' A fuel weight that differs from numInternalFuel is marked
                                    ' red. The cell is reached by moving CurrentCell to column 3
                                    ' of the row just added, so the current cell stays there until
                                    ' the reset at the end.
                                    If cntAircraft.numInternalFuel.Value <> VehicleDataEntries(i).FuelWt Then
                                        cntAircraft.dgvAcUsing.CurrentCell = cntAircraft.dgvAcUsing(3, cntAircraft.dgvAcUsing.Rows.Count - 1)
                                        cntAircraft.dgvAcUsing.CurrentCell.Style.BackColor = Color.Red
                                    End If


                                    dgvAdvAcUsing.Rows.Add(i, L.FixName(VehicleDataEntries(i).Name), VehicleDataEntries(i).Index, VehicleDataEntries(i).FuelWt)
                                    ' An empty label skips the check. Otherwise the label text is
                                    ' compared with FuelWt through VB's implicit conversion, and a
                                    ' mismatch turns that row's fuel cell in the advanced grid
                                    ' red.
                                    If lblTotalFuelVal.Text <> "" Then
                                        If lblTotalFuelVal.Text <> VehicleDataEntries(i).FuelWt Then
                                            dgvAdvAcUsing.CurrentCell = dgvAdvAcUsing(3, dgvAdvAcUsing.Rows.Count - 1)
                                            dgvAdvAcUsing.CurrentCell.Style.BackColor = Color.Red
                                        End If
                                    End If


                                End If
                            End If
                        End If
                    End If
                Next
            End If
        Next

        ' Both grids are reset to the name cell of the first row. If the first grid is empty the
        ' lookup throws, the catch ignores it, and the second grid isn't reset either.
        Try
            cntAircraft.dgvAcUsing.CurrentCell = cntAircraft.dgvAcUsing(1, 0)
            dgvAdvAcUsing.CurrentCell = dgvAdvAcUsing(1, 0)
        Catch ex As Exception
        End Try

    End Sub

#Region "Fill Aero"
    ''' <summary>
    ''' Rebuilds the wing Cl grid from WingCl, with one row per Mach value and one column per alpha
    ''' value starting at column 2. For example, WingNrAlpha = 3 and WingNrMach = 2 give 5 columns
    ''' and 2 rows, and WingCl(1, 2) lands in cell (column 4, row 1).
    ''' </summary>
    Private Sub FillWingCl()
        dgvWingCl.Rows.Clear()
        dgvWingCl.ColumnCount = WingNrAlpha + 2
        dgvWingCl.Columns(0).Name = ""
        dgvWingCl.Columns(0).Width = 30
        dgvWingCl.Columns(1).Name = "Graph"
        dgvWingCl.Columns(1).Width = 40
        ' Freezing column 1 also holds column 0 in place, because DataGridView freezes every
        ' column to the left of a frozen one. This keeps the Mach value and the flag visible while
        ' the alpha columns scroll.
        dgvWingCl.Columns(1).Frozen = True

        Dim CollumnIdx As Integer
        For CollumnIdx = 0 To WingNrAlpha - 1
            dgvWingCl.Columns(CollumnIdx + 2).Name = WingAlpha(CollumnIdx)
            dgvWingCl.Columns(CollumnIdx + 2).Width = 60
        Next

        Dim RowIdx As Integer
        For RowIdx = 0 To WingNrMach - 1
            ' Each row starts with its Mach value and a flag of 1. The alpha cells are filled in
            ' by the next loop.
            dgvWingCl.Rows.Add(WingMach(RowIdx), 1)
        Next

        Dim r As Integer
        For r = 0 To WingNrMach - 1
            For CollumnIdx = 0 To WingNrAlpha - 1
                ' Every value is written through CurrentCell, so each write raises
                ' CellValueChanged. That handler returns early only while Loading is True.
                dgvWingCl.CurrentCell = dgvWingCl(CollumnIdx + 2, r)
                dgvWingCl.CurrentCell.Value = WingCl(r, CollumnIdx)
            Next
        Next
        ' Requires at least one Mach row and one alpha column; otherwise this cell reference is
        ' out of range.
        dgvWingCl.CurrentCell = dgvWingCl(2, 0)
    End Sub
    ''' <summary>
    ''' Uses the same layout and order of steps as FillWingCl, but fills the grid from WingCd.
    ''' </summary>
    Private Sub FillWingCd()
        dgvWingCd.Rows.Clear()
        dgvWingCd.ColumnCount = WingNrAlpha + 2
        dgvWingCd.Columns(0).Name = ""
        dgvWingCd.Columns(0).Width = 30
        dgvWingCd.Columns(1).Name = "Graph"
        dgvWingCd.Columns(1).Width = 40
        dgvWingCd.Columns(1).Frozen = True

        Dim CollumnIdx As Integer
        For CollumnIdx = 0 To WingNrAlpha - 1
            dgvWingCd.Columns(CollumnIdx + 2).Name = WingAlpha(CollumnIdx)
            dgvWingCd.Columns(CollumnIdx + 2).Width = 60
        Next

        Dim RowIdx As Integer
        For RowIdx = 0 To WingNrMach - 1
            dgvWingCd.Rows.Add(WingMach(RowIdx), 1)
        Next

        Dim r As Integer
        For r = 0 To WingNrMach - 1
            For CollumnIdx = 0 To WingNrAlpha - 1
                dgvWingCd.CurrentCell = dgvWingCd(CollumnIdx + 2, r)
                dgvWingCd.CurrentCell.Value = WingCd(r, CollumnIdx)
            Next
        Next
        dgvWingCd.CurrentCell = dgvWingCd(2, 0)
    End Sub
    ''' <summary>
    ''' Uses the same layout as FillWingCl, filled from CyBeta, with column 0 also frozen
    ''' explicitly.
    ''' </summary>
    Private Sub FillCyBeta()
        dgvCyBeta.Rows.Clear()
        dgvCyBeta.ColumnCount = WingNrAlpha + 2
        dgvCyBeta.Columns(0).Name = ""
        dgvCyBeta.Columns(0).Width = 30
        dgvCyBeta.Columns(0).Frozen = True
        dgvCyBeta.Columns(1).Name = "Graph"
        dgvCyBeta.Columns(1).Width = 40
        dgvCyBeta.Columns(1).Frozen = True

        Dim CollumnIdx As Integer
        ' The headers and rows here are counted from WingAlpha.Length and WingMach.Length, while
        ' ColumnCount and the value loop use WingNrAlpha and WingNrMach. This routine therefore
        ' relies on those lengths matching the counts.
        For CollumnIdx = 0 To WingAlpha.Length - 1
            dgvCyBeta.Columns(CollumnIdx + 2).Name = WingAlpha(CollumnIdx)
            dgvCyBeta.Columns(CollumnIdx + 2).Width = 60
        Next

        Dim RowIdx As Integer
        For RowIdx = 0 To WingMach.Length - 1
            dgvCyBeta.Rows.Add(WingMach(RowIdx), 1)
        Next

        Dim r As Integer
        For r = 0 To WingNrMach - 1
            For CollumnIdx = 0 To WingNrAlpha - 1
                dgvCyBeta.CurrentCell = dgvCyBeta(CollumnIdx + 2, r)
                dgvCyBeta.CurrentCell.Value = CyBeta(r, CollumnIdx)
            Next
        Next
        ' As in the other Fill routines, this needs a non-empty grid, and it leaves the current
        ' cell on the first alpha value of the first Mach row.
        dgvCyBeta.CurrentCell = dgvCyBeta(2, 0)
    End Sub
#End Region


End Class
