' Holds the fields parsed from a terminal sale reply as text, alongside the raw ECRResponseData.
' IsTransactionSuccess reads StatusCode, and GetLogMessage produces a JSON form with the card
' details removed for logging.
Imports Newtonsoft.Json

Public Class ECR_Sale_Response
	Implements ISmartPaysysECRResponse
	Public Property ECRResponseData As ECRResponseData Implements ISmartPaysysECRResponse.ECRResponseData
	Public Property CardNo As String
	Public Property ExpiryDate As String
	Public Property StatusCode As String
	Public Property ApprovalCode As String
	Public Property RRN As String
	Public Property TransactionTrace As String
	Public Property BatchNumber As String
	Public Property HostNo As String
	Public Property TID As String
	Public Property Mid As String
	Public Property AID As String
	Public Property TC As String
	Public Property CardholderName As String
	Public Property CardType As String
	Public Property MAHTrxID As String
	Public Property AppTrxID As String
	''' <summary>
	''' C200SaleTransactionECRRequest fills only CardNo through AppTrxID, and that parser leaves
	''' ResponseMsg and every property after it as Nothing.
	''' </summary>
	Public Property ResponseMsg As String
	Public Property CustomerID As String
	Public Property ProductBrand As String
	Public Property TotalRMB As String
	Public Property ExhangeRate As String
	Public Property Currency As String
	Public Property TotalAmount As String
	Public Property CashFeeType As String
	Public Property CashFee As String
	Public Property OrderNo As String
	Public Property MBBTransactionID As String
	Public Property EndTime As String
	Public Property UserAccount As String
	Public Property CardTypeDesc As String
	Public Property WalletType As String
	Public Property GTXReferenceID As String
	Public Property GTXTransactionID As String
	Public Property WalletTransactionID As String
	Public Property CustomerName As String
	Public Property AdditionalData As List(Of Tuple(Of String, Integer, String))

	''' <summary>
	''' True only when StatusCode is "00"; a Nothing StatusCode compares as empty text in Visual
	''' Basic and gives False.
	''' </summary>
	Public ReadOnly Property IsTransactionSuccess As Boolean
		Get
			Return Me.StatusCode = "00"
		End Get
	End Property

	Public Function GetLogMessage() As String

		' MemberwiseClone makes a shallow copy, so replacing the copy's properties leaves this
		' object's card data and raw reply untouched, and clearing ECRResponseData on the copy
		' keeps the unmasked ReadData out of the JSON.
		Dim maskedCopy = CType(Me.MemberwiseClone, ECR_Sale_Response)

		maskedCopy.CardNo = "REDACTED"
		maskedCopy.ExpiryDate = "REDACTED"
		maskedCopy.CardholderName = "REDACTED"
		maskedCopy.ECRResponseData = Nothing

		Return JsonConvert.SerializeObject(maskedCopy)
	End Function
End Class
