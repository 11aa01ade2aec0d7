Namespace LalamoveApi
    Module Program
        ''' <summary>LalamoveApi.exe port key secret; then type "assign|PICKED_UP|COMPLETED|REJECTED orderId", Enter alone stops.</summary>
        Sub Main(args As String())
            Dim server As New LalamoveApiServer(CInt(If(args.Length > 0, args(0), "8090")), If(args.Length > 1, args(1), "key"), If(args.Length > 2, args(2), "secret"))
            server.Start()
            Console.WriteLine("Listening on " & server.BaseUrl & "v3/")
            Do
                Dim line = Console.ReadLine()
                If String.IsNullOrWhiteSpace(line) Then Exit Do
                Dim parts = line.Split(" "c)
                If parts.Length = 2 Then Console.WriteLine(If(server.Advance(parts(1), parts(0).ToUpperInvariant()), "ok", "no such order"))
            Loop
            server.Stop()
        End Sub
    End Module
End Namespace
