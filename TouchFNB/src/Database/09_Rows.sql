-- The rows that the program's first start needs: a company, the system settings row, a terminal
-- (named after this machine, as the program names its terminal when no Terminal.ini says otherwise)
-- and a user to log in with (password 1234).
INSERT INTO SysCompanyProfile (CompanyName) VALUES (N'My Company')
GO
INSERT INTO SysSetting (LoginBackgroundPicPath, DownHost, WeighingIsLinked, WeighingComPortName, WeighingDigitPositionFrom, WeighingDigitPositionTo, IsEnableSolvaDexDeliveryApp, iTnPVersion, MenuFontSize,
    IsGSTEnable, IsEnableSLT, SLTEffectiveFromDate, SLTEffectiveToDate, IsEnableSVT, SVTEffectiveFromDate, SVTEffectiveToDate,
    HomeDeliveryIsAutoRefresh, HomeDeliveryAutoRefreshIn, HomeDeliveryAutoRefreshTimeFormat, DepositType)
VALUES (NULL, N'', N'N', N'', 0, 0, N'N', 0, 8, N'N', N'N', '2018-09-01', '2099-12-31', N'N', '2018-09-01', '2099-12-31',
    N'N', 5, N'Minutes', 0)
GO
-- The price checker clears a shown item after this many seconds.
UPDATE SysSetting SET KioskRefreshTime = 10
GO
-- Retrieve lists the held bills again after this many seconds.
UPDATE SysSetting SET iRefreshRetrieve = 30
GO
-- The sales and service tax codes (off in SysSetting above; frmMain's start still reads their rates), and
-- the default customer, the key by which the setup wizard loads this row, its group (the wizard lists the groups),
-- and the points a sale line earns (Points for each PointAmount spent), which every line works out.
INSERT INTO AcDefAcc (DefaultCardId, DefaultCardGroup, AllowPoint, Points, PointAmount, AcTaxIDSupplySST, AcTaxIDServiceChargeSVT) VALUES (N'CASH', N'NORMAL', N'N', 1, 1, N'SR', N'SV')
GO
INSERT INTO AcCardGroup (Code, Description) VALUES (N'NORMAL', N'Normal')
GO
-- The walk-in customer that a new sale is for.
INSERT INTO AcCard (Code, Name, Active, IsMember, CardGroup) VALUES (N'CASH', N'Cash Customer', N'Y', N'N', N'NORMAL')
GO
-- The payment screen's one payment type: cash, which may exceed the bill (the rest is change).
INSERT INTO AcPayment (AcPaymentCode, AcPaymentDesc, PaymentType, Active, Visible, DisplaySeq, DisplayButtonText, DisplayButtonBgColor, IsSystem,
    PaymentValue, IsForceBankName, IsForceCardNo, IsForceApprovalCode, IsAllowExceedValue, IsEnableDeposit)
VALUES (N'CASH', N'Cash', N'CASH', N'Y', N'Y', 1, N'Cash', -1, N'N', 0, N'N', N'N', N'N', N'Y', N'N')
GO
INSERT INTO AcGstTax (AcGstTaxCode, AcGstTaxDesc, GSTTax) VALUES (N'SR', N'Sales Tax', 10), (N'SV', N'Service Tax', 6)
GO
-- No cash limit alert (0 turns it off).
INSERT INTO SysTerminalSetting (Terminal, StartupScreen, sIsUseOpenCounter, sCounterStatus, sShiftStatus, Menu, TerminalCashLimitAlert) VALUES (HOST_NAME(), N'1', N'N', N'C', N'C', N'MAIN', N'0')
GO
-- The business date the sales screen shows and dates sales with, as opening a counter stores it
-- (day first); the next counter opens from it.
UPDATE SysSetting SET BusinessCutOffDate = CONVERT(nvarchar(11), GETDATE(), 103)
GO
-- The terminal's cash sale numbers (CS1, CS2, ...): AddNew reads the next one.
INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, Description, LastNumber) VALUES (HOST_NAME(), N'CS', N'ARCSH', N'Cash Sales', 1)
GO
-- The terminal's other numbered documents, the types the setup wizard numbers and the open counter's cash count.
INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, Description, LastNumber)
VALUES (HOST_NAME(), N'INV', N'ARINV', N'Invoice', 1), (HOST_NAME(), N'CC', N'ARCSC', N'InComplete Cash Sales', 1),
       (HOST_NAME(), N'H', N'RN', N'Cash Sales On Hold', 1), (HOST_NAME(), N'SF', N'STF', N'Staff Meal', 1),
       (HOST_NAME(), N'D', N'DEP', N'Deposit', 1), (HOST_NAME(), N'CIO', N'CBCIO', N'Cash In/Out', 1),
       (HOST_NAME(), N'CNT', N'CBCNT', N'Cash Count', 1), (HOST_NAME(), N'OC', N'CNTOC', N'Open Counter Cash Count', 1),
       (HOST_NAME(), N'SHFT', N'SHFT', N'Shift', 1), (HOST_NAME(), N'CRD', N'CRD', N'Card File', 1),
       (HOST_NAME(), N'R', N'PNT', N'Point Redemption', 1), (HOST_NAME(), N'BIR', N'BIR', N'Bank In Reconciliation', 1)
