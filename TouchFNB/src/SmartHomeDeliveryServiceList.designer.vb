<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SmartHomeDeliveryServiceList
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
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
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.GV_DocNo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAcHomeDeliveryServiceOrderMGUID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdMaster = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvMaster = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSave_HDS_MasterLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestore_HDS_MasterDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.NewHomeDeliveryServiceDS = New TouchFNB.NewHomeDeliveryServiceDataSet()
        Me.gvMaster = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAcHomeDeliveryServiceOrderMGUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferenceNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelTopFilter = New System.Windows.Forms.Panel()
        Me.XtraTabControlOrderType = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage_HDS = New DevExpress.XtraTab.XtraTabPage()
        Me.TileBar1Delivery = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup3 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.btn_tileItem_CreateNewDelivery = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroupDelivery = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItemD2_ON_GOING = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD4_COMPLETED = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem_CANCELED = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.PanelOrder = New System.Windows.Forms.Panel()
        Me.HomeDeliveryServiceDS = New TouchFNB.HomeDeliveryServiceDataSet()
        Me.bsDoDocument = New System.Windows.Forms.BindingSource(Me.components)
        Me.cms_gvDetail = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSave_HDS_DetailItemsLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestore_HDS_ItemsDetailDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsDetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.acvw_AcLalamoveDODocumentNoTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter()
        Me.AcFirstPartyDeliveryOrderMTableAdapter = New TouchFNB.HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderMTableAdapter()
        Me.AcFirstPartyDeliveryOrderDTableAdapter = New TouchFNB.HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderDTableAdapter()
        Me.AcFirstPartyDODocumentNoTableAdapter = New TouchFNB.HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDODocumentNoTableAdapter()
        Me.AcHomeDeliveryServiceOrderMTableAdapter = New TouchFNB.NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceOrderMTableAdapter()
        CType(Me.GV_DocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvMaster.SuspendLayout()
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewHomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTopFilter.SuspendLayout()
        CType(Me.XtraTabControlOrderType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControlOrderType.SuspendLayout()
        Me.XtraTabPage_HDS.SuspendLayout()
        Me.PanelOrder.SuspendLayout()
        CType(Me.HomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDoDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvDetail.SuspendLayout()
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GV_DocNo
        '
        Me.GV_DocNo.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAcHomeDeliveryServiceOrderMGUID1, Me.colDocumentNo, Me.colCustomerName})
        Me.GV_DocNo.DetailHeight = 284
        Me.GV_DocNo.GridControl = Me.grdMaster
        Me.GV_DocNo.Name = "GV_DocNo"
        Me.GV_DocNo.OptionsCustomization.AllowGroup = False
        Me.GV_DocNo.OptionsView.ShowGroupPanel = False
        Me.GV_DocNo.ViewCaption = "Document List"
        '
        'colAcHomeDeliveryServiceOrderMGUID1
        '
        Me.colAcHomeDeliveryServiceOrderMGUID1.Caption = "Guid"
        Me.colAcHomeDeliveryServiceOrderMGUID1.FieldName = "AcHomeDeliveryServiceOrderMGUID"
        Me.colAcHomeDeliveryServiceOrderMGUID1.MinWidth = 19
        Me.colAcHomeDeliveryServiceOrderMGUID1.Name = "colAcHomeDeliveryServiceOrderMGUID1"
        Me.colAcHomeDeliveryServiceOrderMGUID1.Width = 70
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.MinWidth = 19
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 0
        Me.colDocumentNo.Width = 241
        '
        'colCustomerName
        '
        Me.colCustomerName.FieldName = "CustomerName"
        Me.colCustomerName.MinWidth = 19
        Me.colCustomerName.Name = "colCustomerName"
        Me.colCustomerName.Visible = True
        Me.colCustomerName.VisibleIndex = 1
        Me.colCustomerName.Width = 922
        '
        'grdMaster
        '
        Me.grdMaster.ContextMenuStrip = Me.cms_gvMaster
        Me.grdMaster.DataSource = Me.bsMaster
        Me.grdMaster.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'grdMaster.EmbeddedNavigator
        '
        Me.grdMaster.EmbeddedNavigator.Buttons.Append.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.CancelEdit.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Edit.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.EndEdit.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.NextPage.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.PrevPage.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Remove.Enabled = False
        Me.grdMaster.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        GridLevelNode1.LevelTemplate = Me.GV_DocNo
        GridLevelNode1.RelationName = "AcHomeDeliveryServiceOrderM_AcvwHomeDeliveryServiceDocNo"
        Me.grdMaster.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grdMaster.Location = New System.Drawing.Point(0, 0)
        Me.grdMaster.MainView = Me.gvMaster
        Me.grdMaster.Name = "grdMaster"
        Me.grdMaster.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepCheckEdit})
        Me.grdMaster.Size = New System.Drawing.Size(900, 560)
        Me.grdMaster.TabIndex = 3
        Me.grdMaster.UseEmbeddedNavigator = True
        Me.grdMaster.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMaster, Me.GV_DocNo})
        '
        'cms_gvMaster
        '
        Me.cms_gvMaster.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms_gvMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave_HDS_MasterLayout, Me.btnRestore_HDS_MasterDefault})
        Me.cms_gvMaster.Name = "cmsGrid"
        Me.cms_gvMaster.Size = New System.Drawing.Size(233, 48)
        '
        'btnSave_HDS_MasterLayout
        '
        Me.btnSave_HDS_MasterLayout.Name = "btnSave_HDS_MasterLayout"
        Me.btnSave_HDS_MasterLayout.Size = New System.Drawing.Size(232, 22)
        Me.btnSave_HDS_MasterLayout.Text = "Save Master Layout"
        '
        'btnRestore_HDS_MasterDefault
        '
        Me.btnRestore_HDS_MasterDefault.Name = "btnRestore_HDS_MasterDefault"
        Me.btnRestore_HDS_MasterDefault.Size = New System.Drawing.Size(232, 22)
        Me.btnRestore_HDS_MasterDefault.Text = "Restore Master Default Layout"
        '
        'bsMaster
        '
        Me.bsMaster.DataMember = "AcHomeDeliveryServiceOrderM"
        Me.bsMaster.DataSource = Me.NewHomeDeliveryServiceDS
        '
        'NewHomeDeliveryServiceDS
        '
        Me.NewHomeDeliveryServiceDS.DataSetName = "NewHomeDeliveryServiceDS"
        Me.NewHomeDeliveryServiceDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvMaster
        '
        Me.gvMaster.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.gvMaster.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.gvMaster.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvMaster.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvMaster.Appearance.Empty.Options.UseBackColor = True
        Me.gvMaster.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.gvMaster.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMaster.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.gvMaster.Appearance.Row.Options.UseFont = True
        Me.gvMaster.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.gvMaster.Appearance.ViewCaption.BackColor2 = System.Drawing.Color.White
        Me.gvMaster.Appearance.ViewCaption.Options.UseBackColor = True
        Me.gvMaster.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAcHomeDeliveryServiceOrderMGUID, Me.colDeliveryStatus, Me.colDeliveryVendor, Me.colReferenceNo, Me.colDeliveryRemark, Me.colCreateDate})
        Me.gvMaster.CustomizationFormBounds = New System.Drawing.Rectangle(537, 205, 0, 531)
        Me.gvMaster.DetailHeight = 284
        Me.gvMaster.GridControl = Me.grdMaster
        Me.gvMaster.Name = "gvMaster"
        Me.gvMaster.OptionsBehavior.Editable = False
        Me.gvMaster.OptionsBehavior.ReadOnly = True
        Me.gvMaster.OptionsCustomization.AllowSort = False
        Me.gvMaster.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.gvMaster.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.gvMaster.OptionsView.ColumnAutoWidth = False
        Me.gvMaster.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvMaster.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvMaster.OptionsView.ShowGroupPanel = False
        Me.gvMaster.RowHeight = 37
        Me.gvMaster.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCreateDate, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.gvMaster.ViewCaption = "Master"
        '
        'colAcHomeDeliveryServiceOrderMGUID
        '
        Me.colAcHomeDeliveryServiceOrderMGUID.Caption = "GUID"
        Me.colAcHomeDeliveryServiceOrderMGUID.FieldName = "AcHomeDeliveryServiceOrderMGUID"
        Me.colAcHomeDeliveryServiceOrderMGUID.MinWidth = 19
        Me.colAcHomeDeliveryServiceOrderMGUID.Name = "colAcHomeDeliveryServiceOrderMGUID"
        Me.colAcHomeDeliveryServiceOrderMGUID.Width = 85
        '
        'colDeliveryStatus
        '
        Me.colDeliveryStatus.FieldName = "DeliveryStatus"
        Me.colDeliveryStatus.MinWidth = 19
        Me.colDeliveryStatus.Name = "colDeliveryStatus"
        Me.colDeliveryStatus.Visible = True
        Me.colDeliveryStatus.VisibleIndex = 1
        Me.colDeliveryStatus.Width = 143
        '
        'colDeliveryVendor
        '
        Me.colDeliveryVendor.FieldName = "DeliveryVendor"
        Me.colDeliveryVendor.MinWidth = 19
        Me.colDeliveryVendor.Name = "colDeliveryVendor"
        Me.colDeliveryVendor.Visible = True
        Me.colDeliveryVendor.VisibleIndex = 2
        Me.colDeliveryVendor.Width = 152
        '
        'colReferenceNo
        '
        Me.colReferenceNo.FieldName = "ReferenceNo"
        Me.colReferenceNo.MinWidth = 19
        Me.colReferenceNo.Name = "colReferenceNo"
        Me.colReferenceNo.Visible = True
        Me.colReferenceNo.VisibleIndex = 0
        Me.colReferenceNo.Width = 136
        '
        'colDeliveryRemark
        '
        Me.colDeliveryRemark.FieldName = "DeliveryRemark"
        Me.colDeliveryRemark.MinWidth = 19
        Me.colDeliveryRemark.Name = "colDeliveryRemark"
        Me.colDeliveryRemark.Visible = True
        Me.colDeliveryRemark.VisibleIndex = 3
        Me.colDeliveryRemark.Width = 411
        '
        'colCreateDate
        '
        Me.colCreateDate.DisplayFormat.FormatString = "G"
        Me.colCreateDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.MinWidth = 19
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.Visible = True
        Me.colCreateDate.VisibleIndex = 4
        Me.colCreateDate.Width = 190
        '
        'RepCheckEdit
        '
        Me.RepCheckEdit.AutoHeight = False
        Me.RepCheckEdit.Name = "RepCheckEdit"
        Me.RepCheckEdit.ValueChecked = "Y"
        Me.RepCheckEdit.ValueUnchecked = "N"
        '
        'PanelTopFilter
        '
        Me.PanelTopFilter.Controls.Add(Me.XtraTabControlOrderType)
        Me.PanelTopFilter.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTopFilter.Location = New System.Drawing.Point(0, 0)
        Me.PanelTopFilter.Name = "PanelTopFilter"
        Me.PanelTopFilter.Size = New System.Drawing.Size(900, 140)
        Me.PanelTopFilter.TabIndex = 2
        '
        'XtraTabControlOrderType
        '
        Me.XtraTabControlOrderType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControlOrderType.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControlOrderType.Name = "XtraTabControlOrderType"
        Me.XtraTabControlOrderType.SelectedTabPage = Me.XtraTabPage_HDS
        Me.XtraTabControlOrderType.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControlOrderType.Size = New System.Drawing.Size(900, 140)
        Me.XtraTabControlOrderType.TabIndex = 0
        Me.XtraTabControlOrderType.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage_HDS})
        '
        'XtraTabPage_HDS
        '
        Me.XtraTabPage_HDS.Controls.Add(Me.TileBar1Delivery)
        Me.XtraTabPage_HDS.Name = "XtraTabPage_HDS"
        Me.XtraTabPage_HDS.Size = New System.Drawing.Size(898, 138)
        Me.XtraTabPage_HDS.Text = "Home Delivery Service"
        '
        'TileBar1Delivery
        '
        Me.TileBar1Delivery.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar1Delivery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar1Delivery.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar1Delivery.Groups.Add(Me.TileBarGroup3)
        Me.TileBar1Delivery.Groups.Add(Me.TileBarGroupDelivery)
        Me.TileBar1Delivery.Location = New System.Drawing.Point(0, 0)
        Me.TileBar1Delivery.MaxId = 31
        Me.TileBar1Delivery.Name = "TileBar1Delivery"
        Me.TileBar1Delivery.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar1Delivery.Size = New System.Drawing.Size(898, 138)
        Me.TileBar1Delivery.TabIndex = 1
        Me.TileBar1Delivery.Text = "TileBar1"
        Me.TileBar1Delivery.WideTileWidth = 180
        '
        'TileBarGroup3
        '
        Me.TileBarGroup3.Items.Add(Me.btn_tileItem_CreateNewDelivery)
        Me.TileBarGroup3.Name = "TileBarGroup3"
        Me.TileBarGroup3.Text = "Quick Action"
        '
        'btn_tileItem_CreateNewDelivery
        '
        Me.btn_tileItem_CreateNewDelivery.AppearanceItem.Normal.BackColor = System.Drawing.Color.Green
        Me.btn_tileItem_CreateNewDelivery.AppearanceItem.Normal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_tileItem_CreateNewDelivery.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btn_tileItem_CreateNewDelivery.AppearanceItem.Normal.Options.UseFont = True
        Me.btn_tileItem_CreateNewDelivery.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        TileItemElement2.Appearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Text = "Create New Delivery"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btn_tileItem_CreateNewDelivery.Elements.Add(TileItemElement2)
        Me.btn_tileItem_CreateNewDelivery.Id = 30
        Me.btn_tileItem_CreateNewDelivery.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btn_tileItem_CreateNewDelivery.Name = "btn_tileItem_CreateNewDelivery"
        '
        'TileBarGroupDelivery
        '
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD2_ON_GOING)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD4_COMPLETED)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItem_CANCELED)
        Me.TileBarGroupDelivery.Name = "TileBarGroupDelivery"
        Me.TileBarGroupDelivery.Text = "Status"
        '
        'TileBarItemD2_ON_GOING
        '
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.ForeColor = System.Drawing.Color.Black
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.Options.UseForeColor = True
        Me.TileBarItemD2_ON_GOING.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement4.Text = "0"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemElement6.Text = "ON GOING"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemD2_ON_GOING.Elements.Add(TileItemElement4)
        Me.TileBarItemD2_ON_GOING.Elements.Add(TileItemElement6)
        Me.TileBarItemD2_ON_GOING.Id = 24
        Me.TileBarItemD2_ON_GOING.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemD2_ON_GOING.Name = "TileBarItemD2_ON_GOING"
        '
        'TileBarItemD4_COMPLETED
        '
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.ForeColor = System.Drawing.Color.Black
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.Options.UseForeColor = True
        Me.TileBarItemD4_COMPLETED.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement8.Text = "0"
        TileItemElement10.Text = "COMPLETED"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItemD4_COMPLETED.Elements.Add(TileItemElement8)
        Me.TileBarItemD4_COMPLETED.Elements.Add(TileItemElement10)
        Me.TileBarItemD4_COMPLETED.Id = 25
        Me.TileBarItemD4_COMPLETED.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemD4_COMPLETED.Name = "TileBarItemD4_COMPLETED"
        '
        'TileBarItem_CANCELED
        '
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem_CANCELED.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement12.Text = "0"
        TileItemElement14.Text = "CANCELED"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileBarItem_CANCELED.Elements.Add(TileItemElement12)
        Me.TileBarItem_CANCELED.Elements.Add(TileItemElement14)
        Me.TileBarItem_CANCELED.Id = 28
        Me.TileBarItem_CANCELED.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem_CANCELED.Name = "TileBarItem_CANCELED"
        ToolTipTitleItem1.Text = "Status meaning:"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "User has canceled the order."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.TileBarItem_CANCELED.SuperTip = SuperToolTip1
        '
        'PanelOrder
        '
        Me.PanelOrder.Controls.Add(Me.grdMaster)
        Me.PanelOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelOrder.Location = New System.Drawing.Point(0, 140)
        Me.PanelOrder.Name = "PanelOrder"
        Me.PanelOrder.Size = New System.Drawing.Size(900, 560)
        Me.PanelOrder.TabIndex = 3
        '
        'HomeDeliveryServiceDS
        '
        Me.HomeDeliveryServiceDS.DataSetName = "HomeDeliveryServiceDS"
        Me.HomeDeliveryServiceDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsDoDocument
        '
        Me.bsDoDocument.DataSource = Me.bsMaster
        '
        'cms_gvDetail
        '
        Me.cms_gvDetail.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms_gvDetail.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave_HDS_DetailItemsLayout, Me.btnRestore_HDS_ItemsDetailDefault})
        Me.cms_gvDetail.Name = "cmsGrid"
        Me.cms_gvDetail.Size = New System.Drawing.Size(259, 48)
        '
        'btnSave_HDS_DetailItemsLayout
        '
        Me.btnSave_HDS_DetailItemsLayout.Name = "btnSave_HDS_DetailItemsLayout"
        Me.btnSave_HDS_DetailItemsLayout.Size = New System.Drawing.Size(258, 22)
        Me.btnSave_HDS_DetailItemsLayout.Text = "Save Items Detail Layout"
        '
        'btnRestore_HDS_ItemsDetailDefault
        '
        Me.btnRestore_HDS_ItemsDetailDefault.Name = "btnRestore_HDS_ItemsDetailDefault"
        Me.btnRestore_HDS_ItemsDetailDefault.Size = New System.Drawing.Size(258, 22)
        Me.btnRestore_HDS_ItemsDetailDefault.Text = "Restore Items Detail Default Layout"
        '
        'bsDetail
        '
        Me.bsDetail.DataSource = Me.bsMaster
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'acvw_AcLalamoveDODocumentNoTableAdapter
        '
        Me.acvw_AcLalamoveDODocumentNoTableAdapter.ClearBeforeFill = True
        '
        'AcFirstPartyDeliveryOrderMTableAdapter
        '
        Me.AcFirstPartyDeliveryOrderMTableAdapter.ClearBeforeFill = True
        '
        'AcFirstPartyDeliveryOrderDTableAdapter
        '
        Me.AcFirstPartyDeliveryOrderDTableAdapter.ClearBeforeFill = True
        '
        'AcFirstPartyDODocumentNoTableAdapter
        '
        Me.AcFirstPartyDODocumentNoTableAdapter.ClearBeforeFill = True
        '
        'AcHomeDeliveryServiceOrderMTableAdapter
        '
        Me.AcHomeDeliveryServiceOrderMTableAdapter.ClearBeforeFill = True
        '
        'SmartHomeDeliveryServiceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ContextMenuStrip = Me.cms_gvMaster
        Me.Controls.Add(Me.PanelOrder)
        Me.Controls.Add(Me.PanelTopFilter)
        Me.Name = "SmartHomeDeliveryServiceList"
        Me.Size = New System.Drawing.Size(900, 700)
        CType(Me.GV_DocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvMaster.ResumeLayout(False)
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewHomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTopFilter.ResumeLayout(False)
        CType(Me.XtraTabControlOrderType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControlOrderType.ResumeLayout(False)
        Me.XtraTabPage_HDS.ResumeLayout(False)
        Me.PanelOrder.ResumeLayout(False)
        CType(Me.HomeDeliveryServiceDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDoDocument, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvDetail.ResumeLayout(False)
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelTopFilter As Panel
    Friend WithEvents PanelOrder As Panel
    Public WithEvents grdMaster As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMaster As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControlOrderType As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage_HDS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TileBar1Delivery As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroupDelivery As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents bsMaster As BindingSource
    Friend WithEvents FNBDataSet As FNBDataSet
    Friend WithEvents bsDetail As BindingSource
    Friend WithEvents cms_gvMaster As ContextMenuStrip
    Friend WithEvents btnSave_HDS_MasterLayout As ToolStripMenuItem
    Friend WithEvents btnRestore_HDS_MasterDefault As ToolStripMenuItem
    Friend WithEvents cms_gvDetail As ContextMenuStrip
    Friend WithEvents btnSave_HDS_DetailItemsLayout As ToolStripMenuItem
    Friend WithEvents btnRestore_HDS_ItemsDetailDefault As ToolStripMenuItem
    Friend WithEvents RepCheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents TileBarItemD2_ON_GOING As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD4_COMPLETED As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents bsDoDocument As BindingSource
    Friend WithEvents acvw_AcLalamoveDODocumentNoTableAdapter As LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter
    Friend WithEvents btn_tileItem_CreateNewDelivery As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup3 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents HomeDeliveryServiceDS As HomeDeliveryServiceDataSet
    Friend WithEvents AcFirstPartyDeliveryOrderMTableAdapter As HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderMTableAdapter
    Friend WithEvents AcFirstPartyDeliveryOrderDTableAdapter As HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDeliveryOrderDTableAdapter
    Friend WithEvents AcFirstPartyDODocumentNoTableAdapter As HomeDeliveryServiceDataSetTableAdapters.AcFirstPartyDODocumentNoTableAdapter
    Friend WithEvents TileBarItem_CANCELED As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents NewHomeDeliveryServiceDS As NewHomeDeliveryServiceDataSet
    Friend WithEvents GV_DocNo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAcHomeDeliveryServiceOrderMGUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferenceNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryRemark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AcHomeDeliveryServiceOrderMTableAdapter As NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceOrderMTableAdapter
    Friend WithEvents colDeliveryVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcHomeDeliveryServiceOrderMGUID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomerName As DevExpress.XtraGrid.Columns.GridColumn

End Class
