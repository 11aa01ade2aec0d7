''' <summary>
''' Carries a card number and PIN as plain strings, initially Nothing.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collection_Xcard
    Public Property cardNumber As String
    Public Property cardPin As String
End Class
