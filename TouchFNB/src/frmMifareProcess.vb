''' <summary>
''' Progress window that WriteCardValue shows, updates and disposes; its handlers are empty.
''' </summary>
Public Class frmMifareProcess
    Private Sub btnOK_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub frmMifareProcess_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
