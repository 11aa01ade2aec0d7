' Stand-in for the DevExpress WinForms library: the grid's embedded record navigator, a strip of buttons
' below the rows. It holds only what TouchFNB calls; it is not the vendor's code.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    ''' <summary>The grid's record navigator: its ButtonClick goes to the grid's ButtonClick, and a click no handler
    ''' marked Handled moves, adds, removes or posts a row of the main view.</summary>
    Friend Class GridNavigatorActions
        Private ReadOnly _grid As GridControl

        Friend Sub New(grid As GridControl, navigator As ControlNavigator)
            _grid = grid
            navigator.Dock = DockStyle.Bottom
            navigator.Visible = False
            AddHandler navigator.ButtonClick, Sub(s, e) grid.RaiseNavigatorClick(e)
            AddHandler navigator.ButtonAction, Sub(s, e) Act(e.Button)
            AddHandler navigator.VisibleChanged, Sub(s, e) If navigator.Visible Then navigator.RebuildButtons()
        End Sub

        Private Sub Act(button As NavigatorButton)
            Dim view = TryCast(_grid.MainView, ColumnView)
            If view Is Nothing Then Return
            Dim page = Math.Max(1, view.Grid.DisplayedRowCount(False))
            Select Case button.ButtonType
                Case NavigatorButtonType.First : view.MoveFirst()
                Case NavigatorButtonType.Prev : view.MovePrev()
                Case NavigatorButtonType.Next : view.MoveNext()
                Case NavigatorButtonType.Last : view.MoveLast()
                Case NavigatorButtonType.PrevPage : view.FocusedRowHandle = Math.Max(0, view.FocusedRowHandle - page)
                Case NavigatorButtonType.NextPage : view.FocusedRowHandle = Math.Min(view.RowCount - 1, view.FocusedRowHandle + page)
                Case NavigatorButtonType.Append : view.AddNewRow()
                Case NavigatorButtonType.Remove : view.DeleteRow(view.FocusedRowHandle)
                Case NavigatorButtonType.Edit : view.Grid.BeginEdit(True)
                Case NavigatorButtonType.EndEdit : view.UpdateCurrentRow()
                Case NavigatorButtonType.CancelEdit : view.CancelUpdateCurrentRow()
            End Select
        End Sub
    End Class
End Namespace
