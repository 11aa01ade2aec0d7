' Loads and sets up the held-sales retrieval screen, prints or designs the hold-sales report for
' the focused grid row, and builds the list of terminals whose databases can be reached. On load
' it may fetch payment link status, fills the open-sales table, starts the auto-refresh timer,
' restores the saved search mode and grid layout, and then runs the refresh button's handler.
' LoadTerminalList tests each configured POS server connection and binds the reachable ones to
' cboTerminal, keeping their source rows in drConnectionSuccessList. The report handlers pick a
' quotation or normal template from the focused row, and run the report against
' TerminalConnectionStr when it is set or through the local report path when it is not.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json

Partial Public Class frmRetrieve
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the AcClientSocketPOSServer rows whose database opened during the latest
    ''' LoadTerminalList run. It is cleared at the start of each run, so it never keeps rows from an
    ''' earlier probe.
    ''' </summary>
    Private drConnectionSuccessList As New List(Of DataRow)

    Dim TATerminal_OpenSales As New LookUpDataSetTableAdapters.OpenSalesTableAdapter
    Private IsRestoreTransaction As Boolean = False


    ''' <summary>
    ''' The theme is applied after InitializeComponent so that the themed controls already exist,
    ''' and it is skipped when the system theme is "Default".
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If Not DefaultSetting.sSysTheme = "Default" Then LoadCustomTheme()

    End Sub
    ''' <summary>
    ''' Maps each panel and button to a ThemeLibrary colour slot: plain panels use PanelType1, the
    ''' two combos use PanelType3, and payment and delete get the action and cancel button colours.
    ''' </summary>
    Public Sub LoadCustomTheme()

        Me.PanelHeader.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.pnlRight.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.btnCloseSide.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.btnOpen.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.cboRecordType.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        Me.cboSearchBy.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        Me.PanelOption.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.btnPayment.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        Me.btnDelete.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)

    End Sub

    Private Sub frmRetrieve_Load(sender As Object, e As EventArgs) Handles Me.Load


        frmMain.IsCalculatePromotion = True

        Dim dtLMG As DataTable
        ' Reads at most one invoice-store row for this counter and terminal. Payment link status
        ' is fetched only when such a row exists, so unconfigured terminals never show the wait
        ' dialog.
        dtLMG = FuncLib.OpenSql("SELECT TOP 1 MerchantID  ,MerchantKey  ,ServiceUrlProduction,IsPaymentLinkNeverExpired,PaymentLinkExpiredInDays,AcPaymentCode ,IsActive FROM [dbo].[AcRazerInvoiceStore] " &
                                     "Where AcLocationID = " & FuncLib.stQuotedStr(DefaultSetting.sDefaultCounter) &
                                     " and AcTerminalID = " & FuncLib.stQuotedStr(DefaultSetting.sTerminal) & "")
        If dtLMG.Rows.Count > 0 Then
            ' A failed fetch is recorded with InsertError and the log but does not stop the form
            ' from loading. Finally closes the wait dialog on both paths.
            Try
                FuncLib.ShowWaitDialog("Fetching Payment Link Status...", False, "")
                Dim UpdatePaymentLinkStatusHelper = New frmRetrieve_DirectPaymentLinkHelper()
                _GalsaroDPLRecords = UpdatePaymentLinkStatusHelper.FetchOpenSalesWithDPLGalsaroRecords()
                ' The fetched records are serialized to JSON so the log shows exactly what was
                ' returned.
                FuncLib.WriteLog("frmRetrieve_Load,_GalsaroDPLRecords," &
                                    JsonConvert.SerializeObject(_GalsaroDPLRecords))
            Catch ex As Exception
                FuncLib.InsertError(98000, "frmRetrieve_Load - Unable to fetch PaymentLink Status.", ex.ToString)
                FuncLib.WriteLog(ex.ToString)
                FuncLib.CloseWaitDialog(Me)
            Finally
                FuncLib.CloseWaitDialog(Me)
            End Try

        End If

        Me.OpenSalesTableAdapter.Fill(Me.LookUpDataSet.OpenSales)

        ' iRefreshRetrive is in seconds and Interval is in milliseconds, so a setting of 30 gives
        ' 30000.
        Me.TimerAuto.Interval = DefaultSetting.iRefreshRetrive * 1000
        Me.TimerAuto.Enabled = True

        ' A saved index that does not fit the combo's items throws, and the search mode then falls
        ' back to the first entry.
        Try
            Me.cboSearchBy.SelectedIndex = My.Settings.RetrieveSearch
        Catch
            Me.cboSearchBy.SelectedIndex = 0
        End Try

        Me.txtTableNo.Focus()
        ' The deposit void and refund buttons stay visible only when sDepositType equals 1.
        If Not DefaultSetting.sDepositType = 1 Then
            Me.btnVoidDeposit.Visible = False
            Me.btnRefundDeposit.Visible = False
        End If

        Dim formSettingAdapter As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        ' The grid layout is stored under the form name plus ".GridMainView1". With no saved row
        ' the columns are best-fitted instead, and the adapter is disposed even if the fill
        ' throws.
        Try
            Call formSettingAdapter.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name + ".GridMainView1")
            If Me.FNBDataSet.AcFormSetting.Rows.Count = 0 Then
                Me.GridMainView1.BestFitColumns()
            Else
                FuncLib.LoadGridSetting(Me.GridMainView1, Me.FNBDataSet.AcFormSetting)
            End If
        Finally
            formSettingAdapter.Dispose()
        End Try
        ' The refresh handler runs last, after the timer, search mode and grid layout are set.
        Me.btnRefresh.PerformClick()

    End Sub
    ''' <summary>
    ''' The dictionary key is the terminal ID and its value is the connection string. This terminal
    ''' is added first with an empty string, and that empty value is the case the report handlers
    ''' treat as local.
    ''' </summary>
    Private Sub LoadTerminalList()
        Dim listAccessableTerminalId As New Dictionary(Of String, String)

        listAccessableTerminalId.Add(DefaultSetting.sTerminal, "")

        ' Skips the server row for this terminal at the sUpCounter location, because this terminal
        ' is already in the list.
        Dim tmpTerminalList As DataTable = FuncLib.OpenSql("Select * from AcClientSocketPOSServer where Not (AcLocationID = " & FuncLib.stQuotedStr(DefaultSetting.sUpCounter) &
                                                          " and TerminalID = " & FuncLib.stQuotedStr(DefaultSetting.sTerminal) & " )")
        drConnectionSuccessList.Clear()
        FuncLib.ShowWaitDialog("Connecting Terminal In Progress....", False, "")
        For Each drTerminalList As DataRow In tmpTerminalList.Rows
            Dim ServerConnStr As String = "Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};"
            Dim TerminalConnection As String = String.Format(ServerConnStr, drTerminalList.Item("POSDatabaseInstance"),
                                                                drTerminalList.Item("POSDatabaseName"),
                                                                drTerminalList.Item("POSDatabaseUsername"),
                                                                drTerminalList.Item("POSDatabasePassword"))

            ' Each server is opened only to test whether it can be reached, then disposed. A
            ' failed open is swallowed, so that terminal is left out of both lists.
            POSServer_SQLClient = New SqlConnection(TerminalConnection)
            Try
                POSServer_SQLClient.Close()
                POSServer_SQLClient.Open()
                ' Dictionary.Add throws on a repeated terminal ID. Because it runs before the row
                ' is recorded, a duplicate is dropped from both the combo and
                ' drConnectionSuccessList.
                listAccessableTerminalId.Add(drTerminalList.Item("TerminalID").ToString(), TerminalConnection)
                drConnectionSuccessList.Add(drTerminalList)
            Catch ex As Exception
            End Try
            POSServer_SQLClient.Dispose()

        Next

        ' A BindingSource over the dictionary exposes KeyValuePair items, so the combo shows
        ' terminal IDs and returns the connection string as its value.
        cboTerminal.DisplayMember = "Key"
        cboTerminal.ValueMember = "Value"
        cboTerminal.DataSource = New BindingSource(listAccessableTerminalId, Nothing)
        FuncLib.CloseWaitDialog(frmDialog)
    End Sub

    Private Sub SetRetailScreen()

        'If rockey = 2, hide payment button
        If frmLogin.iRockey = 2 Then
            Me.btnPayment.Visible = False
        End If

        If DefaultSetting.sIsRetail = "Y" Or frmLogin.iRockey = 3 Then
            Me.btnWaitList.Visible = False
            Me.btnResendKitchen.Visible = False
            Me.btnReservation.Visible = False
        Else
            Me.btnWaitList.Visible = True
            Me.btnResendKitchen.Visible = True
            Me.btnReservation.Visible = True
        End If

    End Sub

#Region " Report"
''' <summary>
''' Needs access right 10073 and at least one grid row. The focused document is printed only if its
''' master and detail amounts tally. Otherwise a message asks the user to rehold, and the screen
''' goes to sales instead.
''' </summary>
Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
    If Not FuncLib.CheckUserAccess("10073") Then Exit Sub
    If Me.GridMainView1.RowCount > 0 Then

        If Not FuncLib.CheckMasterDetailTally(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()) Then
            FuncLib.ShowWaitDialog("Master Detail Amount Not Tally." & vbNewLine & "Please Rehold the Sales.", True, "")
            Me.btnGoToSales.PerformClick()
            Exit Sub
        End If

        ' Quotations use HoldSalesQuo.mrt and other rows use HoldSales.mrt. A non-empty
        ' TerminalConnectionStr sends the report to that terminal's database rather than through
        ' GenerateReport.
        If Me.GridMainView1.GetFocusedRowCellValue("IsQuotation").ToString() = "Y" Then
            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                FuncLib.GenerateTerminalReport(TerminalConnectionStr, "Exec pfRpPosCashSales " & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSalesQuo.mrt", 2, "")
            Else
                FuncLib.GenerateReport("Exec pfRpPosCashSales " & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSalesQuo.mrt", 2, "")
            End If
        Else
            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                FuncLib.GenerateTerminalReport(TerminalConnectionStr, "Exec pfRpPosCashSales " & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSales.mrt", 2, "")
            Else
                FuncLib.GenerateReport("Exec pfRpPosCashSales " & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSales.mrt", 2, "")
            End If
        End If

    End If
End Sub
    ''' <summary>
    ''' Chooses the template and database the same way as printing, but passes 1 instead of 2, has
    ''' no tally check, and afterwards calls frmMain.GenReportDlls with the same template name.
    ''' </summary>
    Private Sub btnDesign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDesign.Click
        If Not CheckUserAccess("10259") Then Exit Sub

        If Me.GridMainView1.RowCount > 0 Then

            If Me.GridMainView1.GetFocusedRowCellValue("IsQuotation").ToString() = "Y" Then
                If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                    FuncLib.GenerateTerminalReport(TerminalConnectionStr, "Exec pfRpPosCashSales" & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSalesQuo.mrt", 1, "")
                Else
                    FuncLib.GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSalesQuo.mrt", 1, "")
                End If
            Else
                If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                    FuncLib.GenerateTerminalReport(TerminalConnectionStr, "Exec pfRpPosCashSales" & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSales.mrt", 1, "")
                Else
                    FuncLib.GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(Me.GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString()), "HoldSales", "HoldSales.mrt", 1, "")
                End If
            End If

            If Me.GridMainView1.GetFocusedRowCellValue("IsQuotation").ToString() = "Y" Then
                frmMain.GenReportDlls("HoldSalesQuo.mrt")
            Else
                frmMain.GenReportDlls("HoldSales.mrt")
            End If

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Passes Nothing as the event arguments, so btnGoToSales_Click must not rely on e.
    ''' </summary>
    Private Sub dgOpenSales_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        btnGoToSales_Click(btnGoToSales, Nothing)
    End Sub

End Class
