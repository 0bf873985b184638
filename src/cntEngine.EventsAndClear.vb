' Drives the engine editor panel. On load it sets tooltips. Each of the four engine positions is
' edited through a location dialog and written back to read-only labels. Numeric spinners are
' mirrored into display labels, some scaled by 1/10, 1/100 or 100. Two reset routines put the
' engine and reverse-thrust inputs back to fixed defaults. The location labels act as shared
' state: the click handlers write them with "#0.00", ClearEngine writes "0.00", and CheckEngines
' reads them back as text to count placed engines against numNrEng.
Imports System.Math

Imports F4SharedMem
Imports F4SharedMem.Headers
Imports F4Utils.Process
Imports F4Utils.Resources
Imports Microsoft.Win32

Partial Public Class cntEngine
    Inherits System.Windows.Forms.UserControl


#Region "cntEngine"

    ''' <summary>
    ''' Loading the control does nothing else here but install the tooltips.
    ''' </summary>
    Private Sub cntEngine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetToolTip()
    End Sub

    ''' <summary>
    ''' The same text goes on both the caption label and the value label, so hovering either one
    ''' shows the explanation.
    ''' </summary>
    Private Sub SetToolTip()

        ttpEngine.SetToolTip(lblPropEngineSwitchStates, "The number of state applied on the 3D model for the prop animation.")
        ttpEngine.SetToolTip(lblPropEngineSwitchStatesVal, "The number of state applied on the 3D model for the prop animation.")
        ttpEngine.SetToolTip(numAnimEngineRPMMult, "Default 1000.")
    End Sub

    ''' <summary>
    ''' Fills the dialog from the current label text, so it opens on the position already shown.
    ''' CSng parses that text with the current culture, which matches how Format wrote it, so the
    ''' text survives the round trip. On any result other than OK the labels stay as they were. The
    ''' form is disposed explicitly because a form shown with ShowDialog is not disposed when it
    ''' closes.
    ''' </summary>
    Private Sub btnEng1LocChange_Click(sender As Object, e As EventArgs) Handles btnEng1LocChange.Click
        Dim frmloc As New fclsLocation

        frmloc.strType = "Engine"
        frmloc.ScreenLabel = "Engine 1"
        frmloc.LocX = CSng(lblEngine1LocationXVal.Text)
        frmloc.LocY = CSng(lblEngine1LocationYVal.Text)
        frmloc.LocZ = CSng(lblEngine1LocationZVal.Text)

        If frmloc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' "#0.00" always gives at least one integer digit and exactly two decimals, e.g. 1.5
            ' becomes "1.50" and 0 becomes "0.00". A location that rounds to zero on an axis is
            ' therefore written as "0.00", the exact text CheckEngines treats as unset for that
            ' axis.
            lblEngine1LocationXVal.Text = Format(frmloc.LocX, "#0.00")
            lblEngine1LocationYVal.Text = Format(frmloc.LocY, "#0.00")
            lblEngine1LocationZVal.Text = Format(frmloc.LocZ, "#0.00")
        End If
        frmloc.Dispose()
    End Sub
    ''' <summary>
    ''' Same flow as engine 1, bound to the engine 2 labels and dialog caption.
    ''' </summary>
    Private Sub btnEng2LocChange_Click(sender As Object, e As EventArgs) Handles btnEng2LocChange.Click
        Dim frmloc As New fclsLocation

        frmloc.strType = "Engine"
        frmloc.ScreenLabel = "Engine 2"
        frmloc.LocX = CSng(lblEngine2LocationXVal.Text)
        frmloc.LocY = CSng(lblEngine2LocationYVal.Text)
        frmloc.LocZ = CSng(lblEngine2LocationZVal.Text)

        If frmloc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblEngine2LocationXVal.Text = Format(frmloc.LocX, "#0.00")
            lblEngine2LocationYVal.Text = Format(frmloc.LocY, "#0.00")
            lblEngine2LocationZVal.Text = Format(frmloc.LocZ, "#0.00")
        End If
        frmloc.Dispose()
    End Sub
    ''' <summary>
    ''' Same flow as engine 1, bound to the engine 3 labels.
    ''' </summary>
    Private Sub btnEng3LocChange_Click(sender As Object, e As EventArgs) Handles btnEng3LocChange.Click
        Dim frmloc As New fclsLocation

        frmloc.strType = "Engine"
        frmloc.ScreenLabel = "Engine 3"
        frmloc.LocX = CSng(lblEngine3LocationXVal.Text)
        frmloc.LocY = CSng(lblEngine3LocationYVal.Text)
        frmloc.LocZ = CSng(lblEngine3LocationZVal.Text)

        If frmloc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblEngine3LocationXVal.Text = Format(frmloc.LocX, "#0.00")
            lblEngine3LocationYVal.Text = Format(frmloc.LocY, "#0.00")
            lblEngine3LocationZVal.Text = Format(frmloc.LocZ, "#0.00")
        End If
        frmloc.Dispose()
    End Sub
    ''' <summary>
    ''' Same flow as engine 1, bound to the engine 4 labels.
    ''' </summary>
    Private Sub btnEng4LocChange_Click(sender As Object, e As EventArgs) Handles btnEng4LocChange.Click
        Dim frmloc As New fclsLocation

        frmloc.strType = "Engine"
        frmloc.ScreenLabel = "Engine 4"
        frmloc.LocX = CSng(lblEngine4LocationXVal.Text)
        frmloc.LocY = CSng(lblEngine4LocationYVal.Text)
        frmloc.LocZ = CSng(lblEngine4LocationZVal.Text)

        If frmloc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblEngine4LocationXVal.Text = Format(frmloc.LocX, "#0.00")
            lblEngine4LocationYVal.Text = Format(frmloc.LocY, "#0.00")
            lblEngine4LocationZVal.Text = Format(frmloc.LocZ, "#0.00")
        End If
        frmloc.Dispose()
    End Sub

    Private Sub numNormSpoolRate_ValueChanged(sender As Object, e As EventArgs) Handles numNormSpoolRate.ValueChanged
        ' The spinner holds tenths and the label shows the real rate, e.g. a spinner value of 4
        ' displays "0.4" and 35 displays "3.5".
        lblNormSpoolRateVal.Text = Format(numNormSpoolRate.Value / 10, "#0.0")
    End Sub

    Private Sub numABSpoolRate_ValueChanged(sender As Object, e As EventArgs) Handles numABSpoolRate.ValueChanged
        lblABSpoolRateVal.Text = Format(numABSpoolRate.Value / 10, "#0.0")
    End Sub

    Private Sub numLightupSpoolRate_ValueChanged(sender As Object, e As EventArgs) Handles numLightupSpoolRate.ValueChanged
        lblLightupSpoolRateVal.Text = Format(numLightupSpoolRate.Value / 10, "#0.0")
    End Sub

    Private Sub numFlameoutSpoolRate_ValueChanged(sender As Object, e As EventArgs) Handles numFlameoutSpoolRate.ValueChanged
        lblFlameoutSpoolRateVal.Text = Format(numFlameoutSpoolRate.Value / 10, "#0.0")
    End Sub

    Private Sub numJfsStartUpTime_ValueChanged(sender As Object, e As EventArgs) Handles numJfsStartUpTime.ValueChanged
        ' The Decimal value is converted implicitly to label text, unscaled and unformatted.
        lblJfsStartUpTimeVal.Text = numJfsStartUpTime.Value
    End Sub

    Private Sub numJfsSpoolUpRate_ValueChanged(sender As Object, e As EventArgs) Handles numJfsSpoolUpRate.ValueChanged
        lblJfsSpoolUpRateVal.Text = Format(numJfsSpoolUpRate.Value / 10, "#0.0")
    End Sub

    Private Sub numJfsSpoolUpLimit_ValueChanged(sender As Object, e As EventArgs) Handles numJfsSpoolUpLimit.ValueChanged
        lblJfsSpoolUpLimitVal.Text = numJfsSpoolUpLimit.Value
    End Sub

    Private Sub numJfsRechargeTime_ValueChanged(sender As Object, e As EventArgs) Handles numJfsRechargeTime.ValueChanged
        lblJfsRechargeTimeVal.Text = numJfsRechargeTime.Value
        ' The label shows "sec(" plus the result of fclsMain.SecToMin on the value, then ")". CInt
        ' rounds a fractional Decimal to the nearest integer, with halves going to the even
        ' neighbour, before the conversion.
        lblJfsRechargeTimeInfo.Text = "sec(" & fclsMain.SecToMin(CInt(numJfsRechargeTime.Value)) & ")"
    End Sub

    Private Sub numJfsMinRechargeRpm_ValueChanged(sender As Object, e As EventArgs) Handles numJfsMinRechargeRpm.ValueChanged
        lblJfsMinRechargeRpmVal.Text = numJfsMinRechargeRpm.Value
    End Sub

    Private Sub numJfsSpinTime_ValueChanged(sender As Object, e As EventArgs) Handles numJfsSpinTime.ValueChanged
        lblJfsSpinTimeVal.Text = numJfsSpinTime.Value
        ' Same seconds-plus-SecToMin display as the recharge time, for the spin time.
        lblJfsSpinTimeInfo.Text = "sec(" & fclsMain.SecToMin(CInt(numJfsSpinTime.Value)) & ")"
    End Sub

    Private Sub numFTITStart_ValueChanged(sender As Object, e As EventArgs) Handles numFTITStart.ValueChanged
        lblFTITStartVal.Text = numFTITStart.Value
    End Sub

    Private Sub numFTITIdle_ValueChanged(sender As Object, e As EventArgs) Handles numFTITIdle.ValueChanged
        lblFTITIdleVal.Text = numFTITIdle.Value
    End Sub

    Private Sub numFTITMax_ValueChanged(sender As Object, e As EventArgs) Handles numFTITMax.ValueChanged
        lblFTITMaxVal.Text = numFTITMax.Value
    End Sub

    Private Sub numFTITAB_ValueChanged(sender As Object, e As EventArgs) Handles numFTITAB.ValueChanged
        lblFTITABVal.Text = numFTITAB.Value
    End Sub

    Private Sub numMainGenRpm_ValueChanged(sender As Object, e As EventArgs) Handles numMainGenRpm.ValueChanged
        lblMainGenRpmVal.Text = numMainGenRpm.Value
    End Sub

    Private Sub numStbyGenRpm_ValueChanged(sender As Object, e As EventArgs) Handles numStbyGenRpm.ValueChanged
        lblStbyGenRpmVal.Text = numStbyGenRpm.Value
    End Sub

    Private Sub numEngineDamageStopThreshold_ValueChanged(sender As Object, e As EventArgs) Handles numEngineDamageStopThreshold.ValueChanged
        lblEngineDamageStopThresholdVal.Text = numEngineDamageStopThreshold.Value
    End Sub

    Private Sub numEngineDamageNoRestartThreshold_ValueChanged(sender As Object, e As EventArgs) Handles numEngineDamageNoRestartThreshold.ValueChanged
        lblEngineDamageNoRestartThresholdVal.Text = numEngineDamageNoRestartThreshold.Value
    End Sub

    Private Sub numEngineDamageHitThreshold_ValueChanged(sender As Object, e As EventArgs) Handles numEngineDamageHitThreshold.ValueChanged
        lblEngineDamageHitThresholdVal.Text = numEngineDamageHitThreshold.Value
    End Sub

    Private Sub numWakefactor_ValueChanged(sender As Object, e As EventArgs) Handles numWakefactor.ValueChanged
        ' Spinner in tenths, label with one decimal: the default 2 shows "0.2".
        lblWakefactorVal.Text = Format(numWakefactor.Value / 10, "0.0")
    End Sub

    Private Sub numWakeAngle_ValueChanged(sender As Object, e As EventArgs) Handles numWakeAngle.ValueChanged
        ' Spinner in hundredths, label with two decimals: the default 2 shows "0.02".
        lblWakeAngleVal.Text = Format(numWakeAngle.Value / 100, "0.00")
    End Sub

    Private Sub numWakeDistance_ValueChanged(sender As Object, e As EventArgs) Handles numWakeDistance.ValueChanged
        lblWakeDistanceVal.Text = numWakeDistance.Value
    End Sub

    Private Sub numEpuBurnTime_ValueChanged(sender As Object, e As EventArgs) Handles numEpuBurnTime.ValueChanged
        lblEpuBurnTimeVal.Text = numEpuBurnTime.Value
        ' Same seconds-plus-SecToMin display, for the EPU burn time.
        lblEpuBurnTimeInfo.Text = "sec(" & fclsMain.SecToMin(CInt(numEpuBurnTime.Value)) & ")"
    End Sub

    Private Sub numPropEngineSwitchStates_ValueChanged(sender As Object, e As EventArgs) Handles numPropEngineSwitchStates.ValueChanged
        lblPropEngineSwitchStatesVal.Text = numPropEngineSwitchStates.Value
    End Sub

    Private Sub numAnimEngineRPMMult_ValueChanged(sender As Object, e As EventArgs) Handles numAnimEngineRPMMult.ValueChanged
        ' Spinner in hundreds: the default of 10 shows "1000", the value the tooltip names as the
        ' default.
        lblAnimEngineRPMMultVal.Text = numAnimEngineRPMMult.Value * 100
    End Sub

    Private Sub numHeatBlurShift_ValueChanged(sender As Object, e As EventArgs) Handles numHeatBlurShift.ValueChanged
        lblHeatBlurShiftVal.Text = numHeatBlurShift.Value
    End Sub

    Private Sub numReverseThrustFactor_ValueChanged(sender As Object, e As EventArgs) Handles numReverseThrustFactor.ValueChanged
        ' Spinner in tenths, e.g. 15 displays "1.5".
        lblReverseThrustFactorVal.Text = Format(numReverseThrustFactor.Value / 10, "0.0")
    End Sub

    Private Sub numMinReverseThrustSpeed_ValueChanged(sender As Object, e As EventArgs) Handles numMinReverseThrustSpeed.ValueChanged
        lblminReverseThrustSpeedVal.Text = numMinReverseThrustSpeed.Value
    End Sub

    Private Sub numAnimReverseAngle_ValueChanged(sender As Object, e As EventArgs) Handles numAnimReverseAngle.ValueChanged
        lblAnimReverseAngleVal.Text = numAnimReverseAngle.Value
    End Sub

    Private Sub numAnimReverseRate_ValueChanged(sender As Object, e As EventArgs) Handles numAnimReverseRate.ValueChanged
        lblanimReverseRateVal.Text = numAnimReverseRate.Value
    End Sub
    ''' <summary>
    ''' Puts every engine input back to its default. A spinner assignment raises ValueChanged only
    ''' when the new value differs from the current one, and that event refreshes the matching
    ''' label. Right after this runs, numNrEng is 1 while all location labels read "0.00", so
    ''' CheckEngines returns False until engine 1 is given a position.
    ''' </summary>
    Public Sub ClearEngine()
        ' Writing "0.00" directly, rather than through Format, is what makes CheckEngines see
        ' every engine slot as empty.
        numNrEng.Value = 1
        lblEngine1LocationXVal.Text = "0.00"
        lblEngine1LocationYVal.Text = "0.00"
        lblEngine1LocationZVal.Text = "0.00"
        lblEngine2LocationXVal.Text = "0.00"
        lblEngine2LocationYVal.Text = "0.00"
        lblEngine2LocationZVal.Text = "0.00"
        lblEngine3LocationXVal.Text = "0.00"
        lblEngine3LocationYVal.Text = "0.00"
        lblEngine3LocationZVal.Text = "0.00"
        lblEngine4LocationXVal.Text = "0.00"
        lblEngine4LocationYVal.Text = "0.00"
        lblEngine4LocationZVal.Text = "0.00"

        chbEngineType.Checked = False
        cboEngineType.SelectedIndex = 0
        chbSmokeType.Checked = False
        cboSmokeType.SelectedIndex = 0
        ' Defaults are in spinner units, not displayed units: 4, 7, 10 and 35 show as 0.4, 0.7,
        ' 1.0 and 3.5 through the divide-by-10 handlers.
        numNormSpoolRate.Value = 4
        numABSpoolRate.Value = 7
        numLightupSpoolRate.Value = 10
        numFlameoutSpoolRate.Value = 35
        numFTITStart.Value = 610
        numFTITIdle.Value = 510
        numFTITMax.Value = 760
        ' The Value setter throws ArgumentOutOfRangeException when a value lies outside the
        ' spinner's Minimum and Maximum. This fractional default and the negative heat-blur
        ' default below must therefore fit each control's range and precision settings.
        numFTITAB.Value = 762.264151D
        numJfsStartUpTime.Value = 15
        numJfsSpoolUpRate.Value = 15
        numJfsSpoolUpLimit.Value = 25
        numLightupSpoolRate.Value = 10
        numFlameoutSpoolRate.Value = 35
        numJfsRechargeTime.Value = 60
        numJfsMinRechargeRpm.Value = 12
        numJfsSpinTime.Value = 240
        numMainGenRpm.Value = 63
        numStbyGenRpm.Value = 60
        numEpuBurnTime.Value = 600
        chbDeepStallEngineStall.Checked = False
        numEngineDamageStopThreshold.Value = 13
        numEngineDamageNoRestartThreshold.Value = 50
        numEngineDamageHitThreshold.Value = 0
        numWakeDistance.Value = 800
        numWakefactor.Value = 2
        numWakeAngle.Value = 2
        numPropEngineSwitchStates.Value = 0
        numAnimEngineRPMMult.Value = 10
        ' Needs a negative Minimum on numHeatBlurShift, or the assignment throws.
        numHeatBlurShift.Value = -7

        ' The text boxes are emptied separately from the spinners. The spinners' labels are
        ' refreshed through their ValueChanged handlers, whereas these boxes are set here and
        ' nowhere else in this code.
        txtNrEng.Text = ""
        txtEngine1Location.Text = ""
        txtEngine2Location.Text = ""
        txtEngine3Location.Text = ""
        txtEngine4Location.Text = ""
        txtEngineType.Text = ""
        txtSmokeType.Text = ""
        txtNormSpoolRate.Text = ""
        txtABSpoolRate.Text = ""
        txtLightupSpoolRate.Text = ""
        txtFlameoutSpoolRate.Text = ""
        txtFTITStart.Text = ""
        txtFTITIdle.Text = ""
        txtFTITMax.Text = ""
        txtFTITAB.Text = ""
        txtJfsStartUpTime.Text = ""
        txtJfsSpinTime.Text = ""
        txtJfsSpoolUpRate.Text = ""
        txtJfsSpoolUpLimit.Text = ""
        txtLightupSpoolRate.Text = ""
        txtFlameoutSpoolRate.Text = ""
        txtJfsRechargeTime.Text = ""
        txtJfsMinRechargeRpm.Text = ""
        txtJfsSpinTime.Text = ""
        txtMainGenRpm.Text = ""
        txtStbyGenRpm.Text = ""
        txtEpuBurnTime.Text = ""
        txtDeepStallEngineStall.Text = ""
        txtEngineDamageStopThreshold.Text = ""
        txtEngineDamageNoRestartThreshold.Text = ""
        txtEngineDamageHitThreshold.Text = ""
        txtWakeDistance.Text = ""
        txtWakefactor.Text = ""
        txtWakeAngle.Text = ""
        txtPropEngineSwitchStates.Text = ""
        txtAnimEngineRPMMult.Text = ""
        txtHeatBlurShift.Text = ""
    End Sub

    ''' <summary>
    ''' Resets reverse thrust to off with all four spinners at 0. When a value actually changes, the
    ''' labels refresh to "0.0" for the factor and "0" for the others. A spinner whose Minimum is
    ''' above 0 would make its assignment throw.
    ''' </summary>
    Public Sub ClearReverse()
        chbhasReverseThrust.Checked = False
        txthasReverseThrust.Text = ""
        numReverseThrustFactor.Value = 0
        numMinReverseThrustSpeed.Value = 0
        numAnimReverseAngle.Value = 0
        numAnimReverseRate.Value = 0
        txtReverseThrustFactor.Text = ""
        txtminReverseThrustSpeed.Text = ""
        txtAnimReverseAngle.Text = ""
        txtAnimReverseRate.Text = ""
    End Sub

    ''' <summary>
    ''' Returns whether numNrEng matches the highest-numbered engine slot that has a position. inr
    ''' starts at 0, and each later slot with any axis label other than "0.00" overwrites it, so the
    ''' last such slot wins. Gaps are not detected: with engines 1 and 3 placed and 2 empty, inr is
    ''' 3, and numNrEng = 3 gives True. With no engine placed, inr stays 0 and is compared as is.
    ''' </summary>
    Public Function CheckEngines() As Boolean
        Dim inr As Integer

        ' The comparison is on label text, not on parsed numbers, so only the exact string "0.00"
        ' counts as zero. Or evaluates all three operands, which is harmless here because they
        ' have no side effects.
        If lblEngine1LocationXVal.Text <> "0.00" Or lblEngine1LocationYVal.Text <> "0.00" Or lblEngine1LocationZVal.Text <> "0.00" Then
            inr = 1
        End If
        If lblEngine2LocationXVal.Text <> "0.00" Or lblEngine2LocationYVal.Text <> "0.00" Or lblEngine2LocationZVal.Text <> "0.00" Then
            inr = 2
        End If
        If lblEngine3LocationXVal.Text <> "0.00" Or lblEngine3LocationYVal.Text <> "0.00" Or lblEngine3LocationZVal.Text <> "0.00" Then
            inr = 3
        End If
        If lblEngine4LocationXVal.Text <> "0.00" Or lblEngine4LocationYVal.Text <> "0.00" Or lblEngine4LocationZVal.Text <> "0.00" Then
            inr = 4
        End If
        ' The Integer inr is widened to Decimal for the comparison. Example: engines 1 and 2
        ' placed with numNrEng = 2 gives True, while numNrEng = 1 or 3 gives False.
        If inr <> numNrEng.Value Then Return False
        Return True
    End Function
#End Region


End Class
