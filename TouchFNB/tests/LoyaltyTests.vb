Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Sockets
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports TouchFNB
Imports Xunit

''' <summary>The TouchPOS database (SQL Server stand-in, from the schema) and the InCard and Razer Merchant
''' Services stand-ins, with the settings that point the program at them; the bill on frmMain is the
''' program's own new bill (frmMain.AddNew).</summary>
Public Class LoyaltyFixture
    Implements IDisposable

    Public ReadOnly InCard As New Global.InCardServer
    Public ReadOnly Rms As Global.RazerRMSServer
    Public Const RmsKey As String = "MDEyMzQ1Njc4OWFi", RmsVector As String = "dmVjdG9yMTI="

    Public Sub New()
        TouchPosDatabase.Use()
        DefaultSetting.sTerminal = FuncLib.OpenSql("Select Terminal From SysTerminalSetting").Rows(0)(0).ToString

        Dim inCardPort = FreePort(), rmsPort = FreePort()
        InCard.Start(inCardPort)
        ' 15 is the wallet the reload tests draw on: one DIGI10 reservation leaves 5, which the
        ' stock request test asserts, too little for a second DIGI10.
        Rms = New Global.RazerRMSServer(RmsKey, RmsVector, 15D)
        Rms.Products("DIGI10") = 10D
        Rms.Start(rmsPort)
        Sql("Update SysSetting Set InCardServer = 0, InCardAPIEndPointUrl = @Url", "@Url", $"http://127.0.0.1:{inCardPort}/")
        Sql("Insert Into AcRazerRMSStore (AcRazerRMSStoreID, AcTerminalID, MerchantID, MerchantTerminalID, MerchantKey, MerchantVectorKey, IsSandBox, ServiceUrlSandbox, IsActive) " &
            "Values ('S1', @Terminal, 'M1', 'T1', @Key, @Vector, 'Y', @Url, 'Y')",
            "@Terminal", DefaultSetting.sTerminal, "@Key", FuncLib.EncryptData(RmsKey), "@Vector", FuncLib.EncryptData(RmsVector), "@Url", $"http://127.0.0.1:{rmsPort}")
        ' This gives the terminal's ARCSH documents a numbering row starting from 7000 before the
        ' new bill is created.
        Sql("Insert Into SysDocNo (Terminal, DocumentType, DocumentGroup, LastNumber) Values (@Terminal, 'ARCSH', 'CS', 7000)", "@Terminal", DefaultSetting.sTerminal)
        TouchFNB.My.MyProject.Forms.frmLogin.sCashier = "ADMIN"
        Dim shown = TouchPosDatabase.ClosingErrorDialogs(Sub()
                                                             DefaultSetting.DefaultValue()
                                                             TouchFNB.My.MyProject.Forms.frmMain.AddNew()
                                                         End Sub)
        ' Any error dialog during setup fails the fixture, and the failure message lists every
        ' SysLogTrxErr message so the cause is visible.
        Assert.True(shown.Count = 0, String.Join(";", FuncLib.OpenSql("Select ErrorMessage From SysLogTrxErr").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString)))
    End Sub

    ''' <summary>
    ''' nameValues is read in pairs: an even index holds a parameter name and the next index its
    ''' value, so an odd count runs past the end of the array. Each call opens and closes its own
    ''' connection on frmLogin.ConnectionString.
    ''' </summary>
    Public Shared Sub Sql(text As String, ParamArray nameValues As Object())
        Using cn As New SqlConnection(frmLogin.ConnectionString), cmd As New SqlCommand(text, cn)
            For i = 0 To nameValues.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(nameValues(i)), nameValues(i + 1))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        InCard.Stop()
        Rms.Stop()
    End Sub
End Class

