<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankInRecon
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBankInRecon))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlBankInReconChild = New DevExpress.XtraEditors.PanelControl()
        Me.dgReconChild = New DevExpress.XtraGrid.GridControl()
        Me.AcPOSCashBankInDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLooseChangeAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnCloseReconcilation = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNewReconcilation = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSalesDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblDateM = New DevExpress.XtraEditors.LabelControl()
        Me.pnlBankInReconMain = New DevExpress.XtraEditors.PanelControl()
        Me.dgReconMain = New DevExpress.XtraGrid.GridControl()
        Me.AcPOSCashBankInMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gvSearch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBusinessDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcLocationID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcTerminalID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcPersonalID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashAmountUpdateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashAmountUpdateDateTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClosedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCashAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalBankInAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalPettyCashAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalOtherAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalLooseChangeAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalReconAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOutstandingAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcPersonalIDClosedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pnlReconMainTop = New DevExpress.XtraEditors.PanelControl()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dtDateFilterStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblOffline = New DevExpress.XtraEditors.LabelControl()
        Me.lblConnected = New DevExpress.XtraEditors.LabelControl()
        Me.lblOfflineText = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateFilter = New DevExpress.XtraEditors.DateEdit()
        Me.AcPOSCashBankInMTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcPOSCashBankInMTableAdapter()
        Me.AcPOSCashBankInDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcPOSCashBankInDTableAdapter()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlDownloadRecords = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCreateRecords = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHideDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1.SuspendLayout()
        CType(Me.pnlBankInReconChild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBankInReconChild.SuspendLayout()
        CType(Me.dgReconChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcPOSCashBankInDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBankInReconMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBankInReconMain.SuspendLayout()
        CType(Me.dgReconMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcPOSCashBankInMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlReconMainTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReconMainTop.SuspendLayout()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateFilterStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateFilterStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateFilter.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDownloadRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDownloadRecords.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 80)
        Me.Panel1.TabIndex = 14
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = CType(11, DevExpress.XtraEditors.ImageAlignToText)
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(8, 3, 8, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 25
        Me.btnClose.ToolTip = "Cancel (Esc)"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(14, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(387, 47)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Bank In Reconciliation"
        '
        'pnlBankInReconChild
        '
        Me.pnlBankInReconChild.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlBankInReconChild.Appearance.Options.UseBackColor = True
        Me.pnlBankInReconChild.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBankInReconChild.Controls.Add(Me.dgReconChild)
        Me.pnlBankInReconChild.Controls.Add(Me.btnCloseReconcilation)
        Me.pnlBankInReconChild.Controls.Add(Me.btnNewReconcilation)
        Me.pnlBankInReconChild.Controls.Add(Me.lblSalesDate)
        Me.pnlBankInReconChild.Controls.Add(Me.lblDateM)
        Me.pnlBankInReconChild.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBankInReconChild.Location = New System.Drawing.Point(0, 436)
        Me.pnlBankInReconChild.Name = "pnlBankInReconChild"
        Me.pnlBankInReconChild.Size = New System.Drawing.Size(1024, 332)
        Me.pnlBankInReconChild.TabIndex = 15
        '
        'dgReconChild
        '
        Me.dgReconChild.DataSource = Me.AcPOSCashBankInDBindingSource
        Me.dgReconChild.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgReconChild.EmbeddedNavigator.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.dgReconChild.EmbeddedNavigator.Appearance.Options.UseBackColor = True
        Me.dgReconChild.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgReconChild.Location = New System.Drawing.Point(0, 83)
        Me.dgReconChild.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.dgReconChild.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dgReconChild.MainView = Me.GridView1
        Me.dgReconChild.Name = "dgReconChild"
        Me.dgReconChild.Size = New System.Drawing.Size(1024, 249)
        Me.dgReconChild.TabIndex = 26
        Me.dgReconChild.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'AcPOSCashBankInDBindingSource
        '
        Me.AcPOSCashBankInDBindingSource.DataMember = "AcPOSCashBankInD"
        Me.AcPOSCashBankInDBindingSource.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.FixedLine.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.GridView1.Appearance.FixedLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FixedLine.Options.UseBorderColor = True
        Me.GridView1.Appearance.FixedLine.Options.UseFont = True
        Me.GridView1.Appearance.FixedLine.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupFooter.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.colLooseChangeAmount})
        Me.GridView1.DetailHeight = 450
        Me.GridView1.GridControl = Me.dgReconChild
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsFind.FindPanelLocation = CType(1, DevExpress.XtraGrid.Views.Grid.GridFindPanelLocation)
        Me.GridView1.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.PaintStyleName = "Web"
        Me.GridView1.RowHeight = 50
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn1, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Bank In Date"
        Me.GridColumn1.FieldName = "ActionDate"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 142
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Bank In Amount"
        Me.GridColumn2.FieldName = "BankInAmount"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Bank In Remark"
        Me.GridColumn3.FieldName = "BankInRemark"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "Petty Cash Amount"
        Me.GridColumn4.FieldName = "PettyCashAmount"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Petty Cash Remark"
        Me.GridColumn5.FieldName = "PettyCashRemark"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "Miscellaneous Amount"
        Me.GridColumn6.FieldName = "OtherAmount"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Miscellaneous Remark"
        Me.GridColumn7.FieldName = "OtherRemark"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 146
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "User"
        Me.GridColumn8.FieldName = "AcPersonalID"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        '
        'colLooseChangeAmount
        '
        Me.colLooseChangeAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colLooseChangeAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLooseChangeAmount.Caption = "Loose Amount"
        Me.colLooseChangeAmount.FieldName = "LooseChangeAmount"
        Me.colLooseChangeAmount.Name = "colLooseChangeAmount"
        Me.colLooseChangeAmount.Visible = True
        Me.colLooseChangeAmount.VisibleIndex = 7
        Me.colLooseChangeAmount.Width = 103
        '
        'btnCloseReconcilation
        '
        Me.btnCloseReconcilation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseReconcilation.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseReconcilation.Appearance.Options.UseFont = True
        Me.btnCloseReconcilation.Location = New System.Drawing.Point(910, 12)
        Me.btnCloseReconcilation.Name = "btnCloseReconcilation"
        Me.btnCloseReconcilation.Size = New System.Drawing.Size(102, 55)
        Me.btnCloseReconcilation.TabIndex = 4
        Me.btnCloseReconcilation.Text = "POST"
        Me.btnCloseReconcilation.Visible = False
        '
        'btnNewReconcilation
        '
        Me.btnNewReconcilation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewReconcilation.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnNewReconcilation.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewReconcilation.Appearance.Options.UseBackColor = True
        Me.btnNewReconcilation.Appearance.Options.UseFont = True
        Me.btnNewReconcilation.Location = New System.Drawing.Point(732, 12)
        Me.btnNewReconcilation.Name = "btnNewReconcilation"
        Me.btnNewReconcilation.Size = New System.Drawing.Size(138, 56)
        Me.btnNewReconcilation.TabIndex = 3
        Me.btnNewReconcilation.Text = "New Reconcilation"
        Me.btnNewReconcilation.Visible = False
        '
        'lblSalesDate
        '
        Me.lblSalesDate.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesDate.Appearance.Options.UseFont = True
        Me.lblSalesDate.Location = New System.Drawing.Point(140, 25)
        Me.lblSalesDate.Name = "lblSalesDate"
        Me.lblSalesDate.Size = New System.Drawing.Size(6, 22)
        Me.lblSalesDate.TabIndex = 2
        Me.lblSalesDate.Text = "-"
        '
        'lblDateM
        '
        Me.lblDateM.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateM.Appearance.Options.UseFont = True
        Me.lblDateM.Location = New System.Drawing.Point(21, 25)
        Me.lblDateM.Name = "lblDateM"
        Me.lblDateM.Size = New System.Drawing.Size(110, 22)
        Me.lblDateM.TabIndex = 1
        Me.lblDateM.Text = "Sales Date :"
        '
        'pnlBankInReconMain
        '
        Me.pnlBankInReconMain.Controls.Add(Me.dgReconMain)
        Me.pnlBankInReconMain.Controls.Add(Me.pnlReconMainTop)
        Me.pnlBankInReconMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBankInReconMain.Location = New System.Drawing.Point(0, 80)
        Me.pnlBankInReconMain.Name = "pnlBankInReconMain"
        Me.pnlBankInReconMain.Size = New System.Drawing.Size(1024, 356)
        Me.pnlBankInReconMain.TabIndex = 16
        '
        'dgReconMain
        '
        Me.dgReconMain.DataSource = Me.AcPOSCashBankInMBindingSource
        Me.dgReconMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgReconMain.EmbeddedNavigator.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.dgReconMain.EmbeddedNavigator.Appearance.Options.UseBackColor = True
        Me.dgReconMain.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgReconMain.Location = New System.Drawing.Point(2, 81)
        Me.dgReconMain.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.dgReconMain.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dgReconMain.MainView = Me.gvSearch
        Me.dgReconMain.Name = "dgReconMain"
        Me.dgReconMain.Size = New System.Drawing.Size(1020, 273)
        Me.dgReconMain.TabIndex = 25
        Me.dgReconMain.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSearch})
        '
        'AcPOSCashBankInMBindingSource
        '
        Me.AcPOSCashBankInMBindingSource.DataMember = "AcPOSCashBankInM"
        Me.AcPOSCashBankInMBindingSource.DataSource = Me.FNBDataSet
        '
        'gvSearch
        '
        Me.gvSearch.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.Empty.Options.UseBackColor = True
        Me.gvSearch.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvSearch.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.FixedLine.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.FixedLine.BorderColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.FixedLine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSearch.Appearance.FixedLine.ForeColor = System.Drawing.SystemColors.WindowText
        Me.gvSearch.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvSearch.Appearance.FixedLine.Options.UseBorderColor = True
        Me.gvSearch.Appearance.FixedLine.Options.UseFont = True
        Me.gvSearch.Appearance.FixedLine.Options.UseForeColor = True
        Me.gvSearch.Appearance.FocusedCell.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvSearch.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSearch.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvSearch.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.FocusedRow.Options.UseFont = True
        Me.gvSearch.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvSearch.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvSearch.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.GroupFooter.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSearch.Appearance.GroupFooter.Options.UseFont = True
        Me.gvSearch.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvSearch.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSearch.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.GroupRow.Options.UseFont = True
        Me.gvSearch.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvSearch.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSearch.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvSearch.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvSearch.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvSearch.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvSearch.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvSearch.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvSearch.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvSearch.Appearance.Row.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSearch.Appearance.Row.Options.UseBackColor = True
        Me.gvSearch.Appearance.Row.Options.UseFont = True
        Me.gvSearch.Appearance.SelectedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvSearch.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSearch.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvSearch.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvSearch.Appearance.SelectedRow.Options.UseFont = True
        Me.gvSearch.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvSearch.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvSearch.Appearance.VertLine.Options.UseBackColor = True
        Me.gvSearch.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colBusinessDate, Me.colAcLocationID, Me.colAcTerminalID, Me.colAcPersonalID, Me.colCashAmountUpdateDate, Me.colCashAmountUpdateDateTime, Me.colStatus, Me.colClosedDate, Me.colCashAmount, Me.colTotalBankInAmount, Me.colTotalPettyCashAmount, Me.colTotalOtherAmount, Me.colTotalLooseChangeAmount, Me.colTotalReconAmount, Me.colOutstandingAmount, Me.colCreateBy, Me.colEditBy, Me.colCreateDate, Me.colEditDate, Me.colAcPersonalIDClosedBy})
        Me.gvSearch.DetailHeight = 450
        Me.gvSearch.GridControl = Me.dgReconMain
        Me.gvSearch.Name = "gvSearch"
        Me.gvSearch.OptionsBehavior.Editable = False
        Me.gvSearch.OptionsBehavior.ReadOnly = True
        Me.gvSearch.OptionsCustomization.AllowFilter = False
        Me.gvSearch.OptionsCustomization.AllowSort = False
        Me.gvSearch.OptionsFind.FindPanelLocation = CType(1, DevExpress.XtraGrid.Views.Grid.GridFindPanelLocation)
        Me.gvSearch.OptionsView.ColumnHeaderAutoHeight = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSearch.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvSearch.OptionsView.ShowGroupPanel = False
        Me.gvSearch.OptionsView.ShowIndicator = False
        Me.gvSearch.PaintStyleName = "Web"
        Me.gvSearch.RowHeight = 50
        Me.gvSearch.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colBusinessDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.Visible = True
        Me.colDocumentNo.VisibleIndex = 0
        Me.colDocumentNo.Width = 194
        '
        'colBusinessDate
        '
        Me.colBusinessDate.FieldName = "BusinessDate"
        Me.colBusinessDate.Name = "colBusinessDate"
        Me.colBusinessDate.Visible = True
        Me.colBusinessDate.VisibleIndex = 1
        Me.colBusinessDate.Width = 129
        '
        'colAcLocationID
        '
        Me.colAcLocationID.Caption = "Location ID"
        Me.colAcLocationID.FieldName = "AcLocationID"
        Me.colAcLocationID.Name = "colAcLocationID"
        Me.colAcLocationID.Visible = True
        Me.colAcLocationID.VisibleIndex = 2
        Me.colAcLocationID.Width = 80
        '
        'colAcTerminalID
        '
        Me.colAcTerminalID.Caption = "Terminal ID"
        Me.colAcTerminalID.FieldName = "AcTerminalID"
        Me.colAcTerminalID.Name = "colAcTerminalID"
        '
        'colAcPersonalID
        '
        Me.colAcPersonalID.Caption = "User"
        Me.colAcPersonalID.FieldName = "AcPersonalID"
        Me.colAcPersonalID.Name = "colAcPersonalID"
        '
        'colCashAmountUpdateDate
        '
        Me.colCashAmountUpdateDate.FieldName = "CashAmountUpdateDate"
        Me.colCashAmountUpdateDate.Name = "colCashAmountUpdateDate"
        '
        'colCashAmountUpdateDateTime
        '
        Me.colCashAmountUpdateDateTime.FieldName = "CashAmountUpdateDateTime"
        Me.colCashAmountUpdateDateTime.Name = "colCashAmountUpdateDateTime"
        '
        'colStatus
        '
        Me.colStatus.Caption = "Status"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 6
        Me.colStatus.Width = 100
        '
        'colClosedDate
        '
        Me.colClosedDate.FieldName = "ClosedDate"
        Me.colClosedDate.Name = "colClosedDate"
        Me.colClosedDate.Visible = True
        Me.colClosedDate.VisibleIndex = 7
        Me.colClosedDate.Width = 158
        '
        'colCashAmount
        '
        Me.colCashAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colCashAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colCashAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCashAmount.Caption = "Total Cash Collected"
        Me.colCashAmount.FieldName = "CashAmount"
        Me.colCashAmount.Name = "colCashAmount"
        Me.colCashAmount.Visible = True
        Me.colCashAmount.VisibleIndex = 3
        Me.colCashAmount.Width = 119
        '
        'colTotalBankInAmount
        '
        Me.colTotalBankInAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalBankInAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalBankInAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotalBankInAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalBankInAmount.FieldName = "TotalBankInAmount"
        Me.colTotalBankInAmount.Name = "colTotalBankInAmount"
        '
        'colTotalPettyCashAmount
        '
        Me.colTotalPettyCashAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalPettyCashAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalPettyCashAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotalPettyCashAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalPettyCashAmount.FieldName = "TotalPettyCashAmount"
        Me.colTotalPettyCashAmount.Name = "colTotalPettyCashAmount"
        '
        'colTotalOtherAmount
        '
        Me.colTotalOtherAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalOtherAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalOtherAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotalOtherAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalOtherAmount.FieldName = "TotalOtherAmount"
        Me.colTotalOtherAmount.Name = "colTotalOtherAmount"
        '
        'colTotalLooseChangeAmount
        '
        Me.colTotalLooseChangeAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalLooseChangeAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalLooseChangeAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotalLooseChangeAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalLooseChangeAmount.FieldName = "TotalLooseChangeAmount"
        Me.colTotalLooseChangeAmount.Name = "colTotalLooseChangeAmount"
        '
        'colTotalReconAmount
        '
        Me.colTotalReconAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colTotalReconAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalReconAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colTotalReconAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTotalReconAmount.FieldName = "TotalReconAmount"
        Me.colTotalReconAmount.Name = "colTotalReconAmount"
        Me.colTotalReconAmount.Visible = True
        Me.colTotalReconAmount.VisibleIndex = 4
        Me.colTotalReconAmount.Width = 119
        '
        'colOutstandingAmount
        '
        Me.colOutstandingAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colOutstandingAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOutstandingAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colOutstandingAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOutstandingAmount.Caption = "Difference"
        Me.colOutstandingAmount.FieldName = "OutstandingAmount"
        Me.colOutstandingAmount.Name = "colOutstandingAmount"
        Me.colOutstandingAmount.Visible = True
        Me.colOutstandingAmount.VisibleIndex = 5
        Me.colOutstandingAmount.Width = 119
        '
        'colCreateBy
        '
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        '
        'colEditBy
        '
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.Name = "colEditBy"
        '
        'colCreateDate
        '
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        '
        'colEditDate
        '
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.Name = "colEditDate"
        '
        'colAcPersonalIDClosedBy
        '
        Me.colAcPersonalIDClosedBy.Caption = "Closed By"
        Me.colAcPersonalIDClosedBy.FieldName = "AcPersonalIDClosedBy"
        Me.colAcPersonalIDClosedBy.Name = "colAcPersonalIDClosedBy"
        '
        'pnlReconMainTop
        '
        Me.pnlReconMainTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlReconMainTop.Appearance.Options.UseBackColor = True
        Me.pnlReconMainTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlReconMainTop.Controls.Add(Me.cboStatus)
        Me.pnlReconMainTop.Controls.Add(Me.dtDateFilterStart)
        Me.pnlReconMainTop.Controls.Add(Me.lblOffline)
        Me.pnlReconMainTop.Controls.Add(Me.lblConnected)
        Me.pnlReconMainTop.Controls.Add(Me.lblOfflineText)
        Me.pnlReconMainTop.Controls.Add(Me.LabelControl1)
        Me.pnlReconMainTop.Controls.Add(Me.dtDateFilter)
        Me.pnlReconMainTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlReconMainTop.Location = New System.Drawing.Point(2, 2)
        Me.pnlReconMainTop.Name = "pnlReconMainTop"
        Me.pnlReconMainTop.Size = New System.Drawing.Size(1020, 79)
        Me.pnlReconMainTop.TabIndex = 26
        '
        'cboStatus
        '
        Me.cboStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboStatus.EditValue = "All"
        Me.cboStatus.Location = New System.Drawing.Point(834, 12)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.AdvancedModeOptions.Label = "Status"
        Me.cboStatus.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.cboStatus.Properties.Appearance.Options.UseFont = True
        Me.cboStatus.Properties.AutoHeight = False
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New Object() {"All", "Open", "Closed"})
        Me.cboStatus.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStatus.Size = New System.Drawing.Size(180, 54)
        Me.cboStatus.TabIndex = 12
        '
        'dtDateFilterStart
        '
        Me.dtDateFilterStart.EditValue = Nothing
        Me.dtDateFilterStart.Location = New System.Drawing.Point(4, 13)
        Me.dtDateFilterStart.Name = "dtDateFilterStart"
        Me.dtDateFilterStart.Properties.AdvancedModeOptions.Label = "Date Start"
        Me.dtDateFilterStart.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateFilterStart.Properties.Appearance.Options.UseFont = True
        Me.dtDateFilterStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateFilterStart.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtDateFilterStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateFilterStart.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateFilterStart.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtDateFilterStart.Properties.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.dtDateFilterStart.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtDateFilterStart.Properties.EditFormat.FormatString = "dd-MM-yyyy"
        Me.dtDateFilterStart.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtDateFilterStart.Properties.MaskSettings.Set("mask", "dd-MM-yyyy")
        Me.dtDateFilterStart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dtDateFilterStart.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtDateFilterStart.Size = New System.Drawing.Size(219, 54)
        Me.dtDateFilterStart.TabIndex = 10
        '
        'lblOffline
        '
        Me.lblOffline.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOffline.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOffline.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblOffline.Appearance.Options.UseFont = True
        Me.lblOffline.Appearance.Options.UseForeColor = True
        Me.lblOffline.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblOffline.Location = New System.Drawing.Point(574, 51)
        Me.lblOffline.Name = "lblOffline"
        Me.lblOffline.Size = New System.Drawing.Size(243, 25)
        Me.lblOffline.TabIndex = 9
        Me.lblOffline.Text = "Connected Terminal : "
        Me.lblOffline.Visible = False
        '
        'lblConnected
        '
        Me.lblConnected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblConnected.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConnected.Appearance.Options.UseFont = True
        Me.lblConnected.Appearance.Options.UseTextOptions = True
        Me.lblConnected.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblConnected.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblConnected.Location = New System.Drawing.Point(574, 3)
        Me.lblConnected.Name = "lblConnected"
        Me.lblConnected.Size = New System.Drawing.Size(243, 42)
        Me.lblConnected.TabIndex = 8
        Me.lblConnected.Text = "Connected Terminal : "
        Me.lblConnected.Visible = False
        '
        'lblOfflineText
        '
        Me.lblOfflineText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOfflineText.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfflineText.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblOfflineText.Appearance.Options.UseFont = True
        Me.lblOfflineText.Appearance.Options.UseForeColor = True
        Me.lblOfflineText.Location = New System.Drawing.Point(454, 55)
        Me.lblOfflineText.Name = "lblOfflineText"
        Me.lblOfflineText.Size = New System.Drawing.Size(116, 18)
        Me.lblOfflineText.TabIndex = 7
        Me.lblOfflineText.Text = "Offline Terminal :"
        Me.lblOfflineText.Visible = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(454, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(104, 14)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "Connected Terminal : "
        Me.LabelControl1.Visible = False
        '
        'dtDateFilter
        '
        Me.dtDateFilter.EditValue = Nothing
        Me.dtDateFilter.Location = New System.Drawing.Point(229, 12)
        Me.dtDateFilter.Name = "dtDateFilter"
        Me.dtDateFilter.Properties.AdvancedModeOptions.Label = "Date End"
        Me.dtDateFilter.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateFilter.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtDateFilter.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateFilter.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateFilter.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtDateFilter.Properties.DisplayFormat.FormatString = "dd-MM-yyyy"
        Me.dtDateFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtDateFilter.Properties.EditFormat.FormatString = "dd-MM-yyyy"
        Me.dtDateFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtDateFilter.Properties.MaskSettings.Set("mask", "dd-MM-yyyy")
        Me.dtDateFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dtDateFilter.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtDateFilter.Size = New System.Drawing.Size(219, 54)
        Me.dtDateFilter.TabIndex = 0
        '
        'AcPOSCashBankInMTableAdapter
        '
        Me.AcPOSCashBankInMTableAdapter.ClearBeforeFill = True
        '
        'AcPOSCashBankInDTableAdapter
        '
        Me.AcPOSCashBankInDTableAdapter.ClearBeforeFill = True
        '
        'PanelControl1
        '
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(200, 100)
        Me.PanelControl1.TabIndex = 0
        '
        'pnlDownloadRecords
        '
        Me.pnlDownloadRecords.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlDownloadRecords.Appearance.Options.UseBackColor = True
        Me.pnlDownloadRecords.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDownloadRecords.Controls.Add(Me.LabelControl3)
        Me.pnlDownloadRecords.Controls.Add(Me.btnCreateRecords)
        Me.pnlDownloadRecords.Controls.Add(Me.btnHideDownload)
        Me.pnlDownloadRecords.Controls.Add(Me.btnDownload)
        Me.pnlDownloadRecords.Controls.Add(Me.LabelControl2)
        Me.pnlDownloadRecords.Location = New System.Drawing.Point(-451, 308)
        Me.pnlDownloadRecords.Name = "pnlDownloadRecords"
        Me.pnlDownloadRecords.Size = New System.Drawing.Size(386, 194)
        Me.pnlDownloadRecords.TabIndex = 17
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(225, 178)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl3.TabIndex = 1002
        Me.LabelControl3.Text = "*For New Setup Click This"
        '
        'btnCreateRecords
        '
        Me.btnCreateRecords.Location = New System.Drawing.Point(207, 111)
        Me.btnCreateRecords.Name = "btnCreateRecords"
        Me.btnCreateRecords.Size = New System.Drawing.Size(162, 64)
        Me.btnCreateRecords.TabIndex = 1001
        Me.btnCreateRecords.Text = "Create Records"
        '
        'btnHideDownload
        '
        Me.btnHideDownload.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.btnHideDownload.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHideDownload.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnHideDownload.Appearance.Options.UseBackColor = True
        Me.btnHideDownload.Appearance.Options.UseFont = True
        Me.btnHideDownload.Appearance.Options.UseForeColor = True
        Me.btnHideDownload.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnHideDownload.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnHideDownload.ImageOptions.Image = CType(resources.GetObject("btnHideDownload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHideDownload.ImageOptions.ImageToTextAlignment = CType(11, DevExpress.XtraEditors.ImageAlignToText)
        Me.btnHideDownload.Location = New System.Drawing.Point(0, 0)
        Me.btnHideDownload.Name = "btnHideDownload"
        Me.btnHideDownload.Size = New System.Drawing.Size(386, 46)
        Me.btnHideDownload.TabIndex = 1000
        Me.btnHideDownload.ToolTip = "Close (Esc)"
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(16, 111)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(170, 64)
        Me.btnDownload.TabIndex = 1
        Me.btnDownload.Text = "Download"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(105, 68)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(192, 15)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Download Recrods From Backend"
        '
        'frmBankInRecon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlDownloadRecords)
        Me.Controls.Add(Me.pnlBankInReconMain)
        Me.Controls.Add(Me.pnlBankInReconChild)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmBankInRecon"
        Me.ShowInTaskbar = False
        Me.Text = "frmBankInRecon"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pnlBankInReconChild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBankInReconChild.ResumeLayout(False)
        Me.pnlBankInReconChild.PerformLayout()
        CType(Me.dgReconChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcPOSCashBankInDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBankInReconMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBankInReconMain.ResumeLayout(False)
        CType(Me.dgReconMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcPOSCashBankInMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlReconMainTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReconMainTop.ResumeLayout(False)
        Me.pnlReconMainTop.PerformLayout()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateFilterStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateFilterStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateFilter.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDownloadRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDownloadRecords.ResumeLayout(False)
        Me.pnlDownloadRecords.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlBankInReconChild As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlBankInReconMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCloseReconcilation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNewReconcilation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSalesDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDateM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgReconChild As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dgReconMain As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSearch As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pnlReconMainTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtDateFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents AcPOSCashBankInMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcPOSCashBankInMTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcPOSCashBankInMTableAdapter
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusinessDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcLocationID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcTerminalID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcPersonalID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCashAmountUpdateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCashAmountUpdateDateTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClosedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCashAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalBankInAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalPettyCashAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalOtherAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalLooseChangeAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalReconAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOutstandingAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcPersonalIDClosedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AcPOSCashBankInDTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcPOSCashBankInDTableAdapter
    Friend WithEvents AcPOSCashBankInDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colLooseChangeAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblOffline As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblConnected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOfflineText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlDownloadRecords As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHideDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreateRecords As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtDateFilterStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
End Class
