<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHDSDeliveryOrderDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHDSDeliveryOrderDetail))
        Me.plBottom = New System.Windows.Forms.Panel()
        Me.ToolStripWait = New System.Windows.Forms.ToolStrip()
        Me.btn_CancelOrder = New System.Windows.Forms.ToolStripButton()
        Me.btnUpdateOrderDetail = New System.Windows.Forms.ToolStripButton()
        Me.btn_ReorderDelivery = New System.Windows.Forms.ToolStripButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.TableLayout_MainRoot = New System.Windows.Forms.TableLayoutPanel()
        Me.LayoutControl_UserForm = New DevExpress.XtraLayout.LayoutControl()
        Me.txt_LalamoveID = New DevExpress.XtraEditors.TextEdit()
        Me.BS_OrderDeliveryM = New System.Windows.Forms.BindingSource(Me.components)
        Me.NewHomeDeliveryServiceDS = New TouchFNB.NewHomeDeliveryServiceDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LC_MemoRemark = New DevExpress.XtraLayout.LayoutControl()
        Me.lbl_Remark = New DevExpress.XtraEditors.LabelControl()
        Me.memo_remark = New DevExpress.XtraEditors.MemoEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txt_OrderStatus = New DevExpress.XtraEditors.TextEdit()
        Me.txt_DeliveryVendor = New DevExpress.XtraEditors.TextEdit()
        Me.txt_OrderStatus11 = New DevExpress.XtraEditors.TextEdit()
        Me.LCG_AddtionalService = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_LalamoveID = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_OrderStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCI_Vendor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_RefNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LC_GridDocNo = New DevExpress.XtraLayout.LayoutControl()
        Me.GC_DocNo = New DevExpress.XtraGrid.GridControl()
        Me.BS_OrderM_DocNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAcHomeDeliveryServiceOrderMGUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LCG_RightPanel = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_DocumentNo = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.HomeDeliveryServiceDS = New TouchFNB.HomeDeliveryServiceDataSet()
        Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.AcFirstPartyDeliveryOrderMTableAdapter = New TouchFNB.HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderMTableAdapter()
        Me.AcFirstPartyDODocumentNoTableAdapter = New TouchFNB.HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDODocumentNoTableAdapter()
        Me.AcFirstPartyDeliveryOrderDTableAdapter = New TouchFNB.HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderDTableAdapter()
        Me.AcHomeDeliveryServiceOrderMTableAdapter = New TouchFNB.NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceOrderMTableAdapter()
        Me.AcvwHomeDeliveryServiceDocNoTableAdapter = New TouchFNB.NewHomeDeliveryServiceDataSetTableAdapters.AcvwHomeDeliveryServiceDocNoTableAdapter()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.plBottom.SuspendLayout()
        Me.ToolStripWait.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.TableLayout_MainRoot.SuspendLayout()
        CType(Me.LayoutControl_UserForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl_UserForm.SuspendLayout()
        CType(Me.txt_LalamoveID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_OrderDeliveryM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewHomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LC_MemoRemark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LC_MemoRemark.SuspendLayout()
        CType(Me.memo_remark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_OrderStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DeliveryVendor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_OrderStatus11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_AddtionalService, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_LalamoveID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_OrderStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_Vendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_RefNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LC_GridDocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LC_GridDocNo.SuspendLayout()
        CType(Me.GC_DocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_OrderM_DocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_RightPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_DocumentNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'plBottom
        '
        Me.plBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.plBottom.Controls.Add(Me.ToolStripWait)
        Me.plBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plBottom.Location = New System.Drawing.Point(0, 646)
        Me.plBottom.Name = "plBottom"
        Me.plBottom.Size = New System.Drawing.Size(1024, 72)
        Me.plBottom.TabIndex = 6
        '
        'ToolStripWait
        '
        Me.ToolStripWait.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripWait.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripWait.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWait.ImageScalingSize = New System.Drawing.Size(68, 68)
        Me.ToolStripWait.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_CancelOrder, Me.btnUpdateOrderDetail, Me.btn_ReorderDelivery})
        Me.ToolStripWait.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripWait.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripWait.Name = "ToolStripWait"
        Me.ToolStripWait.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWait.Size = New System.Drawing.Size(1024, 72)
        Me.ToolStripWait.TabIndex = 0
        Me.ToolStripWait.Text = "ToolStrip1"
        '
        'btn_CancelOrder
        '
        Me.btn_CancelOrder.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.btn_CancelOrder.ForeColor = System.Drawing.Color.Black
        Me.btn_CancelOrder.Image = CType(resources.GetObject("btn_CancelOrder.Image"), System.Drawing.Image)
        Me.btn_CancelOrder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_CancelOrder.Name = "btn_CancelOrder"
        Me.btn_CancelOrder.Size = New System.Drawing.Size(99, 69)
        Me.btn_CancelOrder.Text = "Cancel Order"
        Me.btn_CancelOrder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_CancelOrder.ToolTipText = "Cancel order"
        '
        'btnUpdateOrderDetail
        '
        Me.btnUpdateOrderDetail.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.btnUpdateOrderDetail.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateOrderDetail.Image = CType(resources.GetObject("btnUpdateOrderDetail.Image"), System.Drawing.Image)
        Me.btnUpdateOrderDetail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUpdateOrderDetail.Name = "btnUpdateOrderDetail"
        Me.btnUpdateOrderDetail.Size = New System.Drawing.Size(72, 69)
        Me.btnUpdateOrderDetail.Text = "Update"
        Me.btnUpdateOrderDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnUpdateOrderDetail.Visible = False
        '
        'btn_ReorderDelivery
        '
        Me.btn_ReorderDelivery.Font = New System.Drawing.Font("Segoe UI", 11.0!)
        Me.btn_ReorderDelivery.ForeColor = System.Drawing.Color.Black
        Me.btn_ReorderDelivery.Image = CType(resources.GetObject("btn_ReorderDelivery.Image"), System.Drawing.Image)
        Me.btn_ReorderDelivery.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_ReorderDelivery.Name = "btn_ReorderDelivery"
        Me.btn_ReorderDelivery.Size = New System.Drawing.Size(72, 69)
        Me.btn_ReorderDelivery.Text = "Reorder"
        Me.btn_ReorderDelivery.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_ReorderDelivery.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(140, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(530, 38)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Home Delivery Order Details"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(107, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(26, 49)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(262, 18)
        Me.lblDateTime.TabIndex = 15
        Me.lblDateTime.Text = "19/12/2007 11:12:00PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDateTime.Visible = False
        '
        'ButtonStyleController
        '
        Me.ButtonStyleController.Appearance.BackColor = System.Drawing.Color.Gray
        Me.ButtonStyleController.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStyleController.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.Appearance.Options.UseBackColor = True
        Me.ButtonStyleController.Appearance.Options.UseFont = True
        Me.ButtonStyleController.Appearance.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonStyleController.AppearanceDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseFont = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonStyleController.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceFocused.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseFont = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseForeColor = True
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.TableLayout_MainRoot)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 80)
        Me.MainPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(1024, 566)
        Me.MainPanel.TabIndex = 16
        '
        'TableLayout_MainRoot
        '
        Me.TableLayout_MainRoot.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TableLayout_MainRoot.ColumnCount = 2
        Me.TableLayout_MainRoot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayout_MainRoot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayout_MainRoot.Controls.Add(Me.LayoutControl_UserForm, 0, 0)
        Me.TableLayout_MainRoot.Controls.Add(Me.LC_GridDocNo, 1, 0)
        Me.TableLayout_MainRoot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout_MainRoot.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout_MainRoot.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayout_MainRoot.Name = "TableLayout_MainRoot"
        Me.TableLayout_MainRoot.RowCount = 1
        Me.TableLayout_MainRoot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout_MainRoot.Size = New System.Drawing.Size(1024, 566)
        Me.TableLayout_MainRoot.TabIndex = 0
        '
        'LayoutControl_UserForm
        '
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_LalamoveID)
        Me.LayoutControl_UserForm.Controls.Add(Me.Panel1)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_OrderStatus)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_DeliveryVendor)
        Me.LayoutControl_UserForm.Controls.Add(Me.txt_OrderStatus11)
        Me.LayoutControl_UserForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl_UserForm.Location = New System.Drawing.Point(3, 3)
        Me.LayoutControl_UserForm.Name = "LayoutControl_UserForm"
        Me.LayoutControl_UserForm.Root = Me.LCG_AddtionalService
        Me.LayoutControl_UserForm.Size = New System.Drawing.Size(557, 560)
        Me.LayoutControl_UserForm.TabIndex = 0
        Me.LayoutControl_UserForm.Text = "LayoutControl1"
        '
        'txt_LalamoveID
        '
        Me.txt_LalamoveID.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "AcHomeDeliveryServiceOrderMGUID", True))
        Me.txt_LalamoveID.Location = New System.Drawing.Point(247, 26)
        Me.txt_LalamoveID.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_LalamoveID.Name = "txt_LalamoveID"
        Me.txt_LalamoveID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LalamoveID.Properties.Appearance.Options.UseFont = True
        Me.txt_LalamoveID.Properties.ReadOnly = True
        Me.txt_LalamoveID.Size = New System.Drawing.Size(298, 34)
        Me.txt_LalamoveID.StyleController = Me.LayoutControl_UserForm
        Me.txt_LalamoveID.TabIndex = 14
        '
        'BS_OrderDeliveryM
        '
        Me.BS_OrderDeliveryM.DataMember = "AcHomeDeliveryServiceOrderM"
        Me.BS_OrderDeliveryM.DataSource = Me.NewHomeDeliveryServiceDS
        '
        'NewHomeDeliveryServiceDS
        '
        Me.NewHomeDeliveryServiceDS.DataSetName = "NewHomeDeliveryServiceDS"
        Me.NewHomeDeliveryServiceDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LC_MemoRemark)
        Me.Panel1.Location = New System.Drawing.Point(12, 334)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(533, 214)
        Me.Panel1.TabIndex = 13
        '
        'LC_MemoRemark
        '
        Me.LC_MemoRemark.Controls.Add(Me.lbl_Remark)
        Me.LC_MemoRemark.Controls.Add(Me.memo_remark)
        Me.LC_MemoRemark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LC_MemoRemark.Location = New System.Drawing.Point(0, 0)
        Me.LC_MemoRemark.Name = "LC_MemoRemark"
        Me.LC_MemoRemark.Root = Me.Root
        Me.LC_MemoRemark.Size = New System.Drawing.Size(533, 214)
        Me.LC_MemoRemark.TabIndex = 12
        Me.LC_MemoRemark.Text = "LayoutControl1"
        '
        'lbl_Remark
        '
        Me.lbl_Remark.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Remark.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lbl_Remark.Appearance.Options.UseFont = True
        Me.lbl_Remark.Appearance.Options.UseForeColor = True
        Me.lbl_Remark.Location = New System.Drawing.Point(12, 12)
        Me.lbl_Remark.Name = "lbl_Remark"
        Me.lbl_Remark.Size = New System.Drawing.Size(78, 22)
        Me.lbl_Remark.StyleController = Me.LC_MemoRemark
        Me.lbl_Remark.TabIndex = 18
        Me.lbl_Remark.Text = "Remark:"
        '
        'memo_remark
        '
        Me.memo_remark.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "DeliveryRemark", True))
        Me.memo_remark.Location = New System.Drawing.Point(12, 38)
        Me.memo_remark.Name = "memo_remark"
        Me.memo_remark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.memo_remark.Properties.Appearance.Options.UseFont = True
        Me.memo_remark.Size = New System.Drawing.Size(509, 164)
        Me.memo_remark.StyleController = Me.LC_MemoRemark
        Me.memo_remark.TabIndex = 17
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem8})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(533, 214)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.memo_remark
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(513, 168)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.lbl_Remark
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(513, 26)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'txt_OrderStatus
        '
        Me.txt_OrderStatus.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "DeliveryStatus", True))
        Me.txt_OrderStatus.Location = New System.Drawing.Point(247, 78)
        Me.txt_OrderStatus.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_OrderStatus.Name = "txt_OrderStatus"
        Me.txt_OrderStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OrderStatus.Properties.Appearance.Options.UseFont = True
        Me.txt_OrderStatus.Properties.ReadOnly = True
        Me.txt_OrderStatus.Size = New System.Drawing.Size(298, 34)
        Me.txt_OrderStatus.StyleController = Me.LayoutControl_UserForm
        Me.txt_OrderStatus.TabIndex = 14
        '
        'txt_DeliveryVendor
        '
        Me.txt_DeliveryVendor.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "DeliveryVendor", True))
        Me.txt_DeliveryVendor.Location = New System.Drawing.Point(247, 130)
        Me.txt_DeliveryVendor.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_DeliveryVendor.Name = "txt_DeliveryVendor"
        Me.txt_DeliveryVendor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DeliveryVendor.Properties.Appearance.Options.UseFont = True
        Me.txt_DeliveryVendor.Properties.ReadOnly = True
        Me.txt_DeliveryVendor.Size = New System.Drawing.Size(298, 34)
        Me.txt_DeliveryVendor.StyleController = Me.LayoutControl_UserForm
        Me.txt_DeliveryVendor.TabIndex = 14
        '
        'txt_OrderStatus11
        '
        Me.txt_OrderStatus11.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BS_OrderDeliveryM, "ReferenceNo", True))
        Me.txt_OrderStatus11.Location = New System.Drawing.Point(247, 182)
        Me.txt_OrderStatus11.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_OrderStatus11.Name = "txt_OrderStatus11"
        Me.txt_OrderStatus11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OrderStatus11.Properties.Appearance.Options.UseFont = True
        Me.txt_OrderStatus11.Properties.ReadOnly = True
        Me.txt_OrderStatus11.Size = New System.Drawing.Size(298, 34)
        Me.txt_OrderStatus11.StyleController = Me.LayoutControl_UserForm
        Me.txt_OrderStatus11.TabIndex = 14
        '
        'LCG_AddtionalService
        '
        Me.LCG_AddtionalService.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_AddtionalService.GroupBordersVisible = False
        Me.LCG_AddtionalService.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LCI_LalamoveID, Me.LCI_OrderStatus, Me.EmptySpaceItem4, Me.LCI_Vendor, Me.LCI_RefNo})
        Me.LCG_AddtionalService.Name = "Root"
        Me.LCG_AddtionalService.Size = New System.Drawing.Size(557, 560)
        Me.LCG_AddtionalService.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.Panel1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 322)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(537, 218)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LCI_LalamoveID
        '
        Me.LCI_LalamoveID.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_LalamoveID.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCI_LalamoveID.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_LalamoveID.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCI_LalamoveID.Control = Me.txt_LalamoveID
        Me.LCI_LalamoveID.Location = New System.Drawing.Point(0, 0)
        Me.LCI_LalamoveID.Name = "LCI_LalamoveID"
        Me.LCI_LalamoveID.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 16, 2)
        Me.LCI_LalamoveID.Size = New System.Drawing.Size(537, 52)
        Me.LCI_LalamoveID.Text = "Order Id"
        Me.LCI_LalamoveID.TextSize = New System.Drawing.Size(223, 24)
        '
        'LCI_OrderStatus
        '
        Me.LCI_OrderStatus.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_OrderStatus.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCI_OrderStatus.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_OrderStatus.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCI_OrderStatus.Control = Me.txt_OrderStatus
        Me.LCI_OrderStatus.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_OrderStatus.CustomizationFormText = "Lalamove Order Ref"
        Me.LCI_OrderStatus.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.LCI_OrderStatus.Location = New System.Drawing.Point(0, 52)
        Me.LCI_OrderStatus.Name = "LCI_OrderStatus"
        Me.LCI_OrderStatus.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 16, 2)
        Me.LCI_OrderStatus.Size = New System.Drawing.Size(537, 52)
        Me.LCI_OrderStatus.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LCI_OrderStatus.Text = "Delivery Order Status"
        Me.LCI_OrderStatus.TextSize = New System.Drawing.Size(223, 24)
        Me.LCI_OrderStatus.TrimClientAreaToControl = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 208)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(537, 114)
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCI_Vendor
        '
        Me.LCI_Vendor.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_Vendor.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCI_Vendor.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCI_Vendor.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_Vendor.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCI_Vendor.Control = Me.txt_DeliveryVendor
        Me.LCI_Vendor.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_Vendor.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.LCI_Vendor.Location = New System.Drawing.Point(0, 104)
        Me.LCI_Vendor.Name = "LCI_Vendor"
        Me.LCI_Vendor.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 16, 2)
        Me.LCI_Vendor.Size = New System.Drawing.Size(537, 52)
        Me.LCI_Vendor.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LCI_Vendor.Text = "Delivery Vendor"
        Me.LCI_Vendor.TextSize = New System.Drawing.Size(223, 24)
        Me.LCI_Vendor.TrimClientAreaToControl = False
        '
        'LCI_RefNo
        '
        Me.LCI_RefNo.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_RefNo.AppearanceItemCaption.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.LCI_RefNo.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCI_RefNo.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_RefNo.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCI_RefNo.Control = Me.txt_OrderStatus11
        Me.LCI_RefNo.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_RefNo.CustomizationFormText = "Delivery Vendor"
        Me.LCI_RefNo.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.LCI_RefNo.Location = New System.Drawing.Point(0, 156)
        Me.LCI_RefNo.Name = "LCI_RefNo"
        Me.LCI_RefNo.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 16, 2)
        Me.LCI_RefNo.Size = New System.Drawing.Size(537, 52)
        Me.LCI_RefNo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LCI_RefNo.Text = "Delivery Reference No"
        Me.LCI_RefNo.TextSize = New System.Drawing.Size(223, 24)
        Me.LCI_RefNo.TrimClientAreaToControl = False
        '
        'LC_GridDocNo
        '
        Me.LC_GridDocNo.Controls.Add(Me.GC_DocNo)
        Me.LC_GridDocNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LC_GridDocNo.Location = New System.Drawing.Point(565, 2)
        Me.LC_GridDocNo.Margin = New System.Windows.Forms.Padding(2)
        Me.LC_GridDocNo.Name = "LC_GridDocNo"
        Me.LC_GridDocNo.Root = Me.LCG_RightPanel
        Me.LC_GridDocNo.Size = New System.Drawing.Size(457, 562)
        Me.LC_GridDocNo.TabIndex = 1
        Me.LC_GridDocNo.Text = "LC_GridDocNo"
        '
        'GC_DocNo
        '
        Me.GC_DocNo.DataSource = Me.BS_OrderM_DocNo
        Me.GC_DocNo.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        Me.GC_DocNo.Location = New System.Drawing.Point(12, 34)
        Me.GC_DocNo.MainView = Me.GridView2
        Me.GC_DocNo.Margin = New System.Windows.Forms.Padding(2)
        Me.GC_DocNo.Name = "GC_DocNo"
        Me.GC_DocNo.Size = New System.Drawing.Size(433, 284)
        Me.GC_DocNo.TabIndex = 5
        Me.GC_DocNo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'BS_OrderM_DocNo
        '
        Me.BS_OrderM_DocNo.DataMember = "AcHomeDeliveryServiceOrderM_AcvwHomeDeliveryServiceDocNo"
        Me.BS_OrderM_DocNo.DataSource = Me.BS_OrderDeliveryM
        '
        'GridView2
        '
        Me.GridView2.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.GridView2.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAcHomeDeliveryServiceOrderMGUID, Me.colDocumentNo, Me.colCustomerName})
        Me.GridView2.DetailHeight = 284
        Me.GridView2.GridControl = Me.GC_DocNo
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colAcHomeDeliveryServiceOrderMGUID
        '
        Me.colAcHomeDeliveryServiceOrderMGUID.FieldName = "AcHomeDeliveryServiceOrderMGUID"
        Me.colAcHomeDeliveryServiceOrderMGUID.MinWidth = 19
        Me.colAcHomeDeliveryServiceOrderMGUID.Name = "colAcHomeDeliveryServiceOrderMGUID"
        Me.colAcHomeDeliveryServiceOrderMGUID.Width = 70
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.MinWidth = 15
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 0
        Me.colDocumentNo.Width = 56
        '
        'colCustomerName
        '
        Me.colCustomerName.FieldName = "CustomerName"
        Me.colCustomerName.MinWidth = 15
        Me.colCustomerName.Name = "colCustomerName"
        Me.colCustomerName.Visible = True
        Me.colCustomerName.VisibleIndex = 1
        Me.colCustomerName.Width = 56
        '
        'LCG_RightPanel
        '
        Me.LCG_RightPanel.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_RightPanel.GroupBordersVisible = False
        Me.LCG_RightPanel.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem3, Me.LayoutControlItem6, Me.lbl_DocumentNo})
        Me.LCG_RightPanel.Name = "Root"
        Me.LCG_RightPanel.OptionsItemText.TextToControlDistance = 4
        Me.LCG_RightPanel.Size = New System.Drawing.Size(457, 562)
        Me.LCG_RightPanel.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 310)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(437, 232)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.GC_DocNo
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(437, 288)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'lbl_DocumentNo
        '
        Me.lbl_DocumentNo.AllowHotTrack = False
        Me.lbl_DocumentNo.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DocumentNo.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.lbl_DocumentNo.AppearanceItemCaption.Options.UseFont = True
        Me.lbl_DocumentNo.AppearanceItemCaption.Options.UseForeColor = True
        Me.lbl_DocumentNo.CustomizationFormText = "Document No in Delivery:"
        Me.lbl_DocumentNo.Location = New System.Drawing.Point(0, 0)
        Me.lbl_DocumentNo.Name = "lbl_DocumentNo"
        Me.lbl_DocumentNo.Size = New System.Drawing.Size(437, 22)
        Me.lbl_DocumentNo.Text = "Document No in Delivery:"
        Me.lbl_DocumentNo.TextSize = New System.Drawing.Size(180, 18)
        '
        'HomeDeliveryServiceDS
        '
        Me.HomeDeliveryServiceDS.DataSetName = "HomeDeliveryServiceDS"
        Me.HomeDeliveryServiceDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BS_OrderM_AcLalamoveDeliveryOrderDBindingSource
        '
        Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource.DataSource = Me.BS_OrderDeliveryM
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
        'AcFirstPartyDeliveryOrderMTableAdapter
        '
        Me.AcFirstPartyDeliveryOrderMTableAdapter.ClearBeforeFill = True
        '
        'AcFirstPartyDODocumentNoTableAdapter
        '
        Me.AcFirstPartyDODocumentNoTableAdapter.ClearBeforeFill = True
        '
        'AcFirstPartyDeliveryOrderDTableAdapter
        '
        Me.AcFirstPartyDeliveryOrderDTableAdapter.ClearBeforeFill = True
        '
        'AcHomeDeliveryServiceOrderMTableAdapter
        '
        Me.AcHomeDeliveryServiceOrderMTableAdapter.ClearBeforeFill = True
        '
        'AcvwHomeDeliveryServiceDocNoTableAdapter
        '
        Me.AcvwHomeDeliveryServiceDocNoTableAdapter.ClearBeforeFill = True
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblDateTime)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 80)
        Me.pnlTop.TabIndex = 71
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 1
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(25, 15)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(338, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Home Delivery Order Details"
        '
        'frmHDSDeliveryOrderDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 718)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.plBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmHDSDeliveryOrderDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "New delivery order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.plBottom.ResumeLayout(False)
        Me.plBottom.PerformLayout()
        Me.ToolStripWait.ResumeLayout(False)
        Me.ToolStripWait.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.TableLayout_MainRoot.ResumeLayout(False)
        CType(Me.LayoutControl_UserForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl_UserForm.ResumeLayout(False)
        CType(Me.txt_LalamoveID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_OrderDeliveryM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewHomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.LC_MemoRemark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LC_MemoRemark.ResumeLayout(False)
        CType(Me.memo_remark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_OrderStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DeliveryVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_OrderStatus11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_AddtionalService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_LalamoveID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_OrderStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_Vendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_RefNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LC_GridDocNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LC_GridDocNo.ResumeLayout(False)
        CType(Me.GC_DocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_OrderM_DocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_RightPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_DocumentNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BS_OrderM_AcLalamoveDeliveryOrderDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents plBottom As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblDateTime As Label
    Friend WithEvents ToolStripWait As ToolStrip
    Friend WithEvents btnUpdateOrderDetail As ToolStripButton
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents btn_CancelOrder As ToolStripButton
    Friend WithEvents MainPanel As Panel
    Friend WithEvents TableLayout_MainRoot As TableLayoutPanel
    Friend WithEvents LayoutControl_UserForm As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCG_AddtionalService As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_LalamoveID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_LalamoveID As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_OrderStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_OrderStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LC_GridDocNo As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCG_RightPanel As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BS_OrderDeliveryM As BindingSource
    Friend WithEvents BS_OrderM_AcLalamoveDeliveryOrderDBindingSource As BindingSource
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GC_DocNo As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BS_OrderM_DocNo As BindingSource
    Friend WithEvents AcLalamoveDeliveryOrderMAcLalamoveDeliveryOrderDocumentNoBindingSource As BindingSource
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomerName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lbl_DocumentNo As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btn_ReorderDelivery As ToolStripButton
    Friend WithEvents HomeDeliveryServiceDS As HomeDeliveryServiceDataSet
    Friend WithEvents AcFirstPartyDeliveryOrderMTableAdapter As HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderMTableAdapter
    Friend WithEvents AcFirstPartyDODocumentNoTableAdapter As HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDODocumentNoTableAdapter
    Friend WithEvents AcFirstPartyDeliveryOrderDTableAdapter As HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderDTableAdapter
    Friend WithEvents memo_remark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LC_MemoRemark As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lbl_Remark As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_DeliveryVendor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_Vendor As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_OrderStatus11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_RefNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NewHomeDeliveryServiceDS As NewHomeDeliveryServiceDataSet
    Friend WithEvents AcHomeDeliveryServiceOrderMTableAdapter As NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceOrderMTableAdapter
    Friend WithEvents AcvwHomeDeliveryServiceDocNoTableAdapter As NewHomeDeliveryServiceDataSetTableAdapters.AcvwHomeDeliveryServiceDocNoTableAdapter
    Friend WithEvents colAcHomeDeliveryServiceOrderMGUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
End Class
