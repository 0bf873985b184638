''' <summary>
''' The simulator installation (the stand-in under stubs/falcon, registered by stubs/register-falcon.sh),
''' its loaders and the database forms reached from the aircraft-using grids.
''' </summary>
Public Class DatabaseTests

    ''' <summary>
    ''' Resolved from this source file's folder rather than the working directory, so the
    ''' installation's ACDATA folder is found wherever the tests run from.
    ''' </summary>
    Private Shared ReadOnly AcData As String = Path.Combine(TestDir(), "..", "stubs", "falcon", "Data", "Sim", "ACDATA")

    ''' <summary>
    ''' CallerFilePath fills file at compile time with the path of this source file, so callers must
    ''' leave the argument out to get the tests folder.
    ''' </summary>
    Private Shared Function TestDir(<Runtime.CompilerServices.CallerFilePath> Optional file As String = "") As String
        Return Path.GetDirectoryName(file)
    End Function

    ''' <summary>
    ''' Writes a private instance field of the running main form by reflection; a name that is not
    ''' such a field makes GetField return Nothing and SetValue throw.
    ''' </summary>
    Private Shared Sub SetField(name As String, value As Object)
        GetType(fclsMain).GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(TestApp.Main, value)
    End Sub

    ''' <summary>Opens a copy of the stand-in installation's sample.dat (the aircraft list names it).</summary>
    Private Shared Sub OpenSample(Optional name As String = "sample")
        ' The .dat and its _afm companion are copied under the same base name, so the opened file
        ' has its companion beside it.
        Dim dir = TestApp.TempDir()
        File.Copy(Path.Combine(AcData, "sample.dat"), Path.Combine(dir, name & ".dat"))
        File.Copy(Path.Combine(AcData, "sample_afm.dat"), Path.Combine(dir, name & "_afm.dat"))
        ' OpenFile is private, so it is reached through CallPrivate; the aircraft list is matched
        ' against the copy's file name, which is why name decides whether any aircraft is listed.
        TestApp.CallPrivate(TestApp.Main, "OpenFile", Path.Combine(dir, name & ".dat"))
    End Sub

    ''' <summary>Runs click, reads the modal form of type T it shows with read, and closes that form.</summary>
    Private Shared Function FromDialog(Of T As Form)(click As Action, read As Func(Of T, Object)) As Object
        ' Stays Nothing if the dialog never appears before click returns.
        Dim result As Object = Nothing
        ' A Windows Forms timer ticks on the UI thread through the message loop, which the modal
        ' dialog's own loop keeps pumping while click is still blocked in ShowDialog.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                 ' The form can be in OpenForms before it is shown; reading waits
                                 ' until it is visible.
                                 If f IsNot Nothing AndAlso f.Visible Then
                                     ' Stopped before read runs, so a slow read cannot be entered
                                     ' again by a later tick.
                                     tmr.Stop()
                                     result = read(f)
                                     ' Closing the modal form ends its ShowDialog, which lets
                                     ' click return.
                                     f.Close()
                                 End If
                             End Sub
        tmr.Start()
        Try
            click()
        Finally
            ' Disposed in Finally, so a click that throws leaves no timer ticking into the next
            ' test.
            tmr.Dispose()
        End Try
        Return result
    End Function

    ''' <summary>Opens the sample and double-clicks its row in the Airframe tab's aircraft-using grid.</summary>
    Private Shared Function OpenVehicle() As fclsVehicle
        OpenSample()
        Dim dgv = TestApp.Main.cntAircraft.dgvAcUsing
        ' OnDoubleClick is protected, so the grid's double click is raised through CallPrivate.
        TestApp.CallPrivate(dgv, "OnDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        ' Last takes the newest vehicle form, in case an earlier one is still open.
        Return Application.OpenForms.OfType(Of fclsVehicle)().Last()
    End Function

    <Fact>
    Public Sub StartFindsTheInstallationAndTicksItsVersion()
        TestApp.Run(Sub()
                        Assert.True(TestApp.Main.blnFalconFound)
                        ' The registered installation is version 4.33, so only that box is ticked.
                        Assert.True(TestApp.Main.chbBMS433.Checked)
                        Assert.False(TestApp.Main.chbBMS432.Checked)
                        ' sounddir is joined to the file name directly, so it must end with a path
                        ' separator.
                        Assert.True(File.Exists(TestApp.Main.sounddir & "gun_start.wav"))
                        ' Unticking the ticked box reloads nothing: the open file stays shown.
                        OpenSample()
                        TestApp.Main.chbBMS433.Checked = False
                        Assert.Equal(2, TestApp.Main.cntVapor.dgvVapor.RowCount)
                        ' Re-ticked to restore the shared main form for later tests.
                        TestApp.Main.chbBMS433.Checked = True
                    End Sub)
    End Sub

    <Fact>
    Public Sub SoundListsHoldTheSoundTableByID()
        TestApp.Run(Sub()
                        Assert.Contains("speedbrake_start.wav", TestApp.Main.cntSound.cboSndGunStart.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                        ' GetSoundName looks up by the sound table's ID, not by list position: 25
                        ' gives gun_start.wav, 141 gives speedbrake_start.wav.
                        Assert.Equal("gun_start.wav", TestApp.Main.GetSoundName(25))
                        Assert.Equal("speedbrake_start.wav", TestApp.Main.GetSoundName(141))
                    End Sub)
    End Sub

    <Fact>
    Public Sub HardpointListsHoldTheRackGroups()
        TestApp.Run(Sub()
                        ' The hardpoint lists are filled from the rack group names in the
                        ' installation's database.
                        Dim items = TestApp.Main.cntWeapons.cboHardpoint1Grp.Items.Cast(Of Object).Select(Function(o) o.ToString()).ToList()
                        Assert.Contains("Wingtip", items)
                        Assert.Contains("Fuselage", items)
                    End Sub)
    End Sub

    <Fact>
    Public Sub OpeningAFileListsTheAircraftUsingIt()
        TestApp.Run(Sub()
                        OpenSample()
                        ' The Airframe and AFM tabs list the same aircraft; column 1 holds its
                        ' name and column 2 holds 2 for the sample.
                        For Each dgv In {TestApp.Main.cntAircraft.dgvAcUsing, TestApp.Main.dgvAdvAcUsing}
                            Assert.Equal(1, dgv.Rows.Count)
                            Assert.Equal("Sample Jet", dgv(1, 0).Value)
                            Assert.Equal(2, CInt(dgv(2, 0).Value))
                        Next
                        ' A file the aircraft list does not name (any case counts) lists none.
                        OpenSample("Unlisted")
                        Assert.Equal(0, TestApp.Main.cntAircraft.dgvAcUsing.Rows.Count)
                        ' With no aircraft listed, View 3D Model does nothing.
                        TestApp.CallPrivate(TestApp.Main.cntAircraft, "btnView3D_Click", TestApp.Main.cntAircraft.btnView3D, EventArgs.Empty)
                        OpenSample("SAMPLE")
                        Assert.Equal(1, TestApp.Main.cntAircraft.dgvAcUsing.Rows.Count)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheVehicleWithItsWeaponNames()
        TestApp.Run(Sub()
                        Dim v = OpenVehicle()
                        Try
                            Assert.Equal("Sample Jet", v.txtName.Text)
                            ' txtACD shows the vehicle's ACD index, 1 for the sample.
                            Assert.Equal("1", v.txtACD.Text)
                            Dim names = v.dgvHptWpn.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
                            ' Column 1 names each slot's weapon or rack in slot order, so racks
                            ' and the weapons on them alternate.
                            Assert.Equal({"Gun 20mm", "Single Rail", "IR Missile", "Twin Rail", "Radar Missile", "Bomb Pylon", "Bomb 500lb"}, names)
                        Finally
                            v.Close()
                        End Try
                        ' The AFM tab's grid opens it too.
                        TestApp.CallPrivate(TestApp.Main.dgvAdvAcUsing, "OnDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                        Dim v2 = Application.OpenForms.OfType(Of fclsVehicle)().Single()
                        Assert.Equal("Sample Jet", v2.txtName.Text)
                        v2.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub VehicleButtonsShowTheirOwnRecords()
        TestApp.Run(Sub()
                        Dim v = OpenVehicle()
                        Try
                            Assert.Equal("40000", FromDialog(Of fclsRadar)(AddressOf v.btnRadarPtr.PerformClick, Function(f) f.txtRange.Text))
                            Dim flags = FromDialog(Of fclsVehicleFlags)(AddressOf v.btnFlags.PerformClick,
                                Function(f) String.Join(",", f.Controls.OfType(Of CheckBox).Where(Function(c) c.Checked).Select(Function(c) c.TabIndex).OrderBy(Function(n) n)))
                            Assert.Equal("0,4,14,18,19", flags)

                            v.btnACD.PerformClick()
                            Dim acd = Application.OpenForms.OfType(Of fclsAircraftData)().Single()
                            Try
                                Assert.Equal("sample (1)", acd.txtAirframe.Text)
                                TestApp.Main.SelRad = 0
                                ' btnSind1 opens the radar record at sensor index 1 ("Radar Data
                                ' 2"), btnSind2 the IR record ("ICD 1").
                                Assert.Equal("Radar Data 2", FromDialog(Of fclsRadar)(AddressOf acd.btnSind1.PerformClick, Function(f) f.txtName.Text))
                                Assert.Equal("ICD 1", FromDialog(Of fclsIRData)(AddressOf acd.btnSind2.PerformClick, Function(f) f.lblName.Text))
                                ' An index past the Integer range gives the stored index back.
                                acd.txtSind1.Text = "99999999999"
                                acd.btnSind1.PerformClick()
                                ' The value overflows Integer, so the handler writes the stored
                                ' sensor index, 2, back into the box instead of throwing.
                                Assert.Equal("2", acd.txtSind1.Text)
                            Finally
                                acd.Close()
                            End Try
                        Finally
                            v.Close()
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub OkClosesTheFlagsForm()
        TestApp.Run(Sub()
                        Dim f As New fclsVehicleFlags With {.Flags = 1UI}
                        f.Show()
                        ' Flags = 1 sets only the lowest bit, which ticks chbAirforce.
                        Assert.True(f.chbAirforce.Checked)
                        f.btnOk.PerformClick()
                        ' A form opened with Show is disposed by Close, so OK closing it shows as
                        ' IsDisposed.
                        Assert.True(f.IsDisposed)
                    End Sub)
    End Sub

    <Fact>
    Public Sub SeeModelStartsTheViewerWithTheModelsLod()
        ' Process IDs taken before the click, so only processes started afterwards are searched
        ' for the viewer.
        Dim before = Diagnostics.Process.GetProcesses().Select(Function(p) p.Id).ToList()
        ' ProgramPath is saved and restored in Finally, since other tests share the main form.
        Dim saved = TestApp.Run(Function() TestApp.Main.ProgramPath)
        Try
            TestApp.Run(Sub()
                            ' The viewer is started from ProgramPath, so it is pointed at the
                            ' folder of the program's assembly; CodeBase is a URI, and LocalPath
                            ' turns it into a file path.
                            TestApp.Main.ProgramPath = Path.GetDirectoryName(New Uri(GetType(fclsMain).Assembly.CodeBase).LocalPath)
                            Dim v = OpenVehicle()
                            v.btnSeeModel.PerformClick()
                            v.Close()
                        End Sub)
            Dim viewer As Diagnostics.Process = Nothing
            Dim cmd As String = ""
            ' Polls up to 50 times, 100 ms apart, about five seconds in all.
            For i = 1 To 50
                For Each p In Diagnostics.Process.GetProcesses().Where(Function(x) Not before.Contains(x.Id))
                    Try
                        ' /proc/<id>/cmdline separates arguments with NUL bytes; replacing them
                        ' gives one space-separated command line. A process that exits meanwhile
                        ' throws IOException and is skipped.
                        Dim c = File.ReadAllText("/proc/" & p.Id & "/cmdline").Replace(ChrW(0), " ")
                        If c.Contains("oglLod.exe") Then viewer = p : cmd = c
                    Catch ex As IOException
                    End Try
                Next
                If viewer IsNot Nothing Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.NotNull(viewer)
            ' The first argument is the model's LOD number, Parents(visType).Lods(0).Nr of the
            ' model header, which is 202 for the sample.
            Assert.Contains("oglLod.exe 202", cmd)
            ' Killed so the viewer does not outlive the test.
            viewer.Kill()
        Finally
            TestApp.Run(Sub() TestApp.Main.ProgramPath = saved)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutInstallationTablesAreEmptyAndAFileStillOpens()
        TestApp.Run(Sub()
                        Try
                            ' With version 432, FalconLoc looks for an installation that is not
                            ' registered, so every database table loads empty.
                            SetField("BmsVersion", 432)
                            TestApp.CallPrivate(TestApp.Main, "FalconLoc")
                            Assert.False(TestApp.Main.blnFalconFound)
                            Assert.Empty(TestApp.Main.arrHpGroups)
                            Assert.Empty(TestApp.Main.arrAcList)
                            Assert.Empty(TestApp.Main.VehicleDataEntries)
                            ' Filling the hardpoint lists from an empty group table must not
                            ' throw.
                            TestApp.Main.cntWeapons.PopulateHardpoints()
                            OpenSample()
                            Assert.Equal(0, TestApp.Main.cntAircraft.dgvAcUsing.Rows.Count)
                        Finally
                            SetField("BmsVersion", 433)
                            ' Version 433 and Startup reload the installation for the tests that
                            ' follow.
                            TestApp.CallPrivate(TestApp.Main, "Startup")
                        End Try
                    End Sub)
    End Sub
End Class
