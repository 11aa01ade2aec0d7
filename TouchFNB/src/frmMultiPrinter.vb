' Edits category printer assignments and a multi-printer table held in one typed dataset. Both
' tables are filled when the form loads and written back only on save. The print dialog puts a
' chosen printer name on the current multi-printer row, and a double-click or Delete clears the
' current category's Printer1. Ctrl+Enter saves, Esc closes and F10 opens the printer dialog.
Imports System.Data.SqlClient
Public Class frmMultiPrinter

    Private Sub frmMultiPrinter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AcMultiPrinterTableAdapter.Fill(Me.FNBDataSet.AcMultiPrinter)
        Me.AcCatTableAdapter.Fill(Me.FNBDataSet.AcCat)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        ' EndEdit commits the current row's pending edit into the dataset; without it, Update
        ' would skip that row's change.
        Me.AcCatBindingSource.EndEdit()
        Me.AcCatTableAdapter.Update(Me.FNBDataSet.AcCat)

        Me.AcMultiPrinterBindingSource.EndEdit()
        Me.AcMultiPrinterTableAdapter.Update(Me.FNBDataSet.AcMultiPrinter)

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If PrintDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Writes to whichever multi-printer row the binding source has as current.
            With CType(AcMultiPrinterBindingSource.Current, DataRowView).Row
                .BeginEdit()
                !PrinterName = PrintDialog.PrinterSettings.PrinterName
                .EndEdit()
            End With
        End If
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' The currency manager clamps Position, so moving past the first or last row leaves it
        ' unchanged.
        AcCatBindingSource.Position -= 1
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        AcCatBindingSource.Position += 1
    End Sub

    Private Sub frmMultiPrinter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Saves only when Ctrl is the sole modifier held; Enter alone does nothing here.
                If Control.ModifierKeys = Keys.Control Then Call btnSave_Click(sender, e)
            Case Keys.Escape
                Call btnCancel_Click(sender, e)
            Case Keys.F10
                Call btnSearch_Click(sender, e)
        End Select
    End Sub

    Private Sub dgPrinter_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPrinter.DoubleClick
        If dgPrinter.Rows.Count > 0 Then
            ' Acts on the category binding source's current row.
            With CType(AcCatBindingSource.Current, DataRowView).Row
                .BeginEdit()
                !Printer1 = DBNull.Value
                .EndEdit()
            End With
        End If
    End Sub

    Private Sub dgPrinter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgPrinter.KeyDown
        ' Reuses the double-click handler, which never reads its arguments, so passing Nothing is
        ' harmless.
        If e.KeyCode = Keys.Delete Then dgPrinter_DoubleClick(Nothing, Nothing)
    End Sub
End Class
