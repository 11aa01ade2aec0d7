<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerEnq2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerEnq2))
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.FnbDataSet = New TouchFNB.FNBDataSet()
        Me.cms_gvPurchaseHist = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSavePurchaseHistLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestorePurchaseHistDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.cms_gvMember = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveMemberLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreMemberDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdPurchaseHistory = New System.Windows.Forms.RadioButton()
        Me.rdMember = New System.Windows.Forms.RadioButton()
        Me.tcMain = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.dgMember = New DevExpress.XtraGrid.GridControl()
        Me.GridPurchaseView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDocumentNO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColStoreID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColDescription2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cboFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblcode = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tiHistory = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.dgSearch = New DevExpress.XtraGrid.GridControl()
        Me.GridMemberView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cboSearch = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.tiMember = New DevComponents.DotNetBar.TabItem(Me.components)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvPurchaseHist.SuspendLayout()
        Me.cms_gvMember.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.tcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcMain.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.dgMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPurchaseView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.cboFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMemberView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.pnlTop.Size = New System.Drawing.Size(848, 80)
        Me.pnlTop.TabIndex = 74
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnKeyboard.Location = New System.Drawing.Point(698, 0)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnKeyboard.Size = New System.Drawing.Size(75, 80)
        Me.btnKeyboard.TabIndex = 2
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        Me.btnKeyboard.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(773, 0)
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
        Me.lblFormText.Location = New System.Drawing.Point(59, 29)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(295, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Member Purchase History"
        '
        'FnbDataSet
        '
        Me.FnbDataSet.DataSetName = "FNBDataSet"
        Me.FnbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cms_gvPurchaseHist
        '
        Me.cms_gvPurchaseHist.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSavePurchaseHistLayout, Me.btnRestorePurchaseHistDefault})
        Me.cms_gvPurchaseHist.Name = "cmsGrid"
        Me.cms_gvPurchaseHist.Size = New System.Drawing.Size(286, 48)
        '
        'btnSavePurchaseHistLayout
        '
        Me.btnSavePurchaseHistLayout.Name = "btnSavePurchaseHistLayout"
        Me.btnSavePurchaseHistLayout.Size = New System.Drawing.Size(285, 22)
        Me.btnSavePurchaseHistLayout.Text = "Save Purchase History Layout"
        '
        'btnRestorePurchaseHistDefault
        '
        Me.btnRestorePurchaseHistDefault.Name = "btnRestorePurchaseHistDefault"
        Me.btnRestorePurchaseHistDefault.Size = New System.Drawing.Size(285, 22)
        Me.btnRestorePurchaseHistDefault.Text = "Restore Purchase History Default Layout"
        '
        'cms_gvMember
        '
        Me.cms_gvMember.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveMemberLayout, Me.btnRestoreMemberDefault})
        Me.cms_gvMember.Name = "cmsGrid"
        Me.cms_gvMember.Size = New System.Drawing.Size(242, 48)
        '
        'btnSaveMemberLayout
        '
        Me.btnSaveMemberLayout.Name = "btnSaveMemberLayout"
        Me.btnSaveMemberLayout.Size = New System.Drawing.Size(241, 22)
        Me.btnSaveMemberLayout.Text = "Save Member Layout"
        '
        'btnRestoreMemberDefault
        '
        Me.btnRestoreMemberDefault.Name = "btnRestoreMemberDefault"
        Me.btnRestoreMemberDefault.Size = New System.Drawing.Size(241, 22)
        Me.btnRestoreMemberDefault.Text = "Restore Member Default Layout"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.rdPurchaseHistory)
        Me.Panel1.Controls.Add(Me.rdMember)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(848, 50)
        Me.Panel1.TabIndex = 77
        '
        'rdPurchaseHistory
        '
        Me.rdPurchaseHistory.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdPurchaseHistory.AutoEllipsis = True
        Me.rdPurchaseHistory.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdPurchaseHistory.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdPurchaseHistory.FlatAppearance.BorderSize = 0
        Me.rdPurchaseHistory.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdPurchaseHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdPurchaseHistory.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdPurchaseHistory.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdPurchaseHistory.ImageIndex = 0
        Me.rdPurchaseHistory.Location = New System.Drawing.Point(95, 0)
        Me.rdPurchaseHistory.Name = "rdPurchaseHistory"
        Me.rdPurchaseHistory.Size = New System.Drawing.Size(95, 50)
        Me.rdPurchaseHistory.TabIndex = 17
        Me.rdPurchaseHistory.Text = "Purchase History"
        Me.rdPurchaseHistory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdPurchaseHistory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdPurchaseHistory.UseVisualStyleBackColor = False
        '
        'rdMember
        '
        Me.rdMember.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdMember.AutoEllipsis = True
        Me.rdMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdMember.Checked = True
        Me.rdMember.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdMember.FlatAppearance.BorderSize = 0
        Me.rdMember.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdMember.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdMember.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.rdMember.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdMember.ImageIndex = 0
        Me.rdMember.Location = New System.Drawing.Point(0, 0)
        Me.rdMember.Name = "rdMember"
        Me.rdMember.Size = New System.Drawing.Size(95, 50)
        Me.rdMember.TabIndex = 18
        Me.rdMember.TabStop = True
        Me.rdMember.Text = "Member"
        Me.rdMember.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdMember.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdMember.UseVisualStyleBackColor = False
        '
        'tcMain
        '
        Me.tcMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.tcMain.CanReorderTabs = True
        Me.tcMain.Controls.Add(Me.TabControlPanel2)
        Me.tcMain.Controls.Add(Me.TabControlPanel1)
        Me.tcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMain.Location = New System.Drawing.Point(0, 130)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedTabFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tcMain.SelectedTabIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(848, 485)
        Me.tcMain.TabIndex = 78
        Me.tcMain.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tcMain.Tabs.Add(Me.tiMember)
        Me.tcMain.Tabs.Add(Me.tiHistory)
        Me.tcMain.TabsVisible = False
        Me.tcMain.Text = "TabControl1"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.PanelControl2)
        Me.TabControlPanel2.Controls.Add(Me.Panel3)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(848, 459)
        '
        '
        '
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.tiHistory
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.dgMember)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(1, 100)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl2.Size = New System.Drawing.Size(846, 358)
        Me.PanelControl2.TabIndex = 19
        '
        'dgMember
        '
        Me.dgMember.ContextMenuStrip = Me.cms_gvPurchaseHist
        Me.dgMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgMember.Location = New System.Drawing.Point(5, 5)
        Me.dgMember.MainView = Me.GridPurchaseView
        Me.dgMember.Name = "dgMember"
        Me.dgMember.Size = New System.Drawing.Size(836, 348)
        Me.dgMember.TabIndex = 18
        Me.dgMember.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridPurchaseView})
        '
        'GridPurchaseView
        '
        Me.GridPurchaseView.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridPurchaseView.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.GridPurchaseView.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridPurchaseView.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridPurchaseView.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridPurchaseView.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridPurchaseView.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.OddRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.OddRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.GridPurchaseView.Appearance.Preview.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPurchaseView.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.GridPurchaseView.Appearance.Preview.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.Preview.Options.UseFont = True
        Me.GridPurchaseView.Appearance.Preview.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.Row.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.Row.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridPurchaseView.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridPurchaseView.Appearance.VertLine.Options.UseBackColor = True
        Me.GridPurchaseView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColDate, Me.colTime, Me.ColDocumentNO, Me.ColStoreID, Me.ColStockID, Me.ColDescription, Me.ColQty, Me.ColPrice, Me.ColDescription2, Me.ColRemark})
        Me.GridPurchaseView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridPurchaseView.GridControl = Me.dgMember
        Me.GridPurchaseView.Name = "GridPurchaseView"
        Me.GridPurchaseView.OptionsBehavior.ReadOnly = True
        Me.GridPurchaseView.OptionsSelection.InvertSelection = True
        Me.GridPurchaseView.OptionsView.ColumnAutoWidth = False
        Me.GridPurchaseView.OptionsView.EnableAppearanceEvenRow = True
        Me.GridPurchaseView.OptionsView.EnableAppearanceOddRow = True
        Me.GridPurchaseView.OptionsView.ShowAutoFilterRow = True
        Me.GridPurchaseView.OptionsView.ShowGroupPanel = False
        Me.GridPurchaseView.OptionsView.ShowIndicator = False
        Me.GridPurchaseView.RowHeight = 50
        '
        'ColDate
        '
        Me.ColDate.Caption = "Date"
        Me.ColDate.FieldName = "DocumentDate"
        Me.ColDate.Name = "ColDate"
        Me.ColDate.Visible = True
        Me.ColDate.VisibleIndex = 0
        '
        'colTime
        '
        Me.colTime.Caption = "Time"
        Me.colTime.FieldName = "DocumentTime"
        Me.colTime.Name = "colTime"
        Me.colTime.Visible = True
        Me.colTime.VisibleIndex = 1
        '
        'ColDocumentNO
        '
        Me.ColDocumentNO.Caption = "Receipt No"
        Me.ColDocumentNO.FieldName = "DocumentNo"
        Me.ColDocumentNO.Name = "ColDocumentNO"
        Me.ColDocumentNO.Visible = True
        Me.ColDocumentNO.VisibleIndex = 2
        '
        'ColStoreID
        '
        Me.ColStoreID.Caption = "StoreID"
        Me.ColStoreID.FieldName = "SearchTerm"
        Me.ColStoreID.Name = "ColStoreID"
        Me.ColStoreID.Visible = True
        Me.ColStoreID.VisibleIndex = 3
        '
        'ColStockID
        '
        Me.ColStockID.Caption = "StockID"
        Me.ColStockID.FieldName = "StockId"
        Me.ColStockID.Name = "ColStockID"
        Me.ColStockID.Visible = True
        Me.ColStockID.VisibleIndex = 4
        '
        'ColDescription
        '
        Me.ColDescription.Caption = "Description"
        Me.ColDescription.FieldName = "StockDescription1"
        Me.ColDescription.Name = "ColDescription"
        Me.ColDescription.Visible = True
        Me.ColDescription.VisibleIndex = 5
        '
        'ColQty
        '
        Me.ColQty.Caption = "QTY"
        Me.ColQty.FieldName = "Quantity"
        Me.ColQty.Name = "ColQty"
        Me.ColQty.Visible = True
        Me.ColQty.VisibleIndex = 6
        '
        'ColPrice
        '
        Me.ColPrice.Caption = "Price"
        Me.ColPrice.FieldName = "Price"
        Me.ColPrice.Name = "ColPrice"
        Me.ColPrice.Visible = True
        Me.ColPrice.VisibleIndex = 7
        '
        'ColDescription2
        '
        Me.ColDescription2.Caption = "Description2"
        Me.ColDescription2.FieldName = "StockDescription2"
        Me.ColDescription2.Name = "ColDescription2"
        '
        'ColRemark
        '
        Me.ColRemark.Caption = "Remark"
        Me.ColRemark.FieldName = "Remark"
        Me.ColRemark.Name = "ColRemark"
        Me.ColRemark.Visible = True
        Me.ColRemark.VisibleIndex = 8
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel3.Controls.Add(Me.cboFilter)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.lblcode)
        Me.Panel3.Controls.Add(Me.lblName)
        Me.Panel3.Controls.Add(Me.lblStatus)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(846, 99)
        Me.Panel3.TabIndex = 17
        '
        'cboFilter
        '
        Me.cboFilter.Location = New System.Drawing.Point(582, 21)
        Me.cboFilter.Name = "cboFilter"
        Me.cboFilter.Properties.AdvancedModeOptions.Label = "Purchase History Filter"
        Me.cboFilter.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilter.Properties.Appearance.Options.UseFont = True
        Me.cboFilter.Properties.AutoHeight = False
        Me.cboFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFilter.Properties.Items.AddRange(New Object() {"All Items", "All Scanned Items", "Current Scanned Items"})
        Me.cboFilter.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboFilter.Size = New System.Drawing.Size(227, 60)
        Me.cboFilter.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(13, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 22)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Name:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 22)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Code:"
        '
        'lblcode
        '
        Me.lblcode.Appearance.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcode.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblcode.Appearance.Options.UseFont = True
        Me.lblcode.Appearance.Options.UseForeColor = True
        Me.lblcode.Location = New System.Drawing.Point(87, 59)
        Me.lblcode.Name = "lblcode"
        Me.lblcode.Size = New System.Drawing.Size(25, 21)
        Me.lblcode.TabIndex = 23
        Me.lblcode.Text = "NA"
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblName.Appearance.Options.UseFont = True
        Me.lblName.Appearance.Options.UseForeColor = True
        Me.lblName.Location = New System.Drawing.Point(87, 22)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(26, 21)
        Me.lblName.TabIndex = 22
        Me.lblName.Text = "NA"
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Green
        Me.lblStatus.Location = New System.Drawing.Point(369, 57)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(185, 27)
        Me.lblStatus.TabIndex = 20
        Me.lblStatus.Text = "Online"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(301, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 22)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Mode:"
        '
        'tiHistory
        '
        Me.tiHistory.AttachedControl = Me.TabControlPanel2
        Me.tiHistory.Name = "tiHistory"
        Me.tiHistory.Text = "Purchase History"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.dgSearch)
        Me.TabControlPanel1.Controls.Add(Me.Panel2)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(848, 459)
        '
        '
        '
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.tiMember
        '
        'dgSearch
        '
        Me.dgSearch.ContextMenuStrip = Me.cms_gvMember
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.Location = New System.Drawing.Point(1, 99)
        Me.dgSearch.MainView = Me.GridMemberView
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.Size = New System.Drawing.Size(846, 359)
        Me.dgSearch.TabIndex = 19
        Me.dgSearch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMemberView})
        '
        'GridMemberView
        '
        Me.GridMemberView.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridMemberView.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridMemberView.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridMemberView.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridMemberView.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridMemberView.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridMemberView.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridMemberView.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMemberView.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridMemberView.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridMemberView.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(218, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.GridMemberView.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridMemberView.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMemberView.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMemberView.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMemberView.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMemberView.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridMemberView.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridMemberView.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridMemberView.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.GroupFooter.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridMemberView.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridMemberView.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridMemberView.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMemberView.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridMemberView.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridMemberView.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridMemberView.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMemberView.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMemberView.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMemberView.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridMemberView.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.OddRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.OddRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.GridMemberView.Appearance.Preview.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMemberView.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.GridMemberView.Appearance.Preview.Options.UseBackColor = True
        Me.GridMemberView.Appearance.Preview.Options.UseFont = True
        Me.GridMemberView.Appearance.Preview.Options.UseForeColor = True
        Me.GridMemberView.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.Row.Options.UseBackColor = True
        Me.GridMemberView.Appearance.Row.Options.UseForeColor = True
        Me.GridMemberView.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridMemberView.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.GridMemberView.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMemberView.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMemberView.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMemberView.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMemberView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.GridMemberView.GridControl = Me.dgSearch
        Me.GridMemberView.Name = "GridMemberView"
        Me.GridMemberView.OptionsBehavior.Editable = False
        Me.GridMemberView.OptionsBehavior.ReadOnly = True
        Me.GridMemberView.OptionsSelection.InvertSelection = True
        Me.GridMemberView.OptionsView.ColumnAutoWidth = False
        Me.GridMemberView.OptionsView.EnableAppearanceEvenRow = True
        Me.GridMemberView.OptionsView.EnableAppearanceOddRow = True
        Me.GridMemberView.OptionsView.ShowAutoFilterRow = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Panel2.Controls.Add(Me.PanelControl1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(846, 98)
        Me.Panel2.TabIndex = 14
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.cboSearch)
        Me.PanelControl1.Controls.Add(Me.cboType)
        Me.PanelControl1.Controls.Add(Me.btnSearch)
        Me.PanelControl1.Controls.Add(Me.txtValue)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(846, 99)
        Me.PanelControl1.TabIndex = 22
        '
        'cboSearch
        '
        Me.cboSearch.Location = New System.Drawing.Point(29, 17)
        Me.cboSearch.Name = "cboSearch"
        Me.cboSearch.Properties.AdvancedModeOptions.Label = "Search"
        Me.cboSearch.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearch.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearch.Properties.Appearance.Options.UseBackColor = True
        Me.cboSearch.Properties.Appearance.Options.UseFont = True
        Me.cboSearch.Properties.AutoHeight = False
        Me.cboSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearch.Properties.Items.AddRange(New Object() {"MemberNo", "Code", "Name", "ICNO"})
        Me.cboSearch.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearch.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboSearch.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboSearch.Size = New System.Drawing.Size(174, 60)
        Me.cboSearch.TabIndex = 80
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(209, 17)
        Me.cboType.Name = "cboType"
        Me.cboType.Properties.AdvancedModeOptions.Label = "Type"
        Me.cboType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboType.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.Properties.Appearance.Options.UseBackColor = True
        Me.cboType.Properties.Appearance.Options.UseFont = True
        Me.cboType.Properties.AutoHeight = False
        Me.cboType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboType.Properties.Items.AddRange(New Object() {"Match Beginning", "Match Anywhere"})
        Me.cboType.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboType.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboType.Size = New System.Drawing.Size(155, 60)
        Me.cboType.TabIndex = 79
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSearch.Location = New System.Drawing.Point(700, 18)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(92, 60)
        Me.btnSearch.TabIndex = 78
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "F10"
        Me.btnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(370, 17)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.AdvancedModeOptions.Label = "Value"
        Me.txtValue.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Properties.Appearance.Options.UseFont = True
        Me.txtValue.Properties.AutoHeight = False
        Me.txtValue.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtValue.Size = New System.Drawing.Size(324, 61)
        Me.txtValue.TabIndex = 0
        '
        'tiMember
        '
        Me.tiMember.AttachedControl = Me.TabControlPanel1
        Me.tiMember.Name = "tiMember"
        Me.tiMember.Text = "Member"
        '
        'frmCustomerEnq2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(848, 615)
        Me.Controls.Add(Me.tcMain)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCustomerEnq2"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCustomerEnq2"
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvPurchaseHist.ResumeLayout(False)
        Me.cms_gvMember.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.tcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcMain.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.dgMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPurchaseView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.cboFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMemberView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.cboSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FnbDataSet As TouchFNB.FNBDataSet
    Friend WithEvents cms_gvPurchaseHist As ContextMenuStrip
    Friend WithEvents btnSavePurchaseHistLayout As ToolStripMenuItem
    Friend WithEvents btnRestorePurchaseHistDefault As ToolStripMenuItem
    Friend WithEvents cms_gvMember As ContextMenuStrip
    Friend WithEvents btnSaveMemberLayout As ToolStripMenuItem
    Friend WithEvents btnRestoreMemberDefault As ToolStripMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents rdPurchaseHistory As RadioButton
    Friend WithEvents rdMember As RadioButton
    Friend WithEvents tcMain As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents dgSearch As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridMemberView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel2 As Panel
    Friend WithEvents tiMember As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents dgMember As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridPurchaseView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatus As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents tiHistory As DevComponents.DotNetBar.TabItem
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cboSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSearch As Button
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboFilter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ColDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDocumentNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColStoreID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColStockID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColDescription2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColRemark As DevExpress.XtraGrid.Columns.GridColumn
End Class
