''' <summary>
''' Shared helpers called without an instance: copying and captioning DataTables, mapping object
''' types to one-letter codes, fixed date bounds, opening a URL, detecting unsaved DataSet edits and
''' formatting Booleans as Y or N. The class has no fields, so the methods share no state and can be
''' called in any order.
''' </summary>
Public Class SmartLib
#Region "Enum: System Object Type"
    Public Enum SystemObjectType
        Screen = 1
        Process = 2
        Enquiry = 3
        Report = 4
    End Enum
#End Region
#Region "Helpers"
    Public Overloads Shared Sub DBMakeDataTableCaptionAsColumn(ByRef dt As DataTable)
        'Auto Create Caption as ColumnName
        For Each dc As DataColumn In dt.Columns
            dt.Columns(dc.ColumnName).Caption = dc.ColumnName
        Next
    End Sub

    Public Overloads Shared Sub DBCopyDataTableToDataTableWithColumnExists(dtSource As DataTable, dtDestination As DataTable)
        ' Destination rows are cleared first, so the result holds exactly one new row per source
        ' row; source columns missing from the destination are skipped, and destination-only
        ' columns keep their default values.
        dtDestination.Rows.Clear()
        For Each dr As DataRow In dtSource.Rows
            With dtDestination
                Dim drNew As DataRow = .NewRow()
                For Each sourceColumns As DataColumn In dtSource.Columns
                    If .Columns.Contains(sourceColumns.ColumnName) Then
                        drNew.Item(sourceColumns.ColumnName) = dr.Item(sourceColumns.ColumnName)
                    End If
                Next
                .Rows.Add(drNew)
            End With
        Next
    End Sub
#End Region
#Region "URL"
    Public Overloads Shared Function GetSystemObjectType(enumSystemObjectType As SystemObjectType) As String
        Select Case enumSystemObjectType
            Case SystemObjectType.Screen : GetSystemObjectType = "S"
            Case SystemObjectType.Process : GetSystemObjectType = "P"
            Case SystemObjectType.Enquiry : GetSystemObjectType = "Q"
            Case SystemObjectType.Report : GetSystemObjectType = "R"
            ' Unknown values fall back to R, the same code as Report, so the result is always one
            ' of S, P, Q or R.
            Case Else : GetSystemObjectType = "R"
        End Select
    End Function
#End Region
#Region "Date"
    Public Overloads Shared Function SmartMaxDate() As DateTime
        Return New DateTime(3000, 1, 1)
    End Function

    Public Overloads Shared Function SmartMinDate() As DateTime
        Return New DateTime(1899, 1, 1)
    End Function
#End Region
#Region "Open URL"
    Public Overloads Shared Sub OpenURL(ByVal URL As String)

        System.Diagnostics.Process.Start(URL)
    End Sub
#End Region
#Region "Check Dataset Changed"
    Public Overloads Shared Function HasChanges(ByVal dataSet As DataSet) As Boolean
        If dataSet Is Nothing Then
            Return False
        End If

        For TNo As Integer = 0 To dataSet.Tables.Count - 1
            For RowNo As Integer = 0 To dataSet.Tables(TNo).Rows.Count - 1
                For ColNo As Integer = 0 To dataSet.Tables(TNo).Columns.Count - 1

                    ' Added and Deleted are tested before any versions are read, because an Added
                    ' row has no Original version and a Deleted row has no Current version, and
                    ' reading either would throw.
                    If dataSet.Tables(TNo).Rows(RowNo).RowState = DataRowState.Added Then
                        Return True
                    End If

                    If dataSet.Tables(TNo).Rows(RowNo).RowState = DataRowState.Deleted Then
                        Return True
                    End If

                    ' For a Modified row, each column's Original and Current values are compared
                    ' with Equals; a table with no columns never enters this loop, so none of its
                    ' rows counts as a change.
                    If Not dataSet.Tables(TNo).Rows(RowNo).Item(ColNo, DataRowVersion.Original).Equals(dataSet.Tables(TNo).Rows(RowNo).Item(ColNo, DataRowVersion.Current)) Then
                        Return True
                    End If

                Next
            Next
        Next
        Return False
    End Function
#End Region
#Region "Boolean"
    Public Overloads Shared Function ConvertBooleanToYN(ByVal bValue As Boolean) As String
        If bValue Then
            Return "Y"
        Else
            Return "N"
        End If
    End Function
#End Region
End Class
