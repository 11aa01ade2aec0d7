' Drives the online-order list: a master grid of online orders filtered by delivery type, order
' status and, optionally, payment status, and a detail grid that holds only the focused order's
' lines. The three filter values live in shared fields that the public properties expose. Load
' seeds those fields, fills the orders table, applies the filter and fills the per-status tile
' counts, in that order. Clicking a delivery tile swaps the status, checks exactly one tile and
' re-filters. Each re-filter refetches the current order's lines and raises SelectedItemChanged.
Imports DevExpress.XtraEditors
Imports SmartAccLibrary
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.Script.Serialization

Partial Public Class SmartO2OEComOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The setters only store the text. The grid does not change until DoFilterOrderStatus runs and
    ''' reads FOrderType, strOrderStatus and strPaymentStatus.
    ''' </summary>
    Public Property OrderType As String
        Get
            Return FOrderType
        End Get
        Set(value As String)
            FOrderType = value
        End Set
    End Property

    Public Property OrderStatus As String
        Get
            Return strOrderStatus
        End Get
        Set(value As String)
            strOrderStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Use PaymentStatusList.ALL to turn payment filtering off. Any other text must equal
    ''' SolvaDexPaymentStatus exactly.
    ''' </summary>
    Public Property PaymentStatus As String
        Get
            Return strPaymentStatus
        End Get
        Set(value As String)
            strPaymentStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Default indexed property that turns a status name into the web API's status wording. For
    ''' example, Me("ReadyToPickUp") gives "Ready to Collect". Any name not listed below, such as
    ''' "NEW", gives an empty string.
    ''' </summary>
    Default Public ReadOnly Property O2OEComWebAPIStatus(POSStatus As String) As String
        Get
            Dim strStatus As String = String.Empty
            ' Only self-pickup enum names are compared here. A delivery status whose enum name is
            ' the same text, such as Processing, Delivered or Cancelled, maps to the same wording.
            Select Case POSStatus
                Case TileBarItemOption_SelfPickup.Processing.ToString
                    strStatus = "Processing Order"
                Case TileBarItemOption_SelfPickup.ReadyToPickUp.ToString
                    strStatus = "Ready to Collect"
                Case TileBarItemOption_SelfPickup.Delivered.ToString
                    strStatus = "Complete"
                Case TileBarItemOption_SelfPickup.Cancelled.ToString
                    strStatus = "Order Cancelled"
                Case TileBarItemOption_SelfPickup.NotCollected.ToString
                    strStatus = "Not Collected"
            End Select
            Return strStatus
        End Get
    End Property

    Private Sub SmartO2OEComOnlineOrderList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' AcCSD only ever holds the focused order's lines. Mono's BindingSource, bound through the
        ' order relation, puts its own empty filter on the orders' view each time the focus moves.
        bsDetail.DataSource = FNBDataSet : bsDetail.DataMember = FNBDataSet.AcCSD.TableName
        ' One adapter loads the saved layouts for both grids. Each layout is keyed by the
        ' control's name, a dot and the grid's name.
        Dim adap As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            adap.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
            FuncLib.LoadGridSetting(gvMaster, Me.FNBDataSet.AcFormSetting)

            adap.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
            FuncLib.LoadGridSetting(gvDetail, Me.FNBDataSet.AcFormSetting)

        Finally
            ' The adapter is disposed even when loading a layout throws. In that case the rest of
            ' Load, including the data fill, does not run.
            adap.Dispose()
        End Try

        ' Defaults to self-pickup orders with status "NEW" and payment filtering off. The status
        ' text comes from the delivery enum's NEW member.
        FOrderType = OrderTypeOption.SelfPickup.ToString()
        strOrderStatus = TileBarItemOption_Delivery.NEW.ToString
        strPaymentStatus = PaymentStatusList.ALL.ToString

        ' The order matters. The table must be filled before the filter is applied so that
        ' bsMaster.Current is a matching row. The counts read the filled table.
        LoadData()
        DoFilterOrderStatus()
        DoCountItem()
    End Sub
    Public Sub DoFilterOrderStatus()
        ' With payment off, "SelfPickup" and "NEW" give the filter "DeliveryType='SelfPickup' AND
        ' OrderStatus = 'NEW'". Any other payment text adds an exact match on
        ' SolvaDexPaymentStatus.
        If strPaymentStatus = PaymentStatusList.ALL.ToString Then
            bsMaster.Filter = "DeliveryType='" & FOrderType & "' AND OrderStatus = '" & strOrderStatus & "'"
        Else
            bsMaster.Filter = "DeliveryType='" & FOrderType & "' AND SolvaDexPaymentStatus = '" & strPaymentStatus & "' AND OrderStatus = '" & strOrderStatus & "'"
        End If

        ' After the filter, Current is a row that matches it. When nothing matches, Current is
        ' Nothing and AcCSD is not refilled.
        If Not bsMaster.Current Is Nothing Then
            Dim drMaster As DataRow = CType(bsMaster.Current, DataRowView).Row
            Me.AcCSDTableAdapter.FillOnlineOrderByDocNo(Me.FNBDataSet.AcCSD, drMaster("DocumentNo"))
        End If
        ' Raised on every call, whether or not any order matched the filter.
        RaiseEvent SelectedItemChanged()
    End Sub

    ''' <summary>
    ''' Replaces the whole filter, so the status and payment conditions are dropped and only
    ''' express-delivery orders with this exact DeliveryOrderNo remain. Unlike DoFilterOrderStatus,
    ''' it neither refetches lines nor raises SelectedItemChanged.
    ''' </summary>
    Public Sub DoFilterOrderByDeliveryOrderNo(filterDeliveryOrderNo As String)
        bsMaster.Filter = "DeliveryType='" & OrderTypeOption.ExpressDelivery.ToString() & "' AND DeliveryOrderNo = '" & filterDeliveryOrderNo & "'"
    End Sub
    Public Sub LoadData()
        ' Refills every online order. The filter already set on bsMaster is kept, so the current
        ' row is taken from the filtered view.
        Me.AcCSMOnlineOrderTableAdapter.Fill(Me.FNBDataSet.AcCSMOnlineOrder)
        If Not bsMaster.Current Is Nothing Then
            Dim drMaster As DataRow = CType(bsMaster.Current, DataRowView).Row
            Me.AcCSDTableAdapter.FillOnlineOrderByDocNo(Me.FNBDataSet.AcCSD, drMaster("DocumentNo"))
        End If
    End Sub

    ''' <summary>
    ''' Counts run with DataTable.Compute over the whole orders table, so they ignore bsMaster's
    ''' filter and the payment status. If three express-delivery rows have OrderStatus "NEW", the
    ''' first delivery tile's second element shows "3".
    ''' </summary>
    Public Sub DoCountItem()
        'Delivery
        TileBarItemD1New.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.NEW.ToString & "'"))
        TileBarItemD2Processing.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Processing.ToString & "'"))
        TileBarItemD3ReadyToShip.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.ReadyToShip.ToString & "'"))
        ' The "Shipped Out" tile counts the Shipping status.
        TileBarItemD4ShippedOut.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Shipping.ToString & "'"))
        ' The "Completed" tile counts the Delivered status.
        TileBarItemD5Completed.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Delivered.ToString & "'"))
        TileBarItemD6UnDelivered.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.UnDelivered.ToString & "'"))
        TileBarItemD7Cancelled.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.ExpressDelivery.ToString() & "' AND OrderStatus = '" & TileBarItemOption_Delivery.Cancelled.ToString & "'"))

        'SelfPickup
        TileBarItemS1New.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.NEW.ToString & "'"))
        TileBarItemS2Processing.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.Processing.ToString & "'"))
        ' The self-pickup ready tile counts the ReadyToPickUp status.
        TileBarItemS3SelfPickupReady.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.ReadyToPickUp.ToString & "'"))
        ' The self-pickup completed tile counts the Delivered status.
        TileBarItemS4Completed.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.Delivered.ToString & "'"))
        TileBarItemS5Cancelled.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.Cancelled.ToString & "'"))
        TileBarItemS6NotCollected.Elements(1).Text = CInt(FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType = '" & OrderTypeOption.SelfPickup.ToString() & "' AND OrderStatus = '" & TileBarItemOption_SelfPickup.NotCollected.ToString & "'"))

    End Sub

    ''' <summary>
    ''' A single handler serves all seven delivery tiles. It tells them apart by comparing the
    ''' late-bound sender.name with each tile's Name. FOrderType is left as it is, so the new status
    ''' is combined with whatever order type is current.
    ''' </summary>
    Private Sub TileBarItemD1New_ItemClick(sender As Object, e As TileItemEventArgs) Handles TileBarItemD1New.ItemClick, TileBarItemD2Processing.ItemClick, TileBarItemD3ReadyToShip.ItemClick, TileBarItemD4ShippedOut.ItemClick, TileBarItemD5Completed.ItemClick, TileBarItemD6UnDelivered.ItemClick, TileBarItemD7Cancelled.ItemClick
        If sender.name = TileBarItemD1New.Name Then
            strOrderStatus = TileBarItemOption_Delivery.NEW.ToString
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.NEW.ToString)
        ElseIf sender.name = TileBarItemD2Processing.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Processing.ToString
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Processing.ToString)
        ElseIf sender.name = TileBarItemD3ReadyToShip.Name Then
            strOrderStatus = TileBarItemOption_Delivery.ReadyToShip.ToString
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.ReadyToShip.ToString)
        ElseIf sender.name = TileBarItemD4ShippedOut.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Shipping.ToString
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Shipping.ToString)
        ElseIf sender.name = TileBarItemD5Completed.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Delivered.ToString
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Delivered.ToString)
        ElseIf sender.name = TileBarItemD6UnDelivered.Name Then
            strOrderStatus = TileBarItemOption_Delivery.UnDelivered.ToString
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.UnDelivered.ToString)
        ElseIf sender.name = TileBarItemD7Cancelled.Name Then
            strOrderStatus = TileBarItemOption_Delivery.Cancelled.ToString
            SetTileBarItemChecked_Delivery(TileBarItemOption_Delivery.Cancelled.ToString)

        End If

        ' Runs even when the sender matched no tile. In that case it re-applies the unchanged
        ' status.
        DoFilterOrderStatus()
    End Sub
    ''' <summary>
    ''' Checks the one delivery tile that matches the status text and unchecks the other six. Text
    ''' that matches none of them leaves every tile as it was. The self-pickup tiles are never
    ''' changed here.
    ''' </summary>
    Private Sub SetTileBarItemChecked_Delivery(ItemOption As String)
        If ItemOption = TileBarItemOption_Delivery.NEW.ToString Then
            TileBarItemD1New.Checked = True
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False

        ElseIf ItemOption = TileBarItemOption_Delivery.Processing.ToString Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = True
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.ReadyToShip.ToString Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = True
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.Shipping.ToString Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = True
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.Delivered.ToString Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = True
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.UnDelivered.ToString Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = True
            TileBarItemD7Cancelled.Checked = False
        ElseIf ItemOption = TileBarItemOption_Delivery.Cancelled.ToString Then
            TileBarItemD1New.Checked = False
            TileBarItemD2Processing.Checked = False
            TileBarItemD3ReadyToShip.Checked = False
            TileBarItemD4ShippedOut.Checked = False
            TileBarItemD5Completed.Checked = False
            TileBarItemD6UnDelivered.Checked = False
            TileBarItemD7Cancelled.Checked = True

        End If
    End Sub

End Class
