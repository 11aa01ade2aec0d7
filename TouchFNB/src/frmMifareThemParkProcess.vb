''' <summary>
''' Form class whose Load handler and btnOK_Click method have empty bodies.
''' </summary>
Public Class frmMifareThemParkProcess

    Private Sub btnOK_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub frmMifareThemParkProcess_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
