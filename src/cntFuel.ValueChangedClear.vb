' Keeps the fuel and aerial-refuelling editor's read-out labels in step with its spinners, turning
' each stored integer into display text by a fixed scale such as tenths, thousandths or hundreds.
' Each tank-quantity handler writes its label and then calls AddTotalFuel, which sums the tank
' labels, so those labels are the state the total is read from. The Clear routines set spinners
' back to fixed starting values and blank the matching text boxes; a Value that actually changes
' raises ValueChanged, so the labels refresh through the same handlers. The refuel-rate handler
' also derives a fill time from InternalFuel and formats it with SecToMin.
Partial Public Class cntFuel
    Inherits System.Windows.Forms.UserControl

#Region "Event Handlers"

    ''' <summary>
    ''' Seeds the location dialog from the drogue labels and writes back only on OK, formatted to
    ''' two decimals, so an entry of 1.5 shows as "1.50"; a label that does not hold a number makes
    ''' CSng throw InvalidCastException before the dialog opens.
    ''' </summary>
    Private Sub btnDrogueLocChange_Click(sender As System.Object, e As System.EventArgs) Handles btnDrogueLocChange.Click
        Dim frmLocation As New fclsLocation
        frmLocation.ScreenLabel = "Tanker Drogue"
        frmLocation.LocX = CSng(lblDrogueRFPosXVal.Text)
        frmLocation.LocY = CSng(lblDrogueRFPosYVal.Text)
        frmLocation.LocZ = CSng(lblDrogueRFPosZVal.Text)
        If frmLocation.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblDrogueRFPosXVal.Text = Format(frmLocation.LocX, "#0.00")
            lblDrogueRFPosYVal.Text = Format(frmLocation.LocY, "#0.00")
            lblDrogueRFPosZVal.Text = Format(frmLocation.LocZ, "#0.00")
        End If
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
        ' disposed here once its values have been read.
        frmLocation.Dispose()
    End Sub

    Private Sub numFuelGaugeMultiplier_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelGaugeMultiplier.ValueChanged
        ' The spinner holds tenths, so the starting value 100 from ClearFuelFlow displays as
        ' "10.0".
        lblFuelGaugeMultiplierVal.Text = Format((numFuelGaugeMultiplier.Value) / 10, "#0.0")
    End Sub

    Private Sub numFuelFlowFactorNormal_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFlowFactorNormal.ValueChanged
        ' The spinner holds thousandths, so 250 displays as "0.250"; the afterburner factor below
        ' works the same way, with 650 showing as "0.650".
        lblFuelFlowFactorNormalVal.Text = Format((numFuelFlowFactorNormal.Value) / 1000, "#0.000")
    End Sub

    Private Sub numFuelFlowFactorAb_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFlowFactorAb.ValueChanged
        lblFuelFlowFactorAbVal.Text = Format((numFuelFlowFactorAb.Value) / 1000, "#0.000")
    End Sub

    Private Sub numMinFuelFlow_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numMinFuelFlow.ValueChanged
        ' Shown unscaled; the Decimal Value becomes text through implicit conversion, so 1200
        ' shows as "1200".
        lblMinFuelFlowVal.Text = numMinFuelFlow.Value
    End Sub

    Private Sub numFuelFwdRes_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFwdRes.ValueChanged
        ' The label must be written before AddTotalFuel runs, because the total is summed from the
        ' label text, not from the spinner.
        lblFuelFwdResVal.Text = CStr(numFuelFwdRes.Value)
        AddTotalFuel()
    End Sub

    Private Sub numFuelAftRes_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelAftRes.ValueChanged
        lblFuelAftResVal.Text = CStr(numFuelAftRes.Value)
        AddTotalFuel()
    End Sub

    Private Sub numFuelFwd1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFwd1.ValueChanged
        lblFuelFwd1Val.Text = CStr(numFuelFwd1.Value)
        AddTotalFuel()
    End Sub

    Private Sub numFuelFwd2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFwd2.ValueChanged
        lblFuelFwd2Val.Text = CStr(numFuelFwd2.Value)
        AddTotalFuel()
    End Sub

    Private Sub numFuelAft1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelAft1.ValueChanged
        lblFuelAft1Val.Text = CStr(numFuelAft1.Value)
        AddTotalFuel()
    End Sub

    Private Sub numFuelWingAl_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelWingAl.ValueChanged
        lblFuelWingAlVal.Text = CStr(numFuelWingAl.Value)
        AddTotalFuel()
    End Sub

    Private Sub numFuelWingFr_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelWingFr.ValueChanged
        lblFuelWingFrVal.Text = CStr(numFuelWingFr.Value)
        AddTotalFuel()
    End Sub

    ''' <summary>
    ''' The forward and aft minimums are not part of the tank total, so this handler and the next do
    ''' not call AddTotalFuel.
    ''' </summary>
    Private Sub numFuelMinFwd_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelMinFwd.ValueChanged
        lblFuelMinFwdVal.Text = CStr(numFuelMinFwd.Value)
    End Sub

    Private Sub numFuelMinAft_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelMinAft.ValueChanged
        lblFuelMinAftVal.Text = CStr(numFuelMinAft.Value)
    End Sub

    Private Sub numFuelFwdResRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFwdResRate.ValueChanged
        ' All tank transfer rates, including centreline and external wing, are stored in
        ' thousandths: 1500 displays as "1.500".
        lblFuelFwdResRateVal.Text = Format(numFuelFwdResRate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelAftResRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelAftResRate.ValueChanged
        lblFuelAftResRateVal.Text = Format(numFuelAftResRate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelFwd1Rate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFwd1Rate.ValueChanged
        lblFuelFwd1RateVal.Text = Format(numFuelFwd1Rate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelFwd2Rate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelFwd2Rate.ValueChanged
        lblFuelFwd2RateVal.Text = Format(numFuelFwd2Rate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelAft1Rate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelAft1Rate.ValueChanged
        lblFuelAft1RateVal.Text = Format(numFuelAft1Rate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelWingAlRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelWingAlRate.ValueChanged
        lblFuelWingAlRateVal.Text = Format(numFuelWingAlRate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelWingFrRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelWingFrRate.ValueChanged
        lblFuelWingFrRateVal.Text = Format(numFuelWingFrRate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelClineRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelClineRate.ValueChanged
        lblFuelClineRateVal.Text = Format(numFuelClineRate.Value / 1000, "#0.000")
    End Sub

    Private Sub numFuelWingExtRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numFuelWingExtRate.ValueChanged
        lblFuelWingExtRateVal.Text = Format(numFuelWingExtRate.Value / 1000, "#0.000")
    End Sub

    Private Sub numRefuelSpeed_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numRefuelSpeed.ValueChanged
        ' Speed, boom distance, boom and drogue counts, angles, extension and leg lengths are
        ' displayed as stored, with no scaling.
        lblRefuelSpeedVal.Text = numRefuelSpeed.Value
    End Sub

    Private Sub numRefuelAltitude_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numRefuelAltitude.ValueChanged
        ' Stored in hundreds, so the starting value 225 from ClearRefuel displays as 22500.
        lblRefuelAltitudeVal.Text = numRefuelAltitude.Value * 100
    End Sub

    ''' <summary>
    ''' Declared Friend, unlike the other handlers, so code elsewhere in the assembly can call it
    ''' directly to refresh the fill time.
    ''' </summary>
    Friend Sub numRefuelRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numRefuelRate.ValueChanged
        lblRefuelRateVal.Text = numRefuelRate.Value
        'Get Time to Fill & Total Fuel in Tank
        Dim TimeToFill As Integer = CInt((InternalFuel / CDbl(lblRefuelRateVal.Text)))
        lblTimeToFillVal.Text = CStr(TimeToFill) & " sec (" & SecToMin(TimeToFill) & ")"
        lblFullTank.Text = "Total Fuel: " & CStr(InternalFuel) & " lbs"
    End Sub

    Private Sub numAIBoomDistance_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAIBoomDistance.ValueChanged
        lblAIBoomDistanceVal.Text = numAIBoomDistance.Value
    End Sub

    Private Sub numnBooms_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numnBooms.ValueChanged
        lblnBoomsVal.Text = numnBooms.Value
    End Sub

    Private Sub numBoomStoredAngle_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numBoomStoredAngle.ValueChanged
        lblBoomStoredAngleVal.Text = numBoomStoredAngle.Value
    End Sub

    Private Sub numnDrogues_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numnDrogues.ValueChanged
        lblnDroguesVal.Text = numnDrogues.Value
    End Sub

    Private Sub numDrogueExt_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDrogueExt.ValueChanged
        lblDrogueExtVal.Text = numDrogueExt.Value
    End Sub

    Private Sub numActiveDrogue_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numActiveDrogue.ValueChanged
        lblActiveDrogueVal.Text = numActiveDrogue.Value
    End Sub

    Private Sub numRefuelFMRollRateFactor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRefuelFMRollRateFactor.ValueChanged
        ' Tenths again: the starting value 40 from ClearTanker displays as "4.0".
        lblRefuelFMRollRateFactorVal.Text = Format((numRefuelFMRollRateFactor.Value) / 10, "#0.0")
    End Sub

    Private Sub numDecelDistance_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDecelDistance.ValueChanged
        ' Stored in hundreds, so the starting value 10 displays as 1000.
        lblDecelDistanceVal.Text = numDecelDistance.Value * 100
    End Sub

    Private Sub numDesiredClosureFactor_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDesiredClosureFactor.ValueChanged
        ' Stored in hundredths: 150 displays as "1.50", and the starting value 0 displays as
        ' "0.00".
        lblDesiredClosureFactorVal.Text = Format(numDesiredClosureFactor.Value / 100, "#0.00")
    End Sub

    Private Sub numLongLeg_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numLongLeg.ValueChanged
        lblLongLegVal.Text = numLongLeg.Value
    End Sub

    Private Sub numShortLeg_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numShortLeg.ValueChanged
        lblShortLegVal.Text = numShortLeg.Value
    End Sub

    Private Sub numIL78Factor_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numIL78Factor.ValueChanged
        lblIL78FactorVal.Text = numIL78Factor.Value
    End Sub

    Private Sub numAnimRefuelAngle_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimRefuelAngle.ValueChanged
        ' Tenths: the starting angle 10 displays as "1.0", and the starting rate 5 in the next
        ' handler displays as "0.5".
        lblAnimRefuelAngleVal.Text = Format((numAnimRefuelAngle.Value) / 10, "#0.0")
    End Sub

    Private Sub numAnimRefuelRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimRefuelRate.ValueChanged
        lblAnimRefuelRateVal.Text = Format((numAnimRefuelRate.Value) / 10, "#0.0")
    End Sub

#End Region

    ''' <summary>
    ''' Adds the seven tank labels written by the quantity handlers and leaves out the minimum-fuel
    ''' labels. Because fuelTotal is an Integer, each Double sum is rounded back to an Integer as it
    ''' is stored, and any label that is empty or non-numeric makes CDbl throw.
    ''' </summary>
    Private Sub AddTotalFuel()
        Dim fuelTotal As Integer = 0

        fuelTotal += CDbl(lblFuelFwdResVal.Text) 'Add fwd reserve tank fuel
        fuelTotal += CDbl(lblFuelAftResVal.Text) 'Add aft reserve tank fuel
        fuelTotal += CDbl(lblFuelFwd1Val.Text) 'Add fwd tank fuel
        fuelTotal += CDbl(lblFuelFwd2Val.Text) 'Add fwd2 tank fuel
        fuelTotal += CDbl(lblFuelAft1Val.Text) 'Add aft tank fuel
        fuelTotal += CDbl(lblFuelWingAlVal.Text) 'Add aft wing tank fuel
        fuelTotal += CDbl(lblFuelWingFrVal.Text) 'Add fwd wing tank fuel
        ' The Integer total becomes the label text through implicit conversion, with no number
        ' format applied.
        lblFuelTotalVal.Text = fuelTotal
    End Sub

