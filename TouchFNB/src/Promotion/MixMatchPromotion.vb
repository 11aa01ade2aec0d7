' Applies a mix-and-match promotion to a sale line and to the other detail rows that share the
' same promotion batch. GetMixMatchDiscount reads the first promotion row for the line's barcode
' and stamps the line with MixId and MixNoOfItem. It then gathers every row of that batch from
' dtAccsd, cheapest first, and counts how many complete sets the combined quantity makes. The
' discount method then decides which rows receive DiscountMixMatch. Any row given a discount has
' its DiscountPromo and CardGroupDiscount cleared, and all of its promotion records are replaced
' with one MIX AND MATCH record through UpdatePromotionType. frmMain.CalDetail is called
' afterwards, and any exception is reported through CatchError.
Namespace Promotion
Public Class MixMatchPromotion

    ''' <summary>
    ''' Sub get Mix and Match Promotion
    ''' </summary>
    ''' <param name="drow"></param>
    ''' <param name="dtAccsd"></param>
    ''' <remarks></remarks>
    Sub GetMixMatchDiscount(ByVal drow As DataRow, ByVal dtAccsd As DataTable)
        Dim dtPromo As DataTable
        Dim obj As New UpdatePromotionType
        dtPromo = OpenSql(String.Format("pfGetMixNMatchPromotion{0}", stQuotedStr(drow("BarCode").ToString)))
        If dtPromo.Rows.Count > 0 Then
            ' Only the first returned promotion row supplies the set size, discount type, value
            ' and method.
            Dim QtypromoMM As Integer = CInt(dtPromo.Rows(0)("MixMatchQty").ToString)
            Dim MMDiscType As String = dtPromo.Rows(0)("MixMatchDiscountType").ToString
            Dim MMDiscValue As Double = CDbl(dtPromo.Rows(0)("MixMatchDiscountValue").ToString)
            Dim MMDiscMeth As String = dtPromo.Rows(0)("MixMatchDiscountMethod").ToString
            ' The line is stamped before the batch rows are selected, so if the line belongs to
            ' dtAccsd the MixID filter picks it up.
            drow("MixId") = dtPromo.Rows(0)("BatchId")
            drow("MixNoOfItem") = dtPromo.Rows(0)("MixMatchQty")
            Try
                'loop dalam DS data berkaitan
                Dim QtyItem As Double = 0
                Dim totalUom As Double = 0
                Dim diAmount As Double = 0
                Dim diPrice As Double = 0
                Dim doAmount As Double = 0
                Dim doPrice As Double = 0
                Dim totalDiscount As Double = 0
                Dim totalQtyDiscount As Double = 0
                Dim ItemAmount As Double = 0
                Dim TotalItemPot As Double = 0
                Dim QtyMatch As Integer
                ' Sorting by Price ascending makes every later walk over these rows reach the
                ' cheapest items first.
                Dim drAcCsd() As DataRow = dtAccsd.Select("MixID = '" & dtPromo.Rows(0)("BatchId").ToString & "'", "Price Asc")
                ' totalUom is the combined quantity of the batch. QtyItem counts only the quantity
                ' of rows that already carry a mix-and-match discount.
                For Each dr In drAcCsd
                    totalUom += CDbl(dr("UomQty"))
                    Dim itemMinumumQty As Double = CDbl(dr("MixNoOfItem"))
                    Dim MMDiscValueItem As Double = CDbl(dr("MixDiscount"))
                    totalQtyDiscount += CDbl(dr("DiscountMixMatch"))
                    If dr("DiscountMixMatch") <> 0 Then
                        QtyItem += dr("UomQty")
                    End If
                Next
                'kira qty item promotion kena beli
                QtyMatch = Math.Floor((totalUom / QtypromoMM))
                If QtyMatch > 0 Then
                    'start loop and calculate
                    Select Case MMDiscMeth
                        Case "LSIO" 'LOWEST SAME ITEM ONLY
                            Dim NewDiscount As Double
                            ' Only this line is changed: it gets a per-unit discount while the set
                            ' count exceeds the discounted quantity, it is zeroed when below, and
                            ' it is left unchanged when equal.
                            If QtyMatch - QtyItem > 0 Then
                                If MMDiscType = "P" Then
                                    ' For type P the value is a percentage of the unit price
                                    ' rounded to 2 places; for example, Price 10 at 20 gives 2.00.
                                    ' Any other type uses the value as a flat amount.
                                    NewDiscount = Math.Round((drow("Price") * MMDiscValue) / 100, 2)
                                Else
                                    NewDiscount = MMDiscValue
                                End If
                                drow("discountMixMatch") = NewDiscount
                            ElseIf QtyMatch - QtyItem < 0 Then
                                drow("discountMixMatch") = 0
                            End If
                            If drow("DiscountMixMatch") <> 0 Then
                                drow("DiscountPromo") = 0
                                drow("CardGroupDiscount") = 0
                                ' An empty type removes every promotion record of the item before
                                ' the MIX AND MATCH record is added.
                                obj.DeletePromotionType(CType(drow("ItemNo"), Integer), "")
                                obj.InsertPromotionType(CType(drow("Documentno"), String), CType(drow("ItemNo"), Integer), CType(drow("discountMixMatch"), Decimal),
                                "MIX AND MATCH", CStr(dtPromo.Rows(0)("PlanId")), CStr(dtPromo.Rows(0)("ScheduleId")), CStr(dtPromo.Rows(0)("BatchId")))
                            End If
                            frmMain.CalDetail()
                        Case "ALL"
                            Dim NewDiscount As Double
                            ' Units covered by the complete sets are shared out cheapest first.
                            ' With 2 sets of 3, rows of quantity 4 and 3 at 1.00 per unit get 4.00
                            ' and 2.00, and any later row gets 0.
                            Dim remainingFreeQty As Integer = (QtyMatch * QtypromoMM)
                            For Each dr1 As DataRow In drAcCsd
                                If MMDiscType = "P" Then
                                    NewDiscount = Math.Round((dr1("Price") * MMDiscValue) / 100, 2)
                                Else
                                    NewDiscount = MMDiscValue
                                End If
                                If dr1("UomQty") <= remainingFreeQty Then
                                    remainingFreeQty = remainingFreeQty - dr1("UomQty")
                                    NewDiscount = NewDiscount * dr1("UomQty")
                                Else
                                    NewDiscount = NewDiscount * remainingFreeQty
                                    remainingFreeQty = 0
                                End If
                                ' The records are only replaced when the computed discount is
                                ' nonzero.
                                dr1.BeginEdit()
                                dr1("DiscountMixMatch") = NewDiscount
                                If dr1("DiscountMixMatch") <> 0 Then
                                    dr1("DiscountPromo") = 0
                                    dr1("CardGroupDiscount") = 0
                                    obj.DeletePromotionType(CType(dr1("ItemNo"), Integer), "")
                                    obj.InsertPromotionType(CType(dr1("Documentno"), String), CType(dr1("ItemNo"), Integer), CType(dr1("discountMixMatch"), Decimal),
                                   "MIX AND MATCH", CStr(dtPromo.Rows(0)("PlanId")), CStr(dtPromo.Rows(0)("ScheduleId")), CStr(dtPromo.Rows(0)("BatchId")))
                                End If
                                dr1.EndEdit()
                            Next

                            ' The bound list is walked from the first row, so frmMain.CalDetail
                            ' runs while each row of this batch is the current one.
                            frmMain.BSAccsD.MoveFirst()
                            For i As Integer = 0 To frmMain.BSAccsD.Count - 1
                                Dim drcsd As DataRow
                                drcsd = CType(frmMain.BSAccsD.Current, DataRowView).Row
                                If drcsd("MixId") = dtPromo.Rows(0)("BatchId").ToString Then
                                    frmMain.CalDetail()
                                End If
                                frmMain.BSAccsD.MoveNext()
                            Next
                        Case "LPIO"
                            Dim NewDiscount As Double
                            ' Only the first, lowest-priced row of the batch gets the discount,
                            ' and it is not multiplied by quantity.
                            For Each dr1 As DataRow In drAcCsd
                                If MMDiscType = "P" Then
                                    NewDiscount = Math.Round((dr1("Price") * MMDiscValue) / 100, 2)
                                Else
                                    NewDiscount = MMDiscValue
                                End If
                                dr1("discountMixMatch") = NewDiscount
                                If dr1("DiscountMixMatch") <> 0 Then
                                    dr1("DiscountPromo") = 0
                                    dr1("CardGroupDiscount") = 0
                                    obj.DeletePromotionType(CType(dr1("ItemNo"), Integer), "")
                                    obj.InsertPromotionType(CType(dr1("Documentno"), String), CType(dr1("ItemNo"), Integer), CType(dr1("discountMixMatch"), Decimal),
                               "MIX AND MATCH", CStr(dtPromo.Rows(0)("PlanId")), CStr(dtPromo.Rows(0)("ScheduleId")), CStr(dtPromo.Rows(0)("BatchId")))
                                End If
                                Exit For
                            Next

                            frmMain.BSAccsD.MoveFirst()
                            For i As Integer = 0 To frmMain.BSAccsD.Count - 1
                                Dim drcsd As DataRow
                                drcsd = CType(frmMain.BSAccsD.Current, DataRowView).Row
                                If drcsd("MixId") = dtPromo.Rows(0)("BatchId").ToString Then
                                    frmMain.CalDetail()
                                End If
                                frmMain.BSAccsD.MoveNext()
                            Next

                        Case "FAMT"
                            ' doAmount collects the value of the covered units: the full
                            ' ItemAmount of rows that fit, and Price times the leftover units for
                            ' the row where coverage runs out. totalDiscount sums the discounts
                            ' those fully covered rows already hold.
                            Dim remainingFreeQty As Integer = (QtyMatch * QtypromoMM)
                            Dim newDiscount As Double
                            For Each dr1 As DataRow In drAcCsd 'loop dalam data untuk promo tersebut
                                If dr1("UomQty") <= remainingFreeQty Then
                                    doAmount += dr1("ItemAmount")
                                    remainingFreeQty = remainingFreeQty - dr1("UomQty")
                                    totalDiscount += dr1("DiscountMixMatch")
                                    dr1("DiscountPromo") = 0
                                    dr1("CardGroupDiscount") = 0
                                Else
                                    doAmount += Math.Round((remainingFreeQty) * dr1("Price"), 2)
                                    remainingFreeQty = 0
                                End If
                            Next
                            ' The discount is the covered value minus the set price times the set
                            ' count. For example, 26.00 covered across 2 sets at 10.00 gives 6.00.
                            newDiscount = doAmount - (MMDiscValue * QtyMatch)
                            ' The discount is redistributed only when it differs from what the
                            ' covered rows already hold.
                            If newDiscount <> totalDiscount Then
                                If newDiscount > 0 Then
                                    For Each dr1 As DataRow In drAcCsd
                                        If newDiscount < 0 Then Exit For
                                        ' A row without a discount takes the smaller of its
                                        ' ItemAmount and what remains. A row that already has a
                                        ' discount uses its existing amount up. Either way, the
                                        ' remainder shrinks by that row's share.
                                        If dr1("discountMixMatch") = 0 Then
                                            If newDiscount > dr1("ItemAmount") Then
                                                dr1("discountMixMatch") = dr1("ItemAmount")
                                            Else
                                                dr1("DiscountMixMatch") = newDiscount
                                            End If
                                            ' With rows of 5.00 and 8.00 and 6.00 to share, the
                                            ' first takes 5.00, the second takes 1.00, the
                                            ' remainder becomes -7.00, and the loop stops at the
                                            ' next row.
                                            newDiscount = newDiscount - dr1("ItemAmount")
                                        Else

                                            newDiscount = newDiscount - dr1("DiscountMixMatch")
                                        End If

                                        If dr1("DiscountMixMatch") <> 0 Then
                                            dr1("DiscountPromo") = 0
                                            dr1("CardGroupDiscount") = 0
                                            obj.DeletePromotionType(CType(dr1("ItemNo"), Integer), "")
                                            obj.InsertPromotionType(CType(dr1("Documentno"), String), CType(dr1("ItemNo"), Integer), CType(dr1("discountMixMatch"), Decimal),
                                        "MIX AND MATCH", CStr(dtPromo.Rows(0)("PlanId")), CStr(dtPromo.Rows(0)("ScheduleId")), CStr(dtPromo.Rows(0)("BatchId")))
                                        End If
                                    Next
                                Else
                                    ' When the set price is not below the covered value, only this
                                    ' line's discount and records are cleared.
                                    drow("DiscountMixMatch") = 0
                                    obj.DeletePromotionType(CType(drow("ItemNo"), Integer), "")
                                End If

                            End If
                            ' Unlike the other methods, frmMain.CalDetail here runs for every
                            ' bound row, not just rows of this batch.
                            frmMain.BSAccsD.MoveFirst()
                            For i As Integer = 0 To frmMain.BSAccsD.Count - 1
                                frmMain.CalDetail()
                                frmMain.BSAccsD.MoveNext()
                            Next
                    End Select
                Else
                    ' Without a complete set, this line's discount is zeroed.
                    drow("discountMixMatch") = 0
                    frmMain.CalDetail()
                End If
            Catch ex As Exception
                CatchError(50011, "Error Checking Mix and Match Discount", ex.Message)
            End Try
        End If
    End Sub
End Class
End Namespace
