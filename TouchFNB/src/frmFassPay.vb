''' <summary>
''' FassPay mobile card terminal. The terminal itself is a device that is not driven here: a sale or
''' refund is done on the terminal and keyed in through manual approval (frmFassPayManualApprove),
''' which records the settlement and adds the payment line.
''' </summary>
Public Class frmFassPay
    Inherits System.Windows.Forms.Form

    ''' <summary>The terminal's answer.</summary>
    Public Class FassPayResponse
        Public Property ResTerminalID As String
    End Class

    Public Property ReqCommandID As String
    Public Property ReqTransactionAmount As Decimal
    Public Property ReqInvoiceNumber As String
    Public Property ReqTerminalID As String
    Public Property ReqPaymentCode As String
    Public Property ReqTransactionID As String
    Public Property ReqMerchantID As String = String.Empty
    Public Property NewFassPay As New FassPayResponse
    Public Property TransactionSuccess As Boolean

    Friend WithEvents lblAmount As New Label With {.Dock = DockStyle.Fill, .Font = New Font("Tahoma", 14, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleCenter}
    Friend WithEvents btnManualApprove As New Button With {.Text = "Manual Approval", .Width = 140, .Height = 40}
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .Width = 90, .Height = 40, .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "FassPay"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(360, 160)
        CancelButton = btnCancel
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 50}
        buttons.Controls.AddRange(New Control() {btnManualApprove, btnCancel})
        Controls.AddRange(New Control() {lblAmount, buttons})
    End Sub

    Private Sub frmFassPay_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        NewFassPay.ResTerminalID = ReqTerminalID
        lblAmount.Text = ReqCommandID & " " & FormatNumber(ReqTransactionAmount, 2)
    End Sub

    Private Sub btnManualApprove_Click(sender As Object, e As EventArgs) Handles btnManualApprove.Click
        Dim approve As New frmFassPayManualApprove
        approve.ShowFassPayManualApproval(Me)
        If Not approve.bIsManualApprovalSuccess Then Exit Sub
        TransactionSuccess = True
        frmPayment.btnAdd.PerformClick()
        Close()
    End Sub
End Class
