<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPopUpOrderSelectionForDelivery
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
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.colEditBy1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUOM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinPriceLogin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountWGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotalWGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GC_OrderSelect = New DevExpress.XtraGrid.GridControl()
        Me.AcCSM_CSD_Binding = New System.Windows.Forms.BindingSource(Me.components)
        Me.LalamoveDS = New TouchFNB.LalamoveDataSet()
        Me.GV_AcCSM = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipVia = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAttention = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LalamoveDS_Selected = New TouchFNB.LalamoveDataSet()
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_ConfirmOrder = New DevExpress.XtraEditors.SimpleButton()
        Me.AcCSMTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.AcCSMTableAdapter()
        Me.AcCSMAcCSDDocumentNoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCSDTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.AcCSDTableAdapter()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC_OrderSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCSM_CSD_Binding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV_AcCSM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LalamoveDS_Selected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.AcCSMAcCSDDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemNo, Me.colStockID, Me.colBarCode, Me.colStockDescription, Me.colNotes, Me.colCost, Me.colPrice, Me.colPriceWGST, Me.colDiscount1, Me.colUomQty, Me.colCreateBy1, Me.colCreateDate1, Me.colEditBy1, Me.colEditDate1, Me.colUOM, Me.colMinPriceLogin, Me.colItemAmount, Me.colItemTotal, Me.colDiscountWGST, Me.colItemTotalWGST, Me.colStockDescription1})
        Me.GridView2.DetailHeight = 355
        Me.GridView2.GridControl = Me.GC_OrderSelect
        Me.GridView2.Name = "GridView2"
        Me.GridView2.ViewCaption = "Document Detail Item"
        '
        'colItemNo
        '
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.MinWidth = 19
        Me.colItemNo.Name = "colItemNo"
        Me.colItemNo.Visible = True
        Me.colItemNo.VisibleIndex = 0
        Me.colItemNo.Width = 53
        '
        'colStockID
        '
        Me.colStockID.FieldName = "StockID"
        Me.colStockID.MinWidth = 19
        Me.colStockID.Name = "colStockID"
        Me.colStockID.Visible = True
        Me.colStockID.VisibleIndex = 2
        Me.colStockID.Width = 55
        '
        'colBarCode
        '
        Me.colBarCode.FieldName = "BarCode"
        Me.colBarCode.MinWidth = 19
        Me.colBarCode.Name = "colBarCode"
        Me.colBarCode.Visible = True
        Me.colBarCode.VisibleIndex = 3
        Me.colBarCode.Width = 60
        '
        'colStockDescription
        '
        Me.colStockDescription.FieldName = "StockDescription"
        Me.colStockDescription.MinWidth = 19
        Me.colStockDescription.Name = "colStockDescription"
        Me.colStockDescription.Visible = True
        Me.colStockDescription.VisibleIndex = 1
        Me.colStockDescription.Width = 103
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.MinWidth = 19
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Width = 41
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.MinWidth = 19
        Me.colCost.Name = "colCost"
        Me.colCost.Width = 34
        '
        'colPrice
        '
        Me.colPrice.FieldName = "Price"
        Me.colPrice.MinWidth = 19
        Me.colPrice.Name = "colPrice"
        Me.colPrice.Width = 37
        '
        'colPriceWGST
        '
        Me.colPriceWGST.FieldName = "PriceWGST"
        Me.colPriceWGST.MinWidth = 19
        Me.colPriceWGST.Name = "colPriceWGST"
        '
        'colDiscount1
        '
        Me.colDiscount1.FieldName = "Discount"
        Me.colDiscount1.MinWidth = 19
        Me.colDiscount1.Name = "colDiscount1"
        Me.colDiscount1.Width = 56
        '
        'colUomQty
        '
        Me.colUomQty.FieldName = "UomQty"
        Me.colUomQty.MinWidth = 19
        Me.colUomQty.Name = "colUomQty"
        Me.colUomQty.Visible = True
        Me.colUomQty.VisibleIndex = 4
        Me.colUomQty.Width = 57
        '
        'colCreateBy1
        '
        Me.colCreateBy1.FieldName = "CreateBy"
        Me.colCreateBy1.MinWidth = 19
        Me.colCreateBy1.Name = "colCreateBy1"
        Me.colCreateBy1.Width = 63
        '
        'colCreateDate1
        '
        Me.colCreateDate1.FieldName = "CreateDate"
        Me.colCreateDate1.MinWidth = 19
        Me.colCreateDate1.Name = "colCreateDate1"
        '
        'colEditBy1
        '
        Me.colEditBy1.FieldName = "EditBy"
        Me.colEditBy1.MinWidth = 19
        Me.colEditBy1.Name = "colEditBy1"
        Me.colEditBy1.Width = 46
        '
        'colEditDate1
        '
        Me.colEditDate1.FieldName = "EditDate"
        Me.colEditDate1.MinWidth = 19
        Me.colEditDate1.Name = "colEditDate1"
        Me.colEditDate1.Width = 59
        '
        'colUOM
        '
        Me.colUOM.FieldName = "UOM"
        Me.colUOM.MinWidth = 19
        Me.colUOM.Name = "colUOM"
        Me.colUOM.Width = 37
        '
        'colMinPriceLogin
        '
        Me.colMinPriceLogin.FieldName = "MinPriceLogin"
        Me.colMinPriceLogin.MinWidth = 19
        Me.colMinPriceLogin.Name = "colMinPriceLogin"
        Me.colMinPriceLogin.Width = 91
        '
        'colItemAmount
        '
        Me.colItemAmount.FieldName = "ItemAmount"
        Me.colItemAmount.MinWidth = 19
        Me.colItemAmount.Name = "colItemAmount"
        Me.colItemAmount.Width = 80
        '
        'colItemTotal
        '
        Me.colItemTotal.FieldName = "ItemTotal"
        Me.colItemTotal.MinWidth = 19
        Me.colItemTotal.Name = "colItemTotal"
        Me.colItemTotal.Width = 70
        '
        'colDiscountWGST
        '
        Me.colDiscountWGST.FieldName = "DiscountWGST"
        Me.colDiscountWGST.MinWidth = 19
        Me.colDiscountWGST.Name = "colDiscountWGST"
        Me.colDiscountWGST.Width = 94
        '
        'colItemTotalWGST
        '
        Me.colItemTotalWGST.FieldName = "ItemTotalWGST"
        Me.colItemTotalWGST.MinWidth = 19
        Me.colItemTotalWGST.Name = "colItemTotalWGST"
        Me.colItemTotalWGST.Visible = True
        Me.colItemTotalWGST.VisibleIndex = 5
        Me.colItemTotalWGST.Width = 104
        '
        'colStockDescription1
        '
        Me.colStockDescription1.FieldName = "StockDescription1"
        Me.colStockDescription1.MinWidth = 19
        Me.colStockDescription1.Name = "colStockDescription1"
        Me.colStockDescription1.Width = 109
        '
        'GC_OrderSelect
        '
        Me.GC_OrderSelect.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GC_OrderSelect.DataMember = Nothing
        Me.GC_OrderSelect.DataSource = Me.AcCSM_CSD_Binding
        GridLevelNode1.LevelTemplate = Me.GridView2
        GridLevelNode1.RelationName = "AcCSM_AcCSD_DocumentNo"
        Me.GC_OrderSelect.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GC_OrderSelect.Location = New System.Drawing.Point(11, 42)
        Me.GC_OrderSelect.MainView = Me.GV_AcCSM
        Me.GC_OrderSelect.Name = "GC_OrderSelect"
        Me.GC_OrderSelect.Size = New System.Drawing.Size(883, 369)
        Me.GC_OrderSelect.TabIndex = 19
        Me.GC_OrderSelect.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV_AcCSM, Me.GridView2})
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
        Me.GV_AcCSM.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV_AcCSM.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV_AcCSM.Appearance.Row.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV_AcCSM.Appearance.Row.Options.UseFont = True
        Me.GV_AcCSM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colCardID, Me.colStatus, Me.colDocumentTime, Me.colShipVia, Me.colShipAttention, Me.colShipAddress1, Me.colShipAddress2, Me.colShipAddress3, Me.colShipAddress4, Me.colShipTel1, Me.colShipTel2, Me.colAmount, Me.colRemark})
        Me.GV_AcCSM.DetailHeight = 355
        Me.GV_AcCSM.GridControl = Me.GC_OrderSelect
        Me.GV_AcCSM.Name = "GV_AcCSM"
        Me.GV_AcCSM.OptionsSelection.MultiSelect = True
        Me.GV_AcCSM.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GV_AcCSM.OptionsView.ShowGroupPanel = False
        Me.GV_AcCSM.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDocumentTime, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.MinWidth = 19
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 1
        Me.colDocumentNo.Width = 229
        '
        'colCardID
        '
        Me.colCardID.FieldName = "CardID"
        Me.colCardID.MinWidth = 19
        Me.colCardID.Name = "colCardID"
        Me.colCardID.Width = 110
        '
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.MinWidth = 23
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 3
        Me.colStatus.Width = 87
        '
        'colDocumentTime
        '
        Me.colDocumentTime.DisplayFormat.FormatString = "G"
        Me.colDocumentTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDocumentTime.FieldName = "DocumentTime"
        Me.colDocumentTime.MinWidth = 23
        Me.colDocumentTime.Name = "colDocumentTime"
        Me.colDocumentTime.Visible = True
        Me.colDocumentTime.VisibleIndex = 2
        Me.colDocumentTime.Width = 153
        '
        'colShipVia
        '
        Me.colShipVia.FieldName = "ShipVia"
        Me.colShipVia.MinWidth = 19
        Me.colShipVia.Name = "colShipVia"
        Me.colShipVia.Width = 67
        '
        'colShipAttention
        '
        Me.colShipAttention.FieldName = "ShipAttention"
        Me.colShipAttention.MinWidth = 19
        Me.colShipAttention.Name = "colShipAttention"
        Me.colShipAttention.Width = 98
        '
        'colShipAddress1
        '
        Me.colShipAddress1.FieldName = "ShipAddress1"
        Me.colShipAddress1.MinWidth = 19
        Me.colShipAddress1.Name = "colShipAddress1"
        Me.colShipAddress1.Visible = True
        Me.colShipAddress1.VisibleIndex = 4
        Me.colShipAddress1.Width = 175
        '
        'colShipAddress2
        '
        Me.colShipAddress2.FieldName = "ShipAddress2"
        Me.colShipAddress2.MinWidth = 19
        Me.colShipAddress2.Name = "colShipAddress2"
        Me.colShipAddress2.Visible = True
        Me.colShipAddress2.VisibleIndex = 5
        Me.colShipAddress2.Width = 175
        '
        'colShipAddress3
        '
        Me.colShipAddress3.FieldName = "ShipAddress3"
        Me.colShipAddress3.MinWidth = 19
        Me.colShipAddress3.Name = "colShipAddress3"
        Me.colShipAddress3.Width = 175
        '
        'colShipAddress4
        '
        Me.colShipAddress4.FieldName = "ShipAddress4"
        Me.colShipAddress4.MinWidth = 19
        Me.colShipAddress4.Name = "colShipAddress4"
        Me.colShipAddress4.Width = 175
        '
        'colShipTel1
        '
        Me.colShipTel1.FieldName = "ShipTel1"
        Me.colShipTel1.MinWidth = 19
        Me.colShipTel1.Name = "colShipTel1"
        Me.colShipTel1.Visible = True
        Me.colShipTel1.VisibleIndex = 6
        Me.colShipTel1.Width = 127
        '
        'colShipTel2
        '
        Me.colShipTel2.FieldName = "ShipTel2"
        Me.colShipTel2.MinWidth = 19
        Me.colShipTel2.Name = "colShipTel2"
        Me.colShipTel2.Width = 74
        '
        'colAmount
        '
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.MinWidth = 19
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 7
        Me.colAmount.Width = 140
        '
        'colRemark
        '
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.MinWidth = 19
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Width = 65
        '
        'LalamoveDS_Selected
        '
        Me.LalamoveDS_Selected.DataSetName = "LalamoveDS_Selected"
        Me.LalamoveDS_Selected.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.btnCancel.Location = New System.Drawing.Point(616, 435)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(278, 50)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'PanelControl1
        '
        Me.PanelControl1.AllowTouchScroll = True
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.AutoSize = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.GC_OrderSelect)
        Me.PanelControl1.Controls.Add(Me.btn_ConfirmOrder)
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(904, 496)
        Me.PanelControl1.TabIndex = 17
        '
        'btn_ConfirmOrder
        '
        Me.btn_ConfirmOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_ConfirmOrder.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_ConfirmOrder.Appearance.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btn_ConfirmOrder.Appearance.ForeColor = System.Drawing.Color.White
        Me.btn_ConfirmOrder.Appearance.Options.UseBackColor = True
        Me.btn_ConfirmOrder.Appearance.Options.UseFont = True
        Me.btn_ConfirmOrder.Appearance.Options.UseForeColor = True
        Me.btn_ConfirmOrder.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btn_ConfirmOrder.Location = New System.Drawing.Point(332, 435)
        Me.btn_ConfirmOrder.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btn_ConfirmOrder.Name = "btn_ConfirmOrder"
        Me.btn_ConfirmOrder.Size = New System.Drawing.Size(278, 50)
        Me.btn_ConfirmOrder.TabIndex = 18
        Me.btn_ConfirmOrder.Text = "Confirm"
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
        Me.btnClose.Visible = False
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(27, 27)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(147, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Select Order"
        '
        'frmPopUpOrderSelectionForDelivery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(888, 537)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(904, 576)
        Me.Name = "frmPopUpOrderSelectionForDelivery"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOnlineOrderPopup"
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC_OrderSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCSM_CSD_Binding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV_AcCSM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LalamoveDS_Selected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.AcCSMAcCSDDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_ConfirmOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GC_OrderSelect As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV_AcCSM As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LalamoveDS As TouchFNB.LalamoveDataSet
    Friend WithEvents AcCSM_CSD_Binding As System.Windows.Forms.BindingSource
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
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
    Friend WithEvents colEditBy1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditDate1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUOM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinPriceLogin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscountWGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemTotalWGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockDescription1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipVia As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAttention As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipTel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipTel2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AcCSMTableAdapter As TouchFNB.LalamoveDataSetTableAdapters.AcCSMTableAdapter
    Friend WithEvents AcCSMAcCSDDocumentNoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcCSDTableAdapter As TouchFNB.LalamoveDataSetTableAdapters.AcCSDTableAdapter
    Friend WithEvents LalamoveDS_Selected As TouchFNB.LalamoveDataSet
    Friend WithEvents colDocumentTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
End Class
