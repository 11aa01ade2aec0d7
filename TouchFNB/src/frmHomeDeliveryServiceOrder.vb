' Shows the home delivery order list in SmartDeliveryOrderList and drives the toolbar from
' whichever grid row is focused. The nested controller hooks tile bar item clicks and the grid's
' SelectionChanged event to one handler. That handler reads the focused row's DeliveryStatus,
' picks an action command, lets it restyle TS_btnDeliveryAction and stores it through
' SetDeliveryActionCommand. A click on that button then runs the stored command with the focused
' row's GUID. The print, detail and cancel buttons also key off the focused row, and data-changing
' dialogs reload the list when they close.
Imports System.Data.SqlClient
Imports DevExpress.Data
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit.Model
Imports TouchFNB.HomeDeliveryService.OrderActionCommand

Public Class frmHomeDeliveryServiceOrder

#Region "Constant"
    ''' <summary>
    ''' Column names read from the focused DataRow of gvMaster.
    ''' </summary>
    Private Const DELIVERYORDER_M_PK As String = "AcHomeDeliveryServiceOrderMGUID"
    Private Const DELIVERYORDER_M_ORDERID As String = "AcHomeDeliveryServiceOrderMID"
    Private Const DELIVERYORDER_M_DELIVERYSTATUS As String = "DeliveryStatus"
#End Region

#Region "WindowFormLoad"
    ''' <summary>
    ''' The order matters: a default NewDeliveryOrderCommand is stored before the grid event is
    ''' hooked. The handler is then called once by hand so the action button and cancel button match
    ''' the row focused at startup, because SelectionChanged has not fired yet.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim HDS_SelectedDeliveryOrderChanged_controller = New HDS_SelectedDeliveryOrderChanged_Controller(Me)
        HDS_SelectedDeliveryOrderChanged_controller.Init_ToolBarItem_Click_AddHandler()

        Dim actionCommand = New HomeDeliveryService.OrderActionCommand.NewDeliveryOrderCommand(Me)
        actionCommand.ChangedButtonInterface(Me.TS_btnDeliveryAction)
        Me.SetDeliveryActionCommand(actionCommand)

        HDS_SelectedDeliveryOrderChanged_controller.Init_MasterGV_SelectedRowChange_Event()
        HDS_SelectedDeliveryOrderChanged_controller.GvMasterSelectionChanged()

        ' Add any initialization after the InitializeComponent() call.
        If Not DefaultSetting.sSysTheme = "Default" Then LoadCustomTheme()
    End Sub
    ''' <summary>
    ''' Only applied when DefaultSetting.sSysTheme is something other than "Default"; otherwise the
    ''' designer colours stay.
    ''' </summary>
    Sub LoadCustomTheme()
        pnlTop.BackColor = GetThemeColor(Coloring.TopMainPanel)
        plBottom.BackColor = GetThemeColor(Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' Setup is done in the constructor, so nothing runs here.
    ''' </summary>
    Private Sub frmHomeDeliveryServiceOrder_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


    Private Sub Form_Close() Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the new-order form closes, so the reload afterwards picks up any
    ''' order it created.
    ''' </summary>
    Private Sub btnCreateDeliveryOrder_Click(sender As Object, e As EventArgs)
        Dim objfrmHDSNewDeliveryOrder = New frmHDSNewDeliveryOrder
        Call objfrmHDSNewDeliveryOrder.ShowDialog()

        LoadDataSmartDeliveryOrderList()
    End Sub

    ''' <summary>
    ''' Esc closes the form and Ctrl+R reloads the list. Modifiers must equal Control exactly, so
    ''' Ctrl+Shift+R does nothing.
    ''' </summary>
    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape : Me.Close()
            Case Keys.R
                If e.Modifiers = Keys.Control Then
                    LoadDataSmartDeliveryOrderList()
                End If
        End Select
    End Sub
#End Region