GO
INSERT INTO AcPersonal (Code, Name, FNBPassword, Active, IsSystemUser, isSupervisor, CanPassword, MaxDiscPercD, CreateBy, CreateDate)
VALUES (N'ADMIN', N'Administrator', dbo.Fn_Encriptar(N'1234'), N'Y', N'Y', N'Y', N'Y', 100, N'ADMIN', GETDATE())
GO
-- The access rights the program checks (FuncLib.CheckUserAccess and its kin, by TranID), grouped by
-- screen for the user setting screen; ADMIN holds them all but the kitchen screen's locks, which lock
-- the screen after an action rather than grant one.
INSERT INTO SysModule (ModuleID, ModuleCode, TranID, TranCode)
VALUES (90001, N'Sales', 10002, N'Change Price'), (90001, N'Sales', 10003, N'Discount'), (90001, N'Sales', 10004, N'Delete Item'), (90001, N'Sales', 10006, N'Hold Sales'),
       (90001, N'Sales', 10007, N'Retrieve Sales'), (90001, N'Sales', 10008, N'Reprint Receipt'), (90001, N'Sales', 10009, N'Function'), (90001, N'Sales', 10011, N'Customer'),
       (90001, N'Sales', 10012, N'Sales Person'), (90001, N'Sales', 10019, N'Enquiry'), (90001, N'Sales', 10028, N'Change Menu'), (90001, N'Sales', 10041, N'Menu'),
       (90001, N'Sales', 10059, N'Negative Quantity'), (90001, N'Sales', 10061, N'Cancel All Items'), (90001, N'Sales', 10069, N'Price Below Minimum Price'), (90001, N'Sales', 10113, N'Stock Look Up'),
       (90001, N'Sales', 10114, N'Add On'), (90001, N'Sales', 10241, N'Order Info'), (90001, N'Sales', 10242, N'Unavailable Serial Number'), (90001, N'Sales', 10250, N'Allow F5 Change Qty'),
       (90001, N'Sales', 10260, N'Price Below MAP Price'), (90001, N'Sales', 10261, N'Coupon'),
       (90002, N'Payment', 10013, N'Payment'), (90002, N'Payment', 10045, N'Service Tax'), (90002, N'Payment', 10046, N'Total Less Than Zero'), (90002, N'Payment', 10060, N'Refund and Exchange'),
       (90002, N'Payment', 10183, N'Pay Sales of Another Cashier'), (90002, N'Payment', 10254, N'Exceed Staff Purchase Limit'),
       (90003, N'Counter', 10015, N'Cash In/Out'), (90003, N'Counter', 10016, N'Cash Count'), (90003, N'Counter', 10020, N'Open Drawer'), (90003, N'Counter', 10031, N'Cash Count Check Balance'),
       (90003, N'Counter', 10040, N'Cash Count Confirm'), (90003, N'Counter', 10184, N'Open Counter'), (90003, N'Counter', 10185, N'Close Counter'), (90003, N'Counter', 10256, N'Open Shift'),
       (90003, N'Counter', 10257, N'Close Shift'), (90003, N'Counter', 10264, N'Bank In Reconciliation'),
       (90004, N'Report', 10017, N'Report'), (90004, N'Report', 10193, N'Summary Reports'), (90004, N'Report', 10194, N'Design Report'), (90004, N'Report', 10195, N'Preview Report'),
       (90004, N'Report', 10196, N'Print Report'), (90004, N'Report', 10197, N'Daily Summary'), (90004, N'Report', 10198, N'Collection Summary'), (90004, N'Report', 10199, N'Sales By Hour Summary'),
       (90004, N'Report', 10200, N'Sales Order By Hour Summary'), (90004, N'Report', 10201, N'Deposit Collection'), (90004, N'Report', 10202, N'Detail Reports'), (90004, N'Report', 10203, N'Daily Detail'),
       (90004, N'Report', 10204, N'Collection Detail'), (90004, N'Report', 10205, N'Refund'), (90004, N'Report', 10206, N'Top Sales By Quantity'), (90004, N'Report', 10207, N'Top Sales By Amount'),
       (90004, N'Report', 10208, N'Sales Person Daily Sales'), (90004, N'Report', 10209, N'Sales Person Item Daily Sales'), (90004, N'Report', 10210, N'System Reports'), (90004, N'Report', 10211, N'Audit Trail'),
       (90004, N'Report', 10212, N'Audit Trail Track'), (90004, N'Report', 10213, N'Time Attendance'), (90004, N'Report', 10214, N'User Credit'), (90004, N'Report', 10215, N'Miscellaneous Reports'),
       (90004, N'Report', 10216, N'Kitchen'), (90004, N'Report', 10217, N'Hold Kitchen'), (90004, N'Report', 10218, N'Table Slip'), (90004, N'Report', 10219, N'Waiting List In Progress'),
       (90004, N'Report', 10220, N'Waiting List Done'), (90004, N'Report', 10221, N'Open Counter'), (90004, N'Report', 10240, N'Daily Total'), (90004, N'Report', 10259, N'Design Layout'),
       (90005, N'Member', 10222, N'Member Enquiry'), (90005, N'Member', 10225, N'InCard Customer'), (90005, N'Member', 10226, N'Card Registration'), (90005, N'Member', 10227, N'Card Renew'),
       (90005, N'Member', 10228, N'Check Card Balance'), (90005, N'Member', 10229, N'Update Email'), (90005, N'Member', 10231, N'Mifare Balance'), (90005, N'Member', 10237, N'Point Redemption'),
       (90005, N'Member', 10238, N'Kiosk Check Balance'), (90005, N'Member', 10253, N'Send eReceipt'), (90005, N'Member', 10263, N'Manual OTP'),
       (90006, N'Table', 10035, N'Add Table'), (90006, N'Table', 10037, N'Delete Table'),
       (90007, N'Maintenance', 10021, N'User'), (90007, N'Maintenance', 10023, N'Customer'), (90007, N'Maintenance', 10025, N'System Setting'), (90007, N'Maintenance', 10032, N'New Sales Person'),
       (90007, N'Maintenance', 10033, N'Edit Sales Person'), (90007, N'Maintenance', 10034, N'Delete Sales Person'), (90007, N'Maintenance', 10188, N'Setup Discount'), (90007, N'Maintenance', 10189, N'New Discount'),
       (90007, N'Maintenance', 10190, N'Edit Discount'), (90007, N'Maintenance', 10191, N'Delete Discount'), (90007, N'Maintenance', 10230, N'Backup'), (90007, N'Maintenance', 10252, N'Remove Backup'),
       (90007, N'Maintenance', 10262, N'Change Password'), (90007, N'Maintenance', 10251, N'Check Version Update'), (90007, N'Maintenance', 10062, N'Edit Time Attendance'), (90007, N'Maintenance', 10192, N'Force Clock Out'),
       (90008, N'Kitchen', 10048, N'Process'), (90008, N'Kitchen', 10049, N'Process All'), (90008, N'Kitchen', 10050, N'Waiting Sort'), (90008, N'Kitchen', 10051, N'Waiting Group'),
       (90008, N'Kitchen', 10052, N'Waiting Refresh'), (90008, N'Kitchen', 10053, N'Done'), (90008, N'Kitchen', 10054, N'Progress Sort'), (90008, N'Kitchen', 10055, N'Progress Undo'),
       (90008, N'Kitchen', 10056, N'Delete Progress Item'), (90008, N'Kitchen', 10057, N'Progress Refresh'), (90008, N'Kitchen', 10064, N'Lock After Process'), (90008, N'Kitchen', 10065, N'Lock After Delivered'),
       (90008, N'Kitchen', 10066, N'Lock After Done'), (90008, N'Kitchen', 10067, N'Lock After Delete Progress Item'), (90008, N'Kitchen', 10068, N'Lock After Progress Undo'),
       (90009, N'Retrieve', 10030, N'Delete Held Sales'), (90009, N'Retrieve', 10070, N'Reprint Order List'), (90009, N'Retrieve', 10073, N'Print Held Sales'), (90009, N'Retrieve', 10075, N'Go To Sales'),
       (90009, N'Retrieve', 10223, N'Void Deposit'), (90009, N'Retrieve', 10224, N'Refund Deposit'),
       (90011, N'Stock', 10239, N'Stock Check Balance'), (90011, N'Stock', 10246, N'Price 2'), (90011, N'Stock', 10247, N'Price 3'), (90011, N'Stock', 10248, N'Price 4'),
       (90011, N'Stock', 10249, N'Price 5'), (90011, N'Stock', 10232, N'Kiosk Price 2'), (90011, N'Stock', 10233, N'Kiosk Price 3'), (90011, N'Stock', 10234, N'Kiosk Price 4'),
       (90011, N'Stock', 10235, N'Kiosk Price 5'), (90011, N'Stock', 10236, N'Kiosk Cost'), (90011, N'Stock', 10255, N'Product Balance Buffer')
