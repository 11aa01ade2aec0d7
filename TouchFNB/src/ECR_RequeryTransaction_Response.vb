''' <summary>The terminal's answer to a C208 requery: a requery status, or the sale (R200) or void (R201) it found.</summary>
Public Class ECR_RequeryTransaction_Response
    Implements ISmartPaysysECRResponse

    ''' <summary>
    ''' Implements ISmartPaysysECRResponse.ECRResponseData, so code holding this object through that
    ''' interface reaches the raw reply but none of the string properties below.
    ''' </summary>
    Public Property ECRResponseData As ECRResponseData Implements ISmartPaysysECRResponse.ECRResponseData
    ''' <summary>
    ''' Each property below is a plain auto-property that this class never parses or checks, so it
    ''' stays Nothing until a caller sets it.
    ''' </summary>
    Public Property ResponseMsg As String
    Public Property StatusCode As String
    ''' <summary>
    ''' Amount is kept as text, so no numeric format or range is enforced here.
    ''' </summary>
    Public Property Amount As String
    Public Property CardNo As String
    Public Property ExpiryDate As String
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
    Public Property PartnerTrxID As String
    Public Property AlipayTrxID As String
    Public Property CustomerID As String
End Class
