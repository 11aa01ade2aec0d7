Partial Class frmPointRedemption
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label6 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPointRedemption))
        Me.AcMemberPointRedemptionDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.RedeemStockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.AcMemberPointRedemptionMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcSmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MemberBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tcView = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.AcCardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCardTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcCardTableAdapter()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BN = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MemberTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.MemberTableAdapter()
        Me.AcSmTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcSmTableAdapter()
        Me.AcMemberPointRedemptionDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcMemberPointRedemptionDTableAdapter()
        Me.RedeemStockTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.RedeemStockTableAdapter()
        Me.AcMemberPointRedemptionMTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcMemberPointRedemptionMTableAdapter()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesign = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.tc = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpView = New DevExpress.XtraTab.XtraTabPage()
        Me.plview = New System.Windows.Forms.Panel()
        Me.GrdDetail = New DevExpress.XtraGrid.GridControl()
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
        Me.pnlViewLeft = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.txtCounter = New DevExpress.XtraEditors.TextEdit()
        Me.txtDocumentDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtDocumentNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblBalancePoint = New DevExpress.XtraEditors.LabelControl()
        Me.cboSalesPerson = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblName = New DevExpress.XtraEditors.TextEdit()
        Me.cboMembercode = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnGetPoint = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAvailablePoint = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.xtpOHR = New DevExpress.XtraTab.XtraTabPage()
        Me.dgBrowse = New DevExpress.XtraGrid.GridControl()
        Me.gvHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.miniToolStrip = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Label6 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.AcMemberPointRedemptionDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedeemStockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcMemberPointRedemptionMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BN.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.tc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tc.SuspendLayout()
        Me.xtpView.SuspendLayout()
        Me.plview.SuspendLayout()
        CType(Me.GrdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRedemption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStockCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStockCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlViewLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlViewLeft.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.txtCounter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocumentNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSalesPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboMembercode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpOHR.SuspendLayout()
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnHistory.SuspendLayout()
        CType(Me.miniToolStrip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(211, 423)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(125, 24)
        Label6.TabIndex = 40
        Label6.Text = "Balance Point"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(19, 423)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(133, 24)
        Label2.TabIndex = 30
        Label2.Text = "Available Point"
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
        'MemberBindingSource
        '
        Me.MemberBindingSource.DataMember = "Member"
        Me.MemberBindingSource.DataSource = Me.LookUpDataSet
        '
        'tcView
        '
        Me.tcView.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.tcView.Name = "tcView"
        Me.tcView.Text = "View"
        '
        'AcCardBindingSource
        '
        Me.AcCardBindingSource.DataMember = "AcCard"
        '
        'AcCardTableAdapter
        '
        Me.AcCardTableAdapter.ClearBeforeFill = True
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(259, 77)
        Me.ToolStripLabel1.Text = "Point Redemption"
        '
        'BN
        '
        Me.BN.AddNewItem = Nothing
        Me.BN.AutoSize = False
        Me.BN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BN.CountItem = Nothing
        Me.BN.DeleteItem = Nothing
        Me.BN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BN.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BN.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.BN.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1})
        Me.BN.Location = New System.Drawing.Point(0, 0)
        Me.BN.MoveFirstItem = Nothing
        Me.BN.MoveLastItem = Nothing
        Me.BN.MoveNextItem = Nothing
        Me.BN.MovePreviousItem = Nothing
        Me.BN.Name = "BN"
        Me.BN.PositionItem = Nothing
        Me.BN.Size = New System.Drawing.Size(1024, 80)
        Me.BN.TabIndex = 3
        Me.BN.Text = "BindingNavigator1"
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
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnKeyboard)
        Me.PanelControl1.Controls.Add(Me.ToolStrip2)
        Me.PanelControl1.Controls.Add(Me.BN)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1024, 80)
        Me.PanelControl1.TabIndex = 18
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(927, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(97, 80)
        Me.ToolStrip2.TabIndex = 10
        Me.ToolStrip2.Text = "Terminal Setting"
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
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnPrint)
        Me.PanelControl2.Controls.Add(Me.btnDesign)
        Me.PanelControl2.Controls.Add(Me.btnCancel)
        Me.PanelControl2.Controls.Add(Me.btnNew)
        Me.PanelControl2.Controls.Add(Me.btnSave)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 658)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1024, 110)
        Me.PanelControl2.TabIndex = 19
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.ImageOptions.Image = My.Resources.Resources.icons8_file_preview_48_orange2
        Me.btnPrint.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPrint.Location = New System.Drawing.Point(778, 16)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPrint.Size = New System.Drawing.Size(72, 72)
        Me.btnPrint.TabIndex = 11
        Me.btnPrint.Text = "Preview"
        Me.btnPrint.ToolTip = "Preview (F6)"
        '
        'btnDesign
        '
        Me.btnDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesign.ImageOptions.Image = My.Resources.Resources.edit_file_48_orange
        Me.btnDesign.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDesign.Location = New System.Drawing.Point(700, 16)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDesign.Size = New System.Drawing.Size(72, 72)
        Me.btnDesign.TabIndex = 10
        Me.btnDesign.Text = "Design"
        Me.btnDesign.ToolTip = "Design (F7)"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(13, 26)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(135, 62)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTip = "Cancel (Ctl + C)"
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.ImageOptions.Image = My.Resources.Resources.icons8_add_file_48_orange
        Me.btnNew.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNew.Location = New System.Drawing.Point(622, 16)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnNew.Size = New System.Drawing.Size(72, 72)
        Me.btnNew.TabIndex = 6
        Me.btnNew.Text = "New"
        Me.btnNew.ToolTip = "New (F2)"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(877, 26)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(135, 62)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTip = "Save (Ctl + Enter)"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.tc)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1024, 578)
        Me.PanelControl3.TabIndex = 20
        '
        'tc
        '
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
        Me.tc.Size = New System.Drawing.Size(1024, 578)
        Me.tc.TabIndex = 69
        Me.tc.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpView, Me.xtpOHR})
        '
        'xtpView
        '
        Me.xtpView.Controls.Add(Me.plview)
        Me.xtpView.Name = "xtpView"
        Me.xtpView.Size = New System.Drawing.Size(1022, 537)
        Me.xtpView.Text = "View"
        '
        'plview
        '
        Me.plview.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plview.Controls.Add(Me.GrdDetail)
        Me.plview.Controls.Add(Me.pnlViewLeft)
        Me.plview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plview.Enabled = False
        Me.plview.Location = New System.Drawing.Point(0, 0)
        Me.plview.Name = "plview"
        Me.plview.Size = New System.Drawing.Size(1022, 537)
        Me.plview.TabIndex = 13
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
        Me.GrdDetail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GrdDetail.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GrdDetail.MainView = Me.gvRedemption
        Me.GrdDetail.Name = "GrdDetail"
        Me.GrdDetail.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboStockCode, Me.txtQty, Me.btnStockCode})
        Me.GrdDetail.Size = New System.Drawing.Size(577, 537)
        Me.GrdDetail.TabIndex = 4
        Me.GrdDetail.UseEmbeddedNavigator = True
        Me.GrdDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRedemption})
        '
        'gvRedemption
        '
        Me.gvRedemption.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRedemption.Appearance.Empty.Options.UseFont = True
        Me.gvRedemption.Appearance.EvenRow.BackColor = System.Drawing.Color.Transparent
        Me.gvRedemption.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvRedemption.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvRedemption.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvRedemption.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvRedemption.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvRedemption.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvRedemption.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvRedemption.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvRedemption.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvRedemption.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvRedemption.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvRedemption.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvRedemption.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvRedemption.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvRedemption.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvRedemption.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvRedemption.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvRedemption.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvRedemption.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvRedemption.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvRedemption.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvRedemption.Appearance.OddRow.BackColor = System.Drawing.Color.Transparent
        Me.gvRedemption.Appearance.OddRow.Options.UseBackColor = True
        Me.gvRedemption.Appearance.Row.BackColor = System.Drawing.Color.Transparent
        Me.gvRedemption.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRedemption.Appearance.Row.Options.UseBackColor = True
        Me.gvRedemption.Appearance.Row.Options.UseFont = True
        Me.gvRedemption.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvRedemption.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvRedemption.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvRedemption.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvRedemption.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvRedemption.Appearance.VertLine.Options.UseBackColor = True
        Me.gvRedemption.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemNo, Me.colStockBarcode, Me.colItemDescription, Me.colItemQuantity, Me.colPoint, Me.colPointCalc, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colStamp, Me.colAcStockID, Me.colAcStockUOMID, Me.colStockIsSerialNumber})
        Me.gvRedemption.GridControl = Me.GrdDetail
        Me.gvRedemption.Name = "gvRedemption"
        Me.gvRedemption.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvRedemption.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvRedemption.OptionsCustomization.AllowGroup = False
        Me.gvRedemption.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvRedemption.OptionsView.EnableAppearanceEvenRow = True
        Me.gvRedemption.OptionsView.EnableAppearanceOddRow = True
        Me.gvRedemption.OptionsView.ShowGroupPanel = False
        Me.gvRedemption.OptionsView.ShowIndicator = False
        Me.gvRedemption.RowHeight = 50
        '
        'colItemNo
        '
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.Name = "colItemNo"
        Me.colItemNo.OptionsColumn.ReadOnly = True
        Me.colItemNo.Width = 64
        '
        'colStockBarcode
        '
        Me.colStockBarcode.ColumnEdit = Me.btnStockCode
        Me.colStockBarcode.FieldName = "StockBarcode"
        Me.colStockBarcode.Name = "colStockBarcode"
        Me.colStockBarcode.Visible = True
        Me.colStockBarcode.VisibleIndex = 0
        Me.colStockBarcode.Width = 218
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
        Me.colItemDescription.Name = "colItemDescription"
        Me.colItemDescription.OptionsColumn.ReadOnly = True
        Me.colItemDescription.Visible = True
        Me.colItemDescription.VisibleIndex = 1
        Me.colItemDescription.Width = 276
        '
        'colItemQuantity
        '
        Me.colItemQuantity.Caption = "Redeem Quantity"
        Me.colItemQuantity.ColumnEdit = Me.txtQty
        Me.colItemQuantity.CustomizationCaption = "Redeem Quantity"
        Me.colItemQuantity.FieldName = "ItemQuantity"
        Me.colItemQuantity.Name = "colItemQuantity"
        Me.colItemQuantity.Visible = True
        Me.colItemQuantity.VisibleIndex = 2
        Me.colItemQuantity.Width = 110
        '
        'txtQty
        '
        Me.txtQty.AutoHeight = False
        Me.txtQty.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtQty.Name = "txtQty"
        '
        'colPoint
        '
        Me.colPoint.Caption = "Redeem Point"
        Me.colPoint.CustomizationCaption = "Redeem Point"
        Me.colPoint.FieldName = "Point"
        Me.colPoint.Name = "colPoint"
        Me.colPoint.OptionsColumn.ReadOnly = True
        Me.colPoint.Visible = True
        Me.colPoint.VisibleIndex = 3
        Me.colPoint.Width = 101
        '
        'colPointCalc
        '
        Me.colPointCalc.Caption = "Total Redeem Point"
        Me.colPointCalc.CustomizationCaption = "Total Redeem Point"
        Me.colPointCalc.FieldName = "PointCalc"
        Me.colPointCalc.Name = "colPointCalc"
        Me.colPointCalc.OptionsColumn.ReadOnly = True
        Me.colPointCalc.Visible = True
        Me.colPointCalc.VisibleIndex = 4
        Me.colPointCalc.Width = 186
        '
        'colCreateBy
        '
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        Me.colCreateBy.OptionsColumn.ReadOnly = True
        '
        'colCreateDate
        '
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.OptionsColumn.ReadOnly = True
        '
        'colEditBy
        '
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.Name = "colEditBy"
        Me.colEditBy.OptionsColumn.ReadOnly = True
        '
        'colEditDate
        '
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.Name = "colEditDate"
        Me.colEditDate.OptionsColumn.ReadOnly = True
        '
        'colStamp
        '
        Me.colStamp.FieldName = "Stamp"
        Me.colStamp.Name = "colStamp"
        Me.colStamp.OptionsColumn.ReadOnly = True
        '
        'colAcStockID
        '
        Me.colAcStockID.FieldName = "AcStockID"
        Me.colAcStockID.Name = "colAcStockID"
        Me.colAcStockID.OptionsColumn.ReadOnly = True
        '
        'colAcStockUOMID
        '
        Me.colAcStockUOMID.FieldName = "AcStockUOMID"
        Me.colAcStockUOMID.Name = "colAcStockUOMID"
        Me.colAcStockUOMID.OptionsColumn.ReadOnly = True
        '
        'colStockIsSerialNumber
        '
        Me.colStockIsSerialNumber.FieldName = "StockIsSerialNumber"
        Me.colStockIsSerialNumber.Name = "colStockIsSerialNumber"
        Me.colStockIsSerialNumber.OptionsColumn.AllowEdit = False
        Me.colStockIsSerialNumber.OptionsColumn.ReadOnly = True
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
        Me.cboStockCode.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Barcode", "Barcode", 62, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code", 35, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Uom", "Uom", 31, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Description", "Description", 63, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Point", "Point", 34, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboStockCode.DataSource = Me.RedeemStockBindingSource
        Me.cboStockCode.DisplayMember = "Barcode"
        Me.cboStockCode.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.SortMultiColumns
        Me.cboStockCode.Name = "cboStockCode"
        Me.cboStockCode.NullText = ""
        Me.cboStockCode.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboStockCode.ValueMember = "Barcode"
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
        Me.pnlViewLeft.Size = New System.Drawing.Size(445, 537)
        Me.pnlViewLeft.TabIndex = 29
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.txtCounter)
        Me.PanelControl5.Controls.Add(Me.txtDocumentDate)
        Me.PanelControl5.Controls.Add(Me.txtDocumentNo)
        Me.PanelControl5.Controls.Add(Me.lblBalancePoint)
        Me.PanelControl5.Controls.Add(Me.cboSalesPerson)
        Me.PanelControl5.Controls.Add(Label6)
        Me.PanelControl5.Controls.Add(Me.lblName)
        Me.PanelControl5.Controls.Add(Me.cboMembercode)
        Me.PanelControl5.Controls.Add(Me.btnGetPoint)
        Me.PanelControl5.Controls.Add(Me.lblAvailablePoint)
        Me.PanelControl5.Controls.Add(Label2)
        Me.PanelControl5.Controls.Add(Me.txtRemark)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Padding = New System.Windows.Forms.Padding(16)
        Me.PanelControl5.Size = New System.Drawing.Size(421, 513)
        Me.PanelControl5.TabIndex = 0
        '
        'txtCounter
        '
        Me.txtCounter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "AcLocationID", True))
        Me.txtCounter.Enabled = False
        Me.txtCounter.Location = New System.Drawing.Point(220, 275)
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
        Me.txtDocumentDate.Location = New System.Drawing.Point(220, 204)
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
        Me.txtDocumentNo.Location = New System.Drawing.Point(16, 205)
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
        Me.lblBalancePoint.Location = New System.Drawing.Point(215, 450)
        Me.lblBalancePoint.Name = "lblBalancePoint"
        Me.lblBalancePoint.Size = New System.Drawing.Size(0, 42)
        Me.lblBalancePoint.TabIndex = 41
        '
        'cboSalesPerson
        '
        Me.cboSalesPerson.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AcMemberPointRedemptionMBindingSource, "AcSalesmanID", True))
        Me.cboSalesPerson.Location = New System.Drawing.Point(16, 272)
        Me.cboSalesPerson.Name = "cboSalesPerson"
        Me.cboSalesPerson.Properties.AdvancedModeOptions.Label = "Sales Person"
        Me.cboSalesPerson.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cboSalesPerson.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesPerson.Properties.Appearance.Options.UseBackColor = True
        Me.cboSalesPerson.Properties.Appearance.Options.UseFont = True
        Me.cboSalesPerson.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSalesPerson.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboSalesPerson.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboSalesPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cboSalesPerson.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code", 48, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SMName", "SM Name", 54, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboSalesPerson.Properties.DataSource = Me.AcSmBindingSource
        Me.cboSalesPerson.Properties.DisplayMember = "Code"
        Me.cboSalesPerson.Properties.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.SortMultiColumns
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
        'cboMembercode
        '
        Me.cboMembercode.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.AcMemberPointRedemptionMBindingSource, "AcCustomerID", True))
        Me.cboMembercode.Dock = System.Windows.Forms.DockStyle.Top
        Me.cboMembercode.Location = New System.Drawing.Point(16, 16)
        Me.cboMembercode.Name = "cboMembercode"
        Me.cboMembercode.Properties.AdvancedModeOptions.Label = "Member ID"
        Me.cboMembercode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cboMembercode.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMembercode.Properties.Appearance.Options.UseBackColor = True
        Me.cboMembercode.Properties.Appearance.Options.UseFont = True
        Me.cboMembercode.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMembercode.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboMembercode.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMembercode.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cboMembercode.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboMembercode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.cboMembercode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Code", "Code", 65, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Name", "Name", 59, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ICNo", "ICNo", 51, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("HandPhone", "Hand Phone", 113, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboMembercode.Properties.DataSource = Me.MemberBindingSource
        Me.cboMembercode.Properties.DisplayMember = "Code"
        Me.cboMembercode.Properties.HeaderClickMode = DevExpress.XtraEditors.Controls.HeaderClickMode.SortMultiColumns
        Me.cboMembercode.Properties.NullText = ""
        Me.cboMembercode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.cboMembercode.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboMembercode.Properties.ValueMember = "Code"
        Me.cboMembercode.Size = New System.Drawing.Size(389, 48)
        Me.cboMembercode.TabIndex = 1
        '
        'btnGetPoint
        '
        Me.btnGetPoint.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.btnGetPoint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetPoint.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnGetPoint.Appearance.Options.UseBackColor = True
        Me.btnGetPoint.Appearance.Options.UseFont = True
        Me.btnGetPoint.Appearance.Options.UseForeColor = True
        Me.btnGetPoint.Location = New System.Drawing.Point(16, 154)
        Me.btnGetPoint.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnGetPoint.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGetPoint.Name = "btnGetPoint"
        Me.btnGetPoint.Size = New System.Drawing.Size(389, 31)
        Me.btnGetPoint.TabIndex = 2
        Me.btnGetPoint.Text = "Get Point"
        '
        'lblAvailablePoint
        '
        Me.lblAvailablePoint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvailablePoint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblAvailablePoint.Appearance.Options.UseFont = True
        Me.lblAvailablePoint.Appearance.Options.UseForeColor = True
        Me.lblAvailablePoint.Location = New System.Drawing.Point(23, 450)
        Me.lblAvailablePoint.Name = "lblAvailablePoint"
        Me.lblAvailablePoint.Size = New System.Drawing.Size(0, 42)
        Me.lblAvailablePoint.TabIndex = 34
        '
        'txtRemark
        '
        Me.txtRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcMemberPointRedemptionMBindingSource, "Remark", True))
        Me.txtRemark.Location = New System.Drawing.Point(16, 343)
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
        Me.xtpOHR.Size = New System.Drawing.Size(1022, 537)
        Me.xtpOHR.Text = "Online History Record"
        '
        'dgBrowse
        '
        Me.dgBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBrowse.Location = New System.Drawing.Point(0, 70)
        Me.dgBrowse.MainView = Me.gvHistory
        Me.dgBrowse.Name = "dgBrowse"
        Me.dgBrowse.Size = New System.Drawing.Size(1022, 467)
        Me.dgBrowse.TabIndex = 4
        Me.dgBrowse.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHistory, Me.GridView1})
        '
        'gvHistory
        '
        Me.gvHistory.GridControl = Me.dgBrowse
        Me.gvHistory.Name = "gvHistory"
        Me.gvHistory.OptionsBehavior.Editable = False
        Me.gvHistory.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.dgBrowse
        Me.GridView1.Name = "GridView1"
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
        Me.bnHistory.Size = New System.Drawing.Size(1022, 70)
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
        'miniToolStrip
        '
        Me.miniToolStrip.AccessibleName = "New item selection"
        Me.miniToolStrip.AccessibleRole = System.Windows.Forms.AccessibleRole.ButtonDropDown
        Me.miniToolStrip.AddNewItem = Nothing
        Me.miniToolStrip.AutoSize = False
        Me.miniToolStrip.CanOverflow = False
        Me.miniToolStrip.CountItem = Nothing
        Me.miniToolStrip.DeleteItem = Nothing
        Me.miniToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.miniToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.miniToolStrip.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.miniToolStrip.Location = New System.Drawing.Point(602, 25)
        Me.miniToolStrip.MoveFirstItem = Nothing
        Me.miniToolStrip.MoveLastItem = Nothing
        Me.miniToolStrip.MoveNextItem = Nothing
        Me.miniToolStrip.MovePreviousItem = Nothing
        Me.miniToolStrip.Name = "miniToolStrip"
        Me.miniToolStrip.PositionItem = Nothing
        Me.miniToolStrip.Size = New System.Drawing.Size(1022, 70)
        Me.miniToolStrip.TabIndex = 3
        '
        'TabItem2
        '
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "Online History Record"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(877, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'frmPointRedemption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPointRedemption"
        Me.ShowInTaskbar = False
        Me.Text = "frmPointRedemption"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AcMemberPointRedemptionDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedeemStockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcMemberPointRedemptionMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BN.ResumeLayout(False)
        Me.BN.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.tc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tc.ResumeLayout(False)
        Me.xtpView.ResumeLayout(False)
        Me.plview.ResumeLayout(False)
        CType(Me.GrdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRedemption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStockCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStockCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlViewLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlViewLeft.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.txtCounter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocumentNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSalesPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboMembercode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpOHR.ResumeLayout(False)
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnHistory.ResumeLayout(False)
        Me.bnHistory.PerformLayout()
        CType(Me.miniToolStrip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
