''' <summary>
''' Dialog of vehicle flag checkboxes; Cancel closes it through its DialogResult.
''' </summary>
Public Class fclsVehicleFlags

    Private Sub fclsVehicleFlags_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click

    End Sub
End Class
