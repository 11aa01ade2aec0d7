' Stand-in for the PR500 MIFARE stored-value card reader: a console program that creates a pseudo-terminal, links it at
' the port name the program opens (Mono opens "COMn" as a file of that name in the working directory), and answers the
' reader's frames there: ESC, address (2), command (3), data length (2), data, XOR checksum (hex), "$".
' A04 reads the card on the reader; A06 writes its balance. It holds one card, set from the command line and stdin.
'   PR500Device <port path> [site cardNo type balance]
'   stdin: "card <site> <cardNo> <type> <balance>" places a card, "remove" takes it away; each answers "ok".
Imports System.IO
Imports System.Text
Imports System.Threading

Module Program
    Private Const ESC As String = ChrW(27)
    Private ReadOnly Card As New Object
    Private HasCard As Boolean
    Private Site, CardNo, CardType As String
    Private Balance As Long ' in cents

    Sub Main(args As String())
        Dim link As String = Path.GetFullPath(args(0))
        Dim slaveName As String = Nothing
        Dim master As Integer = PseudoTerminal.Create(link, slaveName)
        If args.Length >= 5 Then SetCard(args.Skip(1).ToArray())
        Dim t As New Thread(Sub() Serve(master)) With {.IsBackground = True}
        t.Start()
        Console.WriteLine("ready " & slaveName)
        Dim line As String = Console.ReadLine()
        While line IsNot Nothing
            Dim w As String() = line.Split(" "c)
            If w(0) = "card" AndAlso w.Length = 5 Then
                SetCard(w.Skip(1).ToArray())
            ElseIf w(0) = "remove" Then
                SyncLock Card
                    HasCard = False
                End SyncLock
            End If
            Console.WriteLine("ok")
            line = Console.ReadLine()
        End While
        unlink(link)
    End Sub

    Private Sub SetCard(w As String())
        SyncLock Card
            Site = w(0) : CardNo = w(1) : CardType = w(2)
            Balance = CLng(Decimal.Parse(w(3), Globalization.CultureInfo.InvariantCulture) * 100)
            HasCard = True
        End SyncLock
    End Sub

    Private Sub Serve(master As Integer)
        Dim buf(255) As Byte
        Dim frame As New StringBuilder
        Do
            Dim n As Integer = CInt(read(master, buf, New IntPtr(buf.Length)))
            If n <= 0 Then Thread.Sleep(5) : Continue Do
            For i = 0 To n - 1
                Dim c As Char = ChrW(buf(i))
                If c = ESC Then frame.Clear()
                frame.Append(c)
                If c = "$"c Then
                    Dim reply As String = Answer(frame.ToString(0, frame.Length - 1))
                    frame.Clear()
                    Dim bytes As Byte() = Encoding.ASCII.GetBytes(reply)
                    write(master, bytes, New IntPtr(bytes.Length))
                End If
            Next
        Loop
    End Sub

    ' Checks the frame's length and checksum, then carries out its command; a bad frame gets status "01".
    Private Function Answer(body As String) As String
        If body.Length < 8 OrElse Not body.StartsWith(ESC) Then Return Frame("A00", "01")
        Dim cmd As String = body.Substring(3, 3)
        Dim len As Integer
        If Not Integer.TryParse(body.Substring(6, 2), len) OrElse body.Length < 9 + len Then Return Frame(cmd, "01")
        Dim data As String = body.Substring(8, len)
        Dim sum As Integer
        If Not Integer.TryParse(body.Substring(8 + len), Globalization.NumberStyles.HexNumber, Nothing, sum) OrElse sum <> Xor8(body.Substring(0, 8 + len)) Then Return Frame(cmd, "01")
        SyncLock Card
            If Not HasCard Then Return Frame(cmd, "01")
            Select Case cmd
                Case "A04"
                    Return Frame(cmd, "0000" & Site & CardNo & CardType & (Balance \ 100).ToString("D6") & (Balance Mod 100).ToString("D2"))
                Case "A06"
                    Dim amount As Long
                    If len <> 8 OrElse Not Long.TryParse(data.Substring(2), amount) Then Return Frame(cmd, "01")
                    Balance = amount
                    Console.WriteLine("balance " & (Balance / 100).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
                    Return Frame(cmd, "00")
            End Select
        End SyncLock
        Return Frame(cmd, "01")
    End Function

    Private Function Frame(cmd As String, data As String) As String
        Dim body As String = ESC & "01" & cmd & data.Length.ToString("D2") & data
        Return body & Xor8(body).ToString("X2") & "$"
    End Function

    Private Function Xor8(s As String) As Integer
        Dim x As Integer = 0
        For Each c As Char In s
            x = x Xor AscW(c)
        Next
        Return x
    End Function
End Module
