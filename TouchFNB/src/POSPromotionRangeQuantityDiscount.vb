''' <summary>
''' Applies range-quantity discounts to the lines in TargetStockList. For each barcode,
''' DoCalculation totals UOMQty across its lines. FindBarcode picks the cached promotion rows whose
''' quantity range contains that total, fetching from the database on a miss and removing barcodes
''' flagged price-exclusive. The first match sets RangeDiscAmt on every line of the barcode and adds
''' one AcCsdPromotionType record per line. InitTargetLocationAndDate must run first, because
''' fetches use TargetPromotionDate, and TargetCustomerIsMember chooses member or non-member ranges.
''' </summary>
Public Class POSPromotionRangeQuantityDiscount
    Inherits POSPromotionBase
    Implements IPOSPromotion

    Public Property PromotionTable As DataTable
    Public Property PromotionTableCache As DataTable
    ''' <summary>
    ''' Type and value of the last range applied, kept between calls. 'P' means a percentage; any
    ''' other type is a fixed amount per unit.
    ''' </summary>
    Private FRangeDiscountType As String
    Private FRangeDiscountValue As Decimal
    Public Property TargetCustomerIsMember As Boolean

    Public Sub New()
        MyBase.New
        InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_RangeQuantityDiscount
    End Sub

    Private Sub InitPromotionTableCache()
        With New SmartPOSCommand(String.Empty)
            ' No primary key is set, so lookups filter with Select, and later Merges append the
            ' fetched rows.
            .SQL = "Exec pfPromotionQuantityRangeDiscount '','3000-01-01','' "
            PromotionTableCache = .ExecuteDataTable
        End With
    End Sub

    ''' <summary>
    ''' Ranges are half-open: a total equal to RangeInvalidWhen belongs to the next range. For
    ''' example, with ranges 1–5 and 5–10, a total of 5 matches only the second.
    ''' </summary>
    Public Function FindBarcode(strBarcode As String, fTotalQuantity As Decimal) As DataRow()
        With New SmartPOSCommand("StockBarcode=@Barcode#s And @Quantity#n >= RangeEffectiveFrom And @Quantity#n < RangeInvalidWhen")
            .SetParameter("Barcode", strBarcode, True)
            .SetParameter("Quantity", fTotalQuantity)
            ' The command is not executed here; it only builds the filter expression with the
            ' barcode and quantity substituted in.
            Dim oRow As DataRow() = PromotionTableCache.Select(.GenerateScript(.SQL))

            If oRow.Length = 0 Then
                PromotionTableCache.Merge(GetPromotionFromDB(strBarcode, TargetPromotionDate))
                ' Same removal as in the PwP class: cached ranges for barcodes flagged
                ' IsPriceExclusive = 'Y' are deleted and committed before the retry.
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
                    PromotionTableCache.AcceptChanges()
                Next
                oRow = PromotionTableCache.Select(.GenerateScript(.SQL))
            End If

            Return oRow
        End With
    End Function

    Private Function GetPromotionFromDB(strBarcode As String, dDate As DateTime) As DataTable
        With New SmartPOSCommand(String.Empty)
            .SQL = "Exec pfPromotionQuantityRangeDiscount @StockBarcode#s, @TargetPromotionDate#t, @IsMember#s"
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

    Public Sub DoCalculation()
        Dim StockBarcodeField() As String = {"Barcode"}
        Dim oGroup As DataTable = GroupByMultiple(StockBarcodeField, "UOMQty", TargetStockList)
        Dim clicked As Boolean = False
        For Each oRow As DataRow In oGroup.Rows
            ' Skips blank barcodes and groups whose Sum stayed DBNull in GroupByMultiple.
            If oRow("Barcode").ToString <> "" And oRow("Sum").ToString <> "" Then
                clicked = False
                Dim oArrPitem As DataRow() = FindBarcode(oRow("Barcode").ToString, oRow("Sum"))
                If oArrPitem.Length > 0 Then
                    For Each oPromota As DataRow In oArrPitem
                        ' Only the first matching range in Select order is applied; once clicked
                        ' is set, the loop exits.
                        If Not clicked Then
                            FRangeDiscountType = oPromota("RangeDiscountType").ToString
                            FRangeDiscountValue = Convert.ToDecimal(oPromota("RangeDiscountValue"))
                            Dim oRowFoc() As DataRow = TargetStockList.Select(String.Format("Barcode = '{0}'", oPromota("StockBarcode").ToString))
                            For Each orw As DataRow In oRowFoc
                                orw.BeginEdit()

                                ' Example: type 'P', value 10, PriceInput 12.50 and UOMQty 3 give
                                ' Math.Round(37.50 × 0.10, 2) = 3.75. A fixed value of 2 would
                                ' give 2 × 3 = 6.
                                If FRangeDiscountType = "P" Then
                                    orw("RangeDiscAmt") = Math.Round(orw("PriceInput") * orw("UOMQty") * (FRangeDiscountValue / 100), 2)
                                Else
                                    orw("RangeDiscAmt") = FRangeDiscountValue * orw("UOMQty")
                                End If
                                ' The whole line counts as discounted, because the range was
                                ' chosen on the barcode's total quantity across all lines.
                                orw("StkDiscQty") = orw("UOMQty")

                                ' One record per line, carrying that line's RangeDiscAmt as
                                ' DiscountValue.
                                Dim oNewRow As DataRow = AcCsdPromotionType.NewRow
                                oNewRow("DocumentNo") = orw("DocumentNo").ToString
                                oNewRow("ItemNo") = orw("ItemNo").ToString
                                oNewRow("DiscountValue") = orw("RangeDiscAmt")
                                oNewRow("AcPromotionSettingID") = "RANGE QUANTITY DISCOUNT"
                                oNewRow("PromotionPlanID") = oPromota("AcPromotionRangeDiscPlanID").ToString
                                oNewRow("PromotionSchID") = oPromota("AcPromotionRangeDiscPlanSchPromoMID").ToString
                                oNewRow("PromotionBatchID") = oPromota("AcPromotionRangeDiscPlanSchPromoMBatchID").ToString
                                AcCsdPromotionType.Rows.Add(oNewRow)

                                orw.EndEdit()
                            Next
                            clicked = True
                        Else
                            Exit For
                        End If
                    Next
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' TargetPromotionDate set here is the date used by FindBarcode's database fetches.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Same grouping as in the PwP class, but keeps only the quantity total, typed Double and
    ''' converted to Decimal when passed to FindBarcode.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns() As String, ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Dim dv As New DataView(dtSourceTable)
        Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)
        dtGroup.Columns.Add("Sum", GetType(Double))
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
        Next
        Return dtGroup
    End Function

End Class
