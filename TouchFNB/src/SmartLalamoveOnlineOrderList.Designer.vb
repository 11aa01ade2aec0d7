<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SmartLalamoveOnlineOrderList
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
        Dim colStopIndex As DevExpress.XtraGrid.Columns.GridColumn
        Dim RepositoryItemButtonEdit1_SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim RepositoryItemButtonEdit1_SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim RepositoryItemButtonEdit1_SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim RepositoryItemButtonEdit1_SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim RepositoryItemButtonEdit2_SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim RepositoryItemButtonEdit2_SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim RepositoryItemButtonEdit2_SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim RepositoryItemButtonEdit2_SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RepositoryItem_btnToPayment_L2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GV_M_DoDoc = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAcLalamoveGuid1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentNo_L2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerName_L2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStopIndex_L2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colstatus_L2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_DirectPaymentLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItem_btnToDirectPaymentLink = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colFullStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDirectPaymentLinkStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdMaster = New DevExpress.XtraGrid.GridControl()
        Me.cms_gvMaster = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveMasterLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreMasterDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.Lalamove_DataSet = New TouchFNB.LalamoveDataSet()
        Me.gvMaster = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAcLalamoveDeliveryOrderMID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeliveryStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colServiceType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colScheduleAt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiclePlateNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAdditionalServices = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsRequireProofOfDelivery = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepCheckItem = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colShareLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateAt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentNoList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerNameList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcLalamoveGUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHoldBillNoList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalBillAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelTopFilter = New System.Windows.Forms.Panel()
        Me.XtraTabControlOrderType = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageDelivery = New DevExpress.XtraTab.XtraTabPage()
        Me.TileBar1Delivery = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup_NewDelivery = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.btn_tileItem_CreateNewDelivery = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup_CustomerStatus = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItem_QUOTED = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem_QUOTED_PAID = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroupDelivery = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.TileBarItemD1_ASSIGNING_DRIVER = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD2_ON_GOING = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD3_PICKED_UP = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItemD4_COMPLETED = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem_EXPIRED = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem_CANCELED = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarItem_REJECTED = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.PanelOrder = New System.Windows.Forms.Panel()
        Me.bsDoDocument = New System.Windows.Forms.BindingSource(Me.components)
        Me.cms_gvDetail = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnSaveDetailItemsLayout = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRestoreItemsDetailDefault = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsDetail = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.LalamoveDS_AcLalamoveDeliveryOrderM_TableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter()
        Me.LalamoveDS_AcLalamoveDeliveryOrderD_TableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter()
        Me.acvw_AcLalamoveDODocumentNoTableAdapter = New TouchFNB.LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter()
        colStopIndex = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.RepositoryItem_btnToPayment_L2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GV_M_DoDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItem_btnToDirectPaymentLink, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvMaster.SuspendLayout()
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Lalamove_DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepCheckItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTopFilter.SuspendLayout()
        CType(Me.XtraTabControlOrderType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControlOrderType.SuspendLayout()
        Me.XtraTabPageDelivery.SuspendLayout()
        Me.PanelOrder.SuspendLayout()
        CType(Me.bsDoDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms_gvDetail.SuspendLayout()
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colStopIndex
        '
        colStopIndex.Caption = "Go To Payment"
        colStopIndex.ColumnEdit = Me.RepositoryItem_btnToPayment_L2
        colStopIndex.FieldName = "col_GoToPayment_L2"
        colStopIndex.MinWidth = 19
        colStopIndex.Name = "col_GoToPayment_L2"
        colStopIndex.Visible = True
        colStopIndex.VisibleIndex = 2
        colStopIndex.Width = 70
        '
        'RepositoryItem_btnToPayment_L2
        '
        Me.RepositoryItem_btnToPayment_L2.AutoHeight = False
        RepositoryItemButtonEdit1_SerializableAppearanceObject1.BackColor = System.Drawing.Color.White
        RepositoryItemButtonEdit1_SerializableAppearanceObject1.BackColor2 = System.Drawing.Color.Lime
        RepositoryItemButtonEdit1_SerializableAppearanceObject1.BorderColor = System.Drawing.Color.Lime
        RepositoryItemButtonEdit1_SerializableAppearanceObject1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        RepositoryItemButtonEdit1_SerializableAppearanceObject1.Options.UseBackColor = True
        RepositoryItemButtonEdit1_SerializableAppearanceObject1.Options.UseBorderColor = True
        RepositoryItemButtonEdit1_SerializableAppearanceObject1.Options.UseFont = True
        RepositoryItemButtonEdit1_SerializableAppearanceObject4.BackColor = System.Drawing.Color.Gray
        RepositoryItemButtonEdit1_SerializableAppearanceObject4.Options.UseBackColor = True
        Me.RepositoryItem_btnToPayment_L2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Payment", -1, True, True, False, New DevExpress.XtraEditors.Controls.EditorButtonImageOptions(), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), RepositoryItemButtonEdit1_SerializableAppearanceObject1, RepositoryItemButtonEdit1_SerializableAppearanceObject2, RepositoryItemButtonEdit1_SerializableAppearanceObject3, RepositoryItemButtonEdit1_SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItem_btnToPayment_L2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RepositoryItem_btnToPayment_L2.Name = "RepositoryItem_btnToPayment_L2"
        Me.RepositoryItem_btnToPayment_L2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GV_M_DoDoc
        '
        Me.GV_M_DoDoc.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GV_M_DoDoc.Appearance.FocusedRow.Options.UseFont = True
        Me.GV_M_DoDoc.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GV_M_DoDoc.Appearance.HeaderPanel.Options.UseFont = True
        Me.GV_M_DoDoc.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GV_M_DoDoc.Appearance.Row.Options.UseFont = True
        Me.GV_M_DoDoc.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAcLalamoveGuid1, Me.colDocumentNo_L2, Me.colCustomerName_L2, Me.colStopIndex_L2, Me.colstatus_L2, colStopIndex, Me.col_DirectPaymentLink, Me.colFullStatus, Me.colDirectPaymentLinkStatus})
        Me.GV_M_DoDoc.DetailHeight = 284
        Me.GV_M_DoDoc.GridControl = Me.grdMaster
        Me.GV_M_DoDoc.Name = "GV_M_DoDoc"
        Me.GV_M_DoDoc.OptionsBehavior.ReadOnly = True
        Me.GV_M_DoDoc.OptionsCustomization.AllowGroup = False
        Me.GV_M_DoDoc.OptionsView.ShowGroupPanel = False
        Me.GV_M_DoDoc.ViewCaption = "DocumentNo list"
        '
        'colAcLalamoveGuid1
        '
        Me.colAcLalamoveGuid1.FieldName = "AcLalamoveGuid"
        Me.colAcLalamoveGuid1.MinWidth = 19
        Me.colAcLalamoveGuid1.Name = "colAcLalamoveGuid1"
        Me.colAcLalamoveGuid1.Width = 70
        '
        'colDocumentNo_L2
        '
        Me.colDocumentNo_L2.FieldName = "DocumentNo"
        Me.colDocumentNo_L2.MinWidth = 19
        Me.colDocumentNo_L2.Name = "colDocumentNo_L2"
        Me.colDocumentNo_L2.Visible = True
        Me.colDocumentNo_L2.VisibleIndex = 0
        Me.colDocumentNo_L2.Width = 70
        '
        'colCustomerName_L2
        '
        Me.colCustomerName_L2.FieldName = "CustomerName"
        Me.colCustomerName_L2.MinWidth = 19
        Me.colCustomerName_L2.Name = "colCustomerName_L2"
        Me.colCustomerName_L2.Visible = True
        Me.colCustomerName_L2.VisibleIndex = 1
        Me.colCustomerName_L2.Width = 70
        '
        'colStopIndex_L2
        '
        Me.colStopIndex_L2.FieldName = "StopIndex"
        Me.colStopIndex_L2.MinWidth = 19
        Me.colStopIndex_L2.Name = "colStopIndex_L2"
        Me.colStopIndex_L2.Width = 70
        '
        'colstatus_L2
        '
        Me.colstatus_L2.Caption = "Short Status"
        Me.colstatus_L2.FieldName = "status"
        Me.colstatus_L2.MinWidth = 19
        Me.colstatus_L2.Name = "colstatus_L2"
        Me.colstatus_L2.Width = 70
        '
        'col_DirectPaymentLink
        '
        Me.col_DirectPaymentLink.Caption = "Payment Link"
        Me.col_DirectPaymentLink.ColumnEdit = Me.RepositoryItem_btnToDirectPaymentLink
        Me.col_DirectPaymentLink.MinWidth = 19
        Me.col_DirectPaymentLink.Name = "col_DirectPaymentLink"
        Me.col_DirectPaymentLink.Visible = True
        Me.col_DirectPaymentLink.VisibleIndex = 3
        Me.col_DirectPaymentLink.Width = 70
        '
        'RepositoryItem_btnToDirectPaymentLink
        '
        Me.RepositoryItem_btnToDirectPaymentLink.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.RepositoryItem_btnToDirectPaymentLink.Appearance.Options.UseFont = True
        Me.RepositoryItem_btnToDirectPaymentLink.AutoHeight = False
        RepositoryItemButtonEdit2_SerializableAppearanceObject1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        RepositoryItemButtonEdit2_SerializableAppearanceObject1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        RepositoryItemButtonEdit2_SerializableAppearanceObject1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        RepositoryItemButtonEdit2_SerializableAppearanceObject1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        RepositoryItemButtonEdit2_SerializableAppearanceObject1.Options.UseBackColor = True
        RepositoryItemButtonEdit2_SerializableAppearanceObject1.Options.UseBorderColor = True
        RepositoryItemButtonEdit2_SerializableAppearanceObject1.Options.UseFont = True
        RepositoryItemButtonEdit2_SerializableAppearanceObject4.BackColor = System.Drawing.Color.Gray
        RepositoryItemButtonEdit2_SerializableAppearanceObject4.Options.UseBackColor = True
        Me.RepositoryItem_btnToDirectPaymentLink.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Direct Payment Link", -1, True, True, False, New DevExpress.XtraEditors.Controls.EditorButtonImageOptions(), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), RepositoryItemButtonEdit2_SerializableAppearanceObject1, RepositoryItemButtonEdit2_SerializableAppearanceObject2, RepositoryItemButtonEdit2_SerializableAppearanceObject3, RepositoryItemButtonEdit2_SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItem_btnToDirectPaymentLink.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.RepositoryItem_btnToDirectPaymentLink.Name = "RepositoryItem_btnToDirectPaymentLink"
        Me.RepositoryItem_btnToDirectPaymentLink.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colFullStatus
        '
        Me.colFullStatus.Caption = "Status"
        Me.colFullStatus.FieldName = "FullStatus"
        Me.colFullStatus.MinWidth = 19
        Me.colFullStatus.Name = "colFullStatus"
        Me.colFullStatus.Width = 70
        '
        'colDirectPaymentLinkStatus
        '
        Me.colDirectPaymentLinkStatus.Caption = "Payment Link Status"
        Me.colDirectPaymentLinkStatus.FieldName = "DirectPaymentLinkStatus"
        Me.colDirectPaymentLinkStatus.MinWidth = 19
        Me.colDirectPaymentLinkStatus.Name = "colDirectPaymentLinkStatus"
        Me.colDirectPaymentLinkStatus.Visible = True
        Me.colDirectPaymentLinkStatus.VisibleIndex = 4
        Me.colDirectPaymentLinkStatus.Width = 70
        '
        'grdMaster
        '
        Me.grdMaster.ContextMenuStrip = Me.cms_gvMaster
        Me.grdMaster.DataSource = Me.bsMaster
        Me.grdMaster.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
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
        GridLevelNode1.LevelTemplate = Me.GV_M_DoDoc
        GridLevelNode1.RelationName = "AcvwLalmoveDeliveryOrderM_acvw_AcLalamoveDODocumentNo"
        Me.grdMaster.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.grdMaster.Location = New System.Drawing.Point(0, 0)
        Me.grdMaster.MainView = Me.gvMaster
        Me.grdMaster.Name = "grdMaster"
        Me.grdMaster.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepCheckItem, Me.RepositoryItem_btnToPayment_L2, Me.RepositoryItem_btnToDirectPaymentLink})
        Me.grdMaster.ShowOnlyPredefinedDetails = True
        Me.grdMaster.Size = New System.Drawing.Size(900, 560)
        Me.grdMaster.TabIndex = 3
        Me.grdMaster.UseEmbeddedNavigator = True
        Me.grdMaster.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMaster, Me.GV_M_DoDoc})
        '
        'cms_gvMaster
        '
        Me.cms_gvMaster.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms_gvMaster.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveMasterLayout, Me.btnRestoreMasterDefault})
        Me.cms_gvMaster.Name = "cmsGrid"
        Me.cms_gvMaster.Size = New System.Drawing.Size(233, 48)
        '
        'btnSaveMasterLayout
        '
        Me.btnSaveMasterLayout.Name = "btnSaveMasterLayout"
        Me.btnSaveMasterLayout.Size = New System.Drawing.Size(232, 22)
        Me.btnSaveMasterLayout.Text = "Save Master Layout"
        '
        'btnRestoreMasterDefault
        '
        Me.btnRestoreMasterDefault.Name = "btnRestoreMasterDefault"
        Me.btnRestoreMasterDefault.Size = New System.Drawing.Size(232, 22)
        Me.btnRestoreMasterDefault.Text = "Restore Master Default Layout"
        '
        'bsMaster
        '
        Me.bsMaster.DataMember = "AcvwLalmoveDeliveryOrderM"
        Me.bsMaster.DataSource = Me.Lalamove_DataSet
        '
        'Lalamove_DataSet
        '
        Me.Lalamove_DataSet.DataSetName = "LalamoveDataSet"
        Me.Lalamove_DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gvMaster
        '
        Me.gvMaster.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.gvMaster.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.gvMaster.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvMaster.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvMaster.Appearance.Empty.Options.UseBackColor = True
        Me.gvMaster.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvMaster.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvMaster.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.gvMaster.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvMaster.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.gvMaster.Appearance.Row.Options.UseFont = True
        Me.gvMaster.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvMaster.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvMaster.Appearance.ViewCaption.BackColor = System.Drawing.Color.White
        Me.gvMaster.Appearance.ViewCaption.BackColor2 = System.Drawing.Color.White
        Me.gvMaster.Appearance.ViewCaption.Options.UseBackColor = True
        Me.gvMaster.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAcLalamoveDeliveryOrderMID, Me.colDeliveryStatus, Me.colPrice, Me.colServiceType, Me.colScheduleAt, Me.colDriverId, Me.colDriverName, Me.colDriverPhone, Me.colVehiclePlateNo, Me.colRequesterName, Me.colRequesterContact, Me.colAdditionalServices, Me.colIsRequireProofOfDelivery, Me.colShareLink, Me.colCreateAt, Me.colDocumentNoList, Me.colCustomerNameList, Me.colAcLalamoveGUID, Me.colHoldBillNoList, Me.colTotalBillAmount})
        Me.gvMaster.CustomizationFormBounds = New System.Drawing.Rectangle(537, 205, 0, 531)
        Me.gvMaster.DetailHeight = 284
        Me.gvMaster.GridControl = Me.grdMaster
        Me.gvMaster.Name = "gvMaster"
        Me.gvMaster.OptionsBehavior.EditorShowMode = DevExpress.Utils.EditorShowMode.Click
        Me.gvMaster.OptionsBehavior.ReadOnly = True
        Me.gvMaster.OptionsCustomization.AllowSort = False
        Me.gvMaster.OptionsDetail.EnableDetailToolTip = True
        Me.gvMaster.OptionsFind.AlwaysVisible = True
        Me.gvMaster.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.gvMaster.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Fast
        Me.gvMaster.OptionsView.ColumnAutoWidth = False
        Me.gvMaster.OptionsView.HeaderFilterButtonShowMode = DevExpress.XtraEditors.Controls.FilterButtonShowMode.Button
        Me.gvMaster.OptionsView.ShowGroupPanel = False
        Me.gvMaster.RowHeight = 37
        Me.gvMaster.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCreateAt, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colAcLalamoveDeliveryOrderMID
        '
        Me.colAcLalamoveDeliveryOrderMID.Caption = "Lalamove Order ID"
        Me.colAcLalamoveDeliveryOrderMID.FieldName = "AcLalamoveDeliveryOrderMID"
        Me.colAcLalamoveDeliveryOrderMID.MinWidth = 15
        Me.colAcLalamoveDeliveryOrderMID.Name = "colAcLalamoveDeliveryOrderMID"
        Me.colAcLalamoveDeliveryOrderMID.Width = 147
        '
        'colDeliveryStatus
        '
        Me.colDeliveryStatus.FieldName = "DeliveryStatus"
        Me.colDeliveryStatus.MinWidth = 15
        Me.colDeliveryStatus.Name = "colDeliveryStatus"
        Me.colDeliveryStatus.Width = 137
        '
        'colPrice
        '
        Me.colPrice.Caption = "Delivery Fee"
        Me.colPrice.FieldName = "Price"
        Me.colPrice.MinWidth = 15
        Me.colPrice.Name = "colPrice"
        Me.colPrice.Width = 120
        '
        'colServiceType
        '
        Me.colServiceType.FieldName = "ServiceType"
        Me.colServiceType.MinWidth = 15
        Me.colServiceType.Name = "colServiceType"
        Me.colServiceType.Visible = True
        Me.colServiceType.VisibleIndex = 4
        Me.colServiceType.Width = 124
        '
        'colScheduleAt
        '
        Me.colScheduleAt.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm tt"
        Me.colScheduleAt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colScheduleAt.FieldName = "ScheduleAt"
        Me.colScheduleAt.MinWidth = 15
        Me.colScheduleAt.Name = "colScheduleAt"
        Me.colScheduleAt.Visible = True
        Me.colScheduleAt.VisibleIndex = 5
        Me.colScheduleAt.Width = 175
        '
        'colDriverId
        '
        Me.colDriverId.FieldName = "DriverId"
        Me.colDriverId.MinWidth = 15
        Me.colDriverId.Name = "colDriverId"
        Me.colDriverId.Width = 85
        '
        'colDriverName
        '
        Me.colDriverName.FieldName = "DriverName"
        Me.colDriverName.MinWidth = 15
        Me.colDriverName.Name = "colDriverName"
        Me.colDriverName.Visible = True
        Me.colDriverName.VisibleIndex = 6
        Me.colDriverName.Width = 121
        '
        'colDriverPhone
        '
        Me.colDriverPhone.FieldName = "DriverPhone"
        Me.colDriverPhone.MinWidth = 15
        Me.colDriverPhone.Name = "colDriverPhone"
        Me.colDriverPhone.Visible = True
        Me.colDriverPhone.VisibleIndex = 7
        Me.colDriverPhone.Width = 107
        '
        'colVehiclePlateNo
        '
        Me.colVehiclePlateNo.Caption = "Driver Vehicle Number"
        Me.colVehiclePlateNo.FieldName = "VehiclePlateNo"
        Me.colVehiclePlateNo.MinWidth = 15
        Me.colVehiclePlateNo.Name = "colVehiclePlateNo"
        Me.colVehiclePlateNo.Visible = True
        Me.colVehiclePlateNo.VisibleIndex = 8
        Me.colVehiclePlateNo.Width = 104
        '
        'colRequesterName
        '
        Me.colRequesterName.FieldName = "RequesterName"
        Me.colRequesterName.MinWidth = 15
        Me.colRequesterName.Name = "colRequesterName"
        Me.colRequesterName.Width = 102
        '
        'colRequesterContact
        '
        Me.colRequesterContact.FieldName = "RequesterContact"
        Me.colRequesterContact.MinWidth = 15
        Me.colRequesterContact.Name = "colRequesterContact"
        Me.colRequesterContact.Width = 102
        '
        'colAdditionalServices
        '
        Me.colAdditionalServices.FieldName = "AdditionalServices"
        Me.colAdditionalServices.MinWidth = 15
        Me.colAdditionalServices.Name = "colAdditionalServices"
        Me.colAdditionalServices.Width = 98
        '
        'colIsRequireProofOfDelivery
        '
        Me.colIsRequireProofOfDelivery.Caption = "Is Require Proof Of Delivery"
        Me.colIsRequireProofOfDelivery.ColumnEdit = Me.RepCheckItem
        Me.colIsRequireProofOfDelivery.FieldName = "IsRequireProofOfDelivery"
        Me.colIsRequireProofOfDelivery.MinWidth = 15
        Me.colIsRequireProofOfDelivery.Name = "colIsRequireProofOfDelivery"
        Me.colIsRequireProofOfDelivery.Width = 94
        '
        'RepCheckItem
        '
        Me.RepCheckItem.AutoHeight = False
        Me.RepCheckItem.Name = "RepCheckItem"
        Me.RepCheckItem.ValueChecked = "Y"
        Me.RepCheckItem.ValueUnchecked = "N"
        '
        'colShareLink
        '
        Me.colShareLink.FieldName = "ShareLink"
        Me.colShareLink.MinWidth = 15
        Me.colShareLink.Name = "colShareLink"
        Me.colShareLink.Width = 103
        '
        'colCreateAt
        '
        Me.colCreateAt.Caption = "Create At"
        Me.colCreateAt.DisplayFormat.FormatString = "G"
        Me.colCreateAt.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colCreateAt.FieldName = "CreateAt"
        Me.colCreateAt.MinWidth = 15
        Me.colCreateAt.Name = "colCreateAt"
        Me.colCreateAt.Visible = True
        Me.colCreateAt.VisibleIndex = 0
        Me.colCreateAt.Width = 202
        '
        'colDocumentNoList
        '
        Me.colDocumentNoList.FieldName = "DocumentNoList"
        Me.colDocumentNoList.MinWidth = 15
        Me.colDocumentNoList.Name = "colDocumentNoList"
        Me.colDocumentNoList.Visible = True
        Me.colDocumentNoList.VisibleIndex = 1
        Me.colDocumentNoList.Width = 169
        '
        'colCustomerNameList
        '
        Me.colCustomerNameList.FieldName = "CustomerNameList"
        Me.colCustomerNameList.MinWidth = 19
        Me.colCustomerNameList.Name = "colCustomerNameList"
        Me.colCustomerNameList.Visible = True
        Me.colCustomerNameList.VisibleIndex = 3
        Me.colCustomerNameList.Width = 161
        '
        'colAcLalamoveGUID
        '
        Me.colAcLalamoveGUID.FieldName = "AcLalamoveGUID"
        Me.colAcLalamoveGUID.MinWidth = 15
        Me.colAcLalamoveGUID.Name = "colAcLalamoveGUID"
        Me.colAcLalamoveGUID.Width = 126
        '
        'colHoldBillNoList
        '
        Me.colHoldBillNoList.Caption = "HoldBill No List"
        Me.colHoldBillNoList.FieldName = "HoldBillNoList"
        Me.colHoldBillNoList.MinWidth = 19
        Me.colHoldBillNoList.Name = "colHoldBillNoList"
        Me.colHoldBillNoList.Visible = True
        Me.colHoldBillNoList.VisibleIndex = 2
        Me.colHoldBillNoList.Width = 121
        '
        'colTotalBillAmount
        '
        Me.colTotalBillAmount.Caption = "Total Bill Amount"
        Me.colTotalBillAmount.FieldName = "TotalBillAmount"
        Me.colTotalBillAmount.MinWidth = 19
        Me.colTotalBillAmount.Name = "colTotalBillAmount"
        Me.colTotalBillAmount.Visible = True
        Me.colTotalBillAmount.VisibleIndex = 9
        Me.colTotalBillAmount.Width = 103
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
        Me.XtraTabControlOrderType.SelectedTabPage = Me.XtraTabPageDelivery
        Me.XtraTabControlOrderType.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControlOrderType.Size = New System.Drawing.Size(900, 140)
        Me.XtraTabControlOrderType.TabIndex = 0
        Me.XtraTabControlOrderType.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageDelivery})
        '
        'XtraTabPageDelivery
        '
        Me.XtraTabPageDelivery.Controls.Add(Me.TileBar1Delivery)
        Me.XtraTabPageDelivery.Name = "XtraTabPageDelivery"
        Me.XtraTabPageDelivery.Size = New System.Drawing.Size(898, 138)
        Me.XtraTabPageDelivery.Text = "Delivery"
        '
        'TileBar1Delivery
        '
        Me.TileBar1Delivery.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar1Delivery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileBar1Delivery.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar1Delivery.Groups.Add(Me.TileBarGroup_NewDelivery)
        Me.TileBar1Delivery.Groups.Add(Me.TileBarGroup_CustomerStatus)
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
        'TileBarGroup_NewDelivery
        '
        Me.TileBarGroup_NewDelivery.Items.Add(Me.btn_tileItem_CreateNewDelivery)
        Me.TileBarGroup_NewDelivery.Name = "TileBarGroup_NewDelivery"
        Me.TileBarGroup_NewDelivery.Text = "Quick Action"
        '
        'btn_tileItem_CreateNewDelivery
        '
        Me.btn_tileItem_CreateNewDelivery.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_tileItem_CreateNewDelivery.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btn_tileItem_CreateNewDelivery.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        TileItemElement1.Appearance.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        TileItemElement1.Appearance.Normal.Options.UseFont = True
        TileItemElement1.Text = "Create New Delivery"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btn_tileItem_CreateNewDelivery.Elements.Add(TileItemElement1)
        Me.btn_tileItem_CreateNewDelivery.Id = 30
        Me.btn_tileItem_CreateNewDelivery.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.btn_tileItem_CreateNewDelivery.Name = "btn_tileItem_CreateNewDelivery"
        '
        'TileBarGroup_CustomerStatus
        '
        Me.TileBarGroup_CustomerStatus.Items.Add(Me.TileBarItem_QUOTED)
        Me.TileBarGroup_CustomerStatus.Items.Add(Me.TileBarItem_QUOTED_PAID)
        Me.TileBarGroup_CustomerStatus.Name = "TileBarGroup_CustomerStatus"
        Me.TileBarGroup_CustomerStatus.Text = "Customer Status"
        '
        'TileBarItem_QUOTED
        '
        Me.TileBarItem_QUOTED.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.TileBarItem_QUOTED.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItem_QUOTED.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItem_QUOTED.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem_QUOTED.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement20.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement20.Appearance.Normal.Options.UseFont = True
        TileItemElement20.Text = "0"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement20.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement21.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement21.Appearance.Normal.Options.UseFont = True
        TileItemElement21.Text = "QUOTED"
        TileItemElement21.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItem_QUOTED.Elements.Add(TileItemElement20)
        Me.TileBarItem_QUOTED.Elements.Add(TileItemElement21)
        Me.TileBarItem_QUOTED.Id = 23
        Me.TileBarItem_QUOTED.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem_QUOTED.Name = "TileBarItem_QUOTED"
        '
        'TileBarItem_QUOTED_PAID
        '
        Me.TileBarItem_QUOTED_PAID.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.TileBarItem_QUOTED_PAID.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItem_QUOTED_PAID.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItem_QUOTED_PAID.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem_QUOTED_PAID.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement10.Appearance.Normal.Options.UseFont = True
        TileItemElement10.Text = "0"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement10.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement11.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement11.Appearance.Normal.Options.UseFont = True
        TileItemElement11.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement11.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement11.Text = "QUOTED PAID"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemElement11.TextLocation = New System.Drawing.Point(10, 0)
        Me.TileBarItem_QUOTED_PAID.Elements.Add(TileItemElement10)
        Me.TileBarItem_QUOTED_PAID.Elements.Add(TileItemElement11)
        Me.TileBarItem_QUOTED_PAID.Id = 23
        Me.TileBarItem_QUOTED_PAID.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem_QUOTED_PAID.Name = "TileBarItem_QUOTED_PAID"
        '
        'TileBarGroupDelivery
        '
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD1_ASSIGNING_DRIVER)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD2_ON_GOING)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD3_PICKED_UP)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItemD4_COMPLETED)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItem_EXPIRED)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItem_CANCELED)
        Me.TileBarGroupDelivery.Items.Add(Me.TileBarItem_REJECTED)
        Me.TileBarGroupDelivery.Name = "TileBarGroupDelivery"
        Me.TileBarGroupDelivery.Text = "Lalamove Status"
        '
        'TileBarItemD1_ASSIGNING_DRIVER
        '
        Me.TileBarItemD1_ASSIGNING_DRIVER.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD1_ASSIGNING_DRIVER.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD1_ASSIGNING_DRIVER.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD1_ASSIGNING_DRIVER.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD1_ASSIGNING_DRIVER.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement12.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement12.Appearance.Normal.Options.UseFont = True
        TileItemElement12.Text = "0"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement12.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement13.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement13.Appearance.Normal.Options.UseFont = True
        TileItemElement13.Text = "ASSIGNING DRIVER"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItemD1_ASSIGNING_DRIVER.Elements.Add(TileItemElement12)
        Me.TileBarItemD1_ASSIGNING_DRIVER.Elements.Add(TileItemElement13)
        Me.TileBarItemD1_ASSIGNING_DRIVER.Id = 23
        Me.TileBarItemD1_ASSIGNING_DRIVER.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemD1_ASSIGNING_DRIVER.Name = "TileBarItemD1_ASSIGNING_DRIVER"
        '
        'TileBarItemD2_ON_GOING
        '
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD2_ON_GOING.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD2_ON_GOING.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement14.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement14.Appearance.Normal.Options.UseFont = True
        TileItemElement14.Text = "0"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement14.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement15.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement15.Appearance.Normal.Options.UseFont = True
        TileItemElement15.Text = "ON GOING"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItemD2_ON_GOING.Elements.Add(TileItemElement14)
        Me.TileBarItemD2_ON_GOING.Elements.Add(TileItemElement15)
        Me.TileBarItemD2_ON_GOING.Id = 24
        Me.TileBarItemD2_ON_GOING.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemD2_ON_GOING.Name = "TileBarItemD2_ON_GOING"
        '
        'TileBarItemD3_PICKED_UP
        '
        Me.TileBarItemD3_PICKED_UP.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD3_PICKED_UP.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD3_PICKED_UP.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD3_PICKED_UP.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD3_PICKED_UP.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement16.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement16.Appearance.Normal.Options.UseFont = True
        TileItemElement16.Text = "0"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement16.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement17.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement17.Appearance.Normal.Options.UseFont = True
        TileItemElement17.Text = "PICK UP"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItemD3_PICKED_UP.Elements.Add(TileItemElement16)
        Me.TileBarItemD3_PICKED_UP.Elements.Add(TileItemElement17)
        Me.TileBarItemD3_PICKED_UP.Id = 27
        Me.TileBarItemD3_PICKED_UP.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemD3_PICKED_UP.Name = "TileBarItemD3_PICKED_UP"
        '
        'TileBarItemD4_COMPLETED
        '
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItemD4_COMPLETED.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItemD4_COMPLETED.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement18.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement18.Appearance.Normal.Options.UseFont = True
        TileItemElement18.Text = "0"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement18.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement19.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement19.Appearance.Normal.Options.UseFont = True
        TileItemElement19.Text = "COMPLETED"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItemD4_COMPLETED.Elements.Add(TileItemElement18)
        Me.TileBarItemD4_COMPLETED.Elements.Add(TileItemElement19)
        Me.TileBarItemD4_COMPLETED.Id = 25
        Me.TileBarItemD4_COMPLETED.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItemD4_COMPLETED.Name = "TileBarItemD4_COMPLETED"
        '
        'TileBarItem_EXPIRED
        '
        Me.TileBarItem_EXPIRED.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.TileBarItem_EXPIRED.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItem_EXPIRED.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItem_EXPIRED.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem_EXPIRED.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Text = "0"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement2.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement3.Appearance.Normal.Options.UseFont = True
        TileItemElement3.Text = "EXPIRED"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItem_EXPIRED.Elements.Add(TileItemElement2)
        Me.TileBarItem_EXPIRED.Elements.Add(TileItemElement3)
        Me.TileBarItem_EXPIRED.Id = 26
        Me.TileBarItem_EXPIRED.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem_EXPIRED.Name = "TileBarItem_EXPIRED"
        ToolTipTitleItem1.Text = "Status meaning:"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "The order expired as no drivers accepted the order."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.TileBarItem_EXPIRED.SuperTip = SuperToolTip1
        '
        'TileBarItem_CANCELED
        '
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItem_CANCELED.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem_CANCELED.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement4.Appearance.Normal.Options.UseFont = True
        TileItemElement4.Text = "0"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement5.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement5.Appearance.Normal.Options.UseFont = True
        TileItemElement5.Text = "CANCELED"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItem_CANCELED.Elements.Add(TileItemElement4)
        Me.TileBarItem_CANCELED.Elements.Add(TileItemElement5)
        Me.TileBarItem_CANCELED.Id = 28
        Me.TileBarItem_CANCELED.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem_CANCELED.Name = "TileBarItem_CANCELED"
        ToolTipTitleItem2.Text = "Status meaning:"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "User has canceled the order."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.TileBarItem_CANCELED.SuperTip = SuperToolTip2
        '
        'TileBarItem_REJECTED
        '
        Me.TileBarItem_REJECTED.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.TileBarItem_REJECTED.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TileBarItem_REJECTED.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileBarItem_REJECTED.AppearanceItem.Normal.Options.UseFont = True
        Me.TileBarItem_REJECTED.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement6.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 16.0!)
        TileItemElement6.Appearance.Normal.Options.UseFont = True
        TileItemElement6.Text = "0"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement6.TextLocation = New System.Drawing.Point(0, -5)
        TileItemElement7.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        TileItemElement7.Appearance.Normal.Options.UseFont = True
        TileItemElement7.Text = "REJECTED"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileBarItem_REJECTED.Elements.Add(TileItemElement6)
        Me.TileBarItem_REJECTED.Elements.Add(TileItemElement7)
        Me.TileBarItem_REJECTED.Id = 29
        Me.TileBarItem_REJECTED.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.TileBarItem_REJECTED.Name = "TileBarItem_REJECTED"
        ToolTipTitleItem4.Text = "Status meaning:"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Order matched and rejected by two different drivers."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.TileBarItem_REJECTED.SuperTip = SuperToolTip4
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
        'bsDoDocument
        '
        Me.bsDoDocument.DataMember = "AcvwLalmoveDeliveryOrderM_acvw_AcLalamoveDODocumentNo"
        Me.bsDoDocument.DataSource = Me.bsMaster
        '
        'cms_gvDetail
        '
        Me.cms_gvDetail.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms_gvDetail.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSaveDetailItemsLayout, Me.btnRestoreItemsDetailDefault})
        Me.cms_gvDetail.Name = "cmsGrid"
        Me.cms_gvDetail.Size = New System.Drawing.Size(259, 48)
        '
        'btnSaveDetailItemsLayout
        '
        Me.btnSaveDetailItemsLayout.Name = "btnSaveDetailItemsLayout"
        Me.btnSaveDetailItemsLayout.Size = New System.Drawing.Size(258, 22)
        Me.btnSaveDetailItemsLayout.Text = "Save Items Detail Layout"
        '
        'btnRestoreItemsDetailDefault
        '
        Me.btnRestoreItemsDetailDefault.Name = "btnRestoreItemsDetailDefault"
        Me.btnRestoreItemsDetailDefault.Size = New System.Drawing.Size(258, 22)
        Me.btnRestoreItemsDetailDefault.Text = "Restore Items Detail Default Layout"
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
        'LalamoveDS_AcLalamoveDeliveryOrderM_TableAdapter
        '
        Me.LalamoveDS_AcLalamoveDeliveryOrderM_TableAdapter.ClearBeforeFill = True
        '
        'LalamoveDS_AcLalamoveDeliveryOrderD_TableAdapter
        '
        Me.LalamoveDS_AcLalamoveDeliveryOrderD_TableAdapter.ClearBeforeFill = True
        '
        'acvw_AcLalamoveDODocumentNoTableAdapter
        '
        Me.acvw_AcLalamoveDODocumentNoTableAdapter.ClearBeforeFill = True
        '
        'SmartLalamoveOnlineOrderList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ContextMenuStrip = Me.cms_gvMaster
        Me.Controls.Add(Me.PanelOrder)
        Me.Controls.Add(Me.PanelTopFilter)
        Me.Name = "SmartLalamoveOnlineOrderList"
        Me.Size = New System.Drawing.Size(900, 700)
        CType(Me.RepositoryItem_btnToPayment_L2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GV_M_DoDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItem_btnToDirectPaymentLink, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvMaster.ResumeLayout(False)
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lalamove_DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepCheckItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTopFilter.ResumeLayout(False)
        CType(Me.XtraTabControlOrderType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControlOrderType.ResumeLayout(False)
        Me.XtraTabPageDelivery.ResumeLayout(False)
        Me.PanelOrder.ResumeLayout(False)
        CType(Me.bsDoDocument, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms_gvDetail.ResumeLayout(False)
        CType(Me.bsDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelTopFilter As Windows.Forms.Panel
    Friend WithEvents PanelOrder As Windows.Forms.Panel
    Public WithEvents grdMaster As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMaster As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControlOrderType As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageDelivery As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TileBar1Delivery As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroupDelivery As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents bsMaster As Windows.Forms.BindingSource
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents bsDetail As Windows.Forms.BindingSource
    Friend WithEvents cms_gvMaster As Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSaveMasterLayout As Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRestoreMasterDefault As Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms_gvDetail As Windows.Forms.ContextMenuStrip
    Friend WithEvents btnSaveDetailItemsLayout As Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRestoreItemsDetailDefault As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lalamove_DataSet As TouchFNB.LalamoveDataSet
    Friend WithEvents LalamoveDS_AcLalamoveDeliveryOrderM_TableAdapter As LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
    Friend WithEvents LalamoveDS_AcLalamoveDeliveryOrderD_TableAdapter As LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter
    Friend WithEvents colAcLalamoveDeliveryOrderMID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeliveryStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriverId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServiceType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdditionalServices As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsRequireProofOfDelivery As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepCheckItem As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colShareLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateAt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colScheduleAt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TileBarItemD1_ASSIGNING_DRIVER As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD2_ON_GOING As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD4_COMPLETED As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem_EXPIRED As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItemD3_PICKED_UP As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem_CANCELED As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem_REJECTED As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem_QUOTED As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem_QUOTED_PAID As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents bsDoDocument As BindingSource
    Friend WithEvents acvw_AcLalamoveDODocumentNoTableAdapter As LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter
    Friend WithEvents colDriverName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriverPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiclePlateNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocumentNoList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btn_tileItem_CreateNewDelivery As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup_NewDelivery As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents colAcLalamoveGUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GV_M_DoDoc As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDocumentNo_L2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCustomerName_L2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStopIndex_L2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colstatus_L2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItem_btnToPayment_L2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colAcLalamoveGuid1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TileBarGroup_CustomerStatus As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents colCustomerNameList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItem_btnToDirectPaymentLink As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents col_DirectPaymentLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHoldBillNoList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFullStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalBillAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDirectPaymentLinkStatus As DevExpress.XtraGrid.Columns.GridColumn
End Class
