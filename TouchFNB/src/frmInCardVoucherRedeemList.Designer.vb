Partial Class frmInCardVoucherRedeemList
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInCardVoucherRedeemList))
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.gcExpired = New DevExpress.XtraGrid.GridControl()
        Me.gvExpired = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.gcUsed = New DevExpress.XtraGrid.GridControl()
        Me.gvUsed = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.gcAvailable = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVoucherNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpiry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinSpd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColRedeemable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColRewardTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkApply = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnApply = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRetype = New System.Windows.Forms.Button()
        Me.tcIncardVoucher = New System.Windows.Forms.TabControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.gcAvailable_bdc = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable_bdc = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnApply_bdc = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRetype_bdc = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.gcUsed_bdc = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.gcExpired_bdc = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.gcFullyRedeemed_bdc = New DevExpress.XtraGrid.GridControl()
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.TabPage3.SuspendLayout()
        CType(Me.gcExpired, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvExpired, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.gcUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUsed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkApply, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.tcIncardVoucher.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.gcAvailable_bdc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable_bdc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.gcUsed_bdc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.gcExpired_bdc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.gcFullyRedeemed_bdc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.gcExpired)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(860, 370)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Voucher Expired"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'gcExpired
        '
        Me.gcExpired.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcExpired.Location = New System.Drawing.Point(3, 3)
        Me.gcExpired.MainView = Me.gvExpired
        Me.gcExpired.Name = "gcExpired"
        Me.gcExpired.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.gcExpired.Size = New System.Drawing.Size(854, 364)
        Me.gcExpired.TabIndex = 2
        Me.gcExpired.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvExpired})
        '
        'gvExpired
        '
        Me.gvExpired.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvExpired.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvExpired.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvExpired.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvExpired.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvExpired.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvExpired.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvExpired.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvExpired.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn8, Me.GridColumn18})
        Me.gvExpired.GridControl = Me.gcExpired
        Me.gvExpired.Name = "gvExpired"
        Me.gvExpired.OptionsBehavior.Editable = False
        Me.gvExpired.OptionsView.ShowGroupPanel = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Voucher No"
        Me.GridColumn9.FieldName = "VoucherNo"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Expiry Date"
        Me.GridColumn10.FieldName = "ExpiryDate"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Type"
        Me.GridColumn11.FieldName = "Type"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Discount Value"
        Me.GridColumn12.FieldName = "Value"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Discount By"
        Me.GridColumn13.FieldName = "Unit"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Minimum Spend"
        Me.GridColumn14.FieldName = "MinSpdAmt"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 5
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Status"
        Me.GridColumn8.FieldName = "Status"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Reward Title"
        Me.GridColumn18.FieldName = "RewardTitle"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gcUsed)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(860, 370)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Voucher Used"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gcUsed
        '
        Me.gcUsed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUsed.Location = New System.Drawing.Point(3, 3)
        Me.gcUsed.MainView = Me.gvUsed
        Me.gcUsed.Name = "gcUsed"
        Me.gcUsed.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gcUsed.Size = New System.Drawing.Size(854, 364)
        Me.gcUsed.TabIndex = 2
        Me.gcUsed.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUsed, Me.GridView2})
        '
        'gvUsed
        '
        Me.gvUsed.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvUsed.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvUsed.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvUsed.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvUsed.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvUsed.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvUsed.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvUsed.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvUsed.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn1, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17})
        Me.gvUsed.GridControl = Me.gcUsed
        Me.gvUsed.Name = "gvUsed"
        Me.gvUsed.OptionsBehavior.Editable = False
        Me.gvUsed.OptionsView.ShowGroupPanel = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Voucher No"
        Me.GridColumn2.FieldName = "VoucherNo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Expiry Date"
        Me.GridColumn3.FieldName = "ExpiryDate"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 6
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Type"
        Me.GridColumn4.FieldName = "Type"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Discount Value"
        Me.GridColumn5.FieldName = "Value"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Discount By"
        Me.GridColumn6.FieldName = "Unit"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Minimum Spend"
        Me.GridColumn7.FieldName = "MinSpdAmt"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Status"
        Me.GridColumn1.FieldName = "Status"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Document NO"
        Me.GridColumn15.FieldName = "InvoiceNo"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Terminal ID"
        Me.GridColumn16.FieldName = "TerminalID"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 8
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Reward Title"
        Me.GridColumn17.FieldName = "RewardTitle"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcUsed
        Me.GridView2.Name = "GridView2"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.gcAvailable)
        Me.TabPage1.Controls.Add(Me.PanelControl1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(860, 370)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Voucher Available"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'gcAvailable
        '
        Me.gcAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable.Location = New System.Drawing.Point(3, 3)
        Me.gcAvailable.MainView = Me.gvAvailable
        Me.gcAvailable.Name = "gcAvailable"
        Me.gcAvailable.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkApply})
        Me.gcAvailable.Size = New System.Drawing.Size(854, 287)
        Me.gcAvailable.TabIndex = 1
        Me.gcAvailable.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable, Me.GridView3})
        '
        'gvAvailable
        '
        Me.gvAvailable.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvAvailable.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvAvailable.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvAvailable.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvAvailable.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVoucherNo, Me.colExpiry, Me.colType, Me.colUnit, Me.colValue, Me.colMinSpd, Me.colStatus, Me.ColRedeemable, Me.ColRewardTitle})
        Me.gvAvailable.GridControl = Me.gcAvailable
        Me.gvAvailable.Name = "gvAvailable"
        Me.gvAvailable.OptionsSelection.MultiSelect = True
        Me.gvAvailable.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvAvailable.OptionsView.ColumnAutoWidth = False
        Me.gvAvailable.OptionsView.ShowGroupPanel = False
        '
        'colVoucherNo
        '
        Me.colVoucherNo.Caption = "Voucher No"
        Me.colVoucherNo.FieldName = "VoucherNo"
        Me.colVoucherNo.Name = "colVoucherNo"
        Me.colVoucherNo.OptionsColumn.AllowEdit = False
        Me.colVoucherNo.Visible = True
        Me.colVoucherNo.VisibleIndex = 1
        Me.colVoucherNo.Width = 129
        '
        'colExpiry
        '
        Me.colExpiry.Caption = "Expiry Date"
        Me.colExpiry.FieldName = "ExpiryDate"
        Me.colExpiry.Name = "colExpiry"
        Me.colExpiry.OptionsColumn.AllowEdit = False
        Me.colExpiry.Visible = True
        Me.colExpiry.VisibleIndex = 7
        Me.colExpiry.Width = 103
        '
        'colType
        '
        Me.colType.Caption = "Type"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 3
        Me.colType.Width = 81
        '
        'colUnit
        '
        Me.colUnit.Caption = "Discount By"
        Me.colUnit.FieldName = "Unit"
        Me.colUnit.Name = "colUnit"
        Me.colUnit.OptionsColumn.AllowEdit = False
        Me.colUnit.Visible = True
        Me.colUnit.VisibleIndex = 4
        Me.colUnit.Width = 60
        '
        'colValue
        '
        Me.colValue.Caption = "Discount Value"
        Me.colValue.FieldName = "Value"
        Me.colValue.Name = "colValue"
        Me.colValue.OptionsColumn.AllowEdit = False
        Me.colValue.Visible = True
        Me.colValue.VisibleIndex = 5
        Me.colValue.Width = 47
        '
        'colMinSpd
        '
        Me.colMinSpd.Caption = "Minimum Spend"
        Me.colMinSpd.FieldName = "MinSpdAmt"
        Me.colMinSpd.Name = "colMinSpd"
        Me.colMinSpd.OptionsColumn.AllowEdit = False
        Me.colMinSpd.Visible = True
        Me.colMinSpd.VisibleIndex = 6
        Me.colMinSpd.Width = 47
        '
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        '
        'ColRedeemable
        '
        Me.ColRedeemable.Caption = "Redeemable?"
        Me.ColRedeemable.FieldName = "ThisOutletRedeemable"
        Me.ColRedeemable.Name = "ColRedeemable"
        Me.ColRedeemable.Visible = True
        Me.ColRedeemable.VisibleIndex = 8
        Me.ColRedeemable.Width = 38
        '
        'ColRewardTitle
        '
        Me.ColRewardTitle.Caption = "Reward Title"
        Me.ColRewardTitle.FieldName = "RewardTitle"
        Me.ColRewardTitle.Name = "ColRewardTitle"
        Me.ColRewardTitle.Visible = True
        Me.ColRewardTitle.VisibleIndex = 2
        Me.ColRewardTitle.Width = 249
        '
        'chkApply
        '
        Me.chkApply.AutoHeight = False
        Me.chkApply.Name = "chkApply"
        Me.chkApply.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gcAvailable
        Me.GridView3.Name = "GridView3"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnApply)
        Me.PanelControl1.Controls.Add(Me.btnRetype)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(3, 290)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(854, 77)
        Me.PanelControl1.TabIndex = 2
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnApply.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply.Appearance.Options.UseBackColor = True
        Me.btnApply.Appearance.Options.UseFont = True
        Me.btnApply.Location = New System.Drawing.Point(626, 6)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(223, 62)
        Me.btnApply.TabIndex = 134
        Me.btnApply.Text = "Apply Voucher/Coupon"
        '
        'btnRetype
        '
        Me.btnRetype.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetype.Location = New System.Drawing.Point(5, 6)
        Me.btnRetype.Name = "btnRetype"
        Me.btnRetype.Size = New System.Drawing.Size(174, 62)
        Me.btnRetype.TabIndex = 132
        Me.btnRetype.Text = "Redemption PIN / OTP"
        Me.btnRetype.UseVisualStyleBackColor = True
        Me.btnRetype.Visible = False
        '
        'tcIncardVoucher
        '
        Me.tcIncardVoucher.Controls.Add(Me.TabPage1)
        Me.tcIncardVoucher.Controls.Add(Me.TabPage2)
        Me.tcIncardVoucher.Controls.Add(Me.TabPage3)
        Me.tcIncardVoucher.Controls.Add(Me.TabPage4)
        Me.tcIncardVoucher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcIncardVoucher.Location = New System.Drawing.Point(0, 72)
        Me.tcIncardVoucher.Name = "tcIncardVoucher"
        Me.tcIncardVoucher.SelectedIndex = 0
        Me.tcIncardVoucher.Size = New System.Drawing.Size(868, 396)
        Me.tcIncardVoucher.TabIndex = 43
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.btnClose)
        Me.Panel3.Controls.Add(Me.PictureBox2)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(868, 72)
        Me.Panel3.TabIndex = 42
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
        Me.btnClose.Location = New System.Drawing.Point(793, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 72)
        Me.btnClose.TabIndex = 131
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(86, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(395, 38)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Voucher/Coupon Listing"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage4.Controls.Add(Me.TabControl1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage4.Size = New System.Drawing.Size(860, 370)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Voucher Birthday"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(10, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(840, 350)
        Me.TabControl1.TabIndex = 44
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.gcAvailable_bdc)
        Me.TabPage5.Controls.Add(Me.PanelControl2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(832, 324)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Voucher Available"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'gcAvailable_bdc
        '
        Me.gcAvailable_bdc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable_bdc.Location = New System.Drawing.Point(3, 3)
        Me.gcAvailable_bdc.MainView = Me.gvAvailable_bdc
        Me.gcAvailable_bdc.Name = "gcAvailable_bdc"
        Me.gcAvailable_bdc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3})
        Me.gcAvailable_bdc.Size = New System.Drawing.Size(826, 241)
        Me.gcAvailable_bdc.TabIndex = 1
        Me.gcAvailable_bdc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable_bdc, Me.GridView5})
        '
        'gvAvailable_bdc
        '
        Me.gvAvailable_bdc.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_bdc.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvAvailable_bdc.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_bdc.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvAvailable_bdc.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_bdc.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvAvailable_bdc.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvAvailable_bdc.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvAvailable_bdc.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27})
        Me.gvAvailable_bdc.GridControl = Me.gcAvailable_bdc
        Me.gvAvailable_bdc.Name = "gvAvailable_bdc"
        Me.gvAvailable_bdc.OptionsSelection.MultiSelect = True
        Me.gvAvailable_bdc.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.gvAvailable_bdc.OptionsView.ColumnAutoWidth = False
        Me.gvAvailable_bdc.OptionsView.ShowGroupPanel = False
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Voucher No"
        Me.GridColumn19.FieldName = "VoucherNo"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 129
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Expiry Date"
        Me.GridColumn20.FieldName = "ExpiryDate"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 7
        Me.GridColumn20.Width = 103
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Type"
        Me.GridColumn21.FieldName = "Type"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 3
        Me.GridColumn21.Width = 81
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Discount By"
        Me.GridColumn22.FieldName = "Unit"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 4
        Me.GridColumn22.Width = 60
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Discount Value"
        Me.GridColumn23.FieldName = "Value"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 5
        Me.GridColumn23.Width = 47
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Minimum Spend"
        Me.GridColumn24.FieldName = "MinSpdAmt"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowEdit = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 6
        Me.GridColumn24.Width = 47
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Status"
        Me.GridColumn25.FieldName = "Status"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Redeemable?"
        Me.GridColumn26.FieldName = "ThisOutletRedeemable"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 8
        Me.GridColumn26.Width = 38
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Reward Title"
        Me.GridColumn27.FieldName = "RewardTitle"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 2
        Me.GridColumn27.Width = 249
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.gcAvailable_bdc
        Me.GridView5.Name = "GridView5"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnApply_bdc)
        Me.PanelControl2.Controls.Add(Me.btnRetype_bdc)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(3, 244)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(826, 77)
        Me.PanelControl2.TabIndex = 2
        '
        'btnApply_bdc
        '
        Me.btnApply_bdc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply_bdc.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnApply_bdc.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApply_bdc.Appearance.Options.UseBackColor = True
        Me.btnApply_bdc.Appearance.Options.UseFont = True
        Me.btnApply_bdc.Location = New System.Drawing.Point(598, 6)
        Me.btnApply_bdc.Name = "btnApply_bdc"
        Me.btnApply_bdc.Size = New System.Drawing.Size(223, 62)
        Me.btnApply_bdc.TabIndex = 134
        Me.btnApply_bdc.Text = "Apply Voucher/Coupon"
        '
        'btnRetype_bdc
        '
        Me.btnRetype_bdc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetype_bdc.Location = New System.Drawing.Point(5, 6)
        Me.btnRetype_bdc.Name = "btnRetype_bdc"
        Me.btnRetype_bdc.Size = New System.Drawing.Size(174, 62)
        Me.btnRetype_bdc.TabIndex = 132
        Me.btnRetype_bdc.Text = "Redemption PIN / OTP"
        Me.btnRetype_bdc.UseVisualStyleBackColor = True
        Me.btnRetype_bdc.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.gcUsed_bdc)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(846, 338)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Voucher Used"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'gcUsed_bdc
        '
        Me.gcUsed_bdc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUsed_bdc.Location = New System.Drawing.Point(3, 3)
        Me.gcUsed_bdc.MainView = Me.GridView6
        Me.gcUsed_bdc.Name = "gcUsed_bdc"
        Me.gcUsed_bdc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit4})
        Me.gcUsed_bdc.Size = New System.Drawing.Size(840, 332)
        Me.gcUsed_bdc.TabIndex = 2
        Me.gcUsed_bdc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6, Me.GridView7})
        '
        'GridView6
        '
        Me.GridView6.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView6.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView6.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView6.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView6.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView6.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView6.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView6.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn37})
        Me.GridView6.GridControl = Me.gcUsed_bdc
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsBehavior.Editable = False
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Voucher No"
        Me.GridColumn28.FieldName = "VoucherNo"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 0
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Expiry Date"
        Me.GridColumn29.FieldName = "ExpiryDate"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 6
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Type"
        Me.GridColumn30.FieldName = "Type"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 2
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Discount Value"
        Me.GridColumn31.FieldName = "Value"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 4
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Discount By"
        Me.GridColumn32.FieldName = "Unit"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 3
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Minimum Spend"
        Me.GridColumn33.FieldName = "MinSpdAmt"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 5
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Status"
        Me.GridColumn34.FieldName = "Status"
        Me.GridColumn34.Name = "GridColumn34"
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Document NO"
        Me.GridColumn35.FieldName = "InvoiceNo"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 7
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Terminal ID"
        Me.GridColumn36.FieldName = "TerminalID"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 8
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Reward Title"
        Me.GridColumn37.FieldName = "RewardTitle"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 1
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.gcUsed_bdc
        Me.GridView7.Name = "GridView7"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.gcExpired_bdc)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(846, 338)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "Voucher Expired"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'gcExpired_bdc
        '
        Me.gcExpired_bdc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcExpired_bdc.Location = New System.Drawing.Point(3, 3)
        Me.gcExpired_bdc.MainView = Me.GridView8
        Me.gcExpired_bdc.Name = "gcExpired_bdc"
        Me.gcExpired_bdc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5})
        Me.gcExpired_bdc.Size = New System.Drawing.Size(840, 332)
        Me.gcExpired_bdc.TabIndex = 2
        Me.gcExpired_bdc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView8.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView8.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView8.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView8.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView8.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView8.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView8.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45})
        Me.GridView8.GridControl = Me.gcExpired_bdc
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsBehavior.Editable = False
        Me.GridView8.OptionsView.ShowGroupPanel = False
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Voucher No"
        Me.GridColumn38.FieldName = "VoucherNo"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 0
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Expiry Date"
        Me.GridColumn39.FieldName = "ExpiryDate"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 6
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Type"
        Me.GridColumn40.FieldName = "Type"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 2
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Discount Value"
        Me.GridColumn41.FieldName = "Value"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 4
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Discount By"
        Me.GridColumn42.FieldName = "Unit"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 3
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Minimum Spend"
        Me.GridColumn43.FieldName = "MinSpdAmt"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 5
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Status"
        Me.GridColumn44.FieldName = "Status"
        Me.GridColumn44.Name = "GridColumn44"
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Reward Title"
        Me.GridColumn45.FieldName = "RewardTitle"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 1
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.gcFullyRedeemed_bdc)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(832, 324)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "Voucher Fully Redeemed"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'gcFullyRedeemed_bdc
        '
        Me.gcFullyRedeemed_bdc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcFullyRedeemed_bdc.Location = New System.Drawing.Point(3, 3)
        Me.gcFullyRedeemed_bdc.MainView = Me.GridView9
        Me.gcFullyRedeemed_bdc.Name = "gcFullyRedeemed_bdc"
        Me.gcFullyRedeemed_bdc.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit6})
        Me.gcFullyRedeemed_bdc.Size = New System.Drawing.Size(826, 318)
        Me.gcFullyRedeemed_bdc.TabIndex = 3
        Me.gcFullyRedeemed_bdc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'GridView9
        '
        Me.GridView9.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView9.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView9.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView9.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView9.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView9.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView9.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView9.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53})
        Me.GridView9.GridControl = Me.gcFullyRedeemed_bdc
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsBehavior.Editable = False
        Me.GridView9.OptionsView.ShowGroupPanel = False
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Voucher No"
        Me.GridColumn46.FieldName = "VoucherNo"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 0
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Expiry Date"
        Me.GridColumn47.FieldName = "ExpiryDate"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 6
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Type"
        Me.GridColumn48.FieldName = "Type"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 2
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Discount Value"
        Me.GridColumn49.FieldName = "Value"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 4
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Discount By"
        Me.GridColumn50.FieldName = "Unit"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 3
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Minimum Spend"
        Me.GridColumn51.FieldName = "MinSpdAmt"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 5
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Status"
        Me.GridColumn52.FieldName = "Status"
        Me.GridColumn52.Name = "GridColumn52"
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Reward Title"
        Me.GridColumn53.FieldName = "RewardTitle"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 1
        '
        'RepositoryItemCheckEdit6
        '
        Me.RepositoryItemCheckEdit6.AutoHeight = False
        Me.RepositoryItemCheckEdit6.Name = "RepositoryItemCheckEdit6"
        '
        'frmInCardVoucherRedeemList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(868, 468)
        Me.Controls.Add(Me.tcIncardVoucher)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmInCardVoucherRedeemList"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InCard Voucher Redeem"
        Me.TabPage3.ResumeLayout(False)
        CType(Me.gcExpired, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvExpired, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.gcUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUsed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkApply, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.tcIncardVoucher.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.gcAvailable_bdc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable_bdc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        CType(Me.gcUsed_bdc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.gcExpired_bdc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.gcFullyRedeemed_bdc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
