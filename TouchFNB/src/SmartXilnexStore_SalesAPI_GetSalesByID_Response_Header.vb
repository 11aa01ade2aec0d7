''' <summary>
''' Pairs a timestamp string with a sale object created at construction.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_GetSalesByID_Response_Header

    Public Property lastTimestamp As String
    Public Property sale As New SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data

End Class
