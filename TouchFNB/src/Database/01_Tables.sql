-- TouchPOS tables: the tables and columns that the typed DataSets and the SQL text of TouchFNB use.
-- Plain T-SQL; the SQL Server stand-in (stubs/SqlServer) runs it when it creates TouchPOS.

CREATE TABLE AcArea (
    Code nvarchar(255) NULL,
    Description nvarchar(255) NULL
)
GO
CREATE TABLE AcAuditTrack (
    DocumentNo nvarchar(255) NULL,
    Terminal nvarchar(255) NULL,
    DocumentDate datetime NULL,
    ItemNo nvarchar(255) NULL,
    Barcode nvarchar(255) NULL,
    TableType nvarchar(255) NULL,
    ModifyType nvarchar(255) NULL,
    BeforeQty decimal(18,4) NULL,
    AfterQty decimal(18,4) NULL,
    BeforePrice decimal(18,2) NULL,
    AfterPrice decimal(18,2) NULL,
    BeforeDiscount int NULL,
    AfterDiscount int NULL,
    BeforeTax decimal(18,2) NULL,
    AfterTax decimal(18,2) NULL,
    BeforeCashier nvarchar(255) NULL,
    AfterCashier nvarchar(255) NULL,
    BeforeCustomer nvarchar(255) NULL,
    AfterCustomer nvarchar(255) NULL,
    BeforeSalesPerson nvarchar(255) NULL,
    AfterSalesPerson nvarchar(255) NULL,
    BeforeTableNo nvarchar(255) NULL,
    AfterTableNo nvarchar(255) NULL,
    EditBy nvarchar(255) NULL,
    EditDate datetime NULL,
    AccessGrantedBy nvarchar(255) NULL,
    AccessGrantedDateTime datetime NULL
)
GO
CREATE TABLE AcAuditTrailD (
    DocumentNo nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL,
    StockID nvarchar(255) NULL,
    Qty decimal(18,4) NULL,
    Cost decimal(18,4) NULL,
    Price decimal(18,2) NULL,
    Discount int NULL,
    UOM nvarchar(255) NULL,
    UomQty decimal(18,4) NULL,
    Barcode nvarchar(255) NULL,
    DeleteType nvarchar(255) NULL,
    CreateDate datetime NULL,
    UserCode nvarchar(255) NULL
)
GO
CREATE TABLE AcAuditTrailM (
    DocumentNo nvarchar(255) NULL,
    DocumentType nvarchar(255) NULL,
    CardID nvarchar(255) NULL,
    DocumentDate datetime NULL,
    DocumentTime datetime NULL,
    SalesPerson nvarchar(255) NULL,
    Cashier nvarchar(255) NULL,
    Counter nvarchar(255) NULL,
    Terminal nvarchar(255) NULL,
    Area nvarchar(255) NULL,
    TableNo nvarchar(255) NULL,
    AuditDate datetime NULL,
    UserCode nvarchar(255) NULL
)
GO
CREATE TABLE AcBoostPaymentSetting (
    APIToken nvarchar(255) NULL,
    MerchantID nvarchar(255) NULL,
    OutletID nvarchar(255) NULL,
    IsSandBox nvarchar(255) NULL,
    EntryDate datetime NULL
)
GO
CREATE TABLE AcBoostStore (
    BoostAPIToken nvarchar(255) NULL,
    MerchantID nvarchar(255) NULL,
    OutletId nvarchar(255) NULL
)
GO
CREATE TABLE AcBrand (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL,
    Brand nvarchar(255) NULL
)
GO
CREATE TABLE AcCard (
    Code nvarchar(max) NULL,
    Name nvarchar(max) NULL,
    Address1 nvarchar(max) NULL,
    Address2 nvarchar(max) NULL,
    Address3 nvarchar(max) NULL,
    Address4 nvarchar(max) NULL,
    Area nvarchar(max) NULL,
    Tel2 nvarchar(max) NULL,
    Tel1 nvarchar(max) NULL,
    Fax nvarchar(max) NULL,
    Email nvarchar(max) NULL,
    Race nvarchar(max) NULL,
    DOB datetime NULL,
    Occupation nvarchar(max) NULL,
    MaritalStatus nvarchar(max) NULL,
    IncomeCode nvarchar(max) NULL,
    Gender nvarchar(max) NULL,
    Name1 nvarchar(max) NULL,
    HandPhone nvarchar(max) NULL,
    Contact1 nvarchar(max) NULL,
    Contact2 nvarchar(max) NULL,
    AllowExceed nvarchar(max) NULL,
    IsMember nvarchar(max) NULL,
    IsNew nvarchar(max) NULL,
    ICNo nvarchar(max) NULL,
    MemberNo nvarchar(max) NULL,
    PointMethod nvarchar(max) NULL,
    PriceCode int NULL,
    JoinDate datetime NULL,
    ExpireDate datetime NULL,
    MarriageDate datetime NULL,
    PointBal1 decimal(18,4) NULL,
    PointBal2 decimal(18,4) NULL,
    Notes nvarchar(max) NULL,
    Active nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    SalesPerson nvarchar(max) NULL,
    CustomerDiscount1 decimal(18,2) NULL,
    CustomerDiscount2 decimal(18,2) NULL,
    CustomerDiscount3 decimal(18,2) NULL,
    CustomerDiscount4 decimal(18,2) NULL,
    CardGroup nvarchar(max) NULL,
    CardGroupDiscValue decimal(18,2) NULL,
    IsCardGroupDisc nvarchar(max) NULL,
    IsSync nvarchar(max) NULL,
    Interest nvarchar(max) NULL,
    GSTCode nvarchar(max) NULL,
    IsAllowCreditSalesForPOS nvarchar(max) NULL,
    BusinessRegisterNumber nvarchar(max) NULL,
    AcStockPriceBookMID nvarchar(max) NULL,
    IsOptInEReceipt nvarchar(max) NULL,
    Salutation nvarchar(max) NULL,
    LastName nvarchar(max) NULL,
    IsINCard nvarchar(255) NULL,
    InCardCardType nvarchar(255) NULL,
    Phone nvarchar(255) NULL,
    POS nvarchar(255) NULL,
    INCardStampEnable int NULL
)
GO
CREATE TABLE AcCardGroup (
    Code nvarchar(255) NULL,
    Description nvarchar(255) NULL
)
GO
CREATE TABLE AcCARPromoBuyItems (
    AcStockID nvarchar(255) NULL,
    Quantity decimal(18,4) NULL,
    AcStockUOMID nvarchar(255) NULL,
    BonusBuyNumber nvarchar(255) NULL
)
GO
CREATE TABLE AcCARPromoGetItems (
    AcStockID nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL,
    AcCARPromoHeaderID nvarchar(255) NULL,
    Quantity decimal(18,4) NULL,
    DiscountType nvarchar(255) NULL,
    DiscountValue decimal(18,2) NULL,
    BonusBuyNumber nvarchar(255) NULL
)
GO
CREATE TABLE AcCarPromoHeader (
    BonusBuyNumber nvarchar(255) NULL,
    BonusBuyDescription nvarchar(255) NULL,
    BonusBuyProfile nvarchar(255) NULL,
    IsStampPromotion nvarchar(255) NULL,
    AcINCardStampID nvarchar(255) NULL,
    MinValue decimal(18,2) NULL,
    IsStoreWide nvarchar(255) NULL,
    IsAutoApply nvarchar(255) NULL,
    IsMemberOnly nvarchar(255) NULL,
    AcCARPromoHeaderID nvarchar(255) NULL,
    StartDate datetime NULL,
    EndDate datetime NULL,
    AcLocationID nvarchar(255) NULL,
    PromoTitle nvarchar(255) NULL,
    PromoSequence int NULL,
    MaxLimit decimal(18,2) NULL,
    IsNonCoExist nvarchar(255) NULL,
    MaxDiscountAmount decimal(18,2) NULL,
    DiscountType nvarchar(255) NULL,
    DiscountValue decimal(18,2) NULL
)
GO
CREATE TABLE AcCashCountType (
    AcCashCountType nvarchar(255) NULL,
    Active nvarchar(255) NULL,
    AcCashCountTypeCode nvarchar(255) NULL,
    AcCashCountTypeDesc nvarchar(255) NULL,
    CashCountValue decimal(18,2) NULL,
    DisplaySeq int NULL
)
GO
CREATE TABLE AcCat (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL,
    Printer1 nvarchar(max) NULL,
    y nvarchar(255) NULL,
    Category nvarchar(255) NULL
)
GO
CREATE TABLE AcCategory (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL
)
GO
CREATE TABLE AcCID (
    MinimumPrice decimal(18,2) NULL,
    PromoPrice decimal(18,2) NULL,
    StkDiscQty decimal(18,4) NULL,
    StkDiscount decimal(18,2) NULL,
    PwpPrice decimal(18,2) NULL,
    PwpAmount decimal(18,2) NULL,
    DiscountPromo decimal(18,2) NULL,
    DiscountQtyDisc decimal(18,4) NULL,
    DiscountMixMatch decimal(18,2) NULL,
    DiscountPWP decimal(18,2) NULL,
    MixDiscount decimal(18,2) NULL,
    DiscountUser decimal(18,2) NULL,
    FreeOneQty int NULL,
    StkGroupPoints decimal(18,4) NULL,
    StkGroupPointAmount decimal(18,4) NULL,
    IsPrint nvarchar(1) NULL,
    Type nvarchar(50) NULL,
    OrderTerminal nvarchar(10) NULL,
    PositionNo int NULL,
    fGSTAmt decimal(18,2) NULL,
    TaxPerc decimal(18,2) NULL,
    DiscQtyIsValue nvarchar(1) NULL,
    Printer int NULL,
    KitchenItemPrintCount int NULL,
    TableNo nvarchar(20) NULL,
    IsCookDone nvarchar(1) NULL,
    IsCookProgress nvarchar(1) NULL,
    KitchenWaitTime int NULL,
    KitchenProgressTime int NULL,
    RefHoldSales nvarchar(20) NULL,
    RefundQty decimal(18,4) NULL,
    SmCode nvarchar(20) NULL,
    ModifierGroup nvarchar(50) NULL,
    IsDiscPrice nvarchar(1) NULL,
    ItemDiscValue decimal(18,2) NULL,
    PrintLineNo int NULL,
    ItemProgressBy nvarchar(10) NULL,
    ItemProgressDate datetime NULL,
    DocumentNo nvarchar(20) NULL,
    ItemNo int NULL,
    StockID nvarchar(20) NULL,
    Qty decimal(18,4) NULL,
    Cost decimal(18,4) NULL,
    Price decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    Notes nvarchar(max) NULL,
    CreateBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(10) NULL,
    EditDate datetime NULL,
    BarCode nvarchar(20) NULL,
    UOM nvarchar(20) NULL,
    UomQty decimal(18,4) NULL,
    StkPoint1 decimal(18,4) NULL,
    StkPoint2 decimal(18,4) NULL,
    StkPoint3 decimal(18,4) NULL,
    StkPointMethod nvarchar(1) NULL,
    IsWeight nvarchar(1) NULL,
    IsPwp nvarchar(1) NULL,
    MixID nvarchar(40) NULL,
    IsSent nvarchar(1) NULL,
    IsStkQty nvarchar(1) NULL,
    IsFreeOne nvarchar(1) NULL,
    FOC nvarchar(1) NULL,
    MinPriceLogin nvarchar(10) NULL,
    RecNo nvarchar(5) NULL,
    ItemAmount decimal(18,2) NULL,
    ItemTotal decimal(18,2) NULL,
    NegativeQtyLogin nvarchar(10) NULL,
    DiscPercent decimal(18,4) NULL,
    DiscountLogin nvarchar(10) NULL,
    StkPoint4 decimal(18,4) NULL,
    StkPoints decimal(18,4) NULL,
    StkPointAmt decimal(18,4) NULL,
    IsWeightItem nvarchar(1) NULL,
    ItemDoneBy nvarchar(10) NULL,
    ItemDoneDate datetime NULL,
    ItemUndoBy nvarchar(10) NULL,
    ItemUndoDate datetime NULL,
    IsModifier nvarchar(1) NULL,
    CardGroupDiscount decimal(18,2) NULL,
    FreeDiffItemQty decimal(18,4) NULL,
    IsStkGiveFreeDiffItem nvarchar(1) NULL,
    IsFreeDiffItem nvarchar(1) NULL,
    IsRangeDisc nvarchar(1) NULL,
    RangeDiscNo nvarchar(20) NULL,
    RangeDiscAmt decimal(18,2) NULL,
    RangeDiscValue decimal(18,2) NULL,
    IsRangeDiscPercent nvarchar(1) NULL,
    sIsGSTCom nvarchar(1) NULL,
    GSTComAmt decimal(18,2) NULL,
    AcDiscountCode nvarchar(10) NULL,
    NotAllowDiscount nvarchar(1) NULL,
    Reason nvarchar(100) NULL,
    VoidReason nvarchar(100) NULL,
    IsTradeIn nvarchar(1) NULL,
    IsGstTaxExc nvarchar(1) NULL,
    AcGstTaxCode nvarchar(10) NULL,
    PriceWGST decimal(18,2) NULL,
    PriceWOGST decimal(18,2) NULL,
    DiscountWGST decimal(18,2) NULL,
    DiscountWOGST decimal(18,2) NULL,
    ItemTotalWGST decimal(18,2) NULL,
    PriceInput decimal(18,2) NULL,
    fGstRate decimal(18,4) NULL,
    MixNoOfItem decimal(18,2) NULL
)
GO
CREATE TABLE AcCIDBatch (
    BatchID nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    ItemDisplaySeq decimal(18,2) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    StockBatchNumber nvarchar(max) NULL,
    ItemQuantity int NULL,
    ItemRemark1 nvarchar(max) NULL,
    ItemRemark2 nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcCIDSerial (
    SerialID nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    ItemDisplaySeq decimal(18,2) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    StockSerialNumber nvarchar(max) NULL,
    ItemQuantity int NULL,
    ItemRemark1 nvarchar(max) NULL,
    ItemRemark2 nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcCIM (
    DocumentNo nvarchar(20) NULL,
    CardID nvarchar(20) NULL,
    DocumentDate datetime NULL,
    SalesPerson nvarchar(20) NULL,
    Area nvarchar(20) NULL,
    ShipVia nvarchar(20) NULL,
    ShipAttention nvarchar(50) NULL,
    ShipAddress1 nvarchar(50) NULL,
    ShipAddress2 nvarchar(50) NULL,
    ShipAddress3 nvarchar(50) NULL,
    ShipAddress4 nvarchar(50) NULL,
    ShipTel1 nvarchar(20) NULL,
    ShipTel2 nvarchar(20) NULL,
    Amount decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    Tax decimal(18,2) NULL,
    Remark nvarchar(100) NULL,
    CreateBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(10) NULL,
    EditDate datetime NULL,
    Counter nvarchar(40) NULL,
    IsSync nvarchar(1) NULL,
    Terminal nvarchar(10) NULL,
    Cash decimal(18,2) NULL,
    Cashier nvarchar(10) NULL,
    TotalQty decimal(18,4) NULL,
    Change decimal(18,2) NULL,
    DocumentTime datetime NULL,
    Card decimal(18,2) NULL,
    Other decimal(18,2) NULL,
    CardNo nvarchar(20) NULL,
    BankCharges decimal(18,2) NULL,
    ApprovalCode nvarchar(20) NULL,
    CardType nvarchar(100) NULL,
    CardAccount nvarchar(10) NULL,
    TableNo nvarchar(20) NULL,
    Tax1 decimal(18,2) NULL,
    BankChargesType nvarchar(5) NULL,
    Point1 decimal(18,4) NULL,
    Point2 decimal(18,4) NULL,
    Point3 decimal(18,4) NULL,
    PointMethod nvarchar(1) NULL,
    Points decimal(18,4) NULL,
    PointAmount decimal(18,4) NULL,
    AllowPoint nvarchar(1) NULL,
    UploadDate datetime NULL,
    PointExcludeDiscount nvarchar(1) NULL,
    SupervisorLogin nvarchar(10) NULL,
    Void nvarchar(1) NULL,
    IsVoidSync nvarchar(1) NULL,
    TermID nvarchar(20) NULL,
    JobNo nvarchar(10) NULL,
    DeleteLogin nvarchar(10) NULL,
    Point4 decimal(18,4) NULL,
    VoidLogin nvarchar(10) NULL,
    DiscountLogin nvarchar(10) NULL,
    ItemDiscount decimal(18,2) NULL,
    NetAmount decimal(18,2) NULL,
    PointCollect decimal(18,4) NULL,
    Status nvarchar(1) NULL,
    Pax int NULL,
    Type nvarchar(50) NULL,
    ReceiptNo nvarchar(20) NULL,
    IsHold nvarchar(1) NULL,
    CentBalance decimal(18,2) NULL,
    IsPrinted nvarchar(1) NULL,
    TableOriginal nvarchar(20) NULL,
    PrintCount int NULL,
    HoldPrintCount int NULL,
    Entertainment decimal(18,2) NULL,
    RefHoldSales nvarchar(20) NULL,
    RefundReceiptNo nvarchar(20) NULL,
    TableSection nvarchar(5) NULL,
    deposit decimal(18,2) NULL,
    TerminalHold nvarchar(50) NULL,
    OrderSeq int NULL,
    IsExportCSV nvarchar(1) NULL,
    DepositCash decimal(18,2) NULL,
    DepositCard decimal(18,2) NULL,
    DepositOther decimal(18,2) NULL,
    DepositNo nvarchar(20) NULL,
    ReSync nvarchar(1) NULL,
    IsPDASync nvarchar(1) NULL,
    AcDiscountCode nvarchar(10) NULL,
    Reason nvarchar(100) NULL,
    IsDepositTransaction nvarchar(1) NULL,
    DepositCollectionDate datetime NULL,
    IsDepositVoid nvarchar(1) NULL,
    DepositRemark nvarchar(max) NULL,
    IsDepositRefund nvarchar(1) NULL,
    InCardNo nvarchar(20) NULL,
    InCardName nvarchar(50) NULL,
    InCardOpenPointBalance int NULL,
    InCardPointCollect int NULL,
    InCardPointBalance int NULL,
    InCardAmountAvailable decimal(18,2) NULL,
    InCardSaleApprovalNo nvarchar(20) NULL,
    InCardRedeemApprovalNo nvarchar(20) NULL,
    InCardRedeemAmount decimal(18,2) NULL,
    InCardPointRedeem int NULL,
    IsGSTReg nvarchar(1) NULL,
    fGSTAmt decimal(18,2) NULL,
    fGSTAmtExc decimal(18,2) NULL,
    Tax1fGSTAmt decimal(18,2) NULL,
    Tax1WGST decimal(18,2) NULL,
    Tax1WOGST decimal(18,2) NULL,
    fGSTAmtDep decimal(18,2) NULL,
    IsTax1CompoundTax nvarchar(1) NULL,
    Tax1AcGstTaxCode nvarchar(20) NULL,
    fGstRate decimal(18,4) NULL,
    IsGSTFullTaxInv nvarchar(1) NULL,
    IsEnableSVT nvarchar(1) NULL,
    IsEnableSLT nvarchar(1) NULL,
    CustomerName nvarchar(100) NULL
)
GO
CREATE TABLE AcClientSocketLog (
    LogTaskID nvarchar(255) NULL,
    LogDateTime datetime NULL
)
GO
CREATE TABLE AcClientSocketPOSServer (
    AcLocationID nvarchar(255) NULL,
    TerminalID nvarchar(255) NULL,
    ClientSocketID nvarchar(255) NULL,
    POSDatabaseInstance nvarchar(255) NULL,
    POSDatabaseName nvarchar(255) NULL,
    POSDatabaseUsername nvarchar(255) NULL,
    POSDatabasePassword nvarchar(255) NULL,
    IsPOSServer nvarchar(255) NULL
)
GO
CREATE TABLE AcClientSocketPOSUpdateD (
    DownloadedFileName nvarchar(255) NULL,
    AcClientSocketPOSUpdateMID nvarchar(255) NULL,
    IsReadyForPOSToUpdate datetime NULL,
    POSUpdateProcessLog nvarchar(255) NULL,
    POSUpdateStartTime datetime NULL,
    POSUpdateEndTime datetime NULL,
    IsPOSUpdateComplete nvarchar(255) NULL
)
GO
CREATE TABLE AcClientSocketPOSUpdateM (
    AcClientSocketPOSUpdateMID nvarchar(255) NULL,
    FTPPathTouchPOS nvarchar(255) NULL,
    IsActive nvarchar(255) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcClientSocketSQL (
    LocalConnectionString nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcClientSocketSQLCounter (
    AcLocationID nvarchar(255) NULL,
    AcClientSocketSQLID nvarchar(255) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcColour (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL
)
GO
CREATE TABLE AcCompanySystemSetting (
    EnableNews nvarchar(1) NULL,
    NewsScrollSpeed nvarchar(20) NULL,
    NewsRefreshRate nvarchar(20) NULL,
    NewsSeparator nvarchar(50) NULL
)
GO
CREATE TABLE AcCreditController (
    Code nvarchar(max) NULL,
    Type nvarchar(max) NULL,
    CreditLimit decimal(18,2) NULL,
    CreditUsage decimal(18,2) NULL,
    LastTransDate datetime NULL,
    CurrentTransDate datetime NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    AlertCreditAmt decimal(18,2) NULL,
    BalanceCredit decimal(18,2) NULL
)
GO
CREATE TABLE AcCreditCrd (
    DocumentNo nvarchar(max) NULL,
    UserCode nvarchar(max) NULL,
    Type nvarchar(max) NULL,
    CreditLimit decimal(18,2) NULL,
    CreditUsage decimal(18,2) NULL,
    LastTransDate datetime NULL,
    CurrentTransDate datetime NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    IsPrint nvarchar(max) NULL,
    DocumentDate datetime NULL
)
GO
CREATE TABLE AcCSD (
    AcStockPoisonCCategoryID nvarchar(max) NULL,
    IsEnableReminderForPOS nvarchar(max) NULL,
    AcINCardPointExemptID nvarchar(20) NULL,
    DocumentNo nvarchar(20) NULL,
    ItemNo int NULL,
    StockID nvarchar(20) NULL,
    BarCode nvarchar(20) NULL,
    Cost decimal(18,4) NULL,
    Price decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    UomQty decimal(18,4) NULL,
    Notes nvarchar(max) NULL,
    CreateBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(10) NULL,
    EditDate datetime NULL,
    UOM nvarchar(20) NULL,
    StkPointMethod nvarchar(1) NULL,
    IsWeight nvarchar(1) NULL,
    IsPwp nvarchar(1) NULL,
    MixID nvarchar(40) NULL,
    IsSent nvarchar(1) NULL,
    IsStkQty nvarchar(1) NULL,
    IsFreeOne nvarchar(1) NULL,
    FOC nvarchar(1) NULL,
    MinPriceLogin nvarchar(10) NULL,
    ItemAmount decimal(18,2) NULL,
    ItemTotal decimal(18,2) NULL,
    NegativeQtyLogin nvarchar(10) NULL,
    DiscPercent decimal(18,4) NULL,
    DiscountLogin nvarchar(10) NULL,
    StkPoint4 decimal(18,4) NULL,
    StkPoints decimal(18,4) NULL,
    StkPointAmt decimal(18,4) NULL,
    IsWeightItem nvarchar(1) NULL,
    StkDiscQty decimal(18,4) NULL,
    StkDiscount decimal(18,2) NULL,
    DiscountPromo decimal(18,2) NULL,
    DiscountQtyDisc decimal(18,4) NULL,
    DiscountMixMatch decimal(18,2) NULL,
    DiscountPWP decimal(18,2) NULL,
    MixDiscount decimal(18,2) NULL,
    DiscountUser decimal(18,2) NULL,
    FreeOneQty int NULL,
    PwpPrice decimal(18,2) NULL,
    PwpAmount decimal(18,2) NULL,
    StkGroupPoints decimal(18,4) NULL,
    StkGroupPointAmount decimal(18,4) NULL,
    MinimumPrice decimal(18,2) NULL,
    PromoPrice decimal(18,2) NULL,
    IsPrint nvarchar(1) NULL,
    Type nvarchar(50) NULL,
    OrderTerminal nvarchar(10) NULL,
    RecNo nvarchar(5) NULL,
    PositionNo int NULL,
    fGSTAmt decimal(18,2) NULL,
    TaxPerc decimal(18,2) NULL,
    DiscQtyIsValue nvarchar(1) NULL,
    Printer int NULL,
    TableNo nvarchar(20) NULL,
    IsCookDone nvarchar(1) NULL,
    RefHoldSales nvarchar(20) NULL,
    RefundQty decimal(18,4) NULL,
    SmCode nvarchar(20) NULL,
    ModifierGroup nvarchar(50) NULL,
    IsDiscPrice nvarchar(max) NULL,
    ItemDiscValue decimal(18,2) NULL,
    CardGroupDiscount decimal(18,2) NULL,
    FreeDiffItemQty decimal(18,4) NULL,
    IsStkGiveFreeDiffItem nvarchar(1) NULL,
    IsFreeDiffItem nvarchar(1) NULL,
    IsRangeDisc nvarchar(1) NULL,
    RangeDiscAmt decimal(18,2) NULL,
    IsRangeDiscPercent nvarchar(1) NULL,
    RangeDiscValue decimal(18,2) NULL,
    RangeDiscNo nvarchar(20) NULL,
    sIsGSTCom nvarchar(1) NULL,
    GSTComAmt decimal(18,2) NULL,
    AcDiscountCode nvarchar(10) NULL,
    NotAllowDiscount nvarchar(1) NULL,
    Reason nvarchar(100) NULL,
    VoidReason nvarchar(100) NULL,
    IsTradeIn nvarchar(1) NULL,
    PriceWGST decimal(18,2) NULL,
    PriceWOGST decimal(18,2) NULL,
    DiscountWGST decimal(18,2) NULL,
    DiscountWOGST decimal(18,2) NULL,
    ItemTotalWGST decimal(18,2) NULL,
    IsGstTaxExc nvarchar(1) NULL,
    AcGstTaxCode nvarchar(10) NULL,
    SumItemTotal float NULL,
    SumUomQty float NULL,
    SumfGSTAmt float NULL,
    PriceInput decimal(18,2) NULL,
    fGstRate decimal(18,4) NULL,
    StockGroup nvarchar(max) NULL,
    PicturePath nvarchar(max) NULL,
    MaxItemNo nvarchar(max) NULL,
    StockDescription nvarchar(max) NULL,
    StockDescription1 nvarchar(max) NULL,
    StockIsSerialNumber nvarchar(1) NULL,
    StockBrand nvarchar(max) NULL,
    DiscountPercent nvarchar(max) NULL,
    IsManualChangedPromo nvarchar(1) NULL,
    MixNoOfItem decimal(18,2) NULL,
    IsPriceExclusive nvarchar(1) NULL,
    ItemBasePoint decimal(18,4) NULL,
    ItemBonusPoint decimal(18,4) NULL,
    SumItemBasePoint decimal(18,4) NULL,
    SumItemBonusPoint decimal(18,4) NULL,
    AcINCardBonusPointPlanMID nvarchar(20) NULL,
    ItemBonusPointMultiplier decimal(18,4) NULL,
    Z001 nvarchar(1) NULL,
    Z001DiscPerQty decimal(18,4) NULL,
    Z001PromoPrice decimal(18,2) NULL,
    Z002 nvarchar(1) NULL,
    Z002DiscPerQty decimal(18,4) NULL,
    Z002PromoPrice decimal(18,2) NULL,
    Z003 nvarchar(1) NULL,
    Z003BuyID nvarchar(20) NULL,
    Z003GetID nvarchar(20) NULL,
    Z003DiscPerQty decimal(18,4) NULL,
    Z003PromoPrice decimal(18,2) NULL,
    Z003PromoQty decimal(18,4) NULL,
    Z004 nvarchar(1) NULL,
    Z004FixDiscAmt decimal(18,2) NULL,
    Z004HighestPromoPrice decimal(18,2) NULL,
    Z004PromoQty decimal(18,4) NULL,
    Z004Tier nvarchar(1) NULL,
    Z004TierDiscPerQty decimal(18,4) NULL,
    Z004TierPromoPrice decimal(18,2) NULL,
    Z004TierPromoQty decimal(18,4) NULL,
    Z005 nvarchar(1) NULL,
    Z005BuyID nvarchar(20) NULL,
    Z005GetID nvarchar(20) NULL,
    Z005DiscPerQty decimal(18,4) NULL,
    Z005PromoPrice decimal(18,2) NULL,
    Z005PromoQty decimal(18,4) NULL,
    Z006 nvarchar(1) NULL,
    Z006BuyID nvarchar(20) NULL,
    Z006GetID nvarchar(20) NULL,
    Z006PromoQty decimal(18,4) NULL,
    ItemPromoQty decimal(18,4) NULL,
    StockPriceGlobal decimal(18,2) NULL,
    StockPriceGlobalTotal decimal(18,2) NULL,
    PromotionType nvarchar(max) NULL,
    PosCost decimal(18,4) NULL,
    Z007 nvarchar(1) NULL,
    Z007FixDiscAmt decimal(18,2) NULL,
    Z008 nvarchar(1) NULL,
    Z008GetID nvarchar(20) NULL,
    Z008DiscPerQty decimal(18,4) NULL,
    Z008PromoPrice decimal(18,2) NULL,
    Z008PromoQty decimal(18,4) NULL,
    Z007Auto nvarchar(1) NULL,
    Z007AutoFixDiscAmt decimal(18,2) NULL,
    Z004GetID nvarchar(20) NULL,
    IsManualDiscount nvarchar(1) NULL,
    IsManualChangePrice nvarchar(1) NULL,
    ItemPriceDefault decimal(18,2) NULL,
    Z006BuyQty decimal(18,4) NULL,
    Z003BuyQty decimal(18,4) NULL,
    POSPrice decimal(18,2) NULL,
    IsRefund nvarchar(1) NULL,
    IsPoisonCCategoryItem nvarchar(max) NULL,
    AcSalesManID nvarchar(255) NULL,
    AcStockId nvarchar(255) NULL,
    AcStockUomId nvarchar(255) NULL,
    StockBarcode nvarchar(255) NULL,
    ItemNotes nvarchar(255) NULL,
    ItemQuantity decimal(18,4) NULL,
    ItemPrice decimal(18,2) NULL,
    ItemDiscount1Amount decimal(18,2) NULL,
    ItemPriceWithGST nvarchar(255) NULL,
    ItemTotalWithGST nvarchar(255) NULL,
    ItemGSTAmount decimal(18,2) NULL,
    IsCookProgress nvarchar(255) NULL,
    KitchenWaitTime int NULL,
    ItemProgressBy nvarchar(255) NULL,
    ItemProgressDate datetime NULL,
    KitchenProgressTime int NULL,
    ItemUndoBy nvarchar(255) NULL,
    ItemUndoDate datetime NULL,
    Qty decimal(18,4) NULL,
    StkPoint1 nvarchar(255) NULL,
    StkPoint2 nvarchar(255) NULL,
    StkPoint3 nvarchar(255) NULL,
    KitchenItemPrintCount int NULL,
    PrintLineNo nvarchar(255) NULL,
    ItemDoneBy nvarchar(255) NULL,
    ItemDoneDate datetime NULL,
    IsModifier nvarchar(255) NULL,
    AcDocumentChannelID nvarchar(255) NULL,
    PrinterGroup nvarchar(255) NULL
)
GO
CREATE TABLE AcCSDBatch (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    ItemDisplaySeq decimal(18,2) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    StockBatchNumber nvarchar(max) NULL,
    ItemQuantity int NULL,
    ItemRemark1 nvarchar(max) NULL,
    ItemRemark2 nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL,
    BatchID nvarchar(max) NULL
)
GO
CREATE TABLE AcCSDCheck (
    DocumentNo nvarchar(max) NULL,
    RecNo int NULL,
    StockID nvarchar(max) NULL,
    Barcode nvarchar(max) NULL,
    Notes nvarchar(max) NULL,
    UOM nvarchar(max) NULL,
    UomQty decimal(18,4) NULL,
    Qty decimal(18,4) NULL,
    Price decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    BaseUom nvarchar(max) NULL,
    ItemAmount decimal(18,2) NULL,
    ItemTotal decimal(18,2) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    PositionNo int NULL
)
GO
CREATE TABLE AcCSDItemBonusPointPlan (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    ItemNoD int NULL,
    AcINCardBonusPointPlanMID nvarchar(max) NULL,
    ItemBonusPointMultiplier decimal(18,4) NULL,
    ItemBonusPointMethod nvarchar(max) NULL,
    ItemBonusPointFixedValue decimal(18,4) NULL
)
GO
CREATE TABLE AcCSDMifare (
    AcCSDMifareID bigint NULL,
    DocumentNo nvarchar(max) NULL,
    TrxType nvarchar(max) NULL,
    ItemNo int NULL,
    AcMifareCardID nvarchar(max) NULL,
    MifareActivateDate datetime NULL,
    MifareActivateNoOfDay int NULL,
    MifareNoOfEntrance int NULL,
    MifareOpenCredit decimal(18,2) NULL,
    MifareCredit decimal(18,2) NULL,
    MifareCreditBalance decimal(18,2) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcCSDPromotionType (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    AcPromotionSettingID nvarchar(max) NULL,
    PromotionPlanID nvarchar(max) NULL,
    PromotionSchID nvarchar(max) NULL,
    PromotionBatchID nvarchar(max) NULL,
    DiscountValue decimal(18,2) NULL,
    AcStockIDVoucher nvarchar(max) NULL,
    AcStockUOMIDVoucher nvarchar(max) NULL,
    VoucherValue decimal(18,2) NULL,
    VoucherNonCoExists nvarchar(max) NULL,
    VoucherRedeemAtSales nvarchar(max) NULL,
    VoucherItemNo nvarchar(max) NULL,
    AcCSDPromotionTypeID nvarchar(max) NULL
)
GO
CREATE TABLE AcCSDSerial (
    SerialID nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    ItemDisplaySeq decimal(18,2) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    StockSerialNumber nvarchar(max) NULL,
    ItemQuantity int NULL,
    ItemRemark1 nvarchar(max) NULL,
    ItemRemark2 nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcCSDStaffMeal (
    IsStkGiveFreeDiffItem nvarchar(1) NULL,
    IsFreeDiffItem nvarchar(1) NULL,
    IsRangeDisc nvarchar(1) NULL,
    RangeDiscAmt decimal(18,2) NULL,
    IsRangeDiscPercent nvarchar(1) NULL,
    RangeDiscValue decimal(18,2) NULL,
    RangeDiscNo nvarchar(20) NULL,
    sIsGSTCom nvarchar(1) NULL,
    GSTComAmt decimal(18,2) NULL,
    NotAllowDiscount nvarchar(1) NULL,
    VoidReason nvarchar(100) NULL,
    DocumentNo nvarchar(20) NULL,
    ItemNo int NULL,
    StockID nvarchar(20) NULL,
    Cost decimal(18,4) NULL,
    Price decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    Notes nvarchar(max) NULL,
    CreateBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(10) NULL,
    EditDate datetime NULL,
    BarCode nvarchar(20) NULL,
    UOM nvarchar(20) NULL,
    UomQty decimal(18,4) NULL,
    StkPointMethod nvarchar(1) NULL,
    IsWeight nvarchar(1) NULL,
    IsPwp nvarchar(1) NULL,
    MixID nvarchar(40) NULL,
    IsSent nvarchar(1) NULL,
    IsStkQty nvarchar(1) NULL,
    IsFreeOne nvarchar(1) NULL,
    FOC nvarchar(1) NULL,
    MinPriceLogin nvarchar(10) NULL,
    ItemAmount decimal(18,2) NULL,
    ItemTotal decimal(18,2) NULL,
    NegativeQtyLogin nvarchar(10) NULL,
    DiscPercent decimal(18,4) NULL,
    DiscountLogin nvarchar(10) NULL,
    StkPoint4 decimal(18,4) NULL,
    StkPoints decimal(18,4) NULL,
    StkPointAmt decimal(18,4) NULL,
    IsWeightItem nvarchar(1) NULL,
    MinimumPrice decimal(18,2) NULL,
    PromoPrice decimal(18,2) NULL,
    StkDiscQty decimal(18,4) NULL,
    StkDiscount decimal(18,2) NULL,
    PwpPrice decimal(18,2) NULL,
    PwpAmount decimal(18,2) NULL,
    DiscountPromo decimal(18,2) NULL,
    DiscountQtyDisc decimal(18,4) NULL,
    DiscountMixMatch decimal(18,2) NULL,
    DiscountPWP decimal(18,2) NULL,
    MixNoOfItem int NULL,
    MixDiscount decimal(18,2) NULL,
    DiscountUser decimal(18,2) NULL,
    FreeOneQty int NULL,
    StkGroupPoints decimal(18,4) NULL,
    StkGroupPointAmount decimal(18,4) NULL,
    TaxPerc decimal(18,2) NULL,
    AcDiscountCode nvarchar(10) NULL,
    Reason nvarchar(100) NULL,
    IsPrint nvarchar(1) NULL,
    Type nvarchar(50) NULL,
    OrderTerminal nvarchar(10) NULL,
    RecNo nvarchar(5) NULL,
    PositionNo int NULL,
    fGSTAmt decimal(18,2) NULL,
    DiscQtyIsValue nvarchar(1) NULL,
    Printer int NULL,
    TableNo nvarchar(20) NULL,
    IsCookDone nvarchar(1) NULL,
    RefHoldSales nvarchar(20) NULL,
    RefundQty decimal(18,4) NULL,
    SmCode nvarchar(20) NULL,
    ModifierGroup nvarchar(50) NULL,
    IsDiscPrice nvarchar(1) NULL,
    ItemDiscValue decimal(18,2) NULL,
    CardGroupDiscount decimal(18,2) NULL,
    FreeDiffItemQty decimal(18,4) NULL,
    IsCookProgress nvarchar(255) NULL
)
GO
CREATE TABLE AcCSDStockRemark (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    AcStockRemarkTemplateMID nvarchar(max) NULL,
    AcStockRemarkTemplateDID nvarchar(max) NULL,
    ParamValue decimal(18,2) NULL
)
GO
CREATE TABLE AcCSDThemeParkTicketQR (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    RecordID int NULL,
    HashInput nvarchar(max) NULL,
    HashOutput nvarchar(max) NULL,
    CheckSum nvarchar(max) NULL,
    OutputQR nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcCshCnt (
    Qty02 int NULL,
    Qty01 int NULL,
    Qty005 int NULL,
    Qty001 int NULL,
    Amt100 decimal(18,2) NULL,
    Amt50 decimal(18,2) NULL,
    Amt10 decimal(18,2) NULL,
    Amt5 decimal(18,2) NULL,
    Amt2 decimal(18,2) NULL,
    Amt1 decimal(18,2) NULL,
    Amt05 decimal(18,2) NULL,
    Amt02 decimal(18,2) NULL,
    Amt01 decimal(18,2) NULL,
    Amt005 decimal(18,2) NULL,
    Amt001 decimal(18,2) NULL,
    CountTotal decimal(18,2) NULL,
    OpeningAmt decimal(18,2) NULL,
    CashIn decimal(18,2) NULL,
    CashOut decimal(18,2) NULL,
    TotalSales decimal(18,2) NULL,
    Balance decimal(18,2) NULL,
    Amt20 decimal(18,2) NULL,
    Qty20 int NULL,
    CashDeposit decimal(18,2) NULL,
    CardDeposit decimal(18,2) NULL,
    CardReceived decimal(18,2) NULL,
    OtherDeposit decimal(18,2) NULL,
    OtherReceived decimal(18,2) NULL,
    SumCash decimal(18,2) NULL,
    SumOther decimal(18,2) NULL,
    CashReceived decimal(18,2) NULL,
    StartDateTime datetime NULL,
    EndDateTime datetime NULL,
    BankChargesCash decimal(18,2) NULL,
    Counter nvarchar(40) NULL,
    IsSync nvarchar(1) NULL,
    AmtVoucher decimal(18,2) NULL,
    AmtCoupon decimal(18,2) NULL,
    DocumentNo nvarchar(20) NULL,
    DocumentTime datetime NULL,
    CashierId nvarchar(10) NULL,
    Terminal nvarchar(10) NULL,
    DocumentDate datetime NULL,
    Qty100 int NULL,
    Qty50 int NULL,
    Qty10 int NULL,
    Qty5 int NULL,
    Qty2 int NULL,
    Qty1 int NULL,
    Qty05 int NULL,
    AmtCardMaster decimal(18,2) NULL,
    AmtCardVisa decimal(18,2) NULL,
    AmtCardOther decimal(18,2) NULL,
    TotalVoucher decimal(18,2) NULL,
    TotalCoupon decimal(18,2) NULL,
    TotalCardVisa decimal(18,2) NULL,
    TotalCardMaster decimal(18,2) NULL,
    TotalCardOther decimal(18,2) NULL,
    NetTotal decimal(18,2) NULL,
    TotalCashCollect decimal(18,2) NULL,
    Type nvarchar(10) NULL,
    IsClosed nvarchar(1) NULL,
    DefaultType nvarchar(50) NULL,
    CentBalance decimal(18,2) NULL,
    BankChargesCard decimal(18,2) NULL,
    TotalCardCollect decimal(18,2) NULL,
    TotalOtherCollect decimal(18,2) NULL,
    DepositCash decimal(18,2) NULL,
    DepositCard decimal(18,2) NULL,
    DepositOther decimal(18,2) NULL,
    PreviousDeposit decimal(18,2) NULL,
    ShiftNo nvarchar(20) NULL,
    Cash nvarchar(255) NULL
)
GO
CREATE TABLE AcCshCntD (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL,
    Value nvarchar(max) NULL,
    Qty decimal(18,4) NULL,
    QtyValue decimal(18,4) NULL
)
GO
CREATE TABLE AcCshCntOpenCounterD (
    DocumentNo nvarchar(255) NULL,
    Value decimal(18,2) NULL,
    Qty decimal(18,4) NULL,
    QtyValue decimal(18,4) NULL,
    Description nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL,
    Code nvarchar(255) NULL
)
GO
CREATE TABLE AcCshCntOpenCounterM (
    CountTotal decimal(18,2) NULL,
    DocumentNo nvarchar(255) NULL,
    DocumentTime datetime NULL,
    DocumentDate datetime NULL,
    IsSync nvarchar(255) NULL,
    CashierId nvarchar(255) NULL
)
GO
CREATE TABLE AcCshInOut (
    DocumentNo nvarchar(max) NULL,
    DocumentDate datetime NULL,
    DocumentTime datetime NULL,
    CashierId nvarchar(max) NULL,
    SupervisorId nvarchar(max) NULL,
    Amount decimal(18,2) NULL,
    CshInOut nvarchar(max) NULL,
    Terminal nvarchar(max) NULL,
    Notes nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Counter nvarchar(max) NULL,
    IsSync nvarchar(max) NULL,
    Id nvarchar(255) NULL
)
GO
CREATE TABLE AcOutOfStock (
    BarCode nvarchar(20) NULL
)
GO
CREATE TABLE AcCSM (
    PointMethod nvarchar(1) NULL,
    PointAmount decimal(18,4) NULL,
    AllowPoint nvarchar(1) NULL,
    UploadDate datetime NULL,
    SupervisorLogin nvarchar(10) NULL,
    IsVoidSync nvarchar(1) NULL,
    TermID nvarchar(20) NULL,
    JobNo nvarchar(10) NULL,
    DeleteLogin nvarchar(10) NULL,
    Point4 decimal(18,4) NULL,
    VoidLogin nvarchar(10) NULL,
    DiscountLogin nvarchar(10) NULL,
    ItemDiscount decimal(18,2) NULL,
    NetAmount decimal(18,2) NULL,
    PointExcludeDiscount nvarchar(1) NULL,
    PointCollect decimal(18,4) NULL,
    Status nvarchar(1) NULL,
    Points decimal(18,4) NULL,
    Pax int NULL,
    ReceiptNo nvarchar(20) NULL,
    IsHold nvarchar(1) NULL,
    CentBalance decimal(18,2) NULL,
    TableOriginal nvarchar(20) NULL,
    Entertainment decimal(18,2) NULL,
    RefHoldSales nvarchar(20) NULL,
    RefundReceiptNo nvarchar(20) NULL,
    deposit decimal(18,2) NULL DEFAULT 0,
    DepositCash decimal(18,2) NULL,
    DepositCard decimal(18,2) NULL,
    DepositOther decimal(18,2) NULL,
    AcDiscountCode nvarchar(max) NULL,
    Reason nvarchar(100) NULL,
    NetAmtWithCentBalance nvarchar(max) NULL,
    IsDepositTransaction nvarchar(1) NULL,
    DepositCollectionDate datetime NULL,
    IsDepositVoid nvarchar(1) NULL,
    DepositRemark nvarchar(max) NULL,
    IsDepositRefund nvarchar(1) NULL,
    TotalQty decimal(18,4) NULL,
    InCardNo nvarchar(20) NULL,
    InCardName nvarchar(100) NULL,
    InCardOpenPointBalance int NULL,
    InCardPointBalance int NULL,
    InCardAmountAvailable decimal(18,2) NULL,
    InCardSaleApprovalNo nvarchar(20) NULL,
    InCardPointCollect int NULL,
    InCardRedeemApprovalNo nvarchar(20) NULL,
    InCardRedeemAmount decimal(18,2) NULL,
    InCardPointRedeem int NULL,
    IsGSTReg nvarchar(1) NULL,
    fGSTAmt decimal(18,2) NULL,
    fGSTAmtExc decimal(18,2) NULL,
    Tax1fGSTAmt decimal(18,2) NULL,
    Tax1WGST decimal(18,2) NULL,
    Tax1WOGST decimal(18,2) NULL,
    fGSTAmtDep decimal(18,2) NULL,
    IsTax1CompoundTax nvarchar(1) NULL,
    Tax1AcGstTaxCode nvarchar(10) NULL,
    fGstRate decimal(18,4) NULL,
    TotalGstAmt nvarchar(max) NULL,
    InCardOpenCreditBalance decimal(18,2) NULL,
    CustomerName nvarchar(100) NULL,
    IncardRemark1 nvarchar(100) NULL,
    IncardRemark2 nvarchar(100) NULL,
    IsEnableSVT nvarchar(1) NULL,
    IsEnableSLT nvarchar(1) NULL,
    ParcelHandlingMethod nvarchar(20) NULL,
    POSMallCustCardNo nvarchar(50) NULL,
    POSMallCustMobile nvarchar(50) NULL,
    AcReferralID nvarchar(20) NULL,
    InCard_MXP decimal(18,2) NULL,
    InCard_OXP decimal(18,2) NULL,
    InCard_BXP decimal(18,2) NULL,
    TotalItemBasePoint decimal(18,4) NULL,
    DocumentNo nvarchar(20) NULL,
    CardID nvarchar(20) NULL,
    DocumentDate datetime NULL,
    SalesPerson nvarchar(20) NULL,
    Area nvarchar(20) NULL,
    ShipVia nvarchar(20) NULL,
    ShipAttention nvarchar(100) NULL,
    ShipAddress1 nvarchar(300) NULL,
    ShipAddress2 nvarchar(300) NULL,
    ShipAddress3 nvarchar(100) NULL,
    ShipAddress4 nvarchar(100) NULL,
    ShipTel1 nvarchar(100) NULL,
    ShipTel2 nvarchar(100) NULL,
    Amount decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    Tax decimal(18,2) NULL,
    Remark nvarchar(100) NULL,
    CreateBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(10) NULL,
    EditDate datetime NULL,
    Counter nvarchar(40) NULL,
    IsSync nvarchar(1) NULL,
    Terminal nvarchar(10) NULL,
    Cash decimal(18,2) NULL,
    Cashier nvarchar(10) NULL,
    Change decimal(18,2) NULL,
    AmountChange decimal(18,2) NULL,
    DocumentTime datetime NULL,
    Card decimal(18,2) NULL,
    Other decimal(18,2) NULL,
    CardNo nvarchar(20) NULL,
    BankCharges decimal(18,2) NULL,
    ApprovalCode nvarchar(50) NULL,
    CardType nvarchar(20) NULL,
    CardAccount nvarchar(10) NULL,
    TableNo nvarchar(20) NULL,
    Tax1 decimal(18,2) NULL,
    BankChargesType nvarchar(5) NULL,
    Void nvarchar(1) NULL,
    TotalItemBonusPoint decimal(18,4) NULL,
    Point1 decimal(18,4) NULL,
    Point2 decimal(18,4) NULL,
    Point3 decimal(18,4) NULL,
    IsStaffPurchase nvarchar(1) NULL,
    StaffPurchaseLimitLogin nvarchar(10) NULL,
    MAPPurchaseLimit decimal(18,2) NULL,
    MAPPercent decimal(18,4) NULL,
    MAPAmountTotal decimal(18,2) NULL,
    IsQuotation nvarchar(1) NULL,
    DepositVoidDate datetime NULL,
    AcINCardPackageID nvarchar(20) NULL,
    IsCouponAwardDisable nvarchar(1) NULL,
    IsExchangeTransaction nvarchar(1) NULL,
    DepositNo nvarchar(20) NULL,
    Tam8NnEvcWdiMewb nvarchar(max) NULL,
    InCardIsUploadFailed nvarchar(1) NULL,
    InCardUploadFailedLog nvarchar(100) NULL,
    IsUpload nvarchar(1) NULL,
    Type nvarchar(50) NULL,
    IsPrinted nvarchar(1) NULL,
    PrintCount int NULL,
    HoldPrintCount int NULL,
    TableSection nvarchar(5) NULL,
    TerminalHold nvarchar(50) NULL,
    OrderSeq int NULL,
    IsExportCSV nvarchar(1) NULL,
    ReSync nvarchar(1) NULL,
    IsPDASync nvarchar(1) NULL,
    IsGSTFullTaxInv nvarchar(1) NULL,
    OrderStatus nvarchar(50) NULL,
    SolvaDexOrderID nvarchar(50) NULL,
    SolvaDexPaymentStatus nvarchar(20) NULL,
    Email nvarchar(100) NULL,
    AcDocumentChannelID nvarchar(20) NULL,
    AcDocumentChannelOrderID nvarchar(50) NULL,
    ReferralID nvarchar(20) NULL,
    AcVendorChannelID nvarchar(100) NULL,
    AcLocationId nvarchar(255) NULL,
    AcSalesmanID nvarchar(255) NULL,
    AcCustomerID nvarchar(255) NULL,
    EInvoiceRegName_Buyer nvarchar(255) NULL,
    EInvoiceRegTIN_Buyer nvarchar(255) NULL,
    EInvoiceRegNumber_Buyer nvarchar(255) NULL,
    EInvoiceBuyerIsMalaysian nvarchar(255) NULL,
    EInvoiceBuyerRegType nvarchar(255) NULL,
    EInvoiceBuyerRegNumber_NRIC nvarchar(255) NULL,
    EInvoiceBuyerRegNumber_PASSPORT nvarchar(255) NULL,
    EInvoiceBuyerRegNumber_BRN nvarchar(255) NULL,
    EInvoiceBuyerRegNumber_ARMY nvarchar(255) NULL,
    EInvoiceRegSSTNumber_Buyer nvarchar(255) NULL,
    EInvoiceRegEmail_Buyer nvarchar(255) NULL,
    EInvoiceAddressLine0_Buyer nvarchar(255) NULL,
    EInvoiceAddressLine1_Buyer nvarchar(255) NULL,
    EInvoiceAddressLine2_Buyer nvarchar(255) NULL,
    EInvoiceAddressPostalZone_Buyer nvarchar(255) NULL,
    EInvoiceAddressCityName_Buyer nvarchar(255) NULL,
    AcEInvoiceAddressStateID_Buyer nvarchar(255) NULL,
    AcEInvoiceAddressCountryID_Buyer nvarchar(255) NULL,
    EInvoiceRegContactNumber_Buyer nvarchar(255) NULL,
    EInvoiceShippingRecipientRegType nvarchar(255) NULL,
    AcEInvoiceDocumentFlowID nvarchar(255) NULL,
    AcEInvoiceDocumentStatusID nvarchar(255) NULL,
    AcEInvoiceDocumentOverallStatusID nvarchar(255) NULL,
    EInvoiceValidationLink nvarchar(255) NULL,
    EInvoiceSubmissionUUID nvarchar(255) NULL,
    EInvoiceValidationUUID nvarchar(255) NULL,
    EInvoiceValidationDateTime datetime NULL,
    EInvoiceValidationDate datetime NULL,
    EinvoiceDate datetime NULL,
    EInvoiceDateTime datetime NULL,
    Log nvarchar(255) NULL,
    RetrieveByTerminal nvarchar(255) NULL,
    Shoppe2GoOrderID nvarchar(255) NULL,
    InCardCredit nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMCheck (
    DocumentNo nvarchar(max) NULL,
    RefDocNo nvarchar(max) NULL,
    DocumentDate datetime NULL,
    CashierID nvarchar(max) NULL,
    SalesPerson nvarchar(max) NULL,
    CardID nvarchar(max) NULL,
    Counter nvarchar(max) NULL,
    Terminal nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    IsSync nvarchar(max) NULL,
    IsRecovered nvarchar(max) NULL
)
GO
CREATE TABLE AcCSMCouponAward (
    DocumentNo nvarchar(255) NULL,
    IsAward nvarchar(255) NULL,
    AwardVoucherCode nvarchar(255) NULL,
    AwardStatus nvarchar(255) NULL,
    AwardStatusMessage nvarchar(255) NULL,
    AwardRequestMessage nvarchar(255) NULL,
    AwardResponseMessage nvarchar(255) NULL,
    AwardProcessLog nvarchar(255) NULL,
    AwardBy nvarchar(255) NULL,
    AwardDate datetime NULL,
    AwardDateTime datetime NULL,
    ItemNo nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMDeposit (
    DocumentDate datetime NULL,
    DocumentNo nvarchar(255) NULL,
    IsDepositTransaction nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMFullTaxInv (
    GSTFullTaxInvCompanyName nvarchar(255) NULL,
    GSTFullTaxInvCompanyAddress nvarchar(255) NULL,
    GSTFullTaxInvCompanyBRN nvarchar(255) NULL,
    Documentno nvarchar(255) NULL,
    Createby nvarchar(255) NULL,
    CreateDate datetime NULL,
    LastPrintBy nvarchar(255) NULL,
    LastPrintDate datetime NULL,
    PrintCount int NULL,
    IsSync nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMInCardPrePaidTrx (
    DocumentNo nvarchar(max) NULL,
    InCardTrxType nvarchar(max) NULL,
    InCardNo nvarchar(max) NULL,
    InCardOpenCredit decimal(18,2) NULL,
    InCardCredit decimal(18,2) NULL,
    InCardCreditBalance decimal(18,2) NULL,
    InCardCreditApprovalNo nvarchar(max) NULL
)
GO
CREATE TABLE AcCSMInCardStampTrx (
    DocumentNo nvarchar(max) NULL,
    InCardTrxType nvarchar(max) NULL,
    InCardNo nvarchar(max) NULL,
    InCardOpenStamp nvarchar(max) NULL,
    InCardStamp nvarchar(max) NULL,
    InCardStampBalance nvarchar(max) NULL,
    InCardStampApprovalNo nvarchar(max) NULL,
    AcIncardStampId nvarchar(max) NULL,
    InCardStampFailedUpload nvarchar(max) NULL
)
GO
CREATE TABLE AcCSMMifareTrx (
    DocumentNo nvarchar(max) NULL,
    MifareTrxType nvarchar(max) NULL,
    MifareCardNo nvarchar(max) NULL,
    MifareOpenValue decimal(18,2) NULL,
    MifareOriginalDataValue nvarchar(max) NULL,
    MifareValue decimal(18,2) NULL,
    MifareUpdatedDataValue nvarchar(max) NULL,
    MifareBalanceValue decimal(18,2) NULL
)
GO
CREATE TABLE AcCSMOnlineOrder (
    DocumentNo nvarchar(20) NULL,
    CardID nvarchar(20) NULL,
    DocumentDate datetime NULL,
    SalesPerson nvarchar(20) NULL,
    Area nvarchar(10) NULL,
    ShipVia nvarchar(20) NULL,
    ShipAttention nvarchar(100) NULL,
    ShipAddress1 nvarchar(100) NULL,
    ShipAddress2 nvarchar(50) NULL,
    ShipAddress3 nvarchar(100) NULL,
    ShipAddress4 nvarchar(100) NULL,
    ShipTel1 nvarchar(100) NULL,
    ShipTel2 nvarchar(100) NULL,
    Amount decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    Tax decimal(18,2) NULL,
    Remark nvarchar(100) NULL,
    CreateBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(10) NULL,
    EditDate datetime NULL,
    Counter nvarchar(40) NULL,
    IsSync nvarchar(1) NULL,
    Terminal nvarchar(10) NULL,
    Cash decimal(18,2) NULL,
    Cashier nvarchar(10) NULL,
    TotalQty decimal(18,4) NULL,
    Change decimal(18,2) NULL,
    DocumentTime datetime NULL,
    Card decimal(18,2) NULL,
    Other decimal(18,2) NULL,
    CardNo nvarchar(20) NULL,
    BankCharges decimal(18,2) NULL,
    ApprovalCode nvarchar(20) NULL,
    CardType nvarchar(100) NULL,
    CardAccount nvarchar(10) NULL,
    TableNo nvarchar(20) NULL,
    Tax1 decimal(18,2) NULL,
    BankChargesType nvarchar(5) NULL,
    Point1 decimal(18,4) NULL,
    Point2 decimal(18,4) NULL,
    Point3 decimal(18,4) NULL,
    PointMethod nvarchar(1) NULL,
    Points decimal(18,4) NULL,
    PointAmount decimal(18,4) NULL,
    AllowPoint nvarchar(1) NULL,
    UploadDate datetime NULL,
    PointExcludeDiscount nvarchar(1) NULL,
    SupervisorLogin nvarchar(10) NULL,
    Void nvarchar(1) NULL,
    IsVoidSync nvarchar(1) NULL,
    TermID nvarchar(10) NULL,
    JobNo nvarchar(10) NULL,
    DeleteLogin nvarchar(10) NULL,
    Point4 decimal(18,4) NULL,
    VoidLogin nvarchar(10) NULL,
    DiscountLogin nvarchar(10) NULL,
    ItemDiscount decimal(18,2) NULL,
    NetAmount decimal(18,2) NULL,
    PointCollect decimal(18,4) NULL,
    Status nvarchar(1) NULL,
    Pax int NULL,
    Type nvarchar(50) NULL,
    ReceiptNo nvarchar(20) NULL,
    IsHold nvarchar(1) NULL,
    CentBalance decimal(18,2) NULL,
    IsPrinted nvarchar(1) NULL,
    TableOriginal nvarchar(20) NULL,
    PrintCount int NULL,
    HoldPrintCount int NULL,
    Entertainment decimal(18,2) NULL,
    RefHoldSales nvarchar(20) NULL,
    RefundReceiptNo nvarchar(20) NULL,
    TableSection nvarchar(5) NULL,
    deposit decimal(18,2) NULL,
    TerminalHold nvarchar(50) NULL,
    OrderSeq int NULL,
    IsExportCSV nvarchar(1) NULL,
    DepositCash decimal(18,2) NULL,
    DepositCard decimal(18,2) NULL,
    DepositOther decimal(18,2) NULL,
    DepositNo nvarchar(20) NULL,
    ReSync nvarchar(1) NULL,
    IsPDASync nvarchar(1) NULL,
    AcDiscountCode nvarchar(10) NULL,
    Reason nvarchar(100) NULL,
    FBTotal decimal(18,2) NULL,
    KTotal decimal(18,2) NULL,
    IsDepositTransaction nvarchar(1) NULL,
    DepositCollectionDate datetime NULL,
    IsDepositVoid nvarchar(1) NULL,
    DepositRemark nvarchar(max) NULL,
    IsDepositRefund nvarchar(1) NULL,
    InCardNo nvarchar(20) NULL,
    InCardName nvarchar(50) NULL,
    InCardOpenPointBalance int NULL,
    InCardPointCollect int NULL,
    InCardPointBalance int NULL,
    InCardAmountAvailable decimal(18,2) NULL,
    InCardSaleApprovalNo nvarchar(20) NULL,
    InCardRedeemApprovalNo nvarchar(20) NULL,
    InCardRedeemAmount decimal(18,2) NULL,
    InCardPointRedeem int NULL,
    IsGSTReg nvarchar(1) NULL,
    fGSTAmt decimal(18,2) NULL,
    fGSTAmtExc decimal(18,2) NULL,
    Tax1fGSTAmt decimal(18,2) NULL,
    Tax1WGST decimal(18,2) NULL,
    Tax1WOGST decimal(18,2) NULL,
    fGSTAmtDep decimal(18,2) NULL,
    IsTax1CompoundTax nvarchar(1) NULL,
    Tax1AcGstTaxCode nvarchar(20) NULL,
    fGstRate decimal(18,4) NULL,
    IsGSTFullTaxInv nvarchar(1) NULL,
    InCardOpenCreditBalance decimal(18,2) NULL,
    CustomerName nvarchar(100) NULL,
    OrderStatus nvarchar(50) NULL,
    SolvaDexOrderID nvarchar(50) NULL,
    SolvaDexPaymentStatus nvarchar(20) NULL,
    PaymentMethod nvarchar(50) NULL,
    DeliveryType nvarchar(50) NULL,
    DriverType nvarchar(50) NULL,
    DeliveryOrderNo nvarchar(30) NULL,
    PreferredSlot nvarchar(20) NULL,
    NextDayDelivery bit NULL,
    MemberCardNumber nvarchar(100) NULL,
    ShippingAddress1 nvarchar(256) NULL,
    ShippingAddress2 nvarchar(256) NULL,
    City nvarchar(100) NULL,
    PostCode nvarchar(20) NULL,
    State nvarchar(20) NULL,
    Email nvarchar(100) NULL,
    AcDocumentChannelID nvarchar(20) NULL,
    AcDocumentChannelOrderID nvarchar(50) NULL,
    IncardRemark1 nvarchar(100) NULL,
    IncardRemark2 nvarchar(100) NULL,
    IsEnableSVT nvarchar(1) NULL,
    IsEnableSLT nvarchar(1) NULL,
    InCardIsUploadFailed nvarchar(1) NULL,
    InCardUploadFailedLog nvarchar(100) NULL,
    IsConvertFromExpressDelivery nvarchar(1) NULL,
    VerificationCode nvarchar(50) NULL,
    Tam8NnEvcWdiMewb nvarchar(max) NULL
)
GO
CREATE TABLE AcCSMPayment (
    DocumentNo nvarchar(max) NULL,
    AcPaymentCode nvarchar(max) NULL,
    Amount decimal(18,2) NULL,
    CardNo nvarchar(max) NULL,
    ApprovalCode nvarchar(max) NULL,
    BankCharges decimal(18,2) NULL,
    ItemNo int NULL,
    BankName nvarchar(max) NULL,
    CardName nvarchar(max) NULL,
    PaymentType nvarchar(max) NULL,
    AcPaymentDesc nvarchar(max) NULL,
    DepositNo nvarchar(max) NULL,
    DepositTime datetime NULL,
    DepositDate datetime NULL,
    Createby nvarchar(max) NULL,
    EwalletPaymentType nvarchar(max) NULL,
    AcStockIDVoucher nvarchar(max) NULL,
    AcStockUOMIDVoucher nvarchar(max) NULL,
    PaymentInfoDesc nvarchar(max) NULL,
    Terminal nvarchar(max) NULL,
    CshInOut nvarchar(255) NULL,
    AcPayment nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMPaymentDeposit (
    DocumentNo nvarchar(255) NULL,
    AcPaymentCode nvarchar(255) NULL,
    Amount decimal(18,2) NULL,
    DepositDate datetime NULL
)
GO
CREATE TABLE AcCSMPaymentLog (
    DepositNo nvarchar(255) NULL,
    DocumentNo nvarchar(255) NULL,
    PaymentType nvarchar(255) NULL,
    CardNo nvarchar(255) NULL,
    ApprovalCode nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL,
    AcPaymentCode nvarchar(255) NULL,
    Amount decimal(18,2) NULL,
    BankCharges decimal(18,2) NULL,
    BankName nvarchar(255) NULL,
    CardName nvarchar(255) NULL,
    AcPaymentDesc nvarchar(255) NULL,
    DepositTime datetime NULL,
    DepositDate datetime NULL,
    Createby nvarchar(255) NULL,
    EwalletPaymentType nvarchar(255) NULL,
    AcStockIDVoucher nvarchar(255) NULL,
    AcStockUOMIDVoucher nvarchar(255) NULL,
    PaymentInfoDesc nvarchar(255) NULL,
    Terminal nvarchar(255) NULL,
    AcPayment nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMPaymentSettle (
    TransactionNumber nvarchar(255) NULL,
    Amount decimal(18,2) NULL,
    ApprovalCode nvarchar(255) NULL,
    AcPaymentCode nvarchar(255) NULL,
    CardNo nvarchar(255) NULL,
    CardName nvarchar(255) NULL,
    PaymentVendorType nvarchar(255) NULL,
    Status nvarchar(255) NULL,
    DocumentNo nvarchar(255) NULL,
    PaymentVendor nvarchar(255) NULL,
    TRACENO nvarchar(255) NULL,
    MerchantId nvarchar(255) NULL,
    InternalReferenceNo nvarchar(255) NULL,
    VendorReferenceNo nvarchar(255) NULL,
    TransactionDate datetime NULL,
    CreateBy nvarchar(255) NULL,
    CardType nvarchar(255) NULL,
    TransactionType nvarchar(255) NULL,
    TID nvarchar(255) NULL,
    TransactionOrderNumber nvarchar(255) NULL,
    MID nvarchar(255) NULL,
    ApplAID nvarchar(255) NULL,
    ApplName nvarchar(255) NULL,
    SignatureRequired nvarchar(255) NULL,
    IsPrintCustomerCopy nvarchar(255) NULL,
    QRTransactionID nvarchar(255) NULL,
    QRHostRetrievalRefNo nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMPaymentVoucher (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    AcIncardVoucherPlanMID nvarchar(max) NULL,
    VoucherCode nvarchar(max) NULL,
    BonusBuyNumber nvarchar(max) NULL,
    BonusBuyDescription nvarchar(max) NULL,
    VType nvarchar(max) NULL,
    VoucherValue decimal(18,2) NULL,
    VoucherUnit nvarchar(max) NULL,
    MaxQuantityRedeem int NULL,
    InputMaxDiscount decimal(18,2) NULL,
    IsAutoAppliedtoPayment nvarchar(max) NULL,
    CreateDate datetime NULL,
    CreateBy nvarchar(max) NULL,
    IsSync nvarchar(max) NULL
)
GO
CREATE TABLE AcCSMRazerDirectPaymentLink (
    DocumentNo nvarchar(255) NULL,
    PaymentLinkExpiredDateTime datetime NULL,
    paymentstatus nvarchar(255) NULL,
    EditDate datetime NULL,
    EditBy nvarchar(255) NULL,
    invoiceId nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL,
    AcTerminalID nvarchar(255) NULL,
    AcPersonalID nvarchar(255) NULL,
    PaymentLink nvarchar(255) NULL,
    SmsSendStatus nvarchar(255) NULL,
    ErrorCode nvarchar(255) NULL,
    ErrorDescription nvarchar(255) NULL,
    MsgID nvarchar(255) NULL,
    ResponseChecksum nvarchar(255) NULL,
    PaymentLinkCreatedDateTime datetime NULL,
    PaymentAmount decimal(18,2) NULL,
    IsSync nvarchar(255) NULL,
    ResponseJson nvarchar(255) NULL,
    CreateDate datetime NULL,
    CreateBy nvarchar(255) NULL,
    Error nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMRazerMerchantServices (
    DocumentNo nvarchar(20) NULL,
    RMSCategory nvarchar(20) NULL,
    AcRazerMerchantServiceID nvarchar(40) NULL,
    AcStockID nvarchar(20) NULL,
    AcStockUOMID nvarchar(20) NULL,
    RMSProductCode nvarchar(20) NULL,
    ReferenceNo nvarchar(50) NULL,
    BillReferenceNo1 nvarchar(100) NULL,
    BillReferenceNo2 nvarchar(100) NULL,
    BillReferenceNo3 nvarchar(100) NULL,
    BillReferenceNo4 nvarchar(100) NULL,
    BillAccount nvarchar(200) NULL,
    BillAmount decimal(18,2) NULL,
    RMSAuthToken nvarchar(100) NULL,
    RMSOrderID nvarchar(100) NULL,
    ReloadSerialNo nvarchar(100) NULL,
    ReloadEncryptedPin nvarchar(100) NULL,
    RMSInstruction nvarchar(max) NULL,
    ExpiryDate datetime NULL,
    TrxDateTime datetime NULL,
    TrxStatus nvarchar(10) NULL,
    IsPrinted nvarchar(1) NULL,
    TNGStartPurse decimal(18,2) NULL,
    TNGEndPurse decimal(18,2) NULL,
    y nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMStaffMeal (
    DocumentNo nvarchar(20) NULL,
    CardID nvarchar(50) NULL,
    DocumentDate datetime NULL,
    SalesPerson nvarchar(20) NULL,
    Area nvarchar(10) NULL,
    ShipVia nvarchar(20) NULL,
    ShipAttention nvarchar(10) NULL,
    Amount decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    Tax decimal(18,2) NULL,
    Remark nvarchar(100) NULL,
    CreateBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(10) NULL,
    EditDate datetime NULL,
    Counter nvarchar(40) NULL,
    IsSync nvarchar(1) NULL,
    Terminal nvarchar(10) NULL,
    Cash decimal(18,2) NULL,
    Cashier nvarchar(10) NULL,
    Change decimal(18,2) NULL,
    DocumentTime datetime NULL,
    Card decimal(18,2) NULL,
    Other decimal(18,2) NULL,
    CardNo nvarchar(20) NULL,
    BankCharges decimal(18,2) NULL,
    ApprovalCode nvarchar(20) NULL,
    CardType nvarchar(20) NULL,
    CardAccount nvarchar(10) NULL,
    TableNo nvarchar(20) NULL,
    Tax1 decimal(18,2) NULL,
    BankChargesType nvarchar(5) NULL,
    PointMethod nvarchar(1) NULL,
    Points decimal(18,4) NULL,
    PointAmount decimal(18,4) NULL,
    AllowPoint nvarchar(1) NULL,
    UploadDate datetime NULL,
    PointExcludeDiscount nvarchar(1) NULL,
    SupervisorLogin nvarchar(10) NULL,
    Void nvarchar(1) NULL,
    IsVoidSync nvarchar(1) NULL,
    TermID nvarchar(20) NULL,
    JobNo nvarchar(10) NULL,
    DeleteLogin nvarchar(10) NULL,
    Point4 decimal(18,4) NULL,
    VoidLogin nvarchar(10) NULL,
    DiscountLogin nvarchar(10) NULL,
    ItemDiscount decimal(18,2) NULL,
    NetAmount decimal(18,2) NULL,
    PointCollect decimal(18,4) NULL,
    Status nvarchar(1) NULL,
    Pax int NULL,
    CentBalance decimal(18,2) NULL,
    RefundReceiptNo nvarchar(20) NULL,
    AcDiscountCode nvarchar(10) NULL,
    Reason nvarchar(100) NULL,
    ShipAddress1 nvarchar(50) NULL,
    ShipAddress2 nvarchar(50) NULL,
    ShipAddress3 nvarchar(50) NULL,
    ShipAddress4 nvarchar(50) NULL,
    ShipTel1 nvarchar(20) NULL,
    ShipTel2 nvarchar(20) NULL,
    TotalQty decimal(18,4) NULL,
    Point1 decimal(18,4) NULL,
    Point2 decimal(18,4) NULL,
    Point3 decimal(18,4) NULL,
    Type nvarchar(50) NULL,
    ReSync nvarchar(1) NULL,
    ReceiptNo nvarchar(20) NULL,
    IsHold nvarchar(1) NULL,
    IsPrinted nvarchar(1) NULL,
    TableOriginal nvarchar(20) NULL,
    PrintCount int NULL,
    HoldPrintCount int NULL,
    Entertainment decimal(18,2) NULL,
    RefHoldSales nvarchar(20) NULL,
    TableSection nvarchar(5) NULL,
    deposit decimal(18,2) NULL,
    TerminalHold nvarchar(50) NULL,
    OrderSeq int NULL,
    IsExportCSV nvarchar(1) NULL,
    DepositCash decimal(18,2) NULL,
    DepositCard decimal(18,2) NULL,
    DepositOther decimal(18,2) NULL,
    DepositNo nvarchar(20) NULL,
    IsPDASync nvarchar(1) NULL,
    userId nvarchar(10) NULL,
    NetAmtWithCentBalance nvarchar(max) NULL,
    Login nvarchar(255) NULL,
    Log nvarchar(255) NULL
)
GO
CREATE TABLE AcCSMSurveyResult (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    AcSurveyCampaignID nvarchar(max) NULL,
    AcSurveyTemplateMID nvarchar(max) NULL,
    AcSurveyQuestionID nvarchar(max) NULL,
    AcSurveyAnswerID nvarchar(max) NULL,
    SurveyQuestion nvarchar(max) NULL,
    SurveyAnswer nvarchar(max) NULL,
    SurveyStartDate datetime NULL,
    SurveyEndDate datetime NULL
)
GO
CREATE TABLE AcCustomer (
    MemberPointBalance decimal(18,4) NULL,
    AcCustomerID nvarchar(255) NULL,
    AcCustomerName nvarchar(255) NULL,
    MemberNo nvarchar(255) NULL,
    BillingAddress1 nvarchar(255) NULL,
    BillingAddress2 nvarchar(255) NULL,
    BillingAddress3 nvarchar(255) NULL,
    BillingAddress4 nvarchar(255) NULL,
    BillingTel1 nvarchar(255) NULL,
    BillingTel2 nvarchar(255) NULL,
    BillingFax1 nvarchar(255) NULL,
    MemberJoinDate datetime NULL,
    MemberExpireDate datetime NULL
)
GO
CREATE TABLE AcDatabase (
    DatabaseName nvarchar(max) NULL,
    BackupPath nvarchar(max) NULL
)
GO
CREATE TABLE AcDefAcc (
    DefaultCardId nvarchar(20) NULL,
    PwpGrp1 nvarchar(10) NULL,
    PwpGrp2 nvarchar(10) NULL,
    PwpGrp3 nvarchar(10) NULL,
    AllowPoint nvarchar(1) NULL,
    IsPointExcludeDisc nvarchar(1) NULL,
    PointExcludeDiscount nvarchar(1) NULL,
    Points decimal(18,4) NULL,
    PointAmount decimal(18,4) NULL,
    FastPay1 decimal(18,2) NULL,
    FastPay2 decimal(18,2) NULL,
    FastPay3 decimal(18,2) NULL,
    FastPay4 decimal(18,2) NULL,
    FastPay5 decimal(18,2) NULL,
    FastPay6 decimal(18,2) NULL,
    Card1 nvarchar(100) NULL,
    Card2 nvarchar(100) NULL,
    Card3 nvarchar(100) NULL,
    Card4 nvarchar(100) NULL,
    Card5 nvarchar(100) NULL,
    Other nvarchar(20) NULL,
    Card1PicPath nvarchar(150) NULL,
    Card2PicPath nvarchar(150) NULL,
    Card3PicPath nvarchar(150) NULL,
    Card4PicPath nvarchar(150) NULL,
    Card5PicPath nvarchar(150) NULL,
    OtherPicPath nvarchar(150) NULL,
    Card1Account nvarchar(10) NULL,
    Card2Account nvarchar(10) NULL,
    Card3Account nvarchar(10) NULL,
    Card4Account nvarchar(10) NULL,
    Card5Account nvarchar(10) NULL,
    OtherAccount nvarchar(10) NULL,
    DefaultCardGroup nvarchar(20) NULL,
    AcTaxIDServiceChargeSVT nvarchar(20) NULL,
    AcTaxIDSupplySST nvarchar(20) NULL,
    DefPointMethod nvarchar(255) NULL
)
GO
CREATE TABLE AcDeliveryOrderStatusHistory (
    DeliveryGUID nvarchar(max) NULL,
    DeliveryID nvarchar(max) NULL,
    DeliveryStatus nvarchar(max) NULL,
    DeliveryVendor nvarchar(max) NULL,
    EditDate datetime NULL,
    EditBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    CreateBy nvarchar(max) NULL,
    AcDeliveryOrderStatusHistoryID uniqueidentifier NULL
)
GO
CREATE TABLE AcDeposit (
    DocumentNo nvarchar(20) NULL,
    DocumentDate datetime NULL,
    Counter nvarchar(50) NULL,
    MatchDocument nvarchar(20) NULL,
    DocumentTime datetime NULL,
    Terminal nvarchar(50) NULL,
    Cashier nvarchar(10) NULL,
    CardID nvarchar(20) NULL,
    Remark nvarchar(200) NULL,
    DepositType nvarchar(1) NULL,
    Amount decimal(18,2) NULL,
    CardNo nvarchar(20) NULL,
    CardApprovalCode nvarchar(20) NULL,
    IsSync nvarchar(1) NULL,
    CardType nvarchar(100) NULL,
    IsVoid nvarchar(1) NULL,
    TableNo nvarchar(10) NULL,
    SalesPerson nvarchar(10) NULL,
    TrxDate datetime NULL,
    CardAccount nvarchar(10) NULL,
    Cash decimal(18,2) NULL,
    Card decimal(18,2) NULL,
    Other decimal(18,2) NULL,
    CollectDate datetime NULL
)
GO
CREATE TABLE AcDiscount (
    AcDiscountCode nvarchar(max) NULL,
    AcDiscountDesc nvarchar(max) NULL,
    DiscountType nvarchar(max) NULL,
    DiscountValue decimal(18,2) NULL,
    DisplaySeq decimal(18,2) NULL,
    DisplayButtonBgColor bigint NULL,
    Active nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    EditBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditDate datetime NULL,
    Visible nvarchar(255) NULL,
    DisplayButtonText nvarchar(255) NULL,
    AcDiscount int NULL,
    DisplayType nvarchar(255) NULL,
    DisplayButtonImage nvarchar(255) NULL
)
GO
CREATE TABLE AcDiscountReason (
    AcDiscountReasonDesc nvarchar(50) NULL,
    AcDiscountReason nvarchar(255) NULL,
    AcDiscountReasonCode nvarchar(10) NULL,
    DisplaySeq decimal(18,2) NULL,
    CreateBy nvarchar(20) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(20) NULL,
    EditDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcEInvoiceAddressState (
    AcEInvoiceAddressStateID nvarchar(max) NULL,
    AcEInvoiceAddressStateDesc nvarchar(max) NULL,
    AcEInvoiceAddressCountryID nvarchar(max) NULL
)
GO
CREATE TABLE AcEInvoiceStore (
    AcEInvoiceStoreID nvarchar(50) NULL,
    ClientID nvarchar(255) NULL,
    ClientSecret nvarchar(255) NULL,
    TaxpayerTIN nvarchar(50) NULL,
    ClientLoginOption nvarchar(10) NULL,
    TaxpayerSoftCertFileName nvarchar(255) NULL,
    TaxpayerSoftCertFilePassword nvarchar(255) NULL,
    TaxpayerSoftCertFileAttachment varbinary(max) NULL,
    IntermediarySoftCertFileName nvarchar(255) NULL,
    IntermediarySoftCertFilePassword nvarchar(255) NULL,
    IntermediarySoftCertFileAttachment varbinary(max) NULL,
    IsActive nvarchar(1) NULL
)
GO
CREATE TABLE AcEInvoiceProject (
    EInvoiceVersion nvarchar(10) NULL,
    ApiBaseUrl nvarchar(255) NULL,
    InvoicingPortalUrl nvarchar(255) NULL,
    IsActive nvarchar(1) NULL
)
GO
CREATE TABLE AcEInvoiceTransactionM (
    EinvoiceDate datetime NULL,
    EInvoiceDateTime datetime NULL,
    DocumentNumber nvarchar(255) NULL
)
GO
CREATE TABLE AcFAQCat (
    Product nvarchar(50) NULL,
    Category nvarchar(50) NULL
)
GO
CREATE TABLE AcFAQD (
    DocumentNo nvarchar(20) NULL,
    ItemNo int NULL,
    Notes nvarchar(4000) NULL,
    Img varbinary(max) NULL
)
GO
CREATE TABLE AcFAQIMG (
    DocumentNo nvarchar(20) NULL,
    Img varbinary(max) NULL
)
GO
CREATE TABLE AcFAQM (
    DocumentNo nvarchar(20) NULL,
    Symptom nvarchar(4000) NULL,
    MessageCode nvarchar(20) NULL,
    img varbinary(max) NULL
)
GO
CREATE TABLE AcFAQProduct (
    Product nvarchar(50) NULL
)
GO
CREATE TABLE AcFirstPartyDeliveryOrderD (
    AcFirstPartyDeliveryOrderGUID uniqueidentifier NULL,
    DeliveryInfoToStopIndex int NULL,
    StopLongitude nvarchar(max) NULL,
    StopLatitude nvarchar(max) NULL,
    StopAddress nvarchar(max) NULL,
    StopCountry nvarchar(max) NULL,
    DeliveryInfoToContactName nvarchar(max) NULL,
    DeliveryInfoToContactNumber nvarchar(max) NULL,
    Remark nvarchar(max) NULL
)
GO
CREATE TABLE AcFirstPartyDeliveryOrderM (
    AcFirstPartyDeliveryOrderGUID uniqueidentifier NULL,
    AcFirstPartyDeliveryOrderMID nvarchar(max) NULL,
    DeliveryStatus nvarchar(max) NULL,
    Price decimal(18,2) NULL,
    DriverID nvarchar(max) NULL,
    RequesterName nvarchar(max) NULL,
    RequesterContact nvarchar(max) NULL,
    ScheduleDeliveryDate datetime NULL,
    DeliveryRemark nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcFirstPartyDODocumentNo (
    AcFirstPartyDeliveryOrderGUID uniqueidentifier NULL,
    DocumentNo nvarchar(max) NULL,
    StopIndex int NULL
)
GO
CREATE TABLE AcFirstPartyDriver (
    DriverID nvarchar(max) NULL,
    DriverName nvarchar(max) NULL,
    DriverPhone nvarchar(max) NULL,
    VehiclePlateNo nvarchar(max) NULL
)
GO
CREATE TABLE AcFormSetting (
    AcObjectID nvarchar(max) NULL,
    ObjectProperty nvarchar(max) NULL
)
GO
CREATE TABLE AcGHLCardType (
    GHLCardTypeID nvarchar(255) NULL,
    GHLCardTypeDesc nvarchar(255) NULL,
    CardAccount int NULL
)
GO
CREATE TABLE AcGroup (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL,
    Points decimal(18,4) NULL,
    PointAmount decimal(18,4) NULL,
    Grp nvarchar(255) NULL
)
GO
CREATE TABLE AcGstTax (
    AcGstTaxCode nvarchar(10) NULL,
    AcGstTaxDesc nvarchar(300) NULL,
    GSTTax decimal(18,2) NULL,
    TaxType nvarchar(255) NULL
)
GO
CREATE TABLE AcHomeDeliveryServiceDocNo (
    AcHomeDeliveryServiceOrderMGUID uniqueidentifier NULL,
    DocumentNo nvarchar(max) NULL
)
GO
CREATE TABLE AcHomeDeliveryServiceOrderM (
    AcHomeDeliveryServiceOrderMGUID uniqueidentifier NULL,
    AcHomeDeliveryServiceOrderMID nvarchar(max) NULL,
    DeliveryStatus nvarchar(max) NULL,
    DeliveryVendor nvarchar(max) NULL,
    ReferenceNo nvarchar(max) NULL,
    DeliveryRemark nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcINCardCompanySystemSetting (
    MaxUseCountPerDay nvarchar(255) NULL,
    IsEnableMaxUseCountPerDay nvarchar(255) NULL,
    IsEnableNewTranPromptScanINCardMember nvarchar(255) NULL,
    IsDisableInCardPoint nvarchar(255) NULL,
    IsDisableInCardPrepaid nvarchar(255) NULL,
    IsPointExcludeVoucher nvarchar(255) NULL,
    IsEnableSendBarcodeForSalesUpload nvarchar(255) NULL,
    IsEnableNewMemberChangeDefaultPassword nvarchar(255) NULL,
    InCardPointMethod nvarchar(255) NULL,
    IsUsePOSPointCalc nvarchar(255) NULL
)
GO
CREATE TABLE AcINCardPackage (
    AcINCardPackageID nvarchar(255) NULL,
    AcINCardPackageDesc nvarchar(255) NULL
)
GO
CREATE TABLE AcINCardPackageStockAs (
    AcINCardPackageID nvarchar(255) NULL,
    AcStockId nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL
)
GO
CREATE TABLE AcINCardPointExpiry (
    CardID nvarchar(max) NULL,
    PointExpDate datetime NULL,
    PointExpiry int NULL,
    ValidInfo nvarchar(max) NULL
)
GO
CREATE TABLE AcINCardPrepaidStockAs (
    acStockid nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL
)
GO
CREATE TABLE AcInCardRenew (
    InvoiceNo nvarchar(max) NULL,
    CardNo nvarchar(max) NULL,
    StaffId nvarchar(max) NULL,
    RenewalYear int NULL,
    RegDate datetime NULL,
    ApprovalNo nvarchar(max) NULL,
    Name nvarchar(max) NULL,
    Expiry datetime NULL
)
GO
CREATE TABLE AcINCardStamp (
    AcINCardStampID nvarchar(20) NULL,
    StampName nvarchar(50) NULL,
    StampImage varbinary(max) NULL,
    StampBalance int NULL,
    NewGiftBalance int NULL,
    StampConversionRate decimal(18,4) NULL,
    StampToBeCollect nvarchar(200) NULL,
    TotalStamp int NULL,
    StampEnable nvarchar(255) NULL,
    GiftConversionQty decimal(18,4) NULL,
    StampDescription nvarchar(255) NULL,
    Stamp nvarchar(255) NULL,
    StampStartDate datetime NULL,
    StampEndDate datetime NULL
)
GO
CREATE TABLE AcInCardStampStockAs (
    AcInCardStampId nvarchar(255) NULL,
    AcStockId nvarchar(255) NULL,
    AcStockUomId nvarchar(255) NULL,
    EarnQuantity decimal(18,4) NULL,
    RedeemQuantity decimal(18,4) NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcINCardStockAs (
    AcStockID nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL,
    Active nvarchar(255) NULL,
    RenewalYear int NULL,
    POSDisplaySeq int NULL
)
GO
CREATE TABLE AcINCardVoucherPlanLocationRedeemAs (
    AcINCardVoucherPlanMID nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL
)
GO
CREATE TABLE AcINCardVoucherPlanM (
    BonusBuyNumber nvarchar(max) NULL,
    AcINCardVoucherPlanMID nvarchar(max) NULL,
    PlanStartDate datetime NULL,
    PlanEndDate datetime NULL,
    IsStoreWideRedeem nvarchar(max) NULL,
    AwardMethod nvarchar(max) NULL,
    MinAmountRedeem decimal(18,2) NULL,
    QuantityAward int NULL,
    InputRewardTitle nvarchar(255) NULL,
    InputRewardDesc2 nvarchar(255) NULL,
    InputRewardDesc3 nvarchar(255) NULL,
    AcINCardVoucherAutoApplyGroupID nvarchar(max) NULL,
    BonusBuyDescription nvarchar(max) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    InputVoucherType nvarchar(255) NULL,
    InputVType nvarchar(255) NULL,
    InputVoucherCode nvarchar(255) NULL,
    InputVoucherValue decimal(18,2) NULL,
    InputVoucherUnit nvarchar(255) NULL,
    InputMaxDisAmount decimal(18,2) NULL,
    InputMemberOnly nvarchar(255) NULL,
    MaxQuantityRedeem int NULL,
    InputRewardDesc1 nvarchar(255) NULL,
    RewardTitle nvarchar(max) NULL,
    RewardDesc1 nvarchar(max) NULL,
    RewardDesc2 nvarchar(max) NULL,
    RewardDesc3 nvarchar(max) NULL,
    VoucherType nvarchar(max) NULL,
    VType nvarchar(max) NULL,
    VoucherCode nvarchar(max) NULL,
    VoucherValue decimal(18,2) NULL,
    VoucherUnit nvarchar(max) NULL,
    MaxDisAmount decimal(18,2) NULL,
    MemberOnly int NULL
)
GO
CREATE TABLE AcINCardVoucherPlanRedeemExcludeStockAs (
    AcINCardVoucherPlanRedeemExcludeStockAsID nvarchar(max) NULL,
    AcINCardVoucherPlanMID nvarchar(max) NULL,
    ItemNo int NULL,
    ItemDisplaySeq decimal(18,2) NULL,
    AcCompanyID nvarchar(max) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    AcStockCategoryID nvarchar(max) NULL,
    AcStockBrandID nvarchar(max) NULL,
    AcStockGroupID nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcINCardVoucherPlanRedeemStockAs (
    AcINCardVoucherPlanRedeemStockAsID nvarchar(max) NULL,
    AcINCardVoucherPlanMID nvarchar(max) NULL,
    ItemNo int NULL,
    ItemDisplaySeq decimal(18,2) NULL,
    AcCompanyID nvarchar(max) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    AcStockCategoryID nvarchar(max) NULL,
    AcStockBrandID nvarchar(max) NULL,
    AcStockGroupID nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcIncome (
    Code nvarchar(255) NULL,
    Description nvarchar(255) NULL
)
GO
CREATE TABLE AcInterest (
    Code nvarchar(255) NULL,
    Description nvarchar(255) NULL
)
GO
CREATE TABLE AciPay88Setting (
    MerchantID nvarchar(255) NULL,
    MerchantKey nvarchar(255) NULL,
    IsSandBox nvarchar(255) NULL,
    EntryDate datetime NULL
)
GO
CREATE TABLE AcLalamoveAPISetting (
    LalamoveApiKey nvarchar(max) NULL,
    LalamoveSecret nvarchar(max) NULL,
    GoogleMapApiKey nvarchar(max) NULL,
    ApiVersion nvarchar(max) NULL,
    ApiBaseUrl nvarchar(max) NULL,
    POSLatitude decimal(18,9) NULL,
    POSLongitude decimal(18,9) NULL,
    UN_Locode nvarchar(max) NULL,
    POSAddress nvarchar(max) NULL,
    AcLalamoveStoreID nvarchar(max) NULL,
    AcStockIDShipping nvarchar(max) NULL,
    AcStockUOMIDShipping nvarchar(max) NULL,
    IsEnableGoogleMapApiKey nvarchar(max) NULL,
    AcTerminalID nvarchar(max) NULL,
    TradeName nvarchar(max) NULL
)
GO
CREATE TABLE AcLalamoveCreateDeliveryOrderWithDefaultValue (
    DocumentNo nvarchar(max) NULL,
    CreateDate datetime NULL,
    DefaultVehicleServiceType nvarchar(max) NULL,
    DefaultDeliveryScheduleTime datetime NULL
)
GO
CREATE TABLE AcLalamoveDeliveryOrderD (
    DeliveryInfoToStopIndex int NULL,
    PODStatus nvarchar(max) NULL,
    StopLongitude nvarchar(max) NULL,
    StopLatitude nvarchar(max) NULL,
    StopAddress nvarchar(max) NULL,
    StopCountry nvarchar(max) NULL,
    DeliveryInfoToContactName nvarchar(max) NULL,
    DeliveryInfoToContactNumber nvarchar(max) NULL,
    Remark nvarchar(max) NULL,
    AcLalamoveGUID uniqueidentifier NULL,
    StopId nvarchar(max) NULL
)
GO
CREATE TABLE AcLalamoveDeliveryOrderM (
    AcLalamoveGUID uniqueidentifier NULL,
    DeliveryStatus nvarchar(255) NULL,
    AcLalamoveDeliveryOrderMID nvarchar(255) NULL,
    AdditionalServices nvarchar(255) NULL,
    CreateAt nvarchar(255) NULL,
    CreateBy nvarchar(255) NULL,
    DriverId nvarchar(255) NULL,
    FleetOption nvarchar(255) NULL,
    IsRequireProofOfDelivery nvarchar(255) NULL,
    IsSMSNotification nvarchar(255) NULL,
    LalamoveCustomerOrderId nvarchar(255) NULL,
    LalamoveOrderRef nvarchar(255) NULL,
    Price decimal(18,2) NULL,
    RequesterContact nvarchar(255) NULL,
    RequesterName nvarchar(255) NULL,
    ScheduleAt nvarchar(255) NULL,
    ServiceType nvarchar(255) NULL,
    ShareLink nvarchar(255) NULL,
    EditAt nvarchar(255) NULL,
    EditBy nvarchar(255) NULL
)
GO
CREATE TABLE AcLalamoveDODocumentNo (
    AcLalamoveGuid uniqueidentifier NULL,
    DocumentNo nvarchar(255) NULL,
    StopIndex nvarchar(255) NULL,
    CustomerQuotedDeliveryCost decimal(18,4) NULL
)
GO
CREATE TABLE AcLalamoveDoQuotation (
    AcLalamoveGUID uniqueidentifier NULL,
    QuotationJSON nvarchar(max) NULL,
    TotalFee decimal(18,2) NULL,
    TotalFeeCurrency nvarchar(max) NULL,
    QuotationID nvarchar(max) NULL,
    ExpireAt datetime NULL
)
GO
CREATE TABLE AcLalamoveDriver (
    DriverID nvarchar(max) NULL,
    DriverName nvarchar(max) NULL,
    DriverPhone nvarchar(max) NULL,
    VehiclePlateNo nvarchar(max) NULL,
    DriverPhotoUrl nvarchar(max) NULL,
    DriverPhotoBinary varbinary(max) NULL,
    Latitude decimal(18,2) NULL,
    Longitude decimal(18,2) NULL
)
GO
CREATE TABLE AcLocation (
    AcCompanyID nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL,
    CARSearchTerm1 nvarchar(255) NULL,
    AcLocationDesc nvarchar(255) NULL
)
GO
CREATE TABLE AcMagentoLocationAs (
    AcLocationID nvarchar(255) NULL,
    StoreName nvarchar(255) NULL,
    StoreLocationID nvarchar(255) NULL,
    AcTerminalID nvarchar(255) NULL
)
GO
CREATE TABLE AcMagentoOrderD (
    AcMagentoOrderDID nvarchar(255) NULL,
    AcMagentoOrderMID nvarchar(255) NULL,
    MG_Base_Price decimal(18,2) NULL,
    MG_Discount_Amount decimal(18,2) NULL,
    MG_Base_Row_Total decimal(18,2) NULL,
    MG_Base_Row_Total_Incl_Tax decimal(18,2) NULL,
    MG_Qty_Ordered nvarchar(255) NULL,
    MG_Qty_Refunded nvarchar(255) NULL,
    AcStockID nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL,
    MG_Name nvarchar(255) NULL,
    POS_Refunded_Qty decimal(18,4) NULL,
    MG_Order_ID nvarchar(255) NULL
)
GO
CREATE TABLE AcMagentoOrderM (
    MG_Increment_ID nvarchar(255) NULL,
    MG_Customer_Email nvarchar(255) NULL,
    MG_Customer_Firstname nvarchar(255) NULL,
    MG_Customer_Lastname nvarchar(255) NULL,
    MG_CRM_Incard_User_ID nvarchar(255) NULL,
    MG_CRM_Card_Number nvarchar(255) NULL,
    MG_Address_Street nvarchar(255) NULL,
    MG_Address_City nvarchar(255) NULL,
    MG_Address_Postcode nvarchar(255) NULL,
    MG_Address_Region nvarchar(255) NULL,
    MG_Address_Telephone nvarchar(255) NULL,
    MG_Status nvarchar(255) NULL,
    POS_Collection_DateTime datetime NULL,
    MG_Order_ID nvarchar(255) NULL,
    MG_Ext_Pickup_Store_ID nvarchar(255) NULL,
    POS_Status nvarchar(255) NULL,
    PrintIsSuccess nvarchar(255) NULL,
    PrintCount int NULL,
    PrintDate datetime NULL,
    PrintBy nvarchar(255) NULL,
    PrintLog nvarchar(255) NULL
)
GO
CREATE TABLE AcMemberPointAdjustmentM (
    AcMemberPointAdjustmentMID nvarchar(max) NULL,
    AcMemberPointAdjustmentMDocNo nvarchar(max) NULL,
    DocumentDate datetime NULL,
    AcLocationID nvarchar(max) NULL,
    Remark nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL
)
GO
CREATE TABLE AcMemberPointRedemptionD (
    AcMemberPointRedemptionMID nvarchar(max) NULL,
    AcMemberPointRedemptionDID nvarchar(max) NULL,
    ItemNo int NULL,
    StockBarcode nvarchar(max) NULL,
    ItemQuantity decimal(18,4) NULL,
    Point decimal(18,4) NULL,
    PointCalc decimal(18,4) NULL,
    ItemDescription nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    ItemRemark1 nvarchar(255) NULL,
    ItemDisplaySeq int NULL,
    AcCompanyID nvarchar(255) NULL,
    ItemRemark2 nvarchar(255) NULL,
    Item nvarchar(255) NULL
)
GO
CREATE TABLE AcMemberPointRedemptionDSerial (
    ItemNo int NULL,
    ItemDisplaySeq decimal(18,2) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    StockSerialNumber nvarchar(max) NULL,
    ItemQuantity int NULL,
    ItemRemark1 nvarchar(max) NULL,
    ItemRemark2 nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL,
    AcMemberPointRedemptionDSerialID nvarchar(max) NULL,
    AcMemberPointRedemptionMID nvarchar(max) NULL,
    AcCompanyID nvarchar(max) NULL,
    MatchIsActive nvarchar(max) NULL,
    MatchType nvarchar(max) NULL,
    MatchDocumentNo nvarchar(max) NULL,
    MatchItemNo int NULL
)
GO
CREATE TABLE AcMemberPointRedemptionM (
    AcMemberPointRedemptionMID nvarchar(max) NULL,
    AcMemberPointRedemptionMDocNo nvarchar(max) NULL,
    DocumentDate datetime NULL,
    AcCustomerID nvarchar(max) NULL,
    AcLocationID nvarchar(max) NULL,
    AcSalesmanID nvarchar(max) NULL,
    Remark nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL,
    DocumentRemark nvarchar(255) NULL,
    ExtraRemark1 nvarchar(255) NULL,
    ExtraRemark2 nvarchar(255) NULL,
    ExtraRemark3 nvarchar(255) NULL,
    ExtraRemark4 nvarchar(255) NULL,
    DocumentNote nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    PointBalanceBeforeRedeem nvarchar(255) NULL,
    PointTotalRedeem nvarchar(255) NULL,
    PointBalanceAfterRedeem nvarchar(255) NULL,
    RefDocumentNo nvarchar(255) NULL
)
GO
CREATE TABLE AcMemberRedemptionStock (
    StockBarcode nvarchar(255) NULL,
    AcStockID nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL,
    Point nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    Active nvarchar(255) NULL,
    EffectiveFrom nvarchar(255) NULL,
    InvalidWhen nvarchar(255) NULL
)
GO
CREATE TABLE AcMIFARECard (
    AcMIFARECardID nvarchar(255) NULL
)
GO
CREATE TABLE AcMIFARECardBlockAs (
    CardNo nvarchar(255) NULL,
    IsBlock nvarchar(255) NULL
)
GO
CREATE TABLE AcMIFAREStockAs (
    AcMIFAREStockAsID nvarchar(max) NULL,
    AcMIFAREStockAsDesc nvarchar(max) NULL,
    Active nvarchar(max) NULL,
    AcCompanyID nvarchar(max) NULL,
    AcStockID nvarchar(max) NULL,
    AcStockUOMID nvarchar(max) NULL,
    POSDisplaySeq decimal(18,2) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL,
    PrepaidValue decimal(18,2) NULL,
    AcMIFAREStockAs nvarchar(255) NULL
)
GO
CREATE TABLE AcModifier (
    ModifierGroup nvarchar(max) NULL,
    Modifier nvarchar(max) NULL,
    Barcode nvarchar(max) NULL,
    IsStk nvarchar(max) NULL,
    Price decimal(18,2) NULL
)
GO
CREATE TABLE AcModifierGroup (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL,
    Printer int NULL
)
GO
CREATE TABLE AcModifierItem (
    NextModifierGroup nvarchar(255) NULL,
    Barcode nvarchar(255) NULL,
    ModifierGroup nvarchar(255) NULL,
    ModifierGroupQty decimal(18,4) NULL
)
GO
CREATE TABLE AcMultiPrinter (
    Code nvarchar(max) NULL,
    PrinterDesc nvarchar(max) NULL,
    PrinterName nvarchar(max) NULL
)
GO
CREATE TABLE AcMultiReport (
    Code nvarchar(50) NULL,
    ReportDesc nvarchar(200) NULL,
    ReportDir nvarchar(300) NULL
)
GO
CREATE TABLE AcNotice2GoStoreUserApproval (
    AcNotificationApprovalUserID nvarchar(255) NULL,
    RequestorPosUserCode nvarchar(255) NULL
)
GO
CREATE TABLE AcNotice2GoUser (
    Notice2GoUserCode nvarchar(255) NULL,
    AcNotice2GoUserID nvarchar(255) NULL,
    AcPersonalCode nvarchar(255) NULL
)
GO
CREATE TABLE AcOccupation (
    Code nvarchar(255) NULL,
    Description nvarchar(255) NULL
)
GO
CREATE TABLE AcOnlineSalesHist (
    AcOnlineSalesHistMID nvarchar(50) NULL,
    SolvaDexOrderID nvarchar(255) NULL,
    OrderStatus nvarchar(255) NULL,
    DocumentNo nvarchar(255) NULL,
    EditDate datetime NULL,
    EditBy nvarchar(50) NULL,
    CreateBy nvarchar(50) NULL,
    CreateDate datetime NULL
)
GO
CREATE TABLE AcPayment (
    Active nvarchar(1) NULL,
    PaymentType nvarchar(10) NULL,
    IsEnableDeposit nvarchar(255) NULL,
    AcPaymentDesc nvarchar(50) NULL,
    IsAllowExceedValue nvarchar(255) NULL,
    AcPaymentCode nvarchar(10) NULL,
    Visible nvarchar(1) NULL,
    DisplaySeq decimal(18,2) NULL,
    DisplayButtonBgColor bigint NULL,
    IsSystem nvarchar(1) NULL,
    CreateBy nvarchar(20) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(20) NULL,
    EditDate datetime NULL,
    PaymentValue decimal(18,2) NULL,
    IsForceBankName nvarchar(1) NULL,
    IsForceCardNo nvarchar(1) NULL,
    IsForceApprovalCode nvarchar(1) NULL,
    IsForceCheckUniqueCardNo nvarchar(1) NULL,
    DisplayButtonText nvarchar(20) NULL,
    DisplayButtonImage varbinary(max) NULL,
    POSShortCutKey nvarchar(20) NULL
)
GO
CREATE TABLE AcPersonal (
    Code nvarchar(max) NULL,
    Name nvarchar(max) NULL,
    FNBPassword nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Active nvarchar(max) NULL,
    IsNew nvarchar(max) NULL,
    isSupervisor nvarchar(max) NULL,
    MaxDiscPercD decimal(18,2) NULL,
    PicturePath nvarchar(max) NULL,
    IsSystemUser nvarchar(max) NULL,
    AcPOSSysModuleButtonVisibilityTemplateMID nvarchar(max) NULL,
    CanPassword nvarchar(max) NULL,
    CanMSR nvarchar(max) NULL,
    CanFingerPrint nvarchar(max) NULL,
    Password nvarchar(255) NULL,
    d nvarchar(255) NULL,
    LastSwapDate datetime NULL,
    SwapType nvarchar(255) NULL
)
GO
CREATE TABLE AcPersonalFingerPrint (
    Code nvarchar(max) NULL,
    FingerID int NULL,
    FingerName nvarchar(max) NULL,
    FingerPrint nvarchar(max) NULL
)
GO
CREATE TABLE AcPointRD (
    DocumentNo nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL,
    Barcode nvarchar(255) NULL,
    StockID nvarchar(255) NULL,
    UomQty decimal(18,4) NULL,
    Point nvarchar(255) NULL,
    Notes nvarchar(255) NULL,
    CreateBy nvarchar(255) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(255) NULL,
    EditDate datetime NULL,
    UOM nvarchar(255) NULL,
    BaseUom nvarchar(255) NULL,
    JobNo nvarchar(255) NULL,
    Operator nvarchar(255) NULL,
    Conversion_Rate decimal(18,4) NULL,
    Qty decimal(18,4) NULL,
    Cost decimal(18,4) NULL,
    Price decimal(18,2) NULL
)
GO
CREATE TABLE AcPointRM (
    DocumentNo nvarchar(255) NULL,
    CardId nvarchar(255) NULL,
    DocumentDate datetime NULL,
    SalesPerson nvarchar(255) NULL,
    Remark nvarchar(255) NULL,
    TotalPoint nvarchar(255) NULL,
    TotalQty decimal(18,4) NULL,
    BalancePoint nvarchar(255) NULL,
    JobNo nvarchar(255) NULL,
    Counter nvarchar(255) NULL,
    CreateBy nvarchar(255) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(255) NULL,
    EditDate datetime NULL,
    Area nvarchar(255) NULL
)
GO
CREATE TABLE AcPOSCashBankInD (
    AcPOSCashBankInDID nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    BankInAmount decimal(18,2) NULL,
    BankInRemark nvarchar(max) NULL,
    PettyCashAmount decimal(18,2) NULL,
    PettyCashRemark nvarchar(max) NULL,
    OtherAmount decimal(18,2) NULL,
    OtherRemark nvarchar(max) NULL,
    LooseChangeAmount decimal(18,2) NULL,
    BeginTime datetime NULL,
    EndTime datetime NULL,
    CreateBy nvarchar(max) NULL,
    EditBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditDate datetime NULL,
    ActionDate datetime NULL,
    AcPersonalID nvarchar(max) NULL
)
GO
CREATE TABLE AcPOSCashBankInM (
    DocumentNo nvarchar(max) NULL,
    BusinessDate datetime NULL,
    AcLocationID nvarchar(max) NULL,
    AcTerminalID nvarchar(max) NULL,
    AcPersonalID nvarchar(max) NULL,
    CashAmountUpdateDate datetime NULL,
    CashAmountUpdateDateTime datetime NULL,
    Status nvarchar(max) NULL,
    ClosedDate datetime NULL,
    IsSync nvarchar(max) NULL,
    CashAmount decimal(18,2) NULL,
    TotalBankInAmount decimal(18,2) NULL,
    TotalPettyCashAmount decimal(18,2) NULL,
    TotalOtherAmount decimal(18,2) NULL,
    TotalLooseChangeAmount decimal(18,2) NULL,
    TotalReconAmount decimal(18,2) NULL,
    OutstandingAmount decimal(18,2) NULL,
    CreateBy nvarchar(max) NULL,
    EditBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditDate datetime NULL,
    AcPersonalIDClosedBy nvarchar(max) NULL
)
GO
CREATE TABLE AcPosCatMenu (
    Menu nvarchar(max) NULL,
    Category nvarchar(max) NULL,
    Position int NULL,
    y nvarchar(255) NULL,
    Page int NULL
)
GO
CREATE TABLE AcPOSEReceiptEmailMessage (
    AcPOSEReceiptEmailMessageID nvarchar(255) NULL,
    AcPOSEReceiptEmailMessageDesc nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    EmailSubject nvarchar(255) NULL,
    EmailMessageBodyMode nvarchar(255) NULL,
    EmailMessageBodyPlainText nvarchar(255) NULL,
    EmailMessageBodyHTML nvarchar(255) NULL,
    Email_CC nvarchar(255) NULL,
    Email_BCC nvarchar(255) NULL,
    IsActive nvarchar(255) NULL
)
GO
CREATE TABLE AcPOSEReceiptEmailSetting (
    LoginPassword nvarchar(255) NULL,
    AcPOSEReceiptEmailSettingID nvarchar(255) NULL,
    AcPOSEReceiptEmailSettingDesc nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    CompanyEmailAddress nvarchar(255) NULL,
    CompanyEmailName nvarchar(255) NULL,
    OutgoingMailServerSMTP nvarchar(255) NULL,
    OutgoingMailServerPort nvarchar(255) NULL,
    MailServerTimeout nvarchar(255) NULL,
    LoginUserName nvarchar(255) NULL,
    IsEnableAuthentication nvarchar(255) NULL,
    IsRememberPassword nvarchar(255) NULL,
    IsEnableSSL nvarchar(255) NULL,
    IsActive nvarchar(255) NULL
)
GO
CREATE TABLE AcPOSEReceiptWhatsAppTemplate (
    AcPOSEReceiptWhatsAppTemplateID nvarchar(255) NULL,
    AcPOSEReceiptWhatsAppTemplateDesc nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    WhatsAppMessageBodyText nvarchar(255) NULL,
    WhatsApp_CC nvarchar(255) NULL,
    IsActive nvarchar(255) NULL
)
GO
CREATE TABLE AcPosItemMenu (
    Category nvarchar(max) NULL,
    Barcode nvarchar(max) NULL,
    Position int NULL,
    Menu nvarchar(max) NULL,
    Page int NULL
)
GO
CREATE TABLE AcPOSMallMember (
    IsActive nvarchar(255) NULL,
    AcCustomerID nvarchar(255) NULL,
    AcPOSMallMemberDesc nvarchar(255) NULL,
    DisplayButtonText nvarchar(255) NULL,
    DisplayButtonBgColor nvarchar(255) NULL,
    DisplayButtonImage nvarchar(255) NULL,
    AcPOSMallMember nvarchar(255) NULL
)
GO
CREATE TABLE AcPosMenu (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL
)
GO
CREATE TABLE AcPosMenuCategory (
    AcPosMenuCategoryId nvarchar(255) NULL,
    AcPosMenuCategoryDesc nvarchar(255) NULL
)
GO
CREATE TABLE AcPosReservation (
    Name nvarchar(max) NULL,
    DocumentDate datetime NULL,
    Phone nvarchar(max) NULL,
    Guests int NULL,
    Smoking nvarchar(max) NULL,
    TableNo nvarchar(max) NULL,
    ReservationDate datetime NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Arrive nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    Remark nvarchar(max) NULL
)
GO
CREATE TABLE AcPosSection (
    Code nvarchar(max) NULL,
    Position int NULL
)
GO
CREATE TABLE AcPOSSysModuleButtonVisibilityTemplateD (
    IsAllow nvarchar(255) NULL,
    AcPOSSysModuleButtonVisibilityTemplateMID nvarchar(255) NULL,
    TranID nvarchar(255) NULL
)
GO
CREATE TABLE AcPOSSysModuleButtonVisibilityTemplateM (
    acPOSSysModuleButtonVisibilityTemplateMID nvarchar(255) NULL,
    acPOSSysModuleButtonVisibilityTemplateMDesc nvarchar(255) NULL,
    acPOSSysModuleButtonVisibilityTemplateM nvarchar(255) NULL
)
GO
CREATE TABLE AcPosTable (
    Section nvarchar(max) NULL,
    Code nvarchar(max) NULL,
    Position int NULL,
    TerminalHold nvarchar(max) NULL,
    IsSplit nvarchar(255) NULL
)
GO
CREATE TABLE AcPromotionCashRebatePlanSchPromoRange (
    AcPromotionCashRebatePlanSchPromoRangeID nvarchar(20) NULL
)
GO
CREATE TABLE AcPromotionMemberGroupPlanAdhStock (
    DiscountAmount decimal(18,2) NULL,
    PosPromoPrice decimal(18,2) NULL,
    AcPromotionMemberGroupPlanID nvarchar(255) NULL,
    AcPromotionMemberGroupPlanAdhPromoMBatchID nvarchar(255) NULL,
    StockBarcode nvarchar(255) NULL
)
GO
CREATE TABLE AcPromotionMemberGroupPlanSchStock (
    DiscountAmount decimal(18,2) NULL,
    PosPromoPrice decimal(18,2) NULL,
    AcPromotionMemberGroupPlanID nvarchar(255) NULL,
    AcPromotionMemberGroupPlanSchPromoMBatchID nvarchar(255) NULL,
    StockBarcode nvarchar(255) NULL
)
GO
CREATE TABLE AcPromotionPwpPlanSchExcludeCalc (
    AcPromotionPwpPlanSchPromoMID nvarchar(255) NULL,
    AcStockGroupID nvarchar(255) NULL
)
GO
CREATE TABLE AcPromotionSetting (
    AcPromotionSettingID nvarchar(255) NULL,
    Active nvarchar(255) NULL
)
GO
CREATE TABLE AcPromotionTransaction (
    DocumentNo nvarchar(20) NULL,
    CardID nvarchar(20) NULL,
    DocumentDate datetime NULL,
    DocumentTime datetime NULL,
    Counter nvarchar(40) NULL,
    Terminal nvarchar(10) NULL,
    Cashier nvarchar(10) NULL,
    ItemNo int NULL,
    StockID nvarchar(20) NULL,
    Barcode nvarchar(20) NULL,
    Uom nvarchar(20) NULL,
    UomQty decimal(18,4) NULL,
    PriceInput decimal(18,2) NULL,
    PromoPrice decimal(18,2) NULL,
    DiscountPromo decimal(18,2) NULL,
    CardGroupDiscount decimal(18,2) NULL,
    AcPromotionSettingID nvarchar(40) NULL,
    PromotionPlanID nvarchar(40) NULL,
    PromotionSchID nvarchar(40) NULL,
    PromotionBatchID nvarchar(40) NULL,
    CreateBy nvarchar(20) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(20) NULL,
    EditDate datetime NULL,
    IsSync nvarchar(1) NULL
)
GO
CREATE TABLE AcRace (
    Code nvarchar(255) NULL,
    Description nvarchar(255) NULL
)
GO
CREATE TABLE AcRazerDirectPaymentLinkCallback (
    orderid nvarchar(255) NULL,
    status nvarchar(255) NULL,
    nbcb nvarchar(255) NULL,
    amount decimal(18,2) NULL,
    tranID nvarchar(255) NULL,
    domain nvarchar(255) NULL,
    appcode nvarchar(255) NULL,
    error_code nvarchar(255) NULL,
    error_desc nvarchar(255) NULL,
    skey nvarchar(255) NULL,
    currency nvarchar(255) NULL,
    channel nvarchar(255) NULL,
    paydate datetime NULL,
    extraP nvarchar(255) NULL,
    CreateBy nvarchar(255) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(255) NULL,
    EditDate datetime NULL,
    _ nvarchar(255) NULL
)
GO
CREATE TABLE AcRazerEWalletStore (
    AcRazerEWalletStoreID nvarchar(255) NULL,
    AcRazerEWalletStoreDesc nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL,
    AcTerminalID nvarchar(255) NULL,
    MerchantID nvarchar(255) NULL,
    MerchantTerminalID nvarchar(255) NULL,
    MerchantKey nvarchar(255) NULL,
    IsSandBox nvarchar(255) NULL,
    MerchantAppCode nvarchar(255) NULL,
    ServiceUrlSandbox nvarchar(255) NULL,
    ServiceUrlProduction nvarchar(255) NULL,
    ServiceUrlProduction2 nvarchar(255) NULL,
    AcRazerEWalletStore nvarchar(255) NULL,
    IsActive nvarchar(255) NULL
)
GO
CREATE TABLE AcRazerInvoiceStore (
    MerchantID nvarchar(255) NULL,
    MerchantKey nvarchar(255) NULL,
    ServiceUrlProduction nvarchar(255) NULL,
    IsPaymentLinkNeverExpired nvarchar(255) NULL,
    PaymentLinkExpiredInDays nvarchar(255) NULL,
    AcPaymentCode nvarchar(255) NULL,
    IsActive nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL,
    AcTerminalID nvarchar(255) NULL
)
GO
CREATE TABLE AcRazerMerchantService (
    AcRazerMerchantServiceID nvarchar(40) NULL,
    RMSCategory nvarchar(20) NULL,
    RMSProvider nvarchar(100) NULL,
    RMSProductCode nvarchar(20) NULL,
    RMSProductName nvarchar(200) NULL,
    TriggerAPI nvarchar(20) NULL,
    Price decimal(18,2) NULL,
    BillReferenceNo1 nvarchar(100) NULL,
    BillReferenceNo2 nvarchar(100) NULL,
    BillReferenceNo3 nvarchar(100) NULL,
    BillReferenceNo4 nvarchar(100) NULL,
    BillMinAmount decimal(18,2) NULL,
    BillMaxAmount decimal(18,2) NULL
)
GO
CREATE TABLE AcRazerRMSExceptionalTrxRecords (
    ReferenceNo nvarchar(max) NULL,
    RMSProductCode nvarchar(max) NULL,
    RMSAuthToken nvarchar(max) NULL,
    RMSOrderID nvarchar(max) NULL,
    TrxDateTime datetime NULL,
    TrxStatus nvarchar(max) NULL
)
GO
CREATE TABLE AcRazerRMSStore (
    AcRazerRMSStoreID nvarchar(255) NULL,
    AcRazerRMSStoreDesc nvarchar(255) NULL,
    AcLocationID nvarchar(255) NULL,
    AcTerminalID nvarchar(255) NULL,
    MerchantID nvarchar(255) NULL,
    MerchantTerminalID nvarchar(255) NULL,
    MerchantKey nvarchar(255) NULL,
    IsSandBox nvarchar(255) NULL,
    ServiceUrlSandbox nvarchar(255) NULL,
    ServiceUrlProduction nvarchar(255) NULL,
    MerchantVectorKey nvarchar(255) NULL,
    MerchantRefStoreID nvarchar(255) NULL,
    MerchantTNGTerminalID nvarchar(255) NULL,
    MerchantTNGSecretKey nvarchar(255) NULL,
    AcRazerRMSStore nvarchar(255) NULL,
    IsActive nvarchar(255) NULL
)
GO
CREATE TABLE AcRazerRMSUploadTNGTrxRecords (
    RefereceID nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    MessageCode nvarchar(max) NULL,
    SubmitStatus nvarchar(max) NULL,
    TrxDateTime datetime NULL
)
GO
CREATE TABLE AcReferral (
    AcReferralID nvarchar(255) NULL,
    AcReferralDesc nvarchar(255) NULL,
    AcReferralGroupID nvarchar(255) NULL,
    AcReferralUDGroupID nvarchar(255) NULL,
    Address1 nvarchar(255) NULL,
    Address2 nvarchar(255) NULL,
    Address3 nvarchar(255) NULL,
    Address4 nvarchar(255) NULL,
    Tel1 nvarchar(255) NULL,
    Tel2 nvarchar(255) NULL,
    Fax1 nvarchar(255) NULL,
    Fax2 nvarchar(255) NULL,
    PostalCode nvarchar(255) NULL,
    Contact1 nvarchar(255) NULL,
    Contact2 nvarchar(255) NULL,
    Email nvarchar(255) NULL,
    HomePage nvarchar(255) NULL,
    MobileNo nvarchar(255) NULL,
    Notes nvarchar(255) NULL,
    AcReferral nvarchar(255) NULL,
    IsActive nvarchar(255) NULL
)
GO
CREATE TABLE AcSalesman (
    AcSalesmanName nvarchar(255) NULL,
    AcSalesmanID nvarchar(255) NULL
)
GO
CREATE TABLE AcSarawakPayPaymentSetting (
    MerchantID nvarchar(255) NULL,
    BaseApiUrl nvarchar(max) NULL,
    IsActive nvarchar(1) NULL,
    MerchantRSAPrivateKey nvarchar(max) NULL,
    SarawakPayRSAPublicKey nvarchar(max) NULL
)
GO
CREATE TABLE AcScanVoucher (
    DocumentNo nvarchar(20) NULL,
    VoucherNo nvarchar(50) NULL,
    Amount decimal(18,2) NULL,
    ExpiredDate datetime NULL,
    VerifyType nvarchar(10) NULL,
    CreateBy nvarchar(max) NULL,
    ApprovalBy nvarchar(10) NULL,
    ItemNo smallint NULL
)
GO
CREATE TABLE AcSize (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL
)
GO
CREATE TABLE AcSm (
    Code nvarchar(max) NULL,
    Name nvarchar(max) NULL,
    Commission decimal(18,2) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    IsNew nvarchar(max) NULL,
    Active nvarchar(max) NULL,
    SMName nvarchar(100) NULL
)
GO
CREATE TABLE AcSolvaDexOnlineOrder (
    PaymentMethod nvarchar(255) NOT NULL DEFAULT '',
    DeliveryType nvarchar(255) NOT NULL DEFAULT '',
    DriverType nvarchar(255) NULL,
    VerificationCode nvarchar(255) NULL,
    DeliveryOrderNo nvarchar(255) NOT NULL DEFAULT '',
    PreferredSlot nvarchar(255) NOT NULL DEFAULT '',
    NextDayDelivery bit NOT NULL DEFAULT 0,
    MemberCardNumber nvarchar(255) NULL,
    ShippingAddress1 nvarchar(255) NULL,
    ShippingAddress2 nvarchar(255) NULL,
    City nvarchar(255) NULL,
    PostCode nvarchar(255) NULL,
    State nvarchar(255) NULL,
    IsConvertFromExpressDelivery nvarchar(255) NULL,
    AcSolvaDexOnlineOrderID nvarchar(255) NULL
)
GO
CREATE TABLE AcSPPRHBDuitNowUser (
    IsActive nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    SPPClientID nvarchar(255) NULL,
    SPPClientSecret nvarchar(255) NULL,
    RHBDuitNowMerchantID nvarchar(255) NULL,
    RHBDuitNowManagerID nvarchar(255) NULL,
    RHBDuitNowOutletID nvarchar(255) NULL,
    RHBDuitNowOutletName nvarchar(255) NULL
)
GO
CREATE TABLE AcSPPStore (
    AcSPPStoreID nvarchar(max) NULL,
    AcSPPStoreDesc nvarchar(max) NULL,
    AcCompanyID nvarchar(max) NULL,
    IsActive nvarchar(max) NULL,
    SPPTenantID nvarchar(max) NULL,
    SPPAPIClientID nvarchar(max) NULL,
    SPPAPIClientSecret nvarchar(max) NULL,
    SPPAPIBaseUrl nvarchar(max) NULL,
    SPPAPIVersion nvarchar(max) NULL,
    SPPGetTokenEndPoint nvarchar(max) NULL,
    SPPRefreshTokenEndPoint nvarchar(max) NULL,
    SPPGetUsersEndPoint nvarchar(max) NULL,
    SPPRHBDuitNowQRImageEndPoint nvarchar(max) NULL,
    SPPRHBDuitNowQRTransactionInquiryEndPoint nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    Stamp int NULL,
    SPPGetRHBReflexTokenEndPoint nvarchar(max) NULL,
    SPPGetActiveRHBUsersEndPoint nvarchar(max) NULL,
    AcSPPStore nvarchar(255) NULL,
    e nvarchar(255) NULL
)
GO
CREATE TABLE AcStkAdjD (
    DocumentNo nvarchar(max) NULL,
    ItemNo int NULL,
    StockID nvarchar(max) NULL,
    UOM nvarchar(max) NULL,
    UomQty decimal(18,4) NULL,
    Notes nvarchar(max) NULL,
    Cost decimal(18,4) NULL,
    PosPrice decimal(18,2) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcStkAdjM (
    DocumentNo nvarchar(max) NULL,
    DocumentDate datetime NULL,
    AdjustmentType nvarchar(max) NULL,
    Remark nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcStkAll (
    Code nvarchar(20) NULL,
    Uom nvarchar(5) NULL,
    IsBaseUom nvarchar(1) NULL,
    BaseUom nvarchar(5) NULL,
    Operator nvarchar(1) NULL,
    Conversion_Rate decimal(18,4) NULL,
    UomPrice decimal(18,4) NULL,
    BarCode nvarchar(20) NULL,
    POSPrice decimal(18,2) NULL,
    Description nvarchar(100) NULL,
    Description1 nvarchar(100) NULL,
    Category nvarchar(10) NULL,
    Cost decimal(18,4) NULL,
    Price1 decimal(18,2) NULL,
    Price2 decimal(18,2) NULL DEFAULT 0,
    Price3 decimal(18,2) NULL DEFAULT 0,
    Price4 decimal(18,2) NULL DEFAULT 0,
    Price5 decimal(18,2) NULL DEFAULT 0,
    Margin decimal(18,2) NULL,
    MinimumQty decimal(18,4) NULL,
    ReOrderQty decimal(18,4) NULL,
    BalanceQty decimal(18,4) NULL,
    Notes nvarchar(max) NULL,
    Grp nvarchar(10) NULL,
    Brand nvarchar(10) NULL,
    SalesAccount nvarchar(10) NULL,
    SalesReturn nvarchar(10) NULL,
    Colour nvarchar(10) NULL,
    Sizes nvarchar(10) NULL,
    MinimumPrice decimal(18,2) NULL,
    UomPoints decimal(18,4) NULL,
    UomRedeemPoints decimal(18,4) NULL,
    POSPoints decimal(18,4) NULL,
    POSRedeemPoints decimal(18,4) NULL,
    ISBN nvarchar(30) NULL,
    Pwp nvarchar(1) NULL,
    PwpDate datetime NULL,
    UomPwpAmount decimal(18,4) NULL,
    UomPwpPrice decimal(18,4) NULL,
    POSPwpAmount decimal(18,2) NULL,
    POSPwpPrice decimal(18,2) NULL,
    MixID nvarchar(20) NULL,
    DiscQty decimal(18,4) NULL,
    Discount decimal(18,2) NULL,
    DownloadBal decimal(18,2) NULL,
    CalcBal decimal(18,2) NULL,
    UomIsFreeOne nvarchar(1) NULL,
    POSIsFreeOne nvarchar(1) NULL,
    PromoPrice decimal(18,2) NULL,
    PromoStaTime datetime NULL,
    PromoEndTime datetime NULL,
    IsSerial nvarchar(1) NULL,
    IsWeightItem nvarchar(1) NULL,
    StkStaDate datetime NULL,
    PwpEndDate datetime NULL,
    FreeStaDate datetime NULL,
    FreeEndDate datetime NULL,
    ChPriceExc nvarchar(1) NULL,
    Counter nvarchar(10) NULL,
    EditDate datetime NULL,
    MixStaDate datetime NULL,
    MixEndDate datetime NULL,
    MixNoOfItem int NULL,
    MixDiscount decimal(18,2) NULL,
    PicturePath nvarchar(500) NULL,
    Tax decimal(18,2) NULL,
    ArticleNo nvarchar(20) NULL,
    DiscQtyIsValue nvarchar(1) NULL,
    Active nvarchar(1) NULL,
    NextModifierGroup nvarchar(50) NULL,
    CreateBy nvarchar(10) NULL,
    EditBy nvarchar(10) NULL,
    CreateDate datetime NULL,
    IsFromICenter nvarchar(1) NULL,
    IsStkGiveFreeDiffItem nvarchar(1) NULL,
    IsFreeDiffItem nvarchar(1) NULL,
    FreeDiffItemStaDate datetime NULL,
    FreeDiffItemEndDate datetime NULL,
    GiveFreeDiffItemStaDate datetime NULL,
    GiveFreeDiffItemEndDate datetime NULL,
    RangeDiscStaDate datetime NULL,
    RangeDiscEndDate datetime NULL,
    IsRangeDisc nvarchar(1) NULL,
    sIsGSTCom nvarchar(1) NULL,
    NotAllowDiscount nvarchar(1) NULL,
    AcGstTaxCodeSupply nvarchar(20) NULL,
    IsEnableServiceCharge nvarchar(1) NULL,
    PrinterGroup nvarchar(10) NULL,
    StockPrice2IsGSTInclusive nvarchar(1) NULL,
    StockPrice3IsGSTInclusive nvarchar(1) NULL,
    StockPrice4IsGSTInclusive nvarchar(1) NULL,
    StockPrice5IsGSTInclusive nvarchar(1) NULL,
    StockIsOpenQuantity nvarchar(1) NULL,
    StockIsSerialNumber nvarchar(1) NULL,
    AcTaxIDSupplySST nvarchar(20) NULL,
    IsEnableQuantityAlertLevelOnSell_Company nvarchar(1) NULL,
    IsEnableQuantityAlertLevelOnSell_Location nvarchar(1) NULL,
    Point decimal(18,4) NULL,
    PriceGlobal nvarchar(255) NULL,
    IsGiftWithPurchaseItem nvarchar(255) NULL,
    PosCost decimal(18,4) NULL,
    IsEnablePOSScan nvarchar(255) NULL,
    IsPoisonCCategoryItem nvarchar(255) NULL,
    AcStockPoisonCCategoryID nvarchar(255) NULL,
    y nvarchar(255) NULL
)
GO
CREATE TABLE AcStkAllFirstModGrp (
    Barcode nvarchar(255) NULL,
    FirstModifierGroup nvarchar(255) NULL
)
GO
CREATE TABLE AcStkAllImport (
    Tick nvarchar(1) NULL,
    Code nvarchar(20) NULL,
    Description nvarchar(100) NULL,
    Uom nvarchar(5) NULL,
    Barcode nvarchar(20) NULL,
    PosPrice nvarchar(max) NULL,
    _POSPrice decimal(18,2) NULL
)
GO
CREATE TABLE AcStkBal (
    Counter nvarchar(255) NULL,
    BalanceQty decimal(18,4) NULL,
    Code nvarchar(255) NULL
)
GO
CREATE TABLE AcStkBalanceSync (
    StockId nvarchar(255) NULL,
    Balance decimal(18,2) NULL,
    SyncDate datetime NULL
)
GO
CREATE TABLE AcStkMultiBarcode (
    BarCode nvarchar(255) NULL,
    StockID nvarchar(255) NULL,
    Uom nvarchar(255) NULL
)
GO
CREATE TABLE AcStkPoisonCCategory (
    IsEnableReminderForPOS nvarchar(255) NULL,
    AcStockPoisonCCategoryID nvarchar(255) NULL,
    AcStockPoisonCCategoryDesc nvarchar(255) NULL
)
GO
CREATE TABLE AcStkPoisonPrescription (
    ArticleCode nvarchar(max) NULL,
    PoisonCategory nvarchar(max) NULL,
    Dosage nvarchar(max) NULL,
    DosageForm nvarchar(max) NULL,
    Route nvarchar(max) NULL,
    IntakeInstruction nvarchar(max) NULL,
    IntakeMethod nvarchar(max) NULL,
    SpecialInstruction nvarchar(max) NULL,
    Frequency nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditDate datetime NULL,
    CreateBy nvarchar(max) NULL,
    EditBy nvarchar(max) NULL,
    m nvarchar(255) NULL
)
GO
CREATE TABLE AcStkUom (
    Barcode nvarchar(255) NULL,
    UomDescription nvarchar(255) NULL,
    StockID nvarchar(255) NULL,
    Uom nvarchar(255) NULL,
    RedeemPoints nvarchar(255) NULL,
    baseuom nvarchar(255) NULL,
    operator nvarchar(255) NULL,
    conversion_rate decimal(18,4) NULL,
    uomPrice decimal(18,4) NULL,
    IsBaseUom nvarchar(255) NULL
)
GO
CREATE TABLE AcStockBatchBalanceLocation (
    AcStockID nvarchar(40) NULL,
    AcStockUOMID nvarchar(20) NULL,
    AcCompanyID nvarchar(max) NULL,
    StockBatchNumber nvarchar(max) NULL,
    AcLocationID nvarchar(max) NULL,
    QuantityIn nvarchar(max) NULL,
    QuantityOut nvarchar(max) NULL,
    BalanceQuantity decimal(18,4) NULL,
    CreateDate datetime NULL,
    EditDate datetime NULL,
    StockBatchAdmissionDate datetime NULL,
    StockBatchExpiryDate datetime NULL,
    StockBatchManufactureDate datetime NULL,
    ItemRemark1 nvarchar(max) NULL,
    ItemRemark2 nvarchar(max) NULL,
    ItemRemark3 nvarchar(max) NULL,
    Quantity decimal(18,4) NULL
)
GO
CREATE TABLE AcStockCompany (
    StockDescription1 nvarchar(255) NULL,
    StockDescription2 nvarchar(255) NULL,
    AcStockID nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL,
    StockIsSerialNumber nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    StockPrice1 nvarchar(255) NULL
)
GO
CREATE TABLE AcStockPoisonPrescriptionFrequency (
    RecNo nvarchar(max) NULL,
    FrequencyID nvarchar(max) NULL,
    DisplaySeq decimal(18,2) NULL,
    CreateDate datetime NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcStockPoisonPrescriptionIndication (
    RecNo nvarchar(max) NULL,
    IndicationID nvarchar(max) NULL,
    DisplaySeq decimal(18,2) NULL,
    CreateDate datetime NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE AcStockPosImage (
    ImageDisplay nvarchar(255) NULL,
    StockBarcode nvarchar(255) NULL
)
GO
CREATE TABLE AcStockPriceBookD (
    PriceBookPrice decimal(18,2) NULL,
    PriceBookIsTaxInclusive nvarchar(255) NULL,
    AcStockID nvarchar(255) NULL,
    AcStockUomID nvarchar(255) NULL,
    AcStockPriceBookMID nvarchar(255) NULL
)
GO
CREATE TABLE AcStockPriceBookM (
    IsPriceExclusive nvarchar(255) NULL,
    AcStockPriceBookMID nvarchar(255) NULL
)
GO
CREATE TABLE AcStockRemarkTemplateAs (
    AcStockID nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL,
    AcStockRemarkTemplateMID nvarchar(255) NULL
)
GO
CREATE TABLE AcStockRemarkTemplateD (
    AcStockRemarkTemplateMID nvarchar(255) NULL,
    DisplaySeq int NULL
)
GO
CREATE TABLE AcStockRemarkTemplateM (
    AcStockRemarkTemplateMID nvarchar(255) NULL,
    AcStockRemarkTemplateMDesc nvarchar(255) NULL
)
GO
CREATE TABLE AcStockSerialBalanceLocation (
    QuantityOut nvarchar(255) NULL,
    BalanceQuantity decimal(18,4) NULL,
    AcStockID nvarchar(255) NULL,
    AcStockUOMID nvarchar(255) NULL,
    StockSerialNumber nvarchar(255) NULL
)
GO
CREATE TABLE AcSurveyAnswer (
    AcSurveyAnswerID nvarchar(255) NULL,
    SurveyAnswer nvarchar(255) NULL,
    AcSurveyQuestionID nvarchar(255) NULL,
    ItemDisplaySeq int NULL
)
GO
CREATE TABLE AcSurveyCampaign (
    AcSurveyCampaignID nvarchar(255) NULL,
    AcSurveyTemplateMID nvarchar(255) NULL,
    SurveystartDate datetime NULL,
    SurveyEndDate datetime NULL
)
GO
CREATE TABLE AcSurveyQuestion (
    SurveyQuestion nvarchar(255) NULL,
    AcSurveyQuestionID nvarchar(255) NULL,
    IsActive nvarchar(255) NULL
)
GO
CREATE TABLE AcSurveyTemplateD (
    AcSurveyQuestionID nvarchar(255) NULL,
    AcSurveyTemplateMID nvarchar(255) NULL,
    ItemDisplaySeq int NULL
)
GO
CREATE TABLE AcTaxEffectiveAs (
    AcTaxID nvarchar(255) NULL,
    TaxPercent decimal(18,4) NULL,
    EffectiveFrom nvarchar(255) NULL,
    EffectiveTo nvarchar(255) NULL
)
GO
CREATE TABLE AcTimeAttend (
    Code nvarchar(20) NULL,
    SwapDate datetime NULL,
    SwapTimeIn datetime NULL,
    SwapTimeOut datetime NULL,
    SwapType nvarchar(50) NULL,
    LastSwapDate datetime NULL,
    CreateBy nvarchar(20) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(20) NULL,
    EditDate datetime NULL,
    IsForceOut nvarchar(255) NULL,
    d nvarchar(255) NULL,
    IsSync nvarchar(255) NULL,
    SwapTime datetime NULL,
    FORCEOUTBY nvarchar(255) NULL,
    FORCEOUTDATE datetime NULL,
    NAME nvarchar(max) NULL,
    SWIPEIN datetime NULL,
    SWIPETYPE nvarchar(max) NULL,
    SWIPEOUT datetime NULL,
    LASTSWIPE datetime NULL
)
GO
CREATE TABLE AcTimeAttendList (
    NAME nvarchar(20) NULL,
    SWIPEIN datetime NULL,
    SWIPETYPE nvarchar(50) NULL,
    SWIPEOUT datetime NULL,
    LASTSWIPE datetime NULL
)
GO
CREATE TABLE AcTNPNews (
    AcTNPNewsDate datetime NULL,
    AcTNPNewsExpiryDate datetime NULL
)
GO
CREATE TABLE AcTnPPromoCardGroup (
    CardGroup nvarchar(255) NULL
)
GO
CREATE TABLE AcUom (
    Code nvarchar(max) NULL,
    Description nvarchar(max) NULL
)
GO
CREATE TABLE AcVoucherD (
    VoucherUsedCount int NULL,
    VoucherNo nvarchar(255) NULL,
    EditDate datetime NULL,
    Stamp nvarchar(255) NULL
)
GO
CREATE TABLE AcVoucherTrx (
    Terminal nvarchar(255) NULL,
    ReceiptNo nvarchar(255) NULL,
    ReceiptDocDate datetime NULL,
    DocumentNo nvarchar(255) NULL,
    VoucherNo nvarchar(255) NULL,
    CreateBy nvarchar(255) NULL,
    CreateDate datetime NULL,
    ApprovalBy nvarchar(255) NULL,
    IsSync nvarchar(255) NULL
)
GO
CREATE TABLE acvw_AcLalamoveDODocumentNo (
    DocumentNo nvarchar(20) NULL,
    StopIndex int NULL,
    AcLalamoveGuid uniqueidentifier NULL,
    status nvarchar(max) NULL,
    CustomerQuotedDeliveryCost decimal(18,4) NULL,
    CustomerName nvarchar(max) NULL,
    FullStatus nvarchar(max) NULL
)
GO
CREATE TABLE AcvwHomeDeliveryServiceDocNo (
    AcHomeDeliveryServiceOrderMGUID uniqueidentifier NULL,
    DocumentNo nvarchar(max) NULL,
    CustomerName nvarchar(max) NULL
)
GO
CREATE TABLE AcWaitLstProgress (
    DocumentNo nvarchar(255) NULL,
    Terminal nvarchar(255) NULL,
    GroupType nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL,
    StockID nvarchar(255) NULL,
    Description nvarchar(255) NULL,
    UomQty decimal(18,4) NULL,
    Uom nvarchar(255) NULL,
    TimeOrder nvarchar(255) NULL,
    WaitMinutes nvarchar(255) NULL,
    IsCookProgress nvarchar(255) NULL,
    OrderCookTime datetime NULL,
    TableNo nvarchar(255) NULL,
    Category nvarchar(255) NULL,
    Minutes nvarchar(255) NULL,
    RunSameItemID nvarchar(255) NULL,
    IsDone nvarchar(255) NULL
)
GO
CREATE TABLE ACWeChatPaymentSetting (
    ClientID nvarchar(255) NULL,
    ClientSecret nvarchar(255) NULL,
    AccessToken nvarchar(255) NULL,
    RefreshToken nvarchar(255) NULL,
    PrivateRSAKey nvarchar(255) NULL,
    StoreID nvarchar(255) NULL,
    IsSandBox nvarchar(255) NULL
)
GO
CREATE TABLE AcWeChatPayStore (
    WeChatPayAccessToken nvarchar(255) NULL,
    WeChatPayAppClientID nvarchar(255) NULL
)
GO
CREATE TABLE AcXilnexDepositSalesPaymentList (
    Documentno nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL,
    XilnexPaymentID nvarchar(255) NULL
)
GO
CREATE TABLE AcXilnexDepositSalesSubmit (
    DocumentNo nvarchar(255) NULL,
    LastSubmittedDate datetime NULL,
    IsToRefundDeposit nvarchar(255) NULL,
    XilnexDepositDocumentno nvarchar(255) NULL,
    IsSubmitUpdate datetime NULL,
    IsCompletedSales nvarchar(255) NULL,
    IsPostToSalesInvoice nvarchar(255) NULL,
    XilnexDocumentNo nvarchar(255) NULL,
    RefundReceiptNo nvarchar(255) NULL
)
GO
CREATE TABLE AcXilnexDepositSalesSubmitHist (
    DocumentNo nvarchar(255) NULL,
    SubmitJSONString nvarchar(255) NULL,
    ResponseJSONString nvarchar(255) NULL,
    SubmitURL nvarchar(255) NULL,
    ResponseStatus nvarchar(255) NULL,
    ErrorMessage nvarchar(255) NULL,
    AttemptDate datetime NULL
)
GO
CREATE TABLE AcXilnexDepositSalesSubmitStockList (
    XilnexDepositOrderID nvarchar(255) NULL,
    XilnexDepositOrderItemID nvarchar(255) NULL,
    AcXilnexItemID nvarchar(255) NULL,
    Documentno nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL,
    XilnexOrderID nvarchar(255) NULL,
    XilnexOrderItemID nvarchar(255) NULL
)
GO
CREATE TABLE acxilnexOutlet (
    Xilnex_LocationName nvarchar(255) NULL,
    AcXilnexOutletID nvarchar(255) NULL
)
GO
CREATE TABLE AcXilnexSalesSubmit (
    DocumentNo nvarchar(max) NULL,
    LastSubmitedTime datetime NULL,
    IsCreditSalesPaymentSubmitted nvarchar(max) NULL,
    ResponseStatus nvarchar(max) NULL,
    XilnexDocumentNo nvarchar(max) NULL
)
GO
CREATE TABLE AcXilnexSalesSubmitHist (
    DocumentNo nvarchar(max) NULL,
    AttemptDate datetime NULL,
    SubmitURL nvarchar(max) NULL,
    SubmitJSONString nvarchar(max) NULL,
    ResponseJSONString nvarchar(max) NULL,
    ResponseStatus nvarchar(max) NULL,
    ErrorMessage nvarchar(max) NULL
)
GO
CREATE TABLE AcXilnexSalesSubmitStockList (
    XilnexOrderID nvarchar(255) NULL,
    XilnexOrderItemID nvarchar(255) NULL,
    AcXilnexItemID nvarchar(255) NULL,
    Documentno nvarchar(255) NULL,
    ItemNo nvarchar(255) NULL
)
GO
CREATE TABLE AcXilnexShipmentSubmit (
    DocumentNo nvarchar(255) NULL,
    SubmitStatus nvarchar(255) NULL,
    LastSubmittedDate datetime NULL
)
GO
CREATE TABLE AcXilnexShipmentSubmitHist (
    DocumentNo nvarchar(255) NULL,
    SubmitJSONString nvarchar(255) NULL,
    ResponseJSONString nvarchar(255) NULL,
    SubmitURL nvarchar(255) NULL,
    ResponseStatus nvarchar(255) NULL,
    ErrorMessage nvarchar(255) NULL,
    AttemptDate datetime NULL
)
GO
CREATE TABLE AcXilnexStore (
    AcXilnexStoreID nvarchar(255) NULL,
    AcXilnexStoreDesc nvarchar(255) NULL,
    AcCompanyID nvarchar(255) NULL,
    IsActive nvarchar(255) NULL,
    XilnexAPIUrl nvarchar(255) NULL,
    XilnexAPIKeyAppID nvarchar(255) NULL,
    XilnexAPIKeyToken nvarchar(max) NULL,
    XilnexAPIKeyAuth nvarchar(max) NULL,
    XilnexAPIKeyIdempotencyKey nvarchar(255) NULL
)
GO
CREATE TABLE acxilnexStorelocationas (
    AcXilnexStoreID nvarchar(255) NULL,
    acXilnexOutletID nvarchar(255) NULL
)
GO
CREATE TABLE AcXilnexVoucherSubmit (
    DocumentNo nvarchar(255) NULL,
    AccsmPaymentItemNo nvarchar(255) NULL,
    SubmitStatus nvarchar(255) NULL,
    LastSubmittedDate datetime NULL
)
GO
CREATE TABLE AcXilnexVoucherSubmitHist (
    DocumentNo nvarchar(255) NULL,
    SubmitJSONString nvarchar(255) NULL,
    ResponseJSONString nvarchar(255) NULL,
    SubmitURL nvarchar(255) NULL,
    ResponseStatus nvarchar(255) NULL,
    ErrorMessage nvarchar(255) NULL,
    AttemptDate datetime NULL
)
GO
CREATE TABLE Customize_Topup (
    ID int NULL,
    CardNo nvarchar(max) NULL,
    DateInput datetime NULL,
    DateUpdate datetime NULL,
    UpdateStatus nvarchar(max) NULL,
    FValue decimal(18,2) NULL
)
GO
CREATE TABLE Customize_Transaction (
    ID int NULL,
    CardNo nvarchar(max) NULL,
    DateInput datetime NULL,
    DateUpdate datetime NULL,
    UpdateStatus nvarchar(max) NULL,
    FValue decimal(18,2) NULL
)
GO
CREATE TABLE GoogleMapApiGeoCodeQueryCache (
    QueryAddress nvarchar(max) NULL,
    GeocodeResponseJSON nvarchar(max) NULL,
    CreateDate datetime NULL
)
GO
CREATE TABLE IncardVoucherList (
    VoucherNo nvarchar(max) NULL,
    ValidDate nvarchar(max) NULL,
    ExpiryDate nvarchar(max) NULL,
    Type nvarchar(max) NULL,
    Value nvarchar(max) NULL,
    Unit nvarchar(max) NULL,
    MinSpdAmt nvarchar(max) NULL,
    MaxDisAmt nvarchar(max) NULL,
    Status nvarchar(max) NULL,
    InvoiceNo nvarchar(max) NULL,
    TerminalID nvarchar(max) NULL,
    ThisOutletRedeemable nvarchar(max) NULL,
    RewardTitle nvarchar(max) NULL
)
GO
CREATE TABLE OutOfStock (
    Barcode nvarchar(20) NULL,
    CreateBy nvarchar(50) NULL,
    CreateDate datetime NULL,
    Description nvarchar(100) NULL,
    Description1 nvarchar(100) NULL
)
GO
CREATE TABLE ResubmitEIS (
    DocumentNo nvarchar(20) NULL,
    DocumentDate datetime NULL,
    DocumentTime datetime NULL,
    Amount decimal(18,2) NULL,
    Discount decimal(18,2) NULL,
    CentBalance decimal(18,2) NULL,
    NetTotal decimal(18,2) NULL
)
GO
CREATE TABLE ROCashSaleMasterLog (
    Remark nvarchar(255) NULL,
    HoldBillNo nvarchar(255) NULL,
    Email nvarchar(255) NULL
)
GO
CREATE TABLE SelectedTable (
    DocumentNo nvarchar(20) NULL,
    TableNo nvarchar(20) NULL,
    Position int NULL,
    TotalRec int NULL,
    MasterTableNo nvarchar(20) NULL,
    Section nvarchar(20) NULL
)
GO
CREATE TABLE StampRedeemList (
    ItemDescription nvarchar(max) NULL,
    StampID nvarchar(max) NULL,
    StampRedeemValue smallint NULL,
    ID smallint NULL,
    Barcode nvarchar(max) NULL,
    Qty int NULL,
    QtyStampRedeemValue int NULL
)
GO
CREATE TABLE SysCompanyProfile (
    CompanyID int IDENTITY(1,1) NOT NULL,
    CompanyName nvarchar(max) NULL,
    ROCNo nvarchar(max) NULL,
    Address1 nvarchar(max) NULL,
    Address2 nvarchar(max) NULL,
    Address3 nvarchar(max) NULL,
    Address4 nvarchar(max) NULL,
    TelNo nvarchar(max) NULL,
    FaxNo nvarchar(max) NULL,
    EmailAddress nvarchar(max) NULL,
    WebSite nvarchar(max) NULL,
    CreatedBy nvarchar(max) NULL,
    CreatedDate datetime NULL,
    EditedBy nvarchar(max) NULL,
    EditDate datetime NULL,
    GSTCode nvarchar(max) NULL,
    TaxSVTRegistrationNo nvarchar(max) NULL,
    TaxSLTRegistrationNo nvarchar(max) NULL,
    CARSearchTerm1 nvarchar(max) NULL,
    POSReceiptText01 nvarchar(max) NULL,
    POSReceiptText02 nvarchar(max) NULL,
    POSReceiptText03 nvarchar(max) NULL,
    CARStoreName nvarchar(max) NULL,
    CARCompCodeName nvarchar(max) NULL,
    CARStreetName nvarchar(max) NULL,
    CARPosCode nvarchar(max) NULL,
    CARCity nvarchar(max) NULL,
    CARRegion nvarchar(max) NULL,
    CARCountry nvarchar(max) NULL,
    CARTelNo nvarchar(max) NULL,
    CARFaxNo nvarchar(max) NULL,
    CARMobile nvarchar(max) NULL,
    CARBranchManager nvarchar(max) NULL,
    CARAreaManager nvarchar(max) NULL,
    CARFullCompCodeName nvarchar(max) NULL,
    CARLongitude nvarchar(max) NULL,
    CARLatitude nvarchar(max) NULL,
    CARRegistrationNo nvarchar(max) NULL,
    CARPriceZone nvarchar(max) NULL,
    CAROpeningDate datetime NULL,
    CARClosingDate datetime NULL,
    CARBlockingReason nvarchar(max) NULL,
    CARBlockFromDate datetime NULL,
    CARBlockToDate datetime NULL,
    CARRegionDescription nvarchar(max) NULL,
    CARStreet4 nvarchar(max) NULL,
    CARStreet5 nvarchar(max) NULL,
    mrt nvarchar(255) NULL
)
GO
CREATE TABLE SysDocNo (
    Terminal nvarchar(max) NULL,
    DocumentGroup nvarchar(max) NULL,
    DocumentType nvarchar(max) NULL,
    Description nvarchar(max) NULL,
    LastNumber int NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL
)
GO
CREATE TABLE SysLogAPITrx (
    RecordID int IDENTITY(1,1) NOT NULL,
    LogLevel nvarchar(max) NULL,
    LogModule nvarchar(max) NULL,
    LogInfo nvarchar(max) NULL,
    TrxDate datetime NULL,
    LogData nvarchar(max) NULL
)
GO
CREATE TABLE SysLogCreditCardTerminal (
    IntegrationType nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    MessageData nvarchar(max) NULL,
    MessageDataType nvarchar(max) NULL,
    UserCode nvarchar(max) NULL,
    TrxDate datetime NULL,
    IsSync nvarchar(max) NULL,
    RecordID bigint NULL,
    TerminalID nvarchar(max) NULL
)
GO
CREATE TABLE SysLogCreditCardTerminalFieldData (
    IntegrationType nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    MessageData nvarchar(max) NULL,
    MessageDataParse nvarchar(max) NULL,
    Usercode nvarchar(max) NULL,
    TrxDate datetime NULL
)
GO
CREATE TABLE SysLogEWalletTrx (
    RecordID uniqueidentifier NULL,
    LogLevel int NULL,
    LogInfo nvarchar(max) NULL,
    TrxDate datetime NULL,
    LogData nvarchar(max) NULL
)
GO
CREATE TABLE SysLogGivadoWebAPIRequest (
    SolvaDexOrderID nvarchar(max) NULL,
    JsonRequestBody nvarchar(max) NULL,
    IsSuccess nvarchar(max) NULL,
    RequestResult nvarchar(max) NULL,
    Usercode nvarchar(max) NULL,
    TrxDate datetime NULL
)
GO
CREATE TABLE SysLogGrabMartAPI (
    LogDate datetime NULL,
    Cashier nvarchar(max) NULL,
    OrderID nvarchar(max) NULL,
    APIName nvarchar(max) NULL,
    RequestUrl nvarchar(max) NULL,
    StatusCode nvarchar(max) NULL,
    RequestData nvarchar(max) NULL,
    ResponseData nvarchar(max) NULL,
    ErrorMessage nvarchar(max) NULL
)
GO
CREATE TABLE SysLogINCardAPI (
    DocumentNo nvarchar(max) NULL,
    RequestUrl nvarchar(max) NULL,
    RequestData nvarchar(max) NULL,
    ResponseData nvarchar(max) NULL,
    ErrorMessage nvarchar(max) NULL,
    IsSetTimeOut nvarchar(max) NULL,
    RequestTimeOut nvarchar(max) NULL,
    Usercode nvarchar(max) NULL,
    TrxDate datetime NULL
)
GO
CREATE TABLE SysLogIntegrationAPI (
    APIProvider nvarchar(max) NULL,
    DocumentNo nvarchar(max) NULL,
    RequestMethod nvarchar(max) NULL,
    RequestData nvarchar(max) NULL,
    ResponseData nvarchar(max) NULL,
    ErrorMessage nvarchar(max) NULL,
    RequestUrl nvarchar(max) NULL,
    IsSetTimeOut nvarchar(max) NULL,
    RequestTimeOut nvarchar(max) NULL,
    Usercode nvarchar(max) NULL,
    TrxDate datetime NULL
)
GO
CREATE TABLE SysLogINcardRegistration (
    RecordID int IDENTITY(1,1) NOT NULL,
    RegistrationDate datetime NULL,
    RegistrationTime datetime NULL,
    LocationID nvarchar(max) NULL,
    TerminalID nvarchar(max) NULL,
    CashierID nvarchar(max) NULL,
    MemberNo nvarchar(max) NULL,
    Reason nvarchar(max) NULL,
    IsSync nvarchar(max) NULL
)
GO
CREATE TABLE SysLogNotice2GoAPI (
    DocumentNo nvarchar(max) NULL,
    RequestUrl nvarchar(max) NULL,
    RequestData nvarchar(max) NULL,
    ResponseData nvarchar(max) NULL,
    ErrorMessage nvarchar(max) NULL,
    Usercode nvarchar(max) NULL,
    TrxDate datetime NULL
)
GO
CREATE TABLE SysLogRMSTNGTerminal (
    RecordID uniqueidentifier NULL,
    DocumentNo nvarchar(max) NULL,
    MessageType nvarchar(20) NULL,
    RequestHexString nvarchar(max) NULL,
    UserCode nvarchar(20) NULL,
    RequestTime datetime NULL,
    ServiceType nvarchar(50) NULL,
    IsSync nvarchar(1) NULL
)
GO
CREATE TABLE SysLogTrxErr (
    ModuleCode nvarchar(max) NULL,
    Usercode nvarchar(max) NULL,
    TrxDate datetime NULL,
    ErrorMessage nvarchar(max) NULL
)
GO
CREATE TABLE SysLogUserActivity (
    UserCode nvarchar(255) NULL,
    TranCode nvarchar(255) NULL,
    Terminal nvarchar(255) NULL,
    Description nvarchar(255) NULL,
    TrxDate datetime NULL,
    TableName nvarchar(255) NULL,
    TrxType nvarchar(255) NULL
)
GO
CREATE TABLE SysLogUserLogin (
    UserCode nvarchar(255) NULL,
    Location nvarchar(255) NULL,
    DTLogin datetime NULL
)
GO
CREATE TABLE SysModule (
    ModuleID int NULL,
    ModuleCode nvarchar(100) NULL,
    TranID int NULL,
    TranCode nvarchar(100) NULL,
    Access nvarchar(max) NULL
)
GO
CREATE TABLE SysModuleButtonVisibility (
    TranID nvarchar(255) NULL,
    TranCode nvarchar(255) NULL
)
GO
CREATE TABLE SysModuleUser (
    TranID nvarchar(255) NULL,
    UserCode nvarchar(255) NULL,
    Code nvarchar(255) NULL
)
GO
CREATE TABLE sysParam (
    ParamValue nvarchar(50) NULL,
    CurrentVersion nvarchar(255) NULL
)
GO
CREATE TABLE SysReportFormat (
    Type nvarchar(max) NULL,
    Title nvarchar(max) NULL,
    Layout nvarchar(max) NULL,
    CreateBy nvarchar(max) NULL,
    CreateDate datetime NULL,
    EditBy nvarchar(max) NULL,
    EditDate datetime NULL,
    IsSystem nvarchar(max) NULL,
    IsDefault nvarchar(max) NULL
)
GO
CREATE TABLE SysSetting (
    DownPassword nvarchar(50) NULL,
    UpCounter nvarchar(50) NULL,
    UpHost nvarchar(50) NULL,
    UpPort int NULL,
    UpDbName nvarchar(50) NULL,
    UpUserName nvarchar(50) NULL,
    UpPassword nvarchar(50) NULL,
    KioskPassExit nvarchar(20) NULL,
    KioskPassMain nvarchar(20) NULL,
    IsPayPrintMulti nvarchar(1) NULL,
    IsTable nvarchar(1) NULL,
    IsRoundCent nvarchar(1) NULL,
    IsWeighing nvarchar(1) NULL,
    WeightPrefixAmt nvarchar(10) NULL,
    WeightPrefixQty nvarchar(10) NULL,
    WeightAmtDec int NULL,
    WeightPrefixFrom int NULL,
    WeightPrefixTo int NULL,
    WeightBarcodeFrom int NULL,
    WeightBarcodeTo int NULL,
    WeightQtyAmtTo int NULL,
    WeightQtyAmtFrom int NULL,
    WeightQtyDec int NULL,
    PwpIsAllowDiff nvarchar(1) NULL,
    PwpDiffQty int NULL,
    PwpIsAllowSame nvarchar(1) NULL,
    Tax1 decimal(18,2) NULL,
    HoldPrintMulti nvarchar(1) NULL,
    HoldPrint int NULL,
    Tax decimal(18,2) NULL,
    TaxType int NULL,
    IsPromptHold nvarchar(1) NULL,
    Tax1TakeAway nvarchar(1) NULL,
    UserTime int NULL,
    MemberTime int NULL,
    TranTable nvarchar(1) NULL,
    ItemIncludeTax nvarchar(1) NULL,
    DrawerCreditCard nvarchar(1) NULL,
    DrawerCashInOut nvarchar(1) NULL,
    DrawerCashCount nvarchar(1) NULL,
    DelHoldControl nvarchar(1) NULL,
    AlertPrice nvarchar(1) NULL,
    KitchenWaitTime int NULL DEFAULT 0,
    KitchenProgressTime int NULL DEFAULT 0,
    KitchenWaitLstPrint nvarchar(1) NULL,
    KitchenPrgLstPrint nvarchar(1) NULL,
    KitchenWaitLstOrder nvarchar(1) NULL,
    ValidateTable nvarchar(1) NULL,
    UserToSm int NULL,
    QtyHoldControl nvarchar(1) NULL,
    DisplayLogo nvarchar(200) NULL,
    ScrollText nvarchar(max) NULL,
    ChgLastQtyControl nvarchar(1) NULL,
    AddUserToSM nvarchar(1) NULL,
    IsCrCardDualReceipt nvarchar(1) NULL,
    IsCtrlReserveTblBef nvarchar(1) NULL,
    IsCtrlReserveTblAft nvarchar(1) NULL,
    TimeReserveBef decimal(18,2) NULL DEFAULT 0,
    TimeReserveAft decimal(18,2) NULL DEFAULT 0,
    KitchenSendItemAfterPay nvarchar(1) NULL,
    MemPurQtyPerDay int NULL,
    IsMemPurQtyPerDay nvarchar(1) NULL,
    IsAllowMemConTrx nvarchar(1) NULL,
    IsAllowAuditTrack nvarchar(1) NULL,
    StockDisAllowZero nvarchar(1) NULL DEFAULT N'N',
    iMemDiscNStkPromoType int NULL DEFAULT 0,
    iMemDiscNPWPType int NULL DEFAULT 0,
    sMemDiscNQtyDiscType nvarchar(1) NULL DEFAULT N'N',
    sMemDiscNMixNMatchType nvarchar(1) NULL DEFAULT N'N',
    sMemDiscNBuy1Free1Type nvarchar(1) NULL DEFAULT N'N',
    iTnPVersion int NULL,
    IsNewInstall nvarchar(1) NULL,
    IsKioskDisplayNotes nvarchar(1) NULL,
    KioskRefreshTime int NULL,
    IsVisibleButton nvarchar(1) NULL,
    iRefreshRetrieve int NULL,
    sMsgMemDiscExMinPrice nvarchar(1) NULL,
    sUseMinPriceForMemDisc nvarchar(1) NULL,
    sCheckUserCredit nvarchar(1) NULL,
    iTypeCheckUserCredit int NULL DEFAULT 0,
    sCheckUserCreditOnHold nvarchar(1) NULL,
    DepositType int NULL,
    sSMItemPrompt nvarchar(1) NULL,
    sSMTrxType int NULL DEFAULT 0,
    sEnableMultiVoucher nvarchar(1) NULL,
    sAlertMemDateIsDue nvarchar(1) NULL,
    IsPax nvarchar(1) NULL,
    IsSalesPerson nvarchar(1) NULL,
    IsGoSalesAfterSelectTable nvarchar(1) NULL,
    sOnGST nvarchar(1) NULL,
    dGSTPercent decimal(18,4) NULL,
    sCheckHoldSale nvarchar(1) NULL,
    sCheckClockOut nvarchar(1) NULL,
    sTrackNum nvarchar(1) NULL DEFAULT N'',
    sTrackStart nvarchar(1) NULL DEFAULT N'',
    sTrackEnd nvarchar(1) NULL DEFAULT N'',
    sTrackColumn nvarchar(1) NULL DEFAULT N'',
    sFieldSeparator nvarchar(1) NULL DEFAULT N'',
    sOnlyAllowSwipe nvarchar(1) NULL DEFAULT N'N',
    IsAllowRefundBill nvarchar(1) NULL,
    IsAllowZeroPayment nvarchar(1) NULL,
    IsAllowOutOfStockOrder nvarchar(1) NULL,
    IsMaskCardNum nvarchar(1) NULL,
    sMTrackNum nvarchar(1) NULL DEFAULT N'',
    sMTrackStart nvarchar(1) NULL DEFAULT N'',
    sMTrackEnd nvarchar(1) NULL DEFAULT N'',
    sMTrackColumn nvarchar(1) NULL DEFAULT N'',
    sMFieldSeparator nvarchar(1) NULL DEFAULT N'',
    sUseDefaultDiscount nvarchar(1) NULL,
    IsForceDiscountReason nvarchar(1) NULL,
    BusinessCutOffDate nvarchar(11) NULL,
    BusinessCutOffTime nvarchar(10) NULL DEFAULT N'00:00',
    CompulsoryCancelItemReason nvarchar(1) NULL,
    IsDivertPrinter nvarchar(1) NULL,
    cardNumChar nvarchar(1) NULL DEFAULT N'',
    cardNameChar nvarchar(1) NULL DEFAULT N'',
    cardStartchar nvarchar(1) NULL DEFAULT N'',
    cardEndChar nvarchar(1) NULL DEFAULT N'',
    sManualReadFr int NULL DEFAULT 0,
    sManualReadTo int NULL DEFAULT 0,
    sMManualReadFr int NULL DEFAULT 0,
    sMManualReadTo int NULL DEFAULT 0,
    IsEnableCCTV nvarchar(1) NULL,
    CCTVIntegrationMethod nvarchar(10) NULL,
    CCTVMonitorFileName nvarchar(200) NULL,
    CCTVPrinterName nvarchar(50) NULL,
    LoginBackgroundPicPath nvarchar(200) NULL,
    InCardMechantId nvarchar(20) NULL,
    IsBillDisc nvarchar(1) NULL,
    InCardTransactionUrl nvarchar(100) NULL,
    IncardRegistrationUrl nvarchar(100) NULL,
    InCardTransactionUrlTest nvarchar(100) NULL,
    IncardRegistrationUrlTest nvarchar(100) NULL,
    InCardMode int NULL DEFAULT 0,
    BillDiscExclItemDisc nvarchar(1) NULL,
    IsAllowTradeIn nvarchar(1) NULL,
    InCardTransactionUrlOther nvarchar(100) NULL,
    IsGSTEnable nvarchar(1) NULL,
    GSTEffectiveDate datetime NULL,
    IsTax1CompoundTax nvarchar(1) NULL,
    IsKeepIncompleteSales nvarchar(1) NULL,
    InCardPointExcRedeem nvarchar(1) NULL,
    sBlockMemDateIsDue nvarchar(1) NULL,
    DefaultTaxCode nvarchar(10) NULL,
    IsUseDefaultTaxCode nvarchar(1) NULL,
    IsEnableCreditSales nvarchar(1) NULL,
    MifareSiteCode nvarchar(10) NULL,
    IsNotAllowDecimalQty nvarchar(1) NULL,
    SolvaDexHostName nvarchar(100) NULL,
    SolvaDexLicenseID nvarchar(100) NULL,
    SolvaDexIdentity nvarchar(100) NULL,
    SolvaDexUserID nvarchar(100) NULL,
    SolvaDexIsAutoRefresh nvarchar(1) NULL,
    SolvaDexPassword nvarchar(100) NULL,
    SolvaDexAutoRefreshTimeFormat nvarchar(7) NULL,
    SolvaDexAutoRefreshIn int NULL,
    SolvaDexTerminal nvarchar(50) NULL,
    SolvaDexApiURL nvarchar(300) NULL,
    DrawerCashInOutOnNew nvarchar(1) NULL,
    IsEnableSVT nvarchar(1) NULL,
    SVTEffectiveFromDate datetime NULL,
    SVTEffectiveToDate datetime NULL,
    IsEnableSLT nvarchar(1) NULL,
    SLTEffectiveFromDate datetime NULL,
    SLTEffectiveToDate datetime NULL,
    GSTEffectiveToDate datetime NULL,
    SSTManualActivation nvarchar(1) NULL DEFAULT N'N',
    IsUseOfflineStockBalance nvarchar(1) NULL DEFAULT N'N',
    IsPriceSSTExclusive nvarchar(1) NULL DEFAULT N'N',
    MenuFontSize int NULL,
    WeighingIsLinked nvarchar(1) NULL,
    WeighingComPortName nvarchar(5) NULL,
    WeighingDigitPositionFrom int NULL,
    WeighingDigitPositionTo int NULL,
    IsPOSServer nvarchar(max) NULL,
    InCardServer int NULL,
    InCardServerTLS nvarchar(10) NULL,
    InCardAPIEndPointUrl nvarchar(100) NULL,
    AcStockIDShipping nvarchar(20) NULL,
    AcStockUOMIDShipping nvarchar(20) NULL,
    IsEnableSolvaDexDeliveryApp nvarchar(1) NULL,
    IsWeighingMethod2 nvarchar(1) NULL,
    WeightM2PrefixFrom int NULL,
    WeightM2PrefixTo int NULL,
    WeightM2BarcodeFrom int NULL,
    WeightM2BarcodeTo int NULL,
    WeightM2AmtFrom int NULL,
    SystemTheme nvarchar(20) NULL,
    IsSubmitNonMemSales nvarchar(1) NULL,
    IsEnableINCardAPILog nvarchar(1) NULL,
    DownCounter nvarchar(50) NULL,
    DownHost nvarchar(50) NULL,
    Downport int NULL,
    DownDbName nvarchar(50) NULL,
    DownUserName nvarchar(50) NULL,
    WeightM2AmtTo int NULL,
    WeightM2QtyFrom int NULL,
    WeightM2QtyTo int NULL,
    WeightM2AmtDecimal int NULL,
    WeightM2QtyDecimal int NULL,
    WeightM2PrefixQtyWithDecimal nvarchar(10) NULL,
    WeightM2PrefixQtyWithoutDecimal nvarchar(10) NULL,
    LogoPicPath nvarchar(500) NULL,
    IncardRequestTime nvarchar(10) NULL,
    SolvaDexOrderIsEnableSoundNotification nvarchar(1) NULL,
    SolvaDexOrderSoundNotificationFilePath nvarchar(200) NULL,
    HomeDeliveryAutoRefreshIn int NULL,
    HomeDeliveryIsAutoRefresh nvarchar(1) NULL,
    HomeDeliveryAutoRefreshTimeFormat nvarchar(10) NULL,
    sCreditCardStart nvarchar(1) NULL,
    sCreditCardEnd nvarchar(1) NULL,
    sCreditCardColumn nvarchar(1) NULL,
    sCreditCardSeparator nvarchar(1) NULL,
    PrintByQty nvarchar(1) NULL,
    IsEnableGst nvarchar(1) NULL,
    BackendIntegrationType nvarchar(20) NULL,
    POSServerPort int NULL,
    AcClientSocketID nvarchar(40) NULL,
    SolvadexNewOrder nvarchar(1) NULL,
    IsEnableQuantityAlertLevelOnSellForPOS nvarchar(1) NULL,
    QuantityAlertLevelOnSellMethodForPOS nvarchar(10) NULL,
    SolvaDexVendor nvarchar(20) NULL,
    O2OEcomAPIURL nvarchar(300) NULL,
    O2OEcomAPIKey nvarchar(300) NULL,
    IsEnforcePasswordComplexityForPOSUser nvarchar(1) NULL,
    IsUseInCardPackage nvarchar(1) NULL,
    PrescriptionIsAbleCloseAfterPrint nvarchar(1) NULL,
    IsEnableLoadAllStockPrompt nvarchar(255) NULL,
    IsRetail nvarchar(255) NULL,
    MifareDepositBarcode nvarchar(255) NULL,
    MifareRefundBarcode nvarchar(255) NULL
)
GO
CREATE TABLE SysTerminalCounterHist (
    Terminal nvarchar(50) NULL,
    CounterOpenBy nvarchar(10) NULL,
    CounterOpenTime datetime NULL,
    CounterCloseBy nvarchar(10) NULL,
    CounterCloseTime datetime NULL,
    CounterOpenAmount decimal(18,2) NULL,
    sCounterStatus nvarchar(255) NULL
)
GO
CREATE TABLE SysTerminalCounterShiftHist (
    ShiftNo nvarchar(20) NULL,
    Terminal nvarchar(50) NULL,
    ShiftOpenBy nvarchar(10) NULL,
    ShiftOpenTime datetime NULL,
    ShiftCloseBy nvarchar(10) NULL,
    ShiftCloseTime datetime NULL,
    ShiftOpenAmount decimal(18,2) NULL,
    IsSync nvarchar(255) NULL,
    sShiftStatus nvarchar(255) NULL
)
GO
CREATE TABLE SysTerminalSetting (
    StartupScreen int NULL,
    terminal nvarchar(255) NULL,
    sIsUseOpenCounter nvarchar(255) NULL,
    sCounterStatus nvarchar(255) NULL,
    OpeningAmt decimal(18,4) NULL,
    RMSTouchNGOLastSAMMariesDate datetime NULL,
    RMSTouchNGOLastTransactionDate datetime NULL,
    InCardTerminalId nvarchar(255) NULL,
    InCardSecureCode nvarchar(255) NULL,
    InCardMacAddress nvarchar(255) NULL,
    sShiftStatus nvarchar(255) NULL,
    CurrentShiftNo nvarchar(255) NULL,
    ShiftOpenBy nvarchar(255) NULL,
    ShiftOpenTime datetime NULL,
    ShiftCloseBy nvarchar(255) NULL,
    ShiftCloseTime datetime NULL,
    CounterCloseBy nvarchar(255) NULL,
    CounterCloseTime datetime NULL,
    TouchNGoPortName nvarchar(255) NULL DEFAULT '',
    TouchNGoAccessCode nvarchar(255) NULL DEFAULT '',
    TouchNGoTerminalID nvarchar(255) NULL DEFAULT '',
    Printer nvarchar(255) NULL,
    Menu nvarchar(255) NULL,
    IsPineLabsTerminalProductionMode nvarchar(1) NULL,
    CounterOpenTime datetime NULL,
    CounterOpenAmount decimal(18,4) NULL DEFAULT 0,
    GHLBankCharges decimal(18,4) NULL DEFAULT 0,
    GHLTransactionResponseTimeOut decimal(18,4) NULL DEFAULT 0,
    iDailyDetailOrderBy int NULL DEFAULT 0,
    iDailyDetailThenBy int NULL DEFAULT 0,
    DisplayLine1 int NULL DEFAULT 0,
    DisplayLine2 int NULL DEFAULT 0,
    DisplayPosition int NULL,
    PineLabsTerminalCountDownTimer int NULL,
    ReceiptPrinting int NULL DEFAULT 0,
    ScanPaperFeed int NULL,
    AutoLockUser nvarchar(255) NULL,
    CounterOpenBy nvarchar(255) NULL,
    CounterPrefix nvarchar(255) NULL,
    CreditCardPrintDuplicate nvarchar(255) NULL,
    Display1 nvarchar(255) NULL,
    Display2 nvarchar(255) NULL,
    sDisplayBaudRate nvarchar(255) NULL,
    DisplayClose1 nvarchar(255) NULL,
    DisplayClose2 nvarchar(255) NULL,
    sDisplayDataBit nvarchar(255) NULL,
    sDisplayParity nvarchar(255) NULL,
    DisplayPort nvarchar(255) NULL,
    sDisplayStopBit nvarchar(255) NULL,
    DrawerCommand nvarchar(255) NULL,
    DrawerPort nvarchar(255) NULL,
    EISIsLink nvarchar(255) NULL,
    GHLComPortBaudRate nvarchar(255) NULL,
    GHLComPortDataBits nvarchar(255) NULL,
    GHLComPortName nvarchar(255) NULL,
    GHLComPortParity nvarchar(255) NULL,
    GHLComPortStopBits nvarchar(255) NULL,
    GHLComPortFlowControl nvarchar(255) NULL,
    GHLIsLink nvarchar(1) NULL,
    EISComPortName nvarchar(255) NULL,
    EISComPortBaudRate nvarchar(255) NULL,
    EISComPortDataBits nvarchar(255) NULL,
    EISComPortParity nvarchar(255) NULL,
    EISComPortStopBits nvarchar(255) NULL,
    FasspayComport nvarchar(255) NULL DEFAULT N'',
    IsPrintFassPaySlip nvarchar(1) NULL,
    IsKioskVisibleQty nvarchar(1) NULL,
    sIsUseCashCount nvarchar(1) NULL,
    sIsUseFloorPlan nvarchar(1) NULL,
    GHLLinkToBank nvarchar(255) NULL,
    isDescription1 nvarchar(255) NULL,
    IsEnableFingerPrintDevice nvarchar(255) NULL,
    IsForceCashCount nvarchar(255) NULL,
    IsLinkDisplay nvarchar(255) NULL,
    IsLinkDrawer nvarchar(255) NULL,
    IsLinkScreenDisplay nvarchar(255) NULL,
    sIsOpenDrawerAfterClose nvarchar(255) NULL,
    sIsOpenDrawerAfterOpen nvarchar(255) NULL,
    IsPayClose nvarchar(255) NULL,
    sIsPrintCashCount nvarchar(255) NULL,
    IsCloseCounterPrint nvarchar(255) NULL,
    sIsPrintDailycollection nvarchar(255) NULL,
    sIsPrintDailyDetail nvarchar(255) NULL,
    sIsPrintDailySummary nvarchar(255) NULL,
    sIsPrintDepositCollection nvarchar(255) NULL,
    sIsPrintEOD nvarchar(255) NULL,
    IsPrinteWalletSlip nvarchar(255) NULL,
    sIsPrintPointRedemption nvarchar(255) NULL,
    sIsPrintRefund nvarchar(255) NULL,
    IsPrintReportInDotMatrix nvarchar(255) NULL,
    IsScanPrintCut nvarchar(255) NULL,
    IsUseCashDrawerCommand nvarchar(255) NULL,
    IsUseScreenDisplay2 nvarchar(255) NULL,
    sDisplayManualSetting nvarchar(255) NULL,
    MifareComPortName nvarchar(255) NULL DEFAULT N'',
    sPromptMultiReceiptRep nvarchar(255) NULL,
    RevenueTerminalComPort nvarchar(255) NULL DEFAULT N'',
    RMSTouchNGOPortName nvarchar(255) NULL,
    ShutDownWin nvarchar(255) NULL,
    TerminalCashLimitAlert nvarchar(255) NULL,
    TimeAttendLoginPwdType nvarchar(255) NULL,
    IsAdvTimeAttendType nvarchar(255) NULL,
    WeighingMachineModel nvarchar(255) NULL DEFAULT N''
)
GO
CREATE TABLE Vloy_mt_CardType (
    CardTypeCode nvarchar(max) NULL,
    CardTypeName nvarchar(max) NULL,
    MemberTypeCode nvarchar(max) NULL,
    RefundAmt decimal(18,2) NULL,
    PointAmount decimal(18,4) NULL,
    PointValue decimal(18,4) NULL,
    RefCard nvarchar(max) NULL,
    DiscountType nvarchar(max) NULL,
    PriceGroupCode nvarchar(max) NULL,
    DiscountValue decimal(18,2) NULL,
    PromoPeriod1 nvarchar(max) NULL,
    PromoPeriod2 nvarchar(max) NULL,
    PromoPeriod3 nvarchar(max) NULL,
    MifareDiscPec decimal(18,2) NULL
)
GO
CREATE TABLE Vloy_mt_Member (
    NationCode nvarchar(20) NULL,
    MifareType bit NULL,
    PointLastUpdate datetime NULL,
    MStatus smallint NULL,
    MemberCode nvarchar(20) NULL,
    MemberName nvarchar(100) NULL,
    MemberTitleCode nvarchar(20) NULL,
    Age int NULL,
    ICNew nvarchar(20) NULL,
    ICOld nvarchar(20) NULL,
    DOB datetime NULL,
    Sex nvarchar(1) NULL,
    Race nvarchar(1) NULL,
    ReligionCode nvarchar(20) NULL,
    MaritalStatus nvarchar(1) NULL,
    WeddingAnniversary datetime NULL,
    TelNo nvarchar(100) NULL,
    FaxNo nvarchar(20) NULL,
    HpNo nvarchar(20) NULL,
    Website nvarchar(100) NULL,
    EmailAdd nvarchar(100) NULL,
    ResidentAdd1 nvarchar(100) NULL,
    ResidentAdd2 nvarchar(100) NULL,
    ResidentAdd3 nvarchar(100) NULL,
    ResidentAdd4 nvarchar(100) NULL,
    CardNo nvarchar(20) NULL,
    CardName nvarchar(100) NULL,
    CardTypeCode nvarchar(20) NULL,
    MemberStatusCode nvarchar(20) NULL,
    RedemptionType int NULL,
    NonActive bit NULL,
    JoinDate datetime NULL,
    ExpireDate datetime NULL,
    CancellationDate datetime NULL,
    Remark1 nvarchar(100) NULL,
    Remark2 nvarchar(100) NULL,
    Remark3 nvarchar(100) NULL,
    BalancePoint decimal(18,4) NULL,
    Reason nvarchar(100) NULL,
    CurrentPoint decimal(18,4) NULL,
    PassportNo nvarchar(50) NULL,
    CountryCode nvarchar(50) NULL
)
GO
CREATE TABLE AcSmartUpdater (
    ProductName nvarchar(50) NOT NULL,
    ProductVersion nvarchar(20) NOT NULL,
    ProductBuild nvarchar(10) NOT NULL,
    ScriptSeq int NOT NULL DEFAULT 1,
    ScriptFileName nvarchar(50) NOT NULL,
    IsScriptRun nvarchar(1) NOT NULL DEFAULT N'N',
    ScriptRunCount int NOT NULL DEFAULT 0,
    IsScriptRunHasError nvarchar(1) NOT NULL DEFAULT N'N',
    ScriptRunDate datetime NULL,
    ErrorLog nvarchar(4000) NULL,
    PRIMARY KEY (ProductName, ProductVersion, ProductBuild, ScriptSeq)
)
GO
