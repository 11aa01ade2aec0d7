' Decides whether one sale line qualifies for a purchase-with-purchase price and, if so, gives it
' a per-unit discount. GetPWPDiscount copies the promotion price and qualifying amount onto the
' line. It then measures the spend already used by lines holding a PWP discount and the spend of
' the remaining lines outside excluded stock groups. The discount is applied when the unused
' spend, less the line's own total, covers the qualifying amount for its quantity. A line stops
' qualifying once the promotion's item limits are reached, and a qualifying line has its promotion
' records replaced with one PURCHASE WITH PURCHASE record.
Namespace Promotion
Public Class PWPPromotion

    ''' <summary>
    ''' Sub get Purchase with Purchase Promotion
    ''' </summary>
    ''' <param name="drow"></param>
    ''' <param name="dtAccsd"></param>
    ''' <remarks></remarks>
    Sub GetPWPDiscount(ByVal drow As DataRow, ByVal dtAccsd As DataTable)
        Dim dtpwp As DataTable
        Dim QualifyQtyBuy As Double
        Dim curFreeQty As Double
        Dim sBarcode As String
        Dim obj As New UpdatePromotionType
        Dim qtyItemSelected As Integer
        Dim qtySumItemSelected As Integer
        Dim CalMinusOrSumItem As Double
        Dim drSelect() As DataRow
        Dim dtPwpExcludeCalc As DataTable
        Dim bPwpExcludeCalc As Boolean
        dtpwp = OpenSql(String.Format("pfGetPWPPromotion{0}", stQuotedStr(drow("BarCode").ToString)))
        If dtpwp.Rows.Count > 0 Then
            QualifyQtyBuy = 0
            sBarcode = ""
            qtyItemSelected = 0
            drow("PwpPrice") = dtpwp.Rows(0)("PosPromoPrice")
            drow("PwpAmount") = dtpwp.Rows(0)("PwpValidAmount")
            ' Lines already discounted consume spend through their PwpAmount and count toward the
            ' limits.
            drSelect = dtAccsd.Select("DiscountPWP <> 0")
            For Each dr In drSelect
                If CDbl(dr("DiscountPwp")) <> 0 Then
                    QualifyQtyBuy += CDbl(dr("PwpAmount"))
                    ' This counts barcode changes in Select order, which equals the number of
                    ' distinct barcodes only when equal barcodes sit next to each other.
                    If dr("BarCode").ToString <> sBarcode Then
                        sBarcode = dr("BarCode").ToString
                        qtySumItemSelected += 1
                    End If
                    If dr("Barcode").ToString = drow("Barcode").ToString Then
                        qtyItemSelected += 1
                    End If
                End If

            Next

            'check item yang kena discount tapi belum ada lagi
            bPwpExcludeCalc = False
            dtPwpExcludeCalc = OpenSql("Select AcStockGroupID from AcPromotionPwpPlanSchExcludeCalc where AcPromotionPWPPlanSchPromoMId = " & stQuotedStr(dtpwp.Rows(0)("scheduleId").ToString))
            Dim drSelect1() As DataRow
            drSelect1 = dtAccsd.Select("DiscountPWP = 0")
            ' Each undiscounted line adds its ItemTotal unless its StockGroup appears in the
            ' schedule's exclusion list. The flag is reset for every line.
            For Each dr1 In drSelect1
                For Each dr As DataRow In dtPwpExcludeCalc.Rows
                    If dr("AcStockGroupID").ToString = dr1("StockGroup").ToString Then
                        bPwpExcludeCalc = True
                    End If
                Next
                If bPwpExcludeCalc = False Then
                    CalMinusOrSumItem += CDbl(dr1("ItemTotal"))
                End If
                bPwpExcludeCalc = False
            Next
            'end checking
            Dim SchPromoPwpQtyforDifferentItem As Integer
            Dim SchPromoPwpQtyForSameItem As Integer
            SchPromoPwpQtyforDifferentItem = dtpwp.Rows(0)("SchPromoPwpQtyforDifferentItem")
            SchPromoPwpQtyForSameItem = dtpwp.Rows(0)("SchPromoPwpQtyForSameItem")
            ' The sub exits once either limit is reached: distinct discounted items at the
            ' different-item count, or discounted lines of this barcode at the same-item count.
            If qtySumItemSelected >= SchPromoPwpQtyforDifferentItem Or qtyItemSelected >= SchPromoPwpQtyForSameItem Then
                Exit Sub
            End If
            ' Example: an eligible undiscounted total of 100 that includes this line's 10, with 30
            ' already used, leaves 60. With PwpAmount 25 and UomQty 2, the 50 needed is covered.
            curFreeQty = (CalMinusOrSumItem - QualifyQtyBuy) - drow("ItemTotal")
            'semak baki selain item beriwarna itu adalah adalah baki tu mcm mana sewajarnya begitu mencapai value pwp maka discount hitunglaa pwp
            If curFreeQty >= CDbl(drow("PwpAmount")) * CDbl(drow("UomQty")) Then
                drow.BeginEdit()
                ' The per-unit discount is the normal price minus the PWP price.
                drow("DiscountPwp") = CDbl(drow("Price")) - CDbl(drow("PwpPrice"))
                drow("DiscountPromo") = 0
                drow("CardGroupDiscount") = 0
                obj.DeletePromotionType(CType(drow("ItemNo"), Integer), "") 'general
                obj.InsertPromotionType(CType(drow("Documentno"), String), CType(drow("ItemNo"), Integer), CType(drow("DiscountPwp"), Decimal),
                    "PURCHASE WITH PURCHASE", CStr(dtpwp.Rows(0)("PlanId")), CStr(dtpwp.Rows(0)("ScheduleId")), CStr(dtpwp.Rows(0)("BatchId")))
                drow.EndEdit()
                frmMain.CalDetail()
            End If

        End If

    End Sub
End Class
End Namespace
