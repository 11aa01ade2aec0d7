' Builds a C200 sale command for a card terminal, sends it through ECRHelper.SendReceive and
' parses the fixed-width R200 reply into an ECR_Sale_Response. DoRequest runs the steps in order:
' build the command, log it, send it, and log the raw reply with card number, expiry and
' cardholder name masked. It then parses the reply and logs the parsed result through its redacted
' GetLogMessage. Masking and parsing use the same character offsets, so a change to the reply
' layout must be made in both.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class C200SaleTransactionECRRequest

	Private _ecr As PayECRx32.ECR

	Private PaysysLogger As ICreditCardTerminalLogger = SmartPaySysManager.PaysysLogger

	Public Sub New(ECR As PayECRx32.ECR)

		_ecr = ECR

	End Sub

	''' <summary>
	''' Every log entry is tagged with the document number from the shared PaySysLoggerInfoContainer
	''' instance and the logged-in cashier, and the raw reply is only logged after masking.
	''' </summary>
	Public Function DoRequest(amount As Decimal, HostNo As String) As ECR_Sale_Response

		Dim command As String = ConstructCommand(amount, HostNo)

		Dim documentNo = PaySysLoggerInfoContainer.GetInstance().DocumentNo

		PaysysLogger.LogData(documentNo, $"Begin Sales ECR Transaction Request", LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)

		PaysysLogger.LogData(documentNo, $"C200SaleTransactionECRRequest:{command}", LogTerminalMessageModeEnum.SEND, frmLogin.sCashier)

		Dim ecrResponse = ECRHelper.SendReceive(_ecr, command)

		PaysysLogger.LogData(documentNo, $"{GetResponseLogMessage(ecrResponse)}", LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)

		Dim res As ECR_Sale_Response = ProcessSalesECRResponse(ecrResponse)

		PaysysLogger.LogData(documentNo, $"{res.GetLogMessage()}", LogTerminalMessageModeEnum.RECEIVE, frmLogin.sCashier)

		Return res

	End Function

	Private Shared Function GetResponseLogMessage(ecrResponse As ECRResponseData) As String
		' A missing reply or an empty ReadData has nothing to mask, so it is serialized as it is.
		If ecrResponse Is Nothing OrElse String.IsNullOrEmpty(ecrResponse.ReadData) Then
			Return JsonConvert.SerializeObject(ecrResponse)
		End If

		' Masking works on a JSON copy, so the ECRResponseData later handed to the parser keeps
		' the unmasked text.
		Dim json = JObject.FromObject(ecrResponse)
		json("ReadData") = New JValue(MaskCardData(ecrResponse.ReadData))
		Return JsonConvert.SerializeObject(json)
	End Function

	Private Shared Function MaskCardData(readData As String) As String
		If readData Is Nothing OrElse Not readData.StartsWith("R200") Then
			Return readData
		End If

		' Offsets 4 to 26 hold the 19-character card number and the 4-character expiry, and
		' offsets 114 to 139 hold the 26-character cardholder name; Math.Min keeps a short reply
		' from being indexed past its end.
		Dim chars = readData.ToCharArray()
		'Card number and expiry date
		For i = 4 To Math.Min(27, chars.Length) - 1
			chars(i) = "*"c
		Next
		'Cardholder name
		For i = 114 To Math.Min(140, chars.Length) - 1
			chars(i) = "*"c
		Next

		Return New String(chars)
	End Function

	Private Function ProcessSalesECRResponse(ecrResponse As ECRResponseData) As ECR_Sale_Response

		' When the reply is missing, empty or not R200, the result carries only the raw data, so
		' StatusCode stays Nothing and IsTransactionSuccess is False.
		Dim res As New ECR_Sale_Response
		res.ECRResponseData = ecrResponse

		If ecrResponse IsNot Nothing AndAlso ecrResponse.ReadData IsNot Nothing AndAlso ecrResponse.ReadData.Length > 0 Then
			Dim readMessage = ecrResponse.ReadData
			Dim command = readMessage.Substring(0, 4)
			'Check for Reply
			If command = "R200" Then
				'success
				command = "SALE"

				' These fixed offsets need an R200 reply of at least 142 characters; a shorter one
				' makes Substring throw ArgumentOutOfRangeException.
				Dim CardNo = readMessage.Substring(4, 19)
				Dim ExpiryDate = readMessage.Substring(23, 4)
				Dim StatusCode = readMessage.Substring(27, 2)
				Dim ApprovalCode = readMessage.Substring(29, 6)
				Dim RRN = readMessage.Substring(35, 12)
				Dim TransactionTrace = readMessage.Substring(47, 6)
				Dim BatchNumber = readMessage.Substring(53, 6)
				Dim HostNo = readMessage.Substring(59, 2)
				Dim TID = readMessage.Substring(61, 8)
				Dim Mid = readMessage.Substring(69, 15)
				Dim AID = readMessage.Substring(84, 14)
				Dim TC = readMessage.Substring(98, 16)
				Dim CardholderName = readMessage.Substring(114, 26)
				Dim CardType = readMessage.Substring(140, 2)

				' With this version, additional Server transaction with Request reply two reply fields are returned at the end of the response.
				Dim MAHTrxID = String.Empty
				Dim AppTrxID = String.Empty

				' Each 16-character transaction ID is read only when the reply is long enough to hold it;
				' otherwise it is left empty.
				If readMessage.Length > 158 Then
					MAHTrxID = readMessage.Substring(142, 16)
					If readMessage.Length >= 174 Then
						AppTrxID = readMessage.Substring(158, 16)
					End If
				End If

				res = New ECR_Sale_Response With {
					.ECRResponseData = ecrResponse,
					.AID = AID,
					.ApprovalCode = ApprovalCode,
					.AppTrxID = AppTrxID,
					.BatchNumber = BatchNumber,
					.CardholderName = CardholderName,
					.CardNo = CardNo,
					.CardType = CardType,
					.ExpiryDate = ExpiryDate,
					.HostNo = HostNo,
					.MAHTrxID = MAHTrxID,
					.Mid = Mid,
					.RRN = RRN,
					.StatusCode = StatusCode,
					.TC = TC,
					.TID = TID,
					.TransactionTrace = TransactionTrace
				}
			End If
		End If

		Return res

	End Function

	Private Function ConstructCommand(amount As Decimal, HostNo As String) As String
		Dim command As String = "C200"
		command &= HostNo

		' Fractions of a cent are dropped, not rounded: an amount of 12.345 with HostNo "01" gives
		' 1234.5, which is truncated to 1234 and padded to "000000001234", so the command is
		' "C20101000000001234" followed by 24 spaces.
		Dim amountCents = Decimal.Truncate(amount * 100)
		Dim amountCentsString = amountCents.ToString()

		'Transaction Amount  | Numeric(12)	|Right justified, with leading zeroes
		Dim PadStrAmount = amountCentsString.PadLeft(12, "0"c)
		command &= PadStrAmount

		Dim PadStringC200 = String.Empty.PadRight(24, " "c)
		command &= PadStringC200

		Return command
	End Function
End Class
