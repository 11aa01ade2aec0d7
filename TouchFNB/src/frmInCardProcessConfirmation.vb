''' <summary>Asks the cashier to confirm an InCard step; True for Yes.</summary>
Public Class frmInCardProcessConfirmation
    Public Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Public Function ShowConfirmation(ByVal sFunction As String, ByVal sMessage As String) As Boolean
        lblfunction.Text = sFunction
        rtbMessage.Text = sMessage
        Return Me.ShowDialog() = DialogResult.Yes
    End Function
End Class
