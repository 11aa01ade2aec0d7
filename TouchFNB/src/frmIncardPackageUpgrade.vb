''' <summary>
''' Confirms or cancels an in-card package upgrade: OK just closes the form, while cancel, after a
''' Yes answer, undoes the main form's new sale before closing.
''' </summary>
Public Class frmIncardPackageUpgrade

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        If ShowConfirmDialog("Are You Sure to Cancel Package Upgrade?") = Windows.Forms.DialogResult.Yes Then
            ' Any answer other than Yes leaves the sale and the form as they are.
            frmMain.UndoNewSales()
            Me.Dispose()

        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles txtNewBalance.TextChanged

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Unlike cancel, nothing is undone here.
        Me.Dispose()
    End Sub
End Class
