''' <summary>
''' Applies scheduled stock promotion prices to sale lines, using an in-memory DataTable cache keyed
''' on StockBarcode. The constructor sets the promotion type and fills the cache with one
''' stored-procedure call. GeneratePromotionTable and FindBarcode then query only the barcodes the
''' cache lacks and merge the results in. DoCalculation finds a line's promotion through FindBarcode
''' and picks the member or normal price. It then rewrites the line's discount fields, keeps the
''' line's STOCK record in the inherited AcCsdPromotionType table in step, and empties the cache.
''' </summary>
Public Class POSPromotionStockNormalSchedule
    Inherits POSPromotionBase
    Implements IPOSPromotion

    Private FPromotionTable As DataTable
    Public Property PromotionTable As DataTable
        Get
            Return FPromotionTable
        End Get
        Set(value As DataTable)
            FPromotionTable = value
        End Set
    End Property

    Private FPromotionTableCache As DataTable
    Public Property PromotionTableCache As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(value As DataTable)
            FPromotionTableCache = value
        End Set
    End Property

    ''' <summary>
    ''' Decides whether DoCalculation reads POSPromoMemberPrice or POSPromoPrice.
    ''' </summary>
    Private FTargetCustomerIsMember As Boolean
    Public Property TargetCustomerIsMember As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(value As Boolean)
            FTargetCustomerIsMember = value
        End Set
    End Property

    Public Sub New()
        Call InitPromotionType()
        Call InitPromotionTableCache()
    End Sub
    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_Stock_Schedule
    End Sub

    Private Sub InitPromotionTableCache()
        Dim oCmd As New SmartPOSCommand(String.Empty)
        oCmd.SQL = "Exec pfPromotionStockNormalSchedule '','3000-01-01' "
        FPromotionTableCache = oCmd.ExecuteDataTable()
        ' Rows.Find throws without a primary key, and Merge uses the key to update rows already
        ' cached instead of adding duplicates, so the key must be set before any lookup.
        FPromotionTableCache.PrimaryKey = New DataColumn() {FPromotionTableCache.Columns("StockBarcode")}
    End Sub

    ''' <summary>
    ''' Prefetches promotions for each barcode in the inherited TargetStockList for the inherited
    ''' TargetPromotionDate, skipping barcodes already cached, so later per-line lookups make fewer
    ''' database calls.
    ''' </summary>
    Public Sub GeneratePromotionTable()
        '避免Query Promotion Table的頻率過高造成SQL Server負荷過大
        'Query基礎檔時，把有出現在銷售中的貨品的Promotion一併Query出來
        For Each oRow As DataRow In TargetStockList.Rows
            Dim findRow As DataRow
            findRow = FPromotionTableCache.Rows.Find(oRow("Barcode").ToString())
            If findRow Is Nothing Then
                FPromotionTableCache.Merge(GetPromotionFromDB(oRow("Barcode").ToString(), TargetPromotionDate))
            End If

        Next
    End Sub

    ''' <summary>
    ''' Returns the cached promotion row for the barcode, querying the database for the given date
    ''' on a miss; returns Nothing when the database has no row either.
    ''' </summary>
    Public Function FindBarcode(strBarcode As String, dtCreateDate As Date) As DataRow
        Dim findRow As DataRow
        '先找出當天有無Promotion，如沒有就拿歷史資料
        findRow = FPromotionTableCache.Rows.Find(strBarcode)
        If findRow Is Nothing Then
            '要避免過份頻繁的向DB要資料
            FPromotionTableCache.Merge(GetPromotionFromDB(strBarcode, dtCreateDate))
            ' Searches again because Merge does not return the row it added.
            findRow = FPromotionTableCache.Rows.Find(strBarcode)
        End If
        Return findRow
    End Function

    Private Function GetPromotionFromDB(strBarcode As String, dDate As DateTime) As DataTable
        Dim oCmd As New SmartPOSCommand(String.Empty)
        oCmd.SQL = "Exec pfPromotionStockNormalSchedule @StockBarcode#s, @TargetPromotionDate#t"
        oCmd.SetParameter("StockBarcode", strBarcode, True)
        oCmd.SetParameter("TargetPromotionDate", dDate)
        Return oCmd.ExecuteDataTable()
    End Function

    'User Scan Barcode也會用到此另能
    Public Sub DoCalculation(oRow As DataRow)
        ' Example: PriceInput 10.00 with a member price of 8.456 rounds to 8.46, giving
        ' DiscountPromo 1.54, PromoPrice 8.46 and CardGroupDiscount 0. If the input price is not
        ' above the promotion price, the discount is zeroed instead. A barcode with no promotion
        ' row leaves the line unchanged.
        Dim findRow As DataRow
        '先找出當天有無Promotion，如沒有就拿歷史資料
        findRow = FindBarcode(oRow("Barcode").ToString, CDate(oRow("CreateDate")))
        If findRow IsNot Nothing Then
            oRow.BeginEdit()
            Dim promoPrice As Decimal = 0
            If TargetCustomerIsMember Then
                promoPrice = findRow("POSPromoMemberPrice")
            Else

                promoPrice = findRow("POSPromoPrice")
            End If
            promoPrice = Math.Round(promoPrice, 2)
            If Convert.ToDecimal(oRow("PriceInput")) > promoPrice Then
                '要重新計算
                Dim drSearch As DataRow()
                ' Existing STOCK rows for this ItemNo are removed first, so the line is left with
                ' a single STOCK record holding its current discount.
                drSearch = AcCsdPromotionType.Select("ItemNo='" & oRow("ItemNo").ToString & "' And AcPromotionSettingID='STOCK'")
                For Each drOld As DataRow In drSearch
                    If drOld.RowState <> DataRowState.Deleted Then
                        drOld.BeginEdit()
                        drOld.Delete()
                        drOld.EndEdit()
                    End If
                Next
                oRow("DiscountPromo") = Convert.ToDecimal(oRow("PriceInput")) - promoPrice
                oRow("PromoPrice") = promoPrice
                oRow("CardGroupDiscount") = 0
                Dim drAcCSD As DataRow
                drAcCSD = AcCsdPromotionType.NewRow
                drAcCSD("DocumentNo") = oRow("DocumentNo").ToString
                drAcCSD("ItemNo") = oRow("ItemNo").ToString
                drAcCSD("DiscountValue") = oRow("DiscountPromo").ToString
                ' This setting ID is what the Select filters match on to find and replace the
                ' record at the next recalculation.
                drAcCSD("AcPromotionSettingID") = "STOCK"
                drAcCSD("PromotionPlanID") = findRow("AcPromotionPlanID").ToString
                drAcCSD("PromotionSchID") = findRow("AcPromotionPlanSchPromoMID").ToString
                drAcCSD("PromotionBatchID") = findRow("AcPromotionPlanSchPromoMBatchID").ToString
                AcCsdPromotionType.Rows.Add(drAcCSD)
            Else

                oRow("DiscountPromo") = 0
                ' With no discount, the promoted price equals the input price, and any earlier
                ' STOCK record for the line is dropped.
                oRow("PromoPrice") = oRow("PriceInput")
                Dim drSearch As DataRow()
                drSearch = AcCsdPromotionType.Select("ItemNo='" & oRow("ItemNo").ToString & "' And AcPromotionSettingID='STOCK'")
                For Each drAcCsd As DataRow In drSearch
                    If drAcCsd.RowState <> DataRowState.Deleted Then
                        drAcCsd.BeginEdit()
                        drAcCsd.Delete()
                        drAcCsd.EndEdit()
                    End If
                Next
            End If
            oRow.EndEdit()
            ' Clearing the cache sends the next lookup for any barcode back to the database,
            ' including rows the constructor loaded.
            Me.FPromotionTableCache.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Stores the location and the promotion date that GeneratePromotionTable uses.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        Me.TargetLocation = tarLocation
        Me.TargetPromotionDate = tarDate
    End Sub
End Class
