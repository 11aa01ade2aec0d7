Partial Class frmInCardUploadSale
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInCardUploadSale))
        Me.xtcSummary = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpMain = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.lblStampUpload = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.lblPendingUpload = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.xtpUpload = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.GrdInCardPending = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.GrnINCardStampPending = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.tpFailedUpload = New DevExpress.XtraTab.XtraTabPage()
        Me.gvFailedUpload = New DevExpress.XtraGrid.GridControl()
        Me.bsIncardFailedUpload = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.grdFailedUpload = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardOpenPointBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardPointCollect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardSaleApprovalNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardRedeemAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardRedeemApprovalNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardPointRedeem = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardPointBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardIsUploadFailed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInCardUploadFailedLog = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsUpload = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.grnStampFailedUpload = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.tpSubmitted = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.GrdShowAllHistory = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.AcInCardRenewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnReuploadErrorRecord = New System.Windows.Forms.Button()
        Me.btnShowAllHistory = New System.Windows.Forms.Button()
        Me.InCardCreditRedeemPendingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcInCardRenewTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcInCardRenewTableAdapter()
        Me.InCardCreditRedeemPendingTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.InCardCreditRedeemPendingTableAdapter()
        Me.IncardErrorUploadRecordTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.IncardErrorUploadRecordTableAdapter()
        Me.AcCSMINCardStampTrx = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCSMINCardStampTrxTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSMINCardStampTrxTableAdapter()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdComplete = New System.Windows.Forms.RadioButton()
        Me.rdFailed = New System.Windows.Forms.RadioButton()
        Me.rdUpload = New System.Windows.Forms.RadioButton()
        Me.rdSummary = New System.Windows.Forms.RadioButton()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.colIsExchangeTransaction = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.xtcSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcSummary.SuspendLayout()
        Me.xtpMain.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpUpload.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GrdInCardPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.GrnINCardStampPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpFailedUpload.SuspendLayout()
        CType(Me.gvFailedUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIncardFailedUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdFailedUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.grnStampFailedUpload, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSubmitted.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.GrdShowAllHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcInCardRenewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InCardCreditRedeemPendingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCSMINCardStampTrx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        Me.SuspendLayout()
        '
        'xtcSummary
        '
        Me.xtcSummary.Appearance.BackColor = System.Drawing.Color.White
        Me.xtcSummary.Appearance.Options.UseBackColor = True
        Me.xtcSummary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcSummary.Location = New System.Drawing.Point(10, 60)
        Me.xtcSummary.Name = "xtcSummary"
        Me.xtcSummary.SelectedTabPage = Me.xtpMain
        Me.xtcSummary.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.xtcSummary.Size = New System.Drawing.Size(1004, 489)
        Me.xtcSummary.TabIndex = 30
        Me.xtcSummary.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpMain, Me.xtpUpload, Me.tpFailedUpload, Me.tpSubmitted})
        '
        'xtpMain
        '
        Me.xtpMain.Controls.Add(Me.PanelControl11)
        Me.xtpMain.Name = "xtpMain"
        Me.xtpMain.Size = New System.Drawing.Size(1002, 487)
        Me.xtpMain.Text = "Summary"
        '
        'PanelControl11
        '
        Me.PanelControl11.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl11.Appearance.Options.UseBackColor = True
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl11.Controls.Add(Me.PanelControl13)
        Me.PanelControl11.Controls.Add(Me.PanelControl12)
        Me.PanelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl11.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(1002, 487)
        Me.PanelControl11.TabIndex = 0
        '
        'PanelControl13
        '
        Me.PanelControl13.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl13.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.PanelControl13.Appearance.Options.UseBackColor = True
        Me.PanelControl13.Appearance.Options.UseBorderColor = True
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl13.Controls.Add(Me.lblStampUpload)
        Me.PanelControl13.Controls.Add(Me.LabelControl5)
        Me.PanelControl13.Controls.Add(Me.PictureEdit2)
        Me.PanelControl13.Location = New System.Drawing.Point(338, 25)
        Me.PanelControl13.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(263, 217)
        Me.PanelControl13.TabIndex = 1
        '
        'lblStampUpload
        '
        Me.lblStampUpload.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStampUpload.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.lblStampUpload.Appearance.Options.UseFont = True
        Me.lblStampUpload.Appearance.Options.UseForeColor = True
        Me.lblStampUpload.Location = New System.Drawing.Point(41, 106)
        Me.lblStampUpload.Name = "lblStampUpload"
        Me.lblStampUpload.Size = New System.Drawing.Size(0, 22)
        Me.lblStampUpload.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(39, 75)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(162, 18)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "Stamp Pending Upload"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(39, 21)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit2.Size = New System.Drawing.Size(36, 36)
        Me.PictureEdit2.TabIndex = 1
        '
        'PanelControl12
        '
        Me.PanelControl12.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl12.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.PanelControl12.Appearance.Options.UseBackColor = True
        Me.PanelControl12.Appearance.Options.UseBorderColor = True
        Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl12.Controls.Add(Me.lblPendingUpload)
        Me.PanelControl12.Controls.Add(Me.LabelControl4)
        Me.PanelControl12.Controls.Add(Me.PictureEdit1)
        Me.PanelControl12.Location = New System.Drawing.Point(21, 25)
        Me.PanelControl12.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(263, 217)
        Me.PanelControl12.TabIndex = 0
        '
        'lblPendingUpload
        '
        Me.lblPendingUpload.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPendingUpload.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(108, Byte), Integer), CType(CType(121, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.lblPendingUpload.Appearance.Options.UseFont = True
        Me.lblPendingUpload.Appearance.Options.UseForeColor = True
        Me.lblPendingUpload.Location = New System.Drawing.Point(39, 118)
        Me.lblPendingUpload.Name = "lblPendingUpload"
        Me.lblPendingUpload.Size = New System.Drawing.Size(0, 22)
        Me.lblPendingUpload.TabIndex = 2
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(39, 77)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(152, 18)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Point Pending Upload"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(37, 21)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Size = New System.Drawing.Size(36, 36)
        Me.PictureEdit1.TabIndex = 0
        '
        'xtpUpload
        '
        Me.xtpUpload.Controls.Add(Me.PanelControl2)
        Me.xtpUpload.Name = "xtpUpload"
        Me.xtpUpload.Size = New System.Drawing.Size(1002, 487)
        Me.xtpUpload.Text = "Pending Upload to INCard Server"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.GrdInCardPending)
        Me.PanelControl2.Controls.Add(Me.PanelControl6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1002, 487)
        Me.PanelControl2.TabIndex = 1
        '
        'GrdInCardPending
        '
        Me.GrdInCardPending.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdInCardPending.Location = New System.Drawing.Point(2, 2)
        Me.GrdInCardPending.MainView = Me.GridView1
        Me.GrdInCardPending.Name = "GrdInCardPending"
        Me.GrdInCardPending.Size = New System.Drawing.Size(998, 317)
        Me.GrdInCardPending.TabIndex = 0
        Me.GrdInCardPending.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.GridControl = Me.GrdInCardPending
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 50
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.GrnINCardStampPending)
        Me.PanelControl6.Controls.Add(Me.LabelControl2)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl6.Location = New System.Drawing.Point(2, 319)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(998, 166)
        Me.PanelControl6.TabIndex = 3
        '
        'GrnINCardStampPending
        '
        Me.GrnINCardStampPending.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrnINCardStampPending.Location = New System.Drawing.Point(2, 20)
        Me.GrnINCardStampPending.MainView = Me.GridView4
        Me.GrnINCardStampPending.Name = "GrnINCardStampPending"
        Me.GrnINCardStampPending.Size = New System.Drawing.Size(994, 144)
        Me.GrnINCardStampPending.TabIndex = 2
        Me.GrnINCardStampPending.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView4.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView4.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView4.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView4.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView4.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView4.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView4.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView4.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView4.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.Row.Options.UseBackColor = True
        Me.GridView4.Appearance.Row.Options.UseForeColor = True
        Me.GridView4.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView4.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView4.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView4.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView4.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4})
        Me.GridView4.GridControl = Me.GrnINCardStampPending
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsBehavior.ReadOnly = True
        Me.GridView4.OptionsCustomization.AllowGroup = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        Me.GridView4.RowHeight = 50
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Document No"
        Me.GridColumn1.FieldName = "DocumentNo"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Member No"
        Me.GridColumn2.FieldName = "CardID"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Transaction Date"
        Me.GridColumn3.FieldName = "DocumentDate"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Stamp Item To Redeem"
        Me.GridColumn4.FieldName = "Stampitem"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl2.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.LabelControl2.Size = New System.Drawing.Size(232, 18)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Pending Upload Stamp Record  to INCard Server"
        '
        'tpFailedUpload
        '
        Me.tpFailedUpload.Controls.Add(Me.gvFailedUpload)
        Me.tpFailedUpload.Controls.Add(Me.PanelControl7)
        Me.tpFailedUpload.Margin = New System.Windows.Forms.Padding(2)
        Me.tpFailedUpload.Name = "tpFailedUpload"
        Me.tpFailedUpload.Size = New System.Drawing.Size(1002, 464)
        Me.tpFailedUpload.Text = "Failed Upload Record"
        '
        'gvFailedUpload
        '
        Me.gvFailedUpload.DataSource = Me.bsIncardFailedUpload
        Me.gvFailedUpload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gvFailedUpload.Location = New System.Drawing.Point(0, 0)
        Me.gvFailedUpload.MainView = Me.grdFailedUpload
        Me.gvFailedUpload.Name = "gvFailedUpload"
        Me.gvFailedUpload.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemCheckEdit3, Me.RepositoryItemCheckEdit4})
        Me.gvFailedUpload.Size = New System.Drawing.Size(1002, 298)
        Me.gvFailedUpload.TabIndex = 28
        Me.gvFailedUpload.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdFailedUpload})
        '
        'bsIncardFailedUpload
        '
        Me.bsIncardFailedUpload.DataMember = "IncardErrorUploadRecord"
        Me.bsIncardFailedUpload.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdFailedUpload
        '
        Me.grdFailedUpload.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdFailedUpload.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.grdFailedUpload.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdFailedUpload.Appearance.FocusedCell.Options.UseForeColor = True
        Me.grdFailedUpload.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdFailedUpload.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.grdFailedUpload.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdFailedUpload.Appearance.FocusedRow.Options.UseForeColor = True
        Me.grdFailedUpload.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.grdFailedUpload.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.grdFailedUpload.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdFailedUpload.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.grdFailedUpload.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grdFailedUpload.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.grdFailedUpload.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.grdFailedUpload.Appearance.HorzLine.Options.UseBackColor = True
        Me.grdFailedUpload.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.grdFailedUpload.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.grdFailedUpload.Appearance.Row.Options.UseBackColor = True
        Me.grdFailedUpload.Appearance.Row.Options.UseForeColor = True
        Me.grdFailedUpload.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.grdFailedUpload.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.grdFailedUpload.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdFailedUpload.Appearance.SelectedRow.Options.UseForeColor = True
        Me.grdFailedUpload.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.grdFailedUpload.Appearance.VertLine.Options.UseBackColor = True
        Me.grdFailedUpload.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentDate, Me.colDocumentNo, Me.colInCardNo, Me.colInCardName, Me.colAmount, Me.colDiscount, Me.colInCardOpenPointBalance, Me.colInCardPointCollect, Me.colInCardSaleApprovalNo, Me.colInCardRedeemAmount, Me.colInCardRedeemApprovalNo, Me.colInCardPointRedeem, Me.colInCardPointBalance, Me.colInCardIsUploadFailed, Me.colInCardUploadFailedLog, Me.colIsUpload, Me.colIsExchangeTransaction})
        Me.grdFailedUpload.GridControl = Me.gvFailedUpload
        Me.grdFailedUpload.Name = "grdFailedUpload"
        Me.grdFailedUpload.OptionsBehavior.AllowIncrementalSearch = True
        Me.grdFailedUpload.OptionsCustomization.AllowGroup = False
        Me.grdFailedUpload.OptionsSelection.MultiSelect = True
        Me.grdFailedUpload.OptionsSelection.ShowCheckBoxSelectorInColumnHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdFailedUpload.OptionsView.ShowAutoFilterRow = True
        Me.grdFailedUpload.OptionsView.ShowFooter = True
        Me.grdFailedUpload.OptionsView.ShowGroupPanel = False
        Me.grdFailedUpload.OptionsView.ShowIndicator = False
        Me.grdFailedUpload.RowHeight = 50
        '
        'colDocumentDate
        '
        Me.colDocumentDate.FieldName = "DocumentDate"
        Me.colDocumentDate.Name = "colDocumentDate"
        Me.colDocumentDate.OptionsColumn.ReadOnly = True
        Me.colDocumentDate.Visible = True
        Me.colDocumentDate.VisibleIndex = 2
        Me.colDocumentDate.Width = 142
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.OptionsColumn.ReadOnly = True
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 1
        Me.colDocumentNo.Width = 108
        '
        'colInCardNo
        '
        Me.colInCardNo.FieldName = "InCardNo"
        Me.colInCardNo.Name = "colInCardNo"
        Me.colInCardNo.OptionsColumn.ReadOnly = True
        Me.colInCardNo.Visible = True
        Me.colInCardNo.VisibleIndex = 3
        Me.colInCardNo.Width = 210
        '
        'colInCardName
        '
        Me.colInCardName.FieldName = "InCardName"
        Me.colInCardName.Name = "colInCardName"
        Me.colInCardName.OptionsColumn.ReadOnly = True
        Me.colInCardName.Visible = True
        Me.colInCardName.VisibleIndex = 4
        Me.colInCardName.Width = 226
        '
        'colAmount
        '
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 5
        Me.colAmount.Width = 151
        '
        'colDiscount
        '
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.OptionsColumn.ReadOnly = True
        Me.colDiscount.Width = 88
        '
        'colInCardOpenPointBalance
        '
        Me.colInCardOpenPointBalance.FieldName = "InCardOpenPointBalance"
        Me.colInCardOpenPointBalance.Name = "colInCardOpenPointBalance"
        Me.colInCardOpenPointBalance.OptionsColumn.ReadOnly = True
        Me.colInCardOpenPointBalance.Width = 175
        '
        'colInCardPointCollect
        '
        Me.colInCardPointCollect.FieldName = "InCardPointCollect"
        Me.colInCardPointCollect.Name = "colInCardPointCollect"
        Me.colInCardPointCollect.OptionsColumn.ReadOnly = True
        Me.colInCardPointCollect.Width = 170
        '
        'colInCardSaleApprovalNo
        '
        Me.colInCardSaleApprovalNo.FieldName = "InCardSaleApprovalNo"
        Me.colInCardSaleApprovalNo.Name = "colInCardSaleApprovalNo"
        Me.colInCardSaleApprovalNo.OptionsColumn.ReadOnly = True
        Me.colInCardSaleApprovalNo.Width = 224
        '
        'colInCardRedeemAmount
        '
        Me.colInCardRedeemAmount.FieldName = "InCardRedeemAmount"
        Me.colInCardRedeemAmount.Name = "colInCardRedeemAmount"
        Me.colInCardRedeemAmount.OptionsColumn.ReadOnly = True
        Me.colInCardRedeemAmount.Width = 226
        '
        'colInCardRedeemApprovalNo
        '
        Me.colInCardRedeemApprovalNo.FieldName = "InCardRedeemApprovalNo"
        Me.colInCardRedeemApprovalNo.Name = "colInCardRedeemApprovalNo"
        Me.colInCardRedeemApprovalNo.OptionsColumn.ReadOnly = True
        Me.colInCardRedeemApprovalNo.Width = 204
        '
        'colInCardPointRedeem
        '
        Me.colInCardPointRedeem.FieldName = "InCardPointRedeem"
        Me.colInCardPointRedeem.Name = "colInCardPointRedeem"
        Me.colInCardPointRedeem.OptionsColumn.ReadOnly = True
        Me.colInCardPointRedeem.Width = 195
        '
        'colInCardPointBalance
        '
        Me.colInCardPointBalance.FieldName = "InCardPointBalance"
        Me.colInCardPointBalance.Name = "colInCardPointBalance"
        Me.colInCardPointBalance.OptionsColumn.ReadOnly = True
        Me.colInCardPointBalance.Width = 104
        '
        'colInCardIsUploadFailed
        '
        Me.colInCardIsUploadFailed.FieldName = "InCardIsUploadFailed"
        Me.colInCardIsUploadFailed.Name = "colInCardIsUploadFailed"
        Me.colInCardIsUploadFailed.OptionsColumn.ReadOnly = True
        Me.colInCardIsUploadFailed.Width = 202
        '
        'colInCardUploadFailedLog
        '
        Me.colInCardUploadFailedLog.FieldName = "InCardUploadFailedLog"
        Me.colInCardUploadFailedLog.Name = "colInCardUploadFailedLog"
        Me.colInCardUploadFailedLog.OptionsColumn.ReadOnly = True
        Me.colInCardUploadFailedLog.Visible = True
        Me.colInCardUploadFailedLog.VisibleIndex = 6
        Me.colInCardUploadFailedLog.Width = 439
        '
        'colIsUpload
        '
        Me.colIsUpload.ColumnEdit = Me.RepositoryItemCheckEdit4
        Me.colIsUpload.FieldName = "IsUpload"
        Me.colIsUpload.Name = "colIsUpload"
        Me.colIsUpload.Visible = True
        Me.colIsUpload.VisibleIndex = 0
        Me.colIsUpload.Width = 93
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.DisplayValueChecked = "Y"
        Me.RepositoryItemCheckEdit4.DisplayValueUnchecked = "N"
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        Me.RepositoryItemCheckEdit4.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit4.ValueUnchecked = "N"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.DisplayValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.DisplayValueUnchecked = "N"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.DisplayValueChecked = "True"
        Me.RepositoryItemCheckEdit2.DisplayValueUnchecked = "False"
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.DisplayValueChecked = "Y"
        Me.RepositoryItemCheckEdit3.DisplayValueUnchecked = "N"
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'PanelControl7
        '
        Me.PanelControl7.Controls.Add(Me.grnStampFailedUpload)
        Me.PanelControl7.Controls.Add(Me.LabelControl3)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl7.Location = New System.Drawing.Point(0, 298)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(1002, 166)
        Me.PanelControl7.TabIndex = 30
        '
        'grnStampFailedUpload
        '
        Me.grnStampFailedUpload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grnStampFailedUpload.Location = New System.Drawing.Point(2, 20)
        Me.grnStampFailedUpload.MainView = Me.GridView5
        Me.grnStampFailedUpload.Name = "grnStampFailedUpload"
        Me.grnStampFailedUpload.Size = New System.Drawing.Size(998, 144)
        Me.grnStampFailedUpload.TabIndex = 2
        Me.grnStampFailedUpload.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView5.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView5.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView5.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView5.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView5.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView5.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView5.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView5.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView5.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView5.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView5.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.Row.Options.UseBackColor = True
        Me.GridView5.Appearance.Row.Options.UseForeColor = True
        Me.GridView5.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView5.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView5.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView5.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView5.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn8, Me.GridColumn10})
        Me.GridView5.GridControl = Me.grnStampFailedUpload
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsBehavior.ReadOnly = True
        Me.GridView5.OptionsCustomization.AllowGroup = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.RowHeight = 50
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Document No"
        Me.GridColumn5.FieldName = "DocumentNo"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Member No"
        Me.GridColumn6.FieldName = "CardID"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Transaction Date"
        Me.GridColumn7.FieldName = "DocumentDate"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Stamp ID"
        Me.GridColumn9.FieldName = "AcIncardStampId"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 3
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Stamp Awarded"
        Me.GridColumn8.FieldName = "InCardStamp"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Redemption Log"
        Me.GridColumn10.FieldName = "InCardStampFailedUpload"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Location = New System.Drawing.Point(2, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.LabelControl3.Size = New System.Drawing.Size(335, 18)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "Failed Upload Stamp Record  to INCard Server (Not Able to Reupload)"
        '
        'tpSubmitted
        '
        Me.tpSubmitted.Controls.Add(Me.PanelControl4)
        Me.tpSubmitted.Name = "tpSubmitted"
        Me.tpSubmitted.Size = New System.Drawing.Size(1002, 487)
        Me.tpSubmitted.Text = "Uploaded to INCard Server"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.GrdShowAllHistory)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1002, 487)
        Me.PanelControl4.TabIndex = 1
        '
        'GrdShowAllHistory
        '
        Me.GrdShowAllHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrdShowAllHistory.Location = New System.Drawing.Point(2, 2)
        Me.GrdShowAllHistory.MainView = Me.GridView2
        Me.GrdShowAllHistory.Name = "GrdShowAllHistory"
        Me.GrdShowAllHistory.Size = New System.Drawing.Size(998, 483)
        Me.GrdShowAllHistory.TabIndex = 1
        Me.GrdShowAllHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView2.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView2.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.Row.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView2.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView2.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView2.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView2.GridControl = Me.GrdShowAllHistory
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.AllowIncrementalSearch = True
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsBehavior.ReadOnly = True
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.RowHeight = 50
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
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(371, 32)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(250, 60)
        Me.btnOK.TabIndex = 18
        Me.btnOK.Text = "Upload Now"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnReuploadErrorRecord
        '
        Me.btnReuploadErrorRecord.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.btnReuploadErrorRecord.AutoSize = True
        Me.btnReuploadErrorRecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReuploadErrorRecord.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnReuploadErrorRecord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReuploadErrorRecord.ForeColor = System.Drawing.Color.White
        Me.btnReuploadErrorRecord.Location = New System.Drawing.Point(378, 32)
        Me.btnReuploadErrorRecord.Name = "btnReuploadErrorRecord"
        Me.btnReuploadErrorRecord.Size = New System.Drawing.Size(233, 60)
        Me.btnReuploadErrorRecord.TabIndex = 18
        Me.btnReuploadErrorRecord.Text = "Upload Selected Record"
        Me.btnReuploadErrorRecord.UseVisualStyleBackColor = False
        Me.btnReuploadErrorRecord.Visible = False
        '
        'btnShowAllHistory
        '
        Me.btnShowAllHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.btnShowAllHistory.AutoSize = True
        Me.btnShowAllHistory.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnShowAllHistory.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnShowAllHistory.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowAllHistory.ForeColor = System.Drawing.Color.White
        Me.btnShowAllHistory.Location = New System.Drawing.Point(385, 32)
        Me.btnShowAllHistory.Name = "btnShowAllHistory"
        Me.btnShowAllHistory.Size = New System.Drawing.Size(220, 60)
        Me.btnShowAllHistory.TabIndex = 18
        Me.btnShowAllHistory.Text = "Show All History Record"
        Me.btnShowAllHistory.UseVisualStyleBackColor = False
        Me.btnShowAllHistory.Visible = False
        '
        'InCardCreditRedeemPendingBindingSource
        '
        Me.InCardCreditRedeemPendingBindingSource.DataMember = "InCardCreditRedeemPending"
        Me.InCardCreditRedeemPendingBindingSource.DataSource = Me.LookUpDataSet
        '
        'AcInCardRenewTableAdapter
        '
        Me.AcInCardRenewTableAdapter.ClearBeforeFill = True
        '
        'InCardCreditRedeemPendingTableAdapter
        '
        Me.InCardCreditRedeemPendingTableAdapter.ClearBeforeFill = True
        '
        'IncardErrorUploadRecordTableAdapter
        '
        Me.IncardErrorUploadRecordTableAdapter.ClearBeforeFill = True
        '
        'AcCSMINCardStampTrx
        '
        Me.AcCSMINCardStampTrx.DataMember = "AcCSMINCardStampTrx"
        Me.AcCSMINCardStampTrx.DataSource = Me.FNBDataSet
        '
        'AcCSMINCardStampTrxTableAdapter
        '
        Me.AcCSMINCardStampTrxTableAdapter.ClearBeforeFill = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.ToolStripMain)
        Me.Panel5.Controls.Add(Me.PanelControl8)
        Me.Panel5.Controls.Add(Me.lblTitle)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1024, 80)
        Me.Panel5.TabIndex = 31
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Location = New System.Drawing.Point(939, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(85, 80)
        Me.ToolStripMain.Stretch = True
        Me.ToolStripMain.TabIndex = 8
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClose.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(20, 1, 10, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(52, 77)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'PanelControl8
        '
        Me.PanelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl8.Appearance.Options.UseBackColor = True
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.PictureBox2)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl8.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(81, 80)
        Me.PanelControl8.TabIndex = 9
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(81, 80)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(109, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(361, 38)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Upload Offline Record"
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.xtcSummary)
        Me.PanelControl9.Controls.Add(Me.Panel1)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl9.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Padding = New System.Windows.Forms.Padding(10)
        Me.PanelControl9.Size = New System.Drawing.Size(1024, 559)
        Me.PanelControl9.TabIndex = 32
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.rdComplete)
        Me.Panel1.Controls.Add(Me.rdFailed)
        Me.Panel1.Controls.Add(Me.rdUpload)
        Me.Panel1.Controls.Add(Me.rdSummary)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1004, 50)
        Me.Panel1.TabIndex = 72
        '
        'rdComplete
        '
        Me.rdComplete.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdComplete.AutoEllipsis = True
        Me.rdComplete.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdComplete.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdComplete.FlatAppearance.BorderSize = 0
        Me.rdComplete.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdComplete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdComplete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdComplete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdComplete.ImageIndex = 0
        Me.rdComplete.Location = New System.Drawing.Point(285, 0)
        Me.rdComplete.Name = "rdComplete"
        Me.rdComplete.Size = New System.Drawing.Size(95, 50)
        Me.rdComplete.TabIndex = 20
        Me.rdComplete.Text = "Upload Complete"
        Me.rdComplete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdComplete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdComplete.UseVisualStyleBackColor = False
        '
        'rdFailed
        '
        Me.rdFailed.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdFailed.AutoEllipsis = True
        Me.rdFailed.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdFailed.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdFailed.FlatAppearance.BorderSize = 0
        Me.rdFailed.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdFailed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdFailed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdFailed.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdFailed.ImageIndex = 0
        Me.rdFailed.Location = New System.Drawing.Point(190, 0)
        Me.rdFailed.Name = "rdFailed"
        Me.rdFailed.Size = New System.Drawing.Size(95, 50)
        Me.rdFailed.TabIndex = 19
        Me.rdFailed.Text = "Failed Upload"
        Me.rdFailed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdFailed.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdFailed.UseVisualStyleBackColor = False
        '
        'rdUpload
        '
        Me.rdUpload.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdUpload.AutoEllipsis = True
        Me.rdUpload.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdUpload.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdUpload.FlatAppearance.BorderSize = 0
        Me.rdUpload.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdUpload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdUpload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdUpload.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdUpload.ImageIndex = 0
        Me.rdUpload.Location = New System.Drawing.Point(95, 0)
        Me.rdUpload.Name = "rdUpload"
        Me.rdUpload.Size = New System.Drawing.Size(95, 50)
        Me.rdUpload.TabIndex = 17
        Me.rdUpload.Text = "Pending Upload"
        Me.rdUpload.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdUpload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdUpload.UseVisualStyleBackColor = False
        '
        'rdSummary
        '
        Me.rdSummary.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdSummary.AutoEllipsis = True
        Me.rdSummary.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdSummary.Checked = True
        Me.rdSummary.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdSummary.FlatAppearance.BorderSize = 0
        Me.rdSummary.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdSummary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdSummary.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.rdSummary.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdSummary.ImageIndex = 0
        Me.rdSummary.Location = New System.Drawing.Point(0, 0)
        Me.rdSummary.Name = "rdSummary"
        Me.rdSummary.Size = New System.Drawing.Size(95, 50)
        Me.rdSummary.TabIndex = 18
        Me.rdSummary.TabStop = True
        Me.rdSummary.Text = "Summary"
        Me.rdSummary.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdSummary.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdSummary.UseVisualStyleBackColor = False
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.PanelControl10.Appearance.Options.UseBackColor = True
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.btnShowAllHistory)
        Me.PanelControl10.Controls.Add(Me.btnReuploadErrorRecord)
        Me.PanelControl10.Controls.Add(Me.btnOK)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl10.Location = New System.Drawing.Point(0, 639)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Padding = New System.Windows.Forms.Padding(15)
        Me.PanelControl10.Size = New System.Drawing.Size(1024, 110)
        Me.PanelControl10.TabIndex = 0
        '
        'colIsExchangeTransaction
        '
        Me.colIsExchangeTransaction.FieldName = "IsExchangeTransaction"
        Me.colIsExchangeTransaction.Name = "colIsExchangeTransaction"
        '
        'frmInCardUploadSale
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 749)
        Me.Controls.Add(Me.PanelControl9)
        Me.Controls.Add(Me.PanelControl10)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmInCardUploadSale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmInCardUploadSale"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.xtcSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcSummary.ResumeLayout(False)
        Me.xtpMain.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        Me.PanelControl13.PerformLayout()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        Me.PanelControl12.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpUpload.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GrdInCardPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.GrnINCardStampPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpFailedUpload.ResumeLayout(False)
        CType(Me.gvFailedUpload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIncardFailedUpload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdFailedUpload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        Me.PanelControl7.PerformLayout()
        CType(Me.grnStampFailedUpload, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSubmitted.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.GrdShowAllHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcInCardRenewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InCardCreditRedeemPendingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCSMINCardStampTrx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
