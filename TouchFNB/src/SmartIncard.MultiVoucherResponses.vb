''' <summary>
''' Data holders for voucher API responses: both classes are only public auto-properties with no
''' methods, so their values come solely from whatever code sets them, unchecked.
''' </summary>
Public Class SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response
    Public Property Status As String
    Public Property trxStatus As String
    Public Property statusMsg As String
    Public Property invoiceNo As String
    Public Property approvalNo As String
    Public Property Command As String
    Public Property apiVersion As String
    Public Property DebugMsg As String
End Class

''' <summary>
''' Repeats the status fields of the class above and adds batch and voucher details.
''' </summary>
Public Class SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response
    Public Property xml1json0 As String
    Public Property Status As String
    Public Property trxStatus As String
    Public Property statusMsg As String
    Public Property title As String
    Public Property voucherBatchID As String
    Public Property quantity As String
    ''' <summary>
    ''' Starts as an empty list, not Nothing, so codes can be added or counted without a null check.
    ''' </summary>
    Public Property voucherCode As New List(Of String)
    Public Property batchBookingID As String
    Public Property batchExpiry As String
    Public Property voucherType As String
    Public Property voucherValue As String
    Public Property voucherUnit As String
    Public Property voucherSeq As String
    ''' <summary>
    ''' The only non-string value in either class; it stays 0 when never set.
    ''' </summary>
    Public Property voucherBalance As Integer
    Public Property codeType As String
    Public Property voucherNextBatchID As String
    Public Property Command As String
    Public Property apiVersion As String
End Class
