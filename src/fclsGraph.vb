''' <summary>
''' Hides the form when the close button is clicked, so the same instance can be shown again; the
''' load handler does nothing.
''' </summary>
Public Class fclsGraph

    Private Sub fclsGraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Hide()
    End Sub
End Class
