' Lists online orders in a master grid with their item lines in a detail grid, and keeps each
' grid's layout per user screen. Load applies the saved layouts, sets the default filter values,
' loads both tables, filters the master list and counts items. The two status properties only
' store values, so callers must call DoFilterOrderStatus to apply a change. The layout buttons
' save or delete AcFormSetting rows keyed by "control name.grid name".
Imports ATP.POSIMS.Common
Imports Atp.FileSystem
Imports Atp.Ftp
Imports Atp.Zip
Imports Newtonsoft.Json

Partial Public Class SmartOnlineOrderList
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Setting this changes only the stored value; the master list stays filtered as before until
    ''' DoFilterOrderStatus runs.
    ''' </summary>
    Public Property OrderStatus() As String
        Get
            Return strOrderStatus
        End Get
        Set(ByVal Value As String)
            strOrderStatus = Value
        End Set
    End Property

    ''' <summary>
    ''' DoFilterOrderStatus overwrites an ALL value here with "''", so reading this back after
    ''' filtering returns that text, not ALL.
    ''' </summary>
    Public Property PaymentStatus() As String
        Get
            Return strPaymentStatus
        End Get
        Set(ByVal Value As String)
            strPaymentStatus = Value
        End Set
    End Property

    Private Sub SmartOnlineOrderList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim FSSManager As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Using FSSManager
            FSSManager.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
            LoadGridSetting(gvMaster, FnbDataSet.AcFormSetting)

            FSSManager.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
            LoadGridSetting(gvDetail, FnbDataSet.AcFormSetting)
        End Using

        ' The defaults must be set before DoFilterOrderStatus, which builds the filter from both
        ' values.
        strOrderStatus = OrderStatusList.NEW.ToString
        strPaymentStatus = PaymentStatusList.ALL.ToString

        LoadData()
        DoFilterOrderStatus()
        DoCountItem()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private FTableMaster As String = "AcCSMOnlineOrder"
    ''' <summary>
    ''' These values are read from DefaultSetting once, when the control is created, so later
    ''' changes to DefaultSetting do not reach this instance.
    ''' </summary>
    Private strSolvaDexURL As String = DefaultSetting.sSolvaDexApiURL
    Private strHostName As String = DefaultSetting.sSolvaDexHostName
    Private strLicenseID As String = DefaultSetting.sSolvaDexLicenseID
    Private strIdentity As String = DefaultSetting.sSolvaDexIdentity
    Private strPassword As String = DefaultSetting.sSolvaDexPassword
    Private strUserID As String = DefaultSetting.sSolvaDexUserID

    Private Sub GoToSales()
        ' Casting bsMaster.Current fails when no master row is selected.
        Dim drMaster As DataRow = CType(bsMaster.Current, DataRowView).Row
        frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, drMaster.Item("DocumentNo").ToString)
        frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, drMaster.Item("DocumentNo").ToString)
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles btnSaveMasterLayout.Click
        If ShowConfirmDialog("Are You Sure Want to Save Current Master Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            Dim FSSManager As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
            Using FSSManager
                ' Refills the settings table for this grid's key, so SaveGridSetting works against
                ' the stored row for that key.
                FSSManager.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
            End Using
            SaveGridSetting(gvMaster, FnbDataSet.AcFormSetting, Me.Name & "." & gvMaster.Name)
        End If
    End Sub

    Private Sub btnSaveDetailItemsLayout_Click(sender As Object, e As EventArgs) Handles btnSaveDetailItemsLayout.Click
        If ShowConfirmDialog("Are You Sure to Save Current Items Detail Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            Dim FSSManager As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
            Using FSSManager
                FSSManager.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
            End Using
            SaveGridSetting(gvDetail, FnbDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles btnRestoreMasterDefault.Click
        If ShowConfirmDialog("Are You Sure to Restore Master Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Only the stored row is deleted; the grid keeps its current layout, because layouts
            ' are applied only in Load.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & gvMaster.Name))
            ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")
            gvMaster.RefreshData()
            gvDetail.RefreshData()
        End If
    End Sub

    Private Sub btnRestoreItemsDetailDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreItemsDetailDefault.Click
        If ShowConfirmDialog("Are You Sure to Restore Items Detail Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & gvDetail.Name))
            ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")
            gvDetail.RefreshData()
        End If
    End Sub

    Public Sub DoFilterOrderStatus()
        If strPaymentStatus = PaymentStatusList.ALL.ToString Then strPaymentStatus = "''"
        ' Rows matching the chosen payment status are left out, not kept. For example, PAID and
        ' NEW give "SolvaDexPaymentStatus <> 'PAID' AND OrderStatus = 'NEW'". For ALL, the value
        ' "''" becomes the literal '''', which leaves out only a status made of one apostrophe.
        bsMaster.Filter = "SolvaDexPaymentStatus <> '" & strPaymentStatus & "' AND OrderStatus = '" & strOrderStatus & "'"
        RaiseEvent SelectedItemChanged()
    End Sub

    Public Sub LoadData()
        AcCSMOnlineOrderTableAdapter.Fill(FnbDataSet.AcCSMOnlineOrder)
        ' Both tables are refilled in full, so any master filter stays on bsMaster and is applied
        ' again to the new rows.
        AcCSDTableAdapter.FillByOrderStatus(FnbDataSet.AcCSD)
    End Sub

End Class
