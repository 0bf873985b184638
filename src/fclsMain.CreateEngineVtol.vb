' Builds two blocks of plain-text "key value" lines from the current settings on the engine and
' nozzle controls, one block for the engine and jet-blast settings and one for VTOL, and returns
' each block as a single CRLF-terminated string. Both functions follow the same pattern: they fill
' a fixed-size local String array slot by slot while a counter tracks the next free slot, trim the
' array to the used count, and then join it. Lines starting with "#" are section banners. Any
' non-empty note text box adds its text after " #" on the same line. Neither function changes form
' state, and neither depends on the other, so they can be called in any order.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every value is read from the controls at the moment of the call. Most numbers are copied
    ''' verbatim from the matching "...Val" label, so the label text must already be in the form the
    ''' output needs.
    ''' </summary>
    Private Function CreateEngine() As String

        Dim sText As String = ""
        Dim Line() As String


        ' Gives 101 slots. Every row below is written at most once, so the function writes at most
        ' 54 lines, which leaves room for more keys. If a key is added and the total goes past
        ' 101, the next assignment throws IndexOutOfRangeException.
        ReDim Line(100)

        'Engine
        Dim Cnt As Integer = 0
        Line(Cnt) = "#-----------------------------------------------------" : Cnt += 1
        Line(Cnt) = "# Engine" : Cnt += 1
        Line(Cnt) = "#-----------------------------------------------------" : Cnt += 1

        ' typeEngine is written only when its checkbox is ticked. When the box is clear the key is
        ' left out entirely rather than written as 0, and Cnt does not advance.
        If cntEngine.chbEngineType.Checked Then
            ' Dropdown index 13 is written as the literal 100. Every other index is written as the
            ' index itself, so inserting or reordering dropdown items changes the numbers this
            ' function emits.
            If cntEngine.cboEngineType.SelectedIndex = 13 Then
                Line(Cnt) = "typeEngine 100"
            Else
                Line(Cnt) = "typeEngine " & cntEngine.cboEngineType.SelectedIndex
            End If
            ' Each key follows the same optional-note pattern: if the paired text box is
            ' non-empty, its text goes after " #" on the same line, and an empty box leaves the
            ' line bare.
            If cntEngine.txtEngineType.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngineType.Text
            Cnt += 1
        End If

        ' numNrEng.Value is a Decimal, so it is written in its default string form.
        Line(Cnt) = "nEngines " & cntEngine.numNrEng.Value
        If cntEngine.txtNrEng.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtNrEng.Text
        Cnt += 1
        ' All four engine locations are always written, whatever nEngines says. X, Y and Z are
        ' joined with single spaces from their labels.
        Line(Cnt) = "engine1Location " & cntEngine.lblEngine1LocationXVal.Text & " " & cntEngine.lblEngine1LocationYVal.Text & " " & cntEngine.lblEngine1LocationZVal.Text
        If cntEngine.txtEngine1Location.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngine1Location.Text
        Cnt += 1

        Line(Cnt) = "engine2Location " & cntEngine.lblEngine2LocationXVal.Text & " " & cntEngine.lblEngine2LocationYVal.Text & " " & cntEngine.lblEngine2LocationZVal.Text
        If cntEngine.txtEngine2Location.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngine2Location.Text
        Cnt += 1

        Line(Cnt) = "engine3Location " & cntEngine.lblEngine3LocationXVal.Text & " " & cntEngine.lblEngine3LocationYVal.Text & " " & cntEngine.lblEngine3LocationZVal.Text
        If cntEngine.txtEngine3Location.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngine3Location.Text
        Cnt += 1

        Line(Cnt) = "engine4Location " & cntEngine.lblEngine4LocationXVal.Text & " " & cntEngine.lblEngine4LocationYVal.Text & " " & cntEngine.lblEngine4LocationZVal.Text
        If cntEngine.txtEngine4Location.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngine4Location.Text
        Cnt += 1

        If cntEngine.chbSmokeType.Checked Then
            Line(Cnt) = "engineSmokes " & cntEngine.cboSmokeType.SelectedIndex
            If cntEngine.txtSmokeType.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtSmokeType.Text
            Cnt += 1
        End If

        Line(Cnt) = "normSpoolRate " & cntEngine.lblNormSpoolRateVal.Text
        If cntEngine.txtNormSpoolRate.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtNormSpoolRate.Text
        Cnt += 1

        Line(Cnt) = "abSpoolRate " & cntEngine.lblABSpoolRateVal.Text
        If cntEngine.txtABSpoolRate.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtABSpoolRate.Text
        Cnt += 1

        ' Although this value comes from the nozzle control, it is written here among the engine
        ' keys, and it keeps this position in the output order.
        Line(Cnt) = "nozzleMil " & cntNozzle.lblNozzleMilVal.Text
        If cntNozzle.txtNozzleMil.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtNozzleMil.Text
        Cnt += 1

        ' For LGIdle, the note is appended only when the box is checked. The other on/off keys
        ' (DeepStallEngineStall, complexnozzle, hasReverseThrust) append their note in both
        ' states.
        If cntEngine.chbLGIdle.Checked Then
            Line(Cnt) = "LGIdle 1"
            If cntEngine.txtLGIdle.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtLGIdle.Text
        Else
            Line(Cnt) = "LGIdle 0"
        End If : Cnt += 1

        Line(Cnt) = "jfsStartUpTime " & cntEngine.lblJfsStartUpTimeVal.Text
        If cntEngine.txtJfsStartUpTime.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtJfsStartUpTime.Text
        Cnt += 1

        Line(Cnt) = "jfsSpoolUpRate " & cntEngine.lblJfsSpoolUpRateVal.Text
        If cntEngine.txtJfsSpoolUpRate.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtJfsSpoolUpRate.Text
        Cnt += 1

        ' The label holds a percentage, and the key is written as a fraction with exactly two
        ' decimals. For example, "85" becomes 0.85 and is written as "0.85", and "100" is written
        ' as "1.00". CSng throws if the label text is not numeric, and both parsing and formatting
        ' use the current culture's decimal separator.
        Line(Cnt) = "jfsSpoolUpLimit " & Format(CSng(cntEngine.lblJfsSpoolUpLimitVal.Text) / 100, "#0.00")
        If cntEngine.txtJfsSpoolUpLimit.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtJfsSpoolUpLimit.Text
        Cnt += 1

        Line(Cnt) = "lightupSpoolRate " & cntEngine.lblLightupSpoolRateVal.Text
        If cntEngine.txtLightupSpoolRate.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtLightupSpoolRate.Text
        Cnt += 1

        Line(Cnt) = "flameoutSpoolRate " & cntEngine.lblFlameoutSpoolRateVal.Text
        If cntEngine.txtFlameoutSpoolRate.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtFlameoutSpoolRate.Text
        Cnt += 1

        Line(Cnt) = "jfsRechargeTime " & cntEngine.lblJfsRechargeTimeVal.Text
        If cntEngine.txtJfsRechargeTime.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtJfsRechargeTime.Text
        Cnt += 1

        ' This line uses the same percent-to-fraction conversion as jfsSpoolUpLimit: "60" is
        ' written as "0.60".
        Line(Cnt) = "jfsMinRechargeRpm " & Format(CSng(cntEngine.lblJfsMinRechargeRpmVal.Text) / 100, "#0.00")
        If cntEngine.txtJfsMinRechargeRpm.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtJfsMinRechargeRpm.Text
        Cnt += 1

        Line(Cnt) = "jfsSpinTime " & cntEngine.lblJfsSpinTimeVal.Text
        If cntEngine.txtJfsSpinTime.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtJfsSpinTime.Text
        Cnt += 1

        ' The FTIT values are also divided by 100, but they use the Double's default string form
        ' rather than a fixed format. For example, "650" is written as "6.5", not "6.50", and
        ' "700" is written as "7".
        Line(Cnt) = "FTITStart " & (CDbl(cntEngine.lblFTITStartVal.Text) / 100.0#)
        If cntEngine.txtFTITStart.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtFTITStart.Text
        Cnt += 1

        Line(Cnt) = "FTITIdle " & (CDbl(cntEngine.lblFTITIdleVal.Text) / 100.0#)
        If cntEngine.txtFTITIdle.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtFTITIdle.Text
        Cnt += 1

        Line(Cnt) = "FTITMax " & (CDbl(cntEngine.lblFTITMaxVal.Text) / 100.0#)
        If cntEngine.txtFTITMax.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtFTITMax.Text
        Cnt += 1

        Line(Cnt) = "FTITAB " & (CDbl(cntEngine.lblFTITABVal.Text) / 100.0#)
        If cntEngine.txtFTITAB.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtFTITAB.Text
        Cnt += 1

        ' mainGenRpm and stbyGenRpm use the same two-decimal fraction format as the JFS RPM keys.
        Line(Cnt) = "mainGenRpm " & Format(CSng(cntEngine.lblMainGenRpmVal.Text) / 100, "#0.00")
        If cntEngine.txtMainGenRpm.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtMainGenRpm.Text
        Cnt += 1

        Line(Cnt) = "stbyGenRpm " & Format(CSng(cntEngine.lblStbyGenRpmVal.Text) / 100, "#0.00")
        If cntEngine.txtStbyGenRpm.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtStbyGenRpm.Text
        Cnt += 1

        Line(Cnt) = "epuBurnTime " & cntEngine.lblEpuBurnTimeVal.Text
        If cntEngine.txtEpuBurnTime.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEpuBurnTime.Text
        Cnt += 1

        ' Each on/off key is always written as 0 or 1, so the key is present even when the feature
        ' is off.
        If cntEngine.chbDeepStallEngineStall.Checked Then
            Line(Cnt) = "DeepStallEngineStall 1"
        Else
            Line(Cnt) = "DeepStallEngineStall 0"
        End If
        If cntEngine.txtDeepStallEngineStall.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtDeepStallEngineStall.Text
        Cnt += 1

        Line(Cnt) = "engineDamageStopThreshold " & cntEngine.lblEngineDamageStopThresholdVal.Text
        If cntEngine.txtEngineDamageStopThreshold.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngineDamageStopThreshold.Text
        Cnt += 1

        Line(Cnt) = "engineDamageNoRestartThreshold " & cntEngine.lblEngineDamageNoRestartThresholdVal.Text
        If cntEngine.txtEngineDamageNoRestartThreshold.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngineDamageNoRestartThreshold.Text
        Cnt += 1

        Line(Cnt) = "engineDamageHitThreshold " & cntEngine.lblEngineDamageHitThresholdVal.Text
        If cntEngine.txtEngineDamageHitThreshold.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtEngineDamageHitThreshold.Text
        Cnt += 1

        'nozzle

        If cntNozzle.chbComplexnozzle.Checked Then
            Line(Cnt) = "complexnozzle 1"
        Else
            Line(Cnt) = "complexnozzle 0"
        End If
        If cntNozzle.txtComplexnozzle.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtComplexnozzle.Text
        Cnt += 1

        Line(Cnt) = "animExhNozIdle " & cntNozzle.lblAnimExhNozIdleVal.Text
        If cntNozzle.txtAnimExhNozIdle.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAnimExhNozIdle.Text
        Cnt += 1

        Line(Cnt) = "animExhNozMil " & cntNozzle.lblAnimExhNozMilVal.Text
        If cntNozzle.txtAnimExhNozMil.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAnimExhNozMil.Text
        Cnt += 1

        Line(Cnt) = "animExhNozMax " & cntNozzle.lblAnimExhNozMaxVal.Text
        If cntNozzle.txtAnimExhNozMax.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAnimExhNozMax.Text
        Cnt += 1

        Line(Cnt) = "animExhNozAB " & cntNozzle.lblAnimExhNozABVal.Text
        If cntNozzle.txtAnimExhNozAB.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAnimExhNozAB.Text
        Cnt += 1

        Line(Cnt) = "animExhNozABMax " & cntNozzle.lblAnimExhNozABMaxVal.Text
        If cntNozzle.txtAnimExhNozABMax.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAnimExhNozABMax.Text
        Cnt += 1

        Line(Cnt) = "animExhNozRate " & cntNozzle.lblAnimExhNozRateVal.Text
        If cntNozzle.txtAnimExhNozRate.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAnimExhNozRate.Text
        Cnt += 1

        Line(Cnt) = "PropEngineSwitchStates " & cntEngine.lblPropEngineSwitchStatesVal.Text
        If cntEngine.txtPropEngineSwitchStates.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtPropEngineSwitchStates.Text
        Cnt += 1

        Line(Cnt) = "animEngineRPMMult " & cntEngine.lblAnimEngineRPMMultVal.Text
        If cntEngine.txtAnimEngineRPMMult.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtAnimEngineRPMMult.Text
        Cnt += 1

        Line(Cnt) = "HeatBlurShift " & cntEngine.lblHeatBlurShiftVal.Text
        If cntEngine.txtHeatBlurShift.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtHeatBlurShift.Text
        Cnt += 1

        If cntEngine.chbhasReverseThrust.Checked Then
            Line(Cnt) = "hasReverseThrust 1"
        Else
            Line(Cnt) = "hasReverseThrust 0"
        End If
        If cntEngine.txthasReverseThrust.Text <> "" Then Line(Cnt) += " #" & cntEngine.txthasReverseThrust.Text
        Cnt += 1

        Line(Cnt) = "ReverseThrustFactor " & cntEngine.lblReverseThrustFactorVal.Text
        If cntEngine.txtReverseThrustFactor.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtReverseThrustFactor.Text
        Cnt += 1

        Line(Cnt) = "minReverseThrustSpeed " & cntEngine.lblminReverseThrustSpeedVal.Text
        If cntEngine.txtminReverseThrustSpeed.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtminReverseThrustSpeed.Text
        Cnt += 1

        Line(Cnt) = "animReverseAngle " & cntEngine.lblAnimReverseAngleVal.Text
        If cntEngine.txtAnimReverseAngle.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtAnimReverseAngle.Text
        Cnt += 1

        Line(Cnt) = "animReverseRate " & cntEngine.lblanimReverseRateVal.Text
        If cntEngine.txtAnimReverseRate.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtAnimReverseRate.Text
        Cnt += 1


        ' A second banner starts the jet-blast section inside the same returned string, not as a
        ' separate block.
        Line(Cnt) = "#-----------------------------------------------------" : Cnt += 1
        Line(Cnt) = "# JetBlast data" : Cnt += 1
        Line(Cnt) = "#-----------------------------------------------------" : Cnt += 1

        Line(Cnt) = "Wakefactor " & cntEngine.lblWakefactorVal.Text
        If cntEngine.txtWakefactor.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtWakefactor.Text
        Cnt += 1

        Line(Cnt) = "WakeAngle " & cntEngine.lblWakeAngleVal.Text
        If cntEngine.txtWakeAngle.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtWakeAngle.Text
        Cnt += 1

        Line(Cnt) = "WakeDistance " & cntEngine.lblWakeDistanceVal.Text
        If cntEngine.txtWakeDistance.Text <> "" Then Line(Cnt) += " #" & cntEngine.txtWakeDistance.Text
        Cnt += 1


        'End
        ReDim Preserve Line(Cnt - 1)

        'text
        For i As Integer = 0 To (Cnt - 1)
            ' Every line, including the last, ends with CRLF, so the returned text can be joined
            ' directly to other text without adding a separator.
            sText &= Line(i) & vbCrLf
        Next


        Return sText
    End Function


    ''' <summary>
    ''' Returns the VTOL block only when the IsVtol checkbox is ticked. Otherwise it returns an
    ''' empty string, and no IsVtol 0 line is written.
    ''' </summary>
    Private Function CreateVtol() As String

        Dim sText As String = ""
        Dim Line() As String


        ReDim Line(100)

        'Vtol
        Dim Cnt As Integer = 0
        ' Everything in this block, including the banner, depends on the checkbox. With it clear,
        ' Cnt stays 0.
        If cntNozzle.chbIsVtol.Checked Then
            Line(Cnt) = "#-----------------------------------------------------" : Cnt += 1
            Line(Cnt) = "# VTOL" : Cnt += 1
            Line(Cnt) = "#-----------------------------------------------------" : Cnt += 1

            ' IsVtol is always written as 1 here, because the enclosing If has already confirmed
            ' the box is checked.
            Line(Cnt) = "IsVtol 1" : Cnt += 1

            ' The two exhaust keys copy their label text verbatim and follow the same optional "
            ' #" note pattern as the engine keys.
            Line(Cnt) = "AFMVtolmaxExhaustangle " & cntNozzle.lblAFMVtolmaxExhaustangleVal.Text
            If cntNozzle.txtAFMVtolmaxExhaustangle.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAFMVtolmaxExhaustangle.Text
            Cnt += 1

            Line(Cnt) = "AFMVtolExhaustrate " & cntNozzle.lblAFMVtolExhaustrateVal.Text
            If cntNozzle.txtAFMVtolExhaustrate.Text <> "" Then Line(Cnt) += " #" & cntNozzle.txtAFMVtolExhaustrate.Text
            Cnt += 1
        End If

        'End
        ReDim Preserve Line(Cnt - 1)

        'text
        For i As Integer = 0 To (Cnt - 1)
            ' Uses the same CRLF-per-line joining as the engine block, so the two results can be
            ' joined in either order.
            sText &= Line(i) & vbCrLf
        Next


        Return sText
    End Function


End Class
