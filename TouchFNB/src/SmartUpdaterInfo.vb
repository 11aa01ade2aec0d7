''' <summary>
''' Keeps the application's version and build identity, and uses it to bring the SQL Server database
''' and the installed program into step. RegisterScript records the expected upgrade scripts in
''' AcSmartUpdater. VersionChecking compares the SysParam version text with the compiled version.
''' VersionControl asks the user, checks the licence and runs RunUpdateScript or starts the external
''' updater. Then it re-reads AcSmartUpdater and SysParam before it allows login. RunUpdateScript
''' runs pending script files in batches, records each outcome in AcSmartUpdater and then calls
''' UpdateAutoUpdate. UpdateAutoUpdate closes the matching row in AcClientSocketPOSUpdateD, the
''' table that AutoUpdate reads to launch a file-based self-update. All versions are compared as
''' text in the form "version Build build".
''' </summary>
Public Class SmartUpdaterInfo
    ''' <summary>
    ''' Only the member names leave this class, as strings through ToString in VersionChecking's
    ''' result, and VersionControl compares against those same names, so renaming a member stays
    ''' consistent. The numeric values, starting at 1, are not read in this class.
    ''' </summary>
    Enum VersionStatus
        DatabaseNotUpdate = 1
        ApplicationNotUpdate
        DatabaseAndApplicationMatch
        VersionNotFound
    End Enum

#Region "Program Info"
    ''' <summary>
    ''' Holds the single lazily created instance that Instance returns. Shared methods reach the
    ''' program name, version and path through it.
    ''' </summary>
    Private Shared FInstance As SmartUpdaterInfo
    ''' <summary>
    ''' Backing field for ProgramPath. The constructor sets it to the running executable's path, and
    ''' script files are found in that executable's folder.
    ''' </summary>
    Dim FProgramPath As String
    ''' <summary>
    ''' Keys written by getProgramCommand into the key=value argument string passed to the external
    ''' updater process.
    ''' </summary>
    Public Const ParamProgramName As String = "ProgramName"
    Public Const ParamProgramVersion As String = "ProgramVersion"
    Public Const ParamProgramBuildNo As String = "ProgramBuild"
    Public Const ParamProgramPath As String = "ProgramPath"
    ''' <summary>
    ''' Fixed location that OpenSmartUpdater starts. Process.Start throws when the file is missing,
    ''' and OpenSmartUpdater reports that in a dialog.
    ''' </summary>
    Public Const SmartUpdaterPath As String = "C:\EldeNix\SmartUpdater\SmartUpdater.exe"
    Public Const DEBUG_SmartUpdaterPath As String = "E:\Working Directory\SmartUpdater\SmartUpdater\bin\Debug\SmartUpdater.exe"
    Public Const ProductName As String = "Smart TouchPOS"

    'Program Version
    Public Const ProductVersion As String = "2023.2"
    ''' <summary>
    ''' The build is kept as four-digit text, so "0009" sorts after "0000" in the string comparisons
    ''' used throughout. Changing the width would break that ordering.
    ''' </summary>
    Public Const ProductBuild As String = "0009"

    'Script Names
    Public Const UpdateScriptName As String = "TouchPOS_Upgrade_2023_2_Build0009.sql"
    ''' <summary>
    ''' UpgradeScriptName is registered under build "0000" of the current version. UpdateScriptName
    ''' is registered under the current build, so on a fresh registration the base script sorts and
    ''' runs before the build script.
    ''' </summary>
    Public Const UpgradeScriptName As String = "TouchPOS_Upgrade_2023_2_Build0000.sql"
    Public Const SolvaDexUpgradeScriptName As String = "TouchPOS_Upgrade_2020_2_Build0000_SolvaDex.sql"

    'Product Properties
    Public ReadOnly Property ProgramName As String
        Get
            ' Written into AcSmartUpdater.ProductName, and used to filter the rows that
            ' RegisterScript deletes and RunUpdateScript selects. Changing it would orphan rows
            ' registered under the old name.
            Return "TouchPOS_Caring"
        End Get
    End Property

    ''' <summary>
    ''' Simply exposes the compiled constants, so every instance reports the same version.
    ''' VersionChecking and other members sometimes use the constants directly and sometimes use
    ''' these properties, with identical results.
    ''' </summary>
    Public ReadOnly Property ProgramVersion As String
        Get
            Return ProductVersion
        End Get
    End Property

    Public ReadOnly Property ProgramBuildNo As String
        Get
            Return ProductBuild
        End Get
    End Property

    ''' <summary>
    ''' Settable so that callers can point script lookup at another folder. RunUpdateScript and
    ''' RunUpdateScriptByFile both take the directory part of this path.
    ''' </summary>
    Public Property ProgramPath As String
        Get
            Return FProgramPath
        End Get
        Set(value As String)
            FProgramPath = value
        End Set
    End Property

    ''' <summary>
    ''' Protected so that outside code goes through Instance and shares one object.
    ''' Application.ExecutablePath gives the full path including the exe file name, which callers
    ''' strip with GetDirectoryName.
    ''' </summary>
    Protected Sub New()
        ProgramPath = Application.ExecutablePath
    End Sub

    ''' <summary>
    ''' Creates the instance on first call and returns the same object afterwards. There is no
    ''' locking, so first use is expected from one thread.
    ''' </summary>
    Public Shared Function Instance() As SmartUpdaterInfo
        If FInstance Is Nothing Then
            FInstance = New SmartUpdaterInfo
        End If
        Return FInstance
    End Function

    ''' <summary>
    ''' Builds the updater's argument string. With the constants above, it yields
    ''' "ProgramName=&lt;name&gt;;ProgramVersion=2023.2;ProgramBuild=0009;ProgramPath=&lt;exe
    ''' path&gt;;CoverYearVersion=&lt;value&gt;". The final pair has no trailing semicolon. Values
    ''' are inserted without escaping, and CoverYearVersion is read from SmartLicenseReader at the
    ''' moment of the call.
    ''' </summary>
    Function getProgramCommand() As String
        Return String.Format("{0}={1};{2}={3};{4}={5};{6}={7};" & "CoverYearVersion={8}", ParamProgramName, ProgramName, ParamProgramVersion, ProgramVersion, ParamProgramBuildNo, ProgramBuildNo, ParamProgramPath, ProgramPath, SmartLicenseReader.Instance.CoverYearVersion.ToString)
    End Function
