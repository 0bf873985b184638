' Shows one radar record read-only at load time, taking the record at index fclsMain.SelRad from
' fclsMain.RadarDataTable and copying its fields into text boxes, so SelRad must already hold a
' valid index when the form opens.
Imports F4Utils.Resources

Public Class fclsRadar

    Private Sub fclsRadar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title is only the index, for example SelRad 5 gives "Radar Data 5".
        txtName.Text = "Radar Data " & fclsMain.SelRad
        txtFlags.Text = fclsMain.RadarDataTable(fclsMain.SelRad).flag
        txtSound.Text = fclsMain.RadarDataTable(fclsMain.SelRad).RWRsound
        txtSymbol.Text = fclsMain.RadarDataTable(fclsMain.SelRad).RWRsymbol
        txtSweep.Text = fclsMain.RadarDataTable(fclsMain.SelRad).SweepRate
        ' Lethality element 0 fills txtRWR and element 1 fills txtLowRWR.
        txtRWR.Text = fclsMain.RadarDataTable(fclsMain.SelRad).Lethality(0)
        txtLowRWR.Text = fclsMain.RadarDataTable(fclsMain.SelRad).Lethality(1)
        txtRange.Text = fclsMain.RadarDataTable(fclsMain.SelRad).NominalRange
        txtBeamWidth.Text = fclsMain.RadarDataTable(fclsMain.SelRad).BeamHalfAngle
        txtAzimuth.Text = fclsMain.RadarDataTable(fclsMain.SelRad).ScanHalfAngle
        ' Several boxes take fields whose names differ, such as txtLockTime showing CoastTime.
        txtLockTime.Text = fclsMain.RadarDataTable(fclsMain.SelRad).CoastTime
        txtLookDown.Text = fclsMain.RadarDataTable(fclsMain.SelRad).LookDownPenalty
        txtChaff.Text = fclsMain.RadarDataTable(fclsMain.SelRad).ChaffChance
        txtECMRange.Text = fclsMain.RadarDataTable(fclsMain.SelRad).JammingPenalty
        txtBeamDist.Text = fclsMain.RadarDataTable(fclsMain.SelRad).NotchPenalty
        txtDataIndex.Text = fclsMain.RadarDataTable(fclsMain.SelRad).RDRDataInd
        txtMinDoppler.Text = fclsMain.RadarDataTable(fclsMain.SelRad).NotchSpeed
    End Sub

    Private Sub btnFlags_Click(sender As Object, e As EventArgs) Handles btnFlags.Click
        MessageBox.Show("To do")
    End Sub
End Class
