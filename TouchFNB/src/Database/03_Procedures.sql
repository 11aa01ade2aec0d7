-- TouchPOS stored procedures, each in its plainest working form, computed from its callers.
-- Report procedures return the rows of the document or period that the report prints; the
-- report layout picks the columns it shows. Promotion procedures return the promotion rows that
-- the sale screen reads.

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
    (SELECT ISNULL(SUM(Amount), 0) FROM AcCSM c WHERE c.Terminal = h.Terminal AND c.Status = 'C' AND c.DocumentTime >= h.ShiftOpenTime AND (h.ShiftCloseTime IS NULL OR c.DocumentTime <= h.ShiftCloseTime)) AS SalesAmount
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
WHERE Status = 'C' AND (DocumentDate BETWEEN @StartDate AND @EndDate OR DocumentTime BETWEEN @StartDate AND @EndDate) AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
ORDER BY DocumentDate, DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSEndOfDay @Terminal nvarchar(50), @StartDate datetime, @EndDate datetime
AS
SELECT * FROM AcCSM
WHERE Status = 'C' AND (DocumentDate BETWEEN @StartDate AND @EndDate OR DocumentTime BETWEEN @StartDate AND @EndDate) AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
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
WHERE Status = 'C' AND DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
GROUP BY Terminal
GO

CREATE PROCEDURE dbo.PfRpPosDailyCollection @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT m.DocumentDate, m.Terminal, p.*
FROM AcCSM m JOIN AcCSMPayment p ON p.DocumentNo = m.DocumentNo
WHERE (m.DocumentDate BETWEEN @StartDate AND @EndDate OR m.DocumentTime BETWEEN @StartDate AND @EndDate) AND (ISNULL(@Terminal, '') = '' OR m.Terminal = @Terminal)
ORDER BY p.AcPaymentCode, m.DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSDepositCollection @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT * FROM AcDeposit
WHERE (DocumentDate BETWEEN @StartDate AND @EndDate OR DocumentTime BETWEEN @StartDate AND @EndDate) AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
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
WHERE d.RefundQty <> 0 AND (m.DocumentDate BETWEEN @StartDate AND @EndDate OR m.DocumentTime BETWEEN @StartDate AND @EndDate) AND (ISNULL(@Terminal, '') = '' OR m.Terminal = @Terminal)
ORDER BY m.DocumentNo, d.ItemNo
GO

CREATE PROCEDURE dbo.pfrpposSalesByHour @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT DATEPART(hour, DocumentTime) AS SalesHour, COUNT(*) AS NoOfBill, SUM(NetAmount) AS NetAmount
FROM AcCSM
WHERE Status = 'C' AND DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
GROUP BY DATEPART(hour, DocumentTime)
ORDER BY SalesHour
GO

CREATE PROCEDURE dbo.pfrpposSalesByOrderHour @StartDate datetime, @EndDate datetime, @Terminal nvarchar(50) = NULL, @Option nvarchar(50) = NULL
AS
SELECT DATEPART(hour, CreateDate) AS OrderHour, COUNT(*) AS NoOfBill, SUM(NetAmount) AS NetAmount
FROM AcCSM
WHERE Status = 'C' AND DocumentDate BETWEEN @StartDate AND @EndDate AND (ISNULL(@Terminal, '') = '' OR Terminal = @Terminal)
GROUP BY DATEPART(hour, CreateDate)
ORDER BY OrderHour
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

-- Car promotions running on the date at the location that name the item (to buy or to get),
-- and the store-wide ones.
CREATE PROCEDURE dbo.pfPOSCarPromotionAvailable @AcLocationID nvarchar(50), @IsStaffPurchase nvarchar(1), @AcStockID nvarchar(50), @AcStockUOMID nvarchar(50), @TargetDate datetime, @POSPrice decimal(18,4)
AS
SELECT @AcStockID AS AcStockID, @AcStockUOMID AS AcStockUOMID, h.BonusBuyProfile, h.BonusBuyNumber, h.BonusBuyDescription,
    ISNULL(h.IsMemberOnly, 'N') AS IsMemberOnly, h.PromoTitle, ISNULL(h.PromoSequence, 0) AS PromoSequence, ISNULL(h.IsStoreWide, 'N') AS IsStoreWide
FROM AcCarPromoHeader h
WHERE dbo.mxDateTimeToDate(@TargetDate) BETWEEN h.StartDate AND h.EndDate AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID)
    AND (h.IsStoreWide = 'Y'
        OR EXISTS (SELECT 1 FROM AcCARPromoBuyItems b WHERE b.BonusBuyNumber = h.BonusBuyNumber AND b.AcStockID = @AcStockID AND b.AcStockUOMID = @AcStockUOMID)
        OR EXISTS (SELECT 1 FROM AcCARPromoGetItems g WHERE g.BonusBuyNumber = h.BonusBuyNumber AND g.AcStockID = @AcStockID AND g.AcStockUOMID = @AcStockUOMID))
ORDER BY h.PromoSequence
GO

-- Bonus point and point exemption plans of an item on a date: this schema holds no plans.
CREATE PROCEDURE dbo.pfGetItemBonusPoint @TargetDate datetime, @StockID nvarchar(50), @Uom nvarchar(50)
AS
SELECT CAST(NULL AS nvarchar(20)) AS AcINCardBonusPointPlanMID, CAST(NULL AS decimal(18,4)) AS BonusPointMultiplier
WHERE 1 = 0
GO

CREATE PROCEDURE dbo.pfGetItemExemptPoint @TargetDate datetime, @StockID nvarchar(50), @Uom nvarchar(50)
AS
SELECT CAST(NULL AS nvarchar(20)) AS AcINCardPointExemptID
WHERE 1 = 0
GO

-- Serial numbers already sold in other documents; the caller matches them against its own lines.
CREATE PROCEDURE dbo.pfAcCSDSerialDuplicateCheck @DocumentNo nvarchar(50)
AS
SELECT DocumentNo, AcStockID, AcStockUOMID, StockSerialNumber
FROM AcCSDSerial
WHERE DocumentNo <> @DocumentNo
GO

