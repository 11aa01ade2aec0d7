Partial Class SmartGivadoOnlineOrderList
	Inherits System.Windows.Forms.UserControl

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement22 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement23 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement24 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement25 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement26 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement27 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement28 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement29 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement30 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.PanelTopFilter = New System.Windows.Forms.Panel()
        Me.XtraTabControlOrderType = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageDelivery = New DevExpress.XtraTab.XtraTabPage()
        Me.TileBar1Delivery = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroupDelivery = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItemD1New = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD2Processing = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD3ReadyToShip = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD4ShippedOut = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD5Completed = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD6UnDelivered = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD7Cancelled = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroupDeliveryFilter = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItemD1All = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD2UnPaid = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD3Paid = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.XtraTabPageSelfPickup = New DevExpress.XtraTab.XtraTabPage()
        Me.TileBar2SelfPickup = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup2SelfPickup = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItemS1New = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemS2Processing = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemS3SelfPickupReady = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemS4Completed = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemS5Cancelled = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroupSelfPickupFilter = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItemS1All = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemS2Unpaid = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemS3Paid = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.PanelOrder = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.grdMaster = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvMaster = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveMasterLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreMasterDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.gvMaster = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalesPerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipVia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAttention = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCounter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSync = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerminal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCash = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChange = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCard = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBankCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApprovalCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTableNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTax1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBankChargesType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoint1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoint2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoint3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoints = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAllowPoint = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUploadDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointExcludeDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSupervisorLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVoid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsVoidSync = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTermID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeleteLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoint4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVoidLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNetAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointCollect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceiptNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsHold = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCentBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsPrinted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTableOriginal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrintCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoldPrintCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntertainment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefHoldSales = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefundReceiptNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTableSection = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldeposit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerminalHold = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrderSeq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsExportCSV = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositCash = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositCard = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReSync = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsPDASync = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcDiscountCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFBTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsDepositTransaction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositCollectionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsDepositVoid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsDepositRefund = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardOpenPointBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardPointCollect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardPointBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardAmountAvailable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardSaleApprovalNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardRedeemApprovalNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardRedeemAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardPointRedeem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsGSTReg = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGSTAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGSTAmtExc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTax1fGSTAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTax1WGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTax1WOGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGSTAmtDep = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsTax1CompoundTax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTax1AcGstTaxCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGstRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsGSTFullTaxInv = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardOpenCreditBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrderStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolvaDexOrderID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSolvaDexPaymentStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryOrderNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVerificationCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPreferredSlot = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNextDayDelivery = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemberCardNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShippingAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShippingAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPostCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdDetail = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvDetail = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveDetailItemsLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreItemsDetailDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsDetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvDetail = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemNo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarCode1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscount2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUomQty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditBy2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUOM1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkPointMethod1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsWeight1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsPwp1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMixID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSent1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsStkQty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsFreeOne1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFOC1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinPriceLogin1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemAmount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNegativeQtyLogin1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscPercent1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountLogin2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkPoint41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkPoints1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkPointAmt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsWeightItem1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkDiscQty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkDiscount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountPromo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountQtyDisc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountMixMatch1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountPWP1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMixNoOfItem1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMixDiscount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFreeOneQty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPwpPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPwpAmount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkGroupPoints1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStkGroupPointAmount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimumPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPromoPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumItemTotal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumUomQty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicturePath1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsPrint1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOrderTerminal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecNo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPositionNo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGSTAmt2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaxPerc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumfGSTAmt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscQtyIsValue1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrinter1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxItemNo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumServiceAmt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTableNo2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsCookDone1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefHoldSales2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRefundQty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSmCode1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModifierGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsDiscPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemDiscValue1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardGroupDiscount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFreeDiffItemQty1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsStkGiveFreeDiffItem1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsFreeDiffItem1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsRangeDisc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRangeDiscAmt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsRangeDiscPercent1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRangeDiscValue1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRangeDiscNo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsIsGSTCom1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSTComAmt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSumGSTComAmt1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcDiscountCode2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotAllowDiscount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReason2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVoidReason1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrp1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrinterGroup1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsTradeIn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceWGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceWOGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountWGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountWOGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotalWGST1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsGstTaxExc1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcGstTaxCode1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceInput1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGstRate2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AcCSMOnlineOrderTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSMOnlineOrderTableAdapter()
        Me.AcCSDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        Me.PanelTopFilter.SuspendLayout()
        CType(Me.XtraTabControlOrderType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControlOrderType.SuspendLayout()
        Me.XtraTabPageDelivery.SuspendLayout()
        Me.XtraTabPageSelfPickup.SuspendLayout()
        Me.PanelOrder.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grdMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvMaster.SuspendLayout()
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvDetail.SuspendLayout()
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelTopFilter
        '
        Me.PanelTopFilter.Controls.Add(Me.XtraTabControlOrderType)
        Me.PanelTopFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTopFilter.Location = New System.Drawing.Point(0, 0)
        Me.PanelTopFilter.Name = "PanelTopFilter"
        Me.PanelTopFilter.Size = New System.Drawing.Size(900, 140)
        Me.PanelTopFilter.TabIndex = 2
        '
        'XtraTabControlOrderType
        '
        Me.XtraTabControlOrderType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControlOrderType.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControlOrderType.Name = "XtraTabControlOrderType"
        Me.XtraTabControlOrderType.SelectedTabPage = Me.XtraTabPageDelivery
        Me.XtraTabControlOrderType.Size = New System.Drawing.Size(900, 140)
        Me.XtraTabControlOrderType.TabIndex = 0
        Me.XtraTabControlOrderType.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageDelivery, Me.XtraTabPageSelfPickup})
        '
        'XtraTabPageDelivery
        '
        Me.XtraTabPageDelivery.Controls.Add(Me.TileBar1Delivery)
        Me.XtraTabPageDelivery.Name = "XtraTabPageDelivery"
        Me.XtraTabPageDelivery.Size = New System.Drawing.Size(894, 112)
        Me.XtraTabPageDelivery.Text = "Delivery"
        '
        'TileBar1Delivery
        '
        Me.TileBar1Delivery.AllowDrag = False
        Me.TileBar1Delivery.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar1Delivery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar1Delivery.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar1Delivery.Groups.Add(Me.TileBarGroupDelivery)
        Me.TileBar1Delivery.Groups.Add(Me.TileBarGroupDeliveryFilter)
        Me.TileBar1Delivery.Location = New System.Drawing.Point(0, 0)
        Me.TileBar1Delivery.MaxId = 21
        Me.TileBar1Delivery.Name = "TileBar1Delivery"
        Me.TileBar1Delivery.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar1Delivery.Size = New System.Drawing.Size(894, 112)
        Me.TileBar1Delivery.TabIndex = 1
        Me.TileBar1Delivery.Text = "TileBar1"
        '
        'TileBarGroupDelivery
        '
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD1New)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD2Processing)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD3ReadyToShip)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD4ShippedOut)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD5Completed)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD6UnDelivered)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD7Cancelled)
        Me.TileBarGroupDelivery.Name = "TileBarGroupDelivery"
        Me.TileBarGroupDelivery.Text = "Status"
        '
        'TileBarItemD1New
        '
        Me.TileBarItemD1New.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD1New.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD1New.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD1New.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD1New.Checked = True
        Me.TileBarItemD1New.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Text = "NEW"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.Text = "0"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemD1New.Elements.Add(TileItemElement1)
        Me.TileBarItemD1New.Elements.Add(TileItemElement2)
        Me.TileBarItemD1New.Id = 11
        Me.TileBarItemD1New.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD1New.Name = "TileBarItemD1New"
        '
        'TileBarItemD2Processing
        '
        Me.TileBarItemD2Processing.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD2Processing.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD2Processing.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD2Processing.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD2Processing.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement3.Text = "PROCESSING"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement4.Text = "0"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemD2Processing.Elements.Add(TileItemElement3)
        Me.TileBarItemD2Processing.Elements.Add(TileItemElement4)
        Me.TileBarItemD2Processing.Id = 12
        Me.TileBarItemD2Processing.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD2Processing.Name = "TileBarItemD2Processing"
        '
        'TileBarItemD3ReadyToShip
        '
        Me.TileBarItemD3ReadyToShip.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD3ReadyToShip.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD3ReadyToShip.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD3ReadyToShip.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD3ReadyToShip.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement5.Text = "READY TO SHIP"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement6.Text = "0"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemD3ReadyToShip.Elements.Add(TileItemElement5)
        Me.TileBarItemD3ReadyToShip.Elements.Add(TileItemElement6)
        Me.TileBarItemD3ReadyToShip.Id = 13
        Me.TileBarItemD3ReadyToShip.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD3ReadyToShip.Name = "TileBarItemD3ReadyToShip"
        '
        'TileBarItemD4ShippedOut
        '
        Me.TileBarItemD4ShippedOut.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD4ShippedOut.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD4ShippedOut.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD4ShippedOut.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD4ShippedOut.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement7.Text = "SHIPPED OUT"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement8.Text = "0"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemD4ShippedOut.Elements.Add(TileItemElement7)
        Me.TileBarItemD4ShippedOut.Elements.Add(TileItemElement8)
        Me.TileBarItemD4ShippedOut.Id = 14
        Me.TileBarItemD4ShippedOut.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD4ShippedOut.Name = "TileBarItemD4ShippedOut"
        '
        'TileBarItemD5Completed
        '
        Me.TileBarItemD5Completed.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD5Completed.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD5Completed.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD5Completed.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD5Completed.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement9.Text = "COMPLETED"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement10.Text = "0"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemD5Completed.Elements.Add(TileItemElement9)
        Me.TileBarItemD5Completed.Elements.Add(TileItemElement10)
        Me.TileBarItemD5Completed.Id = 15
        Me.TileBarItemD5Completed.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD5Completed.Name = "TileBarItemD5Completed"
        '
        'TileBarItemD6UnDelivered
        '
        Me.TileBarItemD6UnDelivered.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD6UnDelivered.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD6UnDelivered.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD6UnDelivered.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD6UnDelivered.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement11.Text = "UNDELIVERED"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement12.Text = "0"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemD6UnDelivered.Elements.Add(TileItemElement11)
        Me.TileBarItemD6UnDelivered.Elements.Add(TileItemElement12)
        Me.TileBarItemD6UnDelivered.Id = 19
        Me.TileBarItemD6UnDelivered.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD6UnDelivered.Name = "TileBarItemD6UnDelivered"
        '
        'TileBarItemD7Cancelled
        '
        Me.TileBarItemD7Cancelled.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD7Cancelled.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD7Cancelled.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD7Cancelled.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD7Cancelled.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement13.Text = "CANCELLED"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement14.Text = "0"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemD7Cancelled.Elements.Add(TileItemElement13)
        Me.TileBarItemD7Cancelled.Elements.Add(TileItemElement14)
        Me.TileBarItemD7Cancelled.Id = 20
        Me.TileBarItemD7Cancelled.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD7Cancelled.Name = "TileBarItemD7Cancelled"
        '
        'TileBarGroupDeliveryFilter
        '
        Me.TileBarGroupDeliveryFilter.Items.Add(Me.TileBarItemD1All)
        Me.TileBarGroupDeliveryFilter.Items.Add(Me.TileBarItemD2UnPaid)
        Me.TileBarGroupDeliveryFilter.Items.Add(Me.TileBarItemD3Paid)
        Me.TileBarGroupDeliveryFilter.Name = "TileBarGroupDeliveryFilter"
        Me.TileBarGroupDeliveryFilter.Text = "Filter Status By"
        '
        'TileBarItemD1All
        '
        Me.TileBarItemD1All.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD1All.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD1All.Checked = True
        Me.TileBarItemD1All.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement15.Text = "ALL"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemD1All.Elements.Add(TileItemElement15)
        Me.TileBarItemD1All.Id = 16
        Me.TileBarItemD1All.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD1All.Name = "TileBarItemD1All"
        '
        'TileBarItemD2UnPaid
        '
        Me.TileBarItemD2UnPaid.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD2UnPaid.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD2UnPaid.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement16.Text = "UNPAID"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemD2UnPaid.Elements.Add(TileItemElement16)
        Me.TileBarItemD2UnPaid.Id = 17
        Me.TileBarItemD2UnPaid.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD2UnPaid.Name = "TileBarItemD2UnPaid"
        '
        'TileBarItemD3Paid
        '
        Me.TileBarItemD3Paid.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD3Paid.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD3Paid.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement17.Text = "Paid"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemD3Paid.Elements.Add(TileItemElement17)
        Me.TileBarItemD3Paid.Id = 18
        Me.TileBarItemD3Paid.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemD3Paid.Name = "TileBarItemD3Paid"
        '
        'XtraTabPageSelfPickup
        '
        Me.XtraTabPageSelfPickup.Controls.Add(Me.TileBar2SelfPickup)
        Me.XtraTabPageSelfPickup.Name = "XtraTabPageSelfPickup"
        Me.XtraTabPageSelfPickup.Size = New System.Drawing.Size(894, 112)
        Me.XtraTabPageSelfPickup.Text = "Self Pickup"
        '
        'TileBar2SelfPickup
        '
        Me.TileBar2SelfPickup.AllowDrag = False
        Me.TileBar2SelfPickup.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar2SelfPickup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar2SelfPickup.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar2SelfPickup.Groups.Add(Me.TileBarGroup2SelfPickup)
        Me.TileBar2SelfPickup.Groups.Add(Me.TileBarGroupSelfPickupFilter)
        Me.TileBar2SelfPickup.Location = New System.Drawing.Point(0, 0)
        Me.TileBar2SelfPickup.MaxId = 20
        Me.TileBar2SelfPickup.Name = "TileBar2SelfPickup"
        Me.TileBar2SelfPickup.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar2SelfPickup.Size = New System.Drawing.Size(894, 112)
        Me.TileBar2SelfPickup.TabIndex = 1
        Me.TileBar2SelfPickup.Text = "TileBar2"
        '
        'TileBarGroup2SelfPickup
        '
        Me.TileBarGroup2SelfPickup.Items.Add(Me.TileBarItemS1New)
        Me.TileBarGroup2SelfPickup.Items.Add(Me.TileBarItemS2Processing)
        Me.TileBarGroup2SelfPickup.Items.Add(Me.TileBarItemS3SelfPickupReady)
        Me.TileBarGroup2SelfPickup.Items.Add(Me.TileBarItemS4Completed)
        Me.TileBarGroup2SelfPickup.Items.Add(Me.TileBarItemS5Cancelled)
        Me.TileBarGroup2SelfPickup.Name = "TileBarGroup2SelfPickup"
        Me.TileBarGroup2SelfPickup.Text = "Status"
        '
        'TileBarItemS1New
        '
        Me.TileBarItemS1New.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemS1New.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS1New.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemS1New.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS1New.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement18.Text = "NEW"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement19.Text = "0"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemS1New.Elements.Add(TileItemElement18)
        Me.TileBarItemS1New.Elements.Add(TileItemElement19)
        Me.TileBarItemS1New.Id = 11
        Me.TileBarItemS1New.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS1New.Name = "TileBarItemS1New"
        '
        'TileBarItemS2Processing
        '
        Me.TileBarItemS2Processing.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemS2Processing.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS2Processing.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemS2Processing.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS2Processing.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement20.Text = "PROCESSING"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement21.Text = "0"
        TileItemElement21.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemS2Processing.Elements.Add(TileItemElement20)
        Me.TileBarItemS2Processing.Elements.Add(TileItemElement21)
        Me.TileBarItemS2Processing.Id = 12
        Me.TileBarItemS2Processing.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS2Processing.Name = "TileBarItemS2Processing"
        '
        'TileBarItemS3SelfPickupReady
        '
        Me.TileBarItemS3SelfPickupReady.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemS3SelfPickupReady.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS3SelfPickupReady.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemS3SelfPickupReady.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS3SelfPickupReady.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement22.Text = "SELF PICKUP READY"
        TileItemElement22.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement23.Text = "0"
        TileItemElement23.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemS3SelfPickupReady.Elements.Add(TileItemElement22)
        Me.TileBarItemS3SelfPickupReady.Elements.Add(TileItemElement23)
        Me.TileBarItemS3SelfPickupReady.Id = 13
        Me.TileBarItemS3SelfPickupReady.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS3SelfPickupReady.Name = "TileBarItemS3SelfPickupReady"
        '
        'TileBarItemS4Completed
        '
        Me.TileBarItemS4Completed.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemS4Completed.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS4Completed.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemS4Completed.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS4Completed.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement24.Text = "COMPLETED"
        TileItemElement24.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement25.Text = "0"
        TileItemElement25.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemS4Completed.Elements.Add(TileItemElement24)
        Me.TileBarItemS4Completed.Elements.Add(TileItemElement25)
        Me.TileBarItemS4Completed.Id = 15
        Me.TileBarItemS4Completed.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS4Completed.Name = "TileBarItemS4Completed"
        '
        'TileBarItemS5Cancelled
        '
        Me.TileBarItemS5Cancelled.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemS5Cancelled.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS5Cancelled.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemS5Cancelled.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS5Cancelled.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement26.Text = "CANCELLED"
        TileItemElement26.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement27.Text = "0"
        TileItemElement27.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileBarItemS5Cancelled.Elements.Add(TileItemElement26)
        Me.TileBarItemS5Cancelled.Elements.Add(TileItemElement27)
        Me.TileBarItemS5Cancelled.Id = 19
        Me.TileBarItemS5Cancelled.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS5Cancelled.Name = "TileBarItemS5Cancelled"
        '
        'TileBarGroupSelfPickupFilter
        '
        Me.TileBarGroupSelfPickupFilter.Items.Add(Me.TileBarItemS1All)
        Me.TileBarGroupSelfPickupFilter.Items.Add(Me.TileBarItemS2Unpaid)
        Me.TileBarGroupSelfPickupFilter.Items.Add(Me.TileBarItemS3Paid)
        Me.TileBarGroupSelfPickupFilter.Name = "TileBarGroupSelfPickupFilter"
        Me.TileBarGroupSelfPickupFilter.Text = "Filter Status By"
        '
        'TileBarItemS1All
        '
        Me.TileBarItemS1All.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS1All.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS1All.Checked = True
        Me.TileBarItemS1All.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement28.Text = "ALL"
        TileItemElement28.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemS1All.Elements.Add(TileItemElement28)
        Me.TileBarItemS1All.Id = 16
        Me.TileBarItemS1All.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS1All.Name = "TileBarItemS1All"
        '
        'TileBarItemS2Unpaid
        '
        Me.TileBarItemS2Unpaid.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS2Unpaid.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS2Unpaid.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement29.Text = "UNPAID"
        TileItemElement29.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemS2Unpaid.Elements.Add(TileItemElement29)
        Me.TileBarItemS2Unpaid.Id = 17
        Me.TileBarItemS2Unpaid.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS2Unpaid.Name = "TileBarItemS2Unpaid"
        '
        'TileBarItemS3Paid
        '
        Me.TileBarItemS3Paid.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemS3Paid.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemS3Paid.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement30.Text = "PAID"
        TileItemElement30.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemS3Paid.Elements.Add(TileItemElement30)
        Me.TileBarItemS3Paid.Id = 18
        Me.TileBarItemS3Paid.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Medium
        Me.TileBarItemS3Paid.Name = "TileBarItemS3Paid"
        '
        'PanelOrder
        '
        Me.PanelOrder.Controls.Add(Me.SplitContainer1)
        Me.PanelOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelOrder.Location = New System.Drawing.Point(0, 140)
        Me.PanelOrder.Name = "PanelOrder"
        Me.PanelOrder.Size = New System.Drawing.Size(900, 560)
        Me.PanelOrder.TabIndex = 3
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdMaster)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.grdDetail)
        Me.SplitContainer1.Size = New System.Drawing.Size(900, 560)
        Me.SplitContainer1.SplitterDistance = 517
        Me.SplitContainer1.TabIndex = 0
        '
        'grdMaster
        '
        Me.grdMaster.ContextMenuStrip = Me.cms_gvMaster
        Me.grdMaster.DataSource = Me.bsMaster
        Me.grdMaster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdMaster.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.NextPage.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.PrevPage.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!)
        Me.grdMaster.Location = New System.Drawing.Point(0, 0)
        Me.grdMaster.MainView = Me.gvMaster
        Me.grdMaster.Name = "grdMaster"
        Me.grdMaster.Size = New System.Drawing.Size(517, 560)
        Me.grdMaster.TabIndex = 3
        Me.grdMaster.UseEmbeddedNavigator = True
        Me.grdMaster.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMaster})
        '
        'cms_gvMaster
        '
        Me.cms_gvMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveMasterLayout, Me.btnRestoreMasterDefault})
        Me.cms_gvMaster.Name = "cmsGrid"
        Me.cms_gvMaster.Size = New System.Drawing.Size(233, 48)
        '
        'btnSaveMasterLayout
        '
        Me.btnSaveMasterLayout.Name = "btnSaveMasterLayout"
        Me.btnSaveMasterLayout.Size = New System.Drawing.Size(232, 22)
        Me.btnSaveMasterLayout.Text = "Save Master Layout"
        '
        'btnRestoreMasterDefault
        '
        Me.btnRestoreMasterDefault.Name = "btnRestoreMasterDefault"
        Me.btnRestoreMasterDefault.Size = New System.Drawing.Size(232, 22)
        Me.btnRestoreMasterDefault.Text = "Restore Master Default Layout"
        '
        'bsMaster
        '
        Me.bsMaster.DataMember = "AcCSMOnlineOrder"
        Me.bsMaster.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvMaster
        '
        Me.gvMaster.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvMaster.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvMaster.Appearance.Empty.Options.UseBackColor = True
        Me.gvMaster.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.gvMaster.Appearance.ViewCaption.BackColor2 = System.Drawing.Color.White
        Me.gvMaster.Appearance.ViewCaption.Options.UseBackColor = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
