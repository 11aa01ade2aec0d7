' Holds the settings for one Magento store and defines the nested shape of a stock-quantity
' update. A store is either built empty or filled column by column from a DataRow. The update
' nests lists of per-product quantities under a store and location, inside a top-level Quantity
' list.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports SmartAccLibrary

Public Class SmartMagentoStore
    Public Property AcMagentoStoreID As String = String.Empty
    Public Property AcMagentoStoreDesc As String = String.Empty
    ''' <summary>
    ''' When the parameterless constructor is used, the store counts as active ("Y") until this is
    ''' set.
    ''' </summary>
    Public Property IsActive As String = "Y"
    Public Property MagentoStoreID As String = String.Empty
    Public Property MagentoAPIUrl As String = String.Empty
    Public Property MagentoUserName As String = String.Empty
    Public Property MagentoPassword As String = String.Empty

    Public Sub New()

    End Sub

    ''' <summary>
    ''' A DBNull column becomes an empty string through ToString, while a missing column name makes
    ''' the DataRow indexer throw.
    ''' </summary>
    Public Sub New(oRow As DataRow)
        AcMagentoStoreID = oRow("AcMagentoStoreID").ToString
        AcMagentoStoreDesc = oRow("AcMagentoStoreDesc").ToString
        IsActive = oRow("IsActive").ToString
        MagentoStoreID = oRow("MagentoStoreID").ToString
        MagentoAPIUrl = oRow("MagentoAPIUrl").ToString
        MagentoUserName = oRow("MagentoUserName").ToString
        MagentoPassword = oRow("MagentoPassword").ToString
    End Sub

End Class

Public Class SmartMagento_StoreAPI_UpdateStoreProductQuantity
    Public Property Quantity As List(Of SmartMagento_StoreAPI_UpdateStoreProductQuantity_Quantity)
End Class

Public Class SmartMagento_StoreAPI_UpdateStoreProductQuantity_Quantity
    ''' <summary>
    ''' With default Json.NET settings, these lowercase property names become the JSON keys exactly
    ''' as written.
    ''' </summary>
    Public Property store_id As String
    Public Property location_id As String
    Public Property stock_quantity As List(Of SmartMagento_StoreAPI_UpdateStoreProductQuantity_Quantity_StockQuantity)
End Class
Public Class SmartMagento_StoreAPI_UpdateStoreProductQuantity_Quantity_StockQuantity
    Public Property product_id As Int64
    Public Property quantity As Int32
    Public Property status As Int32
End Class
