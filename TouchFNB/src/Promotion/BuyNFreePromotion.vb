' Works out how many units of one sale line are free under buy-and-free promotions and records the
' result on that line. GetBuyNFreeDiscount loads the promotions for the line's barcode and totals
' bought and already-free quantities across the detail rows in dtAccsd. It then writes FreeOneQty,
' clears DiscountPromo and CardGroupDiscount, and replaces the item's BUY AND FREE record through
' UpdatePromotionType before calling frmMain.CalDetail. Each promotion row overwrites the line's
' fields, so the last row returned decides the outcome.
Imports System.Math
Namespace Promotion
Public Class BuyNFreePromotion

    ''' <summary>
    ''' Sub get Buy and free Promotion
    ''' </summary>
    ''' <param name="dRow"></param>
    ''' <param name="dtAccsd"></param>
    ''' <remarks></remarks>
    Sub GetBuyNFreeDiscount(ByVal dRow As DataRow, ByVal dtAccsd As DataTable)
        Dim dtBuyNFree As DataTable
        Dim QualifyQtyBuy As Double
        Dim dQtyFree As Double
        Dim curFreeQty As Double
        Dim sBarcode As String
        Dim obj As New UpdatePromotionType
        sBarcode = dRow("Barcode").ToString
        ' The stored procedure name is followed by the barcode as quoted by stQuotedStr.
        dtBuyNFree = OpenSql("pfGetBuyNFreePromotion " & stQuotedStr(sBarcode))
        If dtBuyNFree.Rows.Count > 0 Then
            For Each dr As DataRow In dtBuyNFree.Rows
                QualifyQtyBuy = 0
                dQtyFree = 0
                ' The barcode test depends only on the promotion row. If the promotion's stock
                ' barcode is this line's own, matching rows add both bought and free quantity.
                ' Otherwise, rows of the promotion barcode count as bought, and rows of this
                ' line's barcode add their free quantity.
                For Each drAccsd As DataRow In dtAccsd.Rows
                    If dr("StockBarCode").ToString = sBarcode Then
                        If drAccsd("BarCode").ToString = dr("StockBarCode").ToString Then
                            QualifyQtyBuy += drAccsd("UomQty")
                            dQtyFree += drAccsd("FreeOneQty")
                        End If
                    Else
                        If drAccsd("BarCode").ToString = dr("StockBarCode").ToString Then
                            QualifyQtyBuy += drAccsd("UomQty")
                        ElseIf drAccsd("BarCode").ToString = sBarcode Then
                            dQtyFree += drAccsd("FreeOneQty")
                        End If
                    End If
                Next
                If QualifyQtyBuy >= dr("QuantityBuy") Then
                    ' The count is whole sets times free units per set. For example, 5 bought with
                    ' QuantityBuy 2 and QuantityFree 1 gives Floor(2.5) × 1 = 2.
                    curFreeQty = Math.Floor(QualifyQtyBuy / dr("QuantityBuy")) * (dr("QuantityFree"))
                    If dr("StockBarCode").ToString = sBarcode Then
                        ' For the same item, with dQtyFree 0 and the line's FreeOneQty 0, the
                        ' count of 2 stays 2 here and then becomes Floor((2 + 0) / 2) = 1.
                        curFreeQty = (curFreeQty - (dQtyFree * 2)) + (dRow("FreeOneQty"))
                        curFreeQty = Math.Floor(((curFreeQty) + (CDbl(dRow("FreeOneQty")) * 2)) / 2)
                    Else
                        curFreeQty = (curFreeQty - dQtyFree) + (dRow("FreeOneQty"))
                    End If
                    ' Free units are capped at the line's own UomQty. Deleting before inserting
                    ' leaves one BUY AND FREE record for the item, valued at Price times
                    ' FreeOneQty passed to stRound with 2.
                    If curFreeQty > dRow("UomQty") Then
                        dRow("FreeOneQty") = dRow("UomQty")
                        dRow("DiscountPromo") = 0
                        dRow("CardGroupDiscount") = 0
                        obj.DeletePromotionType(CType(dRow("ItemNo"), Integer), "BUY AND FREE")
                        If dRow("FreeOneQty") <> 0 Then obj.InsertPromotionType(CType(dRow("Documentno"), String), CType(dRow("ItemNo"), Integer), stRound(CDec(dRow("Price")) * CDec(dRow("FreeOneQty")), 2),
                            "BUY AND FREE", CStr(dr("PlanId")), CStr(dr("ScheduleId")), CStr(dr("BatchId")))
                    Else
                        dRow("FreeOneQty") = curFreeQty
                        dRow("DiscountPromo") = 0
                        dRow("CardGroupDiscount") = 0
                        obj.DeletePromotionType(CType(dRow("ItemNo"), Integer), "BUY AND FREE")
                        If dRow("FreeOneQty") <> 0 Then obj.InsertPromotionType(CType(dRow("Documentno"), String), CType(dRow("ItemNo"), Integer), stRound(CDec(dRow("Price")) * CDec(dRow("FreeOneQty")), 2),
                            "BUY AND FREE", CStr(dr("PlanId")), CStr(dr("ScheduleId")), CStr(dr("BatchId")))
                    End If
                Else
                    ' Below QuantityBuy, the line loses its free units and its BUY AND FREE
                    ' record.
                    dRow("FreeOneQty") = 0
                    obj.DeletePromotionType(CType(dRow("ItemNo"), Integer), "BUY AND FREE")
                End If
                frmMain.CalDetail()
            Next
        End If
    End Sub
End Class
End Namespace
