' Coordinates nine promotion calculators that all work on the same stock-line DataTable and
' promotion-type DataTable, passed to them by reference. The constructor stores location, date,
' membership and group, then InitPromotionClass builds, enables and configures every calculator
' and hands eight of them one shared recalculation table. DoCalculation passes both tables on,
' clears earlier promotion columns, and runs Z006, Z005, Z004Tier, Z004 and Z003 in that order.
' RecalculatePromotion then reruns the group promotions named in the shared table and ends with a
' per-line Z001 and Z002 pass. Z007 and Z008 run only when a caller invokes their own methods.
Imports System.ComponentModel
Public Class POSPromotionManager
    Implements IDisposable

    ''' <summary>
    ''' Guards Dispose(Boolean) so its cleanup block runs at most once, on the first call.
    ''' </summary>
    Private disposed As Boolean


    Private FTargetLocation As String
    Public Property TargetLocation() As String
        Get
            Return FTargetLocation
        End Get
        Set(ByVal value As String)
            FTargetLocation = value
        End Set
    End Property

    Private FTargetPromotionDate As Date
    Public Property TargetPromotionDate() As Date
        Get
            Return FTargetPromotionDate
        End Get
        Set(ByVal value As Date)
            FTargetPromotionDate = value
        End Set
    End Property

    Private FTargetCustomerIsMember As Boolean
    Public Property TargetCustomerIsMember() As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(ByVal value As Boolean)
            FTargetCustomerIsMember = value
        End Set
    End Property

    Private FTargetCustomerGroup As String
    Public Property TargetCustomerGroup() As String
        Get
            Return FTargetCustomerGroup
        End Get
        Set(ByVal value As String)
            FTargetCustomerGroup = value
        End Set
    End Property

    Private FTargetStockBarcode As String
    Public Property TargetStockBarcode() As String
        Get
            Return FTargetStockBarcode
        End Get
        Set(ByVal value As String)
            FTargetStockBarcode = value
        End Set
    End Property

    ''' <summary>
    ''' All calculators are created in InitPromotionClass, and every method below dereferences them,
    ''' so it must have run first; the constructor guarantees this.
    ''' </summary>
    Private FPOSCarPromoZ001BestBuy As POSCarPromotionZ001BestBuy
    Private FPOSCarPromoZ002DiscountByPercent As POSCarPromotionZ002DiscountByPercent
    Private FPOSCarPromoZ003VolumnDiscount As POSCarPromotionZ003VolumnDiscount
    Private FPOSCarPromoZ004QuantityDiscount As POSCarPromotionZ004QuantityDiscount
    Private FPOSCarPromoZ004TierPricing As POSCarPromotionZ004TierPricing
    Private FPOSCarPromoZ005MixAndMatch As POSCarPromotionZ005MixAndMatch
    Private FPOSCarPromoZ006FreeArticle As POSCarPromotionZ006FreeArticle
    Private FPOSCarPromoZ007Coupon As POSCarPromotionZ007Coupon
    Private FPOSCarPromoZ008PurchaseWithPurchase As POSCarPromotionZ008PurchaseWithPurchase

    ''' <summary>
    ''' A single-column ProfileID table that is shared by reference with every calculator except
    ''' Z007; whatever rows it holds when RecalculatePromotion runs decide which group promotions
    ''' are reset and calculated again.
    ''' </summary>
    Private FPromoRecalculateList As DataTable
    Private Property PromoRecalculateList() As DataTable
        Get
            Return FPromoRecalculateList
        End Get
        Set(ByVal value As DataTable)
            FPromoRecalculateList = value
        End Set
    End Property

    ''' <summary>
    ''' The fields are set before InitPromotionClass because that method copies location, date and
    ''' membership into each calculator; the location always starts as
    ''' DefaultSetting.sDefaultCounter and is not a constructor argument.
    ''' </summary>
    Public Sub New(ByVal tarDate As Date, ByVal tarCustomerIsMember As Boolean, ByVal tarCustomerGroup As String)
        FTargetLocation = DefaultSetting.sDefaultCounter
        FTargetPromotionDate = tarDate
        FTargetCustomerIsMember = tarCustomerIsMember
        FTargetCustomerGroup = tarCustomerGroup
        Call InitPromotionClass()
    End Sub

    ''' <summary>
    ''' Calling this again replaces every calculator and the recalculation table, which drops their
    ''' earlier state; property changes made after construction only reach the calculators through
    ''' such a call.
    ''' </summary>
    Public Sub InitPromotionClass()
        FPOSCarPromoZ001BestBuy = New POSCarPromotionZ001BestBuy
        FPOSCarPromoZ002DiscountByPercent = New POSCarPromotionZ002DiscountByPercent
        FPOSCarPromoZ003VolumnDiscount = New POSCarPromotionZ003VolumnDiscount
        FPOSCarPromoZ004QuantityDiscount = New POSCarPromotionZ004QuantityDiscount
        FPOSCarPromoZ004TierPricing = New POSCarPromotionZ004TierPricing
        FPOSCarPromoZ005MixAndMatch = New POSCarPromotionZ005MixAndMatch
        FPOSCarPromoZ006FreeArticle = New POSCarPromotionZ006FreeArticle
        FPOSCarPromoZ008PurchaseWithPurchase = New POSCarPromotionZ008PurchaseWithPurchase
        FPOSCarPromoZ007Coupon = New POSCarPromotionZ007Coupon

        ' Each DoCalculation call in this class checks Enabled first, so setting a calculator's
        ' flag to False here is what skips it.
        FPOSCarPromoZ001BestBuy.Enabled = True
        FPOSCarPromoZ002DiscountByPercent.Enabled = True
        FPOSCarPromoZ003VolumnDiscount.Enabled = True
        FPOSCarPromoZ004QuantityDiscount.Enabled = True
        FPOSCarPromoZ004TierPricing.Enabled = True
        FPOSCarPromoZ005MixAndMatch.Enabled = True
        FPOSCarPromoZ006FreeArticle.Enabled = True
        FPOSCarPromoZ007Coupon.Enabled = True
        FPOSCarPromoZ008PurchaseWithPurchase.Enabled = True

        'Method 1
        FPOSCarPromoZ001BestBuy.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ002DiscountByPercent.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ003VolumnDiscount.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ004QuantityDiscount.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ004TierPricing.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ005MixAndMatch.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ006FreeArticle.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ007Coupon.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)
        FPOSCarPromoZ008PurchaseWithPurchase.InitTargetLocationAndDate(TargetLocation, TargetPromotionDate)

        'Method 2
        FPOSCarPromoZ001BestBuy.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ002DiscountByPercent.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ003VolumnDiscount.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ004QuantityDiscount.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ004TierPricing.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ005MixAndMatch.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ006FreeArticle.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ007Coupon.TargetCustomerIsMember = TargetCustomerIsMember
        FPOSCarPromoZ008PurchaseWithPurchase.TargetCustomerIsMember = TargetCustomerIsMember

        ' A new, empty table is made on each call and assigned to eight calculators; the Z007
        ' coupon calculator is never given it, so coupons never take part in RecalculatePromotion.
        FPromoRecalculateList = New DataTable
        FPromoRecalculateList.Columns.Add("ProfileID", GetType(String))
        FPOSCarPromoZ001BestBuy.PromoRecalculateList = PromoRecalculateList
        FPOSCarPromoZ002DiscountByPercent.PromoRecalculateList = PromoRecalculateList
        FPOSCarPromoZ003VolumnDiscount.PromoRecalculateList = PromoRecalculateList
        FPOSCarPromoZ004QuantityDiscount.PromoRecalculateList = PromoRecalculateList
        FPOSCarPromoZ004TierPricing.PromoRecalculateList = PromoRecalculateList
        FPOSCarPromoZ005MixAndMatch.PromoRecalculateList = PromoRecalculateList
        FPOSCarPromoZ006FreeArticle.PromoRecalculateList = PromoRecalculateList
        FPOSCarPromoZ008PurchaseWithPurchase.PromoRecalculateList = PromoRecalculateList
    End Sub

    ''' <summary>
    ''' Runs the query on every read with no caching, returning each promotion setting ID with its
    ''' Active flag.
    ''' </summary>
    Public ReadOnly Property dtAcPromotionSetting() As DataTable
        Get

            Dim SC As New SmartPOSCommand("SELECT AcPromotionSettingID, Active From AcPromotionSetting")
            Return SC.ExecuteDataTable

        End Get
    End Property

    ''' <summary>
    ''' Z001 and Z002 are not given AcCsdPromotionType here; they receive it in
    ''' POSPromoStockCalcAll, which RecalculatePromotion calls at the end of this method.
    ''' </summary>
    Public Sub DoCalculation(ByVal tarStockList As DataTable, ByVal AcCsdPromotionType As DataTable)
        FPOSCarPromoZ001BestBuy.TargetStockList = tarStockList
        FPOSCarPromoZ002DiscountByPercent.TargetStockList = tarStockList
        FPOSCarPromoZ003VolumnDiscount.TargetStockList = tarStockList
        FPOSCarPromoZ004QuantityDiscount.TargetStockList = tarStockList
        FPOSCarPromoZ004TierPricing.TargetStockList = tarStockList
        FPOSCarPromoZ005MixAndMatch.TargetStockList = tarStockList
        FPOSCarPromoZ006FreeArticle.TargetStockList = tarStockList
        FPOSCarPromoZ007Coupon.TargetStockList = tarStockList
        FPOSCarPromoZ008PurchaseWithPurchase.TargetStockList = tarStockList


        FPOSCarPromoZ003VolumnDiscount.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ004QuantityDiscount.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ004TierPricing.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ005MixAndMatch.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ006FreeArticle.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ007Coupon.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ008PurchaseWithPurchase.AcCsdPromotionType = AcCsdPromotionType

        ' Clearing comes before any calculator runs so flags and quantities from an earlier pass
        ' on the same lines do not carry into this one; Z001 and Z002 columns are left for
        ' POSPromoStockCalcAll to handle.
        Call ClearPromotion(tarStockList, AcCsdPromotionType)

        ' The group promotions run in a fixed order, Z006, Z005, Z004Tier, Z004, then Z003, each
        ' over the same shared tables; Z007 and Z008 are not run here.
        If FPOSCarPromoZ006FreeArticle.Enabled = True Then
            Call FPOSCarPromoZ006FreeArticle.DoCalculation()
        End If

        If FPOSCarPromoZ005MixAndMatch.Enabled = True Then
            Call FPOSCarPromoZ005MixAndMatch.DoCalculation()
        End If

        If FPOSCarPromoZ004TierPricing.Enabled = True Then
            Call FPOSCarPromoZ004TierPricing.DoCalculation()
        End If

        If FPOSCarPromoZ004QuantityDiscount.Enabled = True Then
            Call FPOSCarPromoZ004QuantityDiscount.DoCalculation()
        End If

        If FPOSCarPromoZ003VolumnDiscount.Enabled = True Then
            Call FPOSCarPromoZ003VolumnDiscount.DoCalculation(False)
        End If

        ' After the group pass, profiles listed in the recalculation table are redone and every
        ' line then gets its Z001 and Z002 calculation.
        Call RecalculatePromotion(tarStockList, AcCsdPromotionType)
    End Sub

    Public Sub RecalculatePromotion(ByVal tarStockList As DataTable, ByVal AcCsdPromotionType As DataTable)
        ' Only the ProfileID values Z004, Z005, Z004Tier and Z003 are acted on, and anything else
        ' is ignored; the table is not emptied here, so a listed profile is recalculated again on
        ' later calls, and a value listed twice is processed twice.
        For Each profileRow As DataRow In FPromoRecalculateList.Rows
            If profileRow.Item("ProfileID").ToString = "Z004" Then

                ' A DataRow in Deleted state throws when written, so deleted rows are skipped
                ' here.
                For Each Drow As DataRow In tarStockList.Rows
                    If Drow.RowState = DataRowState.Deleted Then Continue For
                    Drow.BeginEdit()
                    Drow("Z004") = "N"
                    Drow("Z004GetID") = String.Empty
                    Drow("Z004FixDiscAmt") = 0
                    Drow("Z004HighestPromoPrice") = 0
                    Drow("Z004PromoQty") = 0
                    Drow.EndEdit()
                Next
                ' Drops the Z004 promotion-type rows before recalculating, except for items that
                ' have a refund line in the stock list; for example, ItemNo A100 with a line where
                ' IsRefund is "Y" keeps its Z004 row, and an item without one loses it. Select
                ' returns an array, so deleting inside this loop does not disturb the enumeration.
                For Each Drow As DataRow In AcCsdPromotionType.Select("AcPromotionSettingID='Z004'")
                    ' The Deleted test comes first, and AndAlso short-circuits, so ItemNo is never
                    ' read from a deleted row, which would throw.
                    If Not Drow.RowState = DataRowState.Deleted AndAlso tarStockList.Select("ItemNo='" & Drow.Item("ItemNo").ToString & "' And IsRefund='Y'").Length = 0 Then
                        Drow.BeginEdit()
                        Drow.Delete()
                        Drow.EndEdit()
                    End If
                Next
                ' The Z004 calculator reruns only after its columns and rows are reset, so it
                ' starts from a clean state.
                Call FPOSCarPromoZ004QuantityDiscount.DoCalculation()

            ElseIf profileRow.Item("ProfileID").ToString = "Z005" Then
                For Each Drow As DataRow In tarStockList.Rows
                    If Drow.RowState = DataRowState.Deleted Then Continue For
                    Drow.BeginEdit()
                    Drow("Z005") = "N"
                    Drow("Z005BuyID") = String.Empty
                    Drow("Z005GetID") = String.Empty
                    Drow("Z005DiscPerQty") = 0
                    Drow("Z005PromoPrice") = 0
                    Drow("Z005PromoQty") = 0
                    Drow.EndEdit()
                Next
                For Each Drow As DataRow In AcCsdPromotionType.Select("AcPromotionSettingID='Z005'")
                    If Not Drow.RowState = DataRowState.Deleted AndAlso tarStockList.Select("ItemNo='" & Drow.Item("ItemNo").ToString & "' And IsRefund='Y'").Length = 0 Then
                        Drow.BeginEdit()
                        Drow.Delete()
                        Drow.EndEdit()
                    End If
                Next
                ' Same reset, prune and rerun sequence as Z004, applied to the Z005 columns and
                ' rows.
                Call FPOSCarPromoZ005MixAndMatch.DoCalculation()

            ElseIf profileRow.Item("ProfileID").ToString = "Z004Tier" Then
                For Each Drow As DataRow In tarStockList.Rows
                    If Drow.RowState = DataRowState.Deleted Then Continue For
                    Drow.BeginEdit()
                    Drow("Z004Tier") = "N"
                    Drow("Z004TierDiscPerQty") = 0
                    Drow("Z004TierPromoPrice") = 0
                    Drow("Z004TierPromoQty") = 0
                    Drow.EndEdit()
                Next
                ' Z004Tier has its own setting ID and columns, separate from plain Z004, so each
                ' is reset and pruned independently.
                For Each Drow As DataRow In AcCsdPromotionType.Select("AcPromotionSettingID='Z004Tier'")
                    If Not Drow.RowState = DataRowState.Deleted AndAlso tarStockList.Select("ItemNo='" & Drow.Item("ItemNo").ToString & "' And IsRefund='Y'").Length = 0 Then
                        Drow.BeginEdit()
                        Drow.Delete()
                        Drow.EndEdit()

                    End If
                Next
                Call FPOSCarPromoZ004TierPricing.DoCalculation()

            ElseIf profileRow.Item("ProfileID").ToString = "Z003" Then
                For Each Drow As DataRow In tarStockList.Rows
                    If Drow.RowState = DataRowState.Deleted Then Continue For
                    Drow.BeginEdit()
                    Drow("Z003") = "N"
                    Drow("Z003BuyID") = String.Empty
                    Drow("Z003GetID") = String.Empty
                    Drow("Z003DiscPerQty") = 0
                    Drow("Z003PromoPrice") = 0
                    Drow("Z003PromoQty") = 0
                    Drow("Z003BuyQty") = 0
                    Drow.EndEdit()
                Next
                For Each Drow As DataRow In AcCsdPromotionType.Select("AcPromotionSettingID='Z003'")
                    ' The condition is inverted with an empty Then branch, but the effect matches
                    ' the other branches: deleted rows and refunded items are kept, and everything
                    ' else is deleted.
                    If Drow.RowState = DataRowState.Deleted OrElse tarStockList.Select("ItemNo='" & Drow.Item("ItemNo").ToString & "' And IsRefund='Y'").Length > 0 Then

                    Else
                        Drow.BeginEdit()
                        Drow.Delete()
                        Drow.EndEdit()
                    End If
                Next
                Call FPOSCarPromoZ003VolumnDiscount.DoCalculation(False)

            End If
        Next

        ' Z001 and Z002 run last on every call, whatever profiles the recalculation table lists.
        POSPromoStockCalcAll(tarStockList, AcCsdPromotionType)
    End Sub
    ''' <summary>
    ''' Single-line variant: it runs Z001 then Z002 on one row, but unlike POSPromoStockCalcAll it
    ''' neither prunes promotion-type rows nor resets PromoPrice first.
    ''' </summary>
    Public Sub POSPromoStockCalc(oRow As DataRow, AcCsdPromotionType As DataTable)

        FPOSCarPromoZ001BestBuy.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ002DiscountByPercent.AcCsdPromotionType = AcCsdPromotionType

        If FPOSCarPromoZ001BestBuy.Enabled = True Then
            Call FPOSCarPromoZ001BestBuy.DoCalculation(oRow)
        End If

        If FPOSCarPromoZ002DiscountByPercent.Enabled = True Then
            Call FPOSCarPromoZ002DiscountByPercent.DoCalculation(oRow)
        End If
    End Sub

    Public Sub POSPromoStockCalcAll(ByVal tarStockList As DataTable, ByVal AcCsdPromotionType As DataTable)
        ' Removes the existing Z001 and Z002 promotion-type rows, keeping only those for items
        ' with a refund line, so the per-line pass below rebuilds them.
        For Each Drow As DataRow In AcCsdPromotionType.Select("AcPromotionSettingID='Z001' OR AcPromotionSettingID='Z002'")
            If Not Drow.RowState = DataRowState.Deleted AndAlso tarStockList.Select("ItemNo='" & Drow.Item("ItemNo").ToString & "' And IsRefund='Y'").Length = 0 Then
                Drow.BeginEdit()
                Drow.Delete()
                Drow.EndEdit()
            End If
        Next

        FPOSCarPromoZ001BestBuy.AcCsdPromotionType = AcCsdPromotionType
        FPOSCarPromoZ002DiscountByPercent.AcCsdPromotionType = AcCsdPromotionType

        For Each row As DataRow In tarStockList.Rows
            If Not row.RowState = DataRowState.Deleted Then
                row.BeginEdit()
                ' PromoPrice goes back to ItemPriceDefault before Z001 and then Z002 run, so a
                ' line does not keep a promotional price from an earlier pass; for example, a line
                ' with ItemPriceDefault 10 and an old PromoPrice of 8 starts again at 10.
                row("PromoPrice") = row("ItemPriceDefault")
                row.EndEdit()
                If FPOSCarPromoZ001BestBuy.Enabled = True Then
                    Call FPOSCarPromoZ001BestBuy.DoCalculation(row)
                End If

                If FPOSCarPromoZ002DiscountByPercent.Enabled = True Then
                    Call FPOSCarPromoZ002DiscountByPercent.DoCalculation(row)
                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Purchase-with-purchase is excluded from DoCalculation and runs only when a caller invokes
    ''' this method.
    ''' </summary>
    Public Sub POSPromoZ008PWPCalc()
        If FPOSCarPromoZ008PurchaseWithPurchase.Enabled Then
            Call FPOSCarPromoZ008PurchaseWithPurchase.DoCalculation()
        End If
    End Sub


    ''' <summary>
    ''' Coupons are likewise excluded from DoCalculation and run only through this method.
    ''' </summary>
    Public Sub POSPromoZ007CouponCalc()
        If FPOSCarPromoZ007Coupon.Enabled Then
            Call FPOSCarPromoZ007Coupon.DoCalculation()
        End If
    End Sub

    ''' <summary>
    ''' Resets the Z003 to Z008 columns and ItemPromoQty on every live line. Unlike
    ''' PromotionDefaultValue, it leaves Z001, Z002, Z007 and Z007FixDiscAmt untouched, and it only
    ''' writes Z007Auto and its amount. Deleted rows are skipped because writing to them throws.
    ''' </summary>
    Public Sub ClearPromotion(ByVal tarStockList As DataTable, ByVal AcCSDPromotionType As DataTable)
        For Each Drow As DataRow In tarStockList.Rows
            If Drow.RowState = DataRowState.Deleted Then
                'Do NoThing
                GoTo Skip_The_Row
            End If

            Drow.BeginEdit()
            Drow("Z003") = "N"
            Drow("Z003BuyID") = String.Empty
            Drow("Z003GetID") = String.Empty
            Drow("Z003DiscPerQty") = 0
            Drow("Z003PromoPrice") = 0
            Drow("Z003PromoQty") = 0
            Drow("Z003BuyQty") = 0

            Drow("Z004") = "N"
            Drow("Z004GetID") = String.Empty
            Drow("Z004FixDiscAmt") = 0
            Drow("Z004HighestPromoPrice") = 0
            Drow("Z004PromoQty") = 0
            Drow("Z004Tier") = "N"
            Drow("Z004TierDiscPerQty") = 0
            Drow("Z004TierPromoPrice") = 0
            Drow("Z004TierPromoQty") = 0

            Drow("Z005") = "N"
            Drow("Z005BuyID") = String.Empty
            Drow("Z005GetID") = String.Empty
            Drow("Z005DiscPerQty") = 0
            Drow("Z005PromoPrice") = 0
            Drow("Z005PromoQty") = 0

            Drow("Z006") = "N"
            Drow("Z006BuyID") = String.Empty
            Drow("Z006GetID") = String.Empty
            Drow("Z006PromoQty") = 0
            Drow("Z006BuyQty") = 0

            Drow("Z007Auto") = "N"
            Drow("Z007AutoFixDiscAmt") = 0

            Drow("Z008") = "N"
            Drow("Z008GetID") = String.Empty
            Drow("Z008DiscPerQty") = 0
            Drow("Z008PromoPrice") = 0
            Drow("Z008PromoQty") = 0

            Drow("ItemPromoQty") = 0

            Drow.EndEdit()

