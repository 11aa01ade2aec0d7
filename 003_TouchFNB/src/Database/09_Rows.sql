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
-- The sales and service tax codes (off in SysSetting above; frmMain's start still reads their rates).
INSERT INTO AcDefAcc (AllowPoint, AcTaxIDSupplySST, AcTaxIDServiceChargeSVT) VALUES (N'N', N'SR', N'SV')
GO
INSERT INTO AcGstTax (AcGstTaxCode, AcGstTaxDesc, GSTTax) VALUES (N'SR', N'Sales Tax', 10), (N'SV', N'Service Tax', 6)
GO
-- No cash limit alert (0 turns it off).
INSERT INTO SysTerminalSetting (Terminal, StartupScreen, sIsUseOpenCounter, sCounterStatus, Menu, TerminalCashLimitAlert) VALUES (HOST_NAME(), N'1', N'N', N'C', N'MAIN', N'0')
GO
-- The business date the sales screen shows and dates sales with, as opening a counter stores it
-- (day first); the next counter opens from it.
UPDATE SysSetting SET BusinessCutOffDate = CONVERT(nvarchar(11), GETDATE(), 103)
GO
-- The terminal's cash sale numbers (CS1, CS2, ...): AddNew reads the next one.
INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, Description, LastNumber) VALUES (HOST_NAME(), N'CS', N'ARCSH', N'Cash Sales', 1)
GO
INSERT INTO AcPersonal (Code, Name, FNBPassword, Active, IsSystemUser, isSupervisor, CanPassword, MaxDiscPercD, CreateBy, CreateDate)
VALUES (N'ADMIN', N'Administrator', dbo.Fn_Encriptar(N'1234'), N'Y', N'Y', N'Y', N'Y', 100, N'ADMIN', GETDATE())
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
INSERT INTO AcStkAll (Code, Uom, IsBaseUom, BaseUom, Operator, Conversion_Rate, BarCode, Description, Category, POSPrice, Price1, Cost, Active)
VALUES (N'F001', N'UNIT', N'Y', N'UNIT', N'*', 1, N'F001', N'Fried Rice', N'FOOD', 8.50, 8.50, 3, N'Y'),
       (N'F002', N'UNIT', N'Y', N'UNIT', N'*', 1, N'F002', N'Fried Noodles', N'FOOD', 8.00, 8.00, 3, N'Y'),
       (N'D001', N'UNIT', N'Y', N'UNIT', N'*', 1, N'D001', N'Iced Tea', N'DRINK', 3.00, 3.00, 1, N'Y'),
       (N'D002', N'UNIT', N'Y', N'UNIT', N'*', 1, N'D002', N'Coffee', N'DRINK', 3.50, 3.50, 1, N'Y')
GO
INSERT INTO AcPosItemMenu (Menu, Page, Category, Barcode, Position)
VALUES (N'MAIN', 1, N'FOOD', N'F001', 1), (N'MAIN', 1, N'FOOD', N'F002', 2), (N'MAIN', 1, N'DRINK', N'D001', 1), (N'MAIN', 1, N'DRINK', N'D002', 2)
GO
