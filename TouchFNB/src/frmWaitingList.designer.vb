Partial Class frmWaitingList
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWaitingList))
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyleW1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TimerRefreshSearch = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCheckStatus = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.PanelWaiting = New System.Windows.Forms.Panel()
        Me.DGViewWaiting = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CardID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UomQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TimeOrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MinutesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Category = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSSearchWaitList = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStripWaitbottom = New System.Windows.Forms.ToolStrip()
        Me.btnWaitDown = New System.Windows.Forms.ToolStripButton()
        Me.btnWaitUp = New System.Windows.Forms.ToolStripButton()
        Me.lblTotalStock = New System.Windows.Forms.Label()
        Me.PanelWaitDesc = New System.Windows.Forms.Panel()
        Me.txtWaitDesc = New System.Windows.Forms.RichTextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStripWait = New System.Windows.Forms.ToolStrip()
        Me.btnProcess = New System.Windows.Forms.ToolStripButton()
        Me.btnProcessAll = New System.Windows.Forms.ToolStripButton()
        Me.btnWaitSort = New System.Windows.Forms.ToolStripButton()
        Me.btnWaitGroup = New System.Windows.Forms.ToolStripButton()
        Me.btnDelivered = New System.Windows.Forms.ToolStripButton()
        Me.btnWaitRefresh = New System.Windows.Forms.ToolStripButton()
        Me.btnFilterWait = New System.Windows.Forms.ToolStripButton()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboFilterWait = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboWaitOrderBy = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PProgress = New System.Windows.Forms.Panel()
        Me.DGViewProcess = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UomQtyDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WaitMinutes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Minutes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderCookTimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSSearchProgressList = New System.Windows.Forms.BindingSource(Me.components)
        Me.PanelPrgBottom = New System.Windows.Forms.Panel()
        Me.ToolStripPrgBottom = New System.Windows.Forms.ToolStrip()
        Me.btnPrgDown = New System.Windows.Forms.ToolStripButton()
        Me.btnPrgUp = New System.Windows.Forms.ToolStripButton()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ToolProgress = New System.Windows.Forms.ToolStrip()
        Me.btnDone = New System.Windows.Forms.ToolStripButton()
        Me.btnPrgSort = New System.Windows.Forms.ToolStripButton()
        Me.btnProgressUndo = New System.Windows.Forms.ToolStripButton()
        Me.btnDelPrgItem = New System.Windows.Forms.ToolStripButton()
        Me.btnPrgRefresh = New System.Windows.Forms.ToolStripButton()
        Me.btnUserLock = New System.Windows.Forms.ToolStripButton()
        Me.btnFilterProgress = New System.Windows.Forms.ToolStripButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboFilterProgress = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboPrgOrderBy = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TimerChkProgressStatus = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.TimerCallProgressList = New System.Windows.Forms.Timer(Me.components)
        Me.WaitListTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.vwSearchWaitListTableAdapter()
        Me.SearchProgressListTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.vwSearchProgressListTableAdapter()
        Me.TimerWait = New System.Windows.Forms.Timer(Me.components)
        Me.TimerPrg = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMain.SuspendLayout()
        Me.PanelWaiting.SuspendLayout()
        CType(Me.DGViewWaiting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSearchWaitList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStripWaitbottom.SuspendLayout()
        Me.PanelWaitDesc.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStripWait.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PProgress.SuspendLayout()
        CType(Me.DGViewProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSearchProgressList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrgBottom.SuspendLayout()
        Me.ToolStripPrgBottom.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.ToolProgress.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerRefreshSearch
        '
        Me.TimerRefreshSearch.Interval = 10000
        '
        'TimerCheckStatus
        '
        Me.TimerCheckStatus.Interval = 10000
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(1024, 87)
        Me.ToolStripMain.TabIndex = 5
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClose.Image = Global.TouchFNB.My.Resources.Resources.ShutDown1
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 84)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'PanelWaiting
        '
        Me.PanelWaiting.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PanelWaiting.Controls.Add(Me.DGViewWaiting)
        Me.PanelWaiting.Controls.Add(Me.Panel1)
        Me.PanelWaiting.Controls.Add(Me.Panel9)
        Me.PanelWaiting.Controls.Add(Me.Panel2)
        Me.PanelWaiting.Controls.Add(Me.Panel7)
        Me.PanelWaiting.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelWaiting.Location = New System.Drawing.Point(0, 87)
        Me.PanelWaiting.Name = "PanelWaiting"
        Me.PanelWaiting.Size = New System.Drawing.Size(567, 681)
        Me.PanelWaiting.TabIndex = 6
        '
        'DGViewWaiting
        '
        Me.DGViewWaiting.AllowDrop = True
        Me.DGViewWaiting.AllowUserToAddRows = False
        Me.DGViewWaiting.AllowUserToDeleteRows = False
        Me.DGViewWaiting.AllowUserToResizeColumns = False
        Me.DGViewWaiting.AllowUserToResizeRows = False
        Me.DGViewWaiting.AutoGenerateColumns = False
        Me.DGViewWaiting.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGViewWaiting.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGViewWaiting.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGViewWaiting.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.CardID, Me.DescriptionDataGridViewTextBoxColumn, Me.UomQtyDataGridViewTextBoxColumn, Me.TimeOrder, Me.MinutesDataGridViewTextBoxColumn, Me.StockIDDataGridViewTextBoxColumn, Me.DocumentNo, Me.Category})
        Me.DGViewWaiting.DataSource = Me.BSSearchWaitList
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGViewWaiting.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGViewWaiting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGViewWaiting.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGViewWaiting.EnableHeadersVisualStyles = False
        Me.DGViewWaiting.Location = New System.Drawing.Point(13, 44)
        Me.DGViewWaiting.Name = "DGViewWaiting"
        Me.DGViewWaiting.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGViewWaiting.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGViewWaiting.RowHeadersVisible = False
        Me.DGViewWaiting.RowTemplate.Height = 40
        Me.DGViewWaiting.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGViewWaiting.Size = New System.Drawing.Size(462, 484)
        Me.DGViewWaiting.TabIndex = 6
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TableNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "TableNo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'CardID
        '
        Me.CardID.DataPropertyName = "CardID"
        Me.CardID.HeaderText = "MemberID"
        Me.CardID.Name = "CardID"
        Me.CardID.Width = 60
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.MaxInputLength = 149
        Me.DescriptionDataGridViewTextBoxColumn.MinimumWidth = 100
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'UomQtyDataGridViewTextBoxColumn
        '
        Me.UomQtyDataGridViewTextBoxColumn.DataPropertyName = "UomQty"
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.UomQtyDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.UomQtyDataGridViewTextBoxColumn.HeaderText = "Qty"
        Me.UomQtyDataGridViewTextBoxColumn.Name = "UomQtyDataGridViewTextBoxColumn"
        Me.UomQtyDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UomQtyDataGridViewTextBoxColumn.Width = 40
        '
        'TimeOrder
        '
        Me.TimeOrder.DataPropertyName = "TimeOrder"
        DataGridViewCellStyle10.Format = "t"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.TimeOrder.DefaultCellStyle = DataGridViewCellStyle10
        Me.TimeOrder.HeaderText = "TimeOrder"
        Me.TimeOrder.Name = "TimeOrder"
        Me.TimeOrder.Width = 80
        '
        'MinutesDataGridViewTextBoxColumn
        '
        Me.MinutesDataGridViewTextBoxColumn.DataPropertyName = "Minutes"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.MinutesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.MinutesDataGridViewTextBoxColumn.HeaderText = "Minutes"
        Me.MinutesDataGridViewTextBoxColumn.Name = "MinutesDataGridViewTextBoxColumn"
        Me.MinutesDataGridViewTextBoxColumn.ReadOnly = True
        Me.MinutesDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MinutesDataGridViewTextBoxColumn.Width = 60
        '
        'StockIDDataGridViewTextBoxColumn
        '
        Me.StockIDDataGridViewTextBoxColumn.DataPropertyName = "StockID"
        Me.StockIDDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.StockIDDataGridViewTextBoxColumn.Name = "StockIDDataGridViewTextBoxColumn"
        Me.StockIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StockIDDataGridViewTextBoxColumn.Width = 80
        '
        'DocumentNo
        '
        Me.DocumentNo.DataPropertyName = "DocumentNo"
        Me.DocumentNo.HeaderText = "DocumentNo"
        Me.DocumentNo.Name = "DocumentNo"
        '
        'Category
        '
        Me.Category.DataPropertyName = "Category"
        Me.Category.HeaderText = "Category"
        Me.Category.Name = "Category"
        Me.Category.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Category.Width = 70
        '
        'BSSearchWaitList
        '
        Me.BSSearchWaitList.DataMember = "vwSearchWaitList"
        Me.BSSearchWaitList.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStripWaitbottom)
        Me.Panel1.Controls.Add(Me.lblTotalStock)
        Me.Panel1.Controls.Add(Me.PanelWaitDesc)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(13, 528)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(462, 153)
        Me.Panel1.TabIndex = 5
        '
        'ToolStripWaitbottom
        '
        Me.ToolStripWaitbottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripWaitbottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripWaitbottom.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWaitbottom.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripWaitbottom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnWaitDown, Me.btnWaitUp})
        Me.ToolStripWaitbottom.Location = New System.Drawing.Point(187, 66)
        Me.ToolStripWaitbottom.Name = "ToolStripWaitbottom"
        Me.ToolStripWaitbottom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWaitbottom.Size = New System.Drawing.Size(275, 87)
        Me.ToolStripWaitbottom.TabIndex = 10
        Me.ToolStripWaitbottom.Text = "ToolStrip2"
        '
        'btnWaitDown
        '
        Me.btnWaitDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnWaitDown.Image = Global.TouchFNB.My.Resources.Resources.Down
        Me.btnWaitDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnWaitDown.Name = "btnWaitDown"
        Me.btnWaitDown.Size = New System.Drawing.Size(84, 84)
        Me.btnWaitDown.Text = "Down"
        Me.btnWaitDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWaitDown.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnWaitUp
        '
        Me.btnWaitUp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnWaitUp.Image = Global.TouchFNB.My.Resources.Resources.Up
        Me.btnWaitUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnWaitUp.Name = "btnWaitUp"
        Me.btnWaitUp.Size = New System.Drawing.Size(84, 84)
        Me.btnWaitUp.Text = "Up"
        Me.btnWaitUp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitUp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'lblTotalStock
        '
        Me.lblTotalStock.AutoSize = True
        Me.lblTotalStock.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTotalStock.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalStock.ForeColor = System.Drawing.Color.Yellow
        Me.lblTotalStock.Location = New System.Drawing.Point(0, 66)
        Me.lblTotalStock.Name = "lblTotalStock"
        Me.lblTotalStock.Size = New System.Drawing.Size(187, 38)
        Me.lblTotalStock.TabIndex = 9
        Me.lblTotalStock.Text = "Total :     "
        '
        'PanelWaitDesc
        '
        Me.PanelWaitDesc.Controls.Add(Me.txtWaitDesc)
        Me.PanelWaitDesc.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelWaitDesc.Location = New System.Drawing.Point(0, 0)
        Me.PanelWaitDesc.Name = "PanelWaitDesc"
        Me.PanelWaitDesc.Size = New System.Drawing.Size(462, 66)
        Me.PanelWaitDesc.TabIndex = 7
        '
        'txtWaitDesc
        '
        Me.txtWaitDesc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSSearchWaitList, "Description", True))
        Me.txtWaitDesc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWaitDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWaitDesc.Location = New System.Drawing.Point(0, 0)
        Me.txtWaitDesc.Name = "txtWaitDesc"
        Me.txtWaitDesc.Size = New System.Drawing.Size(462, 66)
        Me.txtWaitDesc.TabIndex = 0
        Me.txtWaitDesc.Text = ""
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(0, 44)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(13, 637)
        Me.Panel9.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStripWait)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(475, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(92, 637)
        Me.Panel2.TabIndex = 2
        '
        'ToolStripWait
        '
        Me.ToolStripWait.BackColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripWait.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripWait.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWait.ImageScalingSize = New System.Drawing.Size(68, 68)
        Me.ToolStripWait.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnProcess, Me.btnProcessAll, Me.btnWaitSort, Me.btnWaitGroup, Me.btnDelivered, Me.btnWaitRefresh, Me.btnFilterWait})
        Me.ToolStripWait.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStripWait.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripWait.Name = "ToolStripWait"
        Me.ToolStripWait.Size = New System.Drawing.Size(92, 637)
        Me.ToolStripWait.TabIndex = 0
        Me.ToolStripWait.Text = "ToolStrip1"
        '
        'btnProcess
        '
        Me.btnProcess.ForeColor = System.Drawing.Color.White
        Me.btnProcess.Image = CType(resources.GetObject("btnProcess.Image"), System.Drawing.Image)
        Me.btnProcess.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProcess.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(90, 87)
        Me.btnProcess.Text = "Process"
        Me.btnProcess.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnProcess.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnProcess.ToolTipText = "Process (Alt + C)"
        '
        'btnProcessAll
        '
        Me.btnProcessAll.ForeColor = System.Drawing.Color.White
        Me.btnProcessAll.Image = CType(resources.GetObject("btnProcessAll.Image"), System.Drawing.Image)
        Me.btnProcessAll.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProcessAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnProcessAll.Name = "btnProcessAll"
        Me.btnProcessAll.Size = New System.Drawing.Size(90, 87)
        Me.btnProcessAll.Text = "Group Process"
        Me.btnProcessAll.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnProcessAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnProcessAll.ToolTipText = "Group Process (Alt + G)"
        '
        'btnWaitSort
        '
        Me.btnWaitSort.ForeColor = System.Drawing.Color.White
        Me.btnWaitSort.Image = Global.TouchFNB.My.Resources.Resources.Panel_Settings
        Me.btnWaitSort.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitSort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnWaitSort.Name = "btnWaitSort"
        Me.btnWaitSort.Size = New System.Drawing.Size(90, 87)
        Me.btnWaitSort.Text = "Sort"
        Me.btnWaitSort.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWaitSort.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnWaitSort.ToolTipText = "Sort (Alt + S)"
        '
        'btnWaitGroup
        '
        Me.btnWaitGroup.ForeColor = System.Drawing.Color.White
        Me.btnWaitGroup.Image = Global.TouchFNB.My.Resources.Resources.Spreadsheet2
        Me.btnWaitGroup.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnWaitGroup.Name = "btnWaitGroup"
        Me.btnWaitGroup.Size = New System.Drawing.Size(90, 87)
        Me.btnWaitGroup.Text = "Group"
        Me.btnWaitGroup.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWaitGroup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnWaitGroup.ToolTipText = "Group (Alt + U)"
        '
        'btnDelivered
        '
        Me.btnDelivered.ForeColor = System.Drawing.Color.White
        Me.btnDelivered.Image = Global.TouchFNB.My.Resources.Resources.Program_Defaults
        Me.btnDelivered.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelivered.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelivered.Name = "btnDelivered"
        Me.btnDelivered.Size = New System.Drawing.Size(90, 87)
        Me.btnDelivered.Text = "Delivered"
        Me.btnDelivered.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDelivered.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDelivered.ToolTipText = "Delivered (Alt + D)"
        '
        'btnWaitRefresh
        '
        Me.btnWaitRefresh.ForeColor = System.Drawing.Color.White
        Me.btnWaitRefresh.Image = Global.TouchFNB.My.Resources.Resources.Reboot1
        Me.btnWaitRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnWaitRefresh.Name = "btnWaitRefresh"
        Me.btnWaitRefresh.Size = New System.Drawing.Size(90, 87)
        Me.btnWaitRefresh.Text = "Refresh"
        Me.btnWaitRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnWaitRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnWaitRefresh.ToolTipText = "Refresh (Alt + W)"
        '
        'btnFilterWait
        '
        Me.btnFilterWait.ForeColor = System.Drawing.Color.White
        Me.btnFilterWait.Image = Global.TouchFNB.My.Resources.Resources.Text
        Me.btnFilterWait.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFilterWait.Name = "btnFilterWait"
        Me.btnFilterWait.Size = New System.Drawing.Size(90, 87)
        Me.btnFilterWait.Text = "Filter"
        Me.btnFilterWait.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFilterWait.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFilterWait.ToolTipText = "Filter (Ctl + F)"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.cboFilterWait)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.cboWaitOrderBy)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(567, 44)
        Me.Panel7.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(318, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 20)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Filter"
        '
        'cboFilterWait
        '
        Me.cboFilterWait.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilterWait.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilterWait.FormattingEnabled = True
        Me.cboFilterWait.Items.AddRange(New Object() {"-", "Member No.", "Table No.", "Doc. No.", "Code"})
        Me.cboFilterWait.Location = New System.Drawing.Point(368, 5)
        Me.cboFilterWait.Name = "cboFilterWait"
        Me.cboFilterWait.Size = New System.Drawing.Size(140, 32)
        Me.cboFilterWait.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(125, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Sort"
        '
        'cboWaitOrderBy
        '
        Me.cboWaitOrderBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWaitOrderBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboWaitOrderBy.FormattingEnabled = True
        Me.cboWaitOrderBy.Items.AddRange(New Object() {"TimeOrder", "StockID", "Description", "Category", "Minutes", "TableNo"})
        Me.cboWaitOrderBy.Location = New System.Drawing.Point(170, 5)
        Me.cboWaitOrderBy.Name = "cboWaitOrderBy"
        Me.cboWaitOrderBy.Size = New System.Drawing.Size(142, 32)
        Me.cboWaitOrderBy.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(15, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Waiting"
        '
        'PProgress
        '
        Me.PProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PProgress.Controls.Add(Me.DGViewProcess)
        Me.PProgress.Controls.Add(Me.PanelPrgBottom)
        Me.PProgress.Controls.Add(Me.Panel4)
        Me.PProgress.Controls.Add(Me.Panel6)
        Me.PProgress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PProgress.Location = New System.Drawing.Point(567, 87)
        Me.PProgress.Name = "PProgress"
        Me.PProgress.Size = New System.Drawing.Size(457, 681)
        Me.PProgress.TabIndex = 7
        '
        'DGViewProcess
        '
        Me.DGViewProcess.AllowUserToAddRows = False
        Me.DGViewProcess.AllowUserToDeleteRows = False
        Me.DGViewProcess.AllowUserToResizeColumns = False
        Me.DGViewProcess.AllowUserToResizeRows = False
        Me.DGViewProcess.AutoGenerateColumns = False
        Me.DGViewProcess.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGViewProcess.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGViewProcess.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGViewProcess.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.DescriptionDataGridViewTextBoxColumn1, Me.UomQtyDataGridViewTextBoxColumn1, Me.WaitMinutes, Me.Minutes, Me.OrderCookTimeDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn3, Me.StockIDDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5})
        Me.DGViewProcess.DataSource = Me.BSSearchProgressList
        DataGridViewCellStyleW1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyleW1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyleW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyleW1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyleW1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyleW1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyleW1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGViewProcess.DefaultCellStyle = DataGridViewCellStyleW1
        Me.DGViewProcess.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGViewProcess.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGViewProcess.Location = New System.Drawing.Point(0, 44)
        Me.DGViewProcess.Name = "DGViewProcess"
        Me.DGViewProcess.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGViewProcess.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGViewProcess.RowHeadersVisible = False
        Me.DGViewProcess.RowTemplate.Height = 40
        Me.DGViewProcess.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGViewProcess.Size = New System.Drawing.Size(368, 484)
        Me.DGViewProcess.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "TableNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "TableNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "CardID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "MemberID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DescriptionDataGridViewTextBoxColumn1
        '
        Me.DescriptionDataGridViewTextBoxColumn1.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn1.Name = "DescriptionDataGridViewTextBoxColumn1"
        Me.DescriptionDataGridViewTextBoxColumn1.Width = 150
        '
        'UomQtyDataGridViewTextBoxColumn1
        '
        Me.UomQtyDataGridViewTextBoxColumn1.DataPropertyName = "UomQty"
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.UomQtyDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.UomQtyDataGridViewTextBoxColumn1.HeaderText = "Qty"
        Me.UomQtyDataGridViewTextBoxColumn1.Name = "UomQtyDataGridViewTextBoxColumn1"
        Me.UomQtyDataGridViewTextBoxColumn1.Width = 40
        '
        'WaitMinutes
        '
        Me.WaitMinutes.DataPropertyName = "WaitMinutes"
        Me.WaitMinutes.HeaderText = "WaitMinutes"
        Me.WaitMinutes.Name = "WaitMinutes"
        Me.WaitMinutes.Width = 60
        '
        'Minutes
        '
        Me.Minutes.DataPropertyName = "Minutes"
        Me.Minutes.HeaderText = "Minutes"
        Me.Minutes.Name = "Minutes"
        Me.Minutes.Width = 60
        '
        'OrderCookTimeDataGridViewTextBoxColumn
        '
        Me.OrderCookTimeDataGridViewTextBoxColumn.DataPropertyName = "OrderCookTime"
        DataGridViewCellStyle3.Format = "t"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.OrderCookTimeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.OrderCookTimeDataGridViewTextBoxColumn.HeaderText = "Progress Time"
        Me.OrderCookTimeDataGridViewTextBoxColumn.Name = "OrderCookTimeDataGridViewTextBoxColumn"
        Me.OrderCookTimeDataGridViewTextBoxColumn.Width = 90
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Category"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Category"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'StockIDDataGridViewTextBoxColumn1
        '
        Me.StockIDDataGridViewTextBoxColumn1.DataPropertyName = "StockID"
        Me.StockIDDataGridViewTextBoxColumn1.HeaderText = "Code"
        Me.StockIDDataGridViewTextBoxColumn1.Name = "StockIDDataGridViewTextBoxColumn1"
        Me.StockIDDataGridViewTextBoxColumn1.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DocumentNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DocumentNo"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'BSSearchProgressList
        '
        Me.BSSearchProgressList.DataMember = "vwSearchProgressList"
        Me.BSSearchProgressList.DataSource = Me.LookUpDataSet
        '
        'PanelPrgBottom
        '
        Me.PanelPrgBottom.Controls.Add(Me.ToolStripPrgBottom)
        Me.PanelPrgBottom.Controls.Add(Me.RichTextBox1)
        Me.PanelPrgBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelPrgBottom.Location = New System.Drawing.Point(0, 528)
        Me.PanelPrgBottom.Name = "PanelPrgBottom"
        Me.PanelPrgBottom.Size = New System.Drawing.Size(368, 153)
        Me.PanelPrgBottom.TabIndex = 4
        '
        'ToolStripPrgBottom
        '
        Me.ToolStripPrgBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripPrgBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripPrgBottom.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripPrgBottom.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripPrgBottom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPrgDown, Me.btnPrgUp})
        Me.ToolStripPrgBottom.Location = New System.Drawing.Point(0, 66)
        Me.ToolStripPrgBottom.Name = "ToolStripPrgBottom"
        Me.ToolStripPrgBottom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripPrgBottom.Size = New System.Drawing.Size(368, 87)
        Me.ToolStripPrgBottom.TabIndex = 11
        Me.ToolStripPrgBottom.Text = "ToolStrip2"
        '
        'btnPrgDown
        '
        Me.btnPrgDown.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrgDown.Image = Global.TouchFNB.My.Resources.Resources.Down
        Me.btnPrgDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrgDown.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrgDown.Name = "btnPrgDown"
        Me.btnPrgDown.Size = New System.Drawing.Size(84, 84)
        Me.btnPrgDown.Text = "Down"
        Me.btnPrgDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrgDown.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrgUp
        '
        Me.btnPrgUp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrgUp.Image = Global.TouchFNB.My.Resources.Resources.Up
        Me.btnPrgUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrgUp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrgUp.Name = "btnPrgUp"
        Me.btnPrgUp.Size = New System.Drawing.Size(84, 84)
        Me.btnPrgUp.Text = "Up"
        Me.btnPrgUp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrgUp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'RichTextBox1
        '
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSSearchProgressList, "Description", True))
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(368, 66)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel4.Controls.Add(Me.ToolProgress)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(368, 44)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(89, 637)
        Me.Panel4.TabIndex = 3
        '
        'ToolProgress
        '
        Me.ToolProgress.BackColor = System.Drawing.Color.RoyalBlue
        Me.ToolProgress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolProgress.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolProgress.ImageScalingSize = New System.Drawing.Size(68, 68)
        Me.ToolProgress.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.ToolProgress.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDone, Me.btnPrgSort, Me.btnProgressUndo, Me.btnDelPrgItem, Me.btnPrgRefresh, Me.btnUserLock, Me.btnFilterProgress})
        Me.ToolProgress.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolProgress.Location = New System.Drawing.Point(0, 0)
        Me.ToolProgress.Name = "ToolProgress"
        Me.ToolProgress.Size = New System.Drawing.Size(89, 637)
        Me.ToolProgress.TabIndex = 1
        Me.ToolProgress.Text = "ToolStrip1"
        '
        'btnDone
        '
        Me.btnDone.ForeColor = System.Drawing.Color.White
        Me.btnDone.Image = Global.TouchFNB.My.Resources.Resources.Program_Defaults
        Me.btnDone.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDone.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(87, 87)
        Me.btnDone.Text = "Done"
        Me.btnDone.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDone.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDone.ToolTipText = "Done (Alt + O)"
        '
        'btnPrgSort
        '
        Me.btnPrgSort.ForeColor = System.Drawing.Color.White
        Me.btnPrgSort.Image = Global.TouchFNB.My.Resources.Resources.Panel_Settings
        Me.btnPrgSort.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrgSort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrgSort.Name = "btnPrgSort"
        Me.btnPrgSort.Size = New System.Drawing.Size(87, 87)
        Me.btnPrgSort.Text = "Sort"
        Me.btnPrgSort.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrgSort.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrgSort.ToolTipText = "Sort (Alt + P)"
        '
        'btnProgressUndo
        '
        Me.btnProgressUndo.ForeColor = System.Drawing.Color.White
        Me.btnProgressUndo.Image = Global.TouchFNB.My.Resources.Resources.Error1
        Me.btnProgressUndo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProgressUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnProgressUndo.Name = "btnProgressUndo"
        Me.btnProgressUndo.Size = New System.Drawing.Size(87, 87)
        Me.btnProgressUndo.Text = "Undo"
        Me.btnProgressUndo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnProgressUndo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnProgressUndo.ToolTipText = "Undo (Ctl + Z)"
        '
        'btnDelPrgItem
        '
        Me.btnDelPrgItem.ForeColor = System.Drawing.Color.White
        Me.btnDelPrgItem.Image = Global.TouchFNB.My.Resources.Resources.Cancel_Document
        Me.btnDelPrgItem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelPrgItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelPrgItem.Name = "btnDelPrgItem"
        Me.btnDelPrgItem.Size = New System.Drawing.Size(87, 87)
        Me.btnDelPrgItem.Text = "Del Item"
        Me.btnDelPrgItem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDelPrgItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDelPrgItem.ToolTipText = "Del Item (Ctl + D)"
        '
        'btnPrgRefresh
        '
        Me.btnPrgRefresh.ForeColor = System.Drawing.Color.White
        Me.btnPrgRefresh.Image = Global.TouchFNB.My.Resources.Resources.Reboot1
        Me.btnPrgRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnPrgRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrgRefresh.Name = "btnPrgRefresh"
        Me.btnPrgRefresh.Size = New System.Drawing.Size(87, 87)
        Me.btnPrgRefresh.Text = "Refresh"
        Me.btnPrgRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrgRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrgRefresh.ToolTipText = "Refresh (Alt + R)"
        '
        'btnUserLock
        '
        Me.btnUserLock.ForeColor = System.Drawing.Color.White
        Me.btnUserLock.Image = Global.TouchFNB.My.Resources.Resources.UserLock
        Me.btnUserLock.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUserLock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUserLock.Name = "btnUserLock"
        Me.btnUserLock.Size = New System.Drawing.Size(87, 87)
        Me.btnUserLock.Text = "User Lock"
        Me.btnUserLock.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUserLock.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnUserLock.ToolTipText = "User Lock (Ctl + U)"
        '
        'btnFilterProgress
        '
        Me.btnFilterProgress.ForeColor = System.Drawing.Color.White
        Me.btnFilterProgress.Image = Global.TouchFNB.My.Resources.Resources.Text
        Me.btnFilterProgress.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFilterProgress.Name = "btnFilterProgress"
        Me.btnFilterProgress.Size = New System.Drawing.Size(87, 87)
        Me.btnFilterProgress.Text = "Filter"
        Me.btnFilterProgress.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFilterProgress.ToolTipText = "Filter (Ctl + T)"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.cboFilterProgress)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.cboPrgOrderBy)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(457, 44)
        Me.Panel6.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(283, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Filter"
        '
        'cboFilterProgress
        '
        Me.cboFilterProgress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFilterProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFilterProgress.FormattingEnabled = True
        Me.cboFilterProgress.Items.AddRange(New Object() {"-", "Member No.", "Table No.", "Doc. No.", "Code"})
        Me.cboFilterProgress.Location = New System.Drawing.Point(328, 4)
        Me.cboFilterProgress.Name = "cboFilterProgress"
        Me.cboFilterProgress.Size = New System.Drawing.Size(126, 32)
        Me.cboFilterProgress.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(105, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 20)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Sort"
        '
        'cboPrgOrderBy
        '
        Me.cboPrgOrderBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrgOrderBy.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPrgOrderBy.FormattingEnabled = True
        Me.cboPrgOrderBy.Items.AddRange(New Object() {"CookTime", "StockID", "Description", "Category", "Minutes", "TableNo"})
        Me.cboPrgOrderBy.Location = New System.Drawing.Point(150, 3)
        Me.cboPrgOrderBy.Name = "cboPrgOrderBy"
        Me.cboPrgOrderBy.Size = New System.Drawing.Size(127, 32)
        Me.cboPrgOrderBy.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(-5, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Progress"
        '
        'TimerChkProgressStatus
        '
        Me.TimerChkProgressStatus.Enabled = True
        Me.TimerChkProgressStatus.Interval = 1000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(210, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(510, 38)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Item Waiting/Progress List"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.Image = Global.TouchFNB.My.Resources.Resources.TouchFNB_white_text_use_on_blue_background
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(166, 75)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(213, 66)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(262, 18)
        Me.lblDateTime.TabIndex = 15
        Me.lblDateTime.Text = "19/12/2007 11:12:00PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimerCallProgressList
        '
        Me.TimerCallProgressList.Enabled = True
        Me.TimerCallProgressList.Interval = 5000
        '
        'WaitListTableAdapter
        '
        Me.WaitListTableAdapter.ClearBeforeFill = True
        '
        'SearchProgressListTableAdapter
        '
        Me.SearchProgressListTableAdapter.ClearBeforeFill = True
        '
        'TimerWait
        '
        Me.TimerWait.Interval = 1000
        '
        'TimerPrg
        '
        Me.TimerPrg.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frmWaitingList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.lblDateTime)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PProgress)
        Me.Controls.Add(Me.PanelWaiting)
        Me.Controls.Add(Me.ToolStripMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmWaitingList"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Waiting List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.PanelWaiting.ResumeLayout(False)
        CType(Me.DGViewWaiting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSearchWaitList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStripWaitbottom.ResumeLayout(False)
        Me.ToolStripWaitbottom.PerformLayout()
        Me.PanelWaitDesc.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStripWait.ResumeLayout(False)
        Me.ToolStripWait.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.PProgress.ResumeLayout(False)
        CType(Me.DGViewProcess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSearchProgressList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrgBottom.ResumeLayout(False)
        Me.PanelPrgBottom.PerformLayout()
        Me.ToolStripPrgBottom.ResumeLayout(False)
        Me.ToolStripPrgBottom.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ToolProgress.ResumeLayout(False)
        Me.ToolProgress.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
