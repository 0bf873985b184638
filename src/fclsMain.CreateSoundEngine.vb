' Builds a text block from the sound settings in the cntSoundEngExt and cntSoundEngInt panels and
' returns it as one string, each line ended by CRLF. Lines are staged in BlockLines, where j
' always points at the line being written: each new line first advances j and then fills that
' slot, and chart values are appended to the slot j already points at. The Ext panel yields
' sndAbExt, sndExt, sndExt2 and sndExt3, and the Int panel yields sndInt, sndInt2, sndInt3,
' sndAbInt and sndAbInt2. Each of these gets a main line with an optional note, then an optional
' chart line and an optional pitch-chart line, with "#" lines between them. The staged lines are
' then trimmed and joined into the result.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only the current state of the panels' controls and changes none of them, so it can be
    ''' called again to rebuild the text at any time.
    ''' </summary>
    Private Function CreateSoundEngine() As String
        Dim t As Integer
        Dim u As Integer

        Dim Result As String = "" 'text of all lines
        ' Holds 101 slots, well above need: with every chart and pitch chart present the last
        ' index reached is 40, and with none present it is 22.
        Dim BlockLines(100) As String 'block of lines
        Dim j As Integer = 0 'counter for line within the block

        'sounds

        BlockLines(j) = "#-----------------------------------------------------"
        j += 1
        BlockLines(j) = "# Sounds Engine Ext"
        j += 1
        BlockLines(j) = "#-----------------------------------------------------"
        j += 1
        ' The main line for an entry is its keyword plus the number GetSoundNr gives for the combo
        ' box's selected item; the chart lines below pass a label's text to GetSoundNr instead.
        BlockLines(j) = "sndAbExt " & GetSoundNr(Me.cntSoundEngExt.cboSndAbExt.SelectedItem)
        ' A non-empty note is appended to the same line after " #", so the note stays on the
        ' entry's line instead of taking a line of its own.
        If Me.cntSoundEngExt.txtSndAbExt.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngExt.txtSndAbExt.Text
        End If
        ' A chart count of zero leaves out the chart line entirely, and j is not advanced, so no
        ' blank slot is left behind.
        If Me.cntSoundEngExt.numSndAbExtChart.Value = 0 Then
        Else
            j += 1
            ' The chart line is started here and then extended in place by the loop below; j is
            ' not advanced inside the loop.
            BlockLines(j) = "sndAbExtChart " & GetSoundNr(Me.cntSoundEngExt.lblSndAbExtChartVal.Text)

            ' The numeric control's value sets how many value pairs are read, for t from 0 to
            ' count-1; a count of 3 reads pairs (0,1), (2,3) and (4,5).
            For t = 0 To Me.cntSoundEngExt.numSndAbExtChart.Value - 1
                ' Each pair takes two adjacent columns, so u = 2t is the first column and u+1 the
                ' second; t = 2 gives columns 4 and 5.
                u = t * 2
                ' Only row 0 of the grid is read, and each cell is added with a leading space. A
                ' cell holding Nothing becomes an empty string under &, which leaves a double
                ' space.
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndAbExtChart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndAbExtChart.Item((u + 1), 0).Value
            Next
        End If

        ' The pitch chart follows the same pattern as the chart above, using its own count, label
        ' and grid, and it is written on its own line.
        If Me.cntSoundEngExt.numSndAbExtPitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndAbExtPitchChart " & GetSoundNr(Me.cntSoundEngExt.lblSndAbExtPitchChartVal.Text)
            For t = 0 To Me.cntSoundEngExt.numSndAbExtPitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndAbExtPitchChart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndAbExtPitchChart.Item((u + 1), 0).Value
            Next
        End If
        ' A lone "#" line separates one entry's lines from the next entry.
        j += 1
        BlockLines(j) = "#"
        j += 1
        ' The same main-line, chart and pitch-chart sequence repeats for sndExt, then sndExt2 and
        ' sndExt3, each reading its own controls.
        BlockLines(j) = "sndExt " & GetSoundNr(Me.cntSoundEngExt.cboSndExt.SelectedItem)
        If Me.cntSoundEngExt.txtSndExt.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngExt.txtSndExt.Text
        End If
        If Me.cntSoundEngExt.numSndExtChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "SndExtChart " & GetSoundNr(Me.cntSoundEngExt.lblSndExtChartVal.Text)
            For t = 0 To Me.cntSoundEngExt.numSndExtChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndExtChart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndExtChart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngExt.numSndExtPitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndExtPitchChart " & GetSoundNr(Me.cntSoundEngExt.lblSndExtPitchChartVal.Text)
            For t = 0 To Me.cntSoundEngExt.numSndExtPitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndExtPitchChart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndExtPitchChart.Item((u + 1), 0).Value
            Next
        End If
        j += 1
        BlockLines(j) = "#"
        j += 1
        BlockLines(j) = "sndExt2 " & GetSoundNr(Me.cntSoundEngExt.cboSndExt2.SelectedItem)
        If Me.cntSoundEngExt.txtSndExt2.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngExt.txtSndExt2.Text
        End If
        If Me.cntSoundEngExt.numSndExt2Chart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "SndExt2Chart " & GetSoundNr(Me.cntSoundEngExt.lblSndExt2ChartVal.Text)
            For t = 0 To Me.cntSoundEngExt.numSndExt2Chart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndExt2Chart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndExt2Chart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngExt.numSndExt2PitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndExt2PitchChart " & GetSoundNr(Me.cntSoundEngExt.lblSndExt2PitchChartVal.Text)
            For t = 0 To Me.cntSoundEngExt.numSndExt2PitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndExt2PitchChart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndExt2PitchChart.Item((u + 1), 0).Value
            Next
        End If
        j += 1
        BlockLines(j) = "#"
        j += 1
        BlockLines(j) = "sndExt3 " & GetSoundNr(Me.cntSoundEngExt.cboSndExt3.SelectedItem)
        If Me.cntSoundEngExt.txtSndExt3.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngExt.txtSndExt3.Text
        End If
        If Me.cntSoundEngExt.numSndExt3Chart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "SndExt3Chart " & GetSoundNr(Me.cntSoundEngExt.lblSndExt3ChartVal.Text)
            For t = 0 To Me.cntSoundEngExt.numSndExt3Chart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndExt3Chart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndExt3Chart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngExt.numSndExt3PitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndExt3PitchChart " & GetSoundNr(Me.cntSoundEngExt.lblSndExt3PitchChartVal.Text)
            For t = 0 To Me.cntSoundEngExt.numSndExt3PitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngExt.dgvSndExt3PitchChart.Item(u, 0).Value & " " & Me.cntSoundEngExt.dgvSndExt3PitchChart.Item((u + 1), 0).Value
            Next
        End If

        ' A three-line "#" header starts the Int panel's section, written the same way as the Ext
        ' header at the top.
        j += 1
        BlockLines(j) = "#-----------------------------------------------------"
        j += 1
        BlockLines(j) = "# Sounds Engine Int"
        j += 1
        BlockLines(j) = "#-----------------------------------------------------"
        j += 1
        ' The Int entries come in the order sndInt, sndInt2, sndInt3, sndAbInt and sndAbInt2, each
        ' built like the Ext entries.
        BlockLines(j) = "sndInt " & GetSoundNr(Me.cntSoundEngInt.cboSndInt.SelectedItem)
        If Me.cntSoundEngInt.txtSndInt.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngInt.txtSndInt.Text
        End If
        If Me.cntSoundEngInt.numSndIntChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndIntChart " & GetSoundNr(Me.cntSoundEngInt.lblSndIntChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndIntChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndIntChart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndIntChart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngInt.numSndIntPitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndIntPitchChart " & GetSoundNr(Me.cntSoundEngInt.lblSndIntPitchChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndIntPitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndIntPitchChart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndIntPitchChart.Item((u + 1), 0).Value
            Next
        End If
        ' Each separator is written only after both optional chart lines of the entry before it,
        ' so an entry's lines always stay together.
        j += 1
        BlockLines(j) = "#"
        j += 1
        BlockLines(j) = "sndInt2 " & GetSoundNr(Me.cntSoundEngInt.cboSndInt2.SelectedItem)
        If Me.cntSoundEngInt.txtSndInt2.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngInt.txtSndInt2.Text
        End If
        If Me.cntSoundEngInt.numSndInt2Chart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndInt2Chart " & GetSoundNr(Me.cntSoundEngInt.lblSndInt2ChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndInt2Chart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndInt2Chart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndInt2Chart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngInt.numSndInt2PitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndInt2PitchChart " & GetSoundNr(Me.cntSoundEngInt.lblSndInt2PitchChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndInt2PitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndInt2PitchChart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndInt2PitchChart.Item((u + 1), 0).Value
            Next
        End If
        j += 1
        BlockLines(j) = "#"
        j += 1
        BlockLines(j) = "sndInt3 " & GetSoundNr(Me.cntSoundEngInt.cboSndInt3.SelectedItem)
        If Me.cntSoundEngInt.txtSndInt3.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngInt.txtSndInt3.Text
        End If
        If Me.cntSoundEngInt.numSndInt3Chart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndInt3Chart " & GetSoundNr(Me.cntSoundEngInt.lblSndInt3ChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndInt3Chart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndInt3Chart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndInt3Chart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngInt.numSndInt3PitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndInt3PitchChart " & GetSoundNr(Me.cntSoundEngInt.lblSndInt3PitchChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndInt3PitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndInt3PitchChart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndInt3PitchChart.Item((u + 1), 0).Value
            Next
        End If
        j += 1
        BlockLines(j) = "#"
        j += 1
        ' The sndAbInt entries are read from cntSoundEngInt, the same panel as the sndInt entries
        ' above.
        BlockLines(j) = "sndAbInt " & GetSoundNr(Me.cntSoundEngInt.cboSndAbInt.SelectedItem)
        If Me.cntSoundEngInt.txtSndAbInt.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngInt.txtSndAbInt.Text
        End If
        If Me.cntSoundEngInt.numSndAbIntChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndAbIntChart " & GetSoundNr(Me.cntSoundEngInt.lblSndAbIntChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndAbIntChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndAbIntChart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndAbIntChart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngInt.numSndAbIntPitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndAbIntPitchChart " & GetSoundNr(Me.cntSoundEngInt.lblSndAbIntPitchChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndAbIntPitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndAbIntPitchChart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndAbIntPitchChart.Item((u + 1), 0).Value
            Next
        End If
        j += 1
        BlockLines(j) = "#"
        j += 1
        BlockLines(j) = "sndAbInt2 " & GetSoundNr(Me.cntSoundEngInt.cboSndAbInt2.SelectedItem)
        If Me.cntSoundEngInt.txtSndAbInt2.Text <> "" Then
            BlockLines(j) += " #" & Me.cntSoundEngInt.txtSndAbInt2.Text
        End If
        If Me.cntSoundEngInt.numSndAbInt2Chart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndAbInt2Chart " & GetSoundNr(Me.cntSoundEngInt.lblSndAbInt2ChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndAbInt2Chart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndAbInt2Chart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndAbInt2Chart.Item((u + 1), 0).Value
            Next
        End If
        If Me.cntSoundEngInt.numSndAbInt2PitchChart.Value = 0 Then
        Else
            j += 1
            BlockLines(j) = "sndAbInt2PitchChart " & GetSoundNr(Me.cntSoundEngInt.lblSndAbInt2PitchChartVal.Text)
            For t = 0 To Me.cntSoundEngInt.numSndAbInt2PitchChart.Value - 1
                u = t * 2
                BlockLines(j) += " " & Me.cntSoundEngInt.dgvSndAbInt2PitchChart.Item(u, 0).Value & " " & Me.cntSoundEngInt.dgvSndAbInt2PitchChart.Item((u + 1), 0).Value
            Next
        End If
        j += 1
        ' j now indexes this last "#" line.
        BlockLines(j) = "#"

        ' Resizing to j elements keeps only indices 0 through j-1, which is exactly the range the
        ' loop below walks.
        System.Array.Resize(BlockLines, j)
        ' Each kept line is joined with vbCrLf, so the returned text also ends with a line break.
        For k = 0 To j - 1
            Result &= BlockLines(k) & vbCrLf
        Next

        ' Assigning to the function name sets the return value, as Return would.
        CreateSoundEngine = Result

    End Function
End Class
