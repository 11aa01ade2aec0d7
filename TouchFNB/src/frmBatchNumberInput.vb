' Splits an item's scanned quantity across stock batch numbers by adding one row per batch to the
' table behind a caller-supplied DataView, which the grid shows through BsAcCSDBatch. The
' constructor binds that view sorted by batch number. On Load, any sell method other than MANUAL
' locks the controls and fills batches from the database automatically. Otherwise the user picks a
' batch in a lookup dialog, sets a quantity with the plus, minus or numpad buttons, and adds a
' row. After each change CalTotalSelectedBatch recomputes the assigned total, and btnCancel closes
' the form only when that total equals the scanned quantity.
Imports DevExpress.XtraEditors

Public Class frmBatchNumberInput
    Public Documentno As String = String.Empty
    Public Itemno As String = String.Empty
    Public AcStockID As String = String.Empty
    Public AcStockUOM As String = String.Empty
    Public ScannedStockQty As Integer = 0
    Public SelectedBatchRecord As DataRow = Nothing
    Public FilterList As String = String.Empty
    Public StockBatchSellMethodID As String = String.Empty
    ''' <summary>
    ''' Placeholder batch number for quantity that has no real batch. It is used by the general
    ''' batch button and by the leftover step of AutomationInsert.
    ''' </summary>
    Public Const GeneralBatchNumber = "BATCH-INVALID"
    Public dtAppliedBatch As New DataTable
    ''' <summary>
    ''' Rebuilt on every click of txtBatchNumberInput and handed to the lookup form as per-batch
    ''' totals already applied.
    ''' </summary>
    Public dtAppliedBatchFiltered As New DataTable
    ''' <summary>
    ''' Set by the constructor. When true, Load disables the batch controls even in refund or manual
    ''' mode.
    ''' </summary>
    Private bIsReadOnly As Boolean = False

    Private MyDataView As DataView
    Private MyDataTable As DataTable
    Private MyDataViewClone As DataTable
    Public MyRefundTable As DataTable
    Public bIsRefund As Boolean = False

    ''' <summary>
    ''' Sums ItemQuantity over the rows for this item number. Compute works on the underlying table,
    ''' so any RowFilter on the view is ignored. Compute returns DBNull when no row matches, and the
    ''' property then gives 0.
    ''' </summary>
    Public ReadOnly Property ItemQuantity As Integer
        Get
            Dim Qty As Integer = 0
            Dim ItemQty As Object
            ItemQty = MyDataView.Table.Compute("Sum(ItemQuantity)", _
                                       String.Format("ItemNo = '{0}'", _
                                      Itemno.ToString))

            If IsDBNull(ItemQty) = False Then Qty = CInt(ItemQty)
            Return Qty
        End Get
    End Property

    ''' <summary>
    ''' Removes the grid's current row, then refreshes the assigned total shown in txtCount.
    ''' </summary>
    Private Sub btndel_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btndel.ButtonClick
        DoDeleteRecord()
        CalTotalSelectedBatch()
    End Sub

    Private Sub DoDeleteRecord()
        ' Guard for an empty list, so RemoveCurrent is never called when there is no current row.
        If BsAcCSDBatch.Count <= 0 Then Exit Sub
        BsAcCSDBatch.RemoveCurrent()
    End Sub

    Private Sub txtBatchNumberInput_Click(sender As Object, e As EventArgs) Handles txtBatchNumberInput.Click

        ' Reads from the shared AcCSDBatch table in frmMain's data set, not from MyDataView, so
        ' batches used by other items count as well.
        Dim dtTable As DataTable = frmMain.FNBDataSet.AcCSDBatch.DefaultView.ToTable(False, "StockBatchNumber", "ItemQuantity")

        ' Groups rows by batch number and sums their quantities. For example, (B1,2), (B1,3) and
        ' (B2,1) become B1=5 and B2=1.
        Dim VCounts = (From row In dtTable.AsEnumerable() Group By Batch = row.Field(Of String)("StockBatchNumber") Into Group
                      Select StockBatchNumber = Batch, ItemQuantity = Group.Sum(Function(r) r.Field(Of Integer)("ItemQuantity")))

        dtAppliedBatchFiltered = New DataTable
        dtAppliedBatchFiltered.Columns.Add("StockBatchNumber", GetType(String))
        dtAppliedBatchFiltered.Columns.Add("ItemQuantity", GetType(Integer))
        For Each row In VCounts
            dtAppliedBatchFiltered.Rows.Add(row.StockBatchNumber, row.ItemQuantity)
        Next


        ' Builds a comma-separated list of the quoted batch numbers already in the grid, such as
        ' 'B1','B2', which the lookup receives as FilteringList.
        FilterList = String.Empty
        For i = 0 To GridView1.DataRowCount - 1
            If FilterList = String.Empty Then
                FilterList = stQuotedStr(GridView1.GetRowCellValue(i, "StockBatchNumber").ToString)
            Else
                FilterList = FilterList & "," & stQuotedStr(GridView1.GetRowCellValue(i, "StockBatchNumber").ToString)
            End If
        Next

        Dim frmBatchSelect As New frmBatchNumberLookup
        With frmBatchSelect
            .StockID = AcStockID
            .UOM = AcStockUOM
            .Itemno = Itemno
            .FilteringList = FilterList
            .dtAppliedBatchFiltered = dtAppliedBatchFiltered
            ' Refund data is passed to the lookup only in refund mode.
            If bIsRefund = True Then
                .bIsRefund = bIsRefund
                .MyRefundTable = MyRefundTable
            End If
            .ShowDialog()
            ' On cancel, the current selection and labels are left as they were.
            If frmBatchSelect.DialogResult = Windows.Forms.DialogResult.Cancel Then
                .Dispose()
                Exit Sub
            End If
            ' The chosen row is read from the lookup's binding source before the lookup is
            ' disposed.
            SelectedBatchRecord = CType(.AcStockBatchBalanceLocationBindingSource.Current, DataRowView).Row
            .Dispose()
        End With

        txtBatchNumber.Text = SelectedBatchRecord("StockBatchNumber")
        lblRemainingBalance.Text = CType(SelectedBatchRecord("BalanceQuantity").ToString, Integer)
        gcBatchInfo.Enabled = True

        ' This disposes the table that was just handed to the lookup; the next click builds a new
        ' one.
        dtAppliedBatchFiltered.Dispose()
    End Sub

    Private Sub btnNegative_Click(sender As Object, e As EventArgs) Handles btnNegative.Click
        ' The text is parsed as an Integer, so non-numeric text throws here before validation
        ' runs.
        txtQuantitySelect.Text = (CType(txtQuantitySelect.Text, Integer) - 1)
        ValidateInputQuantitySelect()
    End Sub

    Private Sub btnPositive_Click(sender As Object, e As EventArgs) Handles btnPositive.Click
        txtQuantitySelect.Text = (CType(txtQuantitySelect.Text, Integer) + 1)
        ValidateInputQuantitySelect()
    End Sub

    Private Sub btnNumpad_Click(sender As Object, e As EventArgs) Handles btnNumpad.Click
        txtQuantitySelect.Select()
        ShowNumPad()
        ValidateInputQuantitySelect()
    End Sub

    ''' <summary>
    ''' Clamps the selected quantity in two passes: first into the range 0 to the remaining balance,
    ''' then to at most the scanned quantity. With a balance of 5 and a scanned quantity of 3, a
    ''' typed 7 becomes 5 and then 3. A negative value becomes 0.
    ''' </summary>
    Public Sub ValidateInputQuantitySelect()
        If CType(txtQuantitySelect.Text, Integer) < 0 Then
            txtQuantitySelect.Text = 0
        Else
            If CType(txtQuantitySelect.Text, Integer) >= CType(lblRemainingBalance.Text, Integer) Then
                txtQuantitySelect.Text = lblRemainingBalance.Text
            End If
        End If


        If CType(txtQuantitySelect.Text, Decimal) >= CType(txtQuantity.Text, Decimal) Then
            txtQuantitySelect.Text = txtQuantity.Text
        Else
            If CType(txtQuantitySelect.Text, Decimal) <= 0 Then
                txtQuantitySelect.Text = 0
            End If
        End If
    End Sub

    Private Sub btnAddToList_Click(sender As Object, e As EventArgs) Handles btnAddToList.Click
        ' "-" is the no-batch state set by ResetBatchSelected.
        If txtBatchNumber.Text = "-" Then
            ShowWaitDialog("Please select a Batch!", True, "")
            Exit Sub
        End If

        If lblRemainingBalance.Text = "0" Then
            ShowWaitDialog("Batch Remaining balance is 0!", True, "")
            Exit Sub
        End If


        ' The general batch has no SelectedBatchRecord, because it is Nothing after a reset, so
        ' its remarks are passed as empty strings.
        If txtBatchNumber.Text = GeneralBatchNumber Then
            DoAddRecord(txtBatchNumber.Text, MyDataView.Table, Now, CInt(txtQuantitySelect.Text), String.Empty, String.Empty)
        Else
            DoAddRecord(txtBatchNumber.Text, MyDataView.Table, Now, _
                    CInt(txtQuantitySelect.Text), SelectedBatchRecord("ItemRemark1").ToString, _
                    SelectedBatchRecord("ItemRemark2").ToString)
        End If


        CalTotalSelectedBatch()

        ' Clears the selection so the next add needs a new batch pick.
        ResetBatchSelected()
    End Sub

    Private Sub btnGeneralBatch_Click_1(sender As Object, e As EventArgs) Handles btnGeneralBatch.Click
        txtBatchNumber.Text = GeneralBatchNumber
        ' 9999 serves as a large balance, so the clamp in ValidateInputQuantitySelect is bounded
        ' mainly by the scanned quantity.
        lblRemainingBalance.Text = "9999"
        gcBatchInfo.Enabled = True
    End Sub

    Private Sub frmBatchNumberInput_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Refund mode skips the auto-fill. For other cases the method name is compared
        ' case-insensitively against MANUAL.
        If bIsRefund = True Then
        Else
            If StockBatchSellMethodID.ToUpper <> "MANUAL" Then
                DisableBatchControl()
                AutomationInsert()
            End If
        End If


        ' Read-only mode is applied after the branch above, so it disables the controls in every
        ' mode.
        If bIsReadOnly Then
            DisableBatchControl()
        End If


        CalTotalSelectedBatch()
    End Sub

    Public Sub DisableBatchControl()
        gcSelectBatchNumber.Enabled = False
        gcBatchNotFound.Enabled = False
        gcBatchInfo.Enabled = False
        pnlRight.Enabled = False
    End Sub
    ''' <summary>
    ''' Restores the no-batch state that btnAddToList checks through the "-" text and the "0"
    ''' balance.
    ''' </summary>
    Public Sub ResetBatchSelected()
        txtBatchNumber.Text = "-"
        SelectedBatchRecord = Nothing
        lblRemainingBalance.Text = "0"
        gcBatchInfo.Enabled = False
    End Sub

    ''' <summary>
    ''' Creates a row in the given table with a new GUID BatchID, this form's document, item, stock
    ''' and UOM keys, and the cashier with the current time for both create and edit fields. Any
    ''' failure, such as a missing column, is shown in a dialog instead of being thrown, and no row
    ''' is added.
    ''' </summary>
    Private Sub DoAddRecord(ByVal paramStockBatchNumber As String, ByVal paramDataTable As DataTable, ByVal paramDate As DateTime, ByVal paramQty As Integer, ByVal paramItemReamark1 As String, ByVal paramItemRemark2 As String)
        Try
            Dim MyTable As DataRow
            MyTable = paramDataTable.NewRow

            MyTable("BatchID") = Guid.NewGuid().ToString()
            MyTable("DocumentNo") = Documentno
            MyTable("ItemNo") = Itemno
            MyTable("AcStockID") = AcStockID
            MyTable("AcStockUOMID") = AcStockUOM
            MyTable("ItemDisplaySeq") = 0
            MyTable("StockBatchNumber") = paramStockBatchNumber
            MyTable("ItemQuantity") = paramQty
            MyTable("ItemRemark1") = paramItemReamark1
            MyTable("ItemRemark2") = paramItemRemark2
            MyTable("CreateBy") = frmLogin.sCashier
            MyTable("CreateDate") = Now
            MyTable("EditBy") = frmLogin.sCashier
            MyTable("EditDate") = Now
            MyTable("Stamp") = 0

            paramDataTable.Rows.Add(MyTable)
        Catch ex As Exception
            ShowWaitDialog(
                String.Format("Error on add batch number to list {0}.{1}{2}",
                    paramStockBatchNumber, vbNewLine, ex.Message), True, "")
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same unfiltered per-item sum as ItemQuantity and writes the result to txtCount.
    ''' </summary>
    Public Sub CalTotalSelectedBatch()
        Dim TotalQty As Integer = 0
        Dim Qty As Object
        Qty = MyDataView.Table.Compute("Sum(ItemQuantity)", _
                                       String.Format("ItemNo = '{0}'", _
                                      Itemno.ToString))

        If IsDBNull(Qty) = False Then TotalQty = CInt(Qty)
        txtCount.Text = TotalQty
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Compares the text of both boxes, so the totals must match as displayed strings before
        ' the form is disposed.
        If txtCount.Text <> txtQuantity.Text Then
            ShowWaitDialog("Batch Number Assigned not matched with Number of Scanned items!", True, "")
            Exit Sub
        End If
        Me.Dispose()
    End Sub

    Public Sub New(paramDocumentNo As String, paramItemNo As Integer, paramStockID As String, paramUOMID As String, ByVal paramMyDataView As DataView, _
                   ByVal paramMyDataTable As DataTable, ByVal paramIsReadOnly As Boolean, paramStockBatchSellMethod As String, ByVal paramScannedQuantity As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        Documentno = paramDocumentNo
        ' The integer parameter is converted to a string implicitly.
        Itemno = paramItemNo
        AcStockID = paramStockID
        AcStockUOM = paramUOMID
        ScannedStockQty = paramScannedQuantity

        MyDataView = paramMyDataView
        MyDataTable = paramMyDataTable

        ' Snapshot of the view's rows at construction, copied into MyDataViewClone.
        Dim dtClone As DataTable = paramMyDataView.ToTable


        MyDataViewClone = dtClone.Copy
        ' Sorting the view sorts the grid, because the binding source is bound to the view itself.
        MyDataView.Sort = "StockBatchNumber"
        BsAcCSDBatch.DataSource = MyDataView
        StockBatchSellMethodID = paramStockBatchSellMethod
        bIsReadOnly = paramIsReadOnly

        txtStockID.Text = AcStockID
        txtStockuom.Text = AcStockUOM
        txtQuantity.Text = ScannedStockQty

    End Sub

    ''' <summary>
    ''' Clears the table passed to the constructor as paramMyDataTable. It then loads unexpired
    ''' batches for this stock and UOM, ordered by admission date (newest first for LIFO, oldest
    ''' first otherwise), and takes each batch's balance in turn until the scanned quantity is used.
    ''' With a scanned quantity of 10 and balances 4, 3 and 8, it adds 4, 3 and 3. With balances 4
    ''' and 3 only, the remaining 3 goes to the general batch.
    ''' </summary>
    Public Sub AutomationInsert()
        Dim AvailableQty As Integer
        MyDataTable.Clear()
        AvailableQty = ScannedStockQty


        Dim strSQL As String = String.Empty
        Dim sqlOrderByStockBatch As String = String.Empty

        If StockBatchSellMethodID = "LIFO" Then
            sqlOrderByStockBatch = "DESC"
        ElseIf StockBatchSellMethodID = "FIFO" Then
            sqlOrderByStockBatch = "ASC"
        Else
            sqlOrderByStockBatch = "ASC"
        End If

        Dim rsStockBatchBalanceLocation As DataTable
        strSQL = "Select * from AcStockBatchBalanceLocation where AcStockID = " & stQuotedStr(AcStockID) & " And AcStockUOMID = " & stQuotedStr(AcStockUOM) & " And (StockBatchExpiryDate >= GETDATE()) Order BY StockBatchAdmissionDate " & sqlOrderByStockBatch
        rsStockBatchBalanceLocation = OpenSql(strSQL)

        For i = 0 To rsStockBatchBalanceLocation.Rows.Count - 1
            If AvailableQty > 0 Then
                ' The equal and smaller branches add the batch's whole balance. After an exact
                ' match AvailableQty reaches 0, so the next pass exits the loop.
                If CType(rsStockBatchBalanceLocation.Rows(i).Item("BalanceQuantity").ToString, Double) = AvailableQty Then
                    'Full Insert by using Stock Batch Balance Location and Stock Remaining <=0
                    DoAddRecord(rsStockBatchBalanceLocation.Rows(i).Item("StockBatchNumber").ToString, MyDataView.Table, Now, CType(rsStockBatchBalanceLocation.Rows(i).Item("BalanceQuantity").ToString, Integer), rsStockBatchBalanceLocation.Rows(i).Item("ItemRemark1").ToString, rsStockBatchBalanceLocation.Rows(i).Item("ItemRemark2").ToString)
                    ' Subtracts a Double from an Integer, and the result is converted back to
                    ' Integer on assignment.
                    AvailableQty = AvailableQty - CType(rsStockBatchBalanceLocation.Rows(i).Item("BalanceQuantity").ToString, Double)
                ElseIf CType(rsStockBatchBalanceLocation.Rows(i).Item("BalanceQuantity").ToString, Double) < AvailableQty Then
                    'Full Insert by using Stock Batch Balance Location and Stock Remaining still > 0  
                    DoAddRecord(rsStockBatchBalanceLocation.Rows(i).Item("StockBatchNumber").ToString, MyDataView.Table, Now, CType(rsStockBatchBalanceLocation.Rows(i).Item("BalanceQuantity").ToString, Integer), rsStockBatchBalanceLocation.Rows(i).Item("ItemRemark1").ToString, rsStockBatchBalanceLocation.Rows(i).Item("ItemRemark2").ToString)
                    AvailableQty = AvailableQty - CType(rsStockBatchBalanceLocation.Rows(i).Item("BalanceQuantity").ToString, Double)
                ElseIf CType(rsStockBatchBalanceLocation.Rows(i).Item("BalanceQuantity").ToString, Double) > AvailableQty Then
                    'Partial Insert by using Stock Remaining as Stock Insert Quantity Insert
                    DoAddRecord(rsStockBatchBalanceLocation.Rows(i).Item("StockBatchNumber").ToString, MyDataView.Table, Now, AvailableQty, rsStockBatchBalanceLocation.Rows(i).Item("ItemRemark1").ToString, rsStockBatchBalanceLocation.Rows(i).Item("ItemRemark2").ToString)
                    AvailableQty = 0
                End If
            Else
                Exit For
            End If
        Next

        ' Quantity not covered by dated batches is assigned to the general batch after the user is
        ' told.
        If AvailableQty > 0 Then
            ShowWaitDialog("Auto assign batch number quantity not fill to Scanned item quantity,  " & GeneralBatchNumber & " will be filled for the remaining items.", True, "")
            DoAddRecord(GeneralBatchNumber, MyDataView.Table, Now, AvailableQty, String.Empty, String.Empty)
        End If

        CalTotalSelectedBatch()
    End Sub

    Enum InsertMethod
        Manual
        FIFO
        LIFO
    End Enum

End Class
