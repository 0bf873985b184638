Imports Un4seen.Bass

''' <summary>The four sound tabs: lists, reading and writing the sound sections, previews.</summary>
Public Class SoundTests

    ''' <summary>
    ''' sample.dat in the aircraft folder is only read here; edited versions go to temp folders.
    ''' </summary>
    Private Shared ReadOnly Sample As String = Path.Combine(TestApp.AircraftDir(), "sample.dat")

    ''' <summary>Writes a silent 8 kHz mono 8-bit WAV file of the given length into dir.</summary>
    Private Shared Function WriteWav(dir As String, name As String, seconds As Double) As String
        ' One byte per sample at 8000 samples a second, so n is also the data length in bytes: 0.3
        ' s gives 2400.
        Dim n = CInt(8000 * seconds)
        Using w As New BinaryWriter(File.Create(Path.Combine(dir, name)))
            ' The RIFF size is 36 + n: 4 bytes for WAVE, 24 for the fmt chunk with its header, and
            ' 8 for the data chunk header.
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + n) : w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            ' fmt chunk: size 16, PCM format 1, one channel, 8000 samples/s, 8000 bytes/s (8000 ×
            ' 1 channel × 1 byte), block align 1, 8 bits per sample.
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
            ' The data chunk holds n zero bytes.
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(n) : w.Write(New Byte(n - 1) {})
        End Using
        ' Only the file name is returned, since the previews look the name up under sounddir.
        Return name
    End Function

    Private Shared Function Playing(handle As Integer) As Boolean
        ' Any state but stopped counts, so a paused or stalled channel also reads as playing.
        Return Bass.BASS_ChannelIsActive(handle) <> BASSActive.BASS_ACTIVE_STOPPED
    End Function

    ''' <summary>Runs a preview test with sounddir pointing at dir (and the cntSound previews enabled), then restores both.</summary>
    Private Shared Sub WithSoundDir(dir As String, body As Action)
        ' All three fields are saved first because the body and this helper change them on the
        ' shared main form.
        Dim oldDir = TestApp.Main.sounddir, oldTable = TestApp.Main.blnSoundTable, oldList = TestApp.Main.arrF4sndtbl
        Try
            ' A separator is appended so that sounddir followed by a file name forms a path.
            TestApp.Main.sounddir = dir & Path.DirectorySeparatorChar
            ' Both statements after Then belong to the single-line If: when no table is loaded, an
            ' empty table is put in place and the flag set, so the previews run.
            If Not oldTable Then TestApp.Main.arrF4sndtbl = {} : TestApp.Main.blnSoundTable = True
            body()
        Finally
            ' StopAllSounds sits in Finally so a sound from a failed test does not play on into
            ' the next one.
            TestApp.CallPrivate(TestApp.Main, "StopAllSounds")
            TestApp.Main.sounddir = oldDir : TestApp.Main.blnSoundTable = oldTable : TestApp.Main.arrF4sndtbl = oldList
        End Try
    End Sub

    <Fact>
    Public Sub StartFillsEverySoundList()
        TestApp.Run(Sub()
                        Dim m = TestApp.Main
                        Dim lists As ComboBox() = {m.cntSound.cboSndGunStart, m.cntSoundEngExt.cboSndExt, m.cntSoundEngExt.cboSndAbExt, m.cntSoundEngInt.cboSndInt, m.cntSoundAero.cboSndAero4}
                        For Each cbo In lists
                            ' With a sound table, each combo must hold the first word of every
                            ' table line; without one, the lists are numeric and must include 400.
                            If m.blnSoundTable Then
                                For Each line In m.arrF4sndtbl
                                    Assert.Contains(m.FirstWord(line), cbo.Items.Cast(Of Object).Select(Function(o) CStr(o)))
                                Next
                            Else
                                Assert.Contains(CObj(400), cbo.Items.Cast(Of Object))
                            End If
                        Next
                        ' cboSndExt3 holds one item more than the table has lines, or 402 items
                        ' when no table is loaded.
                        Assert.Equal(If(m.blnSoundTable, m.arrF4sndtbl.Length + 1, 402), m.cntSoundEngExt.cboSndExt3.Items.Count)
                        ' Showing its tab loads the internal engine tab, which starts its RPM slider at 70.
                        m.tabModelType.SelectedTab = m.tabOldFm
                        m.tabMain.SelectedTab = m.tabSoundEngInt
                        Application.DoEvents()
                        Assert.Equal(70, m.cntSoundEngInt.trbRpm.Value)
                    End Sub)
    End Sub

    ''' <summary>sample.dat with a pitch chart, a speed chart and a G chart added to its sound sections.</summary>
    Private Shared Function SampleWithCharts() As String
        Dim lines = File.ReadAllLines(Sample).ToList()
        ' The pitch chart goes right after the sndExtChart line: its leading 2 is the point count
        ' and the four numbers after it fill columns 0 to 3 of the chart's row, so column 3 holds
        ' 1.2.
        lines.Insert(lines.FindIndex(Function(l) l.StartsWith("sndExtChart ")) + 1, "sndExtPitchChart 2 0 0.8 100 1.2")
        ' Speed and G charts follow the Aero 1 AOA chart; the G chart's 3 points fill six columns,
        ' with 9 in column 4.
        Dim i = lines.FindIndex(Function(l) l.StartsWith("sndAero1AOAChart ")) + 1
        lines.InsertRange(i, {"sndAero1SpeedChart 2 100 0.2 500 1.0", "sndAero1GChart 3 1 0.1 5 0.5 9 1.0"})
        ' Written to a temp file so the shared sample stays unchanged.
        Dim f = Path.Combine(TestApp.TempDir(), "charts.dat")
        File.WriteAllLines(f, lines)
        Return f
    End Function

    ''' <summary>The sound sections as the program writes them.</summary>
    Private Shared Function SoundSections(m As fclsMain) As String
        ' The three private writers are joined in this order, giving the same text
        ' SaveSoundsAndReopen puts into the file.
        Return CStr(TestApp.CallPrivate(m, "CreateSound")) & CStr(TestApp.CallPrivate(m, "CreateSoundEngine")) & CStr(TestApp.CallPrivate(m, "CreateSoundAero"))
    End Function

    ''' <summary>Writes f again, its sound sections replaced by the ones written now, and opens it; returns those sections.</summary>
    Private Shared Function SaveSoundsAndReopen(m As fclsMain, f As String) As String
        Dim saved = SoundSections(m)
        Dim lines = File.ReadAllLines(f).ToList()
        ' Both markers are taken one line early: the removed range runs from the line before "#
        ' Sounds" up to, but not including, the line before "# AI behaviour".
        Dim first = lines.IndexOf("# Sounds") - 1, after = lines.IndexOf("# AI behaviour") - 1
        lines.RemoveRange(first, after - first)
        ' The written text goes in as a single list item; its own line breaks are kept when the
        ' lines are written out.
        lines.Insert(first, saved)
        ' again.dat is written beside f, so f stays unchanged for reuse.
        Dim again = Path.Combine(Path.GetDirectoryName(f), "again.dat")
        File.WriteAllLines(again, lines)
        ' Reopening refills the tabs from the written text, so a test can compare a second writing
        ' with the first.
        TestApp.CallPrivate(m, "OpenFile", again)
        Return saved
    End Function

    ''' <summary>Handles the UI thread's messages until done() holds, for at most 5 s (inside TestApp.Run).</summary>
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        ' The loop stops when done() holds or after 5 s; on time-out it just returns and the
        ' caller's assert reports the failure.
        Dim stopAt = DateTime.Now.AddSeconds(5)
        While Not done() AndAlso DateTime.Now < stopAt
            ' DoEvents handles queued messages, including work that other threads hand to the UI
            ' thread, and the 20 ms sleep keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub OpeningAFileSelectsTheSoundsAndFillsTheCharts()
        Dim f = SampleWithCharts()
        TestApp.Run(Sub()
                        Dim m = TestApp.Main
                        TestApp.CallPrivate(m, "OpenFile", f)
                        ' The gun start sound is id 25 in the file, matched through GetSoundName,
                        ' and its # note fills the note box.
                        Assert.Equal(m.GetSoundName(25), m.cntSound.cboSndGunStart.Text)
                        Assert.Equal("gun start", m.cntSound.txtSndGunStart.Text)
                        Assert.Equal(m.GetSoundName(35), m.cntSoundEngExt.cboSndExt.Text)
                        Assert.Equal(m.GetSoundName(36), m.cntSoundEngInt.cboSndInt.Text)
                        Assert.Equal(m.GetSoundName(60), m.cntSoundAero.cboSndAero1.Text)
                        Assert.Equal(3D, m.cntSoundEngExt.numSndExtChart.Value)
                        ' Each chart check reads one cell of row 0, e.g. column 3 of the inserted
                        ' pitch chart holds its second pitch, 1.2.
                        Assert.Equal(0.8, CDbl(m.cntSoundEngExt.dgvSndExtChart.Item(3, 0).Value))
                        Assert.Equal(1.2, CDbl(m.cntSoundEngExt.dgvSndExtPitchChart.Item(3, 0).Value))
                        Assert.Equal(1.0, CDbl(m.cntSoundEngInt.dgvSndIntChart.Item(3, 0).Value))
                        Assert.Equal(20.0, CDbl(m.cntSoundAero.dgvSndAero1AOAChart.Item(2, 0).Value))
                        Assert.Equal(500.0, CDbl(m.cntSoundAero.dgvSndAero1SpeedChart.Item(2, 0).Value))
                        ' The G chart's point count of 3 shows in its label.
                        Assert.Equal("3", m.cntSoundAero.lblSndAero1GChartVal.Text)
                        Assert.Equal(9.0, CDbl(m.cntSoundAero.dgvSndAero1GChart.Item(4, 0).Value))
                    End Sub)
    End Sub

    <Fact>
    Public Sub SavedSoundSectionsReopenAsTheSameSoundsAndCharts()
        Dim f = SampleWithCharts()
        TestApp.Run(Sub()
                        Dim m = TestApp.Main
                        TestApp.CallPrivate(m, "OpenFile", f)
                        ' The sound sections are written, put into a copy of the file in place of
                        ' the old ones, and the copy is reopened.
                        Dim saved = SaveSoundsAndReopen(m, f)
                        Assert.Contains("sndGunStart 25 #gun start", saved)
                        Assert.Contains("sndAero1GChart 3 ", saved)
                        ' Writing again after the reopen gives exactly the same text, so a round
                        ' trip loses and changes nothing.
                        Assert.Equal(saved, SoundSections(m))
                    End Sub)
    End Sub

    <Fact>
    Public Sub JfsLoopNoteReopensInItsOwnBox()
        Dim f = SampleWithCharts()
        TestApp.Run(Sub()
                        Dim c = TestApp.Main.cntSound
                        TestApp.CallPrivate(TestApp.Main, "OpenFile", f)
                        c.txtSndJFSLoopInt.Text = "jfs loop"
                        SaveSoundsAndReopen(TestApp.Main, f)
                        Assert.Equal("jfs loop", c.txtSndJFSLoopInt.Text)
                        ' The start box stays empty, so the loop note did not spill into it.
                        Assert.Equal("", c.txtSndJFSStartInt.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub GetSoundNrGivesTheIdOfANameAndPassesNumbers()
        TestApp.Run(Sub()
                        Dim m = TestApp.Main
                        ' The table and flag are saved here and restored in Finally, as the
                        ' made-up table below would otherwise stay on the shared form.
                        Dim oldTable = m.blnSoundTable, oldList = m.arrF4sndtbl
                        Try
                            ' The lines include one with a trailing number, a bare name, a tab-led
                            ' line with a trailing word, and b.wav a second time at index 3.
                            m.arrF4sndtbl = {"a.wav 1", "b.wav", vbTab & "c.wav x", "b.wav"}
                            m.blnSoundTable = True
                            ' Whatever name id 2 gives maps back to id 2.
                            Assert.Equal("2", m.GetSoundNr(m.GetSoundName(2)))
                            ' b.wav appears at index 1 and 3; the first match, 1, is returned.
                            Assert.Equal("1", m.GetSoundNr("b.wav"))
                            ' A number is passed back as it stands, -1 too, and Nothing gives -1.
                            Assert.Equal("3", m.GetSoundNr("3"))
                            Assert.Equal("-1", m.GetSoundNr("-1"))
                            Assert.Equal("-1", m.GetSoundNr(Nothing))
                        Finally
                            m.blnSoundTable = oldTable : m.arrF4sndtbl = oldList
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub OneShotPreviewPlaysAndFlipsBackWhenTheSoundEnds()
        Dim dir = TestApp.TempDir()
        ' 0.3 s of sound, shorter than the 500 ms wait below.
        Dim name = WriteWav(dir, "short.wav", 0.3)
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim c = TestApp.Main.cntSound
                                                 c.cboSndGunStart.Text = name
                                                 TestApp.CallPrivate(c, "btnSndGunStart_Click", c.btnSndGunStart, EventArgs.Empty)
                                                 Assert.True(Playing(c.stream))
                                                 ' Sleeping 500 ms, longer than the 0.3 s clip, lets
                                                 ' the sound end on its own.
                                                 Threading.Thread.Sleep(500)
                                                 Assert.False(Playing(c.stream))
                                                 ' The next click starts it again instead of stopping it.
                                                 TestApp.CallPrivate(c, "btnSndGunStart_Click", c.btnSndGunStart, EventArgs.Empty)
                                                 Assert.True(Playing(c.stream))
                                             End Sub))
    End Sub

    <Fact>
    Public Sub EngineLoopPlaysUntilPressedAgainAndRpmChangesThePitch()
        Dim dir = TestApp.TempDir()
        Dim name = WriteWav(dir, "loop.wav", 0.2)
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim c = TestApp.Main.cntSoundEngExt
                                                 ' Spool rates of 0 let the RPM move to the slider
                                                 ' with no per-step delay.
                                                 c.NormalSpool = 0 : c.LightupSpool = 0 : c.FlameoutSpool = 0 : c.JsfSpoolUp = 0
                                                 c.cboSndExt.Text = name
                                                 ' Two pitch points: RPM 0 at pitch 0.5 and RPM 1
                                                 ' (the full slider) at 1.5.
                                                 c.numSndExtPitchChart.Value = 2
                                                 c.dgvSndExtPitchChart.Item(0, 0).Value = 0 : c.dgvSndExtPitchChart.Item(1, 0).Value = 0.5
                                                 c.dgvSndExtPitchChart.Item(2, 0).Value = 1 : c.dgvSndExtPitchChart.Item(3, 0).Value = 1.5
                                                 c.trbRpm.Value = 10
                                                 TestApp.CallPrivate(c, "btnSndExt_Click", c.btnSndExt, EventArgs.Empty)
                                                 Assert.True(Playing(c.stream))
                                                 ' OrigFreq is the file's own 8000 Hz from its
                                                 ' header.
                                                 Assert.Equal(8000.0F, c.OrigFreq)
                                                 c.trbRpm.Value = 100
                                                 ' The spool thread moves the RPM to the slider and retunes the playing loop.
                                                 Dim stopAt = DateTime.Now.AddMilliseconds(1500)
                                                 While DateTime.Now < stopAt
                                                     Application.DoEvents()
                                                     Threading.Thread.Sleep(20)
                                                 End While
                                                 Assert.True(Playing(c.stream))
                                                 ' At 100% RPM the pitch is the second point's 1.5.
                                                 Assert.Equal("Pitch: 1.5", c.lblPitchValue.Text)
                                                 Dim freq As Single
                                                 Bass.BASS_ChannelGetAttribute(c.stream, BASSAttribute.BASS_ATTRIB_FREQ, freq)
                                                 ' 8000 Hz × 1.5 = 12000 Hz.
                                                 Assert.Equal(12000.0F, freq)
                                                 ' A second click stops the loop.
                                                 TestApp.CallPrivate(c, "btnSndExt_Click", c.btnSndExt, EventArgs.Empty)
                                                 Assert.False(Playing(c.stream))
                                             End Sub))
    End Sub

    <Fact>
    Public Sub RpmSliderLabelsFollowOnTheUiThreadDuringALoopingPreview()
        Dim dir = TestApp.TempDir()
        Dim name = WriteWav(dir, "loop.wav", 0.2)
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim ext = TestApp.Main.cntSoundEngExt, int = TestApp.Main.cntSoundEngInt
                                                 ext.NormalSpool = 0 : ext.LightupSpool = 0 : ext.FlameoutSpool = 0 : ext.JsfSpoolUp = 0
                                                 int.NormalSpool = 0 : int.LightupSpool = 0 : int.FlameoutSpool = 0 : int.JsfSpoolUp = 0
                                                 ext.cboSndExt.Text = name : int.cboSndInt.Text = name
                                                 ' Both tabs shown, as a user moves their sliders (a tab change stops the previews).
                                                 TestApp.Main.tabModelType.SelectedTab = TestApp.Main.tabOldFm
                                                 ' Selecting the external tab and then the internal
                                                 ' one loads both before the previews start.
                                                 TestApp.Main.tabMain.SelectedTab = TestApp.Main.tabSoundEngExt : TestApp.Main.tabMain.SelectedTab = TestApp.Main.tabSoundEngInt
                                                 Application.DoEvents()
                                                 TestApp.CallPrivate(ext, "btnSndExt_Click", ext.btnSndExt, EventArgs.Empty)
                                                 TestApp.CallPrivate(int, "btnSndInt_Click", int.btnSndInt, EventArgs.Empty)
                                                 ' The spool threads may not set a label themselves: each change must come on this thread.
                                                 Dim ui = Threading.Thread.CurrentThread, offUi = 0
                                                 ' The handler counts TextChanged raised on any
                                                 ' thread but this one; Interlocked keeps the count
                                                 ' right when it runs off the UI thread.
                                                 Dim count As EventHandler = Sub() If Threading.Thread.CurrentThread IsNot ui Then Threading.Interlocked.Increment(offUi)
                                                 Dim labels = {ext.lblRpmVal, ext.lblVolumeVal, ext.lblPitchValue, int.lblRpmVal, int.lblVolumeVal, int.lblPitchValue}
                                                 For Each l In labels : AddHandler l.TextChanged, count : Next
                                                 ' The RPM goes up, down and up again, and each step
                                                 ' waits for both labels before checking they read
                                                 ' e.g. 100.0%.
                                                 For Each rpm In {100, 20, 70}
                                                     ext.trbRpm.Value = rpm : int.trbRpm.Value = rpm
                                                     PumpUntil(Function() ext.lblRpmVal.Text = rpm & ".0%" AndAlso int.lblRpmVal.Text = rpm & ".0%")
                                                     Assert.Equal(rpm & ".0%", ext.lblRpmVal.Text)
                                                     Assert.Equal(rpm & ".0%", int.lblRpmVal.Text)
                                                 Next
                                                 ' Handlers are removed before the check so later
                                                 ' label changes are not counted.
                                                 For Each l In labels : RemoveHandler l.TextChanged, count : Next
                                                 Assert.Equal(0, offUi)
                                             End Sub))
    End Sub

    <Fact>
    Public Sub DraggingTheRpmSliderSpoolsAtTheEnginesRate()
        TestApp.Run(Sub()
                        Dim ext = TestApp.Main.cntSoundEngExt, int = TestApp.Main.cntSoundEngInt
                        ' Spool rates of 0 let both sliders reach 70 without delay first.
                        ext.NormalSpool = 0 : ext.LightupSpool = 0 : ext.FlameoutSpool = 0 : ext.JsfSpoolUp = 0
                        int.NormalSpool = 0 : int.LightupSpool = 0 : int.FlameoutSpool = 0 : int.JsfSpoolUp = 0
                        ext.trbRpm.Value = 70 : int.trbRpm.Value = 70
                        PumpUntil(Function() ext.lblRpmVal.Text = "70.0%" AndAlso int.lblRpmVal.Text = "70.0%")
                        ' 10 ms per 0.1 step: from 70 to 80 takes at least a second however fast the slider moves.
                        ext.NormalSpool = 1 : int.NormalSpool = 1
                        Dim watch = Diagnostics.Stopwatch.StartNew()
                        ' All ten slider moves are made at once, so only the spool sets the pace.
                        For rpm = 71 To 80
                            ext.trbRpm.Value = rpm : int.trbRpm.Value = rpm
                        Next
                        ' 10 ms per 0.1 step means 100 steps for 70 to 80, about 1000 ms; the
                        ' accepted range is 900 ms up to the 5 s of PumpUntil.
                        PumpUntil(Function() ext.lblRpmVal.Text = "80.0%" AndAlso int.lblRpmVal.Text = "80.0%")
                        Assert.Equal("80.0%", ext.lblRpmVal.Text)
                        Assert.Equal("80.0%", int.lblRpmVal.Text)
                        Assert.InRange(watch.ElapsedMilliseconds, 900, 5000)
                        ' NormalSpool is set back to 0 so later tests on the shared form spool
                        ' without delay.
                        ext.NormalSpool = 0 : int.NormalSpool = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub BelowTheFirstPitchPointThePreviewPlaysAtThatPointsPitch()
        Dim dir = TestApp.TempDir()
        Dim name = WriteWav(dir, "loop.wav", 0.2)
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim ext = TestApp.Main.cntSoundEngExt, int = TestApp.Main.cntSoundEngInt
                                                 ext.NormalSpool = 0 : ext.LightupSpool = 0 : ext.FlameoutSpool = 0 : ext.JsfSpoolUp = 0
                                                 int.NormalSpool = 0 : int.LightupSpool = 0 : int.FlameoutSpool = 0 : int.JsfSpoolUp = 0
                                                 ext.cboSndExt.Text = name : int.cboSndInt.Text = name
                                                 ' Two points per chart: at 0.5 the pitch is 0.9, at
                                                 ' 1.0 it is 1.3.
                                                 ext.numSndExtPitchChart.Value = 2 : int.numSndIntPitchChart.Value = 2
                                                 Dim chart = {0.5, 0.9, 1.0, 1.3}
                                                 For i = 0 To 3
                                                     ext.dgvSndExtPitchChart.Item(i, 0).Value = chart(i) : int.dgvSndIntPitchChart.Item(i, 0).Value = chart(i)
                                                 Next
                                                 ' 30% lies below the first point at 0.5.
                                                 ext.trbRpm.Value = 30 : int.trbRpm.Value = 30
                                                 PumpUntil(Function() ext.lblRpmVal.Text = "30.0%" AndAlso int.lblRpmVal.Text = "30.0%")
                                                 TestApp.CallPrivate(ext, "btnSndExt_Click", ext.btnSndExt, EventArgs.Empty)
                                                 TestApp.CallPrivate(int, "btnSndInt_Click", int.btnSndInt, EventArgs.Empty)
                                                 Dim extFreq, intFreq As Single
                                                 Bass.BASS_ChannelGetAttribute(ext.stream, BASSAttribute.BASS_ATTRIB_FREQ, extFreq)
                                                 Bass.BASS_ChannelGetAttribute(int.stream, BASSAttribute.BASS_ATTRIB_FREQ, intFreq)
                                                 ' Below the first point the pitch is that point's
                                                 ' 0.9, not a value extended from the line through
                                                 ' both points.
                                                 Assert.Equal("Pitch: 0.9", ext.lblPitchValue.Text)
                                                 Assert.Equal("Pitch: 0.9", int.lblPitchValue.Text)
                                                 ' 8000 Hz × 0.9 = 7200 Hz.
                                                 Assert.Equal(7200.0F, extFreq)
                                                 Assert.Equal(7200.0F, intFreq)
                                                 int.trbRpm.Value = 70 ' where the tab starts
                                             End Sub))
    End Sub

    <Fact>
    Public Sub AboveTheSixthPitchPointTheInternalPreviewFollowsTheLaterPoints()
        Dim dir = TestApp.TempDir()
        Dim name = WriteWav(dir, "loop.wav", 0.2)
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim int = TestApp.Main.cntSoundEngInt
                                                 int.NormalSpool = 0 : int.LightupSpool = 0 : int.FlameoutSpool = 0 : int.JsfSpoolUp = 0
                                                 int.cboSndInt.Text = name
                                                 ' Eight points, their columns running in pairs up to
                                                 ' 14 and 15.
                                                 int.numSndIntPitchChart.Value = 8
                                                 ' Points 0.1 to 0.8 with pitch 0.5 to 1.2; 80% lies on the eighth.
                                                 For i = 0 To 7
                                                     int.dgvSndIntPitchChart.Item(2 * i, 0).Value = (i + 1) / 10
                                                     int.dgvSndIntPitchChart.Item(2 * i + 1, 0).Value = 0.5 + i / 10
                                                 Next
                                                 int.trbRpm.Value = 80
                                                 PumpUntil(Function() int.lblRpmVal.Text = "80.0%")
                                                 TestApp.CallPrivate(int, "btnSndInt_Click", int.btnSndInt, EventArgs.Empty)
                                                 Dim freq As Single
                                                 Bass.BASS_ChannelGetAttribute(int.stream, BASSAttribute.BASS_ATTRIB_FREQ, freq)
                                                 ' 80% meets the eighth point, pitch 1.2.
                                                 Assert.Equal("Pitch: 1.2", int.lblPitchValue.Text)
                                                 ' 8000 Hz × 1.2 = 9600 Hz; the frequency is rounded
                                                 ' before comparing because a Single may be slightly
                                                 ' off.
                                                 Assert.Equal(9600, Math.Round(freq))
                                                 int.trbRpm.Value = 70 ' where the tab starts
                                             End Sub))
    End Sub

    <Fact>
    Public Sub EnginePreviewWithoutPitchPointsPlaysAtTheFilesOwnPitch()
        Dim dir = TestApp.TempDir()
        Dim name = WriteWav(dir, "loop.wav", 0.2)
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim c = TestApp.Main.cntSoundEngInt
                                                 c.cboSndInt3.Text = name
                                                 ' With no pitch points the label reads Pitch: 1,
                                                 ' without a decimal, and the channel keeps the
                                                 ' file's 8000 Hz.
                                                 c.numSndInt3PitchChart.Value = 0
                                                 TestApp.CallPrivate(c, "btnSndInt3_Click", c.btnSndInt3, EventArgs.Empty)
                                                 Assert.Equal("Pitch: 1", c.lblPitchValue.Text)
                                                 Dim freq As Single
                                                 Bass.BASS_ChannelGetAttribute(c.stream, BASSAttribute.BASS_ATTRIB_FREQ, freq)
                                                 Assert.Equal(8000.0F, freq)
                                             End Sub))
    End Sub

    <Fact>
    Public Sub PreviewOfAMissingFileDoesNotPlay()
        Dim dir = TestApp.TempDir()
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim c = TestApp.Main.cntSound
                                                 ' missing.wav is never written into the temp folder.
                                                 c.cboSndEject.Text = "missing.wav"
                                                 TestApp.CallPrivate(c, "btnSndEject_Click", c.btnSndEject, EventArgs.Empty)
                                                 ' stream stays 0, for the one-shot preview and for
                                                 ' the engine loop alike.
                                                 Assert.Equal(0, c.stream)
                                                 Dim i = TestApp.Main.cntSoundEngInt
                                                 i.cboSndInt.Text = "missing.wav"
                                                 TestApp.CallPrivate(i, "btnSndInt_Click", i.btnSndInt, EventArgs.Empty)
                                                 Assert.Equal(0, i.stream)
                                             End Sub))
    End Sub

    <Fact>
    Public Sub ChangingTabStopsThePreviews()
        Dim dir = TestApp.TempDir()
        ' 5 s of sound, so both previews are still running when the tab changes.
        Dim name = WriteWav(dir, "long.wav", 5)
        TestApp.Run(Sub() WithSoundDir(dir, Sub()
                                                 Dim m = TestApp.Main
                                                 m.cntSound.cboSndTouchDown.Text = name
                                                 TestApp.CallPrivate(m.cntSound, "btnSndTouchDown_Click", m.cntSound.btnSndTouchDown, EventArgs.Empty)
                                                 m.cntSoundEngInt.cboSndInt2.Text = name
                                                 TestApp.CallPrivate(m.cntSoundEngInt, "btnSndInt2_Click", m.cntSoundEngInt.btnSndInt2, EventArgs.Empty)
                                                 Assert.True(Playing(m.cntSound.stream))
                                                 Assert.True(Playing(m.cntSoundEngInt.stream))
                                                 ' The index goes to 1 from 0 and to 0 from anything
                                                 ' else, so the selected tab always changes.
                                                 m.tabMain.SelectedIndex = If(m.tabMain.SelectedIndex = 0, 1, 0)
                                                 Assert.False(Playing(m.cntSound.stream))
                                                 Assert.False(Playing(m.cntSoundEngInt.stream))
                                             End Sub))
    End Sub

End Class
