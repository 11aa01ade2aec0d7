''' <summary>
''' Sets the order's delivery status to canceled through the dataset, returning True only when a row
''' was updated.
''' </summary>
Public Class HDSCancel_Controller

    Public Sub New()

    End Sub

    Public Function DoCancel(orderGuid As Guid) As Boolean
        Dim ds = New NewHomeDeliveryServiceDataSet
        Dim affectedRow = ds.UpdateHDSOrderM_DeliveryStatus(orderGuid, NewHDSDeliveryStatusEnum.CANCELED)

        Return (affectedRow <> 0)

    End Function
End Class
