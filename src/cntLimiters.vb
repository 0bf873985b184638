' Keeps a panel of limiter settings in step with the shared state held on fclsMain. Each numeric
' up-down holds its value in tenths. Unless fclsMain.Loading is set, it writes the scaled value
' into a paired text box with one decimal place. Each check box writes either its row number or an
' empty string into column 1 of fclsMain.Limiters and then calls fclsMain.FillLimiters, so every
' toggle is followed by that refresh. The Apply button is the only path here that calls
' ApplyLimiters.
Partial Public Class cntLimiters
    Inherits System.Windows.Forms.UserControl

    Private Sub cntLimiters_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub numNegG_2_ValueChanged(sender As Object, e As EventArgs) Handles numNegG_2.ValueChanged
        ' Skipped while fclsMain.Loading is True, so values pushed into the control during loading
        ' leave the text box unchanged; the check box handlers further down have no such guard.
        If fclsMain.Loading = False Then
            ' The value is held in tenths: 25 divides to 2.5 and shows "2.5"; 3 shows "0.3"
            ' because the "#0.0" pattern forces a leading digit; -15 shows "-1.5".
            txtNegG_2.Text = Format(numNegG_2.Value / 10, "#0.0")
        End If
    End Sub

    Private Sub numNegG_4_ValueChanged(sender As Object, e As EventArgs) Handles numNegG_4.ValueChanged
        If fclsMain.Loading = False Then
            ' Same tenths conversion as above; each numeric control updates only its own text box,
            ' so every new control needs its own handler.
            txtNegG_4.Text = Format(numNegG_4.Value / 10, "#0.0")
        End If
    End Sub

    Private Sub numPosG_2_ValueChanged(sender As Object, e As EventArgs) Handles numPosG_2.ValueChanged
        If fclsMain.Loading = False Then
            txtPosG_2.Text = Format(numPosG_2.Value / 10, "#0.0")
        End If
    End Sub

    Private Sub numPosG_4_ValueChanged(sender As Object, e As EventArgs) Handles numPosG_4.ValueChanged
        If fclsMain.Loading = False Then
            txtPosG_4.Text = Format(numPosG_4.Value / 10, "#0.0")
        End If
    End Sub

    Private Sub numPosG_6_ValueChanged(sender As Object, e As EventArgs) Handles numPosG_6.ValueChanged
        If fclsMain.Loading = False Then
            txtPosG_6.Text = Format(numPosG_6.Value / 10, "#0.0")
        End If
    End Sub

    Private Sub numAoa_ValueChanged(sender As Object, e As EventArgs) Handles numAoa.ValueChanged
        If fclsMain.Loading = False Then
            ' The target here is txtAOA_1, whose name does not follow the numeric control's name,
            ' so renaming either control means updating this pairing by hand.
            txtAOA_1.Text = Format(numAoa.Value / 10, "#0.0")
        End If
    End Sub

    Private Sub numCat3MaxG_ValueChanged(sender As Object, e As EventArgs) Handles numCat3MaxG.ValueChanged
        If fclsMain.Loading = False Then
            ' The value is shown in txtCat3MaxG_1, while the on/off state for the same setting
            ' lives separately in row 16 of fclsMain.Limiters.
            txtCat3MaxG_1.Text = Format(numCat3MaxG.Value / 10, "#0.0")
        End If
    End Sub

    Private Sub numCat3AOA_ValueChanged(sender As Object, e As EventArgs) Handles numCat3AOA.ValueChanged
        If fclsMain.Loading = False Then
            txtCat3Aoa_1.Text = Format(numCat3AOA.Value / 10, "#0.0")
        End If
    End Sub


    Private Sub chbNegG_CheckedChanged(sender As Object, e As EventArgs) Handles chbNegG.CheckedChanged
        ' Column 1 of the row is the on/off marker: checked writes the row index as text,
        ' unchecked clears it.
        If chbNegG.Checked = True Then
            ' The stored text "0" is the same number as the row index, so
            ' any new handler must use its own row number in both places.
            fclsMain.Limiters(0, 1) = "0"
        Else
            ' An empty string, not a removed entry, marks the row as off, so the row itself always
            ' stays in the table.
            fclsMain.Limiters(0, 1) = ""
        End If
        ' Runs on both branches, so FillLimiters sees the updated row every time the box changes,
        ' including changes made from code.
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbPosG_CheckedChanged(sender As Object, e As EventArgs) Handles chbPosG.CheckedChanged
        If chbPosG.Checked = True Then
            ' Row 1 follows the same pattern and stores "1" when checked.
            fclsMain.Limiters(1, 1) = "1"
        Else
            fclsMain.Limiters(1, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    ''' <summary>
    ''' Row 2; changing this index without changing the stored text "2" would break the row-number
    ''' rule stated above.
    ''' </summary>
    Private Sub chbRollRateLim_CheckedChanged(sender As Object, e As EventArgs) Handles chbRollRateLim.CheckedChanged
        If chbRollRateLim.Checked = True Then
            fclsMain.Limiters(2, 1) = "2"
        Else
            fclsMain.Limiters(2, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbYawAlpha_CheckedChanged(sender As Object, e As EventArgs) Handles chbYawAlpha.CheckedChanged
        If chbYawAlpha.Checked = True Then
            fclsMain.Limiters(3, 1) = "3"
        Else
            fclsMain.Limiters(3, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbYawRollRate_CheckedChanged(sender As Object, e As EventArgs) Handles chbYawRollRate.CheckedChanged
        If chbYawRollRate.Checked = True Then
            fclsMain.Limiters(4, 1) = "4"
        Else
            fclsMain.Limiters(4, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    ''' <summary>
    ''' Row 5 is the first of the Cat3 flags in this block; the Cat3 rows are not contiguous, since
    ''' row 16 is also a Cat3 setting.
    ''' </summary>
    Private Sub chbCat3CommandType_CheckedChanged(sender As Object, e As EventArgs) Handles chbCat3CommandType.CheckedChanged
        If chbCat3CommandType.Checked = True Then
            fclsMain.Limiters(5, 1) = "5"
        Else
            fclsMain.Limiters(5, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbCat3AOA_CheckedChanged(sender As Object, e As EventArgs) Handles chbCat3AOA.CheckedChanged
        If chbCat3AOA.Checked = True Then
            fclsMain.Limiters(6, 1) = "6"
        Else
            fclsMain.Limiters(6, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbCat3RollRate_CheckedChanged(sender As Object, e As EventArgs) Handles chbCat3RollRate.CheckedChanged
        If chbCat3RollRate.Checked = True Then
            fclsMain.Limiters(7, 1) = "7"
        Else
            fclsMain.Limiters(7, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbCat3YawAlpha_CheckedChanged(sender As Object, e As EventArgs) Handles chbCat3YawAlpha.CheckedChanged
        If chbCat3YawAlpha.Checked = True Then
            fclsMain.Limiters(8, 1) = "8"
        Else
            fclsMain.Limiters(8, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbCat3YawRollRate_CheckedChanged(sender As Object, e As EventArgs) Handles chbCat3YawRollRate.CheckedChanged
        If chbCat3YawRollRate.Checked = True Then
            fclsMain.Limiters(9, 1) = "9"
        Else
            fclsMain.Limiters(9, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub


    ''' <summary>
    ''' Rows 10 to 17 continue the sequence. As for rows 0 to 9, the index passed to Limiters and
    ''' the text written must stay equal.
    ''' </summary>
    Private Sub chbPitchYawDamper_CheckedChanged(sender As Object, e As EventArgs) Handles chbPitchYawDamper.CheckedChanged
        If chbPitchYawDamper.Checked = True Then
            fclsMain.Limiters(10, 1) = "10"
        Else
            fclsMain.Limiters(10, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbRollDamper_CheckedChanged(sender As Object, e As EventArgs) Handles chbRollDamper.CheckedChanged
        If chbRollDamper.Checked = True Then
            fclsMain.Limiters(11, 1) = "11"
        Else
            fclsMain.Limiters(11, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbCommandType_CheckedChanged(sender As Object, e As EventArgs) Handles chbCommandType.CheckedChanged
        If chbCommandType.Checked = True Then
            fclsMain.Limiters(12, 1) = "12"
        Else
            fclsMain.Limiters(12, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbLowSpdOmega_CheckedChanged(sender As Object, e As EventArgs) Handles chbLowSpdOmega.CheckedChanged
        If chbLowSpdOmega.Checked = True Then
            fclsMain.Limiters(13, 1) = "13"
        Else
            fclsMain.Limiters(13, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    ''' <summary>
    ''' Row 14 has no numeric value on this panel; only its on/off marker is kept.
    ''' </summary>
    Private Sub chbStoresDrag_CheckedChanged(sender As Object, e As EventArgs) Handles chbStoresDrag.CheckedChanged
        If chbStoresDrag.Checked = True Then
            fclsMain.Limiters(14, 1) = "14"
        Else
            fclsMain.Limiters(14, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    Private Sub chbLowSpeedPitchDown_CheckedChanged(sender As Object, e As EventArgs) Handles chbLowSpeedPitchDown.CheckedChanged
        If chbLowSpeedPitchDown.Checked = True Then
            fclsMain.Limiters(15, 1) = "15"
        Else
            fclsMain.Limiters(15, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    ''' <summary>
    ''' Row 16 carries only the flag. The limit value itself comes from numCat3MaxG and is shown by
    ''' that control's own handler.
    ''' </summary>
    Private Sub chbCat3MaxG_CheckedChanged(sender As Object, e As EventArgs) Handles chbCat3MaxG.CheckedChanged
        If chbCat3MaxG.Checked = True Then
            fclsMain.Limiters(16, 1) = "16"
        Else
            fclsMain.Limiters(16, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub

    ''' <summary>
    ''' Row 17 is the last row written here. Its value is entered through numAoa and displayed in
    ''' txtAOA_1.
    ''' </summary>
    Private Sub chbAoa_CheckedChanged(sender As Object, e As EventArgs) Handles chbAoa.CheckedChanged
        If chbAoa.Checked = True Then
            fclsMain.Limiters(17, 1) = "17"
        Else
            fclsMain.Limiters(17, 1) = ""
        End If
        fclsMain.FillLimiters()
    End Sub


    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        ' None of the other handlers call ApplyLimiters, so edits to the text boxes and to the
        ' Limiters table reach it only when this button is clicked.
        ApplyLimiters()
    End Sub

End Class
