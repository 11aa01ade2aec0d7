' Copies per-stock balances for the default counter location from a remote server into the local
' AcStkBalanceSync table. The sync click connects and logs in through the shared SmartIMSSocket
' instance, then finds the location's company. It then runs one aggregate query and replaces each
' stock's local row, updating ProgressPanel as it goes. The login must come before every
' SmartCommand.
Imports SmartIMSConnectionLib
Imports System.Text
Imports System.Windows.Forms
Public Class frmSyncStockBalance

    Private Sub btnSyncNow_Click(sender As Object, e As EventArgs) Handles btnSyncNow.Click
        Dim msg As New SmartIMSConnectionLib.SmartAccErrMsgList
        Try
            ' A failed connect or login disposes the form and stops, since every later query needs
            ' this session.
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
        Catch ex As Exception
            CatchError(30022, "Failed to connect to server. Process Abort!", ex.Message.ToString)
            Me.Dispose()
            Exit Sub
        End Try

        Dim cmd As New SmartIMSConnectionLib.SmartCommand("Select AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s")
        cmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
        Dim dt As DataTable = cmd.ExecuteDataTable(msg)
        ' Query errors are reported and the form stays open.
        If msg.Count > 0 Then
            CatchError(99000, "Query-Error", msg.Text)
            Exit Sub
        End If
        Dim sCompanyID As String
        ' With no location row, sCompanyID stays Nothing, which VB compares as equal to
        ' String.Empty, so the Else branch reports that there is nothing to sync.
        If dt.Rows.Count > 0 Then
            sCompanyID = dt.Rows(0).Item(0).ToString
        End If

        If sCompanyID <> String.Empty Then
            ProgressPanel.Description = "Synchronize Stock balance Record ......"

            Dim sSQL As New Text.StringBuilder
            sSQL.AppendLine("SELECT a.AcStockID, b.TotalQty")
            ' Each quantity is scaled to the root UOM by ufnStockRootUOMRate before summing, and
            ' the outer filter keeps only the base-UOM company row, so each stock appears once.
            sSQL.AppendLine("FROM AcStockCompany a JOIN (SELECT x.AcCompanyID, x.AcStockID, SUM(dbo.ufnStockRootUOMRate(x.AcCompanyID, x.AcStockID, x.AcStockUOMID) * x.BalanceQuantity) as TotalQty")
            sSQL.AppendLine("FROM AcStockBalanceLocation x")
            sSQL.AppendLine("WHERE x.AcLocationID = @AcLocationID#s AND x.AcCompanyID = @AcCompanyID#s ")
            sSQL.AppendLine("GROUP BY x.AcCompanyID, x.AcStockID) as b")
            sSQL.AppendLine("ON b.AcCompanyID = a.AcCompanyID AND b.AcStockID = a.AcStockID")
            sSQL.AppendLine("WHERE a.AcCompanyID = @AcCompanyID#s AND a.AcStockUOMID = a.AcStockUOMIDBaseID")

            Dim acCmd As New SmartIMSConnectionLib.SmartCommand()
            Dim FinTb As DataTable

            acCmd.SetCommand(sSQL.ToString)
            acCmd.SetParameter("AcCompanyID", sCompanyID)
            acCmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)

            FinTb = acCmd.ExecuteDataTable(msg)
            If msg.Count > 0 Then
                CatchError(99000, "Query-Error", msg.Text)
                Exit Sub
            End If
            If FinTb.Rows.Count > 0 Then
                For i As Integer = 0 To FinTb.Rows.Count - 1
                    ProgressPanel.Description = "Synchronize Stock balance Record " & (i + 1).ToString & " of " & FinTb.Rows.Count.ToString

                    ' Deleting before inserting keeps one sync row per StockId; a NULL total stays
                    ' NULL, and the invariant culture keeps a dot as the decimal separator.
                    OpenSql("Delete From AcStkBalanceSync where StockId = " & stQuotedStr(FinTb.Rows(i)("AcStockId")))
                    OpenSql("Insert Into AcStkBalanceSync (StockId,Balance,SyncDate) values(" & stQuotedStr(FinTb.Rows(i)("AcStockId")) & "," & If(IsDBNull(FinTb.Rows(i)("TotalQty")), "NULL", Convert.ToString(FinTb.Rows(i)("TotalQty"), System.Globalization.CultureInfo.InvariantCulture)) & ",Getdate())")

                    ' Lets the form repaint the progress text between rows.
                    Application.DoEvents()
                Next
                ProgressPanel.Description = "Synchronize Stock balance Record Completed"
                ' This is only reached when rows were written; an empty result leaves the form
                ' open.
                Me.Dispose()
            End If
        Else
            ProgressPanel.Description = " No Stock to Sync"
            Exit Sub
        End If


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub
End Class
