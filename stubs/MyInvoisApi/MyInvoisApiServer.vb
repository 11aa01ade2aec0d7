' Stand-in for the tax authority's e-invoice API (MyInvois) on 127.0.0.1: a client-credentials token for
' the client given at start, document submission with the payload's hash checked and the document
' validated at once (supplier and buyer TIN, lines adding up to the payable amount), submission and
' document status, and taxpayer TIN validation against the taxpayers registered with the server.
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text
Imports Newtonsoft.Json.Linq

Namespace MyInvoisApi
    Public Class MyInvoisApiServer
        Private ReadOnly _listener As New HttpListener
        Private ReadOnly _clientId As String
        Private ReadOnly _clientSecret As String
        Private ReadOnly _tokens As New HashSet(Of String)
        ''' <summary>Registered taxpayers: TIN to (ID type, ID number).</summary>
        Public ReadOnly Taxpayers As New Dictionary(Of String, Tuple(Of String, String))
        ''' <summary>Each accepted document by its UUID: codeNumber, submissionUid, status and validation steps.</summary>
        Public ReadOnly Documents As New Dictionary(Of String, JObject)
        Private ReadOnly _submissions As New Dictionary(Of String, List(Of String))
        Public ReadOnly Property BaseUrl As String

        Public Sub New(port As Integer, clientId As String, clientSecret As String)
            _clientId = clientId
            _clientSecret = clientSecret
            BaseUrl = $"http://127.0.0.1:{port}/"
            _listener.Prefixes.Add(BaseUrl)
        End Sub

        Public Sub Start()
            _listener.Start()
            Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
            t.Start()
        End Sub

        Public Sub [Stop]()
            _listener.Close()
        End Sub

        Private Sub Serve()
            While _listener.IsListening
                Dim ctx As HttpListenerContext
                Try
                    ctx = _listener.GetContext()
                Catch ex As Exception
                    Return
                End Try
                Try
                    SyncLock Documents
                        Handle(ctx)
                    End SyncLock
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                    Reply(ctx, 400, StandardError("BadArgument", ex.Message))
                End Try
            End While
        End Sub

        Private Sub Handle(ctx As HttpListenerContext)
            Dim body As String
            Using sr As New StreamReader(ctx.Request.InputStream)
                body = sr.ReadToEnd()
            End Using
            Dim path = ctx.Request.Url.AbsolutePath.TrimEnd("/"c)
            Console.WriteLine($"{ctx.Request.HttpMethod} {path}")
            If path = "/connect/token" Then
                Dim form = Web.HttpUtility.ParseQueryString(body)
                ' Only client_id and client_secret are checked here; grant_type and scope are
                ' ignored, while the real identity service requires grant_type client_credentials.
                If form("client_id") <> _clientId OrElse form("client_secret") <> _clientSecret Then
                    Reply(ctx, 400, New JObject From {{"error", "invalid_client"}, {"error_description", "Unknown client or wrong secret."}}) : Return
                End If
                Dim token = Guid.NewGuid().ToString("N")
                _tokens.Add(token)
                ' A token issued here stays accepted until the server stops, whatever expires_in
                ' says, unlike the real service, which rejects a token once its expiry has passed.
                Reply(ctx, 200, New JObject From {{"access_token", token}, {"token_type", "Bearer"}, {"expires_in", 3600}, {"scope", "InvoicingAPI"}})
                Return
            End If

            Dim auth = If(ctx.Request.Headers("Authorization"), "")
            If Not auth.StartsWith("Bearer ") OrElse Not _tokens.Contains(auth.Substring(7)) Then
                Reply(ctx, 401, StandardError("Unauthorized", "Missing or unknown access token.")) : Return
            End If

            Dim parts = path.Split("/"c)
            If ctx.Request.HttpMethod = "POST" AndAlso path = "/api/v1.0/documentsubmissions" Then
                Submit(ctx, JObject.Parse(body))
            ElseIf ctx.Request.HttpMethod = "GET" AndAlso parts.Length = 5 AndAlso parts(3) = "documentsubmissions" Then
                GetSubmission(ctx, parts(4))
            ElseIf ctx.Request.HttpMethod = "GET" AndAlso parts.Length = 6 AndAlso parts(3) = "documents" AndAlso parts(5) = "details" Then
                If Not Documents.ContainsKey(parts(4)) Then Reply(ctx, 404, StandardError("NotFound", "No such document.")) : Return
                Dim doc = Documents(parts(4))
                Reply(ctx, 200, New JObject From {{"uuid", parts(4)}, {"submissionUid", doc("submissionUid")}, {"longId", doc("longId")}, {"internalId", doc("codeNumber")},
                                                 {"status", doc("status")}, {"validationResults", New JObject From {{"status", doc("status")}, {"validationSteps", doc("validationSteps")}}}})
            ElseIf ctx.Request.HttpMethod = "GET" AndAlso parts.Length = 6 AndAlso parts(3) = "taxpayer" AndAlso parts(4) = "validate" Then
                Dim idType = ctx.Request.QueryString("idType")
                If Not {"NRIC", "PASSPORT", "BRN", "ARMY"}.Contains(idType) OrElse String.IsNullOrEmpty(ctx.Request.QueryString("idValue")) Then
                    Reply(ctx, 400, StandardError("BadArgument", "idType must be NRIC, PASSPORT, BRN or ARMY, with an idValue.")) : Return
                End If
                Dim registered As Tuple(Of String, String) = Nothing
                If Taxpayers.TryGetValue(parts(5), registered) AndAlso registered.Item1 = idType AndAlso registered.Item2 = ctx.Request.QueryString("idValue") Then
                    Reply(ctx, 200, Nothing)
                Else
                    Reply(ctx, 404, Nothing)
                End If
            Else
                Reply(ctx, 404, StandardError("NotFound", "No such resource."))
            End If
        End Sub

        ''' <summary>
        ''' Accepts each document whose hash matches its payload and whose code number is not in an
        ''' earlier submission; the accepted ones are validated at once.
        ''' </summary>
        Private Sub Submit(ctx As HttpListenerContext, request As JObject)
            Dim submissionUid = NewId()
            Dim accepted As New JArray, rejected As New JArray, uuids As New List(Of String)
            For Each d As JObject In request("documents")
                Dim codeNumber = d.Value(Of String)("codeNumber")
                Dim payload = Encoding.UTF8.GetString(Convert.FromBase64String(d.Value(Of String)("document")))
                Dim hash As String
                Using sha = SHA256.Create()
                    hash = String.Concat(sha.ComputeHash(Encoding.UTF8.GetBytes(payload)).Select(Function(b) b.ToString("x2")))
                End Using
                If hash <> d.Value(Of String)("documentHash") Then
                    rejected.Add(New JObject From {{"invoiceCodeNumber", codeNumber}, {"error", Err("DS302", "documentHash", "The document hash does not match the document.")}})
                ElseIf Documents.Values.Any(Function(x) x.Value(Of String)("codeNumber") = codeNumber AndAlso x.Value(Of String)("status") <> "Invalid") Then
                    rejected.Add(New JObject From {{"invoiceCodeNumber", codeNumber}, {"error", Err("DuplicateSubmission", "codeNumber", "A document with this code number was already submitted.")}})
                Else
                    Dim uuid = NewId()
                    Dim doc = Validate(JObject.Parse(payload))
                    doc("codeNumber") = codeNumber
                    doc("submissionUid") = submissionUid
                    doc("longId") = NewId() & NewId()
                    doc("dateTimeReceived") = DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ")
                    Documents(uuid) = doc
                    uuids.Add(uuid)
                    accepted.Add(New JObject From {{"uuid", uuid}, {"invoiceCodeNumber", codeNumber}})
                End If
            Next
            If uuids.Count > 0 Then _submissions(submissionUid) = uuids
            Reply(ctx, 202, New JObject From {{"submissionUID", If(uuids.Count > 0, submissionUid, Nothing)}, {"acceptedDocuments", accepted}, {"rejectedDocuments", rejected}})
        End Sub

        ''' <summary>The document's validation steps and status: Valid when every step passes.</summary>
        Private Shared Function Validate(document As JObject) As JObject
            Dim steps As New JArray
            Dim invoice = document("Invoice")?(0)
            Dim check = Sub(name As String, ok As Boolean, code As String, message As String)
                            steps.Add(New JObject From {{"name", name}, {"status", If(ok, "Correct", "Invalid")}, {"error", If(ok, Nothing, Err(code, name, message))}})
                        End Sub
            check("Step01-Structure Validator", invoice IsNot Nothing, "CV301", "The document has no Invoice.")
            Dim tin = Function(party As String) CStr(invoice?(party)?(0)?("Party")?(0)?("PartyIdentification")?(0)?("ID")?(0)?("_"))
            check("Step02-Supplier TIN Validator", Not String.IsNullOrEmpty(tin("AccountingSupplierParty")), "CV302", "The supplier has no TIN.")
            check("Step03-Buyer TIN Validator", Not String.IsNullOrEmpty(tin("AccountingCustomerParty")), "CV303", "The buyer has no TIN.")
            Dim amount = Function(token As JToken) If(token Is Nothing, 0D, CDec(token(0)("_")))
            Dim lines = If(invoice?("InvoiceLine"), New JArray)
            Dim lineTotal = lines.Sum(Function(l) amount(l("LineExtensionAmount")) + amount(l("TaxTotal")?(0)?("TaxAmount")))
            Dim payable = amount(invoice?("LegalMonetaryTotal")?(0)?("PayableAmount"))
            ' The real service runs further checks, such as the digital signature and code lists,
            ' that have no step here. A document that passes these four steps is therefore Valid
            ' here even if the real service would reject it.
            check("Step04-Totals Validator", lines.Count > 0 AndAlso Math.Abs(lineTotal - payable) <= 0.01D, "CV304", $"The lines add up to {lineTotal}, the payable amount is {payable}.")
            Dim valid = steps.All(Function(s) s.Value(Of String)("status") = "Correct")
            Return New JObject From {{"status", If(valid, "Valid", "Invalid")}, {"validationSteps", steps}, {"issuerTin", tin("AccountingSupplierParty")},
                                     {"receiverId", tin("AccountingCustomerParty")}, {"total", payable}, {"document", document}}
        End Function

        Private Sub GetSubmission(ctx As HttpListenerContext, submissionUid As String)
            If Not _submissions.ContainsKey(submissionUid) Then Reply(ctx, 404, StandardError("NotFound", "No such submission.")) : Return
            Dim summary As New JArray
            For Each uuid In _submissions(submissionUid)
                Dim doc = Documents(uuid)
                summary.Add(New JObject From {{"uuid", uuid}, {"submissionUid", submissionUid}, {"longId", doc("longId")}, {"internalId", doc("codeNumber")},
                                              {"typeName", "Invoice"}, {"typeVersionName", "1.0"}, {"issuerTin", doc("issuerTin")}, {"receiverId", doc("receiverId")},
                                              {"dateTimeIssued", doc("dateTimeReceived")}, {"dateTimeReceived", doc("dateTimeReceived")}, {"dateTimeValidated", doc("dateTimeReceived")},
                                              {"totalSales", doc("total")}, {"totalDiscount", 0}, {"netAmount", doc("total")}, {"total", doc("total")}, {"status", doc("status")}})
            Next
            Dim statuses = summary.Select(Function(s) s.Value(Of String)("status")).Distinct().ToList()
            Reply(ctx, 200, New JObject From {{"submissionUid", submissionUid}, {"documentCount", summary.Count}, {"dateTimeReceived", summary(0)("dateTimeReceived")},
                                             {"overallStatus", If(statuses.Count = 1, statuses(0), "Partially Valid")}, {"documentSummary", summary}})
        End Sub

        Private Shared Function NewId() As String
            Return Guid.NewGuid().ToString("N").Substring(0, 26).ToUpper()
        End Function

        Private Shared Function Err(code As String, target As String, message As String) As JObject
            Return New JObject From {{"code", code}, {"message", message}, {"target", target}, {"details", Nothing}}
        End Function

        Private Shared Function StandardError(code As String, message As String) As JObject
            Return New JObject From {{"error", Err(code, Nothing, message)}}
        End Function

        Private Shared Sub Reply(ctx As HttpListenerContext, status As Integer, body As JObject)
            ctx.Response.StatusCode = status
            Dim bytes = Encoding.UTF8.GetBytes(If(body Is Nothing, "", body.ToString()))
            ctx.Response.ContentType = "application/json"
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End Sub
    End Class

    Module Program
        ''' <summary>MyInvoisApi.exe port clientId clientSecret [tin idType idValue]; Enter stops.</summary>
        Sub Main(args As String())
            Dim server As New MyInvoisApiServer(CInt(If(args.Length > 0, args(0), "8093")), If(args.Length > 1, args(1), "client"), If(args.Length > 2, args(2), "secret"))
            If args.Length > 5 Then server.Taxpayers(args(3)) = Tuple.Create(args(4), args(5))
            server.Start()
            Console.WriteLine("Listening on " & server.BaseUrl)
            Console.ReadLine()
            server.Stop()
        End Sub
    End Module
End Namespace
