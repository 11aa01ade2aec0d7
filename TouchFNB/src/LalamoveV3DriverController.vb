' Fetches a driver's details through LalamoveServiceV3 and stores them in the local database.
' DoGetDriverDetail builds the service from the database settings, and its result is what
' InsertNewUpdateExistDriverDataIntoDB expects as input. That method also downloads the driver
' photo before it saves.
Imports System.Net
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class LalamoveV3DriverController

    Public Function DoGetDriverDetail(ByVal orderRef As String, ByVal driverID As String) As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response

        ' When driverID is null or empty, this returns Nothing without reading settings or calling
        ' the API.
        If String.IsNullOrEmpty(driverID) OrElse String.IsNullOrEmpty(driverID) Then
            Return Nothing
        End If

        Dim sett As New LalamoveSetting
        sett.GetSettingFromDatabase()

        Dim service As New LalamoveServiceV3(sett.baseUrl, sett.apiVersion, sett.apiKey, sett.secret, sett.UN_Locode)

        Return service.GetDriverDetail(orderRef, driverID)
    End Function

    ''' <summary>
    ''' Update driver Information for bulk insert + update DB record. Needed for image downoad
    ''' </summary>
    ''' <param name="driverdetail"></param>
    ''' <param name="driverId"></param>
    ''' <remarks></remarks>
    Public Sub InsertNewUpdateExistDriverDataIntoDB(ByVal driverdetail As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response, ByVal driverId As String)

        ' driverdetail and its data must be non-null, or this throws.
        Dim _driD As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response.DataResponse = driverdetail.data

        Dim _webClient As New WebClient
        Dim url As String = _driD.photo
        Dim image As Byte() = Nothing

        ' The photo is downloaded only for a non-blank URL. A failed download is reported, image
        ' stays Nothing, and the record is still saved without the binary.
        If Not String.IsNullOrWhiteSpace(url) Then
            Try
                image = _webClient.DownloadData(url)
            Catch ex As Exception
                FuncLib.CatchError("97200", "Failed to load driver image. Image url: " + url, ex.ToString())
            End Try
        End If

        ' coordinates must be non-null, or building this parameter throws.
        Dim driverDBParam As New Lalamove_AcLalamoveDriver_DBParam With {
            .DriverID = driverId,
            .DriverName = _driD.name,
            .DriverPhone = _driD.phone,
            .DriverPhotoUrl = _driD.photo,
            .DriverPhotoBinary = image,
            .VehiclePlateNo = _driD.plateNumber,
            .Latitude = _driD.coordinates.lat,
            .Longitude = _driD.coordinates.lng
        }

        LalamoveDBRepo.InsertNewUpdateExistLalamoveDriver(driverDBParam)

    End Sub

End Class
