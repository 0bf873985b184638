' Resets the flight-dynamics editor's input groups (critical angle of attack, trim rates,
' swing-wing stages, wing fold) to default values. Each method unchecks its enable box where the
' group has one, loads fixed starting numbers into its NumericUpDown controls, and blanks its
' paired text boxes. The methods touch separate controls and share no fields, so they can be
' called singly or in any order.
Partial Public Class cntFlightDynamics
    Inherits System.Windows.Forms.UserControl

    Public Sub ClearAFM()
        chbAFMcriticalAOA.Checked = False
        ' A NumericUpDown throws ArgumentOutOfRangeException if Value is set outside its Minimum
        ' and Maximum, so every default here must fit the control's range.
        numAFMcriticalAOA.Value = 0
        txtAFMcriticalAOA.Text = ""
    End Sub

    Public Sub ClearTrim()
        ' Elevator and aileron trim rates and the dead zone restart at 5, while the rudder rate
        ' restarts at 25.
        numPitchElevatorTrimRate.Value = 5
        numPitchAileronTrimRate.Value = 5
        numPitchRudderTrimRate.Value = 25
        numTrimDeadZonePercentage.Value = 5

        txtPitchElevatorTrimRate.Text = ""
        txtPitchAileronTrimRate.Text = ""
        txtPitchRudderTrimRate.Text = ""
        txtTrimDeadZonePercentage.Text = ""
    End Sub
    Public Sub ClearSwingWing()
        chbSwingWing.Checked = False

        ' Only stages 1 and 2 get nonzero defaults (Mach 60 with angle 250, Mach 80 with angle
        ' 500), matching the stage count of 2, while stages 3 to 10 are zeroed.
        numAnimSwingWingStages.Value = 2
        numAnimSwingWingRate.Value = 450
        ' The hinge position is shown in labels, so it is reset as the text "0.00" rather than as
        ' a numeric value.
        lblSwingWingHingeXVal.Text = "0.00"
        lblSwingWingHingeYVal.Text = "0.00"
        lblSwingWingHingeZVal.Text = "0.00"
        numAnimSwingWingMach1.Value = 60
        numAnimSwingWingMach2.Value = 80
        numAnimSwingWingMach3.Value = 0
        numAnimSwingWingMach4.Value = 0
        numAnimSwingWingMach5.Value = 0
        numAnimSwingWingMach6.Value = 0
        numAnimSwingWingMach7.Value = 0
        numAnimSwingWingMach8.Value = 0
        numAnimSwingWingMach9.Value = 0
        numAnimSwingWingMach10.Value = 0
        numAnimSwingWingAngle1.Value = 250
        numAnimSwingWingAngle2.Value = 500
        numAnimSwingWingAngle3.Value = 0
        numAnimSwingWingAngle4.Value = 0
        numAnimSwingWingAngle5.Value = 0
        numAnimSwingWingAngle6.Value = 0
        numAnimSwingWingAngle7.Value = 0
        numAnimSwingWingAngle8.Value = 0
        numAnimSwingWingAngle9.Value = 0
        numAnimSwingWingAngle10.Value = 0

        txtSwingWing.Text = ""
        txtAnimSwingWingStages.Text = ""
        txtAnimSwingWingRate.Text = ""
        txtSwingWingHinge.Text = ""
        txtAnimSwingWingMach1.Text = ""
        txtAnimSwingWingMach2.Text = ""
        txtAnimSwingWingMach3.Text = ""
        txtAnimSwingWingMach4.Text = ""
        txtAnimSwingWingMach5.Text = ""
        txtAnimSwingWingMach6.Text = ""
        txtAnimSwingWingMach7.Text = ""
        txtAnimSwingWingMach8.Text = ""
        txtAnimSwingWingMach9.Text = ""
        txtAnimSwingWingMach10.Text = ""
    End Sub
    Public Sub ClearWingFold()

        numAnimWingFoldAngle.Value = 110
        numAnimWingFoldRate.Value = 50
        txtAnimWingFoldAngle.Text = ""
        txtAnimWingFoldRate.Text = ""
    End Sub
End Class
