' Shows one home delivery order, identified by the GUID passed to the constructor, and lets the
' user refresh or cancel it. On Load, the dataset is filled for that GUID and the stored status is
' shown as a description. On Shown, the buttons are enabled or hidden from that status. Refresh
' and a successful cancel both reload the data and then re-evaluate the buttons, in that order,
' because the button logic reads the freshly filled table.
Option Strict On

Imports DevExpress.XtraEditors

Public Class frmHDSDeliveryOrderDetail

    ''' <summary>
    ''' Set once in the constructor; both fill queries and the cancel request use it.
    ''' </summary>
    Dim _currentDeliveryOrderGuid As Guid


    Sub New(HDSGuid As Guid)

        InitializeComponent()
        _currentDeliveryOrderGuid = HDSGuid
        ' Theme colours are applied only when the system theme is not "Default", so the designer
        ' colours stay otherwise.
        If sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        TableLayout_MainRoot.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        plBottom.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

#Region "Control Form"
    Private Sub Form_Close() Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub frmLalamoveDeliveryOrderDetail_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadData()
    End Sub

    ''' <summary>
    ''' Runs after Load has filled the dataset; with an empty order table the buttons keep their
    ''' designer state.
    ''' </summary>
    Private Sub frmLalamoveDeliveryOrderDetail_Shown() Handles Me.Shown
        Initialized_IsEnableButtons()
    End Sub

    Private Sub LoadData()

        Try

            ' If the first fill throws, the second fill and the status description are skipped,
            ' and the error is reported through CatchError.
            Me.AcvwHomeDeliveryServiceDocNoTableAdapter.FillByGUID(Me.NewHomeDeliveryServiceDS.AcvwHomeDeliveryServiceDocNo, _currentDeliveryOrderGuid)
            Me.AcHomeDeliveryServiceOrderMTableAdapter.FillByGUID(Me.NewHomeDeliveryServiceDS.AcHomeDeliveryServiceOrderM, _currentDeliveryOrderGuid)
            ConvertOrderDeliveryStatusToDescription()

        Catch ex As Exception
            CatchError(97300, ex.Message, ex.ToString)
        End Try

    End Sub

    Private Sub Initialized_IsEnableButtons()
        Dim xtable As DataTable = NewHomeDeliveryServiceDS.AcHomeDeliveryServiceOrderM
        ' Only the first order row is considered.
        If xtable.Rows.Count > 0 Then
            Dim deliveryStatus As String = xtable.Rows(0)("DeliveryStatus").ToString.Trim

            Dim hdsDeliveryStatusE As HDSDeliveryStatusEnum = HDSDeliveryStatusEnum.NONE
            ' A blank status stays NONE and so reaches Case Else, which disables all three
            ' buttons.
            If Not String.IsNullOrWhiteSpace(deliveryStatus) Then
                ' The trimmed text must match an enum member name for the parse to succeed.
                hdsDeliveryStatusE = CType([Enum].Parse(HDSDeliveryStatusEnum.ALL.GetType, deliveryStatus), HDSDeliveryStatusEnum)
            End If

            ' For example, "ON_GOING" only enables cancel and leaves reorder and update as they
            ' were, "CANCELED" also hides reorder, and any other status additionally disables
            ' update.
            Select Case hdsDeliveryStatusE
                Case HDSDeliveryStatusEnum.PENDING_RIDER,
                     HDSDeliveryStatusEnum.ASSIGNING_RIDER,
                     HDSDeliveryStatusEnum.ON_GOING,
                     HDSDeliveryStatusEnum.PICKED_UP

                    Me.btn_CancelOrder.Enabled = True

                Case HDSDeliveryStatusEnum.CANCELED

                    Me.btn_CancelOrder.Enabled = False
                    Me.btn_ReorderDelivery.Visible = False
                    Me.btn_ReorderDelivery.Enabled = False
                Case Else

                    Me.btn_CancelOrder.Enabled = False
                    Me.btn_ReorderDelivery.Visible = False
                    Me.btn_ReorderDelivery.Enabled = False
                    Me.btnUpdateOrderDetail.Enabled = False

            End Select


        End If

    End Sub

    Private Sub ConvertOrderDeliveryStatusToDescription()
        Dim xtable As DataTable = NewHomeDeliveryServiceDS.AcHomeDeliveryServiceOrderM

        If xtable.Rows.Count > 0 Then
            ' Unlike the button logic, the value is not trimmed here; a blank status leaves the
            ' textbox showing its previous text.
            Dim deliveryStatus As String = xtable.Rows(0)("DeliveryStatus").ToString

            If String.IsNullOrWhiteSpace(deliveryStatus) Then
                Return
            End If

            Dim description As String
            description = TouchSeriesLalamoveOrderStatusHelper.GetStatusShortDesciption(deliveryStatus)
            txt_OrderStatus.Text = description
        End If
    End Sub


    Private Sub btnUpdateOrderDetail_Click(sender As Object, e As EventArgs) Handles btnUpdateOrderDetail.Click

        ' The Finally block closes this dialog even when loading fails.
        ShowWaitDialog("Loading from Database...", False, "")

        Try
            LoadData()
            Initialized_IsEnableButtons()
        Catch ex As Exception
            CatchError(97300, ex.Message, ex.ToString)
        Finally
            CloseWaitDialog(Me)
        End Try

    End Sub
#End Region

    Private Sub TSbtn_CancelOrder_Click(sender As Object, e As EventArgs) Handles btn_CancelOrder.Click

        Dim sMainMsg As String = "Do you really want to cancel order({0})?"
        ' The confirmation quotes whatever txt_LalamoveID currently shows, not the GUID that is
        ' cancelled.
        Dim sMsg As String = String.Format(sMainMsg, txt_LalamoveID.Text)


        If ShowConfirmDialog(sMsg) = DialogResult.Yes Then
            DoCancelOrder(_currentDeliveryOrderGuid)
        End If
    End Sub

    Private Sub DoCancelOrder(orderGuid As Guid)
        ' Stays False when DoCancel throws, so a failed request never reloads the form.
        Dim isSuccess As Boolean = False

        Dim currentDeliveryOrderGuid As Guid = orderGuid

        Try
            Dim orderCancellationController As HDSCancel_Controller = New HDSCancel_Controller
            isSuccess = orderCancellationController.DoCancel(currentDeliveryOrderGuid)

        Catch ex As Exception
            CatchError(97300, ex.Message, ex.ToString)
        End Try

        If isSuccess Then
            ShowWaitDialog("Order Successfully Cancel.", True, "")

            ' Reloading makes the button logic see the new status, for example disabling cancel
            ' once the order reads CANCELED.
            LoadData()
            Initialized_IsEnableButtons()

        End If
    End Sub
End Class
