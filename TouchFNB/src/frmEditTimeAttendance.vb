''' <summary>
''' Lets a user list one staff code's time-attendance swipes within a chosen date range and correct
''' the selected record's clock-in time, clock-out time or both. On load, the code is copied from
''' frmTimeAttendance and the range defaults to today. OK and each correction call GenerateData,
''' which refills LookUpDataSet.AcTimeAttend so the bound list matches the database. Each correction
''' stamps the server's time as the edit date and marks the row unsynced.
''' </summary>
Public Class frmEditTimeAttendance

    Private Sub frmEditTimeAttendance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpStaTime.Value = Date.Today
        ' The end is one second before tomorrow's midnight, e.g. 00:00:00 to 23:59:59 today, so
        ' the inclusive Between covers the whole day.
        dtpEndTime.Value = DateAdd(DateInterval.Second, -1, DateAdd(DateInterval.Day, 1, Date.Today))
        lblName.Text = frmTimeAttendance.txtCode.Text
        rdUpdateFrom.Checked = True
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub frmEditTimeAttendance_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        GenerateData()
    End Sub

    Private Sub GenerateData()
        Dim sSql As String
        sSql = "Select * From AcTimeAttend Where Code =@Code" & _
               " And SwapDate Between " & stSqlDateTime(dtpStaTime.Value) & " And " & stSqlDateTime(dtpEndTime.Value)
        ' Clearing first stops rows from an earlier range lingering after the fill.
        LookUpDataSet.AcTimeAttend.Clear()
        Dim da As New SqlClient.SqlDataAdapter(sSql, frmLogin.ConnectionString)
        da.SelectCommand.Parameters.AddWithValue("@Code", lblName.Text.Trim)
        da.Fill(LookUpDataSet.AcTimeAttend)
        da.Dispose()
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Dim sSql, sSql1 As String
        Dim dr As DataRow
        ' With no row selected there is nothing to update.
        If BSAcTimeAttend.Current Is Nothing Then Exit Sub
        dr = CType(BSAcTimeAttend.Current, DataRowView).Row
        Dim dts As DataTable = OpenSql("Select GetDate() As ServerDate")
        sSql = String.Empty : sSql1 = String.Empty
        If rdUpdateFrom.Checked = True Then
            sSql = "Update AcTimeAttend Set SwapTimeIn=" & stSqlDateTime(dtpUpdateTimeFrom.Value) & " , SwapDate=" & stSqlDateTime(dtpUpdateTimeFrom.Value)
        ElseIf rdUpdateTo.Checked = True Then
            sSql = "Update AcTimeAttend Set SwapTimeOut=" & stSqlDateTime(dtpUpdateTimeTo.Value)
        Else
            sSql = "Update AcTimeAttend Set SwapTimeIn=" & stSqlDateTime(dtpUpdateTimeFrom.Value) & ",  SwapTimeOut=" & stSqlDateTime(dtpUpdateTimeTo.Value) & " , SwapDate=" & stSqlDateTime(dtpUpdateTimeFrom.Value)
        End If
        If rdUpdateTo.Checked = True Or rdUpdateBoth.Checked = True Then
            ' AcPersonal's last swipe moves to the new out time only when the record had no
            ' clock-out yet.
            If IsDBNull(dr.Item("SwapTimeOut")) Then
                sSql1 = " Update AcPersonal Set LastSwapDate=" & stSqlDateTime(dtpUpdateTimeTo.Value) & ",SwapType='OUT' Where Code=" & stQuotedStr(dr.Item("Code").ToString)
            End If
        End If
        ' The row is found by code plus the selected row's original SwapTimeIn date (style 101)
        ' and time to the second (style 108), because no key column is used.
        sSql = sSql & ",IsSync='N', Editby=" & stQuotedStr(frmLogin.sCashier) & ",EditDate=" & stSqlDateTime(CDate(dts.Rows(0).Item("ServerDate"))) & _
                         " Where Code =" & stQuotedStr(dr.Item("Code").ToString) & " And Convert(char(10), SwapTimeIn, 101)=Convert(char(10),cast(" & stSqlDateTime(CDate(dr.Item("SwapTimeIn"))) & " as Datetime),101)" & _
                         " And Convert(char(10), SwapTimeIn, 108)=Convert(char(10),cast(" & _
                         stSqlDateTime(CDate(dr.Item("SwapTimeIn"))) & " as Datetime),108)"
        ' Both updates run as one batch through ExecSQL.
        sSql = sSql & sSql1
        ExecSQL(sSql)
        GenerateData()
    End Sub
End Class
