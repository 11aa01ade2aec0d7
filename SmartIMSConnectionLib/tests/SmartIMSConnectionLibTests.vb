Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports SmartIMSConnectionLib
Imports Xunit

''' <summary>
''' The SQL Server stand-in (databases TouchPOS and BackOffice) and the SmartIMSServer stand-in on
''' it, each on a free port of 127.0.0.1, for the tests of one class.
''' </summary>
Public Class BackOfficeServers
    Implements IDisposable

    Private ReadOnly FSql As Process
    ''' <summary>
    ''' Each fixture gets its own folder under the temp path, made unique by a GUID in "N" format
    ''' (32 hex digits, no hyphens), so two fixtures never share database files; Dispose deletes it
    ''' recursively.
    ''' </summary>
    Private ReadOnly FData As String = Path.Combine(Path.GetTempPath(), "SmartIMSTests" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Server As RemObjects.SDK.IpHttpServerChannel
    Public ReadOnly SqlPort As Integer

    ''' <summary>
    ''' The order matters: the folder and the empty BackOffice.sqlite file must exist before the
    ''' process starts with --data pointing at them, and SqlPort must be read before
    ''' ConnectionString builds the server's connection string.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(FData)
        File.WriteAllBytes(Path.Combine(FData, "BackOffice.sqlite"), New Byte() {})
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServer.exe")
        ' Paths are wrapped in quotes so spaces survive. "--port 0" lets the process choose its
        ' own port. Standard output must be redirected so its first line can be read, and
        ' redirection requires UseShellExecute to be False.
        FSql = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" --port 0 --data ""{1}"" --schema ""{2}""", exe, FData, Path.Combine(FData, "none"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' ReadLine blocks until the process prints its first line, and the port is the text after
        ' the last comma, so "x,51234" gives 51234. If the process exits without printing,
        ' ReadLine returns Nothing and the constructor throws.
        SqlPort = CInt(FSql.StandardOutput.ReadLine().Split(","c).Last())
        ' The application server listens on a port chosen by FreePort, and its own database
        ' connection goes to the BackOffice catalog.
        Server = SmartIMSServer.Program.Start(FreePort(), ConnectionString("BackOffice"))
    End Sub

    Public Function ConnectionString(database As String) As String
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog={1};User ID=sa;Password=stand-in", SqlPort, database)
    End Function

    ''' <summary>
    ''' Binding to port 0 makes the OS pick an unused port. Stopping the listener at once frees that
    ''' port for the caller, and also gives the unreachable-server test a port where nothing
    ''' listens.
    ''' </summary>
    Public Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = DirectCast(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    ''' <summary>
    ''' The server is deactivated first so it stops using the database process. Killing the process
    ''' and waiting for it to exit releases its files before the folder is deleted.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Deactivate()
        FSql.Kill()
        FSql.WaitForExit()
        Directory.Delete(FData, True)
    End Sub
End Class

''' <summary>
''' The library against the stand-ins, as TouchFNB uses it: SmartIMSSocket points it at the server
''' and logs in, then SmartCommand or SmartConnectionLib run SQL there. The library keeps one shared
''' connection, so these tests run one after another.
''' </summary>
Public Class SmartIMSConnectionLibTests
    Implements IClassFixture(Of BackOfficeServers)

    ''' <summary>
    ''' xUnit creates this fixture once for the whole class, so every test shares the same two
    ''' databases and the tables created in them.
    ''' </summary>
    Private ReadOnly FServers As BackOfficeServers

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test. Because of that, every test starts
    ''' by pointing the shared connection back at the fixture server and logging in to BackOffice
    ''' again, which undoes the database switch and the unreachable URL left by other tests.
    ''' </summary>
    Public Sub New(servers As BackOfficeServers)
        FServers = servers
        SmartIMSSocket.Instance.InitSocketInstance(String.Format("127.0.0.1:{0}/bin", servers.Server.Port))
        SmartIMSSocket.Instance.LoginWithEncryptPassword("ADMIN", "encrypted", "BackOffice")
    End Sub

    <Fact>
    Public Sub SmartConnectionLib_WritesAndReadsRemoteTables()
        ' Failures go into this list as messages instead of raising exceptions, so an empty list
        ' at the end means every call succeeded.
        Dim errors As New SmartAccErrMsgList
        With SmartConnectionLib.Instance
            .DBExecuteSQL("Create Table AcLocation (AcLocationID nvarchar(20), AcCompanyID nvarchar(20))", errors)
            ' Two inserts run as one batch, and the return value is their combined row count.
            Assert.Equal(2, .DBExecuteSQL("Insert Into AcLocation Values ('KL01', 'C1'); Insert Into AcLocation Values ('PG01', 'C2')", errors))
            Dim table = .DBGetTableFromSQL("Location", "Select AcLocationID, AcCompanyID From AcLocation Order By AcLocationID", errors)
            Assert.Equal({"KL01", "PG01"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("AcLocationID").ToString()))
            ' The trailing argument caps the rows returned: the table holds two rows but only one
            ' comes back.
            Assert.Equal(1, .DBGetTableFromSQL("Location", "Select * From AcLocation", errors, 1).Rows.Count)
            Dim ds = .DBGetDatasetFromSQL("DailyTotal", "Select AcCompanyID From AcLocation Where AcLocationID='PG01'", errors)
            Assert.Equal("C2", ds.Tables(0).Rows(0)(0))
        End With
        Assert.Empty(errors)
    End Sub

    <Fact>
    Public Sub SmartCommand_RunsItsParametersOnTheLoggedInDatabase()
        Dim errors As New SmartAccErrMsgList
        Assert.Equal("ADMIN", SmartConnectionLib.Instance.SmartUserInfo.UserID)
        Call New SmartCommand("Create Table AcVoucherD (VoucherNo nvarchar(20), VoucherUsedCount int)").ExecuteNonQueryCommand(errors)
        ' The suffix after # selects the formatting: #s values are quoted with apostrophes
        ' doubled, and #n values are inserted as they are.
        Dim insert As New SmartCommand("Insert Into AcVoucherD Values (@VoucherNo#s, @Count#n)")
        ' An apostrophe in the value exercises the quoting, so V'01 must become 'V''01' for the
        ' insert to run.
        insert.SetParameter("VoucherNo", "V'01")
        insert.SetParameter("Count", 2)
        Assert.Equal(1, insert.ExecuteNonQueryCommand(errors))
        ' DB_NAME() shows which catalog actually ran the statement, confirming that commands
        ' follow the database chosen at login.
        Dim query As New SmartCommand("Select VoucherUsedCount, DB_NAME() As DBName From AcVoucherD Where VoucherNo=@VoucherNo#s")
        query.SetParameter("VoucherNo", "V'01")
        Dim row = query.ExecuteDataTable(errors).Rows(0)
        Assert.Equal(2, CInt(row("VoucherUsedCount")))
        Assert.Equal("BackOffice", row("DBName"))
        Assert.Empty(errors)
    End Sub

    <Fact>
    Public Sub Login_ChoosesTheDatabaseByName()
        Dim errors As New SmartAccErrMsgList
        ' Switching to TouchPOS affects only this test, because the next test's constructor logs
        ' in to BackOffice again.
        SmartIMSSocket.Instance.LoginWithEncryptPassword("ADMIN", "encrypted", "TouchPOS")
        Assert.Equal("TouchPOS", New SmartCommand("Select DB_NAME()").ExecuteDataTable(errors).Rows(0)(0))
        ' An unknown database makes the server refuse the login, and LoginWithEncryptPassword
        ' turns that refusal into an exception.
        Assert.ThrowsAny(Of Exception)(Sub() SmartIMSSocket.Instance.LoginWithEncryptPassword("ADMIN", "encrypted", "NoSuchDatabase"))
        Assert.Empty(errors)
    End Sub

    <Fact>
    Public Sub FailingStatement_IsReportedInTheErrorList()
        Dim errors As New SmartAccErrMsgList
        ' A failing statement does not throw. The query returns an empty table and the command
        ' returns 0, and each adds one message, in the order the calls were made.
        Assert.Equal(0, New SmartCommand("Select * From NoSuchTable").ExecuteDataTable(errors).Rows.Count)
        Assert.Equal(0, New SmartCommand("Update NoSuchTable Set X=1").ExecuteNonQueryCommand(errors))
        Assert.Equal(2, errors.Count)
        Assert.StartsWith("DBGetTableFromSQL Exception with message: ", errors(0))
        Assert.Contains("NoSuchTable", errors(0))
        Assert.StartsWith("DBExecuteSQL Exception with message: ", errors(1))
    End Sub

    <Fact>
    Public Sub ClientDatabaseCommands_ComeBackAsXmlOrErrorText()
        ' These service calls take the connection string explicitly, so they run on TouchPOS
        ' whatever database the login chose.
        Dim service = SmartConnectionLib.Instance.SmartDynamicSQL
        Dim pos = FServers.ConnectionString("TouchPOS")
        ' An empty string means success, and any other text is the error message.
        Assert.Equal(String.Empty, service.CustomSQLClientCommand("Create Table AcStkBal (Counter nvarchar(10), BalanceQty decimal(18,2)); Insert Into AcStkBal Values ('T1', 5.5)", pos))
        Assert.NotEqual(String.Empty, service.CustomSQLClientCommand("Insert Into NoSuchTable Values (1)", pos))

        Using table As New DataTable, reader As New StringReader(service.CustomSQLGetXMLString("Select Counter, BalanceQty From AcStkBal", pos))
            table.ReadXml(reader)
            Assert.Equal(5.5D, CDec(table.Rows(0)("BalanceQty")))
        End Using
        Dim node = service.CustomSQLGetXML("Select Counter From AcStkBal", pos)
        Dim ds As New DataSet
        ' The returned node is parsed through its OuterXml with the XmlTextReader fragment
        ' constructor, read as an element.
        Using nodeReader As New Xml.XmlTextReader(node.OuterXml, Xml.XmlNodeType.Element, Nothing)
            ds.ReadXml(nodeReader)
        End Using
        Assert.Equal("T1", ds.Tables(0).Rows(0)("Counter"))
    End Sub

    <Fact>
    Public Sub EInvoice_StatusReadsWhatTheFlowWasSetTo()
        Dim errors As New SmartAccErrMsgList
        With SmartConnectionLib.Instance
            .DBExecuteSQL("Create Table AcEInvoiceTransactionM (DocumentType nvarchar(30), DocumentNumber nvarchar(30), AcEInvoiceDocumentFlowID nvarchar(30), " &
                          "AcEInvoiceDocumentStatusID nvarchar(30), AcEInvoiceDocumentOverallStatusID nvarchar(30), EInvoiceValidationLink nvarchar(200))", errors)
            .DBExecuteSQL("Insert Into AcEInvoiceTransactionM Values ('Cash Sales', 'CS0001', 'Submitted', 'Valid', 'InProgress', '')", errors)
            ' Only the flow column changes; status and overall keep their inserted values, as the
            ' assertion after the read shows.
            Assert.True(.DoEInvoiceTestSetDocumentFlow("Cash Sales", "CS0001", "Validated - Success", errors))
            Dim flow = "", status = "", overall = "", link = ""
            Assert.True(.DoEInvoiceGetDocumentStatus("Cash Sales", "CS0001", flow, status, overall, link, errors))
            Assert.Equal({"Validated - Success", "Valid", "InProgress"}, {flow, status, overall})
            Assert.Empty(errors)
            ' CS0002 has no row, so the call returns False and adds exactly one message.
            Assert.False(.DoEInvoiceGetDocumentStatus("Cash Sales", "CS0002", flow, status, overall, link, errors))
            Assert.Single(errors)
        End With
    End Sub

    <Fact>
    Public Sub MagentoOrderStatus_MovesTheOrderOrReportsItUnknown()
        ' done is filled in by DoMagentoUpdateOrderStatus and reports whether an order was
        ' updated.
        Dim errors As New SmartAccErrMsgList, done As Boolean
        With SmartConnectionLib.Instance
            .DBExecuteSQL("Create Table AcMagentoOrderM (MG_Increment_ID nvarchar(50), MG_Status nvarchar(50)); Insert Into AcMagentoOrderM Values ('100000021', 'pending')", errors)
            ' The order whose increment ID matches the stored row has its status changed from
            ' pending to complete.
            .DoMagentoUpdateOrderStatus("S1", "Store", "Y", "1", "", "", "", 21, "100000021", "complete", "", "KL01", "T1", "ADMIN", errors, done)
            Assert.True(done)
            Assert.Equal("complete", New SmartCommand("Select MG_Status From AcMagentoOrderM").ExecuteDataTable(errors).Rows(0)(0))
            ' An increment ID with no row leaves done False without adding an error, as the
            ' empty-list check at the end confirms.
            .DoMagentoUpdateOrderStatus("S1", "Store", "Y", "1", "", "", "", 22, "100000022", "complete", "", "KL01", "T1", "ADMIN", errors, done)
            Assert.False(done)
        End With
        Assert.Empty(errors)
    End Sub

    <Fact>
    Public Sub UnreachableServer_LoginThrowsAndQueriesReportTheError()
        ' FreePort returns a port that nothing listens on, so every request to this URL fails to
        ' connect.
        SmartIMSSocket.Instance.InitSocketInstance(String.Format("127.0.0.1:{0}/bin", BackOfficeServers.FreePort()))
        Assert.ThrowsAny(Of Exception)(Sub() SmartIMSSocket.Instance.LoginWithEncryptPassword("ADMIN", "encrypted", "BackOffice"))
        Dim errors As New SmartAccErrMsgList
        ' Once the connection fails, a query returns an empty table and adds one message instead
        ' of throwing.
        Assert.Equal(0, New SmartCommand("Select 1").ExecuteDataTable(errors).Rows.Count)
        Assert.StartsWith("DBGetTableFromSQL Exception with message: ", Assert.Single(errors))
    End Sub

    <Fact>
    Public Sub GenerateScript_PutsEachValueInItsMarkerByType()
        ' @Area#s is never given a value, so GenerateScript leaves that marker in the text
        ' unchanged.
        Dim cmd As New SmartCommand("Select * From AcStock Where Code=@Code#s And Price>@Price#n And DocumentDate>=@From#d And EditDate<@To#t And Area=@Area#s")
        cmd.SetParameter("Code", "O'Neil")
        ' A #n value supplied as a string is inserted as is, without quotes.
        cmd.SetParameter("Price", "12.50")
        ' #d values are written in yyyy-MM-dd form, and #t values add HH:mm:ss, both inside
        ' quotes.
        cmd.SetParameter("From", New Date(2026, 1, 2))
        cmd.SetParameter("To", New Date(2026, 1, 2, 13, 4, 5))
        Assert.Equal("Select * From AcStock Where Code='O''Neil' And Price>12.50 And DocumentDate>='2026-01-02' And EditDate<'2026-01-02 13:04:05' And Area=@Area#s",
                     cmd.GenerateScript(cmd.SQL))
    End Sub

End Class
