Namespace Promotion
Public Class AddOnPromotion
    Public Shared Function GetAddOnStockList(ByVal dRow As DataRow) As DataTable
        Return FuncLib.OpenSql(" pfGetSchAddOnPromotion " & FuncLib.stQuotedStr(dRow("Barcode").ToString))
    End Function
    Public Shared Sub GetAddOnPrice(dRow As DataRow, dtAccsd As DataTable, dtAddOn As DataTable)
        Dim Upd As New UpdatePromotionType
        For Each r As DataRow In dtAddOn.Rows
            If dtAccsd.Select("Barcode=" & FuncLib.stQuotedStr(r("StockBarCode"))).Length > 0 Then
                If dRow("PromoPrice") <= dRow("Price") Then
                    dRow("PromoPrice") = r("PosPromoPrice")
                    dRow("DiscountPromo") = CDbl(dRow("Price")) - CDbl(dRow("PromoPrice"))
                    dRow("CardGroupDiscount") = 0
                    Upd.DeletePromotionType(dRow("ItemNo"), "")
                    Upd.InsertPromotionType(dRow("Documentno"), dRow("ItemNo"), dRow("RangeDiscAmt"), "ADD ON", r("PlanId"), r("ScheduleId"), r("BatchId"))
                End If
            End If
        Next
    End Sub
End Class

Public Class RangePromotion
    Public Sub GetRangeDiscount(ByVal dRow As DataRow, ByVal dtAccsd As DataTable)
        Dim Upd As New UpdatePromotionType
        ' Collects every line in dtAccsd with the same barcode as dRow, so the range tier is
        ' chosen by the combined quantity and not by this line alone.
        Dim dr() As DataRow = dtAccsd.Select("Barcode = '" & dRow("BarCode").ToString & "'") ' Get Quantity for Same Barcode
        Dim Qty As Decimal
        For Each r As DataRow In dr
            ' For example, two lines of the barcode with UomQty 2 and 3 give Qty 5, which is
            ' passed with the quoted barcode to pfGetRangePromotion.
            Qty += r("UomQty")
        Next
        Dim dt As DataTable = FuncLib.OpenSql($"pfGetRangePromotion{FuncLib.stQuotedStr(dRow("BarCode").ToString)},{Qty}")
        If dt.Rows.Count > 0 Then '------Got Promo Data
            For Each r As DataRow In dr
                ' Only the first returned tier is used. With DiscountType "P", DiscountValue is a
                ' percentage of line value, for example 3 × 4.00 × 10 / 100 = 1.20; any other type
                ' treats it as an amount per unit, for example 3 × 0.50 = 1.50.
                If dt.Rows(0)("DiscountType").ToString = "P" Then
                    r("RangediscAmt") = Math.Round(CDbl(r("UomQty")) * CDbl(r("Price")) * (dt.Rows(0)("DiscountValue") / 100), 2)
                    ' A range discount replaces the promo and card-group discounts on the same
                    ' line, so those columns are zeroed before the RANGE QUANTITY DISCOUNT record
                    ' is written.
                    r("DiscountPromo") = 0
                    r("CardGroupDiscount") = 0
                    Upd.DeletePromotionType(r("ItemNo"), "")
                    Upd.InsertPromotionType(r("Documentno"), r("ItemNo"), r("RangeDiscAmt"), "RANGE QUANTITY DISCOUNT", dt.Rows(0)("PlanId"), dt.Rows(0)("ScheduleId"), dt.Rows(0)("BatchId"))
                Else
                    r("RangediscAmt") = Math.Round(CDbl(r("UomQty")) * CDbl(dt.Rows(0)("DiscountValue")), 2)
                    r("DiscountPromo") = 0
                    r("CardGroupDiscount") = 0
                    Upd.DeletePromotionType(r("ItemNo"), "")
                    Upd.InsertPromotionType(r("Documentno"), r("ItemNo"), r("RangeDiscAmt"), "RANGE QUANTITY DISCOUNT", dt.Rows(0)("PlanId"), dt.Rows(0)("ScheduleId"), dt.Rows(0)("BatchId"))
                End If
            Next
        Else '----No Promo Data
            ' With no matching tier, the range amounts are cleared and only the RANGE QUANTITY
            ' DISCOUNT record is deleted, so other promotion types stored for these lines stay.
            For Each r As DataRow In dr
                r("RangediscAmt") = 0
                Upd.DeletePromotionType(r("ItemNo"), "RANGE QUANTITY DISCOUNT")
            Next
        End If
        ' Walks frmMain.BSAccsD from its first item, moving Current forward once per item.
        ' CalDetail is called while Current sits on each row that has a non-empty RecNo and this
        ' barcode, so every affected line is recalculated.
        If dr.Length > 0 Then
            frmMain.BSAccsD.MoveFirst()
            For i As Integer = 0 To frmMain.BSAccsD.Count - 1
                Dim r As DataRow = CType(frmMain.BSAccsD.Current, DataRowView).Row
                If r("RecNo") <> "" Then
                    If r("Barcode") = dRow("BarCode").ToString Then
                        frmMain.CalDetail()
                    End If
                End If
                frmMain.BSAccsD.MoveNext()
            Next
        End If

    End Sub
End Class
End Namespace
