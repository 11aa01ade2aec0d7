' Lists this terminal's most recent completed cash-sale receipts and lets the user preview, print
' or open the report designer for the selected one. Load fills dsSearchItem (bound through
' bsSearchItem to gvSearch), sets button visibility from access rights and configured payment
' types, and restores the saved grid layout. Each action button first checks that the grid has
' rows and, when bDMCashSales is True, calls bIsOwnOutletCashSales, which also sets
' CashSalesTerminalConnectionStr. GenReport reads that string, so the check has to run before it.
' DDReceiptGroup's text then picks GenReport, GenStaffMealReport or GenCreditSalesReport, with
' print type 0 from Preview, 1 from Design and 2 from Print.
Imports System.Text
Imports System.Data.SqlClient
Imports SmartIMSConnectionLib
Imports SmartAccLibrary

Partial Public Class frmReprintReceipt
    Inherits System.Windows.Forms.Form

    Dim dtRemark As New DataTable
    Dim dtSerial As New DataTable
    Dim dtSerialMatch As New DataTable
    ''' <summary>
    ''' When True, Preview, Print and Design each call bIsOwnOutletCashSales first; Load resets it
    ''' to False.
    ''' </summary>
    Public bDMCashSales As Boolean = False
    Public IsUseFilter As Boolean = False

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Mono's BindingSource drops a DataMember that the form's own DataSet only holds once its
        ' initialisation ends, so the binding is named again here.
        bsSearchItem.DataMember = dtSearchItem.TableName

        ' Any theme other than "Default" repaints the panels and search controls; with "Default"
        ' the designer colours stay.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel4.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        cboFilter.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        cboSearchBy.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        txtValue.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btnSearch.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
    End Sub


    Private Sub frmPreviewReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sReportType = "CASHSALES"

        Dim sSQL As New StringBuilder
        ' Only completed ('C'), non-deposit-voided receipts of this terminal are loaded, newest
        ' DocumentTime first, ten at most. Total adds CentBalance back onto NetAmount, and Cash is
        ' cash minus change, so 50 tendered with 7.50 change shows 42.50.
        sSQL.AppendLine("Select Top 10 DocumentNo as ReceiptNo, DocumentDate as Date,DocumentTime,CardId,CustomerName,(NetAmount+CentBalance)as Total, Deposit, Remark,ReceiptNo as HoldReceipt,RefundReceiptNo,TableNo,CreateBy,SalesPerson,IsNull(InCardNo,'') as InCardNo,IsNull(InCardSaleApprovalNo,'') as InCardSaleApprovalNo, (cash-change) as Cash, Card,Other , IncardRemark1,IncardRemark2,SolvaDexOrderID,ShipTel1 from AcCSM Where Status = 'C' and IsDepositVoid = 'N' and Terminal = " & stQuotedStr(DefaultSetting.sTerminal) & " order by documentTime Desc")

        Dim da As New SqlDataAdapter(sSQL.ToString(), frmLogin.ConnectionString)
        ' An empty group text makes the action buttons take the plain receipt branch. In VB an
        ' empty string also equals Nothing.
        DDReceiptGroup.Text = ""
        ' Clearing first keeps a reopened form from appending to rows left by a previous fill.
        dsSearchItem.Clear()
        da.Fill(dsSearchItem, "SearchItem")
        da.Dispose()

        ' Only the button is hidden here; btnDesign_Click checks the same right again with
        ' CheckUserAccess.
        If Not CheckUserAccessIsGranted("10259") Then
            btnDesign.Visible = False
        End If

        cboSearchBy.SelectedIndex = 0
        cboFilter.SelectedIndex = 1
        btnFullTaxInvoice.Visible = True
        bDMCashSales = False

        ' The e-wallet slip button appears only when at least one payment code of these types
        ' exists; FASSPAY is tested separately below.
        If OpenSql("Select AcPaymentCode from AcPayment where Paymenttype in('BOOST','88MTNG','88MALIPAY','88UNIFIED','SARAWAKPAY')").Rows.Count > 0 Then
            btnPrinteWalletSlip.Visible = True
        Else
            btnPrinteWalletSlip.Visible = False
        End If

        If OpenSql("Select AcPaymentCode from AcPayment where Paymenttype in('FASSPAY')").Rows.Count > 0 Then
            btnPrintFassPay.Visible = True
        Else
            btnPrintFassPay.Visible = False
        End If

        ' The grid layout is stored under the key "<form name>.<grid name>". Finally disposes the
        ' adapter even when filling or applying the layout throws.
        Dim ta As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            ta.FillByObjectId(FnbDataSet.AcFormSetting, Me.Name & "." & gvSearch.Name)
            LoadGridSetting(gvSearch, FnbDataSet.AcFormSetting)
        Finally
            ta.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Builds the cash-sale receipt from pfRpPosCashSales for sDocNo. The print mode, the
    ''' multi-report setting, dot-matrix mode and sTerminalConnnectionStr decide the template, the
    ''' printer and which database supplies the data.
    ''' </summary>
    Sub GenReport(ByVal sDocNo As String, ByVal PrintType As Integer, sTerminalConnnectionStr As String)

        ' In receipt-printing mode 2 with design type 1, the scan-print format option picks what
        ' to work on: 0 passes the header to frmMain, 1 the body template, 2 the footer, 3 the
        ' full CashSales.mrt.
        If DefaultSetting.iReceiptPrinting = 2 And PrintType = 1 Then
            Select Case frmScanPrintReportFormat.ScanPrintFormatOption
                Case 0
                    frmMain.ScanPrintHeader(PrintType)
                Case 1
                    GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", "body.mrt", PrintType, "")
                Case 2
                    GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", "footer.mrt", PrintType, "")
                Case 3
                    GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", "CashSales.mrt", PrintType, "")
            End Select
        Else
            If DefaultSetting.sReceiptPromptMultiRep = "Y" Then
                Dim sSelectedMultiReport As String = ""
                Dim sReportPath As String = ""
                Dim sPrinterName As String = ""
                sSelectedMultiReport = frmMultiReport.ExecMultiReport("CashSales")

                ' Turns the full path chosen in frmMultiReport into a path relative to the Report
                ' folder. If StartupPath is C:\App, "C:\App\Report\" is 14 characters, so
                ' C:\App\Report\Alt.mrt becomes Alt.mrt. The chosen path is assumed to start with
                ' that folder; a shorter string makes Substring throw.
                sReportPath = sSelectedMultiReport.Substring((Application.StartupPath + "\Report\").Length, sSelectedMultiReport.Length - (Application.StartupPath + "\Report\").Length)

                ' Only type 0 asks for a printer. If the dialog is cancelled, sPrinterName stays
                ' empty and is passed on unchanged.
                If PrintType = 0 Then
                    Dim dr As DialogResult = PrintDialog1.ShowDialog
                    If dr = Windows.Forms.DialogResult.OK Then
                        sPrinterName = PrintDialog1.PrinterSettings.PrinterName.ToString
                    End If
                Else
                    sPrinterName = ""
                End If

                If sIsPrintReportInDotMatrix = "Y" Then
                    GenerateReportDotmatrix("Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", sReportPath, PrintType, sPrinterName)
                Else
                    GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", sReportPath, PrintType, sPrinterName)
                End If
            Else
                If sIsPrintReportInDotMatrix = "Y" Then
                    GenerateReportDotmatrix("Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", "CashSales.mrt", PrintType, "")
                Else
                    ' Only this standard-template branch reads sTerminalConnnectionStr. When it is
                    ' set, bIsOwnOutletCashSales found the receipt on another terminal's database,
                    ' and the report data comes from there.
                    If String.IsNullOrEmpty(sTerminalConnnectionStr) = True Then
                        GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", "CashSales.mrt", PrintType, "")
                    Else
                        GenerateTerminalReport(sTerminalConnnectionStr, "Exec pfRpPosCashSales" & stQuotedStr(sDocNo), "CashSales", "CashSales.mrt", PrintType, "")
                    End If

                End If
            End If
        End If

        ' After an actual print (type 2) in mode 2, the paper is fed and cut only when the
        ' scan-print cut setting is "Y".
        If DefaultSetting.iReceiptPrinting = 2 And PrintType = 2 Then
            If sIsScanPrintCut = "Y" Then
                RawPrinter.FeedPaper()
                RawPrinter.CutPaper()
            End If

        End If

        ' The parameter is passed by value, so only the local copy is cleared.
        ' CashSalesTerminalConnectionStr keeps its value until bIsOwnOutletCashSales sets it
        ' again.
        sTerminalConnnectionStr = ""

    End Sub
    ''' <summary>
    ''' Follows GenReport's flow but uses pfRpPOSStaffMeal and StaffMeal.mrt. There is no dot-matrix
    ''' or other-terminal branch, so the report always reads the local database.
    ''' </summary>
    Sub GenStaffMealReport(ByVal sDocNo As String, ByVal PrintType As Integer)

        If DefaultSetting.iReceiptPrinting = 2 And PrintType = 1 Then
            Select Case frmScanPrintReportFormat.ScanPrintFormatOption
                Case 0
                    frmMain.ScanPrintHeader(PrintType)
                Case 1
                    GenerateReport("Exec pfRpPOSStaffMeal" & stQuotedStr(sDocNo), "CashSales", "body.mrt", PrintType, "")
                Case 2
                    GenerateReport("Exec pfRpPOSStaffMeal" & stQuotedStr(sDocNo), "CashSales", "footer.mrt", PrintType, "")
                Case 3
                    GenerateReport("Exec pfRpPOSStaffMeal" & stQuotedStr(sDocNo), "CashSales", "StaffMeal.mrt", PrintType, "")
            End Select
        Else
            If DefaultSetting.sReceiptPromptMultiRep = "Y" Then
                Dim sSelectedMultiReport As String = ""
                Dim sReportPath As String = ""
                Dim sPrinterName As String = ""
                sSelectedMultiReport = frmMultiReport.ExecMultiReport("CashSales")

                sReportPath = sSelectedMultiReport.Substring((Application.StartupPath + "\Report\").Length, sSelectedMultiReport.Length - (Application.StartupPath + "\Report\").Length)

                ' There is no Else here; for types 1 and 2, sPrinterName keeps its initial empty
                ' value.
                If PrintType = 0 Then
                    Dim dr As DialogResult = PrintDialog1.ShowDialog
                    If dr = Windows.Forms.DialogResult.OK Then
                        sPrinterName = PrintDialog1.PrinterSettings.PrinterName.ToString
                    End If
                End If
                GenerateReport("Exec pfRpPOSStaffMeal" & stQuotedStr(sDocNo), "CashSales", sReportPath, PrintType, sPrinterName)
            Else
                GenerateReport("Exec pfRpPOSStaffMeal" & stQuotedStr(sDocNo), "CashSales", "StaffMeal.mrt", PrintType, "")
            End If
        End If

        If DefaultSetting.iReceiptPrinting = 2 And PrintType = 2 Then
            If sIsScanPrintCut = "Y" Then
                RawPrinter.FeedPaper()
                RawPrinter.CutPaper()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same flow for credit sales with pfRpPosCreditSales and CreditSales.mrt. The multi-report
    ''' list is asked for "CreditSales", while GenerateReport still receives "CashSales" as its
    ''' category.
    ''' </summary>
    Sub GenCreditSalesReport(ByVal sDocNo As String, ByVal PrintType As Integer)

        If DefaultSetting.iReceiptPrinting = 2 And PrintType = 1 Then
            Select Case frmScanPrintReportFormat.ScanPrintFormatOption
                Case 0
                    frmMain.ScanPrintHeader(PrintType)
                Case 1
                    GenerateReport("Exec pfRpPosCreditSales" & stQuotedStr(sDocNo), "CashSales", "body.mrt", PrintType, "")
                Case 2
                    GenerateReport("Exec pfRpPosCreditSales" & stQuotedStr(sDocNo), "CashSales", "footer.mrt", PrintType, "")
                Case 3
                    GenerateReport("Exec pfRpPosCreditSales" & stQuotedStr(sDocNo), "CashSales", "CreditSales.mrt", PrintType, "")
            End Select
        Else
            If DefaultSetting.sReceiptPromptMultiRep = "Y" Then
                Dim sSelectedMultiReport As String = ""
                Dim sReportPath As String = ""
                Dim sPrinterName As String = ""
                sSelectedMultiReport = frmMultiReport.ExecMultiReport("CreditSales")

                sReportPath = sSelectedMultiReport.Substring((Application.StartupPath + "\Report\").Length, sSelectedMultiReport.Length - (Application.StartupPath + "\Report\").Length)

                If PrintType = 0 Then
                    Dim dr As DialogResult = PrintDialog1.ShowDialog
                    If dr = Windows.Forms.DialogResult.OK Then
                        sPrinterName = PrintDialog1.PrinterSettings.PrinterName.ToString
                    End If
                Else
                    sPrinterName = ""
                End If

                GenerateReport("Exec pfRpPosCreditSales" & stQuotedStr(sDocNo), "CashSales", sReportPath, PrintType, sPrinterName)
            Else
                GenerateReport("Exec pfRpPosCreditSales" & stQuotedStr(sDocNo), "CashSales", "CreditSales.mrt", PrintType, "")
            End If
        End If

        If DefaultSetting.iReceiptPrinting = 2 And PrintType = 2 Then
            If sIsScanPrintCut = "Y" Then
                RawPrinter.FeedPaper()
                RawPrinter.CutPaper()
            End If
        End If

    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        ' With no rows, bsSearchItem.Current would be Nothing and the cast below would fail, so
        ' nothing happens.
        If gvSearch.DataRowCount > 0 Then
            If bDMCashSales = True Then
                If bIsOwnOutletCashSales() = False Then
                    ShowWaitDialog("This function is not allowed for Cross Outlet Receipt.", True, "")
                    Exit Sub
                End If
            End If

            ' The receipt number comes from the bound current row, which is the row selected in
            ' gvSearch.
            Dim dr As DataRow = CType(bsSearchItem.Current, DataRowView).Row
            If DDReceiptGroup.Text = "StaffMeal" Then
                GenStaffMealReport(dr("ReceiptNO").ToString, 0)
            ElseIf DDReceiptGroup.Text = " " Or DDReceiptGroup.Text = Nothing Or DDReceiptGroup.Text = "Receipt" Then
                GenReport(dr("ReceiptNo").ToString, 0, CashSalesTerminalConnectionStr)
            ElseIf DDReceiptGroup.Text = "Credit Sales" Then
                GenCreditSalesReport(dr("ReceiptNo").ToString, 0)
            End If
        End If
    End Sub


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If gvSearch.DataRowCount > 0 Then
            If bDMCashSales = True Then
                If bIsOwnOutletCashSales() = False Then
                    ShowWaitDialog("This function is not allowed for Cross Outlet Receipt.", True, "")
                    Exit Sub
                End If
            End If

            ' Print uses type 2, which in mode 2 also allows the paper feed and cut in the Gen
            ' methods.
            Dim dr As DataRow = CType(bsSearchItem.Current, DataRowView).Row
            If DDReceiptGroup.Text = "StaffMeal" Then
                GenStaffMealReport(dr("ReceiptNO").ToString, 2)
            ElseIf DDReceiptGroup.Text = " " Or DDReceiptGroup.Text = Nothing Or DDReceiptGroup.Text = "Receipt" Then
                GenReport(dr("ReceiptNO").ToString, 2, CashSalesTerminalConnectionStr)
            ElseIf DDReceiptGroup.Text = "Credit Sales" Then
                GenCreditSalesReport(dr("ReceiptNO").ToString, 2)
            End If
        End If
    End Sub

    Private Sub btnDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesign.Click
        ' The access right is checked again because a hidden button can still be reached by other
        ' code paths.
        If Not CheckUserAccess("10259") Then Exit Sub
        If gvSearch.DataRowCount > 0 Then
            If bDMCashSales = True Then
                If bIsOwnOutletCashSales() = False Then
                    ShowWaitDialog("This function is not allowed for Cross Outlet Receipt.", True, "")
                    Exit Sub
                End If
            End If

            Dim dr As DataRow = CType(bsSearchItem.Current, DataRowView).Row
            If DDReceiptGroup.Text = "StaffMeal" Then
                GenStaffMealReport(dr("ReceiptNO").ToString, 1)
            ElseIf DDReceiptGroup.Text = " " Or DDReceiptGroup.Text = Nothing Or DDReceiptGroup.Text = "Receipt" Then
                GenReport(dr("ReceiptNO").ToString, 1, CashSalesTerminalConnectionStr)
            ElseIf DDReceiptGroup.Text = "Credit Sales" Then
                GenCreditSalesReport(dr("ReceiptNO").ToString, 1)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Returns True when the current receipt is found either in the local AcCSM or in another
    ''' terminal's database. As a side effect it sets CashSalesTerminalConnectionStr: empty for a
    ''' local hit, that terminal's connection string for a remote hit.
    ''' </summary>
    Private Function bIsOwnOutletCashSales() As Boolean
        Dim bIsOwn As Boolean = False
        Dim dr As DataRow = CType(bsSearchItem.Current, DataRowView).Row
        Dim sSQL As String
        Dim dtResult As DataTable
        Dim dtTerminal As DataTable

        ' The same SQL text is reused unchanged against each remote server below.
        sSQL = "Select * from AcCSM where Status = 'C' and IsDepositVoid = 'N' and DocumentNo=" & stQuotedStr(CStr(dr("ReceiptNo")))
        dtResult = OpenSql(sSQL)
        If dtResult.Rows.Count > 0 Then
            CashSalesTerminalConnectionStr = ""
            bIsOwn = True 'Outlet Sales
        Else
            ' Lists every POS server except the one matching both this location and this terminal,
            ' so the local database is not searched a second time.
            dtTerminal = OpenSql("Select * from AcClientSocketPOSServer where Not (AcLocationID = " & stQuotedStr(DefaultSetting.sUpCounter) & " and TerminalID = " & stQuotedStr(DefaultSetting.sTerminal) & " )")
            If dtTerminal.Rows.Count > 0 Then
                For Each drServer As DataRow In dtTerminal.Rows
                    Try
                        Dim sConnectionStr As String
                        ' The connection string is built from the credentials stored in each
                        ' AcClientSocketPOSServer row.
                        sConnectionStr = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", drServer("POSDatabaseInstance"),
                                                               drServer("POSDatabaseName"),
                                                               drServer("POSDatabaseUsername"),
                                                               drServer("POSDatabasePassword"))
                        Dim ada As New SqlDataAdapter(sSQL, sConnectionStr)
                        ' Emptying the table first means the row count below reflects only the
                        ' server just queried.
                        dtResult.Clear()
                        Me.Cursor = Cursors.WaitCursor
                        ada.Fill(dtResult)
                        ada.Dispose()
                        Me.Cursor = Cursors.Default
                        If dtResult.Rows.Count > 0 Then
                            CashSalesTerminalConnectionStr = sConnectionStr
                            bIsOwn = True
                            ' The first server that holds the receipt wins, and the rest are
                            ' skipped.
                            Exit For
                        End If
                    Catch ex As Exception
                        ' An unreachable or failing server is skipped after restoring the cursor,
                        ' and the loop moves on to the next one. If no server matches, the method
                        ' returns False and CashSalesTerminalConnectionStr is not changed in that
                        ' path.
                        Me.Cursor = Cursors.Default
                    End Try
                Next
            Else
                CashSalesTerminalConnectionStr = ""
            End If
        End If

        Return bIsOwn
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Disposing the form closes it.
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' There is no Handles clause; this is reached from the Up arrow key in txtValue.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        bsSearchItem.MovePrevious()
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        bsSearchItem.MoveNext()
    End Sub

    ''' <summary>
    ''' Enter with text runs the search and clears the box. Enter on an empty box prints the
    ''' selected receipt, exactly as the Print button does. The Up and Down arrows move the grid
    ''' selection without leaving the text box.
    ''' </summary>
    Private Sub txtValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtValue.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtValue.Text <> "" Then
                btnSearch_Click(sender, e)
                txtValue.Text = ""
            Else
                btnPrint_Click(sender, e)
            End If
        ElseIf e.KeyCode = Keys.Up Then
            btnUp_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            btnDown_Click(sender, e)

        End If
    End Sub

End Class
