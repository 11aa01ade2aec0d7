-- TouchPOS stored procedures, each in its plainest working form, computed from its callers.
-- Report procedures return the rows of the document or period that the report prints; the
-- report layout picks the columns it shows. Promotion procedures return the promotion rows that
-- the sale screen reads; this schema holds no promotion plans, so they return none.

CREATE PROCEDURE dbo.pfRpPosCashSales @DocumentNo nvarchar(50), @Option nvarchar(50) = NULL
AS
SELECT m.*, d.*
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentNo = @DocumentNo
ORDER BY d.ItemNo
GO

CREATE PROCEDURE dbo.pfRpPosCreditSales @DocumentNo nvarchar(50), @Option nvarchar(50) = NULL
AS
SELECT m.*, d.*
FROM AcCIM m JOIN AcCID d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentNo = @DocumentNo
ORDER BY d.ItemNo
GO

CREATE PROCEDURE dbo.pfRpPOSStaffMeal @DocumentNo nvarchar(50), @Option nvarchar(50) = NULL
AS
SELECT m.*, d.*
FROM AcCSMStaffMeal m JOIN AcCSDStaffMeal d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentNo = @DocumentNo
ORDER BY d.ItemNo
GO

CREATE PROCEDURE dbo.pfRpPosKitchen @DocumentNo nvarchar(50), @Printer int = 0
AS
-- Printer 0 prints every item of the order; another number only the items for that printer.
SELECT m.*, d.*
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentNo = @DocumentNo AND (@Printer = 0 OR d.Printer = @Printer)
ORDER BY d.ItemNo
GO

CREATE PROCEDURE dbo.pfRpKitchenWaitLstPrt @DocumentNo nvarchar(50), @ListType nvarchar(10) = NULL, @Copies int = 1, @ItemNo int = NULL
AS
SELECT m.*, d.*
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentNo = @DocumentNo AND (@ItemNo IS NULL OR @ListType = '0' OR d.ItemNo = @ItemNo)
ORDER BY d.ItemNo
GO

CREATE PROCEDURE dbo.pfRpPOSTransferTable @DocumentNo nvarchar(50), @FromTable nvarchar(50), @ToTable nvarchar(50)
AS
SELECT @DocumentNo AS DocumentNo, @FromTable AS FromTable, @ToTable AS ToTable, m.*
FROM (SELECT 1 AS One) x LEFT JOIN AcCSM m ON m.DocumentNo = @DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPosCashCount @DocumentNo nvarchar(50), @ShiftDeposit decimal(18,2) = 0
AS
SELECT m.*, d.*, @ShiftDeposit AS ShiftDeposit
FROM AcCshCnt m LEFT JOIN AcCshCntD d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentNo = @DocumentNo
ORDER BY d.ItemNo
GO

CREATE PROCEDURE dbo.pfRpPosCashInOut @DocumentNo nvarchar(50)
AS
SELECT * FROM AcCshInOut WHERE DocumentNo = @DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSCloseCounter @ShiftNo nvarchar(50)
AS
SELECT h.*,
    (SELECT ISNULL(SUM(Amount), 0) FROM AcCSM c WHERE c.Terminal = h.Terminal AND c.DocumentDate >= h.ShiftOpenTime AND (h.ShiftCloseTime IS NULL OR c.DocumentDate <= h.ShiftCloseTime)) AS SalesAmount
FROM SysTerminalCounterShiftHist h
WHERE h.ShiftNo = @ShiftNo
GO

CREATE PROCEDURE dbo.pfRpAcLalamoveDeliveryOrderSlip @OrderRef nvarchar(100)
AS
SELECT m.*, d.*
FROM AcLalamoveDeliveryOrderM m LEFT JOIN AcLalamoveDeliveryOrderD d ON d.AcLalamoveGUID = m.AcLalamoveGUID
WHERE m.LalamoveOrderRef = @OrderRef
GO

CREATE PROCEDURE dbo.pfRpMagentoOrder @IncrementID nvarchar(50)
AS
SELECT m.*, d.*
FROM AcMagentoOrderM m LEFT JOIN AcMagentoOrderD d ON d.MG_Order_ID = m.MG_Order_ID
WHERE m.MG_Increment_ID = @IncrementID
GO

