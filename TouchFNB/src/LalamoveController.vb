' Wraps calls to the Lalamove service and stores driver data. Each method creates a new
' LalamoveSetting, calls GetSettingFromDatabase, and builds a LalamoveService from its base URL,
' API version, key, secret and UN_Locode before making one request, so no state is shared between
' calls. A caller can feed the detail and location responses from the driver methods into
' InsertNewUpdateExistDriverDataIntoDB, which downloads the photo and hands everything to
' LalamoveDBRepo.
Imports LalamoveAPI

Public Class LalamoveGetDetailController
    Public Function GetOrderDetail(orderRefNo As String) As GetOrderDetailResponse
        Dim obj As New LalamoveSetting
        obj.GetSettingFromDatabase()

        Dim LalamoveAPI As New LalamoveService(obj.baseUrl, obj.apiVersion, obj.apiKey, obj.secret, obj.UN_Locode)
        Return LalamoveAPI.GetOrderDetail(orderRefNo)

    End Function
End Class

Public Class LalamoveDriverController
    Public Function DoGetDriverDetail(orderRef As String, driverID As String) As GetDriverDetailResponse
        ' Returns Nothing before any settings are loaded if either id is null or empty, so callers
        ' must check for Nothing.
        If String.IsNullOrEmpty(orderRef) OrElse String.IsNullOrEmpty(driverID) Then
            Return Nothing
        End If

        Dim obj As New LalamoveSetting
        obj.GetSettingFromDatabase()

        Dim LalamoveAPI As New LalamoveService(obj.baseUrl, obj.apiVersion, obj.apiKey, obj.secret, obj.UN_Locode)
        Return LalamoveAPI.GetDriverDetail(orderRef, driverID)
    End Function

    Public Function DoGetDriverLocation(orderRef As String, driverID As String) As GetDriverLocationResponse
        Dim obj As New LalamoveSetting
        obj.GetSettingFromDatabase()

        Dim LalamoveAPI As New LalamoveService(obj.baseUrl, obj.apiVersion, obj.apiKey, obj.secret, obj.UN_Locode)
        Return LalamoveAPI.GetDriverLocation(orderRef, driverID)
    End Function

    Public Sub InsertNewUpdateExistDriverDataIntoDB(driverdetail As GetDriverDetailResponse, driverLocation As GetDriverLocationResponse, driverId As String)
        'download image : https://stackoverflow.com/a/9540633 https://stackoverflow.com/a/518555
        Dim wc As New System.Net.WebClient
        Dim imageUrl As String = driverdetail.photo
        Dim driverPhoto As Byte() = Nothing

        ' The photo stays Nothing when the URL is blank or the download throws. A failure is
        ' logged through CatchError with code 97200, and the driver is still saved with the URL
        ' but no binary.
        If Not (String.IsNullOrWhiteSpace(imageUrl)) Then
            Try
                driverPhoto = wc.DownloadData(imageUrl)
            Catch ex As Exception
                CatchError(97200, "Failed to load driver image. Image url: " + imageUrl, ex.ToString)
            End Try
        End If
        wc.Dispose()

        ' driverLocation and its location must not be Nothing here, because latitude and longitude
        ' are read from them.
        Dim dbParam As New Lalamove_AcLalamoveDriver_DBParam With {.DriverID = driverId,
            .DriverName = driverdetail.name,
            .DriverPhone = driverdetail.phone,
            .DriverPhotoUrl = driverdetail.photo,
            .DriverPhotoBinary = driverPhoto,
            .VehiclePlateNo = driverdetail.plateNumber,
            .Latitude = driverLocation.location.lat,
            .Longitude = driverLocation.location.lng}

        LalamoveDBRepo.InsertNewUpdateExistLalamoveDriver(dbParam)
    End Sub

End Class
