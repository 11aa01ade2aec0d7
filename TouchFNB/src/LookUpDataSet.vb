' Attaches handlers to the sales detail table's column-changing and row-changing events, which
' fire before edits are committed.
Partial Class LookUpDataSet

    Partial Class SalesDetailDataTable

        Private Sub SalesDetailDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            ' Matches the changing column by name rather than by object reference.
            If (e.Column.ColumnName = Me.DocumentNoColumn.ColumnName) Then
            End If

        End Sub

        Private Sub SalesDetailDataTable_SalesDetailRowChanging(ByVal sender As System.Object, ByVal e As SalesDetailRowChangeEvent) Handles Me.SalesDetailRowChanging

        End Sub

    End Class

End Class
