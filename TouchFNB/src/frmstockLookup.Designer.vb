<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmstockLookup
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
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmstockLookup))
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
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPromo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.AcCSDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        Me.AcStkAllTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcStkAllTableAdapter()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCheckBalance = New DevExpress.XtraEditors.SimpleButton()
        Me.cboSearch = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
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
        CType(Me.btnPromo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.dgSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSearch.DefaultCellStyle = DataGridViewCellStyle25
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.EnableHeadersVisualStyles = False
        Me.dgSearch.Location = New System.Drawing.Point(0, 0)
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.ReadOnly = True
        Me.dgSearch.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.dgSearch.RowHeadersVisible = False
        Me.dgSearch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSearch.Size = New System.Drawing.Size(939, 467)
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
        Me.Panel3.Location = New System.Drawing.Point(0, 173)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(939, 467)
        Me.Panel3.TabIndex = 21
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.dgSearch1)
        Me.Panel5.Controls.Add(Me.dgSearch)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(939, 467)
        Me.Panel5.TabIndex = 1
        '
        'dgSearch1
        '
        Me.dgSearch1.ContextMenuStrip = Me.cmsGrid
        Me.dgSearch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch1.Location = New System.Drawing.Point(0, 0)
        Me.dgSearch1.MainView = Me.GridMainView1
        Me.dgSearch1.Name = "dgSearch1"
        Me.dgSearch1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnPromo})
        Me.dgSearch1.Size = New System.Drawing.Size(939, 467)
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
        Me.GridMainView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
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
        Me.GridMainView1.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GridMainView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.GroupRow.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridMainView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridMainView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridMainView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.GridMainView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 14.25!)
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
        Me.GridMainView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridMainView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.Row.Options.UseBackColor = True
        Me.GridMainView1.Appearance.Row.Options.UseFont = True
        Me.GridMainView1.Appearance.Row.Options.UseForeColor = True
        Me.GridMainView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridMainView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMainView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colPrice2, Me.colPrice3, Me.colPrice4, Me.colPrice5, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22})
        Me.GridMainView1.FixedLineWidth = 1
        Me.GridMainView1.GridControl = Me.dgSearch1
        Me.GridMainView1.Name = "GridMainView1"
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
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Barcode"
        Me.GridColumn1.FieldName = "Barcode"
        Me.GridColumn1.MinWidth = 19
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 112
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Description"
        Me.GridColumn2.FieldName = "Description"
        Me.GridColumn2.MinWidth = 19
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 262
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Pos Price"
        Me.GridColumn3.FieldName = "PosPrice"
        Me.GridColumn3.MinWidth = 19
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        '
        'colPrice2
        '
        Me.colPrice2.Caption = "Price2"
        Me.colPrice2.FieldName = "Price2"
        Me.colPrice2.MinWidth = 19
        Me.colPrice2.Name = "colPrice2"
        Me.colPrice2.OptionsColumn.AllowEdit = False
        Me.colPrice2.OptionsColumn.ReadOnly = True
        '
        'colPrice3
        '
        Me.colPrice3.Caption = "Price3"
        Me.colPrice3.FieldName = "Price3"
        Me.colPrice3.MinWidth = 19
        Me.colPrice3.Name = "colPrice3"
        Me.colPrice3.OptionsColumn.AllowEdit = False
        Me.colPrice3.OptionsColumn.ReadOnly = True
        '
        'colPrice4
        '
        Me.colPrice4.Caption = "Price4"
        Me.colPrice4.FieldName = "Price4"
        Me.colPrice4.MinWidth = 19
        Me.colPrice4.Name = "colPrice4"
        Me.colPrice4.OptionsColumn.AllowEdit = False
        Me.colPrice4.OptionsColumn.ReadOnly = True
        '
        'colPrice5
        '
        Me.colPrice5.Caption = "Price5"
        Me.colPrice5.FieldName = "Price5"
        Me.colPrice5.MinWidth = 19
        Me.colPrice5.Name = "colPrice5"
        Me.colPrice5.OptionsColumn.AllowEdit = False
        Me.colPrice5.OptionsColumn.ReadOnly = True
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "ISBN"
        Me.GridColumn8.FieldName = "ISBN"
        Me.GridColumn8.MinWidth = 19
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.ReadOnly = True
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Description1"
        Me.GridColumn9.FieldName = "Description1"
        Me.GridColumn9.MinWidth = 19
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.ReadOnly = True
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Code"
        Me.GridColumn10.FieldName = "Code"
        Me.GridColumn10.MinWidth = 19
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.ReadOnly = True
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 1
        Me.GridColumn10.Width = 112
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Uom"
        Me.GridColumn11.FieldName = "Uom"
        Me.GridColumn11.MinWidth = 19
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.ReadOnly = True
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 4
        Me.GridColumn11.Width = 37
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Brand"
        Me.GridColumn12.FieldName = "Brand"
        Me.GridColumn12.MinWidth = 19
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.ReadOnly = True
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "BrandDesc"
        Me.GridColumn13.FieldName = "BrandDesc"
        Me.GridColumn13.MinWidth = 19
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.ReadOnly = True
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Grp"
        Me.GridColumn14.FieldName = "Grp"
        Me.GridColumn14.MinWidth = 19
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.ReadOnly = True
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Category"
        Me.GridColumn15.FieldName = "Category"
        Me.GridColumn15.MinWidth = 19
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.ReadOnly = True
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Colour"
        Me.GridColumn16.FieldName = "Colour"
        Me.GridColumn16.MinWidth = 19
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.ReadOnly = True
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Sizes"
        Me.GridColumn17.FieldName = "Sizes"
        Me.GridColumn17.MinWidth = 19
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.ReadOnly = True
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "GstTaxCode"
        Me.GridColumn18.FieldName = "GstTaxCode"
        Me.GridColumn18.MinWidth = 19
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.ReadOnly = True
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Balance"
        Me.GridColumn19.FieldName = "Balance"
        Me.GridColumn19.MinWidth = 19
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.ReadOnly = True
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 5
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Promo Price"
        Me.GridColumn20.FieldName = "PromoPrice"
        Me.GridColumn20.MinWidth = 19
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.ReadOnly = True
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 6
        Me.GridColumn20.Width = 90
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "BonusBuyNumber"
        Me.GridColumn21.FieldName = "BonusBuyNumber"
        Me.GridColumn21.MinWidth = 19
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.ReadOnly = True
        '
        'GridColumn22
        '
        Me.GridColumn22.ColumnEdit = Me.btnPromo
        Me.GridColumn22.MinWidth = 19
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 7
        Me.GridColumn22.Width = 37
        '
        'btnPromo
        '
        Me.btnPromo.AutoHeight = False
        Me.btnPromo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.btnPromo.Name = "btnPromo"
        Me.btnPromo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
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
        Me.Panel6.Size = New System.Drawing.Size(939, 73)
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
        Me.btnKeyboard.Location = New System.Drawing.Point(789, 0)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnKeyboard.Size = New System.Drawing.Size(75, 73)
        Me.btnKeyboard.TabIndex = 13
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(864, 0)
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
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(22, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(320, 39)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Stock item Lookup"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnCheckBalance)
        Me.PanelControl1.Controls.Add(Me.cboSearch)
        Me.PanelControl1.Controls.Add(Me.cboType)
        Me.PanelControl1.Controls.Add(Me.btnSearch)
        Me.PanelControl1.Controls.Add(Me.btnOK)
        Me.PanelControl1.Controls.Add(Me.txtValue)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 73)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(939, 100)
        Me.PanelControl1.TabIndex = 23
        '
        'btnCheckBalance
        '
        Me.btnCheckBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheckBalance.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnCheckBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckBalance.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCheckBalance.Appearance.Options.UseBackColor = True
        Me.btnCheckBalance.Appearance.Options.UseFont = True
        Me.btnCheckBalance.Appearance.Options.UseForeColor = True
        Me.btnCheckBalance.Appearance.Options.UseTextOptions = True
        Me.btnCheckBalance.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnCheckBalance.Location = New System.Drawing.Point(794, 17)
        Me.btnCheckBalance.Name = "btnCheckBalance"
        Me.btnCheckBalance.Size = New System.Drawing.Size(129, 60)
        Me.btnCheckBalance.TabIndex = 81
        Me.btnCheckBalance.Text = "Online Check Balance"
        Me.btnCheckBalance.Visible = False
        '
        'cboSearch
        '
        Me.cboSearch.Location = New System.Drawing.Point(29, 83)
        Me.cboSearch.Name = "cboSearch"
        Me.cboSearch.Properties.AdvancedModeOptions.Label = "Search"
        Me.cboSearch.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearch.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearch.Properties.Appearance.Options.UseBackColor = True
        Me.cboSearch.Properties.Appearance.Options.UseFont = True
        Me.cboSearch.Properties.AutoHeight = False
        Me.cboSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearch.Properties.Items.AddRange(New Object() {"Barcode", "Code", "Description", "Description1", "ISBN", "Brand", "Grp", "Category"})
        Me.cboSearch.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboSearch.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboSearch.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboSearch.Size = New System.Drawing.Size(174, 60)
        Me.cboSearch.TabIndex = 80
        Me.cboSearch.Visible = False
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(209, 83)
        Me.cboType.Name = "cboType"
        Me.cboType.Properties.AdvancedModeOptions.Label = "Type"
        Me.cboType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboType.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.Properties.Appearance.Options.UseBackColor = True
        Me.cboType.Properties.Appearance.Options.UseFont = True
        Me.cboType.Properties.AutoHeight = False
        Me.cboType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboType.Properties.Items.AddRange(New Object() {"Match Beginning", "Match Anywhere"})
        Me.cboType.Properties.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboType.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboType.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboType.Size = New System.Drawing.Size(155, 60)
        Me.cboType.TabIndex = 79
        Me.cboType.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSearch.Image = Global.TouchFNB.My.Resources.Resources.icons8_search_32_grey
        Me.btnSearch.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSearch.Location = New System.Drawing.Point(606, 19)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(92, 60)
        Me.btnSearch.TabIndex = 78
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "F10"
        Me.btnSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnOK.Appearance.Options.UseBackColor = True
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Location = New System.Drawing.Point(704, 19)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 60)
        Me.btnOK.TabIndex = 23
        Me.btnOK.Text = "OK"
        Me.btnOK.ToolTip = "F9"
        '
        'txtValue
        '
        Me.txtValue.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtValue.Location = New System.Drawing.Point(29, 17)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.AdvancedModeOptions.Label = "Value"
        Me.txtValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Properties.Appearance.Options.UseFont = True
        Me.txtValue.Properties.AutoHeight = False
        Me.txtValue.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtValue.Size = New System.Drawing.Size(571, 61)
        Me.txtValue.TabIndex = 0
        '
        'frmstockLookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(939, 640)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmstockLookup"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmStockLookup"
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
        CType(Me.btnPromo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.cboSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cmsGrid As ContextMenuStrip
    Friend WithEvents SaveLayoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RestoreDefaultLayoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents dgSearch1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridMainView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cboSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSearch As Button
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCheckBalance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrice5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPromo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
