''' <summary>
''' A form that copies one user's module access to other users. On load, AcPersonal is filled and
''' the user named in lblUserCode is filtered out. Clicking a grid row toggles its Clone cell
''' between Y and N. Confirming with the button or F9 runs CloneAccess, which replaces each marked
''' user's SysModuleUser rows with the source user's TranIds and then disposes the form.
''' </summary>
Public Class frmCloneAccess
    Private Sub frmCloneAccess_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcPersonalTableAdapter.Fill(Me.FNBDataSet.AcPersonal)

        ' Hiding the source user matters because cloning onto it would delete its rows before the
        ' copy, leaving it with nothing.
        BSAcPersonal.Filter = "Code <>" & FuncLib.stQuotedStr(lblUserCode.Text)
    End Sub

    Private Sub CloneAccess()
        BSAcPersonal.MoveFirst()
        Dim sSQL As String
        For Each r As DataGridViewRow In dgAccess.Rows
            If r.Cells("Clone").Value = "Y" Then
                ' The delete runs first in the same batch, so access is replaced rather than
                ' added. For example, if the source has TranIds 5 and 7 and the target had 3, the
                ' target ends with 5 and 7.
                sSQL = "Delete From SysmoduleUser where Usercode = " & FuncLib.stQuotedStr(r.Cells("code").Value)

                sSQL &= " Insert into SysModuleUser(TranId,UserCode) " & _
                "Select TranId," & FuncLib.stQuotedStr(r.Cells("Code").Value) & " From SysModuleUser where UserCode = " & FuncLib.stQuotedStr(lblUserCode.Text)

                FuncLib.ExecSQL(sSQL)

            End If
        Next
        ' The form closes after the loop, even when no row was marked.
        Me.Dispose()

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub btnClone_Click(sender As Object, e As EventArgs) Handles btnClone.Click
        If FuncLib.ShowConfirmDialog("Confirm to Clone the Access to Selected User?") = DialogResult.No Then Exit Sub

        CloneAccess()


    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click

        BSAcPersonal.MovePrevious()

    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        BSAcPersonal.MoveNext()
    End Sub

    Private Sub frmCloneAccess_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then btnClose_Click(sender, e)
        ' The keys take the same path as the buttons, so F9 also asks for confirmation.
        If e.KeyCode = Keys.F9 Then btnClone_Click(sender, e)
    End Sub

    Private Sub dgAccess_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgAccess.CellClick
        If e.RowIndex < 0 OrElse dgAccess.CurrentRow Is Nothing Then Exit Sub
        ' Any value other than Y, including a blank cell, becomes Y.
        If dgAccess.CurrentRow.Cells("Clone").Value <> "Y" Then
            dgAccess.CurrentRow.Cells("Clone").Value = "Y"

        Else
            dgAccess.CurrentRow.Cells("Clone").Value = "N"
        End If
    End Sub
End Class
