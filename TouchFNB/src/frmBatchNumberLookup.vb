''' <summary>
''' Shows the unexpired batch balances of one stock item and unit of measure from
''' AcStockBatchBalanceLocation in a grid, so the user can pick a batch. The caller sets the public
''' fields before showing the form, because the Load handler reads them once to build the query and
''' adjust quantities. In normal mode, quantities already applied to each batch are subtracted from
''' its balance; in refund mode, the list is replaced with the refunded quantities. OK closes the
''' dialog with an OK result only when the grid has at least one row.
''' </summary>
Public Class frmBatchNumberLookup

  Public StockID As String = String.Empty
  Public UOM As String = String.Empty
  Public FilteringList As String = String.Empty
  Public dtAppliedBatchFiltered As New DataTable()
  Public Itemno As String = String.Empty

  Public bIsRefund As Boolean = False
  Public MyRefundTable As New DataTable

  Private Sub frmBatchNumberLookup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    txtAcStockID.Text = StockID
    txtAcStockUOMID.Text = UOM

    Dim qFillBatchNumberList As SmartPOSCommand
    ' With no FilteringList, every unexpired batch is listed; otherwise the batch numbers it holds
    ' are excluded through the StockBatchNumber parameter.
    If FilteringList = String.Empty Then
      qFillBatchNumberList = New SmartPOSCommand("Select * from AcStockBatchBalanceLocation where AcStockid = @AcStockID#s AND AcStockUOMID = @AcStockUOMID#s AND StockBatchExpiryDate >= GETDATE() ")
      qFillBatchNumberList.SetParameter("AcStockID", txtAcStockID.Text, True)
      qFillBatchNumberList.SetParameter("AcStockUOMID", txtAcStockUOMID.Text, True)
    Else
      qFillBatchNumberList = New SmartPOSCommand("Select * from AcStockBatchBalanceLocation where AcStockid = @AcStockID#s AND AcStockUOMID = @AcStockUOMID#s AND StockBatchExpiryDate >= GETDATE() AND StockBatchNumber Not In (@StockBatchNumber#s)")
      qFillBatchNumberList.SetParameter("AcStockID", txtAcStockID.Text, True)
      qFillBatchNumberList.SetParameter("AcStockUOMID", txtAcStockUOMID.Text, True)
      qFillBatchNumberList.SetParameter("StockBatchNumber", FilteringList, False)
    End If

    Dim dt As DataTable = qFillBatchNumberList.ExecuteDataTable()

    AcStockBatchBalanceLocationBindingSource.DataSource = dt

    If bIsRefund Then
      ' If the refund table is empty, the grid stays bound to the unadjusted query result.
      If MyRefundTable.Rows.Count > 0 Then
        Dim newtable As DataTable = dt.Clone()
        ' Maps each source row to its imported copy, so a batch named in several refund rows
        ' becomes one row whose quantity accumulates: refund rows of 2 and 3 for the same batch
        ' give one row showing 5.
        Dim importedRows As New System.Collections.Generic.Dictionary(Of DataRow, DataRow)

        For Each drRefund As DataRow In MyRefundTable.Rows
          For Each dr As DataRow In dt.Rows
            ' In refund mode each matching batch shows the total refunded quantity instead of its stock
            ' balance, and only batches in the refund table for this item appear.
            If dr("StockBatchNumber") = drRefund("StockBatchNumber") And drRefund("ItemNo").ToString = Itemno Then
              If importedRows.ContainsKey(dr) Then
                Dim drImported As DataRow = importedRows(dr)
                drImported("BalanceQuantity") = CDec(drImported("BalanceQuantity")) + CDec(drRefund("ItemQuantity"))
              Else
                ' The source row is overwritten before ImportRow, so the copy carries the refunded
                ' quantity.
                dr.BeginEdit()
                dr("BalanceQuantity") = drRefund("ItemQuantity")
                dr.EndEdit()
                newtable.ImportRow(dr)
                importedRows.Add(dr, newtable.Rows(newtable.Rows.Count - 1))
              End If
            End If
          Next
        Next

        AcStockBatchBalanceLocationBindingSource.DataSource = newtable
      End If

    Else

      ' Applied rows are subtracted from a copy of the result, and each row with a matching batch
      ' number is reduced. A balance of 10 with applied rows of 3 and 2 shows 5.
      Dim newtable As DataTable = dt.Copy()

      For Each dr As DataRow In dtAppliedBatchFiltered.Rows
        For Each drTarget As DataRow In newtable.Rows
          If drTarget("StockBatchNumber").ToString = dr("StockBatchNumber") Then
            drTarget.BeginEdit()
            drTarget("BalanceQuantity") = CInt(drTarget("BalanceQuantity")) - CInt(dr("ItemQuantity"))
            drTarget.EndEdit()
          End If
        Next
      Next

      AcStockBatchBalanceLocationBindingSource.DataSource = newtable

    End If

  End Sub

  Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
    ' Only checks that the grid has rows, not which row is focused.
    If gvBatchNumber.RowCount <= 0 Then
      ShowWaitDialog("No Batch is Selected!", True, "")
      Exit Sub
    End If

    Me.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.Close()
  End Sub

  Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

End Class
