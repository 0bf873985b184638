''' <summary>
''' Shows the IRSTDataTable entry that fclsMain.SelIR selects: the label reads "ICD " plus the
''' selection, each text box shows one field, and the gimbal limit appears twice, raw and multiplied
''' by P.RTD. The fields are filled only on load, so later changes to SelIR do not appear.
''' </summary>
Public Class fclsIRData
    Private P As New clsPhyconst

    Private Sub fclsIRData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillAll()
    End Sub

    Private Sub FillAll()
        lblName.Text = "ICD " & fclsMain.SelIR
        txtRange.Text = fclsMain.IRSTDataTable(fclsMain.SelIR).NominalRange
        txtFOV.Text = fclsMain.IRSTDataTable(fclsMain.SelIR).FOVHalfAngle
        txtGimbal.Text = fclsMain.IRSTDataTable(fclsMain.SelIR).GimbalLimitHalfAngle
        txtGimbalDeg.Text = P.RTD * fclsMain.IRSTDataTable(fclsMain.SelIR).GimbalLimitHalfAngle
        txtGChance.Text = fclsMain.IRSTDataTable(fclsMain.SelIR).GroundFactor
        txtFlareChance.Text = fclsMain.IRSTDataTable(fclsMain.SelIR).FlareChance
    End Sub


End Class
