' Stand-in for the InCard loyalty web service (members, points, prepaid credit, vouchers). It answers
' the form-encoded commands that TouchFNB's SmartIncardManager posts (command=..., both the LFS... and
' IN... command names) on http://127.0.0.1:<port>/, keeps members, sessions and transactions in memory,
' and replies with JSON, or XML where the command asks for it (xml1json0=1) or names no form (the renewal, credit
' and void replies, which the program reads as XML).
' Start: mono InCardServer.exe [port]   (default 8870); point SysSetting's InCard URLs at it. Typed at its console:
' "voucher <card> <voucherNo> <value> <minSpend>" gives a member a voucher, "batch <batchID> <value> <minSpend>" sets a
' voucher batch that sales award from, "ereceipt <card> <1|0>" is the member's e-receipt choice.
Imports System.Net
Imports System.Text
Imports System.Web
Imports Newtonsoft.Json

Public Class InCardMember
    Public CardNumber, Name, LastName, Salutation, Mobile, IDType, IDNo, Email, Addr1, Addr2, City, Poskod, State, Country, HomeNo As String
    Public DOB As String = "1990-01-01", Gender, Race, Remarks As String, Pin As String = ""
    Public RegDate As String = Date.Today.ToString("yyyy-MM-dd"), Expiry As String = Date.Today.AddYears(1).ToString("yyyy-MM-dd")
    Public Points As Decimal, Credit As Decimal, Verified As Boolean = True, EReceipt As String = "0", Package As String = "STD"
    ''' <summary>Stamp id to {stamp balance, new gift balance, total stamps}.</summary>
    Public Stamps As New Dictionary(Of String, Integer())
    Public Vouchers As New List(Of InCardVoucher)
    Public History As New List(Of Dictionary(Of String, Object))
End Class

Public Class InCardVoucher
    Public VoucherNo As String, Value As Decimal, MinSpend As Decimal, Redeemed As Boolean
    Public ExpiryDate As String = Date.Today.AddMonths(3).ToString("yyyy-MM-dd")
End Class

Public Class InCardServer
    ''' <summary>100 points are worth 1.00 when redeemed.</summary>
    Public Const PointValue As Decimal = 0.01D
    Public ReadOnly Members As New Dictionary(Of String, InCardMember)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly FSessions As New HashSet(Of String)
    Private ReadOnly FInvoices As New HashSet(Of String)
    Private ReadOnly FOtps As New Dictionary(Of String, String)
    ''' <summary>Voucher batches the award commands draw from (value and minimum spend), and the codes booked from them.</summary>
    Public ReadOnly Batches As New Dictionary(Of String, InCardVoucher)
    Private ReadOnly FBookings As New Dictionary(Of String, InCardVoucher)
    ''' <summary>What each approval changed (member, points, credit), for its void.</summary>
    Private ReadOnly FApprovals As New Dictionary(Of String, Tuple(Of InCardMember, Decimal, Decimal))
    Private FOpenPoints, FOpenCredit As Decimal
    Private ReadOnly FListener As New HttpListener
    Private FApproval As Integer = 1000

    Public Shared Sub Main(args As String())
        Dim server As New InCardServer
        server.Start(If(args.Length > 0, CInt(args(0)), 8870))
        Console.WriteLine("InCardServer listening; Ctrl+C stops it.")
        Dim line = Console.ReadLine()
        Do While line IsNot Nothing
            Dim w = line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim m As InCardMember = Nothing
            SyncLock server.Members
                If w.Length = 4 AndAlso w(0) = "batch" Then
                    server.Batches(w(1)) = New InCardVoucher With {.VoucherNo = w(1), .Value = Dec(w(2)), .MinSpend = Dec(w(3))}
                ElseIf w.Length < 3 OrElse Not server.Members.TryGetValue(w(1), m) Then
                    Console.WriteLine("no such member")
                ElseIf w(0) = "voucher" And w.Length = 5 Then
                    m.Vouchers.Add(New InCardVoucher With {.VoucherNo = w(2), .Value = Dec(w(3)), .MinSpend = Dec(w(4))})
                ElseIf w(0) = "ereceipt" Then
                    m.EReceipt = w(2)
                End If
            End SyncLock
            line = Console.ReadLine()
        Loop
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub Start(ByVal port As Integer)
        FListener.Prefixes.Add($"http://127.0.0.1:{port}/")
        FListener.Start()
        FListener.BeginGetContext(AddressOf OnRequest, Nothing)
    End Sub

    Public Sub [Stop]()
        FListener.Close()
    End Sub

    Private Sub OnRequest(ar As IAsyncResult)
        Dim ctx As HttpListenerContext
        Try
            ctx = FListener.EndGetContext(ar)
            FListener.BeginGetContext(AddressOf OnRequest, Nothing)
        Catch ex As Exception
            Return
        End Try
        Dim body As String
        Using r As New IO.StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            body = r.ReadToEnd()
        End Using
        Dim p = HttpUtility.ParseQueryString(body)
        Dim reply As Dictionary(Of String, Object)
        SyncLock Members
            reply = Handle(p)
        End SyncLock
        Dim asXml As Boolean = p("xml1json0") = "1" OrElse (p("xml1json0") Is Nothing AndAlso Not p("command").ToLower.EndsWith("activate"))
        Dim text As String = If(asXml, ToXml(reply), JsonConvert.SerializeObject(reply))
        Dim bytes = Encoding.UTF8.GetBytes(HttpUtility.UrlEncode(text))
        ctx.Response.ContentType = "text/plain"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    Private Shared Function ToXml(ByVal reply As Dictionary(Of String, Object)) As String
        Dim sb As New StringBuilder("<NewDataSet><Table>")
        For Each kv In reply
            sb.Append($"<{kv.Key}>{EscapeXml(kv.Value)}</{kv.Key}>")
        Next
        Return sb.Append("</Table></NewDataSet>").ToString
    End Function

    Private Shared Function EscapeXml(ByVal v As Object) As String
        Return System.Security.SecurityElement.Escape(Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture))
    End Function

    Private Shared Function Fail(ByVal msg As String) As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {{"Status", "FAIL"}, {"statusMsg", msg}}
    End Function

    Private Function Approval() As String
        FApproval += 1
        Return "AP" & FApproval
    End Function

    ''' <summary>Undoes what an approval changed on its member; False when there is no such approval.</summary>
    Private Function VoidApproval(ByVal approvalNo As String) As Boolean
        Dim t As Tuple(Of InCardMember, Decimal, Decimal) = Nothing
        If Not FApprovals.TryGetValue(If(approvalNo, ""), t) Then Return False
        t.Item1.Points -= t.Item2
        t.Item1.Credit -= t.Item3
        FApprovals.Remove(approvalNo)
        Return True
    End Function

    ''' <summary>Moves the member's stamps and gift balance (one a stamp) by each {"ID","Q"} of the list (sign +1 adds,
    ''' -1 takes away; a redemption leaves the total collected as it is); Nothing when a balance would go below zero.</summary>
    Private Shared Function MoveStamps(ByVal m As InCardMember, ByVal list As String, ByVal sign As Integer, ByVal redeem As Boolean, ByVal apply As Boolean) As Dictionary(Of String, Object)
        Dim opening As New Dictionary(Of String, Object), closing As New Dictionary(Of String, Object)
        For Each s In Linq.JArray.Parse(If(list, "[]"))
            Dim id = CStr(s("ID")), q = CInt(s("Q")) * sign
            If Not m.Stamps.ContainsKey(id) Then m.Stamps(id) = {0, 0, 0}
            Dim b = m.Stamps(id)
            opening(id) = New Dictionary(Of String, Object) From {{"SB", b(0)}, {"NG", b(1)}}
            Dim n = {b(0) + q, b(1) + q, b(2) + If(redeem, 0, q)}
            If n(0) < 0 Or n(1) < 0 Then Return Nothing
            If apply Then m.Stamps(id) = n
            closing(id) = New Dictionary(Of String, Object) From {{"SB", n(0)}, {"NG", n(1)}}
        Next
        Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"CardNumber", m.CardNumber}, {"stampOpening", opening}, {"stampBalance", closing}}
    End Function

    Private Shared Function Dec(ByVal s As String) As Decimal
        Dim d As Decimal
        Decimal.TryParse(s, System.Globalization.NumberStyles.Any, System.Globalization.CultureInfo.InvariantCulture, d)
        Return d
    End Function

    Private Function Handle(ByVal p As Specialized.NameValueCollection) As Dictionary(Of String, Object)
        Dim cmd As String = If(p("command"), "").ToLower
        If cmd = "lfslogin" Or cmd = "inlogin" Or cmd = "lfsactivate" Or cmd = "inactivate" Then
            Dim ses = Guid.NewGuid.ToString("N")
            FSessions.Add(ses)
            Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"SessionCode", ses}, {"Cardbin", ""}, {"SCode", ses},
                {"terminalInfo", New Dictionary(Of String, Object) From {{"CardType", "2"}, {"Stamp2", New Dictionary(Of String, Object) From {{"Stamp", New Dictionary(Of String, Object)}}}}}}
        End If
        If Not FSessions.Contains(If(p("sesCode"), "")) Then Return Fail("Authorization failed (Please Login Again)")

        Select Case cmd
            Case "inlogout"
                FSessions.Remove(p("sesCode"))
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}}
            Case "inscrhmember"
                Dim found = Members.Values.Where(Function(m) (p("ScrhCardNo") <> "" AndAlso (m.CardNumber = p("ScrhCardNo") Or m.Mobile = p("ScrhCardNo"))) Or
                                                   (p("ScrhIDNo") <> "" AndAlso (m.IDNo = p("ScrhIDNo") Or m.Mobile = p("ScrhIDNo") Or m.CardNumber = p("ScrhIDNo"))) Or
                                                   (p("ScrhName") <> "" AndAlso (m.Name & " " & m.LastName).IndexOf(p("ScrhName"), StringComparison.OrdinalIgnoreCase) >= 0)).ToList
                If found.Count = 0 Then Return Fail("Member Not Found")
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"TotalCard", found.Count.ToString}, {"CardMember", found.Select(AddressOf MemberInfo).ToList}}
            Case "inregister"
                Dim cardNo = If(p("cardNo") <> "", p("cardNo"), "IC" & (100000 + Members.Count + 1))
                If Members.ContainsKey(cardNo) Then Return Fail("Card Already Registered")
                Dim m As New InCardMember With {.CardNumber = cardNo, .Name = p("Name"), .LastName = p("LastName"), .Salutation = p("Salutation"), .Mobile = p("MobileNo"), .IDType = p("IDType"), .IDNo = p("IDNo"),
                    .Email = p("Email"), .Addr1 = p("Address1"), .Addr2 = p("Address2"), .City = p("City"), .Poskod = p("PostCode"), .State = p("State"), .Country = p("Country"), .HomeNo = p("HomeNo"),
                    .Gender = p("Gender"), .Race = p("Race"), .Remarks = p("Remarks"), .Pin = If(p("RCardPin"), ""), .Verified = False}
                If p("DOB") <> "" Then m.DOB = p("DOB")
                Members(cardNo) = m
                FOtps(m.Mobile) = New Random().Next(100000, 999999).ToString
                Console.WriteLine("InCardServer: OTP for {0} is {1}", m.Mobile, FOtps(m.Mobile))
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"CardNo", cardNo}}
            Case "verifyregistration"
                Dim mobile = p("MobileNo")
                If p("Option") = "VERIFY" Then
                    If Not FOtps.ContainsKey(mobile) OrElse FOtps(mobile) <> p("pin") Then Return Fail("Invalid OTP")
                    FOtps.Remove(mobile)
                    For Each m In Members.Values.Where(Function(x) x.Mobile = mobile)
                        m.Verified = True
                    Next
                    Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}}
                End If
                FOtps(mobile) = New Random().Next(100000, 999999).ToString
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"pin", New String() {FOtps(mobile), Date.Now.AddMinutes(10).ToString("yyyy-MM-dd HH:mm:ss"), If(p("staffID"), "")}}}
            Case "insearchnewcard"
                Dim no = Members.Count + 1
                Do While Members.ContainsKey("IC" & (100000 + no))
                    no += 1
                Loop
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"CardMember", {New Dictionary(Of String, Object) From {{"CardNumber", "IC" & (100000 + no)}}}}}
            Case "inrvoucherfindnewmulti"
                Dim batch As InCardVoucher = Nothing
                If Not Batches.TryGetValue(If(p("Search"), ""), batch) Then Return Fail("Voucher Batch Not Found")
                Dim booking = "BK" & Approval()
                Dim code = batch.VoucherNo & "-" & (FBookings.Count + 1)
                FBookings(booking) = New InCardVoucher With {.VoucherNo = code, .Value = batch.Value, .MinSpend = batch.MinSpend}
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"voucherBatchID", p("Search")}, {"quantity", "1"}, {"voucherCode", {code}}, {"batchBookingID", booking},
                    {"voucherType", "VALUE"}, {"voucherValue", batch.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)}, {"voucherUnit", "RM"}}
        End Select

        Dim member As InCardMember = Nothing
        If Not Members.TryGetValue(If(p("cardNo"), ""), member) Then Return Fail("Card Not Found")
        Dim pinOk As Boolean = member.Pin = "" OrElse p("cardPin") = member.Pin
        FOpenPoints = member.Points
        FOpenCredit = member.Credit

        Select Case cmd
            Case "lfschkbalance", "inchkbalance"
                Dim usable = member.Vouchers.Where(Function(v) Not v.Redeemed).ToList
                Return New Dictionary(Of String, Object) From {{"Status", "BALANCE"}, {"CardNumber", member.CardNumber}, {"CardStatus", "Active"}, {"name", member.Name},
                    {"balance", member.Points.ToString(System.Globalization.CultureInfo.InvariantCulture)}, {"amount", (member.Points * PointValue).ToString(System.Globalization.CultureInfo.InvariantCulture)},
                    {"creditBalance", member.Credit.ToString(System.Globalization.CultureInfo.InvariantCulture)}, {"balanceMsg", ""}, {"statusMsg", ""},
                    {"CardPinVerified", If(p("cardPin") <> "" And Not pinOk, "0", "1")},
                    {"voucher", New Dictionary(Of String, Object) From {{"count", usable.Count}, {"voucher", usable.Select(AddressOf VoucherInfo).ToList},
                        {"voucher_complete", member.Vouchers.Where(Function(v) v.Redeemed).Select(AddressOf VoucherInfo).ToList}, {"voucher_expired", New List(Of Object)}}},
                    {"Tiernotify", New Dictionary(Of String, Object) From {{"TierNotifyFull", ""}}}}
            Case "lfssales", "insales", "inrefunds"
                Dim refund = cmd = "inrefunds"
                If Not refund AndAlso Not FInvoices.Add(p("invoiceNo")) Then Return Fail("Duplicate Invoice No")
                Dim opening = member.Points
                Dim points = If(Dec(p("ppoints")) <> 0, Dec(p("ppoints")), Math.Floor(Dec(p("amount"))))
                member.Points += If(refund, -points, points)
                Return Record(member, cmd, p("invoiceNo"), Dec(p("amount")), New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"ApprovalNo", Approval()},
                    {"OpenPointBalance", opening}, {"PointCollect", If(refund, -points, points)}, {"PointBalance", member.Points}})
            Case "lfsredeem", "inredeem"
                If Not pinOk Then Return Fail("Invalid Card Pin")
                Dim points = Dec(p("ppoints"))
                If points <= 0 Then points = Dec(p("amount")) / PointValue
                If points > member.Points Then Return Fail("Insufficient Point Balance")
                member.Points -= points
                Return Record(member, cmd, p("invoiceNo"), points * PointValue, New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"ApprovalNo", Approval()},
                    {"Point", points}, {"Amount", points * PointValue}, {"PointBalance", member.Points}})
            Case "incredittopup", "incredittopdown"
                Dim amount = Dec(p("amount")) * If(cmd = "incredittopdown", -1, 1)
                If cmd = "incredittopdown" And Not pinOk Then Return Fail("Invalid Card Pin")
                If member.Credit + amount < 0 Then Return Fail("Insufficient Credit Balance")
                member.Credit += amount
                Return Record(member, cmd, p("invoiceNo"), amount, New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"ApprovalNo", Approval()},
                    {"Credit", Math.Abs(amount)}, {"CreditBalance", member.Credit}})
            Case "inrvoucherverify", "inrvoucherredeem"
                Dim v = member.Vouchers.FirstOrDefault(Function(x) x.VoucherNo = p("voucherNo"))
                If v Is Nothing Then Return Fail("Invalid Voucher No")
                If v.Redeemed Then Return Fail("Voucher Already Redeemed")
                If Dec(p("amount")) < v.MinSpend Then Return Fail("Minimum Spend Not Met")
                If cmd = "inrvoucherredeem" Then
                    If Not pinOk Then Return Fail("Invalid Card Pin")
                    v.Redeemed = True
                    Return Record(member, cmd, p("invoiceNo"), v.Value, New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"approvalNo", Approval()}, {"voucherNo", v.VoucherNo}, {"voucherValue", v.Value}})
                End If
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"voucherNo", v.VoucherNo}, {"voucherValue", v.Value}, {"voucherType", "VALUE"}, {"VType", "VOUCHER"},
                    {"minSpendAmount", v.MinSpend}, {"maxDisAmount", v.Value}, {"voucherUnit", "RM"}, {"title", "Voucher " & v.VoucherNo}, {"BatchID", ""}, {"RedeemLimitPerTrx", "1"},
                    {"BonusBuyNumber", ""}, {"SkipCardPin", "0"}, {"AcStockID", ""}, {"AcStockUOMID", ""}, {"XilnexVoucherNo", ""}}
            Case "inupdtemail"
                member.Email = p("Email")
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}}
            Case "inupdtmemprofile"
                Select Case p("Request")
                    Case "Address" : member.Addr1 = p("Address1") : member.Addr2 = p("Address2") : member.City = p("City") : member.Poskod = p("PostCode") : member.State = p("State") : member.Country = p("Country")
                    Case "CustomerName" : member.Salutation = p("Salutation") : member.Name = p("Name") : member.LastName = p("LastName")
                    Case "IDNo" : member.IDType = p("IDType") : member.IDNo = p("IDNo")
                End Select
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}}
            Case "inreqcardpinsms"
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}}
            Case "inupdatecardinfo"
                member.Remarks = p("Remarks")
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}}
            Case "inrenewal", "invoidrenewal"
                member.Expiry = Date.Parse(member.Expiry).AddYears(CInt(Dec(p("RenewalYear"))) * If(cmd = "inrenewal", 1, -1)).ToString("yyyy-MM-dd")
                Return Record(member, cmd, p("invoiceNo"), 0, New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"ApprovalNo", Approval()}, {"CardNumber", member.CardNumber}, {"Expiry", member.Expiry}})
            Case "inmemlevelchange"
                member.Package = p("CardPackage")
                Return Record(member, cmd, p("invoiceNo"), 0, New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"statusMsg", "Member Level Changed To " & member.Package}, {"ApprovalNo", Approval()}})
            Case "inrvoucherawardmulti"
                Dim v As InCardVoucher = Nothing
                If Not FBookings.TryGetValue(If(p("BookingID"), ""), v) Then Return Fail("Invalid Booking ID")
                FBookings.Remove(p("BookingID"))
                member.Vouchers.Add(v)
                Return Record(member, cmd, p("invoiceNo"), v.Value, New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"statusMsg", "Voucher " & v.VoucherNo & " Awarded"}, {"invoiceNo", p("invoiceNo")}, {"approvalNo", Approval()}})
            Case "ingetstamp2", "invoidgetstamp2", "inrefundstamp2", "inredeemstamp2", "invoidredeemstamp2"
                If cmd = "inredeemstamp2" And Not pinOk Then Return Fail("Invalid Card Pin")
                Dim taking = cmd = "invoidgetstamp2" Or cmd = "inrefundstamp2" Or cmd = "inredeemstamp2"
                Dim reply = MoveStamps(member, p("stamp"), If(taking, -1, 1), cmd.Contains("redeem"), p("verifyOnly") <> "1")
                If reply Is Nothing Then Return Fail("Insufficient Stamp Balance")
                reply("approvalNo") = Approval()
                Return Record(member, cmd, p("invoiceNo"), Dec(p("amount")), reply)
            Case "invoidsales", "lfsvoidsales", "invoidredeem", "lfsvoidredeem", "invoidcredittopup", "invoidcredittopdown"
                If Not VoidApproval(p("approvalNo")) Then Return Fail("Invalid Approval No")
                Return Record(member, cmd, p("invoiceNo"), Dec(p("amount")), New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"ApprovalNo", Approval()}, {"PointBalance", member.Points}, {"CreditBalance", member.Credit}})
            Case "inparvoidsales", "lfsparvoidsales"
                member.Points -= Dec(p("ppoints"))
                Return Record(member, cmd, p("invoiceNo"), Dec(p("vamount")), New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"ApprovalNo", Approval()}, {"PointBalance", member.Points}})
            Case "increditrefunds"
                If member.Credit < Dec(p("amount")) Then Return Fail("Insufficient Credit Balance")
                member.Credit -= Dec(p("amount"))
                Return Record(member, cmd, p("invoiceNo"), -Dec(p("amount")), New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"ApprovalNo", Approval()}, {"Credit", Dec(p("amount"))}, {"CreditBalance", member.Credit}})
            Case "insearchcardtrxhis"
                Dim page = Math.Max(1, CInt(Dec(p("page")))), limit = Math.Max(1, CInt(Dec(p("limit"))))
                Return New Dictionary(Of String, Object) From {{"Status", "COMPLETE"}, {"CardNo", member.CardNumber}, {"Option", p("Option")}, {"Page", page.ToString}, {"PerPage", limit.ToString},
                    {"TotalRecords", member.History.Count.ToString}, {"RecordDetails", New Dictionary(Of String, Object) From {{"trx", member.History.Skip((page - 1) * limit).Take(limit).ToList}}}}
        End Select
        Return Fail("Unknown command " & p("command"))
    End Function

    Private Function Record(ByVal m As InCardMember, ByVal cmd As String, ByVal invoiceNo As String, ByVal amount As Decimal, ByVal reply As Dictionary(Of String, Object)) As Dictionary(Of String, Object)
        If reply.ContainsKey("ApprovalNo") Then FApprovals(CStr(reply("ApprovalNo"))) = Tuple.Create(m, m.Points - FOpenPoints, m.Credit - FOpenCredit)
        m.History.Insert(0, New Dictionary(Of String, Object) From {{"TrxDate", Date.Now.ToString("yyyy-MM-ddTHH:mm:ss")}, {"TrxType", cmd}, {"TrxDesc", cmd}, {"InvoiceNo", invoiceNo},
            {"Amount", amount}, {"TotalPoint", If(reply.ContainsKey("PointCollect"), reply("PointCollect"), If(reply.ContainsKey("Point"), -CDec(reply("Point")), 0D))}, {"Balance", m.Points}, {"CreditBalance", m.Credit}})
        Return reply
    End Function

    Private Shared Function VoucherInfo(ByVal v As InCardVoucher) As Object
        Return New Dictionary(Of String, Object) From {{"VoucherNo", v.VoucherNo}, {"ValidDate", Date.Today.ToString("yyyy-MM-dd")}, {"ExpiryDate", v.ExpiryDate}, {"Type", "VALUE"},
            {"Value", v.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)}, {"Unit", "RM"}, {"MinSpdAmt", v.MinSpend.ToString(System.Globalization.CultureInfo.InvariantCulture)},
            {"MaxDisAmt", v.Value.ToString(System.Globalization.CultureInfo.InvariantCulture)}, {"Status", If(v.Redeemed, "Redeemed", "Available")}, {"ThisOutletRedeemable", "1"},
            {"RewardTitle", "Voucher " & v.VoucherNo}, {"RedeemLimitPerTrx", "1"}, {"VType", "VOUCHER"}}
    End Function

    Private Shared Function MemberInfo(ByVal m As InCardMember) As Object
        Return New Dictionary(Of String, Object) From {{"CardNumber", m.CardNumber}, {"CardType", "2"}, {"Name", m.Name}, {"Username", m.Email}, {"CardCustomerName", m.Name},
            {"IDNo", m.IDNo}, {"IDType", m.IDType}, {"Mobile", m.Mobile}, {"Addr1", m.Addr1}, {"Addr2", m.Addr2}, {"City", m.City}, {"Poskod", m.Poskod}, {"State", m.State}, {"Country", m.Country},
            {"HomeNo", m.HomeNo}, {"Status", "Active"}, {"DOB", m.DOB}, {"Gender", m.Gender}, {"Race", m.Race}, {"RegDate", m.RegDate}, {"RegOutletID", "HQ"}, {"RegOutlet", "HQ"},
            {"Expiry", m.Expiry}, {"PtBal", m.Points.ToString(System.Globalization.CultureInfo.InvariantCulture)}, {"PtValBal", (m.Points * PointValue).ToString(System.Globalization.CultureInfo.InvariantCulture)},
            {"PtExp", "0"}, {"PtExpDate", ""}, {"PointExpiry", New List(Of Object)}, {"CreditBal", m.Credit.ToString(System.Globalization.CultureInfo.InvariantCulture)}, {"DOBPromo", "0"},
            {"PackageName", m.Package}, {"CardPackageID", m.Package}, {"MemberLvl", "1"}, {"DiscountLvl", "0"}, {"PriceLvl", "1"}, {"OwnerID", ""}, {"PreActiveCard", "1"}, {"SelfRegPin", ""},
            {"VoucherEn", "1"}, {"CouponEn", "1"}, {"ReferEn", "0"}, {"StampEn", "1"}, {"ReferrerCardNo", ""}, {"Remarks", m.Remarks}, {"Remarks2", ""}, {"EReceipt", m.EReceipt},
            {"CardPinEn", If(m.Pin <> "", "1", "0")}, {"CardExpiryEn", "1"}, {"VoucherCardPinEn", If(m.Pin <> "", "1", "0")}, {"MemberVerifyStatus", If(m.Verified, "3", "2")},
            {"DefaultEmail", "0"}, {"MXP", 0}, {"OXP", 0}, {"BXP", 0}, {"Email", m.Email}, {"MAPEn", "0"}, {"MAPAmount", "0"}, {"MAPInfo", "[0,0]"}, {"LastName", m.LastName},
            {"Salutation", m.Salutation}, {"PMRID", ""}, {"PMRLink", ""},
            {"Stamp2Bal", m.Stamps.ToDictionary(Function(kv) kv.Key, Function(kv) New Dictionary(Of String, Object) From {{"SB", kv.Value(0)}, {"NG", kv.Value(1)}, {"TS", kv.Value(2)}})}}
    End Function
End Class
