''' <summary>
''' Form whose Load handler is empty, so loading runs no code.
''' </summary>
Public Class frmRequirements

    Private Sub frmRequirements_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
