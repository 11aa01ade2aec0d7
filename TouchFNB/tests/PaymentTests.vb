Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports TouchFNB
Imports Xunit

''' <summary>
''' Taking payment for the sale on frmMain's BSAccsm through frmPayment, as the sales screen's pay button
''' opens it, against the SQL Server stand-in: the payment-type buttons and the amount box as the cashier
''' uses them, and the sale saved with its payment lines.
''' </summary>
<Collection("TouchFNB program")>
Public Class PaymentTests
    Implements IDisposable

    ''' <summary>
    ''' Runs once, when the class is first used, so every test shares one database server. The
    ''' listening port it returns is built into each connection string below, and the path it is
    ''' given is the src/Database folder, resolved from the test output directory.
    ''' </summary>
    Private Shared ReadOnly Port As Integer = SqlServer.Program.Start(0, Nothing,
        IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/Database")), False)
    ''' <summary>
    ''' Text of every message box the timer answers, plus the status text it keeps from the side
    ''' screens, in the order they came up. Tests check this list with Contains or StartsWith. xUnit
    ''' builds a new instance for each test, so each test starts with an empty list.
    ''' </summary>
    Private ReadOnly mDialogs As New List(Of String)
    ''' <summary>
    ''' Side screens that have already been given a code. HashSet.Add returns False for a screen
    ''' already in the set, so later ticks on a screen that is still open do not scan again.
    ''' </summary>
    Private ReadOnly mScanned As New HashSet(Of Form)
    ''' <summary>
    ''' A Windows Forms timer only ticks while messages are pumped on its thread: inside the payment
    ''' screen's modal loop, a message box or a DoEvents loop. That is when it steps through the
    ''' screens. It is started at the end of the constructor and stopped in Dispose.
    ''' </summary>
    Private WithEvents mCloser As New Timer With {.Interval = 100}
    ''' <summary>
    ''' Pay replaces this queue for each sale. The tick takes one step at a time, and only when the
    ''' payment screen shows its full set of buttons.
    ''' </summary>
    Private mSteps As New Queue(Of Action(Of frmPayment))
    ''' <summary>
    ''' True from the moment a step is posted to the screen until it has finished. Ticks in between
    ''' do not post the same screen a second step.
    ''' </summary>
    Private mStepping As Boolean
    ''' <summary>
    ''' A step runs inside the screen's message loop, so an exception there would not reach the test
    ''' method. The exception is kept here, and Pay throws it once the screen has closed.
    ''' </summary>
    Private mStepError As Exception
    ''' <summary>
    ''' Number of active payment types, read by Pay before the screen opens. The tick waits for this
    ''' many buttons before it runs a step.
    ''' </summary>
    Private mButtons As Integer

    ''' <summary>
    ''' Runs before each test, because xUnit constructs the class anew for each one. Every form, the
    ''' cashier and the settings are pointed at the test database before any form reads them.
    ''' </summary>
    Public Sub New()
        ' The sa login on the port the shared server returned, with the TouchPOS catalogue.
        Dim cs = "Data Source=127.0.0.1," & Port & ";Initial Catalog=TouchPOS;User ID=sa;Password=sa"
        ' The login form's shared connection string is also what Exec and Query connect with, so
        ' it must be set before their first call below.
        frmLogin.ConnectionString = cs
        TouchFNB.My.MySettings.Default("FNBConnectionString") = cs
        TouchFNB.My.MyProject.Forms.frmLogin.sCashier = "ADMIN"
        TouchFNB.My.MyProject.Forms.frmLogin.conn = New SqlConnection(cs)
        ' Day-first dates, as frmLogin sets them on the program's one thread (xunit may run a test on another).
        Dim culture = CType(Threading.Thread.CurrentThread.CurrentCulture.Clone(), Globalization.CultureInfo)
        ' The current culture may be read-only, so it is cloned before the date pattern is
        ' changed. With a "dd/MM/yyyy" short date, ToShortDateString renders the 3rd of March as
        ' 03/03, and the 14th of March as 14/03.
        culture.DateTimeFormat.ShortDatePattern = "dd/MM/yyyy"
        culture.DateTimeFormat.DateSeparator = "/"
        Threading.Thread.CurrentThread.CurrentCulture = culture
        ' Today's business day, and the sales and service tax settings the sales screen reads, with both taxes off.
        Exec("UPDATE SysSetting SET BusinessCutOffDate = @p1, IsEnableSLT = 'N', IsEnableSVT = 'N', SLTEffectiveFromDate = @p0, SLTEffectiveToDate = @p0, SVTEffectiveFromDate = @p0, SVTEffectiveToDate = @p0", Date.Today, Date.Today.ToString("yyyy-MM-dd"))
        ' The account defaults and the two tax codes, 10 and 6, are seeded only into an empty
        ' table. Later tests in the same database then insert no second copy.
        If Query("SELECT 1 FROM AcDefAcc").Rows.Count = 0 Then
            ' Both tax codes exist even though the settings above turn both taxes off.
            Exec("INSERT INTO AcDefAcc (AcTaxIDSupplySST, AcTaxIDServiceChargeSVT) VALUES ('SST', 'SVT'); INSERT INTO AcGstTax (AcGstTaxCode, GSTTax) VALUES ('SST', 10); INSERT INTO AcGstTax (AcGstTaxCode, GSTTax) VALUES ('SVT', 6)")
        End If
        ' Reloaded after the settings update above, so the shared defaults the forms and the
        ' following lines read reflect today's business date and the taxes being off.
        DefaultSetting.GetCompanyName()
        DefaultSetting.DefaultValue()
        ' The bill's customer, whose credit-sale setting the pay button reads.
        If Query("SELECT 1 FROM AcCard WHERE Code = @p0", DefaultSetting.sDefaultCardId).Rows.Count = 0 Then Exec("INSERT INTO AcCard (Code, Name) VALUES (@p0, 'Cash Customer')", DefaultSetting.sDefaultCardId)
        ' Every test starts with no payment types, no sales, no payment lines, no settlements, no
        ' card top-up records and no document numbers. Each test then adds only the payment types
        ' it uses.
        Exec("DELETE FROM AcPayment; DELETE FROM AcCSM; DELETE FROM AcCSD; DELETE FROM AcCSMPayment; DELETE FROM AcCSMPaymentSettle; DELETE FROM AcCSMMifareTrx; DELETE FROM SysDocNo")
        ' Cash sales for this terminal are numbered from LastNumber 100. The first saved sale is
        ' CS100 and leaves LastNumber at 101, as the cash-sale test checks.
        Exec("INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) VALUES (@p0, 'CS', 'ARCSH', 100)", DefaultSetting.sTerminal)
        ' The cashier holds the payment right (10013) that the pay button checks.
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        ' A one-row module table holding only the payment right. Any other right a test needs is
        ' added to dtUserAccess itself.
        main.dtSysModule = New DataTable
        main.dtSysModule.Columns.Add("TranID", GetType(Integer))
        main.dtSysModule.Columns.Add("TranCode", GetType(String))
        main.dtSysModule.Rows.Add(10013, "Payment")
        ' A copy rather than the same table, so a right a test adds to the user's access (such as
        ' 10231) does not also appear among the modules.
        main.dtUserAccess = main.dtSysModule.Copy()
        ' Started last, so its first tick finds the database and forms already set up.
        mCloser.Start()
    End Sub

    ''' <summary>
    ''' The forms are the program's shared instances, so the timer is stopped to keep it from acting
    ''' on screens the next test opens.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        mCloser.Stop()
    End Sub

    ''' <summary>
    ''' Takes the test's next step on the payment screen once it is up (Cancel when none is left), and answers the
    ''' screen's message boxes (OK, or Yes to a question), keeping their text.
    ''' </summary>
    Private Sub mCloser_Tick(sender As Object, e As EventArgs) Handles mCloser.Tick
        ' The first open payment screen, if any. Every tick also walks all open forms below,
        ' whether or not this screen is ready.
        Dim screen = Application.OpenForms.OfType(Of frmPayment)().FirstOrDefault()
        ' Its Load pumps messages; it is done once the payment-type buttons are laid out, one for each active type.
        If screen IsNot Nothing AndAlso screen.Modal AndAlso screen.pnlPaymentType.Controls.OfType(Of PaymentTypeButton)().Count() = mButtons AndAlso Not mStepping Then
            ' Taken from the screen's message queue, not in this tick, so that this timer still answers the
            ' dialogs the step opens (Mono fires no tick of a timer within its own).
            mStepping = True
            ' The step is posted to the screen's own thread and queue, so it runs after this tick
            ' returns. The screen is captured as it is now.
            screen.BeginInvoke(New Action(
                Sub()
                    Try
                        ' One step for each time the screen is ready. After a step the screen may
                        ' lay out its buttons again, and the next tick waits until the count
                        ' matches again.
                        If mSteps.Count > 0 Then
                            ' A step that opens a message box or side screen blocks here until
                            ' that closes. Meanwhile the timer's own ticks answer it.
                            mSteps.Dequeue()(screen)
                        ElseIf screen.TimerClose.Enabled Then
                            ' A paid screen that counts down to its close is left to close itself.
                        Else
                            ' With no steps left, the cashier's Cancel ends the modal screen so
                            ' that Pay can return. Close is also called in case Cancel left the
                            ' screen open.
                            screen.btnCancel.PerformClick()
                            If Not screen.IsDisposed Then screen.Close()
                        End If
                    Catch ex As Exception
                        ' Kept for Pay to rethrow. The remaining steps stay in the queue and never
                        ' run, because the screen is ended next.
                        mStepError = ex
                        ' Its result ends the screen also when it is left disabled (Mono refuses Close then).
                        screen.DialogResult = DialogResult.Cancel
                    Finally
                        ' Reset even after a failure, so a screen that stays up still gets its
                        ' next step on a later tick.
                        mStepping = False
                    End Try
                End Sub))
        End If
        ' A snapshot of the open forms. The clicks below close forms, and OpenForms would
        ' otherwise change while it is being walked.
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            ' The e-wallet screen: the customer's code is scanned once; a declined payment is cancelled.
            Dim wallet = TryCast(f, frmiPay88Pay)
            ' Modal only, and only the first time this screen is seen. The same code,
            ' 112233445566, is scanned on every wallet screen, which the iPay88 test finds again
            ' in the gateway's requests.
            If wallet IsNot Nothing AndAlso wallet.Modal AndAlso mScanned.Add(wallet) Then
                wallet.txtCustomerCode.Text = "112233445566"
                ' The screen's payment routine is called directly, and the timer then reads
                ' TransactionSuccess.
                wallet.btn_PaymentAsync_Click()
                If Not wallet.TransactionSuccess Then
                    ' The decline text is kept for the test before the screen is cancelled.
                    mDialogs.Add(wallet.lblStatus.Text)
                    wallet.btnCancel.PerformClick()
                End If
            End If
            ' The SarawakPay screen: the code is scanned once; once the payment is over without closing the screen, it is closed.
            Dim sarawak = TryCast(f, frmSarawakPay)
            If sarawak IsNot Nothing AndAlso sarawak.Modal Then
                ' The first tick scans the code and presses Payment. Later ticks press Close only
                ' once Payment is enabled again.
                If mScanned.Add(sarawak) Then
                    ' Same code as the other wallet screens.
                    sarawak.txtBarcode.Text = "112233445566"
                    sarawak.btnPayment.PerformClick()
                ElseIf sarawak.btnPayment.Enabled Then
                    sarawak.btnClose.PerformClick()
                End If
            End If
            ' The WeChat Pay screen: the code is scanned once; once a decline is answered, the screen is closed.
            Dim weChat = TryCast(f, frmWeChatPay)
            If weChat IsNot Nothing AndAlso weChat.Modal Then
                ' Scanned once, as on the other wallet screens.
                If mScanned.Add(weChat) Then
                    weChat.txtBarcode.Text = "112233445566"
                    weChat.btnCheckNow.PerformClick()
                ElseIf mDialogs.Any(Function(d) d.StartsWith("Payment Failure.")) AndAlso weChat.btnCheckNow.Enabled Then
                    weChat.btnClose.PerformClick()
                End If
            End If
            ' The deposit's order details: a name and telephone number, then Save.
            Dim order = TryCast(f, frmOrderInfo)
            ' Not kept in mScanned, so if the screen is still up on a later tick it is filled and
            ' saved again.
            If order IsNot Nothing AndAlso order.Modal Then
                ' These two fields are filled, and the deposit test then finds Ali as the bill's
                ' customer name.
                order.txtCustomerName.Text = "Ali" : order.txtShipTel1.Text = "0123456789"
                order.btnSave.PerformClick()
            End If
            ' The survey: the first answer of each question, then Submit.
            Dim survey = TryCast(f, frmSurvey)
            If survey IsNot Nothing AndAlso survey.Modal Then
                ' Only the panels pnlA0 and pnlA1 are searched, through all child controls. That
                ' covers the two questions the survey test sets up. The first answer button in
                ' each panel is checked.
                For Each answers In survey.Controls.Find("pnlA0", True).Concat(survey.Controls.Find("pnlA1", True))
                    CType(answers.Controls(0), SurveyAnswerButtons).Checked = True
                Next
                ' The answers checked above are what the survey test then finds saved, in question
                ' order.
                survey.btnDone.PerformClick()
            End If
            ' The Razer e-wallet screen: the amount it shows is kept, the code is scanned once, then it is closed.
            Dim razer = TryCast(f, frmRazerPay)
            If razer IsNot Nothing AndAlso razer.Modal AndAlso mScanned.Add(razer) Then
                ' The amount is read before anything is pressed. The Razer test expects "E-wallet
                ' 7.50" for its 7.50 sale.
                mDialogs.Add("E-wallet " & razer.lblAmount.Text)
                razer.txtBarcode.Text = "112233445566"
                ' Payment and then Close in the same tick. The scan gets no answer before the
                ' screen is closed, and the test checks that no line is added.
                razer.btnPayment.PerformClick()
                razer.btnClose.PerformClick()
            End If
            ' The member's voucher screen: the voucher number keyed in, then Redeem Now.
            Dim voucher = TryCast(f, frmInCardVoucherRedeem)
            If voucher IsNot Nothing AndAlso voucher.Modal AndAlso mScanned.Add(voucher) Then
                ' The same number the voucher test gives the member on the InCard server.
                voucher.txtVoucherNumber.Text = "VC2201"
                ' Redeem Now is posted to the screen's queue instead of being pressed in this
                ' tick, so the timer can still tick and answer any message box the redeem opens.
                ' This is the same reason the payment steps are posted.
                voucher.BeginInvoke(New Action(AddressOf voucher.btnRedeemNow.PerformClick))
            End If
            ' The MIFARE balance screen: what it shows is kept, then it is closed.
            Dim balance = TryCast(f, frmMifareCheckBalance)
            If balance IsNot Nothing AndAlso balance.Modal Then
                ' Card number and balance as the screen shows them. The top-up test expects "Card
                ' 1234567890 balance 80.00".
                mDialogs.Add("Card " & balance.lblCardNo.Text & " balance " & balance.lblCardBalance.Text)
                ' Closed at once, so the balance check returns to the sales screen.
                balance.btnClose.PerformClick()
            End If
            ' The card terminal's screen: a failed sale is cancelled there.
            Dim terminal = TryCast(f, frmGHLPaySysECRPayment)
            ' Acted on only when the terminal screen shows FAILED and offers Cancel. A screen
            ' still processing, or an approved one, is left alone.
            If terminal IsNot Nothing AndAlso terminal.Modal AndAlso terminal.lblProcess.Text = "FAILED" AndAlso terminal.btnCancel.Visible Then
                ' The terminal's response text is what the card-terminal test checks as "No
                ' terminal connected.".
                mDialogs.Add(terminal.lblResponse.Text)
                terminal.btnCancel.PerformClick()
            End If
            ' The program's own message, question and error boxes. Any other modal form is left to
            ' the branches above.
            If TypeOf f Is frmDialog OrElse TypeOf f Is frmConfirmDialog OrElse TypeOf f Is frmErrorDialog Then
                If f.Modal Then
                    ' The message box text, or the error box's detail. Several controls found
                    ' under the same name are joined with " / ".
                    mDialogs.Add(String.Join(" / ", f.Controls.Find(If(TypeOf f Is frmErrorDialog, "txtErrorDetail", "lblText"), True).Select(Function(c) c.Text)))
                    ' Setting DialogResult on a modal form closes it. A question is answered Yes,
                    ' so credit sale confirmations go ahead, and every other box is answered OK.
                    f.DialogResult = If(TypeOf f Is frmConfirmDialog, DialogResult.Yes, DialogResult.OK)
                End If
            End If
        Next
    End Sub

    Private Shared Sub Exec(sql As String, ParamArray args As Object())
        Using conn As New SqlConnection(frmLogin.ConnectionString), cmd As New SqlCommand(sql, conn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Query(sql As String, ParamArray args As Object()) As DataTable
        Using conn As New SqlConnection(frmLogin.ConnectionString), cmd As New SqlCommand(sql, conn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Dim dt As New DataTable()
            Call New SqlDataAdapter(cmd).Fill(dt)
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' The code doubles as the description and the button text. The type is active and visible at
    ''' the given display order, and IsAllowExceedValue is 'Y' only when the type is CASH. No
    ''' setting here forces a bank name, card number or approval code, and deposit is off until a
    ''' test turns it on.
    ''' </summary>
    Private Shared Sub AddPaymentType(code As String, type As String, seq As Integer)
        Exec("INSERT INTO AcPayment (AcPaymentCode, AcPaymentDesc, PaymentType, Active, Visible, DisplaySeq, DisplayButtonText, DisplayButtonBgColor, IsSystem, " &
             "PaymentValue, IsForceBankName, IsForceCardNo, IsForceApprovalCode, IsAllowExceedValue, IsEnableDeposit) " &
             "VALUES (@p0, @p0, @p1, 'Y', 'Y', @p2, @p0, -1, 'N', 0, 'N', 'N', 'N', @p3, 'N')", code, type, seq, If(type = "CASH", "Y", "N"))
    End Sub

    ''' <summary>
    ''' An e-wallet gateway on this machine for the test's own approval: it answers every request with answer and keeps
    ''' each request's path and body in requests. Stopped by the caller.
    ''' </summary>
    Private Shared Function StartGateway(answer As String, requests As List(Of String)) As Net.HttpListener
        Dim port = TouchPosDatabase.FreePort()
        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        ' Serves requests one at a time on a pool thread until the listener is stopped.
        Threading.Tasks.Task.Run(
            Sub()
                While listener.IsListening
                    Try
                        ' Blocks until a request arrives. Stopping the listener makes it throw,
                        ' and the When filter then swallows that and ends the loop. Any exception
                        ' raised while the listener still listens is not caught and ends the
                        ' loop's task.
                        Dim context = listener.GetContext()
                        Using reader As New IO.StreamReader(context.Request.InputStream)
                            ' The test thread reads the list while this thread adds to it, so
                            ' additions are locked on the list.
                            SyncLock requests
                                ' Path, a space, then the body. The token test therefore checks
                                ' StartsWith("/api/token ").
                                requests.Add(context.Request.Url.AbsolutePath & " " & reader.ReadToEnd())
                            End SyncLock
                        End Using
                        ' The same answer, as JSON, to every request whatever its path.
                        Dim bytes = Text.Encoding.UTF8.GetBytes(answer)
                        context.Response.ContentType = "application/json"
                        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                        context.Response.Close()
                    Catch ex As Exception When Not listener.IsListening
                    End Try
                End While
            End Sub)
        Return listener
    End Function

    ''' <summary>A new sale on the sales screen with one line, its total as the bill's amount.</summary>
    Private Shared Function NewSale(total As Decimal) As DataRow
        ' Works on the sales screen's shared dataset and leaves the new sale current in BSAccsm,
        ' which is where the pay button reads it.
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        ' Lines go before headers, and both are emptied so a sale from an earlier test or an
        ' earlier Pay does not carry over.
        main.FNBDataSet.AcCSD.Clear()
        main.FNBDataSet.AcCSM.Clear()
        main.lblBusinessDate.Text = DefaultSetting.sBusinessCutOffDate.ToShortDateString ' as the screen's Load shows it
        ' Creates the sale row and makes it current, with its document number, which the line
        ' below copies.
        main.AddNew()
        Dim sale = CType(main.BSAccsm.Current, DataRowView).Row
        For Each col As DataColumn In sale.Table.Columns
            ' Each money column the new row leaves as DBNull is set to 0, so every money column
            ' holds a number.
            If IsDBNull(sale(col)) AndAlso col.DataType Is GetType(Decimal) Then sale(col) = 0D
        Next
        ' Gross and net amounts are both the total. With no taxes or charges, for example, a 12.3
        ' sale is paid against 12.3.
        sale("Amount") = total : sale("NetAmount") = total
        Dim line = main.FNBDataSet.AcCSD.NewRow()
        ' One line of the RICE stock item, tied to the sale by its document number.
        line("DocumentNo") = sale("DocumentNo") : line("ItemNo") = 1 : line("StockID") = "RICE"
        ' Quantity 1 at the full total, so the line's total equals the sale's.
        line("UomQty") = 1D : line("Price") = total : line("ItemTotal") = total
        For Each col As DataColumn In line.Table.Columns
            ' Every remaining column that cannot be null is filled: strings with "ADMIN", dates
            ' with now, and any other type with zero converted to it, such as 0 for an Integer.
            If IsDBNull(line(col)) AndAlso Not col.AllowDBNull Then line(col) = If(col.DataType Is GetType(String), CObj("ADMIN"), If(col.DataType Is GetType(Date), CObj(Date.Now), Convert.ChangeType(0, col.DataType)))
        Next
        main.FNBDataSet.AcCSD.Rows.Add(line)
        ' The header row is returned so a test can set fields on it before paying, such as
        ' InCardNo, Deposit or RefundReceiptNo.
        Return sale
    End Function

    ''' <summary>
    ''' Presses the sales screen's pay button (F9) on the current sale and, on the payment screen it opens, takes each
    ''' step as the cashier would.
    ''' </summary>
    Private Sub Pay(ParamArray steps As Action(Of frmPayment)())
        ' Each step runs in order, one for each time the screen is ready. A Pay with no steps just
        ' opens the screen and cancels it.
        mSteps = New Queue(Of Action(Of frmPayment))(steps)
        mStepError = Nothing
        ' The screen is shown again for each sale: the buttons of the last one are not taken for this one's.
        mButtons = Query("SELECT 1 FROM AcPayment WHERE Active = 'Y'").Rows.Count
        ' Clearing the panel makes the tick wait until the screen has laid out this sale's
        ' buttons.
        TouchFNB.My.MyProject.Forms.frmPayment.pnlPaymentType.Controls.Clear()
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        ' The handler opens the payment screen modally and returns only after it closes. Until
        ' then the timer runs the steps and answers the boxes.
        main.btnPayment_Click(main.btnPayment, EventArgs.Empty)
        ' The step's exception becomes the inner exception, so the test fails with the step's own
        ' error.
        If mStepError IsNot Nothing Then Throw New Exception("A step on the payment screen failed", mStepError)
    End Sub

    ''' <summary>A step: the amount keyed in, then the payment-type button of code pressed.</summary>
    Private Shared Function Tender(code As String, amount As String) As Action(Of frmPayment)
        ' The amount is typed first because the button reads it when pressed. An empty amount
        ' leaves the box empty, and in the split, deposit and wallet tests the line then takes
        ' what remains to be paid.
        Return Sub(screen)
                   screen.txtPaymentAmount.Text = amount
                   ' Single throws when no button, or more than one, carries the code. The tick
                   ' records that as the step's failure.
                   screen.pnlPaymentType.Controls.OfType(Of PaymentTypeButton)().Single(Function(b) b.PaymentCode = code).PerformClick()
               End Sub
    End Function

    ''' <summary>A step: the payment lines are saved, as an approved member or card line is at once, and the current one is deleted by the cashier.</summary>
    Private Shared Function DeleteSavedLine() As Action(Of frmPayment)
        ' The screen's payment lines are written to the database first, so the delete that follows
        ' acts on a line already saved.
        Return Sub(screen)
                   screen.AcCSMPaymentTableAdapter.Update(screen.FNBDataSet.AcCSMPayment)
                   ' The private Delete handler is invoked through reflection with no sender.
                   screen.GetType().GetMethod("btnDelete_ButtonClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen, {Nothing, EventArgs.Empty})
               End Sub
    End Function

    ''' <summary>Whether a SarawakPay confirmation screen's query countdown still runs.</summary>
    Private Shared Function QueryCountdownRuns(screen As Form) As Boolean
        ' Reads the screen's non-public _Querytimer property and checks it as a countdown. Both
        ' the payment and the refund confirmation screens are read this way.
        Return CountdownRuns(screen.GetType().GetProperty("_Querytimer", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(screen))
    End Function

    ''' <summary>Whether a SarawakPay countdown still runs.</summary>
    Private Shared Function CountdownRuns(countdown As Object) As Boolean
        ' Reads the countdown's private System.Timers.Timer field, and reports whether it is still
        ' enabled.
        Return CType(GetType(SarawakPayTimer).GetField("_Querytimer", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(countdown), Timers.Timer).Enabled
    End Function

    ''' <summary>The saved sale and its payment lines.</summary>
    Private Shared Function Saved() As (Sale As DataTable, Lines As DataTable)
        ' Every saved sale header and every payment line. Lines are ordered by amount, which the
        ' split test relies on: VISA 10 comes before CASH 20.
        Return (Query("SELECT DocumentNo, Status, Cash, Card, Other, Change FROM AcCSM"), Query("SELECT AcPaymentCode, PaymentType, Amount FROM AcCSMPayment ORDER BY Amount"))
    End Function

    <Fact>
    Public Sub CashSaleWithChangeIsSavedWithItsLinesAndTheChange()
        ' A single cash type that may take more than the total.
        AddPaymentType("CASH", "CASH", 1)
        NewSale(12.3D)
        ' 20 tendered on 12.3 leaves 7.7 change, which the assertions below read back from the
        ' saved sale.
        Pay(Tender("CASH", "20"))
        Dim s = Saved()
        Assert.Equal(1, s.Sale.Rows.Count)
        Dim docNo = s.Sale.Rows(0)("DocumentNo").ToString()
        ' The first number from the document counter the constructor set at 100.
        Assert.Equal("CS100", docNo)
        Assert.Equal("C", s.Sale.Rows(0)("Status"))
        Assert.Equal(20D, CDec(s.Sale.Rows(0)("Cash")))
        Assert.Equal(7.7D, CDec(s.Sale.Rows(0)("Change")))
        Dim items = Query("SELECT StockID, ItemTotal FROM AcCSD WHERE DocumentNo = @p0", docNo)
        Assert.Equal("RICE", items.Rows.Cast(Of DataRow).Single()("StockID"))
        Assert.Equal(1, s.Lines.Rows.Count)
        Assert.Equal("CASH", s.Lines.Rows(0)("PaymentType"))
        Assert.Equal(20D, CDec(s.Lines.Rows(0)("Amount")))
        Assert.Equal(1, Query("SELECT 1 FROM AcCSMPayment WHERE DocumentNo = @p0", docNo).Rows.Count)
        ' Saving the sale moved the counter from 100 to 101.
        Assert.Equal(101, CInt(Query("SELECT LastNumber FROM SysDocNo").Rows(0)(0)))
        ' None of the refusal messages, which all mention Payment, came up.
        Assert.DoesNotContain(mDialogs, Function(d) d.Contains("Payment"))
    End Sub

    <Fact>
    Public Sub AfterACashSaleIsPaidTheSalesScreenHoldsTheNextEmptySale()
        AddPaymentType("CASH", "CASH", 1)
        NewSale(12.3D)
        Pay(Tender("CASH", "20"))
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        ' After the paid CS100, the sales screen already holds a new sale numbered CS101.
        Assert.Equal("CS101", CType(main.BSAccsm.Current, DataRowView).Row("DocumentNo"))
        ' The new sale has no lines, and the sales screen is enabled again.
        Assert.Equal(0, main.BSAccsD.Count)
        Assert.True(main.Enabled)
    End Sub

    <Fact>
    Public Sub MemberVoucherPaysPartOfTheSaleAndCashTheRest()
        AddPaymentType("CASH", "CASH", 1)
        AddPaymentType("INCARDVC", "INCARDVC", 2)
        ' A member server on a free port, stopped in Finally.
        Dim inCard As New Global.InCardServer, port = TouchPosDatabase.FreePort()
        inCard.Start(port)
        Try
            ' The program is pointed at the member server, and the defaults are reloaded so it
            ' reads the new address.
            Exec("UPDATE SysSetting SET InCardServer = 0, InCardAPIEndPointUrl = @p0", $"http://127.0.0.1:{port}/")
            DefaultSetting.DefaultValue()
            Dim member As New Global.InCardMember With {.CardNumber = "IC9001", .Name = "Ali", .Mobile = "0123456789"}
            ' A 5.00 voucher with a 10.00 minimum spend, which the 11.00 sale meets.
            member.Vouchers.Add(New Global.InCardVoucher With {.VoucherNo = "VC2201", .Value = 5D, .MinSpend = 10D})
            inCard.Members("IC9001") = member
            ' The sale is tied to the member card, so the voucher screen looks that member up.
            NewSale(11D)("InCardNo") = "IC9001"
            ' The voucher screen closes itself once the voucher is taken; the payment screen then takes the cash.
            Pay(Tender("INCARDVC", "11"), Sub(screen) Assert.True(screen.Enabled), Tender("CASH", "6"))
            ' Ordered descending as strings, "INCARDVC 5" comes before "CASH 6".
            Assert.Equal({"INCARDVC 5", "CASH 6"}, Saved().Lines.Rows.Cast(Of DataRow).Select(Function(r) r("PaymentType").ToString & " " & CDec(r("Amount")).ToString("0")).OrderByDescending(Function(x) x))
            ' The member server recorded the voucher as redeemed.
            Assert.True(member.Vouchers(0).Redeemed)
        Finally
            inCard.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub SurveyOfTheActiveCampaignShowsItsQuestionsInOrderAndSavesTheAnswers()
        AddPaymentType("CASH", "CASH", 1)
        ' The template rows are inserted with question Q2 before Q1, but with sequences 2 and 1,
        ' so the saved order must come from the sequence. The campaign runs from today to today.
        Exec("DELETE FROM AcCSMSurveyResult; DELETE FROM AcSurveyCampaign; DELETE FROM AcSurveyTemplateD; DELETE FROM AcSurveyQuestion; DELETE FROM AcSurveyAnswer; " &
             "INSERT INTO AcSurveyCampaign VALUES ('C1', 'T1', @p0, @p0); INSERT INTO AcSurveyTemplateD VALUES ('Q2', 'T1', 2), ('Q1', 'T1', 1); " &
             "INSERT INTO AcSurveyQuestion VALUES ('Food?', 'Q1', 'Y'), ('Again?', 'Q2', 'Y'); INSERT INTO AcSurveyAnswer VALUES ('A1', 'Good', 'Q1', 1), ('A2', 'Yes', 'Q2', 1)", Date.Today)
        ' Set so that this sale is not treated as already surveyed.
        TouchFNB.My.MyProject.Forms.frmMain.IsDoneSurvey = False
        Try
            NewSale(5D)
            Pay(Tender("CASH", "5"))
        Finally
            ' The campaign is removed even on failure, so no later test's sale brings up the
            ' survey.
            Exec("DELETE FROM AcSurveyCampaign")
        End Try
        Dim answers = Query("SELECT ItemNo, AcSurveyQuestionID, SurveyAnswer FROM AcCSMSurveyResult ORDER BY ItemNo").Rows.Cast(Of DataRow)
        ' Item numbers follow the question sequence, and each answer is the first one, which the
        ' timer checked.
        Assert.Equal({"1 Q1 Good", "2 Q2 Yes"}, answers.Select(Function(r) String.Join(" ", r.ItemArray)).ToArray())
        Assert.Equal("C", Saved().Sale.Rows.Cast(Of DataRow).Single()("Status"))
    End Sub

    <Fact>
    Public Sub SplitPaymentCompletesTheSaleOnTheLineThatCoversIt()
        AddPaymentType("CASH", "CASH", 1)
        AddPaymentType("VISA", "CARD", 2)
        NewSale(30D)
        ' Stays -1 if the check step never ran.
        Dim savedAfterCard = -1
        ' 10 is keyed on VISA. The middle step reads the database before the next tender, and then
        ' cash with an empty amount takes the remaining 20.
        Pay(Tender("VISA", "10"), Sub(screen) savedAfterCard = Saved().Sale.Rows.Count, Tender("CASH", ""))
        ' The card line alone did not cover 30, so nothing was saved yet.
        Assert.Equal(0, savedAfterCard)
        Dim s = Saved()
        Assert.Equal(1, s.Sale.Rows.Count)
        Assert.Equal("C", s.Sale.Rows(0)("Status"))
        Assert.Equal(20D, CDec(s.Sale.Rows(0)("Cash")))
        Assert.Equal(10D, CDec(s.Sale.Rows(0)("Card")))
        ' 10 on card plus 20 in cash is exactly 30, so there is no change.
        Assert.Equal(0D, CDec(s.Sale.Rows(0)("Change")))
        Assert.Equal({"VISA", "CASH"}, s.Lines.Rows.Cast(Of DataRow).Select(Function(r) r("AcPaymentCode").ToString()).ToArray())
        Assert.DoesNotContain(mDialogs, Function(d) d.Contains("Payment"))
    End Sub

    <Fact>
    Public Sub PaymentShortOfTheTotalOrACardOverItIsRefused()
        AddPaymentType("CASH", "CASH", 1)
        AddPaymentType("VISA", "CARD", 2)
        NewSale(12.3D)
        ' 5 in cash on 12.3, then OK, brings up the shortfall message. The timer answers it, and
        ' the screen is cancelled once the steps run out.
        Pay(Tender("CASH", "5"), Sub(screen) screen.btnPaymentOK2.PerformClick())
        Assert.Contains(mDialogs, Function(d) d.Contains("Payment less than the Total Amount."))
        NewSale(30D)
        ' 50 on card against 30. Card is not a cash type, so the excess cannot be given back as
        ' change.
        Pay(Tender("VISA", "50"))
        Assert.Contains(mDialogs, Function(d) d.Contains("Payment is more than the Total Amount without change."))
        ' Neither refused sale left a header or a payment line.
        Assert.Equal(0, Saved().Sale.Rows.Count)
        Assert.Equal(0, Saved().Lines.Rows.Count)
    End Sub

    <Fact>
    Public Sub CashButtonsOfAPartRowAreKeptApartFromTheOtherTypesByTheSeparator()
        AddPaymentType("CASH", "CASH", 1)
        ' Three cash types and one card type, in display order 1 to 4.
        AddPaymentType("CASH10", "CASH", 2)
        AddPaymentType("CASH50", "CASH", 3)
        AddPaymentType("VISA", "CARD", 4)
        NewSale(10D)
        Dim cashBottom = -1, visaTop = -1, separator As Drawing.Rectangle, shown = False
        ' The step only measures the laid-out buttons and the separator. The screen is then
        ' cancelled.
        Pay(Sub(screen)
                Dim buttons = screen.pnlPaymentType.Controls.OfType(Of PaymentTypeButton)()
                cashBottom = buttons.Where(Function(b) b.PaymentType = "CASH").Max(Function(b) b.Bottom)
                visaTop = buttons.Single(Function(b) b.PaymentCode = "VISA").Top
                separator = screen.scPayment.Bounds
                shown = screen.scPayment.Visible
            End Sub)
        Assert.True(shown)
        ' InRange with Integer.MaxValue as the top means at least. The separator starts at or
        ' below the lowest cash button, and the VISA button starts at or below the separator's
        ' bottom.
        Assert.InRange(separator.Top, cashBottom, Integer.MaxValue)
        Assert.InRange(visaTop, separator.Bottom, Integer.MaxValue)
    End Sub

    <Fact>
    Public Sub VoucherIsRecordedAsUsedAndRefusedTheSecondTime()
        AddPaymentType("VOUCHER", "VOUCHER", 1)
        ' Every payment type requires a card number, checked as unique. Voucher V100 exists
        ' unused.
        Exec("UPDATE AcPayment SET IsForceCardNo = 'Y', IsForceCheckUniqueCardNo = 'Y'; DELETE FROM AcVoucherTrx; DELETE FROM AcVoucherD; INSERT INTO AcVoucherD (VoucherNo, VoucherUsedCount) VALUES ('V100', 0)")
        ' Tender, then the voucher number, then Add. The same step is used for both sales.
        Dim useVoucher = Sub(screen As frmPayment)
                             Tender("VOUCHER", "10")(screen)
                             screen.txtCardNo2.Text = "V100"
                             screen.btnAdd.PerformClick()
                         End Sub
        NewSale(10D)
        Pay(useVoucher)
        NewSale(10D)
        ' The second sale tries V100 again and is refused. It is then cancelled when its steps run
        ' out.
        Pay(useVoucher)
        Assert.Contains("Card No. already used for this Payment Type.", mDialogs)
        ' Only the first sale, CS100, was saved.
        Assert.Equal("CS100", Saved().Sale.Rows.Cast(Of DataRow).Single()("DocumentNo"))
        ' One voucher transaction, tying V100 to receipt CS100.
        Dim trx = Query("SELECT ReceiptNo, VoucherNo FROM AcVoucherTrx").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"CS100", "V100"}, {trx("ReceiptNo").ToString(), trx("VoucherNo").ToString()})
        Assert.Equal(1, CInt(Query("SELECT VoucherUsedCount FROM AcVoucherD").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub DepositIsTakenAndTheBillHeldWithIt()
        AddPaymentType("CASH", "CASH", 1)
        ' Deposits are allowed on every payment type. Held bills are numbered from 7 under H and
        ' deposits from 3 under D, so this bill becomes H7 with deposit D3.
        Exec("UPDATE AcPayment SET IsEnableDeposit = 'Y'; INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) VALUES (@p0, 'H', 'RN', 7), (@p0, 'D', 'DEP', 3)", DefaultSetting.sTerminal)
        NewSale(20D)
        Pay(AddressOf Deposit)
        ' A deposit of 5 on 20 is accepted without the shortfall refusal.
        Assert.DoesNotContain(mDialogs, Function(d) d.Contains("Payment less than the Total Amount."))
        Dim bill = Query("SELECT DocumentNo, Status, Deposit, DepositNo, CustomerName FROM AcCSM").Rows.Cast(Of DataRow).Single()
        ' The bill is kept as H7 with status O, a 5.00 deposit, deposit number D3, and the name
        ' the order screen was given.
        Assert.Equal({"H7", "O", "5.00", "D3", "Ali"}, {bill("DocumentNo").ToString(), bill("Status").ToString(), CDec(bill("Deposit")).ToString("0.00"), bill("DepositNo").ToString(), bill("CustomerName").ToString()})
        Assert.Equal("D3", Query("SELECT DepositNo FROM AcCSMPayment WHERE DocumentNo = 'H7'").Rows.Cast(Of DataRow).Single()(0))
        ' The sales screen's lines were cleared once the bill was held.
        Assert.Equal(0, TouchFNB.My.MyProject.Forms.frmMain.BSAccsD.Count)
    End Sub

    ''' <summary>A step: 5.00 taken as deposit on the Deposit tab, and the bill held with it.</summary>
    Private Shared Sub Deposit(screen As frmPayment)
        ' Switches the screen to deposit mode, where the deposit payment types have their own
        ' panel.
        screen.rdDeposit.PerformClick()
        screen.txtPaymentAmount.Text = "5"
        ' The only deposit button, since the test sets up one payment type.
        screen.pnlPaymentTypeDeposit.Controls.OfType(Of PaymentTypeButton)().Single().PerformClick()
        screen.btnPaymentOK2.PerformClick()
    End Sub

    <Fact>
    Public Sub DepositHeldBillRetrievedAndPaidOffIsSavedWithTheDepositAndTheRestPaid()
        AddPaymentType("CASH", "CASH", 1)
        Exec("UPDATE AcPayment SET IsEnableDeposit = 'Y'; INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) VALUES (@p0, 'H', 'RN', 7), (@p0, 'D', 'DEP', 3)", DefaultSetting.sTerminal)
        NewSale(20D)
        Pay(AddressOf Deposit)
        ' Retrieve's Go To Sales takes the held bill back to the sales screen.
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        ' The held bill H7 is loaded back into the sales screen's dataset, header and lines.
        main.AcCSMTableAdapter.Fill(main.FNBDataSet.AcCSM, "H7")
        main.AcCSDTableAdapter.Fill(main.FNBDataSet.AcCSD, "H7")
        ' Cash with an empty amount pays off the remaining 15, which is 20 less the 5 deposit.
        Pay(Tender("CASH", ""))
        ' Only the first header row is read, and it is saved under the cash sale number CS100 as
        ' completed.
        Assert.Equal("CS100 C", String.Join(" ", Query("SELECT DocumentNo, Status FROM AcCSM").Rows(0).ItemArray))
        Dim lines = Query("SELECT DocumentNo, Amount, DepositNo FROM AcCSMPayment ORDER BY Amount").Rows.Cast(Of DataRow)
        ' The deposit line keeps D3, and the cash line has no deposit number. Both now belong to
        ' CS100.
        Assert.Equal({"CS100 5.00 D3", "CS100 15.00 "}, lines.Select(Function(r) r(0).ToString() & " " & CDec(r(1)).ToString("0.00") & " " & r(2).ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub EWalletPaymentAddsItsLineAndSettlementOnlyWhenTheWalletApproves()
        AddPaymentType("BOOST", "BOOST", 1)
        ' The wallet's merchant setting for this sale.
        Exec("INSERT INTO AcBoostPaymentSetting (APIToken, MerchantID, OutletID, IsSandBox, EntryDate) VALUES ('token', 'M100', 'O1', 'N', @p0)", Date.Now)
        NewSale(18.5D)
        Dim linesAfterDecline = -1, settledAfterDecline = -1
        ' The first BOOST tender is declined because Approve is still False. The step reads the
        ' state and turns approval on, the second tender is approved, and the last step turns
        ' approval off again.
        Pay(Tender("BOOST", ""),
            Sub(screen)
                linesAfterDecline = screen.FNBDataSet.AcCSMPayment.Rows.Count
                settledAfterDecline = Query("SELECT 1 FROM AcCSMPaymentSettle").Rows.Count
                BoostApiSDK.BoostAPIManager.Approve = True
            End Sub,
            Tender("BOOST", ""),
            Sub(screen) BoostApiSDK.BoostAPIManager.Approve = False)
        ' Set again here in case a step failed before the last one ran.
        BoostApiSDK.BoostAPIManager.Approve = False
        Assert.Contains(mDialogs, Function(d) d.StartsWith("Payment not successful"))
        Assert.Equal(0, linesAfterDecline)
        Assert.Equal(0, settledAfterDecline)
        Dim s = Saved()
        Assert.Equal(1, s.Sale.Rows.Count)
        Assert.Equal("C", s.Sale.Rows(0)("Status"))
        ' A wallet payment of 18.5 is counted under Other rather than under Cash or Card.
        Assert.Equal(18.5D, CDec(s.Sale.Rows(0)("Other")))
        Assert.Equal("BOOST", s.Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode"))
        Assert.Equal(1, Query("SELECT 1 FROM AcCSMPaymentSettle WHERE DocumentNo = @p0", s.Sale.Rows(0)("DocumentNo")).Rows.Count)
    End Sub

    <Fact>
    Public Sub MifareTopUpIsWrittenToTheCardAndKeptWithTheSaleButNotOnABlockedCardAndTheBalanceCheckShowsIt()
        Const site = "0060000001"
        ' A card reader process on COM7 for this site code, started with the reader data it is
        ' given. Its input and output are the process's standard streams.
        Dim device = TouchPosDatabase.StartReader("PR500Device", "COM7", site & " 1234567890 0001 50")
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        Try
            ' The reader reports "ready" before it is used.
            Assert.StartsWith("ready", device.StandardOutput.ReadLine())
            Exec("UPDATE SysSetting SET MifareSiteCode = @p0", site)
            Exec("UPDATE SysTerminalSetting SET MifareComPortName = 'COM7' WHERE Terminal = @p0", DefaultSetting.sTerminal)
            ' The reader's card is listed as blocked.
            Exec("DELETE FROM AcMIFARECardBlockAs; INSERT INTO AcMIFARECardBlockAs (CardNo, IsBlock) VALUES ('1234567890', 'Y')")
            DefaultSetting.DefaultValue()
            AddPaymentType("CASH", "CASH", 1)
            ' As the sales screen does when a top-up item is sold: the flags hold while payment is open.
            main.isMifareTopup = True
            main.dMifareTopupValue = 30D
            ' The top-up flags have to be set before the sale and the payment.
            NewSale(30D)
            ' The blocked card is refused and the sale waits on the screen; once it is unblocked the cashier retries.
            Dim savedWhileBlocked = -1
            ' The first tender is refused for the blocked card. The step checks nothing was saved
            ' and unblocks the card, and the second tender completes the top-up.
            Pay(Tender("CASH", "30"),
                Sub(screen)
                    savedWhileBlocked = Saved().Sale.Rows.Count
                    Exec("UPDATE AcMIFARECardBlockAs SET IsBlock = 'N'")
                End Sub,
                Tender("CASH", "30"))
            Assert.Contains(mDialogs, Function(d) d.Contains("1234567890 Already Blocked"))
            Assert.Equal(0, savedWhileBlocked)
            Assert.Equal(1, Saved().Sale.Rows.Count)
            Dim trx = Query("SELECT MifareTrxType, MifareCardNo, MifareOpenValue, MifareValue, MifareBalanceValue, MifareOriginalDataValue, MifareUpdatedDataValue FROM AcCSMMifareTrx")
            Assert.Equal(1, trx.Rows.Count)
            Assert.Equal("1234567890", trx.Rows(0)("MifareCardNo"))
            ' The reader's replies to the read and to the write, as it gave them.
            Assert.Equal({"1234567890000100005000", "1234567890005000008000"}, {trx.Rows(0)("MifareOriginalDataValue"), trx.Rows(0)("MifareUpdatedDataValue")})
            ' The opening value of 50 plus the 30 top-up gives the balance of 80.
            Assert.Equal(50D, CDec(trx.Rows(0)("MifareOpenValue")))
            Assert.Equal(80D, CDec(trx.Rows(0)("MifareBalanceValue")))
            ' The sales screen's balance check (right 10231) reads the card as the top-up left it.
            main.dtUserAccess.Rows.Add(10231, "Mifare Balance")
            ' The timer keeps the balance screen's text and closes it.
            main.btnMifareBalance.PerformClick()
            Assert.Contains("Card 1234567890 balance 80.00", mDialogs)
        Finally
            ' The top-up flags are cleared even on failure, so later sales are not top-ups.
            main.isMifareTopup = False
            main.dMifareTopupValue = 0D
            ' Closing the reader's input ends it. If it has not exited after 3 seconds it is
            ' killed.
            device.StandardInput.Close()
            If Not device.WaitForExit(3000) Then device.Kill()
        End Try
    End Sub
    <Fact>
    Public Sub CardTerminalSaleAddsItsLineAndSettlementOnlyWhenTheTerminalApproves()
        AddPaymentType("PAYSYS", "PAYSYS", 1)
        Exec("DELETE FROM SysLogCreditCardTerminal")
        NewSale(25.5D)
        Dim linesAfterFailure = -1, settledAfterFailure = -1, sent As String = Nothing
        ' The terminal's reply to a sale: card, expiry, status 00, approval code, RRN, trace, batch, host, TID, MID, AID, TC, name, card type.
        Dim approved = "R200" & "5123XXXXXXXX1234".PadRight(19) & "2812" & "00" & "AP1234" & "RRN000000001" & "000045" & "000007" & "CP" &
            "TID00001" & "MID000000000001" & "".PadRight(14) & "".PadRight(16) & "CARD HOLDER".PadRight(26) & "02"
        Try
            ' With no Terminal function set, the first PAYSYS tender fails. The step records the
            ' state and installs a terminal that keeps the command and approves, and then the
            ' second tender succeeds.
            Pay(Tender("PAYSYS", ""),
                Sub(screen)
                    linesAfterFailure = screen.FNBDataSet.AcCSMPayment.Rows.Count
                    settledAfterFailure = Query("SELECT 1 FROM AcCSMPaymentSettle").Rows.Count
                    PayECRx32.ECR.Terminal = Function(command)
                                                 sent = command
                                                 Return approved
                                             End Function
                End Sub,
                Tender("PAYSYS", ""))
        Finally
            ' Cleared even on failure, so no later test gets this terminal.
            PayECRx32.ECR.Terminal = Nothing
        End Try
        Assert.Contains("No terminal connected.", mDialogs)
        Assert.Equal(0, linesAfterFailure)
        Assert.Equal(0, settledAfterFailure)
        ' The command starts with C200CP and then 000000002550, the 25.50 total written without
        ' its decimal point as twelve digits.
        Assert.StartsWith("C200CP000000002550", sent)
        Dim s = Saved()
        Assert.Equal("C", s.Sale.Rows.Cast(Of DataRow).Single()("Status"))
        Dim docNo = s.Sale.Rows(0)("DocumentNo")
        Assert.Equal({"PAYSYS", "25.50"}, {s.Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode").ToString(), CDec(s.Lines.Rows(0)("Amount")).ToString("0.00")})
        Dim settle = Query("SELECT ApprovalCode, Amount, MID, TID FROM AcCSMPaymentSettle WHERE DocumentNo = @p0", docNo).Rows.Cast(Of DataRow).Single()
        Assert.Equal({"AP1234", "25.50", "MID000000000001", "TID00001"}, {settle("ApprovalCode").ToString(), CDec(settle("Amount")).ToString("0.00"), settle("MID").ToString(), settle("TID").ToString()})
        ' The terminal exchange was logged under the sale's number.
        Assert.NotEmpty(Query("SELECT 1 FROM SysLogCreditCardTerminal WHERE DocumentNo = @p0", docNo).Rows)
    End Sub

    <Fact>
    Public Sub CardTerminalSaleApprovedWithAShortAppTransactionIdIsSaved()
        AddPaymentType("PAYSYS", "PAYSYS", 1)
        NewSale(8D)
        ' An approved reply that carries the 16-character MAH transaction ID and a 4-character app transaction ID.
        Dim approved = "R200" & "5123XXXXXXXX1234".PadRight(19) & "2812" & "00" & "AP5678" & "RRN000000002" & "000046" & "000007" & "CP" &
            "TID00001" & "MID000000000001" & "".PadRight(14) & "".PadRight(16) & "CARD HOLDER".PadRight(26) & "02" & "MAH0000000000001" & "APP1"
        ' Every command gets this reply.
        PayECRx32.ECR.Terminal = Function(command) approved
        Try
            Pay(Tender("PAYSYS", ""))
        Finally
            PayECRx32.ECR.Terminal = Nothing
        End Try
        Assert.Equal("PAYSYS", Saved().Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode"))
    End Sub

    <Fact>
    Public Sub IPay88ScanPaymentIsDeclinedUntilTheGatewayPaysAndTheUnifiedScanRoutesOtherCodesToIt()
        AddPaymentType("IPAY88", "IPAY88", 1)
        AddPaymentType("88ALL", "88UNIFIED", 2)
        ' The merchant key is stored encrypted with the program's own routine.
        Exec("DELETE FROM AciPay88Setting; INSERT INTO AciPay88Setting (MerchantID, MerchantKey, IsSandBox, EntryDate) VALUES ('M0088', @p0, 'N', @p1)", FuncLib.EncryptData("key88"), Date.Now)
        Exec("DELETE FROM AcBoostPaymentSetting; INSERT INTO AcBoostPaymentSetting (APIToken, MerchantID, OutletID, IsSandBox, EntryDate) VALUES ('token', 'M100', 'O1', 'N', @p0)", Date.Now)
        NewSale(40D)
        Dim linesAfterDecline = -1
        Dim requests As New List(Of String)
        ' Every request to this gateway gets the same approval, with transaction T8801.
        Dim gateway = StartGateway("{""Status"":""1"",""TransId"":""T8801"",""AuthCode"":""A1""}", requests)
        ' Kept so the shared gateway address can be put back in Finally.
        Dim defaultUrl = iPay88API.ApiUrl.GatewayService_URL
        Try
            ' Nothing answers at the gateway's own address: the scan is declined.
            Pay(Tender("IPAY88", "15"),
                Sub(screen)
                    linesAfterDecline = screen.FNBDataSet.AcCSMPayment.Rows.Count
                    iPay88API.ApiUrl.GatewayService_URL = gateway.Prefixes.First() & "GatewayService"
                End Sub,
                Tender("IPAY88", "15"),
                Tender("88ALL", ""))
        Finally
            iPay88API.ApiUrl.GatewayService_URL = defaultUrl
            gateway.Stop()
        End Try
        ' The decline came from the first scan, made before the address was moved.
        Assert.Contains(mDialogs, Function(d) d.StartsWith("Payment not successful. iPay88 gateway did not answer."))
        Assert.Equal(0, linesAfterDecline)
        ' Only the two scans after the move reached the gateway. Both carry the code the timer
        ' scanned.
        Assert.Equal(2, requests.Count)
        Assert.All(requests, Sub(r) Assert.Contains("""BarcodeNo"":""112233445566""", r))
        Dim s = Saved()
        Assert.Equal("C", s.Sale.Rows.Cast(Of DataRow).Single()("Status"))
        Assert.Equal({"IPAY88", "88ALL"}, s.Lines.Rows.Cast(Of DataRow).Select(Function(r) r("AcPaymentCode").ToString()).ToArray())
        Dim settled = Query("SELECT AcPaymentCode, Amount, ApprovalCode, MerchantId FROM AcCSMPaymentSettle WHERE DocumentNo = @p0 ORDER BY Amount", s.Sale.Rows(0)("DocumentNo")).Rows.Cast(Of DataRow)
        ' Ordered by amount: 15 on IPAY88 and 25 on 88ALL, both under T8801 and merchant M0088.
        Assert.Equal({"IPAY88 15.00 T8801 M0088", "88ALL 25.00 T8801 M0088"}, settled.Select(Function(r) String.Join(" ", r("AcPaymentCode"), CDec(r("Amount")).ToString("0.00"), r("ApprovalCode"), r("MerchantId"))).ToArray())
    End Sub

    <Fact>
    Public Sub SarawakPayScanIsDeclinedUntilTheWalletPaysThenSettledAndLogged()
        AddPaymentType("SARAWAKPAY", "SARAWAKPAY", 1)
        ' The setting row's columns are given by position.
        Exec("DELETE FROM AcSarawakPayPaymentSetting; INSERT INTO AcSarawakPayPaymentSetting VALUES ('SPM01', 'http://127.0.0.1:9', 'Y', 'merchant-key', 'wallet-key')")
        Exec("DELETE FROM SysLogEWalletTrx")
        NewSale(12D)
        Dim linesAfterDecline = -1
        Try
            ' The first tender is declined because Approve is False. The step turns approval on,
            ' and the second tender is settled.
            Pay(Tender("SARAWAKPAY", ""),
                Sub(screen)
                    linesAfterDecline = screen.FNBDataSet.AcCSMPayment.Rows.Count
                    SarawakPayAPI.SarawakPayManager.Approve = True
                End Sub,
                Tender("SARAWAKPAY", ""))
        Finally
            ' Turned off even on failure, so later SarawakPay tests start with declines.
            SarawakPayAPI.SarawakPayManager.Approve = False
        End Try
        Assert.Contains("Communication Failed: The payment was declined.", mDialogs)
        Assert.Equal(0, linesAfterDecline)
        Dim s = Saved()
        Assert.Equal("C", s.Sale.Rows.Cast(Of DataRow).Single()("Status"))
        Assert.Equal("SARAWAKPAY", s.Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode"))
        Dim settle = Query("SELECT Amount, MerchantId, PaymentVendor FROM AcCSMPaymentSettle WHERE DocumentNo = @p0", s.Sale.Rows(0)("DocumentNo")).Rows.Cast(Of DataRow).Single()
        ' The settlement records the 12.00 total, the merchant ID from the setting, and the vendor
        ' name.
        Assert.Equal({"12.00", "SPM01", "SARAWAKPAY"}, {CDec(settle("Amount")).ToString("0.00"), settle("MerchantId").ToString(), settle("PaymentVendor").ToString()})
        ' The wallet's response was logged.
        Assert.NotEmpty(Query("SELECT 1 FROM SysLogEWalletTrx WHERE LogInfo = 'SarawakPay Payment Response'").Rows)
    End Sub

    <Fact>
    Public Sub WeChatPayIsDeclinedUntilTheGatewayApprovesThenSettled()
        AddPaymentType("WECHAT", "WECHAT", 1)
        ' The secret is stored encrypted. STORE9 is the store the settlement is expected to carry.
        Exec("DELETE FROM ACWeChatPaymentSetting; INSERT INTO ACWeChatPaymentSetting VALUES ('RMC01', @p0, 'token', 'refresh', 'private-key', 'STORE9', 'Y')", FuncLib.EncryptData("secret"))
        NewSale(9.9D)
        Dim linesAfterDecline = -1
        Try
            ' The same decline-then-approve sequence as the other wallet tests.
            Pay(Tender("WECHAT", ""),
                Sub(screen)
                    linesAfterDecline = screen.FNBDataSet.AcCSMPayment.Rows.Count
                    RevenueMonsterSDK.RMManager.Approve = True
                End Sub,
                Tender("WECHAT", ""))
        Finally
            RevenueMonsterSDK.RMManager.Approve = False
        End Try
        Assert.Contains(mDialogs, Function(d) d.Contains("Error Message: The payment was declined."))
        Assert.Equal(0, linesAfterDecline)
        Dim s = Saved()
        Assert.Equal("C", s.Sale.Rows.Cast(Of DataRow).Single()("Status"))
        Assert.Equal("WECHAT", s.Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode"))
        Dim settle = Query("SELECT AcPaymentCode, Amount, MerchantId, CardNo FROM AcCSMPaymentSettle WHERE DocumentNo = @p0", s.Sale.Rows(0)("DocumentNo")).Rows.Cast(Of DataRow).Single()
        ' The settlement's card number is set to WECHATPAY.
        Assert.Equal({"WECHAT", "9.90", "STORE9", "WECHATPAY"}, {settle("AcPaymentCode").ToString(), CDec(settle("Amount")).ToString("0.00"), settle("MerchantId").ToString(), settle("CardNo").ToString()})
    End Sub

    <Fact>
    Public Sub RazerEWalletButtonOpensItsScreenAndAnUnansweredScanAddsNoLine()
        AddPaymentType("RAZER", "RAZEREWALL", 1)
        ' The store for this terminal, with its merchant key encrypted.
        Exec("DELETE FROM AcRazerEWalletStore; INSERT INTO AcRazerEWalletStore (AcTerminalID, MerchantID, MerchantKey, MerchantAppCode, ServiceUrlProduction, ServiceUrlProduction2, IsActive) " &
             "VALUES (@p0, 'M1', @p1, 'APP1', 'http://127.0.0.1:9', 'http://127.0.0.1:9', 'Y')", DefaultSetting.sTerminal, FuncLib.EncryptData("key"))
        NewSale(7.5D)
        Pay(Tender("RAZER", ""))
        ' The Razer screen showed the sale's 7.50.
        Assert.Contains("E-wallet 7.50", mDialogs)
        Assert.Equal(0, Saved().Sale.Rows.Count)
        Assert.Equal(0, Saved().Lines.Rows.Count)
    End Sub

    <Fact>
    Public Sub TouchNGoCardTooLowOnTheReaderIsDeclinedAndAnotherCardPaysTheSale()
        AddPaymentType("TNG", "TOUCHNGO", 1)
        ' Reader port, access code and terminal ID for this terminal.
        Exec("UPDATE SysTerminalSetting SET TouchNGoPortName = 'COM8', TouchNGoAccessCode = 'A1', TouchNGoTerminalID = 'TNG00001' WHERE Terminal = @p0", DefaultSetting.sTerminal)
        ' The reader on the port, with a card of 5.00 on it.
        Dim device = TouchPosDatabase.StartReader("TNGReader", "COM8", "6014000000001234 5")
        Dim declined As String = Nothing
        ' Until the screen has taken the reader's answer.
        Dim answered = Sub(screen As frmPayment)
                           Dim until = Date.Now.AddSeconds(10)
                           While screen.WaitReplyTimer.Enabled AndAlso Date.Now < until
                               Application.DoEvents()
                           End While
                       End Sub
        Try
            Assert.StartsWith("ready", device.StandardOutput.ReadLine())
            NewSale(11D)
            ' The first TNG tender meets the 5.00 card on an 11.00 sale. The step keeps the
            ' decline shown on the process screen, closes it, and puts a 20.00 card on the reader.
            ' The second tender then pays.
            Pay(Tender("TNG", ""), answered,
                Sub(screen)
                    declined = TouchFNB.My.MyProject.Forms.frmProcess.ProgressPanel.Description
                    TouchFNB.My.MyProject.Forms.frmProcess.Close()
                    ' Tells the reader to present the second card.
                    device.StandardInput.WriteLine("card 6014000000005678 20")
                    ' Waits for the reader's reply to that command before going on.
                    device.StandardOutput.ReadLine()
                End Sub, Tender("TNG", ""), answered)
        Finally
            device.StandardInput.Close()
            If Not device.WaitForExit(3000) Then device.Kill()
        End Try
        ' The decline shown was the reader's insufficient-balance answer.
        Assert.EndsWith("Insufficient purse", declined)
        Dim s = Saved()
        Assert.Equal("C", s.Sale.Rows.Cast(Of DataRow).Single()("Status"))
        Dim line = s.Lines.Rows.Cast(Of DataRow).Single()
        Assert.Equal({"TNG", "11.00"}, {line("AcPaymentCode").ToString(), CDec(line("Amount")).ToString("0.00")})
        ' The settlement holds the second card's number with 00 in front.
        Assert.Equal("006014000000005678", Query("SELECT CardNo FROM AcCSMPaymentSettle").Rows.Cast(Of DataRow).Single()(0))
    End Sub

    <Fact>
    Public Sub TouchNGoOnATerminalWhoseReaderIsNotSetUpSaysSoAndPaysNothing()
        AddPaymentType("TNG", "TOUCHNGO", 1)
        NewSale(11D)
        ' A terminal row as a first start makes it, with no reader settings.
        Dim terminal = DefaultSetting.sTerminal
        ' A terminal row with only its name, like the one a first start makes.
        Exec("INSERT INTO SysTerminalSetting (Terminal) VALUES ('TILL2')")
        ' Swapped for this payment only and restored in Finally, so later tests use their own
        ' terminal again.
        DefaultSetting.sTerminal = "TILL2"
        Try
            Pay(Tender("TNG", ""))
        Finally
            DefaultSetting.sTerminal = terminal
        End Try
        ' Both lines of the message, joined by a line feed, appear in one box.
        Assert.Contains("TouchNGo TerminalID or Access Code is Blank." & vbLf & "TouchNGO Check Balance Failed.", mDialogs)
        ' No line was added for the terminal with no reader set up.
        Assert.Equal(0, Saved().Lines.Rows.Count)
    End Sub

    <Fact>
    Public Sub CreditSaleIsOfferedOnlyToACreditCustomerAndSavedAsAnInvoiceWithoutPayment()
        AddPaymentType("CASH", "CASH", 1)
        ' Credit sales are enabled, and earlier invoices are removed.
        Exec("UPDATE SysSetting SET IsEnableCreditSales = 'Y'; DELETE FROM AcCIM; DELETE FROM AcCID")
        ' Invoices are numbered from 500, so the first is IV500 and the counter goes to 501.
        Exec("INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) VALUES (@p0, 'IV', 'ARINV', 500)", DefaultSetting.sTerminal)
        ' The defaults are reloaded so the new setting is read.
        DefaultSetting.DefaultValue()
        ' Starts True, so the assertion fails if the step never ran.
        Dim offeredWithoutCredit = True
        Try
            NewSale(45D)
            ' The default customer does not yet allow credit sales, so the button is hidden. The
            ' screen is cancelled after the step.
            Pay(Sub(screen) offeredWithoutCredit = screen.btnCreditSales.Visible)
            Exec("UPDATE AcCard SET IsAllowCreditSalesForPOS = 'Y' WHERE Code = @p0", DefaultSetting.sDefaultCardId)
            NewSale(45D)
            ' The credit sale's question is answered Yes by the timer.
            Pay(Sub(screen) screen.btnCreditSales.PerformClick())
        Finally
            ' Both settings are put back even on failure, and the defaults are reloaded.
            Exec("UPDATE SysSetting SET IsEnableCreditSales = 'N'; UPDATE AcCard SET IsAllowCreditSalesForPOS = 'N'")
            DefaultSetting.DefaultValue()
        End Try
        Assert.False(offeredWithoutCredit)
        Assert.Contains(mDialogs, Function(d) d.Contains("treat this transaction as Credit Sales"))
        ' A credit sale is kept as an invoice with its lines, not as a cash sale.
        Dim invoice = Query("SELECT DocumentNo, Status, Cash FROM AcCIM").Rows.Cast(Of DataRow).Single()
        ' The invoice is saved as completed, with nothing paid in cash.
        Assert.Equal({"IV500", "C", "0.00"}, {invoice("DocumentNo").ToString(), invoice("Status").ToString(), CDec(invoice("Cash")).ToString("0.00")})
        Assert.Equal("RICE", Query("SELECT StockID FROM AcCID WHERE DocumentNo = 'IV500'").Rows.Cast(Of DataRow).Single()(0))
        Assert.Equal(501, CInt(Query("SELECT LastNumber FROM SysDocNo WHERE DocumentType = 'ARINV'").Rows(0)(0)))
        Dim s = Saved()
        ' The credit sale left no cash sale and no payment line.
        Assert.Equal(0, s.Sale.Rows.Count)
        Assert.Equal(0, s.Lines.Rows.Count)
    End Sub

    <Fact>
    Public Sub SarawakPayCountdownIsShownFromTheScreensOwnThread()
        AddPaymentType("SARAWAKPAY", "SARAWAKPAY", 1)
        Exec("DELETE FROM AcSarawakPayPaymentSetting; INSERT INTO AcSarawakPayPaymentSetting VALUES ('SPM01', 'http://127.0.0.1:9', 'Y', 'merchant-key', 'wallet-key')")
        NewSale(8D)
        ' Controls touched from another thread than their own then fail, as under a debugger.
        Control.CheckForIllegalCrossThreadCalls = True
        ' The wallet approves the first scan.
        SarawakPayAPI.SarawakPayManager.Approve = True
        Try
            Pay(Tender("SARAWAKPAY", ""))
        Finally
            SarawakPayAPI.SarawakPayManager.Approve = False
            ' Turned off again even on failure, so other tests run as before.
            Control.CheckForIllegalCrossThreadCalls = False
        End Try
        Assert.DoesNotContain(mDialogs, Function(d) d.Contains("Cross-thread"))
        Dim s = Saved()
        Assert.Equal("C", s.Sale.Rows.Cast(Of DataRow).Single()("Status"))
        Assert.Equal("SARAWAKPAY", s.Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode"))
    End Sub

    <Fact>
    Public Sub CardTerminalSaleTakenWithNoPaymentTypeChosenIsSettledAndAddedAsPaySys()
        AddPaymentType("PAYSYS", "PAYSYS", 1)
        NewSale(25.5D)
        Dim approved = "R200" & "5123XXXXXXXX1234".PadRight(19) & "2812" & "00" & "AP1234" & "RRN000000001" & "000045" & "000007" & "CP" &
            "TID00001" & "MID000000000001" & "".PadRight(14) & "".PadRight(16) & "CARD HOLDER".PadRight(26) & "02"
        PayECRx32.ECR.Terminal = Function(command) approved
        Try
            ' The terminal sale is taken before any payment type is chosen on the screen.
            Pay(Sub(screen)
                    screen.txtPaymentAmount.Text = "25.50"
                    ' The private terminal routine is invoked directly, with no payment type
                    ' chosen on the screen.
                    screen.GetType().GetMethod("PaySysPayment", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(screen, Nothing)
                End Sub)
        Finally
            PayECRx32.ECR.Terminal = Nothing
        End Try
        Assert.Equal("PAYSYS", Saved().Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode"))
        ' The settlement of the approved terminal sale is filed under PAYSYS.
        Assert.Equal("PAYSYS", Query("SELECT AcPaymentCode FROM AcCSMPaymentSettle WHERE ApprovalCode = 'AP1234'").Rows.Cast(Of DataRow).Single()(0))
    End Sub

    <Fact>
    Public Sub StaffMealPaymentThatFailsAfterASavedLineWasDeletedIsReported()
        AddPaymentType("CASH", "CASH", 1)
        ' Numbering for staff meals.
        Exec("INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) VALUES (@p0, 'STF', 'STF', 1)", DefaultSetting.sTerminal)
        NewSale(12.3D)
        ' Cash of 5 on 12.3 is saved and deleted. The staff meal payment is then run through the
        ' private Payment(PaymentTypeButton) overload, with no button.
        Pay(Tender("CASH", "5"),
            DeleteSavedLine(),
            Sub(screen)
                ' The staff meal is paid with a password that no staff holds.
                screen.txtCardNo2.Text = "0000"
                ' GetMethod picks the overload taking one PaymentTypeButton.
                screen.GetType().GetMethod("Payment", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(PaymentTypeButton)}, Nothing).Invoke(screen, {Nothing})
            End Sub)
        ' The failure is reported with the method's own signature in front of the message.
        Assert.Contains(mDialogs, Function(d) d.StartsWith("Payment(ByVal payment As PaymentTypeButton) - "))
    End Sub

    <Fact>
    Public Sub PaymentThatFailsAfterASavedLineWasDeletedIsReported()
        AddPaymentType("CASH", "CASH", 1)
        NewSale(12.3D)
        Pay(Tender("CASH", "5"),
            DeleteSavedLine(),
            Sub(screen)
                ' The server cannot be reached when the payment lines are saved.
                Dim conn = screen.AcCSMPaymentTableAdapter.Connection
                ' Nothing listens on the free port, and the 2-second timeout makes the save fail
                ' quickly. The screen's own connection is put back in Finally.
                screen.AcCSMPaymentTableAdapter.Connection = New SqlConnection("Data Source=127.0.0.1," & TouchPosDatabase.FreePort() & ";Initial Catalog=TouchPOS;User ID=sa;Password=sa;Connect Timeout=2")
                Try
                    ' Type.EmptyTypes picks the overload with no parameters.
                    screen.GetType().GetMethod("Payment", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, Type.EmptyTypes, Nothing).Invoke(screen, Nothing)
                Finally
                    screen.AcCSMPaymentTableAdapter.Connection = conn
                End Try
            End Sub)
        ' The failure is reported under the parameterless method's name.
        Assert.Contains(mDialogs, Function(d) d.StartsWith("Payment() - "))
    End Sub

    <Fact>
    Public Sub SavedLineDeletedOnThePaymentScreenLeavesTheSaleToBePaidInFull()
        AddPaymentType("CASH", "CASH", 1)
        NewSale(12.3D)
        ' After the saved 5 is deleted, the 20 in cash alone covers 12.3.
        Pay(Tender("CASH", "5"),
            DeleteSavedLine(),
            Tender("CASH", "20"))
        Dim s = Saved()
        Assert.Equal("C", s.Sale.Rows.Cast(Of DataRow).Single()("Status"))
        ' Only the 20 line remains.
        Assert.Equal(20D, CDec(s.Lines.Rows.Cast(Of DataRow).Single()("Amount")))
    End Sub

    <Fact>
    Public Sub RefundOfABillWithABankChargeTakesTheChargeIntoItsNetAmountWithCentRounding()
        AddPaymentType("CASH", "CASH", 1)
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        ' A refund of a 20.00 bill as a negative sale.
        Dim sale = NewSale(-20D)
        ' A bank charge of -1.5 on card, referring to receipt CS099.
        sale("RefundReceiptNo") = "CS099" : sale("BankCharges") = -1.5D : sale("BankChargesType") = "Card"
        ' Cent rounding is on. -21.5 is already whole cents, so rounding leaves it unchanged.
        DefaultSetting.sIsRoundCent = "Y"
        main.bRefund = True
        Dim netAmount = 0D
        Try
            ' The step only reads the screen's net amount. The screen is then cancelled.
            Pay(Sub(screen) netAmount = screen.mNetAmount)
        Finally
            main.bRefund = False
            ' Restores the rounding setting the test changed.
            DefaultSetting.DefaultValue()
        End Try
        ' -20 plus the -1.5 charge gives -21.5.
        Assert.Equal(-21.5D, netAmount)
    End Sub

    <Fact>
    Public Sub PaidScreenClosesWhenItsCountdownRunsOutAndStopsCounting()
        AddPaymentType("CASH", "CASH", 1)
        ' The paid screen counts down to close itself. The tick leaves a screen in that state
        ' alone.
        DefaultSetting.sIsPayClose = "Y"
        NewSale(12.3D)
        Dim paid As frmPayment = Nothing
        Try
            ' The paid screen counts down from its last second, and closes on the next tick.
            Pay(Tender("CASH", "20"), Sub(screen)
                                          paid = screen
                                          GetType(frmPayment).GetField("iTimer", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(screen, 0)
                                      End Sub)
        Finally
            ' Reloaded so the close-after-pay setting goes back to its stored value.
            DefaultSetting.DefaultValue()
        End Try
        Assert.Equal("C", Saved().Sale.Rows.Cast(Of DataRow).Single()("Status"))
        ' The screen closed itself after its countdown ran out.
        Assert.True(paid.IsDisposed)
        ' Its close timer stopped once it closed.
        Assert.False(paid.TimerClose.Enabled)
        Assert.True(TouchFNB.My.MyProject.Forms.frmMain.Enabled)
    End Sub

    <Fact>
    Public Sub DuitNowQrTokenIsAskedOfTheGatewayTheActiveStoreNames()
        Dim requests As New List(Of String)
        ' The gateway returns token T1 to any request.
        Dim gateway = StartGateway("{""payload"":{""jwtAccessToken"":""T1""}}", requests)
        Try
            ' The active store's base address is the gateway's prefix, with the token endpoint
            ' api/token.
            Exec("DELETE FROM AcSPPStore; INSERT INTO AcSPPStore (IsActive, SPPAPIBaseUrl, SPPGetTokenEndPoint) VALUES ('Y', @p0, 'api/token')", gateway.Prefixes.Single())
            ' The client secret is stored encrypted with the library's triple DES key and IV.
            Exec("INSERT INTO AcSPPRHBDuitNowUser (IsActive, SPPClientID, SPPClientSecret) VALUES ('Y', 'C1', @p0)",
                 New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(SmartAccLibrary.SmartAccSecureKey.SmartTripleDesKey, SmartAccLibrary.SmartAccSecureKey.SmartTripleDesIV).Encrypt("secret"))
            Dim spp As New SmartSPPManager
            ' Asks for a token for receipt CS101 and gets True.
            Assert.True(spp.GetToken("CS101"))
            Assert.Equal("T1", spp.BearerToken)
            ' Only one request was made, to /api/token.
            Assert.StartsWith("/api/token ", requests.Single())
        Finally
            gateway.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub DepositRefundLeavesAFixedValueVoucherUnclickable()
        AddPaymentType("VC10", "VOUCHER", 1)
        ' A fixed value of 10 is set on every payment type.
        Exec("UPDATE AcPayment SET PaymentValue = 10")
        ' A 5.00 deposit on a 20.00 sale.
        NewSale(20D)("Deposit") = 5D
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        Dim enabled = True
        ' Deposit refund mode, cleared again in Finally.
        main.bIsRefundDeposit = True
        Try
            ' Reads whether the only button can be pressed.
            Pay(Sub(screen) enabled = screen.pnlPaymentType.Controls.OfType(Of PaymentTypeButton)().Single().Enabled)
        Finally
            main.bIsRefundDeposit = False
        End Try
        Assert.False(enabled)
    End Sub

    <Fact>
    Public Sub CardTerminalWalletRefundReplyIsReadFieldByField()
        ' The wallet refund reply, with the three IDs each padded to 40 characters.
        Dim reply = "G203" & "00" & "000045" & "000007" & "GH" & "TID00001" & "MID000000000001" & "TRX1".PadRight(40) & "APP1".PadRight(40) & "CUST1".PadRight(40)
        PayECRx32.ECR.Terminal = Function(command) reply
        Try
            ' Refund of 12.5 for receipt CS100, with GH.
            Dim refund = New C203RefundTransactionECRRequest(New PayECRx32.ECR).DoRequest(12.5D, "GH", "CS100")
            ' The padded IDs are trimmed before they are compared.
            Assert.Equal({"MID000000000001", "TRX1", "APP1", "CUST1"}, {refund.Mid, refund.MAHTrxID.Trim, refund.AppTrxID.Trim, refund.CustomerID.Trim})
        Finally
            PayECRx32.ECR.Terminal = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub SarawakPayConfirmationCancelledDuringItsCountdownStopsItsQueryCountdown()
        Exec("DELETE FROM AcSarawakPayPaymentSetting; INSERT INTO AcSarawakPayPaymentSetting VALUES ('SPM01', 'http://127.0.0.1:9', 'Y', 'merchant-key', 'wallet-key')")
        Exec("DELETE FROM SysLogEWalletTrx")
        ' The cashier presses Cancel on the confirmation screen as soon as it is up.
        Dim canceller As New Timer With {.Interval = 100}
        Dim wait As frmSarawakPayPaymentWaitConfirmation = Nothing
        AddHandler canceller.Tick, Sub()
                                       ' Kept in the outer variable, so the assertion can read the
                                       ' closed screen's countdown afterwards.
                                       wait = Application.OpenForms.OfType(Of frmSarawakPayPaymentWaitConfirmation)().FirstOrDefault()
                                       If wait IsNot Nothing AndAlso wait.Visible Then
                                           ' Stopped first, so Cancel is pressed only once.
                                           canceller.Stop()
                                           wait.btn_Cancel.PerformClick()
                                       End If
                                   End Sub
        ' The wallet approves, so the order is paid by the time Cancel asks for it to be
        ' cancelled.
        SarawakPayAPI.SarawakPayManager.Approve = True
        Try
            ' The SarawakPay screen is shown on its own, without the payment screen, for 5.
            Using sarawak As New frmSarawakPay With {.ReqTransactionAmount = 5}
                sarawak.Show()
                sarawak.txtBarcode.Text = "112233445566"
                canceller.Start()
                sarawak.btnPayment.PerformClick()
                ' Pumps messages for up to 10 seconds until Payment is enabled again.
                Dim until = Date.Now.AddSeconds(10)
                While Not sarawak.btnPayment.Enabled AndAlso Date.Now < until
                    Application.DoEvents()
                End While
            End Using
        Finally
            ' Stopped even if the screen never came up.
            canceller.Stop()
            SarawakPayAPI.SarawakPayManager.Approve = False
        End Try
        ' The cancel was refused because the order was already paid.
        Assert.Contains("Unable to cancel order: The order is paid.", mDialogs)
        ' The closed confirmation screen's query countdown no longer runs.
        Assert.False(QueryCountdownRuns(wait))
    End Sub

    <Fact>
    Public Sub SarawakPayTimeoutCancelThatFailsIsReported()
        ' No SarawakPay setting, so a cancel cannot load one.
        Exec("DELETE FROM AcSarawakPayPaymentSetting")
        Using sarawak As New frmSarawakPay
            sarawak.Show()
            ' The create-order countdown runs out; the cancel it sends cannot load the SarawakPay setting.
            sarawak.GetType().GetMethod("PaymentCommuniationTimer_Elapsed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sarawak, Nothing)
            Dim until = Date.Now.AddSeconds(5)
            ' Pumps messages for up to 5 seconds until a box has been recorded.
            While mDialogs.Count = 0 AndAlso Date.Now < until
                Application.DoEvents()
            End While
        End Using
        ' The failed cancel is reported with the exception's name.
        Assert.Contains(mDialogs, Function(d) d.Contains("NullReferenceException"))
    End Sub

    <Fact>
    Public Sub SarawakPayReplyThatComesAfterTheTimeoutGoesToNoConfirmation()
        Exec("DELETE FROM AcSarawakPayPaymentSetting; INSERT INTO AcSarawakPayPaymentSetting VALUES ('SPM01', 'http://127.0.0.1:9', 'Y', 'merchant-key', 'wallet-key')")
        ' Non-public instance members, used for the screen's and the countdown's fields.
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' While the wallet's order book is held, the create-order request stays in flight.
        Dim orders = GetType(SarawakPayAPI.SarawakPayManager).GetField("Orders", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        SarawakPayAPI.SarawakPayManager.Approve = True
        Try
            Using sarawak As New frmSarawakPay With {.ReqTransactionAmount = 5}
                sarawak.Show()
                sarawak.txtBarcode.Text = "112233445566"
                ' The create-order countdown, read before Payment is pressed.
                Dim countdown = sarawak.GetType().GetField("_CreateOrdertimer", flags).GetValue(sarawak)
                ' Holding the lock keeps the create-order request waiting until Exit below.
                Threading.Monitor.Enter(orders)
                Try
                    sarawak.btnPayment.PerformClick()
                    Dim until = Date.Now.AddSeconds(10)
                    ' Waits for up to 10 seconds until the countdown has started.
                    While Not CountdownRuns(countdown) AndAlso Date.Now < until
                        Application.DoEvents()
                    End While
                    ' The countdown runs out on its next tick.
                    GetType(SarawakPayTimer).GetField("_timeLeft", flags).SetValue(countdown, 1)
                    ' Waits until the timeout has re-enabled Payment.
                    While Not sarawak.btnPayment.Enabled AndAlso Date.Now < until
                        Application.DoEvents()
                    End While
                Finally
                    ' The lock is released even on failure, which lets the late reply through.
                    Threading.Monitor.Exit(orders)
                End Try
                ' Three seconds of pumping, for the late reply to arrive and be handled.
                Dim settle = Date.Now.AddSeconds(3)
                While Date.Now < settle
                    Application.DoEvents()
                End While
                ' The reply after the timeout did not mark the transaction as successful.
                Assert.False(sarawak.IsTransactionSuccess)
            End Using
        Finally
            SarawakPayAPI.SarawakPayManager.Approve = False
        End Try
    End Sub

    <Fact>
    Public Sub SarawakPayCancelThatCannotLoadTheSettingIsReportedAndTheScreenTakesInputAgain()
        Exec("DELETE FROM AcSarawakPayPaymentSetting; INSERT INTO AcSarawakPayPaymentSetting VALUES ('SPM01', 'http://127.0.0.1:9', 'Y', 'merchant-key', 'wallet-key')")
        Using sarawak As New frmSarawakPay With {.ReqTransactionAmount = 5}
            sarawak.Show()
            sarawak.txtBarcode.Text = "112233445566"
            ' Approval is off, so the order is declined.
            sarawak.btnPayment.PerformClick()
            Dim until = Date.Now.AddSeconds(10)
            ' Pumps messages for up to 10 seconds until Payment is enabled again.
            While Not sarawak.btnPayment.Enabled AndAlso Date.Now < until
                Application.DoEvents()
            End While
            ' The declined order is cancelled once the setting can no longer be read.
            Exec("DELETE FROM AcSarawakPayPaymentSetting")
            ' The private Cancel handler is invoked directly, with the Cancel button as sender.
            sarawak.GetType().GetMethod("btn_Cancel_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sarawak, {sarawak.btn_Cancel, EventArgs.Empty})
            ' Payment can be pressed again after the failed cancel.
            Assert.True(sarawak.btnPayment.Enabled)
        End Using
        Assert.Contains(mDialogs, Function(d) d.Contains("NullReferenceException"))
    End Sub

    <Fact>
    Public Sub SarawakPayRefundConfirmationCancelledDuringItsCountdownStopsItsQueryCountdown()
        Exec("DELETE FROM AcSarawakPayPaymentSetting; INSERT INTO AcSarawakPayPaymentSetting VALUES ('SPM01', 'http://127.0.0.1:9', 'Y', 'merchant-key', 'wallet-key')")
        ' A refund confirmation for order CS100o0001 and flow FLOW1, with the setting read from
        ' the database.
        Using wait As New frmSarawakPayRefundWaitConfirmation("CS100o0001", "FLOW1", New SarawakPaySetting(frmLogin.ConnectionString).GetRecord())
            ' The cashier presses Cancel as soon as the screen is up.
            Dim canceller As New Timer With {.Interval = 100}
            AddHandler canceller.Tick, Sub()
                                           ' Stopped first, so Cancel is pressed only once.
                                           canceller.Stop()
                                           wait.btn_Cancel.PerformClick()
                                       End Sub
            canceller.Start()
            ' Returns once Cancel has closed the screen.
            wait.ShowDialog()
            ' The wallet has no such order to cancel.
            Assert.Contains("Unable to cancel order: No such order.", mDialogs)
            ' The query countdown stopped with the screen.
            Assert.False(QueryCountdownRuns(wait))
        End Using
    End Sub
End Class
