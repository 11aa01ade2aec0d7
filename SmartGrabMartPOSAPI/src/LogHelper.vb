Imports System.Data.SqlClient

''' <summary>
''' Writes one row per partner API call to SysLogGrabMartAPI in the POS database.
''' </summary>
Public Module LogHelper
    ''' <summary>
    ''' Each call opens its own connection, and the Using blocks close it. LogDate comes from
    ''' GETDATE on the database server. Open and ExecuteNonQuery errors are not caught here, so they
    ''' reach the API call that asked for the log. Callers pass empty strings for absent fields,
    ''' because a parameter whose value is Nothing counts as not supplied.
    ''' </summary>
    Public Sub InsertGrabMartAPILog(connectionString As String, cashier As String, orderId As String, apiName As String, url As String, statusCode As String, requestBody As String, responseBody As String, errorMessage As String)
        Using conn As New SqlConnection(connectionString)
            Using cmd As New SqlCommand("Insert Into SysLogGrabMartAPI(LogDate,Cashier,OrderID,APIName,RequestUrl,StatusCode,RequestData,ResponseData,ErrorMessage) Values(GETDATE(),@Cashier,@OrderID,@APIName,@RequestUrl,@StatusCode,@RequestData,@ResponseData,@ErrorMessage)", conn)
                cmd.Parameters.AddWithValue("@Cashier", cashier)
                cmd.Parameters.AddWithValue("@OrderID", orderId)
                cmd.Parameters.AddWithValue("@APIName", apiName)
                cmd.Parameters.AddWithValue("@RequestUrl", url)
                ' The callers pass an HttpStatusCode, which converts to its number, so the row
                ' holds 200 rather than OK.
                cmd.Parameters.AddWithValue("@StatusCode", statusCode)
                cmd.Parameters.AddWithValue("@RequestData", requestBody)
                cmd.Parameters.AddWithValue("@ResponseData", responseBody)
                cmd.Parameters.AddWithValue("@ErrorMessage", errorMessage)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Module
