Imports DevExpress.XtraEditors

''' <summary>
''' Asks for the PIN or verification code an online order is collected with. The caller sets the
''' title and message, shows it, and reads PinNumber when DialogResult is OK.
''' </summary>
Public Class frmOnlineOrderPopupPin
    Inherits XtraForm

    ''' <summary>
    ''' The controls are added to the form in reverse order, and WinForms docks the last-added
    ''' control first, so this label ends up at the very top, with the message and then the PIN box
    ''' below it.
    ''' </summary>
    Friend WithEvents LabelControl1 As New LabelControl With {.Dock = DockStyle.Top, .Height = 40}
    Friend WithEvents txtInfoMessage As New MemoEdit With {.Dock = DockStyle.Top, .Height = 60}
    Friend WithEvents txtPin As New TextEdit With {.Dock = DockStyle.Top}
    Friend WithEvents btnOK As New SimpleButton With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Left, .Width = 150}
    Friend WithEvents btnCancel As New SimpleButton With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Right, .Width = 150}

    Public ReadOnly Property PinNumber As String
        Get
            ' Leading and trailing spaces are dropped, so stray whitespace in the entry is not
            ' part of the PIN; an empty box gives "".
            Return txtPin.Text.Trim()
        End Get
    End Property

    Public Sub New()
        Text = "PIN"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(420, 200)
        txtInfoMessage.Properties.ReadOnly = True
        ' Typed characters are masked, but Text still holds the real value for PinNumber.
        txtPin.Properties.PasswordChar = "*"c
        Dim buttons As New Panel With {.Dock = DockStyle.Bottom, .Height = 50}
        buttons.Controls.AddRange({btnOK, btnCancel})
        Controls.AddRange({buttons, txtPin, txtInfoMessage, LabelControl1})
        ' Enter presses OK and Esc presses Cancel. Because each button carries a DialogResult,
        ' clicking it closes a modal dialog with that result.
        AcceptButton = btnOK
        CancelButton = btnCancel
    End Sub

    Private Sub frmOnlineOrderPopupPin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The box is cleared on every show, so a reused instance never shows a previous PIN.
        txtPin.Text = ""
        txtPin.Focus()
    End Sub
End Class
