' Drives the payment-status filter tiles on the delivery and self-pickup tabs of an online order
' list, handles switching between those two tabs, saves or resets the grid layouts, and loads line
' items for the focused order. A payment tile click writes strPaymentStatus, makes its tile the
' only checked one in its group, then calls DoFilterOrderStatus. A tab change sets FOrderType,
' re-reads strPaymentStatus from that tab's checked tile, and raises the tab's New status tile
' click. Layouts are stored in AcFormSetting under the control name and the grid view name joined
' by a dot.
Imports TouchFNB.FuncLib
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.DXperience.Demos
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports System.Media
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraTab
Imports LalamoveAPI.LalamoveSDK

Partial Public Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Delivery order stages, numbered from 1; the self-pickup stages below have ReadyToPickUp in
    ''' place of ReadyToShip and Shipping, and have no UnDelivered or ToSelfPickup.
    ''' </summary>
    Public Enum TileBarItemOption_Delivery
        [NEW] = 1
        Processing = 2
        ReadyToShip = 3
        Shipping = 4
        Delivered = 5
        UnDelivered = 6
        Cancelled = 7
        ToSelfPickup = 8
    End Enum

    ''' <summary>
    ''' Same three members and values as the delivery and self-pickup payment lists below.
    ''' </summary>
    Enum PaymentStatusList
        ALL = 1
        PAID = 2
        UNPAID = 3
    End Enum

    ''' <summary>
    ''' Only the member names are used here, through ToString, so strPaymentStatus holds "ALL",
    ''' "PAID" or "UNPAID".
    ''' </summary>
    Public Enum DeliveryPaymentStatusList
        ALL = 1
        PAID = 2
        UNPAID = 3
    End Enum

    Public Enum SelfPickupPaymentStatusList
        ALL = 1
        PAID = 2
        UNPAID = 3
    End Enum

    ''' <summary>
    ''' The names become FOrderType on a tab change: page 0 gives "ExpressDelivery" and page 1 gives
    ''' "SelfPickup".
    ''' </summary>
    Public Enum OrderTypeOption
        ExpressDelivery = 1
        SelfPickup = 2
    End Enum

    Public Delegate Sub SelectedItemChangedEventHandler()

    ''' <summary>
    ''' Names are compared as strings in SetTileBarItemChecked_SelfPickup, so renaming a member
    ''' changes which string selects its tile.
    ''' </summary>
    Public Enum TileBarItemOption_SelfPickup
        [NEW] = 1
        Processing = 2
        ReadyToPickUp = 3
        Delivered = 4
        Cancelled = 5
    End Enum


    ''' <summary>
    ''' Makes the five self-pickup status tiles act as one choice: the tile matching ItemOption is
    ''' checked and the other four are cleared. Delivered maps to the Completed tile. A string that
    ''' matches no member leaves every tile unchanged.
    ''' </summary>
    Private Sub SetTileBarItemChecked_SelfPickup(ByVal ItemOption As String)

        If ItemOption = TileBarItemOption_SelfPickup.NEW.ToString Then
            TileBarItemS1New.Checked = True
            TileBarItemS2Processing.Checked = False
            TileBarItemS3SelfPickupReady.Checked = False
            TileBarItemS4Completed.Checked = False
            TileBarItemS5Cancelled.Checked = False

        ElseIf ItemOption = TileBarItemOption_SelfPickup.Processing.ToString Then
            TileBarItemS1New.Checked = False
            TileBarItemS2Processing.Checked = True
            TileBarItemS3SelfPickupReady.Checked = False
            TileBarItemS4Completed.Checked = False
            TileBarItemS5Cancelled.Checked = False

        ElseIf ItemOption = TileBarItemOption_SelfPickup.ReadyToPickUp.ToString Then
            TileBarItemS1New.Checked = False
            TileBarItemS2Processing.Checked = False
            TileBarItemS3SelfPickupReady.Checked = True
            TileBarItemS4Completed.Checked = False
            TileBarItemS5Cancelled.Checked = False

        ElseIf ItemOption = TileBarItemOption_SelfPickup.Delivered.ToString Then
            TileBarItemS1New.Checked = False
            TileBarItemS2Processing.Checked = False
            TileBarItemS3SelfPickupReady.Checked = False
            TileBarItemS4Completed.Checked = True
            TileBarItemS5Cancelled.Checked = False

        ElseIf ItemOption = TileBarItemOption_SelfPickup.Cancelled.ToString Then
            TileBarItemS1New.Checked = False
            TileBarItemS2Processing.Checked = False
            TileBarItemS3SelfPickupReady.Checked = False
            TileBarItemS4Completed.Checked = False
            TileBarItemS5Cancelled.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Shared handler for the three delivery payment tiles, which picks a branch by comparing the
    ''' sender's Name, read late-bound, with each tile's Name. For example, clicking the Unpaid tile
    ''' sets strPaymentStatus to "UNPAID" and leaves only that tile checked. An unmatched sender
    ''' still reaches DoFilterOrderStatus with the earlier status.
    ''' </summary>
    Private Sub TileBarItemD1All_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItemD1All.ItemClick, TileBarItemD2UnPaid.ItemClick, TileBarItemD3Paid.ItemClick
        If sender.name = TileBarItemD1All.Name Then
            strPaymentStatus = DeliveryPaymentStatusList.ALL.ToString
            SetTileBarItemChecked_DeliveryFilter(DeliveryPaymentStatusList.ALL.ToString)
        ElseIf sender.name = TileBarItemD2UnPaid.Name Then
            strPaymentStatus = DeliveryPaymentStatusList.UNPAID.ToString
            SetTileBarItemChecked_DeliveryFilter(DeliveryPaymentStatusList.UNPAID.ToString)
        ElseIf sender.name = TileBarItemD3Paid.Name Then
            strPaymentStatus = DeliveryPaymentStatusList.PAID.ToString
            SetTileBarItemChecked_DeliveryFilter(DeliveryPaymentStatusList.PAID.ToString)
        End If
        ' Runs after the status string and tile state are both updated, so the filter sees the new
        ' selection.
        DoFilterOrderStatus()
    End Sub

    ''' <summary>
    ''' Gives the delivery payment tiles single-choice check states; an unrecognised string changes
    ''' no tile.
    ''' </summary>
    Private Sub SetTileBarItemChecked_DeliveryFilter(ByVal ItemOption As String)

        If ItemOption = DeliveryPaymentStatusList.ALL.ToString Then
            TileBarItemD1All.Checked = True
            TileBarItemD2UnPaid.Checked = False
            TileBarItemD3Paid.Checked = False
        ElseIf ItemOption = DeliveryPaymentStatusList.UNPAID.ToString Then
            TileBarItemD1All.Checked = False
            TileBarItemD2UnPaid.Checked = True
            TileBarItemD3Paid.Checked = False
        ElseIf ItemOption = DeliveryPaymentStatusList.PAID.ToString Then
            TileBarItemD1All.Checked = False
            TileBarItemD2UnPaid.Checked = False
            TileBarItemD3Paid.Checked = True
        End If

    End Sub



    ''' <summary>
    ''' Same flow as the delivery handler, but it writes the self-pickup choice into the same
    ''' strPaymentStatus field. The value therefore reflects whichever tab was clicked last.
    ''' </summary>
    Private Sub TileBarItemS1All_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItemS1All.ItemClick, TileBarItemS2Unpaid.ItemClick, TileBarItemS3Paid.ItemClick
        If sender.name = TileBarItemS1All.Name Then
            strPaymentStatus = SelfPickupPaymentStatusList.ALL.ToString
            SetTileBarItemChecked_SelfPickupFilter(SelfPickupPaymentStatusList.ALL.ToString)
        ElseIf sender.name = TileBarItemS2Unpaid.Name Then
            strPaymentStatus = SelfPickupPaymentStatusList.UNPAID.ToString
            SetTileBarItemChecked_SelfPickupFilter(SelfPickupPaymentStatusList.UNPAID.ToString)
        ElseIf sender.name = TileBarItemS3Paid.Name Then
            strPaymentStatus = SelfPickupPaymentStatusList.PAID.ToString
            SetTileBarItemChecked_SelfPickupFilter(SelfPickupPaymentStatusList.PAID.ToString)
        End If
        DoFilterOrderStatus()
    End Sub

    ''' <summary>
    ''' Single-choice check state for the self-pickup payment tiles; unmatched strings change
    ''' nothing.
    ''' </summary>
    Private Sub SetTileBarItemChecked_SelfPickupFilter(ByVal ItemOption As String)

        If ItemOption = SelfPickupPaymentStatusList.ALL.ToString Then
            TileBarItemS1All.Checked = True
            TileBarItemS2Unpaid.Checked = False
            TileBarItemS3Paid.Checked = False
        ElseIf ItemOption = SelfPickupPaymentStatusList.UNPAID.ToString Then
            TileBarItemS1All.Checked = False
            TileBarItemS2Unpaid.Checked = True
            TileBarItemS3Paid.Checked = False
        ElseIf ItemOption = SelfPickupPaymentStatusList.PAID.ToString Then
            TileBarItemS1All.Checked = False
            TileBarItemS2Unpaid.Checked = False
            TileBarItemS3Paid.Checked = True
        End If

    End Sub

    Private Sub XtraTabControlOrderType_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles XtraTabControlOrderType.SelectedPageChanged
        ' Cleared first so rows selected under the previous order type do not stay selected in the
        ' new listing.
        gvMaster.ClearSelection()
        If XtraTabControlOrderType.SelectedTabPageIndex = 0 Then
            FOrderType = OrderTypeOption.ExpressDelivery.ToString
            ' strPaymentStatus is shared by both tabs, so it is re-read from this tab's checked
            ' tile. If none of the three is checked, it keeps the value last set on the other tab.
            If TileBarItemD1All.Checked = True Then
                strPaymentStatus = DeliveryPaymentStatusList.ALL.ToString
            ElseIf TileBarItemD2UnPaid.Checked = True Then
                strPaymentStatus = DeliveryPaymentStatusList.UNPAID.ToString
            ElseIf TileBarItemD3Paid.Checked = True Then
                strPaymentStatus = DeliveryPaymentStatusList.PAID.ToString
            End If

            ' Raises the tile's ItemClick as if the user clicked it, so the tab opens on its New
            ' status with the payment status set above.
            TileBarItemD1New.PerformItemClick()
        ElseIf XtraTabControlOrderType.SelectedTabPageIndex = 1 Then
            FOrderType = OrderTypeOption.SelfPickup.ToString
            If TileBarItemS1All.Checked = True Then
                strPaymentStatus = SelfPickupPaymentStatusList.ALL.ToString
            ElseIf TileBarItemS2Unpaid.Checked = True Then
                strPaymentStatus = SelfPickupPaymentStatusList.UNPAID.ToString
            ElseIf TileBarItemS3Paid.Checked = True Then
                strPaymentStatus = SelfPickupPaymentStatusList.PAID.ToString
            End If

            TileBarItemS1New.PerformItemClick()
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then stores the master view's layout under a key such as
    ''' "OrderList.gvMaster" for a control named OrderList.
    ''' </summary>
    Private Sub btnSaveMasterLayout_Click(sender As Object, e As EventArgs) Handles btnSaveMasterLayout.Click
        If ShowConfirmDialog("Are You Sure Want to Save Current Master Grid Layout?") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim AcFormSetting_TA As New FNBDataSetTableAdapters.AcFormSettingTableAdapter

        Try
            ' Loads the rows already stored under this key into FNBDataSet.AcFormSetting before
            ' that table is handed to SaveGridSetting. The Finally block disposes the adapter even
            ' if the fill throws.
            AcFormSetting_TA.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
        Finally
            AcFormSetting_TA.Dispose()
        End Try

        SaveGridSetting(gvMaster, FNBDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)

    End Sub

    ''' <summary>
    ''' Deletes the stored master layout instead of rebuilding the grid. The default appears only
    ''' after the screen is reopened, as the message says, because RefreshData re-reads data, not
    ''' layout.
    ''' </summary>
    Private Sub btnRestoreMasterDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreMasterDefault.Click
        If ShowConfirmDialog("Are You Sure to Restore Master Default Grid Layout?") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' The key goes through stQuotedStr before it is joined into the SQL text. Only the master
        ' key is matched, so the detail layout stays stored.
        ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & gvMaster.Name))
        ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")

        gvMaster.RefreshData()
        gvDetail.RefreshData()

    End Sub


    ''' <summary>
    ''' Same save steps as the master layout, keyed with the detail view's name.
    ''' </summary>
    Private Sub btnSaveDetailItemsLayout_Click(sender As Object, e As EventArgs) Handles btnSaveDetailItemsLayout.Click
        If ShowConfirmDialog("Are You Sure to Save Current Items Detail Grid Layout?") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim AcFormSetting_TA As New FNBDataSetTableAdapters.AcFormSettingTableAdapter

        Try
            AcFormSetting_TA.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
        Finally
            AcFormSetting_TA.Dispose()
        End Try

        SaveGridSetting(gvDetail, FNBDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)

    End Sub

    ''' <summary>
    ''' Removes only the detail view's stored layout, and the change shows after the screen is
    ''' reopened.
    ''' </summary>
    Private Sub btnRestoreItemsDetailDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreItemsDetailDefault.Click
        If ShowConfirmDialog("Are You Sure to Restore Items Detail Default Grid Layout?") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & gvDetail.Name))
        ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")

        gvDetail.RefreshData()

    End Sub


    ''' <summary>
    ''' Keeps the detail grid in step with the master by loading the line items of the newly focused
    ''' order.
    ''' </summary>
    Private Sub gvMaster_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvMaster.FocusedRowChanged
        ' Current is Nothing when the list has no rows, so this exits before the DataRowView cast.
        If bsMaster.Current Is Nothing Then Exit Sub
        Dim MasterRow As DataRow = DirectCast(bsMaster.Current, DataRowView).Row

        ' Queries AcCSD by the master row's DocumentNo, converted with CStr.
        AcCSDTableAdapter.FillOnlineOrderByDocNo(FNBDataSet.AcCSD, CStr(MasterRow!DocumentNo))

    End Sub


    ''' <summary>
    ''' Units for an auto-refresh interval, numbered from 1 like the other option lists.
    ''' </summary>
    Public Enum AutoRefreshTimeFormatList
        Seconds = 1
        Minutes = 2
        Hours = 3
    End Enum

End Class
