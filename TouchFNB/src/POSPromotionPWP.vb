''' <summary>
''' Applies purchase-with-purchase promotions to the stock lines in TargetStockList. The constructor
''' loads PromotionTableCache keyed by StockBarcode. FindBarcode adds each barcode's promotions from
''' the database and removes barcodes flagged price-exclusive. DoCalculation then walks the cached
''' promotions from the highest spend threshold down; for each promotion the remaining amount still
''' covers, it grants discounted units of the promoted barcode, writes PwP quantities and prices
''' onto its lines, and adds one AcCsdPromotionType record per line touched.
''' InitTargetLocationAndDate must run first, because database fetches use TargetPromotionDate.
''' </summary>
Public Class POSPromotionPWP
    Inherits POSPromotionBase
    Implements IPOSPromotion

    Public Property PromotionTable As DataTable
    Public Property PromotionTableCache As DataTable
    ''' <summary>
    ''' Sent to the stored procedure as 'Y' or 'N' on each per-barcode fetch; rows already in the
    ''' cache are not fetched again when it changes.
    ''' </summary>
    Public Property TargetCustomerIsMember As Boolean

    Public Sub New()
        MyBase.New
        InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_PurchaseWithPurchase
    End Sub

    Private Sub InitPromotionTableCache()
        With New SmartPOSCommand(String.Empty)
            ' Empty barcode and member flag with a far-future date give the initial contents. The
            ' primary key set below lets FindBarcode use Rows.Find, which throws without one, and
            ' makes Merge update rows with the same barcode instead of adding them.
            .SQL = "Exec pfPromotionPWP '','3000-01-01','' "
            PromotionTableCache = .ExecuteDataTable
            PromotionTableCache.PrimaryKey = New DataColumn() {PromotionTableCache.Columns("StockBarcode")}
        End With
    End Sub

    ''' <summary>
    ''' Returns the cached promotion row for the barcode. On a miss it fetches from the database for
    ''' TargetPromotionDate and retries, so the result is Nothing when no promotion exists or the
    ''' barcode was removed as price-exclusive.
    ''' </summary>
    Private Function FindBarcode(strBarcode As String) As DataRow
        Dim oRow As DataRow = PromotionTableCache.Rows.Find(strBarcode)

        If oRow Is Nothing Then
            PromotionTableCache.Merge(GetPromotionFromDB(strBarcode, TargetPromotionDate))

            ' Picks the bill lines flagged IsPriceExclusive = 'Y', with null treated as empty.
            ' Every cached promotion for those barcodes is deleted, so such items never get a PwP
            ' price.
            Dim rowsNotExclusive() As DataRow = TargetStockList.Select("isnull(IsPriceExclusive,'')='Y'")
            For i As Integer = 0 To rowsNotExclusive.Length - 1
                Dim oRowNotExcl As DataRow = rowsNotExclusive(i)
                For Each dr As DataRow In PromotionTableCache.Rows
                    If dr("StockBarcode") = oRowNotExcl("Barcode") Then
                        If dr.RowState <> DataRowState.Deleted Then
                            dr.BeginEdit()
                            Dim oCurrentRow As DataRow = dr
                            oCurrentRow.Delete()
                            oCurrentRow.EndEdit()
                        End If
                    End If
                Next
                ' AcceptChanges removes the rows marked Deleted from the table, so the retry Find
                ' below cannot return them and later Selects do not see them.
                PromotionTableCache.AcceptChanges()
            Next
            oRow = PromotionTableCache.Rows.Find(strBarcode)
        End If
        Return oRow
    End Function

    Private Function GetPromotionFromDB(strBarcode As String, dDate As DateTime) As DataTable
        With New SmartPOSCommand(String.Empty)
            .SQL = "Exec pfPromotionPWP @StockBarcode#s, @TargetPromotionDate#t, @IsMember#s"
            .SetParameter("StockBarcode", strBarcode, True)
            .SetParameter("TargetPromotionDate", dDate)
            If TargetCustomerIsMember Then
                .SetParameter("IsMember", "Y", True)
            Else
                .SetParameter("IsMember", "N", True)
            End If
            Return .ExecuteDataTable
        End With
    End Function

    ''' <summary>
    ''' Returns True once any item passes the price, threshold and distinct-item checks for some
    ''' promotion, even if no unit is then granted. totalAmount starts at GrossAmount, and each
    ''' granted unit consumes its promo price plus the promotion's PwpValidAmount, so earlier
    ''' promotions shrink what later ones can use.
    ''' </summary>
    Public Function DoCalculation(GrossAmount As Decimal) As Boolean
        Dim oArrPitem As DataRow
        Dim StockBarcodeField() As String = {"Barcode"}
        Dim strBarcode As String = ""
        ' One row per barcode: Sum is the total UOMQty, PromoPrice is the highest PromoPrice, and
        ' Price is the lowest Price across that barcode's lines.
        Dim oGroup As DataTable = GroupByMultiple(StockBarcodeField, "UOMQty", TargetStockList)
        Dim alreadyCalc As Boolean = False
        ' Holds the excluded stock groups of each promotion schedule ID, so an ID is queried at
        ' most once per call unless it has no exclusion rows, in which case it is queried each
        ' time it comes up.
        Dim oDTPwpExc As New DataTable
        oDTPwpExc.Columns.Add("AcPromotionPwpPlanSchPromoMID")
        oDTPwpExc.Columns.Add("AcStockGroupID")

        ' Fills PromotionTableCache for every barcode on the bill, so the sorted Select below sees
        ' all their promotions.
        For Each oRow As DataRow In oGroup.Rows
            If oRow("Barcode").ToString <> "" Then
                oArrPitem = FindBarcode(oRow("Barcode").ToString)
            End If
        Next

        Dim totalAmount As Decimal = GrossAmount
        Dim iCount As Integer = 0
        Dim prevPromotionID = String.Empty
        ' Highest spend thresholds come first, then larger distinct-item and same-item caps, then
        ' larger discounts, with the schedule ID as the final tie-break.
        Dim oPStockArr As DataRow() = PromotionTableCache.Select("", "PwpValidAmount DESC, SchPromoPwpQtyForDifferentItem DESC, SchPromoPwpQtyForSameItem DESC, DiscountAmount DESC, AcPromotionPwpPlanSchPromoMID")
        If oPStockArr.Length > 0 Then
            For Each oPStockRow As DataRow In oPStockArr
                ' Quick reject before any exclusion lookup; the check is repeated below with
                ' excluded amounts taken off.
                If oPStockRow("PwpValidAmount") > totalAmount Then
                    Continue For
                End If

                Dim SumOfAmount As Decimal = 0
                Dim oExcAmount() As DataRow = oDTPwpExc.Select("AcPromotionPwpPlanSchPromoMID='" & oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString & "'")
                If oExcAmount.Length < 1 Then
                    Dim oSC As New SmartPOSCommand("Select AcPromotionPwpPlanSchPromoMID,AcStockGroupID From AcPromotionPwpPlanSchExcludeCalc Where AcPromotionPwpPlanSchPromoMID=@AcPromotionPwpPlanSchPromoMID#s")
                    oSC.SetParameter("AcPromotionPwpPlanSchPromoMID", oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString, True)
                    Dim dt As DataTable = oSC.ExecuteDataTable
                    oDTPwpExc.Merge(dt)
                End If

                Dim oRowExc() As DataRow = oDTPwpExc.Select("AcPromotionPwpPlanSchPromoMID='" & oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString & "'")
                ' Each grouped barcode that AcStkAll places in an excluded stock group adds
                ' quantity × highest promo price to SumOfAmount. A barcode in two excluded groups
                ' is counted twice.
                If oRowExc.Length > 0 Then
                    For Each orw As DataRow In oRowExc
                        For Each rwF As DataRow In oGroup.Rows
                            Dim osc As New SmartPOSCommand("Select 1 As rCount From AcStkAll Where Barcode=@Barcode#s And Grp=@Grp#s")
                            osc.SetParameter("Barcode", rwF("Barcode").ToString, True)
                            osc.SetParameter("Grp", orw("AcStockGroupID").ToString, True)
                            Dim dt As DataTable = osc.ExecuteDataTable
                            If dt.Rows.Count > 0 Then
                                SumOfAmount += rwF("Sum") * rwF("PromoPrice")
                            End If
                        Next
                    Next
                End If

                ' Excluded items do not count toward the threshold. For example, totalAmount 100,
                ' SumOfAmount 40 and PwpValidAmount 70 skip the promotion.
                If oPStockRow("PwpValidAmount") > (totalAmount - SumOfAmount) Then
                    Continue For
                End If

                ' oGroup holds distinct barcodes, so this finds at most one row; the promoted item
                ' must itself be on the bill.
                Dim oPitemArr As DataRow() = oGroup.Select("Barcode = '" & oPStockRow("StockBarcode").ToString & "'")
                If oPitemArr.Length = 0 Then
                    Continue For
                End If

                ' iCount counts items already discounted under this schedule ID and is capped by
                ' SchPromoPwpQtyForDifferentItem. It resets whenever the ID differs from the last
                ' row that reached the end of the loop body.
                If prevPromotionID <> oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString() Then
                    iCount = 0
                End If


                Dim iCountSame As Integer = 0
                For Each oPitemRow As DataRow In oPitemArr
                    Dim oValue As Decimal = oPitemRow("PromoPrice")
                    ' The item is skipped when its promo price is already at or below the PwP
                    ' price.
                    If oPitemRow("PromoPrice") <= oPStockRow("POSPromoPrice") Then
                        Continue For
                    End If

                    If totalAmount - oValue < oPStockRow("PwpValidAmount") Then
                        Continue For
                    End If

                    If iCount >= oPStockRow("SchPromoPwpQtyForDifferentItem") Then
                        Exit For
                    End If
                    alreadyCalc = True

                    iCount += 1
                    strBarcode = oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString()


                    ' Grants units one at a time up to the grouped quantity. Example: total 100,
                    ' threshold 30, price 10, SumOfAmount 0, same-item cap 2, quantity 3. Unit 1
                    ' leaves 100−10−30 = 60, unit 2 leaves 20, and unit 3 stops at the cap, so
                    ' iCountSame ends at 2.
                    For i As Integer = 1 To oPitemRow("Sum")
                        If totalAmount - oValue >= oPStockRow("PwpValidAmount") + SumOfAmount And iCountSame < oPStockRow("SchPromoPwpQtyForSameItem") Then
                            iCountSame = i
                            totalAmount = totalAmount - oValue
                            totalAmount -= oPStockRow("PwpValidAmount")
                        Else
                            Exit For
                        End If
                    Next
                Next

                If iCountSame > 0 Then
                    Dim rsf() As DataRow = TargetStockList.Select("Barcode = '" & oPStockRow("StockBarcode").ToString & "'", "Price,ItemNo Desc")
                    For Each orwFG As DataRow In rsf
                        If iCountSame > 0 Then
                            If CDec(orwFG("UOMQty")) >= iCountSame Then
                                orwFG("StkDiscQty") = iCountSame
                                orwFG("PwpAmount") = iCountSame
                                ' The per-unit discount is the line's PriceInput minus the PwP
                                ' price; the record's DiscountValue multiplies it by the units
                                ' granted on that line.
                                orwFG("DiscountPwp") = orwFG("PriceInput") - oPStockRow("POSPromoPrice")
                                orwFG("PwpPrice") = oPStockRow("POSPromoPrice")
                                Dim oNewRow As DataRow = AcCsdPromotionType.NewRow
                                oNewRow("DocumentNo") = orwFG("DocumentNo").ToString
                                oNewRow("ItemNo") = orwFG("ItemNo").ToString
                                oNewRow("DiscountValue") = orwFG("DiscountPwp") * iCountSame
                                oNewRow("AcPromotionSettingID") = "PURCHASE WITH PURCHASE"
                                oNewRow("PromotionPlanID") = oPStockRow("AcPromotionPwpPlanID").ToString
                                oNewRow("PromotionSchID") = oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString
                                oNewRow("PromotionBatchID") = oPStockRow("AcPromotionPwpPlanSchPromoMBatchID").ToString
                                AcCsdPromotionType.Rows.Add(oNewRow)
                                iCountSame = 0
                            Else
                                iCountSame -= orwFG("UOMQty")
                                orwFG("StkDiscQty") = orwFG("UOMQty")
                                orwFG("PwpAmount") = orwFG("UOMQty")
                                orwFG("DiscountPwp") = orwFG("PriceInput") - oPStockRow("POSPromoPrice")
                                orwFG("PwpPrice") = oPStockRow("POSPromoPrice")
                                Dim oNewRow As DataRow = AcCsdPromotionType.NewRow
                                oNewRow("DocumentNo") = orwFG("DocumentNo").ToString
                                oNewRow("ItemNo") = orwFG("ItemNo").ToString
                                oNewRow("DiscountValue") = orwFG("DiscountPwp") * orwFG("UOMQty")
                                oNewRow("AcPromotionSettingID") = "PURCHASE WITH PURCHASE"
                                oNewRow("PromotionPlanID") = oPStockRow("AcPromotionPwpPlanID").ToString
                                oNewRow("PromotionSchID") = oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString
                                oNewRow("PromotionBatchID") = oPStockRow("AcPromotionPwpPlanSchPromoMBatchID").ToString
                                AcCsdPromotionType.Rows.Add(oNewRow)
                            End If
                        Else
                            Exit For
                        End If
                    Next
                End If
                ' Only rows that reach this point become the comparison for the iCount reset.
                prevPromotionID = oPStockRow("AcPromotionPwpPlanSchPromoMID").ToString()
            Next
        End If
        oDTPwpExc.Dispose()
        Return alreadyCalc
    End Function

    ''' <summary>
    ''' TargetPromotionDate set here is the date every per-barcode database fetch uses.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Builds a distinct table of the grouping columns and computes each row's aggregates by
    ''' filtering the source table on that row's values.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns() As String, ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Dim dv As New DataView(dtSourceTable)
        Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)
        dtGroup.Columns.Add("Sum", GetType(Decimal))
        dtGroup.Columns.Add("PromoPrice", GetType(Decimal))
        dtGroup.Columns.Add("Price", GetType(Decimal))
        ' The column array becomes the format arguments, so only the first grouping column is
        ' tested; rows where it is empty keep DBNull aggregates.
        For Each row As DataRow In dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
            Dim filter As New System.Text.StringBuilder
            For i As Integer = 0 To sGroupByColumns.Length - 1
                filter.Append(sGroupByColumns(i))
                filter.Append(" = '")
                filter.Append(row(sGroupByColumns(i)))
                filter.Append("' ")
                If i < sGroupByColumns.Length - 1 Then
                    filter.Append(" AND ")
                End If
            Next
            row("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), filter.ToString)
            row("PromoPrice") = dtSourceTable.Compute("Max(PromoPrice)", filter.ToString)
            row("Price") = dtSourceTable.Compute("Min(Price)", filter.ToString)
        Next
        Return dtGroup
    End Function

End Class
