<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPopupLalamoveInsertDeliveryFee
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
		Me.GV_AcCSD = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colStockID = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colBarCode = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colStockDescription = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPrice = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colPriceWGST = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDiscount1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colUomQty = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCreateBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colCreateDate1 = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colUOM = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colMinPriceLogin = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colItemAmount = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colItemTotal = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colItemTotalWGST = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.GC_OrderSelect = New DevExpress.XtraGrid.GridControl()
		Me.AcCSM_CSD_Binding = New System.Windows.Forms.BindingSource(Me.components)
		Me.LalamoveDS = New TouchFNB.LalamoveDataSet()
		Me.GV_AcCSM = New DevExpress.XtraGrid.Views.Grid.GridView()
		Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.colDeliveryFee = New DevExpress.XtraGrid.Columns.GridColumn()
		Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
		Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
		Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
		Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
		Me.lbl_DeliveryCostMarkedUp = New DevExpress.XtraEditors.LabelControl()
		Me.lbl_MarkUpLabel = New DevExpress.XtraEditors.LabelControl()
		Me.lbl_TotalQuotationFeeAmount = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
		Me.lbl_TotalDeliveryFee = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.btn_SaveRecord = New DevExpress.XtraEditors.SimpleButton()
		Me.AcCSMTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.AcCSMTableAdapter()
		Me.AcCSMAcCSDDocumentNoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.AcCSDTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.AcCSDTableAdapter()
		Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
		Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
		Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
		CType(Me.GV_AcCSD, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GC_OrderSelect, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.AcCSM_CSD_Binding, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GV_AcCSM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl1.SuspendLayout()
		CType(Me.AcCSMAcCSDDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlTop.SuspendLayout()
		Me.SuspendLayout()
		'
		'GV_AcCSD
		'
		Me.GV_AcCSD.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemNo, Me.colStockID, Me.colBarCode, Me.colStockDescription, Me.colNotes, Me.colCost, Me.colPrice, Me.colPriceWGST, Me.colDiscount1, Me.colUomQty, Me.colCreateBy1, Me.colCreateDate1, Me.colUOM, Me.colMinPriceLogin, Me.colItemAmount, Me.colItemTotal, Me.colItemTotalWGST})
		Me.GV_AcCSD.DetailHeight = 284
		Me.GV_AcCSD.GridControl = Me.GC_OrderSelect
		Me.GV_AcCSD.Name = "GV_AcCSD"
		'
		'colItemNo
		'
		Me.colItemNo.FieldName = "ItemNo"
		Me.colItemNo.MinWidth = 15
		Me.colItemNo.Name = "colItemNo"
		Me.colItemNo.Visible = True
		Me.colItemNo.VisibleIndex = 0
		Me.colItemNo.Width = 43
		'
		'colStockID
		'
		Me.colStockID.FieldName = "StockID"
		Me.colStockID.MinWidth = 15
		Me.colStockID.Name = "colStockID"
		Me.colStockID.Visible = True
		Me.colStockID.VisibleIndex = 2
		Me.colStockID.Width = 44
		'
		'colBarCode
		'
		Me.colBarCode.FieldName = "BarCode"
		Me.colBarCode.MinWidth = 15
		Me.colBarCode.Name = "colBarCode"
		Me.colBarCode.Visible = True
		Me.colBarCode.VisibleIndex = 3
		Me.colBarCode.Width = 48
		'
		'colStockDescription
		'
		Me.colStockDescription.FieldName = "StockDescription"
		Me.colStockDescription.MinWidth = 15
		Me.colStockDescription.Name = "colStockDescription"
		Me.colStockDescription.Visible = True
		Me.colStockDescription.VisibleIndex = 1
		Me.colStockDescription.Width = 82
		'
		'colNotes
		'
		Me.colNotes.FieldName = "Notes"
		Me.colNotes.MinWidth = 15
		Me.colNotes.Name = "colNotes"
		Me.colNotes.Visible = True
		Me.colNotes.VisibleIndex = 7
		Me.colNotes.Width = 33
		'
		'colCost
		'
		Me.colCost.FieldName = "Cost"
		Me.colCost.MinWidth = 15
		Me.colCost.Name = "colCost"
		Me.colCost.Width = 28
		'
		'colPrice
		'
		Me.colPrice.FieldName = "Price"
		Me.colPrice.MinWidth = 15
		Me.colPrice.Name = "colPrice"
		Me.colPrice.Visible = True
		Me.colPrice.VisibleIndex = 4
		Me.colPrice.Width = 30
		'
		'colPriceWGST
		'
		Me.colPriceWGST.FieldName = "PriceWGST"
		Me.colPriceWGST.MinWidth = 15
		Me.colPriceWGST.Name = "colPriceWGST"
		Me.colPriceWGST.Visible = True
		Me.colPriceWGST.VisibleIndex = 11
		Me.colPriceWGST.Width = 60
		'
		'colDiscount1
		'
		Me.colDiscount1.FieldName = "Discount"
		Me.colDiscount1.MinWidth = 15
		Me.colDiscount1.Name = "colDiscount1"
		Me.colDiscount1.Visible = True
		Me.colDiscount1.VisibleIndex = 5
		Me.colDiscount1.Width = 45
		'
		'colUomQty
		'
		Me.colUomQty.FieldName = "UomQty"
		Me.colUomQty.MinWidth = 15
		Me.colUomQty.Name = "colUomQty"
		Me.colUomQty.Visible = True
		Me.colUomQty.VisibleIndex = 6
		Me.colUomQty.Width = 46
		'
		'colCreateBy1
		'
		Me.colCreateBy1.FieldName = "CreateBy"
		Me.colCreateBy1.MinWidth = 15
		Me.colCreateBy1.Name = "colCreateBy1"
		Me.colCreateBy1.Width = 50
		'
		'colCreateDate1
		'
		Me.colCreateDate1.FieldName = "CreateDate"
		Me.colCreateDate1.MinWidth = 15
		Me.colCreateDate1.Name = "colCreateDate1"
		Me.colCreateDate1.Width = 60
		'
		'colUOM
		'
		Me.colUOM.FieldName = "UOM"
		Me.colUOM.MinWidth = 15
		Me.colUOM.Name = "colUOM"
		Me.colUOM.Visible = True
		Me.colUOM.VisibleIndex = 8
		Me.colUOM.Width = 29
		'
		'colMinPriceLogin
		'
		Me.colMinPriceLogin.FieldName = "MinPriceLogin"
		Me.colMinPriceLogin.MinWidth = 15
		Me.colMinPriceLogin.Name = "colMinPriceLogin"
		Me.colMinPriceLogin.Width = 73
		'
		'colItemAmount
		'
		Me.colItemAmount.FieldName = "ItemAmount"
		Me.colItemAmount.MinWidth = 15
		Me.colItemAmount.Name = "colItemAmount"
		Me.colItemAmount.Visible = True
		Me.colItemAmount.VisibleIndex = 9
		Me.colItemAmount.Width = 64
		'
		'colItemTotal
		'
		Me.colItemTotal.FieldName = "ItemTotal"
		Me.colItemTotal.MinWidth = 15
		Me.colItemTotal.Name = "colItemTotal"
		Me.colItemTotal.Visible = True
		Me.colItemTotal.VisibleIndex = 10
		Me.colItemTotal.Width = 56
		'
		'colItemTotalWGST
		'
		Me.colItemTotalWGST.FieldName = "ItemTotalWGST"
		Me.colItemTotalWGST.MinWidth = 15
		Me.colItemTotalWGST.Name = "colItemTotalWGST"
		Me.colItemTotalWGST.Visible = True
		Me.colItemTotalWGST.VisibleIndex = 12
		Me.colItemTotalWGST.Width = 83
		'
		'GC_OrderSelect
		'
		Me.GC_OrderSelect.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.GC_OrderSelect.DataMember = Nothing
		Me.GC_OrderSelect.DataSource = Me.AcCSM_CSD_Binding
		Me.GC_OrderSelect.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		GridLevelNode1.LevelTemplate = Me.GV_AcCSD
		GridLevelNode1.RelationName = "AcCSM_AcCSD_DocumentNo"
		Me.GC_OrderSelect.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
		Me.GC_OrderSelect.Location = New System.Drawing.Point(9, 102)
		Me.GC_OrderSelect.MainView = Me.GV_AcCSM
		Me.GC_OrderSelect.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
		Me.GC_OrderSelect.Name = "GC_OrderSelect"
		Me.GC_OrderSelect.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
		Me.GC_OrderSelect.Size = New System.Drawing.Size(880, 351)
		Me.GC_OrderSelect.TabIndex = 19
		Me.GC_OrderSelect.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV_AcCSM, Me.GV_AcCSD})
		'
		'AcCSM_CSD_Binding
		'
		Me.AcCSM_CSD_Binding.DataMember = "AcCSM"
		Me.AcCSM_CSD_Binding.DataSource = Me.LalamoveDS
		'
		'LalamoveDS
		'
		Me.LalamoveDS.DataSetName = "LalamoveDataSet"
		Me.LalamoveDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		'
		'GV_AcCSM
		'
		Me.GV_AcCSM.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
		Me.GV_AcCSM.Appearance.FocusedRow.Options.UseBackColor = True
		Me.GV_AcCSM.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GV_AcCSM.Appearance.HeaderPanel.Options.UseFont = True
		Me.GV_AcCSM.Appearance.Row.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GV_AcCSM.Appearance.Row.Options.UseFont = True
		Me.GV_AcCSM.Appearance.Row.Options.UseTextOptions = True
		Me.GV_AcCSM.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
		Me.GV_AcCSM.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
		Me.GV_AcCSM.Appearance.SelectedRow.Options.UseBackColor = True
		Me.GV_AcCSM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colStatus, Me.colAmount, Me.colDeliveryFee})
		Me.GV_AcCSM.DetailHeight = 284
		Me.GV_AcCSM.GridControl = Me.GC_OrderSelect
		Me.GV_AcCSM.Name = "GV_AcCSM"
		Me.GV_AcCSM.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAmount, DevExpress.Data.ColumnSortOrder.Ascending)})
		'
		'colDocumentNo
		'
		Me.colDocumentNo.FieldName = "DocumentNo"
		Me.colDocumentNo.MinWidth = 15
		Me.colDocumentNo.Name = "colDocumentNo"
		Me.colDocumentNo.OptionsColumn.AllowEdit = False
		Me.colDocumentNo.Visible = True
		Me.colDocumentNo.VisibleIndex = 0
		Me.colDocumentNo.Width = 262
		'
		'colStatus
		'
		Me.colStatus.Caption = "Document Status"
		Me.colStatus.FieldName = "Status"
		Me.colStatus.MinWidth = 15
		Me.colStatus.Name = "colStatus"
		Me.colStatus.Visible = True
		Me.colStatus.VisibleIndex = 1
		Me.colStatus.Width = 145
		'
		'colAmount
		'
		Me.colAmount.FieldName = "Amount"
		Me.colAmount.MinWidth = 15
		Me.colAmount.Name = "colAmount"
		Me.colAmount.OptionsColumn.AllowEdit = False
		Me.colAmount.Visible = True
		Me.colAmount.VisibleIndex = 2
		Me.colAmount.Width = 123
		'
		'colDeliveryFee
		'
		Me.colDeliveryFee.Caption = "Delivery Fee"
		Me.colDeliveryFee.ColumnEdit = Me.RepositoryItemTextEdit1
		Me.colDeliveryFee.FieldName = "DeliveryFee"
		Me.colDeliveryFee.MinWidth = 15
		Me.colDeliveryFee.Name = "colDeliveryFee"
		Me.colDeliveryFee.UnboundType = DevExpress.Data.UnboundColumnType.Decimal
		Me.colDeliveryFee.Visible = True
		Me.colDeliveryFee.VisibleIndex = 3
		Me.colDeliveryFee.Width = 652
		'
		'RepositoryItemTextEdit1
		'
		Me.RepositoryItemTextEdit1.AutoHeight = False
		Me.RepositoryItemTextEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.RepositoryItemTextEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
		Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
		'
		'ButtonStyleController
		'
		Me.ButtonStyleController.Appearance.BackColor = System.Drawing.Color.Gray
		Me.ButtonStyleController.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonStyleController.Appearance.ForeColor = System.Drawing.Color.White
		Me.ButtonStyleController.Appearance.Options.UseBackColor = True
		Me.ButtonStyleController.Appearance.Options.UseFont = True
		Me.ButtonStyleController.Appearance.Options.UseForeColor = True
		Me.ButtonStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
		Me.ButtonStyleController.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
		Me.ButtonStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.White
		Me.ButtonStyleController.AppearanceDisabled.Options.UseBackColor = True
		Me.ButtonStyleController.AppearanceDisabled.Options.UseFont = True
		Me.ButtonStyleController.AppearanceDisabled.Options.UseForeColor = True
		Me.ButtonStyleController.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.ButtonStyleController.AppearanceFocused.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
		Me.ButtonStyleController.AppearanceFocused.ForeColor = System.Drawing.Color.White
		Me.ButtonStyleController.AppearanceFocused.Options.UseBackColor = True
		Me.ButtonStyleController.AppearanceFocused.Options.UseFont = True
		Me.ButtonStyleController.AppearanceFocused.Options.UseForeColor = True
		Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		'
		'SimpleButton1
		'
		Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.DarkOrange
		Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
		Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
		Me.SimpleButton1.Appearance.Options.UseBackColor = True
		Me.SimpleButton1.Appearance.Options.UseFont = True
		Me.SimpleButton1.Appearance.Options.UseForeColor = True
		Me.SimpleButton1.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
		Me.SimpleButton1.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
		Me.SimpleButton1.AppearanceDisabled.ForeColor = System.Drawing.Color.White
		Me.SimpleButton1.AppearanceDisabled.Options.UseBackColor = True
		Me.SimpleButton1.AppearanceDisabled.Options.UseFont = True
		Me.SimpleButton1.AppearanceDisabled.Options.UseForeColor = True
		Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.SimpleButton1.Location = New System.Drawing.Point(50, 252)
		Me.SimpleButton1.Name = "SimpleButton1"
		Me.SimpleButton1.Size = New System.Drawing.Size(222, 89)
		Me.SimpleButton1.TabIndex = 8
		Me.SimpleButton1.Text = "Collected"
		'
		'LabelControl1
		'
		Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.WindowFrame
		Me.LabelControl1.Appearance.Options.UseFont = True
		Me.LabelControl1.Appearance.Options.UseForeColor = True
		Me.LabelControl1.Location = New System.Drawing.Point(5, 5)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(170, 23)
		Me.LabelControl1.TabIndex = 2
		Me.LabelControl1.Text = "Add shipping record"
		'
		'btnCancel
		'
		Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Crimson
		Me.btnCancel.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
		Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.White
		Me.btnCancel.Appearance.Options.UseBackColor = True
		Me.btnCancel.Appearance.Options.UseFont = True
		Me.btnCancel.Appearance.Options.UseForeColor = True
		Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.btnCancel.Location = New System.Drawing.Point(640, 459)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(222, 40)
		Me.btnCancel.TabIndex = 16
		Me.btnCancel.Text = "Cancel"
		'
		'PanelControl1
		'
		Me.PanelControl1.AllowTouchScroll = True
		Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.PanelControl1.Controls.Add(Me.lbl_DeliveryCostMarkedUp)
		Me.PanelControl1.Controls.Add(Me.lbl_MarkUpLabel)
		Me.PanelControl1.Controls.Add(Me.lbl_TotalQuotationFeeAmount)
		Me.PanelControl1.Controls.Add(Me.LabelControl5)
		Me.PanelControl1.Controls.Add(Me.lbl_TotalDeliveryFee)
		Me.PanelControl1.Controls.Add(Me.LabelControl3)
		Me.PanelControl1.Controls.Add(Me.LabelControl2)
		Me.PanelControl1.Controls.Add(Me.GC_OrderSelect)
		Me.PanelControl1.Controls.Add(Me.btn_SaveRecord)
		Me.PanelControl1.Controls.Add(Me.LabelControl1)
		Me.PanelControl1.Controls.Add(Me.btnCancel)
		Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PanelControl1.Location = New System.Drawing.Point(0, 80)
		Me.PanelControl1.Name = "PanelControl1"
		Me.PanelControl1.Size = New System.Drawing.Size(904, 520)
		Me.PanelControl1.TabIndex = 17
		'
		'lbl_DeliveryCostMarkedUp
		'
		Me.lbl_DeliveryCostMarkedUp.Appearance.Font = New System.Drawing.Font("Arial", 20.0!)
		Me.lbl_DeliveryCostMarkedUp.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.lbl_DeliveryCostMarkedUp.Appearance.Options.UseFont = True
		Me.lbl_DeliveryCostMarkedUp.Appearance.Options.UseForeColor = True
		Me.lbl_DeliveryCostMarkedUp.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lbl_DeliveryCostMarkedUp.Location = New System.Drawing.Point(246, 68)
		Me.lbl_DeliveryCostMarkedUp.Name = "lbl_DeliveryCostMarkedUp"
		Me.lbl_DeliveryCostMarkedUp.Size = New System.Drawing.Size(87, 33)
		Me.lbl_DeliveryCostMarkedUp.TabIndex = 26
		Me.lbl_DeliveryCostMarkedUp.Text = "RM {0}"
		'
		'lbl_MarkUpLabel
		'
		Me.lbl_MarkUpLabel.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_MarkUpLabel.Appearance.ForeColor = System.Drawing.SystemColors.WindowFrame
		Me.lbl_MarkUpLabel.Appearance.Options.UseFont = True
		Me.lbl_MarkUpLabel.Appearance.Options.UseForeColor = True
		Me.lbl_MarkUpLabel.Location = New System.Drawing.Point(12, 73)
		Me.lbl_MarkUpLabel.Name = "lbl_MarkUpLabel"
		Me.lbl_MarkUpLabel.Size = New System.Drawing.Size(257, 23)
		Me.lbl_MarkUpLabel.TabIndex = 25
		Me.lbl_MarkUpLabel.Text = "Total after marked up ({0}%):"
		'
		'lbl_TotalQuotationFeeAmount
		'
		Me.lbl_TotalQuotationFeeAmount.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TotalQuotationFeeAmount.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.lbl_TotalQuotationFeeAmount.Appearance.Options.UseFont = True
		Me.lbl_TotalQuotationFeeAmount.Appearance.Options.UseForeColor = True
		Me.lbl_TotalQuotationFeeAmount.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lbl_TotalQuotationFeeAmount.Location = New System.Drawing.Point(246, 34)
		Me.lbl_TotalQuotationFeeAmount.Name = "lbl_TotalQuotationFeeAmount"
		Me.lbl_TotalQuotationFeeAmount.Size = New System.Drawing.Size(87, 33)
		Me.lbl_TotalQuotationFeeAmount.TabIndex = 24
		Me.lbl_TotalQuotationFeeAmount.Text = "RM {0}"
		'
		'LabelControl5
		'
		Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl5.Appearance.ForeColor = System.Drawing.SystemColors.WindowFrame
		Me.LabelControl5.Appearance.Options.UseFont = True
		Me.LabelControl5.Appearance.Options.UseForeColor = True
		Me.LabelControl5.Location = New System.Drawing.Point(95, 39)
		Me.LabelControl5.Name = "LabelControl5"
		Me.LabelControl5.Size = New System.Drawing.Size(151, 23)
		Me.LabelControl5.TabIndex = 23
		Me.LabelControl5.Text = "Total Quoted Fee:"
		'
		'lbl_TotalDeliveryFee
		'
		Me.lbl_TotalDeliveryFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.lbl_TotalDeliveryFee.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl_TotalDeliveryFee.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.lbl_TotalDeliveryFee.Appearance.Options.UseFont = True
		Me.lbl_TotalDeliveryFee.Appearance.Options.UseForeColor = True
		Me.lbl_TotalDeliveryFee.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
		Me.lbl_TotalDeliveryFee.Location = New System.Drawing.Point(166, 471)
		Me.lbl_TotalDeliveryFee.Name = "lbl_TotalDeliveryFee"
		Me.lbl_TotalDeliveryFee.Size = New System.Drawing.Size(99, 33)
		Me.lbl_TotalDeliveryFee.TabIndex = 22
		Me.lbl_TotalDeliveryFee.Text = "RM 0.00"
		'
		'LabelControl3
		'
		Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl3.Appearance.ForeColor = System.Drawing.SystemColors.WindowFrame
		Me.LabelControl3.Appearance.Options.UseFont = True
		Me.LabelControl3.Appearance.Options.UseForeColor = True
		Me.LabelControl3.Location = New System.Drawing.Point(10, 477)
		Me.LabelControl3.Name = "LabelControl3"
		Me.LabelControl3.Size = New System.Drawing.Size(156, 23)
		Me.LabelControl3.TabIndex = 21
		Me.LabelControl3.Text = "Total Delivery Fee:"
		'
		'LabelControl2
		'
		Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelControl2.Appearance.ForeColor = System.Drawing.SystemColors.WindowFrame
		Me.LabelControl2.Appearance.Options.UseFont = True
		Me.LabelControl2.Appearance.Options.UseForeColor = True
		Me.LabelControl2.Appearance.Options.UseTextOptions = True
		Me.LabelControl2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
		Me.LabelControl2.Location = New System.Drawing.Point(564, 5)
		Me.LabelControl2.Name = "LabelControl2"
		Me.LabelControl2.Size = New System.Drawing.Size(326, 96)
		Me.LabelControl2.TabIndex = 20
		Me.LabelControl2.Text = "Status:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C = Completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H = Hold" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "* Only" &
	" Hold bill are able to insert delivery fee record"
		'
		'btn_SaveRecord
		'
		Me.btn_SaveRecord.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btn_SaveRecord.Appearance.BackColor = System.Drawing.Color.SteelBlue
		Me.btn_SaveRecord.Appearance.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
		Me.btn_SaveRecord.Appearance.ForeColor = System.Drawing.Color.White
		Me.btn_SaveRecord.Appearance.Options.UseBackColor = True
		Me.btn_SaveRecord.Appearance.Options.UseFont = True
		Me.btn_SaveRecord.Appearance.Options.UseForeColor = True
		Me.btn_SaveRecord.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
		Me.btn_SaveRecord.Location = New System.Drawing.Point(412, 459)
		Me.btn_SaveRecord.Name = "btn_SaveRecord"
		Me.btn_SaveRecord.Size = New System.Drawing.Size(222, 40)
		Me.btn_SaveRecord.TabIndex = 18
		Me.btn_SaveRecord.Text = "Save"
		'
		'AcCSMTableAdapter
		'
		Me.AcCSMTableAdapter.ClearBeforeFill = True
		'
		'AcCSMAcCSDDocumentNoBindingSource
		'
		Me.AcCSMAcCSDDocumentNoBindingSource.DataMember = "AcCSM_AcCSD_DocumentNo"
		Me.AcCSMAcCSDDocumentNoBindingSource.DataSource = Me.AcCSM_CSD_Binding
		'
		'AcCSDTableAdapter
		'
		Me.AcCSDTableAdapter.ClearBeforeFill = True
		'
		'pnlTop
		'
		Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
		Me.pnlTop.Appearance.Options.UseBackColor = True
		Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.pnlTop.Controls.Add(Me.btnClose)
		Me.pnlTop.Controls.Add(Me.lblFormText)
		Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
		Me.pnlTop.Location = New System.Drawing.Point(0, 0)
		Me.pnlTop.Name = "pnlTop"
		Me.pnlTop.Size = New System.Drawing.Size(904, 80)
		Me.pnlTop.TabIndex = 73
		'
		'btnClose
		'
		Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
		Me.btnClose.Appearance.Options.UseFont = True
		Me.btnClose.Appearance.Options.UseForeColor = True
		Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
		Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
		Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
		Me.btnClose.Location = New System.Drawing.Point(829, 0)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
		Me.btnClose.Size = New System.Drawing.Size(75, 80)
		Me.btnClose.TabIndex = 1
		Me.btnClose.ToolTip = "Close (Esc)"
		'
		'lblFormText
		'
		Me.lblFormText.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
		Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
		Me.lblFormText.Appearance.Options.UseFont = True
		Me.lblFormText.Appearance.Options.UseForeColor = True
		Me.lblFormText.Location = New System.Drawing.Point(27, 27)
		Me.lblFormText.Name = "lblFormText"
		Me.lblFormText.Size = New System.Drawing.Size(325, 29)
		Me.lblFormText.TabIndex = 0
		Me.lblFormText.Text = "Insert Delivery Fee into Bill"
		'
		'frmPopupLalamoveInsertDeliveryFee
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.BackColor = System.Drawing.Color.GhostWhite
		Me.ClientSize = New System.Drawing.Size(904, 600)
		Me.Controls.Add(Me.PanelControl1)
		Me.Controls.Add(Me.pnlTop)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.MinimumSize = New System.Drawing.Size(904, 495)
		Me.Name = "frmPopupLalamoveInsertDeliveryFee"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Insert Delivery Fee into Bill"
		CType(Me.GV_AcCSD, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GC_OrderSelect, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.AcCSM_CSD_Binding, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.GV_AcCSM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl1.ResumeLayout(False)
		Me.PanelControl1.PerformLayout()
		CType(Me.AcCSMAcCSDDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlTop.ResumeLayout(False)
		Me.pnlTop.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
	Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
	Friend WithEvents btn_SaveRecord As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents GC_OrderSelect As DevExpress.XtraGrid.GridControl
	Friend WithEvents GV_AcCSM As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents LalamoveDS As LalamoveDataSet
	Friend WithEvents AcCSM_CSD_Binding As BindingSource
	Friend WithEvents GV_AcCSD As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents colItemNo As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colStockID As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colBarCode As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colStockDescription As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPrice As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colPriceWGST As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colDiscount1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colUomQty As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colCreateBy1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colCreateDate1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colUOM As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colMinPriceLogin As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colItemAmount As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colItemTotal As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colItemTotalWGST As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents AcCSMTableAdapter As LalamoveDataSetTableAdapters.AcCSMTableAdapter
	Friend WithEvents AcCSMAcCSDDocumentNoBindingSource As BindingSource
	Friend WithEvents AcCSDTableAdapter As LalamoveDataSetTableAdapters.AcCSDTableAdapter
	Friend WithEvents colDeliveryFee As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
	Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents lbl_TotalDeliveryFee As DevExpress.XtraEditors.LabelControl
	Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
	Friend WithEvents lbl_TotalQuotationFeeAmount As DevExpress.XtraEditors.LabelControl
	Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_DeliveryCostMarkedUp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_MarkUpLabel As DevExpress.XtraEditors.LabelControl
	Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
	Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
	Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
End Class
