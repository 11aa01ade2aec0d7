''' <summary>
''' Plain data classes shaped like product and category records in a JSON payload, with lowercase
''' underscored property names that have to keep that exact spelling to line up with the record's
''' field names. A product's extension attributes group its website ids, a list of category links
''' and a single stock item. Custom attributes are free code/value string pairs. The category class
''' nests copies of itself to form a tree.
''' </summary>
Public Class SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_CustomAttributes
    Public Property attribute_code As String
    Public Property value As String
End Class
Public Class SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_ExtensionAttributes
    Public Property website_ids As List(Of Integer)
    Public Property category_links As List(Of SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_ExtensionAttributes_CategoryLinks)
    Public Property stock_item As SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_ExtensionAttributes_StockItem
End Class
Public Class SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_ExtensionAttributes_CategoryLinks
    Public Property position As Integer
    ''' <summary>
    ''' This is a String, while the category's own id is an Integer, so matching a link to a
    ''' category needs a conversion.
    ''' </summary>
    Public Property category_id As String
End Class
Public Class SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_ExtensionAttributes_StockItem
    Public Property item_id As Integer
    Public Property product_id As Integer
    Public Property stock_id As Integer
    ''' <summary>
    ''' Decimal, so fractional quantities fit, unlike the Integer limit fields below.
    ''' </summary>
    Public Property qty As Decimal
    Public Property is_in_stock As Boolean
    Public Property is_qty_decimal As Boolean
    Public Property show_default_notification_message As Boolean
    Public Property use_config_min_qty As Boolean
    Public Property min_qty As Integer
    Public Property use_config_min_sale_qty As Integer
    Public Property min_sale_qty As Integer
    Public Property use_config_max_sale_qty As Boolean
    Public Property max_sale_qty As Integer
    Public Property use_config_backorders As Boolean
    Public Property backorders As Integer
    Public Property use_config_notify_stock_qty As Boolean
    Public Property notify_stock_qty As Integer
    Public Property use_config_qty_increments As Boolean
    Public Property qty_increments As Integer
    Public Property use_config_enable_qty_inc As Boolean
    Public Property enable_qty_increments As Boolean
    Public Property use_config_manage_stock As Boolean
    Public Property manage_stock As Boolean
    ''' <summary>
    ''' Kept as raw text; nothing here parses it into a date.
    ''' </summary>
    Public Property low_stock_date As String
    Public Property is_decimal_divided As Boolean
    Public Property stock_status_changed_auto As Integer
End Class
Public Class SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_MediaGalleryEntries
    Public Property id As Integer
    Public Property media_type As String
    Public Property label As String
    Public Property position As Integer
    Public Property disabled As Boolean
    Public Property types As List(Of String)
    Public Property file As String
End Class
Public Class SmartMagento_ProductAPI_GetCategory
    Public Property id As Integer
    Public Property parent_id As Integer
    Public Property name As String
    Public Property is_active As Boolean
    Public Property position As Integer
    Public Property level As Integer
    Public Property product_count As Integer
    ''' <summary>
    ''' Each child is the same type, so the tree can be any depth. Code that walks it has to allow
    ''' for this list being Nothing, since the constructor never sets it.
    ''' </summary>
    Public Property children_data As List(Of SmartMagento_ProductAPI_GetCategory)

    ''' <summary>
    ''' Assigning Nothing to Integer and Boolean gives 0 and False. A new category therefore has id
    ''' 0, is_active False and name "" rather than Nothing.
    ''' </summary>
    Public Sub New()
        Me.id = Nothing
        Me.parent_id = Nothing
        Me.name = String.Empty
        Me.is_active = Nothing
        Me.position = Nothing
        Me.level = Nothing
        Me.product_count = Nothing
    End Sub
End Class
