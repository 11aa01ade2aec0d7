' Lists online orders in a master grid with an item-detail grid, and filters them by order type
' (tab page), order status (status tile) and payment status (payment tile). The tab and tile
' handlers store the chosen values as enum names in the string fields and then call
' DoFilterOrderStatus. Switching tabs sets the order type, picks up the payment tile already
' checked on that page, and then clicks that page's New tile. Focusing a master row loads that
' order's items by DocumentNo. The layout buttons save or delete a grid layout stored under the
' control name, a dot and the grid view name.
Imports DevExpress.XtraBars
Imports System.Net.Http.Headers
Imports System.Net.Http
Imports Newtonsoft.Json
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SmartO2OEComOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents colPreferredSlot As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNextDayDelivery As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TileBarItemD6UnDelivered As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD7Cancelled As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS5Cancelled As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemS6NotCollected As DevExpress.XtraBars.Navigation.TileBarItem

#Region "Member Variable"

    ''' <summary>
    ''' Filter state kept as enum names, for example "SelfPickup", "NEW" or "UNPAID". The handlers
    ''' set these before calling DoFilterOrderStatus.
    ''' </summary>
    Private FOrderType As String
    Private strOrderStatus As String
    Private strPaymentStatus As String
#End Region


    Public Event SelectedItemChanged As SelectedItemChangedEventHandler

    Private strPassword As String
    Private strUserID As String

    Public Delegate Sub SelectedItemChangedEventHandler()

    ''' <summary>
    ''' Only the enum names reach the filter strings, so the numbers matter only where they are
    ''' cast. Delivered is 5 here but 4 for self-pickup.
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

    Public Enum TileBarItemOption_SelfPickup
        [NEW] = 1
        Processing = 2
        ReadyToPickUp = 3
        Delivered = 4
        Cancelled = 5
        NotCollected = 6
    End Enum

    ''' <summary>
    ''' Tile order is All, UnPaid, Paid, which differs from the numeric order here (PAID = 2, UNPAID
    ''' = 3). The handlers therefore list statuses in tile order.
    ''' </summary>
    Public Enum PaymentStatusList
        ALL = 1
        PAID = 2
        UNPAID = 3
    End Enum

    Public Enum OrderTypeOption
        ExpressDelivery = 1
        SelfPickup = 2
    End Enum

    Public Enum AutoRefreshTimeFormatList
        Seconds = 1
        Minutes = 2
        Hours = 3
    End Enum

    ''' <summary>Checks the one self-pickup status tile of ItemOption and clears the others.</summary>
    Private Sub SetTileBarItemChecked_SelfPickup(ByVal ItemOption As String)
        ' The tiles and statuses arrays are parallel, and index i of one must match index i of the
        ' other. For example, "Cancelled" checks only TileBarItemS5Cancelled.
        Dim tiles = {TileBarItemS1New, TileBarItemS2Processing, TileBarItemS3SelfPickupReady, TileBarItemS4Completed, TileBarItemS5Cancelled, TileBarItemS6NotCollected}
        Dim statuses = {TileBarItemOption_SelfPickup.NEW, TileBarItemOption_SelfPickup.Processing, TileBarItemOption_SelfPickup.ReadyToPickUp, TileBarItemOption_SelfPickup.Delivered, TileBarItemOption_SelfPickup.Cancelled, TileBarItemOption_SelfPickup.NotCollected}
        For i = 0 To tiles.Length - 1
            ' This is a case-sensitive match on the enum name. A string that matches no name
            ' leaves every tile unchecked.
            tiles(i).Checked = (statuses(i).ToString = ItemOption)
        Next
    End Sub

    ''' <summary>A self-pickup status tile: shows that status and checks only its tile.</summary>
    Private Sub TileBarItemS1New_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItemS1New.ItemClick, TileBarItemS2Processing.ItemClick, TileBarItemS3SelfPickupReady.ItemClick, TileBarItemS4Completed.ItemClick, TileBarItemS5Cancelled.ItemClick, TileBarItemS6NotCollected.ItemClick
        Dim tiles = {TileBarItemS1New, TileBarItemS2Processing, TileBarItemS3SelfPickupReady, TileBarItemS4Completed, TileBarItemS5Cancelled, TileBarItemS6NotCollected}
        Dim statuses = {TileBarItemOption_SelfPickup.NEW, TileBarItemOption_SelfPickup.Processing, TileBarItemOption_SelfPickup.ReadyToPickUp, TileBarItemOption_SelfPickup.Delivered, TileBarItemOption_SelfPickup.Cancelled, TileBarItemOption_SelfPickup.NotCollected}
        ' The tile's position in the array selects its status. S4Completed maps to Delivered, so
        ' strOrderStatus becomes "Delivered".
        strOrderStatus = statuses(Array.IndexOf(tiles, sender)).ToString
        SetTileBarItemChecked_SelfPickup(strOrderStatus)
        DoFilterOrderStatus()
    End Sub

    ''' <summary>A payment tile of either tab: shows orders of that payment status and checks only its tile.</summary>
    Private Sub TileBarItemD1All_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileBarItemD1All.ItemClick, TileBarItemD2UnPaid.ItemClick, TileBarItemD3Paid.ItemClick, TileBarItemS1All.ItemClick, TileBarItemS2Unpaid.ItemClick, TileBarItemS3Paid.ItemClick
        ' The sender's group decides which page's tiles are toggled. This way the delivery and
        ' self-pickup pages each keep their own checked payment tile.
        Dim tiles = If(sender Is TileBarItemD1All OrElse sender Is TileBarItemD2UnPaid OrElse sender Is TileBarItemD3Paid,
                       {TileBarItemD1All, TileBarItemD2UnPaid, TileBarItemD3Paid}, {TileBarItemS1All, TileBarItemS2Unpaid, TileBarItemS3Paid})
        Dim statuses = {PaymentStatusList.ALL, PaymentStatusList.UNPAID, PaymentStatusList.PAID}
        For i = 0 To tiles.Length - 1
            tiles(i).Checked = tiles(i) Is sender
            ' Exactly one tile is checked afterwards, and the payment status comes from the same
            ' index. For example, S2Unpaid gives "UNPAID".
            If tiles(i) Is sender Then strPaymentStatus = statuses(i).ToString
        Next
        DoFilterOrderStatus()
    End Sub

    ''' <summary>Page 0 is delivery, page 1 self-pickup; the payment filter follows the new page's checked tile.</summary>
    Private Sub XtraTabControlOrderType_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControlOrderType.SelectedPageChanged
        ' The old page's selection is cleared before the order type changes.
        gvMaster.ClearSelection()
        Dim delivery = XtraTabControlOrderType.SelectedTabPageIndex = 0
        FOrderType = If(delivery, OrderTypeOption.ExpressDelivery, OrderTypeOption.SelfPickup).ToString
        Dim tiles = If(delivery, {TileBarItemD1All, TileBarItemD2UnPaid, TileBarItemD3Paid}, {TileBarItemS1All, TileBarItemS2Unpaid, TileBarItemS3Paid})
        Dim statuses = {PaymentStatusList.ALL, PaymentStatusList.UNPAID, PaymentStatusList.PAID}
        For i = 0 To tiles.Length - 1
            ' If no tile on the new page is checked, strPaymentStatus keeps its previous value.
            If tiles(i).Checked Then strPaymentStatus = statuses(i).ToString
        Next
        ' Clicking the New tile resets the order status to NEW, and its click handler runs the
        ' filter. For self-pickup, S1New's handler sets "NEW" and calls DoFilterOrderStatus.
        If delivery Then TileBarItemD1New.PerformItemClick() Else TileBarItemS1New.PerformItemClick()
    End Sub

    Private Sub btnSaveMasterLayout_Click(sender As Object, e As EventArgs) Handles btnSaveMasterLayout.Click, btnSaveDetailItemsLayout.Click
        Dim view = If(sender Is btnSaveMasterLayout, gvMaster, gvDetail)
        If ShowConfirmDialog("Are You Sure Want to Save Current " & If(view Is gvMaster, "Master", "Items Detail") & " Grid Layout?") <> Windows.Forms.DialogResult.Yes Then Exit Sub
        ' This loads any stored row for the key into AcFormSetting, so SaveGridSetting works on
        ' the existing setting rather than only on an empty table.
        Using AcFormSetting_TA As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
            AcFormSetting_TA.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & "." & view.Name)
        End Using
        SaveGridSetting(view, FNBDataSet.AcFormSetting, Me.Name & "." & view.Name)
    End Sub

    Private Sub btnRestoreMasterDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreMasterDefault.Click, btnRestoreItemsDetailDefault.Click
        Dim view = If(sender Is btnRestoreMasterDefault, gvMaster, gvDetail)
        If ShowConfirmDialog("Are You Sure to Restore " & If(view Is gvMaster, "Master", "Items Detail") & " Default Grid Layout?") <> Windows.Forms.DialogResult.Yes Then Exit Sub
        ' This removes the stored layout rows for the key; stQuotedStr quotes the key inside the
        ' SQL text.
        ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & view.Name))
        ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")
        ' RefreshData reloads the grid's data but not its layout, so the default layout shows only
        ' after the screen is reopened.
        view.RefreshData()
    End Sub

    Private Sub gvMaster_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles gvMaster.FocusedRowChanged
        ' Nothing is current when the master list is empty, so no item load is attempted.
        If bsMaster.Current Is Nothing Then Exit Sub
        ' This fills AcCSD with the items of the focused order, using the DocumentNo of the
        ' current master row.
        AcCSDTableAdapter.FillOnlineOrderByDocNo(FNBDataSet.AcCSD, CStr(DirectCast(bsMaster.Current, DataRowView).Row!DocumentNo))
    End Sub

End Class
