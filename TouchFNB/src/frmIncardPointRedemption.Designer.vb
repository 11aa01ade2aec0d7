Partial Class frmIncardPointRedemption
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncardPointRedemption))
        Me.GrdDetail = New DevExpress.XtraGrid.GridControl()
        Me.AcMemberPointRedemptionDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.gvRedemption = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnStockCode = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colItemDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtQty = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colPoint = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointCalc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockUOMID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockIsSerialNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboStockCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RedeemStockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.AcMemberPointRedemptionMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcSmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgBrowse = New DevExpress.XtraGrid.GridControl()
        Me.gvHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bnHistory = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnFirst = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.btnLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cboRecord = New System.Windows.Forms.ToolStripComboBox()
        Me.btnGenerate = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnRedeemOTP = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesign = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegisterNow = New DevExpress.XtraEditors.SimpleButton()
        Me.MemberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCardTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcCardTableAdapter()
        Me.MemberTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.MemberTableAdapter()
        Me.AcSmTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcSmTableAdapter()
        Me.AcMemberPointRedemptionDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcMemberPointRedemptionDTableAdapter()
        Me.RedeemStockTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.RedeemStockTableAdapter()
        Me.AcMemberPointRedemptionMTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcMemberPointRedemptionMTableAdapter()
        Me.StiReport1 = New Stimulsoft.Report.StiReport()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlCenter = New DevExpress.XtraEditors.PanelControl()
        Me.tc = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpView = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.pnlViewLeft = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.txtIncardNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtCounter = New DevExpress.XtraEditors.TextEdit()
        Me.txtDocumentDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtDocumentNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblBalancePoint = New DevExpress.XtraEditors.LabelControl()
        Me.cboSalesPerson = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblName = New DevExpress.XtraEditors.TextEdit()
        Me.lblAvailablePoint = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.xtpOHR = New DevExpress.XtraTab.XtraTabPage()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.GrdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcMemberPointRedemptionDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRedemption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStockCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStockCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedeemStockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcMemberPointRedemptionMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnHistory.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.MemberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCenter.SuspendLayout()
        CType(Me.tc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tc.SuspendLayout()
        Me.xtpView.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.pnlViewLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlViewLeft.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.txtIncardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSalesPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpOHR.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(211, 369)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(125, 24)
        Label7.TabIndex = 40
        Label7.Text = "Balance Point"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(19, 369)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(133, 24)
        Label8.TabIndex = 30
        Label8.Text = "Available Point"
        '
        'GrdDetail
        '
        Me.GrdDetail.DataSource = Me.AcMemberPointRedemptionDBindingSource
        Me.GrdDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdDetail.EmbeddedNavigator.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdDetail.EmbeddedNavigator.Appearance.Options.UseFont = True
        Me.GrdDetail.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GrdDetail.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GrdDetail.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GrdDetail.Location = New System.Drawing.Point(445, 0)
        Me.GrdDetail.MainView = Me.gvRedemption
        Me.GrdDetail.Name = "GrdDetail"
        Me.GrdDetail.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboStockCode, Me.txtQty, Me.btnStockCode})
        Me.GrdDetail.Size = New System.Drawing.Size(561, 499)
        Me.GrdDetail.TabIndex = 30
        Me.GrdDetail.UseEmbeddedNavigator = True
        Me.GrdDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRedemption})
        '
        'AcMemberPointRedemptionDBindingSource
        '
        Me.AcMemberPointRedemptionDBindingSource.DataMember = "AcMemberPointRedemptionD"
        Me.AcMemberPointRedemptionDBindingSource.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvRedemption
        '
        Me.gvRedemption.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRedemption.Appearance.Empty.Options.UseFont = True
        Me.gvRedemption.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRedemption.Appearance.FocusedRow.Options.UseFont = True
        Me.gvRedemption.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRedemption.Appearance.Row.Options.UseFont = True
        Me.gvRedemption.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemNo, Me.colStockBarcode, Me.colItemDescription, Me.colItemQuantity, Me.colPoint, Me.colPointCalc, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colStamp, Me.colAcStockID, Me.colAcStockUOMID, Me.colStockIsSerialNumber})
        Me.gvRedemption.DetailHeight = 284
        Me.gvRedemption.GridControl = Me.GrdDetail
        Me.gvRedemption.Name = "gvRedemption"
        Me.gvRedemption.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvRedemption.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvRedemption.OptionsCustomization.AllowGroup = False
        Me.gvRedemption.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvRedemption.OptionsView.EnableAppearanceEvenRow = True
        Me.gvRedemption.OptionsView.EnableAppearanceOddRow = True
        Me.gvRedemption.OptionsView.ShowGroupPanel = False
        '
        'colItemNo
        '
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.MinWidth = 15
        Me.colItemNo.Name = "colItemNo"
        Me.colItemNo.OptionsColumn.ReadOnly = True
        Me.colItemNo.Width = 48
        '
        'colStockBarcode
        '
        Me.colStockBarcode.ColumnEdit = Me.btnStockCode
        Me.colStockBarcode.FieldName = "StockBarcode"
        Me.colStockBarcode.MinWidth = 15
        Me.colStockBarcode.Name = "colStockBarcode"
        Me.colStockBarcode.Visible = True
        Me.colStockBarcode.VisibleIndex = 0
        Me.colStockBarcode.Width = 163
        '
        'btnStockCode
        '
        Me.btnStockCode.AutoHeight = False
        Me.btnStockCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStockCode.Name = "btnStockCode"
        '
        'colItemDescription
        '
        Me.colItemDescription.FieldName = "ItemDescription"
        Me.colItemDescription.MinWidth = 15
        Me.colItemDescription.Name = "colItemDescription"
        Me.colItemDescription.OptionsColumn.ReadOnly = True
        Me.colItemDescription.Visible = True
        Me.colItemDescription.VisibleIndex = 1
        Me.colItemDescription.Width = 207
        '
        'colItemQuantity
        '
        Me.colItemQuantity.Caption = "Redeem Quantity"
        Me.colItemQuantity.ColumnEdit = Me.txtQty
        Me.colItemQuantity.CustomizationCaption = "Redeem Quantity"
        Me.colItemQuantity.FieldName = "ItemQuantity"
        Me.colItemQuantity.MinWidth = 15
        Me.colItemQuantity.Name = "colItemQuantity"
        Me.colItemQuantity.Visible = True
        Me.colItemQuantity.VisibleIndex = 2
        Me.colItemQuantity.Width = 82
        '
        'txtQty
        '
        Me.txtQty.AutoHeight = False
        Me.txtQty.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtQty.Name = "txtQty"
        '
        'colPoint
        '
        Me.colPoint.Caption = "Redeem Point"
        Me.colPoint.CustomizationCaption = "Redeem Point"
        Me.colPoint.FieldName = "Point"
        Me.colPoint.MinWidth = 15
        Me.colPoint.Name = "colPoint"
        Me.colPoint.OptionsColumn.ReadOnly = True
        Me.colPoint.Visible = True
        Me.colPoint.VisibleIndex = 3
        Me.colPoint.Width = 76
        '
        'colPointCalc
        '
        Me.colPointCalc.Caption = "Total Redeem Point"
        Me.colPointCalc.CustomizationCaption = "Total Redeem Point"
        Me.colPointCalc.FieldName = "PointCalc"
        Me.colPointCalc.MinWidth = 15
        Me.colPointCalc.Name = "colPointCalc"
        Me.colPointCalc.OptionsColumn.ReadOnly = True
        Me.colPointCalc.Visible = True
        Me.colPointCalc.VisibleIndex = 4
        Me.colPointCalc.Width = 139
        '
        'colCreateBy
        '
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.MinWidth = 15
        Me.colCreateBy.Name = "colCreateBy"
        Me.colCreateBy.OptionsColumn.ReadOnly = True
        Me.colCreateBy.Width = 56
        '
        'colCreateDate
        '
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.MinWidth = 15
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.OptionsColumn.ReadOnly = True
        Me.colCreateDate.Width = 56
        '
        'colEditBy
        '
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.MinWidth = 15
        Me.colEditBy.Name = "colEditBy"
        Me.colEditBy.OptionsColumn.ReadOnly = True
        Me.colEditBy.Width = 56
        '
        'colEditDate
        '
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.MinWidth = 15
        Me.colEditDate.Name = "colEditDate"
        Me.colEditDate.OptionsColumn.ReadOnly = True
        Me.colEditDate.Width = 56
        '
        'colStamp
        '
        Me.colStamp.FieldName = "Stamp"
        Me.colStamp.MinWidth = 15
        Me.colStamp.Name = "colStamp"
        Me.colStamp.OptionsColumn.ReadOnly = True
        Me.colStamp.Width = 56
        '
        'colAcStockID
        '
        Me.colAcStockID.FieldName = "AcStockID"
        Me.colAcStockID.MinWidth = 15
        Me.colAcStockID.Name = "colAcStockID"
        Me.colAcStockID.OptionsColumn.ReadOnly = True
        Me.colAcStockID.Width = 56
        '
        'colAcStockUOMID
        '
        Me.colAcStockUOMID.FieldName = "AcStockUOMID"
        Me.colAcStockUOMID.MinWidth = 15
        Me.colAcStockUOMID.Name = "colAcStockUOMID"
        Me.colAcStockUOMID.OptionsColumn.ReadOnly = True
        Me.colAcStockUOMID.Width = 56
        '
        'colStockIsSerialNumber
        '
        Me.colStockIsSerialNumber.FieldName = "StockIsSerialNumber"
        Me.colStockIsSerialNumber.MinWidth = 15
        Me.colStockIsSerialNumber.Name = "colStockIsSerialNumber"
        Me.colStockIsSerialNumber.OptionsColumn.AllowEdit = False
        Me.colStockIsSerialNumber.OptionsColumn.ReadOnly = True
        Me.colStockIsSerialNumber.Width = 56
        '
        'cboStockCode
        '
        Me.cboStockCode.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStockCode.Appearance.Options.UseFont = True
        Me.cboStockCode.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStockCode.AppearanceDropDown.Options.UseFont = True
        Me.cboStockCode.AppearanceDropDownHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStockCode.AppearanceDropDownHeader.Options.UseFont = True
        Me.cboStockCode.AutoHeight = False
        Me.cboStockCode.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboStockCode.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Barcode", "Barcode", 46, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code", 26, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Uom", "Uom", 23, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Description", "Description", 47, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Point", "Point", 25, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboStockCode.DataSource = Me.RedeemStockBindingSource
        Me.cboStockCode.DisplayMember = "Barcode"
        Me.cboStockCode.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.AutoSearch
        Me.cboStockCode.Name = "cboStockCode"
        Me.cboStockCode.NullText = ""
        Me.cboStockCode.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboStockCode.ValueMember = "Barcode"
        '
        'RedeemStockBindingSource
        '
        Me.RedeemStockBindingSource.DataMember = "RedeemStock"
        Me.RedeemStockBindingSource.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcMemberPointRedemptionMBindingSource
        '
        Me.AcMemberPointRedemptionMBindingSource.DataMember = "AcMemberPointRedemptionM"
        Me.AcMemberPointRedemptionMBindingSource.DataSource = Me.FNBDataSet
        '
        'AcSmBindingSource
        '
        Me.AcSmBindingSource.DataMember = "AcSm"
        Me.AcSmBindingSource.DataSource = Me.LookUpDataSet
        '
        'dgBrowse
        '
        Me.dgBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBrowse.Location = New System.Drawing.Point(0, 70)
        Me.dgBrowse.MainView = Me.gvHistory
        Me.dgBrowse.Name = "dgBrowse"
        Me.dgBrowse.Size = New System.Drawing.Size(1006, 429)
        Me.dgBrowse.TabIndex = 4
        Me.dgBrowse.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHistory})
        '
        'gvHistory
        '
        Me.gvHistory.DetailHeight = 284
        Me.gvHistory.GridControl = Me.dgBrowse
        Me.gvHistory.Name = "gvHistory"
        Me.gvHistory.OptionsBehavior.Editable = False
        Me.gvHistory.OptionsFind.AlwaysVisible = True
        Me.gvHistory.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        '
        'bnHistory
        '
        Me.bnHistory.AddNewItem = Nothing
        Me.bnHistory.AutoSize = False
        Me.bnHistory.CountItem = Me.BindingNavigatorCountItem
        Me.bnHistory.DeleteItem = Nothing
        Me.bnHistory.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.bnHistory.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFirst, Me.btnPrevious, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.btnNext, Me.btnLast, Me.BindingNavigatorSeparator2, Me.cboRecord, Me.btnGenerate})
        Me.bnHistory.Location = New System.Drawing.Point(0, 0)
        Me.bnHistory.MoveFirstItem = Nothing
        Me.bnHistory.MoveLastItem = Nothing
        Me.bnHistory.MoveNextItem = Nothing
        Me.bnHistory.MovePreviousItem = Nothing
        Me.bnHistory.Name = "bnHistory"
        Me.bnHistory.PositionItem = Me.BindingNavigatorPositionItem
        Me.bnHistory.Size = New System.Drawing.Size(1006, 70)
        Me.bnHistory.TabIndex = 3
        Me.bnHistory.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(61, 67)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'btnFirst
        '
        Me.btnFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFirst.Image = CType(resources.GetObject("btnFirst.Image"), System.Drawing.Image)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.RightToLeftAutoMirrorImage = True
        Me.btnFirst.Size = New System.Drawing.Size(64, 67)
        Me.btnFirst.Text = "First"
        Me.btnFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrevious
        '
        Me.btnPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrevious.Image = CType(resources.GetObject("btnPrevious.Image"), System.Drawing.Image)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.RightToLeftAutoMirrorImage = True
        Me.btnPrevious.Size = New System.Drawing.Size(64, 67)
        Me.btnPrevious.Text = "Previous"
        Me.btnPrevious.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 70)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 35)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 70)
        '
        'btnNext
        '
        Me.btnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.RightToLeftAutoMirrorImage = True
        Me.btnNext.Size = New System.Drawing.Size(64, 67)
        Me.btnNext.Text = "Next"
        Me.btnNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnLast
        '
        Me.btnLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLast.Image = CType(resources.GetObject("btnLast.Image"), System.Drawing.Image)
        Me.btnLast.Name = "btnLast"
        Me.btnLast.RightToLeftAutoMirrorImage = True
        Me.btnLast.Size = New System.Drawing.Size(64, 67)
        Me.btnLast.Text = "Last"
        Me.btnLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 70)
        '
        'cboRecord
        '
        Me.cboRecord.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecord.Items.AddRange(New Object() {"Today", "7 Days", "This Month", "All History"})
        Me.cboRecord.Name = "cboRecord"
        Me.cboRecord.Size = New System.Drawing.Size(140, 70)
        '
        'btnGenerate
        '
        Me.btnGenerate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGenerate.Image = CType(resources.GetObject("btnGenerate.Image"), System.Drawing.Image)
        Me.btnGenerate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(64, 67)
        Me.btnGenerate.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnGenerate.ToolTipText = "F10"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnRedeemOTP)
        Me.Panel2.Controls.Add(Me.btnPrint)
        Me.Panel2.Controls.Add(Me.btnDesign)
        Me.Panel2.Controls.Add(Me.btnRegisterNow)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 620)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1008, 110)
        Me.Panel2.TabIndex = 29
        '
        'btnRedeemOTP
        '
        Me.btnRedeemOTP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRedeemOTP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRedeemOTP.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRedeemOTP.Appearance.Options.UseBackColor = True
        Me.btnRedeemOTP.Appearance.Options.UseFont = True
        Me.btnRedeemOTP.Appearance.Options.UseTextOptions = True
        Me.btnRedeemOTP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnRedeemOTP.Location = New System.Drawing.Point(29, 30)
        Me.btnRedeemOTP.Name = "btnRedeemOTP"
        Me.btnRedeemOTP.Size = New System.Drawing.Size(135, 62)
        Me.btnRedeemOTP.TabIndex = 24
        Me.btnRedeemOTP.Text = "Redeem With OTP"
        Me.btnRedeemOTP.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnPrint.Location = New System.Drawing.Point(744, 20)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPrint.Size = New System.Drawing.Size(72, 72)
        Me.btnPrint.TabIndex = 23
        Me.btnPrint.Text = "Preview"
        Me.btnPrint.ToolTip = "Preview (F6)"
        '
        'btnDesign
        '
        Me.btnDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesign.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesign.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.btnDesign.Appearance.Options.UseFont = True
        Me.btnDesign.Appearance.Options.UseForeColor = True
        Me.btnDesign.ImageOptions.Image = My.Resources.Resources.edit_file_48_orange
        Me.btnDesign.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnDesign.Location = New System.Drawing.Point(666, 20)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDesign.Size = New System.Drawing.Size(72, 72)
        Me.btnDesign.TabIndex = 22
        Me.btnDesign.Text = "Design"
        Me.btnDesign.ToolTip = "Design (F7)"
        '
        'btnRegisterNow
        '
        Me.btnRegisterNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegisterNow.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegisterNow.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRegisterNow.Appearance.Options.UseBackColor = True
        Me.btnRegisterNow.Appearance.Options.UseFont = True
        Me.btnRegisterNow.Appearance.Options.UseTextOptions = True
        Me.btnRegisterNow.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnRegisterNow.Location = New System.Drawing.Point(846, 20)
        Me.btnRegisterNow.Name = "btnRegisterNow"
        Me.btnRegisterNow.Size = New System.Drawing.Size(135, 62)
        Me.btnRegisterNow.TabIndex = 21
        Me.btnRegisterNow.Text = "Redeem"
        Me.btnRegisterNow.ToolTip = "Ctrl + Enter"
        '
        'MemberBindingSource
        '
        Me.MemberBindingSource.DataMember = "Member"
        Me.MemberBindingSource.DataSource = Me.LookUpDataSet
        '
        'AcCardBindingSource
        '
        Me.AcCardBindingSource.DataMember = "AcCard"
        '
        'AcCardTableAdapter
        '
        Me.AcCardTableAdapter.ClearBeforeFill = True
        '
        'MemberTableAdapter
        '
        Me.MemberTableAdapter.ClearBeforeFill = True
        '
        'AcSmTableAdapter
        '
        Me.AcSmTableAdapter.ClearBeforeFill = True
        '
        'AcMemberPointRedemptionDTableAdapter
        '
        Me.AcMemberPointRedemptionDTableAdapter.ClearBeforeFill = True
        '
        'RedeemStockTableAdapter
        '
        Me.RedeemStockTableAdapter.ClearBeforeFill = True
        '
        'AcMemberPointRedemptionMTableAdapter
        '
        Me.AcMemberPointRedemptionMTableAdapter.ClearBeforeFill = True
        '
        'StiReport1
        '
        Me.StiReport1.CookieContainer = Nothing
        Me.StiReport1.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.StiReport1.Key = "2f0fb500180c45a3b5b6181959d0afc2"
        Me.StiReport1.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.StiReport1.ReportAlias = "Report"
        Me.StiReport1.ReportGuid = "7c3e9cec97e34701a2ae4ff1ef91add4"
        Me.StiReport1.ReportName = "Report"
        Me.StiReport1.ReportSource = Nothing
        Me.StiReport1.ReportUnit = Stimulsoft.Report.StiReportUnitType.Centimeters
        Me.StiReport1.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.StiReport1.UseProgressInThread = False
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.ToolStrip2)
        Me.pnlTop.Controls.Add(Me.LabelControl1)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1008, 80)
        Me.pnlTop.TabIndex = 30
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKeyboard, Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(850, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(158, 80)
        Me.ToolStrip2.TabIndex = 11
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = My.Resources.Resources.icon_keyboard_white
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(61, 77)
        Me.btnKeyboard.Text = "&Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(30, 1, 20, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(44, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(29, 21)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(341, 33)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Incard Point Redemption"
        '
        'pnlCenter
        '
        Me.pnlCenter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlCenter.Controls.Add(Me.tc)
        Me.pnlCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCenter.Location = New System.Drawing.Point(0, 80)
        Me.pnlCenter.Name = "pnlCenter"
        Me.pnlCenter.Size = New System.Drawing.Size(1008, 540)
        Me.pnlCenter.TabIndex = 31
        '
        'tc
        '
        Me.tc.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.tc.Appearance.Options.UseBackColor = True
        Me.tc.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.tc.AppearancePage.Header.Options.UseFont = True
        Me.tc.AppearancePage.Header.Options.UseTextOptions = True
        Me.tc.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tc.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tc.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.tc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc.Location = New System.Drawing.Point(0, 0)
        Me.tc.Name = "tc"
        Me.tc.SelectedTabPage = Me.xtpView
        Me.tc.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[True]
        Me.tc.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.tc.Size = New System.Drawing.Size(1008, 540)
        Me.tc.TabIndex = 70
        Me.tc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpView, Me.xtpOHR})
        '
        'xtpView
        '
        Me.xtpView.Controls.Add(Me.Panel3)
        Me.xtpView.Name = "xtpView"
        Me.xtpView.Size = New System.Drawing.Size(1006, 499)
        Me.xtpView.Text = "View"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.Controls.Add(Me.GrdDetail)
        Me.Panel3.Controls.Add(Me.pnlViewLeft)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1006, 499)
        Me.Panel3.TabIndex = 13
        '
        'pnlViewLeft
        '
        Me.pnlViewLeft.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlViewLeft.Appearance.Options.UseBackColor = True
        Me.pnlViewLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlViewLeft.Controls.Add(Me.PanelControl5)
        Me.pnlViewLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlViewLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlViewLeft.Name = "pnlViewLeft"
        Me.pnlViewLeft.Padding = New System.Windows.Forms.Padding(12)
        Me.pnlViewLeft.Size = New System.Drawing.Size(445, 499)
        Me.pnlViewLeft.TabIndex = 29
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.txtIncardNo)
        Me.PanelControl5.Controls.Add(Me.txtCounter)
        Me.PanelControl5.Controls.Add(Me.txtDocumentDate)
        Me.PanelControl5.Controls.Add(Me.txtDocumentNo)
        Me.PanelControl5.Controls.Add(Me.lblBalancePoint)
        Me.PanelControl5.Controls.Add(Me.cboSalesPerson)
        Me.PanelControl5.Controls.Add(Label7)
        Me.PanelControl5.Controls.Add(Me.lblName)
        Me.PanelControl5.Controls.Add(Me.lblAvailablePoint)
        Me.PanelControl5.Controls.Add(Label8)
        Me.PanelControl5.Controls.Add(Me.txtRemark)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Padding = New System.Windows.Forms.Padding(16)
        Me.PanelControl5.Size = New System.Drawing.Size(421, 475)
        Me.PanelControl5.TabIndex = 0
        '
        'txtIncardNo
        '
        Me.txtIncardNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "AcCustomerID", True))
        Me.txtIncardNo.Enabled = False
        Me.txtIncardNo.Location = New System.Drawing.Point(16, 21)
        Me.txtIncardNo.Name = "txtIncardNo"
        Me.txtIncardNo.Properties.AdvancedModeOptions.Label = "Member ID"
        Me.txtIncardNo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncardNo.Properties.Appearance.Options.UseFont = True
        Me.txtIncardNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtIncardNo.Size = New System.Drawing.Size(389, 48)
        Me.txtIncardNo.TabIndex = 46
        '
        'txtCounter
        '
        Me.txtCounter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "AcLocationID", True))
        Me.txtCounter.Enabled = False
        Me.txtCounter.Location = New System.Drawing.Point(220, 221)
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Properties.AdvancedModeOptions.Label = "Counter"
        Me.txtCounter.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCounter.Properties.Appearance.Options.UseFont = True
        Me.txtCounter.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCounter.Size = New System.Drawing.Size(185, 48)
        Me.txtCounter.TabIndex = 44
        '
        'txtDocumentDate
        '
        Me.txtDocumentDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "DocumentDate", True))
        Me.txtDocumentDate.Enabled = False
        Me.txtDocumentDate.Location = New System.Drawing.Point(220, 150)
        Me.txtDocumentDate.Name = "txtDocumentDate"
        Me.txtDocumentDate.Properties.AdvancedModeOptions.Label = "Redemption Date"
        Me.txtDocumentDate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumentDate.Properties.Appearance.Options.UseFont = True
        Me.txtDocumentDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDocumentDate.Size = New System.Drawing.Size(185, 48)
        Me.txtDocumentDate.TabIndex = 43
        '
        'txtDocumentNo
        '
        Me.txtDocumentNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "AcMemberPointRedemptionMDocNo", True))
        Me.txtDocumentNo.Enabled = False
        Me.txtDocumentNo.Location = New System.Drawing.Point(16, 151)
        Me.txtDocumentNo.Name = "txtDocumentNo"
        Me.txtDocumentNo.Properties.AdvancedModeOptions.Label = "Document No"
        Me.txtDocumentNo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumentNo.Properties.Appearance.Options.UseFont = True
        Me.txtDocumentNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDocumentNo.Size = New System.Drawing.Size(191, 48)
        Me.txtDocumentNo.TabIndex = 42
        '
        'lblBalancePoint
        '
        Me.lblBalancePoint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalancePoint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblBalancePoint.Appearance.Options.UseFont = True
        Me.lblBalancePoint.Appearance.Options.UseForeColor = True
        Me.lblBalancePoint.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "BalancePoint", True))
        Me.lblBalancePoint.Location = New System.Drawing.Point(215, 396)
        Me.lblBalancePoint.Name = "lblBalancePoint"
        Me.lblBalancePoint.Size = New System.Drawing.Size(0, 42)
        Me.lblBalancePoint.TabIndex = 41
        '
        'cboSalesPerson
        '
        Me.cboSalesPerson.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AcMemberPointRedemptionMBindingSource, "AcSalesmanID", True))
        Me.cboSalesPerson.Location = New System.Drawing.Point(16, 218)
        Me.cboSalesPerson.Name = "cboSalesPerson"
        Me.cboSalesPerson.Properties.AdvancedModeOptions.Label = "Sales Person"
        Me.cboSalesPerson.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cboSalesPerson.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesPerson.Properties.Appearance.Options.UseBackColor = True
        Me.cboSalesPerson.Properties.Appearance.Options.UseFont = True
        Me.cboSalesPerson.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesPerson.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboSalesPerson.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboSalesPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboSalesPerson.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code", 48, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SMName", "SM Name", 54, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboSalesPerson.Properties.DataSource = Me.AcSmBindingSource
        Me.cboSalesPerson.Properties.DisplayMember = "Code"
        Me.cboSalesPerson.Properties.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.AutoSearch
        Me.cboSalesPerson.Properties.NullText = ""
        Me.cboSalesPerson.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboSalesPerson.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboSalesPerson.Properties.ValueMember = "Code"
        Me.cboSalesPerson.Size = New System.Drawing.Size(191, 48)
        Me.cboSalesPerson.TabIndex = 3
        '
        'lblName
        '
        Me.lblName.Enabled = False
        Me.lblName.Location = New System.Drawing.Point(16, 86)
        Me.lblName.Name = "lblName"
        Me.lblName.Properties.AdvancedModeOptions.Label = "Name"
        Me.lblName.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Properties.Appearance.Options.UseFont = True
        Me.lblName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblName.Size = New System.Drawing.Size(389, 48)
        Me.lblName.TabIndex = 2
        '
        'lblAvailablePoint
        '
        Me.lblAvailablePoint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvailablePoint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAvailablePoint.Appearance.Options.UseFont = True
        Me.lblAvailablePoint.Appearance.Options.UseForeColor = True
        Me.lblAvailablePoint.Location = New System.Drawing.Point(23, 396)
        Me.lblAvailablePoint.Name = "lblAvailablePoint"
        Me.lblAvailablePoint.Size = New System.Drawing.Size(0, 42)
        Me.lblAvailablePoint.TabIndex = 34
        '
        'txtRemark
        '
        Me.txtRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "Remark", True))
        Me.txtRemark.Location = New System.Drawing.Point(16, 289)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Properties.AdvancedModeOptions.Label = "Remark"
        Me.txtRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemark.Properties.Appearance.Options.UseFont = True
        Me.txtRemark.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtRemark.Size = New System.Drawing.Size(389, 48)
        Me.txtRemark.TabIndex = 45
        '
        'xtpOHR
        '
        Me.xtpOHR.Controls.Add(Me.dgBrowse)
        Me.xtpOHR.Controls.Add(Me.bnHistory)
        Me.xtpOHR.Name = "xtpOHR"
        Me.xtpOHR.Size = New System.Drawing.Size(1006, 499)
        Me.xtpOHR.Text = "Online History Record"
        '
        'frmIncardPointRedemption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.pnlCenter)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmIncardPointRedemption"
        Me.ShowInTaskbar = False
        Me.Text = "frmPointRedemption"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GrdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcMemberPointRedemptionDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRedemption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStockCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStockCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedeemStockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcMemberPointRedemptionMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnHistory.ResumeLayout(False)
        Me.bnHistory.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.MemberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.pnlCenter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCenter.ResumeLayout(False)
        CType(Me.tc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tc.ResumeLayout(False)
        Me.xtpView.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.pnlViewLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlViewLeft.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.txtIncardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSalesPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpOHR.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
