' Builds a dialog for uploading InCard sales, listing sales still waiting to upload, pending stamp
' transactions and, on request, previously approved sales. The constructor applies theme colours
' unless the system theme is "Default". Callers open the form through ShowUploadSale, which stores
' the auto-upload flag, fills the grids from SQL queries and then passes the form and its owner to
' FuncLib.ShowDialogWithSplash.
Imports Newtonsoft.Json

Partial Public Class frmInCardUploadSale
    Inherits System.Windows.Forms.Form

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub

    Public Sub LoadCustomTheme()
        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        PanelControl9.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl10.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)


        btnShowAllHistory.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnReuploadErrorRecord.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub

    ''' <summary>
    ''' Set on every ShowUploadSale call, so it falls back to False when the argument is omitted.
    ''' </summary>
    Private FIsAutoUpload As Boolean = False

    Public Sub ShowUploadSale(ByRef fForm As Form, Optional ByVal paramIsAutoUpload As Boolean = False)
        FIsAutoUpload = paramIsAutoUpload
        ' Only "N" selects the member-only query, which requires a non-empty InCardNo but keeps
        ' refunded sales. Any other value lists sales without a card number too, but drops sales
        ' with a RefundReceiptNo. Both queries skip sales that already have an approval number,
        ' are marked failed, appear in AcIncardRenew, or contain an item listed in
        ' AcINCardPrepaidStockAs with the same UOM.
        If DefaultSetting.sIsSubmitNonMemSales = "N" Then
            dtSale = FuncLib.OpenSql("Select DocumentDate,DocumentTime,DocumentNo, InCardNo, InCardName, Amount,Discount,NetAmount,centBalance,IsNull(RefundReceiptNo,'') as RefundReceiptNo,InCardRedeemAmount , PointCollect,IsExchangeTransaction from ACCSM ,AcCard Where Status = 'C' and InCardNo <> '' and IsDepositVoid = 'N' and IsDepositRefund = 'N' and not Exists (Select Invoiceno from AcIncardRenew Where Invoiceno = accsm.DOcumentno)  and IsNull(InCardSaleApprovalNo,'')='' and ISNULL(InCardIsUploadFailed,'')<>'Y' and AcCSM.CardId = AcCard.Code and not exists (select DocumentNo from accsd where  documentno = accsm.documentno  and exists (select AcStockID from AcINCardPrepaidStockAs where AcStockID = accsd.Stockid and AcStockUOMID = UOM))")
        Else
            dtSale = FuncLib.OpenSql("Select DocumentDate,DocumentTime,DocumentNo, InCardNo, InCardName, Amount,Discount,NetAmount,centBalance,IsNull(RefundReceiptNo,'') as RefundReceiptNo,InCardRedeemAmount , PointCollect,IsExchangeTransaction from ACCSM ,AcCard Where Status = 'C'  and IsDepositVoid = 'N' and IsDepositRefund = 'N'  and IsNull(RefundReceiptNo,'')='' and  not Exists (Select Invoiceno from AcIncardRenew Where Invoiceno = accsm.DOcumentno)  and IsNull(InCardSaleApprovalNo,'')='' and ISNULL(InCardIsUploadFailed,'')<>'Y' and AcCSM.CardId = AcCard.Code and not exists (select DocumentNo from accsd where  documentno = accsm.documentno  and exists (select AcStockID from AcINCardPrepaidStockAs where AcStockID = accsd.Stockid and AcStockUOMID = UOM))")
        End If
        GrdInCardPending.DataSource = dtSale
        Me.AcInCardRenewTableAdapter.FillByPending(Me.FNBDataSet.AcInCardRenew)
        ' The left join gives a count of 0 for sales with no unapproved, unfailed stamp rows. The
        ' outer filter therefore keeps only sales with at least one stamp still to upload.
        dtStamp = FuncLib.OpenSql("SELECT * from (SELECT a.DocumentNo, a.CardID, a.DocumentDate, a.Amount , Count(b.DocumentNo) Stampitem FROM accsm a left join  AcCSMInCardStampTrx b on a.DocumentNo = b.DocumentNo  WHERE (ISNULL(b.InCardStampApprovalNo, N'') = '') and (ISNULL(b.InCardStampFailedUpload, N'') = '')  group by a.DocumentNo,a.CardID, a.DocumentDate, a.Amount) a where stampitem > 0")
        GrnINCardStampPending.DataSource = dtStamp
        FuncLib.ShowDialogWithSplash(fForm, Me)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub frmInCardUploadSale_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape reuses the close handler, so the form is disposed the same way.
                btnClose_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Clicking the history grid also reloads it. The query lists completed, non-deposit member
    ''' sales that have either a sale or a redeem approval number.
    ''' </summary>
    Private Sub btnShowAllHistory_Click(sender As Object, e As EventArgs) Handles GrdShowAllHistory.Click, btnShowAllHistory.Click
        GrdShowAllHistory.DataSource = FuncLib.OpenSql("Select DocumentDate,DocumentNo, InCardNo, InCardName, Amount,Discount,InCardOpenPointBalance,InCardPointCollect,InCardSaleApprovalNo,InCardRedeemAmount,InCardRedeemApprovalNo,InCardPointRedeem,InCardPointBalance,InCardIsUploadFailed,InCardUploadFailedLog from ACCSM Where Status = 'C' and InCardNo <> ''  and IsDepositVoid = 'N' and IsDepositRefund = 'N' and (IsNull(InCardSaleApprovalNo,'')<> '' or IsNull(InCardRedeemApprovalNo,'')<>'')")
    End Sub

End Class
