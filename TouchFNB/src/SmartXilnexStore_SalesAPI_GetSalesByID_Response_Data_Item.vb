''' <summary>
''' Holds one line item of a sale as a flat set of auto-implemented read-write properties, with no
''' logic, validation or defaults beyond the language's own. Strings start as Nothing, Doubles as 0
''' and Booleans as False until assigned. Dates and identifiers are kept as text, so any parsing or
''' comparison of them happens wherever the values are read.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Item
    Property id As String
    Property itemId As String
    ''' <summary>
    ''' This is a String rather than a Date, so no date format is enforced here, and the same holds
    ''' for businessDateTime and batchExpiryDate.
    ''' </summary>
    Property salesDate As String
    Property itemName As String
    Property itemType As String
    Property model As String
    Property description As String
    ''' <summary>
    ''' Prices, quantities and amounts use Double, a binary floating type, so combined totals can
    ''' carry tiny rounding differences; for example, 0.1 + 0.2 does not equal 0.3 exactly.
    ''' </summary>
    Property unitPrice As Double
    Property quantity As Double
    Property deliveryQuantity As Double
    Property profit As Double
    Property discountPercentage As Double
    Property discountAmount As Double
    Property instoreOutlet As String
    Property brand As String
    Property itemCode As String
    ''' <summary>
    ''' This is the only property holding an instance of another class, and it stays Nothing unless
    ''' assigned, so callers must check it before reaching its members.
    ''' </summary>
    Property priceSchemes As GetSalesID_Priceschemes
    Property commissionOne As Double
    Property commissionTwo As Double
    Property commissionRateOne As Double
    Property commissionRateTwo As Double
    Property commissionThree As Double
    Property commissionFour As Double
    Property commissionRateThree As Double
    Property commissionRateFour As Double
    Property category As String
    Property remark As String
    Property packageCode As String
    Property pcid As String
    Property matrixId As String
    Property matrixBarcode As String
    Property matrixX As String
    Property matrixY As String
    Property alternateLookup As String
    Property salesPerson As String
    Property scanCode As String
    Property salesOrderId As String
    Property salesOrderItemId As String
    ''' <summary>
    ''' This is text, unlike discountPercentage and discountAmount, which are Double, so it takes
    ''' part in no arithmetic without conversion.
    ''' </summary>
    Property advanceDiscount As String
    Property uniqueId As String
    Property alternateUniqueId As String
    Property salesType As String
    Property promoGroup As String
    Property businessDateTime As String
    Property voucherNumber As String
    Property customValueOne As String
    Property customValueTwo As String
    Property customValueThree As String
    Property customValueFour As String
    Property customValueFive As String
    Property customValueSix As String
    Property customValueSeven As String
    Property customValueEight As String
    Property customValueNine As String
    Property customValueTen As String
    Property customValueEleven As String
    Property customValueTwelve As String
    Property customValueThirteen As String
    Property customValueFourteen As String
    Property customValueFifteen As String
    Property taxCode As String
    Property gstPercentage As Double
    Property gstAmount As Double
    Property gstInclusive As Boolean
    Property enterPrice As Double
    Property discountRemark As String
    Property totalTaxAmount As Double
    Property totalDiscountAmount As Double
    Property subtotal As Double
    Property cost As Double
    Property isServiceCharge As Boolean
    Property isPrint As Boolean
    Property itemIndex As String
    Property foc As Boolean
    Property serviceChargePercentage As Double
    Property orderSource As String
    Property stockType As String
    Property batchNo As String
    Property batchControl As Boolean
    Property batchExpiryDate As String
    Property batchOutletId As String
    Property deliveryType As String
    Property restrictedQuantity As Double
    Property salesItemReferenceId As String
    Property restrictedDeliveryQuantity As Double
    Property mallIntegrationCategory1 As String
    Property mallIntegrationCategory2 As String
    Property mallIntegrationCategory3 As String
    Property mallIntegrationCategory4 As String
    Property mallIntegrationCategory5 As String
    Property promoGuid As String
    ''' <summary>
    ''' Both this and deliveryInfo are plain strings, so any nested structure they carry stays
    ''' unparsed at this level.
    ''' </summary>
    Property subItems As String
    Property deliveryInfo As String
End Class