#Region "PrintDeliverySlip"
    ''' <summary>
    ''' The wait dialog is closed after the Try block, so it also closes when loading fails and the
    ''' error is reported through CatchError.
    ''' </summary>
    Private Sub btn_RefreshAll_Click(sender As Object, e As EventArgs) Handles btn_RefreshAll.Click

        ShowWaitDialog("Getting latest info...", False, "")
        Try

            LoadDataSmartDeliveryOrderList()

        Catch ex As Exception
            CatchError(97300, ex.Message, ex.ToString())
        End Try
        CloseWaitDialog(Me)
    End Sub


    ''' <summary>
    ''' GetFocusRow_GUID returns Guid.Empty when no row is focused, and comparing to Nothing tests
    ''' for that default, so nothing prints without a selection.
    ''' </summary>
    Private Sub btn_PrintDOSlip_Click(sender As Object, e As EventArgs) Handles btn_PrintDOSlip.Click
        Dim selectedD_GUID = GetFocusRow_GUID()
        If selectedD_GUID = Nothing Then
            Return
        End If
        Dim printDOSlip = New HDSDeliveryOrderPrintSlip_Controller
        printDOSlip.PrintSlip(selectedD_GUID)
    End Sub

    Private Sub btn_PreviewDOSlip_Click(sender As Object, e As EventArgs) Handles btn_PreviewDOSlip.Click

        Dim selectedD_GUID = GetFocusRow_GUID()
        If selectedD_GUID = Nothing Then
            Return
        End If
        Dim printDOSlip = New HDSDeliveryOrderPrintSlip_Controller
        printDOSlip.PreviewPrintSlip(selectedD_GUID)
    End Sub

    Private Sub btn_DesignDOSlip_Click(sender As Object, e As EventArgs) Handles btn_DesignDOSlip.Click
        Dim selectedD_GUID = GetFocusRow_GUID()
        If selectedD_GUID = Nothing Then
            Return
        End If
        Dim printDOSlip = New HDSDeliveryOrderPrintSlip_Controller
        printDOSlip.DesignPrintSlip(selectedD_GUID)
    End Sub
#End Region

