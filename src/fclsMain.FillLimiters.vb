' Copies the limiter settings from the two-dimensional Limiters table onto the controls of the
' cntLimiters panel, using one fixed block for each of eighteen rows. A row counts as active when
' its column 1 holds its own row index as text, from "0" for row 0 up to "17" for row 17. For an
' active row, column 0 picks the type combo entry and columns 2 to 7 supply that limiter's
' parameters. Active rows tick their check box and fill and enable their fields, while inactive
' rows untick, blank and disable them. The three positive G values are clamped and written back
' into Limiters before display, and the count of active rows ends up in txtLimiters.
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

#Region "PROCEDURES for limiters"


    ''' <summary>
    ''' Runs top to bottom with no early exit and no error handling. An exception from a bad combo
    ''' index or an out-of-range numeric value therefore stops it part way: earlier blocks are
    ''' already filled, later blocks keep whatever they showed before, and txtLimiters is not
    ''' updated.
    ''' </summary>
    Public Sub FillLimiters()
        ' Each active branch adds one to this counter, so it ends between 0 and 18. For example,
        ' if only rows 0, 2 and 17 are active, the counter ends at 3.
        Dim limNum As Integer = 0

        ' 1____NEGATIVE GLOAD LIMITER_______________________________________________________________
        If Limiters(0, 1) = "0" Then
            ' Row 0 is active only when column 1 equals "0"; any other text, including an empty
            ' one, takes the else branch. Setting Checked raises the check box's CheckedChanged
            ' event when the value changes, so any handler attached to it runs before the fields
            ' below are filled.
            cntLimiters.chbNegG.Checked = True
            ' Column 0 is converted to an integer and used as the list position. A position past
            ' the combo's item count raises ArgumentOutOfRangeException, and text that is not a
            ' number fails the conversion.
            cntLimiters.cboLimType1.SelectedIndex = Limiters(0, 0)
            ' Columns 2 and 4 are shown as the stored text, while columns 3 and 5 go through the
            ' scaled numeric boxes.
            cntLimiters.txtNegG_1.Text = Limiters(0, 2)
            ' Numeric boxes hold G values in tenths, and the text box beside each shows the value
            ' back in units, so 2.5 becomes 25 here and "2.5" on the next line. NumericUpDown
            ' throws if the scaled value falls outside its Minimum and Maximum. Val reads an empty
            ' value (a limiter unticked and applied) as 0. Negative-G values are copied without a
            ' range check.
            cntLimiters.numNegG_2.Value = Val(Limiters(0, 3)) * 10
            cntLimiters.txtNegG_2.Text = Format(cntLimiters.numNegG_2.Value / 10, "#0.0")
            cntLimiters.txtNegG_3.Text = Limiters(0, 4)
            ' Column 5 takes the same tenfold scaling as column 3, and it has no clamp either.
            cntLimiters.numNegG_4.Value = Val(Limiters(0, 5)) * 10
            cntLimiters.txtNegG_4.Text = Format(cntLimiters.numNegG_4.Value / 10, "#0.0")
            ' The type combo is disabled in both branches of every block, so the type read from
            ' column 0 can only be viewed here, not changed.
            cntLimiters.cboLimType1.Enabled = False
            ' Only the active branch enables the text fields, so values can be edited only for
            ' limiters whose row is marked active.
            cntLimiters.txtNegG_1.Enabled = True
            cntLimiters.txtNegG_2.Enabled = True
            cntLimiters.txtNegG_3.Enabled = True
            cntLimiters.txtNegG_4.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbNegG.Checked = False
            ' This inactive branch still sets the type combo from column 0, so the same index
            ' rules apply even when row 0 is off. The other seventeen inactive branches leave
            ' their combo's selection as it was.
            cntLimiters.cboLimType1.SelectedIndex = Limiters(0, 0)
            cntLimiters.txtNegG_1.Text = ""
            ' Zeroing the numeric boxes removes any value left from an earlier fill. Setting 0
            ' throws if 0 lies outside a box's Minimum and Maximum.
            cntLimiters.numNegG_2.Value = 0
            cntLimiters.txtNegG_2.Text = ""
            cntLimiters.txtNegG_3.Text = ""
            cntLimiters.numNegG_4.Value = 0
            cntLimiters.txtNegG_4.Text = ""
            cntLimiters.cboLimType1.Enabled = False
            cntLimiters.txtNegG_1.Enabled = False
            cntLimiters.txtNegG_2.Enabled = False
            cntLimiters.txtNegG_3.Enabled = False
            cntLimiters.txtNegG_4.Enabled = False
        End If
        ' 2____POSITIVE GLOAD LIMITER LOW_______________________________________________________________
        If Limiters(1, 1) = "1" Then
            ' Row 1 is active when column 1 is "1". It carries three text and G pairs in columns
            ' 2/3, 4/5 and 6/7, and each G value in columns 3, 5 and 7 is range checked before it
            ' reaches its numeric box.
            cntLimiters.chbPosG.Checked = True
            cntLimiters.cboLimType2.SelectedIndex = Limiters(1, 0)
            cntLimiters.txtPosG_1.Text = Limiters(1, 2)
            ' Val reads the value, so text that does not start with a number reads as 0 and passes
            ' both tests. A value above 12 is cut to 12, and a value below 0 is replaced by 9, not
            ' by 0. For example, "13.5" becomes 12, which shows as 120 in the box and "12.0" in
            ' the text box; "-2" becomes 9, which shows as 90 and "9.0".
            If Val(Limiters(1, 3)) > 12 Then
                MessageBox.Show("Limiter Pos G was larger than 12." & vbCrLf & _
                                "Value set to 12.", "Warning", MessageBoxButtons.OK)
                ' The corrected value is written back into Limiters itself, so the table keeps the
                ' clamped number after this call. Anything reading it later sees 12, and a second
                ' fill does not show the warning again, because 12 is not above 12.
                Limiters(1, 3) = 12
            ElseIf Val(Limiters(1, 3)) < 0 Then
                MessageBox.Show("Limiter Pos G was smaller than 0." & vbCrLf & _
                                "Value set to 9.", "Warning", MessageBoxButtons.OK)
                ' This value is written back in the same way. Since 9 lies inside 0 to 12, a later
                ' fill passes both checks without a message.
                Limiters(1, 3) = 9
            End If
            ' This runs after the check, so the scaled value reaching the box always lies between
            ' 0 and 120.
            cntLimiters.numPosG_2.Value = Val(Limiters(1, 3)) * 10
            cntLimiters.txtPosG_2.Text = Format(cntLimiters.numPosG_2.Value / 10, "#0.0")
            cntLimiters.txtPosG_3.Text = Limiters(1, 4)
            ' The second pair follows the same rule, with the same messages and write-back, for
            ' column 5.
            If Val(Limiters(1, 5)) > 12 Then
                MessageBox.Show("Limiter Pos G was larger than 12." & vbCrLf & _
                                "Value set to 12.", "Warning", MessageBoxButtons.OK)
                Limiters(1, 5) = 12
            ElseIf Val(Limiters(1, 5)) < 0 Then
                MessageBox.Show("Limiter Pos G was smaller than 0." & vbCrLf & _
                                "Value set to 9.", "Warning", MessageBoxButtons.OK)
                Limiters(1, 5) = 9
            End If
            cntLimiters.numPosG_4.Value = Val(Limiters(1, 5)) * 10
            cntLimiters.txtPosG_4.Text = Format(cntLimiters.numPosG_4.Value / 10, "#0.0")
            cntLimiters.txtPosG_5.Text = Limiters(1, 6)
            ' The third pair applies the rule to column 7, so all three G values on this row end
            ' up within 0 to 12.
            If Val(Limiters(1, 7)) > 12 Then
                MessageBox.Show("Limiter Pos G was larger than 12." & vbCrLf & _
                                "Value set to 12.", "Warning", MessageBoxButtons.OK)
                Limiters(1, 7) = 12
            ElseIf Val(Limiters(1, 7)) < 0 Then
                MessageBox.Show("Limiter Pos G was smaller than 0." & vbCrLf & _
                                "Value set to 9.", "Warning", MessageBoxButtons.OK)
                Limiters(1, 7) = 9
            End If
            cntLimiters.numPosG_6.Value = Val(Limiters(1, 7)) * 10
            cntLimiters.txtPosG_6.Text = Format(cntLimiters.numPosG_6.Value / 10, "#0.0")
            cntLimiters.cboLimType2.Enabled = False
            cntLimiters.txtPosG_1.Enabled = True
            cntLimiters.txtPosG_2.Enabled = True
            cntLimiters.txtPosG_3.Enabled = True
            cntLimiters.txtPosG_4.Enabled = True
            cntLimiters.txtPosG_5.Enabled = True
            cntLimiters.txtPosG_6.Enabled = True
            limNum += 1
        Else
            ' Clears all six text boxes of this row and zeroes its three numeric boxes, matching
            ' the three pairs filled in the active branch.
            cntLimiters.chbPosG.Checked = False
            cntLimiters.txtPosG_1.Text = ""
            cntLimiters.numPosG_2.Value = 0
            cntLimiters.txtPosG_2.Text = ""
            cntLimiters.txtPosG_3.Text = ""
            cntLimiters.numPosG_4.Value = 0
            cntLimiters.txtPosG_4.Text = ""
            cntLimiters.txtPosG_5.Text = ""
            cntLimiters.numPosG_6.Value = 0
            cntLimiters.txtPosG_6.Text = ""
            cntLimiters.cboLimType2.Enabled = False
            cntLimiters.txtPosG_1.Enabled = False
            cntLimiters.txtPosG_2.Enabled = False
            cntLimiters.txtPosG_3.Enabled = False
            cntLimiters.txtPosG_4.Enabled = False
            cntLimiters.txtPosG_5.Enabled = False
            cntLimiters.txtPosG_6.Enabled = False
        End If
        '3____ROLLRATE LIMITER_________________________________________________________________________
        If Limiters(2, 1) = "2" Then
            ' Row 2 is active when column 1 is "2". Columns 2 to 5 go straight into four text
            ' boxes with no parsing or range check, so any stored text, numeric or not, is shown
            ' as it is. Rows 3, 4, 5, 8, 9 and 14 follow this same four-field shape.
            cntLimiters.chbRollRateLim.Checked = True
            cntLimiters.cboLimType3.SelectedIndex = Limiters(2, 0)
            cntLimiters.txtRollRate_1.Text = Limiters(2, 2)
            cntLimiters.txtRollRate_2.Text = Limiters(2, 3)
            cntLimiters.txtRollRate_3.Text = Limiters(2, 4)
            cntLimiters.txtRollRate_4.Text = Limiters(2, 5)
            cntLimiters.cboLimType3.Enabled = False
            cntLimiters.txtRollRate_1.Enabled = True
            cntLimiters.txtRollRate_2.Enabled = True
            cntLimiters.txtRollRate_3.Enabled = True
            cntLimiters.txtRollRate_4.Enabled = True
            limNum += 1
        Else
            ' The inactive branch blanks and disables the four text boxes. There is no numeric box
            ' on this row to reset.
            cntLimiters.chbRollRateLim.Checked = False
            cntLimiters.txtRollRate_1.Text = ""
            cntLimiters.txtRollRate_2.Text = ""
            cntLimiters.txtRollRate_3.Text = ""
            cntLimiters.txtRollRate_4.Text = ""
            cntLimiters.cboLimType3.Enabled = False
            cntLimiters.txtRollRate_1.Enabled = False
            cntLimiters.txtRollRate_2.Enabled = False
            cntLimiters.txtRollRate_3.Enabled = False
            cntLimiters.txtRollRate_4.Enabled = False
        End If
        '4_____YAW ALPHA LIMITER_________________________________________________________________
        If Limiters(3, 1) = "3" Then
            ' This row uses the same four-field copy as row 2 and is keyed on "3".
            cntLimiters.chbYawAlpha.Checked = True
            cntLimiters.cboLimType4.SelectedIndex = Limiters(3, 0)
            cntLimiters.txtYawAlpha_1.Text = Limiters(3, 2)
            cntLimiters.txtYawAlpha_2.Text = Limiters(3, 3)
            cntLimiters.txtYawAlpha_3.Text = Limiters(3, 4)
            cntLimiters.txtYawAlpha_4.Text = Limiters(3, 5)
            cntLimiters.cboLimType4.Enabled = False
            cntLimiters.txtYawAlpha_1.Enabled = True
            cntLimiters.txtYawAlpha_2.Enabled = True
            cntLimiters.txtYawAlpha_3.Enabled = True
            cntLimiters.txtYawAlpha_4.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbYawAlpha.Checked = False
            cntLimiters.txtYawAlpha_1.Text = ""
            cntLimiters.txtYawAlpha_2.Text = ""
            cntLimiters.txtYawAlpha_3.Text = ""
            cntLimiters.txtYawAlpha_4.Text = ""
            cntLimiters.cboLimType4.Enabled = False
            cntLimiters.txtYawAlpha_1.Enabled = False
            cntLimiters.txtYawAlpha_2.Enabled = False
            cntLimiters.txtYawAlpha_3.Enabled = False
            cntLimiters.txtYawAlpha_4.Enabled = False
        End If
        '5______YAW ROLLRATE LIMITER_________________________________________________________________
        If Limiters(4, 1) = "4" Then
            ' This row uses the same four-field copy and is keyed on "4".
            cntLimiters.chbYawRollRate.Checked = True
            cntLimiters.cboLimType5.SelectedIndex = Limiters(4, 0)
            cntLimiters.txtYawRollRate_1.Text = Limiters(4, 2)
            cntLimiters.txtYawRollRate_2.Text = Limiters(4, 3)
            cntLimiters.txtYawRollRate_3.Text = Limiters(4, 4)
            cntLimiters.txtYawRollRate_4.Text = Limiters(4, 5)
            cntLimiters.cboLimType5.Enabled = False
            cntLimiters.txtYawRollRate_1.Enabled = True
            cntLimiters.txtYawRollRate_2.Enabled = True
            cntLimiters.txtYawRollRate_3.Enabled = True
            cntLimiters.txtYawRollRate_4.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbYawRollRate.Checked = False
            cntLimiters.txtYawRollRate_1.Text = ""
            cntLimiters.txtYawRollRate_2.Text = ""
            cntLimiters.txtYawRollRate_3.Text = ""
            cntLimiters.txtYawRollRate_4.Text = ""
            cntLimiters.cboLimType5.Enabled = False
            cntLimiters.txtYawRollRate_1.Enabled = False
            cntLimiters.txtYawRollRate_2.Enabled = False
            cntLimiters.txtYawRollRate_3.Enabled = False
            cntLimiters.txtYawRollRate_4.Enabled = False
        End If

        '6______CAT3 COMMAND LIMITER_________________________________________________________________
        If Limiters(5, 1) = "5" Then
            ' This row uses the same four-field copy and is keyed on "5".
            cntLimiters.chbCat3CommandType.Checked = True
            cntLimiters.cboLimType6.SelectedIndex = Limiters(5, 0)
            cntLimiters.txtCat3Command_1.Text = Limiters(5, 2)
            cntLimiters.txtCat3Command_2.Text = Limiters(5, 3)
            cntLimiters.txtCat3Command_3.Text = Limiters(5, 4)
            cntLimiters.txtCat3Command_4.Text = Limiters(5, 5)
            cntLimiters.cboLimType6.Enabled = False
            cntLimiters.txtCat3Command_1.Enabled = True
            cntLimiters.txtCat3Command_2.Enabled = True
            cntLimiters.txtCat3Command_3.Enabled = True
            cntLimiters.txtCat3Command_4.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbCat3CommandType.Checked = False
            cntLimiters.txtCat3Command_1.Text = ""
            cntLimiters.txtCat3Command_2.Text = ""
            cntLimiters.txtCat3Command_3.Text = ""
            cntLimiters.txtCat3Command_4.Text = ""
            cntLimiters.cboLimType6.Enabled = False
            cntLimiters.txtCat3Command_1.Enabled = False
            cntLimiters.txtCat3Command_2.Enabled = False
            cntLimiters.txtCat3Command_3.Enabled = False
            cntLimiters.txtCat3Command_4.Enabled = False
        End If
        '7______CAT3 AOA LIMITER_________________________________________________________________
        If Limiters(6, 1) = "6" Then
            ' Row 6 holds a single value in column 2. It goes through a numeric box with the same
            ' tenfold scaling as the G values, but it has no clamp. For example, "15" gives 150 in
            ' the box and "15.0" in the text box.
            cntLimiters.chbCat3AOA.Checked = True
            cntLimiters.cboLimType7.SelectedIndex = Limiters(6, 0)
            cntLimiters.numCat3AOA.Value = Val(Limiters(6, 2)) * 10
            cntLimiters.txtCat3Aoa_1.Text = Format(cntLimiters.numCat3AOA.Value / 10, "#0.0")
            cntLimiters.cboLimType7.Enabled = False
            cntLimiters.txtCat3Aoa_1.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbCat3AOA.Checked = False
            ' Zeroing the box and blanking the text leaves the text box empty rather than showing
            ' "0.0".
            cntLimiters.numCat3AOA.Value = 0
            cntLimiters.txtCat3Aoa_1.Text = ""
            cntLimiters.cboLimType7.Enabled = False
            cntLimiters.txtCat3Aoa_1.Enabled = False
        End If
        '8______CAT3 ROLLRATE LIMITER_________________________________________________________________
        If Limiters(7, 1) = "7" Then
            cntLimiters.chbCat3RollRate.Checked = True
            cntLimiters.cboLimType8.SelectedIndex = Limiters(7, 0)
            ' This is a single-field row, so only column 2 is read and the later columns of row 7
            ' are ignored.
            cntLimiters.txtCat3RollRate_1.Text = Limiters(7, 2)
            cntLimiters.cboLimType8.Enabled = False
            cntLimiters.txtCat3RollRate_1.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbCat3RollRate.Checked = False
            cntLimiters.txtCat3RollRate_1.Text = ""
            cntLimiters.cboLimType8.Enabled = False
            cntLimiters.txtCat3RollRate_1.Enabled = False
        End If
        '9_____CAT3 YAWALPHA LIMITER_________________________________________________________________
        If Limiters(8, 1) = "8" Then
            ' This row uses the same four-field copy as row 2 and is keyed on "8".
            cntLimiters.chbCat3YawAlpha.Checked = True
            cntLimiters.cboLimType9.SelectedIndex = Limiters(8, 0)
            cntLimiters.txtCat3YawAlpha_1.Text = Limiters(8, 2)
            cntLimiters.txtCat3YawAlpha_2.Text = Limiters(8, 3)
            cntLimiters.txtCat3YawAlpha_3.Text = Limiters(8, 4)
            cntLimiters.txtCat3YawAlpha_4.Text = Limiters(8, 5)
            cntLimiters.cboLimType9.Enabled = False
            cntLimiters.txtCat3YawAlpha_1.Enabled = True
            cntLimiters.txtCat3YawAlpha_2.Enabled = True
            cntLimiters.txtCat3YawAlpha_3.Enabled = True
            cntLimiters.txtCat3YawAlpha_4.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbCat3YawAlpha.Checked = False
            cntLimiters.txtCat3YawAlpha_1.Text = ""
            cntLimiters.txtCat3YawAlpha_2.Text = ""
            cntLimiters.txtCat3YawAlpha_3.Text = ""
            cntLimiters.txtCat3YawAlpha_4.Text = ""
            cntLimiters.cboLimType9.Enabled = False
            cntLimiters.txtCat3YawAlpha_1.Enabled = False
            cntLimiters.txtCat3YawAlpha_2.Enabled = False
            cntLimiters.txtCat3YawAlpha_3.Enabled = False
            cntLimiters.txtCat3YawAlpha_4.Enabled = False
        End If
        '10______CAT3 YAWROLLRATE LIMITER_________________________________________________________________
        If Limiters(9, 1) = "9" Then
            ' This row uses the same four-field copy and is keyed on "9".
            cntLimiters.chbCat3YawRollRate.Checked = True
            cntLimiters.cboLimType10.SelectedIndex = Limiters(9, 0)
            cntLimiters.txtCat3YawRollRate_1.Text = Limiters(9, 2)
            cntLimiters.txtCat3YawRollRate_2.Text = Limiters(9, 3)
            cntLimiters.txtCat3YawRollRate_3.Text = Limiters(9, 4)
            cntLimiters.txtCat3YawRollRate_4.Text = Limiters(9, 5)
            cntLimiters.cboLimType10.Enabled = False
            cntLimiters.txtCat3YawRollRate_1.Enabled = True
            cntLimiters.txtCat3YawRollRate_2.Enabled = True
            cntLimiters.txtCat3YawRollRate_3.Enabled = True
            cntLimiters.txtCat3YawRollRate_4.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbCat3YawRollRate.Checked = False
            cntLimiters.txtCat3YawRollRate_1.Text = ""
            cntLimiters.txtCat3YawRollRate_2.Text = ""
            cntLimiters.txtCat3YawRollRate_3.Text = ""
            cntLimiters.txtCat3YawRollRate_4.Text = ""
            cntLimiters.cboLimType10.Enabled = False
            cntLimiters.txtCat3YawRollRate_1.Enabled = False
            cntLimiters.txtCat3YawRollRate_2.Enabled = False
            cntLimiters.txtCat3YawRollRate_3.Enabled = False
            cntLimiters.txtCat3YawRollRate_4.Enabled = False
        End If
        '11______PITCHYAW DAMPER LIMITER_________________________________________________________________
        If Limiters(10, 1) = "10" Then
            ' Row 10 is matched against the two-character text "10". A row whose marker differs
            ' from its own index is treated as inactive. Columns 2 to 7 fill six text boxes; these
            ' are the widest rows read here, so every row of Limiters needs at least eight
            ' columns.
            cntLimiters.chbPitchYawDamper.Checked = True
            cntLimiters.cboLimType11.SelectedIndex = Limiters(10, 0)
            cntLimiters.txtPitchYawDamper_1.Text = Limiters(10, 2)
            cntLimiters.txtPitchYawDamper_2.Text = Limiters(10, 3)
            cntLimiters.txtPitchYawDamper_3.Text = Limiters(10, 4)
            cntLimiters.txtPitchYawDamper_4.Text = Limiters(10, 5)
            cntLimiters.txtPitchYawDamper_5.Text = Limiters(10, 6)
            cntLimiters.txtPitchYawDamper_6.Text = Limiters(10, 7)
            cntLimiters.cboLimType11.Enabled = False
            cntLimiters.txtPitchYawDamper_1.Enabled = True
            cntLimiters.txtPitchYawDamper_2.Enabled = True
            cntLimiters.txtPitchYawDamper_3.Enabled = True
            cntLimiters.txtPitchYawDamper_4.Enabled = True
            cntLimiters.txtPitchYawDamper_5.Enabled = True
            cntLimiters.txtPitchYawDamper_6.Enabled = True
            limNum += 1
        Else
            ' The inactive branch clears all six text boxes and disables them.
            cntLimiters.chbPitchYawDamper.Checked = False
            cntLimiters.txtPitchYawDamper_1.Text = ""
            cntLimiters.txtPitchYawDamper_2.Text = ""
            cntLimiters.txtPitchYawDamper_3.Text = ""
            cntLimiters.txtPitchYawDamper_4.Text = ""
            cntLimiters.txtPitchYawDamper_5.Text = ""
            cntLimiters.txtPitchYawDamper_6.Text = ""
            cntLimiters.cboLimType11.Enabled = False
            cntLimiters.txtPitchYawDamper_1.Enabled = False
            cntLimiters.txtPitchYawDamper_2.Enabled = False
            cntLimiters.txtPitchYawDamper_3.Enabled = False
            cntLimiters.txtPitchYawDamper_4.Enabled = False
            cntLimiters.txtPitchYawDamper_5.Enabled = False
            cntLimiters.txtPitchYawDamper_6.Enabled = False
        End If
        '12______Roll Damper_________________________________________________________________
        If Limiters(11, 1) = "11" Then
            ' This row uses the same six-field copy as row 10 and is keyed on "11".
            cntLimiters.chbRollDamper.Checked = True
            cntLimiters.cboLimType12.SelectedIndex = Limiters(11, 0)
            cntLimiters.txtRollDamper_1.Text = Limiters(11, 2)
            cntLimiters.txtRollDamper_2.Text = Limiters(11, 3)
            cntLimiters.txtRollDamper_3.Text = Limiters(11, 4)
            cntLimiters.txtRollDamper_4.Text = Limiters(11, 5)
            cntLimiters.txtRollDamper_5.Text = Limiters(11, 6)
            cntLimiters.txtRollDamper_6.Text = Limiters(11, 7)
            cntLimiters.cboLimType12.Enabled = False
            cntLimiters.txtRollDamper_1.Enabled = True
            cntLimiters.txtRollDamper_2.Enabled = True
            cntLimiters.txtRollDamper_3.Enabled = True
            cntLimiters.txtRollDamper_4.Enabled = True
            cntLimiters.txtRollDamper_5.Enabled = True
            cntLimiters.txtRollDamper_6.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbRollDamper.Checked = False
            cntLimiters.txtRollDamper_1.Text = ""
            cntLimiters.txtRollDamper_2.Text = ""
            cntLimiters.txtRollDamper_3.Text = ""
            cntLimiters.txtRollDamper_4.Text = ""
            cntLimiters.txtRollDamper_5.Text = ""
            cntLimiters.txtRollDamper_6.Text = ""
            cntLimiters.cboLimType12.Enabled = False
            cntLimiters.txtRollDamper_1.Enabled = False
            cntLimiters.txtRollDamper_2.Enabled = False
            cntLimiters.txtRollDamper_3.Enabled = False
            cntLimiters.txtRollDamper_4.Enabled = False
            cntLimiters.txtRollDamper_5.Enabled = False
            cntLimiters.txtRollDamper_6.Enabled = False
        End If
        '13______Command Type_________________________________________________________________
        If Limiters(12, 1) = "12" Then
            ' This is a one-field row like row 7, keyed on "12", and only column 2 is shown.
            cntLimiters.chbCommandType.Checked = True
            cntLimiters.cboLimType13.SelectedIndex = Limiters(12, 0)
            cntLimiters.txtCommand_1.Text = Limiters(12, 2)
            cntLimiters.cboLimType13.Enabled = False
            cntLimiters.txtCommand_1.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbCommandType.Checked = False
            cntLimiters.txtCommand_1.Text = ""
            cntLimiters.cboLimType13.Enabled = False
            cntLimiters.txtCommand_1.Enabled = False
        End If
        '14______LowSpd Omega _________________________________________________________________
        If Limiters(13, 1) = "13" Then
            ' This row uses the same six-field copy as rows 10 and 11 and is keyed on "13".
            cntLimiters.chbLowSpdOmega.Checked = True
            cntLimiters.cboLimType14.SelectedIndex = Limiters(13, 0)
            cntLimiters.txtLowSpdOmega_1.Text = Limiters(13, 2)
            cntLimiters.txtLowSpdOmega_2.Text = Limiters(13, 3)
            cntLimiters.txtLowSpdOmega_3.Text = Limiters(13, 4)
            cntLimiters.txtLowSpdOmega_4.Text = Limiters(13, 5)
            cntLimiters.txtLowSpdOmega_5.Text = Limiters(13, 6)
            cntLimiters.txtLowSpdOmega_6.Text = Limiters(13, 7)
            cntLimiters.cboLimType14.Enabled = False
            cntLimiters.txtLowSpdOmega_1.Enabled = True
            cntLimiters.txtLowSpdOmega_2.Enabled = True
            cntLimiters.txtLowSpdOmega_3.Enabled = True
            cntLimiters.txtLowSpdOmega_4.Enabled = True
            cntLimiters.txtLowSpdOmega_5.Enabled = True
            cntLimiters.txtLowSpdOmega_6.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbLowSpdOmega.Checked = False
            cntLimiters.txtLowSpdOmega_1.Text = ""
            cntLimiters.txtLowSpdOmega_2.Text = ""
            cntLimiters.txtLowSpdOmega_3.Text = ""
            cntLimiters.txtLowSpdOmega_4.Text = ""
            cntLimiters.txtLowSpdOmega_5.Text = ""
            cntLimiters.txtLowSpdOmega_6.Text = ""
            cntLimiters.cboLimType14.Enabled = False
            cntLimiters.txtLowSpdOmega_1.Enabled = False
            cntLimiters.txtLowSpdOmega_2.Enabled = False
            cntLimiters.txtLowSpdOmega_3.Enabled = False
            cntLimiters.txtLowSpdOmega_4.Enabled = False
            cntLimiters.txtLowSpdOmega_5.Enabled = False
            cntLimiters.txtLowSpdOmega_6.Enabled = False
        End If
        '15______Stores Drag _________________________________________________________________
        If Limiters(14, 1) = "14" Then
            ' This row uses the same four-field copy as row 2 and is keyed on "14".
            cntLimiters.chbStoresDrag.Checked = True
            cntLimiters.cboLimType15.SelectedIndex = Limiters(14, 0)
            cntLimiters.txtStoresDrag_1.Text = Limiters(14, 2)
            cntLimiters.txtStoresDrag_2.Text = Limiters(14, 3)
            cntLimiters.txtStoresDrag_3.Text = Limiters(14, 4)
            cntLimiters.txtStoresDrag_4.Text = Limiters(14, 5)
            cntLimiters.cboLimType15.Enabled = False
            cntLimiters.txtStoresDrag_1.Enabled = True
            cntLimiters.txtStoresDrag_2.Enabled = True
            cntLimiters.txtStoresDrag_3.Enabled = True
            cntLimiters.txtStoresDrag_4.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbStoresDrag.Checked = False
            cntLimiters.txtStoresDrag_1.Text = ""
            cntLimiters.txtStoresDrag_2.Text = ""
            cntLimiters.txtStoresDrag_3.Text = ""
            cntLimiters.txtStoresDrag_4.Text = ""
            cntLimiters.cboLimType15.Enabled = False
            cntLimiters.txtStoresDrag_1.Enabled = False
            cntLimiters.txtStoresDrag_2.Enabled = False
            cntLimiters.txtStoresDrag_3.Enabled = False
            cntLimiters.txtStoresDrag_4.Enabled = False
        End If
        '16______Low Speed Pitch Down _________________________________________________________________
        If Limiters(15, 1) = "15" Then
            ' This is a one-field row keyed on "15", and only column 2 is shown.
            cntLimiters.chbLowSpeedPitchDown.Checked = True
            cntLimiters.cboLimType16.SelectedIndex = Limiters(15, 0)
            cntLimiters.txtLowSpeedPitchDown_1.Text = Limiters(15, 2)
            cntLimiters.cboLimType16.Enabled = False
            cntLimiters.txtLowSpeedPitchDown_1.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbLowSpeedPitchDown.Checked = False
            cntLimiters.txtLowSpeedPitchDown_1.Text = ""
            cntLimiters.cboLimType16.Enabled = False
            cntLimiters.txtLowSpeedPitchDown_1.Enabled = False
        End If
        '17______CAT3 MAX G _________________________________________________________________
        If Limiters(16, 1) = "16" Then
            ' This single numeric row has the same scaling and lack of clamp as row 6. For
            ' example, "7.5" gives 75 in the box and "7.5" in the text box.
            cntLimiters.chbCat3MaxG.Checked = True
            cntLimiters.cboLimType17.SelectedIndex = Limiters(16, 0)
            cntLimiters.numCat3MaxG.Value = Val(Limiters(16, 2)) * 10
            cntLimiters.txtCat3MaxG_1.Text = Format(cntLimiters.numCat3MaxG.Value / 10, "#0.0")
            cntLimiters.cboLimType17.Enabled = False
            cntLimiters.txtCat3MaxG_1.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbCat3MaxG.Checked = False
            ' Resetting to 0 here matches the reset of the other numeric rows, so an unticked row
            ' never keeps its old value.
            cntLimiters.numCat3MaxG.Value = 0
            cntLimiters.txtCat3MaxG_1.Text = ""
            cntLimiters.cboLimType17.Enabled = False
            cntLimiters.txtCat3MaxG_1.Enabled = False
        End If
        '18______AOA _________________________________________________________________
        If Limiters(17, 1) = "17" Then
            ' This is the last row, index 17, keyed on "17". Its column 2 value takes the same
            ' numeric handling as rows 6 and 16.
            cntLimiters.chbAoa.Checked = True
            cntLimiters.cboLimType18.SelectedIndex = Limiters(17, 0)
            cntLimiters.numAoa.Value = Val(Limiters(17, 2)) * 10
            cntLimiters.txtAOA_1.Text = Format(cntLimiters.numAoa.Value / 10, "#0.0")
            cntLimiters.cboLimType18.Enabled = False
            cntLimiters.txtAOA_1.Enabled = True
            limNum += 1
        Else
            cntLimiters.chbAoa.Checked = False
            ' The box is zeroed and the text blanked, the same as for rows 6 and 16.
            cntLimiters.numAoa.Value = 0
            cntLimiters.txtAOA_1.Text = ""
            cntLimiters.cboLimType18.Enabled = False
            cntLimiters.txtAOA_1.Enabled = False
        End If

        ' The Integer count is converted implicitly to its decimal text, so five active rows show
        ' "5". The count covers only rows that passed their marker test above.
        cntLimiters.txtLimiters.Text = limNum
    End Sub


#End Region

End Class
