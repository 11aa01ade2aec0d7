''' <summary>
''' Two plain data classes describe one order's line items and one payment record, with one property
''' per field. They have no methods and no shared state. Every property starts at a default, so a
''' field that is never assigned reads as zero, an empty string or a fixed placeholder date instead
''' of Nothing.
''' </summary>
Public Class SmartMagento_OrderAPI_GetOrders_Order_Items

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
   ''' Timestamps are held as raw strings, not Date values, so any caller that needs date arithmetic
   ''' must parse them and treat "1899-01-01" as the unset default.
   ''' </summary>
   Public Property created_at As String = "1899-01-01"
   Public Property discount_amount As Decimal = 0
   Public Property discount_invoiced As Decimal = 0
   ''' <summary>
   ''' The discount percentage is an Integer, so it holds whole percentages only, unlike the Decimal
   ''' tax_percent below.
   ''' </summary>
   Public Property discount_percent As Integer = 0
   ''' <summary>
   ''' Yes/no fields such as this one, is_qty_decimal, is_virtual and no_discount are Integers
   ''' defaulting to 0, not Booleans.
   ''' </summary>
   Public Property free_shipping As Integer = 0
   Public Property discount_tax_compensation_amount As Decimal = 0
   Public Property discount_tax_compensation_canceled As Decimal = 0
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
   ''' Quantities are Decimal properties, so a product sold in decimal quantities keeps its fraction.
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
   Public Property tax_percent As Decimal = 0
   Public Property updated_at As String = "1899-01-01"
   Public Property weight As Decimal = 0
   Public Property discount_tax_compensation_invoiced As Decimal = 0

End Class
''' <summary>
''' The payment class follows the same pattern as the item class: Decimal amounts default to 0 and
''' text fields default to empty.
''' </summary>
Public Class SmartMagento_OrderAPI_GetOrders_Order_Payment

   Public Property account_status As String = String.Empty
   ''' <summary>
   ''' This is the only property with no initializer, so it stays Nothing until it is assigned and
   ''' must be checked before iterating.
   ''' </summary>
   Public Property additional_information As List(Of String)
   Public Property amount_ordered As Decimal = 0
   Public Property base_amount_ordered As Decimal = 0
   Public Property base_shipping_amount As Decimal = 0
   ''' <summary>
   ''' CStr(0) yields the text "0", so unset card fields read "0" rather than an empty string.
   ''' </summary>
   Public Property cc_exp_year As String = CStr(0)
   Public Property cc_last4 As String = CStr(0)
   Public Property cc_ss_start_month As String = CStr(0)
   Public Property cc_ss_start_year As String = CStr(0)
   Public Property entity_id As Integer = 0
   Public Property method As String = String.Empty
   Public Property parent_id As Integer = 0
   Public Property shipping_amount As Decimal = 0
   Public Property base_amount_paid_online As Decimal = 0
   Public Property last_trans_id As String = String.Empty
   Public Property shipping_captured As Decimal = 0

End Class
