Imports iPay88API

''' <summary>
''' Merchant-scan e-wallet payment: the cashier scans the customer's code and the payment service
''' charges it. The caller sets the Req values, shows the dialog and reads TransactionSuccess and the
''' Res values. frmBoostPay and frmUnifiedAllPayment take the same steps with another service.
''' </summary>
Public Class frmiPay88Pay
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The caller must set these before showing the dialog. The Shown handler formats
    ''' ReqTransactionAmount, and both the payment and the requery read all four values.
    ''' </summary>
    Public Property ReqCommandID As String
    Public Property ReqTransactionAmount As Double
    Public Property ReqInvoiceNumber As String
    Public Property ReqTerminalID As String

    ''' <summary>
    ''' These are filled only when a payment or a requery comes back paid. Otherwise they keep
    ''' whatever values they already had.
    ''' </summary>
    Public Property ResTerminalID As String
    Public Property ResCardPan As String
    Public Property ResCardHolderName As String
    Public Property ResCardType As String
    Public Property ResApprovalCode As String
    Public Property ResMerchantID As String
    Public Property ResBatchNumber As String
    Public Property ResStatusCode As String
    Public Property ResTraceNo As String
    ''' <summary>
    ''' Only KeepResult sets this, and only for an iPay88 result. A paid requery leaves it
    ''' unchanged.
    ''' </summary>
    Public Property ResiPay88ReturnPaymentType As PaymentType.PaymentTypesEnum
    ''' <summary>
    ''' Set to True only just before the dialog closes with DialogResult.OK. Cancel leaves it False.
    ''' </summary>
    Public Property TransactionSuccess As Boolean

    Private ReadOnly _paymentType As PaymentType.PaymentTypesEnum
    ''' <summary>
    ''' Remembers the invoice number and amount of the latest charge attempt, so Requery can ask
    ''' about that attempt. It is Nothing until the first attempt and again after DoPaymentReset.
    ''' </summary>
    Private _lastTransaction As MementoEwalletTransaction

    Friend WithEvents lblAmount As New Label With {.Dock = DockStyle.Top, .Height = 40, .Font = New Font("Tahoma", 14, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleCenter}
    Friend WithEvents txtCustomerCode As New TextBox With {.Dock = DockStyle.Top, .Font = New Font("Tahoma", 14)}
    Friend WithEvents lblStatus As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
    Friend WithEvents btnPay As New Button With {.Text = "Pay", .Width = 90, .Height = 40}
    Friend WithEvents btnReset As New Button With {.Text = "Reset", .Width = 90, .Height = 40}
    Friend WithEvents btnRequery As New Button With {.Text = "Requery", .Width = 90, .Height = 40}
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .Width = 90, .Height = 40, .DialogResult = DialogResult.Cancel}

    Public Sub New(paymentType As PaymentType.PaymentTypesEnum)
        _paymentType = paymentType
        Text = "E-Wallet Payment"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(400, 220)
        CancelButton = btnCancel
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 50}
        buttons.Controls.AddRange(New Control() {btnPay, btnReset, btnRequery, btnCancel})
        ' Docking is laid out from the last control in the collection to the first. So the button
        ' bar takes the bottom first, then lblAmount and then txtCustomerCode stack at the top,
        ' and lblStatus fills the space left.
        Controls.AddRange(New Control() {lblStatus, txtCustomerCode, lblAmount, buttons})
    End Sub

    ''' <summary>
    ''' Subclasses that override CreatePaymentService can use this constructor; it passes UNIFIED as
    ''' the payment type.
    ''' </summary>
    Protected Sub New()
        Me.New(PaymentType.PaymentTypesEnum.UNIFIED)
    End Sub

    ''' <summary>The service that charges the scanned code.</summary>
    Protected Overridable Function CreatePaymentService() As IEwalletPaymentService
        ' Each call builds a new setting object and manager, so sandbox mode is read from the
        ' current settings on every charge.
        Dim setting As New iPay88SQLClientSetting()
        Return PaymentServiceFactory.GetFactoryInstance.MakeIpay88PaymentService(setting, New iPay88Manager(setting.SettingValue.sandboxMode), Nothing)
    End Function

    ''' <summary>Keeps what the service answered for a paid transaction.</summary>
    Protected Overridable Sub KeepResult(result As IeWalletResult, paymentCode As String)
        ' Any other result type leaves ResiPay88ReturnPaymentType unchanged.
        Dim iPay88Result As iPay88EwalletResult = TryCast(result, iPay88EwalletResult)
        If iPay88Result IsNot Nothing Then ResiPay88ReturnPaymentType = iPay88Result.PaymentResultType
    End Sub

    Private Sub frmiPay88Pay_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' For example, 12.5 shows as "Amount: 12.50".
        lblAmount.Text = "Amount: " & FormatNumber(ReqTransactionAmount, 2)
        txtCustomerCode.Focus()
    End Sub

    Private Sub btnPay_Click(sender As Object, e As EventArgs) Handles btnPay.Click
        Dim command As IPaymentCommand = New EWalletDoPaymentCommand(Me)
        command.execute()
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Dim command As IPaymentCommand = New PaymentResetCommand(Me)
        command.execute()
    End Sub

    Private Sub txtCustomerCode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCustomerCode.KeyDown
        ' Enter charges the code straight away, not through the command object the Pay button
        ' uses.
        If e.KeyCode = Keys.Enter Then btn_PaymentAsync_Click()
    End Sub

    ''' <summary>Charges the scanned code; a paid transaction closes the dialog, any other answer is shown.</summary>
    Public Sub btn_PaymentAsync_Click()
        ' Whitespace-only input trims to "" and is rejected without calling the service.
        Dim paymentCode As String = txtCustomerCode.Text.Trim
        If paymentCode = "" Then
            lblStatus.Text = "Please scan the customer's payment code."
            Exit Sub
        End If
        Dim result As IeWalletResult
        Cursor = Cursors.WaitCursor
        Try
            ' The attempt is recorded before the call. So even if DoPayment throws, Requery can
            ' still ask about this invoice and amount.
            _lastTransaction = New MementoEwalletTransaction(ReqInvoiceNumber, ReqTransactionAmount)
            result = CreatePaymentService().DoPayment(paymentCode, ReqTransactionAmount, ReqInvoiceNumber, ReqTerminalID, ReqCommandID)
        Catch ex As Exception
            ' On an exception the message is shown and the dialog stays open. _lastTransaction is
            ' kept for a requery.
            lblStatus.Text = ex.Message
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
        ' This assumes DoPayment returned a result object rather than Nothing.
        If Not result.TransactionStatus Then
            lblStatus.Text = "Payment not successful. " & result.ErrorMessage & " " & result.ErrorDescription
            Exit Sub
        End If
        ' The transaction id fills both the approval code and the batch number. The status code is
        ' always "00" on success.
        ResApprovalCode = result.TransactionId
        ResBatchNumber = result.TransactionId
        ResMerchantID = result.MerchantId
        ResTerminalID = result.TerminalId
        ResTraceNo = result.PosReferenceNumber
        ResStatusCode = "00"
        ResCardType = result.PaymentType
        ' A card number already set before this point is kept; only an empty one is replaced by
        ' the payment type.
        If String.IsNullOrEmpty(ResCardPan) Then ResCardPan = result.PaymentType
        ' KeepResult runs before TransactionSuccess is set, so an override sees the Res values
        ' already filled.
        KeepResult(result, paymentCode)
        TransactionSuccess = True
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Public Sub DoPaymentReset()
        ' After a reset, Requery falls back to the Req values until the next charge attempt.
        _lastTransaction = Nothing
        txtCustomerCode.Clear()
        lblStatus.Text = ""
        txtCustomerCode.Focus()
    End Sub

    ''' <summary>Asks the gateway about the last payment when its answer was lost.</summary>
    Private Sub btnRequery_Click(sender As Object, e As EventArgs) Handles btnRequery.Click
        ' With no attempt since opening or since the last reset, the requery uses ReqInvoiceNumber
        ' and ReqTransactionAmount.
        Dim last As MementoEwalletTransaction = If(_lastTransaction, New MementoEwalletTransaction(ReqInvoiceNumber, ReqTransactionAmount))
        Using f As New frmiPay88eWalletRequery(last.PosRefNo, last.Amount)
            f.ShowDialog(Me)
            Dim requery As IeWalletRequeryResult = f.GetResEWalletRequeryResult()
            ' If the requery dialog closes without a paid result, this dialog stays open and
            ' TransactionSuccess is unchanged.
            If requery Is Nothing OrElse Not requery.TransactionStatus Then Exit Sub
            ResApprovalCode = requery.TransactionId
            ResBatchNumber = requery.TransactionId
            ResTerminalID = requery.TerminalId
            ResTraceNo = requery.PosReferenceNumber
            ResStatusCode = "00"
            ResCardType = requery.PaymentType
            ' The merchant id comes from the settings, because the requery result does not carry
            ' one.
            ResMerchantID = New iPay88SQLClientSetting().SettingValue.MerchantId
            TransactionSuccess = True
            DialogResult = DialogResult.OK
            Close()
        End Using
    End Sub
End Class
