<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCshInOut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCshInOut))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BSAcCshInOut = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.SupervisorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.CashierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCshInOutTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCshInOutTableAdapter()
        Me.SupervisorTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.SupervisorTableAdapter()
        Me.CashierTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.CashierTableAdapter()
        Me.tcbrowse = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.plview = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.cboRemark = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSupervisor = New System.Windows.Forms.ComboBox()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboCashier = New System.Windows.Forms.ComboBox()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.txtcshInOut = New System.Windows.Forms.TextBox()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.rbCashIn = New System.Windows.Forms.RadioButton()
        Me.rbCashOut = New System.Windows.Forms.RadioButton()
        Me.tcView = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.dgBrowse = New System.Windows.Forms.DataGridView()
        Me.DocumentNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CshInOut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupervisorId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashierId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashierIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupervisorIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CshInOutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TerminalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EditByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EditDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsSyncDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.tcHistory = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnNew = New System.Windows.Forms.ToolStripButton()
        Me.btnDesign = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlBrowse = New System.Windows.Forms.Panel()
        Me.rdHistory = New System.Windows.Forms.RadioButton()
        Me.rdView = New System.Windows.Forms.RadioButton()
        CType(Me.BSAcCshInOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupervisorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcbrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcbrowse.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.plview.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.pnlBrowse.SuspendLayout()
        Me.SuspendLayout()
        '
        'BSAcCshInOut
        '
        Me.BSAcCshInOut.DataMember = "AcCshInOut"
        Me.BSAcCshInOut.DataSource = Me.FNBDataSet
        Me.BSAcCshInOut.Sort = ""
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SupervisorBindingSource
        '
        Me.SupervisorBindingSource.DataMember = "Supervisor"
        Me.SupervisorBindingSource.DataSource = Me.LookUpDataSetBindingSource
        '
        'LookUpDataSetBindingSource
        '
        Me.LookUpDataSetBindingSource.DataSource = Me.LookUpDataSet
        Me.LookUpDataSetBindingSource.Position = 0
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CashierBindingSource
        '
        Me.CashierBindingSource.DataMember = "Cashier"
        Me.CashierBindingSource.DataSource = Me.LookUpDataSetBindingSource
        '
        'AcCshInOutTableAdapter
        '
        Me.AcCshInOutTableAdapter.ClearBeforeFill = True
        '
        'SupervisorTableAdapter
        '
        Me.SupervisorTableAdapter.ClearBeforeFill = True
        '
        'CashierTableAdapter
        '
        Me.CashierTableAdapter.ClearBeforeFill = True
        '
        'tcbrowse
        '
        Me.tcbrowse.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tcbrowse.CanReorderTabs = True
        Me.tcbrowse.Controls.Add(Me.TabControlPanel2)
        Me.tcbrowse.Controls.Add(Me.TabControlPanel1)
        Me.tcbrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcbrowse.Location = New System.Drawing.Point(0, 130)
        Me.tcbrowse.Name = "tcbrowse"
        Me.tcbrowse.SelectedTabFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tcbrowse.SelectedTabIndex = 0
        Me.tcbrowse.Size = New System.Drawing.Size(889, 528)
        Me.tcbrowse.TabIndex = 16
        Me.tcbrowse.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tcbrowse.Tabs.Add(Me.tcView)
        Me.tcbrowse.Tabs.Add(Me.tcHistory)
        Me.tcbrowse.TabsVisible = False
        Me.tcbrowse.Text = "View"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.plview)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(889, 502)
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
        Me.TabControlPanel2.TabItem = Me.tcView
        '
        'plview
        '
        Me.plview.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plview.Controls.Add(Me.PanelControl1)
        Me.plview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plview.Enabled = False
        Me.plview.Location = New System.Drawing.Point(1, 1)
        Me.plview.Name = "plview"
        Me.plview.Size = New System.Drawing.Size(887, 500)
        Me.plview.TabIndex = 12
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PanelControl8)
        Me.PanelControl1.Controls.Add(Me.btnOK)
        Me.PanelControl1.Controls.Add(Me.btnClear)
        Me.PanelControl1.Controls.Add(Me.btnBackSpace)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel4)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel3)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel2)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.PanelControl7)
        Me.PanelControl1.Controls.Add(Me.PanelControl6)
        Me.PanelControl1.Controls.Add(Me.txtAmount)
        Me.PanelControl1.Controls.Add(Me.txtcshInOut)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(887, 500)
        Me.PanelControl1.TabIndex = 22
        '
        'PanelControl8
        '
        Me.PanelControl8.Controls.Add(Me.PanelControl9)
        Me.PanelControl8.Location = New System.Drawing.Point(27, 334)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelControl8.Size = New System.Drawing.Size(385, 68)
        Me.PanelControl8.TabIndex = 151
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.cboRemark)
        Me.PanelControl9.Controls.Add(Me.LabelControl3)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl9.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(379, 62)
        Me.PanelControl9.TabIndex = 137
        '
        'cboRemark
        '
        Me.cboRemark.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshInOut, "Notes", True))
        Me.cboRemark.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboRemark.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRemark.FormattingEnabled = True
        Me.cboRemark.Items.AddRange(New Object() {"Cash In as Terminal Opening", "Cash In as Money Transfered", "Cash Out as Counter Closed", "Cash Out as Money Transfered"})
        Me.cboRemark.Location = New System.Drawing.Point(0, 29)
        Me.cboRemark.Name = "cboRemark"
        Me.cboRemark.Size = New System.Drawing.Size(382, 30)
        Me.cboRemark.TabIndex = 152
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(4, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 18)
        Me.LabelControl3.TabIndex = 136
        Me.LabelControl3.Text = "Remark"
        '
        'btnOK
        '
        Me.btnOK.AllowFocus = False
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.BackgroundImage = My.Resources.Resources.bluebox112x180
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(727, 232)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(100, 167)
        Me.btnOK.TabIndex = 144
        Me.btnOK.Text = "OK"
        '
        'btnClear
        '
        Me.btnClear.AllowFocus = False
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(727, 146)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClear.Size = New System.Drawing.Size(100, 80)
        Me.btnClear.TabIndex = 145
        Me.btnClear.Text = "Clear"
        '
        'btnBackSpace
        '
        Me.btnBackSpace.AllowFocus = False
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = CType(resources.GetObject("btnBackSpace.BackgroundImage"), System.Drawing.Image)
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = CType(resources.GetObject("btnBackSpace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBackSpace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBackSpace.Location = New System.Drawing.Point(727, 59)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(100, 80)
        Me.btnBackSpace.TabIndex = 143
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.SimpleButton5)
        Me.FlowLayoutPanel4.Controls.Add(Me.SimpleButton4)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(465, 317)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(256, 83)
        Me.FlowLayoutPanel4.TabIndex = 149
        '
        'SimpleButton5
        '
        Me.SimpleButton5.AllowFocus = False
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.BackgroundImage = CType(resources.GetObject("SimpleButton5.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton5.Location = New System.Drawing.Point(0, 3)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton5.Size = New System.Drawing.Size(168, 80)
        Me.SimpleButton5.TabIndex = 0
        Me.SimpleButton5.Text = "0"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.AllowFocus = False
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.BackgroundImage = CType(resources.GetObject("SimpleButton4.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton4.Location = New System.Drawing.Point(176, 3)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton4.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton4.TabIndex = 1
        Me.SimpleButton4.Tag = "."
        Me.SimpleButton4.Text = "."
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.SimpleButton6)
        Me.FlowLayoutPanel3.Controls.Add(Me.SimpleButton7)
        Me.FlowLayoutPanel3.Controls.Add(Me.SimpleButton8)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(465, 230)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel3.TabIndex = 148
        '
        'SimpleButton6
        '
        Me.SimpleButton6.AllowFocus = False
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.BackgroundImage = CType(resources.GetObject("SimpleButton6.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton6.Location = New System.Drawing.Point(0, 3)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton6.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton6.TabIndex = 3
        Me.SimpleButton6.Text = "1"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.AllowFocus = False
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.BackgroundImage = CType(resources.GetObject("SimpleButton7.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton7.Location = New System.Drawing.Point(88, 3)
        Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton7.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton7.TabIndex = 4
        Me.SimpleButton7.Text = "2"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.AllowFocus = False
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.BackgroundImage = CType(resources.GetObject("SimpleButton8.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton8.Location = New System.Drawing.Point(176, 3)
        Me.SimpleButton8.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton8.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton8.TabIndex = 5
        Me.SimpleButton8.Text = "3"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel2.Controls.Add(Me.SimpleButton9)
        Me.FlowLayoutPanel2.Controls.Add(Me.SimpleButton10)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(465, 143)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel2.TabIndex = 147
        '
        'btn4
        '
        Me.btn4.AllowFocus = False
        Me.btn4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Location = New System.Drawing.Point(0, 3)
        Me.btn4.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn4.Size = New System.Drawing.Size(80, 80)
        Me.btn4.TabIndex = 6
        Me.btn4.Text = "4"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.AllowFocus = False
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.BackgroundImage = CType(resources.GetObject("SimpleButton9.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton9.Location = New System.Drawing.Point(88, 3)
        Me.SimpleButton9.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton9.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton9.TabIndex = 7
        Me.SimpleButton9.Text = "5"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.AllowFocus = False
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.BackgroundImage = CType(resources.GetObject("SimpleButton10.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton10.Location = New System.Drawing.Point(176, 3)
        Me.SimpleButton10.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton10.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton10.TabIndex = 8
        Me.SimpleButton10.Text = "6"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton11)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton12)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton13)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(465, 56)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel1.TabIndex = 146
        '
        'SimpleButton11
        '
        Me.SimpleButton11.AllowFocus = False
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.BackgroundImage = CType(resources.GetObject("SimpleButton11.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton11.Location = New System.Drawing.Point(0, 3)
        Me.SimpleButton11.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton11.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton11.TabIndex = 6
        Me.SimpleButton11.Text = "7"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.AllowFocus = False
        Me.SimpleButton12.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton12.Appearance.Options.UseFont = True
        Me.SimpleButton12.BackgroundImage = CType(resources.GetObject("SimpleButton12.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton12.Location = New System.Drawing.Point(88, 3)
        Me.SimpleButton12.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton12.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton12.TabIndex = 7
        Me.SimpleButton12.Text = "8"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.AllowFocus = False
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.BackgroundImage = CType(resources.GetObject("SimpleButton13.BackgroundImage"), System.Drawing.Image)
        Me.SimpleButton13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton13.Location = New System.Drawing.Point(176, 3)
        Me.SimpleButton13.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton13.Size = New System.Drawing.Size(80, 80)
        Me.SimpleButton13.TabIndex = 8
        Me.SimpleButton13.Text = "9"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.PanelControl5)
        Me.PanelControl7.Location = New System.Drawing.Point(273, 466)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelControl7.Size = New System.Drawing.Size(385, 63)
        Me.PanelControl7.TabIndex = 142
        Me.PanelControl7.Visible = False
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.LabelControl1)
        Me.PanelControl5.Controls.Add(Me.cboSupervisor)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(379, 57)
        Me.PanelControl5.TabIndex = 138
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(4, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 18)
        Me.LabelControl1.TabIndex = 136
        Me.LabelControl1.Text = "Supervisor ID"
        '
        'cboSupervisor
        '
        Me.cboSupervisor.BackColor = System.Drawing.Color.White
        Me.cboSupervisor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshInOut, "SupervisorId", True))
        Me.cboSupervisor.DataSource = Me.SupervisorBindingSource
        Me.cboSupervisor.DisplayMember = "Code"
        Me.cboSupervisor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSupervisor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboSupervisor.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSupervisor.FormattingEnabled = True
        Me.cboSupervisor.Location = New System.Drawing.Point(0, 29)
        Me.cboSupervisor.Name = "cboSupervisor"
        Me.cboSupervisor.Size = New System.Drawing.Size(385, 30)
        Me.cboSupervisor.TabIndex = 14
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.PanelControl4)
        Me.PanelControl6.Location = New System.Drawing.Point(27, 159)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Padding = New System.Windows.Forms.Padding(1)
        Me.PanelControl6.Size = New System.Drawing.Size(385, 68)
        Me.PanelControl6.TabIndex = 141
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.LabelControl2)
        Me.PanelControl4.Controls.Add(Me.cboCashier)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(379, 62)
        Me.PanelControl4.TabIndex = 137
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(4, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(74, 18)
        Me.LabelControl2.TabIndex = 136
        Me.LabelControl2.Text = "Cashier ID"
        '
        'cboCashier
        '
        Me.cboCashier.BackColor = System.Drawing.SystemColors.Window
        Me.cboCashier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshInOut, "CashierId", True))
        Me.cboCashier.DataSource = Me.CashierBindingSource
        Me.cboCashier.DisplayMember = "Code"
        Me.cboCashier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboCashier.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCashier.FormattingEnabled = True
        Me.cboCashier.Location = New System.Drawing.Point(0, 28)
        Me.cboCashier.Name = "cboCashier"
        Me.cboCashier.Size = New System.Drawing.Size(385, 30)
        Me.cboCashier.TabIndex = 13
        '
        'txtAmount
        '
        Me.txtAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshInOut, "Amount", True))
        Me.txtAmount.Location = New System.Drawing.Point(27, 252)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.AdvancedModeOptions.Label = "Amount"
        Me.txtAmount.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtAmount.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Properties.Appearance.Options.UseFont = True
        Me.txtAmount.Properties.AutoHeight = False
        Me.txtAmount.Properties.NullText = "0"
        Me.txtAmount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAmount.Size = New System.Drawing.Size(385, 61)
        Me.txtAmount.TabIndex = 139
        '
        'txtcshInOut
        '
        Me.txtcshInOut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshInOut, "CshInOut", True))
        Me.txtcshInOut.Location = New System.Drawing.Point(127, 16)
        Me.txtcshInOut.Name = "txtcshInOut"
        Me.txtcshInOut.Size = New System.Drawing.Size(121, 21)
        Me.txtcshInOut.TabIndex = 11
        Me.txtcshInOut.Visible = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.rbCashIn)
        Me.PanelControl3.Controls.Add(Me.rbCashOut)
        Me.PanelControl3.Location = New System.Drawing.Point(27, 43)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(385, 100)
        Me.PanelControl3.TabIndex = 73
        '
        'rbCashIn
        '
        Me.rbCashIn.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCashIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCashIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbCashIn.FlatAppearance.BorderSize = 0
        Me.rbCashIn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbCashIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCashIn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCashIn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.rbCashIn.Location = New System.Drawing.Point(48, 26)
        Me.rbCashIn.Name = "rbCashIn"
        Me.rbCashIn.Size = New System.Drawing.Size(130, 50)
        Me.rbCashIn.TabIndex = 71
        Me.rbCashIn.Text = "Cash In"
        Me.rbCashIn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCashIn.UseVisualStyleBackColor = False
        '
        'rbCashOut
        '
        Me.rbCashOut.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCashOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCashOut.Checked = True
        Me.rbCashOut.FlatAppearance.BorderSize = 0
        Me.rbCashOut.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbCashOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCashOut.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCashOut.ForeColor = System.Drawing.Color.White
        Me.rbCashOut.Location = New System.Drawing.Point(208, 26)
        Me.rbCashOut.Name = "rbCashOut"
        Me.rbCashOut.Size = New System.Drawing.Size(130, 50)
        Me.rbCashOut.TabIndex = 72
        Me.rbCashOut.TabStop = True
        Me.rbCashOut.Text = "Drop Out"
        Me.rbCashOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCashOut.UseVisualStyleBackColor = False
        '
        'tcView
        '
        Me.tcView.AttachedControl = Me.TabControlPanel2
        Me.tcView.Name = "tcView"
        Me.tcView.Text = "View"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.dgBrowse)
        Me.TabControlPanel1.Controls.Add(Me.BindingNavigator1)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(889, 502)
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
        Me.TabControlPanel1.TabItem = Me.tcHistory
        '
        'dgBrowse
        '
        Me.dgBrowse.AllowUserToAddRows = False
        Me.dgBrowse.AllowUserToDeleteRows = False
        Me.dgBrowse.AutoGenerateColumns = False
        Me.dgBrowse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBrowse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DocumentNo, Me.DocumentTime, Me.CshInOut, Me.SupervisorId, Me.CashierId, Me.Amount, Me.Notes, Me.DocumentNoDataGridViewTextBoxColumn, Me.DocumentDateDataGridViewTextBoxColumn, Me.DocumentTimeDataGridViewTextBoxColumn, Me.CashierIdDataGridViewTextBoxColumn, Me.SupervisorIdDataGridViewTextBoxColumn, Me.AmountDataGridViewTextBoxColumn, Me.CshInOutDataGridViewTextBoxColumn, Me.TerminalDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn, Me.CreateByDataGridViewTextBoxColumn, Me.CreateDateDataGridViewTextBoxColumn, Me.EditByDataGridViewTextBoxColumn, Me.EditDateDataGridViewTextBoxColumn, Me.CounterDataGridViewTextBoxColumn, Me.IsSyncDataGridViewTextBoxColumn})
        Me.dgBrowse.DataSource = Me.BSAcCshInOut
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgBrowse.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBrowse.Location = New System.Drawing.Point(1, 71)
        Me.dgBrowse.Name = "dgBrowse"
        Me.dgBrowse.ReadOnly = True
        Me.dgBrowse.RowTemplate.Height = 30
        Me.dgBrowse.Size = New System.Drawing.Size(887, 430)
        Me.dgBrowse.TabIndex = 1
        '
        'DocumentNo
        '
        Me.DocumentNo.DataPropertyName = "DocumentNo"
        Me.DocumentNo.HeaderText = "Document No"
        Me.DocumentNo.Name = "DocumentNo"
        Me.DocumentNo.ReadOnly = True
        '
        'DocumentTime
        '
        Me.DocumentTime.DataPropertyName = "DocumentTime"
        Me.DocumentTime.HeaderText = "Document Time"
        Me.DocumentTime.Name = "DocumentTime"
        Me.DocumentTime.ReadOnly = True
        Me.DocumentTime.Width = 150
        '
        'CshInOut
        '
        Me.CshInOut.DataPropertyName = "CshInOut"
        Me.CshInOut.HeaderText = "Type"
        Me.CshInOut.Name = "CshInOut"
        Me.CshInOut.ReadOnly = True
        Me.CshInOut.Width = 50
        '
        'SupervisorId
        '
        Me.SupervisorId.DataPropertyName = "SupervisorId"
        Me.SupervisorId.HeaderText = "Supervisor Id"
        Me.SupervisorId.Name = "SupervisorId"
        Me.SupervisorId.ReadOnly = True
        '
        'CashierId
        '
        Me.CashierId.DataPropertyName = "CashierId"
        Me.CashierId.HeaderText = "Cashier Id"
        Me.CashierId.Name = "CashierId"
        Me.CashierId.ReadOnly = True
        '
        'Amount
        '
        Me.Amount.DataPropertyName = "Amount"
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.Amount.DefaultCellStyle = DataGridViewCellStyle5
        Me.Amount.HeaderText = "Amount"
        Me.Amount.Name = "Amount"
        Me.Amount.ReadOnly = True
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        Me.Notes.Width = 300
        '
        'DocumentNoDataGridViewTextBoxColumn
        '
        Me.DocumentNoDataGridViewTextBoxColumn.DataPropertyName = "DocumentNo"
        Me.DocumentNoDataGridViewTextBoxColumn.HeaderText = "DocumentNo"
        Me.DocumentNoDataGridViewTextBoxColumn.Name = "DocumentNoDataGridViewTextBoxColumn"
        Me.DocumentNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DocumentDateDataGridViewTextBoxColumn
        '
        Me.DocumentDateDataGridViewTextBoxColumn.DataPropertyName = "DocumentDate"
        Me.DocumentDateDataGridViewTextBoxColumn.HeaderText = "DocumentDate"
        Me.DocumentDateDataGridViewTextBoxColumn.Name = "DocumentDateDataGridViewTextBoxColumn"
        Me.DocumentDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DocumentTimeDataGridViewTextBoxColumn
        '
        Me.DocumentTimeDataGridViewTextBoxColumn.DataPropertyName = "DocumentTime"
        Me.DocumentTimeDataGridViewTextBoxColumn.HeaderText = "DocumentTime"
        Me.DocumentTimeDataGridViewTextBoxColumn.Name = "DocumentTimeDataGridViewTextBoxColumn"
        Me.DocumentTimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CashierIdDataGridViewTextBoxColumn
        '
        Me.CashierIdDataGridViewTextBoxColumn.DataPropertyName = "CashierId"
        Me.CashierIdDataGridViewTextBoxColumn.HeaderText = "CashierId"
        Me.CashierIdDataGridViewTextBoxColumn.Name = "CashierIdDataGridViewTextBoxColumn"
        Me.CashierIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SupervisorIdDataGridViewTextBoxColumn
        '
        Me.SupervisorIdDataGridViewTextBoxColumn.DataPropertyName = "SupervisorId"
        Me.SupervisorIdDataGridViewTextBoxColumn.HeaderText = "SupervisorId"
        Me.SupervisorIdDataGridViewTextBoxColumn.Name = "SupervisorIdDataGridViewTextBoxColumn"
        Me.SupervisorIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AmountDataGridViewTextBoxColumn
        '
        Me.AmountDataGridViewTextBoxColumn.DataPropertyName = "Amount"
        Me.AmountDataGridViewTextBoxColumn.HeaderText = "Amount"
        Me.AmountDataGridViewTextBoxColumn.Name = "AmountDataGridViewTextBoxColumn"
        Me.AmountDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CshInOutDataGridViewTextBoxColumn
        '
        Me.CshInOutDataGridViewTextBoxColumn.DataPropertyName = "CshInOut"
        Me.CshInOutDataGridViewTextBoxColumn.HeaderText = "CshInOut"
        Me.CshInOutDataGridViewTextBoxColumn.Name = "CshInOutDataGridViewTextBoxColumn"
        Me.CshInOutDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TerminalDataGridViewTextBoxColumn
        '
        Me.TerminalDataGridViewTextBoxColumn.DataPropertyName = "Terminal"
        Me.TerminalDataGridViewTextBoxColumn.HeaderText = "Terminal"
        Me.TerminalDataGridViewTextBoxColumn.Name = "TerminalDataGridViewTextBoxColumn"
        Me.TerminalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreateByDataGridViewTextBoxColumn
        '
        Me.CreateByDataGridViewTextBoxColumn.DataPropertyName = "CreateBy"
        Me.CreateByDataGridViewTextBoxColumn.HeaderText = "CreateBy"
        Me.CreateByDataGridViewTextBoxColumn.Name = "CreateByDataGridViewTextBoxColumn"
        Me.CreateByDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreateDateDataGridViewTextBoxColumn
        '
        Me.CreateDateDataGridViewTextBoxColumn.DataPropertyName = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn.HeaderText = "CreateDate"
        Me.CreateDateDataGridViewTextBoxColumn.Name = "CreateDateDataGridViewTextBoxColumn"
        Me.CreateDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EditByDataGridViewTextBoxColumn
        '
        Me.EditByDataGridViewTextBoxColumn.DataPropertyName = "EditBy"
        Me.EditByDataGridViewTextBoxColumn.HeaderText = "EditBy"
        Me.EditByDataGridViewTextBoxColumn.Name = "EditByDataGridViewTextBoxColumn"
        Me.EditByDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EditDateDataGridViewTextBoxColumn
        '
        Me.EditDateDataGridViewTextBoxColumn.DataPropertyName = "EditDate"
        Me.EditDateDataGridViewTextBoxColumn.HeaderText = "EditDate"
        Me.EditDateDataGridViewTextBoxColumn.Name = "EditDateDataGridViewTextBoxColumn"
        Me.EditDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CounterDataGridViewTextBoxColumn
        '
        Me.CounterDataGridViewTextBoxColumn.DataPropertyName = "Counter"
        Me.CounterDataGridViewTextBoxColumn.HeaderText = "Counter"
        Me.CounterDataGridViewTextBoxColumn.Name = "CounterDataGridViewTextBoxColumn"
        Me.CounterDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IsSyncDataGridViewTextBoxColumn
        '
        Me.IsSyncDataGridViewTextBoxColumn.DataPropertyName = "IsSync"
        Me.IsSyncDataGridViewTextBoxColumn.HeaderText = "IsSync"
        Me.IsSyncDataGridViewTextBoxColumn.Name = "IsSyncDataGridViewTextBoxColumn"
        Me.IsSyncDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BindingSource = Me.BSAcCshInOut
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFirst, Me.btnPrevious, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.btnNext, Me.btnLast, Me.BindingNavigatorSeparator2, Me.cboRecord, Me.btnGenerate})
        Me.BindingNavigator1.Location = New System.Drawing.Point(1, 1)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(887, 70)
        Me.BindingNavigator1.TabIndex = 3
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(60, 67)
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
        Me.btnPrevious.Image = My.Resources.Resources.Button_Rewind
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
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btnLast.Image = My.Resources.Resources.Button_Last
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
        Me.cboRecord.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecord.Items.AddRange(New Object() {"This Month", "All History"})
        Me.cboRecord.Name = "cboRecord"
        Me.cboRecord.Size = New System.Drawing.Size(140, 70)
        '
        'btnGenerate
        '
        Me.btnGenerate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGenerate.Image = My.Resources.Resources.Search
        Me.btnGenerate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(64, 67)
        Me.btnGenerate.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnGenerate.ToolTipText = "F10"
        '
        'tcHistory
        '
        Me.tcHistory.AttachedControl = Me.TabControlPanel1
        Me.tcHistory.Name = "tcHistory"
        Me.tcHistory.Text = "History Record"
        '
        'pnlBottom
        '
        Me.pnlBottom.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pnlBottom.Appearance.Options.UseBackColor = True
        Me.pnlBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBottom.Controls.Add(Me.ToolStrip1)
        Me.pnlBottom.Controls.Add(Me.PanelControl2)
        Me.pnlBottom.Controls.Add(Me.btnCancel)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 658)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(889, 110)
        Me.pnlBottom.TabIndex = 70
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNew, Me.btnDesign, Me.btnPrint})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(511, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(211, 110)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "Terminal Setting"
        '
        'btnNew
        '
        Me.btnNew.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.Black
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnNew.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(52, 110)
        Me.btnNew.Text = "New"
        Me.btnNew.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnNew.ToolTipText = "New (F2)"
        '
        'btnDesign
        '
        Me.btnDesign.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesign.ForeColor = System.Drawing.Color.Black
        Me.btnDesign.Image = CType(resources.GetObject("btnDesign.Image"), System.Drawing.Image)
        Me.btnDesign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDesign.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Padding = New System.Windows.Forms.Padding(12, 0, 11, 0)
        Me.btnDesign.Size = New System.Drawing.Size(75, 110)
        Me.btnDesign.Text = "Design"
        Me.btnDesign.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Image = My.Resources.Resources.print_48
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Padding = New System.Windows.Forms.Padding(14, 0, 14, 0)
        Me.btnPrint.Size = New System.Drawing.Size(80, 110)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.ToolTipText = "Print (F6)"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnSave)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(722, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(167, 110)
        Me.PanelControl2.TabIndex = 12
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(18, 25)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(135, 62)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTip = "Save (Ctl + Enter)"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Enabled = False
        Me.btnCancel.Location = New System.Drawing.Point(12, 25)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(135, 62)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTip = "Cancel (Ctl + C)"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel2.Controls.Add(Me.ToolStrip2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(889, 80)
        Me.Panel2.TabIndex = 71
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKeyboard, Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(745, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip2.Size = New System.Drawing.Size(144, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Padding = New System.Windows.Forms.Padding(5, 0, 4, 0)
        Me.btnKeyboard.Size = New System.Drawing.Size(70, 77)
        Me.btnKeyboard.Text = "&Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Padding = New System.Windows.Forms.Padding(13, 0, 13, 0)
        Me.btnClose.Size = New System.Drawing.Size(70, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(217, 47)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Cash In/Out"
        '
        'pnlBrowse
        '
        Me.pnlBrowse.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlBrowse.Controls.Add(Me.rdHistory)
        Me.pnlBrowse.Controls.Add(Me.rdView)
        Me.pnlBrowse.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlBrowse.Location = New System.Drawing.Point(0, 80)
        Me.pnlBrowse.Name = "pnlBrowse"
        Me.pnlBrowse.Size = New System.Drawing.Size(889, 50)
        Me.pnlBrowse.TabIndex = 72
        '
        'rdHistory
        '
        Me.rdHistory.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdHistory.AutoEllipsis = True
        Me.rdHistory.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdHistory.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdHistory.FlatAppearance.BorderSize = 0
        Me.rdHistory.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdHistory.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdHistory.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdHistory.ImageIndex = 0
        Me.rdHistory.Location = New System.Drawing.Point(95, 0)
        Me.rdHistory.Name = "rdHistory"
        Me.rdHistory.Size = New System.Drawing.Size(95, 50)
        Me.rdHistory.TabIndex = 17
        Me.rdHistory.Text = "History"
        Me.rdHistory.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdHistory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdHistory.UseVisualStyleBackColor = False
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
        Me.rdView.TabIndex = 18
        Me.rdView.TabStop = True
        Me.rdView.Text = "View"
        Me.rdView.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdView.UseVisualStyleBackColor = False
        '
        'frmCshInOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(889, 768)
        Me.Controls.Add(Me.tcbrowse)
        Me.Controls.Add(Me.pnlBrowse)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmCshInOut"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Person"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BSAcCshInOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupervisorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcbrowse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcbrowse.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.plview.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl9.PerformLayout()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.pnlBrowse.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents BSAcCshInOut As System.Windows.Forms.BindingSource
    Friend WithEvents AcCshInOutTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcCshInOutTableAdapter
    Friend WithEvents LookUpDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookUpDataSet As TouchFNB.LookUpDataSet
    Friend WithEvents SupervisorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupervisorTableAdapter As TouchFNB.LookUpDataSetTableAdapters.SupervisorTableAdapter
    Friend WithEvents CashierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CashierTableAdapter As TouchFNB.LookUpDataSetTableAdapters.CashierTableAdapter
    Friend WithEvents tcbrowse As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tcHistory As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tcView As DevComponents.DotNetBar.TabItem
    Friend WithEvents dgBrowse As System.Windows.Forms.DataGridView
    Friend WithEvents plview As System.Windows.Forms.Panel
    Friend WithEvents txtcshInOut As System.Windows.Forms.TextBox
    Friend WithEvents cboSupervisor As System.Windows.Forms.ComboBox
    Friend WithEvents cboCashier As System.Windows.Forms.ComboBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cboRecord As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnGenerate As System.Windows.Forms.ToolStripButton
    Friend WithEvents DocumentNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocumentTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CshInOut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupervisorId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CashierId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocumentNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocumentDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DocumentTimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CashierIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupervisorIdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CshInOutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TerminalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreateDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EditByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EditDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CounterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsSyncDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDesign As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlBrowse As System.Windows.Forms.Panel
    Friend WithEvents rdHistory As System.Windows.Forms.RadioButton
    Friend WithEvents rdView As System.Windows.Forms.RadioButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents rbCashIn As System.Windows.Forms.RadioButton
    Friend WithEvents rbCashOut As System.Windows.Forms.RadioButton
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackSpace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As FlowLayoutPanel
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cboRemark As ComboBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
