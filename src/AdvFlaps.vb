''' <summary>
''' Copies two checkboxes into matching options on fclsMain whenever either box changes.
''' ClearAdvFlaps unchecks both boxes, and the change handlers then set the options to False.
''' </summary>
Public Class AdvFlaps

    Private Sub AdvFlaps_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub chbAdvancedTEF_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbAdvancedTEF.CheckedChanged
        If chbAdvancedTEF.Checked Then
            fclsMain.AerOptAdvancedTEF = True
        Else
            fclsMain.AerOptAdvancedTEF = False
        End If
    End Sub

    Private Sub chbLefIncludedinCL_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chbLefIncludedinCL.CheckedChanged
        If chbLefIncludedinCL.Checked Then
            fclsMain.AerOptLefIncludedinCL = True
        Else
            fclsMain.AerOptLefIncludedinCL = False
        End If
    End Sub

    Public Sub ClearAdvFlaps()
        ' The handler only runs when Checked actually changes, so a box that is already unchecked
        ' leaves its fclsMain option as it is.
        chbAdvancedTEF.Checked = False
        chbLefIncludedinCL.Checked = False

    End Sub

End Class
