Partial Class SmartGivadoOnlineOrderList
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        CType(Me.colCity.AppearanceCell, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colCity.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCity.AppearanceHeader.Options.UseFont = True
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        CType(Me.colPostCode.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPostCode.AppearanceCell.Options.UseFont = True
        Me.colPostCode.AppearanceCell.Options.UseTextOptions = True
        CType(Me.colPostCode.AppearanceCell, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPostCode.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPostCode.AppearanceHeader.Options.UseFont = True
        Me.colPostCode.FieldName = "PostCode"
        Me.colPostCode.Name = "colPostCode"
        CType(Me.colState.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colState.AppearanceCell.Options.UseFont = True
        Me.colState.AppearanceCell.Options.UseTextOptions = True
        CType(Me.colState.AppearanceCell, DevExpress.Utils.AppearanceObject).TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colState.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colState.AppearanceHeader.Options.UseFont = True
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        '
        'grdDetail
        '
        Me.grdDetail.ContextMenuStrip = Me.cms_gvDetail
        Me.grdDetail.DataSource = Me.bsDetail
        Me.grdDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdDetail.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.NextPage.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.PrevPage.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.grdDetail.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDetail.Location = New System.Drawing.Point(0, 0)
        Me.grdDetail.MainView = Me.gvDetail
        Me.grdDetail.Name = "grdDetail"
        Me.grdDetail.Size = New System.Drawing.Size(379, 560)
        Me.grdDetail.TabIndex = 5
        Me.grdDetail.UseEmbeddedNavigator = True
        Me.grdDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetail})
        '
        'cms_gvDetail
        '
        Me.cms_gvDetail.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveDetailItemsLayout, Me.btnRestoreItemsDetailDefault})
        Me.cms_gvDetail.Name = "cmsGrid"
        Me.cms_gvDetail.Size = New System.Drawing.Size(259, 48)
        '
        'btnSaveDetailItemsLayout
        '
        Me.btnSaveDetailItemsLayout.Name = "btnSaveDetailItemsLayout"
        Me.btnSaveDetailItemsLayout.Size = New System.Drawing.Size(258, 22)
        Me.btnSaveDetailItemsLayout.Text = "Save Items Detail Layout"
        '
        'btnRestoreItemsDetailDefault
        '
        Me.btnRestoreItemsDetailDefault.Name = "btnRestoreItemsDetailDefault"
        Me.btnRestoreItemsDetailDefault.Size = New System.Drawing.Size(258, 22)
        Me.btnRestoreItemsDetailDefault.Text = "Restore Items Detail Default Layout"
        '
        'bsDetail
        '
        Me.bsDetail.DataMember = "AcCSMOnlineOrder_AcCSD"
        Me.bsDetail.DataSource = Me.bsMaster
        '
        'gvDetail
        '
        Me.gvDetail.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo2, Me.colItemNo1, Me.colStockID1, Me.colBarCode1, Me.colCost, Me.colPrice1, Me.colDiscount2, Me.colUomQty1, Me.colNotes1, Me.colCreateBy2, Me.colCreateDate2, Me.colEditBy2, Me.colEditDate2, Me.colUOM1, Me.colStkPointMethod1, Me.colIsWeight1, Me.colIsPwp1, Me.colMixID1, Me.colIsSent1, Me.colIsStkQty1, Me.colIsFreeOne1, Me.colFOC1, Me.colMinPriceLogin1, Me.colItemAmount1, Me.colItemTotal1, Me.colNegativeQtyLogin1, Me.colDiscPercent1, Me.colDiscountLogin2, Me.colStkPoint41, Me.colStkPoints1, Me.colStkPointAmt1, Me.colIsWeightItem1, Me.colStkDiscQty1, Me.colStkDiscount1, Me.colDiscountPromo1, Me.colDiscountQtyDisc1, Me.colDiscountMixMatch1, Me.colDiscountPWP1, Me.colMixNoOfItem1, Me.colMixDiscount1, Me.colDiscountUser1, Me.colFreeOneQty1, Me.colPwpPrice1, Me.colPwpAmount1, Me.colStkGroupPoints1, Me.colStkGroupPointAmount1, Me.colMinimumPrice1, Me.colPromoPrice1, Me.colSumItemTotal1, Me.colSumUomQty1, Me.colStockGroup1, Me.colPicturePath1, Me.colIsPrint1, Me.colType2, Me.colOrderTerminal1, Me.colRecNo1, Me.colPositionNo1, Me.colfGSTAmt2, Me.colTaxPerc1, Me.colSumfGSTAmt1, Me.colDiscQtyIsValue1, Me.colPrinter1, Me.colMaxItemNo1, Me.colSumServiceAmt1, Me.colTableNo2, Me.colIsCookDone1, Me.colRefHoldSales2, Me.colRefundQty1, Me.colSmCode1, Me.colModifierGroup1, Me.colIsDiscPrice1, Me.colItemDiscValue1, Me.colCardGroupDiscount1, Me.colFreeDiffItemQty1, Me.colIsStkGiveFreeDiffItem1, Me.colIsFreeDiffItem1, Me.colIsRangeDisc1, Me.colRangeDiscAmt1, Me.colIsRangeDiscPercent1, Me.colRangeDiscValue1, Me.colRangeDiscNo1, Me.colsIsGSTCom1, Me.colGSTComAmt1, Me.colSumGSTComAmt1, Me.colAcDiscountCode2, Me.colNotAllowDiscount1, Me.colReason2, Me.colVoidReason1, Me.colGrp1, Me.colPrinterGroup1, Me.colIsTradeIn1, Me.colPriceWGST1, Me.colPriceWOGST1, Me.colDiscountWGST1, Me.colDiscountWOGST1, Me.colItemTotalWGST1, Me.colIsGstTaxExc1, Me.colAcGstTaxCode1, Me.colPriceInput1, Me.colfGstRate2})
        Me.gvDetail.GridControl = Me.grdDetail
        Me.gvDetail.Name = "gvDetail"
        Me.gvDetail.OptionsBehavior.Editable = False
        Me.gvDetail.OptionsView.ColumnAutoWidth = False
        Me.gvDetail.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvDetail.OptionsView.ShowFooter = True
        Me.gvDetail.OptionsView.ShowGroupPanel = False
        Me.gvDetail.OptionsView.ShowViewCaption = True
        Me.gvDetail.RowHeight = 45
        Me.gvDetail.ViewCaption = "Items Detail"
        '
        'colDocumentNo2
        '
        CType(Me.colDocumentNo2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo2.AppearanceCell.Options.UseFont = True
        Me.colDocumentNo2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo2.AppearanceHeader.Options.UseFont = True
        Me.colDocumentNo2.FieldName = "DocumentNo"
        Me.colDocumentNo2.Name = "colDocumentNo2"
        '
        'colItemNo1
        '
        CType(Me.colItemNo1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemNo1.AppearanceCell.Options.UseFont = True
        Me.colItemNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemNo1.AppearanceHeader.Options.UseFont = True
        Me.colItemNo1.FieldName = "ItemNo"
        Me.colItemNo1.Name = "colItemNo1"
        Me.colItemNo1.Width = 73
        '
        'colStockID1
        '
        CType(Me.colStockID1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockID1.AppearanceCell.Options.UseFont = True
        Me.colStockID1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockID1.AppearanceHeader.Options.UseFont = True
        Me.colStockID1.FieldName = "StockID"
        Me.colStockID1.Name = "colStockID1"
        Me.colStockID1.Visible = True
        Me.colStockID1.VisibleIndex = 0
        Me.colStockID1.Width = 271
        '
        'colBarCode1
        '
        CType(Me.colBarCode1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBarCode1.AppearanceCell.Options.UseFont = True
        Me.colBarCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBarCode1.AppearanceHeader.Options.UseFont = True
        Me.colBarCode1.FieldName = "BarCode"
        Me.colBarCode1.Name = "colBarCode1"
        '
        'colCost
        '
        CType(Me.colCost.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCost.AppearanceCell.Options.UseFont = True
        Me.colCost.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCost.AppearanceHeader.Options.UseFont = True
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        '
        'colPrice1
        '
        CType(Me.colPrice1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrice1.AppearanceCell.Options.UseFont = True
        Me.colPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrice1.AppearanceHeader.Options.UseFont = True
        Me.colPrice1.FieldName = "Price"
        Me.colPrice1.Name = "colPrice1"
        '
        'colDiscount2
        '
        CType(Me.colDiscount2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount2.AppearanceCell.Options.UseFont = True
        Me.colDiscount2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount2.AppearanceHeader.Options.UseFont = True
        Me.colDiscount2.FieldName = "Discount"
        Me.colDiscount2.Name = "colDiscount2"
        '
        'colUomQty1
        '
        CType(Me.colUomQty1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUomQty1.AppearanceCell.Options.UseFont = True
        Me.colUomQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUomQty1.AppearanceHeader.Options.UseFont = True
        Me.colUomQty1.FieldName = "UomQty"
        Me.colUomQty1.Name = "colUomQty1"
        Me.colUomQty1.Visible = True
        Me.colUomQty1.VisibleIndex = 1
        Me.colUomQty1.Width = 117
        '
        'colNotes1
        '
        CType(Me.colNotes1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotes1.AppearanceCell.Options.UseFont = True
        Me.colNotes1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotes1.AppearanceHeader.Options.UseFont = True
        Me.colNotes1.FieldName = "Notes"
        Me.colNotes1.Name = "colNotes1"
        '
        'colCreateBy2
        '
        CType(Me.colCreateBy2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy2.AppearanceCell.Options.UseFont = True
        Me.colCreateBy2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy2.AppearanceHeader.Options.UseFont = True
        Me.colCreateBy2.FieldName = "CreateBy"
        Me.colCreateBy2.Name = "colCreateBy2"
        '
        'colCreateDate2
        '
        CType(Me.colCreateDate2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate2.AppearanceCell.Options.UseFont = True
        Me.colCreateDate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate2.AppearanceHeader.Options.UseFont = True
        Me.colCreateDate2.FieldName = "CreateDate"
        Me.colCreateDate2.Name = "colCreateDate2"
        '
        'colEditBy2
        '
        CType(Me.colEditBy2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy2.AppearanceCell.Options.UseFont = True
        Me.colEditBy2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy2.AppearanceHeader.Options.UseFont = True
        Me.colEditBy2.FieldName = "EditBy"
        Me.colEditBy2.Name = "colEditBy2"
        '
        'colEditDate2
        '
        CType(Me.colEditDate2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate2.AppearanceCell.Options.UseFont = True
        Me.colEditDate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate2.AppearanceHeader.Options.UseFont = True
        Me.colEditDate2.FieldName = "EditDate"
        Me.colEditDate2.Name = "colEditDate2"
        '
        'colUOM1
        '
        CType(Me.colUOM1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUOM1.AppearanceCell.Options.UseFont = True
        Me.colUOM1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUOM1.AppearanceHeader.Options.UseFont = True
        Me.colUOM1.FieldName = "UOM"
        Me.colUOM1.Name = "colUOM1"
        '
        'colStkPointMethod1
        '
        CType(Me.colStkPointMethod1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointMethod1.AppearanceCell.Options.UseFont = True
        Me.colStkPointMethod1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointMethod1.AppearanceHeader.Options.UseFont = True
        Me.colStkPointMethod1.FieldName = "StkPointMethod"
        Me.colStkPointMethod1.Name = "colStkPointMethod1"
        '
        'colIsWeight1
        '
        CType(Me.colIsWeight1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeight1.AppearanceCell.Options.UseFont = True
        Me.colIsWeight1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeight1.AppearanceHeader.Options.UseFont = True
        Me.colIsWeight1.FieldName = "IsWeight"
        Me.colIsWeight1.Name = "colIsWeight1"
        '
        'colIsPwp1
        '
        CType(Me.colIsPwp1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPwp1.AppearanceCell.Options.UseFont = True
        Me.colIsPwp1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPwp1.AppearanceHeader.Options.UseFont = True
        Me.colIsPwp1.FieldName = "IsPwp"
        Me.colIsPwp1.Name = "colIsPwp1"
        '
        'colMixID1
        '
        CType(Me.colMixID1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixID1.AppearanceCell.Options.UseFont = True
        Me.colMixID1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixID1.AppearanceHeader.Options.UseFont = True
        Me.colMixID1.FieldName = "MixID"
        Me.colMixID1.Name = "colMixID1"
        '
        'colIsSent1
        '
        CType(Me.colIsSent1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSent1.AppearanceCell.Options.UseFont = True
        Me.colIsSent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSent1.AppearanceHeader.Options.UseFont = True
        Me.colIsSent1.FieldName = "IsSent"
        Me.colIsSent1.Name = "colIsSent1"
        '
        'colIsStkQty1
        '
        CType(Me.colIsStkQty1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkQty1.AppearanceCell.Options.UseFont = True
        Me.colIsStkQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkQty1.AppearanceHeader.Options.UseFont = True
        Me.colIsStkQty1.FieldName = "IsStkQty"
        Me.colIsStkQty1.Name = "colIsStkQty1"
        '
        'colIsFreeOne1
        '
        CType(Me.colIsFreeOne1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeOne1.AppearanceCell.Options.UseFont = True
        Me.colIsFreeOne1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeOne1.AppearanceHeader.Options.UseFont = True
        Me.colIsFreeOne1.FieldName = "IsFreeOne"
        Me.colIsFreeOne1.Name = "colIsFreeOne1"
        '
        'colFOC1
        '
        CType(Me.colFOC1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFOC1.AppearanceCell.Options.UseFont = True
        Me.colFOC1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFOC1.AppearanceHeader.Options.UseFont = True
        Me.colFOC1.FieldName = "FOC"
        Me.colFOC1.Name = "colFOC1"
        '
        'colMinPriceLogin1
        '
        CType(Me.colMinPriceLogin1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinPriceLogin1.AppearanceCell.Options.UseFont = True
        Me.colMinPriceLogin1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinPriceLogin1.AppearanceHeader.Options.UseFont = True
        Me.colMinPriceLogin1.FieldName = "MinPriceLogin"
        Me.colMinPriceLogin1.Name = "colMinPriceLogin1"
        '
        'colItemAmount1
        '
        CType(Me.colItemAmount1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemAmount1.AppearanceCell.Options.UseFont = True
        Me.colItemAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemAmount1.AppearanceHeader.Options.UseFont = True
        Me.colItemAmount1.FieldName = "ItemAmount"
        Me.colItemAmount1.Name = "colItemAmount1"
        '
        'colItemTotal1
        '
        CType(Me.colItemTotal1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotal1.AppearanceCell.Options.UseFont = True
        Me.colItemTotal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotal1.AppearanceHeader.Options.UseFont = True
        Me.colItemTotal1.FieldName = "ItemTotal"
        Me.colItemTotal1.Name = "colItemTotal1"
        '
        'colNegativeQtyLogin1
        '
        CType(Me.colNegativeQtyLogin1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNegativeQtyLogin1.AppearanceCell.Options.UseFont = True
        Me.colNegativeQtyLogin1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNegativeQtyLogin1.AppearanceHeader.Options.UseFont = True
        Me.colNegativeQtyLogin1.FieldName = "NegativeQtyLogin"
        Me.colNegativeQtyLogin1.Name = "colNegativeQtyLogin1"
        '
        'colDiscPercent1
        '
        CType(Me.colDiscPercent1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscPercent1.AppearanceCell.Options.UseFont = True
        Me.colDiscPercent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscPercent1.AppearanceHeader.Options.UseFont = True
        Me.colDiscPercent1.FieldName = "DiscPercent"
        Me.colDiscPercent1.Name = "colDiscPercent1"
        '
        'colDiscountLogin2
        '
        CType(Me.colDiscountLogin2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin2.AppearanceCell.Options.UseFont = True
        Me.colDiscountLogin2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin2.AppearanceHeader.Options.UseFont = True
        Me.colDiscountLogin2.FieldName = "DiscountLogin"
        Me.colDiscountLogin2.Name = "colDiscountLogin2"
        '
        'colStkPoint41
        '
        CType(Me.colStkPoint41.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoint41.AppearanceCell.Options.UseFont = True
        Me.colStkPoint41.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoint41.AppearanceHeader.Options.UseFont = True
        Me.colStkPoint41.FieldName = "StkPoint4"
        Me.colStkPoint41.Name = "colStkPoint41"
        '
        'colStkPoints1
        '
        CType(Me.colStkPoints1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoints1.AppearanceCell.Options.UseFont = True
        Me.colStkPoints1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoints1.AppearanceHeader.Options.UseFont = True
        Me.colStkPoints1.FieldName = "StkPoints"
        Me.colStkPoints1.Name = "colStkPoints1"
        '
        'colStkPointAmt1
        '
        CType(Me.colStkPointAmt1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointAmt1.AppearanceCell.Options.UseFont = True
        Me.colStkPointAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointAmt1.AppearanceHeader.Options.UseFont = True
        Me.colStkPointAmt1.FieldName = "StkPointAmt"
        Me.colStkPointAmt1.Name = "colStkPointAmt1"
        '
        'colIsWeightItem1
        '
        CType(Me.colIsWeightItem1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeightItem1.AppearanceCell.Options.UseFont = True
        Me.colIsWeightItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeightItem1.AppearanceHeader.Options.UseFont = True
        Me.colIsWeightItem1.FieldName = "IsWeightItem"
        Me.colIsWeightItem1.Name = "colIsWeightItem1"
        '
        'colStkDiscQty1
        '
        CType(Me.colStkDiscQty1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscQty1.AppearanceCell.Options.UseFont = True
        Me.colStkDiscQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscQty1.AppearanceHeader.Options.UseFont = True
        Me.colStkDiscQty1.FieldName = "StkDiscQty"
        Me.colStkDiscQty1.Name = "colStkDiscQty1"
        '
        'colStkDiscount1
        '
        CType(Me.colStkDiscount1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscount1.AppearanceCell.Options.UseFont = True
        Me.colStkDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colStkDiscount1.FieldName = "StkDiscount"
        Me.colStkDiscount1.Name = "colStkDiscount1"
        '
        'colDiscountPromo1
        '
        CType(Me.colDiscountPromo1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPromo1.AppearanceCell.Options.UseFont = True
        Me.colDiscountPromo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPromo1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountPromo1.FieldName = "DiscountPromo"
        Me.colDiscountPromo1.Name = "colDiscountPromo1"
        '
        'colDiscountQtyDisc1
        '
        CType(Me.colDiscountQtyDisc1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountQtyDisc1.AppearanceCell.Options.UseFont = True
        Me.colDiscountQtyDisc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountQtyDisc1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountQtyDisc1.FieldName = "DiscountQtyDisc"
        Me.colDiscountQtyDisc1.Name = "colDiscountQtyDisc1"
        '
        'colDiscountMixMatch1
        '
        CType(Me.colDiscountMixMatch1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountMixMatch1.AppearanceCell.Options.UseFont = True
        Me.colDiscountMixMatch1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountMixMatch1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountMixMatch1.FieldName = "DiscountMixMatch"
        Me.colDiscountMixMatch1.Name = "colDiscountMixMatch1"
        '
        'colDiscountPWP1
        '
        CType(Me.colDiscountPWP1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPWP1.AppearanceCell.Options.UseFont = True
        Me.colDiscountPWP1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPWP1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountPWP1.FieldName = "DiscountPWP"
        Me.colDiscountPWP1.Name = "colDiscountPWP1"
        '
        'colMixNoOfItem1
        '
        CType(Me.colMixNoOfItem1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixNoOfItem1.AppearanceCell.Options.UseFont = True
        Me.colMixNoOfItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixNoOfItem1.AppearanceHeader.Options.UseFont = True
        Me.colMixNoOfItem1.FieldName = "MixNoOfItem"
        Me.colMixNoOfItem1.Name = "colMixNoOfItem1"
        '
        'colMixDiscount1
        '
        CType(Me.colMixDiscount1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixDiscount1.AppearanceCell.Options.UseFont = True
        Me.colMixDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colMixDiscount1.FieldName = "MixDiscount"
        Me.colMixDiscount1.Name = "colMixDiscount1"
        '
        'colDiscountUser1
        '
        CType(Me.colDiscountUser1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountUser1.AppearanceCell.Options.UseFont = True
        Me.colDiscountUser1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountUser1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountUser1.FieldName = "DiscountUser"
        Me.colDiscountUser1.Name = "colDiscountUser1"
        '
        'colFreeOneQty1
        '
        CType(Me.colFreeOneQty1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeOneQty1.AppearanceCell.Options.UseFont = True
        Me.colFreeOneQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeOneQty1.AppearanceHeader.Options.UseFont = True
        Me.colFreeOneQty1.FieldName = "FreeOneQty"
        Me.colFreeOneQty1.Name = "colFreeOneQty1"
        '
        'colPwpPrice1
        '
        CType(Me.colPwpPrice1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpPrice1.AppearanceCell.Options.UseFont = True
        Me.colPwpPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpPrice1.AppearanceHeader.Options.UseFont = True
        Me.colPwpPrice1.FieldName = "PwpPrice"
        Me.colPwpPrice1.Name = "colPwpPrice1"
        '
        'colPwpAmount1
        '
        CType(Me.colPwpAmount1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpAmount1.AppearanceCell.Options.UseFont = True
        Me.colPwpAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpAmount1.AppearanceHeader.Options.UseFont = True
        Me.colPwpAmount1.FieldName = "PwpAmount"
        Me.colPwpAmount1.Name = "colPwpAmount1"
        '
        'colStkGroupPoints1
        '
        CType(Me.colStkGroupPoints1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPoints1.AppearanceCell.Options.UseFont = True
        Me.colStkGroupPoints1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPoints1.AppearanceHeader.Options.UseFont = True
        Me.colStkGroupPoints1.FieldName = "StkGroupPoints"
        Me.colStkGroupPoints1.Name = "colStkGroupPoints1"
        '
        'colStkGroupPointAmount1
        '
        CType(Me.colStkGroupPointAmount1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPointAmount1.AppearanceCell.Options.UseFont = True
        Me.colStkGroupPointAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPointAmount1.AppearanceHeader.Options.UseFont = True
        Me.colStkGroupPointAmount1.FieldName = "StkGroupPointAmount"
        Me.colStkGroupPointAmount1.Name = "colStkGroupPointAmount1"
        '
        'colMinimumPrice1
        '
        CType(Me.colMinimumPrice1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinimumPrice1.AppearanceCell.Options.UseFont = True
        Me.colMinimumPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinimumPrice1.AppearanceHeader.Options.UseFont = True
        Me.colMinimumPrice1.FieldName = "MinimumPrice"
        Me.colMinimumPrice1.Name = "colMinimumPrice1"
        '
        'colPromoPrice1
        '
        CType(Me.colPromoPrice1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPromoPrice1.AppearanceCell.Options.UseFont = True
        Me.colPromoPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPromoPrice1.AppearanceHeader.Options.UseFont = True
        Me.colPromoPrice1.FieldName = "PromoPrice"
        Me.colPromoPrice1.Name = "colPromoPrice1"
        '
        'colSumItemTotal1
        '
        CType(Me.colSumItemTotal1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumItemTotal1.AppearanceCell.Options.UseFont = True
        Me.colSumItemTotal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumItemTotal1.AppearanceHeader.Options.UseFont = True
        Me.colSumItemTotal1.FieldName = "SumItemTotal"
        Me.colSumItemTotal1.Name = "colSumItemTotal1"
        '
        'colSumUomQty1
        '
        CType(Me.colSumUomQty1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumUomQty1.AppearanceCell.Options.UseFont = True
        Me.colSumUomQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumUomQty1.AppearanceHeader.Options.UseFont = True
        Me.colSumUomQty1.FieldName = "SumUomQty"
        Me.colSumUomQty1.Name = "colSumUomQty1"
        '
        'colStockGroup1
        '
        CType(Me.colStockGroup1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockGroup1.AppearanceCell.Options.UseFont = True
        Me.colStockGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockGroup1.AppearanceHeader.Options.UseFont = True
        Me.colStockGroup1.FieldName = "StockGroup"
        Me.colStockGroup1.Name = "colStockGroup1"
        '
        'colPicturePath1
        '
        CType(Me.colPicturePath1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPicturePath1.AppearanceCell.Options.UseFont = True
        Me.colPicturePath1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPicturePath1.AppearanceHeader.Options.UseFont = True
        Me.colPicturePath1.FieldName = "PicturePath"
        Me.colPicturePath1.Name = "colPicturePath1"
        '
        'colIsPrint1
        '
        CType(Me.colIsPrint1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPrint1.AppearanceCell.Options.UseFont = True
        Me.colIsPrint1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPrint1.AppearanceHeader.Options.UseFont = True
        Me.colIsPrint1.FieldName = "IsPrint"
        Me.colIsPrint1.Name = "colIsPrint1"
        '
        'colType2
        '
        CType(Me.colType2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colType2.AppearanceCell.Options.UseFont = True
        Me.colType2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colType2.AppearanceHeader.Options.UseFont = True
        Me.colType2.FieldName = "Type"
        Me.colType2.Name = "colType2"
        '
        'colOrderTerminal1
        '
        CType(Me.colOrderTerminal1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderTerminal1.AppearanceCell.Options.UseFont = True
        Me.colOrderTerminal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderTerminal1.AppearanceHeader.Options.UseFont = True
        Me.colOrderTerminal1.FieldName = "OrderTerminal"
        Me.colOrderTerminal1.Name = "colOrderTerminal1"
        '
        'colRecNo1
        '
        CType(Me.colRecNo1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRecNo1.AppearanceCell.Options.UseFont = True
        Me.colRecNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRecNo1.AppearanceHeader.Options.UseFont = True
        Me.colRecNo1.FieldName = "RecNo"
        Me.colRecNo1.Name = "colRecNo1"
        '
        'colPositionNo1
        '
        CType(Me.colPositionNo1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPositionNo1.AppearanceCell.Options.UseFont = True
        Me.colPositionNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPositionNo1.AppearanceHeader.Options.UseFont = True
        Me.colPositionNo1.FieldName = "PositionNo"
        Me.colPositionNo1.Name = "colPositionNo1"
        '
        'colfGSTAmt2
        '
        CType(Me.colfGSTAmt2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmt2.AppearanceCell.Options.UseFont = True
        Me.colfGSTAmt2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmt2.AppearanceHeader.Options.UseFont = True
        Me.colfGSTAmt2.FieldName = "fGSTAmt"
        Me.colfGSTAmt2.Name = "colfGSTAmt2"
        '
        'colTaxPerc1
        '
        CType(Me.colTaxPerc1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTaxPerc1.AppearanceCell.Options.UseFont = True
        Me.colTaxPerc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTaxPerc1.AppearanceHeader.Options.UseFont = True
        Me.colTaxPerc1.FieldName = "TaxPerc"
        Me.colTaxPerc1.Name = "colTaxPerc1"
        '
        'colSumfGSTAmt1
        '
        CType(Me.colSumfGSTAmt1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumfGSTAmt1.AppearanceCell.Options.UseFont = True
        Me.colSumfGSTAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumfGSTAmt1.AppearanceHeader.Options.UseFont = True
        Me.colSumfGSTAmt1.FieldName = "SumfGSTAmt"
        Me.colSumfGSTAmt1.Name = "colSumfGSTAmt1"
        '
        'colDiscQtyIsValue1
        '
        CType(Me.colDiscQtyIsValue1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscQtyIsValue1.AppearanceCell.Options.UseFont = True
        Me.colDiscQtyIsValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscQtyIsValue1.AppearanceHeader.Options.UseFont = True
        Me.colDiscQtyIsValue1.FieldName = "DiscQtyIsValue"
        Me.colDiscQtyIsValue1.Name = "colDiscQtyIsValue1"
        '
        'colPrinter1
        '
        CType(Me.colPrinter1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinter1.AppearanceCell.Options.UseFont = True
        Me.colPrinter1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinter1.AppearanceHeader.Options.UseFont = True
        Me.colPrinter1.FieldName = "Printer"
        Me.colPrinter1.Name = "colPrinter1"
        '
        'colMaxItemNo1
        '
        CType(Me.colMaxItemNo1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMaxItemNo1.AppearanceCell.Options.UseFont = True
        Me.colMaxItemNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMaxItemNo1.AppearanceHeader.Options.UseFont = True
        Me.colMaxItemNo1.FieldName = "MaxItemNo"
        Me.colMaxItemNo1.Name = "colMaxItemNo1"
        '
        'colSumServiceAmt1
        '
        CType(Me.colSumServiceAmt1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumServiceAmt1.AppearanceCell.Options.UseFont = True
        Me.colSumServiceAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumServiceAmt1.AppearanceHeader.Options.UseFont = True
        Me.colSumServiceAmt1.FieldName = "SumServiceAmt"
        Me.colSumServiceAmt1.Name = "colSumServiceAmt1"
        '
        'colTableNo2
        '
        CType(Me.colTableNo2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableNo2.AppearanceCell.Options.UseFont = True
        Me.colTableNo2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableNo2.AppearanceHeader.Options.UseFont = True
        Me.colTableNo2.FieldName = "TableNo"
        Me.colTableNo2.Name = "colTableNo2"
        '
        'colIsCookDone1
        '
        CType(Me.colIsCookDone1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsCookDone1.AppearanceCell.Options.UseFont = True
        Me.colIsCookDone1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsCookDone1.AppearanceHeader.Options.UseFont = True
        Me.colIsCookDone1.FieldName = "IsCookDone"
        Me.colIsCookDone1.Name = "colIsCookDone1"
        '
        'colRefHoldSales2
        '
        CType(Me.colRefHoldSales2.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefHoldSales2.AppearanceCell.Options.UseFont = True
        Me.colRefHoldSales2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefHoldSales2.AppearanceHeader.Options.UseFont = True
        Me.colRefHoldSales2.FieldName = "RefHoldSales"
        Me.colRefHoldSales2.Name = "colRefHoldSales2"
        '
        'colRefundQty1
        '
        CType(Me.colRefundQty1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefundQty1.AppearanceCell.Options.UseFont = True
        Me.colRefundQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefundQty1.AppearanceHeader.Options.UseFont = True
        Me.colRefundQty1.FieldName = "RefundQty"
        Me.colRefundQty1.Name = "colRefundQty1"
        '
        'colSmCode1
        '
        CType(Me.colSmCode1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSmCode1.AppearanceCell.Options.UseFont = True
        Me.colSmCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSmCode1.AppearanceHeader.Options.UseFont = True
        Me.colSmCode1.FieldName = "SmCode"
        Me.colSmCode1.Name = "colSmCode1"
        '
        'colModifierGroup1
        '
        CType(Me.colModifierGroup1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colModifierGroup1.AppearanceCell.Options.UseFont = True
        Me.colModifierGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colModifierGroup1.AppearanceHeader.Options.UseFont = True
        Me.colModifierGroup1.FieldName = "ModifierGroup"
        Me.colModifierGroup1.Name = "colModifierGroup1"
        '
        'colIsDiscPrice1
        '
        CType(Me.colIsDiscPrice1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDiscPrice1.AppearanceCell.Options.UseFont = True
        Me.colIsDiscPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDiscPrice1.AppearanceHeader.Options.UseFont = True
        Me.colIsDiscPrice1.FieldName = "IsDiscPrice"
        Me.colIsDiscPrice1.Name = "colIsDiscPrice1"
        '
        'colItemDiscValue1
        '
        CType(Me.colItemDiscValue1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemDiscValue1.AppearanceCell.Options.UseFont = True
        Me.colItemDiscValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemDiscValue1.AppearanceHeader.Options.UseFont = True
        Me.colItemDiscValue1.FieldName = "ItemDiscValue"
        Me.colItemDiscValue1.Name = "colItemDiscValue1"
        '
        'colCardGroupDiscount1
        '
        CType(Me.colCardGroupDiscount1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardGroupDiscount1.AppearanceCell.Options.UseFont = True
        Me.colCardGroupDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardGroupDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colCardGroupDiscount1.FieldName = "CardGroupDiscount"
        Me.colCardGroupDiscount1.Name = "colCardGroupDiscount1"
        '
        'colFreeDiffItemQty1
        '
        CType(Me.colFreeDiffItemQty1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeDiffItemQty1.AppearanceCell.Options.UseFont = True
        Me.colFreeDiffItemQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeDiffItemQty1.AppearanceHeader.Options.UseFont = True
        Me.colFreeDiffItemQty1.FieldName = "FreeDiffItemQty"
        Me.colFreeDiffItemQty1.Name = "colFreeDiffItemQty1"
        '
        'colIsStkGiveFreeDiffItem1
        '
        CType(Me.colIsStkGiveFreeDiffItem1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkGiveFreeDiffItem1.AppearanceCell.Options.UseFont = True
        Me.colIsStkGiveFreeDiffItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkGiveFreeDiffItem1.AppearanceHeader.Options.UseFont = True
        Me.colIsStkGiveFreeDiffItem1.FieldName = "IsStkGiveFreeDiffItem"
        Me.colIsStkGiveFreeDiffItem1.Name = "colIsStkGiveFreeDiffItem1"
        '
        'colIsFreeDiffItem1
        '
        CType(Me.colIsFreeDiffItem1.AppearanceCell, DevExpress.Utils.AppearanceObject).Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeDiffItem1.AppearanceCell.Options.UseFont = True
        Me.colIsFreeDiffItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeDiffItem1.AppearanceHeader.Options.UseFont = True
        Me.colIsFreeDiffItem1.FieldName = "IsFreeDiffItem"
    End Sub

End Class