''' <summary>The loyalty jobs through the program's own managers (SmartIncardManager, InCardSalesUpload,
''' SmartRMSManager) against the InCard and Razer Merchant Services stand-ins.</summary>
<Collection("TouchPOS database")>
Public Class LoyaltyTests
    Implements IClassFixture(Of LoyaltyFixture)

    Private ReadOnly F As LoyaltyFixture

    Public Sub New(fixture As LoyaltyFixture)
        F = fixture
    End Sub

    ''' <summary>A member on the InCard server with points and one voucher.</summary>
    Private Function Member(cardNo As String, points As Decimal) As Global.InCardMember
        ' Member replaces any entry under the same card number. Its one voucher, "V" plus the card
        ' number, is worth 5 with a minimum spend of 20, which the voucher test relies on.
        Dim m As New Global.InCardMember With {.CardNumber = cardNo, .Name = "Ali", .Mobile = "01" & cardNo, .Points = points}
        m.Vouchers.Add(New Global.InCardVoucher With {.VoucherNo = "V" & cardNo, .Value = 5D, .MinSpend = 20D})
        F.InCard.Members(cardNo) = m
        Return m
    End Function

    ''' <summary>The program's frmMain (its default instance), which holds the InCard session and the bill.</summary>
    Private Shared ReadOnly Property Main As frmMain
        Get
            ' This is the shared default instance, so every test sees the same InCard session
            ' (NewSmartInCard) and the same current bill (BSAccsm).
            Return TouchFNB.My.MyProject.Forms.frmMain
        End Get
    End Property

    ''' <summary>Day-first dates, as frmLogin sets them, and the business date as the sales screen's Load shows it.</summary>
    Private Shared Sub ReadyToSell()
        ' The current culture is cloned because its DateTimeFormat may be read-only, and setting
        ' ShortDatePattern on a read-only culture throws.
        Dim culture = CType(Threading.Thread.CurrentThread.CurrentCulture.Clone(), Globalization.CultureInfo)
        culture.DateTimeFormat.ShortDatePattern = "dd/MM/yyyy" : culture.DateTimeFormat.DateSeparator = "/"
        Threading.Thread.CurrentThread.CurrentCulture = culture
        Main.lblBusinessDate.Text = DefaultSetting.sBusinessCutOffDate.ToShortDateString
    End Sub

    Private Shared Function LoggedIn() As SmartIncardManager
        Dim sm As New SmartIncardManager
        ' DoLogin stores the session code on Main.NewSmartInCard, and an empty SesCode means the
        ' login failed.
        sm.DoLogin(Main.NewSmartInCard)
        Assert.NotEqual("", Main.NewSmartInCard.SesCode)
        Return sm
    End Function

    <Fact>
    Public Sub NewWalkInSaleShowsTheWalkInCardSoCaringIsOpen()
        Assert.Equal(DefaultSetting.sDefaultCardId, Main.lblcardName.Text)
        Assert.Equal("", Main.lblInCardId.Text)
    End Sub

    <Fact>
    Public Sub MemberIsFoundWithItsPointsAndAnUnknownCardIsReportedNotFound()
        Member("IC7001", 250D)
        Dim sm = LoggedIn()
        ' The search returns JSON, and the numeric balance 250D comes back as the string "250" in
        ' both MemberSearch and CheckBalance.
        Dim found = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(sm.MemberSearch("IC7001", "", "", 0, Date.MinValue))
        Assert.Equal("COMPLETE", found.Status)
        Assert.Equal(1D, CDec(found.TotalCard))
        Assert.Equal("250", found.CardMember(0).PtBal)
        Assert.Equal("250", CStr(JObject.Parse(sm.CheckBalance("IC7001", "", "2", 0))("balance")))

        Dim unknown = sm.MemberSearch("IC0000", "", "", 0, Date.MinValue)
        Using p As New frmIncardProcess
            ' The not-found reply is passed to the process screen directly, without showing the
            ' screen, and is checked through its status label and message box.
            p.ProcessJsonResult(unknown)
            Assert.Equal("FAIL", p.lblStatus.Text)
            Assert.Contains("Member Not Found", p.rtbMessage.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BalanceCheckShowsTheCardsPointsTheirValueAndItsCredit()
        Member("IC7010", 250D).Credit = 12.5D
        Using f As New frmInCardCheckBalance
            f.txtCardNo.Text = "IC7010"
            ' The click handler is private and is invoked by reflection. An empty list from
            ' ClosingErrorDialogs means no error dialog appeared during the check.
            Assert.Empty(TouchPosDatabase.ClosingErrorDialogs(Sub() f.GetType().GetMethod("btnCheckBalance_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.btnCheckBalance, EventArgs.Empty})))
            Assert.Equal({"250", "RM 2", "12.5"}, {f.lblPoints.Text, f.lblAmount.Text, f.lblCredit.Text})
        End Using
    End Sub

    <Fact>
    Public Sub VoucherIsVerifiedRedeemedOnceAndPointsBeyondTheBalanceAreRefused()
        Dim m = Member("IC7002", 100D)
        Dim sm = LoggedIn()
        Main.NewSmartInCard.CardNo = "IC7002"
        ' With the voucher's minimum spend of 20, a bill of 10 is refused and a bill of 30
        ' verifies at the voucher's value of 5. Redeeming marks it Redeemed, and a second
        ' redemption is refused even under another invoice number.
        Assert.Equal("Minimum Spend Not Met", CStr(JObject.Parse(sm.VerifyVoucher(Main.NewSmartInCard, "VIC7002", "INV-7002", 10D))("statusMsg")))
        Assert.Equal(5D, CDec(JObject.Parse(sm.VerifyVoucher(Main.NewSmartInCard, "VIC7002", "INV-7002", 30D))("voucherValue")))
        Assert.Equal("COMPLETE", CStr(JObject.Parse(sm.RedeemVoucher(Main.NewSmartInCard, "VIC7002", "INV-7002", 30D, ""))("Status")))
        Assert.True(m.Vouchers(0).Redeemed)
        Assert.Equal("Voucher Already Redeemed", CStr(JObject.Parse(sm.RedeemVoucher(Main.NewSmartInCard, "VIC7002", "INV-7003", 30D, ""))("statusMsg")))

        ' The member holds 100 points: 101 is refused and 60 is accepted, leaving 100 - 60 = 40.
        Assert.Equal("Insufficient Point Balance", CStr(JObject.Parse(sm.RedeemPoint(Main.NewSmartInCard, "INV-7004", "", 101D))("statusMsg")))
        Assert.Equal(40D, CDec(JObject.Parse(sm.RedeemPoint(Main.NewSmartInCard, "INV-7004", "", 60D))("PointBalance")))
    End Sub

    <Fact>
    Public Sub VoucherBookedFromABatchIsAwardedToTheMember()
        Member("IC7013", 0D)
        F.InCard.Batches("B1") = New Global.InCardVoucher With {.VoucherNo = "B1", .Value = 8D}
        Dim sm = LoggedIn()
        Main.NewSmartInCard.CardNo = "IC7013"
        ' FindNewVoucher books one voucher from batch B1 and returns a booking id and voucher
        ' codes. The first award with that booking id completes, and the code then verifies at the
        ' batch value of 8. A repeat award with the same booking id is refused.
        Dim found = JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response)(sm.FindNewVoucher(Main.NewSmartInCard, "B1", 1))
        Dim award = Function() JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response)(sm.AwardVoucher(Main.NewSmartInCard, "B1", found.batchBookingID, 1, 30D, "INV-7013"))
        Assert.Equal("COMPLETE", award().Status)
        Assert.Equal(8D, CDec(JObject.Parse(sm.VerifyVoucher(Main.NewSmartInCard, found.voucherCode(0), "INV-7014", 30D))("voucherValue")))
        Assert.Equal("Invalid Booking ID", award().statusMsg)
    End Sub

    <Fact>
    Public Sub StampsCollectedOnASaleAreRedeemedUpToTheirBalance()
        Member("IC7011", 0D)
        Dim sm = LoggedIn()
        Main.NewSmartInCard.CardNo = "IC7011"
        Dim stamps As New DataTable
        stamps.Columns.Add("StampID")
        stamps.Rows.Add("1")
        ' GetStamp collects 3 of stamp ID 1, giving a balance of 3. The stamps table carries the
        ' StampID column that ReadGetStampJson matches on. Redeeming 2 leaves 3 - 2 = 1, and a
        ' second redemption of 2 is refused.
        Assert.Equal(3, sm.ReadGetStampJson(sm.GetStamp(Main.NewSmartInCard, "INV-7011", 20, "[{""ID"":""1"",""Q"":""3""}]"), stamps).Rows(0)("StampBalance"))
        Dim redeem = Function() sm.ReadGetStampJson(sm.RedeemStamp(Main.NewSmartInCard, "INV-7012", 0, "[{""ID"":""1"",""Q"":""2""}]", ""), stamps).Rows(0)
        Assert.Equal(1, redeem()("StampBalance"))
        Assert.Equal("Insufficient Stamp Balance", redeem()("statusMsg"))
    End Sub

    <Fact>
    Public Sub StampRedeemedForAFreeItemLeavesTheFreeItemSaleSaved()
        Member("IC7020", 0D)
        Main.NewSmartInCard.CardNo = "IC7020"
        ' One stamp is collected first so that the redemption below, worth 1 stamp, has a balance
        ' to draw on.
        LoggedIn().GetStamp(Main.NewSmartInCard, "INV-7020", 20, "[{""ID"":""1"",""Q"":""1""}]")
        CType(Main.BSAccsm.Current, DataRowView).Row("InCardNo") = "IC7020"
        ReadyToSell()
        ' The confirmation is answered Yes and the member's PIN keyed in.
        Dim answer As EventHandler = Sub()
                                         For Each d In Windows.Forms.Application.OpenForms.OfType(Of frmConfirmDialog)().Where(Function(x) x.Visible).ToList() : d.DialogResult = Windows.Forms.DialogResult.Yes : Next
                                         For Each pin In Windows.Forms.Application.OpenForms.OfType(Of frmInCardPassword)().Where(Function(x) x.Visible).ToList() : pin.txtPassword.Text = "1" : pin.btnOK.PerformClick() : Next
                                     End Sub
        AddHandler Windows.Forms.Application.Idle, answer
        Try
            ' Reading Handle creates the window of the default frmIncardCustomer instance before
            ' the redeem screen runs.
            Dim shown = TouchFNB.My.MyProject.Forms.frmIncardCustomer.Handle ' the member screen it is opened from
            Using f As New frmIncardStampRedeem
                ' The row starts as a copy of a new row's default values, and the cells the redeem
                ' handler reads are then filled in.
                f.LookUpDataSet.StampRedeemList.Rows.Add(f.LookUpDataSet.StampRedeemList.NewRow().ItemArray)
                Dim r = f.LookUpDataSet.StampRedeemList.Rows(0)
                r("Barcode") = "D001" : r("ItemDescription") = "Iced Tea" : r("StampID") = "1" : r("StampRedeemValue") = 1 : r("Qty") = 1
                TouchPosDatabase.ClosingErrorDialogs(Sub() f.GetType().GetMethod("btnRedeemNow_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.btnRedeemNow, EventArgs.Empty}))
            End Using
        Finally
            RemoveHandler Windows.Forms.Application.Idle, answer
        End Try
        Dim sale = FuncLib.OpenSql("Select m.NetAmount, d.DiscountUser From AcCSM m Join AcCSD d On d.DocumentNo = m.DocumentNo Where d.BarCode = 'D001'")
        ' The free item's sale is saved with a net amount of 0 and a user discount of 3 on the
        ' D001 line.
        Assert.Equal({0D, 3D}, {CDec(sale.Rows(0)(0)), CDec(sale.Rows(0)(1))})
    End Sub

    <Fact>
    Public Sub RenewalMovesTheExpiryOnAndAnUpgradeChangesThePackage()
        ' The expiry is taken before renewal. RenewCard returns XML, which is read into a DataSet,
        ' and a 2-year renewal must move the expiry on by exactly two years.
        Dim expiry = CDate(Member("IC7012", 0D).Expiry)
        Dim sm = LoggedIn()
        Main.NewSmartInCard.CardNo = "IC7012"
        Dim renewal As New DataSet
        renewal.ReadXml(New IO.StringReader(sm.RenewCard(Main.NewSmartInCard, "INV-7015", 2)))
        Assert.Equal(expiry.AddYears(2), CDate(renewal.Tables(0).Rows(0)("Expiry")))
        Assert.Equal("COMPLETE", CStr(JObject.Parse(sm.MemberLevelChange(Main.NewSmartInCard, "INV-7016", "GOLD"))("Status")))
        Assert.Equal("GOLD", JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(sm.MemberSearch("IC7012", "", "", 0, Date.MinValue)).CardMember(0).CardPackageID)
    End Sub

    <Fact>
    Public Sub RenewalThatCannotReachTheCardServerSaysSoAndLeavesTheMemberScreenOpen()
        Dim customer = TouchFNB.My.MyProject.Forms.frmIncardCustomer
        Dim url = FuncLib.OpenSql("Select InCardAPIEndPointUrl From SysSetting").Rows(0)(0).ToString
        ' The endpoint is pointed at port 1, where nothing listens, and the session code is
        ' cleared, so the renewal cannot reach the card server. The original URL is restored in
        ' Finally through a parameter.
        LoyaltyFixture.Sql("Update SysSetting Set InCardAPIEndPointUrl = 'http://127.0.0.1:1/'")
        Main.NewSmartInCard.SesCode = ""
        Dim said As New List(Of String)
        Dim answer As EventHandler = Sub()
                                         For Each d In Windows.Forms.Application.OpenForms.OfType(Of frmDialog)().Where(Function(x) x.Visible).ToList() : said.Add(d.lblText.Text) : d.DialogResult = Windows.Forms.DialogResult.OK : Next
                                     End Sub
        AddHandler Windows.Forms.Application.Idle, answer
        Try
            Using f As New frmInCardRenew
                f.txtIncardNo.Text = "IC7022" : f.edtRenewYear.Text = "1"
                f.GetType().GetMethod("btnRenewNow_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.btnRenewNow, EventArgs.Empty})
                ' Exactly one dialog must appear, carrying this text. The renew screen's cursor
                ' must be back to the default, and the member screen it came from must still be
                ' alive.
                Assert.Equal({"Not Able to connect to the server, InCard Renewal Failed."}, said)
                Assert.Equal(Windows.Forms.Cursors.Default, f.Cursor)
                Assert.False(customer.IsDisposed)
            End Using
        Finally
            RemoveHandler Windows.Forms.Application.Idle, answer
            LoyaltyFixture.Sql("Update SysSetting Set InCardAPIEndPointUrl = @Url", "@Url", url)
        End Try
    End Sub

    <Fact>
    Public Sub EmailAndAddressReachTheCardAsKeyedIn()
        Dim m = Member("IC7021", 0D)
        Dim sm = LoggedIn()
        sm.UpdateEmail("IC7021", "ali+shop@mail.com")
        sm.UpdateAddress("IC7021", "Address", "No 1 & 2, Jalan Ampang", "", "Kuala Lumpur", "50450", "WP", "MY", "", "", "", "", "", "")
        Assert.Equal({"ali+shop@mail.com", "No 1 & 2, Jalan Ampang"}, {m.Email, m.Addr1})
    End Sub

    <Fact>
    Public Sub OnlyTheMemberWhoChoseEReceiptsIsSentOne()
        Member("IC7017", 0D).EReceipt = "1"
        Member("IC7018", 0D)
        Dim info As SmartIncardManager.INCardMemberList = Nothing
        ' Only IC7017 has EReceipt "1". The check fills info ByRef, so its card number can be read
        ' after a True result.
        Assert.True(New frmPayment_eReceiptMailController().CheckInCardMemberOptInEReceipt("IC7017", info))
        Assert.Equal("IC7017", info.CardNumber)
        Assert.False(New frmPayment_eReceiptMailController().CheckInCardMemberOptInEReceipt("IC7018", info))
    End Sub

    <Fact>
    Public Sub PendingMemberSaleIsUploadedOnceAndADuplicateIsMarkedFailed()
        Member("IC7003", 10D)
        LoyaltyFixture.Sql("Insert Into AcCSM (DocumentNo, DocumentDate, DocumentTime, InCardNo, NetAmount, PointCollect, RefundReceiptNo) Values (@Doc, @Date, @Time, 'IC7003', 42.5, 42, '')",
                           "@Doc", "ARCSH-7003", "@Date", Date.Today, "@Time", Date.Now)
        ' sale() re-reads the row on every call, so the columns IncardSales writes back to the
        ' database are seen.
        Dim sale = Function() FuncLib.OpenSql("Select * From AcCSM Where DocumentNo = 'ARCSH-7003'").Rows(0)
        Assert.True(InCardSalesUpload.IncardSales(sale()))
        Dim row = sale()
        Assert.StartsWith("AP", row("InCardSaleApprovalNo").ToString)
        Assert.Equal(52D, CDec(row("InCardPointBalance")))
        Assert.Equal(52D, F.InCard.Members("IC7003").Points)

        ' Uploading the same document again is refused as a duplicate. The row is then marked
        ' failed, with the server's message in InCardUploadFailedLog.
        Assert.False(InCardSalesUpload.IncardSales(row))
        row = sale()
        Assert.Equal("Y", row("InCardIsUploadFailed").ToString)
        Assert.Contains("Duplicate Invoice No", row("InCardUploadFailedLog").ToString)
    End Sub

    <Fact>
    Public Sub BillIsUploadedBeforeItIsSavedAndKeepsItsApproval()
        Member("IC7019", 0D)
        Dim bill = CType(Main.BSAccsm.Current, DataRowView).Row
        bill("InCardNo") = "IC7019" : bill("NetAmount") = 30D : bill("PointCollect") = 0D : bill("DocumentDate") = Date.Today : bill("DocumentTime") = Date.Now : bill("RefundReceiptNo") = ""
        ' The overload without an argument uploads frmMain's current bill. It writes the approval
        ' number and balance into the in-memory row, before any save.
        Assert.True(InCardSalesUpload.IncardSales())
        Assert.StartsWith("AP", bill("InCardSaleApprovalNo").ToString)
        Assert.Equal(30D, CDec(bill("InCardPointBalance")))
    End Sub

    <Fact>
    Public Sub SaleIsQueuedForUploadOnceTheXilnexStoreIsSet()
        ' The three rows link the active store XS7 to outlet OUT7, which is what
        ' IsXilnexSubmitActive checks before a sale is queued. Finally deactivates every store so
        ' that later tests see Xilnex as inactive.
        LoyaltyFixture.Sql("Insert Into AcXilnexStore (AcXilnexStoreID, IsActive, XilnexAPIUrl) Values ('XS7', 'Y', 'http://127.0.0.1:1/logic/v2')")
        LoyaltyFixture.Sql("Insert Into acxilnexOutlet (AcXilnexOutletID, Xilnex_LocationName) Values ('OUT7', 'Outlet 7')")
        LoyaltyFixture.Sql("Insert Into acxilnexStorelocationas (AcXilnexStoreID, acXilnexOutletID) Values ('XS7', 'OUT7')")
        Try
            Assert.True(FuncLib.IsXilnexSubmitActive())
            Call New SmartXilnexProcessManager().CreateXilnexSalesSubmition("XL-7001")
            Assert.Equal(1, FuncLib.OpenSql("Select 1 From AcXilnexSalesSubmit Where DocumentNo = 'XL-7001'").Rows.Count)
        Finally
            LoyaltyFixture.Sql("Update AcXilnexStore Set IsActive = 'N'")
        End Try
    End Sub

    <Fact>
    Public Sub XilnexSaleWhosePaymentHasAFractionalCardRateIsReadBack()
        Dim server As New Global.XilnexServer("A7", "T7", "U7")
        Dim port = FreePort()
        server.Start(port)
        Try
            server.Sales("701") = JObject.Parse("{""id"":""701"",""status"":""Completed"",""collections"":[{""id"":""702"",""amount"":10.5,""method"":""VISA"",""creditCardRate"":1.5}]}")
            Dim store As New SmartXilnexStore With {.XilnexAPIUrl = $"http://127.0.0.1:{port}/logic/v2", .XilnexAPIKeyAppID = "A7", .XilnexAPIKeyToken = "T7", .XilnexAPIKeyAuth = "U7"}
            Dim reply As SmartXilnexStore_SalesAPI_GetSalesByID_Response = Nothing
            Dim json = "", err = ""
            ' err is passed as the assertion message, so a failed call shows the manager's error.
            ' The fractional rate 1.5 must survive the round trip.
            Assert.True(New SmartXilnexManager(store).DoSalesAPI_GetSalesByID(New SmartXilnexStore_SalesAPI_GetSalesByID_Params With {.id = "701"}, reply, json, err), err)
            Assert.Equal(1.5, reply.data.sale.collections(0).creditCardRate)
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub RazerProductSetUpInItsTableIsListedUnderItsProviderReservedAndItsReloadPaidAndSaved()
        LoyaltyFixture.Sql("Insert Into AcRazerMerchantService (AcRazerMerchantServiceID, RMSCategory, RMSProvider, RMSProductCode, RMSProductName, TriggerAPI, Price) Values ('RMS-7', 'Reload', 'Digi', 'DIGI5', 'Digi RM5', 'StockReq', 5)")
        LoyaltyFixture.Sql("Insert Into AcStkAll (Code, Barcode, Description, Uom, IsBaseUom, Active, PosPrice, PriceGlobal, Cost, PosCost, MinimumPrice, Tax, IsEnablePOSScan, IsGiftWithPurchaseItem, NotAllowDiscount, StockIsSerialNumber, IsPoisonCCategoryItem) " &
                           "Values ('DIGI5', 'DIGI5', 'Digi RM5', 'UNIT', 'Y', 'Y', 5, 5, 0, 0, 0, 0, 'Y', 'N', 'N', 'N', 'N')")
        F.Rms.Products("DIGI5") = 5D
        ReadyToSell()
        Using f As New frmSmartRMSList
            Dim run = Function(method As String, args As Object()) f.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, args)
            run("LoadSecondLayer", {"Reload"})
            run("SecondLayerButton_Click", {f.pnlButtonListing2.Controls.Cast(Of Windows.Forms.Control).Single(Function(b) b.Text = "Digi"), EventArgs.Empty})
            run("ThirdLayerButton_Click", {f.pnlButtonListing3.Controls.Cast(Of Windows.Forms.Control).Single(Function(b) b.Text = "Digi RM5"), EventArgs.Empty})
            Assert.True(f.btnPayment.Enabled)
            Assert.Equal("5", f.Amount.Text)
            f.txtCash.Text = "5"
            ' The sales screen's own menu is not laid out here: its error once the sale is saved is closed.
            TouchPosDatabase.ClosingErrorDialogs(Sub() Assert.True(CType(run("ProcessStockRequest", Nothing), Task(Of Boolean)).Wait(30000)))
            run("ResetRMSTransaction", {0})
        End Using
        ' The reload is taken as saved only when a Success row exists for DIGI5 and its AcCSM
        ' document carries the net amount of 5.
        Dim doc = FuncLib.OpenSql("Select DocumentNo From AcCSMRazerMerchantServices Where RMSProductCode = 'DIGI5' And TrxStatus = 'Success'").Rows(0)(0).ToString
        Assert.Equal(5D, CDec(FuncLib.OpenSql("Select NetAmount From AcCSM Where DocumentNo = " & FuncLib.stQuotedStr(doc)).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub TouchNGoReloadLinksTheReaderReloadsTheCardAndSavesThePaidSale()
        LoyaltyFixture.Sql("Update AcRazerRMSStore Set MerchantTNGTerminalID = 'TNGT1', MerchantTNGSecretKey = @Key, MerchantRefStoreID = 'ST01'", "@Key", FuncLib.EncryptData(LoyaltyFixture.RmsKey))
        LoyaltyFixture.Sql("Insert Into AcRazerMerchantService (AcRazerMerchantServiceID, RMSCategory, RMSProvider, RMSProductCode, RMSProductName, TriggerAPI, Price) Values ('RMS-8', 'Reload', 'TNG', 'TNG10', 'TNG RM10', 'TNGReload', 10)")
        LoyaltyFixture.Sql("Insert Into AcStkAll (Code, Barcode, Description, Uom, IsBaseUom, Active, PosPrice, PriceGlobal, Cost, PosCost, MinimumPrice, Tax, IsEnablePOSScan, IsGiftWithPurchaseItem, NotAllowDiscount, StockIsSerialNumber, IsPoisonCCategoryItem) " &
                           "Values ('TNG10', 'TNG10', 'TNG RM10', 'UNIT', 'Y', 'Y', 10, 10, 0, 0, 0, 0, 'Y', 'N', 'N', 'N', 'N')")
        ' The reload's 10 is added to the wallet so that the wallet balance other tests assert is
        ' unchanged by this test.
        F.Rms.WalletBalance += 10D ' the reload's fund, so the wallet stays as the other tests expect
        DefaultSetting.sRMSTouchNGOPortName = "COM9"
        ReadyToSell()
        ' The reload terminal on the port, with a card of 5.00 on it.
        Dim device = TouchPosDatabase.StartReader("TNGReader", "COM9", "6014000000001234 5")
        Dim context = Threading.SynchronizationContext.Current
        ' The screen's awaits go on on its own thread, whose messages (timers, replies) are pumped here.
        Threading.SynchronizationContext.SetSynchronizationContext(New Windows.Forms.WindowsFormsSynchronizationContext())
        Try
            Assert.StartsWith("ready", device.StandardOutput.ReadLine())
            Dim f As New frmSmartRMSList
            Dim run = Function(method As String, args As Object()) f.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, args)
            ' pump runs DoEvents until the condition holds or 30 s pass, so the screen's timers
            ' and awaited replies make progress on this thread.
            Dim pump = Sub(done As Func(Of Boolean))
                           Dim until = Date.Now.AddSeconds(30)
                           While Not done() AndAlso Date.Now < until
                               Windows.Forms.Application.DoEvents()
                           End While
                       End Sub
            TouchPosDatabase.ClosingErrorDialogs(
                Sub()
                    f.Show()
                    run("LoadSecondLayer", {"Reload"})
                    run("SecondLayerButton_Click", {f.pnlButtonListing2.Controls.Cast(Of Windows.Forms.Control).Single(Function(b) b.Text = "TNG"), EventArgs.Empty})
                    run("ThirdLayerButton_Click", {f.pnlButtonListing3.Controls.Cast(Of Windows.Forms.Control).Single(Function(b) b.Text = "TNG RM10"), EventArgs.Empty})
                    pump(Function() f.btnPayment.Enabled)
                    Assert.True(f.btnPayment.Enabled, "the reader was not linked")
                    f.txtCash.Text = "10"
                    f.ProcessTNGReload()
                    ' The screen closes itself once the reload is paid and saved, so disposal
                    ' marks the end of the flow.
                    pump(Function() f.IsDisposed)
                End Sub)
            Assert.True(f.IsDisposed)
        Finally
            Threading.SynchronizationContext.SetSynchronizationContext(context)
            ' Closing the reader's input lets it end. It is killed if it has not exited within 3
            ' s.
            device.StandardInput.Close()
            If Not device.WaitForExit(3000) Then device.Kill()
        End Try
        Dim reload = FuncLib.OpenSql("Select DocumentNo, TNGStartPurse, TNGEndPurse From AcCSMRazerMerchantServices Where RMSProductCode = 'TNG10' And TrxStatus = 'Success'").Rows(0)
        ' The card's purse goes from 5 to 5 + 10 = 15, and the saved sale's net amount is the 10
        ' paid.
        Assert.Equal({5D, 15D}, {CDec(reload("TNGStartPurse")), CDec(reload("TNGEndPurse"))})
        Assert.Equal(10D, CDec(FuncLib.OpenSql("Select NetAmount From AcCSM Where DocumentNo = " & FuncLib.stQuotedStr(reload("DocumentNo").ToString)).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub ReloadPinIsReservedConfirmedAndDecryptedAndAReloadBeyondTheWalletIsRefused()
        Dim rms As New SmartRMSManager
        ' Response code "00" marks success. The reservation's authorizationToken is what confirms
        ' it. The confirmed PIN is decrypted with the TripleDES keys held by SmartRMS and must be
        ' 13 digits.
        Dim init = JObject.Parse(rms.DoInitStockRequest("R-1", "DIGI10", "1"))
        Assert.Equal("00", CStr(init("respCode")))
        Dim confirmed = JsonConvert.DeserializeObject(Of SmartRMS.StockRequestResponse)(rms.DoConfirmStockRequest("R-1", CStr(init("authorizationToken")), Date.Now))
        Assert.Equal("00", confirmed.respCode)
        Dim keys As New SmartRMS
        Dim sec As New SmartAccLibrary.SmartAcc.Security.SmartAccSecurity(Convert.FromBase64String(keys.TripleDESSecretKey), Convert.FromBase64String(keys.TripleDESVectorKey))
        Dim pin = Text.Encoding.UTF8.GetString(sec.Decrypt(Convert.FromBase64String(confirmed.stocks(0).pin1)))
        Assert.Matches("^\d{13}$", pin)
        ' The DIGI10 reservation took the wallet from 15 to 15 - 10 = 5. SEND log rows exist for
        ' both the confirm and the verify service types.
        Assert.Equal(5D, F.Rms.WalletBalance)
        Assert.Equal({"RMS_PINREQ_CONFIRM", "RMS_PINREQ_VERIFY"}, FuncLib.OpenSql("Select ServiceType From SysLogRMSTNGTerminal Where DocumentNo = 'R-1' And MessageType = 'SEND' Order By ServiceType").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString))

        ' With 5 left in the wallet, a second DIGI10 reservation gets response code "14".
        Assert.Equal("14", CStr(JObject.Parse(rms.DoInitStockRequest("R-2", "DIGI10", "1"))("respCode")))
    End Sub

    <Fact>
    Public Sub BuildItemPostSendsTheBodyItSigned()
        LoyaltyFixture.Sql("Update AcRazerRMSStore Set MerchantTNGTerminalID = 'TNGT1', MerchantTNGSecretKey = @Key", "@Key", FuncLib.EncryptData(LoyaltyFixture.RmsKey))
        Dim url = FuncLib.OpenSql("Select ServiceUrlSandbox From AcRazerRMSStore").Rows(0)(0).ToString & "/terminal/v1/tngreload/tngprofile"
        Using f As New frmBuildItem
            ' The timestamp is formatted with the invariant culture, so the day-first culture set
            ' by ReadyToSell in other tests cannot change it. The reply must carry back the same
            ' referenceId.
            Dim reply = f.Submitrequest("{""referenceId"":""B-1""}", url, Date.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ", Globalization.CultureInfo.InvariantCulture), False, True)
            Assert.Equal("B-1", CStr(JObject.Parse(reply)("referenceId")))
        End Using
    End Sub
End Class
