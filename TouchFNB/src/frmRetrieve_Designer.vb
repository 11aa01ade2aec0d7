Partial Class frmRetrieve
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetrieve))
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnFunction = New System.Windows.Forms.ToolStripDropDownButton()
        Me.btnReprintOrderList = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRefund = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCashInOut = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnViewBill = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnWaitList = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnResendKitchen = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnReservation = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnUserLock = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDesign = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnMultiPrinter = New System.Windows.Forms.ToolStripMenuItem()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.btnRazerDirectPayLink = New System.Windows.Forms.ToolStripButton()
        Me.btnVoidDeposit = New System.Windows.Forms.ToolStripButton()
        Me.btnRefundDeposit = New System.Windows.Forms.ToolStripButton()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.btnGoToSales = New System.Windows.Forms.ToolStripButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnPayment = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cboRecordType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtTableNo = New DevExpress.XtraEditors.TextEdit()
        Me.cboSearchBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pnlRight = New System.Windows.Forms.Panel()
        Me.dgSearch = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.BSOpenSales = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.TimerAuto = New System.Windows.Forms.Timer(Me.components)
        Me.OpenSalesTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.OpenSalesTableAdapter()
        Me.dgOpenSales1 = New DevExpress.XtraGrid.GridControl()
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridMainView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositCollectionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsDepositVoid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncardRemark1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncardRemark2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepositNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDirectPaymentLinkStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelOption = New System.Windows.Forms.Panel()
        Me.cboTerminal = New System.Windows.Forms.ComboBox()
        Me.rbQuotation = New System.Windows.Forms.RadioButton()
        Me.rbDeposit = New System.Windows.Forms.RadioButton()
        Me.rbHoldSales = New System.Windows.Forms.RadioButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCloseSide = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpen = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelHeader.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.cboRecordType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTableNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSearchBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSOpenSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgOpenSales1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsGrid.SuspendLayout()
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.PanelOption.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.ToolStrip2)
        Me.PanelHeader.Controls.Add(Me.Label3)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1024, 79)
        Me.PanelHeader.TabIndex = 12
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKeyboard, Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(878, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip2.Size = New System.Drawing.Size(146, 79)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Padding = New System.Windows.Forms.Padding(5, 0, 4, 0)
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 76)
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
        Me.btnClose.Size = New System.Drawing.Size(70, 76)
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
        Me.Label3.Size = New System.Drawing.Size(250, 47)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Retrieve Sales"
        '
        'btnFunction
        '
        Me.btnFunction.BackColor = System.Drawing.Color.Transparent
        Me.btnFunction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnReprintOrderList, Me.btnRefund, Me.btnCashInOut, Me.btnViewBill, Me.btnWaitList, Me.btnResendKitchen, Me.btnReservation, Me.btnUserLock, Me.btnDesign, Me.btnMultiPrinter})
        Me.btnFunction.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFunction.ForeColor = System.Drawing.Color.Black
        Me.btnFunction.Image = CType(resources.GetObject("btnFunction.Image"), System.Drawing.Image)
        Me.btnFunction.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnFunction.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFunction.Name = "btnFunction"
        Me.btnFunction.Padding = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.btnFunction.Size = New System.Drawing.Size(80, 107)
        Me.btnFunction.Text = "Function"
        Me.btnFunction.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFunction.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnReprintOrderList
        '
        Me.btnReprintOrderList.Image = My.Resources.Resources.icons8_list_48_orange
        Me.btnReprintOrderList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnReprintOrderList.Name = "btnReprintOrderList"
        Me.btnReprintOrderList.Size = New System.Drawing.Size(239, 54)
        Me.btnReprintOrderList.Text = "Reprint Order List"
        Me.btnReprintOrderList.Visible = False
        '
        'btnRefund
        '
        Me.btnRefund.Image = My.Resources.Resources.icons8_transaction_48_orange
        Me.btnRefund.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnRefund.Name = "btnRefund"
        Me.btnRefund.Size = New System.Drawing.Size(239, 54)
        Me.btnRefund.Text = "Reprint Receipt/ Refund"
        Me.btnRefund.Visible = False
        '
        'btnCashInOut
        '
        Me.btnCashInOut.Image = My.Resources.Resources.icons8_get_cash_48_orange
        Me.btnCashInOut.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCashInOut.Name = "btnCashInOut"
        Me.btnCashInOut.Size = New System.Drawing.Size(239, 54)
        Me.btnCashInOut.Text = "Cash In/ Out"
        Me.btnCashInOut.Visible = False
        '
        'btnViewBill
        '
        Me.btnViewBill.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewBill.ForeColor = System.Drawing.Color.Black
        Me.btnViewBill.Image = CType(resources.GetObject("btnViewBill.Image"), System.Drawing.Image)
        Me.btnViewBill.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnViewBill.Name = "btnViewBill"
        Me.btnViewBill.Padding = New System.Windows.Forms.Padding(5, 0, 4, 0)
        Me.btnViewBill.Size = New System.Drawing.Size(248, 52)
        Me.btnViewBill.Text = "Bill Viewer"
        Me.btnViewBill.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnViewBill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnViewBill.ToolTipText = "Bill Viewer (F10)"
        '
        'btnWaitList
        '
        Me.btnWaitList.Image = CType(resources.GetObject("btnWaitList.Image"), System.Drawing.Image)
        Me.btnWaitList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnWaitList.Name = "btnWaitList"
        Me.btnWaitList.Size = New System.Drawing.Size(239, 54)
        Me.btnWaitList.Text = "Waiting List"
        Me.btnWaitList.Visible = False
        '
        'btnResendKitchen
        '
        Me.btnResendKitchen.Image = My.Resources.Resources.icons8_send_48_orange
        Me.btnResendKitchen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnResendKitchen.Name = "btnResendKitchen"
        Me.btnResendKitchen.Size = New System.Drawing.Size(239, 54)
        Me.btnResendKitchen.Text = "Resend Kitchen"
        Me.btnResendKitchen.Visible = False
        '
        'btnReservation
        '
        Me.btnReservation.Image = My.Resources.Resources.icons8_reserve_48_orange
        Me.btnReservation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnReservation.Name = "btnReservation"
        Me.btnReservation.Size = New System.Drawing.Size(239, 54)
        Me.btnReservation.Text = "Reservation"
        Me.btnReservation.Visible = False
        '
        'btnUserLock
        '
        Me.btnUserLock.Image = My.Resources.Resources.icons8_check_lock_48_orange
        Me.btnUserLock.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnUserLock.Name = "btnUserLock"
        Me.btnUserLock.Size = New System.Drawing.Size(239, 54)
        Me.btnUserLock.Text = "User Lock"
        Me.btnUserLock.Visible = False
        '
        'btnDesign
        '
        Me.btnDesign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnDesign.Image = CType(resources.GetObject("btnDesign.Image"), System.Drawing.Image)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Size = New System.Drawing.Size(239, 54)
        Me.btnDesign.Text = "Design"
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnMultiPrinter
        '
        Me.btnMultiPrinter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnMultiPrinter.Image = My.Resources.Resources.multiprinter_80_orange
        Me.btnMultiPrinter.Name = "btnMultiPrinter"
        Me.btnMultiPrinter.Size = New System.Drawing.Size(239, 54)
        Me.btnMultiPrinter.Text = "Multi Printer"
        Me.btnMultiPrinter.ToolTipText = "Multi Printer (Ctl + M)"
        Me.btnMultiPrinter.Visible = False
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.White
        Me.Splitter1.Location = New System.Drawing.Point(0, 79)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 636)
        Me.Splitter1.TabIndex = 23
        Me.Splitter1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnDelete)
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Controls.Add(Me.PanelControl2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(3, 605)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1021, 110)
        Me.Panel2.TabIndex = 24
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Location = New System.Drawing.Point(10, 18)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(135, 62)
        Me.btnDelete.TabIndex = 11
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.ToolTip = "Delete (Ctl + D)"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRefresh, Me.btnRazerDirectPayLink, Me.btnFunction, Me.btnVoidDeposit, Me.btnRefundDeposit, Me.btnPreview, Me.btnPrint, Me.btnGoToSales})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(173, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(699, 110)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "Terminal Setting"
        '
        'btnRefresh
        '
        Me.btnRefresh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.ForeColor = System.Drawing.Color.Black
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Padding = New System.Windows.Forms.Padding(13, 0, 12, 0)
        Me.btnRefresh.Size = New System.Drawing.Size(81, 110)
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRefresh.ToolTipText = "Refresh (F5)"
        '
        'btnRazerDirectPayLink
        '
        Me.btnRazerDirectPayLink.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRazerDirectPayLink.ForeColor = System.Drawing.Color.Black
        Me.btnRazerDirectPayLink.Image = CType(resources.GetObject("btnRazerDirectPayLink.Image"), System.Drawing.Image)
        Me.btnRazerDirectPayLink.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnRazerDirectPayLink.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRazerDirectPayLink.Name = "btnRazerDirectPayLink"
        Me.btnRazerDirectPayLink.Padding = New System.Windows.Forms.Padding(5, 0, 4, 0)
        Me.btnRazerDirectPayLink.Size = New System.Drawing.Size(102, 110)
        Me.btnRazerDirectPayLink.Text = "DirectPay Link"
        Me.btnRazerDirectPayLink.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRazerDirectPayLink.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRazerDirectPayLink.ToolTipText = "Direct Pay"
        '
        'btnVoidDeposit
        '
        Me.btnVoidDeposit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoidDeposit.ForeColor = System.Drawing.Color.Black
        Me.btnVoidDeposit.Image = CType(resources.GetObject("btnVoidDeposit.Image"), System.Drawing.Image)
        Me.btnVoidDeposit.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnVoidDeposit.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVoidDeposit.Name = "btnVoidDeposit"
        Me.btnVoidDeposit.Size = New System.Drawing.Size(93, 110)
        Me.btnVoidDeposit.Text = "Forfeit Deposit"
        Me.btnVoidDeposit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnVoidDeposit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnVoidDeposit.ToolTipText = "Forfeit Deposit"
        '
        'btnRefundDeposit
        '
        Me.btnRefundDeposit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefundDeposit.ForeColor = System.Drawing.Color.Black
        Me.btnRefundDeposit.Image = CType(resources.GetObject("btnRefundDeposit.Image"), System.Drawing.Image)
        Me.btnRefundDeposit.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnRefundDeposit.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRefundDeposit.Name = "btnRefundDeposit"
        Me.btnRefundDeposit.Size = New System.Drawing.Size(97, 110)
        Me.btnRefundDeposit.Text = "Refund Deposit"
        Me.btnRefundDeposit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRefundDeposit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRefundDeposit.ToolTipText = "Refund Deposit"
        '
        'btnPreview
        '
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Black
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreview.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Padding = New System.Windows.Forms.Padding(12, 0, 11, 0)
        Me.btnPreview.Size = New System.Drawing.Size(80, 110)
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPreview.ToolTipText = "Preview  (F6)"
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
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
        'btnGoToSales
        '
        Me.btnGoToSales.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGoToSales.ForeColor = System.Drawing.Color.Black
        Me.btnGoToSales.Image = CType(resources.GetObject("btnGoToSales.Image"), System.Drawing.Image)
        Me.btnGoToSales.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnGoToSales.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGoToSales.Name = "btnGoToSales"
        Me.btnGoToSales.Padding = New System.Windows.Forms.Padding(4, 0, 3, 0)
        Me.btnGoToSales.Size = New System.Drawing.Size(82, 110)
        Me.btnGoToSales.Text = "Go to Sales"
        Me.btnGoToSales.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnGoToSales.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnGoToSales.ToolTipText = "Go to Sales (Ctl + G)"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnPayment)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(872, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(149, 110)
        Me.PanelControl2.TabIndex = 11
        '
        'btnPayment
        '
        Me.btnPayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPayment.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPayment.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayment.Appearance.Options.UseBackColor = True
        Me.btnPayment.Appearance.Options.UseFont = True
        Me.btnPayment.Location = New System.Drawing.Point(7, 18)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(135, 62)
        Me.btnPayment.TabIndex = 10
        Me.btnPayment.Text = "Payment"
        Me.btnPayment.ToolTip = "Payment (F9)"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Controls.Add(Me.cboRecordType)
        Me.Panel3.Controls.Add(Me.txtTableNo)
        Me.Panel3.Controls.Add(Me.cboSearchBy)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(3, 126)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(716, 58)
        Me.Panel3.TabIndex = 26
        '
        'cboRecordType
        '
        Me.cboRecordType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboRecordType.EditValue = "No Filter"
        Me.cboRecordType.Location = New System.Drawing.Point(499, 11)
        Me.cboRecordType.Name = "cboRecordType"
        Me.cboRecordType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboRecordType.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecordType.Properties.Appearance.Options.UseBackColor = True
        Me.cboRecordType.Properties.Appearance.Options.UseFont = True
        Me.cboRecordType.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecordType.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboRecordType.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecordType.Properties.AppearanceFocused.Options.UseFont = True
        Me.cboRecordType.Properties.AppearanceItemHighlight.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecordType.Properties.AppearanceItemHighlight.Options.UseFont = True
        Me.cboRecordType.Properties.AutoHeight = False
        Me.cboRecordType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRecordType.Properties.Items.AddRange(New Object() {"No Filter", "Forfeited Deposit", "Refund Deposit", "Paid Payment Link"})
        Me.cboRecordType.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboRecordType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboRecordType.Size = New System.Drawing.Size(207, 36)
        Me.cboRecordType.TabIndex = 19
        '
        'txtTableNo
        '
        Me.txtTableNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTableNo.Location = New System.Drawing.Point(10, 10)
        Me.txtTableNo.Name = "txtTableNo"
        Me.txtTableNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTableNo.Properties.Appearance.Options.UseFont = True
        Me.txtTableNo.Properties.ContextImageOptions.Image = My.Resources.Resources.icons8_search_32_grey
        Me.txtTableNo.Properties.NullValuePrompt = "Search Text"
        Me.txtTableNo.Size = New System.Drawing.Size(483, 36)
        Me.txtTableNo.TabIndex = 17
        '
        'cboSearchBy
        '
        Me.cboSearchBy.Location = New System.Drawing.Point(9, 10)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearchBy.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchBy.Properties.Appearance.Options.UseBackColor = True
        Me.cboSearchBy.Properties.Appearance.Options.UseFont = True
        Me.cboSearchBy.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchBy.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboSearchBy.Properties.AutoHeight = False
        Me.cboSearchBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearchBy.Properties.Items.AddRange(New Object() {"By Table", "By Customer", "By Create By", "By Sales Person", "By Document No"})
        Me.cboSearchBy.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearchBy.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboSearchBy.Size = New System.Drawing.Size(220, 36)
        Me.cboSearchBy.TabIndex = 16
        Me.cboSearchBy.Visible = False
        '
        'pnlRight
        '
        Me.pnlRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlRight.Controls.Add(Me.dgSearch)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(746, 126)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlRight.Size = New System.Drawing.Size(278, 479)
        Me.pnlRight.TabIndex = 28
        Me.pnlRight.Visible = False
        '
        'dgSearch
        '
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.dgSearch.Location = New System.Drawing.Point(10, 10)
        Me.dgSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.dgSearch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dgSearch.MainView = Me.GridView1
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.Size = New System.Drawing.Size(258, 459)
        Me.dgSearch.TabIndex = 20
        Me.dgSearch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseTextOptions = True
        Me.GridView1.Appearance.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.GridControl = Me.dgSearch
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 50
        '
        'BSOpenSales
        '
        Me.BSOpenSales.DataMember = "OpenSales"
        Me.BSOpenSales.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TimerAuto
        '
        Me.TimerAuto.Interval = 10000
        '
        'OpenSalesTableAdapter
        '
        Me.OpenSalesTableAdapter.ClearBeforeFill = True
        '
        'dgOpenSales1
        '
        Me.dgOpenSales1.ContextMenuStrip = Me.cmsGrid
        Me.dgOpenSales1.DataSource = Me.BSOpenSales
        Me.dgOpenSales1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgOpenSales1.Location = New System.Drawing.Point(10, 10)
        Me.dgOpenSales1.MainView = Me.GridMainView1
        Me.dgOpenSales1.Margin = New System.Windows.Forms.Padding(10, 3, 3, 3)
        Me.dgOpenSales1.Name = "dgOpenSales1"
        Me.dgOpenSales1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.dgOpenSales1.Size = New System.Drawing.Size(696, 401)
        Me.dgOpenSales1.TabIndex = 36
        Me.dgOpenSales1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMainView1})
        '
        'cmsGrid
        '
        Me.cmsGrid.ImageScalingSize = New System.Drawing.Size(20, 20)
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
        'GridMainView1
        '
        Me.GridMainView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridMainView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridMainView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridMainView1.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridMainView1.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.EvenRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridMainView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridMainView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridMainView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.GridMainView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.GridMainView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.GridMainView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.GridMainView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridMainView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMainView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridMainView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridMainView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridMainView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridMainView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridMainView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridMainView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView1.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.GridMainView1.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridMainView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridMainView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridMainView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.GridMainView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.GridMainView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.GridMainView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridMainView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridMainView1.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.OddRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridMainView1.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.GridMainView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridMainView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridMainView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.GridMainView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.Row.Options.UseBackColor = True
        Me.GridMainView1.Appearance.Row.Options.UseFont = True
        Me.GridMainView1.Appearance.Row.Options.UseForeColor = True
        Me.GridMainView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.GridMainView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.GridMainView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMainView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.colName, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.colDepositCollectionDate, Me.colDepositRemark, Me.GridColumn14, Me.colIsDepositVoid, Me.colCustomerName, Me.colTel1, Me.colIncardRemark1, Me.colIncardRemark2, Me.colDepositNo, Me.colDirectPaymentLinkStatus, Me.colRemark})
        Me.GridMainView1.FixedLineWidth = 1
        Me.GridMainView1.GridControl = Me.dgOpenSales1
        Me.GridMainView1.Name = "GridMainView1"
        Me.GridMainView1.OptionsBehavior.Editable = False
        Me.GridMainView1.OptionsCustomization.AllowFilter = False
        Me.GridMainView1.OptionsCustomization.AllowGroup = False
        Me.GridMainView1.OptionsCustomization.AllowSort = False
        Me.GridMainView1.OptionsView.ColumnAutoWidth = False
        Me.GridMainView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridMainView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridMainView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridMainView1.OptionsView.ShowFooter = True
        Me.GridMainView1.OptionsView.ShowGroupPanel = False
        Me.GridMainView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView1.OptionsView.ShowIndicator = False
        Me.GridMainView1.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView1.PaintStyleName = "Web"
        Me.GridMainView1.RowHeight = 50
        Me.GridMainView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm tt"
        Me.GridColumn1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn1.FieldName = "DocumentTime"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 188
        '
        'GridColumn2
        '
        Me.GridColumn2.FieldName = "TableNo"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        '
        'GridColumn3
        '
        Me.GridColumn3.FieldName = "SalesPerson"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 10
        Me.GridColumn3.Width = 124
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn4.FieldName = "NetAmount"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 120
        '
        'GridColumn5
        '
        Me.GridColumn5.FieldName = "Pax"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn5.Width = 49
        '
        'GridColumn6
        '
        Me.GridColumn6.FieldName = "DocumentNo"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        Me.GridColumn6.Width = 146
        '
        'GridColumn7
        '
        Me.GridColumn7.FieldName = "ElapseHour"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.ReadOnly = True
        Me.GridColumn7.Width = 76
        '
        'GridColumn8
        '
        Me.GridColumn8.FieldName = "ElapseMinutes"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        Me.GridColumn8.Width = 94
        '
        'GridColumn9
        '
        Me.GridColumn9.FieldName = "Terminal"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.FieldName = "CreateBy"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 9
        Me.GridColumn10.Width = 101
        '
        'colName
        '
        Me.colName.Caption = "Name"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 3
        Me.colName.Width = 101
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Customer"
        Me.GridColumn11.FieldName = "CardID"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 100
        '
        'GridColumn12
        '
        Me.GridColumn12.FieldName = "RefundReceiptNo"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Width = 80
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn13.FieldName = "Balance"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 6
        Me.GridColumn13.Width = 83
        '
        'colDepositCollectionDate
        '
        Me.colDepositCollectionDate.Caption = "Collection Date"
        Me.colDepositCollectionDate.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm tt"
        Me.colDepositCollectionDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDepositCollectionDate.FieldName = "DepositCollectionDate"
        Me.colDepositCollectionDate.Name = "colDepositCollectionDate"
        Me.colDepositCollectionDate.Visible = True
        Me.colDepositCollectionDate.VisibleIndex = 8
        Me.colDepositCollectionDate.Width = 180
        '
        'colDepositRemark
        '
        Me.colDepositRemark.FieldName = "DepositRemark"
        Me.colDepositRemark.Name = "colDepositRemark"
        Me.colDepositRemark.Visible = True
        Me.colDepositRemark.VisibleIndex = 7
        Me.colDepositRemark.Width = 133
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn14.FieldName = "deposit"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 5
        Me.GridColumn14.Width = 83
        '
        'colIsDepositVoid
        '
        Me.colIsDepositVoid.FieldName = "IsDepositVoid"
        Me.colIsDepositVoid.Name = "colIsDepositVoid"
        '
        'colCustomerName
        '
        Me.colCustomerName.FieldName = "CustomerName"
        Me.colCustomerName.Name = "colCustomerName"
        '
        'colTel1
        '
        Me.colTel1.FieldName = "Tel1"
        Me.colTel1.Name = "colTel1"
        '
        'colIncardRemark1
        '
        Me.colIncardRemark1.FieldName = "IncardRemark1"
        Me.colIncardRemark1.Name = "colIncardRemark1"
        '
        'colIncardRemark2
        '
        Me.colIncardRemark2.FieldName = "IncardRemark2"
        Me.colIncardRemark2.Name = "colIncardRemark2"
        '
        'colDepositNo
        '
        Me.colDepositNo.Caption = "Deposit No"
        Me.colDepositNo.FieldName = "DepositNo"
        Me.colDepositNo.Name = "colDepositNo"
        Me.colDepositNo.Visible = True
        Me.colDepositNo.VisibleIndex = 11
        '
        'colDirectPaymentLinkStatus
        '
        Me.colDirectPaymentLinkStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colDirectPaymentLinkStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDirectPaymentLinkStatus.Caption = "Payment Link Status"
        Me.colDirectPaymentLinkStatus.FieldName = DPL_STATUS_COL_NAME
        Me.colDirectPaymentLinkStatus.MinWidth = 19
        Me.colDirectPaymentLinkStatus.Name = "colDirectPaymentLinkStatus"
        Me.colDirectPaymentLinkStatus.Visible = True
        Me.colDirectPaymentLinkStatus.VisibleIndex = 12
        Me.colDirectPaymentLinkStatus.Width = 130
        '
        'colRemark
        '
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Visible = True
        Me.colRemark.VisibleIndex = 13
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.dgOpenSales1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(3, 184)
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Padding = New System.Windows.Forms.Padding(10)
        Me.PanelControl1.Size = New System.Drawing.Size(716, 421)
        Me.PanelControl1.TabIndex = 37
        '
        'PanelOption
        '
        Me.PanelOption.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelOption.Controls.Add(Me.cboTerminal)
        Me.PanelOption.Controls.Add(Me.rbQuotation)
        Me.PanelOption.Controls.Add(Me.rbDeposit)
        Me.PanelOption.Controls.Add(Me.rbHoldSales)
        Me.PanelOption.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelOption.Location = New System.Drawing.Point(3, 79)
        Me.PanelOption.Name = "PanelOption"
        Me.PanelOption.Size = New System.Drawing.Size(1021, 47)
        Me.PanelOption.TabIndex = 12
        '
        'cboTerminal
        '
        Me.cboTerminal.BackColor = System.Drawing.Color.White
        Me.cboTerminal.Dock = System.Windows.Forms.DockStyle.Right
        Me.cboTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerminal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboTerminal.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTerminal.ForeColor = System.Drawing.Color.Black
        Me.cboTerminal.ItemHeight = 36
        Me.cboTerminal.Location = New System.Drawing.Point(798, 0)
        Me.cboTerminal.Name = "cboTerminal"
        Me.cboTerminal.Size = New System.Drawing.Size(223, 44)
        Me.cboTerminal.TabIndex = 3
        Me.cboTerminal.TabStop = False
        '
        'rbQuotation
        '
        Me.rbQuotation.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbQuotation.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rbQuotation.Checked = True
        Me.rbQuotation.Dock = System.Windows.Forms.DockStyle.Left
        Me.rbQuotation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbQuotation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbQuotation.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rbQuotation.Location = New System.Drawing.Point(180, 0)
        Me.rbQuotation.Name = "rbQuotation"
        Me.rbQuotation.Size = New System.Drawing.Size(90, 47)
        Me.rbQuotation.TabIndex = 2
        Me.rbQuotation.TabStop = True
        Me.rbQuotation.Text = "Quotation"
        Me.rbQuotation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbQuotation.UseVisualStyleBackColor = False
        '
        'rbDeposit
        '
        Me.rbDeposit.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbDeposit.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rbDeposit.Checked = True
        Me.rbDeposit.Dock = System.Windows.Forms.DockStyle.Left
        Me.rbDeposit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDeposit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDeposit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rbDeposit.Location = New System.Drawing.Point(90, 0)
        Me.rbDeposit.Name = "rbDeposit"
        Me.rbDeposit.Size = New System.Drawing.Size(90, 47)
        Me.rbDeposit.TabIndex = 1
        Me.rbDeposit.TabStop = True
        Me.rbDeposit.Text = "Deposit"
        Me.rbDeposit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDeposit.UseVisualStyleBackColor = False
        '
        'rbHoldSales
        '
        Me.rbHoldSales.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHoldSales.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rbHoldSales.Checked = True
        Me.rbHoldSales.Dock = System.Windows.Forms.DockStyle.Left
        Me.rbHoldSales.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbHoldSales.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHoldSales.ForeColor = System.Drawing.Color.Black
        Me.rbHoldSales.Location = New System.Drawing.Point(0, 0)
        Me.rbHoldSales.Name = "rbHoldSales"
        Me.rbHoldSales.Size = New System.Drawing.Size(90, 47)
        Me.rbHoldSales.TabIndex = 0
        Me.rbHoldSales.TabStop = True
        Me.rbHoldSales.Text = "Hold Sales"
        Me.rbHoldSales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHoldSales.UseVisualStyleBackColor = False
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.btnCloseSide)
        Me.PanelControl3.Controls.Add(Me.btnOpen)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl3.Location = New System.Drawing.Point(719, 126)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(27, 479)
        Me.PanelControl3.TabIndex = 38
        '
        'btnCloseSide
        '
        Me.btnCloseSide.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnCloseSide.Appearance.Options.UseBackColor = True
        Me.btnCloseSide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCloseSide.ImageOptions.Image = CType(resources.GetObject("btnCloseSide.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCloseSide.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCloseSide.Location = New System.Drawing.Point(2, 2)
        Me.btnCloseSide.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCloseSide.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCloseSide.Name = "btnCloseSide"
        Me.btnCloseSide.Size = New System.Drawing.Size(23, 475)
        Me.btnCloseSide.TabIndex = 1
        Me.btnCloseSide.Visible = False
        '
        'btnOpen
        '
        Me.btnOpen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnOpen.Appearance.Options.UseBackColor = True
        Me.btnOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpen.ImageOptions.Image = CType(resources.GetObject("btnOpen.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOpen.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnOpen.Location = New System.Drawing.Point(2, 2)
        Me.btnOpen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOpen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(23, 475)
        Me.btnOpen.TabIndex = 0
        '
        'frmRetrieve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 715)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelOption)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmRetrieve"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Retrieve Sales"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.cboRecordType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTableNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSearchBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSOpenSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgOpenSales1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsGrid.ResumeLayout(False)
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelOption.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
