Partial Class frmGivadoOnlineOrderAdjustItem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGivadoOnlineOrderAdjustItem))
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblOrderID = New System.Windows.Forms.Label()
        Me.lblDocumentNo = New System.Windows.Forms.Label()
        Me.lblOrderID1 = New System.Windows.Forms.Label()
        Me.lblDocumentNo1 = New System.Windows.Forms.Label()
        Me.grdDetail = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvDetail = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveDetailItemsLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreItemsDetailDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsDetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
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
        Me.AcCSDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.gbQty = New System.Windows.Forms.GroupBox()
        Me.panelNumber = New System.Windows.Forms.Panel()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btnQty4 = New System.Windows.Forms.Button()
        Me.btnQty3 = New System.Windows.Forms.Button()
        Me.btnQty2 = New System.Windows.Forms.Button()
        Me.btnQty1 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnQuantity = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolStripMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvDetail.SuspendLayout()
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbQty.SuspendLayout()
        Me.panelNumber.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.btnKeyboard})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(900, 87)
        Me.ToolStripMain.TabIndex = 1
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.ShutDown1
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 84)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(141, 84)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Font = New System.Drawing.Font("Verdana", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(39, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(497, 32)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Online Order - Item Adjustment"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.RoyalBlue
        Me.Panel1.Controls.Add(Me.lblOrderID)
        Me.Panel1.Controls.Add(Me.lblDocumentNo)
        Me.Panel1.Controls.Add(Me.lblOrderID1)
        Me.Panel1.Controls.Add(Me.lblDocumentNo1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 87)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 80)
        Me.Panel1.TabIndex = 9
        '
        'lblOrderID
        '
        Me.lblOrderID.AutoSize = True
        Me.lblOrderID.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblOrderID.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblOrderID.ForeColor = System.Drawing.Color.White
        Me.lblOrderID.Location = New System.Drawing.Point(183, 47)
        Me.lblOrderID.Name = "lblOrderID"
        Me.lblOrderID.Size = New System.Drawing.Size(107, 18)
        Me.lblOrderID.TabIndex = 12
        Me.lblOrderID.Text = "TRE-00001"
        '
        'lblDocumentNo
        '
        Me.lblDocumentNo.AutoSize = True
        Me.lblDocumentNo.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblDocumentNo.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDocumentNo.ForeColor = System.Drawing.Color.White
        Me.lblDocumentNo.Location = New System.Drawing.Point(183, 12)
        Me.lblDocumentNo.Name = "lblDocumentNo"
        Me.lblDocumentNo.Size = New System.Drawing.Size(150, 18)
        Me.lblDocumentNo.TabIndex = 11
        Me.lblDocumentNo.Text = "01S2G-1000001"
        '
        'lblOrderID1
        '
        Me.lblOrderID1.AutoSize = True
        Me.lblOrderID1.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblOrderID1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblOrderID1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderID1.Location = New System.Drawing.Point(78, 47)
        Me.lblOrderID1.Name = "lblOrderID1"
        Me.lblOrderID1.Size = New System.Drawing.Size(102, 18)
        Me.lblOrderID1.TabIndex = 10
        Me.lblOrderID1.Text = "Order ID : "
        Me.lblOrderID1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDocumentNo1
        '
        Me.lblDocumentNo1.AutoSize = True
        Me.lblDocumentNo1.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblDocumentNo1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDocumentNo1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDocumentNo1.Location = New System.Drawing.Point(39, 12)
        Me.lblDocumentNo1.Name = "lblDocumentNo1"
        Me.lblDocumentNo1.Size = New System.Drawing.Size(142, 18)
        Me.lblDocumentNo1.TabIndex = 9
        Me.lblDocumentNo1.Text = "Document No : "
        Me.lblDocumentNo1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'grdDetail
        '
        Me.grdDetail.ContextMenuStrip = Me.cms_gvDetail
        Me.grdDetail.DataSource = Me.bsDetail
        '
        '
        '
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
        Me.grdDetail.Location = New System.Drawing.Point(12, 292)
        Me.grdDetail.MainView = Me.gvDetail
        Me.grdDetail.Name = "grdDetail"
        Me.grdDetail.Size = New System.Drawing.Size(806, 294)
        Me.grdDetail.TabIndex = 10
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
        Me.bsDetail.DataMember = "AcCSD"
        Me.bsDetail.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.gvDetail.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUomQty1, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.gvDetail.ViewCaption = "Items Detail"
        '
        'colDocumentNo2
        '
        Me.colDocumentNo2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo2.AppearanceCell.Options.UseFont = True
        Me.colDocumentNo2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDocumentNo2.AppearanceHeader.Options.UseFont = True
        Me.colDocumentNo2.FieldName = "DocumentNo"
        Me.colDocumentNo2.Name = "colDocumentNo2"
        Me.colDocumentNo2.OptionsColumn.ReadOnly = True
        '
        'colItemNo1
        '
        Me.colItemNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemNo1.AppearanceCell.Options.UseFont = True
        Me.colItemNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemNo1.AppearanceHeader.Options.UseFont = True
        Me.colItemNo1.FieldName = "ItemNo"
        Me.colItemNo1.Name = "colItemNo1"
        Me.colItemNo1.OptionsColumn.ReadOnly = True
        Me.colItemNo1.Width = 73
        '
        'colStockID1
        '
        Me.colStockID1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockID1.AppearanceCell.Options.UseFont = True
        Me.colStockID1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockID1.AppearanceHeader.Options.UseFont = True
        Me.colStockID1.FieldName = "StockID"
        Me.colStockID1.Name = "colStockID1"
        Me.colStockID1.OptionsColumn.ReadOnly = True
        Me.colStockID1.Visible = True
        Me.colStockID1.VisibleIndex = 0
        Me.colStockID1.Width = 209
        '
        'colBarCode1
        '
        Me.colBarCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBarCode1.AppearanceCell.Options.UseFont = True
        Me.colBarCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colBarCode1.AppearanceHeader.Options.UseFont = True
        Me.colBarCode1.FieldName = "BarCode"
        Me.colBarCode1.Name = "colBarCode1"
        Me.colBarCode1.OptionsColumn.ReadOnly = True
        '
        'colCost
        '
        Me.colCost.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCost.AppearanceCell.Options.UseFont = True
        Me.colCost.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCost.AppearanceHeader.Options.UseFont = True
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.ReadOnly = True
        '
        'colPrice1
        '
        Me.colPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrice1.AppearanceCell.Options.UseFont = True
        Me.colPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrice1.AppearanceHeader.Options.UseFont = True
        Me.colPrice1.FieldName = "Price"
        Me.colPrice1.Name = "colPrice1"
        Me.colPrice1.OptionsColumn.ReadOnly = True
        '
        'colDiscount2
        '
        Me.colDiscount2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount2.AppearanceCell.Options.UseFont = True
        Me.colDiscount2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscount2.AppearanceHeader.Options.UseFont = True
        Me.colDiscount2.FieldName = "Discount"
        Me.colDiscount2.Name = "colDiscount2"
        Me.colDiscount2.OptionsColumn.ReadOnly = True
        '
        'colUomQty1
        '
        Me.colUomQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUomQty1.AppearanceCell.Options.UseFont = True
        Me.colUomQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUomQty1.AppearanceHeader.Options.UseFont = True
        Me.colUomQty1.Caption = "Qty (Order)"
        Me.colUomQty1.FieldName = "UomQty"
        Me.colUomQty1.Name = "colUomQty1"
        Me.colUomQty1.OptionsColumn.ReadOnly = True
        Me.colUomQty1.Visible = True
        Me.colUomQty1.VisibleIndex = 2
        Me.colUomQty1.Width = 146
        '
        'colNotes1
        '
        Me.colNotes1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotes1.AppearanceCell.Options.UseFont = True
        Me.colNotes1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotes1.AppearanceHeader.Options.UseFont = True
        Me.colNotes1.Caption = "Description"
        Me.colNotes1.FieldName = "Notes"
        Me.colNotes1.Name = "colNotes1"
        Me.colNotes1.OptionsColumn.ReadOnly = True
        Me.colNotes1.Visible = True
        Me.colNotes1.VisibleIndex = 1
        Me.colNotes1.Width = 283
        '
        'colCreateBy2
        '
        Me.colCreateBy2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy2.AppearanceCell.Options.UseFont = True
        Me.colCreateBy2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateBy2.AppearanceHeader.Options.UseFont = True
        Me.colCreateBy2.FieldName = "CreateBy"
        Me.colCreateBy2.Name = "colCreateBy2"
        Me.colCreateBy2.OptionsColumn.ReadOnly = True
        '
        'colCreateDate2
        '
        Me.colCreateDate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate2.AppearanceCell.Options.UseFont = True
        Me.colCreateDate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCreateDate2.AppearanceHeader.Options.UseFont = True
        Me.colCreateDate2.FieldName = "CreateDate"
        Me.colCreateDate2.Name = "colCreateDate2"
        Me.colCreateDate2.OptionsColumn.ReadOnly = True
        '
        'colEditBy2
        '
        Me.colEditBy2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy2.AppearanceCell.Options.UseFont = True
        Me.colEditBy2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditBy2.AppearanceHeader.Options.UseFont = True
        Me.colEditBy2.FieldName = "EditBy"
        Me.colEditBy2.Name = "colEditBy2"
        Me.colEditBy2.OptionsColumn.ReadOnly = True
        '
        'colEditDate2
        '
        Me.colEditDate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate2.AppearanceCell.Options.UseFont = True
        Me.colEditDate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colEditDate2.AppearanceHeader.Options.UseFont = True
        Me.colEditDate2.FieldName = "EditDate"
        Me.colEditDate2.Name = "colEditDate2"
        Me.colEditDate2.OptionsColumn.ReadOnly = True
        '
        'colUOM1
        '
        Me.colUOM1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUOM1.AppearanceCell.Options.UseFont = True
        Me.colUOM1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colUOM1.AppearanceHeader.Options.UseFont = True
        Me.colUOM1.FieldName = "UOM"
        Me.colUOM1.Name = "colUOM1"
        Me.colUOM1.OptionsColumn.ReadOnly = True
        '
        'colStkPointMethod1
        '
        Me.colStkPointMethod1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointMethod1.AppearanceCell.Options.UseFont = True
        Me.colStkPointMethod1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointMethod1.AppearanceHeader.Options.UseFont = True
        Me.colStkPointMethod1.FieldName = "StkPointMethod"
        Me.colStkPointMethod1.Name = "colStkPointMethod1"
        Me.colStkPointMethod1.OptionsColumn.ReadOnly = True
        '
        'colIsWeight1
        '
        Me.colIsWeight1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeight1.AppearanceCell.Options.UseFont = True
        Me.colIsWeight1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeight1.AppearanceHeader.Options.UseFont = True
        Me.colIsWeight1.FieldName = "IsWeight"
        Me.colIsWeight1.Name = "colIsWeight1"
        Me.colIsWeight1.OptionsColumn.ReadOnly = True
        '
        'colIsPwp1
        '
        Me.colIsPwp1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPwp1.AppearanceCell.Options.UseFont = True
        Me.colIsPwp1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPwp1.AppearanceHeader.Options.UseFont = True
        Me.colIsPwp1.FieldName = "IsPwp"
        Me.colIsPwp1.Name = "colIsPwp1"
        Me.colIsPwp1.OptionsColumn.ReadOnly = True
        '
        'colMixID1
        '
        Me.colMixID1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixID1.AppearanceCell.Options.UseFont = True
        Me.colMixID1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixID1.AppearanceHeader.Options.UseFont = True
        Me.colMixID1.FieldName = "MixID"
        Me.colMixID1.Name = "colMixID1"
        Me.colMixID1.OptionsColumn.ReadOnly = True
        '
        'colIsSent1
        '
        Me.colIsSent1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSent1.AppearanceCell.Options.UseFont = True
        Me.colIsSent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsSent1.AppearanceHeader.Options.UseFont = True
        Me.colIsSent1.FieldName = "IsSent"
        Me.colIsSent1.Name = "colIsSent1"
        Me.colIsSent1.OptionsColumn.ReadOnly = True
        '
        'colIsStkQty1
        '
        Me.colIsStkQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkQty1.AppearanceCell.Options.UseFont = True
        Me.colIsStkQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkQty1.AppearanceHeader.Options.UseFont = True
        Me.colIsStkQty1.FieldName = "IsStkQty"
        Me.colIsStkQty1.Name = "colIsStkQty1"
        Me.colIsStkQty1.OptionsColumn.ReadOnly = True
        '
        'colIsFreeOne1
        '
        Me.colIsFreeOne1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeOne1.AppearanceCell.Options.UseFont = True
        Me.colIsFreeOne1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeOne1.AppearanceHeader.Options.UseFont = True
        Me.colIsFreeOne1.FieldName = "IsFreeOne"
        Me.colIsFreeOne1.Name = "colIsFreeOne1"
        Me.colIsFreeOne1.OptionsColumn.ReadOnly = True
        '
        'colFOC1
        '
        Me.colFOC1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFOC1.AppearanceCell.Options.UseFont = True
        Me.colFOC1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFOC1.AppearanceHeader.Options.UseFont = True
        Me.colFOC1.FieldName = "FOC"
        Me.colFOC1.Name = "colFOC1"
        Me.colFOC1.OptionsColumn.ReadOnly = True
        '
        'colMinPriceLogin1
        '
        Me.colMinPriceLogin1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinPriceLogin1.AppearanceCell.Options.UseFont = True
        Me.colMinPriceLogin1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinPriceLogin1.AppearanceHeader.Options.UseFont = True
        Me.colMinPriceLogin1.FieldName = "MinPriceLogin"
        Me.colMinPriceLogin1.Name = "colMinPriceLogin1"
        Me.colMinPriceLogin1.OptionsColumn.ReadOnly = True
        '
        'colItemAmount1
        '
        Me.colItemAmount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemAmount1.AppearanceCell.Options.UseFont = True
        Me.colItemAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemAmount1.AppearanceHeader.Options.UseFont = True
        Me.colItemAmount1.FieldName = "ItemAmount"
        Me.colItemAmount1.Name = "colItemAmount1"
        Me.colItemAmount1.OptionsColumn.ReadOnly = True
        '
        'colItemTotal1
        '
        Me.colItemTotal1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotal1.AppearanceCell.Options.UseFont = True
        Me.colItemTotal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotal1.AppearanceHeader.Options.UseFont = True
        Me.colItemTotal1.FieldName = "ItemTotal"
        Me.colItemTotal1.Name = "colItemTotal1"
        Me.colItemTotal1.OptionsColumn.ReadOnly = True
        '
        'colNegativeQtyLogin1
        '
        Me.colNegativeQtyLogin1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNegativeQtyLogin1.AppearanceCell.Options.UseFont = True
        Me.colNegativeQtyLogin1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNegativeQtyLogin1.AppearanceHeader.Options.UseFont = True
        Me.colNegativeQtyLogin1.FieldName = "NegativeQtyLogin"
        Me.colNegativeQtyLogin1.Name = "colNegativeQtyLogin1"
        Me.colNegativeQtyLogin1.OptionsColumn.ReadOnly = True
        '
        'colDiscPercent1
        '
        Me.colDiscPercent1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscPercent1.AppearanceCell.Options.UseFont = True
        Me.colDiscPercent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscPercent1.AppearanceHeader.Options.UseFont = True
        Me.colDiscPercent1.FieldName = "DiscPercent"
        Me.colDiscPercent1.Name = "colDiscPercent1"
        Me.colDiscPercent1.OptionsColumn.ReadOnly = True
        '
        'colDiscountLogin2
        '
        Me.colDiscountLogin2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin2.AppearanceCell.Options.UseFont = True
        Me.colDiscountLogin2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountLogin2.AppearanceHeader.Options.UseFont = True
        Me.colDiscountLogin2.FieldName = "DiscountLogin"
        Me.colDiscountLogin2.Name = "colDiscountLogin2"
        Me.colDiscountLogin2.OptionsColumn.ReadOnly = True
        '
        'colStkPoint41
        '
        Me.colStkPoint41.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoint41.AppearanceCell.Options.UseFont = True
        Me.colStkPoint41.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoint41.AppearanceHeader.Options.UseFont = True
        Me.colStkPoint41.FieldName = "StkPoint4"
        Me.colStkPoint41.Name = "colStkPoint41"
        Me.colStkPoint41.OptionsColumn.ReadOnly = True
        '
        'colStkPoints1
        '
        Me.colStkPoints1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoints1.AppearanceCell.Options.UseFont = True
        Me.colStkPoints1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPoints1.AppearanceHeader.Options.UseFont = True
        Me.colStkPoints1.FieldName = "StkPoints"
        Me.colStkPoints1.Name = "colStkPoints1"
        Me.colStkPoints1.OptionsColumn.ReadOnly = True
        '
        'colStkPointAmt1
        '
        Me.colStkPointAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointAmt1.AppearanceCell.Options.UseFont = True
        Me.colStkPointAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkPointAmt1.AppearanceHeader.Options.UseFont = True
        Me.colStkPointAmt1.FieldName = "StkPointAmt"
        Me.colStkPointAmt1.Name = "colStkPointAmt1"
        Me.colStkPointAmt1.OptionsColumn.ReadOnly = True
        '
        'colIsWeightItem1
        '
        Me.colIsWeightItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeightItem1.AppearanceCell.Options.UseFont = True
        Me.colIsWeightItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsWeightItem1.AppearanceHeader.Options.UseFont = True
        Me.colIsWeightItem1.FieldName = "IsWeightItem"
        Me.colIsWeightItem1.Name = "colIsWeightItem1"
        Me.colIsWeightItem1.OptionsColumn.ReadOnly = True
        '
        'colStkDiscQty1
        '
        Me.colStkDiscQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscQty1.AppearanceCell.Options.UseFont = True
        Me.colStkDiscQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscQty1.AppearanceHeader.Options.UseFont = True
        Me.colStkDiscQty1.FieldName = "StkDiscQty"
        Me.colStkDiscQty1.Name = "colStkDiscQty1"
        Me.colStkDiscQty1.OptionsColumn.ReadOnly = True
        '
        'colStkDiscount1
        '
        Me.colStkDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscount1.AppearanceCell.Options.UseFont = True
        Me.colStkDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colStkDiscount1.FieldName = "StkDiscount"
        Me.colStkDiscount1.Name = "colStkDiscount1"
        Me.colStkDiscount1.OptionsColumn.ReadOnly = True
        '
        'colDiscountPromo1
        '
        Me.colDiscountPromo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPromo1.AppearanceCell.Options.UseFont = True
        Me.colDiscountPromo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPromo1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountPromo1.FieldName = "DiscountPromo"
        Me.colDiscountPromo1.Name = "colDiscountPromo1"
        Me.colDiscountPromo1.OptionsColumn.ReadOnly = True
        '
        'colDiscountQtyDisc1
        '
        Me.colDiscountQtyDisc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountQtyDisc1.AppearanceCell.Options.UseFont = True
        Me.colDiscountQtyDisc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountQtyDisc1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountQtyDisc1.FieldName = "DiscountQtyDisc"
        Me.colDiscountQtyDisc1.Name = "colDiscountQtyDisc1"
        Me.colDiscountQtyDisc1.OptionsColumn.ReadOnly = True
        '
        'colDiscountMixMatch1
        '
        Me.colDiscountMixMatch1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountMixMatch1.AppearanceCell.Options.UseFont = True
        Me.colDiscountMixMatch1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountMixMatch1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountMixMatch1.FieldName = "DiscountMixMatch"
        Me.colDiscountMixMatch1.Name = "colDiscountMixMatch1"
        Me.colDiscountMixMatch1.OptionsColumn.ReadOnly = True
        '
        'colDiscountPWP1
        '
        Me.colDiscountPWP1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPWP1.AppearanceCell.Options.UseFont = True
        Me.colDiscountPWP1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountPWP1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountPWP1.FieldName = "DiscountPWP"
        Me.colDiscountPWP1.Name = "colDiscountPWP1"
        Me.colDiscountPWP1.OptionsColumn.ReadOnly = True
        '
        'colMixNoOfItem1
        '
        Me.colMixNoOfItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixNoOfItem1.AppearanceCell.Options.UseFont = True
        Me.colMixNoOfItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixNoOfItem1.AppearanceHeader.Options.UseFont = True
        Me.colMixNoOfItem1.FieldName = "MixNoOfItem"
        Me.colMixNoOfItem1.Name = "colMixNoOfItem1"
        Me.colMixNoOfItem1.OptionsColumn.ReadOnly = True
        '
        'colMixDiscount1
        '
        Me.colMixDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixDiscount1.AppearanceCell.Options.UseFont = True
        Me.colMixDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMixDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colMixDiscount1.FieldName = "MixDiscount"
        Me.colMixDiscount1.Name = "colMixDiscount1"
        Me.colMixDiscount1.OptionsColumn.ReadOnly = True
        '
        'colDiscountUser1
        '
        Me.colDiscountUser1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountUser1.AppearanceCell.Options.UseFont = True
        Me.colDiscountUser1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountUser1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountUser1.FieldName = "DiscountUser"
        Me.colDiscountUser1.Name = "colDiscountUser1"
        Me.colDiscountUser1.OptionsColumn.ReadOnly = True
        '
        'colFreeOneQty1
        '
        Me.colFreeOneQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeOneQty1.AppearanceCell.Options.UseFont = True
        Me.colFreeOneQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeOneQty1.AppearanceHeader.Options.UseFont = True
        Me.colFreeOneQty1.FieldName = "FreeOneQty"
        Me.colFreeOneQty1.Name = "colFreeOneQty1"
        Me.colFreeOneQty1.OptionsColumn.ReadOnly = True
        '
        'colPwpPrice1
        '
        Me.colPwpPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpPrice1.AppearanceCell.Options.UseFont = True
        Me.colPwpPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpPrice1.AppearanceHeader.Options.UseFont = True
        Me.colPwpPrice1.FieldName = "PwpPrice"
        Me.colPwpPrice1.Name = "colPwpPrice1"
        Me.colPwpPrice1.OptionsColumn.ReadOnly = True
        '
        'colPwpAmount1
        '
        Me.colPwpAmount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpAmount1.AppearanceCell.Options.UseFont = True
        Me.colPwpAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPwpAmount1.AppearanceHeader.Options.UseFont = True
        Me.colPwpAmount1.FieldName = "PwpAmount"
        Me.colPwpAmount1.Name = "colPwpAmount1"
        Me.colPwpAmount1.OptionsColumn.ReadOnly = True
        '
        'colStkGroupPoints1
        '
        Me.colStkGroupPoints1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPoints1.AppearanceCell.Options.UseFont = True
        Me.colStkGroupPoints1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPoints1.AppearanceHeader.Options.UseFont = True
        Me.colStkGroupPoints1.FieldName = "StkGroupPoints"
        Me.colStkGroupPoints1.Name = "colStkGroupPoints1"
        Me.colStkGroupPoints1.OptionsColumn.ReadOnly = True
        '
        'colStkGroupPointAmount1
        '
        Me.colStkGroupPointAmount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPointAmount1.AppearanceCell.Options.UseFont = True
        Me.colStkGroupPointAmount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStkGroupPointAmount1.AppearanceHeader.Options.UseFont = True
        Me.colStkGroupPointAmount1.FieldName = "StkGroupPointAmount"
        Me.colStkGroupPointAmount1.Name = "colStkGroupPointAmount1"
        Me.colStkGroupPointAmount1.OptionsColumn.ReadOnly = True
        '
        'colMinimumPrice1
        '
        Me.colMinimumPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinimumPrice1.AppearanceCell.Options.UseFont = True
        Me.colMinimumPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMinimumPrice1.AppearanceHeader.Options.UseFont = True
        Me.colMinimumPrice1.FieldName = "MinimumPrice"
        Me.colMinimumPrice1.Name = "colMinimumPrice1"
        Me.colMinimumPrice1.OptionsColumn.ReadOnly = True
        '
        'colPromoPrice1
        '
        Me.colPromoPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPromoPrice1.AppearanceCell.Options.UseFont = True
        Me.colPromoPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPromoPrice1.AppearanceHeader.Options.UseFont = True
        Me.colPromoPrice1.FieldName = "PromoPrice"
        Me.colPromoPrice1.Name = "colPromoPrice1"
        Me.colPromoPrice1.OptionsColumn.ReadOnly = True
        '
        'colSumItemTotal1
        '
        Me.colSumItemTotal1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumItemTotal1.AppearanceCell.Options.UseFont = True
        Me.colSumItemTotal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumItemTotal1.AppearanceHeader.Options.UseFont = True
        Me.colSumItemTotal1.FieldName = "SumItemTotal"
        Me.colSumItemTotal1.Name = "colSumItemTotal1"
        Me.colSumItemTotal1.OptionsColumn.ReadOnly = True
        '
        'colSumUomQty1
        '
        Me.colSumUomQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumUomQty1.AppearanceCell.Options.UseFont = True
        Me.colSumUomQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumUomQty1.AppearanceHeader.Options.UseFont = True
        Me.colSumUomQty1.FieldName = "SumUomQty"
        Me.colSumUomQty1.Name = "colSumUomQty1"
        Me.colSumUomQty1.OptionsColumn.ReadOnly = True
        '
        'colStockGroup1
        '
        Me.colStockGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockGroup1.AppearanceCell.Options.UseFont = True
        Me.colStockGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colStockGroup1.AppearanceHeader.Options.UseFont = True
        Me.colStockGroup1.FieldName = "StockGroup"
        Me.colStockGroup1.Name = "colStockGroup1"
        Me.colStockGroup1.OptionsColumn.ReadOnly = True
        '
        'colPicturePath1
        '
        Me.colPicturePath1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPicturePath1.AppearanceCell.Options.UseFont = True
        Me.colPicturePath1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPicturePath1.AppearanceHeader.Options.UseFont = True
        Me.colPicturePath1.FieldName = "PicturePath"
        Me.colPicturePath1.Name = "colPicturePath1"
        Me.colPicturePath1.OptionsColumn.ReadOnly = True
        '
        'colIsPrint1
        '
        Me.colIsPrint1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPrint1.AppearanceCell.Options.UseFont = True
        Me.colIsPrint1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsPrint1.AppearanceHeader.Options.UseFont = True
        Me.colIsPrint1.FieldName = "IsPrint"
        Me.colIsPrint1.Name = "colIsPrint1"
        Me.colIsPrint1.OptionsColumn.ReadOnly = True
        '
        'colType2
        '
        Me.colType2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colType2.AppearanceCell.Options.UseFont = True
        Me.colType2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colType2.AppearanceHeader.Options.UseFont = True
        Me.colType2.FieldName = "Type"
        Me.colType2.Name = "colType2"
        Me.colType2.OptionsColumn.ReadOnly = True
        '
        'colOrderTerminal1
        '
        Me.colOrderTerminal1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderTerminal1.AppearanceCell.Options.UseFont = True
        Me.colOrderTerminal1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colOrderTerminal1.AppearanceHeader.Options.UseFont = True
        Me.colOrderTerminal1.FieldName = "OrderTerminal"
        Me.colOrderTerminal1.Name = "colOrderTerminal1"
        Me.colOrderTerminal1.OptionsColumn.ReadOnly = True
        '
        'colRecNo1
        '
        Me.colRecNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRecNo1.AppearanceCell.Options.UseFont = True
        Me.colRecNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRecNo1.AppearanceHeader.Options.UseFont = True
        Me.colRecNo1.FieldName = "RecNo"
        Me.colRecNo1.Name = "colRecNo1"
        Me.colRecNo1.OptionsColumn.ReadOnly = True
        '
        'colPositionNo1
        '
        Me.colPositionNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPositionNo1.AppearanceCell.Options.UseFont = True
        Me.colPositionNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPositionNo1.AppearanceHeader.Options.UseFont = True
        Me.colPositionNo1.FieldName = "PositionNo"
        Me.colPositionNo1.Name = "colPositionNo1"
        Me.colPositionNo1.OptionsColumn.ReadOnly = True
        '
        'colfGSTAmt2
        '
        Me.colfGSTAmt2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmt2.AppearanceCell.Options.UseFont = True
        Me.colfGSTAmt2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGSTAmt2.AppearanceHeader.Options.UseFont = True
        Me.colfGSTAmt2.FieldName = "fGSTAmt"
        Me.colfGSTAmt2.Name = "colfGSTAmt2"
        Me.colfGSTAmt2.OptionsColumn.ReadOnly = True
        '
        'colTaxPerc1
        '
        Me.colTaxPerc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTaxPerc1.AppearanceCell.Options.UseFont = True
        Me.colTaxPerc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTaxPerc1.AppearanceHeader.Options.UseFont = True
        Me.colTaxPerc1.FieldName = "TaxPerc"
        Me.colTaxPerc1.Name = "colTaxPerc1"
        Me.colTaxPerc1.OptionsColumn.ReadOnly = True
        '
        'colSumfGSTAmt1
        '
        Me.colSumfGSTAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumfGSTAmt1.AppearanceCell.Options.UseFont = True
        Me.colSumfGSTAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumfGSTAmt1.AppearanceHeader.Options.UseFont = True
        Me.colSumfGSTAmt1.FieldName = "SumfGSTAmt"
        Me.colSumfGSTAmt1.Name = "colSumfGSTAmt1"
        Me.colSumfGSTAmt1.OptionsColumn.ReadOnly = True
        '
        'colDiscQtyIsValue1
        '
        Me.colDiscQtyIsValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscQtyIsValue1.AppearanceCell.Options.UseFont = True
        Me.colDiscQtyIsValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscQtyIsValue1.AppearanceHeader.Options.UseFont = True
        Me.colDiscQtyIsValue1.FieldName = "DiscQtyIsValue"
        Me.colDiscQtyIsValue1.Name = "colDiscQtyIsValue1"
        Me.colDiscQtyIsValue1.OptionsColumn.ReadOnly = True
        '
        'colPrinter1
        '
        Me.colPrinter1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinter1.AppearanceCell.Options.UseFont = True
        Me.colPrinter1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinter1.AppearanceHeader.Options.UseFont = True
        Me.colPrinter1.FieldName = "Printer"
        Me.colPrinter1.Name = "colPrinter1"
        Me.colPrinter1.OptionsColumn.ReadOnly = True
        '
        'colMaxItemNo1
        '
        Me.colMaxItemNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMaxItemNo1.AppearanceCell.Options.UseFont = True
        Me.colMaxItemNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colMaxItemNo1.AppearanceHeader.Options.UseFont = True
        Me.colMaxItemNo1.FieldName = "MaxItemNo"
        Me.colMaxItemNo1.Name = "colMaxItemNo1"
        Me.colMaxItemNo1.OptionsColumn.ReadOnly = True
        '
        'colSumServiceAmt1
        '
        Me.colSumServiceAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumServiceAmt1.AppearanceCell.Options.UseFont = True
        Me.colSumServiceAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumServiceAmt1.AppearanceHeader.Options.UseFont = True
        Me.colSumServiceAmt1.FieldName = "SumServiceAmt"
        Me.colSumServiceAmt1.Name = "colSumServiceAmt1"
        Me.colSumServiceAmt1.OptionsColumn.ReadOnly = True
        '
        'colTableNo2
        '
        Me.colTableNo2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableNo2.AppearanceCell.Options.UseFont = True
        Me.colTableNo2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colTableNo2.AppearanceHeader.Options.UseFont = True
        Me.colTableNo2.FieldName = "TableNo"
        Me.colTableNo2.Name = "colTableNo2"
        Me.colTableNo2.OptionsColumn.ReadOnly = True
        '
        'colIsCookDone1
        '
        Me.colIsCookDone1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsCookDone1.AppearanceCell.Options.UseFont = True
        Me.colIsCookDone1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsCookDone1.AppearanceHeader.Options.UseFont = True
        Me.colIsCookDone1.FieldName = "IsCookDone"
        Me.colIsCookDone1.Name = "colIsCookDone1"
        Me.colIsCookDone1.OptionsColumn.ReadOnly = True
        '
        'colRefHoldSales2
        '
        Me.colRefHoldSales2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefHoldSales2.AppearanceCell.Options.UseFont = True
        Me.colRefHoldSales2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefHoldSales2.AppearanceHeader.Options.UseFont = True
        Me.colRefHoldSales2.FieldName = "RefHoldSales"
        Me.colRefHoldSales2.Name = "colRefHoldSales2"
        Me.colRefHoldSales2.OptionsColumn.ReadOnly = True
        '
        'colRefundQty1
        '
        Me.colRefundQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefundQty1.AppearanceCell.Options.UseFont = True
        Me.colRefundQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRefundQty1.AppearanceHeader.Options.UseFont = True
        Me.colRefundQty1.Caption = "Qty (- Adj)"
        Me.colRefundQty1.FieldName = "RefundQty"
        Me.colRefundQty1.Name = "colRefundQty1"
        Me.colRefundQty1.OptionsColumn.ReadOnly = True
        Me.colRefundQty1.Visible = True
        Me.colRefundQty1.VisibleIndex = 3
        Me.colRefundQty1.Width = 145
        '
        'colSmCode1
        '
        Me.colSmCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSmCode1.AppearanceCell.Options.UseFont = True
        Me.colSmCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSmCode1.AppearanceHeader.Options.UseFont = True
        Me.colSmCode1.FieldName = "SmCode"
        Me.colSmCode1.Name = "colSmCode1"
        Me.colSmCode1.OptionsColumn.ReadOnly = True
        '
        'colModifierGroup1
        '
        Me.colModifierGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colModifierGroup1.AppearanceCell.Options.UseFont = True
        Me.colModifierGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colModifierGroup1.AppearanceHeader.Options.UseFont = True
        Me.colModifierGroup1.FieldName = "ModifierGroup"
        Me.colModifierGroup1.Name = "colModifierGroup1"
        Me.colModifierGroup1.OptionsColumn.ReadOnly = True
        '
        'colIsDiscPrice1
        '
        Me.colIsDiscPrice1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDiscPrice1.AppearanceCell.Options.UseFont = True
        Me.colIsDiscPrice1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsDiscPrice1.AppearanceHeader.Options.UseFont = True
        Me.colIsDiscPrice1.FieldName = "IsDiscPrice"
        Me.colIsDiscPrice1.Name = "colIsDiscPrice1"
        Me.colIsDiscPrice1.OptionsColumn.ReadOnly = True
        '
        'colItemDiscValue1
        '
        Me.colItemDiscValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemDiscValue1.AppearanceCell.Options.UseFont = True
        Me.colItemDiscValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemDiscValue1.AppearanceHeader.Options.UseFont = True
        Me.colItemDiscValue1.FieldName = "ItemDiscValue"
        Me.colItemDiscValue1.Name = "colItemDiscValue1"
        Me.colItemDiscValue1.OptionsColumn.ReadOnly = True
        '
        'colCardGroupDiscount1
        '
        Me.colCardGroupDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardGroupDiscount1.AppearanceCell.Options.UseFont = True
        Me.colCardGroupDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colCardGroupDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colCardGroupDiscount1.FieldName = "CardGroupDiscount"
        Me.colCardGroupDiscount1.Name = "colCardGroupDiscount1"
        Me.colCardGroupDiscount1.OptionsColumn.ReadOnly = True
        '
        'colFreeDiffItemQty1
        '
        Me.colFreeDiffItemQty1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeDiffItemQty1.AppearanceCell.Options.UseFont = True
        Me.colFreeDiffItemQty1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colFreeDiffItemQty1.AppearanceHeader.Options.UseFont = True
        Me.colFreeDiffItemQty1.FieldName = "FreeDiffItemQty"
        Me.colFreeDiffItemQty1.Name = "colFreeDiffItemQty1"
        Me.colFreeDiffItemQty1.OptionsColumn.ReadOnly = True
        '
        'colIsStkGiveFreeDiffItem1
        '
        Me.colIsStkGiveFreeDiffItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkGiveFreeDiffItem1.AppearanceCell.Options.UseFont = True
        Me.colIsStkGiveFreeDiffItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsStkGiveFreeDiffItem1.AppearanceHeader.Options.UseFont = True
        Me.colIsStkGiveFreeDiffItem1.FieldName = "IsStkGiveFreeDiffItem"
        Me.colIsStkGiveFreeDiffItem1.Name = "colIsStkGiveFreeDiffItem1"
        Me.colIsStkGiveFreeDiffItem1.OptionsColumn.ReadOnly = True
        '
        'colIsFreeDiffItem1
        '
        Me.colIsFreeDiffItem1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeDiffItem1.AppearanceCell.Options.UseFont = True
        Me.colIsFreeDiffItem1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsFreeDiffItem1.AppearanceHeader.Options.UseFont = True
        Me.colIsFreeDiffItem1.FieldName = "IsFreeDiffItem"
        Me.colIsFreeDiffItem1.Name = "colIsFreeDiffItem1"
        Me.colIsFreeDiffItem1.OptionsColumn.ReadOnly = True
        '
        'colIsRangeDisc1
        '
        Me.colIsRangeDisc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsRangeDisc1.AppearanceCell.Options.UseFont = True
        Me.colIsRangeDisc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsRangeDisc1.AppearanceHeader.Options.UseFont = True
        Me.colIsRangeDisc1.FieldName = "IsRangeDisc"
        Me.colIsRangeDisc1.Name = "colIsRangeDisc1"
        Me.colIsRangeDisc1.OptionsColumn.ReadOnly = True
        '
        'colRangeDiscAmt1
        '
        Me.colRangeDiscAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscAmt1.AppearanceCell.Options.UseFont = True
        Me.colRangeDiscAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscAmt1.AppearanceHeader.Options.UseFont = True
        Me.colRangeDiscAmt1.FieldName = "RangeDiscAmt"
        Me.colRangeDiscAmt1.Name = "colRangeDiscAmt1"
        Me.colRangeDiscAmt1.OptionsColumn.ReadOnly = True
        '
        'colIsRangeDiscPercent1
        '
        Me.colIsRangeDiscPercent1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsRangeDiscPercent1.AppearanceCell.Options.UseFont = True
        Me.colIsRangeDiscPercent1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsRangeDiscPercent1.AppearanceHeader.Options.UseFont = True
        Me.colIsRangeDiscPercent1.FieldName = "IsRangeDiscPercent"
        Me.colIsRangeDiscPercent1.Name = "colIsRangeDiscPercent1"
        Me.colIsRangeDiscPercent1.OptionsColumn.ReadOnly = True
        '
        'colRangeDiscValue1
        '
        Me.colRangeDiscValue1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscValue1.AppearanceCell.Options.UseFont = True
        Me.colRangeDiscValue1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscValue1.AppearanceHeader.Options.UseFont = True
        Me.colRangeDiscValue1.FieldName = "RangeDiscValue"
        Me.colRangeDiscValue1.Name = "colRangeDiscValue1"
        Me.colRangeDiscValue1.OptionsColumn.ReadOnly = True
        '
        'colRangeDiscNo1
        '
        Me.colRangeDiscNo1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscNo1.AppearanceCell.Options.UseFont = True
        Me.colRangeDiscNo1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colRangeDiscNo1.AppearanceHeader.Options.UseFont = True
        Me.colRangeDiscNo1.FieldName = "RangeDiscNo"
        Me.colRangeDiscNo1.Name = "colRangeDiscNo1"
        Me.colRangeDiscNo1.OptionsColumn.ReadOnly = True
        '
        'colsIsGSTCom1
        '
        Me.colsIsGSTCom1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colsIsGSTCom1.AppearanceCell.Options.UseFont = True
        Me.colsIsGSTCom1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colsIsGSTCom1.AppearanceHeader.Options.UseFont = True
        Me.colsIsGSTCom1.FieldName = "sIsGSTCom"
        Me.colsIsGSTCom1.Name = "colsIsGSTCom1"
        Me.colsIsGSTCom1.OptionsColumn.ReadOnly = True
        '
        'colGSTComAmt1
        '
        Me.colGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGSTComAmt1.AppearanceCell.Options.UseFont = True
        Me.colGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGSTComAmt1.AppearanceHeader.Options.UseFont = True
        Me.colGSTComAmt1.FieldName = "GSTComAmt"
        Me.colGSTComAmt1.Name = "colGSTComAmt1"
        Me.colGSTComAmt1.OptionsColumn.ReadOnly = True
        '
        'colSumGSTComAmt1
        '
        Me.colSumGSTComAmt1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumGSTComAmt1.AppearanceCell.Options.UseFont = True
        Me.colSumGSTComAmt1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colSumGSTComAmt1.AppearanceHeader.Options.UseFont = True
        Me.colSumGSTComAmt1.FieldName = "SumGSTComAmt"
        Me.colSumGSTComAmt1.Name = "colSumGSTComAmt1"
        Me.colSumGSTComAmt1.OptionsColumn.ReadOnly = True
        '
        'colAcDiscountCode2
        '
        Me.colAcDiscountCode2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcDiscountCode2.AppearanceCell.Options.UseFont = True
        Me.colAcDiscountCode2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcDiscountCode2.AppearanceHeader.Options.UseFont = True
        Me.colAcDiscountCode2.FieldName = "AcDiscountCode"
        Me.colAcDiscountCode2.Name = "colAcDiscountCode2"
        Me.colAcDiscountCode2.OptionsColumn.ReadOnly = True
        '
        'colNotAllowDiscount1
        '
        Me.colNotAllowDiscount1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotAllowDiscount1.AppearanceCell.Options.UseFont = True
        Me.colNotAllowDiscount1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colNotAllowDiscount1.AppearanceHeader.Options.UseFont = True
        Me.colNotAllowDiscount1.FieldName = "NotAllowDiscount"
        Me.colNotAllowDiscount1.Name = "colNotAllowDiscount1"
        Me.colNotAllowDiscount1.OptionsColumn.ReadOnly = True
        '
        'colReason2
        '
        Me.colReason2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReason2.AppearanceCell.Options.UseFont = True
        Me.colReason2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colReason2.AppearanceHeader.Options.UseFont = True
        Me.colReason2.FieldName = "Reason"
        Me.colReason2.Name = "colReason2"
        Me.colReason2.OptionsColumn.ReadOnly = True
        '
        'colVoidReason1
        '
        Me.colVoidReason1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoidReason1.AppearanceCell.Options.UseFont = True
        Me.colVoidReason1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colVoidReason1.AppearanceHeader.Options.UseFont = True
        Me.colVoidReason1.FieldName = "VoidReason"
        Me.colVoidReason1.Name = "colVoidReason1"
        Me.colVoidReason1.OptionsColumn.ReadOnly = True
        '
        'colGrp1
        '
        Me.colGrp1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGrp1.AppearanceCell.Options.UseFont = True
        Me.colGrp1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colGrp1.AppearanceHeader.Options.UseFont = True
        Me.colGrp1.FieldName = "Grp"
        Me.colGrp1.Name = "colGrp1"
        Me.colGrp1.OptionsColumn.ReadOnly = True
        '
        'colPrinterGroup1
        '
        Me.colPrinterGroup1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinterGroup1.AppearanceCell.Options.UseFont = True
        Me.colPrinterGroup1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPrinterGroup1.AppearanceHeader.Options.UseFont = True
        Me.colPrinterGroup1.FieldName = "PrinterGroup"
        Me.colPrinterGroup1.Name = "colPrinterGroup1"
        Me.colPrinterGroup1.OptionsColumn.ReadOnly = True
        '
        'colIsTradeIn1
        '
        Me.colIsTradeIn1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsTradeIn1.AppearanceCell.Options.UseFont = True
        Me.colIsTradeIn1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsTradeIn1.AppearanceHeader.Options.UseFont = True
        Me.colIsTradeIn1.FieldName = "IsTradeIn"
        Me.colIsTradeIn1.Name = "colIsTradeIn1"
        Me.colIsTradeIn1.OptionsColumn.ReadOnly = True
        '
        'colPriceWGST1
        '
        Me.colPriceWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWGST1.AppearanceCell.Options.UseFont = True
        Me.colPriceWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWGST1.AppearanceHeader.Options.UseFont = True
        Me.colPriceWGST1.FieldName = "PriceWGST"
        Me.colPriceWGST1.Name = "colPriceWGST1"
        Me.colPriceWGST1.OptionsColumn.ReadOnly = True
        '
        'colPriceWOGST1
        '
        Me.colPriceWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWOGST1.AppearanceCell.Options.UseFont = True
        Me.colPriceWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceWOGST1.AppearanceHeader.Options.UseFont = True
        Me.colPriceWOGST1.FieldName = "PriceWOGST"
        Me.colPriceWOGST1.Name = "colPriceWOGST1"
        Me.colPriceWOGST1.OptionsColumn.ReadOnly = True
        '
        'colDiscountWGST1
        '
        Me.colDiscountWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWGST1.AppearanceCell.Options.UseFont = True
        Me.colDiscountWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWGST1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountWGST1.FieldName = "DiscountWGST"
        Me.colDiscountWGST1.Name = "colDiscountWGST1"
        Me.colDiscountWGST1.OptionsColumn.ReadOnly = True
        '
        'colDiscountWOGST1
        '
        Me.colDiscountWOGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWOGST1.AppearanceCell.Options.UseFont = True
        Me.colDiscountWOGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colDiscountWOGST1.AppearanceHeader.Options.UseFont = True
        Me.colDiscountWOGST1.FieldName = "DiscountWOGST"
        Me.colDiscountWOGST1.Name = "colDiscountWOGST1"
        Me.colDiscountWOGST1.OptionsColumn.ReadOnly = True
        '
        'colItemTotalWGST1
        '
        Me.colItemTotalWGST1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotalWGST1.AppearanceCell.Options.UseFont = True
        Me.colItemTotalWGST1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colItemTotalWGST1.AppearanceHeader.Options.UseFont = True
        Me.colItemTotalWGST1.FieldName = "ItemTotalWGST"
        Me.colItemTotalWGST1.Name = "colItemTotalWGST1"
        Me.colItemTotalWGST1.OptionsColumn.ReadOnly = True
        '
        'colIsGstTaxExc1
        '
        Me.colIsGstTaxExc1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsGstTaxExc1.AppearanceCell.Options.UseFont = True
        Me.colIsGstTaxExc1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colIsGstTaxExc1.AppearanceHeader.Options.UseFont = True
        Me.colIsGstTaxExc1.FieldName = "IsGstTaxExc"
        Me.colIsGstTaxExc1.Name = "colIsGstTaxExc1"
        Me.colIsGstTaxExc1.OptionsColumn.ReadOnly = True
        '
        'colAcGstTaxCode1
        '
        Me.colAcGstTaxCode1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcGstTaxCode1.AppearanceCell.Options.UseFont = True
        Me.colAcGstTaxCode1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colAcGstTaxCode1.AppearanceHeader.Options.UseFont = True
        Me.colAcGstTaxCode1.FieldName = "AcGstTaxCode"
        Me.colAcGstTaxCode1.Name = "colAcGstTaxCode1"
        Me.colAcGstTaxCode1.OptionsColumn.ReadOnly = True
        '
        'colPriceInput1
        '
        Me.colPriceInput1.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceInput1.AppearanceCell.Options.UseFont = True
        Me.colPriceInput1.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colPriceInput1.AppearanceHeader.Options.UseFont = True
        Me.colPriceInput1.FieldName = "PriceInput"
        Me.colPriceInput1.Name = "colPriceInput1"
        Me.colPriceInput1.OptionsColumn.ReadOnly = True
        '
        'colfGstRate2
        '
        Me.colfGstRate2.AppearanceCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGstRate2.AppearanceCell.Options.UseFont = True
        Me.colfGstRate2.AppearanceHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.colfGstRate2.AppearanceHeader.Options.UseFont = True
        Me.colfGstRate2.FieldName = "fGstRate"
        Me.colfGstRate2.Name = "colfGstRate2"
        Me.colfGstRate2.OptionsColumn.ReadOnly = True
        '
        'AcCSDTableAdapter
        '
        Me.AcCSDTableAdapter.ClearBeforeFill = True
        '
        'btnUp
        '
        Me.btnUp.AutoSize = True
        Me.btnUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUp.BackgroundImage = CType(resources.GetObject("btnUp.BackgroundImage"), System.Drawing.Image)
        Me.btnUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUp.Location = New System.Drawing.Point(824, 315)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 66)
        Me.btnUp.TabIndex = 11
        Me.btnUp.TabStop = False
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.AutoSize = True
        Me.btnDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDown.BackgroundImage = CType(resources.GetObject("btnDown.BackgroundImage"), System.Drawing.Image)
        Me.btnDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDown.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDown.Location = New System.Drawing.Point(824, 458)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 63)
        Me.btnDown.TabIndex = 12
        Me.btnDown.TabStop = False
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'gbQty
        '
        Me.gbQty.Controls.Add(Me.panelNumber)
        Me.gbQty.Controls.Add(Me.Panel5)
        Me.gbQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbQty.Location = New System.Drawing.Point(12, 173)
        Me.gbQty.Name = "gbQty"
        Me.gbQty.Size = New System.Drawing.Size(725, 111)
        Me.gbQty.TabIndex = 25
        Me.gbQty.TabStop = False
        Me.gbQty.Text = "Adjust Item Quantity"
        '
        'panelNumber
        '
        Me.panelNumber.Controls.Add(Me.Button20)
        Me.panelNumber.Controls.Add(Me.Button15)
        Me.panelNumber.Controls.Add(Me.Button13)
        Me.panelNumber.Controls.Add(Me.Button11)
        Me.panelNumber.Controls.Add(Me.Button10)
        Me.panelNumber.Controls.Add(Me.btnQty4)
        Me.panelNumber.Controls.Add(Me.btnQty3)
        Me.panelNumber.Controls.Add(Me.btnQty2)
        Me.panelNumber.Controls.Add(Me.btnQty1)
        Me.panelNumber.Location = New System.Drawing.Point(266, 35)
        Me.panelNumber.Name = "panelNumber"
        Me.panelNumber.Size = New System.Drawing.Size(435, 58)
        Me.panelNumber.TabIndex = 44
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(384, 0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(48, 58)
        Me.Button20.TabIndex = 34
        Me.Button20.TabStop = False
        Me.Button20.Text = "9"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(336, 0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(48, 58)
        Me.Button15.TabIndex = 33
        Me.Button15.TabStop = False
        Me.Button15.Text = "8"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(288, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(48, 58)
        Me.Button13.TabIndex = 32
        Me.Button13.TabStop = False
        Me.Button13.Text = "7"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(240, 0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(48, 58)
        Me.Button11.TabIndex = 31
        Me.Button11.TabStop = False
        Me.Button11.Text = "6"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(192, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(48, 58)
        Me.Button10.TabIndex = 29
        Me.Button10.TabStop = False
        Me.Button10.Text = "5"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'btnQty4
        '
        Me.btnQty4.BackColor = System.Drawing.Color.White
        Me.btnQty4.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty4.ForeColor = System.Drawing.Color.Black
        Me.btnQty4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty4.Location = New System.Drawing.Point(144, 0)
        Me.btnQty4.Name = "btnQty4"
        Me.btnQty4.Size = New System.Drawing.Size(48, 58)
        Me.btnQty4.TabIndex = 28
        Me.btnQty4.TabStop = False
        Me.btnQty4.Text = "4"
        Me.btnQty4.UseVisualStyleBackColor = False
        '
        'btnQty3
        '
        Me.btnQty3.BackColor = System.Drawing.Color.White
        Me.btnQty3.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty3.ForeColor = System.Drawing.Color.Black
        Me.btnQty3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty3.Location = New System.Drawing.Point(96, 0)
        Me.btnQty3.Name = "btnQty3"
        Me.btnQty3.Size = New System.Drawing.Size(48, 58)
        Me.btnQty3.TabIndex = 27
        Me.btnQty3.TabStop = False
        Me.btnQty3.Text = "3"
        Me.btnQty3.UseVisualStyleBackColor = False
        '
        'btnQty2
        '
        Me.btnQty2.BackColor = System.Drawing.Color.White
        Me.btnQty2.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty2.ForeColor = System.Drawing.Color.Black
        Me.btnQty2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty2.Location = New System.Drawing.Point(48, 0)
        Me.btnQty2.Name = "btnQty2"
        Me.btnQty2.Size = New System.Drawing.Size(48, 58)
        Me.btnQty2.TabIndex = 26
        Me.btnQty2.TabStop = False
        Me.btnQty2.Text = "2"
        Me.btnQty2.UseVisualStyleBackColor = False
        '
        'btnQty1
        '
        Me.btnQty1.BackColor = System.Drawing.Color.White
        Me.btnQty1.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty1.ForeColor = System.Drawing.Color.Black
        Me.btnQty1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty1.Location = New System.Drawing.Point(0, 0)
        Me.btnQty1.Name = "btnQty1"
        Me.btnQty1.Size = New System.Drawing.Size(48, 58)
        Me.btnQty1.TabIndex = 25
        Me.btnQty1.TabStop = False
        Me.btnQty1.Text = "1"
        Me.btnQty1.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.btnQuantity)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.txtQty)
        Me.Panel5.Location = New System.Drawing.Point(3, 18)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(252, 75)
        Me.Panel5.TabIndex = 43
        '
        'btnQuantity
        '
        Me.btnQuantity.BackColor = System.Drawing.Color.White
        Me.btnQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnQuantity.ForeColor = System.Drawing.Color.Black
        Me.btnQuantity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQuantity.Location = New System.Drawing.Point(150, 17)
        Me.btnQuantity.Name = "btnQuantity"
        Me.btnQuantity.Size = New System.Drawing.Size(82, 48)
        Me.btnQuantity.TabIndex = 4
        Me.btnQuantity.Text = "Quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5"
        Me.btnQuantity.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(3, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 29)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Qty"
        '
        'txtQty
        '
        Me.txtQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Location = New System.Drawing.Point(54, 24)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(90, 29)
        Me.txtQty.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(595, 592)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(223, 55)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Save Item Adjustment"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frmGivadoOnlineOrderAdjustItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(900, 700)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.gbQty)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.grdDetail)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ToolStripMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmGivadoOnlineOrderAdjustItem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGivadoOnlineOrderAdjustItem"
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvDetail.ResumeLayout(False)
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbQty.ResumeLayout(False)
        Me.panelNumber.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
