' Builds payment forms for ECR card sales and for voids. Before returning the form, it records the
' cashier and terminal in the shared logger-info instance, and for sales also the document number.
Imports TouchFNB.Paysys.App.PaySysDto


Public Module frmGHLPaySysECRPaymentFactory

#Region "frmGHLPaySysECRPayment - Sales Operation"
    Public Function Create_frmGHLPaySysECRPayment_SalesOperation(salesAmount As Decimal, DocumentNo As String) As frmGHLPaySysECRPayment
        ' Zero or negative amounts are rejected before any form or logger state is touched.
        If salesAmount <= 0 Then
            Throw New ArgumentException("Sales Amount is less than/equal 0. Paysys Terminal sales can not proceed.")
        End If

        ' Sales always target the card host.
        Dim _frmGHLPaySysECRPayment = New frmGHLPaySysECRPayment(salesAmount, PaySysOperationTypeEnum.SALES, PaySysHostTypeEnum.CARD)

        Dim paySysLoggerInfoContainerInstance = PaySysLoggerInfoContainer.GetInstance()
        paySysLoggerInfoContainerInstance.DocumentNo = DocumentNo
        paySysLoggerInfoContainerInstance.CashierName = frmLogin.sCashier
        paySysLoggerInfoContainerInstance.TerminalID = DefaultSetting.sTerminal

        Return _frmGHLPaySysECRPayment
    End Function

#End Region

#Region "frmGHLPaySysECRPayment - Void/Refund Operation"

    Public Function Create_frmGHLPaySysECRPayment_VoidOperation(refundAmount As Decimal,
                                                   VoidTransactionNumber As String, VoidHostNo As String) As frmGHLPaySysECRPayment

        ' No host type is passed here; the host number and transaction number to reverse are set
        ' on the form after it is constructed.
        Dim _frmGHLPaySysECRPayment = New frmGHLPaySysECRPayment(refundAmount, PaySysOperationTypeEnum.VOID)

        _frmGHLPaySysECRPayment.VoidHostNo = VoidHostNo
        _frmGHLPaySysECRPayment.VoidTransactionNumber = VoidTransactionNumber
        ' DocumentNo is not written, so the logger keeps whatever value an earlier sale set.
        Dim paySysLoggerInfoContainerInstance = PaySysLoggerInfoContainer.GetInstance()
        paySysLoggerInfoContainerInstance.CashierName = frmLogin.sCashier
        paySysLoggerInfoContainerInstance.TerminalID = DefaultSetting.sTerminal

        Return _frmGHLPaySysECRPayment
    End Function

#End Region

End Module
