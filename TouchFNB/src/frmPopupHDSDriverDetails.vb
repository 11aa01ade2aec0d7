''' <summary>
''' Shows the first-party driver stored for one order and, in edit mode, saves new driver details
''' for it. The constructor stores the order key and applies edit or view mode before Load, and the
''' Load handler then fills the text boxes from the first matching driver row. Saving builds a
''' DriverDetailParam from the boxes and hands it to the nested controller, which updates the order
''' and inserts a driver record. IsSaved becomes True only when that save returns without error.
''' </summary>
Public Class frmPopupHDSDriverDetails

    Private _orderGuid As Guid

    Public Sub New(orderGuid As Guid, IsEdit As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _orderGuid = orderGuid
        ' This must run after InitializeComponent, because SetFormEditable uses designer controls;
        ' it also runs before Load fills the boxes.
        Me.IsFormEdit = IsEdit
        SetFormEditable(Me.IsFormEdit)

    End Sub

    Public Property IsFormEdit As Boolean

    Public Property IsSuccessfullyPlaceOrder As Boolean = False

    Public Property IsSaved As Boolean = False

    Public Sub formLoad() Handles MyBase.Load

        GetDriverDetailAndFillForm()


    End Sub


    Private Sub GetDriverDetailAndFillForm()

        Dim driverTableAdapter As New TouchFNB.HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDriverTableAdapter
        Dim driverDataTable As HomeDeliveryServiceDataSet.AcFirstPartyDriverDataTable = driverTableAdapter.GetDataByOrderMGuid(_orderGuid)
        ' With no matching row, the boxes keep their designer values; with several rows, only the
        ' first is used.
        If driverDataTable.Rows.Count < 1 Then
            Exit Sub
        End If
        Dim driverRow As HomeDeliveryServiceDataSet.AcFirstPartyDriverRow = driverDataTable.Rows(0)
        txtDriverID.Text = driverRow.DriverID
        txtDriverName.Text = driverRow.DriverName
        txtDriverPhoneNo.Text = driverRow.DriverPhone
        txtVehicleNo.Text = driverRow.VehiclePlateNo
    End Sub

    ''' <summary>
    ''' Escape closes the form just like Cancel, and IsSaved stays False.
    ''' </summary>
    Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
                Exit Select
            Case Else
                Exit Select
        End Select
    End Sub

    Private Sub SetFormEditable(isFormEdit As Boolean)
        btnSaveDriver.Visible = isFormEdit
        btnSaveDriver.Enabled = isFormEdit

        If isFormEdit = False Then
            Dim lci As DevExpress.XtraLayout.LayoutControlItem

            ' Only items directly in LCG_DriverDetail are visited, and items with no control are
            ' skipped.
            For Each lci In LCG_DriverDetail.Items
                If lci.Control Is Nothing Then
                    Continue For
                End If
                ' This exact type comparison means subclasses of TextEdit are not made read-only.
                If lci.Control.GetType Is GetType(DevExpress.XtraEditors.TextEdit) Then
                    Dim txt As DevExpress.XtraEditors.TextEdit = lci.Control
                    txt.ReadOnly = True
                End If
            Next

            btnCancel.Text = "Close"
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        IsSaved = False
        Me.Close()
    End Sub

    Private Sub btnSaveDriver_Click(sender As Object, e As EventArgs) Handles btnSaveDriver.Click
        Try
            Dim driverDetailParam As New DriverDetailParam
            ' DriverID comes from the order GUID text, not from txtDriverID, so edits in that box
            ' are not saved.
            driverDetailParam.DriverID = _orderGuid.ToString
            driverDetailParam.DriverName = txtDriverName.Text.Trim
            driverDetailParam.DriverPhoneNo = txtDriverPhoneNo.Text.Trim
            driverDetailParam.DriverVehicleNo = txtVehicleNo.Text.Trim

            Dim saveDriverController As New SaveDriverController
            ' The order update runs before the insert, each on its own dataset instance; if the
            ' insert throws, the update has already run, the form stays open and IsSaved stays
            ' False.
            saveDriverController.SaveRecord(_orderGuid, driverDetailParam)

            IsSaved = True

            Me.Close()

        Catch ex As Exception
            Dim message As String = "btnSaveDriver_Click failed to save driver record into database. Technical error below." & vbNewLine & vbNewLine
            message += ex.ToString
            ' The full exception text goes to CatchError along with a short user message.
            CatchError(97300, "Failed to save driver detail.", message)
        End Try

    End Sub

    ''' <summary>
    ''' SaveRecord makes both writes for one save, order update first.
    ''' </summary>
    Private Class SaveDriverController
        Public Sub SaveRecord(orderGuid As Guid, driverParam As DriverDetailParam)
            UpdateOrderMDriver(orderGuid, driverParam.DriverID)
            InsertDriverRecord(orderGuid, driverParam)
        End Sub

        Private Sub UpdateOrderMDriver(orderGuid As Guid, driverID As String)
            Dim hds As New HomeDeliveryServiceDataSet
            hds.UpdateOrderMDriverID(orderGuid, driverID)
        End Sub

        Private Sub InsertDriverRecord(orderGuid As Guid, driverParam As DriverDetailParam)
            Dim hds As New HomeDeliveryServiceDataSet
            hds.InsertNewDriverRecord(orderGuid, driverParam)
        End Sub
    End Class

    Public Class DriverDetailParam
        Public Property DriverName As String
        Public Property DriverID As String
        Public Property DriverPhoneNo As String
        Public Property DriverVehicleNo As String
    End Class


End Class
