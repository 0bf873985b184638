' Turns the settings shown on the flight-dynamics, flaps, nozzle and brakes panels into blocks of
' configuration text. Each of the three functions works on its own and keeps no state. It fills a
' local array of up to 101 lines with dashed "#" headers and "key value" lines, reads each value
' from a label's Text, and adds " #" plus the paired text box's contents as a note when that box
' is not empty. It then trims the array to the lines written and joins them with CRLF. Line order
' is fixed, and some keys appear only when a check box enables them.
Imports System.Math
Imports FlightModelManager.clsLOD
Imports FlightModelManager.clsWeapons
Imports FlightModelManager.clsMainLodSection
Imports FlightModelManager.clsAirPhysics
Imports FlightModelManager.clsSys


Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Code Generators"

#Region "cntFlightDynamics"

    ''' <summary>
    ''' Builds the wing fold block, followed by the swing wing block only when the swing wing box is
    ''' ticked. With every optional part present it writes 32 lines, well under the 101 slots the
    ''' array holds.
    ''' </summary>
    Private Function CreateWing() As String
        Dim TheText As String = ""
        ' TempStr(100) declares indexes 0 to 100, so 101 slots. i is both the next free slot and,
        ' at the end, the number of lines written. Every write is followed by i += 1; a missed
        ' increment would let the next line overwrite the previous one.
        Dim TempStr(100) As String, i As Integer = 0
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        TempStr(i) = "# Wing fold" : i += 1
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        ' The value is the label's displayed text copied as is. No parsing, rounding or range
        ' check happens here, so whatever the label shows is what lands in the output.
        TempStr(i) = "animWingFoldAngle " & cntFlightDynamics.lblAnimWingFoldAngleVal.Text
        ' The note is appended only for a non-empty text box. For example, label "90" and note
        ' "fold angle" give "animWingFoldAngle 90 #fold angle", while an empty box gives just
        ' "animWingFoldAngle 90". The increment sits on its own line after the If so the note
        ' joins the same slot before moving on.
        If cntFlightDynamics.txtAnimWingFoldAngle.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimWingFoldAngle.Text
        i += 1
        TempStr(i) = "animWingFoldRate " & cntFlightDynamics.lblAnimWingFoldRateVal.Text
        If cntFlightDynamics.txtAnimWingFoldRate.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimWingFoldRate.Text
        i += 1
        ' When the box is unticked, the whole swing wing section is left out rather than written
        ' with zeros, including its header and any hasSwingWing line.
        If cntFlightDynamics.chbSwingWing.Checked Then
            TempStr(i) = "#-----------------------------------------------------" : i += 1
            TempStr(i) = "# Swing Wing" : i += 1
            TempStr(i) = "#-----------------------------------------------------" : i += 1
            ' Inside this block the check box is already known to be ticked, so the line written
            ' here is "hasSwingWing 1".
            If cntFlightDynamics.chbSwingWing.Checked Then TempStr(i) = "hasSwingWing 1" Else TempStr(i) = "hasSwingWing 0"
            If cntFlightDynamics.txtSwingWing.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtSwingWing.Text
            i += 1
            ' The hinge is written as X, Y and Z separated by single spaces on one line.
            TempStr(i) = "swingwingHinge " & cntFlightDynamics.lblSwingWingHingeXVal.Text & " " & cntFlightDynamics.lblSwingWingHingeYVal.Text & " " & cntFlightDynamics.lblSwingWingHingeZVal.Text
            If cntFlightDynamics.txtSwingWingHinge.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtSwingWingHinge.Text
            i += 1
            ' The stages and rate lines follow the same value-plus-optional-note pattern as the
            ' fold lines.
            TempStr(i) = "animSwingWingStages " & cntFlightDynamics.lblAnimSwingWingStagesVal.Text
            If cntFlightDynamics.txtAnimSwingWingStages.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingStages.Text
            i += 1
            TempStr(i) = "animSwingWingRate " & cntFlightDynamics.lblAnimSwingWingRateVal.Text
            If cntFlightDynamics.txtAnimSwingWingRate.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingRate.Text
            i += 1
            ' Ten Mach lines, numbered 1 to 10, are written in order. Each comes from its own
            ' label and can carry its own note.
            TempStr(i) = "animSwingWingMach1 " & cntFlightDynamics.lblAnimSwingWingMach1Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach1.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach1.Text
            i += 1
            TempStr(i) = "animSwingWingMach2 " & cntFlightDynamics.lblAnimSwingWingMach2Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach2.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach2.Text
            i += 1
            TempStr(i) = "animSwingWingMach3 " & cntFlightDynamics.lblAnimSwingWingMach3Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach3.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach3.Text
            i += 1
            TempStr(i) = "animSwingWingMach4 " & cntFlightDynamics.lblAnimSwingWingMach4Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach4.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach4.Text
            i += 1
            TempStr(i) = "animSwingWingMach5 " & cntFlightDynamics.lblAnimSwingWingMach5Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach5.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach5.Text
            i += 1
            TempStr(i) = "animSwingWingMach6 " & cntFlightDynamics.lblAnimSwingWingMach6Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach6.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach6.Text
            i += 1
            TempStr(i) = "animSwingWingMach7 " & cntFlightDynamics.lblAnimSwingWingMach7Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach7.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach7.Text
            i += 1
            TempStr(i) = "animSwingWingMach8 " & cntFlightDynamics.lblAnimSwingWingMach8Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach8.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach8.Text
            i += 1
            TempStr(i) = "animSwingWingMach9 " & cntFlightDynamics.lblAnimSwingWingMach9Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach9.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach9.Text
            i += 1
            TempStr(i) = "animSwingWingMach10 " & cntFlightDynamics.lblAnimSwingWingMach10Val.Text
            If cntFlightDynamics.txtAnimSwingWingMach10.Text <> "" Then TempStr(i) &= " #" & cntFlightDynamics.txtAnimSwingWingMach10.Text
            i += 1
            ' The ten angle lines take only the label value and never get a " #" note. The
            ' one-line form with ": i += 1" still advances the slot for each of them.
            TempStr(i) = "animSwingWingAngle1 " & cntFlightDynamics.lblAnimSwingWingAngle1Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle2 " & cntFlightDynamics.lblAnimSwingWingAngle2Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle3 " & cntFlightDynamics.lblAnimSwingWingAngle3Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle4 " & cntFlightDynamics.lblAnimSwingWingAngle4Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle5 " & cntFlightDynamics.lblAnimSwingWingAngle5Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle6 " & cntFlightDynamics.lblAnimSwingWingAngle6Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle7 " & cntFlightDynamics.lblAnimSwingWingAngle7Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle8 " & cntFlightDynamics.lblAnimSwingWingAngle8Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle9 " & cntFlightDynamics.lblAnimSwingWingAngle9Val.Text : i += 1
            TempStr(i) = "animSwingWingAngle10 " & cntFlightDynamics.lblAnimSwingWingAngle10Val.Text : i += 1
        End If
        ' Shrinks the array to exactly the i lines that were filled, dropping the unused trailing
        ' slots.
        Array.Resize(TempStr, i)
        ' Each line is followed by a CRLF, including the last one. The returned text therefore
        ' always ends with a line break, and another block appended to it starts on a fresh line.
        For j As Integer = 0 To i - 1
            TheText &= TempStr(j) & vbCrLf
        Next
        Return TheText
    End Function


#End Region
#Region "cntFlaps"

    ''' <summary>
    ''' Writes three sections in fixed order: general flap settings, then leading edge (lef)
    ''' settings, then trailing edge (tef) settings. Four AFM lines are optional, so the block runs
    ''' from 29 to 33 lines.
    ''' </summary>
    Private Function CreateFlaps() As String
        Dim TheText As String = ""
        Dim TempStr(100) As String, i As Integer = 0
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        TempStr(i) = "# Flaps" : i += 1
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        ' A ticked box becomes 1 and an unticked one 0. The same pattern is used for
        ' flapGearRelative, flap2Nozzle and NoTefSound.
        If cntFlaps.chbFlaperons.Checked Then TempStr(i) = "hasFlapperons 1" Else TempStr(i) = "hasFlapperons 0"
        If cntFlaps.txtFlaperons.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtFlaperons.Text
        i += 1
        If cntFlaps.chbFlapGearRelative.Checked Then TempStr(i) = "flapGearRelative 1" Else TempStr(i) = "flapGearRelative 0"
        If cntFlaps.txtFlapGearRelative.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtFlapGearRelative.Text
        i += 1
        TempStr(i) = "maxFlapVcas " & cntFlaps.lblMaxFlapVcasVal.Text
        If cntFlaps.txtMaxFlapVcas.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtMaxFlapVcas.Text
        i += 1
        TempStr(i) = "flapVcasRange " & cntFlaps.lblFlapVcasRangeVal.Text
        If cntFlaps.txtFlapVcasRange.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtFlapVcasRange.Text
        i += 1
        ' This one line reads the nozzle panel, not the flaps panel, yet it is written inside the
        ' Flaps section.
        If cntNozzle.chbFlap2Nozzle.Checked Then TempStr(i) = "flap2Nozzle 1" Else TempStr(i) = "flap2Nozzle 0"
        If cntNozzle.txtFlap2Nozzle.Text <> "" Then TempStr(i) &= " #" & cntNozzle.txtFlap2Nozzle.Text
        i += 1

        TempStr(i) = "#-----------------------------------------------------" : i += 1
        TempStr(i) = "# Lef (Slats)" : i += 1
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        ' Unlike the other values, this is the combo box's zero-based SelectedIndex, not a label's
        ' text. Choosing the third entry writes "haslef 2", and with nothing selected WinForms
        ' reports -1, which is written as "haslef -1". The item order in the combo box therefore
        ' decides the number in the output.
        TempStr(i) = "haslef " & cntFlaps.cboLefType.SelectedIndex
        If cntFlaps.txtLefType.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtLefType.Text
        i += 1
        TempStr(i) = "lefGround " & cntFlaps.lblLefGroundVal.Text
        If cntFlaps.txtLefGround.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtLefGround.Text
        i += 1
        TempStr(i) = "lefMaxAngle " & cntFlaps.lblLefMaxAngleVal.Text
        If cntFlaps.txtLefMaxAngle.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtLefMaxAngle.Text
        i += 1
        TempStr(i) = "lefMaxMach " & cntFlaps.lblLefMaxMachVal.Text
        If cntFlaps.txtLefMaxMach.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtLefMaxMach.Text
        i += 1
        TempStr(i) = "lefNStages " & cntFlaps.lblLefStagesVal.Text
        If cntFlaps.txtLefStages.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtLefStages.Text
        i += 1
        TempStr(i) = "CDlefFactor " & cntFlaps.lblLefDragVal.Text
        If cntFlaps.txtLefDrag.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtLefDrag.Text
        i += 1
        TempStr(i) = "lefRate " & cntFlaps.lblLefRateVal.Text
        If cntFlaps.txtLefRate.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtLefRate.Text
        i += 1

        TempStr(i) = "#-----------------------------------------------------" : i += 1
        TempStr(i) = "# Tef (Flaps)" : i += 1
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        ' Same index rule as haslef: the position of the selected item in cboTefType is what is
        ' written, or -1 when nothing is selected.
        TempStr(i) = "hasTef " & cntFlaps.cboTefType.SelectedIndex
        If cntFlaps.txtTefType.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefType.Text
        i += 1
        TempStr(i) = "tefMaxAngle " & cntFlaps.lblTefMaxAngleVal.Text
        If cntFlaps.txtTefMaxAngle.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefMaxAngle.Text
        i += 1
        TempStr(i) = "CLtefFactor " & cntFlaps.lblTefLiftVal.Text
        If cntFlaps.txtTefLift.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefLift.Text
        i += 1
        TempStr(i) = "CDtefFactor " & cntFlaps.lblTefDragVal.Text
        If cntFlaps.txtTefDrag.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefDrag.Text
        i += 1
        ' Each of the four AFM factor lines is written only when its own check box is ticked. An
        ' unticked box leaves the key out entirely instead of writing a zero value.
        If cntFlaps.chbTefAfmCl.Checked Then
            TempStr(i) = "AFMCLtefFactor " & cntFlaps.lblTefAfmClVal.Text
            If cntFlaps.txtTefAfmCl.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefAfmCl.Text
            i += 1
        End If
        If cntFlaps.chbTefAfmCd.Checked Then
            TempStr(i) = "AFMCDtefFactor " & cntFlaps.lblTefAfmCdVal.Text
            If cntFlaps.txtTefAfmCd.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefAfmCd.Text
            i += 1
        End If
        If cntFlaps.chbTefAfmCm.Checked Then
            TempStr(i) = "AFMCmtefFactor " & cntFlaps.lblTefAfmCmVal.Text
            If cntFlaps.txtTefAfmCm.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefAfmCm.Text
            i += 1
        End If
        If cntFlaps.chbTefAfmRollAssym.Checked Then
            TempStr(i) = "AFMRollAssymFactor " & cntFlaps.lblTefAfmRollAssymVal.Text
            If cntFlaps.txtTefAfmRollAssym.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefAfmRollAssym.Text
            i += 1
        End If
        ' The stage, takeoff and rate lines come after the optional AFM lines, so their position
        ' in the block shifts by up to four lines depending on the AFM boxes.
        TempStr(i) = "tefNStages " & cntFlaps.lblTefStagesVal.Text
        If cntFlaps.txtTefStages.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefStages.Text
        i += 1
        TempStr(i) = "tefTakeoff " & cntFlaps.lblTefTakeOffVal.Text
        If cntFlaps.txtTefTakeOff.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefTakeOff.Text
        i += 1
        TempStr(i) = "tefRate " & cntFlaps.lblTefRateVal.Text
        If cntFlaps.txtTefRate.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtTefRate.Text
        i += 1
        ' NoTefSound is always the last line of the flaps block, whichever AFM boxes are ticked.
        If cntFlaps.chbNoTefSound.Checked Then TempStr(i) = "NoTefSound 1" Else TempStr(i) = "NoTefSound 0"
        If cntFlaps.txtNoTefSound.Text <> "" Then TempStr(i) &= " #" & cntFlaps.txtNoTefSound.Text
        i += 1
        ' Same trim and join as in CreateWing, so the result also ends with a CRLF.
        Array.Resize(TempStr, i)
        For j As Integer = 0 To i - 1
            TheText &= TempStr(j) & vbCrLf
        Next
        Return TheText
    End Function

