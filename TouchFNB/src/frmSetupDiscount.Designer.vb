<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupDiscount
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
        Me.components = New System.ComponentModel.Container
        Dim NameLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim GuestsLabel As System.Windows.Forms.Label
        Dim TableNoLabel As System.Windows.Forms.Label
        Dim ReservationDateLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetupDiscount))
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.tcReservation = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.plPresent = New System.Windows.Forms.Panel()
        Me.dgSearch = New System.Windows.Forms.DataGridView()
        Me.AcDiscountCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcDiscountDescDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplaySeqDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayButtonBgColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bsMaster = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.btnFirst = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.btnLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.plView = New System.Windows.Forms.Panel()
        Me.chkActive = New DevExpress.XtraEditors.CheckEdit()
        Me.btnChooseColor = New System.Windows.Forms.Button()
        Me.txtDisplayButtonBgColor = New System.Windows.Forms.TextBox()
        Me.txtDiscountType = New DevExpress.XtraEditors.RadioGroup()
        Me.txtAcDiscountCode = New System.Windows.Forms.TextBox()
        Me.txtAcDiscountDesc = New System.Windows.Forms.TextBox()
        Me.txtDisplaySeq = New System.Windows.Forms.TextBox()
        Me.txtDiscountValue = New System.Windows.Forms.TextBox()
        Me.tcView = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnNew = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.btnEdit = New System.Windows.Forms.ToolStripButton()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.BNAcDiscount = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.AcDiscountTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcDiscountTableAdapter()
        NameLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        GuestsLabel = New System.Windows.Forms.Label()
        TableNoLabel = New System.Windows.Forms.Label()
        ReservationDateLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.tcReservation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcReservation.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.plPresent.SuspendLayout()
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.plView.SuspendLayout()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiscountType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BNAcDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BNAcDiscount.SuspendLayout()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        NameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NameLabel.Location = New System.Drawing.Point(102, 77)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(89, 20)
        NameLabel.TabIndex = 0
        NameLabel.Text = "Description"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PhoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PhoneLabel.Location = New System.Drawing.Point(81, 113)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(110, 20)
        PhoneLabel.TabIndex = 4
        PhoneLabel.Text = "Discount Type"
        '
        'GuestsLabel
        '
        GuestsLabel.AutoSize = True
        GuestsLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        GuestsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GuestsLabel.Location = New System.Drawing.Point(141, 149)
        GuestsLabel.Name = "GuestsLabel"
        GuestsLabel.Size = New System.Drawing.Size(50, 20)
        GuestsLabel.TabIndex = 6
        GuestsLabel.Text = "Value"
        '
        'TableNoLabel
        '
        TableNoLabel.AutoSize = True
        TableNoLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TableNoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TableNoLabel.Location = New System.Drawing.Point(54, 185)
        TableNoLabel.Name = "TableNoLabel"
        TableNoLabel.Size = New System.Drawing.Size(137, 20)
        TableNoLabel.TabIndex = 10
        TableNoLabel.Text = "Display Sequence"
        '
        'ReservationDateLabel
        '
        ReservationDateLabel.AutoSize = True
        ReservationDateLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ReservationDateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ReservationDateLabel.Location = New System.Drawing.Point(3, 221)
        ReservationDateLabel.Name = "ReservationDateLabel"
        ReservationDateLabel.Size = New System.Drawing.Size(188, 20)
        ReservationDateLabel.TabIndex = 12
        ReservationDateLabel.Text = "Button Background Color"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(144, 41)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(47, 20)
        Label2.TabIndex = 18
        Label2.Text = "Code"
        '
        'TabItem1
        '
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "TabItem1"
        '
        'tcReservation
        '
        Me.tcReservation.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tcReservation.CanReorderTabs = True
        Me.tcReservation.Controls.Add(Me.TabControlPanel1)
        Me.tcReservation.Controls.Add(Me.TabControlPanel2)
        Me.tcReservation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcReservation.Location = New System.Drawing.Point(0, 80)
        Me.tcReservation.Name = "tcReservation"
        Me.tcReservation.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tcReservation.SelectedTabIndex = 0
        Me.tcReservation.Size = New System.Drawing.Size(1024, 688)
        Me.tcReservation.TabIndex = 14
        Me.tcReservation.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tcReservation.Tabs.Add(Me.TabItem2)
        Me.tcReservation.Tabs.Add(Me.tcView)
        Me.tcReservation.Text = "View"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.plPresent)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(1024, 662)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem2
        '
        'plPresent
        '
        Me.plPresent.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plPresent.Controls.Add(Me.dgSearch)
        Me.plPresent.Controls.Add(Me.Panel2)
        Me.plPresent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plPresent.Location = New System.Drawing.Point(1, 1)
        Me.plPresent.Name = "plPresent"
        Me.plPresent.Size = New System.Drawing.Size(1022, 660)
        Me.plPresent.TabIndex = 5
        '
        'dgSearch
        '
        Me.dgSearch.AllowUserToAddRows = False
        Me.dgSearch.AllowUserToDeleteRows = False
        Me.dgSearch.AutoGenerateColumns = False
        Me.dgSearch.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgSearch.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgSearch.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgSearch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSearch.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgSearch.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgSearch.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AcDiscountCodeDataGridViewTextBoxColumn, Me.AcDiscountDescDataGridViewTextBoxColumn, Me.DiscountTypeDataGridViewTextBoxColumn, Me.DiscountValueDataGridViewTextBoxColumn, Me.DisplaySeqDataGridViewTextBoxColumn, Me.DisplayButtonBgColorDataGridViewTextBoxColumn, Me.Active})
        Me.dgSearch.DataSource = Me.bsMaster
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgSearch.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSearch.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgSearch.EnableHeadersVisualStyles = False
        Me.dgSearch.Location = New System.Drawing.Point(0, 81)
        Me.dgSearch.Name = "dgSearch"
        Me.dgSearch.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSearch.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgSearch.RowHeadersVisible = False
        Me.dgSearch.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSearch.Size = New System.Drawing.Size(1022, 579)
        Me.dgSearch.TabIndex = 21
        '
        'AcDiscountCodeDataGridViewTextBoxColumn
        '
        Me.AcDiscountCodeDataGridViewTextBoxColumn.DataPropertyName = "AcDiscountCode"
        Me.AcDiscountCodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.AcDiscountCodeDataGridViewTextBoxColumn.Name = "AcDiscountCodeDataGridViewTextBoxColumn"
        Me.AcDiscountCodeDataGridViewTextBoxColumn.Width = 70
        '
        'AcDiscountDescDataGridViewTextBoxColumn
        '
        Me.AcDiscountDescDataGridViewTextBoxColumn.DataPropertyName = "AcDiscountDesc"
        Me.AcDiscountDescDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.AcDiscountDescDataGridViewTextBoxColumn.Name = "AcDiscountDescDataGridViewTextBoxColumn"
        Me.AcDiscountDescDataGridViewTextBoxColumn.Width = 112
        '
        'DiscountTypeDataGridViewTextBoxColumn
        '
        Me.DiscountTypeDataGridViewTextBoxColumn.DataPropertyName = "DiscountType"
        Me.DiscountTypeDataGridViewTextBoxColumn.HeaderText = "Discount Type"
        Me.DiscountTypeDataGridViewTextBoxColumn.Name = "DiscountTypeDataGridViewTextBoxColumn"
        Me.DiscountTypeDataGridViewTextBoxColumn.Width = 133
        '
        'DiscountValueDataGridViewTextBoxColumn
        '
        Me.DiscountValueDataGridViewTextBoxColumn.DataPropertyName = "DiscountValue"
        Me.DiscountValueDataGridViewTextBoxColumn.HeaderText = "Discount Value"
        Me.DiscountValueDataGridViewTextBoxColumn.Name = "DiscountValueDataGridViewTextBoxColumn"
        Me.DiscountValueDataGridViewTextBoxColumn.Width = 140
        '
        'DisplaySeqDataGridViewTextBoxColumn
        '
        Me.DisplaySeqDataGridViewTextBoxColumn.DataPropertyName = "DisplaySeq"
        Me.DisplaySeqDataGridViewTextBoxColumn.HeaderText = "Display Seq"
        Me.DisplaySeqDataGridViewTextBoxColumn.Name = "DisplaySeqDataGridViewTextBoxColumn"
        Me.DisplaySeqDataGridViewTextBoxColumn.Width = 116
        '
        'DisplayButtonBgColorDataGridViewTextBoxColumn
        '
        Me.DisplayButtonBgColorDataGridViewTextBoxColumn.DataPropertyName = "DisplayButtonBgColor"
        Me.DisplayButtonBgColorDataGridViewTextBoxColumn.HeaderText = "Button Background Color"
        Me.DisplayButtonBgColorDataGridViewTextBoxColumn.Name = "DisplayButtonBgColorDataGridViewTextBoxColumn"
        Me.DisplayButtonBgColorDataGridViewTextBoxColumn.Width = 211
        '
        'Active
        '
        Me.Active.DataPropertyName = "Active"
        Me.Active.FalseValue = "N"
        Me.Active.HeaderText = "Active"
        Me.Active.Name = "Active"
        Me.Active.TrueValue = "Y"
        Me.Active.Width = 56
        '
        'bsMaster
        '
        Me.bsMaster.DataMember = "AcDiscount"
        Me.bsMaster.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.BindingNavigator1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1022, 81)
        Me.Panel2.TabIndex = 20
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BindingNavigator1.BindingSource = Me.bsMaster
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFirst, Me.btnPrevious, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.btnNext, Me.btnLast, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1022, 71)
        Me.BindingNavigator1.TabIndex = 6
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(61, 68)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'btnFirst
        '
        Me.btnFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFirst.Image = My.Resources.Resources.Button_First
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.RightToLeftAutoMirrorImage = True
        Me.btnFirst.Size = New System.Drawing.Size(64, 68)
        Me.btnFirst.Text = "First"
        Me.btnFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrevious
        '
        Me.btnPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrevious.Image = My.Resources.Resources.Button_Rewind
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.RightToLeftAutoMirrorImage = True
        Me.btnPrevious.Size = New System.Drawing.Size(64, 68)
        Me.btnPrevious.Text = "Previous"
        Me.btnPrevious.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 71)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 35)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 71)
        '
        'btnNext
        '
        Me.btnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.RightToLeftAutoMirrorImage = True
        Me.btnNext.Size = New System.Drawing.Size(64, 68)
        Me.btnNext.Text = "Next"
        Me.btnNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnLast
        '
        Me.btnLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLast.Image = My.Resources.Resources.Button_Last
        Me.btnLast.Name = "btnLast"
        Me.btnLast.RightToLeftAutoMirrorImage = True
        Me.btnLast.Size = New System.Drawing.Size(64, 68)
        Me.btnLast.Text = "Last"
        Me.btnLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 71)
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel1
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "Browse"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.plView)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(1024, 662)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.tcView
        Me.TabControlPanel2.Text = "Remark"
        '
        'plView
        '
        Me.plView.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plView.Controls.Add(Me.chkActive)
        Me.plView.Controls.Add(Me.btnChooseColor)
        Me.plView.Controls.Add(Me.txtDisplayButtonBgColor)
        Me.plView.Controls.Add(Me.txtDiscountType)
        Me.plView.Controls.Add(Me.txtAcDiscountCode)
        Me.plView.Controls.Add(Label2)
        Me.plView.Controls.Add(ReservationDateLabel)
        Me.plView.Controls.Add(Me.txtAcDiscountDesc)
        Me.plView.Controls.Add(NameLabel)
        Me.plView.Controls.Add(TableNoLabel)
        Me.plView.Controls.Add(Me.txtDisplaySeq)
        Me.plView.Controls.Add(PhoneLabel)
        Me.plView.Controls.Add(Me.txtDiscountValue)
        Me.plView.Controls.Add(GuestsLabel)
        Me.plView.Location = New System.Drawing.Point(4, 0)
        Me.plView.Name = "plView"
        Me.plView.Size = New System.Drawing.Size(624, 593)
        Me.plView.TabIndex = 14
        '
        'chkActive
        '
        Me.chkActive.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMaster, "Active", True))
        Me.chkActive.Location = New System.Drawing.Point(456, 39)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.chkActive.Properties.Appearance.Options.UseFont = True
        Me.chkActive.Properties.Caption = "Active"
        Me.chkActive.Properties.ValueChecked = "Y"
        Me.chkActive.Properties.ValueUnchecked = "N"
        Me.chkActive.Size = New System.Drawing.Size(75, 24)
        Me.chkActive.TabIndex = 19
        '
        'btnChooseColor
        '
        Me.btnChooseColor.Location = New System.Drawing.Point(363, 221)
        Me.btnChooseColor.Name = "btnChooseColor"
        Me.btnChooseColor.Size = New System.Drawing.Size(62, 43)
        Me.btnChooseColor.TabIndex = 7
        Me.btnChooseColor.Text = "Color"
        Me.btnChooseColor.UseVisualStyleBackColor = True
        '
        'txtDisplayButtonBgColor
        '
        Me.txtDisplayButtonBgColor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMaster, "DisplayButtonBgColor", True))
        Me.txtDisplayButtonBgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplayButtonBgColor.Location = New System.Drawing.Point(197, 221)
        Me.txtDisplayButtonBgColor.Name = "txtDisplayButtonBgColor"
        Me.txtDisplayButtonBgColor.Size = New System.Drawing.Size(159, 26)
        Me.txtDisplayButtonBgColor.TabIndex = 6
        '
        'txtDiscountType
        '
        Me.txtDiscountType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsMaster, "DiscountType", True))
        Me.txtDiscountType.Location = New System.Drawing.Point(198, 110)
        Me.txtDiscountType.Name = "txtDiscountType"
        Me.txtDiscountType.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtDiscountType.Properties.Appearance.Options.UseFont = True
        Me.txtDiscountType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("%", "Precentage"), New DevExpress.XtraEditors.Controls.RadioGroupItem("$", "Value")})
        Me.txtDiscountType.Size = New System.Drawing.Size(333, 33)
        Me.txtDiscountType.TabIndex = 2
        '
        'txtAcDiscountCode
        '
        Me.txtAcDiscountCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMaster, "AcDiscountCode", True))
        Me.txtAcDiscountCode.Enabled = False
        Me.txtAcDiscountCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcDiscountCode.Location = New System.Drawing.Point(197, 38)
        Me.txtAcDiscountCode.Name = "txtAcDiscountCode"
        Me.txtAcDiscountCode.Size = New System.Drawing.Size(159, 26)
        Me.txtAcDiscountCode.TabIndex = 0
        '
        'txtAcDiscountDesc
        '
        Me.txtAcDiscountDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAcDiscountDesc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMaster, "AcDiscountDesc", True))
        Me.txtAcDiscountDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAcDiscountDesc.Location = New System.Drawing.Point(197, 77)
        Me.txtAcDiscountDesc.Name = "txtAcDiscountDesc"
        Me.txtAcDiscountDesc.Size = New System.Drawing.Size(334, 26)
        Me.txtAcDiscountDesc.TabIndex = 3
        '
        'txtDisplaySeq
        '
        Me.txtDisplaySeq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMaster, "DisplaySeq", True))
        Me.txtDisplaySeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisplaySeq.Location = New System.Drawing.Point(197, 185)
        Me.txtDisplaySeq.Name = "txtDisplaySeq"
        Me.txtDisplaySeq.Size = New System.Drawing.Size(159, 26)
        Me.txtDisplaySeq.TabIndex = 5
        '
        'txtDiscountValue
        '
        Me.txtDiscountValue.BackColor = System.Drawing.SystemColors.Window
        Me.txtDiscountValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsMaster, "DiscountValue", True))
        Me.txtDiscountValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscountValue.Location = New System.Drawing.Point(197, 149)
        Me.txtDiscountValue.Name = "txtDiscountValue"
        Me.txtDiscountValue.Size = New System.Drawing.Size(159, 26)
        Me.txtDiscountValue.TabIndex = 4
        '
        'tcView
        '
        Me.tcView.AttachedControl = Me.TabControlPanel2
        Me.tcView.Name = "tcView"
        Me.tcView.Text = "View"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(118, 77)
        Me.ToolStripLabel1.Text = "Discount"
        '
        'btnNew
        '
        Me.btnNew.Image = My.Resources.Resources.New_File
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeftAutoMirrorImage = True
        Me.btnNew.Size = New System.Drawing.Size(64, 77)
        Me.btnNew.Text = "New"
        Me.btnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnNew.ToolTipText = "New (F2)"
        '
        'btnDelete
        '
        Me.btnDelete.Image = My.Resources.Resources.Cancel_Document
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeftAutoMirrorImage = True
        Me.btnDelete.Size = New System.Drawing.Size(64, 77)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDelete.ToolTipText = "Delete (Ctl + D)"
        '
        'btnEdit
        '
        Me.btnEdit.Image = My.Resources.Resources.Text
        Me.btnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(64, 77)
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEdit.ToolTipText = "Edit (Ctrl + E)"
        '
        'btnSave
        '
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSave.Image = My.Resources.Resources.Tick
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(64, 77)
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSave.ToolTipText = "Save (Ctrl + Enter)"
        '
        'btnCancel
        '
        Me.btnCancel.Image = My.Resources.Resources.Delete_Database
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(64, 77)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancel.ToolTipText = "Cancel (Ctrl + C)"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(64, 77)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctrl + B)"
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources.ShutDown1
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(64, 77)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'BNAcDiscount
        '
        Me.BNAcDiscount.AddNewItem = Nothing
        Me.BNAcDiscount.AutoSize = False
        Me.BNAcDiscount.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BNAcDiscount.BindingSource = Me.bsMaster
        Me.BNAcDiscount.CountItem = Nothing
        Me.BNAcDiscount.DeleteItem = Nothing
        Me.BNAcDiscount.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.BNAcDiscount.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.btnNew, Me.btnDelete, Me.btnEdit, Me.btnSave, Me.btnCancel, Me.btnKeyboard, Me.btnClose})
        Me.BNAcDiscount.Location = New System.Drawing.Point(0, 0)
        Me.BNAcDiscount.MoveFirstItem = Nothing
        Me.BNAcDiscount.MoveLastItem = Nothing
        Me.BNAcDiscount.MoveNextItem = Nothing
        Me.BNAcDiscount.MovePreviousItem = Nothing
        Me.BNAcDiscount.Name = "BNAcDiscount"
        Me.BNAcDiscount.PositionItem = Nothing
        Me.BNAcDiscount.Size = New System.Drawing.Size(1024, 80)
        Me.BNAcDiscount.TabIndex = 2
        Me.BNAcDiscount.Text = "BindingNavigator1"
        '
        'AcDiscountTableAdapter
        '
        Me.AcDiscountTableAdapter.ClearBeforeFill = True
        '
        'frmSetupDiscount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.tcReservation)
        Me.Controls.Add(Me.BNAcDiscount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSetupDiscount"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup Discount"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tcReservation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcReservation.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.plPresent.ResumeLayout(False)
        CType(Me.dgSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.TabControlPanel2.ResumeLayout(False)
        Me.plView.ResumeLayout(False)
        Me.plView.PerformLayout()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiscountType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BNAcDiscount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BNAcDiscount.ResumeLayout(False)
        Me.BNAcDiscount.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents bsMaster As System.Windows.Forms.BindingSource
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents tcReservation As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents plPresent As System.Windows.Forms.Panel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents txtDisplaySeq As System.Windows.Forms.TextBox
    Friend WithEvents txtDiscountValue As System.Windows.Forms.TextBox
    Friend WithEvents txtAcDiscountDesc As System.Windows.Forms.TextBox
    Friend WithEvents tcView As DevComponents.DotNetBar.TabItem
    Friend WithEvents plView As System.Windows.Forms.Panel
    Friend WithEvents dgSearch As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtAcDiscountCode As System.Windows.Forms.TextBox
    Friend WithEvents AcDiscountTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcDiscountTableAdapter
    Friend WithEvents txtDiscountType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents BNAcDiscount As System.Windows.Forms.BindingNavigator
    Friend WithEvents txtDisplayButtonBgColor As System.Windows.Forms.TextBox
    Friend WithEvents btnChooseColor As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents AcDiscountCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcDiscountDescDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplaySeqDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayButtonBgColorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Active As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents chkActive As DevExpress.XtraEditors.CheckEdit
End Class
