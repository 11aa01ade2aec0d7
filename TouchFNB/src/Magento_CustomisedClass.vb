' Plain data classes that mirror the JSON bodies exchanged with a Magento-style REST API for
' orders, brands, products and product images, with no behaviour of their own. Each outer wrapper
' holds one nested object, matching the nesting of the payload, and lists hold repeated child
' records. Property names are kept lower-case with underscores so they match the payload field
' names exactly. Most constructors pre-fill strings with empty text and numbers with zero, but
' several nested objects and lists are left Nothing until the caller assigns them.
Option Strict On

'Get_Orders API from magento----------------------------------------

Public Class SmartMagento_OrderAPI_GetOrders_Order_StatusHistories
    Public Property comment As String
    Public Property created_at As String
    Public Property entity_id As Integer
    Public Property entity_name As String
    Public Property is_customer_notified As Integer
    Public Property is_visible_on_front As Integer
    Public Property parent_id As Integer
    Public Property status As String

    ''' <summary>
    ''' Strings start empty rather than Nothing, so a freshly built instance never carries null text
    ''' fields.
    ''' </summary>
    Public Sub New()
        comment = String.Empty
        created_at = String.Empty
        entity_id = 0
        entity_name = String.Empty
        is_customer_notified = 0
        is_visible_on_front = 0
        parent_id = 0
        status = String.Empty
    End Sub
End Class

'------------------------------------------------------------------

'Update order status--------------------------------------------------

Public Class SmartMagento_OrderAPI_UpdateOrderStatus
    ''' <summary>
    ''' The constructor creates the entity, so callers can set entity.entity_id and entity.status
    ''' straight away without a null check.
    ''' </summary>
    Public Property entity As SmartMagento_OrderAPI_UpdateOrderStatus_Entity

    Public Sub New()
        entity = New SmartMagento_OrderAPI_UpdateOrderStatus_Entity
    End Sub
End Class

''' <summary>
''' No constructor here, so status stays Nothing until it is assigned; entity_id is a Long, unlike
''' the Integer ids used elsewhere in this file.
''' </summary>
Public Class SmartMagento_OrderAPI_UpdateOrderStatus_Entity

    Public Property entity_id As Long
    Public Property status As String
End Class

'End update order status-----------------------------------------------

'Add Brand------------------------------------
Public Class SmartMagento_ProductAPI_AddNewBrand
    ''' <summary>
    ''' Brackets are required because Option is a reserved word in Visual Basic; the property name
    ''' stays option.
    ''' </summary>
    Public Property [option] As SmartMagento_ProductAPI_AddNewBrand_Option

    Public Sub New()
        [option] = New SmartMagento_ProductAPI_AddNewBrand_Option
    End Sub
End Class
Public Class SmartMagento_ProductAPI_AddNewBrand_Option
    ''' <summary>
    ''' Starts as an empty list, so labels can be appended directly; an empty list stays empty
    ''' rather than becoming Nothing.
    ''' </summary>
    Public Property store_labels As List(Of SmartMagento_ProductAPI_AddNewBrand_Option_StoreLabels)

    Public Sub New()
        store_labels = New List(Of SmartMagento_ProductAPI_AddNewBrand_Option_StoreLabels)
    End Sub

End Class
Public Class SmartMagento_ProductAPI_AddNewBrand_Option_StoreLabels
    Public Property store_id As Integer
    Public Property label As String

    Public Sub New()
        store_id = 0
        label = String.Empty
    End Sub
End Class

'End add brand--------------------------------

'Add new Product --------------------------------
Public Class SmartMagento_ProductAPI_AddNewProduct
    ''' <summary>
    ''' Unlike the other wrappers, the constructor leaves product as Nothing, so callers must assign
    ''' one before filling its fields.
    ''' </summary>
    Public Property product As SmartMagento_ProductAPI_AddNewProduct_Product
    Public Sub New()
    End Sub
End Class
Public Class SmartMagento_ProductAPI_AddNewProduct_Product
    Public Property sku As String
    Public Property name As String
    Public Property attribute_set_id As Integer
    Public Property price As Decimal
    Public Property status As Integer
    Public Property visibility As Integer
    Public Property type_id As String
    Public Property weight As Decimal
    ''' <summary>
    ''' Neither this object nor custom_attributes below is created by the constructor, so both
    ''' remain Nothing unless set.
    ''' </summary>
    Public Property extension_attributes As SmartMagento_ProductAPI_AddNewProduct_Product_ExtensionAttributes
    Public Property custom_attributes As List(Of SmartMagento_ProductAPI_AddNewProduct_Product_CustomAttributes)

    Public Sub New()
        sku = String.Empty
        name = String.Empty
        ' These numeric defaults (attribute set 4, status 1, visibility 4) apply whenever the
        ' caller does not override them.
        attribute_set_id = 4
        price = 0D
        status = 1
        visibility = 4
        type_id = String.Empty
        weight = 0D
    End Sub
