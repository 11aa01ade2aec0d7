<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHDSNewDeliveryOrder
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
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHDSNewDeliveryOrder))
        Me.GV_AcCSD = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUomQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemTotalWGST = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GC_DocNo = New DevExpress.XtraGrid.GridControl()
        Me.bsDocNo = New System.Windows.Forms.BindingSource(Me.components)
        Me.LalamoveDS = New TouchFNB.LalamoveDataSet()
        Me.GV_AcCSM = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNetAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.plBottom = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStripWait = New System.Windows.Forms.ToolStrip()
        Me.btnPlaceOrder = New System.Windows.Forms.ToolStripButton()
        Me.btnAddAcCSD = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripWaitbottom = New System.Windows.Forms.ToolStrip()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.TimerDisplayDateTIm = New System.Windows.Forms.Timer(Me.components)
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.TableLayout_MainRoot = New System.Windows.Forms.TableLayoutPanel()
        Me.LC_Root = New DevExpress.XtraLayout.LayoutControl()
        Me.memo_Remark = New DevExpress.XtraEditors.MemoEdit()
        Me.txt_RefNo = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpEdit_VendorList = New DevExpress.XtraEditors.LookUpEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_ReferenceNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LCI_VendorList = New DevExpress.XtraLayout.LayoutControlItem()
        Me.AcCSDCheckTableAdapter1 = New TouchFNB.FNBDataSetTableAdapters.AcCSDCheckTableAdapter()
        Me.AcCSMTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.AcCSMTableAdapter()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GV_AcCSD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GC_DocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV_AcCSM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plBottom.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStripWait.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainPanel.SuspendLayout()
        Me.TableLayout_MainRoot.SuspendLayout()
        CType(Me.LC_Root, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LC_Root.SuspendLayout()
        CType(Me.memo_Remark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_RefNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit_VendorList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_ReferenceNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_VendorList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'GV_AcCSD
        '
        Me.GV_AcCSD.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV_AcCSD.Appearance.FocusedRow.Options.UseFont = True
        Me.GV_AcCSD.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV_AcCSD.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV_AcCSD.Appearance.Row.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV_AcCSD.Appearance.Row.Options.UseFont = True
        Me.GV_AcCSD.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemNo, Me.colNotes, Me.colBarCode, Me.colUomQty, Me.colItemTotalWGST})
        Me.GV_AcCSD.DetailHeight = 284
        Me.GV_AcCSD.GridControl = Me.GC_DocNo
        Me.GV_AcCSD.Name = "GV_AcCSD"
        Me.GV_AcCSD.OptionsCustomization.AllowGroup = False
        Me.GV_AcCSD.OptionsView.ShowGroupPanel = False
        Me.GV_AcCSD.ViewCaption = "Document Detail"
        '
        'colItemNo
        '
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.MinWidth = 19
        Me.colItemNo.Name = "colItemNo"
        Me.colItemNo.Visible = True
        Me.colItemNo.VisibleIndex = 0
        Me.colItemNo.Width = 56
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.MinWidth = 19
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 1
        Me.colNotes.Width = 276
        '
        'colBarCode
        '
        Me.colBarCode.FieldName = "BarCode"
        Me.colBarCode.MinWidth = 19
        Me.colBarCode.Name = "colBarCode"
        Me.colBarCode.Visible = True
        Me.colBarCode.VisibleIndex = 2
        Me.colBarCode.Width = 276
        '
        'colUomQty
        '
        Me.colUomQty.FieldName = "UomQty"
        Me.colUomQty.MinWidth = 19
        Me.colUomQty.Name = "colUomQty"
        Me.colUomQty.Visible = True
        Me.colUomQty.VisibleIndex = 3
        Me.colUomQty.Width = 276
        '
        'colItemTotalWGST
        '
        Me.colItemTotalWGST.FieldName = "ItemTotalWGST"
        Me.colItemTotalWGST.MinWidth = 19
        Me.colItemTotalWGST.Name = "colItemTotalWGST"
        Me.colItemTotalWGST.Visible = True
        Me.colItemTotalWGST.VisibleIndex = 4
        Me.colItemTotalWGST.Width = 279
        '
        'GC_DocNo
        '
        Me.GC_DocNo.DataMember = Nothing
        Me.GC_DocNo.DataSource = Me.bsDocNo
        Me.GC_DocNo.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2)
        GridLevelNode1.LevelTemplate = Me.GV_AcCSD
        GridLevelNode1.RelationName = "AcCSM_AcCSD_DocumentNo"
        Me.GC_DocNo.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GC_DocNo.Location = New System.Drawing.Point(12, 33)
        Me.GC_DocNo.MainView = Me.GV_AcCSM
        Me.GC_DocNo.Margin = New System.Windows.Forms.Padding(2)
        Me.GC_DocNo.Name = "GC_DocNo"
        Me.GC_DocNo.Size = New System.Drawing.Size(944, 233)
        Me.GC_DocNo.TabIndex = 4
        Me.GC_DocNo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GV_AcCSM, Me.GV_AcCSD})
        '
        'bsDocNo
        '
        Me.bsDocNo.DataMember = "AcCSM"
        Me.bsDocNo.DataSource = Me.LalamoveDS
        '
        'LalamoveDS
        '
        Me.LalamoveDS.DataSetName = "LalamoveDS"
        Me.LalamoveDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GV_AcCSM
        '
        Me.GV_AcCSM.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV_AcCSM.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV_AcCSM.Appearance.Row.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GV_AcCSM.Appearance.Row.Options.UseFont = True
        Me.GV_AcCSM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colDocumentTime, Me.colCardID, Me.colDocumentDate, Me.colShipAddress1, Me.colShipAddress2, Me.colShipTel1, Me.colShipTel2, Me.colCreateDate, Me.colNetAmount, Me.colStatus, Me.colCustomerName, Me.colRemark})
        Me.GV_AcCSM.DetailHeight = 284
        Me.GV_AcCSM.GridControl = Me.GC_DocNo
        Me.GV_AcCSM.Name = "GV_AcCSM"
        Me.GV_AcCSM.OptionsCustomization.AllowGroup = False
        Me.GV_AcCSM.OptionsSelection.MultiSelect = True
        Me.GV_AcCSM.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GV_AcCSM.OptionsView.ShowGroupPanel = False
        Me.GV_AcCSM.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDocumentNo, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.GV_AcCSM.ViewCaption = "Document Selection"
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.MinWidth = 19
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 1
        Me.colDocumentNo.Width = 198
        '
        'colDocumentTime
        '
        Me.colDocumentTime.FieldName = "DocumentTime"
        Me.colDocumentTime.MinWidth = 19
        Me.colDocumentTime.Name = "colDocumentTime"
        Me.colDocumentTime.Width = 68
        '
        'colCardID
        '
        Me.colCardID.FieldName = "CardID"
        Me.colCardID.MinWidth = 19
        Me.colCardID.Name = "colCardID"
        Me.colCardID.Visible = True
        Me.colCardID.VisibleIndex = 2
        Me.colCardID.Width = 133
        '
        'colDocumentDate
        '
        Me.colDocumentDate.FieldName = "DocumentDate"
        Me.colDocumentDate.MinWidth = 19
        Me.colDocumentDate.Name = "colDocumentDate"
        Me.colDocumentDate.Visible = True
        Me.colDocumentDate.VisibleIndex = 3
        Me.colDocumentDate.Width = 230
        '
        'colShipAddress1
        '
        Me.colShipAddress1.FieldName = "ShipAddress1"
        Me.colShipAddress1.MinWidth = 19
        Me.colShipAddress1.Name = "colShipAddress1"
        Me.colShipAddress1.Width = 68
        '
        'colShipAddress2
        '
        Me.colShipAddress2.FieldName = "ShipAddress2"
        Me.colShipAddress2.MinWidth = 19
        Me.colShipAddress2.Name = "colShipAddress2"
        Me.colShipAddress2.Width = 68
        '
        'colShipTel1
        '
        Me.colShipTel1.FieldName = "ShipTel1"
        Me.colShipTel1.MinWidth = 19
        Me.colShipTel1.Name = "colShipTel1"
        Me.colShipTel1.Width = 68
        '
        'colShipTel2
        '
        Me.colShipTel2.FieldName = "ShipTel2"
        Me.colShipTel2.MinWidth = 19
        Me.colShipTel2.Name = "colShipTel2"
        Me.colShipTel2.Width = 68
        '
        'colCreateDate
        '
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.MinWidth = 19
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.Width = 68
        '
        'colNetAmount
        '
        Me.colNetAmount.FieldName = "NetAmount"
        Me.colNetAmount.MinWidth = 19
        Me.colNetAmount.Name = "colNetAmount"
        Me.colNetAmount.Visible = True
        Me.colNetAmount.VisibleIndex = 4
        Me.colNetAmount.Width = 123
        '
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.MinWidth = 19
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 5
        Me.colStatus.Width = 123
        '
        'colCustomerName
        '
        Me.colCustomerName.FieldName = "CustomerName"
        Me.colCustomerName.MinWidth = 19
        Me.colCustomerName.Name = "colCustomerName"
        Me.colCustomerName.Visible = True
        Me.colCustomerName.VisibleIndex = 6
        Me.colCustomerName.Width = 112
        '
        'colRemark
        '
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.MinWidth = 19
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Visible = True
        Me.colRemark.VisibleIndex = 7
        Me.colRemark.Width = 166
        '
        'plBottom
        '
        Me.plBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plBottom.Controls.Add(Me.Panel2)
        Me.plBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plBottom.Location = New System.Drawing.Point(0, 646)
        Me.plBottom.Name = "plBottom"
        Me.plBottom.Size = New System.Drawing.Size(1024, 72)
        Me.plBottom.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStripWait)
        Me.Panel2.Controls.Add(Me.ToolStripWaitbottom)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, -581)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 653)
        Me.Panel2.TabIndex = 2
        '
        'ToolStripWait
        '
        Me.ToolStripWait.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ToolStripWait.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripWait.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWait.ImageScalingSize = New System.Drawing.Size(68, 68)
        Me.ToolStripWait.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPlaceOrder, Me.btnAddAcCSD})
        Me.ToolStripWait.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripWait.Location = New System.Drawing.Point(0, 578)
        Me.ToolStripWait.Name = "ToolStripWait"
        Me.ToolStripWait.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWait.Size = New System.Drawing.Size(1024, 75)
        Me.ToolStripWait.TabIndex = 0
        Me.ToolStripWait.Text = "ToolStrip1"
        '
        'btnPlaceOrder
        '
        Me.btnPlaceOrder.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlaceOrder.ForeColor = System.Drawing.Color.Black
        Me.btnPlaceOrder.Image = CType(resources.GetObject("btnPlaceOrder.Image"), System.Drawing.Image)
        Me.btnPlaceOrder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPlaceOrder.Name = "btnPlaceOrder"
        Me.btnPlaceOrder.Size = New System.Drawing.Size(144, 72)
        Me.btnPlaceOrder.Text = "Place Order"
        Me.btnPlaceOrder.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnPlaceOrder.ToolTipText = "Create New Delivery Order"
        '
        'btnAddAcCSD
        '
        Me.btnAddAcCSD.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAcCSD.ForeColor = System.Drawing.Color.Black
        Me.btnAddAcCSD.Image = My.Resources.Resources.icons8_add_file_48_orange
        Me.btnAddAcCSD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddAcCSD.Name = "btnAddAcCSD"
        Me.btnAddAcCSD.Size = New System.Drawing.Size(205, 72)
        Me.btnAddAcCSD.Text = "Add delivery fee to Sale"
        Me.btnAddAcCSD.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnAddAcCSD.ToolTipText = "Create New Delivery Order"
        Me.btnAddAcCSD.Visible = False
        '
        'ToolStripWaitbottom
        '
        Me.ToolStripWaitbottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripWaitbottom.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripWaitbottom.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWaitbottom.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripWaitbottom.Location = New System.Drawing.Point(370, 599)
        Me.ToolStripWaitbottom.Name = "ToolStripWaitbottom"
        Me.ToolStripWaitbottom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWaitbottom.Size = New System.Drawing.Size(102, 25)
        Me.ToolStripWaitbottom.TabIndex = 10
        Me.ToolStripWaitbottom.Text = "ToolStrip2"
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
        Me.lblDateTime.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(21, 47)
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
        Me.TableLayout_MainRoot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 94.94505!))
        Me.TableLayout_MainRoot.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.054945!))
        Me.TableLayout_MainRoot.Controls.Add(Me.LC_Root, 0, 0)
        Me.TableLayout_MainRoot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayout_MainRoot.Location = New System.Drawing.Point(0, 0)
        Me.TableLayout_MainRoot.Margin = New System.Windows.Forms.Padding(2)
        Me.TableLayout_MainRoot.Name = "TableLayout_MainRoot"
        Me.TableLayout_MainRoot.RowCount = 1
        Me.TableLayout_MainRoot.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayout_MainRoot.Size = New System.Drawing.Size(1024, 566)
        Me.TableLayout_MainRoot.TabIndex = 0
        '
        'LC_Root
        '
        Me.LC_Root.Controls.Add(Me.memo_Remark)
        Me.LC_Root.Controls.Add(Me.txt_RefNo)
        Me.LC_Root.Controls.Add(Me.LookUpEdit_VendorList)
        Me.LC_Root.Controls.Add(Me.GC_DocNo)
        Me.LC_Root.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LC_Root.Location = New System.Drawing.Point(2, 2)
        Me.LC_Root.Margin = New System.Windows.Forms.Padding(2)
        Me.LC_Root.Name = "LC_Root"
        Me.LC_Root.Root = Me.Root
        Me.LC_Root.Size = New System.Drawing.Size(968, 562)
        Me.LC_Root.TabIndex = 0
        Me.LC_Root.Text = "LayoutControl1"
        '
        'memo_Remark
        '
        Me.memo_Remark.Location = New System.Drawing.Point(190, 359)
        Me.memo_Remark.Margin = New System.Windows.Forms.Padding(2)
        Me.memo_Remark.Name = "memo_Remark"
        Me.memo_Remark.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.memo_Remark.Properties.Appearance.Options.UseFont = True
        Me.memo_Remark.Size = New System.Drawing.Size(767, 177)
        Me.memo_Remark.StyleController = Me.LC_Root
        Me.memo_Remark.TabIndex = 7
        '
        'txt_RefNo
        '
        Me.txt_RefNo.Location = New System.Drawing.Point(190, 318)
        Me.txt_RefNo.Margin = New System.Windows.Forms.Padding(2)
        Me.txt_RefNo.Name = "txt_RefNo"
        Me.txt_RefNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_RefNo.Properties.Appearance.Options.UseFont = True
        Me.txt_RefNo.Properties.NullValuePrompt = "Consignment No / Delivery No"
        Me.txt_RefNo.Size = New System.Drawing.Size(569, 24)
        Me.txt_RefNo.StyleController = Me.LC_Root
        Me.txt_RefNo.TabIndex = 6
        '
        'LookUpEdit_VendorList
        '
        Me.LookUpEdit_VendorList.Location = New System.Drawing.Point(190, 278)
        Me.LookUpEdit_VendorList.Margin = New System.Windows.Forms.Padding(2)
        Me.LookUpEdit_VendorList.Name = "LookUpEdit_VendorList"
        Me.LookUpEdit_VendorList.Properties.AcceptEditorTextAsNewValue = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookUpEdit_VendorList.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit_VendorList.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit_VendorList.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit_VendorList.Properties.AppearanceDropDown.Options.UseFont = True
        Me.LookUpEdit_VendorList.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit_VendorList.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.LookUpEdit_VendorList.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.LookUpEdit_VendorList.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("VendorName", "Delivery Vendor Name", 15, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpEdit_VendorList.Properties.NullText = ""
        Me.LookUpEdit_VendorList.Properties.NullValuePrompt = "Select Vendor. If Vendor is not found, type in this box"
        Me.LookUpEdit_VendorList.Properties.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.LookUpEdit_VendorList.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoSearch
        Me.LookUpEdit_VendorList.Size = New System.Drawing.Size(569, 24)
        Me.LookUpEdit_VendorList.StyleController = Me.LC_Root
        Me.LookUpEdit_VendorList.TabIndex = 5
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LCI_ReferenceNo, Me.LayoutControlItem3, Me.EmptySpaceItem1, Me.LCI_VendorList})
        Me.Root.Name = "Root"
        Me.Root.Size = New System.Drawing.Size(968, 562)
        Me.Root.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem1.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseForeColor = True
        Me.LayoutControlItem1.Control = Me.GC_DocNo
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(0, 325)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(206, 244)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(948, 258)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.Text = "Step 1) Choose Order"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(167, 18)
        '
        'LCI_ReferenceNo
        '
        Me.LCI_ReferenceNo.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_ReferenceNo.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCI_ReferenceNo.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_ReferenceNo.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCI_ReferenceNo.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LCI_ReferenceNo.Control = Me.txt_RefNo
        Me.LCI_ReferenceNo.Location = New System.Drawing.Point(0, 299)
        Me.LCI_ReferenceNo.MaxSize = New System.Drawing.Size(750, 162)
        Me.LCI_ReferenceNo.MinSize = New System.Drawing.Size(218, 16)
        Me.LCI_ReferenceNo.Name = "LCI_ReferenceNo"
        Me.LCI_ReferenceNo.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 4, 8)
        Me.LCI_ReferenceNo.Size = New System.Drawing.Size(948, 46)
        Me.LCI_ReferenceNo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_ReferenceNo.Text = "Step 3) Reference No:"
        Me.LCI_ReferenceNo.TextSize = New System.Drawing.Size(167, 18)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseForeColor = True
        Me.LayoutControlItem3.Control = Me.memo_Remark
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 345)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 4, 2)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(948, 183)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LayoutControlItem3.Text = "Remark"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(167, 18)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 528)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(948, 14)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LCI_VendorList
        '
        Me.LCI_VendorList.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_VendorList.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
        Me.LCI_VendorList.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_VendorList.AppearanceItemCaption.Options.UseForeColor = True
        Me.LCI_VendorList.ContentHorzAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LCI_VendorList.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LCI_VendorList.Control = Me.LookUpEdit_VendorList
        Me.LCI_VendorList.Location = New System.Drawing.Point(0, 258)
        Me.LCI_VendorList.MaxSize = New System.Drawing.Size(750, 41)
        Me.LCI_VendorList.MinSize = New System.Drawing.Size(600, 16)
        Me.LCI_VendorList.Name = "LCI_VendorList"
        Me.LCI_VendorList.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 8, 4)
        Me.LCI_VendorList.Size = New System.Drawing.Size(948, 41)
        Me.LCI_VendorList.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_VendorList.Text = "Step 2) Delivery Vendor"
        Me.LCI_VendorList.TextSize = New System.Drawing.Size(167, 18)
        '
        'AcCSDCheckTableAdapter1
        '
        Me.AcCSDCheckTableAdapter1.ClearBeforeFill = True
        '
        'AcCSMTableAdapter
        '
        Me.AcCSMTableAdapter.ClearBeforeFill = True
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Controls.Add(Me.lblDateTime)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 80)
        Me.pnlTop.TabIndex = 72
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(25, 15)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(293, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "New Home Delivery Order"
        '
        'frmHDSNewDeliveryOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 718)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.plBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmHDSNewDeliveryOrder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "New delivery order"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GV_AcCSD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GC_DocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LalamoveDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV_AcCSM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plBottom.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStripWait.ResumeLayout(False)
        Me.ToolStripWait.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainPanel.ResumeLayout(False)
        Me.TableLayout_MainRoot.ResumeLayout(False)
        CType(Me.LC_Root, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LC_Root.ResumeLayout(False)
        CType(Me.memo_Remark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_RefNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit_VendorList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_ReferenceNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_VendorList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents plBottom As System.Windows.Forms.Panel
    Friend WithEvents ToolStripWaitbottom As System.Windows.Forms.ToolStrip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripWait As System.Windows.Forms.ToolStrip
    Friend WithEvents bsDocNo As System.Windows.Forms.BindingSource
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents TimerDisplayDateTIm As System.Windows.Forms.Timer
    Friend WithEvents btnPlaceOrder As ToolStripButton
    Friend WithEvents MainPanel As Panel
    Friend WithEvents TableLayout_MainRoot As TableLayoutPanel
    Friend WithEvents AcCSDCheckTableAdapter1 As FNBDataSetTableAdapters.AcCSDCheckTableAdapter
    Friend WithEvents btnAddAcCSD As ToolStripButton
    Friend WithEvents LC_Root As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents GC_DocNo As DevExpress.XtraGrid.GridControl
    Friend WithEvents GV_AcCSM As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LookUpEdit_VendorList As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LCI_VendorList As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_RefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_ReferenceNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents memo_Remark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LalamoveDS As LalamoveDataSet
    Friend WithEvents GV_AcCSD As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocumentTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocumentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipTel1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipTel2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNetAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomerName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AcCSMTableAdapter As LalamoveDataSetTableAdapters.AcCSMTableAdapter
    Friend WithEvents colItemNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUomQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemTotalWGST As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
End Class
