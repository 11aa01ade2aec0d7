<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmButtonVisibilityLookup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmButtonVisibilityLookup))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cboSearch = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.dgSearch = New System.Windows.Forms.DataGridView()
        Me.TimerLogin = New System.Windows.Forms.Timer(Me.components)
        Me.TimerRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.dgSearch1 = New DevExpress.XtraGrid.GridControl()
        Me.GridMainView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cboValue = New System.Windows.Forms.ComboBox()
        Me.AcPersonalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcPersonalTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcPersonalTableAdapter()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsGrid.SuspendLayout()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSearch1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcPersonalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboSearch
        '
        Me.cboSearch.AllowDrop = True
        Me.cboSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cboSearch.FormattingEnabled = True
        Me.cboSearch.Items.AddRange(New Object() {"AcPOSSysModuleButtonVisibilityTemplateMID"})
        Me.cboSearch.Location = New System.Drawing.Point(107, 48)
        Me.cboSearch.Name = "cboSearch"
        Me.cboSearch.Size = New System.Drawing.Size(372, 37)
        Me.cboSearch.TabIndex = 4
        Me.cboSearch.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 29)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Search"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 29)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Button Visibility ID"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(831, 73)
        Me.Panel1.TabIndex = 12
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKeyboard, Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(567, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(264, 73)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(141, 70)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.Error1
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 70)
        Me.btnClose.Text = "Close"
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 39)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Button Visibility Lookup"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 29)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Type"
        Me.Label4.Visible = False
        '
        'cboType
        '
        Me.cboType.AllowDrop = True
        Me.cboType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"Match Beginning", "Match Anywhere"})
        Me.cboType.Location = New System.Drawing.Point(107, 91)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(372, 37)
        Me.cboType.TabIndex = 5
        Me.cboType.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSearch.BackgroundImage = My.Resources.Resources.Search
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Black
        Me.btnSearch.Location = New System.Drawing.Point(491, 141)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(120, 60)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.TabStop = False
        Me.btnSearch.Text = "F10"
        Me.btnSearch.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnUp
        '
        Me.btnUp.AutoSize = True
        Me.btnUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUp.BackgroundImage = CType(resources.GetObject("btnUp.BackgroundImage"), System.Drawing.Image)
        Me.btnUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUp.Location = New System.Drawing.Point(755, 343)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 64)
        Me.btnUp.TabIndex = 15
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.AutoSize = True
        Me.btnDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDown.BackgroundImage = CType(resources.GetObject("btnDown.BackgroundImage"), System.Drawing.Image)
        Me.btnDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDown.Location = New System.Drawing.Point(755, 429)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 64)
        Me.btnDown.TabIndex = 16
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnOK.BackgroundImage = My.Resources.Resources.Tick
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOK.Location = New System.Drawing.Point(617, 141)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(120, 60)
        Me.btnOK.TabIndex = 17
        Me.btnOK.UseVisualStyleBackColor = False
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
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgSearch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSearch.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgSearch.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgSearch.EnableHeadersVisualStyles = False
        Me.dgSearch.Location = New System.Drawing.Point(17, 216)
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgSearch.RowHeadersVisible = False
        Me.dgSearch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSearch.Size = New System.Drawing.Size(721, 424)
        Me.dgSearch.TabIndex = 18
        '
        'TimerLogin
        '
        Me.TimerLogin.Interval = 1000
        '
        'TimerRefresh
        '
        Me.TimerRefresh.Interval = 200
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
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgSearch1
        '
        Me.dgSearch1.ContextMenuStrip = Me.cmsGrid
        Me.dgSearch1.Location = New System.Drawing.Point(17, 212)
        Me.dgSearch1.MainView = Me.GridMainView1
        Me.dgSearch1.Name = "dgSearch1"
        Me.dgSearch1.Size = New System.Drawing.Size(721, 428)
        Me.dgSearch1.TabIndex = 26
        Me.dgSearch1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMainView1})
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
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.ForeColor = System.Drawing.Color.Black
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.Options.UseBackColor = True
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.Options.UseBorderColor = True
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterCloseButton.Options.UseForeColor = True
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterPanel.ForeColor = System.Drawing.Color.White
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterPanel.Options.UseBackColor = True
        CType(Me.GridMainView1.Appearance, DevExpress.XtraGrid.Views.Base.ColumnViewAppearances).FilterPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridMainView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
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
        Me.GridMainView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.GridMainView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GridMainView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridMainView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridMainView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.GridMainView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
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
        Me.GridMainView1.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridMainView1.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.Row.Options.UseBackColor = True
        Me.GridMainView1.Appearance.Row.Options.UseFont = True
        Me.GridMainView1.Appearance.Row.Options.UseForeColor = True
        Me.GridMainView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GridMainView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridMainView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMainView1.GridControl = Me.dgSearch1
        Me.GridMainView1.Name = "GridMainView1"
        Me.GridMainView1.OptionsBehavior.Editable = False
        Me.GridMainView1.OptionsCustomization.AllowFilter = False
        Me.GridMainView1.OptionsCustomization.AllowGroup = False
        Me.GridMainView1.OptionsCustomization.AllowSort = False
        Me.GridMainView1.OptionsView.ColumnAutoWidth = False
        Me.GridMainView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridMainView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridMainView1.OptionsView.ShowGroupPanel = False
        Me.GridMainView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridMainView1.OptionsView.ShowIndicator = False
        Me.GridMainView1.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridMainView1.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridMainView1.PaintStyleName = "WindowsXP"
        '
        'cboValue
        '
        Me.cboValue.AllowDrop = True
        Me.cboValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.cboValue.FormattingEnabled = True
        Me.cboValue.Items.AddRange(New Object() {"AcPOSSysModuleButtonVisibilityTemplateMID"})
        Me.cboValue.Location = New System.Drawing.Point(17, 163)
        Me.cboValue.Name = "cboValue"
        Me.cboValue.Size = New System.Drawing.Size(362, 37)
        Me.cboValue.TabIndex = 27
        '
        'AcPersonalBindingSource
        '
        Me.AcPersonalBindingSource.DataMember = "AcPersonal"
        Me.AcPersonalBindingSource.DataSource = Me.FNBDataSet
        '
        'AcPersonalTableAdapter
        '
        Me.AcPersonalTableAdapter.ClearBeforeFill = True
        '
        'frmButtonVisibilityLookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(831, 663)
        Me.Controls.Add(Me.dgSearch1)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.cboValue)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboSearch)
        Me.Controls.Add(Me.dgSearch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmButtonVisibilityLookup"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Customer"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsGrid.ResumeLayout(False)
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSearch1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcPersonalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboSearch As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents dgSearch As System.Windows.Forms.DataGridView
    Friend WithEvents TimerLogin As System.Windows.Forms.Timer
    Friend WithEvents TimerRefresh As System.Windows.Forms.Timer
    Friend WithEvents cmsGrid As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDefaultLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents dgSearch1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridMainView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cboValue As System.Windows.Forms.ComboBox
    Friend WithEvents AcPersonalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcPersonalTableAdapter As FNBDataSetTableAdapters.AcPersonalTableAdapter
End Class
