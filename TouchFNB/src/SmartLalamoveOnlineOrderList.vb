' Shows delivery orders in a master grid, with tiles that show a count for each delivery status
' and filter the grid to that status. Expanding a master row shows its linked sales documents. For
' a document whose status starts with "C", the payment buttons are swapped for disabled copies. On
' load the control restores the saved grid layout and promotes a quoted order whose sales are all
' completed to QUOTED_PAID. It then fetches payment-link callback records, fills the dataset and
' writes a payment-link status onto every document row. Both payment actions end by rerunning the
' quote check and reloading, and two nested controller classes hold the quote check and the
' hold-bill retrieval.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid

Imports Newtonsoft.Json

Public Class SmartLalamoveOnlineOrderList
    ''' <summary>
    ''' Relation name passed to GetRelationIndex to find the document-number detail view under the
    ''' focused master row, so it must match the relation defined for the grid.
    ''' </summary>
    Private Const LalamoveM_DoDoc_RELATION_NAME As String = "AcvwLalmoveDeliveryOrderM_acvw_AcLalamoveDODocumentNo"
    ''' <summary>
    ''' Appended to a button editor's Name to name its disabled clone; clones are built in the
    ''' constructor and found by this name in gvDetail_RowShow.
    ''' </summary>
    Private Const REPO_DISABLE_SUFFIX_NAME As String = "_disabled"

    ''' <summary>
    ''' Compared with only the first character of a document Status, so a status such as "CO" counts
    ''' as complete.
    ''' </summary>
    Private Const COMPLETE_STATUS As String = "C"
    Enum AutoRefreshTimeFormatList
        Seconds = 1
        Minutes = 2
        Hours = 3
    End Enum

    ''' <summary>
    ''' Raised by DoFilterOrderStatus after every filter change, whether or not the filtered list
    ''' has a current row.
    ''' </summary>
    Public Event SelectedItemChanged()

    Private _DeliveryStatus As String
    Property DeliveryStatus As String
        Set(value As String)
            _DeliveryStatus = value
        End Set
        Get
            Return _DeliveryStatus
        End Get
    End Property

    Private _strOrderStatus As String
    ''' <summary>
    ''' Reads and writes _strOrderStatus, the value DoFilterOrderStatus filters on; setting it does
    ''' not refilter until DoFilterOrderStatus is called.
    ''' </summary>
    Property DeliveryStatusStr As String
        Set(value As String)
            _strOrderStatus = value
        End Set
        Get
            Return _strOrderStatus
        End Get
    End Property
    ''' <summary>
    ''' The disabled clones can only be built after InitializeComponent, because they are copied
    ''' from the editors it adds to grdMaster.RepositoryItems.
    ''' </summary>
    Sub New()
        InitializeComponent()
        InitializedDisableRepoItemButtonEdit()
    End Sub

    Private Sub LalamoveOnlineOrderList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim taFormSetting As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            ' The settings key is "<control name>.<grid name>"; the save and restore handlers use
            ' the same key, so renaming either control orphans the stored layout.
            taFormSetting.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & Me.gvMaster.Name)
            FuncLib.LoadGridSetting(gvMaster, Me.FNBDataSet.AcFormSetting)
        Finally
            taFormSetting.Dispose()
        End Try
        ' Runs before the data load so an order just promoted to QUOTED_PAID appears in the fill;
        ' if one was promoted, the QUOTED_PAID tile is clicked and bsMaster is filtered to it.
        CheckQuotedIsCompletedAndProcess()

        'Note: Next instruction will be loading from Direct View, do not try to reload payment link status at the beginning because possibly will not fetch the updated payment link status from Razer
        LoadDirectPaymentLinkFromGalsaro()
        ' This must follow LoadDirectPaymentLinkFromGalsaro, because ReloadPaymentLinkStatus reads
        ' the records fetched there.
        LoadLalamoveDataFromDatabase()
    End Sub

    ''' <summary>
    ''' Nothing until the first successful fetch; a failed fetch leaves the previous value in place,
    ''' and ReloadPaymentLinkStatus copes with Nothing.
    ''' </summary>
    Public _GalsaroDPLRecords() As AcRazerDirectPaymentLinkCallback
    Private Sub LoadDirectPaymentLinkFromGalsaro()

        ' Failures are logged and swallowed so the load still goes on to fill the grid; the wait
        ' dialog is closed in Finally on both paths.
        Try
            FuncLib.ShowWaitDialog("Fetching Payment Link Status...", False, "")

            Dim reader As New frmRetrieve_DirectPaymentLinkHelper()
            _GalsaroDPLRecords = reader.FetchOpenSalesWithDPLGalsaroRecords()
            ' The whole record array is serialized with Newtonsoft.Json so the log shows exactly
            ' what the status display will be computed from.
            FuncLib.WriteLog($"SmartLalamoveOnlineOrderList,_GalsaroDPLRecords,{JsonConvert.SerializeObject(_GalsaroDPLRecords)}")
        Catch ex As Exception
            FuncLib.InsertError(98000, "LoadDirectPaymentLinkFromGalsaro - Unable to fetch PaymentLink Status.", ex.ToString)
            FuncLib.WriteLog($"LoadDirectPaymentLinkFromGalsaro,{ex.ToString}")
            FuncLib.CloseWaitDialog(Me.ParentForm)
        Finally
            FuncLib.CloseWaitDialog(Me.ParentForm)
        End Try

    End Sub

    ''' <summary>
    ''' For every document row, picks the first fetched callback record whose orderid equals the
    ''' row's DocumentNo and lets the repository turn the document number and that record into
    ''' display text. Must run after the document table is filled.
    ''' </summary>
    Private Sub ReloadPaymentLinkStatus()
        For Each acLalamoveDoDocRow As LalamoveDataSet.acvw_AcLalamoveDODocumentNoRow In Lalamove_DataSet.acvw_AcLalamoveDODocumentNo
            Dim documentNo As String = acLalamoveDoDocRow.DocumentNo
            Dim galsaroDPLRecords As AcRazerDirectPaymentLinkCallback = Nothing

            ' With no fetched records, or no match, Nothing is passed and the repository works
            ' from the document number alone.
            If _GalsaroDPLRecords IsNot Nothing AndAlso _GalsaroDPLRecords.Length > 0 Then
                galsaroDPLRecords = _GalsaroDPLRecords.Where(Function(dpl)
                                                                 Return dpl.orderid = documentNo
                                                             End Function).FirstOrDefault
            End If

            Dim razerRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            Dim paymentLinkStatus As String = razerRepo.GetPaymentLinkStatusDisplay(documentNo, galsaroDPLRecords)
            acLalamoveDoDocRow.DirectPaymentLinkStatus = paymentLinkStatus
        Next
    End Sub
    ''' <summary>
    ''' The controller's constructor loads its own dataset of QUOTED orders, so the check sees the
    ''' database state at this moment rather than the grid's data. The wait dialog is closed in
    ''' Finally even when the check throws.
    ''' </summary>
    Private Sub CheckQuotedIsCompletedAndProcess()
        Try
            FuncLib.ShowWaitDialog("Checking Quoted Bill is completed...", False, "")
            Dim quotedProcesser As New SmartLalamoveOnlineOrderList_QuoteProcessController
            Dim isQuoatedBillHaveCompleted As Boolean = quotedProcesser.CheckQuotedBillHaveCompleted

            If isQuoatedBillHaveCompleted Then
                'Open Quoted_Paid list;
                TileBarItem_QUOTED_PAID.PerformItemClick()
            End If
        Catch ex As Exception
            ' Rethrowing through ExceptionDispatchInfo keeps the original stack trace of the
            ' failure.
            System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex).Throw()
            Throw
        Finally
            FuncLib.CloseWaitDialog(Nothing)
        End Try

    End Sub

    'Filter From Private First
    Public Sub DoFilterOrderStatus()
        ' ALL clears the filter. Any other value becomes an equality filter; for example
        ' "ON_GOING" gives DeliveryStatus = 'ON_GOING'. The value is placed inside quotes
        ' unescaped, so it is expected to be one of the enum names set by TileBarItem_Clicks.
        If _strOrderStatus = LalamoveDeliveryStatusEnum.ALL.ToString Then
            bsMaster.RemoveFilter()
        Else
            bsMaster.Filter = "DeliveryStatus = '" & _strOrderStatus & "'"
        End If

        Dim dRowView As DataRow
        If bsMaster.Current IsNot Nothing Then dRowView = CType(bsMaster.Current, DataRowView).Row
        RaiseEvent SelectedItemChanged()
    End Sub

    ''' <summary>
    ''' Refills the master view table and, only if it has rows, the detail and document-number
    ''' tables. It then recounts the tiles and recomputes payment-link status, in that order.
    ''' Exceptions propagate to the caller after the wait dialog is closed.
    ''' </summary>
    Public Sub LoadLalamoveDataFromDatabase()
        FuncLib.ShowWaitDialog("Loading Data from Database...", False, "")

        Try
            Me.LalamoveDS_AcLalamoveDeliveryOrderM_TableAdapter.Fill(Me.Lalamove_DataSet.AcvwLalmoveDeliveryOrderM)

            ' Detail tables are filled only when the master table has rows.
            If Me.Lalamove_DataSet.AcvwLalmoveDeliveryOrderM.Rows.Count > 0 Then
                LalamoveDS_AcLalamoveDeliveryOrderD_TableAdapter.Fill(Me.Lalamove_DataSet.AcLalamoveDeliveryOrderD)
                ' This table must be filled before ReloadPaymentLinkStatus, which iterates it.
                acvw_AcLalamoveDODocumentNoTableAdapter.Fill(Me.Lalamove_DataSet.acvw_AcLalamoveDODocumentNo)

            End If
            DoCountItem()

            ReloadPaymentLinkStatus()

        Catch ex As Exception
            FuncLib.CloseWaitDialog(Me.ParentForm)
            Throw
        Finally
            FuncLib.CloseWaitDialog(Me.ParentForm)
        End Try


    End Sub

    ''' <summary>
    ''' Writes each status count into the first element of its tile. The counts come from
    ''' DataTable.Compute over the whole master table, so they ignore the bsMaster filter and always
    ''' show totals.
    ''' </summary>
    Public Sub DoCountItem()
        Dim tableName As String = "AcLalamoveDeliveryOrderM"
        Dim AcLalamoveDeliveryOrderMDT As DataTable = Me.FNBDataSet.Tables(tableName)

        Me.TileBarItemD1_ASSIGNING_DRIVER.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER.ToString)
        Me.TileBarItemD2_ON_GOING.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.ON_GOING.ToString)
        Me.TileBarItemD3_PICKED_UP.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.PICKED_UP.ToString)
        Me.TileBarItemD4_COMPLETED.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.COMPLETED.ToString)
        Me.TileBarItem_CANCELED.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.CANCELED.ToString)
        Me.TileBarItem_REJECTED.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.REJECTED.ToString)
        Me.TileBarItem_EXPIRED.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.EXPIRED.ToString)

        Me.TileBarItem_QUOTED.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.QUOTED.ToString)
        Me.TileBarItem_QUOTED_PAID.Elements.Item(0).Text = ComputeLalamoveDeliveryStatusTableCount(LalamoveDeliveryStatusEnum.QUOTED_PAID.ToString)
    End Sub

    ''' <summary>
    ''' COUNT(DeliveryStatus) counts rows with a non-null status that match the condition. For
    ''' example, three rows with ON_GOING give 3 for "ON_GOING", and an empty table gives 0. Compute
    ''' returns an Object that is converted implicitly to Integer.
    ''' </summary>
    Function ComputeLalamoveDeliveryStatusTableCount(DeliveryStatus As String) As Integer
        Dim dt As DataTable = Me.Lalamove_DataSet.AcvwLalmoveDeliveryOrderM

        Dim ReturnSum As Integer = 0
        If DeliveryStatus = LalamoveDeliveryStatusEnum.ALL.ToString Then
            ReturnSum = dt.Compute("COUNT(DeliveryStatus)", "")
        Else
            Dim Condition As String = String.Format("DeliveryStatus = '{0}'", DeliveryStatus)

            ReturnSum = dt.Compute("COUNT(DeliveryStatus)", Condition)
        End If

        Return ReturnSum
    End Function

    ''' <summary>
    ''' Shared by all nine status tiles and also run through PerformItemClick. It maps the tile's
    ''' name to its enum name, stores that as the current status, checks only that tile and
    ''' reapplies the filter.
    ''' </summary>
    Public Sub TileBarItem_Clicks(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItemD1_ASSIGNING_DRIVER.ItemClick, TileBarItemD2_ON_GOING.ItemClick, TileBarItemD4_COMPLETED.ItemClick, TileBarItem_EXPIRED.ItemClick, TileBarItemD3_PICKED_UP.ItemClick, TileBarItem_CANCELED.ItemClick, TileBarItem_REJECTED.ItemClick, TileBarItem_QUOTED.ItemClick, TileBarItem_QUOTED_PAID.ItemClick
        ' Declared as Object but always overwritten with an enum name string before use.
        Dim FilterStr As Object = LalamoveDeliveryStatusEnum.NONE

        Select Case sender.name
            Case TileBarItem_QUOTED.Name
                FilterStr = LalamoveDeliveryStatusEnum.QUOTED.ToString
            Case TileBarItem_QUOTED_PAID.Name
                FilterStr = LalamoveDeliveryStatusEnum.QUOTED_PAID.ToString
            Case TileBarItemD1_ASSIGNING_DRIVER.Name
                FilterStr = LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER.ToString
            Case TileBarItemD2_ON_GOING.Name
                FilterStr = LalamoveDeliveryStatusEnum.ON_GOING.ToString
            Case TileBarItemD3_PICKED_UP.Name
                FilterStr = LalamoveDeliveryStatusEnum.PICKED_UP.ToString

            Case TileBarItemD4_COMPLETED.Name
                FilterStr = LalamoveDeliveryStatusEnum.COMPLETED.ToString
            Case TileBarItem_CANCELED.Name
                FilterStr = LalamoveDeliveryStatusEnum.CANCELED.ToString
            Case TileBarItem_REJECTED.Name
                FilterStr = LalamoveDeliveryStatusEnum.REJECTED.ToString
            Case TileBarItem_EXPIRED.Name
                FilterStr = LalamoveDeliveryStatusEnum.EXPIRED.ToString
            Case Else
                FilterStr = LalamoveDeliveryStatusEnum.ALL.ToString
        End Select


        _strOrderStatus = FilterStr

        'Set Again
        SetTileBarItemChecked_Delivery(FilterStr)
        DoFilterOrderStatus()
    End Sub

    ''' <summary>
    ''' Unchecks every tile and then checks the one matching the option; ALL or an unknown value
    ''' leaves all tiles unchecked.
    ''' </summary>
    Private Sub SetTileBarItemChecked_Delivery(ItemOption As String)
        TileBarItemD1_ASSIGNING_DRIVER.Checked = False
        TileBarItemD2_ON_GOING.Checked = False
        TileBarItemD3_PICKED_UP.Checked = False
        TileBarItemD4_COMPLETED.Checked = False
        TileBarItem_CANCELED.Checked = False
        TileBarItem_REJECTED.Checked = False
        TileBarItem_EXPIRED.Checked = False
        TileBarItem_QUOTED.Checked = False
        TileBarItem_QUOTED_PAID.Checked = False

        If ItemOption = LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER.ToString Then
            TileBarItemD1_ASSIGNING_DRIVER.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.ON_GOING.ToString Then
            TileBarItemD2_ON_GOING.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.PICKED_UP.ToString Then
            TileBarItemD3_PICKED_UP.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.COMPLETED.ToString Then
            TileBarItemD4_COMPLETED.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.CANCELED.ToString Then
            TileBarItem_CANCELED.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.REJECTED.ToString Then
            TileBarItem_REJECTED.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.EXPIRED.ToString Then
            TileBarItem_EXPIRED.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.QUOTED.ToString Then
            TileBarItem_QUOTED.Checked = True
        ElseIf ItemOption = LalamoveDeliveryStatusEnum.QUOTED_PAID.ToString Then
            TileBarItem_QUOTED_PAID.Checked = True
        End If
    End Sub

    Private Sub btnSaveMasterLayout_Click(sender As Object, e As EventArgs) Handles btnSaveMasterLayout.Click
        If FuncLib.ShowConfirmDialog("Are You Sure Want to Save Current Master Grid Layout?") = DialogResult.Yes Then
            Dim taFormSetting As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
            Try
                ' Loads the stored settings for this key into AcFormSetting, which SaveGridSetting
                ' then receives along with the same key.
                taFormSetting.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & Me.gvMaster.Name)
            Finally
                taFormSetting.Dispose()
            End Try

            FuncLib.SaveGridSetting(gvMaster, Me.FNBDataSet.AcFormSetting, Me.Name & "." & Me.gvMaster.Name)
        End If
    End Sub

    Private Sub btnRestoreMasterDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreMasterDefault.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Restore Master Default Grid Layout?") = DialogResult.Yes Then
            ' Only the stored row is deleted; the layout in memory stays as it is, which is why
            ' the user is told to reopen the screen.
            FuncLib.ExecSQL("Delete From AcFormSetting Where AcObjectId = " & FuncLib.stQuotedStr(Me.Name & "." & Me.gvMaster.Name))

            FuncLib.ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")

            gvMaster.RefreshData()
        End If
    End Sub

    Private Sub gvMaster_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvMaster.FocusedRowChanged
        If bsMaster.Current IsNot Nothing Then
            Dim orderRow As DataRow = CType(bsMaster.Current, DataRowView).Row

            ' Refills the detail table each time the focus moves to a row; nothing from the
            ' focused row is passed to the fill.
            LalamoveDS_AcLalamoveDeliveryOrderD_TableAdapter.Fill(Me.Lalamove_DataSet.AcLalamoveDeliveryOrderD)
        End If
    End Sub

    ''' <summary>
    ''' Runs per cell of the document-number detail view. It finds that view again through the
    ''' focused master row and reads the first character of Status. For example, "CO" gives "C", and
    ''' then both payment button columns get the clone whose name ends in "_disabled". If no clone
    ''' is found, the normal editor stays.
    ''' </summary>
    Private Sub gvDetail_RowShow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GV_M_DoDoc.CustomRowCellEdit
        Dim level As Integer = gvMaster.GetRelationIndex(gvMaster.FocusedRowHandle, LalamoveM_DoDoc_RELATION_NAME)
        Dim detailView As GridView = gvMaster.GetDetailView(gvMaster.FocusedRowHandle, level)

        If detailView Is Nothing Then Exit Sub

        Dim dataRow As DataRow = detailView.GetDataRow(e.RowHandle)

        ' Skipping empty statuses keeps the (0) index below from failing.
        If dataRow Is Nothing OrElse dataRow("Status").ToString.Length() < 1 Then Exit Sub

        Dim status As String = dataRow("Status").ToString()(0)

        If status = COMPLETE_STATUS Then
            If e.Column.Name = "col_DirectPaymentLink" Or e.Column.Name = "col_GoToPayment_L2" Then
                'Make button disabled
                Dim currentRepoItemButton As RepositoryItemButtonEdit = e.RepositoryItem
                Dim currentRepoName As String = currentRepoItemButton.Name
                Dim disabledName As String = currentRepoName & REPO_DISABLE_SUFFIX_NAME
                Dim disabledButton As RepositoryItem = Nothing
                ' Linear search by name over all editors; if names repeat, the last match wins.
                For Each repoItem As RepositoryItem In grdMaster.RepositoryItems
                    If repoItem.Name = disabledName Then
                        disabledButton = repoItem
                    End If
                Next

                If disabledButton Is Nothing Then Exit Sub

                e.RepositoryItem = disabledButton
            End If
        End If

    End Sub

    ''' <summary>
    ''' Holds a private dataset filled at construction with QUOTED master orders and all
    ''' document-number rows. The check works on that snapshot and writes changes straight to the
    ''' database.
    ''' </summary>
    Private Class SmartLalamoveOnlineOrderList_QuoteProcessController

        Private _lalamoveDS As LalamoveDataSet
        Public Sub New()
            _lalamoveDS = New LalamoveDataSet

            Dim masterTA As New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
            masterTA.FillByDeliveryStatus(_lalamoveDS.AcvwLalmoveDeliveryOrderM, LalamoveDeliveryStatusEnum.QUOTED.ToString)

            Dim docNOTA As New TouchFNB.LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter
            docNOTA.Fill(_lalamoveDS.acvw_AcLalamoveDODocumentNo)

        End Sub

        ''' <summary>
        ''' Walks the quoted orders in table order. The first order whose linked sales are all
        ''' completed is updated to QUOTED_PAID and True is returned at once, so at most one order
        ''' is promoted per call and the rest wait for later calls. A negative affected count
        ''' throws; zero still returns True. Returns False when no order qualifies.
        ''' </summary>
        Public Function CheckQuotedBillHaveCompleted() As Boolean
            Dim masterDT As LalamoveDataSet.AcvwLalmoveDeliveryOrderMDataTable = _lalamoveDS.AcvwLalmoveDeliveryOrderM

            If masterDT.Rows.Count > 0 Then
                Dim quotedBilList As DataRow() = masterDT.Select($"DeliveryStatus = '{LalamoveDeliveryStatusEnum.QUOTED.ToString}'")

                For Each quotedRow As DataRow In quotedBilList
                    Dim orderGuid As Guid = CType(quotedRow.Item(masterDT.AcLalamoveGUIDColumn), Guid)
                    Dim isHaveCompletedBill As Boolean = CheckQuotedBillIsCompletedByGuid(orderGuid)

                    If isHaveCompletedBill Then
                        Dim affectedRow As Integer = LalamoveDBRepo.UpdateMOrderDeliveryStatusByGuid(orderGuid, LalamoveDeliveryStatusEnum.QUOTED_PAID.ToString)
                        If affectedRow < 0 Then
                            Dim exMsg As String = $"Delivery Order Master record (Guid: '{orderGuid}') failed to update from Quoted to Quoted_Paid DeliveryStatus into database."
                            Throw New InvalidOperationException(exMsg)
                        Else
                            Return True
                        End If
                    End If
                Next
            End If

            Return False
        End Function

        'Check quoted bill has new "CO" Payment called, order details mapping is calculate from CSM records from DocumentNo with Status = 'C' in AcCSM table if any records existed.
        Private Function CheckQuotedBillIsCompletedByGuid(Guid As Guid) As Boolean
            ' Returns True only when the order has at least one document row and the first
            ' sales-header row found for every document has a status starting with "C". A missing
            ' header row or another status returns False. When the document table is empty, the
            ' function ends without a Return and yields False.
            Dim doDocDT As LalamoveDataSet.acvw_AcLalamoveDODocumentNoDataTable = Me._lalamoveDS.acvw_AcLalamoveDODocumentNo

            Dim acCSMTA As New TouchFNB.LalamoveDataSetTableAdapters.AcCSMTableAdapter

            If doDocDT.Rows.Count > 0 Then
                Dim filterByGuid As String = $"AcLalamoveGuid = '{Guid.ToString()}'"
                Dim doDocRowList As DataRow() = doDocDT.Select(filterByGuid)
                If doDocRowList.Length = 0 Then Return False

                For Each doDocRow As LalamoveDataSet.acvw_AcLalamoveDODocumentNoRow In doDocRowList
                    Dim documentNo As String = doDocRow.Item(doDocDT.DocumentNoColumn).ToString

                    ' The lookup can return a header whose DocumentNo differs from the stored
                    ' number. In that case the stored number is rewritten in the database to the
                    ' header's number, but this in-memory snapshot is not refreshed.
                    Dim acCSMDT As LalamoveDataSet.AcCSMDataTable = acCSMTA.GetDataByDocNo_OR_ReceiptNo(documentNo)
                    If acCSMDT.Rows.Count > 0 Then
                        ' PadRight(1) guarantees one character, so an empty status becomes " " and
                        ' counts as not completed.
                        Dim statusChar As String = acCSMDT.Rows(0).Item("Status").ToString().PadRight(1)(0)
                        If statusChar <> "C" Then
                            Return False
                        Else
                            Dim acCSMDocNo As String = acCSMDT.Rows(0).Item(acCSMDT.DocumentNoColumn).ToString()
                            'Another usecase: If doc replace another,replace paymentDoc first.
                            If documentNo <> acCSMDocNo Then
                                Dim acvw_doDocTA As New LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter
                                acvw_doDocTA.UpdateNewDocNoByOldDocNo(acCSMDocNo, documentNo)
                            End If
                        End If
                    Else
                        Return False
                    End If
                Next
                Return True
            End If
        End Function

    End Class
    Private Sub TileBarItem3_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles btn_tileItem_CreateNewDelivery.ItemClick
        Dim NewDeliveryForm As New frmLalamoveNewDeliveryOrder

        ' The parent form must be a frmLalamoveDeliveryOrder, or this conversion throws; the list
        ' is reloaded after the dialog closes, whatever its outcome.
        Dim lalamoveDOForm As frmLalamoveDeliveryOrder = CType(Me.ParentForm, frmLalamoveDeliveryOrder)
        lalamoveDOForm.LalamoveShowDialogForm(NewDeliveryForm)

        LoadLalamoveDataFromDatabase()
    End Sub

    ''' <summary>
    ''' Uses the focused document row in the expanded detail view. An empty status throws, and a
    ''' completed one only shows a message. Otherwise the held sale is loaded into the main form's
    ''' payment screen, and then the quote check and a reload follow so any status change shows up.
    ''' </summary>
    Private Sub RepositoryItem_btnToPayment_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItem_btnToPayment_L2.ButtonClick
        Dim focusedDOrderRow As DataRow = GetFocusedDataRowInExpandedDetailGridView()

        If focusedDOrderRow Is Nothing Then Exit Sub

        Dim status As String = focusedDOrderRow("Status").ToString()
        Dim docNo As String = focusedDOrderRow("DocumentNo").ToString()

        If String.IsNullOrWhiteSpace(status) Then Throw New DataException($"DocumentNo({docNo}) status is empty or null. Can not proceed.")

        ' Upper-casing first means a lowercase "c" also counts as complete here.
        If status.ToUpper()(0).ToString().Equals(COMPLETE_STATUS) Then
            Dim completedMessage As String = $"DocumentNo({docNo}) sales already completed."
            FuncLib.ShowWaitDialog(completedMessage, True, "")
        Else
            Dim holdBill_GoSales_Controller As New SmartLalamoveOnlineOrderList_HoldBillGoSalesController
            holdBill_GoSales_Controller.DoHoldSalesToPaymentScreen(docNo)

            CheckQuotedIsCompletedAndProcess()

            LoadLalamoveDataFromDatabase()
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing when the focused master row has no expanded detail view; otherwise returns
    ''' the detail view's focused row, which can itself be Nothing.
    ''' </summary>
    Public Function GetFocusedDataRowInExpandedDetailGridView() As DataRow
        Dim level As Integer = gvMaster.GetRelationIndex(gvMaster.FocusedRowHandle, LalamoveM_DoDoc_RELATION_NAME)
        Dim detailView As GridView = gvMaster.GetDetailView(gvMaster.FocusedRowHandle, level)

        If detailView Is Nothing Then
            Return Nothing
        Else
            Dim focusedRowHandle As Integer = detailView.FocusedRowHandle
            Return detailView.GetDataRow(focusedRowHandle)
        End If
    End Function


    ''' <summary>
    ''' Loads a held sale into the main form's datasets and binding sources, then starts that form's
    ''' payment flow.
    ''' </summary>
    Private Class SmartLalamoveOnlineOrderList_HoldBillGoSalesController

        ''' <summary>
        ''' Set to True once the sale is found and not voided, even if a later step in RetrieveSales
        ''' exits early.
        ''' </summary>
        Private _isHoldBillRetrieved As Boolean

        Public Sub New()

        End Sub

        ''' <summary>
        ''' While the sale is retrieved, the sales-go-to type is "PAYMENT" and promotion calculation
        ''' is off. The old type is restored only when retrieval fails. On success it stays
        ''' "PAYMENT" for btnPayment_Click. Exceptions are reported through CatchError with code
        ''' 50054.
        ''' </summary>
        Public Sub DoHoldSalesToPaymentScreen(DocumentNo As String)
            Try
                Dim previousGoToSalesType As String = DefaultSetting.sGoToSalesType
                DefaultSetting.sGoToSalesType = "PAYMENT"
                frmMain.IsCalculatePromotion = False

                RetrieveSales(DocumentNo)
                frmMain.IsCalculatePromotion = True
                If Not _isHoldBillRetrieved Then
                    DefaultSetting.sGoToSalesType = previousGoToSalesType
                    Exit Sub
                End If
                frmMain.btnPayment_Click(Me, Nothing)
            Catch ex As Exception
                FuncLib.CatchError(50054, "Error Retrieve Hold Sale", ex.ToString)
            End Try
        End Sub

        ''' <summary>
        ''' First looks the sale up in a local dataset: a missing or deposit-voided sale stops here
        ''' with a message. It then fills the main form's tables, fixes descriptions and incomplete
        ''' records, applies the member and credit rules, sets the member, restores the cashier and
        ''' sales person, and sets the pictures.
        ''' </summary>
        Private Sub RetrieveSales(documentNo As String)
            _isHoldBillRetrieved = False
            Dim lalamoveDS As New LalamoveDataSet
            Dim accsmDT As LalamoveDataSet.AcCSMDataTable = lalamoveDS.AcCSM

            Dim accsmTA As New LalamoveDataSetTableAdapters.AcCSMTableAdapter

            accsmTA.FillByDocNo(accsmDT, documentNo)

            Dim accsmDTR As DataRow = Nothing
            If accsmDT.Rows.Count > 0 Then
                accsmDTR = accsmDT.Item(0)
            Else
                FuncLib.ShowWaitDialog($"Unable to retrive DocumentNo({documentNo}) for retrieve hold sales.", True, "")
                Exit Sub
            End If

            Dim isVoidYN As String = accsmDTR("IsDepositVoid").ToString()
            If isVoidYN = "Y" Then
                FuncLib.ShowWaitDialog("This Deposit Transaction Already Voided. Delete order and redo delivery order.", True, "")
                Exit Sub
            End If
            _isHoldBillRetrieved = True

            Dim memberTrxTimeExceeded As Boolean = False
            If DefaultSetting.sMemPurQtyPerday = "Y" Then
                ' Run before the main form is filled; its result only decides whether the
                ' normal-price message and limit are applied further down.
                memberTrxTimeExceeded = CheckMemberTransactionLimit(accsmDTR("CardID").ToString)
            End If


            ' These five fills keyed by the document number load the sale into the main form;
            ' everything below reads frmMain.BSAccsm.Current, so they must come first.
            frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, documentNo)
            frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, documentNo)
            frmMain.TAAccsdStockRemark.Fill(frmMain.FNBDataSet.AcCSDStockRemark, documentNo)
            frmMain.TAAccsdSerial.Fill(frmMain.FNBDataSet.AcCSDSerial, documentNo)
            frmMain.TAAccsdPromotionType.Fill(frmMain.FNBDataSet.AcCSDPromotionType, documentNo)
            ReassignStockDescription()
            RetriveHoldSalesIncompleteRecords(documentNo)

            ' Taken from the local lookup and written back after SetMember, so the row ends with
            ' the original sales person whatever SetMember does.
            Dim OldSalesPerson As String = accsmDTR("SalesPerson").ToString

            If memberTrxTimeExceeded Then
                FuncLib.ShowWaitDialog("Member Purchase More Than " & DefaultSetting.iMemPurQtyPerday.ToString() & " Time(s) Perday." + Environment.NewLine + "New Transactions Will be Entitle Normal Price.", True, "")
                frmMain.MemberPurchaseLimit(1)
            End If

            Dim Accsm As DataRow = CType(frmMain.BSAccsm.Current, Data.DataRowView).Row
            ' In this flow the caller has set the go-to type to "PAYMENT", so the user-access
            ' check for another cashier's sale is skipped. The creator's credit is adjusted by the
            ' negated amount; for example, an amount of 50 passes -50.
            If DefaultSetting.sCheckUserCredit = "Y" And DefaultSetting.iTypeCheckUserCredit = 0 Then
                If frmLogin.sCashier <> Accsm("CreateBy").ToString And DefaultSetting.sGoToSalesType = "" Then
                    If FuncLib.CheckUserAccess("10183") = False Then
                        Exit Sub
                    End If
                End If

                FuncLib.UpdateUserCreditLimit(Accsm("CreateBy").ToString, -CDbl(Accsm("Amount")))
            End If

            Dim CardID As String = Accsm("CardID").ToString
            ' The retrieving flag is True only for the duration of SetMember.
            frmMain.bIsRetrieveSales = True
            frmMain.SetMember(CardID)
            frmMain.bIsRetrieveSales = False

            Accsm.BeginEdit()
            Accsm("Cashier") = frmLogin.sCashier
            Accsm("SalesPerson") = OldSalesPerson
            Accsm.EndEdit()

            frmMain.ChangeGridRowColor()

            If DefaultSetting.iReceiptPrinting = 2 Then
                frmMain.ScanPrintRetrieveSales()
            End If

            HandleAcCSDDetailsForPictures()
        End Sub

        ''' <summary>
        ''' Rows are read through BSAccsD.Current, so the loop moves the position row by row and
        ''' returns it to the first row afterwards. PicturePath is set from the stock table by
        ''' barcode; rows without a barcode or without a match are left as they are.
        ''' </summary>
        Private Shared Sub HandleAcCSDDetailsForPictures()
            frmMain.BSAccsD.MoveFirst()

            For i = 0 To frmMain.BSAccsD.Count - 1
                Dim AccsD As DataRow = CType(frmMain.BSAccsD.Current, Data.DataRowView).Row
                If AccsD("Barcode").ToString <> "" Then
                    Dim Pic As DataTable = FuncLib.OpenSql("Select PicturePath From AcStkAll Where Barcode=" + FuncLib.stQuotedStr(AccsD("Barcode").ToString))

                    If Pic.Rows.Count > 0 Then
                        AccsD.BeginEdit()
                        AccsD("PicturePath") = Pic.Rows(0).Item("PicturePath").ToString
                        AccsD.EndEdit()
                    End If
                End If

                frmMain.BSAccsD.MoveNext()
            Next

            frmMain.BSAccsD.MoveFirst()
        End Sub

        ''' <summary>
        ''' For rows with a barcode, refreshes both description columns from the stock table by
        ''' StockID and UOM. Any error is swallowed so that retrieval continues.
        ''' </summary>
        Private Sub ReassignStockDescription()
            Try
                For Each AcCSD As DataRow In frmMain.FNBDataSet.Tables("AcCSD").Select("IsNull(Barcode,'') <> ''")
                    Dim StockDesc As System.Data.DataTable = FuncLib.OpenSql("Select Description,Description1 from AcStkall Where Code = " & FuncLib.stQuotedStr(AcCSD("StockID").ToString) & " and Uom = " & FuncLib.stQuotedStr(AcCSD("UOM").ToString))

                    If StockDesc.Rows.Count > 0 Then
                        AcCSD("StockDescription") = StockDesc.Rows(0)("Description")
                        AcCSD("StockDescription1") = StockDesc.Rows(0)("Description1")
                    End If
                Next
            Catch
            End Try
        End Sub


        ''' <summary>
        ''' When incomplete sales are kept, every line of the document is copied into AcCSDCheck
        ''' with Qty 0. The check tables are saved and refilled with an empty key after each line.
        ''' </summary>
        Private Sub RetriveHoldSalesIncompleteRecords(DocumentNo As String)
            'Modify - Incomplete items can be stored in AcCSDCheck for back order purpose
            If DefaultSetting.sKeepIncompleteSales = "Y" Then
                For Each AccsD As DataRow In frmMain.FNBDataSet.Tables("AcCSD").Select("DocumentNo = " & FuncLib.stQuotedStr(DocumentNo))
                    Dim WaitingNewRow As DataRow = frmMain.FNBDataSet.AcCSDCheck.NewRow

                    WaitingNewRow.BeginEdit()
                    WaitingNewRow("DocumentNo") = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSC")
                    WaitingNewRow("RecNo") = AccsD("ItemNo")
                    WaitingNewRow("StockID") = AccsD("StockID")
                    WaitingNewRow("Barcode") = AccsD("Barcode")
                    WaitingNewRow("Notes") = AccsD("Notes")
                    WaitingNewRow("UOM") = AccsD("UOM")
                    WaitingNewRow("UomQty") = AccsD("UomQty")
                    WaitingNewRow("Qty") = 0
                    WaitingNewRow("Price") = AccsD("Price")
                    WaitingNewRow("Discount") = AccsD("Discount")
                    WaitingNewRow("BaseUom") = AccsD("Uom")
                    WaitingNewRow("ItemAmount") = AccsD("ItemAmount")
                    WaitingNewRow("ItemTotal") = AccsD("ItemTotal")
                    WaitingNewRow("CreateBy") = AccsD("CreateBy")
                    WaitingNewRow("CreateDate") = AccsD("CreateDate")
                    WaitingNewRow("PositionNo") = AccsD("PositionNo")

                    frmMain.FNBDataSet.AcCSDCheck.Rows.Add(WaitingNewRow)
                    frmMain.AcCSMCheckTableAdapter.Update(frmMain.FNBDataSet.AcCSMCheck)
                    frmMain.AcCSDCheckTableAdapter.Update(frmMain.FNBDataSet.AcCSDCheck)

                    frmMain.AcCSDCheckTableAdapter.Fill(frmMain.FNBDataSet.AcCSDCheck, "")
                    frmMain.AcCSMCheckTableAdapter.Fill(frmMain.FNBDataSet.AcCSMCheck, "")
                Next
            End If
        End Sub

        ''' <summary>
        ''' Counts today's completed transactions for this card where the card is a member. Below
        ''' the daily limit it returns False. At or above it, it returns True when continued
        ''' purchase is allowed; otherwise it shows a message and returns False. For example, with a
        ''' limit of 3, a count of 3 counts as exceeded.
        ''' </summary>
        Private Function CheckMemberTransactionLimit(CardID As String) As Boolean
            Dim dt As DataTable = FuncLib.OpenSql("Select Count(*) As CountTrx From AcCSM m " & _
                                          " Left Outer Join AcCard d On m.CardID = d.Code " & _
                                          " Where m.DocumentDate = " & FuncLib.stSqlDateTime(Date.Today) & " And m.CardID = " & FuncLib.stQuotedStr(CardID) & " and d.IsMember = 'Y' " & _
                                          " and m.Status='C'")
            If CInt(dt.Rows(0)("CountTrx")) < DefaultSetting.iMemPurQtyPerday Then
                Return False
            Else
                If DefaultSetting.sMemConPurTrx = "Y" Then
                    Return True
                Else
                    FuncLib.ShowWaitDialog("Member Cannot Purchase More Than " & DefaultSetting.iMemPurQtyPerday.ToString() & " Time(s) Perday.", True, "")
                    Return False
                End If
            End If
        End Function

    End Class

    ''' <summary>
    ''' Works like the payment button but without the empty-status error: a completed document only
    ''' shows a message. Otherwise the payment-link dialog opens modally for the document. After it
    ''' closes, the quote check and reload run whether or not the link was paid.
    ''' </summary>
    Private Sub RepositoryItem_btnToDirectPaymentLink_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItem_btnToDirectPaymentLink.ButtonClick
        Dim level As Integer = gvMaster.GetRelationIndex(gvMaster.FocusedRowHandle, LalamoveM_DoDoc_RELATION_NAME)
        Dim acvw_AcLalamoveDODocumentNoGrid As GridView = gvMaster.GetDetailView(gvMaster.FocusedRowHandle, level)

        Dim focusedRowHandle As Integer = acvw_AcLalamoveDODocumentNoGrid.FocusedRowHandle
        Dim dataRow As DataRow = acvw_AcLalamoveDODocumentNoGrid.GetDataRow(focusedRowHandle)
        If dataRow Is Nothing Then Exit Sub

        Dim status As String = dataRow("Status").ToString()
        Dim docNo As String = dataRow("DocumentNo").ToString()
        If Not String.IsNullOrEmpty(status) AndAlso status.Length > 0 AndAlso status.ToUpper()(0).ToString().Equals(COMPLETE_STATUS) Then
            Dim completedMessage As String = $"DocumentNo({docNo}) sales already completed."
            FuncLib.ShowWaitDialog(completedMessage, True, "")
        Else 'Open Razer Direct Payment Link
            Dim razerDPL As New frmRazerDirectPaymentLink(docNo)
            razerDPL.ShowDialog()
            If razerDPL.IsPaymentLinkPaid Then
                Dim paidMessage As String = $"Document({docNo}) Payment Link successfully paid."
                FuncLib.ShowWaitDialog(paidMessage, True, "")
            End If

            CheckQuotedIsCompletedAndProcess()

            LoadLalamoveDataFromDatabase()
        End If
    End Sub
    Private Sub gvMaster_CustomizationShow() Handles gvMaster.ShowCustomizationForm
        ' Applied each time the customization form opens, because the form is created when shown.
        gvMaster.CustomizationForm.View.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.Default
    End Sub

    ''' <summary>
    ''' Collapsing all details first keeps only the clicked row expanded, so lookups through the
    ''' focused master row find a single detail view.
    ''' </summary>
    Private Sub gvMaster_RowClick(sender As Object, e As RowClickEventArgs) Handles gvMaster.RowClick
        gvMaster.CollapseAllDetails()
        Dim rowHandle As Integer = e.RowHandle
        gvMaster.SetMasterRowExpanded(rowHandle, True)
    End Sub

    ''' <summary>
    ''' Clones only editors whose exact type is RepositoryItemButtonEdit, since GetType Is excludes
    ''' derived types. The clones are added after the loop, because adding to the collection while
    ''' enumerating it would throw.
    ''' </summary>
    Private Sub InitializedDisableRepoItemButtonEdit()
        Dim disabledButtonList As New List(Of RepositoryItem)
        For Each repoItem As RepositoryItem In grdMaster.RepositoryItems
            If repoItem.GetType Is GetType(RepositoryItemButtonEdit) Then
                Dim disabledButton As RepositoryItemButtonEdit = GetDisabledRepositoryItemList(repoItem)
                If disabledButton IsNot Nothing Then
                    disabledButtonList.Add(disabledButton)
                End If
            End If
        Next

        grdMaster.RepositoryItems.AddRange(disabledButtonList.ToArray)
    End Sub

    ''' <summary>
    ''' Assign copies the source editor's settings. The name gets the disabled suffix so that
    ''' gvDetail_RowShow can find it, and only the first button is disabled, so the source must have
    ''' at least one button.
    ''' </summary>
    Private Function GetDisabledRepositoryItemList(source As RepositoryItemButtonEdit) As RepositoryItemButtonEdit
        Dim disabledButton As New RepositoryItemButtonEdit
        disabledButton.Assign(source)
        disabledButton.Name = source.Name & REPO_DISABLE_SUFFIX_NAME
        disabledButton.Buttons(0).Enabled = False

        Return disabledButton
    End Function
End Class
