Partial Class frmRefund
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRefund))
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BSAcCSM = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.plGridSubtotal = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.dgDetail = New System.Windows.Forms.DataGridView()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UomQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefundQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreateDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSAcCSD = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.btnQty4 = New System.Windows.Forms.Button()
        Me.btnQty3 = New System.Windows.Forms.Button()
        Me.btnQty2 = New System.Windows.Forms.Button()
        Me.btnQty1 = New System.Windows.Forms.Button()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.txtQty = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.rdInputQuantity = New System.Windows.Forms.RadioButton()
        Me.rdRefundQuantity = New System.Windows.Forms.RadioButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.rbRefund = New System.Windows.Forms.RadioButton()
        Me.rbVoid = New System.Windows.Forms.RadioButton()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.txtReason = New DevExpress.XtraEditors.TextEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.TablePanel2 = New DevExpress.Utils.Layout.TablePanel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TablePanel1 = New DevExpress.Utils.Layout.TablePanel()
        Me.lblSalesNo = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCashier = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SeparatorControl6 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl5 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblPaid = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.plGrid = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.lblBillText = New System.Windows.Forms.Label()
        Me.lblCSNo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.lblbillNo = New System.Windows.Forms.Label()
        Me.TAAcCSM = New TouchFNB.FNBDataSetTableAdapters.AcCSMTableAdapter()
        Me.TAAcCSD = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        CType(Me.BSAcCSM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plGridSubtotal.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.dgDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcCSD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.txtQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.txtReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel2.SuspendLayout()
        CType(Me.TablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel1.SuspendLayout()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plGrid.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "CentBalance", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(150, 307)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(119, 12)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Discount :"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BSAcCSM
        '
        Me.BSAcCSM.DataMember = "AcCSM"
        Me.BSAcCSM.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(13, 308)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 14)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Rounding "
        '
        'Label17
        '
        Me.Label17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "Tax1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(150, 271)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(119, 17)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Discount :"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'plGridSubtotal
        '
        Me.plGridSubtotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plGridSubtotal.Controls.Add(Me.Panel4)
        Me.plGridSubtotal.Controls.Add(Me.PanelControl4)
        Me.plGridSubtotal.Controls.Add(Me.PanelControl1)
        Me.plGridSubtotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plGridSubtotal.Location = New System.Drawing.Point(0, 0)
        Me.plGridSubtotal.Name = "plGridSubtotal"
        Me.plGridSubtotal.Size = New System.Drawing.Size(1024, 688)
        Me.plGridSubtotal.TabIndex = 20
        '
        'Panel4
        '
        Me.Panel4.AutoSize = True
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel4.Controls.Add(Me.dgDetail)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(290, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Panel4.Size = New System.Drawing.Size(734, 608)
        Me.Panel4.TabIndex = 23
        '
        'dgDetail
        '
        Me.dgDetail.AllowUserToAddRows = False
        Me.dgDetail.AllowUserToDeleteRows = False
        Me.dgDetail.AllowUserToResizeColumns = False
        Me.dgDetail.AllowUserToResizeRows = False
        Me.dgDetail.AutoGenerateColumns = False
        Me.dgDetail.BackgroundColor = System.Drawing.Color.White
        Me.dgDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgDetail.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgDetail.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgDetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Notes, Me.UomQty, Me.Price, Me.Discount, Me.ItemTotal, Me.RefundQty, Me.CreateByDataGridViewTextBoxColumn, Me.CreateDateDataGridViewTextBoxColumn})
        Me.dgDetail.DataSource = Me.BSAcCSD
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(51, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgDetail.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDetail.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgDetail.EnableHeadersVisualStyles = False
        Me.dgDetail.GridColor = System.Drawing.Color.White
        Me.dgDetail.Location = New System.Drawing.Point(10, 103)
        Me.dgDetail.MultiSelect = False
        Me.dgDetail.Name = "dgDetail"
        Me.dgDetail.ReadOnly = True
        Me.dgDetail.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgDetail.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgDetail.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDetail.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dgDetail.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgDetail.RowTemplate.Height = 50
        Me.dgDetail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDetail.Size = New System.Drawing.Size(724, 505)
        Me.dgDetail.TabIndex = 23
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        Me.Notes.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Notes.Width = 270
        '
        'UomQty
        '
        Me.UomQty.DataPropertyName = "UomQty"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.NullValue = Nothing
        Me.UomQty.DefaultCellStyle = DataGridViewCellStyle5
        Me.UomQty.HeaderText = "Qty"
        Me.UomQty.Name = "UomQty"
        Me.UomQty.ReadOnly = True
        Me.UomQty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UomQty.Width = 80
        '
        'Price
        '
        Me.Price.DataPropertyName = "Price"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Price.DefaultCellStyle = DataGridViewCellStyle6
        Me.Price.HeaderText = "Price"
        Me.Price.Name = "Price"
        Me.Price.ReadOnly = True
        Me.Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Price.Width = 80
        '
        'Discount
        '
        Me.Discount.DataPropertyName = "Discount"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Discount.DefaultCellStyle = DataGridViewCellStyle7
        Me.Discount.HeaderText = "Disc."
        Me.Discount.Name = "Discount"
        Me.Discount.ReadOnly = True
        Me.Discount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Discount.Width = 80
        '
        'ItemTotal
        '
        Me.ItemTotal.DataPropertyName = "ItemTotal"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.ItemTotal.DefaultCellStyle = DataGridViewCellStyle8
        Me.ItemTotal.HeaderText = "Total"
        Me.ItemTotal.Name = "ItemTotal"
        Me.ItemTotal.ReadOnly = True
        Me.ItemTotal.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ItemTotal.Width = 80
        '
        'RefundQty
        '
        Me.RefundQty.DataPropertyName = "RefundQty"
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(163, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.RefundQty.DefaultCellStyle = DataGridViewCellStyle9
        Me.RefundQty.HeaderText = "Refund Qty"
        Me.RefundQty.Name = "RefundQty"
        Me.RefundQty.ReadOnly = True
        Me.RefundQty.Width = 80
        '
        'CreateByDataGridViewTextBoxColumn
        '
        Me.CreateByDataGridViewTextBoxColumn.DataPropertyName = "CreateBy"
        Me.CreateByDataGridViewTextBoxColumn.HeaderText = "Order By"
        Me.CreateByDataGridViewTextBoxColumn.Name = "CreateByDataGridViewTextBoxColumn"
        Me.CreateByDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CreateDateDataGridViewTextBoxColumn
        '
        Me.CreateDateDataGridViewTextBoxColumn.DataPropertyName = "CreateDate"
        DataGridViewCellStyle10.Format = "t"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.CreateDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.CreateDateDataGridViewTextBoxColumn.HeaderText = "Time"
        Me.CreateDateDataGridViewTextBoxColumn.Name = "CreateDateDataGridViewTextBoxColumn"
        Me.CreateDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BSAcCSD
        '
        Me.BSAcCSD.DataMember = "AcCSD"
        Me.BSAcCSD.DataSource = Me.FNBDataSet
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.PanelControl3)
        Me.Panel7.Controls.Add(Me.PanelControl2)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(10, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(724, 103)
        Me.Panel7.TabIndex = 30
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.AutoSize = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl3.Controls.Add(Me.PanelControl5)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(321, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(401, 101)
        Me.PanelControl3.TabIndex = 1
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.HeaderActive.ForeColor = System.Drawing.Color.White
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.HeaderActive.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 39)
        Me.XtraTabControl1.LookAndFeel.SkinName = "DevExpress Style"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PaintStyleName = "Flat"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(401, 62)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.XtraTabPage1.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage1.Appearance.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.XtraTabPage1.Appearance.HeaderActive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.HeaderActive.ForeColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseForeColor = True
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.XtraTabPage1.Controls.Add(Me.Panel6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(397, 33)
        Me.XtraTabPage1.Text = "Refund Quantity F5"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Button20)
        Me.Panel6.Controls.Add(Me.Button15)
        Me.Panel6.Controls.Add(Me.Button13)
        Me.Panel6.Controls.Add(Me.Button11)
        Me.Panel6.Controls.Add(Me.Button10)
        Me.Panel6.Controls.Add(Me.btnQty4)
        Me.Panel6.Controls.Add(Me.btnQty3)
        Me.Panel6.Controls.Add(Me.btnQty2)
        Me.Panel6.Controls.Add(Me.btnQty1)
        Me.Panel6.Location = New System.Drawing.Point(3, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(388, 58)
        Me.Panel6.TabIndex = 44
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(344, 0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(43, 58)
        Me.Button20.TabIndex = 34
        Me.Button20.TabStop = False
        Me.Button20.Text = "9"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(301, 0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(43, 58)
        Me.Button15.TabIndex = 33
        Me.Button15.TabStop = False
        Me.Button15.Text = "8"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(258, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(43, 58)
        Me.Button13.TabIndex = 32
        Me.Button13.TabStop = False
        Me.Button13.Text = "7"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(215, 0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(43, 58)
        Me.Button11.TabIndex = 31
        Me.Button11.TabStop = False
        Me.Button11.Text = "6"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(172, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(43, 58)
        Me.Button10.TabIndex = 29
        Me.Button10.TabStop = False
        Me.Button10.Text = "5"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'btnQty4
        '
        Me.btnQty4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnQty4.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQty4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty4.ForeColor = System.Drawing.Color.Black
        Me.btnQty4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty4.Location = New System.Drawing.Point(129, 0)
        Me.btnQty4.Name = "btnQty4"
        Me.btnQty4.Size = New System.Drawing.Size(43, 58)
        Me.btnQty4.TabIndex = 28
        Me.btnQty4.TabStop = False
        Me.btnQty4.Text = "4"
        Me.btnQty4.UseVisualStyleBackColor = False
        '
        'btnQty3
        '
        Me.btnQty3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnQty3.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQty3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty3.ForeColor = System.Drawing.Color.Black
        Me.btnQty3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty3.Location = New System.Drawing.Point(86, 0)
        Me.btnQty3.Name = "btnQty3"
        Me.btnQty3.Size = New System.Drawing.Size(43, 58)
        Me.btnQty3.TabIndex = 27
        Me.btnQty3.TabStop = False
        Me.btnQty3.Text = "3"
        Me.btnQty3.UseVisualStyleBackColor = False
        '
        'btnQty2
        '
        Me.btnQty2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnQty2.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQty2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty2.ForeColor = System.Drawing.Color.Black
        Me.btnQty2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty2.Location = New System.Drawing.Point(43, 0)
        Me.btnQty2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnQty2.Name = "btnQty2"
        Me.btnQty2.Size = New System.Drawing.Size(43, 58)
        Me.btnQty2.TabIndex = 26
        Me.btnQty2.TabStop = False
        Me.btnQty2.Text = "2"
        Me.btnQty2.UseVisualStyleBackColor = False
        '
        'btnQty1
        '
        Me.btnQty1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnQty1.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQty1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty1.ForeColor = System.Drawing.Color.Black
        Me.btnQty1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty1.Location = New System.Drawing.Point(0, 0)
        Me.btnQty1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnQty1.Name = "btnQty1"
        Me.btnQty1.Size = New System.Drawing.Size(43, 58)
        Me.btnQty1.TabIndex = 25
        Me.btnQty1.TabStop = False
        Me.btnQty1.Text = "1"
        Me.btnQty1.UseVisualStyleBackColor = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.XtraTabPage2.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage2.Appearance.HeaderActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.XtraTabPage2.Appearance.HeaderActive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.HeaderActive.ForeColor = System.Drawing.Color.White
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseForeColor = True
        Me.XtraTabPage2.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.XtraTabPage2.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.Panel5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(397, 33)
        Me.XtraTabPage2.Text = "Input Quantity"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.btnQuantity)
        Me.Panel5.Controls.Add(Me.txtQty)
        Me.Panel5.Location = New System.Drawing.Point(56, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(298, 64)
        Me.Panel5.TabIndex = 43
        '
        'btnQuantity
        '
        Me.btnQuantity.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnQuantity.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnQuantity.Appearance.Options.UseBackColor = True
        Me.btnQuantity.Appearance.Options.UseFont = True
        Me.btnQuantity.Appearance.Options.UseTextOptions = True
        Me.btnQuantity.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnQuantity.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.btnQuantity.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnQuantity.Location = New System.Drawing.Point(160, 9)
        Me.btnQuantity.Name = "btnQuantity"
        Me.btnQuantity.Padding = New System.Windows.Forms.Padding(5)
        Me.btnQuantity.Size = New System.Drawing.Size(100, 48)
        Me.btnQuantity.TabIndex = 46
        Me.btnQuantity.Text = "Quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(22, 9)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Properties.AdvancedModeOptions.Label = "Quantity"
        Me.txtQty.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Properties.Appearance.Options.UseFont = True
        Me.txtQty.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtQty.Size = New System.Drawing.Size(100, 48)
        Me.txtQty.TabIndex = 44
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.rdInputQuantity)
        Me.PanelControl5.Controls.Add(Me.rdRefundQuantity)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(401, 39)
        Me.PanelControl5.TabIndex = 1
        '
        'rdInputQuantity
        '
        Me.rdInputQuantity.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdInputQuantity.AutoEllipsis = True
        Me.rdInputQuantity.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdInputQuantity.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdInputQuantity.FlatAppearance.BorderSize = 0
        Me.rdInputQuantity.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdInputQuantity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdInputQuantity.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdInputQuantity.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdInputQuantity.ImageIndex = 0
        Me.rdInputQuantity.Location = New System.Drawing.Point(95, 0)
        Me.rdInputQuantity.Name = "rdInputQuantity"
        Me.rdInputQuantity.Size = New System.Drawing.Size(95, 39)
        Me.rdInputQuantity.TabIndex = 19
        Me.rdInputQuantity.Text = "Input Quantity"
        Me.rdInputQuantity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdInputQuantity.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdInputQuantity.UseVisualStyleBackColor = False
        '
        'rdRefundQuantity
        '
        Me.rdRefundQuantity.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdRefundQuantity.AutoEllipsis = True
        Me.rdRefundQuantity.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdRefundQuantity.Checked = True
        Me.rdRefundQuantity.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdRefundQuantity.FlatAppearance.BorderSize = 0
        Me.rdRefundQuantity.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdRefundQuantity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdRefundQuantity.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.rdRefundQuantity.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdRefundQuantity.ImageIndex = 0
        Me.rdRefundQuantity.Location = New System.Drawing.Point(0, 0)
        Me.rdRefundQuantity.Name = "rdRefundQuantity"
        Me.rdRefundQuantity.Size = New System.Drawing.Size(95, 39)
        Me.rdRefundQuantity.TabIndex = 20
        Me.rdRefundQuantity.TabStop = True
        Me.rdRefundQuantity.Text = "Refund Quantity"
        Me.rdRefundQuantity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdRefundQuantity.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdRefundQuantity.UseVisualStyleBackColor = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.rbRefund)
        Me.PanelControl2.Controls.Add(Me.rbVoid)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(321, 101)
        Me.PanelControl2.TabIndex = 0
        '
        'rbRefund
        '
        Me.rbRefund.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbRefund.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbRefund.FlatAppearance.BorderSize = 0
        Me.rbRefund.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbRefund.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbRefund.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRefund.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.rbRefund.Location = New System.Drawing.Point(17, 17)
        Me.rbRefund.Name = "rbRefund"
        Me.rbRefund.Size = New System.Drawing.Size(129, 50)
        Me.rbRefund.TabIndex = 0
        Me.rbRefund.Text = "Single Item"
        Me.rbRefund.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbRefund.UseVisualStyleBackColor = False
        Me.rbRefund.Visible = False
        '
        'rbVoid
        '
        Me.rbVoid.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbVoid.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbVoid.FlatAppearance.BorderSize = 0
        Me.rbVoid.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbVoid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbVoid.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbVoid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.rbVoid.Location = New System.Drawing.Point(174, 17)
        Me.rbVoid.Name = "rbVoid"
        Me.rbVoid.Size = New System.Drawing.Size(130, 50)
        Me.rbVoid.TabIndex = 1
        Me.rbVoid.Text = "Whole Bill"
        Me.rbVoid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbVoid.UseVisualStyleBackColor = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.txtReason)
        Me.PanelControl4.Controls.Add(Me.btnSave)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(290, 608)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(734, 80)
        Me.PanelControl4.TabIndex = 31
        '
        'txtReason
        '
        Me.txtReason.EditValue = ""
        Me.txtReason.Location = New System.Drawing.Point(11, 18)
        Me.txtReason.Name = "txtReason"
        Me.txtReason.Properties.AdvancedModeOptions.Label = "Reason"
        Me.txtReason.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReason.Properties.Appearance.Options.UseFont = True
        Me.txtReason.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtReason.Size = New System.Drawing.Size(287, 42)
        Me.txtReason.TabIndex = 46
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(587, 9)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(135, 62)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Refund"
        Me.btnSave.ToolTip = "Refund (Ctl + Enter)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.TablePanel2)
        Me.PanelControl1.Controls.Add(Me.TablePanel1)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl6)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl5)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl4)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl3)
        Me.PanelControl1.Controls.Add(Me.Label25)
        Me.PanelControl1.Controls.Add(Me.lblPaid)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.Label20)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl1.Controls.Add(Me.Label7)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl1.Controls.Add(Me.Label21)
        Me.PanelControl1.Controls.Add(Me.Label26)
        Me.PanelControl1.Controls.Add(Me.Label14)
        Me.PanelControl1.Controls.Add(Me.lblTotal)
        Me.PanelControl1.Controls.Add(Me.Label17)
        Me.PanelControl1.Controls.Add(Me.Label27)
        Me.PanelControl1.Controls.Add(Me.Label12)
        Me.PanelControl1.Controls.Add(Me.lblAmount)
        Me.PanelControl1.Controls.Add(Me.Label18)
        Me.PanelControl1.Controls.Add(Me.Label15)
        Me.PanelControl1.Controls.Add(Me.Label16)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(290, 688)
        Me.PanelControl1.TabIndex = 24
        '
        'TablePanel2
        '
        Me.TablePanel2.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 28.05!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 47.83!)})
        Me.TablePanel2.Controls.Add(Me.Label38)
        Me.TablePanel2.Controls.Add(Me.Label37)
        Me.TablePanel2.Controls.Add(Me.Label9)
        Me.TablePanel2.Controls.Add(Me.Label33)
        Me.TablePanel2.Location = New System.Drawing.Point(11, 444)
        Me.TablePanel2.Name = "TablePanel2"
        Me.TablePanel2.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 33.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!)})
        Me.TablePanel2.Size = New System.Drawing.Size(241, 59)
        Me.TablePanel2.TabIndex = 6
        Me.TablePanel2.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label38, 0)
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(3, 39)
        Me.Label38.Name = "Label38"
        Me.TablePanel2.SetRow(Me.Label38, 1)
        Me.Label38.Size = New System.Drawing.Size(25, 14)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "Pax"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label37, 1)
        Me.Label37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "Pax", True))
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(92, 33)
        Me.Label37.Name = "Label37"
        Me.TablePanel2.SetRow(Me.Label37, 1)
        Me.Label37.Size = New System.Drawing.Size(146, 26)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Pax"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label9, 0)
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(3, 9)
        Me.Label9.Name = "Label9"
        Me.TablePanel2.SetRow(Me.Label9, 0)
        Me.Label9.Size = New System.Drawing.Size(32, 14)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Table"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.TablePanel2.SetColumn(Me.Label33, 1)
        Me.Label33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "TableNo", True))
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(92, 0)
        Me.Label33.Name = "Label33"
        Me.TablePanel2.SetRow(Me.Label33, 0)
        Me.Label33.Size = New System.Drawing.Size(146, 33)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "Table"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TablePanel1
        '
        Me.TablePanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TablePanel1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.TablePanel1.Appearance.Options.UseBackColor = True
        Me.TablePanel1.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 22.25!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 37.75!)})
        Me.TablePanel1.Controls.Add(Me.lblSalesNo)
        Me.TablePanel1.Controls.Add(Me.Label13)
        Me.TablePanel1.Controls.Add(Me.Label1)
        Me.TablePanel1.Controls.Add(Me.lblCashier)
        Me.TablePanel1.Controls.Add(Me.txtMemberNo)
        Me.TablePanel1.Controls.Add(Me.Label4)
        Me.TablePanel1.Controls.Add(Me.Label5)
        Me.TablePanel1.Controls.Add(Me.Label2)
        Me.TablePanel1.Location = New System.Drawing.Point(12, 518)
        Me.TablePanel1.Name = "TablePanel1"
        Me.TablePanel1.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 39.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 39.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 39.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Absolute, 26.0!)})
        Me.TablePanel1.Size = New System.Drawing.Size(240, 158)
        Me.TablePanel1.TabIndex = 41
        '
        'lblSalesNo
        '
        Me.lblSalesNo.AutoSize = True
        Me.TablePanel1.SetColumn(Me.lblSalesNo, 1)
        Me.lblSalesNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "DocumentNo", True))
        Me.lblSalesNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSalesNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblSalesNo.ForeColor = System.Drawing.Color.Black
        Me.lblSalesNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSalesNo.Location = New System.Drawing.Point(92, 78)
        Me.lblSalesNo.Name = "lblSalesNo"
        Me.TablePanel1.SetRow(Me.lblSalesNo, 2)
        Me.lblSalesNo.Size = New System.Drawing.Size(145, 39)
        Me.lblSalesNo.TabIndex = 15
        Me.lblSalesNo.Text = "lblSalesNo"
        Me.lblSalesNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label13, 1)
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "SalesPerson", True))
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(92, 39)
        Me.Label13.Name = "Label13"
        Me.TablePanel1.SetRow(Me.Label13, 1)
        Me.Label13.Size = New System.Drawing.Size(145, 39)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Sales Person"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label1, 0)
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(3, 130)
        Me.Label1.Name = "Label1"
        Me.TablePanel1.SetRow(Me.Label1, 3)
        Me.Label1.Size = New System.Drawing.Size(45, 14)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Member"
        '
        'lblCashier
        '
        Me.lblCashier.AutoSize = True
        Me.TablePanel1.SetColumn(Me.lblCashier, 1)
        Me.lblCashier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "Cashier", True))
        Me.lblCashier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCashier.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCashier.ForeColor = System.Drawing.Color.Black
        Me.lblCashier.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCashier.Location = New System.Drawing.Point(92, 0)
        Me.lblCashier.Name = "lblCashier"
        Me.TablePanel1.SetRow(Me.lblCashier, 0)
        Me.lblCashier.Size = New System.Drawing.Size(145, 39)
        Me.lblCashier.TabIndex = 19
        Me.lblCashier.Text = "Label12"
        Me.lblCashier.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMemberNo
        '
        Me.txtMemberNo.AutoSize = True
        Me.TablePanel1.SetColumn(Me.txtMemberNo, 1)
        Me.txtMemberNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "CardID", True))
        Me.txtMemberNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtMemberNo.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMemberNo.Location = New System.Drawing.Point(92, 117)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.TablePanel1.SetRow(Me.txtMemberNo, 3)
        Me.txtMemberNo.Size = New System.Drawing.Size(145, 41)
        Me.txtMemberNo.TabIndex = 24
        Me.txtMemberNo.Text = "Member"
        Me.txtMemberNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label4, 0)
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(3, 90)
        Me.Label4.Name = "Label4"
        Me.TablePanel1.SetRow(Me.Label4, 2)
        Me.Label4.Size = New System.Drawing.Size(53, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Sales  No"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label5, 0)
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(3, 12)
        Me.Label5.Name = "Label5"
        Me.TablePanel1.SetRow(Me.Label5, 0)
        Me.Label5.Size = New System.Drawing.Size(44, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Cashier"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label2, 0)
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(3, 51)
        Me.Label2.Name = "Label2"
        Me.TablePanel1.SetRow(Me.Label2, 1)
        Me.Label2.Size = New System.Drawing.Size(71, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Sales Person"
        '
        'SeparatorControl6
        '
        Me.SeparatorControl6.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl6.LineThickness = 2
        Me.SeparatorControl6.Location = New System.Drawing.Point(0, 286)
        Me.SeparatorControl6.Name = "SeparatorControl6"
        Me.SeparatorControl6.Size = New System.Drawing.Size(290, 19)
        Me.SeparatorControl6.TabIndex = 40
        '
        'SeparatorControl5
        '
        Me.SeparatorControl5.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl5.LineThickness = 2
        Me.SeparatorControl5.Location = New System.Drawing.Point(0, 254)
        Me.SeparatorControl5.Name = "SeparatorControl5"
        Me.SeparatorControl5.Size = New System.Drawing.Size(290, 19)
        Me.SeparatorControl5.TabIndex = 39
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl4.LineThickness = 2
        Me.SeparatorControl4.Location = New System.Drawing.Point(0, 219)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Size = New System.Drawing.Size(290, 19)
        Me.SeparatorControl4.TabIndex = 38
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl3.LineThickness = 2
        Me.SeparatorControl3.Location = New System.Drawing.Point(0, 183)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Size = New System.Drawing.Size(290, 19)
        Me.SeparatorControl3.TabIndex = 37
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(12, 77)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 14)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "Paid "
        '
        'lblPaid
        '
        Me.lblPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblPaid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPaid.Location = New System.Drawing.Point(111, 77)
        Me.lblPaid.Name = "lblPaid"
        Me.lblPaid.Size = New System.Drawing.Size(157, 13)
        Me.lblPaid.TabIndex = 32
        Me.lblPaid.Text = "0.00"
        Me.lblPaid.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(11, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 25)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Sub Total "
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl2.LineThickness = 2
        Me.SeparatorControl2.Location = New System.Drawing.Point(0, 92)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(290, 19)
        Me.SeparatorControl2.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "Amount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label7.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(155, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 24)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Sub Total :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl1.LineThickness = 2
        Me.SeparatorControl1.Location = New System.Drawing.Point(0, 52)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(290, 19)
        Me.SeparatorControl1.TabIndex = 35
        '
        'Label26
        '
        Me.Label26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "Change", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(124, 113)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(144, 15)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "0.00"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(13, 204)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 14)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Discount "
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal.Location = New System.Drawing.Point(11, 17)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(88, 29)
        Me.lblTotal.TabIndex = 17
        Me.lblTotal.Text = "Total "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(12, 113)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 14)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "Change "
        '
        'Label12
        '
        Me.Label12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "Discount", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(149, 205)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 12)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Discount :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAmount
        '
        Me.lblAmount.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.Black
        Me.lblAmount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAmount.Location = New System.Drawing.Point(104, 18)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(175, 28)
        Me.lblAmount.TabIndex = 18
        Me.lblAmount.Text = "0.00"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(13, 272)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 14)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Service Tax "
        '
        'Label15
        '
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "TotalGstAmt", True))
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(150, 239)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(119, 12)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Discount :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(13, 239)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 14)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "GST "
        '
        'plGrid
        '
        Me.plGrid.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plGrid.Controls.Add(Me.plGridSubtotal)
        Me.plGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plGrid.Location = New System.Drawing.Point(0, 80)
        Me.plGrid.Name = "plGrid"
        Me.plGrid.Size = New System.Drawing.Size(1024, 688)
        Me.plGrid.TabIndex = 20
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnCancel})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(960, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip2.Size = New System.Drawing.Size(64, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnCancel
        '
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Image = My.Resources.Resources.iconclose
        Me.btnCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(0, 1, 16, 2)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(44, 77)
        Me.btnCancel.ToolTipText = "Cancel (Esc)"
        '
        'lblBillText
        '
        Me.lblBillText.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBillText.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblBillText.ForeColor = System.Drawing.Color.White
        Me.lblBillText.Location = New System.Drawing.Point(4, 18)
        Me.lblBillText.Name = "lblBillText"
        Me.lblBillText.Size = New System.Drawing.Size(273, 39)
        Me.lblBillText.TabIndex = 8
        Me.lblBillText.Text = "Refund for Bill - "
        '
        'lblCSNo
        '
        Me.lblCSNo.AutoSize = True
        Me.lblCSNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCSNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCSM, "DocumentNo", True))
        Me.lblCSNo.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblCSNo.ForeColor = System.Drawing.Color.White
        Me.lblCSNo.Location = New System.Drawing.Point(282, 18)
        Me.lblCSNo.Name = "lblCSNo"
        Me.lblCSNo.Size = New System.Drawing.Size(214, 47)
        Me.lblCSNo.TabIndex = 11
        Me.lblCSNo.Text = "01-1000001"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.lblCSNo)
        Me.Panel1.Controls.Add(Me.lblbillNo)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.lblBillText)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 80)
        Me.Panel1.TabIndex = 19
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
        Me.btnKeyboard.Location = New System.Drawing.Point(877, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'lblbillNo
        '
        Me.lblbillNo.AutoSize = True
        Me.lblbillNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblbillNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblbillNo.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblbillNo.ForeColor = System.Drawing.Color.White
        Me.lblbillNo.Location = New System.Drawing.Point(0, 0)
        Me.lblbillNo.Name = "lblbillNo"
        Me.lblbillNo.Size = New System.Drawing.Size(0, 47)
        Me.lblbillNo.TabIndex = 10
        '
        'TAAcCSM
        '
        Me.TAAcCSM.ClearBeforeFill = True
        '
        'TAAcCSD
        '
        Me.TAAcCSD.ClearBeforeFill = True
        '
        'frmRefund
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.plGrid)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmRefund"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.Text = "Refund"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BSAcCSM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plGridSubtotal.ResumeLayout(False)
        Me.plGridSubtotal.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.dgDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcCSD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.txtQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.txtReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel2.ResumeLayout(False)
        Me.TablePanel2.PerformLayout()
        CType(Me.TablePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TablePanel1.ResumeLayout(False)
        Me.TablePanel1.PerformLayout()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plGrid.ResumeLayout(False)
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
