Partial Public Class fclsMain
    Inherits Form

    ''' <summary>
    ''' Builds the Sounds Aero section of the configuration as one string. It reads every value
    ''' straight from the cntSoundAero controls at the moment of the call. Lines are collected in an
    ''' array and joined at the end, so their order in the output follows the order of the steps
    ''' below.
    ''' </summary>
    Private Function CreateSoundAero() As String
        ' Result stays empty until the join loop. Nothing is added to it while the lines are being
        ' collected.
        Dim Result As String = ""
        ' The buffer has 101 slots, indexes 0 to 100, and this method fills at most 22 of them.
        ' That is 3 header lines, 3 # separators, 4 sound lines and up to 12 chart lines. More
        ' lines per block can be added until Row would pass 100; past that, the next assignment
        ' throws IndexOutOfRangeException.
        Dim creatorString As String() = New String(100) {}
        ' Row is the index of the next free slot and always equals the number of lines written so
        ' far. Every line is assigned to creatorString(Row) first, and Row is advanced only after
        ' that line is complete.
        Dim Row As Integer = 0
        ' i is used only by the final join loop.
        Dim i As Integer
        ' The three header lines are written on every call, so the returned text is never empty,
        ' even when every count is 0 and every comment box is blank.
        creatorString(Row) = "#-----------------------------------------------------"
        ' Once the first dashed line is in slot 0, Row moves to 1. The three header increments
        ' leave Row at 3, so the SndAero1 line always lands in slot 3, whatever the controls hold.
        Row += 1
        ' The title sits in slot 1, between two dashed lines. Changing its wording changes only
        ' this line. The line count and every later slot position stay the same.
        creatorString(Row) = "# Sounds Aero"
        Row += 1
        ' The second dashed line goes into slot 2 and closes the header. It is the same literal as
        ' slot 0, so an edit to one of them does not carry over to the other.
        creatorString(Row) = "#-----------------------------------------------------"
        Row += 1
        'SndAero1
        creatorString(Row) = "SndAero1 " & GetSoundNr(cntSoundAero.cboSndAero1.SelectedItem)
        ' The comment is added after " #" on the same line only when the box holds text.
        ' Whitespace-only text still counts as non-empty and is written. Text containing a # is
        ' written unchanged after the first one.
        If cntSoundAero.txtSndAero1.Text <> "" Then
            ' Chart lines use += where this line uses &=. Both concatenate here, because the
            ' right-hand side is already a String built with &.
            creatorString(Row) &= " #" & cntSoundAero.txtSndAero1.Text
        End If
        ' This increment is unconditional, so each of the four sounds always writes its line,
        ' whatever the combo box holds.
        Row += 1
        'SndAero1AOAChart
        If cntSoundAero.numSndAero1AOAChart.Value <> 0 Then
            ' The chart's sound number comes from the label's text. The block's own sound line
            ' instead passes the combo box's selected item. Both go through GetSoundNr, so the
            ' chart and the sound line can name different sounds.
            creatorString(Row) = "SndAero1AOAChart " & GetSoundNr(cntSoundAero.lblSndAero1AOAChartVal.Text)
            ' Only the counts 1 to 6 add value pairs. Any other nonzero count, such as 7, matches
            ' none of the branches below. The line is still written, holding only the key and the
            ' sound number.
            If cntSoundAero.numSndAero1AOAChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero1AOAChart.Value = 1 Then
                ' The table indexer takes (column, row), so every pair value comes from the first
                ' row, read left to right. Columns 0 and 1 form the first pair, columns 2 and 3
                ' the second, and so on. A count of n therefore needs at least 2n columns in the
                ' table, or the indexer throws ArgumentOutOfRangeException.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero1AOAChart.Value = 2 Then
                ' The count-2 branch reads columns 0 and 1 exactly as the count-1 branch does,
                ' then appends the second pair. Each branch rebuilds every earlier pair itself, so
                ' a change to how one pair is written must be made in every branch of all twelve
                ' charts.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(1, 0).Value
                ' Worked example: a count of 2, with first-row cells holding 10, 20, 30 and 40,
                ' gives "SndAero1AOAChart " followed by the GetSoundNr result and then " 10 20 30
                ' 40".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero1AOAChart.Value = 3 Then
                ' A count of 3 appends six cell values, columns 0 to 5 of the first row, two per
                ' statement. Each pair is preceded by one space and its two values are separated
                ' by one space.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(1, 0).Value
                ' Each += reads the slot's current text and stores the longer string back into the
                ' same slot. That is why the pairs keep their column order even though they are
                ' added one statement at a time.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(3, 0).Value
                ' Columns 4 and 5 close the count-3 line. With first-row cells 1, 2, 3, 4, 5 and
                ' 6, the part after the sound number reads " 1 2 3 4 5 6".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero1AOAChart.Value = 4 Then
                ' A count of 4 reads indexes 0 to 7. With only six columns, the first three
                ' statements succeed and the fourth throws. The partly built line is then lost
                ' along with the local array, and the method returns nothing.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(5, 0).Value
                ' The fourth pair uses columns 6 and 7. With cells 10 through 80 in steps of 10, a
                ' count of 4 ends the line with " 10 20 30 40 50 60 70 80".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero1AOAChart.Value = 5 Then
                ' A count of 5 reads ten cells, columns 0 to 9. Within each statement the & chain
                ' is evaluated left to right, so the cell with the lower column index is always
                ' read and written first.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(7, 0).Value
                ' The fifth pair, columns 8 and 9, is the last one read for a count of 5. Columns
                ' 10 and 11 are ignored even if the table has them, so values past the count never
                ' reach the output.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero1AOAChart.Value = 6 Then
                ' A count of 6 appends twelve values after the sound number. This is the longest
                ' chart line this method can produce.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(7, 0).Value
                ' The fifth pair here uses the same columns 8 and 9 as in the count-5 branch. Only
                ' the statement after it reaches columns 10 and 11.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(9, 0).Value
                ' Six pairs is the largest count handled, reading columns 0 through 11. Supporting
                ' a seventh pair would need a new branch here and in each of the other eleven
                ' charts, and the table would need 14 columns.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1AOAChart(10, 0).Value & " " & cntSoundAero.dgvSndAero1AOAChart(11, 0).Value
            End If
            ' Row advances only inside the If. Moving this increment outside would leave an
            ' unwritten slot for each chart with a count of 0. That slot would join as an empty
            ' line, because Nothing concatenates as an empty string.
            Row += 1
        End If
        'SndAero1SpeedChart
        If cntSoundAero.numSndAero1SpeedChart.Value <> 0 Then
            ' The Speed and G chart keys start with a lower-case s, while the sound and AOA keys
            ' start with an upper-case S. The text goes into the file exactly as spelled here.
            creatorString(Row) = "sndAero1SpeedChart " & GetSoundNr(cntSoundAero.lblSndAero1SpeedChartVal.Text)
            ' The Speed chart takes its count, label and cells only from its own controls, not
            ' from the AOA chart above. With the AOA chart enabled, the Speed line lands in the
            ' slot right after it. With the AOA chart off, it takes the slot the AOA line would
            ' have used.
            If cntSoundAero.numSndAero1SpeedChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero1SpeedChart.Value = 1 Then
                ' A cell whose Value is Nothing concatenates as an empty string with &. An empty
                ' cell therefore leaves two spaces next to each other in the line instead of
                ' raising an error.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero1SpeedChart.Value = 2 Then
                ' Count 2 for the Speed chart reads columns 0 to 3 of the first row. With cells
                ' 100, 1, 200 and 2, the line ends " 100 1 200 2".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero1SpeedChart.Value = 3 Then
                ' Three Speed pairs read columns 0 through 5. The values are written exactly as
                ' the cells convert to text; no rounding, sorting or checking is done here.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero1SpeedChart.Value = 4 Then
                ' Four Speed pairs read columns 0 through 7. A blank cell in the middle, say
                ' column 3, yields " 100 1 200  300 3 400 4", with two spaces where the value is
                ' missing.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero1SpeedChart.Value = 5 Then
                ' Five Speed pairs read columns 0 through 9. The count alone decides how many
                ' pairs are written, regardless of how many cells the user actually filled.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero1SpeedChart.Value = 6 Then
                ' Six Speed pairs read columns 0 through 11. As with the AOA chart, this branch
                ' repeats the five statements of the count-5 branch and then adds one more.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(9, 0).Value
                ' The sixth Speed pair comes from columns 10 and 11, the highest column indexes
                ' this method ever reads from any table.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1SpeedChart(10, 0).Value & " " & cntSoundAero.dgvSndAero1SpeedChart(11, 0).Value
            End If
            ' If this increment were skipped, the G chart below would assign its text to the same
            ' slot with =, and the Speed line would be lost.
            Row += 1
        End If
        'SndAero1GChart
        If cntSoundAero.numSndAero1GChart.Value <> 0 Then
            ' When all three sound-1 charts are enabled, the G line sits in slot 6, after AOA in
            ' slot 4 and Speed in slot 5. With only the G chart enabled, it sits in slot 4.
            creatorString(Row) = "sndAero1GChart " & GetSoundNr(cntSoundAero.lblSndAero1GChartVal.Text)
            ' Each ElseIf reads the count's Value again instead of keeping a copy. The branch
            ' chosen therefore depends on what the control reports at each comparison.
            If cntSoundAero.numSndAero1GChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero1GChart.Value = 1 Then
                ' A count of 1 reads only columns 0 and 1. With cells 1 and 3, the line becomes
                ' "sndAero1GChart " followed by the GetSoundNr result and " 1 3".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero1GChart.Value = 2 Then
                ' The count-2 G branch reads columns 0 to 3. Its first statement is identical to
                ' the whole count-1 branch above.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero1GChart.Value = 3 Then
                ' Three G pairs read columns 0 to 5. A table with only four columns throws at the
                ' third statement of this branch.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero1GChart.Value = 4 Then
                ' Four G pairs read columns 0 to 7, eight cells in total, all from the first row.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero1GChart.Value = 5 Then
                ' Five G pairs read columns 0 to 9. A negative count would pass the outer <> 0
                ' test but match no branch, leaving only the key and sound number on the line.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero1GChart.Value = 6 Then
                ' Six G pairs read columns 0 to 11. This is the same column span as the six-pair
                ' branches of the AOA and Speed charts.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(9, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero1GChart(10, 0).Value & " " & cntSoundAero.dgvSndAero1GChart(11, 0).Value
            End If
            ' This is the last increment for sound 1. With all three charts on, Row is 7 here, so
            ' the separator before sound 2 goes into slot 7.
            Row += 1
        End If
        'SndAero2
        creatorString(Row) = "#"
        ' This steps past the lone # written just above, which separates this block from the
        ' previous sound's lines. No such line comes before SndAero1, because the header's closing
        ' dashed line already sets it apart.
        Row += 1
        ' Sound 2 repeats the layout of sound 1: its sound line, then the AOA, Speed and G charts
        ' in that fixed order. Each chart line appears only when its count is nonzero.
        creatorString(Row) = "SndAero2 " & GetSoundNr(cntSoundAero.cboSndAero2.SelectedItem)
        ' Only the exact empty string skips the comment. Any other text, such as "idle", is added
        ' as " #idle", with a space before the # but none after it.
        If cntSoundAero.txtSndAero2.Text <> "" Then
            ' &= appends to the text already in the slot, so the comment always follows the sound
            ' number on the same line and never becomes a line of its own.
            creatorString(Row) &= " #" & cntSoundAero.txtSndAero2.Text
        End If
        ' Row now points past the SndAero2 line. Each chart below overwrites nothing and leaves no
        ' gap when skipped.
        Row += 1
        'SndAero2AOAChart
        If cntSoundAero.numSndAero2AOAChart.Value <> 0 Then
            ' The SndAero2 AOA line comes right after the SndAero2 line. Its slot runs from 6,
            ' when sound 1 has no charts, to 9, when all three sound-1 charts are on.
            creatorString(Row) = "SndAero2AOAChart " & GetSoundNr(cntSoundAero.lblSndAero2AOAChartVal.Text)
            ' The comparisons run in order from 0 up to 6, and only the first matching branch
            ' runs. Reordering them does not change the output, because each count matches exactly
            ' one test.
            If cntSoundAero.numSndAero2AOAChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero2AOAChart.Value = 1 Then
                ' One pair for sound 2's AOA chart comes from columns 0 and 1 of
                ' dgvSndAero2AOAChart. Sound 1's table is not read here, so the two sounds' charts
                ' are independent.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero2AOAChart.Value = 2 Then
                ' Two pairs read columns 0 to 3. With cells 5, 6, 7 and 8, the tail is " 5 6 7 8".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero2AOAChart.Value = 3 Then
                ' Three pairs read columns 0 to 5 of the first row. Rows below the first are never
                ' read, whatever they contain.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero2AOAChart.Value = 4 Then
                ' Four pairs read columns 0 to 7. A count larger than the table supports throws,
                ' but a table with more columns than the count needs is fine.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero2AOAChart.Value = 5 Then
                ' Five pairs read columns 0 to 9, ten values written in column order.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero2AOAChart.Value = 6 Then
                ' Six pairs read columns 0 to 11. The finished line holds the key, the sound
                ' number and twelve values.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(9, 0).Value
                ' The sixth pair comes from columns 10 and 11 of dgvSndAero2AOAChart.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2AOAChart(10, 0).Value & " " & cntSoundAero.dgvSndAero2AOAChart(11, 0).Value
            End If
            ' Advancing here keeps sound 2's Speed line from overwriting the AOA line just
            ' written.
            Row += 1
        End If
        'SndAero2SpeedChart
        If cntSoundAero.numSndAero2SpeedChart.Value <> 0 Then
            ' With every earlier chart enabled, sound 2's Speed line lands in slot 10. With none
            ' of them enabled, it lands in slot 6.
            creatorString(Row) = "sndAero2SpeedChart " & GetSoundNr(cntSoundAero.lblSndAero2SpeedChartVal.Text)
            ' The Speed count for sound 2 is read from numSndAero2SpeedChart on each test. The AOA
            ' count has no effect on this block.
            If cntSoundAero.numSndAero2SpeedChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero2SpeedChart.Value = 1 Then
                ' One pair uses columns 0 and 1. With cells 50 and 4, the line ends " 50 4".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero2SpeedChart.Value = 2 Then
                ' Two pairs use columns 0 to 3, with the first pair built by the same statement as
                ' in the count-1 branch.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero2SpeedChart.Value = 3 Then
                ' Three pairs use columns 0 to 5, giving six values after the sound number.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero2SpeedChart.Value = 4 Then
                ' Four pairs use columns 0 to 7. A cell holding text with spaces is written
                ' unchanged, so such a value adds extra spaces to the line.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero2SpeedChart.Value = 5 Then
                ' Five pairs use columns 0 to 9 of the first row.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero2SpeedChart.Value = 6 Then
                ' Six pairs use columns 0 to 11, the full width this method ever reads.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(9, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2SpeedChart(10, 0).Value & " " & cntSoundAero.dgvSndAero2SpeedChart(11, 0).Value
            End If
            ' After this step, Row points at the slot sound 2's G line will use if its count is
            ' nonzero. Otherwise the separator before sound 3 takes it.
            Row += 1
        End If
        'SndAero2GChart
        If cntSoundAero.numSndAero2GChart.Value <> 0 Then
            ' With every earlier chart enabled, sound 2's G line sits in slot 11, the last line of
            ' the second sound block.
            creatorString(Row) = "sndAero2GChart " & GetSoundNr(cntSoundAero.lblSndAero2GChartVal.Text)
            If cntSoundAero.numSndAero2GChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero2GChart.Value = 1 Then
                ' One G pair for sound 2 reads columns 0 and 1. A count of 1 with empty cells
                ' still writes the line, ending in two spaces.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero2GChart.Value = 2 Then
                ' Two pairs read columns 0 to 3; the pair pattern is the same as in every other
                ' chart.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero2GChart.Value = 3 Then
                ' Three pairs read columns 0 to 5.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero2GChart.Value = 4 Then
                ' Four pairs read columns 0 to 7. With cells 1 through 8, the tail is " 1 2 3 4 5
                ' 6 7 8".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero2GChart.Value = 5 Then
                ' Five pairs read columns 0 to 9.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero2GChart.Value = 6 Then
                ' Six pairs read columns 0 to 11, twelve values after the sound number.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(9, 0).Value
                ' Columns 10 and 11 give the sixth and final pair of sound 2's G chart.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero2GChart(10, 0).Value & " " & cntSoundAero.dgvSndAero2GChart(11, 0).Value
            End If
            ' With all six charts of sounds 1 and 2 enabled, Row is 12 after this step, so the
            ' separator before sound 3 lands in slot 12.
            Row += 1
        End If
        'SndAero3
        creatorString(Row) = "#"
        ' This separator lands anywhere from slot 6, when no earlier chart is enabled, to slot 12,
        ' when all six are. Row then points at the SndAero3 line.
        Row += 1
        ' Sound 3 follows the same layout. Its separator and sound line are written even when none
        ' of its charts follow.
        creatorString(Row) = "SndAero3 " & GetSoundNr(cntSoundAero.cboSndAero3.SelectedItem)
        ' The SndAero3 line sits in slot 7 to 13. Its comment follows the same rule as the other
        ' sounds: any non-empty text is added after " #".
        If cntSoundAero.txtSndAero3.Text <> "" Then
            creatorString(Row) &= " #" & cntSoundAero.txtSndAero3.Text
        End If
        ' Row now points past the SndAero3 line, so a skipped chart below leaves no gap and an
        ' enabled one never overwrites it.
        Row += 1
        'SndAero3AOAChart
        If cntSoundAero.numSndAero3AOAChart.Value <> 0 Then
            ' Sound 3's AOA line, when its count is nonzero, sits in slot 8 at the least and slot
            ' 14 at the most.
            creatorString(Row) = "SndAero3AOAChart " & GetSoundNr(cntSoundAero.lblSndAero3AOAChartVal.Text)
            If cntSoundAero.numSndAero3AOAChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero3AOAChart.Value = 1 Then
                ' One pair reads columns 0 and 1 of dgvSndAero3AOAChart.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero3AOAChart.Value = 2 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero3AOAChart.Value = 3 Then
                ' Three pairs read columns 0 to 5. Every branch reads only the first row, column
                ' by column.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero3AOAChart.Value = 4 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero3AOAChart.Value = 5 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero3AOAChart.Value = 6 Then
                ' Six pairs read columns 0 to 11. A count of 7 would skip every branch, leaving
                ' only the key and sound number.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(9, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3AOAChart(10, 0).Value & " " & cntSoundAero.dgvSndAero3AOAChart(11, 0).Value
            End If
            ' This increment keeps sound 3's AOA line from being replaced by the Speed line below.
            Row += 1
        End If
        'SndAero3SpeedChart
        If cntSoundAero.numSndAero3SpeedChart.Value <> 0 Then
            ' Sound 3's Speed line sits directly after its AOA line, or in the AOA line's slot
            ' when that chart is off.
            creatorString(Row) = "sndAero3SpeedChart " & GetSoundNr(cntSoundAero.lblSndAero3SpeedChartVal.Text)
            If cntSoundAero.numSndAero3SpeedChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero3SpeedChart.Value = 1 Then
                ' One Speed pair for sound 3 reads columns 0 and 1. With cells 80 and 2, the line
                ' ends " 80 2".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero3SpeedChart.Value = 2 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero3SpeedChart.Value = 3 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero3SpeedChart.Value = 4 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero3SpeedChart.Value = 5 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero3SpeedChart.Value = 6 Then
                ' Six Speed pairs read columns 0 through 11 of the first row.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(9, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3SpeedChart(10, 0).Value & " " & cntSoundAero.dgvSndAero3SpeedChart(11, 0).Value
            End If
            ' Advancing here leaves room for sound 3's G line, or for the separator before sound 4
            ' when the G chart is off.
            Row += 1
        End If
        'SndAero3GChart
        If cntSoundAero.numSndAero3GChart.Value <> 0 Then
            ' With everything before it enabled, sound 3's G line takes slot 16, the last slot of
            ' the third block.
            creatorString(Row) = "sndAero3GChart " & GetSoundNr(cntSoundAero.lblSndAero3GChartVal.Text)
            If cntSoundAero.numSndAero3GChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero3GChart.Value = 1 Then
                ' One pair reads columns 0 and 1 of dgvSndAero3GChart.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero3GChart.Value = 2 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero3GChart.Value = 3 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero3GChart.Value = 4 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero3GChart.Value = 5 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero3GChart.Value = 6 Then
                ' Six pairs read columns 0 to 11, giving twelve values.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(9, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero3GChart(10, 0).Value & " " & cntSoundAero.dgvSndAero3GChart(11, 0).Value
            End If
            ' Row here is between 8 and 17, depending on how many of the nine earlier charts are
            ' enabled.
            Row += 1
        End If
        'SndAero4
        creatorString(Row) = "#"
        ' The last separator sits in slot 8 to 17. It sets the fourth sound's lines apart from the
        ' third's in the same way as the earlier separators.
        Row += 1
        ' Sound 4 is the last block. The final Row after its charts is the total line count used
        ' by the resize below.
        creatorString(Row) = "SndAero4 " & GetSoundNr(cntSoundAero.cboSndAero4.SelectedItem)
        ' The SndAero4 line lands in slot 9 to 18. When no chart in the whole section is enabled,
        ' it is the last line of the output.
        If cntSoundAero.txtSndAero4.Text <> "" Then
            creatorString(Row) &= " #" & cntSoundAero.txtSndAero4.Text
        End If
        ' After this step, Row is at least 10. That is the smallest value the resize below can
        ' receive.
        Row += 1
        'SndAero4AOAChart
        If cntSoundAero.numSndAero4AOAChart.Value <> 0 Then
            ' Sound 4's AOA line, when present, sits in slot 10 to 19.
            creatorString(Row) = "SndAero4AOAChart " & GetSoundNr(cntSoundAero.lblSndAero4AOAChartVal.Text)
            If cntSoundAero.numSndAero4AOAChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero4AOAChart.Value = 1 Then
                ' One pair reads columns 0 and 1 of dgvSndAero4AOAChart.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero4AOAChart.Value = 2 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero4AOAChart.Value = 3 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero4AOAChart.Value = 4 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero4AOAChart.Value = 5 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero4AOAChart.Value = 6 Then
                ' Six pairs read columns 0 to 11. The line then holds the key, the sound number
                ' and twelve values.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(8, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(9, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4AOAChart(10, 0).Value & " " & cntSoundAero.dgvSndAero4AOAChart(11, 0).Value
            End If
            ' This step keeps sound 4's AOA line from being overwritten by its Speed line.
            Row += 1
        End If
        'SndAero4SpeedChart
        If cntSoundAero.numSndAero4SpeedChart.Value <> 0 Then
            ' Sound 4's Speed line, when present, sits in slot 10 to 20.
            creatorString(Row) = "sndAero4SpeedChart " & GetSoundNr(cntSoundAero.lblSndAero4SpeedChartVal.Text)
            If cntSoundAero.numSndAero4SpeedChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero4SpeedChart.Value = 1 Then
                ' One Speed pair reads columns 0 and 1. With cells 30 and 1, the line ends " 30
                ' 1".
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero4SpeedChart.Value = 2 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero4SpeedChart.Value = 3 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero4SpeedChart.Value = 4 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero4SpeedChart.Value = 5 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero4SpeedChart.Value = 6 Then
                ' Six Speed pairs read columns 0 to 11 of the first row.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(8, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(9, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4SpeedChart(10, 0).Value & " " & cntSoundAero.dgvSndAero4SpeedChart(11, 0).Value
            End If
            ' Row here is between 10 and 21, depending on how many of the eleven earlier charts
            ' are enabled.
            Row += 1
        End If
        'SndAero4GChart
        If cntSoundAero.numSndAero4GChart.Value <> 0 Then
            ' Sound 4's G line is the last line this method can write. It sits in slot 21 at most,
            ' which is why Row can reach 22 but never more.
            creatorString(Row) = "sndAero4GChart " & GetSoundNr(cntSoundAero.lblSndAero4GChartVal.Text)
            If cntSoundAero.numSndAero4GChart.Value = 0 Then
                'nop
            ElseIf cntSoundAero.numSndAero4GChart.Value = 1 Then
                ' One G pair reads columns 0 and 1 of dgvSndAero4GChart.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(1, 0).Value
            ElseIf cntSoundAero.numSndAero4GChart.Value = 2 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(3, 0).Value
            ElseIf cntSoundAero.numSndAero4GChart.Value = 3 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(5, 0).Value
            ElseIf cntSoundAero.numSndAero4GChart.Value = 4 Then
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(7, 0).Value
            ElseIf cntSoundAero.numSndAero4GChart.Value = 5 Then
                ' Five pairs read columns 0 to 9. A table with eight columns throws at the fifth
                ' statement of this branch.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(9, 0).Value
            ElseIf cntSoundAero.numSndAero4GChart.Value = 6 Then
                ' Six pairs read columns 0 to 11, the widest row this method handles.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(0, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(1, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(2, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(3, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(4, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(5, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(6, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(7, 0).Value
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(8, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(9, 0).Value
                ' The final pair, columns 10 and 11, completes the longest possible last line.
                creatorString(Row) += " " & cntSoundAero.dgvSndAero4GChart(10, 0).Value & " " & cntSoundAero.dgvSndAero4GChart(11, 0).Value
            End If
            ' After this increment, Row equals the number of filled slots, 0 through Row - 1,
            ' which is exactly what the resize keeps.
            Row += 1
        End If
        ' Resizing to exactly Row elements drops every slot that was never written, so the join
        ' below only sees real lines. Row is at least 10 here, because the header, separators and
        ' four sound lines are always written. It is at most 22, when all twelve charts have a
        ' nonzero count.
        Array.Resize(creatorString, Row)
        ' The bound Row - 1 matches the resized length, so each kept line is visited once, in the
        ' order it was written.
        For i = 0 To Row - 1
            ' Every line, including the last, gets vbNewLine. The returned text therefore always
            ' ends with a line break and holds no empty lines from unused slots.
            Result = Result & creatorString(i) & vbNewLine
        Next
        ' The result holds between 10 and 22 lines, each ending with vbNewLine.
        Return Result
    End Function
End Class
