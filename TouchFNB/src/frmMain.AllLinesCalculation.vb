' Recalculates the current sale: each line's discount, promotion label, totals, loyalty points and
' tax, then the header's amount, quantity, point totals, service tax and the display. The sale
' header is the current row of BSAccsm, and the lines are every row of the AcCSD table. Line
' discounts come from the promotion quantity and amount columns (Z003 to Z008, promo price), and
' the matching AcCSDPromotionType rows are updated or deleted. Header totals are then read from
' the Sum* columns of the current detail row, so the line edits must finish first. SST or GST
' updaters run per line and then for the header.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Printing
Imports System.Printing.PrintSystemJobInfo
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports Newtonsoft.Json
Imports TouchFNB.StartUp
Imports DevExpress.XtraEditors
Imports SmartIMSConnectionLib
Imports DevExpress.XtraRichEdit.Commands
Imports TouchFNB.FuncLib
Imports TouchFNB.DefaultSetting
Imports TouchFNB.DalDetail
Imports System.Security.Cryptography
Imports TouchFNB.FuncCapture
Imports TouchFNB.FrmINCard
Imports System.Web

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the line and header figures in place. It returns nothing, and any exception is
    ''' reported through CatchError, not passed to the caller.
    ''' </summary>
    Public Sub CalAllDetail()
        ' Holds the ItemNo of the line being processed, so the catch block can report it; it stays
        ' 0 if the failure happens before any line is reached.
        Dim RowNo As Integer = 0
        Try
            Dim cAmount As Decimal = 0
            ' Requires BSAccsm to have a current row; every header read and write below uses this
            ' row.
            Dim drAccsM As DataRow = CType(Me.BSAccsm.Current, DataRowView).Row
            Dim Discount As Decimal
            ' The count comes from the binding source, but the loop walks every row of the AcCSD
            ' table directly.
            If BSAccsD.Count > 0 Then

                'loop read all items for calulation
                For Each drAccsD As DataRow In FNBDataSet.AcCSD.Rows
                    ' Reading fields of a deleted DataRow throws, so lines removed from the sale
                    ' are skipped.
                    If drAccsD.RowState = DataRowState.Deleted Then
                        Continue For
                    End If
                    RowNo = drAccsD("ItemNo")
                    ' Lines with an empty barcode are left untouched, including their tax update.
                    If drAccsD("Barcode").ToString <> "" Then
                        drAccsD.BeginEdit()
                        ' In refund mode discounts, labels, totals and points are not
                        ' recalculated; only the tax step below still runs for the line.
                        If Not bRefund Then
                            'Check Manual Discount, if yes dis calculat with manual discount +added fix disc amount
                            If drAccsD("IsManualDiscount").ToString = "Y" Then
                                ' A manual discount replaces all automatic promotions, but coupon
                                ' amounts (fixed and auto) are still added on top.
                                Discount = CDec(drAccsD("DiscountUser")) + CDec(drAccsD("Z007FixDiscAmt")) + CDec(drAccsD("Z007AutoFixDiscAmt"))
                            Else
                                'If UOMQty<1 then not calculate member discount. add qty for decimal calculation.
                                If drAccsD("UOMQty") < 1 And drAccsD("MixID").ToString <> "" Then
                                    ' For a fractional quantity on a mix line, the Discount
                                    ' already stored on the row is kept as is.
                                    Discount = CDec(drAccsD("Discount"))
                                Else
                                    ' The promo-price saving applies only to units not counted in
                                    ' ItemPromoQty. For example, 3 units with ItemPromoQty 1,
                                    ' default price 10.00 and promo price 8.00 give 2 x 2.00 =
                                    ' 4.00. Tier discount is per unit on the units the tier claimed,
                                    ' and Z006 free units are valued at the default price.
                                    Discount = CDec((drAccsD("UOMQty") - drAccsD("ItemPromoQty")) * (drAccsD("ItemPriceDefault") - drAccsD("PromoPrice")) _
                                    + drAccsD("Z003PromoQty") * (drAccsD("Z003DiscPerQty")) _
                                    + drAccsD("Z004FixDiscAmt") + drAccsD("Z004TierDiscPerQty") * drAccsD("Z004TierPromoQty") + drAccsD("Z005PromoQty") * drAccsD("Z005DiscPerQty") _
                                    + drAccsD("Z006PromoQty") * drAccsD("ItemPriceDefault") _
                                    + drAccsD("Z007FixDiscAmt") + drAccsD("Z007AutoFixDiscAmt") + drAccsD("Z008PromoQty") * drAccsD("Z008DiscPerQty"))
                                End If
                            End If

                            ' Cleared here so the label can be rebuilt from the promotion-type
                            ' rows below.
                            drAccsD("PromotionType") = String.Empty
                            ' The discount is stored as a positive value whatever the sign of the
                            ' quantity; the sign is applied when ItemTotal is computed.
                            drAccsD("Discount") = Math.Abs(stRound(Discount, 2))
                            If drAccsD("sISGSTCom") = "Y" And (GstMalaysia.Instance.GSTEnableAndEffective Or SSTMalaysia.Instance.SSTEnableAndEffective) Then
                                ' For tax-inclusive lines the discount is converted to its pre-tax
                                ' value: with fGSTRate 6, a discount of 10.60 becomes 10.60 / 106
                                ' * 100 = 10.00. The result goes through Double.
                                drAccsD("Discount") = (CDbl(drAccsD("Discount")) / Convert.ToDouble(CDec(drAccsD("fGSTRate")) + 100)) * 100
                            End If

                            If drAccsD("IsRefund").ToString = "N" Then
                                ' When every unit is covered by ItemPromoQty, no promo-price
                                ' saving is left, so the item's Z001/Z002 promotion rows are
                                ' deleted.
                                If drAccsD("ItemPriceDefault") - drAccsD("PromoPrice") <> 0 And drAccsD("UOMQty") - drAccsD("ItemPromoQty") = 0 And Me.FNBDataSet.AcCSDPromotionType.Rows.Count > 0 Then
                                    Dim drPromotionType As DataRow() = FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + drAccsD("ItemNo").ToString() + "' And (AcPromotionSettingID='Z001' Or AcPromotionSettingID='Z002')")
                                    For Each dr As DataRow In drPromotionType
                                        If dr.RowState = DataRowState.Deleted Then
                                            Continue For
                                        End If
                                        dr.BeginEdit()
                                        dr.Delete()
                                        dr.EndEdit()
                                    Next
                                ElseIf drAccsD("ItemPriceDefault") - drAccsD("PromoPrice") <> 0 And drAccsD("UOMQty") - drAccsD("ItemPromoQty") > 0 And Me.FNBDataSet.AcCSDPromotionType.Rows.Count > 0 Then
                                    ' When some units still get the promo price, the Z001/Z002
                                    ' rows record that saving. With 3 units, ItemPromoQty 1 and a
                                    ' price of 10.00 against 8.00, DiscountValue becomes 4.00 and
                                    ' PromotionBatchID becomes "2".
                                    Dim drPromotionType As DataRow() = FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + drAccsD("ItemNo").ToString() + "' And (AcPromotionSettingID='Z001' Or AcPromotionSettingID='Z002')")
                                    For Each dr As DataRow In drPromotionType
                                        If dr.RowState = DataRowState.Deleted Then
                                            Continue For
                                        End If
                                        dr.BeginEdit()
                                        dr("DiscountValue") = Math.Round((drAccsD("UOMQty") - drAccsD("ItemPromoQty")) * (drAccsD("ItemPriceDefault") - drAccsD("PromoPrice")), 2)
                                        dr("PromotionBatchID") = (drAccsD("UOMQty") - drAccsD("ItemPromoQty")).ToString
                                        dr.EndEdit()
                                    Next
                                End If
                            End If
                            'This codes for get price tag in receipt
                            If drAccsD("IsManualDiscount").ToString = "N" Then
                                ' The filter string is built by quoting ItemNo; every promotion
                                ' row of this line is listed, whatever its type.
                                Dim drPromotionType As DataRow() = FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + drAccsD("ItemNo").ToString() + "'")
                                Dim StrPromo As String
                                For Each dr As DataRow In drPromotionType
                                    ' Entries are joined with "+", for example "Volume
                                    ' Discount(x)+Coupon(y)", where each value is the row's
                                    ' DiscountValue.
                                    If drAccsD("PromotionType").ToString <> String.Empty Then
                                        drAccsD("PromotionType") = drAccsD("PromotionType").ToString + "+"
                                    End If
                                    If dr("AcPromotionSettingID").ToString = "Z001" Then
                                        StrPromo = "Best Buy"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z002" Then
                                        StrPromo = "Range Discount"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z003" Then
                                        StrPromo = "Volume Discount"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z004" Then
                                        StrPromo = "Quantity Discount"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z004Tier" Then
                                        StrPromo = "Quantity Discount - Tier"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z005" Then
                                        StrPromo = "Mix and Match"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z006" Then
                                        StrPromo = "Free Article Promo"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z007" Then
                                        StrPromo = "Coupon"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z007Auto" Then
                                        StrPromo = "Coupon - Auto"
                                    ElseIf dr("AcPromotionSettingID").ToString = "Z008" Then
                                        StrPromo = "Purchase with Purchase"
                                    Else
                                        ' Unknown setting IDs appear in the label under their raw
                                        ' ID.
                                        StrPromo = dr("AcPromotionSettingID").ToString
                                    End If
                                    drAccsD("PromotionType") = drAccsD("PromotionType").ToString + StrPromo + "(" + dr("DiscountValue").ToString + ")"
                                Next
                            ElseIf drAccsD("IsRefund").ToString = "N" Then
                                ' For a manually discounted sale line, only coupon promotions are
                                ' shown on the label, because the other promotions were not
                                ' applied.
                                Dim drPromotionType As DataRow() = FNBDataSet.AcCSDPromotionType.Select("ItemNo='" + drAccsD("ItemNo").ToString() + "'")
                                Dim StrPromo As String
                                For Each dr As DataRow In drPromotionType
                                    ' The separator is added only before coupon entries, so
                                    ' skipped promotion types leave no stray "+".
                                    If drAccsD("PromotionType").ToString <> String.Empty And (dr("AcPromotionSettingID").ToString = "Z007" Or dr("AcPromotionSettingID").ToString = "Z007Auto") Then
                                        drAccsD("PromotionType") = drAccsD("PromotionType").ToString + "+"
                                    End If
                                    If dr("AcPromotionSettingID").ToString = "Z007" Then
                                        StrPromo = "Coupon"
                                        drAccsD("PromotionType") = drAccsD("PromotionType").ToString + StrPromo + "(" + dr("DiscountValue").ToString + ")"
                                    End If
                                    If dr("AcPromotionSettingID").ToString = "Z007Auto" Then
                                        StrPromo = "Coupon - Auto"
                                        drAccsD("PromotionType") = drAccsD("PromotionType").ToString + StrPromo + "(" + dr("DiscountValue").ToString + ")"
                                    End If
                                Next
                            End If
                            ' Gross amount is quantity times price, with no discount taken off
                            ' here.
                            drAccsD("ItemAmount") = stRound(CDec(drAccsD("UomQty")) * CDec(drAccsD("Price")), 2) 'include discount
                            If CDec(drAccsD("UomQty")) > 0 Then
                                ' For a positive quantity the discount is subtracted: 2 x 10.00
                                ' with a discount of 3.00 gives 17.00.
                                drAccsD("ItemTotal") = stRound(CDec(drAccsD("UomQty")) * CDec(drAccsD("Price")), 2) - CDec(drAccsD("Discount"))
                                drAccsD("StockPriceGlobalTotal") = stRound(CDec(drAccsD("UomQty")) * CDec(drAccsD("StockPriceGlobal")), 2) 'Fix for show mutiple uom total cost price in VB log
                            Else
                                ' For a zero or negative quantity the positive discount is added
                                ' back, which reduces the negative total: -2 x 10.00 with a
                                ' discount of 3.00 gives -17.00.
                                drAccsD("ItemTotal") = stRound(CDec(drAccsD("UomQty")) * CDec(drAccsD("Price")), 2) - (CDec(drAccsD("Discount")) * -1)
                                drAccsD("StockPriceGlobalTotal") = stRound(CDec(drAccsD("UomQty")) * CDec(drAccsD("StockPriceGlobal")), 2) 'Fix for show mutiple uom total cost price in VB log
                            End If

                            ' Base points scale ItemTotal by the header's Points per PointAmount.
                            ' With ItemTotal 25, Points 1 and PointAmount 5 this gives 5. Lines
                            ' with a point-exemption ID earn 0.
                            If String.IsNullOrEmpty(drAccsD("AcINCardPointExemptID").ToString) Then
                                drAccsD("ItemBasePoint") = stRound((CDec(drAccsD("ItemTotal")) * CDec(drAccsM("Points"))) / CDec(drAccsM("PointAmount")), 2)
                                If IsDBNull(drAccsD("ItemBasePoint")) Then drAccsD("ItemBasePoint") = drAccsD("ItemTotal")
                            Else
                                drAccsD("ItemBasePoint") = 0
                            End If
                            ' Bonus points are the base points times the line's multiplier, so an
                            ' exempt line also gets 0 bonus.
                            drAccsD("ItemBonusPoint") = stRound(CDec(drAccsD("ItemBasePoint")) * CDec(drAccsD("ItemBonusPointMultiplier")), 2)
                        End If

                        Dim undoqty As Decimal
                        undoqty = 0
                        ' Only lines with a RecNo have their line tax columns cleared when neither
                        ' GST nor SST is in effect.
                        If drAccsD("RecNo").ToString <> "" Then
                            If CDec(drAccsD("ItemAmount")) > 0 Then
                                undoqty = CDec(drAccsD("Discount"))
                            Else
                                undoqty = CDec(drAccsD("Discount")) * -1
                            End If
                            If Not GstMalaysia.Instance.GSTEnableAndEffective And Not SSTMalaysia.Instance.SSTEnableAndEffective Then
                                drAccsD("GSTComAmt") = 0
                                drAccsD("fGSTAmt") = 0
                            End If
                        End If

                        ' The edit is committed before the tax updater runs, so the updater reads
                        ' the newly computed figures. SST takes precedence over GST when both
                        ' report as effective.
                        drAccsD.EndEdit()
                        If SSTMalaysia.Instance.SSTEnableAndEffective Then
                            SSTMalaysia.UpdateGSTAcCSD(drAccsD)
                        Else
                            GstMalaysia.UpdateGSTAcCSD(drAccsD)
                        End If
                    End If
                Next

                drAccsM.BeginEdit()

                ' The header totals come from the aggregate columns on the current detail row,
                ' read after all lines have been committed.
                Dim row As DataRow = CType(Me.BSAccsD.Current, DataRowView).Row

                drAccsM("Amount") = row("SumItemTotal")
                drAccsM("TotalQty") = row("SumUomQty")
                drAccsM("TotalItemBasePoint") = row("SumItemBasePoint")

                ' A null base-point total falls back to the sale amount; a null bonus total falls
                ' back to 0.
                If IsDBNull(drAccsM("TotalItemBasePoint")) Then drAccsM("TotalItemBasePoint") = drAccsM("Amount")

                drAccsM("TotalItemBonusPoint") = row("SumItemBonusPoint")

                If IsDBNull(drAccsM("TotalItemBonusPoint")) Then drAccsM("TotalItemBonusPoint") = 0

                ' Adds the MAPAmount held by NewSmartInCard to this sale's amount.
                drAccsM("MAPAmountTotal") = NewSmartInCard.MAPAmount + drAccsM("Amount")

                drAccsM.EndEdit()
                ' Tax is zeroed only when neither tax scheme is in effect; otherwise the header
                ' updater below sets it.
                If Not GstMalaysia.Instance.GSTEnableAndEffective And Not SSTMalaysia.Instance.SSTEnableAndEffective Then
                    drAccsM("Tax") = 0
                End If
                ' Tax1 is the fTax1 percentage of the amount. In take-away mode the value from
                ' CheckTax1TakeAway is taken off first: Amount 100, value 20 and fTax1 10 give
                ' 8.00.
                If DefaultSetting.sTax1TakeAway = "Y" Then
                    drAccsM("Tax1") = stRound((((CDec(drAccsM("Amount")) - CheckTax1TakeAway()) * DefaultSetting.fTax1) / 100), 2)
                Else
                    drAccsM("Tax1") = stRound((((CDec(drAccsM("Amount")) * DefaultSetting.fTax1) / 100)), 2)
                End If
                If SSTMalaysia.Instance.SSTEnableAndEffective Then
                    ' The header tax update receives the whole AcCSD table, so it runs after every
                    ' line has been recalculated.
                    SSTMalaysia.UpdateGSTAcCSM(drAccsM, Me.FNBDataSet.AcCSD)
                Else
                    GstMalaysia.UpdateGSTAcCSM(drAccsM, Me.FNBDataSet.AcCSD)
                End If
            Else
                ' For an empty sale the amounts and fGSTAmt are zeroed. Tax keeps its
                ' earlier value.
                drAccsM("Amount") = 0
                ' fGSTAmt is zeroed here because the total label below adds it to Amount.
                drAccsM("fGSTAmt") = 0
                drAccsM("TotalQty") = 0
                drAccsM("NetAmount") = 0
                CustomerDisplay("", "Total: " & FormatNumber(drAccsM("NetAmount"), -1, , , ))
            End If
            ' mAmount keeps the pre-tax amount, while the label shows Amount plus fGSTAmt.
            mAmount = drAccsM("Amount")
            lblTotal.Text = "Total:"
            lblAmount.Text = FormatNumber(CDec(drAccsM("Amount")) + CDec(drAccsM("fGSTAmt")), -1, , , )
            If BSAccsD.Count > 0 Then
                Dim drv As DataRowView = CType(Me.BSAccsD.Current, DataRowView)
                Dim dr As DataRow = drv.Row
                ' The customer display is not refreshed for the current item during an undo.
                If Not bIsUndoSale Then
                    CustomerDisplayForItem(dr, CDec(drAccsM("NetAmount")))
                End If

            Else
                CustomerDisplay("", "Total: " & FormatNumber(drAccsM("NetAmount"), -1, , , ))
            End If
        Catch ex As Exception
            Dim sb As New StringBuilder
            ' Looks up the failing line by the last ItemNo recorded; the filter compares ItemNo
            ' unquoted.
            Dim dr() As DataRow = FNBDataSet.Tables("AcCSD").Select("ItemNo=" & RowNo)
            Dim rowCnt As Integer = FNBDataSet.Tables("AcCSD").Rows.Count
            ' Line details are added only when a matching row was found; otherwise only the
            ' exception message is reported.
            If dr.Length > 0 Then
                With dr(0)
                    sb.Append("DocumentNo:" + .Item("DocumentNo").ToString)
                    sb.Append(", Total Row:" + rowCnt.ToString)
                    sb.Append(", ItemNo:" + .Item("ItemNo").ToString)
                    sb.Append(", StockID:" + .Item("StockID").ToString)
                    sb.Append(", Uom:" + .Item("Uom").ToString)
                    sb.Append(", Barcode:" + .Item("Barcode").ToString)
                    sb.Append(", UomQty:" + .Item("UomQty").ToString)
                    sb.Append(", PriceInput:" + .Item("PriceInput").ToString)
                    sb.Append(", Price:" + .Item("Price").ToString)
                    sb.Append(", PromoPrice:" + .Item("PromoPrice").ToString)
                    sb.Append(", ItemDiscValue:" + .Item("ItemDiscValue").ToString)
                    sb.Append(", IsDiscPrice:" + .Item("IsDiscPrice").ToString)
                    sb.Append(", DiscountUser:" + .Item("DiscountUser").ToString)
                    sb.Append(", Discount:" + .Item("Discount").ToString)
                    sb.Append(", StkDiscQty:" + .Item("StkDiscQty").ToString)
                    sb.Append(", MixDiscount:" + .Item("MixDiscount").ToString)
                    sb.Append(", MixNoOfItem:" + .Item("MixNoOfItem").ToString)
                    sb.Append(", DiscountMixMatch:" + .Item("DiscountMixMatch").ToString)
                    sb.Append(", RangeDiscAmt:" + .Item("RangeDiscAmt").ToString)
                    sb.Append(", FreeOneQty:" + .Item("FreeOneQty").ToString)
                    sb.Append(", RangeDiscValue:" + .Item("RangeDiscValue").ToString)
                    sb.Append(", DiscountQtyDisc:" + .Item("DiscountQtyDisc").ToString)
                    sb.Append(", PwpAmount:" + .Item("PwpAmount").ToString)
                    sb.Append(", DiscountPwp:" + .Item("DiscountPwp").ToString)
                    sb.Append(", ItemAmount:" + .Item("ItemAmount").ToString)
                    sb.Append(", ItemTotal:" + .Item("ItemTotal").ToString)
                    sb.Append(", ItemTotalWGST:" + .Item("ItemTotalWGST").ToString)
                    sb.Append(", fGSTAmt:" + .Item("fGSTAmt").ToString)
                    sb.Append(", fGSTRate:" + .Item("fGSTRate").ToString)
                    sb.Append(", AcGstTaxCode:" + .Item("AcGstTaxCode").ToString)
                End With
            End If

            ' Reports the failure with code 50005 and the line snapshot. The exception is not
            ' rethrown, so any header or line edits already applied stay in place.
            CatchError(50005, "Error Calculate the Item Amount", "CalAllDetail - " & ex.Message & vbNewLine & vbNewLine & sb.ToString)
        End Try
    End Sub

End Class
