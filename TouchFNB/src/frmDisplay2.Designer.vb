Partial Class frmDisplay2
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDisplay2))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lstMovie = New System.Windows.Forms.ListBox()
        Me.lstAuto = New System.Windows.Forms.ListBox()
        Me.timerKiosk = New System.Windows.Forms.Timer(Me.components)
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BsAccsd = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.Timerscroll = New System.Windows.Forms.Timer(Me.components)
        Me.TimerRefreshChange = New System.Windows.Forms.Timer(Me.components)
        Me.TAAcCSD = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        Me.BsAccsm = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCSMTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSMTableAdapter()
        Me.plMainLeft = New System.Windows.Forms.Panel()
        Me.pnlInnerLeft = New System.Windows.Forms.Panel()
        Me.pnlPaymentDetail = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBalanceOrChange = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblBalanceOrChangeValue = New System.Windows.Forms.Label()
        Me.lblNetAmtWithCentBalance = New System.Windows.Forms.Label()
        Me.pnlItemsListing = New System.Windows.Forms.Panel()
        Me.dgDetail = New DevExpress.XtraGrid.GridControl()
        Me.GridMainView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRecNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUomQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUOM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinimumPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSmCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVoidReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkType = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colDiscountWGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotalWGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceWGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcGstTaxCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGSTAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGstRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlSubTotal = New System.Windows.Forms.Panel()
        Me.TablePanel1 = New DevExpress.Utils.Layout.TablePanel()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.pnlTotal = New System.Windows.Forms.Panel()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmsChangeColor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ChangeBackColourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsRestoreBackColour = New System.Windows.Forms.ToolStripMenuItem()
        Me.KioskImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.imageSizeNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.imageSizeFull = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleCenter = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleScratch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleZoom = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshImageListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoSizeNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoSizeFullSize = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoModeNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoModeConvertToImage = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoMode2in1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StretchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshVideoListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreenShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeactivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lstAuto2 = New System.Windows.Forms.ListBox()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlMainRight = New System.Windows.Forms.Panel()
        Me.VlcControl1 = New Vlc.DotNet.Forms.VlcControl()
        Me.PicAuto2 = New System.Windows.Forms.PictureBox()
        Me.PicAuto = New System.Windows.Forms.PictureBox()
        Me.timerSwitchView = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TimerPicture2 = New System.Windows.Forms.Timer(Me.components)
        Me.plScrollText = New System.Windows.Forms.Panel()
        Me.lblscroll = New System.Windows.Forms.Label()
        Me.TimerscreenShow = New System.Windows.Forms.Timer(Me.components)
        Me.client = New Atp.Net.Ftp(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.cmsGrid.SuspendLayout()
        CType(Me.BsAccsd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsAccsm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plMainLeft.SuspendLayout()
        Me.pnlInnerLeft.SuspendLayout()
        Me.pnlPaymentDetail.SuspendLayout()
        Me.pnlItemsListing.SuspendLayout()
        CType(Me.dgDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMainView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSubTotal.SuspendLayout()
        CType(Me.TablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTotal.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.cmsChangeColor.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMainRight.SuspendLayout()
        CType(Me.VlcControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAuto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plScrollText.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lstMovie
        '
        Me.lstMovie.FormattingEnabled = True
        Me.lstMovie.Location = New System.Drawing.Point(32, 408)
        Me.lstMovie.Name = "lstMovie"
        Me.lstMovie.Size = New System.Drawing.Size(38, 17)
        Me.lstMovie.TabIndex = 17
        Me.lstMovie.Visible = False
        '
        'lstAuto
        '
        Me.lstAuto.FormattingEnabled = True
        Me.lstAuto.Location = New System.Drawing.Point(12, 380)
        Me.lstAuto.Name = "lstAuto"
        Me.lstAuto.Size = New System.Drawing.Size(58, 17)
        Me.lstAuto.TabIndex = 16
        Me.lstAuto.Visible = False
        '
        'timerKiosk
        '
        Me.timerKiosk.Enabled = True
        Me.timerKiosk.Interval = 5000
        '
        'cmsGrid
        '
        Me.cmsGrid.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveLayoutToolStripMenuItem, Me.RestoreDefaultLayoutToolStripMenuItem})
        Me.cmsGrid.Name = "cmsGrid"
        Me.cmsGrid.Size = New System.Drawing.Size(194, 48)
        '
        'SaveLayoutToolStripMenuItem
        '
        Me.SaveLayoutToolStripMenuItem.Name = "SaveLayoutToolStripMenuItem"
        Me.SaveLayoutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.SaveLayoutToolStripMenuItem.Text = "Save Layout"
        '
        'RestoreDefaultLayoutToolStripMenuItem
        '
        Me.RestoreDefaultLayoutToolStripMenuItem.Name = "RestoreDefaultLayoutToolStripMenuItem"
        Me.RestoreDefaultLayoutToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RestoreDefaultLayoutToolStripMenuItem.Text = "Restore Default Layout"
        '
        'BsAccsd
        '
        Me.BsAccsd.DataMember = "AcCSD"
        Me.BsAccsd.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Timerscroll
        '
        Me.Timerscroll.Enabled = True
        Me.Timerscroll.Interval = 200
        '
        'TimerRefreshChange
        '
        Me.TimerRefreshChange.Interval = 20000
        '
        'TAAcCSD
        '
        Me.TAAcCSD.ClearBeforeFill = True
        '
        'BsAccsm
        '
        Me.BsAccsm.DataMember = "AcCSM"
        Me.BsAccsm.DataSource = Me.FNBDataSet
        '
        'AcCSMTableAdapter
        '
        Me.AcCSMTableAdapter.ClearBeforeFill = True
        '
        'plMainLeft
        '
        Me.plMainLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plMainLeft.Controls.Add(Me.pnlInnerLeft)
        Me.plMainLeft.Controls.Add(Me.Panel1)
        Me.plMainLeft.Controls.Add(Me.Panel2)
        Me.plMainLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.plMainLeft.Location = New System.Drawing.Point(0, 0)
        Me.plMainLeft.Name = "plMainLeft"
        Me.plMainLeft.Size = New System.Drawing.Size(436, 768)
        Me.plMainLeft.TabIndex = 31
        '
        'pnlInnerLeft
        '
        Me.pnlInnerLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlInnerLeft.Controls.Add(Me.pnlPaymentDetail)
        Me.pnlInnerLeft.Controls.Add(Me.pnlItemsListing)
        Me.pnlInnerLeft.Controls.Add(Me.pnlSubTotal)
        Me.pnlInnerLeft.Controls.Add(Me.pnlTotal)
        Me.pnlInnerLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInnerLeft.Location = New System.Drawing.Point(0, 91)
        Me.pnlInnerLeft.Name = "pnlInnerLeft"
        Me.pnlInnerLeft.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlInnerLeft.Size = New System.Drawing.Size(436, 626)
        Me.pnlInnerLeft.TabIndex = 40
        '
        'pnlPaymentDetail
        '
        Me.pnlPaymentDetail.Controls.Add(Me.LabelControl1)
        Me.pnlPaymentDetail.Controls.Add(Me.lblBalanceOrChange)
        Me.pnlPaymentDetail.Controls.Add(Me.Label2)
        Me.pnlPaymentDetail.Controls.Add(Me.lblBalanceOrChangeValue)
        Me.pnlPaymentDetail.Controls.Add(Me.lblNetAmtWithCentBalance)
        Me.pnlPaymentDetail.Location = New System.Drawing.Point(2, 47)
        Me.pnlPaymentDetail.Name = "pnlPaymentDetail"
        Me.pnlPaymentDetail.Size = New System.Drawing.Size(428, 249)
        Me.pnlPaymentDetail.TabIndex = 48
        Me.pnlPaymentDetail.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(16, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(259, 56)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "Thank You."
        '
        'lblBalanceOrChange
        '
        Me.lblBalanceOrChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBalanceOrChange.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalanceOrChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.lblBalanceOrChange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBalanceOrChange.Location = New System.Drawing.Point(5, 198)
        Me.lblBalanceOrChange.Name = "lblBalanceOrChange"
        Me.lblBalanceOrChange.Size = New System.Drawing.Size(124, 33)
        Me.lblBalanceOrChange.TabIndex = 40
        Me.lblBalanceOrChange.Text = "Change"
        Me.lblBalanceOrChange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(5, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 42)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Total"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBalanceOrChangeValue
        '
        Me.lblBalanceOrChangeValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBalanceOrChangeValue.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalanceOrChangeValue.ForeColor = System.Drawing.Color.Black
        Me.lblBalanceOrChangeValue.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBalanceOrChangeValue.Location = New System.Drawing.Point(188, 200)
        Me.lblBalanceOrChangeValue.Name = "lblBalanceOrChangeValue"
        Me.lblBalanceOrChangeValue.Size = New System.Drawing.Size(236, 33)
        Me.lblBalanceOrChangeValue.TabIndex = 39
        Me.lblBalanceOrChangeValue.Text = "0.00"
        Me.lblBalanceOrChangeValue.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblNetAmtWithCentBalance
        '
        Me.lblNetAmtWithCentBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNetAmtWithCentBalance.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetAmtWithCentBalance.ForeColor = System.Drawing.Color.Black
        Me.lblNetAmtWithCentBalance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNetAmtWithCentBalance.Location = New System.Drawing.Point(146, 154)
        Me.lblNetAmtWithCentBalance.Name = "lblNetAmtWithCentBalance"
        Me.lblNetAmtWithCentBalance.Size = New System.Drawing.Size(278, 42)
        Me.lblNetAmtWithCentBalance.TabIndex = 31
        Me.lblNetAmtWithCentBalance.Text = "0.00"
        Me.lblNetAmtWithCentBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlItemsListing
        '
        Me.pnlItemsListing.Controls.Add(Me.dgDetail)
        Me.pnlItemsListing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlItemsListing.Location = New System.Drawing.Point(10, 10)
        Me.pnlItemsListing.Name = "pnlItemsListing"
        Me.pnlItemsListing.Size = New System.Drawing.Size(416, 385)
        Me.pnlItemsListing.TabIndex = 47
        '
        'dgDetail
        '
        Me.dgDetail.ContextMenuStrip = Me.cmsGrid
        Me.dgDetail.DataSource = Me.BsAccsd
        Me.dgDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDetail.Location = New System.Drawing.Point(0, 0)
        Me.dgDetail.MainView = Me.GridMainView
        Me.dgDetail.Name = "dgDetail"
        Me.dgDetail.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkType})
        Me.dgDetail.Size = New System.Drawing.Size(416, 385)
        Me.dgDetail.TabIndex = 47
        Me.dgDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMainView})
        '
        'GridMainView
        '
        Me.GridMainView.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridMainView.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridMainView.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GridMainView.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridMainView.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridMainView.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridMainView.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridMainView.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.Empty.Options.UseBackColor = True
        Me.GridMainView.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.EvenRow.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.EvenRow.Options.UseFont = True
        Me.GridMainView.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridMainView.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridMainView.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridMainView.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridMainView.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridMainView.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridMainView.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridMainView.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridMainView.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridMainView.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.FocusedCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridMainView.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMainView.Appearance.FocusedCell.Options.UseFont = True
        Me.GridMainView.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMainView.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.FocusedRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridMainView.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.FocusedRow.Options.UseFont = True
        Me.GridMainView.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.FooterPanel.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMainView.Appearance.FooterPanel.BorderColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridMainView.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridMainView.Appearance.FooterPanel.Options.UseFont = True
        Me.GridMainView.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridMainView.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridMainView.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridMainView.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridMainView.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridMainView.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridMainView.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridMainView.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridMainView.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridMainView.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridMainView.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridMainView.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridMainView.Appearance.GroupRow.Options.UseFont = True
        Me.GridMainView.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridMainView.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridMainView.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridMainView.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMainView.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridMainView.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridMainView.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridMainView.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.OddRow.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.OddRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.OddRow.Options.UseFont = True
        Me.GridMainView.Appearance.OddRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridMainView.Appearance.Preview.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridMainView.Appearance.Preview.Options.UseBackColor = True
        Me.GridMainView.Appearance.Preview.Options.UseFont = True
        Me.GridMainView.Appearance.Preview.Options.UseForeColor = True
        Me.GridMainView.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.Row.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.Row.Options.UseBackColor = True
        Me.GridMainView.Appearance.Row.Options.UseFont = True
        Me.GridMainView.Appearance.Row.Options.UseForeColor = True
        Me.GridMainView.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMainView.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView.Appearance.SelectedRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.GridMainView.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.SelectedRow.Options.UseFont = True
        Me.GridMainView.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.VertLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMainView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridMainView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRecNo, Me.colStockID, Me.colBarCode, Me.colPrice, Me.colDiscount, Me.colUomQty, Me.colItemAmount, Me.colNotes, Me.colItemTotal, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colUOM, Me.colMinimumPrice, Me.colSmCode, Me.colReason, Me.colVoidReason, Me.colType, Me.colDiscountWGST, Me.colItemTotalWGST, Me.colPriceWGST, Me.colAcGstTaxCode, Me.colfGSTAmt, Me.colfGstRate})
        Me.GridMainView.CustomizationFormBounds = New System.Drawing.Rectangle(492, 499, 216, 218)
        Me.GridMainView.GridControl = Me.dgDetail
        Me.GridMainView.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "ItemTotal", Me.colItemTotal, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "UomQty", Me.colUomQty, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Discount", Me.colDiscount, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Min, "ItemAmount", Me.colItemAmount, ""), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "BarCode", Me.colRecNo, "")})
        Me.GridMainView.Name = "GridMainView"
        Me.GridMainView.OptionsBehavior.Editable = False
        Me.GridMainView.OptionsCustomization.AllowFilter = False
        Me.GridMainView.OptionsCustomization.AllowGroup = False
        Me.GridMainView.OptionsCustomization.AllowSort = False
        Me.GridMainView.OptionsView.ColumnAutoWidth = False
        Me.GridMainView.OptionsView.EnableAppearanceEvenRow = True
        Me.GridMainView.OptionsView.EnableAppearanceOddRow = True
        Me.GridMainView.OptionsView.ShowGroupPanel = False
        Me.GridMainView.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView.OptionsView.ShowIndicator = False
        Me.GridMainView.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView.PaintStyleName = "Web"
        Me.GridMainView.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'colRecNo
        '
        Me.colRecNo.Caption = "No"
        Me.colRecNo.CustomizationCaption = "No"
        Me.colRecNo.FieldName = "RecNo"
        Me.colRecNo.Name = "colRecNo"
        Me.colRecNo.Width = 42
        '
        'colStockID
        '
        Me.colStockID.FieldName = "StockID"
        Me.colStockID.Name = "colStockID"
        Me.colStockID.Width = 57
        '
        'colBarCode
        '
        Me.colBarCode.Caption = "Barcode"
        Me.colBarCode.CustomizationCaption = "Barcode"
        Me.colBarCode.FieldName = "BarCode"
        Me.colBarCode.Name = "colBarCode"
        Me.colBarCode.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colBarCode.Width = 81
        '
        'colPrice
        '
        Me.colPrice.AppearanceHeader.Options.UseTextOptions = True
        Me.colPrice.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrice.DisplayFormat.FormatString = "0.00"
        Me.colPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPrice.FieldName = "Price"
        Me.colPrice.Name = "colPrice"
        Me.colPrice.Width = 85
        '
        'colDiscount
        '
        Me.colDiscount.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiscount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colDiscount.Caption = "Discount"
        Me.colDiscount.CustomizationCaption = "Disc"
        Me.colDiscount.DisplayFormat.FormatString = "n2"
        Me.colDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscount.FieldName = "Discount"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.Width = 78
        '
        'colUomQty
        '
        Me.colUomQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colUomQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colUomQty.Caption = "Qty"
        Me.colUomQty.CustomizationCaption = "Qty"
        Me.colUomQty.DisplayFormat.FormatString = "#.####"
        Me.colUomQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colUomQty.FieldName = "UomQty"
        Me.colUomQty.Name = "colUomQty"
        Me.colUomQty.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.colUomQty.Visible = True
        Me.colUomQty.VisibleIndex = 1
        Me.colUomQty.Width = 49
        '
        'colItemAmount
        '
        Me.colItemAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colItemAmount.DisplayFormat.FormatString = "0.00"
        Me.colItemAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colItemAmount.FieldName = "ItemAmount"
        Me.colItemAmount.Name = "colItemAmount"
        Me.colItemAmount.Width = 84
        '
        'colNotes
        '
        Me.colNotes.Caption = "Product"
        Me.colNotes.CustomizationCaption = "Product"
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 0
        Me.colNotes.Width = 262
        '
        'colItemTotal
        '
        Me.colItemTotal.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemTotal.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colItemTotal.Caption = "Total"
        Me.colItemTotal.CustomizationCaption = "Total"
        Me.colItemTotal.DisplayFormat.FormatString = "n2"
        Me.colItemTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colItemTotal.FieldName = "ItemTotal"
        Me.colItemTotal.Name = "colItemTotal"
        Me.colItemTotal.Width = 106
        '
        'colCreateBy
        '
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        Me.colCreateBy.Width = 65
        '
        'colCreateDate
        '
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.Width = 78
        '
        'colEditBy
        '
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.Name = "colEditBy"
        Me.colEditBy.Width = 48
        '
        'colEditDate
        '
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.Name = "colEditDate"
        Me.colEditDate.Width = 61
        '
        'colUOM
        '
        Me.colUOM.FieldName = "UOM"
        Me.colUOM.Name = "colUOM"
        Me.colUOM.Width = 37
        '
        'colMinimumPrice
        '
        Me.colMinimumPrice.FieldName = "MinimumPrice"
        Me.colMinimumPrice.Name = "colMinimumPrice"
        Me.colMinimumPrice.Width = 94
        '
        'colSmCode
        '
        Me.colSmCode.Caption = "Sales Person code"
        Me.colSmCode.CustomizationCaption = "Sales Person Code"
        Me.colSmCode.FieldName = "SmCode"
        Me.colSmCode.Name = "colSmCode"
        Me.colSmCode.Width = 115
        '
        'colReason
        '
        Me.colReason.Caption = "Discount Reason"
        Me.colReason.CustomizationCaption = "Discount Reason"
        Me.colReason.FieldName = "Reason"
        Me.colReason.Name = "colReason"
        Me.colReason.Width = 104
        '
        'colVoidReason
        '
        Me.colVoidReason.FieldName = "VoidReason"
        Me.colVoidReason.Name = "colVoidReason"
        Me.colVoidReason.Width = 81
        '
        'colType
        '
        Me.colType.Caption = "TA"
        Me.colType.ColumnEdit = Me.chkType
        Me.colType.CustomizationCaption = "TA"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Width = 26
        '
        'chkType
        '
        Me.chkType.AutoHeight = False
        Me.chkType.DisplayValueChecked = "Take Away"
        Me.chkType.DisplayValueUnchecked = "Dine In"
        Me.chkType.Name = "chkType"
        Me.chkType.ValueChecked = "Take Away"
        Me.chkType.ValueUnchecked = "Dine In"
        '
        'colDiscountWGST
        '
        Me.colDiscountWGST.Caption = "Discount"
        Me.colDiscountWGST.CustomizationCaption = "DiscountWithGST"
        Me.colDiscountWGST.DisplayFormat.FormatString = "n2"
        Me.colDiscountWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscountWGST.FieldName = "DiscountWGST"
        Me.colDiscountWGST.Name = "colDiscountWGST"
        '
        'colItemTotalWGST
        '
        Me.colItemTotalWGST.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemTotalWGST.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colItemTotalWGST.Caption = "Total"
        Me.colItemTotalWGST.CustomizationCaption = "Total With GST"
        Me.colItemTotalWGST.DisplayFormat.FormatString = "n2"
        Me.colItemTotalWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colItemTotalWGST.FieldName = "ItemTotalWGST"
        Me.colItemTotalWGST.Name = "colItemTotalWGST"
        Me.colItemTotalWGST.Visible = True
        Me.colItemTotalWGST.VisibleIndex = 2
        Me.colItemTotalWGST.Width = 99
        '
        'colPriceWGST
        '
        Me.colPriceWGST.Caption = "Unit Price"
        Me.colPriceWGST.CustomizationCaption = "PriceWithGST"
        Me.colPriceWGST.DisplayFormat.FormatString = "n2"
        Me.colPriceWGST.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPriceWGST.FieldName = "PriceWGST"
        Me.colPriceWGST.Name = "colPriceWGST"
        Me.colPriceWGST.Width = 82
        '
        'colAcGstTaxCode
        '
        Me.colAcGstTaxCode.Caption = "Tax Code"
        Me.colAcGstTaxCode.CustomizationCaption = "Tax Code"
        Me.colAcGstTaxCode.FieldName = "AcGstTaxCode"
        Me.colAcGstTaxCode.Name = "colAcGstTaxCode"
        '
        'colfGSTAmt
        '
        Me.colfGSTAmt.Caption = "GST Amount"
        Me.colfGSTAmt.CustomizationCaption = "GST Amount"
        Me.colfGSTAmt.FieldName = "fGSTAmt"
        Me.colfGSTAmt.Name = "colfGSTAmt"
        Me.colfGSTAmt.Width = 93
        '
        'colfGstRate
        '
        Me.colfGstRate.Caption = "GST Rate"
        Me.colfGstRate.CustomizationCaption = "GST Rate"
        Me.colfGstRate.DisplayFormat.FormatString = "n2"
        Me.colfGstRate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colfGstRate.FieldName = "fGstRate"
        Me.colfGstRate.Name = "colfGstRate"
        '
        'pnlSubTotal
        '
        Me.pnlSubTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.pnlSubTotal.Controls.Add(Me.TablePanel1)
        Me.pnlSubTotal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlSubTotal.Location = New System.Drawing.Point(10, 395)
        Me.pnlSubTotal.Name = "pnlSubTotal"
        Me.pnlSubTotal.Size = New System.Drawing.Size(416, 144)
        Me.pnlSubTotal.TabIndex = 44
        '
        'TablePanel1
        '
        Me.TablePanel1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TablePanel1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.TablePanel1.Appearance.Options.UseBackColor = True
        Me.TablePanel1.Appearance.Options.UseBorderColor = True
        Me.TablePanel1.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 28.24!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 31.76!)})
        Me.TablePanel1.Controls.Add(Me.SeparatorControl1)
        Me.TablePanel1.Controls.Add(Me.SeparatorControl2)
        Me.TablePanel1.Controls.Add(Me.SeparatorControl3)
        Me.TablePanel1.Controls.Add(Me.Label43)
        Me.TablePanel1.Controls.Add(Me.Label41)
        Me.TablePanel1.Controls.Add(Me.Label40)
        Me.TablePanel1.Controls.Add(Me.Label39)
        Me.TablePanel1.Controls.Add(Me.Label32)
        Me.TablePanel1.Controls.Add(Me.Label13)
        Me.TablePanel1.Controls.Add(Me.Label35)
        Me.TablePanel1.Controls.Add(Me.Label42)
        Me.TablePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TablePanel1.Location = New System.Drawing.Point(0, 0)
        Me.TablePanel1.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TablePanel1.LookAndFeel.SkinName = "DevExpress Style"
        Me.TablePanel1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TablePanel1.Name = "TablePanel1"
        Me.TablePanel1.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 37.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 35.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 36.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!)})
        Me.TablePanel1.Size = New System.Drawing.Size(416, 144)
        Me.TablePanel1.TabIndex = 0
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl1.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl1.LineThickness = 2
        Me.SeparatorControl1.Location = New System.Drawing.Point(0, 64)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(416, 19)
        Me.SeparatorControl1.TabIndex = 39
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl2.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl2.LineThickness = 2
        Me.SeparatorControl2.Location = New System.Drawing.Point(0, 99)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(416, 19)
        Me.SeparatorControl2.TabIndex = 40
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl3.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl3.LineThickness = 2
        Me.SeparatorControl3.Location = New System.Drawing.Point(0, 28)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Size = New System.Drawing.Size(416, 19)
        Me.SeparatorControl3.TabIndex = 38
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.TablePanel1.SetColumn(Me.Label43, 1)
        Me.Label43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "CentBalance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(199, 117)
        Me.Label43.Name = "Label43"
        Me.TablePanel1.SetRow(Me.Label43, 3)
        Me.Label43.Size = New System.Drawing.Size(214, 17)
        Me.Label43.TabIndex = 19
        Me.Label43.Text = "0.00"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.TablePanel1.SetColumn(Me.Label41, 1)
        Me.Label41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "NetAmount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(199, 81)
        Me.Label41.Name = "Label41"
        Me.TablePanel1.SetRow(Me.Label41, 2)
        Me.Label41.Size = New System.Drawing.Size(214, 17)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "0.00"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.TablePanel1.SetColumn(Me.Label40, 1)
        Me.Label40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "Tax1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(199, 42)
        Me.Label40.Name = "Label40"
        Me.TablePanel1.SetRow(Me.Label40, 1)
        Me.Label40.Size = New System.Drawing.Size(214, 24)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "0.00"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.TablePanel1.SetColumn(Me.Label39, 1)
        Me.Label39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "TotalGstAmt", True))
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(199, 7)
        Me.Label39.Name = "Label39"
        Me.TablePanel1.SetRow(Me.Label39, 0)
        Me.Label39.Size = New System.Drawing.Size(214, 23)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "0.00"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label32, 0)
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(3, 47)
        Me.Label32.Name = "Label32"
        Me.TablePanel1.SetRow(Me.Label32, 1)
        Me.Label32.Size = New System.Drawing.Size(91, 14)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Service Charge"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label13, 0)
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(3, 11)
        Me.Label13.Name = "Label13"
        Me.TablePanel1.SetRow(Me.Label13, 0)
        Me.Label13.Size = New System.Drawing.Size(25, 14)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Tax"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label35, 0)
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(3, 83)
        Me.Label35.Name = "Label35"
        Me.TablePanel1.SetRow(Me.Label35, 2)
        Me.Label35.Size = New System.Drawing.Size(57, 14)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Sub Total"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label42, 0)
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(48, Byte), Integer))
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(3, 119)
        Me.Label42.Name = "Label42"
        Me.TablePanel1.SetRow(Me.Label42, 3)
        Me.Label42.Size = New System.Drawing.Size(59, 14)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Rounding"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlTotal
        '
        Me.pnlTotal.Controls.Add(Me.lblAmount)
        Me.pnlTotal.Controls.Add(Me.lblTotal)
        Me.pnlTotal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlTotal.Location = New System.Drawing.Point(10, 539)
        Me.pnlTotal.Name = "pnlTotal"
        Me.pnlTotal.Size = New System.Drawing.Size(416, 77)
        Me.pnlTotal.TabIndex = 43
        '
        'lblAmount
        '
        Me.lblAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAmount.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblAmount.ForeColor = System.Drawing.Color.Black
        Me.lblAmount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAmount.Location = New System.Drawing.Point(146, 0)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(270, 77)
        Me.lblAmount.TabIndex = 30
        Me.lblAmount.Text = "0.00"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal
        '
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.lblTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal.Location = New System.Drawing.Point(0, 0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(146, 77)
        Me.lblTotal.TabIndex = 29
        Me.lblTotal.Text = "Total "
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.ContextMenuStrip = Me.cmsChangeColor
        Me.Panel1.Controls.Add(Me.lstAuto2)
        Me.Panel1.Controls.Add(Me.picLogo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 91)
        Me.Panel1.TabIndex = 36
        '
        'cmsChangeColor
        '
        Me.cmsChangeColor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeBackColourToolStripMenuItem, Me.tsRestoreBackColour, Me.KioskImageToolStripMenuItem, Me.ToolStripMenuItem1, Me.FullScreenShowToolStripMenuItem})
        Me.cmsChangeColor.Name = "cmsChangeColor"
        Me.cmsChangeColor.Size = New System.Drawing.Size(258, 114)
        Me.cmsChangeColor.Text = "Change Back Colour"
        '
        'ChangeBackColourToolStripMenuItem
        '
        Me.ChangeBackColourToolStripMenuItem.Name = "ChangeBackColourToolStripMenuItem"
        Me.ChangeBackColourToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ChangeBackColourToolStripMenuItem.Text = "Change Screen Back Colour"
        '
        'tsRestoreBackColour
        '
        Me.tsRestoreBackColour.Name = "tsRestoreBackColour"
        Me.tsRestoreBackColour.Size = New System.Drawing.Size(257, 22)
        Me.tsRestoreBackColour.Text = "Restore Screen Background Colour"
        '
        'KioskImageToolStripMenuItem
        '
        Me.KioskImageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SizeToolStripMenuItem, Me.ModeToolStripMenuItem, Me.RefreshImageListToolStripMenuItem})
        Me.KioskImageToolStripMenuItem.Name = "KioskImageToolStripMenuItem"
        Me.KioskImageToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.KioskImageToolStripMenuItem.Text = "Image"
        '
        'SizeToolStripMenuItem
        '
        Me.SizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.imageSizeNormal, Me.imageSizeFull})
        Me.SizeToolStripMenuItem.Name = "SizeToolStripMenuItem"
        Me.SizeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.SizeToolStripMenuItem.Text = "Size"
        '
        'imageSizeNormal
        '
        Me.imageSizeNormal.Name = "imageSizeNormal"
        Me.imageSizeNormal.Size = New System.Drawing.Size(116, 22)
        Me.imageSizeNormal.Text = "Normal"
        '
        'imageSizeFull
        '
        Me.imageSizeFull.Name = "imageSizeFull"
        Me.imageSizeFull.Size = New System.Drawing.Size(116, 22)
        Me.imageSizeFull.Text = "Full Size"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImageScaleCenter, Me.ImageScaleNormal, Me.ImageScaleScratch, Me.ImageScaleZoom})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ModeToolStripMenuItem.Text = "Scale"
        '
        'ImageScaleCenter
        '
        Me.ImageScaleCenter.Name = "ImageScaleCenter"
        Me.ImageScaleCenter.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleCenter.Text = "Center"
        '
        'ImageScaleNormal
        '
        Me.ImageScaleNormal.Name = "ImageScaleNormal"
        Me.ImageScaleNormal.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleNormal.Text = "Normal"
        '
        'ImageScaleScratch
        '
        Me.ImageScaleScratch.Name = "ImageScaleScratch"
        Me.ImageScaleScratch.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleScratch.Text = "Stretch"
        '
        'ImageScaleZoom
        '
        Me.ImageScaleZoom.Name = "ImageScaleZoom"
        Me.ImageScaleZoom.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleZoom.Text = "Zoom"
        '
        'RefreshImageListToolStripMenuItem
        '
        Me.RefreshImageListToolStripMenuItem.Name = "RefreshImageListToolStripMenuItem"
        Me.RefreshImageListToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.RefreshImageListToolStripMenuItem.Text = "Refresh Image List"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.ScaleToolStripMenuItem, Me.RefreshVideoListToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(257, 22)
        Me.ToolStripMenuItem1.Text = "Video"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VideoSizeNormal, Me.VideoSizeFullSize})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem2.Text = "Size"
        '
        'VideoSizeNormal
        '
        Me.VideoSizeNormal.Name = "VideoSizeNormal"
        Me.VideoSizeNormal.Size = New System.Drawing.Size(116, 22)
        Me.VideoSizeNormal.Text = "Normal"
        '
        'VideoSizeFullSize
        '
        Me.VideoSizeFullSize.Name = "VideoSizeFullSize"
        Me.VideoSizeFullSize.Size = New System.Drawing.Size(116, 22)
        Me.VideoSizeFullSize.Text = "Full Size"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VideoModeNormal, Me.VideoModeConvertToImage, Me.VideoMode2in1})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(167, 22)
        Me.ToolStripMenuItem5.Text = "Mode"
        '
        'VideoModeNormal
        '
        Me.VideoModeNormal.Name = "VideoModeNormal"
        Me.VideoModeNormal.Size = New System.Drawing.Size(215, 22)
        Me.VideoModeNormal.Text = "Normal"
        '
        'VideoModeConvertToImage
        '
        Me.VideoModeConvertToImage.Name = "VideoModeConvertToImage"
        Me.VideoModeConvertToImage.Size = New System.Drawing.Size(215, 22)
        Me.VideoModeConvertToImage.Text = "Convert to Image"
        '
        'VideoMode2in1
        '
        Me.VideoMode2in1.Name = "VideoMode2in1"
        Me.VideoMode2in1.Size = New System.Drawing.Size(215, 22)
        Me.VideoMode2in1.Text = "Combine Image and Video"
        '
        'ScaleToolStripMenuItem
        '
        Me.ScaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.StretchToolStripMenuItem1})
        Me.ScaleToolStripMenuItem.Name = "ScaleToolStripMenuItem"
        Me.ScaleToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ScaleToolStripMenuItem.Text = "Scale"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'StretchToolStripMenuItem1
        '
        Me.StretchToolStripMenuItem1.Name = "StretchToolStripMenuItem1"
        Me.StretchToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.StretchToolStripMenuItem1.Text = "Stretch"
        '
        'RefreshVideoListToolStripMenuItem
        '
        Me.RefreshVideoListToolStripMenuItem.Name = "RefreshVideoListToolStripMenuItem"
        Me.RefreshVideoListToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RefreshVideoListToolStripMenuItem.Text = "Refresh Video List"
        '
        'FullScreenShowToolStripMenuItem
        '
        Me.FullScreenShowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActivateToolStripMenuItem, Me.DeactivateToolStripMenuItem})
        Me.FullScreenShowToolStripMenuItem.Name = "FullScreenShowToolStripMenuItem"
        Me.FullScreenShowToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.FullScreenShowToolStripMenuItem.Text = "Full Screen Show"
        '
        'ActivateToolStripMenuItem
        '
        Me.ActivateToolStripMenuItem.Name = "ActivateToolStripMenuItem"
        Me.ActivateToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ActivateToolStripMenuItem.Text = "Activate"
        '
        'DeactivateToolStripMenuItem
        '
        Me.DeactivateToolStripMenuItem.Name = "DeactivateToolStripMenuItem"
        Me.DeactivateToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.DeactivateToolStripMenuItem.Text = "Deactivate"
        '
        'lstAuto2
        '
        Me.lstAuto2.FormattingEnabled = True
        Me.lstAuto2.Location = New System.Drawing.Point(346, 55)
        Me.lstAuto2.Name = "lstAuto2"
        Me.lstAuto2.Size = New System.Drawing.Size(120, 30)
        Me.lstAuto2.TabIndex = 40
        Me.lstAuto2.Visible = False
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picLogo.BackgroundImage = CType(resources.GetObject("picLogo.BackgroundImage"), System.Drawing.Image)
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picLogo.InitialImage = Nothing
        Me.picLogo.Location = New System.Drawing.Point(0, 0)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(436, 91)
        Me.picLogo.TabIndex = 35
        Me.picLogo.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.Panel2.BackgroundImage = My.Resources.Resources.EldeNix_logo_transparent
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 717)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel2.Size = New System.Drawing.Size(436, 51)
        Me.Panel2.TabIndex = 42
        '
        'pnlMainRight
        '
        Me.pnlMainRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlMainRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMainRight.Controls.Add(Me.VlcControl1)
        Me.pnlMainRight.Controls.Add(Me.PicAuto2)
        Me.pnlMainRight.Controls.Add(Me.PicAuto)
        Me.pnlMainRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainRight.Location = New System.Drawing.Point(436, 0)
        Me.pnlMainRight.Name = "pnlMainRight"
        Me.pnlMainRight.Size = New System.Drawing.Size(588, 768)
        Me.pnlMainRight.TabIndex = 32
        '
        'VlcControl1
        '
        Me.VlcControl1.BackColor = System.Drawing.Color.Black
        Me.VlcControl1.Location = New System.Drawing.Point(20, 389)
        Me.VlcControl1.Name = "VlcControl1"
        Me.VlcControl1.Size = New System.Drawing.Size(511, 336)
        Me.VlcControl1.Spu = -1
        Me.VlcControl1.TabIndex = 31
        Me.VlcControl1.Text = "VlcControl1"
        Me.VlcControl1.Visible = False
        Me.VlcControl1.VlcLibDirectory = Nothing
        Me.VlcControl1.VlcMediaplayerOptions = Nothing
        '
        'PicAuto2
        '
        Me.PicAuto2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicAuto2.BackColor = System.Drawing.Color.Transparent
        Me.PicAuto2.ErrorImage = Nothing
        Me.PicAuto2.InitialImage = Nothing
        Me.PicAuto2.Location = New System.Drawing.Point(73, 334)
        Me.PicAuto2.Name = "PicAuto2"
        Me.PicAuto2.Size = New System.Drawing.Size(150, 407)
        Me.PicAuto2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAuto2.TabIndex = 28
        Me.PicAuto2.TabStop = False
        Me.PicAuto2.Visible = False
        '
        'PicAuto
        '
        Me.PicAuto.BackColor = System.Drawing.Color.Transparent
        Me.PicAuto.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicAuto.ErrorImage = Nothing
        Me.PicAuto.InitialImage = Nothing
        Me.PicAuto.Location = New System.Drawing.Point(0, 0)
        Me.PicAuto.Name = "PicAuto"
        Me.PicAuto.Size = New System.Drawing.Size(586, 363)
        Me.PicAuto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAuto.TabIndex = 15
        Me.PicAuto.TabStop = False
        '
        'timerSwitchView
        '
        Me.timerSwitchView.Interval = 1000
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        Me.ColorDialog1.ShowHelp = True
        '
        'TimerPicture2
        '
        Me.TimerPicture2.Enabled = True
        Me.TimerPicture2.Interval = 5000
        '
        'plScrollText
        '
        Me.plScrollText.BackColor = System.Drawing.Color.Transparent
        Me.plScrollText.Controls.Add(Me.lblscroll)
        Me.plScrollText.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plScrollText.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plScrollText.ForeColor = System.Drawing.Color.White
        Me.plScrollText.Location = New System.Drawing.Point(436, 717)
        Me.plScrollText.Name = "plScrollText"
        Me.plScrollText.Size = New System.Drawing.Size(588, 51)
        Me.plScrollText.TabIndex = 37
        '
        'lblscroll
        '
        Me.lblscroll.AutoSize = True
        Me.lblscroll.BackColor = System.Drawing.Color.Transparent
        Me.lblscroll.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblscroll.Location = New System.Drawing.Point(997, 3)
        Me.lblscroll.Name = "lblscroll"
        Me.lblscroll.Size = New System.Drawing.Size(714, 27)
        Me.lblscroll.TabIndex = 0
        Me.lblscroll.Text = "Promotion!!!! Touch N Pos ........ bundle Inventory Only RM XXXX"
        '
        'TimerscreenShow
        '
        Me.TimerscreenShow.Enabled = True
        Me.TimerscreenShow.Interval = 1000
        '
        'client
        '
        Me.client.SynchronizingObject = Me
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'frmDisplay2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ContextMenuStrip = Me.cmsChangeColor
        Me.Controls.Add(Me.plScrollText)
        Me.Controls.Add(Me.pnlMainRight)
        Me.Controls.Add(Me.lstMovie)
        Me.Controls.Add(Me.lstAuto)
        Me.Controls.Add(Me.plMainLeft)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(-1032, -8)
        Me.Name = "frmDisplay2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.cmsGrid.ResumeLayout(False)
        CType(Me.BsAccsd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsAccsm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plMainLeft.ResumeLayout(False)
        Me.pnlInnerLeft.ResumeLayout(False)
        Me.pnlPaymentDetail.ResumeLayout(False)
        Me.pnlPaymentDetail.PerformLayout()
        Me.pnlItemsListing.ResumeLayout(False)
        CType(Me.dgDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMainView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSubTotal.ResumeLayout(False)
        CType(Me.TablePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel1.ResumeLayout(False)
        Me.TablePanel1.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTotal.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.cmsChangeColor.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMainRight.ResumeLayout(False)
        CType(Me.VlcControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAuto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plScrollText.ResumeLayout(False)
        Me.plScrollText.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
