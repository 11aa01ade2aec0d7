<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMagentoProductBalanceBuffer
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMagentoProductBalanceBuffer))
        Me.BSAcStkAll = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.AcStkAllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgSearch = New System.Windows.Forms.DataGridView()
        Me.pfRpPOSRePrintReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report = New TouchFNB.Report()
        Me.pfRpPOSRePrintReceiptTableAdapter = New TouchFNB.ReportTableAdapters.pfRpPOSRePrintReceiptTableAdapter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.dgSearch1 = New DevExpress.XtraGrid.GridControl()
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridMainView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDelete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colAcStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockUOMID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantityFromSAP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantityBufferMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantityBufferValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQuantityToMagento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockStatusFromSAP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockStatusToMagento = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockBrandID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockCategoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcLocationID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AcCSDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        Me.AcStkAllTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcStkAllTableAdapter()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPlus = New DevExpress.XtraEditors.SimpleButton()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.btnProcess = New DevExpress.XtraEditors.SimpleButton()
        Me.rgBufferOption = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelFilter = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblBrand = New DevExpress.XtraEditors.LabelControl()
        Me.lblStock = New DevExpress.XtraEditors.LabelControl()
        Me.btnEndCategory = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaCategory = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndGroup = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaGroup = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndBrand = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaBrand = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnEndStockID = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnStaStockID = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnCheckBalance = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.BSAcStkAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcStkAllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pfRpPOSRePrintReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.dgSearch1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsGrid.SuspendLayout()
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgBufferOption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelFilter.SuspendLayout()
        CType(Me.btnEndCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnEndStockID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnStaStockID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BSAcStkAll
        '
        Me.BSAcStkAll.DataSource = Me.FNBDataSet
        Me.BSAcStkAll.Position = 0
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcStkAllBindingSource
        '
        Me.AcStkAllBindingSource.DataMember = "AcStkAll"
        Me.AcStkAllBindingSource.DataSource = Me.FNBDataSet
        '
        'dgSearch
        '
        Me.dgSearch.AllowUserToAddRows = False
        Me.dgSearch.AllowUserToDeleteRows = False
        Me.dgSearch.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgSearch.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgSearch.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgSearch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSearch.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgSearch.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSearch.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.EnableHeadersVisualStyles = False
        Me.dgSearch.Location = New System.Drawing.Point(0, 0)
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.ReadOnly = True
        Me.dgSearch.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgSearch.RowHeadersVisible = False
        Me.dgSearch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSearch.Size = New System.Drawing.Size(1024, 495)
        Me.dgSearch.TabIndex = 19
        '
        'pfRpPOSRePrintReceiptBindingSource
        '
        Me.pfRpPOSRePrintReceiptBindingSource.DataMember = "pfRpPOSRePrintReceipt"
        Me.pfRpPOSRePrintReceiptBindingSource.DataSource = Me.Report
        '
        'Report
        '
        Me.Report.DataSetName = "Report"
        Me.Report.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pfRpPOSRePrintReceiptTableAdapter
        '
        Me.pfRpPOSRePrintReceiptTableAdapter.ClearBeforeFill = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 273)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1024, 495)
        Me.Panel3.TabIndex = 21
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.dgSearch1)
        Me.Panel5.Controls.Add(Me.dgSearch)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1024, 495)
        Me.Panel5.TabIndex = 1
        '
        'dgSearch1
        '
        Me.dgSearch1.ContextMenuStrip = Me.cmsGrid
        Me.dgSearch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch1.Location = New System.Drawing.Point(0, 0)
        Me.dgSearch1.MainView = Me.GridMainView1
        Me.dgSearch1.Name = "dgSearch1"
        Me.dgSearch1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnDelete})
        Me.dgSearch1.Size = New System.Drawing.Size(1024, 495)
        Me.dgSearch1.TabIndex = 26
        Me.dgSearch1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMainView1})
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
        Me.GridMainView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridMainView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.GridMainView1.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.GridMainView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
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
        Me.GridMainView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.GridMainView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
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
        Me.GridMainView1.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.Row.Options.UseBackColor = True
        Me.GridMainView1.Appearance.Row.Options.UseFont = True
        Me.GridMainView1.Appearance.Row.Options.UseForeColor = True
        Me.GridMainView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMainView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDelete, Me.colAcStockID, Me.colAcStockUOMID, Me.colStockDescription1, Me.colQuantityFromSAP, Me.colQuantityBufferMethod, Me.colQuantityBufferValue, Me.colQuantityToMagento, Me.colStockStatusFromSAP, Me.colStockStatusToMagento, Me.colAcStockBrandID, Me.colAcStockGroupID, Me.colAcStockCategoryID, Me.colAcLocationID})
        Me.GridMainView1.GridControl = Me.dgSearch1
        Me.GridMainView1.Name = "GridMainView1"
        Me.GridMainView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridMainView1.OptionsCustomization.AllowFilter = False
        Me.GridMainView1.OptionsCustomization.AllowGroup = False
        Me.GridMainView1.OptionsFind.AlwaysVisible = True
        Me.GridMainView1.OptionsLayout.StoreDataSettings = False
        Me.GridMainView1.OptionsView.ColumnAutoWidth = False
        Me.GridMainView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridMainView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridMainView1.OptionsView.ShowAutoFilterRow = True
        Me.GridMainView1.OptionsView.ShowGroupPanel = False
        Me.GridMainView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView1.OptionsView.ShowIndicator = False
        Me.GridMainView1.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridMainView1.PaintStyleName = "WindowsXP"
        '
        'colDelete
        '
        Me.colDelete.Caption = "Del."
        Me.colDelete.ColumnEdit = Me.btnDelete
        Me.colDelete.Name = "colDelete"
        Me.colDelete.Visible = True
        Me.colDelete.VisibleIndex = 0
        '
        'btnDelete
        '
        Me.btnDelete.AutoHeight = False
        EditorButtonImageOptions1.Image = My.Resources.Resources.icons8_delete_24_grey
        Me.btnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Glyph], "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'colAcStockID
        '
        Me.colAcStockID.Caption = "StockID"
        Me.colAcStockID.FieldName = "AcStockID"
        Me.colAcStockID.Name = "colAcStockID"
        Me.colAcStockID.OptionsColumn.AllowEdit = False
        Me.colAcStockID.Visible = True
        Me.colAcStockID.VisibleIndex = 1
        '
        'colAcStockUOMID
        '
        Me.colAcStockUOMID.Caption = "StockUOM"
        Me.colAcStockUOMID.FieldName = "AcStockUOMID"
        Me.colAcStockUOMID.Name = "colAcStockUOMID"
        Me.colAcStockUOMID.OptionsColumn.AllowEdit = False
        Me.colAcStockUOMID.Visible = True
        Me.colAcStockUOMID.VisibleIndex = 2
        '
        'colStockDescription1
        '
        Me.colStockDescription1.Caption = "Stock Description1"
        Me.colStockDescription1.FieldName = "StockDescription1"
        Me.colStockDescription1.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.colStockDescription1.Name = "colStockDescription1"
        Me.colStockDescription1.OptionsColumn.AllowEdit = False
        Me.colStockDescription1.ShowUnboundExpressionMenu = True
        Me.colStockDescription1.Visible = True
        Me.colStockDescription1.VisibleIndex = 3
        '
        'colQuantityFromSAP
        '
        Me.colQuantityFromSAP.Caption = "QuantityFromSAP"
        Me.colQuantityFromSAP.FieldName = "QuantityFromSAP"
        Me.colQuantityFromSAP.Name = "colQuantityFromSAP"
        Me.colQuantityFromSAP.OptionsColumn.AllowEdit = False
        Me.colQuantityFromSAP.Visible = True
        Me.colQuantityFromSAP.VisibleIndex = 4
        '
        'colQuantityBufferMethod
        '
        Me.colQuantityBufferMethod.Caption = "QuantityBufferMethod"
        Me.colQuantityBufferMethod.FieldName = "QuantityBufferMethod"
        Me.colQuantityBufferMethod.Name = "colQuantityBufferMethod"
        Me.colQuantityBufferMethod.OptionsColumn.AllowEdit = False
        Me.colQuantityBufferMethod.Visible = True
        Me.colQuantityBufferMethod.VisibleIndex = 5
        '
        'colQuantityBufferValue
        '
        Me.colQuantityBufferValue.Caption = "QuantityBufferValue"
        Me.colQuantityBufferValue.FieldName = "QuantityBufferValue"
        Me.colQuantityBufferValue.Name = "colQuantityBufferValue"
        Me.colQuantityBufferValue.OptionsColumn.AllowEdit = False
        Me.colQuantityBufferValue.Visible = True
        Me.colQuantityBufferValue.VisibleIndex = 6
        '
        'colQuantityToMagento
        '
        Me.colQuantityToMagento.Caption = "QuantityToEStore"
        Me.colQuantityToMagento.FieldName = "QuantityToMagento"
        Me.colQuantityToMagento.Name = "colQuantityToMagento"
        Me.colQuantityToMagento.OptionsColumn.AllowEdit = False
        Me.colQuantityToMagento.Visible = True
        Me.colQuantityToMagento.VisibleIndex = 7
        '
        'colStockStatusFromSAP
        '
        Me.colStockStatusFromSAP.Caption = "StockStatusFromSAP"
        Me.colStockStatusFromSAP.FieldName = "StockStatusFromSAP"
        Me.colStockStatusFromSAP.Name = "colStockStatusFromSAP"
        Me.colStockStatusFromSAP.OptionsColumn.AllowEdit = False
        Me.colStockStatusFromSAP.Visible = True
        Me.colStockStatusFromSAP.VisibleIndex = 8
        '
        'colStockStatusToMagento
        '
        Me.colStockStatusToMagento.Caption = "StockStatusToEStore"
        Me.colStockStatusToMagento.FieldName = "StockStatusToMagento"
        Me.colStockStatusToMagento.Name = "colStockStatusToMagento"
        Me.colStockStatusToMagento.OptionsColumn.AllowEdit = False
        Me.colStockStatusToMagento.Visible = True
        Me.colStockStatusToMagento.VisibleIndex = 9
        '
        'colAcStockBrandID
        '
        Me.colAcStockBrandID.Caption = "Stock Brand"
        Me.colAcStockBrandID.FieldName = "AcStockBrandID"
        Me.colAcStockBrandID.Name = "colAcStockBrandID"
        Me.colAcStockBrandID.OptionsColumn.AllowEdit = False
        Me.colAcStockBrandID.Visible = True
        Me.colAcStockBrandID.VisibleIndex = 10
        '
        'colAcStockGroupID
        '
        Me.colAcStockGroupID.Caption = "Stock Group"
        Me.colAcStockGroupID.FieldName = "AcStockGroupID"
        Me.colAcStockGroupID.Name = "colAcStockGroupID"
        Me.colAcStockGroupID.OptionsColumn.AllowEdit = False
        Me.colAcStockGroupID.Visible = True
        Me.colAcStockGroupID.VisibleIndex = 11
        '
        'colAcStockCategoryID
        '
        Me.colAcStockCategoryID.Caption = "Stock Category"
        Me.colAcStockCategoryID.FieldName = "AcStockCategoryID"
        Me.colAcStockCategoryID.Name = "colAcStockCategoryID"
        Me.colAcStockCategoryID.OptionsColumn.AllowEdit = False
        Me.colAcStockCategoryID.Visible = True
        Me.colAcStockCategoryID.VisibleIndex = 12
        '
        'colAcLocationID
        '
        Me.colAcLocationID.Caption = "Location ID"
        Me.colAcLocationID.FieldName = "AcLocationID"
        Me.colAcLocationID.Name = "colAcLocationID"
        Me.colAcLocationID.OptionsColumn.AllowEdit = False
        Me.colAcLocationID.Visible = True
        Me.colAcLocationID.VisibleIndex = 13
        '
        'AcCSDTableAdapter
        '
        Me.AcCSDTableAdapter.ClearBeforeFill = True
        '
        'AcStkAllTableAdapter
        '
        Me.AcStkAllTableAdapter.ClearBeforeFill = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.btnKeyboard)
        Me.Panel6.Controls.Add(Me.btnClose)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1024, 73)
        Me.Panel6.TabIndex = 22
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnKeyboard.Location = New System.Drawing.Point(874, 0)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnKeyboard.Size = New System.Drawing.Size(75, 73)
        Me.btnKeyboard.TabIndex = 13
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 73)
        Me.btnClose.TabIndex = 12
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(22, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(527, 47)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "E Store Product Balance Buffer"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.PanelFilter)
        Me.PanelControl1.Controls.Add(Me.btnCheckBalance)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 73)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1024, 200)
        Me.PanelControl1.TabIndex = 23
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnMinus)
        Me.GroupBox1.Controls.Add(Me.btnPlus)
        Me.GroupBox1.Controls.Add(Me.txtValue)
        Me.GroupBox1.Controls.Add(Me.btnProcess)
        Me.GroupBox1.Controls.Add(Me.rgBufferOption)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(713, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 164)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Quantity Buffer Value"
        '
        'btnMinus
        '
        Me.btnMinus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMinus.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnMinus.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinus.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMinus.Appearance.Options.UseBackColor = True
        Me.btnMinus.Appearance.Options.UseFont = True
        Me.btnMinus.Appearance.Options.UseForeColor = True
        Me.btnMinus.Appearance.Options.UseTextOptions = True
        Me.btnMinus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMinus.Location = New System.Drawing.Point(116, 66)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(45, 38)
        Me.btnMinus.TabIndex = 14
        Me.btnMinus.Text = "-"
        '
        'btnPlus
        '
        Me.btnPlus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlus.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnPlus.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlus.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnPlus.Appearance.Options.UseBackColor = True
        Me.btnPlus.Appearance.Options.UseFont = True
        Me.btnPlus.Appearance.Options.UseForeColor = True
        Me.btnPlus.Appearance.Options.UseTextOptions = True
        Me.btnPlus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPlus.Location = New System.Drawing.Point(172, 66)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(45, 38)
        Me.btnPlus.TabIndex = 15
        Me.btnPlus.Text = "+"
        '
        'txtValue
        '
        Me.txtValue.EditValue = "0"
        Me.txtValue.Location = New System.Drawing.Point(6, 68)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Properties.Appearance.Options.UseFont = True
        Me.txtValue.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtValue.Size = New System.Drawing.Size(100, 28)
        Me.txtValue.TabIndex = 13
        '
        'btnProcess
        '
        Me.btnProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnProcess.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcess.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnProcess.Appearance.Options.UseBackColor = True
        Me.btnProcess.Appearance.Options.UseFont = True
        Me.btnProcess.Appearance.Options.UseForeColor = True
        Me.btnProcess.Appearance.Options.UseTextOptions = True
        Me.btnProcess.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnProcess.Location = New System.Drawing.Point(6, 120)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(210, 38)
        Me.btnProcess.TabIndex = 17
        Me.btnProcess.Text = "Apply Update"
        '
        'rgBufferOption
        '
        Me.rgBufferOption.Location = New System.Drawing.Point(6, 28)
        Me.rgBufferOption.Name = "rgBufferOption"
        Me.rgBufferOption.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgBufferOption.Properties.Appearance.Options.UseFont = True
        Me.rgBufferOption.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Quantity", True, "Q"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Percentage", True, "P")})
        Me.rgBufferOption.Size = New System.Drawing.Size(210, 36)
        Me.rgBufferOption.TabIndex = 12
        '
        'PanelFilter
        '
        Me.PanelFilter.Controls.Add(Me.LabelControl3)
        Me.PanelFilter.Controls.Add(Me.LabelControl2)
        Me.PanelFilter.Controls.Add(Me.lblBrand)
        Me.PanelFilter.Controls.Add(Me.lblStock)
        Me.PanelFilter.Controls.Add(Me.btnEndCategory)
        Me.PanelFilter.Controls.Add(Me.btnStaCategory)
        Me.PanelFilter.Controls.Add(Me.btnEndGroup)
        Me.PanelFilter.Controls.Add(Me.btnStaGroup)
        Me.PanelFilter.Controls.Add(Me.btnEndBrand)
        Me.PanelFilter.Controls.Add(Me.btnStaBrand)
        Me.PanelFilter.Controls.Add(Me.btnEndStockID)
        Me.PanelFilter.Controls.Add(Me.btnStaStockID)
        Me.PanelFilter.Controls.Add(Me.btnSearch)
        Me.PanelFilter.Location = New System.Drawing.Point(29, 5)
        Me.PanelFilter.Name = "PanelFilter"
        Me.PanelFilter.Size = New System.Drawing.Size(678, 167)
        Me.PanelFilter.TabIndex = 1
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(21, 125)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 22)
        Me.LabelControl3.TabIndex = 97
        Me.LabelControl3.Text = "Category"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 89)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(53, 22)
        Me.LabelControl2.TabIndex = 96
        Me.LabelControl2.Text = "Group"
        '
        'lblBrand
        '
        Me.lblBrand.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrand.Appearance.Options.UseFont = True
        Me.lblBrand.Location = New System.Drawing.Point(21, 53)
        Me.lblBrand.Name = "lblBrand"
        Me.lblBrand.Size = New System.Drawing.Size(50, 22)
        Me.lblBrand.TabIndex = 95
        Me.lblBrand.Text = "Brand"
        '
        'lblStock
        '
        Me.lblStock.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStock.Appearance.Options.UseFont = True
        Me.lblStock.Location = New System.Drawing.Point(21, 17)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(48, 22)
        Me.lblStock.TabIndex = 94
        Me.lblStock.Text = "Stock"
        '
        'btnEndCategory
        '
        Me.btnEndCategory.Location = New System.Drawing.Point(346, 122)
        Me.btnEndCategory.Name = "btnEndCategory"
        Me.btnEndCategory.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndCategory.Properties.Appearance.Options.UseFont = True
        Me.btnEndCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndCategory.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndCategory.Size = New System.Drawing.Size(225, 28)
        Me.btnEndCategory.TabIndex = 9
        '
        'btnStaCategory
        '
        Me.btnStaCategory.Location = New System.Drawing.Point(111, 122)
        Me.btnStaCategory.Name = "btnStaCategory"
        Me.btnStaCategory.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaCategory.Properties.Appearance.Options.UseFont = True
        Me.btnStaCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaCategory.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaCategory.Size = New System.Drawing.Size(220, 28)
        Me.btnStaCategory.TabIndex = 8
        '
        'btnEndGroup
        '
        Me.btnEndGroup.Location = New System.Drawing.Point(346, 86)
        Me.btnEndGroup.Name = "btnEndGroup"
        Me.btnEndGroup.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndGroup.Properties.Appearance.Options.UseFont = True
        Me.btnEndGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndGroup.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndGroup.Size = New System.Drawing.Size(225, 28)
        Me.btnEndGroup.TabIndex = 7
        '
        'btnStaGroup
        '
        Me.btnStaGroup.Location = New System.Drawing.Point(111, 86)
        Me.btnStaGroup.Name = "btnStaGroup"
        Me.btnStaGroup.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaGroup.Properties.Appearance.Options.UseFont = True
        Me.btnStaGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaGroup.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaGroup.Size = New System.Drawing.Size(220, 28)
        Me.btnStaGroup.TabIndex = 6
        '
        'btnEndBrand
        '
        Me.btnEndBrand.Location = New System.Drawing.Point(346, 50)
        Me.btnEndBrand.Name = "btnEndBrand"
        Me.btnEndBrand.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndBrand.Properties.Appearance.Options.UseFont = True
        Me.btnEndBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndBrand.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndBrand.Size = New System.Drawing.Size(225, 28)
        Me.btnEndBrand.TabIndex = 5
        '
        'btnStaBrand
        '
        Me.btnStaBrand.Location = New System.Drawing.Point(111, 50)
        Me.btnStaBrand.Name = "btnStaBrand"
        Me.btnStaBrand.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaBrand.Properties.Appearance.Options.UseFont = True
        Me.btnStaBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaBrand.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaBrand.Size = New System.Drawing.Size(220, 28)
        Me.btnStaBrand.TabIndex = 4
        '
        'btnEndStockID
        '
        Me.btnEndStockID.Location = New System.Drawing.Point(346, 14)
        Me.btnEndStockID.Name = "btnEndStockID"
        Me.btnEndStockID.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEndStockID.Properties.Appearance.Options.UseFont = True
        Me.btnEndStockID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnEndStockID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnEndStockID.Size = New System.Drawing.Size(225, 28)
        Me.btnEndStockID.TabIndex = 3
        '
        'btnStaStockID
        '
        Me.btnStaStockID.Location = New System.Drawing.Point(111, 14)
        Me.btnStaStockID.Name = "btnStaStockID"
        Me.btnStaStockID.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStaStockID.Properties.Appearance.Options.UseFont = True
        Me.btnStaStockID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnStaStockID.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.btnStaStockID.Size = New System.Drawing.Size(220, 28)
        Me.btnStaStockID.TabIndex = 2
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSearch.Image = My.Resources.Resources.icons8_search_32_grey
        Me.btnSearch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSearch.Location = New System.Drawing.Point(577, 93)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(92, 60)
        Me.btnSearch.TabIndex = 10
        Me.btnSearch.Text = "F10"
        Me.btnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnCheckBalance
        '
        Me.btnCheckBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheckBalance.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnCheckBalance.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckBalance.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCheckBalance.Appearance.Options.UseBackColor = True
        Me.btnCheckBalance.Appearance.Options.UseFont = True
        Me.btnCheckBalance.Appearance.Options.UseForeColor = True
        Me.btnCheckBalance.Appearance.Options.UseTextOptions = True
        Me.btnCheckBalance.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCheckBalance.Location = New System.Drawing.Point(986, 25)
        Me.btnCheckBalance.Name = "btnCheckBalance"
        Me.btnCheckBalance.Size = New System.Drawing.Size(26, 60)
        Me.btnCheckBalance.TabIndex = 81
        Me.btnCheckBalance.Text = "Online Check Balance"
        Me.btnCheckBalance.Visible = False
        '
        'frmMagentoProductBalanceBuffer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmMagentoProductBalanceBuffer"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "E Store Product Balance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BSAcStkAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcStkAllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pfRpPOSRePrintReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.dgSearch1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsGrid.ResumeLayout(False)
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgBufferOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelFilter.ResumeLayout(False)
        Me.PanelFilter.PerformLayout()
        CType(Me.btnEndCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnEndStockID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnStaStockID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pfRpPOSRePrintReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Report As TouchFNB.Report
    Friend WithEvents pfRpPOSRePrintReceiptTableAdapter As TouchFNB.ReportTableAdapters.pfRpPOSRePrintReceiptTableAdapter
    Friend WithEvents dgSearch As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents AcCSDTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter
    Friend WithEvents AcStkAllTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcStkAllTableAdapter
    Friend WithEvents BSAcStkAll As System.Windows.Forms.BindingSource
    Friend WithEvents AcStkAllBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmsGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDefaultLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dgSearch1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridMainView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnCheckBalance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelFilter As System.Windows.Forms.Panel
    Friend WithEvents btnStaStockID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndStockID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnStaBrand As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndBrand As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnStaGroup As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndGroup As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnStaCategory As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents btnEndCategory As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblStock As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBrand As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rgBufferOption As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMinus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPlus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colDelete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockUOMID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockDescription1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuantityFromSAP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuantityBufferMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuantityBufferValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQuantityToMagento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockStatusFromSAP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockStatusToMagento As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockBrandID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockCategoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcLocationID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colAcStockID As DevExpress.XtraGrid.Columns.GridColumn
End Class
