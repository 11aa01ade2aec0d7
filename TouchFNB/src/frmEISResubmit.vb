Imports System.Data.SqlClient

''' <summary>
''' Resubmits bills of one business date to the MyEG EIS link: the ticked bills are handed to
''' EIS.SubmitData again, as the payment screen does for each new sale.
''' </summary>
Public Class frmEISResubmit
    Inherits System.Windows.Forms.Form

    Friend WithEvents dtpDate As New DateTimePicker
    Friend WithEvents btnSearch As New Button
    Friend WithEvents grdBills As New DataGridView
    Friend WithEvents btnResubmit As New Button
    Friend WithEvents btnClose As New Button
    ''' <summary>
    ''' Replaced by each search; Resubmit reads the ticks from whichever table is currently bound to
    ''' the grid.
    ''' </summary>
    Private dtBills As New DataTable

    Sub New()
        Me.SuspendLayout()
        dtpDate.Font = New Font("Arial", 12.0!)
        dtpDate.Format = DateTimePickerFormat.Custom
        dtpDate.CustomFormat = "dd-MM-yyyy"
        dtpDate.SetBounds(12, 12, 200, 30)
        btnSearch.Text = "Search"
        btnSearch.SetBounds(222, 10, 120, 34)
        grdBills.SetBounds(12, 52, 640, 360)
        grdBills.AllowUserToAddRows = False
        grdBills.AllowUserToDeleteRows = False
        grdBills.RowHeadersVisible = False
        grdBills.Font = New Font("Arial", 11.0!)
        btnResubmit.Text = "Resubmit"
        btnResubmit.SetBounds(12, 424, 140, 50)
        btnClose.Text = "Close"
        btnClose.DialogResult = DialogResult.Cancel
        btnClose.SetBounds(512, 424, 140, 50)
        Me.Controls.AddRange({dtpDate, btnSearch, grdBills, btnResubmit, btnClose})
        Me.CancelButton = btnClose
        Me.ClientSize = New Size(664, 486)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Name = "frmEISResubmit"
        Me.Text = "EIS Resubmit"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Load sets the date to today and then runs the search, so the grid opens listing today's
    ''' bills.
    ''' </summary>
    Private Sub frmEISResubmit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpDate.Value = Today
        btnSearch_Click(Nothing, Nothing)
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        dtBills = New DataTable
        ' Selected starts as an unticked bit column. The date range is half-open, so any time on
        ' the chosen day is included: picking 05-03-2024 gives DocumentDate from 05-03-2024 00:00
        ' up to, but not including, 06-03-2024 00:00.
        Using da As New SqlDataAdapter("Select Cast(0 as bit) as Selected, DocumentNo, DocumentDate, DocumentTime, Amount, Discount, CentBalance From AcCSM Where DocumentDate >= @FromDate and DocumentDate < @ToDate Order by DocumentNo", frmLogin.ConnectionString)
            da.SelectCommand.Parameters.AddWithValue("@FromDate", dtpDate.Value.Date)
            da.SelectCommand.Parameters.AddWithValue("@ToDate", dtpDate.Value.Date.AddDays(1))
            da.Fill(dtBills)
        End Using
        ' Every column except Selected is made read-only, so the user can only tick or untick
        ' bills.
        For Each col As DataColumn In dtBills.Columns
            col.ReadOnly = col.ColumnName <> "Selected"
        Next
        grdBills.DataSource = dtBills
    End Sub

    Private Sub btnResubmit_Click(sender As Object, e As EventArgs) Handles btnResubmit.Click
        ' Ends any cell edit still in progress, so a tick that was just clicked is committed
        ' before dtBills is searched.
        grdBills.EndEdit()
        Dim rows() As DataRow = dtBills.Select("Selected = True")
        ' With nothing ticked, only a message is shown and no bill is sent.
        If rows.Length = 0 Then
            ShowWaitDialog("Please select the bills to resubmit.", True)
            Exit Sub
        End If
        ' Bills are sent one call at a time, by DocumentNo only, in the grid's DocumentNo order.
        ' The count shown afterwards is the number of ticked rows, not a count of calls that
        ' succeeded.
        For Each dr As DataRow In rows
            EIS.SubmitData(dr("DocumentNo").ToString)
        Next
        ShowWaitDialog(rows.Length & " bill(s) resubmitted.", True)
    End Sub

End Class
