''' <summary>
''' Data shapes for voucher redemption: a wrapper holding a list of voucher records, and a class
''' giving the redemption endpoint's relative path.
''' </summary>
Public Class SmartXilnexStore_VoucherAPI_Redeem
    ''' <summary>
    ''' The list is created empty rather than Nothing, so vouchers can be added without first
    ''' creating it.
    ''' </summary>
    Public Property vouchers As New List(Of SmartXilnexStore_VoucherAPI_Redeem_Data)
End Class

Public Class SmartXilnexStore_VoucherAPI_Redeem_Data
    Public Property id As String
    Public Property clientId As String
    Public Property salesId As String
    Public Property externalSalesID As String
    Public Property redemptionOutlet As String
    ''' <summary>
    ''' Redemption status is held as text, not as a Boolean.
    ''' </summary>
    Public Property isRedeemed As String
    Public Property voucherNumber As String
End Class

Public Class SmartXilnexStore_VoucherAPI_Redeem_Params
    Public ReadOnly Property APIEndPoint As String
        Get
            Return "/logic/v2/redemptionvoucher/voucher/redeem/"
        End Get
    End Property
End Class
