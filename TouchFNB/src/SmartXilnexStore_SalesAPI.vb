' Defines plain data types for a sales API: one carries every field of a single voucher record,
' the other holds a sales id and builds that sale's request path from it. Neither type has
' behaviour beyond property storage and path formatting.
Imports Newtonsoft.Json

Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_Voucher
    Public Property id As String
    Public Property redemptionOutlet As String
    Public Property clientId As String
    Public Property voucherNumber As String
    Public Property salesId As String
    Public Property paymentId As String
    Public Property paymentAmount As Integer
    Public Property promotionType As String
    Public Property issueBy As String
    Public Property voucherDate As String
    Public Property generationSalesId As String
    Public Property isRedeemed As Boolean
    Public Property groupName As String
    Public Property isActivation As Boolean
    Public Property voucherDescription As String
    Public Property outlet As String
    Public Property expiryDate As String
    Public Property openClientId As String
    Public Property performType As String
    Public Property performRemark As String
    Public Property performDate As String
    Public Property effectiveDate As String
    Public Property isApiVoucher As Boolean
    Public Property cardNumber As String
    Public Property voucherMasterId As Integer
    Public Property requireHideDate As Boolean
    Public Property externalSalesID As String
    Public Property externalTitle As String
    Public Property externalDescription As String
    Public Property externalRedeemOnlineOnly As Boolean
    Public Property externalRedeemUrl As String
    Public Property externalRedeemOutletID As String
    Public Property externalRedeemOutletName As String
    Public Property externalRedeemSalesAmount As Integer
    Public Property externalGenerateOutletID As String
    Public Property externalGenerateOutletName As String
    Public Property externalGenerateSalesAmount As Integer
    Public Property externalGenerateReferenceNo As String
    Public Property voucherValue As Integer
    ''' <summary>
    ''' Created with New, so a freshly constructed voucher already holds an empty redemption type
    ''' object rather than Nothing until a caller replaces it.
    ''' </summary>
    Public Property redemptionTypeDTO As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_RedemptionType
    Public Property isLock As Boolean
    Public Property lockExpiredOn As String
    Public Property lockByClientID As Integer
    Public Property lockByOutletID As String
    Public Property isTransferredVoucher As Boolean
End Class

''' <summary>
''' Set id first, then read APIEndPoint to get the path for that sale.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Params
    Public ReadOnly Property APIEndPoint As String
        Get
            ' Rebuilt on every read from the current id, which is inserted as-is; for example id
            ' "S100" gives "/logic/v2/sales/S100", and a Nothing id gives "/logic/v2/sales/".
            Return String.Format("/logic/v2/sales/{0}", Me.id)
        End Get
    End Property

    Public Property id As String
End Class
