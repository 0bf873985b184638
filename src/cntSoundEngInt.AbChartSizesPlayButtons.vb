' Keeps four chart grids sized to their numeric counters and plays a looping sound file through
' the BASS library, with its volume and pitch taken from the trackbar value. Each counter, from 0
' to 6, sets how many column pairs in row 0 of its 12-column grid are in use: the newest pair is
' seeded with 0 and every column after it is blanked. The two play buttons share one stream
' handle. A press either stops whatever is playing or opens the chosen file, plays it, and applies
' a volume and a pitch factor. A counter of 0 forces either factor to 1. The numeric counters act
' both as grid sizes and as on/off switches for scaling.
Imports System.IO
Imports Un4seen.Bass
Imports F4Utils

Partial Public Class cntSoundEngInt
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Set to 1 or 2 by the play button pressed, before any volume or pitch lookup; nothing in this
    ''' file reads it back.
    ''' </summary>
    Dim SoundToPlay As Integer
    ''' <summary>
    ''' BASS channel handle shared by both play buttons. Because of this, pressing either button
    ''' while the other's sound is playing stops that sound instead of starting a second one.
    ''' </summary>
    Public stream As Integer
    ''' <summary>
    ''' Filled right after the stream is created and before setFreq runs, so it holds the file's own
    ''' sample rate rather than a rate already adjusted by an earlier press.
    ''' </summary>
    Public OrigFreq As Single
    ''' <summary>
    ''' Copies of the volume and pitch counters taken at play time. A value of 0 means that factor
    ''' is not scaled and stays at 1.
    ''' </summary>
    Dim numVol As Integer
    Dim numPitch As Integer

    ''' <summary>
    ''' Each grid is used as a single row of 12 cells. Column pairs 0-1, 2-3 and so on up to 10-11
    ''' match counter values 1 to 6.
    ''' </summary>
    Friend WithEvents dgvSndAbIntPitchChart As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSndAbIntChart As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSndAbInt2PitchChart As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSndAbInt2Chart As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Resizes the volume grid for the first sound to match its counter and mirrors the counter in
    ''' the label.
    ''' </summary>
    Private Sub numSndAbIntChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAbIntChart.ValueChanged
        lblSndAbIntChartVal.Text = numSndAbIntChart.Value
        ' A counter value n marks columns 2n-2 and 2n-1 as the newest pair, and columns from 2n up
        ' to 11 are blanked. Columns before the pair are never touched here. A value outside 0 to
        ' 6 matches no case, so only the label changes.
        Select Case numSndAbIntChart.Value
            ' Zero pairs in use, so all 12 cells are blanked.
            Case 0
                dgvSndAbIntChart(0, 0).Value = ""
                dgvSndAbIntChart(1, 0).Value = ""
                dgvSndAbIntChart(2, 0).Value = ""
                dgvSndAbIntChart(3, 0).Value = ""
                dgvSndAbIntChart(4, 0).Value = ""
                dgvSndAbIntChart(5, 0).Value = ""
                dgvSndAbIntChart(6, 0).Value = ""
                dgvSndAbIntChart(7, 0).Value = ""
                dgvSndAbIntChart(8, 0).Value = ""
                dgvSndAbIntChart(9, 0).Value = ""
                dgvSndAbIntChart(10, 0).Value = ""
                dgvSndAbIntChart(11, 0).Value = ""
            Case 1
                ' VB treats Nothing as an empty string when it is compared with a string, so a
                ' cell blanked by an earlier, smaller count is refilled with 0 as well. A number
                ' already in the cell is kept.
                If dgvSndAbIntChart(0, 0).Value = Nothing Then
                    dgvSndAbIntChart(0, 0).Value = 0
                End If
                If dgvSndAbIntChart(1, 0).Value = Nothing Then
                    dgvSndAbIntChart(1, 0).Value = 0
                End If
                ' Blanking the columns beyond the active pairs drops values left over from a
                ' larger earlier count. For example, going from 3 back to 1 clears columns 2 to
                ' 11.
                dgvSndAbIntChart(2, 0).Value = ""
                dgvSndAbIntChart(3, 0).Value = ""
                dgvSndAbIntChart(4, 0).Value = ""
                dgvSndAbIntChart(5, 0).Value = ""
                dgvSndAbIntChart(6, 0).Value = ""
                dgvSndAbIntChart(7, 0).Value = ""
                dgvSndAbIntChart(8, 0).Value = ""
                dgvSndAbIntChart(9, 0).Value = ""
                dgvSndAbIntChart(10, 0).Value = ""
                dgvSndAbIntChart(11, 0).Value = ""
            Case 2
                If dgvSndAbIntChart(2, 0).Value = Nothing Then
                    dgvSndAbIntChart(2, 0).Value = 0
                End If
                If dgvSndAbIntChart(3, 0).Value = Nothing Then
                    dgvSndAbIntChart(3, 0).Value = 0
                End If
                dgvSndAbIntChart(4, 0).Value = ""
                dgvSndAbIntChart(5, 0).Value = ""
                dgvSndAbIntChart(6, 0).Value = ""
                dgvSndAbIntChart(7, 0).Value = ""
                dgvSndAbIntChart(8, 0).Value = ""
                dgvSndAbIntChart(9, 0).Value = ""
                dgvSndAbIntChart(10, 0).Value = ""
                dgvSndAbIntChart(11, 0).Value = ""
            ' Worked case: value 3 seeds columns 4 and 5, blanks 6 to 11, and leaves 0 to 3 as
            ' they are. Only the newest pair is seeded, so jumping straight from 1 to 3 leaves
            ' columns 2 and 3 unseeded. Stepping through 2 on the way seeds them.
            Case 3
                If dgvSndAbIntChart(4, 0).Value = Nothing Then
                    dgvSndAbIntChart(4, 0).Value = 0
                End If
                If dgvSndAbIntChart(5, 0).Value = Nothing Then
                    dgvSndAbIntChart(5, 0).Value = 0
                End If
                dgvSndAbIntChart(6, 0).Value = ""
                dgvSndAbIntChart(7, 0).Value = ""
                dgvSndAbIntChart(8, 0).Value = ""
                dgvSndAbIntChart(9, 0).Value = ""
                dgvSndAbIntChart(10, 0).Value = ""
                dgvSndAbIntChart(11, 0).Value = ""
            Case 4
                If dgvSndAbIntChart(6, 0).Value = Nothing Then
                    dgvSndAbIntChart(6, 0).Value = 0
                End If
                If dgvSndAbIntChart(7, 0).Value = Nothing Then
                    dgvSndAbIntChart(7, 0).Value = 0
                End If
                dgvSndAbIntChart(8, 0).Value = ""
                dgvSndAbIntChart(9, 0).Value = ""
                dgvSndAbIntChart(10, 0).Value = ""
                dgvSndAbIntChart(11, 0).Value = ""
            Case 5
                If dgvSndAbIntChart(8, 0).Value = Nothing Then
                    dgvSndAbIntChart(8, 0).Value = 0
                End If
                If dgvSndAbIntChart(9, 0).Value = Nothing Then
                    dgvSndAbIntChart(9, 0).Value = 0
                End If
                dgvSndAbIntChart(10, 0).Value = ""
                dgvSndAbIntChart(11, 0).Value = ""
            ' Six pairs fill all 12 columns, so there is nothing beyond the pair to blank.
            Case 6
                If dgvSndAbIntChart(10, 0).Value = Nothing Then
                    dgvSndAbIntChart(10, 0).Value = 0
                End If
                If dgvSndAbIntChart(11, 0).Value = Nothing Then
                    dgvSndAbIntChart(11, 0).Value = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same pair rule to the pitch grid for the first sound. Its counter is also what
    ''' btnSndInt_Click reads to decide whether pitch is scaled at all.
    ''' </summary>
    Private Sub numSndAbIntPitchChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAbIntPitchChart.ValueChanged
        lblSndAbIntPitchChartVal.Text = numSndAbIntPitchChart.Value
        Select Case numSndAbIntPitchChart.Value
            Case 0
                dgvSndAbIntPitchChart(0, 0).Value = ""
                dgvSndAbIntPitchChart(1, 0).Value = ""
                dgvSndAbIntPitchChart(2, 0).Value = ""
                dgvSndAbIntPitchChart(3, 0).Value = ""
                dgvSndAbIntPitchChart(4, 0).Value = ""
                dgvSndAbIntPitchChart(5, 0).Value = ""
                dgvSndAbIntPitchChart(6, 0).Value = ""
                dgvSndAbIntPitchChart(7, 0).Value = ""
                dgvSndAbIntPitchChart(8, 0).Value = ""
                dgvSndAbIntPitchChart(9, 0).Value = ""
                dgvSndAbIntPitchChart(10, 0).Value = ""
                dgvSndAbIntPitchChart(11, 0).Value = ""
            Case 1
                If dgvSndAbIntPitchChart(0, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(0, 0).Value = 0
                End If
                If dgvSndAbIntPitchChart(1, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(1, 0).Value = 0
                End If
                dgvSndAbIntPitchChart(2, 0).Value = ""
                dgvSndAbIntPitchChart(3, 0).Value = ""
                dgvSndAbIntPitchChart(4, 0).Value = ""
                dgvSndAbIntPitchChart(5, 0).Value = ""
                dgvSndAbIntPitchChart(6, 0).Value = ""
                dgvSndAbIntPitchChart(7, 0).Value = ""
                dgvSndAbIntPitchChart(8, 0).Value = ""
                dgvSndAbIntPitchChart(9, 0).Value = ""
                dgvSndAbIntPitchChart(10, 0).Value = ""
                dgvSndAbIntPitchChart(11, 0).Value = ""
            Case 2
                If dgvSndAbIntPitchChart(2, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(2, 0).Value = 0
                End If
                If dgvSndAbIntPitchChart(3, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(3, 0).Value = 0
                End If
                dgvSndAbIntPitchChart(4, 0).Value = ""
                dgvSndAbIntPitchChart(5, 0).Value = ""
                dgvSndAbIntPitchChart(6, 0).Value = ""
                dgvSndAbIntPitchChart(7, 0).Value = ""
                dgvSndAbIntPitchChart(8, 0).Value = ""
                dgvSndAbIntPitchChart(9, 0).Value = ""
                dgvSndAbIntPitchChart(10, 0).Value = ""
                dgvSndAbIntPitchChart(11, 0).Value = ""
            Case 3
                If dgvSndAbIntPitchChart(4, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(4, 0).Value = 0
                End If
                If dgvSndAbIntPitchChart(5, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(5, 0).Value = 0
                End If
                dgvSndAbIntPitchChart(6, 0).Value = ""
                dgvSndAbIntPitchChart(7, 0).Value = ""
                dgvSndAbIntPitchChart(8, 0).Value = ""
                dgvSndAbIntPitchChart(9, 0).Value = ""
                dgvSndAbIntPitchChart(10, 0).Value = ""
                dgvSndAbIntPitchChart(11, 0).Value = ""
            Case 4
                If dgvSndAbIntPitchChart(6, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(6, 0).Value = 0
                End If
                If dgvSndAbIntPitchChart(7, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(7, 0).Value = 0
                End If
                dgvSndAbIntPitchChart(8, 0).Value = ""
                dgvSndAbIntPitchChart(9, 0).Value = ""
                dgvSndAbIntPitchChart(10, 0).Value = ""
                dgvSndAbIntPitchChart(11, 0).Value = ""
            Case 5
                If dgvSndAbIntPitchChart(8, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(8, 0).Value = 0
                End If
                If dgvSndAbIntPitchChart(9, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(9, 0).Value = 0
                End If
                dgvSndAbIntPitchChart(10, 0).Value = ""
                dgvSndAbIntPitchChart(11, 0).Value = ""
            Case 6
                If dgvSndAbIntPitchChart(10, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(10, 0).Value = 0
                End If
                If dgvSndAbIntPitchChart(11, 0).Value = Nothing Then
                    dgvSndAbIntPitchChart(11, 0).Value = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same pair rule to the volume grid for the second sound. btnSndInt2_Click checks
    ''' this counter against 0.
    ''' </summary>
    Private Sub numSndAbInt2Chart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAbInt2Chart.ValueChanged
        lblSndAbInt2ChartVal.Text = numSndAbInt2Chart.Value
        Select Case numSndAbInt2Chart.Value
            Case 0
                dgvSndAbInt2Chart(0, 0).Value = ""
                dgvSndAbInt2Chart(1, 0).Value = ""
                dgvSndAbInt2Chart(2, 0).Value = ""
                dgvSndAbInt2Chart(3, 0).Value = ""
                dgvSndAbInt2Chart(4, 0).Value = ""
                dgvSndAbInt2Chart(5, 0).Value = ""
                dgvSndAbInt2Chart(6, 0).Value = ""
                dgvSndAbInt2Chart(7, 0).Value = ""
                dgvSndAbInt2Chart(8, 0).Value = ""
                dgvSndAbInt2Chart(9, 0).Value = ""
                dgvSndAbInt2Chart(10, 0).Value = ""
                dgvSndAbInt2Chart(11, 0).Value = ""
            Case 1
                If dgvSndAbInt2Chart(0, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(0, 0).Value = 0
                End If
                If dgvSndAbInt2Chart(1, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(1, 0).Value = 0
                End If
                dgvSndAbInt2Chart(2, 0).Value = ""
                dgvSndAbInt2Chart(3, 0).Value = ""
                dgvSndAbInt2Chart(4, 0).Value = ""
                dgvSndAbInt2Chart(5, 0).Value = ""
                dgvSndAbInt2Chart(6, 0).Value = ""
                dgvSndAbInt2Chart(7, 0).Value = ""
                dgvSndAbInt2Chart(8, 0).Value = ""
                dgvSndAbInt2Chart(9, 0).Value = ""
                dgvSndAbInt2Chart(10, 0).Value = ""
                dgvSndAbInt2Chart(11, 0).Value = ""
            Case 2
                If dgvSndAbInt2Chart(2, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(2, 0).Value = 0
                End If
                If dgvSndAbInt2Chart(3, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(3, 0).Value = 0
                End If
                dgvSndAbInt2Chart(4, 0).Value = ""
                dgvSndAbInt2Chart(5, 0).Value = ""
                dgvSndAbInt2Chart(6, 0).Value = ""
                dgvSndAbInt2Chart(7, 0).Value = ""
                dgvSndAbInt2Chart(8, 0).Value = ""
                dgvSndAbInt2Chart(9, 0).Value = ""
                dgvSndAbInt2Chart(10, 0).Value = ""
                dgvSndAbInt2Chart(11, 0).Value = ""
            Case 3
                If dgvSndAbInt2Chart(4, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(4, 0).Value = 0
                End If
                If dgvSndAbInt2Chart(5, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(5, 0).Value = 0
                End If
                dgvSndAbInt2Chart(6, 0).Value = ""
                dgvSndAbInt2Chart(7, 0).Value = ""
                dgvSndAbInt2Chart(8, 0).Value = ""
                dgvSndAbInt2Chart(9, 0).Value = ""
                dgvSndAbInt2Chart(10, 0).Value = ""
                dgvSndAbInt2Chart(11, 0).Value = ""
            Case 4
                If dgvSndAbInt2Chart(6, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(6, 0).Value = 0
                End If
                If dgvSndAbInt2Chart(7, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(7, 0).Value = 0
                End If
                dgvSndAbInt2Chart(8, 0).Value = ""
                dgvSndAbInt2Chart(9, 0).Value = ""
                dgvSndAbInt2Chart(10, 0).Value = ""
                dgvSndAbInt2Chart(11, 0).Value = ""
            Case 5
                If dgvSndAbInt2Chart(8, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(8, 0).Value = 0
                End If
                If dgvSndAbInt2Chart(9, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(9, 0).Value = 0
                End If
                dgvSndAbInt2Chart(10, 0).Value = ""
                dgvSndAbInt2Chart(11, 0).Value = ""
            Case 6
                If dgvSndAbInt2Chart(10, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(10, 0).Value = 0
                End If
                If dgvSndAbInt2Chart(11, 0).Value = Nothing Then
                    dgvSndAbInt2Chart(11, 0).Value = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same pair rule to the pitch grid for the second sound. btnSndInt2_Click checks
    ''' this counter against 0.
    ''' </summary>
    Private Sub numSndAbInt2PitchChart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSndAbInt2PitchChart.ValueChanged
        lblSndAbInt2PitchChartVal.Text = numSndAbInt2PitchChart.Value
        Select Case numSndAbInt2PitchChart.Value
            Case 0
                dgvSndAbInt2PitchChart(0, 0).Value = ""
                dgvSndAbInt2PitchChart(1, 0).Value = ""
                dgvSndAbInt2PitchChart(2, 0).Value = ""
                dgvSndAbInt2PitchChart(3, 0).Value = ""
                dgvSndAbInt2PitchChart(4, 0).Value = ""
                dgvSndAbInt2PitchChart(5, 0).Value = ""
                dgvSndAbInt2PitchChart(6, 0).Value = ""
                dgvSndAbInt2PitchChart(7, 0).Value = ""
                dgvSndAbInt2PitchChart(8, 0).Value = ""
                dgvSndAbInt2PitchChart(9, 0).Value = ""
                dgvSndAbInt2PitchChart(10, 0).Value = ""
                dgvSndAbInt2PitchChart(11, 0).Value = ""
            Case 1
                If dgvSndAbInt2PitchChart(0, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(0, 0).Value = 0
                End If
                If dgvSndAbInt2PitchChart(1, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(1, 0).Value = 0
                End If
                dgvSndAbInt2PitchChart(2, 0).Value = ""
                dgvSndAbInt2PitchChart(3, 0).Value = ""
                dgvSndAbInt2PitchChart(4, 0).Value = ""
                dgvSndAbInt2PitchChart(5, 0).Value = ""
                dgvSndAbInt2PitchChart(6, 0).Value = ""
                dgvSndAbInt2PitchChart(7, 0).Value = ""
                dgvSndAbInt2PitchChart(8, 0).Value = ""
                dgvSndAbInt2PitchChart(9, 0).Value = ""
                dgvSndAbInt2PitchChart(10, 0).Value = ""
                dgvSndAbInt2PitchChart(11, 0).Value = ""
            Case 2
                If dgvSndAbInt2PitchChart(2, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(2, 0).Value = 0
                End If
                If dgvSndAbInt2PitchChart(3, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(3, 0).Value = 0
                End If
                dgvSndAbInt2PitchChart(4, 0).Value = ""
                dgvSndAbInt2PitchChart(5, 0).Value = ""
                dgvSndAbInt2PitchChart(6, 0).Value = ""
                dgvSndAbInt2PitchChart(7, 0).Value = ""
                dgvSndAbInt2PitchChart(8, 0).Value = ""
                dgvSndAbInt2PitchChart(9, 0).Value = ""
                dgvSndAbInt2PitchChart(10, 0).Value = ""
                dgvSndAbInt2PitchChart(11, 0).Value = ""
            Case 3
                If dgvSndAbInt2PitchChart(4, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(4, 0).Value = 0
                End If
                If dgvSndAbInt2PitchChart(5, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(5, 0).Value = 0
                End If
                dgvSndAbInt2PitchChart(6, 0).Value = ""
                dgvSndAbInt2PitchChart(7, 0).Value = ""
                dgvSndAbInt2PitchChart(8, 0).Value = ""
                dgvSndAbInt2PitchChart(9, 0).Value = ""
                dgvSndAbInt2PitchChart(10, 0).Value = ""
                dgvSndAbInt2PitchChart(11, 0).Value = ""
            Case 4
                If dgvSndAbInt2PitchChart(6, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(6, 0).Value = 0
                End If
                If dgvSndAbInt2PitchChart(7, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(7, 0).Value = 0
                End If
                dgvSndAbInt2PitchChart(8, 0).Value = ""
                dgvSndAbInt2PitchChart(9, 0).Value = ""
                dgvSndAbInt2PitchChart(10, 0).Value = ""
                dgvSndAbInt2PitchChart(11, 0).Value = ""
            Case 5
                If dgvSndAbInt2PitchChart(8, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(8, 0).Value = 0
                End If
                If dgvSndAbInt2PitchChart(9, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(9, 0).Value = 0
                End If
                dgvSndAbInt2PitchChart(10, 0).Value = ""
                dgvSndAbInt2PitchChart(11, 0).Value = ""
            Case 6
                If dgvSndAbInt2PitchChart(10, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(10, 0).Value = 0
                End If
                If dgvSndAbInt2PitchChart(11, 0).Value = Nothing Then
                    dgvSndAbInt2PitchChart(11, 0).Value = 0
                End If
        End Select
    End Sub

#Region "Sound Events"
    ''' <summary>
    ''' Toggles playback of the file chosen in cboSndInt. If the shared stream is still active, the
    ''' press only stops it. Otherwise the press opens the file, plays it, and then applies the
    ''' volume and pitch factors for the current trackbar value.
    ''' </summary>
    Private Sub btnSndInt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSndInt.Click
        ' Recorded before either branch runs, so it changes even when the press only stops
        ' playback.
        SoundToPlay = 1
        ' Its return value is discarded. This call runs on every press, including presses that
        ' stop playback.
        GetVolume(trbRpm.Value)
        ' BASS reports playing, stalled and paused all as nonzero states, so a paused stream is
        ' treated as active here and gets stopped rather than restarted.
        If Bass.BASS_ChannelIsActive(stream) Then
            StopSound()
        Else
            '################################
            '### Get Sound path from file ###
            '################################
            Dim sndfile As String = My.Forms.fclsMain.sounddir & cboSndInt.Text

            '###################
            '### Set Devices ###
            '###################
            Dim pVolume As Single
            ' The file path is the main form's sound directory joined directly to the combo text,
            ' so that directory string must already end with a separator.
            Dim pitch As Single
            ' Opens the default output device (-1) at 44100 Hz. This runs on every start press,
            ' and its result is not checked.
            Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Nothing)

            '######################
            '### Play the Sound ###
            '######################
            stream = Bass.BASS_StreamCreateFile(sndfile, 0, 0, BASSFlag.BASS_SAMPLE_LOOP)
            ' The file's base frequency is read into the shared field before playback begins and
            ' before setFreq changes the channel.
            Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
            ' False resumes from the current position instead of restarting. The stream was just
            ' created, so playback starts at the beginning. The loop flag keeps it repeating until
            ' StopSound is called.
            Bass.BASS_ChannelPlay(stream, False)

            '##########################
            '### Get Volume & Pitch ###
            '##########################
            numVol = Convert.ToInt32(numSndIntChart.Value)
            ' A counter of 0 means no volume chart is defined, so full volume 1.0 is used and
            ' getVolume is skipped.
            If numVol = 0 Then
                pVolume = 1
            Else
                pVolume = getVolume(trbRpm.Value)
            End If

            ' The pitch works the same way: a counter of 0 keeps the original rate through a
            ' factor of 1.0, and any other value takes getPitch of the trackbar value.
            numPitch = Convert.ToInt32(numSndIntPitchChart.Value)
            If numPitch = 0 Then
                Pitch = 1
            Else
                pitch = getPitch(trbRpm.Value)
            End If
            ' Volume is shown as a rounded percentage, so a factor of 0.756 displays as "Volume:
            ' 76%". Pitch keeps two decimals, so 1.234 displays as 1.23.
            lblVolumeVal.Text = "Volume: " & Math.Round(pVolume * 100, 0) & "%"
            lblPitchValue.Text = "Pitch: " & Math.Round(pitch, 2)

            '##############################
            '### Set Volume & Pitch RPM ###
            '##############################
            setVolume(pVolume)
            ' Volume and pitch are applied only after playback has started, so the first moment of
            ' sound uses the stream's default settings.
            setFreq(pitch)
        End If
    End Sub

    ''' <summary>
    ''' Does the same as btnSndInt_Click for the second sound, but takes the file from cboSndInt2
    ''' and the on/off switches from the second pair of counters.
    ''' </summary>
    Private Sub btnSndInt2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSndInt2.Click
        ' Setting this to 2 happens even when the press only stops a sound that the first button
        ' started.
        SoundToPlay = 2
        GetVolume(trbRpm.Value)
        ' The stream is shared, so a stream still active from the first button makes this press
        ' stop it instead of starting the file in cboSndInt2.
        If Bass.BASS_ChannelIsActive(stream) Then
            StopSound()
        Else
            '################################
            '### Get Sound path from file ###
            '################################
            Dim sndfile As String = My.Forms.fclsMain.sounddir & cboSndInt2.Text

            '###################
            '### Set Devices ###
            '###################
            Dim pVolume As Single
            Dim Pitch As Single
            ' The device setup is the same as for the first sound and also runs on every start
            ' press.
            Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, Nothing)

            '######################
            '### Play the Sound ###
            '######################
            stream = Bass.BASS_StreamCreateFile(sndfile, 0, 0, BASSFlag.BASS_SAMPLE_LOOP)
            ' The base frequency is captured into the same shared field, overwriting any value the
            ' first sound left there.
            Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
            Bass.BASS_ChannelPlay(stream, False)

            '##########################
            '### Get Volume & Pitch ###
            '##########################
            numVol = Convert.ToInt32(numSndInt2Chart.Value)
            ' Full volume 1.0 is used when the second sound's volume counter is 0. Otherwise the
            ' factor comes from the trackbar value.
            If numVol = 0 Then
                PVolume = 1
            Else
                PVolume = getVolume(trbRpm.Value)
            End If

            numPitch = Convert.ToInt32(numSndInt2PitchChart.Value)
            If numPitch = 0 Then
                Pitch = 1
            Else
                Pitch = getPitch(trbRpm.Value)
            End If
            ' The labels are formatted the same way as for the first sound and show whichever
            ' sound was started last.
            lblVolumeVal.Text = "Volume: " & Math.Round(PVolume * 100, 0) & "%"
            lblPitchValue.Text = "Pitch: " & Math.Round(Pitch, 2)

            '##############################
            '### Set Volume & Pitch RPM ###
            '##############################
            setVolume(PVolume)
            ' Pitch is applied last, after volume. A factor of 1.0 keeps the file's own rate.
            setFreq(Pitch)
        End If
    End Sub
#End Region

End Class
