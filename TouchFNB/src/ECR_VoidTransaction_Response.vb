''' <summary>
''' Carries the fields of a parsed void reply as text, along with the raw reply data.
''' IsTransactionSuccess is True only when StatusCode is exactly "00", so an object with no parsed
''' reply reports failure.
''' </summary>
Public Class ECR_VoidTransaction_Response
	Implements ISmartPaysysECRResponse
	Public Property ECRResponseData As ECRResponseData Implements ISmartPaysysECRResponse.ECRResponseData
	Public Property Amount As String
	Public Property StatusCode As String
	Public Property ApprovalCode As String
	Public Property RRN As String
	Public Property TransactionTrace As String
	Public Property BatchNumber As String
	Public Property HostNo As String

	Public Property PartnerTrxID As String
	Public Property AlipayTrxID As String
	Public Property CustomerID As String

	Public ReadOnly Property IsTransactionSuccess As Boolean
		Get
			Return Me.StatusCode = "00"
		End Get
	End Property

End Class
