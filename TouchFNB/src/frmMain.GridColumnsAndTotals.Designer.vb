Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.colVoidReason.Width = 81
        Me.colIsTradeIn.AutoFillDown = True
        Me.colIsTradeIn.Caption = "Trade In"
        Me.colIsTradeIn.ColumnEdit = Me.chkTradeIn
        Me.colIsTradeIn.CustomizationCaption = "Trade In"
        Me.colIsTradeIn.FieldName = "IsTradeIn"
        Me.colIsTradeIn.MinWidth = 15
        Me.colIsTradeIn.Name = "colIsTradeIn"
        Me.colIsTradeIn.OptionsColumn.AllowEdit = False
        Me.colIsTradeIn.RowIndex = 3
        Me.colIsTradeIn.Width = 59
        '
        'chkTradeIn
        '
        Me.chkTradeIn.AutoHeight = False
        Me.chkTradeIn.DisplayValueChecked = "Y"
        Me.chkTradeIn.DisplayValueUnchecked = "N"
        Me.chkTradeIn.Name = "chkTradeIn"
        Me.chkTradeIn.ValueChecked = "Y"
        Me.chkTradeIn.ValueUnchecked = "N"
        '
        'colType
        '
        Me.colType.AutoFillDown = True
        Me.colType.Caption = "TA"
        Me.colType.ColumnEdit = Me.chkType
        Me.colType.CustomizationCaption = "TA"
        Me.colType.FieldName = "Type"
        Me.colType.MinWidth = 15
        Me.colType.Name = "colType"
        Me.colType.RowIndex = 3
        Me.colType.Width = 26
        '
        'chkType
        '
        Me.chkType.AutoHeight = False
        Me.chkType.DisplayValueChecked = "Take Away"
        Me.chkType.DisplayValueUnchecked = "Dine In"
        Me.chkType.Name = "chkType"
        Me.chkType.ValueChecked = "Take Away"
        Me.chkType.ValueUnchecked = "Dine In"
        '
        'colDiscountWGST
        '
        Me.colDiscountWGST.AutoFillDown = True
        Me.colDiscountWGST.Caption = "Disc"
        Me.colDiscountWGST.CustomizationCaption = "Discount With Tax"
        Me.colDiscountWGST.DisplayFormat.FormatString = "n2"
        Me.colDiscountWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscountWGST.FieldName = "DiscountWGST"
        Me.colDiscountWGST.MinWidth = 15
        Me.colDiscountWGST.Name = "colDiscountWGST"
        Me.colDiscountWGST.OptionsColumn.AllowEdit = False
        Me.colDiscountWGST.RowIndex = 3
        Me.colDiscountWGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colDiscountWGST.Width = 130
        '
        'colItemTotalWGST
        '
        Me.colItemTotalWGST.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemTotalWGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemTotalWGST.AutoFillDown = True
        Me.colItemTotalWGST.Caption = "Total"
        Me.colItemTotalWGST.CustomizationCaption = "Total With Tax"
        Me.colItemTotalWGST.DisplayFormat.FormatString = "n2"
        Me.colItemTotalWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colItemTotalWGST.FieldName = "ItemTotalWGST"
        Me.colItemTotalWGST.MinWidth = 15
        Me.colItemTotalWGST.Name = "colItemTotalWGST"
        Me.colItemTotalWGST.OptionsColumn.AllowEdit = False
        Me.colItemTotalWGST.RowIndex = 3
        Me.colItemTotalWGST.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colItemTotalWGST.Width = 185
        '
        'colfGSTAmt
        '
        Me.colfGSTAmt.AutoFillDown = True
        Me.colfGSTAmt.Caption = "Tax"
        Me.colfGSTAmt.CustomizationCaption = "Tax"
        Me.colfGSTAmt.DisplayFormat.FormatString = "n2"
        Me.colfGSTAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colfGSTAmt.FieldName = "fGSTAmt"
        Me.colfGSTAmt.MinWidth = 15
        Me.colfGSTAmt.Name = "colfGSTAmt"
        Me.colfGSTAmt.OptionsColumn.AllowEdit = False
        Me.colfGSTAmt.OptionsColumn.ReadOnly = True
        Me.colfGSTAmt.RowIndex = 3
        Me.colfGSTAmt.Width = 56
        '
        'colStockDescription
        '
        Me.colStockDescription.AutoFillDown = True
        Me.colStockDescription.FieldName = "StockDescription"
        Me.colStockDescription.MinWidth = 15
        Me.colStockDescription.Name = "colStockDescription"
        Me.colStockDescription.OptionsColumn.AllowEdit = False
        Me.colStockDescription.RowIndex = 3
        Me.colStockDescription.Width = 108
        '
        'colStockDescription1
        '
        Me.colStockDescription1.AutoFillDown = True
        Me.colStockDescription1.FieldName = "StockDescription1"
        Me.colStockDescription1.MinWidth = 15
        Me.colStockDescription1.Name = "colStockDescription1"
        Me.colStockDescription1.OptionsColumn.AllowEdit = False
        Me.colStockDescription1.RowIndex = 3
        Me.colStockDescription1.Width = 115
        '
        'colAcGstTaxCode
        '
        Me.colAcGstTaxCode.AutoFillDown = True
        Me.colAcGstTaxCode.Caption = "Tax Code"
        Me.colAcGstTaxCode.CustomizationCaption = "Tax Code"
        Me.colAcGstTaxCode.FieldName = "AcGstTaxCode"
        Me.colAcGstTaxCode.MinWidth = 15
        Me.colAcGstTaxCode.Name = "colAcGstTaxCode"
        Me.colAcGstTaxCode.OptionsColumn.AllowEdit = False
        Me.colAcGstTaxCode.RowIndex = 3
        Me.colAcGstTaxCode.Width = 64
        '
        'colDiscPercent
        '
        Me.colDiscPercent.AutoFillDown = True
        Me.colDiscPercent.Caption = "Disc %"
        Me.colDiscPercent.CustomizationCaption = "Disc %"
        Me.colDiscPercent.FieldName = "DiscountPercent"
        Me.colDiscPercent.MinWidth = 15
        Me.colDiscPercent.Name = "colDiscPercent"
        Me.colDiscPercent.OptionsColumn.AllowEdit = False
        Me.colDiscPercent.OptionsColumn.ReadOnly = True
        Me.colDiscPercent.RowIndex = 3
        Me.colDiscPercent.Width = 251
        '
        'gridBand3
        '
        Me.gridBand3.Columns.Add(Me.colUomQty)
        Me.gridBand3.Columns.Add(Me.colDiscount)
        Me.gridBand3.Columns.Add(Me.colPriceWGST)
        Me.gridBand3.Columns.Add(Me.colPrice)
        Me.gridBand3.Columns.Add(Me.colItemTotal)
        Me.gridBand3.Columns.Add(Me.GridColumn1)
        Me.gridBand3.Name = "gridBand3"
        Me.gridBand3.OptionsBand.AllowMove = False
        Me.gridBand3.OptionsBand.AllowSize = False
        Me.gridBand3.VisibleIndex = 2
        Me.gridBand3.Width = 173
        '
        'colUomQty
        '
        Me.colUomQty.AppearanceHeader.BackColor = System.Drawing.Color.White
        Me.colUomQty.AppearanceHeader.Options.UseBackColor = True
        Me.colUomQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colUomQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUomQty.AutoFillDown = True
        Me.colUomQty.Caption = "Qty"
        Me.colUomQty.CustomizationCaption = "Qty"
        Me.colUomQty.DisplayFormat.FormatString = "#.####"
        Me.colUomQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colUomQty.FieldName = "UomQty"
        Me.colUomQty.MinWidth = 15
        Me.colUomQty.Name = "colUomQty"
        Me.colUomQty.OptionsColumn.AllowEdit = False
        Me.colUomQty.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colUomQty.Visible = True
        Me.colUomQty.Width = 54
        '
        'colDiscount
        '
        Me.colDiscount.AutoFillDown = True
        Me.colDiscount.Caption = "Disc"
        Me.colDiscount.CustomizationCaption = "Disc Without GST"
        Me.colDiscount.DisplayFormat.FormatString = "n2"
        Me.colDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.MinWidth = 15
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.OptionsColumn.AllowEdit = False
        Me.colDiscount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colDiscount.Visible = True
        Me.colDiscount.Width = 54
        '
        'colPriceWGST
        '
        Me.colPriceWGST.AppearanceHeader.BackColor = System.Drawing.Color.White
        Me.colPriceWGST.AppearanceHeader.Options.UseBackColor = True
        Me.colPriceWGST.AppearanceHeader.Options.UseTextOptions = True
        Me.colPriceWGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPriceWGST.AutoFillDown = True
        Me.colPriceWGST.Caption = "Price"
        Me.colPriceWGST.CustomizationCaption = "Price With GST"
        Me.colPriceWGST.DisplayFormat.FormatString = "0.00"
        Me.colPriceWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPriceWGST.FieldName = "PriceWGST"
        Me.colPriceWGST.MinWidth = 15
        Me.colPriceWGST.Name = "colPriceWGST"
        Me.colPriceWGST.OptionsColumn.AllowEdit = False
        Me.colPriceWGST.Visible = True
        Me.colPriceWGST.Width = 65
        '
        'colPrice
        '
        Me.colPrice.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrice.AutoFillDown = True
        Me.colPrice.Caption = "Price"
        Me.colPrice.CustomizationCaption = "Price Without GST"
        Me.colPrice.DisplayFormat.FormatString = "0.00"
        Me.colPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPrice.FieldName = "Price"
        Me.colPrice.MinWidth = 15
        Me.colPrice.Name = "colPrice"
        Me.colPrice.OptionsColumn.AllowEdit = False
        Me.colPrice.Width = 52
        '
        'colItemTotal
        '
        Me.colItemTotal.AppearanceHeader.BackColor = System.Drawing.Color.White
        Me.colItemTotal.AppearanceHeader.Options.UseBackColor = True
        Me.colItemTotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemTotal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemTotal.AutoFillDown = True
        Me.colItemTotal.Caption = "Total"
        Me.colItemTotal.CustomizationCaption = "Total Without GST"
        Me.colItemTotal.DisplayFormat.FormatString = "n2"
        Me.colItemTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colItemTotal.FieldName = "ItemTotal"
        Me.colItemTotal.MinWidth = 15
        Me.colItemTotal.Name = "colItemTotal"
        Me.colItemTotal.OptionsColumn.AllowEdit = False
        Me.colItemTotal.RowIndex = 1
        Me.colItemTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colItemTotal.Visible = True
        Me.colItemTotal.Width = 173
        '
        'GridColumn1
        '
        Me.GridColumn1.AutoFillDown = True
        Me.GridColumn1.Caption = "Brand"
        Me.GridColumn1.CustomizationCaption = "Brand"
        Me.GridColumn1.FieldName = "StockBrand"
        Me.GridColumn1.MinWidth = 15
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.RowIndex = 2
        Me.GridColumn1.Width = 56
        '
        'colZ001
        '
        Me.colZ001.FieldName = "Z001"
        Me.colZ001.Name = "colZ001"
        '
        'colZ001DiscPerQty
        '
        Me.colZ001DiscPerQty.FieldName = "Z001DiscPerQty"
        Me.colZ001DiscPerQty.Name = "colZ001DiscPerQty"
        '
        'colZ001PromoPrice
        '
        Me.colZ001PromoPrice.FieldName = "Z001PromoPrice"
        Me.colZ001PromoPrice.Name = "colZ001PromoPrice"
        '
        'colZ002
        '
        Me.colZ002.FieldName = "Z002"
        Me.colZ002.Name = "colZ002"
        '
        'colZ002DiscPerQty
        '
        Me.colZ002DiscPerQty.FieldName = "Z002DiscPerQty"
        Me.colZ002DiscPerQty.Name = "colZ002DiscPerQty"
        '
        'colZ002PromoPrice
        '
        Me.colZ002PromoPrice.FieldName = "Z002PromoPrice"
        Me.colZ002PromoPrice.Name = "colZ002PromoPrice"
        '
        'colZ003
        '
        Me.colZ003.FieldName = "Z003"
        Me.colZ003.Name = "colZ003"
        '
        'colZ003BuyID
        '
        Me.colZ003BuyID.FieldName = "Z003BuyID"
        Me.colZ003BuyID.Name = "colZ003BuyID"
        '
        'colZ003DiscPerQty
        '
        Me.colZ003DiscPerQty.FieldName = "Z003DiscPerQty"
        Me.colZ003DiscPerQty.Name = "colZ003DiscPerQty"
        '
        'colZ003PromoPrice
        '
        Me.colZ003PromoPrice.FieldName = "Z003PromoPrice"
        Me.colZ003PromoPrice.Name = "colZ003PromoPrice"
        '
        'colZ003GetID
        '
        Me.colZ003GetID.FieldName = "Z003GetID"
        Me.colZ003GetID.Name = "colZ003GetID"
        '
        'colZ003PromoQty
        '
        Me.colZ003PromoQty.FieldName = "Z003PromoQty"
        Me.colZ003PromoQty.Name = "colZ003PromoQty"
        '
        'colZ004
        '
        Me.colZ004.FieldName = "Z004"
        Me.colZ004.Name = "colZ004"
        '
        'colZ004FixDiscAmt
        '
        Me.colZ004FixDiscAmt.FieldName = "Z004FixDiscAmt"
        Me.colZ004FixDiscAmt.Name = "colZ004FixDiscAmt"
        '
        'colZ004HighestPromoPrice
        '
        Me.colZ004HighestPromoPrice.FieldName = "Z004HighestPromoPrice"
        Me.colZ004HighestPromoPrice.Name = "colZ004HighestPromoPrice"
        '
        'colZ004PromoQty
        '
        Me.colZ004PromoQty.FieldName = "Z004PromoQty"
        Me.colZ004PromoQty.Name = "colZ004PromoQty"
        '
        'colZ004Tier
        '
        Me.colZ004Tier.FieldName = "Z004Tier"
        Me.colZ004Tier.Name = "colZ004Tier"
        '
        'colZ004TierPromoPrice
        '
        Me.colZ004TierPromoPrice.FieldName = "Z004TierPromoPrice"
        Me.colZ004TierPromoPrice.Name = "colZ004TierPromoPrice"
        '
        'colZ004TierDiscPerQty
        '
        Me.colZ004TierDiscPerQty.FieldName = "Z004TierDiscPerQty"
        Me.colZ004TierDiscPerQty.Name = "colZ004TierDiscPerQty"
        '
        'colZ004TierPromoQty
        '
        Me.colZ004TierPromoQty.FieldName = "Z004TierPromoQty"
        Me.colZ004TierPromoQty.Name = "colZ004TierPromoQty"
        '
        'colZ005
        '
        Me.colZ005.FieldName = "Z005"
        Me.colZ005.Name = "colZ005"
        '
        'colZ005BuyID
        '
        Me.colZ005BuyID.FieldName = "Z005BuyID"
        Me.colZ005BuyID.Name = "colZ005BuyID"
        '
        'colZ005DiscPerQty
        '
        Me.colZ005DiscPerQty.FieldName = "Z005DiscPerQty"
        Me.colZ005DiscPerQty.Name = "colZ005DiscPerQty"
        '
        'colZ005GetID
        '
        Me.colZ005GetID.FieldName = "Z005GetID"
        Me.colZ005GetID.Name = "colZ005GetID"
        '
        'colZ005PromoPrice
        '
        Me.colZ005PromoPrice.FieldName = "Z005PromoPrice"
        Me.colZ005PromoPrice.Name = "colZ005PromoPrice"
        '
        'colZ005PromoQty
        '
        Me.colZ005PromoQty.FieldName = "Z005PromoQty"
        Me.colZ005PromoQty.Name = "colZ005PromoQty"
        '
        'colZ006
        '
        Me.colZ006.FieldName = "Z006"
        Me.colZ006.Name = "colZ006"
        '
        'colZ006BuyID
        '
        Me.colZ006BuyID.FieldName = "Z006BuyID"
        Me.colZ006BuyID.Name = "colZ006BuyID"
        '
        'colZ006GetID
        '
        Me.colZ006GetID.FieldName = "Z006GetID"
        Me.colZ006GetID.Name = "colZ006GetID"
        '
        'colZ006PromoQty
        '
        Me.colZ006PromoQty.FieldName = "Z006PromoQty"
        Me.colZ006PromoQty.Name = "colZ006PromoQty"
        '
        'pnlPayInfo
        '
        Me.pnlPayInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPayInfo.Controls.Add(Me.pnlPayInfoLeft)
        Me.pnlPayInfo.Controls.Add(Me.pnlPayInfoRightContainer)
        Me.pnlPayInfo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlPayInfo.Location = New System.Drawing.Point(0, 279)
        Me.pnlPayInfo.Name = "pnlPayInfo"
        Me.pnlPayInfo.Size = New System.Drawing.Size(400, 134)
        Me.pnlPayInfo.TabIndex = 39
        '
        'pnlPayInfoLeft
        '
        Me.pnlPayInfoLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPayInfoLeft.Controls.Add(Me.SeparatorControl7)
        Me.pnlPayInfoLeft.Controls.Add(Me.SeparatorControl5)
        Me.pnlPayInfoLeft.Controls.Add(Me.SeparatorControl3)
        Me.pnlPayInfoLeft.Controls.Add(Me.SeparatorControl4)
        Me.pnlPayInfoLeft.Controls.Add(Me.TablePanel2)
        Me.pnlPayInfoLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPayInfoLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlPayInfoLeft.Name = "pnlPayInfoLeft"
        Me.pnlPayInfoLeft.Size = New System.Drawing.Size(190, 134)
        Me.pnlPayInfoLeft.TabIndex = 1
        '
        'SeparatorControl7
        '
        Me.SeparatorControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl7.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl7.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl7.LineThickness = 2
        Me.SeparatorControl7.Location = New System.Drawing.Point(-2, 104)
        Me.SeparatorControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl7.Name = "SeparatorControl7"
        Me.SeparatorControl7.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SeparatorControl7.Size = New System.Drawing.Size(190, 6)
        Me.SeparatorControl7.TabIndex = 42
        '
        'SeparatorControl5
        '
        Me.SeparatorControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl5.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl5.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl5.LineThickness = 2
        Me.SeparatorControl5.Location = New System.Drawing.Point(-2, 77)
        Me.SeparatorControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl5.Name = "SeparatorControl5"
        Me.SeparatorControl5.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SeparatorControl5.Size = New System.Drawing.Size(190, 6)
        Me.SeparatorControl5.TabIndex = 41
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl3.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl3.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl3.LineThickness = 2
        Me.SeparatorControl3.Location = New System.Drawing.Point(-2, 23)
        Me.SeparatorControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Size = New System.Drawing.Size(190, 6)
        Me.SeparatorControl3.TabIndex = 38
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl4.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl4.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl4.LineThickness = 2
        Me.SeparatorControl4.Location = New System.Drawing.Point(-2, 52)
        Me.SeparatorControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SeparatorControl4.Size = New System.Drawing.Size(190, 6)
        Me.SeparatorControl4.TabIndex = 40
        '
        'TablePanel2
        '
        Me.TablePanel2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TablePanel2.Appearance.Options.UseBackColor = True
        Me.TablePanel2.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 28.1!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 31.9!)})
        Me.TablePanel2.Controls.Add(Me.Label45)
        Me.TablePanel2.Controls.Add(Me.Label43)
        Me.TablePanel2.Controls.Add(Me.Label44)
        Me.TablePanel2.Controls.Add(Me.Label40)
        Me.TablePanel2.Controls.Add(Me.Label39)
        Me.TablePanel2.Controls.Add(Me.Label32)
        Me.TablePanel2.Controls.Add(Me.Label41)
        Me.TablePanel2.Controls.Add(Me.Label13)
        Me.TablePanel2.Controls.Add(Me.Label35)
        Me.TablePanel2.Controls.Add(Me.Label42)
        Me.TablePanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TablePanel2.Location = New System.Drawing.Point(0, 0)
        Me.TablePanel2.Name = "TablePanel2"
        Me.TablePanel2.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!)})
        Me.TablePanel2.Size = New System.Drawing.Size(190, 134)
        Me.TablePanel2.TabIndex = 0
        '
        'Label45
        '
        Me.TablePanel2.SetColumn(Me.Label45, 1)
        Me.Label45.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "NetAmtWithCentBalance", True))
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(92, 110)
        Me.Label45.Name = "Label45"
        Me.TablePanel2.SetRow(Me.Label45, 4)
        Me.Label45.Size = New System.Drawing.Size(95, 18)
        Me.Label45.TabIndex = 21
        Me.Label45.Text = "S. Chrg"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.TablePanel2.SetColumn(Me.Label43, 1)
        Me.Label43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "CentBalance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "0.00"))
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(92, 84)
        Me.Label43.Name = "Label43"
        Me.TablePanel2.SetRow(Me.Label43, 3)
        Me.Label43.Size = New System.Drawing.Size(95, 13)
        Me.Label43.TabIndex = 19
        Me.Label43.Text = "S. Chrg"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label44, 0)
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(3, 112)
        Me.Label44.Name = "Label44"
        Me.TablePanel2.SetRow(Me.Label44, 4)
        Me.Label44.Size = New System.Drawing.Size(29, 14)
        Me.Label44.TabIndex = 20
        Me.Label44.Text = "Total"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.TablePanel2.SetColumn(Me.Label40, 1)
        Me.Label40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "Tax1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "0.00"))
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(92, 32)
        Me.Label40.Name = "Label40"
        Me.TablePanel2.SetRow(Me.Label40, 1)
        Me.Label40.Size = New System.Drawing.Size(95, 13)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "S. Chrg"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.TablePanel2.SetColumn(Me.Label39, 1)
        Me.Label39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "TotalGstAmt", True))
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(92, 5)
        Me.Label39.Name = "Label39"
        Me.TablePanel2.SetRow(Me.Label39, 0)
        Me.Label39.Size = New System.Drawing.Size(95, 15)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "S. Chrg"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label32, 0)
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(3, 32)
        Me.Label32.Name = "Label32"
        Me.TablePanel2.SetRow(Me.Label32, 1)
        Me.Label32.Size = New System.Drawing.Size(82, 14)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Service Charge"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.TablePanel2.SetColumn(Me.Label41, 1)
        Me.Label41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "NetAmount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "0.00"))
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(92, 58)
        Me.Label41.Name = "Label41"
        Me.TablePanel2.SetRow(Me.Label41, 2)
        Me.Label41.Size = New System.Drawing.Size(95, 13)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "S. Chrg"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label13, 0)
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(3, 6)
        Me.Label13.Name = "Label13"
        Me.TablePanel2.SetRow(Me.Label13, 0)
        Me.Label13.Size = New System.Drawing.Size(24, 14)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Tax"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label35, 0)
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(3, 58)
        Me.Label35.Name = "Label35"
        Me.TablePanel2.SetRow(Me.Label35, 2)
        Me.Label35.Size = New System.Drawing.Size(51, 14)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Sub Total"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label42, 0)
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(3, 84)
        Me.Label42.Name = "Label42"
        Me.TablePanel2.SetRow(Me.Label42, 3)
        Me.Label42.Size = New System.Drawing.Size(52, 14)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Rounding"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlPayInfoRightContainer
        '
        Me.pnlPayInfoRightContainer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPayInfoRightContainer.Controls.Add(Me.pnlPayInfoRight)
        Me.pnlPayInfoRightContainer.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlPayInfoRightContainer.Location = New System.Drawing.Point(190, 0)
        Me.pnlPayInfoRightContainer.Name = "pnlPayInfoRightContainer"
        Me.pnlPayInfoRightContainer.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.pnlPayInfoRightContainer.Size = New System.Drawing.Size(210, 134)
        Me.pnlPayInfoRightContainer.TabIndex = 3
        '
        'pnlPayInfoRight
        '
        Me.pnlPayInfoRight.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.pnlPayInfoRight.Appearance.Options.UseBackColor = True
        Me.pnlPayInfoRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPayInfoRight.Controls.Add(Me.btnClearMallMember)
        Me.pnlPayInfoRight.Controls.Add(Me.FlowLayoutPanel7)
        Me.pnlPayInfoRight.Controls.Add(Me.Label1)
        Me.pnlPayInfoRight.Controls.Add(Me.lblIncard)
        Me.pnlPayInfoRight.Controls.Add(Me.lblInCardId)
        Me.pnlPayInfoRight.Controls.Add(Me.Label4)
        Me.pnlPayInfoRight.Controls.Add(Me.lblSalesNo)
        Me.pnlPayInfoRight.Controls.Add(Me.Label6)
        Me.pnlPayInfoRight.Controls.Add(Me.lblBusinessDate)
        Me.pnlPayInfoRight.Controls.Add(Me.Label11)
        Me.pnlPayInfoRight.Controls.Add(Me.Label10)
        Me.pnlPayInfoRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPayInfoRight.Location = New System.Drawing.Point(10, 0)
        Me.pnlPayInfoRight.Name = "pnlPayInfoRight"
        Me.pnlPayInfoRight.Size = New System.Drawing.Size(200, 134)
        Me.pnlPayInfoRight.TabIndex = 2
        '
        'btnClearMallMember
        '
        Me.btnClearMallMember.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearMallMember.Location = New System.Drawing.Point(152, 3)
        Me.btnClearMallMember.Name = "btnClearMallMember"
        Me.btnClearMallMember.Size = New System.Drawing.Size(45, 21)
        Me.btnClearMallMember.TabIndex = 21
        Me.btnClearMallMember.Text = "Clear"
        Me.btnClearMallMember.Visible = False
        '
        'FlowLayoutPanel7
        '
        Me.FlowLayoutPanel7.AutoSize = True
        Me.FlowLayoutPanel7.Controls.Add(Me.lblSalutation)
        Me.FlowLayoutPanel7.Controls.Add(Me.lblcardName)
        Me.FlowLayoutPanel7.Location = New System.Drawing.Point(61, 3)
        Me.FlowLayoutPanel7.Name = "FlowLayoutPanel7"
        Me.FlowLayoutPanel7.Size = New System.Drawing.Size(133, 20)
        Me.FlowLayoutPanel7.TabIndex = 42
        '
        'lblSalutation
        '
        Me.lblSalutation.AutoSize = True
        Me.lblSalutation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalutation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lblSalutation.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSalutation.Location = New System.Drawing.Point(3, 3)
        Me.lblSalutation.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSalutation.Name = "lblSalutation"
        Me.lblSalutation.Size = New System.Drawing.Size(0, 14)
        Me.lblSalutation.TabIndex = 43
        Me.lblSalutation.Visible = False
        '
        'plBarcode
        '
        Me.plBarcode.Controls.Add(Me.txtFastBarcode)
        Me.plBarcode.Controls.Add(Me.btnBarCode)
        Me.plBarcode.Controls.Add(Me.btnMainStockLookUp)
        Me.plBarcode.Dock = System.Windows.Forms.DockStyle.Top
        Me.plBarcode.Location = New System.Drawing.Point(0, 118)
        Me.plBarcode.Name = "plBarcode"
        Me.plBarcode.Size = New System.Drawing.Size(420, 36)
        Me.plBarcode.TabIndex = 23
        '
        'txtFastBarcode
        '
        Me.txtFastBarcode.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFastBarcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFastBarcode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFastBarcode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFastBarcode.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFastBarcode.Location = New System.Drawing.Point(0, 0)
        Me.txtFastBarcode.Name = "txtFastBarcode"
        Me.txtFastBarcode.Size = New System.Drawing.Size(233, 35)
        Me.txtFastBarcode.TabIndex = 79
        '
        'btnBarCode
        '
        Me.btnBarCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnBarCode.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnBarCode.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnBarCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBarCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBarCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnBarCode.Location = New System.Drawing.Point(233, 0)
        Me.btnBarCode.Name = "btnBarCode"
        Me.btnBarCode.Size = New System.Drawing.Size(93, 36)
        Me.btnBarCode.TabIndex = 78
        Me.btnBarCode.Text = "Barcode"
        Me.btnBarCode.UseVisualStyleBackColor = False
        '
        'btnMainStockLookUp
        '
        Me.btnMainStockLookUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnMainStockLookUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMainStockLookUp.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnMainStockLookUp.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMainStockLookUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMainStockLookUp.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMainStockLookUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMainStockLookUp.Image = Global.TouchFNB.My.Resources.Resources.icons8_search_32_grey
        Me.btnMainStockLookUp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMainStockLookUp.Location = New System.Drawing.Point(326, 0)
        Me.btnMainStockLookUp.Name = "btnMainStockLookUp"
        Me.btnMainStockLookUp.Size = New System.Drawing.Size(94, 36)
        Me.btnMainStockLookUp.TabIndex = 77
        Me.btnMainStockLookUp.TabStop = False
        Me.btnMainStockLookUp.Text = "F10"
        Me.btnMainStockLookUp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMainStockLookUp.UseVisualStyleBackColor = False
        '
        'plleftBottom
        '
        Me.plleftBottom.Controls.Add(Me.btnOrderInfo)
        Me.plleftBottom.Controls.Add(Me.btnDelItem)
        Me.plleftBottom.Controls.Add(Me.btnDelAll)
        Me.plleftBottom.Controls.Add(Me.btnPayment)
        Me.plleftBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plleftBottom.Location = New System.Drawing.Point(0, 587)
        Me.plleftBottom.Name = "plleftBottom"
        Me.plleftBottom.Size = New System.Drawing.Size(420, 101)
        Me.plleftBottom.TabIndex = 21
        '
        'btnOrderInfo
        '
        Me.btnOrderInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOrderInfo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.btnOrderInfo.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.btnOrderInfo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.btnOrderInfo.Appearance.Options.UseBackColor = True
        Me.btnOrderInfo.Appearance.Options.UseFont = True
        Me.btnOrderInfo.Appearance.Options.UseForeColor = True
        Me.btnOrderInfo.ImageOptions.Image = CType(resources.GetObject("btnOrderInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOrderInfo.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnOrderInfo.Location = New System.Drawing.Point(287, 15)
        Me.btnOrderInfo.Name = "btnOrderInfo"
        Me.btnOrderInfo.Size = New System.Drawing.Size(123, 75)
        Me.btnOrderInfo.TabIndex = 95
        Me.btnOrderInfo.Text = "Order Info"
        '
        'btnDelItem
        '
        Me.btnDelItem.Location = New System.Drawing.Point(-360, 61)
        Me.btnDelItem.Name = "btnDelItem"
        Me.btnDelItem.Size = New System.Drawing.Size(75, 23)
        Me.btnDelItem.TabIndex = 93
        Me.btnDelItem.Text = "BtnDelitem"
        Me.btnDelItem.ToolTip = "Ctrl + D"
        '
        'btnDelAll
        '
        Me.btnDelAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelAll.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnDelAll.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.btnDelAll.Appearance.Options.UseBackColor = True
        Me.btnDelAll.Appearance.Options.UseFont = True
        Me.btnDelAll.ImageOptions.Image = Global.TouchFNB.My.Resources.Resources.icons8_cancel_25_white
        Me.btnDelAll.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnDelAll.Location = New System.Drawing.Point(198, 15)
        Me.btnDelAll.Name = "btnDelAll"
        Me.btnDelAll.Size = New System.Drawing.Size(77, 75)
        Me.btnDelAll.TabIndex = 37
        Me.btnDelAll.Text = "Clear"
        Me.btnDelAll.ToolTip = "Ctrl + A"
        '
        'btnPayment
        '
        Me.btnPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPayment.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayment.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.btnPayment.Appearance.Options.UseBackColor = True
        Me.btnPayment.Appearance.Options.UseFont = True
        Me.btnPayment.Location = New System.Drawing.Point(10, 15)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(173, 75)
        Me.btnPayment.TabIndex = 22
        Me.btnPayment.Text = "Payment"
        Me.btnPayment.ToolTip = "F9"
        '
        'plGridSubtotal
        '
        Me.plGridSubtotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plGridSubtotal.Controls.Add(Me.lblRemoveReferral)
        Me.plGridSubtotal.Controls.Add(Me.txtReferral)
        Me.plGridSubtotal.Controls.Add(Me.pnlHiddenItems)
        Me.plGridSubtotal.Controls.Add(Me.btnSalesPerson)
        Me.plGridSubtotal.Controls.Add(Me.lblSalesperson)
        Me.plGridSubtotal.Controls.Add(Me.lblAmount)
        Me.plGridSubtotal.Controls.Add(Me.lblTotal)
        Me.plGridSubtotal.Dock = System.Windows.Forms.DockStyle.Top
        Me.plGridSubtotal.Location = New System.Drawing.Point(0, 0)
        Me.plGridSubtotal.Name = "plGridSubtotal"
        Me.plGridSubtotal.Size = New System.Drawing.Size(420, 118)
        Me.plGridSubtotal.TabIndex = 20
        '
        'lblRemoveReferral
        '
        Me.lblRemoveReferral.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRemoveReferral.Appearance.BackColor = System.Drawing.Color.White
        Me.lblRemoveReferral.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemoveReferral.Appearance.Options.UseBackColor = True
        Me.lblRemoveReferral.Appearance.Options.UseFont = True
        Me.lblRemoveReferral.Appearance.Options.UseTextOptions = True
        Me.lblRemoveReferral.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblRemoveReferral.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRemoveReferral.Location = New System.Drawing.Point(363, 64)
        Me.lblRemoveReferral.Name = "lblRemoveReferral"
        Me.lblRemoveReferral.Size = New System.Drawing.Size(20, 37)
        Me.lblRemoveReferral.TabIndex = 91
        Me.lblRemoveReferral.Text = "X"
        Me.lblRemoveReferral.Visible = False
        '
        'txtReferral
        '
        Me.txtReferral.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtReferral.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "AcReferralID", True))
        Me.txtReferral.EditValue = "Referral"
        Me.txtReferral.Location = New System.Drawing.Point(239, 63)
        Me.txtReferral.Name = "txtReferral"
        Me.txtReferral.Properties.AdvancedModeOptions.Label = "Referral"
        Me.txtReferral.Properties.AdvancedModeOptions.LabelAppearance.Options.UseFont = True
        Me.txtReferral.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReferral.Properties.Appearance.Options.UseFont = True
        Me.txtReferral.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txtReferral.Properties.ContextImageOptions.Image = Global.TouchFNB.My.Resources.Resources.icons8_sort_down_8
        Me.txtReferral.Properties.ContextImageOptions.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.Full
        Me.txtReferral.Properties.Padding = New System.Windows.Forms.Padding(3)
        Me.txtReferral.Properties.ReadOnly = True
        Me.txtReferral.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtReferral.Properties.UseReadOnlyAppearance = False
        Me.txtReferral.Size = New System.Drawing.Size(145, 44)
        Me.txtReferral.TabIndex = 90
        Me.txtReferral.ToolTip = "F4"
        '
        'pnlHiddenItems
        '
        Me.pnlHiddenItems.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlHiddenItems.Controls.Add(Me.tsFNB)
        Me.pnlHiddenItems.Controls.Add(Me.ToolStrip3)
        Me.pnlHiddenItems.Controls.Add(Me.btnAddon)
        Me.pnlHiddenItems.Controls.Add(Me.ToolStrip5)
        Me.pnlHiddenItems.Controls.Add(Me.btnSwitchToMain)
        Me.pnlHiddenItems.Controls.Add(Me.pnlMainCustomer)
        Me.pnlHiddenItems.Controls.Add(Me.ToolStrip2)
        Me.pnlHiddenItems.Controls.Add(Me.ToolStrip4)
        Me.pnlHiddenItems.Controls.Add(Me.btnSwitchToBar)
        Me.pnlHiddenItems.Controls.Add(Me.btnDown)
        Me.pnlHiddenItems.Controls.Add(Me.gbLastTransaction)
    End Sub

End Class
