' Shows available promotions in a grid: Save or a row double-click returns OK to the caller,
' Escape or Exit closes the form, and a row's detail button opens that promotion's detail dialog.
Imports DevExpress.XtraEditors.Controls
Public Class frmPromotionAvailable
    Sub New()
        InitializeComponent()
        ' The theme colour is applied after InitializeComponent, so it replaces the designer
        ' colour, and only when the theme is not Default.
        If DefaultSetting.sSysTheme <> "Default" Then

            LoadCustomTheme()

        End If
    End Sub
    Sub LoadCustomTheme()

        Me.Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmKioskDetail_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
 
    Private Sub gvKiosk_DoubleClick(sender As Object, e As EventArgs) Handles gvKiosk.DoubleClick
        ' Double-click works through btnSave, so it only selects while Save is visible.
        If btnSave.Visible = True Then
            btnSave.PerformClick()
        End If
       
    End Sub

    Private Sub gvKiosk_KeyDown(sender As Object, e As KeyEventArgs) Handles gvKiosk.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' On a modally shown form, setting DialogResult closes it and returns OK from ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnDetail_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnDetail.ButtonClick
        Dim BonusBuyNumber As String = gvKiosk.GetFocusedRowCellValue("BonusBuyNumber")
        Dim Title As String = gvKiosk.GetFocusedRowCellValue("BonusBuyDescription")
        Dim Profile As String = gvKiosk.GetFocusedRowCellValue("BonusBuyProfile")
        ' Using disposes the detail form once its modal ShowDialog returns.
        Using frm As New frmPromotionAvailableDetail
            frm.Title = Title
            frm.BonusBuyNumber = BonusBuyNumber
            frm.Profile = Profile
            frm.ShowDialog()
        End Using
    End Sub
End Class
