' Applies a coupon campaign to the current sale and redeems coupons against an InCard account.
' DoCoupon reads the campaign and its exclusion lists from the database, flags the eligible lines
' of frmMain.FNBDataSet.AcCSD with Z007, then checks the minimum spend, co-existence and
' redemption limits. It then spreads the discount over the flagged lines and records each share as
' a Z007 row in AcCSDPromotionType. IncardCouponRedeem totals the Z007 and Z007Auto DiscountValue
' amounts in that same table and sends them, with the sale's NetAmount, to the InCard redemption
' service. Both use the form's sInCardPassword field: DoCoupon passes it to frmPayment, and
' IncardCouponRedeem passes it to RedeemVoucher.
Imports BoostApiSDK
Imports Newtonsoft.Json
Imports TELNOTIX
Partial Public Class frmInCardVoucherRedeemList
    Inherits Form

    ''' <summary>
    ''' Each failed check shows a dialog and returns without refreshing or closing the form; only a
    ''' full pass reaches CalAllDetail, the payment refresh and Dispose at the end. ApiMaxDisAmount
    ''' is used only when the campaign row has no MaxDiscountAmount, and VoucherValue sets the
    ''' amount only for non-percentage campaigns.
    ''' </summary>
    Private Sub DoCoupon(ByVal BonusBuyNumber As String, ByVal VoucherValue As Decimal,
                                                      ByVal VoucherNo As String, ByVal AcStockID As String,
                                                      ByVal AcStockUOMID As String, ByVal Vtype As String,
                                                      ByVal BatchID As String, ByVal ApiMaxDisAmount As String)
        Try
            Dim BonusBuyDescription As String = String.Empty
            Dim IsNonCoExist As String = "N"
            Dim IsStoreWide As Boolean = False
            Dim MaxLimit As Decimal = 0
            Dim MinValue As Decimal = 0
            Dim MaxDiscountAmount As Decimal = 0
            Dim VoucherItemNo As String = "1"
            ' The first row of this result supplies the campaign settings. For campaigns that are
            ' not store wide, its rows also serve as the list of eligible stock and UOM pairs,
            ' matched later against each line.
            Dim oPromo As New SmartPOSCommand("Exec pfPOSCarPromotionZ007CouponRedeem @BonusBuyNumber#s")
            Dim oPromoTb As DataTable
            Dim oDeptPromo As SmartPOSCommand
            Dim oDeptTb As DataTable
            oPromo.SetParameter("BonusBuyNumber", BonusBuyNumber, True)
            oPromoTb = oPromo.ExecuteDataTable()

            ' Exclusion list for the campaign: a line is skipped when its stock and UOM, brand,
            ' category or group appears in any of these rows.
            oDeptPromo = New SmartPOSCommand("SELECT a.BonusBuyNumber, b.AcStockID, b.AcStockUOMID, b.AcStockBrandID, " +
                             "b.AcStockGroupID, b.AcStockCategoryID " +
                             "FROM AcINCardVoucherPlanM a " +
                             "JOIN AcINCardVoucherPlanRedeemExcludeStockAs b " +
                             "ON a.AcINCardVoucherPlanMID = b.AcINCardVoucherPlanMID " +
                             "WHERE a.BonusBuyNumber=@BonusBuyNumber#s")

            oDeptPromo.SetParameter("BonusBuyNumber", BonusBuyNumber, True)
            oDeptTb = oDeptPromo.ExecuteDataTable()

            If oPromoTb.Rows.Count = 0 Then
                FuncLib.ShowWaitDialog("Promotion campaign (" + BonusBuyNumber + ") not found.", True, "")
                Exit Sub
            Else
                If oPromoTb.Rows(0)("IsStoreWide").ToString() = "Y" Then
                    IsStoreWide = True
                Else
                    IsStoreWide = False
                End If
                BonusBuyDescription = oPromoTb.Rows(0)("BonusBuyDescription").ToString
                IsNonCoExist = oPromoTb.Rows(0)("IsNonCoExist").ToString
                ' MaxLimit and MinValue are assigned straight from the row, so a DBNull or
                ' non-numeric value throws and is reported through the Catch below.
                MaxLimit = oPromoTb.Rows(0)("MaxLimit")
                MinValue = oPromoTb.Rows(0)("MinValue")
                ' When the campaign row has no maximum discount, the value passed in from the API
                ' is used instead; if it cannot be parsed, the coupon is rejected.
                If IsDBNull(oPromoTb.Rows(0)("MaxDiscountAmount")) Then
                    If Not Decimal.TryParse(ApiMaxDisAmount, MaxDiscountAmount) Then
                        FuncLib.ShowWaitDialog("Coupon plan (" + BonusBuyNumber + ") not found.", True, "")
                        Exit Sub
                    End If
                Else
                    MaxDiscountAmount = oPromoTb.Rows(0)("MaxDiscountAmount")
                End If
            End If

            ' Only coupons marked non-coexisting are checked, and only against other Z007 rows
            ' that are themselves marked non-coexisting; rows for the same campaign number do not
            ' block it.
            If IsNonCoExist = "Y" Then 'Check Non-coexist
                'Check exist another promotion?
                Dim oRow() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'" + " And VoucherNonCoExists='Y'" +
                                                            " And PromotionPlanID<>'" + BonusBuyNumber.Replace("'", "''") + "'")

                If oRow.Length > 0 Then
                    FuncLib.ShowWaitDialog("Current selected coupon cannot co exists with other coupon.", True, "")
                    Exit Sub
                End If
            End If

            Dim TotalAmount As Decimal = 0
            Dim TotalVoucherAmount As Decimal = 0
            Dim GoSeeIsExcludeStock As Boolean = False

            ' Recomputes eligibility for every non-deleted line: each starts at Z007 = "N", and
            ' only lines with a positive ItemTotal can be flagged "Y" and counted into
            ' TotalAmount.
            For Each DVR As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                If Not DVR.RowState = DataRowState.Deleted Then
                    GoSeeIsExcludeStock = False
                    DVR.BeginEdit()
                    DVR("Z007") = "N"
                    If CDec(DVR("ItemTotal")) > 0 Then
                        If oDeptTb.Rows.Count > 0 Then
                            ' The brand, group and category lookup runs per line and only when the
                            ' campaign has exclusions; if the stock and UOM are not found in
                            ' AcStkAll, no exclusion test runs and the line stays eligible.
                            Dim oITM As New SmartPOSCommand("SELECT Brand, Grp,Category FROM AcStkAll " +
                                                            "WHERE Code = @AcStockID#s AND Uom = @AcStockUOMID#s")
                            Dim oITMRec As DataTable
                            oITM.SetParameter("AcStockID", DVR("StockID").ToString(), True)
                            oITM.SetParameter("AcStockUOMID", DVR("UOM").ToString(), True)
                            oITMRec = oITM.ExecuteDataTable()
                            If oITMRec.Rows.Count > 0 Then
                                ' The tests run in the order stock plus UOM, brand, category,
                                ' group, and the first hit marks the line excluded. Single quotes
                                ' are doubled because the values are concatenated into
                                ' DataTable.Select filters.
                                If oDeptTb.Select("AcStockID = '" + DVR("StockID").ToString.Replace("'", "''") + "' " +
                                     "And AcStockUOMID='" + DVR("UOM").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    GoSeeIsExcludeStock = True
                                ElseIf oDeptTb.Select("AcStockBrandID='" + oITMRec.Rows(0)("Brand").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    GoSeeIsExcludeStock = True
                                ElseIf oDeptTb.Select("AcStockCategoryID='" + oITMRec.Rows(0)("Category").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    GoSeeIsExcludeStock = True
                                ElseIf oDeptTb.Select("AcStockGroupID='" + oITMRec.Rows(0)("Grp").ToString.Replace("'", "''") + "'").Length > 0 Then
                                    GoSeeIsExcludeStock = True
                                End If
                            End If
                        End If
                        If Not GoSeeIsExcludeStock Then
                            If IsStoreWide Then
                                ' A line's base is ItemTotal plus its Z007FixDiscAmt and
                                ' Z007AutoFixDiscAmt; for example, ItemTotal 40 with a fixed
                                ' discount of 5 and an auto discount of 0 adds 45 to TotalAmount.
                                ' The same formula is used below when splitting the discount.
                                TotalAmount += CDec(DVR("ItemTotal")) + CDec(DVR("Z007FixDiscAmt")) + CDec(DVR("Z007AutoFixDiscAmt"))
                                DVR("Z007") = "Y"
                            Else
                                ' Outside store-wide campaigns, a line qualifies only if its
                                ' StockID and UOM match a row returned by the campaign procedure.
                                Dim DR() As DataRow = oPromoTb.Select("AcStockID='" + DVR("StockID").ToString.Replace("'", "''") + "' And AcStockUOMID='" + DVR("UOM").ToString.Replace("'", "''") + "'")
                                If DR.Length > 0 Then
                                    TotalAmount += CDec(DVR("ItemTotal")) + CDec(DVR("Z007FixDiscAmt")) + CDec(DVR("Z007AutoFixDiscAmt"))
                                    DVR("Z007") = "Y"
                                End If
                            End If
                        End If
                    End If
                    DVR.EndEdit()
                End If
            Next

            ' The Z007 flags set in the loop stay on the lines when this check or any later one
            ' exits.
            If TotalAmount = 0 Then
                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                Exit Sub
            End If

            ' MinValue is compared against the summed eligible base, not against each line.
            If TotalAmount < MinValue Then
                FuncLib.ShowWaitDialog("Minimum amount not met . Kindly check coupon's T&C ", True, "")
                Exit Sub
            End If

            Dim VoucherQty As Decimal = 0
            ' Each multiple of MinValue in the eligible base allows one voucher, capped at
            ' MaxLimit; with no minimum, the cap itself is used. Example: base 250 and MinValue
            ' 100 give Floor(2.5) = 2, and with MaxLimit 1 the quantity becomes 1.
            VoucherQty = If(MinValue > 0, Math.Floor(TotalAmount / MinValue), MaxLimit)
            If VoucherQty > MaxLimit Then
                VoucherQty = MaxLimit
            End If

            'CheckMaxRedemptionAllowed
            Using oDV As New DataView(frmMain.FNBDataSet.AcCSDPromotionType)
                ' Counts vouchers of this campaign already applied to the sale; a DataView shows
                ' current rows by default, so deleted promotion rows are not counted.
                oDV.RowFilter = "AcPromotionSettingID='Z007'" + " And PromotionPlanID='" + BonusBuyNumber.Replace("'", "''") + "'"

                If oDV.Count > 0 Then
                    ' Distinct PromotionPlanID and VoucherItemNo pairs, so a voucher spread over
                    ' several lines counts once.
                    Dim oTable As DataTable = oDV.ToTable(True, "PromotionPlanID", "VoucherItemNo")
                    Dim RemoveCount As Decimal = 0
                    ' RemoveCount is the number of refund lines that carry any Z007 promotion row,
                    ' whatever the campaign; each one reduces the count of used vouchers by one.
                    Dim oRedeemRow() As DataRow = frmMain.FNBDataSet.AcCSD.Select("IsRefund='Y'")
                    If oRedeemRow.Length > 0 Then
                        For Each DRR2 As DataRow In oRedeemRow
                            Dim orDr() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + DRR2("ItemNo").ToString + "' And AcPromotionSettingID='Z007'")
                            If orDr.Length > 0 Then
                                RemoveCount = RemoveCount + 1
                            End If
                        Next
                    End If

                    Dim MaxVourcherItemNo As Decimal = 0

                    For Each DRR1 As DataRow In oTable.Rows
                        If Not DRR1.RowState = DataRowState.Deleted Then
                            If DRR1("VoucherItemNo").ToString = String.Empty Then
                                Continue For
                            End If
                            ' Keeps one more than the highest VoucherItemNo seen, whatever the row
                            ' order: values 1, 3, 2 give 2, then 4, and 2 is skipped, so the new
                            ' voucher is numbered 4. Blank numbers are ignored.
                            If Decimal.Compare(CDec(DRR1("VoucherItemNo").ToString), MaxVourcherItemNo) >= 0 Then
                                MaxVourcherItemNo = CDec(DRR1("VoucherItemNo").ToString) + 1
                            End If
                        End If
                    Next

                    ' Example: a quantity of 2, two vouchers already applied and no refund lines
                    ' give 0, which is rejected below. When no earlier voucher exists,
                    ' VoucherItemNo keeps its starting value "1".
                    VoucherQty -= oTable.Rows.Count - RemoveCount
                    VoucherItemNo = MaxVourcherItemNo.ToString() 'Max Voucher Item No
                End If
            End Using
            ' Nothing has been written to AcCSDPromotionType yet when this rejection happens.
            If VoucherQty <= 0 Then
                FuncLib.ShowWaitDialog("Redeemed Coupon Exceeded Max Redemption Limit.", True, "")

                Exit Sub
            End If

            Dim VoucherAmount As Decimal = 0
            Dim TotalVoucherAVA As Decimal = VoucherValue
            ' Lines flagged in the eligibility loop; DataTable.Select returns current rows only.
            Dim DRs() As DataRow = frmMain.FNBDataSet.AcCSD.Select("Z007='Y'")
            ' A "%" DiscountType takes a percentage of the flagged lines' base, capped at
            ' MaxDiscountAmount; any other type spreads the flat VoucherValue.
            If oPromoTb.Rows(0)("DiscountType").ToString() = "%" Then
                Dim tTotalAmount As Decimal = 0
                For Each DV As DataRow In DRs
                    If DV.RowState = DataRowState.Deleted Then Continue For
                    tTotalAmount = tTotalAmount + (CDec(DV("ItemTotal")) + CDec(DV("Z007FixDiscAmt")) + CDec(DV("Z007AutoFixDiscAmt")))
                Next
                ' Returns with no dialog and without the final refresh when the flagged lines have
                ' no positive base.
                If tTotalAmount <= 0 Then Exit Sub
                ' Example: a base of 100 and a DiscountValue of 15 give 15.00; with
                ' MaxDiscountAmount 10, the final discount is 10.
                Dim DisAmount As Decimal = Math.Round(tTotalAmount * CDec(oPromoTb.Rows(0)("DiscountValue")) / 100, 2, MidpointRounding.AwayFromZero)
                Dim DisFinalAmount As Decimal = If(DisAmount >= MaxDiscountAmount, MaxDiscountAmount, DisAmount)

                Dim TRA As Decimal = 0

                ' Every line but the last gets its proportional share rounded to cents, and the
                ' last gets what is left, so the shares add up exactly to DisFinalAmount. Example:
                ' 10 over bases of 33.33, 33.33 and 33.34 gives 3.33, 3.33 and 3.34.
                For i As Integer = 0 To DRs.Length - 1
                    Dim DV As DataRow = DRs(i)
                    TotalVoucherAmount = CDec(DV("ItemTotal")) + CDec(DV("Z007FixDiscAmt")) + CDec(DV("Z007AutoFixDiscAmt"))
                    Dim TDisAmount As Decimal
                    If i = DRs.Length - 1 Then
                        TDisAmount = DisFinalAmount - TRA
                    Else
                        TDisAmount = Math.Round((TotalVoucherAmount / tTotalAmount) * DisFinalAmount, 2, MidpointRounding.AwayFromZero)
                        TRA = TRA + TDisAmount
                    End If
                    DV("Z007FixDiscAmt") = CDec(DV("Z007FixDiscAmt")) + TDisAmount

                    ' One promotion row is added per flagged line, even when its share is 0. All
                    ' of them carry the same VoucherItemNo, so the redemption limit check counts
                    ' them as one voucher.
                    Dim promotionTypeRow As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                    promotionTypeRow("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                    promotionTypeRow("DocumentNo") = DV("DocumentNo").ToString
                    promotionTypeRow("ItemNo") = DV("ItemNo").ToString
                    promotionTypeRow("DiscountValue") = TDisAmount
                    promotionTypeRow("AcPromotionSettingID") = "Z007"
                    promotionTypeRow("PromotionPlanID") = BonusBuyNumber
                    promotionTypeRow("PromotionSchID") = BonusBuyDescription
                    promotionTypeRow("PromotionBatchID") = VoucherNo
                    promotionTypeRow("AcStockIDVoucher") = AcStockID
                    promotionTypeRow("AcStockUOMIDVoucher") = AcStockUOMID
                    promotionTypeRow("VoucherValue") = VoucherValue
                    promotionTypeRow("VoucherNonCoExists") = IsNonCoExist
                    promotionTypeRow("VType") = Vtype
                    promotionTypeRow("BatchID") = BatchID
                    promotionTypeRow("VoucherRedeemAtSales") = "N"
                    promotionTypeRow("VoucherItemNo") = VoucherItemNo
                    frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(promotionTypeRow)
                Next
            Else
                ' Stops once the voucher value is used up; each line's share is capped by what
                ' remains, and a line whose share is 0 gets no promotion row.
                For Each DV As DataRow In DRs
                    If TotalVoucherAVA = 0 Then
                        Exit For
                    End If
                    If Not DV.RowState = DataRowState.Deleted Then
                        DV.BeginEdit()
                        If DV("Z007FixDiscAmt").ToString = String.Empty Then
                            DV("Z007FixDiscAmt") = 0
                        End If
                        TotalVoucherAmount = CDec(DV("ItemTotal")) + CDec(DV("Z007FixDiscAmt")) + CDec(DV("Z007AutoFixDiscAmt"))
                        ' Example: a voucher of 10 over a TotalAmount of 100 and a line base of 30
                        ' gives 3.00. Rounding can leave cents over: 10 over three lines of 33.33,
                        ' 33.33 and 33.34 gives 3.33 each, leaving 0.01 for the second pass.
                        VoucherAmount = Math.Round(VoucherValue / TotalAmount * TotalVoucherAmount, 2, MidpointRounding.AwayFromZero)
                        If TotalVoucherAVA < VoucherAmount Then
                            VoucherAmount = TotalVoucherAVA
                        End If
                        If VoucherAmount > 0 Then
                            TotalVoucherAVA = TotalVoucherAVA - VoucherAmount
                            DV("Z007FixDiscAmt") = CDec(DV("Z007FixDiscAmt")) + VoucherAmount

                            Dim promotionTypeRow As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                            promotionTypeRow("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                            promotionTypeRow("DocumentNo") = DV("DocumentNo").ToString
                            promotionTypeRow("ItemNo") = DV("ItemNo").ToString
                            promotionTypeRow("DiscountValue") = VoucherAmount
                            promotionTypeRow("AcPromotionSettingID") = "Z007"
                            promotionTypeRow("PromotionPlanID") = BonusBuyNumber
                            promotionTypeRow("PromotionSchID") = BonusBuyDescription
                            promotionTypeRow("PromotionBatchID") = VoucherNo
                            promotionTypeRow("AcStockIDVoucher") = AcStockID
                            promotionTypeRow("AcStockUOMIDVoucher") = AcStockUOMID
                            promotionTypeRow("VoucherValue") = VoucherValue
                            promotionTypeRow("VoucherNonCoExists") = IsNonCoExist
                            promotionTypeRow("VType") = Vtype
                            promotionTypeRow("BatchID") = BatchID
                            promotionTypeRow("VoucherRedeemAtSales") = "N"
                            promotionTypeRow("VoucherItemNo") = VoucherItemNo
                            frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(promotionTypeRow)
                        End If
                        DV.EndEdit()
                    End If
                Next

                ' This second pass hands any remainder to the flagged lines in order. It adds to
                ' the line's existing Z007 row for this campaign and voucher number, or creates
                ' one when there is none.
                If TotalVoucherAVA > 0 Then
                    VoucherAmount = TotalVoucherAVA

                    For Each DV As DataRow In DRs

                        If TotalVoucherAVA <= 0 Then
                            Exit For
                        End If
                        VoucherAmount = TotalVoucherAVA
                        Dim DiscountValue As Decimal = 0
                        ' Only the first matching row's DiscountValue is read, and 0 is used when
                        ' none matches.
                        Dim oRow() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + DV("ItemNo").ToString + "' And AcPromotionSettingID='Z007'" +
                                                                                       " And PromotionPlanID='" + BonusBuyNumber + "'" +
                                                                                       " And VoucherItemNo='" + VoucherItemNo + "'")
                        For Each ddr As DataRow In oRow
                            DiscountValue = ddr("DiscountValue")
                            Exit For
                        Next
                        If Not DV.RowState = DataRowState.Deleted Then
                            DV.BeginEdit()
                            ' The line's room is ItemTotal less the discount already recorded for
                            ' this voucher, never below 0.
                            Dim NetAmount As Decimal = Math.Max(CDec(DV("ItemTotal")) - DiscountValue, 0)
                            ' If the remainder exceeds that room, the line takes just its room and
                            ' the rest moves to the next line; otherwise the line takes the whole
                            ' remainder and the loop ends. Example: a remainder of 0.01 and room
                            ' of 30.00 puts 0.01 on the first line, making its row 3.34.
                            If VoucherAmount > NetAmount Then
                                TotalVoucherAVA = TotalVoucherAVA - NetAmount
                                DV("Z007FixDiscAmt") = CDec(DV("Z007FixDiscAmt")) + NetAmount
                                If oRow.Length > 0 Then
                                    For Each ddr As DataRow In oRow
                                        ddr.BeginEdit()
                                        ddr("DiscountValue") = CDec(ddr("DiscountValue")) + NetAmount
                                        ddr.EndEdit()
                                        Exit For
                                    Next
                                Else
                                    Dim promotionTypeRow As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                                    promotionTypeRow("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                    promotionTypeRow("DocumentNo") = DV("DocumentNo").ToString
                                    promotionTypeRow("ItemNo") = DV("ItemNo").ToString
                                    promotionTypeRow("DiscountValue") = NetAmount
                                    promotionTypeRow("AcPromotionSettingID") = "Z007"
                                    promotionTypeRow("PromotionPlanID") = BonusBuyNumber
                                    promotionTypeRow("PromotionSchID") = BonusBuyDescription
                                    promotionTypeRow("PromotionBatchID") = VoucherNo
                                    promotionTypeRow("AcStockIDVoucher") = AcStockID
                                    promotionTypeRow("AcStockUOMIDVoucher") = AcStockUOMID
                                    promotionTypeRow("VoucherValue") = VoucherValue
                                    promotionTypeRow("VoucherNonCoExists") = IsNonCoExist
                                    promotionTypeRow("VType") = Vtype
                                    promotionTypeRow("BatchID") = BatchID
                                    promotionTypeRow("VoucherRedeemAtSales") = "N"
                                    promotionTypeRow("VoucherItemNo") = VoucherItemNo
                                    frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(promotionTypeRow)
                                End If
                            Else
                                TotalVoucherAVA = TotalVoucherAVA - VoucherAmount
                                DV("Z007FixDiscAmt") = CDec(DV("Z007FixDiscAmt")) + VoucherAmount
                                If oRow.Length > 0 Then
                                    For Each ddr As DataRow In oRow
                                        ddr.BeginEdit()
                                        ddr("DiscountValue") = CDec(ddr("DiscountValue")) + VoucherAmount
                                        ddr.EndEdit()
                                        Exit For
                                    Next
                                Else
                                    Dim promotionTypeRow As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                                    promotionTypeRow("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                    promotionTypeRow("DocumentNo") = DV("DocumentNo").ToString
                                    promotionTypeRow("ItemNo") = DV("ItemNo").ToString
                                    promotionTypeRow("DiscountValue") = VoucherAmount
                                    promotionTypeRow("AcPromotionSettingID") = "Z007"
                                    promotionTypeRow("PromotionPlanID") = BonusBuyNumber
                                    promotionTypeRow("PromotionSchID") = BonusBuyDescription
                                    promotionTypeRow("PromotionBatchID") = VoucherNo
                                    promotionTypeRow("AcStockIDVoucher") = AcStockID
                                    promotionTypeRow("AcStockUOMIDVoucher") = AcStockUOMID
                                    promotionTypeRow("VoucherValue") = VoucherValue
                                    promotionTypeRow("VoucherNonCoExists") = IsNonCoExist
                                    promotionTypeRow("VType") = Vtype
                                    promotionTypeRow("BatchID") = BatchID
                                    promotionTypeRow("VoucherRedeemAtSales") = "N"
                                    promotionTypeRow("VoucherItemNo") = VoucherItemNo
                                    frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(promotionTypeRow)
                                End If
                            End If
                            DV.EndEdit()
                        End If
                    Next
                End If
            End If
            ' Reached only when every check has passed: recalculates the sale, marks the InCard
            ' voucher as verified on frmPayment with the form's password, and closes this form.
            frmMain.CalAllDetail()
            frmPayment.bINCardVoucherVerify = True
            frmPayment.sInCardPassword = sInCardPassword
            frmPayment.RefreshDisplay()
            Me.Dispose()
        Catch ex As Exception
            ' Any exception, including a failed cast of a database value, is reported with code
            ' 99004, and the sale keeps whatever changes were made before it.
            FuncLib.CatchError(99004, "Failed to verify coupon", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the InCard service answers with Status BALANCE or COMPLETE; any other
    ''' answer is shown on frmIncardProcess and returns False.
    ''' </summary>
    Private Function IncardCouponRedeem(ByVal CouponNumber As String) As Boolean
        Try
            Dim oIncardManager As New SmartIncardManager()
            Dim oIncard As New SmartIncard
            Dim oPayDetail As String
            ' Header row of the current sale, which supplies the card number, document number and
            ' net amount.
            Dim drvSM As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            ' Logs in only when there is no session code; if the code is still empty afterwards,
            ' the function falls through and returns False, the default for Boolean.
            If frmMain.NewSmartInCard.SesCode = "" Then
                oIncardManager.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = drvSM("InCardNo")

                Dim VoucherTotalAmount As Boolean = False
                Dim TotalDiscValue As Decimal = 0
                ' Totals DiscountValue over both the Z007 and Z007Auto promotion rows, skipping
                ' deleted rows.
                For Each DR As DataRow In frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                    If DR.RowState = DataRowState.Deleted Then Continue For
                    TotalDiscValue += CDec(DR("DiscountValue"))
                Next
                For Each DR As DataRow In frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
                    If DR.RowState = DataRowState.Deleted Then Continue For
                    TotalDiscValue += CDec(DR("DiscountValue"))
                Next

                ' The amount sent is the header NetAmount plus that discount total; for example, a
                ' NetAmount of 90 with discount rows totalling 10 sends 100.
                oPayDetail = oIncardManager.RedeemVoucher(frmMain.NewSmartInCard, CouponNumber, drvSM("DocumentNo"), CDec(drvSM("NetAmount")) + TotalDiscValue, sInCardPassword)

                Dim objc = JsonConvert.DeserializeObject(oPayDetail)
                If objc("Status") = "BALANCE" Or objc("Status") = "COMPLETE" Then
                    VoucherTotalAmount = True
                Else
                    ' Shows the service response for any other status; DoEvents lets the form
                    ' paint before the function returns.
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "INCard Redeem Coupon"
                    frmIncardProcess.ProcessJsonResult(oPayDetail)
                    Application.DoEvents()
                    VoucherTotalAmount = False
                End If

                Return VoucherTotalAmount
            End If
        Catch ex As Exception
            FuncLib.CatchError(99004, "InCard Process Error", "IncardCouponRedeem() - " + ex.Message)
            ' Errors, including a response that is not valid JSON, are reported with code 99004
            ' and treated as a failed redemption.
            Return False
        End Try
    End Function
End Class
