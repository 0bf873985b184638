' Mirrors the settings in a user control's numeric inputs into read-only value labels, and gives
' each setting a hover tip. On load, the control registers tooltips once on both the caption label
' and the value label of each setting, so hovering either one explains it. After that, each
' ValueChanged handler works on its own: it turns the raw integer in its input into display text.
' Many handlers divide by ten to show one decimal place, and the two distance handlers multiply by
' one hundred and also show the length in metres. No handler writes back to the inputs or shares
' state with another handler.
Partial Public Class cntAiBehaviour
    Inherits System.Windows.Forms.UserControl

    ' Load
    Private Sub cntAiBehaviour_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tooltips are set here rather than in the constructor, so every label and checkbox
        ' already exists when the shared ttpAi component attaches to it.
        SetToolTip()
    End Sub

    ' Set Tool Tip
    Private Sub SetToolTip()
        ' TakeOff and Landing > TakeOff
        ttpAi.SetToolTip(lblMinTakeoffRunwayLength, "TODA = TakeOff Distance Availible." & ControlChars.NewLine & "For takeoff, try to find a runway with a minimum with this lenght.")
        ttpAi.SetToolTip(lblMinTakeoffRunwayLengthVal, "TODA = TakeOff Distance Availible." & ControlChars.NewLine & "For takeoff, try to find a runway with a minimum with this lenght.")
        ttpAi.SetToolTip(lblThetaMax, "Max rotation on the ground during T/O.")
        ttpAi.SetToolTip(lblThetaMaxVal, "Max rotation on the ground during T/O.")
        ttpAi.SetToolTip(lblGearRetractAlt, "Feet above ground when the AI starts to retract the gear.")
        ttpAi.SetToolTip(lblGearRetractAltVal, "Feet above ground when the AI starts to retract the gear.")
        ttpAi.SetToolTip(lblOptTakeoffPitch, "Pitch just after T/O, until flap retraction.")
        ttpAi.SetToolTip(lblOptTakeoffPitchVal, "Pitch just after T/O, until flap retraction.")
        ' Min climb rate
        ttpAi.SetToolTip(lblMinClimbRate, "Climb rate with max takeoff weight -> ATM this is used only in mission planning.")
        ttpAi.SetToolTip(lblMinClimbRateVal, "Climb rate with max takeoff weight -> ATM this is used only in mission planning.")
        ' Max Climb Pitch
        ttpAi.SetToolTip(lblMaxClimbPitch, "Max pitch during enroute climb.")
        ttpAi.SetToolTip(lblMaxClimbPitchVal, "Max pitch during enroute climb.")
        ' Opt Climb Speed
        ttpAi.SetToolTip(lblOptClimbSpeed, "Optimum climb speed during enroute climb.")
        ttpAi.SetToolTip(lblOptClimbSpeedVal, "Optimum climb speed during enroute climb.")
        ' Opt Climb mach
        ttpAi.SetToolTip(lblOptClimbMach, "Optimum climb mach during enroute climb.")
        ttpAi.SetToolTip(lblOptClimbMachVal, "Optimum climb mach during enroute climb.")

        ' TakeOff and Landing > Descent
        ' Descent Path
        ttpAi.SetToolTip(lblDescentPath, "Used for calculating the position of the last STPT before landing." & ControlChars.NewLine & "The minimum distance for the last stps and homeplate is 30nm." & ControlChars.NewLine & "Default is -1. This means last waypoint is set 30nm from homeplate.")
        ttpAi.SetToolTip(lblDescentPathVal, "Used for calculating the position of the last STPT before landing." & ControlChars.NewLine & "The minimum distance for the last stps and homeplate is 30nm." & ControlChars.NewLine & "Default is -1. This means last waypoint is set 30nm from homeplate.")
        ' Landing Aoa
        ttpAi.SetToolTip(lblLandingAoa, "AOA for touchdown.")
        ttpAi.SetToolTip(lblLandingAoaVal, "AOA for touchdown.")
        ' AI Landing Offset
        ttpAi.SetToolTip(lblAiLandingOffset, "Touchdown aim point during good weather." & ControlChars.NewLine & "Zero is the ILS touchdown point. ""-"" = before, ""+"" = behind.")
        ttpAi.SetToolTip(lblAiLandingOffsetVal, "Touchdown aim point during good weather." & ControlChars.NewLine & "Zero is the ILS touchdown point. ""-"" = before, ""+"" = behind.")
        ' Roll Limit for AI in WP
        ttpAi.SetToolTip(lblRollLimitForAiInWP, "AI limition on roll when in waypoint (or similar) mode.")
        ttpAi.SetToolTip(lblRollLimitForAiInWPVal, "AI limition on roll when in waypoint (or similar) mode.")
        ' Follow Rate
        ttpAi.SetToolTip(lblFollowRate, "Different follow rates for each aircraft.")
        ttpAi.SetToolTip(lblFollowRateVal, "Different follow rates for each aircraft.")
        ' Bingo Return Distance
        ttpAi.SetToolTip(lblBingoReturnDistance, "Distance to the closest friendly airbase at which AI is forced to go to RTB mode.")
        ttpAi.SetToolTip(lblBingoReturnDistanceVal, "Distance to the closest friendly airbase at which AI is forced to go to RTB mode.")
        ' Joker Factor
        ttpAi.SetToolTip(lblJokerFactor, "Joker Factor.")
        ttpAi.SetToolTip(lblJokerFactorVal, "Joker Factor.")
        ' BingoFactor
        ttpAi.SetToolTip(lblBingoFactor, "Bingo Factor.")
        ttpAi.SetToolTip(lblBingoFactorVal, "Bingo Factor.")
        ' Fumes Factor
        ttpAi.SetToolTip(lblFumesFactor, "Fumes Factor.")
        ttpAi.SetToolTip(lblFumesFactorVal, "Fumes Factor.")
        ' Min and Max mar
        ttpAi.SetToolTip(lblMinTGTMAR, "Min TGTMAR for this type of aicraft.")
        ttpAi.SetToolTip(lblMinTGTMARVal, "Min TGTMAR for this type of aicraft.")
        ttpAi.SetToolTip(lblMaxMARIdedStart, "Max MAR for this type of aicraft when target is ID'ed and below 28K.")
        ttpAi.SetToolTip(lblMaxMARIdedStartVal, "Max MAR for this type of aicraft when target is ID'ed and below 28K.")
        ttpAi.SetToolTip(lblAddMARIded5k, "Add MAR for this type of aicraft when target is ID'ed and below 5K.")
        ttpAi.SetToolTip(lblAddMARIded5kVal, "Add MAR for this type of aicraft when target is ID'ed and below 5K.")
        ttpAi.SetToolTip(lblAddMARIded18k, "Add MAR for this type of aicraft when target is ID'ed and below 18K.")
        ttpAi.SetToolTip(lblAddMARIded18kVal, "Add MAR for this type of aicraft when target is ID'ed and below 18K.")
        ttpAi.SetToolTip(lblAddMARIded28k, "Add MAR for this type of aicraft when target is ID'ed and below 28K.")
        ttpAi.SetToolTip(lblAddMARIded28kVal, "Add MAR for this type of aicraft when target is ID'ed and below 28K.")
        ttpAi.SetToolTip(lblAddMARIdedSpike, "Add MAR for this type of aicraft when target is ID'ed and spiked.")
        ttpAi.SetToolTip(lblAddMARIdedSpikeVal, "Add MAR for this type of aicraft when target is ID'ed and spiked.")
        ' Max WEZta start
        ttpAi.SetToolTip(lblMaxWEZtaStart, "This aircraft types best missile's Max Weapons Engagement Zone tail aspect below 5000 ft.")
        ttpAi.SetToolTip(lblMaxWEZtaStartVal, "This aircraft types best missile's Max Weapons Engagement Zone tail aspect below 5000 ft.")
        ' SRM
        ttpAi.SetToolTip(chbIsShortBurnThreat, "This aircraft type is a Short Burn missile threat.")
        ttpAi.SetToolTip(chbIsLongBurnThreat, "This aircraft type is a Long Burn missile threat.")
    End Sub

    ' Value Changed Events
    Private Sub numRollLimitForAiInWP_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numRollLimitForAiInWP.ValueChanged
        ' Whole-number settings are copied as they are. The numeric value becomes text through
        ' Visual Basic's implicit conversion when it is assigned to Text.
        lblRollLimitForAiInWPVal.Text = numRollLimitForAiInWP.Value
    End Sub
    Private Sub numFollowRate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numFollowRate.ValueChanged
        lblFollowRateVal.Text = numFollowRate.Value
    End Sub
    Private Sub numBingoReturnDistance_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numBingoReturnDistance.ValueChanged
        lblBingoReturnDistanceVal.Text = numBingoReturnDistance.Value
    End Sub
    Private Sub numJokerFactor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numJokerFactor.ValueChanged
        ' The input holds the factor in tenths, so the shown value is Value / 10 with one decimal
        ' place. For example, 35 shows as "3.5" and 7 shows as "0.7", because the leading "#0"
        ' keeps a zero before the point.
        lblJokerFactorVal.Text = Format(numJokerFactor.Value / 10, "#0.0")
    End Sub
    Private Sub numBingoFactor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numBingoFactor.ValueChanged
        lblBingoFactorVal.Text = Format(numBingoFactor.Value / 10, "#0.0")
    End Sub
    Private Sub numFumesFactor_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numFumesFactor.ValueChanged
        lblFumesFactorVal.Text = Format(numFumesFactor.Value / 10, "#0.0")
    End Sub
    Private Sub numMinTakeoffRunwayLength_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMinTakeoffRunwayLength.ValueChanged
        ' -1 is a sentinel. The label shows it unchanged, with 0 m, and the method returns before
        ' it would be multiplied into -100 feet.
        If numMinTakeoffRunwayLength.Value = -1 Then
            lblMinTakeoffRunwayLengthVal.Text = -1
            lblMinTakeoffRunwayLengthInfo.Text = "feet, 0 m"
            Exit Sub
        End If
        ' The input holds the length in hundreds of feet. Convert.ToInt32 rounds any fractional
        ' part of Value * 100 to the nearest whole foot, with halves going to the even number.
        Dim lenFt As Integer = Convert.ToInt32(numMinTakeoffRunwayLength.Value * 100)
        ' The metre figure is derived from the rounded feet, not from the raw input. For example,
        ' 80 becomes 8000 ft, then 2438.4, and CInt rounds that to 2438 m.
        Dim lenMet As Integer = CInt(lenFt * 0.3048)
        lblMinTakeoffRunwayLengthVal.Text = lenFt
        lblMinTakeoffRunwayLengthInfo.Text = "feet, " & lenMet & " m"
    End Sub
    Private Sub numThetaMax_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numThetaMax.ValueChanged
        ' The same tenths scaling as the fuel factors: 125 is shown as "12.5".
        lblThetaMaxVal.Text = Format(numThetaMax.Value / 10, "#0.0")
    End Sub
    Private Sub numDescentPath_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDescentPath.ValueChanged
        ' Any negative value collapses to the text "-1.0", whatever its size, so -3 and -1 look
        ' the same. Values from zero up are shown in tenths; for example, 45 shows as "4.5".
        If numDescentPath.Value < 0 Then lblDescentPathVal.Text = "-1.0" Else lblDescentPathVal.Text = Format(numDescentPath.Value / 10, "#0.0")
    End Sub
    Private Sub numLandingAoa_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLandingAoa.ValueChanged
        lblLandingAoaVal.Text = Format(numLandingAoa.Value / 10, "#0.0")
    End Sub
    Private Sub numAiLandingOffset_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numAiLandingOffset.ValueChanged
        ' The same hundred-feet scaling as the takeoff length, but with no sentinel, so negative
        ' offsets carry through as they are. For example, -5 becomes -500 ft and -152.4 m, which
        ' CInt rounds to -152 m.
        Dim lenFt As Integer = Convert.ToInt32(numAiLandingOffset.Value * 100)
        Dim lenMet As Integer = CInt(lenFt * 0.3048)
        lblAiLandingOffsetVal.Text = lenFt
        ' The sign stays in both units, so the info label reads "feet, -152 m" for an aim point
        ' before the touchdown point.
        lblAiLandingOffsetInfo.Text = "feet, " & lenMet & " m"
    End Sub
    Private Sub numGearRetractAlt_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numGearRetractAlt.ValueChanged
        ' Gear retraction altitude is shown as a whole number with no scaling, as the input holds
        ' it.
        lblGearRetractAltVal.Text = numGearRetractAlt.Value
    End Sub
    Private Sub numOptTakeoffPitch_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numOptTakeoffPitch.ValueChanged
        ' Both pitch settings use tenths of a unit: 150 shows as "15.0".
        lblOptTakeoffPitchVal.Text = Format(numOptTakeoffPitch.Value / 10, "#0.0")
    End Sub
    Private Sub numMaxClimbPitch_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMaxClimbPitch.ValueChanged
        lblMaxClimbPitchVal.Text = Format(numMaxClimbPitch.Value / 10, "#0.0")
    End Sub

End Class