-- The kitchen lists are read from the views vwSearchWaitList and vwSearchProgressList, which
-- need no refresh, and a sale keeps no modifier state to reset.
CREATE PROCEDURE dbo.pfChkKitchenProgressLst @Printer nvarchar(50) = NULL
AS
RETURN 0
GO

CREATE PROCEDURE dbo.pfResetStockModifier @DocumentNo nvarchar(50)
AS
RETURN 0
GO

-- Removes the sales documents dated before @Date, details first.
CREATE PROCEDURE dbo.pfPOSDataCleaning @Date datetime
AS
BEGIN
    DELETE FROM AcCSD WHERE DocumentNo IN (SELECT DocumentNo FROM AcCSM WHERE DocumentDate < @Date)
    DELETE FROM AcCSDSerial WHERE DocumentNo IN (SELECT DocumentNo FROM AcCSM WHERE DocumentDate < @Date)
    DELETE FROM AcCSDBatch WHERE DocumentNo IN (SELECT DocumentNo FROM AcCSM WHERE DocumentDate < @Date)
    DELETE FROM AcCSDPromotionType WHERE DocumentNo IN (SELECT DocumentNo FROM AcCSM WHERE DocumentDate < @Date)
    DELETE FROM AcCSMPayment WHERE DocumentNo IN (SELECT DocumentNo FROM AcCSM WHERE DocumentDate < @Date)
    DELETE FROM AcCSM WHERE DocumentDate < @Date
    DELETE FROM AcCID WHERE DocumentNo IN (SELECT DocumentNo FROM AcCIM WHERE DocumentDate < @Date)
    DELETE FROM AcCIM WHERE DocumentDate < @Date
    DELETE FROM AcCSDStaffMeal WHERE DocumentNo IN (SELECT DocumentNo FROM AcCSMStaffMeal WHERE DocumentDate < @Date)
    DELETE FROM AcCSMStaffMeal WHERE DocumentDate < @Date
END
GO

-- Removes the log rows dated before @EndDate from the log tables named in @Tables.
CREATE PROCEDURE dbo.pfPOSLogCleaning @StartDate datetime, @EndDate datetime, @Tables nvarchar(1000)
AS
BEGIN
    IF CHARINDEX('SysLogCreditCardTerminal', @Tables) > 0 DELETE FROM SysLogCreditCardTerminal WHERE TrxDate < @EndDate
    IF CHARINDEX('SysLogEWalletTrx', @Tables) > 0 DELETE FROM SysLogEWalletTrx WHERE TrxDate < @EndDate
    IF CHARINDEX('SysLogGivadoWebAPIRequest', @Tables) > 0 DELETE FROM SysLogGivadoWebAPIRequest WHERE TrxDate < @EndDate
    IF CHARINDEX('SysLogINCardAPI', @Tables) > 0 DELETE FROM SysLogINCardAPI WHERE TrxDate < @EndDate
    IF CHARINDEX('SysLogTrxErr', @Tables) > 0 DELETE FROM SysLogTrxErr WHERE TrxDate < @EndDate
    IF CHARINDEX('SysLogUserActivity', @Tables) > 0 DELETE FROM SysLogUserActivity WHERE TrxDate < @EndDate
    IF CHARINDEX('SysLogUserLogin', @Tables) > 0 DELETE FROM SysLogUserLogin WHERE DTLogin < @EndDate
END
GO

-- Bank-in reconciliation, on the back office: a day's record (AcPOSCashBankInM) and its bank-in,
-- petty cash, other and loose change lines (AcPOSCashBankInD), in the order the screens pass them.
CREATE PROCEDURE dbo.pfAcPOSCashBankInMAddNew @DocumentNo nvarchar(50), @BusinessDate datetime, @AcLocationID nvarchar(50),
    @AcTerminalID nvarchar(50), @AcPersonalID nvarchar(50), @CashAmountUpdateDate datetime, @CashAmountUpdateDateTime datetime,
    @Status nvarchar(20), @CashAmount decimal(18,2), @TotalBankInAmount decimal(18,2), @TotalPettyCashAmount decimal(18,2),
    @TotalOtherAmount decimal(18,2), @TotalLooseChangeAmount decimal(18,2), @TotalReconAmount decimal(18,2),
    @OutstandingAmount decimal(18,2), @CreateBy nvarchar(50), @CreateDate datetime, @EditBy nvarchar(50), @EditDate datetime
AS
INSERT INTO AcPOSCashBankInM (DocumentNo, BusinessDate, AcLocationID, AcTerminalID, AcPersonalID, CashAmountUpdateDate,
    CashAmountUpdateDateTime, Status, CashAmount, TotalBankInAmount, TotalPettyCashAmount, TotalOtherAmount,
    TotalLooseChangeAmount, TotalReconAmount, OutstandingAmount, CreateBy, CreateDate, EditBy, EditDate)
VALUES (@DocumentNo, @BusinessDate, @AcLocationID, @AcTerminalID, @AcPersonalID, @CashAmountUpdateDate,
    @CashAmountUpdateDateTime, @Status, @CashAmount, @TotalBankInAmount, @TotalPettyCashAmount, @TotalOtherAmount,
    @TotalLooseChangeAmount, @TotalReconAmount, @OutstandingAmount, @CreateBy, @CreateDate, @EditBy, @EditDate)
GO

CREATE PROCEDURE dbo.pfAcPOSCashBankInDAddNew @AcPOSCashBankInDID nvarchar(50), @DocumentNo nvarchar(50), @ItemNo int,
    @ActionDate datetime, @AcPersonalID nvarchar(50), @BankInAmount decimal(18,2), @BankInRemark nvarchar(200),
    @PettyCashAmount decimal(18,2), @PettyCashRemark nvarchar(200), @OtherAmount decimal(18,2), @OtherRemark nvarchar(200),
    @LooseChangeAmount decimal(18,2), @BeginTime datetime, @EndTime datetime, @CreateBy nvarchar(50), @CreateDate datetime,
    @EditBy nvarchar(50), @EditDate datetime
