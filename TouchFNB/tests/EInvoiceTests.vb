Imports System.Reflection
Imports System.Windows.Forms
Imports TouchFNB
Imports Xunit

''' <summary>
''' The e-invoice buyer screen's taxpayer TIN check through the program's own code (PosProgram):
''' the active e-invoice store and project on the back office (stubs/SmartIMSServer), the tax
''' authority's API stand-in (stubs/MyInvoisApi) with one registered taxpayer.
''' </summary>
Public Class EInvoiceTests
    Implements IClassFixture(Of PosProgram)

    ''' <summary>
    ''' The PosProgram fixture is shared by every test of this class through IClassFixture, so its
    ''' Messages list outlives a single test and is cleared before each one.
    ''' </summary>
    Private ReadOnly FPos As PosProgram

    Public Sub New(pos As PosProgram)
        FPos = pos
        FPos.Messages.Clear()
    End Sub

    <Fact>
    Public Sub BuyerTinIsVerifiedOnlyWithTheIdItIsRegisteredWith()
        Dim imsPort = FreePort()
        Dim backOffice = StartStub("SmartIMSServer", $"{imsPort} ""{FPos.ConnectionString}""")
        Dim apiPort = FreePort()
        Dim api = StartStub("MyInvoisApi", $"{apiPort} client secret C1234567890 NRIC 800101145555")
        Try
            ' The shop's download settings point at the back-office stub;
            ' DefaultSetting.DefaultValue is run afterwards so that the sDown* values used inside
            ' validate carry these values.
            FPos.Execute($"Update SysSetting Set DownHost = '127.0.0.1', Downport = '{imsPort}', DownDbName = 'TouchPOS', DownUserName = 'ADMIN', DownPassword = ''")
            FPos.Execute("Insert Into AcEInvoiceStore (AcEInvoiceStoreID, ClientID, ClientSecret, TaxpayerTIN, ClientLoginOption, IsActive) Values ('S1', 'client', 'secret', 'C999', 'TPS', 'Y')")
            FPos.Execute($"Insert Into AcEInvoiceProject (EInvoiceVersion, ApiBaseUrl, InvoicingPortalUrl, IsActive) Values ('1.0', 'http://127.0.0.1:{apiPort}', '', 'Y')")
            FPos.Run(Sub() DefaultSetting.DefaultValue())

            ' validate builds a fresh buyer screen, keys in the NRIC id type, the given id number
            ' and the fixed TIN, and then invokes the private click handler by reflection. It
            ' waits up to 30 s for a validation message or an error dialog, then polls
            ' isTINVerified for up to 5 s more. A rejected id therefore costs the full 5 s and
            ' returns False.
            Dim validate = Function(idNumber As String) As Boolean
                               Dim verified = False
                               FPos.Messages.Clear()
                               Dim f As frmEInvoiceBuyerInfoFill = Nothing
                               FPos.Run(Sub()
                                            f = New frmEInvoiceBuyerInfoFill
                                            ' The screen's Load logs in to the back office with the shop's download settings.
                                            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
                                            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                                            f.cbIDType.SelectedItem = "NRIC"
                                            f.txtBuyerNRIC.Text = idNumber
                                            f.txtBuyerTIN.Text = "C1234567890"
                                            GetType(frmEInvoiceBuyerInfoFill).GetMethod("btnValidate_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
                                        End Sub)
                               ' The check runs on after the click returns, on the screens' thread.
                               Dim deadline = Date.Now.AddSeconds(30)
                               Dim answered = Function()
                                                  ' The list is read under a lock on itself because
                                                  ' the program's thread adds messages while this
                                                  ' thread polls.
                                                  SyncLock FPos.Messages
                                                      Return FPos.Messages.Any(Function(m) m.Contains("Taxpayer TIN validation: ") OrElse m.StartsWith("frmErrorDialog"))
                                                  End SyncLock
                                              End Function
                               While Date.Now < deadline AndAlso Not answered()
                                   Threading.Thread.Sleep(100)
                               End While
                               ' The screen sets its flag once the result dialog it shows is answered.
                               Dim settled = Date.Now.AddSeconds(5)
                               Do
                                   ' The flag is read through FPos.Run so that the form's field is
                                   ' read on the screens' thread, like every other use of the form
                                   ' here.
                                   FPos.Run(Sub() verified = f.isTINVerified)
                                   If verified OrElse Date.Now > settled Then Exit Do
                                   Threading.Thread.Sleep(100)
                               Loop
                               FPos.Run(Sub() f.Dispose())
                               Return verified
                           End Function

            ' The same TIN with an NRIC other than the registered one must fail; with the
            ' registered NRIC it must pass. Each call clears Messages first, so each Contains
            ' assertion sees only that call's result.
            Assert.False(validate("900202146666"))
            Assert.Contains(FPos.Messages, Function(m) m.Contains("Taxpayer TIN validation: Invalid"))
            Assert.True(validate("800101145555"))
            Assert.Contains(FPos.Messages, Function(m) m.Contains("Taxpayer TIN validation: Valid"))
        Finally
            ' Every store and project row is deleted, not only the rows inserted here, and both
            ' stubs are killed because they are never asked to stop.
            FPos.Execute("Delete From AcEInvoiceStore")
            FPos.Execute("Delete From AcEInvoiceProject")
            api.Kill()
            backOffice.Kill()
        End Try
    End Sub
End Class
