''' <summary>
''' Holds one delivery status change record as plain properties with no logic, pairing a Guid key
''' with the delivery's identifiers, status, vendor, and create and edit audit stamps.
''' </summary>
Public Class DeliveryOrderStatusHistory_DBParam

    Public Property AcDeliveryOrderStatusHistoryID As Guid

    Public Property DeliveryGUID As String

    Public Property DeliveryID As String

    Public Property DeliveryStatus As String

    Public Property DeliveryVendor As String

    Public Property EditDate As DateTime

    Public Property EditBy As String

    Public Property CreateDate As DateTime

    Public Property CreateBy As String

End Class
