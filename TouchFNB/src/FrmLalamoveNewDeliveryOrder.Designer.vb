Partial Class frmLalamoveNewDeliveryOrder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLalamoveNewDeliveryOrder))
        Me.plBottom = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStripWait = New System.Windows.Forms.ToolStrip()
        Me.btnWaitRefresh = New System.Windows.Forms.ToolStripButton()
        Me.btnAddAcCSD = New System.Windows.Forms.ToolStripButton()
        Me.btnPlaceOrder = New System.Windows.Forms.ToolStripButton()
        Me.btnGetQuotation = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripWaitbottom = New System.Windows.Forms.ToolStrip()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.bsOnlineStatus = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOnlineOrder = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.DataColumn44 = New System.Data.DataColumn()
        Me.DataColumn45 = New System.Data.DataColumn()
        Me.DataColumn46 = New System.Data.DataColumn()
        Me.DataColumn47 = New System.Data.DataColumn()
        Me.DataColumn48 = New System.Data.DataColumn()
        Me.DataColumn49 = New System.Data.DataColumn()
        Me.DataColumn50 = New System.Data.DataColumn()
        Me.DataColumn51 = New System.Data.DataColumn()
        Me.DataColumn52 = New System.Data.DataColumn()
        Me.DataColumn53 = New System.Data.DataColumn()
        Me.DataColumn54 = New System.Data.DataColumn()
        Me.DataColumn55 = New System.Data.DataColumn()
        Me.DataColumn56 = New System.Data.DataColumn()
        Me.DataColumn57 = New System.Data.DataColumn()
        Me.DataColumn58 = New System.Data.DataColumn()
        Me.DataColumn59 = New System.Data.DataColumn()
        Me.DataColumn60 = New System.Data.DataColumn()
        Me.DataColumn61 = New System.Data.DataColumn()
        Me.DataColumn62 = New System.Data.DataColumn()
        Me.DataColumn63 = New System.Data.DataColumn()
        Me.DataColumn64 = New System.Data.DataColumn()
        Me.DataColumn65 = New System.Data.DataColumn()
        Me.DataColumn66 = New System.Data.DataColumn()
        Me.DataColumn67 = New System.Data.DataColumn()
        Me.DataColumn68 = New System.Data.DataColumn()
        Me.DataColumn69 = New System.Data.DataColumn()
        Me.DataColumn70 = New System.Data.DataColumn()
        Me.DataColumn71 = New System.Data.DataColumn()
        Me.DataColumn72 = New System.Data.DataColumn()
        Me.DataColumn73 = New System.Data.DataColumn()
        Me.DataColumn74 = New System.Data.DataColumn()
        Me.DataColumn75 = New System.Data.DataColumn()
        Me.DataColumn76 = New System.Data.DataColumn()
        Me.DataColumn77 = New System.Data.DataColumn()
        Me.DataColumn78 = New System.Data.DataColumn()
        Me.DataColumn79 = New System.Data.DataColumn()
        Me.DataColumn80 = New System.Data.DataColumn()
        Me.DataColumn81 = New System.Data.DataColumn()
        Me.DataColumn82 = New System.Data.DataColumn()
        Me.DataColumn83 = New System.Data.DataColumn()
        Me.DataColumn84 = New System.Data.DataColumn()
        Me.DataColumn85 = New System.Data.DataColumn()
        Me.DataColumn86 = New System.Data.DataColumn()
        Me.DataColumn87 = New System.Data.DataColumn()
        Me.DataColumn88 = New System.Data.DataColumn()
        Me.DataColumn89 = New System.Data.DataColumn()
        Me.DataColumn90 = New System.Data.DataColumn()
        Me.DataColumn91 = New System.Data.DataColumn()
        Me.DataColumn92 = New System.Data.DataColumn()
        Me.DataColumn93 = New System.Data.DataColumn()
        Me.DataColumn94 = New System.Data.DataColumn()
        Me.DataColumn95 = New System.Data.DataColumn()
        Me.DataColumn96 = New System.Data.DataColumn()
        Me.DataColumn97 = New System.Data.DataColumn()
        Me.DataColumn98 = New System.Data.DataColumn()
        Me.DataColumn99 = New System.Data.DataColumn()
        Me.DataColumn100 = New System.Data.DataColumn()
        Me.DataColumn101 = New System.Data.DataColumn()
        Me.DataColumn102 = New System.Data.DataColumn()
        Me.DataColumn103 = New System.Data.DataColumn()
        Me.DataColumn104 = New System.Data.DataColumn()
        Me.DataColumn105 = New System.Data.DataColumn()
        Me.DataColumn106 = New System.Data.DataColumn()
        Me.DataColumn107 = New System.Data.DataColumn()
        Me.DataColumn108 = New System.Data.DataColumn()
        Me.DataColumn109 = New System.Data.DataColumn()
        Me.DataColumn110 = New System.Data.DataColumn()
        Me.DataColumn111 = New System.Data.DataColumn()
        Me.DataColumn112 = New System.Data.DataColumn()
        Me.DataColumn113 = New System.Data.DataColumn()
        Me.DataColumn114 = New System.Data.DataColumn()
        Me.DataColumn115 = New System.Data.DataColumn()
        Me.DataColumn116 = New System.Data.DataColumn()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.TimerDisplayDateTIm = New System.Windows.Forms.Timer(Me.components)
        Me.TimerRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCheckSelectedRow = New System.Windows.Forms.Timer(Me.components)
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.TableLayout_MainRoot = New System.Windows.Forms.TableLayoutPanel()
        Me.LayoutControl_UserForm = New DevExpress.XtraLayout.LayoutControl()
        Me.pnl_bottom = New System.Windows.Forms.Panel()
        Me.LC_Cost = New DevExpress.XtraLayout.LayoutControl()
        Me.lbl_DeliveryCostDisplay = New DevExpress.XtraEditors.LabelControl()
        Me.z = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_DeliveryCost = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.GC_AddiontionalServices = New DevExpress.XtraEditors.GroupControl()
        Me.FLP_SpecialRequest = New System.Windows.Forms.FlowLayoutPanel()
        Me.lbl_StopCount = New DevExpress.XtraEditors.LabelControl()
        Me.btn_AddDestination = New System.Windows.Forms.Button()
        Me.FlowPanel_Stops = New System.Windows.Forms.FlowLayoutPanel()
        Me.rg_FleetTypeSelection = New DevExpress.XtraEditors.RadioGroup()
        Me.btn_ChooseOrder = New System.Windows.Forms.Button()
        Me.dateEdit_ScheduleDeliveryDate = New DevExpress.XtraEditors.DateEdit()
        Me.chk_IsDeliveryNow = New DevExpress.XtraEditors.CheckEdit()
        Me.LCG_AddtionalService = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCI_FleetType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LCI_FlowPanel_Stops = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_ScheduleTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_OrderCount = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_ChooseOrder = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.AcCSDCheckTableAdapter1 = New TouchFNB.FNBDataSetTableAdapters.AcCSDCheckTableAdapter()
        Me.btn_Pricebreakdown = New System.Windows.Forms.ToolStripButton()
        Me.plBottom.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStripWait.SuspendLayout()
        CType(Me.bsOnlineStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOnlineOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.TableLayout_MainRoot.SuspendLayout()
        CType(Me.LayoutControl_UserForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl_UserForm.SuspendLayout()
        Me.pnl_bottom.SuspendLayout()
        CType(Me.LC_Cost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LC_Cost.SuspendLayout()
        CType(Me.z, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_DeliveryCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC_AddiontionalServices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC_AddiontionalServices.SuspendLayout()
        CType(Me.rg_FleetTypeSelection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_IsDeliveryNow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_AddtionalService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_FleetType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_FlowPanel_Stops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_ScheduleTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_OrderCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_ChooseOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'plBottom
        '
        Me.plBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plBottom.Controls.Add(Me.Panel2)
        Me.plBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plBottom.Location = New System.Drawing.Point(0, 795)
        Me.plBottom.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.plBottom.Name = "plBottom"
        Me.plBottom.Size = New System.Drawing.Size(1365, 89)
        Me.plBottom.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStripWait)
        Me.Panel2.Controls.Add(Me.ToolStripWaitbottom)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, -715)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1365, 804)
        Me.Panel2.TabIndex = 2
        '
        'ToolStripWait
        '
        Me.ToolStripWait.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ToolStripWait.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripWait.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWait.ImageScalingSize = New System.Drawing.Size(68, 68)
        Me.ToolStripWait.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnWaitRefresh, Me.btnAddAcCSD, Me.btnPlaceOrder, Me.btnGetQuotation, Me.btn_Pricebreakdown})
        Me.ToolStripWait.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripWait.Location = New System.Drawing.Point(0, 729)
        Me.ToolStripWait.Name = "ToolStripWait"
        Me.ToolStripWait.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWait.Size = New System.Drawing.Size(1365, 75)
        Me.ToolStripWait.TabIndex = 0
        Me.ToolStripWait.Text = "ToolStrip1"
        '
        'btnWaitRefresh
        '
        Me.btnWaitRefresh.ForeColor = System.Drawing.Color.Black
        Me.btnWaitRefresh.Image = Global.TouchFNB.My.Resources.Resources.icons8_refresh_80
        Me.btnWaitRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnWaitRefresh.Name = "btnWaitRefresh"
        Me.btnWaitRefresh.Size = New System.Drawing.Size(130, 72)
        Me.btnWaitRefresh.Text = "Refresh"
        Me.btnWaitRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWaitRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnWaitRefresh.ToolTipText = "Refresh (Alt + W)"
        Me.btnWaitRefresh.Visible = False
        '
        'btnAddAcCSD
        '
        Me.btnAddAcCSD.ForeColor = System.Drawing.Color.Black
        Me.btnAddAcCSD.Image = Global.TouchFNB.My.Resources.Resources.icons8_add_file_32_orange
        Me.btnAddAcCSD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddAcCSD.Name = "btnAddAcCSD"
        Me.btnAddAcCSD.Size = New System.Drawing.Size(240, 72)
        Me.btnAddAcCSD.Text = "Add delivery fee to Sale"
        Me.btnAddAcCSD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAddAcCSD.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnAddAcCSD.ToolTipText = "Create New Delivery Order"
        '
        'btnPlaceOrder
        '
        Me.btnPlaceOrder.ForeColor = System.Drawing.Color.Black
        Me.btnPlaceOrder.Image = Global.TouchFNB.My.Resources.Resources.icons8_supplier_orange_90
        Me.btnPlaceOrder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlaceOrder.Name = "btnPlaceOrder"
        Me.btnPlaceOrder.Size = New System.Drawing.Size(158, 72)
        Me.btnPlaceOrder.Text = "Place Order"
        Me.btnPlaceOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPlaceOrder.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnPlaceOrder.ToolTipText = "Create New Delivery Order"
        '
        'btnGetQuotation
        '
        Me.btnGetQuotation.ForeColor = System.Drawing.Color.Black
        Me.btnGetQuotation.Image = Global.TouchFNB.My.Resources.Resources.icons8_transaction_48_orange
        Me.btnGetQuotation.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGetQuotation.Name = "btnGetQuotation"
        Me.btnGetQuotation.Size = New System.Drawing.Size(175, 72)
        Me.btnGetQuotation.Text = "Get Quotation"
        Me.btnGetQuotation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGetQuotation.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripWaitbottom
        '
        Me.ToolStripWaitbottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripWaitbottom.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripWaitbottom.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWaitbottom.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripWaitbottom.Location = New System.Drawing.Point(493, 737)
        Me.ToolStripWaitbottom.Name = "ToolStripWaitbottom"
        Me.ToolStripWaitbottom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWaitbottom.Size = New System.Drawing.Size(102, 25)
        Me.ToolStripWaitbottom.TabIndex = 10
        Me.ToolStripWaitbottom.Text = "ToolStrip2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 11)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(693, 48)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Lalamove New Delivery Order"
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(19, 59)
        Me.lblDateTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(349, 22)
        Me.lblDateTime.TabIndex = 15
        Me.lblDateTime.Text = "19/12/2007 11:12:00PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDateTime.Visible = False
        '
        'bsOnlineStatus
        '
        Me.bsOnlineStatus.DataMember = "dtOnlineOrder"
        Me.bsOnlineStatus.DataSource = Me.dsOnlineOrder
        '
        'dsOnlineOrder
        '
        Me.dsOnlineOrder.DataSetName = "OnlineOrder"
        Me.dsOnlineOrder.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84, Me.DataColumn85, Me.DataColumn86, Me.DataColumn87, Me.DataColumn88, Me.DataColumn89, Me.DataColumn90, Me.DataColumn91, Me.DataColumn92, Me.DataColumn93, Me.DataColumn94, Me.DataColumn95, Me.DataColumn96, Me.DataColumn97, Me.DataColumn98, Me.DataColumn99, Me.DataColumn100, Me.DataColumn101, Me.DataColumn102, Me.DataColumn103, Me.DataColumn104, Me.DataColumn105, Me.DataColumn106, Me.DataColumn107, Me.DataColumn108, Me.DataColumn109, Me.DataColumn110, Me.DataColumn111, Me.DataColumn112, Me.DataColumn113, Me.DataColumn114, Me.DataColumn115, Me.DataColumn116})
        Me.DataTable1.TableName = "dtOnlineOrder"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "Document No"
        Me.DataColumn1.ColumnName = "DocumentNo"
        '
        'DataColumn2
        '
        Me.DataColumn2.AllowDBNull = False
        Me.DataColumn2.Caption = "Card ID"
        Me.DataColumn2.ColumnName = "CardID"
        '
        'DataColumn3
        '
        Me.DataColumn3.AllowDBNull = False
        Me.DataColumn3.Caption = "Document Date"
        Me.DataColumn3.ColumnName = "DocumentDate"
        Me.DataColumn3.DataType = GetType(Date)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Sales Person"
        Me.DataColumn4.ColumnName = "SalesPerson"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Area"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "Ship Via"
        Me.DataColumn6.ColumnName = "ShipVia"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Ship Attention"
        Me.DataColumn7.ColumnName = "ShipAttention"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Ship Address 1"
        Me.DataColumn8.ColumnName = "ShipAddress1"
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Ship Address 2"
        Me.DataColumn9.ColumnName = "ShipAddress2"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Ship Address 3"
        Me.DataColumn10.ColumnName = "ShipAddress3"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "Ship Address 4"
        Me.DataColumn11.ColumnName = "ShipAddress4"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "Ship Tel 1"
        Me.DataColumn12.ColumnName = "ShipTel1"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "Ship Tel 2"
        Me.DataColumn13.ColumnName = "ShipTel2"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "Amount"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "Discount"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "Tax"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "Remark"
        '
        'DataColumn18
        '
        Me.DataColumn18.Caption = "Create By"
        Me.DataColumn18.ColumnName = "CreateBy"
        '
        'DataColumn19
        '
        Me.DataColumn19.Caption = "Create Date"
        Me.DataColumn19.ColumnName = "CreateDate"
        Me.DataColumn19.DataType = GetType(Date)
        '
        'DataColumn20
        '
        Me.DataColumn20.Caption = "Edit By"
        Me.DataColumn20.ColumnName = "EditBy"
        '
        'DataColumn21
        '
        Me.DataColumn21.Caption = "Edit Date"
        Me.DataColumn21.ColumnName = "EditDate"
        Me.DataColumn21.DataType = GetType(Date)
        '
        'DataColumn22
        '
        Me.DataColumn22.Caption = "Is Sync"
        Me.DataColumn22.ColumnName = "IsSync"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "Terminal"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "Cash"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "Cashier"
        '
        'DataColumn26
        '
        Me.DataColumn26.Caption = "Total Quantity"
        Me.DataColumn26.ColumnName = "TotalQty"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "Change"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn28
        '
        Me.DataColumn28.Caption = "Document Time"
        Me.DataColumn28.ColumnName = "DocumentTime"
        Me.DataColumn28.DataType = GetType(Date)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "Card"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "Other"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.Caption = "Card No"
        Me.DataColumn31.ColumnName = "CardNo"
        '
        'DataColumn32
        '
        Me.DataColumn32.Caption = "Bank Charges"
        Me.DataColumn32.ColumnName = "BankCharges"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'DataColumn33
        '
        Me.DataColumn33.Caption = "Approval Code"
        Me.DataColumn33.ColumnName = "ApprovalCode"
        '
        'DataColumn34
        '
        Me.DataColumn34.Caption = "Card Type"
        Me.DataColumn34.ColumnName = "CardType"
        '
        'DataColumn35
        '
        Me.DataColumn35.Caption = "Card Account"
        Me.DataColumn35.ColumnName = "CardAccount"
        '
        'DataColumn36
        '
        Me.DataColumn36.Caption = "Table No"
        Me.DataColumn36.ColumnName = "TableNo"
        '
        'DataColumn37
        '
        Me.DataColumn37.Caption = "Tax 1"
        Me.DataColumn37.ColumnName = "Tax1"
        Me.DataColumn37.DataType = GetType(Decimal)
        '
        'DataColumn38
        '
        Me.DataColumn38.Caption = "Bank Charges Type"
        Me.DataColumn38.ColumnName = "BankChargesType"
        '
        'DataColumn39
        '
        Me.DataColumn39.Caption = "Point 1"
        Me.DataColumn39.ColumnName = "Point1"
        Me.DataColumn39.DataType = GetType(Decimal)
        '
        'DataColumn40
        '
        Me.DataColumn40.Caption = "Point 2"
        Me.DataColumn40.ColumnName = "Point2"
        Me.DataColumn40.DataType = GetType(Decimal)
        '
        'DataColumn41
        '
        Me.DataColumn41.Caption = "Point 3"
        Me.DataColumn41.ColumnName = "Point3"
        Me.DataColumn41.DataType = GetType(Decimal)
        '
        'DataColumn42
        '
        Me.DataColumn42.Caption = "Point Method"
        Me.DataColumn42.ColumnName = "PointMethod"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "Points"
        Me.DataColumn43.DataType = GetType(Decimal)
        '
        'DataColumn44
        '
        Me.DataColumn44.Caption = "Point Amount"
        Me.DataColumn44.ColumnName = "PointAmount"
        Me.DataColumn44.DataType = GetType(Decimal)
        '
        'DataColumn45
        '
        Me.DataColumn45.Caption = "Allow Point"
        Me.DataColumn45.ColumnName = "AllowPoint"
        '
        'DataColumn46
        '
        Me.DataColumn46.Caption = "Upload Date"
        Me.DataColumn46.ColumnName = "UploadDate"
        Me.DataColumn46.DataType = GetType(Date)
        '
        'DataColumn47
        '
        Me.DataColumn47.Caption = "Point Exclude Discount"
        Me.DataColumn47.ColumnName = "PointExcludeDiscount"
        '
        'DataColumn48
        '
        Me.DataColumn48.Caption = "Supervisor Login"
        Me.DataColumn48.ColumnName = "SupervisorLogin"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "Void"
        '
        'DataColumn50
        '
        Me.DataColumn50.Caption = "Is Void Sync"
        Me.DataColumn50.ColumnName = "IsVoidSync"
        '
        'DataColumn51
        '
        Me.DataColumn51.Caption = "Term ID"
        Me.DataColumn51.ColumnName = "TermID"
        '
        'DataColumn52
        '
        Me.DataColumn52.Caption = "Job No"
        Me.DataColumn52.ColumnName = "JobNo"
        '
        'DataColumn53
        '
        Me.DataColumn53.Caption = "Delete Login"
        Me.DataColumn53.ColumnName = "DeleteLogin"
        '
        'DataColumn54
        '
        Me.DataColumn54.Caption = "Point 4"
        Me.DataColumn54.ColumnName = "Point4"
        Me.DataColumn54.DataType = GetType(Decimal)
        '
        'DataColumn55
        '
        Me.DataColumn55.Caption = "Void Login"
        Me.DataColumn55.ColumnName = "VoidLogin"
        '
        'DataColumn56
        '
        Me.DataColumn56.Caption = "Discount Login"
        Me.DataColumn56.ColumnName = "DiscountLogin"
        '
        'DataColumn57
        '
        Me.DataColumn57.Caption = "Item Discount"
        Me.DataColumn57.ColumnName = "ItemDiscount"
        Me.DataColumn57.DataType = GetType(Decimal)
        '
        'DataColumn58
        '
        Me.DataColumn58.Caption = "Net Amount"
        Me.DataColumn58.ColumnName = "NetAmount"
        Me.DataColumn58.DataType = GetType(Decimal)
        '
        'DataColumn59
        '
        Me.DataColumn59.Caption = "Point Collect"
        Me.DataColumn59.ColumnName = "PointCollect"
        Me.DataColumn59.DataType = GetType(Decimal)
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "Status"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "Pax"
        Me.DataColumn61.DataType = GetType(Integer)
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "Type"
        '
        'DataColumn63
        '
        Me.DataColumn63.Caption = "Receipt No"
        Me.DataColumn63.ColumnName = "ReceiptNo"
        '
        'DataColumn64
        '
        Me.DataColumn64.Caption = "Is Hold"
        Me.DataColumn64.ColumnName = "IsHold"
        '
        'DataColumn65
        '
        Me.DataColumn65.Caption = "Cent Balance"
        Me.DataColumn65.ColumnName = "CentBalance"
        Me.DataColumn65.DataType = GetType(Decimal)
        '
        'DataColumn66
        '
        Me.DataColumn66.Caption = "Is Printed"
        Me.DataColumn66.ColumnName = "IsPrinted"
        '
        'DataColumn67
        '
        Me.DataColumn67.Caption = "Table Original"
        Me.DataColumn67.ColumnName = "TableOriginal"
        '
        'DataColumn68
        '
        Me.DataColumn68.Caption = "Print Count"
        Me.DataColumn68.ColumnName = "PrintCount"
        Me.DataColumn68.DataType = GetType(Integer)
        '
        'DataColumn69
        '
        Me.DataColumn69.Caption = "Hold Print Count"
        Me.DataColumn69.ColumnName = "HoldPrintCount"
        Me.DataColumn69.DataType = GetType(Integer)
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "Entertainment"
        Me.DataColumn70.DataType = GetType(Decimal)
        '
        'DataColumn71
        '
        Me.DataColumn71.Caption = "Ref Hold Sales"
        Me.DataColumn71.ColumnName = "RefHoldSales"
        '
        'DataColumn72
        '
        Me.DataColumn72.Caption = "Refund Receipt No"
        Me.DataColumn72.ColumnName = "RefundReceiptNo"
        '
        'DataColumn73
        '
        Me.DataColumn73.Caption = "Table Section"
        Me.DataColumn73.ColumnName = "TableSection"
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "deposit"
        Me.DataColumn74.DataType = GetType(Decimal)
        '
        'DataColumn75
        '
        Me.DataColumn75.Caption = "Terminal Hold"
        Me.DataColumn75.ColumnName = "TerminalHold"
        '
        'DataColumn76
        '
        Me.DataColumn76.Caption = "Order Sequence"
        Me.DataColumn76.ColumnName = "OrderSeq"
        Me.DataColumn76.DataType = GetType(Integer)
        '
        'DataColumn77
        '
        Me.DataColumn77.Caption = "Is Export CSV"
        Me.DataColumn77.ColumnName = "IsExportCSV"
        '
        'DataColumn78
        '
        Me.DataColumn78.Caption = "Deposit Cash"
        Me.DataColumn78.ColumnName = "DepositCash"
        Me.DataColumn78.DataType = GetType(Decimal)
        '
        'DataColumn79
        '
        Me.DataColumn79.Caption = "Deposit Card"
        Me.DataColumn79.ColumnName = "DepositCard"
        Me.DataColumn79.DataType = GetType(Decimal)
        '
        'DataColumn80
        '
        Me.DataColumn80.Caption = "Deposit Other"
        Me.DataColumn80.ColumnName = "DepositOther"
        Me.DataColumn80.DataType = GetType(Decimal)
        '
        'DataColumn81
        '
        Me.DataColumn81.Caption = "Deposit No"
        Me.DataColumn81.ColumnName = "DepositNo"
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "ReSync"
        '
        'DataColumn83
        '
        Me.DataColumn83.Caption = "Is PDA Sync"
        Me.DataColumn83.ColumnName = "IsPDASync"
        '
        'DataColumn84
        '
        Me.DataColumn84.Caption = "Discount Code"
        Me.DataColumn84.ColumnName = "AcDiscountCode"
        '
        'DataColumn85
        '
        Me.DataColumn85.ColumnName = "Reason"
        '
        'DataColumn86
        '
        Me.DataColumn86.Caption = "FB Total"
        Me.DataColumn86.ColumnName = "FBTotal"
        Me.DataColumn86.DataType = GetType(Decimal)
        '
        'DataColumn87
        '
        Me.DataColumn87.Caption = "K Total"
        Me.DataColumn87.ColumnName = "KTotal"
        Me.DataColumn87.DataType = GetType(Decimal)
        '
        'DataColumn88
        '
        Me.DataColumn88.Caption = "Is Deposit Transaction"
        Me.DataColumn88.ColumnName = "IsDepositTransaction"
        '
        'DataColumn89
        '
        Me.DataColumn89.Caption = "Deposit Collection Date"
        Me.DataColumn89.ColumnName = "DepositCollectionDate"
        Me.DataColumn89.DataType = GetType(Date)
        '
        'DataColumn90
        '
        Me.DataColumn90.Caption = "Is Deposit Void"
        Me.DataColumn90.ColumnName = "IsDepositVoid"
        '
        'DataColumn91
        '
        Me.DataColumn91.Caption = "Deposit Remark"
        Me.DataColumn91.ColumnName = "DepositRemark"
        '
        'DataColumn92
        '
        Me.DataColumn92.Caption = "Is Deposit Refund"
        Me.DataColumn92.ColumnName = "IsDepositRefund"
        '
        'DataColumn93
        '
        Me.DataColumn93.Caption = "INCard No"
        Me.DataColumn93.ColumnName = "InCardNo"
        '
        'DataColumn94
        '
        Me.DataColumn94.Caption = "InCard Name"
        Me.DataColumn94.ColumnName = "InCardName"
        '
        'DataColumn95
        '
        Me.DataColumn95.Caption = "INCard Open Point Balance"
        Me.DataColumn95.ColumnName = "InCardOpenPointBalance"
        Me.DataColumn95.DataType = GetType(Integer)
        '
        'DataColumn96
        '
        Me.DataColumn96.Caption = "INCard Point Collect"
        Me.DataColumn96.ColumnName = "InCardPointCollect"
        Me.DataColumn96.DataType = GetType(Integer)
        '
        'DataColumn97
        '
        Me.DataColumn97.Caption = "INCard Point Balance"
        Me.DataColumn97.ColumnName = "InCardPointBalance"
        Me.DataColumn97.DataType = GetType(Integer)
        '
        'DataColumn98
        '
        Me.DataColumn98.Caption = "INCard Amount Available"
        Me.DataColumn98.ColumnName = "InCardAmountAvailable"
        Me.DataColumn98.DataType = GetType(Decimal)
        '
        'DataColumn99
        '
        Me.DataColumn99.Caption = "INCard SaleApproval No"
        Me.DataColumn99.ColumnName = "InCardSaleApprovalNo"
        '
        'DataColumn100
        '
        Me.DataColumn100.Caption = "INCard Redeem Approval No"
        Me.DataColumn100.ColumnName = "InCardRedeemApprovalNo"
        '
        'DataColumn101
        '
        Me.DataColumn101.Caption = "INCard Redeem Amount"
        Me.DataColumn101.ColumnName = "InCardRedeemAmount"
        Me.DataColumn101.DataType = GetType(Decimal)
        '
        'DataColumn102
        '
        Me.DataColumn102.Caption = "INCard Point Redeem"
        Me.DataColumn102.ColumnName = "InCardPointRedeem"
        Me.DataColumn102.DataType = GetType(Integer)
        '
        'DataColumn103
        '
        Me.DataColumn103.Caption = "Is GST Registered"
        Me.DataColumn103.ColumnName = "IsGSTReg"
        '
        'DataColumn104
        '
        Me.DataColumn104.Caption = "GST Amount"
        Me.DataColumn104.ColumnName = "fGSTAmt"
        Me.DataColumn104.DataType = GetType(Decimal)
        '
        'DataColumn105
        '
        Me.DataColumn105.Caption = "GST Amount Exclusive"
        Me.DataColumn105.ColumnName = "fGSTAmtExc"
        Me.DataColumn105.DataType = GetType(Decimal)
        '
        'DataColumn106
        '
        Me.DataColumn106.Caption = "Tax 1 GST Amount"
        Me.DataColumn106.ColumnName = "Tax1fGSTAmt"
        Me.DataColumn106.DataType = GetType(Decimal)
        '
        'DataColumn107
        '
        Me.DataColumn107.Caption = "Tax 1 With GST"
        Me.DataColumn107.ColumnName = "Tax1WGST"
        Me.DataColumn107.DataType = GetType(Decimal)
        '
        'DataColumn108
        '
        Me.DataColumn108.Caption = "Tax 1 Without GST"
        Me.DataColumn108.ColumnName = "Tax1WOGST"
        Me.DataColumn108.DataType = GetType(Decimal)
        '
        'DataColumn109
        '
        Me.DataColumn109.Caption = "GST Amount Deposit"
        Me.DataColumn109.ColumnName = "fGSTAmtDep"
        Me.DataColumn109.DataType = GetType(Decimal)
        '
        'DataColumn110
        '
        Me.DataColumn110.Caption = "Is Tax 1 Compound Tax"
        Me.DataColumn110.ColumnName = "IsTax1CompoundTax"
        '
        'DataColumn111
        '
        Me.DataColumn111.Caption = "Tax 1 GST Tax Code"
        Me.DataColumn111.ColumnName = "Tax1AcGstTaxCode"
        '
        'DataColumn112
        '
        Me.DataColumn112.Caption = "GST Rate"
        Me.DataColumn112.ColumnName = "fGstRate"
        Me.DataColumn112.DataType = GetType(Decimal)
        '
        'DataColumn113
        '
        Me.DataColumn113.Caption = "Is GST Full Tax Invoice"
        Me.DataColumn113.ColumnName = "IsGSTFullTaxInv"
        '
        'DataColumn114
        '
        Me.DataColumn114.Caption = "INCard Open Credit Balance"
        Me.DataColumn114.ColumnName = "InCardOpenCreditBalance"
        Me.DataColumn114.DataType = GetType(Decimal)
        '
        'DataColumn115
        '
        Me.DataColumn115.Caption = "Customer Name"
        Me.DataColumn115.ColumnName = "CustomerName"
        '
        'DataColumn116
        '
        Me.DataColumn116.AllowDBNull = False
        Me.DataColumn116.Caption = "Order Status"
        Me.DataColumn116.ColumnName = "OrderStatus"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(129, 84)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(77, 84)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        Me.btnKeyboard.Visible = False
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.btnKeyboard})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(1365, 87)
        Me.ToolStripMain.TabIndex = 5
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'ButtonStyleController
        '
        Me.ButtonStyleController.Appearance.BackColor = System.Drawing.Color.Gray
        Me.ButtonStyleController.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStyleController.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.Appearance.Options.UseBackColor = True
        Me.ButtonStyleController.Appearance.Options.UseFont = True
        Me.ButtonStyleController.Appearance.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonStyleController.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseFont = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonStyleController.AppearanceFocused.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceFocused.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseFont = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseForeColor = True
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'TimerDisplayDateTIm
        '
        Me.TimerDisplayDateTIm.Enabled = True
        Me.TimerDisplayDateTIm.Interval = 1000
        '
        'TimerRefresh
        '
        Me.TimerRefresh.Enabled = True
        Me.TimerRefresh.Interval = 1000
        '
        'TimerCheckSelectedRow
        '
        Me.TimerCheckSelectedRow.Enabled = True
        Me.TimerCheckSelectedRow.Interval = 1000
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.TableLayout_MainRoot)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 87)
        Me.MainPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1365, 708)
        Me.MainPanel.TabIndex = 16
        '
        'TableLayout_MainRoot
        '
        Me.TableLayout_MainRoot.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TableLayout_MainRoot.ColumnCount = 2
        Me.TableLayout_MainRoot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 94.94505!))
        Me.TableLayout_MainRoot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.054945!))
        Me.TableLayout_MainRoot.Controls.Add(Me.LayoutControl_UserForm, 0, 0)
        Me.TableLayout_MainRoot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout_MainRoot.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout_MainRoot.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TableLayout_MainRoot.Name = "TableLayout_MainRoot"
        Me.TableLayout_MainRoot.RowCount = 1
        Me.TableLayout_MainRoot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout_MainRoot.Size = New System.Drawing.Size(1365, 708)
        Me.TableLayout_MainRoot.TabIndex = 0
        '
        'LayoutControl_UserForm
        '
        Me.LayoutControl_UserForm.Controls.Add(Me.pnl_bottom)
        Me.LayoutControl_UserForm.Controls.Add(Me.lbl_StopCount)
        Me.LayoutControl_UserForm.Controls.Add(Me.btn_AddDestination)
        Me.LayoutControl_UserForm.Controls.Add(Me.FlowPanel_Stops)
        Me.LayoutControl_UserForm.Controls.Add(Me.rg_FleetTypeSelection)
        Me.LayoutControl_UserForm.Controls.Add(Me.btn_ChooseOrder)
        Me.LayoutControl_UserForm.Controls.Add(Me.dateEdit_ScheduleDeliveryDate)
        Me.LayoutControl_UserForm.Controls.Add(Me.chk_IsDeliveryNow)
        Me.LayoutControl_UserForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl_UserForm.Location = New System.Drawing.Point(4, 4)
        Me.LayoutControl_UserForm.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LayoutControl_UserForm.Name = "LayoutControl_UserForm"
        Me.LayoutControl_UserForm.Root = Me.LCG_AddtionalService
        Me.LayoutControl_UserForm.Size = New System.Drawing.Size(1288, 700)
        Me.LayoutControl_UserForm.TabIndex = 0
        Me.LayoutControl_UserForm.Text = "LayoutControl1"
        '
        'pnl_bottom
        '
        Me.pnl_bottom.Controls.Add(Me.LC_Cost)
        Me.pnl_bottom.Controls.Add(Me.GC_AddiontionalServices)
        Me.pnl_bottom.Location = New System.Drawing.Point(16, 535)
        Me.pnl_bottom.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pnl_bottom.Name = "pnl_bottom"
        Me.pnl_bottom.Size = New System.Drawing.Size(1256, 151)
        Me.pnl_bottom.TabIndex = 13
        '
        'LC_Cost
        '
        Me.LC_Cost.Controls.Add(Me.lbl_DeliveryCostDisplay)
        Me.LC_Cost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LC_Cost.Location = New System.Drawing.Point(800, 0)
        Me.LC_Cost.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LC_Cost.Name = "LC_Cost"
        Me.LC_Cost.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(1014, 228, 812, 500))
        Me.LC_Cost.Root = Me.z
        Me.LC_Cost.Size = New System.Drawing.Size(456, 151)
        Me.LC_Cost.TabIndex = 11
        Me.LC_Cost.Text = "LayoutControl1"
        '
        'lbl_DeliveryCostDisplay
        '
        Me.lbl_DeliveryCostDisplay.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_DeliveryCostDisplay.Appearance.Options.UseFont = True
        Me.lbl_DeliveryCostDisplay.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl_DeliveryCostDisplay.Location = New System.Drawing.Point(16, 14)
        Me.lbl_DeliveryCostDisplay.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.lbl_DeliveryCostDisplay.Name = "lbl_DeliveryCostDisplay"
        Me.lbl_DeliveryCostDisplay.Padding = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.lbl_DeliveryCostDisplay.Size = New System.Drawing.Size(424, 44)
        Me.lbl_DeliveryCostDisplay.StyleController = Me.LC_Cost
        Me.lbl_DeliveryCostDisplay.TabIndex = 9
        Me.lbl_DeliveryCostDisplay.Text = "Delivery Cost:"
        '
        'z
        '
        Me.z.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.z.GroupBordersVisible = False
        Me.z.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.lbl_DeliveryCost})
        Me.z.Name = "z"
        Me.z.Size = New System.Drawing.Size(456, 151)
        Me.z.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.lbl_DeliveryCostDisplay
        Me.LayoutControlItem4.FillControlToClientArea = False
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(0, 50)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(27, 50)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.OptionsTableLayoutItem.ColumnSpan = 2
        Me.LayoutControlItem4.Size = New System.Drawing.Size(430, 50)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        Me.LayoutControlItem4.TrimClientAreaToControl = False
        '
        'lbl_DeliveryCost
        '
        Me.lbl_DeliveryCost.AllowHotTrack = False
        Me.lbl_DeliveryCost.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_DeliveryCost.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.lbl_DeliveryCost.AppearanceItemCaption.ForeColor = System.Drawing.Color.Orange
        Me.lbl_DeliveryCost.AppearanceItemCaption.Options.UseFont = True
        Me.lbl_DeliveryCost.AppearanceItemCaption.Options.UseForeColor = True
        Me.lbl_DeliveryCost.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lbl_DeliveryCost.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl_DeliveryCost.Location = New System.Drawing.Point(0, 50)
        Me.lbl_DeliveryCost.Name = "lbl_DeliveryCost"
        Me.lbl_DeliveryCost.Size = New System.Drawing.Size(430, 77)
        Me.lbl_DeliveryCost.Text = "{0}"
        Me.lbl_DeliveryCost.TextSize = New System.Drawing.Size(44, 38)
        '
        'GC_AddiontionalServices
        '
        Me.GC_AddiontionalServices.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GC_AddiontionalServices.Appearance.Options.UseBackColor = True
        Me.GC_AddiontionalServices.AppearanceCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GC_AddiontionalServices.AppearanceCaption.Options.UseFont = True
        Me.GC_AddiontionalServices.Controls.Add(Me.FLP_SpecialRequest)
        Me.GC_AddiontionalServices.Dock = System.Windows.Forms.DockStyle.Left
        Me.GC_AddiontionalServices.Location = New System.Drawing.Point(0, 0)
        Me.GC_AddiontionalServices.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GC_AddiontionalServices.MinimumSize = New System.Drawing.Size(533, 139)
        Me.GC_AddiontionalServices.Name = "GC_AddiontionalServices"
        Me.GC_AddiontionalServices.Size = New System.Drawing.Size(800, 151)
        Me.GC_AddiontionalServices.TabIndex = 8
        Me.GC_AddiontionalServices.Text = "Additional Servies:"
        '
        'FLP_SpecialRequest
        '
        Me.FLP_SpecialRequest.AutoScroll = True
        Me.FLP_SpecialRequest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FLP_SpecialRequest.Location = New System.Drawing.Point(2, 28)
        Me.FLP_SpecialRequest.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FLP_SpecialRequest.Name = "FLP_SpecialRequest"
        Me.FLP_SpecialRequest.Size = New System.Drawing.Size(796, 121)
        Me.FLP_SpecialRequest.TabIndex = 0
        '
        'lbl_StopCount
        '
        Me.lbl_StopCount.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_StopCount.Appearance.Options.UseFont = True
        Me.lbl_StopCount.Appearance.Options.UseTextOptions = True
        Me.lbl_StopCount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbl_StopCount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lbl_StopCount.Location = New System.Drawing.Point(763, 256)
        Me.lbl_StopCount.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lbl_StopCount.Name = "lbl_StopCount"
        Me.lbl_StopCount.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lbl_StopCount.Size = New System.Drawing.Size(509, 51)
        Me.lbl_StopCount.StyleController = Me.LayoutControl_UserForm
        Me.lbl_StopCount.TabIndex = 7
        Me.lbl_StopCount.Text = "Stop Count: {0}"
        '
        'btn_AddDestination
        '
        Me.btn_AddDestination.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AddDestination.Location = New System.Drawing.Point(62, 259)
        Me.btn_AddDestination.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btn_AddDestination.Name = "btn_AddDestination"
        Me.btn_AddDestination.Size = New System.Drawing.Size(649, 45)
        Me.btn_AddDestination.TabIndex = 6
        Me.btn_AddDestination.Text = "Add Destination"
        Me.btn_AddDestination.UseVisualStyleBackColor = True
        '
        'FlowPanel_Stops
        '
        Me.FlowPanel_Stops.AutoScroll = True
        Me.FlowPanel_Stops.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlowPanel_Stops.Location = New System.Drawing.Point(16, 311)
        Me.FlowPanel_Stops.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FlowPanel_Stops.Name = "FlowPanel_Stops"
        Me.FlowPanel_Stops.Size = New System.Drawing.Size(1256, 220)
        Me.FlowPanel_Stops.TabIndex = 5
        '
        'rg_FleetTypeSelection
        '
        Me.rg_FleetTypeSelection.Location = New System.Drawing.Point(283, 102)
        Me.rg_FleetTypeSelection.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rg_FleetTypeSelection.Name = "rg_FleetTypeSelection"
        Me.rg_FleetTypeSelection.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rg_FleetTypeSelection.Properties.Appearance.Options.UseFont = True
        Me.rg_FleetTypeSelection.Properties.Columns = 2
        Me.rg_FleetTypeSelection.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Motorcycle", "Motorcycle"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Car", "Car"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Pickup", "Pickup (4x4)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Van", "Van"), New DevExpress.XtraEditors.Controls.RadioGroupItem("OneTonLorry", "1-Ton Lorry"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ThreeTonLorry", "3-Ton Lorry")})
        Me.rg_FleetTypeSelection.Size = New System.Drawing.Size(989, 123)
        Me.rg_FleetTypeSelection.StyleController = Me.LayoutControl_UserForm
        Me.rg_FleetTypeSelection.TabIndex = 4
        '
        'btn_ChooseOrder
        '
        Me.btn_ChooseOrder.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ChooseOrder.Location = New System.Drawing.Point(291, 12)
        Me.btn_ChooseOrder.Margin = New System.Windows.Forms.Padding(0)
        Me.btn_ChooseOrder.Name = "btn_ChooseOrder"
        Me.btn_ChooseOrder.Size = New System.Drawing.Size(444, 58)
        Me.btn_ChooseOrder.TabIndex = 6
        Me.btn_ChooseOrder.Text = "Choose Order"
        Me.btn_ChooseOrder.UseVisualStyleBackColor = True
        '
        'dateEdit_ScheduleDeliveryDate
        '
        Me.dateEdit_ScheduleDeliveryDate.EditValue = New Date(CType(0, Long))
        Me.dateEdit_ScheduleDeliveryDate.Location = New System.Drawing.Point(283, 72)
        Me.dateEdit_ScheduleDeliveryDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dateEdit_ScheduleDeliveryDate.Name = "dateEdit_ScheduleDeliveryDate"
        Me.dateEdit_ScheduleDeliveryDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateEdit_ScheduleDeliveryDate.Properties.Appearance.Options.UseFont = True
        Me.dateEdit_ScheduleDeliveryDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.EditFormat.FormatString = "dd/MM/yyyy hh:mm tt"
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.Mask.EditMask = "f"
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.dateEdit_ScheduleDeliveryDate.Properties.DisplayFormat.FormatString = "f"
        Me.dateEdit_ScheduleDeliveryDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dateEdit_ScheduleDeliveryDate.Properties.EditFormat.FormatString = "f"
        Me.dateEdit_ScheduleDeliveryDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dateEdit_ScheduleDeliveryDate.Properties.Mask.EditMask = "f"
        Me.dateEdit_ScheduleDeliveryDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dateEdit_ScheduleDeliveryDate.Properties.MinValue = New Date(2021, 6, 10, 18, 3, 52, 0)
        Me.dateEdit_ScheduleDeliveryDate.Properties.TimeEditWidth = 100
        Me.dateEdit_ScheduleDeliveryDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.dateEdit_ScheduleDeliveryDate.Size = New System.Drawing.Size(498, 26)
        Me.dateEdit_ScheduleDeliveryDate.StyleController = Me.LayoutControl_UserForm
        Me.dateEdit_ScheduleDeliveryDate.TabIndex = 11
        '
        'chk_IsDeliveryNow
        '
        Me.chk_IsDeliveryNow.EditValue = True
        Me.chk_IsDeliveryNow.Location = New System.Drawing.Point(787, 74)
        Me.chk_IsDeliveryNow.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chk_IsDeliveryNow.Name = "chk_IsDeliveryNow"
        Me.chk_IsDeliveryNow.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_IsDeliveryNow.Properties.Appearance.Options.UseFont = True
        Me.chk_IsDeliveryNow.Properties.Caption = "Delivery Now"
        Me.chk_IsDeliveryNow.Size = New System.Drawing.Size(485, 24)
        Me.chk_IsDeliveryNow.StyleController = Me.LayoutControl_UserForm
        Me.chk_IsDeliveryNow.TabIndex = 12
        '
        'LCG_AddtionalService
        '
        Me.LCG_AddtionalService.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.LCG_AddtionalService.AppearanceItemCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.LCG_AddtionalService.AppearanceItemCaption.Options.UseFont = True
        Me.LCG_AddtionalService.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCG_AddtionalService.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_AddtionalService.GroupBordersVisible = False
        Me.LCG_AddtionalService.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCI_FleetType, Me.SimpleLabelItem1, Me.LCI_FlowPanel_Stops, Me.LCI_ScheduleTime, Me.LayoutControlItem6, Me.lbl_OrderCount, Me.LayoutControlItem7, Me.LCI_ChooseOrder, Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.LCG_AddtionalService.Name = "Root"
        Me.LCG_AddtionalService.Size = New System.Drawing.Size(1288, 700)
        Me.LCG_AddtionalService.TextVisible = False
        '
        'LCI_FleetType
        '
        Me.LCI_FleetType.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LCI_FleetType.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCI_FleetType.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_FleetType.Control = Me.rg_FleetTypeSelection
        Me.LCI_FleetType.Location = New System.Drawing.Point(0, 88)
        Me.LCI_FleetType.Name = "LCI_FleetType"
        Me.LCI_FleetType.Size = New System.Drawing.Size(1262, 127)
        Me.LCI_FleetType.Text = "Step 3. Choose Transport:"
        Me.LCI_FleetType.TextSize = New System.Drawing.Size(251, 24)
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleLabelItem1.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.SimpleLabelItem1.AppearanceItemCaption.Options.UseFont = True
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 215)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(20, 1, 2, 2)
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(1262, 27)
        Me.SimpleLabelItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.SimpleLabelItem1.Text = "Step 4. Route: (Max 10 Stops)"
        Me.SimpleLabelItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(227, 23)
        '
        'LCI_FlowPanel_Stops
        '
        Me.LCI_FlowPanel_Stops.Control = Me.FlowPanel_Stops
        Me.LCI_FlowPanel_Stops.Location = New System.Drawing.Point(0, 297)
        Me.LCI_FlowPanel_Stops.MinSize = New System.Drawing.Size(104, 23)
        Me.LCI_FlowPanel_Stops.Name = "LCI_FlowPanel_Stops"
        Me.LCI_FlowPanel_Stops.Size = New System.Drawing.Size(1262, 224)
        Me.LCI_FlowPanel_Stops.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_FlowPanel_Stops.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_FlowPanel_Stops.TextVisible = False
        '
        'LCI_ScheduleTime
        '
        Me.LCI_ScheduleTime.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LCI_ScheduleTime.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCI_ScheduleTime.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_ScheduleTime.Control = Me.dateEdit_ScheduleDeliveryDate
        Me.LCI_ScheduleTime.Location = New System.Drawing.Point(0, 58)
        Me.LCI_ScheduleTime.Name = "LCI_ScheduleTime"
        Me.LCI_ScheduleTime.Size = New System.Drawing.Size(771, 30)
        Me.LCI_ScheduleTime.Text = "Step 2. Schedule Delivery Date"
        Me.LCI_ScheduleTime.TextSize = New System.Drawing.Size(251, 19)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.chk_IsDeliveryNow
        Me.LayoutControlItem6.Location = New System.Drawing.Point(771, 60)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(491, 28)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'lbl_OrderCount
        '
        Me.lbl_OrderCount.AllowHotTrack = False
        Me.lbl_OrderCount.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_OrderCount.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Underline
        Me.lbl_OrderCount.AppearanceItemCaption.Options.UseFont = True
        Me.lbl_OrderCount.Location = New System.Drawing.Point(771, 0)
        Me.lbl_OrderCount.MinSize = New System.Drawing.Size(233, 27)
        Me.lbl_OrderCount.Name = "lbl_OrderCount"
        Me.lbl_OrderCount.Size = New System.Drawing.Size(491, 60)
        Me.lbl_OrderCount.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lbl_OrderCount.Text = "Order Count: {0}"
        Me.lbl_OrderCount.TextSize = New System.Drawing.Size(251, 19)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.pnl_bottom
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 521)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(1262, 155)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LCI_ChooseOrder
        '
        Me.LCI_ChooseOrder.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_ChooseOrder.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCI_ChooseOrder.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_ChooseOrder.Control = Me.btn_ChooseOrder
        Me.LCI_ChooseOrder.CustomizationFormText = "LCI_ChooseOrder"
        Me.LCI_ChooseOrder.Location = New System.Drawing.Point(0, 0)
        Me.LCI_ChooseOrder.MinSize = New System.Drawing.Size(125, 25)
        Me.LCI_ChooseOrder.Name = "LCI_ChooseOrder"
        Me.LCI_ChooseOrder.Padding = New DevExpress.XtraLayout.Utils.Padding(49, 49, 0, 0)
        Me.LCI_ChooseOrder.Size = New System.Drawing.Size(771, 58)
        Me.LCI_ChooseOrder.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_ChooseOrder.Text = "Step 1. Choose Order"
        Me.LCI_ChooseOrder.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LCI_ChooseOrder.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCI_ChooseOrder.TextSize = New System.Drawing.Size(229, 0)
        Me.LCI_ChooseOrder.TextToControlDistance = 0
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btn_AddDestination
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 242)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(49, 49, 5, 5)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(747, 55)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.lbl_StopCount
        Me.LayoutControlItem2.Location = New System.Drawing.Point(747, 242)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(119, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(515, 55)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'AcCSDCheckTableAdapter1
        '
        Me.AcCSDCheckTableAdapter1.ClearBeforeFill = True
        '
        'btn_Pricebreakdown
        '
        Me.btn_Pricebreakdown.ForeColor = System.Drawing.Color.Black
        Me.btn_Pricebreakdown.Image = Global.TouchFNB.My.Resources.Resources.icons8_transaction_48_orange
        Me.btn_Pricebreakdown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Pricebreakdown.Name = "btn_Pricebreakdown"
        Me.btn_Pricebreakdown.Size = New System.Drawing.Size(227, 72)
        Me.btn_Pricebreakdown.Text = "View Price Breakdown"
        Me.btn_Pricebreakdown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Pricebreakdown.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btn_Pricebreakdown.ToolTipText = "View Lalamove Delivery Price Breakdown"
        '
        'frmLalamoveNewDeliveryOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1365, 884)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.lblDateTime)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.plBottom)
        Me.Controls.Add(Me.ToolStripMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmLalamoveNewDeliveryOrder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "New delivery order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.plBottom.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStripWait.ResumeLayout(False)
        Me.ToolStripWait.PerformLayout()
        CType(Me.bsOnlineStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOnlineOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.TableLayout_MainRoot.ResumeLayout(False)
        CType(Me.LayoutControl_UserForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl_UserForm.ResumeLayout(False)
        Me.pnl_bottom.ResumeLayout(False)
        CType(Me.LC_Cost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LC_Cost.ResumeLayout(False)
        CType(Me.z, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_DeliveryCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC_AddiontionalServices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC_AddiontionalServices.ResumeLayout(False)
        CType(Me.rg_FleetTypeSelection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_IsDeliveryNow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_AddtionalService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_FleetType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_FlowPanel_Stops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_ScheduleTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_OrderCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_ChooseOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