Skip_The_Row:
        Next
    End Sub

    ''' <summary>
    ''' Shared, so it needs no manager instance. It sets every promotion column on one row,
    ''' including Z001, Z002 and Z007, to "N", empty or zero, and leaves a deleted row as it is.
    ''' </summary>
    Public Shared Sub PromotionDefaultValue(ByVal PromoRow As DataRow)

        If PromoRow.RowState = DataRowState.Deleted Then
            'Do nothing 
            Exit Sub
        End If

        PromoRow.BeginEdit()
        PromoRow("Z001") = "N"
        PromoRow("Z001DiscPerQty") = 0
        PromoRow("Z001PromoPrice") = 0

        PromoRow("Z002") = "N"
        PromoRow("Z002DiscPerQty") = 0
        PromoRow("Z002PromoPrice") = 0

        PromoRow("Z003") = "N"
        PromoRow("Z003BuyID") = String.Empty
        PromoRow("Z003GetID") = String.Empty
        PromoRow("Z003DiscPerQty") = 0
        PromoRow("Z003PromoPrice") = 0
        PromoRow("Z003PromoQty") = 0
        PromoRow("Z003BuyQty") = 0

        PromoRow("Z004") = "N"
        PromoRow("Z004GetID") = String.Empty
        PromoRow("Z004FixDiscAmt") = 0
        PromoRow("Z004HighestPromoPrice") = 0
        PromoRow("Z004PromoQty") = 0
        PromoRow("Z004Tier") = "N"
        PromoRow("Z004TierDiscPerQty") = 0
        PromoRow("Z004TierPromoPrice") = 0
        PromoRow("Z004TierPromoQty") = 0

        PromoRow("Z005") = "N"
        PromoRow("Z005BuyID") = String.Empty
        PromoRow("Z005GetID") = String.Empty
        PromoRow("Z005DiscPerQty") = 0
        PromoRow("Z005PromoPrice") = 0
        PromoRow("Z005PromoQty") = 0

        PromoRow("Z006") = "N"
        PromoRow("Z006BuyID") = String.Empty
        PromoRow("Z006GetID") = String.Empty
        PromoRow("Z006PromoQty") = 0
        PromoRow("Z006BuyQty") = 0

        PromoRow("Z007") = "N"
        PromoRow("Z007FixDiscAmt") = 0
        PromoRow("Z007Auto") = "N"
        PromoRow("Z007AutoFixDiscAmt") = 0

        PromoRow("Z008") = "N"
        PromoRow("Z008GetID") = String.Empty
        PromoRow("Z008DiscPerQty") = 0
        PromoRow("Z008PromoPrice") = 0
        PromoRow("Z008PromoQty") = 0

        PromoRow("ItemPromoQty") = 0

        PromoRow.EndEdit()

    End Sub

    ''' <summary>
    ''' Builds one row for each distinct combination of the group-by columns and adds a Decimal
    ''' "Sum" column holding the total of sAggregateColumn over the source rows that match that
    ''' combination.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns As String(), ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Dim dv As New DataView(dtSourceTable)
        Dim dtGroup = dv.ToTable(True, sGroupByColumns)
        dtGroup.Columns.Add("Sum", GetType(Decimal))
        ' The array becomes the format arguments, so {0} takes only the first column name; for
        ' columns {"ItemNo","GetID"} the filter is ItemNo<>'', and groups whose ItemNo is empty
        ' keep a null Sum.
        For Each drow As DataRow In dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
            Dim filter As New System.Text.StringBuilder()
            For j = 0 To sGroupByColumns.Length - 1
                filter.Append(sGroupByColumns(j))
                filter.Append(" = '")
                ' Single quotes in values are doubled so they do not end the filter string literal
                ' early.
                filter.Append(drow(sGroupByColumns(j)).ToString.Replace("'", "''"))
                filter.Append("' ")
                If j < sGroupByColumns.Length - 1 Then
                    filter.Append(" AND ")
                End If
            Next
            ' Compute returns DBNull when no matching source value is non-null, so Sum can be null
            ' even for a selected group.
            drow("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), filter.ToString())
        Next

        Return dtGroup
    End Function


#Region " IDisposable Support "

    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)

        ' Fields are cleared only on the first call, and only when called through Dispose();
        ' repeat calls change nothing.
        If Not Me.disposed Then

            If disposing Then
                FTargetLocation = String.Empty
                FTargetPromotionDate = Nothing
                FTargetStockBarcode = String.Empty
            End If

            ' Note that this is not thread-safe.
        End If
        ' Setting the flag outside the check marks the object as disposed even when disposing is
        ' False.
        Me.disposed = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' Tells the garbage collector not to run a finalizer for this object, because cleanup has
        ' already been done.
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
