''' <summary>
''' Holds one line item of a sales return response as plain auto-implemented properties, with no
''' logic, validation or computed values. Amounts and rates are Double, flags are Boolean, and
''' priceSchemes is a nested Response_Priceschemes object. Everything else is kept as String,
''' including identifiers, dates and structured-looking fields, so no format is enforced.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_SalesReturn_Response_Data_Items
    Public Property id As String
    Public Property itemId As String
    Public Property salesDate As String
    Public Property itemName As String
    Public Property itemType As String
    Public Property model As String
    Public Property description As String
    ''' <summary>
    ''' Monetary and quantity values are Double, so decimal amounts such as 0.1 are stored
    ''' approximately. Summing many subtotal or discount values can therefore drift by tiny
    ''' fractions, and any exact comparison or rounding is up to the caller.
    ''' </summary>
    Public Property unitPrice As Double
    Public Property quantity As Double
    Public Property deliveryQuantity As Double
    Public Property profit As Double
    Public Property discountPercentage As Double
    Public Property discountAmount As Double
    Public Property instoreOutlet As String
    Public Property brand As String
    Public Property itemCode As String
    ''' <summary>
    ''' This is the only nested object property, and it is Nothing until something assigns it. Any
    ''' code reading its members must check for Nothing first.
    ''' </summary>
    Public Property priceSchemes As Response_Priceschemes
    Public Property commissionOne As Double
    Public Property commissionTwo As Double
    Public Property commissionRateOne As Double
    Public Property commissionRateTwo As Double
    Public Property commissionThree As Double
    Public Property commissionFour As Double
    Public Property commissionRateThree As Double
    Public Property commissionRateFour As Double
    Public Property category As String
    Public Property remark As String
    Public Property packageCode As String
    Public Property pcid As String
    Public Property matrixId As String
    Public Property matrixBarcode As String
    Public Property matrixX As String
    Public Property matrixY As String
    Public Property alternateLookup As String
    Public Property salesPerson As String
    Public Property scanCode As String
    Public Property salesOrderId As String
    Public Property salesOrderItemId As String
    Public Property advanceDiscount As String
    Public Property uniqueId As String
    Public Property alternateUniqueId As String
    Public Property salesType As String
    Public Property promoGroup As String
    Public Property businessDateTime As String
    Public Property voucherNumber As String
    ''' <summary>
    ''' These are fifteen interchangeable free-text slots, customValueOne through
    ''' customValueFifteen, with no typed meaning here.
    ''' </summary>
    Public Property customValueOne As String
    Public Property customValueTwo As String
    Public Property customValueThree As String
    Public Property customValueFour As String
    Public Property customValueFive As String
    Public Property customValueSix As String
    Public Property customValueSeven As String
    Public Property customValueEight As String
    Public Property customValueNine As String
    Public Property customValueTen As String
    Public Property customValueEleven As String
    Public Property customValueTwelve As String
    Public Property customValueThirteen As String
    Public Property customValueFourteen As String
    Public Property customValueFifteen As String
    Public Property taxCode As String
    Public Property gstPercentage As Double
    Public Property gstAmount As Double
    ''' <summary>
    ''' An unset Boolean is False, just as an unset Double is 0. A missing flag or amount therefore
    ''' cannot be told apart from an explicit False or zero.
    ''' </summary>
    Public Property gstInclusive As Boolean
    Public Property enterPrice As Double
    Public Property discountRemark As String
    Public Property totalTaxAmount As Double
    Public Property totalDiscountAmount As Double
    Public Property subtotal As Double
    Public Property cost As Double
    Public Property isServiceCharge As Boolean
    Public Property isPrint As Boolean
    Public Property itemIndex As String
    Public Property foc As Boolean
    Public Property serviceChargePercentage As Double
    Public Property orderSource As String
    Public Property stockType As String
    Public Property batchNo As String
    Public Property batchControl As Boolean
    Public Property batchExpiryDate As String
    Public Property batchOutletId As String
    Public Property deliveryType As String
    Public Property restrictedQuantity As Double
    Public Property salesItemReferenceId As String
    Public Property restrictedDeliveryQuantity As Double
    Public Property mallIntegrationCategory1 As String
    Public Property mallIntegrationCategory2 As String
    Public Property mallIntegrationCategory3 As String
    Public Property mallIntegrationCategory4 As String
    Public Property mallIntegrationCategory5 As String
    Public Property promoGuid As String
    ''' <summary>
    ''' subItems and deliveryInfo are plain String, not nested types. Any structure they carry stays
    ''' as raw text and must be parsed by whatever reads it.
    ''' </summary>
    Public Property subItems As String
    Public Property deliveryInfo As String
End Class
