<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerEnq
    Inherits TouchFNB.frmBaseForm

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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboSearch = New System.Windows.Forms.ComboBox()
        Me.tcMain = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.dgSearch = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvMember = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveMemberLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreMemberDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridMemberView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tiMember = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.dgMember = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvPurchaseHist = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSavePurchaseHistLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestorePurchaseHistDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridPurchaseView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rgFilter = New DevExpress.XtraEditors.RadioGroup()
        Me.lblcode = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tiHistory = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.FnbDataSet = New TouchFNB.FNBDataSet()
        Me.plTopBase.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.tcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcMain.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvMember.SuspendLayout()
        CType(Me.GridMemberView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.dgMember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvPurchaseHist.SuspendLayout()
        CType(Me.GridPurchaseView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.rgFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Size = New System.Drawing.Size(408, 37)
        Me.Label3.Text = "Member Purchase History"
        '
        'plTopBase
        '
        Me.plTopBase.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.plTopBase.Size = New System.Drawing.Size(729, 70)
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnSearch)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.cboType)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtValue)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.cboSearch)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(727, 150)
        Me.Panel2.TabIndex = 14
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSearch.BackgroundImage = My.Resources.Resources.Search
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Location = New System.Drawing.Point(394, 74)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(120, 60)
        Me.btnSearch.TabIndex = 16
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "F10"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(21, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 29)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Type"
        '
        'cboType
        '
        Me.cboType.AllowDrop = True
        Me.cboType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"Match Beginning", "Match Anywhere"})
        Me.cboType.Location = New System.Drawing.Point(116, 56)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(249, 37)
        Me.cboType.TabIndex = 18
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(21, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 29)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Value"
        '
        'txtValue
        '
        Me.txtValue.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txtValue.Location = New System.Drawing.Point(116, 101)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(249, 35)
        Me.txtValue.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(21, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 29)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Search"
        '
        'cboSearch
        '
        Me.cboSearch.AllowDrop = True
        Me.cboSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cboSearch.FormattingEnabled = True
        Me.cboSearch.Items.AddRange(New Object() {"MemberNo", "Code", "Name", "ICNO"})
        Me.cboSearch.Location = New System.Drawing.Point(116, 9)
        Me.cboSearch.Name = "cboSearch"
        Me.cboSearch.Size = New System.Drawing.Size(249, 37)
        Me.cboSearch.TabIndex = 17
        '
        'tcMain
        '
        Me.tcMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.tcMain.CanReorderTabs = True
        Me.tcMain.Controls.Add(Me.TabControlPanel2)
        Me.tcMain.Controls.Add(Me.TabControlPanel1)
        Me.tcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcMain.Location = New System.Drawing.Point(0, 70)
        Me.tcMain.Name = "tcMain"
        Me.tcMain.SelectedTabFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tcMain.SelectedTabIndex = 0
        Me.tcMain.Size = New System.Drawing.Size(729, 458)
        Me.tcMain.TabIndex = 16
        Me.tcMain.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tcMain.Tabs.Add(Me.tiMember)
        Me.tcMain.Tabs.Add(Me.tiHistory)
        Me.tcMain.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.dgSearch)
        Me.TabControlPanel1.Controls.Add(Me.Panel2)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(729, 432)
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
        Me.dgSearch.Location = New System.Drawing.Point(1, 151)
        Me.dgSearch.MainView = Me.GridMemberView
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.Size = New System.Drawing.Size(727, 280)
        Me.dgSearch.TabIndex = 19
        Me.dgSearch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMemberView})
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
        Me.GridMemberView.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridMemberView.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.GridMemberView.Appearance.Empty.Options.UseBackColor = True
        Me.GridMemberView.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(236, Byte), Integer))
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
        Me.GridMemberView.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMemberView.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMemberView.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GridMemberView.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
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
        Me.GridMemberView.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridMemberView.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridMemberView.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridMemberView.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMemberView.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridMemberView.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridMemberView.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridMemberView.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridMemberView.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMemberView.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridMemberView.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridMemberView.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridMemberView.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridMemberView.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.OddRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.OddRow.Options.UseForeColor = True
        Me.GridMemberView.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.GridMemberView.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.GridMemberView.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.GridMemberView.Appearance.Preview.Options.UseBackColor = True
        Me.GridMemberView.Appearance.Preview.Options.UseFont = True
        Me.GridMemberView.Appearance.Preview.Options.UseForeColor = True
        Me.GridMemberView.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridMemberView.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridMemberView.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMemberView.Appearance.Row.Options.UseBackColor = True
        Me.GridMemberView.Appearance.Row.Options.UseBorderColor = True
        Me.GridMemberView.Appearance.Row.Options.UseForeColor = True
        Me.GridMemberView.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridMemberView.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.GridMemberView.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMemberView.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GridMemberView.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.GridMemberView.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridMemberView.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridMemberView.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMemberView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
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
        'tiMember
        '
        Me.tiMember.AttachedControl = Me.TabControlPanel1
        Me.tiMember.Name = "tiMember"
        Me.tiMember.Text = "Member"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.dgMember)
        Me.TabControlPanel2.Controls.Add(Me.Panel3)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(729, 432)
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
        'dgMember
        '
        Me.dgMember.ContextMenuStrip = Me.cms_gvPurchaseHist
        Me.dgMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgMember.Location = New System.Drawing.Point(1, 151)
        Me.dgMember.MainView = Me.GridPurchaseView
        Me.dgMember.Name = "dgMember"
        Me.dgMember.Size = New System.Drawing.Size(727, 280)
        Me.dgMember.TabIndex = 18
        Me.dgMember.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridPurchaseView})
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
        Me.GridPurchaseView.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridPurchaseView.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.Empty.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(236, Byte), Integer))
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
        Me.GridPurchaseView.Appearance.FocusedCell.BackColor = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(154, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.GridPurchaseView.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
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
        Me.GridPurchaseView.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.GridPurchaseView.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.GridPurchaseView.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridPurchaseView.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.HorzLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.GridPurchaseView.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.OddRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.OddRow.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.GridPurchaseView.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.GridPurchaseView.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.GridPurchaseView.Appearance.Preview.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.Preview.Options.UseFont = True
        Me.GridPurchaseView.Appearance.Preview.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridPurchaseView.Appearance.Row.BorderColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridPurchaseView.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridPurchaseView.Appearance.Row.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.Row.Options.UseBorderColor = True
        Me.GridPurchaseView.Appearance.Row.Options.UseForeColor = True
        Me.GridPurchaseView.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.GridPurchaseView.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.GridPurchaseView.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.GridPurchaseView.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridPurchaseView.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.GridPurchaseView.Appearance.VertLine.Options.UseBackColor = True
        Me.GridPurchaseView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridPurchaseView.GridControl = Me.dgMember
        Me.GridPurchaseView.Name = "GridPurchaseView"
        Me.GridPurchaseView.OptionsBehavior.ReadOnly = True
        Me.GridPurchaseView.OptionsSelection.InvertSelection = True
        Me.GridPurchaseView.OptionsView.ColumnAutoWidth = False
        Me.GridPurchaseView.OptionsView.EnableAppearanceEvenRow = True
        Me.GridPurchaseView.OptionsView.EnableAppearanceOddRow = True
        Me.GridPurchaseView.OptionsView.ShowAutoFilterRow = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.rgFilter)
        Me.Panel3.Controls.Add(Me.lblcode)
        Me.Panel3.Controls.Add(Me.lblName)
        Me.Panel3.Controls.Add(Me.lblStatus)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(727, 150)
        Me.Panel3.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(25, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 23)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Name:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(25, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 23)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Code:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(361, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(196, 23)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Purchase History Filter"
        '
        'rgFilter
        '
        Me.rgFilter.EditValue = "SCANNED"
        Me.rgFilter.Location = New System.Drawing.Point(365, 35)
        Me.rgFilter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.rgFilter.Name = "rgFilter"
        Me.rgFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgFilter.Properties.Appearance.Options.UseFont = True
        Me.rgFilter.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("ALL", "All Items"), New DevExpress.XtraEditors.Controls.RadioGroupItem("LIST", "All Scanned Items"), New DevExpress.XtraEditors.Controls.RadioGroupItem("SCANNED", "Current Scanned Item")})
        Me.rgFilter.Size = New System.Drawing.Size(245, 96)
        Me.rgFilter.TabIndex = 24
        '
        'lblcode
        '
        Me.lblcode.Appearance.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcode.Appearance.Options.UseFont = True
        Me.lblcode.Location = New System.Drawing.Point(99, 10)
        Me.lblcode.Name = "lblcode"
        Me.lblcode.Size = New System.Drawing.Size(23, 22)
        Me.lblcode.TabIndex = 23
        Me.lblcode.Text = "NA"
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblName.Appearance.Options.UseFont = True
        Me.lblName.Appearance.Options.UseForeColor = True
        Me.lblName.Location = New System.Drawing.Point(99, 58)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(26, 22)
        Me.lblName.TabIndex = 22
        Me.lblName.Text = "NA"
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Green
        Me.lblStatus.Location = New System.Drawing.Point(93, 105)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(185, 27)
        Me.lblStatus.TabIndex = 20
        Me.lblStatus.Text = "Online"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(25, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 23)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Mode:"
        '
        'tiHistory
        '
        Me.tiHistory.AttachedControl = Me.TabControlPanel2
        Me.tiHistory.Name = "tiHistory"
        Me.tiHistory.Text = "Purchase History"
        '
        'FnbDataSet
        '
        Me.FnbDataSet.DataSetName = "FNBDataSet"
        Me.FnbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmCustomerEnq
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(729, 528)
        Me.Controls.Add(Me.tcMain)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmCustomerEnq"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Member Purchase History"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Controls.SetChildIndex(Me.plTopBase, 0)
        Me.Controls.SetChildIndex(Me.tcMain, 0)
        Me.plTopBase.ResumeLayout(False)
        Me.plTopBase.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.tcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcMain.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvMember.ResumeLayout(False)
        CType(Me.GridMemberView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.dgMember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvPurchaseHist.ResumeLayout(False)
        CType(Me.GridPurchaseView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.rgFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tcMain As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tiMember As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tiHistory As DevComponents.DotNetBar.TabItem
    Friend WithEvents dgMember As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridPurchaseView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboSearch As System.Windows.Forms.ComboBox
    Friend WithEvents dgSearch As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridMemberView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rgFilter As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cms_gvMember As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSaveMemberLayout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRestoreMemberDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_gvPurchaseHist As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSavePurchaseHistLayout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRestorePurchaseHistDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FnbDataSet As TouchFNB.FNBDataSet

End Class
