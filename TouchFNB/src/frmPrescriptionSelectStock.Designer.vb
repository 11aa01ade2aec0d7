<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPrescriptionSelectStock
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrescriptionSelectStock))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.cboSearchBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.lblSearchResult = New DevExpress.XtraEditors.LabelControl()
        Me.gcSearch = New DevExpress.XtraGrid.GridControl()
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvSearch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAdd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkAdd = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUOM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBrand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPosPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colISBN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBrandDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColour = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGstTaxCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSelectedStock = New DevExpress.XtraEditors.LabelControl()
        Me.gcSelected = New DevExpress.XtraGrid.GridControl()
        Me.gvSelected = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSelNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelUOM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelDescription2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelPosPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelPrice2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelPrice3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelPrice4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelPrice5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelISBN = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelBrand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelBrandDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelColour = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelGstTaxCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrintLabel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.cboSearchBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsGrid.SuspendLayout()
        CType(Me.gvSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 73)
        Me.Panel1.TabIndex = 13
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(840, 10)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 99
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(22, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(212, 47)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Prescription"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Controls.Add(Me.btnSearch)
        Me.Panel4.Controls.Add(Me.cboSearchBy)
        Me.Panel4.Controls.Add(Me.txtValue)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 73)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(924, 69)
        Me.Panel4.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.btnSearch.Appearance.Options.UseBackColor = True
        Me.btnSearch.ImageOptions.Image = CType(resources.GetObject("btnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(877, 13)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(35, 36)
        Me.btnSearch.TabIndex = 2
        '
        'cboSearchBy
        '
        Me.cboSearchBy.Location = New System.Drawing.Point(12, 13)
        Me.cboSearchBy.Name = "cboSearchBy"
        Me.cboSearchBy.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearchBy.Properties.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchBy.Properties.Appearance.Options.UseBackColor = True
        Me.cboSearchBy.Properties.Appearance.Options.UseFont = True
        Me.cboSearchBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearchBy.Properties.Items.AddRange(New Object() {"Stock ID", "Barcode", "Description", "Description 2", "Brand", "Group", "Category"})
        Me.cboSearchBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSearchBy.Size = New System.Drawing.Size(223, 34)
        Me.cboSearchBy.TabIndex = 0
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.EditValue = ""
        Me.txtValue.Location = New System.Drawing.Point(241, 13)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtValue.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtValue.Properties.Appearance.Options.UseBackColor = True
        Me.txtValue.Properties.Appearance.Options.UseFont = True
        Me.txtValue.Properties.Appearance.Options.UseForeColor = True
        Me.txtValue.Properties.AutoHeight = False
        Me.txtValue.Properties.NullValuePrompt = "Search Stock ID"
        Me.txtValue.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtValue.Size = New System.Drawing.Size(671, 36)
        Me.txtValue.TabIndex = 1
        '
        'lblSearchResult
        '
        Me.lblSearchResult.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblSearchResult.Appearance.Options.UseFont = True
        Me.lblSearchResult.Location = New System.Drawing.Point(12, 152)
        Me.lblSearchResult.Name = "lblSearchResult"
        Me.lblSearchResult.Size = New System.Drawing.Size(135, 19)
        Me.lblSearchResult.TabIndex = 9
        Me.lblSearchResult.Text = "Searched Results"
        '
        'gcSearch
        '
        Me.gcSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSearch.ContextMenuStrip = Me.cmsGrid
        Me.gcSearch.Location = New System.Drawing.Point(12, 175)
        Me.gcSearch.MainView = Me.gvSearch
        Me.gcSearch.Name = "gcSearch"
        Me.gcSearch.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkAdd})
        Me.gcSearch.Size = New System.Drawing.Size(900, 210)
        Me.gcSearch.TabIndex = 3
        Me.gcSearch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSearch})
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
        'gvSearch
        '
        Me.gvSearch.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAdd, Me.colStockID, Me.colBarcode, Me.colDescription, Me.colUOM, Me.colBrand, Me.colDescription2, Me.colPosPrice, Me.colPrice2, Me.colPrice3, Me.colPrice4, Me.colPrice5, Me.colISBN, Me.colBrandDesc, Me.colGroup, Me.colCategory, Me.colColour, Me.colSize, Me.colGstTaxCode})
        Me.gvSearch.GridControl = Me.gcSearch
        Me.gvSearch.Name = "gvSearch"
        Me.gvSearch.OptionsCustomization.AllowGroup = False
        Me.gvSearch.OptionsView.ShowGroupPanel = False
        Me.gvSearch.OptionsView.ShowIndicator = False
        '
        'colAdd
        '
        Me.colAdd.AppearanceHeader.Options.UseTextOptions = True
        Me.colAdd.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAdd.Caption = "Add?"
        Me.colAdd.ColumnEdit = Me.chkAdd
        Me.colAdd.FieldName = "IsAdd"
        Me.colAdd.Name = "colAdd"
        Me.colAdd.Visible = True
        Me.colAdd.VisibleIndex = 0
        Me.colAdd.Width = 52
        '
        'chkAdd
        '
        Me.chkAdd.AutoHeight = False
        Me.chkAdd.Name = "chkAdd"
        '
        'colStockID
        '
        Me.colStockID.Caption = "Stock ID"
        Me.colStockID.FieldName = "Code"
        Me.colStockID.Name = "colStockID"
        Me.colStockID.OptionsColumn.AllowEdit = False
        Me.colStockID.Visible = True
        Me.colStockID.VisibleIndex = 1
        Me.colStockID.Width = 110
        '
        'colBarcode
        '
        Me.colBarcode.Caption = "Barcode"
        Me.colBarcode.FieldName = "BarCode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        Me.colBarcode.Visible = True
        Me.colBarcode.VisibleIndex = 2
        Me.colBarcode.Width = 140
        '
        'colDescription
        '
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 3
        Me.colDescription.Width = 400
        '
        'colUOM
        '
        Me.colUOM.Caption = "UOM"
        Me.colUOM.FieldName = "Uom"
        Me.colUOM.Name = "colUOM"
        Me.colUOM.OptionsColumn.AllowEdit = False
        Me.colUOM.Visible = True
        Me.colUOM.VisibleIndex = 4
        Me.colUOM.Width = 70
        '
        'colBrand
        '
        Me.colBrand.Caption = "Brand"
        Me.colBrand.FieldName = "Brand"
        Me.colBrand.Name = "colBrand"
        Me.colBrand.OptionsColumn.AllowEdit = False
        Me.colBrand.Visible = True
        Me.colBrand.VisibleIndex = 5
        Me.colBrand.Width = 128
        '
        'colDescription2
        '
        Me.colDescription2.Caption = "Description 2"
        Me.colDescription2.FieldName = "Description1"
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.OptionsColumn.AllowEdit = False
        Me.colDescription2.Width = 120
        '
        'colPosPrice
        '
        Me.colPosPrice.Caption = "Pos Price"
        Me.colPosPrice.DisplayFormat.FormatString = "N2"
        Me.colPosPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPosPrice.FieldName = "PosPrice"
        Me.colPosPrice.Name = "colPosPrice"
        Me.colPosPrice.OptionsColumn.AllowEdit = False
        Me.colPosPrice.Width = 90
        '
        'colPrice2
        '
        Me.colPrice2.Caption = "Price 2"
        Me.colPrice2.DisplayFormat.FormatString = "N2"
        Me.colPrice2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice2.FieldName = "Price2"
        Me.colPrice2.Name = "colPrice2"
        Me.colPrice2.OptionsColumn.AllowEdit = False
        Me.colPrice2.Width = 90
        '
        'colPrice3
        '
        Me.colPrice3.Caption = "Price 3"
        Me.colPrice3.DisplayFormat.FormatString = "N2"
        Me.colPrice3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice3.FieldName = "Price3"
        Me.colPrice3.Name = "colPrice3"
        Me.colPrice3.OptionsColumn.AllowEdit = False
        Me.colPrice3.Width = 90
        '
        'colPrice4
        '
        Me.colPrice4.Caption = "Price 4"
        Me.colPrice4.DisplayFormat.FormatString = "N2"
        Me.colPrice4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice4.FieldName = "Price4"
        Me.colPrice4.Name = "colPrice4"
        Me.colPrice4.OptionsColumn.AllowEdit = False
        Me.colPrice4.Width = 90
        '
        'colPrice5
        '
        Me.colPrice5.Caption = "Price 5"
        Me.colPrice5.DisplayFormat.FormatString = "N2"
        Me.colPrice5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice5.FieldName = "Price5"
        Me.colPrice5.Name = "colPrice5"
        Me.colPrice5.OptionsColumn.AllowEdit = False
        Me.colPrice5.Width = 90
        '
        'colISBN
        '
        Me.colISBN.Caption = "ISBN"
        Me.colISBN.FieldName = "ISBN"
        Me.colISBN.Name = "colISBN"
        Me.colISBN.OptionsColumn.AllowEdit = False
        Me.colISBN.Width = 120
        '
        'colBrandDesc
        '
        Me.colBrandDesc.Caption = "Brand Description"
        Me.colBrandDesc.FieldName = "BrandDesc"
        Me.colBrandDesc.Name = "colBrandDesc"
        Me.colBrandDesc.OptionsColumn.AllowEdit = False
        Me.colBrandDesc.Width = 120
        '
        'colGroup
        '
        Me.colGroup.Caption = "Group"
        Me.colGroup.FieldName = "Grp"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.OptionsColumn.AllowEdit = False
        Me.colGroup.Width = 120
        '
        'colCategory
        '
        Me.colCategory.Caption = "Category"
        Me.colCategory.FieldName = "Category"
        Me.colCategory.Name = "colCategory"
        Me.colCategory.OptionsColumn.AllowEdit = False
        Me.colCategory.Width = 120
        '
        'colColour
        '
        Me.colColour.Caption = "Colour"
        Me.colColour.FieldName = "Colour"
        Me.colColour.Name = "colColour"
        Me.colColour.OptionsColumn.AllowEdit = False
        Me.colColour.Width = 120
        '
        'colSize
        '
        Me.colSize.Caption = "Size"
        Me.colSize.FieldName = "Sizes"
        Me.colSize.Name = "colSize"
        Me.colSize.OptionsColumn.AllowEdit = False
        Me.colSize.Width = 120
        '
        'colGstTaxCode
        '
        Me.colGstTaxCode.Caption = "GST Tax Code"
        Me.colGstTaxCode.FieldName = "GstTaxCode"
        Me.colGstTaxCode.Name = "colGstTaxCode"
        Me.colGstTaxCode.OptionsColumn.AllowEdit = False
        Me.colGstTaxCode.Width = 120
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.Appearance.Options.UseTextOptions = True
        Me.btnAdd.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnAdd.Location = New System.Drawing.Point(762, 393)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(150, 62)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Add"
        '
        'lblSelectedStock
        '
        Me.lblSelectedStock.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblSelectedStock.Appearance.Options.UseFont = True
        Me.lblSelectedStock.Location = New System.Drawing.Point(12, 463)
        Me.lblSelectedStock.Name = "lblSelectedStock"
        Me.lblSelectedStock.Size = New System.Drawing.Size(113, 19)
        Me.lblSelectedStock.TabIndex = 10
        Me.lblSelectedStock.Text = "Selected Stock"
        '
        'gcSelected
        '
        Me.gcSelected.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSelected.ContextMenuStrip = Me.cmsGrid
        Me.gcSelected.Location = New System.Drawing.Point(12, 486)
        Me.gcSelected.MainView = Me.gvSelected
        Me.gcSelected.Name = "gcSelected"
        Me.gcSelected.Size = New System.Drawing.Size(900, 146)
        Me.gcSelected.TabIndex = 5
        Me.gcSelected.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSelected})
        '
        'gvSelected
        '
        Me.gvSelected.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSelNo, Me.colSelStockID, Me.colSelDescription, Me.colSelUOM, Me.colSelBarcode, Me.colSelDescription2, Me.colSelPosPrice, Me.colSelPrice2, Me.colSelPrice3, Me.colSelPrice4, Me.colSelPrice5, Me.colSelISBN, Me.colSelBrand, Me.colSelBrandDesc, Me.colSelGroup, Me.colSelCategory, Me.colSelColour, Me.colSelSize, Me.colSelGstTaxCode})
        Me.gvSelected.GridControl = Me.gcSelected
        Me.gvSelected.Name = "gvSelected"
        Me.gvSelected.OptionsBehavior.Editable = False
        Me.gvSelected.OptionsCustomization.AllowGroup = False
        Me.gvSelected.OptionsView.ShowGroupPanel = False
        Me.gvSelected.OptionsView.ShowIndicator = False
        '
        'colSelNo
        '
        Me.colSelNo.Caption = "No"
        Me.colSelNo.FieldName = "No"
        Me.colSelNo.Name = "colSelNo"
        Me.colSelNo.Visible = True
        Me.colSelNo.VisibleIndex = 0
        Me.colSelNo.Width = 52
        '
        'colSelStockID
        '
        Me.colSelStockID.Caption = "Stock ID"
        Me.colSelStockID.FieldName = "Code"
        Me.colSelStockID.Name = "colSelStockID"
        Me.colSelStockID.Visible = True
        Me.colSelStockID.VisibleIndex = 1
        Me.colSelStockID.Width = 110
        '
        'colSelDescription
        '
        Me.colSelDescription.Caption = "Description"
        Me.colSelDescription.FieldName = "Description"
        Me.colSelDescription.Name = "colSelDescription"
        Me.colSelDescription.Visible = True
        Me.colSelDescription.VisibleIndex = 2
        Me.colSelDescription.Width = 668
        '
        'colSelUOM
        '
        Me.colSelUOM.Caption = "UOM"
        Me.colSelUOM.FieldName = "Uom"
        Me.colSelUOM.Name = "colSelUOM"
        Me.colSelUOM.Visible = True
        Me.colSelUOM.VisibleIndex = 3
        Me.colSelUOM.Width = 70
        '
        'colSelBarcode
        '
        Me.colSelBarcode.Caption = "Barcode"
        Me.colSelBarcode.FieldName = "BarCode"
        Me.colSelBarcode.Name = "colSelBarcode"
        Me.colSelBarcode.Width = 120
        '
        'colSelDescription2
        '
        Me.colSelDescription2.Caption = "Description 2"
        Me.colSelDescription2.FieldName = "Description1"
        Me.colSelDescription2.Name = "colSelDescription2"
        Me.colSelDescription2.Width = 120
        '
        'colSelPosPrice
        '
        Me.colSelPosPrice.Caption = "Pos Price"
        Me.colSelPosPrice.DisplayFormat.FormatString = "N2"
        Me.colSelPosPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSelPosPrice.FieldName = "PosPrice"
        Me.colSelPosPrice.Name = "colSelPosPrice"
        Me.colSelPosPrice.Width = 90
        '
        'colSelPrice2
        '
        Me.colSelPrice2.Caption = "Price 2"
        Me.colSelPrice2.DisplayFormat.FormatString = "N2"
        Me.colSelPrice2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSelPrice2.FieldName = "Price2"
        Me.colSelPrice2.Name = "colSelPrice2"
        Me.colSelPrice2.Width = 90
        '
        'colSelPrice3
        '
        Me.colSelPrice3.Caption = "Price 3"
        Me.colSelPrice3.DisplayFormat.FormatString = "N2"
        Me.colSelPrice3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSelPrice3.FieldName = "Price3"
        Me.colSelPrice3.Name = "colSelPrice3"
        Me.colSelPrice3.Width = 90
        '
        'colSelPrice4
        '
        Me.colSelPrice4.Caption = "Price 4"
        Me.colSelPrice4.DisplayFormat.FormatString = "N2"
        Me.colSelPrice4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSelPrice4.FieldName = "Price4"
        Me.colSelPrice4.Name = "colSelPrice4"
        Me.colSelPrice4.Width = 90
        '
        'colSelPrice5
        '
        Me.colSelPrice5.Caption = "Price 5"
        Me.colSelPrice5.DisplayFormat.FormatString = "N2"
        Me.colSelPrice5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colSelPrice5.FieldName = "Price5"
        Me.colSelPrice5.Name = "colSelPrice5"
        Me.colSelPrice5.Width = 90
        '
        'colSelISBN
        '
        Me.colSelISBN.Caption = "ISBN"
        Me.colSelISBN.FieldName = "ISBN"
        Me.colSelISBN.Name = "colSelISBN"
        Me.colSelISBN.Width = 120
        '
        'colSelBrand
        '
        Me.colSelBrand.Caption = "Brand"
        Me.colSelBrand.FieldName = "Brand"
        Me.colSelBrand.Name = "colSelBrand"
        Me.colSelBrand.Width = 120
        '
        'colSelBrandDesc
        '
        Me.colSelBrandDesc.Caption = "Brand Description"
        Me.colSelBrandDesc.FieldName = "BrandDesc"
        Me.colSelBrandDesc.Name = "colSelBrandDesc"
        Me.colSelBrandDesc.Width = 120
        '
        'colSelGroup
        '
        Me.colSelGroup.Caption = "Group"
        Me.colSelGroup.FieldName = "Grp"
        Me.colSelGroup.Name = "colSelGroup"
        Me.colSelGroup.Width = 120
        '
        'colSelCategory
        '
        Me.colSelCategory.Caption = "Category"
        Me.colSelCategory.FieldName = "Category"
        Me.colSelCategory.Name = "colSelCategory"
        Me.colSelCategory.Width = 120
        '
        'colSelColour
        '
        Me.colSelColour.Caption = "Colour"
        Me.colSelColour.FieldName = "Colour"
        Me.colSelColour.Name = "colSelColour"
        Me.colSelColour.Width = 120
        '
        'colSelSize
        '
        Me.colSelSize.Caption = "Size"
        Me.colSelSize.FieldName = "Sizes"
        Me.colSelSize.Name = "colSelSize"
        Me.colSelSize.Width = 120
        '
        'colSelGstTaxCode
        '
        Me.colSelGstTaxCode.Caption = "GST Tax Code"
        Me.colSelGstTaxCode.FieldName = "GstTaxCode"
        Me.colSelGstTaxCode.Name = "colSelGstTaxCode"
        Me.colSelGstTaxCode.Width = 120
        '
        'btnPrintLabel
        '
        Me.btnPrintLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintLabel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintLabel.Appearance.Options.UseBackColor = True
        Me.btnPrintLabel.Appearance.Options.UseFont = True
        Me.btnPrintLabel.Appearance.Options.UseTextOptions = True
        Me.btnPrintLabel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnPrintLabel.Location = New System.Drawing.Point(762, 646)
        Me.btnPrintLabel.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnPrintLabel.Name = "btnPrintLabel"
        Me.btnPrintLabel.Size = New System.Drawing.Size(150, 62)
        Me.btnPrintLabel.TabIndex = 7
        Me.btnPrintLabel.Text = "Print Label (F9)"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseTextOptions = True
        Me.btnCancel.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnCancel.Location = New System.Drawing.Point(588, 646)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(150, 62)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel (Esc)"
        '
        'frmPrescriptionSelectStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(924, 720)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnPrintLabel)
        Me.Controls.Add(Me.gcSelected)
        Me.Controls.Add(Me.lblSelectedStock)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.gcSearch)
        Me.Controls.Add(Me.lblSearchResult)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmPrescriptionSelectStock"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPrescriptionSelectStock"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.cboSearchBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsGrid.ResumeLayout(False)
        CType(Me.gvSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcSelected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboSearchBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSearchResult As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcSearch As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSearch As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAdd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkAdd As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colStockID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUOM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBrand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSelectedStock As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcSelected As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSelected As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSelNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelStockID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelUOM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintLabel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colDescription2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPosPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colISBN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBrandDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGstTaxCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelDescription2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelPosPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelPrice2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelPrice3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelPrice4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelPrice5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelISBN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelBrand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelBrandDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelColour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelGstTaxCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmsGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDefaultLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
