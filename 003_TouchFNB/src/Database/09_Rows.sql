-- The rows that the program's first start needs: a company, the system settings row, a terminal
-- (named after this machine, as the program names its terminal when no Terminal.ini says otherwise)
-- and a user to log in with (password 1234).
INSERT INTO SysCompanyProfile (CompanyName) VALUES (N'My Company')
GO
INSERT INTO SysSetting (LoginBackgroundPicPath) VALUES (NULL)
GO
INSERT INTO SysTerminalSetting (Terminal, StartupScreen, sIsUseOpenCounter, sCounterStatus) VALUES (HOST_NAME(), N'1', N'N', N'O')
GO
INSERT INTO AcPersonal (Code, Name, FNBPassword, Active, IsSystemUser, isSupervisor, MaxDiscPercD, CreateBy, CreateDate)
VALUES (N'ADMIN', N'Administrator', dbo.Fn_Encriptar(N'1234'), N'Y', N'Y', N'Y', 100, N'ADMIN', GETDATE())
GO
