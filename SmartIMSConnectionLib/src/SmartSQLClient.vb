Imports System.Data
Imports System.Data.SqlClient
Imports SmartAccLibrary

Public Class SmartSQLClient
    ''' <summary>
    ''' Single shared instance: Instance() builds it with the parameterless constructor, which sets
    ''' no connection string or connection, so ReInitInstance must run before any query method.
    ''' </summary>
    Private Shared FInstance As SmartSQLClient
    Public Shared Function Instance() As SmartSQLClient
        If FInstance Is Nothing Then
            FInstance = New SmartSQLClient
        End If
        Return FInstance
    End Function

    Public Shared Sub ReInitInstance(ByVal strConnectionString As String)
        ' The old connection is disposed before the instance is replaced, and the new constructor
        ' opens its own connection straight away through TestConnection.
        If FInstance IsNot Nothing AndAlso FInstance.FSmartSQLClientConnection IsNot Nothing Then FInstance.FSmartSQLClientConnection.Dispose()
        FInstance = New SmartSQLClient(strConnectionString)
    End Sub
    Public Shared Sub ReInitInstance()
        ' This form takes the connection string from SmartClientEmbeddedDB's
        ' retrievePOSConnectionString.
        ReInitInstance(SmartClientEmbeddedDB.Instance.retrievePOSConnectionString)
    End Sub

#Region "Property Methods"

    Private FSmartSQLClientConnectionString As String
    Public Property SmartSQLClientConnectionString() As String
        Get
            Return FSmartSQLClientConnectionString
        End Get
        Set(value As String)
            FSmartSQLClientConnectionString = value
        End Set
    End Property

    Private FSmartSQLClientConnection As SqlConnection
    Public Property SmartSQLClientConnection() As SqlConnection
        Get
            Return FSmartSQLClientConnection
        End Get
        Set(value As SqlConnection)
            FSmartSQLClientConnection = value
        End Set
    End Property

    Private FSmartSQLClientCommand As SqlCommand

    Private FSmartSQLClientTransaction As SqlTransaction

    Private FSmartSQLClientDataAdapter As SqlDataAdapter

#End Region

#Region "Methods: General"
    Private Sub New()
        FSmartSQLClientTransaction = Nothing
    End Sub
    Private Sub New(strConnectionString As String)
        FSmartSQLClientTransaction = Nothing
        FSmartSQLClientConnectionString = strConnectionString
        FSmartSQLClientConnection = New SqlConnection(Me.SmartSQLClientConnectionString)
        ' If the open fails, construction still completes and leaves the connection closed,
        ' because TestConnection catches the error and returns False.
        Me.TestConnection()
    End Sub

    Public Function TestConnection() As Boolean
        Dim bResult As Boolean = False
        Try
            ' Closing first makes Open valid whether or not the connection was already open; any
            ' exception yields False instead of propagating.
            Me.SmartSQLClientConnection.Close()
            Me.SmartSQLClientConnection.Open()
            bResult = True
        Catch ex As Exception
            bResult = False
        End Try
        Return bResult
    End Function

#End Region

#Region "Methods: Execution"
    Public Function ExecuteNonQuery(SQL As String) As SmartAccErrMsgList

        ' Errors are returned rather than thrown: an empty list means the command ran, and each
        ' failure adds the exception's full text.
        Dim Result As New SmartAccErrMsgList

        Dim iResult As Integer

        Try

            Using cmd As New SqlCommand
                cmd.Connection = Me.SmartSQLClientConnection
                cmd.CommandText = SQL
                iResult = cmd.ExecuteNonQuery
            End Using

        Catch ex As Exception
            Result.Add(ex.ToString)
        End Try

        Return Result
    End Function
    Public Function ExecuteNonQuery(cmd As SqlClient.SqlCommand) As SmartAccErrMsgList

        Dim Result As New SmartAccErrMsgList
        Dim iResult As Integer
        Try
            ' The caller's command is pointed at the shared connection, replacing any connection
            ' it had; it is not disposed here, so the caller still owns it.
            cmd.Connection = Me.SmartSQLClientConnection
            iResult = cmd.ExecuteNonQuery
        Catch ex As Exception
            Result.Add(ex.ToString)
        End Try
        Return Result
    End Function

    ''' <summary>
    ''' Unlike ExecuteNonQuery, errors propagate to the caller. Only the first result set is
    ''' returned, and a statement that yields no result set leaves the DataSet without tables, so
    ''' Tables(0) throws.
    ''' </summary>
    Public Function ExecuteDataTable(strSQL As String) As DataTable
        Using ds As DataSet = New DataSet
            Using cmd As New SqlCommand
                cmd.Connection = Me.SmartSQLClientConnection
                cmd.CommandText = strSQL
                Using adp = New SqlDataAdapter(cmd)
                    adp.Fill(ds)
                End Using
            End Using
            Return ds.Tables(0)
        End Using
    End Function

    Public Function GetPOSCounterDownload() As String
        Using SqlCommand As New SqlClient.SqlCommand
            SqlCommand.Connection = Me.SmartSQLClientConnection
            SqlCommand.CommandText = "Select DownCounter From SysSetting NOLOCK"
            ' ExecuteScalar gives the first column of the first row, or Nothing when SysSetting
            ' has no rows, and the value is converted to String on return.
            Return SqlCommand.ExecuteScalar()
        End Using
    End Function

    Public Function GetPOSCounterUpload() As String
        Using SqlCommand As New SqlClient.SqlCommand
            SqlCommand.Connection = Me.SmartSQLClientConnection
            SqlCommand.CommandText = "Select UpCounter From SysSetting WITH (NOLOCK)"
            Return SqlCommand.ExecuteScalar()
        End Using
    End Function

    Public Function GetPOSCounterCompanyUpload() As String
        Dim Result As New SmartAccErrMsgList
        Dim cmd As New SmartCommand("Select AcCompanyID From AcLocation WITH (NOLOCK) WHERE AcLocationID = @AcLocationID#s")
        ' The upload counter value is used as the AcLocationID when looking up the owning company,
        ' and Rows(0) throws when no location matches.
        cmd.SetParameter("AcLocationID", Me.GetPOSCounterUpload)
        cmd.ExecuteDataTable(Result)
        Return cmd.ExecuteDataTable(Result).Rows(0)(0).ToString
    End Function

#End Region

End Class
