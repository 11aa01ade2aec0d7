''' <summary>
''' Applies a purchase-with-purchase promotion to the lines of a sale: buying qualifying items lets
''' tagged "get" items be sold at a promotional price, up to a per-promotion unit limit.
''' DoCalculation first calls FindBarcode for each line to fill PromotionTableCache from a stored
''' procedure, and grants promotions whose buy lines reach the minimum amount. It then loads
''' bill-level promotions for the location, date, membership flag and bill amount. That second pass
''' may take units back from Z003, Z004, Z004Tier and Z005 promotions and list those profiles in
''' PromoRecalculateList. Each grant updates the line's Z008 columns and ItemPromoQty and adds a row
''' to AcCsdPromotionType. The location and date set by InitTargetLocationAndDate feed both stored
''' procedure calls.
''' </summary>
Public Class POSCarPromotionZ008PurchaseWithPurchase
    Inherits POSPromotionBase
    Implements IPOSPromotion


    ''' <summary>
    ''' Remembers each stock/UOM pair already sent to the database by FindBarcode, including pairs
    ''' that returned no promotion, so each pair is queried at most once for the life of this
    ''' instance.
    ''' </summary>
    Public Property StockCheckTable As DataTable
    ''' <summary>
    ''' Buy-item promotion rows merged in from the per-item stored procedure; each row links a bonus
    ''' buy number to one stock/UOM pair that counts toward that bonus buy's minimum value.
    ''' </summary>
    Public Property PromotionTableCache As DataTable
    Public Property PromotionProfile As DataTable

    Private FTargetCustomerIsMember As Boolean
    ''' <summary>
    ''' Sent to both stored procedures as the Y/N IsMember parameter, so it must be set before
    ''' DoCalculation runs.
    ''' </summary>
    Public Property TargetCustomerIsMember As Boolean
        Get
            Return Me.FTargetCustomerIsMember
        End Get
        Set(value As Boolean)
            Me.FTargetCustomerIsMember = value
        End Set
    End Property

    ''' <summary>
    ''' Both cache tables are created here and never cleared in this class, so lookups done by one
    ''' DoCalculation call carry over to later calls on the same instance.
    ''' </summary>
    Public Sub New()
        Call Me.InitPromotionType()
        Call Me.InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        Me.PromotionType = PromotionTypes.Promotion_Z008_PurchaseWithPurchase
    End Sub

    ''' <summary>
    ''' Builds the empty schemas that FindBarcode and DoCalculation query with Select; rows merged
    ''' in from the database fill columns whose names match these.
    ''' </summary>
    Private Sub InitPromotionTableCache()
        Me.PromotionTableCache = New DataTable
        Me.PromotionTableCache.Columns.Add("BonusBuyNumber", GetType(String))
        Me.PromotionTableCache.Columns.Add("AcStockID", GetType(String))
        Me.PromotionTableCache.Columns.Add("AcStockUOMID", GetType(String))
        Me.PromotionTableCache.Columns.Add("MaxLimit", GetType(Decimal))
        Me.PromotionTableCache.Columns.Add("MinValue", GetType(Decimal))
        Me.PromotionTableCache.Columns.Add("BonusBuyDescription", GetType(String))

        Me.StockCheckTable = New DataTable
        Me.StockCheckTable.Columns.Add("AcStockID", GetType(String))
        Me.StockCheckTable.Columns.Add("AcStockUOMID", GetType(String))
    End Sub

    ''' <summary>
    ''' Returns the cached promotion rows for a stock/UOM pair, loading them on first sight. The
    ''' database is consulted only when the cache has no match, the line is not price-book excluded,
    ''' and the pair is not yet in StockCheckTable. The pair is recorded before the query, so an
    ''' item with no promotion is not queried again. An excluded item gets only whatever the cache
    ''' already holds, possibly an empty array. Quotes are doubled in every filter so IDs containing
    ''' apostrophes do not break the Select expression.
    ''' </summary>
    Public Function FindBarcode(ByVal strStockID As String, ByVal strUOMID As String, ByVal bIsPriceBookExclude As Boolean, ByVal dBillAmount As Decimal) As DataRow()
        Dim drFind() As DataRow = Me.PromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")
        If drFind.Length = 0 And bIsPriceBookExclude = False Then
            Dim drStockCheck() As DataRow = Me.StockCheckTable.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")
            If drStockCheck.Length = 0 Then
                Dim nRow As DataRow = Me.StockCheckTable.NewRow
                nRow("AcStockID") = strStockID
                nRow("AcStockUOMID") = strUOMID
                Me.StockCheckTable.Rows.Add(nRow)
                ' Merge adds the fetched rows to the cache; the cache is then searched again so
                ' the caller sees the newly loaded rows.
                Me.PromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, Me.TargetLocation, Me.TargetPromotionDate, dBillAmount))
                drFind = Me.PromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")
            End If
        End If
        Return drFind
    End Function

    ''' <summary>
    ''' Runs the buy-stock stored procedure for one item, passing location, date, the Y/N membership
    ''' flag and the bill amount; the returned table is merged into PromotionTableCache by
    ''' FindBarcode.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strStockID As String, ByVal strUOMID As String, ByVal strLocationID As String, ByVal dDate As Date, ByVal dBillAmount As Decimal) As DataTable
        Dim cmd As SmartPOSCommand = New SmartPOSCommand(String.Empty)
        cmd.SQL = "Exec pfPOSCarPromotionZ008PurchaseWithPurchaseBuyStock @AcLocationID#s, @TargetPromotionDate#d, @IsMember#s, @BillAmount#n, @AcStockID#s, @AcStockUOMID#s"
        cmd.SetParameter("AcLocationID", strLocationID, True)
        cmd.SetParameter("TargetPromotionDate", dDate)
        cmd.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(Me.TargetCustomerIsMember), True)
        cmd.SetParameter("BillAmount", dBillAmount)
        cmd.SetParameter("AcStockID", strStockID, True)
        cmd.SetParameter("AcStockUOMID", strUOMID, True)
        Return cmd.ExecuteDataTable()
    End Function

    ''' <summary>
    ''' Runs in two passes over TargetStockList. The first applies promotions whose buy items are in
    ''' the bill, using the cache filled by FindBarcode. The second applies bill-level promotions
    ''' from a second stored procedure and may displace other promotions. Deleted and refund lines
    ''' are skipped when tagging get items. Each grant is limited by the promotion's MaxLimit, the
    ''' line's quantity not already claimed by promotions, and a minimum amount that must remain
    ''' after the granted units are counted out.
    ''' </summary>
    Public Sub DoCalculation()

        Dim drForm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim dBillAmount As Decimal = CType(drForm("NetAmount"), Decimal)
        If Me.TargetStockList.Rows.Count > 0 Then
            ' Negative ItemTotal lines are subtracted back out, so the bill amount excludes them:
            ' NetAmount 90 with a -10 refund line gives 100. Compute returns DBNull when nothing
            ' matches, whose ToString is empty, so the amount is then left unchanged.
            Dim irretn As Object = Me.TargetStockList.Compute("Sum(ItemTotal)", "ItemTotal<0")
            If irretn.ToString <> "" Then
                dBillAmount = dBillAmount - CType(irretn, Decimal)
            End If
        End If

        For Each dRow As DataRow In Me.TargetStockList.Rows
            If dRow.RowState = DataRowState.Deleted Then
            Else
                ' Called only for its side effect of loading buy-item promotions into the cache;
                ' the returned rows are not used here.
                Call FindBarcode(dRow("StockID").ToString(), dRow("UOM").ToString(), dRow("IsPriceExclusive").ToString().Equals("Y"), dBillAmount)
            End If
        Next

        If Me.PromotionTableCache.Rows.Count > 0 Then
            Using dvPromotion As DataView = New DataView(Me.PromotionTableCache)
                With dvPromotion
                    Dim dCurrentTransAmt As Decimal = 0.0
                    Dim dMaxLimit As Decimal = 0.0
                    Dim dMinValue As Decimal = 0.0
                    Dim dTotalApplyQty As Decimal = 0.0
                    Dim dStockQty As Decimal = 0.0
                    Dim dPromoQty As Decimal = 0.0
                    ' One group per distinct bonus buy with its limit and minimum; the cache rows
                    ' of a group share these values.
                    Dim dtGroup As DataTable = .ToTable(True, "BonusBuyNumber", "MaxLimit", "MinValue")
                    For Each prNum As DataRow In dtGroup.Rows
                        Dim drBonusBuys() As DataRow = Me.PromotionTableCache.Select("BonusBuyNumber='" & prNum("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                        dCurrentTransAmt = 0.0
                        dMaxLimit = CType(prNum("MaxLimit"), Decimal)
                        dMinValue = CType(prNum("MinValue"), Decimal)
                        ' Sums positive ItemTotal of every live line that is a buy item of this
                        ' bonus buy. Negative lines are ignored, so refunds never reduce the
                        ' qualifying amount.
                        For Each dRowBuy As DataRow In drBonusBuys
                            Dim drBuy() As DataRow = Me.TargetStockList.Select("StockID='" & dRowBuy("AcStockID").ToString.Replace("'", "''") & "' And UOM='" & dRowBuy("AcStockUOMID").ToString.Replace("'", "''") & "'")
                            For Each srow As DataRow In drBuy
                                If srow.RowState <> DataRowState.Deleted Then
                                    If CType(srow("ItemTotal"), Decimal) > 0 Then
                                        dCurrentTransAmt = dCurrentTransAmt + CType(srow("ItemTotal"), Decimal)
                                    End If
                                End If
                            Next
                        Next
                        If dCurrentTransAmt >= dMinValue Then
                            ' Loads the get items and their discount rules for this bonus buy only
                            ' after its buy lines reach the minimum value.
                            Dim cmd As SmartPOSCommand = New SmartPOSCommand("SELECT AcStockID, AcStockUOMID, DiscountType, DiscountValue FROM AcCarPromoGetItems WHERE BonusBuyNumber=@BonusBuyNumber#s")
                            cmd.SetParameter("BonusBuyNumber", prNum("BonusBuyNumber").ToString, True)
                            Dim dtPromo As DataTable = cmd.ExecuteDataTable
                            ' Every non-refund line's Z008GetID is cleared and retagged for the
                            ' current bonus buy, so the sorted selection below finds only lines
                            ' that are get items of this group.
                            For Each dRow As DataRow In Me.TargetStockList.Rows
                                If dRow.RowState = DataRowState.Deleted Then
                                Else
                                    If dRow("IsRefund").ToString = "Y" Then
                                        Continue For
                                    End If
                                    dRow.BeginEdit()
                                    dRow("Z008GetID") = String.Empty
                                    Dim drDiscs() As DataRow = dtPromo.Select("AcStockID='" & dRow("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & dRow("UOM").ToString.Replace("'", "''") & "'")
                                    If drDiscs.Length > 0 Then
                                        dRow("Z008GetID") = prNum("BonusBuyNumber").ToString
                                        ' P sets a fixed price; % subtracts a percentage rounded
                                        ' to 2 places away from zero (price 25.00 at 15 gives
                                        ' 25.00 - 3.75 = 21.25); R subtracts a fixed amount (25.00
                                        ' less 5 gives 20.00).
                                        If drDiscs(0).Item("DiscountType") = "P" Then ' Special Price
                                            dRow("Z008PromoPrice") = drDiscs(0).Item("DiscountValue").ToString
                                        ElseIf drDiscs(0).Item("DiscountType") = "%" Then ' In %
                                            dRow("Z008PromoPrice") = CType(dRow("ItemPriceDefault"), Decimal) - Math.Round(CType(dRow("ItemPriceDefault"), Decimal) * CType(drDiscs(0).Item("DiscountValue").ToString, Decimal) / 100, 2, MidpointRounding.AwayFromZero)
                                        ElseIf drDiscs(0).Item("DiscountType") = "R" Then ' In RM
                                            dRow("Z008PromoPrice") = CType(dRow("ItemPriceDefault"), Decimal) - CType(drDiscs(0).Item("DiscountValue").ToString, Decimal)
                                        End If
                                        ' Per-unit discount is the default price minus the Z008
                                        ' price; it drives both the sort order and the recorded
                                        ' discount value.
                                        dRow("Z008DiscPerQty") = CType(dRow("ItemPriceDefault"), Decimal) - CType(dRow("Z008PromoPrice").ToString, Decimal)
                                    End If
                                    dRow.EndEdit()
                                End If
                            Next
                            ' Lines with the largest per-unit discount get units first, with ties
                            ' going to the higher item number. This matters because the unit limit
                            ' and minimum value are used up as lines are granted.
                            Dim srts() As DataRow = Me.TargetStockList.Select("Z008GetID='" & prNum("BonusBuyNumber").ToString.Replace("'", "''") & "' And UOMQty > 0", "Z008DiscPerQty DESC, ItemNo DESC")

                            For Each dRow As DataRow In srts
                                If dMaxLimit > 0 Then
                                    dStockQty = CType(dRow("UOMQty"), Decimal)
                                    dPromoQty = CType(dRow("ItemPromoQty"), Decimal)
                                    ' Units still free on the line: quantity minus units already
                                    ' claimed by any promotion.
                                    dTotalApplyQty = dStockQty - dPromoQty
                                    If dTotalApplyQty > 0 Then
                                        ' Z008 is granted only when its price beats the line's
                                        ' current PromoPrice.
                                        If CType(dRow("Z008PromoPrice"), Decimal) < CType(dRow("PromoPrice"), Decimal) Then
                                            Dim intloop As Decimal = 0
                                            ' Counts up one unit at a time and steps back one when
                                            ' a bound is passed, ending at the largest unit count
                                            ' within all bounds.
                                            Do While intloop < dMaxLimit
                                                intloop = intloop + 1
                                                If intloop > dMaxLimit Then
                                                    intloop = intloop - 1
                                                    Exit Do
                                                End If
                                                If intloop > CType(dRow("UOMQty"), Decimal) Then
                                                    intloop = intloop - 1
                                                    Exit Do
                                                End If
                                                ' The minimum-value check applies only when this get
                                                ' line is also a buy item. Granting its units
                                                ' removes them from the qualifying amount. With
                                                ' amount 100, minimum 80 and PromoPrice 15, one unit
                                                ' leaves 85 but two leave 70, so one unit is
                                                ' granted.
                                                If Me.PromotionTableCache.Select("AcStockID='" & dRow("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & dRow("UOM").ToString.Replace("'", "''") & "'").Length > 0 Then
                                                    If dCurrentTransAmt - (CType(dRow("PromoPrice"), Decimal) * intloop) < dMinValue Then 'if min trand < min value
                                                        intloop = intloop - 1
                                                        Exit Do
                                                    End If
                                                End If
                                                If intloop > dTotalApplyQty Then
                                                    intloop = intloop - 1
                                                    Exit Do
                                                End If
                                            Loop
                                            If intloop > 0 Then
                                                dRow.BeginEdit()
                                                dRow("Z008") = "Y"
                                                ' Assigned, not added: a later bonus buy that
                                                ' reaches the same line replaces this count while
                                                ' its audit row stays.
                                                dRow("Z008PromoQty") = intloop
                                                Dim xRow As DataRow = Me.AcCsdPromotionType.NewRow()
                                                xRow("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                                xRow("DocumentNo") = dRow("DocumentNo").ToString
                                                xRow("ItemNo") = dRow("ItemNo").ToString
                                                ' Audit row for the grant: discount is per-unit
                                                ' discount times units, rounded to 2 places;
                                                ' PromotionBatchID holds the unit count.
                                                xRow("DiscountValue") = Math.Round(CType(dRow("Z008DiscPerQty"), Decimal) * intloop, 2)
                                                xRow("AcPromotionSettingID") = "Z008"
                                                Dim drkey() As DataRow = Me.PromotionTableCache.Select("BonusBuyNumber='" & prNum("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                                                xRow("PromotionPlanID") = drkey(0)("BonusBuyNumber")
                                                xRow("PromotionSchID") = drkey(0)("BonusBuyDescription")
                                                xRow("PromotionBatchID") = intloop.ToString
                                                Me.AcCsdPromotionType.Rows.Add(xRow)
                                                ' ItemPromoQty is rebuilt as the sum of every
                                                ' promotion's quantity columns, keeping the
                                                ' free-unit check correct for later grants.
                                                dRow("ItemPromoQty") = CType(dRow("Z003PromoQty"), Decimal) + CType(dRow("Z003BuyQty"), Decimal) + CType(dRow("Z004PromoQty"), Decimal) + CType(dRow("Z004TierPromoQty"), Decimal) + CType(dRow("Z005PromoQty"), Decimal) + CType(dRow("Z006PromoQty"), Decimal) + CType(dRow("Z006BuyQty"), Decimal) + CType(dRow("Z008PromoQty"), Decimal)
                                                dRow.EndEdit()
                                                ' Later lines of the same bonus buy share what is
                                                ' left of the limit and the qualifying amount.
                                                dMaxLimit = dMaxLimit - intloop
                                                dCurrentTransAmt = dCurrentTransAmt - Math.Round(CType(dRow("PromoPrice"), Decimal) * intloop, 2)
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Next
                End With
            End Using
        End If

        Dim cmdStock As SmartPOSCommand = New SmartPOSCommand(String.Empty)
        ' Bill-level pass: the stored procedure returns get items with their bonus buy, discount
        ' rule, MinValue, MaxLimit and description, judged against the bill amount rather than
        ' specific buy lines.
        cmdStock.SQL = "Exec pfPOSCarPromotionZ008PurchaseWithPurchaseAllStock @AcLocationID#s, @TargetPromotionDate#d, @IsMember#s, @BillAmount#n"
        cmdStock.SetParameter("AcLocationID", Me.TargetLocation, True)
        cmdStock.SetParameter("TargetPromotionDate", Me.TargetPromotionDate)
        cmdStock.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(Me.TargetCustomerIsMember), True)
        cmdStock.SetParameter("BillAmount", dBillAmount)
        Dim dtCache As DataTable = cmdStock.ExecuteDataTable

        If dtCache.Rows.Count > 0 Then
            For Each dRow As DataRow In Me.TargetStockList.Rows
                If dRow.RowState = DataRowState.Deleted Then
                Else
                    If dRow("IsRefund").ToString = "Y" Then
                        Continue For
                    End If
                    dRow.BeginEdit()
                    dRow("Z008GetID") = String.Empty
                    ' Tags are reset again. When several promotions list the same item, the first
                    ' returned row decides the bonus buy and price for that line.
                    Dim drDiscs() As DataRow = dtCache.Select("GetStockID='" & dRow("StockID").ToString.Replace("'", "''") & "' And GetUOMID='" & dRow("UOM").ToString.Replace("'", "''") & "'")
                    If drDiscs.Length > 0 Then
                        dRow("Z008GetID") = drDiscs(0)("BonusBuyNumber").ToString
                        If drDiscs(0).Item("DiscountType") = "P" Then ' Special Price
                            dRow("Z008PromoPrice") = drDiscs(0).Item("DiscountValue").ToString
                        ElseIf drDiscs(0).Item("DiscountType") = "%" Then ' In %
                            dRow("Z008PromoPrice") = CType(dRow("ItemPriceDefault"), Decimal) - Math.Round(CType(dRow("ItemPriceDefault"), Decimal) * CType(drDiscs(0).Item("DiscountValue").ToString, Decimal) / 100, 2, MidpointRounding.AwayFromZero)
                        ElseIf drDiscs(0).Item("DiscountType") = "R" Then ' In RM
                            dRow("Z008PromoPrice") = CType(dRow("ItemPriceDefault"), Decimal) - CType(drDiscs(0).Item("DiscountValue").ToString, Decimal)
                        End If
                        dRow("Z008DiscPerQty") = CType(dRow("ItemPriceDefault"), Decimal) - CType(dRow("Z008PromoPrice").ToString, Decimal)
                    End If
                    dRow.EndEdit()
                End If
            Next


            Dim dTotalApplyQty As Decimal = 0.0
            Dim dStockQty As Decimal = 0.0
            Dim dPromoQty As Decimal = 0.0

            Using dvPromotion As DataView = New DataView(Me.TargetStockList)
                With dvPromotion
                    ' The DataView's default row filter leaves out deleted lines, so this yields
                    ' the distinct bonus buys tagged on live lines plus an empty value for
                    ' untagged lines, which is skipped.
                    Dim dtGroup As DataTable = .ToTable(True, "Z008GetID")
                    Dim GetMaxLimit As Decimal = 0.0
                    Dim GetMinValue As Decimal = 0.0
                    Dim dPromoCodeCurrentTransactionAmount As Decimal = 0.0

                    Dim dataHasCalculated As Boolean = False

                    For Each row As DataRow In dtGroup.Rows
                        If row("Z008GetID").ToString = String.Empty Then
                            Continue For
                        End If
                        ' Restores the Z008-priced value of the previous bonus buy's grants, so
                        ' the bill carries only their discount forward. With PromoPrice 15, Z008
                        ' price 10 and 2 units, a bill of 100 drops to 70 during that group, and
                        ' the next group starts at 70 + 20 = 90.
                        dBillAmount = dBillAmount + dPromoCodeCurrentTransactionAmount
                        dPromoCodeCurrentTransactionAmount = 0.0
                        dataHasCalculated = False
                        GetMinValue = 0.0
                        GetMaxLimit = 0.0

                        Dim dr2 As DataRow() = dtCache.Select("BonusBuyNumber='" & row("Z008GetID").ToString & "'")
                        GetMinValue = CType(dr2(0)("MinValue"), Decimal)
                        GetMaxLimit = CType(dr2(0)("MaxLimit"), Decimal)
                        ' Strictly above the minimum here, while the per-line check below allows
                        ' equality.
                        If dBillAmount > GetMinValue Then
                            Dim Z008srt() As DataRow = Me.TargetStockList.Select("Z008GetID='" & row("Z008GetID").ToString.Replace("'", "''") & "' And UOMQty > 0", "Z008DiscPerQty DESC, ItemNo DESC")
                            For Each dRow As DataRow In Z008srt

                                If GetMaxLimit > 0 Then
                                    dStockQty = CType(dRow("UOMQty"), Decimal)
                                    dPromoQty = CType(dRow("ItemPromoQty"), Decimal)
                                    ' The free quantity is read before any displaced promotion is
                                    ' zeroed; units freed below are added to it.
                                    dTotalApplyQty = dStockQty - dPromoQty
                                    ' Only when the Z008 price beats the line's current price and the bill floor allows one unit.
                                    If CType(dRow("Z008PromoPrice"), Decimal) < CType(dRow("PromoPrice"), Decimal) And dBillAmount - CType(dRow("PromoPrice"), Decimal) >= GetMinValue Then
                                        '3003
                                        If CType(dRow("Z003PromoQty"), Decimal) > 0 And CType(dRow("Z008PromoPrice"), Decimal) < CType(dRow("Z003PromoPrice"), Decimal) Then
                                            Dim dr3() As DataRow = Me.PromoRecalculateList.Select("ProfileID='Z003'")
                                            If dr3.Length = 0 Then
                                                Dim dr4 As DataRow = Me.PromoRecalculateList.NewRow
                                                dr4.Item("ProfileID") = "Z003"
                                                Me.PromoRecalculateList.Rows.Add(dr4)
                                            End If
                                            dTotalApplyQty = dTotalApplyQty + CType(dRow("Z003PromoQty"), Decimal)
                                            dRow.BeginEdit()
                                            dRow("Z003PromoQty") = 0
                                            dRow.EndEdit()
                                        End If

                                        '3005
                                        If CType(dRow("Z005PromoQty"), Decimal) > 0 And CType(dRow("Z008PromoPrice"), Decimal) < CType(dRow("Z005PromoPrice"), Decimal) Then
                                            Dim dr3() As DataRow = Me.PromoRecalculateList.Select("ProfileID='Z005'")
                                            If dr3.Length = 0 Then
                                                Dim dr4 As DataRow = Me.PromoRecalculateList.NewRow
                                                dr4.Item("ProfileID") = "Z005"
                                                Me.PromoRecalculateList.Rows.Add(dr4)
                                            End If
                                            dTotalApplyQty = dTotalApplyQty + CType(dRow("Z005PromoQty"), Decimal)
                                            dRow.BeginEdit()
                                            dRow("Z005PromoQty") = 0
                                            dRow.EndEdit()
                                        End If

                                        '3004Tier
                                        If CType(dRow("Z004TierPromoQty"), Decimal) > 0 And CType(dRow("Z008PromoPrice"), Decimal) < CType(dRow("Z004TierPromoPrice"), Decimal) Then
                                            Dim dr3() As DataRow = Me.PromoRecalculateList.Select("ProfileID='Z004Tier'")
                                            If dr3.Length = 0 Then
                                                Dim dr4 As DataRow = Me.PromoRecalculateList.NewRow
                                                dr4.Item("ProfileID") = "Z004Tier"
                                                Me.PromoRecalculateList.Rows.Add(dr4)
                                            End If
                                            dTotalApplyQty = dTotalApplyQty + CType(dRow("Z004TierPromoQty"), Decimal)
                                            dRow.BeginEdit()
                                            dRow("Z004TierPromoQty") = 0
                                            dRow.EndEdit()
                                        End If

                                        '3004
                                        If CType(dRow("Z004PromoQty"), Decimal) > 0 And CType(dRow("Z008PromoPrice"), Decimal) < CType(dRow("Z004HighestPromoPrice"), Decimal) Then
                                            Dim dr3() As DataRow = Me.PromoRecalculateList.Select("ProfileID='Z004'")
                                            If dr3.Length = 0 Then
                                                Dim dr4 As DataRow = Me.PromoRecalculateList.NewRow
                                                dr4.Item("ProfileID") = "Z004"
                                                Me.PromoRecalculateList.Rows.Add(dr4)
                                            End If
                                            dTotalApplyQty = dTotalApplyQty + CType(dRow("Z004PromoQty"), Decimal)
                                            dRow.BeginEdit()
                                            dRow("Z004PromoQty") = 0
                                            dRow.EndEdit()
                                        End If

                                        ' Runs the same unit-by-unit search as the first pass.
                                        ' Here the minimum is always checked against the running
                                        ' bill amount, whether or not the line is a buy item.
                                        If dTotalApplyQty > 0 Then

                                            Dim intloop As Decimal = 0
                                            Do While intloop < GetMaxLimit
                                                intloop = intloop + 1
                                                If intloop > GetMaxLimit Then
                                                    intloop = intloop - 1
                                                    Exit Do
                                                End If
                                                If intloop > CType(dRow("UOMQty"), Decimal) Then
                                                    intloop = intloop - 1
                                                    Exit Do
                                                End If
                                                If dBillAmount - (CType(dRow("PromoPrice"), Decimal) * intloop) < GetMinValue Then
                                                    intloop = intloop - 1
                                                    Exit Do
                                                End If
                                                If intloop > dTotalApplyQty Then
                                                    intloop = intloop - 1
                                                    Exit Do
                                                End If
                                            Loop
                                            If intloop > 0 Then
                                                dRow.BeginEdit()
                                                dRow("Z008") = "Y"
                                                ' Added to the existing count, so units granted in
                                                ' the first pass are kept and this pass's grant
                                                ' stacks on top.
                                                dRow("Z008PromoQty") = CType(dRow("Z008PromoQty"), Decimal) + intloop
                                                Dim drKey As DataRow = Me.AcCsdPromotionType.NewRow()
                                                drKey("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                                drKey("DocumentNo") = dRow("DocumentNo").ToString
                                                drKey("ItemNo") = dRow("ItemNo").ToString
                                                drKey("DiscountValue") = Math.Round(CType(dRow("Z008DiscPerQty"), Decimal) * intloop, 2)
                                                drKey("AcPromotionSettingID") = "Z008"
                                                Dim dr2a() As DataRow = dtCache.Select("BonusBuyNumber='" & row("Z008GetID").ToString.Replace("'", "''") & "'")
                                                drKey("PromotionPlanID") = dr2a(0)("BonusBuyNumber")
                                                drKey("PromotionSchID") = dr2a(0)("BonusBuyDescription")
                                                drKey("PromotionBatchID") = intloop.ToString
                                                Me.AcCsdPromotionType.Rows.Add(drKey)
                                                ' Rebuilt after the displaced promotions were
                                                ' zeroed, so their freed units no longer count as
                                                ' claimed.
                                                dRow("ItemPromoQty") = CType(dRow("Z003PromoQty"), Decimal) + CType(dRow("Z003BuyQty"), Decimal) + CType(dRow("Z004PromoQty"), Decimal) + CType(dRow("Z004TierPromoQty"), Decimal) + CType(dRow("Z005PromoQty"), Decimal) + CType(dRow("Z006PromoQty"), Decimal) + CType(dRow("Z006BuyQty"), Decimal) + CType(dRow("Z008PromoQty"), Decimal)
                                                dRow.EndEdit()
                                                ' Later lines of this bonus buy see the reduced
                                                ' limit and bill. The Z008-priced amount is
                                                ' collected to be added back when the next bonus buy
                                                ' starts.
                                                GetMaxLimit = GetMaxLimit - intloop
                                                dBillAmount = dBillAmount - Math.Round(CType(dRow("PromoPrice"), Decimal) * intloop, 2)
                                                dPromoCodeCurrentTransactionAmount = dPromoCodeCurrentTransactionAmount + Math.Round(CType(dRow("Z008PromoPrice"), Decimal) * intloop, 2)
                                                dataHasCalculated = True
                                            End If

                                        End If
                                    End If
                                End If
                            Next
                        End If
                    Next
                End With
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Stores the location and promotion date that DoCalculation and FindBarcode pass to the stored
    ''' procedures.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(ByVal tarLocation As String, ByVal tarDate As Date)
        Me.TargetLocation = tarLocation
        Me.TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Groups a table by several columns and totals one column per group. The result holds one row
    ''' per distinct combination with a Sum column, and a SumBalance column that starts equal to
    ''' Sum.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns As String(), _
                 ByVal sAggregateColumn As String, _
                 ByVal dtSourceTable As DataTable) As DataTable

        Using dv As New DataView(dtSourceTable)
            'getting distinct values for group column 
            Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)

            'adding sum column to group table
            dtGroup.Columns.Add("Sum", GetType(Decimal))
            dtGroup.Columns.Add("SumBalance", GetType(Decimal))

            'looping thru distinct values for the group, counting
            For Each dtRow As DataRow In dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
                ' Builds an equality filter joined with AND across all group columns, such as "A =
                ' 'x'  AND B = 'y'", so Compute totals only that group's source rows.
                Dim sbFilter As New Text.StringBuilder
                For i As Integer = 0 To sGroupByColumns.Length - 1
                    sbFilter.Append(sGroupByColumns(i))
                    sbFilter.Append(" = '")
                    sbFilter.Append(dtRow(sGroupByColumns(i)))
                    sbFilter.Append("' ")
                    If i < sGroupByColumns.Length - 1 Then
                        sbFilter.Append(" AND ")
                    End If
                Next
                'counting the sum for the sum column
                dtRow("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), sbFilter.ToString)
                dtRow("SumBalance") = dtRow("Sum")
            Next
            Return dtGroup
        End Using

    End Function

End Class
