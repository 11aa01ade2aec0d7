Partial Class frmCashCount
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TerminalLabel As System.Windows.Forms.Label
        Dim CashierIdLabel As System.Windows.Forms.Label
        Dim CountTotalLabel As System.Windows.Forms.Label
        Dim CashInLabel As System.Windows.Forms.Label
        Dim CashReceivedLabel As System.Windows.Forms.Label
        Dim OpeningAmtLabel As System.Windows.Forms.Label
        Dim CashOutLabel As System.Windows.Forms.Label
        Dim TotalSalesLabel As System.Windows.Forms.Label
        Dim BalanceLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim CardReceivedLabel As System.Windows.Forms.Label
        Dim OtherReceivedLabel As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashCount))
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.tcBrowse = New DevComponents.DotNetBar.TabControl()
        Me.tcpView = New DevComponents.DotNetBar.TabControlPanel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gdCount = New DevExpress.XtraGrid.GridControl()
        Me.BSAcCshCntD = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.gvCashCount = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtyValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.plUserCountBottom = New System.Windows.Forms.Panel()
        Me.txtCashTotal = New System.Windows.Forms.TextBox()
        Me.BSAcCshCnt = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblCashTotal = New System.Windows.Forms.Label()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCountTotal = New System.Windows.Forms.TextBox()
        Me.plSystemCount = New System.Windows.Forms.Panel()
        Me.btnCheckBalance = New System.Windows.Forms.Button()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.txtPreviousDeposit = New System.Windows.Forms.TextBox()
        Me.txtCardReceived = New System.Windows.Forms.TextBox()
        Me.txtOpeningAmt = New System.Windows.Forms.TextBox()
        Me.txtDepositOther = New System.Windows.Forms.TextBox()
        Me.txtOtherReceived = New System.Windows.Forms.TextBox()
        Me.txtCashIn = New System.Windows.Forms.TextBox()
        Me.txtCashReceived = New System.Windows.Forms.TextBox()
        Me.txtDepositCard = New System.Windows.Forms.TextBox()
        Me.txtTotalOtherReceived = New System.Windows.Forms.TextBox()
        Me.txtCashOut = New System.Windows.Forms.TextBox()
        Me.txtDepositCash = New System.Windows.Forms.TextBox()
        Me.txtTotalCardReceived = New System.Windows.Forms.TextBox()
        Me.txtTotalSales = New System.Windows.Forms.TextBox()
        Me.txtNetTotal = New System.Windows.Forms.TextBox()
        Me.txtBankChargesCard = New System.Windows.Forms.TextBox()
        Me.txtTotalCashReceived = New System.Windows.Forms.TextBox()
        Me.txtBankChargesCash = New System.Windows.Forms.TextBox()
        Me.txtBalance = New System.Windows.Forms.TextBox()
        Me.txtRoundAdj = New System.Windows.Forms.TextBox()
        Me.scPayment = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTerminalOnline = New DevExpress.XtraEditors.LabelControl()
        Me.txtShiftNo = New System.Windows.Forms.TextBox()
        Me.rbCashier = New System.Windows.Forms.RadioButton()
        Me.rbTerminal = New System.Windows.Forms.RadioButton()
        Me.txtCashier = New System.Windows.Forms.TextBox()
        Me.txtTerminal = New System.Windows.Forms.TextBox()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCloseSide = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpen = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlRIghtBar = New DevExpress.XtraEditors.PanelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInput = New DevExpress.XtraEditors.TextEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpEndTime = New DevExpress.XtraEditors.DateEdit()
        Me.dtpStaTime = New DevExpress.XtraEditors.DateEdit()
        Me.cboSysTerminalSetting = New DevExpress.XtraEditors.LookUpEdit()
        Me.SysTerminalCounterShiftHistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New LookUpDataSet()
        Me.tbView = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.plPresent = New System.Windows.Forms.Panel()
        Me.dgBrowse = New System.Windows.Forms.DataGridView()
        Me.IsClosed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Terminal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShiftNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashierIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountTotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpeningAmtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashOutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalSalesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalVoucherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CardReceivedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OtherReceivedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashReceivedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartDateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndDateTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankChargesCashDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsSyncDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AmtVoucherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmtCouponDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmtCardMasterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmtCardVisaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmtCardOtherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCouponDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCardVisaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCardMasterDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCardOtherDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.btnFirst = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.btnLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cboRecord = New System.Windows.Forms.ToolStripComboBox()
        Me.btnGenerate = New System.Windows.Forms.ToolStripButton()
        Me.tbBrowse = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.SysTerminalCounterHistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnNew = New System.Windows.Forms.ToolStripButton()
        Me.btnEdit = New System.Windows.Forms.ToolStripButton()
        Me.btnConfirm = New System.Windows.Forms.ToolStripButton()
        Me.btnDesign = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.AcCshCntTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCshCntTableAdapter()
        Me.TAAcCshCntD = New TouchFNB.FNBDataSetTableAdapters.AcCshCntDTableAdapter()
        Me.SysTerminalCounterHistTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.SysTerminalCounterHistTableAdapter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyBoard = New System.Windows.Forms.ToolStripButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pnlTabButtons = New System.Windows.Forms.Panel()
        Me.rdHistory = New System.Windows.Forms.RadioButton()
        Me.rdView = New System.Windows.Forms.RadioButton()
        Me.SysTerminalCounterShiftHistTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.SysTerminalCounterShiftHistTableAdapter()
        TerminalLabel = New System.Windows.Forms.Label()
        CashierIdLabel = New System.Windows.Forms.Label()
        CountTotalLabel = New System.Windows.Forms.Label()
        CashInLabel = New System.Windows.Forms.Label()
        CashReceivedLabel = New System.Windows.Forms.Label()
        OpeningAmtLabel = New System.Windows.Forms.Label()
        CashOutLabel = New System.Windows.Forms.Label()
        TotalSalesLabel = New System.Windows.Forms.Label()
        BalanceLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        CardReceivedLabel = New System.Windows.Forms.Label()
        OtherReceivedLabel = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcBrowse.SuspendLayout()
        Me.tcpView.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gdCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcCshCntD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCashCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plUserCountBottom.SuspendLayout()
        CType(Me.BSAcCshCnt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plSystemCount.SuspendLayout()
        CType(Me.scPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pnlRIghtBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRIghtBar.SuspendLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.dtpEndTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStaTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStaTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSysTerminalSetting.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysTerminalCounterShiftHistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel1.SuspendLayout()
        Me.plPresent.SuspendLayout()
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.SysTerminalCounterHistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        Me.pnlTabButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'TerminalLabel
        '
        TerminalLabel.AutoSize = True
        TerminalLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TerminalLabel.Location = New System.Drawing.Point(7, 37)
        TerminalLabel.Name = "TerminalLabel"
        TerminalLabel.Size = New System.Drawing.Size(60, 16)
        TerminalLabel.TabIndex = 0
        TerminalLabel.Text = "Terminal:"
        '
        'CashierIdLabel
        '
        CashierIdLabel.AutoSize = True
        CashierIdLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CashierIdLabel.Location = New System.Drawing.Point(202, 39)
        CashierIdLabel.Name = "CashierIdLabel"
        CashierIdLabel.Size = New System.Drawing.Size(70, 16)
        CashierIdLabel.TabIndex = 2
        CashierIdLabel.Text = "Cashier Id:"
        '
        'CountTotalLabel
        '
        CountTotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CountTotalLabel.AutoSize = True
        CountTotalLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CountTotalLabel.Location = New System.Drawing.Point(415, 20)
        CountTotalLabel.Name = "CountTotalLabel"
        CountTotalLabel.Size = New System.Drawing.Size(84, 16)
        CountTotalLabel.TabIndex = 46
        CountTotalLabel.Text = "Count Total:"
        '
        'CashInLabel
        '
        CashInLabel.AutoSize = True
        CashInLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CashInLabel.Location = New System.Drawing.Point(106, 35)
        CashInLabel.Name = "CashInLabel"
        CashInLabel.Size = New System.Drawing.Size(60, 16)
        CashInLabel.TabIndex = 48
        CashInLabel.Text = "Cash In :"
        '
        'CashReceivedLabel
        '
        CashReceivedLabel.AutoSize = True
        CashReceivedLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CashReceivedLabel.Location = New System.Drawing.Point(57, 89)
        CashReceivedLabel.Name = "CashReceivedLabel"
        CashReceivedLabel.Size = New System.Drawing.Size(102, 16)
        CashReceivedLabel.TabIndex = 52
        CashReceivedLabel.Text = "Cash Received :"
        '
        'OpeningAmtLabel
        '
        OpeningAmtLabel.AutoSize = True
        OpeningAmtLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OpeningAmtLabel.Location = New System.Drawing.Point(73, 8)
        OpeningAmtLabel.Name = "OpeningAmtLabel"
        OpeningAmtLabel.Size = New System.Drawing.Size(91, 16)
        OpeningAmtLabel.TabIndex = 56
        OpeningAmtLabel.Text = "Opening Amt :"
        '
        'CashOutLabel
        '
        CashOutLabel.AutoSize = True
        CashOutLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CashOutLabel.Location = New System.Drawing.Point(96, 62)
        CashOutLabel.Name = "CashOutLabel"
        CashOutLabel.Size = New System.Drawing.Size(71, 16)
        CashOutLabel.TabIndex = 58
        CashOutLabel.Text = "Cash Out :"
        '
        'TotalSalesLabel
        '
        TotalSalesLabel.AutoSize = True
        TotalSalesLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TotalSalesLabel.Location = New System.Drawing.Point(94, 340)
        TotalSalesLabel.Name = "TotalSalesLabel"
        TotalSalesLabel.Size = New System.Drawing.Size(80, 16)
        TotalSalesLabel.TabIndex = 68
        TotalSalesLabel.Text = "Total Sales :"
        '
        'BalanceLabel
        '
        BalanceLabel.AutoSize = True
        BalanceLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BalanceLabel.Location = New System.Drawing.Point(109, 504)
        BalanceLabel.Name = "BalanceLabel"
        BalanceLabel.Size = New System.Drawing.Size(60, 14)
        BalanceLabel.TabIndex = 70
        BalanceLabel.Text = "Net Total :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(15, 141)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(145, 16)
        Label3.TabIndex = 72
        Label3.Text = "Total Cash Received :"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(116, 531)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(55, 14)
        Label4.TabIndex = 74
        Label4.Text = "Balance :"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(11, 494)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(25, 34)
        Label5.TabIndex = 76
        Label5.Text = "-"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(36, 475)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(139, 16)
        Label6.TabIndex = 79
        Label6.Text = "Rounding Adjustment :"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(37, 421)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(140, 16)
        Label7.TabIndex = 81
        Label7.Text = "Bank Charges - Cash :"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(39, 448)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(137, 16)
        Label8.TabIndex = 83
        Label8.Text = "Bank Charges - Card :"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(17, 223)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(144, 16)
        Label12.TabIndex = 91
        Label12.Text = "Total Card Received :"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(13, 307)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(149, 16)
        Label13.TabIndex = 93
        Label13.Text = "Total Other Received :"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CardReceivedLabel
        '
        CardReceivedLabel.AutoSize = True
        CardReceivedLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CardReceivedLabel.Location = New System.Drawing.Point(72, 169)
        CardReceivedLabel.Name = "CardReceivedLabel"
        CardReceivedLabel.Size = New System.Drawing.Size(99, 16)
        CardReceivedLabel.TabIndex = 97
        CardReceivedLabel.Text = "Card Received :"
        '
        'OtherReceivedLabel
        '
        OtherReceivedLabel.AutoSize = True
        OtherReceivedLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        OtherReceivedLabel.Location = New System.Drawing.Point(69, 253)
        OtherReceivedLabel.Name = "OtherReceivedLabel"
        OtherReceivedLabel.Size = New System.Drawing.Size(104, 16)
        OtherReceivedLabel.TabIndex = 99
        OtherReceivedLabel.Text = "Other Received :"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(53, 394)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(121, 16)
        Label14.TabIndex = 112
        Label14.Text = "- Previous Deposit :"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(81, 280)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(96, 16)
        Label11.TabIndex = 110
        Label11.Text = "Deposit Other :"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(84, 196)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(91, 16)
        Label10.TabIndex = 108
        Label10.Text = "Deposit Card :"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(69, 116)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(94, 16)
        Label9.TabIndex = 107
        Label9.Text = "Deposit Cash :"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(116, 367)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(60, 16)
        Label15.TabIndex = 115
        Label15.Text = "Deposit :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(6, 11)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(79, 16)
        Label1.TabIndex = 73
        Label1.Text = "Session No:"
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSpinEdit1.IsFloatValue = False
        Me.RepositoryItemSpinEdit1.MaskSettings.Set("mask", "N00")
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'TabItem1
        '
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "TabItem1"
        '
        'tcBrowse
        '
        Me.tcBrowse.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tcBrowse.CanReorderTabs = True
        '
        '
        '
        Me.tcBrowse.ColorScheme.TabItemHotBackground = System.Drawing.Color.Empty
        Me.tcBrowse.ColorScheme.TabItemHotBackground2 = System.Drawing.Color.Empty
        Me.tcBrowse.ColorScheme.TabItemSelectedBackground = System.Drawing.Color.Empty
        Me.tcBrowse.ColorScheme.TabItemSelectedBackground2 = System.Drawing.Color.Empty
        Me.tcBrowse.ColorScheme.TabPanelBackground = System.Drawing.Color.Empty
        Me.tcBrowse.ColorScheme.TabPanelBackground2 = System.Drawing.Color.Empty
        Me.tcBrowse.Controls.Add(Me.tcpView)
        Me.tcBrowse.Controls.Add(Me.TabControlPanel1)
        Me.tcBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcBrowse.Location = New System.Drawing.Point(0, 130)
        Me.tcBrowse.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.tcBrowse.Name = "tcBrowse"
        Me.tcBrowse.SelectedTabFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tcBrowse.SelectedTabIndex = 0
        Me.tcBrowse.Size = New System.Drawing.Size(1024, 638)
        Me.tcBrowse.TabIndex = 14
        Me.tcBrowse.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tcBrowse.Tabs.Add(Me.tbView)
        Me.tcBrowse.Tabs.Add(Me.tbBrowse)
        Me.tcBrowse.TabsVisible = False
        Me.tcBrowse.Text = "View"
        '
        'tcpView
        '
        Me.tcpView.Controls.Add(Me.PanelControl1)
        Me.tcpView.Controls.Add(Me.plUserCountBottom)
        Me.tcpView.Controls.Add(Me.plSystemCount)
        Me.tcpView.Controls.Add(Me.Panel2)
        Me.tcpView.Controls.Add(Me.PanelControl2)
        Me.tcpView.Controls.Add(Me.pnlRIghtBar)
        Me.tcpView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcpView.Enabled = False
        Me.tcpView.Location = New System.Drawing.Point(0, 26)
        Me.tcpView.Name = "tcpView"
        Me.tcpView.Padding = New System.Windows.Forms.Padding(1)
        Me.tcpView.Size = New System.Drawing.Size(1024, 612)
        '
        '
        '
        Me.tcpView.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.tcpView.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.tcpView.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.tcpView.Style.GradientAngle = 90
        Me.tcpView.TabIndex = 2
        Me.tcpView.TabItem = Me.tbView
        Me.tcpView.Visible = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.gdCount)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(1, 63)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Padding = New System.Windows.Forms.Padding(10)
        Me.PanelControl1.Size = New System.Drawing.Size(629, 487)
        Me.PanelControl1.TabIndex = 99
        '
        'gdCount
        '
        Me.gdCount.DataSource = Me.BSAcCshCntD
        Me.gdCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gdCount.Location = New System.Drawing.Point(10, 10)
        Me.gdCount.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.gdCount.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gdCount.MainView = Me.gvCashCount
        Me.gdCount.Name = "gdCount"
        Me.gdCount.Size = New System.Drawing.Size(609, 467)
        Me.gdCount.TabIndex = 78
        Me.gdCount.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCashCount})
        '
        'BSAcCshCntD
        '
        Me.BSAcCshCntD.DataMember = "AcCshCntD"
        Me.BSAcCshCntD.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvCashCount
        '
        Me.gvCashCount.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvCashCount.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvCashCount.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.Empty.Options.UseBackColor = True
        Me.gvCashCount.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.EvenRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.gvCashCount.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.FocusedCell.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FocusedCell.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FocusedCell.Options.UseFont = True
        Me.gvCashCount.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.FocusedRow.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FocusedRow.Options.UseFont = True
        Me.gvCashCount.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvCashCount.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gvCashCount.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gvCashCount.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCashCount.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.HideSelectionRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.OddRow.BorderColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.OddRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.OddRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.OddRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.Preview.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.gvCashCount.Appearance.Preview.Options.UseFont = True
        Me.gvCashCount.Appearance.Preview.Options.UseForeColor = True
        Me.gvCashCount.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.Row.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.Row.Options.UseBackColor = True
        Me.gvCashCount.Appearance.Row.Options.UseFont = True
        Me.gvCashCount.Appearance.Row.Options.UseForeColor = True
        Me.gvCashCount.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvCashCount.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.SelectedRow.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.gvCashCount.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.SelectedRow.Options.UseFont = True
        Me.gvCashCount.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gvCashCount.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDescription, Me.colValue, Me.colQty, Me.colQtyValue})
        Me.gvCashCount.DetailHeight = 284
        Me.gvCashCount.GridControl = Me.gdCount
        Me.gvCashCount.Name = "gvCashCount"
        Me.gvCashCount.OptionsCustomization.AllowFilter = False
        Me.gvCashCount.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvCashCount.OptionsView.EnableAppearanceEvenRow = True
        Me.gvCashCount.OptionsView.EnableAppearanceOddRow = True
        Me.gvCashCount.OptionsView.ShowGroupPanel = False
        Me.gvCashCount.RowHeight = 45
        '
        'colDescription
        '
        Me.colDescription.AppearanceCell.Options.UseTextOptions = True
        Me.colDescription.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDescription.AppearanceHeader.Options.UseTextOptions = True
        Me.colDescription.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDescription.Caption = "Denomination (RM)"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.MinWidth = 15
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        Me.colDescription.Width = 150
        '
        'colValue
        '
        Me.colValue.Caption = "Unit"
        Me.colValue.CustomizationCaption = "Unit"
        Me.colValue.FieldName = "Value"
        Me.colValue.MinWidth = 15
        Me.colValue.Name = "colValue"
        Me.colValue.OptionsColumn.AllowFocus = False
        Me.colValue.OptionsColumn.ReadOnly = True
        Me.colValue.Width = 43
        '
        'colQty
        '
        Me.colQty.AppearanceCell.Options.UseTextOptions = True
        Me.colQty.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQty.AppearanceHeader.Options.UseTextOptions = True
        Me.colQty.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQty.Caption = "Qty"
        Me.colQty.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.colQty.CustomizationCaption = "Qty"
        Me.colQty.FieldName = "Qty"
        Me.colQty.MinWidth = 15
        Me.colQty.Name = "colQty"
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 1
        Me.colQty.Width = 49
        '
        'colQtyValue
        '
        Me.colQtyValue.AppearanceCell.Options.UseTextOptions = True
        Me.colQtyValue.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQtyValue.AppearanceHeader.Options.UseTextOptions = True
        Me.colQtyValue.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQtyValue.Caption = "Amount"
        Me.colQtyValue.CustomizationCaption = "Amount"
        Me.colQtyValue.FieldName = "QtyValue"
        Me.colQtyValue.MinWidth = 15
        Me.colQtyValue.Name = "colQtyValue"
        Me.colQtyValue.OptionsColumn.AllowFocus = False
        Me.colQtyValue.OptionsColumn.ReadOnly = True
        Me.colQtyValue.Visible = True
        Me.colQtyValue.VisibleIndex = 2
        Me.colQtyValue.Width = 58
        '
        'plUserCountBottom
        '
        Me.plUserCountBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.plUserCountBottom.Controls.Add(Me.txtCashTotal)
        Me.plUserCountBottom.Controls.Add(Me.lblCashTotal)
        Me.plUserCountBottom.Controls.Add(Me.btnRefresh)
        Me.plUserCountBottom.Controls.Add(Me.txtCountTotal)
        Me.plUserCountBottom.Controls.Add(CountTotalLabel)
        Me.plUserCountBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plUserCountBottom.Location = New System.Drawing.Point(1, 550)
        Me.plUserCountBottom.Name = "plUserCountBottom"
        Me.plUserCountBottom.Size = New System.Drawing.Size(629, 61)
        Me.plUserCountBottom.TabIndex = 77
        '
        'txtCashTotal
        '
        Me.txtCashTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCashTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtCashTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCashTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CountTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtCashTotal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.txtCashTotal.Location = New System.Drawing.Point(517, 35)
        Me.txtCashTotal.Name = "txtCashTotal"
        Me.txtCashTotal.ReadOnly = True
        Me.txtCashTotal.Size = New System.Drawing.Size(100, 19)
        Me.txtCashTotal.TabIndex = 51
        Me.txtCashTotal.TabStop = False
        Me.txtCashTotal.Visible = False
        '
        'BSAcCshCnt
        '
        Me.BSAcCshCnt.DataMember = "AcCshCnt"
        Me.BSAcCshCnt.DataSource = Me.FNBDataSet
        '
        'lblCashTotal
        '
        Me.lblCashTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCashTotal.AutoSize = True
        Me.lblCashTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashTotal.Location = New System.Drawing.Point(415, 37)
        Me.lblCashTotal.Name = "lblCashTotal"
        Me.lblCashTotal.Size = New System.Drawing.Size(83, 16)
        Me.lblCashTotal.TabIndex = 50
        Me.lblCashTotal.Text = "Short/Extra:"
        Me.lblCashTotal.Visible = False
        '
        'btnRefresh
        '
        Me.btnRefresh.BackgroundImage = CType(resources.GetObject("btnRefresh.BackgroundImage"), System.Drawing.Image)
        Me.btnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRefresh.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnRefresh.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnRefresh.Location = New System.Drawing.Point(3, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(50, 45)
        Me.btnRefresh.TabIndex = 49
        Me.btnRefresh.ToolTip = "Reload Denomination List"
        '
        'txtCountTotal
        '
        Me.txtCountTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCountTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtCountTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCountTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CountTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtCountTotal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.txtCountTotal.Location = New System.Drawing.Point(517, 18)
        Me.txtCountTotal.Name = "txtCountTotal"
        Me.txtCountTotal.ReadOnly = True
        Me.txtCountTotal.Size = New System.Drawing.Size(100, 19)
        Me.txtCountTotal.TabIndex = 47
        Me.txtCountTotal.TabStop = False
        '
        'plSystemCount
        '
        Me.plSystemCount.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.plSystemCount.Controls.Add(Label15)
        Me.plSystemCount.Controls.Add(Me.btnCheckBalance)
        Me.plSystemCount.Controls.Add(Me.txtDeposit)
        Me.plSystemCount.Controls.Add(Label14)
        Me.plSystemCount.Controls.Add(Label5)
        Me.plSystemCount.Controls.Add(Me.txtPreviousDeposit)
        Me.plSystemCount.Controls.Add(Me.txtCardReceived)
        Me.plSystemCount.Controls.Add(Label11)
        Me.plSystemCount.Controls.Add(Me.txtOpeningAmt)
        Me.plSystemCount.Controls.Add(Me.txtDepositOther)
        Me.plSystemCount.Controls.Add(Me.txtOtherReceived)
        Me.plSystemCount.Controls.Add(OtherReceivedLabel)
        Me.plSystemCount.Controls.Add(CardReceivedLabel)
        Me.plSystemCount.Controls.Add(Me.txtCashIn)
        Me.plSystemCount.Controls.Add(CashInLabel)
        Me.plSystemCount.Controls.Add(Label10)
        Me.plSystemCount.Controls.Add(Me.txtCashReceived)
        Me.plSystemCount.Controls.Add(Me.txtDepositCard)
        Me.plSystemCount.Controls.Add(Label13)
        Me.plSystemCount.Controls.Add(CashReceivedLabel)
        Me.plSystemCount.Controls.Add(OpeningAmtLabel)
        Me.plSystemCount.Controls.Add(Me.txtTotalOtherReceived)
        Me.plSystemCount.Controls.Add(Me.txtCashOut)
        Me.plSystemCount.Controls.Add(Label9)
        Me.plSystemCount.Controls.Add(Label12)
        Me.plSystemCount.Controls.Add(Me.txtDepositCash)
        Me.plSystemCount.Controls.Add(CashOutLabel)
        Me.plSystemCount.Controls.Add(Me.txtTotalCardReceived)
        Me.plSystemCount.Controls.Add(Me.txtTotalSales)
        Me.plSystemCount.Controls.Add(TotalSalesLabel)
        Me.plSystemCount.Controls.Add(Me.txtNetTotal)
        Me.plSystemCount.Controls.Add(Label8)
        Me.plSystemCount.Controls.Add(BalanceLabel)
        Me.plSystemCount.Controls.Add(Me.txtBankChargesCard)
        Me.plSystemCount.Controls.Add(Me.txtTotalCashReceived)
        Me.plSystemCount.Controls.Add(Label7)
        Me.plSystemCount.Controls.Add(Label3)
        Me.plSystemCount.Controls.Add(Me.txtBankChargesCash)
        Me.plSystemCount.Controls.Add(Me.txtBalance)
        Me.plSystemCount.Controls.Add(Label6)
        Me.plSystemCount.Controls.Add(Label4)
        Me.plSystemCount.Controls.Add(Me.txtRoundAdj)
        Me.plSystemCount.Controls.Add(Me.scPayment)
        Me.plSystemCount.Controls.Add(Me.SeparatorControl1)
        Me.plSystemCount.Controls.Add(Me.SeparatorControl2)
        Me.plSystemCount.Controls.Add(Me.SeparatorControl3)
        Me.plSystemCount.Location = New System.Drawing.Point(345, 63)
        Me.plSystemCount.Name = "plSystemCount"
        Me.plSystemCount.Size = New System.Drawing.Size(285, 548)
        Me.plSystemCount.TabIndex = 98
        '
        'btnCheckBalance
        '
        Me.btnCheckBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.btnCheckBalance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckBalance.Location = New System.Drawing.Point(97, 569)
        Me.btnCheckBalance.Name = "btnCheckBalance"
        Me.btnCheckBalance.Size = New System.Drawing.Size(132, 31)
        Me.btnCheckBalance.TabIndex = 77
        Me.btnCheckBalance.Text = "Check Balance"
        Me.btnCheckBalance.UseVisualStyleBackColor = False
        '
        'txtDeposit
        '
        Me.txtDeposit.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtDeposit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDeposit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "TotalDeposit", True))
        Me.txtDeposit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeposit.Location = New System.Drawing.Point(180, 369)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.ReadOnly = True
        Me.txtDeposit.Size = New System.Drawing.Size(100, 15)
        Me.txtDeposit.TabIndex = 114
        Me.txtDeposit.TabStop = False
        '
        'txtPreviousDeposit
        '
        Me.txtPreviousDeposit.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtPreviousDeposit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPreviousDeposit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "PreviousDeposit", True))
        Me.txtPreviousDeposit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreviousDeposit.Location = New System.Drawing.Point(180, 396)
        Me.txtPreviousDeposit.Name = "txtPreviousDeposit"
        Me.txtPreviousDeposit.ReadOnly = True
        Me.txtPreviousDeposit.Size = New System.Drawing.Size(100, 15)
        Me.txtPreviousDeposit.TabIndex = 113
        Me.txtPreviousDeposit.TabStop = False
        '
        'txtCardReceived
        '
        Me.txtCardReceived.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtCardReceived.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCardReceived.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CardReceived", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtCardReceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardReceived.Location = New System.Drawing.Point(180, 171)
        Me.txtCardReceived.Name = "txtCardReceived"
        Me.txtCardReceived.ReadOnly = True
        Me.txtCardReceived.Size = New System.Drawing.Size(100, 15)
        Me.txtCardReceived.TabIndex = 98
        Me.txtCardReceived.TabStop = False
        '
        'txtOpeningAmt
        '
        Me.txtOpeningAmt.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOpeningAmt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOpeningAmt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "OpeningAmt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtOpeningAmt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpeningAmt.Location = New System.Drawing.Point(170, 9)
        Me.txtOpeningAmt.Name = "txtOpeningAmt"
        Me.txtOpeningAmt.ReadOnly = True
        Me.txtOpeningAmt.Size = New System.Drawing.Size(100, 15)
        Me.txtOpeningAmt.TabIndex = 57
        Me.txtOpeningAmt.TabStop = False
        '
        'txtDepositOther
        '
        Me.txtDepositOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtDepositOther.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDepositOther.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "DepositOther", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtDepositOther.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositOther.Location = New System.Drawing.Point(180, 281)
        Me.txtDepositOther.Name = "txtDepositOther"
        Me.txtDepositOther.ReadOnly = True
        Me.txtDepositOther.Size = New System.Drawing.Size(100, 15)
        Me.txtDepositOther.TabIndex = 111
        Me.txtDepositOther.TabStop = False
        '
        'txtOtherReceived
        '
        Me.txtOtherReceived.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherReceived.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherReceived.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "OtherReceived", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtOtherReceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtherReceived.Location = New System.Drawing.Point(180, 254)
        Me.txtOtherReceived.Name = "txtOtherReceived"
        Me.txtOtherReceived.ReadOnly = True
        Me.txtOtherReceived.Size = New System.Drawing.Size(100, 15)
        Me.txtOtherReceived.TabIndex = 100
        Me.txtOtherReceived.TabStop = False
        '
        'txtCashIn
        '
        Me.txtCashIn.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtCashIn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCashIn.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CashIn", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtCashIn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashIn.Location = New System.Drawing.Point(170, 36)
        Me.txtCashIn.Name = "txtCashIn"
        Me.txtCashIn.ReadOnly = True
        Me.txtCashIn.Size = New System.Drawing.Size(100, 15)
        Me.txtCashIn.TabIndex = 49
        Me.txtCashIn.TabStop = False
        '
        'txtCashReceived
        '
        Me.txtCashReceived.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtCashReceived.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCashReceived.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CashReceived", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtCashReceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashReceived.Location = New System.Drawing.Point(170, 90)
        Me.txtCashReceived.Name = "txtCashReceived"
        Me.txtCashReceived.ReadOnly = True
        Me.txtCashReceived.Size = New System.Drawing.Size(100, 15)
        Me.txtCashReceived.TabIndex = 53
        Me.txtCashReceived.TabStop = False
        '
        'txtDepositCard
        '
        Me.txtDepositCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtDepositCard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDepositCard.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "DepositCard", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtDepositCard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositCard.Location = New System.Drawing.Point(180, 198)
        Me.txtDepositCard.Name = "txtDepositCard"
        Me.txtDepositCard.ReadOnly = True
        Me.txtDepositCard.Size = New System.Drawing.Size(100, 15)
        Me.txtDepositCard.TabIndex = 109
        Me.txtDepositCard.TabStop = False
        '
        'txtTotalOtherReceived
        '
        Me.txtTotalOtherReceived.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTotalOtherReceived.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalOtherReceived.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "TotalOtherCollect", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N2"))
        Me.txtTotalOtherReceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalOtherReceived.Location = New System.Drawing.Point(180, 308)
        Me.txtTotalOtherReceived.Name = "txtTotalOtherReceived"
        Me.txtTotalOtherReceived.ReadOnly = True
        Me.txtTotalOtherReceived.Size = New System.Drawing.Size(100, 15)
        Me.txtTotalOtherReceived.TabIndex = 94
        Me.txtTotalOtherReceived.TabStop = False
        '
        'txtCashOut
        '
        Me.txtCashOut.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtCashOut.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCashOut.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CashOut", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtCashOut.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashOut.Location = New System.Drawing.Point(170, 63)
        Me.txtCashOut.Name = "txtCashOut"
        Me.txtCashOut.ReadOnly = True
        Me.txtCashOut.Size = New System.Drawing.Size(100, 15)
        Me.txtCashOut.TabIndex = 59
        Me.txtCashOut.TabStop = False
        '
        'txtDepositCash
        '
        Me.txtDepositCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtDepositCash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDepositCash.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "DepositCash", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtDepositCash.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositCash.Location = New System.Drawing.Point(170, 117)
        Me.txtDepositCash.Name = "txtDepositCash"
        Me.txtDepositCash.ReadOnly = True
        Me.txtDepositCash.Size = New System.Drawing.Size(100, 15)
        Me.txtDepositCash.TabIndex = 86
        Me.txtDepositCash.TabStop = False
        '
        'txtTotalCardReceived
        '
        Me.txtTotalCardReceived.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTotalCardReceived.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalCardReceived.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "TotalCardCollect", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, "0", "N2"))
        Me.txtTotalCardReceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCardReceived.Location = New System.Drawing.Point(180, 225)
        Me.txtTotalCardReceived.Name = "txtTotalCardReceived"
        Me.txtTotalCardReceived.ReadOnly = True
        Me.txtTotalCardReceived.Size = New System.Drawing.Size(100, 15)
        Me.txtTotalCardReceived.TabIndex = 92
        Me.txtTotalCardReceived.TabStop = False
        '
        'txtTotalSales
        '
        Me.txtTotalSales.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTotalSales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalSales.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "TotalSales", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtTotalSales.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSales.Location = New System.Drawing.Point(180, 342)
        Me.txtTotalSales.Name = "txtTotalSales"
        Me.txtTotalSales.ReadOnly = True
        Me.txtTotalSales.Size = New System.Drawing.Size(100, 15)
        Me.txtTotalSales.TabIndex = 69
        Me.txtTotalSales.TabStop = False
        '
        'txtNetTotal
        '
        Me.txtNetTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNetTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNetTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "NetTotal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtNetTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetTotal.ForeColor = System.Drawing.Color.Black
        Me.txtNetTotal.Location = New System.Drawing.Point(180, 504)
        Me.txtNetTotal.Name = "txtNetTotal"
        Me.txtNetTotal.ReadOnly = True
        Me.txtNetTotal.Size = New System.Drawing.Size(100, 15)
        Me.txtNetTotal.TabIndex = 71
        Me.txtNetTotal.TabStop = False
        '
        'txtBankChargesCard
        '
        Me.txtBankChargesCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtBankChargesCard.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBankChargesCard.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "BankChargesCard", True))
        Me.txtBankChargesCard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankChargesCard.Location = New System.Drawing.Point(180, 450)
        Me.txtBankChargesCard.Name = "txtBankChargesCard"
        Me.txtBankChargesCard.ReadOnly = True
        Me.txtBankChargesCard.Size = New System.Drawing.Size(100, 15)
        Me.txtBankChargesCard.TabIndex = 84
        Me.txtBankChargesCard.TabStop = False
        '
        'txtTotalCashReceived
        '
        Me.txtTotalCashReceived.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTotalCashReceived.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalCashReceived.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "TotalCashCollect", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtTotalCashReceived.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalCashReceived.Location = New System.Drawing.Point(180, 142)
        Me.txtTotalCashReceived.Name = "txtTotalCashReceived"
        Me.txtTotalCashReceived.ReadOnly = True
        Me.txtTotalCashReceived.Size = New System.Drawing.Size(100, 15)
        Me.txtTotalCashReceived.TabIndex = 73
        Me.txtTotalCashReceived.TabStop = False
        '
        'txtBankChargesCash
        '
        Me.txtBankChargesCash.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtBankChargesCash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBankChargesCash.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "BankChargesCash", True))
        Me.txtBankChargesCash.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankChargesCash.Location = New System.Drawing.Point(180, 423)
        Me.txtBankChargesCash.Name = "txtBankChargesCash"
        Me.txtBankChargesCash.ReadOnly = True
        Me.txtBankChargesCash.Size = New System.Drawing.Size(100, 15)
        Me.txtBankChargesCash.TabIndex = 82
        Me.txtBankChargesCash.TabStop = False
        '
        'txtBalance
        '
        Me.txtBalance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtBalance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBalance.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "Balance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.txtBalance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalance.ForeColor = System.Drawing.Color.Black
        Me.txtBalance.Location = New System.Drawing.Point(180, 531)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.ReadOnly = True
        Me.txtBalance.Size = New System.Drawing.Size(100, 15)
        Me.txtBalance.TabIndex = 75
        Me.txtBalance.TabStop = False
        '
        'txtRoundAdj
        '
        Me.txtRoundAdj.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtRoundAdj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRoundAdj.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CentBalance", True))
        Me.txtRoundAdj.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoundAdj.Location = New System.Drawing.Point(180, 477)
        Me.txtRoundAdj.Name = "txtRoundAdj"
        Me.txtRoundAdj.ReadOnly = True
        Me.txtRoundAdj.Size = New System.Drawing.Size(100, 15)
        Me.txtRoundAdj.TabIndex = 80
        Me.txtRoundAdj.TabStop = False
        '
        'scPayment
        '
        Me.scPayment.BackColor = System.Drawing.Color.Transparent
        Me.scPayment.LineColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.scPayment.LineThickness = 2
        Me.scPayment.Location = New System.Drawing.Point(0, 156)
        Me.scPayment.Name = "scPayment"
        Me.scPayment.Padding = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.scPayment.Size = New System.Drawing.Size(287, 15)
        Me.scPayment.TabIndex = 116
        Me.scPayment.Visible = False
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl1.LineColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.SeparatorControl1.LineThickness = 2
        Me.SeparatorControl1.Location = New System.Drawing.Point(3, 239)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(287, 15)
        Me.SeparatorControl1.TabIndex = 117
        Me.SeparatorControl1.Visible = False
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl2.LineColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.SeparatorControl2.LineThickness = 2
        Me.SeparatorControl2.Location = New System.Drawing.Point(-1, 320)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(287, 15)
        Me.SeparatorControl2.TabIndex = 118
        Me.SeparatorControl2.Visible = False
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl3.LineColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.SeparatorControl3.LineThickness = 2
        Me.SeparatorControl3.Location = New System.Drawing.Point(-3, 487)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(9, 0, 9, 0)
        Me.SeparatorControl3.Size = New System.Drawing.Size(287, 15)
        Me.SeparatorControl3.TabIndex = 119
        Me.SeparatorControl3.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Panel2.Controls.Add(Me.LabelControl1)
        Me.Panel2.Controls.Add(Me.lblTerminalOnline)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Me.txtShiftNo)
        Me.Panel2.Controls.Add(Me.rbCashier)
        Me.Panel2.Controls.Add(CashierIdLabel)
        Me.Panel2.Controls.Add(Me.rbTerminal)
        Me.Panel2.Controls.Add(Me.txtCashier)
        Me.Panel2.Controls.Add(TerminalLabel)
        Me.Panel2.Controls.Add(Me.txtTerminal)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(1, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(629, 62)
        Me.Panel2.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl1.Location = New System.Drawing.Point(394, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(79, 62)
        Me.LabelControl1.TabIndex = 75
        Me.LabelControl1.Text = "Terminal Online : "
        '
        'lblTerminalOnline
        '
        Me.lblTerminalOnline.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerminalOnline.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTerminalOnline.Appearance.Options.UseFont = True
        Me.lblTerminalOnline.Appearance.Options.UseForeColor = True
        Me.lblTerminalOnline.Appearance.Options.UseTextOptions = True
        Me.lblTerminalOnline.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTerminalOnline.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblTerminalOnline.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblTerminalOnline.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblTerminalOnline.Location = New System.Drawing.Point(473, 0)
        Me.lblTerminalOnline.Name = "lblTerminalOnline"
        Me.lblTerminalOnline.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lblTerminalOnline.Size = New System.Drawing.Size(156, 62)
        Me.lblTerminalOnline.TabIndex = 19
        '
        'txtShiftNo
        '
        Me.txtShiftNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.txtShiftNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShiftNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "ShiftNo", True))
        Me.txtShiftNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShiftNo.Location = New System.Drawing.Point(93, 12)
        Me.txtShiftNo.Name = "txtShiftNo"
        Me.txtShiftNo.Size = New System.Drawing.Size(223, 15)
        Me.txtShiftNo.TabIndex = 74
        Me.txtShiftNo.TabStop = False
        '
        'rbCashier
        '
        Me.rbCashier.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbCashier.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbCashier.FlatAppearance.BorderSize = 0
        Me.rbCashier.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbCashier.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbCashier.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCashier.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.rbCashier.Location = New System.Drawing.Point(143, 56)
        Me.rbCashier.Name = "rbCashier"
        Me.rbCashier.Size = New System.Drawing.Size(130, 50)
        Me.rbCashier.TabIndex = 72
        Me.rbCashier.Text = "Cashier"
        Me.rbCashier.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbCashier.UseVisualStyleBackColor = False
        Me.rbCashier.Visible = False
        '
        'rbTerminal
        '
        Me.rbTerminal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbTerminal.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbTerminal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbTerminal.Checked = True
        Me.rbTerminal.FlatAppearance.BorderSize = 0
        Me.rbTerminal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbTerminal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTerminal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTerminal.ForeColor = System.Drawing.Color.White
        Me.rbTerminal.Location = New System.Drawing.Point(7, 56)
        Me.rbTerminal.Name = "rbTerminal"
        Me.rbTerminal.Size = New System.Drawing.Size(130, 50)
        Me.rbTerminal.TabIndex = 71
        Me.rbTerminal.TabStop = True
        Me.rbTerminal.Text = "Terminal"
        Me.rbTerminal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbTerminal.UseVisualStyleBackColor = False
        Me.rbTerminal.Visible = False
        '
        'txtCashier
        '
        Me.txtCashier.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.txtCashier.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCashier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "CashierId", True))
        Me.txtCashier.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashier.Location = New System.Drawing.Point(282, 39)
        Me.txtCashier.Name = "txtCashier"
        Me.txtCashier.Size = New System.Drawing.Size(100, 15)
        Me.txtCashier.TabIndex = 3
        Me.txtCashier.TabStop = False
        '
        'txtTerminal
        '
        Me.txtTerminal.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.txtTerminal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTerminal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCshCnt, "Terminal", True))
        Me.txtTerminal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerminal.Location = New System.Drawing.Point(77, 39)
        Me.txtTerminal.Name = "txtTerminal"
        Me.txtTerminal.Size = New System.Drawing.Size(119, 15)
        Me.txtTerminal.TabIndex = 1
        Me.txtTerminal.TabStop = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnCloseSide)
        Me.PanelControl2.Controls.Add(Me.btnOpen)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(630, 1)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(27, 610)
        Me.PanelControl2.TabIndex = 3
        '
        'btnCloseSide
        '
        Me.btnCloseSide.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnCloseSide.Appearance.Options.UseBackColor = True
        Me.btnCloseSide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCloseSide.ImageOptions.Image = CType(resources.GetObject("btnCloseSide.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCloseSide.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnCloseSide.Location = New System.Drawing.Point(2, 2)
        Me.btnCloseSide.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCloseSide.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCloseSide.Name = "btnCloseSide"
        Me.btnCloseSide.Size = New System.Drawing.Size(23, 606)
        Me.btnCloseSide.TabIndex = 1
        Me.btnCloseSide.Visible = False
        '
        'btnOpen
        '
        Me.btnOpen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.btnOpen.Appearance.Options.UseBackColor = True
        Me.btnOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpen.ImageOptions.Image = CType(resources.GetObject("btnOpen.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOpen.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnOpen.Location = New System.Drawing.Point(2, 2)
        Me.btnOpen.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOpen.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(23, 606)
        Me.btnOpen.TabIndex = 0
        '
        'pnlRIghtBar
        '
        Me.pnlRIghtBar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlRIghtBar.Appearance.Options.UseBackColor = True
        Me.pnlRIghtBar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRIghtBar.Controls.Add(Me.btnCancel)
        Me.pnlRIghtBar.Controls.Add(Me.btnSave)
        Me.pnlRIghtBar.Controls.Add(Me.txtInput)
        Me.pnlRIghtBar.Controls.Add(Me.btnOK)
        Me.pnlRIghtBar.Controls.Add(Me.btnClear)
        Me.pnlRIghtBar.Controls.Add(Me.btnBackSpace)
        Me.pnlRIghtBar.Controls.Add(Me.FlowLayoutPanel4)
        Me.pnlRIghtBar.Controls.Add(Me.FlowLayoutPanel3)
        Me.pnlRIghtBar.Controls.Add(Me.FlowLayoutPanel2)
        Me.pnlRIghtBar.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnlRIghtBar.Controls.Add(Me.dtpEndTime)
        Me.pnlRIghtBar.Controls.Add(Me.dtpStaTime)
        Me.pnlRIghtBar.Controls.Add(Me.cboSysTerminalSetting)
        Me.pnlRIghtBar.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRIghtBar.Location = New System.Drawing.Point(657, 1)
        Me.pnlRIghtBar.Name = "pnlRIghtBar"
        Me.pnlRIghtBar.Size = New System.Drawing.Size(366, 610)
        Me.pnlRIghtBar.TabIndex = 2
        Me.pnlRIghtBar.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(23, 557)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(158, 50)
        Me.btnCancel.TabIndex = 76
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTip = "Cancel (Ctl + C)"
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(187, 556)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(161, 51)
        Me.btnSave.TabIndex = 75
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTip = "Save (Ctl + Enter)"
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(23, 189)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Properties.Appearance.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Properties.Appearance.Options.UseFont = True
        Me.txtInput.Properties.NullValuePrompt = "Enter Qty"
        Me.txtInput.Size = New System.Drawing.Size(325, 40)
        Me.txtInput.TabIndex = 74
        '
        'btnOK
        '
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.BackgroundImage = My.Resources.Resources.bluebox112x180
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOK.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnOK.Location = New System.Drawing.Point(259, 395)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(89, 152)
        Me.btnOK.TabIndex = 68
        Me.btnOK.Text = "Enter"
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnClear.Location = New System.Drawing.Point(259, 319)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClear.Size = New System.Drawing.Size(89, 70)
        Me.btnClear.TabIndex = 69
        Me.btnClear.Text = "Clear"
        '
        'btnBackSpace
        '
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = CType(resources.GetObject("btnBackSpace.BackgroundImage"), System.Drawing.Image)
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = CType(resources.GetObject("btnBackSpace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBackSpace.ImageOptions.Location = CType(2, DevExpress.XtraEditors.ImageLocation)
        Me.btnBackSpace.Location = New System.Drawing.Point(259, 243)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(89, 70)
        Me.btnBackSpace.TabIndex = 67
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnDot)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(23, 470)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel4.TabIndex = 73
        '
        'btn0
        '
        Me.btn0.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.BackgroundImage = CType(resources.GetObject("btn0.BackgroundImage"), System.Drawing.Image)
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(0, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(148, 70)
        Me.btn0.TabIndex = 0
        Me.btn0.Text = "0"
        '
        'btnDot
        '
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.Location = New System.Drawing.Point(156, 3)
        Me.btnDot.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDot.Size = New System.Drawing.Size(70, 70)
        Me.btnDot.TabIndex = 1
        Me.btnDot.Text = "."
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(23, 395)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel3.TabIndex = 72
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.Location = New System.Drawing.Point(0, 3)
        Me.btn1.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn1.Name = "btn1"
        Me.btn1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn1.Size = New System.Drawing.Size(70, 70)
        Me.btn1.TabIndex = 3
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.Location = New System.Drawing.Point(78, 3)
        Me.btn2.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn2.Name = "btn2"
        Me.btn2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn2.Size = New System.Drawing.Size(70, 70)
        Me.btn2.TabIndex = 4
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.Location = New System.Drawing.Point(156, 3)
        Me.btn3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn3.Name = "btn3"
        Me.btn3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn3.Size = New System.Drawing.Size(70, 70)
        Me.btn3.TabIndex = 5
        Me.btn3.Text = "3"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn5)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn6)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(23, 319)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel2.TabIndex = 71
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Location = New System.Drawing.Point(0, 3)
        Me.btn4.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn4.Size = New System.Drawing.Size(70, 70)
        Me.btn4.TabIndex = 6
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.BackgroundImage = CType(resources.GetObject("btn5.BackgroundImage"), System.Drawing.Image)
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.Location = New System.Drawing.Point(78, 3)
        Me.btn5.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn5.Name = "btn5"
        Me.btn5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn5.Size = New System.Drawing.Size(70, 70)
        Me.btn5.TabIndex = 7
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.BackgroundImage = CType(resources.GetObject("btn6.BackgroundImage"), System.Drawing.Image)
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.Location = New System.Drawing.Point(156, 3)
        Me.btn6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn6.Size = New System.Drawing.Size(70, 70)
        Me.btn6.TabIndex = 8
        Me.btn6.Text = "6"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(23, 243)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel1.TabIndex = 70
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.BackgroundImage = CType(resources.GetObject("btn7.BackgroundImage"), System.Drawing.Image)
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.Location = New System.Drawing.Point(0, 3)
        Me.btn7.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn7.Size = New System.Drawing.Size(70, 70)
        Me.btn7.TabIndex = 6
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.BackgroundImage = CType(resources.GetObject("btn8.BackgroundImage"), System.Drawing.Image)
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.Location = New System.Drawing.Point(78, 3)
        Me.btn8.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn8.Size = New System.Drawing.Size(70, 70)
        Me.btn8.TabIndex = 7
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.BackgroundImage = CType(resources.GetObject("btn9.BackgroundImage"), System.Drawing.Image)
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.Location = New System.Drawing.Point(156, 3)
        Me.btn9.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn9.Size = New System.Drawing.Size(70, 70)
        Me.btn9.TabIndex = 8
        Me.btn9.Text = "9"
        '
        'dtpEndTime
        '
        Me.dtpEndTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCshCnt, "EndDateTime", True))
        Me.dtpEndTime.EditValue = Nothing
        Me.dtpEndTime.Location = New System.Drawing.Point(23, 120)
        Me.dtpEndTime.Name = "dtpEndTime"
        Me.dtpEndTime.Properties.AdvancedModeOptions.Label = "Close Session Time"
        Me.dtpEndTime.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEndTime.Properties.Appearance.Options.UseFont = True
        Me.dtpEndTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndTime.Properties.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm:ss tt"
        Me.dtpEndTime.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtpEndTime.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtpEndTime.Size = New System.Drawing.Size(325, 46)
        Me.dtpEndTime.TabIndex = 15
        '
        'dtpStaTime
        '
        Me.dtpStaTime.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCshCnt, "StartDateTime", True))
        Me.dtpStaTime.EditValue = Nothing
        Me.dtpStaTime.Location = New System.Drawing.Point(23, 64)
        Me.dtpStaTime.Name = "dtpStaTime"
        Me.dtpStaTime.Properties.AdvancedModeOptions.Label = "Open Session Time"
        Me.dtpStaTime.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStaTime.Properties.Appearance.Options.UseFont = True
        Me.dtpStaTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStaTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStaTime.Properties.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm:ss tt"
        Me.dtpStaTime.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtpStaTime.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtpStaTime.Size = New System.Drawing.Size(325, 46)
        Me.dtpStaTime.TabIndex = 14
        '
        'cboSysTerminalSetting
        '
        Me.cboSysTerminalSetting.Location = New System.Drawing.Point(23, 9)
        Me.cboSysTerminalSetting.Name = "cboSysTerminalSetting"
        Me.cboSysTerminalSetting.Properties.AdvancedModeOptions.Label = "Previous Open/Close Sessions"
        Me.cboSysTerminalSetting.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSysTerminalSetting.Properties.Appearance.Options.UseFont = True
        Me.cboSysTerminalSetting.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        Me.cboSysTerminalSetting.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSysTerminalSetting.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ShiftNo", "Session No"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Terminal", "Terminal"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ShiftOpenTime", "Session Open Time", 77, DevExpress.Utils.FormatType.DateTime, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ShiftOpenBy", "Session Open By", 79, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ShiftCloseTime", "Session Close Time", 77, DevExpress.Utils.FormatType.DateTime, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ShiftCloseBy", "Session Close By", 70, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ShiftOpenAmount", "Session Open Amount", 88, DevExpress.Utils.FormatType.Numeric, "", True, DevExpress.Utils.HorzAlignment.Far, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboSysTerminalSetting.Properties.DataSource = Me.SysTerminalCounterShiftHistBindingSource
        Me.cboSysTerminalSetting.Properties.DisplayMember = "ShiftNo"
        Me.cboSysTerminalSetting.Properties.NullText = ""
        Me.cboSysTerminalSetting.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboSysTerminalSetting.Properties.ValueMember = "ShiftNo"
        Me.cboSysTerminalSetting.Size = New System.Drawing.Size(325, 46)
        Me.cboSysTerminalSetting.TabIndex = 13
        '
        'SysTerminalCounterShiftHistBindingSource
        '
        Me.SysTerminalCounterShiftHistBindingSource.DataMember = "SysTerminalCounterShiftHist"
        Me.SysTerminalCounterShiftHistBindingSource.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbView
        '
        Me.tbView.AttachedControl = Me.tcpView
        Me.tbView.Name = "tbView"
        Me.tbView.Text = "View"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.plPresent)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(1024, 612)
        '
        '
        '
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.tbBrowse
        '
        'plPresent
        '
        Me.plPresent.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plPresent.Controls.Add(Me.dgBrowse)
        Me.plPresent.Controls.Add(Me.Panel3)
        Me.plPresent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plPresent.Location = New System.Drawing.Point(1, 1)
        Me.plPresent.Name = "plPresent"
        Me.plPresent.Size = New System.Drawing.Size(1022, 610)
        Me.plPresent.TabIndex = 5
        '
        'dgBrowse
        '
        Me.dgBrowse.AllowUserToAddRows = False
        Me.dgBrowse.AutoGenerateColumns = False
        Me.dgBrowse.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgBrowse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBrowse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IsClosed, Me.Type, Me.DocumentNo, Me.Terminal, Me.ShiftNo, Me.DocumentTimeDataGridViewTextBoxColumn, Me.CashierIdDataGridViewTextBoxColumn, Me.CountTotalDataGridViewTextBoxColumn, Me.OpeningAmtDataGridViewTextBoxColumn, Me.CashInDataGridViewTextBoxColumn, Me.CashOutDataGridViewTextBoxColumn, Me.TotalSalesDataGridViewTextBoxColumn, Me.BalanceDataGridViewTextBoxColumn, Me.TotalVoucherDataGridViewTextBoxColumn, Me.CardReceivedDataGridViewTextBoxColumn, Me.OtherReceivedDataGridViewTextBoxColumn, Me.CashReceivedDataGridViewTextBoxColumn, Me.StartDateTime, Me.EndDateTime, Me.BankChargesCashDataGridViewTextBoxColumn, Me.IsSyncDataGridViewTextBoxColumn, Me.AmtVoucherDataGridViewTextBoxColumn, Me.AmtCouponDataGridViewTextBoxColumn, Me.AmtCardMasterDataGridViewTextBoxColumn, Me.AmtCardVisaDataGridViewTextBoxColumn, Me.AmtCardOtherDataGridViewTextBoxColumn, Me.TotalCouponDataGridViewTextBoxColumn, Me.TotalCardVisaDataGridViewTextBoxColumn, Me.TotalCardMasterDataGridViewTextBoxColumn, Me.TotalCardOtherDataGridViewTextBoxColumn})
        Me.dgBrowse.DataSource = Me.BSAcCshCnt
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgBrowse.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgBrowse.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgBrowse.Location = New System.Drawing.Point(0, 71)
        Me.dgBrowse.Name = "dgBrowse"
        Me.dgBrowse.ReadOnly = True
        Me.dgBrowse.RowTemplate.Height = 30
        Me.dgBrowse.Size = New System.Drawing.Size(1022, 587)
        Me.dgBrowse.TabIndex = 2
        '
        'IsClosed
        '
        Me.IsClosed.DataPropertyName = "IsClosed"
        Me.IsClosed.FalseValue = "N"
        Me.IsClosed.HeaderText = "Closed"
        Me.IsClosed.Name = "IsClosed"
        Me.IsClosed.ReadOnly = True
        Me.IsClosed.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsClosed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IsClosed.TrueValue = "Y"
        Me.IsClosed.Width = 64
        '
        'Type
        '
        Me.Type.DataPropertyName = "Type"
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.ReadOnly = True
        Me.Type.Width = 56
        '
        'DocumentNo
        '
        Me.DocumentNo.DataPropertyName = "DocumentNo"
        Me.DocumentNo.HeaderText = "DocumentNo"
        Me.DocumentNo.Name = "DocumentNo"
        Me.DocumentNo.ReadOnly = True
        Me.DocumentNo.Width = 95
        '
        'Terminal
        '
        Me.Terminal.DataPropertyName = "Terminal"
        Me.Terminal.HeaderText = "Terminal"
        Me.Terminal.Name = "Terminal"
        Me.Terminal.ReadOnly = True
        Me.Terminal.Width = 72
        '
        'ShiftNo
        '
        Me.ShiftNo.DataPropertyName = "ShiftNo"
        Me.ShiftNo.HeaderText = "Session No"
        Me.ShiftNo.Name = "ShiftNo"
        Me.ShiftNo.ReadOnly = True
        Me.ShiftNo.Width = 79
        '
        'DocumentTimeDataGridViewTextBoxColumn
        '
        Me.DocumentTimeDataGridViewTextBoxColumn.DataPropertyName = "DocumentTime"
        Me.DocumentTimeDataGridViewTextBoxColumn.HeaderText = "Document Time"
        Me.DocumentTimeDataGridViewTextBoxColumn.Name = "DocumentTimeDataGridViewTextBoxColumn"
        Me.DocumentTimeDataGridViewTextBoxColumn.ReadOnly = True
        Me.DocumentTimeDataGridViewTextBoxColumn.Width = 98
        '
        'CashierIdDataGridViewTextBoxColumn
        '
        Me.CashierIdDataGridViewTextBoxColumn.DataPropertyName = "CashierId"
        Me.CashierIdDataGridViewTextBoxColumn.HeaderText = "Cashier Id"
        Me.CashierIdDataGridViewTextBoxColumn.Name = "CashierIdDataGridViewTextBoxColumn"
        Me.CashierIdDataGridViewTextBoxColumn.ReadOnly = True
        Me.CashierIdDataGridViewTextBoxColumn.Width = 73
        '
        'CountTotalDataGridViewTextBoxColumn
        '
        Me.CountTotalDataGridViewTextBoxColumn.DataPropertyName = "CountTotal"
        DataGridViewCellStyle31.Format = "N2"
        DataGridViewCellStyle31.NullValue = "0"
        Me.CountTotalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle31
        Me.CountTotalDataGridViewTextBoxColumn.HeaderText = "Total Count"
        Me.CountTotalDataGridViewTextBoxColumn.Name = "CountTotalDataGridViewTextBoxColumn"
        Me.CountTotalDataGridViewTextBoxColumn.ReadOnly = True
        Me.CountTotalDataGridViewTextBoxColumn.Width = 80
        '
        'OpeningAmtDataGridViewTextBoxColumn
        '
        Me.OpeningAmtDataGridViewTextBoxColumn.DataPropertyName = "OpeningAmt"
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = "0"
        Me.OpeningAmtDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.OpeningAmtDataGridViewTextBoxColumn.HeaderText = "Opening"
        Me.OpeningAmtDataGridViewTextBoxColumn.Name = "OpeningAmtDataGridViewTextBoxColumn"
        Me.OpeningAmtDataGridViewTextBoxColumn.ReadOnly = True
        Me.OpeningAmtDataGridViewTextBoxColumn.Width = 72
        '
        'CashInDataGridViewTextBoxColumn
        '
        Me.CashInDataGridViewTextBoxColumn.DataPropertyName = "CashIn"
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "0"
        Me.CashInDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CashInDataGridViewTextBoxColumn.HeaderText = "Cash In"
        Me.CashInDataGridViewTextBoxColumn.Name = "CashInDataGridViewTextBoxColumn"
        Me.CashInDataGridViewTextBoxColumn.ReadOnly = True
        Me.CashInDataGridViewTextBoxColumn.Width = 63
        '
        'CashOutDataGridViewTextBoxColumn
        '
        Me.CashOutDataGridViewTextBoxColumn.DataPropertyName = "CashOut"
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.CashOutDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.CashOutDataGridViewTextBoxColumn.HeaderText = "Cash Out"
        Me.CashOutDataGridViewTextBoxColumn.Name = "CashOutDataGridViewTextBoxColumn"
        Me.CashOutDataGridViewTextBoxColumn.ReadOnly = True
        Me.CashOutDataGridViewTextBoxColumn.Width = 70
        '
        'TotalSalesDataGridViewTextBoxColumn
        '
        Me.TotalSalesDataGridViewTextBoxColumn.DataPropertyName = "TotalSales"
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.TotalSalesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.TotalSalesDataGridViewTextBoxColumn.HeaderText = "Total Sales"
        Me.TotalSalesDataGridViewTextBoxColumn.Name = "TotalSalesDataGridViewTextBoxColumn"
        Me.TotalSalesDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalSalesDataGridViewTextBoxColumn.Width = 78
        '
        'BalanceDataGridViewTextBoxColumn
        '
        Me.BalanceDataGridViewTextBoxColumn.DataPropertyName = "Balance"
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = "0"
        Me.BalanceDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle13
        Me.BalanceDataGridViewTextBoxColumn.HeaderText = "Balance"
        Me.BalanceDataGridViewTextBoxColumn.Name = "BalanceDataGridViewTextBoxColumn"
        Me.BalanceDataGridViewTextBoxColumn.ReadOnly = True
        Me.BalanceDataGridViewTextBoxColumn.Width = 71
        '
        'TotalVoucherDataGridViewTextBoxColumn
        '
        Me.TotalVoucherDataGridViewTextBoxColumn.DataPropertyName = "TotalVoucher"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = "0"
        Me.TotalVoucherDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.TotalVoucherDataGridViewTextBoxColumn.HeaderText = "Total Voucher"
        Me.TotalVoucherDataGridViewTextBoxColumn.Name = "TotalVoucherDataGridViewTextBoxColumn"
        Me.TotalVoucherDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalVoucherDataGridViewTextBoxColumn.Width = 91
        '
        'CardReceivedDataGridViewTextBoxColumn
        '
        Me.CardReceivedDataGridViewTextBoxColumn.DataPropertyName = "CardReceived"
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = "0"
        Me.CardReceivedDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.CardReceivedDataGridViewTextBoxColumn.HeaderText = "Card"
        Me.CardReceivedDataGridViewTextBoxColumn.Name = "CardReceivedDataGridViewTextBoxColumn"
        Me.CardReceivedDataGridViewTextBoxColumn.ReadOnly = True
        Me.CardReceivedDataGridViewTextBoxColumn.Width = 54
        '
        'OtherReceivedDataGridViewTextBoxColumn
        '
        Me.OtherReceivedDataGridViewTextBoxColumn.DataPropertyName = "OtherReceived"
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = "0"
        Me.OtherReceivedDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.OtherReceivedDataGridViewTextBoxColumn.HeaderText = "Voucher"
        Me.OtherReceivedDataGridViewTextBoxColumn.Name = "OtherReceivedDataGridViewTextBoxColumn"
        Me.OtherReceivedDataGridViewTextBoxColumn.ReadOnly = True
        Me.OtherReceivedDataGridViewTextBoxColumn.Width = 72
        '
        'CashReceivedDataGridViewTextBoxColumn
        '
        Me.CashReceivedDataGridViewTextBoxColumn.DataPropertyName = "CashReceived"
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = "0"
        Me.CashReceivedDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.CashReceivedDataGridViewTextBoxColumn.HeaderText = "CashReceived"
        Me.CashReceivedDataGridViewTextBoxColumn.Name = "CashReceivedDataGridViewTextBoxColumn"
        Me.CashReceivedDataGridViewTextBoxColumn.ReadOnly = True
        Me.CashReceivedDataGridViewTextBoxColumn.Width = 102
        '
        'StartDateTime
        '
        Me.StartDateTime.DataPropertyName = "StartDateTime"
        Me.StartDateTime.HeaderText = "StartDateTime"
        Me.StartDateTime.Name = "StartDateTime"
        Me.StartDateTime.ReadOnly = True
        '
        'EndDateTime
        '
        Me.EndDateTime.DataPropertyName = "EndDateTime"
        Me.EndDateTime.HeaderText = "EndDateTime"
        Me.EndDateTime.Name = "EndDateTime"
        Me.EndDateTime.ReadOnly = True
        Me.EndDateTime.Width = 97
        '
        'BankChargesCashDataGridViewTextBoxColumn
        '
        Me.BankChargesCashDataGridViewTextBoxColumn.DataPropertyName = "BankChargesCash"
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = "0"
        Me.BankChargesCashDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.BankChargesCashDataGridViewTextBoxColumn.HeaderText = "BankChargesCash"
        Me.BankChargesCashDataGridViewTextBoxColumn.Name = "BankChargesCashDataGridViewTextBoxColumn"
        Me.BankChargesCashDataGridViewTextBoxColumn.ReadOnly = True
        Me.BankChargesCashDataGridViewTextBoxColumn.Width = 120
        '
        'IsSyncDataGridViewTextBoxColumn
        '
        Me.IsSyncDataGridViewTextBoxColumn.DataPropertyName = "IsSync"
        Me.IsSyncDataGridViewTextBoxColumn.FalseValue = "N"
        Me.IsSyncDataGridViewTextBoxColumn.HeaderText = "Uploaded"
        Me.IsSyncDataGridViewTextBoxColumn.Name = "IsSyncDataGridViewTextBoxColumn"
        Me.IsSyncDataGridViewTextBoxColumn.ReadOnly = True
        Me.IsSyncDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsSyncDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IsSyncDataGridViewTextBoxColumn.TrueValue = "Y"
        Me.IsSyncDataGridViewTextBoxColumn.Width = 78
        '
        'AmtVoucherDataGridViewTextBoxColumn
        '
        Me.AmtVoucherDataGridViewTextBoxColumn.DataPropertyName = "AmtVoucher"
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = "0"
        Me.AmtVoucherDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.AmtVoucherDataGridViewTextBoxColumn.HeaderText = "AmtVoucher"
        Me.AmtVoucherDataGridViewTextBoxColumn.Name = "AmtVoucherDataGridViewTextBoxColumn"
        Me.AmtVoucherDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmtVoucherDataGridViewTextBoxColumn.Width = 90
        '
        'AmtCouponDataGridViewTextBoxColumn
        '
        Me.AmtCouponDataGridViewTextBoxColumn.DataPropertyName = "AmtCoupon"
        DataGridViewCellStyle24.Format = "N2"
        DataGridViewCellStyle24.NullValue = "0"
        Me.AmtCouponDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle24
        Me.AmtCouponDataGridViewTextBoxColumn.HeaderText = "AmtCoupon"
        Me.AmtCouponDataGridViewTextBoxColumn.Name = "AmtCouponDataGridViewTextBoxColumn"
        Me.AmtCouponDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmtCouponDataGridViewTextBoxColumn.Width = 87
        '
        'AmtCardMasterDataGridViewTextBoxColumn
        '
        Me.AmtCardMasterDataGridViewTextBoxColumn.DataPropertyName = "AmtCardMaster"
        DataGridViewCellStyle25.NullValue = "0"
        Me.AmtCardMasterDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.AmtCardMasterDataGridViewTextBoxColumn.HeaderText = "AmtCardMaster"
        Me.AmtCardMasterDataGridViewTextBoxColumn.Name = "AmtCardMasterDataGridViewTextBoxColumn"
        Me.AmtCardMasterDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmtCardMasterDataGridViewTextBoxColumn.Width = 104
        '
        'AmtCardVisaDataGridViewTextBoxColumn
        '
        Me.AmtCardVisaDataGridViewTextBoxColumn.DataPropertyName = "AmtCardVisa"
        DataGridViewCellStyle26.Format = "N2"
        DataGridViewCellStyle26.NullValue = "0"
        Me.AmtCardVisaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle26
        Me.AmtCardVisaDataGridViewTextBoxColumn.HeaderText = "AmtCardVisa"
        Me.AmtCardVisaDataGridViewTextBoxColumn.Name = "AmtCardVisaDataGridViewTextBoxColumn"
        Me.AmtCardVisaDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmtCardVisaDataGridViewTextBoxColumn.Width = 92
        '
        'AmtCardOtherDataGridViewTextBoxColumn
        '
        Me.AmtCardOtherDataGridViewTextBoxColumn.DataPropertyName = "AmtCardOther"
        DataGridViewCellStyle27.Format = "N2"
        DataGridViewCellStyle27.NullValue = "0"
        Me.AmtCardOtherDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle27
        Me.AmtCardOtherDataGridViewTextBoxColumn.HeaderText = "AmtCardOther"
        Me.AmtCardOtherDataGridViewTextBoxColumn.Name = "AmtCardOtherDataGridViewTextBoxColumn"
        Me.AmtCardOtherDataGridViewTextBoxColumn.ReadOnly = True
        Me.AmtCardOtherDataGridViewTextBoxColumn.Width = 98
        '
        'TotalCouponDataGridViewTextBoxColumn
        '
        Me.TotalCouponDataGridViewTextBoxColumn.DataPropertyName = "TotalCoupon"
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = "0"
        Me.TotalCouponDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle28
        Me.TotalCouponDataGridViewTextBoxColumn.HeaderText = "TotalCoupon"
        Me.TotalCouponDataGridViewTextBoxColumn.Name = "TotalCouponDataGridViewTextBoxColumn"
        Me.TotalCouponDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalCouponDataGridViewTextBoxColumn.Width = 93
        '
        'TotalCardVisaDataGridViewTextBoxColumn
        '
        Me.TotalCardVisaDataGridViewTextBoxColumn.DataPropertyName = "TotalCardVisa"
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = "0"
        Me.TotalCardVisaDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle29
        Me.TotalCardVisaDataGridViewTextBoxColumn.HeaderText = "TotalCardVisa"
        Me.TotalCardVisaDataGridViewTextBoxColumn.Name = "TotalCardVisaDataGridViewTextBoxColumn"
        Me.TotalCardVisaDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalCardVisaDataGridViewTextBoxColumn.Width = 98
        '
        'TotalCardMasterDataGridViewTextBoxColumn
        '
        Me.TotalCardMasterDataGridViewTextBoxColumn.DataPropertyName = "TotalCardMaster"
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.NullValue = "0"
        Me.TotalCardMasterDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle30
        Me.TotalCardMasterDataGridViewTextBoxColumn.HeaderText = "TotalCardMaster"
        Me.TotalCardMasterDataGridViewTextBoxColumn.Name = "TotalCardMasterDataGridViewTextBoxColumn"
        Me.TotalCardMasterDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalCardMasterDataGridViewTextBoxColumn.Width = 110
        '
        'TotalCardOtherDataGridViewTextBoxColumn
        '
        Me.TotalCardOtherDataGridViewTextBoxColumn.DataPropertyName = "TotalCardOther"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        Me.TotalCardOtherDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.TotalCardOtherDataGridViewTextBoxColumn.HeaderText = "TotalCardOther"
        Me.TotalCardOtherDataGridViewTextBoxColumn.Name = "TotalCardOtherDataGridViewTextBoxColumn"
        Me.TotalCardOtherDataGridViewTextBoxColumn.ReadOnly = True
        Me.TotalCardOtherDataGridViewTextBoxColumn.Width = 104
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.BindingNavigator1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1022, 71)
        Me.Panel3.TabIndex = 1
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BindingSource = Me.BSAcCshCnt
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BindingNavigator1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFirst, Me.btnPrevious, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel2, Me.ToolStripSeparator2, Me.btnNext, Me.btnLast, Me.ToolStripSeparator3, Me.cboRecord, Me.btnGenerate})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(1022, 71)
        Me.BindingNavigator1.TabIndex = 3
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(60, 68)
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Total number of items"
        '
        'btnFirst
        '
        Me.btnFirst.AutoSize = False
        Me.btnFirst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFirst.Image = CType(resources.GetObject("btnFirst.Image"), System.Drawing.Image)
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnFirst.RightToLeftAutoMirrorImage = True
        Me.btnFirst.Size = New System.Drawing.Size(70, 70)
        Me.btnFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrevious
        '
        Me.btnPrevious.AutoSize = False
        Me.btnPrevious.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPrevious.ForeColor = System.Drawing.Color.White
        Me.btnPrevious.Image = My.Resources.Resources.Button_Rewind
        Me.btnPrevious.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.btnPrevious.RightToLeftAutoMirrorImage = True
        Me.btnPrevious.Size = New System.Drawing.Size(70, 70)
        Me.btnPrevious.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrevious.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 71)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 35)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 71)
        '
        'btnNext
        '
        Me.btnNext.AutoSize = False
        Me.btnNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.RightToLeftAutoMirrorImage = True
        Me.btnNext.Size = New System.Drawing.Size(70, 70)
        Me.btnNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnLast
        '
        Me.btnLast.AutoSize = False
        Me.btnLast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLast.Image = My.Resources.Resources.Button_Last
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnLast.RightToLeftAutoMirrorImage = True
        Me.btnLast.Size = New System.Drawing.Size(70, 70)
        Me.btnLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnLast.ToolTipText = "Last"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 71)
        '
        'cboRecord
        '
        Me.cboRecord.AutoSize = False
        Me.cboRecord.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecord.Items.AddRange(New Object() {"This Month", "All History"})
        Me.cboRecord.Name = "cboRecord"
        Me.cboRecord.Size = New System.Drawing.Size(140, 32)
        '
        'btnGenerate
        '
        Me.btnGenerate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGenerate.Image = My.Resources.Resources.Search
        Me.btnGenerate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(64, 68)
        Me.btnGenerate.Text = "ToolStripButton1"
        Me.btnGenerate.ToolTipText = "Generate Record (F10)"
        '
        'tbBrowse
        '
        Me.tbBrowse.AttachedControl = Me.TabControlPanel1
        Me.tbBrowse.Name = "tbBrowse"
        Me.tbBrowse.Text = "History Record"
        '
        'SysTerminalCounterHistBindingSource
        '
        Me.SysTerminalCounterHistBindingSource.DataMember = "SysTerminalCounterHist"
        Me.SysTerminalCounterHistBindingSource.DataSource = Me.LookUpDataSet
        '
        'btnNew
        '
        Me.btnNew.ForeColor = System.Drawing.Color.White
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeftAutoMirrorImage = True
        Me.btnNew.Size = New System.Drawing.Size(52, 77)
        Me.btnNew.Text = "New"
        Me.btnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnNew.ToolTipText = "New (F2)"
        '
        'btnEdit
        '
        Me.btnEdit.ForeColor = System.Drawing.Color.White
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(52, 77)
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEdit.ToolTipText = "Edit (Ctl + E)"
        Me.btnEdit.Visible = False
        '
        'btnConfirm
        '
        Me.btnConfirm.ForeColor = System.Drawing.Color.White
        Me.btnConfirm.Image = CType(resources.GetObject("btnConfirm.Image"), System.Drawing.Image)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.RightToLeftAutoMirrorImage = True
        Me.btnConfirm.Size = New System.Drawing.Size(55, 77)
        Me.btnConfirm.Text = "Confirm"
        Me.btnConfirm.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnConfirm.ToolTipText = "Confirm (F9)"
        Me.btnConfirm.Visible = False
        '
        'btnDesign
        '
        Me.btnDesign.ForeColor = System.Drawing.Color.White
        Me.btnDesign.Image = My.Resources.Resources.den_white_48
        Me.btnDesign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Size = New System.Drawing.Size(52, 77)
        Me.btnDesign.Text = "Design"
        Me.btnDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnPrint
        '
        Me.btnPrint.AutoSize = False
        Me.btnPrint.ForeColor = System.Drawing.Color.White
        Me.btnPrint.Image = My.Resources.Resources.print_white_48
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(52, 67)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.ToolTipText = "Print (F6)"
        '
        'AcCshCntTableAdapter
        '
        Me.AcCshCntTableAdapter.ClearBeforeFill = True
        '
        'TAAcCshCntD
        '
        Me.TAAcCshCntD.ClearBeforeFill = True
        '
        'SysTerminalCounterHistTableAdapter
        '
        Me.SysTerminalCounterHistTableAdapter.ClearBeforeFill = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.ToolStrip1)
        Me.Panel4.Controls.Add(Me.ToolStripMain)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1024, 80)
        Me.Panel4.TabIndex = 31
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNew, Me.btnEdit, Me.btnConfirm, Me.btnDesign, Me.btnPrint})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(234, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip1.Size = New System.Drawing.Size(303, 80)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.btnKeyBoard})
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
        'btnKeyBoard
        '
        Me.btnKeyBoard.ForeColor = System.Drawing.Color.White
        Me.btnKeyBoard.Image = My.Resources.Resources.icon_keyboard_white
        Me.btnKeyBoard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyBoard.Name = "btnKeyBoard"
        Me.btnKeyBoard.Size = New System.Drawing.Size(61, 77)
        Me.btnKeyBoard.Text = "Keyboard"
        Me.btnKeyBoard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyBoard.ToolTipText = "Keyboard (Ctrl + B)"
        Me.btnKeyBoard.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(12, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(195, 37)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Cash Count"
        '
        'pnlTabButtons
        '
        Me.pnlTabButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlTabButtons.Controls.Add(Me.rdHistory)
        Me.pnlTabButtons.Controls.Add(Me.rdView)
        Me.pnlTabButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTabButtons.Location = New System.Drawing.Point(0, 80)
        Me.pnlTabButtons.Name = "pnlTabButtons"
        Me.pnlTabButtons.Size = New System.Drawing.Size(1024, 50)
        Me.pnlTabButtons.TabIndex = 73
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
        Me.rdHistory.Text = "History Record"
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
        'SysTerminalCounterShiftHistTableAdapter
        '
        Me.SysTerminalCounterShiftHistTableAdapter.ClearBeforeFill = True
        '
        'frmCashCount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.tcBrowse)
        Me.Controls.Add(Me.pnlTabButtons)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmCashCount"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cash Count"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcBrowse.ResumeLayout(False)
        Me.tcpView.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gdCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcCshCntD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCashCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plUserCountBottom.ResumeLayout(False)
        Me.plUserCountBottom.PerformLayout()
        CType(Me.BSAcCshCnt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plSystemCount.ResumeLayout(False)
        Me.plSystemCount.PerformLayout()
        CType(Me.scPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.pnlRIghtBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRIghtBar.ResumeLayout(False)
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.dtpEndTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStaTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStaTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSysTerminalSetting.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysTerminalCounterShiftHistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        Me.plPresent.ResumeLayout(False)
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.SysTerminalCounterHistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.pnlTabButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
