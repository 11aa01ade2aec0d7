''' <summary>
''' Popup that lets the user pick a new delivery status for an order. The caller sets OrderStatus
''' before the form loads, and Load uses it to enable only the status buttons that come after the
''' current one. Each status button stores the matching enum member name in FinalOrderStatus and
''' raises ButtonClick. The caller handles that event and reads the stored status. Status buttons
''' leave the form open; only Back or Escape closes it.
''' </summary>
Public Class frmGivadoOnlineOrder3rdPartyDeliveryStatusPopup

    ''' <summary>
    ''' Holds the enum name of the last status button pressed. It stays Nothing until a button is
    ''' clicked, so it is only meaningful after ButtonClick has been raised.
    ''' </summary>
    Dim sFinalOrderStatus As String
    Public Event ButtonClick()

    Public Property FinalOrderStatus As String
        Get
            Return sFinalOrderStatus
        End Get
        Set(ByVal Value As String)
            sFinalOrderStatus = Value
        End Set
    End Property

    ''' <summary>
    ''' Read only once, in Load, so it must be set before the form is shown. Changing it afterwards
    ''' does not re-enable or disable any buttons.
    ''' </summary>
    Dim sOrderStatus As String
    'this is for enable / disable shipping option 
    Public Property OrderStatus As String
        Get
            Return sOrderStatus
        End Get
        Set(ByVal Value As String)
            sOrderStatus = Value
        End Set
    End Property

    Private Sub btnProcessing_Click(sender As Object, e As EventArgs) Handles btnProcessing.Click
        ' The status is kept as the enum member's name string, the same form Load compares
        ' against. ButtonClick carries no arguments, so handlers must read FinalOrderStatus to
        ' learn which button was pressed.
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Processing.ToString

        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnReadyToShip_Click(sender As Object, e As EventArgs) Handles btnReadyToShip.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnShippedOut_Click(sender As Object, e As EventArgs) Handles btnShippedOut.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCancelOrder_Click(sender As Object, e As EventArgs) Handles btnCancelOrder.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCompleted_Click(sender As Object, e As EventArgs) Handles btnCompleted.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString
        RaiseEvent ButtonClick()
    End Sub

    ''' <summary>
    ''' Closes without setting FinalOrderStatus or raising ButtonClick, so a status chosen earlier
    ''' in this session is left unchanged.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub frmOnlineOrderPopup_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub frmOnlineOrderPopup_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Statuses are treated as a forward sequence, and every button up to and including the
        ' current status is disabled. For example, "ReadyToShip" leaves only Shipped Out, Cancel
        ' and Completed enabled. Delivered and Cancelled disable everything. An unset or
        ' unrecognised status falls to Case Else and enables all five buttons.
        Select Case sOrderStatus
            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Processing.ToString
                btnProcessing.Enabled = False
                btnReadyToShip.Enabled = True
                btnShippedOut.Enabled = True
                btnCancelOrder.Enabled = True
                btnCompleted.Enabled = True

            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString
                btnProcessing.Enabled = False
                btnReadyToShip.Enabled = False
                btnShippedOut.Enabled = True
                btnCancelOrder.Enabled = True
                btnCompleted.Enabled = True

            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString
                btnProcessing.Enabled = False
                btnReadyToShip.Enabled = False
                btnShippedOut.Enabled = False
                btnCancelOrder.Enabled = True
                btnCompleted.Enabled = True

            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString
                btnProcessing.Enabled = False
                btnReadyToShip.Enabled = False
                btnShippedOut.Enabled = False
                btnCancelOrder.Enabled = False
                btnCompleted.Enabled = False

            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString
                btnProcessing.Enabled = False
                btnReadyToShip.Enabled = False
                btnShippedOut.Enabled = False
                btnCancelOrder.Enabled = False
                btnCompleted.Enabled = False

            Case Else
                btnProcessing.Enabled = True
                btnReadyToShip.Enabled = True
                btnShippedOut.Enabled = True
                btnCancelOrder.Enabled = True
                btnCompleted.Enabled = True
        End Select
    End Sub

    Private Sub frmOnlineOrderPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Escape behaves like Back: it closes the form without changing the chosen status.
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
End Class
