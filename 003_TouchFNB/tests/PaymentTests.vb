Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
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

    Private Shared ReadOnly Port As Integer = SqlServer.Program.Start(0, Nothing,
        IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/Database")), False)
    Private ReadOnly mDialogs As New List(Of String)
    Private ReadOnly mScanned As New HashSet(Of Form)
    Private WithEvents mCloser As New Timer With {.Interval = 100}

    <DllImport("__Internal")>
    Private Shared Sub mono_config_parse_memory(config As String)
    End Sub

    Shared Sub New()
        ' The reader stand-in's port is a pseudo-terminal; these lines let Mono's SerialPort open it.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then mono_config_parse_memory(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mono-pty.config")))
    End Sub

    Public Sub New()
        Dim cs = "Data Source=127.0.0.1," & Port & ";Initial Catalog=TouchPOS;User ID=sa;Password=sa"
        frmLogin.ConnectionString = cs
        TouchFNB.My.MySettings.Default("FNBConnectionString") = cs
        TouchFNB.My.MyProject.Forms.frmLogin.sCashier = "ADMIN"
        TouchFNB.My.MyProject.Forms.frmLogin.conn = New SqlConnection(cs)
        ' Day-first dates, as frmLogin sets them on the program's one thread (xunit may run a test on another).
        Dim culture = CType(Threading.Thread.CurrentThread.CurrentCulture.Clone(), Globalization.CultureInfo)
        culture.DateTimeFormat.ShortDatePattern = "dd/MM/yyyy"
        culture.DateTimeFormat.DateSeparator = "/"
        Threading.Thread.CurrentThread.CurrentCulture = culture
        ' Today's business day, and the sales and service tax settings the sales screen reads, with both taxes off.
        Exec("UPDATE SysSetting SET BusinessCutOffDate = @p1, IsEnableSLT = 'N', IsEnableSVT = 'N', SLTEffectiveFromDate = @p0, SLTEffectiveToDate = @p0, SVTEffectiveFromDate = @p0, SVTEffectiveToDate = @p0", Date.Today, Date.Today.ToString("yyyy-MM-dd"))
        If Query("SELECT 1 FROM AcDefAcc").Rows.Count = 0 Then
            Exec("INSERT INTO AcDefAcc (AcTaxIDSupplySST, AcTaxIDServiceChargeSVT) VALUES ('SST', 'SVT'); INSERT INTO AcGstTax (AcGstTaxCode, GSTTax) VALUES ('SST', 10); INSERT INTO AcGstTax (AcGstTaxCode, GSTTax) VALUES ('SVT', 6)")
        End If
        DefaultSetting.GetCompanyName()
        DefaultSetting.DefaultValue()
        Exec("DELETE FROM AcPayment; DELETE FROM AcCSM; DELETE FROM AcCSD; DELETE FROM AcCSMPayment; DELETE FROM AcCSMPaymentSettle; DELETE FROM AcCSMMifareTrx; DELETE FROM SysDocNo")
        Exec("INSERT INTO SysDocNo (Terminal, DocumentGroup, DocumentType, LastNumber) VALUES (@p0, 'CS', 'ARCSH', 100)", DefaultSetting.sTerminal)
        mCloser.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mCloser.Stop()
        If TouchFNB.My.MyProject.Forms.frmPayment IsNot Nothing AndAlso TouchFNB.My.MyProject.Forms.frmPayment.Created Then TouchFNB.My.MyProject.Forms.frmPayment.Close()
    End Sub

    ''' <summary>Answers the screen's message boxes (OK, or Yes to a question) and keeps their text.</summary>
    Private Sub mCloser_Tick(sender As Object, e As EventArgs) Handles mCloser.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            ' The e-wallet screen: the customer's code is scanned once; a declined payment is cancelled.
            Dim wallet = TryCast(f, frmiPay88Pay)
            If wallet IsNot Nothing AndAlso wallet.Modal AndAlso mScanned.Add(wallet) Then
                wallet.txtCustomerCode.Text = "112233445566"
                wallet.btn_PaymentAsync_Click()
                If Not wallet.TransactionSuccess Then
                    mDialogs.Add(wallet.lblStatus.Text)
                    wallet.btnCancel.PerformClick()
                End If
            End If
            If TypeOf f Is frmDialog OrElse TypeOf f Is frmConfirmDialog OrElse TypeOf f Is frmErrorDialog Then
                If f.Modal Then
                    mDialogs.Add(String.Join(" / ", f.Controls.Find(If(TypeOf f Is frmErrorDialog, "txtErrorDetail", "lblText"), True).Select(Function(c) c.Text)))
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

    Private Shared Sub AddPaymentType(code As String, type As String, seq As Integer)
        Exec("INSERT INTO AcPayment (AcPaymentCode, AcPaymentDesc, PaymentType, Active, Visible, DisplaySeq, DisplayButtonText, DisplayButtonBgColor, IsSystem, " &
             "PaymentValue, IsForceBankName, IsForceCardNo, IsForceApprovalCode, IsAllowExceedValue, IsEnableDeposit) " &
             "VALUES (@p0, @p0, @p1, 'Y', 'Y', @p2, @p0, -1, 'N', 0, 'N', 'N', 'N', @p3, 'N')", code, type, seq, If(type = "CASH", "Y", "N"))
    End Sub

    ''' <summary>A new sale on the sales screen with one line, its total as the bill's amount.</summary>
    Private Shared Function NewSale(total As Decimal) As DataRow
        Dim main = TouchFNB.My.MyProject.Forms.frmMain
        main.FNBDataSet.AcCSD.Clear()
        main.FNBDataSet.AcCSM.Clear()
        main.lblBusinessDate.Text = DefaultSetting.sBusinessCutOffDate.ToShortDateString ' as the screen's Load shows it
        main.AddNew()
        Dim sale = CType(main.BSAccsm.Current, DataRowView).Row
        For Each col As DataColumn In sale.Table.Columns
            If IsDBNull(sale(col)) AndAlso col.DataType Is GetType(Decimal) Then sale(col) = 0D
        Next
        sale("Amount") = total : sale("NetAmount") = total
        Dim line = main.FNBDataSet.AcCSD.NewRow()
        line("DocumentNo") = sale("DocumentNo") : line("ItemNo") = 1 : line("StockID") = "RICE"
        line("UomQty") = 1D : line("Price") = total : line("ItemTotal") = total
        For Each col As DataColumn In line.Table.Columns
            If IsDBNull(line(col)) AndAlso Not col.AllowDBNull Then line(col) = If(col.DataType Is GetType(String), CObj("ADMIN"), If(col.DataType Is GetType(Date), CObj(Date.Now), Convert.ChangeType(0, col.DataType)))
        Next
        main.FNBDataSet.AcCSD.Rows.Add(line)
        Return sale
    End Function

    ''' <summary>Opens the payment screen on the current sale and clicks the payment-type button of code with the amount keyed in.</summary>
    Private Function Pay(code As String, amount As String) As frmPayment
        Dim screen = TouchFNB.My.MyProject.Forms.frmPayment
        If Not screen.Visible Then screen.Show()
        screen.txtPaymentAmount.Text = amount
        Dim btn = screen.pnlPaymentType.Controls.OfType(Of PaymentTypeButton)().Single(Function(b) b.PaymentCode = code)
        btn.PerformClick()
        Application.DoEvents()
        Return screen
    End Function

    ''' <summary>The saved sale and its payment lines.</summary>
    Private Shared Function Saved() As (Sale As DataTable, Lines As DataTable)
        Return (Query("SELECT Status, Cash, Card, Other, Change FROM AcCSM"), Query("SELECT AcPaymentCode, PaymentType, Amount FROM AcCSMPayment ORDER BY Amount"))
    End Function

    <Fact>
    Public Sub CashSaleWithChangeIsSavedWithItsCashLine()
        AddPaymentType("CASH", "CASH", 1)
        NewSale(12.3D)
        Pay("CASH", "20")
        Dim s = Saved()
        Assert.Equal(1, s.Sale.Rows.Count)
        Assert.Equal("C", s.Sale.Rows(0)("Status"))
        Assert.Equal(20D, CDec(s.Sale.Rows(0)("Cash")))
        Assert.Equal(7.7D, CDec(s.Sale.Rows(0)("Change")))
        Assert.Equal(1, s.Lines.Rows.Count)
        Assert.Equal("CASH", s.Lines.Rows(0)("PaymentType"))
        Assert.Equal(20D, CDec(s.Lines.Rows(0)("Amount")))
        Assert.DoesNotContain(mDialogs, Function(d) d.Contains("Payment"))
    End Sub

    <Fact>
    Public Sub SplitPaymentCompletesTheSaleOnTheLineThatCoversIt()
        AddPaymentType("CASH", "CASH", 1)
        AddPaymentType("VISA", "CARD", 2)
        NewSale(30D)
        Pay("VISA", "10")
        Assert.Equal(0, Saved().Sale.Rows.Count)
        Pay("CASH", "")
        Dim s = Saved()
        Assert.Equal(1, s.Sale.Rows.Count)
        Assert.Equal("C", s.Sale.Rows(0)("Status"))
        Assert.Equal(20D, CDec(s.Sale.Rows(0)("Cash")))
        Assert.Equal(10D, CDec(s.Sale.Rows(0)("Card")))
        Assert.Equal(0D, CDec(s.Sale.Rows(0)("Change")))
        Assert.Equal({"VISA", "CASH"}, s.Lines.Rows.Cast(Of DataRow).Select(Function(r) r("AcPaymentCode").ToString()).ToArray())
        Assert.DoesNotContain(mDialogs, Function(d) d.Contains("Payment"))
    End Sub

    <Fact>
    Public Sub EWalletPaymentAddsItsLineAndSettlementOnlyWhenTheWalletApproves()
        AddPaymentType("BOOST", "BOOST", 1)
        Exec("INSERT INTO AcBoostPaymentSetting (APIToken, MerchantID, OutletID, IsSandBox, EntryDate) VALUES ('token', 'M100', 'O1', 'N', @p0)", Date.Now)
        NewSale(18.5D)
        Dim screen = Pay("BOOST", "")
        Assert.Contains(mDialogs, Function(d) d.StartsWith("Payment not successful"))
        Assert.Equal(0, screen.FNBDataSet.AcCSMPayment.Rows.Count)
        Assert.Equal(0, Query("SELECT 1 FROM AcCSMPaymentSettle").Rows.Count)
        Assert.Equal(0, Saved().Sale.Rows.Count)

        BoostApiSDK.BoostAPIManager.Approve = True
        Try
            Pay("BOOST", "")
        Finally
            BoostApiSDK.BoostAPIManager.Approve = False
        End Try
        Dim s = Saved()
        Assert.Equal(1, s.Sale.Rows.Count)
        Assert.Equal("C", s.Sale.Rows(0)("Status"))
        Assert.Equal(18.5D, CDec(s.Sale.Rows(0)("Other")))
        Assert.Equal("BOOST", s.Lines.Rows.Cast(Of DataRow).Single()("AcPaymentCode"))
        Assert.Equal(1, Query("SELECT 1 FROM AcCSMPaymentSettle").Rows.Count)
    End Sub
    <Fact>
    Public Sub MifareTopUpIsWrittenToTheCardAndKeptWithTheSale()
        Const site = "0060000001"
        Dim device = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PR500Device.exe") & """ """ &
            IO.Path.Combine(Environment.CurrentDirectory, "COM7") & """ " & site & " 1234567890 0001 50") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        Try
            Assert.StartsWith("ready", device.StandardOutput.ReadLine())
            Exec("UPDATE SysSetting SET MifareSiteCode = @p0", site)
            Exec("UPDATE SysTerminalSetting SET MifareComPortName = 'COM7' WHERE Terminal = @p0", DefaultSetting.sTerminal)
            DefaultSetting.DefaultValue()
            AddPaymentType("CASH", "CASH", 1)
            NewSale(30D)
            Dim main = TouchFNB.My.MyProject.Forms.frmMain
            ' As the sales screen does when a top-up item is sold: the flags hold while payment is open.
            main.isMifareTopup = True
            main.dMifareTopupValue = 30D
            Try
                Pay("CASH", "30")
            Finally
                main.isMifareTopup = False
                main.dMifareTopupValue = 0D
            End Try
            Assert.Equal(1, Saved().Sale.Rows.Count)
            Dim trx = Query("SELECT MifareTrxType, MifareCardNo, MifareOpenValue, MifareValue, MifareBalanceValue FROM AcCSMMifareTrx")
            Assert.Equal(1, trx.Rows.Count)
            Assert.Equal("1234567890", trx.Rows(0)("MifareCardNo"))
            Assert.Equal(80D, CDec(trx.Rows(0)("MifareBalanceValue")))
            Assert.True(MifareManager.Instance.ReadCard())
            Assert.Equal(80D, MifareManager.Instance.MifareCardValue)
        Finally
            device.StandardInput.Close()
            If Not device.WaitForExit(3000) Then device.Kill()
        End Try
    End Sub
End Class
