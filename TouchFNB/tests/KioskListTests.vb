Imports System.Windows.Forms
Imports Xunit

''' <summary>The stock pick list (frmKioskDetail) as the point redemption screens use it: its grid shows the
''' stock table, a double-click confirms the focused row, and the caller reads that row's cells.</summary>
Public Class KioskListTests

    ''' <summary>
    ''' Point is typed Decimal, so the 15D written in the second test compares equal to the cell's
    ''' boxed value. Row 1 ("Rice") is the one the first test focuses.
    ''' </summary>
    Private Shared Function StockTable() As DataTable
        Dim dt As New DataTable()
        dt.Columns.Add("Code") : dt.Columns.Add("Description") : dt.Columns.Add("Barcode")
        dt.Columns.Add("Point", GetType(Decimal)) : dt.Columns.Add("StockIsSerialNumber")
        dt.Rows.Add("S1", "Soap", "111", 10D, "N")
        dt.Rows.Add("S2", "Rice", "222", 20D, "Y")
        Return dt
    End Function

    ''' <summary>
    ''' Find searches all nested controls, and Single throws unless exactly one control is named
    ''' grdKiosk.
    ''' </summary>
    Private Shared Function Grid(f As Form) As DevExpress.XtraGrid.GridControl
        Return CType(f.Controls.Find("grdKiosk", True).Single(), DevExpress.XtraGrid.GridControl)
    End Function

    <Fact>
    Public Sub DoubleClickConfirmsTheFocusedStock()
        Using f As New TouchFNB.frmKioskDetail()
            Dim dt = StockTable()
            Dim grd = Grid(f)
            Dim gv = CType(grd.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            f.Show()
            grd.DataSource = dt
            CType(f.Controls.Find("ToolStripMain", True).Single(), ToolStrip).Items("btnSave").Visible = True
            Assert.Equal(2, gv.RowCount)

            Dim focusChanges As New List(Of Integer)
            AddHandler gv.FocusedRowChanged, Sub(s, e) focusChanges.Add(e.FocusedRowHandle)
            ' Moving the focus from the first row to handle 1 must raise FocusedRowChanged exactly
            ' once. The focused row must be the second DataTable row itself (Assert.Same), which
            ' is the row object the caller reads.
            gv.FocusedRowHandle = 1
            Assert.Equal({1}, focusChanges.ToArray())
            Assert.Equal("Rice", gv.GetFocusedRowCellValue("Description").ToString())
            Assert.Same(dt.Rows(1), gv.GetFocusedDataRow())

            ' The grid control has one DataGridView child. Its protected OnDoubleClick is reached
            ' by reflection on Control, and the form must end with DialogResult.OK.
            Dim rows = grd.Controls.OfType(Of DataGridView)().Single()
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(rows, {EventArgs.Empty})
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub CellWritesReachTheRowAndRaiseCellValueChanged()
        Using f As New TouchFNB.frmKioskDetail()
            Dim dt = StockTable()
            Dim grd = Grid(f)
            Dim gv = CType(grd.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            grd.DataSource = dt
            Dim changed As New List(Of String)
            AddHandler gv.CellValueChanged, Sub(s, e) changed.Add($"{e.RowHandle}:{e.Column.FieldName}={e.Value}")
            ' Writing through the view changes DataTable row 0 directly and raises
            ' CellValueChanged once. The value 15D formats as "15" in the recorded
            ' "handle:field=value" string.
            gv.SetRowCellValue(0, "Point", 15D)
            Assert.Equal(15D, dt.Rows(0)("Point"))
            Assert.Equal({"0:Point=15"}, changed.ToArray())
        End Using
    End Sub
End Class
