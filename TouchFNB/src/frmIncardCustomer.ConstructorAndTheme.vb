' Builds the customer-card form and, unless the system theme is "Default", recolors its panels,
' card-number box and search button from ThemeLibrary. IsOpenEmailUpdateForm is set only while a
' profile dialog is shown through OpenUpdateProfile.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports TouchFNB.Classes

Partial Public Class frmIncardCustomer
    Inherits System.Windows.Forms.Form

    Public dtStamp As New DataTable
    Dim bIsFirstLoad As Boolean = True
    Public IncardExpiryEnable As Boolean = False
    Public IsOpenEmailUpdateForm As Boolean = False

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlCenter.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PnlLeft.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlBottom.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.panelType1)
        txtCardNo.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btnSearch2.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub

    Sub OpenUpdateProfile(frm As Form)
        ' Other code can read this flag to tell that a profile update dialog is showing. It is
        ' cleared once ShowDialogWithSplash returns.
        IsOpenEmailUpdateForm = True
        Call FuncLib.ShowDialogWithSplash(frm, Me)
        IsOpenEmailUpdateForm = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub


End Class