AS
INSERT INTO AcPOSCashBankInD (AcPOSCashBankInDID, DocumentNo, ItemNo, ActionDate, AcPersonalID, BankInAmount, BankInRemark,
    PettyCashAmount, PettyCashRemark, OtherAmount, OtherRemark, LooseChangeAmount, BeginTime, EndTime, CreateBy, CreateDate,
    EditBy, EditDate)
VALUES (@AcPOSCashBankInDID, @DocumentNo, @ItemNo, @ActionDate, @AcPersonalID, @BankInAmount, @BankInRemark,
    @PettyCashAmount, @PettyCashRemark, @OtherAmount, @OtherRemark, @LooseChangeAmount, @BeginTime, @EndTime, @CreateBy, @CreateDate,
    @EditBy, @EditDate)
GO

-- Posting hands a closed day over to the accounts: it is marked synced (IsSync 'Y').
CREATE PROCEDURE dbo.pfPostCARPOSCashBankIn @DocumentNo nvarchar(50)
AS
UPDATE AcPOSCashBankInM SET IsSync = 'Y' WHERE DocumentNo = @DocumentNo AND Status = 'Closed'
GO

-- Whether a client socket's cash sales sync is stale (last logged more than an hour ago), so
-- that the POS restarts it: one row, IsRestartClientSocket 'Y' or 'N'.
CREATE PROCEDURE dbo.pfGetAcClientSocketSyncAsCashSalesTaskToRestart @AcClientSocketID nvarchar(40)
AS
SELECT CASE WHEN MAX(LogDateTime) < DATEADD(hour, -1, GETDATE()) THEN 'Y' ELSE 'N' END AS IsRestartClientSocket
FROM AcClientSocketLog WHERE LogTaskID = 'CashSales'
GO

-- Detail reports over a period, each code range left empty meaning "all".
CREATE PROCEDURE dbo.PfRpPosDailyDetail @TerminalFrom nvarchar(50), @TerminalTo nvarchar(50), @CashierFrom nvarchar(50), @CashierTo nvarchar(50),
    @SalesPersonFrom nvarchar(50), @SalesPersonTo nvarchar(50), @CustomerFrom nvarchar(50), @CustomerTo nvarchar(50),
    @StartDate datetime, @EndDate datetime, @WaiterFrom nvarchar(50) = NULL, @WaiterTo nvarchar(50) = NULL,
    @ColumnOrder int = 1, @RowOrder int = 1
AS
SELECT m.*, d.*
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.Status = 'C' AND (m.DocumentDate BETWEEN @StartDate AND @EndDate OR m.DocumentTime BETWEEN @StartDate AND @EndDate)
    AND (ISNULL(@TerminalFrom, '') = '' OR m.Terminal >= @TerminalFrom) AND (ISNULL(@TerminalTo, '') = '' OR m.Terminal <= @TerminalTo)
    AND (ISNULL(@CashierFrom, '') = '' OR m.Cashier >= @CashierFrom) AND (ISNULL(@CashierTo, '') = '' OR m.Cashier <= @CashierTo)
    AND (ISNULL(@SalesPersonFrom, '') = '' OR m.SalesPerson >= @SalesPersonFrom) AND (ISNULL(@SalesPersonTo, '') = '' OR m.SalesPerson <= @SalesPersonTo)
    AND (ISNULL(@CustomerFrom, '') = '' OR m.CardID >= @CustomerFrom) AND (ISNULL(@CustomerTo, '') = '' OR m.CardID <= @CustomerTo)
ORDER BY m.DocumentNo, d.ItemNo
GO

CREATE PROCEDURE dbo.pfrpposSalesByHourDetail @TerminalFrom nvarchar(50), @TerminalTo nvarchar(50), @CashierFrom nvarchar(50), @CashierTo nvarchar(50),
    @SalesPersonFrom nvarchar(50), @SalesPersonTo nvarchar(50), @CustomerFrom nvarchar(50), @CustomerTo nvarchar(50),
    @StartDate datetime, @EndDate datetime, @WaiterFrom nvarchar(50) = NULL, @WaiterTo nvarchar(50) = NULL,
    @ColumnOrder int = 1, @RowOrder int = 1
AS
SELECT DATEPART(hour, m.DocumentTime) AS SalesHour, d.StockID, d.StockDescription, SUM(d.UomQty) AS Qty, SUM(d.ItemTotal) AS ItemTotal
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.Status = 'C' AND m.DocumentDate BETWEEN @StartDate AND @EndDate
    AND (ISNULL(@TerminalFrom, '') = '' OR m.Terminal >= @TerminalFrom) AND (ISNULL(@TerminalTo, '') = '' OR m.Terminal <= @TerminalTo)
    AND (ISNULL(@CashierFrom, '') = '' OR m.Cashier >= @CashierFrom) AND (ISNULL(@CashierTo, '') = '' OR m.Cashier <= @CashierTo)
    AND (ISNULL(@SalesPersonFrom, '') = '' OR m.SalesPerson >= @SalesPersonFrom) AND (ISNULL(@SalesPersonTo, '') = '' OR m.SalesPerson <= @SalesPersonTo)
    AND (ISNULL(@CustomerFrom, '') = '' OR m.CardID >= @CustomerFrom) AND (ISNULL(@CustomerTo, '') = '' OR m.CardID <= @CustomerTo)
GROUP BY DATEPART(hour, m.DocumentTime), d.StockID, d.StockDescription
ORDER BY SalesHour, d.StockID
GO

CREATE PROCEDURE dbo.pfRpPOSDailyTopAnalysisDetail @TerminalFrom nvarchar(50), @TerminalTo nvarchar(50), @CashierFrom nvarchar(50), @CashierTo nvarchar(50),
    @SalesPersonFrom nvarchar(50), @SalesPersonTo nvarchar(50), @CustomerFrom nvarchar(50), @CustomerTo nvarchar(50),
    @StartDate datetime, @EndDate datetime, @WaiterFrom nvarchar(50) = NULL, @WaiterTo nvarchar(50) = NULL,
    @ColumnOrder int = 1, @RowOrder int = 1, @ByQuantity nvarchar(1) = 'Y'
