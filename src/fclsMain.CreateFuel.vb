' Builds the fuel and air-to-air refuelling section of a plain-text settings file from the values
' currently shown on the cntFuel panel. Each setting becomes one "key value" line, with the value
' taken from the panel's value label. When the matching text box is not empty, its text is
' appended after " #" as a trailing comment. Groups of tanker, service-type and animation keys are
' written only when their checkboxes are ticked. The lines are gathered in a fixed-size array and
' then joined into one string, each line ending in a newline.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Creators"
    ''' <summary>
    ''' Reads only the current state of the cntFuel controls and changes nothing, so calling it
    ''' again with the panel unchanged gives the same text.
    ''' </summary>
    Private Function CreateFuel() As String
        ' The array a has 101 slots (indices 0 to 100) and l is always the next free index, so at
        ' the end l equals the line count. At most 50 lines are written: 28 always-present lines
        ' before the tanker block, 9 tanker lines, 1 receiver line, 9 always-present refuel lines
        ' and 3 optional animation or factor lines, which is well under the array size.
        Dim fm As String = "", a(100) As String, l As Integer = 0


        a(l) = "#-----------------------------------------------------" : l += 1
        a(l) = "# Fuel" : l += 1
        a(l) = "#-----------------------------------------------------" : l += 1
        ' The value comes from the label, and the text box supplies only the comment; for example,
        ' label "1.0" with text box "scale" gives "fuelGaugeMultiplier 1.0 #scale", while an empty
        ' text box gives "fuelGaugeMultiplier 1.0".
        a(l) = "fuelGaugeMultiplier " & cntFuel.lblFuelGaugeMultiplierVal.Text : If cntFuel.txtFuelGaugeMultiplier.Text <> "" Then a(l) += " #" & cntFuel.txtFuelGaugeMultiplier.Text
        ' The increment has its own line because in a single-line If everything after Then belongs
        ' to the If; written after a colon on the line above, l would advance only when a comment
        ' was present, and the next key would overwrite this one.
        l += 1
        a(l) = "fuelFlowFactorNormal " & cntFuel.lblFuelFlowFactorNormalVal.Text : If cntFuel.txtFuelFlowFactorNormal.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFlowFactorNormal.Text
        l += 1
        a(l) = "fuelFlowFactorAb " & cntFuel.lblFuelFlowFactorAbVal.Text : If cntFuel.txtFuelFlowFactorAb.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFlowFactorAb.Text
        l += 1
        a(l) = "minFuelFlow " & cntFuel.lblMinFuelFlowVal.Text : If cntFuel.txtMinFuelFlow.Text <> "" Then a(l) += " #" & cntFuel.txtMinFuelFlow.Text
        l += 1

        a(l) = "fuelFwdRes " & cntFuel.lblFuelFwdResVal.Text : If cntFuel.txtFuelFwdRes.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFwdRes.Text
        l += 1
        a(l) = "fuelAftRes " & cntFuel.lblFuelAftResVal.Text : If cntFuel.txtFuelAftRes.Text <> "" Then a(l) += " #" & cntFuel.txtFuelAftRes.Text
        l += 1
        a(l) = "fuelFwd1 " & cntFuel.lblFuelFwd1Val.Text : If cntFuel.txtFuelFwd1.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFwd1.Text
        l += 1
        a(l) = "fuelFwd2 " & cntFuel.lblFuelFwd2Val.Text : If cntFuel.txtFuelFwd2.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFwd2.Text
        l += 1
        a(l) = "fuelAft1 " & cntFuel.lblFuelAft1Val.Text : If cntFuel.txtFuelAft1.Text <> "" Then a(l) += " #" & cntFuel.txtFuelAft1.Text
        l += 1
        a(l) = "fuelWingAl " & cntFuel.lblFuelWingAlVal.Text : If cntFuel.txtFuelWingAl.Text <> "" Then a(l) += " #" & cntFuel.txtFuelWingAl.Text
        l += 1
        a(l) = "fuelWingFr " & cntFuel.lblFuelWingFrVal.Text : If cntFuel.txtFuelWingFr.Text <> "" Then a(l) += " #" & cntFuel.txtFuelWingFr.Text
        l += 1

        a(l) = "fuelFwdResRate " & cntFuel.lblFuelFwdResRateVal.Text : If cntFuel.txtFuelFwdResRate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFwdResRate.Text
        l += 1
        a(l) = "fuelAftResRate " & cntFuel.lblFuelAftResRateVal.Text : If cntFuel.txtFuelAftResRate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelAftResRate.Text
        l += 1
        a(l) = "fuelFwd1Rate " & cntFuel.lblFuelFwd1RateVal.Text : If cntFuel.txtFuelFwd1Rate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFwd1Rate.Text
        l += 1
        a(l) = "fuelFwd2Rate " & cntFuel.lblFuelFwd2RateVal.Text : If cntFuel.txtFuelFwd2Rate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelFwd2Rate.Text
        l += 1
        a(l) = "fuelAft1Rate " & cntFuel.lblFuelAft1RateVal.Text : If cntFuel.txtFuelAft1Rate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelAft1Rate.Text
        l += 1
        a(l) = "fuelWingAlRate " & cntFuel.lblFuelWingAlRateVal.Text : If cntFuel.txtFuelWingAlRate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelWingAlRate.Text
        l += 1
        a(l) = "fuelWingFrRate " & cntFuel.lblFuelWingFrRateVal.Text : If cntFuel.txtFuelWingFrRate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelWingFrRate.Text
        l += 1

        a(l) = "fuelClineRate " & cntFuel.lblFuelClineRateVal.Text : If cntFuel.txtFuelClineRate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelClineRate.Text
        l += 1
        a(l) = "fuelWingExtRate " & cntFuel.lblFuelWingExtRateVal.Text : If cntFuel.txtFuelWingExtRate.Text <> "" Then a(l) += " #" & cntFuel.txtFuelWingExtRate.Text
        l += 1

        a(l) = "fuelMinFwd " & cntFuel.lblFuelMinFwdVal.Text : If cntFuel.txtFuelMinFwd.Text <> "" Then a(l) += " #" & cntFuel.txtFuelMinFwd.Text
        l += 1
        a(l) = "fuelMinAft " & cntFuel.lblFuelMinAftVal.Text : If cntFuel.txtFuelMinAft.Text <> "" Then a(l) += " #" & cntFuel.txtFuelMinAft.Text
        l += 1

        ' This header is written even when none of the tanker, receiver or optional keys below are
        ' enabled, because the refuel position, speed and distance keys after the tanker block are
        ' always emitted.
        a(l) = "#-----------------------------------------------------" : l += 1
        a(l) = "# Air-Air Refuel" : l += 1
        a(l) = "#-----------------------------------------------------" : l += 1

        ' When the tanker box is unticked, all of these keys are left out of the output entirely,
        ' not written as empty or zero values.
        If cntFuel.chbAcIsTanker.Checked = True Then
            a(l) = "nBooms " & cntFuel.lblnBoomsVal.Text : If cntFuel.txtnBooms.Text <> "" Then a(l) += " #" & cntFuel.txtnBooms.Text
            l += 1

            ' The X, Y and Z labels are joined with single spaces into one line, so this key
            ' carries three values in that order, followed by at most one comment for the whole
            ' triple.
            a(l) = "BoomRFPos " & cntFuel.lblBoomRFPosXVal.Text & " " & cntFuel.lblBoomRFPosYVal.Text & " " & cntFuel.lblBoomRFPosZVal.Text : If cntFuel.txtBoomRFPos.Text <> "" Then a(l) += " #" & cntFuel.txtBoomRFPos.Text
            l += 1

            a(l) = "BoomStoredAngle " & cntFuel.lblBoomStoredAngleVal.Text : If cntFuel.txtBoomStoredAngle.Text <> "" Then a(l) += " #" & cntFuel.txtBoomStoredAngle.Text
            l += 1

            a(l) = "nDrogues " & cntFuel.lblnDroguesVal.Text : If cntFuel.txtnDrogues.Text <> "" Then a(l) += " #" & cntFuel.txtnDrogues.Text
            l += 1

            a(l) = "DrogueRFPos " & cntFuel.lblDrogueRFPosXVal.Text & " " & cntFuel.lblDrogueRFPosYVal.Text & " " & cntFuel.lblDrogueRFPosZVal.Text : If cntFuel.txtDrogueRFPos.Text <> "" Then a(l) += " #" & cntFuel.txtDrogueRFPos.Text
            l += 1

            a(l) = "DrogueExt " & cntFuel.lblDrogueExtVal.Text : If cntFuel.txtDrogueExt.Text <> "" Then a(l) += " #" & cntFuel.txtDrogueExt.Text
            l += 1
            a(l) = "activeDrogue " & cntFuel.lblActiveDrogueVal.Text : If cntFuel.txtActiveDrogue.Text <> "" Then a(l) += " #" & cntFuel.txtActiveDrogue.Text
            l += 1

            a(l) = "refuelFMRollRateFactor " & cntFuel.lblRefuelFMRollRateFactorVal.Text : If cntFuel.txtRefuelFMRollRateFactor.Text <> "" Then a(l) += " #" & cntFuel.txtRefuelFMRollRateFactor.Text
            l += 1

            ' This line needs both checkboxes ticked, the tanker box and its own, so a ticked
            ' service-type box has no effect while the aircraft is not marked as a tanker.
            If cntFuel.chbTankerRefuelServiceType.Checked = True Then
                ' The combo box's SelectedIndex, a zero-based integer, is written rather than its
                ' displayed text, so the file depends on the order of the list items; when no item
                ' is selected, WinForms reports -1 and "-1" is written.
                a(l) = "tankerRefuelServiceType " & cntFuel.cboTankerRefuelServiceType.SelectedIndex : If cntFuel.txtTankerRefuelServiceType.Text <> "" Then a(l) += " #" & cntFuel.txtTankerRefuelServiceType.Text
                l += 1
            End If
        End If

        ' Unlike the tanker service type, this key depends only on its own checkbox and does not
        ' depend on the tanker checkbox.
        If cntFuel.chbReceiverRefuelServiceType.Checked = True Then
            a(l) = "receiverRefuelServiceType " & cntFuel.cboReceiverRefuelServiceType.SelectedIndex : If cntFuel.txtReceiverRefuelServiceType.Text <> "" Then a(l) += " #" & cntFuel.txtReceiverRefuelServiceType.Text
            l += 1
        End If

        ' From here to shortLeg, every key is written whatever the checkbox states; refuelLocation
        ' follows the same three-value X Y Z pattern as the boom and drogue positions.
        a(l) = "refuelLocation " & cntFuel.lblRefuelLocationXVal.Text & " " & cntFuel.lblRefuelLocationYVal.Text & " " & cntFuel.lblRefuelLocationZVal.Text : If cntFuel.txtRefuelLocation.Text <> "" Then a(l) += " #" & cntFuel.txtRefuelLocation.Text
        l += 1

        a(l) = "refuelSpeed " & cntFuel.lblRefuelSpeedVal.Text : If cntFuel.txtRefuelSpeed.Text <> "" Then a(l) += " #" & cntFuel.txtRefuelSpeed.Text
        l += 1
        a(l) = "refuelAltitude " & cntFuel.lblRefuelAltitudeVal.Text : If cntFuel.txtRefuelAltitude.Text <> "" Then a(l) += " #" & cntFuel.txtRefuelAltitude.Text
        l += 1
        a(l) = "refuelRate " & cntFuel.lblRefuelRateVal.Text : If cntFuel.txtRefuelRate.Text <> "" Then a(l) += " #" & cntFuel.txtRefuelRate.Text
        l += 1

        a(l) = "AIBoomDistance " & cntFuel.lblAIBoomDistanceVal.Text : If cntFuel.txtAIBoomDistance.Text <> "" Then a(l) += " #" & cntFuel.txtAIBoomDistance.Text
        l += 1
        a(l) = "decelDistance " & cntFuel.lblDecelDistanceVal.Text : If cntFuel.txtDecelDistance.Text <> "" Then a(l) += " #" & cntFuel.txtDecelDistance.Text
        l += 1
        a(l) = "desiredClosureFactor " & cntFuel.lblDesiredClosureFactorVal.Text : If cntFuel.txtDesiredClosureFactor.Text <> "" Then a(l) += " #" & cntFuel.txtDesiredClosureFactor.Text
        l += 1
        a(l) = "longLeg " & cntFuel.lblLongLegVal.Text : If cntFuel.txtLongLeg.Text <> "" Then a(l) += " #" & cntFuel.txtLongLeg.Text
        l += 1
        a(l) = "shortLeg " & cntFuel.lblShortLegVal.Text : If cntFuel.txtShortLeg.Text <> "" Then a(l) += " #" & cntFuel.txtShortLeg.Text
        l += 1

        ' Each of these three keys is controlled by its own checkbox and can appear in any
        ' combination; they always come last and in this order.
        If cntFuel.chbIL78Factor.Checked = True Then
            a(l) = "IL78Factor " & cntFuel.lblIL78FactorVal.Text : If cntFuel.txtIL78Factor.Text <> "" Then a(l) += " #" & cntFuel.txtIL78Factor.Text
            l += 1
        End If
        If cntFuel.chbAnimRefuelAngle.Checked = True Then
            a(l) = "animRefuelAngle " & cntFuel.lblAnimRefuelAngleVal.Text : If cntFuel.txtAnimRefuelAngle.Text <> "" Then a(l) += " #" & cntFuel.txtAnimRefuelAngle.Text
            l += 1
        End If
        If cntFuel.chbAnimRefuelRate.Checked = True Then
            a(l) = "animRefuelRate " & cntFuel.lblAnimRefuelRateVal.Text : If cntFuel.txtAnimRefuelRate.Text <> "" Then a(l) += " #" & cntFuel.txtAnimRefuelRate.Text
            l += 1
        End If

        ' Trimming the array to l elements drops the unused slots, so only the filled entries
        ' remain.
        Array.Resize(a, l)

        ' Every line, including the last, gets a vbNewLine, so the returned text always ends with
        ' a line break.
        For i As Integer = 0 To l - 1
            fm &= a(i) & vbNewLine
        Next


        ' Because the two fuel headers and their always-present keys are written unconditionally,
        ' the result is never empty.
        Return fm
    End Function

#End Region


End Class
