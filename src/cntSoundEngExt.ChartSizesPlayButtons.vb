' Keeps the extended-sound chart grids in step with how many points their spinners ask for, and
' starts or stops looping playback of a chosen sound file through BASS. Each chart handler copies
' its spinner value into a label and then seeds or clears columns of row 0, two columns per point,
' up to six points. The two play buttons share one stream handle. A press while that channel is
' not stopped calls StopSound. Otherwise the button opens a file, plays it in a loop and gives it
' a starting volume and pitch. Volume and pitch come from GetVolume and GetPitch at the current
' trbRpm position, unless the matching chart has zero points, in which case each falls back to a
' factor of 1.
Imports System.IO
Imports Un4seen.Bass

Partial Public Class cntSoundEngExt
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Set to 1 or 2 by the play buttons before anything else, so it records which button was
    ''' pressed last, even when that press only stopped playback or found no file.
    ''' </summary>
    Dim SoundToPlay As Integer
    ''' <summary>
    ''' Volume chart point count read when playback starts; zero means the sound plays at full
    ''' volume instead of a value from GetVolume.
    ''' </summary>
    Dim numVol As Integer
    ''' <summary>
    ''' Pitch chart point count read when playback starts; zero means the pitch factor stays at 1
    ''' instead of a value from GetPitch.
    ''' </summary>
    Dim numPitch As Integer
    ''' <summary>
    ''' BASS handle of the sound last started from this control; both play buttons read and
    ''' overwrite this one field, so only one channel is tracked at a time.
    ''' </summary>
    Public stream As Integer
    ''' <summary>
    ''' Sample rate the channel reports right after creation, read before SetFreq is called, so it
    ''' holds the rate the stream was opened with.
    ''' </summary>
    Public OrigFreq As Single

    ''' <summary>
    ''' Each chart point owns two columns of row 0, so a count of n uses columns 0 through 2n-1.
    ''' Only the newest pair (columns 2n-2 and 2n-1) is seeded with 0 when empty, and every column
    ''' above it is blanked; lower pairs keep whatever they hold. Example: a value of 4 seeds
    ''' columns 6 and 7 if empty and clears 8 to 11, leaving 0 to 5 untouched. A value outside 0 to
    ''' 6 matches no case, so only the label changes.
    ''' </summary>
    Private Sub numSndExt2Chart_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numSndExt2Chart.ValueChanged
        lblSndExt2ChartVal.Text = numSndExt2Chart.Value
        Select Case numSndExt2Chart.Value
            ' Zero points: all twelve columns are blanked, so the chart holds no values.
            Case 0
                dgvSndExt2Chart.Item(0, 0).Value = ""
                dgvSndExt2Chart.Item(1, 0).Value = ""
                dgvSndExt2Chart.Item(2, 0).Value = ""
                dgvSndExt2Chart.Item(3, 0).Value = ""
                dgvSndExt2Chart.Item(4, 0).Value = ""
                dgvSndExt2Chart.Item(5, 0).Value = ""
                dgvSndExt2Chart.Item(6, 0).Value = ""
                dgvSndExt2Chart.Item(7, 0).Value = ""
                dgvSndExt2Chart.Item(8, 0).Value = ""
                dgvSndExt2Chart.Item(9, 0).Value = ""
                dgvSndExt2Chart.Item(10, 0).Value = ""
                dgvSndExt2Chart.Item(11, 0).Value = ""
            Case 1
                ' A cell is filled only when it compares equal to Nothing, so a value already
                ' entered for this point is kept rather than reset to 0.
                If dgvSndExt2Chart.Item(0, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(0, 0).Value = 0
                End If
                If dgvSndExt2Chart.Item(1, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(1, 0).Value = 0
                End If
                ' Columns beyond the first pair are blanked, so values left over from a larger
                ' count do not stay in the grid.
                dgvSndExt2Chart.Item(2, 0).Value = ""
                dgvSndExt2Chart.Item(3, 0).Value = ""
                dgvSndExt2Chart.Item(4, 0).Value = ""
                dgvSndExt2Chart.Item(5, 0).Value = ""
                dgvSndExt2Chart.Item(6, 0).Value = ""
                dgvSndExt2Chart.Item(7, 0).Value = ""
                dgvSndExt2Chart.Item(8, 0).Value = ""
                dgvSndExt2Chart.Item(9, 0).Value = ""
                dgvSndExt2Chart.Item(10, 0).Value = ""
                dgvSndExt2Chart.Item(11, 0).Value = ""
            Case 2
                If dgvSndExt2Chart.Item(2, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(2, 0).Value = 0
                End If
                If dgvSndExt2Chart.Item(3, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(3, 0).Value = 0
                End If
                dgvSndExt2Chart.Item(4, 0).Value = ""
                dgvSndExt2Chart.Item(5, 0).Value = ""
                dgvSndExt2Chart.Item(6, 0).Value = ""
                dgvSndExt2Chart.Item(7, 0).Value = ""
                dgvSndExt2Chart.Item(8, 0).Value = ""
                dgvSndExt2Chart.Item(9, 0).Value = ""
                dgvSndExt2Chart.Item(10, 0).Value = ""
                dgvSndExt2Chart.Item(11, 0).Value = ""
            Case 3
                If dgvSndExt2Chart.Item(4, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(4, 0).Value = 0
                End If
                If dgvSndExt2Chart.Item(5, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(5, 0).Value = 0
                End If
                dgvSndExt2Chart.Item(6, 0).Value = ""
                dgvSndExt2Chart.Item(7, 0).Value = ""
                dgvSndExt2Chart.Item(8, 0).Value = ""
                dgvSndExt2Chart.Item(9, 0).Value = ""
                dgvSndExt2Chart.Item(10, 0).Value = ""
                dgvSndExt2Chart.Item(11, 0).Value = ""
            Case 4
                If dgvSndExt2Chart.Item(6, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(6, 0).Value = 0
                End If
                If dgvSndExt2Chart.Item(7, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(7, 0).Value = 0
                End If
                dgvSndExt2Chart.Item(8, 0).Value = ""
                dgvSndExt2Chart.Item(9, 0).Value = ""
                dgvSndExt2Chart.Item(10, 0).Value = ""
                dgvSndExt2Chart.Item(11, 0).Value = ""
            Case 5
                If dgvSndExt2Chart.Item(8, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(8, 0).Value = 0
                End If
                If dgvSndExt2Chart.Item(9, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(9, 0).Value = 0
                End If
                dgvSndExt2Chart.Item(10, 0).Value = ""
                dgvSndExt2Chart.Item(11, 0).Value = ""
            ' Six points use all twelve columns, so this case clears nothing and only seeds the
            ' last pair.
            Case 6
                If dgvSndExt2Chart.Item(10, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(10, 0).Value = 0
                End If
                If dgvSndExt2Chart.Item(11, 0).Value = Nothing Then
                    dgvSndExt2Chart.Item(11, 0).Value = 0
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Same scheme as the volume chart handler above, applied to the pitch chart grid: two columns
    ''' per point, the newest pair seeded with 0 if empty, higher columns blanked, and values
    ''' outside 0 to 6 ignored apart from the label update.
    ''' </summary>
    Private Sub numSndExt2PitchChart_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numSndExt2PitchChart.ValueChanged
        lblSndExt2PitchChartVal.Text = numSndExt2PitchChart.Value
        Select Case numSndExt2PitchChart.Value
            ' Zero points: every pitch column is blanked.
            Case 0
                dgvSndExt2PitchChart.Item(0, 0).Value = ""
                dgvSndExt2PitchChart.Item(1, 0).Value = ""
                dgvSndExt2PitchChart.Item(2, 0).Value = ""
                dgvSndExt2PitchChart.Item(3, 0).Value = ""
                dgvSndExt2PitchChart.Item(4, 0).Value = ""
                dgvSndExt2PitchChart.Item(5, 0).Value = ""
                dgvSndExt2PitchChart.Item(6, 0).Value = ""
                dgvSndExt2PitchChart.Item(7, 0).Value = ""
                dgvSndExt2PitchChart.Item(8, 0).Value = ""
                dgvSndExt2PitchChart.Item(9, 0).Value = ""
                dgvSndExt2PitchChart.Item(10, 0).Value = ""
                dgvSndExt2PitchChart.Item(11, 0).Value = ""
            Case 1
                ' Existing entries for the first point survive; only empty cells get 0.
                If dgvSndExt2PitchChart.Item(0, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(0, 0).Value = 0
                End If
                If dgvSndExt2PitchChart.Item(1, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(1, 0).Value = 0
                End If
                dgvSndExt2PitchChart.Item(2, 0).Value = ""
                dgvSndExt2PitchChart.Item(3, 0).Value = ""
                dgvSndExt2PitchChart.Item(4, 0).Value = ""
                dgvSndExt2PitchChart.Item(5, 0).Value = ""
                dgvSndExt2PitchChart.Item(6, 0).Value = ""
                dgvSndExt2PitchChart.Item(7, 0).Value = ""
                dgvSndExt2PitchChart.Item(8, 0).Value = ""
                dgvSndExt2PitchChart.Item(9, 0).Value = ""
                dgvSndExt2PitchChart.Item(10, 0).Value = ""
                dgvSndExt2PitchChart.Item(11, 0).Value = ""
            Case 2
                If dgvSndExt2PitchChart.Item(2, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(2, 0).Value = 0
                End If
                If dgvSndExt2PitchChart.Item(3, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(3, 0).Value = 0
                End If
                dgvSndExt2PitchChart.Item(4, 0).Value = ""
                dgvSndExt2PitchChart.Item(5, 0).Value = ""
                dgvSndExt2PitchChart.Item(6, 0).Value = ""
                dgvSndExt2PitchChart.Item(7, 0).Value = ""
                dgvSndExt2PitchChart.Item(8, 0).Value = ""
                dgvSndExt2PitchChart.Item(9, 0).Value = ""
                dgvSndExt2PitchChart.Item(10, 0).Value = ""
                dgvSndExt2PitchChart.Item(11, 0).Value = ""
            Case 3
                If dgvSndExt2PitchChart.Item(4, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(4, 0).Value = 0
                End If
                If dgvSndExt2PitchChart.Item(5, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(5, 0).Value = 0
                End If
                dgvSndExt2PitchChart.Item(6, 0).Value = ""
                dgvSndExt2PitchChart.Item(7, 0).Value = ""
                dgvSndExt2PitchChart.Item(8, 0).Value = ""
                dgvSndExt2PitchChart.Item(9, 0).Value = ""
                dgvSndExt2PitchChart.Item(10, 0).Value = ""
                dgvSndExt2PitchChart.Item(11, 0).Value = ""
            Case 4
                If dgvSndExt2PitchChart.Item(6, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(6, 0).Value = 0
                End If
                If dgvSndExt2PitchChart.Item(7, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(7, 0).Value = 0
                End If
                dgvSndExt2PitchChart.Item(8, 0).Value = ""
                dgvSndExt2PitchChart.Item(9, 0).Value = ""
                dgvSndExt2PitchChart.Item(10, 0).Value = ""
                dgvSndExt2PitchChart.Item(11, 0).Value = ""
            Case 5
                If dgvSndExt2PitchChart.Item(8, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(8, 0).Value = 0
                End If
                If dgvSndExt2PitchChart.Item(9, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(9, 0).Value = 0
                End If
                dgvSndExt2PitchChart.Item(10, 0).Value = ""
                dgvSndExt2PitchChart.Item(11, 0).Value = ""
            ' Last possible pair; nothing lies above columns 10 and 11 to clear.
            Case 6
                If dgvSndExt2PitchChart.Item(10, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(10, 0).Value = 0
                End If
                If dgvSndExt2PitchChart.Item(11, 0).Value = Nothing Then
                    dgvSndExt2PitchChart.Item(11, 0).Value = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same two-columns-per-point scheme as the handlers above, for the third sound's volume chart
    ''' grid; unmatched values only update the label.
    ''' </summary>
    Private Sub numSndExt3Chart_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numSndExt3Chart.ValueChanged
        lblSndExt3ChartVal.Text = numSndExt3Chart.Value
        Select Case numSndExt3Chart.Value
            ' Zero points blanks the whole row.
            Case 0
                dgvSndExt3Chart.Item(0, 0).Value = ""
                dgvSndExt3Chart.Item(1, 0).Value = ""
                dgvSndExt3Chart.Item(2, 0).Value = ""
                dgvSndExt3Chart.Item(3, 0).Value = ""
                dgvSndExt3Chart.Item(4, 0).Value = ""
                dgvSndExt3Chart.Item(5, 0).Value = ""
                dgvSndExt3Chart.Item(6, 0).Value = ""
                dgvSndExt3Chart.Item(7, 0).Value = ""
                dgvSndExt3Chart.Item(8, 0).Value = ""
                dgvSndExt3Chart.Item(9, 0).Value = ""
                dgvSndExt3Chart.Item(10, 0).Value = ""
                dgvSndExt3Chart.Item(11, 0).Value = ""
            Case 1
                If dgvSndExt3Chart.Item(0, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(0, 0).Value = 0
                End If
                If dgvSndExt3Chart.Item(1, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(1, 0).Value = 0
                End If
                dgvSndExt3Chart.Item(2, 0).Value = ""
                dgvSndExt3Chart.Item(3, 0).Value = ""
                dgvSndExt3Chart.Item(4, 0).Value = ""
                dgvSndExt3Chart.Item(5, 0).Value = ""
                dgvSndExt3Chart.Item(6, 0).Value = ""
                dgvSndExt3Chart.Item(7, 0).Value = ""
                dgvSndExt3Chart.Item(8, 0).Value = ""
                dgvSndExt3Chart.Item(9, 0).Value = ""
                dgvSndExt3Chart.Item(10, 0).Value = ""
                dgvSndExt3Chart.Item(11, 0).Value = ""
            Case 2
                If dgvSndExt3Chart.Item(2, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(2, 0).Value = 0
                End If
                If dgvSndExt3Chart.Item(3, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(3, 0).Value = 0
                End If
                dgvSndExt3Chart.Item(4, 0).Value = ""
                dgvSndExt3Chart.Item(5, 0).Value = ""
                dgvSndExt3Chart.Item(6, 0).Value = ""
                dgvSndExt3Chart.Item(7, 0).Value = ""
                dgvSndExt3Chart.Item(8, 0).Value = ""
                dgvSndExt3Chart.Item(9, 0).Value = ""
                dgvSndExt3Chart.Item(10, 0).Value = ""
                dgvSndExt3Chart.Item(11, 0).Value = ""
            Case 3
                If dgvSndExt3Chart.Item(4, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(4, 0).Value = 0
                End If
                If dgvSndExt3Chart.Item(5, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(5, 0).Value = 0
                End If
                dgvSndExt3Chart.Item(6, 0).Value = ""
                dgvSndExt3Chart.Item(7, 0).Value = ""
                dgvSndExt3Chart.Item(8, 0).Value = ""
                dgvSndExt3Chart.Item(9, 0).Value = ""
                dgvSndExt3Chart.Item(10, 0).Value = ""
                dgvSndExt3Chart.Item(11, 0).Value = ""
            Case 4
                If dgvSndExt3Chart.Item(6, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(6, 0).Value = 0
                End If
                If dgvSndExt3Chart.Item(7, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(7, 0).Value = 0
                End If
                dgvSndExt3Chart.Item(8, 0).Value = ""
                dgvSndExt3Chart.Item(9, 0).Value = ""
                dgvSndExt3Chart.Item(10, 0).Value = ""
                dgvSndExt3Chart.Item(11, 0).Value = ""
            Case 5
                If dgvSndExt3Chart.Item(8, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(8, 0).Value = 0
                End If
                If dgvSndExt3Chart.Item(9, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(9, 0).Value = 0
                End If
                dgvSndExt3Chart.Item(10, 0).Value = ""
                dgvSndExt3Chart.Item(11, 0).Value = ""
            ' Six points fill all twelve columns, so only the final pair is seeded.
            Case 6
                If dgvSndExt3Chart.Item(10, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(10, 0).Value = 0
                End If
                If dgvSndExt3Chart.Item(11, 0).Value = Nothing Then
                    dgvSndExt3Chart.Item(11, 0).Value = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same two-columns-per-point scheme, for the third sound's pitch chart grid; a count of n
    ''' seeds columns 2n-2 and 2n-1 if empty and blanks everything above.
    ''' </summary>
    Private Sub numSndExt3PitchChart_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numSndExt3PitchChart.ValueChanged
        lblSndExt3PitchChartVal.Text = numSndExt3PitchChart.Value
        Select Case numSndExt3PitchChart.Value
            ' Zero points blanks the whole row.
            Case 0
                dgvSndExt3PitchChart.Item(0, 0).Value = ""
                dgvSndExt3PitchChart.Item(1, 0).Value = ""
                dgvSndExt3PitchChart.Item(2, 0).Value = ""
                dgvSndExt3PitchChart.Item(3, 0).Value = ""
                dgvSndExt3PitchChart.Item(4, 0).Value = ""
                dgvSndExt3PitchChart.Item(5, 0).Value = ""
                dgvSndExt3PitchChart.Item(6, 0).Value = ""
                dgvSndExt3PitchChart.Item(7, 0).Value = ""
                dgvSndExt3PitchChart.Item(8, 0).Value = ""
                dgvSndExt3PitchChart.Item(9, 0).Value = ""
                dgvSndExt3PitchChart.Item(10, 0).Value = ""
                dgvSndExt3PitchChart.Item(11, 0).Value = ""
            Case 1
                If dgvSndExt3PitchChart.Item(0, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(0, 0).Value = 0
                End If
                If dgvSndExt3PitchChart.Item(1, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(1, 0).Value = 0
                End If
                dgvSndExt3PitchChart.Item(2, 0).Value = ""
                dgvSndExt3PitchChart.Item(3, 0).Value = ""
                dgvSndExt3PitchChart.Item(4, 0).Value = ""
                dgvSndExt3PitchChart.Item(5, 0).Value = ""
                dgvSndExt3PitchChart.Item(6, 0).Value = ""
                dgvSndExt3PitchChart.Item(7, 0).Value = ""
                dgvSndExt3PitchChart.Item(8, 0).Value = ""
                dgvSndExt3PitchChart.Item(9, 0).Value = ""
                dgvSndExt3PitchChart.Item(10, 0).Value = ""
                dgvSndExt3PitchChart.Item(11, 0).Value = ""
            Case 2
                If dgvSndExt3PitchChart.Item(2, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(2, 0).Value = 0
                End If
                If dgvSndExt3PitchChart.Item(3, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(3, 0).Value = 0
                End If
                dgvSndExt3PitchChart.Item(4, 0).Value = ""
                dgvSndExt3PitchChart.Item(5, 0).Value = ""
                dgvSndExt3PitchChart.Item(6, 0).Value = ""
                dgvSndExt3PitchChart.Item(7, 0).Value = ""
                dgvSndExt3PitchChart.Item(8, 0).Value = ""
                dgvSndExt3PitchChart.Item(9, 0).Value = ""
                dgvSndExt3PitchChart.Item(10, 0).Value = ""
                dgvSndExt3PitchChart.Item(11, 0).Value = ""
            Case 3
                If dgvSndExt3PitchChart.Item(4, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(4, 0).Value = 0
                End If
                If dgvSndExt3PitchChart.Item(5, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(5, 0).Value = 0
                End If
                dgvSndExt3PitchChart.Item(6, 0).Value = ""
                dgvSndExt3PitchChart.Item(7, 0).Value = ""
                dgvSndExt3PitchChart.Item(8, 0).Value = ""
                dgvSndExt3PitchChart.Item(9, 0).Value = ""
                dgvSndExt3PitchChart.Item(10, 0).Value = ""
                dgvSndExt3PitchChart.Item(11, 0).Value = ""
            Case 4
                If dgvSndExt3PitchChart.Item(6, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(6, 0).Value = 0
                End If
                If dgvSndExt3PitchChart.Item(7, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(7, 0).Value = 0
                End If
                dgvSndExt3PitchChart.Item(8, 0).Value = ""
                dgvSndExt3PitchChart.Item(9, 0).Value = ""
                dgvSndExt3PitchChart.Item(10, 0).Value = ""
                dgvSndExt3PitchChart.Item(11, 0).Value = ""
            Case 5
                If dgvSndExt3PitchChart.Item(8, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(8, 0).Value = 0
                End If
                If dgvSndExt3PitchChart.Item(9, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(9, 0).Value = 0
                End If
                dgvSndExt3PitchChart.Item(10, 0).Value = ""
                dgvSndExt3PitchChart.Item(11, 0).Value = ""
            ' Six points fill all twelve columns, so nothing is cleared.
            Case 6
                If dgvSndExt3PitchChart.Item(10, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(10, 0).Value = 0
                End If
                If dgvSndExt3PitchChart.Item(11, 0).Value = Nothing Then
                    dgvSndExt3PitchChart.Item(11, 0).Value = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Works as a play/stop toggle for the file chosen in cboSndExt. Its volume and pitch follow
    ''' GetVolume and GetPitch of the trbRpm position only when numSndExtChart and
    ''' numSndExtPitchChart are non-zero.
    ''' </summary>
    Private Sub btnSndExt_Click(sender As System.Object, e As System.EventArgs) Handles btnSndExt.Click
        ' Recorded before the state check, so a press that only stops playback still marks this
        ' button as the last one pressed.
        SoundToPlay = 1
        Dim state As Integer = Bass.BASS_ChannelIsActive(stream)
        Dim freq As Single
        Dim NewVolume As Single
        ' Any state other than stopped, such as playing or paused, counts as running. Because
        ' stream is shared with btnSndExt2_Click, pressing this button while the other button's
        ' sound runs stops that sound instead of starting this one.
        If state <> BASSActive.BASS_ACTIVE_STOPPED Then
            StopSound()
        Else
            ' The combo text is appended to sounddir with no separator added, so sounddir must
            ' already end with one for the path to resolve.
            Dim soundfile As String = fclsMain.sounddir & cboSndExt.Text
            ' A missing file ends the click silently: no stream is created and no label changes.
            If Not System.IO.File.Exists(soundfile) Then
                Exit Sub
            End If
            ' BASS is initialised on the default output device (-1) at 44100 Hz on each start,
            ' before the stream is created.
            Bass.BASS_Init(-1, 44100, 0, IntPtr.Zero)
            ' BASS_SAMPLE_LOOP makes the file repeat until it is stopped; the new handle replaces
            ' whatever stream held before.
            stream = Bass.BASS_StreamCreateFile(soundfile, 0, 0, BASSFlag.BASS_DEFAULT Or BASSFlag.BASS_SAMPLE_LOOP)
            ' OrigFreq receives the channel's rate here, before SetFreq below changes the
            ' channel's frequency.
            Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
            ' Playback begins before volume and pitch are set, so the first moment plays with the
            ' channel's initial settings.
            Bass.BASS_ChannelPlay(stream, False)
            numVol = Convert.ToInt32(numSndExtChart.Value)
            ' A volume chart with zero points means full volume: a factor of 1, shown as 100% in
            ' the label.
            If numVol = 0 Then
                NewVolume = 1
            Else
                NewVolume = GetVolume(trbRpm.Value)
            End If
            ' Example: a factor of 0.456 gives 45.6, which rounds to 46, so the label reads
            ' Volume: 46%.
            lblVolumeVal.Text = "Volume: " & Math.Round((NewVolume * 100), 0) & "%"
            setVolume(NewVolume)
            numPitch = Convert.ToInt32(numSndExtPitchChart.Value)
            ' A pitch chart with zero points leaves the factor at 1, shown as Pitch: 1.
            If numPitch = 0 Then
                freq = 1
            Else
                freq = GetPitch(trbRpm.Value)
            End If
            ' Rounded for display only; SetFreq still receives the unrounded value, so 1.237 shows
            ' as 1.24 but 1.237 is applied.
            lblPitchValue.Text = "Pitch: " & Math.Round(freq, 2)
            SetFreq(freq)
        End If
    End Sub


    ''' <summary>
    ''' Same toggle as btnSndExt_Click, but for the file in cboSndExt2 and using the numSndExt2Chart
    ''' and numSndExt2PitchChart point counts. The stream field, labels and trbRpm are shared with
    ''' the first button.
    ''' </summary>
    Private Sub btnSndExt2_Click(sender As System.Object, e As System.EventArgs) Handles btnSndExt2.Click
        ' Marks the second button as last pressed, even when this press only stops the running
        ' sound.
        SoundToPlay = 2
        Dim state As Integer = Bass.BASS_ChannelIsActive(stream)
        Dim freq As Single
        Dim NewVolume As Single
        ' A sound started by either button counts as running here, so this press stops it rather
        ' than switching to the second file.
        If state <> BASSActive.BASS_ACTIVE_STOPPED Then
            StopSound()
        Else
            ' Same path rule as the first button: sounddir must already end with a separator.
            Dim soundfile As String = fclsMain.sounddir & cboSndExt2.Text
            If Not System.IO.File.Exists(soundfile) Then
                Exit Sub
            End If
            ' BASS is initialised again on each start, exactly as in btnSndExt_Click.
            Bass.BASS_Init(-1, 44100, 0, IntPtr.Zero)
            ' The looping stream overwrites the shared handle, so btnSndExt_Click will now see
            ' this channel as the running one.
            stream = Bass.BASS_StreamCreateFile(soundfile, 0, 0, BASSFlag.BASS_DEFAULT Or BASSFlag.BASS_SAMPLE_LOOP)
            Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
            Bass.BASS_ChannelPlay(stream, False)
            ' Only whether this count is zero matters here; the count itself is not passed to
            ' GetVolume, which works from the trbRpm position.
            numVol = Convert.ToInt32(numSndExt2Chart.Value)
            If numVol = 0 Then
                NewVolume = 1
            Else
                NewVolume = GetVolume(trbRpm.Value)
            End If
            lblVolumeVal.Text = "Volume: " & Math.Round((NewVolume * 100), 0) & "%"
            setVolume(NewVolume)
            ' As with volume, a zero pitch count keeps the factor at 1; any other count uses
            ' GetPitch at the current trbRpm position.
            numPitch = Convert.ToInt32(numSndExt2PitchChart.Value)
            If numPitch = 0 Then
                freq = 1
            Else
                freq = GetPitch(trbRpm.Value)
            End If
            lblPitchValue.Text = "Pitch: " & Math.Round(freq, 2)
            ' Frequency is applied after volume, in the same order as btnSndExt_Click, and the
            ' label above shows it rounded to two decimals.
            SetFreq(freq)
        End If
    End Sub

End Class
