''' <summary>
''' Two plain property holders, one for a shipping address and one for a set of shipping amounts,
''' each with a constructor that gives a neutral default to the fields it sets. No methods act on
''' the data, so whatever code fills these objects gives them their meaning. Until then, text reads
''' as empty strings, ids as 0 and amounts as 0.
''' </summary>
Public Class SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Shipping_Address

    Public Property address_type As String
    Public Property city As String
    Public Property country_id As String
    Public Property customer_address_id As Integer
    Public Property email As String
    Public Property entity_id As Integer
    Public Property firstname As String
    Public Property lastname As String
    Public Property parent_id As Integer
    Public Property postcode As String
    Public Property region As String
    Public Property region_code As String
    ''' <summary>
    ''' The only property the constructor leaves unset, so it stays Nothing until assigned; code
    ''' that reads street lines must check for that first.
    ''' </summary>
    Public Property street As List(Of String)
    Public Property telephone As String
    Public Property region_id As Integer
    Public Property company As String

    ''' <summary>
    ''' Sets strings to String.Empty rather than leaving them Nothing, so length checks and
    ''' concatenation on a new object do not fail; the integer ids get 0, which is already their
    ''' default.
    ''' </summary>
    Sub New()

        address_type = String.Empty
        city = String.Empty
        country_id = String.Empty
        customer_address_id = 0
        email = String.Empty
        entity_id = 0
        firstname = String.Empty
        lastname = String.Empty
        parent_id = 0
        postcode = String.Empty
        region = String.Empty
        region_code = String.Empty
        telephone = String.Empty
        region_id = 0
        company = String.Empty

    End Sub

End Class

''' <summary>
''' Fourteen Decimal amounts, seven with a base_ prefix and seven without; none is computed from
''' another, so values such as shipping_incl_tax hold exactly what was assigned.
''' </summary>
Public Class SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Shipping_Total

    Public Property base_shipping_amount As Decimal
    Public Property base_shipping_discount_amount As Decimal
    Public Property base_shipping_discount_tax_compensation_amnt As Decimal
    Public Property base_shipping_incl_tax As Decimal
    Public Property base_shipping_tax_amount As Decimal
    Public Property shipping_amount As Decimal
    Public Property shipping_discount_amount As Decimal
    Public Property shipping_discount_tax_compensation_amount As Decimal
    Public Property shipping_incl_tax As Decimal
    Public Property shipping_tax_amount As Decimal
    Public Property base_shipping_invoiced As Decimal
    Public Property shipping_invoiced As Decimal
    Public Property base_shipping_canceled As Decimal
    Public Property shipping_canceled As Decimal

    ''' <summary>
    ''' Each assignment repeats the Decimal default of 0, so a new object reads as zero shipping,
    ''' with nothing invoiced or canceled.
    ''' </summary>
    Sub New()

        base_shipping_amount = 0
        base_shipping_discount_amount = 0
        base_shipping_discount_tax_compensation_amnt = 0
        base_shipping_incl_tax = 0
        base_shipping_tax_amount = 0
        shipping_amount = 0
        shipping_discount_amount = 0
        shipping_discount_tax_compensation_amount = 0
        shipping_incl_tax = 0
        shipping_tax_amount = 0
        base_shipping_invoiced = 0
        shipping_invoiced = 0
        base_shipping_canceled = 0
        shipping_canceled = 0


    End Sub

End Class
