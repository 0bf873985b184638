' Keeps read-only value labels in step with the AI behaviour numeric inputs and resets the whole
' AI behaviour form to defaults. Each ValueChanged handler copies its control's value into a
' matching label, scaling two of them for display. ClearAi writes fixed defaults into the
' checkboxes and numeric controls, then blanks the parallel text boxes. Because ClearAi assigns
' control values, any assignment that changes a value raises ValueChanged, so the labels refresh
' through the handlers rather than being set directly.
Partial Public Class cntAiBehaviour
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shows the climb speed unscaled; putting the numeric value straight into Text depends on
    ''' implicit conversion to string.
    ''' </summary>
    Private Sub numOptClimbSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numOptClimbSpeed.ValueChanged
        lblOptClimbSpeedVal.Text = numOptClimbSpeed.Value
    End Sub

    ''' <summary>
    ''' The control holds Mach in hundredths, so dividing by 100 and formatting to two decimals
    ''' turns 80 into "0.80" and 5 into "0.05".
    ''' </summary>
    Private Sub numOptClimbMach_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numOptClimbMach.ValueChanged
        lblOptClimbMachVal.Text = Format(numOptClimbMach.Value / 100, "#0.00")
    End Sub

    ''' <summary>
    ''' Multiplies by 100 for display, so the ClearAi default of 15 is labelled 1500.
    ''' </summary>
    Private Sub numMinClimbRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMinClimbRate.ValueChanged
        lblMinClimbRateVal.Text = (numMinClimbRate.Value * 100)
    End Sub

    ''' <summary>
    ''' From here down, each handler copies its value to its label unchanged.
    ''' </summary>
    Private Sub numMinTGTMAR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMinTGTMAR.ValueChanged
        lblMinTGTMARVal.Text = numMinTGTMAR.Value
    End Sub

    Private Sub numMaxMARIdedStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMaxMARIdedStart.ValueChanged
        lblMaxMARIdedStartVal.Text = numMaxMARIdedStart.Value
    End Sub

    Private Sub numAddMARIded5k_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAddMARIded5k.ValueChanged
        lblAddMARIded5kVal.Text = numAddMARIded5k.Value
    End Sub

    Private Sub numAddMARIded18k_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAddMARIded18k.ValueChanged
        lblAddMARIded18kVal.Text = numAddMARIded18k.Value
    End Sub

    Private Sub numAddMARIded28k_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAddMARIded28k.ValueChanged
        lblAddMARIded28kVal.Text = numAddMARIded28k.Value
    End Sub

    Private Sub numAddMARIdedSpike_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAddMARIdedSpike.ValueChanged
        lblAddMARIdedSpikeVal.Text = numAddMARIdedSpike.Value
    End Sub

    Private Sub numMaxWEZtaStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMaxWEZtaStart.ValueChanged
        lblMaxWEZtaStartVal.Text = numMaxWEZtaStart.Value
    End Sub

#Region "Clear"
    ''' <summary>
    ''' Values are assigned one by one, and each change fires its handler at once, so the labels
    ''' already match when this returns. A control that already holds its default raises no event,
    ''' but its label shows that value anyway.
    ''' </summary>
    Public Sub ClearAi()

        chbLargePark.Checked = False
        chbIsLongBurnThreat.Checked = False
        chbIsShortBurnThreat.Checked = False
        numAddMARIded18k.Value = 0
        numAddMARIded28k.Value = 0
        numAddMARIded5k.Value = 0
        numAddMARIdedSpike.Value = 0
        numBingoFactor.Value = 0
        numBingoReturnDistance.Value = 0
        numFollowRate.Value = 0
        numFumesFactor.Value = 0
        numJokerFactor.Value = 0
        numMaxMARIdedStart.Value = 0
        numMaxWEZtaStart.Value = 0
        numMinTGTMAR.Value = 0
        numRollLimitForAiInWP.Value = 0
        ' Unlike the zeros above, these defaults are nonzero and two are negative. Through the
        ' handlers, 300 is labelled 300, 80 becomes 0.80 and 15 becomes 1500.
        numMinTakeoffRunwayLength.Value = -1
        numThetaMax.Value = 10
        numOptTakeoffPitch.Value = 180
        numGearRetractAlt.Value = 50
        numOptClimbSpeed.Value = 300
        numOptClimbMach.Value = 80
        numMaxClimbPitch.Value = 150
        numMinClimbRate.Value = 15
        numDescentPath.Value = -10
        numLandingAoa.Value = 10
        numAiLandingOffset.Value = 0

        ' The text boxes are blanked apart from the numeric controls and their labels, so clearing
        ' one group does not affect the other.
        txtMinTakeoffRunwayLength.Text = ""
        txtThetaMax.Text = ""
        txtGearRetractAlt.Text = ""
        txtOptTakeoffPitch.Text = ""
        txtOptClimbMach.Text = ""
        txtOptClimbSpeed.Text = ""
        txtDescentPath.Text = ""
        txtLandingAoa.Text = ""
        txtAiLandingOffset.Text = ""
        txtAddMARIded18k.Text = ""
        txtAddMARIded28k.Text = ""
        txtAddMARIded5k.Text = ""
        txtAddMARIdedSpike.Text = ""
        txtBingoFactor.Text = ""
        txtBingoReturnDistance.Text = ""
        txtFollowRate.Text = ""
        txtFumesFactor.Text = ""
        txtJokerFactor.Text = ""
        txtIsLongBurnThreat.Text = ""
        txtIsShortBurnThreat.Text = ""
        txtLargePark.Text = ""
        txtMaxClimbPitch.Text = ""
        txtMaxMARIdedStart.Text = ""
        txtMaxWEZtaStart.Text = ""
        txtMinClimbRate.Text = ""
        txtMinTGTMAR.Text = ""
        txtRollLimitForAiInWP.Text = ""
    End Sub
#End Region

End Class
