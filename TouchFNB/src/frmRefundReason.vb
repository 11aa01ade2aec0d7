''' <summary>
''' Takes the reason for a refund; Apply To All closes with OK and the reason in sReason, for every
''' refunded line. The theme colours PanelControl1, PanelControl2 and btnApplyToAll.
''' </summary>
Public Class frmRefundReason
    Inherits DevExpress.XtraEditors.XtraForm

    Public sReason As String = ""

    Friend WithEvents PanelControl1 As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Top, .Height = 40}
    Friend WithEvents PanelControl2 As New DevExpress.XtraEditors.PanelControl With {.Dock = DockStyle.Fill}
    Friend WithEvents txtReason As New DevExpress.XtraEditors.MemoEdit With {.Dock = DockStyle.Fill}
    Friend WithEvents btnApplyToAll As New DevExpress.XtraEditors.SimpleButton With {.Text = "&Apply To All", .Dock = DockStyle.Bottom, .Height = 45}

    Public Sub New()
        Name = "frmRefundReason"
        Text = "Refund Reason"
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(480, 300)
        PanelControl1.Controls.Add(New Label With {.Text = "Refund Reason", .Dock = DockStyle.Fill, .Font = New Font("Tahoma", 12.0!, FontStyle.Bold)})
        PanelControl2.Controls.Add(txtReason)
        PanelControl2.Controls.Add(btnApplyToAll)
        Controls.Add(PanelControl2)
        Controls.Add(PanelControl1)
    End Sub

    Private Sub btnApplyToAll_Click(sender As Object, e As EventArgs) Handles btnApplyToAll.Click
        sReason = txtReason.Text.Trim
        DialogResult = DialogResult.OK
    End Sub
End Class
