Imports System.Reflection

''' <summary>
''' Opening an aircraft file (Browse and the command line end in OpenFile, a dropped file in the
''' DragDrop handler), the section tabs it fills, and saving it (SaveOldFile, the routine below
''' btnSaveFile's question) so that the saved file reads back the same.
''' </summary>
Public Class OpenSaveTests

    ''' <summary>Copies the sample aircraft, sample.dat and sample_afm.dat (writable), into a fresh folder and returns it.</summary>
    Friend Shared Function CopySamples() As String
        ' WriteAllBytes creates each copy as a new file, so it is writable whatever attributes the
        ' source has (File.Copy would keep them). The bytes also reach the tests unchanged, line
        ' endings included.
        Dim dir = TestApp.TempDir()
        For Each name In {"sample.dat", "sample_afm.dat"}
            File.WriteAllBytes(Path.Combine(dir, name), File.ReadAllBytes(Path.Combine(TestApp.AircraftDir(), name)))
        Next
        Return dir
    End Function

    ''' <summary>Opens a file as Browse and the command line do, and checks that no warning came up.</summary>
    Private Shared Sub Open(f As fclsMain, dat As String)
        ' OpenFile is private, so it is reached through reflection. The zero makes any modal
        ' raised while opening fail the test, because the program reports a problem opening a file
        ' with a message box.
        Assert.Equal(0, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f, "OpenFile", dat)))
    End Sub

    ''' <summary>Saves over the open dat (its only message is "File saved to") and opens it again.</summary>
    Friend Shared Sub SaveAndReopen(f As fclsMain)
        ' The path is read before saving because it names the file SaveOldFile writes over, and
        ' the reopen must load that same file.
        Dim target = f.txtFilename.Text
        ' With True the save writes over the open file; SavedAsACopyItGoesToTheProgramFolder shows
        ' that False writes into ProgramPath instead. Exactly one modal, the confirmation, is
        ' allowed.
        Assert.Equal(1, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f, "SaveOldFile", True)))
        ' The version header shows that the program wrote the file, not that the sample copy was
        ' merely left in place.
        Assert.Contains("Flight Model Manager ver:", File.ReadAllText(target))
        ' Reopening goes through Open, so the saved file must also load with no warning.
        Open(f, target)
    End Sub

    ''' <summary>
    ''' Invoking the base-class MethodInfo still dispatches to any override. A CheckBox therefore
    ''' toggles its tick and runs its Click handlers just as a user click would, which setting
    ''' Checked alone does not do.
    ''' </summary>
    Private Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>What a control and the controls inside it show (text, numbers, ticks, grid cells), by path.</summary>
    Private Shared Function Shown(root As Control) As Dictionary(Of String, String)
        ' Keys are paths of control names from the root. For a form named Main holding a tab named
        ' tab1 and a spinner numA, the spinner's key is "/Main/tab1/numA". A second control
        ' reached by the same path overwrites the first.
        Dim d As New Dictionary(Of String, String)
        ' The delegate is declared before it is assigned so that the lambda can call itself for
        ' each child.
        Dim walk As Action(Of Control, String) = Nothing
        walk = Sub(c, p)
                   Dim key = p & "/" & c.Name
                   ' Spinners, ticks and track bars are read by value and not by Text. Containers
                   ' get no entry of their own, but they are still walked.
                   If TypeOf c Is NumericUpDown Then
                       d(key) = CType(c, NumericUpDown).Value.ToString()
                   ElseIf TypeOf c Is CheckBox Then
                       d(key) = CType(c, CheckBox).Checked.ToString()
                   ElseIf TypeOf c Is TrackBar Then
                       d(key) = CType(c, TrackBar).Value.ToString()
                   ElseIf TypeOf c Is DataGridView Then
                       ' Rows are joined by ";" and cells by ",", and the new-row placeholder is
                       ' skipped. For example, rows (1, 2) and (3, 4) give "1,2;3,4". A null cell
                       ' becomes "" through Convert.ToString.
                       d(key) = String.Join(";", CType(c, DataGridView).Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(x) Convert.ToString(x.Value)))))
                   ElseIf TypeOf c Is TextBox OrElse TypeOf c Is Label OrElse TypeOf c Is ComboBox Then
                       d(key) = c.Text
                   End If
                   For Each ch As Control In c.Controls
                       walk(ch, key)
                   Next
               End Sub
        ' Starting from an empty prefix makes every key begin with "/".
        walk(root, "")
        Return d
    End Function

    Private Shared Function ShownText(c As Control) As String
        ' All values in the subtree are joined into one string, so a Contains check passes when
        ' the text appears in any control under c.
        Return String.Join("|", Shown(c).Values)
    End Function

    ''' <summary>The table grids of the main form, by name.</summary>
    Private Shared Function Grids(f As fclsMain) As Dictionary(Of String, String)
        ' Entries whose path holds "/dgv" are the controls named dgv…, keyed by their last segment
        ' (for example ".../dgvRoll" becomes "dgvRoll"). Grid names must be unique across the
        ' form, or ToDictionary throws on the duplicate key.
        Return Shown(f).Where(Function(kv) kv.Key.Contains("/dgv")).ToDictionary(Function(kv) kv.Key.Substring(kv.Key.LastIndexOf("/") + 1), Function(kv) kv.Value)
    End Function

    ''' <summary>
    ''' Each sample is run both ways, through OpenFile and through a drop, so the four cases cover
    ''' every pairing.
    ''' </summary>
    <Theory>
    <InlineData("sample.dat", False)>
    <InlineData("sample_afm.dat", False)>
    <InlineData("sample.dat", True)>
    <InlineData("sample_afm.dat", True)>
    Public Sub EachSampleOpensBrowsedOrDroppedWithNoWarningAndFillsEveryTab(name As String, dropped As Boolean)
        ' The _afm case opens the companion file, yet the check on txtFilename below expects the
        ' base sample.dat in all four cases.
        Dim dat = Path.Combine(CopySamples(), name)
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' Empty every tab first, so that what is checked below comes from this open.
                        TestApp.CallPrivate(f, "ClearAdditional")
                        f.txtTitle.Text = ""
                        ' Index 0 is set here so that the later check for 1 shows the open chose
                        ' the model type.
                        f.cboFM.SelectedIndex = 0
                        For Each g In {f.dgvWingCl, f.dgvFlapCl, f.cntPropulsion.dgvThrust1, f.dgvFuelFlow1, f.dgvIdleThr, f.dgvRoll, f.dgvAdvGear}
                            g.Rows.Clear()
                        Next
                        If dropped Then
                            ' The data object carries a one-path FileDrop list with Copy as both
                            ' allowed and current effect. This is the shape the DragDrop handler
                            ' receives from a file dropped on the form.
                            Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {dat}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
                            ' The handler is called directly with the form as sender, and a drop
                            ' must raise no modal either.
                            Assert.Equal(0, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f, "fclsMain_DragDrop", f, e)))
                        Else
                            Open(f, dat)
                        End If

                        ' Opened through sample_afm.dat, the form still names the base file, so
                        ' later saves go to sample.dat.
                        Assert.Equal(Path.Combine(Path.GetDirectoryName(dat), "sample.dat"), f.txtFilename.Text)
                        Assert.True(f.btnSaveFile.Enabled)
                        ' Each entry pairs a section with text the sample puts somewhere inside
                        ' it. ShownText searches the whole subtree, and the failure message names
                        ' the section left empty.
                        Dim expected As New Dictionary(Of Control, String) From {
                            {f.tabInfo, "FMM Sample Jet"}, {f.cntAircraft, "F16C/D style"}, {f.dgvWingCl, "-0.65"},
                            {f.dgvFlapCl, "0.25"}, {f.cntPropulsion, "1200"}, {f.dgvFuelFlow1, "900"},
                            {f.dgvIdleThr, "0.65"}, {f.dgvRoll, "240"}, {f.cntEngine, "engine type"},
                            {f.cntNozzle, "complex nozzle"}, {f.cntLimiters, "-3.0"}, {f.cntVapor, "+51"},
                            {f.cntFlightDynamics, "critical AOA"}, {f.cntFlaps, "FT TEF"}, {f.cntGear, "nose gear"},
                            {f.cntBrakes, "hook tip"}, {f.cntFuel, "receptacle"}, {f.cntWeapons, "gun"},
                            {f.cntSound, "gun start"}, {f.cntSoundEngExt, "external engine"}, {f.cntSoundEngInt, "0.6"},
                            {f.cntSoundAero, "aero noise"}, {f.cntView, "chase view"}, {f.cntLights, "tail strobe"},
                            {f.cntSpotLight, "landing spot"}, {f.dgvAdvGear, "-5.0"}}
                        For Each x In expected
                            Assert.True(ShownText(x.Key).Contains(x.Value), x.Key.Name & " does not show " & x.Value)
                        Next
                        ' These settings show no distinctive text, so their ticks and numbers are
                        ' checked directly.
                        Assert.True(f.cntAvionics.chbAvionicsCanUseSpice.Checked)
                        Assert.Equal(60D, f.cntCounter.numNChaff.Value)
                        Assert.True(f.cntSensors.chbHas_TFR.Checked)
                        Assert.True(f.cntAi.chbIsShortBurnThreat.Checked)
                        ' The index moved from the 0 set above to 1, so the open chose it.
                        Assert.Equal(1, f.cboFM.SelectedIndex)
                    End Sub)
    End Sub

    <Fact>
    Public Sub SavedOverTheOriginalItReopensShowingTheSameValues()
        Dim dat = Path.Combine(CopySamples(), "sample.dat")
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Open(f, dat)
                        ' This snapshot covers every control on the form, keyed by path, for a
                        ' key-by-key comparison after the round trip.
                        Dim before = Shown(f)
                        SaveAndReopen(f)
                        Dim after = Shown(f)
                        ' The revision line is replaced by the program's own on save.
                        Dim changed = before.Keys.Where(Function(k) after(k) <> before(k) AndAlso Not k.EndsWith("/txtRevision")).ToList()
                        ' What the controls cannot hold or the writers leave out by design: spool rates
                        ' finer than the spinners' tenths, the VTOL block when VTOL is off, label texts
                        ' "-000.00" that read back as 0.00, the default descent path and unused cameras.
                        Dim known = {"numJfsSpoolUpRate", "numNormSpoolRate", "txtIsVtol", "AFMVtol", "PodPosVal", "LantirnCameraVal", "numDescentPath", "_Fov", "cboSndAero"}
                        ' Known keys match by substring, so "_Fov" covers every camera
                        ' field-of-view spinner and "PodPosVal" covers all pod position labels.
                        ' Any other difference fails the test.
                        Assert.Empty(changed.Where(Function(k) Not known.Any(Function(s) k.Contains(s))))
                        ' A line no reader knows is kept.
                        Assert.Contains("someFutureKey 42", File.ReadAllText(dat))
                    End Sub)
    End Sub

    <Fact>
    Public Sub AnEditOnEachTabIsStillThereAfterSaveAndReopen()
        Dim dat = Path.Combine(CopySamples(), "sample.dat")
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Open(f, dat)
                        ' One spinner per tab is given a set value. After the reopen each must
                        ' hold exactly that value, which shows each section's writer and reader
                        ' agree.
                        Dim edits = New List(Of Tuple(Of NumericUpDown, Decimal)) From {
                            Tuple.Create(f.cntAircraft.numEmptyWeight, 21000D), Tuple.Create(f.cntEngine.numFTITMax, 900D),
                            Tuple.Create(f.cntNozzle.numNozzleMil, 90D), Tuple.Create(f.cntFlightDynamics.numAnimWingFoldAngle, 80D),
                            Tuple.Create(f.cntFlaps.numMaxFlapVcas, 350D), Tuple.Create(f.cntGear.numCATAPULTDist, 120D),
                            Tuple.Create(f.cntBrakes.numAirbrakeMaxAngle, 55D), Tuple.Create(f.cntFuel.numRefuelSpeed, 320D),
                            Tuple.Create(f.cntCounter.numNFlare, 70D), Tuple.Create(f.cntWeapons.numGunTrailID, 5D),
                            Tuple.Create(f.cntSensors.numTFR_Corner, 400D), Tuple.Create(f.cntAi.numFollowRate, 12D),
                            Tuple.Create(f.cntView.numTopGunCamera1_Fov, 700D), Tuple.Create(f.cntLights.numLight1Radius, 12D)}
                        For Each x In edits
                            x.Item1.Value = x.Item2
                        Next
                        f.cntAvionics.chbAvionicsCanUseSpice.Checked = False
                        ' The track bar is set directly. The round trip must keep its integer
                        ' value.
                        f.cntSpotLight.trbSpotLight1Attenuation.Value = 2000
                        ' The roll-rate text is followed by a click on Apply, as a user would do,
                        ' before saving.
                        f.cntLimiters.txtRollRate_2.Text = "200"
                        Click(f.cntLimiters.btnApply)
                        ' The vapor count is set and the spinner is clicked. After the reopen the
                        ' vapor grid must have exactly that many rows.
                        f.cntVapor.numNrVapor.Value = 3
                        Click(f.cntVapor.numNrVapor)
                        ' The comment has an empty middle line, which must survive the save as its
                        ' own blank line.
                        f.txtFirstComment.Text = "first" & vbCrLf & vbCrLf & "second"

                        SaveAndReopen(f)

                        For Each x In edits
                            Assert.True(x.Item1.Value = x.Item2, x.Item1.Name & " is " & x.Item1.Value)
                        Next
                        Assert.False(f.cntAvionics.chbAvionicsCanUseSpice.Checked)
                        Assert.Equal(2000, f.cntSpotLight.trbSpotLight1Attenuation.Value)
                        Assert.Equal("200", f.cntLimiters.txtRollRate_2.Text)
                        Assert.Equal(3, f.cntVapor.dgvVapor.RowCount)
                        ' StartsWith allows more text after the comment, but the three lines and a
                        ' closing line break must come first.
                        Assert.StartsWith("first" & vbCrLf & vbCrLf & "second" & vbCrLf, f.txtFirstComment.Text)
                        ' An emptied multiplier box is reported, not thrown.
                        f.txtWingClMultiplier.Text = ""
                        ' With the multiplier box emptied, the save must end in exactly one modal,
                        ' the report, and not an exception.
                        Assert.Equal(1, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f, "SaveOldFile", True)))
                    End Sub)
    End Sub

    ''' <summary>
    ''' Six of the eight on/off combinations of the fuel-flow, advanced-dynamics and advanced-thrust
    ''' options are tested.
    ''' </summary>
    <Theory>
    <InlineData(False, False, False)>
    <InlineData(True, False, False)>
    <InlineData(False, True, False)>
    <InlineData(False, False, True)>
    <InlineData(True, True, False)>
    <InlineData(True, True, True)>
    Public Sub EachEngineOptionSetReopensWithTheSameTables(fuelflow As Boolean, dynamics As Boolean, thrust As Boolean)
        Dim dat = Path.Combine(CopySamples(), "sample.dat")
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Open(f, dat)
                        Dim boxes = {f.chbFuelflow, f.chbAdvancedDynamics, f.chbAdvancedThrust}
                        Dim wanted = {fuelflow, dynamics, thrust}
                        ' Click is used only when a tick differs from the wanted state, so each
                        ' box reaches that state through its own handler and flips at most once.
                        For i = 0 To 2
                            If boxes(i).Checked <> wanted(i) Then Click(boxes(i))
                        Next
                        ' Grids are captured after the toggles, so tables cleared or filled by the
                        ' handlers are part of the expected state.
                        Dim before = Grids(f)
                        SaveAndReopen(f)
                        Dim after = Grids(f)

                        Assert.Equal(wanted, boxes.Select(Function(b) b.Checked).ToArray())
                        ' Tables of an option that is off are not written; all others read back alike.
                        Dim dropped As New List(Of String)
                        ' Fuel-flow tables drop when fuelflow is off, and the dynamics tables drop
                        ' when dynamics is off. The thrust-alpha tables drop only when all three
                        ' options are off. For example, (False, True, False) drops only the
                        ' dgvFuelFlow… grids.
                        If Not fuelflow Then dropped.AddRange({"dgvFuelFlow"})
                        If Not dynamics Then dropped.AddRange({"dgvIdleThr", "dgvMilThr", "dgvABThr", "dgvNozzle", "dgvRateAltBreakpoints", "dgvP23AltBreakpoints"})
                        If Not (fuelflow Or dynamics Or thrust) Then dropped.AddRange({"dgvThrAlphaBreakpoints", "dgvThrustAlpha"})
                        For Each k In before.Keys
                            ' StartsWith lets a prefix such as "dgvFuelFlow" cover numbered grids
                            ' like dgvFuelFlow1.
                            If dropped.Any(Function(d) k.StartsWith(d)) Then
                                ' A grid of a dropped table must be empty after the reopen, so
                                ' nothing from the earlier load is left in it.
                                Assert.True(after(k) = "", k & " still shows " & after(k))
                            Else
                                Assert.True(after(k) = before(k), k & ": " & before(k) & " -> " & after(k))
                            End If
                        Next
                    End Sub)
    End Sub

    <Theory>
    <InlineData(True, False)>
    <InlineData(False, False)>
    <InlineData(False, True)>
    <InlineData(True, True)>
    Public Sub EachAeroOptionSetReopensWithTheSameTables(tef As Boolean, lef As Boolean)
        Dim dat = Path.Combine(CopySamples(), "sample.dat")
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Open(f, dat)
                        ' The sample opens with advanced TEF on. To start from a file without it,
                        ' the box is clicked off and the file saved and reopened.
                        If Not tef Then
                            Click(f.chbAdvancedTEF)
                            SaveAndReopen(f)
                        End If
                        If lef Then
                            ' LEF is turned on by inserting the option line just after the
                            ' aerodynamic coefficients heading, then reopening the edited file.
                            Dim lines = File.ReadAllLines(dat).ToList()
                            lines.Insert(lines.FindIndex(Function(l) l.Contains("BASIC AERODYNAMIC COEFFICIENTS")) + 1, "aeropt LefIncludedinCL")
                            File.WriteAllLines(dat, lines)
                            Open(f, dat)
                        End If
                        ' Both ticks are checked before and after a further save, so each option
                        ' is written back as it was read.
                        Assert.Equal(tef, f.chbAdvancedTEF.Checked)
                        Assert.Equal(lef, f.chbLefIncludedinCL.Checked)
                        Dim before = Grids(f)
                        SaveAndReopen(f)
                        Assert.Equal(tef, f.chbAdvancedTEF.Checked)
                        Assert.Equal(lef, f.chbLefIncludedinCL.Checked)
                        ' The dictionaries are compared entry by entry, so every table grid must
                        ' read back unchanged.
                        Assert.Equal(before, Grids(f))
                        ' The negative-G limiter tick must stay checked through the aero option
                        ' round trips.
                        Assert.True(f.cntLimiters.chbNegG.Checked)
                    End Sub)
    End Sub

    <Fact>
    Public Sub EightGearsAreSavedAndReopened()
        Dim dat = Path.Combine(CopySamples(), "sample.dat")
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Open(f, dat)
                        ' Eight gears are set. Gears 7 and 8 then get a position and a description
                        ' that must all read back.
                        f.cntGear.numNrGear.Value = 8
                        f.cntGear.lblGear7LocationXVal.Text = "-3.50"
                        f.cntGear.lblGear8LocationYVal.Text = "4.25"
                        f.cntGear.txtGear8Location.Text = "tail wheel"
                        SaveAndReopen(f)
                        Assert.Equal(8D, f.cntGear.numNrGear.Value)
                        Assert.Equal("-3.50", f.cntGear.lblGear7LocationXVal.Text)
                        Assert.Equal("4.25", f.cntGear.lblGear8LocationYVal.Text)
                        Assert.Equal("tail wheel", f.cntGear.txtGear8Location.Text)
                        ' The physical data after the gear lines still reads back in place.
                        Assert.Equal(500D, f.cntAircraft.numLength.Value)
                    End Sub)
    End Sub

    <Fact>
    Public Sub SavedAsACopyItGoesToTheProgramFolder()
        Dim dat = Path.Combine(CopySamples(), "sample.dat")
        Dim original = File.ReadAllText(dat)
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' ProgramPath is pointed at a fresh temp folder and restored in Finally,
                        ' so the change does not outlast this test even when an assertion fails.
                        Dim keep = f.ProgramPath
                        f.ProgramPath = TestApp.TempDir()
                        Try
                            Open(f, dat)
                            ' Saving with False writes a copy under the same file name into
                            ' ProgramPath. It must keep the unknown line, and the opened file must
                            ' stay byte-equal to what was copied.
                            Assert.Equal(1, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f, "SaveOldFile", False)))
                            Assert.Contains("someFutureKey 42", File.ReadAllText(Path.Combine(f.ProgramPath, "sample.dat")))
                            Assert.Equal(original, File.ReadAllText(dat))
                        Finally
                            f.ProgramPath = keep
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub OpenedThroughItsAfmFileItSavesOverTheBaseFile()
        Dim dir = CopySamples()
        Dim afm = File.ReadAllText(Path.Combine(dir, "sample_afm.dat"))
        ' The CD multiplier in the companion is changed from 1.0 to 1.5 so its reading can be
        ' traced to that file. The Replace needs the exact spacing to match, or the 1.5 check
        ' fails.
        File.WriteAllText(Path.Combine(dir, "sample_afm.dat"), afm.Replace("1.0               # CD multiplier", "1.5               # CD multiplier"))
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Open(f, Path.Combine(dir, "sample_afm.dat"))
                        Assert.Equal("1", f.txtAdvWingClMultiplier.Text)
                        Assert.Equal("1.5", f.txtAdvWingCdMultiplier.Text)
                        Dim afmBefore = File.ReadAllText(Path.Combine(dir, "sample_afm.dat"))
                        ' The save must leave the _afm file as it was read and write the program
                        ' header into the base sample.dat.
                        SaveAndReopen(f)
                        Assert.Equal(afmBefore, File.ReadAllText(Path.Combine(dir, "sample_afm.dat")))
                        Assert.Contains("Flight Model Manager ver:", File.ReadAllText(Path.Combine(dir, "sample.dat")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ASecondFileStartsFromCleanTabs()
        Dim dir = CopySamples()
        Dim lines = File.ReadAllLines(Path.Combine(dir, "sample.dat")).ToList()
        ' The same model with no limiters and, of the additional (keyword) part, only its engine.
        Dim plain = lines.Take(lines.FindIndex(Function(l) l.StartsWith("# ADDITIONAL DATA"))).ToList()
        Dim count = plain.FindIndex(Function(l) l.Contains("# Number of limiters"))
        plain(count) = "0   # Number of limiters"
        plain.RemoveRange(count + 1, plain.FindIndex(Function(l) l.Contains("# Vapor data")) - count - 2)
        ' Of the keyword part, only one engine location line and the end marker are added back.
        plain.AddRange({"engine1Location -20.0 0.0 0.0", "END OF DATA"})
        File.WriteAllLines(Path.Combine(dir, "plain.dat"), plain)
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' The full sample is opened first, so any value it leaves behind in the
                        ' form would show up after the plain file opens.
                        Open(f, Path.Combine(dir, "sample.dat"))
                        Open(f, Path.Combine(dir, "plain.dat"))
                        Assert.Equal("", f.cntAircraft.txtTypeAC.Text)
                        Assert.Equal("", f.cntEngine.txtEngineType.Text)
                        Assert.Equal("", f.cntLights.txtLight1.Text)
                        Assert.False(f.cntLimiters.chbNegG.Checked)
                        Assert.Equal("0", f.cntLimiters.txtLimiters.Text)
                        Assert.Equal(2, f.cntVapor.dgvVapor.RowCount)
                        ' The private list of extra keyword lines is read by reflection. It must
                        ' be empty after the plain file opens, so nothing from sample.dat carries
                        ' over.
                        Assert.Empty(CType(GetType(fclsMain).GetField("arrNotIncudedAdditionals", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), String()))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ASecondFileShowsNoneOfTheFirstFilesValuesNorItsAdvFm()
        Dim dir = CopySamples()
        ' Keyword lines whose fields the Clear routines must reset, with the first file's values and
        ' notes; the second file is the same without them and has no _afm companion.
        Dim spins = {"PID_K", "PID_KI", "PID_KD", "TFR_LimitMX", "TFR_Corner", "TFR_Gain", "EVA_Gain", "TFR_MaxRoll", "TFR_SoftG",
                     "TFR_MedG", "TFR_HardG", "TFR_Clearance", "SlowPercent", "TFR_lookAhead", "EVA1_SoftFactor", "EVA2_SoftFactor",
                     "EVA1_MedFactor", "EVA2_MedFactor", "EVA1_HardFactor", "EVA2_HardFactor", "TFR_GammaCorrMult",
                     "TGP_PodWeight", "TGP_PodDrag", "HTS_PodWeight", "HTS_PodDrag"}
        ' The query gives nine names, from TGP_PodPosValX through LantirnCameraValZ.
        Dim places = From p In {"TGP_PodPos", "HTS_PodPos", "LantirnCamera"}, a In {"X", "Y", "Z"} Select p & "Val" & a
        ' Each spinner keyword is written as "key value #first", with 300 for TFR_Corner, 0.2 for
        ' TFR_Gain and 2 for the rest. The "#first" note lets the saved second file be searched
        ' for anything carried over.
        Dim added = spins.Select(Function(k) k & " " & If(k = "TFR_Corner", "300", If(k = "TFR_Gain", "0.2", "2")) & " #first").ToList()
        ' Position keywords are written without "Val", for example "TGP_PodPosX 7.25".
        added.AddRange(places.Select(Function(p) p.Replace("Val", "") & " 7.25"))
        ' Hardpoint groups get 21 through 36, so hardpoint 3 shows 23 below.
        For i = 1 To 16 : added.Add("hardpoint" & i & "Grp " & (i + 20)) : Next
        For i = 1 To 4 : added.Add("topGunCamera" & i & " 1 0 0 0 0 0 0 45 #first") : Next
        added.AddRange({"desiredClosureFactor 0.8 #first", "longLeg 30 #first", "shortLeg 20 #first",
                        "avionicsAlternativeColorMFDBoot 1 #first", "a2gGunRocketAlt 2500 #first",
                        "BoomStoredAngle 7", "has_TFR 1", "IL78Factor 2", "receiverRefuelServiceType 1 #first"})
        Dim keys = added.Select(Function(l) l.Split(" "c)(0).ToLower()).ToList()
        ' Any sample line whose first token, split on space or tab, matches one of the keys
        ' case-insensitively is removed, so second.dat holds none of these keywords.
        Dim plain = File.ReadAllLines(Path.Combine(dir, "sample.dat")).Where(Function(l) Not keys.Contains(l.Split(" "c, ControlChars.Tab)(0).ToLower())).ToList()
        plain.Insert(plain.IndexOf("END OF DATA"), "nBooms 1") ' both files are tankers
        File.WriteAllLines(Path.Combine(dir, "second.dat"), plain)
        ' first.dat is second.dat plus the added lines before the end marker, so the two files
        ' differ only in those lines.
        plain.InsertRange(plain.IndexOf("END OF DATA"), added)
        File.WriteAllLines(Path.Combine(dir, "first.dat"), plain)
        ' Only first.dat gets an _afm companion, so the Adv FM tab must be reset when second.dat
        ' opens.
        File.Copy(Path.Combine(dir, "sample_afm.dat"), Path.Combine(dir, "first_afm.dat"))
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' Find searches every descendant. Single throws if a name is missing or
                        ' appears twice.
                        Dim find = Function(c As Control, n As String) c.Controls.Find(n, True).Single()
                        Open(f, Path.Combine(dir, "first.dat"))
                        Assert.Equal("23", f.cntWeapons.cboHardpoint3Grp.Text)
                        Assert.Equal("1", f.txtAdvWingClMultiplier.Text)
                        Open(f, Path.Combine(dir, "second.dat"))
                        For i = 1 To 16
                            Assert.Equal("", find(f.cntWeapons, "cboHardpoint" & i & "Grp").Text)
                        Next
                        Assert.Equal("", f.cntWeapons.txtA2GGunRocketAlt.Text)
                        For Each k In spins
                            ' Each spinner must show its cleared value: 200 for TFR_Corner and 0
                            ' for the others.
                            Assert.True(CType(find(f.cntSensors, "num" & k), NumericUpDown).Value = If(k = "TFR_Corner", 200D, 0D), k)
                        Next
                        For Each p In places
                            ' "-000.00" is the text each position label shows once cleared.
                            Assert.Equal("-000.00", find(f.cntSensors, "lbl" & p).Text)
                        Next
                        Assert.Equal({0D, 0D, 0D}, {f.cntFuel.numDesiredClosureFactor.Value, f.cntFuel.numLongLeg.Value, f.cntFuel.numShortLeg.Value})
                        Assert.False(f.cntAvionics.chbAvionicsAlternativeColorMFDBoot.Checked)
                        Assert.Equal("", f.cntAvionics.txtAvionicsAlternativeColorMFDBoot.Text)
                        For i = 1 To 4
                            ' Every camera field of view returns to 90.
                            Assert.Equal(90D, CType(find(f.cntView, "numTopGunCamera" & i & "_Fov"), NumericUpDown).Value)
                        Next
                        ' The Adv FM tab as at start.
                        Assert.Equal(-1, f.cboFM.SelectedIndex)
                        ' The Adv FM fields and grids are as they were at start, with no
                        ' multiplier and no rows.
                        Assert.Equal("", f.txtMeanChord.Text)
                        Assert.Equal(0, f.dgvAdvGear.RowCount)
                        Assert.Equal("", f.txtAdvWingClMultiplier.Text)
                        Assert.Equal(0, f.dgvAdvWingCl.RowCount)
                        SaveAndReopen(f)
                        Dim saved = File.ReadAllText(Path.Combine(dir, "second.dat"))
                        ' Neither the "#first" notes nor the 7.25 positions from the first file
                        ' may reach the saved second file.
                        Assert.DoesNotContain("first", saved)
                        Assert.DoesNotContain("7.25", saved)
                        ' As the second file opened alone saves them.
                        Assert.Contains("Has_TFR 0" & vbCrLf, saved) : Assert.Contains("BoomStoredAngle 0" & vbCrLf, saved)
                        ' These keywords are left out entirely, since second.dat was written
                        ' without them.
                        Assert.DoesNotContain("IL78Factor", saved) : Assert.DoesNotContain("receiverRefuelServiceType", saved)
                    End Sub)
    End Sub

    <Fact>
    Public Sub APathThatDoesNotExistWarnsAndOpensNothing()
        Dim dat = Path.Combine(CopySamples(), "sample.dat")
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Open(f, dat)
                        ' A missing path must raise exactly one modal and leave txtFilename on the
                        ' file already open.
                        Assert.Equal(1, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f, "OpenFile", Path.Combine(TestApp.TempDir(), "missing.dat"))))
                        Assert.Equal(dat, f.txtFilename.Text)
                        ' A file another program has open for writing opens.
                        Using held As New FileStream(dat, FileMode.Open, FileAccess.Write, FileShare.Read)
                            Open(f, dat)
                        End Using
                    End Sub)
    End Sub

End Class
