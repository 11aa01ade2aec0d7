''' <summary>
''' The theme-park credit top-up: the amount keyed in becomes frmMain's top-up value, and the bill
''' is marked as a top-up, which frmMifareThemePark writes to the wrist band once it is paid.
''' </summary>
Public Class frmMifareThemeParkTopUp
    Inherits frmNumPad

    Private Sub frmMifareThemeParkTopUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Credit Top Up"
    End Sub

    Private Sub frmMifareThemeParkTopUp_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If Me.DialogResult <> DialogResult.OK OrElse Val(txtInput.Text) <= 0 Then Exit Sub
        frmMain.dMifareThemeParkTopUpValue = CDec(Val(txtInput.Text))
        frmMain.bIsMifareThemeParkTopUp = True
    End Sub

End Class
