''' <summary>
''' Closes with a No result only after the user confirms a warning that the unpaid e-wallet
''' transaction's data will be lost.
''' </summary>
Public Class frmIPay88PaymentConfirm


    Private Sub btn_No_Click(sender As Object, e As EventArgs) Handles btn_No.Click
        Dim confirm_result = ShowDialog_DataLostWarning("customer EWallet is not paid")
        If confirm_result = Windows.Forms.DialogResult.Yes Then
            Me.Close()
            Me.DialogResult = DialogResult.No
        End If
    End Sub


    ''' <summary>
    ''' Inserts actionContext into the {0} placeholder of the warning text and returns the user's
    ''' choice from the shared confirm dialog.
    ''' </summary>
    Private Function ShowDialog_DataLostWarning(actionContext As String) As DialogResult
        Dim message = "Are you sure {0}? Last payment transaction data will gone and will not longer able to retrieve the transaction."
        message = String.Format(message, actionContext)
        Return FuncLib.ShowConfirmDialog(message)
    End Function

End Class
