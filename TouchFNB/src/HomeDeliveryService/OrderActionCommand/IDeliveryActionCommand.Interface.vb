' Contract for a delivery order action that updates a toolbar button and acts on an order
' identified by its Guid.
Namespace HomeDeliveryService.OrderActionCommand
Public Interface IDeliveryActionCommand

    Sub ChangedButtonInterface(button As ToolStripButton)

    Sub DoDeliveryAction(orderGuid As Guid)

End Interface
End Namespace
