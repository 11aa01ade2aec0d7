' Drives the online-order list. It fills the order (AcCSMOnlineOrder) and order-line (AcCSD)
' tables, narrows the master BindingSource to one delivery type, one order status and an optional
' payment status, and shows per-status order counts on the tile bar. The three filter values live
' in FOrderType, strOrderStatus and strPaymentStatus. The public properties and the tile click
' handlers write them, and DoFilterOrderStatus turns them into the bsMaster filter. Whenever the
' master filter is rebuilt, the lines of the current order are refetched by document number. On
' load, grid layouts are restored and defaults are set, then LoadData, DoFilterOrderStatus and
' DoCountItem run in that order.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports SmartAccLibrary.PostgreSQL
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data


Partial Public Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Plain accessor over FOrderType. Setting it does not refilter, so a caller must follow it
    ''' with DoFilterOrderStatus before the list changes.
    ''' </summary>
    Public Property OrderType() As String
        Get
            Return FOrderType
        End Get
        Set(ByVal value As String)
            FOrderType = value
        End Set
    End Property

    ''' <summary>
    ''' Same pattern over strOrderStatus: the value is only read when DoFilterOrderStatus builds the
    ''' next filter.
    ''' </summary>
    Public Property OrderStatus() As String
        Get
            Return strOrderStatus
        End Get
        Set(ByVal value As String)
            strOrderStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the payment condition read by DoFilterOrderStatus. As with the other two properties,
    ''' assigning it changes nothing on screen until that method runs.
    ''' </summary>
    Public Property PaymentStatus() As String
        Get
            Return strPaymentStatus
        End Get
        Set(ByVal value As String)
            strPaymentStatus = value
        End Set
    End Property

    Private Sub SmartGivadoOnlineOrderList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' AcCSD only ever holds the focused order's lines. Mono's BindingSource, bound through the
        ' order relation, puts its own empty filter on the orders' view each time the focus moves.
        bsDetail.DataSource = FNBDataSet : bsDetail.DataMember = FNBDataSet.AcCSD.TableName
        ' Saved layouts for both grids are looked up under the key "control name.grid name", so a
        ' control named X gives "X.gvMaster". The same AcFormSetting table is refilled for the
        ' detail grid, so each LoadGridSetting call runs straight after its own fill. The adapter
        ' is disposed in Finally even if a fill or a layout load throws.
        With New TouchFNB.FNBDataSetTableAdapters.AcFormSettingTableAdapter
            Try
                .FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
                LoadGridSetting(gvMaster, Me.FNBDataSet.AcFormSetting)

                .FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
                LoadGridSetting(gvDetail, Me.FNBDataSet.AcFormSetting)
            Finally
                .Dispose()
            End Try
        End With

        ' Initial view: express-delivery orders with NEW status and any payment status. These must
        ' be set before LoadData and DoFilterOrderStatus, which read them.
        FOrderType = OrderTypeOption.ExpressDelivery.ToString()
        strOrderStatus = TileBarItemOption_Delivery.NEW.ToString()
        strPaymentStatus = PaymentStatusList.ALL.ToString()

        ' The filter is applied to freshly filled rows, so the detail fetch inside
        ' DoFilterOrderStatus sees the right current order. The counts are then taken over the
        ' whole loaded table.
        LoadData()
        DoFilterOrderStatus()
        DoCountItem()
    End Sub

    ''' <summary>
    ''' Rebuilds the master filter from the three stored values. If FOrderType holds
    ''' ExpressDelivery, the status holds NEW and payment is ALL, the filter reads
    ''' DeliveryType='ExpressDelivery' AND OrderStatus = 'NEW'.
    ''' </summary>
    Sub DoFilterOrderStatus()

        ' ALL means no payment condition; any other value must equal SolvaDexPaymentStatus
        ' exactly.
        If strPaymentStatus = PaymentStatusList.ALL.ToString Then
            bsMaster.Filter = "DeliveryType='" & FOrderType & "' AND OrderStatus = '" & strOrderStatus & "'"
        Else
            bsMaster.Filter = "DeliveryType='" & FOrderType & "' AND SolvaDexPaymentStatus = '" & strPaymentStatus & "' AND OrderStatus = '" & strOrderStatus & "'"
        End If



        ' Changing the filter can move the current row, so the lines of whichever order is now
        ' current are fetched. If no order matches, Current is Nothing and AcCSD is not refilled
        ' here.
        If bsMaster.Current IsNot Nothing Then
            Dim _row As DataRow = CType(bsMaster.Current, DataRowView).Row
            AcCSDTableAdapter.FillOnlineOrderByDocNo(Me.FNBDataSet.AcCSD, _row("DocumentNo"))
        End If

        ' Raised after every refilter, whether or not any order matched, so listeners can refresh
        ' from the new current row.
        RaiseEvent SelectedItemChanged()

    End Sub
    ''' <summary>
    ''' Searches by delivery order number among express-delivery orders only, dropping the status
    ''' and payment conditions. Single quotes are doubled, so A'1 becomes A''1 and stays one literal
    ''' in the filter expression. Unlike DoFilterOrderStatus, it neither refetches lines nor raises
    ''' SelectedItemChanged.
    ''' </summary>
    Sub DoFilterOrderByDeliveryOrderNo(filterDeliveryOrderNo As String)
        bsMaster.Filter = "DeliveryType='" & OrderTypeOption.ExpressDelivery.ToString() & "' AND DeliveryOrderNo = '" & Replace(filterDeliveryOrderNo, "'", "''") & "'"
    End Sub

    ''' <summary>
    ''' Reloads all orders from the adapter, then the lines for the current order. The bsMaster
    ''' filter and the tile counts are left as they were, so callers run DoFilterOrderStatus and
    ''' DoCountItem afterwards when those should reflect the new rows.
    ''' </summary>
    Sub LoadData()

        AcCSMOnlineOrderTableAdapter.Fill(Me.FNBDataSet.AcCSMOnlineOrder)

        If bsMaster.Current IsNot Nothing Then
            Dim _row As DataRow = CType(bsMaster.Current, DataRowView).Row
            AcCSDTableAdapter.FillOnlineOrderByDocNo(Me.FNBDataSet.AcCSD, _row("DocumentNo"))
        End If

    End Sub
    ''' <summary>
    ''' Counts are computed on the DataTable itself, not through bsMaster, so they ignore the
    ''' current filter and payment status and cover every loaded order of each type.
    ''' COUNT(OrderStatus) skips rows whose OrderStatus is null. Elements(1), the second element of
    ''' each tile, receives the number.
    ''' </summary>
    Sub DoCountItem()
        ' For example, with three express-delivery rows whose OrderStatus is the NEW text, Compute
        ' returns 3 and CInt makes it an Integer, which becomes the tile's text. A status with no
        ' rows shows 0.
        TileBarItemD1New.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.NEW.ToString() & "'"))
        TileBarItemD2Processing.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Processing.ToString() & "'"))
        TileBarItemD3ReadyToShip.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.ReadyToShip.ToString() & "'"))
        TileBarItemD4ShippedOut.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Shipping.ToString() & "'"))
        TileBarItemD5Completed.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Delivered.ToString() & "'"))
        TileBarItemD6UnDelivered.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.UnDelivered.ToString() & "'"))
        TileBarItemD7Cancelled.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Cancelled.ToString() & "'"))

        ' The self-pickup tiles use the same pattern with the SelfPickup type and their own status
        ' list, which has no undelivered state; hence five tiles here against seven for delivery.
        TileBarItemS1New.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.NEW.ToString() & "'"))
        TileBarItemS2Processing.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.Processing.ToString() & "'"))
        TileBarItemS3SelfPickupReady.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.ReadyToPickUp.ToString() & "'"))
        TileBarItemS4Completed.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.Delivered.ToString() & "'"))
        TileBarItemS5Cancelled.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.Cancelled.ToString() & "'"))
    End Sub

    ''' <summary>
    ''' One handler serves all seven delivery tiles. It identifies the clicked tile by comparing the
    ''' late-bound sender name with each tile's name. It updates only the status, leaving FOrderType
    ''' and the payment condition unchanged, and then refilters.
    ''' </summary>
    Private Sub TileBarItemD1New_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItemD1New.ItemClick, TileBarItemD2Processing.ItemClick, TileBarItemD3ReadyToShip.ItemClick, TileBarItemD4ShippedOut.ItemClick, TileBarItemD5Completed.ItemClick, TileBarItemD6UnDelivered.ItemClick, TileBarItemD7Cancelled.ItemClick
        If sender.name = TileBarItemD1New.Name Then
            strOrderStatus = TileBarItemOption_Delivery.NEW.ToString()
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.NEW.ToString())
        ElseIf sender.name = TileBarItemD2Processing.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Processing.ToString()
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Processing.ToString())
        ElseIf sender.name = TileBarItemD3ReadyToShip.Name Then
            strOrderStatus = TileBarItemOption_Delivery.ReadyToShip.ToString()
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.ReadyToShip.ToString())
        ElseIf sender.name = TileBarItemD4ShippedOut.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Shipping.ToString()
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Shipping.ToString())
        ElseIf sender.name = TileBarItemD5Completed.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Delivered.ToString()
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Delivered.ToString())
        ElseIf sender.name = TileBarItemD6UnDelivered.Name Then
            strOrderStatus = TileBarItemOption_Delivery.UnDelivered.ToString()
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.UnDelivered.ToString())
        ElseIf sender.name = TileBarItemD7Cancelled.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Cancelled.ToString()
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Cancelled.ToString())
        End If
        DoFilterOrderStatus()
    End Sub
    ''' <summary>
    ''' Keeps the seven delivery tiles mutually exclusive: the tile matching ItemOption is checked
    ''' and the other six are cleared. Text that matches none of the seven branches changes no tile.
    ''' </summary>
    Private Sub SetTileBarItemChecked_Delivery(ItemOption As String)
        If ItemOption = TileBarItemOption_Delivery.NEW.ToString() Then
            TileBarItemD1New.Checked = True
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.Processing.ToString() Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = True
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.ReadyToShip.ToString() Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = True
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.Shipping.ToString() Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = True
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.Delivered.ToString() Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = True
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.UnDelivered.ToString() Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = True
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.Cancelled.ToString() Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Same dispatch for the five self-pickup tiles. The type part of the filter still comes from
    ''' FOrderType, which this handler does not set.
    ''' </summary>
    Private Sub TileBarItemS1New_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItemS1New.ItemClick, TileBarItemS2Processing.ItemClick, TileBarItemS3SelfPickupReady.ItemClick, TileBarItemS4Completed.ItemClick, TileBarItemS5Cancelled.ItemClick
        If sender.name = TileBarItemS1New.Name Then
            strOrderStatus = TileBarItemOption_Delivery.NEW.ToString()
            SetTileBarItemChecked_SelfPickup(TileBarItemOption_SelfPickup.NEW.ToString())
        ElseIf sender.name = TileBarItemS2Processing.Name Then
            strOrderStatus = TileBarItemOption_SelfPickup.Processing.ToString()
            SetTileBarItemChecked_SelfPickup(TileBarItemOption_SelfPickup.Processing.ToString())
        ElseIf sender.name = TileBarItemS3SelfPickupReady.Name Then
            strOrderStatus = TileBarItemOption_SelfPickup.ReadyToPickUp.ToString()
            SetTileBarItemChecked_SelfPickup(TileBarItemOption_SelfPickup.ReadyToPickUp.ToString())
        ElseIf sender.name = TileBarItemS4Completed.Name Then
            strOrderStatus = TileBarItemOption_SelfPickup.Delivered.ToString()
            SetTileBarItemChecked_SelfPickup(TileBarItemOption_SelfPickup.Delivered.ToString())
        ElseIf sender.name = TileBarItemS5Cancelled.Name Then
            strOrderStatus = TileBarItemOption_SelfPickup.Cancelled.ToString()
            SetTileBarItemChecked_SelfPickup(TileBarItemOption_SelfPickup.Cancelled.ToString())
        End If
        ' Refilters and refetches the current order's lines, as the delivery tiles do.
        DoFilterOrderStatus()
    End Sub

End Class
