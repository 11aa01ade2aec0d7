' Stand-in for the DevExpress WinForms library: in-place editors of grid cells whose column editor is a spin,
' look-up, combo box or date editor. It holds only what TouchFNB calls; it is not the vendor's code.
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>Opens the column's editor over a cell, posts its value to the row when it closes, and raises the
    ''' column editor's events (CloseUp, ButtonClick, key and value events) as the in-place editor raises them.</summary>
    Friend Class GridInplaceEditor
        Private ReadOnly _view As ColumnView
        Private _rowHandle As Integer
        Private _column As GridColumn

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        Friend ReadOnly Property Editor As BaseEdit

        Friend Shared Function Serves(item As RepositoryItem) As Boolean
            Return TypeOf item Is RepositoryItemSpinEdit OrElse TypeOf item Is RepositoryItemLookUpEditBase OrElse
                TypeOf item Is RepositoryItemComboBox OrElse TypeOf item Is RepositoryItemDateEdit
        End Function

        Private Shared Function NewEditor(item As RepositoryItem) As BaseEdit
            If TypeOf item Is RepositoryItemSpinEdit Then Return New SpinEdit()
            If TypeOf item Is RepositoryItemSearchLookUpEdit Then Return New SearchLookUpEdit()
            If TypeOf item Is RepositoryItemLookUpEdit Then Return New LookUpEdit()
            If TypeOf item Is RepositoryItemComboBox Then Return New ComboBoxEdit()
            Return New DateEdit()
        End Function

        Friend Sub Show(rowHandle As Integer, column As GridColumn, item As RepositoryItem, bounds As Rectangle)
            Close(True)
            Dim ed = NewEditor(item)
            CopySettings(item, ed.Properties)
            ed.EditValue = _view.GetRowCellValue(rowHandle, column)
            ed.Bounds = bounds
            Forward(ed.Properties, item)
            AddHandler ed.KeyDown, Sub(s, e)
                                       If e.KeyCode = Keys.Enter Then Close(True) : e.Handled = True
                                       If e.KeyCode = Keys.Escape Then Close(False) : e.Handled = True
                                   End Sub
            AddHandler ed.Leave, Sub() Close(True)
            _rowHandle = rowHandle
            _column = column
            _Editor = ed
            _view.Grid.Controls.Add(ed)
            ed.Focus()
        End Sub

        ''' <summary>Closes the editor; with post, its value goes through ValidatingEditor into the row.</summary>
        Friend Sub Close(post As Boolean)
            Dim ed = _Editor
            If ed Is Nothing Then Return
            _Editor = Nothing
            If post Then _view.PostEditorValue(_rowHandle, _column, ed.EditValue)
            _view.Grid.Controls.Remove(ed)
            ed.Dispose()
            _view.Grid.Focus()
        End Sub

        ''' <summary>Copies the column editor's settings (writable properties and its item lists) to the in-place editor's.</summary>
        Private Shared Sub CopySettings(source As RepositoryItem, target As RepositoryItem)
            For Each p In source.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
                If p.GetIndexParameters().Length > 0 OrElse Not p.CanRead Then Continue For
                Dim value = p.GetValue(source)
                If p.CanWrite AndAlso p.GetSetMethod() IsNot Nothing Then
                    p.SetValue(target, value)
                ElseIf (p.Name = "Items" OrElse p.Name = "Columns") AndAlso TypeOf value Is IList Then
                    Dim list = CType(p.GetValue(target), IList)
                    list.Clear()
                    For Each x In CType(value, IList)
                        list.Add(x)
                    Next
                End If
            Next
        End Sub

        Private Sub Forward(source As RepositoryItem, target As RepositoryItem)
            AddHandler source.KeyDown, Sub(s, e) target.RaiseKeyDown(s, e)
            AddHandler source.KeyPress, Sub(s, e) target.RaiseKeyPress(s, e)
            AddHandler source.Click, Sub(s, e) target.RaiseClick(s, e)
            AddHandler source.DoubleClick, Sub(s, e) target.RaiseDoubleClick(s, e)
            AddHandler source.EditValueChanged, Sub(s, e) target.RaiseEditValueChanged(s, e)
            If TypeOf source Is RepositoryItemButtonEdit AndAlso TypeOf target Is RepositoryItemButtonEdit Then
                AddHandler CType(source, RepositoryItemButtonEdit).ButtonClick, Sub(s, e) CType(target, RepositoryItemButtonEdit).RaiseButtonClick(s, e)
            End If
            If TypeOf source Is RepositoryItemPopupBase AndAlso TypeOf target Is RepositoryItemPopupBase Then
                AddHandler CType(source, RepositoryItemPopupBase).CloseUp, Sub(s, e) CType(target, RepositoryItemPopupBase).RaiseCloseUp(s, e)
            End If
        End Sub
    End Class
End Namespace
