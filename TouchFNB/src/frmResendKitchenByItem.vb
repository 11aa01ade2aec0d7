Imports System.Data.SqlClient

''' <summary>
''' Resends chosen lines of a bill to their kitchen printers: the ticked lines are marked unprinted
''' and PrintMulti prints them again, as frmResendKitchen does for a whole printer.
''' </summary>
Public Class frmResendKitchenByItem
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receipt whose lines are listed. It must be set before the form is shown, because Load reads
    ''' it once to fill the grid.
    ''' </summary>
    Public sReceiptNo As String = ""

    Friend WithEvents grdItems As New DataGridView
    Friend WithEvents btnSend As New Button
    Friend WithEvents btnClose As New Button
    ''' <summary>
    ''' Holds the bill's lines for the grid. The Selected column exists only here; it is made by the
    ''' query and is never written back to AcCSD.
    ''' </summary>
    Private dtItems As New DataTable

    Sub New()
        Me.SuspendLayout()
        grdItems.SetBounds(12, 12, 600, 360)
        grdItems.AllowUserToAddRows = False
        grdItems.AllowUserToDeleteRows = False
        grdItems.RowHeadersVisible = False
        grdItems.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        grdItems.Font = New Font("Arial", 11.0!)
        btnSend.Text = "Send"
        btnSend.SetBounds(12, 384, 140, 50)
        btnClose.Text = "Close"
        btnClose.DialogResult = DialogResult.Cancel
        btnClose.SetBounds(472, 384, 140, 50)
        Me.Controls.AddRange({grdItems, btnSend, btnClose})
        Me.CancelButton = btnClose
        Me.ClientSize = New Size(624, 446)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Name = "frmResendKitchenByItem"
        Me.Text = "Resend Kitchen by Item"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

    Private Sub frmResendKitchenByItem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every row starts unticked through the constant bit column. Only lines assigned a printer
        ' (Printer > 0) are listed, in ItemNo order.
        Using da As New SqlDataAdapter("Select Cast(0 as bit) as Selected, ItemNo, StockID, Notes, UomQty, Printer From AcCSD Where DocumentNo = @DocumentNo and Printer > 0 Order by ItemNo", frmLogin.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@DocumentNo", sReceiptNo)
            da.Fill(dtItems)
        End Using
        ' The tick column is the only one that can be edited.
        For Each col As DataColumn In dtItems.Columns
            ' The bound grid follows the DataColumn ReadOnly flags, so only the tick box can be
            ' edited.
            col.ReadOnly = col.ColumnName <> "Selected"
        Next
        grdItems.DataSource = dtItems
    End Sub

    Private Sub btnSend_Click(sender As Object, e As EventArgs) Handles btnSend.Click
        ' Commits the cell being edited, so a tick clicked just before Send is counted by the
        ' Select below.
        grdItems.EndEdit()
        Dim rows() As DataRow = dtItems.Select("Selected = True")
        If rows.Length = 0 Then
            ShowWaitDialog("Please select the items to resend.", True)
            Exit Sub
        End If
        Try
            Using cn As New SqlConnection(frmLogin.ConnectionString)
                cn.Open()
                For Each dr As DataRow In rows
                    ' Each update matches on DocumentNo and ItemNo. If one ItemNo appears on
                    ' several rows of the receipt, all of those rows are reset.
                    Using cmd As New SqlCommand("Update AcCSD Set isPrint = 'N' Where DocumentNo = @DocumentNo and ItemNo = @ItemNo", cn)
                        cmd.Parameters.AddWithValue("@DocumentNo", sReceiptNo)
                        cmd.Parameters.AddWithValue("@ItemNo", dr("ItemNo"))
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
            ' Runs only after every update has succeeded. If any step throws, CatchError logs it
            ' and the form stays open.
            PrintMulti(sReceiptNo)
            Me.Close()
        Catch ex As Exception
            CatchError(50093, "Error Resend Order to Kitchen Printers", ex.Message, "")
        End Try
    End Sub

End Class
