''' <summary>
''' Builds one C203 refund command, sends it through the given ECR and parses the reply.
''' </summary>
Public Class C203RefundTransactionECRRequest

    Private _ecr As TouchFNB.PayECRx32.ECR
    Private PaysysLogger As ICreditCardTerminalLogger = SmartPaysysManager.PaysysLogger
    Public Sub New(ByVal ECR As TouchFNB.PayECRx32.ECR)
        _ecr = ECR
    End Sub

    Public Function DoRequest(amount As Decimal, HostNo As String, TransactionID As String) As ECR_RefundTransaction_Response
        Dim sRequest As String = ConstructCommand(amount, HostNo, TransactionID)
        ' Read once so that every log line of this exchange carries the same document number.
        Dim DocumentNumber As String = PaySysLoggerInfoContainer.GetInstance.DocumentNo
        PaysysLogger.LogData(DocumentNumber, "Begin Refund ECR Transaction Request", LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)
        PaysysLogger.LogData(DocumentNumber, "C203RefundTransactionECRRequest:" + sRequest, LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)
        Dim ecrResponse As ECRResponseData = ECRHelper.SendReceive(_ecr, sRequest)
        PaysysLogger.LogData(DocumentNumber, Newtonsoft.Json.JsonConvert.SerializeObject(ecrResponse), LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)
        Dim ecrRefundTransaction_Response As ECR_RefundTransaction_Response = ProcessRefundECRResponse(ecrResponse)
        PaysysLogger.LogData(DocumentNumber, Newtonsoft.Json.JsonConvert.SerializeObject(ecrRefundTransaction_Response), LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)
        Return ecrRefundTransaction_Response
    End Function

    Private Function ProcessRefundECRResponse(ecrResponse As ECRResponseData) As ECR_RefundTransaction_Response
        Dim RefundFactory = ECR_Refund_Response_Factory.GetInstance()
        Return RefundFactory.CreateRefundResponseByECRResponseData(ecrResponse)
    End Function

    ''' <summary>
    ''' Data	                Length	No of byte	        Comment
    ''' Command ID	            Fixed	    4	            ‘C203’ 
    ''' Host No	                Fixed	    2	            ‘CC’  credit card 
    '''                                                     ‘GH’  GHL
    '''                                                     ‘DB’  Debit
    '''                                                     ‘QR’  Alipay
    '''                                                     ‘XB’  Hong Leong Pay
    ''' Transaction Amount	    Fixed	    12	            For required amount, this field shall be 12 bytes 
    ''' Cashback amount	        Fixed	    12	            Put 12 x ‘0’
    ''' Transaction Identifier	Fixed	    24	            This field is for integrated POS. It is use for tracking the transaction outside acquiring system. Pad blank space if unused
    ''' Total data field=54
    ''' </summary>
    ''' <param name="amount"></param>
    ''' <param name="HostNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConstructCommand(amount As Decimal, HostNo As String, TransactionID As String) As String
        ' Layout is 4 + 2 + 12 + 12 + 24 = 54 characters. HostNo is appended unchanged, so it must
        ' be exactly 2 characters to keep the later offsets.
        Dim strCommand As String = "C203"
        strCommand = strCommand & HostNo
        ' The amount is in cents and is truncated, not rounded: 12.345 becomes 1234, sent as
        ' "000000001234". PadLeft never shortens, so more than 12 digits lengthens the command.
        Dim nAmount As Decimal = Math.Truncate(amount * 100)
        Dim sAmount As String = nAmount.ToString()
        Dim sPadAmount As String = sAmount.PadLeft(12, "0")
        strCommand = strCommand & sPadAmount

        Dim sCashbackAmount As String = "".PadLeft(12, "0")
        strCommand = strCommand & sCashbackAmount

        ' Padded to 24 characters with spaces. A longer ID is not cut.
        Dim sTransactionID As String = TransactionID.PadRight(24, " ")
        strCommand = strCommand & sTransactionID
        Return strCommand
    End Function

End Class
