<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisplay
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lstMovie = New System.Windows.Forms.ListBox()
        Me.lstAuto = New System.Windows.Forms.ListBox()
        Me.timerKiosk = New System.Windows.Forms.Timer(Me.components)
        Me.lblType = New System.Windows.Forms.Label()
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
        Me.pnlItemsListing = New System.Windows.Forms.Panel()
        Me.pnlPaymentDetail = New System.Windows.Forms.Panel()
        Me.lblBalanceOrChange = New System.Windows.Forms.Label()
        Me.lblBalanceOrChangeValue = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblReceivedOthers = New System.Windows.Forms.Label()
        Me.lblReceivedCard = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblReceivedCash = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblNetAmtWithCentBalance = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgDetail = New DevExpress.XtraGrid.GridControl()
        Me.GridMainView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRecNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUomQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.colDiscount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colfGSTAmt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcGstTaxCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlSubTotal = New System.Windows.Forms.Panel()
        Me.grpSubTotal = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.pnlTotal = New System.Windows.Forms.Panel()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.pnlWelcome = New System.Windows.Forms.Panel()
        Me.lblWelcome2 = New System.Windows.Forms.Label()
        Me.lblwelcome1 = New System.Windows.Forms.Label()
        Me.lblDisplay2 = New System.Windows.Forms.Label()
        Me.lblDisplay1 = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lstAuto2 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.plScrollText = New System.Windows.Forms.Panel()
        Me.lblscroll = New System.Windows.Forms.Label()
        Me.pnlMainRight = New System.Windows.Forms.Panel()
        Me.PicAuto2 = New System.Windows.Forms.PictureBox()
        Me.PicAuto = New System.Windows.Forms.PictureBox()
        Me.VlcControl1 = New Vlc.DotNet.Forms.VlcControl()
        Me.timerSwitchView = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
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
        Me.ImageScaleStretch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleZoom = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.StretchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimerPicture2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.cmsGrid.SuspendLayout()
        CType(Me.BsAccsd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsAccsm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plMainLeft.SuspendLayout()
        Me.pnlInnerLeft.SuspendLayout()
        Me.pnlItemsListing.SuspendLayout()
        Me.pnlPaymentDetail.SuspendLayout()
        CType(Me.dgDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMainView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSubTotal.SuspendLayout()
        Me.grpSubTotal.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.pnlTotal.SuspendLayout()
        Me.pnlWelcome.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plScrollText.SuspendLayout()
        Me.pnlMainRight.SuspendLayout()
        CType(Me.PicAuto2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VlcControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsChangeColor.SuspendLayout()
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
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblType.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.White
        Me.lblType.Location = New System.Drawing.Point(0, 620)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(0, 20)
        Me.lblType.TabIndex = 21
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
        Me.plMainLeft.Controls.Add(Me.pnlWelcome)
        Me.plMainLeft.Controls.Add(Me.Panel1)
        Me.plMainLeft.Controls.Add(Me.plScrollText)
        Me.plMainLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.plMainLeft.Location = New System.Drawing.Point(0, 0)
        Me.plMainLeft.Name = "plMainLeft"
        Me.plMainLeft.Size = New System.Drawing.Size(662, 620)
        Me.plMainLeft.TabIndex = 31
        '
        'pnlInnerLeft
        '
        Me.pnlInnerLeft.Controls.Add(Me.pnlItemsListing)
        Me.pnlInnerLeft.Controls.Add(Me.pnlSubTotal)
        Me.pnlInnerLeft.Controls.Add(Me.pnlTotal)
        Me.pnlInnerLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInnerLeft.Location = New System.Drawing.Point(0, 188)
        Me.pnlInnerLeft.Name = "pnlInnerLeft"
        Me.pnlInnerLeft.Size = New System.Drawing.Size(662, 392)
        Me.pnlInnerLeft.TabIndex = 40
        '
        'pnlItemsListing
        '
        Me.pnlItemsListing.Controls.Add(Me.pnlPaymentDetail)
        Me.pnlItemsListing.Controls.Add(Me.dgDetail)
        Me.pnlItemsListing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlItemsListing.Location = New System.Drawing.Point(0, 0)
        Me.pnlItemsListing.Name = "pnlItemsListing"
        Me.pnlItemsListing.Size = New System.Drawing.Size(662, 230)
        Me.pnlItemsListing.TabIndex = 47
        '
        'pnlPaymentDetail
        '
        Me.pnlPaymentDetail.Controls.Add(Me.lblBalanceOrChange)
        Me.pnlPaymentDetail.Controls.Add(Me.lblBalanceOrChangeValue)
        Me.pnlPaymentDetail.Controls.Add(Me.Label7)
        Me.pnlPaymentDetail.Controls.Add(Me.lblReceivedOthers)
        Me.pnlPaymentDetail.Controls.Add(Me.lblReceivedCard)
        Me.pnlPaymentDetail.Controls.Add(Me.Label6)
        Me.pnlPaymentDetail.Controls.Add(Me.lblReceivedCash)
        Me.pnlPaymentDetail.Controls.Add(Me.Label5)
        Me.pnlPaymentDetail.Controls.Add(Me.lblNetAmtWithCentBalance)
        Me.pnlPaymentDetail.Controls.Add(Me.Label2)
        Me.pnlPaymentDetail.Location = New System.Drawing.Point(9, 20)
        Me.pnlPaymentDetail.Name = "pnlPaymentDetail"
        Me.pnlPaymentDetail.Size = New System.Drawing.Size(644, 336)
        Me.pnlPaymentDetail.TabIndex = 48
        Me.pnlPaymentDetail.Visible = False
        '
        'lblBalanceOrChange
        '
        Me.lblBalanceOrChange.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalanceOrChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBalanceOrChange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBalanceOrChange.Location = New System.Drawing.Point(3, 250)
        Me.lblBalanceOrChange.Name = "lblBalanceOrChange"
        Me.lblBalanceOrChange.Size = New System.Drawing.Size(283, 77)
        Me.lblBalanceOrChange.TabIndex = 40
        Me.lblBalanceOrChange.Text = "Balance"
        Me.lblBalanceOrChange.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBalanceOrChangeValue
        '
        Me.lblBalanceOrChangeValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBalanceOrChangeValue.Font = New System.Drawing.Font("Verdana", 42.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalanceOrChangeValue.ForeColor = System.Drawing.Color.LawnGreen
        Me.lblBalanceOrChangeValue.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBalanceOrChangeValue.Location = New System.Drawing.Point(300, 251)
        Me.lblBalanceOrChangeValue.Name = "lblBalanceOrChangeValue"
        Me.lblBalanceOrChangeValue.Size = New System.Drawing.Size(341, 77)
        Me.lblBalanceOrChangeValue.TabIndex = 39
        Me.lblBalanceOrChangeValue.Text = "0.00"
        Me.lblBalanceOrChangeValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(3, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(276, 77)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Others"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReceivedOthers
        '
        Me.lblReceivedOthers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReceivedOthers.Font = New System.Drawing.Font("Verdana", 34.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceivedOthers.ForeColor = System.Drawing.Color.White
        Me.lblReceivedOthers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblReceivedOthers.Location = New System.Drawing.Point(295, 189)
        Me.lblReceivedOthers.Name = "lblReceivedOthers"
        Me.lblReceivedOthers.Size = New System.Drawing.Size(346, 77)
        Me.lblReceivedOthers.TabIndex = 37
        Me.lblReceivedOthers.Text = "0.00"
        Me.lblReceivedOthers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReceivedCard
        '
        Me.lblReceivedCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReceivedCard.Font = New System.Drawing.Font("Verdana", 34.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceivedCard.ForeColor = System.Drawing.Color.White
        Me.lblReceivedCard.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblReceivedCard.Location = New System.Drawing.Point(216, 128)
        Me.lblReceivedCard.Name = "lblReceivedCard"
        Me.lblReceivedCard.Size = New System.Drawing.Size(425, 74)
        Me.lblReceivedCard.TabIndex = 35
        Me.lblReceivedCard.Text = "0.00"
        Me.lblReceivedCard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(3, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 77)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Card"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblReceivedCash
        '
        Me.lblReceivedCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblReceivedCash.Font = New System.Drawing.Font("Verdana", 34.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceivedCash.ForeColor = System.Drawing.Color.White
        Me.lblReceivedCash.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblReceivedCash.Location = New System.Drawing.Point(216, 63)
        Me.lblReceivedCash.Name = "lblReceivedCash"
        Me.lblReceivedCash.Size = New System.Drawing.Size(425, 77)
        Me.lblReceivedCash.TabIndex = 33
        Me.lblReceivedCash.Text = "0.00"
        Me.lblReceivedCash.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(3, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 77)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Cash"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNetAmtWithCentBalance
        '
        Me.lblNetAmtWithCentBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNetAmtWithCentBalance.Font = New System.Drawing.Font("Verdana", 42.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetAmtWithCentBalance.ForeColor = System.Drawing.Color.LawnGreen
        Me.lblNetAmtWithCentBalance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNetAmtWithCentBalance.Location = New System.Drawing.Point(216, 0)
        Me.lblNetAmtWithCentBalance.Name = "lblNetAmtWithCentBalance"
        Me.lblNetAmtWithCentBalance.Size = New System.Drawing.Size(425, 77)
        Me.lblNetAmtWithCentBalance.TabIndex = 31
        Me.lblNetAmtWithCentBalance.Text = "0.00"
        Me.lblNetAmtWithCentBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 77)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Total"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.dgDetail.Size = New System.Drawing.Size(662, 230)
        Me.dgDetail.TabIndex = 47
        Me.dgDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMainView})
        '
        'GridMainView
        '
        Me.GridMainView.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridMainView.Appearance.ColumnFilterButton.Options.UseBorderColor = True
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
        Me.GridMainView.Appearance.EvenRow.BackColor = System.Drawing.Color.AntiqueWhite
        Me.GridMainView.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.EvenRow.Options.UseBackColor = True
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
        Me.GridMainView.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMainView.Appearance.FocusedCell.Options.UseFont = True
        Me.GridMainView.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMainView.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.FocusedRow.Options.UseFont = True
        Me.GridMainView.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.FooterPanel.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMainView.Appearance.FooterPanel.BorderColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 12.0!)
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
        Me.GridMainView.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridMainView.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridMainView.Appearance.GroupRow.Options.UseFont = True
        Me.GridMainView.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMainView.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridMainView.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridMainView.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridMainView.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridMainView.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridMainView.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMainView.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridMainView.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridMainView.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridMainView.Appearance.OddRow.BackColor = System.Drawing.Color.LightGreen
        Me.GridMainView.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.OddRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.OddRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridMainView.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridMainView.Appearance.Preview.Options.UseBackColor = True
        Me.GridMainView.Appearance.Preview.Options.UseForeColor = True
        Me.GridMainView.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridMainView.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMainView.Appearance.Row.Options.UseBackColor = True
        Me.GridMainView.Appearance.Row.Options.UseFont = True
        Me.GridMainView.Appearance.Row.Options.UseForeColor = True
        Me.GridMainView.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMainView.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridMainView.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMainView.Appearance.SelectedRow.Options.UseFont = True
        Me.GridMainView.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridMainView.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMainView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRecNo, Me.colStockID, Me.colBarCode, Me.colUomQty, Me.colItemAmount, Me.colNotes, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colUOM, Me.colMinimumPrice, Me.colSmCode, Me.colReason, Me.colVoidReason, Me.colType, Me.colDiscount, Me.colfGSTAmt, Me.colPrice, Me.colStockDescription, Me.colStockDescription1, Me.colItemTotal, Me.colAcGstTaxCode})
        Me.GridMainView.CustomizationFormBounds = New System.Drawing.Rectangle(624, 504, 208, 175)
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
        Me.GridMainView.PaintStyleName = "WindowsXP"
        Me.GridMainView.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'colRecNo
        '
        Me.colRecNo.Caption = "No"
        Me.colRecNo.CustomizationCaption = "No"
        Me.colRecNo.FieldName = "RecNo"
        Me.colRecNo.Name = "colRecNo"
        Me.colRecNo.Visible = True
        Me.colRecNo.VisibleIndex = 0
        Me.colRecNo.Width = 29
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
        Me.colUomQty.VisibleIndex = 3
        Me.colUomQty.Width = 63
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
        Me.colNotes.Caption = "Description"
        Me.colNotes.CustomizationCaption = "Description"
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 2
        Me.colNotes.Width = 257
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
        'colDiscount
        '
        Me.colDiscount.Caption = "Discount"
        Me.colDiscount.CustomizationCaption = "Discount"
        Me.colDiscount.DisplayFormat.FormatString = "n2"
        Me.colDiscount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscount.FieldName = "DiscountWGST"
        Me.colDiscount.Name = "colDiscount"
        Me.colDiscount.Visible = True
        Me.colDiscount.VisibleIndex = 5
        '
        'colfGSTAmt
        '
        Me.colfGSTAmt.Caption = "GST"
        Me.colfGSTAmt.CustomizationCaption = "GST"
        Me.colfGSTAmt.DisplayFormat.FormatString = "0.00"
        Me.colfGSTAmt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colfGSTAmt.FieldName = "fGSTAmt"
        Me.colfGSTAmt.Name = "colfGSTAmt"
        '
        'colPrice
        '
        Me.colPrice.Caption = "Price"
        Me.colPrice.CustomizationCaption = "Price"
        Me.colPrice.DisplayFormat.FormatString = "0.00"
        Me.colPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPrice.FieldName = "PriceWGST"
        Me.colPrice.Name = "colPrice"
        Me.colPrice.Visible = True
        Me.colPrice.VisibleIndex = 4
        Me.colPrice.Width = 84
        '
        'colStockDescription
        '
        Me.colStockDescription.FieldName = "StockDescription"
        Me.colStockDescription.Name = "colStockDescription"
        '
        'colStockDescription1
        '
        Me.colStockDescription1.FieldName = "StockDescription1"
        Me.colStockDescription1.Name = "colStockDescription1"
        '
        'colItemTotal
        '
        Me.colItemTotal.Caption = "Item Total"
        Me.colItemTotal.CustomizationCaption = "Item Total"
        Me.colItemTotal.DisplayFormat.FormatString = "n2"
        Me.colItemTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colItemTotal.FieldName = "ItemTotalWGST"
        Me.colItemTotal.Name = "colItemTotal"
        Me.colItemTotal.Visible = True
        Me.colItemTotal.VisibleIndex = 6
        Me.colItemTotal.Width = 95
        '
        'colAcGstTaxCode
        '
        Me.colAcGstTaxCode.Caption = "Tax Code"
        Me.colAcGstTaxCode.CustomizationCaption = "Tax Code"
        Me.colAcGstTaxCode.FieldName = "AcGstTaxCode"
        Me.colAcGstTaxCode.Name = "colAcGstTaxCode"
        Me.colAcGstTaxCode.Visible = True
        Me.colAcGstTaxCode.VisibleIndex = 1
        Me.colAcGstTaxCode.Width = 67
        '
        'pnlSubTotal
        '
        Me.pnlSubTotal.Controls.Add(Me.grpSubTotal)
        Me.pnlSubTotal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlSubTotal.Location = New System.Drawing.Point(0, 230)
        Me.pnlSubTotal.Name = "pnlSubTotal"
        Me.pnlSubTotal.Size = New System.Drawing.Size(662, 85)
        Me.pnlSubTotal.TabIndex = 44
        '
        'grpSubTotal
        '
        Me.grpSubTotal.Controls.Add(Me.TableLayoutPanel3)
        Me.grpSubTotal.Dock = System.Windows.Forms.DockStyle.Left
        Me.grpSubTotal.ForeColor = System.Drawing.Color.White
        Me.grpSubTotal.Location = New System.Drawing.Point(0, 0)
        Me.grpSubTotal.Name = "grpSubTotal"
        Me.grpSubTotal.Size = New System.Drawing.Size(232, 85)
        Me.grpSubTotal.TabIndex = 38
        Me.grpSubTotal.TabStop = False
        Me.grpSubTotal.Text = "Amount Info"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.84956!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.15044!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label32, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label13, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label39, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label41, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label42, 0, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.93617!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.06383!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(226, 66)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(3, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(94, 13)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = "Service Charge"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Tax"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "TotalGstAmt", True))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(136, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(87, 13)
        Me.Label39.TabIndex = 14
        Me.Label39.Text = "S. Chrg"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "Tax1WGST", True))
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(136, 16)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(87, 11)
        Me.Label40.TabIndex = 15
        Me.Label40.Text = "S. Chrg"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "NetAmount", True))
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(136, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(87, 13)
        Me.Label41.TabIndex = 17
        Me.Label41.Text = "S. Chrg"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(3, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 13)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Sub Total"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BsAccsm, "CentBalance", True))
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(136, 49)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(87, 13)
        Me.Label43.TabIndex = 19
        Me.Label43.Text = "S. Chrg"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(3, 49)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 13)
        Me.Label42.TabIndex = 18
        Me.Label42.Text = "Round Cent"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlTotal
        '
        Me.pnlTotal.Controls.Add(Me.lblAmount)
        Me.pnlTotal.Controls.Add(Me.lblTotal)
        Me.pnlTotal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlTotal.Location = New System.Drawing.Point(0, 315)
        Me.pnlTotal.Name = "pnlTotal"
        Me.pnlTotal.Size = New System.Drawing.Size(662, 77)
        Me.pnlTotal.TabIndex = 43
        '
        'lblAmount
        '
        Me.lblAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAmount.Font = New System.Drawing.Font("Verdana", 42.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.White
        Me.lblAmount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAmount.Location = New System.Drawing.Point(238, 0)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(424, 77)
        Me.lblAmount.TabIndex = 30
        Me.lblAmount.Text = "0.00"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotal
        '
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTotal.Font = New System.Drawing.Font("Verdana", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal.Location = New System.Drawing.Point(0, 0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(238, 77)
        Me.lblTotal.TabIndex = 29
        Me.lblTotal.Text = "Total :"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlWelcome
        '
        Me.pnlWelcome.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlWelcome.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlWelcome.Controls.Add(Me.lblWelcome2)
        Me.pnlWelcome.Controls.Add(Me.lblwelcome1)
        Me.pnlWelcome.Controls.Add(Me.lblDisplay2)
        Me.pnlWelcome.Controls.Add(Me.lblDisplay1)
        Me.pnlWelcome.Controls.Add(Me.picLogo)
        Me.pnlWelcome.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlWelcome.Location = New System.Drawing.Point(0, 95)
        Me.pnlWelcome.Name = "pnlWelcome"
        Me.pnlWelcome.Size = New System.Drawing.Size(662, 93)
        Me.pnlWelcome.TabIndex = 37
        '
        'lblWelcome2
        '
        Me.lblWelcome2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWelcome2.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWelcome2.ForeColor = System.Drawing.Color.White
        Me.lblWelcome2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblWelcome2.Location = New System.Drawing.Point(375, 43)
        Me.lblWelcome2.Name = "lblWelcome2"
        Me.lblWelcome2.Size = New System.Drawing.Size(284, 32)
        Me.lblWelcome2.TabIndex = 39
        Me.lblWelcome2.Text = "I'm Sam Lee"
        Me.lblWelcome2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblwelcome1
        '
        Me.lblwelcome1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblwelcome1.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwelcome1.ForeColor = System.Drawing.Color.White
        Me.lblwelcome1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblwelcome1.Location = New System.Drawing.Point(405, 8)
        Me.lblwelcome1.Name = "lblwelcome1"
        Me.lblwelcome1.Size = New System.Drawing.Size(255, 32)
        Me.lblwelcome1.TabIndex = 38
        Me.lblwelcome1.Text = "Welcome,"
        Me.lblwelcome1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDisplay2
        '
        Me.lblDisplay2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDisplay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblDisplay2.ForeColor = System.Drawing.Color.White
        Me.lblDisplay2.Location = New System.Drawing.Point(80, 46)
        Me.lblDisplay2.Name = "lblDisplay2"
        Me.lblDisplay2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDisplay2.Size = New System.Drawing.Size(301, 29)
        Me.lblDisplay2.TabIndex = 37
        Me.lblDisplay2.Text = "Companyname"
        Me.lblDisplay2.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDisplay2.UseMnemonic = False
        '
        'lblDisplay1
        '
        Me.lblDisplay1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDisplay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblDisplay1.ForeColor = System.Drawing.Color.White
        Me.lblDisplay1.Location = New System.Drawing.Point(78, 12)
        Me.lblDisplay1.Name = "lblDisplay1"
        Me.lblDisplay1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblDisplay1.Size = New System.Drawing.Size(300, 29)
        Me.lblDisplay1.TabIndex = 36
        Me.lblDisplay1.Text = "Companyname"
        Me.lblDisplay1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDisplay1.UseMnemonic = False
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picLogo.BackgroundImage = My.Resources.TouchPOS_White
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picLogo.ErrorImage = My.Resources.TouchPOS_White
        Me.picLogo.InitialImage = Nothing
        Me.picLogo.Location = New System.Drawing.Point(2, 5)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(70, 70)
        Me.picLogo.TabIndex = 35
        Me.picLogo.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lstAuto2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblDateTime)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(662, 95)
        Me.Panel1.TabIndex = 36
        '
        'lstAuto2
        '
        Me.lstAuto2.FormattingEnabled = True
        Me.lstAuto2.Location = New System.Drawing.Point(237, 65)
        Me.lstAuto2.Name = "lstAuto2"
        Me.lstAuto2.Size = New System.Drawing.Size(120, 30)
        Me.lstAuto2.TabIndex = 41
        Me.lstAuto2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(74, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(215, 29)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Smart TouchPOS"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.BackgroundImage = My.Resources.Smart_3D_Logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(0, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.Location = New System.Drawing.Point(76, 62)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(0, 25)
        Me.lblDateTime.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(74, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(249, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "http://www.pos-vendor.example"
        '
        'plScrollText
        '
        Me.plScrollText.Controls.Add(Me.lblscroll)
        Me.plScrollText.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plScrollText.ForeColor = System.Drawing.SystemColors.Control
        Me.plScrollText.Location = New System.Drawing.Point(0, 580)
        Me.plScrollText.Name = "plScrollText"
        Me.plScrollText.Size = New System.Drawing.Size(662, 40)
        Me.plScrollText.TabIndex = 34
        '
        'lblscroll
        '
        Me.lblscroll.AutoSize = True
        Me.lblscroll.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblscroll.Location = New System.Drawing.Point(997, 3)
        Me.lblscroll.Name = "lblscroll"
        Me.lblscroll.Size = New System.Drawing.Size(702, 29)
        Me.lblscroll.TabIndex = 0
        Me.lblscroll.Text = "Promotion!!!! Touch N Pos ........ bundle Inventory Only RM XXXX"
        '
        'pnlMainRight
        '
        Me.pnlMainRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlMainRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMainRight.Controls.Add(Me.PicAuto2)
        Me.pnlMainRight.Controls.Add(Me.PicAuto)
        Me.pnlMainRight.Controls.Add(Me.VlcControl1)
        Me.pnlMainRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainRight.Location = New System.Drawing.Point(662, 0)
        Me.pnlMainRight.Name = "pnlMainRight"
        Me.pnlMainRight.Size = New System.Drawing.Size(314, 620)
        Me.pnlMainRight.TabIndex = 32
        '
        'PicAuto2
        '
        Me.PicAuto2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicAuto2.BackColor = System.Drawing.Color.Transparent
        Me.PicAuto2.ErrorImage = Nothing
        Me.PicAuto2.InitialImage = Nothing
        Me.PicAuto2.Location = New System.Drawing.Point(60, 348)
        Me.PicAuto2.Name = "PicAuto2"
        Me.PicAuto2.Size = New System.Drawing.Size(312, 271)
        Me.PicAuto2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAuto2.TabIndex = 29
        Me.PicAuto2.TabStop = False
        Me.PicAuto2.Visible = False
        '
        'PicAuto
        '
        Me.PicAuto.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicAuto.ErrorImage = Nothing
        Me.PicAuto.Image = My.Resources.Smart_3D_Logo
        Me.PicAuto.InitialImage = Nothing
        Me.PicAuto.Location = New System.Drawing.Point(0, 0)
        Me.PicAuto.Name = "PicAuto"
        Me.PicAuto.Size = New System.Drawing.Size(312, 352)
        Me.PicAuto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAuto.TabIndex = 15
        Me.PicAuto.TabStop = False
        '
        'VlcControl1
        '
        Me.VlcControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VlcControl1.BackColor = System.Drawing.Color.Black
        Me.VlcControl1.Location = New System.Drawing.Point(16, 348)
        Me.VlcControl1.Name = "VlcControl1"
        Me.VlcControl1.Size = New System.Drawing.Size(323, 271)
        Me.VlcControl1.Spu = -1
        Me.VlcControl1.TabIndex = 30
        Me.VlcControl1.Text = "VlcControl1"
        Me.VlcControl1.Visible = False
        Me.VlcControl1.VlcLibDirectory = Nothing
        Me.VlcControl1.VlcMediaplayerOptions = Nothing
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
        'cmsChangeColor
        '
        Me.cmsChangeColor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeBackColourToolStripMenuItem, Me.tsRestoreBackColour, Me.KioskImageToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.cmsChangeColor.Name = "cmsChangeColor"
        Me.cmsChangeColor.Size = New System.Drawing.Size(258, 92)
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
        Me.KioskImageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SizeToolStripMenuItem, Me.ModeToolStripMenuItem})
        Me.KioskImageToolStripMenuItem.Name = "KioskImageToolStripMenuItem"
        Me.KioskImageToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.KioskImageToolStripMenuItem.Text = "Image"
        '
        'SizeToolStripMenuItem
        '
        Me.SizeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.imageSizeNormal, Me.imageSizeFull})
        Me.SizeToolStripMenuItem.Name = "SizeToolStripMenuItem"
        Me.SizeToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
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
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImageScaleCenter, Me.ImageScaleNormal, Me.ImageScaleStretch, Me.ImageScaleZoom})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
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
        'ImageScaleStretch
        '
        Me.ImageScaleStretch.Name = "ImageScaleStretch"
        Me.ImageScaleStretch.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleStretch.Text = "Stretch"
        '
        'ImageScaleZoom
        '
        Me.ImageScaleZoom.Name = "ImageScaleZoom"
        Me.ImageScaleZoom.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleZoom.Text = "Zoom"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.ScaleToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(257, 22)
        Me.ToolStripMenuItem1.Text = "Video"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VideoSizeNormal, Me.VideoSizeFullSize})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(105, 22)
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
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(105, 22)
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
        Me.ScaleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.StretchToolStripMenuItem})
        Me.ScaleToolStripMenuItem.Name = "ScaleToolStripMenuItem"
        Me.ScaleToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.ScaleToolStripMenuItem.Text = "Scale"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'StretchToolStripMenuItem
        '
        Me.StretchToolStripMenuItem.Name = "StretchToolStripMenuItem"
        Me.StretchToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.StretchToolStripMenuItem.Text = "Stretch"
        '
        'TimerPicture2
        '
        Me.TimerPicture2.Enabled = True
        Me.TimerPicture2.Interval = 5000
        '
        'frmDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Blue_Button
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(976, 640)
        Me.ContextMenuStrip = Me.cmsChangeColor
        Me.Controls.Add(Me.pnlMainRight)
        Me.Controls.Add(Me.plMainLeft)
        Me.Controls.Add(Me.lstMovie)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.lstAuto)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(-1032, -8)
        Me.Name = "frmDisplay"
        Me.Opacity = 0R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.cmsGrid.ResumeLayout(False)
        CType(Me.BsAccsd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsAccsm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plMainLeft.ResumeLayout(False)
        Me.pnlInnerLeft.ResumeLayout(False)
        Me.pnlItemsListing.ResumeLayout(False)
        Me.pnlPaymentDetail.ResumeLayout(False)
        CType(Me.dgDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMainView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSubTotal.ResumeLayout(False)
        Me.grpSubTotal.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.pnlTotal.ResumeLayout(False)
        Me.pnlWelcome.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plScrollText.ResumeLayout(False)
        Me.plScrollText.PerformLayout()
        Me.pnlMainRight.ResumeLayout(False)
        CType(Me.PicAuto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VlcControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsChangeColor.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents timerKiosk As System.Windows.Forms.Timer
    Friend WithEvents lstAuto As System.Windows.Forms.ListBox
    Friend WithEvents lstMovie As System.Windows.Forms.ListBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents BsAccsd As System.Windows.Forms.BindingSource
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents TAAcCSD As TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter
    Friend WithEvents Timerscroll As System.Windows.Forms.Timer
    Friend WithEvents TimerRefreshChange As System.Windows.Forms.Timer
    Friend WithEvents cmsGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDefaultLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BsAccsm As System.Windows.Forms.BindingSource
    Friend WithEvents AcCSMTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcCSMTableAdapter
    Friend WithEvents plMainLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlWelcome As System.Windows.Forms.Panel
    Friend WithEvents lblDisplay2 As System.Windows.Forms.Label
    Friend WithEvents lblDisplay1 As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents plScrollText As System.Windows.Forms.Panel
    Friend WithEvents lblscroll As System.Windows.Forms.Label
    Friend WithEvents pnlMainRight As System.Windows.Forms.Panel
    Friend WithEvents PicAuto As System.Windows.Forms.PictureBox
    Friend WithEvents lblWelcome2 As System.Windows.Forms.Label
    Friend WithEvents lblwelcome1 As System.Windows.Forms.Label
    Friend WithEvents pnlInnerLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlSubTotal As System.Windows.Forms.Panel
    Friend WithEvents grpSubTotal As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents pnlTotal As System.Windows.Forms.Panel
    Friend WithEvents lblAmount As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents pnlItemsListing As System.Windows.Forms.Panel
    Friend WithEvents pnlPaymentDetail As System.Windows.Forms.Panel
    Friend WithEvents lblBalanceOrChange As System.Windows.Forms.Label
    Friend WithEvents lblBalanceOrChangeValue As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblReceivedOthers As System.Windows.Forms.Label
    Friend WithEvents lblReceivedCard As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblReceivedCash As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblNetAmtWithCentBalance As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgDetail As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridMainView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRecNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUomQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUOM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinimumPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSmCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVoidReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkType As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents timerSwitchView As System.Windows.Forms.Timer
    Friend WithEvents colDiscount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colfGSTAmt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockDescription1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents colAcGstTaxCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmsChangeColor As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChangeBackColourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRestoreBackColour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KioskImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imageSizeNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imageSizeFull As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleCenter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleStretch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleZoom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoSizeNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoSizeFullSize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoModeNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoModeConvertToImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoMode2in1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstAuto2 As System.Windows.Forms.ListBox
    Friend WithEvents TimerPicture2 As System.Windows.Forms.Timer
    Friend WithEvents PicAuto2 As System.Windows.Forms.PictureBox
    Friend WithEvents VlcControl1 As Vlc.DotNet.Forms.VlcControl
    Friend WithEvents ScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StretchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
