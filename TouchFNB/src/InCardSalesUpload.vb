Imports Newtonsoft.Json.Linq

''' <summary>
''' Sends one completed member sale (an AcCSM row: DocumentNo, DocumentDate, DocumentTime, InCardNo,
''' NetAmount, PointCollect, RefundReceiptNo; by default the bill on frmMain) to InCard, as a sale
''' or, for a refund receipt, as a refund. The approval and point balances go back on the AcCSM row; a rejected sale is marked
''' InCardIsUploadFailed with the reply kept in InCardUploadFailedLog.
''' </summary>
Public Module InCardSalesUpload
    Public Function IncardSales(Optional ByVal dr As DataRow = Nothing) As Boolean
        If dr Is Nothing Then dr = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim sm As New SmartIncardManager
        If frmMain.NewSmartInCard.SesCode = "" Then sm.DoLogin(frmMain.NewSmartInCard)
        If frmMain.NewSmartInCard.SesCode = "" Then Return False

        frmMain.NewSmartInCard.CardNo = dr("InCardNo").ToString
        Dim dTrxTime As DateTime = CDate(dr("DocumentDate")).Date.Add(CDate(dr("DocumentTime")).TimeOfDay)
        Dim sResult As String
        If dr("RefundReceiptNo").ToString = "" Then
            sResult = sm.DoSales_With_TrxDateTime(frmMain.NewSmartInCard, dr("DocumentNo").ToString, CDbl(dr("NetAmount")), "2", 0, CDec(dr("PointCollect")), "", dTrxTime, "", "")
        Else
            sResult = sm.DoRefunds_With_TrxDateTime(frmMain.NewSmartInCard, dr("DocumentNo").ToString, Math.Abs(CDbl(dr("NetAmount"))), "2", 0, Math.Abs(CDec(dr("PointCollect"))), dTrxTime, "", "")
        End If
        If sResult = "" Then Return False

        Dim reply As JObject = JObject.Parse(sResult)
        Dim cmd As SmartPOSCommand
        If reply("Status").ToString = "COMPLETE" Then
            cmd = New SmartPOSCommand("Update AcCSM Set InCardSaleApprovalNo = @ApprovalNo#s, InCardOpenPointBalance = @OpenPoint#n, InCardPointCollect = @PointCollect#n, InCardPointBalance = @PointBalance#n, InCardIsUploadFailed = 'N' Where DocumentNo = @DocumentNo#s")
            cmd.SetParameter("ApprovalNo", reply("ApprovalNo").ToString, True)
            cmd.SetParameter("OpenPoint", CDec(reply("OpenPointBalance")))
            cmd.SetParameter("PointCollect", CDec(reply("PointCollect")))
            cmd.SetParameter("PointBalance", CDec(reply("PointBalance")))
            ' The payment uploads its bill before saving it: the row itself takes the approval, as the update finds no row yet.
            If dr.RowState = DataRowState.Added Then
                dr("InCardSaleApprovalNo") = reply("ApprovalNo").ToString
                dr("InCardOpenPointBalance") = CDec(reply("OpenPointBalance"))
                dr("InCardPointCollect") = CDec(reply("PointCollect"))
                dr("InCardPointBalance") = CDec(reply("PointBalance"))
            End If
        Else
            cmd = New SmartPOSCommand("Update AcCSM Set InCardIsUploadFailed = 'Y', InCardUploadFailedLog = @Log#s Where DocumentNo = @DocumentNo#s")
            cmd.SetParameter("Log", sResult, True)
        End If
        cmd.SetParameter("DocumentNo", dr("DocumentNo").ToString, True)
        cmd.ExecuteNonQueryCommand()
        Return reply("Status").ToString = "COMPLETE"
    End Function
End Module
