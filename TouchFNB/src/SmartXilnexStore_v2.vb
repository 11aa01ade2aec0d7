''' <summary>
''' Shapes a shipment request as a wrapper around one shipment record, whose item list pairs
''' document item ids with quantities. A separate parameter class supplies the fixed endpoint path
''' and an autoShipment value.
''' </summary>
Public Class SmartXilnexStore_ShipmentAPI_Shipment

    Public Property shipment As SmartXilnexStore_ShipmentAPI_Shipment_Data
    Sub New()
        ' Created in the constructor so callers can set shipment fields at once without a Nothing
        ' check.
        shipment = New SmartXilnexStore_ShipmentAPI_Shipment_Data
    End Sub
End Class

Public Class SmartXilnexStore_ShipmentAPI_Shipment_Data

    Public Property shippingOutlet As String
    Public Property documentType As String
    Public Property documentId As String
    Public Property shippingDateTime As String
    Public Property shipmentItems As List(Of SmartXilnexStore_ShipmentAPI_Shipment_Data_Item)

    Sub New()
        ' Starts empty rather than Nothing, so items can be added straight away.
        shipmentItems = New List(Of SmartXilnexStore_ShipmentAPI_Shipment_Data_Item)
    End Sub
End Class

Public Class SmartXilnexStore_ShipmentAPI_Shipment_Data_Item
    Public Property documentItemId As String
    Public Property shippingQuantity As String
End Class

Public Class SmartXilnexStore_ShipmentAPI_Shipment_Params
    Public ReadOnly Property APIEndPoint As String
        Get
            Return $"/logic/v2/shipment/"
        End Get
    End Property

    ''' <summary>
    ''' Stays -1 unless the caller assigns another value.
    ''' </summary>
    Public Property autoShipment As Integer = -1
End Class
