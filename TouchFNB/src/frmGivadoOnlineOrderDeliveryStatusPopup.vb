''' <summary>
''' A popup that lets the user pick a new delivery status for an online order and hands the choice
''' back to its owner. The caller sets OrderStatus before the form loads. The Load handler then uses
''' that status and the delivery-app setting to show, hide, enable and disable the status buttons. A
''' status button stores the chosen enum name in FinalOrderStatus and raises ButtonClick, and the
''' caller reads FinalOrderStatus in its handler.
''' </summary>
Public Class frmGivadoOnlineOrderDeliveryStatusPopup

    ''' <summary>
    ''' Has no arguments, so a handler must read FinalOrderStatus from the form to learn which
    ''' button was pressed.
    ''' </summary>
    Public Event ButtonClick()
    ''' <summary>
    ''' Stays at whatever the caller assigned, or Nothing, until a status button overwrites it.
    ''' </summary>
    Dim sFinalOrderStatus As String
    ''' <summary>
    ''' Read only once, in Load, so it must be assigned before the form is shown.
    ''' </summary>
    Dim sOrderStatus As String


    Public Property FinalOrderStatus() As String
        Get
            Return sFinalOrderStatus
        End Get
        Set(ByVal value As String)
            sFinalOrderStatus = value
        End Set
    End Property

    Public Property OrderStatus() As String
        Get
            Return sOrderStatus
        End Get
        Set(ByVal value As String)
            sOrderStatus = value
        End Set
    End Property

    Private Sub btnProcessing_Click(sender As Object, e As EventArgs) Handles btnProcessing.Click
        ' Stores the enum member's name, such as "Processing", not its number, so it matches the
        ' strings compared in Load. This handler does not close the form.
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Processing.ToString

        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnReadyToShip_Click(sender As Object, e As EventArgs) Handles btnReadyToShip.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString

        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnShippedOut_Click(sender As Object, e As EventArgs)
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString

        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCancelOrder_Click(sender As Object, e As EventArgs) Handles btnCancelOrder.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString

        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnToSelfPickup_Click(sender As Object, e As EventArgs) Handles btnToSelfPickup.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ToSelfPickup.ToString

        RaiseEvent ButtonClick()
    End Sub

    Private Sub btnCompleted_Click(sender As Object, e As EventArgs) Handles btnCompleted.Click
        sFinalOrderStatus = SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString

        RaiseEvent ButtonClick()
    End Sub

    ''' <summary>
    ''' Closes without touching FinalOrderStatus or raising ButtonClick.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub
    Private Sub frmOnlineOrderPopup_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub frmOnlineOrderPopup_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Completed and To Self Pickup swap visibility, so only one of them is ever shown.
        If DefaultSetting.sIsEnableSolvaDexDeliveryApp = "Y" Then
            Me.btnCompleted.Visible = False
            Me.btnToSelfPickup.Visible = True
        Else
            Me.btnCompleted.Visible = True
            Me.btnToSelfPickup.Visible = False
        End If

        ' Each branch below sets Enabled on all five status buttons, so nothing from the
        ' designer's defaults leaks through.
        Select Case sOrderStatus
            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Processing.ToString
                Me.btnProcessing.Enabled = False
                Me.btnReadyToShip.Enabled = True
                Me.btnCancelOrder.Enabled = True

                Me.btnToSelfPickup.Enabled = False

                If DefaultSetting.sIsEnableSolvaDexDeliveryApp = "Y" Then
                    Me.btnCompleted.Enabled = False
                Else
                    Me.btnCompleted.Enabled = True

                End If
            ' When the delivery app is enabled, a ready-to-ship order can no longer be cancelled
            ' or completed from here.
            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString
                Me.btnProcessing.Enabled = False
                Me.btnReadyToShip.Enabled = False
                Me.btnToSelfPickup.Enabled = False

                If DefaultSetting.sIsEnableSolvaDexDeliveryApp = "Y" Then
                    Me.btnCancelOrder.Enabled = False
                    Me.btnCompleted.Enabled = False
                Else
                    Me.btnCancelOrder.Enabled = True
                    Me.btnCompleted.Enabled = True
                End If

            ' Shipping, Delivered and Cancelled disable every status button, leaving only Back.
            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString
                Me.btnProcessing.Enabled = False
                Me.btnReadyToShip.Enabled = False

                Me.btnCancelOrder.Enabled = False

                Me.btnToSelfPickup.Enabled = False
                Me.btnCompleted.Enabled = False
            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Delivered.ToString
                Me.btnProcessing.Enabled = False
                Me.btnReadyToShip.Enabled = False
                Me.btnCancelOrder.Enabled = False

                Me.btnToSelfPickup.Enabled = False
                Me.btnCompleted.Enabled = False
            ' If the setting is not "Y", To Self Pickup is enabled but hidden by the visibility
            ' step above, so Cancel is the only usable choice.
            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.UnDelivered.ToString
                Me.btnProcessing.Enabled = False
                Me.btnReadyToShip.Enabled = False
                Me.btnCancelOrder.Enabled = True

                Me.btnToSelfPickup.Enabled = True
                Me.btnCompleted.Enabled = False
            Case SmartGivadoOnlineOrderList.TileBarItemOption_Delivery.Cancelled.ToString
                Me.btnProcessing.Enabled = False
                Me.btnReadyToShip.Enabled = False
                Me.btnCancelOrder.Enabled = False

                Me.btnToSelfPickup.Enabled = False
                Me.btnCompleted.Enabled = False
            ' Also catches an unset or empty OrderStatus. For example, with the setting "Y",
            ' Completed is enabled but hidden, so only Processing, Ready to Ship and Cancel can be
            ' clicked.
            Case Else
                Me.btnProcessing.Enabled = True
                Me.btnReadyToShip.Enabled = True
                Me.btnCancelOrder.Enabled = True

                Me.btnToSelfPickup.Enabled = False
                Me.btnCompleted.Enabled = True

        End Select
    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Escape closes the form just like Back, without raising ButtonClick.
    ''' </summary>
    Private Sub frmOnlineOrderPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub

End Class