#Region "HDS_SelectedDeliveryOrderChanged"
    ''' <summary>
    ''' Keeps a reference to the owning form so its handler can read the grid and update the form's
    ''' toolbar buttons and stored command.
    ''' </summary>
    Private Class HDS_SelectedDeliveryOrderChanged_Controller
        Private _frm As frmHomeDeliveryServiceOrder
        Public Sub New(frm As frmHomeDeliveryServiceOrder)
            _frm = frm
        End Sub


        ''' <summary>
        ''' Every tile bar item re-runs the status check on click. VB relaxed delegates let the
        ''' parameterless handler stand in for the event signature.
        ''' </summary>
        Public Sub Init_ToolBarItem_Click_AddHandler()
            For Each tbItem As TileBarItem In _frm.SmartDeliveryOrderList.TileBarGroupDelivery.Items
                AddHandler tbItem.ItemClick, AddressOf GvMasterSelectionChanged
            Next
        End Sub

        Public Sub Init_MasterGV_SelectedRowChange_Event()
            AddHandler _frm.SmartDeliveryOrderList.gvMaster.SelectionChanged, AddressOf GvMasterSelectionChanged
        End Sub
        ''' <summary>
        ''' Maps the status string to a command by comparing it with enum member names. QUOTED keeps
        ''' the default NewDeliveryOrderCommand. COMPLETED and every unlisted value fall to the last
        ''' branches, which also disable cancelling. For example, with no focused row the status is
        ''' "" and goes to Case Else; a CANCELED row also goes to Case Else. QUOTED_PAID is the only
        ''' command built without the form.
        ''' </summary>
        Public Sub GvMasterSelectionChanged()
            Dim status = _frm.GetFocusRow_Status()
            _frm.TSBtn_CancelOrder.Enabled = True

            Dim actionCommand As HomeDeliveryService.OrderActionCommand.IDeliveryActionCommand = New HomeDeliveryService.OrderActionCommand.NewDeliveryOrderCommand(_frm)
            Select Case status
                Case HDSDeliveryStatusEnum.QUOTED.ToString()
                    'nothing
                Case HDSDeliveryStatusEnum.QUOTED_PAID.ToString()
                    actionCommand = New HomeDeliveryService.OrderActionCommand.QuotedPaidOrderCommand
                Case HDSDeliveryStatusEnum.ASSIGNING_DRIVER.ToString()
                    actionCommand = New HomeDeliveryService.OrderActionCommand.AssignDriverOrderCommand(_frm)
                Case HDSDeliveryStatusEnum.ON_GOING.ToString()
                    actionCommand = New HomeDeliveryService.OrderActionCommand.OnGoingOrderCommand(_frm)
                Case HDSDeliveryStatusEnum.PICKED_UP.ToString()
                    actionCommand = New HomeDeliveryService.OrderActionCommand.PickUpOrderCommand(_frm)

                Case HDSDeliveryStatusEnum.COMPLETED.ToString()
                    actionCommand = New HomeDeliveryService.OrderActionCommand.NewDeliveryOrderCommand(_frm)
                    _frm.TSBtn_CancelOrder.Enabled = False
                Case Else
                    actionCommand = New HomeDeliveryService.OrderActionCommand.NewDeliveryOrderCommand(_frm)
                    _frm.TSBtn_CancelOrder.Enabled = False
            End Select

            If actionCommand IsNot Nothing Then
                actionCommand.ChangedButtonInterface(_frm.TS_btnDeliveryAction)
                _frm.SetDeliveryActionCommand(actionCommand)
            End If


        End Sub

    End Class

#End Region

#Region "LoadDataSmartDeliveryOrderList"
    ''' <summary>
    ''' Single reload entry point, used by refresh, Ctrl+R, cancel and the dialogs.
    ''' </summary>
    Public Sub LoadDataSmartDeliveryOrderList()

        SmartDeliveryOrderList.LoadData()

    End Sub

#End Region

#Region "CheckOrderDetail"
    ''' <summary>
    ''' Return Nothing in a Guid function yields Guid.Empty, which callers test for. DirectCast
    ''' requires the column to hold a boxed Guid.
    ''' </summary>
    Private Function GetFocusRow_GUID() As Guid
        Dim row = SmartDeliveryOrderList.gvMaster.GetFocusedDataRow()
        If row Is Nothing Then
            Return Nothing
        End If
        Return DirectCast(row(DELIVERYORDER_M_PK), Guid)

    End Function
    ''' <summary>
    ''' Returns an empty string when no row is focused, which the status switch treats as an unknown
    ''' status.
    ''' </summary>
    Private Function GetFocusRow_Status() As String
        Dim row = SmartDeliveryOrderList.gvMaster.GetFocusedDataRow()
        If row Is Nothing Then
            Return String.Empty
        End If

        Return CStr(row(DELIVERYORDER_M_DELIVERYSTATUS))
    End Function
    Private Sub btnCheckOrderDetail_Click(sender As Object, e As EventArgs) Handles btnCheckOrderDetail.Click
        OpenFrmDeliveryOrderDetail()
    End Sub
    ''' <summary>
    ''' Reads the key directly rather than through GetFocusRow_GUID. After the modal detail form
    ''' closes, the list reloads to show any edits.
    ''' </summary>
    Private Sub OpenFrmDeliveryOrderDetail()
        Dim row = SmartDeliveryOrderList.gvMaster.GetFocusedDataRow()
        If row Is Nothing Then
            Return
        End If
        Dim MasterGuid As Guid = DirectCast(row(DELIVERYORDER_M_PK), Guid)

        Dim frm = New frmHDSDeliveryOrderDetail(MasterGuid)
        frm.ShowDialog()

        LoadDataSmartDeliveryOrderList()
    End Sub

