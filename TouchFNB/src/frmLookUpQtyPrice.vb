''' <summary>
''' The number pad that asks for a quantity or a price; ExecLookUpPrice returns what was keyed in,
''' or "" when the pad is cancelled.
''' </summary>
Public Class frmLookUpQtyPrice
    Inherits frmNumPad

    Public Function ExecLookUpPrice(ByVal sTitle As String) As String
        Me.Text = sTitle
        FInitialAmount = 0
        If Me.ShowDialog() = DialogResult.OK Then Return txtInput.Text.Trim
        Return ""
    End Function

End Class
