''' <summary>
''' The on-screen keyboard that ShowKeyboard and ShowKeyboardReturnValue open; the caller reads
''' txtInput after an OK.
''' </summary>
Public Class frmKeyboard
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblInput As New Label
    Friend WithEvents txtInput As New DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnOK As New Button
    Friend WithEvents btnCancel As New Button

    Sub New()
        Me.SuspendLayout()
        lblInput.Font = New Font("Arial", 12.0!, FontStyle.Bold)
        lblInput.SetBounds(12, 10, 760, 24)
        txtInput.Font = New Font("Arial", 16.0!)
        txtInput.SetBounds(12, 38, 760, 34)
        ' Key rows start at y 82, below the text box; each row sits 58 pixels lower, leaving 4
        ' pixels between the 54-pixel keys.
        Dim iTop As Integer = 82
        For Each sRow As String In {"1234567890-", "QWERTYUIOP@", "ASDFGHJKL.", "ZXCVBNM,/"}
            Dim iLeft As Integer = 12
            For Each c As Char In sRow
                AddKey(c.ToString, iLeft, iTop, 64)
                ' Keys are 64 wide on a 68-pixel step, so the 11-key top row ends at 12 + 10 × 68
                ' + 64 = 756, inside the 760-wide text box.
                iLeft += 68
            Next
            iTop += 58
        Next
        ' After four rows iTop is 82 + 4 × 58 = 314; the space, Back, Clear, OK and Cancel keys
        ' share that bottom row, and the client height becomes 380.
        AddKey(" ", 148, iTop, 340)
        AddKey("Back", 492, iTop, 100)
        AddKey("Clear", 596, iTop, 100)
        btnOK.Text = "OK"
        btnOK.DialogResult = DialogResult.OK
        btnOK.SetBounds(12, iTop, 130, 54)
        btnCancel.Text = "Cancel"
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.SetBounds(700, iTop, 72, 54)
        Me.Controls.AddRange({lblInput, txtInput, btnOK, btnCancel})
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.ClientSize = New Size(784, iTop + 66)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Name = "frmKeyboard"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

    Private Sub AddKey(ByVal sKey As String, ByVal iLeft As Integer, ByVal iTop As Integer, ByVal iWidth As Integer)
        Dim btn As New Button With {.Text = sKey, .Font = New Font("Arial", 14.0!, FontStyle.Bold), .TabStop = False}
        btn.SetBounds(iLeft, iTop, iWidth, 54)
        AddHandler btn.Click, AddressOf btnKey_Click
        Me.Controls.Add(btn)
    End Sub

    Private Sub btnKey_Click(sender As Object, e As EventArgs)
        ' The caption is the key's value, so Back and Clear are told apart by text and every other
        ' key, including the space, is appended.
        Dim sKey As String = CType(sender, Button).Text
        If sKey = "Back" Then
            If txtInput.Text.Length > 0 Then txtInput.Text = txtInput.Text.Substring(0, txtInput.Text.Length - 1)
        ElseIf sKey = "Clear" Then
            txtInput.Text = ""
        Else
            txtInput.Text &= sKey
        End If
        txtInput.Focus()
    End Sub

    Private Sub frmKeyboard_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Text is emptied on each Shown, so the field starts blank every time the form is
        ' displayed.
        txtInput.Text = ""
        txtInput.Focus()
    End Sub

End Class
