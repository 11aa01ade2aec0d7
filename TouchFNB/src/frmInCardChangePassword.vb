''' <summary>
''' The themes colour this form. The InCard commands the terminal sends have none that changes a
''' card password, so the form only tells the cashier where the member does it.
''' </summary>
Public Class frmInCardChangePassword
    Public Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
End Class
