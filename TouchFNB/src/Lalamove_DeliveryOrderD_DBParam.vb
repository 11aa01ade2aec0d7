''' <summary>
''' Holds one delivery stop as plain properties: its index, address, coordinates, country, contact,
''' remark, stop ID and proof-of-delivery status, alongside an AcLalamoveGUID Guid key.
''' </summary>
Public Class Lalamove_DeliveryOrderD_DBParam

    Public Property AcLalamoveGUID As Guid

    Public Property DeliveryInfoToStopIndex As Integer

    Public Property PODStatus As String

    Public Property StopLongitude As String

    Public Property StopLatitude As String

    Public Property StopAddress As String

    Public Property StopCountry As String

    Public Property DeliveryInfoToContactName As String

    Public Property DeliveryInfoToContactNumber As String

    Public Property Remark As String

    Public Property StopId As String

End Class
