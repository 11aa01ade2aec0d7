' Part of the SmartIMSServer stand-in: the SmartIMSService calls that the client programs make.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports RemObjects.DataAbstract
Imports RemObjects.SDK.Types
Imports SmartIMSConnectionLib.SmartIMSLibrary

''' <summary>Runs SQL text on the session's database, or on the connection string given.</summary>
Public Class SmartIMSService
    Private ReadOnly FSession As Session

    Public Sub New(session As Session)
        FSession = session
    End Sub

    Private Shared Function Fill(connectionString As String, sql As String, Optional maxRecords As Integer = 0) As DataSet
        Dim result As New DataSet
        Using adapter As New SqlDataAdapter(sql, connectionString)
            If maxRecords > 0 Then
                result.Tables.Add(New DataTable("Table"))
                adapter.Fill(0, maxRecords, result.Tables(0))
            Else
                adapter.Fill(result)
            End If
        End Using
        Return result
    End Function

    Public Function CustomSQLGetData(aSQLText As String, aIncludeSchema As Boolean, aMaxRecords As Integer) As Binary
        Dim ds = Fill(FSession.ConnectionString, aSQLText, aMaxRecords)
        Dim table As New DataTable
        If ds.Tables.Count > 0 Then
            table = ds.Tables(0)
            ds.Tables.Remove(table)
        End If
        Return New Bin2DataStreamer().WriteDataTable(table, "SQLResult")
    End Function

    Public Function CustomSQLGetDataset(aSQLText As String) As Binary
        Dim result As New Binary
        Fill(FSession.ConnectionString, aSQLText).WriteXml(result, XmlWriteMode.WriteSchema)
        result.Position = 0
        Return result
    End Function

    Public Function CustomSQLExecuteCommand(aSQLText As String) As Integer
        Using connection As New SqlConnection(FSession.ConnectionString), command As New SqlCommand(aSQLText, connection)
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The first result table as XML with its schema.</summary>
    Public Function CustomSQLGetXMLString(aSQLText As String, aConnectionString As String) As String
        Dim ds = Fill(aConnectionString, aSQLText)
        Using writer As New StringWriter
            If ds.Tables.Count > 0 Then ds.Tables(0).WriteXml(writer, XmlWriteMode.WriteSchema)
            Return writer.ToString()
        End Using
    End Function

    Public Function CustomSQLGetXML(aSQLText As String, aConnectionString As String) As XmlNode
        Dim doc As New XmlDocument
        doc.LoadXml(CustomSQLGetXMLString(aSQLText, aConnectionString))
        Return doc.DocumentElement
    End Function

    ''' <summary>Empty when the statement ran, else the error.</summary>
    Public Function CustomSQLClientCommand(aSQLText As String, aConnectionString As String) As String
        Try
            Using connection As New SqlConnection(aConnectionString), command As New SqlCommand(aSQLText, connection)
                connection.Open()
                command.ExecuteNonQuery()
            End Using
            Return String.Empty
        Catch ex As SqlException
            Return ex.Message
        End Try
    End Function

    ''' <summary>Sets the web store order's status (AcMagentoOrderM.MG_Status, found by its increment id);
    ''' answers one row whose RequestIsSuccess is Y, or N when no order has that id.</summary>
    Public Function DoMagentoOrderStatusUpdate(AcMagentoStoreID As String, AcMagentoStoreDesc As String, IsActive As String, MagentoStoreID As String,
                                               MagentoAPIUrl As String, MagentoUserName As String, MagentoPassword As String, MG_Entity_ID As Long,
                                               MG_Increment_ID As String, MG_Status_UpdateTo As String, AcClientSocketID As String,
                                               AcLocationID As String, AcTerminalID As String, AcPersonalID As String) As Binary
        Dim updated As Integer
        Using connection As New SqlConnection(FSession.ConnectionString),
              command As New SqlCommand("Update AcMagentoOrderM Set MG_Status=@Status Where MG_Increment_ID=@IncrementID", connection)
            command.Parameters.AddWithValue("@Status", MG_Status_UpdateTo)
            command.Parameters.AddWithValue("@IncrementID", MG_Increment_ID)
            connection.Open()
            updated = command.ExecuteNonQuery()
        End Using
        Dim result As New DataSet("MagentoOrderStatus")
        result.Tables.Add("Result").Columns.Add("RequestIsSuccess")
        result.Tables(0).Rows.Add(If(updated > 0, "Y", "N"))
        Dim stream As New Binary
        result.WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Return stream
    End Function
End Class

''' <summary>Login to a database of the server by its name. The password is not checked: this
''' stand-in lets in whoever the database lets in with the server's own connection string.</summary>
Public Class SmartMultiDBLoginService
    Private ReadOnly FSession As Session
    Private ReadOnly FConnectionString As String

    Public Sub New(session As Session, connectionString As String)
        FSession = session
        FConnectionString = connectionString
    End Sub

    Public Function GetConnectionString(aConnectionName As String) As String
        Return New SqlConnectionStringBuilder(FConnectionString) With {.InitialCatalog = aConnectionName}.ToString()
    End Function

    Public Function MultiDbLogin(aUserID As String, aPassword As String, aConnectionName As String, ByRef aUserInfo As UserInfo) As Boolean
        Dim connectionString = GetConnectionString(aConnectionName)
        Using connection As New SqlConnection(connectionString)
            connection.Open()
        End Using
        FSession.ConnectionString = connectionString
        aUserInfo = New UserInfo With {.UserID = aUserID, .SessionID = FSession.ClientID.ToString()}
        Return True
    End Function
End Class
