' Stand-in for the DevExpress WinForms library: the DataGridView that shows a view's rows.
' It holds only what TouchFNB calls; it is not the vendor's code.

Namespace DevExpress.XtraGrid.Views.Base

    ''' <summary>Enter and Escape reach the view's KeyDown handlers (Escape then still reaches the form's cancel
    ''' button); with check-box selection a click adds or removes its row. The view hears a press first, as
    ''' DXMouseEventArgs, and one that it marks Handled gets no handling of the grid's own.</summary>
    Friend Class GridDataView
        Inherits DataGridView

        Private _keyDownDone As Boolean

        Friend Property ToggleSelection As Boolean

        Friend Event ViewMouseDown As MouseEventHandler

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim args As New DevExpress.Utils.DXMouseEventArgs(e)
            RaiseEvent ViewMouseDown(Me, args)
            If Not args.Handled Then MyBase.OnMouseDown(args)
        End Sub

        ''' <summary>Mono's grid reads the clicked cell again after its CellMouseClick; a click whose handler
        ''' removed that row (the sale's delete button on its last line) ends with the handler.</summary>
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            Dim row = HitTest(e.X, e.Y).RowIndex
            Try
                MyBase.OnMouseClick(e)
            Catch ex As ArgumentOutOfRangeException When row >= Rows.Count
            End Try
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) = Keys.Enter AndAlso Not IsCurrentCellInEditMode Then Return True
            Return MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If (keyData And Keys.KeyCode) <> Keys.Escape OrElse IsCurrentCellInEditMode Then Return MyBase.ProcessDialogKey(keyData)
            Dim e As New KeyEventArgs(keyData)
            OnKeyDown(e)
            Dim form = FindForm()
            If e.Handled OrElse IsDisposed OrElse form Is Nothing OrElse form.IsDisposed Then Return True
            _keyDownDone = True
            Dim done = MyBase.ProcessDialogKey(keyData)
            If done Then _keyDownDone = False
            Return done
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If _keyDownDone Then
                _keyDownDone = False
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnCellMouseDown(e As DataGridViewCellMouseEventArgs)
            If Not ToggleSelection OrElse e.RowIndex < 0 OrElse e.Button <> MouseButtons.Left OrElse ModifierKeys <> Keys.None Then
                MyBase.OnCellMouseDown(e)
                Return
            End If
            Dim before = SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.Index).ToList()
            MyBase.OnCellMouseDown(e)
            For Each i In before
                If i <> e.RowIndex AndAlso i < Rows.Count Then Rows(i).Selected = True
            Next
            Rows(e.RowIndex).Selected = Not before.Contains(e.RowIndex)
        End Sub
    End Class
End Namespace
