''' <summary>
''' Wraps one sale data object, which is created on construction so it starts non-Nothing.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_SalesReturn_Response_Header

    Property sale As New SmartXilnexStore_SalesAPI_SalesReturn_Response_Data

End Class