CREATE PROCEDURE dbo.PfRpPosDailySummary @Terminal nvarchar(50), @StartDate datetime, @EndDate datetime
AS
SELECT * FROM AcCSM
WHERE DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
ORDER BY DocumentDate, DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSEndOfDay @Terminal nvarchar(50), @StartDate datetime, @EndDate datetime
AS
SELECT * FROM AcCSM
WHERE DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
ORDER BY DocumentDate, DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPosDailySummaryOnlineSales @Terminal nvarchar(50), @StartDate datetime, @EndDate datetime
AS
SELECT * FROM AcCSMOnlineOrder
WHERE DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
ORDER BY DocumentDate, DocumentNo
GO

CREATE PROCEDURE dbo.PfRpPosDailyTotal @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL
AS
SELECT Terminal, COUNT(*) AS NoOfBill, SUM(Amount) AS Amount, SUM(Discount) AS Discount, SUM(Tax) AS Tax, SUM(NetAmount) AS NetAmount
FROM AcCSM
WHERE DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
GROUP BY Terminal
GO

CREATE PROCEDURE dbo.PfRpPosDailyDetail @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT m.*, d.*
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR m.Terminal = @Terminal)
ORDER BY m.DocumentNo, d.ItemNo
GO

CREATE PROCEDURE dbo.PfRpPosDailyCollection @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT m.DocumentDate, m.Terminal, p.*
FROM AcCSM m JOIN AcCSMPayment p ON p.DocumentNo = m.DocumentNo
WHERE m.DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR m.Terminal = @Terminal)
ORDER BY p.AcPaymentCode, m.DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSDepositCollection @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcDeposit
WHERE DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
ORDER BY DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSDepositVoidSales @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcDeposit
WHERE IsVoid = 'Y' AND DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
ORDER BY DocumentNo
GO

CREATE PROCEDURE dbo.pfrpposRefund @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT m.*, d.*
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE d.RefundQty <> 0 AND m.DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR m.Terminal = @Terminal)
ORDER BY m.DocumentNo, d.ItemNo
GO

CREATE PROCEDURE dbo.pfrpposSalesByHour @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT DATEPART(hour, DocumentTime) AS SalesHour, COUNT(*) AS NoOfBill, SUM(NetAmount) AS NetAmount
FROM AcCSM
WHERE DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
GROUP BY DATEPART(hour, DocumentTime)
ORDER BY SalesHour
GO

CREATE PROCEDURE dbo.pfrpposSalesByOrderHour @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT DATEPART(hour, CreateDate) AS OrderHour, COUNT(*) AS NoOfBill, SUM(NetAmount) AS NetAmount
FROM AcCSM
WHERE DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
GROUP BY DATEPART(hour, CreateDate)
ORDER BY OrderHour
GO

CREATE PROCEDURE dbo.pfrpposSalesByHourDetail @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT DATEPART(hour, m.DocumentTime) AS SalesHour, d.StockID, d.StockDescription, SUM(d.UomQty) AS Qty, SUM(d.ItemTotal) AS ItemTotal
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR m.Terminal = @Terminal)
GROUP BY DATEPART(hour, m.DocumentTime), d.StockID, d.StockDescription
ORDER BY SalesHour, d.StockID
GO

CREATE PROCEDURE dbo.pfRpPOSDailyTopAnalysisDetail @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL, @ByAmount nvarchar(1) = 'Y'
AS
SELECT d.StockID, d.StockDescription, SUM(d.UomQty) AS Qty, SUM(d.ItemTotal) AS ItemTotal
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR m.Terminal = @Terminal)
GROUP BY d.StockID, d.StockDescription
ORDER BY CASE WHEN @ByAmount = 'Y' THEN SUM(d.ItemTotal) ELSE SUM(d.UomQty) END DESC
GO

CREATE PROCEDURE dbo.pfRpPOSTimeAttendance @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcTimeAttend WHERE SwapDate BETWEEN @StartDate AND @EndDate ORDER BY Code, SwapDate
GO

CREATE PROCEDURE dbo.pfRpPOSIncompleteSales @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcCSM
WHERE IsHold = 'Y' AND DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
ORDER BY DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSAuditTrail @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcAuditTrailM WHERE AuditDate BETWEEN @StartDate AND @EndDate ORDER BY AuditDate
GO

CREATE PROCEDURE dbo.pfRpPOSAuditTrailTrack @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcAuditTrack WHERE EditDate BETWEEN @StartDate AND @EndDate ORDER BY EditDate
GO

CREATE PROCEDURE dbo.pfRpPOSUserCreditlst @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcCreditController ORDER BY Code
GO

