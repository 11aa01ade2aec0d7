' Plain data holders for an order record from the SmartMagento order API: a billing address,
' extension attributes, payment key/value pairs and shipping assignments. The extension attributes
' object holds lists of the payment and shipping-assignment objects, which nest further into
' shipping and item types. No class has logic. Each constructor only seeds defaults, so string
' fields start empty while list and nested-object fields start as Nothing.
#Region "SmartMagento Order API Get Objects"

Public Class SmartMagento_OrderAPI_GetOrders_Order_BillingAddress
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
    Public Property street As List(Of String)
    Public Property telephone As String

    ''' <summary>
    ''' Assigning Nothing to an Integer yields 0 in VB, so the three ids start at 0, not null. The
    ''' street list is never created here, so callers must check it for Nothing before iterating.
    ''' </summary>
    Public Sub New()
        address_type = String.Empty
        city = String.Empty
        country_id = String.Empty
        customer_address_id = Nothing
        email = String.Empty
        entity_id = Nothing
        firstname = String.Empty
        lastname = String.Empty
        parent_id = Nothing
        postcode = String.Empty
        region = String.Empty
        region_code = String.Empty
        telephone = String.Empty
    End Sub

End Class

Public Class SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes

    ''' <summary>
    ''' The constructor sets none of the five lists in this class, so each stays Nothing until
    ''' something fills it.
    ''' </summary>
    Public Property shipping_assignments As List(Of SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments)
    Public Property payment_additional_info As List(Of SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_PaymentAdditionalInfo)
    Public Property applied_taxes As List(Of String)
    Public Property item_applied_taxes As List(Of String)
    Public Property caring_points_applied As Integer
    Public Property caring_wallets_applied As Integer
    Public Property collection_code As String
    Public Property o2o_type As String
    ''' <summary>
    ''' caring_member_id is a String here but a Long in the shipping-assignment type, so copying
    ''' between the two needs a conversion.
    ''' </summary>
    Public Property caring_member_id As String
    Public Property pick_up_store_id As String
    Public Property pre_order As Integer
    Public Property voucher_list As List(Of String)

    ''' <summary>
    ''' The point, wallet and pre_order counters start at 0 because Nothing converts to the Integer
    ''' default.
    ''' </summary>
    Public Sub New()
        caring_points_applied = Nothing
        caring_wallets_applied = Nothing
        collection_code = String.Empty
        o2o_type = String.Empty
        caring_member_id = String.Empty
        pick_up_store_id = String.Empty
        pre_order = Nothing
    End Sub

End Class

Public Class SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_PaymentAdditionalInfo
    ''' <summary>
    ''' One entry of a key/value list. Both sides start as empty strings, so an unset value reads as
    ''' "" rather than Nothing.
    ''' </summary>
    Public Property key As String
    Public Property value As String

    Public Sub New()
        key = String.Empty
        value = String.Empty
    End Sub

End Class

Public Class SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments

    Public Property shipping As SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Shipping
    Public Property items As List(Of SmartMagento_OrderAPI_GetOrders_Order_ExtensionAttributes_ShippingAssignments_Items)
    Public Property caring_points_applied As Integer
    Public Property caring_wallets_applied As Integer
    Public Property o2o_type As String
    Public Property caring_member_id As Long
    Public Property pick_up_store_id As String
    Public Property pre_order As Integer
    Public Property voucher_list As List(Of String)

    ''' <summary>
    ''' caring_member_id starts at 0 as the Long default. The shipping and items members are not
    ''' created here and stay Nothing.
    ''' </summary>
    Public Sub New()
        caring_points_applied = Nothing
        caring_wallets_applied = Nothing
        o2o_type = String.Empty
        caring_member_id = Nothing
        pick_up_store_id = String.Empty
        pre_order = Nothing
    End Sub

End Class

#End Region
