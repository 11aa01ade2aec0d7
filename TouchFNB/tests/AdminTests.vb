' Each test drives real screen code against the shared PosProgram fixture: work on screens happens
' inside FPos.Run, handlers are pressed by name through reflection, and the outcome is checked
' twice, in the database through FPos.Query and in FPos.Messages, which records the screens and
' dialogs the run showed as a name or "name: text". The database and the static DefaultSetting
' values are shared by every test. A test that changes a shop or terminal setting puts the old
' value back in a Finally block and calls DefaultSetting.DefaultValue so the next test sells with
' the first start's settings. Tests of screens that ask the back office start a stub server first
' and kill it on the way out.
Imports System.Reflection
Imports System.Windows.Forms
Imports TouchFNB
Imports Xunit

''' <summary>
''' The administration jobs through their screens' own code on the TouchPOS database (PosProgram):
''' users and their rights, the setup wizard, backup, barcode labels, the price checker, bank-in
''' reconciliation, the customer display, the staff force-out list and the Touch 'n Go balance check.
''' </summary>
Public Class AdminTests
    Implements IClassFixture(Of PosProgram)

    ''' <summary>
    ''' One fixture instance serves every test of this class, so anything a test writes to its
    ''' database or settings is seen by the tests after it.
    ''' </summary>
    Private ReadOnly FPos As PosProgram

    ''' <summary>
    ''' xUnit builds a new AdminTests for each test, so this runs before every test.
    ''' </summary>
    Public Sub New(pos As PosProgram)
        FPos = pos
        ' Cleared so each test's asserts on Messages see only what that test showed.
        FPos.Messages.Clear()
        ' A sale saved mid-payment is restored at the next login from RestoreFile\<sale no> beside the program, a folder that
        ' other runs on this machine share: this run's sales are numbered apart from theirs.
        FPos.Execute($"Update SysDocNo Set LastNumber = {Diagnostics.Process.GetCurrentProcess().Id}00 Where DocumentType = 'ARCSH'")
    End Sub

    ''' <summary>
    ''' Calls the named handler, public or private, with the given sender (Nothing by default) and
    ''' EventArgs.Empty. A misspelt name makes GetMethod return Nothing and the Invoke fail with a
    ''' NullReferenceException. Some tests pass the button itself as sender.
    ''' </summary>
    Private Shared Sub Click(f As Form, handler As String, Optional sender As Object = Nothing)
        f.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(f, {sender, EventArgs.Empty})
    End Sub

    ''' <summary>Keys text into a box and leaves it, which writes a bound box's text to its row.</summary>
    Private Shared Sub Type(box As Control, text As String)
        box.Text = text
        ' Every binding on the box is written, not only one on Text. A box with no bindings just
        ' keeps the text.
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    <Fact>
    Public Sub NewUserIsSavedWithItsRightsAndLogsInHoldingThemOnly()
        FPos.Run(Sub()
                     Using f As New frmUserSetting
                         f.Show()
                         Click(f, "btnNew_Click")
                         Type(f.txtCode, "CASHIER1")
                         Type(f.txtName, "Cashier One")
                         Type(f.txtPassword, "5678")
                         ' Only transaction 10021 is ticked; the user gets no other right. Select
                         ' returns an array, so a missing module row throws here.
                         f.LookUpDataSet.SysModule.Select("TranID = 10021")(0)("Access") = "Y"
                         Click(f, "btnSave_Click")
                     End Using
                 End Sub)
        ' On failure, the unexpected messages are shown joined by " / ".
        Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
        ' The stored password is read back through the database's own decrypt function, so the
        ' check compares plain "5678" and not its encrypted form.
        Dim user = FPos.Query("Select Name, Active, CanPassword, dbo.fn_DesEncriptar(FNBPassword) As Pwd From AcPersonal Where Code = 'CASHIER1'").Rows(0)
        Assert.Equal({"Cashier One", "Y", "Y", "5678"}, user.ItemArray.Select(Function(v) v.ToString()))
        ' Exactly one right row is saved for the new user, the one ticked above.
        Assert.Equal({"10021"}, FPos.Query("Select TranID From SysModuleUser Where UserCode = 'CASHIER1'").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))

        FPos.Run(Sub()
                     Dim login = CType(FPos.DefaultForm("frmLogin"), frmLogin)
                     ' The login screen takes the password in its user name box; "5678" picks out
                     ' CASHIER1.
                     login.txtUserName.Text = "5678"
                     Click(login, "btnOK_Click", login.btnOK)
                     Dim main = FPos.DefaultForm("frmMain")
                     Click(main, "btnUser_Click")
                     ' 10025 was never granted, so the check for it is False for this user.
                     Assert.False(FuncLib.CheckUserAccess("10025"))
                     ' Logged out, as the log-out button leaves the sales screen.
                     main.Dispose()
                 End Sub)
        ' The users screen opens; the setup right asks for another user's password, and without it is refused.
        Assert.Equal({"frmUserSetting", "frmPassword"}, FPos.Messages)
        ' The login above wrote exactly one login record for the new user.
        Assert.Equal(1, FPos.Query("Select UserCode From SysLogUserLogin Where UserCode = 'CASHIER1'").Rows.Count)
    End Sub

    <Fact>
    Public Sub ForceOutListSortedByNameForcesOutTheStaffPicked()
        ' Both staff are left clocked in and not forced out, so any 'Y' found afterwards comes
        ' from this screen.
        FPos.Execute("Delete From AcTimeAttend; Insert Into AcTimeAttend (Code, SwapDate, SwapTimeIn, SwapType, IsForceOut) Values ('STAFFA', GetDate(), GetDate(), 'IN', 'N'), ('STAFFB', GetDate(), GetDate(), 'IN', 'N')")
        FPos.Run(Sub()
                     ' The list reads the force-out right from the sales screen's user rights.
                     Dim main = CType(FPos.DefaultForm("frmMain"), frmMain)
                     ' The column is added only where it is missing, so tests that run this same
                     ' step before or after leave one TranID column and not two.
                     For Each rights In {main.dtUserAccess, main.dtSysModule}
                         If Not rights.Columns.Contains("TranID") Then rights.Columns.Add("TranID")
                     Next
                     Using f As New frmTimeAttendanceList
                         f.Show()
                         ' Sorted by its Name header, Z to A: STAFFB is the first row shown.
                         f.dgSearch.Sort(f.dgSearch.Columns("NAME"), System.ComponentModel.ListSortDirection.Descending)
                         f.dgSearch.CurrentCell = f.dgSearch.Rows(0).Cells("NAME")
                         f.dgSearch.Rows(0).Selected = True
                         ' The row is picked the way a mouse click picks it, through the grid's
                         ' own click handler, before btnTo and btnClockOut are pressed in that
                         ' order.
                         f.GetType().GetMethod("dgSearch_MouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.dgSearch, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
                         Click(f, "btnTo_Click")
                         Click(f, "btnClockOut_Click")
                     End Using
                 End Sub)
        ' The confirm question is recorded, and the run goes on past it with the force-out done.
        Assert.Equal({"frmConfirmDialog: All selected users will be force clocked out?"}, FPos.Messages)
        Dim forced = FPos.Query("Select Code From AcTimeAttend Where IsForceOut = 'Y'").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString())
        ' Only the picked row, STAFFB, is forced out; STAFFA stays as inserted.
        Assert.Equal({"STAFFB"}, forced)
    End Sub

    <Fact>
    Public Sub TouchNGoBalanceCheckWithoutItsTerminalSettingsSaysSoAndReturns()
        ' Left to itself, the screen ends its own dialog.
        FPos.OnScreen("frmTouchNGoCheckBalance") = Sub(f)
                                                  End Sub
        ' The hook is removed even when the run throws, so later tests that open this screen get
        ' the normal behaviour.
        Try
            FPos.Run(Sub()
                         ' As on a first start: no Touch 'n Go terminal or access code is set.
                         Dim was = {DefaultSetting.sTouchNGOTerminalID, DefaultSetting.sTouchNGOAccessID}
                         DefaultSetting.sTouchNGOTerminalID = "" : DefaultSetting.sTouchNGOAccessID = ""
                         Try
                             Dim main = FPos.DefaultForm("frmMain")
                             ' The button handler runs with no sender, as Click would pass.
                             main.GetType().GetMethod("btnTouchNGO_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, {Nothing, EventArgs.Empty})
                         Finally
                             DefaultSetting.sTouchNGOTerminalID = was(0) : DefaultSetting.sTouchNGOAccessID = was(1)
                         End Try
                     End Sub)
        Finally
            FPos.OnScreen.Remove("frmTouchNGoCheckBalance")
        End Try
        ' The two lines of the dialog are joined with vbLf.
        Assert.Contains("frmDialog: TouchNGo TerminalID or Access Code is Blank." & vbLf & "TouchNGO Check Balance Failed.", FPos.Messages)
    End Sub

    <Fact>
    Public Sub SetupWizardSavesShopAndTerminalSettingsThatTheProgramReadsBack()
        ' Kept so the box can be set to the opposite value and the saved value restored
        ' afterwards.
        Dim roundCent = DefaultSetting.IsRoundCent
        ' Rows(0) needs a SysTerminalSetting row for this host; HOST_NAME() is the SQL Server name
        ' of the calling machine.
        Dim payClose = FPos.Query("Select IsPayClose From SysTerminalSetting Where Terminal = HOST_NAME()").Rows(0)(0).ToString()
        Try
            FPos.Run(Sub()
                         Using f As New frmSetupWizard
                             f.Show()
                             ' Opens the wizard's terminal page, where the pay-close box is.
                             f.tmsTerminal.PerformClick()
                             ' Flipping the current value makes the save observable: with
                             ' IsRoundCent True at the start the box is unchecked and "N" must be
                             ' saved, with False it is checked and "Y".
                             f.chkRoundCent.Checked = Not roundCent
                             f.chkPayClose.Checked = True
                             Click(f, "btnSave_Click", f.btnSave)
                         End Using
                     End Sub)
            Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
            Dim saved = FPos.Query("Select IsRoundCent From SysSetting").Rows(0)(0).ToString()
            Assert.Equal(If(roundCent, "N", "Y"), saved)
            ' The save also reloads DefaultSetting, so the in-memory value matches the database
            ' straight away.
            Assert.Equal(saved, DefaultSetting.sIsRoundCent)
            Assert.Equal("Y", FPos.Query("Select IsPayClose From SysTerminalSetting Where Terminal = HOST_NAME()").Rows(0)(0))
            Assert.Equal("Y", DefaultSetting.sIsPayClose)
        Finally
            ' The other tests sell with the first start's rounding and payment settings.
            FPos.Execute("Update SysSetting Set IsRoundCent = '" & If(roundCent, "Y", "N") & "'")
            FPos.Execute("Update SysTerminalSetting Set IsPayClose = '" & payClose & "' Where Terminal = HOST_NAME()")
            ' Reloaded after the database is restored, so DefaultSetting does not keep the test's
            ' values.
            FPos.Run(Sub() DefaultSetting.DefaultValue())
        End Try
    End Sub

    <Fact>
    Public Sub SetupWizardWalksItsPagesAndFinishSavesATerminalSettingThatReopeningShows()
        Dim description1 = FPos.Query("Select isDescription1 From SysTerminalSetting Where Terminal = HOST_NAME()").Rows(0)(0).ToString()
        Dim walked As New List(Of String)
        Dim shown As Boolean
        Try
            FPos.Run(Sub()
                         Using f As New frmSetupWizard
                             f.Show()
                             ' The wizard's navigation buttons are looked up by caption in its
                             ' single FlowLayoutPanel. Single throws if there is not exactly one
                             ' such panel, and ToDictionary throws if two buttons share a caption.
                             Dim nav = f.WCSetting.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of Button)().ToDictionary(Function(b) b.Text)
                             ' Next is hidden on the last page, so the loop records every page
                             ' before it in the order shown.
                             While nav("Next >").Visible
                                 walked.Add(f.WCSetting.SelectedPage.Name)
                                 nav("Next >").PerformClick()
                             End While
                             ' The last page is added after the loop, since the loop stops before
                             ' recording it.
                             walked.Add(f.WCSetting.SelectedPage.Name)
                             ' The saved value is flipped so that finishing must change the row.
                             f.chkDescription1.Checked = description1 <> "Y"
                             nav("Finish").PerformClick()
                         End Using
                         ' A fresh wizard shows what was saved, not what the first instance still
                         ' held in memory.
                         Using f As New frmSetupWizard
                             f.Show()
                             shown = f.chkDescription1.Checked
                         End Using
                     End Sub)
            Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
            ' Only the first four pages and the last one are fixed; pages in between may vary.
            Assert.Equal({"wpWelcome", "wpCompanyInfo", "WpSync", "wpTerminalSetting"}, walked.Take(4))
            Assert.Equal("wpComplete", walked.Last())
            Assert.Equal(If(description1 = "Y", "N", "Y"), FPos.Query("Select isDescription1 From SysTerminalSetting Where Terminal = HOST_NAME()").Rows(0)(0))
            Assert.Equal(description1 <> "Y", shown)
        Finally
            FPos.Execute("Update SysTerminalSetting Set isDescription1 = '" & description1 & "' Where Terminal = HOST_NAME()")
            FPos.Run(Sub() DefaultSetting.DefaultValue())
        End Try
    End Sub

    <Fact>
    Public Sub BarcodeLabelIsPrintedWithTheItemsBarcodeAndPrice()
        ' The count before the run makes the check below look only at what this test printed.
        Dim before = FPos.Printed().Length
        FPos.Run(Sub()
                     Using f As New frmBarcodeLabel
                         f.Show()
                         f.btnStaStockID.Text = "D002"
                         f.btnPrint.PerformClick()
                     End Using
                 End Sub)
        Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
        ' Single requires exactly one new print job.
        Dim label = FPos.Printed().Skip(before).Single()
        Assert.Contains("D002", label)
        Assert.Contains("Coffee", label)
        ' "3.5" also matches "3.50", so either price format passes.
        Assert.Contains("3.5", label)
        Assert.DoesNotContain("D001", label)
    End Sub

    <Fact>
    Public Sub PriceCheckerShowsTheScannedItemsPrice()
        ' A second barcode for D002, so the item can be found by either code.
        FPos.Execute("Insert Into AcStkMultiBarcode (BarCode, StockID, Uom) Values ('9555', 'D002', 'UNIT')")
        Dim shown As String() = {}
        FPos.Run(Sub()
                     ' The price checker opens from the sales screen, whose user rights it reads.
                     Dim main = CType(FPos.DefaultForm("frmMain"), frmMain)
                     For Each rights In {main.dtUserAccess, main.dtSysModule}
                         If Not rights.Columns.Contains("TranID") Then rights.Columns.Add("TranID")
                     Next
                     Using f As New frmKiosk2
                         f.Show()
                         ' Each scan adds four labels to shown, giving eight for the two codes.
                         For Each barcode In {"D002", "9555"}
                             f.txtBarcode.Text = barcode
                             f.GetType().GetMethod("txtBarcode_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.txtBarcode, New KeyEventArgs(Keys.Enter)})
                             shown = shown.Concat({f.lblBarCode.Text, f.lblStockId.Text, f.lblDescription.Text, f.lblPrice.Text}).ToArray()
                         Next
                     End Using
                 End Sub)
        Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
        ' An item's other barcode shows the item, under the barcode scanned.
        Assert.Equal({"D002", "D002", "Coffee", "3.50", "9555", "D002", "Coffee", "3.50"}, shown)
    End Sub

    <Fact>
    Public Sub PriceCheckerShowsAnItemWhoseBarcodeLooksLikeAScaleCodeAtItsOwnPrice()
        ' With the settings below, 2199999025001 reads as prefix "21" (digits 1-2), item code
        ' "99999" (3-7) and quantity "02500" (8-12), which is 2.500 with three decimals. The test
        ' expects the item that owns the whole barcode at its own 3.50 instead of a weighed
        ' figure.
        FPos.Execute("Insert Into AcStkMultiBarcode (BarCode, StockID, Uom) Values ('2199999025001', 'D002', 'UNIT')")
        Dim shown = ""
        FPos.Run(Sub()
                     Dim main = CType(FPos.DefaultForm("frmMain"), frmMain)
                     For Each rights In {main.dtUserAccess, main.dtSysModule}
                         If Not rights.Columns.Contains("TranID") Then rights.Columns.Add("TranID")
                     Next
                     ' Scale codes: "21", a 5-digit item code, then the quantity in thousandths.
                     Dim was = DefaultSetting.sIsWeighing
                     ' Weighing is switched on only inside this run, with the scale-code layout
                     ' the comment above describes.
                     DefaultSetting.sIsWeighing = "Y" : DefaultSetting.sWeightPrefixQty = "21" : DefaultSetting.iWeightPrefixFrom = 1 : DefaultSetting.iWeightPrefixTo = 2
                     DefaultSetting.iWeightBarcodeFrom = 3 : DefaultSetting.iWeightBarcodeTo = 7 : DefaultSetting.iWeightQtyAmtFrom = 8 : DefaultSetting.iWeightQtyAmtTo = 12 : DefaultSetting.iWeightQtyDec = 3
                     Try
                         Using f As New frmKiosk2
                             f.Show()
                             f.txtBarcode.Text = "2199999025001"
                             f.GetType().GetMethod("txtBarcode_KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.txtBarcode, New KeyEventArgs(Keys.Enter)})
                             shown = f.lblPrice.Text
                         End Using
                     Finally
                         DefaultSetting.sIsWeighing = was
                     End Try
                 End Sub)
        Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
        Assert.Equal("3.50", shown)
    End Sub

    <Fact>
    Public Sub BackupWritesTheDatabaseAndTheReportLayoutsToTheChosenFolder()
        ' A new GUID names the folder, so runs never share it.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "AdminBackup" & Guid.NewGuid().ToString("N"))
        Try
            FPos.Run(Sub()
                         Using f As New frmBackup
                             f.Show()
                             f.txtBackupPath.Text = folder
                             f.btnOK.PerformClick()
                         End Using
                     End Sub)
            ' The backup shows exactly one dialog, its success message.
            Assert.Equal({"frmDialog: Backup Completed"}, FPos.Messages)
            ' ReadAllBytes fails if TNP.Bak was not written; the length check rejects an empty
            ' file.
            Dim backup = IO.File.ReadAllBytes(IO.Path.Combine(folder, "TNP.Bak"))
            Assert.True(backup.Length > 0)
            ' The layouts go into one folder whose name starts "Report-"; Single fails on none or
            ' more than one.
            Assert.True(IO.File.Exists(IO.Path.Combine(IO.Directory.GetDirectories(folder, "Report-*").Single(), "BarcodeLabel.mrt")))
        Finally
            ' The folder is removed even when an assert fails.
            If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>The back-office server (stubs/SmartIMSServer) on this database, as the shop's settings name it, for the screens that check with it.</summary>
    Private Function StartBackOffice() As Diagnostics.Process
        ' A port that was free a moment ago, handed to the stub and to the settings alike.
        Dim port = TouchPosDatabase.FreePort()
        ' The stub takes the port and the quoted connection string, so it answers from this same
        ' test database.
        Dim server = TouchPosDatabase.StartStub("SmartIMSServer", $"{port} ""{FPos.ConnectionString}""")
        ' Points the shop's back-office settings at the stub on this machine.
        FPos.Execute($"Update SysSetting Set DownHost = '127.0.0.1', Downport = '{port}', DownDbName = 'TouchPOS', DownUserName = 'ADMIN', DownPassword = ''")
        ' Reloaded so the screens read the stub's address from DefaultSetting.
        FPos.Run(Sub() DefaultSetting.DefaultValue())
        Return server
    End Function

    <Fact>
    Public Sub ChangePasswordRefusesAWrongCurrentOneAndSavesTheNewOneOnBothSides()
        ' Each caller kills the server in Finally; Using then disposes the process object.
        Using server = StartBackOffice()
            Try
                Dim cashier = ""
                ' The password is changed for whoever is cashier at this moment.
                FPos.Run(Sub() cashier = CType(FPos.DefaultForm("frmLogin"), frmLogin).sCashier)
                ' Both password columns start as OLDPASS1, so the checks below can tell which were
                ' changed.
                FPos.Execute($"Update AcPersonal Set Password = dbo.fn_Encriptar('OLDPASS1'), FNBPassword = dbo.fn_Encriptar('OLDPASS1') Where Code = '{cashier}'")
                Dim change = Sub(current As String)
                                 FPos.Run(Sub()
                                              Using f As New frmChangePassword
                                                  f.Show()
                                                  f.txtCurrentPassword.Text = current
                                                  f.txtNewPassword.Text = "NEWPASS9"
                                                  f.txtConfirmPassword.Text = "NEWPASS9"
                                                  f.btnOK.PerformClick()
                                              End Using
                                          End Sub)
                             End Sub
                ' Reads both password columns decrypted, Password first, then FNBPassword.
                Dim saved = Function() FPos.Query($"Select dbo.fn_DesEncriptar(Password), dbo.fn_DesEncriptar(FNBPassword) From AcPersonal Where Code = '{cashier}'").Rows(0).ItemArray.Select(Function(v) v.ToString())
                ' A wrong current password aborts the change and leaves both columns as they were.
                change("WRONGPW1")
                Assert.Equal({"frmDialog: Process Abort! Current Password Not Matched!"}, FPos.Messages)
                Assert.Equal({"OLDPASS1", "OLDPASS1"}, saved())
                ' The right one changes both columns; Last is used because more dialogs can come
                ' before the success message.
                change("OLDPASS1")
                Assert.Equal("frmDialog: New Password Changed Successfully!", FPos.Messages.Last())
                Assert.Equal({"NEWPASS9", "NEWPASS9"}, saved())
            Finally
                server.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub BankInMakesTheDaysRecordTakesABankInAndPostsTheClosedDay()
        Using server = StartBackOffice()
            Try
                ' The counter the bank-in record is made for.
                FPos.Execute("Update SysSetting Set UpCounter = 'KL01'")
                FPos.Run(Sub() DefaultSetting.DefaultValue())
                ' A cash sale of the day as the back office holds it: 20.00 paid, 4.50 change.
                FPos.Execute($"Insert Into AcCSM (DocumentNo, DocumentDate, AcLocationId, IsDepositTransaction, AmountChange) Values ('BIR-CS1', '{Date.Today:yyyy-MM-dd}', 'KL01', 'N', 4.5); " &
                             "Insert Into AcCSMPayment (DocumentNo, AcPaymentCode, Amount) Values ('BIR-CS1', 'CASH', 20)")
                ' The details dialog is filled in with the full 15.50 and saved, so nothing is
                ' left outstanding.
                FPos.OnScreen("frmBankInReconDetails") = Sub(d)
                                                             CType(d, frmBankInReconDetails).txtBankInAmount.Text = "15.50"
                                                             CType(d, frmBankInReconDetails).btnSave.PerformClick()
                                                         End Sub
                FPos.Run(Sub()
                             Dim f = CType(FPos.DefaultForm("frmBankInRecon"), frmBankInRecon)
                             f.Show()
                             ' A new reconciliation is made, and then the day is closed and
                             ' posted.
                             Click(f, "btnNewReconcilation_Click")
                             Click(f, "btnCloseReconcilation_Click")
                             f.Dispose()
                         End Sub)
                Dim day = FPos.Query("Select BusinessDate, CashAmount, TotalBankInAmount, OutstandingAmount, Status, IsSync From AcPOSCashBankInM Where AcLocationID = 'KL01'").Rows.Cast(Of DataRow).Single()
                ' The day's single record shows 15.50 in cash and banked, 0.00 outstanding, closed
                ' and synced. BusinessDate is compared through Date.Today's default text form.
                Assert.Equal({Date.Today.ToString(), "15.50", "15.50", "0.00", "Closed", "Y"}, day.ItemArray.Select(Function(v) v.ToString()))
                Assert.Equal({"frmBankInReconDetails", "frmDialog: Reconcilliation Record Inserted.", "frmConfirmDialog: Are you sure you want to POST?"}, FPos.Messages)
            Finally
                FPos.OnScreen.Remove("frmBankInReconDetails")
                server.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ClientSocketCheckAsksTheBackOfficeWithoutAnError()
        Using server = StartBackOffice()
            Try
                ' Both logs are emptied so any error row found below comes from this check.
                FPos.Execute("Delete From AcClientSocketLog; Delete From SysLogTrxErr")
                ' CheckTrigger returns a Task; Wait blocks until the check has finished.
                FuncLib.CheckTrigger().Wait()
                ' Module 99000 errors would mean the talk with the back office failed.
                Assert.Empty(FPos.Query("Select ErrorMessage From SysLogTrxErr Where ModuleCode = '99000'").Rows)
            Finally
                server.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CustomerScreenShowsTheScannedItemAndTheBillTotal()
        ' The customer screen is shown only when this terminal setting is 'Y'.
        FPos.Execute("Update SysTerminalSetting Set IsLinkScreenDisplay = 'Y' Where Terminal = HOST_NAME()")
        ' A new item, barcode 1002 at 2.50, so the screen's single line and total are known.
        FPos.Execute("Insert Into AcStkAll (Code, Barcode, Description, Uom, IsBaseUom, Active, PosPrice, PriceGlobal, Cost, PosCost, MinimumPrice, Tax, IsEnablePOSScan, " &
                     "IsGiftWithPurchaseItem, NotAllowDiscount, StockIsSerialNumber, IsPoisonCCategoryItem) Values ('TEH', '1002', 'Teh Tarik', 'UNIT', 'Y', 'Y', 2.5, 2.5, 1, 1, 0, 0, 'Y', 'N', 'N', 'N', 'N')")
        ' The customer screen's slide show reads its pictures and films from Picture\Kiosk beside the program.
        Dim slides = IO.Path.Combine(Application.StartupPath, "Picture", "Kiosk", "Movie")
        ' placed is True only if this test creates the folder, and it decides the cleanup below.
        Dim placed = Not IO.Directory.Exists(slides)
        IO.Directory.CreateDirectory(slides)
        Dim shown As String() = Nothing
        Try
            FPos.Run(Sub()
                         ' Reloaded inside the run so the screen-display setting above takes
                         ' effect.
                         DefaultSetting.DefaultValue()
                         Dim login = CType(FPos.DefaultForm("frmLogin"), frmLogin)
                         ' Logs in with the password "1234".
                         login.txtUserName.Text = "1234"
                         Click(login, "btnOK_Click", login.btnOK)
                         Dim main = CType(FPos.DefaultForm("frmMain"), frmMain)
                         main.txtBarcode.Text = "1002"
                         ' Entering the barcode adds the item to the bill, which is what reaches
                         ' the customer screen.
                         main.GetType().GetMethod("txtBarcode_KeyDown", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(main, {main.txtBarcode, New KeyEventArgs(Keys.Enter)})
                         Dim display = CType(FPos.DefaultForm("frmDisplay"), frmDisplay)
                         ' Read before the forms are disposed: visibility, the total's caption,
                         ' its amount and the number of lines.
                         shown = {display.Visible.ToString(), display.lblTotal.Text, display.lblAmount.Text, display.BsAccsd.Count.ToString()}
                         display.Dispose()
                         main.Dispose()
                     End Sub)
        Finally
            FPos.Execute("Update SysTerminalSetting Set IsLinkScreenDisplay = 'N' Where Terminal = HOST_NAME()")
            FPos.Run(Sub() DefaultSetting.DefaultValue())
            If placed Then IO.Directory.Delete(IO.Path.Combine(Application.StartupPath, "Picture"), True)
        End Try
        Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
        ' One line, and a total equal to the single item's 2.50.
        Assert.Equal({"True", "Total:", "2.50", "1"}, shown)
    End Sub

    <Fact>
    Public Sub RightsAreClonedToTheTickedUsersOnly()
        ' The source user and two users the rights can be cloned to.
        FPos.Execute("Insert Into AcPersonal (Code, Name, Active) Values ('CLSRC', 'Source', 'Y'), ('CLONE1', 'First', 'Y'), ('CLONE2', 'Second', 'Y')")
        ' CLSRC holds 10021 and 10025; both targets start with only 10001.
        FPos.Execute("Insert Into SysModuleUser (TranID, UserCode) Values ('10021', 'CLSRC'), ('10025', 'CLSRC'), ('10001', 'CLONE2'), ('10001', 'CLONE1')")
        FPos.Run(Sub()
                     Using f As New frmCloneAccess
                         f.lblUserCode.Text = "CLSRC"
                         f.Show()
                         Dim row = f.dgAccess.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells("Code").Value.ToString() = "CLONE2")
                         f.dgAccess.CurrentCell = row.Cells("Code")
                         ' Clicking the Code cell of CLONE2's row ticks that user; CLONE1 is left
                         ' unticked.
                         f.GetType().GetMethod("dgAccess_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.dgAccess, New DataGridViewCellEventArgs(0, row.Index)})
                         f.btnClone.PerformClick()
                     End Using
                 End Sub)
        Dim rights = Function(user As String) FPos.Query($"Select TranID From SysModuleUser Where UserCode = '{user}' Order By TranID").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString())
        ' CLONE2's own right 10001 is gone: the clone replaces the ticked user's rights with the
        ' source's.
        Assert.Equal({"10021", "10025"}, rights("CLONE2"))
        ' The unticked user keeps what it had.
        Assert.Equal({"10001"}, rights("CLONE1"))
    End Sub
    <Fact>
    Public Sub SetupWizardForATerminalWithoutItsRowLoadsTheShopSettingsAndSavesTheRow()
        Dim tradeIn = FPos.Query("Select IsAllowTradeIn From SysSetting").Rows(0)(0).ToString()
        ' Trade-in is turned on for the shop, so the wizard can only show it ticked by reading the
        ' shop setting.
        FPos.Execute("Update SysSetting Set IsAllowTradeIn = 'Y'")
        Dim terminal = DefaultSetting.sTerminal
        Try
            FPos.Run(Sub()
                         ' NEWTILL has no SysTerminalSetting row, so the wizard opens for a
                         ' terminal without its own settings.
                         DefaultSetting.sTerminal = "NEWTILL"
                         Using f As New frmSetupWizard
                             f.Show()
                             ' With no terminal row, the box shows the shop's 'Y'.
                             Assert.True(f.chkAllowTradeIn.Checked)
                             Click(f, "btnSave_Click", f.btnSave)
                         End Using
                     End Sub)
            Assert.True(FPos.Messages.Count = 0, String.Join(" / ", FPos.Messages))
            ' Saving writes exactly one row for the new terminal.
            Assert.Equal(1, FPos.Query("Select Terminal From SysTerminalSetting Where Terminal = 'NEWTILL'").Rows.Count)
        Finally
            ' The terminal name is put back first, before the settings are reloaded.
            FPos.Run(Sub() DefaultSetting.sTerminal = terminal)
            FPos.Execute("Delete From SysTerminalSetting Where Terminal = 'NEWTILL'")
            FPos.Execute("Update SysSetting Set IsAllowTradeIn = '" & tradeIn & "'")
            FPos.Run(Sub() DefaultSetting.DefaultValue())
        End Try
    End Sub

    <Fact>
    Public Sub StockBalanceSyncThatTheBackOfficeCannotAnswerSaysSo()
        ' Kept for the Finally below.
        Dim counter = FPos.Query("Select DownCounter From SysSetting").Rows(0)(0).ToString()
        Using server = StartBackOffice()
            Try
                ' The back office's database here holds the counter's location but no stock balances by location (AcStockBalanceLocation), so the balance query fails there.
                FPos.Execute("Update SysSetting Set DownCounter = 'KL01'; Insert Into AcLocation (AcCompanyID, AcLocationID) Values ('CO1', 'KL01')")
                FPos.Run(Sub()
                             DefaultSetting.DefaultValue()
                             Using f As New frmSyncStockBalance
                                 f.Show()
                                 Click(f, "btnSyncNow_Click", f.btnSyncNow)
                             End Using
                         End Sub)
                ' The failure reaches the user as an error dialog naming the failed query and the
                ' missing table.
                Assert.Contains(FPos.Messages, Function(m) m.StartsWith("frmErrorDialog") AndAlso m.Contains("Query-Error") AndAlso m.Contains("AcStockBalanceLocation"))
            Finally
                FPos.Execute("Delete From AcLocation Where AcLocationID = 'KL01'; Update SysSetting Set DownCounter = '" & counter & "'")
                FPos.Run(Sub() DefaultSetting.DefaultValue())
                server.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SavedGridLayoutHoldsTheGridsLinesOnly()
        ' Deleting the saved layout first makes the row read below the one this run wrote.
        FPos.Execute("Delete From AcFormSetting Where AcObjectID = 'frmCustomerLookup.GridMainView1'")
        FPos.Run(Sub()
                     Using f As New frmCustomerLookup
                         f.Show()
                         f.SaveLayoutToolStripMenuItem.PerformClick()
                     End Using
                 End Sub)
        ' The stored text is deserialized back into the form's saved settings, and its
        ' GridViewLayout bytes are checked.
        Dim saved = GenericXmlSerializer.DeserializeObject(Of SerializeEnquiryForm)(FPos.Query("Select ObjectProperty From AcFormSetting Where AcObjectID = 'frmCustomerLookup.GridMainView1'").Rows(0)(0).ToString())
        ' The grid writes its columns as lines of text, which hold no zero byte.
        Assert.DoesNotContain(CByte(0), saved.GridViewLayout)
    End Sub

End Class