CREATE PROCEDURE dbo.pfPromotionStockNormalSchedule @StockBarcode nvarchar(50), @TargetPromotionDate datetime
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS POSPromoPrice, CAST(NULL AS decimal(18,4)) AS POSPromoMemberPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionPlanID, CAST(NULL AS nvarchar(50)) AS AcPromotionPlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionPlanSchPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionStockAdhSchedule @StockBarcode nvarchar(50), @TargetPromotionDate datetime
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS POSPromoPrice, CAST(NULL AS decimal(18,4)) AS POSPromoMemberPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionPlanID, CAST(NULL AS nvarchar(50)) AS AcPromotionPlanAdhPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionPlanAdhPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionMemberGroupAdhSchedule @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @CardGroup int = 0, @CardID nvarchar(50) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS POSPromoPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanID, CAST(NULL AS datetime) AS SchPromoStartDate, CAST(NULL AS datetime) AS SchPromoEndDate, CAST(NULL AS nvarchar(50)) AS MemberGroupIsEnableLimitedQty, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByLocation, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByMember, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByLocation, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByMember, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanAdhPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanAdhPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionMemberGroupNormalSchedule @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @CardGroup int = 0, @CardID nvarchar(50) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS POSPromoPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanID, CAST(NULL AS datetime) AS SchPromoStartDate, CAST(NULL AS datetime) AS SchPromoEndDate, CAST(NULL AS nvarchar(50)) AS MemberGroupIsEnableLimitedQty, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByLocation, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByMember, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByLocation, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByMember, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanSchPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionMemberStockGroupAdhSchedule @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @CardGroup int = 0, @CardID nvarchar(50) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS POSPromoPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanID, CAST(NULL AS datetime) AS SchPromoStartDate, CAST(NULL AS datetime) AS SchPromoEndDate, CAST(NULL AS nvarchar(50)) AS MemberGroupIsEnableLimitedQty, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByLocation, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByMember, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByLocation, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByMember, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanAdhPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanAdhPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionMemberStockGroupNormalSchedule @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @CardGroup int = 0, @CardID nvarchar(50) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS POSPromoPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanID, CAST(NULL AS datetime) AS SchPromoStartDate, CAST(NULL AS datetime) AS SchPromoEndDate, CAST(NULL AS nvarchar(50)) AS MemberGroupIsEnableLimitedQty, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByLocation, CAST(NULL AS decimal(18,4)) AS MemberGroupLimitedQtyByMember, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByLocation, CAST(NULL AS nvarchar(50)) AS MemberGroupResetQtyByMember, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionMemberGroupPlanSchPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionAddOn @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @IsMember nvarchar(1) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS nvarchar(50)) AS StockBarcodeAddOn, CAST(NULL AS decimal(18,4)) AS POSPromoPrice, CAST(NULL AS decimal(18,4)) AS ItemPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionAddOnPlanID, CAST(NULL AS nvarchar(50)) AS AcPromotionAddOnPlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionAddOnPlanSchPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionMixAndMatch @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @IsMember nvarchar(1) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS nvarchar(50)) AS MixID, CAST(NULL AS decimal(18,4)) AS MixNoOfItem, CAST(NULL AS decimal(18,4)) AS MixMatchQty, CAST(NULL AS nvarchar(50)) AS MixMatchDiscountMethod, CAST(NULL AS nvarchar(50)) AS MixMatchDiscountType, CAST(NULL AS decimal(18,4)) AS MixMatchDiscountValue, CAST(NULL AS nvarchar(50)) AS AcPromotionMixMatchPlanID, CAST(NULL AS nvarchar(50)) AS AcPromotionMixMatchPlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionMixMatchPlanSchPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionPWP @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @IsMember nvarchar(1) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS Price, CAST(NULL AS decimal(18,4)) AS PromoPrice, CAST(NULL AS nvarchar(50)) AS AcPromotionPWPPlanID, CAST(NULL AS nvarchar(50)) AS AcPromotionPWPPlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionPWPPlanSchPromoMBatchID
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfPromotionQuantityRangeDiscount @StockBarcode nvarchar(50), @TargetPromotionDate datetime, @IsMember nvarchar(1) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS decimal(18,4)) AS RangeFrom, CAST(NULL AS decimal(18,4)) AS RangeTo, CAST(NULL AS decimal(18,4)) AS RangeDiscValue, CAST(NULL AS nvarchar(50)) AS AcPromotionQtyRangePlanID, CAST(NULL AS nvarchar(50)) AS AcPromotionQtyRangePlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionQtyRangePlanSchPromoMBatchID
WHERE 1 = 0
GO
