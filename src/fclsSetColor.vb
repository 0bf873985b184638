''' <summary>
''' Edits a color held as R, G, B fractions from 0 to 1 plus an alpha from 0 to 255, with a preview
''' swatch. Load reads R, G, B and blnSpot, so they must be set before the form loads. Each
''' track-bar handler writes its rounded value back to a field and then calls SetColor to repaint
''' the swatch.
''' </summary>
Public Class fclsSetColor
    Public R, G, B, A As Single
    Public blnSpot As Boolean

    Private Sub fclsSetColor_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Fractions are scaled by 100, so 0.5 becomes track value 50. A change here raises
        ' ValueChanged, which rewrites R from the label.
        trbR.Value = R * 100
        trbG.Value = G * 100
        trbB.Value = B * 100

        ' Both branches set alpha to 255. When blnSpot is False, the alpha controls are only
        ' hidden.
        If blnSpot = True Then
            trbA.Value = 255
        Else
            trbA.Value = 255
            lblA.Visible = False
            lblAVal.Visible = False
            trbA.Visible = False
        End If

    End Sub

    Private Sub trbR_ValueChanged(sender As Object, e As System.EventArgs) Handles trbR.ValueChanged
        lblRVal.Text = Format((trbR.Value / 100), "#0.00")
        ' R is parsed from the two-decimal label, so track value 37 gives 0.37.
        R = CType(lblRVal.Text, Single)
        SetColor()
    End Sub

    Private Sub trbG_ValueChanged(sender As Object, e As System.EventArgs) Handles trbG.ValueChanged
        lblGVal.Text = Format((trbG.Value / 100), "#0.00")
        G = CType(lblGVal.Text, Single)
        SetColor()
    End Sub

    Private Sub trbB_ValueChanged(sender As Object, e As System.EventArgs) Handles trbB.ValueChanged
        lblBVal.Text = Format((trbB.Value / 100), "#0.00")
        B = CType(lblBVal.Text, Single)
        SetColor()
    End Sub

    Private Sub trbA_ValueChanged(sender As Object, e As System.EventArgs) Handles trbA.ValueChanged
        lblAVal.Text = trbA.Value
        A = CType(lblAVal.Text, Single)
        SetColor()
    End Sub

    Private Sub SetColor()
        Dim r1, g1, b1, a1 As Integer
        ' The scaled value is rounded on assignment, so 0.5 gives 127.5 and then 128.
        ' Color.FromArgb throws if any channel falls outside 0 to 255.
        r1 = 255 * R
        g1 = 255 * G
        b1 = 255 * B
        a1 = A

        lblColorVal.BackColor = Color.FromArgb(a1, r1, g1, b1)
    End Sub

    Private Sub btnApply_Click(sender As System.Object, e As System.EventArgs) Handles btnApply.Click
        ' Parses the displayed label text back into the fields.
        R = lblRVal.Text
        G = lblGVal.Text
        B = lblBVal.Text
    End Sub
End Class
