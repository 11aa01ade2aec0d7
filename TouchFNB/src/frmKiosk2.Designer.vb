Partial Class frmKiosk2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKiosk2))
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.timerKiosk = New System.Windows.Forms.Timer(Me.components)
        Me.cboSearchStock = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.LookupStockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colbarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblStockId = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTaxCode = New System.Windows.Forms.Label()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.lCost = New System.Windows.Forms.Label()
        Me.lblPrice5 = New System.Windows.Forms.Label()
        Me.lPrice5 = New System.Windows.Forms.Label()
        Me.lblPrice4 = New System.Windows.Forms.Label()
        Me.lPrice4 = New System.Windows.Forms.Label()
        Me.lblPrice3 = New System.Windows.Forms.Label()
        Me.lPrice3 = New System.Windows.Forms.Label()
        Me.lblPrice2 = New System.Windows.Forms.Label()
        Me.lPrice2 = New System.Windows.Forms.Label()
        Me.chkPwpPromo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkRangeDiscPromo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMixAndMatchPromo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBuyAndFreePromo = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAddOnPromo = New DevExpress.XtraEditors.CheckEdit()
        Me.lblDescription1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblBarCode = New System.Windows.Forms.Label()
        Me.lblPromoPrice = New System.Windows.Forms.Label()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPriceInclusiveGST = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.plIncardMember = New System.Windows.Forms.Panel()
        Me.btnIncardCheck = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIncardNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblIncardCredit = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblIncardAmount = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblIncardExpiryDate = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblIncardMemberNo = New System.Windows.Forms.Label()
        Me.lblIncardPoint = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblIncardName = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.plMember = New System.Windows.Forms.Panel()
        Me.btnMemberCheck = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMemberNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblExpireDate = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.lblPoint = New System.Windows.Forms.Label()
        Me.labelPoint = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.LabelQty = New System.Windows.Forms.Label()
        Me.TimerBarcode = New System.Windows.Forms.Timer(Me.components)
        Me.lblType = New System.Windows.Forms.Label()
        Me.rtNotes = New System.Windows.Forms.RichTextBox()
        Me.LookupStockTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.LookupStockTableAdapter()
        Me.AcCSDCheckTableAdapter1 = New TouchFNB.FNBDataSetTableAdapters.AcCSDCheckTableAdapter()
        Me.PicAuto = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlMemberPoint = New DevExpress.XtraEditors.PanelControl()
        Me.btnCheckPrice = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlEnquiryLeft = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.txtBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.pnlEnquiryRight = New DevExpress.XtraEditors.PanelControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.btnMemberPoint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckBalance = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBarcode = New DevExpress.XtraEditors.PanelControl()
        CType(Me.cboSearchStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupStockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPwpPromo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRangeDiscPromo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMixAndMatchPromo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBuyAndFreePromo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAddOnPromo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plIncardMember.SuspendLayout()
        CType(Me.txtIncardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plMember.SuspendLayout()
        CType(Me.txtMemberNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.pnlMemberPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMemberPoint.SuspendLayout()
        CType(Me.pnlEnquiryLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEnquiryLeft.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlEnquiryRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEnquiryRight.SuspendLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBarcode.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.Location = New System.Drawing.Point(30, 7)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(36, 32)
        Me.lblDateTime.TabIndex = 11
        Me.lblDateTime.Text = "   "
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCompanyName.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCompanyName.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblCompanyName.ForeColor = System.Drawing.Color.White
        Me.lblCompanyName.Location = New System.Drawing.Point(531, 27)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(234, 29)
        Me.lblCompanyName.TabIndex = 13
        Me.lblCompanyName.Text = "Companyname"
        Me.lblCompanyName.UseMnemonic = False
        '
        'timerKiosk
        '
        Me.timerKiosk.Enabled = True
        Me.timerKiosk.Interval = 5000
        '
        'cboSearchStock
        '
        Me.cboSearchStock.EditValue = "Search Stock"
        Me.cboSearchStock.Location = New System.Drawing.Point(325, 42)
        Me.cboSearchStock.Margin = New System.Windows.Forms.Padding(2)
        Me.cboSearchStock.Name = "cboSearchStock"
        Me.cboSearchStock.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchStock.Properties.Appearance.Options.UseFont = True
        Me.cboSearchStock.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchStock.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cboSearchStock.Properties.AppearanceFocused.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSearchStock.Properties.AppearanceFocused.Options.UseFont = True
        Me.cboSearchStock.Properties.AutoHeight = False
        Me.cboSearchStock.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearchStock.Properties.DataSource = Me.LookupStockBindingSource
        Me.cboSearchStock.Properties.DisplayMember = "barcode"
        Me.cboSearchStock.Properties.NullText = "Search Stock"
        Me.cboSearchStock.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.cboSearchStock.Properties.ValueMember = "barcode"
        Me.cboSearchStock.Size = New System.Drawing.Size(74, 55)
        Me.cboSearchStock.TabIndex = 42
        '
        'LookupStockBindingSource
        '
        Me.LookupStockBindingSource.DataMember = "LookupStock"
        Me.LookupStockBindingSource.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCode, Me.colbarcode, Me.colDescription, Me.colDescription1})
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsFind.AlwaysVisible = True
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colCode
        '
        Me.colCode.FieldName = "Code"
        Me.colCode.Name = "colCode"
        Me.colCode.Visible = True
        Me.colCode.VisibleIndex = 1
        '
        'colbarcode
        '
        Me.colbarcode.FieldName = "barcode"
        Me.colbarcode.Name = "colbarcode"
        Me.colbarcode.Visible = True
        Me.colbarcode.VisibleIndex = 0
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        '
        'colDescription1
        '
        Me.colDescription1.FieldName = "Description1"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 3
        '
        'lblStockId
        '
        Me.lblStockId.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStockId.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblStockId.Location = New System.Drawing.Point(196, 62)
        Me.lblStockId.Name = "lblStockId"
        Me.lblStockId.Size = New System.Drawing.Size(281, 31)
        Me.lblStockId.TabIndex = 41
        Me.lblStockId.Text = "StockId"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(78, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 22)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Stock Id:"
        '
        'lblTaxCode
        '
        Me.lblTaxCode.AutoSize = True
        Me.lblTaxCode.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTaxCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblTaxCode.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTaxCode.Location = New System.Drawing.Point(80, 535)
        Me.lblTaxCode.Name = "lblTaxCode"
        Me.lblTaxCode.Size = New System.Drawing.Size(75, 18)
        Me.lblTaxCode.TabIndex = 38
        Me.lblTaxCode.Text = "Tax Code"
        Me.lblTaxCode.Visible = False
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblCost.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCost.Location = New System.Drawing.Point(200, 488)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(53, 22)
        Me.lblCost.TabIndex = 25
        Me.lblCost.Text = "Cost"
        Me.lblCost.Visible = False
        '
        'lCost
        '
        Me.lCost.AutoSize = True
        Me.lCost.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCost.ForeColor = System.Drawing.Color.Black
        Me.lCost.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lCost.Location = New System.Drawing.Point(78, 488)
        Me.lCost.Name = "lCost"
        Me.lCost.Size = New System.Drawing.Size(60, 22)
        Me.lCost.TabIndex = 24
        Me.lCost.Text = "Cost:"
        Me.lCost.Visible = False
        '
        'lblPrice5
        '
        Me.lblPrice5.AutoSize = True
        Me.lblPrice5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblPrice5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrice5.Location = New System.Drawing.Point(200, 449)
        Me.lblPrice5.Name = "lblPrice5"
        Me.lblPrice5.Size = New System.Drawing.Size(74, 22)
        Me.lblPrice5.TabIndex = 23
        Me.lblPrice5.Text = "Price 5"
        Me.lblPrice5.Visible = False
        '
        'lPrice5
        '
        Me.lPrice5.AutoSize = True
        Me.lPrice5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPrice5.ForeColor = System.Drawing.Color.Black
        Me.lPrice5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lPrice5.Location = New System.Drawing.Point(78, 449)
        Me.lPrice5.Name = "lPrice5"
        Me.lPrice5.Size = New System.Drawing.Size(81, 22)
        Me.lPrice5.TabIndex = 22
        Me.lPrice5.Text = "Price 5:"
        Me.lPrice5.Visible = False
        '
        'lblPrice4
        '
        Me.lblPrice4.AutoSize = True
        Me.lblPrice4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblPrice4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrice4.Location = New System.Drawing.Point(200, 410)
        Me.lblPrice4.Name = "lblPrice4"
        Me.lblPrice4.Size = New System.Drawing.Size(74, 22)
        Me.lblPrice4.TabIndex = 21
        Me.lblPrice4.Text = "Price 4"
        Me.lblPrice4.Visible = False
        '
        'lPrice4
        '
        Me.lPrice4.AutoSize = True
        Me.lPrice4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPrice4.ForeColor = System.Drawing.Color.Black
        Me.lPrice4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lPrice4.Location = New System.Drawing.Point(78, 410)
        Me.lPrice4.Name = "lPrice4"
        Me.lPrice4.Size = New System.Drawing.Size(81, 22)
        Me.lPrice4.TabIndex = 20
        Me.lPrice4.Text = "Price 4:"
        Me.lPrice4.Visible = False
        '
        'lblPrice3
        '
        Me.lblPrice3.AutoSize = True
        Me.lblPrice3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblPrice3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrice3.Location = New System.Drawing.Point(200, 375)
        Me.lblPrice3.Name = "lblPrice3"
        Me.lblPrice3.Size = New System.Drawing.Size(74, 22)
        Me.lblPrice3.TabIndex = 19
        Me.lblPrice3.Text = "Price 3"
        Me.lblPrice3.Visible = False
        '
        'lPrice3
        '
        Me.lPrice3.AutoSize = True
        Me.lPrice3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPrice3.ForeColor = System.Drawing.Color.Black
        Me.lPrice3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lPrice3.Location = New System.Drawing.Point(78, 375)
        Me.lPrice3.Name = "lPrice3"
        Me.lPrice3.Size = New System.Drawing.Size(81, 22)
        Me.lPrice3.TabIndex = 18
        Me.lPrice3.Text = "Price 3:"
        Me.lPrice3.Visible = False
        '
        'lblPrice2
        '
        Me.lblPrice2.AutoSize = True
        Me.lblPrice2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblPrice2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPrice2.Location = New System.Drawing.Point(200, 341)
        Me.lblPrice2.Name = "lblPrice2"
        Me.lblPrice2.Size = New System.Drawing.Size(74, 22)
        Me.lblPrice2.TabIndex = 17
        Me.lblPrice2.Text = "Price 2"
        Me.lblPrice2.Visible = False
        '
        'lPrice2
        '
        Me.lPrice2.AutoSize = True
        Me.lPrice2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPrice2.ForeColor = System.Drawing.Color.Black
        Me.lPrice2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lPrice2.Location = New System.Drawing.Point(78, 341)
        Me.lPrice2.Name = "lPrice2"
        Me.lPrice2.Size = New System.Drawing.Size(81, 22)
        Me.lPrice2.TabIndex = 16
        Me.lPrice2.Text = "Price 2:"
        Me.lPrice2.Visible = False
        '
        'chkPwpPromo
        '
        Me.chkPwpPromo.EditValue = "N"
        Me.chkPwpPromo.Location = New System.Drawing.Point(38, 305)
        Me.chkPwpPromo.Name = "chkPwpPromo"
        Me.chkPwpPromo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.chkPwpPromo.Properties.Appearance.Options.UseFont = True
        Me.chkPwpPromo.Properties.Caption = "PWP Promotion"
        Me.chkPwpPromo.Properties.ReadOnly = True
        Me.chkPwpPromo.Properties.ValueChecked = "Y"
        Me.chkPwpPromo.Properties.ValueUnchecked = "N"
        Me.chkPwpPromo.Size = New System.Drawing.Size(227, 22)
        Me.chkPwpPromo.TabIndex = 12
        '
        'chkRangeDiscPromo
        '
        Me.chkRangeDiscPromo.EditValue = "N"
        Me.chkRangeDiscPromo.Location = New System.Drawing.Point(38, 268)
        Me.chkRangeDiscPromo.Name = "chkRangeDiscPromo"
        Me.chkRangeDiscPromo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.chkRangeDiscPromo.Properties.Appearance.Options.UseFont = True
        Me.chkRangeDiscPromo.Properties.Caption = "Range Discount Promotion"
        Me.chkRangeDiscPromo.Properties.ReadOnly = True
        Me.chkRangeDiscPromo.Properties.ValueChecked = "Y"
        Me.chkRangeDiscPromo.Properties.ValueUnchecked = "N"
        Me.chkRangeDiscPromo.Size = New System.Drawing.Size(227, 22)
        Me.chkRangeDiscPromo.TabIndex = 12
        '
        'chkMixAndMatchPromo
        '
        Me.chkMixAndMatchPromo.EditValue = "N"
        Me.chkMixAndMatchPromo.Location = New System.Drawing.Point(38, 229)
        Me.chkMixAndMatchPromo.Name = "chkMixAndMatchPromo"
        Me.chkMixAndMatchPromo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.chkMixAndMatchPromo.Properties.Appearance.Options.UseFont = True
        Me.chkMixAndMatchPromo.Properties.Caption = "Mix And Match Promotion"
        Me.chkMixAndMatchPromo.Properties.ReadOnly = True
        Me.chkMixAndMatchPromo.Properties.ValueChecked = "Y"
        Me.chkMixAndMatchPromo.Properties.ValueUnchecked = "N"
        Me.chkMixAndMatchPromo.Size = New System.Drawing.Size(227, 22)
        Me.chkMixAndMatchPromo.TabIndex = 12
        '
        'chkBuyAndFreePromo
        '
        Me.chkBuyAndFreePromo.EditValue = "N"
        Me.chkBuyAndFreePromo.Location = New System.Drawing.Point(38, 189)
        Me.chkBuyAndFreePromo.Name = "chkBuyAndFreePromo"
        Me.chkBuyAndFreePromo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.chkBuyAndFreePromo.Properties.Appearance.Options.UseFont = True
        Me.chkBuyAndFreePromo.Properties.Caption = "Buy And Free Promotion"
        Me.chkBuyAndFreePromo.Properties.ReadOnly = True
        Me.chkBuyAndFreePromo.Properties.ValueChecked = "Y"
        Me.chkBuyAndFreePromo.Properties.ValueUnchecked = "N"
        Me.chkBuyAndFreePromo.Size = New System.Drawing.Size(227, 22)
        Me.chkBuyAndFreePromo.TabIndex = 12
        '
        'chkAddOnPromo
        '
        Me.chkAddOnPromo.EditValue = "N"
        Me.chkAddOnPromo.Location = New System.Drawing.Point(40, 147)
        Me.chkAddOnPromo.Name = "chkAddOnPromo"
        Me.chkAddOnPromo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.chkAddOnPromo.Properties.Appearance.Options.UseFont = True
        Me.chkAddOnPromo.Properties.Caption = "Add On Promotion"
        Me.chkAddOnPromo.Properties.ReadOnly = True
        Me.chkAddOnPromo.Properties.ValueChecked = "Y"
        Me.chkAddOnPromo.Properties.ValueUnchecked = "N"
        Me.chkAddOnPromo.Size = New System.Drawing.Size(227, 22)
        Me.chkAddOnPromo.TabIndex = 12
        '
        'lblDescription1
        '
        Me.lblDescription1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblDescription1.Location = New System.Drawing.Point(196, 171)
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Size = New System.Drawing.Size(281, 66)
        Me.lblDescription1.TabIndex = 9
        Me.lblDescription1.Text = "Description1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(78, 175)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 22)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Details1:"
        '
        'lblBarCode
        '
        Me.lblBarCode.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBarCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblBarCode.Location = New System.Drawing.Point(196, 25)
        Me.lblBarCode.Name = "lblBarCode"
        Me.lblBarCode.Size = New System.Drawing.Size(281, 28)
        Me.lblBarCode.TabIndex = 7
        Me.lblBarCode.Text = "Barcode"
        '
        'lblPromoPrice
        '
        Me.lblPromoPrice.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPromoPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lblPromoPrice.Location = New System.Drawing.Point(198, 295)
        Me.lblPromoPrice.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPromoPrice.Name = "lblPromoPrice"
        Me.lblPromoPrice.Size = New System.Drawing.Size(179, 35)
        Me.lblPromoPrice.TabIndex = 6
        Me.lblPromoPrice.Text = "Promo Price"
        '
        'lblPrice
        '
        Me.lblPrice.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lblPrice.Location = New System.Drawing.Point(198, 259)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(161, 35)
        Me.lblPrice.TabIndex = 6
        Me.lblPrice.Text = "Price"
        '
        'lblDescription
        '
        Me.lblDescription.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblDescription.Location = New System.Drawing.Point(196, 100)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(281, 55)
        Me.lblDescription.TabIndex = 5
        Me.lblDescription.Text = "Description"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(75, 295)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 32)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Promo:"
        '
        'lblPriceInclusiveGST
        '
        Me.lblPriceInclusiveGST.AutoSize = True
        Me.lblPriceInclusiveGST.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriceInclusiveGST.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblPriceInclusiveGST.Location = New System.Drawing.Point(76, 259)
        Me.lblPriceInclusiveGST.Name = "lblPriceInclusiveGST"
        Me.lblPriceInclusiveGST.Size = New System.Drawing.Size(84, 32)
        Me.lblPriceInclusiveGST.TabIndex = 4
        Me.lblPriceInclusiveGST.Text = "Price:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(78, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 22)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Details:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(78, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 22)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Barcode:"
        '
        'plIncardMember
        '
        Me.plIncardMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plIncardMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plIncardMember.Controls.Add(Me.btnIncardCheck)
        Me.plIncardMember.Controls.Add(Me.txtIncardNo)
        Me.plIncardMember.Controls.Add(Me.lblIncardCredit)
        Me.plIncardMember.Controls.Add(Me.Label26)
        Me.plIncardMember.Controls.Add(Me.lblIncardAmount)
        Me.plIncardMember.Controls.Add(Me.Label25)
        Me.plIncardMember.Controls.Add(Me.lblIncardExpiryDate)
        Me.plIncardMember.Controls.Add(Me.Label11)
        Me.plIncardMember.Controls.Add(Me.lblIncardMemberNo)
        Me.plIncardMember.Controls.Add(Me.lblIncardPoint)
        Me.plIncardMember.Controls.Add(Me.Label15)
        Me.plIncardMember.Controls.Add(Me.lblIncardName)
        Me.plIncardMember.Controls.Add(Me.Label21)
        Me.plIncardMember.Controls.Add(Me.Label22)
        Me.plIncardMember.Location = New System.Drawing.Point(19, 56)
        Me.plIncardMember.Name = "plIncardMember"
        Me.plIncardMember.Size = New System.Drawing.Size(471, 449)
        Me.plIncardMember.TabIndex = 26
        Me.plIncardMember.Visible = False
        '
        'btnIncardCheck
        '
        Me.btnIncardCheck.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnIncardCheck.Appearance.Options.UseBackColor = True
        Me.btnIncardCheck.Location = New System.Drawing.Point(357, 17)
        Me.btnIncardCheck.Name = "btnIncardCheck"
        Me.btnIncardCheck.Size = New System.Drawing.Size(103, 49)
        Me.btnIncardCheck.TabIndex = 20
        Me.btnIncardCheck.Text = "Check"
        '
        'txtIncardNo
        '
        Me.txtIncardNo.Location = New System.Drawing.Point(20, 20)
        Me.txtIncardNo.Name = "txtIncardNo"
        Me.txtIncardNo.Properties.AdvancedModeOptions.Label = "Scan Member No Here"
        Me.txtIncardNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncardNo.Properties.Appearance.Options.UseFont = True
        Me.txtIncardNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtIncardNo.Size = New System.Drawing.Size(331, 46)
        Me.txtIncardNo.TabIndex = 19
        '
        'lblIncardCredit
        '
        Me.lblIncardCredit.AutoSize = True
        Me.lblIncardCredit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardCredit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblIncardCredit.Location = New System.Drawing.Point(77, 379)
        Me.lblIncardCredit.Name = "lblIncardCredit"
        Me.lblIncardCredit.Size = New System.Drawing.Size(0, 19)
        Me.lblIncardCredit.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(78, 348)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(118, 18)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Credit Available"
        '
        'lblIncardAmount
        '
        Me.lblIncardAmount.AutoSize = True
        Me.lblIncardAmount.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblIncardAmount.Location = New System.Drawing.Point(270, 292)
        Me.lblIncardAmount.Name = "lblIncardAmount"
        Me.lblIncardAmount.Size = New System.Drawing.Size(0, 19)
        Me.lblIncardAmount.TabIndex = 16
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(271, 263)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(127, 18)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Amount Available"
        '
        'lblIncardExpiryDate
        '
        Me.lblIncardExpiryDate.AutoSize = True
        Me.lblIncardExpiryDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardExpiryDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblIncardExpiryDate.Location = New System.Drawing.Point(77, 207)
        Me.lblIncardExpiryDate.Name = "lblIncardExpiryDate"
        Me.lblIncardExpiryDate.Size = New System.Drawing.Size(0, 19)
        Me.lblIncardExpiryDate.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(78, 178)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 18)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Expiry Date"
        '
        'lblIncardMemberNo
        '
        Me.lblIncardMemberNo.AutoSize = True
        Me.lblIncardMemberNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardMemberNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblIncardMemberNo.Location = New System.Drawing.Point(77, 122)
        Me.lblIncardMemberNo.Name = "lblIncardMemberNo"
        Me.lblIncardMemberNo.Size = New System.Drawing.Size(0, 19)
        Me.lblIncardMemberNo.TabIndex = 12
        '
        'lblIncardPoint
        '
        Me.lblIncardPoint.AutoSize = True
        Me.lblIncardPoint.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardPoint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblIncardPoint.Location = New System.Drawing.Point(77, 295)
        Me.lblIncardPoint.Name = "lblIncardPoint"
        Me.lblIncardPoint.Size = New System.Drawing.Size(0, 19)
        Me.lblIncardPoint.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(78, 263)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 18)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Point"
        '
        'lblIncardName
        '
        Me.lblIncardName.AutoSize = True
        Me.lblIncardName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblIncardName.Location = New System.Drawing.Point(270, 122)
        Me.lblIncardName.Name = "lblIncardName"
        Me.lblIncardName.Size = New System.Drawing.Size(0, 19)
        Me.lblIncardName.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(271, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Name"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(78, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 18)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Member No"
        '
        'plMember
        '
        Me.plMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plMember.Controls.Add(Me.btnMemberCheck)
        Me.plMember.Controls.Add(Me.txtMemberNo)
        Me.plMember.Controls.Add(Me.lblExpireDate)
        Me.plMember.Controls.Add(Me.Label8)
        Me.plMember.Controls.Add(Me.lblMemberNo)
        Me.plMember.Controls.Add(Me.lblPoint)
        Me.plMember.Controls.Add(Me.labelPoint)
        Me.plMember.Controls.Add(Me.Label12)
        Me.plMember.Controls.Add(Me.lblName)
        Me.plMember.Controls.Add(Me.Label16)
        Me.plMember.Controls.Add(Me.Label17)
        Me.plMember.Location = New System.Drawing.Point(19, 78)
        Me.plMember.Name = "plMember"
        Me.plMember.Size = New System.Drawing.Size(471, 408)
        Me.plMember.TabIndex = 19
        Me.plMember.Visible = False
        '
        'btnMemberCheck
        '
        Me.btnMemberCheck.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCheck.Appearance.Options.UseBackColor = True
        Me.btnMemberCheck.Location = New System.Drawing.Point(351, 17)
        Me.btnMemberCheck.Name = "btnMemberCheck"
        Me.btnMemberCheck.Size = New System.Drawing.Size(103, 49)
        Me.btnMemberCheck.TabIndex = 21
        Me.btnMemberCheck.Text = "Check"
        '
        'txtMemberNo
        '
        Me.txtMemberNo.Location = New System.Drawing.Point(36, 17)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Properties.AdvancedModeOptions.Label = "Scan Member No Here"
        Me.txtMemberNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemberNo.Properties.Appearance.Options.UseFont = True
        Me.txtMemberNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtMemberNo.Size = New System.Drawing.Size(309, 46)
        Me.txtMemberNo.TabIndex = 15
        '
        'lblExpireDate
        '
        Me.lblExpireDate.AutoSize = True
        Me.lblExpireDate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpireDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblExpireDate.Location = New System.Drawing.Point(32, 324)
        Me.lblExpireDate.Name = "lblExpireDate"
        Me.lblExpireDate.Size = New System.Drawing.Size(97, 19)
        Me.lblExpireDate.TabIndex = 14
        Me.lblExpireDate.Text = "Expiry Date"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(33, 292)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 18)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Expiry Date:"
        '
        'lblMemberNo
        '
        Me.lblMemberNo.AutoSize = True
        Me.lblMemberNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemberNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblMemberNo.Location = New System.Drawing.Point(32, 131)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(96, 19)
        Me.lblMemberNo.TabIndex = 12
        Me.lblMemberNo.Text = "Member No"
        '
        'lblPoint
        '
        Me.lblPoint.AutoSize = True
        Me.lblPoint.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblPoint.Location = New System.Drawing.Point(32, 228)
        Me.lblPoint.Name = "lblPoint"
        Me.lblPoint.Size = New System.Drawing.Size(49, 19)
        Me.lblPoint.TabIndex = 11
        Me.lblPoint.Text = "Point"
        '
        'labelPoint
        '
        Me.labelPoint.AutoSize = True
        Me.labelPoint.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPoint.ForeColor = System.Drawing.Color.Black
        Me.labelPoint.Location = New System.Drawing.Point(33, 195)
        Me.labelPoint.Name = "labelPoint"
        Me.labelPoint.Size = New System.Drawing.Size(49, 18)
        Me.labelPoint.TabIndex = 10
        Me.labelPoint.Text = "Point:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(112, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 19)
        Me.Label12.TabIndex = 7
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblName.Location = New System.Drawing.Point(237, 130)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(53, 19)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "Name"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(238, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 18)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Name:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(33, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 18)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Member No:"
        '
        'lblQty
        '
        Me.lblQty.AutoSize = True
        Me.lblQty.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblQty.Location = New System.Drawing.Point(8, 11)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(94, 24)
        Me.lblQty.TabIndex = 11
        Me.lblQty.Text = "Quantity"
        '
        'LabelQty
        '
        Me.LabelQty.AutoSize = True
        Me.LabelQty.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQty.ForeColor = System.Drawing.Color.Black
        Me.LabelQty.Location = New System.Drawing.Point(241, 14)
        Me.LabelQty.Name = "LabelQty"
        Me.LabelQty.Size = New System.Drawing.Size(101, 18)
        Me.LabelQty.TabIndex = 10
        Me.LabelQty.Text = "Estimate Qty:"
        '
        'TimerBarcode
        '
        Me.TimerBarcode.Interval = 10000
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblType.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.White
        Me.lblType.Location = New System.Drawing.Point(420, 350)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(0, 19)
        Me.lblType.TabIndex = 21
        '
        'rtNotes
        '
        Me.rtNotes.BackColor = System.Drawing.Color.White
        Me.rtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtNotes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtNotes.Location = New System.Drawing.Point(0, 0)
        Me.rtNotes.Name = "rtNotes"
        Me.rtNotes.ReadOnly = True
        Me.rtNotes.Size = New System.Drawing.Size(371, 275)
        Me.rtNotes.TabIndex = 0
        Me.rtNotes.Text = ""
        '
        'LookupStockTableAdapter
        '
        Me.LookupStockTableAdapter.ClearBeforeFill = True
        '
        'AcCSDCheckTableAdapter1
        '
        Me.AcCSDCheckTableAdapter1.ClearBeforeFill = True
        '
        'PicAuto
        '
        Me.PicAuto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicAuto.ErrorImage = Nothing
        Me.PicAuto.Image = My.Resources.Resources.Smart_3D_Logo
        Me.PicAuto.InitialImage = Nothing
        Me.PicAuto.Location = New System.Drawing.Point(71, 47)
        Me.PicAuto.Name = "PicAuto"
        Me.PicAuto.Size = New System.Drawing.Size(235, 220)
        Me.PicAuto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAuto.TabIndex = 15
        Me.PicAuto.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.ToolStripMain)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblCompanyName)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 80)
        Me.Panel1.TabIndex = 31
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.btnKeyboard})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Location = New System.Drawing.Point(878, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(146, 80)
        Me.ToolStripMain.Stretch = True
        Me.ToolStripMain.TabIndex = 8
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnExit
        '
        Me.btnExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExit.Image = My.Resources.Resources.iconclose
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Margin = New System.Windows.Forms.Padding(20, 1, 10, 2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(52, 77)
        Me.btnExit.Text = "Close"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnExit.ToolTipText = "Close (Esc)"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(61, 77)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctrl + B)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(31, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enquiry"
        '
        'pnlMemberPoint
        '
        Me.pnlMemberPoint.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlMemberPoint.Appearance.Options.UseBackColor = True
        Me.pnlMemberPoint.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlMemberPoint.Controls.Add(Me.plMember)
        Me.pnlMemberPoint.Controls.Add(Me.plIncardMember)
        Me.pnlMemberPoint.Controls.Add(Me.btnCheckPrice)
        Me.pnlMemberPoint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMemberPoint.Location = New System.Drawing.Point(0, 0)
        Me.pnlMemberPoint.Name = "pnlMemberPoint"
        Me.pnlMemberPoint.Size = New System.Drawing.Size(508, 684)
        Me.pnlMemberPoint.TabIndex = 32
        Me.pnlMemberPoint.Visible = False
        '
        'btnCheckPrice
        '
        Me.btnCheckPrice.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnCheckPrice.Appearance.Options.UseBackColor = True
        Me.btnCheckPrice.Location = New System.Drawing.Point(162, 594)
        Me.btnCheckPrice.Name = "btnCheckPrice"
        Me.btnCheckPrice.Size = New System.Drawing.Size(141, 59)
        Me.btnCheckPrice.TabIndex = 27
        Me.btnCheckPrice.Text = "&Check Item Status"
        Me.btnCheckPrice.ToolTip = "Check Item Price (Ctl + I)"
        '
        'pnlEnquiryLeft
        '
        Me.pnlEnquiryLeft.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.pnlEnquiryLeft.Appearance.Options.UseBackColor = True
        Me.pnlEnquiryLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlEnquiryLeft.Controls.Add(Me.XtraTabControl1)
        Me.pnlEnquiryLeft.Controls.Add(Me.cboSearchStock)
        Me.pnlEnquiryLeft.Controls.Add(Me.txtBarcode)
        Me.pnlEnquiryLeft.Controls.Add(Me.lblDateTime)
        Me.pnlEnquiryLeft.Controls.Add(Me.chkAddOnPromo)
        Me.pnlEnquiryLeft.Controls.Add(Me.chkBuyAndFreePromo)
        Me.pnlEnquiryLeft.Controls.Add(Me.chkMixAndMatchPromo)
        Me.pnlEnquiryLeft.Controls.Add(Me.chkRangeDiscPromo)
        Me.pnlEnquiryLeft.Controls.Add(Me.chkPwpPromo)
        Me.pnlEnquiryLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlEnquiryLeft.Location = New System.Drawing.Point(2, 2)
        Me.pnlEnquiryLeft.Name = "pnlEnquiryLeft"
        Me.pnlEnquiryLeft.Size = New System.Drawing.Size(512, 684)
        Me.pnlEnquiryLeft.TabIndex = 33
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(26, 365)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(373, 300)
        Me.XtraTabControl1.TabIndex = 43
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(371, 275)
        Me.XtraTabPage1.Text = "Image"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PicAuto)
        Me.PanelControl1.Controls.Add(Me.lblQty)
        Me.PanelControl1.Controls.Add(Me.LabelQty)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(371, 275)
        Me.PanelControl1.TabIndex = 44
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(371, 275)
        Me.XtraTabPage2.Text = "Notes"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.rtNotes)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(371, 275)
        Me.PanelControl2.TabIndex = 44
        '
        'txtBarcode
        '
        Me.txtBarcode.Location = New System.Drawing.Point(27, 43)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Properties.AdvancedModeOptions.Label = "Scan Barcode Here"
        Me.txtBarcode.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarcode.Properties.Appearance.Options.UseFont = True
        Me.txtBarcode.Properties.AutoHeight = False
        Me.txtBarcode.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBarcode.Size = New System.Drawing.Size(293, 54)
        Me.txtBarcode.TabIndex = 0
        '
        'pnlEnquiryRight
        '
        Me.pnlEnquiryRight.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlEnquiryRight.Appearance.Options.UseBackColor = True
        Me.pnlEnquiryRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlEnquiryRight.Controls.Add(Me.pnlMemberPoint)
        Me.pnlEnquiryRight.Controls.Add(Me.SeparatorControl3)
        Me.pnlEnquiryRight.Controls.Add(Me.lblTaxCode)
        Me.pnlEnquiryRight.Controls.Add(Me.lblStockId)
        Me.pnlEnquiryRight.Controls.Add(Me.lblCost)
        Me.pnlEnquiryRight.Controls.Add(Me.btnMemberPoint)
        Me.pnlEnquiryRight.Controls.Add(Me.lCost)
        Me.pnlEnquiryRight.Controls.Add(Me.Label10)
        Me.pnlEnquiryRight.Controls.Add(Me.lblPrice5)
        Me.pnlEnquiryRight.Controls.Add(Me.btnCheckBalance)
        Me.pnlEnquiryRight.Controls.Add(Me.lPrice5)
        Me.pnlEnquiryRight.Controls.Add(Me.Label4)
        Me.pnlEnquiryRight.Controls.Add(Me.lblPrice4)
        Me.pnlEnquiryRight.Controls.Add(Me.Label5)
        Me.pnlEnquiryRight.Controls.Add(Me.lPrice4)
        Me.pnlEnquiryRight.Controls.Add(Me.lblDescription)
        Me.pnlEnquiryRight.Controls.Add(Me.lblPrice3)
        Me.pnlEnquiryRight.Controls.Add(Me.lblBarCode)
        Me.pnlEnquiryRight.Controls.Add(Me.lPrice3)
        Me.pnlEnquiryRight.Controls.Add(Me.Label9)
        Me.pnlEnquiryRight.Controls.Add(Me.lblPrice2)
        Me.pnlEnquiryRight.Controls.Add(Me.lblDescription1)
        Me.pnlEnquiryRight.Controls.Add(Me.lPrice2)
        Me.pnlEnquiryRight.Controls.Add(Me.lblPriceInclusiveGST)
        Me.pnlEnquiryRight.Controls.Add(Me.lblPromoPrice)
        Me.pnlEnquiryRight.Controls.Add(Me.Label7)
        Me.pnlEnquiryRight.Controls.Add(Me.lblPrice)
        Me.pnlEnquiryRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEnquiryRight.Location = New System.Drawing.Point(514, 2)
        Me.pnlEnquiryRight.Name = "pnlEnquiryRight"
        Me.pnlEnquiryRight.Size = New System.Drawing.Size(508, 684)
        Me.pnlEnquiryRight.TabIndex = 34
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl3.BackColor = System.Drawing.Color.Transparent
        Me.SeparatorControl3.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl3.LineThickness = 2
        Me.SeparatorControl3.Location = New System.Drawing.Point(59, 240)
        Me.SeparatorControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.SeparatorControl3.Size = New System.Drawing.Size(366, 10)
        Me.SeparatorControl3.TabIndex = 42
        '
        'btnMemberPoint
        '
        Me.btnMemberPoint.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberPoint.Appearance.Options.UseBackColor = True
        Me.btnMemberPoint.Location = New System.Drawing.Point(244, 583)
        Me.btnMemberPoint.Name = "btnMemberPoint"
        Me.btnMemberPoint.Size = New System.Drawing.Size(172, 70)
        Me.btnMemberPoint.TabIndex = 1
        Me.btnMemberPoint.Text = "&Member Point"
        Me.btnMemberPoint.ToolTip = "Member Point (Ctl + P)"
        '
        'btnCheckBalance
        '
        Me.btnCheckBalance.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.btnCheckBalance.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.btnCheckBalance.Appearance.Options.UseBackColor = True
        Me.btnCheckBalance.Appearance.Options.UseForeColor = True
        Me.btnCheckBalance.Location = New System.Drawing.Point(41, 583)
        Me.btnCheckBalance.Name = "btnCheckBalance"
        Me.btnCheckBalance.Size = New System.Drawing.Size(166, 70)
        Me.btnCheckBalance.TabIndex = 0
        Me.btnCheckBalance.Text = "Check Quantity"
        '
        'pnlBarcode
        '
        Me.pnlBarcode.Controls.Add(Me.pnlEnquiryRight)
        Me.pnlBarcode.Controls.Add(Me.pnlEnquiryLeft)
        Me.pnlBarcode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBarcode.Location = New System.Drawing.Point(0, 80)
        Me.pnlBarcode.Name = "pnlBarcode"
        Me.pnlBarcode.Size = New System.Drawing.Size(1024, 688)
        Me.pnlBarcode.TabIndex = 35
        '
        'frmKiosk2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlBarcode)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmKiosk2"
        Me.ShowInTaskbar = False
        Me.Text = "Form10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.cboSearchStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupStockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPwpPromo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRangeDiscPromo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMixAndMatchPromo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBuyAndFreePromo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAddOnPromo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plIncardMember.ResumeLayout(False)
        Me.plIncardMember.PerformLayout()
        CType(Me.txtIncardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plMember.ResumeLayout(False)
        Me.plMember.PerformLayout()
        CType(Me.txtMemberNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.pnlMemberPoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMemberPoint.ResumeLayout(False)
        CType(Me.pnlEnquiryLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEnquiryLeft.ResumeLayout(False)
        Me.pnlEnquiryLeft.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlEnquiryRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEnquiryRight.ResumeLayout(False)
        Me.pnlEnquiryRight.PerformLayout()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBarcode.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
