' Keeps a panel of sensor settings in which each spinner holds an integer and a matching label
' shows the real value, refreshed by the spinner's ValueChanged handler. The label shows the
' integer divided by 10 or 1000, or left as it is. Three pod or camera positions are kept only as
' label text: a button copies the label into an fclsLocation dialog and, on OK, writes the edited
' coordinates back to two decimals. Tooltips are attached on load. ClearSensors puts the check
' boxes, selections, spinners, position labels and text boxes back to their starting values, and
' the handlers bring the value labels along.
Option Explicit On

Partial Public Class cntSensors
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs when the control first loads, so the tooltips are in place before any label can be
    ''' hovered.
    ''' </summary>
    Private Sub cntSensors_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SetToolTip()

    End Sub

    ''' <summary>
    ''' Gives each setting's caption label and its value label the same tooltip text, so hovering
    ''' either one explains the setting; every call goes through the single ttpSensor component.
    ''' </summary>
    Private Sub SetToolTip()

        ttpSensor.SetToolTip(lblPID_K, "Proportianal gain in TFR PID pitch controler.")
        ttpSensor.SetToolTip(lblPID_KVal, "Proportianal gain in TFR PID pitch controler.")

        ttpSensor.SetToolTip(lblPID_KI, "Intergral gain in TFR PID pitch controler.")
        ttpSensor.SetToolTip(lblPID_KIVal, "Intergral gain in TFR PID pitch controler.")

        ttpSensor.SetToolTip(lblPID_KD, "Differential gain in TFR PID pitch controler.")
        ttpSensor.SetToolTip(lblPID_KDVal, "Differential gain in TFR PID pitch controler.")

        ttpSensor.SetToolTip(lblTFR_LimitMX, "Limit PID Integrator internal value so it doesn't get stuck in exteme.")
        ttpSensor.SetToolTip(lblTFR_LimitMXVal, "Limit PID Integrator internal value so it doesn't get stuck in exteme.")

        ttpSensor.SetToolTip(lblTFR_Corner, "Corner speed used in TFR calculations.")
        ttpSensor.SetToolTip(lblTFR_CornerVal, "Corner speed used in TFR calculations.")

        ttpSensor.SetToolTip(lblTFR_Gain, "Gain for calculating pitch error based on alt. difference.")
        ttpSensor.SetToolTip(lblTFR_GainVal, "Gain for calculating pitch error based on alt. difference.")

        ttpSensor.SetToolTip(lblEVA_Gain, "Pitch setpoint gain in EVA (evade) code.")
        ttpSensor.SetToolTip(lblEVA_GainVal, "Pitch setpoint gain in EVA (evade) code.")

        ttpSensor.SetToolTip(lblTFR_MaxRoll, "Do not pull the stick in TFR if roll exceeds this value.")
        ttpSensor.SetToolTip(lblTFR_MaxRollVal, "Do not pull the stick in TFR if roll exceeds this value.")

        ttpSensor.SetToolTip(lblTFR_SoftG, "Max TFR G pull in soft mode.")
        ttpSensor.SetToolTip(lblTFR_SoftGVal, "Max TFR G pull in soft mode.")

        ttpSensor.SetToolTip(lblTFR_MedG, "Max TFR G pull in medium mode.")
        ttpSensor.SetToolTip(lblTFR_MedGVal, "Max TFR G pull in medium mode.")

        ttpSensor.SetToolTip(lblTFR_HardG, "Max TFR G pull in hard mode.")
        ttpSensor.SetToolTip(lblTFR_HardGVal, "Max TFR G pull in hard mode.")

        ttpSensor.SetToolTip(lblTFR_Clearance, "Minimum clearance above the top of any obstacle.")
        ttpSensor.SetToolTip(lblTFR_ClearanceVal, "Minimum clearance above the top of any obstacle.")

        ttpSensor.SetToolTip(lblSlowPercent, "Flash SLOW when airspeed is lower then this percentage of corner speed.")
        ttpSensor.SetToolTip(lblSlowPercentVal, "Flash SLOW when airspeed is lower then this percentage of corner speed.")

        ttpSensor.SetToolTip(lblTFR_lookAhead, "Distance from ground directly under a/c used to measure ground inclination.")
        ttpSensor.SetToolTip(lblTFR_lookAheadVal, "Distance from ground directly under a/c used to measure ground inclination.")

        ttpSensor.SetToolTip(lblEVA1_SoftFactor, "Turnradius multiplier to get safe distance from ground for FLY_UP in SLOW.")
        ttpSensor.SetToolTip(lblEVA1_SoftFactorVal, "Turnradius multiplier to get safe distance from ground for FLY_UP in SLOW.")

        ttpSensor.SetToolTip(lblEVA2_SoftFactor, "Turnradius multiplier to get safe distance from ground for OBSTACLE in SLOW.")
        ttpSensor.SetToolTip(lblEVA2_SoftFactorVal, "Turnradius multiplier to get safe distance from ground for OBSTACLE in SLOW.")

        ttpSensor.SetToolTip(lblEVA1_MedFactor, "Turnradius multiplier to get safe distance from ground for FLY_UP in MED.")
        ttpSensor.SetToolTip(lblEVA1_MedFactorVal, "Turnradius multiplier to get safe distance from ground for FLY_UP in MED.")

        ttpSensor.SetToolTip(lblEVA2_MedFactor, "Turnradius multiplier to get safe distance from ground for OBSTACLE in MED.")
        ttpSensor.SetToolTip(lblEVA2_MedFactorVal, "Turnradius multiplier to get safe distance from ground for OBSTACLE in MED.")

        ttpSensor.SetToolTip(lblEVA1_HardFactor, "Turnradius multiplier to get safe distance from ground for FLY_UP in HARD.")
        ttpSensor.SetToolTip(lblEVA1_HardFactorVal, "Turnradius multiplier to get safe distance from ground for FLY_UP in HARD.")

        ttpSensor.SetToolTip(lblEVA2_HardFactor, "Turnradius multiplier to get safe distance from ground for OBSTACLE in HARD.")
        ttpSensor.SetToolTip(lblEVA2_HardFactorVal, "Turnradius multiplier to get safe distance from ground for OBSTACLE in HARD.")

    End Sub

    ''' <summary>
    ''' The pod weight spinner stores tenths and the label shows the real value, so a spinner value
    ''' of 125 becomes 12.5 and shows as "12.5".
    ''' </summary>
    Private Sub numTGP_PodWeight_ValueChanged(sender As Object, e As EventArgs) Handles numTGP_PodWeight.ValueChanged

        ' The "0" before the point in "#0.0" keeps a leading zero, so 7 shows as "0.7" and 0 as
        ' "0.0" rather than ".0".
        lblTGP_PodWeightVal.Text = Format(numTGP_PodWeight.Value / 10, "#0.0")

    End Sub

    Private Sub numTGP_PodDrag_ValueChanged(sender As Object, e As EventArgs) Handles numTGP_PodDrag.ValueChanged

        lblTGP_PodDragVal.Text = Format(numTGP_PodDrag.Value / 10, "#0.0")

    End Sub

    Private Sub numHTS_PodWeight_ValueChanged(sender As Object, e As EventArgs) Handles numHTS_PodWeight.ValueChanged

        lblHTS_PodWeightVal.Text = Format(numHTS_PodWeight.Value / 10, "#0.0")

    End Sub

    Private Sub numHTS_PodDrag_ValueChanged(sender As Object, e As EventArgs) Handles numHTS_PodDrag.ValueChanged

        lblHTS_PodDragVal.Text = Format(numHTS_PodDrag.Value / 10, "#0.0")

    End Sub

    ''' <summary>
    ''' The PID gains use the same tenths scaling as the pod weight and drag, so 35 shows as "3.5".
    ''' </summary>
    Private Sub numPID_K_ValueChanged(sender As Object, e As EventArgs) Handles numPID_K.ValueChanged

        lblPID_KVal.Text = Format(numPID_K.Value / 10, "#0.0")

    End Sub

    Private Sub numPID_KI_ValueChanged(sender As Object, e As EventArgs) Handles numPID_KI.ValueChanged

        lblPID_KIVal.Text = Format(numPID_KI.Value / 10, "#0.0")

    End Sub

    Private Sub numPID_KD_ValueChanged(sender As Object, e As EventArgs) Handles numPID_KD.ValueChanged

        lblPID_KDVal.Text = Format(numPID_KD.Value / 10, "#0.0")

    End Sub

    Private Sub numTFR_LimitMX_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_LimitMX.ValueChanged

        lblTFR_LimitMXVal.Text = Format(numTFR_LimitMX.Value / 10, "#0.0")

    End Sub

    Private Sub numTFR_Corner_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_Corner.ValueChanged

        ' Corner speed is shown unscaled; the Decimal spinner value is converted to text
        ' implicitly, so 450 shows as "450".
        lblTFR_CornerVal.Text = numTFR_Corner.Value

    End Sub

    Private Sub numTFR_Gain_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_Gain.ValueChanged

        ' This gain stores thousandths and keeps three decimals, so 1234 shows as "1.234" and 5 as
        ' "0.005".
        lblTFR_GainVal.Text = Format(numTFR_Gain.Value / 1000, "#0.000")

    End Sub

    Private Sub numEVA_Gain_ValueChanged(sender As Object, e As EventArgs) Handles numEVA_Gain.ValueChanged

        lblEVA_GainVal.Text = Format(numEVA_Gain.Value / 10, "#0.0")

    End Sub

    Private Sub numTFR_MaxRoll_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_MaxRoll.ValueChanged

        ' Max roll is shown unscaled, in whole spinner units, the same way as the corner speed.
        lblTFR_MaxRollVal.Text = numTFR_MaxRoll.Value

    End Sub

    Private Sub numTFR_SoftG_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_SoftG.ValueChanged

        lblTFR_SoftGVal.Text = Format(numTFR_SoftG.Value / 10, "#0.0")

    End Sub

    Private Sub numTFR_MedG_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_MedG.ValueChanged

        lblTFR_MedGVal.Text = Format(numTFR_MedG.Value / 10, "#0.0")

    End Sub

    Private Sub numTFR_HardG_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_HardG.ValueChanged

        lblTFR_HardGVal.Text = Format(numTFR_HardG.Value / 10, "#0.0")

    End Sub

    Private Sub numTFR_Clearance_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_Clearance.ValueChanged

        ' Clearance, the slow percentage and the look-ahead distance are also shown unscaled,
        ' copied straight from the spinner value.
        lblTFR_ClearanceVal.Text = numTFR_Clearance.Value

    End Sub

    Private Sub numSlowPercent_ValueChanged(sender As Object, e As EventArgs) Handles numSlowPercent.ValueChanged

        lblSlowPercentVal.Text = numSlowPercent.Value

    End Sub

    Private Sub numTFR_lookAhead_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_lookAhead.ValueChanged

        lblTFR_lookAheadVal.Text = numTFR_lookAhead.Value

    End Sub

    ''' <summary>
    ''' The six turn-radius factors, a FLY_UP and an OBSTACLE factor for each of the three modes,
    ''' all use tenths, so 15 shows as "1.5".
    ''' </summary>
    Private Sub numEVA1_SoftFactor_ValueChanged(sender As Object, e As EventArgs) Handles numEVA1_SoftFactor.ValueChanged

        lblEVA1_SoftFactorVal.Text = Format(numEVA1_SoftFactor.Value / 10, "#0.0")

    End Sub

    Private Sub numEVA2_SoftFactor_ValueChanged(sender As Object, e As EventArgs) Handles numEVA2_SoftFactor.ValueChanged

        lblEVA2_SoftFactorVal.Text = Format(numEVA2_SoftFactor.Value / 10, "#0.0")

    End Sub

    Private Sub numEVA1_MedFactor_ValueChanged(sender As Object, e As EventArgs) Handles numEVA1_MedFactor.ValueChanged

        lblEVA1_MedFactorVal.Text = Format(numEVA1_MedFactor.Value / 10, "#0.0")

    End Sub

    Private Sub numEVA2_MedFactor_ValueChanged(sender As Object, e As EventArgs) Handles numEVA2_MedFactor.ValueChanged

        lblEVA2_MedFactorVal.Text = Format(numEVA2_MedFactor.Value / 10, "#0.0")

    End Sub

    Private Sub numEVA1_HardFactor_ValueChanged(sender As Object, e As EventArgs) Handles numEVA1_HardFactor.ValueChanged

        lblEVA1_HardFactorVal.Text = Format(numEVA1_HardFactor.Value / 10, "#0.0")

    End Sub

    Private Sub numEVA2_HardFactor_ValueChanged(sender As Object, e As EventArgs) Handles numEVA2_HardFactor.ValueChanged

        lblEVA2_HardFactorVal.Text = Format(numEVA2_HardFactor.Value / 10, "#0.0")

    End Sub

    ''' <summary>
    ''' Follows the same tenths scaling; this setting has a value label but is not given a tooltip
    ''' in SetToolTip.
    ''' </summary>
    Private Sub numTFR_GammaCorrMult_ValueChanged(sender As Object, e As EventArgs) Handles numTFR_GammaCorrMult.ValueChanged

        lblTFR_GammaCorrMultVal.Text = Format(numTFR_GammaCorrMult.Value / 10, "#0.0")

    End Sub

    ''' <summary>
    ''' Edits the TGP pod position through a modal fclsLocation dialog, seeded with the three
    ''' coordinates currently shown.
    ''' </summary>
    Private Sub btnTGP_PodPos_Click(sender As Object, e As EventArgs) Handles btnTGP_PodPos.Click

        Dim lfrmLocation As New fclsLocation

        lfrmLocation.ScreenLabel = "TGP"
        ' The labels are the only place the position is kept here, so their text is handed over as
        ' shown, including the "-000.00" placeholder set by ClearSensors.
        lfrmLocation.LocX = lblTGP_PodPosValX.Text
        lfrmLocation.LocY = lblTGP_PodPosValY.Text
        lfrmLocation.LocZ = lblTGP_PodPosValZ.Text

        ' Only OK copies the coordinates back, and any other result leaves the labels as they
        ' were. Values are written back with "#0.00", so 1.5 shows as "1.50" and -0.25 as "-0.25".
        If lfrmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblTGP_PodPosValX.Text = Format(lfrmLocation.LocX, "#0.00")
            lblTGP_PodPosValY.Text = Format(lfrmLocation.LocY, "#0.00")
            lblTGP_PodPosValZ.Text = Format(lfrmLocation.LocZ, "#0.00")
        End If
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is disposed
        ' here once its values have been read.
        lfrmLocation.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow as the TGP button, applied to the HTS pod's position labels.
    ''' </summary>
    Private Sub btnHTS_PodPos_Click(sender As Object, e As EventArgs) Handles btnHTS_PodPos.Click

        Dim lfrmLocation As New fclsLocation

        lfrmLocation.ScreenLabel = "HTS"
        lfrmLocation.LocX = lblHTS_PodPosValX.Text
        lfrmLocation.LocY = lblHTS_PodPosValY.Text
        lfrmLocation.LocZ = lblHTS_PodPosValZ.Text

        If lfrmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblHTS_PodPosValX.Text = Format(lfrmLocation.LocX, "#0.00")
            lblHTS_PodPosValY.Text = Format(lfrmLocation.LocY, "#0.00")
            lblHTS_PodPosValZ.Text = Format(lfrmLocation.LocZ, "#0.00")
        End If
        lfrmLocation.Dispose()

    End Sub

    ''' <summary>
    ''' Same flow again for the camera position labels; the ScreenLabel string is passed to the
    ''' dialog as written.
    ''' </summary>
    Private Sub btnLantirnCamera_Click(sender As Object, e As EventArgs) Handles btnLantirnCamera.Click

        Dim lfrmLocation As New fclsLocation

        lfrmLocation.ScreenLabel = "Latirn"
        lfrmLocation.LocX = lblLantirnCameraValX.Text
        lfrmLocation.LocY = lblLantirnCameraValY.Text
        lfrmLocation.LocZ = lblLantirnCameraValZ.Text

        If lfrmLocation.ShowDialog = Windows.Forms.DialogResult.OK Then
            lblLantirnCameraValX.Text = Format(lfrmLocation.LocX, "#0.00")
            lblLantirnCameraValY.Text = Format(lfrmLocation.LocY, "#0.00")
            lblLantirnCameraValZ.Text = Format(lfrmLocation.LocZ, "#0.00")
        End If
        lfrmLocation.Dispose()

    End Sub

    ''' <summary>
    ''' Resets the check boxes, power-switch selections, spinners, position labels and text boxes.
    ''' The value labels follow the spinners through their ValueChanged handlers, and only when a
    ''' value actually changes.
    ''' </summary>
    Public Sub ClearSensors()

        ' Unchecking the boxes here does not touch the spinners or text boxes; each group below is
        ' reset on its own.
        chbHas_TFR.Checked = False

        chbHas_TGP.Checked = False
        chbHas_OnboardTGP.Checked = False
        ' Index 0 picks the first power-switch entry, so the list must hold at least one item or
        ' ComboBox throws ArgumentOutOfRangeException.
        cboTGP_PodPowerSwitch.SelectedIndex = 0

        chbHas_HTS.Checked = False
        chbHas_OnboardHTS.Checked = False
        cboHTS_PodPowerSwitch.SelectedIndex = 0

        ' 200 is the corner speed's minimum; every other spinner starts at 0.
        numPID_K.Value = 0
        ' A NumericUpDown throws ArgumentOutOfRangeException for a value outside its Minimum and
        ' Maximum, so each reset value must stay within its spinner's range.
        numPID_KI.Value = 0
        numPID_KD.Value = 0
        numTFR_LimitMX.Value = 0
        numTFR_Corner.Value = 200
        numTFR_Gain.Value = 0
        numEVA_Gain.Value = 0
        numTFR_MaxRoll.Value = 0
        numTFR_SoftG.Value = 0
        numTFR_MedG.Value = 0
        numTFR_HardG.Value = 0
        numTFR_Clearance.Value = 0
        numSlowPercent.Value = 0
        numTFR_lookAhead.Value = 0
        numEVA1_SoftFactor.Value = 0
        numEVA2_SoftFactor.Value = 0
        numEVA1_MedFactor.Value = 0
        numEVA2_MedFactor.Value = 0
        numEVA1_HardFactor.Value = 0
        numEVA2_HardFactor.Value = 0
        numTFR_GammaCorrMult.Value = 0
        ' The pod weight and drag spinners are reset alongside the TFR ones, and their labels go
        ' back to "0.0" through the handlers above when the value changes.
        numTGP_PodWeight.Value = 0
        numTGP_PodDrag.Value = 0
        numHTS_PodWeight.Value = 0
        numHTS_PodDrag.Value = 0
        ' The designer's placeholder text, which reads back as 0.
        lblTGP_PodPosValX.Text = "-000.00"
        lblTGP_PodPosValY.Text = "-000.00"
        lblTGP_PodPosValZ.Text = "-000.00"
        lblHTS_PodPosValX.Text = "-000.00"
        lblHTS_PodPosValY.Text = "-000.00"
        lblHTS_PodPosValZ.Text = "-000.00"
        lblLantirnCameraValX.Text = "-000.00"
        lblLantirnCameraValY.Text = "-000.00"
        lblLantirnCameraValZ.Text = "-000.00"

        ' The text boxes are emptied separately; nothing here refills them from the spinners or
        ' labels.
        txtHas_TGP.Text = ""
        txtHas_OnboardTGP.Text = ""
        txtTGP_PodWeight.Text = ""
        txtTGP_PodDrag.Text = ""
        txtTGP_PodPowerSwitch.Text = ""
        txtTGP_PodPosX.Text = ""
        txtTGP_PodPosY.Text = ""
        txtTGP_PodPosZ.Text = ""

        txtHas_HTS.Text = ""
        txtHas_OnboardHTS.Text = ""
        txtHTS_PodWeight.Text = ""
        txtHTS_PodDrag.Text = ""
        txtHTS_PodPowerSwitch.Text = ""
        txtHTS_PodPosX.Text = ""
        txtHTS_PodPosY.Text = ""
        txtHTS_PodPosZ.Text = ""

        txtLantirnCameraX.Text = ""
        txtLantirnCameraY.Text = ""
        txtLantirnCameraZ.Text = ""

        txtHas_TFR.Text = ""
        txtPID_K.Text = ""
        txtPID_KI.Text = ""
        txtPID_KD.Text = ""
        txtTFR_LimitMX.Text = ""

        txtTFR_Corner.Text = ""
        txtTFR_Gain.Text = ""
        txtEVA_Gain.Text = ""
        txtTFR_MaxRoll.Text = ""
        txtTFR_SoftG.Text = ""
        txtTFR_MedG.Text = ""
        txtTFR_HardG.Text = ""
        txtTFR_Clearance.Text = ""
        txtSlowPercent.Text = ""
        txtTFR_lookAhead.Text = ""

        txtEVA1_SoftFactor.Text = ""
        txtEVA1_MedFactor.Text = ""
        txtEVA1_HardFactor.Text = ""
        txtEVA2_SoftFactor.Text = ""
        txtEVA2_MedFactor.Text = ""
        txtEVA2_HardFactor.Text = ""
        txtTFR_GammaCorrMult.Text = ""

    End Sub

End Class
