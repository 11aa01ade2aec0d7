Imports System.Data.SqlClient

''' <summary>
''' Uploads a saved member sale (or refund) to the InCard host. An approved upload stores the
''' approval number on the bill; a failed one marks the bill for the upload screen to send again.
''' </summary>
Public Module InCardSalesUpload

    ''' <summary>dr holds DocumentNo, DocumentTime, InCardNo, NetAmount, RefundReceiptNo and PointCollect of the bill.</summary>
    Public Sub IncardSales(ByVal dr As DataRow)
        Dim sDocumentNo As String = dr("DocumentNo").ToString
        Dim result As String = ""
        Try
            Dim mngr As New SmartIncardManager
            If frmMain.NewSmartInCard.SesCode = "" Then mngr.DoLogin(frmMain.NewSmartInCard)
            frmMain.NewSmartInCard.CardNo = dr("InCardNo").ToString
            Dim dtDetail As DataTable = FuncLib.OpenSql("Select * from AcCSD where DocumentNo = " & FuncLib.stQuotedStr(sDocumentNo))
            Dim sProductList As String = frmMain.NewSmartInCard.BuildProductList(dtDetail)
            Dim dAmount As Double = Math.Abs(CDbl(dr("NetAmount")))
            Dim dPoint As Decimal = If(IsDBNull(dr("PointCollect")), 0D, CDec(dr("PointCollect")))
            Dim dTime As DateTime = If(IsDBNull(dr("DocumentTime")), Now, CDate(dr("DocumentTime")))
            If dr("RefundReceiptNo").ToString = "" Then
                result = mngr.DoSales_With_TrxDateTime(frmMain.NewSmartInCard, sDocumentNo, dAmount, "2", 0, dPoint, "", dTime, sProductList, "")
            Else
                result = mngr.DoRefunds_With_TrxDateTime(frmMain.NewSmartInCard, sDocumentNo, dAmount, "2", 0, dPoint, dTime, sProductList, "")
            End If
            Dim ds As New DataSet()
            ds.ReadXml(New IO.StringReader(result))
            Dim answer As DataRow = ds.Tables(0).Rows(0)
            If answer("Status").ToString = "BALANCE" Or answer("Status").ToString = "COMPLETE" Then
                SaveUploadResult(sDocumentNo, "Update AcCSM Set InCardSaleApprovalNo = @Result, InCardIsUploadFailed = 'N' Where DocumentNo = @DocumentNo",
                                 answer("ApprovalNo").ToString)
                Exit Sub
            End If
        Catch ex As Exception
            result = result & " " & ex.Message
        End Try
        SaveUploadResult(sDocumentNo, "Update AcCSM Set InCardIsUploadFailed = 'Y', InCardUploadFailedLog = @Result Where DocumentNo = @DocumentNo", result)
    End Sub

    Private Sub SaveUploadResult(ByVal sDocumentNo As String, ByVal sSql As String, ByVal sResult As String)
        Using conn As New SqlConnection(frmLogin.ConnectionString), cmd As New SqlCommand(sSql, conn)
            cmd.Parameters.AddWithValue("@Result", sResult)
            cmd.Parameters.AddWithValue("@DocumentNo", sDocumentNo)
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
