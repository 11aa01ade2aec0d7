''' <summary>
''' Builds a C208 requery command from an order number, amount and print-duplicate flag, sends it to
''' the terminal through ECRHelper.SendReceive, and turns the reply into an
''' ECR_RequeryTransaction_Response. DoRequest is the only public entry point: it builds, sends and
''' parses in that order, and logs the start, the command text, the raw reply and the parsed result
''' as JSON under the current document number and cashier. The parser chooses a layout from the
''' reply's first four characters, and R208, R200 and R201 each have their own fixed offsets. Any
''' other code, or a missing or empty reply, yields a response that carries only the raw data.
''' </summary>
Public Class C208RequeryTransactionECRRequest

    ''' <summary>
    ''' Terminal connection given to the constructor and used for every send in DoRequest.
    ''' </summary>
    Private _ecr As TouchFNB.PayECRx32.ECR
    ''' <summary>
    ''' Logger taken from SmartPaysysManager when this object is created, not on each request.
    ''' </summary>
    Private PaysysLogger As ICreditCardTerminalLogger = SmartPaysysManager.PaysysLogger
    Public Sub New(ByVal ECR As TouchFNB.PayECRx32.ECR)
        _ecr = ECR
    End Sub

    ''' <summary>
    ''' PrintDuplicate is appended to the command exactly as given, so the caller must supply it in
    ''' the form the terminal expects.
    ''' </summary>
    Public Function DoRequest(TransactionOrderNumber As String, amount As Decimal, PrintDuplicate As String) As ECR_RequeryTransaction_Response

        Dim DocumentNumber As String = PaySysLoggerInfoContainer.GetInstance.DocumentNo
        PaysysLogger.LogData(DocumentNumber, "Begin Requery ECR Transaction Request", LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)
        Dim sRequest As String = ConstructCommand(TransactionOrderNumber, amount, PrintDuplicate)
        PaysysLogger.LogData(DocumentNumber, "C208RequeryTransactionECRRequest:" + sRequest, LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)
        Dim ecrResponse As ECRResponseData = ECRHelper.SendReceive(_ecr, sRequest)
        PaysysLogger.LogData(DocumentNumber, Newtonsoft.Json.JsonConvert.SerializeObject(ecrResponse), LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)
        Dim ecrSaleTransaction_Response As ECR_RequeryTransaction_Response = ProcessRequeryECRResponse(ecrResponse)
        PaysysLogger.LogData(DocumentNumber, Newtonsoft.Json.JsonConvert.SerializeObject(ecrSaleTransaction_Response), LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)
        Return ecrSaleTransaction_Response
    End Function

    Private Function ProcessRequeryECRResponse(ecrResponse As ECRResponseData) As ECR_RequeryTransaction_Response
        ' The default response keeps the raw reply, so a caller can still inspect it when no
        ' layout below matches.
        Dim eResponse As New ECR_RequeryTransaction_Response
        eResponse.ECRResponseData = ecrResponse
        ' Substring(0, 4) needs at least four characters, so a non-empty reply shorter than that
        ' throws instead of falling through.
        If ecrResponse IsNot Nothing AndAlso ecrResponse.ReadData IsNot Nothing AndAlso ecrResponse.ReadData.Length > 0 Then
            Dim sRdData As String = ecrResponse.ReadData
            Dim sResponseCode As String = sRdData.Substring(0, 4)
            ' An R208 reply carries only a two-character status at positions 4–5, and ResponseMsg
            ' becomes "Requery".
            If sResponseCode = "R208" Then
                sResponseCode = "Requery"
                Dim sStatusCode As String = sRdData.Substring(4, 2)

                eResponse = New ECR_RequeryTransaction_Response With {.ECRResponseData = ecrResponse,
                                .ResponseMsg = sResponseCode,
                                .StatusCode = sStatusCode
                            }
            ElseIf sResponseCode = "R200" Then
                sResponseCode = "SALES"
                ' The fixed R200 fields run from 4 to 141, so the reply must be at least 142
                ' characters long or Substring throws.
                Dim sCardNo As String = sRdData.Substring(4, 19)
                Dim sExpiryDate As String = sRdData.Substring(23, 4)
                Dim sStatusCode As String = sRdData.Substring(27, 2)
                Dim sApprovalCode As String = sRdData.Substring(29, 6)
                Dim sRRN As String = sRdData.Substring(35, 12)
                Dim sTransactionTrace As String = sRdData.Substring(47, 6)
                Dim sBatchNumber As String = sRdData.Substring(53, 6)
                Dim sHostNo As String = sRdData.Substring(59, 2)
                Dim sTID As String = sRdData.Substring(61, 8)
                Dim sMID As String = sRdData.Substring(69, 15)
                Dim sAID As String = sRdData.Substring(84, 14)
                Dim sTC As String = sRdData.Substring(98, 16)
                Dim sCardholderName As String = sRdData.Substring(114, 26)
                Dim sCardType As String = sRdData.Substring(140, 2)

                Dim MerchantTrxID As String = String.Empty
                Dim AppTrxID As String = String.Empty
                ' The two 16-character IDs at 142 and 158 are optional; each is read only when the
                ' reply holds it.
                If 158 < sRdData.Length Then
                    MerchantTrxID = sRdData.Substring(142, 16)
                    ' For example, a 160-character reply yields the merchant ID because 158 < 160,
                    ' but AppTrxID stays empty because 174 > 160. A reply of 174 or more yields
                    ' both.
                    If 174 <= sRdData.Length Then AppTrxID = sRdData.Substring(158, 16)
                End If

                eResponse = New ECR_RequeryTransaction_Response With {
                    .ECRResponseData = ecrResponse,
                    .ResponseMsg = sResponseCode,
                    .AID = sAID,
                    .ApprovalCode = sApprovalCode,
                    .AppTrxID = AppTrxID,
                    .BatchNumber = sBatchNumber,
                    .CardholderName = sCardholderName,
                    .CardNo = sCardNo,
                    .CardType = sCardType,
                    .ExpiryDate = sExpiryDate,
                    .HostNo = sHostNo,
                    .MAHTrxID = MerchantTrxID,
                    .Mid = sMID,
                    .RRN = sRRN,
                    .StatusCode = sStatusCode,
                    .TC = sTC,
                    .TID = sTID,
                    .TransactionTrace = sTransactionTrace
                }
            ElseIf sResponseCode = "R201" Then
                sResponseCode = "VOID"
                ' The amount is kept as the raw 12-character text and is not converted. The fixed
                ' fields up to the host number need a reply of at least 50 characters.
                Dim sAmount As String = sRdData.Substring(4, 12)
                Dim sStatusCode As String = sRdData.Substring(16, 2)
                Dim sApprovalCode As String = sRdData.Substring(18, 6)
                Dim sRRN As String = sRdData.Substring(24, 12)
                Dim sTransactionTrace As String = sRdData.Substring(36, 6)
                Dim sBatchNumber As String = sRdData.Substring(42, 6)
                Dim sHostNo As String = sRdData.Substring(48, 2)
                Dim sPartnerTrxID As String = String.Empty
                Dim sAlipayTrxID As String = String.Empty
                Dim sCustomerID As String = String.Empty
                ' An optional 32 + 64 + 26 block starts at 50, read only when the reply holds all
                ' of it, ending at 172 characters.
                If 172 <= sRdData.Length Then
                    sPartnerTrxID = sRdData.Substring(50, 32)
                    sAlipayTrxID = sRdData.Substring(82, 64)
                    sCustomerID = sRdData.Substring(146, 26)
                End If

                eResponse = New ECR_RequeryTransaction_Response With {
                    .ECRResponseData = ecrResponse,
                    .ResponseMsg = sResponseCode,
                    .Amount = sAmount,
                    .StatusCode = sStatusCode,
                    .ApprovalCode = sApprovalCode,
                    .RRN = sRRN,
                    .TransactionTrace = sTransactionTrace,
                    .BatchNumber = sBatchNumber,
                    .HostNo = sHostNo,
                    .PartnerTrxID = sPartnerTrxID,
                    .AlipayTrxID = sAlipayTrxID,
                    .CustomerID = sCustomerID
                }
            End If

        End If
        Return eResponse
    End Function

    ''' <summary>
    ''' Command layout: "C208", then the order number right-padded with spaces to 24, then the
    ''' amount in cents left-padded with zeros to 12, then PrintDuplicate. PadRight does not shorten
    ''' an order number longer than 24 characters, so the later fields move right.
    ''' </summary>
    Private Function ConstructCommand(TransactionOrderNumber As String, amount As Decimal, PrintDuplicate As String) As String

        Dim strCommand As String = "C208"
        Dim sTransactionOrderNo As String = TransactionOrderNumber.PadRight(24, " ")
        strCommand = strCommand & sTransactionOrderNo
        ' Math.Truncate drops fractions of a cent rather than rounding. For example, 12.349
        ' becomes 1234.9 and then 1234, so the amount field reads "000000001234".
        Dim nAmount As Decimal = Math.Truncate(amount * 100)
        Dim sAmount As String = nAmount.ToString()
        Dim sPadAmount As String = sAmount.PadLeft(12, "0")
        strCommand = strCommand & sPadAmount
        strCommand = strCommand & PrintDuplicate

        Return strCommand

    End Function

End Class