GO
-- The notes and coins the cash count screens count (Denomination (RM)), in their order on the screen.
INSERT INTO AcCashCountType (AcCashCountTypeCode, AcCashCountTypeDesc, CashCountValue, Active, DisplaySeq)
VALUES (N'RM100', N'100.00', 100, N'Y', 1), (N'RM50', N'50.00', 50, N'Y', 2), (N'RM20', N'20.00', 20, N'Y', 3), (N'RM10', N'10.00', 10, N'Y', 4),
       (N'RM5', N'5.00', 5, N'Y', 5), (N'RM1', N'1.00', 1, N'Y', 6), (N'SEN50', N'0.50', 0.50, N'Y', 7), (N'SEN20', N'0.20', 0.20, N'Y', 8),
       (N'SEN10', N'0.10', 0.10, N'Y', 9), (N'SEN5', N'0.05', 0.05, N'Y', 10)
GO
INSERT INTO SysModuleUser (TranID, UserCode) SELECT TranID, N'ADMIN' FROM SysModule WHERE TranID NOT BETWEEN 10064 AND 10068
GO
-- The schema is that of the program's own version (SmartUpdaterInfo: 2023.2 Build 0009), so the
-- database says so and its upgrade scripts count as run.
INSERT INTO SysParam (ParamValue) VALUES (N'2023.2 Build 0009')
GO
INSERT INTO AcSmartUpdater (ProductName, ProductVersion, ProductBuild, ScriptSeq, ScriptFileName, IsScriptRun, ScriptRunCount, IsScriptRunHasError, ScriptRunDate)
VALUES (N'TouchPOS_Caring', N'2023.2', N'0000', 1, N'TouchPOS_Upgrade_2023_2_Build0000.sql', N'Y', 1, N'N', GETDATE())
GO
INSERT INTO AcSmartUpdater (ProductName, ProductVersion, ProductBuild, ScriptSeq, ScriptFileName, IsScriptRun, ScriptRunCount, IsScriptRunHasError, ScriptRunDate)
VALUES (N'TouchPOS_Caring', N'2023.2', N'0009', 1, N'TouchPOS_Upgrade_2023_2_Build0009.sql', N'Y', 1, N'N', GETDATE())
GO
-- The sales screen's menu MAIN: two categories on its first page, each with two items.
INSERT INTO AcPosMenu (Code, Description) VALUES (N'MAIN', N'Main Menu')
GO
INSERT INTO AcPosMenuCategory (AcPosMenuCategoryId, AcPosMenuCategoryDesc) VALUES (N'FOOD', N'Food'), (N'DRINK', N'Drinks')
GO
INSERT INTO AcPosCatMenu (Menu, Category, Position, Page) VALUES (N'MAIN', N'FOOD', 1, 1), (N'MAIN', N'DRINK', 2, 1)
GO
-- Plain items, with the supply tax code SR: sold at the counter (POS scan on), no minimum price, no serial numbers, no gift or poison flags.
INSERT INTO AcStkAll (Code, Uom, IsBaseUom, BaseUom, Operator, Conversion_Rate, BarCode, Description, Category, POSPrice, Price1, Cost, Active,
    PriceGlobal, PosCost, MinimumPrice, Tax, IsEnablePOSScan, IsGiftWithPurchaseItem, NotAllowDiscount, StockIsSerialNumber, IsPoisonCCategoryItem, AcTaxIDSupplySST, AcGstTaxCodeSupply)
