''' <summary>
''' Lets the user pick a new status for a self-pickup online order and returns the choice through an
''' event. The caller sets OrderStatus before showing the form, and on Load that value decides which
''' status buttons are enabled, so only later stages can be picked. Each status button stores a
''' SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup member name in FinalOrderStatus and
''' raises ButtonClick. The event has no arguments, so subscribers read FinalOrderStatus in their
''' handler. Status buttons leave the form open, while Back and Escape close it without raising the
''' event.
''' </summary>
Public Class frmGivadoOnlineOrderSelfPickupStatusPopup
    ' Declare a new ButtonClick event...
    Public Event ButtonClick()

    ''' <summary>
    ''' Holds the member name written by the last status button pressed, or whatever the caller
    ''' assigned before that.
    ''' </summary>
    Private sFinalOrderStatus As String
    Public Property FinalOrderStatus() As String
        Get
            Return sFinalOrderStatus
        End Get
        Set(ByVal value As String)
            sFinalOrderStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown to take effect.
    ''' </summary>
    Private sOrderStatus As String
    Public Property OrderStatus() As String
        Get
            Return sOrderStatus
        End Get
        Set(ByVal value As String)
            sOrderStatus = value
        End Set
    End Property

    Private Sub btnProcessing_Click(sender As Object, e As EventArgs) Handles btnProcessing.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString
        ' The field is set before raising the event so that handlers see the new value.
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnSelfPickupReady_Click(sender As Object, e As EventArgs) Handles btnSelfPickupReady.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.ReadyToPickUp.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCompleted_Click(sender As Object, e As EventArgs) Handles btnCompleted.Click
        ' The Completed button maps to the Delivered option.
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCancelOrder_Click(sender As Object, e As EventArgs) Handles btnCancelOrder.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString
        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub frmOnlineOrderPopup_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub frmOnlineOrderPopup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With ReadyToPickUp, only Completed and Cancel stay enabled. Delivered and Cancelled are
        ' final and disable all four, leaving only Back.
        Select Case sOrderStatus
            Case SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Processing.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = True
                btnCompleted.Enabled = True
                btnCancelOrder.Enabled = True
            Case SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.ReadyToPickUp.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = False
                btnCompleted.Enabled = True
                btnCancelOrder.Enabled = True
            Case SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Delivered.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = False
                btnCompleted.Enabled = False
                btnCancelOrder.Enabled = False
            Case SmartGivadoOnlineOrderList.TileBarItemOption_SelfPickup.Cancelled.ToString
                btnProcessing.Enabled = False
                btnSelfPickupReady.Enabled = False
                btnCompleted.Enabled = False
                btnCancelOrder.Enabled = False
            ' Any other text, including an unset status, enables every status button.
            Case Else
                btnProcessing.Enabled = True
                btnSelfPickupReady.Enabled = True
                btnCompleted.Enabled = True
                btnCancelOrder.Enabled = True
        End Select
    End Sub

    Private Sub frmOnlineOrderPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' Works like Back: it closes the form without raising ButtonClick.
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub


End Class
