''' <summary>
''' The long-message box that ShowTrxMemoDialog opens: frmDialog's layout with a scrolling text in
''' place of the label, and a warning line above it.
''' </summary>
Public Class frmTrxMemoDialog
    Inherits frmDialog

    Friend WithEvents MemoEditMessage As New TextBox
    Friend WithEvents lblWarning As New Label

    Sub New()
        Me.Name = "frmTrxMemoDialog"
        lblText.Visible = False
        lblWarning.Text = "Warning"
        lblWarning.ForeColor = Color.Red
        lblWarning.Font = lblText.Font
        lblWarning.Dock = DockStyle.Top
        lblWarning.Height = 30
        lblWarning.TextAlign = ContentAlignment.MiddleCenter
        MemoEditMessage.Multiline = True
        MemoEditMessage.ReadOnly = True
        MemoEditMessage.ScrollBars = ScrollBars.Vertical
        MemoEditMessage.Font = New Font("Arial", 12.0!)
        MemoEditMessage.Dock = DockStyle.Fill
        PanelControl2.Controls.Add(MemoEditMessage)
        PanelControl2.Controls.Add(lblWarning)
    End Sub

End Class
