' Lists home delivery orders in a grid and lets the user narrow it by delivery status using tile
' bar items. On load, the form restores the saved grid layout, selects the ON_GOING tile, and then
' fills the order tables. Clicking a tile stores its status in DeliveryStatus, checks only that
' tile and reapplies the BindingSource filter. LoadData refills the tables and recounts the orders
' shown on each tile. Buttons save or delete the grid layout, which is stored under the key form
' name plus grid name.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Locator
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Public Class SmartHomeDeliveryServiceList

    ''' <summary>
    ''' When this is "ALL", DoFilterOrderStatus clears the filter; any other value is matched
    ''' exactly against the DeliveryStatus column.
    ''' </summary>
    Public Property DeliveryStatus As String = String.Empty

    Private Sub SmartHomeDeliveryServiceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim AcFormSettingTableAdapter As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            ' The settings key is built from the form and grid names, for example
            ' "SmartHomeDeliveryServiceList.gvMaster", and is the same key used by the save and
            ' restore handlers.
            AcFormSettingTableAdapter.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
            LoadGridSetting(gvMaster, Me.FNBDataSet.AcFormSetting)
        Finally
            AcFormSettingTableAdapter.Dispose()
        End Try

        ' Calls the tile handler directly with the ON_GOING tile as sender, so the checked tile
        ' and the filter are set before LoadData fills the table.
        TileBarItem_HDS_ItemClick(TileBarItemD2_ON_GOING, Nothing)

        LoadData()

    End Sub

    Public Sub DoFilterOrderStatus()
        If _DeliveryStatus = "ALL" Then
            bsMaster.RemoveFilter()
        Else
            ' The filter is an exact string match. For example, "COMPLETED" gives the filter
            ' DeliveryStatus = 'COMPLETED'.
            bsMaster.Filter = "DeliveryStatus = '" & _DeliveryStatus & "'"
        End If

    End Sub

    Public Sub LoadData()
        Call ShowWaitDialog("Loading Data from Database...", False, "")

        Try
            AcHomeDeliveryServiceOrderMTableAdapter.Fill(NewHomeDeliveryServiceDS.AcHomeDeliveryServiceOrderM)

            Dim AcvwHomeDeliveryServiceDocNoTableAdapter As New NewHomeDeliveryServiceDataSetTableAdapters.AcvwHomeDeliveryServiceDocNoTableAdapter
            AcvwHomeDeliveryServiceDocNoTableAdapter.Fill(NewHomeDeliveryServiceDS.AcvwHomeDeliveryServiceDocNo)
            ' Runs after the order table has been refilled, so the tile counts match the freshly
            ' loaded rows.
            DoCountTileBarDeliveryStatusNumber()

        Catch ex As Exception
            FuncLib.CatchError(97300, "Error when loading database data.", ex.ToString)

        Finally
            ' Sits in Finally, so the wait dialog closes even when the fill fails.
            Call CloseWaitDialog(Me.ParentForm)
        End Try
    End Sub

    Public Sub DoCountTileBarDeliveryStatusNumber()
        ' Each count comes from the whole loaded table rather than the filtered view. The Integer
        ' is converted to the tile element's text.
        TileBarItemD2_ON_GOING.Elements(0).Text = ComputeHomeDeliveryStatusTableCount("ON_GOING")
        TileBarItemD4_COMPLETED.Elements(0).Text = ComputeHomeDeliveryStatusTableCount("COMPLETED")
        TileBarItem_CANCELED.Elements(0).Text = ComputeHomeDeliveryStatusTableCount("CANCELED")

    End Sub

    Public Function ComputeHomeDeliveryStatusTableCount(DeliveryStatus As String) As Integer
        Dim DataTableCompute As DataTable = NewHomeDeliveryServiceDS.AcHomeDeliveryServiceOrderM
        Dim Result As Integer = 0

        If DeliveryStatus = "ALL" Then
            ' An empty filter counts every row whose DeliveryStatus is not null.
            Result = DataTableCompute.Compute("COUNT(DeliveryStatus)", "")

            Return Result
        Else

            Dim DeliveryStatusQueryString = "DeliveryStatus = '{0}'"

            Dim DeliveryStatusQuery As String
            DeliveryStatusQuery = String.Format(DeliveryStatusQueryString, DeliveryStatus)
            ' If the table holds three ON_GOING rows and two COMPLETED rows, the filter
            ' "DeliveryStatus = 'COMPLETED'" makes Compute return 2.
            Result = DataTableCompute.Compute("COUNT(DeliveryStatus)", DeliveryStatusQuery)

            Return Result

        End If

    End Function

    Private Sub TileBarItem_HDS_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItemD2_ON_GOING.ItemClick, TileBarItemD4_COMPLETED.ItemClick, TileBarItem_CANCELED.ItemClick
        Dim DeliveryStatusOption As Object = HDSDeliveryStatusEnum.NONE

        ' Selects the status by the sender's control name. A sender that matches no tile leaves
        ' the value at HDSDeliveryStatusEnum.NONE.
        Select Case sender.name()
            Case TileBarItemD2_ON_GOING.Name
                DeliveryStatusOption = HDSDeliveryStatusEnum.ON_GOING.ToString

            Case TileBarItemD4_COMPLETED.Name
                DeliveryStatusOption = HDSDeliveryStatusEnum.COMPLETED.ToString

            Case TileBarItem_CANCELED.Name
                DeliveryStatusOption = HDSDeliveryStatusEnum.CANCELED.ToString

        End Select

        _DeliveryStatus = DeliveryStatusOption
        SetTileBarItemChecked_Delivery(DeliveryStatusOption)
        DoFilterOrderStatus()
    End Sub

    Private Sub SetTileBarItemChecked_Delivery(ItemOption As String)
        ' Clears all three tiles first, so at most one stays checked after the comparison below.
        TileBarItemD2_ON_GOING.Checked = False
        TileBarItemD4_COMPLETED.Checked = False
        TileBarItem_CANCELED.Checked = False

        If ItemOption = HDSDeliveryStatusEnum.ON_GOING.ToString Then
            TileBarItemD2_ON_GOING.Checked = True

        ElseIf ItemOption = HDSDeliveryStatusEnum.COMPLETED.ToString Then
            TileBarItemD4_COMPLETED.Checked = True

        ElseIf ItemOption = HDSDeliveryStatusEnum.CANCELED.ToString Then
            TileBarItem_CANCELED.Checked = True
        End If

    End Sub

    Private Sub btnSaveMasterLayout_Click(sender As Object, e As EventArgs) Handles btnSave_HDS_MasterLayout.Click
        If ShowConfirmDialog("Are You Sure Want to Save Current Master Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            Dim AcFormSettingTableAdapter As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
            Try
                ' Loads any stored row for this grid's key into AcFormSetting, the table that
                ' SaveGridSetting then receives.
                AcFormSettingTableAdapter.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)

            Finally
                AcFormSettingTableAdapter.Dispose()
            End Try
            SaveGridSetting(gvMaster, Me.FNBDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
        End If
    End Sub

    Private Sub btnRestoreMasterDefault_Click(sender As Object, e As EventArgs) Handles btnRestore_HDS_MasterDefault.Click
        If ShowConfirmDialog("Are You Sure to Restore Master Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Deletes only the stored layout row. The open grid keeps its current layout, which is
            ' why the user is asked to reopen the screen.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & FuncLib.stQuotedStr(Me.Name & "." & gvMaster.Name))
            ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")
            gvMaster.RefreshData()
        End If
    End Sub



    Private Sub gvHDSMaster_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvMaster.FocusedRowChanged

        ' Exits when the binding source has no current item, for example when the filter leaves no
        ' rows.
        If bsMaster.Current Is Nothing Then Exit Sub
        Dim irowView As DataRowView = bsMaster.Current
        Dim irow As DataRow = irowView.Row
        AcFirstPartyDeliveryOrderDTableAdapter.Fill(HomeDeliveryServiceDS.AcFirstPartyDeliveryOrderD)


    End Sub


    Private Sub btn_tileItem_CreateNewDelivery_itemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles btn_tileItem_CreateNewDelivery.ItemClick
        Dim newForm As New frmHDSNewDeliveryOrder
        newForm.ShowDialog()
        ' Reloads after the modal dialog closes, so a newly created order shows in the grid and
        ' the tile counts.
        LoadData()
    End Sub


End Class
