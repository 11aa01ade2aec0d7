-- The rows that the program's first start needs: a company, the system settings row, a terminal
-- (named after this machine, as the program names its terminal when no Terminal.ini says otherwise)
-- and a user to log in with (password 1234).
INSERT INTO SysCompanyProfile (CompanyName) VALUES (N'My Company')
GO
INSERT INTO SysSetting (LoginBackgroundPicPath, DownHost, WeighingIsLinked, WeighingComPortName, WeighingDigitPositionFrom, WeighingDigitPositionTo, IsEnableSolvaDexDeliveryApp, iTnPVersion, MenuFontSize)
VALUES (NULL, N'', N'N', N'', 0, 0, N'N', 0, 8)
GO
INSERT INTO SysTerminalSetting (Terminal, StartupScreen, sIsUseOpenCounter, sCounterStatus) VALUES (HOST_NAME(), N'1', N'N', N'O')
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
