' Stand-in for the Touch 'n Go card readers: the payment reader of the payment screen and the reload terminal of the
' Razer services screen. A console program that creates a pseudo-terminal, links it at the port name the program opens
' (Mono opens "COMn" as a file of that name in the working directory; Mono needs stubs/PR500Device/mono-pty.config to open
' it), and answers there for one card with a purse:
' - payment frames: STX, payload, Fletcher-16 of the payload as 4 hex digits, ETX. "01" + "020" (sale) or "026" (refund)
'   + amount in cents (10 digits) ...; the reply "01" + the command + result code ("00", "14" purse too low, "98" no card)
'   + card number, card type, approval code, batch and transaction number at the offsets the program reads.
' - reload frames: STX, message type (4 ASCII), data length (2 bytes), data, ETX, XOR of type to ETX. T700 links the
'   reader to the host with its cap limit, T500/T510 authenticate it, T100 and T600 read the card, T200 asks to reload
'   an amount and T300 reloads it; each reply (T101 ... T701) carries a result code ("000" or a reader error) and the card.
'   TNGReader <port path> [cardNo balance]
'   stdin: "decline <code>" answers each later request with that result code, "approve" ends that, "card <no> <balance>"
'   places a card, "remove" takes it away; each answers "ok".
Imports System.IO
Imports System.Text
Imports System.Threading

