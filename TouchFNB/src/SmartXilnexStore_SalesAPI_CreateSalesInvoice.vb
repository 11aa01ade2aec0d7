''' <summary>
''' Groups one sale record with a list of voucher entries, both pre-created so neither starts as
''' Nothing.
''' </summary>
Public Class SmartXilnexStore_SalesAPI_CreateSalesInvoice
    Public Property sale() As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data = New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data
    Public Property listVoucherMaster() As List(Of SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList) = New List(Of SmartXilnexStore_SalesAPI_CreateSalesInvoice_VoucherList)
End Class
