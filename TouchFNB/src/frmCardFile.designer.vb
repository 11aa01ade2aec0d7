Partial Class frmCardFile
    Inherits TouchFNB.frmBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCardFile))
        Me.dgCardFile = New DevExpress.XtraGrid.GridControl()
        Me.BSAcCard = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.GridMainView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTel2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTel1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRace = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOccupation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaritalStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncomeCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGender = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHandPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContact1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContact2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAllowExceed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsMember = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsNew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colICNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemberNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriceCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJoinDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpireDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMarriageDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointBal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPointBal2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalesPerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerDiscount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerDiscount2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerDiscount3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomerDiscount4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardGroupDiscValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsCardGroupDisc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSync = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInterest = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSTCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsAllowCreditSalesForPOS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkIsAllowCreditSalesForPOS = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colBusinessRegisterNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.beArea = New DevExpress.XtraEditors.ButtonEdit()
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.plOtherInfo = New System.Windows.Forms.Panel()
        Me.cbStkPrice = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.beInterest = New DevExpress.XtraEditors.ButtonEdit()
        Me.beSalesPerson = New DevExpress.XtraEditors.ButtonEdit()
        Me.deDOB = New DevExpress.XtraEditors.DateEdit()
        Me.beGroup = New DevExpress.XtraEditors.ButtonEdit()
        Me.beIncome = New DevExpress.XtraEditors.ButtonEdit()
        Me.beOccupation = New DevExpress.XtraEditors.ButtonEdit()
        Me.beRace = New DevExpress.XtraEditors.ButtonEdit()
        Me.deMarriageDate = New DevExpress.XtraEditors.DateEdit()
        Me.lsbReader = New System.Windows.Forms.ComboBox()
        Me.btnSmartCardReader = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCode = New DevExpress.XtraEditors.TextEdit()
        Me.AcCardTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCardTableAdapter()
        Me.BSAcDefAcc = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcDefAccTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcDefAccTableAdapter()
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpBrowse = New DevExpress.XtraTab.XtraTabPage()
        Me.xtpView = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.xtcView = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpContactInformation = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNotes = New DevExpress.XtraRichEdit.RichEditControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtHp = New DevExpress.XtraEditors.TextEdit()
        Me.txtTel2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTel = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr1 = New DevExpress.XtraEditors.TextEdit()
        Me.xtpOtherInformation = New DevExpress.XtraTab.XtraTabPage()
        Me.pnlOtherInfo = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rb4 = New System.Windows.Forms.RadioButton()
        Me.rb3 = New System.Windows.Forms.RadioButton()
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.rb0 = New System.Windows.Forms.RadioButton()
        Me.txtMarital = New DevExpress.XtraEditors.RadioGroup()
        Me.beAcStockPriceBookMID = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtGender = New DevExpress.XtraEditors.RadioGroup()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.rdOther = New System.Windows.Forms.RadioButton()
        Me.rdContact = New System.Windows.Forms.RadioButton()
        Me.pnlViewLeft = New DevExpress.XtraEditors.PanelControl()
        Me.chkActive = New DevExpress.XtraEditors.CheckEdit()
        Me.txtIsAllowCreditSalesForPOS = New DevExpress.XtraEditors.CheckEdit()
        Me.txtGSTCode = New DevExpress.XtraEditors.TextEdit()
        Me.deExpireDate = New DevExpress.XtraEditors.DateEdit()
        Me.deJoinDate = New DevExpress.XtraEditors.DateEdit()
        Me.txtBusinessRegisterNumber = New DevExpress.XtraEditors.TextEdit()
        Me.txtICNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtName1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.txtMemberno = New DevExpress.XtraEditors.TextEdit()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNew = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdView = New System.Windows.Forms.RadioButton()
        Me.rdBrowse = New System.Windows.Forms.RadioButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.dgCardFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsAllowCreditSalesForPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel4.SuspendLayout()
        CType(Me.cbStkPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beInterest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beSalesPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDOB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beIncome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beOccupation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beRace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMarriageDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deMarriageDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcDefAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcMain.SuspendLayout()
        Me.xtpBrowse.SuspendLayout()
        Me.xtpView.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.xtcView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcView.SuspendLayout()
        Me.xtpContactInformation.SuspendLayout()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtpOtherInformation.SuspendLayout()
        CType(Me.pnlOtherInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOtherInfo.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.txtMarital.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.beAcStockPriceBookMID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGender.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.pnlViewLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlViewLeft.SuspendLayout()
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIsAllowCreditSalesForPOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGSTCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deExpireDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deExpireDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deJoinDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deJoinDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBusinessRegisterNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtICNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemberno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgCardFile
        '
        Me.dgCardFile.DataSource = Me.BSAcCard
        Me.dgCardFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgCardFile.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.dgCardFile.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.dgCardFile.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.dgCardFile.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.dgCardFile.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.dgCardFile.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.dgCardFile.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.dgCardFile.Location = New System.Drawing.Point(0, 0)
        Me.dgCardFile.MainView = Me.GridMainView1
        Me.dgCardFile.Name = "dgCardFile"
        Me.dgCardFile.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkIsAllowCreditSalesForPOS})
        Me.dgCardFile.Size = New System.Drawing.Size(1024, 490)
        Me.dgCardFile.TabIndex = 32
        Me.dgCardFile.UseEmbeddedNavigator = True
        Me.dgCardFile.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridMainView1})
        '
        'BSAcCard
        '
        Me.BSAcCard.DataMember = "AcCard"
        Me.BSAcCard.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.GridMainView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridMainView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridMainView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridMainView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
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
        Me.GridMainView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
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
        Me.GridMainView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GridMainView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.GridMainView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridMainView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridMainView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridMainView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridMainView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridMainView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCode, Me.colName, Me.colAddress1, Me.colAddress2, Me.colAddress3, Me.colAddress4, Me.colArea, Me.colTel2, Me.colTel1, Me.colFax, Me.colEmail, Me.colRace, Me.colDOB, Me.colOccupation, Me.colMaritalStatus, Me.colIncomeCode, Me.colGender, Me.colName1, Me.colHandPhone, Me.colContact1, Me.colContact2, Me.colAllowExceed, Me.colIsMember, Me.colIsNew, Me.colICNo, Me.colMemberNo, Me.colPointMethod, Me.colPriceCode, Me.colJoinDate, Me.colExpireDate, Me.colMarriageDate, Me.colPointBal1, Me.colPointBal2, Me.colNotes, Me.colActive, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colSalesPerson, Me.colCustomerDiscount1, Me.colCustomerDiscount2, Me.colCustomerDiscount3, Me.colCustomerDiscount4, Me.colCardGroup, Me.colCardGroupDiscValue, Me.colIsCardGroupDisc, Me.colIsSync, Me.colInterest, Me.colGSTCode, Me.colIsAllowCreditSalesForPOS, Me.colBusinessRegisterNumber})
        Me.GridMainView1.GridControl = Me.dgCardFile
        Me.GridMainView1.Name = "GridMainView1"
        Me.GridMainView1.OptionsBehavior.Editable = False
        Me.GridMainView1.OptionsCustomization.AllowFilter = False
        Me.GridMainView1.OptionsCustomization.AllowGroup = False
        Me.GridMainView1.OptionsCustomization.AllowSort = False
        Me.GridMainView1.OptionsFind.AlwaysVisible = True
        Me.GridMainView1.OptionsLayout.StoreDataSettings = False
        Me.GridMainView1.OptionsMenu.EnableColumnMenu = False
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
        Me.GridMainView1.RowHeight = 50
        '
        'colCode
        '
        Me.colCode.FieldName = "Code"
        Me.colCode.Name = "colCode"
        Me.colCode.Visible = True
        Me.colCode.VisibleIndex = 0
        Me.colCode.Width = 139
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 1
        Me.colName.Width = 198
        '
        'colAddress1
        '
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        '
        'colAddress2
        '
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        '
        'colAddress3
        '
        Me.colAddress3.FieldName = "Address3"
        Me.colAddress3.Name = "colAddress3"
        '
        'colAddress4
        '
        Me.colAddress4.FieldName = "Address4"
        Me.colAddress4.Name = "colAddress4"
        '
        'colArea
        '
        Me.colArea.FieldName = "Area"
        Me.colArea.Name = "colArea"
        '
        'colTel2
        '
        Me.colTel2.FieldName = "Tel2"
        Me.colTel2.Name = "colTel2"
        '
        'colTel1
        '
        Me.colTel1.FieldName = "Tel1"
        Me.colTel1.Name = "colTel1"
        '
        'colFax
        '
        Me.colFax.FieldName = "Fax"
        Me.colFax.Name = "colFax"
        '
        'colEmail
        '
        Me.colEmail.FieldName = "Email"
        Me.colEmail.Name = "colEmail"
        Me.colEmail.Visible = True
        Me.colEmail.VisibleIndex = 5
        Me.colEmail.Width = 139
        '
        'colRace
        '
        Me.colRace.FieldName = "Race"
        Me.colRace.Name = "colRace"
        '
        'colDOB
        '
        Me.colDOB.FieldName = "DOB"
        Me.colDOB.Name = "colDOB"
        '
        'colOccupation
        '
        Me.colOccupation.FieldName = "Occupation"
        Me.colOccupation.Name = "colOccupation"
        '
        'colMaritalStatus
        '
        Me.colMaritalStatus.FieldName = "MaritalStatus"
        Me.colMaritalStatus.Name = "colMaritalStatus"
        '
        'colIncomeCode
        '
        Me.colIncomeCode.FieldName = "IncomeCode"
        Me.colIncomeCode.Name = "colIncomeCode"
        '
        'colGender
        '
        Me.colGender.FieldName = "Gender"
        Me.colGender.Name = "colGender"
        '
        'colName1
        '
        Me.colName1.FieldName = "Name1"
        Me.colName1.Name = "colName1"
        '
        'colHandPhone
        '
        Me.colHandPhone.FieldName = "HandPhone"
        Me.colHandPhone.Name = "colHandPhone"
        Me.colHandPhone.Visible = True
        Me.colHandPhone.VisibleIndex = 4
        Me.colHandPhone.Width = 114
        '
        'colContact1
        '
        Me.colContact1.FieldName = "Contact1"
        Me.colContact1.Name = "colContact1"
        '
        'colContact2
        '
        Me.colContact2.FieldName = "Contact2"
        Me.colContact2.Name = "colContact2"
        '
        'colAllowExceed
        '
        Me.colAllowExceed.FieldName = "AllowExceed"
        Me.colAllowExceed.Name = "colAllowExceed"
        '
        'colIsMember
        '
        Me.colIsMember.FieldName = "IsMember"
        Me.colIsMember.Name = "colIsMember"
        '
        'colIsNew
        '
        Me.colIsNew.FieldName = "IsNew"
        Me.colIsNew.Name = "colIsNew"
        '
        'colICNo
        '
        Me.colICNo.FieldName = "ICNo"
        Me.colICNo.Name = "colICNo"
        Me.colICNo.Visible = True
        Me.colICNo.VisibleIndex = 3
        Me.colICNo.Width = 131
        '
        'colMemberNo
        '
        Me.colMemberNo.FieldName = "MemberNo"
        Me.colMemberNo.Name = "colMemberNo"
        Me.colMemberNo.Visible = True
        Me.colMemberNo.VisibleIndex = 2
        Me.colMemberNo.Width = 149
        '
        'colPointMethod
        '
        Me.colPointMethod.FieldName = "PointMethod"
        Me.colPointMethod.Name = "colPointMethod"
        '
        'colPriceCode
        '
        Me.colPriceCode.FieldName = "PriceCode"
        Me.colPriceCode.Name = "colPriceCode"
        '
        'colJoinDate
        '
        Me.colJoinDate.FieldName = "JoinDate"
        Me.colJoinDate.Name = "colJoinDate"
        Me.colJoinDate.Visible = True
        Me.colJoinDate.VisibleIndex = 6
        '
        'colExpireDate
        '
        Me.colExpireDate.FieldName = "ExpireDate"
        Me.colExpireDate.Name = "colExpireDate"
        Me.colExpireDate.Visible = True
        Me.colExpireDate.VisibleIndex = 7
        '
        'colMarriageDate
        '
        Me.colMarriageDate.FieldName = "MarriageDate"
        Me.colMarriageDate.Name = "colMarriageDate"
        '
        'colPointBal1
        '
        Me.colPointBal1.FieldName = "PointBal1"
        Me.colPointBal1.Name = "colPointBal1"
        '
        'colPointBal2
        '
        Me.colPointBal2.FieldName = "PointBal2"
        Me.colPointBal2.Name = "colPointBal2"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colActive
        '
        Me.colActive.FieldName = "Active"
        Me.colActive.Name = "colActive"
        '
        'colCreateBy
        '
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        '
        'colCreateDate
        '
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        '
        'colEditBy
        '
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.Name = "colEditBy"
        '
        'colEditDate
        '
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.Name = "colEditDate"
        '
        'colSalesPerson
        '
        Me.colSalesPerson.FieldName = "SalesPerson"
        Me.colSalesPerson.Name = "colSalesPerson"
        '
        'colCustomerDiscount1
        '
        Me.colCustomerDiscount1.FieldName = "CustomerDiscount1"
        Me.colCustomerDiscount1.Name = "colCustomerDiscount1"
        '
        'colCustomerDiscount2
        '
        Me.colCustomerDiscount2.FieldName = "CustomerDiscount2"
        Me.colCustomerDiscount2.Name = "colCustomerDiscount2"
        '
        'colCustomerDiscount3
        '
        Me.colCustomerDiscount3.FieldName = "CustomerDiscount3"
        Me.colCustomerDiscount3.Name = "colCustomerDiscount3"
        '
        'colCustomerDiscount4
        '
        Me.colCustomerDiscount4.FieldName = "CustomerDiscount4"
        Me.colCustomerDiscount4.Name = "colCustomerDiscount4"
        '
        'colCardGroup
        '
        Me.colCardGroup.FieldName = "CardGroup"
        Me.colCardGroup.Name = "colCardGroup"
        '
        'colCardGroupDiscValue
        '
        Me.colCardGroupDiscValue.FieldName = "CardGroupDiscValue"
        Me.colCardGroupDiscValue.Name = "colCardGroupDiscValue"
        Me.colCardGroupDiscValue.Width = 153
        '
        'colIsCardGroupDisc
        '
        Me.colIsCardGroupDisc.FieldName = "IsCardGroupDisc"
        Me.colIsCardGroupDisc.Name = "colIsCardGroupDisc"
        '
        'colIsSync
        '
        Me.colIsSync.FieldName = "IsSync"
        Me.colIsSync.Name = "colIsSync"
        '
        'colInterest
        '
        Me.colInterest.FieldName = "Interest"
        Me.colInterest.Name = "colInterest"
        '
        'colGSTCode
        '
        Me.colGSTCode.FieldName = "GSTCode"
        Me.colGSTCode.Name = "colGSTCode"
        '
        'colIsAllowCreditSalesForPOS
        '
        Me.colIsAllowCreditSalesForPOS.ColumnEdit = Me.chkIsAllowCreditSalesForPOS
        Me.colIsAllowCreditSalesForPOS.FieldName = "IsAllowCreditSalesForPOS"
        Me.colIsAllowCreditSalesForPOS.Name = "colIsAllowCreditSalesForPOS"
        Me.colIsAllowCreditSalesForPOS.Visible = True
        Me.colIsAllowCreditSalesForPOS.VisibleIndex = 8
        Me.colIsAllowCreditSalesForPOS.Width = 179
        '
        'chkIsAllowCreditSalesForPOS
        '
        Me.chkIsAllowCreditSalesForPOS.AutoHeight = False
        Me.chkIsAllowCreditSalesForPOS.Name = "chkIsAllowCreditSalesForPOS"
        Me.chkIsAllowCreditSalesForPOS.ValueChecked = "Y"
        Me.chkIsAllowCreditSalesForPOS.ValueUnchecked = "N"
        '
        'colBusinessRegisterNumber
        '
        Me.colBusinessRegisterNumber.FieldName = "BusinessRegisterNumber"
        Me.colBusinessRegisterNumber.Name = "colBusinessRegisterNumber"
        Me.colBusinessRegisterNumber.Width = 150
        '
        'beArea
        '
        Me.beArea.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Area", True))
        Me.beArea.Location = New System.Drawing.Point(14, 176)
        Me.beArea.Name = "beArea"
        Me.beArea.Properties.AdvancedModeOptions.Label = "Area *"
        Me.beArea.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.beArea.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beArea.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beArea.Properties.Appearance.Options.UseBackColor = True
        Me.beArea.Properties.Appearance.Options.UseFont = True
        Me.beArea.Properties.Appearance.Options.UseForeColor = True
        Me.beArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beArea.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beArea.Size = New System.Drawing.Size(360, 40)
        Me.beArea.TabIndex = 4
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.plOtherInfo)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(1020, 580)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 2
        '
        'plOtherInfo
        '
        Me.plOtherInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plOtherInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plOtherInfo.Location = New System.Drawing.Point(9, 4)
        Me.plOtherInfo.Name = "plOtherInfo"
        Me.plOtherInfo.Size = New System.Drawing.Size(1000, 432)
        Me.plOtherInfo.TabIndex = 18
        '
        'cbStkPrice
        '
        Me.cbStkPrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "PriceCode", True))
        Me.cbStkPrice.Location = New System.Drawing.Point(33, 201)
        Me.cbStkPrice.Name = "cbStkPrice"
        Me.cbStkPrice.Properties.AdvancedModeOptions.Label = "Stock Price"
        Me.cbStkPrice.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.cbStkPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbStkPrice.Properties.ImmediatePopup = True
        Me.cbStkPrice.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cbStkPrice.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cbStkPrice.Size = New System.Drawing.Size(170, 34)
        Me.cbStkPrice.TabIndex = 8
        '
        'beInterest
        '
        Me.beInterest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Interest", True))
        Me.beInterest.Location = New System.Drawing.Point(221, 105)
        Me.beInterest.Name = "beInterest"
        Me.beInterest.Properties.AdvancedModeOptions.Label = "Interest *"
        Me.beInterest.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.beInterest.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beInterest.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beInterest.Properties.Appearance.Options.UseBackColor = True
        Me.beInterest.Properties.Appearance.Options.UseFont = True
        Me.beInterest.Properties.Appearance.Options.UseForeColor = True
        Me.beInterest.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beInterest.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beInterest.Size = New System.Drawing.Size(170, 40)
        Me.beInterest.TabIndex = 5
        '
        'beSalesPerson
        '
        Me.beSalesPerson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "SalesPerson", True))
        Me.beSalesPerson.Location = New System.Drawing.Point(33, 151)
        Me.beSalesPerson.Name = "beSalesPerson"
        Me.beSalesPerson.Properties.AdvancedModeOptions.Label = "Sales Rep. *"
        Me.beSalesPerson.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.beSalesPerson.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beSalesPerson.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beSalesPerson.Properties.Appearance.Options.UseBackColor = True
        Me.beSalesPerson.Properties.Appearance.Options.UseFont = True
        Me.beSalesPerson.Properties.Appearance.Options.UseForeColor = True
        Me.beSalesPerson.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beSalesPerson.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beSalesPerson.Size = New System.Drawing.Size(170, 40)
        Me.beSalesPerson.TabIndex = 6
        '
        'deDOB
        '
        Me.deDOB.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "DOB", True))
        Me.deDOB.EditValue = Nothing
        Me.deDOB.Location = New System.Drawing.Point(33, 13)
        Me.deDOB.Name = "deDOB"
        Me.deDOB.Properties.AdvancedModeOptions.Label = "Date Of Birth"
        Me.deDOB.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deDOB.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.deDOB.Properties.Appearance.Options.UseFont = True
        Me.deDOB.Properties.Appearance.Options.UseForeColor = True
        Me.deDOB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDOB.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deDOB.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deDOB.Size = New System.Drawing.Size(170, 40)
        Me.deDOB.TabIndex = 0
        '
        'beGroup
        '
        Me.beGroup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "CardGroup", True))
        Me.beGroup.Location = New System.Drawing.Point(221, 151)
        Me.beGroup.Name = "beGroup"
        Me.beGroup.Properties.AdvancedModeOptions.Label = "Group *"
        Me.beGroup.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.beGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beGroup.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beGroup.Properties.Appearance.Options.UseBackColor = True
        Me.beGroup.Properties.Appearance.Options.UseFont = True
        Me.beGroup.Properties.Appearance.Options.UseForeColor = True
        Me.beGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beGroup.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beGroup.Size = New System.Drawing.Size(170, 40)
        Me.beGroup.TabIndex = 7
        '
        'beIncome
        '
        Me.beIncome.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "IncomeCode", True))
        Me.beIncome.Location = New System.Drawing.Point(33, 105)
        Me.beIncome.Name = "beIncome"
        Me.beIncome.Properties.AdvancedModeOptions.Label = "Monthly Income"
        Me.beIncome.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beIncome.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beIncome.Properties.Appearance.Options.UseFont = True
        Me.beIncome.Properties.Appearance.Options.UseForeColor = True
        Me.beIncome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beIncome.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beIncome.Size = New System.Drawing.Size(170, 40)
        Me.beIncome.TabIndex = 4
        '
        'beOccupation
        '
        Me.beOccupation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Occupation", True))
        Me.beOccupation.Location = New System.Drawing.Point(221, 59)
        Me.beOccupation.Name = "beOccupation"
        Me.beOccupation.Properties.AdvancedModeOptions.Label = "Occupation"
        Me.beOccupation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beOccupation.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beOccupation.Properties.Appearance.Options.UseFont = True
        Me.beOccupation.Properties.Appearance.Options.UseForeColor = True
        Me.beOccupation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beOccupation.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beOccupation.Size = New System.Drawing.Size(170, 40)
        Me.beOccupation.TabIndex = 3
        '
        'beRace
        '
        Me.beRace.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Race", True))
        Me.beRace.Location = New System.Drawing.Point(33, 59)
        Me.beRace.Name = "beRace"
        Me.beRace.Properties.AdvancedModeOptions.Label = "Race *"
        Me.beRace.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.beRace.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.beRace.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.beRace.Properties.Appearance.Options.UseBackColor = True
        Me.beRace.Properties.Appearance.Options.UseFont = True
        Me.beRace.Properties.Appearance.Options.UseForeColor = True
        Me.beRace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beRace.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beRace.Size = New System.Drawing.Size(170, 40)
        Me.beRace.TabIndex = 2
        '
        'deMarriageDate
        '
        Me.deMarriageDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "MarriageDate", True))
        Me.deMarriageDate.EditValue = Nothing
        Me.deMarriageDate.Location = New System.Drawing.Point(221, 13)
        Me.deMarriageDate.Name = "deMarriageDate"
        Me.deMarriageDate.Properties.AdvancedModeOptions.Label = "Marriage Date"
        Me.deMarriageDate.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deMarriageDate.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.deMarriageDate.Properties.Appearance.Options.UseFont = True
        Me.deMarriageDate.Properties.Appearance.Options.UseForeColor = True
        Me.deMarriageDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deMarriageDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.deMarriageDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deMarriageDate.Size = New System.Drawing.Size(170, 40)
        Me.deMarriageDate.TabIndex = 1
        '
        'lsbReader
        '
        Me.lsbReader.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lsbReader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsbReader.Location = New System.Drawing.Point(19, 24)
        Me.lsbReader.Name = "lsbReader"
        Me.lsbReader.Size = New System.Drawing.Size(170, 23)
        Me.lsbReader.TabIndex = 0
        '
        'btnSmartCardReader
        '
        Me.btnSmartCardReader.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSmartCardReader.Appearance.Options.UseFont = True
        Me.btnSmartCardReader.Location = New System.Drawing.Point(210, 23)
        Me.btnSmartCardReader.Name = "btnSmartCardReader"
        Me.btnSmartCardReader.Size = New System.Drawing.Size(213, 24)
        Me.btnSmartCardReader.TabIndex = 1
        Me.btnSmartCardReader.Text = "Read From Smart Card Reader"
        '
        'txtCode
        '
        Me.txtCode.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Code", True))
        Me.txtCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Code", True))
        Me.txtCode.Location = New System.Drawing.Point(19, 57)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.AdvancedModeOptions.Label = "Code *"
        Me.txtCode.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtCode.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCode.Size = New System.Drawing.Size(170, 34)
        Me.txtCode.TabIndex = 2
        '
        'AcCardTableAdapter
        '
        Me.AcCardTableAdapter.ClearBeforeFill = True
        '
        'BSAcDefAcc
        '
        Me.BSAcDefAcc.DataMember = "AcDefAcc"
        Me.BSAcDefAcc.DataSource = Me.FNBDataSet
        '
        'AcDefAccTableAdapter
        '
        Me.AcDefAccTableAdapter.ClearBeforeFill = True
        '
        'xtcMain
        '
        Me.xtcMain.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.xtcMain.AppearancePage.Header.Options.UseFont = True
        Me.xtcMain.AppearancePage.Header.Options.UseTextOptions = True
        Me.xtcMain.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.xtcMain.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.xtcMain.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.xtcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcMain.Location = New System.Drawing.Point(0, 0)
        Me.xtcMain.LookAndFeel.SkinName = "DevExpress Style"
        Me.xtcMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.xtcMain.LookAndFeel.UseDefaultLookAndFeel = False
        Me.xtcMain.Name = "xtcMain"
        Me.xtcMain.SelectedTabPage = Me.xtpBrowse
        Me.xtcMain.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[True]
        Me.xtcMain.Size = New System.Drawing.Size(1024, 528)
        Me.xtcMain.TabIndex = 68
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpBrowse, Me.xtpView})
        '
        'xtpBrowse
        '
        Me.xtpBrowse.Controls.Add(Me.dgCardFile)
        Me.xtpBrowse.Name = "xtpBrowse"
        Me.xtpBrowse.Size = New System.Drawing.Size(1024, 490)
        Me.xtpBrowse.Text = "Browse"
        '
        'xtpView
        '
        Me.xtpView.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.xtpView.Appearance.PageClient.Options.UseBackColor = True
        Me.xtpView.Controls.Add(Me.PanelControl4)
        Me.xtpView.Controls.Add(Me.pnlViewLeft)
        Me.xtpView.Name = "xtpView"
        Me.xtpView.Size = New System.Drawing.Size(1024, 490)
        Me.xtpView.Text = "View"
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.PanelControl3)
        Me.PanelControl4.Controls.Add(Me.PanelControl2)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(438, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.PanelControl4.Size = New System.Drawing.Size(586, 490)
        Me.PanelControl4.TabIndex = 4
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.xtcView)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(10, 40)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(566, 450)
        Me.PanelControl3.TabIndex = 3
        '
        'xtcView
        '
        Me.xtcView.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.xtcView.AppearancePage.Header.Options.UseFont = True
        Me.xtcView.AppearancePage.Header.Options.UseTextOptions = True
        Me.xtcView.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.xtcView.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.xtcView.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.xtcView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcView.Location = New System.Drawing.Point(0, 0)
        Me.xtcView.LookAndFeel.SkinName = "DevExpress Style"
        Me.xtcView.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.xtcView.LookAndFeel.UseDefaultLookAndFeel = False
        Me.xtcView.Name = "xtcView"
        Me.xtcView.SelectedTabPage = Me.xtpContactInformation
        Me.xtcView.Size = New System.Drawing.Size(566, 450)
        Me.xtcView.TabIndex = 1
        Me.xtcView.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpContactInformation, Me.xtpOtherInformation})
        '
        'xtpContactInformation
        '
        Me.xtpContactInformation.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.xtpContactInformation.Appearance.PageClient.Options.UseBackColor = True
        Me.xtpContactInformation.Controls.Add(Me.LabelControl1)
        Me.xtpContactInformation.Controls.Add(Me.txtNotes)
        Me.xtpContactInformation.Controls.Add(Me.txtEmail)
        Me.xtpContactInformation.Controls.Add(Me.txtFax)
        Me.xtpContactInformation.Controls.Add(Me.txtHp)
        Me.xtpContactInformation.Controls.Add(Me.txtTel2)
        Me.xtpContactInformation.Controls.Add(Me.txtTel)
        Me.xtpContactInformation.Controls.Add(Me.txtAddr4)
        Me.xtpContactInformation.Controls.Add(Me.beArea)
        Me.xtpContactInformation.Controls.Add(Me.txtAddr3)
        Me.xtpContactInformation.Controls.Add(Me.txtAddr2)
        Me.xtpContactInformation.Controls.Add(Me.txtAddr1)
        Me.xtpContactInformation.Name = "xtpContactInformation"
        Me.xtpContactInformation.Size = New System.Drawing.Size(566, 418)
        Me.xtpContactInformation.Text = "Contact Information"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(18, 355)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("RtfText", Me.BSAcCard, "Notes", True))
        Me.txtNotes.LayoutUnit = DevExpress.XtraRichEdit.DocumentLayoutUnit.Pixel
        Me.txtNotes.Location = New System.Drawing.Point(14, 374)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(360, 109)
        Me.txtNotes.TabIndex = 12
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Email", True))
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Email", True))
        Me.txtEmail.Location = New System.Drawing.Point(14, 311)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.AdvancedModeOptions.Label = "Email"
        Me.txtEmail.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtEmail.Size = New System.Drawing.Size(360, 34)
        Me.txtEmail.TabIndex = 9
        '
        'txtFax
        '
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Fax", True))
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Fax", True))
        Me.txtFax.Location = New System.Drawing.Point(204, 265)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Properties.AdvancedModeOptions.Label = "Fax #"
        Me.txtFax.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtFax.Size = New System.Drawing.Size(170, 34)
        Me.txtFax.TabIndex = 8
        '
        'txtHp
        '
        Me.txtHp.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "HandPhone", True))
        Me.txtHp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "HandPhone", True))
        Me.txtHp.Location = New System.Drawing.Point(14, 268)
        Me.txtHp.Name = "txtHp"
        Me.txtHp.Properties.AdvancedModeOptions.Label = "Mobile #"
        Me.txtHp.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtHp.Size = New System.Drawing.Size(170, 34)
        Me.txtHp.TabIndex = 7
        '
        'txtTel2
        '
        Me.txtTel2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Tel2", True))
        Me.txtTel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Tel2", True))
        Me.txtTel2.Location = New System.Drawing.Point(204, 225)
        Me.txtTel2.Name = "txtTel2"
        Me.txtTel2.Properties.AdvancedModeOptions.Label = "Phone 2 #"
        Me.txtTel2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtTel2.Size = New System.Drawing.Size(170, 34)
        Me.txtTel2.TabIndex = 6
        '
        'txtTel
        '
        Me.txtTel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Tel1", True))
        Me.txtTel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Tel1", True))
        Me.txtTel.Location = New System.Drawing.Point(14, 225)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Properties.AdvancedModeOptions.Label = "Phone #"
        Me.txtTel.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtTel.Size = New System.Drawing.Size(170, 34)
        Me.txtTel.TabIndex = 5
        '
        'txtAddr4
        '
        Me.txtAddr4.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Address4", True))
        Me.txtAddr4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Address4", True))
        Me.txtAddr4.Location = New System.Drawing.Point(14, 133)
        Me.txtAddr4.Name = "txtAddr4"
        Me.txtAddr4.Properties.AdvancedModeOptions.Label = "Address Line 4"
        Me.txtAddr4.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAddr4.Size = New System.Drawing.Size(360, 34)
        Me.txtAddr4.TabIndex = 3
        '
        'txtAddr3
        '
        Me.txtAddr3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Address3", True))
        Me.txtAddr3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Address3", True))
        Me.txtAddr3.Location = New System.Drawing.Point(14, 90)
        Me.txtAddr3.Name = "txtAddr3"
        Me.txtAddr3.Properties.AdvancedModeOptions.Label = "Address Line 3"
        Me.txtAddr3.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAddr3.Size = New System.Drawing.Size(360, 34)
        Me.txtAddr3.TabIndex = 2
        '
        'txtAddr2
        '
        Me.txtAddr2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Address2", True))
        Me.txtAddr2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Address2", True))
        Me.txtAddr2.Location = New System.Drawing.Point(14, 47)
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Properties.AdvancedModeOptions.Label = "Address Line 2"
        Me.txtAddr2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAddr2.Size = New System.Drawing.Size(360, 34)
        Me.txtAddr2.TabIndex = 1
        '
        'txtAddr1
        '
        Me.txtAddr1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Address1", True))
        Me.txtAddr1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Address1", True))
        Me.txtAddr1.Location = New System.Drawing.Point(14, 4)
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Properties.AdvancedModeOptions.Label = "Address Line 1"
        Me.txtAddr1.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAddr1.Size = New System.Drawing.Size(360, 34)
        Me.txtAddr1.TabIndex = 0
        '
        'xtpOtherInformation
        '
        Me.xtpOtherInformation.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.xtpOtherInformation.Appearance.PageClient.Options.UseBackColor = True
        Me.xtpOtherInformation.Controls.Add(Me.pnlOtherInfo)
        Me.xtpOtherInformation.Name = "xtpOtherInformation"
        Me.xtpOtherInformation.Size = New System.Drawing.Size(566, 418)
        Me.xtpOtherInformation.Text = "Other Information"
        '
        'pnlOtherInfo
        '
        Me.pnlOtherInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOtherInfo.Controls.Add(Me.deDOB)
        Me.pnlOtherInfo.Controls.Add(Me.GroupBox4)
        Me.pnlOtherInfo.Controls.Add(Me.txtMarital)
        Me.pnlOtherInfo.Controls.Add(Me.beIncome)
        Me.pnlOtherInfo.Controls.Add(Me.beOccupation)
        Me.pnlOtherInfo.Controls.Add(Me.beAcStockPriceBookMID)
        Me.pnlOtherInfo.Controls.Add(Me.beSalesPerson)
        Me.pnlOtherInfo.Controls.Add(Me.txtGender)
        Me.pnlOtherInfo.Controls.Add(Me.beRace)
        Me.pnlOtherInfo.Controls.Add(Me.beInterest)
        Me.pnlOtherInfo.Controls.Add(Me.deMarriageDate)
        Me.pnlOtherInfo.Controls.Add(Me.cbStkPrice)
        Me.pnlOtherInfo.Controls.Add(Me.beGroup)
        Me.pnlOtherInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOtherInfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlOtherInfo.Name = "pnlOtherInfo"
        Me.pnlOtherInfo.Size = New System.Drawing.Size(566, 418)
        Me.pnlOtherInfo.TabIndex = 45
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rb4)
        Me.GroupBox4.Controls.Add(Me.rb3)
        Me.GroupBox4.Controls.Add(Me.rb2)
        Me.GroupBox4.Controls.Add(Me.rb1)
        Me.GroupBox4.Controls.Add(Me.rb0)
        Me.GroupBox4.Location = New System.Drawing.Point(408, 25)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(148, 161)
        Me.GroupBox4.TabIndex = 41
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Points Collection Method"
        Me.GroupBox4.Visible = False
        '
        'rb4
        '
        Me.rb4.AutoSize = True
        Me.rb4.Location = New System.Drawing.Point(6, 125)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(70, 17)
        Me.rb4.TabIndex = 4
        Me.rb4.TabStop = True
        Me.rb4.Text = "Method 4"
        Me.rb4.UseVisualStyleBackColor = True
        '
        'rb3
        '
        Me.rb3.AutoSize = True
        Me.rb3.Location = New System.Drawing.Point(6, 99)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(70, 17)
        Me.rb3.TabIndex = 3
        Me.rb3.TabStop = True
        Me.rb3.Text = "Method 3"
        Me.rb3.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.AutoSize = True
        Me.rb2.Location = New System.Drawing.Point(6, 73)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(70, 17)
        Me.rb2.TabIndex = 2
        Me.rb2.TabStop = True
        Me.rb2.Text = "Method 2"
        Me.rb2.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.AutoSize = True
        Me.rb1.Location = New System.Drawing.Point(6, 47)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(70, 17)
        Me.rb1.TabIndex = 1
        Me.rb1.TabStop = True
        Me.rb1.Text = "Method 1"
        Me.rb1.UseVisualStyleBackColor = True
        '
        'rb0
        '
        Me.rb0.AutoSize = True
        Me.rb0.Location = New System.Drawing.Point(6, 22)
        Me.rb0.Name = "rb0"
        Me.rb0.Size = New System.Drawing.Size(66, 17)
        Me.rb0.TabIndex = 0
        Me.rb0.TabStop = True
        Me.rb0.Text = "Mehod 0"
        Me.rb0.UseVisualStyleBackColor = True
        '
        'txtMarital
        '
        Me.txtMarital.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "MaritalStatus", True))
        Me.txtMarital.Location = New System.Drawing.Point(221, 249)
        Me.txtMarital.Name = "txtMarital"
        Me.txtMarital.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("S", "Single"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M", "Married"), New DevExpress.XtraEditors.Controls.RadioGroupItem("O", "Other")})
        Me.txtMarital.Size = New System.Drawing.Size(170, 96)
        Me.txtMarital.TabIndex = 44
        '
        'beAcStockPriceBookMID
        '
        Me.beAcStockPriceBookMID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "AcStockPriceBookMID", True))
        Me.beAcStockPriceBookMID.Location = New System.Drawing.Point(221, 201)
        Me.beAcStockPriceBookMID.Name = "beAcStockPriceBookMID"
        Me.beAcStockPriceBookMID.Properties.AdvancedModeOptions.Label = "Stock Price Book"
        Me.beAcStockPriceBookMID.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.beAcStockPriceBookMID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.beAcStockPriceBookMID.Properties.ImmediatePopup = True
        Me.beAcStockPriceBookMID.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.beAcStockPriceBookMID.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.beAcStockPriceBookMID.Size = New System.Drawing.Size(170, 34)
        Me.beAcStockPriceBookMID.TabIndex = 10
        '
        'txtGender
        '
        Me.txtGender.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Gender", True))
        Me.txtGender.Location = New System.Drawing.Point(33, 251)
        Me.txtGender.Name = "txtGender"
        Me.txtGender.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("M", "Male"), New DevExpress.XtraEditors.Controls.RadioGroupItem("F", "Female")})
        Me.txtGender.Size = New System.Drawing.Size(170, 58)
        Me.txtGender.TabIndex = 9
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.rdOther)
        Me.PanelControl2.Controls.Add(Me.rdContact)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(10, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(566, 40)
        Me.PanelControl2.TabIndex = 2
        '
        'rdOther
        '
        Me.rdOther.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdOther.AutoEllipsis = True
        Me.rdOther.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdOther.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdOther.FlatAppearance.BorderSize = 0
        Me.rdOther.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdOther.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdOther.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdOther.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdOther.ImageIndex = 0
        Me.rdOther.Location = New System.Drawing.Point(95, 0)
        Me.rdOther.Name = "rdOther"
        Me.rdOther.Size = New System.Drawing.Size(95, 40)
        Me.rdOther.TabIndex = 19
        Me.rdOther.Text = "Other Information"
        Me.rdOther.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdOther.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdOther.UseVisualStyleBackColor = False
        '
        'rdContact
        '
        Me.rdContact.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdContact.AutoEllipsis = True
        Me.rdContact.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdContact.Checked = True
        Me.rdContact.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdContact.FlatAppearance.BorderSize = 0
        Me.rdContact.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdContact.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdContact.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rdContact.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdContact.ImageIndex = 0
        Me.rdContact.Location = New System.Drawing.Point(0, 0)
        Me.rdContact.Name = "rdContact"
        Me.rdContact.Size = New System.Drawing.Size(95, 40)
        Me.rdContact.TabIndex = 20
        Me.rdContact.TabStop = True
        Me.rdContact.Text = "Contact Information"
        Me.rdContact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdContact.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdContact.UseVisualStyleBackColor = False
        '
        'pnlViewLeft
        '
        Me.pnlViewLeft.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.pnlViewLeft.Appearance.Options.UseBorderColor = True
        Me.pnlViewLeft.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlViewLeft.Controls.Add(Me.chkActive)
        Me.pnlViewLeft.Controls.Add(Me.btnSmartCardReader)
        Me.pnlViewLeft.Controls.Add(Me.txtIsAllowCreditSalesForPOS)
        Me.pnlViewLeft.Controls.Add(Me.lsbReader)
        Me.pnlViewLeft.Controls.Add(Me.txtGSTCode)
        Me.pnlViewLeft.Controls.Add(Me.deExpireDate)
        Me.pnlViewLeft.Controls.Add(Me.deJoinDate)
        Me.pnlViewLeft.Controls.Add(Me.txtBusinessRegisterNumber)
        Me.pnlViewLeft.Controls.Add(Me.txtICNo)
        Me.pnlViewLeft.Controls.Add(Me.txtName1)
        Me.pnlViewLeft.Controls.Add(Me.txtName)
        Me.pnlViewLeft.Controls.Add(Me.txtMemberno)
        Me.pnlViewLeft.Controls.Add(Me.txtCode)
        Me.pnlViewLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlViewLeft.Location = New System.Drawing.Point(0, 0)
        Me.pnlViewLeft.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pnlViewLeft.Name = "pnlViewLeft"
        Me.pnlViewLeft.Size = New System.Drawing.Size(438, 490)
        Me.pnlViewLeft.TabIndex = 0
        '
        'chkActive
        '
        Me.chkActive.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Active", True))
        Me.chkActive.Location = New System.Drawing.Point(19, 285)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Properties.Caption = "Active"
        Me.chkActive.Properties.ValueChecked = "Y"
        Me.chkActive.Properties.ValueUnchecked = "N"
        Me.chkActive.Size = New System.Drawing.Size(75, 20)
        Me.chkActive.TabIndex = 11
        '
        'txtIsAllowCreditSalesForPOS
        '
        Me.txtIsAllowCreditSalesForPOS.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "IsAllowCreditSalesForPOS", True))
        Me.txtIsAllowCreditSalesForPOS.Location = New System.Drawing.Point(210, 285)
        Me.txtIsAllowCreditSalesForPOS.Name = "txtIsAllowCreditSalesForPOS"
        Me.txtIsAllowCreditSalesForPOS.Properties.Caption = "Allow Credit Sales?"
        Me.txtIsAllowCreditSalesForPOS.Properties.ValueChecked = "Y"
        Me.txtIsAllowCreditSalesForPOS.Properties.ValueUnchecked = "N"
        Me.txtIsAllowCreditSalesForPOS.Size = New System.Drawing.Size(126, 20)
        Me.txtIsAllowCreditSalesForPOS.TabIndex = 12
        '
        'txtGSTCode
        '
        Me.txtGSTCode.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "GSTCode", True))
        Me.txtGSTCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "GSTCode", True))
        Me.txtGSTCode.Location = New System.Drawing.Point(210, 143)
        Me.txtGSTCode.Name = "txtGSTCode"
        Me.txtGSTCode.Properties.AdvancedModeOptions.Label = "GST Reg Code"
        Me.txtGSTCode.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtGSTCode.Size = New System.Drawing.Size(170, 34)
        Me.txtGSTCode.TabIndex = 6
        '
        'deExpireDate
        '
        Me.deExpireDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "ExpireDate", True))
        Me.deExpireDate.EditValue = Nothing
        Me.deExpireDate.Location = New System.Drawing.Point(210, 231)
        Me.deExpireDate.Name = "deExpireDate"
        Me.deExpireDate.Properties.AdvancedModeOptions.Label = "Expire"
        Me.deExpireDate.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.deExpireDate.Properties.Appearance.Options.UseBackColor = True
        Me.deExpireDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deExpireDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deExpireDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deExpireDate.Size = New System.Drawing.Size(170, 34)
        Me.deExpireDate.TabIndex = 10
        '
        'deJoinDate
        '
        Me.deJoinDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "JoinDate", True))
        Me.deJoinDate.EditValue = Nothing
        Me.deJoinDate.Location = New System.Drawing.Point(19, 231)
        Me.deJoinDate.Name = "deJoinDate"
        Me.deJoinDate.Properties.AdvancedModeOptions.Label = "Join Date *"
        Me.deJoinDate.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.deJoinDate.Properties.Appearance.Options.UseBackColor = True
        Me.deJoinDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deJoinDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deJoinDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.deJoinDate.Size = New System.Drawing.Size(170, 34)
        Me.deJoinDate.TabIndex = 9
        '
        'txtBusinessRegisterNumber
        '
        Me.txtBusinessRegisterNumber.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "BusinessRegisterNumber", True))
        Me.txtBusinessRegisterNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "BusinessRegisterNumber", True))
        Me.txtBusinessRegisterNumber.Location = New System.Drawing.Point(210, 186)
        Me.txtBusinessRegisterNumber.Name = "txtBusinessRegisterNumber"
        Me.txtBusinessRegisterNumber.Properties.AdvancedModeOptions.Label = "BRN / ROC"
        Me.txtBusinessRegisterNumber.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBusinessRegisterNumber.Size = New System.Drawing.Size(170, 34)
        Me.txtBusinessRegisterNumber.TabIndex = 8
        '
        'txtICNo
        '
        Me.txtICNo.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "ICNo", True))
        Me.txtICNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "ICNo", True))
        Me.txtICNo.Location = New System.Drawing.Point(19, 186)
        Me.txtICNo.Name = "txtICNo"
        Me.txtICNo.Properties.AdvancedModeOptions.Label = "IC No"
        Me.txtICNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtICNo.Size = New System.Drawing.Size(170, 34)
        Me.txtICNo.TabIndex = 7
        '
        'txtName1
        '
        Me.txtName1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Name1", True))
        Me.txtName1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Name1", True))
        Me.txtName1.Location = New System.Drawing.Point(19, 143)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Properties.AdvancedModeOptions.Label = "Member No."
        Me.txtName1.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtName1.Size = New System.Drawing.Size(170, 34)
        Me.txtName1.TabIndex = 5
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "Name", True))
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "Name", True))
        Me.txtName.Location = New System.Drawing.Point(19, 100)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.AdvancedModeOptions.Label = "Name *"
        Me.txtName.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtName.Properties.Appearance.Options.UseBackColor = True
        Me.txtName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtName.Size = New System.Drawing.Size(361, 34)
        Me.txtName.TabIndex = 4
        '
        'txtMemberno
        '
        Me.txtMemberno.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.BSAcCard, "MemberNo", True))
        Me.txtMemberno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcCard, "MemberNo", True))
        Me.txtMemberno.Location = New System.Drawing.Point(210, 57)
        Me.txtMemberno.Name = "txtMemberno"
        Me.txtMemberno.Properties.AdvancedModeOptions.Label = "Member No."
        Me.txtMemberno.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtMemberno.Size = New System.Drawing.Size(170, 34)
        Me.txtMemberno.TabIndex = 3
        '
        'pnlBottom
        '
        Me.pnlBottom.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pnlBottom.Appearance.Options.UseBackColor = True
        Me.pnlBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBottom.Controls.Add(Me.btnCancel)
        Me.pnlBottom.Controls.Add(Me.btnSave)
        Me.pnlBottom.Controls.Add(Me.btnEdit)
        Me.pnlBottom.Controls.Add(Me.btnNew)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 658)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1024, 110)
        Me.pnlBottom.TabIndex = 69
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(12, 25)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(135, 62)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTip = "Cancel (Ctl + C)"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(877, 22)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(135, 62)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTip = "Save (Ctl + Enter)"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.btnEdit.Appearance.Options.UseFont = True
        Me.btnEdit.Appearance.Options.UseForeColor = True
        Me.btnEdit.ImageOptions.Image = My.Resources.Resources.edit_file_48_orange
        Me.btnEdit.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnEdit.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnEdit.Location = New System.Drawing.Point(794, 22)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnEdit.Size = New System.Drawing.Size(50, 62)
        Me.btnEdit.TabIndex = 2
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.ToolTip = "Edit (Ctl + E)"
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.btnNew.Appearance.Options.UseFont = True
        Me.btnNew.Appearance.Options.UseForeColor = True
        Me.btnNew.ImageOptions.Image = My.Resources.Resources.icons8_add_file_48_orange
        Me.btnNew.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnNew.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNew.Location = New System.Drawing.Point(717, 22)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnNew.Size = New System.Drawing.Size(50, 62)
        Me.btnNew.TabIndex = 1
        Me.btnNew.Text = "New"
        Me.btnNew.ToolTip = "New (F2)"
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnKeyboard)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 80)
        Me.pnlTop.TabIndex = 70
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
        Me.btnKeyboard.Location = New System.Drawing.Point(871, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 98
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
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 1
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(25, 22)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(146, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Member File"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel1.Controls.Add(Me.rdView)
        Me.Panel1.Controls.Add(Me.rdBrowse)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 50)
        Me.Panel1.TabIndex = 71
        '
        'rdView
        '
        Me.rdView.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdView.AutoEllipsis = True
        Me.rdView.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdView.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdView.FlatAppearance.BorderSize = 0
        Me.rdView.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdView.ForeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.rdView.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdView.ImageIndex = 0
        Me.rdView.Location = New System.Drawing.Point(95, 0)
        Me.rdView.Name = "rdView"
        Me.rdView.Size = New System.Drawing.Size(95, 50)
        Me.rdView.TabIndex = 17
        Me.rdView.Text = "View"
        Me.rdView.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdView.UseVisualStyleBackColor = False
        '
        'rdBrowse
        '
        Me.rdBrowse.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdBrowse.AutoEllipsis = True
        Me.rdBrowse.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.rdBrowse.Checked = True
        Me.rdBrowse.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdBrowse.FlatAppearance.BorderSize = 0
        Me.rdBrowse.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.rdBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdBrowse.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.rdBrowse.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdBrowse.ImageIndex = 0
        Me.rdBrowse.Location = New System.Drawing.Point(0, 0)
        Me.rdBrowse.Name = "rdBrowse"
        Me.rdBrowse.Size = New System.Drawing.Size(95, 50)
        Me.rdBrowse.TabIndex = 18
        Me.rdBrowse.TabStop = True
        Me.rdBrowse.Text = "Browse"
        Me.rdBrowse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdBrowse.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.rdBrowse.UseVisualStyleBackColor = False
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.xtcMain)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 130)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1024, 528)
        Me.PanelControl1.TabIndex = 72
        '
        'frmCardFile
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmCardFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Card File"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgCardFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridMainView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsAllowCreditSalesForPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beArea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel4.ResumeLayout(False)
        CType(Me.cbStkPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beInterest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beSalesPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDOB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beIncome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beOccupation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beRace.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deMarriageDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deMarriageDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcDefAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcMain.ResumeLayout(False)
        Me.xtpBrowse.ResumeLayout(False)
        Me.xtpView.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.xtcView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcView.ResumeLayout(False)
        Me.xtpContactInformation.ResumeLayout(False)
        Me.xtpContactInformation.PerformLayout()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTel2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtpOtherInformation.ResumeLayout(False)
        CType(Me.pnlOtherInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOtherInfo.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.txtMarital.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.beAcStockPriceBookMID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.pnlViewLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlViewLeft.ResumeLayout(False)
        CType(Me.chkActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIsAllowCreditSalesForPOS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGSTCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deExpireDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deExpireDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deJoinDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deJoinDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBusinessRegisterNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtICNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemberno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
