' Builds three text sections of a settings file, Intake, Flight Dynamics and Controls, from the
' current state of the form's child panels (cntNozzle, cntAircraft, cntFlightDynamics, cntBrakes).
' Each method fills a local array of up to 101 lines, where a line is either a "#" header or a
' "key value" pair whose value is copied from a label's Text. If the matching textbox is
' non-empty, its text is appended as a trailing " #" comment. Checkboxes become literal 1/0 values
' or decide whether a line or section appears. Each method then trims the array and joins it with
' CRLF into one string that the caller can concatenate with the other sections.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "Intake"
    ''' <summary>
    ''' Returns an empty string unless at least one of the three moving-intake checkboxes is ticked;
    ''' otherwise it returns a header plus a table line and a rate line for each ticked intake, so
    ''' at most 9 lines.
    ''' </summary>
    Private Function CreateIntake() As String

        Dim strFile As String = ""

        ' Bounds 0 to 100 give 101 slots, far more than the 9 lines this method can write.
        Dim strLine(100) As String
        Dim lineCount As Integer = 0

        ' Shared by all three intakes and cleared at the start of each intake block, so one
        ' intake's breakpoints never leak into the next line.
        Dim aoaBreakpoints As String = ""
        Dim machBreakpoints As String = ""
        Dim values As String = ""

        ' The header is written only inside this check, so an aircraft with no moving intakes gets
        ' no "# IntakeRamp" block at all.
        If (cntNozzle.chbUseMovingIntake1.Checked Or cntNozzle.chbUseMovingIntake2.Checked Or cntNozzle.chbUseMovingIntake3.Checked) Then
            strLine(lineCount) = "#-----------------------------------------------------"
            lineCount += 1
            strLine(lineCount) = "# IntakeRamp"
            lineCount += 1
            strLine(lineCount) = "#-----------------------------------------------------"
            lineCount += 1

            Dim I1, I2, I3, I4, I8 As Integer

            If cntNozzle.chbUseMovingIntake1.Checked Then

                aoaBreakpoints = ""
                machBreakpoints = ""
                values = ""

                ' Breakpoint values are read from column 1 of each grid row; each is preceded by a
                ' space, so two rows holding 0 and 10 give " 0 10". A cell whose Value is Nothing
                ' adds only its space, because & treats Nothing as an empty string.
                For I1 = 0 To cntNozzle.dgvIntake1AoaBreakpoints.RowCount - 1
                    aoaBreakpoints += " " & cntNozzle.dgvIntake1AoaBreakpoints.Item(1, I1).Value
                Next I1

                For I2 = 0 To cntNozzle.dgvIntake1MachBreakpoints.RowCount - 1
                    machBreakpoints += " " & cntNozzle.dgvIntake1MachBreakpoints.Item(1, I2).Value
                Next I2

                ' Line starts as key, label text, the AoA breakpoints, then label text and the
                ' Mach breakpoints. Example with labels L1 and L2, AoA rows 0 and 10, and Mach
                ' rows 0.5 and 1: "animIntakeRamp1Table L1, 0 10, L2, 0.5 1".
                strLine(lineCount) = "animIntakeRamp1Table " & cntNozzle.lblIntake1AoaBreakpointsVal.Text & "," & aoaBreakpoints & ", " & cntNozzle.lblIntake1MachBreakpointsVal.Text & "," & machBreakpoints

                ' Appends one comma-led group per AoA row of the value grid dgvIntake1, so the
                ' table is emitted row by row, AoA-major. With values a b / c d the line from the
                ' example continues ", a b, c d".
                For I3 = 0 To cntNozzle.dgvIntake1AoaBreakpoints.RowCount - 1

                    values = ""

                    For I4 = 0 To cntNozzle.dgvIntake1MachBreakpoints.RowCount - 1
                        ' Value columns start at 1 (I4 + 1), so column 0 of dgvIntake1 is never
                        ' written. The number of columns read is the Mach grid's row count, not
                        ' dgvIntake1's own column count.
                        values += " " & cntNozzle.dgvIntake1.Item(I4 + 1, I3).Value
                    Next I4

                    strLine(lineCount) += "," & values

                Next I3

                ' The comment is added only after every value group, so it always sits at the very
                ' end of the table line.
                If cntNozzle.txtIntake1.Text <> "" Then
                    strLine(lineCount) += " #" & cntNozzle.txtIntake1.Text
                End If

                ' lineCount is advanced only here, after the table line is complete, because all
                ' the value groups above were appended to the same slot.
                lineCount += 1
                strLine(lineCount) = "animIntakeRamp1Rate " & cntNozzle.lblAnimIntakeRamp1RateVal.Text
                If cntNozzle.txtAnimIntakeRamp1Rate.Text <> "" Then
                    strLine(lineCount) += " #" & cntNozzle.txtAnimIntakeRamp1Rate.Text
                End If
                lineCount += 1

            End If

            ' Same layout as intake 1, using the intake 2 grids, labels and textboxes and
            ' producing the animIntakeRamp2 keys.
            If cntNozzle.chbUseMovingIntake2.Checked Then

                aoaBreakpoints = ""
                machBreakpoints = ""
                values = ""

                For I1 = 0 To cntNozzle.dgvIntake2AoaBreakpoints.RowCount - 1
                    aoaBreakpoints += " " & cntNozzle.dgvIntake2AoaBreakpoints.Item(1, I1).Value
                Next I1

                For I2 = 0 To cntNozzle.dgvIntake2MachBreakpoints.RowCount - 1
                    machBreakpoints += " " & cntNozzle.dgvIntake2MachBreakpoints.Item(1, I2).Value
                Next I2

                strLine(lineCount) = "animIntakeRamp2Table " & cntNozzle.lblIntake2AoaBreakpointsVal.Text & "," & aoaBreakpoints & ", " & cntNozzle.lblIntake2MachBreakpointsVal.Text & "," & machBreakpoints

                For I3 = 0 To cntNozzle.dgvIntake2AoaBreakpoints.RowCount - 1

                    values = ""

                    For I4 = 0 To cntNozzle.dgvIntake2MachBreakpoints.RowCount - 1
                        values += " " & cntNozzle.dgvIntake2.Item(I4 + 1, I3).Value
                    Next I4

                    strLine(lineCount) += "," & values

                Next I3

                If cntNozzle.txtIntake2.Text <> "" Then
                    strLine(lineCount) += " #" & cntNozzle.txtIntake2.Text
                End If

                lineCount += 1
                strLine(lineCount) = "animIntakeRamp2Rate " & cntNozzle.lblAnimIntakeRamp2RateVal.Text
                If cntNozzle.txtAnimIntakeRamp2Rate.Text <> "" Then
                    strLine(lineCount) += " #" & cntNozzle.txtAnimIntakeRamp2Rate.Text
                End If
                lineCount += 1

            End If

            ' Same layout again for intake 3; the three blocks run in order 1, 2, 3, so their
            ' lines appear in that order in the output.
            If cntNozzle.chbUseMovingIntake3.Checked Then

                aoaBreakpoints = ""
                machBreakpoints = ""
                values = ""

                For I1 = 0 To cntNozzle.dgvIntake3AoaBreakpoints.RowCount - 1
                    aoaBreakpoints += " " & cntNozzle.dgvIntake3AoaBreakpoints.Item(1, I1).Value
                Next I1

                For I2 = 0 To cntNozzle.dgvIntake3MachBreakpoints.RowCount - 1
                    machBreakpoints += " " & cntNozzle.dgvIntake3MachBreakpoints.Item(1, I2).Value
                Next I2

                strLine(lineCount) = "animIntakeRamp3Table " & cntNozzle.lblIntake3AoaBreakpointsVal.Text & "," & aoaBreakpoints & ", " & cntNozzle.lblIntake3MachBreakpointsVal.Text & "," & machBreakpoints

                For I3 = 0 To cntNozzle.dgvIntake3AoaBreakpoints.RowCount - 1

                    values = ""

                    For I4 = 0 To cntNozzle.dgvIntake3MachBreakpoints.RowCount - 1
                        values += " " & cntNozzle.dgvIntake3.Item(I4 + 1, I3).Value
                    Next I4

                    strLine(lineCount) += "," & values

                Next I3

                If cntNozzle.txtIntake3.Text <> "" Then
                    strLine(lineCount) += " #" & cntNozzle.txtIntake3.Text
                End If

                lineCount += 1
                strLine(lineCount) = "animIntakeRamp3Rate " & cntNozzle.lblAnimIntakeRamp3RateVal.Text
                If cntNozzle.txtAnimIntakeRamp3Rate.Text <> "" Then
                    strLine(lineCount) += " #" & cntNozzle.txtAnimIntakeRamp3Rate.Text
                End If
                lineCount += 1

            End If

            ' Shrinks the array to exactly the filled slots, so the join below adds no trailing
            ' empty lines.
            Array.Resize(strLine, lineCount)

            ' Every line, the last one included, is followed by vbCrLf, so sections can be
            ' appended back to back.
            For I8 = 0 To lineCount - 1
                strFile += strLine(I8) & vbCrLf
            Next I8

        End If

        Return strFile

    End Function
#End Region

#Region "Flight Dynamics"
    ''' <summary>
    ''' Always returns at least the header and nine key lines; AFMcriticalAOA is added as a tenth
    ''' key only when its checkbox is ticked.
    ''' </summary>
    Private Function CreateFlightDynamics() As String

        Dim strFile As String = ""

        Dim strLine(100) As String
        Dim lineCount As Integer = 0

        strLine(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        strLine(lineCount) = "# Flight Dynamics"
        lineCount += 1
        strLine(lineCount) = "#-----------------------------------------------------"
        lineCount += 1

        ' area2Span is the only value in this section taken from the aircraft panel; the rest come
        ' from the flight-dynamics panel.
        strLine(lineCount) = "area2Span " & cntAircraft.lblArea2SpanVal.Text
        If cntAircraft.txtArea2Span.Text <> "" Then strLine(lineCount) += " #" & cntAircraft.txtArea2Span.Text
        lineCount += 1
        strLine(lineCount) = "pitchMomentum " & cntFlightDynamics.lblPitchMomentumVal.Text
        If cntFlightDynamics.txtPitchMomentum.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtPitchMomentum.Text
        lineCount += 1
        strLine(lineCount) = "rollMomentum " & cntFlightDynamics.lblRollMomentumVal.Text
        If cntFlightDynamics.txtRollMomentum.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtRollMomentum.Text
        lineCount += 1
        strLine(lineCount) = "yawMomentum " & cntFlightDynamics.lblYawMomentumVal.Text
        If cntFlightDynamics.txtYawMomentum.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtYawMomentum.Text
        lineCount += 1
        strLine(lineCount) = "pitchElasticity " & cntFlightDynamics.lblPitchElasticityVal.Text
        If cntFlightDynamics.txtPitchElasticity.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtPitchElasticity.Text
        lineCount += 1
        strLine(lineCount) = "gearPitchFactor " & cntFlightDynamics.lblGearPitchFactorVal.Text
        If cntFlightDynamics.txtGearPitchFactor.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtGearPitchFactor.Text
        lineCount += 1
        strLine(lineCount) = "pitchGearGain " & cntFlightDynamics.lblPitchGearGainVal.Text
        If cntFlightDynamics.txtPitchGearGain.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtPitchGearGain.Text
        lineCount += 1
        strLine(lineCount) = "rollGearGain " & cntFlightDynamics.lblRollGearGainVal.Text
        If cntFlightDynamics.txtRollGearGain.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtRollGearGain.Text
        lineCount += 1
        ' No increment follows yawGearGain here. The optional block below advances to a new slot
        ' before writing, and the shared increment after it counts whichever line was written
        ' last, so either path ends with lineCount one past the final line.
        strLine(lineCount) = "yawGearGain " & cntFlightDynamics.lblYawGearGainVal.Text
        If cntFlightDynamics.txtYawGearGain.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtYawGearGain.Text
        If cntFlightDynamics.chbAFMcriticalAOA.Checked Then
            lineCount += 1
            strLine(lineCount) = "AFMcriticalAOA " & cntFlightDynamics.lblAFMcriticalAOAVal.Text
            If cntFlightDynamics.txtAFMcriticalAOA.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtAFMcriticalAOA.Text
        End If
        lineCount += 1

        ' Thirteen lines at most (3 header lines, 9 keys, 1 optional), well inside the 101 slots.
        Array.Resize(strLine, lineCount)

        For I1 = 0 To lineCount - 1
            strFile += strLine(I1) & vbCrLf
        Next I1

        Return strFile

    End Function
#End Region

#Region "Controls"
    ''' <summary>
    ''' Writes a Controls block followed by a Trim block in the same string, 26 lines in all with no
    ''' optional lines, in a fixed order: surface limits, rates, spoilers 1 and 2, then trim.
    ''' </summary>
    Private Function CreateControls() As String
        Dim strFile As String = ""

        Dim strLine(100) As String
        Dim lineCount As Integer = 0

        strLine(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        strLine(lineCount) = "# Controls"
        lineCount += 1
        strLine(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        strLine(lineCount) = "elevonMaxAngle " & cntFlightDynamics.lblElevonMaxAngleVal.Text
        If cntFlightDynamics.txtElevonMaxAngle.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtElevonMaxAngle.Text
        lineCount += 1
        strLine(lineCount) = "aileronMaxAngle " & cntFlightDynamics.lblAileronMaxAngleVal.Text
        If cntFlightDynamics.txtAileronMaxAngle.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtAileronMaxAngle.Text
        lineCount += 1
        strLine(lineCount) = "rudderMaxAngle " & cntFlightDynamics.lblRudderMaxAngleVal.Text
        If cntFlightDynamics.txtRudderMaxAngle.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtRudderMaxAngle.Text
        lineCount += 1
        strLine(lineCount) = "rollCouple " & cntFlightDynamics.lblRollCoupleVal.Text
        If cntFlightDynamics.txtRollCouple.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtRollCouple.Text
        lineCount += 1
        ' The checkbox is written as a literal 1 or 0 rather than copied from a label; the comment
        ' textbox is still applied afterwards in the same way as for other keys.
        If cntFlightDynamics.chbElevatorRoll.Checked Then
            strLine(lineCount) = "elevatorRoll 1"
        Else
            strLine(lineCount) = "elevatorRoll 0"
        End If
        If cntFlightDynamics.txtElevatorRoll.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtElevatorRoll.Text
        lineCount += 1
        strLine(lineCount) = "elevRate " & cntFlightDynamics.lblElevRateVal.Text
        If cntFlightDynamics.txtElevRate.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtElevRate.Text
        lineCount += 1
        strLine(lineCount) = "animAileronRate " & cntFlightDynamics.lblAnimAileronRateVal.Text
        If cntFlightDynamics.txtAnimAileronRate.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtAnimAileronRate.Text
        lineCount += 1
        strLine(lineCount) = "rudderRate " & cntFlightDynamics.lblRudderRateVal.Text
        If cntFlightDynamics.txtRudderRate.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtRudderRate.Text
        lineCount += 1
        ' Spoiler keys are read from the brakes panel even though they are written in the Controls
        ' section.
        strLine(lineCount) = "animSpoiler1Max " & cntBrakes.lblAnimSpoiler1MaxVal.Text
        If cntBrakes.txtAnimSpoiler1Max.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler1Max.Text
        lineCount += 1
        strLine(lineCount) = "animSpoiler1Rate " & cntBrakes.lblAnimSpoiler1RateVal.Text
        If cntBrakes.txtAnimSpoiler1Rate.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler1Rate.Text
        lineCount += 1
        strLine(lineCount) = "animSpoiler1OffAtWingSweep " & cntBrakes.lblAnimSpoiler1OffAtWingSweepVal.Text
        If cntBrakes.txtAnimSpoiler1OffAtWingSweep.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler1OffAtWingSweep.Text
        lineCount += 1
        ' The airbrake flag for spoiler 1 follows the same 1/0 pattern as elevatorRoll.
        If cntBrakes.chbAnimSpoiler1AirBrake.Checked Then
            strLine(lineCount) = "animSpoiler1AirBrake 1"
        Else
            strLine(lineCount) = "animSpoiler1AirBrake 0"
        End If
        If cntBrakes.txtAnimSpoiler1AirBrake.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler1AirBrake.Text
        lineCount += 1
        strLine(lineCount) = "animSpoiler2Max " & cntBrakes.lblAnimSpoiler2MaxVal.Text
        If cntBrakes.txtAnimSpoiler2Max.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler2Max.Text
        lineCount += 1
        strLine(lineCount) = "animSpoiler2Rate " & cntBrakes.lblAnimSpoiler2RateVal.Text
        If cntBrakes.txtAnimSpoiler2Rate.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler2Rate.Text
        lineCount += 1
        strLine(lineCount) = "animSpoiler2OffAtWingSweep " & cntBrakes.lblAnimSpoiler2OffAtWingSweepVal.Text
        If cntBrakes.txtAnimSpoiler2OffAtWingSweep.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler2OffAtWingSweep.Text
        lineCount += 1
        ' Spoiler 2 repeats spoiler 1's four keys (max, rate, off-at-wing-sweep, airbrake flag)
        ' with its own controls.
        If cntBrakes.chbAnimSpoiler2AirBrake.Checked Then
            strLine(lineCount) = "animSpoiler2AirBrake 1"
        Else
            strLine(lineCount) = "animSpoiler2AirBrake 0"
        End If
        If cntBrakes.txtAnimSpoiler2AirBrake.Text <> "" Then strLine(lineCount) += " #" & cntBrakes.txtAnimSpoiler2AirBrake.Text
        lineCount += 1
        ' A second header is written into the same array, so the trim keys come back as part of
        ' this method's string rather than as a separate section.
        strLine(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        strLine(lineCount) = "# Trim"
        lineCount += 1
        strLine(lineCount) = "#-----------------------------------------------------"
        lineCount += 1
        strLine(lineCount) = "pitchElevatorTrimRate " & cntFlightDynamics.lblPitchElevatorTrimRateVal.Text
        If cntFlightDynamics.txtPitchElevatorTrimRate.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtPitchElevatorTrimRate.Text
        lineCount += 1
        strLine(lineCount) = "pitchAileronTrimRate " & cntFlightDynamics.lblPitchAileronTrimRateVal.Text
        If cntFlightDynamics.txtPitchAileronTrimRate.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtPitchAileronTrimRate.Text
        lineCount += 1
        strLine(lineCount) = "pitchRudderTrimRate " & cntFlightDynamics.lblPitchRudderTrimRateVal.Text
        If cntFlightDynamics.txtPitchRudderTrimRate.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtPitchRudderTrimRate.Text
        lineCount += 1
        ' Last key of the block; the increment after it makes lineCount equal to 26, the number of
        ' filled slots.
        strLine(lineCount) = "trimDeadZonePercentage " & cntFlightDynamics.lblTrimDeadZonePercentageVal.Text
        If cntFlightDynamics.txtTrimDeadZonePercentage.Text <> "" Then strLine(lineCount) += " #" & cntFlightDynamics.txtTrimDeadZonePercentage.Text
        lineCount += 1

        ' Same trim-and-join step as the other two methods; the result ends with CRLF after the
        ' final trim line.
        Array.Resize(strLine, lineCount)

        For I1 = 0 To lineCount - 1
            strFile += strLine(I1) & vbCrLf
        Next I1

        Return strFile

    End Function

#End Region

End Class
