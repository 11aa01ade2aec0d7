' Lets a user point the application at a SQL Server instance and database, browse the available
' instances and databases, test a SQL login, and write the resulting connection string into the
' executable's configuration file. The caller fills InstanceName, DatabaseName, UserName and
' Password; Load copies them into the controls, and the lookup buttons fall back to them
' afterwards. GenerateConnectionString turns the current fields into strConnectionString, and
' every later step (the test, the password lookup, the permission query and the save) uses that
' string. Saving needs a passing test, a password that resolves to a user code, and a
' SysModuleUser row for that code, after which the config is rewritten and the system restarted.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Configuration
Public Class frmConnectionSetup


    ''' <summary>
    ''' Assigned in Load, so btnDBInstance_Click depends on Load having run before it enumerates
    ''' servers.
    ''' </summary>
    Dim servers As SqlDataSourceEnumerator
    Dim tableServers As DataTable
    ''' <summary>
    ''' Instance text that the current cboDatabaseName items were read from; starts as Nothing, so
    ''' the first database lookup always reloads.
    ''' </summary>
    Dim strDBListInstance As String
    ''' <summary>
    ''' Also used as the fallback text for the combo boxes after a lookup finishes or fails.
    ''' </summary>
    Public Property InstanceName As String
    Public Property DatabaseName As String
    Public Property UserName As String
    Public Property Password As String
    ''' <summary>
    ''' Rebuilt on each connection test, so it reflects the text fields as they stood at the most
    ''' recent test.
    ''' </summary>
    Public Property strConnectionString As String

    Private Sub frmConnectionSetup_Load(sender As Object, e As EventArgs) Handles Me.Load

        cboDBInstanceName.Text = InstanceName
        cboDatabaseName.Text = DatabaseName
        txtUserName.Text = UserName
        txtPassword.Text = Password


        servers = SqlDataSourceEnumerator.Instance
        tableServers = New DataTable

        ' An empty list is what makes the first btnDBInstance click run the network enumeration.
        cboDBInstanceName.Items.Clear()


    End Sub

    Private Sub btnTestConnection_Click(sender As Object, e As EventArgs) Handles btnTestConnection.Click

        If cboDBInstanceName.Text.Trim <> "" And cboDatabaseName.Text.Trim <> "" Then

            If TestPOSDatabaseConnection() Then

                ShowWaitDialog("Test Connection Success.", True, "")

            Else

                ShowWaitDialog("Test Connection Failed.", True, "")

            End If


        Else
            MessageBox.Show("Instance Name and Database Name Cannot Be Blank !", "POS Test Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when Open succeeds; any exception from building or opening the connection
    ''' yields False. The inner Finally closes the connection and restores the cursor on both paths.
    ''' </summary>
    Private Function TestPOSDatabaseConnection() As Boolean

        Dim blnPassTest As Boolean = False

        GenerateConnectionString()

        Dim cn As New SqlConnection(strConnectionString)

        Try
            Try
                Me.Cursor = Cursors.WaitCursor

                cn.Close()

                cn.Open()

                blnPassTest = True

            Finally

                cn.Close()

                Me.Cursor = Cursors.Default

            End Try

        Catch ex As Exception

            Me.Cursor = Cursors.Default

            blnPassTest = False

        End Try


        Return blnPassTest

    End Function


    ''' <summary>
    ''' No IntegratedSecurity is set, so this is SQL authentication with the typed user and
    ''' password; the builder quotes values containing characters such as semicolons.
    ''' </summary>
    Private Sub GenerateConnectionString()

        Dim builder As New SqlConnectionStringBuilder()
        builder.DataSource = cboDBInstanceName.Text
        builder.InitialCatalog = cboDatabaseName.Text
        builder.UserID = txtUserName.Text
        builder.Password = txtPassword.Text

        Dim strConnectionString = builder.ConnectionString

        ' The local variable shadows the property, so Me. is needed to store the result in the
        ' property.
        Me.strConnectionString = strConnectionString

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click

        Me.Dispose()

    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' Testing first also refreshes strConnectionString from the fields, which the user-code
        ' lookup and permission query below then use.
        If TestPOSDatabaseConnection() Then
        Else
            ShowWaitDialog("Test Connection Failed!" & vbCrLf & "Save Setting Abort!", True, "")
            Exit Sub
        End If

        Dim strUserCode As String = String.Empty

        Dim FormPW As New frmPassword

        FormPW.Label2.Text = "Access Right Checking"

        If FormPW.ShowDialog() = Windows.Forms.DialogResult.OK Then

            strUserCode = GetUserCode(FormPW.txtPassword.Text, strConnectionString)

            ' An empty user code from GetUserCode is treated as an unknown password and stops the
            ' save.
            If strUserCode = "" Then

                ShowWaitDialog("Permission Denied. Invalid User.", True, "")

                Exit Sub

            End If

            Dim strQuery1 As String = "select TranID from SysModuleUser Where TranID = @TranID and UserCode  = @UserCode"

            Dim da1 As New SqlDataAdapter(strQuery1, strConnectionString)

            ' The user passes only if SysModuleUser holds a row pairing this fixed TranID with
            ' their user code.
            da1.SelectCommand.Parameters.AddWithValue("@TranID", "10261")
            da1.SelectCommand.Parameters.AddWithValue("@UserCode", strUserCode)

            Dim dt1 As New DataTable

            da1.Fill(dt1)

            da1.Dispose()

            If dt1.Rows.Count > 0 Then

                SaveConnectionSetup()

            Else
                ShowWaitDialog("Permission Denied. You have No Access Right", True, "")

                txtUserName.Focus()

                Exit Sub
            End If

        Else
            Exit Sub

        End If


    End Sub

    Private Sub SaveConnectionSetup()


        ' With ConfigurationUserLevel.None this is the application's own config file beside the
        ' executable, edited directly as XML.
        Dim strAppPath As String = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).FilePath

        Dim objDoc As New XmlDocument()

        objDoc.Load(strAppPath)

        Dim connstringnode As XmlNode

        ' If no connectionStrings entry has this exact name, the method ends silently without
        ' saving or showing a message.
        connstringnode = objDoc.SelectSingleNode("/configuration/connectionStrings/add[@name='TouchFNB.My.MySettings.FNBConnectionString']")

        If Not connstringnode Is Nothing Then

            ' Tests again just before writing, so the saved string is one that has just opened
            ' successfully.
            If TestPOSDatabaseConnection() Then

                connstringnode.Attributes("connectionString").Value = strConnectionString

                objDoc.Save(strAppPath)

                ShowWaitDialog("Save Setting Success." & vbCrLf & "Please Restart Application.", True, "")

                Me.Dispose()
                'Restart System
                frmLogin.RestartSystem(False)
            Else

                ShowWaitDialog("Test Connection Failed!" & vbCrLf & "Save Setting Abort!", True, "")
                Exit Sub
            End If


        End If

    End Sub

    Private Sub btnDBInstance_Click(sender As Object, e As EventArgs) Handles btnDBInstance.Click

        ' Servers are enumerated only on the first click; later clicks just reopen the list, so
        ' newly started instances need the form reopened.
        If cboDBInstanceName.Items.Count = 0 Then

            Try
                cboDBInstanceName.Text = "Retrieving...please wait."

                ' Enumeration can block for several seconds; DoEvents lets the "Retrieving" text
                ' paint before the call starts.
                Application.DoEvents()
                tableServers = servers.GetDataSources
                Dim list = New List(Of String)
                For Each row As DataRow In tableServers.Rows
                    ' Default instances have a blank InstanceName and are listed by server name
                    ' alone; named ones become, for example, SRV1 and SQLEXPRESS giving
                    ' "SRV1\SQLEXPRESS".
                    If String.IsNullOrEmpty(row("InstanceName").ToString) Then
                        list.Add(row("ServerName").ToString)
                        cboDBInstanceName.Items.Add(row("ServerName").ToString)
                    Else
                        list.Add(row("ServerName") & "\" & row("InstanceName"))
                        cboDBInstanceName.Items.Add((row("ServerName") & "\" & row("InstanceName")))
                    End If

                Next
                cboDBInstanceName.Text = InstanceName
                cboDBInstanceName.DroppedDown = True

            Catch ex As Exception
                ' On failure the items stay empty, so the next click retries the enumeration.
                ShowWaitDialog(ex.Message, True, "")
                cboDBInstanceName.Text = InstanceName
            End Try

        Else
            cboDBInstanceName.DroppedDown = True

        End If

    End Sub

    ''' <summary>
    ''' Lists databases by connecting to master on the chosen instance, so the typed login must be
    ''' able to reach master.
    ''' </summary>
    Private Sub btnDBName_Click(sender As Object, e As EventArgs) Handles btnDBName.Click

        Dim blnIntegratedSecurity As Boolean = False

        If cboDBInstanceName.Text = "" Then
            ShowWaitDialog("Please Input Sql Server Database Instance Name to proceed.", True, "")
            Exit Sub
        End If

        ' Both fields must be non-empty here, unlike the connection test, which accepts a blank
        ' login.
        If txtUserName.Text = "" Or txtPassword.Text = "" Then
            ShowWaitDialog("Please Input Sql Server User Name and Password to proceed.", True, "")
            Exit Sub
        End If

        Dim dbList = New List(Of String)
        Dim strConnection As String

        Dim builder As New SqlConnectionStringBuilder()
        builder.DataSource = cboDBInstanceName.Text
        builder.InitialCatalog = "master"

        If blnIntegratedSecurity = True Then
            builder.IntegratedSecurity = True
        Else
            builder.PersistSecurityInfo = True
            builder.UserID = txtUserName.Text
            builder.Password = txtPassword.Text
            builder("Asynchronous Processing") = True
        End If

        strConnection = builder.ConnectionString

        ' Same once-only loading as the instance list. Later clicks for the same instance reuse
        ' the databases already loaded.
        If cboDBInstanceName.Text <> strDBListInstance Then
            cboDatabaseName.Items.Clear()
            strDBListInstance = cboDBInstanceName.Text
        End If

        If cboDatabaseName.Items.Count = 0 Then

            Try
                cboDatabaseName.Text = "Retrieving...please wait."

                Application.DoEvents()
                Dim strSQL As String

                Using conn = New SqlConnection(strConnection)
                    conn.Open()

                    ' Leaves out the four system databases so only user databases are offered.
                    strSQL = "select name from sys.databases where name not in ('master','model','msdb','tempdb');"

                    Dim command = New SqlCommand(strSQL, conn)

                    Dim reader As SqlDataReader = command.ExecuteReader()

                    Do While reader.Read()

                        dbList.Add(reader(0).ToString())
                        cboDatabaseName.Items.Add(reader(0).ToString())

                    Loop

                    ' Restores the caller's database name rather than keeping the "Retrieving"
                    ' placeholder.
                    cboDatabaseName.Text = DatabaseName
                    cboDatabaseName.DroppedDown = True

                End Using

            Catch ex As Exception
                ' A failed lookup leaves the items empty, so clicking again retries against the
                ' same instance.
                ShowWaitDialog(ex.Message, True, "")
                cboDatabaseName.Text = DatabaseName
            End Try

        Else
            cboDatabaseName.DroppedDown = True

        End If

    End Sub

End Class
