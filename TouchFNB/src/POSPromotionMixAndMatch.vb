''' <summary>
''' Computes mix-and-match promotion discounts for the lines in TargetStockList, writing results
''' back into each line's MixID, MixNoOfItem, StkDiscQty, MixDiscount and DiscountMixMatch columns
''' and adding AcCsdPromotionType rows that record the discounts. Promotion rules are read by
''' barcode from the pfPromotionMixAndMatch procedure into PromotionTableCache. FindBarcode and
''' GeneratePromotionTable fill that cache on demand, and SetMixAndMatchProperties copies one
''' barcode's rule into the FMixMatch fields. InitTargetLocationAndDate and TargetCustomerIsMember
''' should be set before any fetch, because GetPromotionFromDB sends both and cached rows are not
''' fetched again. DoCalculation tags sale lines with their promotion batch and nets returned
''' quantities against them. It then counts complete sets per batch and discount method, and finally
''' prices those sets.
''' </summary>
Public Class POSPromotionMixAndMatch : Inherits POSPromotionBase
    Implements IPOSPromotion
    ''' <summary>
    ''' Methods are matched by name. DoCalculation compares the MixMatchDiscountMethod text of a
    ''' promotion row with each member's ToString, so that column must hold names such as "LPIO",
    ''' not the numeric values.
    ''' </summary>
    Public Enum DiscountMethods
        LSIO = 1 'Least Price For Largest Qty
        ALL = 2  'All Items
        LPIO = 3 'Lowest Price
        FAMT = 4 'Fixed Amount
    End Enum
    ''' <summary>
    ''' Chooses how a FAMT set price is spread in DoCalculation. AVERAGE gives each unit the same
    ''' share of the set price. FILL works out one total discount for the group and lets lines
    ''' absorb it in order until it is used up.
    ''' </summary>
    Public Enum FixedAmountPoolDistributionMethods
        FILL = 1
        AVERAGE = 2
    End Enum
    ' To store the items where are qualified on mix-match tragets
    Private FPromotionTable As DataTable
    ''' <summary>
    ''' Kept apart from the barcode cache; DoCalculation reads and writes only PromotionTableCache
    ''' and TargetStockList.
    ''' </summary>
    Property PromotionTable() As DataTable
        Get
            Return FPromotionTable
        End Get
        Set(ByVal value As DataTable)
            FPromotionTable = value
        End Set
    End Property

    Private FPromotionTableCache As DataTable
    ''' <summary>
    ''' Barcode cache searched with Rows.Find by FindBarcode and SetMixAndMatchProperties, which
    ''' needs a primary key, so a table assigned here must be keyed on StockBarcode. DoCalculation
    ''' also selects from it by batch ID to fill the plan and schedule IDs of audit rows.
    ''' </summary>
    Property PromotionTableCache() As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(ByVal value As DataTable)
            FPromotionTableCache = value
        End Set
    End Property

    ''' <summary>
    ''' Hold the rule of the barcode most recently passed to SetMixAndMatchProperties. DoCalculation
    ''' reloads them per line, so every count and price computed afterwards uses that line's rule.
    ''' FMixMatchQty is the set size and is used as a divisor, so a zero value raises a
    ''' DivideByZeroException.
    ''' </summary>
    Private FMixMatchQty As Decimal
    Private FMixMatchDiscountType As String
    Private FMixMatchDiscountValue As Decimal
    Private FMixMatchDiscountMethod As String
    ''' <summary>
    ''' Set to FILL by the constructor; nothing in this class assigns it afterwards.
    ''' </summary>
    Private FFixedAmountPoolDistributionMethod As FixedAmountPoolDistributionMethods
    Private FTargetCustomerIsMember As Boolean
    ''' <summary>
    ''' Sent as the IsMember flag "Y" or "N" by GetPromotionFromDB, so set it before the cache is
    ''' filled. Rows already cached keep the membership they were fetched with.
    ''' </summary>
    Property TargetCustomerIsMember As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(ByVal value As Boolean)
            FTargetCustomerIsMember = value
        End Set
    End Property
    ''' <summary>
    ''' Order matters: the promotion type is set and the cache is loaded and keyed before any lookup
    ''' can happen, then FILL becomes the fixed-amount distribution.
    ''' </summary>
    Sub New()
        InitPromotionType()
        InitPromotionTableCache()
        FFixedAmountPoolDistributionMethod = FixedAmountPoolDistributionMethods.FILL
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PROMOTIONTYPES.Promotion_MixAndMatch
    End Sub

    ''' <summary>
    ''' Runs the promotion procedure with an empty barcode and member flag and a far-future date. It
    ''' then keys the result on StockBarcode so that later Find calls and Merge match rows by
    ''' barcode. A database failure here propagates out of the constructor.
    ''' </summary>
    Private Sub InitPromotionTableCache()

        With New SmartPOSCommand(String.Empty)
            .SQL = "Exec pfPromotionMixAndMatch '','3000-01-01','' "
            FPromotionTableCache = .ExecuteDataTable()
            FPromotionTableCache.PrimaryKey = New DataColumn() {FPromotionTableCache.Columns("StockBarcode")}
        End With
    End Sub

    ''' <summary>
    ''' Prefetches promotions for every line of TargetStockList by its StockBarcode column, querying
    ''' only barcodes not yet cached. Because the cache has a primary key, Merge adds or updates
    ''' rows by barcode instead of duplicating them. DoCalculation does not depend on this step,
    ''' since FindBarcode fetches misses itself.
    ''' </summary>
    Public Sub GeneratePromotionTable()
        For Each _drStock As DataRow In TargetStockList.Rows
            Dim drPromotion As DataRow = FPromotionTableCache.Rows.Find(_drStock("StockBarcode").ToString())
            If drPromotion Is Nothing Then
                FPromotionTableCache.Merge(GetPromotionFromDB(_drStock("StockBarcode").ToString, TargetPromotionDate))
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns the cached promotion row for a barcode, querying the database and merging the result
    ''' on a miss. Nothing means the database had no row either. Misses are not remembered, so such
    ''' a barcode is queried again on every call.
    ''' </summary>
    Public Function FindBarcode(strBarcode As String) As DataRow
        Dim dr As DataRow = FPromotionTableCache.Rows.Find(strBarcode)
        If dr Is Nothing Then
            FPromotionTableCache.Merge(GetPromotionFromDB(strBarcode, TargetPromotionDate))
            dr = FPromotionTableCache.Rows.Find(strBarcode)
        End If

        Return dr
    End Function
   
    ''' <summary>
    ''' Reads only the cache, never the database. When the barcode is absent the four fields keep
    ''' the previous barcode's values, so callers rely on FindBarcode having cached the row first.
    ''' </summary>
    Public Sub SetMixAndMatchProperties(strBarcode As String)
        Dim dr As DataRow = FPromotionTableCache.Rows.Find(strBarcode)

        If dr IsNot Nothing Then
            FMixMatchQty = Convert.ToDecimal(dr("MixMatchQty"))
            FMixMatchDiscountType = dr("MixMatchDiscountType").ToString()
            FMixMatchDiscountValue = Convert.ToDecimal(dr("MixMatchDiscountValue"))
            FMixMatchDiscountMethod = dr("MixMatchDiscountMethod").ToString()
        End If
        
    End Sub
   
    ''' <summary>
    ''' Fetches the promotion rows for one barcode at the given date with the member flag; the
    ''' caller merges the returned table into the cache.
    ''' </summary>
    Private Function GetPromotionFromDB(strBarcode As String, dDate As DateTime) As DataTable
        With New SmartPOSCommand(String.Empty)
            .SQL = "Exec pfPromotionMixAndMatch @StockBarcode#s, @TargetPromotionDate#t, @IsMember#s"
            .SetParameter("StockBarcode", strBarcode, True)
            .SetParameter("TargetPromotionDate", dDate)
            If TargetCustomerIsMember Then
                .SetParameter("IsMember", "Y", True)
            Else
                .SetParameter("IsMember", "N", True)
            End If
            Return .ExecuteDataTable()
        End With
    End Function
    ''' <summary>
    ''' Runs four passes over TargetStockList. First it tags lines with their promotion batch and
    ''' collects returned quantities, then nets those returns against matching sales. Next it counts
    ''' complete sets per batch and shares the qualifying quantity out as StkDiscQty. Last it prices
    ''' the sets and writes audit rows. Each pass depends on the MixID and MixNoOfItem values left
    ''' by the one before.
    ''' </summary>
    Public Sub DoCalculation()
        'Calculate how many time the item be purchased

        'Group portion for identified the no. of time the barcode purchased
        'Store the full mix quantity first
        Dim MixedItemQtyTable As DataTable = New DataTable
        ' Holds the returned quantity per barcode after grouping. Its Sum column is drawn down as
        ' returns are matched against sales in the second and third passes, and a barcode whose
        ' Sum reaches 0 is no longer netted.
        Dim FullMixedItemQtyTable As DataTable = New DataTable 'Store the full mix quantity have been calculated
        MixedItemQtyTable.Columns.Add("Barcode", GetType(String))
        MixedItemQtyTable.Columns.Add("Qty", GetType(Decimal))
        ' Loop for default font table, remove those item were not mix
        For Each _drStock As DataRow In TargetStockList.Select("IsNull(IsPriceExclusive,'N')<>'Y'")
            If _drStock.RowState <> DataRowState.Deleted Then
                _drStock.BeginEdit()
                ' FindBarcode may query the database for an uncached barcode; a line whose barcode
                ' has no promotion is left untouched.
                Dim drPromotion As DataRow = FindBarcode(_drStock("Barcode").ToString())
                If drPromotion IsNot Nothing Then
                    ' A sale takes the promotion's batch ID as MixID, which later passes group on.
                    ' A zero or negative line is recorded with its quantity made positive (-2
                    ' becomes 2) and has every mix result cleared, so it earns no discount.
                    If _drStock("UOMQty") > 0 Then
                        _drStock("MixID") = drPromotion("AcPromotionMixMatchPlanSchPromoMBatchID").ToString()

                    Else
                        MixedItemQtyTable.Rows.Add(_drStock("BarCode").ToString(), _drStock("UOMQty") * -1)
                        _drStock("MixID") = ""
                        _drStock("MixDiscount") = 0
                        _drStock("MixNoOfItem") = 0
                        _drStock("DiscountMixMatch") = 0
                    End If
                End If
                _drStock.EndEdit()
            End If
        Next

        If MixedItemQtyTable.Rows.Count > 0 Then

            ' Sums the returned quantities per barcode; return lines of -1 and -2 for one barcode
            ' give Sum 3.
            FullMixedItemQtyTable = GroupByMultiple(New String() {"Barcode"}, "Qty", MixedItemQtyTable)
            For Each dr As DataRow In FullMixedItemQtyTable.Rows
                If dr("Sum") > 0 Then
                    Dim _drs As DataRow() =
                        TargetStockList.Select("Barcode='" & _
                                        dr("Barcode").ToString() & _
                                        "' And UOMQty=" & dr("Sum"))
                    ' If one sale line equals the whole returned quantity, that line alone is
                    ' cleared; otherwise sales are consumed largest first.
                    If _drs.Length = 0 Then
                        'check item on mix-match targets
                        Dim arrayPromotion As DataRow() = TargetStockList.Select("BarCode='" & dr("Barcode").ToString() & "' And UOMQty > 0", "UOMQty DESC")

                        ' Walks sales largest first, clearing each line that still fits within the
                        ' remaining return and subtracting it. For a return of 3 against sales of
                        ' 2 and 1, the 2 is cleared leaving 1, then the 1 is cleared leaving 0. A
                        ' line larger than what remains is kept, and the leftover Sum is netted
                        ' again in the third pass.
                        For Each _drFullMix As DataRow In arrayPromotion 'With for first find the full mix first
                            If _drFullMix("UOMQty") <= dr("Sum") Then
                                _drFullMix.BeginEdit()
                                _drFullMix("MixID") = ""
                                _drFullMix("MixDiscount") = 0
                                _drFullMix("MixNoOfItem") = 0
                                _drFullMix("DiscountMixMatch") = 0
                                _drFullMix.EndEdit()
                                dr.BeginEdit()
                                dr("Sum") -= _drFullMix("UOMQty")
                                dr.EndEdit()
                            End If

                        Next
                    Else
                        ' Only the first exact match is cleared because the loop exits after one
                        ' row; the return is then treated as fully used.
                        For Each _dr As DataRow In _drs
                            _dr.BeginEdit()
                            _dr("MixID") = ""
                            _dr("MixDiscount") = 0
                            _dr("MixNoOfItem") = 0
                            _dr("DiscountMixMatch") = 0
                            _dr.EndEdit()
                            Exit For
                        Next
                        dr.BeginEdit()
                        dr("Sum") = 0
                        dr.EndEdit()
                    End If
                End If
            Next
        End If

        ' Groups the tagged lines by MixID. GroupByMultiple leaves the empty MixID without a
        ' total, and here only the MixID of each group row is used.
        Dim MixIDGroupTable As DataTable = GroupByMultiple(New String() {"MixID"}, "UOMQty", TargetStockList)
        For Each drMixID As DataRow In MixIDGroupTable.Rows 'Then group by find how many time been purchased
            'Build the qty table with non mix-match qty
            If drMixID("MixID").ToString() <> "" Then
                drMixID.BeginEdit()
                ' newList is taken once, so lines whose MixID is cleared inside the loop below
                ' remain in it for the later StkDiscQty step.
                Dim newList As DataRow() = TargetStockList.Select(String.Format("MixID = '{0}'", drMixID("MixID").ToString()))
                ' decNonMixMatchQty totals the quantity that still qualifies for the batch.
                ' decVirtualMixMatchDiscountMethodLSIO is the running remainder toward the next
                ' complete set for both LSIO and LPIO. decNoOfTotalDiscountedItem counts complete
                ' sets for LPIO.
                Dim decVirtualMixMatchDiscountMethodLSIO As Decimal
                Dim decNonMixMatchQty As Decimal
                Dim decNoOfTotalDiscountedItem As Decimal
                decVirtualMixMatchDiscountMethodLSIO = 0
                decNonMixMatchQty = 0
                decNoOfTotalDiscountedItem = 0
                For Each _dr As DataRow In newList
                    If _dr.RowState <> DataRowState.Deleted Then
                        ' Loads this line's rule into the FMixMatch fields before any count below
                        ' uses them.
                        SetMixAndMatchProperties(_dr("Barcode").ToString)
                        If FullMixedItemQtyTable.Rows.Count > 0 Then
                            ' Looks for an unnetted return balance for the same barcode; there is
                            ' at most one such row per barcode because the table was grouped on
                            ' Barcode.
                            Dim exMixQty As DataRow() = FullMixedItemQtyTable.Select("Barcode='" & _
                                            _dr("Barcode").ToString() & "' And Sum > 0")
                            If exMixQty.Length > 0 Then
                                For Each _drSum As DataRow In exMixQty
                                    ' If the balance covers the whole line, the line leaves the
                                    ' promotion and the balance shrinks. Otherwise only the excess
                                    ' over the balance qualifies and the balance is used up: a
                                    ' line of 5 against a balance of 2 adds 3.
                                    If _drSum("Sum") >= _dr("UOMQty") Then
                                        _drSum.BeginEdit()
                                        _drSum("Sum") = _drSum("Sum") - _dr("UOMQty")
                                        _drSum.EndEdit()
                                        _dr.BeginEdit()
                                        _dr("MixID") = ""
                                        _dr("MixDiscount") = 0
                                        _dr("MixNoOfItem") = 0
                                        _dr("DiscountMixMatch") = 0
                                        _dr.EndEdit()
                                    Else
                                        decNonMixMatchQty = decNonMixMatchQty + (Convert.ToDecimal(_dr("UOMQty")) - _drSum("Sum"))
                                        ' LSIO: the running remainder grows by the qualifying
                                        ' quantity. The line that completes sets gets MixNoOfItem
                                        ' equal to the whole sets just completed, and the
                                        ' remainder is kept. With a set size of 3 and lines of 2,
                                        ' 2, 2, the second and third lines each get 1 and the
                                        ' remainder ends at 0.
                                        If FMixMatchDiscountMethod = DiscountMethods.LSIO.ToString Then
                                            decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO + (Convert.ToDecimal(_dr("UOMQty")) - _drSum("Sum"))
                                            'Check remaining qty >= Mix Match Qty
                                            If decVirtualMixMatchDiscountMethodLSIO >= FMixMatchQty Then
                                                _dr.BeginEdit()
                                                _dr("MixNoOfItem") = Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty)
                                                decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO - (Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty) * FMixMatchQty)
                                                _dr.EndEdit()
                                            End If
                                        End If

                                        ' LPIO uses the same running remainder, but completed sets
                                        ' are only totalled here and spread over lines after the
                                        ' loop.
                                        If FMixMatchDiscountMethod = DiscountMethods.LPIO.ToString Then
                                            decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO + (Convert.ToDecimal(_dr("UOMQty")) - _drSum("Sum"))
                                            'Check remaining qty >= Mix Match Qty
                                            If decVirtualMixMatchDiscountMethodLSIO >= FMixMatchQty Then
                                                decNoOfTotalDiscountedItem = decNoOfTotalDiscountedItem + Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty)
                                                decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO - (Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty) * FMixMatchQty)
                                            End If
                                        End If
                                        _drSum.BeginEdit()
                                        _drSum("Sum") = 0
                                        _drSum.EndEdit()
                                    End If
                                Next
                            Else
                                ' No return balance remains for this barcode, so the whole line
                                ' qualifies and is counted the same way as above.
                                decNonMixMatchQty = decNonMixMatchQty + Convert.ToDecimal(_dr("UOMQty"))
                                If FMixMatchDiscountMethod = DiscountMethods.LSIO.ToString Then
                                    decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO + Convert.ToDecimal(_dr("UOMQty"))
                                    'Check remaining qty >= Mix Match Qty
                                    If decVirtualMixMatchDiscountMethodLSIO >= FMixMatchQty Then
                                        _dr.BeginEdit()
                                        _dr("MixNoOfItem") = Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty)
                                        decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO - (Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty) * FMixMatchQty)
                                        _dr.EndEdit()
                                    End If
                                End If

                                If FMixMatchDiscountMethod = DiscountMethods.LPIO.ToString Then
                                    decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO + Convert.ToDecimal(_dr("UOMQty"))
                                    'Check remaining qty >= Mix Match Qty
                                    If decVirtualMixMatchDiscountMethodLSIO >= FMixMatchQty Then
                                        decNoOfTotalDiscountedItem = decNoOfTotalDiscountedItem + Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty)
                                        decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO - (Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty) * FMixMatchQty)
                                    End If
                                End If
                            End If

                        Else
                            ' No returns were recorded in this sale, so every line qualifies in
                            ' full.
                            decNonMixMatchQty = decNonMixMatchQty + Convert.ToDecimal(_dr("UOMQty"))
                            If FMixMatchDiscountMethod = DiscountMethods.LSIO.ToString Then
                                decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO + Convert.ToDecimal(_dr("UOMQty"))
                                'Check remaining qty >= Mix Match Qty
                                If decVirtualMixMatchDiscountMethodLSIO >= FMixMatchQty Then
                                    _dr.BeginEdit()
                                    _dr("MixNoOfItem") = Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty)
                                    decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO - (Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty) * FMixMatchQty)
                                    _dr.EndEdit()
                                End If
                            End If

                            If FMixMatchDiscountMethod = DiscountMethods.LPIO.ToString Then
                                decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO + Convert.ToDecimal(_dr("UOMQty"))
                                'Check remaining qty >= Mix Match Qty
                                If decVirtualMixMatchDiscountMethodLSIO >= FMixMatchQty Then
                                    decNoOfTotalDiscountedItem = decNoOfTotalDiscountedItem + Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty)
                                    decVirtualMixMatchDiscountMethodLSIO = decVirtualMixMatchDiscountMethodLSIO - (Math.Truncate(decVirtualMixMatchDiscountMethodLSIO / FMixMatchQty) * FMixMatchQty)
                                End If
                            End If
                        End If
                    End If
                Next
                ' LPIO hands out one discounted item per complete set, starting from the cheapest
                ' line (ties go to the higher ItemNo), each line taking up to its own quantity.
                ' With 2 sets and lines priced 5 (qty 1) and 8 (qty 3), each line gets MixNoOfItem
                ' 1.
                If FMixMatchDiscountMethod = DiscountMethods.LPIO.ToString Then
                    If decNoOfTotalDiscountedItem > 0 Then
                        For Each _drStkDiscQty As DataRow In TargetStockList.Select(String.Format("MixID = '{0}'", drMixID("MixID").ToString), "PriceInput, ItemNo DESC")

                            If _drStkDiscQty.RowState <> DataRowState.Deleted Then
                                _drStkDiscQty.BeginEdit()
                                If _drStkDiscQty("UOMQty") >= decNoOfTotalDiscountedItem Then
                                    _drStkDiscQty("MixNoOfItem") = decNoOfTotalDiscountedItem
                                    decNoOfTotalDiscountedItem = 0
                                Else
                                    _drStkDiscQty("MixNoOfItem") = _drStkDiscQty("UOMQty")
                                    decNoOfTotalDiscountedItem = decNoOfTotalDiscountedItem - _drStkDiscQty("UOMQty")
                                End If
                                _drStkDiscQty.EndEdit()
                                If decNoOfTotalDiscountedItem = 0 Then
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                End If
                ' Rounds the qualifying total to 2 decimals and cuts it down to whole sets, so 7
                ' with a set size of 3 becomes 6; this is the quantity shared out as StkDiscQty
                ' below.
                decNonMixMatchQty = Math.Round(decNonMixMatchQty, 2)
                decNonMixMatchQty = decNonMixMatchQty - (decNonMixMatchQty Mod FMixMatchQty)
                If FMixMatchDiscountMethod = DiscountMethods.LPIO.ToString Then
                    ' For LPIO the lines are filled cheapest first, each taking up to its own
                    ' quantity. With 6 to share over lines of 4 and 3 they get 4 and 2, and any
                    ' later line gets 0.
                    For Each _dr As DataRow In TargetStockList.Select(String.Format("MixID = '{0}'", drMixID("MixID").ToString), "PriceInput, MixNoOfItem DESC, ItemNo DESC")
                        If _dr.RowState <> DataRowState.Deleted Then
                            _dr.BeginEdit()
                            If decNonMixMatchQty >= Convert.ToDecimal(_dr("UOMQty")) Then
                                _dr("StkDiscQty") = _dr("UOMQty")
                            Else
                                _dr("StkDiscQty") = decNonMixMatchQty
                            End If
                            decNonMixMatchQty = decNonMixMatchQty - _dr("StkDiscQty")
                            _dr.EndEdit()
                        End If
                    Next
                Else
                    ' Other methods fill lines in the order newList returned them. For ALL and
                    ' FAMT every unit counted in StkDiscQty is also a discounted item, so
                    ' MixNoOfItem copies it.
                    For Each _dr As DataRow In newList
                        If _dr.RowState <> DataRowState.Deleted Then
                            _dr.BeginEdit()
                            If decNonMixMatchQty >= Convert.ToDecimal(_dr("UOMQty")) Then
                                _dr("StkDiscQty") = _dr("UOMQty")
                            Else
                                _dr("StkDiscQty") = decNonMixMatchQty
                            End If
                            If FMixMatchDiscountMethod = DiscountMethods.ALL.ToString Or FMixMatchDiscountMethod = DiscountMethods.FAMT.ToString Then
                                If _dr("StkDiscQty") > 0 Then
                                    _dr("MixNoOfItem") = _dr("StkDiscQty")
                                End If
                            End If
                            decNonMixMatchQty = decNonMixMatchQty - _dr("StkDiscQty")
                            _dr.EndEdit()
                        End If
                    Next
                    drMixID.EndEdit()
                End If
            End If
        Next
        MixedItemQtyTable.Dispose()
        FullMixedItemQtyTable.Dispose()
        ' Final pass prices each batch using only lines that ended with MixNoOfItem above 0,
        ' reading the rule from the first such line's barcode.
        For Each drMix As DataRow In MixIDGroupTable.Rows
            If drMix("MixID").ToString <> "" Then

                Dim _qtyMixMatchDS = TargetStockList.Select("MixID='" & drMix("MixID").ToString() & "' And MixNoOfItem > 0", "")

                If _qtyMixMatchDS.Length > 0 Then
                    SetMixAndMatchProperties(_qtyMixMatchDS(0)("Barcode").ToString)

                    ' Adjust the item qty
                    If FMixMatchDiscountMethod = DiscountMethods.FAMT.ToString Then 'For fixed amount
                        ' AVERAGE: each unit's share of the set price is the fixed amount divided
                        ' by the set size. DiscountMixMatch becomes the price minus that share
                        ' wherever the price is higher. For 3 for 10 and a price of 5 the share is
                        ' about 3.33 and the result about 1.67, not rounded; MixNoOfItem is not
                        ' applied.
                        If FFixedAmountPoolDistributionMethod = FixedAmountPoolDistributionMethods.AVERAGE Then '  calculate whether each stock is able to reduce amount
                            Dim decFixedAmountAfterAverageAllocation As Decimal = FMixMatchDiscountValue / FMixMatchQty
                            For Each _dr As DataRow In _qtyMixMatchDS

                                If _dr.RowState <> DataRowState.Deleted Then
                                    'PRICE INCLUSIVE
                                    If Convert.ToDecimal(_dr("PriceInput")) - decFixedAmountAfterAverageAllocation > 0 Then 'if yes then allocate
                                        _dr.BeginEdit()
                                        _dr("DiscountMixMatch") = Convert.ToDecimal(_dr("PriceInput")) - decFixedAmountAfterAverageAllocation
                                        Dim drAcCsdPromotionType As DataRow = AcCsdPromotionType.NewRow
                                        drAcCsdPromotionType("DocumentNo") = _dr("DocumentNo").ToString()
                                        drAcCsdPromotionType("ItemNo") = _dr("ItemNo").ToString()
                                        drAcCsdPromotionType("DiscountValue") = _dr("DiscountMixMatch")
                                        drAcCsdPromotionType("AcPromotionSettingID") = "MIX AND MATCH"
                                        Dim PromotionDr() As DataRow
                                        ' The batch lookup finds a row because MixID was copied
                                        ' from a cached promotion row in the first pass; it
                                        ' supplies the plan and schedule IDs for the audit row.
                                        PromotionDr = PromotionTableCache.Select("AcPromotionMixMatchPlanSchPromoMBatchID='" & _dr("MixID").ToString & "'")
                                        drAcCsdPromotionType("PromotionPlanID") = PromotionDr(0)("AcPromotionMixMatchPlanID").ToString
                                        drAcCsdPromotionType("PromotionSchID") = PromotionDr(0)("AcPromotionMixMatchPlanSchPromoMID").ToString
                                        drAcCsdPromotionType("PromotionBatchID") = _dr("MixID").ToString
                                        AcCsdPromotionType.Rows.Add(drAcCsdPromotionType)
                                        _dr.EndEdit()
                                    End If
                                End If
                            Next
                        Else ' Fill method: once exceeded then this mix-match rule no more discount to apply
                            ' FILL: the group discount is the price of the discounted items minus
                            ' what those items cost at the set price. For a set of 3 at 10 and
                            ' three items priced 5, that is 15 - 10 = 5. A negative result makes
                            ' Continue For skip this batch and move to the next MixID.
                            Dim decTotalDiscountedAmount As Decimal = 0
                            Dim decTotalDiscountedQty As Decimal = 0
                            Dim decPriceToDiscount As Decimal
                            For Each _dr As DataRow In _qtyMixMatchDS
                                If _dr.RowState <> DataRowState.Deleted Then
                                    decTotalDiscountedAmount = decTotalDiscountedAmount + (_dr("MixNoOfItem") * _dr("PriceInput"))
                                    decTotalDiscountedQty = decTotalDiscountedQty + _dr("MixNoOfItem")
                                End If
                            Next
                            decPriceToDiscount = decTotalDiscountedAmount - ((FMixMatchDiscountValue * decTotalDiscountedQty) / FMixMatchQty)
                            If decPriceToDiscount < 0 Then Continue For
                            ' Lines absorb the group discount in order, each up to its full line
                            ' value of price times UOMQty, and the loop stops once the discount is
                            ' used up. With 5 to give and a first line worth 15, that line takes
                            ' all 5.
                            For Each _dr As DataRow In _qtyMixMatchDS 'With for first find the full mix first
                                If _dr.RowState <> DataRowState.Deleted Then
                                    _dr.BeginEdit()
                                    If Convert.ToDecimal(_dr("PriceInput") * _dr("UOMQty")) <= decPriceToDiscount Then
                                        _dr("DiscountMixMatch") = _dr("PriceInput") * _dr("UOMQty")
                                    Else
                                        _dr("DiscountMixMatch") = decPriceToDiscount
                                    End If
                                    decPriceToDiscount = decPriceToDiscount - Convert.ToDecimal(_dr("PriceInput") * _dr("UOMQty"))
                                    Dim drAcCsdPromotionType As DataRow = AcCsdPromotionType.NewRow
                                    drAcCsdPromotionType("DocumentNo") = _dr("DocumentNo").ToString()
                                    drAcCsdPromotionType("ItemNo") = _dr("ItemNo").ToString()
                                    drAcCsdPromotionType("DiscountValue") = _dr("DiscountMixMatch")
                                    drAcCsdPromotionType("AcPromotionSettingID") = "MIX AND MATCH"
                                    Dim PromotionDr() As DataRow
                                    PromotionDr = PromotionTableCache.Select("AcPromotionMixMatchPlanSchPromoMBatchID='" & _dr("MixID").ToString & "'")
                                    drAcCsdPromotionType("PromotionPlanID") = PromotionDr(0)("AcPromotionMixMatchPlanID").ToString
                                    drAcCsdPromotionType("PromotionSchID") = PromotionDr(0)("AcPromotionMixMatchPlanSchPromoMID").ToString
                                    drAcCsdPromotionType("PromotionBatchID") = _dr("MixID").ToString
                                    AcCsdPromotionType.Rows.Add(drAcCsdPromotionType)
                                    _dr.EndEdit()
                                    If decPriceToDiscount <= 0 Then
                                        Exit For
                                    End If
                                End If
                            Next
                        End If

                    Else ' For other discount method
                        For Each _dr As DataRow In _qtyMixMatchDS
                            If _dr.RowState <> DataRowState.Deleted Then

                                Dim decDiscountAmount As Decimal = 0
                                ' For "P" the value is a percentage off and decDiscountAmount
                                ' becomes the price after discount, so 10 at 20 gives 8. Any other
                                ' type subtracts a money amount, floored at 0.
                                If FMixMatchDiscountType = "P" Then
                                    'Percentage
                                    decDiscountAmount = Convert.ToDecimal(_dr("PriceInput")) * ((100 - Me.FMixMatchDiscountValue) / 100)
                                Else
                                    'Money Amount
                                    decDiscountAmount = Math.Max(0D, Convert.ToDecimal(_dr("PriceInput")) - Me.FMixMatchDiscountValue)
                                End If
                                decDiscountAmount = Math.Round(decDiscountAmount, 2)
                                _dr.BeginEdit()
                                ' MixDiscount is the per-unit reduction, 2 in the example above,
                                ' and the audit value multiplies it by MixNoOfItem. When the price
                                ' after discount is not below the price, as with a zero discount
                                ' value, no audit row is written.
                                If Convert.ToDecimal(_dr("PriceInput")) > decDiscountAmount Then

                                    _dr("MixDiscount") = Convert.ToDecimal(_dr("PriceInput")) - decDiscountAmount

                                    Dim drAcCsdPromotionType As DataRow = AcCsdPromotionType.NewRow
                                    drAcCsdPromotionType("DocumentNo") = _dr("DocumentNo").ToString()
                                    drAcCsdPromotionType("ItemNo") = _dr("ItemNo").ToString()
                                    drAcCsdPromotionType("DiscountValue") = _dr("MixDiscount") * _dr("MixNoOfItem")
                                    drAcCsdPromotionType("AcPromotionSettingID") = "MIX AND MATCH"
                                    Dim PromotionDr() As DataRow
                                    PromotionDr = PromotionTableCache.Select("AcPromotionMixMatchPlanSchPromoMBatchID='" & _dr("MixID").ToString & "'")
                                    drAcCsdPromotionType("PromotionPlanID") = PromotionDr(0)("AcPromotionMixMatchPlanID").ToString
                                    drAcCsdPromotionType("PromotionSchID") = PromotionDr(0)("AcPromotionMixMatchPlanSchPromoMID").ToString
                                    drAcCsdPromotionType("PromotionBatchID") = _dr("MixID").ToString
                                    AcCsdPromotionType.Rows.Add(drAcCsdPromotionType)
                                Else
                                    _dr("MixDiscount") = 0 '100% discount (decDiscountAmount = 0)
                                End If
                                _dr.EndEdit()

                            End If
                        Next
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets the date that GetPromotionFromDB sends, so call it before the cache is filled; the
    ''' location is only stored.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Returns one row per distinct combination of the group columns, with Sum holding the total of
    ''' the aggregate column for that combination and SumBalance a copy of it. Keys are compared as
    ''' quoted text with single quotes doubled. Rows whose key is empty stay in the result with Sum
    ''' left empty.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns As String(), ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Using dv As New DataView(dtSourceTable)
            Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)
            dtGroup.Columns.Add("Sum", GetType(Double))
            dtGroup.Columns.Add("SumBalance", GetType(Double))
            ' With a single group column, as in every call here, the format puts that column's
            ' name into the filter, so only non-empty keys are totalled.
            For Each dr As DataRow In dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
                Dim filter As New System.Text.StringBuilder()
                For i As Integer = 0 To sGroupByColumns.Length - 1
                    filter.Append(sGroupByColumns(i))

                    filter.Append(" = '")
                    filter.Append(dr(sGroupByColumns(i)).ToString.Replace("'", "''"))
                    filter.Append("' ")

                    If i < sGroupByColumns.Length - 1 Then filter.Append(" AND ")
                Next
                ' For two or more columns the filter joins each column test with AND, so only
                ' source rows matching the whole combination are summed.
                dr("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), filter.ToString())
                dr("SumBalance") = dr("Sum")
            Next
            Return dtGroup
        End Using
    End Function
End Class
