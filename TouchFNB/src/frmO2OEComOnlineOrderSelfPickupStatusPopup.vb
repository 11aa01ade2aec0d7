''' <summary>
''' A popup that lets the user pick the next status for a self-pickup online order. The caller sets
''' OrderStatus before the form loads, and Load enables only the buttons for moves allowed from that
''' status. Each status button stores the chosen enum name in FinalOrderStatus and raises
''' ButtonClick without closing the form. Back and Escape close the form without touching
''' FinalOrderStatus.
''' </summary>
Public Class frmO2OEComOnlineOrderSelfPickupStatusPopup

    Public Event ButtonClick()
    ''' <summary>
    ''' Stays Nothing until a status button is clicked, and keeps its last value afterwards.
    ''' </summary>
    Dim sFinalOrderStatus As String
    ''' <summary>
    ''' Load reads this value only once, so it must be set before the form is shown. Changing it
    ''' later does not update the buttons.
    ''' </summary>
    Dim sOrderStatus As String

    Public Property FinalOrderStatus As String
        Get
            Return sFinalOrderStatus
        End Get
        Set(value As String)
            sFinalOrderStatus = value
        End Set
    End Property

    Public Property OrderStatus As String
        Get
            Return sOrderStatus
        End Get
        Set(value As String)
            sOrderStatus = value
        End Set
    End Property

    Private Sub btnProcessing_Click(sender As Object, e As EventArgs) Handles btnProcessing.Click
        ' Stores the enum member's name, the same text that Load compares against. Fed back in as
        ' OrderStatus, this value matches a Case.
        sFinalOrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString
        ' The form stays open after the event is raised.
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnSelfPickupReady_Click(sender As Object, e As EventArgs) Handles btnSelfPickupReady.Click
        sFinalOrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.ReadyToPickUp.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCompleted_Click(sender As Object, e As EventArgs) Handles btnCompleted.Click
        sFinalOrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCancelOrder_Click(sender As Object, e As EventArgs) Handles btnCancelOrder.Click
        sFinalOrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnNotCollected_Click(sender As Object, e As EventArgs) Handles btnNotCollected.Click
        sFinalOrderStatus = SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.NotCollected.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub frmOnlineOrderPopup_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Private Sub frmOnlineOrderPopup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Matches on strings. For example, "ReadyToPickUp" enables only Completed, Cancel and
        ' NotCollected.
        Select Case sOrderStatus

            ' NotCollected is offered only once the order is ready for pickup.
            Case SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = True
                btnCompleted.Enabled = True
                btnCancelOrder.Enabled = True
                btnNotCollected.Enabled = False

            Case SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.ReadyToPickUp.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = False
                btnCompleted.Enabled = True
                btnCancelOrder.Enabled = True
                btnNotCollected.Enabled = True

            ' Delivered, Cancelled and NotCollected are final states: all five buttons are
            ' disabled, leaving only Back or Escape.
            Case SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = False
                btnCompleted.Enabled = False
                btnCancelOrder.Enabled = False
                btnNotCollected.Enabled = False

            Case SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = False
                btnCompleted.Enabled = False
                btnCancelOrder.Enabled = False
                btnNotCollected.Enabled = False

            Case SmartO2OEComOnlineOrderList.TileBarItemOption_SelfPickup.NotCollected.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = False
                btnCompleted.Enabled = False
                btnCancelOrder.Enabled = False
                btnNotCollected.Enabled = False

            ' Any unmatched value, including Nothing, enables every move except NotCollected.
            Case Else
                btnProcessing.Enabled = True
                btnSelfPickupReady.Enabled = True
                btnCompleted.Enabled = True
                btnCancelOrder.Enabled = True
                btnNotCollected.Enabled = False

        End Select

    End Sub
    Private Sub frmOnlineOrderPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Escape closes the form the same way Back does, leaving FinalOrderStatus unchanged.
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
End Class
