' Builds a refund document by reversing an earlier receipt. AddNew fills the current header row of
' frmMain's BSAccsm from the receipt row selected in BSAcCSM and negates its money amounts. It
' then has frmMain recalculate totals and restores the customer or in-card member context for the
' refund. CheckSaveItem walks this form's detail rows and calls GenItem with a running count for
' each line being refunded and for the rows after it that share its PositionNo.
Imports DevExpress.Utils.Menu
Imports TouchFNB.TouchFNB.Common
Imports Newtonsoft.Json
Partial Public Class frmRefund
    Inherits System.Windows.Forms.Form

    Private Sub AddNew()
        Dim sDocNo As String
        Dim dTmp As DataRow = Nothing, dCS As DataRow

        ' Returns before anything is reset when frmMain has no detail rows, so mDiscount keeps its
        ' previous value and no header is written.
        If frmMain.BSAccsD.Count = 0 Then Exit Sub

        mDiscount = 0

        Try
            dTmp = CType(frmMain.BSAccsm.Current, DataRowView).Row
            dCS = CType(Me.BSAcCSM.Current, DataRowView).Row

            ' BeginEdit keeps the new values as a proposed version until EndEdit, which lets the
            ' Catch block roll back a partly filled row.
            dTmp.BeginEdit()
            ' The document number comes from GetLastDocNo for this terminal's ARCSH series.
            sDocNo = GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")

            dTmp("DocumentNo") = sDocNo
            dTmp("CardId") = dCS("cardId")
            dTmp("SalesPerson") = dCS("SalesPerson")
            dTmp("CreateBy") = frmLogin.sCashier
            dTmp("EditBy") = frmLogin.sCashier
            dTmp("Counter") = DefaultSetting.sUpCounter
            dTmp("TableNo") = dCS("TableNo")
            dTmp("DocumentDate") = Date.Today()
            dTmp("DocumentTime") = Now
            dTmp("CreateDate") = Now
            dTmp("EditDate") = Now
            dTmp("Amount") = 0
            dTmp("IsSync") = "N"
            dTmp("Void") = "N"
            dTmp("Terminal") = DefaultSetting.sTerminal
            dTmp("JobNo") = dCS("JobNo")
            dTmp("Cashier") = frmLogin.sCashier
            dTmp("ShipTel1") = dCS("ShipTel1")
            dTmp("CustomerName") = dCS("CustomerName")

            ' Signs are reversed so the refund offsets the sale: cash of 25.50 on the receipt is
            ' stored as -25.50, and bank charges are negated the same way.
            dTmp("Cash") = -dCS("Cash")
            dTmp("Tax") = 0
            dTmp("Tax1") = 0
            dTmp("BankCharges") = -CDec(dCS("BankCharges"))
            dTmp("BankChargesType") = dCS("BankChargesType").ToString
            dTmp("Points") = DefaultSetting.fPoints
            dTmp("PointAmount") = DefaultSetting.fPointAmount
            dTmp("AllowPoint") = DefaultSetting.sAllowPoint
            dTmp("PointMethod") = CInt(dCS("PointMethod"))
            dTmp("PointExcludeDiscount") = DefaultSetting.sPointExcludeDiscount

            dTmp("Remark") = txtReason.Text
            dTmp("RefundreceiptNo") = lblCSNo.Text

            ' Card and other-payment details are copied only for a void that is not an exchange.
            If rbVoid.Checked And Not bIsExchange Then
                dTmp("CardNo") = dCS("CardNo")
                dTmp("CardType") = dCS("CardType")
                dTmp("Card") = dCS("Card")
                dTmp("ApprovalCode") = dCS("ApprovalCode")
                dTmp("Other") = dCS("Other")

            End If
            ' A receipt discount of 5 is kept in mDiscount as -5; it is held on the form, not
            ' written to the row.
            mDiscount = -CDec(dCS("Discount"))
            dTmp("fGstRate") = dCS("fGstRate")
            dTmp("InCardNo") = dCS("InCardNo")
            dTmp("InCardName") = dCS("InCardName")
            dTmp("InCard_MXP") = dCS("InCard_MXP")
            dTmp("InCard_OXP") = dCS("InCard_OXP")
            dTmp("InCard_BXP") = dCS("InCard_BXP")
            dTmp("IsStaffPurchase") = dCS("IsStaffPurchase")
            ' For an in-card customer, the code logs in if no session code exists yet. It then
            ' searches the member, and MAPAmount is updated only when the reply is COMPLETE with
            ' exactly one card; an empty reply changes nothing.
            If dTmp("InCardNo").ToString <> "" Then
                Dim newSmartIncardManager As New SmartIncardManager
                If frmMain.NewSmartInCard.SesCode = "" Then
                    'Do Login
                    frmMain.dtStampTerminalInfo.Clear()
                    frmMain.dtStampTerminalInfo = newSmartIncardManager.DoLogin(frmMain.NewSmartInCard)
                End If
                If frmMain.NewSmartInCard.SesCode <> "" Then
                    Dim strResponse As String = newSmartIncardManager.MemberSearch(dTmp("InCardNo"), "", "", 0, Date.MinValue)
                    If strResponse <> "" Then
                        Dim _INCardMember As SmartIncardManager.INCardMember = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(strResponse)
                        If _INCardMember.Status = "COMPLETE" Then
                            If CDec(_INCardMember.TotalCard) = 1 Then
                                frmMain.NewSmartInCard.MAPAmount = _INCardMember.CardMember(0).MAPAmount
                            End If

                        End If
                    Else

                    End If
                End If
            End If

            dTmp("MAPPurchaseLimit") = dCS("MAPPurchaseLimit")
            dTmp("MAPPercent") = dCS("MAPPercent")
            dTmp("IsQuotation") = dCS("IsQuotation")
            ' EndEdit commits the proposed values before frmMain.CalAllDetail runs.
            dTmp.EndEdit()

            frmMain.CalAllDetail()

            frmMain.fRefundOtherAmount = dCS("Other")

            ' A card number is recorded only when the receipt's card amount is nonzero.
            If dCS("Card") <> 0 Then frmMain.sRefundCardNo = dCS("Cardno").ToString()
            ' Non-cash customers are restored in one of two ways. In-card members go through a
            ' programmatic search on frmIncardCustomer; other customers are looked up in AcCard
            ' and set as the member only if found.
            If dCS("cardId") <> "CASH" Then
                If dCS("InCardNo") <> "" Then
                    frmIncardCustomer.Show()
                    frmIncardCustomer.btnSearch2.PerformClick()
                    frmIncardCustomer.Close()
                Else
                    Dim dtAcCard As DataTable
                    dtAcCard = FuncLib.OpenSql(String.Format("Select top 1 * from AcCard where Code = {0}", FuncLib.stQuotedStr(dCS("cardId").ToString)))
                    If dtAcCard.Rows.Count > 0 Then
                        frmMain.SetMember(dtAcCard.Rows(0).Item("Code").ToString)
                        frmMain.sIsMember = dtAcCard.Rows(0).Item("IsMember").ToString
                    End If
                End If
            End If

        Catch ex As Exception
            ' Proposed values exist only between BeginEdit and EndEdit, so the cancel applies only
            ' when the failure happened inside that span.
            If dTmp IsNot Nothing AndAlso dTmp.HasVersion(DataRowVersion.Proposed) Then dTmp.CancelEdit()
            CatchError(50007, "Error Adding New Record", ex.Message)
        End Try

    End Sub

    Private Sub CheckSaveItem()
        Dim i, PosNo As Integer
        Dim I2 As Object

        Me.BSAcCSD.MoveFirst()
        ' I2 counts the items passed to GenItem, starting at 1 for the first one.
        I2 = 0


        For i = 0 To Me.BSAcCSD.Count - 1
            Dim dRow As DataRow = CType(Me.BSAcCSM.Current, DataRowView).Row
            ' The test runs on every pass, so promotion state is rebuilt each time until frmMain's
            ' AcCSD table has rows. The membership flag and card group default to N and NA when
            ' the card is not in AcCard.
            If frmMain.FNBDataSet.AcCSD.Rows.Count = 0 Then
                Dim sIsMember As String, sCardGroup As String
                Dim dtTmp As DataTable = OpenSql("select IsMember,IsNull(CardGroup,'NA') as CardGroup from AcCard where Code = " & FuncLib.stQuotedStr(dRow("CardID").ToString))
                If dtTmp.Rows.Count > 0 Then
                    sIsMember = dtTmp.Rows(0).Item("IsMember")
                    sCardGroup = dtTmp.Rows(0).Item("CardGroup")
                Else
                    sIsMember = "N"
                    sCardGroup = "NA"
                End If

                Me.FNBDataSet.AcCSDPromotionType.Clear()

                frmMain.FSmartPOSLib = New SmartPOSLib()
                frmMain.FPOSPromotionManager = New POSPromotionManager(Convert.ToDateTime(frmMain.lblBusinessDate.Text), sIsMember.Equals("Y"), sCardGroup)

            End If

            Dim dr As DataRow = CType(BSAcCSD.Current, DataRowView).Row

            ' A row counts as refunded when RefundQty is non-empty and nonzero and the current
            ' cell is not AliceBlue; its PositionNo is remembered for the rows that follow.
            If (dr.Item("RefundQty").ToString <> "" AndAlso CDec(dr.Item("RefundQty")) <> 0) And
                Me.dgDetail.CurrentCell.Style.BackColor <> Color.AliceBlue Then

                PosNo = dr.Item("PositionNo")
                I2 = I2 + 1
                GenItem(I2)
            Else
                ' Rows without a refund quantity still go to GenItem when they share the last
                ' refunded position. For example, a refunded row at position 3 followed by another
                ' position 3 row gives GenItem(1) and GenItem(2). PosNo starts at 0, so unrefunded
                ' position 0 rows before any refunded line also match.
                If CInt(dr.Item("PositionNo")) = PosNo Then
                    I2 = I2 + 1
                    GenItem(I2)
                End If
            End If

            ' The loop count is fixed from Count at the start, and MoveNext steps the binding
            ' source once per pass.
            BSAcCSD.MoveNext()
        Next


    End Sub


End Class
