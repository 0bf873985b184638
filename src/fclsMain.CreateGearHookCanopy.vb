' Builds three text sections of a flight-model file (gear with nose-wheel steering, tail hook, and
' canopy) from what the cntGear, cntBrakes and cntAircraft controls show. Each function fills a
' local 101-slot string array one line at a time, using y as a running index. It then trims the
' array to the lines written and joins them with CRLF into one string. Most entries take the form
' "name value", where the value is a label's Text and a non-empty companion text box adds " #"
' plus its text. Each function reads controls only and keeps its own locals, so none depends on
' another having run first.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "CreateFlightModel"
    ''' <summary>
    ''' Produces the gear and nose-wheel-steering section, with a catapult subsection appended when
    ''' chbCarrierBased is checked. Almost every value is copied verbatim from a label's Text; only
    ''' the two weight-on-wheels percentages are converted.
    ''' </summary>
    Private Function CreateGear() As String

        Dim Result As String = ""
        ' Lines(100) has 101 slots. This section fills at most 39 lines, or 34 without the
        ' catapult block.
        Dim Lines(100) As String
        Dim y, I As Integer

        y = 0
        Lines(y) = "#-----------------------------------------------------"
        y = y + 1
        Lines(y) = "# Gear and NWS"
        y = y + 1
        Lines(y) = "#-----------------------------------------------------"

        y = y + 1
        ' Every entry follows the same pattern: the label supplies the value as displayed, and a
        ' non-empty text box adds an inline remark. For example, a label reading 1.2 and a box
        ' reading tuned give "CDLDGFactor 1.2 #tuned".
        Lines(y) = "CDLDGFactor " & cntGear.lblLgDragVal.Text
        If cntGear.txtLgDrag.Text <> "" Then Lines(y) += " #" & cntGear.txtLgDrag.Text
        y = y + 1
        Lines(y) = "sinkRate " & cntGear.lblSinkRateVal.Text
        If cntGear.txtSinkRate.Text <> "" Then Lines(y) += " #" & cntGear.txtSinkRate.Text

        y = y + 1
        ' The label holds a percentage and the file wants a fraction, so a label of 85 becomes
        ' 0.85 and 100 becomes 1.00. CDbl throws if the label text is not numeric, which aborts
        ' the whole section.
        Lines(y) = "MLGWOWPercentage " & Format(CDbl(cntGear.lblMLGWOWPercentageVal.Text) / 100, "#0.00")
        If cntGear.txtMLGWOWPercentage.Text <> "" Then Lines(y) += " #" & cntGear.txtMLGWOWPercentage.Text
        y = y + 1
        Lines(y) = "NLGWOWPercentage " & Format(CDbl(cntGear.lblNLGWOWPercentageVal.Text) / 100, "#0.00")
        If cntGear.txtNLGWOWPercentage.Text <> "" Then Lines(y) += " #" & cntGear.txtNLGWOWPercentage.Text

        y = y + 1
        Lines(y) = "NWSRateUp " & cntGear.lblNWSRateUpVal.Text
        If cntGear.txtNWSRateUp.Text <> "" Then Lines(y) += " #" & cntGear.txtNWSRateUp.Text
        y = y + 1
        Lines(y) = "NWSRateDown " & cntGear.lblNWSRateDownVal.Text
        If cntGear.txtNWSRateDown.Text <> "" Then Lines(y) += " #" & cntGear.txtNWSRateDown.Text

        'animation
        y = y + 1
        ' Eight wheel radii, then eight maximum compressions, then eight maximum extensions are
        ' written in index order 1 to 8, filling slots 9 to 32 of Lines.
        Lines(y) = "animWheelRadius1 " & cntGear.lblAnimWheelRadius1Val.Text
        If cntGear.txtAnimWheelRadius1.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius1.Text
        y = y + 1
        Lines(y) = "animWheelRadius2 " & cntGear.lblAnimWheelRadius2Val.Text
        If cntGear.txtAnimWheelRadius2.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius2.Text
        y = y + 1
        Lines(y) = "animWheelRadius3 " & cntGear.lblAnimWheelRadius3Val.Text
        If cntGear.txtAnimWheelRadius3.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius3.Text
        y = y + 1
        Lines(y) = "animWheelRadius4 " & cntGear.lblAnimWheelRadius4Val.Text
        If cntGear.txtAnimWheelRadius4.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius4.Text

        y = y + 1
        Lines(y) = "animWheelRadius5 " & cntGear.lblAnimWheelRadius5Val.Text
        If cntGear.txtAnimWheelRadius5.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius5.Text
        y = y + 1
        Lines(y) = "animWheelRadius6 " & cntGear.lblAnimWheelRadius6Val.Text
        If cntGear.txtAnimWheelRadius6.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius6.Text
        y = y + 1
        Lines(y) = "animWheelRadius7 " & cntGear.lblAnimWheelRadius7Val.Text
        If cntGear.txtAnimWheelRadius7.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius7.Text
        y = y + 1
        Lines(y) = "animWheelRadius8 " & cntGear.lblAnimWheelRadius8Val.Text
        If cntGear.txtAnimWheelRadius8.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimWheelRadius8.Text

        y = y + 1
        Lines(y) = "animGearMaxComp1 " & cntGear.lblAnimGearMaxComp1Val.Text
        If cntGear.txtAnimGearMaxComp1.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp1.Text
        y = y + 1
        Lines(y) = "animGearMaxComp2 " & cntGear.lblAnimGearMaxComp2Val.Text
        If cntGear.txtAnimGearMaxComp2.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp2.Text
        y = y + 1
        Lines(y) = "animGearMaxComp3 " & cntGear.lblAnimGearMaxComp3Val.Text
        If cntGear.txtAnimGearMaxComp3.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp3.Text
        y = y + 1
        Lines(y) = "animGearMaxComp4 " & cntGear.lblAnimGearMaxComp4Val.Text
        If cntGear.txtAnimGearMaxComp4.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp4.Text

        y = y + 1
        Lines(y) = "animGearMaxComp5 " & cntGear.lblAnimGearMaxComp5Val.Text
        If cntGear.txtAnimGearMaxComp5.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp5.Text
        y = y + 1
        Lines(y) = "animGearMaxComp6 " & cntGear.lblAnimGearMaxComp6Val.Text
        If cntGear.txtAnimGearMaxComp6.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp6.Text
        y = y + 1
        Lines(y) = "animGearMaxComp7 " & cntGear.lblAnimGearMaxComp7Val.Text
        If cntGear.txtAnimGearMaxComp7.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp7.Text
        y = y + 1
        Lines(y) = "animGearMaxComp8 " & cntGear.lblAnimGearMaxComp8Val.Text
        If cntGear.txtAnimGearMaxComp8.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxComp8.Text

        y = y + 1
        Lines(y) = "animGearMaxExt1 " & cntGear.lblAnimGearMaxExt1Val.Text
        If cntGear.txtAnimGearMaxExt1.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt1.Text
        y = y + 1
        Lines(y) = "animGearMaxExt2 " & cntGear.lblAnimGearMaxExt2Val.Text
        If cntGear.txtAnimGearMaxExt2.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt2.Text
        y = y + 1
        Lines(y) = "animGearMaxExt3 " & cntGear.lblAnimGearMaxExt3Val.Text
        If cntGear.txtAnimGearMaxExt3.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt3.Text
        y = y + 1
        Lines(y) = "animGearMaxExt4 " & cntGear.lblAnimGearMaxExt4Val.Text
        If cntGear.txtAnimGearMaxExt4.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt4.Text

        y = y + 1
        Lines(y) = "animGearMaxExt5 " & cntGear.lblAnimGearMaxExt5Val.Text
        If cntGear.txtAnimGearMaxExt5.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt5.Text
        y = y + 1
        Lines(y) = "animGearMaxExt6 " & cntGear.lblAnimGearMaxExt6Val.Text
        If cntGear.txtAnimGearMaxExt6.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt6.Text
        y = y + 1
        Lines(y) = "animGearMaxExt7 " & cntGear.lblAnimGearMaxExt7Val.Text
        If cntGear.txtAnimGearMaxExt7.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt7.Text
        y = y + 1
        Lines(y) = "animGearMaxExt8 " & cntGear.lblAnimGearMaxExt8Val.Text
        If cntGear.txtAnimGearMaxExt8.Text <> "" Then Lines(y) += " #" & cntGear.txtAnimGearMaxExt8.Text

        y = y + 1
        ' The checkbox state is written as 1 or 0 instead of being copied from a label.
        If cntGear.chbAnimGearInverted.Checked Then
            Lines(y) = "animGearInverted 1"
        Else
            Lines(y) = "animGearInverted 0"
        End If
        If cntGear.txtAnimGearInverted.Text <> "" Then
            Lines(y) += " #" & cntGear.txtAnimGearInverted.Text
        End If

        'Catapult stuff
        y = y + 1
        ' Because y was advanced just before this test, it now points at the next free slot
        ' instead of the last filled one. Without the catapult block, slot 34 stays empty and y =
        ' 34 equals the number of filled lines. With the block, the increment after
        ' COMPRESSIONPerc brings y to 39.
        If cntGear.chbCarrierBased.Checked Then

            Lines(y) = "#-----------------------------------------------------"
            y = y + 1
            Lines(y) = "# Catapult"
            y = y + 1
            Lines(y) = "#-----------------------------------------------------"

            y = y + 1
            Lines(y) = "CATAPULTDist " & cntGear.lblCATAPULTDistVal.Text
            If cntGear.txtCATAPULTDist.Text <> "" Then Lines(y) += " #" & cntGear.txtCATAPULTDist.Text
            y = y + 1
            Lines(y) = "COMPRESSIONPerc " & cntGear.lblCOMPRESSIONPercVal.Text
            If cntGear.txtCOMPRESSIONPerc.Text <> "" Then Lines(y) += " #" & cntGear.txtCOMPRESSIONPerc.Text


            ' This keeps y one past the last entry, so the trim below, sized to y, drops no line.
            y = y + 1
        End If

        'output
        ReDim Preserve Lines(y - 1)
        ' Lines now holds exactly y filled entries, and each one, the last included, is followed
        ' by CRLF.
        For I = 0 To y - 1
            Result = Result & Lines(I) & vbCrLf
        Next

        Return Result

    End Function
    ''' <summary>
    ''' Produces the hook section: the three-line header, a tip location, and up to two optional
    ''' animation entries. The result is 4, 5 or 6 lines.
    ''' </summary>
    Private Function CreateHook() As String
        Dim Result As String = ""
        Dim Lines(100) As String
        Dim y, I As Integer

        y = 0
        Lines(y) = "#-----------------------------------------------------"
        y = y + 1
        Lines(y) = "# Hook"
        y = y + 1
        Lines(y) = "#-----------------------------------------------------"

        y = y + 1
        ' The three coordinate labels are joined with single spaces, so X 1.2, Y 0 and Z -3 give
        ' "hookTipLocation 1.2 0 -3". The single remark box applies to the whole triple.
        Lines(y) = "hookTipLocation " & cntBrakes.lblHookVal_X.Text & " " & cntBrakes.lblHookVal_Y.Text & " " & cntBrakes.lblHookVal_Z.Text
        If cntBrakes.txtHook.Text <> "" Then Lines(y) += " #" & cntBrakes.txtHook.Text
        'animation
        y = y + 1
        ' Here y already points at the next free slot, and each optional entry advances it only
        ' when that entry is written. If only chbAnimHookRate is checked, animHookRate lands in
        ' slot 4 and y ends at 5.
        If cntBrakes.chbAnimHookAngle.Checked Then
            Lines(y) = "animHookAngle " & cntBrakes.lblAnimHookAngleVal.Text
            If cntBrakes.txtAnimHookAngle.Text <> "" Then Lines(y) += " #" & cntBrakes.txtAnimHookAngle.Text
            y = y + 1
        End If
        If cntBrakes.chbAnimHookRate.Checked Then
            Lines(y) = "animHookRate " & cntBrakes.lblAnimHookRateVal.Text
            If cntBrakes.txtAnimHookRate.Text <> "" Then Lines(y) += " #" & cntBrakes.txtAnimHookRate.Text
            y = y + 1
        End If

        'output
        ReDim Preserve Lines(y - 1)
        ' Each of the y lines, the last included, ends in CRLF, so the returned section can be
        ' appended directly after another.
        For I = 0 To y - 1
            Result = Result & Lines(I) & vbCrLf
        Next

        Return Result
    End Function
    ''' <summary>
    ''' Produces the canopy section from cntAircraft: the three-line header plus four unconditional
    ''' entries, always 7 lines.
    ''' </summary>
    Private Function CreateCanopy() As String
        Dim Result As String = ""
        Dim Lines(100) As String
        Dim y, I As Integer

        y = 0
        Lines(y) = "#-----------------------------------------------------"
        y = y + 1
        Lines(y) = "# Canopy"
        y = y + 1
        Lines(y) = "#-----------------------------------------------------"

        y = y + 1
        ' Values come from label text unchanged, and remarks follow the same " #" rule as the
        ' other sections.
        Lines(y) = "canopyMaxAngle " & cntAircraft.lblCanopyMaxAngleVal.Text
        If cntAircraft.txtCanopyMaxAngle.Text <> "" Then Lines(y) += " #" & cntAircraft.txtCanopyMaxAngle.Text
        y = y + 1
        Lines(y) = "canopyOpenRate " & cntAircraft.lblCanopyOpenRateVal.Text
        If cntAircraft.txtCanopyOpenRate.Text <> "" Then Lines(y) += " #" & cntAircraft.txtCanopyOpenRate.Text
        y = y + 1
        Lines(y) = "canopyCloseRate " & cntAircraft.lblCanopyCloseRateVal.Text
        If cntAircraft.txtCanopyCloseRate.Text <> "" Then Lines(y) += " #" & cntAircraft.txtCanopyCloseRate.Text
        y = y + 1
        Lines(y) = "canopyMaxSpeed " & cntAircraft.lblCanopyMaxSpeedVal.Text
        If cntAircraft.txtCanopyMaxSpeed.Text <> "" Then Lines(y) += " #" & cntAircraft.txtCanopyMaxSpeed.Text
        ' This final increment makes y equal to the line count, 7, which the trim and join below
        ' rely on.
        y = y + 1

        'output
        ReDim Preserve Lines(y - 1)
        For I = 0 To y - 1
            Result = Result & Lines(I) & vbCrLf
        Next

        Return Result
    End Function

#End Region

End Class
