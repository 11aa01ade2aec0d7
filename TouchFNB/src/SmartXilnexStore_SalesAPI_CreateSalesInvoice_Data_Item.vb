''' <summary>
''' Holds one line of a sales invoice as a flat set of auto-implemented properties with no logic of
''' its own, so every value, including totals, tax and discounts, is exactly what the code filling
''' it assigns.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Item
    Public Property id As String
    Public Property itemId As String
    ''' <summary>
    ''' Date and time values here and in businessDateTime and batchExpiryDate are plain strings, so
    ''' nothing in this class parses or checks their format.
    ''' </summary>
    Public Property salesDate As String
    Public Property itemName As String
    Public Property itemType As String
    Public Property model As String
    Public Property description As String
    ''' <summary>
    ''' Numeric fields start at 0 until set. No field is computed from another, so unitPrice,
    ''' quantity, the discounts and subtotal stay consistent only if the code filling them keeps
    ''' them so.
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
    ''' This is the only property whose type is another object rather than a primitive. It stays
    ''' Nothing until it is assigned.
    ''' </summary>
    Public Property priceSchemes As TouchFNB.Priceschemes
    ''' <summary>
    ''' The four commission amounts and their rates are independent Doubles. No rate is applied to
    ''' produce an amount inside this class.
    ''' </summary>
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
    ''' The fifteen custom value slots carry no meaning in this class. Any string left unassigned
    ''' remains Nothing rather than an empty string.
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
    ''' <summary>
    ''' gstInclusive is a separate flag beside gstPercentage and gstAmount, and nothing here uses it
    ''' to adjust either number.
    ''' </summary>
    Public Property gstPercentage As Double
    Public Property gstAmount As Double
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
    ''' <summary>
    ''' Boolean flags such as foc and batchControl default to False when left unset.
    ''' </summary>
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
    ''' subItems and deliveryInfo are typed as single strings, not nested objects, so any structure
    ''' inside them must be built by the caller.
    ''' </summary>
    Public Property subItems As String
    Public Property deliveryInfo As String


End Class
