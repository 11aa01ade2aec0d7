''' <summary>
''' Plain data holder with auto-implemented properties and no logic, describing one redemption type:
''' its identifiers, cash value and points to deduct, usage limits, code format settings, start and
''' end dates kept as unparsed strings, and third-party provider settings, with its vouchers in
''' listVoucher, which starts as an empty list rather than Nothing so items can be added straight
''' after construction.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_RedemptionType

    Property id As String
    Property redemptionTypeId As String
    Property redemptionName As String
    Property cashValue As Integer
    Property pointToDeduct As Integer
    Property itemId As Integer
    Property maxUsePerTransaction As Integer
    Property reusable As Boolean
    Property type As Integer
    Property voucherType As String
    Property periodOfValidVoucher As Integer
    Property defaultLength As Integer
    Property redemptionCode As String
    Property groupName As String
    Property prefix As String
    Property devotedVoucher As Boolean
    Property enforceRemark As Boolean
    Property startDate As String
    Property endDate As String
    Property description As String
    Property redemptionApiKey As String
    Property isCentralizedVoucher As Boolean
    Property isThirdParty As Boolean
    Property providerName As String
    Property thirdPartyCampaignID As Integer

    Property listVoucher As New List(Of SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList_Voucher)

    Property applyMethod As String
    Property thirdPartyIsRequiredXilnexControl As Boolean
    Property thirdPartyIsRequiredXilnexVoucherDate As Boolean
End Class
