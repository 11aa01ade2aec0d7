Imports System.Net
Imports System.Net.Sockets
Imports SmartIMSConnectionLib
Imports Xunit

''' <summary>
''' The library against the SmartIMSServer stand-in, which each test starts on a free port of
''' 127.0.0.1. The library keeps one shared connection, so the tests run one after another.
''' </summary>
Public Class SmartIMSConnectionLibTests

    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = DirectCast(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    <Fact>
    Public Sub UnreachableServer_LoginThrowsAndQueriesReportTheError()
        SmartIMSSocket.Instance.InitSocketInstance(String.Format("127.0.0.1:{0}/bin", FreePort()))
        Assert.ThrowsAny(Of Exception)(Sub() SmartIMSSocket.Instance.LoginWithEncryptPassword("ADMIN", "secret", "BackOffice"))

        Dim errors As New SmartAccErrMsgList
        Dim table = New SmartCommand("Select 1").ExecuteDataTable(errors)
        Assert.Equal(0, table.Rows.Count)
        Assert.StartsWith("DBGetTableFromSQL Exception with message: ", Assert.Single(errors))
    End Sub

    <Fact>
    Public Sub UnreachableDatabase_ServerErrorComesBackToTheCaller()
        Dim server = SmartIMSServer.Program.Start(FreePort(), String.Format("Data Source=127.0.0.1,{0};Initial Catalog=BackOffice;User ID=sa;Password=x;Connect Timeout=3", FreePort()))
        Try
            SmartIMSSocket.Instance.InitSocketInstance(String.Format("127.0.0.1:{0}/bin", server.Port))
            Dim errors As New SmartAccErrMsgList
            Assert.Equal(0, SmartConnectionLib.Instance.DBExecuteSQL("Update AcLocation Set Stamp=Stamp+1", errors))
            Assert.StartsWith("DBExecuteSQL Exception with message: ", Assert.Single(errors))
            Dim ex = Assert.ThrowsAny(Of Exception)(Sub() SmartIMSSocket.Instance.LoginWithEncryptPassword("ADMIN", "secret", "BackOffice"))
            Assert.DoesNotContain("Unknown", ex.Message)
        Finally
            server.Deactivate()
        End Try
    End Sub

    <Fact>
    Public Sub GenerateScript_PutsEachValueInItsMarkerByType()
        Dim cmd As New SmartCommand("Select * From AcStock Where Code=@Code#s And Price>@Price#n And DocumentDate>=@From#d And EditDate<@To#t And Area=@Area#s")
        cmd.SetParameter("Code", "O'Neil")
        cmd.SetParameter("Price", "12.50")
        cmd.SetParameter("From", New Date(2026, 1, 2))
        cmd.SetParameter("To", New Date(2026, 1, 2, 13, 4, 5))
        Assert.Equal("Select * From AcStock Where Code='O''Neil' And Price>12.50 And DocumentDate>='2026-01-02' And EditDate<'2026-01-02 13:04:05' And Area=@Area#s",
                     cmd.GenerateScript(cmd.SQL))
    End Sub

End Class
