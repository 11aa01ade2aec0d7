''' <summary>
''' Computes a buy-X-get-Y-free promotion over the sale lines in TargetStockList and records each
''' free-item discount in AcCsdPromotionType. FindBarcode looks up the promotions for each stock/UOM
''' pair and keeps the stored-procedure results in a shared cache table, which every later step
''' reads. DoCalculation then runs three steps: it tags buy lines, totals their quantities per bonus
''' number through GroupByMultiple, and hands out free units to get lines, cheapest first. After
''' that it charges the matching purchased units to the priciest buy lines.
''' InitTargetLocationAndDate and TargetCustomerIsMember must be set before the first lookup,
''' because each pair's promotion rows are fetched from the database only once.
''' </summary>
Public Class POSCarPromotionZ006FreeArticle
    Inherits POSPromotionBase
    Implements IPOSPromotion

    ' ----------------------------------------
    '   Customer Car Promotion Z006 Calculation
    ' ----------------------------------------

    Private FStockCheckTable As DataTable
    ''' <summary>
    ''' Holds every promotion row fetched so far, one row per buy/get item pairing. Rows are only
    ''' ever appended, by Merge, and never removed while the instance lives.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    ''' <summary>
    ''' Distinct BonusBuyNumber/BuyQty/GetQty combinations taken from the cache. DoCalculation
    ''' rebuilds it on each run and drives its main loop from it.
    ''' </summary>
    Private FPromotionProfile As DataTable  'Distinct DT for Promotion 
    ''' <summary>
    ''' Sent to the stored procedure as a Y/N flag. Pairs that are already cached are not queried
    ''' again, so changing this value later does not change their promotion rows.
    ''' </summary>
    Private FTargetCustomerIsMember As Boolean

    ''' <summary>
    ''' Replacing this table changes which stock/UOM pairs FindBarcode treats as already queried.
    ''' Any replacement must keep the AcStockID and AcStockUOMID columns that FindBarcode filters
    ''' on.
    ''' </summary>
    Public Overloads Property StockCheckTable As DataTable
        Set(ByVal value As DataTable)
            FStockCheckTable = value
        End Set
        Get
            Return FStockCheckTable
        End Get
    End Property

    ''' <summary>
    ''' Any replacement must keep the column names that FindBarcode and DoCalculation filter and
    ''' read, such as BuyStockID, BonusBuyNumber and GetStockID.
    ''' </summary>
    Public Overloads Property PromotionTableCache As DataTable
        Set(ByVal value As DataTable)
            FPromotionTableCache = value
        End Set
        Get
            Return FPromotionTableCache
        End Get
    End Property
    Public Overloads Property PromotionProfile As DataTable
        Set(ByVal value As DataTable)
            FPromotionProfile = value
        End Set
        Get
            Return FPromotionProfile
        End Get
    End Property
    Public Property TargetCustomerIsMember As Boolean
        Set(ByVal value As Boolean)
            FTargetCustomerIsMember = value
        End Set
        Get
            Return FTargetCustomerIsMember
        End Get
    End Property


    ''' <summary>
    ''' The promotion type is set first, and then both tables get their schemas. The cache and the
    ''' check table must exist before FindBarcode runs Select on them.
    ''' </summary>
    Sub New()
        Me.IPOSPromotion_InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub IPOSPromotion_InitPromotionType() Implements IPOSPromotion.InitPromotionType
        Me.PromotionType = PromotionTypes.Promotion_Z006_FreeArticle
    End Sub

    Private Sub InitPromotionTableCache()

        ' Merge appends incoming rows to this schema. No primary key is defined, so nothing is
        ' deduplicated, but the check table keeps each pair from being merged twice.
        FPromotionTableCache = New DataTable
        FPromotionTableCache.Columns.Add("BuyStockID", GetType(System.String))
        FPromotionTableCache.Columns.Add("BuyUOMID", GetType(System.String))
        FPromotionTableCache.Columns.Add("BonusBuyNumber", GetType(System.String))
        FPromotionTableCache.Columns.Add("BuyGroup", GetType(System.String))
        FPromotionTableCache.Columns.Add("BuyQty", GetType(System.Int32))
        FPromotionTableCache.Columns.Add("GetStockID", GetType(System.String))
        FPromotionTableCache.Columns.Add("GetUOMID", GetType(System.String))
        FPromotionTableCache.Columns.Add("GetGroup", GetType(System.String))
        FPromotionTableCache.Columns.Add("GetQty", GetType(System.Int32))
        FPromotionTableCache.Columns.Add("BonusBuyDescription", GetType(System.String))


        ' Lists every stock/UOM pair already sent to the database, including pairs that returned
        ' no promotion.
        FStockCheckTable = New DataTable
        FStockCheckTable.Columns.Add("AcStockID", GetType(System.String))
        FStockCheckTable.Columns.Add("AcStockUOMID", GetType(System.String))

    End Sub

    ''' <summary>
    ''' The database is queried at most once per stock/UOM pair. A pair is recorded in the check
    ''' table even when no promotion comes back, so misses are not re-queried. Price-exclusive lines
    ''' get none.
    ''' </summary>
    Public Function FindBarcode(ByVal strStockID As String, ByVal strUOMID As String, ByVal bIsPriceBookExclude As Boolean) As System.Data.DataRow()
        ' The price-book exclusion is handled before the pair is recorded, so a later call for the
        ' same pair without the exclusion still queries the database.
        If bIsPriceBookExclude Then Return New DataRow() {}

        '1. 将新的BarCode 筛选出来
        Dim drBarcode() As DataRow = FPromotionTableCache.Select("BuyStockID='" & strStockID.Replace("'", "''") & "' And BuyUOMID='" & strUOMID.Replace("'", "''") & "'")
        ' A cache hit returns at once, and the check table is only consulted when the cache has no
        ' row for the pair.
        If drBarcode.Length = 0 Then

            '2. 判断Barcode 是否重复
            Dim drcheck() As DataRow = FStockCheckTable.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")

            ' The pair is recorded before the query runs, so an empty result still counts as
            ' queried.
            If drcheck.Length = 0 Then '不重复,就加入 CheckTable
                Dim drNew As DataRow = FStockCheckTable.NewRow
                drNew("AcStockID") = strStockID
                drNew("AcStockUOMID") = strUOMID

                FStockCheckTable.Rows.Add(drNew)

                '3. 将新的Barcode到数据库里查询,有的话Merge到PromotionTable
                FPromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, TargetLocation, TargetPromotionDate))

                '4. Select 新的 barcode
                drBarcode = FPromotionTableCache.Select("BuyStockID='" & strStockID.Replace("'", "''") & "' And BuyUOMID='" & strUOMID.Replace("'", "''") & "'")
            End If

        End If

        ' The result may hold several rows when one pair belongs to more than one bonus buy or has
        ' several get items.
        Return drBarcode

    End Function

    ''' <summary>
    ''' The stored procedure receives location, stock, UOM, date and the membership flag, so the
    ''' cached rows are correct only for the values in force at the time of the first lookup.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strStockID As String, ByVal strUOMID As String, ByVal strLocationID As String, ByVal dDate As DateTime) As DataTable

        Dim pfcmd As New SmartPOSCommand(String.Empty)
        pfcmd.SQL = "Exec pfPOSCarPromotionZ006FreeArticle @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, " &
                    "@TargetPromotionDate#d, @IsMember#s"
        pfcmd.SetParameter("AcLocationID", strLocationID, True)
        pfcmd.SetParameter("AcStockID", strStockID, True)
        pfcmd.SetParameter("AcStockUOMID", strUOMID, True)
        pfcmd.SetParameter("TargetPromotionDate", dDate)
        pfcmd.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)

        Return pfcmd.ExecuteDataTable

    End Function

    ''' <summary>
    ''' The method runs three passes. It tags buy lines, allocates free quantity per promotion
    ''' profile, and then assigns the buy quantity those free units consume. Each line's Z006 fields
    ''' are written, and one AcCsdPromotionType row is added for every line that receives free
    ''' units.
    ''' </summary>
    Public Sub DoCalculation()

        '2.2 Set Buy ID
        '设置 Buy ID
        For Each dr As DataRow In TargetStockList.Rows
            ' Reading a column of a deleted DataRow throws, so deleted lines must be skipped
            ' before IsRefund is touched.
            If dr.RowState = DataRowState.Deleted Then
                'None
            Else

                If dr("IsRefund").ToString = "Y" Then
                Else

                    dr.BeginEdit()
                    Dim drBarcode() As DataRow
                    ' The lookup also fills the cache, so after this loop the cache covers every
                    ' non-refund, non-deleted line in the sale.
                    drBarcode = FindBarcode(dr("StockID").ToString, dr("UOM").ToString, dr("IsPriceExclusive").ToString.Equals("Y"))

                    If drBarcode.Length > 0 Then
                        ' Only the first matching promotion row is used, so a pair that sits in
                        ' several bonus buys is tagged with whichever one comes first in cache
                        ' order.
                        dr("Z006BuyID") = drBarcode(0)("BonusBuyNumber").ToString
                    End If
                    dr.EndEdit()
                End If
            End If
        Next

        '2.4 Initialize the PromotionProfile
        Using dv As DataView = New DataView(FPromotionTableCache)
            ' The distinct set is taken over three columns, so a bonus number whose rows disagree
            ' on BuyQty or GetQty appears more than once and is processed once per variant.
            PromotionProfile = dv.ToTable(True, "BonusBuyNumber", "BuyQty", "GetQty")
        End Using

        '2.5 Start calculate the Promotion Qty
        '--------------------------------------------------------------------------
        '统计所有参与促销的产品
        '--------------------------------------------------------------------------
        Dim dtBuyGroup As DataTable = GroupByMultiple(New String() {"Z006BuyID"}, "UOMQty", TargetStockList)

        '定义需要用的变量
        Dim decPromQty As Decimal = 0        '(顾客可以享受到的促销数量)
        ' The other counters are reset inside the loops before they are used.
        Dim decAvailPromQty As Decimal = 0   '(可以计算计算促销的总数) 
        Dim decPromItemQty As Decimal = 0
        Dim decItemTotalQty As Decimal = 0   '累计产品数量
        Dim decSumItemQty As Decimal = 0
        Dim intPromPeriod As Integer = 0     '促销次数
        Dim decZ006PromoQty As Decimal = 0   '赠品数量
        Dim decSumItemTotalQty As Decimal = 0   '累计参与促销的产品总数

        '--------------------------------------------------------------------------
        '读出所有同组的且买1送同样的b促销
        '--------------------------------------------------------------------------
        Dim decBuyQty, decBuySum, decGetQty As Decimal
        ' Each profile row is handled as an independent promotion, and decPromQty counts down the
        ' free units still to hand out for it.
        For Each dr As DataRow In PromotionProfile.Rows
            decPromQty = 0
            decBuySum = 0
            decAvailPromQty = 0
            decBuyQty = CDec(dr("BuyQty"))
            decGetQty = CDec(dr("GetQty"))
            ' Skipping a BuyQty of zero or less also prevents division by zero in the free-unit
            ' formulas below.
            If decBuyQty <= 0 Then Continue For    '买>0
            ' No group is found when no sale line was tagged with this bonus number. decPromQty
            ' then stays 0 and the profile is skipped.
            Dim drGroup() As DataRow = dtBuyGroup.Select("Z006BuyID='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")
            '--------------------------------------------------------------------------
            ' 算出所有数量总和 decBuySum
            '--------------------------------------------------------------------------
            If drGroup.Length > 0 Then

                decBuySum = CDec(drGroup(0)("Sum")) '统计买入数量总和

                '--------------------------------------------------------------------------
                ' 算出可以享受促销的数量(最大 3-1 和 12-4)
                '--------------------------------------------------------------------------
                If decBuySum > 0 And decBuySum >= decBuyQty Then
                    ' Each complete set of BuyQty earns GetQty free units. For example, 7 bought
                    ' with BuyQty 3 and GetQty 1 gives Floor(2.33) × 1 = 2 free.
                    decPromQty = Math.Floor(decBuySum / decBuyQty) * decGetQty  '可以得到多少赠品
                Else
                    decPromQty = 0    '没有促销
                End If

            End If

            ' A result below 1 means not even one free unit is earned.
            If decPromQty < 1 Then Continue For    '可以享受赠品数量

            'STEP L 2.4 回写符合分组的促销 For BuyGroup_BuyItem
            '标志符合分组的促销 Update Z006 Mark
            Dim drPromo() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")

            ' Every current line for each get item is marked with this bonus number, including
            ' zero-quantity lines. A later profile that names the same get item overwrites the
            ' mark.
            For Each drGetItems As DataRow In drPromo
                For Each dRow As DataRow In TargetStockList.Select("StockID='" & drGetItems("GetStockID").ToString.Replace("'", "''") & "' And UOM='" & drGetItems("GetUOMID").ToString.Replace("'", "''") & "'")
                    If dRow("IsRefund").ToString = "Y" Then
                    Else
                        dRow.BeginEdit()
                        dRow("Z006GetID") = dr("BonusBuyNumber").ToString
                        dRow.EndEdit()

                    End If
                Next
            Next

            '标志符合分组的赠品

            ' 赠送剩余的部分 (为了让赠品靠前，所以排序改为 ItemPriceDefault ASC )
            Dim drGetItems2() As DataRow = TargetStockList.Select("Z006GetID='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "' And UOMQty > 0", "ItemPriceDefault ASC, ItemNo DESC")
            ' The sort is ascending by ItemPriceDefault, so the cheapest get lines receive free
            ' units first.
            For Each drItem As DataRow In drGetItems2
                decItemTotalQty = 0
                ' A get line that also carries any buy ID follows the stricter count below. A free
                ' unit taken from the same pool cannot also count toward a purchase.
                If Not drItem("Z006BuyID").ToString = String.Empty Then
                    '先按照倍数赠送（不过杯）
                    decSumItemQty = decBuySum
                    intPromPeriod = 0
                    decPromItemQty = 0
                    decZ006PromoQty = 0
                    decSumItemTotalQty = 0
                    ' The loop counts free units while the purchased and free units together stay
                    ' within decBuySum. For example, with a sum of 6, BuyQty 2 and GetQty 1, the
                    ' first pass uses 2 bought and 1 free for a total of 3. The second pass uses 2
                    ' more bought and 1 more free for a total of 6. The remaining 2 gives a ratio
                    ' that is not above 1, so the loop stops with 2 free units rather than the
                    ' plain formula's 3.
                    While decSumItemQty > 0
                        If decSumItemQty / decBuyQty > 1 Then

                            '按照整体买一得二，买二得四，买三得六
                            decSumItemQty = decSumItemQty - decBuyQty
                            decSumItemTotalQty = decSumItemTotalQty + decBuyQty
                            intPromPeriod = 0

                            '该计算开始计算超过整体则赠品减少
                            Do While decSumItemTotalQty < decBuySum
                                intPromPeriod += 1
                                decZ006PromoQty = decZ006PromoQty + 1
                                decSumItemTotalQty = decSumItemTotalQty + 1
                                ' At most GetQty free units are counted for each set of BuyQty.
                                If intPromPeriod >= decGetQty Then
                                    Exit Do
                                End If
                            Loop
                        Else
                            ' A remainder of BuyQty or less cannot fund another set plus its free
                            ' units, so the loop ends.
                            decSumItemQty = 0
                        End If
                    End While
                    ' 扣除已经赠送的数量
                    Dim drPromoItems() As DataRow = TargetStockList.Select("Z006GetID='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "' And Z006BuyID='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "' And Z006PromoQty > 0")
                    ' This sum includes free units already written by earlier iterations of this
                    ' loop, so the quota computed above is shared across all lines that are both
                    ' buy and get lines, not counted again for each one.
                    For Each drPromoItem As DataRow In drPromoItems
                        decPromItemQty = decPromItemQty + CDec(drPromoItem("Z006PromoQty"))
                    Next
                    ' If nothing remains after the subtraction, this line gets no free units and
                    ' decPromQty is left unchanged.
                    decZ006PromoQty = decZ006PromoQty - decPromItemQty
                    If decZ006PromoQty > 0 Then
                        drItem.BeginEdit()
                        drItem("Z006") = "Y"
                        ' The free quantity is capped at the line's own UOMQty, and the rest is
                        ' left for the next get line.
                        If CDec(drItem("UOMQty")) >= decZ006PromoQty Then
                            drItem("Z006PromoQty") = decZ006PromoQty
                            drItem("ItemPromoQty") = decZ006PromoQty
                            decItemTotalQty = decZ006PromoQty
                            Dim drCsdPromoType As DataRow = AcCsdPromotionType.NewRow
                            drCsdPromoType("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                            drCsdPromoType("DocumentNo") = drItem("DocumentNo").ToString
                            drCsdPromoType("ItemNo") = drItem("ItemNo").ToString
                            ' The discount is the line's default price times the free units,
                            ' rounded to 2 decimals. For example, a price of 4.50 with 2 free
                            ' units gives 9.00.
                            drCsdPromoType("DiscountValue") = Math.Round(CDec(drItem("ItemPriceDefault")) * decZ006PromoQty, 2)
                            drCsdPromoType("AcPromotionSettingID") = "Z006"
                            ' This lookup always returns a row, because PromotionProfile was built
                            ' from this same cache.
                            Dim drBonusBuy() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                            drCsdPromoType("PromotionPlanID") = drBonusBuy(0)("BonusBuyNumber")
                            drCsdPromoType("PromotionSchID") = drBonusBuy(0)("BonusBuyDescription")
                            drCsdPromoType("PromotionBatchID") = decZ006PromoQty.ToString '记录可以使用的Part数  2.0.1.1 Modified
                            AcCsdPromotionType.Rows.Add(drCsdPromoType)

                            drCsdPromoType = Nothing
                        Else
                            decItemTotalQty = CDec(drItem("UOMQty"))
                            drItem("Z006PromoQty") = decItemTotalQty
                            drItem("ItemPromoQty") = decItemTotalQty
                            Dim drCsdPromoType As DataRow = AcCsdPromotionType.NewRow
                            drCsdPromoType("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                            drCsdPromoType("DocumentNo") = drItem("DocumentNo").ToString
                            drCsdPromoType("ItemNo") = drItem("ItemNo").ToString
                            drCsdPromoType("DiscountValue") = Math.Round(CDec(drItem("ItemPriceDefault")) * CDec(drItem("UOMQty")), 2)
                            drCsdPromoType("AcPromotionSettingID") = "Z006"
                            Dim drBonusBuy() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                            drCsdPromoType("PromotionPlanID") = drBonusBuy(0)("BonusBuyNumber")
                            drCsdPromoType("PromotionSchID") = drBonusBuy(0)("BonusBuyDescription")
                            drCsdPromoType("PromotionBatchID") = decItemTotalQty.ToString '记录可以使用的Part数   2.0.1.1 Modified
                            AcCsdPromotionType.Rows.Add(drCsdPromoType)

                            drCsdPromoType = Nothing
                        End If
                        drItem.EndEdit()
                        ' Only this branch reduces the shared quota, and only by what this line
                        ' actually received.
                        decPromQty = decPromQty - decItemTotalQty
                    End If

                Else
                    drItem.BeginEdit()
                    drItem("Z006") = "Y"
                    ' A get line with no buy ID takes the whole remaining quota if its quantity
                    ' allows. Otherwise it takes its full UOMQty and passes the rest on.
                    If CDec(drItem("UOMQty")) >= decPromQty Then
                        drItem("Z006PromoQty") = decPromQty
                        drItem("ItemPromoQty") = decPromQty
                        decItemTotalQty = decPromQty
                        Dim drCsdPromoType As DataRow = AcCsdPromotionType.NewRow
                        drCsdPromoType("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                        drCsdPromoType("DocumentNo") = drItem("DocumentNo").ToString
                        drCsdPromoType("ItemNo") = drItem("ItemNo").ToString
                        drCsdPromoType("DiscountValue") = Math.Round(CDec(drItem("ItemPriceDefault")) * decPromQty, 2)
                        drCsdPromoType("AcPromotionSettingID") = "Z006"
                        Dim drBonusBuy() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                        drCsdPromoType("PromotionPlanID") = drBonusBuy(0)("BonusBuyNumber")
                        drCsdPromoType("PromotionSchID") = drBonusBuy(0)("BonusBuyDescription")
                        drCsdPromoType("PromotionBatchID") = decPromQty.ToString  '记录可以使用的Part数    2.0.1.1 Modified
                        AcCsdPromotionType.Rows.Add(drCsdPromoType)

                        drCsdPromoType = Nothing
                        decPromQty = 0
                    Else
                        decItemTotalQty = CDec(drItem("UOMQty"))
                        drItem("Z006PromoQty") = decItemTotalQty
                        drItem("ItemPromoQty") = decItemTotalQty
                        ' For example, with a quota of 5 and a line of 3, this line gets 3 free
                        ' units and 2 go to the next, more expensive get line.
                        decPromQty = decPromQty - decItemTotalQty
                        Dim drCsdPromoType As DataRow = AcCsdPromotionType.NewRow
                        drCsdPromoType("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                        drCsdPromoType("DocumentNo") = drItem("DocumentNo").ToString
                        drCsdPromoType("ItemNo") = drItem("ItemNo").ToString
                        drCsdPromoType("DiscountValue") = Math.Round(CDec(drItem("ItemPriceDefault")) * decItemTotalQty, 2)
                        drCsdPromoType("AcPromotionSettingID") = "Z006"
                        Dim drBonusBuy() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                        drCsdPromoType("PromotionPlanID") = drBonusBuy(0)("BonusBuyNumber")
                        drCsdPromoType("PromotionSchID") = drBonusBuy(0)("BonusBuyDescription")
                        drCsdPromoType("PromotionBatchID") = decItemTotalQty.ToString   '记录可以使用的Part数    2.0.1.1 Modified
                        AcCsdPromotionType.Rows.Add(drCsdPromoType)

                        drCsdPromoType = Nothing
                    End If
                    drItem.EndEdit()
                End If
                ' Once the quota is used up, the more expensive get lines receive nothing.
                If decPromQty <= 0 Then Exit For
            Next

            '----------------------------------------------
            '赠送倍数的部分
            '----------------------------------------------
            '再赠付倍数
            Dim drPromoItemx() As DataRow = TargetStockList.Select("Z006GetID='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "' And Z006PromoQty > 0")
            ' The total free units given for this bonus number decides how much purchased quantity
            ' must be charged to buy lines.
            Dim decPromoItemCount As Decimal = 0.0
            For Each drPromoItem As DataRow In drPromoItemx
                decPromoItemCount = decPromoItemCount + CDec(drPromoItem("Z006PromoQty"))
            Next

            If decPromoItemCount > 0 Then
                ' Each free unit consumes BuyQty purchased units. For example, 2 free units with
                ' BuyQty 3 require 6 units, which go to the priciest buy lines first.
                Dim decTotalBuyQty As Decimal = decPromoItemCount * decBuyQty
                Dim BuyItem() As DataRow = TargetStockList.Select("Z006BuyID='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'", "ItemPriceDefault DESC, ItemNo ASC")
                For Each drItem As DataRow In BuyItem
                    drItem.BeginEdit()
                    ' A line covers what remains if its quantity allows. Otherwise its whole
                    ' quantity is used and the remainder moves on. With 6 needed and lines of 4
                    ' and 5, the lines get 4 and 2.
                    If CDec(drItem("UOMQty")) >= decTotalBuyQty Then
                        drItem("Z006BuyQty") = decTotalBuyQty
                        decTotalBuyQty = 0
                    Else
                        drItem("Z006BuyQty") = CDec(drItem("UOMQty"))
                        decTotalBuyQty = decTotalBuyQty - CDec(drItem("UOMQty"))
                    End If
                    ' A line that is both bought and received free reports both shares in
                    ' ItemPromoQty.
                    drItem("ItemPromoQty") = CDec(drItem("Z006PromoQty")) + CDec(drItem("Z006BuyQty"))
                    drItem.EndEdit()
                    If decTotalBuyQty <= 0 Then
                        Exit For
                    End If
                Next
            End If

        Next

    End Sub

    ''' <summary>
    ''' Both values feed GetPromotionFromDB. Pairs cached before a change keep the rows fetched with
    ''' the earlier location and date.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(ByVal tarLocation As String, ByVal tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    Private Function GroupByMultiple(ByVal sGroupByColumns() As String, ByVal sAggregateColumn As String, ByVal dtSourceTable As System.Data.DataTable) _
   As System.Data.DataTable

        ' The DataView shows only current rows, so deleted lines form no group.
        Using dv As DataView = New DataView(dtSourceTable)

            'Getting distinct values for group column
            Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)

            'Adding a column to hold sum of each group
            dtGroup.Columns.Add("Sum", GetType(Decimal))
            dtGroup.Columns.Add("SumBalance", GetType(Decimal))

            'Looping thru each row in group table to get sum of each group and
            'storing it in Sum column
            Dim dr() As DataRow = dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))

            For Each drow As DataRow In dr
                Dim sFilter As New Text.StringBuilder
                Dim i As Integer
                ' The filter is built with each value's quotes doubled, for example "Z006BuyID =
                ' 'B1' ", and joined with AND when there are several columns.
                For i = 0 To sGroupByColumns.Length - 1
                    sFilter.Append(sGroupByColumns(i))
                    sFilter.Append(" = '")
                    sFilter.Append(drow(sGroupByColumns(i)).ToString.Replace("'", "''"))
                    sFilter.Append("' ")
                    If i < sGroupByColumns.Length - 1 Then sFilter.Append(" AND ")
                Next
                ' Each group's total is the sum of UOMQty over its source lines.
                drow("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), sFilter.ToString)
                drow("SumBalance") = drow("Sum")
            Next

            Return dtGroup
        End Using

    End Function

End Class
