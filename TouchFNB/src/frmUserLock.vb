Imports System.Data.SqlClient

''' <summary>
''' The screen lock: it stays up until a user's password is entered, and that user becomes the
''' cashier.
''' </summary>
Public Class frmUserLock
    Inherits frmPassword

    Sub New()
        Me.Name = "frmUserLock"
        Label2.Text = "Screen Locked"
        btnOK.DialogResult = DialogResult.None
        btnCancel.Visible = False
        Me.CancelButton = Nothing
    End Sub

    Private Sub btnUnlock_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim sCode As String = GetUserCode(txtPassword.Text)
        txtPassword.Text = ""
        If sCode = "" Then Exit Sub
        frmLogin.sCashier = sCode
        Using da As New SqlDataAdapter("Select Name From AcPersonal Where Code = @Code", frmLogin.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@Code", sCode)
            Dim dt As New DataTable
            da.Fill(dt)
            If dt.Rows.Count > 0 Then frmLogin.sCashierName = dt.Rows(0)("Name").ToString
        End Using
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
