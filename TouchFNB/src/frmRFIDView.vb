' Shows a supplied RFID table in a grid, headed by the stock ID and notes of a given row, and
' closes as a modal dialog. Escape or the Close button returns No, and Ctrl+O returns OK, so the
' caller branches on DialogResult.
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json

Public Class frmRFIDView
    Private StockID As String
    Private UOMID As String
    Private StockDescription As String
    Private dRowCSD As DataRow
    Private SearchID As String
    Private MyDataTable As DataTable
    Private dtResult As New DataTable
    Private bIsRefund As Boolean = False
    Private MyRefundTable As DataTable
    Public FOutputTable As New DataTable

    ''' <summary>
    ''' Closing here reports No, the same result as Escape, so the caller handles it as a cancel.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.No
        Me.Close()
    End Sub

    Private Sub frmSerialNumberMultiSelect_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.No
            Me.Close()
            Exit Sub
        End If
        ' ModifierKeys holds the full modifier state, so equality means Ctrl alone: Ctrl+Shift+O
        ' does not confirm.
        If e.KeyCode = Keys.O AndAlso Control.ModifierKeys = Keys.Control Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Repeats the form's shortcuts so they also work while the grid view has focus.
    ''' </summary>
    Private Sub gvKiosk_KeyDown(sender As Object, e As KeyEventArgs) Handles gvKiosk.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.DialogResult = DialogResult.No
            Me.Close()
            Exit Sub
        End If
        If e.KeyCode = Keys.O AndAlso Control.ModifierKeys = Keys.Control Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Exit Sub
        End If
    End Sub
    Private Sub LoadData()

    End Sub
    ''' <summary>
    ''' The grid is bound to the caller's own table, not a copy. The row must have StockID and Notes
    ''' columns, or Item throws.
    ''' </summary>
    Public Sub New(paramCSDCurDataRow As DataRow, paramMyRFIDDataTable As DataTable)
        InitializeComponent()
        grdKiosk.DataSource = paramMyRFIDDataTable
        dRowCSD = paramCSDCurDataRow
        lblStockID.Text = dRowCSD.Item("StockID").ToString()
        lblDescription.Text = dRowCSD.Item("Notes").ToString()

    End Sub


    Private Sub gvKiosk_CustomDrawFooterCell(sender As Object, e As FooterCellCustomDrawEventArgs) Handles gvKiosk.CustomDrawFooterCell

    End Sub


End Class
