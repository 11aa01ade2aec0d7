''' <summary>
''' Holds one Lalamove delivery order header as plain properties with no logic: order references,
''' status, price, driver, service type, requester contact, and schedule and creation details.
''' Unlike the stop class, it keeps AdditionalServices as a string array and FleetOption as the
''' LalamoveAPI fleetOptionEnum rather than as text.
''' </summary>
Public Class Lalamove_DeliveryOrderM_DBParam

    Public Property AcLalamoveGuid As Guid

    Public Property AcLalamoveDeliveryOrderMID As String

    Public Property LalamoveOrderRef As String

    Public Property LalamoveCustomerOrderId As String

    Public Property DeliveryStatus As String

    Public Property Price As Decimal

    Public Property DriverId As String

    Public Property ServiceType As String

    Public Property RequesterName As String

    Public Property RequesterContact As String

    Public Property AdditionalServices As String()

    Public Property IsRequireProofOfDelivery As Boolean

    Public Property IsSMSNotification As Boolean

    Public Property FleetOption As LalamoveAPI.fleetOptionEnum

    Public Property ShareLink As String

    Public Property ScheduleAt As DateTime

    Public Property CreateAt As DateTime

    Public Property CreateBy As String


End Class
