' Recalculates the current sale line and the sale header after a line changes. The line's
' discount, amount, total and loyalty points come first, then its promotion label. Header totals,
' points and tax follow, and last the total label and customer display are refreshed. Both rows
' come from the BSAccsm and BSAccsD binding sources' current positions, so the detail source must
' already point at the edited line. If any step throws, the error handler logs the line's field
' values and deletes that line from the sale.
Imports TouchFNB.DAL
Imports SmartAccLibrary
Imports TouchLib
Imports System.Text
Imports TouchFNB.Controller
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Printing
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.IO.File
Imports TouchFNB.DAL.DataMain
Imports System.Drawing.Printing
Imports DevExpress.Data
Imports System.Text.RegularExpressions
Imports System.Data.SqlTypes

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Called after the current detail row changes; needs a current header row on BSAccsm,
    ''' otherwise the cast fails and control goes to the Catch block.
    ''' </summary>
    Public Sub CalDetail()

        Try

            Dim bsTmp As Decimal = 0
            Dim discAmount As Decimal = 0
            Dim rowM As DataRow
            Dim rowD As DataRow


            rowM = CType(BSAccsm.Current, DataRowView).Row
            If BSAccsD.Count > 0 Then
                ' A line with an empty Barcode skips all line and header recalculation; only the
                ' total label and customer display steps after this If still run.
                rowD = CType(BSAccsD.Current, DataRowView).Row

                '18/04/2018 - Enhancement the qty validation for "Free Item" button
                If rowD("Barcode").ToString = "" Then
                Else
                    '===========================
                    rowD.BeginEdit()
                    ' Refund mode leaves Discount, ItemAmount, ItemTotal and points exactly as
                    ' they are; only the promotion label and header totals are rebuilt.
                    If Not bRefund Then
                        Dim iDiscount As Decimal = 0
                        ' A manual discount replaces every automatic promotion, keeping only the
                        ' user discount and the two coupon amounts.
                        If rowD("IsManualDiscount").ToString = "Y" Then
                            iDiscount = CDec(rowD("DiscountUser")) + CDec(rowD("Z007FixDiscAmt")) + CDec(rowD("Z007AutoFixDiscAmt"))
                        ElseIf rowD("UOMQty") < 1 And (rowD("MixID").ToString() <> "") Then
                            iDiscount = CDec(rowD("Discount"))
                        Else


                            ' Sums every promotion type's saving. Example: UOMQty 3, ItemPromoQty
                            ' 1, default price 10, promo price 8 gives (3-1)*(10-8) = 4, plus the
                            ' Z003 to Z008 amounts.
                            iDiscount = CDec((rowD("UOMQty") - rowD("ItemPromoQty")) * (rowD("ItemPriceDefault") - rowD("PromoPrice")) +
                                rowD("Z003PromoQty") * rowD("Z003DiscPerQty") +
                                rowD("Z004FixDiscAmt") +
                                rowD("Z004TierDiscPerQty") * rowD("Z004TierPromoQty") +
                                rowD("Z005PromoQty") * rowD("Z005DiscPerQty") +
                                rowD("Z006PromoQty") * rowD("ItemPriceDefault") +
                                rowD("Z007FixDiscAmt") + rowD("Z007AutoFixDiscAmt") +
                                rowD("Z008PromoQty") * rowD("Z008DiscPerQty"))
                        End If
                        rowD("PromotionType") = ""
                        ' Stored as a positive value whatever the sign of the sum, so the sign
                        ' handling below depends only on quantity.
                        rowD("Discount") = Math.Abs(iDiscount)

                        ' When GST or SST is active and the item's price includes tax, the
                        ' discount is converted to a tax-exclusive amount. Example: 10.60 at a 6%
                        ' rate becomes 10.60 / 106 * 100 = 10.00.
                        If rowD("sISGSTCom") = "Y" And (GstMalaysia.Instance().GSTEnableAndEffective Or SSTMalaysia.Instance().SSTEnableAndEffective) Then
                            rowD("Discount") = stRound(CDbl(rowD("Discount")) / (CDec(rowD("fGSTRate")) + 100) * 100, 8)
                        End If

                        rowD("ItemAmount") = stRound(CDec(rowD("UomQty")) * CDec(rowD("Price")), 2)

                        ' Positive quantities subtract the discount from the gross amount.
                        If CDec(rowD("UomQty")) > 0 Then
                            rowD("ItemTotal") = stRound(CDec(rowD("UomQty")) * CDec(rowD("Price")), 2) - CDec(rowD("Discount"))

                            rowD("StockPriceGlobalTotal") = stRound(CDec(rowD("UomQty")) * CDec(rowD("StockPriceGlobal")), 2)
                        Else
                            ' For zero or negative quantities the discount is added instead:
                            ' UomQty -2, Price 5, Discount 1 gives -10 + 1 = -9.
                            rowD("ItemTotal") = stRound(CDec(rowD("UomQty")) * CDec(rowD("Price")), 2) - CDec(rowD("Discount")) * -1

                            rowD("StockPriceGlobalTotal") = stRound(CDec(rowD("UomQty")) * CDec(rowD("StockPriceGlobal")), 2)
                        End If

                        ' Items with no point-exemption ID earn base points pro rata to the
                        ' header's Points per PointAmount; a PointAmount of zero throws here and
                        ' ends in the Catch block.
                        If String.IsNullOrEmpty(rowD("AcINCardPointExemptID").ToString()) Then
                            ' Example: ItemTotal 50, Points 1, PointAmount 10 gives 5.00 base
                            ' points.
                            rowD("ItemBasePoint") = stRound(CDec(rowD("ItemTotal")) * CDec(rowM("Points")) / CDec(rowM("PointAmount")), 2)
                            If IsDBNull(rowD("ItemBasePoint")) Then
                                rowD("ItemBasePoint") = rowD("ItemTotal")
                            End If

                        Else
                            rowD("ItemBasePoint") = 0

                        End If

                        ' Bonus points are the base points times the item's multiplier, so base
                        ' points must be set first.
                        rowD("ItemBonusPoint") = stRound(CDec(rowD("ItemBasePoint")) * CDec(rowD("ItemBonusPointMultiplier")), 2)

                    End If

                    ' Non-manual lines list every promotion recorded for the item, joined with
                    ' "+", for example "Volume Discount(5)+Coupon(2)".
                    If rowD("IsManualDiscount").ToString = "N" Then
                        rowD("PromotionType") = ""

                        Dim sPT As String
                        ' Single quotes in ItemNo are doubled so the filter expression stays
                        ' valid.
                        Dim rowsAcCSDPromotion() As DataRow = FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & rowD("ItemNo").ToString.Replace("'", "''") & "'")
                        For Each row As DataRow In rowsAcCSDPromotion
                            If rowD("PromotionType").ToString <> String.Empty Then
                                rowD("PromotionType") = rowD("PromotionType").ToString + "+"
                            End If

                            If row("AcPromotionSettingID").ToString = "Z001" Then

                                sPT = "Best Buy"
                            ElseIf row("AcPromotionSettingID").ToString = "Z002" Then

                                sPT = "Range Discount"
                            ElseIf row("AcPromotionSettingID").ToString = "Z003" Then

                                sPT = "Volume Discount"
                            ElseIf row("AcPromotionSettingID").ToString = "Z004" Then

                                sPT = "Quantity Discount"
                            ElseIf row("AcPromotionSettingID").ToString = "Z004Tier" Then

                                sPT = "Quantity Discount - Tier"
                            ElseIf row("AcPromotionSettingID").ToString = "Z005" Then

                                sPT = "Mix and Match"
                            ElseIf row("AcPromotionSettingID").ToString = "Z006" Then

                                sPT = "Free Article Promo"
                            ElseIf row("AcPromotionSettingID").ToString = "Z007" Then

                                sPT = "Coupon"
                            ElseIf row("AcPromotionSettingID").ToString = "Z007Auto" Then

                                sPT = "Coupon - Auto"
                            ElseIf row("AcPromotionSettingID").ToString = "Z008" Then

                                sPT = "Purchase with Purchase"
                            Else
                                ' Unknown setting IDs appear as their raw ID.
                                sPT = row("AcPromotionSettingID").ToString

                            End If
                            rowD("PromotionType") = rowD("PromotionType").ToString + sPT & "(" & row("DiscountValue").ToString & ")"

                        Next row

                    Else
                        ' Manual-discount lines that are not refunds list only their coupon
                        ' promotions, since the manual discount replaced the others.
                        If rowD("IsRefund").ToString = "N" Then
                            Dim sPT As String
                            Dim rowsAcCSDPromotion() As DataRow = FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & rowD("ItemNo").ToString.Replace("'", "''") & "'")
                            For Each row As DataRow In rowsAcCSDPromotion
                                ' The "+" separator goes in only before a coupon entry and only
                                ' when some text is already there.
                                If rowD("PromotionType").ToString <> String.Empty And (row("AcPromotionSettingID").ToString = "Z007" Or row("AcPromotionSettingID").ToString = "Z007Auto") Then
                                    rowD("PromotionType") = rowD("PromotionType").ToString + "+"
                                End If

                                If row("AcPromotionSettingID").ToString = "Z007" Then

                                    sPT = "Coupon"
                                    rowD("PromotionType") = rowD("PromotionType").ToString + sPT & "(" & row("DiscountValue").ToString & ")"
                                End If

                                If row("AcPromotionSettingID").ToString = "Z007Auto" Then
                                    sPT = "Coupon - Auto"
                                    rowD("PromotionType") = rowD("PromotionType").ToString + sPT & "(" & row("DiscountValue").ToString & ")"
                                End If


                            Next row

                        End If
                    End If

                    discAmount = 0
                    If rowD("RecNo").ToString <> "" Then
                        If CDec(rowD("ItemAmount")) > 0 Then
                            discAmount = CDec(rowD("Discount"))
                        Else
                            discAmount = CDec(rowD("Discount")) * -1
                        End If

                        ' With neither GST nor SST in effect, the line's tax fields are forced to
                        ' zero.
                        If Not GstMalaysia.Instance().GSTEnableAndEffective And Not SSTMalaysia.Instance().SSTEnableAndEffective Then
                            rowD("GSTComAmt") = 0
                            rowD("fGSTAmt") = 0
                        End If
                    End If

                    rowD.EndEdit()


                    rowM.BeginEdit()

                    ' Header totals are read from the Sum columns on the current detail row, so
                    ' the line must be finished (EndEdit) before this point.
                    rowM("TotalQty") = rowD("SumUomQty")

                    ' SST takes precedence: when it is in effect the GST line update is not
                    ' called.
                    If SSTMalaysia.Instance().SSTEnableAndEffective = True Then
                        SSTMalaysia.UpdateGSTAcCSD(rowD)
                    Else
                        GstMalaysia.UpdateGSTAcCSD(rowD)
                    End If

                    ' Runs after the line tax update, so the header amount uses the line values as
                    ' they stand after that call.
                    rowM("Amount") = rowD("SumItemTotal")
                    rowM("TotalItemBasePoint") = rowD("SumItemBasePoint")
                    ' A null points total falls back to the header Amount; a null bonus total
                    ' falls back to zero.
                    If IsDBNull(rowM("TotalItemBasePoint")) Then
                        rowM("TotalItemBasePoint") = rowM("Amount")
                    End If

                    rowM("TotalItemBonusPoint") = rowD("SumItemBonusPoint")
                    If IsDBNull(rowM("TotalItemBonusPoint")) Then
                        rowM("TotalItemBonusPoint") = 0
                    End If

                    ' Adds the current sale amount to the card's existing MAP amount.
                    rowM("MAPAmountTotal") = NewSmartInCard.MAPAmount + rowM("Amount")

                    If Not GstMalaysia.Instance().GSTEnableAndEffective And Not SSTMalaysia.Instance().SSTEnableAndEffective Then
                        rowM("Tax") = 0
                    End If

                    If (DefaultSetting.sTax1TakeAway = "Y") Then
                        ' With the take-away rule on, the CheckTax1TakeAway amount is excluded
                        ' from the Tax1 base. Example: Amount 100, excluded 20, fTax1 10 gives
                        ' 8.00.
                        rowM("Tax1") = stRound((CDec(rowM("Amount")) - CheckTax1TakeAway()) * DefaultSetting.fTax1 / 100, 2)
                    Else
                        rowM("Tax1") = stRound(CDec(rowM("Amount")) * DefaultSetting.fTax1 / 100, 2)
                    End If

                    ' The header tax update gets the whole detail table, not only the current
                    ' line.
                    If SSTMalaysia.Instance().SSTEnableAndEffective = True Then
                        SSTMalaysia.UpdateGSTAcCSM(rowM, FNBDataSet.AcCSD)
                    Else
                        GstMalaysia.UpdateGSTAcCSM(rowM, FNBDataSet.AcCSD)
                    End If

                    rowM.EndEdit()
                End If
            Else
                ' With no lines left, the header totals are zeroed directly, without BeginEdit, so
                ' the empty sale shows 0.
                rowM("Amount") = 0
                rowM("TotalQty") = 0
                rowM("NetAmount") = 0
                rowM("Tax") = 0
                rowM("Tax1") = 0
                rowM("fGSTAmt") = 0
            End If


            ' mAmount holds the tax-exclusive amount, while the label shows Amount plus fGSTAmt.
            mAmount = CDec(rowM("Amount"))
            lblTotal.Text = "Total:"
            lblAmount.Text = FormatNumber(CDec(rowM("Amount")) + CDec(rowM("fGSTAmt")), , , , )

            'Open customer display
            If BSAccsD.Count > 0 Then
                rowD = CType(BSAccsD.Current, DataRowView).Row
                ' During an undo-sale the per-item customer display is left unchanged.
                If Not bIsUndoSale Then
                    CustomerDisplayForItem(rowD, CDec(rowM("NetAmount")))
                End If

            Else
                ' With no lines, the customer display shows only the header NetAmount.
                CustomerDisplay("", "Total: " & FormatNumber(rowM("NetAmount"), , , , ))
            End If

        Catch ex As Exception
            ' With no current line there is nothing to report or remove, so only the message is
            ' logged.
            If BSAccsD.Current Is Nothing Then
                CatchError(50005, "Error Calculate the Item Amount", "CalDetail - " & ex.Message)
                Exit Sub
            End If
            Dim rowD As DataRow
            rowD = CType(BSAccsD.Current, DataRowView).Row

            ' Gathers the line's price, discount, promotion and tax fields into the log so the
            ' failing calculation can be traced.
            Dim str As New StringBuilder
            str.Append("DocumentNo:" & rowD("DocumentNo").ToString)
            str.Append(", ItemNo:" & rowD("ItemNo").ToString)
            str.Append(", StockID:" & rowD("StockID").ToString)
            str.Append(", Uom:" & rowD("Uom").ToString)
            str.Append(", Barcode:" & rowD("Barcode").ToString)
            str.Append(", UomQty:" & rowD("UomQty").ToString)
            str.Append(", PriceInput:" & rowD("PriceInput").ToString)
            str.Append(", Price:" & rowD("Price").ToString)
            str.Append(", PromoPrice:" & rowD("PromoPrice").ToString)
            str.Append(", ItemDiscValue:" & rowD("ItemDiscValue").ToString)
            str.Append(", IsDiscPrice:" & rowD("IsDiscPrice").ToString)
            str.Append(", DiscountUser:" & rowD("DiscountUser").ToString)
            str.Append(", Discount:" & rowD("Discount").ToString)
            str.Append(", StkDiscQty:" & rowD("StkDiscQty").ToString)
            str.Append(", MixDiscount:" & rowD("MixDiscount").ToString)
            str.Append(", MixNoOfItem:" & rowD("MixNoOfItem").ToString)
            str.Append(", DiscountMixMatch:" & rowD("DiscountMixMatch").ToString)
            str.Append(", RangeDiscAmt:" & rowD("RangeDiscAmt").ToString)
            str.Append(", FreeOneQty:" & rowD("FreeOneQty").ToString)
            str.Append(", RangeDiscValue:" & rowD("RangeDiscValue").ToString)
            str.Append(", DiscountQtyDisc:" & rowD("DiscountQtyDisc").ToString)
            str.Append(", PwpAmount:" & rowD("PwpAmount").ToString)
            str.Append(", DiscountPwp:" & rowD("DiscountPwp").ToString)
            str.Append(", ItemAmount:" & rowD("ItemAmount").ToString)
            str.Append(", ItemTotal:" & rowD("ItemTotal").ToString)
            str.Append(", ItemTotalWGST:" & rowD("ItemTotalWGST").ToString)
            str.Append(", fGSTAmt:" & rowD("fGSTAmt").ToString)
            str.Append(", fGSTRate:" & rowD("fGSTRate").ToString)
            str.Append(", AcGstTaxCode:" & rowD("AcGstTaxCode").ToString)
            str.Append(", ItemBasePoint:" & rowD("ItemBasePoint").ToString)
            str.Append(", ItemBonusPoint:" & rowD("ItemBonusPoint").ToString)
            CatchError(50005, "Error Calculate the Item Amount", "CalDetail - " & ex.Message _
                       & vbCrLf & vbCrLf & str.ToString)
            ' The warning is shown before the row is deleted, and the cashier must scan the item
            ' again to restore it.
            ShowTrxWarningDialog(" This Item will be cancelled !" & vbCrLf & "Please re-scan the item !", True)
            ' Removes the failing line so the sale is not left with a half-calculated row; the
            ' header totals are not recalculated here.
            rowD.Delete()
        End Try
    End Sub

End Class
