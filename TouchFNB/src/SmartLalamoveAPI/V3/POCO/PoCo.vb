' Plain data shapes that Newtonsoft.Json maps to and from the delivery API's v3 JSON bodies: order
' detail, a priority-fee request and its reply, quotation detail, and optional quotation inputs.
' Each top-level class wraps its payload in a data property. Nested helper classes are declared
' separately in each outer class, so a Coordinates in one response is a different type from a
' Coordinates in another. Most numeric values, including coordinates and prices, are held as
' strings exactly as sent.
Imports Newtonsoft.Json

Namespace SmartLalamoveAPI.V3.POCO
Public Class GetOrderDetail_Response


    ''' <summary>
    ''' The other data properties carry no attribute, so Newtonsoft matches them by property name,
    ''' ignoring case when reading.
    ''' </summary>
    <JsonProperty("data")>
    Public Property data As DataResponse
    Public Class DataResponse
        Inherits OrderPriceBreakdown
        Public Property orderId As String
        Public Property quotationId As String
        Public Property driverId As String
        Public Property shareLink As String
        Public Property status As String
        Public Property distance As Distance
        Public Property stops As _Stop()
    End Class
    Public Class Distance
        Public Property value As String
        Public Property unit As String
    End Class
    ''' <summary>
    ''' The leading underscore is needed because Stop is a reserved word in Visual Basic.
    ''' </summary>
    Public Class _Stop
        Public Property coordinates As Coordinates
        Public Property address As String
        Public Property name As String
        Public Property phone As String
        Public Property POD As POD
    End Class
    Public Class Coordinates
        Public Property lat As String
        Public Property lng As String
    End Class
    Public Class POD
        Public Property status As String
        Public Property image As String
        ''' <summary>
        ''' This property is not nullable, so a stop whose JSON omits deliveredAt keeps
        ''' DateTime.MinValue.
        ''' </summary>
        Public Property deliveredAt As DateTime
    End Class
End Class


Public Class AddPriorityFee_RequestBody
    ''' <summary>
    ''' The constructor builds the nested body in one step, so serialising a new instance always
    ''' yields a data object holding priorityFee.
    ''' </summary>
    Sub New(ByVal priorityFee As Decimal)
        data = New DataRequest
        ' CStr formats with the current culture, so 12.5 becomes "12.5" or "12,5" depending on the
        ' machine's regional settings.
        data.priorityFee = CStr(priorityFee)
    End Sub
    Public Property data As DataRequest
    Public Class DataRequest
        Public Property priorityFee As String

    End Class
End Class

Public Class AddPriorityFee_Response


    Public Property data As DataResponse
    Public Class DataResponse
        Public Property orderId As String
        Public Property quotationId As String
        Public Property priceBreakdown As Pricebreakdown
        Public Property driverId As String
        Public Property shareLink As String
        Public Property status As String
        Public Property distance As Distance
        Public Property stops As _Stop()
    End Class
    ''' <summary>
    ''' Unlike the other responses, this one declares its own price breakdown instead of inheriting
    ''' OrderPriceBreakdown.
    ''' </summary>
    Public Class Pricebreakdown
        Public Property base As String
        Public Property extraMileage As String
        Public Property surcharge As String
        Public Property minimumSurcharge As String
        Public Property discountCap As String
        Public Property multiStopSurcharge As String
        Public Property vat As String
        Public Property totalExcludePriorityFee As String
        Public Property total As String
        Public Property currency As String
    End Class
    Public Class Distance
        Public Property value As String
        Public Property unit As String
    End Class
    Public Class _Stop
        Public Property coordinates As Coordinates
        Public Property address As String
        Public Property name As String
        Public Property phone As String
    End Class
    Public Class Coordinates
        Public Property lat As String
        Public Property lng As String
    End Class
End Class


Public Class GetQuotationDetail_Response

    Public Property data As DataResponse
    Public Class DataResponse
        Inherits OrderPriceBreakdown
        Public Property quotationId As String
        Public Property scheduleAt As Date
        Public Property expiresAt As Date
        Public Property serviceType As String
        Public Property specialRequests As String()
        Public Property language As String
        Public Property stops As _Stop()
        Public Property isRouteOptimized As Boolean
        Public Property item As Item

    End Class
    Public Class Item
        Public Property weight As String
        Public Property categories As String()
    End Class
    Public Class _Stop
        Public Property stopId As String
        Public Property coordinates As Coordinates
        Public Property address As String
    End Class
    Public Class Coordinates
        Public Property lat As String
        Public Property lng As String
    End Class


End Class

Public Class GetQuotation_Optional_Param
    ''' <summary>
    ''' Nullable so callers can leave the schedule unset, while isRouteOptimized has no unset state
    ''' and defaults to False.
    ''' </summary>
    Public Property scheduleAt As Nullable(Of Date)
    Public Property specialRequests As String()
    Public Property isRouteOptimized As Boolean
End Class
End Namespace