#Region "Clear Controls"

    ''' <summary>
    ''' Zeroes every tank quantity, minimum and rate. Each quantity spinner that was not already 0
    ''' refires its handler, so AddTotalFuel can run up to seven times and the total reads 0 after
    ''' the last one.
    ''' </summary>
    Public Sub ClearTankQty()
        numFuelFwdRes.Value = 0
        numFuelAftRes.Value = 0
        numFuelFwd1.Value = 0
        numFuelFwd2.Value = 0
        numFuelAft1.Value = 0
        numFuelWingAl.Value = 0
        numFuelWingFr.Value = 0
        ' The text boxes are separate from the labels, and no handler here refreshes them, so they
        ' are blanked explicitly.
        txtFuelFwdRes.Text = ""
        txtFuelAftRes.Text = ""
        txtFuelFwd1.Text = ""
        txtFuelFwd2.Text = ""
        txtFuelAft1.Text = ""
        txtFuelWingAl.Text = ""
        txtFuelWingFr.Text = ""
        numFuelMinAft.Value = 0
        numFuelMinFwd.Value = 0
        txtFuelMinAft.Text = ""
        txtFuelMinFwd.Text = ""
        numFuelFwdResRate.Value = 0
        numFuelAftResRate.Value = 0
        numFuelFwd1Rate.Value = 0
        numFuelFwd2Rate.Value = 0
        numFuelAft1Rate.Value = 0
        numFuelWingAlRate.Value = 0
        numFuelWingFrRate.Value = 0
        numFuelClineRate.Value = 0
        numFuelWingExtRate.Value = 0
        txtFuelFwdResRate.Text = ""
        txtFuelAftResRate.Text = ""
        txtFuelFwd1Rate.Text = ""
        txtFuelFwd2Rate.Text = ""
        txtFuelAft1Rate.Text = ""
        txtFuelWingAlRate.Text = ""
        txtFuelWingFrRate.Text = ""
        txtFuelClineRate.Text = ""
        txtFuelWingExtRate.Text = ""
    End Sub

    ''' <summary>
    ''' Location labels have no spinner behind them, so they are reset as text in the same
    ''' two-decimal form. Setting numRefuelRate to 50 refires its handler when the value changes,
    ''' which recomputes the fill time from the current InternalFuel.
    ''' </summary>
    Public Sub ClearRefuel()
        lblRefuelLocationXVal.Text = "0.00"
        lblRefuelLocationYVal.Text = "0.00"
        lblRefuelLocationZVal.Text = "0.00"
        numRefuelSpeed.Value = 310
        numRefuelAltitude.Value = 225
        numRefuelRate.Value = 50
        numAIBoomDistance.Value = 50
        numDecelDistance.Value = 10
        numDesiredClosureFactor.Value = 0
        numLongLeg.Value = 0
        numShortLeg.Value = 0
        numIL78Factor.Value = 100
        chbIL78Factor.Checked = False
        chbReceiverRefuelServiceType.Checked = False
        ' -1, no selection, as the designer leaves this combo box.
        cboReceiverRefuelServiceType.SelectedIndex = -1
        txtRefuelLocation.Text = ""
        txtRefuelSpeed.Text = ""
        txtRefuelAltitude.Text = ""
        txtRefuelRate.Text = ""
        txtAIBoomDistance.Text = ""
        txtDecelDistance.Text = ""
        txtDesiredClosureFactor.Text = ""
        txtLongLeg.Text = ""
        txtShortLeg.Text = ""
        txtReceiverRefuelServiceType.Text = ""
        txtIL78Factor.Text = ""
    End Sub

    Public Sub ClearFuelFlow()
        ' These starting values display as 10.0, 0.250, 0.650 and 1200 through the scaling in the
        ' handlers above.
        numFuelGaugeMultiplier.Value = 100
        numFuelFlowFactorNormal.Value = 250
        numFuelFlowFactorAb.Value = 650
        numMinFuelFlow.Value = 1200
        txtFuelGaugeMultiplier.Text = ""
        txtFuelFlowFactorNormal.Text = ""
        txtFuelFlowFactorAb.Text = ""
        txtMinFuelFlow.Text = ""
    End Sub

    Public Sub ClearTanker()
        chbAcIsTanker.Checked = False
        chbTankerRefuelServiceType.Checked = False
        ' Unlike the receiver combo box, this one is set to its first entry, so it must hold at
        ' least one item, or setting the index throws ArgumentOutOfRangeException.
        cboTankerRefuelServiceType.SelectedIndex = 0
        numnBooms.Value = 0
        numBoomStoredAngle.Value = 0
        ' Boom and drogue positions are labels filled by the location dialog, so they are reset
        ' directly in that dialog's "#0.00" form, which btnDrogueLocChange_Click later parses back
        ' with CSng.
        lblBoomRFPosXVal.Text = "0.00"
        lblBoomRFPosYVal.Text = "0.00"
        lblBoomRFPosZVal.Text = "0.00"
        numnDrogues.Value = 0
        lblDrogueRFPosXVal.Text = "0.00"
        lblDrogueRFPosYVal.Text = "0.00"
        lblDrogueRFPosZVal.Text = "0.00"
        numDrogueExt.Value = 40
        numActiveDrogue.Value = 1
        numRefuelFMRollRateFactor.Value = 40

        ' The tanker text boxes are cleared after the spinners, separately from the labels the
        ' spinner handlers refresh.
        txtTankerRefuelServiceType.Text = ""
        txtnBooms.Text = ""
        txtBoomRFPos.Text = ""
        txtBoomStoredAngle.Text = ""
        txtnDrogues.Text = ""
        txtDrogueRFPos.Text = ""
        txtDrogueExt.Text = ""
        txtActiveDrogue.Text = ""
        txtRefuelFMRollRateFactor.Text = ""
    End Sub

    ''' <summary>
    ''' The animation angle and rate spinners are stored in tenths, so these starting values show as
    ''' 1.0 and 0.5.
    ''' </summary>
    Public Sub ClearRefuelAngle()
        chbAnimRefuelAngle.Checked = False
        chbAnimRefuelRate.Checked = False
        numAnimRefuelAngle.Value = 10
        numAnimRefuelRate.Value = 5
        txtAnimRefuelAngle.Text = ""
        txtAnimRefuelRate.Text = ""
    End Sub

#End Region

    ''' <summary>
    ''' Whole minutes come from TotalMinutes, which Int rounds down, and the leftover seconds come
    ''' from ts.Seconds padded to two digits. For example, 200 gives 3 minutes and 20 seconds, "3:20
    ''' min", and 3725 gives "62:05 min", because minutes are not split into hours.
    ''' </summary>
    Public Function SecToMin(ByVal Seconds As Integer) As String
        Dim ts As System.TimeSpan = TimeSpan.FromSeconds(Seconds)
        Dim Minutes As Integer = Int(ts.TotalMinutes)
        Dim remSeconds As Integer = ts.Seconds

        SecToMin = CStr(Minutes) & ":" & Format(remSeconds, "00") & " min"
    End Function

End Class
