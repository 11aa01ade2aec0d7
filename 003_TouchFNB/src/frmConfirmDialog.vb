''' <summary>
''' The Yes/No question that ShowConfirmDialog asks: frmDialog's layout with a Yes and a No button.
''' </summary>
Public Class frmConfirmDialog
    Inherits frmDialog

    Friend WithEvents btnNo As New Button

    Sub New()
        Me.Name = "frmConfirmDialog"
        btnOK.Text = "Yes"
        btnOK.DialogResult = DialogResult.Yes
        btnOK.Left = 113
        btnNo.Text = "No"
        btnNo.DialogResult = DialogResult.No
        btnNo.Font = btnOK.Font
        btnNo.FlatStyle = btnOK.FlatStyle
        btnNo.BackColor = btnOK.BackColor
        btnNo.ForeColor = btnOK.ForeColor
        btnNo.Size = btnOK.Size
        btnNo.Location = New Point(233, btnOK.Top)
        Panel5.Controls.Add(btnNo)
        Me.CancelButton = btnNo
    End Sub

End Class
