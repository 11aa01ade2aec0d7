' Starts the partner API stand-in: GrabMartApi <port> <clientId> <clientSecret> [orders.json]; Enter stops it.
Imports System.IO

Module Program
    Sub Main(args As String())
        Dim ordersFile As String = If(args.Length > 3, args(3), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "orders.json"))
        Dim server As New GrabMartApiServer(CInt(args(0)), args(1), args(2), File.ReadAllText(ordersFile))
        server.Start()
        Console.WriteLine("listening " & server.BaseUrl)
        Console.ReadLine()
        server.Stop()
    End Sub
End Module
