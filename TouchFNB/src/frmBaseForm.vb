''' <summary>
''' Form whose close button, when clicked, closes this form instance.
''' </summary>
Public Class frmBaseForm

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
