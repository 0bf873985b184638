''' <summary>
''' Dialog of vehicle flag checkboxes; Cancel closes it through its DialogResult.
''' </summary>
Public Class fclsVehicleFlags

    ''' <summary>The vehicle's Flags value: bit n shows on the check box whose TabIndex is n.</summary>
    Public Flags As UInteger

    Private Sub fclsVehicleFlags_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For Each chb As CheckBox In Controls.OfType(Of CheckBox)()
            chb.Checked = ((Flags >> chb.TabIndex) And 1UI) = 1UI
        Next
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
