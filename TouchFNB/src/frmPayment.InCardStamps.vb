' Works out the stamp-card movements for the sale being paid and sends them to the InCard service
' through SmartIncardManager, recording each movement in AcCSMINCardStampTrx.
' DoIncardGetStampTransaction reads the sale lines in frmMain.FNBDataSet.AcCSD and maps each line
' to its active stamp rule. It nets the quantities per stamp, then passes negative totals to
' IncardGetStampVoid and positive totals to IncardGetStamp as JSON arrays. Both helpers use the
' member row selected in frmMain.BSAccsm and the session in frmMain.NewSmartInCard, and they log
' in only when no session code is held. The void always runs first, and a failed void stops the
' earning call.
Imports TouchFNB.FNBDataSetTableAdapters
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Vlc.DotNet.Core
Imports System.Web.HttpUtility
Imports DPUruNet
Imports RockeyMyKad
Imports System.Security.Cryptography
Imports System.Math
Partial Class frmPayment
    Inherits System.Windows.Forms.Form

    Private Function DoIncardGetStampTransaction(Optional ByVal sRefundReceipt As String = "") As Boolean
        ' Returns True so payment can continue when no stamp programme exists or no stock item
        ' earns stamps, which skips the per-line queries below.
        If OpenSql("Select top 1 AcInCardStampId from AcInCardStamp ").Rows.Count <= 0 Then Return True
        If OpenSql("Select top 1 AcInCardStampId from AcInCardStampStockAs Where EarnQuantity > 0").Rows.Count <= 0 Then Return True
        Dim dtCount As DataTable
        Dim dtRedeem As DataTable
        Dim dtIssue As DataTable

        ' All three tables have the same StampId/EarnQuantity shape. dtCount holds one row per
        ' sale line, dtRedeem holds the positive per-stamp totals and dtIssue holds the negative
        ' ones.
        dtCount = New DataTable
        dtRedeem = New DataTable
        dtIssue = New DataTable


        dtCount.Columns.Add("StampId", GetType(System.String))
        dtCount.Columns.Add("EarnQuantity", GetType(System.Int32))

        dtRedeem.Columns.Add("StampId", GetType(System.String))
        dtRedeem.Columns.Add("EarnQuantity", GetType(System.Int32))

        dtIssue.Columns.Add("StampId", GetType(System.String))
        dtIssue.Columns.Add("EarnQuantity", GetType(System.Int32))

        For Each dr As DataRow In frmMain.FNBDataSet.AcCSD.Rows
            If dr.RowState <> DataRowState.Deleted Then
                ' Only lines with a barcode and both a stock id and a UOM can be matched to a
                ' stamp rule. Other lines earn nothing.
                If dr("Barcode").ToString <> "" And dr.RowState <> DataRowState.Deleted Then
                    If Not IsDBNull(dr("StockId")) And Not IsDBNull(dr("UOM")) Then
                        ' The rule must be enabled and have a positive EarnQuantity. Today's date,
                        ' with the time removed by the style-101 CONVERT, must fall between
                        ' StampStartDate and StampEndDate.
                        Dim sqlSmart As New SmartPOSCommand("Select a.AcInCardStampId,AcStockId,AcStockUomId,EarnQuantity from AcInCardStampStockAs  a left join AcINCardStamp b on a.AcINCardStampID = b.AcINCardStampID Where CONVERT(datetime, CONVERT(varchar, GETDATE(), 101)) BETWEEN StampStartDate AND StampEndDate and b.StampEnable = 1 and IsNull(EarnQuantity,0) > 0 and AcStockId = @AcStockID#s and AcStockUOMID = @AcStockUOMID#s")
                        sqlSmart.SetParameter("AcStockID", dr("StockID"))
                        sqlSmart.SetParameter("AcStockUOMID", dr("UOM"))
                        Dim GetStampRuleDt As DataTable = sqlSmart.ExecuteDataTable
                        If GetStampRuleDt.Rows.Count > 0 Then
                            ' Only the first matching rule is used. The count is EarnQuantity
                            ' times the line's UomQty, so 2 per unit on 3 units gives 6 and on
                            ' UomQty -1 gives -2. CInt rounds a fractional product.
                            dtCount.Rows.Add(GetStampRuleDt.Rows(0)("AcInCardStampId"), CInt(GetStampRuleDt.Rows(0)("EarnQuantity") * dr("UomQty")))
                        End If
                    End If
                End If
            End If
        Next

        ' ToTable with distinct set to True gives one row per StampId found on the sale.
        Dim GPStamp = dtCount.DefaultView.ToTable(True, "StampId")

        For Each drGroup As DataRow In GPStamp.Rows
            Dim dr = dtCount.Select("StampId = '" & drGroup("StampId") & "'")

            Dim iVar As Integer = 0
            For Each drRow As DataRow In dr
                iVar += drRow("EarnQuantity")
            Next

            ' Netting lets sold and returned lines cancel out. Lines of 6 and -2 give 4, which
            ' goes to dtRedeem; a total of -3 goes to dtIssue; a total of 0 goes to neither.
            If iVar < 0 Then
                ' A negative total is kept for voiding only when the member's stamp info, found by
                ' StampId key, shows a TotalStamp above zero. Otherwise it is dropped.
                Dim Old = frmMain.NewSmartInCard.INcardMemberStampInfo.Rows.Find(drGroup("StampId"))
                If Old IsNot Nothing AndAlso Old("TotalStamp") > 0 Then
                    dtIssue.Rows.Add(drGroup("StampId"), iVar)
                End If
            Else
                If iVar > 0 Then
                    dtRedeem.Rows.Add(drGroup("StampId"), iVar)
                End If
            End If
        Next

        Dim GPdtStampId = GroupBy("StampID", "EarnQuantity", dtCount)

        ' The grouped tables are read below through their StampID and Count columns.
        Dim GPdtRedeem = GroupBy("StampID", "EarnQuantity", dtRedeem)
        Dim GPdtIssue = GroupBy("StampID", "EarnQuantity", dtIssue)

        Dim sStamp As String
        Dim sStampRedeem As String = ""
        Dim sStampIssue As String = ""

        For Each dr As DataRow In GPdtRedeem.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If sStampRedeem <> "" Then
                    sStampRedeem = sStampRedeem & ","
                End If
                ' Builds one JSON object per stamp by hand and sends the quantity as an absolute
                ' value in a string. For example, StampID S1 with Count -3 becomes
                ' {"ID":"S1","Q":"3"}.
                sStampRedeem = sStampRedeem + "{""ID"":""" + dr("StampID") + """" + "," + """" + "Q" + """" + ":" + """" + (If(dr("Count") < 0, dr("Count") * -1, dr("Count"))).ToString + """" + "}"
            End If

        Next
        For Each dr As DataRow In GPdtIssue.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If sStampIssue <> "" Then
                    sStampIssue = sStampIssue & ","
                End If
                sStampIssue = sStampIssue + "{""ID"":""" + dr("StampID") + """" + "," + """" + "Q" + """" + ":" + """" + (If(dr("Count") < 0, dr("Count") * -1, dr("Count"))).ToString + """" + "}"
            End If
        Next


        sStamp = "[" & sStamp & "]"
        sStampRedeem = "[" & sStampRedeem & "]"
        sStampIssue = "[" & sStampIssue & "]"

        ' A failed void returns False before any earning call is made. The earning call's outcome
        ' never changes the return value.
        If GPdtIssue.Rows.Count <> 0 Then
            If Not IncardGetStampVoid(sStampIssue, GPdtIssue, sRefundReceipt) Then Return False
        End If

        If GPdtRedeem.Rows.Count <> 0 Then
            IncardGetStamp(sStampRedeem, GPdtRedeem)
        End If

        Return True
    End Function
    ''' <summary>
    ''' Sends the positive per-stamp totals as earned stamps for the current document. It writes one
    ''' GET row per stamp whatever the outcome, and fills in balances only when the service
    ''' confirmed them.
    ''' </summary>
    Private Sub IncardGetStamp(ByVal sStamp As String, ByVal dtStampCollect As DataTable)
        Dim AcDAdp As New AcCSMINCardStampTrxTableAdapter
        Dim SMI As SmartIncardManager
        Dim SI As SmartIncard
        Try
            SMI = New SmartIncardManager
            SI = New SmartIncard
            Dim sResult As String
            Dim drSelected As DataRow
            ' The member being paid for is the current row of frmMain.BSAccsm. Its documentNO and
            ' Amount go to the service, and its InCardNo becomes the card number.
            drSelected = CType(frmMain.BSAccsm.Current, DataRowView).Row
            If frmMain.NewSmartInCard.SesCode = "" Then
                SMI.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = drSelected("InCardNo")

                ' A stored successful response means the call was already made. If no rows exist
                ' yet for the document, the stored response is replayed to write them; otherwise
                ' the sub exits so no rows are written twice.
                If LoadSuccessResult(drSelected("documentNO"), "IncardGetStamp") <> "NotFound" Then
                    If OpenSql("Select 1 from AcCSMINCardStampTrx where documentno = " & stQuotedStr(drSelected("documentNO"))).Rows.Count <= 0 Then
                        sResult = LoadSuccessResult(drSelected("documentNO"), "IncardGetStamp")
                    Else
                        Exit Sub
                    End If
                Else
                    sResult = SMI.GetStamp(frmMain.NewSmartInCard, drSelected("documentNO"), drSelected("Amount"), sStamp)
                End If

                If sResult <> "" Then
                    Dim dtResultStamp As New DataTable
                    ' The parsed table carries the overall Status and statusMsg in its first row.
                    ' Rows.Find below needs this table to have a primary key on stamp id,
                    ' otherwise it throws and the catch reports it.
                    dtResultStamp = SMI.ReadGetStampJson(sResult, dtStampCollect, False)
                    If dtResultStamp.Rows(0)("Status") = "BALANCE" Or dtResultStamp.Rows(0)("Status") = "COMPLETE" Then
                        ' The response is stored before any rows are saved. If the process stops
                        ' in between, the next call replays the response through the path above.
                        StoreSuccessResult(drSelected("documentNO"), sResult, "IncardGetStamp")
                        For Each DataRow As DataRow In dtStampCollect.Rows
                            If DataRow.RowState <> DataRowState.Deleted Then
                                Dim result As DataRow = dtResultStamp.Rows.Find(DataRow("StampId"))

                                ' A stamp that was sent but is missing from the response is still
                                ' recorded, without opening, balance or approval values, and the
                                ' cashier is warned.
                                If result Is Nothing Then
                                    'NOT FOUND SOMETHING WRONG
                                    Dim newDrError = FNBDataSet.AcCSMINCardStampTrx.NewRow
                                    newDrError.BeginEdit()
                                    newDrError("DocumentNo") = sdocumentNo
                                    newDrError("AcIncardStampID") = DataRow("StampId")
                                    newDrError("InCardTrxType") = "GET"
                                    newDrError("InCardNo") = frmMain.NewSmartInCard.CardNo
                                    newDrError("InCardStamp") = DataRow("Count")
                                    newDrError.EndEdit()
                                    FNBDataSet.AcCSMINCardStampTrx.Rows.Add(newDrError)
                                    ShowWaitDialog("Error Get Stamp Balance,Kindly Contact Vendor", True, "")
                                Else
                                    Dim newDr = FNBDataSet.AcCSMINCardStampTrx.NewRow
                                    newDr.BeginEdit()
                                    newDr("DocumentNo") = sdocumentNo
                                    newDr("AcIncardStampID") = DataRow("StampId")
                                    newDr("InCardTrxType") = "GET"
                                    newDr("InCardNo") = frmMain.NewSmartInCard.CardNo
                                    newDr("InCardOpenStamp") = result("StampOpening")
                                    newDr("InCardStamp") = DataRow("Count")
                                    newDr("InCardStampBalance") = result("StampBalance")
                                    newDr("InCardStampApprovalNo") = result("ApprovalNo")
                                    newDr.EndEdit()
                                    FNBDataSet.AcCSMINCardStampTrx.Rows.Add(newDr)
                                End If
                            End If
                        Next
                        ' One Update call saves every row added in the loop.
                        AcDAdp.Update(FNBDataSet.AcCSMINCardStampTrx)
                    Else
                        'API FAILED
                        For Each DataRow As DataRow In dtStampCollect.Rows
                            Dim newDr = FNBDataSet.AcCSMINCardStampTrx.NewRow
                            newDr.BeginEdit()
                            newDr("DocumentNo") = sdocumentNo
                            newDr("AcIncardStampID") = DataRow("StampId")
                            newDr("InCardTrxType") = "GET"
                            newDr("InCardNo") = frmMain.NewSmartInCard.CardNo
                            newDr("InCardStamp") = DataRow("Count")
                            ' Any status other than BALANCE or COMPLETE counts as a failure. The
                            ' service message is saved on each row, and the raw response is shown
                            ' in frmIncardProcess.
                            newDr("InCardStampFailedUpload") = dtResultStamp.Rows(0)("statusMsg")
                            newDr.EndEdit()
                            FNBDataSet.AcCSMINCardStampTrx.Rows.Add(newDr)
                        Next
                        AcDAdp.Update(FNBDataSet.AcCSMINCardStampTrx)
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = ("INCard Get Stamp")
                        frmIncardProcess.ProcessJsonResult(sResult)
                        ' DoEvents lets the newly shown form paint before control returns.
                        Application.DoEvents()
                    End If
                Else
                    'NO RESULT, STORE LOCAL.
                    For Each DataRow As DataRow In dtStampCollect.Rows
                        ' An empty response keeps the stamps as local GET rows with no approval
                        ' number.
                        Dim newdr = FNBDataSet.AcCSMINCardStampTrx.NewRow
                        newdr.BeginEdit()
                        newdr("DocumentNo") = sdocumentNo
                        newdr("AcIncardStampID") = DataRow("StampId")
                        newdr("InCardTrxType") = "GET"
                        newdr("InCardNo") = frmMain.NewSmartInCard.CardNo
                        newdr("InCardStamp") = DataRow("Count")
                        newdr.EndEdit()
                        FNBDataSet.AcCSMINCardStampTrx.Rows.Add(newdr)
                    Next
                    AcDAdp.Update(FNBDataSet.AcCSMINCardStampTrx)
                End If
            Else
                'LOGIN FAILED.
                For Each DataRow As DataRow In dtStampCollect.Rows
                    ' The card number is not taken from the member row here, so the rows carry
                    ' whatever CardNo the session object already holds.
                    Dim newdr = FNBDataSet.AcCSMINCardStampTrx.NewRow
                    newdr.BeginEdit()
                    newdr("DocumentNo") = sdocumentNo
                    newdr("AcIncardStampID") = DataRow("StampId")
                    newdr("InCardTrxType") = "GET"
                    newdr("InCardNo") = frmMain.NewSmartInCard.CardNo
                    newdr("InCardStamp") = DataRow("Count")
                    newdr.EndEdit()
                    FNBDataSet.AcCSMINCardStampTrx.Rows.Add(newdr)
                Next
                AcDAdp.Update(FNBDataSet.AcCSMINCardStampTrx)
            End If
        Catch ex As Exception
            ' The error is reported and swallowed, so the caller cannot tell that earning failed.
            CatchError(99004, "Member Process Error", "IncardGetStamp() - " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Reverses stamps against a refunded receipt using that receipt's approval number. It returns
    ''' True only when the service did not report FAIL or the reversal was already recorded.
    ''' </summary>
    Private Function IncardGetStampVoid(ByVal sStamp As String, ByVal dtStampCollect As DataTable, ByVal sRefundReceipt As String) As Boolean
        Dim SMI As SmartIncardManager
        Dim SI As SmartIncard
        Dim sApproval As String
        Dim AcDAdp As New AcCSMINCardStampTrxTableAdapter
        Try
            SMI = New SmartIncardManager
            SI = New SmartIncard
            Dim sResult As String
            Dim drSelected As DataRow
            drSelected = CType(frmMain.BSAccsm.Current, DataRowView).Row
            If frmMain.NewSmartInCard.SesCode = "" Then
                ' Unlike IncardGetStamp, the login result replaces frmMain.dtStampTerminalInfo,
                ' which is cleared first.
                frmMain.dtStampTerminalInfo.Clear()
                frmMain.dtStampTerminalInfo = SMI.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then
                ' The first stamp transaction of the refunded receipt supplies the approval number
                ' and card number. When none is found, sApproval stays unset and CardNo keeps its
                ' earlier value.
                Dim dr As DataTable = OpenSql("Select top 1 DocumentNo, InCardNo, InCardStamp , InCardStampApprovalNo ,AcIncardStampId from AcCSMInCardStampTrx where Documentno = " & stQuotedStr(sRefundReceipt))
                If dr.Rows.Count > 0 Then
                    sApproval = dr.Rows(0)("InCardStampApprovalNo").ToString
                    frmMain.NewSmartInCard.CardNo = dr.Rows(0)("InCardNo")
                End If
                ' Uses the same replay rule as IncardGetStamp but under the IncardGetStampRefund
                ' key. A document that is already recorded counts as success.
                If LoadSuccessResult(drSelected("documentNO"), "IncardGetStampRefund") <> "NotFound" Then
                    If OpenSql("Select 1 from AcCSMINCardStampTrx where documentno = " & stQuotedStr(drSelected("documentNO"))).Rows.Count <= 0 Then
                        sResult = LoadSuccessResult(drSelected("documentNO"), "IncardGetStampRefund")
                    Else
                        Return True
                    End If
                Else
                    ' The refund targets sRefundReceipt and falls back to the current document
                    ' when no receipt was given.
                    sResult = SMI.GetStampRefund(frmMain.NewSmartInCard, frmMain.NewSmartInCard.CardNo,
                                                     If(sRefundReceipt = "", drSelected("DocumentNo"), sRefundReceipt),
                                                     drSelected("Amount"), sApproval, sStamp, False)
                End If
                If sResult <> "" Then
                    Dim dtResultStamp As DataTable
                    dtResultStamp = SMI.ReadGetStampJson(sResult, dtStampCollect, False)
                    ' Any status except FAIL is accepted here, which is a wider rule than the
                    ' BALANCE or COMPLETE check used when earning.
                    If dtResultStamp.Rows(0)("Status") <> "FAIL" Then
                        StoreSuccessResult(drSelected("documentNO"), sResult, "IncardGetStampRefund")
                        For Each DataRow As DataRow In dtStampCollect.Rows
                            If DataRow.RowState <> DataRowState.Deleted Then
                                Dim result As DataRow = dtResultStamp.Rows.Find(DataRow("StampID"))
                                Dim newDr = FNBDataSet.AcCSMINCardStampTrx.NewRow
                                newDr.BeginEdit()
                                ' Void rows are keyed by the current member row's DocumentNo and
                                ' typed GET VOID. Balance fields are filled only for stamps that
                                ' the response returned.
                                newDr("DocumentNo") = drSelected("DocumentNo")
                                newDr("AcIncardStampID") = DataRow("StampID")
                                newDr("InCardTrxType") = "GET VOID"
                                newDr("InCardNo") = frmMain.NewSmartInCard.CardNo
                                If result IsNot Nothing Then newDr("InCardOpenStamp") = result("StampOpening")
                                newDr("InCardStamp") = DataRow("Count")
                                If result IsNot Nothing Then newDr("InCardStampBalance") = result("StampBalance")
                                If result IsNot Nothing Then newDr("InCardStampApprovalNo") = result("ApprovalNo")
                                newDr.EndEdit()
                                FNBDataSet.AcCSMINCardStampTrx.Rows.Add(newDr)
                            End If
                        Next
                        AcDAdp.Update(FNBDataSet.AcCSMINCardStampTrx)
                        Return True
                    Else
                        'API FAILED
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = ("INCard Get Stamp Refund")
                        frmIncardProcess.ProcessJsonResult(sResult)
                        Application.DoEvents()
                        ' No rows are written on failure, and the False return stops
                        ' DoIncardGetStampTransaction before it makes any earning call.
                        Return False
                    End If
                Else
                    ' An empty response or a failed login returns False without storing anything
                    ' locally, unlike the earning path.
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            ' An exception also returns False, so the caller treats it as a failed void.
            CatchError(99004, "InCard Process Error", "IncardGetStampVoid() - " & ex.Message)
            Return False
        End Try

    End Function
End Class
