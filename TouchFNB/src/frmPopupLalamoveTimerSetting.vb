' Popup form for editing the system settings, loaded into the dataset when the form opens. Save
' pushes edits back through the table adapter, then copies the home-delivery auto-refresh values
' from the first row into global variables before closing. Cancel closes without calling Update.
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json
Public Class frmPopupLalamoveTimerSetting
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Theme colours replace the designer colours only when the system theme is not "Default".
        If sSysTheme <> "Default" Then LoadCustomTheme()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnSave.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnCancel.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)

    End Sub
    Private Sub frmPopupLalamoveTimerSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SysSettingTableAdapter.Fill(FNBDataSet1.SysSetting)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' EndEdit commits the pending edit into the dataset row so that Update sees the latest
            ' values.
            BS_SysSetting.EndEdit()
            SysSettingTableAdapter.Update(FNBDataSet1.SysSetting)
        Catch ex As Exception
            CatchError(97200, "Setting did not update.", ex.ToString)
        End Try

        ' This block runs even when the update failed, because the Catch does not leave the
        ' method.
        With FNBDataSet1.SysSetting
            If .Rows.Count > 0 Then
                ' Only the first row is read, so an empty table leaves the globals unchanged.
                Dim oRow As FNBDataSet.SysSettingRow = .Rows(0)

                fHomeDeliveryAutoRefreshIn = oRow.HomeDeliveryAutoRefreshIn
                sHomeDeliveryAutoRefreshTimeFormat = oRow.HomeDeliveryAutoRefreshTimeFormat
                sHomeDeliveryIsAutoRefresh = oRow.HomeDeliveryIsAutoRefresh

            End If
        End With

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
