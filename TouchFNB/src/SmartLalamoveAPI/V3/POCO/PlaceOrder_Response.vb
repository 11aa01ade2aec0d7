' Models the JSON returned when an order is placed as nested classes whose lowercase property
' names match the JSON keys, so Newtonsoft.Json can fill them by name. DeserializedJson parses the
' same text twice: once into these typed classes, and once as a JObject so the raw priceBreakdown
' object can be copied into PriceBreakDownDic. That dictionary keeps every key in the reply, even
' one that Pricebreakdown has no property for.
Namespace SmartLalamoveAPI.V3.POCO

    ''' <summary>
    ''' Place Order Response Info
    ''' </summary>
    Public Class PlaceOrder_Response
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
            Public Property metadata As Metadata

        End Class

        Public Class Distance
            Public Property value As String
            Public Property unit As String
        End Class

        Public Class Metadata
            Public Property restaurantOrderId As String
            Public Property restaurantName As String

        End Class

        Public Class _Stop
            Public Property coordinates As Coordinates
            Public Property address As String
            Public Property name As String
            Public Property phone As String
            Public Property stopId As String
            Public Property POD As POD
        End Class

        Public Class Coordinates
            Public Property lat As String
            Public Property lng As String
        End Class

        Public Class POD
            Public Property status As String

            Public Property image As String
            Public Property deliveredAt As Date
        End Class

        Public Shared Function DeserializedJson(json As String) As PlaceOrder_Response
            Dim retVal As PlaceOrder_Response = Newtonsoft.Json.JsonConvert.DeserializeObject(Of PlaceOrder_Response)(json)

            Dim objJson = Newtonsoft.Json.Linq.JObject.Parse(json)

            ' The reply must contain both data and priceBreakdown, since the second indexer and
            ' CreateReader are applied to whatever the first lookup returns.
            Dim jsonPriceBreakdown = objJson("data")("priceBreakdown")

            Dim pb = CType(Newtonsoft.Json.Linq.JToken.ReadFrom(jsonPriceBreakdown.CreateReader), Newtonsoft.Json.Linq.JObject)
            Dim pbDic = pb.ToObject(Of Dictionary(Of String, Object))

            retVal.PriceBreakDownDic = pbDic

            Return retVal
        End Function


        ''' <summary>
        ''' Keyed by the JSON property names, such as total or currency; only DeserializedJson fills
        ''' it, so it stays Nothing after a plain DeserializeObject call.
        ''' </summary>
        Public Property PriceBreakDownDic As Dictionary(Of String, Object)
    End Class

End Namespace
