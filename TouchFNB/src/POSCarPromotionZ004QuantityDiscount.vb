''' <summary>
''' Applies a quantity discount to the sale lines in TargetStockList: each non-refund line with a
''' cached promotion is tagged with its lowest-priced one, lines are grouped by that tag, and every
''' complete set of the promotion's Quantity is priced at its PromoPrice. FindBarcode fills
''' FPromotionTableCache from the database the first time a stock/UOM pair is asked for, and records
''' the pair in FStockCheckTable so it is not queried again. DoCalculation writes the Z004 columns
''' and ItemPromoQty on the lines. It can take units back from the Z003, Z005 and Z004Tier
''' quantities, listing those profile IDs in PromoRecalculateList, and adds one AcCsdPromotionType
''' row per discounted line. InitTargetLocationAndDate and TargetCustomerIsMember supply the query
''' arguments, so they need to be set before DoCalculation first reaches the database.
''' </summary>
Public Class POSCarPromotionZ004QuantityDiscount
    Inherits POSPromotionBase
    Implements IPOSPromotion

    ''' <summary>
    ''' Records every stock/UOM pair already queried, so a pair whose query returned nothing can be
    ''' told apart from one never asked for.
    ''' </summary>
    Private FStockCheckTable As DataTable
    ''' <summary>
    ''' Promotion rows merged from the database; FindBarcode reads them by stock and UOM, and
    ''' DoCalculation reads them by BonusBuyNumber.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    Private FPromotionProfile As DataTable
    ''' <summary>
    ''' Sent to the database as the member flag; it is not part of the cache key, so pairs already
    ''' cached keep the rows read under the earlier value.
    ''' </summary>
    Private FTargetCustomerIsMember As Boolean

    ''' <summary>
    ''' A table assigned here must keep the AcStockID and AcStockUOMID columns that FindBarcode
    ''' filters on.
    ''' </summary>
    Public Property StockCheckTable As DataTable
        Get
            Return FStockCheckTable
        End Get
        Set(value As DataTable)
            FStockCheckTable = value
        End Set
    End Property

    ''' <summary>
    ''' A replacement table needs the columns built in InitPromotionTableCache, since FindBarcode
    ''' and DoCalculation select and read them by name.
    ''' </summary>
    Public Property PromotionTableCache As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(value As DataTable)
            FPromotionTableCache = value
        End Set
    End Property

    Public Property PromotionProfile As DataTable
        Get
            Return FPromotionProfile
        End Get
        Set(value As DataTable)
            FPromotionProfile = value
        End Set
    End Property

    Public Property TargetCustomerIsMember As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(value As Boolean)
            FTargetCustomerIsMember = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the promotion type and creates both empty tables, so FindBarcode can filter them before
    ''' any database read.
    ''' </summary>
    Public Sub New()
        IPOSPromotion_InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub IPOSPromotion_InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = POSPromotionBase.PromotionTypes.Promotion_Z004_QuantityDiscount
    End Sub

    ''' <summary>
    ''' Builds the cache schema; when a database result is merged, columns it lacks stay empty and
    ''' any extra columns it returns are added to the table.
    ''' </summary>
    Private Sub InitPromotionTableCache()
        FPromotionTableCache = New DataTable()
        FPromotionTableCache.Columns.Add("AcStockID", System.Type.GetType("System.String"))
        FPromotionTableCache.Columns.Add("AcStockUOMID", System.Type.GetType("System.String"))
        FPromotionTableCache.Columns.Add("PromoPrice", System.Type.GetType("System.Decimal"))
        FPromotionTableCache.Columns.Add("Quantity", System.Type.GetType("System.Int32"))
        FPromotionTableCache.Columns.Add("BonusBuyNumber", System.Type.GetType("System.String"))
        FPromotionTableCache.Columns.Add("BonusBuyDescription", System.Type.GetType("System.String"))

        FStockCheckTable = New DataTable()
        FStockCheckTable.Columns.Add("AcStockID", System.Type.GetType("System.String"))
        FStockCheckTable.Columns.Add("AcStockUOMID", System.Type.GetType("System.String"))
    End Sub

    ''' <summary>
    ''' Returns the cached promotion rows for a stock and UOM, cheapest PromoPrice first.
    ''' Price-exclusive items get none. Any other pair is read at most once per instance.
    ''' </summary>
    Public Function FindBarcode(ByVal strStockID As String, ByVal strUOMID As String, ByVal bIsPriceBookExclude As Boolean, ByVal fPOSPrice As Decimal) As DataRow()
        If bIsPriceBookExclude Then Return New DataRow() {}
        Dim drF() As DataRow
        Dim drNew As DataRow
        Dim drCheck() As DataRow

        ' Quotes in the IDs are doubled so the filter expression stays valid; the sort puts the
        ' lowest PromoPrice first, which DoCalculation relies on when it takes element 0.
        drF = FPromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'", "PromoPrice ASC")

        'Not in CacheTable.. Get From DB, insert to Cache Table
        If drF.Length = 0 Then
            'No Cache
            drCheck = FStockCheckTable.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")
            ' The database is asked only when the pair is not yet in FStockCheckTable; the pair is
            ' recorded before the read, so an empty or failed read is not repeated on later calls.
            If drCheck.Length = 0 Then
                'First time need get from DB
                drNew = FStockCheckTable.NewRow
                drNew("AcStockID") = strStockID
                drNew("AcStockUOMID") = strUOMID

                ' The cache has no primary key, so the Merge below appends the returned rows
                ' rather than replacing any.
                FStockCheckTable.Rows.Add(drNew)

                'Read From DB
                FPromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, TargetLocation, TargetPromotionDate, fPOSPrice))

                'Find again..
                drF = FPromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'", "PromoPrice ASC")
            Else
                'Earlier Check..; It's already no promotion
            End If
        End If

        ' For a pair fetched here, the rows reflect the fPOSPrice of this first call; later calls
        ' with a different price get the same rows back.
        Return drF
    End Function

    ''' <summary>
    ''' Runs the stored procedure for one stock/UOM at the given location, date and POS price, with
    ''' TargetCustomerIsMember sent as the member flag, and returns its result table for FindBarcode
    ''' to merge.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strStockID As String, ByVal strUOMID As String, ByVal strLocationID As String, dDate As Date, ByVal fPOSPrice As Decimal) As DataTable
        Dim cmdGet As SmartPOSCommand = New SmartPOSCommand(String.Empty)

        cmdGet.SQL = "Exec pfPOSCarPromotionZ004QuantityDiscount @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, @TargetPromotionDate#d, @TargetPOSPrice#n, @IsMember#s"
        cmdGet.SetParameter("AcLocationID", strLocationID, True)
        cmdGet.SetParameter("AcStockID", strStockID, True)
        cmdGet.SetParameter("AcStockUOMID", strUOMID, True)
        cmdGet.SetParameter("TargetPromotionDate", dDate)
        cmdGet.SetParameter("TargetPOSPrice", fPOSPrice)
        cmdGet.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)

        Return cmdGet.ExecuteDataTable
    End Function

    ''' <summary>
    ''' Works in two passes over TargetStockList: the first tags each line with its promotion, the
    ''' second groups lines by that tag and shares the discounted units out line by line.
    ''' </summary>
    Public Sub DoCalculation()
        Dim dt As DataTable
        Dim dQty As Decimal
        Dim dQtyCal As Decimal
        Dim dQtyBuy As Decimal
        Dim dAvailable As Decimal
        Dim dQtyDisc As Decimal
        Dim dUOMQty As Decimal
        Dim dPromoQty As Decimal

        For Each drCall As DataRow In TargetStockList.Rows
            ' Deleted rows are skipped because reading their items throws; refund lines get no
            ' Z004 tag.
            If drCall.RowState <> DataRowState.Deleted Then
                If drCall.Item("IsRefund").ToString = "Y" Then
                    'do nothing; for refund
                Else
                    Dim drResult() As DataRow

                    drCall.BeginEdit()

                    ' Price-exclusive lines pass True and get an empty result, so their tag
                    ' columns are left as they were.
                    drResult = FindBarcode(drCall.Item("StockID").ToString, drCall.Item("UOM").ToString, drCall.Item("IsPriceExclusive").ToString.Equals("Y"), drCall.Item("ItemPriceDefault"))

                    If drResult.Length > 0 Then
                        ' Element 0 has the lowest PromoPrice, so Z004HighestPromoPrice receives
                        ' the cheapest cached price and Z004GetID its BonusBuyNumber.
                        drCall.Item("Z004GetID") = drResult(0).Item("BonusBuyNumber").ToString
                        drCall.Item("Z004HighestPromoPrice") = drResult(0).Item("PromoPrice").ToString
                    End If

                    drCall.EndEdit()
                End If
            End If
        Next

        ' Gives one row per distinct Z004GetID, with Sum holding the total UOMQty of its lines;
        ' three lines of 2, 2 and 3 units give a Sum of 7.
        dt = GroupByMultiple(New String() {"Z004GetID"}, "UOMQty", TargetStockList)

        dQty = 0
        dQtyCal = 0
        dQtyBuy = 0
        dAvailable = 0
        dQtyDisc = 0
        dUOMQty = 0
        dPromoQty = 0

        For Each drCall As DataRow In dt.Rows
            If drCall.Item("Z004GetID").ToString = String.Empty Then
                'no promotion
            Else
                dQty = 0
                dQtyDisc = 0

                dQtyCal = drCall("Sum")

                Dim drBuy() As DataRow
                ' The required Quantity comes from the first cache row with this BonusBuyNumber.
                drBuy = FPromotionTableCache.Select("BonusBuyNumber='" & drCall.Item("Z004GetID").ToString.Replace("'", "''") & "'")

                If drBuy.Length > 0 Then
                    dQty = drBuy(0).Item("Quantity")
                End If

                ' Groups below the required Quantity get nothing; with a Quantity of 3, a Sum of 2
                ' is skipped.
                If dQtyCal < dQty Then
                    'Do Nothing as not enough qty,given promotion
                Else
                    ' Only complete sets count: a Sum of 7 with a Quantity of 3 gives 2 sets and 6
                    ' discounted units, leaving 1 unit at the normal price.
                    dQtyBuy = Math.Floor(dQtyCal / dQty)

                    If dQtyBuy <= 0 Then
                    Else
                        dQtyDisc = dQtyBuy * dQty

                        Dim drCheck() As DataRow

                        ' The discounted units are spread over the group's lines in table order,
                        ' and lines without a positive UOMQty are left out.
                        drCheck = TargetStockList.Select("Z004GetID='" & drCall.Item("Z004GetID").ToString.Replace("'", "''") & "' And UOMQty > 0")


                        For Each drW As DataRow In drCheck
                            dUOMQty = drW.Item("UOMQty")
                            dPromoQty = drW.Item("ItemPromoQty")

                            ' ItemPromoQty sums every profile's quantity, so this is the part of
                            ' the line not yet claimed by any promotion.
                            dAvailable = dUOMQty - dPromoQty

                            ' A line is touched only when its Z004 price is below its current
                            ' PromoPrice; otherwise dQtyDisc is unchanged and the next line is
                            ' tried.
                            If CDec(drW.Item("Z004HighestPromoPrice")) < CDec(drW("PromoPrice")) Then


                                ' Z003 units held at a higher price are taken back: the profile is
                                ' listed once in PromoRecalculateList, its quantity is added to
                                ' dAvailable (it was already subtracted through ItemPromoQty) and
                                ' then set to zero. The Z005 and Z004Tier blocks below follow the
                                ' same pattern.
                                If CDec(drW.Item("Z003PromoQty")) > 0 And CDec(drW.Item("Z004HighestPromoPrice")) < CDec(drW("Z003PromoPrice")) Then

                                    Dim drRow() As DataRow
                                    drRow = PromoRecalculateList.Select("ProfileID='Z003'")
                                    If drRow.Length = 0 Then
                                        Dim drNew As DataRow

                                        drNew = PromoRecalculateList.NewRow
                                        drNew("ProfileID") = "Z003"
                                        PromoRecalculateList.Rows.Add(drNew)
                                    End If

                                    dAvailable += CDec(drW.Item("Z003PromoQty"))

                                    drW.BeginEdit()
                                    drW.Item("Z003PromoQty") = 0
                                    drW.EndEdit()
                                End If

                                If CDec(drW.Item("Z005PromoQty")) > 0 And CDec(drW.Item("Z004HighestPromoPrice")) < CDec(drW("Z005PromoPrice")) Then
                                    Dim drRow() As DataRow
                                    drRow = PromoRecalculateList.Select("ProfileID='Z005'")
                                    If drRow.Length = 0 Then
                                        Dim drNew As DataRow

                                        drNew = PromoRecalculateList.NewRow
                                        drNew("ProfileID") = "Z005"
                                        PromoRecalculateList.Rows.Add(drNew)
                                    End If

                                    dAvailable += CDec(drW.Item("Z005PromoQty"))

                                    drW.BeginEdit()
                                    drW.Item("Z005PromoQty") = 0
                                    drW.EndEdit()
                                End If

                                If CDec(drW.Item("Z004TierPromoQty")) > 0 And CDec(drW.Item("Z004HighestPromoPrice")) < CDec(drW("Z004TierPromoPrice")) Then
                                    Dim drRow() As DataRow
                                    drRow = PromoRecalculateList.Select("ProfileID='Z004Tier'")
                                    If drRow.Length = 0 Then
                                        Dim drNew As DataRow

                                        drNew = PromoRecalculateList.NewRow
                                        drNew("ProfileID") = "Z004Tier"
                                        PromoRecalculateList.Rows.Add(drNew)
                                    End If

                                    dAvailable += CDec(drW.Item("Z004TierPromoQty"))

                                    drW.BeginEdit()
                                    drW.Item("Z004TierPromoQty") = 0
                                    drW.EndEdit()
                                End If

                                ' A line with nothing left after the take-backs gets no Z004 mark.
                                If dAvailable <= 0 Then
                                    'No more available
                                Else

                                    ' Z004 is marked first; after the split, ItemPromoQty is
                                    ' rebuilt from all profile quantities, so the take-backs and
                                    ' the new Z004PromoQty are counted before EndEdit.
                                    drW.BeginEdit()

                                    drW.Item("Z004") = "Y"

                                    ' When the line can absorb all remaining units, exactly
                                    ' dQtyDisc are discounted and the group is done; otherwise the
                                    ' whole of dAvailable is used and the rest carries on to the
                                    ' next line.
                                    If dAvailable >= dQtyDisc Then
                                        ' Adds to any amount already on the line: a price of 5.00,
                                        ' a Z004 price of 4.00 and 6 units give 6.00, rounded to
                                        ' two places.
                                        drW.Item("Z004FixDiscAmt") = CDec(drW.Item("Z004FixDiscAmt")) + Math.Round((CDec(drW.Item("ItemPriceDefault")) * dQtyDisc) - (CDec(drW.Item("Z004HighestPromoPrice")) * dQtyDisc), 2)
                                        drW.Item("Z004PromoQty") = CDec(drW.Item("Z004PromoQty")) + dQtyDisc

                                        'DISCOUNT
                                        'DISCOUNT
                                        Dim drIns As DataRow
                                        Dim drSchFound() As DataRow

                                        drIns = AcCsdPromotionType.NewRow


                                        ' One AcCsdPromotionType row records this line's discount
                                        ' with the same rounded amount as Z004FixDiscAmt, and the
                                        ' discounted unit count as text in PromotionBatchID.
                                        drIns("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                        drIns("DocumentNo") = drW.Item("DocumentNo").ToString
                                        drIns("ItemNo") = drW.Item("ItemNo").ToString

                                        drIns("DiscountValue") = Math.Round((CDec(drW.Item("ItemPriceDefault")) * dQtyDisc) - (CDec(drW.Item("Z004HighestPromoPrice")) * dQtyDisc), 2)
                                        drIns("AcPromotionSettingID") = "Z004"

                                        ' Plan and schedule IDs come from the first cache row with
                                        ' the line's BonusBuyNumber.
                                        drSchFound = FPromotionTableCache.Select("BonusBuyNumber='" & drW.Item("Z004GetID").ToString.Replace("'", "''") & "'")

                                        drIns("PromotionPlanID") = drSchFound(0).Item("BonusBuyNumber")
                                        drIns("PromotionSchID") = drSchFound(0).Item("BonusBuyDescription")
                                        drIns("PromotionBatchID") = dQtyDisc.ToString

                                        AcCsdPromotionType.Rows.Add(drIns)

                                        ' Zero ends the line loop at the check that follows this
                                        ' block.
                                        dQtyDisc = 0
                                        'DISCOUNT
                                        'DISCOUNT
                                    Else
                                        ' With 6 units still to place, a line with 4 available
                                        ' takes all 4 at 5.00 less 4.00, adding 4.00, and dQtyDisc
                                        ' drops to 2 for the next line.
                                        drW.Item("Z004FixDiscAmt") = CDec(drW.Item("Z004FixDiscAmt")) + Math.Round((CDec(drW.Item("ItemPriceDefault")) * dAvailable) - (CDec(drW.Item("Z004HighestPromoPrice")) * dAvailable), 2)
                                        drW.Item("Z004PromoQty") = CDec(drW.Item("Z004PromoQty")) + dAvailable

                                        'DISCOUNT
                                        'DISCOUNT
                                        Dim drIns As DataRow
                                        Dim drSchFound() As DataRow

                                        drIns = AcCsdPromotionType.NewRow


                                        drIns("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                        drIns("DocumentNo") = drW.Item("DocumentNo").ToString
                                        drIns("ItemNo") = drW.Item("ItemNo").ToString

                                        drIns("DiscountValue") = Math.Round((CDec(drW.Item("ItemPriceDefault")) * dAvailable) - (CDec(drW.Item("Z004HighestPromoPrice")) * dAvailable), 2)
                                        drIns("AcPromotionSettingID") = "Z004"

                                        drSchFound = FPromotionTableCache.Select("BonusBuyNumber='" & drW.Item("Z004GetID").ToString.Replace("'", "''") & "'")

                                        drIns("PromotionPlanID") = drSchFound(0).Item("BonusBuyNumber")
                                        drIns("PromotionSchID") = drSchFound(0).Item("BonusBuyDescription")
                                        drIns("PromotionBatchID") = dAvailable.ToString

                                        AcCsdPromotionType.Rows.Add(drIns)

                                        dQtyDisc -= dAvailable
                                        'DISCOUNT
                                        'DISCOUNT
                                    End If

                                    'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                                    'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                                    drW.Item("ItemPromoQty") = CDec(drW.Item("Z003PromoQty")) + CDec(drW.Item("Z003BuyQty")) + CDec(drW.Item("Z004PromoQty")) + CDec(drW.Item("Z004TierPromoQty")) + CDec(drW.Item("Z005PromoQty")) + CDec(drW.Item("Z006PromoQty")) + CDec(drW.Item("Z006BuyQty"))
                                    'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                                    'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                                    drW.EndEdit()
                                End If
                            End If


                            ' Stops once all discounted units are placed; lines that fail the
                            ' price test leave dQtyDisc unchanged, so the loop goes on.
                            If dQtyDisc <= 0 Then
                                Exit For
                            End If
                        Next

                    End If

                End If
            End If

        Next
    End Sub

    ''' <summary>
    ''' Sets the location and date that GetPromotionFromDB sends; pairs already cached keep rows
    ''' read with the earlier values.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(ByVal tarLocation As String, ByVal tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Groups dtSourceTable by the given columns and sums sAggregateColumn for each group through
    ''' DataTable.Compute.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns() As String, ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Using dv As New DataView(dtSourceTable)
            ' ToTable with True keeps one row per distinct combination of the grouping columns.
            Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)
            dtGroup.Columns.Add("Sum", GetType(Decimal))
            dtGroup.Columns.Add("SumBalance", GetType(Decimal))
            ' The array is taken as the format arguments, so {0} is the first grouping column;
            ' groups with an empty or null value there get no Sum and keep a null one.
            For Each dr As DataRow In dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
                Dim filter As New System.Text.StringBuilder()
                For i As Integer = 0 To sGroupByColumns.Length - 1
                    filter.Append(sGroupByColumns(i))
                    filter.Append(" = '")
                    filter.Append(dr(sGroupByColumns(i)).ToString.Replace("'", "''"))
                    filter.Append("' ")
                    If (i < sGroupByColumns.Length - 1) Then filter.Append(" AND ")
                Next
                ' The filter compares every grouping column with quotes doubled, for example
                ' Z004GetID = 'B1'; refund lines are not filtered out here.
                dr("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), filter.ToString())
                dr("SumBalance") = dr("Sum")
            Next
            Return dtGroup
        End Using
    End Function
End Class
