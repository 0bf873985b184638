' Keeps four one-row grids in step with four numeric selectors, each selector choosing how many of
' six column pairs in its grid are in use. Each ValueChanged handler first copies the selector's
' value into a label. For a value N from 1 to 6, it then puts 0 into any empty cell of the Nth
' pair (columns 2N-2 and 2N-1) and blanks every column from 2N to 11; a value of 0 blanks all
' twelve. The four handlers share no state and differ only in which selector, label and grid they
' touch, so a change to the rule has to be repeated in all four. Each grid must already have at
' least twelve columns and one row when its selector changes, because every branch indexes up to
' column 11 of row 0.
Partial Public Class cntSoundEngInt
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Grid for the third chart. Only row 0 is used, and numSndInt3Chart_ValueChanged reads it as
    ''' six pairs of cells in columns 0 to 11. WithEvents lets handlers in this class bind to its
    ''' events with Handles.
    ''' </summary>
    Friend WithEvents dgvSndInt3Chart As System.Windows.Forms.DataGridView

#Region "Numeric Events"

    ''' <summary>
    ''' Runs on every change of the selector, whether the value is typed, stepped with the arrows or
    ''' assigned from code, so setting Value while loading data also reshapes the grid. Only the
    ''' pair that matches the new value and the columns after it are written; earlier pairs keep
    ''' whatever they hold. Example: a change from 4 to 2 puts 0 into columns 2 and 3 if they are
    ''' empty, blanks columns 4 to 11, and leaves columns 0 and 1 alone.
    ''' </summary>
    Private Sub numSndInt2Chart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndInt2Chart.ValueChanged
        ' The Decimal value is converted to text implicitly, so a value of 3 shows as "3" in the
        ' label.
        lblSndInt2ChartVal.Text = numSndInt2Chart.Value

        ' Values outside 0 to 6 match no case, so only the label changes and the grid keeps its
        ' previous contents.
        Select Case numSndInt2Chart.Value
            ' No pairs in use. Every cell in row 0 gets the empty string, not Nothing, and the
            ' later tests against Nothing still treat that string as empty.
            Case 0
                dgvSndInt2Chart.Item(0, 0).Value = ""
                dgvSndInt2Chart.Item(1, 0).Value = ""
                dgvSndInt2Chart.Item(2, 0).Value = ""
                dgvSndInt2Chart.Item(3, 0).Value = ""
                dgvSndInt2Chart.Item(4, 0).Value = ""
                dgvSndInt2Chart.Item(5, 0).Value = ""
                dgvSndInt2Chart.Item(6, 0).Value = ""
                dgvSndInt2Chart.Item(7, 0).Value = ""
                dgvSndInt2Chart.Item(8, 0).Value = ""
                dgvSndInt2Chart.Item(9, 0).Value = ""
                dgvSndInt2Chart.Item(10, 0).Value = ""
                dgvSndInt2Chart.Item(11, 0).Value = ""
            Case 1
                ' Value is typed as Object, so the comparison with Nothing is late-bound and is
                ' true for Nothing, for the empty string and for numeric 0. A cell blanked earlier
                ' is therefore filled with 0 when its pair comes back into use, and a non-zero
                ' number already in the cell is kept. A value lost when the count shrank is not
                ' restored when it grows again.
                If dgvSndInt2Chart.Item(0, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(0, 0).Value = 0
                End If
                If dgvSndInt2Chart.Item(1, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(1, 0).Value = 0
                End If
                ' Columns 2 to 11 are cleared, so with one pair in use only columns 0 and 1 hold
                ' data.
                dgvSndInt2Chart.Item(2, 0).Value = ""
                dgvSndInt2Chart.Item(3, 0).Value = ""
                dgvSndInt2Chart.Item(4, 0).Value = ""
                dgvSndInt2Chart.Item(5, 0).Value = ""
                dgvSndInt2Chart.Item(6, 0).Value = ""
                dgvSndInt2Chart.Item(7, 0).Value = ""
                dgvSndInt2Chart.Item(8, 0).Value = ""
                dgvSndInt2Chart.Item(9, 0).Value = ""
                dgvSndInt2Chart.Item(10, 0).Value = ""
                dgvSndInt2Chart.Item(11, 0).Value = ""
            ' Two pairs: columns 2 and 3 get their default and columns 4 to 11 are cleared.
            ' Columns 0 and 1 are not touched in this branch, so they keep whatever they held
            ' before, including an empty string left by an earlier value of 0.
            Case 2
                If dgvSndInt2Chart.Item(2, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(2, 0).Value = 0
                End If
                If dgvSndInt2Chart.Item(3, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(3, 0).Value = 0
                End If
                dgvSndInt2Chart.Item(4, 0).Value = ""
                dgvSndInt2Chart.Item(5, 0).Value = ""
                dgvSndInt2Chart.Item(6, 0).Value = ""
                dgvSndInt2Chart.Item(7, 0).Value = ""
                dgvSndInt2Chart.Item(8, 0).Value = ""
                dgvSndInt2Chart.Item(9, 0).Value = ""
                dgvSndInt2Chart.Item(10, 0).Value = ""
                dgvSndInt2Chart.Item(11, 0).Value = ""
            ' Three pairs, traced: columns 0 to 3 are left alone, columns 4 and 5 become 0 if
            ' empty, and the six cells 6 to 11 become "".
            Case 3
                If dgvSndInt2Chart.Item(4, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(4, 0).Value = 0
                End If
                If dgvSndInt2Chart.Item(5, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(5, 0).Value = 0
                End If
                dgvSndInt2Chart.Item(6, 0).Value = ""
                dgvSndInt2Chart.Item(7, 0).Value = ""
                dgvSndInt2Chart.Item(8, 0).Value = ""
                dgvSndInt2Chart.Item(9, 0).Value = ""
                dgvSndInt2Chart.Item(10, 0).Value = ""
                dgvSndInt2Chart.Item(11, 0).Value = ""
            Case 4
                If dgvSndInt2Chart.Item(6, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(6, 0).Value = 0
                End If
                If dgvSndInt2Chart.Item(7, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(7, 0).Value = 0
                End If
                dgvSndInt2Chart.Item(8, 0).Value = ""
                dgvSndInt2Chart.Item(9, 0).Value = ""
                dgvSndInt2Chart.Item(10, 0).Value = ""
                dgvSndInt2Chart.Item(11, 0).Value = ""
            ' Five pairs: columns 8 and 9 take their default, and only the last pair, columns 10
            ' and 11, is cleared.
            Case 5
                If dgvSndInt2Chart.Item(8, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(8, 0).Value = 0
                End If
                If dgvSndInt2Chart.Item(9, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(9, 0).Value = 0
                End If
                dgvSndInt2Chart.Item(10, 0).Value = ""
                dgvSndInt2Chart.Item(11, 0).Value = ""
            ' Six pairs fill all twelve columns, so after setting the defaults for columns 10 and
            ' 11 there is nothing left to clear.
            Case 6
                If dgvSndInt2Chart.Item(10, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(10, 0).Value = 0
                End If
                If dgvSndInt2Chart.Item(11, 0).Value = Nothing Then
                    dgvSndInt2Chart.Item(11, 0).Value = 0
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Applies the same pair rule to the second pitch grid through its own selector and label. It
    ''' never writes to dgvSndInt2Chart, so the two grids of the second channel keep separate pair
    ''' counts.
    ''' </summary>
    Private Sub numSndInt2PitchChart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndInt2PitchChart.ValueChanged
        ' The label shows the raw selector value, converted implicitly from Decimal.
        lblSndInt2PitchChartVal.Text = numSndInt2PitchChart.Value

        ' A value above 6 or below 0 matches no case and leaves every cell of the pitch grid
        ' unchanged.
        Select Case numSndInt2PitchChart.Value
            ' Clearing with the empty string keeps these cells equal to Nothing under the
            ' late-bound tests in the other cases, so they receive 0 when their pair is enabled
            ' again.
            Case 0
                dgvSndInt2PitchChart.Item(0, 0).Value = ""
                dgvSndInt2PitchChart.Item(1, 0).Value = ""
                dgvSndInt2PitchChart.Item(2, 0).Value = ""
                dgvSndInt2PitchChart.Item(3, 0).Value = ""
                dgvSndInt2PitchChart.Item(4, 0).Value = ""
                dgvSndInt2PitchChart.Item(5, 0).Value = ""
                dgvSndInt2PitchChart.Item(6, 0).Value = ""
                dgvSndInt2PitchChart.Item(7, 0).Value = ""
                dgvSndInt2PitchChart.Item(8, 0).Value = ""
                dgvSndInt2PitchChart.Item(9, 0).Value = ""
                dgvSndInt2PitchChart.Item(10, 0).Value = ""
                dgvSndInt2PitchChart.Item(11, 0).Value = ""
            ' One pair: columns 0 and 1 receive 0 only when empty, so a pitch value already
            ' entered there survives the change.
            Case 1
                If dgvSndInt2PitchChart.Item(0, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(0, 0).Value = 0
                End If
                If dgvSndInt2PitchChart.Item(1, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(1, 0).Value = 0
                End If
                dgvSndInt2PitchChart.Item(2, 0).Value = ""
                dgvSndInt2PitchChart.Item(3, 0).Value = ""
                dgvSndInt2PitchChart.Item(4, 0).Value = ""
                dgvSndInt2PitchChart.Item(5, 0).Value = ""
                dgvSndInt2PitchChart.Item(6, 0).Value = ""
                dgvSndInt2PitchChart.Item(7, 0).Value = ""
                dgvSndInt2PitchChart.Item(8, 0).Value = ""
                dgvSndInt2PitchChart.Item(9, 0).Value = ""
                dgvSndInt2PitchChart.Item(10, 0).Value = ""
                dgvSndInt2PitchChart.Item(11, 0).Value = ""
            ' Moving down from a higher count to 2 discards the contents of columns 4 to 11.
            ' Moving up later brings those pairs back only as 0.
            Case 2
                If dgvSndInt2PitchChart.Item(2, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(2, 0).Value = 0
                End If
                If dgvSndInt2PitchChart.Item(3, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(3, 0).Value = 0
                End If
                dgvSndInt2PitchChart.Item(4, 0).Value = ""
                dgvSndInt2PitchChart.Item(5, 0).Value = ""
                dgvSndInt2PitchChart.Item(6, 0).Value = ""
                dgvSndInt2PitchChart.Item(7, 0).Value = ""
                dgvSndInt2PitchChart.Item(8, 0).Value = ""
                dgvSndInt2PitchChart.Item(9, 0).Value = ""
                dgvSndInt2PitchChart.Item(10, 0).Value = ""
                dgvSndInt2PitchChart.Item(11, 0).Value = ""
            Case 3
                If dgvSndInt2PitchChart.Item(4, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(4, 0).Value = 0
                End If
                If dgvSndInt2PitchChart.Item(5, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(5, 0).Value = 0
                End If
                dgvSndInt2PitchChart.Item(6, 0).Value = ""
                dgvSndInt2PitchChart.Item(7, 0).Value = ""
                dgvSndInt2PitchChart.Item(8, 0).Value = ""
                dgvSndInt2PitchChart.Item(9, 0).Value = ""
                dgvSndInt2PitchChart.Item(10, 0).Value = ""
                dgvSndInt2PitchChart.Item(11, 0).Value = ""
            ' Four pairs: columns 6 and 7 get their default and columns 8 to 11 are cleared.
            ' Columns 0 to 5 are not written.
            Case 4
                If dgvSndInt2PitchChart.Item(6, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(6, 0).Value = 0
                End If
                If dgvSndInt2PitchChart.Item(7, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(7, 0).Value = 0
                End If
                dgvSndInt2PitchChart.Item(8, 0).Value = ""
                dgvSndInt2PitchChart.Item(9, 0).Value = ""
                dgvSndInt2PitchChart.Item(10, 0).Value = ""
                dgvSndInt2PitchChart.Item(11, 0).Value = ""
            Case 5
                If dgvSndInt2PitchChart.Item(8, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(8, 0).Value = 0
                End If
                If dgvSndInt2PitchChart.Item(9, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(9, 0).Value = 0
                End If
                dgvSndInt2PitchChart.Item(10, 0).Value = ""
                dgvSndInt2PitchChart.Item(11, 0).Value = ""
            ' All six pairs are in use, so this branch only fills columns 10 and 11 when they are
            ' empty.
            Case 6
                If dgvSndInt2PitchChart.Item(10, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(10, 0).Value = 0
                End If
                If dgvSndInt2PitchChart.Item(11, 0).Value = Nothing Then
                    dgvSndInt2PitchChart.Item(11, 0).Value = 0
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Same pair rule against dgvSndInt3Chart, the grid declared at the top of this class. Example:
    ''' with cells 0 to 3 holding numbers, a change from 2 to 4 puts 0 into columns 6 and 7 if
    ''' empty, blanks columns 8 to 11, and keeps columns 0 to 5 as they are.
    ''' </summary>
    Private Sub numSndInt3Chart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndInt3Chart.ValueChanged
        ' Copies the selector value into the label before the grid is touched, so the label
        ' updates even when the value matches no case.
        lblSndInt3ChartVal.Text = numSndInt3Chart.Value

        ' Only values 0 to 6 reshape the grid. Any other value falls through every case without
        ' touching a cell.
        Select Case numSndInt3Chart.Value
            ' Zero pairs: all twelve cells of row 0 are set to "" and no defaults are written.
            Case 0
                dgvSndInt3Chart.Item(0, 0).Value = ""
                dgvSndInt3Chart.Item(1, 0).Value = ""
                dgvSndInt3Chart.Item(2, 0).Value = ""
                dgvSndInt3Chart.Item(3, 0).Value = ""
                dgvSndInt3Chart.Item(4, 0).Value = ""
                dgvSndInt3Chart.Item(5, 0).Value = ""
                dgvSndInt3Chart.Item(6, 0).Value = ""
                dgvSndInt3Chart.Item(7, 0).Value = ""
                dgvSndInt3Chart.Item(8, 0).Value = ""
                dgvSndInt3Chart.Item(9, 0).Value = ""
                dgvSndInt3Chart.Item(10, 0).Value = ""
                dgvSndInt3Chart.Item(11, 0).Value = ""
            ' Comparing a cell with Nothing is a late-bound Object comparison, so a blank or zero
            ' cell is treated as empty and receives 0.
            Case 1
                If dgvSndInt3Chart.Item(0, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(0, 0).Value = 0
                End If
                If dgvSndInt3Chart.Item(1, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(1, 0).Value = 0
                End If
                dgvSndInt3Chart.Item(2, 0).Value = ""
                dgvSndInt3Chart.Item(3, 0).Value = ""
                dgvSndInt3Chart.Item(4, 0).Value = ""
                dgvSndInt3Chart.Item(5, 0).Value = ""
                dgvSndInt3Chart.Item(6, 0).Value = ""
                dgvSndInt3Chart.Item(7, 0).Value = ""
                dgvSndInt3Chart.Item(8, 0).Value = ""
                dgvSndInt3Chart.Item(9, 0).Value = ""
                dgvSndInt3Chart.Item(10, 0).Value = ""
                dgvSndInt3Chart.Item(11, 0).Value = ""
            Case 2
                If dgvSndInt3Chart.Item(2, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(2, 0).Value = 0
                End If
                If dgvSndInt3Chart.Item(3, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(3, 0).Value = 0
                End If
                dgvSndInt3Chart.Item(4, 0).Value = ""
                dgvSndInt3Chart.Item(5, 0).Value = ""
                dgvSndInt3Chart.Item(6, 0).Value = ""
                dgvSndInt3Chart.Item(7, 0).Value = ""
                dgvSndInt3Chart.Item(8, 0).Value = ""
                dgvSndInt3Chart.Item(9, 0).Value = ""
                dgvSndInt3Chart.Item(10, 0).Value = ""
                dgvSndInt3Chart.Item(11, 0).Value = ""
            ' Three pairs: the third pair (columns 4 and 5) takes its default and columns 6 to 11
            ' are cleared.
            Case 3
                If dgvSndInt3Chart.Item(4, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(4, 0).Value = 0
                End If
                If dgvSndInt3Chart.Item(5, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(5, 0).Value = 0
                End If
                dgvSndInt3Chart.Item(6, 0).Value = ""
                dgvSndInt3Chart.Item(7, 0).Value = ""
                dgvSndInt3Chart.Item(8, 0).Value = ""
                dgvSndInt3Chart.Item(9, 0).Value = ""
                dgvSndInt3Chart.Item(10, 0).Value = ""
                dgvSndInt3Chart.Item(11, 0).Value = ""
            Case 4
                If dgvSndInt3Chart.Item(6, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(6, 0).Value = 0
                End If
                If dgvSndInt3Chart.Item(7, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(7, 0).Value = 0
                End If
                dgvSndInt3Chart.Item(8, 0).Value = ""
                dgvSndInt3Chart.Item(9, 0).Value = ""
                dgvSndInt3Chart.Item(10, 0).Value = ""
                dgvSndInt3Chart.Item(11, 0).Value = ""
            ' Five pairs leave only the sixth pair, columns 10 and 11, to be blanked.
            Case 5
                If dgvSndInt3Chart.Item(8, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(8, 0).Value = 0
                End If
                If dgvSndInt3Chart.Item(9, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(9, 0).Value = 0
                End If
                dgvSndInt3Chart.Item(10, 0).Value = ""
                dgvSndInt3Chart.Item(11, 0).Value = ""
            ' Six pairs use the whole row, so nothing is cleared here.
            Case 6
                If dgvSndInt3Chart.Item(10, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(10, 0).Value = 0
                End If
                If dgvSndInt3Chart.Item(11, 0).Value = Nothing Then
                    dgvSndInt3Chart.Item(11, 0).Value = 0
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Same pair rule for the third pitch grid, driven by its own selector and label. It shares
    ''' nothing with the other three handlers, so the third pitch grid can hold a different pair
    ''' count from dgvSndInt3Chart.
    ''' </summary>
    Private Sub numSndInt3PitchChart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSndInt3PitchChart.ValueChanged
        ' The label is set from the Decimal value by implicit conversion before any cell is
        ' written.
        lblSndInt3PitchChartVal.Text = numSndInt3PitchChart.Value

        ' Values other than 0 to 6 change nothing in the grid.
        Select Case numSndInt3PitchChart.Value
            ' Every cell is reset to the empty string. Reaching 0 from any count wipes all pitch
            ' values in row 0.
            Case 0
                dgvSndInt3PitchChart.Item(0, 0).Value = ""
                dgvSndInt3PitchChart.Item(1, 0).Value = ""
                dgvSndInt3PitchChart.Item(2, 0).Value = ""
                dgvSndInt3PitchChart.Item(3, 0).Value = ""
                dgvSndInt3PitchChart.Item(4, 0).Value = ""
                dgvSndInt3PitchChart.Item(5, 0).Value = ""
                dgvSndInt3PitchChart.Item(6, 0).Value = ""
                dgvSndInt3PitchChart.Item(7, 0).Value = ""
                dgvSndInt3PitchChart.Item(8, 0).Value = ""
                dgvSndInt3PitchChart.Item(9, 0).Value = ""
                dgvSndInt3PitchChart.Item(10, 0).Value = ""
                dgvSndInt3PitchChart.Item(11, 0).Value = ""
            ' One pair: columns 0 and 1 become 0 only if empty, and everything to their right is
            ' cleared.
            Case 1
                If dgvSndInt3PitchChart.Item(0, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(0, 0).Value = 0
                End If
                If dgvSndInt3PitchChart.Item(1, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(1, 0).Value = 0
                End If
                dgvSndInt3PitchChart.Item(2, 0).Value = ""
                dgvSndInt3PitchChart.Item(3, 0).Value = ""
                dgvSndInt3PitchChart.Item(4, 0).Value = ""
                dgvSndInt3PitchChart.Item(5, 0).Value = ""
                dgvSndInt3PitchChart.Item(6, 0).Value = ""
                dgvSndInt3PitchChart.Item(7, 0).Value = ""
                dgvSndInt3PitchChart.Item(8, 0).Value = ""
                dgvSndInt3PitchChart.Item(9, 0).Value = ""
                dgvSndInt3PitchChart.Item(10, 0).Value = ""
                dgvSndInt3PitchChart.Item(11, 0).Value = ""
            ' Two pairs: columns 2 and 3 take their default and columns 4 to 11 are blanked. Any
            ' numbers in columns 4 to 11 are gone after this.
            Case 2
                If dgvSndInt3PitchChart.Item(2, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(2, 0).Value = 0
                End If
                If dgvSndInt3PitchChart.Item(3, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(3, 0).Value = 0
                End If
                dgvSndInt3PitchChart.Item(4, 0).Value = ""
                dgvSndInt3PitchChart.Item(5, 0).Value = ""
                dgvSndInt3PitchChart.Item(6, 0).Value = ""
                dgvSndInt3PitchChart.Item(7, 0).Value = ""
                dgvSndInt3PitchChart.Item(8, 0).Value = ""
                dgvSndInt3PitchChart.Item(9, 0).Value = ""
                dgvSndInt3PitchChart.Item(10, 0).Value = ""
                dgvSndInt3PitchChart.Item(11, 0).Value = ""
            Case 3
                If dgvSndInt3PitchChart.Item(4, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(4, 0).Value = 0
                End If
                If dgvSndInt3PitchChart.Item(5, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(5, 0).Value = 0
                End If
                dgvSndInt3PitchChart.Item(6, 0).Value = ""
                dgvSndInt3PitchChart.Item(7, 0).Value = ""
                dgvSndInt3PitchChart.Item(8, 0).Value = ""
                dgvSndInt3PitchChart.Item(9, 0).Value = ""
                dgvSndInt3PitchChart.Item(10, 0).Value = ""
                dgvSndInt3PitchChart.Item(11, 0).Value = ""
            ' Four pairs, traced: columns 6 and 7 become 0 if empty, columns 8 to 11 become "",
            ' and columns 0 to 5 are not touched.
            Case 4
                If dgvSndInt3PitchChart.Item(6, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(6, 0).Value = 0
                End If
                If dgvSndInt3PitchChart.Item(7, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(7, 0).Value = 0
                End If
                dgvSndInt3PitchChart.Item(8, 0).Value = ""
                dgvSndInt3PitchChart.Item(9, 0).Value = ""
                dgvSndInt3PitchChart.Item(10, 0).Value = ""
                dgvSndInt3PitchChart.Item(11, 0).Value = ""
            ' Five pairs: columns 8 and 9 take their default and the last pair is cleared.
            Case 5
                If dgvSndInt3PitchChart.Item(8, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(8, 0).Value = 0
                End If
                If dgvSndInt3PitchChart.Item(9, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(9, 0).Value = 0
                End If
                dgvSndInt3PitchChart.Item(10, 0).Value = ""
                dgvSndInt3PitchChart.Item(11, 0).Value = ""
            ' The full grid is in use, so only the defaults for columns 10 and 11 are written and
            ' no cell is cleared.
            Case 6
                If dgvSndInt3PitchChart.Item(10, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(10, 0).Value = 0
                End If
                If dgvSndInt3PitchChart.Item(11, 0).Value = Nothing Then
                    dgvSndInt3PitchChart.Item(11, 0).Value = 0
                End If
        End Select

    End Sub

#End Region

End Class
