''' <summary>
''' Holds one order record with its amounts, currency codes, customer details, store details and
''' status, plus nested line items, billing address, payment, status history and extension data.
''' Property names are lower-case with underscores and appear to follow the source's field names, so
''' the names should stay as they are. The constructor gives every scalar property a defined
''' starting value, so a new instance has no Nothing strings. It also leaves the nested lists and
''' the extension object for the caller to fill.
''' </summary>
Public Class SmartMagento_OrderAPI_GetOrders_Order
    Public Property applied_rule_ids As String
    Public Property base_currency_code As String
    Public Property base_discount_amount As Decimal
    Public Property base_grand_total As Decimal
    Public Property base_discount_tax_compensation_amount As Decimal
    Public Property base_shipping_amount As Decimal
    Public Property base_shipping_discount_amount As Decimal
    Public Property base_shipping_discount_tax_compensation_amnt As Decimal
    Public Property base_shipping_incl_tax As Decimal
    Public Property base_shipping_tax_amount As Decimal
    Public Property base_subtotal As Decimal
    Public Property base_subtotal_incl_tax As Decimal
    Public Property base_tax_amount As Decimal
    Public Property base_total_due As Decimal
    Public Property base_to_global_rate As Decimal
    Public Property base_to_order_rate As Decimal
    Public Property billing_address_id As Integer
    Public Property coupon_code As String
    ''' <summary>
    ''' Timestamps are kept as plain strings and are not parsed. Any date comparison or arithmetic
    ''' must convert them first, and the constructor's placeholder "1899-01-01" must be expected as
    ''' input.
    ''' </summary>
    Public Property created_at As String
    Public Property customer_email As String
    Public Property customer_firstname As String
    Public Property customer_group_id As Integer
    Public Property customer_id As Integer
    Public Property customer_is_guest As Integer
    Public Property customer_lastname As String
    Public Property customer_note_notify As Integer
    Public Property discount_amount As Decimal
    Public Property discount_description As String
    Public Property entity_id As Integer
    Public Property global_currency_code As String
    Public Property grand_total As Decimal
    Public Property discount_tax_compensation_amount As Decimal
    Public Property increment_id As String
    Public Property is_virtual As Integer
    Public Property order_currency_code As String
    Public Property protect_code As String
    Public Property quote_id As Integer
    Public Property remote_ip As String
    Public Property shipping_amount As Decimal
    Public Property shipping_description As String
    Public Property shipping_discount_amount As Decimal
    Public Property shipping_discount_tax_compensation_amount As Decimal
    Public Property shipping_incl_tax As Decimal
    Public Property shipping_tax_amount As Decimal
    Public Property state As String
    Public Property status As String
    Public Property store_currency_code As String
    Public Property store_id As Integer
    Public Property store_name As String
    Public Property store_to_base_rate As Decimal
    Public Property store_to_order_rate As Decimal
    Public Property subtotal As Decimal
    Public Property subtotal_incl_tax As Decimal
    Public Property tax_amount As Decimal
    Public Property total_due As Decimal
    Public Property total_item_count As Integer
    Public Property total_qty_ordered As Decimal
    Public Property updated_at As String
    Public Property weight As Decimal
    ''' <summary>
    ''' No New here, so items is Nothing until it is assigned. Code that loops over the lines of a
    ''' freshly constructed order must check for Nothing first.
    ''' </summary>
    Public Property items As List(Of SmartMagento_OrderAPI_GetOrders_Order_Items)
    ''' <summary>
    ''' The New in the declaration creates the nested object when the order instance is created,
    ''' before the constructor body runs. A fresh order therefore always has a billing address and
    ''' payment object, with whatever defaults those classes set, unless something later replaces
    ''' them with Nothing.
    ''' </summary>
    Public Property billing_address As New SmartMagento_OrderAPI_GetOrders_Order_BillingAddress
    Public Property payment As New SmartMagento_OrderAPI_GetOrders_Order_Payment
    ''' <summary>
    ''' Like items, status_histories and the extension_attributes object on the next line start as
    ''' Nothing. The constructor does not create them.
    ''' </summary>
    Public Property status_histories As List(Of SmartMagento_OrderAPI_GetOrders_Order_StatusHistories)
    Public Property extension_attributes As SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes
    ''' <summary>
    ''' This group of invoiced and cancelled totals has the same "base_" and unprefixed pairing as
    ''' the amounts above. The constructor starts each of them at zero.
    ''' </summary>
    Public Property base_total_invoiced_cost As Decimal
    Public Property base_discount_canceled As Decimal
    Public Property base_shipping_canceled As Decimal
    Public Property base_subtotal_canceled As Decimal
    Public Property base_tax_canceled As Decimal
    Public Property base_total_canceled As Decimal
    Public Property discount_canceled As Decimal
    Public Property shipping_canceled As Decimal
    Public Property subtotal_canceled As Decimal
    Public Property tax_canceled As Decimal
    Public Property total_canceled As Decimal

    ''' <summary>
    ''' Every String property starts as String.Empty and every numeric property starts at zero.
    ''' Concatenation, trimming and totals then work on an unpopulated order without Nothing checks.
    ''' Only the two timestamps get a non-empty placeholder. The four object and list properties are
    ''' not touched here.
    ''' </summary>
    Public Sub New()
        applied_rule_ids = String.Empty
        base_currency_code = String.Empty
        ' The literals 0.0@ and plain 0 give the same Decimal zero. The Integer 0 widens to
        ' Decimal implicitly, so the mix of forms in this constructor does not change any value.
        base_discount_amount = 0.0@
        base_grand_total = 0.0@
        base_discount_tax_compensation_amount = 0
        base_shipping_amount = 0
        base_shipping_discount_amount = 0
        base_shipping_discount_tax_compensation_amnt = 0
        base_shipping_incl_tax = 0
        base_shipping_tax_amount = 0
        base_subtotal = 0.0@
        base_subtotal_incl_tax = 0.0@
        base_tax_amount = 0
        base_total_due = 0.0@
        base_to_global_rate = 0
        base_to_order_rate = 0
        billing_address_id = 0
        coupon_code = String.Empty
        ' A fixed early date string is used as the default instead of an empty string. A caller
        ' that parses created_at gets a valid date, not a parse failure, when the field was never
        ' set.
        created_at = "1899-01-01"
        customer_email = String.Empty
        customer_firstname = String.Empty
        customer_group_id = 0
        customer_id = 0
        customer_is_guest = 0
        customer_lastname = String.Empty
        customer_note_notify = 0
        discount_amount = 0.0@
        discount_description = String.Empty
        entity_id = 0
        global_currency_code = String.Empty
        grand_total = 0.0@
        discount_tax_compensation_amount = 0
        increment_id = String.Empty
        is_virtual = 0
        order_currency_code = String.Empty
        protect_code = String.Empty
        quote_id = 0
        remote_ip = String.Empty
        shipping_amount = 0
        shipping_description = String.Empty
        shipping_discount_amount = 0
        shipping_discount_tax_compensation_amount = 0
        shipping_incl_tax = 0
        shipping_tax_amount = 0
        state = String.Empty
        status = String.Empty
        store_currency_code = String.Empty
        store_id = 0
        store_name = String.Empty
        store_to_base_rate = 0
        store_to_order_rate = 0
        subtotal = 0.0@
        subtotal_incl_tax = 0.0@
        tax_amount = 0
        total_due = 0.0@
        total_item_count = 0
        total_qty_ordered = 0
        ' updated_at uses the same "1899-01-01" placeholder, so both timestamps parse the same way
        ' on an unpopulated order.
        updated_at = "1899-01-01"
        weight = 0.0@
        base_total_invoiced_cost = 0
        base_discount_canceled = 0
        base_shipping_canceled = 0
        base_subtotal_canceled = 0.0@
        base_tax_canceled = 0
        base_total_canceled = 0.0@
        discount_canceled = 0
        shipping_canceled = 0
        subtotal_canceled = 0.0@
        tax_canceled = 0
        total_canceled = 0.0@
    End Sub
End Class
