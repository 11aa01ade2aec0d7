Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports TouchFNB
Imports Xunit

''' <summary>The jobs that run through the outside libraries' stand-ins, through TouchFNB's own code: the licence
''' check (SLR), the e-receipt mail (MailBee, to an SMTP listener on 127.0.0.1) and a printed report (Stimulsoft).</summary>
Public Class StandInUseTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so each test gets its own empty
    ''' output folder, and the Single() calls below see only the file that test printed.
    ''' </summary>
    Private ReadOnly ReportOutput As String = Path.Combine(Path.GetTempPath(), "StandInUse" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' Each test starts by calling TouchPosDatabase.Use, then sends Stimulsoft's output to this
        ' test's folder before anything is generated.
        TouchPosDatabase.Use()
        Stimulsoft.Report.StiReport.OutputFolder = ReportOutput
    End Sub

    ''' <summary>Runs the action with the layout in place, and no error dialog shown.</summary>
    Private Shared Sub WithLayout(name As String, action As Action)
        ' PlaceLayout is given the layout name before the action runs, because the action opens
        ' that layout by the same name.
        TouchPosDatabase.PlaceLayout(name)
        ' ClosingErrorDialogs runs the action and returns the error dialogs it closed, so any
        ' dialog at all fails the test.
        Assert.Empty(TouchPosDatabase.ClosingErrorDialogs(action))
    End Sub

    Private Shared Sub SaveSale(documentNo As String)
        ' Writes a header row in AcCSM with NetAmount 9, then one line in AcCSD with item 1, stock
        ' RICE and amount 9, both under the same DocumentNo, so a report queried by that number
        ' finds a RICE line.
        FuncLib.ExecSQL("Insert Into AcCSM (DocumentNo, NetAmount) Values (" & FuncLib.stQuotedStr(documentNo) & ", 9)")
        FuncLib.ExecSQL("Insert Into AcCSD (DocumentNo, ItemNo, StockID, ItemAmount) Values (" & FuncLib.stQuotedStr(documentNo) & ", 1, 'RICE', 9)")
    End Sub

    <Fact>
    Public Sub UnlicensedStartRunsAsTheEvaluationCopy()
        ' The licence remark reads Terminal.ini beside the executable; without one the program says so in its error dialog.
        Dim licence = SmartLicenseInfo.Instance()
        ' The dialogs are closed here but not asserted empty, unlike in WithLayout, because a
        ' missing Terminal.ini is expected to raise one.
        TouchPosDatabase.ClosingErrorDialogs(AddressOf licence.InitLicenseInfo)
        Assert.False(licence.IsActivated)
        Assert.Equal("Evaluation Copy", licence.LicenseToDisplayText)
        ' The licence type is checked only after the download attempt, so the test shows the copy
        ' stays an evaluation copy after it.
        TouchPosDatabase.ClosingErrorDialogs(AddressOf licence.DownloadLicenseFile)
        Assert.Equal(SmartLicenseInfo.SystemLicenseType.TouchPOS_Evaluation, licence.LicenseType)
        Assert.False(SmartLicenseReader.Instance().ProductIsActivate)
    End Sub

    <Fact>
    Public Sub PrintedCashSalesReportHoldsTheSaleAndTheCompany()
        SaveSale("RP-1")
        ' The report is generated from the same stored procedure, filtered to RP-1, with the
        ' layout placed and no error dialog allowed.
        WithLayout("CashSales.mrt", Sub() FuncLib.GenerateReport("Exec pfRpPosCashSales " & FuncLib.stQuotedStr("RP-1"), "CashSales", "CashSales.mrt", 2, ""))
        ' Single() fails unless the run wrote exactly one file into this test's folder.
        Dim printed = File.ReadAllLines(Directory.GetFiles(ReportOutput).Single())
        ' The first printed line is the report name given to GenerateReport.
        Assert.Equal("CashSales", printed(0))
        Assert.Contains("DocumentNo: RP-1", printed)
        Assert.Contains("StockID: RICE", printed)
        Assert.Contains("CompanyName: My Company", printed)
    End Sub

    <Fact>
    Public Sub CashSaleReceiptIsPrintedFromTheLayoutTheSalesScreenCompiles()
        SaveSale("RC-1")
        ' Receipt printing is switched on in the terminal settings before DefaultSetting reloads
        ' them, so the reload picks up the new value.
        FuncLib.ExecSQL("Update SysTerminalSetting Set ReceiptPrinting = 1")
        DefaultSetting.GetCompanyName()
        DefaultSetting.DefaultValue()
        ' The sales screen compiles the receipt layout to Report\CashSales.dll as it loads; the payment prints from that.
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        ' The DLL is compiled inside WithLayout, so CashSales.mrt is in place and no error dialog
        ' appears.
        WithLayout("CashSales.mrt", Sub() main.GenReportDlls("CashSales.mrt"))
        ' The payment screen opens on the sales screen's current sale, numbered from this terminal's document numbers.
        FuncLib.ExecSQL("Insert Into SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) Values (" & FuncLib.stQuotedStr(DefaultSetting.sTerminal) & ", 'CS', 'ARCSH', 1)")
        ' No login runs in this test, so the cashier is set directly on the login screen's default
        ' instance before AddNew.
        TouchFNB.My.MyProject.Forms.frmLogin.sCashier = "ADMIN"
        main.AddNew()
        ' AddNew started a new sale, and BSAccsm.Current is that sale's row.
        Dim sale = CType(main.BSAccsm.Current, DataRowView).Row
        ' Only Decimal columns that are still DBNull are changed, so values AddNew filled in keep
        ' theirs.
        For Each col In sale.Table.Columns.Cast(Of DataColumn).Where(Function(c) c.DataType Is GetType(Decimal) AndAlso IsDBNull(sale(c)))
            sale(col) = 0D ' the totals the sales screen keeps
        Next
        ' The receipt is printed from a new frmPayment instance rather than the default one, using
        ' the same procedure, name and layout as the report test.
        WithLayout("CashSales.mrt", Sub() Call New frmPayment().GenReceipt("Exec pfRpPosCashSales" & FuncLib.stQuotedStr("RC-1"), "CashSales", "CashSales.mrt", 2, "N"))
        Dim printed = File.ReadAllLines(Directory.GetFiles(ReportOutput).Single())
        Assert.Equal("CashSales", printed(0))
        Assert.Contains("DocumentNo: RC-1", printed)
        Assert.Contains("StockID: RICE", printed)
        Assert.Contains("CompanyName: My Company", printed)
    End Sub

    ''' <summary>A one-message SMTP server on a free port of 127.0.0.1; the task gives the envelope and the message.</summary>
    Private Shared Function SmtpListener(ByRef port As Integer) As Task(Of String)
        ' Port 0 lets the system pick a free port.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' The chosen port is read back and returned through ByRef before the task starts, so the
        ' caller can write it into the mail settings.
        port = CType(listener.LocalEndpoint, IPEndPoint).Port
        ' Accepting the connection runs in the background, while the test thread goes on to send
        ' the mail.
        Return Task.Run(Function()
                            Using client = listener.AcceptTcpClient(), stream = client.GetStream(),
                                  reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.NewLine = vbCrLf, .AutoFlush = True}
                                ' The listener stops once the first client connects, so the server
                                ' takes only one connection.
                                listener.Stop()
                                Dim received As New Text.StringBuilder
                                ' The server speaks first with a 220 greeting, as SMTP requires,
                                ' before reading any command.
                                writer.WriteLine("220 localhost")
                                Do
                                    Dim line = reader.ReadLine()
                                    ' A Nothing from ReadLine means the client closed the
                                    ' connection, and the loop returns what was received so far.
                                    If line Is Nothing Then Exit Do
                                    received.AppendLine(line)
                                    ' The command is the first word, upper-cased, so "data" and
                                    ' "DATA" both match.
                                    Select Case line.Split(" "c)(0).ToUpperInvariant()
                                        Case "DATA"
                                            writer.WriteLine("354 go on")
                                            Do
                                                line = reader.ReadLine()
                                                ' A line holding only "." ends the message body and
                                                ' is not recorded.
                                                If line = "." Then Exit Do
                                                received.AppendLine(line)
                                            Loop
                                            writer.WriteLine("250 queued")
                                        Case "QUIT"
                                            writer.WriteLine("221 bye")
                                            Exit Do
                                        Case Else
                                            ' Every other command, such as EHLO, MAIL FROM or RCPT
                                            ' TO, is answered 250, so any sender and recipient are
                                            ' accepted.
                                            writer.WriteLine("250 ok")
                                    End Select
                                Loop
                                ' The result holds every command line and every body line, in the
                                ' order they arrived.
                                Return received.ToString()
                            End Using
                        End Function)
    End Function

    <Fact>
    Public Sub EReceiptMailReachesTheShopsSmtpServerWithTheReceiptAttached()
        Dim port As Integer
        ' The listener is running, and port is set, before the settings that name it are inserted.
        Dim smtp = SmtpListener(port)
        ' The password is stored encrypted with the library's triple-DES key and IV, though
        ' authentication is off in the settings below.
        Dim password = New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(SmartAccLibrary.SmartAccSecureKey.SmartTripleDesKey, SmartAccLibrary.SmartAccSecureKey.SmartTripleDesIV).Encrypt("secret")
        FuncLib.ExecSQL("Insert Into AcPOSEReceiptEmailSetting (LoginPassword, CompanyEmailAddress, CompanyEmailName, OutgoingMailServerSMTP, OutgoingMailServerPort, MailServerTimeout, IsEnableAuthentication, IsRememberPassword, IsEnableSSL, IsActive) " &
                        "Values (" & FuncLib.stQuotedStr(password) & ", 'shop@example.com', 'Shop', '127.0.0.1', '" & port & "', '10', 'N', 'N', 'N', 'Y')")
        ' The asserts below expect the placeholders filled as: {ReceiptNo} becomes EM-1,
        ' {CompanyName} becomes My Company and {CustomerName} becomes Ali.
        FuncLib.ExecSQL("Insert Into AcPOSEReceiptEmailMessage (EmailSubject, EmailMessageBodyMode, EmailMessageBodyPlainText, IsActive) " &
                        "Values ('Receipt {ReceiptNo} from {CompanyName}', 'PLAIN', 'Dear {CustomerName}, thank you.', 'Y')")
        SaveSale("EM-1")

        Dim sent As Boolean
        WithLayout("CashSalesEReceipt.mrt", Sub() sent = New frmPayment_eReceiptMailController().SendMail("EM-1", "My Company", "Ali", "ali@example.com"))
        Assert.True(sent)
        ' Waits up to 10 seconds for the client to send QUIT or close the connection.
        Assert.True(smtp.Wait(10000))
        Dim mail = smtp.Result
        Assert.Contains("RCPT TO:<ali@example.com>", mail)
        Assert.Contains("Subject: Receipt EM-1 from My Company", mail)
        Assert.Contains("Dear Ali, thank you.", mail)
        ' The attachment name is built as customer_document_e-Receipt.pdf, so Ali and EM-1 give
        ' Ali_EM-1_e-Receipt.pdf.
        Assert.Contains("Ali_EM-1_e-Receipt.pdf", mail)
    End Sub
End Class