AS
SELECT d.StockID, d.StockDescription, SUM(d.UomQty) AS Qty, SUM(d.ItemTotal) AS ItemTotal
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.Status = 'C' AND m.DocumentDate BETWEEN @StartDate AND @EndDate
    AND (ISNULL(@TerminalFrom, '') = '' OR m.Terminal >= @TerminalFrom) AND (ISNULL(@TerminalTo, '') = '' OR m.Terminal <= @TerminalTo)
    AND (ISNULL(@CashierFrom, '') = '' OR m.Cashier >= @CashierFrom) AND (ISNULL(@CashierTo, '') = '' OR m.Cashier <= @CashierTo)
    AND (ISNULL(@SalesPersonFrom, '') = '' OR m.SalesPerson >= @SalesPersonFrom) AND (ISNULL(@SalesPersonTo, '') = '' OR m.SalesPerson <= @SalesPersonTo)
    AND (ISNULL(@CustomerFrom, '') = '' OR m.CardID >= @CustomerFrom) AND (ISNULL(@CustomerTo, '') = '' OR m.CardID <= @CustomerTo)
GROUP BY d.StockID, d.StockDescription
ORDER BY CASE WHEN @ByQuantity = 'Y' THEN SUM(d.UomQty) ELSE SUM(d.ItemTotal) END DESC
GO

CREATE PROCEDURE dbo.pfRpPOSDailyDocSalesPerson @SalesPersonFrom nvarchar(50), @SalesPersonTo nvarchar(50), @StartDate datetime, @EndDate datetime
AS
SELECT m.* FROM AcCSM m
WHERE m.Status = 'C' AND m.DocumentDate BETWEEN @StartDate AND @EndDate
    AND (ISNULL(@SalesPersonFrom, '') = '' OR m.SalesPerson >= @SalesPersonFrom) AND (ISNULL(@SalesPersonTo, '') = '' OR m.SalesPerson <= @SalesPersonTo)
ORDER BY m.SalesPerson, m.DocumentNo
GO

CREATE PROCEDURE dbo.pfRpPOSDailyItemSalesPerson @SalesPersonFrom nvarchar(50), @SalesPersonTo nvarchar(50), @StartDate datetime, @EndDate datetime
AS
SELECT m.DocumentDate, m.Terminal, d.*
FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
WHERE m.Status = 'C' AND m.DocumentDate BETWEEN @StartDate AND @EndDate
    AND (ISNULL(@SalesPersonFrom, '') = '' OR d.SmCode >= @SalesPersonFrom) AND (ISNULL(@SalesPersonTo, '') = '' OR d.SmCode <= @SalesPersonTo)
ORDER BY d.SmCode, m.DocumentNo, d.ItemNo
GO

CREATE PROCEDURE dbo.pfRpPOSOnlineSales @TerminalFrom nvarchar(50), @TerminalTo nvarchar(50), @StartDate datetime, @EndDate datetime,
    @CashierFrom nvarchar(50) = NULL, @CashierTo nvarchar(50) = NULL, @SalesPersonFrom nvarchar(50) = NULL, @SalesPersonTo nvarchar(50) = NULL,
    @CustomerFrom nvarchar(50) = NULL, @CustomerTo nvarchar(50) = NULL
AS
SELECT m.* FROM AcCSMOnlineOrder m
WHERE m.DocumentDate BETWEEN @StartDate AND @EndDate
    AND (ISNULL(@TerminalFrom, '') = '' OR m.Terminal >= @TerminalFrom) AND (ISNULL(@TerminalTo, '') = '' OR m.Terminal <= @TerminalTo)
    AND (ISNULL(@CustomerFrom, '') = '' OR m.CardID >= @CustomerFrom) AND (ISNULL(@CustomerTo, '') = '' OR m.CardID <= @CustomerTo)
ORDER BY m.DocumentNo
GO

-- Stock items to print labels for, each range left empty meaning "all", with the copies wanted.
CREATE PROCEDURE dbo.pfRpPOSBarcodeLabel @StockFrom nvarchar(50), @StockTo nvarchar(50), @BarcodeFrom nvarchar(50), @BarcodeTo nvarchar(50),
    @BrandFrom nvarchar(50), @BrandTo nvarchar(50), @GroupFrom nvarchar(50), @GroupTo nvarchar(50),
    @CategoryFrom nvarchar(50), @CategoryTo nvarchar(50), @ColourFrom nvarchar(50), @ColourTo nvarchar(50),
    @SizeFrom nvarchar(50), @SizeTo nvarchar(50), @Copies int = 1, @Active nvarchar(1) = NULL
AS
SELECT s.*, @Copies AS Copies
FROM AcStkAll s
WHERE (ISNULL(@StockFrom, '') = '' OR s.Code >= @StockFrom) AND (ISNULL(@StockTo, '') = '' OR s.Code <= @StockTo)
    AND (ISNULL(@BarcodeFrom, '') = '' OR s.BarCode >= @BarcodeFrom) AND (ISNULL(@BarcodeTo, '') = '' OR s.BarCode <= @BarcodeTo)
    AND (ISNULL(@BrandFrom, '') = '' OR s.Brand >= @BrandFrom) AND (ISNULL(@BrandTo, '') = '' OR s.Brand <= @BrandTo)
    AND (ISNULL(@GroupFrom, '') = '' OR s.Grp >= @GroupFrom) AND (ISNULL(@GroupTo, '') = '' OR s.Grp <= @GroupTo)
    AND (ISNULL(@CategoryFrom, '') = '' OR s.Category >= @CategoryFrom) AND (ISNULL(@CategoryTo, '') = '' OR s.Category <= @CategoryTo)
    AND (ISNULL(@ColourFrom, '') = '' OR s.Colour >= @ColourFrom) AND (ISNULL(@ColourTo, '') = '' OR s.Colour <= @ColourTo)
    AND (ISNULL(@SizeFrom, '') = '' OR s.Sizes >= @SizeFrom) AND (ISNULL(@SizeTo, '') = '' OR s.Sizes <= @SizeTo)
