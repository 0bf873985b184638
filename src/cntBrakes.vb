''' <summary>
''' Backs a brakes settings panel in which numeric controls hold scaled integers and each
''' ValueChanged handler turns its control's value into display text on a neighbouring label. The
''' airbrake max angle handler and the two rate-factor handlers write their labels first and then
''' call SpeedbrakeInOut, which reads those label texts back to compute opening and closing rates,
''' so the labels are the state these methods share. The four public Clear methods reset controls to
''' defaults and blank the matching text boxes. Whenever that actually changes a Value, the same
''' handlers fire and the labels stay in step. Tooltips are attached once, on load.
''' </summary>
Public Class cntBrakes

    Private Sub cntBrakes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SetToolTip()
    End Sub

    ''' <summary>
    ''' Each value label gets the same text as its caption label, so hovering over either shows the
    ''' help. The rate-factor texts describe a fraction of 60 degrees per second, which is the
    ''' relation SpeedbrakeInOut computes.
    ''' </summary>
    Private Sub SetToolTip()
        ttpBrakes.SetToolTip(lblAirbrakeOutRateFactor, "Fraction of 60 degrees per second that it takes the airbrake to open." & vbCrLf & _
                                                       "0.5F default means 2 secs to open speedbrakes going from zero to 60 degrees.")
        ttpBrakes.SetToolTip(lblAirbrakeOutRateFactorVal, "Fraction of 60 degrees per second that it takes the airbrake to open." & vbCrLf & _
                                                       "0.5F default means 2 secs to open speedbrakes going from zero to 60 degrees.")
        ttpBrakes.SetToolTip(lblAirbrakeInRateFactor, "Fraction of 60 degrees per second that it takes the airbrake to close." & vbCrLf & _
                                                       "0.1667F default means 6 secs to close speedbrakes going from 60 degrees to zero.")
        ttpBrakes.SetToolTip(lblAirbrakeInRateFactorVal, "Fraction of 60 degrees per second that it takes the airbrake to close." & vbCrLf & _
                                                       "0.1667F default means 6 secs to close speedbrakes going from 60 degrees to zero.")
        ttpBrakes.SetToolTip(lblAirbrakeApproachAngle, "Determines if the AI should open its speed brake during the approach." & vbCrLf & _
                                                       "-1 means closed, 0-90 means degs it should open on final." & vbCrLf & _
                                                       "For the F-16 this should be set to 43deg")
        ttpBrakes.SetToolTip(lblAirbrakeApproachAngleVal, "Determines if the AI should open its speed brake during the approach." & vbCrLf & _
                                                       "-1 means closed, 0-90 means degs it should open on final." & vbCrLf & _
                                                       "For the F-16 this should be set to 43deg")
        ttpBrakes.SetToolTip(chbAnimSpoiler1AirBrake, "Spoilers will open if you use speedbrakes.")
        ttpBrakes.SetToolTip(chbAnimSpoiler2AirBrake, "Spoilers will open if you use speedbrakes.")
        ttpBrakes.SetToolTip(lblDragChuteCd, "The drag factor the chute has.")
        ttpBrakes.SetToolTip(lblDragChuteCdVal, "The drag factor the chute has.")
        ttpBrakes.SetToolTip(lblDragChuteMaxSpeed, "The maximum speed the AI can use the chute.")
        ttpBrakes.SetToolTip(lblDragChuteMaxSpeedVal, "The maximum speed the AI can use the chute.")
        ttpBrakes.SetToolTip(lblDragChuteDropSpeed, "The speed at which the AI drops the chute.")
        ttpBrakes.SetToolTip(lblDragChuteDropSpeedVal, "The speed at which the AI drops the chute.")
        ttpBrakes.SetToolTip(lblDragChuteMinRunwayLength, "Determines if the AI should use the chute depending on runway lenght." & vbCrLf & _
                                                          "if the runway is shorter than this value, the AI uses the chute.")
        ttpBrakes.SetToolTip(lblDragChuteMinRunwayLengthVal, "Determines if the AI should use the chute depending on runway lenght." & vbCrLf & _
                                                          "if the runway is shorter than this value, the AI uses the chute.")
        ttpBrakes.SetToolTip(lblDragChuteDelay, "How much time after touchdown should the chute be deployed.")
        ttpBrakes.SetToolTip(lblDragChuteDelayVal, "How much time after touchdown should the chute be deployed.")

    End Sub

    ''' <summary>
    ''' The control stores the coefficient in thousandths, so a value of 25 is shown as 0.025.
    ''' </summary>
    Private Sub numCDSPDB_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numCDSPDB.ValueChanged
        lblCDSPDBVal.Text = Format(numCDSPDB.Value / 1000, "#0.000")
    End Sub

    ''' <summary>
    ''' The angle is shown unscaled, and the label must be written before SpeedbrakeInOut runs
    ''' because that method reads the angle from the label text, not from the control.
    ''' </summary>
    Private Sub numAirbrakeMaxAngle_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAirbrakeMaxAngle.ValueChanged
        lblairbrakeMaxAngleVal.Text = numAirbrakeMaxAngle.Value
        SpeedbrakeInOut()
    End Sub

    ''' <summary>
    ''' The control holds tenths of a second, so 20 becomes "2.0" on the info label, which
    ''' SpeedbrakeInOut then reads back as a number.
    ''' </summary>
    Private Sub numAirbrakeOutRateFactor_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAirbrakeOutRateFactor.ValueChanged
        lblAirbrakeOutRateFactorInfo.Text = Format(numAirbrakeOutRateFactor.Value / 10, "#0.0")
        SpeedbrakeInOut()
    End Sub

    ''' <summary>
    ''' Uses the same tenths scaling as the out rate, so the cleared default of 60 shows as "6.0".
    ''' </summary>
    Private Sub numAirbrakeInRateFactor_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAirbrakeInRateFactor.ValueChanged
        lblAirbrakeInRateFactorInfo.Text = Format(numAirbrakeInRateFactor.Value / 10, "#0.0")
        SpeedbrakeInOut()
    End Sub

    ''' <summary>
    ''' The approach angle is shown raw, and ClearBrake resets it to 0.
    ''' </summary>
    Private Sub numOnFinal_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAirbrakeApproachAngle.ValueChanged
        lblAirbrakeApproachAngleVal.Text = numAirbrakeApproachAngle.Value
    End Sub

    Private Sub numAnimSpoiler1Max_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimSpoiler1Max.ValueChanged
        lblAnimSpoiler1MaxVal.Text = numAnimSpoiler1Max.Value
    End Sub

    Private Sub numAnimSpoiler1Rate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimSpoiler1Rate.ValueChanged
        ' Spoiler rate and wing-sweep values are kept in tenths, so the cleared defaults 450 and
        ' 700 display as 45.0 and 70.0.
        lblAnimSpoiler1RateVal.Text = Format(numAnimSpoiler1Rate.Value / 10, "0.0")
    End Sub

    Private Sub numAnimSpoiler1OffAtWingSweep_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimSpoiler1OffAtWingSweep.ValueChanged
        lblAnimSpoiler1OffAtWingSweepVal.Text = Format(numAnimSpoiler1OffAtWingSweep.Value / 10, "0.0")
    End Sub

    Private Sub numAnimSpoiler2Max_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimSpoiler2Max.ValueChanged
        lblAnimSpoiler2MaxVal.Text = numAnimSpoiler2Max.Value
    End Sub

    Private Sub numAnimSpoiler2Rate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimSpoiler2Rate.ValueChanged
        lblAnimSpoiler2RateVal.Text = Format(numAnimSpoiler2Rate.Value / 10, "0.0")
    End Sub

    Private Sub numAnimSpoiler2OffAtWingSweep_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimSpoiler2OffAtWingSweep.ValueChanged
        lblAnimSpoiler2OffAtWingSweepVal.Text = Format(numAnimSpoiler2OffAtWingSweep.Value / 10, "0.0")
    End Sub

    Private Sub numDragChuteCd_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDragChuteCd.ValueChanged
        ' The chute coefficient is kept in hundredths, so 150 shows as 1.50.
        lblDragChuteCdVal.Text = Format(numDragChuteCd.Value / 100, "#0.00")
    End Sub

    Private Sub numDragChuteMaxSpeed_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDragChuteMaxSpeed.ValueChanged
        lblDragChuteMaxSpeedVal.Text = numDragChuteMaxSpeed.Value
    End Sub

    Private Sub numDragChuteDropSpeed_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDragChuteDropSpeed.ValueChanged
        lblDragChuteDropSpeedVal.Text = numDragChuteDropSpeed.Value
    End Sub

    Private Sub numRunwayMinLenght_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDragChuteMinRunwayLength.ValueChanged
        ' The control counts hundreds of feet, so a value of 80 gives 8000 ft.
        Dim lenFt As Integer = CInt(numDragChuteMinRunwayLength.Value * 100)
        ' CInt rounds to the nearest integer, with ties going to even, so 8000 ft * 0.3048 =
        ' 2438.4 becomes 2438 m.
        Dim lenMet As Integer = CInt(lenFt * 0.3048)
        lblDragChuteMinRunwayLengthVal.Text = lenFt
        lblDragChuteMinRunwayLengthInfo.Text = "feet, " & lenMet & " m"
    End Sub

    Private Sub numDragChuteDelay_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numDragChuteDelay.ValueChanged
        lblDragChuteDelayVal.Text = numDragChuteDelay.Value
    End Sub

    Private Sub numAnimHookAngle_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimHookAngle.ValueChanged
        lblAnimHookAngleVal.Text = Format(numAnimHookAngle.Value / 10, "#0.0")
    End Sub

    Private Sub numAnimHookRate_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numAnimHookRate.ValueChanged
        lblAnimHookRateVal.Text = Format(numAnimHookRate.Value / 10, "#0.0")
    End Sub

    ''' <summary>
    ''' Opens a modal editor seeded with the current hook coordinates taken from the label texts,
    ''' and overwrites the labels only when the dialog returns OK, each formatted to two decimals.
    ''' The form is disposed explicitly because a form shown with ShowDialog is not disposed when it
    ''' closes.
    ''' </summary>
    Private Sub btnHookLocChange_Click(sender As System.Object, e As System.EventArgs) Handles btnHookLocChange.Click
        Dim frmLocation As New fclsLocation With {.ScreenLabel = "Hook"}
        frmLocation.LocX = lblHookVal_X.Text
        frmLocation.LocY = lblHookVal_Y.Text
        frmLocation.LocZ = lblHookVal_Z.Text
        If frmLocation.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblHookVal_X.Text = Format(frmLocation.LocX, "#0.00")
            lblHookVal_Y.Text = Format(frmLocation.LocY, "#0.00")
            lblHookVal_Z.Text = Format(frmLocation.LocZ, "#0.00")
        End If
        frmLocation.Dispose()
    End Sub

    ''' <summary>
    ''' Resets the speedbrake controls to defaults, and every value that differs raises
    ''' ValueChanged, so the labels and computed rates follow. With max angle 60, out 20 and in 60,
    ''' SpeedbrakeInOut gives 60/(2.0*60) = 0.500000 and 60/(6.0*60) = 0.166667. Each recalculation
    ''' reads all three current labels, so the last one triggered leaves a consistent result
    ''' whatever order the values change in.
    ''' </summary>
    Public Sub ClearBrake()
        'speedbrake
        numCDSPDB.Value = 0
        numAirbrakeMaxAngle.Value = 60
        numAirbrakeOutRateFactor.Value = 20
        numAirbrakeInRateFactor.Value = 60
        numAirbrakeApproachAngle.Value = 0
        txtCDSPDB.Text = ""
        txtAirbrakeMaxAngle.Text = ""
        txtAirbrakeOutRateFactor.Text = ""
        txtAirbrakeInRateFactor.Text = ""
        txtAirbrakeApproachAngle.Text = ""
    End Sub

    ''' <summary>
    ''' Both spoilers get identical defaults, and their airbrake check boxes are unchecked.
    ''' </summary>
    Public Sub ClearSpoiler()
        'spoiler1
        numAnimSpoiler1Max.Value = 0
        numAnimSpoiler1Rate.Value = 450
        numAnimSpoiler1OffAtWingSweep.Value = 700
        txtAnimSpoiler1Max.Text = ""
        txtAnimSpoiler1OffAtWingSweep.Text = ""
        txtAnimSpoiler1Rate.Text = ""
        'spoiler2
        numAnimSpoiler2Max.Value = 0
        numAnimSpoiler2Rate.Value = 450
        numAnimSpoiler2OffAtWingSweep.Value = 700
        txtAnimSpoiler2Max.Text = ""
        txtAnimSpoiler2OffAtWingSweep.Text = ""
        txtAnimSpoiler2Rate.Text = ""

        chbAnimSpoiler1AirBrake.Checked = False
        txtAnimSpoiler1AirBrake.Text = ""
        chbAnimSpoiler2AirBrake.Checked = False
        txtAnimSpoiler2AirBrake.Text = ""
    End Sub

    ''' <summary>
    ''' The hook position has no numeric control, so its three labels are reset directly to the same
    ''' two-decimal text that btnHookLocChange_Click writes.
    ''' </summary>
    Public Sub ClearHook()
        'hook
        lblHookVal_X.Text = "0.00"
        lblHookVal_Y.Text = "0.00"
        lblHookVal_Z.Text = "0.00"
        txtHook.Text = ""
        numAnimHookAngle.Value = 0
        numAnimHookRate.Value = 0
        chbAnimHookAngle.Checked = False
        chbAnimHookRate.Checked = False
        txtAnimHookAngle.Text = ""
        txtAnimHookRate.Text = ""
    End Sub

    ''' <summary>
    ''' A drop speed of 90 and a delay of 2 are the only non-zero chute defaults.
    ''' </summary>
    Public Sub ClearDragChute()
        'Chute
        numDragChuteCd.Value = 0
        numDragChuteMaxSpeed.Value = 0
        numDragChuteDropSpeed.Value = 90
        numDragChuteMinRunwayLength.Value = 0
        numDragChuteDelay.Value = 2
        txtDragChuteCd.Text = ""
        txtDragChuteMaxSpeed.Text = ""
        txtDragChuteDropSpeed.Text = ""
        txtDragChuteMinRunwayLength.Text = ""
        txtDragChuteDelay.Text = ""
    End Sub

    ''' <summary>
    ''' Derives the speedbrake rate fractions from label texts through implicit string-to-number
    ''' conversion, using max angle / (info value * 60), where the info value is the tenths-scaled
    ''' control value. For example, angle 45 with out info "1.5" gives 45/90 = 0.500000.
    ''' </summary>
    Private Sub SpeedbrakeInOut()
        Dim aOut As Double = lblairbrakeMaxAngleVal.Text / (lblAirbrakeOutRateFactorInfo.Text * 60)
        lblAirbrakeOutRateFactorVal.Text = Format(aOut, "#0.000000")
        ' Closing uses the same formula with the in-rate info label, so angle 45 with "3.0" gives
        ' 45/180 = 0.250000.
        Dim aIn As Double = lblairbrakeMaxAngleVal.Text / (lblAirbrakeInRateFactorInfo.Text * 60)
        lblAirbrakeInRateFactorVal.Text = Format(aIn, "#0.000000")
    End Sub

End Class
