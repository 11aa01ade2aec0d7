' Stand-in for Microsoft SQL Server: the program. It listens on 127.0.0.1 for TDS clients, and with
' --browser also answers SQL Server Browser requests (UDP 1434) so that a named instance such as
' localhost\Smart finds this port.
'   SqlServer.exe [--port 1433] [--data <folder>] [--schema <folder>] [--browser]
' Without --data the databases live in memory. --port 0 takes a free port. The first line written
' is "listening on 127.0.0.1,<port>". Tests may call Program.Start in their own process instead.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Module Program
    Sub Main(args As String())
        Dim port = 1433
        Dim data As String = Nothing
        Dim schema = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database")
        Dim browser = False
        For k = 0 To args.Length - 1
            Select Case args(k)
                Case "--port" : k += 1 : port = CInt(args(k))
                Case "--data" : k += 1 : data = Path.GetFullPath(args(k))
                Case "--schema" : k += 1 : schema = Path.GetFullPath(args(k))
                Case "--browser" : browser = True
            End Select
        Next
        port = Start(port, data, schema, browser)
        Console.WriteLine("listening on 127.0.0.1," & port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Creates TouchPOS when missing and serves clients on a background thread; returns the port.</summary>
    Public Function Start(port As Integer, data As String, schema As String, browser As Boolean) As Integer
        Dim engine As New Engine(data, schema)
        engine.GetDatabase("TouchPOS")
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        port = CType(listener.LocalEndpoint, IPEndPoint).Port
        If browser Then StartBrowser(port)
        Dim accept As New Thread(Sub()
                                     Do
                                         Dim client = listener.AcceptTcpClient()
                                         Dim th As New Thread(Sub()
                                                                  Try
                                                                      client.NoDelay = True
                                                                      Call New TdsSession(client, engine).Run()
                                                                  Catch ex As Exception
                                                                      If Not Environment.HasShutdownStarted Then Console.Error.WriteLine("session ended: " & ex.Message)
                                                                  Finally
                                                                      client.Close()
                                                                  End Try
                                                              End Sub)
                                         th.IsBackground = True
                                         th.Start()
                                     Loop
                                 End Sub)
        accept.IsBackground = True
        accept.Start()
        Return port
    End Function

    ''' <summary>SQL Server Browser: every instance name asked for is served on this TCP port.</summary>
    Private Sub StartBrowser(port As Integer)
        Dim udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
        Dim th As New Thread(Sub()
                                 Do
                                     Dim from As New IPEndPoint(IPAddress.Any, 0)
                                     Dim req = udp.Receive(from)
                                     If req.Length = 0 OrElse req(0) < 2 OrElse req(0) > 4 Then Continue Do
                                     Dim inst = If(req(0) = 4, Encoding.ASCII.GetString(req, 1, req.Length - 1).TrimEnd(ChrW(0)), "MSSQLSERVER")
                                     Dim text = "ServerName;" & Environment.MachineName & ";InstanceName;" & inst & ";IsClustered;No;Version;15.0.2000.5;tcp;" & port & ";;"
                                     Dim body = Encoding.ASCII.GetBytes(text)
                                     Dim resp(body.Length + 2) As Byte
                                     resp(0) = 5 : resp(1) = CByte(body.Length And &HFF) : resp(2) = CByte(body.Length >> 8)
                                     body.CopyTo(resp, 3)
                                     udp.Send(resp, resp.Length, from)
                                 Loop
                             End Sub)
        th.IsBackground = True
        th.Start()
    End Sub
End Module
