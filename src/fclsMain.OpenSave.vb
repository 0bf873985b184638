Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every section tab and the per-file buffers before the section readers fill them
    ''' from a new file.
    ''' </summary>
    Private Sub ClearAdditional()
        ' ReDim without Preserve gives each span array a fresh pair of zeroed entries, indices 0
        ' and 1. The section readers need both entries to exist before they record a block's first
        ' and last line.
        ReDim idxAirframe(1), idxMassGeo(1), idxAoaSideSlip(1), idxGear(1), idxPhysical(1), idxAerOpt(1), idxAero(1), _
            idxWingMach(1), idxWingAlpha(1), idxWingCL(1), idxWingCD(1), idxWingCY(1), idxFlapMach(1), idxFlapAlpha(1), _
            idxFlapCL(1), idxFlapCD(1), idxPropulsion(1), idxEngOpt(1), idxThrMach(1), idxThrAlt(1), idxThrA(1), _
            idxThrAlpha(1), idxThr1(1), idxThr2(1), idxThr3(1), idxFF1(1), idxFF2(1), idxFF3(1), idxIdleThr(1), _
            idxMilRpm(1), idxAbRpm(1), idxNozzle(1), idxArate(1), idxFunc66(1), idxRollBreak(1), idxRollRate(1), _
            idxLimiters(1), idxVapor(1)
        ' Each of these arrays is also recreated with two empty entries, so no value from the
        ' previous file survives.
        ReDim strTypeAC(1), strIsComplex(1), strhasTef(1), strtefNStages(1), strtefTakeoff(1), strtefMaxAngle(1), _
            strtefCLFactor(1), strtefCDFactor(1), strtefRate(1)
        ' Upper bounds 17 and 8 make an 18 by 9 table with every cell back at its default value.
        ReDim Limiters(17, 8)
        ' Shows the emptied table, which also zeroes the limiter spinners the readers set again.
        FillLimiters()
        ' The list of unhandled additional entries is emptied, and its running index restarts at
        ' the first slot.
        arrNotIncudedAdditionals = New String() {}
        idxAdditional = 0

        ' Each tab control clears its own fields, and the form only calls those routines, one or
        ' more per control.
        cntAircraft.ClearAirframe() : cntAircraft.ClearCanopy()
        cntAi.ClearAi()
        cntAvionics.ClearAvionics()
        cntBrakes.ClearBrake() : cntBrakes.ClearSpoiler() : cntBrakes.ClearHook() : cntBrakes.ClearDragChute()
        cntCounter.ClearChaffFlare()
        cntEngine.ClearEngine() : cntEngine.ClearReverse()
        cntFlaps.ClearFlaps() : cntFlaps.ClearLef() : cntFlaps.ClearTef()
        cntFlightDynamics.ClearFlightDynamics() : cntFlightDynamics.ClearControls() : cntFlightDynamics.ClearAFM()
        cntFlightDynamics.ClearTrim() : cntFlightDynamics.ClearSwingWing() : cntFlightDynamics.ClearWingFold()
        cntFuel.ClearTankQty() : cntFuel.ClearRefuel() : cntFuel.ClearFuelFlow() : cntFuel.ClearTanker() : cntFuel.ClearRefuelAngle()
        cntGear.ClearGear() : cntGear.ClearCatapult()
        cntLights.ClearLights()
        cntLimiters.ClearLimiters()
        cntNozzle.ClearIntake() : cntNozzle.ClearNozzle() : cntNozzle.ClearVstol()
        cntSensors.ClearSensors()
        cntSound.ClearSounds() : cntSoundAero.ClearSoundAero() : cntSoundEngExt.ClearSound() : cntSoundEngInt.ClearSound()
        cntSpotLight.ClearSpotLight()
        cntVapor.ClearVapor()
        cntView.ClearCamera()
        cntWeapons.ClearHardpoints() : cntWeapons.ClearWeapons() : cntWeapons.ClearGun()
    End Sub

    ''' <summary>
    ''' Resets the Adv FM tab and its tables to what a fresh start shows. OpenFile runs it before
    ''' the _afm companion is read, since ClearAdditional only runs after that.
    ''' </summary>
    Private Sub ClearAdvFm()
        ' Setting the arrays to Nothing means the later ReDim Preserve calls in ReadAdvClCd start
        ' empty, so no breakpoint or coefficient from the previous file carries over.
        AdvWingNrMach = 0 : AdvWingNrAlpha = 0 : AdvWingNrBeta = 0 : AdvWingClMultiplier = 0 : AdvWingCdMultiplier = 0
        AdvWingMach = Nothing : AdvWingAlpha = Nothing : AdvWingBeta = Nothing : AdvWingCl = Nothing : AdvWingCd = Nothing

        ' An index of -1 leaves the combo box with no flight model selected.
        cboFM.SelectedIndex = -1
        txtEmptyAcCgX.Text = "" : txtEmptyAcCgY.Text = "" : txtEmptyAcCgZ.Text = ""
        txtDesignedCgX.Text = "" : txtDesignedCgY.Text = "" : txtDesignedCgZ.Text = ""
        txtLodCenterX.Text = "" : txtLodCenterY.Text = "" : txtLodCenterZ.Text = ""
        txtMeanChord.Text = "" : txtWingSpan.Text = "" : txtAdvRefArea.Text = ""
        txtIxxInertia.Text = "" : txtIyyInertia.Text = "" : txtIzzInertia.Text = "" : txtIxzInertia.Text = ""
        ' The counts are set to 0 and the rows are removed, so the grids match the counts before
        ' any new rows are added.
        numFuelTanks.Value = 0 : dgvFuelTanks.Rows.Clear() : lblTotalFuelVal.Text = ""
        numAdvGear.Value = 0 : dgvAdvGear.Rows.Clear() : dgvAdvGearFunctions.Rows.Clear()
        numNosewheelBrakepoints.Value = 0 : txtNoseWheelBrakepointComment.Text = ""

        ' The captions keep their wording and lose only the number shown after it.
        lblAdvWingNrMach.Text = "Mach breakpts: " : lblAdvWingNrAlpha.Text = "Alpha breakpts:"
        txtAdvWingClMultiplier.Text = "" : txtAdvWingCdMultiplier.Text = ""
        dgvAdvMachBreakpoints.Rows.Clear() : dgvAdvAlphaBreakpoints.Rows.Clear()
        ' The Cl and Cd grids have no columns until a table is read.
        dgvAdvWingCl.ColumnCount = 0 : dgvAdvWingCd.ColumnCount = 0
        ' Removing the background images stops the old Cl, Cd and Cl/Cd plots from showing under
        ' an empty table.
        picAdvCl.BackgroundImage = Nothing : picAdvCd.BackgroundImage = Nothing : picAdvClCd.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' This passes the work to the fuel tab's own routine, so the form and that tab format the time
    ''' in the same way.
    ''' </summary>
    Public Function SecToMin(ByVal Seconds As Integer) As String
        Return cntFuel.SecToMin(Seconds)
    End Function

End Class
