' Handles terminal selection on the retrieve form and checks whether a held bill or document is
' tied to a payment link or a Lalamove delivery. Choosing a terminal sets TerminalConnectionStr
' from the matching row of drConnectionSuccessList and then triggers a refresh.
' bIsAllowRetrieveTerminalHoldBill queries that terminal database, so a terminal must be selected
' first. IsPaymentLinkOrLalamoveAttached queries the default FuncLib connection instead and
' reports any blocking link in a dialog.
Imports DevExpress.XtraGrid.Columns
Imports SmartAccLibrary

Partial Public Class frmRetrieve
    Inherits System.Windows.Forms.Form

#Region "Private Variables"
#End Region

    Private Sub cboTerminal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTerminal.SelectedIndexChanged
        ' Resetting first ensures that a terminal with no matching row leaves an empty connection
        ' string instead of the previously selected terminal's one.
        TerminalConnectionStr = ""
        For Each row In drConnectionSuccessList
            If cboTerminal.Text = row("TerminalID").ToString Then
                ' Builds a SQL Server connection string from the terminal row's instance,
                ' database, user and password columns; the first matching TerminalID wins.
                TerminalConnectionStr = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};",
                row("POSDatabaseInstance"), row("POSDatabaseName"), row("POSDatabaseUsername"), row("POSDatabasePassword"))
                Exit For
            End If
        Next row
        ' Reloads the data immediately against the newly chosen terminal's database.
        btnRefresh.PerformClick()
    End Sub

    Private Sub cboTerminal_Click(sender As Object, e As EventArgs) Handles cboTerminal.Click
        ' The terminal list is loaded lazily on the first click and is not reloaded once it has
        ' items.
        If cboTerminal.Items.Count = 0 Then
            LoadTerminalList()
        End If
    End Sub

#Region "Methods"
    ''' <summary>
    ''' Returns True only when the document has no payment-link row and no Lalamove document row in
    ''' the terminal database; any row blocks retrieval, whatever its status.
    ''' </summary>
    Private Function bIsAllowRetrieveTerminalHoldBill(sDocumentNo As String) As Boolean
        Dim returnValResult As Boolean = True

        Dim param As String = "select * From AcCSMRazerDirectPaymentLink where DocumentNo=" & FuncLib.stQuotedStr(sDocumentNo)
        Dim dtPaymentLink As DataTable = FuncLib.OpenSql(Me.TerminalConnectionStr, param)

        If dtPaymentLink.Rows.Count > 0 Then
            returnValResult = False
        Else
            Dim param_Lalamove As String = "select * from AcLalamoveDODocumentNo where DocumentNo=" & FuncLib.stQuotedStr(sDocumentNo)
            Dim dtLalamove As DataTable = FuncLib.OpenSql(Me.TerminalConnectionStr, param_Lalamove)
            If dtLalamove.Rows.Count > 0 Then
                returnValResult = False
            End If
        End If

        Return returnValResult
    End Function

    Private Function IsPaymentLinkOrLalamoveAttached(sDocumentNo As String) As Boolean
        Dim returnValue As Boolean = False
        ' Only links that are not deleted, do not have status '11' and have not yet expired count,
        ' unlike the unfiltered check in bIsAllowRetrieveTerminalHoldBill.
        Dim param As String = "select * From AcCSMRazerDirectPaymentLink where DocumentNo=" & FuncLib.stQuotedStr(sDocumentNo) & " and  PaymentStatus Not In ('DELETED','11') and PaymentLinkExpiredDateTime > " & FuncLib.stSqlDateTime(Now)
        Dim dtPaymentLink As DataTable = FuncLib.OpenSql(param)

        ' The payment-link check takes precedence; when it matches, the Lalamove query is skipped,
        ' so at most one message is shown.
        If dtPaymentLink.Rows.Count > 0 Then
            FuncLib.ShowWaitDialog("Payment Link Attached, not allow to Delete!", True, "")
            returnValue = True
        Else
            ' A Lalamove delivery blocks deletion only while its status is neither EXPIRED nor
            ' CANCELED.
            param = "SELECT *  FROM AcLalamoveDeliveryOrderM a left join AcLalamoveDODocumentNo b on a.AcLalamoveGUID = b.AcLalamoveGuid  where b.DocumentNo=" & FuncLib.stQuotedStr(sDocumentNo) & " and a.DeliveryStatus not in ('EXPIRED','CANCELED')"
            Dim dtLalamove As DataTable = FuncLib.OpenSql(param)
            If dtLalamove.Rows.Count > 0 Then
                FuncLib.ShowWaitDialog("Lalamove Quoted, not allow to Delete!", True, "")
                returnValue = True
            End If
        End If

        Return returnValue
    End Function
#End Region
End Class