VALUES (N'F001', N'UNIT', N'Y', N'UNIT', N'*', 1, N'F001', N'Fried Rice', N'FOOD', 8.50, 8.50, 3, N'Y', 8.50, 3, 0, 0, N'Y', N'N', N'N', N'N', N'N', N'SR', N'SR'),
       (N'F002', N'UNIT', N'Y', N'UNIT', N'*', 1, N'F002', N'Fried Noodles', N'FOOD', 8.00, 8.00, 3, N'Y', 8.00, 3, 0, 0, N'Y', N'N', N'N', N'N', N'N', N'SR', N'SR'),
       (N'D001', N'UNIT', N'Y', N'UNIT', N'*', 1, N'D001', N'Iced Tea', N'DRINK', 3.00, 3.00, 1, N'Y', 3.00, 1, 0, 0, N'Y', N'N', N'N', N'N', N'N', N'SR', N'SR'),
       (N'D002', N'UNIT', N'Y', N'UNIT', N'*', 1, N'D002', N'Coffee', N'DRINK', 3.50, 3.50, 1, N'Y', 3.50, 1, 0, 0, N'Y', N'N', N'N', N'N', N'N', N'SR', N'SR')
GO
INSERT INTO AcPosItemMenu (Menu, Page, Category, Barcode, Position)
VALUES (N'MAIN', 1, N'FOOD', N'F001', 1), (N'MAIN', 1, N'FOOD', N'F002', 2), (N'MAIN', 1, N'DRINK', N'D001', 1), (N'MAIN', 1, N'DRINK', N'D002', 2)
GO
