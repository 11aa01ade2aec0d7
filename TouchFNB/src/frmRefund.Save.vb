Partial Public Class frmRefund

    ''' <summary>
    ''' Puts the refund bill on the main sale screen and settles it: the picked lines come back
    ''' with negative quantities, the header takes the original bill's customer and figures, and a
    ''' bill paid through an e-wallet or PaySys terminal is refunded through that channel; any
    ''' other refund goes to the payment screen. The form closes once the payment step has run.
    ''' </summary>
    Private Sub SaveRecord()
        frmMain.UndoNewSales()
        frmMain.bRefund = True
        CheckSaveItem()

        If Not DoSerialNumberValidation() Then
            frmMain.UndoNewSales()
            Return
        End If

        frmMain.CalDetail()
        AddNew()

        Dim dtPaymentType As DataTable = FuncLib.OpenSql("Select PaymentType From AcCSMPayment Where DocumentNo = " & FuncLib.stQuotedStr(lblCSNo.Text))
        Dim sPaymentTypes As New List(Of String)
        For Each dr As DataRow In dtPaymentType.Rows
            sPaymentTypes.Add(dr("PaymentType").ToString.ToUpper)
        Next

        Dim bDone As Boolean
        If bIsExchange Then
            ' An exchange stays on the sale screen, where the replacement items are added and paid.
            bDone = True
        ElseIf sPaymentTypes.Contains(PAYSYS_PAYMENT_TYPE) Then
            bDone = DoPaySysPaymentRefund()
        ElseIf sPaymentTypes.Contains("RAZEREWALL") Then
            bDone = DoRazerPayRefund()
        ElseIf sPaymentTypes.Contains("SARAWAKPAY") Then
            bDone = DoSarawakPayRefund()
        ElseIf sPaymentTypes.Contains(iPay88API.PaymentType.GetPaymentTypeNames(iPay88API.PaymentType.PaymentTypesEnum.UNIFIED)) Then
            bDone = DoIPay88MerchantScanRefund(iPay88API.PaymentType.PaymentTypesEnum.UNIFIED)
        Else
            frmMain.btnPayment_Click(Nothing, Nothing)
            bDone = True
        End If

        If Not bDone Then
            frmMain.UndoNewSales()
            Return
        End If
        Me.Close()
    End Sub

End Class
