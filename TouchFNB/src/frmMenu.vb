''' <summary>
''' Edits the dataset's AcPosMenu table: loading fills it through the table adapter, Save (or
''' Ctrl+Enter) writes changes back and closes, and Cancel (or Escape) closes without saving.
''' </summary>
Public Class frmMenu
    Private Sub frmMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcPosMenuTableAdapter.Fill(Me.FNBDataSet.AcPosMenu)

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Me.Validate()
            ' Validate and EndEdit push the control and binding-source edits into the row first,
            ' so Update also sees the current row's change.
            Me.BSAcPosMenu.EndEdit()
            Me.AcPosMenuTableAdapter.Update(Me.FNBDataSet.AcPosMenu)
            Me.Close()
        Catch ex As Exception
            ' On failure the form stays open with its edits kept.
            CatchError(50081, "Error Saving Record", ex.Message)
        End Try
    End Sub

    Private Sub frmMenu_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnCancel_Click(sender, e)
            Case Keys.Enter
                ' Equality means Ctrl alone, so Ctrl+Shift+Enter doesn't save.
                If ModifierKeys = Keys.Control Then btnSave_Click(sender, e)
        End Select
    End Sub
End Class
