''' <summary>
''' Adapts the designer form for e-wallet errors: moves btnYes, adds btnRetry, sets the caption.
''' </summary>
Public Class frmEWalletErrorDialog

    Public Sub New()
        InitializeComponent()
        btnYes.Location = New System.Drawing.Point(150, 4)
        btnYes.Size = New System.Drawing.Size(120, 45)
        Panel5.Controls.Add(btnRetry)
        Label1.Text = "Transaction Error."
    End Sub

End Class
