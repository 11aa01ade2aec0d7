''' <summary>
''' Asks for one code; the caller reads txtInput after an OK.
''' </summary>
Public Class frmInputBox
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblInputCode As New Label
    Friend WithEvents txtInput As New TextBox
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnCancel As New Button

    Sub New()
        Me.SuspendLayout()
        lblInputCode.Font = New Font("Arial", 12.0!, FontStyle.Bold)
        lblInputCode.SetBounds(12, 12, 400, 24)
        ' Typed characters show as asterisks, but Text still holds what was entered, so the caller
        ' reads the real code from txtInput.
        txtInput.PasswordChar = "*"c
        txtInput.Font = New Font("Arial", 14.0!)
        txtInput.SetBounds(12, 42, 400, 30)
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        btnOK.SetBounds(212, 84, 96, 40)
        btnCancel.Text = "Cancel"
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.SetBounds(316, 84, 96, 40)
        Me.Controls.AddRange({lblInputCode, txtInput, btnOK, btnCancel})
        ' Enter presses OK and Escape presses Cancel; because each button carries a DialogResult,
        ' clicking it closes a ShowDialog call with that result without needing a Click handler.
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.ClientSize = New Size(424, 136)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Name = "frmInputBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

End Class