#End Region

#Region "Open Smart Updater"
    ''' <summary>
    ''' Ends every running process whose name matches the updater's. It waits for each one to exit,
    ''' so a freshly started instance does not overlap an old one that is still running.
    ''' </summary>
    Shared Sub KillSmartUpdater()
        Dim updaterProcesses() As Process = Process.GetProcessesByName("SmartUpdater")
        Dim updaterProcess As Process = New Process()
        For Each updaterProcess In updaterProcesses
            updaterProcess.Kill()
            updaterProcess.WaitForExit()
        Next
    End Sub

    ''' <summary>
    ''' The kill comes first so that only the newly started updater receives the current argument
    ''' string. Any exception from Process.Start is shown with a "not found" title, whatever its
    ''' real cause.
    ''' </summary>
    Shared Sub OpenSmartUpdater()
        KillSmartUpdater()
        Try
            Process.Start(SmartUpdaterPath, Instance.getProgramCommand)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "SmartUpdater.exe Not Found", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Create Smart Updater Table"
    ''' <summary>
    ''' Create Smart Updater Table, Code Snippet For Temporary Use Only
    ''' </summary>
    ''' <remarks></remarks>
    Shared Sub CreateSmartUpdaterTableToDB()
        ' The script is guarded by a sysobjects check, so running it again on a database that
        ' already has the table does nothing. The primary key of ProductName, ProductVersion,
        ' ProductBuild and ScriptSeq is the same tuple that RegisterScript's IF NOT EXISTS checks
        ' test.
        Dim strSQL As New Text.StringBuilder
        strSQL.AppendLine("IF not exists (select * from dbo.sysobjects where id = object_id(N'[dbo].[AcSmartUpdater]') and OBJECTPROPERTY(id, N'IsUserTable') = 1)")
        strSQL.AppendLine("BEGIN")
        strSQL.AppendLine("CREATE TABLE [dbo].[AcSmartUpdater](")
        strSQL.AppendLine("[ProductName] [nvarchar](50) NOT NULL,")
        strSQL.AppendLine("[ProductVersion] [nvarchar](20) NOT NULL,")
        strSQL.AppendLine("[ProductBuild] [nvarchar](10) NOT NULL,")
        strSQL.AppendLine("[ScriptSeq] [int] NOT NULL DEFAULT ((1)),")
        strSQL.AppendLine("[ScriptFileName] [nvarchar](50) NOT NULL,")
        strSQL.AppendLine("[IsScriptRun] [nvarchar](1) NOT NULL DEFAULT (N'N'),")
        strSQL.AppendLine("[ScriptRunCount] [int] NOT NULL DEFAULT ((0)),")
        strSQL.AppendLine("[IsScriptRunHasError] [nvarchar](1) NOT NULL DEFAULT (N'N'),")
        strSQL.AppendLine("[ScriptRunDate] [datetime] NULL,")
        strSQL.AppendLine("[ErrorLog] [nvarchar](4000) NULL,")
        strSQL.AppendLine("CONSTRAINT [PK_AcSmartUpdater] PRIMARY KEY CLUSTERED")
        strSQL.AppendLine("(")
        strSQL.AppendLine("[ProductName] ASC,")
        strSQL.AppendLine("[ProductVersion] ASC,")
        strSQL.AppendLine("[ProductBuild] ASC,")
        strSQL.AppendLine("[ScriptSeq] ASC")
        strSQL.AppendLine(")")
        strSQL.AppendLine(") ON [PRIMARY]")
        strSQL.AppendLine("END")
        ' Sends the whole batch in one call. The second argument 0 is passed as-is to ExecSQLCmd.
        ExecSQLCmd(strSQL.ToString, 0)
    End Sub
#End Region

#Region "Register Script"
    ''' <summary>
    ''' Builds one SQL batch and sends it with a single ExecSQL call. A DELETE comes first, then a
    ''' guarded insert for each known version with ScriptSeq 1. Because every insert is wrapped in
    ''' IF NOT EXISTS on the key, calling this repeatedly leaves exactly one row per version, and
    ''' rows already marked as run keep their state.
    ''' </summary>
    Shared Sub RegisterScript()
        Dim strSQL As New Text.StringBuilder
        ' Removes rows for this program that have not run and have no error, and whose "version
        ' Build build" text sorts above the database's current version. The guarded inserts below
        ' then put back any listed script. For example, with the database at "2021.3 Build 0000",
        ' a pending "2023.2 Build 0009" row is deleted and then re-inserted fresh.
        strSQL.AppendLine(String.Format("DELETE AcSmartUpdater WHERE ProductName = N'{0}' AND IsScriptRun = 'N' AND IsScriptRunHasError = 'N' AND (ProductVersion + ' Build ' + ProductBuild) > N'{1}'", Instance.ProgramName, GetSystemCurrentVersionWithBuildNumber.Replace("'", "''")))

        ' Each block registers one historical base script. Its version text and file name are
        ' literal, with build "0000", so a database at any older version gets the whole chain of
        ' upgrades in version order.
        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2016.1", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2016.1", "0000", "TouchPOS_Upgrade_2016_1_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2017.1", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2017.1", "0000", "TouchPOS_Upgrade_2017_1_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2017.2", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2017.2", "0000", "TouchPOS_Upgrade_2017_2_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2018.1", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2018.1", "0000", "TouchPOS_Upgrade_2018_1_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2018.2", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2018.2", "0000", "TouchPOS_Upgrade_2018_2_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2018.3", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2018.3", "0000", "TouchPOS_Upgrade_2018_3_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2019.1", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2019.1", "0000", "TouchPOS_Upgrade_2019_1_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2020.1", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2020.1", "0000", "TouchPOS_Upgrade_2020_1_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2020.2", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2020.2", "0000", "TouchPOS_Upgrade_2020_2_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2020.3", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2020.3", "0000", "TouchPOS_Upgrade_2020_3_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2021.1", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2021.1", "0000", "TouchPOS_Upgrade_2021_1_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2021.2", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2021.2", "0000", "TouchPOS_Upgrade_2021_2_Build0000.sql"))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, "2021.3", "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, "2021.3", "0000", "TouchPOS_Upgrade_2021_3_Build0000.sql"))
        strSQL.AppendLine("END")

        ' Registers the current version's base script, build "0000", under UpgradeScriptName.
        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, ProductVersion, "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, ProductVersion, "0000", UpgradeScriptName))
        strSQL.AppendLine("END")

        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, Instance.ProgramVersion, "0000"))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, Instance.ProgramVersion, "0000", UpgradeScriptName))
        strSQL.AppendLine("END")

        ' Registers the current build's script under UpdateScriptName. Because "0009" sorts after
        ' "0000", RunUpdateScript's ORDER BY runs it after the base script of the same version.
        strSQL.AppendLine(String.Format("IF NOT EXISTS (SELECT [ProductName], [ProductVersion], [ProductBuild], [ScriptSeq] FROM [dbo].[AcSmartUpdater] WHERE [ProductName] = N'{0}' AND [ProductVersion] = N'{1}' AND [ProductBuild] = N'{2}' AND [ScriptSeq] = 1) BEGIN", Instance.ProgramName, Instance.ProgramVersion, Instance.ProgramBuildNo))
        strSQL.AppendLine("INSERT INTO [AcSmartUpdater] ([ProductName], [ProductVersion], [ProductBuild], [ScriptSeq], [ScriptFileName], [IsScriptRun], [ScriptRunCount], [IsScriptRunHasError], [ScriptRunDate], [ErrorLog])")
        strSQL.AppendLine(String.Format("VALUES (N'{0}', N'{1}', N'{2}', 1, N'{3}', N'N',0, N'N', NULL, NULL)", Instance.ProgramName, Instance.ProgramVersion, Instance.ProgramBuildNo, UpdateScriptName))
        strSQL.AppendLine("END")

        ' All deletes and inserts go to the server as one text batch through ExecSQL.
        ExecSQL(strSQL.ToString)
    End Sub
#End Region

#Region "Run Script"
    ''' <summary>
    ''' Runs registered but unrun scripts that are newer than the database, oldest first, and
    ''' records each result in AcSmartUpdater. It stops at the first script that reports an error,
    ''' so later scripts never run on top of a failed one. It always ends by calling
    ''' UpdateAutoUpdate, whether or not any script ran.
    ''' </summary>
    Shared Sub RunUpdateScript()
        Dim strSQL As New Text.StringBuilder

        With strSQL
            .AppendLine("SELECT ProductName, ProductVersion, ProductBuild, ScriptSeq, ScriptFileName ")
            .AppendLine("FROM AcSmartUpdater ")
            ' Filters on IsScriptRun='N' and ScriptRunCount<=3, so a row already run, or already
            ' attempted more than three times, is not selected again.
            .AppendLine(String.Format("WHERE IsScriptRun='N' AND ScriptRunCount<=3 AND ProductName='{0}' ", Instance.ProgramName))
            ' The version comparison is done by SQL Server on text. When SysParam is empty,
            ' GetSystemCurrentVersionWithBuildNumber returns the bare version, such as "2023.2".
            ' That string is a prefix of "2023.2 Build 0000" and sorts below it, so the current
            ' version's rows are still selected.
            .AppendLine(String.Format("AND (ProductVersion + ' Build ' + ProductBuild) > '{0}' ", GetSystemCurrentVersionWithBuildNumber.Replace("'", "''")))
            .AppendLine("ORDER BY ProductVersion, ProductBuild, ScriptSeq")
        End With

        ' The second query finds the highest "version Build build" among rows that ran without
        ' error, across all product names. It is used to skip pending rows that are not above that
        ' level.
        Dim tblScriptToRun = OpenSql(strSQL.ToString)
        Dim rRecord = OpenSql("Select Top 1 ProductVersion+' Build '+ProductBuild As rRecord From AcSmartUpdater Where IsScriptRun='Y' And IsScriptRunHasError='N' Order By ProductVersion Desc,ProductBuild Desc")
        For Each rsnScript As DataRow In tblScriptToRun.Rows
            If rRecord.Rows.Count > 0 Then
                Dim sScriptFullName As String = rsnScript.Item("ProductVersion").ToString & " Build " & rsnScript.Item("ProductBuild").ToString
                ' Skips a pending script whose text is not greater than the last successful one.
                ' For example, if "2021.3 Build 0000" has already succeeded, a pending "2021.2
                ' Build 0000" is passed over.
                If sScriptFullName <= rRecord.Rows.Item(0).Item(0).ToString Then Continue For
            End If

            ' Script files must sit next to the executable. A registered row whose file is missing
            ' is left untouched, with no count change and no error, and the loop moves on to the
            ' next row.
            Dim sScriptFileName As String = System.IO.Path.GetDirectoryName(Instance.ProgramPath) & "\" & rsnScript.Item("ScriptFileName").ToString
            If IO.File.Exists(sScriptFileName) Then

                ' With Multiline and IgnoreCase, ^GO splits the file at every line that begins
                ' with "go" in any case. Each piece is sent as its own batch. The GO text is
                ' removed, and any characters after it on that line stay at the start of the next
                ' piece.
                Dim r As New Text.RegularExpressions.Regex("^GO", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Multiline)
                Dim scripts = r.Split(IO.File.ReadAllText(sScriptFileName))
                Dim err As String = String.Empty
                For Each script As String In scripts
                    ' Empty pieces, such as the text before a GO on the first line, are skipped.
                    ' ExecSQLCmd's return value is treated as error text, so any non-empty result
                    ' stops the file just like a thrown exception does.
                    If script <> String.Empty Then
                        Try
                            err &= ExecSQLCmd(script)

                            If err <> String.Empty Then
                                Exit For
                            End If
                        Catch ex As Exception
                            err &= ex.ToString
                            Exit For
                        End Try
                    End If
                Next

                ' On success the row is marked as run, with its count incremented, error flag 'N',
                ' a timestamp and a cleared log. The key values are quote-escaped before being
                ' placed in the WHERE clause.
                If err = String.Empty Then
                    ExecSQLCmd("UPDATE AcSmartUpdater SET IsScriptRun='Y',ScriptRunCount=ScriptRunCount+1,IsScriptRunHasError='N',ScriptRunDate=GetDate(),ErrorLog='' " &
                               "WHERE ProductName='" & rsnScript.Item("ProductName").ToString.Replace("'", "''") & "' AND ProductVersion='" & rsnScript.Item("ProductVersion").ToString.Replace("'", "''") & "' AND ProductBuild='" & rsnScript.Item("ProductBuild").ToString.Replace("'", "''") & "' AND ScriptSeq='" & rsnScript.Item("ScriptSeq").ToString.Replace("'", "''") & "'", 0)
                Else
                    ' On failure IsScriptRun stays 'N', the count rises, the error flag is set and
                    ' the collected error text is stored. A later call can therefore select the
                    ' row again while ScriptRunCount is at most 3.
                    ExecSQLCmd("UPDATE AcSmartUpdater SET ScriptRunCount=ScriptRunCount+1,IsScriptRunHasError='Y',ScriptRunDate=GetDate(),ErrorLog='" & err.Replace("'", "''") & "' " &
                               "WHERE ProductName='" & rsnScript.Item("ProductName").ToString.Replace("'", "''") & "' AND ProductVersion='" & rsnScript.Item("ProductVersion").ToString.Replace("'", "''") & "' AND ProductBuild='" & rsnScript.Item("ProductBuild").ToString.Replace("'", "''") & "' AND ScriptSeq='" & rsnScript.Item("ScriptSeq").ToString.Replace("'", "''") & "'", 0)
                End If

                ' Stops processing further scripts once one has failed, so scripts never run out
                ' of order past a broken step.
                If err <> String.Empty Then Exit For
            End If
        Next
        ' Runs after the loop whatever the outcome, so a pending auto-update task is closed once
        ' this build is in place.
        UpdateAutoUpdate()
    End Sub

    ''' <summary>
    ''' Runs one named script file from the executable's folder, using the same GO splitting. It
    ''' reports the first error, or a missing file, in a dialog and writes nothing to
    ''' AcSmartUpdater.
    ''' </summary>
    Shared Sub RunUpdateScriptByFile(sScriptFileName As String)
        Dim fullPath As String = System.IO.Path.GetDirectoryName(Instance.ProgramPath) & "\" & sScriptFileName
        If IO.File.Exists(fullPath) Then

            Dim r As New Text.RegularExpressions.Regex("^GO", Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Multiline)
            Dim scripts = r.Split(IO.File.ReadAllText(fullPath))
            Dim err As String = String.Empty
            For Each script As String In scripts
                If script.ToString <> String.Empty Then
                    Try
                        ' Errors from the returned text and from thrown exceptions are handled the
                        ' same way. The combined text is shown and the remaining batches are
                        ' skipped.
                        err &= ExecSQLCmd(script)
                    Catch ex As Exception
                        err &= ex.ToString
                    End Try

                    If err <> String.Empty Then
                        MessageBox.Show(err, "Database Default Script", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                        Exit For
                    End If
                End If
            Next
        Else
            MessageBox.Show("Failed to Run Script!" & vbCrLf & vbCrLf &
                    "Script" & sScriptFileName & " Not Found!", "Database Upgrade",
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Returns True, and shows a message through ShowWaitDialog, when any SysParam row has a
    ''' ParamValue that sorts below "version Build build" for this application. For example, "2021.3
    ''' Build 0000" is less than "2023.2 Build 0009", so that row counts as incompatible.
    ''' </summary>
    Shared Function IsVersionNotCompatible() As Boolean
        If OpenSql("Select * from Sysparam where ParamValue <" & stQuotedStr(Instance.ProgramVersion & " Build " & Instance.ProgramBuildNo)).Rows.Count > 0 Then
            ShowWaitDialog("Database Version Incompatible. Please upgrade the database version to " & Instance.ProgramVersion & " Build " & Instance.ProgramBuildNo, True, "")
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns a two-element array. Element 0 is a VersionStatus member name and element 1 is the
    ''' database version text, or "Unknown" when SysParam has no rows. Only the first SysParam row
    ''' is compared. Script registration runs first, so AcSmartUpdater is populated before any
    ''' upgrade decision is made.
    ''' </summary>
    Private Shared Function VersionChecking() As String()
        RegisterScript()
        Dim sReturn(1) As String
        Dim tblSysParam As DataTable = OpenSql("Select ParamValue From SysParam")
        If tblSysParam.Rows.Count > 0 Then
            RegisterScript()
            Dim sysParamVersion = tblSysParam.Rows(0)(0).ToString
            Dim nxtVersion = ProductVersion + " Build " + ProductBuild
            ' StrComp uses binary text order. Database "2021.3 Build 0000" against application
            ' "2023.2 Build 0009" returns a negative value, so the result is DatabaseNotUpdate. A
            ' database that reads "2023.2 Build 0010" sorts higher, so the result is
            ' ApplicationNotUpdate.
            If StrComp(sysParamVersion, nxtVersion) < 0 Then
                sReturn(0) = SmartUpdaterInfo.VersionStatus.DatabaseNotUpdate.ToString()
            ElseIf StrComp(sysParamVersion, nxtVersion) = 0 Then
                sReturn(0) = SmartUpdaterInfo.VersionStatus.DatabaseAndApplicationMatch.ToString()
            Else
                sReturn(0) = SmartUpdaterInfo.VersionStatus.ApplicationNotUpdate.ToString()
            End If
            sReturn(1) = sysParamVersion
        Else
            sReturn(0) = SmartUpdaterInfo.VersionStatus.VersionNotFound.ToString()
            sReturn(1) = "Unknown"
        End If
        Return sReturn
    End Function

    ''' <summary>
    ''' Decides whether login may proceed. It offers a database upgrade or the external updater
    ''' depending on the status, checks that no script for the current version is failed or unrun,
    ''' and finally requires VersionChecking to report a match. Any exception ends in a generic
    ''' dialog and False.
    ''' </summary>
    Shared Function VersionControl() As Boolean
        Try
            Dim ReturnValue As String()
            ReturnValue = VersionChecking()

            If ReturnValue(0) = SmartUpdaterInfo.VersionStatus.DatabaseNotUpdate.ToString Then
                ' The default button is No, so the upgrade runs only when the user explicitly
                ' chooses Yes. Declining returns False, which blocks login.
                If MessageBox.Show(String.Format("The login database is not updated.{3}{3}Database version: {0}{3}Application version: {1} Build {2}{3}{3}Do you want to perform database upgrade now?{3}{3}{3}*WARNING*{3}Please make sure all related product is compatible with the new database version, other product might encounter error if the database version is not compatible, user is also recommended to back up their database before performing database upgrade if user is unsure about the product compatibility.", ReturnValue(1).ToString, ProductVersion, ProductBuild, vbCrLf), "Database Not Updated", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    With SmartLicenseReader.Instance
                        ' VB's And does not short-circuit, so both licence values are read.
                        ' Scripts run only under an active cover with days remaining, or on an
                        ' unactivated install whose AcCSM DocumentNo count from stTranCount is
                        ' below 100. The same gate appears in the other branches and in
                        ' AutoUpdate.
                        If .CoverIsSubscribe And .CoverDaysToExpire > 0 Then
                            RunUpdateScript()
                        Else
                            ' Every path that does not run the scripts returns False. After
                            ' RunUpdateScript, control falls through to the failed-script check
                            ' below rather than returning here.
                            If SmartLicenseInfo.Instance.IsActivated = False And stTranCount("AcCSM", "DocumentNo") < 100 Then
                                RunUpdateScript()
                            Else
                                MessageBox.Show("Cannot perform database upgrade." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Upgrade Database", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Return False
                            End If
                        End If
                    End With
                Else
                    MessageBox.Show(String.Format("Unable to login to database that is not match with the application version.{3}{3}Database version: {0}{3}Application version: {1} Build {2}{3}{3}Please perform database upgrade.", ReturnValue(1).ToString, ProductVersion, ProductBuild, vbCrLf), "Database Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

            ElseIf (ReturnValue(0) = SmartUpdaterInfo.VersionStatus.ApplicationNotUpdate.ToString) Then
                ' Whether or not the user agrees, this branch returns False. When allowed, it only
                ' starts the external updater, which is then left to replace the application.
                If MessageBox.Show(String.Format("The application is not updated.{3}{3}Database version: {0}{3}Application version: {1} Build {2}{3}{3}Do you want to perform system upgrade now?", ReturnValue(1).ToString, ProductVersion, ProductBuild, vbCrLf), "Application Not Updated", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    With SmartLicenseReader.Instance
                        If .CoverIsSubscribe And .CoverDaysToExpire > 0 Then
                            OpenSmartUpdater()
                            Return False
                        Else
                            If SmartLicenseInfo.Instance.IsActivated = False And stTranCount("AcCSM", "DocumentNo") < 100 Then
                                OpenSmartUpdater()
                                Return False
                            Else
                                MessageBox.Show("Cannot open Smart Updater." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Return False
                            End If
                        End If
                    End With
                Else
                    MessageBox.Show(String.Format("Unable to login to database that is not match with the application version.{3}{3}Database version: {0}{3}Application version: {1} Build {2}{3}{3}Please perform system upgrade.", ReturnValue(1).ToString, ProductVersion, ProductBuild, vbCrLf), "Application Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

            ElseIf (ReturnValue(0) = SmartUpdaterInfo.VersionStatus.VersionNotFound.ToString) Then
                ' Reached when SysParam has no rows. It registers scripts again before running
                ' them. If the licence blocks the upgrade, it calls Application.Restart and then
                ' returns False.
                If MessageBox.Show(String.Format("The login database is not updated.{3}{3}Database version: {0}{3}Application version: {1} Build {2}{3}{3}Do you want to perform database upgrade now?{3}{3}{3}*WARNING*{3}Please make sure all related product is compatible with the new database version, other product might encounter error if the database version is not compatible, user is also recommended to back up their database before performing database upgrade if user is unsure about the product compatibility.", ReturnValue(1).ToString, ProductVersion, ProductBuild, vbCrLf), "Database Not Updated", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    With SmartLicenseReader.Instance
                        If .CoverIsSubscribe And .CoverDaysToExpire > 0 Then
                            RegisterScript()
                            RunUpdateScript()
                        Else
                            If SmartLicenseInfo.Instance.IsActivated = False And stTranCount("AcCSM", "DocumentNo") < 100 Then
                                RegisterScript()
                                RunUpdateScript()
                            Else
                                MessageBox.Show("Cannot perform database upgrade." & vbCrLf & vbCrLf & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Upgrade Database", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                Application.Restart()
                                Return False
                            End If
                        End If
                    End With
                Else
                    MessageBox.Show(String.Format("Unable to login to database that is not match with the application version.{3}{3}Database version: {0}{3}Application version: {1} Build {2}{3}{3}Please perform database upgrade.", ReturnValue(1).ToString, ProductVersion, ProductBuild, vbCrLf), "Database Not Updated", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If

            'Get Script That Fail
            Dim strSQL As New Text.StringBuilder
            With strSQL
                .AppendLine("SELECT ProductVersion, ProductBuild, ScriptFileName, IsScriptRun, IsScriptRunHasError, ErrorLog ")
                .AppendLine("FROM AcSmartUpdater ")
                ' Looks at every registered row for the current version, both the base row with
                ' build "0000" and the current build's row. A failure or an unrun script in either
                ' one blocks login, even when the status was already a match.
                .AppendLine("WHERE ProductVersion ='" & Instance.ProgramVersion & "' And ProductBuild='" & Instance.ProgramBuildNo & "'")
            End With
            Dim tblFailScript As DataTable = OpenSql(strSQL.ToString)
            Dim strFailScriptMessage As New Text.StringBuilder
            For Each rsnScript As DataRow In tblFailScript.Rows
                ' The two branches differ only in wording. Rows with build "0000" are described as
                ' upgrade scripts, and other builds as update scripts.
                If rsnScript.Item("ProductBuild").ToString = "0000" Then
                    If rsnScript.Item("IsScriptRunHasError").ToString = "Y" Then
                        strFailScriptMessage.AppendLine(rsnScript.Item("ScriptfileName").ToString & " consist of error. Please contact vendor." & vbCrLf & vbCrLf & "Error Log:" & vbCrLf & rsnScript.Item("ErrorLog").ToString)
                    ElseIf rsnScript.Item("IsScriptRun").ToString = "N" Then
                        strFailScriptMessage.AppendLine("The upgrade script " & ControlChars.Quote & rsnScript.Item("ScriptFileName").ToString & ControlChars.Quote & " is not run. Please make sure the upgrade script has run completely.")
                    End If
                Else
                    If rsnScript.Item("IsScriptRunHasError").ToString = "Y" Then
                        strFailScriptMessage.AppendLine(rsnScript.Item("ScriptfileName").ToString & " consist of error. Please contact vendor." & vbCrLf & vbCrLf & "Error Log:" & vbCrLf & rsnScript.Item("ErrorLog").ToString)
                    ElseIf rsnScript.Item("IsScriptRun").ToString = "N" Then
                        strFailScriptMessage.AppendLine("The update script " & ControlChars.Quote & rsnScript.Item("ScriptFileName").ToString & ControlChars.Quote & " is not run. Please make sure the update script has run completely.")
                    End If
                End If
            Next

            If strFailScriptMessage.Length > 0 Then
                MessageBox.Show(strFailScriptMessage.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            Dim ReturnStatus As String()
            ReturnStatus = VersionChecking()
            ' Rechecks SysParam after any scripts have run. Nothing in this class writes SysParam,
            ' so this check passes only if the executed scripts themselves raised ParamValue to
            ' the application's version text.
            If ReturnStatus(0) <> SmartUpdaterInfo.VersionStatus.DatabaseAndApplicationMatch.ToString Then
                MessageBox.Show(String.Format("Unable to login to database that is not match with the application version.{2}{2}Database version: {0}{2}Application version: {1}{2}{2}Please contact your vendor.", ReturnStatus(1).ToString, ProductVersion + " Build" + ProductBuild, vbCrLf), "Database and Application Not Compatible", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            Return True
        Catch ex As Exception
            MessageBox.Show("Error checking compatible version." & vbCrLf & "Please make sure all related product is compatible.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the first SysParam ParamValue, or the bare ProductVersion constant, with no build
    ''' part, when the table is empty. Callers quote-escape the result before placing it in SQL.
    ''' </summary>
    Private Shared Function GetSystemCurrentVersionWithBuildNumber() As String
        Dim strVersion As String = String.Empty

        Dim strSQL As String = "SELECT ParamValue FROM Sysparam"
        Dim tblVersion As DataTable = OpenSql(strSQL)

        If tblVersion.Rows.Count > 0 Then
            strVersion = String.Format("{0}", tblVersion.Rows.Item(0).Item("ParamValue").ToString)
        Else
            strVersion = SmartUpdaterInfo.ProductVersion
        End If

        Return strVersion
    End Function

#Region "Auto Update"
    ''' <summary>
    ''' Starts a file-based self-update when a ready, incomplete task exists in
    ''' AcClientSocketPOSUpdateM/D and the licence allows it. It returns True only after the
    ''' transfer process has been started. Every other outcome, including a caught exception,
    ''' returns False.
    ''' </summary>
    Shared Function AutoUpdate() As Boolean
        Try
            Dim doAutoUpdate As Boolean = False
            With SmartLicenseReader.Instance
                ' The licence gate has two paths. An activated product needs an active cover with
                ' days left. An unactivated product needs an AcCSM DocumentNo count from
                ' stTranCount below 100. Any other case returns False at once.
                If .ProductIsActivate = True Then
                    If .CoverIsSubscribe = True Then
                        If .CoverDaysToExpire > 0 Then
                            doAutoUpdate = True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    If stTranCount("AcCSM", "DocumentNo") < 100 Then
                        doAutoUpdate = True
                    Else
                        Return False
                    End If
                End If
            End With

            If doAutoUpdate = True Then
                ' Takes the single newest active master row, by EditDate, that has a detail row
                ' ready for update and not yet complete.
                Dim tblAutoUpdate As DataTable = OpenSql("Select Top 1 a.AcClientSocketPOSUpdateMID, a.FTPPathTouchPOS, b.DownloadedFileName " &
                                                         "From AcClientSocketPOSUpdateM a " &
                                                         "Join AcClientSocketPOSUpdateD b On a.AcClientSocketPOSUpdateMID = b.AcClientSocketPOSUpdateMID " &
                                                         "Where a.IsActive = 'Y' And b.IsReadyForPOSToUpdate = 'Y' And IsPOSUpdateComplete = 'N' " &
                                                         "Order By a.EditDate Desc")
                If tblAutoUpdate.Rows.Count > 0 Then
                    ' This variable holds column 0, the master id. The updates below therefore
                    ' mark every detail row under that master.
                    Dim strAcClientSocketPOSUpdateDID As String = tblAutoUpdate.Rows(0)(0).ToString
                    Dim FTPPath As String = tblAutoUpdate.Rows(0)(1).ToString
                    Dim ZipFileURL As String = tblAutoUpdate.Rows(0)(2).ToString
                    Dim strCurrentVersion As String = Instance.ProgramVersion + " Build " + Instance.ProgramBuildNo

                    ' Derives the target version from the FTP path. FolderFromFileName keeps the
                    ' text up to the last "/". The last 18 characters are then taken, and "/" is
                    ' replaced with a space before trimming. For a folder ending "2023.2/Build
                    ' 0009/", this gives "2023.2 Build 0009". A folder shorter than 18 characters
                    ' makes Substring throw, and the catch reports it.
                    FTPPath = FolderFromFileName(FTPPath, "/")
                    FTPPath = FTPPath.Substring(FTPPath.Length - 18, 18)
                    FTPPath = FTPPath.Replace("/", " ").Trim
                    ' Drops the last four characters of the downloaded file name, such as ".zip",
                    ' to get the folder the archive is expected to be extracted into. That folder
                    ' must exist before any update is attempted.
                    ZipFileURL = ZipFileURL.Substring(0, ZipFileURL.Length - 4)

                    If System.IO.Directory.Exists(ZipFileURL) Then
                        ' If this build is already at or above the target by binary string order,
                        ' the task is closed as skipped, and no restart happens.
                        If StrComp(strCurrentVersion, FTPPath) >= 0 Then
                            ExecSQL("Update AcClientSocketPOSUpdateD Set " &
                                    "POSUpdateProcessLog = 'SKIP - current POS version already higher or up to date', " &
                                    "POSUpdateStartTime=GETDATE(),POSUpdateEndTime=GETDATE(),IsPOSUpdateComplete='Y' " &
                                    "Where AcClientSocketPOSUpdateMID = '" & strAcClientSocketPOSUpdateDID.Replace("'", "''") & "'")
                            Return False
                        End If
                        ShowWaitDialog("UPDATE AVAILABLE - SYSTEM WILL RESTART TO APPLY UPDATE", True, "")
                        ExecSQL("Update AcClientSocketPOSUpdateD Set POSUpdateStartTime=GETDATE(), POSUpdateProcessLog='Update initiated' Where AcClientSocketPOSUpdateMID='" & strAcClientSocketPOSUpdateDID.Replace("'", "''") & "'")
                        ' Passes the extracted folder and the executable name, each in quotes, to
                        ' the transfer tool in the StartupPath subfolder. The start time and log
                        ' are written before the launch.
                        Process.Start(Application.StartupPath & "\SmartUpdateTransfer\SmartUpdateTransfer.exe", """" & ZipFileURL & """ ""TouchPOS.exe""")
                        Return True
                    Else
                        ' When the extracted folder is missing, the task is marked complete with a
                        ' log note, so it is not picked up again.
                        ExecSQL("Update AcClientSocketPOSUpdateD Set POSUpdateProcessLog = 'Extracted file not found', " &
                                "IsPOSUpdateComplete='Y' Where AcClientSocketPOSUpdateMID = '" & strAcClientSocketPOSUpdateDID.Replace("'", "''") & "'")
                        Return False
                    End If
                Else
                    Return False
                End If

            Else
                Return False
            End If
        Catch ex As Exception
            ShowWaitDialog("ERROR CHECKING AUTO UPDATES - " & ex.Message, True, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes the newest pending auto-update task once the running build equals its target version.
    ''' The result log depends on the error flag of the first AcSmartUpdater row for this version
    ''' and build. Errors are shown through ShowWaitDialog and never rethrown, so RunUpdateScript
    ''' always completes.
    ''' </summary>
    Private Shared Sub UpdateAutoUpdate()
        Try
            Dim tblAutoUpdate As DataTable = OpenSql("Select Top 1 a.AcClientSocketPOSUpdateMID, a.FTPPathTouchPOS, b.DownloadedFileName " &
                                                     "From AcClientSocketPOSUpdateM a " &
                                                     "Join AcClientSocketPOSUpdateD b On a.AcClientSocketPOSUpdateMID = b.AcClientSocketPOSUpdateMID " &
                                                     "Where a.IsActive = 'Y' And b.IsReadyForPOSToUpdate = 'Y' And IsPOSUpdateComplete = 'N' " &
                                                     "Order By a.EditDate Desc")
            If tblAutoUpdate.Rows.Count > 0 Then
                Dim strAcClientSocketPOSUpdateMID As String = tblAutoUpdate.Rows(0)(0).ToString
                Dim FTPPath As String = tblAutoUpdate.Rows(0)(1).ToString
                Dim ZipFileURL As String = tblAutoUpdate.Rows(0)(2).ToString
                Dim strCurrentVersion As String = Instance.ProgramVersion + " Build " + Instance.ProgramBuildNo

                ' Uses the same version derivation from the FTP path as AutoUpdate. The two must
                ' stay identical, or a task that AutoUpdate started would never be matched and
                ' closed here.
                FTPPath = FolderFromFileName(FTPPath, "/")
                FTPPath = FTPPath.Substring(FTPPath.Length - 18, 18)
                FTPPath = FTPPath.Replace("/", " ").Trim
                ZipFileURL = ZipFileURL.Substring(0, ZipFileURL.Length - 4)

                If System.IO.Directory.Exists(ZipFileURL) Then
                    ' Uses exact equality. A task whose target differs from this build, whether
                    ' higher or lower, is left pending.
                    If strCurrentVersion = FTPPath Then
                        ExecSQL("UPDATE AcClientSocketPOSUpdateD SET IsPOSUpdateComplete = 'Y',POSUpdateEndTime = GETDATE()," &
                                "POSUpdateProcessLog=CASE WHEN(SELECT TOP 1 IsScriptRunHasError FROM AcSmartUpdater where ProductVersion = '" & Instance.ProgramVersion & "' And ProductBuild = '" & Instance.ProgramBuildNo & "')='N' THEN 'Update complete!' ELSE 'Script run error' END " &
                                "WHERE AcClientSocketPOSUpdateMID = '" & strAcClientSocketPOSUpdateMID.Replace("'", "''") & "'")
                        ' Deactivates every other master row edited before this one, so older
                        ' tasks are not picked up by AutoUpdate later.
                        ExecSQL("UPDATE AcClientSocketPOSUpdateM SET IsActive = 'N' WHERE AcClientSocketPOSUpdateMID <> '" & strAcClientSocketPOSUpdateMID.Replace("'", "''") & "' AND EditDate < (SELECT EditDate FROM AcClientSocketPOSUpdateM Where AcClientSocketPOSUpdateMID = '" & strAcClientSocketPOSUpdateMID.Replace("'", "''") & "')")
                        ' Closes incomplete detail rows under any inactive master. It keeps an
                        ' existing log and otherwise writes an outdated-task note.
                        ExecSQL("UPDATE a SET a.IsPOSUpdateComplete = 'Y', a.POSUpdateProcessLog = CASE WHEN ISNULL(a.POSUpdateProcessLog,'')='' THEN 'SKIP - Outdated task' ELSE a.POSUpdateProcessLog END FROM AcClientSocketPOSUpdateD a JOIN AcClientSocketPOSUpdateM b ON a.AcClientSocketPOSUpdateMID = b.AcClientSocketPOSUpdateMID WHERE b.IsActive = 'N' AND a.IsPOSUpdateComplete = 'N'")
                    End If
                End If
            End If
        Catch ex As Exception
            ShowWaitDialog("ERROR UPDATE AUTO UPDATES - " & ex.Message, True, "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the text up to and including the last occurrence of any character in strSymbol. For
    ''' example, "a/b/c.zip" with "/" gives "a/b/". When no separator is found, LastIndexOfAny gives
    ''' -1, the index becomes 0, and the result is an empty string.
    ''' </summary>
    Public Shared Function FolderFromFileName(
    ByVal FileFullPath As String,
    Optional ByVal strSymbol As String = "\") As String
        Dim iLast As Integer
        iLast = FileFullPath.LastIndexOfAny(strSymbol.ToCharArray)

        iLast += 1
        Return FileFullPath.Substring(0, iLast)
    End Function

#End Region

End Class
