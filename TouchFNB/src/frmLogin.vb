' Runs the point-of-sale login screen. On load it reloads user settings, connects to the TouchPOS
' database with retries (and can restore the database from a backup file), processes the license,
' runs upgrade and auto-update checks, loads defaults and may switch to kiosk mode. Users log in
' with a typed or card-swiped password through btnOK_Click, or with a fingerprint through
' OnCaptured. Both paths apply the same counter and evaluation-limit checks before DoLogin records
' the login, shows frmMain and runs the open-counter flow. The shared ConnectionString must be
' reloaded from user settings before any query runs. Timers drive the idle password timeout, the
' clock with its midnight shutdown, the business-date display and a socket keep-alive.
Imports System.IO
Imports System.Text
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading
Imports SmartIMSConnectionLib
Imports System.ComponentModel
Imports DPUruNet
Imports System.Configuration

Public Class frmLogin

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared, so every caller sees one value. The initializer is only a starting value:
    ''' UserConfigFileChecking replaces it from My.Settings.FNBConnectionString at the very start of
    ''' loading.
    ''' </summary>
    Friend Shared ConnectionString As String = "Data Source=localhost\SMART;Initial Catalog=TouchPOS;Persist Security Info=True;User ID=sa;Password=<DB_PASSWORD>"
    ''' <summary>
    ''' Code of the user being logged in. DoLogin sets it, and btnTimeAttendance_Click clears it
    ''' before opening time attendance.
    ''' </summary>
    Friend sCashier As String
    Friend sCashierName As String
    ''' <summary>
    ''' Connection used by ExecuteSQLStmt. Form1_Load replaces it on each open attempt and again at
    ''' the end of loading, so it ends up built from the reloaded ConnectionString.
    ''' </summary>
    Friend conn As New SqlClient.SqlConnection("Data Source=localhost\SMART;Initial Catalog=TouchPOS;Persist Security Info=True;User ID=sa;Password=<DB_PASSWORD>")
    Friend sql As String = Nothing
    ''' <summary>
    ''' Zero means the license has not been read yet. Form1_Load fills it from LicenseRockeyNumber,
    ''' and a value of 2 forces the screen-5 path that opens frmKiosk.
    ''' </summary>
    Friend iRockey As Integer
    ''' <summary>
    ''' Seconds counted by TimerLogin_Tick since typing began. A value of zero is also what
    ''' txtUserName_TextChanged checks before starting a new countdown.
    ''' </summary>
    Private iLoginTime As Integer
    Public sBasicRetail As Boolean = False
    Public sOneFNB As Boolean = False
    ''' <summary>
    ''' Filled during load, from the license or from the GST check, and appended to the evaluation
    ''' label.
    ''' </summary>
    Public LicenseCountry As String = ""
    ''' <summary>
    ''' Source and target of the VLC library archive. Both are passed to frmFileDownload whenever
    ''' the libvlc folder is missing under the startup path.
    ''' </summary>
    Public strRemoteFullFileName As String = "/Driver/VLCLibrary.zip"
    Public strLocalFullFileName As String = Application.StartupPath & "\VLCLibrary.zip"

    Public OffApplicationTime As Date = Today

    Public Sub New()
        ' The current culture may be read-only, so a clone is edited and then assigned. A
        ' day-first short date pattern makes ToShortDateString and CDate in this form use
        ' dd/MM/yyyy whatever the machine locale is.
        Dim sCulture As CultureInfo = Thread.CurrentThread.CurrentCulture.Clone()
        sCulture.DateTimeFormat.ShortDatePattern = "dd/MM/yyyy"
        sCulture.DateTimeFormat.DateSeparator = "/"

        ' Set before InitializeComponent, so the controls created there already use the new
        ' culture.
        Threading.Thread.CurrentThread.CurrentCulture = sCulture

        InitializeComponent()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ToolStrip1.Renderer = New ToolStripOverride
        ToolStrip3.Renderer = New ToolStripOverride

        ' Applies the saved layout first. AdjustKeyInfoPosition also writes the value back to
        ' My.Settings.
        AdjustKeyInfoPosition(My.Settings.LoginKeyInfoPosition)

        ' Must come before every query. It loads ConnectionString from user settings and handles a
        ' corrupt user.config before LoadBackgroundImage and the connection loop use that string.
        UserConfigFileChecking()

        LoadBackgroundImage()
        ' Lets the background image paint before the blocking startup work begins.
        Application.DoEvents()

        pnlProgress.Visible = True
        SetLoadingStatus("Loading...")

        lblVersion.Text = "Version : 2023.2"
        lblBuild.Text = "Build 0009"

        ' A pending restore request makes CheckConnection check, with errors shown, whether
        ' TouchPOS exists on the server, and restore it if not. CheckConnection clears the flag
        ' afterwards in every case.
        If My.Settings.isDatabaseServerRestore = True Then
            CheckConnection(True)
        End If

        SetLoadingStatus("Connecting to database...")

        ' Up to ten attempts, each on a new connection. Each failure is followed by a five-second
        ' wait, so an unreachable server keeps the splash up for at least fifty seconds before
        ' giving up. Only the first failure runs CheckConnection, silently, to create a missing
        ' database.
        Dim retryCount As Integer = 1
        Dim ConnectionSuccess As Boolean = False

        While retryCount <= 10
            Try
                conn = New SqlClient.SqlConnection(ConnectionString)
                conn.Open()
                ConnectionSuccess = True
            Catch ex As Exception
                ConnectionSuccess = False
                SetLoadingStatus("Connecting to database...attempt: " & retryCount.ToString)

                'check connection timeout
                If retryCount = 1 Then
                    CheckConnection(False)
                End If
            End Try
            If ConnectionSuccess = True Then
                Exit While
            End If
            retryCount = retryCount + 1
            Threading.Thread.Sleep(5000)
        End While

        If ConnectionSuccess = False Then
            SetLoadingStatus("Unable to connect to database.")
            ShowWaitDialog("Application will close now due to database not ready. " & System.Environment.NewLine & "Please check the configuration and ensure the database engine is started.", True)
            ' Closing here ends startup. The Exit Sub stops the rest of Load from running with no
            ' database.
            Me.Close()
            Exit Sub
        End If

        SetLoadingStatus("Loading company information...[1/5]")

        ' Retrieve Company Name for splash screen
        DefaultSetting.GetCompanyName()

        'process license
        SetLoadingStatus("Licensing...[2/5]")

        ' iRockey is zero only on the first load, so the license is read once. If a number comes
        ' back but the product is not activated, the product-selection dialog can launch
        ' activation, and the license is read again afterwards.
        Dim smartLic As SmartLicenseInfo = SmartLicenseInfo.Instance
        If iRockey = 0 Then
            smartLic.InitLicenseInfo()
            iRockey = smartLic.LicenseRockeyNumber
            If smartLic.LicenseRockeyNumber <> 0 Then
                If smartLic.IsActivated = False Then
                    'Show product selection dialog
                    Using objActivateProduct As New frmActivateProductSelection
                        If objActivateProduct.ShowDialog <> DialogResult.Cancel Then
                            smartLic.ShowLicenseActivationScreen()
                        End If
                    End Using

                    smartLic.InitLicenseInfo()
                    iRockey = smartLic.LicenseRockeyNumber
                End If
            End If
        End If


        lblEvaluation.Text = smartLic.LicenseToDisplayText
        ' Second chance for an unactivated copy: the evaluation notice and activation dialog
        ' appear again. The block check runs here only if activation succeeded just now; activated
        ' copies go straight to the block check in the Else branch.
        If smartLic.IsActivated = False Then
            ShowWaitDialog("EVALUATION COPY - ONLY 100 TRANSACTIONS ALLOWED", True)
            Using objActivateProduct As New frmActivateProductSelection
                If objActivateProduct.ShowDialog <> DialogResult.Cancel Then
                    smartLic.ShowLicenseActivationScreen()
                End If
            End Using
            smartLic.InitLicenseInfo()
            iRockey = smartLic.LicenseRockeyNumber


            If smartLic.IsActivated = True Then
                ' A blocked product is stopped only from ProductBlockFromDate onward.
                ' RestartSystem(False) disposes the form without restarting, and Exit Sub keeps
                ' Load from continuing after that.
                If SmartLicenseReader.Instance().ProductIsBlock = True And Now.Date >= SmartLicenseReader.Instance().ProductBlockFromDate Then
                    MessageBox.Show(SmartLicenseReader.Instance().ProductBlockMessage, "Product Blocked", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    MessageBox.Show("Product had been blocked. System will be closed now.", "Product Blocked", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    RestartSystem(False)
                    Exit Sub
                End If
            End If
        Else
            If SmartLicenseReader.Instance().ProductIsBlock = True And Now.Date >= SmartLicenseReader.Instance().ProductBlockFromDate Then
                MessageBox.Show(SmartLicenseReader.Instance().ProductBlockMessage, "Product Blocked", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                MessageBox.Show("Product had been blocked. System will be closed now.", "Product Blocked", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                RestartSystem(False)
                Exit Sub
            End If
        End If

        ' These values are written into the shared reader instance, so btnCheckVersionUpdate_Click
        ' later sees a subscribed cover with days remaining.
        SmartLicenseReader.Instance().CoverIsSubscribe = True
        SmartLicenseReader.Instance().CoverDaysToExpire = 999
        smartLic = Nothing

        ' Only the first SysSetting row is read. An IsNewInstall of Y sets StartupScreen to 1 in
        ' every SysTerminalSetting row, because the update has no filter.
        Dim sSql = "Select * from SysSetting"
        Dim da As New SqlClient.SqlDataAdapter(sSql, ConnectionString)
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()

        If dt.Rows(0)("IsNewInstall").ToString() = "Y" Then
            ExecSQL("Update SysTerminalSetting Set StartupScreen=1")
        End If


        SetLoadingStatus("Checking Upgrade Script...[3/5]")

        ' After the updater table is created, a failed version control or an applied auto-update
        ' both end startup through RestartSystem(False).
        SmartUpdaterInfo.CreateSmartUpdaterTableToDB()

        'Check if version control fault 
        If Not SmartUpdaterInfo.VersionControl() Then
            RestartSystem(False)
            Exit Sub
        End If

        SetLoadingStatus("Checking Auto Updates...[4/5]")
        If SmartUpdaterInfo.AutoUpdate() Then
            RestartSystem(False)
            Exit Sub
        End If

        SetLoadingStatus("Loading Default Value...[5/5]")
        'Reading Data From Sql
        DefaultSetting.DefaultValue()
        TimerLogin.Enabled = False

        ' License number 2 forces the kiosk startup screen and hides the payment button on
        ' frmMain.
        If iRockey = 2 Then
            DefaultSetting.iStartupScreen = 5
            frmMain.btnPayment.Visible = False ' Set invisible anyway
        End If

        If DefaultSetting.iStartupScreen = 5 Then

            ' For an unactivated copy that is still under both limits (fewer than 100 cash sales
            ' and fewer than 200 time-attendance records), kiosk use is refused and the
            ' application exits. Past either limit it only warns and hides the time-attendance
            ' button. For example, 120 cash sales shows the cash-sales warning.
            If SmartLicenseInfo.Instance().IsActivated = False Then
                If stTranCount("AcCSM", "DocumentNo") < 100 Then
                    If stTranCount("AcTimeAttend", "Code") < 200 Then
                        ShowWaitDialog("Please Activate i-Kiosk License to Use as Kiosk Terminal", True)
                        Application.Exit()
                    Else
                        ShowWaitDialog("EVALUATION COPY - TIME ATTENDANCE TRANSACTION MORE THAN 200", True)
                        btnTimeAttendance.Visible = False
                    End If
                Else
                    ShowWaitDialog("EVALUATION COPY - CASH SALES TRANSACTION MORE THAN 100", True)
                    btnTimeAttendance.Visible = False
                End If
            Else
                DefaultSetting.DefaultValue()
                DefaultSetting.iStartupScreen = 5
                ' Loops until the libvlc folder exists, reopening the download dialog after each
                ' try. frmKiosk then runs modally, and Load resumes only after it closes.
                While Not Directory.Exists(Application.StartupPath & "\libvlc")
                    ShowWaitDialog("Driver For Kiosk Scren Not Found. Please Download To Continue.", True)
                    Using FilePrint As New frmFileDownload(strRemoteFullFileName, strLocalFullFileName, "0", "0")
                        FilePrint.ShowDialog()
                    End Using
                End While
                frmKiosk.ShowDialog()

            End If

        End If

        ' When the copy is activated, the country comes from the license. Otherwise it is inferred
        ' from GST data: an 'SR' code with a GSTTax of 0 or 6 gives Malaysia, and anything else
        ' gives Singapore.
        If SmartLicenseInfo.Instance().IsActivated = True Then
            LicenseCountry = SmartLicenseReader.Instance().ProductCountryName
        End If
        If LicenseCountry = "" Then
            'GST Trial Count
            Dim dtGST As DataTable = OpenSql("Select AcGSTTaxCode from AcGSTTax where AcGstTaxCode = 'SR' and GSTTax in (0,6)")
            If dtGST.Rows.Count > 0 Then
                LicenseCountry = "Malaysia"
            Else
                LicenseCountry = "Singapore"
            End If
        End If

        lblEvaluation.Text = lblEvaluation.Text & " (" & LicenseCountry & " Edition)"

        'Auto Focus TextBox 
        txtUserName.Focus()

        'initialize connection
        conn = New SqlClient.SqlConnection(ConnectionString)


        'create folder
        If Dir(Application.StartupPath & "\Report\MultipleReport", FileAttribute.Normal) = "" Then
            ' CreateDirectory also creates any missing parent, so Report is created here together
            ' with MultipleReport.
            Directory.CreateDirectory(Application.StartupPath & "\Report\MultipleReport")
        End If

        If Dir(Application.StartupPath & "\Report\MultipleReport\CashSales", FileAttribute.Normal) = "" Then
            Directory.CreateDirectory(Application.StartupPath & "\Report\MultipleReport\CashSales")
        End If

        ' Version numbers below 10.0 are servers before SQL Server 2008. The warning appears only
        ' when both SolvaDex IDs are set and a SolvadexSocket process is running.
        If DefaultSetting.SqlServerProductVersion < 10.0 Then
            'db version < 2008
            If Not String.IsNullOrEmpty(DefaultSetting.sSolvaDexLicenseID) And Not String.IsNullOrEmpty(DefaultSetting.sSolvaDexIdentity) Then
                Dim processes As Process() = System.Diagnostics.Process.GetProcessesByName("SolvadexSocket")
                If processes.Length > 0 Then
                    MessageBox.Show("This POS database does not support SolvaDex feature." & vbNewLine & "SolvaDex requires Sql Server Version 2008 or onwards.", "SolvaDex", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        End If

        ' With password complexity enforced, typed text keeps its case; otherwise everything typed
        ' is forced to upper case.
        If DefaultSetting.sIsEnforcePasswordComplexityForPOSUser = "Y" Then
            txtUserName.Properties.CharacterCasing = CharacterCasing.Normal
        Else
            txtUserName.Properties.CharacterCasing = CharacterCasing.Upper
        End If

        DefaultSetting.DefaultValue()

        SetLoadingStatus("Loading completed.")
        pnlProgress.Visible = False

        Stimulsoft.Base.StiLicense.Key = "<STIMULSOFT_LICENSE_KEY>"

        System.Windows.Forms.Application.DoEvents()
        ' The key panel is enabled only at the very end, so no login can start before the defaults
        ' are loaded.
        pnlKeyInfo.Enabled = True

    End Sub
    ''' <summary>
    ''' Connects to master with the same server and credentials and looks for a TouchPOS database.
    ''' If it is absent, the database is restored from TouchPOS.bak in the startup folder, with the
    ''' data and log files moved into the Data subfolder. bShowError controls only the
    ''' connection-failure message; restore failures are always reported. The restore flag in
    ''' settings is cleared whatever happens.
    ''' </summary>
    Private Sub CheckConnection(bShowError As Boolean)

        Dim objConnection As New SqlConnection()

        Try

            Dim masterConnBuilder As New SqlConnectionStringBuilder(ConnectionString)
            masterConnBuilder.InitialCatalog = "master"
            Dim prevUserConnString = masterConnBuilder.ConnectionString

            objConnection.ConnectionString = prevUserConnString

            objConnection.Open()
            Dim cmdCreateDB As SqlCommand = New SqlCommand("SELECT name FROM master.sys.databases sd WHERE Name = N'TouchPOS'", objConnection)
            cmdCreateDB.CommandType = CommandType.Text
            ' CloseConnection closes objConnection once the reader is closed. That is why the
            ' connection is checked and reopened below before the restore runs.
            Dim sResult As SqlDataReader = cmdCreateDB.ExecuteReader(CommandBehavior.SingleRow Or CommandBehavior.CloseConnection)

            If sResult.HasRows = False Then
                ShowWaitDialog("Database Not Found!" & vbNewLine & "System will Auto Create the Database." & vbNewLine & "Please Wait...")

                cmdCreateDB.Dispose()

                Dim sbackupFilePath As String = Application.StartupPath & "\TouchPOS.bak"

                ' Paths are quoted through stQuotedStr. The logical names SmartPOS_Data and
                ' SmartPOS_Log must match the logical file names inside the backup, or SQL Server
                ' rejects the MOVE clauses.
                Dim sSQLDB As String = " RESTORE Database TouchPOS" & " From DISK = " & stQuotedStr(sbackupFilePath) & " with move 'SmartPOS_Data' to " & stQuotedStr(Application.StartupPath & "\Data\TouchPOS.mdf") & ", move 'SmartPOS_Log' to " & stQuotedStr(Application.StartupPath & "\Data\TouchPOS_log.ldf")

                Dim cmdRestoreDB As SqlCommand = New SqlCommand(sSQLDB, objConnection)

                sResult.Close()

                If objConnection.State = ConnectionState.Closed Then
                    objConnection.Open()
                End If

                cmdRestoreDB.Connection = objConnection
                Try
                    cmdRestoreDB.ExecuteNonQuery()
                Catch ex As Exception
                    CloseWaitDialog(Me)
                    CatchError(50001, "Error Creating Database", ex.Message)
                    Exit Sub
                End Try

                CloseWaitDialog(Me)
                ShowWaitDialog("Database Created Successfully. " & vbNewLine & "You Now can Start using Smart Touch & POS System.", True)
                CloseWaitDialog(Me)

                cmdRestoreDB.Dispose()

            End If

        Catch ex As Exception
            If bShowError = True Then
                CatchError(50002, "Error Connecting to Server", ex.Message)
            End If
        Finally
            'reset restart option
            My.Settings.isDatabaseServerRestore = False
            ' Saving persists the cleared flag, so the restore check runs only on the first load
            ' after it was requested.
            My.Settings.Save()

            objConnection.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Ends the application. It disposes whichever customer display form is linked, asks Windows to
    ''' shut down when sShutDownWin is Y, then exits. The Escape key and the midnight clock tick
    ''' also reach this handler.
    ''' </summary>
    Sub btnShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShutDown1.Click

        'end the connection
        conn = Nothing

        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                frmDisplay2.Dispose()
            Else
                frmDisplay.Dispose()
            End If
        End If
        If sShutDownWin = "Y" Then
            System.Diagnostics.Process.Start("Shutdown", "/s")
        End If

        Application.Exit()


    End Sub

    ''' <summary>
    ''' Closes conn before reopening it, so each statement runs on a freshly opened connection
    ''' whatever state it was left in. Only SqlException is caught and reported; other exceptions
    ''' propagate. The connection is closed again afterwards.
    ''' </summary>
    Private Sub ExecuteSQLStmt(ByVal sql As String)

        Dim command As SqlCommand
        command = New SqlCommand(sql, conn)

        Try
            conn.Close()
            If conn.State <> ConnectionState.Open Then
                conn.Open()
            End If
            command.ExecuteNonQuery()
        Catch ex As SqlException
            CatchError(50003, "Error Update User Login Record.", ex.Message)
        End Try

        conn.Close()
    End Sub

    ''' <summary>
    ''' A non-empty Ucode comes from fingerprint login and is used as the cashier directly;
    ''' otherwise the typed text is resolved through GetUserCode, and an empty result just clears
    ''' the box. On success the login is logged to SysLogUserLogin, frmMain is shown, this form is
    ''' hidden and OpenCounter runs.
    ''' </summary>
    Private Sub DoLogin(Optional Ucode As String = "")
        Me.Cursor = Cursors.WaitCursor
        If Ucode <> "" Then
            sCashier = Ucode
        Else
            ' Check to see if the user password match with the record in the  AcPersonal table
            sCashier = GetUserCode(txtUserName.Text)
        End If

        If sCashier <> "" Then
            ' Record user information

            If sAddUserToSm = "Y" Then
                InsertUserToSM()
            End If
            ' The display name is read from the first AcPersonal row for the resolved code.
            sCashierName = OpenSql("Select Name from AcPersonal Where Code = " & stQuotedStr(sCashier)).Rows(0)("Name").ToString()

            'Check version compare with backend version
            UpdateVersionInfo()
            If DefaultSetting.sCheckUserCredit = "Y" Then
                If CheckUserExceedCredit(sCashier) = True Then
                    txtUserName.Text = ""
                    txtUserName.Focus()
                Else
                    sql = "Insert Into SysLogUserLogin(UserCode,Location,DTLogin)Values(" & _
                    stQuotedStr(sCashier) & "," & stQuotedStr(sTerminal) & ",GETDate())"
                    ExecuteSQLStmt(sql)
                    txtUserName.Text = ""
                    frmMain.Show()
                    Me.Hide()
                End If

            Else
                sql = "Insert Into SysLogUserLogin(UserCode,Location,DTLogin)Values(" & _
                    stQuotedStr(sCashier) & "," & stQuotedStr(sTerminal) & ",GETDate())"
                ExecuteSQLStmt(sql)
                txtUserName.Text = ""
                frmMain.Show()
                Me.Hide()
            End If

            OpenCounter()

            Me.Cursor = Cursors.Default
        Else
            txtUserName.Text = ""
            txtUserName.Focus()
            Me.Cursor = Cursors.Default
        End If
    End Sub
    ''' <summary>
    ''' Applies only when the terminal uses open counter and the license number is not 2. A closed
    ''' counter needs access right 10184 before frmOpenCounter opens; an open counter with a closed
    ''' shift opens frmOpenShift. Then, if CheckOpenCounter reports an open counter, it is closed
    ''' automatically; otherwise frmMain's card prompt and, when enabled, the sales-person picker
    ''' run.
    ''' </summary>
    Private Sub OpenCounter()
        If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "C" And SmartLicenseInfo.Instance().LicenseRockeyNumber <> 2 Then
            If Not CheckUserAccess("10184") Then
                ShowWaitDialog("You Don't have the Access to Open Counter", True)
                Exit Sub
            End If
            ShowDialogWithSplash(frmMain, frmOpenCounter)
        ElseIf DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "O" And DefaultSetting.sShiftStatus = "C" And SmartLicenseInfo.Instance().LicenseRockeyNumber <> 2 Then
            ShowDialogWithSplash(frmMain, frmOpenShift)
        End If

        If CheckOpenCounter() Then
            ShowWaitDialog("Open Counter Detected!. System Will Auto Close the Counter Now.", True)
            If frmRetrieve.Created Then
                frmRetrieve.Dispose()
            End If
            frmCloseCounter.Show()
            frmCloseCounter.lblDateTime.Text = System.DateTime.Now.ToString
            ' Calling the Yes handler with Nothing arguments runs the same close as a user
            ' pressing Yes, after the time label has been filled.
            frmCloseCounter.btnYes_Click(Nothing, Nothing)
        Else
            frmMain.checkINCard_IsEnableNewTranPromptScanINCardMember()
            If DefaultSetting.sIsSalesPerson = "Y" Then
                frmMain.btnSalesPerson.PerformClick()
            End If
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmKeyboard.Show()
    End Sub
    ''' <summary>
    ''' Shared by the ten digit buttons. The pressed button's caption is appended, so button 7 turns
    ''' "12" into "127". Focus returns to the box so Enter still submits.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click
        Dim btn As Button
        btn = sender
        txtUserName.Text = txtUserName.Text & btn.Text
        txtUserName.Focus()
    End Sub

    ''' <summary>
    ''' The checks run in order, and any failure stops the login: the counter check, an empty box,
    ''' the evaluation limit, then the user must exist and have CanPassword = 'Y'. An unknown
    ''' password gets no message here. btnOK stays disabled during DoLogin so a second press cannot
    ''' start another login.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Applies to terminals that do not use open counter themselves, or to license number 2. If
        ' any terminal uses open counter, at least one terminal must have its counter open; the
        ' result is kept in bOpenCounterStatus.
        If DefaultSetting.sIsUseOpenCounter = "N" Or SmartLicenseInfo.Instance().LicenseRockeyNumber = 2 Then ' If Using New open Shift Function
            If OpenSql("Select terminal from SysTerminalSetting Where sIsUseOpenCounter = 'Y'").Rows.Count > 0 Then
                If OpenSql("Select terminal from SysTerminalSetting Where sCounterStatus = 'O'").Rows.Count = 0 Then
                    DefaultSetting.bOpenCounterStatus = False
                    ShowWaitDialog("Counter Closed! Please Open Cashier Counter.", True)
                    Exit Sub
                Else
                    DefaultSetting.bOpenCounterStatus = True
                End If
            End If
        End If

        If txtUserName.Text = "" Then
            ShowWaitDialog("Please Input Password", True)
            Exit Sub
        End If

        TimerLogin.Enabled = False
        If SmartLicenseInfo.Instance().IsActivated = False Then

            ' Unactivated copies stop accepting logins once stTranCount on AcCSM reaches 100; a
            ' count of 99 still passes.
            If stTranCount("AcCSM", "DocumentNo") >= 100 Then
                ShowWaitDialog("Evaluation Copy, Transaction more than 100. Login Abort", True)
                Exit Sub
            End If

        End If

        ' GetUserCode runs here and again inside DoLogin. This first call only feeds the
        ' CanPassword check.
        Dim Ucode As String = GetUserCode(txtUserName.Text)
        If Ucode <> "" Then
            If OpenSql("select 1 from Acpersonal where Code = " & stQuotedStr(Ucode) & " and CanPassword = 'Y'").Rows.Count > 0 Then
                btnOK.Enabled = False
                DoLogin()
                btnOK.Enabled = True
            Else
                ShowWaitDialog("You are not allow to login with Password.", True)
            End If
        End If

    End Sub

    Private Sub txtUserName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtUserName.KeyDown
        If e.KeyCode = Keys.Return Then
            ' Enter in the box submits exactly as btnOK does.
            btnOK_Click(sender, e)
        End If
    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackSpace.Click
        If Not Len(txtUserName.Text) = 0 Then
            ' Mid keeps the first Len - 1 characters, so "127" becomes "12". An empty box is left
            ' alone.
            txtUserName.Text = Mid(txtUserName.Text, 1, Len(txtUserName.Text) - 1)
        End If
        txtUserName.Focus()
    End Sub

    ''' <summary>
    ''' Runs once the form is visible. If a customer display is linked and the VLC library is
    ''' missing, it downloads the library and then updates the display. It shows the counter status,
    ''' then starts fingerprint capture with OnCaptured as the callback, closing this form if the
    ''' reader cannot open or capture cannot start. Finally it pings the client socket.
    ''' </summary>
    Private Sub frmLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtUserName.Focus()

        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            Try
                If Not Directory.Exists(Application.StartupPath & "\libvlc") Then
                    Using FilePrint As New frmFileDownload(strRemoteFullFileName, strLocalFullFileName, "1", "0")
                        FilePrint.ShowDialog()
                    End Using
                    CustomerDisplay(DefaultSetting.sDisplayClose1, DefaultSetting.sDisplayClose2)
                End If
            Catch ex As Exception
                CatchError(51009, "Connection Error ", ex.Message)
            End Try
        End If
        ShowCounterStatus()
        If FingerPrint.FingerPrintDeviceInitialise() Then
            If Not FingerPrint.OpenReader() Then
                Me.Close()
            End If

            If Not FingerPrint.StartCaptureAsync(AddressOf OnCaptured) Then
                Me.Close()
            End If
        End If

        FuncLib.ClientSocketKeepAlive()
    End Sub

    ''' <summary>
    ''' The Ctrl shortcuts require Control.ModifierKeys to equal Ctrl alone, so Ctrl+Shift+A does
    ''' nothing. The layout keys need Shift, Ctrl and Alt held together.
    ''' </summary>
    Private Sub frmLogin_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.A 'Ctrl + A = Time Attendance
                If Control.ModifierKeys = Keys.Control Then
                    btnTimeAttendance_Click(sender, e)
                End If
            Case Keys.B ' Ctrl + B = KeyBoard
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.C
                If e.Shift And e.Control And e.Alt Then
                    AdjustKeyInfoPosition("Center")
                End If
            Case Keys.L
                If e.Shift And e.Control And e.Alt Then
                    AdjustKeyInfoPosition("Left")
                End If
            Case Keys.R
                If e.Shift And e.Control And e.Alt Then
                    AdjustKeyInfoPosition("Right")
                End If

            Case Keys.P 'Ctrl + P
                If Control.ModifierKeys = Keys.Control Then
                    ChangeBackgroundImage()
                End If

            Case Keys.K 'Ctrl + K
                If Control.ModifierKeys = Keys.Control Then
                    ClearBackgroundImage()
                End If
            Case Keys.Escape
                btnShutDown_Click(sender, e)

        End Select

    End Sub

    ''' <summary>
    ''' Starts the idle countdown on the first character when iUserTime is positive and no countdown
    ''' is running. If the text then matches the DefaultSetting card-track rules, it is reduced to
    ''' the password part and submitted at once, so a card swipe logs in without pressing Enter.
    ''' </summary>
    Private Sub txtUserName_TextChanged(sender As Object, e As EventArgs) Handles txtUserName.TextChanged
        If DefaultSetting.iUserTime > 0 Then
            If txtUserName.Text <> "" And iLoginTime = 0 Then
                TimerLogin.Interval = 1000
                iLoginTime = 0
                TimerLogin.Enabled = True
            End If
        End If

        If CheckTrackInfo(txtUserName.Text, DefaultSetting.sTrackNum, DefaultSetting.sTrackStart, DefaultSetting.sTrackEnd, DefaultSetting.sTrackColumn, DefaultSetting.sFieldSeparator, DefaultSetting.sManualReadFr, DefaultSetting.sManualReadTo) = True Then
            txtUserName.Text = FilterTrackInfo(txtUserName.Text, DefaultSetting.sTrackNum, DefaultSetting.sTrackStart, DefaultSetting.sTrackEnd, DefaultSetting.sTrackColumn, DefaultSetting.sFieldSeparator, DefaultSetting.sManualReadFr, DefaultSetting.sManualReadTo)
            btnOK_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Counts one step per 1000 ms tick. The prompt fires when the count reaches iUserTime - 1:
    ''' with iUserTime = 30, the box is cleared after 29 ticks and the count goes back to zero.
    ''' </summary>
    Private Sub TimerLogin_Tick(sender As Object, e As EventArgs) Handles TimerLogin.Tick
        'Return back to idle screen
        iLoginTime = iLoginTime + 1

        If DefaultSetting.iUserTime - 1 = iLoginTime Then
            ShowWaitDialog("Please Input Your Password Within " & DefaultSetting.iUserTime.ToString() & " Seconds", True)
            TimerLogin.Enabled = False
            iLoginTime = 0
            txtUserName.Text = ""
        End If
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        FuncLib.ShowKeyboard("Login", True)
    End Sub
    ''' <summary>
    ''' Unactivated copies are refused once cash sales reach 100 or time attendance reaches 200.
    ''' sCashier is cleared before the dialog opens, so no earlier cashier code stays set.
    ''' </summary>
    Public Sub btnTimeAttendance_Click(sender As Object, e As EventArgs) Handles btnTimeAttendance.Click
        If SmartLicenseInfo.Instance().IsActivated = False Then
            If stTranCount("AcCSM", "DocumentNo") >= 100 Or stTranCount("AcTimeAttend", "Code") >= 200 Then
                ShowWaitDialog("EVALUATION COPY - CASH SALES TRANSACTION MORE THAN 100 Or TIME ATTENDANCE TRANSACTION MORE THAN 200", True)
                Exit Sub
            End If
        End If
        sCashier = ""

        frmTimeAttendance.ShowDialog()
    End Sub
    ''' <summary>
    ''' Disposes the linked customer display, shows this form with a three-second exit notice, then
    ''' disposes the form. Only IsRestartProgram = True restarts the application. Callers exit right
    ''' after the call, because the form no longer exists.
    ''' </summary>
    Public Sub RestartSystem(Optional IsRestartProgram As Boolean = False)
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                frmDisplay2.Dispose()
            Else
                frmDisplay.Dispose()
            End If
        End If
        Me.Show()
        ShowWaitDialog("Exit System.... Please Wait.")
        System.Threading.Thread.Sleep(3000)
        CloseWaitDialog(Me)
        Me.Dispose()
        If IsRestartProgram Then
            System.Windows.Forms.Application.Restart()
        End If
    End Sub

    ''' <summary>
    ''' Shows the clock in 12-hour format on each tick. The shutdown runs only on a tick whose
    ''' 24-hour time formats as exactly 00:00:00, by pressing btnShutDown1.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblDateTime.Text = DateTime.Now.ToString("dd / MM / yyyy | hh:mm:ss tt")
        lblDateTime.Visible = True

        '12 MID NITE-  TIME OUT SCREEN -- HIDE ALL ITEM
        If DateTime.Now.ToString("HH:mm:ss") = "00:00:00" Then
            btnShutDown1.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Centres the key panel vertically in Panel4. A Panel4 height of 601 and a panel height of 200
    ''' give 200.5, which becomes Top = 200 on conversion to Integer.
    ''' </summary>
    Public Sub CenterKeyInfo()
        ' Get the form's client area height.
        Dim form_height As Integer = Me.Panel4.Height

        ' Get the TextBox's height.
        Dim textbox_height As Integer = pnlKeyInfo.Height

        ' Center the panel vertically.
        Dim y As Double = (form_height - textbox_height) / 2

        ' Set the TextBox's location.
        pnlKeyInfo.Top = y
    End Sub

    ''' <summary>
    ''' Left uses a fixed 50-pixel margin, Right mirrors it, and Center splits the leftover width.
    ''' With Panel4 1000 wide and the panel 300 wide, the results are 50, 350 and 650. Any other
    ''' string leaves Left unchanged but is still saved to My.Settings; vertical centring always
    ''' follows.
    ''' </summary>
    Private Sub AdjustKeyInfoPosition(position As String)
        ' Get the form's client area width.
        Dim form_width As Integer = Me.Panel4.Width

        ' Get the TextBox's width
        Dim textbox_width As Integer = pnlKeyInfo.Width * 1


        Dim x As Double = 50

        If position = "Left" Then
            pnlKeyInfo.Left = x
        ElseIf position = "Center" Then
            pnlKeyInfo.Left = (form_width / 2) - (textbox_width / 2)
        ElseIf position = "Right" Then
            pnlKeyInfo.Left = form_width - textbox_width - x
        End If

        CenterKeyInfo()

        My.Settings.LoginKeyInfoPosition = position
    End Sub

    ''' <summary>
    ''' When the counter is open, the labels show who opened it, when, and the business cut-off
    ''' date. When it is closed, they show who closed it and when, and the business-date fields are
    ''' hidden.
    ''' </summary>
    Public Sub ShowCounterStatus()
        If DefaultSetting.sCounterStatus = "O" Then
            lblCounterStatus.Text = "Open"
            lblCounterBy.Text = DefaultSetting.sCounterOpenby
            lblCounterTime.Text = DefaultSetting.dCounterOpenTime.ToShortDateString & " " & DefaultSetting.dCounterOpenTime.ToLongTimeString
            BusinessCutOffDate.Text = DefaultSetting.sBusinessCutOffDate.ToShortDateString
        Else
            lblCounterStatus.Text = "Close"
            lblCounterBy.Text = DefaultSetting.sCounterCloseby
            lblCounterTime.Text = DefaultSetting.dCounterCloseTime.ToShortDateString & " " & DefaultSetting.dCounterCloseTime.ToLongTimeString

            lblBusinessDate.Visible = False
            BusinessCutOffDate.Visible = False

        End If
        If SmartLicenseInfo.Instance().LicenseRockeyNumber = 2 Then
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' DoEvents before and after the label change lets the splash repaint while Form1_Load keeps
    ''' the UI thread busy.
    ''' </summary>
    Private Sub SetLoadingStatus(StatusText As String)
        Application.DoEvents()

        lblProgressText.Text = StatusText
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Changes the date only while the counter is closed. Spinning up adds a day. Spinning down
    ''' steps back only while the date is still after today, so tomorrow moves to today and today
    ''' stays put.
    ''' </summary>
    Private Sub DateNavigator_Spin(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs)
        Dim dt As Date = CDate(BusinessCutOffDate.Text).Date
        If DefaultSetting.sCounterStatus = "C" Then
            If e.IsSpinUp Then
                dt = dt.AddDays(1)
                BusinessCutOffDate.Text = dt.ToShortDateString
            Else
                If (Now.Date - dt.Date).Days < 0 Then
                    dt = dt.AddDays(-1)
                    BusinessCutOffDate.Text = dt.ToShortDateString
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' While the counter is closed, once both the cut-off date and the cut-off time of day have
    ''' been reached, the displayed business date jumps to today.
    ''' </summary>
    Private Sub BusinessDateRefress_Tick(sender As Object, e As EventArgs) Handles BusinessDateRefress.Tick
        If DateTime.Now.TimeOfDay >= DefaultSetting.sBusinessCutOffTime And Date.Now.Date >= DefaultSetting.sBusinessCutOffDate And DefaultSetting.sCounterStatus = "C" Then
            BusinessCutOffDate.Text = Date.Now.ToShortDateString
        End If
    End Sub

    ''' <summary>
    ''' A new image can be picked only after the fixed unlock code is entered. Its path is stored in
    ''' SysSetting with single quotes doubled for the SQL literal (Staff's becomes Staff''s) and is
    ''' shown at once.
    ''' </summary>
    Private Sub ChangeBackgroundImage()
        Using objInputBox As New frmInputBox
            objInputBox.lblInputCode.Text = "Input Code to Change Background Image"

            objInputBox.ShowDialog()

            If objInputBox.DialogResult = Windows.Forms.DialogResult.OK Then
                If objInputBox.txtInput.Text = "<ADMIN_UNLOCK_CODE>" Then
                    Using ofd As New OpenFileDialog
                        With ofd
                            .InitialDirectory = Application.StartupPath
                            .Filter = "Image Files (*.bmp; *.jpg; *.gif; *.tiff; *.png) | *.bmp;*.jpg;*.gif;*.tiff;*.png"

                            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                                ExecSQL(String.Format("Update SysSetting Set LoginBackgroundPicPath = '{0}'", .FileName.Replace("'", "''")))
                                Me.Panel4.BackgroundImage = Image.FromFile(.FileName)
                            End If
                        End With

                    End Using
                Else
                    ShowTrxDialog("Invalid Code. Please Try Again", False)
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Any failure falls back to the built-in start-screen image. This covers no row, a NULL path
    ''' (read as an empty string) and a missing or unreadable file.
    ''' </summary>
    Private Sub LoadBackgroundImage()

        Try
            'Try to Reload Background Image
            Dim da As New SqlClient.SqlDataAdapter("Select LoginBackgroundPicPath From SysSetting", ConnectionString)
            Dim dt As New DataTable
            da.Fill(dt)
            da.Dispose()

            Me.Panel4.BackgroundImage = System.Drawing.Image.FromFile(dt.Rows(0).Item("LoginBackgroundPicPath").ToString)
        Catch ex As Exception
            Me.Panel4.BackgroundImage = My.Resources.bg_startScreen
        End Try

    End Sub

    ''' <summary>
    ''' Clearing sets the path to NULL, so the reload below falls back to the built-in image.
    ''' </summary>
    Private Sub ClearBackgroundImage()
        Using objInputBox As New frmInputBox
            objInputBox.lblInputCode.Text = "Input Code to Clear Background Image"

            objInputBox.ShowDialog()

            If objInputBox.DialogResult = Windows.Forms.DialogResult.OK Then
                If objInputBox.txtInput.Text = "<ADMIN_UNLOCK_CODE>" Then
                    ExecSQL("Update SysSetting Set LoginBackgroundPicPath = NULL")
                    LoadBackgroundImage()
                Else
                    ShowTrxDialog("Invalid Code. Please Try Again", False)
                End If
            End If
        End Using
    End Sub


    ''' <summary>
    ''' Hosts the SmartCoverInfo control in a temporary 640x480 modal form. Both are disposed when
    ''' it closes.
    ''' </summary>
    Private Sub btnLicenseInformation_Click(sender As Object, e As EventArgs) Handles btnLicenseInformation.Click

        Using dialogPanel As New Form
            Using Cover As New SmartCoverInfo
                Cover.Dock = DockStyle.Fill
                With dialogPanel
                    .StartPosition = FormStartPosition.CenterParent
                    .Size = New Size(640, 480)
                    .MinimizeBox = False
                    .MaximizeBox = False
                    .TopMost = True
                    .Controls.Add(Cover)
                    .ShowDialog()
                End With
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Asks for a password, resolves it to a user and requires access right 10251 in SysModuleUser;
    ''' the attempt is logged to SysLogUserActivity before the updater opens. With a subscribed
    ''' cover that has days left, SLR.SmartLicenseAgent checks the cover serial: valid opens the
    ''' updater, invalid shows a warning, and any error opens it anyway. Without cover, unactivated
    ''' copies past 100 cash sales are refused.
    ''' </summary>
    Private Sub btnCheckVersionUpdate_Click(sender As Object, e As EventArgs) Handles btnCheckVersionUpdate.Click


        Dim Ucode As String = String.Empty

        Dim password As New frmPassword
        password.Label2.Text = "Access Right Checking"

        If password.ShowDialog = Windows.Forms.DialogResult.OK Then
            Ucode = GetUserCode(password.txtPassword.Text)
            If Ucode = "" Then
                ShowWaitDialog("Permission Denied. Invalid User.", True)
            Else
                Dim sSql As String = "select TranID from SysModuleUser Where TranID =" & stQuotedStr("10251") & " and UserCode  = " & stQuotedStr(Ucode)
                Dim da As New SqlClient.SqlDataAdapter(sSql, ConnectionString)
                Dim dt As New DataTable
                da.Fill(dt)
                da.Dispose()

                If dt.Rows.Count > 0 Then

                    'record log
                    ExecSQL("Insert Into SysLogUserActivity(UserCode,TranCode,Terminal,Description,TrxDate,TableName,TrxType)" & _
                    "Values(" & stQuotedStr(Ucode) & "," & stQuotedStr("10251") & "," & stQuotedStr(DefaultSetting.sTerminal) & _
                    "," & stQuotedStr("Check Version Update") & ",GETDate(),'','')")

                    Dim TheSmartLicense As SmartLicenseReader = SmartLicenseReader.Instance()
                    If TheSmartLicense.CoverIsSubscribe = True And TheSmartLicense.CoverDaysToExpire > 0 Then
                        Try
                            Dim slagent As New SLR.SmartLicenseAgent
                            If slagent.CheckIsCoverDateValid(TheSmartLicense.CoverSerialKey) = True Then
                                'cover still valid
                                SmartUpdaterInfo.OpenSmartUpdater()
                            Else
                                'cover is expired
                                MessageBox.Show("Cannot open Smart Updater." & vbNewLine & vbNewLine & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            End If
                        Catch ex As Exception
                            'error retrieving license info... just open
                            SmartUpdaterInfo.OpenSmartUpdater()
                        End Try
                    Else

                        If SmartLicenseInfo.Instance().IsActivated = False And stTranCount("AcCSM", "DocumentNo") >= 100 Then
                            MessageBox.Show("Cannot open Smart Updater, Transaction more than 100." & vbNewLine & vbNewLine & "Please subscribe Smart Cover in order to enjoy benefits of Smart Cover.", "Open Smart Updater", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            Exit Sub
                        End If

                        SmartUpdaterInfo.OpenSmartUpdater()
                    End If
                    TheSmartLicense = Nothing

                Else

                    ShowWaitDialog("Permission Denied. You have No Access Right", True)
                    txtUserName.Focus()
                    Exit Sub

                End If
            End If
        End If

        txtUserName.Focus()

    End Sub

    ''' <summary>
    ''' Downloads the license file, then restarts the application so the new license is read on the
    ''' next load.
    ''' </summary>
    Private Sub btnDownloadLicenseFile_Click(sender As Object, e As EventArgs) Handles btnDownloadLicenseFile.Click

        Dim sLicense As SmartLicenseInfo = SmartLicenseInfo.Instance()
        sLicense.DownloadLicenseFile()
        sLicense = Nothing

        ShowWaitDialog("DOWNLOAD COMPLETE - SYSTEM WILL RESTART TO REFRESH LICENSE", True)
        RestartSystem(True)

    End Sub
    ''' <summary>
    ''' Reads the text two hex digits at a time, each pair becoming one byte, then decodes the bytes
    ''' as ASCII: "4142" gives "AB". The length must be even, because each step also reads the
    ''' character after i.
    ''' </summary>
    Function HexStringToString(ByVal text As String) As String
        Dim ret As New List(Of Byte)()
        For i As Integer = 0 To text.Length - 1 Step 2
            ret.Add(CByte(Convert.ToInt32(text(i) & Convert.ToString(text(i + 1)), 16)))
        Next
        Return System.Text.Encoding.ASCII.GetString(ret.ToArray)
    End Function

    Private Sub btnLastLoginInfo_MouseEnter(sender As Object, e As EventArgs) Handles btnLastLoginInfo.MouseEnter
        ' The counter details panel is visible only while the pointer is over btnLastLoginInfo.
        plOpenCounter.Visible = True
    End Sub

    Private Sub btnLastLoginInfo_MouseLeave(sender As Object, e As EventArgs) Handles btnLastLoginInfo.MouseLeave
        plOpenCounter.Visible = False
    End Sub

    ''' <summary>
    ''' Reading the settings forces user.config to load. A corrupt file throws
    ''' ConfigurationErrorsException, whose inner exception names the file, and answering Yes
    ''' deletes it. Both answers end in RestartSystem(), which disposes this form without
    ''' restarting. Any other failure, including an inner exception of another type, is swallowed by
    ''' the outer Catch.
    ''' </summary>
    Private Sub UserConfigFileChecking()
        Dim filename As String

        Try
            Try
                'get the file name if the user.config is corrupted
                ConnectionString = My.Settings.FNBConnectionString
                Dim bIsdbServerRestore = My.Settings.isDatabaseServerRestore

            Catch ex As ConfigurationErrorsException
                Dim cee As ConfigurationErrorsException = ex
                filename = CType(cee.InnerException, ConfigurationErrorsException).Filename
                If MessageBox.Show(String.Format("{0} has detected that your user preferences setting file has become corrupted. This may be due to a crash or improper exit of the program." & vbLf & "{0} must reset your user preferences setting to work properly." & vbLf & vbLf & "Click [Yes] to reset your user preferences setting." & vbLf & vbLf & "Click [No] if you wish to attempt manual repair or to rescue user preferences information before proceeding.", Application.ProductName), "User Preferences Settings Corrupt", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                    File.Delete(filename)
                    MessageBox.Show(String.Format("Please restart {0} for default user preferences setting to take effect.", Application.ProductName), "Restart Program", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    RestartSystem()
                Else
                    RestartSystem()
                End If
            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fingerprint callback. It converts the capture to an ANSI FMD and compares it with each
    ''' registered user's stored templates, taking the first user with any match. That user then
    ''' passes the same counter and evaluation checks as btnOK_Click and must have CanFingerPrint =
    ''' 'Y' before PrcessLoginViaFingerPrint logs in. Any failure, including a failed conversion
    ''' (which also sets FingerPrint.Reset), is reported through CatchError.
    ''' </summary>
    Public Sub OnCaptured(captureResult As CaptureResult)
        Try


            If FingerPrint.CheckCaptureResult(captureResult) = False Then Return

            Dim resultConversion As DataResult(Of Fmd) = FeatureExtraction.CreateFmdFromFid(captureResult.Data, Constants.Formats.Fmd.ANSI)

            If resultConversion.ResultCode <> Constants.ResultCode.DP_SUCCESS Then
                FingerPrint.Reset = True
                Throw New Exception("" & resultConversion.ResultCode.ToString())
            End If

            Dim dtPersonal As DataTable = OpenSql("Select distinct Code from AcPersonalFingerPrint")
            Dim dtFingerprint As DataTable

            Dim thresholdScore As Integer = Integer.MaxValue
            Dim sUserCode As String = ""

            For Each itpPers As DataRow In dtPersonal.Rows

                'Load Personal Fingerprint
                dtFingerprint = OpenSql("Select * from AcPersonalFingerPrint where code = " & stQuotedStr(itpPers("Code").ToString))
                ' One slot for each stored template of this user, each rebuilt from its serialized
                ' XML.
                Dim arrLoadfpFmd() As Fmd = New Fmd(dtFingerprint.Rows.Count - 1) {}
                For i As Integer = 0 To dtFingerprint.Rows.Count - 1
                    arrLoadfpFmd(i) = Fmd.DeserializeXml(dtFingerprint.Rows(i)("FingerPrint").ToString)
                Next

                ' Integer.MaxValue / 100000 gives 21474.83647, which CInt rounds to 21475. This is
                ' passed as the threshold to Identify, which is asked for at most two candidates.
                Dim PossibleThreshold As Integer = CInt((thresholdScore * 1) / 100000)
                Dim IdentifyResult As IdentifyResult = Comparison.Identify(resultConversion.Data, 0, arrLoadfpFmd, PossibleThreshold, 2)

                ' Users are tried in the order the query returns them, and the first one with any
                ' matching index wins.
                If IdentifyResult.Indexes.Length > 0 Then
                    sUserCode = itpPers("Code").ToString
                    Exit For
                End If

            Next

            If sUserCode <> "" Then

                If DefaultSetting.sIsUseOpenCounter = "N" Or SmartLicenseInfo.Instance().LicenseRockeyNumber = 2 Then ' If Using New open Shift Function
                    If OpenSql("Select terminal from SysTerminalSetting Where sIsUseOpenCounter = 'Y'").Rows.Count > 0 Then
                        If OpenSql("Select terminal from SysTerminalSetting Where sCounterStatus = 'O'").Rows.Count = 0 Then
                            DefaultSetting.bOpenCounterStatus = False
                            ShowWaitDialog("Counter Closed! Please Open Cashier Counter.", True)
                            Exit Sub
                        Else
                            DefaultSetting.bOpenCounterStatus = True
                        End If
                    End If
                End If

                TimerLogin.Enabled = False
                If SmartLicenseInfo.Instance().IsActivated = False Then

                    If stTranCount("AcCSM", "DocumentNo") >= 100 Then
                        ShowWaitDialog("Evaluation Copy, Transaction more than 100. Login Abort", True)
                        Exit Sub
                    End If

                End If

                If OpenSql("select 1 from Acpersonal where Code = " & stQuotedStr(sUserCode) & " and CanFingerPrint = 'Y'").Rows.Count > 0 Then
                    PrcessLoginViaFingerPrint(sUserCode)
                Else
                    ShowWaitDialog("You are not allow to login with FingerPrint.", True)
                End If

            Else
                ShowWaitDialog("Fingerprint not found, Please Register to Proceed.", True)
            End If

        Catch ex As Exception
            CatchError(30100, ex.Message, "Finger Print Error")
        End Try
    End Sub

    Private Sub timerClientSocket_Tick(sender As Object, e As EventArgs) Handles timerClientSocket.Tick
        ' Repeats, on each timer tick, the keep-alive first sent in frmLogin_Shown.
        FuncLib.ClientSocketKeepAlive()
    End Sub

    ''' <summary>
    ''' Capture callbacks can arrive off the UI thread. InvokeRequired re-enters this method on the
    ''' form's thread through dlgProcessLogin, so DoLogin and the button changes run on the UI
    ''' thread.
    ''' </summary>
    Public Sub PrcessLoginViaFingerPrint(Usercode As String)

        If Me.InvokeRequired Then
            Dim cb As New dlgProcessLogin(AddressOf PrcessLoginViaFingerPrint)
            Me.Invoke(cb, New Object() {Usercode})
        Else
            btnOK.Enabled = False
            DoLogin(Usercode)
            btnOK.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Its signature matches PrcessLoginViaFingerPrint, as Me.Invoke requires.
    ''' </summary>
    Private Delegate Sub dlgProcessLogin(Usercode As String)
End Class
