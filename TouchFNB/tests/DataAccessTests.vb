Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports TouchFNB
Imports Xunit

''' <summary>One in-memory TouchPOS (stubs/SqlServer, started in this process) for the database tests,
''' and the program pointed at it as its start points it: frmLogin's connection and the TableAdapters' setting.</summary>
Friend Module TouchPosDatabase
    ''' <summary>TouchFNB/src, where the schema and the report layouts ship.</summary>
    Public ReadOnly SourceFolder As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src"))
    Private ReadOnly Port As New Lazy(Of Integer)(Function() SqlServer.Program.Start(0, Nothing, IO.Path.Combine(SourceFolder, "Database"), False))

    Public Function Use() As String
        Dim cs = $"Data Source=127.0.0.1,{Port.Value};Initial Catalog=TouchPOS;User ID=sa;Password=sa"
        frmLogin.ConnectionString = cs
        TouchFNB.My.MyProject.Forms.frmLogin.conn = New SqlConnection(cs)
        TouchFNB.My.MySettings.Default("FNBConnectionString") = cs
        Return cs
    End Function

    ''' <summary>The program reads its layouts from Report beside the running executable, the test host's here, a
    ''' folder that every test run on this machine shares: a layout is put there when missing and left there for the
    ''' other runs that may be reading it.</summary>
    Public Sub PlaceLayout(name As String)
        Dim target = IO.Path.Combine(Application.StartupPath, "Report", name)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(target))
        Try
            If Not IO.File.Exists(target) Then IO.File.Copy(IO.Path.Combine(SourceFolder, "Report", name), target)
        Catch ex As IO.IOException When IO.File.Exists(target)
        End Try
    End Sub

    ''' <summary>A port of 127.0.0.1 that nothing listens on now.</summary>
    Public Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    ''' <summary>A stand-in server of stubs/ (its built exe, under mono), once it has said it is ready.</summary>
    Public Function StartStub(name As String, args As String) As Diagnostics.Process
        Dim exe = IO.Path.Combine(SourceFolder, "..", "..", "stubs", name, "bin", "Debug", "net48", name & ".exe")
        Dim server = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", $"""{exe}"" {args}") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True})
        server.StandardOutput.ReadLine()
        Return server
    End Function

    <Runtime.InteropServices.DllImport("__Internal")>
    Private Sub mono_config_parse_memory(config As String)
    End Sub
    Private PtyConfigRead As Boolean

    ''' <summary>A card-reader stand-in of stubs/ (built beside the tests) on a pseudo-terminal linked at port in the
    ''' working directory; Mono's SerialPort is let open such a port first (the lines of mono-pty.config).</summary>
    Public Function StartReader(name As String, port As String, args As String) As Diagnostics.Process
        If Not PtyConfigRead AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then mono_config_parse_memory(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mono-pty.config")))
        PtyConfigRead = True
        Return Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", $"""{IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name & ".exe")}"" ""{IO.Path.Combine(Environment.CurrentDirectory, port)}"" {args}") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
    End Function

    ''' <summary>Runs the action while closing each error dialog the program shows, and returns what those dialogs said.</summary>
    Public Function ClosingErrorDialogs(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Using t As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.OfType(Of frmErrorDialog)().ToList()
                                       shown.Add(f.lblSummary.Text)
                                       f.Close()
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return shown
    End Function
End Module

''' <summary>FuncLib's data access as the screens use it: OpenSql/ExecSQL with the program's own SQL text, its
''' parameterised log insert, a report procedure, and what a failing statement does.</summary>
Public Class DataAccessTests

    Public Sub New()
        TouchPosDatabase.Use()
    End Sub

    <Fact>
    Public Sub ExecSqlWritesAndUpdatesWhatOpenSqlReads()
        FuncLib.ExecSQL("Insert Into AcCSM (DocumentNo, Terminal, NetAmount) Values (" & FuncLib.stQuotedStr("DA-1") & ", 'T1', 12.50)")
        FuncLib.ExecSQL("Update AcCSM Set NetAmount = NetAmount + 1 Where DocumentNo = " & FuncLib.stQuotedStr("DA-1"))
        Dim dt = FuncLib.OpenSql("Select NetAmount, Terminal From AcCSM Where DocumentNo = 'DA-1'")
        Assert.Equal(13.5D, CDec(dt.Rows(0)("NetAmount")))
        Assert.Equal(1, FuncLib.ExecSQLNonQuery("Delete From AcCSM Where DocumentNo = 'DA-1'"))
    End Sub

    <Fact>
    Public Sub SaleSavedWithoutNamingItsDepositLoadsWithTheColumnDefault()
        FuncLib.ExecSQL("Insert Into AcCSM (DocumentNo, Terminal, NetAmount) Values ('DA-4', 'T1', 5)")
        Dim ds As New FNBDataSet With {.EnforceConstraints = False}
        Call New FNBDataSetTableAdapters.AcCSMTableAdapter().Fill(ds.AcCSM, "DA-4")
        Assert.Equal(0D, ds.AcCSM(0).deposit)
    End Sub

    ''' <summary>A redemption is saved as frmPointRedemption saves it: header and lines in one batch under BEGIN TRAN with XACT_ABORT.</summary>
    <Fact>
    Public Sub RedemptionBatchIsSavedWholeOrNotAtAll()
        Dim save = Function(doc As String, line As String) New SmartPOSCommand("SET NOCOUNT ON" & vbCrLf & "SET XACT_ABORT ON" & vbCrLf & "BEGIN TRAN" & vbCrLf &
            "Insert into AcPointRM (DocumentNo, TotalPoint) Values ('" & doc & "', 10)" & vbCrLf & line & vbCrLf & "COMMIT").ExecuteNonQueryCommand()
        Dim shown = TouchPosDatabase.ClosingErrorDialogs(Sub()
                                                             save("DA-5", "Insert into AcPointRD (DocumentNo, ItemNo) Values ('DA-5', 1)")
                                                             save("DA-6", "Insert into AcPointRD (DocumentNo, NoSuchColumn) Values ('DA-6', 1)")
                                                         End Sub)
        Assert.Equal({"Error Executing Sql Command.Process Abort."}, shown)
        Dim saved = FuncLib.OpenSql("Select DocumentNo From AcPointRM Where DocumentNo Like 'DA-%' Union All Select DocumentNo From AcPointRD Where DocumentNo Like 'DA-%'")
        Assert.Equal({"DA-5", "DA-5"}, saved.Rows.Cast(Of DataRow).Select(Function(r) r("DocumentNo").ToString()))
    End Sub

    <Fact>
    Public Sub IntegrationCallIsLoggedWithItsParameters()
        FuncLib.InsertIntegrationAPILog("SPP", "DA-2", "POST", "{""bill"":""it's""}", "", "timeout", "http://127.0.0.1/bill", True, "30")
        Dim dt = FuncLib.OpenSql("Select RequestData, IsSetTimeOut, ErrorMessage From SysLogIntegrationAPI Where DocumentNo = 'DA-2'")
        Dim row = dt.Rows.Cast(Of DataRow).Single()
        Assert.Equal("{""bill"":""it's""}", row("RequestData"))
        Assert.Equal("Y", row("IsSetTimeOut"))
        Assert.Equal("timeout", row("ErrorMessage"))
    End Sub

    <Fact>
    Public Sub CashSalesReportProcedureReturnsTheDocumentLines()
        FuncLib.ExecSQL("Insert Into AcCSM (DocumentNo, NetAmount) Values ('DA-3', 9)")
        FuncLib.ExecSQL("Insert Into AcCSD (DocumentNo, ItemNo, StockID, ItemAmount) Values ('DA-3', 2, 'TEA', 4)")
        FuncLib.ExecSQL("Insert Into AcCSD (DocumentNo, ItemNo, StockID, ItemAmount) Values ('DA-3', 1, 'RICE', 5)")
        Dim dt = FuncLib.OpenSql("Exec pfRpPosCashSales " & FuncLib.stQuotedStr("DA-3"))
        Assert.Equal({"RICE", "TEA"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("StockID").ToString()))
    End Sub

    <Fact>
    Public Sub FailingStatementIsShownLoggedAndLeavesAnEmptyTable()
        Dim dt As DataTable = Nothing
        Dim shown = TouchPosDatabase.ClosingErrorDialogs(Sub() dt = FuncLib.OpenSql("Select * From NoSuchTable"))
        Assert.Equal({"Error Fill Data Table. Process Abort."}, shown)
        Assert.Equal(0, dt.Rows.Count)
        Dim logged = FuncLib.OpenSql("Select ErrorMessage From SysLogTrxErr Where ModuleCode = '50075'")
        Assert.Contains(logged.Rows.Cast(Of DataRow), Function(r) r("ErrorMessage").ToString().Contains("Select * From NoSuchTable"))

        Assert.StartsWith("Error on: Update NoSuchTable", FuncLib.ExecSQLCmd("Update NoSuchTable Set A = 1"))
        Using cmd As New SqlCommand("Select * From NoSuchTable", New SqlConnection(frmLogin.ConnectionString))
            cmd.Connection.Open()
            Assert.Throws(Of SqlException)(Function() cmd.ExecuteReader())
        End Using
    End Sub
End Class
