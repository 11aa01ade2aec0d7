Namespace Promotion
Public Class MemberGroupPromotion
    ''' <summary>
    ''' Promotion state filled by GetMemberGroupPromotion, which must run first, and then read by
    ''' CalculateMemberGroupPromotion and GetMemberGroupStockPromotion. When
    ''' isAdhMemberGroupPromotion is True, IsMemberGroupPromotion is True too.
    ''' </summary>
    Public isAdhMemberGroupPromotion As Boolean
    Public IsMemberGroupPromotion As Boolean
    ''' <summary>
    ''' "P" makes the four level values percentages compounded by CalCulateMultilevelDiscount; any
    ''' other value makes them flat amounts that are added together.
    ''' </summary>
    Public MemberGroupDiscountType As Char
    Public MemberGroupDiscountValueLevel1 As Decimal
    Public MemberGroupDiscountValueLevel2 As Decimal
    Public MemberGroupDiscountValueLevel3 As Decimal
    Public MemberGroupDiscountValueLevel4 As Decimal
    ''' <summary>
    ''' Compared with "Y": when it is "Y", every item gets the level discount; otherwise each
    ''' barcode is looked up per stock.
    ''' </summary>
    Public SchPromoIsAllItem As Char
    Public SchPromoMBatchId As String
    Public SchPromoPlanId As String
    Public SchPromoScheduleId As String
    ''' <summary>
    ''' "Y" drops the customer-group filter from the per-stock queries in
    ''' GetMemberGroupStockPromotion.
    ''' </summary>
    Public SchPromoIsApplyToAllMemberGroup As Char
    ''' <summary>
    ''' Ad hoc promotions take precedence, and the scheduled procedure is queried only when the ad
    ''' hoc one returns no rows. Both flags are reset first. If neither procedure returns rows, the
    ''' remaining fields keep the values from the previous call.
    ''' </summary>
    Public Sub GetMemberGroupPromotion(ByVal sMemberGroup As String)
        Dim dt As DataTable
        isAdhMemberGroupPromotion = False
        IsMemberGroupPromotion = False
        Dim dtM As DataTable = FuncLib.OpenSql("pfGetAdhMemberGroupPromotion " & FuncLib.stQuotedStr(sMemberGroup))
        If dtM.Rows.Count > 0 Then
            isAdhMemberGroupPromotion = True
            IsMemberGroupPromotion = True
            ' Only the first row is read. Assigning the string to a Char field keeps just its
            ' first character.
            MemberGroupDiscountType = dtM.Rows(0)("DiscountType").ToString
            MemberGroupDiscountValueLevel1 = dtM.Rows(0)("MemberGroupDiscountValueLevel1")
            MemberGroupDiscountValueLevel2 = dtM.Rows(0)("MemberGroupDiscountValueLevel2")
            MemberGroupDiscountValueLevel3 = dtM.Rows(0)("MemberGroupDiscountValueLevel3")
            MemberGroupDiscountValueLevel4 = dtM.Rows(0)("MemberGroupDiscountValueLevel4")
            ' The ad hoc column adhPromoIsAllItem is stored in the same field as the scheduled
            ' SchPromoIsAllItem, so callers need not know which source matched.
            SchPromoIsAllItem = dtM.Rows(0)("adhPromoIsAllItem").ToString
            SchPromoPlanId = dtM.Rows(0)("PlanId").ToString
            SchPromoScheduleId = dtM.Rows(0)("ScheduleId").ToString
            SchPromoMBatchId = dtM.Rows(0)("BatchId").ToString
            SchPromoIsApplyToAllMemberGroup = dtM.Rows(0)("IsApplyToAllMemberGroup").ToString
        Else
            isAdhMemberGroupPromotion = False
            dt = FuncLib.OpenSql("pfGetSchMemberGroupPromotion " & FuncLib.stQuotedStr(sMemberGroup))
            If dt.Rows.Count > 0 Then
                IsMemberGroupPromotion = True
                MemberGroupDiscountType = dt.Rows(0)("DiscountType").ToString
                MemberGroupDiscountValueLevel1 = dt.Rows(0)("MemberGroupDiscountValueLevel1")
                MemberGroupDiscountValueLevel2 = dt.Rows(0)("MemberGroupDiscountValueLevel2")
                MemberGroupDiscountValueLevel3 = dt.Rows(0)("MemberGroupDiscountValueLevel3")
                MemberGroupDiscountValueLevel4 = dt.Rows(0)("MemberGroupDiscountValueLevel4")
                SchPromoIsAllItem = dt.Rows(0)("SchPromoIsAllItem").ToString
                SchPromoPlanId = dt.Rows(0)("PlanId").ToString
                SchPromoScheduleId = dt.Rows(0)("ScheduleId").ToString
                SchPromoMBatchId = dt.Rows(0)("BatchId").ToString
                SchPromoIsApplyToAllMemberGroup = dt.Rows(0)("IsApplyToAllMemberGroup").ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' Chooses one of four queries: ad hoc or scheduled tables, and with or without a filter on
    ''' c.AcCusGroupId = sCardGroup. Every query is limited to plans whose start/end dates include
    ''' the current server date and to the line's barcode.
    ''' </summary>
    Public Function GetMemberGroupStockPromotion(ByVal SchPromoMBatchID As String, ByVal dRow As DataRow, ByVal sCardGroup As String) As Double
        Dim DtPromo As DataTable
        Dim Upt As New UpdatePromotionType
        If isAdhMemberGroupPromotion Then
            If SchPromoIsApplyToAllMemberGroup = "Y" Then
                DtPromo = FuncLib.OpenSql("Select a.DiscountAmount,a.PosPromoPrice,a.AcPromotionMemberGroupPlanID as PlanId,a.AcPromotionMemberGroupPlanAdhPromoMBatchID as BatchId,b.AcPromotionMemberGroupPlanAdhPromoMID as ScheduleId FROM AcPromotionMemberGroupPlanAdhStock a, AcPromotionMemberGroupPlanAdhPromoM b , AcPromotionMemberGroupPlanAdhMemGrp c where a.AcPromotionMemberGroupPlanID = b.AcPromotionMemberGroupPlanID and a.AcPromotionMemberGroupPlanAdhPromoMBatchID = c.AcPromotionMemberGroupPlanAdhPromoMBatchID  and  b.SchPromoStartDate<= GetDate() and b.SchPromoEndDate>=GetDate() and a.StockBarcode = " & FuncLib.stQuotedStr(dRow("Barcode").ToString))
            Else
                DtPromo = FuncLib.OpenSql("Select a.DiscountAmount,a.PosPromoPrice,a.AcPromotionMemberGroupPlanID as PlanId,a.AcPromotionMemberGroupPlanAdhPromoMBatchID as BatchId,b.AcPromotionMemberGroupPlanAdhPromoMID as ScheduleId FROM AcPromotionMemberGroupPlanAdhStock a, AcPromotionMemberGroupPlanAdhPromoM b , AcPromotionMemberGroupPlanAdhMemGrp c where a.AcPromotionMemberGroupPlanID = b.AcPromotionMemberGroupPlanID and a.AcPromotionMemberGroupPlanAdhPromoMBatchID = c.AcPromotionMemberGroupPlanAdhPromoMBatchID and  b.SchPromoStartDate<= GetDate() and b.SchPromoEndDate>=GetDate() and a.StockBarcode = " & FuncLib.stQuotedStr(dRow("Barcode").ToString) & " and c.AcCusGroupId = " & FuncLib.stQuotedStr(sCardGroup))
            End If
        ElseIf IsMemberGroupPromotion Then
            If SchPromoIsApplyToAllMemberGroup = "Y" Then
                DtPromo = FuncLib.OpenSql("Select a.DiscountAmount,a.PosPromoPrice,a.AcPromotionMemberGroupPlanID as PlanId,a.AcPromotionMemberGroupPlanSchPromoMBatchID as BatchId,b.AcPromotionMemberGroupPlanSchPromoMID as ScheduleId FROM AcPromotionMemberGroupPlanSchStock a, AcPromotionMemberGroupPlanSchPromoM b where a.AcPromotionMemberGroupPlanID = b.AcPromotionMemberGroupPlanID and b.SchPromoStartDate<= GetDate() and b.SchPromoEndDate>=GetDate() and a.StockBarcode = " & FuncLib.stQuotedStr(dRow("Barcode").ToString))
            Else
                DtPromo = FuncLib.OpenSql("Select a.DiscountAmount,a.PosPromoPrice,a.AcPromotionMemberGroupPlanID as PlanId,a.AcPromotionMemberGroupPlanSchPromoMBatchID as BatchId,b.AcPromotionMemberGroupPlanSchPromoMID as ScheduleId FROM AcPromotionMemberGroupPlanSchStock a, AcPromotionMemberGroupPlanSchPromoM b , AcPromotionMemberGroupPlanSchMemGrp c where a.AcPromotionMemberGroupPlanID = b.AcPromotionMemberGroupPlanID and a.AcPromotionMemberGroupPlanSchPromoMBatchID = c.AcPromotionMemberGroupPlanSchPromoMBatchID and b.SchPromoStartDate<= GetDate() and b.SchPromoEndDate>=GetDate() and a.StockBarcode = " & FuncLib.stQuotedStr(dRow("Barcode").ToString) & " and c.AcCusGroupId = " & FuncLib.stQuotedStr(sCardGroup))
            End If
        Else
            ' With no member-group promotion loaded, the card-group discount is zeroed and the
            ' function leaves without touching promotion-type records.
            dRow.BeginEdit()
            dRow("CardGroupDiscount") = 0
            dRow.EndEdit()
            Exit Function
        End If
        If DtPromo.Rows.Count > 0 Then
            ' Only the first matching row is used. It applies when its PosPromoPrice is not above
            ' Price and its DiscountAmount is at least the current DiscountPromo, so a tie goes to
            ' the member group. For example, DiscountPromo 1.00 against DiscountAmount 1.00 is
            ' replaced.
            If DtPromo.Rows(0)("PosPromoPrice") <= dRow("Price") And DtPromo.Rows(0)("DiscountAmount") >= dRow("DiscountPromo") Then
                dRow.BeginEdit()
                dRow("CardGroupDiscount") = DtPromo.Rows(0)("DiscountAmount")
                ' The member-group discount and the stock promo discount exclude each other on a
                ' line, so the promo discount is cleared when the member-group amount wins.
                dRow("DiscountPromo") = 0
                dRow.EndEdit()
                Upt.DeletePromotionType(dRow("ItemNo"), "")
                Upt.InsertPromotionType(dRow("DocumentNo"), dRow("ItemNo"), dRow("CardGroupDiscount"), "MEMBER GROUP", DtPromo.Rows(0)("PlanId").ToString, DtPromo.Rows(0)("ScheduleId").ToString, DtPromo.Rows(0)("BatchId").ToString)
            End If
        End If
    End Function
    ''' <summary>
    ''' Reads the flags and plan ids from this instance but the discount type, levels and all-item
    ''' flag from Promo. Any discount written replaces the line's DiscountPromo and its recorded
    ''' promotion type.
    ''' </summary>
    Public Sub CalculateMemberGroupPromotion(ByVal dRow As DataRow, ByVal Promo As MemberGroupPromotion, ByVal sCardGroup As String)
        Dim Upt As New UpdatePromotionType
        ' With no promotion loaded, only the MEMBER GROUP record is deleted, leaving other
        ' promotion types for the item.
        If isAdhMemberGroupPromotion = False And IsMemberGroupPromotion = False Then
            dRow.BeginEdit()
            dRow("CardGroupDiscount") = 0
            dRow.EndEdit()
            Upt.DeletePromotionType(dRow("ItemNo"), "MEMBER GROUP")
            Exit Sub
        End If
        If Promo.SchPromoIsAllItem = "Y" Then
            dRow.BeginEdit()
            Dim CardGroundDiscountAmount As Decimal
            If Promo.MemberGroupDiscountType = "P" Then
                CardGroundDiscountAmount = Promo.CalCulateMultilevelDiscount(dRow("Price"), Promo.MemberGroupDiscountValueLevel1, Promo.MemberGroupDiscountValueLevel2, Promo.MemberGroupDiscountValueLevel3, Promo.MemberGroupDiscountValueLevel4)
                ' Strictly greater, so an equal existing DiscountPromo is kept. For example, a
                ' level discount of 2.00 against a DiscountPromo of 2.00 changes nothing.
                If CardGroundDiscountAmount > dRow("DiscountPromo") Then
                    dRow("CardGroupDiscount") = CardGroundDiscountAmount
                    dRow("DiscountPromo") = 0
                    Upt.DeletePromotionType(dRow("ItemNo"), "")
                    Upt.InsertPromotionType(dRow("DocumentNo"), dRow("ItemNo"), dRow("CardGroupDiscount"), "MEMBER GROUP", SchPromoPlanId, SchPromoScheduleId, SchPromoMBatchId)
                End If
            Else
                ' Non-percentage levels are summed as flat amounts, for example 1.00 + 0.50 + 0 +
                ' 0 = 1.50, whatever the price.
                CardGroundDiscountAmount = FuncLib.stRound(Promo.MemberGroupDiscountValueLevel1 + Promo.MemberGroupDiscountValueLevel2 + Promo.MemberGroupDiscountValueLevel3 + Promo.MemberGroupDiscountValueLevel4, 2)
                If CardGroundDiscountAmount > dRow("DiscountPromo") Then
                    dRow("CardGroupDiscount") = CardGroundDiscountAmount
                    dRow("DiscountPromo") = 0
                    Upt.DeletePromotionType(dRow("ItemNo"), "")
                    Upt.InsertPromotionType(dRow("DocumentNo"), dRow("ItemNo"), dRow("CardGroupDiscount"), "MEMBER GROUP", SchPromoPlanId, SchPromoScheduleId, SchPromoMBatchId)
                End If
            End If
            dRow.EndEdit()
        Else
            If isAdhMemberGroupPromotion Or IsMemberGroupPromotion Then
                ' Items that are not all-item fall back to the per-barcode lookup, which applies
                ' its own comparison against DiscountPromo.
                Promo.GetMemberGroupStockPromotion(Promo.SchPromoMBatchId, dRow, sCardGroup)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stock promotion price: the ad hoc procedure is tried first, and the scheduled one only when
    ''' the ad hoc one returns no rows. The member flag is passed to both.
    ''' </summary>
    Public Sub GetStockPromotionPrice(ByVal dRow As DataRow, ByVal sIsMember As String)
        Dim dt As DataTable = FuncLib.OpenSql("pfGetAdhStockPromotion " & FuncLib.stQuotedStr(dRow("Barcode").ToString) & "," & FuncLib.stQuotedStr(sIsMember))
        Dim Upt As New UpdatePromotionType
        If dt.Rows.Count > 0 Then
            ' Applies only if the line's current PromoPrice is not above Price and its
            ' DiscountPromo is at least its CardGroupDiscount, so a larger card-group discount
            ' already on the line blocks the stock promotion.
            If dRow("PromoPrice") <= dRow("Price") And dRow("DiscountPromo") >= dRow("CardGroupDiscount") Then
                dRow.BeginEdit()
                dRow("PromoPrice") = dt.Rows(0)("PromoPrice")
                ' The discount is stored as the price gap. For example, Price 12.00 and PromoPrice
                ' 9.00 give DiscountPromo 3.00, which is also the amount recorded with type STOCK.
                dRow("DiscountPromo") = CDbl(dRow("Price")) - CDbl(dRow("PromoPrice"))
                dRow("CardGroupDiscount") = 0
                dRow.EndEdit()
                Upt.DeletePromotionType(dRow("ItemNo"), "")
                Upt.InsertPromotionType(dRow("DocumentNo"), dRow("ItemNo"), dRow("DiscountPromo"), "STOCK", dt.Rows(0)("PlanId"), dt.Rows(0)("ScheduleId"), dt.Rows(0)("BatchId"))
            End If
        Else
            ' Reached only when no ad hoc row exists. An ad hoc row whose condition fails does not
            ' fall back to the scheduled promotion.
            dt = FuncLib.OpenSql("pfGetSchStockPromotion " & FuncLib.stQuotedStr(dRow("Barcode").ToString) & "," & FuncLib.stQuotedStr(sIsMember))
            If dt.Rows.Count > 0 Then
                If dRow("PromoPrice") <= dRow("Price") And dRow("DiscountPromo") >= dRow("CardGroupDiscount") Then
                    dRow.BeginEdit()
                    dRow("PromoPrice") = dt.Rows(0)("PromoPrice")
                    dRow("DiscountPromo") = CDbl(dRow("Price")) - CDbl(dRow("PromoPrice"))
                    dRow("CardGroupDiscount") = 0
                    dRow.EndEdit()
                    Upt.DeletePromotionType(dRow("ItemNo"), "")
                    Upt.InsertPromotionType(dRow("DocumentNo"), dRow("ItemNo"), dRow("DiscountPromo"), "STOCK", dt.Rows(0)("PlanId"), dt.Rows(0)("ScheduleId"), dt.Rows(0)("BatchId"))
                End If
            End If
        End If
        ' Disposes whichever table was assigned last: the ad hoc result, or the scheduled one if
        ' it was queried.
        dt.Dispose()
    End Sub
    ''' <summary>
    ''' Passes the net amount and "Y" or "N", taken from frmMain.sIsMember, to pfGetSchCashRebate,
    ''' and returns the resulting table to the caller.
    ''' </summary>
    Public Function GetCashRebatePromotion(ByVal mNetAmount As Decimal) As DataTable
        If frmMain.sIsMember = "Y" Then
            Return FuncLib.OpenSql("pfGetSchCashRebate " & mNetAmount.ToString & ",'Y'")
        Else
            Return FuncLib.OpenSql("pfGetSchCashRebate " & mNetAmount.ToString & ",'N'")
        End If
    End Function
    ''' <summary>
    ''' Compounds the levels: each percentage applies to the price left after the earlier levels,
    ''' and each step is rounded to 2 places first. For example, price 100 with levels 10 and 5
    ''' gives 10.00, then (100 − 10) × 5% = 4.50, for a total of 14.50 rather than 15.00.
    ''' </summary>
    Public Function CalCulateMultilevelDiscount(ByVal fPrice As Double, ByVal fDiscountLevel1 As Double, ByVal fDiscountLevel2 As Double, ByVal fDiscountLevel3 As Double, ByVal fDiscountLevel4 As Double) As Decimal
        Dim fDiscountAmountLevel1 As Decimal
        Dim fDiscountAmountLevel2 As Decimal
        Dim fDiscountAmountLevel3 As Decimal
        Dim fDiscountAmountLevel4 As Decimal
        Dim fCardGroupDiscountAmount As Decimal
        fDiscountAmountLevel1 = FuncLib.stRound((fPrice * fDiscountLevel1 / 100), 2)
        fDiscountAmountLevel2 = FuncLib.stRound(((fPrice - fDiscountAmountLevel1) * fDiscountLevel2 / 100), 2)
        fDiscountAmountLevel3 = FuncLib.stRound(((fPrice - fDiscountAmountLevel1 - fDiscountAmountLevel2) * fDiscountLevel3 / 100), 2)
        fDiscountAmountLevel4 = FuncLib.stRound(((fPrice - fDiscountAmountLevel1 - fDiscountAmountLevel2 - fDiscountAmountLevel3) * fDiscountLevel4 / 100), 2)
        fCardGroupDiscountAmount = fDiscountAmountLevel1 + fDiscountAmountLevel2 + fDiscountAmountLevel3 + fDiscountAmountLevel4
        Return fCardGroupDiscountAmount
    End Function
End Class
End Namespace
