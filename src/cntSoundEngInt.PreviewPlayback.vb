' Previews engine sounds against a simulated RPM slider on the test tab, using BASS for playback.
' Three buttons start or stop a looping stream for the file picked in their combo box, and each
' start sets SoundToPlay to choose which volume and pitch grids later lookups read. Each slider
' change starts a background thread that steps the shared RPM toward the commanded value in 0.1
' steps, pausing per step by the spool fields. At every step it interpolates volume and pitch from
' the grids and applies them to the one shared stream. Labels are written through SetLabel so the
' worker thread never sets them directly once they have a window.
Imports System.Threading
Imports System.Globalization
Imports Un4seen.Bass

Partial Public Class cntSoundEngInt
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' RPM as stepped so far by the spool thread, in the slider's units. It is changed only inside
    ''' the SpoolLock block of ThreadTask, so each new thread continues from where the last stopped.
    ''' GetVolume and GetPitch take a parameter of the same name that hides this field.
    ''' </summary>
    Private RPM As Single
    ''' <summary>
    ''' Commanded RPM, written by the slider handler on the UI thread and read again on every pass
    ''' of the spool loop, so a newer value can change a loop already running.
    ''' </summary>
    Private CommRpm As Single

    ''' <summary>
    ''' Holds only the most recently started spool thread; earlier threads keep running or waiting
    ''' on SpoolLock until they end.
    ''' </summary>
    Private trd As Thread
    Private ReadOnly SpoolLock As New Object
    ''' <summary>
    ''' Per-step pause chosen from the spool fields on each pass; it is multiplied by 10 before it
    ''' is passed to Thread.Sleep, which takes milliseconds.
    ''' </summary>
    Private Sleep As Single

    ''' <summary>
    ''' Pause used at or above RPM 70, whether RPM rises or falls; LightupSpool serves rising RPM
    ''' from 25 up to 70, FlameoutSpool falling RPM below 70, and JsfSpoolUp rising RPM below 25.
    ''' </summary>
    Public NormalSpool As Single
    Public LightupSpool As Single
    Public FlameoutSpool As Single
    Public JsfSpoolUp As Single

#Region "Test Engine Tab"

    ''' <summary>
    ''' Acts as a toggle: if the shared stream is playing it is stopped and freed and nothing else
    ''' happens; otherwise BASS is set up again, the file is opened looping and played, and volume
    ''' and pitch for the current slider value are applied at once.
    ''' </summary>
    Private Sub btnSndInt3_Click(sender As Object, e As EventArgs) Handles btnSndInt3.Click

        SoundToPlay = 3

        GetVolume(trbRpm.Value)

        If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then

            StopSound()
            Exit Sub

        End If

        ' The directory and the combo text are joined as they are, with no separator added between
        ' them.
        Dim strfilename As String = fclsMain.sounddir & cboSndInt3.Text
        Dim clsid As Guid
        ' Opens the default output device (-1) at 44100 Hz on each start; StopSound frees BASS
        ' again, so every start is paired with a fresh init.
        Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
        stream = Bass.BASS_StreamCreateFile(strfilename, 0, 0, BASSFlag.BASS_SAMPLE_LOOP)
        ' Stores the file's own sample rate in OrigFreq; SetFreq scales from it, so a pitch of 1
        ' plays the file at its recorded speed.
        Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
        Bass.BASS_ChannelPlay(stream, False)

        'get Vol & display it
        numVol = Convert.ToInt32(numSndInt3Chart.Value)
        Dim VolCalc As Single

        ' A zero in the chart field switches the volume curve off and full volume 1 is used;
        ' numVol stays set, so the spool thread also skips volume while it is zero.
        If numVol = 0 Then

            VolCalc = 1

        Else

            VolCalc = GetVolume(trbRpm.Value)

        End If

        'get Pitch & display it
        numPitch = Convert.ToInt32(numSndInt3PitchChart.Value)
        Dim PitchCalc As Single

        If numPitch = 0 Then

            PitchCalc = 1

        Else

            PitchCalc = GetPitch(trbRpm.Value)

        End If

        ' Volume is shown as a percent, so 0.75 appears as "Volume: 75%"; pitch is shown as a
        ' factor to two decimals.
        lblVolumeVal.Text = "Volume: " & Math.Round(VolCalc * 100, 0) & "%"
        lblPitchValue.Text = "Pitch: " & Math.Round(PitchCalc, 2)

        'apply vol & pitch
        setVolume(VolCalc)
        SetFreq(PitchCalc)

    End Sub

    ''' <summary>
    ''' Same toggle as btnSndInt3_Click, but SoundToPlay 4 makes the lookups read the AbInt volume
    ''' and pitch grids.
    ''' </summary>
    Private Sub btnSndAbInt_Click(sender As Object, e As EventArgs) Handles btnSndAbInt.Click

        SoundToPlay = 4

        GetVolume(trbRpm.Value)

        If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then

            StopSound()
            Exit Sub

        End If

        Dim strfilename As String = fclsMain.sounddir & cboSndAbInt.Text
        Dim clsid As Guid
        Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
        stream = Bass.BASS_StreamCreateFile(strfilename, 0, 0, BASSFlag.BASS_SAMPLE_LOOP)
        Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
        Bass.BASS_ChannelPlay(stream, False)

        'get Vol & display it
        numVol = Convert.ToInt32(numSndAbIntChart.Value)
        Dim VolCalc As Single

        If numVol = 0 Then

            VolCalc = 1

        Else

            VolCalc = GetVolume(trbRpm.Value)

        End If

        'get Pitch & display it
        numPitch = Convert.ToInt32(numSndAbIntPitchChart.Value)
        Dim PitchCalc As Single

        If numPitch = 0 Then

            PitchCalc = 1

        Else

            PitchCalc = GetPitch(trbRpm.Value)

        End If

        lblVolumeVal.Text = "Volume: " & Math.Round(VolCalc * 100, 0) & "%"
        lblPitchValue.Text = "Pitch: " & Math.Round(PitchCalc, 2)

        'apply vol & pitch
        setVolume(VolCalc)
        SetFreq(PitchCalc)

    End Sub

    ''' <summary>
    ''' Same toggle again, with SoundToPlay 5 selecting the AbInt2 grids.
    ''' </summary>
    Private Sub btnSndAbInt2_Click(sender As Object, e As EventArgs) Handles btnSndAbInt2.Click

        SoundToPlay = 5

        GetVolume(trbRpm.Value)

        If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then

            StopSound()
            Exit Sub

        End If

        Dim strfilename As String = fclsMain.sounddir & cboSndAbInt2.Text
        Dim clsid As Guid
        Bass.BASS_Init(-1, 44100, BASSInit.BASS_DEVICE_CPSPEAKERS, IntPtr.Zero, clsid)
        stream = Bass.BASS_StreamCreateFile(strfilename, 0, 0, BASSFlag.BASS_SAMPLE_LOOP)
        Bass.BASS_ChannelGetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, OrigFreq)
        Bass.BASS_ChannelPlay(stream, False)

        'get Vol & display it
        numVol = Convert.ToInt32(numSndAbInt2Chart.Value)
        Dim VolCalc As Single

        If numVol = 0 Then

            VolCalc = 1

        Else

            VolCalc = GetVolume(trbRpm.Value)

        End If

        'get Pitch & display it
        numPitch = Convert.ToInt32(numSndAbInt2PitchChart.Value)
        Dim PitchCalc As Single

        If numPitch = 0 Then

            PitchCalc = 1

        Else

            PitchCalc = GetPitch(trbRpm.Value)

        End If

        lblVolumeVal.Text = "Volume: " & Math.Round(VolCalc * 100, 0) & "%"
        lblPitchValue.Text = "Pitch: " & Math.Round(PitchCalc, 2)

        'apply vol & pitch
        setVolume(VolCalc)
        SetFreq(PitchCalc)

    End Sub

    ''' <summary>
    ''' Any change to a sound's text box refreshes the tool tip.
    ''' </summary>
    Private Sub txtSndInt_TextChanged(sender As Object, e As EventArgs) Handles txtSndInt.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndInt2_TextChanged(sender As Object, e As EventArgs) Handles txtSndInt2.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndInt3_TextChanged(sender As Object, e As EventArgs) Handles txtSndInt3.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndAbInt_TextChanged(sender As Object, e As EventArgs) Handles txtSndAbInt.TextChanged
        SetToolTip()
    End Sub

    Private Sub txtSndAbInt2_TextChanged(sender As Object, e As EventArgs) Handles txtSndAbInt2.TextChanged
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Resets all five sounds: text boxes emptied, combos set to default sound names taken from
    ''' fclsMain by index, chart switches set to 0, and each of the ten grids cleared down to a
    ''' single empty row 0.
    ''' </summary>
    Sub ClearSound()
        txtSndInt.Text = ""
        txtSndInt2.Text = ""
        txtSndInt3.Text = ""
        txtSndAbInt.Text = ""
        txtSndAbInt2.Text = ""
        cboSndInt.Text = fclsMain.GetSoundName(34)
        cboSndInt2.Text = fclsMain.GetSoundName(278)
        cboSndInt3.Text = fclsMain.GetSoundName(303)
        cboSndAbInt.Text = fclsMain.GetSoundName(40)
        cboSndAbInt2.Text = fclsMain.GetSoundName(297)
        numSndAbIntChart.Value = 0
        numSndAbIntPitchChart.Value = 0
        numSndAbInt2Chart.Value = 0
        numSndAbInt2PitchChart.Value = 0
        numSndIntChart.Value = 0
        numSndIntPitchChart.Value = 0
        numSndInt2Chart.Value = 0
        numSndInt2PitchChart.Value = 0
        numSndInt3Chart.Value = 0
        numSndInt3PitchChart.Value = 0
        ' GetVolume and GetPitch read columns 0 to 19 of row 0, so every grid must have row 0 and
        ' at least 20 columns after this reset.
        dgvSndIntChart.Rows.Clear()
        dgvSndIntPitchChart.Rows.Clear()
        dgvSndInt2Chart.Rows.Clear()
        dgvSndInt2PitchChart.Rows.Clear()
        dgvSndInt3Chart.Rows.Clear()
        dgvSndInt3PitchChart.Rows.Clear()
        dgvSndAbIntChart.Rows.Clear()
        dgvSndAbIntPitchChart.Rows.Clear()
        dgvSndAbInt2Chart.Rows.Clear()
        dgvSndAbInt2PitchChart.Rows.Clear()
        ' Each chart keeps its points in row 0. Mono's grid holds no values in the row for new
        ' entries, so row 0 is added as a row of its own.
        For Each dgv As DataGridView In {dgvSndIntChart, dgvSndIntPitchChart, dgvSndInt2Chart, dgvSndInt2PitchChart, dgvSndInt3Chart, dgvSndInt3PitchChart, dgvSndAbIntChart, dgvSndAbIntPitchChart, dgvSndAbInt2Chart, dgvSndAbInt2PitchChart}
            dgv.Rows.Add()
        Next
        txtSndAbInt.Text = ""
        txtSndAbInt2.Text = ""
        txtSndInt.Text = ""
        txtSndInt2.Text = ""
        txtSndInt3.Text = ""
    End Sub

    ''' <summary>
    ''' Builds a ten-point curve from row 0 of the volume grid chosen by SoundToPlay, with even
    ''' columns as RPM points and odd columns as values, then interpolates linearly between the two
    ''' points around RPM/100.
    ''' </summary>
    Private Function GetVolume(ByVal RPM As Single) As Single

        Dim volume As Single

        GetVolume = 1

        Dim steps As Integer
        Dim highRpm As Single
        Dim lowRpm As Single
        Dim rpmSpan As Single
        Dim fraction As Single

        ' Eleven rows, but only rows 0 to 9 get filled from the 20 cells, so row 10 always stays
        ' 0.
        Dim Chart(10, 1) As Single
        steps = 0

        Dim lowValue As Single
        Dim pointValue As Single
        Dim valueSpan As Single

        For i = 0 To 19

            If SoundToPlay = 1 Then

                ' A blank or non-numeric cell counts as 0, which also makes unused trailing points
                ' read as 0.
                If IsNumeric(dgvSndIntChart.Item(i, 0).Value) Then

                    pointValue = dgvSndIntChart.Item(i, 0).Value

                Else

                    pointValue = 0

                End If

            ElseIf SoundToPlay = 2 Then

                If IsNumeric(dgvSndInt2Chart.Item(i, 0).Value) Then

                    pointValue = dgvSndInt2Chart.Item(i, 0).Value

                Else

                    pointValue = 0

                End If

            ElseIf SoundToPlay = 3 Then

                If IsNumeric(dgvSndInt3Chart.Item(i, 0).Value) Then

                    pointValue = dgvSndInt3Chart.Item(i, 0).Value

                Else

                    pointValue = 0

                End If

            ElseIf SoundToPlay = 4 Then

                If IsNumeric(dgvSndAbIntChart.Item(i, 0).Value) Then

                    pointValue = dgvSndAbIntChart.Item(i, 0).Value

                Else

                    pointValue = 0

                End If

            ElseIf SoundToPlay = 5 Then

                If IsNumeric(dgvSndAbInt2Chart.Item(i, 0).Value) Then

                    pointValue = dgvSndAbInt2Chart.Item(i, 0).Value

                Else

                    pointValue = 0

                End If

            End If

            If IsEven(i) Then

                Chart(steps, 0) = pointValue

            Else

                Chart(steps, 1) = pointValue

                steps = steps + 1

            End If

        Next

        ' Chart RPM points are in hundredths of the slider value: RPM 75 is looked up as 0.75.
        RPM = RPM / 100

        'comparing RPM graph
        If RPM >= Chart(0, 0) And RPM <= Chart(1, 0) Then

            lowRpm = Chart(0, 0)
            highRpm = Chart(1, 0)
            lowValue = Chart(0, 1)
            pointValue = Chart(1, 1)

        ElseIf RPM > Chart(1, 0) And RPM <= Chart(2, 0) Then

            lowRpm = Chart(1, 0)
            highRpm = Chart(2, 0)
            lowValue = Chart(1, 1)
            pointValue = Chart(2, 1)

        ElseIf RPM > Chart(2, 0) And RPM <= Chart(3, 0) Then

            lowRpm = Chart(2, 0)
            highRpm = Chart(3, 0)
            lowValue = Chart(2, 1)
            pointValue = Chart(3, 1)

        ElseIf RPM > Chart(3, 0) And RPM <= Chart(4, 0) Then

            lowRpm = Chart(3, 0)
            highRpm = Chart(4, 0)
            lowValue = Chart(3, 1)
            pointValue = Chart(4, 1)

        ElseIf RPM > Chart(4, 0) And RPM <= Chart(5, 0) Then

            lowRpm = Chart(4, 0)
            highRpm = Chart(5, 0)
            lowValue = Chart(4, 1)
            pointValue = Chart(5, 1)

        ElseIf RPM > Chart(5, 0) And RPM <= Chart(6, 0) Then

            lowRpm = Chart(5, 0)
            highRpm = Chart(6, 0)
            lowValue = Chart(5, 1)
            pointValue = Chart(6, 1)

        ElseIf RPM > Chart(6, 0) And RPM <= Chart(7, 0) Then

            lowRpm = Chart(6, 0)
            highRpm = Chart(7, 0)
            lowValue = Chart(6, 1)
            pointValue = Chart(7, 1)

        ElseIf RPM > Chart(7, 0) And RPM <= Chart(8, 0) Then

            lowRpm = Chart(7, 0)
            highRpm = Chart(8, 0)
            lowValue = Chart(7, 1)
            pointValue = Chart(8, 1)

        ElseIf RPM > Chart(8, 0) And RPM <= Chart(9, 0) Then

            lowRpm = Chart(8, 0)
            highRpm = Chart(9, 0)
            lowValue = Chart(8, 1)
            pointValue = Chart(9, 1)

        ElseIf RPM > Chart(9, 0) And RPM <= Chart(10, 0) Then

            lowRpm = Chart(9, 0)
            highRpm = Chart(10, 0)
            lowValue = Chart(9, 1)
            pointValue = Chart(10, 1)

        ElseIf RPM > Chart(10, 0) Then

            lowRpm = Chart(10, 0)
            highRpm = Chart(10, 0)
            lowValue = Chart(10, 1)
            pointValue = Chart(10, 1)

        Else

            ' Below the first point, the ends and values stay 0, so a non-zero RPM also leaves
            ' through the zero-span check with 1.
            volume = 1

        End If

        ' RPM 0 returns the low value of the matched segment; that is the first point's value only
        ' when the first point sits at 0, and 0 otherwise.
        If RPM = 0 Then

            volume = lowValue
            Return volume

        End If

        rpmSpan = highRpm - lowRpm

        If rpmSpan = 0 Then

            volume = 1
            Return volume

        End If

        ' Example: points (0.5, 0.4) and (1.0, 1.0) with RPM 75 give fraction (0.75 - 0.5) / 0.5 =
        ' 0.5 and volume 0.4 + 0.5 * 0.6 = 0.7.
        fraction = (RPM - lowRpm) / rpmSpan
        valueSpan = pointValue - lowValue
        volume = fraction * valueSpan + lowValue

        Return volume

    End Function

    ''' <summary>
    ''' Same pairing as GetVolume but from the pitch grids, and it holds values flat outside the
    ''' filled points instead of returning 1: below the first point it returns the first value, and
    ''' past the last filled point it returns that point's value.
    ''' </summary>
    Private Function GetPitch(ByVal RPM As Single) As Single

        Dim pitch As Single

        GetPitch = 1

        Dim steps As Integer
        Dim highRpm As Single
        Dim lowRpm As Single
        Dim rpmSpan As Single
        Dim fraction As Single

        Dim Chart(10, 1) As Single
        steps = 0

        Dim lowValue As Single
        Dim highValue As Single
        Dim valueSpan As Single
        Dim cellValue As Single


        For i = 0 To 19

            If SoundToPlay = 1 Then

                If IsNumeric(dgvSndIntPitchChart.Item(i, 0).Value) Then

                    cellValue = dgvSndIntPitchChart.Item(i, 0).Value

                Else

                    cellValue = 0

                End If

            ElseIf SoundToPlay = 2 Then

                If IsNumeric(dgvSndInt2PitchChart.Item(i, 0).Value) Then

                    cellValue = dgvSndInt2PitchChart.Item(i, 0).Value

                Else

                    cellValue = 0

                End If

            ElseIf SoundToPlay = 3 Then

                If IsNumeric(dgvSndInt3PitchChart.Item(i, 0).Value) Then

                    cellValue = dgvSndInt3PitchChart.Item(i, 0).Value

                Else

                    cellValue = 0

                End If

            ElseIf SoundToPlay = 4 Then

                If IsNumeric(dgvSndAbIntPitchChart.Item(i, 0).Value) Then

                    cellValue = dgvSndAbIntPitchChart.Item(i, 0).Value

                Else

                    cellValue = 0

                End If

            ElseIf SoundToPlay = 5 Then

                If IsNumeric(dgvSndAbInt2PitchChart.Item(i, 0).Value) Then

                    cellValue = dgvSndAbInt2PitchChart.Item(i, 0).Value

                Else

                    cellValue = 0

                End If

            End If
           
            If IsEven(i) Then

                Chart(steps, 0) = cellValue

            Else

                Chart(steps, 1) = cellValue

                steps = steps + 1

            End If

        Next

        RPM = RPM / 100

        ' Ends early with the first point's value for any RPM under the first point.
        If RPM < Chart(0, 0) Then

            GetPitch = Chart(0, 1)
            Exit Function

        ElseIf RPM >= Chart(0, 0) And RPM <= Chart(1, 0) Then

            lowRpm = Chart(0, 0)
            highRpm = Chart(1, 0)
            lowValue = Chart(0, 1)
            highValue = Chart(1, 1)

        ElseIf RPM > Chart(1, 0) And Chart(2, 0) = 0 Then

            GetPitch = Chart(1, 1)
            Exit Function

        ElseIf RPM > Chart(1, 0) And RPM <= Chart(2, 0) Then

            lowRpm = Chart(1, 0)
            highRpm = Chart(2, 0)
            lowValue = Chart(1, 1)
            highValue = Chart(2, 1)

        ElseIf RPM > Chart(2, 0) And Chart(3, 0) = 0 Then

            GetPitch = Chart(2, 1)
            Exit Function

        ElseIf RPM > Chart(2, 0) And RPM <= Chart(3, 0) Then

            lowRpm = Chart(2, 0)
            highRpm = Chart(3, 0)
            lowValue = Chart(2, 1)
            highValue = Chart(3, 1)

        ElseIf RPM > Chart(3, 0) And Chart(4, 0) = 0 Then

            GetPitch = Chart(3, 1)
            Exit Function

        ElseIf RPM > Chart(3, 0) And RPM <= Chart(4, 0) Then

            lowRpm = Chart(3, 0)
            highRpm = Chart(4, 0)
            lowValue = Chart(3, 1)
            highValue = Chart(4, 1)

        ElseIf RPM > Chart(4, 0) And Chart(5, 0) = 0 Then

            GetPitch = Chart(4, 1)
            Exit Function

        ElseIf RPM > Chart(4, 0) And RPM <= Chart(5, 0) Then

            lowRpm = Chart(4, 0)
            highRpm = Chart(5, 0)
            lowValue = Chart(4, 1)
            highValue = Chart(5, 1)

        ElseIf RPM > Chart(5, 0) And Chart(6, 0) = 0 Then

            GetPitch = Chart(5, 1)
            Exit Function

        ElseIf RPM > Chart(5, 0) And RPM <= Chart(6, 0) Then

            lowRpm = Chart(5, 0)
            highRpm = Chart(6, 0)
            lowValue = Chart(5, 1)
            highValue = Chart(6, 1)

        ElseIf RPM > Chart(6, 0) And Chart(7, 0) = 0 Then

            GetPitch = Chart(6, 1)
            Exit Function

        ElseIf RPM > Chart(6, 0) And RPM <= Chart(7, 0) Then

            lowRpm = Chart(6, 0)
            highRpm = Chart(7, 0)
            lowValue = Chart(6, 1)
            highValue = Chart(7, 1)

        ElseIf RPM > Chart(7, 0) And Chart(8, 0) = 0 Then

            GetPitch = Chart(7, 1)
            Exit Function

        ElseIf RPM > Chart(7, 0) And RPM <= Chart(8, 0) Then

            lowRpm = Chart(7, 0)
            highRpm = Chart(8, 0)
            lowValue = Chart(7, 1)
            highValue = Chart(8, 1)

        ElseIf RPM > Chart(8, 0) And Chart(9, 0) = 0 Then

            GetPitch = Chart(8, 1)
            Exit Function

        ElseIf RPM > Chart(8, 0) And RPM <= Chart(9, 0) Then

            lowRpm = Chart(8, 0)
            highRpm = Chart(9, 0)
            lowValue = Chart(8, 1)
            highValue = Chart(9, 1)

        ElseIf RPM > Chart(9, 0) And Chart(10, 0) = 0 Then

            GetPitch = Chart(9, 1)
            Exit Function

        ElseIf RPM > Chart(9, 0) And RPM <= Chart(10, 0) Then

            lowRpm = Chart(9, 0)
            highRpm = Chart(10, 0)
            lowValue = Chart(9, 1)
            highValue = Chart(10, 1)

        ElseIf RPM > Chart(10, 0) Then

            GetPitch = Chart(10, 1)
            Exit Function

        Else

            pitch = 1

        End If

        If RPM = 0 Then

            pitch = lowValue
            Return pitch

        End If

        rpmSpan = highRpm - lowRpm

        ' Two points at the same RPM give no slope, and the result is 1 rather than either value.
        If rpmSpan = 0 Then

            GetPitch = 1
            Return GetPitch

        End If

        fraction = (RPM - lowRpm) / rpmSpan
        valueSpan = highValue - lowValue
        pitch = fraction * valueSpan + lowValue

        Return pitch

    End Function

    ''' <summary>
    ''' Decides which grid column is an RPM point (even) and which is a value (odd) while the grid
    ''' is paired up.
    ''' </summary>
    Private Function IsEven(ByVal Number As Double) As Boolean
        IsEven = Number Mod 2 = 0
    End Function

    ''' <summary>
    ''' Each slider move stores the new target and starts another spool thread; these threads queue
    ''' on SpoolLock rather than run together.
    ''' </summary>
    Private Sub trbRpm_ValueChanged(sender As Object, e As EventArgs) Handles trbRpm.ValueChanged

        CommRpm = trbRpm.Value
        SetRpm()

    End Sub

    Private Sub SetRpm()

        'creating thread
        trd = New Thread(AddressOf ThreadTask)
        trd.IsBackground = True
        ' The thread formats the RPM, volume and pitch label text, so this culture, with "." as
        ' the decimal separator, sets how those numbers are written.
        trd.CurrentCulture = New System.Globalization.CultureInfo("en-US")
        trd.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."
        trd.Start()

    End Sub

    ''' <summary>
    ''' Volume is the BASS level factor, so 1 is full volume.
    ''' </summary>
    Private Sub setVolume(ByVal Volume As Single)
        Bass.BASS_ChannelSetAttribute(stream, BASSAttribute.BASS_ATTRIB_VOL, Volume)
    End Sub

    ''' <summary>
    ''' Scales the stream's playback rate from OrigFreq by the pitch factor, so a 44100 Hz file at
    ''' pitch 1.2 plays at 52920 Hz.
    ''' </summary>
    Private Sub SetFreq(ByVal Freq As Single)

        ' A zero pitch is raised to 0.01 so the rate passed to BASS is never 0.
        If Freq = 0 Then

            Freq = 0.01

        End If

        Dim NewFreq As Single = OrigFreq * Freq
        Bass.BASS_ChannelSetAttribute(stream, BASSAttribute.BASS_ATTRIB_FREQ, NewFreq)

    End Sub


    ''' <summary>
    ''' Acts only while the stream is not stopped: it stops the stream, frees it, then frees BASS so
    ''' the next button start can set everything up again from scratch.
    ''' </summary>
    Sub StopSound()
        If Bass.BASS_ChannelIsActive(stream) <> BASSActive.BASS_ACTIVE_STOPPED Then
            Bass.BASS_ChannelStop(stream)
            Bass.BASS_StreamFree(stream)
            Bass.FreeMe()
        End If
    End Sub

    ''' <summary>
    ''' Sets a label from the spool thread on the UI thread. A label with no window yet (the
    ''' designer's first slider value already starts a thread) has none to post to, nor to paint.
    ''' </summary>
    Private Sub SetLabel(ByVal Lbl As Label, ByVal Text As String)

        If Lbl.IsHandleCreated Then

            ' BeginInvoke queues the update and returns at once, so the spool loop does not wait
            ' on the UI thread for its label updates.
            Lbl.BeginInvoke(New Action(Sub() Lbl.Text = Text))

        Else

            Lbl.Text = Text

        End If

    End Sub

    ''' <summary>
    ''' Moves RPM toward CommRpm by 0.1 per pass, updating the RPM label and, where their charts are
    ''' on, the volume and pitch, and sleeping between passes; it ends by setting RPM to the exact
    ''' target and applying it once more.
    ''' </summary>
    Private Sub ThreadTask()

        ' One spool thread at a time steps the shared RPM and Sleep; a thread started by a later
        ' slider change waits here, then moves on from where the last one stopped.
        SyncLock SpoolLock

            Dim RpmDiff As Single
            Dim volume As Single
            Dim PitchCalc As Single

            ' Starting at 1 makes the loop run at least once; the real difference is measured
            ' inside.
            RpmDiff = 1

            Do While RpmDiff >= 0.05

                ' The gap is taken before the step, so the pass that finds it below 0.05 still
                ' moves RPM one more 0.1, and the loop ends after that pass.
                RpmDiff = Math.Abs(RPM - CommRpm)

                ' When RPM equals CommRpm the else branch runs, so an already-reached target still
                ' gets one upward step before the final snap.
                If RPM > CommRpm Then

                    RPM = RPM - 0.1

                    ' Pause thresholds are compared against RPM after this step has been applied.
                    If RPM < 70 Then

                        Sleep = FlameoutSpool

                    Else

                        Sleep = NormalSpool

                    End If

                Else

                    RPM = RPM + 0.1

                    If RPM < 25 Then

                        Sleep = JsfSpoolUp

                    ElseIf RPM < 70 Then

                        Sleep = LightupSpool

                    Else

                        Sleep = NormalSpool

                    End If

                End If

                SetLabel(lblRpmVal, Format(RPM, "#0.0") & "%")

                ' With the volume chart off, neither the stream volume nor its label is touched,
                ' so whatever volume was last set stays in place.
                If numVol = 0 Then

                    volume = 1

                Else

                    volume = GetVolume(RPM)
                    SetLabel(lblVolumeVal, "Volume: " & Math.Round(volume * 100, 0) & "%")
                    setVolume(volume)

                End If

                If numPitch = 0 Then

                    PitchCalc = 1

                Else

                    PitchCalc = GetPitch(RPM)
                    SetLabel(lblPitchValue, "Pitch: " & Math.Round(PitchCalc, 2))
                    SetFreq(PitchCalc)

                End If

                ' Every pass sets Sleep again before this scaling, so the factor of 10 never
                ' compounds: a NormalSpool of 2 gives 20 ms per 0.1 step.
                Sleep = Sleep * 10

                Thread.Sleep(Sleep)

            Loop


            'now just set the final value
            RPM = CommRpm
            SetLabel(lblRpmVal, Format(RPM, "#0.0") & "%")

            ' The final value is applied through the same lookups, so the label and stream end
            ' exactly at the target; a thread still waiting on the lock then starts from this RPM.
            If numVol = 0 Then

                volume = 1

            Else

                volume = GetVolume(RPM)
                SetLabel(lblVolumeVal, "Volume: " & Math.Round(volume * 100, 0) & "%")
                setVolume(volume)

            End If

            If numPitch = 0 Then

                PitchCalc = 1

            Else

                PitchCalc = GetPitch(RPM)
                SetLabel(lblPitchValue, "Pitch: " & Math.Round(PitchCalc, 2))
                SetFreq(PitchCalc)

            End If

        End SyncLock

    End Sub

#End Region

End Class