#End Region

#Region "TSBTN_UserLock"
    ''' <summary>
    ''' Delegates to the main form's lock handler, passing Nothing for both sender and event
    ''' arguments.
    ''' </summary>
    Private Sub btnUserLock_Click(sender As Object, e As EventArgs) Handles btnUserLock.Click
        frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub
#End Region

#Region "TSBTN_CancelOrder"
    ''' <summary>
    ''' Cancelling needs a focused row. An already-canceled order is reported and stopped before the
    ''' confirmation. Both messages show the GUID, not the order ID column.
    ''' </summary>
    Private Sub TSBtn_CancelOrder_Click(sender As Object, e As EventArgs) Handles TSBtn_CancelOrder.Click

        Dim selectedD_GUID = GetFocusRow_GUID()
        If selectedD_GUID = Nothing Then
            Return
        End If

        Dim status = GetFocusRow_Status()

        If status = HDSDeliveryStatusEnum.CANCELED.ToString() Then


            Dim msgE As String = String.Format("Order({0}) had already canceled.",
                selectedD_GUID.ToString())

            ShowWaitDialog(msgE, True, "")
            Return
        End If

        Dim msg As String = "Do you really want to cancel this order({0})?"
        Dim msgS As String = String.Format(msg, selectedD_GUID.ToString())

        Dim returnValue = ShowConfirmDialog(msgS)
        If returnValue = DialogResult.Yes Then
            DoCancelSelectedOrder(selectedD_GUID)
        End If

    End Sub
    ''' <summary>
    ''' cancelSuccess stays False if DoCancel throws or returns False. In that case no success
    ''' message is shown and the list is not reloaded.
    ''' </summary>
    Private Sub DoCancelSelectedOrder(guid As Guid)


        Dim cancelSuccess = False
        Try
            Dim objHDSCancel_Controller = New HDSCancel_Controller()
            cancelSuccess = objHDSCancel_Controller.DoCancel(guid)
        Catch ex As Exception
            CatchError(97300, ex.Message, ex.ToString())
        End Try


        If cancelSuccess Then
            Dim msgS As String = "Order Successfully Cancel."
            ShowWaitDialog(msgS, True, "")

            LoadDataSmartDeliveryOrderList()
        End If
    End Sub

#End Region

#Region "NewOrderAction"
    ''' <summary>
    ''' Holds the command chosen by GvMasterSelectionChanged. The constructor seeds it, so it is set
    ''' from the moment the form is built.
    ''' </summary>
    Private _DeliveryActionCommand As HomeDeliveryService.OrderActionCommand.IDeliveryActionCommand
    Public Sub SetDeliveryActionCommand(actionCommand As HomeDeliveryService.OrderActionCommand.IDeliveryActionCommand)
        Me._DeliveryActionCommand = actionCommand
    End Sub
    ''' <summary>
    ''' No empty-GUID guard here, so with no focused row Guid.Empty reaches the command. Failures
    ''' show a generic message, with the full exception text passed as detail.
    ''' </summary>
    Private Sub TS_btnDeliveryAction_Click(sender As Object, e As EventArgs) _
        Handles TS_btnDeliveryAction.Click

        If Me._DeliveryActionCommand IsNot Nothing Then
            Dim selectedD_GUID = GetFocusRow_GUID()

            Try
                Me._DeliveryActionCommand.DoDeliveryAction(selectedD_GUID)
            Catch ex As Exception
                CatchError(97300, "Delivery Action Failed. See detail for more info.", ex.ToString())
            End Try

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Also handles btnClose.Click but has an empty body; the form is actually closed by the
    ''' parameterless Form_Close above.
    ''' </summary>
    Private Sub Form_Close(sender As Object, e As EventArgs) Handles btnClose.Click

    End Sub

End Class
