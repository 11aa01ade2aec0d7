<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLalamoveDeliveryOrderDetail
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.plBottom = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStripWait = New System.Windows.Forms.ToolStrip()
        Me.btnUpdateOrderDetail = New System.Windows.Forms.ToolStripButton()
        Me.btn_CancelOrder = New System.Windows.Forms.ToolStripButton()
        Me.btn_ReorderDelivery = New System.Windows.Forms.ToolStripButton()
        Me.btn_ChangeDriver = New System.Windows.Forms.ToolStripButton()
        Me.btn_Pricebreakdown = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripWaitbottom = New System.Windows.Forms.ToolStrip()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.pnl_FillContent = New System.Windows.Forms.Panel()
        Me.LC_GridDocNo = New DevExpress.XtraLayout.LayoutControl()
        Me.GC_DocNo = New DevExpress.XtraGrid.GridControl()
        Me.BS_OrderM_DocNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.LalamoveDS = New TouchFNB.LalamoveDataSet()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStopIndex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryInfoToContactNumber1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryInfoToContactName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GC_DeliveryOrderD = New DevExpress.XtraGrid.GridControl()
        Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BS_OrderDeliveryM = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAcLalamoveDeliveryOrderMID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryInfoToStopIndex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPODStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStopLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStopLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStopAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStopCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryInfoToContactName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryInfoToContactNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LCG_RightPanel = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_Stops = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_DocumentNo = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.pnl_topDetail = New System.Windows.Forms.Panel()
        Me.LayoutControl_UserForm = New DevExpress.XtraLayout.LayoutControl()
        Me.btn_CopyLink = New DevExpress.XtraEditors.SimpleButton()
        Me.txt_LalamoveID = New DevExpress.XtraEditors.TextEdit()
        Me.dateEdit_ScheduleDeliveryDate = New DevExpress.XtraEditors.DateEdit()
        Me.txt_ServiceType = New DevExpress.XtraEditors.TextEdit()
        Me.txt_DriverID = New DevExpress.XtraEditors.TextEdit()
        Me.txt_OrderStatus = New DevExpress.XtraEditors.TextEdit()
        Me.txt_ShareLink = New DevExpress.XtraEditors.TextEdit()
        Me.te_DriverName = New DevExpress.XtraEditors.TextEdit()
        Me.BS_Driver = New System.Windows.Forms.BindingSource(Me.components)
        Me.te_DriverVehicleNo = New DevExpress.XtraEditors.TextEdit()
        Me.te_DriverVehicleNo1 = New DevExpress.XtraEditors.TextEdit()
        Me.LCG_AddtionalService = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCI_ScheduleTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_LalamoveID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_LalamoveID1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_OrderStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_DriverID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_OrderStatus1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.pnl_BottomDetail = New System.Windows.Forms.Panel()
        Me.LC_Cost = New DevExpress.XtraLayout.LayoutControl()
        Me.lbl_DeliveryCost = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_DeliveryCostDisplay = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GC_AddiontionalServices = New DevExpress.XtraEditors.GroupControl()
        Me.FLP_SpecialRequest = New System.Windows.Forms.FlowLayoutPanel()
        Me.AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LalamoveDS_AcLalamoveDeliveryOrderMTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter()
        Me.LalamoveDS_AcLalamoveDeliveryOrderDTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter()
        Me.Acvw_AcLalamoveDODocumentNoTableAdapter1 = New TouchFNB.LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter()
        Me.AcLalamoveDriverTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.AcLalamoveDriverTableAdapter()
        Me.FrmLalamoveOrderDetail_DocNoTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.frmLalamoveOrderDetail_DocNoTableAdapter()
        Me.plBottom.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStripWait.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.pnl_FillContent.SuspendLayout()
        CType(Me.LC_GridDocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LC_GridDocNo.SuspendLayout()
        CType(Me.GC_DocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_OrderM_DocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC_DeliveryOrderD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_OrderDeliveryM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_RightPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_Stops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_DocumentNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_topDetail.SuspendLayout()
        CType(Me.LayoutControl_UserForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl_UserForm.SuspendLayout()
        CType(Me.txt_LalamoveID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ServiceType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DriverID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_OrderStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_ShareLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.te_DriverName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_Driver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.te_DriverVehicleNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.te_DriverVehicleNo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_AddtionalService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_ScheduleTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_LalamoveID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_LalamoveID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_OrderStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_OrderStatus1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_BottomDetail.SuspendLayout()
        CType(Me.LC_Cost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LC_Cost.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC_AddiontionalServices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC_AddiontionalServices.SuspendLayout()
        CType(Me.AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'plBottom
        '
        Me.plBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plBottom.Controls.Add(Me.Panel2)
        Me.plBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plBottom.Location = New System.Drawing.Point(0, 795)
        Me.plBottom.Margin = New System.Windows.Forms.Padding(4)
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
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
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
        Me.ToolStripWait.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnUpdateOrderDetail, Me.btn_CancelOrder, Me.btn_ChangeDriver, Me.btn_ReorderDelivery, Me.btn_Pricebreakdown})
        Me.ToolStripWait.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripWait.Location = New System.Drawing.Point(0, 729)
        Me.ToolStripWait.Name = "ToolStripWait"
        Me.ToolStripWait.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWait.Size = New System.Drawing.Size(1365, 75)
        Me.ToolStripWait.TabIndex = 0
        Me.ToolStripWait.Text = "ToolStrip1"
        '
        'btnUpdateOrderDetail
        '
        Me.btnUpdateOrderDetail.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateOrderDetail.Image = My.Resources.Resources.icons8_refresh_80
        Me.btnUpdateOrderDetail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUpdateOrderDetail.Name = "btnUpdateOrderDetail"
        Me.btnUpdateOrderDetail.Size = New System.Drawing.Size(130, 72)
        Me.btnUpdateOrderDetail.Text = "Update"
        Me.btnUpdateOrderDetail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdateOrderDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'btn_CancelOrder
        '
        Me.btn_CancelOrder.ForeColor = System.Drawing.Color.Black
        Me.btn_CancelOrder.Image = My.Resources.Resources.icons8_delete_80
        Me.btn_CancelOrder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_CancelOrder.Name = "btn_CancelOrder"
        Me.btn_CancelOrder.Size = New System.Drawing.Size(167, 72)
        Me.btn_CancelOrder.Text = "Cancel Order"
        Me.btn_CancelOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_CancelOrder.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btn_CancelOrder.ToolTipText = "Cancel order"
        '
        'btn_ReorderDelivery
        '
        Me.btn_ReorderDelivery.ForeColor = System.Drawing.Color.Black
        Me.btn_ReorderDelivery.Image = My.Resources.Resources.icons8_supplier_orange_90
        Me.btn_ReorderDelivery.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_ReorderDelivery.Name = "btn_ReorderDelivery"
        Me.btn_ReorderDelivery.Size = New System.Drawing.Size(134, 72)
        Me.btn_ReorderDelivery.Text = "Reorder"
        Me.btn_ReorderDelivery.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_ReorderDelivery.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btn_ReorderDelivery.Visible = False
        '
        'btn_ChangeDriver
        '
        Me.btn_ChangeDriver.ForeColor = System.Drawing.Color.Black
        Me.btn_ChangeDriver.Image = My.Resources.Resources.icons8_refresh_80
        Me.btn_ChangeDriver.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_ChangeDriver.Name = "btn_ChangeDriver"
        Me.btn_ChangeDriver.Size = New System.Drawing.Size(175, 72)
        Me.btn_ChangeDriver.Text = "Change Driver"
        Me.btn_ChangeDriver.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_ChangeDriver.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'btn_Pricebreakdown
        '
        Me.btn_Pricebreakdown.ForeColor = System.Drawing.Color.Black
        Me.btn_Pricebreakdown.Image = My.Resources.Resources.icons8_transaction_48_orange
        Me.btn_Pricebreakdown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Pricebreakdown.Name = "btn_Pricebreakdown"
        Me.btn_Pricebreakdown.Size = New System.Drawing.Size(227, 72)
        Me.btn_Pricebreakdown.Text = "View Price Breakdown"
        Me.btn_Pricebreakdown.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Pricebreakdown.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btn_Pricebreakdown.ToolTipText = "View Lalamove Delivery Price Breakdown"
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
        Me.Label4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(35, 11)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(628, 46)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Lalamove Delivery Order Details"
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(37, 59)
        Me.lblDateTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(349, 22)
        Me.lblDateTime.TabIndex = 15
        Me.lblDateTime.Text = "19/12/2007 11:12:00PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDateTime.Visible = False
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.iconclose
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
        Me.ToolStripMain.BackColor = System.Drawing.Color.Transparent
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
        'MainPanel
        '
        Me.MainPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.MainPanel.Controls.Add(Me.pnl_FillContent)
        Me.MainPanel.Controls.Add(Me.pnl_topDetail)
        Me.MainPanel.Controls.Add(Me.pnl_BottomDetail)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 87)
        Me.MainPanel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1365, 708)
        Me.MainPanel.TabIndex = 16
        '
        'pnl_FillContent
        '
        Me.pnl_FillContent.BackColor = System.Drawing.Color.White
        Me.pnl_FillContent.Controls.Add(Me.LC_GridDocNo)
        Me.pnl_FillContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_FillContent.Location = New System.Drawing.Point(0, 266)
        Me.pnl_FillContent.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pnl_FillContent.Name = "pnl_FillContent"
        Me.pnl_FillContent.Size = New System.Drawing.Size(1365, 302)
        Me.pnl_FillContent.TabIndex = 14
        '
        'LC_GridDocNo
        '
        Me.LC_GridDocNo.Controls.Add(Me.GC_DocNo)
        Me.LC_GridDocNo.Controls.Add(Me.GC_DeliveryOrderD)
        Me.LC_GridDocNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LC_GridDocNo.Location = New System.Drawing.Point(0, 0)
        Me.LC_GridDocNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LC_GridDocNo.Name = "LC_GridDocNo"
        Me.LC_GridDocNo.Root = Me.LCG_RightPanel
        Me.LC_GridDocNo.Size = New System.Drawing.Size(1365, 302)
        Me.LC_GridDocNo.TabIndex = 2
        Me.LC_GridDocNo.Text = "LC_GridDocNo"
        '
        'GC_DocNo
        '
        Me.GC_DocNo.DataSource = Me.BS_OrderM_DocNo
        Me.GC_DocNo.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GC_DocNo.Location = New System.Drawing.Point(12, 202)
        Me.GC_DocNo.MainView = Me.GridView2
        Me.GC_DocNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GC_DocNo.Name = "GC_DocNo"
        Me.GC_DocNo.Size = New System.Drawing.Size(1341, 88)
        Me.GC_DocNo.TabIndex = 5
        Me.GC_DocNo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'BS_OrderM_DocNo
        '
        Me.BS_OrderM_DocNo.DataMember = "frmLalamoveOrderDetail_DocNo"
        Me.BS_OrderM_DocNo.DataSource = Me.LalamoveDS
        '
        'LalamoveDS
        '
        Me.LalamoveDS.DataSetName = "LalamoveDataSet"
        Me.LalamoveDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colStopIndex, Me.colDeliveryInfoToContactNumber1, Me.colDeliveryInfoToContactName1})
        Me.GridView2.FixedLineWidth = 1
        Me.GridView2.GridControl = Me.GC_DocNo
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.MinWidth = 27
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 1
        Me.colDocumentNo.Width = 495
        '
        'colStopIndex
        '
        Me.colStopIndex.Caption = "No."
        Me.colStopIndex.FieldName = "StopIndex"
        Me.colStopIndex.MinWidth = 27
        Me.colStopIndex.Name = "colStopIndex"
        Me.colStopIndex.Visible = True
        Me.colStopIndex.VisibleIndex = 0
        Me.colStopIndex.Width = 68
        '
        'colDeliveryInfoToContactNumber1
        '
        Me.colDeliveryInfoToContactNumber1.Caption = "Contact No."
        Me.colDeliveryInfoToContactNumber1.FieldName = "DeliveryInfoToContactNumber"
        Me.colDeliveryInfoToContactNumber1.MinWidth = 27
        Me.colDeliveryInfoToContactNumber1.Name = "colDeliveryInfoToContactNumber1"
        Me.colDeliveryInfoToContactNumber1.Visible = True
        Me.colDeliveryInfoToContactNumber1.VisibleIndex = 3
        Me.colDeliveryInfoToContactNumber1.Width = 504
        '
        'colDeliveryInfoToContactName1
        '
        Me.colDeliveryInfoToContactName1.Caption = "Contact Name"
        Me.colDeliveryInfoToContactName1.FieldName = "DeliveryInfoToContactName"
        Me.colDeliveryInfoToContactName1.MinWidth = 27
        Me.colDeliveryInfoToContactName1.Name = "colDeliveryInfoToContactName1"
        Me.colDeliveryInfoToContactName1.Visible = True
        Me.colDeliveryInfoToContactName1.VisibleIndex = 2
        Me.colDeliveryInfoToContactName1.Width = 507
        '
        'GC_DeliveryOrderD
        '
        Me.GC_DeliveryOrderD.DataSource = Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource
        Me.GC_DeliveryOrderD.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GC_DeliveryOrderD.Location = New System.Drawing.Point(12, 43)
        Me.GC_DeliveryOrderD.MainView = Me.GridView1
        Me.GC_DeliveryOrderD.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GC_DeliveryOrderD.Name = "GC_DeliveryOrderD"
        Me.GC_DeliveryOrderD.Size = New System.Drawing.Size(1341, 124)
        Me.GC_DeliveryOrderD.TabIndex = 4
        Me.GC_DeliveryOrderD.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BS_OrderM_AcLalamoveDeliveryOrderDBindingSource
        '
        Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource.DataMember = "AcvwLalmoveDeliveryOrderM_AcLalamoveDeliveryOrderD"
        Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource.DataSource = Me.BS_OrderDeliveryM
        '
        'BS_OrderDeliveryM
        '
        Me.BS_OrderDeliveryM.DataMember = "AcvwLalmoveDeliveryOrderM"
        Me.BS_OrderDeliveryM.DataSource = Me.LalamoveDS
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 15.0!)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAcLalamoveDeliveryOrderMID, Me.colDeliveryInfoToStopIndex, Me.colPODStatus, Me.colStopLongitude, Me.colStopLatitude, Me.colStopAddress, Me.colStopCountry, Me.colDeliveryInfoToContactName, Me.colDeliveryInfoToContactNumber, Me.colRemark})
        Me.GridView1.GridControl = Me.GC_DeliveryOrderD
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colAcLalamoveDeliveryOrderMID
        '
        Me.colAcLalamoveDeliveryOrderMID.FieldName = "AcLalamoveDeliveryOrderMID"
        Me.colAcLalamoveDeliveryOrderMID.Name = "colAcLalamoveDeliveryOrderMID"
        Me.colAcLalamoveDeliveryOrderMID.Width = 225
        '
        'colDeliveryInfoToStopIndex
        '
        Me.colDeliveryInfoToStopIndex.Caption = "No."
        Me.colDeliveryInfoToStopIndex.FieldName = "DeliveryInfoToStopIndex"
        Me.colDeliveryInfoToStopIndex.Name = "colDeliveryInfoToStopIndex"
        Me.colDeliveryInfoToStopIndex.Visible = True
        Me.colDeliveryInfoToStopIndex.VisibleIndex = 0
        Me.colDeliveryInfoToStopIndex.Width = 73
        '
        'colPODStatus
        '
        Me.colPODStatus.Caption = "Proof Of Delivery Status"
        Me.colPODStatus.FieldName = "PODStatus"
        Me.colPODStatus.Name = "colPODStatus"
        Me.colPODStatus.Width = 65
        '
        'colStopLongitude
        '
        Me.colStopLongitude.FieldName = "StopLongitude"
        Me.colStopLongitude.Name = "colStopLongitude"
        '
        'colStopLatitude
        '
        Me.colStopLatitude.FieldName = "StopLatitude"
        Me.colStopLatitude.Name = "colStopLatitude"
        '
        'colStopAddress
        '
        Me.colStopAddress.Caption = "Address"
        Me.colStopAddress.FieldName = "StopAddress"
        Me.colStopAddress.Name = "colStopAddress"
        Me.colStopAddress.Visible = True
        Me.colStopAddress.VisibleIndex = 1
        Me.colStopAddress.Width = 991
        '
        'colStopCountry
        '
        Me.colStopCountry.FieldName = "StopCountry"
        Me.colStopCountry.Name = "colStopCountry"
        '
        'colDeliveryInfoToContactName
        '
        Me.colDeliveryInfoToContactName.FieldName = "DeliveryInfoToContactName"
        Me.colDeliveryInfoToContactName.Name = "colDeliveryInfoToContactName"
        Me.colDeliveryInfoToContactName.Width = 295
        '
        'colDeliveryInfoToContactNumber
        '
        Me.colDeliveryInfoToContactNumber.FieldName = "DeliveryInfoToContactNumber"
        Me.colDeliveryInfoToContactNumber.Name = "colDeliveryInfoToContactNumber"
        Me.colDeliveryInfoToContactNumber.Width = 272
        '
        'colRemark
        '
        Me.colRemark.Caption = "Remark"
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Visible = True
        Me.colRemark.VisibleIndex = 2
        Me.colRemark.Width = 485
        '
        'LCG_RightPanel
        '
        Me.LCG_RightPanel.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.LCG_RightPanel.AppearanceItemCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.LCG_RightPanel.AppearanceItemCaption.Options.UseFont = True
        Me.LCG_RightPanel.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCG_RightPanel.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_RightPanel.GroupBordersVisible = False
        Me.LCG_RightPanel.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.lbl_Stops, Me.LayoutControlItem6, Me.lbl_DocumentNo})
        Me.LCG_RightPanel.Name = "Root"
        Me.LCG_RightPanel.OptionsItemText.TextToControlDistance = 4
        Me.LCG_RightPanel.Size = New System.Drawing.Size(1365, 302)
        Me.LCG_RightPanel.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.GC_DeliveryOrderD
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 31)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(1345, 128)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'lbl_Stops
        '
        Me.lbl_Stops.AllowHotTrack = False
        Me.lbl_Stops.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Stops.Name = "lbl_Stops"
        Me.lbl_Stops.Size = New System.Drawing.Size(1345, 31)
        Me.lbl_Stops.Text = "Delivery Stops:"
        Me.lbl_Stops.TextSize = New System.Drawing.Size(282, 27)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.GC_DocNo
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 190)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(1345, 92)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'lbl_DocumentNo
        '
        Me.lbl_DocumentNo.AllowHotTrack = False
        Me.lbl_DocumentNo.CustomizationFormText = "Document No in Delivery:"
        Me.lbl_DocumentNo.Location = New System.Drawing.Point(0, 159)
        Me.lbl_DocumentNo.Name = "lbl_DocumentNo"
        Me.lbl_DocumentNo.Size = New System.Drawing.Size(1345, 31)
        Me.lbl_DocumentNo.Text = "Document No in Delivery:"
        Me.lbl_DocumentNo.TextSize = New System.Drawing.Size(282, 27)
        '
        'pnl_topDetail
        '
        Me.pnl_topDetail.BackColor = System.Drawing.Color.White
        Me.pnl_topDetail.Controls.Add(Me.LayoutControl_UserForm)
        Me.pnl_topDetail.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_topDetail.Location = New System.Drawing.Point(0, 0)
        Me.pnl_topDetail.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pnl_topDetail.Name = "pnl_topDetail"
        Me.pnl_topDetail.Size = New System.Drawing.Size(1365, 266)
        Me.pnl_topDetail.TabIndex = 1
        '
        'LayoutControl_UserForm
        '
        Me.LayoutControl_UserForm.Controls.Add(Me.btn_CopyLink)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_LalamoveID)
        Me.LayoutControl_UserForm.Controls.Add(Me.dateEdit_ScheduleDeliveryDate)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_ServiceType)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_DriverID)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_OrderStatus)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_ShareLink)
        Me.LayoutControl_UserForm.Controls.Add(Me.te_DriverName)
        Me.LayoutControl_UserForm.Controls.Add(Me.te_DriverVehicleNo)
        Me.LayoutControl_UserForm.Controls.Add(Me.te_DriverVehicleNo1)
        Me.LayoutControl_UserForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl_UserForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LayoutControl_UserForm.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl_UserForm.Margin = New System.Windows.Forms.Padding(4)
        Me.LayoutControl_UserForm.Name = "LayoutControl_UserForm"
        Me.LayoutControl_UserForm.Root = Me.LCG_AddtionalService
        Me.LayoutControl_UserForm.Size = New System.Drawing.Size(1365, 266)
        Me.LayoutControl_UserForm.TabIndex = 0
        Me.LayoutControl_UserForm.Text = "LayoutControl1"
        '
        'btn_CopyLink
        '
        Me.btn_CopyLink.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.btn_CopyLink.Appearance.Options.UseFont = True
        Me.btn_CopyLink.Location = New System.Drawing.Point(1096, 210)
        Me.btn_CopyLink.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_CopyLink.Name = "btn_CopyLink"
        Me.btn_CopyLink.Size = New System.Drawing.Size(258, 31)
        Me.btn_CopyLink.StyleController = Me.LayoutControl_UserForm
        Me.btn_CopyLink.TabIndex = 16
        Me.btn_CopyLink.Text = "Copy Link"
        '
        'txt_LalamoveID
        '
        Me.txt_LalamoveID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "AcLalamoveDeliveryOrderMID", True))
        Me.txt_LalamoveID.Location = New System.Drawing.Point(241, 25)
        Me.txt_LalamoveID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_LalamoveID.Name = "txt_LalamoveID"
        Me.txt_LalamoveID.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.txt_LalamoveID.Properties.Appearance.Options.UseFont = True
        Me.txt_LalamoveID.Properties.ReadOnly = True
        Me.txt_LalamoveID.Size = New System.Drawing.Size(440, 32)
        Me.txt_LalamoveID.StyleController = Me.LayoutControl_UserForm
        Me.txt_LalamoveID.TabIndex = 14
        '
        'dateEdit_ScheduleDeliveryDate
        '
        Me.dateEdit_ScheduleDeliveryDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "ScheduleAt", True))
        Me.dateEdit_ScheduleDeliveryDate.EditValue = New Date(CType(0, Long))
        Me.dateEdit_ScheduleDeliveryDate.Location = New System.Drawing.Point(241, 120)
        Me.dateEdit_ScheduleDeliveryDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dateEdit_ScheduleDeliveryDate.Name = "dateEdit_ScheduleDeliveryDate"
        Me.dateEdit_ScheduleDeliveryDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.dateEdit_ScheduleDeliveryDate.Properties.Appearance.Options.UseFont = True
        Me.dateEdit_ScheduleDeliveryDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[True]
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.EditFormat.FormatString = "dd/MM/yyyy hh:mm tt"
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.MaskSettings.Set("mask", "f")
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
        Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.dateEdit_ScheduleDeliveryDate.Properties.DisplayFormat.FormatString = "f"
        Me.dateEdit_ScheduleDeliveryDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dateEdit_ScheduleDeliveryDate.Properties.EditFormat.FormatString = "f"
        Me.dateEdit_ScheduleDeliveryDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dateEdit_ScheduleDeliveryDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dateEdit_ScheduleDeliveryDate.Properties.MaskSettings.Set("mask", "f")
        Me.dateEdit_ScheduleDeliveryDate.Properties.MinValue = New Date(2021, 6, 10, 18, 3, 52, 0)
        Me.dateEdit_ScheduleDeliveryDate.Properties.ReadOnly = True
        Me.dateEdit_ScheduleDeliveryDate.Properties.TimeEditWidth = 100
        Me.dateEdit_ScheduleDeliveryDate.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.dateEdit_ScheduleDeliveryDate.Size = New System.Drawing.Size(440, 32)
        Me.dateEdit_ScheduleDeliveryDate.StyleController = Me.LayoutControl_UserForm
        Me.dateEdit_ScheduleDeliveryDate.TabIndex = 11
        '
        'txt_ServiceType
        '
        Me.txt_ServiceType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "ServiceType", True))
        Me.txt_ServiceType.Location = New System.Drawing.Point(241, 71)
        Me.txt_ServiceType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_ServiceType.Name = "txt_ServiceType"
        Me.txt_ServiceType.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.txt_ServiceType.Properties.Appearance.Options.UseFont = True
        Me.txt_ServiceType.Properties.ReadOnly = True
        Me.txt_ServiceType.Size = New System.Drawing.Size(440, 32)
        Me.txt_ServiceType.StyleController = Me.LayoutControl_UserForm
        Me.txt_ServiceType.TabIndex = 14
        '
        'txt_DriverID
        '
        Me.txt_DriverID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "DriverId", True))
        Me.txt_DriverID.Location = New System.Drawing.Point(913, 25)
        Me.txt_DriverID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_DriverID.Name = "txt_DriverID"
        Me.txt_DriverID.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.txt_DriverID.Properties.Appearance.Options.UseFont = True
        Me.txt_DriverID.Properties.ReadOnly = True
        Me.txt_DriverID.Size = New System.Drawing.Size(441, 32)
        Me.txt_DriverID.StyleController = Me.LayoutControl_UserForm
        Me.txt_DriverID.TabIndex = 14
        '
        'txt_OrderStatus
        '
        Me.txt_OrderStatus.Location = New System.Drawing.Point(241, 166)
        Me.txt_OrderStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_OrderStatus.Name = "txt_OrderStatus"
        Me.txt_OrderStatus.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.txt_OrderStatus.Properties.Appearance.Options.UseFont = True
        Me.txt_OrderStatus.Properties.ReadOnly = True
        Me.txt_OrderStatus.Size = New System.Drawing.Size(440, 32)
        Me.txt_OrderStatus.StyleController = Me.LayoutControl_UserForm
        Me.txt_OrderStatus.TabIndex = 14
        '
        'txt_ShareLink
        '
        Me.txt_ShareLink.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "ShareLink", True))
        Me.txt_ShareLink.Location = New System.Drawing.Point(241, 213)
        Me.txt_ShareLink.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.txt_ShareLink.Name = "txt_ShareLink"
        Me.txt_ShareLink.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.txt_ShareLink.Properties.Appearance.Options.UseFont = True
        Me.txt_ShareLink.Properties.ReadOnly = True
        Me.txt_ShareLink.Size = New System.Drawing.Size(853, 32)
        Me.txt_ShareLink.StyleController = Me.LayoutControl_UserForm
        Me.txt_ShareLink.TabIndex = 14
        '
        'te_DriverName
        '
        Me.te_DriverName.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_Driver, "DriverName", True))
        Me.te_DriverName.Location = New System.Drawing.Point(913, 71)
        Me.te_DriverName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.te_DriverName.Name = "te_DriverName"
        Me.te_DriverName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.te_DriverName.Properties.Appearance.Options.UseFont = True
        Me.te_DriverName.Properties.ReadOnly = True
        Me.te_DriverName.Size = New System.Drawing.Size(441, 32)
        Me.te_DriverName.StyleController = Me.LayoutControl_UserForm
        Me.te_DriverName.TabIndex = 17
        '
        'BS_Driver
        '
        Me.BS_Driver.DataMember = "AcLalamoveDriver"
        Me.BS_Driver.DataSource = Me.LalamoveDS
        '
        'te_DriverVehicleNo
        '
        Me.te_DriverVehicleNo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_Driver, "VehiclePlateNo", True))
        Me.te_DriverVehicleNo.Location = New System.Drawing.Point(913, 120)
        Me.te_DriverVehicleNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.te_DriverVehicleNo.Name = "te_DriverVehicleNo"
        Me.te_DriverVehicleNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.te_DriverVehicleNo.Properties.Appearance.Options.UseFont = True
        Me.te_DriverVehicleNo.Properties.ReadOnly = True
        Me.te_DriverVehicleNo.Size = New System.Drawing.Size(441, 32)
        Me.te_DriverVehicleNo.StyleController = Me.LayoutControl_UserForm
        Me.te_DriverVehicleNo.TabIndex = 17
        '
        'te_DriverVehicleNo1
        '
        Me.te_DriverVehicleNo1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_Driver, "DriverPhone", True))
        Me.te_DriverVehicleNo1.Location = New System.Drawing.Point(913, 166)
        Me.te_DriverVehicleNo1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.te_DriverVehicleNo1.Name = "te_DriverVehicleNo1"
        Me.te_DriverVehicleNo1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.te_DriverVehicleNo1.Properties.Appearance.Options.UseFont = True
        Me.te_DriverVehicleNo1.Properties.ReadOnly = True
        Me.te_DriverVehicleNo1.Size = New System.Drawing.Size(441, 32)
        Me.te_DriverVehicleNo1.StyleController = Me.LayoutControl_UserForm
        Me.te_DriverVehicleNo1.TabIndex = 17
        '
        'LCG_AddtionalService
        '
        Me.LCG_AddtionalService.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LCG_AddtionalService.AppearanceItemCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.LCG_AddtionalService.AppearanceItemCaption.Options.UseFont = True
        Me.LCG_AddtionalService.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCG_AddtionalService.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_AddtionalService.GroupBordersVisible = False
        Me.LCG_AddtionalService.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCI_ScheduleTime, Me.LCI_LalamoveID, Me.LCI_LalamoveID1, Me.LCI_OrderStatus, Me.LCI_DriverID, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LCI_OrderStatus1, Me.LayoutControlItem1, Me.LayoutControlItem7})
        Me.LCG_AddtionalService.Name = "Root"
        Me.LCG_AddtionalService.Size = New System.Drawing.Size(1365, 266)
        Me.LCG_AddtionalService.TextVisible = False
        '
        'LCI_ScheduleTime
        '
        Me.LCI_ScheduleTime.Control = Me.dateEdit_ScheduleDeliveryDate
        Me.LCI_ScheduleTime.Location = New System.Drawing.Point(0, 95)
        Me.LCI_ScheduleTime.Name = "LCI_ScheduleTime"
        Me.LCI_ScheduleTime.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 15, 2)
        Me.LCI_ScheduleTime.Size = New System.Drawing.Size(672, 49)
        Me.LCI_ScheduleTime.Text = "Schedule Delivery Date"
        Me.LCI_ScheduleTime.TextSize = New System.Drawing.Size(218, 24)
        '
        'LCI_LalamoveID
        '
        Me.LCI_LalamoveID.Control = Me.txt_LalamoveID
        Me.LCI_LalamoveID.Location = New System.Drawing.Point(0, 0)
        Me.LCI_LalamoveID.Name = "LCI_LalamoveID"
        Me.LCI_LalamoveID.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 15, 2)
        Me.LCI_LalamoveID.Size = New System.Drawing.Size(672, 49)
        Me.LCI_LalamoveID.Text = "Lalamove Order Ref"
        Me.LCI_LalamoveID.TextSize = New System.Drawing.Size(218, 24)
        '
        'LCI_LalamoveID1
        '
        Me.LCI_LalamoveID1.Control = Me.txt_ServiceType
        Me.LCI_LalamoveID1.CustomizationFormText = "Lalamove Order Ref"
        Me.LCI_LalamoveID1.Location = New System.Drawing.Point(0, 49)
        Me.LCI_LalamoveID1.Name = "LCI_LalamoveID1"
        Me.LCI_LalamoveID1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 12, 2)
        Me.LCI_LalamoveID1.Size = New System.Drawing.Size(672, 46)
        Me.LCI_LalamoveID1.Text = "Service Type"
        Me.LCI_LalamoveID1.TextSize = New System.Drawing.Size(218, 24)
        '
        'LCI_OrderStatus
        '
        Me.LCI_OrderStatus.Control = Me.txt_OrderStatus
        Me.LCI_OrderStatus.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_OrderStatus.CustomizationFormText = "Lalamove Order Ref"
        Me.LCI_OrderStatus.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.LCI_OrderStatus.Location = New System.Drawing.Point(0, 144)
        Me.LCI_OrderStatus.Name = "LCI_OrderStatus"
        Me.LCI_OrderStatus.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 12, 2)
        Me.LCI_OrderStatus.Size = New System.Drawing.Size(672, 46)
        Me.LCI_OrderStatus.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LCI_OrderStatus.Text = "Delivery Order Status"
        Me.LCI_OrderStatus.TextSize = New System.Drawing.Size(218, 24)
        Me.LCI_OrderStatus.TrimClientAreaToControl = False
        '
        'LCI_DriverID
        '
        Me.LCI_DriverID.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCI_DriverID.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LCI_DriverID.Control = Me.txt_DriverID
        Me.LCI_DriverID.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_DriverID.CustomizationFormText = "Lalamove Order Ref"
        Me.LCI_DriverID.FillControlToClientArea = False
        Me.LCI_DriverID.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.LCI_DriverID.Location = New System.Drawing.Point(672, 0)
        Me.LCI_DriverID.Name = "LCI_DriverID"
        Me.LCI_DriverID.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 15, 2)
        Me.LCI_DriverID.Size = New System.Drawing.Size(673, 49)
        Me.LCI_DriverID.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LCI_DriverID.Text = "Driver ID"
        Me.LCI_DriverID.TextSize = New System.Drawing.Size(218, 24)
        Me.LCI_DriverID.TrimClientAreaToControl = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.te_DriverName
        Me.LayoutControlItem8.Location = New System.Drawing.Point(672, 49)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 12, 2)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(673, 46)
        Me.LayoutControlItem8.Text = "Driver Name"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(218, 24)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.te_DriverVehicleNo
        Me.LayoutControlItem9.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem9.CustomizationFormText = "Driver Name"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(672, 95)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 15, 2)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(673, 49)
        Me.LayoutControlItem9.Text = "Driver Vehicle No"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(218, 24)
        '
        'LCI_OrderStatus1
        '
        Me.LCI_OrderStatus1.Control = Me.txt_ShareLink
        Me.LCI_OrderStatus1.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_OrderStatus1.CustomizationFormText = "Lalamove Order Ref"
        Me.LCI_OrderStatus1.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.LCI_OrderStatus1.Location = New System.Drawing.Point(0, 190)
        Me.LCI_OrderStatus1.MaxSize = New System.Drawing.Size(0, 49)
        Me.LCI_OrderStatus1.MinSize = New System.Drawing.Size(294, 40)
        Me.LCI_OrderStatus1.Name = "LCI_OrderStatus1"
        Me.LCI_OrderStatus1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 10, 0)
        Me.LCI_OrderStatus1.Size = New System.Drawing.Size(1085, 56)
        Me.LCI_OrderStatus1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_OrderStatus1.Text = "Share Link"
        Me.LCI_OrderStatus1.TextSize = New System.Drawing.Size(218, 24)
        Me.LCI_OrderStatus1.TrimClientAreaToControl = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btn_CopyLink
        Me.LayoutControlItem1.Location = New System.Drawing.Point(1085, 190)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 10, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(260, 56)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.te_DriverVehicleNo1
        Me.LayoutControlItem7.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LayoutControlItem7.CustomizationFormText = "Driver Phone"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(672, 144)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 12, 2)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(673, 46)
        Me.LayoutControlItem7.Text = "Driver Phone"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(218, 24)
        '
        'pnl_BottomDetail
        '
        Me.pnl_BottomDetail.BackColor = System.Drawing.Color.Transparent
        Me.pnl_BottomDetail.Controls.Add(Me.LC_Cost)
        Me.pnl_BottomDetail.Controls.Add(Me.GC_AddiontionalServices)
        Me.pnl_BottomDetail.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_BottomDetail.Location = New System.Drawing.Point(0, 568)
        Me.pnl_BottomDetail.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl_BottomDetail.Name = "pnl_BottomDetail"
        Me.pnl_BottomDetail.Size = New System.Drawing.Size(1365, 140)
        Me.pnl_BottomDetail.TabIndex = 13
        '
        'LC_Cost
        '
        Me.LC_Cost.BackColor = System.Drawing.Color.Transparent
        Me.LC_Cost.Controls.Add(Me.lbl_DeliveryCost)
        Me.LC_Cost.Controls.Add(Me.lbl_DeliveryCostDisplay)
        Me.LC_Cost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LC_Cost.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.LC_Cost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.LC_Cost.Location = New System.Drawing.Point(1009, 0)
        Me.LC_Cost.Margin = New System.Windows.Forms.Padding(4)
        Me.LC_Cost.Name = "LC_Cost"
        Me.LC_Cost.Root = Me.LayoutControlGroup1
        Me.LC_Cost.Size = New System.Drawing.Size(356, 140)
        Me.LC_Cost.TabIndex = 11
        Me.LC_Cost.Text = "LayoutControl1"
        '
        'lbl_DeliveryCost
        '
        Me.lbl_DeliveryCost.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_DeliveryCost.Appearance.ForeColor = System.Drawing.Color.DarkOrange
        Me.lbl_DeliveryCost.Appearance.Options.UseFont = True
        Me.lbl_DeliveryCost.Appearance.Options.UseForeColor = True
        Me.lbl_DeliveryCost.Appearance.Options.UseTextOptions = True
        Me.lbl_DeliveryCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl_DeliveryCost.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbl_DeliveryCost.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BS_OrderDeliveryM, "Price", True))
        Me.lbl_DeliveryCost.Location = New System.Drawing.Point(129, 63)
        Me.lbl_DeliveryCost.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.lbl_DeliveryCost.Name = "lbl_DeliveryCost"
        Me.lbl_DeliveryCost.Padding = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.lbl_DeliveryCost.Size = New System.Drawing.Size(76, 66)
        Me.lbl_DeliveryCost.StyleController = Me.LC_Cost
        Me.lbl_DeliveryCost.TabIndex = 10
        Me.lbl_DeliveryCost.Text = "{0}"
        '
        'lbl_DeliveryCostDisplay
        '
        Me.lbl_DeliveryCostDisplay.Appearance.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.lbl_DeliveryCostDisplay.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.lbl_DeliveryCostDisplay.Appearance.Options.UseFont = True
        Me.lbl_DeliveryCostDisplay.Appearance.Options.UseForeColor = True
        Me.lbl_DeliveryCostDisplay.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl_DeliveryCostDisplay.Location = New System.Drawing.Point(12, 12)
        Me.lbl_DeliveryCostDisplay.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.lbl_DeliveryCostDisplay.Name = "lbl_DeliveryCostDisplay"
        Me.lbl_DeliveryCostDisplay.Padding = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.lbl_DeliveryCostDisplay.Size = New System.Drawing.Size(311, 47)
        Me.lbl_DeliveryCostDisplay.StyleController = Me.LC_Cost
        Me.lbl_DeliveryCostDisplay.TabIndex = 9
        Me.lbl_DeliveryCostDisplay.Text = "Delivery Cost:"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.LayoutControlGroup1.AppearanceItemCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseForeColor = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem2})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(335, 141)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.lbl_DeliveryCostDisplay
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(315, 51)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.lbl_DeliveryCost
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.LayoutControlItem2.FillControlToClientArea = False
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 51)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(315, 70)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        Me.LayoutControlItem2.TrimClientAreaToControl = False
        '
        'GC_AddiontionalServices
        '
        Me.GC_AddiontionalServices.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GC_AddiontionalServices.Appearance.Options.UseBackColor = True
        Me.GC_AddiontionalServices.AppearanceCaption.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.GC_AddiontionalServices.AppearanceCaption.Options.UseFont = True
        Me.GC_AddiontionalServices.Controls.Add(Me.FLP_SpecialRequest)
        Me.GC_AddiontionalServices.Dock = System.Windows.Forms.DockStyle.Left
        Me.GC_AddiontionalServices.Location = New System.Drawing.Point(0, 0)
        Me.GC_AddiontionalServices.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GC_AddiontionalServices.MinimumSize = New System.Drawing.Size(500, 139)
        Me.GC_AddiontionalServices.Name = "GC_AddiontionalServices"
        Me.GC_AddiontionalServices.Size = New System.Drawing.Size(1009, 140)
        Me.GC_AddiontionalServices.TabIndex = 8
        Me.GC_AddiontionalServices.Text = "Additional Services:"
        '
        'FLP_SpecialRequest
        '
        Me.FLP_SpecialRequest.AutoScroll = True
        Me.FLP_SpecialRequest.BackColor = System.Drawing.Color.Transparent
        Me.FLP_SpecialRequest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FLP_SpecialRequest.Location = New System.Drawing.Point(2, 28)
        Me.FLP_SpecialRequest.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FLP_SpecialRequest.Name = "FLP_SpecialRequest"
        Me.FLP_SpecialRequest.Size = New System.Drawing.Size(1005, 110)
        Me.FLP_SpecialRequest.TabIndex = 0
        '
        'AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource
        '
        Me.AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource.DataSource = Me.BS_OrderDeliveryM
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(170, 135)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
        '
        Me.LalamoveDS_AcLalamoveDeliveryOrderMTableAdapter.ClearBeforeFill = True
        '
        'LalamoveDS_AcLalamoveDeliveryOrderDTableAdapter
        '
        Me.LalamoveDS_AcLalamoveDeliveryOrderDTableAdapter.ClearBeforeFill = True
        '
        'Acvw_AcLalamoveDODocumentNoTableAdapter1
        '
        Me.Acvw_AcLalamoveDODocumentNoTableAdapter1.ClearBeforeFill = True
        '
        'AcLalamoveDriverTableAdapter
        '
        Me.AcLalamoveDriverTableAdapter.ClearBeforeFill = True
        '
        'FrmLalamoveOrderDetail_DocNoTableAdapter
        '
        Me.FrmLalamoveOrderDetail_DocNoTableAdapter.ClearBeforeFill = True
        '
        'frmLalamoveDeliveryOrderDetail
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
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmLalamoveDeliveryOrderDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "New delivery order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.plBottom.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStripWait.ResumeLayout(False)
        Me.ToolStripWait.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.pnl_FillContent.ResumeLayout(False)
        CType(Me.LC_GridDocNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LC_GridDocNo.ResumeLayout(False)
        CType(Me.GC_DocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_OrderM_DocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC_DeliveryOrderD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_OrderDeliveryM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_RightPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_Stops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_DocumentNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_topDetail.ResumeLayout(False)
        CType(Me.LayoutControl_UserForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl_UserForm.ResumeLayout(False)
        CType(Me.txt_LalamoveID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEdit_ScheduleDeliveryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ServiceType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DriverID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_OrderStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_ShareLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.te_DriverName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_Driver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.te_DriverVehicleNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.te_DriverVehicleNo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_AddtionalService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_ScheduleTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_LalamoveID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_LalamoveID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_OrderStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_OrderStatus1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_BottomDetail.ResumeLayout(False)
        CType(Me.LC_Cost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LC_Cost.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC_AddiontionalServices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC_AddiontionalServices.ResumeLayout(False)
        CType(Me.AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents plBottom As System.Windows.Forms.Panel
    Friend WithEvents ToolStripWaitbottom As System.Windows.Forms.ToolStrip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents ToolStripWait As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents btnUpdateOrderDetail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents btn_CancelOrder As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents LayoutControl_UserForm As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCG_AddtionalService As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GC_AddiontionalServices As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FLP_SpecialRequest As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lbl_DeliveryCostDisplay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl_DeliveryCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateEdit_ScheduleDeliveryDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LCI_ScheduleTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LC_Cost As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txt_LalamoveID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_LalamoveID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_ServiceType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_LalamoveID1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_DriverID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_DriverID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_OrderStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_OrderStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_ShareLink As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_OrderStatus1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_CopyLink As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LalamoveDS As TouchFNB.LalamoveDataSet
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BS_OrderDeliveryM As System.Windows.Forms.BindingSource
    Friend WithEvents LalamoveDS_AcLalamoveDeliveryOrderMTableAdapter As TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
    Friend WithEvents BS_OrderM_AcLalamoveDeliveryOrderDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LalamoveDS_AcLalamoveDeliveryOrderDTableAdapter As TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter
    Friend WithEvents Acvw_AcLalamoveDODocumentNoTableAdapter1 As TouchFNB.LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter
    Friend WithEvents BS_OrderM_DocNo As System.Windows.Forms.BindingSource
    Friend WithEvents AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnl_BottomDetail As System.Windows.Forms.Panel
    Friend WithEvents btn_ReorderDelivery As System.Windows.Forms.ToolStripButton
    Friend WithEvents BS_Driver As System.Windows.Forms.BindingSource
    Friend WithEvents AcLalamoveDriverTableAdapter As TouchFNB.LalamoveDataSetTableAdapters.AcLalamoveDriverTableAdapter
    Friend WithEvents te_DriverName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents te_DriverVehicleNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents pnl_topDetail As System.Windows.Forms.Panel
    Friend WithEvents pnl_FillContent As System.Windows.Forms.Panel
    Friend WithEvents LC_GridDocNo As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents GC_DocNo As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GC_DeliveryOrderD As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAcLalamoveDeliveryOrderMID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryInfoToStopIndex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPODStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStopLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStopLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStopAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStopCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryInfoToContactName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryInfoToContactNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LCG_RightPanel As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbl_Stops As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbl_DocumentNo As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents FrmLalamoveOrderDetail_DocNoTableAdapter As TouchFNB.LalamoveDataSetTableAdapters.frmLalamoveOrderDetail_DocNoTableAdapter
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStopIndex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryInfoToContactNumber1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryInfoToContactName1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents te_DriverVehicleNo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_Pricebreakdown As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_ChangeDriver As System.Windows.Forms.ToolStripButton
End Class
