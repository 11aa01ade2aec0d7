''' <summary>
''' Holds one driver's details for storage. It can be filled by hand through the empty constructor,
''' or from a driver detail response of either the LalamoveAPI client or the SmartLalamoveAPI V3
''' client, where the V3 fields sit under data. The driver ID always comes from the caller rather
''' than the response. Neither filling constructor sets DriverPhotoBinary, Longitude or Latitude, so
''' these stay Nothing until set.
''' </summary>
Public Class Lalamove_AcLalamoveDriver_DBParam

    Public Property DriverID As String

    Public Property DriverName As String

    Public Property DriverPhone As String

    Public Property VehiclePlateNo As String

    Public Property DriverPhotoUrl As String

    Public Property DriverPhotoBinary As Byte()

    Public Property Longitude As String

    Public Property Latitude As String


    Public Sub New()

    End Sub

    Public Sub New(driverId As String, driverdetail As LalamoveAPI.GetDriverDetailResponse)
        Me.New()
        Me.DriverID = driverId
        Me.DriverName = driverdetail.name
        Me.DriverPhone = driverdetail.phone
        Me.DriverPhotoUrl = driverdetail.photo
        Me.VehiclePlateNo = driverdetail.plateNumber
    End Sub


    Public Sub New(driverId As String, driverdetail As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response)
        Me.New()

        Dim driver = driverdetail.data

        Me.DriverID = driverId
        Me.DriverName = driver.name
        Me.DriverPhone = driver.phone
        Me.DriverPhotoUrl = driver.photo
        Me.VehiclePlateNo = driver.plateNumber
    End Sub

End Class
