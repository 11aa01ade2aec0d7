''' <summary>
''' Lets a cashier manually approve a FASSPAY card payment: ShowFassPayManualApproval stores the
''' caller's frmFassPay and opens this form modally. Its request fields fill the amount label and
''' the settlement record. OK copies the card's last four digits and the approval code into
''' frmPayment, then records the payment through InsertPaymentSettle, and bIsManualApprovalSuccess
''' tells the caller whether that succeeded.
''' </summary>
Public Class frmFassPayManualApprove
    Dim frmFassPayInstance As New frmFassPay
    Public bIsManualApprovalSuccess As Boolean = False

    Public Sub ShowFassPayManualApproval(ByVal frmNewFassPay As frmFassPay)
        ' Must be assigned before ShowDialog, because the Load handler reads ReqTransactionAmount
        ' from this instance.
        frmFassPayInstance = frmNewFassPay
        Me.ShowDialog()
    End Sub

    Private Sub frmFassPayManualApprove_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblAmount.Text = frmFassPayInstance.ReqTransactionAmount
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancelling leaves bIsManualApprovalSuccess at its prior value.
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            frmPayment.txtCardNo2.Text = txtCardLast4Digit.Text
            frmPayment.txtApprovalCode2.Text = txtApprovalCode.Text
            ' The amount is stored as its absolute value, so -25.50 is recorded as 25.50.
            InsertPaymentSettle(frmFassPayInstance.ReqMerchantID, frmFassPayInstance.ReqInvoiceNumber, frmFassPayInstance.ReqPaymentCode, txtCardLast4Digit.Text, "FASSPAY", "MPOS", Math.Abs(frmFassPayInstance.ReqTransactionAmount), "MANUAL APPROVAL", txtApprovalCode.Text, frmFassPayInstance.ReqInvoiceNumber, "", frmFassPayInstance.ReqInvoiceNumber, "SUCCESS", frmFassPayInstance.NewFassPay.ResTerminalID, frmFassPayInstance.ReqInvoiceNumber, frmFassPayInstance.ReqCommandID, frmFassPayInstance.ReqMerchantID, txtApprovalCode.Text, "", "False", txtApprovalCode.Text, "Y", "", "")
            ' Set only if InsertPaymentSettle returns without throwing; any exception makes the
            ' flag False instead.
            bIsManualApprovalSuccess = True
        Catch ex As Exception
            bIsManualApprovalSuccess = False
        End Try


    End Sub
End Class
