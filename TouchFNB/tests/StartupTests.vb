Imports System.Reflection
Imports TouchFNB
Imports Xunit

' The program's screens are default instances shared by the whole process, so no two tests drive them at once.

''' <summary>
''' The start: a cashier keys a password into frmLogin and presses its OK button, as in TouchPOS.exe,
''' against a fresh TouchPOS database (the schema's own first-start rows) on the SQL Server stand-in.
''' This copy is unlicensed, so it runs as the evaluation copy.
''' </summary>
Public Class StartupTests

    ''' <summary>
    ''' The password is keyed into txtUserName, and the non-public btnOK_Click is invoked by
    ''' reflection with btnOK as sender, inside pos.Run.
    ''' </summary>
    Private Shared Sub LogIn(pos As PosProgram, password As String)
        pos.Run(Sub()
                    Dim login = CType(pos.DefaultForm("frmLogin"), frmLogin)
                    login.txtUserName.Text = password
                    GetType(frmLogin).GetMethod("btnOK_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, {login.btnOK, EventArgs.Empty})
                End Sub)
    End Sub

    ''' <summary>
    ''' Each successful login adds a row to SysLogUserLogin, so the row count tells whether a login
    ''' went through.
    ''' </summary>
    Private Shared Function Logins(pos As PosProgram) As Integer
        Return pos.Query("Select UserCode From SysLogUserLogin").Rows.Count
    End Function

    <Fact>
    Public Sub SeedUserLogsInAndTheSalesScreenShowsTheMenusCategoriesAndItems()
        Using pos As New PosProgram()
            LogIn(pos, "1234")
            ' Password 1234 logs in as the seed user ADMIN.
            Assert.Equal("ADMIN", pos.Query("Select UserCode From SysLogUserLogin").Rows(0)("UserCode"))
            pos.Run(Sub()
                        Dim main = CType(pos.DefaultForm("frmMain"), frmMain)
                        Assert.True(main.Visible)
                        ' The first two category buttons and the first two item buttons show the
                        ' seeded names in order.
                        Assert.Equal({"Food", "Drinks"}, {main.btnCat1.Text, main.btnCat2.Text})
                        Assert.Equal({"Fried Rice", "Fried Noodles"}, {main.btnItem1.Text, main.btnItem2.Text})
                        ' The business date is shown as today in the short date format.
                        Assert.Equal(Today.ToShortDateString(), main.lblBusinessDate.Text)
                        ' Each test that reaches the sales screen hides it before the end, because
                        ' the screen is a default instance that later tests share.
                        main.Hide()
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SeedUserMayPayWithNoPasswordPromptAndTheSaleIsTheWalkInCustomers()
        Using pos As New PosProgram()
            LogIn(pos, "1234")
            pos.Run(Sub()
                        Dim main = CType(pos.DefaultForm("frmMain"), frmMain)
                        ' A missing right asks frmPassword for another user, which the fixture cancels.
                        Assert.True(FuncLib.CheckUserAccess("10013"))
                        ' The new sale's CardID is CASH.
                        Assert.Equal("CASH", CType(main.BSAccsm.Current, DataRowView).Row("CardID"))
                        main.Hide()
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub WithCountersInUseLoginOpensTheCounterAndItsFirstShiftAndTheSalesScreenTakesInput()
        Using pos As New PosProgram()
            ' The setting is changed in the database, and then DefaultValue reloads it before the
            ' login, so the login sees counters in use.
            pos.Execute("Update SysTerminalSetting Set sIsUseOpenCounter = 'Y'")
            pos.Run(Sub() DefaultSetting.DefaultValue())
            ' When frmOpenCounter appears during the login, this handler keys 100 into it and
            ' presses OK.
            pos.OnScreen("frmOpenCounter") = Sub(f)
                                                 CType(f, frmOpenCounter).txtInput.Text = "100"
                                                 CType(f, frmOpenCounter).btnOK.PerformClick()
                                             End Sub
            LogIn(pos, "1234")
            ' After the login, the counter status is O, the shift status is O and the current
            ' shift is SHFT1.
            Assert.Equal({"O", "O", "SHFT1"}, pos.Query("Select sCounterStatus, sShiftStatus, CurrentShiftNo From SysTerminalSetting").Rows(0).ItemArray.Select(Function(v) v.ToString))
            pos.Run(Sub()
                        Dim main = CType(pos.DefaultForm("frmMain"), frmMain)
                        ' An enabled plGrid shows that the sales screen accepts input after the
                        ' counter opens.
                        Assert.True(main.Visible AndAlso main.Enabled AndAlso main.plGrid.Enabled)
                        main.Hide()
                    End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ClearOnTheOpeningAmountEmptiesItAndTheCounterOpensWithWhatIsKeyedNext()
        Using pos As New PosProgram()
            pos.Run(Sub()
                        ' The screen is created directly and shown, so its buttons act when
                        ' clicked.
                        Using counter As New frmOpenCounter
                            counter.Show()
                            counter.txtInput.Text = "100"
                            counter.btnClear.PerformClick()
                            ' If Clear had emptied the field, this gives "" & "50" = "50"; if it
                            ' had not, the field would read "10050".
                            counter.txtInput.Text &= "50"
                            counter.btnOK.PerformClick()
                        End Using
                    End Sub)
            Dim terminal = pos.Query("Select sCounterStatus, OpeningAmt From SysTerminalSetting").Rows(0)
            ' OpeningAmt is formatted with "0.##", so an amount of 50.00 prints as "50".
            Assert.Equal({"O", "50"}, {terminal("sCounterStatus").ToString, CDec(terminal("OpeningAmt")).ToString("0.##")})
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Using pos As New PosProgram()
            ' 9999 matches no user's password, so no login row is written.
            LogIn(pos, "9999")
            Assert.Equal(0, Logins(pos))
        End Using
    End Sub

    <Fact>
    Public Sub CardSwipeOfAUsersTrackLogsIn()
        Using pos As New PosProgram()
            pos.Run(Sub()
                        ' Set up on the wizard's card reader page: track 1 holds the user's password between ';' and '?'.
                        Using f As New frmSetupWizard
                            f.Show()
                            f.cboTrackNum.Text = "1"
                            f.cboUserStartedWith.Text = ";"
                            f.cboUserEndWith.Text = "?"
                            ' btnSave_Click is not public, so it is invoked by reflection to save
                            ' the track settings.
                            GetType(frmSetupWizard).GetMethod("btnSave_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.btnSave, EventArgs.Empty})
                        End Using
                        ' Only the text is set and OK is not pressed: the swiped ";1234?" alone
                        ' logs in, with 1234 taken from between ';' and '?'.
                        CType(pos.DefaultForm("frmLogin"), frmLogin).txtUserName.Text = ";1234?"
                    End Sub)
            Assert.Equal(1, Logins(pos))
            pos.Run(Sub() pos.DefaultForm("frmMain").Hide())
        End Using
    End Sub

    <Fact>
    Public Sub EvaluationCopyRefusesLoginOnceItHoldsAHundredSales()
        Using pos As New PosProgram()
            ' 99 sales, E1 to E99, stay under the evaluation limit, so the first login succeeds.
            For i = 1 To 99
                pos.Execute("Insert Into AcCSM (DocumentNo) Values ('E" & i & "')")
            Next
            LogIn(pos, "1234")
            Assert.Equal(1, Logins(pos))
            ' The 100th sale reaches the limit, so the second login is refused and the count stays
            ' at 1.
            pos.Execute("Insert Into AcCSM (DocumentNo) Values ('E100')")
            LogIn(pos, "1234")
            Assert.Equal(1, Logins(pos))
            Assert.Contains(pos.Messages, Function(m) m.Contains("Evaluation Copy, Transaction more than 100. Login Abort"))
            ' This hides the sales screen opened by the first login.
            pos.Run(Sub() pos.DefaultForm("frmMain").Hide())
        End Using
    End Sub
End Class
