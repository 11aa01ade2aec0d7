Partial Class NewHomeDeliveryServiceDataSet

    ''' <summary>
    ''' Writes a new home delivery order master row. A new order starts ON_GOING, stamped with the
    ''' cashier and the time. Returns the number of rows written.
    ''' </summary>
    Public Function InsertHDSOrderM(ByVal orderGuid As Guid, ByVal vendorName As String, ByVal refNo As String, ByVal remark As String) As Integer
        Using adapter As New NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceOrderMTableAdapter
            Return adapter.InsertNew(orderGuid, Nothing, NewHDSDeliveryStatusEnum.ON_GOING.ToString, vendorName, refNo, remark, frmLogin.sCashier, Date.Now)
        End Using
    End Function

    ''' <summary>
    ''' Sets the delivery status of one order master row; the status is stored by its enum name.
    ''' Returns the number of rows changed.
    ''' </summary>
    Public Function UpdateHDSOrderM_DeliveryStatus(ByVal orderGuid As Guid, ByVal status As NewHDSDeliveryStatusEnum) As Integer
        Using adapter As New NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceOrderMTableAdapter
            Return adapter.UpdateDeliveryStatusByGUID(status.ToString, frmLogin.sCashier, Date.Now, orderGuid)
        End Using
    End Function

End Class
