<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInCardRenew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInCardRenew))
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.tcView = New DevComponents.DotNetBar.TabControlPanel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRenewNow = New DevExpress.XtraEditors.SimpleButton()
        Me.edtRenewYear = New DevExpress.XtraEditors.TextEdit()
        Me.txtIncardNo = New DevExpress.XtraEditors.TextEdit()
        Me.pnlInCardButton = New System.Windows.Forms.Panel()
        Me.tiView = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.tcBrowse = New DevComponents.DotNetBar.TabControlPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.AcInCardRenewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInvoiceNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStaffId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRenewalYear = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApprovalNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpiry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.AcInCardRenewTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcInCardRenewTableAdapter()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdBrowse = New System.Windows.Forms.RadioButton()
        Me.rdView = New System.Windows.Forms.RadioButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tcView.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.edtRenewYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcBrowse.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcInCardRenewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.BackColor = System.Drawing.Color.White
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.tcView)
        Me.TabControl1.Controls.Add(Me.tcBrowse)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(10, 60)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(685, 392)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.Flat
        Me.TabControl1.TabIndex = 65
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.tiView)
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.TabsVisible = False
        Me.TabControl1.Text = "TabControl1"
        '
        'tcView
        '
        Me.tcView.Controls.Add(Me.PanelControl3)
        Me.tcView.Controls.Add(Me.pnlInCardButton)
        Me.tcView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcView.Location = New System.Drawing.Point(0, 25)
        Me.tcView.Name = "tcView"
        Me.tcView.Padding = New System.Windows.Forms.Padding(1)
        Me.tcView.Size = New System.Drawing.Size(685, 367)
        Me.tcView.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.tcView.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.tcView.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.tcView.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.tcView.Style.GradientAngle = 90
        Me.tcView.TabIndex = 1
        Me.tcView.TabItem = Me.tiView
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.PanelControl4)
        Me.PanelControl3.Controls.Add(Me.edtRenewYear)
        Me.PanelControl3.Controls.Add(Me.txtIncardNo)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(1, 169)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(683, 197)
        Me.PanelControl3.TabIndex = 85
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.btnRenewNow)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 126)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(683, 71)
        Me.PanelControl4.TabIndex = 73
        '
        'btnRenewNow
        '
        Me.btnRenewNow.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRenewNow.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRenewNow.Appearance.Options.UseBackColor = True
        Me.btnRenewNow.Appearance.Options.UseFont = True
        Me.btnRenewNow.Location = New System.Drawing.Point(268, 9)
        Me.btnRenewNow.Name = "btnRenewNow"
        Me.btnRenewNow.Size = New System.Drawing.Size(124, 55)
        Me.btnRenewNow.TabIndex = 4
        Me.btnRenewNow.Text = "Renew Now"
        Me.btnRenewNow.ToolTip = "Ctrl + Enter"
        '
        'edtRenewYear
        '
        Me.edtRenewYear.Enabled = False
        Me.edtRenewYear.Location = New System.Drawing.Point(210, 63)
        Me.edtRenewYear.Name = "edtRenewYear"
        Me.edtRenewYear.Properties.AdvancedModeOptions.Label = "Renew Year"
        Me.edtRenewYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edtRenewYear.Properties.Appearance.Options.UseFont = True
        Me.edtRenewYear.Properties.AutoHeight = False
        Me.edtRenewYear.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.edtRenewYear.Size = New System.Drawing.Size(255, 46)
        Me.edtRenewYear.TabIndex = 72
        '
        'txtIncardNo
        '
        Me.txtIncardNo.Location = New System.Drawing.Point(210, 11)
        Me.txtIncardNo.Name = "txtIncardNo"
        Me.txtIncardNo.Properties.AdvancedModeOptions.Label = "InCard No"
        Me.txtIncardNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtIncardNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncardNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtIncardNo.Properties.Appearance.Options.UseFont = True
        Me.txtIncardNo.Properties.AutoHeight = False
        Me.txtIncardNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtIncardNo.Size = New System.Drawing.Size(255, 46)
        Me.txtIncardNo.TabIndex = 1
        '
        'pnlInCardButton
        '
        Me.pnlInCardButton.AutoScroll = True
        Me.pnlInCardButton.BackColor = System.Drawing.Color.White
        Me.pnlInCardButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlInCardButton.Location = New System.Drawing.Point(1, 1)
        Me.pnlInCardButton.Name = "pnlInCardButton"
        Me.pnlInCardButton.Size = New System.Drawing.Size(683, 168)
        Me.pnlInCardButton.TabIndex = 84
        '
        'tiView
        '
        Me.tiView.AttachedControl = Me.tcView
        Me.tiView.Name = "tiView"
        Me.tiView.Text = "View"
        '
        'tcBrowse
        '
        Me.tcBrowse.Controls.Add(Me.GridControl1)
        Me.tcBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcBrowse.Location = New System.Drawing.Point(0, 25)
        Me.tcBrowse.Name = "tcBrowse"
        Me.tcBrowse.Padding = New System.Windows.Forms.Padding(1)
        Me.tcBrowse.Size = New System.Drawing.Size(685, 367)
        Me.tcBrowse.Style.BackColor1.Color = System.Drawing.SystemColors.Control
        Me.tcBrowse.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.tcBrowse.Style.BorderColor.Color = System.Drawing.SystemColors.ControlDark
        Me.tcBrowse.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.tcBrowse.Style.GradientAngle = 90
        Me.tcBrowse.TabIndex = 2
        Me.tcBrowse.TabItem = Me.TabItem1
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.AcInCardRenewBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(1, 1)
        Me.GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(683, 365)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AcInCardRenewBindingSource
        '
        Me.AcInCardRenewBindingSource.DataMember = "AcInCardRenew"
        Me.AcInCardRenewBindingSource.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInvoiceNo, Me.colCardNo, Me.colStaffId, Me.colRenewalYear, Me.colRegDate, Me.colApprovalNo, Me.colName, Me.colExpiry})
        Me.GridView1.DetailHeight = 284
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.ShowAlways
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.PaintStyleName = "Web"
        Me.GridView1.RowHeight = 40
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRegDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colInvoiceNo
        '
        Me.colInvoiceNo.FieldName = "InvoiceNo"
        Me.colInvoiceNo.MinWidth = 15
        Me.colInvoiceNo.Name = "colInvoiceNo"
        Me.colInvoiceNo.Visible = True
        Me.colInvoiceNo.VisibleIndex = 7
        Me.colInvoiceNo.Width = 118
        '
        'colCardNo
        '
        Me.colCardNo.FieldName = "CardNo"
        Me.colCardNo.MinWidth = 15
        Me.colCardNo.Name = "colCardNo"
        Me.colCardNo.Visible = True
        Me.colCardNo.VisibleIndex = 0
        Me.colCardNo.Width = 127
        '
        'colStaffId
        '
        Me.colStaffId.FieldName = "StaffId"
        Me.colStaffId.MinWidth = 15
        Me.colStaffId.Name = "colStaffId"
        Me.colStaffId.Visible = True
        Me.colStaffId.VisibleIndex = 6
        Me.colStaffId.Width = 91
        '
        'colRenewalYear
        '
        Me.colRenewalYear.FieldName = "RenewalYear"
        Me.colRenewalYear.MinWidth = 15
        Me.colRenewalYear.Name = "colRenewalYear"
        Me.colRenewalYear.Visible = True
        Me.colRenewalYear.VisibleIndex = 2
        Me.colRenewalYear.Width = 87
        '
        'colRegDate
        '
        Me.colRegDate.FieldName = "RegDate"
        Me.colRegDate.MinWidth = 15
        Me.colRegDate.Name = "colRegDate"
        Me.colRegDate.Visible = True
        Me.colRegDate.VisibleIndex = 3
        Me.colRegDate.Width = 95
        '
        'colApprovalNo
        '
        Me.colApprovalNo.FieldName = "ApprovalNo"
        Me.colApprovalNo.MinWidth = 15
        Me.colApprovalNo.Name = "colApprovalNo"
        Me.colApprovalNo.Visible = True
        Me.colApprovalNo.VisibleIndex = 5
        Me.colApprovalNo.Width = 91
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.MinWidth = 15
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 1
        Me.colName.Width = 167
        '
        'colExpiry
        '
        Me.colExpiry.FieldName = "Expiry"
        Me.colExpiry.MinWidth = 15
        Me.colExpiry.Name = "colExpiry"
        Me.colExpiry.Visible = True
        Me.colExpiry.VisibleIndex = 4
        Me.colExpiry.Width = 103
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.tcBrowse
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "History Record"
        '
        'AcInCardRenewTableAdapter
        '
        Me.AcInCardRenewTableAdapter.ClearBeforeFill = True
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnKeyboard)
        Me.pnlTop.Controls.Add(Me.PanelControl1)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(705, 80)
        Me.pnlTop.TabIndex = 71
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(552, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PictureBox2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(81, 80)
        Me.PanelControl1.TabIndex = 10
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Regular_member_C_80x80
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(81, 80)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(630, 0)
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
        Me.lblFormText.Location = New System.Drawing.Point(112, 28)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(102, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Renewal"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.rdBrowse)
        Me.Panel1.Controls.Add(Me.rdView)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(685, 50)
        Me.Panel1.TabIndex = 72
        '
        'rdBrowse
        '
        Me.rdBrowse.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdBrowse.AutoEllipsis = True
        Me.rdBrowse.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdBrowse.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdBrowse.FlatAppearance.BorderSize = 0
        Me.rdBrowse.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdBrowse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdBrowse.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdBrowse.ImageIndex = 0
        Me.rdBrowse.Location = New System.Drawing.Point(95, 0)
        Me.rdBrowse.Name = "rdBrowse"
        Me.rdBrowse.Size = New System.Drawing.Size(156, 50)
        Me.rdBrowse.TabIndex = 18
        Me.rdBrowse.Text = "History Record"
        Me.rdBrowse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdBrowse.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdBrowse.UseVisualStyleBackColor = False
        '
        'rdView
        '
        Me.rdView.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdView.AutoEllipsis = True
        Me.rdView.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdView.Checked = True
        Me.rdView.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdView.FlatAppearance.BorderSize = 0
        Me.rdView.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdView.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.rdView.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdView.ImageIndex = 0
        Me.rdView.Location = New System.Drawing.Point(0, 0)
        Me.rdView.Name = "rdView"
        Me.rdView.Size = New System.Drawing.Size(95, 50)
        Me.rdView.TabIndex = 17
        Me.rdView.TabStop = True
        Me.rdView.Text = "View"
        Me.rdView.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdView.UseVisualStyleBackColor = False
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.TabControl1)
        Me.PanelControl2.Controls.Add(Me.Panel1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Padding = New System.Windows.Forms.Padding(10)
        Me.PanelControl2.Size = New System.Drawing.Size(705, 462)
        Me.PanelControl2.TabIndex = 73
        '
        'frmInCardRenew
        '
        Me.AcceptButton = Me.btnRenewNow
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(705, 542)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInCardRenew"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Incard Renew"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tcView.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.edtRenewYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcBrowse.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcInCardRenewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents tcView As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tiView As DevComponents.DotNetBar.TabItem
    Friend WithEvents tcBrowse As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents txtIncardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRenewNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FNBDataSet As FNBDataSet
    Friend WithEvents AcInCardRenewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcInCardRenewTableAdapter As FNBDataSetTableAdapters.AcInCardRenewTableAdapter
    Friend WithEvents colInvoiceNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStaffId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRenewalYear As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApprovalNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExpiry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlInCardButton As Windows.Forms.Panel
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureBox2 As Windows.Forms.PictureBox
    Friend WithEvents Panel1 As Windows.Forms.Panel
    Friend WithEvents rdBrowse As Windows.Forms.RadioButton
    Friend WithEvents rdView As Windows.Forms.RadioButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents edtRenewYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
End Class
