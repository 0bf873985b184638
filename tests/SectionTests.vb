Imports System.Reflection

''' <summary>
''' The section tabs' own jobs on an open file: spin boxes and their value labels, the location,
''' colour and vapor dialogs (shown with Show, and the sample's vapor chains by double-click), the
''' vapor delete, the gear step buttons, the fuel time to fill, the limiter table, notes that a save
''' and reopen keep, an out-of-range AI value, and zero values, short tables and lines that a file may hold.
''' </summary>
Public Class SectionTests

    ''' <summary>Opens a writable copy of sample.dat (and its _afm file), with one text replaced if given, and returns its path.</summary>
    Private Shared Function OpenSample(f As fclsMain, Optional find As String = Nothing, Optional replacement As String = Nothing) As String
        ' CopySamples gives a fresh folder holding sample.dat and its _afm file, so each edit
        ' below changes only this copy and never the shared samples.
        Dim dir = OpenSaveTests.CopySamples()
        ' String.Replace changes every occurrence of find, not just the first; when find is
        ' Nothing the copy is opened as it is.
        If find IsNot Nothing Then File.WriteAllText(Path.Combine(dir, "sample.dat"), File.ReadAllText(Path.Combine(dir, "sample.dat")).Replace(find, replacement))
        ' OpenFile is private on the form, so it is reached by reflection; a later call on the
        ' same form opens the new copy in place of the file already open.
        TestApp.CallPrivate(f, "OpenFile", Path.Combine(dir, "sample.dat"))
        ' The path is returned so a caller can read or rewrite the copy after the form has loaded
        ' it.
        Return Path.Combine(dir, "sample.dat")
    End Function

    ''' <summary>
    ''' Calls, on c, the protected On-method that Control declares (OnClick, OnLeave, OnMouseDown
    ''' and so on); invoking a virtual method by reflection still reaches the control's override, so
    ''' the control's own handlers run as for a real event, with no mouse or keyboard.
    ''' </summary>
    Private Shared Sub Raise(c As Control, onEvent As String, e As EventArgs)
        ' GetMethod returns Nothing for a name Control does not declare, so a misspelled onEvent
        ' fails here with a NullReferenceException.
        GetType(Control).GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub SpinBoxesShowTheirValuesInTheirLabels()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        ' Full flap speed of the sample: 370 - 30 / 7 * 8 = 335.71, as the grid's last row.
                        Assert.Equal("336", f.cntFlaps.lblFullFlapSpeedVal.Text)
                        ' Each row is a spin box, the value to set, the control that must follow
                        ' and its expected text; the values show each box's scale, e.g. 85 on
                        ' numMaxG reads 8.5 (tenths), 90 on numNozzleMil reads 0.90 (hundredths),
                        ' 700 on the camera FOV reads 70.0, and 605 seconds reads as 10:05
                        ' minutes.
                        Dim cases = New List(Of Tuple(Of NumericUpDown, Decimal, Control, String)) From {
                            Tuple.Create(f.cntAircraft.numMaxG, 85D, CType(f.cntAircraft.lblMaxGVal, Control), "8.5"),
                            Tuple.Create(f.cntEngine.numNormSpoolRate, 50D, CType(f.cntEngine.lblNormSpoolRateVal, Control), "5.0"),
                            Tuple.Create(f.cntEngine.numJfsRechargeTime, 90D, CType(f.cntEngine.lblJfsRechargeTimeInfo, Control), "sec(1:30 min)"),
                            Tuple.Create(f.cntEngine.numEpuBurnTime, 605D, CType(f.cntEngine.lblEpuBurnTimeInfo, Control), "sec(10:05 min)"),
                            Tuple.Create(f.cntNozzle.numNozzleMil, 90D, CType(f.cntNozzle.lblNozzleMilVal, Control), "0.90"),
                            Tuple.Create(f.cntFlightDynamics.numRudderRate, 45D, CType(f.cntFlightDynamics.lblRudderRateVal, Control), "45"),
                            Tuple.Create(f.cntFlaps.numTefStages, 5D, CType(f.cntFlaps.lblTefStagesVal, Control), "5"),
                            Tuple.Create(f.cntGear.numNWSRateUp, 45D, CType(f.cntGear.lblNWSRateUpVal, Control), "4.5"),
                            Tuple.Create(f.cntBrakes.numAirbrakeMaxAngle, 55D, CType(f.cntBrakes.lblairbrakeMaxAngleVal, Control), "55"),
                            Tuple.Create(f.cntFuel.numRefuelSpeed, 320D, CType(f.cntFuel.lblRefuelSpeedVal, Control), "320"),
                            Tuple.Create(f.cntCounter.numNFlare, 70D, CType(f.cntCounter.lblnFlareVal, Control), "70"),
                            Tuple.Create(f.cntWeapons.numGunTrailID, 5D, CType(f.cntWeapons.lblGunTrailIDVal, Control), "5"),
                            Tuple.Create(f.cntSensors.numTFR_Corner, 400D, CType(f.cntSensors.lblTFR_CornerVal, Control), "400"),
                            Tuple.Create(f.cntAi.numOptClimbSpeed, 320D, CType(f.cntAi.lblOptClimbSpeedVal, Control), "320"),
                            Tuple.Create(f.cntView.numTopGunCamera1_Fov, 700D, CType(f.cntView.lblTopGunCamera1Val_Fov, Control), "70.0"),
                            Tuple.Create(f.cntLights.numLight1Radius, 12D, CType(f.cntLights.lblLight1RadiusVal, Control), "12"),
                            Tuple.Create(f.cntLimiters.numCat3AOA, 160D, CType(f.cntLimiters.txtCat3Aoa_1, Control), "16.0")}
                        For Each c In cases
                            ' The label is read right after the set, with no message pumping, so
                            ' each label must be updated by the value change itself.
                            c.Item1.Value = c.Item2
                            ' Assert.True with a message is used so that a failure names the label
                            ' and the text it showed.
                            Assert.True(c.Item3.Text = c.Item4, c.Item3.Name & " shows " & c.Item3.Text)
                        Next
                        ' 5 flap stages: 370 - 30 / 5 * 6.
                        Assert.Equal("334", f.cntFlaps.lblFullFlapSpeedVal.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub FuelTimeToFillFollowsTheFuelAndTheRate()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        ' 7000 lbs internal fuel at 50 lbs/s.
                        Assert.Equal("140 sec (2:20 min)", f.cntFuel.lblTimeToFillVal.Text)
                        ' 7000 lbs at 70 lbs/s is 100 s, which is 1:40 min.
                        f.cntFuel.numRefuelRate.Value = 70
                        Assert.Equal("100 sec (1:40 min)", f.cntFuel.lblTimeToFillVal.Text)
                        ' The internal fuel lives on the aircraft tab, so the fuel tab's label
                        ' must also follow a change made on another tab: 8400 / 70 = 120 s.
                        f.cntAircraft.numInternalFuel.Value = 8400
                        Assert.Equal("120 sec (2:00 min)", f.cntFuel.lblTimeToFillVal.Text)
                        ' At 1 lbs/s the time is 8400 s, and minutes are not folded into hours:
                        ' 8400 / 60 = 140 gives 140:00.
                        f.cntFuel.numRefuelRate.Value = 1
                        Assert.Equal("8400 sec (140:00 min)", f.cntFuel.lblTimeToFillVal.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Flap2NozzleNoteReopensInItsOwnBox()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        ' Two notes on different tabs are set together, so a note that is lost or
                        ' read back into the wrong box shows in the compare after the reopen.
                        f.cntFlaps.txtFlapVcasRange.Text = "range note"
                        f.cntNozzle.txtFlap2Nozzle.Text = "nozzle note"
                        OpenSaveTests.SaveAndReopen(f)
                        Assert.Equal({"range note", "nozzle note"}, {f.cntFlaps.txtFlapVcasRange.Text, f.cntNozzle.txtFlap2Nozzle.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub OnboardTgpAndHtsNotesReopenInTheirOwnBoxes()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' The single has_TGP line of the copy becomes five lines, each with its
                        ' own # note, so each note has to reach a different box on reading.
                        OpenSample(f, "has_TGP 1" & vbLf, "has_TGP 1 #pod tgp" & vbLf & "has_OnboardTGP 1 #onboard tgp" & vbLf & "has_HTS 1 #pod hts" & vbLf & "has_OnboardHTS 1 #onboard hts" & vbLf & "avionicsEGIUpgrade 1 #egi" & vbLf)
                        OpenSaveTests.SaveAndReopen(f)
                        Dim s = f.cntSensors
                        Assert.Equal({"pod tgp", "onboard tgp", "pod hts", "onboard hts"}, {s.txtHas_TGP.Text, s.txtHas_OnboardTGP.Text, s.txtHas_HTS.Text, s.txtHas_OnboardHTS.Text})
                        ' The HUD ladder tape type box must stay empty, showing the EGI note did
                        ' not also land in it.
                        Assert.Equal({"egi", ""}, {f.cntAvionics.txtAvionicsEGIUpgrade.Text, f.cntAvionics.txtAvionicsHudLadderTapeType.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub CounterVectorAndCountNotesAreSaved()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        Dim c = f.cntCounter
                        Dim boxes = {c.txtChaffVec, c.txtChaffCount, c.txtFlareVec, c.txtFlareCount}
                        For Each t In boxes
                            ' Each note is built from its box's name, so all four notes differ and
                            ' a note saved into a neighbouring box fails the compare.
                            t.Text = t.Name & " note"
                            ' Leave is raised after each edit as when the user tabs out, so any
                            ' handling tied to leaving the box has run before the save.
                            Raise(t, "OnLeave", EventArgs.Empty)
                        Next
                        OpenSaveTests.SaveAndReopen(f)
                        ' Assert.Equal compares the two sequences item by item, in the order of
                        ' boxes.
                        Assert.Equal(boxes.Select(Function(t) t.Name & " note"), boxes.Select(Function(t) t.Text))
                    End Sub)
    End Sub

    <Fact>
    Public Sub RunwayLengthAboveTheRangeReadsAsTheTopValue()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' A count of 0 means opening brought up no dialog for the too-large runway
                        ' length; the new line goes just before followRate, and followRate 12 is
                        ' still read, so reading goes on past the out-of-range value.
                        Assert.Equal(0, TestApp.ModalsShown(Sub() OpenSample(f, "followRate 10", "minTakeoffRunwayLength 20000" & vbLf & "followRate 12")))
                        ' 20000 lies above the spin box range and is shown as 100, the box's top
                        ' value.
                        Assert.Equal(100D, f.cntAi.numMinTakeoffRunwayLength.Value)
                        Assert.Equal(12D, f.cntAi.numFollowRate.Value)
                        ' A dispenser count above the box, and an airbrake factor of 0 (never moves): the longest time.
                        Assert.Equal(0, TestApp.ModalsShown(Sub() OpenSample(f, "flareDispensers 2", "flareDispensers 12" & vbLf & "airbrakeInRateFactor 0")))
                        ' flareDispensers 12 is beyond its box and reads as 10; the airbrake
                        ' factor of 0 reads as 200000.
                        Assert.Equal({10D, 200000D}, {f.cntCounter.numFlareDispensers.Value, f.cntBrakes.numAirbrakeInRateFactor.Value})
                    End Sub)
    End Sub

    <Fact>
    Public Sub ShortLinesWithANoteReadTheMissingValuesAsZero()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' Each line carries fewer numbers than its setting takes, and each ends in
                        ' a note; noTefSound has only a note.
                        Dim lines = "hookTipLocation -25.0 #hook" & vbLf & "refuelLocation 10.0 #probe" & vbLf & "flarePos1 -10.0 #left" & vbLf &
                                    "gunLocation 5.0 -2.0 #gun" & vbLf & "light1Color 0.5 #dim" & vbLf & "spotLight1Color 1.0 #spot" & vbLf & "noTefSound #none" & vbLf
                        ' Replacing the END OF DATA marker with the lines plus the marker puts
                        ' them just before the end of the data.
                        Assert.Equal(0, TestApp.ModalsShown(Sub() OpenSample(f, "END OF DATA", lines & "END OF DATA")))
                        ' hookTipLocation gives only -25.0, so its Y and Z read 0.00;
                        ' refuelLocation and gunLocation likewise miss Z, and each # note still
                        ' reaches its box.
                        Assert.Equal({"0.00", "0.00", "0.00", "0.00", "hook", "probe", "gun"}, {f.cntBrakes.lblHookVal_Y.Text, f.cntBrakes.lblHookVal_Z.Text, f.cntFuel.lblRefuelLocationZVal.Text,
                                     f.cntWeapons.lblGunLocationZVal.Text, f.cntBrakes.txtHook.Text, f.cntFuel.txtRefuelLocation.Text, f.cntWeapons.txtGunLocation.Text})
                        ' flarePos1 fills arrFlares(1), and with one number given, its Y and Z
                        ' stay 0.
                        Assert.Equal({0.0F, 0.0F}, {f.cntCounter.arrFlares(1).PosY, f.cntCounter.arrFlares(1).PosZ})
                        ' light1Color 0.5 has no G and spotLight1Color 1.0 no B, so those colour
                        ' parts read 0.
                        Assert.Equal({0.0, 0.0}, {f.cntLights.Color1_G, f.cntSpotLight.Color1_B})
                    End Sub)
    End Sub

    <Fact>
    Public Sub ZeroValuesFewAlphasShortLocationsAndDecimalFlagsLoadWithNoWarning()
        ' The copy is edited before TestApp.Run, so the body opens the already changed file
        ' directly.
        Dim dat = Path.Combine(OpenSaveTests.CopySamples(), "sample.dat")
        Dim text = File.ReadAllText(dat)
        ' Each entry is old text, a bar, then new text: weights and speeds set to 0, Num Alpha cut
        ' from 6 to 5, three-number locations cut to one or two numbers, and flags written as 1.0
        ' or 01.
        For Each r In {"+20000.000000  # Empty|+0.000000  # Empty", "+100.000000  # Min|+0.000000  # Min", "+800.000000  # Max Vcas|+0.000000  # Max Vcas",
                       "+6.000000  # Num Alpha|+5.000000  # Num Alpha", "15.0 0.0 -3.0 #|15.0 #", "-20.0 0.0 0.0 #|-20.0 #", "10.0 4.0 0.0 #|10.0 4.0 #",
                       "complexNozzle 1 |complexNozzle 1.0 ", "isComplex 1 |isComplex 1.0 ", "lgIdle 1|lgIdle 01", "elevatorRoll 1|elevatorRoll 1.0"}
            ' The bar splits each pair, so no pair may contain a bar itself; Replace again changes
            ' every occurrence of the old text.
            text = text.Replace(r.Split("|"c)(0), r.Split("|"c)(1))
        Next
        File.WriteAllText(dat, text)
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        Assert.Equal(0, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f, "OpenFile", dat)))
                        ' All three boxes hold 0 as read, with no warning and no move to another
                        ' value.
                        Assert.Equal({0D, 0D, 0D}, {f.cntAircraft.numEmptyWeight.Value, f.cntAircraft.numMinVcas.Value, f.cntAircraft.numMaxVcas.Value})
                        ' Num Alpha 5 gives five alpha breakpoint rows, one fewer than the
                        ' unchanged sample.
                        Assert.Equal(5, f.cntPropulsion.dgvThrAlphaBreakpoints.RowCount)
                        ' The location cut from "15.0 0.0 -3.0" to "15.0" keeps X at 15.00, reads
                        ' the dropped Y and Z as 0.00, and its note still arrives.
                        Assert.Equal({"15.00", "0.00", "0.00", "pilot eye"}, {f.cntAircraft.lblPilotEyePosXVal.Text, f.cntAircraft.lblPilotEyePosYVal.Text, f.cntAircraft.lblPilotEyePosZVal.Text, f.cntAircraft.txtPilotEyePos.Text})
                        Assert.Equal({"0.00", "0.00", "engine 1"}, {f.cntEngine.lblEngine1LocationYVal.Text, f.cntEngine.lblEngine1LocationZVal.Text, f.cntEngine.txtEngine1Location.Text})
                        ' "10.0 4.0 #" keeps X and Y, so the hinge Y reads 4.00 and the missing Z
                        ' 0.00.
                        Assert.Equal({"4.00", "0.00", "hinge"}, {f.cntFlightDynamics.lblSwingWingHingeYVal.Text, f.cntFlightDynamics.lblSwingWingHingeZVal.Text, f.cntFlightDynamics.txtSwingWingHinge.Text})
                        ' A flag written as 1.0 or 01 reads as set, the same as 1.
                        Assert.Equal({True, True, True, True}, {f.cntNozzle.chbComplexnozzle.Checked, f.cntAircraft.chbIsComplex.Checked, f.cntEngine.chbLGIdle.Checked, f.cntFlightDynamics.chbElevatorRoll.Checked})
                    End Sub)
    End Sub

    <Fact>
    Public Sub LocationDialogReturnsTheMovedPosition()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        ' Seeded as the gear 1 button seeds it, from the tab's labels (15, 0, 6, 70).
                        Using d As New fclsLocation
                            d.ScreenLabel = "Gear 1"
                            d.strType = "gear"
                            ' The label texts are assigned to the dialog's location properties as
                            ' they stand, so the strings are converted on assignment.
                            d.LocX = f.cntGear.lblGear1LocationXVal.Text
                            d.LocY = f.cntGear.lblGear1LocationYVal.Text
                            d.LocZ = f.cntGear.lblGear1LocationZVal.Text
                            d.Rng = f.cntGear.lblGear1RngVal.Text
                            ' Show rather than ShowDialog lets the test go on driving the sliders
                            ' and buttons while the dialog is open.
                            d.Show()
                            ' The caption is "Location " followed by ScreenLabel.
                            Assert.Equal("Location Gear 1", d.Text)
                            ' Worked through: trbY 250 gives Y 2.5 (hundredths), the flip turns X
                            ' 15 into -15, trbRange 6500 gives 65, and Z keeps its seeded 6.
                            d.trbY.Value = 250
                            d.btnFlipFwdAft.PerformClick()
                            d.trbRange.Value = 6500
                            ' Apply copies the slider values back into LocX, LocY, LocZ and Rng,
                            ' so they are read only after it.
                            d.btnApply.PerformClick()
                            Assert.Equal({-15.0F, 2.5F, 6.0F, 65.0F}, {d.LocX, d.LocY, d.LocZ, d.Rng})
                        End Using
                        ' A camera rotation keeps its ±180 range: X-Small is no rotation preset.
                        Using r As New fclsLocation With {.strType = "rotation", .ScreenLabel = "Camera 1"}
                            r.Show()
                            r.trbX.Value = 9000
                            ' With X at 90, pressing X-Small and then flipping gives -90, so
                            ' X-Small changed neither the range nor the value of a rotation.
                            r.btnXs.PerformClick()
                            r.btnFlipFwdAft.PerformClick()
                            r.btnApply.PerformClick()
                            Assert.Equal(-90.0F, r.LocX)
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub ColourDialogReturnsTheChosenColour()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        ' The label holds the three parts as text separated by spaces;
                        ' RemoveEmptyEntries drops the empty items that extra spaces would leave.
                        Dim rgb = f.cntLights.lblLight1Color2Val.Text.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                        Using d As New fclsSetColor
                            d.R = CSng(rgb(0)) : d.G = CSng(rgb(1)) : d.B = CSng(rgb(2))
                            d.Show()
                            ' The sliders run in hundredths, so each part of 0.5 shows as 50.
                            Assert.Equal({50, 50, 50}, {d.trbR.Value, d.trbG.Value, d.trbB.Value})
                            ' Only R, G and B are set here, and the alpha slider stays hidden.
                            Assert.False(d.trbA.Visible)
                            d.trbR.Value = 100
                            d.trbB.Value = 0
                            ' Worked: R 100 gives 1.0, G left at 50 gives 0.5, B 0 gives 0.0.
                            d.btnApply.PerformClick()
                            Assert.Equal({1.0F, 0.5F, 0.0F}, {d.R, d.G, d.B})
                            ' The swatch scales each part by 255: 1.0 is 255, 0.5 is 127.5 shown
                            ' as 128, 0.0 is 0, with full alpha.
                            Assert.Equal(Drawing.Color.FromArgb(255, 255, 128, 0), d.lblColorVal.BackColor)
                        End Using
                    End Sub)
    End Sub

    <Fact>
    Public Sub VaporEditorReturnsTheEditAndDeleteRemovesAChain()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        Dim v = f.cntVapor
                        Using d As New fclsVapor
                            ' Maximum is the grid's row count, the highest chain number the
                            ' dialog's number box may take.
                            d.Nr = 1 : d.Maximum = v.dgvVapor.RowCount
                            d.StartX = -5 : d.StartY = -10 : d.EndX = -8 : d.EndY = -14 : d.Init = 1 : d.Growth = 0.5 : d.RandPos = 0.1
                            d.T1 = 0.2 : d.A1 = 0.8 : d.Level = 1 : d.Psid = 50
                            d.Show()
                            ' The start flip negates StartY, -10 becoming 10, and leaves StartX at
                            ' -5.
                            d.btnStartFlipLeftRight.PerformClick()
                            d.numPsid.Value = 60
                            ' trbA1 works in thousandths: 500 gives A1 0.5.
                            d.trbA1.Value = 500
                            d.btnApply.PerformClick()
                            ' StartX, EndY and T1 come back as seeded, so only the edited values
                            ' changed.
                            Assert.Equal({-5.0F, 10.0F, -14.0F, 0.2F, 0.5F, 60.0F}, {d.StartX, d.StartY, d.EndY, d.T1, d.A1, d.Psid})
                        End Using

                        ' Delete (after the dialog's Yes) removes chain 1; the other moves up.
                        TestApp.CallPrivate(v, "DeleteVapor", 1)
                        Assert.Equal(1, v.dgvVapor.RowCount)
                        ' Column 19 of the one remaining row is checked to see that the other
                        ' chain's values moved into the first row.
                        Assert.Equal("+51", v.dgvVapor(19, 0).Value)
                        ' Delete All empties the table, so a chain added next is the only one.
                        Raise(v.btnDeleteAll, "OnClick", EventArgs.Empty)
                        Assert.Equal(0, v.dgvVapor.RowCount)
                        ' With the table empty, setting the count to 1 and raising Click adds one
                        ' chain with default values, so its column 19 reads +0.00.
                        v.numNrVapor.Value = 1
                        Raise(v.numNrVapor, "OnClick", EventArgs.Empty)
                        Assert.Equal(1, v.dgvVapor.RowCount)
                        Assert.Equal("+0.00", v.dgvVapor(19, 0).Value)
                    End Sub)
    End Sub

    <Fact>
    Public Sub EveryVaporChainOfTheSampleOpensInItsDialog()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        Dim g = f.cntVapor.dgvVapor
                        For r = 0 To g.RowCount - 1
                            ' A double-click opens the current row's chain; the timer closes the dialog.
                            g.CurrentCell = g(1, r)
                            ' The handler is private and gets the grid as its sender; exactly one
                            ' modal dialog must appear for each row.
                            Assert.Equal(1, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f.cntVapor, "dgvVapor_DoubleClick", g, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))))
                        Next
                        ' A chain with a stored value that is no number (a typo in the file) opens no
                        ' dialog, which would show zeros for it and the values after it.
                        f.cntVapor.tblVapor(0).StartY = "-1O.0"
                        ' FillVaporData rebuilds the grid from tblVapor, so the bad StartY is in
                        ' row 0 before the double-click.
                        f.cntVapor.FillVaporData()
                        g.CurrentCell = g(1, 0)
                        Assert.Equal(0, TestApp.ModalsShown(Sub() TestApp.CallPrivate(f.cntVapor, "dgvVapor_DoubleClick", g, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))))
                        ' The row's other values stay as they were, EndY in column 5 still reading
                        ' -14.0.
                        Assert.Equal("-14.0", g(5, 0).Value)
                        ' A chain numbered above the spinner's default maximum of 100 opens as well.
                        Dim d As New fclsVapor With {.Nr = 101, .Maximum = 101}
                        Assert.Equal(1, TestApp.ModalsShown(Sub() d.ShowDialog()))
                        ' The spin box shows 101 and is not held at 100.
                        Assert.Equal(101D, d.numVaporNumber.Value)
                    End Sub)
    End Sub

    <Fact>
    Public Sub GearButtonMovesAllGearsWhileHeld()
        ' z0 is declared outside both Run bodies so the value read in the first can be compared in
        ' the second.
        Dim z0 As Single = 0
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        z0 = CSng(f.cntGear.lblGear1LocationZVal.Text)
                        ' Only MouseDown is raised here, so the button counts as held after this
                        ' Run returns.
                        Raise(f.cntGear.btnGearAllUp, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                    End Sub)
        ' Messages are handled for 600 ms between the two Run calls, giving the held button time
        ' to step the gears more than once.
        TestApp.Pump(600)
        TestApp.Run(Sub()
                        Dim g = TestApp.Main.cntGear
                        ' MouseUp ends the hold before the Z values are read.
                        Raise(g.btnGearAllUp, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                        Dim z1 = CSng(g.lblGear1LocationZVal.Text)
                        ' Z went below its start value, so at least one step was taken.
                        Assert.True(z1 < z0, "gear 1 Z stayed at " & z1)
                        ' All gears move by the same steps.
                        Assert.Equal(z1, CSng(g.lblGear2LocationZVal.Text))
                        Assert.Equal(z1, CSng(g.lblGear3LocationZVal.Text))
                    End Sub)
        ' After a further 300 ms of messages gear 1 and gear 2 still agree, so any step that lands
        ' after the release moves both.
        TestApp.Pump(300)
        TestApp.Run(Sub() Assert.Equal(TestApp.Main.cntGear.lblGear2LocationZVal.Text, TestApp.Main.cntGear.lblGear1LocationZVal.Text))
    End Sub

    <Fact>
    Public Sub LimiterTickedAndAppliedIsWritten()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        Dim l = f.cntLimiters
                        ' Ticking yaw alpha adds one limiter, bringing the count in txtLimiters to
                        ' 8.
                        l.chbYawAlpha.Checked = True
                        Assert.Equal("8", l.txtLimiters.Text)
                        For Each t In {l.txtYawAlpha_1, l.txtYawAlpha_2, l.txtYawAlpha_3, l.txtYawAlpha_4}
                            t.Text = "1.5"
                        Next
                        ' Apply stores the box values; CreateLimiters then writes the limiter
                        ' section as text, read here without saving a file.
                        Raise(l.btnApply, "OnClick", EventArgs.Empty)
                        Dim text = CStr(TestApp.CallPrivate(f, "CreateLimiters"))
                        ' The four values appear in order, separated by five spaces.
                        Assert.Contains("1.5     1.5     1.5     1.5", text)
                        ' The other limiters keep their values, the AOA limiter too.
                        Assert.Contains("17     25.0", text)
                        Assert.Contains("-3.0     300     -1.0", text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub LimiterValuesOfTheFileAreShownAndKeptOnApply()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        ' A Cat III AOA limit of 0 leaves the spinner at the 0 the new file's reset set.
                        OpenSample(f, "1 6     15", "1 6     0")
                        Dim l = f.cntLimiters
                        ' The text box shows the spinner in tenths, as 160 showed 16.0 in the spin
                        ' box test, so 0 reads 0.0.
                        Assert.Equal("0.0", l.txtCat3Aoa_1.Text)
                        Raise(l.btnApply, "OnClick", EventArgs.Empty)
                        ' Apply writes the 0 back as 0.0 instead of dropping the limit.
                        Assert.Contains("1 6     0.0", CStr(TestApp.CallPrivate(f, "CreateLimiters")))
                        ' A low speed pitch down limiter in place of the roll rate limiter.
                        OpenSample(f, "0 2     0     180     0.5     300", "2 15     0.7")
                        ' The new line is shown with its type box reading Percent and its value
                        ' 0.7.
                        Assert.Equal({"Percent", "0.7"}, {l.cboLimType16.Text, l.txtLowSpeedPitchDown_1.Text})
                        Raise(l.btnApply, "OnClick", EventArgs.Empty)
                        ' Apply writes the line back as it was read.
                        Assert.Contains("2 15     0.7", CStr(TestApp.CallPrivate(f, "CreateLimiters")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub LimiterUntickedAppliedAndTickedAgainShowsEmptyValues()
        TestApp.Run(Sub()
                        Dim f = TestApp.Main
                        OpenSample(f)
                        Dim l = f.cntLimiters
                        ' Unticking and applying clears the neg G limiter's stored values before
                        ' it is ticked again.
                        l.chbNegG.Checked = False
                        Raise(l.btnApply, "OnClick", EventArgs.Empty)
                        l.chbNegG.Checked = True
                        ' After the re-tick the first box is empty and the second shows 0.0, not
                        ' the values the file had.
                        Assert.Equal({"", "0.0"}, {l.txtNegG_1.Text, l.txtNegG_2.Text})
                        ' After the re-tick the limiter count is 7.
                        Assert.Equal("7", l.txtLimiters.Text)
                    End Sub)
    End Sub

End Class
