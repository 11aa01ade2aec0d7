''' <summary>
''' Closes the process form by disposing it when OK is clicked.
''' </summary>
Public Class frmProcess
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Dispose()
    End Sub

End Class
