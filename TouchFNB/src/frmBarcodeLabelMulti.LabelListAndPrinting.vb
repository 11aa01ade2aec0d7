' Lets the user move rows from a search grid into a result grid, give each row a number of copies,
' and then build label data for a report that can be previewed, designed or printed. btnAdd copies
' the selected GridSearch rows into a DataTable bound to dgResult and removes them from the search
' view, and btnRemove takes rows back out of that table. GenReport turns each result row into as
' many identical report rows as its NumOfCopies value. The right-click handler stores the view
' under the cursor in clickedGridView, and the save and restore layout menu items read that field,
' so the context menu has to be opened from a grid before either item runs.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmBarcodeLabelMulti
	Inherits System.Windows.Forms.Form

    Friend WithEvents dgResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridResult As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' Set by the right-click handler on either grid control and cleared after a confirmed save or
    ''' restore, so the layout menu items act on the view that was right-clicked last.
    ''' </summary>
    Dim clickedGridView As GridView
  
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
      
        ' txtValue is selected before the keyboard is shown, so it holds focus when the keyboard
        ' appears.
        txtValue.Select()
        ShowKeyboard("Barcode Lable", False)
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If GridSearch.SelectedRowsCount > 0 Then
            GridResult.BestFitColumns()
            Dim dtResult As DataTable = TryCast(dgResult.DataSource, DataTable)
            ' The table is built on the first add, and again after btnRemove empties the grid and
            ' sets the source to Nothing. It takes the search view's column names and types, plus
            ' a string NumOfCopies column.
            If dtResult Is Nothing Then
                dtResult = New DataTable
                For Each gridcolumn As DevExpress.XtraGrid.Columns.GridColumn In GridSearch.Columns
                    dtResult.Columns.Add(gridcolumn.FieldName, gridcolumn.ColumnType)
                Next
                dtResult.Columns.Add(("NumOfCopies"), GetType(System.String))
                dgResult.DataSource = dtResult
            End If
            ' Row handles are read before any deletion, so each handle still points at the right
            ' search row while its values are copied.
            Dim intSelectedRow() As Integer = GridSearch.GetSelectedRows()
            Dim intSelectedItem As New List(Of Integer)
            For Each i As Integer In intSelectedRow
                Dim dr As DataRow = dtResult.Rows.Add
                For Each gridcolumn As DevExpress.XtraGrid.Columns.GridColumn In GridSearch.Columns
                    dr(gridcolumn.FieldName) = GridSearch.GetRowCellValue(i, gridcolumn)
                Next
                ' Every row added in one click gets the same copy count, stored as text, and
                ' GenReport later converts it with Convert.ToInt32.
                dr("NumOfCopies") = txtNoOfCopies.Text
                intSelectedItem.Add(i)
            Next
            ' The copied rows leave the search view, so the same search result cannot be added
            ' twice.
            GridSearch.DeleteSelectedRows()
        End If
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If GridResult.SelectedRowsCount > 0 Then
            Dim intSelected() As Integer = GridResult.GetSelectedRows
            Dim dt As DataTable = dgResult.DataSource
            ' Rows are collected first and removed afterwards, because removing a row changes the
            ' handles of the rows after it.
            Dim drSelected As New List(Of DataRow)
            For Each i As Integer In intSelected
                drSelected.Add(GridResult.GetDataRow(i))
            Next
            For Each dr As DataRow In drSelected
                dt.Rows.Remove(dr)
            Next
            ' Once the grid is empty the source is dropped, so the next Add rebuilds the table
            ' from the current search columns.
            If GridResult.RowCount < 1 Then
                dgResult.DataSource = Nothing
                dgResult.RefreshDataSource()
            End If
        End If
    End Sub

   
    ''' <summary>
    ''' Shared by both views. A left click on a data row toggles that row's selection, except on
    ''' Boolean or editable columns and on group rows, so several rows can be picked by tapping.
    ''' Marking the event Handled stops the grid's own click handling from replacing the selection.
    ''' </summary>
    Private Sub GridSearch_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles GridSearch.MouseDown, GridResult.MouseDown
        Dim grid As GridView = TryCast(sender, GridView)
        If grid IsNot Nothing AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = grid.CalcHitInfo(e.Location)
            Dim bCheckColumn As Boolean = (info.Column IsNot Nothing) AndAlso (info.Column.ColumnType Is GetType(Boolean))
            Dim bAllowEdit As Boolean = (info.Column IsNot Nothing) AndAlso (info.Column.OptionsColumn.AllowEdit)
            If info.InRow AndAlso (Not bCheckColumn AndAlso Not bAllowEdit) AndAlso (Not grid.IsGroupRow(info.RowHandle)) Then
                If grid.IsRowSelected(info.RowHandle) Then
                    grid.UnselectRow(info.RowHandle)
                Else
                    grid.SelectRow(info.RowHandle)
                End If
                DXMouseEventArgs.GetMouseArgs(e).Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Up always adds Increment. Down subtracts only while the value is above 1, so with an
    ''' Increment of 1 a value of 2 goes to 1, and a value of 1 stays at 1.
    ''' </summary>
    Private Sub RepositoryItemSpinEdit1_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemSpinEdit1.ButtonClick
        Dim seControl As DevExpress.XtraEditors.SpinEdit = TryCast(sender, DevExpress.XtraEditors.SpinEdit)
        Dim numValue As Decimal = Convert.ToDecimal(seControl.EditValue)
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Up Then
            numValue += seControl.Properties.Increment
        ElseIf e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Down AndAlso numValue > 1 Then
            numValue -= seControl.Properties.Increment
        End If
        seControl.EditValue = numValue
    End Sub

    ''' <summary>
    ''' After a column move, the visible columns are counted. GridResult fits the width with up to
    ''' six visible columns and GridSearch with up to five; with more, auto width is turned off and
    ''' the columns are best-fitted, so seven visible result columns scroll horizontally.
    ''' </summary>
    Private Sub GridResult_ColumnPositionChanged(sender As Object, e As EventArgs) Handles GridSearch.ColumnPositionChanged, GridResult.ColumnPositionChanged
        Dim column As DevExpress.XtraGrid.Columns.GridColumn = TryCast(sender, DevExpress.XtraGrid.Columns.GridColumn)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(column.View, DevExpress.XtraGrid.Views.Grid.GridView)
        If column IsNot Nothing AndAlso view IsNot Nothing Then
            Dim intVisiblecol As Integer = 0
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                If col.Visible Then
                    intVisiblecol += 1
                End If
            Next
            If view.Name Is GridResult.Name AndAlso intVisiblecol <= 6 Then
                view.OptionsView.ColumnAutoWidth = True
            ElseIf view.Name Is GridSearch.Name AndAlso intVisiblecol <= 5 Then
                view.OptionsView.ColumnAutoWidth = True
            Else
                view.OptionsView.ColumnAutoWidth = False
                view.BestFitColumns()
            End If
           
        End If
    End Sub

    ''' <summary>
    ''' Gives the column chooser a title that names which grid it customizes.
    ''' </summary>
    Private Sub GridSearch_ShowCustomizationForm(sender As System.Object, e As System.EventArgs) Handles GridResult.ShowCustomizationForm, GridSearch.ShowCustomizationForm
        Dim customizationForm As DevExpress.XtraGrid.Views.Grid.Customization.CustomizationForm = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView).CustomizationForm
        If customizationForm IsNot Nothing Then
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            If view.Name = "GridSearch" Then
                customizationForm.Text = "Search Result Customization"
            ElseIf view.Name = "GridResult" Then
                customizationForm.Text = "Selected Item Customization"
            End If
        End If
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?", False) = Windows.Forms.DialogResult.Yes Then
            ' The layout is stored under the form name, a dot, and the view name, the same key the
            ' restore item deletes.
            SaveGridSetting(clickedGridView, Me.FNBDataSet.AcFormSetting, Me.Name & "." & clickedGridView.Name)
            clickedGridView = Nothing
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?", False) = Windows.Forms.DialogResult.Yes Then
            ' Deletes the stored layout row for this view. The refresh below does not reset the
            ' columns, which is why the message asks the user to reopen the form.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & clickedGridView.Name))
            ShowWaitDialog("Please Close the form to Reflect the Default Grid Layout", True, "")
            clickedGridView.RefreshData()
            clickedGridView = Nothing
        End If
    End Sub

    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        ' Keeps the copy count at 1 or more; btnPlus caps it at 9999999.
        If CInt(txtNoOfCopies.Text) < 2 Then Exit Sub
        txtNoOfCopies.Text = (CInt(txtNoOfCopies.Text) - 1).ToString
    End Sub

    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        If CInt(txtNoOfCopies.Text) < 9999999 Then
            txtNoOfCopies.Text = (CInt(txtNoOfCopies.Text) + 1).ToString
        End If
    End Sub

    Private Sub txtNoOfCopies_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNoOfCopies.KeyPress
        ' Lets only digits and control keys such as Backspace through, so the typed count stays
        ' numeric.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtNoOfCopies_Leave(sender As Object, e As EventArgs) Handles txtNoOfCopies.Leave
        ' An emptied box goes back to 1, so the plus and minus buttons and new rows always get a
        ' number.
        If txtNoOfCopies.Text = "" Then txtNoOfCopies.Text = "1"
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        ' The PrintType codes are 0 for preview, 1 for the designer and 2 for a direct print.
        GenReport("", 0)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        GenReport("", 2)
    End Sub

    Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
        GenReport("", 1)
    End Sub

    ''' <summary>
    ''' Builds a fresh DataSet for every call, from the result grid and the company profile, and
    ''' loads it into the chosen template before showing, designing or printing it.
    ''' </summary>
    Private Sub GenReport(ByVal sDocNo As String, ByVal PrintType As Integer)
        Try
            Dim dt As DataTable = dgResult.DataSource
            Dim Condition As String = ""

            If dt IsNot Nothing Then
                For ii As Integer = 0 To dt.Rows.Count - 1
                    Dim dr As DataRow = dt.Rows(ii)
                    Condition &= stQuotedStr(dr("Barcode").ToString)
                    If ii < dt.Rows.Count - 1 Then
                        Condition &= ","
                    End If
                Next ii
            End If

            ' Clears the data sources registered by an earlier run, so only this run's tables
            ' reach the report.
            rptBarcodeLabel.Dictionary.DataStore.Clear()
            Dim ds As New DataSet
            Dim dt2 As New DataTable("BarcodeLabel")

            ' Every result column except NumOfCopies becomes a string column in BarcodeLabel.
            For Each gridcolumn As DevExpress.XtraGrid.Columns.GridColumn In GridResult.Columns
                If gridcolumn.FieldName <> "NumOfCopies" Then
                    dt2.Columns.Add(gridcolumn.FieldName, GetType(System.String))
                End If
            Next

            If GridResult.DataSource IsNot Nothing Then
                ' Each result row is repeated NumOfCopies times. A row with "3" yields three
                ' identical label rows, and a row with "0" yields none.
                For Each drv As DataRowView In GridResult.DataSource
                    Dim intNumOfCopies As Integer = Convert.ToInt32(drv("NumOfCopies"))
                    For index = 1 To intNumOfCopies
                        Dim new_dr As DataRow = dt2.NewRow()
                        For Each dc As DataColumn In dt2.Columns
                            If dc.ColumnName <> "NumOfCopies" Then
                                new_dr(dc.ColumnName) = drv.Row(dc.ColumnName)
                            End If
                        Next
                        dt2.Rows.Add(new_dr)
                    Next
                Next
            End If

            ds.Tables.Add(dt2)

            ' The first company profile row is added as the SysCompanyProfile table next to
            ' BarcodeLabel.
            Dim adp As New System.Data.SqlClient.SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            adp.Fill(ds, "SysCompanyProfile")
            adp.Dispose()

            Dim sTemplatePath As String = ""

            ' The template path for the BarcodeLabel report comes from frmMultiReport.
            sTemplatePath = frmMultiReport.ExecMultiReport("BarcodeLabel")

            rptBarcodeLabel.Load(sTemplatePath)
            rptBarcodeLabel.RegData(ds)
            rptBarcodeLabel.Render(False)

            ShowWaitDialog("Generating Report...Please Wait...", False, "")
            ' For preview and design, the wait dialog closes before the viewer or designer opens.
            ' For print, it closes only after Print returns.
            Select Case PrintType
                Case 0
                    CloseWaitDialog(Me)
                    rptBarcodeLabel.Show()
                Case 1
                    CloseWaitDialog(Me)
                    rptBarcodeLabel.Design()
                Case 2
                    rptBarcodeLabel.Print(False, 1)
                    CloseWaitDialog(Me)
            End Select
            ds.Dispose()
        Catch ex As Exception
            ' Any failure is reported under code 50051, and the wait dialog is closed so it does
            ' not stay on screen.
            CatchError(50051, "Error Generating Report", ex.Message, "")
            CloseWaitDialog(Me)
        End Try
    End Sub

    Private Sub dgSearch_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles dgSearch.MouseDown, dgResult.MouseDown
        Dim grid As GridControl = TryCast(sender, GridControl)
        ' A right click records the view that has focus and opens the layout menu at the cursor.
        ' The menu opens only when that view is a GridView.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            clickedGridView = TryCast(grid.FocusedView, GridView)
            If clickedGridView IsNot Nothing Then
                cmsGrid.Show(Control.MousePosition)
            End If
        End If
    End Sub

End Class
