' Shows the documents still waiting to go to Xilnex (sales, vouchers, shipments and deposits) in
' four grids, and uploads them when OK is clicked. Load fills the dtSale, dtVoucher, dtShipment
' and dtDeposit fields and binds them to the grids. btnOK_Click walks the sale, voucher and
' shipment rows loaded at that point and passes each DocumentNo to one SmartXilnexProcessManager.
' It then runs three deposit batches from fresh queries (submit, update, cancel) and re-queries
' each grid, so each grid then shows only what is still pending.
Imports DevExpress.XtraEditors

Public Class frmSmartXilnexUploadSale
    ''' <summary>
    ''' Pending sales bound to GrdXilnexPending. Load must fill it before btnOK_Click reads its
    ''' rows, and it is replaced after the sales batch.
    ''' </summary>
    Dim dtSale As DataTable
    ''' <summary>
    ''' Pending vouchers. Filled on Load and replaced after the voucher batch in btnOK_Click.
    ''' </summary>
    Dim dtVoucher As DataTable
    ''' <summary>
    ''' Pending shipments. Filled on Load and replaced after the shipment batch.
    ''' </summary>
    Dim dtShipment As DataTable
    ''' <summary>
    ''' Display-only union of the three deposit states. The deposit batches do not iterate it; they
    ''' run their own queries.
    ''' </summary>
    Dim dtDeposit As DataTable


    ''' <summary>
    ''' Applies the custom theme only when the system theme setting is anything other than
    ''' "Default".
    ''' </summary>
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub
    ''' <summary>
    ''' Recolours the header panel, the two body panels and the OK button from the shared theme
    ''' palette.
    ''' </summary>
    Sub LoadCustomTheme()
        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl10.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOK.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub

    ''' <summary>
    ''' Runs six batches in a fixed order: sales, vouchers, shipments, deposit submit, deposit
    ''' update and deposit refund. Each batch shows a progress dialog and closes it before the next
    ''' batch starts.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        ' A single manager instance handles every call in all six batches.
        Dim mSmartTouchSale As New SmartXilnexProcessManager

        ' The total is taken once before the loop. The third of ten rows shows "Process Sales
        ' Record 3 of 10".
        Dim iCount As Integer = dtSale.Rows.Count
        Dim icurCount As Integer
        Me.Cursor = Cursors.WaitCursor
        For Each drSale As DataRow In dtSale.Rows
            icurCount += 1
            FuncLib.ShowWaitDialog("Process Sales Record " & icurCount.ToString & " of " & iCount.ToString, False, "")

            ' A sale whose accsm row has a non-empty RefundReceiptNo goes to XilnexSalesReturn.
            ' Every other sale goes to XilnexSalesSubmit.
            Dim dtTemp As DataTable = OpenSql("select * from accsm where Documentno = " & stQuotedStr(drSale("DocumentNo")) & " and ISNull(RefundReceiptNo,'') <> '' ")
            If dtTemp.Rows.Count > 0 Then
                mSmartTouchSale.XilnexSalesReturn(drSale("DocumentNo").ToString)
            Else
                mSmartTouchSale.XilnexSalesSubmit(drSale("DocumentNo").ToString)
            End If
        Next
        FuncLib.CloseWaitDialog(Me)
        ' The grid is detached, then rebound below to the re-queried table, so it shows only sales
        ' still lacking a XilnexDocumentNo and ResponseStatus after this batch.
        GrdXilnexPending.DataSource = Nothing
        ' The left join to history keeps never-attempted sales, with an empty error.
        ' This query lists only sales whose m.IsDepositTransaction is 'N', as on Load.
        dtSale = OpenSql("Select axss.DocumentNo, axss.LastSubmitedTime, axssh.ErrorMessage  from AcXilnexSalesSubmit axss left join (select DocumentNo,ErrorMessage from AcXilnexSalesSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axss.DocumentNo = axssh.DocumentNo left join Accsm m on axss.Documentno = m.Documentno  where IsNull(XilnexDocumentNo,'') = '' and IsNull(ResponseStatus,'') = '' and m.IsDepositTransaction = 'N'")
        GrdXilnexPending.DataSource = dtSale

        ' The counter is reset so the progress text for vouchers starts again at 1.
        iCount = dtVoucher.Rows.Count
        icurCount = 0
        Me.Cursor = Cursors.WaitCursor
        For Each drVoucher As DataRow In dtVoucher.Rows
            icurCount += 1
            FuncLib.ShowWaitDialog("Process Voucher Record " & icurCount.ToString & " of " & iCount.ToString, False, "")
            mSmartTouchSale.XilnexVoucherSubmit(drVoucher("DocumentNo").ToString)
        Next
        FuncLib.CloseWaitDialog(Me)
        ' The inner join to the latest history row means only vouchers with at least one recorded
        ' attempt and an empty SubmitStatus are listed.
        dtVoucher = OpenSql("Select axvs.DocumentNo, axvs.LastSubmittedDate, axssh.ErrorMessage from AcXilnexVoucherSubmit axvs join (select DocumentNo,ErrorMessage from AcXilnexVoucherSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexVoucherSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axvs.DocumentNo = axssh.DocumentNo where IsNull(SubmitStatus,'') = ''")
        GrdVoucherPending.DataSource = dtVoucher

        ' The shipment batch iterates the rows loaded before OK was clicked, not any new ones.
        iCount = dtShipment.Rows.Count
        icurCount = 0
        Me.Cursor = Cursors.WaitCursor
        For Each drShipment As DataRow In dtShipment.Rows
            icurCount += 1
            FuncLib.ShowWaitDialog("Process Shipment Record " & icurCount.ToString & " of " & iCount.ToString, False, "")
            mSmartTouchSale.XilnexShipmentSubmit(drShipment("DocumentNo").ToString)
        Next
        FuncLib.CloseWaitDialog(Me)
        ' As with vouchers, only shipments with a history row and an empty SubmitStatus reappear.
        dtShipment = OpenSql("Select axss.DocumentNo, axss.LastSubmittedDate, axssh.ErrorMessage from AcXilnexShipmentSubmit axss join (select DocumentNo,ErrorMessage from AcXilnexShipmentSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexShipmentSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axss.DocumentNo = axssh.DocumentNo  where IsNull(SubmitStatus,'') = ''")
        GrdShipmentPending.DataSource = dtShipment

        ' Deposits are re-read here rather than taken from dtDeposit. Every deposit row without a
        ' XilnexDepositDocumentno is submitted as a sales order.
        Dim DtXilnexDeopisDocument As DataTable = OpenSql("Select *  from AcXilnexDepositSalesSubmit  where isNUll(XilnexDepositDocumentno,'') = '' ")
        iCount = DtXilnexDeopisDocument.Rows.Count
        icurCount = 0
        Me.Cursor = Cursors.WaitCursor
        For Each drDeposit As DataRow In DtXilnexDeopisDocument.Rows
            icurCount += 1
            FuncLib.ShowWaitDialog("Process Deposit Submit Record " & icurCount.ToString & " of " & iCount.ToString, False, "")
            mSmartTouchSale.XilnexSalesOrderSubmit(drDeposit("DocumentNo").ToString)
        Next
        FuncLib.CloseWaitDialog(Me)

        Dim DtXilnexDeopisUpdate As DataTable
        ' Runs after the submit batch, so it sees that batch's results. It pairs each deposit
        ' document (HoldSalesNo, matched to accsm.receiptno) with its deposit-flagged sale that
        ' still has no XilnexDocumentNo. The pair then goes to XilnexSalesOrderUpdate.
        DtXilnexDeopisUpdate = OpenSql("Select  axdss.Documentno as HoldSalesNo,  axss.Documentno as DocumentNo from acxilnexdepositsalessubmit axdss  left join accsm m on m.receiptno = axdss.Documentno left join AcXilnexSalesSubmit axss on axss.documentno = m.documentno where  m.IsDepositTransaction  = 'Y' and isnull(axss.xilnexdocumentno,'') = '' ")
        ' A separate total is used for this batch, but the icurCount counter is shared and reset
        ' here.
        Dim iCountUpdate As Integer = DtXilnexDeopisUpdate.Rows.Count
        icurCount = 0
        Me.Cursor = Cursors.WaitCursor
        For Each drDeposit As DataRow In DtXilnexDeopisUpdate.Rows
            icurCount += 1
            FuncLib.ShowWaitDialog("Process Deposit Submit Update Record " & icurCount.ToString & " of " & iCountUpdate.ToString, False, "")
            mSmartTouchSale.XilnexSalesOrderUpdate(drDeposit("HoldSalesNo").ToString, drDeposit("DocumentNo").ToString)
        Next
        FuncLib.CloseWaitDialog(Me)

        Dim DtXilnexDeopisRefund As DataTable

        ' Deposits flagged IsToRefundDeposit 'Y' that have no RefundReceiptNo yet are cancelled
        ' through XilnexSalesOrderCancel.
        DtXilnexDeopisRefund = OpenSql("select * from AcXilnexDepositSalesSubmit  where IsToRefundDeposit = 'Y' and isNUll(RefundReceiptNo,'') = ''")
        iCount = DtXilnexDeopisRefund.Rows.Count
        icurCount = 0
        Me.Cursor = Cursors.WaitCursor
        For Each drDeposit As DataRow In DtXilnexDeopisRefund.Rows
            icurCount += 1
            FuncLib.ShowWaitDialog("Process Deposit Refund Record " & icurCount.ToString & " of " & iCount.ToString, False, "")

            mSmartTouchSale.XilnexSalesOrderCancel(drDeposit("DocumentNo").ToString)
        Next
        FuncLib.CloseWaitDialog(Me)


        ' Unions the three deposit criteria used by the batches above, each limited to documents
        ' with a history row. UNION removes duplicates, so a deposit that is both unsubmitted and
        ' marked for refund appears once.
        dtDeposit = OpenSql(vbCrLf & vbCrLf & "Select axdss.DocumentNo, axdss.LastSubmittedDate , axssh.ErrorMessage  " &
"from AcXilnexDepositSalesSubmit axdss join (select DocumentNo,ErrorMessage from AcXilnexDepositSalesSubmitHist a where a.AttemptDate = " &
"(Select max(b.AttemptDate) from AcXilnexDepositSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh " &
"on axdss.DocumentNo = axssh.DocumentNo where isNUll(XilnexDepositDocumentno,'') = ''" & vbCrLf & vbCrLf & "union" & vbCrLf & vbCrLf &
" Select  axdss.DocumentNo, axdss.LastSubmittedDate, axssh.ErrorMessage  from acxilnexdepositsalessubmit axdss join (select DocumentNo,ErrorMessage from AcXilnexDepositSalesSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexDepositSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axdss.DocumentNo = axssh.DocumentNo left join accsm m on m.receiptno = axdss.Documentno left join AcXilnexSalesSubmit axss on axss.documentno = m.documentno where  m.IsDepositTransaction  = 'Y' and isnull(axss.xilnexdocumentno,'') = '' " & vbCrLf & vbCrLf & "union" & vbCrLf & vbCrLf &
"select axdss.DocumentNo, axdss.LastSubmittedDate, axssh.ErrorMessage  from AcXilnexDepositSalesSubmit axdss join (select DocumentNo,ErrorMessage from AcXilnexDepositSalesSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexDepositSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axdss.DocumentNo = axssh.DocumentNo where IsToRefundDeposit = 'Y' and isNUll(RefundReceiptNo,'') = ''" & vbCrLf & vbCrLf)
        ' Rebinding shows only deposits that still meet at least one of the three criteria after
        ' all batches have run.
        GrdXilnexDepositPending.DataSource = dtDeposit
    End Sub

    ''' <summary>
    ''' Runs the same four queries that btnOK_Click reruns after its batches, so the grids show the
    ''' same criteria before and after an upload.
    ''' </summary>
    Private Sub SmartXilnexUploadSale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Because the WHERE clause tests m.IsDepositTransaction = 'N', a sale with no matching
        ' Accsm row gets NULL there and is left out despite the left join.
        dtSale = OpenSql("Select axss.DocumentNo, axss.LastSubmitedTime, axssh.ErrorMessage  from AcXilnexSalesSubmit axss left join (select DocumentNo,ErrorMessage from AcXilnexSalesSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axss.DocumentNo = axssh.DocumentNo left join Accsm m on axss.Documentno = m.Documentno  where IsNull(XilnexDocumentNo,'') = '' and IsNull(ResponseStatus,'') = '' and m.IsDepositTransaction = 'N'")
        GrdXilnexPending.DataSource = dtSale

        dtVoucher = OpenSql("Select axvs.DocumentNo, axvs.LastSubmittedDate, axssh.ErrorMessage from AcXilnexVoucherSubmit axvs join (select DocumentNo,ErrorMessage from AcXilnexVoucherSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexVoucherSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axvs.DocumentNo = axssh.DocumentNo where IsNull(SubmitStatus,'') = ''")
        GrdVoucherPending.DataSource = dtVoucher

        dtShipment = OpenSql("Select axss.DocumentNo, axss.LastSubmittedDate, axssh.ErrorMessage from AcXilnexShipmentSubmit axss join (select DocumentNo,ErrorMessage from AcXilnexShipmentSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexShipmentSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axss.DocumentNo = axssh.DocumentNo  where IsNull(SubmitStatus,'') = ''")
        GrdShipmentPending.DataSource = dtShipment

        ' Built from three SELECTs joined by UNION, each taking the latest history row per
        ' DocumentNo via the max(AttemptDate) subquery.
        dtDeposit = OpenSql(vbCrLf & vbCrLf & "Select axdss.DocumentNo, axdss.LastSubmittedDate , axssh.ErrorMessage  " &
"from AcXilnexDepositSalesSubmit axdss join (select DocumentNo,ErrorMessage from AcXilnexDepositSalesSubmitHist a where a.AttemptDate = " &
"(Select max(b.AttemptDate) from AcXilnexDepositSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh " &
"on axdss.DocumentNo = axssh.DocumentNo where isNUll(XilnexDepositDocumentno,'') = ''" & vbCrLf & vbCrLf & "union" & vbCrLf & vbCrLf &
" Select  axdss.DocumentNo, axdss.LastSubmittedDate, axssh.ErrorMessage  from acxilnexdepositsalessubmit axdss join (select DocumentNo,ErrorMessage from AcXilnexDepositSalesSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexDepositSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axdss.DocumentNo = axssh.DocumentNo left join accsm m on m.receiptno = axdss.Documentno left join AcXilnexSalesSubmit axss on axss.documentno = m.documentno where  m.IsDepositTransaction  = 'Y' and isnull(axss.xilnexdocumentno,'') = '' " & vbCrLf & vbCrLf & "union" & vbCrLf & vbCrLf &
"select axdss.DocumentNo, axdss.LastSubmittedDate, axssh.ErrorMessage  from AcXilnexDepositSalesSubmit axdss join (select DocumentNo,ErrorMessage from AcXilnexDepositSalesSubmitHist a where a.AttemptDate = (Select max(b.AttemptDate) from AcXilnexDepositSalesSubmitHist b where b.DocumentNo  = a.DocumentNo ) ) axssh on axdss.DocumentNo = axssh.DocumentNo where IsToRefundDeposit = 'Y' and isNUll(RefundReceiptNo,'') = ''" & vbCrLf & vbCrLf)
        GrdXilnexDepositPending.DataSource = dtDeposit

    End Sub

    ''' <summary>
    ''' Disposes the form after closing it, so its DataTables and grids are released rather than
    ''' kept for reuse.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
