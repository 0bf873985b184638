' Each numeric slider on this user control stores an integer, and the code keeps a paired readout
' label in step with it by scaling that integer by 100 or 10 or showing it unscaled. Two public
' reset methods assign default slider values and blank the matching text boxes. Because assigning
' a different Value raises ValueChanged, the resets refresh the labels through these same
' handlers. A button opens a location dialog seeded from the three hinge labels, so those labels
' serve as the stored hinge coordinates and must always hold parseable numbers.
Imports F4Utils

Partial Public Class cntFlightDynamics
    Inherits System.Windows.Forms.UserControl

    Private Sub cntFlightDynamics_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SetToolTip()

    End Sub

    Private Sub numRollMomentum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRollMomentum.ValueChanged

        ' The slider's integer is divided by 100 and shown with two decimals, so a Value of 85
        ' reads "0.85" and 100 reads "1.00". Format follows the current culture's decimal
        ' separator. This same scale-by-100 pattern is repeated by the handlers below that use
        ' "#0.00" or "0.00"; the two patterns give identical text here because the 0 before the
        ' point already forces a leading digit.
        Me.lblRollMomentumVal.Text = Format(CDec(Me.numRollMomentum.Value / 100), "#0.00")

    End Sub

    Private Sub numPitchMomentum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPitchMomentum.ValueChanged
        Me.lblPitchMomentumVal.Text = Format(CDec(Me.numPitchMomentum.Value / 100), "#0.00")

    End Sub

    Private Sub numYawMomentum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numYawMomentum.ValueChanged
        Me.lblYawMomentumVal.Text = Format(CDec(Me.numYawMomentum.Value / 100), "#0.00")

    End Sub

    Private Sub numPitchElasticity_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPitchElasticity.ValueChanged
        Me.lblPitchElasticityVal.Text = Format(CDec(Me.numPitchElasticity.Value / 100), "#0.00")

    End Sub

    Private Sub numGearPitchFactor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numGearPitchFactor.ValueChanged
        ' Same hundredths scaling; the reset default of 10 therefore shows as "0.10".
        Me.lblGearPitchFactorVal.Text = Format(CDec(Me.numGearPitchFactor.Value / 100), "#0.00")

    End Sub

    Private Sub numRollGearGain_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRollGearGain.ValueChanged
        Me.lblRollGearGainVal.Text = Format(CDec(Me.numRollGearGain.Value / 100), "#0.00")

    End Sub

    Private Sub numYawGearGain_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numYawGearGain.ValueChanged
        Me.lblYawGearGainVal.Text = Format(CDec(Me.numYawGearGain.Value / 100), "#0.00")

    End Sub

    Private Sub numPitchGearGain_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPitchGearGain.ValueChanged
        Me.lblPitchGearGainVal.Text = Format(CDec(Me.numPitchGearGain.Value / 100), "#0.00")

    End Sub


    Private Sub numRudderMaxAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRudderMaxAngle.ValueChanged
        ' The rudder, aileron and elevon angle sliders store tenths, so a Value of 200 shows
        ' "20.0" and 5 shows "0.5".
        Me.lblRudderMaxAngleVal.Text = Format(CDec(Me.numRudderMaxAngle.Value / 10), "0.0")

    End Sub

    Private Sub numAileronMaxAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAileronMaxAngle.ValueChanged
        Me.lblAileronMaxAngleVal.Text = Format(CDec(Me.numAileronMaxAngle.Value / 10), "0.0")

    End Sub
    Private Sub numElevonMaxAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numElevonMaxAngle.ValueChanged
        Me.lblElevonMaxAngleVal.Text = Format(CDec(Me.numElevonMaxAngle.Value / 10), "0.0")

    End Sub

    Private Sub numRollCouple_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRollCouple.ValueChanged
        ' Zero, the reset default, shows as "0.00"; negative values would keep their minus sign
        ' through Format.
        Me.lblRollCoupleVal.Text = Format(CDec(Me.numRollCouple.Value / 100), "0.00")

    End Sub

    Private Sub numElevRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numElevRate.ValueChanged
        ' The rate sliders are shown unscaled, so the label text equals the integer itself, e.g.
        ' 60 shows "60".
        Me.lblElevRateVal.Text = CStr(Me.numElevRate.Value)

    End Sub

    Private Sub numAnimAileronRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimAileronRate.ValueChanged
        Me.lblAnimAileronRateVal.Text = CStr(Me.numAnimAileronRate.Value)

    End Sub

    Private Sub numRudderRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRudderRate.ValueChanged
        Me.lblRudderRateVal.Text = CStr(Me.numRudderRate.Value)

    End Sub

    Private Sub numAFMcriticalAOA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAFMcriticalAOA.ValueChanged
        ' Tenths scaling again, e.g. 155 shows "15.5".
        Me.lblAFMcriticalAOAVal.Text = Format(CDec(Me.numAFMcriticalAOA.Value / 10), "0.0")

    End Sub

    Private Sub numPitchElevatorTrimRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPitchElevatorTrimRate.ValueChanged
        Me.lblPitchElevatorTrimRateVal.Text = Format(CDec(Me.numPitchElevatorTrimRate.Value / 100), "0.00")

    End Sub

    Private Sub numPitchAileronTrimRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPitchAileronTrimRate.ValueChanged
        Me.lblPitchAileronTrimRateVal.Text = Format(CDec(Me.numPitchAileronTrimRate.Value / 100), "0.00")

    End Sub

    Private Sub numPitchRudderTrimRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPitchRudderTrimRate.ValueChanged
        Me.lblPitchRudderTrimRateVal.Text = Format(CDec(Me.numPitchRudderTrimRate.Value / 100), "0.00")

    End Sub

    Private Sub numTrimDeadZonePercentage_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTrimDeadZonePercentage.ValueChanged
        ' Hundredths scaling, so a Value of 5 reads "0.05". Neither reset method touches this or
        ' the trim-rate sliders, so they keep whatever value they last had.
        Me.lblTrimDeadZonePercentageVal.Text = Format(CDec(Me.numTrimDeadZonePercentage.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingStages_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingStages.ValueChanged
        ' The stage count is shown as a plain integer with no scaling.
        Me.lblAnimSwingWingStagesVal.Text = CStr(Me.numAnimSwingWingStages.Value)

    End Sub

    Private Sub numAnimSwingWingRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingRate.ValueChanged
        ' Tenths scaling, e.g. 25 shows "2.5".
        Me.lblAnimSwingWingRateVal.Text = Format(CDec(Me.numAnimSwingWingRate.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingMach1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach1.ValueChanged
        ' The ten Mach sliders below all share hundredths scaling, so 95 shows "0.95" and 120
        ' shows "1.20". Each slider has its own handler and label, and nothing here links one Mach
        ' step to another or enforces an order between them.
        Me.lblAnimSwingWingMach1Val.Text = Format(CDec(Me.numAnimSwingWingMach1.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach2.ValueChanged
        Me.lblAnimSwingWingMach2Val.Text = Format(CDec(Me.numAnimSwingWingMach2.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach3.ValueChanged
        Me.lblAnimSwingWingMach3Val.Text = Format(CDec(Me.numAnimSwingWingMach3.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach4.ValueChanged
        Me.lblAnimSwingWingMach4Val.Text = Format(CDec(Me.numAnimSwingWingMach4.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach5.ValueChanged
        Me.lblAnimSwingWingMach5Val.Text = Format(CDec(Me.numAnimSwingWingMach5.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach6.ValueChanged
        Me.lblAnimSwingWingMach6Val.Text = Format(CDec(Me.numAnimSwingWingMach6.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach7.ValueChanged
        Me.lblAnimSwingWingMach7Val.Text = Format(CDec(Me.numAnimSwingWingMach7.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach8.ValueChanged
        Me.lblAnimSwingWingMach8Val.Text = Format(CDec(Me.numAnimSwingWingMach8.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach9.ValueChanged
        Me.lblAnimSwingWingMach9Val.Text = Format(CDec(Me.numAnimSwingWingMach9.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingMach10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingMach10.ValueChanged
        Me.lblAnimSwingWingMach10Val.Text = Format(CDec(Me.numAnimSwingWingMach10.Value / 100), "0.00")

    End Sub

    Private Sub numAnimSwingWingAngle1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle1.ValueChanged
        ' The ten swing-wing angle sliders below all share tenths scaling, so 725 shows "72.5". As
        ' with the Mach steps, each index is handled on its own.
        Me.lblAnimSwingWingAngle1Val.Text = Format(CDec(Me.numAnimSwingWingAngle1.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle2.ValueChanged
        Me.lblAnimSwingWingAngle2Val.Text = Format(CDec(Me.numAnimSwingWingAngle2.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle3.ValueChanged
        Me.lblAnimSwingWingAngle3Val.Text = Format(CDec(Me.numAnimSwingWingAngle3.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle4.ValueChanged
        Me.lblAnimSwingWingAngle4Val.Text = Format(CDec(Me.numAnimSwingWingAngle4.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle5.ValueChanged
        Me.lblAnimSwingWingAngle5Val.Text = Format(CDec(Me.numAnimSwingWingAngle5.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle6.ValueChanged
        Me.lblAnimSwingWingAngle6Val.Text = Format(CDec(Me.numAnimSwingWingAngle6.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle7.ValueChanged
        Me.lblAnimSwingWingAngle7Val.Text = Format(CDec(Me.numAnimSwingWingAngle7.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle8.ValueChanged
        Me.lblAnimSwingWingAngle8Val.Text = Format(CDec(Me.numAnimSwingWingAngle8.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle9.ValueChanged
        Me.lblAnimSwingWingAngle9Val.Text = Format(CDec(Me.numAnimSwingWingAngle9.Value / 10), "0.0")

    End Sub

    Private Sub numAnimSwingWingAngle10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimSwingWingAngle10.ValueChanged
        Me.lblAnimSwingWingAngle10Val.Text = Format(CDec(Me.numAnimSwingWingAngle10.Value / 10), "0.0")

    End Sub

    Private Sub numAnimWingFoldAngle_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimWingFoldAngle.ValueChanged
        ' The fold angle is shown unscaled, unlike the swing-wing angles above, which are scaled
        ' by ten.
        Me.lblAnimWingFoldAngleVal.Text = CStr(Me.numAnimWingFoldAngle.Value)

    End Sub

    Private Sub numAnimWingFoldRate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAnimWingFoldRate.ValueChanged
        ' Tenths scaling; "#0.0" still prints a leading zero, so 3 shows "0.3".
        Me.lblAnimWingFoldRateVal.Text = Format(CDec(Me.numAnimWingFoldRate.Value / 10), "#0.0")

    End Sub


    Private Sub btnHingeLocChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHingeLocChange.Click
        ' Using disposes the dialog once this handler ends, so its location properties are read
        ' back before the block closes.
        Using frmLoc As New fclsLocation
        With frmLoc
            .ScreenLabel = "Wing Hinge"
            ' The current label texts are parsed with CSng under the current culture. Any label
            ' that is not a valid number raises an InvalidCastException, so the labels must be
            ' initialised with numeric text before this button is used.
            .LocX = CSng(Me.lblSwingWingHingeXVal.Text)
            .LocY = CSng(Me.lblSwingWingHingeYVal.Text)
            .LocZ = CSng(Me.lblSwingWingHingeZVal.Text)
            ' Only an OK result writes the edited coordinates back; any other result leaves the
            ' labels unchanged.
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' CStr formats with the current culture, matching the CSng parse above, so the
                ' values survive the next round trip through the dialog.
                Me.lblSwingWingHingeXVal.Text = CStr(.LocX)
                Me.lblSwingWingHingeYVal.Text = CStr(.LocY)
                Me.lblSwingWingHingeZVal.Text = CStr(.LocZ)
            End If
        End With
        End Using

    End Sub


    ''' <summary>
    ''' Resets the momentum, elasticity and gear sliders to fixed defaults, and each handler then
    ''' updates its own label. Assigning a Value outside a slider's Minimum or Maximum throws, so
    ''' these defaults must stay within the ranges set in the designer. If a slider already holds
    ''' its default, no ValueChanged is raised, but its label is already consistent with that value.
    ''' </summary>
    Public Sub ClearFlightDynamics()

        ' In hundredths, 100 reads "1.00" on the label and the gear gains of 60 and 80 read "0.60"
        ' and "0.80".
        Me.numPitchMomentum.Value = 100
        Me.numRollMomentum.Value = 100
        Me.numYawMomentum.Value = 100
        Me.numPitchElasticity.Value = 100
        Me.numGearPitchFactor.Value = 10
        Me.numPitchGearGain.Value = 60
        Me.numRollGearGain.Value = 60
        Me.numYawGearGain.Value = 80

        ' The free-text boxes paired with each slider are blanked separately, because changing a
        ' slider's value does not affect them.
        Me.txtPitchMomentum.Text = ""
        Me.txtRollMomentum.Text = ""
        Me.txtYawMomentum.Text = ""
        Me.txtPitchElasticity.Text = ""
        Me.txtGearPitchFactor.Text = ""
        Me.txtPitchGearGain.Text = ""
        Me.txtRollGearGain.Text = ""
        Me.txtYawGearGain.Text = ""


    End Sub

    ''' <summary>
    ''' Resets the control-surface sliders and the elevator-roll checkbox, relying on the handlers
    ''' above to refresh each label. The same range rule as the flight-dynamics reset applies to
    ''' every default here.
    ''' </summary>
    Public Sub ClearControls()

        ' In tenths, the three angle defaults of 200 show as "20.0". The rate defaults of 60, 45
        ' and 120 show unscaled, and a roll couple of 0 shows "0.00".
        Me.numElevonMaxAngle.Value = 200
        Me.numAileronMaxAngle.Value = 200
        Me.numRudderMaxAngle.Value = 200
        Me.numElevRate.Value = 60
        Me.numAnimAileronRate.Value = 45
        Me.numRudderRate.Value = 120
        Me.numRollCouple.Value = 0
        ' The checkbox has no readout label in this code. Its paired text box is cleared along
        ' with the others below.
        Me.chbElevatorRoll.Checked = False

        ' Each text box beside a slider is emptied here, matching the pattern of the
        ' flight-dynamics reset.
        Me.txtElevonMaxAngle.Text = ""
        Me.txtAileronMaxAngle.Text = ""
        Me.txtRudderMaxAngle.Text = ""
        Me.txtElevRate.Text = ""
        Me.txtAnimAileronRate.Text = ""
        Me.txtRudderRate.Text = ""
        Me.txtRollCouple.Text = ""
        Me.txtElevatorRoll.Text = ""

    End Sub

End Class
