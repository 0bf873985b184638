' Keeps four one-row, twelve-column grids in step with four numeric counters, so that each counter
' sets how many pairs of adjacent cells in its grid are in use. Each counter has its own
' ValueChanged handler, and all four follow the same pattern. The handler copies the count to a
' matching label. It then blanks every cell beyond the last active pair and puts a 0 into either
' cell of the newest pair that reads as empty. The handlers share no state with each other; each
' touches only its own counter, label and grid, and reads the grid's current cell values to decide
' what to fill.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class cntSoundEngExt
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs on every change of numSndAbExtChart. Count n makes columns 2n-2 and 2n-1 of row 0 the
    ''' newest active pair and blanks all higher columns. For example, a value of 3 defaults columns
    ''' 4 and 5 and clears columns 6 to 11. The grid needs at least twelve columns and one row,
    ''' because Item takes the column index first and throws when either index is out of range.
    ''' </summary>
    Private Sub numSndAbExtChart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndAbExtChart.ValueChanged
        ' The Decimal value is converted implicitly to text, so the label shows the same count the
        ' grid is being shaped to.
        lblSndAbExtChartVal.Text = numSndAbExtChart.Value
        ' A value with no matching Case, outside 0 to 6, still updates the label but leaves every
        ' grid cell unchanged.
        Select Case numSndAbExtChart.Value
            ' A count of zero means no pair is active, so all twelve cells are blanked to an empty
            ' string rather than to 0.
            Case 0
                dgvSndAbExtChart.Item(0, 0).Value = ""
                dgvSndAbExtChart.Item(1, 0).Value = ""
                dgvSndAbExtChart.Item(2, 0).Value = ""
                dgvSndAbExtChart.Item(3, 0).Value = ""
                dgvSndAbExtChart.Item(4, 0).Value = ""
                dgvSndAbExtChart.Item(5, 0).Value = ""
                dgvSndAbExtChart.Item(6, 0).Value = ""
                dgvSndAbExtChart.Item(7, 0).Value = ""
                dgvSndAbExtChart.Item(8, 0).Value = ""
                dgvSndAbExtChart.Item(9, 0).Value = ""
                dgvSndAbExtChart.Item(10, 0).Value = ""
                dgvSndAbExtChart.Item(11, 0).Value = ""
            Case 1
                ' The late-bound comparison with Nothing is also true for an empty string and for
                ' 0. A cell blanked earlier by a lower count therefore gets 0 here, and a cell
                ' already holding 0 is rewritten unchanged; only other values survive.
                If dgvSndAbExtChart.Item(0, 0).Value = Nothing Then dgvSndAbExtChart.Item(0, 0).Value = 0
                If dgvSndAbExtChart.Item(1, 0).Value = Nothing Then dgvSndAbExtChart.Item(1, 0).Value = 0
                ' Everything from column 2 upward is blanked, so lowering the count from, say, 4
                ' to 1 drops the values that pairs two to four held.
                dgvSndAbExtChart.Item(2, 0).Value = ""
                dgvSndAbExtChart.Item(3, 0).Value = ""
                dgvSndAbExtChart.Item(4, 0).Value = ""
                dgvSndAbExtChart.Item(5, 0).Value = ""
                dgvSndAbExtChart.Item(6, 0).Value = ""
                dgvSndAbExtChart.Item(7, 0).Value = ""
                dgvSndAbExtChart.Item(8, 0).Value = ""
                dgvSndAbExtChart.Item(9, 0).Value = ""
                dgvSndAbExtChart.Item(10, 0).Value = ""
                dgvSndAbExtChart.Item(11, 0).Value = ""
            Case 2
                ' Only the pair for count 2 is defaulted; columns 0 and 1 are left as they are.
                ' They keep whatever they held from when the counter last passed through 1.
                If dgvSndAbExtChart.Item(2, 0).Value = Nothing Then dgvSndAbExtChart.Item(2, 0).Value = 0
                If dgvSndAbExtChart.Item(3, 0).Value = Nothing Then dgvSndAbExtChart.Item(3, 0).Value = 0
                dgvSndAbExtChart.Item(4, 0).Value = ""
                dgvSndAbExtChart.Item(5, 0).Value = ""
                dgvSndAbExtChart.Item(6, 0).Value = ""
                dgvSndAbExtChart.Item(7, 0).Value = ""
                dgvSndAbExtChart.Item(8, 0).Value = ""
                dgvSndAbExtChart.Item(9, 0).Value = ""
                dgvSndAbExtChart.Item(10, 0).Value = ""
                dgvSndAbExtChart.Item(11, 0).Value = ""
            Case 3
                ' Columns 4 and 5 form the third pair, because the pair for count n starts at
                ' column 2n-2.
                If dgvSndAbExtChart.Item(4, 0).Value = Nothing Then dgvSndAbExtChart.Item(4, 0).Value = 0
                If dgvSndAbExtChart.Item(5, 0).Value = Nothing Then dgvSndAbExtChart.Item(5, 0).Value = 0
                dgvSndAbExtChart.Item(6, 0).Value = ""
                dgvSndAbExtChart.Item(7, 0).Value = ""
                dgvSndAbExtChart.Item(8, 0).Value = ""
                dgvSndAbExtChart.Item(9, 0).Value = ""
                dgvSndAbExtChart.Item(10, 0).Value = ""
                dgvSndAbExtChart.Item(11, 0).Value = ""
            Case 4
                ' Count 4 activates columns 6 and 7, and the four clears below it leave columns 8
                ' to 11 empty.
                If dgvSndAbExtChart.Item(6, 0).Value = Nothing Then dgvSndAbExtChart.Item(6, 0).Value = 0
                If dgvSndAbExtChart.Item(7, 0).Value = Nothing Then dgvSndAbExtChart.Item(7, 0).Value = 0
                dgvSndAbExtChart.Item(8, 0).Value = ""
                dgvSndAbExtChart.Item(9, 0).Value = ""
                dgvSndAbExtChart.Item(10, 0).Value = ""
                dgvSndAbExtChart.Item(11, 0).Value = ""
            Case 5
                ' Count 5 activates columns 8 and 9, so only the last pair, columns 10 and 11, is
                ' left to clear.
                If dgvSndAbExtChart.Item(8, 0).Value = Nothing Then dgvSndAbExtChart.Item(8, 0).Value = 0
                If dgvSndAbExtChart.Item(9, 0).Value = Nothing Then dgvSndAbExtChart.Item(9, 0).Value = 0
                dgvSndAbExtChart.Item(10, 0).Value = ""
                dgvSndAbExtChart.Item(11, 0).Value = ""
            Case 6
                ' Count 6 fills the final pair, columns 10 and 11. With no column beyond 11 there
                ' is nothing left to blank, so this case has no clearing lines.
                If dgvSndAbExtChart.Item(10, 0).Value = Nothing Then dgvSndAbExtChart.Item(10, 0).Value = 0
                If dgvSndAbExtChart.Item(11, 0).Value = Nothing Then dgvSndAbExtChart.Item(11, 0).Value = 0
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same count-to-pairs rule as the first handler to the pitch grid of the first
    ''' set. It uses its own counter, label and grid, so changing one counter never touches another
    ''' grid.
    ''' </summary>
    Private Sub numSndAbExtPitchChart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndAbExtPitchChart.ValueChanged
        ' The label mirrors the counter's value even when that value matches no Case below.
        lblSndAbExtPitchChartVal.Text = numSndAbExtPitchChart.Value
        Select Case numSndAbExtPitchChart.Value
            ' Zero blanks the whole row of the pitch grid, the same as the first handler does for
            ' its grid.
            Case 0
                dgvSndAbExtPitchChart.Item(0, 0).Value = ""
                dgvSndAbExtPitchChart.Item(1, 0).Value = ""
                dgvSndAbExtPitchChart.Item(2, 0).Value = ""
                dgvSndAbExtPitchChart.Item(3, 0).Value = ""
                dgvSndAbExtPitchChart.Item(4, 0).Value = ""
                dgvSndAbExtPitchChart.Item(5, 0).Value = ""
                dgvSndAbExtPitchChart.Item(6, 0).Value = ""
                dgvSndAbExtPitchChart.Item(7, 0).Value = ""
                dgvSndAbExtPitchChart.Item(8, 0).Value = ""
                dgvSndAbExtPitchChart.Item(9, 0).Value = ""
                dgvSndAbExtPitchChart.Item(10, 0).Value = ""
                dgvSndAbExtPitchChart.Item(11, 0).Value = ""
            Case 1
                ' An empty-string or Nothing cell becomes 0, so a pair newly brought into use
                ' starts from a number instead of a blank.
                If dgvSndAbExtPitchChart.Item(0, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(0, 0).Value = 0
                If dgvSndAbExtPitchChart.Item(1, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(1, 0).Value = 0
                dgvSndAbExtPitchChart.Item(2, 0).Value = ""
                dgvSndAbExtPitchChart.Item(3, 0).Value = ""
                dgvSndAbExtPitchChart.Item(4, 0).Value = ""
                dgvSndAbExtPitchChart.Item(5, 0).Value = ""
                dgvSndAbExtPitchChart.Item(6, 0).Value = ""
                dgvSndAbExtPitchChart.Item(7, 0).Value = ""
                dgvSndAbExtPitchChart.Item(8, 0).Value = ""
                dgvSndAbExtPitchChart.Item(9, 0).Value = ""
                dgvSndAbExtPitchChart.Item(10, 0).Value = ""
                dgvSndAbExtPitchChart.Item(11, 0).Value = ""
            ' For 2 only columns 2 and 3 are defaulted; columns 0 and 1 keep their current
            ' contents.
            Case 2
                If dgvSndAbExtPitchChart.Item(2, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(2, 0).Value = 0
                If dgvSndAbExtPitchChart.Item(3, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(3, 0).Value = 0
                dgvSndAbExtPitchChart.Item(4, 0).Value = ""
                dgvSndAbExtPitchChart.Item(5, 0).Value = ""
                dgvSndAbExtPitchChart.Item(6, 0).Value = ""
                dgvSndAbExtPitchChart.Item(7, 0).Value = ""
                dgvSndAbExtPitchChart.Item(8, 0).Value = ""
                dgvSndAbExtPitchChart.Item(9, 0).Value = ""
                dgvSndAbExtPitchChart.Item(10, 0).Value = ""
                dgvSndAbExtPitchChart.Item(11, 0).Value = ""
            Case 3
                If dgvSndAbExtPitchChart.Item(4, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(4, 0).Value = 0
                If dgvSndAbExtPitchChart.Item(5, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(5, 0).Value = 0
                dgvSndAbExtPitchChart.Item(6, 0).Value = ""
                dgvSndAbExtPitchChart.Item(7, 0).Value = ""
                dgvSndAbExtPitchChart.Item(8, 0).Value = ""
                dgvSndAbExtPitchChart.Item(9, 0).Value = ""
                dgvSndAbExtPitchChart.Item(10, 0).Value = ""
                dgvSndAbExtPitchChart.Item(11, 0).Value = ""
            ' Columns 6 and 7 become active, and the higher columns 8 to 11 are blanked below.
            Case 4
                If dgvSndAbExtPitchChart.Item(6, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(6, 0).Value = 0
                If dgvSndAbExtPitchChart.Item(7, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(7, 0).Value = 0
                dgvSndAbExtPitchChart.Item(8, 0).Value = ""
                dgvSndAbExtPitchChart.Item(9, 0).Value = ""
                dgvSndAbExtPitchChart.Item(10, 0).Value = ""
                dgvSndAbExtPitchChart.Item(11, 0).Value = ""
            Case 5
                If dgvSndAbExtPitchChart.Item(8, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(8, 0).Value = 0
                If dgvSndAbExtPitchChart.Item(9, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(9, 0).Value = 0
                dgvSndAbExtPitchChart.Item(10, 0).Value = ""
                dgvSndAbExtPitchChart.Item(11, 0).Value = ""
            ' The highest count fills columns 10 and 11 and needs no clearing step.
            Case 6
                If dgvSndAbExtPitchChart.Item(10, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(10, 0).Value = 0
                If dgvSndAbExtPitchChart.Item(11, 0).Value = Nothing Then dgvSndAbExtPitchChart.Item(11, 0).Value = 0
        End Select
    End Sub

    ''' <summary>
    ''' Drives the third grid with the same rule: count n activates columns 2n-2 and 2n-1 of row 0
    ''' and blanks all columns after them.
    ''' </summary>
    Private Sub numSndExtChart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndExtChart.ValueChanged
        ' The label is updated before the grid, so it changes even if a grid access below throws.
        lblSndExtChartVal.Text = numSndExtChart.Value
        Select Case numSndExtChart.Value
            ' Zero clears all twelve cells, leaving the grid with no active pair.
            Case 0
                dgvSndExtChart.Item(0, 0).Value = ""
                dgvSndExtChart.Item(1, 0).Value = ""
                dgvSndExtChart.Item(2, 0).Value = ""
                dgvSndExtChart.Item(3, 0).Value = ""
                dgvSndExtChart.Item(4, 0).Value = ""
                dgvSndExtChart.Item(5, 0).Value = ""
                dgvSndExtChart.Item(6, 0).Value = ""
                dgvSndExtChart.Item(7, 0).Value = ""
                dgvSndExtChart.Item(8, 0).Value = ""
                dgvSndExtChart.Item(9, 0).Value = ""
                dgvSndExtChart.Item(10, 0).Value = ""
                dgvSndExtChart.Item(11, 0).Value = ""
            Case 1
                ' A cell that compares equal to Nothing, which includes an empty string and 0, is
                ' set to 0. Existing non-zero entries in the pair are kept.
                If dgvSndExtChart.Item(0, 0).Value = Nothing Then dgvSndExtChart.Item(0, 0).Value = 0
                If dgvSndExtChart.Item(1, 0).Value = Nothing Then dgvSndExtChart.Item(1, 0).Value = 0
                dgvSndExtChart.Item(2, 0).Value = ""
                dgvSndExtChart.Item(3, 0).Value = ""
                dgvSndExtChart.Item(4, 0).Value = ""
                dgvSndExtChart.Item(5, 0).Value = ""
                dgvSndExtChart.Item(6, 0).Value = ""
                dgvSndExtChart.Item(7, 0).Value = ""
                dgvSndExtChart.Item(8, 0).Value = ""
                dgvSndExtChart.Item(9, 0).Value = ""
                dgvSndExtChart.Item(10, 0).Value = ""
                dgvSndExtChart.Item(11, 0).Value = ""
            ' Raising the count from 1 to 2 defaults columns 2 and 3. Lowering it from 5 to 2
            ' blanks columns 4 to 11 through the clears that follow.
            Case 2
                If dgvSndExtChart.Item(2, 0).Value = Nothing Then dgvSndExtChart.Item(2, 0).Value = 0
                If dgvSndExtChart.Item(3, 0).Value = Nothing Then dgvSndExtChart.Item(3, 0).Value = 0
                dgvSndExtChart.Item(4, 0).Value = ""
                dgvSndExtChart.Item(5, 0).Value = ""
                dgvSndExtChart.Item(6, 0).Value = ""
                dgvSndExtChart.Item(7, 0).Value = ""
                dgvSndExtChart.Item(8, 0).Value = ""
                dgvSndExtChart.Item(9, 0).Value = ""
                dgvSndExtChart.Item(10, 0).Value = ""
                dgvSndExtChart.Item(11, 0).Value = ""
            Case 3
                If dgvSndExtChart.Item(4, 0).Value = Nothing Then dgvSndExtChart.Item(4, 0).Value = 0
                If dgvSndExtChart.Item(5, 0).Value = Nothing Then dgvSndExtChart.Item(5, 0).Value = 0
                dgvSndExtChart.Item(6, 0).Value = ""
                dgvSndExtChart.Item(7, 0).Value = ""
                dgvSndExtChart.Item(8, 0).Value = ""
                dgvSndExtChart.Item(9, 0).Value = ""
                dgvSndExtChart.Item(10, 0).Value = ""
                dgvSndExtChart.Item(11, 0).Value = ""
            ' Count 4 covers columns 6 and 7. Columns 8 to 11 are blanked so that no stale values
            ' remain past the active range.
            Case 4
                If dgvSndExtChart.Item(6, 0).Value = Nothing Then dgvSndExtChart.Item(6, 0).Value = 0
                If dgvSndExtChart.Item(7, 0).Value = Nothing Then dgvSndExtChart.Item(7, 0).Value = 0
                dgvSndExtChart.Item(8, 0).Value = ""
                dgvSndExtChart.Item(9, 0).Value = ""
                dgvSndExtChart.Item(10, 0).Value = ""
                dgvSndExtChart.Item(11, 0).Value = ""
            Case 5
                If dgvSndExtChart.Item(8, 0).Value = Nothing Then dgvSndExtChart.Item(8, 0).Value = 0
                If dgvSndExtChart.Item(9, 0).Value = Nothing Then dgvSndExtChart.Item(9, 0).Value = 0
                dgvSndExtChart.Item(10, 0).Value = ""
                dgvSndExtChart.Item(11, 0).Value = ""
            ' Columns 10 and 11 are the last pair of a twelve-column row, so this case only
            ' defaults and clears nothing.
            Case 6
                If dgvSndExtChart.Item(10, 0).Value = Nothing Then dgvSndExtChart.Item(10, 0).Value = 0
                If dgvSndExtChart.Item(11, 0).Value = Nothing Then dgvSndExtChart.Item(11, 0).Value = 0
        End Select
    End Sub

    ''' <summary>
    ''' Shapes the fourth grid from its counter using the same pairing rule as the other three
    ''' handlers. Any change to the rule has to be made in all four handlers to keep the grids
    ''' consistent.
    ''' </summary>
    Private Sub numSndExtPitchChart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndExtPitchChart.ValueChanged
        ' The count appears in the label as plain text through implicit conversion.
        lblSndExtPitchChartVal.Text = numSndExtPitchChart.Value
        Select Case numSndExtPitchChart.Value
            ' A value of zero blanks every cell from column 0 to column 11.
            Case 0
                dgvSndExtPitchChart.Item(0, 0).Value = ""
                dgvSndExtPitchChart.Item(1, 0).Value = ""
                dgvSndExtPitchChart.Item(2, 0).Value = ""
                dgvSndExtPitchChart.Item(3, 0).Value = ""
                dgvSndExtPitchChart.Item(4, 0).Value = ""
                dgvSndExtPitchChart.Item(5, 0).Value = ""
                dgvSndExtPitchChart.Item(6, 0).Value = ""
                dgvSndExtPitchChart.Item(7, 0).Value = ""
                dgvSndExtPitchChart.Item(8, 0).Value = ""
                dgvSndExtPitchChart.Item(9, 0).Value = ""
                dgvSndExtPitchChart.Item(10, 0).Value = ""
                dgvSndExtPitchChart.Item(11, 0).Value = ""
            ' Count 1 makes columns 0 and 1 the only active pair; the clears that follow empty
            ' columns 2 to 11.
            Case 1
                If dgvSndExtPitchChart.Item(0, 0).Value = Nothing Then dgvSndExtPitchChart.Item(0, 0).Value = 0
                If dgvSndExtPitchChart.Item(1, 0).Value = Nothing Then dgvSndExtPitchChart.Item(1, 0).Value = 0
                dgvSndExtPitchChart.Item(2, 0).Value = ""
                dgvSndExtPitchChart.Item(3, 0).Value = ""
                dgvSndExtPitchChart.Item(4, 0).Value = ""
                dgvSndExtPitchChart.Item(5, 0).Value = ""
                dgvSndExtPitchChart.Item(6, 0).Value = ""
                dgvSndExtPitchChart.Item(7, 0).Value = ""
                dgvSndExtPitchChart.Item(8, 0).Value = ""
                dgvSndExtPitchChart.Item(9, 0).Value = ""
                dgvSndExtPitchChart.Item(10, 0).Value = ""
                dgvSndExtPitchChart.Item(11, 0).Value = ""
            Case 2
                If dgvSndExtPitchChart.Item(2, 0).Value = Nothing Then dgvSndExtPitchChart.Item(2, 0).Value = 0
                If dgvSndExtPitchChart.Item(3, 0).Value = Nothing Then dgvSndExtPitchChart.Item(3, 0).Value = 0
                dgvSndExtPitchChart.Item(4, 0).Value = ""
                dgvSndExtPitchChart.Item(5, 0).Value = ""
                dgvSndExtPitchChart.Item(6, 0).Value = ""
                dgvSndExtPitchChart.Item(7, 0).Value = ""
                dgvSndExtPitchChart.Item(8, 0).Value = ""
                dgvSndExtPitchChart.Item(9, 0).Value = ""
                dgvSndExtPitchChart.Item(10, 0).Value = ""
                dgvSndExtPitchChart.Item(11, 0).Value = ""
            ' Count 3 defaults columns 4 and 5 and blanks columns 6 to 11. Pairs one and two are
            ' left as they were.
            Case 3
                If dgvSndExtPitchChart.Item(4, 0).Value = Nothing Then dgvSndExtPitchChart.Item(4, 0).Value = 0
                If dgvSndExtPitchChart.Item(5, 0).Value = Nothing Then dgvSndExtPitchChart.Item(5, 0).Value = 0
                dgvSndExtPitchChart.Item(6, 0).Value = ""
                dgvSndExtPitchChart.Item(7, 0).Value = ""
                dgvSndExtPitchChart.Item(8, 0).Value = ""
                dgvSndExtPitchChart.Item(9, 0).Value = ""
                dgvSndExtPitchChart.Item(10, 0).Value = ""
                dgvSndExtPitchChart.Item(11, 0).Value = ""
            Case 4
                If dgvSndExtPitchChart.Item(6, 0).Value = Nothing Then dgvSndExtPitchChart.Item(6, 0).Value = 0
                If dgvSndExtPitchChart.Item(7, 0).Value = Nothing Then dgvSndExtPitchChart.Item(7, 0).Value = 0
                dgvSndExtPitchChart.Item(8, 0).Value = ""
                dgvSndExtPitchChart.Item(9, 0).Value = ""
                dgvSndExtPitchChart.Item(10, 0).Value = ""
                dgvSndExtPitchChart.Item(11, 0).Value = ""
            ' Count 5 defaults columns 8 and 9, and columns 10 and 11 are blanked.
            Case 5
                If dgvSndExtPitchChart.Item(8, 0).Value = Nothing Then dgvSndExtPitchChart.Item(8, 0).Value = 0
                If dgvSndExtPitchChart.Item(9, 0).Value = Nothing Then dgvSndExtPitchChart.Item(9, 0).Value = 0
                dgvSndExtPitchChart.Item(10, 0).Value = ""
                dgvSndExtPitchChart.Item(11, 0).Value = ""
            ' The top count fills the final pair, columns 10 and 11, and has no higher column to
            ' clear.
            Case 6
                If dgvSndExtPitchChart.Item(10, 0).Value = Nothing Then dgvSndExtPitchChart.Item(10, 0).Value = 0
                If dgvSndExtPitchChart.Item(11, 0).Value = Nothing Then dgvSndExtPitchChart.Item(11, 0).Value = 0
        End Select
    End Sub

End Class
