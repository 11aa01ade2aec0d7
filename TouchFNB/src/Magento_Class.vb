''' <summary>
''' Holds the amounts, quantities, identifiers and flags of one ordered product line as plain
''' properties named in the lowercase underscore style of Magento order item fields. Every number
''' starts at zero and every text field at an empty string, so a field that is never set reads as
''' zero or blank rather than Nothing. Most amounts appear twice: once with a base_ prefix and once
''' without.
''' </summary>
Public Class SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Items
    Public Property amount_refunded As Decimal = 0
    Public Property applied_rule_ids As String = String.Empty
    Public Property base_amount_refunded As Decimal = 0
    Public Property base_discount_amount As Decimal = 0
    Public Property base_discount_invoiced As Decimal = 0
    Public Property base_discount_tax_compensation_amount As Decimal = 0
    Public Property base_original_price As Decimal = 0
    Public Property base_price As Decimal = 0
    Public Property base_price_incl_tax As Decimal = 0
    Public Property base_row_invoiced As Decimal = 0
    Public Property base_row_total As Decimal = 0
    Public Property base_row_total_incl_tax As Decimal = 0
    Public Property base_tax_amount As Decimal = 0
    Public Property base_tax_invoiced As Decimal = 0
    ''' <summary>
    ''' Timestamps are kept as unparsed text, so comparing or sorting them needs conversion first.
    ''' </summary>
    Public Property created_at As String = String.Empty
    Public Property discount_amount As Decimal = 0
    Public Property discount_invoiced As Decimal = 0
    ''' <summary>
    ''' Unlike tax_percent, which is Decimal, this holds whole numbers only.
    ''' </summary>
    Public Property discount_percent As Integer = 0
    Public Property free_shipping As Integer = 0
    Public Property discount_tax_compensation_amount As Decimal = 0
    Public Property discount_tax_compensation_canceled As Decimal = 0
    ''' <summary>
    ''' The flag fields are Integer rather than Boolean, so they are tested against 0.
    ''' </summary>
    Public Property is_qty_decimal As Integer = 0
    Public Property is_virtual As Integer = 0
    Public Property item_id As Integer = 0
    Public Property name As String = String.Empty
    Public Property no_discount As Integer = 0
    Public Property order_id As Integer = 0
    Public Property original_price As Decimal = 0
    Public Property price As Decimal = 0
    Public Property price_incl_tax As Decimal = 0
    Public Property product_id As Integer = 0
    Public Property product_type As String = String.Empty
    Public Property qty_canceled As Decimal = 0
    Public Property qty_invoiced As Decimal = 0
    ''' <summary>
    ''' Quantities are Decimal, so fractional amounts such as 1.5 fit.
    ''' </summary>
    Public Property qty_ordered As Decimal = 0
    Public Property qty_refunded As Decimal = 0
    Public Property qty_shipped As Decimal = 0
    Public Property quote_item_id As Integer = 0
    Public Property row_invoiced As Decimal = 0
    Public Property row_total As Decimal = 0
    Public Property row_total_incl_tax As Decimal = 0
    Public Property row_weight As Decimal = 0
    Public Property sku As String = String.Empty
    Public Property store_id As Integer = 0
    Public Property tax_amount As Decimal = 0
    Public Property tax_canceled As Decimal = 0
    Public Property tax_invoiced As Decimal = 0
    Public Property tax_percent As Decimal = 0
    Public Property updated_at As String = String.Empty
    Public Property weight As Decimal = 0
    Public Property base_discount_tax_compensation_invoiced As Decimal = 0
    Public Property discount_tax_compensation_invoiced As Decimal = 0
    ''' <summary>
    ''' Kept as one raw string, with no structure parsed here.
    ''' </summary>
    Public Property weee_tax_applied As String = String.Empty

End Class


''' <summary>
''' Groups the shipping address, method name and total. Only method has a default, so address and
''' total stay Nothing until assigned and must be checked before their fields are read.
''' </summary>
Public Class SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Shipping
    Public Property address As SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Shipping_Address
    Public Property method As String = String.Empty
    Public Property total As SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Shipping_Total
End Class
