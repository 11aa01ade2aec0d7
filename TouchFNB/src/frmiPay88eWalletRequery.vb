' Lets an operator re-query an iPay88 e-wallet transaction by receipt number and amount. The
' two-argument constructor stores the POS reference and amount, Load copies them into the input
' boxes, and the requery button reads them back and passes them to iPay88RequeryHelper. The result
' is kept in a field that callers read through GetResEWalletRequeryResult, and the form closes
' itself only once that field holds a result.
Imports iPay88API

Public Class frmiPay88eWalletRequery
    Private ResEWalletRequeryResult As IeWalletRequeryResult
    Private _amount As Double = 0
    Private _posRef As String = String.Empty
    Public Function GetResEWalletRequeryResult() As IeWalletRequeryResult
        Return ResEWalletRequeryResult
    End Function

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(posRef As String, amount As Double)
        Me.New()
        _amount = amount
        _posRef = posRef
    End Sub
    Private Sub frmiPay88eWalletRequery_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The Double is implicitly converted to text using the current culture, and the same
        ' culture is used when TryParse reads it back.
        txtAmount.Text = _amount
        txt_ReceiptNo.Text = _posRef
        lbl_LastReceiptNo.Text = _posRef
    End Sub
    Public Function RequeryTransaction() As IeWalletRequeryResult
        Dim receiptNo As String = txt_ReceiptNo.Text
        Dim amount As Double = 0
        Dim isAmountParsed As Boolean = Double.TryParse(txtAmount.Text, amount)

        Dim resTransaction As IeWalletRequeryResult = Nothing
        ' If parsing fails, amount stays 0 and the requery still runs with 0; for example, "abc"
        ' sends 0 and only shows this notice first.
        If isAmountParsed = False Then MessageBox.Show("Amount unable to parse. Reset amount to 0.")
        Dim ipay88 As New iPay88RequeryHelper
        resTransaction = ipay88.RequeryTransaction_IsRequiredSave(receiptNo, amount)
        Return resTransaction
    End Function
    Private Sub btn_RequeryTransaction_Click(sender As Object, e As EventArgs) Handles btn_RequeryTransaction.Click
        SwitchProcessRequeryUI(True)
        Try
            ResEWalletRequeryResult = RequeryTransaction()

        Catch ex As iPay88RequeryHelper.RequeryTransactionException
            ' Only helper exceptions are handled here, so any other exception propagates after
            ' Finally re-enables the inputs.
            Select Case ex.RequeryErrorType
                Case iPay88RequeryHelper.RequeryTransactionException.ErrorTypeEnum.TransactionAlreadyExisted
                    MessageBox.Show("Transaction Payment already existed in the database.")

                Case iPay88RequeryHelper.RequeryTransactionException.ErrorTypeEnum.TransactionFailed
                    MessageBox.Show("Transaction Payment TransactionFailed." + ex.RequeryResult.ErrorDescription)

            End Select

        Finally
            SwitchProcessRequeryUI(False)
        End Try

        ' On a handled error the field stays Nothing, so the form stays open and the operator can
        ' correct the inputs and retry.
        If ResEWalletRequeryResult IsNot Nothing Then
            Me.Close()
        End If


    End Sub

    Private Sub SwitchProcessRequeryUI(flag As Boolean)
        btn_RequeryTransaction.Enabled = Not flag
        txt_ReceiptNo.Enabled = Not flag
        txtAmount.Enabled = Not flag

        lbl_ProcessingPayment.Visible = flag
        pb_paymentProcess.Visible = flag

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
