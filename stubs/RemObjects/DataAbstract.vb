' Stand-in for the RemObjects Data Abstract parts that SmartIMSConnectionLib uses. Tables travel
' in a Binary as DataSet XML with its schema.
Imports RemObjects.SDK
Imports RemObjects.SDK.Types

Namespace RemObjects.DataAbstract

    Public Class Bin2DataStreamer
        ''' <summary>Copies table tableName of the stream into destination: columns that it lacks
        ''' when applySchema is set, rows when applyData is set.</summary>
        Public Sub ReadDataTable(source As Binary, tableName As String, destination As DataTable, applySchema As Boolean, applyData As Boolean)
            Dim ds As New DataSet
            source.Position = 0
            ds.ReadXml(source, XmlReadMode.ReadSchema)
            If Not ds.Tables.Contains(tableName) Then Throw New InvalidDataException("The data stream holds no table " & tableName)
            Dim table = ds.Tables(tableName)
            If applySchema Then
                For Each column As DataColumn In table.Columns
                    If Not destination.Columns.Contains(column.ColumnName) Then destination.Columns.Add(column.ColumnName, column.DataType)
                Next
            End If
            If applyData Then
                For Each row As DataRow In table.Rows
                    Dim newRow = destination.NewRow()
                    For Each column As DataColumn In table.Columns
                        If destination.Columns.Contains(column.ColumnName) Then newRow(column.ColumnName) = row(column)
                    Next
                    destination.Rows.Add(newRow)
                Next
            End If
        End Sub

        Public Function WriteDataTable(table As DataTable, tableName As String) As Binary
            Dim ds As New DataSet
            table.TableName = tableName
            ds.Tables.Add(table)
            Dim result As New Binary
            ds.WriteXml(result, XmlWriteMode.WriteSchema)
            result.Position = 0
            Return result
        End Function
    End Class

    ''' <summary>
    ''' This stub's adapter only holds its three settings and does nothing with them, whereas Data
    ''' Abstract's RemoteDataAdapter also fills and updates tables through the remote service.
    ''' </summary>
    Public Class RemoteDataAdapter
        Public Property RemoteService As RemoteService
        Public Property DataStreamer As Bin2DataStreamer
        Public Property DynamicSelect As Boolean
    End Class

End Namespace

Namespace RemObjects.DataAbstract.Server

    Public Interface IDataAbstractService
        Inherits IROService
    End Interface

End Namespace
