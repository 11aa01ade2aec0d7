' Drives a backup and maintenance screen: it copies report templates to a dated folder, backs up
' the connected SQL Server database to a .bak file, reindexes tables, and calls stored procedures
' to clean old data and log tables. The chosen folder in txtBackupPath feeds every backup and is
' written to AcDatabase when the form closes. GenDataBackup records its outcome in
' bDataBackupFailed, which btnOK_Click and btnRemove_Click read straight after calling it. Data
' cleaning runs only after that backup succeeds, and both cleaning actions refuse any month that
' started less than about three months ago.
Imports System.IO

Public Class frmBackup
    ''' <summary>
    ''' Reset to False at the start of every GenDataBackup call and set to True only when that call
    ''' throws, so it always describes the latest attempt.
    ''' </summary>
    Private bDataBackupFailed As Boolean = False
    'PC Configuration
    '---------------------------------------------------------------------------------------------------------
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme = "Default" Then
            ''''No custome theme
        Else
            ' Any theme setting other than "Default" applies the ThemeLibrary colours on top of
            ' the designer colours.
            LoadCustomTheme()
        End If
    End Sub
    Public Sub LoadCustomTheme()
        'Here you add the new coloring scheme
        '--------------------------------------------------------------------------------------------
        Me.pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

    End Sub
    '---------------------------------------------------------------------------------------------------------
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If chkBackupReport.Checked = True Then
            FuncLib.ShowWaitDialog("Backup Report Format In Progressing.....", False, "")
            GenRepBackup(txtBackupPath.Text)
            FuncLib.CloseWaitDialog(Me)
        End If
        If chkBackupDB.Checked = True Then
            FuncLib.ShowWaitDialog("Backup System Database In Progressing.....", False, "")
            GenDataBackup(txtBackupPath.Text)
            FuncLib.CloseWaitDialog(Me)
        End If
        ' The completion message is shown when the database box was unchecked or its backup
        ' succeeded; a failed report file copy does not suppress it.
        If Not (chkBackupDB.Checked AndAlso bDataBackupFailed) Then
            FuncLib.ShowWaitDialog("Backup Completed", True, "")
        End If

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnCard1_Click(sender As Object, e As EventArgs) Handles btnCard1.Click
        ' Both path boxes receive the same folder so the two sections of the form stay in step;
        ' Button1_Click repeats this.
        If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
            txtBackupPath.Text = FolderBrowserDialog.SelectedPath
            txtBackupPath2.Text = FolderBrowserDialog.SelectedPath
        End If

    End Sub
    Private Sub frmBackup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' Ctrl+B opens the on-screen keyboard, Escape closes the form and saves the path,
                ' and F10 opens the folder picker.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F10
                btnCard1_Click(sender, e)
        End Select
    End Sub

    Private Sub frmBackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcDatabaseTableAdapter.Fill(Me.FNBDataSet.AcDatabase)
        Dim dtComputerName As DataTable
        dtComputerName = FuncLib.OpenSql("Select Host_Name() as Computer_Name")
        ' A database backup is offered only when this PC's name matches the host name the SQL
        ' query returns; otherwise backup and data cleaning are both disabled and the warnings are
        ' shown.
        If Environment.MachineName <> dtComputerName.Rows(0)("Computer_Name").ToString = True Then
            chkBackupDB.Checked = False
            chkBackupDB.Enabled = False
            lblWarning.Visible = True
            btnRemove.Enabled = False
            lblWarning2.Visible = True
        Else
            chkBackupDB.Checked = True
            lblWarning.Visible = False
            btnRemove.Enabled = True
            lblWarning2.Visible = False
        End If
        dtComputerName.Dispose()
        chkBackupReport.Checked = True

        'set DB
        Dim STerrmsg As String = String.Empty
        ' The earliest AcCSM CreateDate sets the first year in both year lists, and an empty table
        ' falls back to the current year; if the earliest record is from 2021 and it is now 2024,
        ' the lists hold 2021, 2022, 2023 and 2024.
        Dim cmdCust As SmartPOSCommand = New SmartPOSCommand("Select top 1 * From AcCSM order by CreateDate asc")
        Dim dtsyear As DataTable = cmdCust.ExecuteDataTable(STerrmsg)
        Dim lowestyear As Date
        If dtsyear.Rows.Count > 0 Then
            lowestyear = CDate(dtsyear.Rows(0)("CreateDate"))
        Else
            lowestyear = Now
        End If
        Dim startYear As String = lowestyear.Year
        Dim endYear As String = DateTime.Now.Year
        Dim startYearInt As Integer = startYear
        Dim endYearInt As Integer = endYear
        For i As Integer = startYearInt To endYearInt
            cbYear.Properties.Items.Add(startYear)
            cbYear1.Properties.Items.Add(startYear)
            ' startYear is a String, so += 1 relies on implicit numeric conversion and turns
            ' "2021" into "2022".
            startYear += 1
        Next

    End Sub

    Private Sub GenRepBackup(bakpath As String)
        If Dir(bakpath) <> "" Then
        Else
            ' CreateDirectory does nothing when the folder already exists, so it is safe to reach
            ' this line either way.
            Directory.CreateDirectory(bakpath)
        End If
        ' The parts are zero-padded, so 5 March 2024 gives "Report-20240305".
        Dim sStartFileFolder As String = "\Report-" & Format(Date.Today, "yyyyMMdd")
        Directory.CreateDirectory(bakpath & sStartFileFolder)
        ' Only .mrt files from the Report folder beside the executable are copied, and each copy
        ' overwrites a same-named file from an earlier run that day.
        Dim reportDir As New IO.DirectoryInfo(Application.StartupPath & "\" & "Report")
        Dim F As IO.FileInfo
        For Each F In reportDir.GetFiles("*.mrt")
            Try
                IO.File.Copy(F.FullName, bakpath & sStartFileFolder & "\" & Path.GetFileName(F.FullName), True)
            Catch ex As Exception
                ' A failed copy shows its message and the loop carries on with the next file.
                MsgBox(ex.Message)
            End Try
        Next
    End Sub
    Private Sub GenDataBackup(ByVal bakpath As String, Optional ByVal filename As String = "")
        If Dir(bakpath) <> "" Then
        Else
            Directory.CreateDirectory(bakpath)
        End If
        Dim sDate As String = Format(Now, "yyMMdd")
        ' Only whether a name is passed matters: an empty name gives "TNP.Bak", which each plain
        ' backup overwrites, while any other name gives a dated file such as
        ' "240305DataKeeping.bak" for 5 March 2024.
        If filename = "" Then
            filename = "TNP.Bak"
        Else
            filename = Format(Now, "yyMMdd") & "DataKeeping.bak"
        End If

        bDataBackupFailed = False
        Try
            ' The database name is spliced into the SQL inside brackets, while the target file
            ' path goes in as the @BackupFile parameter.
            Dim backupDB As New SqlClient.SqlCommand("BACKUP DATABASE [" & frmLogin.conn.Database.ToString & "] TO DISK = @BackupFile")
            backupDB.CommandType = CommandType.Text
            ' A timeout of 0 lets the backup run as long as it needs instead of timing out on a
            ' large database.
            backupDB.CommandTimeout = 0
            backupDB.Parameters.AddWithValue("@BackupFile", bakpath & "\" & filename)
            backupDB.Connection = frmLogin.conn
            ' The shared login connection is opened only if it is closed, and it is closed again
            ' after the backup.
            If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
            backupDB.ExecuteNonQuery()
            frmLogin.conn.Close()
        Catch ex As Exception
            bDataBackupFailed = True
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Dim sSQL As String
        ' stQuotedStr wraps the path text, and the update has no WHERE clause, so every AcDatabase
        ' row receives the path.
        sSQL = "Update AcDatabase SET BackupPath=" & stQuotedStr(txtBackupPath.Text) & ""
        Dim resultTbl As DataTable
        resultTbl = FuncLib.ExecuteSQLCommand(sSQL)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Backup File", False)
    End Sub

    Private Sub btnReindex_Click(sender As Object, e As EventArgs) Handles btnReindex.Click
        Me.Cursor = Cursors.WaitCursor
        ' sp_MSforeachtable puts each table name in place of '?' and rebuilds its indexes with a
        ' fill factor of 80; sp_updatestats then refreshes statistics across the database.
        Dim sSQL As String = "EXEC sp_MSforeachtable " & Chr(34) & "dbcc dbreindex('?', ' ', 80)" & Chr(34) & " EXEC sp_updatestats"
        Try
            FuncLib.ExecSQL(sSQL)
            FuncLib.ShowWaitDialog("Reindex Completed", True, "")
        Catch ex As Exception
            FuncLib.ShowWaitDialog("Reindex Error, Please Retry Again", True, "")
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If CheckUserAccess("10252") = False Then Exit Sub

        If cbYear.Text = "" Or cbMonth.Text = "" Then
            FuncLib.ShowWaitDialog("Please Select Year/Month before proceed.", True, "")
            Exit Sub
        End If

        ' The year and month text is converted implicitly into the first day of that month.
        Dim selectedDate As New Date(cbYear.Text, cbMonth.Text, 1)

        ' 131400 minutes is 91.25 days. At noon on 15 June 2024, March (1 March) is 106.5 days
        ' back and is accepted, while April (1 April) is 75.5 days back and is rejected. Future
        ' months give negative values and are rejected too.
        If Now.Subtract(selectedDate).TotalMinutes < 131400 Then
            FuncLib.ShowWaitDialog("Selected date is less than 3 months/ Invalid Date Selected. Please try again.", True, "")
            Exit Sub
        End If

        Dim DBJob As SmartIMSConnectionLib.SmartAccErrMsgList = New SmartIMSConnectionLib.SmartAccErrMsgList()

        Try
            Me.Cursor = Cursors.WaitCursor

            FuncLib.ShowWaitDialog("Backup System Database In Progressing.....", False, "")
            ' Passing any non-empty name produces the dated DataKeeping file, which keeps this
            ' backup apart from TNP.Bak.
            GenDataBackup(txtBackupPath.Text, "DataKeeping Backup")
            FuncLib.CloseWaitDialog(Me)
            ' Cleaning is skipped when the backup failed, so data is never removed without a fresh
            ' backup.
            If bDataBackupFailed Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            FuncLib.ShowWaitDialog("Processing Data Cleaning.....", False, "")
            ' The cut-off goes to pfPOSDataCleaning as a midnight timestamp, for example
            ' '2024-03-01 00:00:00.000'.
            FuncLib.ExecSQL("exec pfPOSDataCleaning " + stQuotedStr(selectedDate.ToString("yyyy-MM-dd") + " 00:00:00.000"))
            FuncLib.CloseWaitDialog(Me)

            FuncLib.ShowWaitDialog("Database Cleaning Completed. Please do Re-Index the Database to optimise System Performance.", True, "")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Me.Cursor = Cursors.Default


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If FolderBrowserDialog.ShowDialog() = DialogResult.OK Then
            txtBackupPath.Text = FolderBrowserDialog.SelectedPath
            txtBackupPath2.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub btnLogRemove_Click(sender As Object, e As EventArgs) Handles btnLogRemove.Click
        ' The two lists are built together: clearAPITrxRow holds checkbox captions for the
        ' confirmation prompt, and clearTables holds the table names passed to the procedure.
        Dim clearAPITrxRow As List(Of String) = New List(Of String)
        Dim clearTables As List(Of String) = New List(Of String)

        If ChkSysLogAPITrxRow.Checked Then
            clearAPITrxRow.Add(ChkSysLogAPITrxRow.Text)
            clearTables.Add("SysLogAPITrxRow")
        End If
        If ChkSysLogCreditCardTerminal.Checked Then
            clearAPITrxRow.Add(ChkSysLogCreditCardTerminal.Text)
            clearTables.Add("SysLogCreditCardTerminal")
            ' The credit card option also clears SysLogRMSTNGTerminal, so if both boxes are ticked
            ' that name appears twice in the list.
            clearTables.Add("SysLogRMSTNGTerminal")
        End If
        If ChkSysEWalletTrx.Checked Then
            clearAPITrxRow.Add(ChkSysEWalletTrx.Text)
            clearTables.Add("SysLogEWalletTrx")
        End If
        If ChkSysLogGivadoWebAPIRequest.Checked Then
            clearAPITrxRow.Add(ChkSysLogGivadoWebAPIRequest.Text)
            clearTables.Add("SysLogGivadoWebAPIRequest")
        End If
        If ChkSysLogINCardAPI.Checked Then
            clearAPITrxRow.Add(ChkSysLogINCardAPI.Text)
            clearTables.Add("SysLogINCardAPI")
        End If
        If ChkSysLogRMSTNGTerminal.Checked Then
            clearAPITrxRow.Add(ChkSysLogRMSTNGTerminal.Text)
            clearTables.Add("SysLogRMSTNGTerminal")
        End If
        If ChkSysLogTrxErr.Checked Then
            clearAPITrxRow.Add(ChkSysLogTrxErr.Text)
            clearTables.Add("SysLogTrxErr")
        End If
        If ChkSysLogUserActivity.Checked Then
            clearAPITrxRow.Add(ChkSysLogUserActivity.Text)
            clearTables.Add("SysLogUserActivity")
        End If
        If ChkSysLogUserLogin.Checked Then
            clearAPITrxRow.Add(ChkSysLogUserLogin.Text)
            clearTables.Add("SysLogUserLogin")
        End If

        ' The year and month checks run only after the lists are built, so an empty selection
        ' stops here before the empty-table message.
        If cbYear1.Text = "" Or cbMonth1.Text = "" Then
            FuncLib.ShowWaitDialog("Please Select Year/Month before proceed.", True, "")
            Exit Sub
        End If

        Dim selectedDate As New Date(cbYear1.Text, cbMonth1.Text, 1)

        If Now.Subtract(selectedDate).TotalMinutes < 131400 Then
            FuncLib.ShowWaitDialog("Selected date is less than 3 months/ Invalid Date Selected. Please try again.", True, "")
            Exit Sub
        End If

        If clearTables.Count = 0 Then
            MsgBox("No table is selected. Please select at least one table to proceed.")
        ElseIf FuncLib.ShowConfirmDialog("Are You Sure to DELETE " + String.Join(", ", clearAPITrxRow) + "?") = DialogResult.Yes Then
            ' The same date goes in as both date arguments, and the table names are joined into
            ' one comma-separated string parameter.
            FuncLib.ExecSQL("exec pfPOSLogCleaning " + stQuotedStr(selectedDate.ToString("yyyy-MM-dd")) + "," + stQuotedStr(selectedDate.ToString("yyyy-MM-dd")) + "," + stQuotedStr(String.Join(", ", clearTables)))
            FuncLib.ShowWaitDialog("Database Cleaning Completed. Please do Re-Index the Database to optimise", True, "")
        End If


    End Sub
End Class
