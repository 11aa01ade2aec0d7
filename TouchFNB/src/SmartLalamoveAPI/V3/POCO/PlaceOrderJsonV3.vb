' Holds the shapes for placing an order from an earlier quotation. DataRequest refers to it by
' quotationId and names one sender and an array of recipients, each tied to a stop by stopId.
' PlaceOrder_Optional_RequestParam groups the optional flags, partner and metadata that mirror
' DataRequest's own fields, and it reuses the same Metadata class.
Namespace SmartLalamoveAPI.V3.POCO

    Public Class PlaceOrder_Optional_RequestParam
        ''' <summary>
        ''' An unset Boolean is False, so proof of delivery and recipient SMS stay off unless
        ''' enabled.
        ''' </summary>
        Public Property isPODEnabled As Boolean
        Public Property isRecipientSMSEnabled As Boolean
        Public Property partner As String
        Public Property metadata As PlaceOrder_RequestBody.Metadata
    End Class

    Public Class PlaceOrder_RequestBody
        ''' <summary>
        ''' Not created up front, unlike the quotation request, so data stays Nothing until a
        ''' DataRequest is assigned.
        ''' </summary>
        Public Property data As DataRequest

        Public Class DataRequest
            Public Property quotationId As String
            Public Property sender As Sender
            Public Property recipients As Recipient()
            Public Property isPODEnabled As Boolean
            Public Property isRecipientSMSEnabled As Boolean
            Public Property partner As String
            Public Property metadata As Metadata
        End Class

        Public Class Sender
            Public Property stopId As String
            Public Property name As String
            Public Property phone As String
        End Class

        Public Class Metadata
            Public Property restaurantOrderId As String
            Public Property restaurantName As String
        End Class

        Public Class Recipient
            Public Property stopId As String
            Public Property name As String
            Public Property phone As String
            Public Property remarks As String
        End Class
    End Class

End Namespace