ORDER BY s.Code, s.Uom
GO

-- Sales that a delivery order may take, by document number pattern (% for all), with the columns and
-- status names of the delivery screens' sale list (an open sale is left out by the screen).
CREATE PROCEDURE dbo.pfDeliveryGetDocumentNoDeliverySelection @DocumentNoQuery nvarchar(200)
AS
SELECT AcDiscountCode, AllowPoint, Amount, ApprovalCode, Area, BankCharges, BankChargesType, Card,
    CardAccount, CardID, CardNo, CardType, Cash, Cashier, CentBalance, Change, Counter, CreateBy, CreateDate,
    CustomerName, DeleteLogin, DepositCard, DepositCash, DepositCollectionDate, DepositOther, DepositRemark,
    Discount, DiscountLogin, DocumentDate, DocumentNo, DocumentTime, EditBy, EditDate, Entertainment,
    InCardAmountAvailable, InCardName, InCardNo, InCardOpenCreditBalance, InCardOpenPointBalance,
    InCardPointBalance, InCardPointCollect, InCardPointRedeem, InCardRedeemAmount, InCardRedeemApprovalNo,
    InCardSaleApprovalNo, IncardRemark1, IncardRemark2, IsDepositRefund, IsDepositTransaction, IsDepositVoid,
    IsEnableSLT, IsEnableSVT, IsGSTReg, IsHold, IsSync, IsTax1CompoundTax, IsVoidSync, ItemDiscount, JobNo,
    NetAmount, Other, ParcelHandlingMethod, Pax, Point4, PointAmount, PointCollect, PointExcludeDiscount,
    PointMethod, Points, Reason, ReceiptNo, RefHoldSales, RefundReceiptNo, Remark, SalesPerson, ShipAddress1,
    ShipAddress2, ShipAddress3, ShipAddress4, ShipAttention, ShipTel1, ShipTel2, ShipVia, CASE WHEN status =
    'C' THEN 'Complete' WHEN status = 'O' THEN 'Open' END AS Status, SupervisorLogin, TableNo, TableOriginal,
    Tax, Tax1, Tam8NnEvcWdiMewb, Tax1WGST, Tax1WOGST, Tax1fGSTAmt, TermID, Terminal, TotalQty, UploadDate,
    Void, VoidLogin, deposit, fGSTAmt, fGSTAmtDep, fGSTAmtExc, fGstRate
FROM AcCSM WHERE DocumentNo LIKE @DocumentNoQuery ORDER BY DocumentNo
GO

CREATE PROCEDURE dbo.pfRpNewAcHDSDeliveryOrderSlip @OrderGuid nvarchar(50)
AS
SELECT * FROM AcHomeDeliveryServiceOrderM WHERE AcHomeDeliveryServiceOrderMGUID = @OrderGuid
GO

CREATE PROCEDURE dbo.pfRpSolvadexOrder @DocumentNo nvarchar(50)
AS
SELECT m.*, o.* FROM AcCSMOnlineOrder m LEFT JOIN AcSolvaDexOnlineOrder o ON o.AcSolvaDexOnlineOrderID = m.DocumentNo WHERE m.DocumentNo = @DocumentNo
GO

CREATE PROCEDURE dbo.pfRpSolvadexPickingList @DocumentNo nvarchar(50)
AS
SELECT m.*, d.* FROM AcCSMOnlineOrder m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo WHERE m.DocumentNo = @DocumentNo ORDER BY d.ItemNo
GO

-- @DocumentNos lists the orders, separated by commas.
CREATE PROCEDURE dbo.pfRpSolvadexPickingListSummary @DocumentNos nvarchar(4000)
AS
SELECT d.StockID, d.StockDescription, d.UOM, SUM(d.UomQty) AS Qty
FROM AcCSD d
WHERE CHARINDEX(',' + d.DocumentNo + ',', ',' + REPLACE(@DocumentNos, ' ', '') + ',') > 0
GROUP BY d.StockID, d.StockDescription, d.UOM
ORDER BY d.StockID
GO

-- Payments of completed sales that the payment log holds and AcCSMPayment lacks are copied back.
CREATE PROCEDURE dbo.pfRecoverAcCSMPaymentFromLog
AS
INSERT INTO AcCSMPayment (DocumentNo, AcPaymentCode, Amount, CardNo, ApprovalCode, BankCharges, ItemNo, BankName, CardName, PaymentType,
    AcPaymentDesc, DepositNo, DepositTime, DepositDate, Createby, EwalletPaymentType, AcStockIDVoucher, AcStockUOMIDVoucher, PaymentInfoDesc, Terminal)
SELECT l.DocumentNo, l.AcPaymentCode, l.Amount, l.CardNo, l.ApprovalCode, l.BankCharges, l.ItemNo, l.BankName, l.CardName, l.PaymentType,
    l.AcPaymentDesc, l.DepositNo, l.DepositTime, l.DepositDate, l.Createby, l.EwalletPaymentType, l.AcStockIDVoucher, l.AcStockUOMIDVoucher, l.PaymentInfoDesc, l.Terminal
FROM AcCSMPaymentLog l
WHERE EXISTS (SELECT 1 FROM AcCSM m WHERE m.DocumentNo = l.DocumentNo AND ISNULL(m.IsHold, 'N') <> 'Y')
    AND NOT EXISTS (SELECT 1 FROM AcCSMPayment p WHERE p.DocumentNo = l.DocumentNo)
GO

-- Online orders have no extra data to bring in here.
CREATE PROCEDURE dbo.pfUpdateDocumentDataSolvaDex
AS
RETURN 0
GO

