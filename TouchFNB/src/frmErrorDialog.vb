''' <summary>
''' The error box that CatchError opens: the transaction ID, a summary and the full detail.
''' </summary>
Public Class frmErrorDialog

    Public sErrorID As String = ""

    Sub New()
        InitializeComponent()
        If DefaultSetting.sSysTheme <> "Default" Then ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
    End Sub

    Private Sub frmErrorDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        btnYes.Focus()
    End Sub

End Class
