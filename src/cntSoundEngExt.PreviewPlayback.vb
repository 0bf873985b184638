' Previews engine sounds inside the control. A play button loads the chosen file as a looping BASS
' stream and sets its volume and playback rate from per-sound charts at the slider's current
' value. Moving the slider does not jump there. It starts a background thread that steps a shared
' RPM toward the commanded value in 0.1 increments, pausing after each step for a delay that
' depends on direction and regime, and reapplies the charts at every step. SoundToPlay picks which
' pair of charts GetVolume and GetPitch read, and numVol and numPitch, set at play time, switch
' chart use on or off.
#Region "Imports"

Imports System.Globalization
Imports System.Threading
Imports Un4seen.Bass

#End Region

Partial Public Class cntSoundEngExt
    Inherits System.Windows.Forms.UserControl

#Region "Declarations"

    ''' <summary>
    ''' Current spooled value, on the same scale as the slider. Only ThreadTask steps it, so it lags
    ''' behind CommRpm.
    ''' </summary>
    Dim RPM As Single
    ''' <summary>
    ''' Target value, copied from the slider on every change and re-read by the spool loop on each
    ''' pass.
    ''' </summary>
    Dim CommRpm As Single

    ''' <summary>
    ''' Holds only the most recently started spool thread. Each SetRpm overwrites it.
    ''' </summary>
    Private trd As Thread
    ''' <summary>
    ''' Serializes ThreadTask bodies so that only one thread at a time steps RPM and Sleep.
    ''' </summary>
    Private ReadOnly SpoolLock As New Object
    ''' <summary>
    ''' Per-step delay picked from the spool fields below, then scaled by 10 into milliseconds.
    ''' </summary>
    Private Sleep As Single

    ''' <summary>
    ''' NormalSpool applies at or above 70 in both directions. LightupSpool applies from 25 to 70
    ''' when rising, JsfSpoolUp below 25 when rising, and FlameoutSpool below 70 when falling.
    ''' </summary>
    Public NormalSpool As Single
    Public LightupSpool As Single
    Public FlameoutSpool As Single
    Public JsfSpoolUp As Single

#End Region

#Region "Controls' events"

    Private Sub btnSndExt3_Click(ByVal sender As Object, _
                    ByVal e As System.EventArgs) Handles btnSndExt3.Click
        ' SoundToPlay is set before the toggle check, so even a press that only stops playback
        ' changes which charts later spool steps read.
        SoundToPlay = 3
        ' The button toggles. If a stream is already active, whichever button started it, that
        ' stream is stopped and nothing new starts.
        If (Bass.BASS_ChannelIsActive(stream)) Then
            StopSound()
            Exit Sub
        End If
        Dim Snd As String
        Snd = fclsMain.sounddir & cboSndExt3.Text
        ' Does nothing if the combo text does not name an existing file in the sound folder.
        If Not System.IO.File.Exists(Snd) Then Exit Sub
        ' BASS is initialised on every start on the default device at 44100 Hz.
        Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero)
        stream = Bass.BASS_StreamCreateFile(Snd, 0, 0, BASSFlag.BASS_SAMPLE_LOOP)
        ' OrigFreq keeps the file's native rate, which SetFreq later multiplies by the pitch
        ' factor.
        Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
        Bass.BASS_ChannelPlay(stream, False)
        Dim NewVolume, NewPitch As Single
        ' A count of 0 means the volume chart is not used: volume is fixed at 1. The spool thread
        ' reads numVol too.
        numVol = Convert.ToInt32(numSndExt3Chart.Value)
        If numVol = 0 Then
            NewVolume = 1
        Else
            ' The raw slider value is passed because GetVolume divides by 100 itself, just as it
            ' does for RPM from the spool thread.
            NewVolume = GetVolume(trbRpm.Value)
        End If
        lblVolumeVal.Text = "Volume: " & Math.Round((NewVolume * 100), 0) & "%"
        setVolume(NewVolume)
        ' Same rule for pitch: a count of 0 gives factor 1, the native rate.
        numPitch = Convert.ToInt32(numSndExt3PitchChart.Value)
        If numPitch = 0 Then
            NewPitch = 1
        Else
            NewPitch = GetPitch(trbRpm.Value)
        End If
        lblPitchValue.Text = "Pitch: " & Math.Round(NewPitch, 2)
        SetFreq(NewPitch)
    End Sub

    Private Sub btnSndAbExt_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
                    Handles btnSndAbExt.Click
        ' Same sequence as btnSndExt3_Click, using the AbExt combo and charts and SoundToPlay 4.
        SoundToPlay = 4
        If (Bass.BASS_ChannelIsActive(stream)) Then
            StopSound()
            Exit Sub
        End If
        Dim Snd As String
        Snd = fclsMain.sounddir & cboSndAbExt.Text
        If Not System.IO.File.Exists(Snd) Then Exit Sub
        Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_DEFAULT, IntPtr.Zero)
        stream = Bass.BASS_StreamCreateFile(Snd, 0, 0, BASSFlag.BASS_SAMPLE_LOOP)
        Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
        Bass.BASS_ChannelPlay(stream, False)
        Dim NewVolume, NewPitch As Single
        numVol = Convert.ToInt32(numSndAbExtChart.Value)
        If numVol = 0 Then
            NewVolume = 1
        Else
            NewVolume = GetVolume(trbRpm.Value)
        End If
        lblVolumeVal.Text = "Volume: " & Math.Round((NewVolume * 100), 0) & "%"
        setVolume(NewVolume)
        numPitch = Convert.ToInt32(numSndAbExtPitchChart.Value)
        If numPitch = 0 Then
            NewPitch = 1
        Else
            NewPitch = GetPitch(trbRpm.Value)
        End If
        lblPitchValue.Text = "Pitch: " & Math.Round(NewPitch, 2)
        SetFreq(NewPitch)
    End Sub

    Private Sub txtSndExt_TextChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles txtSndExt.TextChanged
        ' Any of the four boxes changing refreshes all four tooltips.
        SetToolTip()
    End Sub

    Private Sub txtSndExt2_TextChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles txtSndExt2.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndExt3_TextChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles txtSndExt3.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndAbExt_TextChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles txtSndAbExt.TextChanged
        SetToolTip()
    End Sub

#End Region

#Region "User functions"

    ''' <summary>
    ''' Each text box's tooltip mirrors its full text.
    ''' </summary>
    Private Sub SetToolTip()
        ttpSoundExt.SetToolTip(txtSndExt, txtSndExt.Text)
        ttpSoundExt.SetToolTip(txtSndExt2, txtSndExt2.Text)
        ttpSoundExt.SetToolTip(txtSndExt3, txtSndExt3.Text)
        ttpSoundExt.SetToolTip(txtSndAbExt, txtSndAbExt.Text)
    End Sub

    ''' <summary>
    ''' Rebuilds all four combo lists in the same way, either from the loaded sound table or as
    ''' plain numbers.
    ''' </summary>
    Public Sub PopulateSound()
        Dim intCount As Integer

        cboSndExt.Items.Clear()
        cboSndExt2.Items.Clear()
        cboSndExt3.Items.Clear()
        cboSndAbExt.Items.Clear()

        If fclsMain.blnSoundTable Then
            ' With a table, the list holds "-1" plus the first word of each table entry.
            cboSndExt.Items.Add("-1")
            cboSndExt2.Items.Add("-1")
            cboSndExt3.Items.Add("-1")
            cboSndAbExt.Items.Add("-1")

            For intCount = 0 To fclsMain.arrF4sndtbl.Length() - 1
                cboSndExt.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))
                cboSndExt2.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))
                cboSndExt3.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))
                cboSndAbExt.Items.Add(fclsMain.FirstWord(fclsMain.arrF4sndtbl(intCount)))
            Next

            ' Sorted is set after filling, which sorts every item, including "-1", as text.
            cboSndExt.Sorted = True
            cboSndExt2.Sorted = True
            cboSndExt3.Sorted = True
            cboSndAbExt.Sorted = True
        Else
            ' Sorted is turned off first so the 402 numbers from -1 to 400 keep numeric order.
            ' Text order would put "10" before "2".
            cboSndExt.Sorted = False
            cboSndExt2.Sorted = False
            cboSndExt3.Sorted = False
            cboSndAbExt.Sorted = False
            For intCount = -1 To 400
                cboSndExt.Items.Add(intCount)
                cboSndExt2.Items.Add(intCount)
                cboSndExt3.Items.Add(intCount)
                cboSndAbExt.Items.Add(intCount)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Resets the control to defaults: combos get names from GetSoundName for fixed indices, every
    ''' point count goes to 0 (charts off), and every grid is emptied.
    ''' </summary>
    Public Sub ClearSound()

        Me.cboSndAbExt.Text = fclsMain.GetSoundName(39)
        Me.cboSndExt.Text = fclsMain.GetSoundName(35)
        Me.cboSndExt2.Text = fclsMain.GetSoundName(276)
        Me.cboSndExt3.Text = fclsMain.GetSoundName(0)
        Me.numSndAbExtChart.Value = 0
        Me.numSndAbExtPitchChart.Value = 0
        Me.numSndExtChart.Value = 0
        Me.numSndExtPitchChart.Value = 0
        Me.numSndExt2Chart.Value = 0
        Me.numSndExt2PitchChart.Value = 0
        Me.numSndExt3Chart.Value = 0
        Me.numSndExt3PitchChart.Value = 0
        Me.dgvSndAbExtChart.Rows.Clear()
        Me.dgvSndAbExtPitchChart.Rows.Clear()
        Me.dgvSndExtChart.Rows.Clear()
        Me.dgvSndExtPitchChart.Rows.Clear()
        Me.dgvSndExt2Chart.Rows.Clear()
        Me.dgvSndExt2PitchChart.Rows.Clear()
        Me.dgvSndExt3Chart.Rows.Clear()
        Me.dgvSndExt3PitchChart.Rows.Clear()
        ' Each chart keeps its points in row 0. Mono's grid holds no values in the row for new
        ' entries, so row 0 is added as a row of its own.
        For Each dgv As DataGridView In {Me.dgvSndAbExtChart, Me.dgvSndAbExtPitchChart, Me.dgvSndExtChart, Me.dgvSndExtPitchChart, Me.dgvSndExt2Chart, Me.dgvSndExt2PitchChart, Me.dgvSndExt3Chart, Me.dgvSndExt3PitchChart}
            dgv.Rows.Add()
        Next
        ' Clearing the boxes raises TextChanged, which also resets the tooltips.
        Me.txtSndAbExt.Text = ""
        Me.txtSndExt.Text = ""
        Me.txtSndExt2.Text = ""
        Me.txtSndExt3.Text = ""

    End Sub

    ''' <summary>
    ''' Reads 20 cells of row 0 from the chart chosen by SoundToPlay (1 Ext, 2 Ext2, 3 Ext3, 4
    ''' AbExt): even columns are breakpoints, odd columns are volumes. Empty or non-numeric cells
    ''' count as 0, and any other SoundToPlay leaves every value 0.
    ''' </summary>
    Private Function GetVolume(ByVal RPM As Single) As Single

        Dim InterpolRange, InterpolDistance, InterpolPerc, RngVol2 As Single
        GetVolume = 1
        Dim RangeCount As Integer
        Dim Range, SampleRng1, SampleRng2, RngVol1 As Single
        Dim NewValue(10, 1) As Single
        RangeCount = 0
        Dim cellValue As Single
        For counter As Integer = 0 To 19
            If SoundToPlay = 1 Then
                If IsNumeric(dgvSndExtChart(counter, 0).Value) Then
                    cellValue = dgvSndExtChart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            ElseIf SoundToPlay = 2 Then
                If IsNumeric(dgvSndExt2Chart(counter, 0).Value) Then
                    cellValue = dgvSndExt2Chart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            ElseIf SoundToPlay = 3 Then
                If IsNumeric(dgvSndExt3Chart(counter, 0).Value) Then
                    cellValue = dgvSndExt3Chart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            ElseIf SoundToPlay = 4 Then
                If IsNumeric(dgvSndAbExtChart(counter, 0).Value) Then
                    cellValue = dgvSndAbExtChart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            End If
            ' Columns 0 and 1 form pair 0, columns 2 and 3 form pair 1, and so on. RangeCount
            ' advances after each odd column, so only pairs 0 to 9 are filled and NewValue(10, *)
            ' stays 0.
            If IsEven(counter) Then
                NewValue(RangeCount, 0) = cellValue
            Else
                NewValue(RangeCount, 1) = cellValue
                RangeCount += 1
            End If
        Next
        ' Breakpoints are compared with input / 100, so slider 30 becomes 0.3.
        RPM = RPM / 100
        ' The first segment includes both ends. Later segments are (x[i-1], x[i]], so breakpoints
        ' are expected in ascending order.
        If RPM >= NewValue(0, 0) And RPM <= NewValue(1, 0) Then
            SampleRng1 = NewValue(0, 0)
            SampleRng2 = NewValue(1, 0)
            RngVol1 = NewValue(0, 1)
            RngVol2 = NewValue(1, 1)
        ElseIf _
            RPM > NewValue(1, 0) And _
            RPM <= NewValue(2, 0) _
            Then
            SampleRng1 = NewValue(1, 0)
            SampleRng2 = NewValue(2, 0)
            RngVol1 = NewValue(1, 1)
            RngVol2 = NewValue(2, 1)
        ElseIf _
            RPM > NewValue(2, 0) And _
            RPM <= NewValue(3, 0) _
            Then
            SampleRng1 = NewValue(2, 0)
            SampleRng2 = NewValue(3, 0)
            RngVol1 = NewValue(2, 1)
            RngVol2 = NewValue(3, 1)
        ElseIf _
            RPM > NewValue(3, 0) And _
            RPM <= NewValue(4, 0) _
            Then
            SampleRng1 = NewValue(3, 0)
            SampleRng2 = NewValue(4, 0)
            RngVol1 = NewValue(3, 1)
            RngVol2 = NewValue(4, 1)
        ElseIf _
            RPM > NewValue(4, 0) And _
            RPM <= NewValue(5, 0) _
            Then
            SampleRng1 = NewValue(4, 0)
            SampleRng2 = NewValue(5, 0)
            RngVol1 = NewValue(4, 1)
            RngVol2 = NewValue(5, 1)
        ElseIf _
            RPM > NewValue(5, 0) And _
            RPM <= NewValue(6, 0) _
            Then
            SampleRng1 = NewValue(5, 0)
            SampleRng2 = NewValue(6, 0)
            RngVol1 = NewValue(5, 1)
            RngVol2 = NewValue(6, 1)
        ElseIf _
            RPM > NewValue(6, 0) And _
            RPM <= NewValue(7, 0) _
            Then
            SampleRng1 = NewValue(6, 0)
            SampleRng2 = NewValue(7, 0)
            RngVol1 = NewValue(6, 1)
            RngVol2 = NewValue(7, 1)
        ElseIf _
            RPM > NewValue(7, 0) And _
            RPM <= NewValue(8, 0) _
            Then
            SampleRng1 = NewValue(7, 0)
            SampleRng2 = NewValue(8, 0)
            RngVol1 = NewValue(7, 1)
            RngVol2 = NewValue(8, 1)
        ElseIf _
            RPM > NewValue(8, 0) And _
            RPM <= NewValue(9, 0) _
            Then
            SampleRng1 = NewValue(8, 0)
            SampleRng2 = NewValue(9, 0)
            RngVol1 = NewValue(8, 1)
            RngVol2 = NewValue(9, 1)
        ElseIf _
            RPM > NewValue(9, 0) And _
            RPM <= NewValue(10, 0) _
            Then
            SampleRng1 = NewValue(9, 0)
            SampleRng2 = NewValue(10, 0)
            RngVol1 = NewValue(9, 1)
            RngVol2 = NewValue(10, 1)
        ElseIf RPM > NewValue(10, 0) Then
            SampleRng1 = NewValue(10, 0)
            SampleRng2 = NewValue(10, 0)
            RngVol1 = NewValue(10, 1)
            RngVol2 = NewValue(10, 1)
        Else
            GetVolume = 1
        End If
        ' At zero input the first segment's volume is returned directly. If the first breakpoint
        ' is above 0, no segment set RngVol1, so the result is 0.
        If RPM = 0 Then
            GetVolume = RngVol1
            Exit Function
        End If
        InterpolRange = SampleRng2 - SampleRng1
        ' A zero-width segment returns 1 instead of dividing by zero.
        If InterpolRange = 0 Then
            GetVolume = 1
            Exit Function
        End If
        ' Linear interpolation. For points (0, 0.5) and (0.5, 1.0) with slider 30: 0.3 gives perc
        ' 0.6 and range 0.5, so the result is 0.6 * 0.5 + 0.5 = 0.8.
        InterpolDistance = RPM - SampleRng1
        InterpolPerc = InterpolDistance / InterpolRange
        Range = RngVol2 - RngVol1
        GetVolume = InterpolPerc * Range + RngVol1
    End Function

    ''' <summary>
    ''' Builds its points exactly as GetVolume does, from the pitch charts. Past the last filled
    ''' point it holds that point's pitch instead of falling back to 1.
    ''' </summary>
    Private Function GetPitch(ByVal RPM As Single) As Single

        Dim InterpolRange, InterpolDistance, InterpolPerc, RngVol2 As Single
        GetPitch = 1
        Dim RangeCount As Integer
        Dim SampleRng1, SampleRng2, RngVol1 As Single
        Dim NewValue(10, 1) As Single
        RangeCount = 0
        Dim cellValue As Single
        For counter As Integer = 0 To 19
            If SoundToPlay = 1 Then
                If IsNumeric(dgvSndExtPitchChart(counter, 0).Value) Then
                    cellValue = dgvSndExtPitchChart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            ElseIf SoundToPlay = 2 Then
                If IsNumeric(dgvSndExt2PitchChart(counter, 0).Value) Then
                    cellValue = dgvSndExt2PitchChart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            ElseIf SoundToPlay = 3 Then
                If IsNumeric(dgvSndExt3PitchChart(counter, 0).Value) Then
                    cellValue = dgvSndExt3PitchChart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            ElseIf SoundToPlay = 4 Then
                If IsNumeric(dgvSndAbExtPitchChart(counter, 0).Value) Then
                    cellValue = dgvSndAbExtPitchChart(counter, 0).Value
                Else
                    cellValue = 0
                End If
            End If
            If IsEven(counter) Then
                NewValue(RangeCount, 0) = cellValue
            Else
                NewValue(RangeCount, 1) = cellValue
                RangeCount += 1
            End If
        Next
        RPM = RPM / 100
        ' Below the first breakpoint the function returns the first point's pitch and skips
        ' interpolation.
        If RPM < NewValue(0, 0) Then
            GetPitch = NewValue(0, 1)
            Exit Function
        End If
        If RPM >= NewValue(0, 0) And RPM <= NewValue(1, 0) Then
            SampleRng1 = NewValue(0, 0)
            SampleRng2 = NewValue(1, 0)
            RngVol1 = NewValue(0, 1)
            RngVol2 = NewValue(1, 1)
        ElseIf _
            RPM > NewValue(1, 0) And NewValue(2, 0) = 0 _
            Then
            GetPitch = NewValue(1, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(1, 0) And _
            RPM <= NewValue(2, 0) _
            Then
            SampleRng1 = NewValue(1, 0)
            SampleRng2 = NewValue(2, 0)
            RngVol1 = NewValue(1, 1)
            RngVol2 = NewValue(2, 1)
        ElseIf _
            RPM > NewValue(2, 0) And NewValue(3, 0) = 0 _
            Then
            GetPitch = NewValue(2, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(2, 0) And _
            RPM <= NewValue(3, 0) _
            Then
            SampleRng1 = NewValue(2, 0)
            SampleRng2 = NewValue(3, 0)
            RngVol1 = NewValue(2, 1)
            RngVol2 = NewValue(3, 1)
        ElseIf _
            RPM > NewValue(3, 0) And NewValue(4, 0) = 0 _
            Then
            GetPitch = NewValue(3, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(3, 0) And _
            RPM <= NewValue(4, 0) _
            Then
            SampleRng1 = NewValue(3, 0)
            SampleRng2 = NewValue(4, 0)
            RngVol1 = NewValue(3, 1)
            RngVol2 = NewValue(4, 1)
        ElseIf _
            RPM > NewValue(4, 0) And NewValue(5, 0) = 0 _
            Then
            GetPitch = NewValue(4, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(4, 0) And _
            RPM <= NewValue(5, 0) _
            Then
            SampleRng1 = NewValue(4, 0)
            SampleRng2 = NewValue(5, 0)
            RngVol1 = NewValue(4, 1)
            RngVol2 = NewValue(5, 1)
        ElseIf _
            RPM > NewValue(5, 0) And NewValue(6, 0) = 0 _
            Then
            GetPitch = NewValue(5, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(5, 0) And _
            RPM <= NewValue(6, 0) _
            Then
            SampleRng1 = NewValue(5, 0)
            SampleRng2 = NewValue(6, 0)
            RngVol1 = NewValue(5, 1)
            RngVol2 = NewValue(6, 1)
        ElseIf _
            RPM > NewValue(6, 0) And NewValue(7, 0) = 0 _
            Then
            GetPitch = NewValue(6, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(6, 0) And _
            RPM <= NewValue(7, 0) _
            Then
            SampleRng1 = NewValue(6, 0)
            SampleRng2 = NewValue(7, 0)
            RngVol1 = NewValue(6, 1)
            RngVol2 = NewValue(7, 1)
        ElseIf _
            RPM > NewValue(7, 0) And NewValue(8, 0) = 0 _
            Then
            GetPitch = NewValue(7, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(7, 0) And _
            RPM <= NewValue(8, 0) _
            Then
            SampleRng1 = NewValue(7, 0)
            SampleRng2 = NewValue(8, 0)
            RngVol1 = NewValue(7, 1)
            RngVol2 = NewValue(8, 1)
        ElseIf _
            RPM > NewValue(8, 0) And NewValue(9, 0) = 0 _
            Then
            GetPitch = NewValue(8, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(8, 0) And _
            RPM <= NewValue(9, 0) _
            Then
            SampleRng1 = NewValue(8, 0)
            SampleRng2 = NewValue(9, 0)
            RngVol1 = NewValue(8, 1)
            RngVol2 = NewValue(9, 1)
        ElseIf _
            RPM > NewValue(9, 0) And NewValue(10, 0) = 0 _
            Then
            GetPitch = NewValue(9, 1)
            Exit Function
        ElseIf _
            RPM > NewValue(9, 0) And _
            RPM <= NewValue(10, 0) _
            Then
            SampleRng1 = NewValue(9, 0)
            SampleRng2 = NewValue(10, 0)
            RngVol1 = NewValue(9, 1)
            RngVol2 = NewValue(10, 1)
        ElseIf RPM > NewValue(10, 0) Then
            GetPitch = NewValue(10, 1)
            Exit Function
        Else
            GetPitch = 1
        End If
        ' Same zero-input rule as GetVolume: the first segment's pitch is returned, or 0 if none
        ' matched.
        If RPM = 0 Then
            GetPitch = RngVol1
            Exit Function
        End If
        InterpolRange = SampleRng2 - SampleRng1
        If InterpolRange = 0 Then
            GetPitch = 1
            Exit Function
        End If
        ' Same interpolation. For points (0, 0.8) and (0.5, 1.2) with slider 25: 0.25 gives perc
        ' 0.5 and range 0.4, so the result is 1.0.
        InterpolDistance = RPM - SampleRng1
        InterpolPerc = InterpolDistance / InterpolRange
        Dim Range As Single
        Range = RngVol2 - RngVol1
        GetPitch = InterpolPerc * Range + RngVol1
    End Function

    Private Function IsEven(ByVal Number As Double) As Boolean
        ' The Mod is taken on a Double, but callers only pass integer column indices.
        IsEven = (Number Mod 2 = 0)
    End Function

    Private Sub trbRpm_ValueChanged(ByVal sender As System.Object, _
                    ByVal e As System.EventArgs) Handles trbRpm.ValueChanged
        ' The target is stored before the thread starts, so a spool thread already running picks
        ' up the new target on its next pass.
        CommRpm = trbRpm.Value
        SetRpm()
    End Sub

    Private Sub SetRpm()
        ' Each trackbar change starts another spool thread, and these threads step the shared RPM
        ' field one at a time.
        trd = New Thread(New ThreadStart(AddressOf ThreadTask))
        ' Background threads do not keep the process alive when the form closes while spool
        ' threads are still queued.
        trd.IsBackground = True
        ' A fixed culture makes Format and the number-to-text concatenation in the labels use "."
        ' whatever the system locale is.
        trd.CurrentCulture = New CultureInfo("en-US")
        trd.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."
        trd.Start()
    End Sub

    Private Sub setVolume(ByVal Volume As Single)
        ' The value is passed through unchanged, so a chart value of 1 is full volume.
        Bass.BASS_ChannelSetAttribute(stream, BASSAttribute.BASS_ATTRIB_VOL, Volume)
    End Sub

    Private Sub SetFreq(ByVal Freq As Single)
        ' A factor of 0 is raised to 0.01, so the rate becomes a hundredth of the original instead
        ' of zero.
        If Freq = 0 Then
            Freq = 0.01
        End If
        Dim FreqToSet As Single
        ' For example, OrigFreq 22050 and factor 1.2 give 26460.
        FreqToSet = OrigFreq * Freq
        Bass.BASS_ChannelSetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, FreqToSet)
    End Sub

    Public Sub StopSound()
        ' Only an active stream is stopped and freed, and only then is FreeMe called.
        If (Bass.BASS_ChannelIsActive(stream)) Then
            Bass.BASS_ChannelStop(stream)
            Bass.BASS_StreamFree(stream)
            Bass.FreeMe()
        End If
    End Sub

    Private Sub SetLabel(ByVal Lbl As Label, ByVal Text As String)
        ' The spool thread's label text is set on the UI thread. A label with no window yet (the
        ' designer's first slider value already starts a thread) has none to post to, nor to paint.
        If Lbl.IsHandleCreated Then
            ' BeginInvoke queues the update without waiting, so the spool thread keeps its step
            ' timing.
            Lbl.BeginInvoke(New Action(Sub() Lbl.Text = Text))
        Else
            Lbl.Text = Text
        End If
    End Sub

    Private Sub ThreadTask()
        ' One spool thread at a time steps the shared RPM and Sleep; a thread started by a later
        ' slider change waits here, then moves on from where the last one stopped.
        SyncLock SpoolLock
            Dim Diff As Single
            Diff = 1
            ' Diff is measured before each step, so the loop always runs at least once and its
            ' last step can overshoot by up to 0.1. RPM is snapped to the target after the loop.
            Do Until Diff < 0.05
                Diff = Math.Abs(RPM - CommRpm)
                ' Direction is decided on every pass against the current CommRpm, so a new slider
                ' value in mid-run reverses or extends the spool.
                If RPM > CommRpm Then
                    RPM -= 0.1
                    If RPM < 70 Then
                        Sleep = FlameoutSpool
                    Else
                        Sleep = NormalSpool
                    End If
                Else
                    RPM += 0.1
                    If RPM < 25 Then
                        Sleep = JsfSpoolUp
                    ElseIf RPM < 70 Then
                        Sleep = LightupSpool
                    Else
                        Sleep = NormalSpool
                    End If
                End If
                SetLabel(lblRpmVal, Format(RPM, "#0.0") & "%")
                Dim NewVolume, NewPitch As Single
                ' When a chart is off, the thread leaves the volume or rate as it was set at play
                ' time. NewVolume and NewPitch are then unused.
                If numVol = 0 Then
                    NewVolume = 1
                Else
                    NewVolume = GetVolume(RPM)
                    SetLabel(lblVolumeVal, "Volume: " & Math.Round((NewVolume * 100), 0) & "%")
                    setVolume(NewVolume)
                End If
                If numPitch = 0 Then
                    NewPitch = 1
                Else
                    NewPitch = GetPitch(RPM)
                    SetLabel(lblPitchValue, "Pitch: " & Math.Round(NewPitch, 2))
                    SetFreq(NewPitch)
                End If
                ' Each 0.1 step waits the spool value times 10 ms. With NormalSpool 2, going from
                ' 70 to 80 takes 100 steps of 20 ms, about 2 seconds.
                Sleep *= 10
                Thread.Sleep(CInt(Sleep))
            Loop
            ' After the loop, RPM is set exactly to the target, and the label, volume and pitch
            ' are applied once more at that value.
            RPM = CommRpm
            SetLabel(lblRpmVal, Format(RPM, "#0.0") & "%")
            Dim NewVolume2, NewPitch2 As Single
            If numVol = 0 Then
                NewVolume2 = 1
            Else
                NewVolume2 = GetVolume(RPM)
                SetLabel(lblVolumeVal, "Volume: " & Math.Round((NewVolume2 * 100), 0) & "%")
                setVolume(NewVolume2)
            End If
            If numPitch = 0 Then
                NewPitch2 = 1
            Else
                NewPitch2 = GetPitch(RPM)
                SetLabel(lblPitchValue, "Pitch: " & Math.Round(NewPitch2, 2))
                SetFreq(NewPitch2)
            End If
        End SyncLock
    End Sub

#End Region

End Class
