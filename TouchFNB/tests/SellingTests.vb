Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports TouchFNB
Imports Xunit

''' <summary>
''' The SQL Server stand-in with the program's schema, a terminal T1, two items and a user with the
''' selling rights, and the sales screen itself (frmMain's default instance, as the program and its
''' other screens use it) on a new sale.
''' </summary>
Public Class SalesScreen
    Implements IDisposable

    ''' <summary>
    ''' Built once from the port the server reports. Execute and Query open a new connection with it
    ''' for each call. The login form and the program's settings get the same string, so the screen
    ''' reads and writes the database the tests query.
    ''' </summary>
    Public ReadOnly ConnectionString As String
    ''' <summary>
    ''' Captured after the login form has been touched. Each test's constructor puts it back on the
    ''' running thread, so dates on the screen and the yyyy-MM-dd strings in the setup SQL are read
    ''' the same way in every test.
    ''' </summary>
    Public ReadOnly Culture As Globalization.CultureInfo
    ''' <summary>Text of every dialog the screen raised; each is closed as if OK was pressed.</summary>
    Public ReadOnly Dialogs As New List(Of String)
    ''' <summary>What the cashier does on a dialog of a given type, in place of pressing OK.</summary>
    Public ReadOnly Answers As New Dictionary(Of Type, Action(Of Form))
    ''' <summary>
    ''' Holds each modal form already recorded in Dialogs. A dialog that stays open over several
    ''' idle ticks is recorded and answered only once. Forget takes it out again when it closes.
    ''' </summary>
    Private ReadOnly FSeen As New HashSet(Of Form)
    ''' <summary>
    ''' Holds each dialog whose answer action has returned. A dialog that is in FSeen and has an
    ''' answer type, but is not in this set, is still inside its answer (for example, a nested modal
    ''' loop). CloseDialogs leaves it open until the answer finishes.
    ''' </summary>
    Private ReadOnly FAnswered As New HashSet(Of Form)

    ''' <summary>
    ''' Runs once for all the tests in SellingTests, because xUnit shares one instance through
    ''' IClassFixture. The order is fixed: find the database folder, start the server, set tax
    ''' settings, point the program at it, seed document numbers and two items, then set the
    ''' cashier, culture, defaults and the screen's access tables.
    ''' </summary>
    Public Sub New()
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' Climbs parent folders from the test binaries until one holds TouchFNB/src/Database. If
        ' no ancestor does, dir becomes Nothing and reading FullName throws.
        Do Until Directory.Exists(Path.Combine(dir.FullName, "TouchFNB", "src", "Database"))
            dir = dir.Parent
        Loop
        ' Start returns the port the connection string below uses. The database folder found above
        ' is passed to it.
        Dim port = SqlServer.Program.Start(0, Nothing, Path.Combine(dir.FullName, "TouchFNB", "src", "Database"), False)
        ConnectionString = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=TouchPOS;User ID=sa;Password=stand-in", port)
        ' Sales and service tax (SST) off, its codes at 0 %.
        Execute("Update SysSetting Set IsGSTEnable = 'N', GSTEffectiveDate = '2015-04-01', IsEnableSLT = 'N', IsEnableSVT = 'N', SSTManualActivation = 'N', " &
                "SLTEffectiveFromDate = '2018-09-01', SLTEffectiveToDate = '2099-12-31', SVTEffectiveFromDate = '2018-09-01', SVTEffectiveToDate = '2099-12-31'")
        ' CASH matches DefaultSetting.sDefaultCardId below, and tests return the bill to it with
        ' SetMember("CASH"). The two tax IDs are the 0 % codes inserted next.
        Execute("Update AcDefAcc Set DefaultCardId = 'CASH', AcTaxIDSupplySST = 'ST0', AcTaxIDServiceChargeSVT = 'SV0'")
        ' Both codes carry 0 %, so the items below add no sales tax. The only tax in the totals is
        ' service tax from fTax1.
        Execute("Insert Into AcGstTax (AcGstTaxCode, AcGstTaxDesc, GSTTax) Values ('ST0', 'Sales tax', 0), ('SV0', 'Service tax', 0)")
        frmLogin.ConnectionString = ConnectionString
        ' The program reads its connection from the login form's shared string, the login form's
        ' conn and the FNBConnectionString setting. All three must point at the same server.
        TouchFNB.My.MyProject.Forms.frmLogin.conn = New SqlConnection(ConnectionString)
        TouchFNB.My.MySettings.Default("FNBConnectionString") = ConnectionString
        ' Numbering for terminal T1. The CS type gives new sales their numbers and RN gives held
        ' bills theirs, which the hold test checks by prefix.
        Execute("Insert Into SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) Values ('T1', 'CS', 'ARCSH', 1), ('T1', 'RN', 'RN', 1)")
        ' NASI (barcode 1001, 10.00, cost 4) and TEH (barcode 1002, 2.50, cost 1) are the prices
        ' every total below is built from. For example, one of each is 10.00 + 2.50 = 12.50.
        Execute("Insert Into AcStkAll (Code, Barcode, Description, Uom, IsBaseUom, Active, PosPrice, PriceGlobal, Cost, PosCost, MinimumPrice, Tax, IsEnablePOSScan, " &
                "IsGiftWithPurchaseItem, NotAllowDiscount, StockIsSerialNumber, IsPoisonCCategoryItem, AcGSTTaxCodeSupply, AcTaxIDSupplySST) Values " &
                "('NASI', '1001', 'Nasi Lemak', 'UNIT', 'Y', 'Y', 10, 10, 4, 4, 0, 0, 'Y', 'N', 'N', 'N', 'N', 'ST0', 'ST0'), " &
                "('TEH', '1002', 'Teh Tarik', 'UNIT', 'Y', 'Y', 2.5, 2.5, 1, 1, 0, 0, 'Y', 'N', 'N', 'N', 'N', 'ST0', 'ST0')")

        ' The audit-trail and kitchen tests expect ADMIN as the user written on their rows.
        TouchFNB.My.MyProject.Forms.frmLogin.sCashier = "ADMIN"
        ' The login screen sets the program's day-first date format on the thread that makes it.
        Culture = Threading.Thread.CurrentThread.CurrentCulture
        ' T1 must match the terminal of the SysDocNo rows above, or no document number is found
        ' for this terminal.
        DefaultSetting.sTerminal = "T1"
        DefaultSetting.sDefaultCardId = "CASH"
        DefaultSetting.sBusinessCutOffDate = Today
        ' Service tax rate in percent. For example, the first test's 17.50 bill gives Tax1 = 17.50
        ' × 10 / 100 = 1.75.
        DefaultSetting.fTax1 = 10
        DefaultSetting.fPoints = 1
        DefaultSetting.fPointAmount = 1
        DefaultSetting.iRefreshRetrive = 30
        DefaultSetting.sDepositType = "0"
        ' The first read of Screen makes frmMain's default instance. Every later read returns that
        ' same form.
        Dim f = Screen
        ' Written with the thread's culture, which has just been captured above.
        f.lblBusinessDate.Text = Today.ToShortDateString()
        f.dtSysModule = New DataTable
        f.dtSysModule.Columns.Add("TranID", GetType(Integer))
        f.dtSysModule.Columns.Add("TranCode", GetType(String))
        ' Clone copies the TranID and TranCode columns but no rows. Both tables are filled by the
        ' loop below.
        f.dtUserAccess = f.dtSysModule.Clone()
        ' Each right goes into both the module list and the user's access. The screen then both
        ' knows the function and lets ADMIN use it. The reprint test adds its extra right to
        ' dtUserAccess alone at run time.
        For Each acc In {New With {.Id = 10006, .Code = "Hold"}, New With {.Id = 10007, .Code = "Retrieve"}, New With {.Id = 10075, .Code = "Go To Sales"}, New With {.Id = 10250, .Code = "Allow F5 Change Qty"}, New With {.Id = 10003, .Code = "Discount"},
                        New With {.Id = 10004, .Code = "Delete Item"}, New With {.Id = 10061, .Code = "Undo All"}, New With {.Id = 10059, .Code = "Negative"}, New With {.Id = 10114, .Code = "Add On"},
                        New With {.Id = 10011, .Code = "Customer"}, New With {.Id = 10012, .Code = "Sales Person"},
                        New With {.Id = 10223, .Code = "Void Deposit"},
                        New With {.Id = 10048, .Code = "Process Kitchen Item"},
                        New With {.Id = 10113, .Code = "Stock Lookup"}}
            f.dtSysModule.Rows.Add(acc.Id, acc.Code)
            f.dtUserAccess.Rows.Add(acc.Id, acc.Code)
        Next
    End Sub

    Public ReadOnly Property Screen As frmMain
        Get
            ' My.Forms keeps one instance per form type, so the tests, the program's other screens
            ' and the fixture all work on the same frmMain.
            Return TouchFNB.My.MyProject.Forms.frmMain
        End Get
    End Property

    Public Sub Execute(sql As String)
        ' Each statement gets its own connection, closed by Using, with no transaction around it.
        ' Setup rows therefore stay in the shared database until a test deletes them, which is why
        ' most tests remove their rows in Finally.
        Using cn As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(sql As String) As DataTable
        Dim dt As New DataTable
        ' Fill opens and closes the adapter's own connection. The returned table is detached from
        ' the database.
        Using da As New SqlDataAdapter(sql, ConnectionString)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>A new sale on the screen, with no lines.</summary>
    Public Sub NewSale()
        ' The first time, BSAccsm has no row, so AddNew makes the first bill. Later, UndoNewSales
        ' clears the bill left by the previous test. Dialogs is cleared after, so a test sees only
        ' the dialogs it raised itself.
        If Screen.BSAccsm.Count = 0 Then Screen.AddNew() Else Screen.UndoNewSales()
        Dialogs.Clear()
    End Sub

    ''' <summary>
    ''' Closes each dialog the screen raises, from the idle time of the dialog's message loop on the
    ''' calling thread; the text of its labels goes to Dialogs.
    ''' </summary>
    Public Sub CloseDialogs(sender As Object, e As EventArgs)
        ' Copied to a list first, because closing a form removes it from Application.OpenForms
        ' while the loop runs.
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' Forms the tests open with Show (the delivery fee and quantity screens) are not modal
            ' and are left alone. Only a ShowDialog loop would block the test.
            If Not frm.Modal OrElse Not frm.Visible Then Continue For
            If FSeen.Add(frm) Then
                ' A default instance shown again is a new dialog.
                RemoveHandler frm.FormClosed, AddressOf Forget
                AddHandler frm.FormClosed, AddressOf Forget
                ' Plain WinForms labels come first, then DevExpress LabelControls, joined by
                ' spaces. Tests search this text with Contains, so word order across labels does
                ' not matter.
                Dialogs.Add(String.Join(" ", AllControls(frm).OfType(Of Label).Select(Function(l) l.Text).Concat(
                            AllControls(frm).OfType(Of DevExpress.XtraEditors.LabelControl).Select(Function(l) l.Text))))
                ' The answer runs inside the dialog's own message loop. Setting DialogResult on a
                ' modal form ends ShowDialog, while an answer that clicks buttons or closes the
                ' form ends it the same way. Once the answer returns, the form is marked answered
                ' and skipped for this tick.
                If Answers.ContainsKey(frm.GetType()) Then
                    Answers(frm.GetType())(frm)
                    FAnswered.Add(frm)
                    Continue For
                End If
            ElseIf Answers.ContainsKey(frm.GetType()) AndAlso Not FAnswered.Contains(frm) Then
                ' The answer is still running (a dialog of its own is open).
                Continue For
            End If
            ' Reached for a dialog with no answer type, or for an answered dialog that is still
            ' open after its answer returned. Either way it is closed as if OK was pressed.
            frm.DialogResult = DialogResult.OK
            frm.Close()
        Next
    End Sub

    Private Sub Forget(sender As Object, e As EventArgs)
        ' Lets a default instance shown again later be recorded and answered as a new dialog.
        FSeen.Remove(CType(sender, Form))
        FAnswered.Remove(CType(sender, Form))
    End Sub

    Private Shared Iterator Function AllControls(parent As Control) As IEnumerable(Of Control)
        ' Depth first: each control is yielded before its children. Labels inside panels and group
        ' boxes are therefore found too.
        For Each c As Control In parent.Controls
            Yield c
            For Each child In AllControls(c)
                Yield child
            Next
        Next
    End Function

    ''' <summary>
    ''' Nothing is stopped or released here. The server and frmMain stay as they are for the rest of
    ''' the run.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

''' <summary>
''' Selling on frmMain against the SQL Server stand-in: items scanned with their total and service tax,
''' a quantity change, a barcode of no item, a line discount, promotions, a serial item, and a bill
''' put on hold and taken back.
''' </summary>
Public Class SellingTests
    Implements IClassFixture(Of SalesScreen), IDisposable

    Private ReadOnly S As SalesScreen
    ''' <summary>
    ''' The same frmMain as S.Screen, kept so the tests can reach its controls and binding sources
    ''' directly.
    ''' </summary>
    Private ReadOnly F As frmMain

    Public Sub New(screen As SalesScreen)
        ' xUnit makes a new SellingTests for each test but passes the one shared SalesScreen.
        S = screen
        F = screen.Screen
        Threading.Thread.CurrentThread.CurrentCulture = S.Culture
        ' Without this handler, any dialog the screen raises with ShowDialog would wait for a
        ' click that never comes, and the test would hang.
        AddHandler Application.Idle, AddressOf S.CloseDialogs
        ' Answers set by the previous test would otherwise answer this test's dialogs.
        S.Answers.Clear()
        S.NewSale()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' AddressOf on the same target and method makes an equal delegate, so this removes the
        ' handler the constructor added. Handlers do not pile up over tests.
        RemoveHandler Application.Idle, AddressOf S.CloseDialogs
    End Sub

    ''' <summary>Runs one of the screen's event handlers as its control would (the screen is not shown).</summary>
    Private Sub Raise(handler As String, sender As Object, e As EventArgs)
        ' Every handler of the sales screen goes through the shared overload with F as the form.
        Raise(F, handler, sender, e)
    End Sub

    Private Shared Sub Raise(frm As Form, handler As String, sender As Object, e As EventArgs)
        ' Found by name alone, public or private. A handler name with overloads would throw an
        ' ambiguous-match error. Exceptions from the handler arrive wrapped in
        ' TargetInvocationException, which the reprint test unwraps with InnerException.
        frm.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(frm, {sender, e})
    End Sub

    ''' <summary>A barcode keyed into the scan box and Enter pressed.</summary>
    Private Sub Scan(barcode As String)
        ' The KeyDown handler reads the barcode from the text box, so the text must be in place
        ' before Enter is raised.
        F.txtBarcode.Text = barcode
        Raise("txtBarcode_KeyDown", F.txtBarcode, New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Retrieve, the held bill docNo chosen and Go To Sales pressed.</summary>
    Private Sub RetrieveToSales(docNo As String)
        ' Set before Retrieve is pressed, because the Retrieve dialog is answered from inside
        ' btnRetrieve_Click. The answer moves the list to the row whose DocumentNo matches, then
        ' presses Go To Sales.
        S.Answers(GetType(frmRetrieve)) = Sub(frm)
                                               Dim r = CType(frm, frmRetrieve)
                                               r.BSOpenSales.Position = r.BSOpenSales.Find("DocumentNo", docNo)
                                               Raise(r, "btnGoToSales_Click", r.btnGoToSales, EventArgs.Empty)
                                           End Sub
        Raise("btnRetrieve_Click", F.btnRetrieve, EventArgs.Empty)
    End Sub

    Private ReadOnly Property Sale As DataRow
        Get
            ' The current row of BSAccsm is the bill header, which holds Amount, Tax1, DocumentNo,
            ' CardID and the customer fields the tests read.
            Return CType(F.BSAccsm.Current, DataRowView).Row
        End Get
    End Property

    ''' <summary>
    ''' Worked: 10.00 + 2.50 = 12.50. Setting Teh's quantity to 3 gives 10.00 + 3 × 2.50 = 17.50,
    ''' and service tax at fTax1 10 % gives 1.75.
    ''' </summary>
    <Fact>
    Public Sub TwoItemsAndAQuantityChangeGiveTheTotalAndServiceTax()
        Scan("1001")
        Scan("1002")
        Assert.Equal(2, F.BSAccsD.Count)
        Assert.Equal(12.5D, CDec(Sale("Amount")))
        ' The quick quantity button 3 sets the current line, the last one scanned.
        Raise("btnQty1_Click", F.Button8, EventArgs.Empty)
        ' Button8 is the control that sends btnQty1_Click, and it acts on BSAccsD.Current.
        Assert.Equal(3D, CDec(CType(F.BSAccsD.Current, DataRowView).Row("UomQty")))
        Assert.Equal(17.5D, CDec(Sale("Amount")))
        Assert.Equal(1.75D, CDec(Sale("Tax1")))
        Assert.Empty(S.Dialogs)
    End Sub

    ''' <summary>
    ''' The unknown barcode must leave the first line and the 10.00 total as they were, and show the
    ''' not-found message.
    ''' </summary>
    <Fact>
    Public Sub BarcodeOfNoItemAddsNoLineAndSaysSo()
        Scan("1001")
        Scan("9999")
        Assert.Equal(1, F.BSAccsD.Count)
        Assert.Contains(S.Dialogs, Function(d) d.Contains("No Record Found."))
        Assert.Equal(10D, CDec(Sale("Amount")))
    End Sub

    <Fact>
    Public Sub PromotionRunningTodayPricesItsItemAndAMemberOnlyOneLeavesACashCustomerAlone()
        S.Execute("Insert Into AcCarPromoHeader (BonusBuyNumber, BonusBuyDescription, BonusBuyProfile, StartDate, EndDate, IsMemberOnly, IsStoreWide) Values " &
                  "('BB1', 'Nasi 10% off', 'Z002', '" & Today.AddDays(-1).ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "', 'N', 'N'), " &
                  "('BB2', 'Teh for members', 'Z001', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.AddDays(1).ToString("yyyy-MM-dd") & "', 'Y', 'N')")
        S.Execute("Insert Into AcCARPromoGetItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity, DiscountType, DiscountValue) Values " &
                  "('BB1', 'NASI', 'UNIT', 1, '%', 10), ('BB2', 'TEH', 'UNIT', 1, 'P', 1)")
        Try
            Scan("1001")
            Scan("1002")
            Assert.Equal(11.5D, CDec(Sale("Amount")))
            Assert.Equal({"Z002 BB1 1"}, F.FNBDataSet.AcCSDPromotionType.Rows.Cast(Of DataRow).Select(Function(p) String.Format("{0} {1} {2}", p("AcPromotionSettingID"), p("PromotionPlanID"), p("ItemNo"))))
            Assert.Empty(S.Dialogs)
        Finally
            ' The database is shared across tests, so leftover promotions would change every later
            ' total.
            S.Execute("Delete From AcCARPromoGetItems")
            S.Execute("Delete From AcCarPromoHeader")
        End Try
    End Sub

    <Fact>
    Public Sub BuyTwoGetOnePromotionGivesTheThirdItemFree()
        ' BB3 needs two Teh bought to give one Teh at 100 % off, running today only.
        S.Execute("Insert Into AcCarPromoHeader (BonusBuyNumber, BonusBuyDescription, BonusBuyProfile, StartDate, EndDate) Values " &
                  "('BB3', 'Teh buy 2 get 1', 'Z003', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "')")
        S.Execute("Insert Into AcCARPromoBuyItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity) Values ('BB3', 'TEH', 'UNIT', 2)")
        S.Execute("Insert Into AcCARPromoGetItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity, DiscountType, DiscountValue) Values ('BB3', 'TEH', 'UNIT', 1, '%', 100)")
        Try
            Scan("1002")
            Scan("1002")
            ' Two scans pay in full: 2 × 2.50 = 5.00.
            Assert.Equal(5D, CDec(Sale("Amount")))
            Scan("1002")
            Assert.Equal(5D, CDec(Sale("Amount")))
            Assert.Equal({"Z003 3 2.50"}, F.FNBDataSet.AcCSDPromotionType.Rows.Cast(Of DataRow).Select(Function(p) String.Format("{0} {1} {2:0.00}", p("AcPromotionSettingID"), p("ItemNo"), p("DiscountValue"))))
            Assert.Empty(S.Dialogs)
        Finally
            S.Execute("Delete From AcCARPromoBuyItems")
            S.Execute("Delete From AcCARPromoGetItems")
            S.Execute("Delete From AcCarPromoHeader")
        End Try
    End Sub

    <Fact>
    Public Sub MixAndMatchDiscountsAGetItemThatIsAlsoTheBuyItemOfAnotherOffer()
        S.Execute("Insert Into AcCarPromoHeader (BonusBuyNumber, BonusBuyDescription, BonusBuyProfile, StartDate, EndDate) Values " &
                  "('MM1', 'Nasi with Teh half', 'Z005', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "'), " &
                  "('MM2', 'Teh with Kopi half', 'Z005', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "')")
        S.Execute("Insert Into AcCARPromoBuyItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity) Values ('MM1', 'NASI', 'UNIT', 1), ('MM2', 'TEH', 'UNIT', 1)")
        S.Execute("Insert Into AcCARPromoGetItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity, DiscountType, DiscountValue) Values " &
                  "('MM1', 'TEH', 'UNIT', 1, '%', 50), ('MM2', 'KOPI', 'UNIT', 1, '%', 50)")
        Try
            Scan("1001")
            Scan("1002")
            Assert.Equal(11.25D, CDec(Sale("Amount")))
            Assert.Equal({"Z005 MM1 2"}, F.FNBDataSet.AcCSDPromotionType.Rows.Cast(Of DataRow).Select(Function(p) String.Format("{0} {1} {2}", p("AcPromotionSettingID"), p("PromotionPlanID"), p("ItemNo"))))
        Finally
            S.Execute("Delete From AcCARPromoBuyItems")
            S.Execute("Delete From AcCARPromoGetItems")
            S.Execute("Delete From AcCarPromoHeader")
        End Try
    End Sub

    <Fact>
    Public Sub TierPriceDiscountsOnlyTheUnitsNoOtherPromotionHolds()
        ' FA1 gives one Teh free for one Teh bought. TP1 prices three Teh at 2.00 each.
        S.Execute("Insert Into AcCarPromoHeader (BonusBuyNumber, BonusBuyDescription, BonusBuyProfile, StartDate, EndDate) Values " &
                  "('FA1', 'Teh buy 1 get 1 free', 'Z006', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "'), " &
                  "('TP1', 'Teh 3 at 2.00', 'Z004Tier', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "')")
        S.Execute("Insert Into AcCARPromoBuyItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity) Values ('FA1', 'TEH', 'UNIT', 1)")
        S.Execute("Insert Into AcCARPromoGetItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity, DiscountType, DiscountValue) Values " &
                  "('FA1', 'TEH', 'UNIT', 1, '%', 100), ('TP1', 'TEH', 'UNIT', 3, 'P', 2)")
        Try
            ' Three on one line: one unit bought, one free, the third at the tier price.
            F.SetItem("1002", 3)
            ' Worked: 2.50 + 0 + 2.00 = 4.50. The tier takes only 2.50 − 2.00 = 0.50 off the unit
            ' no other promotion covered.
            Assert.Equal(4.5D, CDec(Sale("Amount")))
            Assert.Contains("Z004Tier 0.50", F.FNBDataSet.AcCSDPromotionType.Rows.Cast(Of DataRow).Select(Function(p) String.Format("{0} {1:0.00}", p("AcPromotionSettingID"), p("DiscountValue"))))
        Finally
            S.Execute("Delete From AcCARPromoBuyItems")
            S.Execute("Delete From AcCARPromoGetItems")
            S.Execute("Delete From AcCarPromoHeader")
        End Try
    End Sub

    <Fact>
    Public Sub TierPriceLeavesAPriceBookExcludedLineOfTheSameItemAlone()
        ' The tier promotion is the only offer here, so every ordinary Teh unit may take it.
        S.Execute("Insert Into AcCarPromoHeader (BonusBuyNumber, BonusBuyDescription, BonusBuyProfile, StartDate, EndDate) Values " &
                  "('TP2', 'Teh 3 at 2.00', 'Z004Tier', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "')")
        S.Execute("Insert Into AcCARPromoGetItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity, DiscountType, DiscountValue) Values ('TP2', 'TEH', 'UNIT', 3, 'P', 2)")
        Try
            ' One Teh under an exclusive price book, then three at the ordinary price.
            Scan("1002")
            ' Marked straight on the data row after the scan, as the price book would leave it.
            CType(F.BSAccsD.Current, DataRowView).Row("IsPriceExclusive") = "Y"
            F.SetItem("1002", 3)
            Assert.Equal({"Z004Tier 2 1.50"}, F.FNBDataSet.AcCSDPromotionType.Rows.Cast(Of DataRow).Select(Function(p) String.Format("{0} {1} {2:0.00}", p("AcPromotionSettingID"), p("ItemNo"), p("DiscountValue"))))
        Finally
            S.Execute("Delete From AcCARPromoGetItems")
            S.Execute("Delete From AcCarPromoHeader")
        End Try
    End Sub

    <Fact>
    Public Sub HeldBillIsSavedUnderItsHoldNumberAndRetrievedToTheScreen()
        Scan("1001")
        Scan("1002")
        ' The cashier picks Hold Sale (not Quotation) in the hold options.
        S.Answers(GetType(frmHoldSaleOption)) = Sub(frm) frm.DialogResult = DialogResult.No
        ' The hold-option dialog returns No, which the screen reads as a hold sale and not a
        ' quotation.
        Raise("btnHold_Click", F.btnHold, EventArgs.Empty)
        Dim heldNo = F.sHoldDocNo
        ' Held bills are numbered from the RN row seeded in the constructor.
        Assert.StartsWith("RN", heldNo)
        Dim held = S.Query("Select Status, IsQuotation, deposit, Amount From AcCSM Where DocumentNo = '" & heldNo & "'")
        ' Status O and IsQuotation N mark an open held bill. The saved Amount is 10.00 + 2.50 =
        ' 12.50 with no deposit.
        Assert.Equal({"O", "N"}, {held.Rows(0)("Status"), held.Rows(0)("IsQuotation")})
        Assert.Equal({0D, 12.5D}, {CDec(held.Rows(0)("deposit")), CDec(held.Rows(0)("Amount"))})
        ' After the hold, the screen shows a new, empty bill numbered from the CS row.
        Assert.Equal(0, F.BSAccsD.Count)
        Assert.StartsWith("CS", Sale("DocumentNo").ToString())

        ' Retrieve lists the held bills; Go To Sales takes this one back to the screen.
        RetrieveToSales(heldNo)
        ' Go To Sales puts the held bill back, under its own RN number.
        Assert.Equal(heldNo, Sale("DocumentNo"))
        Assert.Equal({"1001", "1002"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) d("BarCode").ToString()))
        Assert.Equal(12.5D, CDec(Sale("Amount")))
        ' The taken-back bill takes another item.
        Scan("1002")
        ' The new line is added after the two retrieved ones. Worked: 12.50 + 2.50 = 15.00.
        Assert.Equal({"1001", "1002", "1002"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) d("BarCode").ToString()))
        Assert.Equal(15D, CDec(Sale("Amount")))
        Assert.DoesNotContain(S.Dialogs, Function(d) d.Contains("Transaction ID") OrElse d.Contains("Error"))
    End Sub

    <Fact>
    Public Sub HeldBillRetrievedKeepsTheDeliveryFeeItWasGiven()
        ' SHIP is a 1.00 item with service charge turned off. It is the shipping item named in the
        ' delivery settings inserted next.
        S.Execute("Insert Into AcStkAll (Code, Barcode, Description, Uom, IsBaseUom, Active, PosPrice, PriceGlobal, Cost, PosCost, MinimumPrice, Tax, IsEnablePOSScan, IsGiftWithPurchaseItem, " &
                  "NotAllowDiscount, StockIsSerialNumber, IsPoisonCCategoryItem, IsEnableServiceCharge, AcGSTTaxCodeSupply, AcTaxIDSupplySST) Values ('SHIP', 'SHIP', 'Delivery', 'UNIT', 'Y', 'Y', 1, 1, 0, 0, 0, 0, 'Y', 'N', 'N', 'N', 'N', 'N', 'ST0', 'ST0')")
        S.Execute("Insert Into AcLalamoveAPISetting (AcStockIDShipping, AcStockUOMIDShipping) Values ('SHIP', 'UNIT')")
        Scan("1001")
        ' The customer name is set on the bill before the hold, so it is saved with it.
        Sale("CustomerName") = "Ali"
        S.Answers(GetType(frmHoldSaleOption)) = Sub(frm) frm.DialogResult = DialogResult.No
        Raise("btnHold_Click", F.btnHold, EventArgs.Empty)
        Dim heldNo = F.sHoldDocNo
        ' A quotation of 7.00 goes on the bill marked up to 8.00, on the shipping item (list price 1.00).
        Using fee As New frmPopupLalamoveInsertDeliveryFee(New LalamoveDataSetTableAdapters.AcCSMTableAdapter().GetDataByDocNo(heldNo).Select(), 7D)
            ' Shown without ShowDialog, so the idle handler leaves it open while Save is pressed.
            ' The fee screen gets the held bill's header rows and a 7.00 quotation.
            fee.Show()
            Raise(fee, "btn_SaveRecord_Click", fee.btn_SaveRecord, EventArgs.Empty)
        End Using
        RetrieveToSales(heldNo)
        ' Worked: the Nasi line keeps 10.00, and the fee line carries 8.00. The bill is 10.00 +
        ' 8.00 = 18.00, both in the header and on the amount label.
        Assert.Equal({"1001 10.00", "SHIP 8.00"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) String.Format("{0} {1:0.00}", d("BarCode"), d("PriceInput"))))
        Assert.Equal(18D, CDec(Sale("Amount")))
        Assert.Equal("18.00", F.lblAmount.Text)
        Assert.Equal("Ali", Sale("CustomerName"))
    End Sub

    <Fact>
    Public Sub RetrieveKeepsTheChosenHeldBillFocusedWhenItsListIsRefreshed()
        S.Answers(GetType(frmHoldSaleOption)) = Sub(frm) frm.DialogResult = DialogResult.No
        ' Each hold leaves a new bill, so the two scans make two held bills, one for each item.
        For Each barcode In {"1001", "1002"}
            Scan(barcode)
            Raise("btnHold_Click", F.btnHold, EventArgs.Empty)
        Next
        Dim chosen = "", focused = ""
        S.Answers(GetType(frmRetrieve)) = Sub(frm)
                                               Dim r = CType(frm, frmRetrieve)
                                               ' Picks the last held bill in the list. Its number
                                               ' is read from the grid before and after Refresh.
                                               r.BSOpenSales.Position = r.BSOpenSales.Count - 1
                                               chosen = r.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()
                                               Raise(r, "btnRefresh_Click", r.btnRefresh, EventArgs.Empty)
                                               focused = r.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()
                                               ' Closing here ends Retrieve without taking a bill
                                               ' back, in place of the OK the idle handler would
                                               ' otherwise give it.
                                               r.Close()
                                           End Sub
        Raise("btnRetrieve_Click", F.btnRetrieve, EventArgs.Empty)
        Assert.Equal(chosen, focused)
    End Sub

    <Fact>
    Public Sub SerialItemTakesTheSerialKeyedInItsSerialScreen()
        ' PHONE is flagged as a serial item (StockIsSerialNumber Y). SN1 has a balance of 1, so
        ' the serial screen can accept it.
        S.Execute("Insert Into AcStkAll (Code, Barcode, Description, Uom, IsBaseUom, Active, PosPrice, PriceGlobal, Cost, PosCost, MinimumPrice, Tax, IsEnablePOSScan, " &
                  "IsGiftWithPurchaseItem, NotAllowDiscount, StockIsSerialNumber, IsPoisonCCategoryItem, AcGSTTaxCodeSupply, AcTaxIDSupplySST) Values " &
                  "('PHONE', '2001', 'Phone', 'UNIT', 'Y', 'Y', 100, 100, 40, 40, 0, 0, 'Y', 'N', 'N', 'Y', 'N', 'ST0', 'ST0')")
        S.Execute("Insert Into AcStockSerialBalanceLocation (AcStockID, AcStockUOMID, StockSerialNumber, BalanceQuantity) Values ('PHONE', 'UNIT', 'SN1', 1)")
        ' The serial number is added to the list before OK, so the screen has one serial to return
        ' for the one unit scanned.
        S.Answers(GetType(frmSerialNumberInput)) = Sub(frm)
                                                       Dim sn = CType(frm, frmSerialNumberInput)
                                                       sn.txtSerialNumber.Text = "SN1"
                                                       Raise(sn, "btnAddToList_Click", sn.btnAddToList, EventArgs.Empty)
                                                       Raise(sn, "btnOK_Click", sn.btnOK, EventArgs.Empty)
                                                   End Sub
        Scan("2001")
        Assert.Equal({"PHONE 1 SN1"}, F.FNBDataSet.AcCSDSerial.Rows.Cast(Of DataRow).Select(Function(r) String.Format("{0} {1} {2}", r("AcStockID"), r("ItemNo"), r("StockSerialNumber"))))
        Assert.DoesNotContain(S.Dialogs, Function(d) d.Contains("Transaction ID") OrElse d.Contains("serial number"))
    End Sub

    ''' <summary>The cashier keys a percentage off the current line in the discount screen (F7).</summary>
    Private Sub DiscountLine(percent As String)
        ' Index 1 of the type box is the choice the summary calls percentage. Everything happens
        ' inside the discount dialog opened by btnDiscount_Click.
        S.Answers(GetType(frmDiscount)) = Sub(frm)
                                              Dim d = CType(frm, frmDiscount)
                                              d.cboType.SelectedIndex = 1
                                              d.txtInput.Text = percent
                                              Raise(d, "btnOK_Click", d.btnOK, EventArgs.Empty)
                                          End Sub
        Raise("btnDiscount_Click", F.btnDiscount, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub LineDiscountIsTakenOffAndOneBelowCostIsRefusedUnlessConfirmed()
        Scan("1001")
        DiscountLine("10")
        ' Worked: 10.00 − 10 % = 9.00.
        Assert.Equal(9D, CDec(Sale("Amount")))
        Scan("1002")
        ' 70 % off Teh Tarik (2.50, cost 1.00) would sell it at 0.75, below its cost: the cashier
        ' does not confirm, and the line keeps its price.
        DiscountLine("70")
        ' Only the earlier 10 % holds. Worked: 9.00 + 2.50 = 11.50.
        Assert.Equal(11.5D, CDec(Sale("Amount")))
        Assert.Contains(S.Dialogs, Function(d) d.Contains("Price below MAP Price"))
    End Sub

    <Fact>
    Public Sub DiscountScreenLeftWithNoValueKeepsTheLinePromotion()
        ' BB4 takes 10 % off Nasi today, so the line is 9.00 before the discount screen opens.
        S.Execute("Insert Into AcCarPromoHeader (BonusBuyNumber, BonusBuyDescription, BonusBuyProfile, StartDate, EndDate) Values " &
                  "('BB4', 'Nasi 10% off', 'Z002', '" & Today.ToString("yyyy-MM-dd") & "', '" & Today.ToString("yyyy-MM-dd") & "')")
        S.Execute("Insert Into AcCARPromoGetItems (BonusBuyNumber, AcStockID, AcStockUOMID, Quantity, DiscountType, DiscountValue) Values ('BB4', 'NASI', 'UNIT', 1, '%', 10)")
        Try
            Scan("1001")
            DiscountLine("")
            ' Leaving the discount screen empty must keep the promotion's 9.00, not reset the line
            ' to 10.00.
            Assert.Equal(9D, CDec(Sale("Amount")))
        Finally
            S.Execute("Delete From AcCARPromoGetItems")
            S.Execute("Delete From AcCarPromoHeader")
        End Try
    End Sub

    <Fact>
    Public Sub DeletedLineLeavesTheBillAndIsAuditedAndUndoAllStartsANewSale()
        ' Turns on the audit trail, which writes deleted lines to AcAuditTrailD. It is reset in
        ' Finally, because DefaultSetting is shared by every later test.
        DefaultSetting.sAuditTrack = "Y"
        Try
            Scan("1001")
            Scan("1002")
            Dim docNo = Sale("DocumentNo").ToString()
            ' Yes confirms the delete of the current line, which is Teh, the last one scanned.
            S.Answers(GetType(frmConfirmDialog)) = Sub(frm) frm.DialogResult = DialogResult.Yes
            Raise("btnDelItem_Click", F.btnDelItem, EventArgs.Empty)
            Assert.Equal(1, F.BSAccsD.Count)
            ' Only Nasi is left at 10.00. One audit row records the deleted Teh as an ITEM
            ' deletion by ADMIN.
            Assert.Equal(10D, CDec(Sale("Amount")))
            Assert.Equal({"1002 ITEM ADMIN"}, S.Query("Select Barcode, DeleteType, UserCode From AcAuditTrailD Where DocumentNo = '" & docNo & "'").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))

            ' Undo All clears the remaining line and leaves a 0.00 bill. It also audits the Nasi
            ' line, so the same document now has two audit rows.
            Raise("btnUndoAll_Click", F.btnUndoAll, EventArgs.Empty)
            Assert.Equal(0, F.BSAccsD.Count)
            Assert.Equal(0D, CDec(Sale("Amount")))
            Assert.Equal(2, S.Query("Select Barcode From AcAuditTrailD Where DocumentNo = '" & docNo & "'").Rows.Count)
        Finally
            DefaultSetting.sAuditTrack = ""
        End Try
    End Sub

    <Fact>
    Public Sub PricedModifierAndAddOnJoinTheItemAboveThem()
        ' A TOPPING group with one stock modifier, Egg, at 1.50.
        S.Execute("Insert Into AcModifierGroup (Code, Description, Printer) Values ('TOPPING', 'Topping', 0)")
        S.Execute("Insert Into AcModifier (ModifierGroup, Modifier, Barcode, IsStk, Price) Values ('TOPPING', 'Egg', 'EGG', 'Y', 1.5)")
        Try
            ' The screen reads its modifiers as it loads.
            GetType(frmMain).GetMethod("LoadData", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(F, Nothing)
            ' LoadData has just read the modifiers inserted above. Without it, the modifier
            ' buttons would show what the screen loaded before.
            Scan("1001")
            Raise("btnModifier_Click", F.btnModifier, EventArgs.Empty)
            ' The first modifier button shows Egg under the TOPPING group.
            Assert.Equal({"TOPPING", "Egg"}, {F.lblModGroup.Text, F.btnMod1.Text})
            Raise("btnMod1_Click", F.btnMod1, EventArgs.Empty)
            ' Worked: 10.00 + 1.50 = 11.50.
            Assert.Equal(11.5D, CDec(Sale("Amount")))

            ' Teh Tarik made an add-on of the line above it.
            Scan("1002")
            ' Confirms making the current Teh line an add-on of the line above it.
            S.Answers(GetType(frmConfirmDialog)) = Sub(frm) frm.DialogResult = DialogResult.Yes
            Raise("btnAddOn_Click", F.btnAddon, EventArgs.Empty)
            ' All three lines share position 1. The add-on's notes get a ** prefix. Worked: 10.00
            ' + 1.50 + 2.50 = 14.00.
            Assert.Equal({"1001 1 10.00 Nasi Lemak", "EGG 1 1.50 Egg", "1002 1 2.50 **Teh Tarik"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(
                         Function(d) String.Format("{0} {1} {2:0.00} {3}", d("BarCode"), d("PositionNo"), d("ItemTotal"), d("Notes"))))
            Assert.Equal(14D, CDec(Sale("Amount")))
            ' The add-on's own confirmation is allowed. Any other dialog fails the test.
            Assert.Empty(S.Dialogs.Where(Function(d) Not d.StartsWith("Confirm to Set", StringComparison.Ordinal)))
        Finally
            S.Execute("Delete From AcModifier")
            S.Execute("Delete From AcModifierGroup")
        End Try
    End Sub

    <Fact>
    Public Sub AddOnPressedOnTheFirstLineJoinsNoLineToIt()
        Scan("1001")
        Scan("1002")
        ' Moves to the first line, which has no line above it to join.
        F.BSAccsD.Position = 0
        S.Answers(GetType(frmConfirmDialog)) = Sub(frm) frm.DialogResult = DialogResult.Yes
        Raise("btnAddOn_Click", F.btnAddon, EventArgs.Empty)
        Assert.Equal({"1001 Nasi Lemak", "1002 Teh Tarik"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) String.Format("{0} {1}", d("BarCode"), d("Notes"))))
        ' The notes are unchanged, and each line keeps its own position number.
        Assert.Equal(2, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) d("PositionNo")).Distinct().Count())
    End Sub

    <Fact>
    Public Sub NegativeTurnsTheLineIntoAReturn()
        Scan("1001")
        Scan("1002")
        ' Acts on the current line, Teh. Worked: its quantity becomes −1, so the bill is 10.00 −
        ' 2.50 = 7.50.
        Raise("btnNegative_Click", F.btnNegative, EventArgs.Empty)
        Assert.Equal(-1D, CDec(CType(F.BSAccsD.Current, DataRowView).Row("UomQty")))
        Assert.Equal(7.5D, CDec(Sale("Amount")))
        Assert.Empty(S.Dialogs)
    End Sub

    <Fact>
    Public Sub CustomerAndSalespersonPickedInTheirLookupsGoOnTheBill()
        ' Removed first, so inserting M001 cannot clash with a row left by another test.
        S.Execute("Delete From AcCard Where Code = 'M001'")
        S.Execute("Insert Into AcCard (Code, Name, MemberNo, IsMember, Active, IsAllowCreditSalesForPOS, IsINCard, CustomerDiscount1) Values ('M001', 'Ali', 'M001', 'Y', 'Y', 'N', 'N', 0)")
        ' Clears every salesperson, so S01 is the only row the lookup can offer.
        S.Execute("Delete From AcSm")
        S.Execute("Insert Into AcSm (Code, Name, SMName, Active) Values ('S01', 'Siti', 'Siti', 'Y')")
        Scan("1001")
        ' The lookup searches for M001 and is closed by its own search.
        S.Answers(GetType(frmCustomerLookup)) = Sub(frm)
                                                    Dim c = CType(frm, frmCustomerLookup)
                                                    c.txtValue.Text = "M001"
                                                    Raise(c, "btnSearch_Click", c.btnSearch, EventArgs.Empty)
                                                End Sub
        ' The customer button answers only while the screen shows it (the designer hides it; a cashier
        ' with no button template gets every button); Mono's own flag stands for the shown screen.
        Dim shown = GetType(Control).GetField("is_visible", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' Both the visibility flag and the customer button are put back in Finally, so later tests
        ' see the screen as before.
        shown.SetValue(F, True)
        F.AllVisibleButton()
        ' The terminal reads member cards from no fixed positions.
        DefaultSetting.sMManualReadFr = "0"
        DefaultSetting.sMManualReadTo = "0"
        Try
            Raise("btnCustomer_Click", F.btnCustomer, EventArgs.Empty)
        Finally
            F.btnCustomer.Visible = False
            shown.SetValue(F, False)
        End Try
        Assert.Equal({"M001", "Ali"}, {Sale("CardID"), Sale("CustomerName")})

        ' Controls.Find searches nested controls. OK takes the focused salesperson, S01, which is
        ' the only one.
        S.Answers(GetType(frmSalesPersonLookup)) = Sub(frm) Raise(frm, "btnOK_Click", frm.Controls.Find("btnOK", True)(0), EventArgs.Empty)
        Raise("btnSalesPerson_Click", F.btnSalesPerson, EventArgs.Empty)
        ' The salesperson goes on both the bill header and the current line.
        Assert.Equal({"S01", "S01"}, {Sale("SalesPerson"), CType(F.BSAccsD.Current, DataRowView).Row("SMCode")})
        Assert.Empty(S.Dialogs.Where(Function(d) d.Contains("Transaction ID")))
        ' Returns the bill to the cash customer, so the member does not carry into later tests.
        S.Screen.SetMember("CASH")
    End Sub

    <Fact>
    Public Sub CustomerShortcutKeyPutsTheCustomerPickedInTheLookupOnTheBill()
        S.Execute("Delete From AcCard Where Code = 'M001'")
        S.Execute("Insert Into AcCard (Code, Name, MemberNo, IsMember, Active, IsAllowCreditSalesForPOS, IsINCard, CustomerDiscount1) Values ('M001', 'Ali', 'M001', 'Y', 'Y', 'N', 'N', 0)")
        Scan("1001")
        S.Answers(GetType(frmCustomerLookup)) = Sub(frm)
                                                    Dim c = CType(frm, frmCustomerLookup)
                                                    c.txtValue.Text = "M001"
                                                    Raise(c, "btnSearch_Click", c.btnSearch, EventArgs.Empty)
                                                End Sub
        ' F3 answers while the customer button is shown, as in the lookup test above.
        Dim shown = GetType(Control).GetField("is_visible", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' The same visibility setup as the lookup test, undone in Finally.
        shown.SetValue(F, True)
        F.AllVisibleButton()
        DefaultSetting.sMManualReadFr = "0"
        DefaultSetting.sMManualReadTo = "0"
        Try
            ' F3 reaches the screen's KeyDown handler, with the form as sender.
            Raise("frmMain_KeyDown", F, New KeyEventArgs(Keys.F3))
        Finally
            F.btnCustomer.Visible = False
            shown.SetValue(F, False)
        End Try
        Assert.Equal({"M001", "Ali"}, {Sale("CardID"), Sale("CustomerName")})
        S.Screen.SetMember("CASH")
    End Sub

    <Fact>
    Public Sub MemberWithACustomerDiscountPaysLessOnEveryLine()
        S.Execute("Delete From AcCard Where Code = 'M002'")
        ' M002 has CustomerDiscount1 = 10 (percent).
        S.Execute("Insert Into AcCard (Code, Name, MemberNo, IsMember, Active, IsAllowCreditSalesForPOS, IsINCard, CustomerDiscount1) Values ('M002', 'Mei', 'M002', 'Y', 'Y', 'N', 'N', 10)")
        Scan("1001")
        ' Picking the member reprices the line already on the bill, not just lines scanned later.
        F.SetMember("M002")
        Scan("1002")
        ' 10 % off the line scanned before the member was picked and the one after: 9.00 + 2.25.
        Assert.Equal(11.25D, CDec(Sale("Amount")))
        ' Back on CASH, both lines return to list price: 10.00 + 2.50 = 12.50.
        F.SetMember("CASH")
        Assert.Equal(12.5D, CDec(Sale("Amount")))
    End Sub

    <Fact>
    Public Sub DepositHeldBillForfeitedInRetrieveIsClosedWithItsRemark()
        Scan("1001")
        S.Answers(GetType(frmHoldSaleOption)) = Sub(frm) frm.DialogResult = DialogResult.No
        Raise("btnHold_Click", F.btnHold, EventArgs.Empty)
        Dim heldNo = F.sHoldDocNo
        ' The deposit the customer paid on the held bill.
        S.Execute("Update AcCSM Set Deposit = 5 Where DocumentNo = '" & heldNo & "'")

        ' The forfeit dialog gets a remark, and Yes forfeits the deposit.
        S.Answers(GetType(frmVoidDeposit)) = Sub(frm)
                                                 CType(frm, frmVoidDeposit).txtRemark.Text = "No show"
                                                 frm.DialogResult = DialogResult.Yes
                                             End Sub
        S.Answers(GetType(frmRetrieve)) = Sub(frm)
                                               Dim r = CType(frm, frmRetrieve)
                                               ' Switches the list to bills with a deposit, and
                                               ' Refresh reloads it, before the held bill is looked
                                               ' up by number.
                                               r.rbDeposit.Checked = True
                                               Raise(r, "btnRefresh_Click", r.btnRefresh, EventArgs.Empty)
                                               r.BSOpenSales.Position = r.BSOpenSales.Find("DocumentNo", heldNo)
                                               Raise(r, "btnVoidDeposit_Click", r.btnVoidDeposit, EventArgs.Empty)
                                               ' The screen (one for the program) goes back to the held bills.
                                               r.rbHoldSales.Checked = True
                                               ' Closes Retrieve, so no bill is taken back to the
                                               ' screen.
                                               r.Close()
                                           End Sub
        Raise("btnRetrieve_Click", F.btnRetrieve, EventArgs.Empty)
        Dim voided = S.Query("Select Status, IsDepositVoid, Remark, Deposit From AcCSM Where DocumentNo = '" & heldNo & "'").Rows(0)
        ' Status C closes the bill, with IsDepositVoid Y and the remark saved. The 5.00 deposit
        ' stays on record.
        Assert.Equal({"C", "Y", "No show"}, {voided("Status"), voided("IsDepositVoid"), voided("Remark")})
        Assert.Equal(5D, CDec(voided("Deposit")))
        ' The confirmation text names the held bill's number.
        Assert.Contains(S.Dialogs, Function(d) d.Contains("Forfeit the Deposit") AndAlso d.Contains(heldNo))
        Assert.DoesNotContain(S.Dialogs, Function(d) d.Contains("Transaction ID"))
    End Sub

    <Fact>
    Public Sub WaitListSendsAHeldBillsDishToTheKitchenProgress()
        ' Kitchen wait and progress times, with list printing turned off for this test.
        S.Execute("Update SysSetting Set KitchenWaitTime = 10, KitchenProgressTime = 10, KitchenWaitLstPrint = 'N', KitchenPrgLstPrint = 'N', KitchenWaitLstOrder = '0'")
        S.Execute("Delete From SysTerminalSetting Where Terminal = 'T1'")
        ' Terminal T1 gets a single row with printer '0'.
        S.Execute("Insert Into SysTerminalSetting (Terminal, Printer) Values ('T1', '0')")
        Scan("1001")
        S.Answers(GetType(frmHoldSaleOption)) = Sub(frm) frm.DialogResult = DialogResult.No
        Raise("btnHold_Click", F.btnHold, EventArgs.Empty)
        Dim heldNo = F.sHoldDocNo

        Dim waiting As New List(Of String)
        ' The answer records every waiting dish, then picks the held bill and processes it.
        S.Answers(GetType(frmWaitingList)) = Sub(frm)
                                                 Dim w = CType(frm, frmWaitingList)
                                                 waiting.AddRange(w.LookUpDataSet.vwSearchWaitList.Rows.Cast(Of DataRow).Select(Function(r) r("DocumentNo").ToString() & " " & r("StockID").ToString()))
                                                 w.BSSearchWaitList.Position = w.BSSearchWaitList.Find("DocumentNo", heldNo)
                                                 Raise(w, "btnProcess_Click_1", w.btnProcess, EventArgs.Empty)
                                                 w.Close()
                                             End Sub
        ' Called directly, since the handler is reachable on frmMain and uses neither argument
        ' here.
        F.btnWaitList_Click(Nothing, Nothing)
        Assert.Contains(heldNo & " NASI", waiting)
        ' The processed dish is marked in progress and credited to the cashier ADMIN.
        Assert.Equal({"Y ADMIN"}, S.Query("Select IsCookProgress, ItemProgressBy From AcCSD Where DocumentNo = '" & heldNo & "'").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & " " & r(1).ToString()))
        Assert.DoesNotContain(S.Dialogs, Function(d) d.Contains("Transaction ID"))
    End Sub

    <Fact>
    Public Sub ResendKitchenPrintsTheHeldBillsSlipAgainOnThePickedPrinter()
        S.Execute("Delete From AcMultiPrinter")
        ' Printer code 1 is named KITCHEN1, so the resend screen has a printer to send to.
        S.Execute("Insert Into AcMultiPrinter (Code, PrinterDesc, PrinterName) Values ('1', 'Kitchen', 'KITCHEN1')")
        Scan("1001")
        S.Answers(GetType(frmHoldSaleOption)) = Sub(frm) frm.DialogResult = DialogResult.No
        Raise("btnHold_Click", F.btnHold, EventArgs.Empty)
        Dim heldNo = F.sHoldDocNo
        ' Marks the held bill's lines as already printed on printer 1, as a first kitchen print
        ' would.
        S.Execute("Update AcCSD Set Printer = '1', IsPrint = 'Y' Where DocumentNo = '" & heldNo & "'")
        ' The kitchen layout beside the running program, and a folder for what prints.
        TouchPosDatabase.PlaceLayout("Kitchen.mrt")
        ' A new folder for each run, so the one file found below can only come from this resend.
        Dim output = Path.Combine(Path.GetTempPath(), "resend-kitchen-" & Guid.NewGuid().ToString("N"))
        Stimulsoft.Report.StiReport.OutputFolder = output

        ' Send is pressed on the resend screen with no sender.
        S.Answers(GetType(frmResendKitchen)) = Sub(frm) Raise(frm, "btnYes_Click", Nothing, EventArgs.Empty)
        S.Answers(GetType(frmRetrieve)) = Sub(frm)
                                               Dim r = CType(frm, frmRetrieve)
                                               r.BSOpenSales.Position = r.BSOpenSales.Find("DocumentNo", heldNo)
                                               Raise(r, "btnResendKitchen_Click", r.btnResendKitchen, EventArgs.Empty)
                                               r.Close()
                                           End Sub
        Raise("btnRetrieve_Click", F.btnRetrieve, EventArgs.Empty)
        ' Single fails unless exactly one slip was printed.
        Dim printed = Directory.GetFiles(output).Select(Function(f) File.ReadAllLines(f)).Single()
        ' The slip is named after the bill.
        Assert.Equal(heldNo, printed(0))
        ' The slip lists the Nasi dish.
        Assert.Contains("StockID: NASI", printed)
        ' The resend leaves IsPrint as Y.
        Assert.Equal({"Y"}, S.Query("Select IsPrint From AcCSD Where DocumentNo = '" & heldNo & "'").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
        Directory.Delete(output, True)
    End Sub

    <Fact>
    Public Sub ResendKitchenWithNoNamedPrinterSaysSoAndLeavesTheHeldBillsSlipsAlone()
        S.Execute("Delete From AcMultiPrinter")
        ' The only printer has an empty name.
        S.Execute("Insert Into AcMultiPrinter (Code, PrinterDesc, PrinterName) Values ('1', 'Kitchen', '')")
        Scan("1001")
        S.Answers(GetType(frmHoldSaleOption)) = Sub(frm) frm.DialogResult = DialogResult.No
        Raise("btnHold_Click", F.btnHold, EventArgs.Empty)
        Dim heldNo = F.sHoldDocNo
        S.Execute("Update AcCSD Set Printer = '1', IsPrint = 'Y' Where DocumentNo = '" & heldNo & "'")

        ' No printer has a name, so the resend screen lists none when Send is pressed.
        S.Answers(GetType(frmResendKitchen)) = Sub(frm) Raise(frm, "btnYes_Click", Nothing, EventArgs.Empty)
        S.Answers(GetType(frmRetrieve)) = Sub(frm)
                                               Dim r = CType(frm, frmRetrieve)
                                               r.BSOpenSales.Position = r.BSOpenSales.Find("DocumentNo", heldNo)
                                               Raise(r, "btnResendKitchen_Click", r.btnResendKitchen, EventArgs.Empty)
                                               r.Close()
                                           End Sub
        Raise("btnRetrieve_Click", F.btnRetrieve, EventArgs.Empty)
        ' With no named printer, the error text shows, and the lines' IsPrint flags stay Y.
        Assert.Contains(S.Dialogs, Function(d) d.Contains("Error Resend Order to Kitchen Printers"))
        Assert.Equal({"Y"}, S.Query("Select IsPrint From AcCSD Where DocumentNo = '" & heldNo & "'").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
    End Sub

    <Fact>
    Public Sub ScaleLabelBarcodeSellsItsItemByTheWeightOnTheLabel()
        ' Labels "21" + item barcode + the weight in grams: 21 1001 01250 is 1.25 kg of item 1001.
        DefaultSetting.sIsWeighing = "Y"
        ' Characters 1–2 hold the prefix: 21 means quantity and 22 means amount.
        DefaultSetting.iWeightPrefixFrom = 1 : DefaultSetting.iWeightPrefixTo = 2 : DefaultSetting.sWeightPrefixQty = "21" : DefaultSetting.sWeightPrefixAmt = "22"
        ' Characters 3–6 hold the item barcode.
        DefaultSetting.iWeightBarcodeFrom = 3 : DefaultSetting.iWeightBarcodeTo = 6
        ' Characters 7–11 hold the quantity, with 3 decimals. Worked: "21100101250" gives prefix
        ' 21, barcode 1001 and 01250 / 1000 = 1.25.
        DefaultSetting.iWeightQtyAmtFrom = 7 : DefaultSetting.iWeightQtyAmtTo = 11 : DefaultSetting.iWeightQtyDec = 3
        Try
            Scan("21100101250")
            ' One weighed line. Worked: 1.25 × 10.00 = 12.50.
            Assert.Equal({"1001 1.2500 Y"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) String.Format("{0} {1:0.0000} {2}", d("BarCode"), d("UomQty"), d("IsWeight"))))
            Assert.Equal(12.5D, CDec(Sale("Amount")))
            Assert.Empty(S.Dialogs)
        Finally
            ' DefaultSetting outlives the test, so weighing is turned off again.
            DefaultSetting.sIsWeighing = ""
        End Try
    End Sub

    <Fact>
    Public Sub StockLookupFindsTheKeyedNameAndSellsThePickedItem()
        Dim found As New List(Of String)
        ' The answer records every row the lookup grid shows, then presses OK on the focused one.
        S.Answers(GetType(frmstockLookup)) = Sub(frm)
                                                 Dim l = CType(frm, frmstockLookup)
                                                 For r = 0 To l.GridMainView1.RowCount - 1
                                                     found.Add(l.GridMainView1.GetRowCellValue(r, "Barcode").ToString() & " " & l.GridMainView1.GetRowCellValue(r, "PosPrice").ToString())
                                                 Next
                                                 Raise(l, "btnOK_Click", l.btnOK, EventArgs.Empty)
                                             End Sub
        F.txtBarcode.Text = "teh"
        ' The lookup starts from the text in the scan box.
        Raise("btnStockLookUp2_Click", F.btnStockLookup, EventArgs.Empty)
        ' Only Teh Tarik matches "teh", so it is the row OK sells.
        Assert.Equal({"1002 2.50"}, found)
        Assert.Equal({"1002"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) d("BarCode").ToString()))
        Assert.Equal(2.5D, CDec(Sale("Amount")))
        ' Leaves the scan box empty for later tests.
        F.txtBarcode.Text = ""
    End Sub

    <Fact>
    Public Sub NewsBandStaysHiddenWhileNewsIsTurnedOff()
        ' News is turned off in the company settings this screen reads.
        S.Execute("Insert Into AcCompanySystemSetting (EnableNews, NewsScrollSpeed, NewsRefreshRate, NewsSeparator) Values ('N', '1', '1', '')")
        Try
            Using news As New ScrollingNews()
                ' Runs the refresh tick once. With news turned off, the band must stay hidden.
                news.GetType().GetMethod("RefreshRate_Tick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(news, {Nothing, EventArgs.Empty})
                Assert.False(news.Visible)
            End Using
        Finally
            S.Execute("Delete From AcCompanySystemSetting")
        End Try
    End Sub

    <Fact>
    Public Sub LoneMinusKeyedAsTheQuantityIsRefusedAndTheLineKeepsItsQuantity()
        Scan("1001")
        Using q As New frmQty
            ' Shown without ShowDialog, so only the error dialog it raises is closed by the idle
            ' handler.
            q.Show()
            q.txtInput.Text = "-"
            ' A lone minus is not a quantity. The error text is captured, and the current Nasi
            ' line keeps 1.
            Raise(q, "btnOK_Click", q.btnOK, EventArgs.Empty)
        End Using
        Assert.Contains(S.Dialogs, Function(d) d.Contains("Invalid Quantity."))
        Assert.Equal(1D, CDec(CType(F.BSAccsD.Current, DataRowView).Row("UomQty")))
    End Sub

    <Fact>
    Public Sub MenuButtonOfAnInactiveItemAfterAScanWithWeighingOnAddsNoLine()
        ' Item 1002 is no longer active but still has its menu button.
        DefaultSetting.sIsWeighing = "Y"
        ' Weighing is on with the prefixes set, so a code entered after a scan passes the weighing
        ' check.
        DefaultSetting.iWeightPrefixFrom = 1 : DefaultSetting.iWeightPrefixTo = 2 : DefaultSetting.sWeightPrefixQty = "21" : DefaultSetting.sWeightPrefixAmt = "22"
        S.Execute("Update AcStkAll Set Active = 'N' Where Barcode = '1002'")
        ' The button's tag is saved so Finally can restore the menu button as it was.
        Dim tag As Object = F.btnItem1.Tag
        Try
            Scan("1001")
            ' The menu button sells by the barcode in its tag.
            F.btnItem1.Tag = "1002"
            Raise("btnItem1_Click", F.btnItem1, EventArgs.Empty)
            ' Only the Nasi line exists, so the inactive Teh adds nothing and the bill stays
            ' 10.00.
            Assert.Equal({"1001"}, F.FNBDataSet.AcCSD.Rows.Cast(Of DataRow).Select(Function(d) d("BarCode").ToString))
            Assert.Equal(10D, CDec(Sale("Amount")))
        Finally
            F.btnItem1.Tag = tag
            S.Execute("Update AcStkAll Set Active = 'Y' Where Barcode = '1002'")
            DefaultSetting.sIsWeighing = ""
        End Try
    End Sub

    <Fact>
    Public Sub MenuButtonPickedOnOneTerminalLeavesAnotherTerminalsMenu()
        S.Execute("Delete From SysTerminalSetting Where Terminal In ('T1', 'T2')")
        ' Both terminals start on the MAIN menu.
        S.Execute("Insert Into SysTerminalSetting (Terminal, Printer, Menu) Values ('T1', '0', 'MAIN'), ('T2', '0', 'MAIN')")
        ' Saved so Finally can restore it for later tests.
        Dim menu = DefaultSetting.sMenu
        Try
            ' The handler reads the menu code from its sender, so a bare MenuTypeButton with code
            ' BAR is enough.
            Raise("MenuTypeButtonClick", New MenuTypeButton With {.MenuCode = "BAR"}, EventArgs.Empty)
            ' Only T1, this terminal, moves to BAR; T2 keeps MAIN.
            Assert.Equal({"T1 BAR", "T2 MAIN"}, S.Query("Select Terminal, Menu From SysTerminalSetting Where Terminal In ('T1', 'T2') Order By Terminal").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & " " & r(1).ToString()))
        Finally
            DefaultSetting.sMenu = menu
            S.Execute("Delete From SysTerminalSetting Where Terminal = 'T2'")
        End Try
    End Sub

    <Fact>
    Public Sub ReprintOrderListWithNoBillListedDoesNothing()
        ' Grants the reprint right to the user only for the rest of this run's access table.
        F.dtUserAccess.Rows.Add(10070, "Reprint Order List")
        Dim failure As Exception = Nothing
        ' No quotation is held, so the list shows no bill.
        S.Answers(GetType(frmRetrieve)) = Sub(frm)
                                               ' Switches the list to quotations, and Refresh
                                               ' reloads it, so the list is empty before Reprint is
                                               ' pressed.
                                               Dim r = CType(frm, frmRetrieve)
                                               r.rbQuotation.Checked = True
                                               Raise(r, "btnRefresh_Click", r.btnRefresh, EventArgs.Empty)
                                               Try
                                                   ' Any exception from the handler is caught inside
                                                   ' the answer and kept as failure, so it is checked
                                                   ' after Retrieve returns.
                                                   Raise(r, "btnReprintOrderList_Click", r.btnReprintOrderList, EventArgs.Empty)
                                               Catch ex As Exception
                                                   failure = ex.InnerException
                                               End Try
                                               ' The screen (one for the program) goes back to the held bills.
                                               r.rbHoldSales.Checked = True
                                               ' Closes Retrieve without taking a bill.
                                               r.Close()
                                           End Sub
        Raise("btnRetrieve_Click", F.btnRetrieve, EventArgs.Empty)
        ' Reprint with no bill listed must raise nothing.
        Assert.Null(failure)
    End Sub

End Class
