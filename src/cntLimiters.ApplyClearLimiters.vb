' Moves limiter settings from this control's check boxes, type combo boxes and value text boxes
' into the two-dimensional string array fclsMain.Limiters. ApplyLimiters writes one row per
' limiter, rows 0 to 17. It reads each check box only to choose between storing the typed values
' and blanking them. ClearLimiters empties the same 62 text boxes that ApplyLimiters reads, and
' touches neither the check boxes, the combo boxes nor the array. Calling ClearLimiters and then
' ApplyLimiters therefore stores each limiter's type with "" in every value column it writes. The
' indexes reach row 17 and column 7, so the array needs at least 18 rows and 8 columns, or an
' IndexOutOfRangeException is thrown.
Option Explicit On
Option Strict On

Partial Public Class cntLimiters
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies each limiter's settings into one row of fclsMain.Limiters, rows 0 to 17 in the order
    ''' of the sections below. Column 0 holds the limiter type and columns 2 onward hold its values.
    ''' Column 1 is never written here, so whatever it holds is left as it was. A ticked limiter
    ''' overwrites column 0 and its value columns. An unticked one keeps its type in column 0 and
    ''' stores "" in its value columns.
    ''' </summary>
    Private Sub ApplyLimiters()

        'NegG

        If chbNegG.Checked Then
            ' The type is stored as the combo box index converted to text, so picking the third
            ' item stores "2". With no item selected, SelectedIndex is -1 and "-1" is stored.
            fclsMain.Limiters(0, 0) = CStr(cboLimType1.SelectedIndex)
            ' Text box contents are stored as typed, with no parsing, trimming or range check. An
            ' empty box stores "", the same value an unticked limiter's values get.
            fclsMain.Limiters(0, 2) = txtNegG_1.Text
            fclsMain.Limiters(0, 3) = txtNegG_2.Text
            fclsMain.Limiters(0, 4) = txtNegG_3.Text
            fclsMain.Limiters(0, 5) = txtNegG_4.Text
        Else
            ' Negative G uses four values, so only columns 2 to 5 are blanked. Columns 6 and
            ' 7 of this row are not touched in either branch.
            fclsMain.Limiters(0, 0) = CStr(cboLimType1.SelectedIndex)
            fclsMain.Limiters(0, 2) = ""
            fclsMain.Limiters(0, 3) = ""
            fclsMain.Limiters(0, 4) = ""
            fclsMain.Limiters(0, 5) = ""
        End If

        'PosG

        If chbPosG.Checked Then
            ' Positive G has six values, so a ticked limiter fills the whole value range, columns
            ' 2 to 7, from its six text boxes in order.
            fclsMain.Limiters(1, 0) = CStr(cboLimType2.SelectedIndex)
            fclsMain.Limiters(1, 2) = txtPosG_1.Text
            fclsMain.Limiters(1, 3) = txtPosG_2.Text
            fclsMain.Limiters(1, 4) = txtPosG_3.Text
            fclsMain.Limiters(1, 5) = txtPosG_4.Text
            fclsMain.Limiters(1, 6) = txtPosG_5.Text
            fclsMain.Limiters(1, 7) = txtPosG_6.Text
        Else
            ' Unticked blanks all six value columns, so row 1 keeps nothing from a previous apply
            ' in either branch.
            fclsMain.Limiters(1, 0) = CStr(cboLimType2.SelectedIndex)
            fclsMain.Limiters(1, 2) = ""
            fclsMain.Limiters(1, 3) = ""
            fclsMain.Limiters(1, 4) = ""
            fclsMain.Limiters(1, 5) = ""
            fclsMain.Limiters(1, 6) = ""
            fclsMain.Limiters(1, 7) = ""
        End If

        'RollRate

        If chbRollRateLim.Checked Then
            ' Roll rate follows the four-value layout of negative G: columns 2 to 5 are written or
            ' blanked, and columns 6 and 7 of row 2 are not touched in either branch.
            fclsMain.Limiters(2, 0) = CStr(cboLimType3.SelectedIndex)
            fclsMain.Limiters(2, 2) = txtRollRate_1.Text
            fclsMain.Limiters(2, 3) = txtRollRate_2.Text
            fclsMain.Limiters(2, 4) = txtRollRate_3.Text
            fclsMain.Limiters(2, 5) = txtRollRate_4.Text
        Else
            fclsMain.Limiters(2, 0) = CStr(cboLimType3.SelectedIndex)
            fclsMain.Limiters(2, 2) = ""
            fclsMain.Limiters(2, 3) = ""
            fclsMain.Limiters(2, 4) = ""
            fclsMain.Limiters(2, 5) = ""
        End If

        'YawAlpha

        If chbYawAlpha.Checked Then
            ' Same four-value layout for row 3, so columns 6 and 7 keep whatever they held before.
            fclsMain.Limiters(3, 0) = CStr(cboLimType4.SelectedIndex)
            fclsMain.Limiters(3, 2) = txtYawAlpha_1.Text
            fclsMain.Limiters(3, 3) = txtYawAlpha_2.Text
            fclsMain.Limiters(3, 4) = txtYawAlpha_3.Text
            fclsMain.Limiters(3, 5) = txtYawAlpha_4.Text
        Else
            fclsMain.Limiters(3, 0) = CStr(cboLimType4.SelectedIndex)
            fclsMain.Limiters(3, 2) = ""
            fclsMain.Limiters(3, 3) = ""
            fclsMain.Limiters(3, 4) = ""
            fclsMain.Limiters(3, 5) = ""
        End If

        'Yaw roll rate

        If chbYawRollRate.Checked Then
            ' Row 4, four values, with the same rule for columns 6 and 7 as rows 0, 2 and 3.
            fclsMain.Limiters(4, 0) = CStr(cboLimType5.SelectedIndex)
            fclsMain.Limiters(4, 2) = txtYawRollRate_1.Text
            fclsMain.Limiters(4, 3) = txtYawRollRate_2.Text
            fclsMain.Limiters(4, 4) = txtYawRollRate_3.Text
            fclsMain.Limiters(4, 5) = txtYawRollRate_4.Text
        Else
            fclsMain.Limiters(4, 0) = CStr(cboLimType5.SelectedIndex)
            fclsMain.Limiters(4, 2) = ""
            fclsMain.Limiters(4, 3) = ""
            fclsMain.Limiters(4, 4) = ""
            fclsMain.Limiters(4, 5) = ""
        End If

        'Cat 3 Command type 

        If chbCat3CommandType.Checked Then
            ' Row 5 uses four text boxes for columns 2 to 5, and columns 6 and 7 are left as they
            ' were.
            fclsMain.Limiters(5, 0) = CStr(cboLimType6.SelectedIndex)
            fclsMain.Limiters(5, 2) = txtCat3Command_1.Text
            fclsMain.Limiters(5, 3) = txtCat3Command_2.Text
            fclsMain.Limiters(5, 4) = txtCat3Command_3.Text
            fclsMain.Limiters(5, 5) = txtCat3Command_4.Text
        Else
            fclsMain.Limiters(5, 0) = CStr(cboLimType6.SelectedIndex)
            fclsMain.Limiters(5, 2) = ""
            fclsMain.Limiters(5, 3) = ""
            fclsMain.Limiters(5, 4) = ""
            fclsMain.Limiters(5, 5) = ""
        End If

        'Cat 3 AOA

        If chbCat3AOA.Checked Then
            ' Cat 3 AOA has only one text box, stored in column 2. Columns 3 to 5 are blanked even
            ' when ticked, so nothing left in them from before survives, while columns 6 and 7 are
            ' not touched.
            fclsMain.Limiters(6, 0) = CStr(cboLimType7.SelectedIndex)
            fclsMain.Limiters(6, 2) = txtCat3Aoa_1.Text
            fclsMain.Limiters(6, 3) = ""
            fclsMain.Limiters(6, 4) = ""
            fclsMain.Limiters(6, 5) = ""
        Else
            fclsMain.Limiters(6, 0) = CStr(cboLimType7.SelectedIndex)
            fclsMain.Limiters(6, 2) = ""
            fclsMain.Limiters(6, 3) = ""
            fclsMain.Limiters(6, 4) = ""
            fclsMain.Limiters(6, 5) = ""
        End If

        'Cat 3 roll rate

        If chbCat3RollRate.Checked Then
            ' Row 7 uses the same single-value pattern as row 6: column 2 from the text box,
            ' columns 3 to 5 blanked, and columns 6 and 7 untouched.
            fclsMain.Limiters(7, 0) = CStr(cboLimType8.SelectedIndex)
            fclsMain.Limiters(7, 2) = txtCat3RollRate_1.Text
            fclsMain.Limiters(7, 3) = ""
            fclsMain.Limiters(7, 4) = ""
            fclsMain.Limiters(7, 5) = ""
        Else
            fclsMain.Limiters(7, 0) = CStr(cboLimType8.SelectedIndex)
            fclsMain.Limiters(7, 2) = ""
            fclsMain.Limiters(7, 3) = ""
            fclsMain.Limiters(7, 4) = ""
            fclsMain.Limiters(7, 5) = ""
        End If

        'Cat 3 Yaw alpha 

        If chbCat3YawAlpha.Checked Then
            ' Row 8 is back to four values in columns 2 to 5.
            fclsMain.Limiters(8, 0) = CStr(cboLimType9.SelectedIndex)
            fclsMain.Limiters(8, 2) = txtCat3YawAlpha_1.Text
            fclsMain.Limiters(8, 3) = txtCat3YawAlpha_2.Text
            fclsMain.Limiters(8, 4) = txtCat3YawAlpha_3.Text
            fclsMain.Limiters(8, 5) = txtCat3YawAlpha_4.Text
        Else
            fclsMain.Limiters(8, 0) = CStr(cboLimType9.SelectedIndex)
            fclsMain.Limiters(8, 2) = ""
            fclsMain.Limiters(8, 3) = ""
            fclsMain.Limiters(8, 4) = ""
            fclsMain.Limiters(8, 5) = ""
        End If

        'Cat 3 yaw roll rate limiter

        If chbCat3YawRollRate.Checked Then
            ' Row 9, four values, with columns 6 and 7 untouched in both branches.
            fclsMain.Limiters(9, 0) = CStr(cboLimType10.SelectedIndex)
            fclsMain.Limiters(9, 2) = txtCat3YawRollRate_1.Text
            fclsMain.Limiters(9, 3) = txtCat3YawRollRate_2.Text
            fclsMain.Limiters(9, 4) = txtCat3YawRollRate_3.Text
            fclsMain.Limiters(9, 5) = txtCat3YawRollRate_4.Text
        Else
            fclsMain.Limiters(9, 0) = CStr(cboLimType10.SelectedIndex)
            fclsMain.Limiters(9, 2) = ""
            fclsMain.Limiters(9, 3) = ""
            fclsMain.Limiters(9, 4) = ""
            fclsMain.Limiters(9, 5) = ""
        End If

        'pitch yaw damper

        If chbPitchYawDamper.Checked Then
            ' Pitch yaw damper uses six values, like positive G, so columns 2 to 7 come from its
            ' six text boxes in order.
            fclsMain.Limiters(10, 0) = CStr(cboLimType11.SelectedIndex)
            fclsMain.Limiters(10, 2) = txtPitchYawDamper_1.Text
            fclsMain.Limiters(10, 3) = txtPitchYawDamper_2.Text
            fclsMain.Limiters(10, 4) = txtPitchYawDamper_3.Text
            fclsMain.Limiters(10, 5) = txtPitchYawDamper_4.Text
            fclsMain.Limiters(10, 6) = txtPitchYawDamper_5.Text
            fclsMain.Limiters(10, 7) = txtPitchYawDamper_6.Text
        Else
            ' Blanking the full range 2 to 7 matches the columns the ticked branch writes, so row
            ' 10 is fully rewritten either way.
            fclsMain.Limiters(10, 0) = CStr(cboLimType11.SelectedIndex)
            fclsMain.Limiters(10, 2) = ""
            fclsMain.Limiters(10, 3) = ""
            fclsMain.Limiters(10, 4) = ""
            fclsMain.Limiters(10, 5) = ""
            fclsMain.Limiters(10, 6) = ""
            fclsMain.Limiters(10, 7) = ""
        End If

        'roll damper 

        If chbRollDamper.Checked Then
            ' Row 11 uses the same six-value layout as row 10, and both branches rewrite columns 2
            ' to 7.
            fclsMain.Limiters(11, 0) = CStr(cboLimType12.SelectedIndex)
            fclsMain.Limiters(11, 2) = txtRollDamper_1.Text
            fclsMain.Limiters(11, 3) = txtRollDamper_2.Text
            fclsMain.Limiters(11, 4) = txtRollDamper_3.Text
            fclsMain.Limiters(11, 5) = txtRollDamper_4.Text
            fclsMain.Limiters(11, 6) = txtRollDamper_5.Text
            fclsMain.Limiters(11, 7) = txtRollDamper_6.Text
        Else
            fclsMain.Limiters(11, 0) = CStr(cboLimType12.SelectedIndex)
            fclsMain.Limiters(11, 2) = ""
            fclsMain.Limiters(11, 3) = ""
            fclsMain.Limiters(11, 4) = ""
            fclsMain.Limiters(11, 5) = ""
            fclsMain.Limiters(11, 6) = ""
            fclsMain.Limiters(11, 7) = ""
        End If

        'Command type 

        If chbCommandType.Checked Then
            ' Command type stores a single value in column 2 but blanks columns 3 to 7. Unlike
            ' rows 6 and 7, which stop at column 5, every value column of row 12 is rewritten in
            ' both branches.
            fclsMain.Limiters(12, 0) = CStr(cboLimType13.SelectedIndex)
            fclsMain.Limiters(12, 2) = txtCommand_1.Text
            fclsMain.Limiters(12, 3) = ""
            fclsMain.Limiters(12, 4) = ""
            fclsMain.Limiters(12, 5) = ""
            fclsMain.Limiters(12, 6) = ""
            fclsMain.Limiters(12, 7) = ""
        Else
            fclsMain.Limiters(12, 0) = CStr(cboLimType13.SelectedIndex)
            fclsMain.Limiters(12, 2) = ""
            fclsMain.Limiters(12, 3) = ""
            fclsMain.Limiters(12, 4) = ""
            fclsMain.Limiters(12, 5) = ""
            fclsMain.Limiters(12, 6) = ""
            fclsMain.Limiters(12, 7) = ""
        End If

        'low speed omega 

        If chbLowSpdOmega.Checked Then
            ' Row 13 holds six values, written from its six text boxes into columns 2 to 7.
            fclsMain.Limiters(13, 0) = CStr(cboLimType14.SelectedIndex)
            fclsMain.Limiters(13, 2) = txtLowSpdOmega_1.Text
            fclsMain.Limiters(13, 3) = txtLowSpdOmega_2.Text
            fclsMain.Limiters(13, 4) = txtLowSpdOmega_3.Text
            fclsMain.Limiters(13, 5) = txtLowSpdOmega_4.Text
            fclsMain.Limiters(13, 6) = txtLowSpdOmega_5.Text
            fclsMain.Limiters(13, 7) = txtLowSpdOmega_6.Text
        Else
            fclsMain.Limiters(13, 0) = CStr(cboLimType14.SelectedIndex)
            fclsMain.Limiters(13, 2) = ""
            fclsMain.Limiters(13, 3) = ""
            fclsMain.Limiters(13, 4) = ""
            fclsMain.Limiters(13, 5) = ""
            fclsMain.Limiters(13, 6) = ""
            fclsMain.Limiters(13, 7) = ""
        End If

        'stores drag

        If chbStoresDrag.Checked Then
            ' Stores drag writes only columns 2 to 5 when ticked, so columns 6 and 7 keep their
            ' prior contents. After an apply with it unticked, for example, they still hold "".
            fclsMain.Limiters(14, 0) = CStr(cboLimType15.SelectedIndex)
            fclsMain.Limiters(14, 2) = txtStoresDrag_1.Text
            fclsMain.Limiters(14, 3) = txtStoresDrag_2.Text
            fclsMain.Limiters(14, 4) = txtStoresDrag_3.Text
            fclsMain.Limiters(14, 5) = txtStoresDrag_4.Text
        Else
            ' The unticked branch blanks columns 2 to 7, two more columns than the ticked branch
            ' writes.
            fclsMain.Limiters(14, 0) = CStr(cboLimType15.SelectedIndex)
            fclsMain.Limiters(14, 2) = ""
            fclsMain.Limiters(14, 3) = ""
            fclsMain.Limiters(14, 4) = ""
            fclsMain.Limiters(14, 5) = ""
            fclsMain.Limiters(14, 6) = ""
            fclsMain.Limiters(14, 7) = ""
        End If

        'low speed pitch down

        If chbLowSpeedPitchDown.Checked Then
            ' Low speed pitch down: column 2 comes from its single text box and columns 3 to 5 are
            ' blanked. Columns 6 and 7 are written only by the unticked branch.
            fclsMain.Limiters(15, 0) = CStr(cboLimType16.SelectedIndex)
            fclsMain.Limiters(15, 2) = txtLowSpeedPitchDown_1.Text
            fclsMain.Limiters(15, 3) = ""
            fclsMain.Limiters(15, 4) = ""
            fclsMain.Limiters(15, 5) = ""
        Else
            ' Unticked clears every value column of row 15, including 6 and 7, which the ticked
            ' branch leaves alone.
            fclsMain.Limiters(15, 0) = CStr(cboLimType16.SelectedIndex)
            fclsMain.Limiters(15, 2) = ""
            fclsMain.Limiters(15, 3) = ""
            fclsMain.Limiters(15, 4) = ""
            fclsMain.Limiters(15, 5) = ""
            fclsMain.Limiters(15, 6) = ""
            fclsMain.Limiters(15, 7) = ""
        End If

        'cat 3 max g

        If chbCat3MaxG.Checked Then
            ' Row 16 repeats the pattern of row 15. Ticked sets column 2, blanks columns 3 to 5
            ' and keeps columns 6 and 7. Unticked blanks columns 2 to 7.
            fclsMain.Limiters(16, 0) = CStr(cboLimType17.SelectedIndex)
            fclsMain.Limiters(16, 2) = txtCat3MaxG_1.Text
            fclsMain.Limiters(16, 3) = ""
            fclsMain.Limiters(16, 4) = ""
            fclsMain.Limiters(16, 5) = ""
        Else
            fclsMain.Limiters(16, 0) = CStr(cboLimType17.SelectedIndex)
            fclsMain.Limiters(16, 2) = ""
            fclsMain.Limiters(16, 3) = ""
            fclsMain.Limiters(16, 4) = ""
            fclsMain.Limiters(16, 5) = ""
            fclsMain.Limiters(16, 6) = ""
            fclsMain.Limiters(16, 7) = ""
        End If

        'exceeds maximum aoa 

        If chbAoa.Checked Then
            ' Row 17 is the last row written and uses the same pattern as rows 15 and 16.
            fclsMain.Limiters(17, 0) = CStr(cboLimType18.SelectedIndex)
            fclsMain.Limiters(17, 2) = txtAOA_1.Text
            fclsMain.Limiters(17, 3) = ""
            fclsMain.Limiters(17, 4) = ""
            fclsMain.Limiters(17, 5) = ""
        Else
            fclsMain.Limiters(17, 0) = CStr(cboLimType18.SelectedIndex)
            fclsMain.Limiters(17, 2) = ""
            fclsMain.Limiters(17, 3) = ""
            fclsMain.Limiters(17, 4) = ""
            fclsMain.Limiters(17, 5) = ""
            fclsMain.Limiters(17, 6) = ""
            fclsMain.Limiters(17, 7) = ""
        End If
    End Sub

    ''' <summary>
    ''' Empties the same 62 text boxes that ApplyLimiters reads, in the same section order, and only
    ''' changes their Text. Ticks and combo selections stay as they are. For example, with NegG
    ''' ticked and the third type selected, a later ApplyLimiters stores "2" in column 0 of row 0
    ''' and "" in columns 2 to 5, the same as it would with NegG unticked. Each box whose text
    ''' actually changes raises its TextChanged event.
    ''' </summary>
    Public Sub ClearLimiters()
        txtNegG_1.Text = ""
        txtNegG_2.Text = ""
        txtNegG_3.Text = ""
        txtNegG_4.Text = ""
        txtPosG_1.Text = ""
        txtPosG_2.Text = ""
        txtPosG_3.Text = ""
        txtPosG_4.Text = ""
        txtPosG_5.Text = ""
        txtPosG_6.Text = ""
        txtRollRate_1.Text = ""
        txtRollRate_2.Text = ""
        txtRollRate_3.Text = ""
        txtRollRate_4.Text = ""
        txtYawAlpha_1.Text = ""
        txtYawAlpha_2.Text = ""
        txtYawAlpha_3.Text = ""
        txtYawAlpha_4.Text = ""
        txtYawRollRate_1.Text = ""
        txtYawRollRate_2.Text = ""
        txtYawRollRate_3.Text = ""
        txtYawRollRate_4.Text = ""
        txtCat3Command_1.Text = ""
        txtCat3Command_2.Text = ""
        txtCat3Command_3.Text = ""
        txtCat3Command_4.Text = ""
        ' The single-value limiters have only a _1 box each: Cat 3 AOA here, and Cat 3 roll rate
        ' on the next line.
        txtCat3Aoa_1.Text = ""
        txtCat3RollRate_1.Text = ""
        txtCat3YawAlpha_1.Text = ""
        txtCat3YawAlpha_2.Text = ""
        txtCat3YawAlpha_3.Text = ""
        txtCat3YawAlpha_4.Text = ""
        txtCat3YawRollRate_1.Text = ""
        txtCat3YawRollRate_2.Text = ""
        txtCat3YawRollRate_3.Text = ""
        txtCat3YawRollRate_4.Text = ""
        ' The six-box sections are positive G, pitch yaw damper, roll damper and low speed omega,
        ' matching the rows that ApplyLimiters fills through column 7 when ticked.
        txtPitchYawDamper_1.Text = ""
        txtPitchYawDamper_2.Text = ""
        txtPitchYawDamper_3.Text = ""
        txtPitchYawDamper_4.Text = ""
        txtPitchYawDamper_5.Text = ""
        txtPitchYawDamper_6.Text = ""
        txtRollDamper_1.Text = ""
        txtRollDamper_2.Text = ""
        txtRollDamper_3.Text = ""
        txtRollDamper_4.Text = ""
        txtRollDamper_5.Text = ""
        txtRollDamper_6.Text = ""
        ' Command type has one box, although ApplyLimiters blanks columns 3 to 7 of its row.
        txtCommand_1.Text = ""
        txtLowSpdOmega_1.Text = ""
        txtLowSpdOmega_2.Text = ""
        txtLowSpdOmega_3.Text = ""
        txtLowSpdOmega_4.Text = ""
        txtLowSpdOmega_5.Text = ""
        txtLowSpdOmega_6.Text = ""
        txtStoresDrag_1.Text = ""
        txtStoresDrag_2.Text = ""
        txtStoresDrag_3.Text = ""
        txtStoresDrag_4.Text = ""
        ' These three single boxes feed column 2 of rows 15, 16 and 17.
        txtLowSpeedPitchDown_1.Text = ""
        txtCat3MaxG_1.Text = ""
        txtAOA_1.Text = ""
    End Sub
End Class
