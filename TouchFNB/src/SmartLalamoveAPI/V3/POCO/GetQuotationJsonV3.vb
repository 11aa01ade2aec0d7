' Holds the request and response shapes for a delivery quotation: callers fill
' GetQuotation_RequestBody.data, may set the schedule through SetScheduleAt, and read
' GetQuotation_Response.data back. Request and response each declare their own Item,
' Cashondelivery, DeliveryStop and Coordinates classes, so the same-named nested types are
' distinct and not interchangeable. The response versions add fields such as stopId and drop
' others such as quantity. Values like weight and amount are kept as strings rather than numbers.
Namespace SmartLalamoveAPI.V3.POCO

    Public Class GetQuotation_RequestBody

#Region "Public Methods"

        ''' <summary>
        ''' Created eagerly, so data is never Nothing on a new request and SetScheduleAt can write
        ''' into it at once.
        ''' </summary>
        Public Property data As New DataRequest

        ''' <summary>
        ''' Passing Nothing clears any earlier schedule, because the helper returns Nothing for an
        ''' empty value.
        ''' </summary>
        Public Sub SetScheduleAt(scheduleAt As DateTime?)
            data.scheduleAt = GetUniversalTimezone_ISO8601_String(scheduleAt)
        End Sub

#End Region

#Region "Private Helper Methods"

        Private Function GetUniversalTimezone_ISO8601_String(dateTime As DateTime?) As String
            ' The value goes to UTC before the round-trip "o" format, so a local 14:30 on a UTC+8
            ' machine is written as 06:30 with a trailing Z.
            Return If(dateTime.HasValue, dateTime.Value.ToUniversalTime.ToString("o"), Nothing)
        End Function

#End Region

#Region "Nested Class"

        ''' <summary>
        ''' Set directly by callers, except scheduleAt, which is normally filled through
        ''' SetScheduleAt so that it is always UTC text.
        ''' </summary>
        Public Class DataRequest

            Public Property scheduleAt As String

            Public Property serviceType As String

            Public Property specialRequests As String()

            Public Property language As String

            Public Property stops As DeliveryStop()

            Public Property item As Item

            Public Property isRouteOptimized As Boolean

            Public Property cashOnDelivery As Cashondelivery

        End Class

        Public Class Item

            Public Property quantity As String

            Public Property weight As String

            Public Property categories As String()

            Public Property handlingInstructions As String()

        End Class

        Public Class Cashondelivery

            Public Property amount As String

        End Class

        Public Class DeliveryStop

            Public Property coordinates As Coordinates

            Public Property address As String

            ''' <summary>
            ''' A blank lat or lng drops the whole Coordinates object, leaving an address-only stop;
            ''' the address is stored as given either way.
            ''' </summary>
            Public Sub New(lat As String, lng As String, address As String)
                Me.coordinates = New Coordinates With {
                                        .lat = lat,
                                        .lng = lng
                                        }
                If String.IsNullOrWhiteSpace(lat) OrElse String.IsNullOrWhiteSpace(lng) Then
                    Me.coordinates = Nothing
                End If
                Me.address = address
            End Sub

        End Class

        Public Class Coordinates

            ''' <summary>
            ''' These empty defaults only show when Coordinates is built without an initializer,
            ''' because DeliveryStop always overwrites them.
            ''' </summary>
            Public Property lat As String = String.Empty
            Public Property lng As String = String.Empty

        End Class

#End Region

    End Class

    Public Class GetQuotation_Response
        Public Property data As DataResponse

        Public Class DataResponse
            Inherits OrderPriceBreakdown
            Public Property quotationId As String
            ''' <summary>
            ''' Unlike the request's string scheduleAt, this one is read back as a DateTime.
            ''' </summary>
            Public Property scheduleAt As DateTime
            Public Property expiresAt As DateTime
            Public Property serviceType As String
            Public Property specialRequests As String()
            Public Property language As String
            Public Property stops As DeliveryStop()
            Public Property isRouteOptimized As Boolean
            Public Property item As Item
            Public Property cashOnDelivery As Cashondelivery
        End Class

        Public Class Item
            Public Property weight As String
            Public Property categories As String()
        End Class

        Public Class Cashondelivery
            Public Property amount As String
        End Class

        Public Class DeliveryStop
            Public Property stopId As String
            Public Property coordinates As Coordinates
            Public Property address As String
        End Class

        Public Class Coordinates
            Public Property lat As String
            Public Property lng As String
        End Class

    End Class

End Namespace
