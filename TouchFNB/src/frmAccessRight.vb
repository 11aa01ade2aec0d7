''' <summary>
''' The keyboard that asks for one value under a title; ExecAccessRight returns the text keyed in,
''' or "" when it is cancelled. sPassword "Y" hides the text.
''' </summary>
Public Class frmAccessRight
    Inherits frmKeyboard

    Public Function ExecAccessRight(ByVal sTitle As String, ByVal sCaption As String, ByVal sPassword As String) As String
        Me.Text = sCaption
        lblInput.Text = sTitle
        txtInput.Properties.PasswordChar = If(sPassword = "Y", "*"c, vbNullChar)
        If Me.ShowDialog() = DialogResult.OK Then Return txtInput.Text.Trim
        Return ""
    End Function

End Class
