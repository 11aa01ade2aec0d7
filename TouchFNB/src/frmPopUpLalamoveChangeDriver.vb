' Shows a popup for choosing a reason and asking the Lalamove V3 service to replace the driver on
' an order. The parameterless constructor builds a reason-to-label dictionary and loads its labels
' into the combo box. The other constructor stores the order reference and driver ID for the
' request. On Change Driver, the chosen label is mapped back to its enum and the user confirms.
' Settings are then loaded into a LalamoveSetting and passed to LalamoveServiceV3, and a True
' result closes the form.
Imports TouchFNB.SmartLalamoveAPI.V3


Public Class frmPopUpLalamoveChangeDriver
    Private _orderRef As String
    Private _driverID As String
    Private _driverLocationUrlString As String
    Private _controller As LalamoveV3DriverController = New LalamoveV3DriverController
    ''' <summary>
    ''' Maps each reason to the label shown in the combo box; the click handler reverses this by
    ''' label, so labels must stay distinct.
    ''' </summary>
    Private _DriverReasonDic As Dictionary(Of LalamoveEnum.ChangeDriverReasonEnum, String)

    Public Sub New()
        InitializeComponent()
        InitializeDriverReasonDictionary()
        InitializeDriverReason()
    End Sub
    Private Sub InitializeDriverReasonDictionary()
        _DriverReasonDic = New Dictionary(Of LalamoveEnum.ChangeDriverReasonEnum, String)
        _DriverReasonDic.Add(LalamoveEnum.ChangeDriverReasonEnum.DRIVER_LATE, "Driver late")
        _DriverReasonDic.Add(LalamoveEnum.ChangeDriverReasonEnum.DRIVER_ASKED_CHANGE, "Driver asked change")
        _DriverReasonDic.Add(LalamoveEnum.ChangeDriverReasonEnum.DRIVER_UNRESPONSIVE, "Driver unresponsive")
        _DriverReasonDic.Add(LalamoveEnum.ChangeDriverReasonEnum.DRIVER_RUDE, "Driver rude")
    End Sub
    Private Sub InitializeDriverReason()
        With Me.cbe_ChangeDriverReason
            Dim Items As DevExpress.XtraEditors.Controls.ComboBoxItemCollection
            Items = .Properties.Items

            For Each Reason As KeyValuePair(Of LalamoveEnum.ChangeDriverReasonEnum, String) In _DriverReasonDic
                Dim str As String = Reason.Value
                Items.Add(str)

            Next
        End With
    End Sub

    Public Sub New(ByVal orderRef As String, ByVal driverID As String)
        ' Runs first so the controls and reason list exist before the driver ID is shown.
        Me.New()
        _orderRef = orderRef
        _driverID = driverID
        Me.txt_DriverID.Text = driverID

    End Sub

    Private Sub form_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub btnChangeDriver_Click(sender As Object, e As EventArgs) Handles btnChangeDriver.Click

        Dim reasonStr As String = CType(cbe_ChangeDriverReason.EditValue, String)
        ' With no matching label, such as nothing selected, FirstOrDefault returns the default
        ' pair, whose Key is the enum's zero value; the next check compares against NONE.
        Dim changeReasonEnum As LalamoveEnum.ChangeDriverReasonEnum = _DriverReasonDic.FirstOrDefault(Function(reason) reason.Value.Equals(reasonStr)).Key

        If changeReasonEnum = LalamoveEnum.ChangeDriverReasonEnum.NONE Then
            FuncLib.ShowWaitDialog("Please select a reason for changing driver.", True, "")
            Exit Sub
        End If


        ChangeDriverLalamoveAPI(changeReasonEnum)
    End Sub

    Private Sub ChangeDriverLalamoveAPI(reason As LalamoveEnum.ChangeDriverReasonEnum)

        ' Confirmation precedes any settings or service work, and any answer but Yes aborts.
        Dim resultConfirm As DialogResult = FuncLib.ShowConfirmDialog($"Are you sure you want to change driver? ({_driverID})")
        If resultConfirm <> DialogResult.Yes Then
            Exit Sub
        End If


        Try

            Dim setting As New LalamoveSetting
            setting.GetSettingFromDatabase()

            Dim service As New LalamoveServiceV3(setting.baseUrl, setting.apiVersion, setting.apiKey, setting.secret, setting.UN_Locode)

            Dim result As Boolean = service.ChangeDriver(_orderRef, _driverID, reason)

            ' A False result leaves the form open with no message.
            If result = True Then
                FuncLib.ShowWaitDialog("Driver Changed successfully.", True, "")
                Me.Close()
            End If

        Catch ex As AggregateException

            ' Listed before the general Exception catch so that aggregated failures reach the
            ' change-driver handler.
            LalamoveV3WebExceptionHandling.HandleAggregateException_ChangeDriver(ex, "Failed to change driver.")
        Catch ex As Exception

            FuncLib.CatchError("97200", "Failed to change driver", ex.ToString)
        End Try

    End Sub

End Class
