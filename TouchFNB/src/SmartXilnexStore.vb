''' <summary>
''' Plain property containers with no logic of their own: one set of price figures, the options and
''' fixed endpoint path for creating a sales invoice, and a voucher record with its nested
''' redemption type, voucher list and client-type mapping. Nothing here checks or computes values,
''' so each field holds whatever a caller assigns, starting at zero, False or Nothing.
''' </summary>
Public Class Priceschemes
    Public Property manufacturerPrice As Double
    Public Property salePrice As Double
    Public Property employeePrice As Double
    Public Property wholesalePrice As Double
    Public Property customPrice As Double
    Public Property webPrice As Double
    Public Property webDealerPrice As Double
    Public Property cost As Double
End Class

Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_Params
    ''' <summary>
    ''' Read-only with no backing field, so every instance reports the same relative path and
    ''' callers cannot change it per request.
    ''' </summary>
    Public ReadOnly Property APIEndPoint As String
        Get
            Return "/logic/v2/sales/salesinvoice/"
        End Get
    End Property
    ''' <summary>
    ''' With both defaults left alone, rounding stays on and promotions are applied.
    ''' </summary>
    Public Property disableRounding As Boolean = False
    Public Property enablePromo As Boolean = True
End Class

Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList
    Public Property voucherMasterId As String
    Public Property ruleTitle As String
    Public Property ruleDescription As String
    Public Property rewardRuleId As Integer
    Public Property rewardCode As String
    Public Property campaignTarget As Integer
    Public Property ternAndCondition As String
    Public Property isActivate As Boolean
    Public Property childLifeTimeDay As Integer
    ''' <summary>
    ''' All date fields here are kept as raw strings, with no parsing or format check.
    ''' </summary>
    Public Property childLastDate As String
    Public Property createDate As String
    Public Property expiryDate As String
    Public Property activateDate As String
    Public Property childActiveDate As String
    Public Property advancedChildExpiryDate As String
    Public Property maxRedemptionPerClient As Integer
    Public Property maxRedemptionPerCampaign As Integer
    Public Property currentRedemptionCount As Integer
    Public Property thumbnailUrl As String
    Public Property thumbnailHqUrl As String
    Public Property photoUrl As String
    Public Property photoHqUrl As String
    Public Property promoRuleId As Integer
    Public Property voucherMasterType As Integer
    Public Property voucherPrefix As String
    Public Property redemptionTypeId As Integer
    Public Property redeemCode As String
    Public Property renewFrequentlyPerClient As Integer
    Public Property displayPriority As Integer
    Public Property redeemQuantity As Integer
    ''' <summary>
    ''' Created with New, so a fresh record never has Nothing here or in the voucher list below, and
    ''' items can be added straight away.
    ''' </summary>
    Public Property redemptionType As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_RedemptionType
    Public Property voucher As New List(Of SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_Voucher)
    ''' <summary>
    ''' Unlike the two members above, this has no New and starts as Nothing, so it must be assigned
    ''' or checked before its members are used.
    ''' </summary>
    Public Property clientTypeMappings As SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_ClientTypeMapping
End Class

Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_ClientTypeMapping
    Public Property id As String
    Public Property clientType As String
    Public Property deleted As Boolean
End Class
