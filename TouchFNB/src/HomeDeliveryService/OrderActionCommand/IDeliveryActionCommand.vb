' Commands for a delivery order's current stage, each implementing IDeliveryActionCommand:
' ChangedButtonInterface captions the toolbar button, and DoDeliveryAction asks a yes/no
' confirmation and then moves the order on. Most commands keep the order list form given to their
' constructor and reload its list after acting. AssignDriverOrderCommand chains a driver popup, a
' status update, a list reload and a slip print. QuotedPaidOrderCommand keeps no form, so it never
' reloads the list and instead throws DataException when the status update fails.
Namespace HomeDeliveryService.OrderActionCommand
Public Class NewDeliveryOrderCommand
    Implements IDeliveryActionCommand

    ''' <summary>
    ''' Held only so the order list can be reloaded after the action; each form-holding command
    ''' keeps the same kind of field.
    ''' </summary>
    Private _frm As frmHomeDeliveryServiceOrder
    Public Sub New(ByVal frm As frmHomeDeliveryServiceOrder)
        _frm = frm
    End Sub

    Public Sub ChangedButtonInterface(button As ToolStripButton) Implements IDeliveryActionCommand.ChangedButtonInterface
        button.Text = "New Delivery"
    End Sub

    Public Sub DoDeliveryAction(orderGuid As Guid) Implements IDeliveryActionCommand.DoDeliveryAction
        Dim frm As New frmHDSNewDeliveryOrder
        frm.ShowDialog()
        ' Runs once the dialog closes however it was closed, because the dialog result is not
        ' checked.
        _frm.LoadDataSmartDeliveryOrderList()
    End Sub

End Class

Public Class PickUpOrderCommand
    Implements IDeliveryActionCommand

    Private _frm As frmHomeDeliveryServiceOrder
    Public Sub New(ByVal frm As frmHomeDeliveryServiceOrder)
        _frm = frm
    End Sub

    Public Sub ChangedButtonInterface(button As ToolStripButton) Implements IDeliveryActionCommand.ChangedButtonInterface
        button.Text = "Mark Complete"
    End Sub

    Public Sub DoDeliveryAction(orderGuid As Guid) Implements IDeliveryActionCommand.DoDeliveryAction
        Dim comfirmation As DialogResult = FuncLib.ShowConfirmDialog("Mark this order as complete?")
        ' Any answer other than Yes, including closing the dialog, leaves the order untouched and
        ' the list not reloaded.
        If Not comfirmation.Equals(DialogResult.Yes) Then Exit Sub

        Dim ds As New HomeDeliveryServiceDataSet
        ds.UpdateMasterDeliveryStatus(orderGuid, HDSDeliveryStatusEnum.COMPLETED)

        _frm.LoadDataSmartDeliveryOrderList()
    End Sub
End Class

Public Class AssignDriverOrderCommand
    Implements IDeliveryActionCommand

    Private _frm As frmHomeDeliveryServiceOrder
    Public Sub New(ByVal frm As frmHomeDeliveryServiceOrder)
        _frm = frm
    End Sub

    Public Sub ChangedButtonInterface(button As ToolStripButton) Implements IDeliveryActionCommand.ChangedButtonInterface
        button.Text = "Assign Driver"
    End Sub

    Public Sub DoDeliveryAction(orderGuid As Guid) Implements IDeliveryActionCommand.DoDeliveryAction
        Dim comfirmation As DialogResult = FuncLib.ShowConfirmDialog("Have you assigned a driver?")
        If Not comfirmation = DialogResult.Yes Then Exit Sub

        ' Nothing further happens unless the popup reports IsSaved, so cancelling the driver
        ' details keeps the current status.
        Dim frm As New frmPopupHDSDriverDetails(orderGuid, True)
        frm.ShowDialog()
        If frm.IsSaved Then
            ' Steps run in order: status update, list reload, then slip print; if the update
            ' throws, the catch logs code 97300 and no slip is printed.
            Try
                FuncLib.ShowWaitDialog("Updating order status...", False, "")
                Dim ds As New HomeDeliveryServiceDataSet
                ds.UpdateMasterDeliveryStatus(orderGuid, HDSDeliveryStatusEnum.ON_GOING)

                _frm.LoadDataSmartDeliveryOrderList()

                ' Reusing the wait dialog only changes its message for the printing step.
                FuncLib.ShowWaitDialog("Printing delivery order slip...", False, "")
                Dim slipControl As New HDSDeliveryOrderPrintSlip_Controller
                slipControl.PrintSlip(orderGuid)
            Catch ex As Exception
                FuncLib.CatchError(97300, "Failed to update order to ON GOING", ex.ToString)
            Finally
                ' Closes the wait dialog on both the success and the error path.
                FuncLib.CloseWaitDialog(_frm)
            End Try
        End If

    End Sub
End Class

Public Class OnGoingOrderCommand
    Implements IDeliveryActionCommand

    Private _frm As frmHomeDeliveryServiceOrder
    Public Sub New(ByVal frm As frmHomeDeliveryServiceOrder)
        _frm = frm
    End Sub

    Public Sub ChangedButtonInterface(button As ToolStripButton) Implements IDeliveryActionCommand.ChangedButtonInterface
        button.Text = "Driver Arrived"
    End Sub

    Public Sub DoDeliveryAction(orderGuid As Guid) Implements IDeliveryActionCommand.DoDeliveryAction
        Dim comfirmation As DialogResult = FuncLib.ShowConfirmDialog("Has the driver picked up package?")
        If Not comfirmation.Equals(DialogResult.Yes) Then Exit Sub

        ' Unlike the other commands, this one writes through NewHomeDeliveryServiceDataSet with
        ' NewHDSDeliveryStatusEnum.COMPLETED.
        Dim ds As New NewHomeDeliveryServiceDataSet
        ds.UpdateHDSOrderM_DeliveryStatus(orderGuid, NewHDSDeliveryStatusEnum.COMPLETED)

        _frm.LoadDataSmartDeliveryOrderList()
    End Sub
End Class

Public Class QuotedPaidOrderCommand
    Implements IDeliveryActionCommand

    Public Sub ChangedButtonInterface(button As ToolStripButton) Implements IDeliveryActionCommand.ChangedButtonInterface
        button.Text = "Ready to Assign Driver"
    End Sub

    Public Sub DoDeliveryAction(orderGuid As Guid) Implements IDeliveryActionCommand.DoDeliveryAction
        Dim comfirmation As DialogResult = FuncLib.ShowConfirmDialog("Order ready to assign driver?")
        If Not comfirmation.Equals(DialogResult.Yes) Then Exit Sub

        Dim ds As New HomeDeliveryServiceDataSet
        Dim success As Boolean = ds.UpdateMasterDeliveryStatus(orderGuid, HDSDeliveryStatusEnum.ASSIGNING_DRIVER)

        ' The exception goes to whoever invoked the command; when the update succeeds nothing else
        ' happens here, since no list is reloaded.
        If success = False Then Throw New DataException("QuotedPaidOrderCommand threw an error. Failed to update order from 'Quoted Paid' into 'Assigning Driver'")
    End Sub

End Class

End Namespace