-- A sale for the Xilnex sales API: the header (ClientID: the sale's customer), the item lines
-- and the payment lines, as three result sets.
CREATE PROCEDURE dbo.pfGetXilnexCashSalesByDocNo @DocumentNo nvarchar(50)
AS
BEGIN
    SELECT m.*, m.CardID AS ClientID, m.SalesPerson AS SalesManCodeName FROM AcCSM m WHERE m.DocumentNo = @DocumentNo
    SELECT * FROM AcCSD WHERE DocumentNo = @DocumentNo ORDER BY ItemNo
    SELECT * FROM AcCSMPayment WHERE DocumentNo = @DocumentNo ORDER BY ItemNo
END
GO

CREATE PROCEDURE dbo.pfGetXilnexCashSalesByReceiptNo @ReceiptNo nvarchar(50)
AS
EXEC pfGetXilnexCashSalesByDocNo @ReceiptNo
GO

CREATE PROCEDURE dbo.pfGetXilnexDepositSalesByDocNo @DocumentNo nvarchar(50)
AS
BEGIN
    SELECT d.*, d.DocumentNo AS ReceiptNo, d.CardID AS ClientID, d.SalesPerson AS SalesManCodeName FROM AcDeposit d WHERE d.DocumentNo = @DocumentNo
    SELECT * FROM AcCSD WHERE DocumentNo = @DocumentNo ORDER BY ItemNo
    SELECT * FROM AcCSMPayment WHERE DepositNo = @DocumentNo ORDER BY ItemNo
END
GO

CREATE PROCEDURE dbo.pfGetXilnexDepositSalesByReceiptNo @ReceiptNo nvarchar(50)
AS
EXEC pfGetXilnexDepositSalesByDocNo @ReceiptNo
GO

-- Buy-and-free promotions of a barcode: this schema holds no promotion plans.
CREATE PROCEDURE dbo.pfPromotionBuyAndFree @StockBarcode nvarchar(50), @TargetPromotionDate datetime = NULL, @IsMember nvarchar(1) = NULL
AS
SELECT CAST(NULL AS nvarchar(50)) AS StockBarcode, CAST(NULL AS nvarchar(50)) AS StockBarcodeFree, CAST(NULL AS decimal(18,4)) AS BuyQuantity,
    CAST(NULL AS decimal(18,4)) AS FreeQuantity, CAST(NULL AS nvarchar(50)) AS AcPromotionBuyAndFreePlanID,
    CAST(NULL AS nvarchar(50)) AS AcPromotionBuyAndFreePlanSchPromoMID, CAST(NULL AS nvarchar(50)) AS AcPromotionBuyAndFreePlanSchPromoMBatchID
WHERE 1 = 0
GO

-- Car promotion lookups. A promotion is a row of AcCarPromoHeader (its profile Z001-Z008, the
-- days it runs, a location or none for all, member only or not), the items that trigger it
-- (AcCARPromoBuyItems, with the quantity to buy) and the items it discounts (AcCARPromoGetItems,
-- with the quantity and a discount: P a special price, % a percentage, R an amount off).
CREATE PROCEDURE dbo.pfPOSCarPromotionZ001BestBuy @AcLocationID nvarchar(100) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @TargetPOSPrice decimal(18,4) = NULL, @IsMember nvarchar(100) = NULL
AS
SELECT g.AcStockID, g.AcStockUOMID,
    CAST(CASE g.DiscountType WHEN 'P' THEN g.DiscountValue WHEN '%' THEN @TargetPOSPrice - @TargetPOSPrice * g.DiscountValue / 100
        ELSE @TargetPOSPrice - g.DiscountValue END AS decimal(18,4)) AS PromoPrice,
    h.StartDate, h.EndDate, h.BonusBuyNumber, h.BonusBuyDescription
FROM AcCarPromoHeader h JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE g.AcStockID = @AcStockID AND g.AcStockUOMID = @AcStockUOMID AND h.BonusBuyProfile = 'Z001' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ002DiscountByPercent @AcLocationID nvarchar(100) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @TargetPOSPrice decimal(18,4) = NULL, @IsMember nvarchar(100) = NULL
AS
SELECT g.AcStockID, g.AcStockUOMID,
    CAST(CASE g.DiscountType WHEN 'P' THEN g.DiscountValue WHEN '%' THEN @TargetPOSPrice - @TargetPOSPrice * g.DiscountValue / 100
        ELSE @TargetPOSPrice - g.DiscountValue END AS decimal(18,4)) AS PromoPrice,
    h.StartDate, h.EndDate, h.BonusBuyNumber, h.BonusBuyDescription
FROM AcCarPromoHeader h JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE g.AcStockID = @AcStockID AND g.AcStockUOMID = @AcStockUOMID AND h.BonusBuyProfile = 'Z002' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ003VolumnDiscount @AcLocationID nvarchar(100) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @IsMember nvarchar(100) = NULL
AS
SELECT b.AcStockID AS BuyStockID, b.AcStockUOMID AS BuyUOMID, h.BonusBuyNumber, h.BonusBuyNumber AS BuyGroup, CAST(b.Quantity AS int) AS BuyQty,
    g.AcStockID AS GetStockID, g.AcStockUOMID AS GetUOMID, h.BonusBuyNumber AS GetGroup, CAST(g.Quantity AS int) AS GetQty, g.DiscountType, g.DiscountValue,
    h.BonusBuyDescription, b.AcStockID, b.AcStockUOMID
FROM AcCarPromoHeader h JOIN AcCARPromoBuyItems b ON b.BonusBuyNumber = h.BonusBuyNumber JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE b.AcStockID = @AcStockID AND b.AcStockUOMID = @AcStockUOMID AND h.BonusBuyProfile = 'Z003' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ005MixAndMatch @AcLocationID nvarchar(100) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @IsMember nvarchar(100) = NULL
AS
SELECT b.AcStockID AS BuyStockID, b.AcStockUOMID AS BuyUOMID, h.BonusBuyNumber, h.BonusBuyNumber AS BuyGroup, CAST(b.Quantity AS int) AS BuyQty,
    g.AcStockID AS GetStockID, g.AcStockUOMID AS GetUOMID, h.BonusBuyNumber AS GetGroup, CAST(g.Quantity AS int) AS GetQty, g.DiscountType, g.DiscountValue,
    h.BonusBuyDescription, b.AcStockID, b.AcStockUOMID
FROM AcCarPromoHeader h JOIN AcCARPromoBuyItems b ON b.BonusBuyNumber = h.BonusBuyNumber JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE b.AcStockID = @AcStockID AND b.AcStockUOMID = @AcStockUOMID AND h.BonusBuyProfile = 'Z005' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

-- Quantity discount and tier pricing: the item's price once the line holds its quantity.
CREATE PROCEDURE dbo.pfPOSCarPromotionZ004QuantityDiscount @AcLocationID nvarchar(100) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @TargetPOSPrice decimal(18,4) = NULL, @IsMember nvarchar(100) = NULL
AS
SELECT g.AcStockID, g.AcStockUOMID, CAST(CASE g.DiscountType WHEN 'P' THEN g.DiscountValue WHEN '%' THEN @TargetPOSPrice - @TargetPOSPrice * g.DiscountValue / 100
        ELSE @TargetPOSPrice - g.DiscountValue END AS decimal(18,4)) AS PromoPrice,
    CAST(g.Quantity AS int) AS Quantity, h.BonusBuyNumber, h.BonusBuyDescription
FROM AcCarPromoHeader h JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE g.AcStockID = @AcStockID AND g.AcStockUOMID = @AcStockUOMID AND h.BonusBuyProfile = 'Z004' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ004TierPricing @AcLocationID nvarchar(100) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @TargetPOSPrice decimal(18,4) = NULL, @IsMember nvarchar(100) = NULL
AS
SELECT g.AcStockID, g.AcStockUOMID, CAST(CASE g.DiscountType WHEN 'P' THEN g.DiscountValue WHEN '%' THEN @TargetPOSPrice - @TargetPOSPrice * g.DiscountValue / 100
        ELSE @TargetPOSPrice - g.DiscountValue END AS decimal(18,4)) AS PromoPrice,
    CAST(g.Quantity AS int) AS Quantity, h.BonusBuyNumber, h.BonusBuyDescription
FROM AcCarPromoHeader h JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE g.AcStockID = @AcStockID AND g.AcStockUOMID = @AcStockUOMID AND h.BonusBuyProfile = 'Z004Tier' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ006FreeArticle @AcLocationID nvarchar(100) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @IsMember nvarchar(100) = NULL
AS
SELECT b.AcStockID AS BuyStockID, b.AcStockUOMID AS BuyUOMID, h.BonusBuyNumber, h.BonusBuyNumber AS BuyGroup, CAST(b.Quantity AS int) AS BuyQty,
    g.AcStockID AS GetStockID, g.AcStockUOMID AS GetUOMID, h.BonusBuyNumber AS GetGroup, CAST(g.Quantity AS int) AS GetQty, h.BonusBuyDescription
FROM AcCarPromoHeader h JOIN AcCARPromoBuyItems b ON b.BonusBuyNumber = h.BonusBuyNumber JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE b.AcStockID = @AcStockID AND b.AcStockUOMID = @AcStockUOMID AND h.BonusBuyProfile = 'Z006' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

-- Coupons (Z007): those applied by themselves, on the items they name or store-wide for a bill
-- of at least their minimum, and the one a voucher redeems with the items it covers.
CREATE PROCEDURE dbo.pfPOSCarPromotionZ007CouponAllStock @AcLocationID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @IsMember nvarchar(100) = NULL, @BillAmount decimal(18,4) = NULL
AS
SELECT h.BonusBuyNumber, g.AcStockID AS GetStockID, g.AcStockUOMID AS GetUOMID, h.BonusBuyNumber AS GetGroup, h.DiscountType, h.DiscountValue,
    h.MaxLimit, h.MinValue, h.BonusBuyDescription, ISNULL(h.IsNonCoExist, 'N') AS IsNonCoExist
FROM AcCarPromoHeader h JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE h.BonusBuyProfile = 'Z007' AND h.IsAutoApply = 'Y' AND ISNULL(h.IsStoreWide, 'N') <> 'Y' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ007CouponStoreWide @AcLocationID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @IsMember nvarchar(100) = NULL, @BillAmount decimal(18,4) = NULL
AS
SELECT h.BonusBuyNumber, h.DiscountType, h.DiscountValue, h.MaxLimit, h.MinValue, h.BonusBuyDescription, ISNULL(h.IsNonCoExist, 'N') AS IsNonCoExist
FROM AcCarPromoHeader h
WHERE h.BonusBuyProfile = 'Z007' AND h.IsAutoApply = 'Y' AND h.IsStoreWide = 'Y' AND ISNULL(h.MinValue, 0) <= @BillAmount AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

-- Purchase with purchase: the buy items of the promotions a bill of this amount reaches.
CREATE PROCEDURE dbo.pfPOSCarPromotionZ008PurchaseWithPurchaseBuyStock @AcLocationID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @IsMember nvarchar(100) = NULL, @BillAmount decimal(18,4) = NULL, @AcStockID nvarchar(100) = NULL, @AcStockUOMID nvarchar(100) = NULL
AS
SELECT h.BonusBuyNumber, b.AcStockID, b.AcStockUOMID, h.MaxLimit, h.MinValue, h.BonusBuyDescription
FROM AcCarPromoHeader h JOIN AcCARPromoBuyItems b ON b.BonusBuyNumber = h.BonusBuyNumber
WHERE b.AcStockID = @AcStockID AND b.AcStockUOMID = @AcStockUOMID AND ISNULL(h.MinValue, 0) <= @BillAmount AND h.BonusBuyProfile = 'Z008' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ008PurchaseWithPurchaseAllStock @AcLocationID nvarchar(100) = NULL, @TargetPromotionDate datetime = NULL, @IsMember nvarchar(100) = NULL, @BillAmount decimal(18,4) = NULL
AS
SELECT h.BonusBuyNumber, b.AcStockID, b.AcStockUOMID, h.MaxLimit, h.MinValue, h.BonusBuyDescription
FROM AcCarPromoHeader h JOIN AcCARPromoBuyItems b ON b.BonusBuyNumber = h.BonusBuyNumber
WHERE ISNULL(h.MinValue, 0) <= @BillAmount AND h.BonusBuyProfile = 'Z008' AND dbo.mxDateTimeToDate(@TargetPromotionDate) BETWEEN h.StartDate AND h.EndDate
    AND (ISNULL(h.AcLocationID, '') = '' OR h.AcLocationID = @AcLocationID) AND (ISNULL(h.IsMemberOnly, 'N') <> 'Y' OR @IsMember = 'Y')
GO

CREATE PROCEDURE dbo.pfPOSCarPromotionZ007CouponRedeem @BonusBuyNumber nvarchar(100) = NULL
AS
SELECT ISNULL(h.IsStoreWide, 'N') AS IsStoreWide, h.BonusBuyDescription, ISNULL(h.IsNonCoExist, 'N') AS IsNonCoExist, h.MaxLimit, h.MinValue,
    h.MaxDiscountAmount, h.DiscountType, h.DiscountValue, g.AcStockID, g.AcStockUOMID
FROM AcCarPromoHeader h LEFT JOIN AcCARPromoGetItems g ON g.BonusBuyNumber = h.BonusBuyNumber
WHERE h.BonusBuyNumber = @BonusBuyNumber
GO

-- Quantity of an item a member and a location bought, on the day and within the promotion period.
CREATE PROCEDURE dbo.pfCalculatePromotionTransaction @PromotionSettingID nvarchar(50), @AcLocationID nvarchar(50), @CardID nvarchar(50),
    @StockID nvarchar(50), @Uom nvarchar(50), @Barcode nvarchar(50), @DocumentDate datetime, @PromoStartDate datetime, @PromoEndDate datetime
AS
SELECT
    (SELECT ISNULL(SUM(d.UomQty), 0) FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
        WHERE m.CardID = @CardID AND d.StockID = @StockID AND d.UOM = @Uom AND dbo.mxDateTimeToDate(m.DocumentDate) = dbo.mxDateTimeToDate(@DocumentDate)) AS QtySoldByCardIDPromoDate,
    (SELECT ISNULL(SUM(d.UomQty), 0) FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
        WHERE m.CardID = @CardID AND d.StockID = @StockID AND d.UOM = @Uom AND m.DocumentDate BETWEEN @PromoStartDate AND @PromoEndDate) AS QtySoldByCardIDPromoDateRange,
    (SELECT ISNULL(SUM(d.UomQty), 0) FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
        WHERE m.Counter = @AcLocationID AND d.StockID = @StockID AND d.UOM = @Uom AND dbo.mxDateTimeToDate(m.DocumentDate) = dbo.mxDateTimeToDate(@DocumentDate)) AS QtySoldByLocationPromoDate,
    (SELECT ISNULL(SUM(d.UomQty), 0) FROM AcCSM m JOIN AcCSD d ON d.DocumentNo = m.DocumentNo
        WHERE m.Counter = @AcLocationID AND d.StockID = @StockID AND d.UOM = @Uom AND m.DocumentDate BETWEEN @PromoStartDate AND @PromoEndDate) AS QtySoldByLocationPromoDateRange
GO

-- Coupon awards come from coupon campaigns, which this schema does not hold: none is proposed.
CREATE PROCEDURE dbo.pfAcCSMCouponAwardByDocumentNo @DocumentNo nvarchar(50), @AcUserID nvarchar(50)
AS
RETURN 0
GO

-- A member's card from the loyalty server: updated when the code exists, added otherwise.
CREATE PROCEDURE dbo.pfInCardInsertAcCard @Code nvarchar(50), @Name nvarchar(100), @ICNo nvarchar(50), @ExpiryDate datetime, @RegDate datetime,
    @CardPackageId nvarchar(50), @MemberLv1 nvarchar(50), @PriceLv1 nvarchar(50), @CardType nvarchar(50), @StampEn nvarchar(1),
    @Addr1 nvarchar(200), @Addr2 nvarchar(200), @PosKod nvarchar(20), @City nvarchar(100), @State nvarchar(100), @MobileNo nvarchar(50),
    @HomeTelNo nvarchar(50), @MAPEn nvarchar(1) = NULL, @LastName nvarchar(100) = NULL, @Salutation nvarchar(50) = NULL
AS
IF EXISTS (SELECT 1 FROM AcCard WHERE Code = @Code)
    UPDATE AcCard SET Name = @Name, ICNo = @ICNo, ExpireDate = @ExpiryDate, JoinDate = @RegDate, CardGroup = @MemberLv1, PriceCode = @PriceLv1,
        InCardCardType = @CardType, Address1 = @Addr1, Address2 = @Addr2, Address3 = @PosKod + ' ' + @City, Address4 = @State,
        HandPhone = @MobileNo, Tel1 = @HomeTelNo, LastName = @LastName, Salutation = @Salutation, IsINCard = 'Y', INCardStampEnable = @StampEn, EditDate = GETDATE()
    WHERE Code = @Code
ELSE
    INSERT INTO AcCard (Code, Name, ICNo, ExpireDate, JoinDate, CardGroup, PriceCode, InCardCardType, Address1, Address2, Address3, Address4,
        HandPhone, Tel1, LastName, Salutation, IsINCard, INCardStampEnable, IsMember, Active, CreateDate)
    VALUES (@Code, @Name, @ICNo, @ExpiryDate, @RegDate, @MemberLv1, @PriceLv1, @CardType, @Addr1, @Addr2, @PosKod + ' ' + @City, @State,
        @MobileNo, @HomeTelNo, @LastName, @Salutation, 'Y', @StampEn, 'Y', 'Y', GETDATE())
GO
