<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBarcodeLabel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBarcodeLabel))
        Me.rptCashSales = New Stimulsoft.Report.StiReport()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PanelRight = New System.Windows.Forms.Panel()
        Me.dsSearchItem = New System.Data.DataSet()
        Me.dtSearchItem = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.bsSearchItem = New System.Windows.Forms.BindingSource(Me.components)
        Me.cms_gvMaster = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveMasterLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreMasterDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.FnbDataSet = New TouchFNB.FNBDataSet()
        Me.PanelLeft = New System.Windows.Forms.Panel()
        Me.btnStaStockID = New DevExpress.XtraEditors.ButtonEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnEndStockID = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaBarcode = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndBarcode = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnStaBrand = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaGroup = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaCategory = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaColour = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaSize = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndBrand = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndGroup = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndCategory = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndColour = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndSize = New DevExpress.XtraEditors.ButtonEdit()
        Me.PanelFilter = New System.Windows.Forms.Panel()
        Me.chkStockActive = New DevExpress.XtraEditors.CheckEdit()
        Me.btnMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPlus = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNoOfCopies = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.btnDesign = New System.Windows.Forms.ToolStripButton()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.dsSearchItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSearchItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSearchItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvMaster.SuspendLayout()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaStockID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.btnEndStockID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFilter.SuspendLayout()
        CType(Me.chkStockActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoOfCopies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'rptCashSales
        '
        Me.rptCashSales.CookieContainer = Nothing
        Me.rptCashSales.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptCashSales.Key = "89db7f62fc434725a0a9212617140736"
        Me.rptCashSales.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptCashSales.ReportAlias = "Report"
        Me.rptCashSales.ReportGuid = "fbffe12fa4324c9b8e7ece6fb31e0ff5"
        Me.rptCashSales.ReportName = "Report"
        Me.rptCashSales.ReportSource = resources.GetString("rptCashSales.ReportSource")
        Me.rptCashSales.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptCashSales.SaveReportInResources = False
        Me.rptCashSales.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.rptCashSales.UseProgressInThread = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 657)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 111)
        Me.Panel2.TabIndex = 20
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDesign, Me.btnPreview, Me.btnPrint})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(820, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(204, 111)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "Terminal Setting"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PanelRight
        '
        Me.PanelRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.PanelRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelRight.Location = New System.Drawing.Point(894, 80)
        Me.PanelRight.Name = "PanelRight"
        Me.PanelRight.Size = New System.Drawing.Size(130, 577)
        Me.PanelRight.TabIndex = 22
        '
        'dsSearchItem
        '
        Me.dsSearchItem.DataSetName = "dsSearchItem"
        Me.dsSearchItem.Tables.AddRange(New System.Data.DataTable() {Me.dtSearchItem})
        '
        'dtSearchItem
        '
        Me.dtSearchItem.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17})
        Me.dtSearchItem.TableName = "SearchItem"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "Receipt No"
        Me.DataColumn1.ColumnName = "ReceiptNo"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "Date"
        Me.DataColumn2.DataType = GetType(Date)
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Card ID"
        Me.DataColumn3.ColumnName = "CardId"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "Total"
        Me.DataColumn4.DataType = GetType(Decimal)
        Me.DataColumn4.DefaultValue = New Decimal(New Integer() {0, 0, 0, 131072})
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Deposit"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "Remark"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Hold Receipt"
        Me.DataColumn7.ColumnName = "HoldReceipt"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Table No"
        Me.DataColumn8.ColumnName = "TableNo"
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Create By"
        Me.DataColumn9.ColumnName = "CreateBy"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Sales Person"
        Me.DataColumn10.ColumnName = "SalesPerson"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "InCard No"
        Me.DataColumn11.ColumnName = "InCardNo"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "InCard Sale Approval No"
        Me.DataColumn12.ColumnName = "InCardSaleApprovalNo"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "DocumentTime"
        Me.DataColumn13.ColumnName = "DocumentTime"
        Me.DataColumn13.DataType = GetType(Date)
        '
        'DataColumn14
        '
        Me.DataColumn14.Caption = "CustomerName"
        Me.DataColumn14.ColumnName = "CustomerName"
        '
        'DataColumn15
        '
        Me.DataColumn15.Caption = "RefundReceiptNo"
        Me.DataColumn15.ColumnName = "RefundReceiptNo"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "IncardRemark1"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "IncardRemark2"
        '
        'bsSearchItem
        '
        Me.bsSearchItem.DataMember = "SearchItem"
        Me.bsSearchItem.DataSource = Me.dsSearchItem
        '
        'cms_gvMaster
        '
        Me.cms_gvMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveMasterLayout, Me.btnRestoreMasterDefault})
        Me.cms_gvMaster.Name = "cmsGrid"
        Me.cms_gvMaster.Size = New System.Drawing.Size(194, 48)
        '
        'btnSaveMasterLayout
        '
        Me.btnSaveMasterLayout.Name = "btnSaveMasterLayout"
        Me.btnSaveMasterLayout.Size = New System.Drawing.Size(193, 22)
        Me.btnSaveMasterLayout.Text = "Save Layout"
        '
        'btnRestoreMasterDefault
        '
        Me.btnRestoreMasterDefault.Name = "btnRestoreMasterDefault"
        Me.btnRestoreMasterDefault.Size = New System.Drawing.Size(193, 22)
        Me.btnRestoreMasterDefault.Text = "Restore Default Layout"
        '
        'FnbDataSet
        '
        Me.FnbDataSet.DataSetName = "FNBDataSet"
        Me.FnbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelLeft
        '
        Me.PanelLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.PanelLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelLeft.Location = New System.Drawing.Point(0, 80)
        Me.PanelLeft.Name = "PanelLeft"
        Me.PanelLeft.Size = New System.Drawing.Size(130, 577)
        Me.PanelLeft.TabIndex = 23
        '
        'btnStaStockID
        '
        Me.btnStaStockID.Location = New System.Drawing.Point(213, 34)
        Me.btnStaStockID.Name = "btnStaStockID"
        Me.btnStaStockID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnStaStockID.Properties.Appearance.Options.UseFont = True
        Me.btnStaStockID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaStockID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaStockID.Size = New System.Drawing.Size(220, 26)
        Me.btnStaStockID.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.95588!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.977945!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.90334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.16283!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStaStockID, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEndStockID, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStaBarcode, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEndBarcode, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl7, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl8, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl9, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl10, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStaBrand, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStaGroup, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStaCategory, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStaColour, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStaSize, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEndBrand, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEndGroup, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEndCategory, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEndColour, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEndSize, 3, 7)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(21, 23)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(706, 381)
        Me.TableLayoutPanel1.TabIndex = 26
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(459, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(19, 19)
        Me.LabelControl3.TabIndex = 30
        Me.LabelControl3.Text = "To"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(213, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 19)
        Me.LabelControl2.TabIndex = 29
        Me.LabelControl2.Text = "From"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(3, 34)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(55, 19)
        Me.LabelControl1.TabIndex = 27
        Me.LabelControl1.Text = "StockID"
        '
        'btnEndStockID
        '
        Me.btnEndStockID.Location = New System.Drawing.Point(459, 34)
        Me.btnEndStockID.Name = "btnEndStockID"
        Me.btnEndStockID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndStockID.Properties.Appearance.Options.UseFont = True
        Me.btnEndStockID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndStockID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndStockID.Size = New System.Drawing.Size(225, 26)
        Me.btnEndStockID.TabIndex = 2
        '
        'btnStaBarcode
        '
        Me.btnStaBarcode.Location = New System.Drawing.Point(213, 84)
        Me.btnStaBarcode.Name = "btnStaBarcode"
        Me.btnStaBarcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnStaBarcode.Properties.Appearance.Options.UseFont = True
        Me.btnStaBarcode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaBarcode.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaBarcode.Size = New System.Drawing.Size(220, 26)
        Me.btnStaBarcode.TabIndex = 3
        '
        'btnEndBarcode
        '
        Me.btnEndBarcode.Location = New System.Drawing.Point(459, 84)
        Me.btnEndBarcode.Name = "btnEndBarcode"
        Me.btnEndBarcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndBarcode.Properties.Appearance.Options.UseFont = True
        Me.btnEndBarcode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndBarcode.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndBarcode.Size = New System.Drawing.Size(225, 26)
        Me.btnEndBarcode.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(3, 84)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(56, 19)
        Me.LabelControl4.TabIndex = 31
        Me.LabelControl4.Text = "Barcode"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(3, 134)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(41, 19)
        Me.LabelControl6.TabIndex = 34
        Me.LabelControl6.Text = "Brand"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(3, 184)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(44, 19)
        Me.LabelControl7.TabIndex = 35
        Me.LabelControl7.Text = "Group"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(3, 234)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(63, 19)
        Me.LabelControl8.TabIndex = 36
        Me.LabelControl8.Text = "Category"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(3, 284)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(47, 19)
        Me.LabelControl9.TabIndex = 37
        Me.LabelControl9.Text = "Colour"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(3, 334)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(28, 19)
        Me.LabelControl10.TabIndex = 38
        Me.LabelControl10.Text = "Size"
        '
        'btnStaBrand
        '
        Me.btnStaBrand.Location = New System.Drawing.Point(213, 134)
        Me.btnStaBrand.Name = "btnStaBrand"
        Me.btnStaBrand.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnStaBrand.Properties.Appearance.Options.UseFont = True
        Me.btnStaBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaBrand.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaBrand.Size = New System.Drawing.Size(220, 26)
        Me.btnStaBrand.TabIndex = 5
        '
        'btnStaGroup
        '
        Me.btnStaGroup.Location = New System.Drawing.Point(213, 184)
        Me.btnStaGroup.Name = "btnStaGroup"
        Me.btnStaGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnStaGroup.Properties.Appearance.Options.UseFont = True
        Me.btnStaGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaGroup.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaGroup.Size = New System.Drawing.Size(220, 26)
        Me.btnStaGroup.TabIndex = 7
        '
        'btnStaCategory
        '
        Me.btnStaCategory.Location = New System.Drawing.Point(213, 234)
        Me.btnStaCategory.Name = "btnStaCategory"
        Me.btnStaCategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnStaCategory.Properties.Appearance.Options.UseFont = True
        Me.btnStaCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaCategory.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaCategory.Size = New System.Drawing.Size(220, 26)
        Me.btnStaCategory.TabIndex = 9
        '
        'btnStaColour
        '
        Me.btnStaColour.Location = New System.Drawing.Point(213, 284)
        Me.btnStaColour.Name = "btnStaColour"
        Me.btnStaColour.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnStaColour.Properties.Appearance.Options.UseFont = True
        Me.btnStaColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaColour.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaColour.Size = New System.Drawing.Size(220, 26)
        Me.btnStaColour.TabIndex = 11
        '
        'btnStaSize
        '
        Me.btnStaSize.Location = New System.Drawing.Point(213, 334)
        Me.btnStaSize.Name = "btnStaSize"
        Me.btnStaSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnStaSize.Properties.Appearance.Options.UseFont = True
        Me.btnStaSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaSize.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaSize.Size = New System.Drawing.Size(220, 26)
        Me.btnStaSize.TabIndex = 13
        '
        'btnEndBrand
        '
        Me.btnEndBrand.Location = New System.Drawing.Point(459, 134)
        Me.btnEndBrand.Name = "btnEndBrand"
        Me.btnEndBrand.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndBrand.Properties.Appearance.Options.UseFont = True
        Me.btnEndBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndBrand.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndBrand.Size = New System.Drawing.Size(225, 26)
        Me.btnEndBrand.TabIndex = 6
        '
        'btnEndGroup
        '
        Me.btnEndGroup.Location = New System.Drawing.Point(459, 184)
        Me.btnEndGroup.Name = "btnEndGroup"
        Me.btnEndGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndGroup.Properties.Appearance.Options.UseFont = True
        Me.btnEndGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndGroup.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndGroup.Size = New System.Drawing.Size(225, 26)
        Me.btnEndGroup.TabIndex = 8
        '
        'btnEndCategory
        '
        Me.btnEndCategory.Location = New System.Drawing.Point(459, 234)
        Me.btnEndCategory.Name = "btnEndCategory"
        Me.btnEndCategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndCategory.Properties.Appearance.Options.UseFont = True
        Me.btnEndCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndCategory.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndCategory.Size = New System.Drawing.Size(225, 26)
        Me.btnEndCategory.TabIndex = 10
        '
        'btnEndColour
        '
        Me.btnEndColour.Location = New System.Drawing.Point(459, 284)
        Me.btnEndColour.Name = "btnEndColour"
        Me.btnEndColour.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndColour.Properties.Appearance.Options.UseFont = True
        Me.btnEndColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndColour.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndColour.Size = New System.Drawing.Size(225, 26)
        Me.btnEndColour.TabIndex = 12
        '
        'btnEndSize
        '
        Me.btnEndSize.Location = New System.Drawing.Point(459, 334)
        Me.btnEndSize.Name = "btnEndSize"
        Me.btnEndSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnEndSize.Properties.Appearance.Options.UseFont = True
        Me.btnEndSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndSize.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndSize.Size = New System.Drawing.Size(225, 26)
        Me.btnEndSize.TabIndex = 14
        '
        'PanelFilter
        '
        Me.PanelFilter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelFilter.Controls.Add(Me.chkStockActive)
        Me.PanelFilter.Controls.Add(Me.btnMinus)
        Me.PanelFilter.Controls.Add(Me.btnPlus)
        Me.PanelFilter.Controls.Add(Me.txtNoOfCopies)
        Me.PanelFilter.Controls.Add(Me.TableLayoutPanel1)
        Me.PanelFilter.Controls.Add(Me.LabelControl5)
        Me.PanelFilter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFilter.Location = New System.Drawing.Point(130, 80)
        Me.PanelFilter.Name = "PanelFilter"
        Me.PanelFilter.Size = New System.Drawing.Size(764, 577)
        Me.PanelFilter.TabIndex = 0
        '
        'chkStockActive
        '
        Me.chkStockActive.EditValue = True
        Me.chkStockActive.Location = New System.Drawing.Point(22, 406)
        Me.chkStockActive.Name = "chkStockActive"
        Me.chkStockActive.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkStockActive.Properties.Appearance.Options.UseFont = True
        Me.chkStockActive.Properties.Caption = "Active Stock Item Only"
        Me.chkStockActive.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkStockActive.Size = New System.Drawing.Size(186, 23)
        Me.chkStockActive.TabIndex = 15
        '
        'btnMinus
        '
        Me.btnMinus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnMinus.Appearance.Options.UseFont = True
        Me.btnMinus.Location = New System.Drawing.Point(252, 445)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(60, 27)
        Me.btnMinus.TabIndex = 16
        Me.btnMinus.Text = "-"
        '
        'btnPlus
        '
        Me.btnPlus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.btnPlus.Appearance.Options.UseFont = True
        Me.btnPlus.Location = New System.Drawing.Point(414, 445)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(60, 27)
        Me.btnPlus.TabIndex = 18
        Me.btnPlus.Text = "+"
        '
        'txtNoOfCopies
        '
        Me.txtNoOfCopies.EditValue = "1"
        Me.txtNoOfCopies.Location = New System.Drawing.Point(318, 446)
        Me.txtNoOfCopies.Name = "txtNoOfCopies"
        Me.txtNoOfCopies.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtNoOfCopies.Properties.Appearance.Options.UseFont = True
        Me.txtNoOfCopies.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNoOfCopies.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNoOfCopies.Properties.MaxLength = 7
        Me.txtNoOfCopies.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNoOfCopies.Size = New System.Drawing.Size(90, 26)
        Me.txtNoOfCopies.TabIndex = 17
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(24, 446)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(128, 19)
        Me.LabelControl5.TabIndex = 35
        Me.LabelControl5.Text = "Number of Copies"
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnKeyboard)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 80)
        Me.pnlTop.TabIndex = 71
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("LabelControl11.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(871, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 98
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 1
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(25, 22)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(233, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Print Barcode Label"
        '
        'btnDesign
        '
        Me.btnDesign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnDesign.Image = CType(resources.GetObject("btnDesign.Image"), System.Drawing.Image)
        Me.btnDesign.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDesign.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnDesign.Size = New System.Drawing.Size(67, 108)
        Me.btnDesign.Text = "&Design"
        Me.btnDesign.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnPreview
        '
        Me.btnPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnPreview.Size = New System.Drawing.Size(67, 108)
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPreview.ToolTipText = "Preview (F8)"
        '
        'btnPrint
        '
        Me.btnPrint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnPrint.Size = New System.Drawing.Size(67, 108)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.ToolTipText = "Print (F6)"
        '
        'frmBarcodeLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PanelFilter)
        Me.Controls.Add(Me.PanelLeft)
        Me.Controls.Add(Me.PanelRight)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmBarcodeLabel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmReprintReceipt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.dsSearchItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSearchItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSearchItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvMaster.ResumeLayout(False)
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaStockID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.btnEndStockID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFilter.ResumeLayout(False)
        Me.PanelFilter.PerformLayout()
        CType(Me.chkStockActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoOfCopies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptCashSales As Stimulsoft.Report.StiReport
    Friend WithEvents Panel2 As Panel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PanelRight As Panel
    Friend WithEvents dsSearchItem As DataSet
    Friend WithEvents dtSearchItem As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents DataColumn5 As DataColumn
    Friend WithEvents DataColumn6 As DataColumn
    Friend WithEvents DataColumn7 As DataColumn
    Friend WithEvents DataColumn8 As DataColumn
    Friend WithEvents DataColumn9 As DataColumn
    Friend WithEvents DataColumn10 As DataColumn
    Friend WithEvents DataColumn11 As DataColumn
    Friend WithEvents DataColumn12 As DataColumn
    Friend WithEvents bsSearchItem As BindingSource
    Friend WithEvents cms_gvMaster As ContextMenuStrip
    Friend WithEvents btnSaveMasterLayout As ToolStripMenuItem
    Friend WithEvents btnRestoreMasterDefault As ToolStripMenuItem
    Friend WithEvents FnbDataSet As FNBDataSet
    Friend WithEvents DataColumn13 As DataColumn
    Friend WithEvents DataColumn14 As DataColumn
    Friend WithEvents DataColumn15 As DataColumn
    Friend WithEvents DataColumn16 As DataColumn
    Friend WithEvents DataColumn17 As DataColumn
    Friend WithEvents PanelLeft As Panel
    Friend WithEvents btnStaStockID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEndStockID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelFilter As Panel
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnStaBarcode As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndBarcode As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtNoOfCopies As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMinus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPlus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnStaBrand As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnStaGroup As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnStaCategory As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnStaColour As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnStaSize As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndBrand As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndGroup As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndCategory As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndColour As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndSize As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents chkStockActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDesign As ToolStripButton
    Friend WithEvents btnPreview As ToolStripButton
    Friend WithEvents btnPrint As ToolStripButton
End Class
