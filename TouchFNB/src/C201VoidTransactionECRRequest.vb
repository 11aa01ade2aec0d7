' Builds a C201 void command for an earlier terminal transaction, sends it through
' ECRHelper.SendReceive and parses the R201 reply into an ECR_VoidTransaction_Response. DoRequest
' logs four entries in order: the start, the command, the raw reply and the parsed result as JSON.
' Each entry is tagged with the shared document number and the current cashier.
Imports Newtonsoft.Json

Public Class C201VoidTransactionECRRequest

	Private _ecr As PayECRx32.ECR

	Private PaysysLogger As ICreditCardTerminalLogger = SmartPaySysManager.PaysysLogger

	Public Sub New(ECR As PayECRx32.ECR)

		_ecr = ECR

	End Sub

	Public Function DoRequest(amount As Decimal, HostNo As String, transactionTrace As String) As ECR_VoidTransaction_Response

		Dim documentNo = PaySysLoggerInfoContainer.GetInstance().DocumentNo

		'Log Begin Void ECR Transaction
		PaysysLogger.LogData(documentNo, $"Begin Void ECR Transaction Request", LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)

		Dim command As String = ConstructCommand(amount, HostNo, transactionTrace)

		PaysysLogger.LogData(documentNo, $"C201VoidTransactionECRRequest:{command}", LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)

		Dim ecrResponse = ECRHelper.SendReceive(_ecr, command)

		PaysysLogger.LogData(documentNo, $"{JsonConvert.SerializeObject(ecrResponse)}", LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)

		Dim result = ProcessVoidECRResponse(ecrResponse)
		'Log Transaction Summary
		PaysysLogger.LogData(documentNo, $"{JsonConvert.SerializeObject(result)}", LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)

		Return result
	End Function

	''' <summary>
	''' Without a reply, or with one that does not start with R201, the result holds only the raw
	''' data and reports failure, because StatusCode is Nothing.
	''' </summary>
	Private Function ProcessVoidECRResponse(ecrResponse As ECRResponseData) As ECR_VoidTransaction_Response

		Dim res As New ECR_VoidTransaction_Response
		res.ECRResponseData = ecrResponse

		If ecrResponse IsNot Nothing AndAlso ecrResponse.ReadData IsNot Nothing AndAlso ecrResponse.ReadData.Length > 0 Then
			Dim readMessage = ecrResponse.ReadData
			Dim command = readMessage.Substring(0, 4)
			'Check for Reply
			If command = "R201" Then
				'success
				command = "VOID"

				' Amount stays as the 12-digit cent text from the reply, and these fixed fields
				' need at least 50 characters or Substring throws.
				Dim Amount = readMessage.Substring(4, 12)
				Dim StatusCode = readMessage.Substring(16, 2)
				Dim ApprovalCode = readMessage.Substring(18, 6)
				Dim RRN = readMessage.Substring(24, 12)
				Dim TransactionTrace = readMessage.Substring(36, 6)
				Dim BatchNumber = readMessage.Substring(42, 6)
				Dim HostNo = readMessage.Substring(48, 2)

				Dim PartnerTrxID = String.Empty
				Dim AlipayTrxID = String.Empty
				Dim CustomerID = String.Empty

				' The three wallet ID fields are read only when the reply holds all of them,
				' ending at 172 characters; otherwise they stay empty.
				If readMessage.Length >= 172 Then
					' The partner ID sits at offsets 50 to 81, the Alipay ID at 82 to 145 and the
					' customer ID at 146 to 171, which is why the length check uses 172.
					PartnerTrxID = readMessage.Substring(50, 32)
					AlipayTrxID = readMessage.Substring(82, 64)
					CustomerID = readMessage.Substring(146, 26)
				End If

				res = New ECR_VoidTransaction_Response With {
					.ECRResponseData = ecrResponse,
					.Amount = Amount,
					.StatusCode = StatusCode,
					.ApprovalCode = ApprovalCode,
					.RRN = RRN,
					.TransactionTrace = TransactionTrace,
					.BatchNumber = BatchNumber,
					.HostNo = HostNo,
					.PartnerTrxID = PartnerTrxID,
					.AlipayTrxID = AlipayTrxID,
					.CustomerID = CustomerID
				}
			End If
		End If

		Return res

	End Function

	''' <summary>
	''' The layout is C201, then HostNo, then a 12-digit truncated cent amount, then the trace
	''' appended unchanged; for example, amount 5 with HostNo "01" and trace "000123" gives
	''' "C20101000000000500000123".
	''' </summary>
	Private Function ConstructCommand(amount As Decimal, HostNo As String, transactionTrace As String) As String


		Dim command As String = "C201"

		command &= HostNo

		Dim amountCents = Decimal.Truncate(amount * 100)
		Dim amountCentsString = amountCents.ToString()

		'Transaction Amount  | Numeric(12)	|Right justified, with leading zeroes
		Dim PadStrAmount = amountCentsString.PadLeft(12, "0"c)
		command &= PadStrAmount

		Dim PadStrTransactionTrace = transactionTrace
		command &= PadStrTransactionTrace

		Return command
	End Function

End Class