Module Program
    Private ReadOnly Card As New Object
    Private HasCard As Boolean
    Private CardNo As String = ""
    Private Purse As Long, TrxNo As Integer, Approval As Integer ' purse in cents
    Private Decline As String = ""
    ' The reload terminal's state: linked by T700 (cap limit in cents), authenticated by T510, an amount asked by T200.
    Private Linked As Boolean, Authenticated As Boolean, CapLimit As Long, Asked As Long = -1

    Sub Main(args As String())
        Dim link As String = Path.GetFullPath(args(0))
        Dim slaveName As String = Nothing
        Dim master As Integer = PseudoTerminal.Create(link, slaveName)
        If args.Length >= 3 Then SetCard(args(1), args(2))
        Dim t As New Thread(Sub() Serve(master)) With {.IsBackground = True}
        t.Start()
        Console.WriteLine("ready " & slaveName)
        Dim line As String = Console.ReadLine()
        While line IsNot Nothing
            Dim w As String() = line.Split(" "c)
            SyncLock Card
                If w(0) = "decline" AndAlso w.Length = 2 Then Decline = w(1)
                If w(0) = "approve" Then Decline = ""
                If w(0) = "card" AndAlso w.Length = 3 Then SetCard(w(1), w(2))
                If w(0) = "remove" Then HasCard = False
            End SyncLock
            Console.WriteLine("ok")
            line = Console.ReadLine()
        End While
        unlink(link)
    End Sub

    Private Sub SetCard(no As String, balance As String)
        CardNo = no
        Purse = CLng(Decimal.Parse(balance, Globalization.CultureInfo.InvariantCulture) * 100)
        HasCard = True
    End Sub

    ''' <summary>Reads frames from STX: a reload frame ("T" after STX) by its length, a payment frame up to ETX.</summary>
    Private Sub Serve(master As Integer)
        Dim buf(1023) As Byte
        Dim frame As New List(Of Byte)
        Do
            Dim n As Integer = CInt(read(master, buf, New IntPtr(buf.Length)))
            If n <= 0 Then Thread.Sleep(5) : Continue Do
            For i = 0 To n - 1
                If frame.Count = 0 AndAlso buf(i) <> 2 Then Continue For
                frame.Add(buf(i))
                Dim reply As Byte() = Nothing
                If frame.Count > 1 AndAlso frame(1) = AscW("T"c) Then
                    If frame.Count >= 7 AndAlso frame.Count = 9 + frame(5) * 256 + frame(6) Then reply = Reload(frame.ToArray())
                ElseIf buf(i) = 3 Then
                    reply = Payment(Encoding.ASCII.GetString(frame.ToArray(), 1, frame.Count - 2))
                End If
                If reply IsNot Nothing Then
                    frame.Clear()
                    write(master, reply, New IntPtr(reply.Length))
                End If
            Next
        Loop
    End Sub

    Private Function Payment(body As String) As Byte()
        Dim payload As String = body.Substring(0, Math.Max(0, body.Length - 4))
        Dim cmd As String = If(payload.Length >= 5, payload.Substring(2, 3), "020")
        Dim code As String = "00"
        Dim amount As Long
        SyncLock Card
            If payload.Length < 15 OrElse Fletcher16(Encoding.ASCII.GetBytes(payload)).ToString("X4") <> body.Substring(payload.Length) OrElse Not Long.TryParse(payload.Substring(5, 10), amount) Then
                code = "99"
            ElseIf Decline <> "" Then
                code = Decline
            ElseIf Not HasCard Then
                code = "98"
            ElseIf cmd = "020" AndAlso amount > Purse Then
                code = "14"
            Else
                Purse += If(cmd = "020", -amount, amount)
                TrxNo += 1 : Approval += 1
                Console.WriteLine("purse " & (Purse / 100).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
            End If
            Dim reply As String = "01" & cmd & code
            If code = "00" Then reply &= CardNo.PadLeft(18, "0"c) & Purse.ToString("D8") & "01" & Approval.ToString("D8") & New String("0"c, 48) & "000001" & TrxNo.ToString("D6")
            Return Encoding.ASCII.GetBytes(ChrW(2) & reply & Fletcher16(Encoding.ASCII.GetBytes(reply)).ToString("X4") & ChrW(3))
        End SyncLock
    End Function

    Private Function Fletcher16(data As Byte()) As Integer
        Dim sum1 As Integer = 0, sum2 As Integer = 0
        For Each b In data
            sum1 = (sum1 + b) Mod 255
            sum2 = (sum2 + sum1) Mod 255
        Next
        Return (sum2 << 8) Or sum1
    End Function

    ''' <summary>Checks the frame's LRC, then carries out its request on the card; the reply's code tells what failed.</summary>
    Private Function Reload(frame As Byte()) As Byte()
        Dim type As String = Encoding.ASCII.GetString(frame, 1, 4)
        Dim data As String = Encoding.ASCII.GetString(frame, 7, frame.Length - 9)
        Dim code As String = "000"
        SyncLock Card
            Dim amount As Long = If(type = "T200" OrElse type = "T300" OrElse type = "T600", CLng(Val(data.Substring(0, 12))), 0)
            If Xor8(frame, 1, frame.Length - 2) <> frame(frame.Length - 1) Then
                code = "T99"
            ElseIf Decline <> "" Then
                code = Decline.PadLeft(3, "0"c)
            ElseIf type = "T700" Then
                Linked = True : Authenticated = False
                CapLimit = CLng(Val(data.Substring(data.Length - 12)))
            ElseIf Not Linked Then
                code = "T72"
            ElseIf type = "T500" OrElse type = "T510" Then
                Authenticated = type = "T510"
            ElseIf Not Authenticated Then
                code = "T68"
            ElseIf type <> "T100" AndAlso type <> "T200" AndAlso type <> "T300" AndAlso type <> "T600" Then
                code = "T99"
            ElseIf Not HasCard Then
                code = "TEF"
            ElseIf type = "T200" AndAlso Purse + amount > CapLimit Then
                code = "T22"
            ElseIf type = "T200" Then
                Asked = amount
            ElseIf type = "T300" AndAlso amount <> Asked Then
                code = "T70"
            ElseIf type = "T300" Then
                Purse += amount : TrxNo += 1 : Asked = -1
                Console.WriteLine("purse " & (Purse / 100).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
            End If
            Dim r As New List(Of Byte)(Encoding.ASCII.GetBytes(code))
            Dim sam As Byte() = Encoding.ASCII.GetBytes("SAM00001")
            Select Case type
                Case "T100"
                    r.AddRange(Ascii(CardNo.PadLeft(18, "0"c))) : r.AddRange(LE(Purse)) : r.AddRange(Ascii("0"))
                    r.AddRange({1, &H51, &H9F, 1, 1, 1, 0, 1, 1, 1}) : r.AddRange(LE(CLng(Val(Right(CardNo, 8))))) : r.Add(0) : r.AddRange(LE(CLng(Val(Right(CardNo, 8)))))
                Case "T500"
                    r.AddRange(sam) : r.AddRange(LE(CapLimit)) : r.AddRange({Now.Year Mod 100, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second, 0, 1}) : r.AddRange(New Byte(7) {})
                Case "T600", "T200", "T300"
                    r.AddRange(Ascii(CardNo.PadLeft(18, "0"c))) : r.AddRange(LE(CLng(Val(Right(CardNo, 8))))) : r.AddRange({0, &H51, &H9F})
                    r.AddRange(LE(CLng(Val(Right(CardNo, 8))))) : r.AddRange(LE(Purse)) : r.AddRange(Ascii("01")) : r.AddRange(LE(1))
                    r.AddRange(LE(TrxNo)) : r.AddRange(New Byte(11) {})
                    If type = "T300" Then r.AddRange(Ascii("R0")) : r.AddRange(New Byte(3) {})
                    r.AddRange(LE(1)) : r.AddRange(LE(1))
                    If type <> "T600" Then r.AddRange(New Byte(7) {}) : r.AddRange(sam)
                    If type = "T300" Then r.AddRange(New Byte(7) {})
            End Select
            Dim body As New List(Of Byte)(Encoding.ASCII.GetBytes(type.Substring(0, 3) & "1"))
            body.Add(CByte(r.Count \ 256)) : body.Add(CByte(r.Count Mod 256)) : body.AddRange(r) : body.Add(3)
            Dim reply As New List(Of Byte) From {2}
            reply.AddRange(body) : reply.Add(Xor8(body.ToArray(), 0, body.Count))
            Return reply.ToArray()
        End SyncLock
    End Function

    Private Function Ascii(s As String) As Byte()
        Return Encoding.ASCII.GetBytes(s)
    End Function

    Private Function LE(n As Long) As Byte()
        Return BitConverter.GetBytes(CUInt(n))
    End Function

    Private Function Xor8(b As Byte(), start As Integer, count As Integer) As Byte
        Dim x As Byte = 0
        For i = start To start + count - 1
            x = x Xor b(i)
        Next
        Return x
    End Function
End Module
