Partial Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'gvMaster
        '
        Me.gvMaster.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colCardID, Me.colDocumentDate, Me.colSalesPerson, Me.colArea, Me.colShipVia, Me.colShipAttention, Me.colShipAddress1, Me.colShipAddress2, Me.colShipAddress3, Me.colShipAddress4, Me.colShipTel1, Me.colShipTel2, Me.colAmount, Me.colDiscount, Me.colTax, Me.colRemark, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colCounter, Me.colIsSync, Me.colTerminal, Me.colCash, Me.colCashier, Me.colTotalQty, Me.colChange, Me.colDocumentTime, Me.colCard, Me.colOther, Me.colCardNo, Me.colBankCharges, Me.colApprovalCode, Me.colCardType, Me.colCardAccount, Me.colTableNo, Me.colTax1, Me.colBankChargesType, Me.colPoint1, Me.colPoint2, Me.colPoint3, Me.colPointMethod, Me.colPoints, Me.colPointAmount, Me.colAllowPoint, Me.colUploadDate, Me.colPointExcludeDiscount, Me.colSupervisorLogin, Me.colVoid, Me.colIsVoidSync, Me.colTermID, Me.colJobNo, Me.colDeleteLogin, Me.colPoint4, Me.colVoidLogin, Me.colDiscountLogin, Me.colItemDiscount, Me.colNetAmount, Me.colPointCollect, Me.colStatus, Me.colPax, Me.colType, Me.colReceiptNo, Me.colIsHold, Me.colCentBalance, Me.colIsPrinted, Me.colTableOriginal, Me.colPrintCount, Me.colHoldPrintCount, Me.colEntertainment, Me.colRefHoldSales, Me.colRefundReceiptNo, Me.colTableSection, Me.coldeposit, Me.colTerminalHold, Me.colOrderSeq, Me.colIsExportCSV, Me.colDepositCash, Me.colDepositCard, Me.colDepositOther, Me.colDepositNo, Me.colReSync, Me.colIsPDASync, Me.colAcDiscountCode, Me.colReason, Me.colFBTotal, Me.colKTotal, Me.colIsDepositTransaction, Me.colDepositCollectionDate, Me.colIsDepositVoid, Me.colDepositRemark, Me.colIsDepositRefund, Me.colInCardNo, Me.colInCardName, Me.colInCardOpenPointBalance, Me.colInCardPointCollect, Me.colInCardPointBalance, Me.colInCardAmountAvailable, Me.colInCardSaleApprovalNo, Me.colInCardRedeemApprovalNo, Me.colInCardRedeemAmount, Me.colInCardPointRedeem, Me.colIsGSTReg, Me.colfGSTAmt, Me.colfGSTAmtExc, Me.colTax1fGSTAmt, Me.colTax1WGST, Me.colTax1WOGST, Me.colfGSTAmtDep, Me.colIsTax1CompoundTax, Me.colTax1AcGstTaxCode, Me.colfGstRate, Me.colIsGSTFullTaxInv, Me.colInCardOpenCreditBalance, Me.colCustomerName, Me.colOrderStatus, Me.colSolvaDexOrderID, Me.colSolvaDexPaymentStatus, Me.colPaymentMethod, Me.colDeliveryType, Me.colDriverType, Me.colDeliveryOrderNo, Me.colVerificationCode, Me.colPreferredSlot, Me.colNextDayDelivery, Me.colMemberCardNumber, Me.colShippingAddress1, Me.colShippingAddress2, Me.colCity, Me.colPostCode, Me.colState})
        Me.gvMaster.GridControl = Me.grdMaster
        Me.gvMaster.Name = "gvMaster"
        Me.gvMaster.OptionsBehavior.Editable = False
        Me.gvMaster.OptionsBehavior.ReadOnly = True
        Me.gvMaster.OptionsDetail.EnableMasterViewMode = False
        Me.gvMaster.OptionsSelection.MultiSelect = True
        Me.gvMaster.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvMaster.OptionsView.ColumnAutoWidth = False
        Me.gvMaster.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvMaster.OptionsView.ShowGroupPanel = False
        Me.gvMaster.OptionsView.ShowViewCaption = True
        Me.gvMaster.RowHeight = 45
        Me.gvMaster.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDriverType, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.gvMaster.ViewCaption = "Master"
        '
        'colDocumentNo
        '
        Me.colDocumentNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo.AppearanceCell.Options.UseFont = True
        Me.colDocumentNo.AppearanceCell.Options.UseTextOptions = True
        Me.colDocumentNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colDocumentNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo.AppearanceHeader.Options.UseFont = True
        Me.colDocumentNo.Caption = "Document No"
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.OptionsColumn.AllowEdit = False
        Me.colDocumentNo.OptionsColumn.ReadOnly = True
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 2
        Me.colDocumentNo.Width = 164
        '
        'colCardID
        '
        Me.colCardID.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardID.AppearanceCell.Options.UseFont = True
        Me.colCardID.AppearanceCell.Options.UseTextOptions = True
        Me.colCardID.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCardID.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardID.AppearanceHeader.Options.UseFont = True
        Me.colCardID.Caption = "Customer"
        Me.colCardID.FieldName = "CardID"
        Me.colCardID.Name = "colCardID"
        Me.colCardID.OptionsColumn.AllowEdit = False
        Me.colCardID.OptionsColumn.ReadOnly = True
        Me.colCardID.Visible = True
        Me.colCardID.VisibleIndex = 4
        Me.colCardID.Width = 179
        '
        'colDocumentDate
        '
        Me.colDocumentDate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentDate.AppearanceCell.Options.UseFont = True
        Me.colDocumentDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDocumentDate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colDocumentDate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentDate.AppearanceHeader.Options.UseFont = True
        Me.colDocumentDate.FieldName = "DocumentDate"
        Me.colDocumentDate.Name = "colDocumentDate"
        Me.colDocumentDate.OptionsColumn.AllowEdit = False
        Me.colDocumentDate.OptionsColumn.ReadOnly = True
        Me.colDocumentDate.Width = 123
        '
        'colSalesPerson
        '
        Me.colSalesPerson.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSalesPerson.AppearanceCell.Options.UseFont = True
        Me.colSalesPerson.AppearanceCell.Options.UseTextOptions = True
        Me.colSalesPerson.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colSalesPerson.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSalesPerson.AppearanceHeader.Options.UseFont = True
        Me.colSalesPerson.FieldName = "SalesPerson"
        Me.colSalesPerson.Name = "colSalesPerson"
        Me.colSalesPerson.OptionsColumn.AllowEdit = False
        Me.colSalesPerson.OptionsColumn.ReadOnly = True
        '
        'colArea
        '
        Me.colArea.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colArea.AppearanceCell.Options.UseFont = True
        Me.colArea.AppearanceCell.Options.UseTextOptions = True
        Me.colArea.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colArea.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colArea.AppearanceHeader.Options.UseFont = True
        Me.colArea.FieldName = "Area"
        Me.colArea.Name = "colArea"
        Me.colArea.OptionsColumn.AllowEdit = False
        Me.colArea.OptionsColumn.ReadOnly = True
        '
        'colShipVia
        '
        Me.colShipVia.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipVia.AppearanceCell.Options.UseFont = True
        Me.colShipVia.AppearanceCell.Options.UseTextOptions = True
        Me.colShipVia.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipVia.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipVia.AppearanceHeader.Options.UseFont = True
        Me.colShipVia.FieldName = "ShipVia"
        Me.colShipVia.Name = "colShipVia"
        Me.colShipVia.OptionsColumn.AllowEdit = False
        Me.colShipVia.OptionsColumn.ReadOnly = True
        '
        'colShipAttention
        '
        Me.colShipAttention.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAttention.AppearanceCell.Options.UseFont = True
        Me.colShipAttention.AppearanceCell.Options.UseTextOptions = True
        Me.colShipAttention.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipAttention.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAttention.AppearanceHeader.Options.UseFont = True
        Me.colShipAttention.FieldName = "ShipAttention"
        Me.colShipAttention.Name = "colShipAttention"
        Me.colShipAttention.OptionsColumn.AllowEdit = False
        Me.colShipAttention.OptionsColumn.ReadOnly = True
        '
        'colShipAddress1
        '
        Me.colShipAddress1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress1.AppearanceCell.Options.UseFont = True
        Me.colShipAddress1.AppearanceCell.Options.UseTextOptions = True
        Me.colShipAddress1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipAddress1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress1.AppearanceHeader.Options.UseFont = True
        Me.colShipAddress1.FieldName = "ShipAddress1"
        Me.colShipAddress1.Name = "colShipAddress1"
        Me.colShipAddress1.OptionsColumn.AllowEdit = False
        Me.colShipAddress1.OptionsColumn.ReadOnly = True
        '
        'colShipAddress2
        '
        Me.colShipAddress2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress2.AppearanceCell.Options.UseFont = True
        Me.colShipAddress2.AppearanceCell.Options.UseTextOptions = True
        Me.colShipAddress2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipAddress2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress2.AppearanceHeader.Options.UseFont = True
        Me.colShipAddress2.FieldName = "ShipAddress2"
        Me.colShipAddress2.Name = "colShipAddress2"
        Me.colShipAddress2.OptionsColumn.AllowEdit = False
        Me.colShipAddress2.OptionsColumn.ReadOnly = True
        '
        'colShipAddress3
        '
        Me.colShipAddress3.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress3.AppearanceCell.Options.UseFont = True
        Me.colShipAddress3.AppearanceCell.Options.UseTextOptions = True
        Me.colShipAddress3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipAddress3.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress3.AppearanceHeader.Options.UseFont = True
        Me.colShipAddress3.FieldName = "ShipAddress3"
        Me.colShipAddress3.Name = "colShipAddress3"
        Me.colShipAddress3.OptionsColumn.AllowEdit = False
        Me.colShipAddress3.OptionsColumn.ReadOnly = True
        '
        'colShipAddress4
        '
        Me.colShipAddress4.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress4.AppearanceCell.Options.UseFont = True
        Me.colShipAddress4.AppearanceCell.Options.UseTextOptions = True
        Me.colShipAddress4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipAddress4.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipAddress4.AppearanceHeader.Options.UseFont = True
        Me.colShipAddress4.FieldName = "ShipAddress4"
        Me.colShipAddress4.Name = "colShipAddress4"
        Me.colShipAddress4.OptionsColumn.AllowEdit = False
        Me.colShipAddress4.OptionsColumn.ReadOnly = True
        '
        'colShipTel1
        '
        Me.colShipTel1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipTel1.AppearanceCell.Options.UseFont = True
        Me.colShipTel1.AppearanceCell.Options.UseTextOptions = True
        Me.colShipTel1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipTel1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipTel1.AppearanceHeader.Options.UseFont = True
        Me.colShipTel1.FieldName = "ShipTel1"
        Me.colShipTel1.Name = "colShipTel1"
        Me.colShipTel1.OptionsColumn.AllowEdit = False
        Me.colShipTel1.OptionsColumn.ReadOnly = True
        '
        'colShipTel2
        '
        Me.colShipTel2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipTel2.AppearanceCell.Options.UseFont = True
        Me.colShipTel2.AppearanceCell.Options.UseTextOptions = True
        Me.colShipTel2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colShipTel2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colShipTel2.AppearanceHeader.Options.UseFont = True
        Me.colShipTel2.FieldName = "ShipTel2"
        Me.colShipTel2.Name = "colShipTel2"
        Me.colShipTel2.OptionsColumn.AllowEdit = False
        Me.colShipTel2.OptionsColumn.ReadOnly = True
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAmount.AppearanceCell.Options.UseFont = True
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colAmount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAmount.AppearanceHeader.Options.UseFont = True
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        '
        'colDiscount
        '
        Me.colDiscount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount.AppearanceCell.Options.UseFont = True
        Me.colDiscount.AppearanceCell.Options.UseTextOptions = True
        Me.colDiscount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colDiscount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount.AppearanceHeader.Options.UseFont = True
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.OptionsColumn.AllowEdit = False
        Me.colDiscount.OptionsColumn.ReadOnly = True
        '
        'colTax
        '
        Me.colTax.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax.AppearanceCell.Options.UseFont = True
        Me.colTax.AppearanceCell.Options.UseTextOptions = True
        Me.colTax.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTax.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax.AppearanceHeader.Options.UseFont = True
        Me.colTax.FieldName = "Tax"
        Me.colTax.Name = "colTax"
        Me.colTax.OptionsColumn.AllowEdit = False
        Me.colTax.OptionsColumn.ReadOnly = True
        '
        'colRemark
        '
        Me.colRemark.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRemark.AppearanceCell.Options.UseFont = True
        Me.colRemark.AppearanceCell.Options.UseTextOptions = True
        Me.colRemark.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colRemark.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRemark.AppearanceHeader.Options.UseFont = True
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.OptionsColumn.AllowEdit = False
        Me.colRemark.OptionsColumn.ReadOnly = True
        '
        'colCreateBy
        '
        Me.colCreateBy.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy.AppearanceCell.Options.UseFont = True
        Me.colCreateBy.AppearanceCell.Options.UseTextOptions = True
        Me.colCreateBy.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCreateBy.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy.AppearanceHeader.Options.UseFont = True
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        Me.colCreateBy.OptionsColumn.AllowEdit = False
        Me.colCreateBy.OptionsColumn.ReadOnly = True
        '
        'colCreateDate
        '
        Me.colCreateDate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate.AppearanceCell.Options.UseFont = True
        Me.colCreateDate.AppearanceCell.Options.UseTextOptions = True
        Me.colCreateDate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCreateDate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate.AppearanceHeader.Options.UseFont = True
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.OptionsColumn.AllowEdit = False
        Me.colCreateDate.OptionsColumn.ReadOnly = True
        '
        'colEditBy
        '
        Me.colEditBy.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy.AppearanceCell.Options.UseFont = True
        Me.colEditBy.AppearanceCell.Options.UseTextOptions = True
        Me.colEditBy.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colEditBy.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy.AppearanceHeader.Options.UseFont = True
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.Name = "colEditBy"
        Me.colEditBy.OptionsColumn.AllowEdit = False
        Me.colEditBy.OptionsColumn.ReadOnly = True
        '
        'colEditDate
        '
        Me.colEditDate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate.AppearanceCell.Options.UseFont = True
        Me.colEditDate.AppearanceCell.Options.UseTextOptions = True
        Me.colEditDate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colEditDate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate.AppearanceHeader.Options.UseFont = True
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.Name = "colEditDate"
        Me.colEditDate.OptionsColumn.AllowEdit = False
        Me.colEditDate.OptionsColumn.ReadOnly = True
        '
        'colCounter
        '
        Me.colCounter.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCounter.AppearanceCell.Options.UseFont = True
        Me.colCounter.AppearanceCell.Options.UseTextOptions = True
        Me.colCounter.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCounter.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCounter.AppearanceHeader.Options.UseFont = True
        Me.colCounter.FieldName = "Counter"
        Me.colCounter.Name = "colCounter"
        Me.colCounter.OptionsColumn.AllowEdit = False
        Me.colCounter.OptionsColumn.ReadOnly = True
        '
        'colIsSync
        '
        Me.colIsSync.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSync.AppearanceCell.Options.UseFont = True
        Me.colIsSync.AppearanceCell.Options.UseTextOptions = True
        Me.colIsSync.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colIsSync.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSync.AppearanceHeader.Options.UseFont = True
        Me.colIsSync.FieldName = "IsSync"
        Me.colIsSync.Name = "colIsSync"
        Me.colIsSync.OptionsColumn.AllowEdit = False
        Me.colIsSync.OptionsColumn.ReadOnly = True
        '
        'colTerminal
        '
        Me.colTerminal.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTerminal.AppearanceCell.Options.UseFont = True
        Me.colTerminal.AppearanceCell.Options.UseTextOptions = True
        Me.colTerminal.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTerminal.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTerminal.AppearanceHeader.Options.UseFont = True
        Me.colTerminal.FieldName = "Terminal"
        Me.colTerminal.Name = "colTerminal"
        Me.colTerminal.OptionsColumn.AllowEdit = False
        Me.colTerminal.OptionsColumn.ReadOnly = True
        '
        'colCash
        '
        Me.colCash.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCash.AppearanceCell.Options.UseFont = True
        Me.colCash.AppearanceCell.Options.UseTextOptions = True
        Me.colCash.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCash.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCash.AppearanceHeader.Options.UseFont = True
        Me.colCash.FieldName = "Cash"
        Me.colCash.Name = "colCash"
        Me.colCash.OptionsColumn.AllowEdit = False
        Me.colCash.OptionsColumn.ReadOnly = True
        '
        'colCashier
        '
        Me.colCashier.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCashier.AppearanceCell.Options.UseFont = True
        Me.colCashier.AppearanceCell.Options.UseTextOptions = True
        Me.colCashier.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCashier.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCashier.AppearanceHeader.Options.UseFont = True
        Me.colCashier.FieldName = "Cashier"
        Me.colCashier.Name = "colCashier"
        Me.colCashier.OptionsColumn.AllowEdit = False
        Me.colCashier.OptionsColumn.ReadOnly = True
        '
        'colTotalQty
        '
        Me.colTotalQty.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTotalQty.AppearanceCell.Options.UseFont = True
        Me.colTotalQty.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalQty.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTotalQty.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTotalQty.AppearanceHeader.Options.UseFont = True
        Me.colTotalQty.FieldName = "TotalQty"
        Me.colTotalQty.Name = "colTotalQty"
        Me.colTotalQty.OptionsColumn.AllowEdit = False
        Me.colTotalQty.OptionsColumn.ReadOnly = True
        '
        'colChange
        '
        Me.colChange.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colChange.AppearanceCell.Options.UseFont = True
        Me.colChange.AppearanceCell.Options.UseTextOptions = True
        Me.colChange.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colChange.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colChange.AppearanceHeader.Options.UseFont = True
        Me.colChange.FieldName = "Change"
        Me.colChange.Name = "colChange"
        Me.colChange.OptionsColumn.AllowEdit = False
        Me.colChange.OptionsColumn.ReadOnly = True
        '
        'colDocumentTime
        '
        Me.colDocumentTime.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentTime.AppearanceCell.Options.UseFont = True
        Me.colDocumentTime.AppearanceCell.Options.UseTextOptions = True
        Me.colDocumentTime.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colDocumentTime.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentTime.AppearanceHeader.Options.UseFont = True
        Me.colDocumentTime.DisplayFormat.FormatString = "G"
        Me.colDocumentTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDocumentTime.FieldName = "DocumentTime"
        Me.colDocumentTime.Name = "colDocumentTime"
        Me.colDocumentTime.OptionsColumn.AllowEdit = False
        Me.colDocumentTime.OptionsColumn.ReadOnly = True
        Me.colDocumentTime.Visible = True
        Me.colDocumentTime.VisibleIndex = 3
        Me.colDocumentTime.Width = 223
        '
        'colCard
        '
        Me.colCard.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCard.AppearanceCell.Options.UseFont = True
        Me.colCard.AppearanceCell.Options.UseTextOptions = True
        Me.colCard.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCard.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCard.AppearanceHeader.Options.UseFont = True
        Me.colCard.FieldName = "Card"
        Me.colCard.Name = "colCard"
        Me.colCard.OptionsColumn.AllowEdit = False
        Me.colCard.OptionsColumn.ReadOnly = True
        '
        'colOther
        '
        Me.colOther.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOther.AppearanceCell.Options.UseFont = True
        Me.colOther.AppearanceCell.Options.UseTextOptions = True
        Me.colOther.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colOther.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOther.AppearanceHeader.Options.UseFont = True
        Me.colOther.FieldName = "Other"
        Me.colOther.Name = "colOther"
        Me.colOther.OptionsColumn.AllowEdit = False
        Me.colOther.OptionsColumn.ReadOnly = True
        '
        'colCardNo
        '
        Me.colCardNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardNo.AppearanceCell.Options.UseFont = True
        Me.colCardNo.AppearanceCell.Options.UseTextOptions = True
        Me.colCardNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCardNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardNo.AppearanceHeader.Options.UseFont = True
        Me.colCardNo.FieldName = "CardNo"
        Me.colCardNo.Name = "colCardNo"
        Me.colCardNo.OptionsColumn.AllowEdit = False
        Me.colCardNo.OptionsColumn.ReadOnly = True
        '
        'colBankCharges
        '
        Me.colBankCharges.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBankCharges.AppearanceCell.Options.UseFont = True
        Me.colBankCharges.AppearanceCell.Options.UseTextOptions = True
        Me.colBankCharges.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colBankCharges.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBankCharges.AppearanceHeader.Options.UseFont = True
        Me.colBankCharges.FieldName = "BankCharges"
        Me.colBankCharges.Name = "colBankCharges"
        Me.colBankCharges.OptionsColumn.AllowEdit = False
        Me.colBankCharges.OptionsColumn.ReadOnly = True
        '
        'colApprovalCode
        '
        Me.colApprovalCode.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colApprovalCode.AppearanceCell.Options.UseFont = True
        Me.colApprovalCode.AppearanceCell.Options.UseTextOptions = True
        Me.colApprovalCode.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colApprovalCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colApprovalCode.AppearanceHeader.Options.UseFont = True
        Me.colApprovalCode.FieldName = "ApprovalCode"
        Me.colApprovalCode.Name = "colApprovalCode"
        Me.colApprovalCode.OptionsColumn.AllowEdit = False
        Me.colApprovalCode.OptionsColumn.ReadOnly = True
        '
        'colCardType
        '
        Me.colCardType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardType.AppearanceCell.Options.UseFont = True
        Me.colCardType.AppearanceCell.Options.UseTextOptions = True
        Me.colCardType.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCardType.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardType.AppearanceHeader.Options.UseFont = True
        Me.colCardType.FieldName = "CardType"
        Me.colCardType.Name = "colCardType"
        Me.colCardType.OptionsColumn.AllowEdit = False
        Me.colCardType.OptionsColumn.ReadOnly = True
        '
        'colCardAccount
        '
        Me.colCardAccount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardAccount.AppearanceCell.Options.UseFont = True
        Me.colCardAccount.AppearanceCell.Options.UseTextOptions = True
        Me.colCardAccount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCardAccount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardAccount.AppearanceHeader.Options.UseFont = True
        Me.colCardAccount.FieldName = "CardAccount"
        Me.colCardAccount.Name = "colCardAccount"
        Me.colCardAccount.OptionsColumn.AllowEdit = False
        Me.colCardAccount.OptionsColumn.ReadOnly = True
        '
        'colTableNo
        '
        Me.colTableNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableNo.AppearanceCell.Options.UseFont = True
        Me.colTableNo.AppearanceCell.Options.UseTextOptions = True
        Me.colTableNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTableNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableNo.AppearanceHeader.Options.UseFont = True
        Me.colTableNo.FieldName = "TableNo"
        Me.colTableNo.Name = "colTableNo"
        Me.colTableNo.OptionsColumn.AllowEdit = False
        Me.colTableNo.OptionsColumn.ReadOnly = True
        '
        'colTax1
        '
        Me.colTax1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1.AppearanceCell.Options.UseFont = True
        Me.colTax1.AppearanceCell.Options.UseTextOptions = True
        Me.colTax1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTax1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTax1.AppearanceHeader.Options.UseFont = True
        Me.colTax1.FieldName = "Tax1"
        Me.colTax1.Name = "colTax1"
        Me.colTax1.OptionsColumn.AllowEdit = False
        Me.colTax1.OptionsColumn.ReadOnly = True
        '
        'colBankChargesType
        '
        Me.colBankChargesType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBankChargesType.AppearanceCell.Options.UseFont = True
        Me.colBankChargesType.AppearanceCell.Options.UseTextOptions = True
        Me.colBankChargesType.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colBankChargesType.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBankChargesType.AppearanceHeader.Options.UseFont = True
        Me.colBankChargesType.FieldName = "BankChargesType"
        Me.colBankChargesType.Name = "colBankChargesType"
        Me.colBankChargesType.OptionsColumn.AllowEdit = False
        Me.colBankChargesType.OptionsColumn.ReadOnly = True
        '
        'colPoint1
        '
        Me.colPoint1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint1.AppearanceCell.Options.UseFont = True
        Me.colPoint1.AppearanceCell.Options.UseTextOptions = True
        Me.colPoint1.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPoint1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint1.AppearanceHeader.Options.UseFont = True
        Me.colPoint1.FieldName = "Point1"
        Me.colPoint1.Name = "colPoint1"
        Me.colPoint1.OptionsColumn.AllowEdit = False
        Me.colPoint1.OptionsColumn.ReadOnly = True
        '
        'colPoint2
        '
        Me.colPoint2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint2.AppearanceCell.Options.UseFont = True
        Me.colPoint2.AppearanceCell.Options.UseTextOptions = True
        Me.colPoint2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPoint2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint2.AppearanceHeader.Options.UseFont = True
        Me.colPoint2.FieldName = "Point2"
        Me.colPoint2.Name = "colPoint2"
        Me.colPoint2.OptionsColumn.AllowEdit = False
        Me.colPoint2.OptionsColumn.ReadOnly = True
        '
        'colPoint3
        '
        Me.colPoint3.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint3.AppearanceCell.Options.UseFont = True
        Me.colPoint3.AppearanceCell.Options.UseTextOptions = True
        Me.colPoint3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPoint3.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint3.AppearanceHeader.Options.UseFont = True
        Me.colPoint3.FieldName = "Point3"
        Me.colPoint3.Name = "colPoint3"
        Me.colPoint3.OptionsColumn.AllowEdit = False
        Me.colPoint3.OptionsColumn.ReadOnly = True
        '
        'colPointMethod
        '
        Me.colPointMethod.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointMethod.AppearanceCell.Options.UseFont = True
        Me.colPointMethod.AppearanceCell.Options.UseTextOptions = True
        Me.colPointMethod.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPointMethod.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointMethod.AppearanceHeader.Options.UseFont = True
        Me.colPointMethod.FieldName = "PointMethod"
        Me.colPointMethod.Name = "colPointMethod"
        Me.colPointMethod.OptionsColumn.AllowEdit = False
        Me.colPointMethod.OptionsColumn.ReadOnly = True
        '
        'colPoints
        '
        Me.colPoints.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoints.AppearanceCell.Options.UseFont = True
        Me.colPoints.AppearanceCell.Options.UseTextOptions = True
        Me.colPoints.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPoints.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoints.AppearanceHeader.Options.UseFont = True
        Me.colPoints.FieldName = "Points"
        Me.colPoints.Name = "colPoints"
        Me.colPoints.OptionsColumn.AllowEdit = False
        Me.colPoints.OptionsColumn.ReadOnly = True
        '
        'colPointAmount
        '
        Me.colPointAmount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointAmount.AppearanceCell.Options.UseFont = True
        Me.colPointAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPointAmount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPointAmount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointAmount.AppearanceHeader.Options.UseFont = True
        Me.colPointAmount.FieldName = "PointAmount"
        Me.colPointAmount.Name = "colPointAmount"
        Me.colPointAmount.OptionsColumn.AllowEdit = False
        Me.colPointAmount.OptionsColumn.ReadOnly = True
        '
        'colAllowPoint
        '
        Me.colAllowPoint.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAllowPoint.AppearanceCell.Options.UseFont = True
        Me.colAllowPoint.AppearanceCell.Options.UseTextOptions = True
        Me.colAllowPoint.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colAllowPoint.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAllowPoint.AppearanceHeader.Options.UseFont = True
        Me.colAllowPoint.FieldName = "AllowPoint"
        Me.colAllowPoint.Name = "colAllowPoint"
        Me.colAllowPoint.OptionsColumn.AllowEdit = False
        Me.colAllowPoint.OptionsColumn.ReadOnly = True
        '
        'colUploadDate
        '
        Me.colUploadDate.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUploadDate.AppearanceCell.Options.UseFont = True
        Me.colUploadDate.AppearanceCell.Options.UseTextOptions = True
        Me.colUploadDate.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colUploadDate.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUploadDate.AppearanceHeader.Options.UseFont = True
        Me.colUploadDate.FieldName = "UploadDate"
        Me.colUploadDate.Name = "colUploadDate"
        Me.colUploadDate.OptionsColumn.AllowEdit = False
        Me.colUploadDate.OptionsColumn.ReadOnly = True
        '
        'colPointExcludeDiscount
        '
        Me.colPointExcludeDiscount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointExcludeDiscount.AppearanceCell.Options.UseFont = True
        Me.colPointExcludeDiscount.AppearanceCell.Options.UseTextOptions = True
        Me.colPointExcludeDiscount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPointExcludeDiscount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointExcludeDiscount.AppearanceHeader.Options.UseFont = True
        Me.colPointExcludeDiscount.FieldName = "PointExcludeDiscount"
        Me.colPointExcludeDiscount.Name = "colPointExcludeDiscount"
        Me.colPointExcludeDiscount.OptionsColumn.AllowEdit = False
        Me.colPointExcludeDiscount.OptionsColumn.ReadOnly = True
        '
        'colSupervisorLogin
        '
        Me.colSupervisorLogin.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSupervisorLogin.AppearanceCell.Options.UseFont = True
        Me.colSupervisorLogin.AppearanceCell.Options.UseTextOptions = True
        Me.colSupervisorLogin.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colSupervisorLogin.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSupervisorLogin.AppearanceHeader.Options.UseFont = True
        Me.colSupervisorLogin.FieldName = "SupervisorLogin"
        Me.colSupervisorLogin.Name = "colSupervisorLogin"
        Me.colSupervisorLogin.OptionsColumn.AllowEdit = False
        Me.colSupervisorLogin.OptionsColumn.ReadOnly = True
        '
        'colVoid
        '
        Me.colVoid.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoid.AppearanceCell.Options.UseFont = True
        Me.colVoid.AppearanceCell.Options.UseTextOptions = True
        Me.colVoid.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colVoid.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoid.AppearanceHeader.Options.UseFont = True
        Me.colVoid.FieldName = "Void"
        Me.colVoid.Name = "colVoid"
        Me.colVoid.OptionsColumn.AllowEdit = False
        Me.colVoid.OptionsColumn.ReadOnly = True
        '
        'colIsVoidSync
        '
        Me.colIsVoidSync.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsVoidSync.AppearanceCell.Options.UseFont = True
        Me.colIsVoidSync.AppearanceCell.Options.UseTextOptions = True
        Me.colIsVoidSync.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colIsVoidSync.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsVoidSync.AppearanceHeader.Options.UseFont = True
        Me.colIsVoidSync.FieldName = "IsVoidSync"
        Me.colIsVoidSync.Name = "colIsVoidSync"
        Me.colIsVoidSync.OptionsColumn.AllowEdit = False
        Me.colIsVoidSync.OptionsColumn.ReadOnly = True
        '
        'colTermID
        '
        Me.colTermID.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTermID.AppearanceCell.Options.UseFont = True
        Me.colTermID.AppearanceCell.Options.UseTextOptions = True
        Me.colTermID.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTermID.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTermID.AppearanceHeader.Options.UseFont = True
        Me.colTermID.FieldName = "TermID"
        Me.colTermID.Name = "colTermID"
        Me.colTermID.OptionsColumn.AllowEdit = False
        Me.colTermID.OptionsColumn.ReadOnly = True
        '
        'colJobNo
        '
        Me.colJobNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colJobNo.AppearanceCell.Options.UseFont = True
        Me.colJobNo.AppearanceCell.Options.UseTextOptions = True
        Me.colJobNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colJobNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colJobNo.AppearanceHeader.Options.UseFont = True
        Me.colJobNo.FieldName = "JobNo"
        Me.colJobNo.Name = "colJobNo"
        Me.colJobNo.OptionsColumn.AllowEdit = False
        Me.colJobNo.OptionsColumn.ReadOnly = True
        '
        'colDeleteLogin
        '
        Me.colDeleteLogin.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDeleteLogin.AppearanceCell.Options.UseFont = True
        Me.colDeleteLogin.AppearanceCell.Options.UseTextOptions = True
        Me.colDeleteLogin.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colDeleteLogin.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDeleteLogin.AppearanceHeader.Options.UseFont = True
        Me.colDeleteLogin.FieldName = "DeleteLogin"
        Me.colDeleteLogin.Name = "colDeleteLogin"
        Me.colDeleteLogin.OptionsColumn.AllowEdit = False
        Me.colDeleteLogin.OptionsColumn.ReadOnly = True
        '
        'colPoint4
        '
        Me.colPoint4.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint4.AppearanceCell.Options.UseFont = True
        Me.colPoint4.AppearanceCell.Options.UseTextOptions = True
        Me.colPoint4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPoint4.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPoint4.AppearanceHeader.Options.UseFont = True
        Me.colPoint4.FieldName = "Point4"
        Me.colPoint4.Name = "colPoint4"
        Me.colPoint4.OptionsColumn.AllowEdit = False
        Me.colPoint4.OptionsColumn.ReadOnly = True
        '
        'colVoidLogin
        '
        Me.colVoidLogin.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoidLogin.AppearanceCell.Options.UseFont = True
        Me.colVoidLogin.AppearanceCell.Options.UseTextOptions = True
        Me.colVoidLogin.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colVoidLogin.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoidLogin.AppearanceHeader.Options.UseFont = True
        Me.colVoidLogin.FieldName = "VoidLogin"
        Me.colVoidLogin.Name = "colVoidLogin"
        Me.colVoidLogin.OptionsColumn.AllowEdit = False
        Me.colVoidLogin.OptionsColumn.ReadOnly = True
        '
        'colDiscountLogin
        '
        Me.colDiscountLogin.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin.AppearanceCell.Options.UseFont = True
        Me.colDiscountLogin.AppearanceCell.Options.UseTextOptions = True
        Me.colDiscountLogin.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colDiscountLogin.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin.AppearanceHeader.Options.UseFont = True
        Me.colDiscountLogin.FieldName = "DiscountLogin"
        Me.colDiscountLogin.Name = "colDiscountLogin"
        Me.colDiscountLogin.OptionsColumn.AllowEdit = False
        Me.colDiscountLogin.OptionsColumn.ReadOnly = True
        '
        'colItemDiscount
        '
        Me.colItemDiscount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemDiscount.AppearanceCell.Options.UseFont = True
        Me.colItemDiscount.AppearanceCell.Options.UseTextOptions = True
        Me.colItemDiscount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colItemDiscount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemDiscount.AppearanceHeader.Options.UseFont = True
        Me.colItemDiscount.FieldName = "ItemDiscount"
        Me.colItemDiscount.Name = "colItemDiscount"
        Me.colItemDiscount.OptionsColumn.AllowEdit = False
        Me.colItemDiscount.OptionsColumn.ReadOnly = True
        '
        'colNetAmount
        '
        Me.colNetAmount.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNetAmount.AppearanceCell.Options.UseFont = True
        Me.colNetAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colNetAmount.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colNetAmount.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNetAmount.AppearanceHeader.Options.UseFont = True
        Me.colNetAmount.FieldName = "NetAmount"
        Me.colNetAmount.Name = "colNetAmount"
        Me.colNetAmount.OptionsColumn.AllowEdit = False
        Me.colNetAmount.OptionsColumn.ReadOnly = True
        '
        'colPointCollect
        '
        Me.colPointCollect.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointCollect.AppearanceCell.Options.UseFont = True
        Me.colPointCollect.AppearanceCell.Options.UseTextOptions = True
        Me.colPointCollect.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPointCollect.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPointCollect.AppearanceHeader.Options.UseFont = True
        Me.colPointCollect.FieldName = "PointCollect"
        Me.colPointCollect.Name = "colPointCollect"
        Me.colPointCollect.OptionsColumn.AllowEdit = False
        Me.colPointCollect.OptionsColumn.ReadOnly = True
        '
        'colStatus
        '
        Me.colStatus.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStatus.AppearanceCell.Options.UseFont = True
        Me.colStatus.AppearanceCell.Options.UseTextOptions = True
        Me.colStatus.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colStatus.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStatus.AppearanceHeader.Options.UseFont = True
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.ReadOnly = True
        '
        'colPax
        '
        Me.colPax.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPax.AppearanceCell.Options.UseFont = True
        Me.colPax.AppearanceCell.Options.UseTextOptions = True
        Me.colPax.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPax.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPax.AppearanceHeader.Options.UseFont = True
        Me.colPax.FieldName = "Pax"
        Me.colPax.Name = "colPax"
        Me.colPax.OptionsColumn.AllowEdit = False
        Me.colPax.OptionsColumn.ReadOnly = True
        '
        'colType
        '
        Me.colType.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colType.AppearanceCell.Options.UseFont = True
        Me.colType.AppearanceCell.Options.UseTextOptions = True
        Me.colType.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colType.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colType.AppearanceHeader.Options.UseFont = True
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.OptionsColumn.ReadOnly = True
        '
        'colReceiptNo
        '
        Me.colReceiptNo.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReceiptNo.AppearanceCell.Options.UseFont = True
        Me.colReceiptNo.AppearanceCell.Options.UseTextOptions = True
        Me.colReceiptNo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colReceiptNo.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReceiptNo.AppearanceHeader.Options.UseFont = True
        Me.colReceiptNo.FieldName = "ReceiptNo"
        Me.colReceiptNo.Name = "colReceiptNo"
        Me.colReceiptNo.OptionsColumn.AllowEdit = False
        Me.colReceiptNo.OptionsColumn.ReadOnly = True
    End Sub

End Class
