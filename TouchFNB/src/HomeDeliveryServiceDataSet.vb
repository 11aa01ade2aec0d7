Partial Class HomeDeliveryServiceDataSet

    ''' <summary>
    ''' Sets the delivery status of one first-party delivery order; the status is stored by its
    ''' enum name. Returns the number of rows changed.
    ''' </summary>
    Public Function UpdateMasterDeliveryStatus(ByVal orderGuid As Guid, ByVal status As TouchPOSDatabaseModule.HDSDeliveryStatusEnum) As Integer
        Using adapter As New HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderMTableAdapter
            Return adapter.UpdateDeliveryStatusByGuid(status.ToString, orderGuid)
        End Using
    End Function

    ''' <summary>
    ''' Points one delivery order at its driver. Returns the number of rows changed.
    ''' </summary>
    Public Function UpdateOrderMDriverID(ByVal orderGuid As Guid, ByVal driverID As String) As Integer
        Using adapter As New HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderMTableAdapter
            Return adapter.UpdateOrderMDriverID(driverID, orderGuid)
        End Using
    End Function

    ''' <summary>
    ''' Stores the driver of a delivery order: a new DriverID is added, a known one is updated with
    ''' the details given. The order itself is joined to the driver through its DriverID.
    ''' </summary>
    Public Function InsertNewDriverRecord(ByVal orderGuid As Guid, ByVal driver As frmPopupHDSDriverDetails.DriverDetailParam) As Integer
        Using adapter As New HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDriverTableAdapter
            Return adapter.InsertNewUpdateExistByDriverID(driver.DriverID, driver.DriverName, driver.DriverPhoneNo, driver.DriverVehicleNo)
        End Using
    End Function

End Class
