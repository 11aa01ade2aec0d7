<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInCardVoucherRedeemList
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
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
        Me.btnClose.ImageOptions.ImageToTextAlignment = CType(11, DevExpress.XtraEditors.ImageAlignToText)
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
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Image = My.Resources.Resources.Regular_member_C_80x80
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
        Me.ResumeLayout(False)

    End Sub
End Class
