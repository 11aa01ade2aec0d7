Imports System.Data.SqlClient

''' <summary>
''' Picks several serial numbers of one stock and UOM at once: those with a balance (or, for a
''' refund, those of the refunded bill) that the document does not hold yet, matching the search
''' text. OK (or Ctrl+O) returns the ticked ones in FOutputTable, the serial number first.
''' </summary>
Public Class frmSerialNumberMultiSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compared by text against the AcStockID and AcStockUOMID of each document row, and passed as
    ''' the query parameters when the serials come from stock balance.
    ''' </summary>
    Private StockID As String
    Private UOMID As String
    ''' <summary>
    ''' The document's lines. LoadData only reads them and needs the columns AcStockID, AcStockUOMID
    ''' and StockSerialNumber.
    ''' </summary>
    Private MyDataTable As DataTable
    Private bIsRefund As Boolean = False
    ''' <summary>
    ''' Read only when bIsRefund is set. If it is Nothing, the list starts empty.
    ''' </summary>
    Private MyRefundTable As DataTable
    Private SearchID As String
    ''' <summary>
    ''' The grid's source. Only Selected can be edited, so the user can tick rows but cannot change
    ''' a serial.
    ''' </summary>
    Private dtResult As New DataTable
    ''' <summary>
    ''' Filled only by DoOK, so it stays empty when the form is closed any other way.
    ''' </summary>
    Public FOutputTable As New DataTable

    Friend WithEvents txtSearch As New TextBox
    Friend WithEvents grdSerial As New DataGridView
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnClose As New Button

    Public Sub New(ByVal paramStockID As String, ByVal paramUOMID As String, ByVal paramMyDataTable As DataTable, ByVal paramIsRefund As Boolean, ByVal paramMyRefundTable As DataTable, ByVal paramSearchID As String)
        StockID = paramStockID
        UOMID = paramUOMID
        MyDataTable = paramMyDataTable
        bIsRefund = paramIsRefund
        MyRefundTable = paramMyRefundTable
        SearchID = If(paramSearchID, "").Trim

        Me.SuspendLayout()
        txtSearch.Font = New Font("Arial", 14.0!)
        txtSearch.SetBounds(12, 12, 440, 30)
        grdSerial.SetBounds(12, 50, 440, 360)
        grdSerial.AllowUserToAddRows = False
        grdSerial.AllowUserToDeleteRows = False
        grdSerial.RowHeadersVisible = False
        grdSerial.Font = New Font("Arial", 11.0!)
        btnOK.Text = "OK"
        btnOK.SetBounds(12, 420, 140, 50)
        btnClose.Text = "Close"
        btnClose.SetBounds(312, 420, 140, 50)
        Me.Controls.AddRange({txtSearch, grdSerial, btnOK, btnClose})
        Me.ClientSize = New Size(464, 482)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmSerialNumberMultiSelect"
        Me.Text = "Serial Number"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

        ' The columns must exist before txtSearch.Text is set. Setting it raises TextChanged, and
        ' ApplySearch then builds a RowFilter that names StockSerialNumber.
        FOutputTable.Columns.Add("StockSerialNumber", GetType(String))
        dtResult.Columns.Add("Selected", GetType(Boolean))
        dtResult.Columns.Add("StockSerialNumber", GetType(String)).ReadOnly = True
        txtSearch.Text = SearchID
        LoadData()
    End Sub

    Private Sub LoadData()
        Dim serials As New List(Of String)
        If bIsRefund Then
            If MyRefundTable IsNot Nothing Then
                For Each dr As DataRow In MyRefundTable.Rows
                    serials.Add(dr("StockSerialNumber").ToString)
                Next
            End If
        Else
            Dim dt As New DataTable
            ' Returns only serials of this stock and UOM that still have BalanceQuantity > 0,
            ' sorted by serial number.
            Using da As New SqlDataAdapter("Select StockSerialNumber From AcStockSerialBalanceLocation (NOLOCK) Where AcStockID = @AcStockID And AcStockUOMID = @AcStockUOMID And BalanceQuantity > 0 Order by StockSerialNumber", frmLogin.ConnectionString)
                da.SelectCommand.Parameters.AddWithValue("@AcStockID", StockID)
                da.SelectCommand.Parameters.AddWithValue("@AcStockUOMID", UOMID)
                da.Fill(dt)
            End Using
            For Each dr As DataRow In dt.Rows
                serials.Add(dr("StockSerialNumber").ToString)
            Next
        End If
        ' Serials already on this document for the same stock and UOM are left out.
        Dim taken As New HashSet(Of String)
        For Each dr As DataRow In MyDataTable.Rows
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
            If dr.RowState = DataRowState.Deleted Then Continue For
            If dr("AcStockID").ToString = StockID AndAlso dr("AcStockUOMID").ToString = UOMID Then taken.Add(dr("StockSerialNumber").ToString)
        Next
        dtResult.Rows.Clear()
        ' Distinct adds each serial once even if a source lists it twice. For example, serials A,
        ' B, A with B already taken give a single row A.
        For Each s As String In serials.Distinct
            If Not taken.Contains(s) Then dtResult.Rows.Add(False, s)
        Next
        grdSerial.DataSource = dtResult
        ApplySearch()
    End Sub

    Private Sub ApplySearch()
        ' Quotes are doubled, and [, % and * are bracketed, so they match literally inside the
        ' Like pattern. For example, "A'1" becomes StockSerialNumber Like '%A''1%'. Blank text
        ' clears the filter.
        dtResult.DefaultView.RowFilter = If(txtSearch.Text.Trim = "", "", "StockSerialNumber Like '%" & txtSearch.Text.Trim.Replace("'", "''").Replace("[", "[[]").Replace("%", "[%]").Replace("*", "[*]") & "%'")
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        ApplySearch()
    End Sub

    Private Sub DoOK()
        ' Commits a tick still being edited in a grid cell, otherwise the last click may not have
        ' reached dtResult yet.
        grdSerial.EndEdit()
        FOutputTable.Rows.Clear()
        ' Select reads the table, not the filtered view, so ticked rows hidden by the current
        ' search are returned as well.
        For Each dr As DataRow In dtResult.Select("Selected = True")
            FOutputTable.Rows.Add(dr("StockSerialNumber"))
        Next
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        DoOK()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Close and Escape both report DialogResult.No, not Cancel.
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub

    Private Sub frmSerialNumberMultiSelect_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.No
            Me.Close()
        ElseIf e.KeyCode = Keys.O AndAlso Control.ModifierKeys = Keys.Control Then
            DoOK()
        End If
    End Sub

End Class