#End Region
#Region "cntBrakes"

    ''' <summary>
    ''' Writes the air brake section and then the drag chute section: six header lines and ten value
    ''' lines, 16 in all, with no optional keys. Every value comes from a label on the brakes panel
    ''' and every note from its paired text box.
    ''' </summary>
    Private Function CreateBrakes() As String
        Dim TheText As String = ""
        Dim TempStr(100) As String, i As Integer = 0
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        TempStr(i) = "# Air-Brakes" : i += 1
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        ' Unlike the flaps and wing blocks, no check box gates any line here, so all five air
        ' brake keys are always present.
        TempStr(i) = "CDSPDBFactor " & cntBrakes.lblCDSPDBVal.Text
        If cntBrakes.txtCDSPDB.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtCDSPDB.Text
        i += 1
        TempStr(i) = "airbrakeMaxAngle " & cntBrakes.lblairbrakeMaxAngleVal.Text
        If cntBrakes.txtAirbrakeMaxAngle.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtAirbrakeMaxAngle.Text
        i += 1
        TempStr(i) = "airbrakeOutRateFactor " & cntBrakes.lblAirbrakeOutRateFactorVal.Text
        If cntBrakes.txtAirbrakeOutRateFactor.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtAirbrakeOutRateFactor.Text
        i += 1
        TempStr(i) = "airbrakeInRateFactor " & cntBrakes.lblAirbrakeInRateFactorVal.Text
        If cntBrakes.txtAirbrakeInRateFactor.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtAirbrakeInRateFactor.Text
        i += 1
        TempStr(i) = "airbrakeApproachAngle " & cntBrakes.lblAirbrakeApproachAngleVal.Text
        If cntBrakes.txtAirbrakeApproachAngle.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtAirbrakeApproachAngle.Text
        i += 1

        TempStr(i) = "#-----------------------------------------------------" : i += 1
        TempStr(i) = "# Drag Chute" : i += 1
        TempStr(i) = "#-----------------------------------------------------" : i += 1
        ' The five drag chute values follow in a fixed order, each from its own label and each
        ' with an optional note.
        TempStr(i) = "dragChuteCd " & cntBrakes.lblDragChuteCdVal.Text
        If cntBrakes.txtDragChuteCd.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtDragChuteCd.Text
        i += 1
        TempStr(i) = "dragChuteMaxSpeed " & cntBrakes.lblDragChuteMaxSpeedVal.Text
        If cntBrakes.txtDragChuteMaxSpeed.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtDragChuteMaxSpeed.Text
        i += 1
        TempStr(i) = "dragChuteDropSpeed " & cntBrakes.lblDragChuteDropSpeedVal.Text
        If cntBrakes.txtDragChuteDropSpeed.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtDragChuteDropSpeed.Text
        i += 1
        TempStr(i) = "dragChuteMinRunwayLength " & cntBrakes.lblDragChuteMinRunwayLengthVal.Text
        If cntBrakes.txtDragChuteMinRunwayLength.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtDragChuteMinRunwayLength.Text
        i += 1
        TempStr(i) = "dragChuteDelay " & cntBrakes.lblDragChuteDelayVal.Text
        If cntBrakes.txtDragChuteDelay.Text <> "" Then TempStr(i) &= " #" & cntBrakes.txtDragChuteDelay.Text
        i += 1
        ' Trims the array to the 16 written lines and joins them with one CRLF per line.
        Array.Resize(TempStr, i)
        For j As Integer = 0 To i - 1
            TheText &= TempStr(j) & vbCrLf
        Next
        Return TheText
    End Function

#End Region

#End Region

End Class
