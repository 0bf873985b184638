''' <summary>
''' Edits the engine thrust tables held on fclsMain. Three grids hold idle, mil and AB thrust, with
''' one row per altitude and one column per Mach, and a fourth grid holds thrust by altitude and
''' alpha; each grid has a Graph flag in its second column. The Fill methods copy fclsMain's axis
''' arrays and tables into the grids. Cell edits and Graph toggles call fclsMain's matching Draw
''' method and then copy the new image from picIdle, picMil or picAb into graph window 1, 2 or 3
''' while it is visible. CellValueChanged redraws are skipped while fclsMain.Loading is set.
''' </summary>
Public Class cntPropulsion

    Private Sub cntPropulsion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub btnMilToAb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMilToAb.Click
        Call CopyMilToAb()

    End Sub

    Private Sub btnExportData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportData.Click
        fclsMain.ExportThrust()

    End Sub

    ''' <summary>
    ''' The dialog opens on a name built by fclsMain.ProgramFile from the title text and the
    ''' _Thrust.txt suffix. Cancelling imports nothing, and the dialog is disposed on both paths.
    ''' </summary>
    Private Sub btnImportData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportData.Click
        Dim ofd As New OpenFileDialog

        ofd.FileName = fclsMain.ProgramFile(fclsMain.txtTitle.Text, "_Thrust.txt")

        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            fclsMain.ImportThrust(ofd.FileName)
        End If
        ofd.Dispose()
    End Sub

    ''' <summary>
    ''' The three save buttons are the only callers here that pass True to the Draw methods; every
    ''' redraw after an edit or toggle passes False.
    ''' </summary>
    Private Sub btnSavePicIdle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicIdle.Click
        fclsMain.DrawThrustIdle(True)

    End Sub

    Private Sub btnSavePicMil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicMil.Click
        fclsMain.DrawThrustMil(True)

    End Sub

    Private Sub btnSavePicAb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePicAb.Click
        fclsMain.DrawThrustAb(True)

    End Sub

    ''' <summary>
    ''' The button's own caption holds the toggle state, so the two caption strings here must match
    ''' exactly or the toggle sticks. All three charts are redrawn, but only graph windows that are
    ''' visible get the new image.
    ''' </summary>
    Private Sub btnThrFineGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnThrFineGrid.Click

        If btnThrFineGrid.Text = "Show Fine Grid" Then
            btnThrFineGrid.Text = "Hide Fine Grid"
            fclsMain.blnThrFineGrid = True
        Else
            btnThrFineGrid.Text = "Show Fine Grid"
            fclsMain.blnThrFineGrid = False
        End If
        fclsMain.DrawThrustIdle(False)
        fclsMain.DrawThrustMil(False)
        fclsMain.DrawThrustAb(False)
        If fclsMain.objGraphThr1.Visible Then
            fclsMain.objGraphThr1.BackgroundImage = picIdle.BackgroundImage
            fclsMain.objGraphThr1.Refresh()
        End If
        If fclsMain.objGraphThr2.Visible Then
            fclsMain.objGraphThr2.BackgroundImage = picMil.BackgroundImage
            fclsMain.objGraphThr2.Refresh()
        End If
        If fclsMain.objGraphThr3.Visible Then
            fclsMain.objGraphThr3.BackgroundImage = picAb.BackgroundImage
            fclsMain.objGraphThr3.Refresh()
        End If

    End Sub
    ''' <summary>
    ''' A graph window copies the picture once when opened, and later redraws update it only while
    ''' it stays visible, which is why every redraw path checks Visible.
    ''' </summary>
    Private Sub picIdle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picIdle.Click
        fclsMain.objGraphThr1.BackgroundImage = picIdle.BackgroundImage
        fclsMain.objGraphThr1.Text = "Idle Power"
        fclsMain.objGraphThr1.Show()

    End Sub

    Private Sub picMil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMil.Click
        fclsMain.objGraphThr2.BackgroundImage = picMil.BackgroundImage
        fclsMain.objGraphThr2.Text = "Mil Power"
        fclsMain.objGraphThr2.Show()

    End Sub

    Private Sub picAb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picAb.Click
        fclsMain.objGraphThr3.BackgroundImage = picAb.BackgroundImage
        fclsMain.objGraphThr3.Text = "AB Power"
        fclsMain.objGraphThr3.Show()

    End Sub

    ''' <summary>
    ''' A left click on a cell selects its whole row, replacing any selection unless that row is
    ''' already selected. The idle chart is then redrawn on every click, left or not.
    ''' </summary>
    Private Sub dgvThrust1_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvThrust1.Click
        Dim hti As System.Windows.Forms.DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        Dim graphValue As Integer = -1, colIndex As Integer = -1, rowIndex As Integer = -1
        If e.Button = MouseButtons.Left Then
            If hti.Type = DataGridViewHitTestType.Cell Then
                If dgvThrust1.Rows(hti.RowIndex).Selected = False Then
                    dgvThrust1.ClearSelection()
                    dgvThrust1.Rows(hti.RowIndex).Selected = True
                End If
            End If
            ' The Try covers a grid with no current cell and a Graph value that won't convert to
            ' Integer; either error just skips the toggle.
            Try
                colIndex = dgvThrust1.CurrentCell.ColumnIndex
                rowIndex = dgvThrust1.CurrentCell.RowIndex

                ' Requiring a cell hit stops a click on a header or an empty area from toggling a
                ' current cell left in column 1.
                If colIndex = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvThrust1.CurrentCell = dgvThrust1.Item(1, rowIndex)
                    graphValue = dgvThrust1.CurrentCell.Value
                    ' Any value other than 1, including 0, becomes 1. Setting Value also raises
                    ' CellValueChanged, which redraws as well unless Loading is set.
                    If graphValue = 1 Then 'toggle checkbox
                        dgvThrust1.CurrentCell.Value = 0
                    Else
                        dgvThrust1.CurrentCell.Value = 1
                    End If
                End If

            Catch ex As Exception

            End Try

        End If
        fclsMain.DrawThrustIdle(False)
        If fclsMain.objGraphThr1.Visible Then
            fclsMain.objGraphThr1.BackgroundImage = picIdle.BackgroundImage
            fclsMain.objGraphThr1.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as dgvThrust1_Click, but for the mil grid, DrawThrustMil and graph window
    ''' 2.
    ''' </summary>
    Private Sub dgvThrust2_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvThrust2.Click
        Dim hti As System.Windows.Forms.DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        Dim graphValue As Integer = -1, colIndex As Integer = -1, rowIndex As Integer = -1
        If e.Button = MouseButtons.Left Then
            If hti.Type = DataGridViewHitTestType.Cell Then
                If dgvThrust2.Rows(hti.RowIndex).Selected = False Then
                    dgvThrust2.ClearSelection()
                    dgvThrust2.Rows(hti.RowIndex).Selected = True
                End If
            End If
            Try
                colIndex = dgvThrust2.CurrentCell.ColumnIndex
                rowIndex = dgvThrust2.CurrentCell.RowIndex

                If colIndex = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvThrust2.CurrentCell = dgvThrust2.Item(1, rowIndex)
                    graphValue = dgvThrust2.CurrentCell.Value
                    If graphValue = 1 Then 'toggle checkbox
                        dgvThrust2.CurrentCell.Value = 0
                    Else
                        dgvThrust2.CurrentCell.Value = 1
                    End If
                End If

            Catch ex As Exception

            End Try

        End If

        fclsMain.DrawThrustMil(False)
        If fclsMain.objGraphThr2.Visible Then
            fclsMain.objGraphThr2.BackgroundImage = picMil.BackgroundImage
            fclsMain.objGraphThr2.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as dgvThrust1_Click, but for the AB grid, DrawThrustAb and graph window
    ''' 3.
    ''' </summary>
    Private Sub dgvThrust3_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgvThrust3.Click
        Dim hti As System.Windows.Forms.DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
        Dim graphValue As Integer = -1, colIndex As Integer = -1, rowIndex As Integer = -1
        If e.Button = MouseButtons.Left Then
            If hti.Type = DataGridViewHitTestType.Cell Then
                If dgvThrust3.Rows(hti.RowIndex).Selected = False Then
                    dgvThrust3.ClearSelection()
                    dgvThrust3.Rows(hti.RowIndex).Selected = True
                End If
            End If
            Try
                colIndex = dgvThrust3.CurrentCell.ColumnIndex
                rowIndex = dgvThrust3.CurrentCell.RowIndex

                If colIndex = 1 AndAlso hti.Type = DataGridViewHitTestType.Cell Then
                    dgvThrust3.CurrentCell = dgvThrust3.Item(1, rowIndex)
                    graphValue = dgvThrust3.CurrentCell.Value
                    If graphValue = 1 Then 'toggle checkbox
                        dgvThrust3.CurrentCell.Value = 0
                    Else
                        dgvThrust3.CurrentCell.Value = 1
                    End If
                End If

            Catch ex As Exception

            End Try

        End If
        fclsMain.DrawThrustAb(False)
        If fclsMain.objGraphThr3.Visible Then
            fclsMain.objGraphThr3.BackgroundImage = picAb.BackgroundImage
            fclsMain.objGraphThr3.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' The Fill methods write every cell one at a time, so a refill that sets Loading avoids one
    ''' redraw per cell. Otherwise any edit, Graph flags included, redraws the idle chart.
    ''' </summary>
    Private Sub dgvThrust1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvThrust1.CellValueChanged

        If fclsMain.Loading Then Exit Sub
        fclsMain.DrawThrustIdle(False)

        If fclsMain.objGraphThr1.Visible Then
            fclsMain.objGraphThr1.BackgroundImage = picIdle.BackgroundImage
            fclsMain.objGraphThr1.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Like the idle handler, but for the mil chart and graph window 2.
    ''' </summary>
    Private Sub dgvThrust2_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvThrust2.CellValueChanged

        If fclsMain.Loading Then Exit Sub
        fclsMain.DrawThrustMil(False)

        If fclsMain.objGraphThr2.Visible Then
            fclsMain.objGraphThr2.BackgroundImage = picMil.BackgroundImage
            fclsMain.objGraphThr2.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Like the idle handler, but for the AB chart and graph window 3.
    ''' </summary>
    Private Sub dgvThrust3_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvThrust3.CellValueChanged

        If fclsMain.Loading Then Exit Sub
        fclsMain.DrawThrustAb(False)

        If fclsMain.objGraphThr3.Visible Then
            fclsMain.objGraphThr3.BackgroundImage = picAb.BackgroundImage
            fclsMain.objGraphThr3.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the alpha grid. Column 0 holds each ThrustAlt value, column 1 a Graph flag set to
    ''' 1, and each ThrustAlpha entry gets its own column from 2 on, filled from
    ''' ThrustAlphaData(alt, alpha). For example, 3 alphas and 4 altitudes give 5 columns and 4
    ''' rows, and ThrustAlphaData(1, 2) lands in row 1, column 4.
    ''' </summary>
    Public Sub FillThrustAlpha()
        Dim iLoopCounter As Integer
        Dim iAlphaLoop As Integer, iAltLoop As Integer

        dgvThrustAlpha.Rows.Clear()
        dgvThrustAlpha.ColumnCount = fclsMain.ThrustAlpha.Length + 2
        dgvThrustAlpha.Columns(0).Name = ""
        dgvThrustAlpha.Columns(0).Width = 100
        dgvThrustAlpha.Columns(1).Name = "Graph"
        dgvThrustAlpha.Columns(1).Width = 40

        For iLoopCounter = 0 To fclsMain.ThrustAlpha.Length - 1
            dgvThrustAlpha.Columns(iLoopCounter + 2).Name = fclsMain.ThrustAlpha(iLoopCounter)
            dgvThrustAlpha.Columns(iLoopCounter + 2).Width = 60
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            dgvThrustAlpha.Rows.Add(fclsMain.ThrustAlt(iAltLoop), 1)
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            For iAlphaLoop = 0 To fclsMain.ThrustAlpha.Length - 1

                dgvThrustAlpha.CurrentCell = dgvThrustAlpha.Item(iAlphaLoop + 2, iAltLoop)  'alt, cur alpha
                dgvThrustAlpha.CurrentCell.Value = fclsMain.ThrustAlphaData(iAltLoop, iAlphaLoop)

            Next
        Next
        ' This needs at least one altitude row; with none, making cell (0, 0) current throws.
        dgvThrustAlpha.CurrentCell = dgvThrustAlpha.Item(0, 0)

    End Sub

    ''' <summary>
    ''' Rebuilds the idle grid from Thrust1, with Thrust1(alt, mach) going to row alt, column mach +
    ''' 2. For example, Thrust1(2, 0) fills row 2, column 2. Every refill resets each row's Graph
    ''' flag to 1.
    ''' </summary>
    Public Sub FillThrust1()
        Dim iLoopCounter As Integer
        Dim iAltLoop As Integer, iMachLoop As Integer

        dgvThrust1.Rows.Clear()
        ' The column count comes from ThrustNrMach, but the loops below use ThrustMach.Length.
        ' ThrustNrMach must be at least that length, or Columns(iLoopCounter + 2) goes out of
        ' range.
        dgvThrust1.ColumnCount = fclsMain.ThrustNrMach + 2
        dgvThrust1.Columns(0).Name = "Alt / M"
        dgvThrust1.Columns(0).Width = 60
        dgvThrust1.Columns(1).Name = "Graph"
        dgvThrust1.Columns(1).Width = 40
        ' Freezing column 1 also freezes column 0, so altitudes and Graph flags stay in view when
        ' scrolling across the Mach columns.
        dgvThrust1.Columns(1).Frozen = True

        For iLoopCounter = 0 To fclsMain.ThrustMach.Length - 1
            dgvThrust1.Columns(iLoopCounter + 2).Name = fclsMain.ThrustMach(iLoopCounter)
            dgvThrust1.Columns(iLoopCounter + 2).Width = 60
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            dgvThrust1.Rows.Add(fclsMain.ThrustAlt(iAltLoop), 1)
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            For iMachLoop = 0 To fclsMain.ThrustMach.Length - 1

                dgvThrust1.CurrentCell = dgvThrust1.Item(iMachLoop + 2, iAltLoop)
                dgvThrust1.CurrentCell.Value = fclsMain.Thrust1(iAltLoop, iMachLoop)

            Next
        Next

        ' Making cell (2, 0) current fails when there are no rows or no Mach columns; the Try lets
        ' the fill finish anyway.
        Try
            dgvThrust1.CurrentCell = dgvThrust1.Item(2, 0)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same layout as FillThrust1, filled from Thrust2 for the mil grid.
    ''' </summary>
    Public Sub FillThrust2()
        Dim iLoopCounter As Integer
        Dim iAltLoop As Integer, iMachLoop As Integer

        dgvThrust2.Rows.Clear()
        dgvThrust2.ColumnCount = fclsMain.ThrustNrMach + 2
        dgvThrust2.Columns(0).Name = "Alt / M"
        dgvThrust2.Columns(0).Width = 60
        dgvThrust2.Columns(1).Name = "Graph"
        dgvThrust2.Columns(1).Width = 40
        dgvThrust2.Columns(1).Frozen = True

        For iLoopCounter = 0 To fclsMain.ThrustMach.Length - 1
            dgvThrust2.Columns(iLoopCounter + 2).Name = fclsMain.ThrustMach(iLoopCounter)
            dgvThrust2.Columns(iLoopCounter + 2).Width = 60
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            dgvThrust2.Rows.Add(fclsMain.ThrustAlt(iAltLoop), 1)
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            For iMachLoop = 0 To fclsMain.ThrustMach.Length - 1

                dgvThrust2.CurrentCell = dgvThrust2.Item(iMachLoop + 2, iAltLoop)
                dgvThrust2.CurrentCell.Value = fclsMain.Thrust2(iAltLoop, iMachLoop)

            Next
        Next

        Try
            dgvThrust2.CurrentCell = dgvThrust2.Item(2, 0)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same layout as FillThrust1, filled from Thrust3 for the AB grid.
    ''' </summary>
    Public Sub FillThrust3()
        Dim iLoopCounter As Integer
        Dim iAltLoop As Integer, iMachLoop As Integer

        dgvThrust3.Rows.Clear()
        dgvThrust3.ColumnCount = fclsMain.ThrustNrMach + 2
        dgvThrust3.Columns(0).Name = "Alt / M"
        dgvThrust3.Columns(0).Width = 60
        dgvThrust3.Columns(1).Name = "Graph"
        dgvThrust3.Columns(1).Width = 40
        dgvThrust3.Columns(1).Frozen = True

        For iLoopCounter = 0 To fclsMain.ThrustMach.Length - 1
            dgvThrust3.Columns(iLoopCounter + 2).Name = fclsMain.ThrustMach(iLoopCounter)
            dgvThrust3.Columns(iLoopCounter + 2).Width = 60
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            dgvThrust3.Rows.Add(fclsMain.ThrustAlt(iAltLoop), 1)
        Next

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            For iMachLoop = 0 To fclsMain.ThrustMach.Length - 1

                dgvThrust3.CurrentCell = dgvThrust3.Item(iMachLoop + 2, iAltLoop)
                dgvThrust3.CurrentCell.Value = fclsMain.Thrust3(iAltLoop, iMachLoop)

            Next
        Next

        Try
            dgvThrust3.CurrentCell = dgvThrust3.Item(2, 0)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reads the mil grid back into Thrust2 so that edits not yet stored reach the table, then
    ''' copies Thrust2 into Thrust3 and refills the AB grid. The reads assume the mil grid still has
    ''' ThrustAlt.Length rows and ThrustMach.Length data columns starting at column 2.
    ''' </summary>
    Private Sub CopyMilToAb()
        Dim iAltLoop As Integer, iMachLoop As Integer
        Dim sglThrust As Single

        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            For iMachLoop = 0 To fclsMain.ThrustMach.Length - 1

                ' Blank or non-numeric mil cells become 0 in both Thrust2 and Thrust3 rather than
                ' stopping the copy.
                If IsNumeric(dgvThrust2.Rows(iAltLoop).Cells(iMachLoop + 2).Value) = True Then
                    sglThrust = CSng(dgvThrust2.Rows(iAltLoop).Cells(iMachLoop + 2).Value)
                Else
                    sglThrust = 0
                End If
                fclsMain.Thrust2(iAltLoop, iMachLoop) = sglThrust
            Next
        Next

        ' This runs only after the whole mil grid has been read, so Thrust3 receives the updated
        ' values and not the old ones.
        For iAltLoop = 0 To fclsMain.ThrustAlt.Length - 1
            For iMachLoop = 0 To fclsMain.ThrustMach.Length - 1

                fclsMain.Thrust3(iAltLoop, iMachLoop) = fclsMain.Thrust2(iAltLoop, iMachLoop)

            Next
        Next

        ' Refilling resets every AB row's Graph flag to 1. Loading is set while it refills, as the
        ' other refills do, and then set back to what it was.
        Dim blnLoading As Boolean = fclsMain.Loading
        fclsMain.Loading = True
        FillThrust3()
        fclsMain.Loading = blnLoading

        ' The check uses the restored flag, so a call made during a load skips the redraw.
        ' Otherwise the AB chart must be redrawn here, because the refill ran with
        ' CellValueChanged redraws suppressed.
        If fclsMain.Loading Then Exit Sub
        fclsMain.DrawThrustAb(False)

        If fclsMain.objGraphThr3.Visible Then
            fclsMain.objGraphThr3.BackgroundImage = picAb.BackgroundImage
            fclsMain.objGraphThr3.Refresh()
        End If
    End Sub

End Class