End Class
Public Class SmartMagento_ProductAPI_AddNewProduct_Product_ExtensionAttributes
    Public Property category_links As List(Of SmartMagento_ProductAPI_AddNewProduct_Product_ExtensionAttributes_CategoryLinks)
    Public Property stock_item As SmartMagento_ProductAPI_AddNewProduct_Product_ExtensionAttributes_StockItem
End Class
Public Class SmartMagento_ProductAPI_AddNewProduct_Product_ExtensionAttributes_CategoryLinks
    Public Property position As Integer
    ''' <summary>
    ''' category_id is held as text, while position is numeric.
    ''' </summary>
    Public Property category_id As String
End Class
Public Class SmartMagento_ProductAPI_AddNewProduct_Product_ExtensionAttributes_StockItem
    Public Property qty As Decimal
    Public Property is_in_stock As Boolean

    ''' <summary>
    ''' A new stock item reports zero quantity yet is still marked in stock, unless the caller
    ''' changes either value.
    ''' </summary>
    Public Sub New()
        qty = 0
        is_in_stock = True
    End Sub
End Class
Public Class SmartMagento_ProductAPI_AddNewProduct_Product_CustomAttributes
    Public Property attribute_code As String
    Public Property value As String
End Class
'End add new Product-----------------------------------

'Get Bulk Product by Updated Date ---------------------
Public Class SmartMagento_ProductAPI_GetBulkProductByUpdatedDate
    ''' <summary>
    ''' There is no constructor, so items is Nothing when the payload lacks it.
    ''' </summary>
    Public Property items As List(Of SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product)
    Public Property total_count As Integer
End Class

Public Class SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product
    Public Property id As Integer
    Public Property sku As String
    Public Property name As String
    Public Property attribute_set_id As Integer
    Public Property price As Decimal
    Public Property status As Integer
    Public Property visibility As Integer
    Public Property type_id As String
    ''' <summary>
    ''' These timestamps are typed as Date, whereas created_at on the status history record is kept
    ''' as a String.
    ''' </summary>
    Public Property created_at As Date
    Public Property updated_at As Date
    Public Property weight As Decimal
    Public Property extension_attributes As SmartMagento_ProductAPI_GetBulkProductByUpdatedDate_Product_ExtensionAttributes
End Class
'----end GetBulkProductByUpdatedDate----------------


'add product Image--------------------
Public Class SmartMagento_ProductAPI_AddProductImage
    ''' <summary>
    ''' The constructor leaves product as Nothing, and its media_gallery_entries list is not created
    ''' either, so both must be assigned before use.
    ''' </summary>
    Public Property product As SmartMagento_ProductAPI_AddProductImage_Product
    Public Sub New()
    End Sub
End Class
Public Class SmartMagento_ProductAPI_AddProductImage_Product
    Public Property media_gallery_entries As List(Of SmartMagento_ProductAPI_AddProductImage_Product_MediaGalleryEntries)
End Class
Public Class SmartMagento_ProductAPI_AddProductImage_Product_MediaGalleryEntries
    Public Property media_type As String
    Public Property label As String
    Public Property position As Integer
    Public Property disabled As Boolean
    Public Property types As List(Of String)
    Public Property file As String
    Public Property content As SmartMagento_ProductAPI_AddProductImage_Product_MediaGalleryEntries_Content
    ''' <summary>
    ''' Each entry defaults to an enabled image at position 1, tagged with all four image roles, so
    ''' it is used for every one of those roles unless types is replaced.
    ''' </summary>
    Public Sub New()
        media_type = "image"
        label = String.Empty
        position = 1
        disabled = False
        types = New List(Of String) From {"image", "small_image", "thumbnail", "swatch_image"}
        file = String.Empty
    End Sub
End Class
Public Class SmartMagento_ProductAPI_AddProductImage_Product_MediaGalleryEntries_Content
    Public Property base64EncodedData As String
    Public Property type As String
    Public Property name As String
    ''' <summary>
    ''' Only the content type gets a default, JPEG; base64EncodedData and name stay Nothing until
    ''' set.
    ''' </summary>
    Public Sub New()
        type = "image/jpeg"
    End Sub
End Class
'End add product image----------------

'Get brand lister----------------------
Public Class SmartMagento_ProductAPI_GetBrand
    Public Property label As String
    Public Property value As String
    ''' <summary>
    ''' Both fields start empty, so an unfilled brand entry has blank text rather than Nothing.
    ''' </summary>
    Public Sub New()
        label = String.Empty
        value = String.Empty
    End Sub
End Class
'End get brand lister------------------
