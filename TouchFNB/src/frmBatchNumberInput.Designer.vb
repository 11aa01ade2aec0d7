<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchNumberInput
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatchNumberInput))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnOK = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.gcSelectBatchNumber = New DevExpress.XtraEditors.GroupControl()
        Me.txtBatchNumberInput = New DevExpress.XtraEditors.ButtonEdit()
        Me.gcBatch = New DevExpress.XtraGrid.GridControl()
        Me.BsAcCSDBatch = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsBatch = New System.Data.DataSet()
        Me.BatchNumber = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockUOMID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockBatchNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemRemark1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemRemark2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBatchID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btndel = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.AcCSDBatchTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDBatchTableAdapter()
        Me.gcBatchNotFound = New DevExpress.XtraEditors.GroupControl()
        Me.btnGeneralBatch = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlRight = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCount = New DevExpress.XtraEditors.TextEdit()
        Me.gcBatchInfo = New DevExpress.XtraEditors.GroupControl()
        Me.btnAddToList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNumpad = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPositive = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNegative = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRemainingBalance = New DevExpress.XtraEditors.LabelControl()
        Me.txtQuantitySelect = New DevExpress.XtraEditors.TextEdit()
        Me.txtBatchNumber = New DevExpress.XtraEditors.TextEdit()
        Me.txtStockID = New DevExpress.XtraEditors.TextEdit()
        Me.txtStockuom = New DevExpress.XtraEditors.TextEdit()
        Me.txtQuantity = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.gcSelectBatchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSelectBatchNumber.SuspendLayout()
        CType(Me.txtBatchNumberInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BsAcCSDBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BatchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btndel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBatchNotFound, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBatchNotFound.SuspendLayout()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.txtCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcBatchInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcBatchInfo.SuspendLayout()
        CType(Me.txtQuantitySelect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStockID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStockuom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(961, 97)
        Me.Panel1.TabIndex = 13
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKeyboard, Me.btnOK, Me.btnCancel})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(878, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(83, 97)
        Me.ToolStrip2.TabIndex = 13
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.AutoSize = False
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(80, 80)
        Me.btnKeyboard.Text = "&Keyboard"
        Me.btnKeyboard.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        Me.btnKeyboard.Visible = False
        '
        'btnOK
        '
        Me.btnOK.AutoSize = False
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnOK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 80)
        Me.btnOK.Text = "&OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOK.ToolTipText = "OK (Enter)"
        Me.btnOK.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.AutoSize = False
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 80)
        Me.btnCancel.Text = "Close"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancel.ToolTipText = "Cancel (Esc)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(16, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(342, 39)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Batch Number Input"
        '
        'gcSelectBatchNumber
        '
        Me.gcSelectBatchNumber.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.gcSelectBatchNumber.Appearance.Options.UseBackColor = True
        Me.gcSelectBatchNumber.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcSelectBatchNumber.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.gcSelectBatchNumber.AppearanceCaption.Options.UseFont = True
        Me.gcSelectBatchNumber.AppearanceCaption.Options.UseForeColor = True
        Me.gcSelectBatchNumber.Controls.Add(Me.txtBatchNumberInput)
        Me.gcSelectBatchNumber.Location = New System.Drawing.Point(7, 156)
        Me.gcSelectBatchNumber.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcSelectBatchNumber.LookAndFeel.UseWindowsXPTheme = True
        Me.gcSelectBatchNumber.Name = "gcSelectBatchNumber"
        Me.gcSelectBatchNumber.Size = New System.Drawing.Size(330, 112)
        Me.gcSelectBatchNumber.TabIndex = 31
        Me.gcSelectBatchNumber.Text = " Select Batch Number"
        '
        'txtBatchNumberInput
        '
        Me.txtBatchNumberInput.Location = New System.Drawing.Point(16, 53)
        Me.txtBatchNumberInput.Name = "txtBatchNumberInput"
        Me.txtBatchNumberInput.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchNumberInput.Properties.Appearance.Options.UseFont = True
        Me.txtBatchNumberInput.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.txtBatchNumberInput.Properties.ContextImageOptions.Image = CType(resources.GetObject("txtBatchNumberInput.Properties.ContextImageOptions.Image"), System.Drawing.Image)
        Me.txtBatchNumberInput.Properties.MaxLength = 40
        Me.txtBatchNumberInput.Size = New System.Drawing.Size(307, 36)
        Me.txtBatchNumberInput.TabIndex = 28
        '
        'gcBatch
        '
        Me.gcBatch.DataSource = Me.BsAcCSDBatch
        Me.gcBatch.Dock = System.Windows.Forms.DockStyle.Top
        Me.gcBatch.Location = New System.Drawing.Point(5, 5)
        Me.gcBatch.MainView = Me.GridView1
        Me.gcBatch.Name = "gcBatch"
        Me.gcBatch.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btndel})
        Me.gcBatch.Size = New System.Drawing.Size(381, 459)
        Me.gcBatch.TabIndex = 32
        Me.gcBatch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'BsAcCSDBatch
        '
        Me.BsAcCSDBatch.DataMember = "BatchNumber"
        Me.BsAcCSDBatch.DataSource = Me.dsBatch
        '
        'dsBatch
        '
        Me.dsBatch.DataSetName = "NewDataSet"
        Me.dsBatch.Tables.AddRange(New System.Data.DataTable() {Me.BatchNumber})
        '
        'BatchNumber
        '
        Me.BatchNumber.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15})
        Me.BatchNumber.TableName = "BatchNumber"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "Batch ID"
        Me.DataColumn1.ColumnName = "BatchID"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Document Number"
        Me.DataColumn2.ColumnName = "DocumentNo"
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Item No"
        Me.DataColumn3.ColumnName = "ItemNo"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Display Seq"
        Me.DataColumn4.ColumnName = "ItemDisplaySeq"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "Stock ID"
        Me.DataColumn5.ColumnName = "AcStockID"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "UOM ID"
        Me.DataColumn6.ColumnName = "AcStockUOMID"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Batch Number"
        Me.DataColumn7.ColumnName = "StockBatchNumber"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Quantity"
        Me.DataColumn8.ColumnName = "ItemQuantity"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Remark 1"
        Me.DataColumn9.ColumnName = "ItemRemark1"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Remark 2"
        Me.DataColumn10.ColumnName = "ItemRemark2"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "Create By"
        Me.DataColumn11.ColumnName = "CreateBy"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "Create Date"
        Me.DataColumn12.ColumnName = "CreateDate"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "Edit By"
        Me.DataColumn13.ColumnName = "EditBy"
        '
        'DataColumn14
        '
        Me.DataColumn14.Caption = "Edit Date"
        Me.DataColumn14.ColumnName = "EditDate"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "Stamp"
        Me.DataColumn15.DataType = GetType(Integer)
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colItemNo, Me.colAcStockID, Me.colAcStockUOMID, Me.colStockBatchNumber, Me.colItemQuantity, Me.colItemRemark1, Me.colItemRemark2, Me.colBatchID, Me.coldel})
        Me.GridView1.GridControl = Me.gcBatch
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.OptionsColumn.AllowEdit = False
        '
        'colItemNo
        '
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.Name = "colItemNo"
        Me.colItemNo.OptionsColumn.AllowEdit = False
        '
        'colAcStockID
        '
        Me.colAcStockID.FieldName = "AcStockID"
        Me.colAcStockID.Name = "colAcStockID"
        Me.colAcStockID.OptionsColumn.AllowEdit = False
        '
        'colAcStockUOMID
        '
        Me.colAcStockUOMID.FieldName = "AcStockUOMID"
        Me.colAcStockUOMID.Name = "colAcStockUOMID"
        Me.colAcStockUOMID.OptionsColumn.AllowEdit = False
        '
        'colStockBatchNumber
        '
        Me.colStockBatchNumber.FieldName = "StockBatchNumber"
        Me.colStockBatchNumber.Name = "colStockBatchNumber"
        Me.colStockBatchNumber.OptionsColumn.AllowEdit = False
        Me.colStockBatchNumber.Visible = True
        Me.colStockBatchNumber.VisibleIndex = 0
        '
        'colItemQuantity
        '
        Me.colItemQuantity.AppearanceCell.Options.UseTextOptions = True
        Me.colItemQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemQuantity.FieldName = "ItemQuantity"
        Me.colItemQuantity.Name = "colItemQuantity"
        Me.colItemQuantity.OptionsColumn.AllowEdit = False
        Me.colItemQuantity.Visible = True
        Me.colItemQuantity.VisibleIndex = 1
        '
        'colItemRemark1
        '
        Me.colItemRemark1.FieldName = "ItemRemark1"
        Me.colItemRemark1.Name = "colItemRemark1"
        Me.colItemRemark1.OptionsColumn.AllowEdit = False
        '
        'colItemRemark2
        '
        Me.colItemRemark2.FieldName = "ItemRemark2"
        Me.colItemRemark2.Name = "colItemRemark2"
        Me.colItemRemark2.OptionsColumn.AllowEdit = False
        '
        'colBatchID
        '
        Me.colBatchID.FieldName = "BatchID"
        Me.colBatchID.Name = "colBatchID"
        Me.colBatchID.OptionsColumn.AllowEdit = False
        '
        'coldel
        '
        Me.coldel.AppearanceHeader.Options.UseTextOptions = True
        Me.coldel.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coldel.Caption = "Del"
        Me.coldel.ColumnEdit = Me.btndel
        Me.coldel.Name = "coldel"
        Me.coldel.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.coldel.Visible = True
        Me.coldel.VisibleIndex = 2
        '
        'btndel
        '
        Me.btndel.AutoHeight = False
        EditorButtonImageOptions1.Image = My.Resources.Resources.icons8_delete_24_grey
        Me.btndel.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.btndel.Name = "btndel"
        Me.btndel.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'AcCSDBatchTableAdapter
        '
        Me.AcCSDBatchTableAdapter.ClearBeforeFill = True
        '
        'gcBatchNotFound
        '
        Me.gcBatchNotFound.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.gcBatchNotFound.Appearance.Options.UseBackColor = True
        Me.gcBatchNotFound.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcBatchNotFound.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.gcBatchNotFound.AppearanceCaption.Options.UseFont = True
        Me.gcBatchNotFound.AppearanceCaption.Options.UseForeColor = True
        Me.gcBatchNotFound.Controls.Add(Me.btnGeneralBatch)
        Me.gcBatchNotFound.Location = New System.Drawing.Point(343, 156)
        Me.gcBatchNotFound.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcBatchNotFound.LookAndFeel.UseWindowsXPTheme = True
        Me.gcBatchNotFound.Name = "gcBatchNotFound"
        Me.gcBatchNotFound.Size = New System.Drawing.Size(222, 112)
        Me.gcBatchNotFound.TabIndex = 33
        Me.gcBatchNotFound.Text = "Batch Not Found?"
        '
        'btnGeneralBatch
        '
        Me.btnGeneralBatch.Appearance.BackColor = System.Drawing.Color.White
        Me.btnGeneralBatch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeneralBatch.Appearance.Options.UseBackColor = True
        Me.btnGeneralBatch.Appearance.Options.UseFont = True
        Me.btnGeneralBatch.Appearance.Options.UseTextOptions = True
        Me.btnGeneralBatch.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnGeneralBatch.Location = New System.Drawing.Point(19, 51)
        Me.btnGeneralBatch.Name = "btnGeneralBatch"
        Me.btnGeneralBatch.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnGeneralBatch.Size = New System.Drawing.Size(187, 40)
        Me.btnGeneralBatch.TabIndex = 35
        Me.btnGeneralBatch.Text = "Use General Batch"
        '
        'pnlRight
        '
        Me.pnlRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRight.Controls.Add(Me.LabelControl1)
        Me.pnlRight.Controls.Add(Me.txtCount)
        Me.pnlRight.Controls.Add(Me.gcBatch)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRight.Location = New System.Drawing.Point(570, 97)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlRight.Size = New System.Drawing.Size(391, 523)
        Me.pnlRight.TabIndex = 34
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(198, 477)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl1.TabIndex = 34
        Me.LabelControl1.Text = "Item Count"
        '
        'txtCount
        '
        Me.txtCount.Location = New System.Drawing.Point(279, 469)
        Me.txtCount.Name = "txtCount"
        Me.txtCount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCount.Properties.Appearance.Options.UseFont = True
        Me.txtCount.Properties.AutoHeight = False
        Me.txtCount.Properties.ReadOnly = True
        Me.txtCount.Properties.UseReadOnlyAppearance = False
        Me.txtCount.Size = New System.Drawing.Size(100, 34)
        Me.txtCount.TabIndex = 33
        '
        'gcBatchInfo
        '
        Me.gcBatchInfo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.gcBatchInfo.Appearance.Options.UseBackColor = True
        Me.gcBatchInfo.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcBatchInfo.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.gcBatchInfo.AppearanceCaption.Options.UseFont = True
        Me.gcBatchInfo.AppearanceCaption.Options.UseForeColor = True
        Me.gcBatchInfo.Controls.Add(Me.btnAddToList)
        Me.gcBatchInfo.Controls.Add(Me.btnNumpad)
        Me.gcBatchInfo.Controls.Add(Me.btnPositive)
        Me.gcBatchInfo.Controls.Add(Me.btnNegative)
        Me.gcBatchInfo.Controls.Add(Me.LabelControl2)
        Me.gcBatchInfo.Controls.Add(Me.lblRemainingBalance)
        Me.gcBatchInfo.Controls.Add(Me.txtQuantitySelect)
        Me.gcBatchInfo.Controls.Add(Me.txtBatchNumber)
        Me.gcBatchInfo.Location = New System.Drawing.Point(7, 274)
        Me.gcBatchInfo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcBatchInfo.LookAndFeel.UseWindowsXPTheme = True
        Me.gcBatchInfo.Name = "gcBatchInfo"
        Me.gcBatchInfo.Size = New System.Drawing.Size(557, 339)
        Me.gcBatchInfo.TabIndex = 35
        Me.gcBatchInfo.Text = "Batch Info"
        '
        'btnAddToList
        '
        Me.btnAddToList.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddToList.Appearance.Options.UseFont = True
        Me.btnAddToList.Appearance.Options.UseTextOptions = True
        Me.btnAddToList.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnAddToList.Location = New System.Drawing.Point(16, 191)
        Me.btnAddToList.Name = "btnAddToList"
        Me.btnAddToList.Size = New System.Drawing.Size(187, 40)
        Me.btnAddToList.TabIndex = 44
        Me.btnAddToList.Text = "Add To List"
        '
        'btnNumpad
        '
        Me.btnNumpad.ImageOptions.Image = CType(resources.GetObject("btnNumpad.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNumpad.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnNumpad.Location = New System.Drawing.Point(429, 125)
        Me.btnNumpad.Name = "btnNumpad"
        Me.btnNumpad.Size = New System.Drawing.Size(52, 41)
        Me.btnNumpad.TabIndex = 43
        '
        'btnPositive
        '
        Me.btnPositive.ImageOptions.Image = CType(resources.GetObject("btnPositive.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPositive.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnPositive.Location = New System.Drawing.Point(371, 125)
        Me.btnPositive.Name = "btnPositive"
        Me.btnPositive.Size = New System.Drawing.Size(52, 41)
        Me.btnPositive.TabIndex = 42
        '
        'btnNegative
        '
        Me.btnNegative.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNegative.ImageOptions.Image = CType(resources.GetObject("btnNegative.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNegative.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnNegative.Location = New System.Drawing.Point(313, 124)
        Me.btnNegative.Name = "btnNegative"
        Me.btnNegative.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnNegative.Size = New System.Drawing.Size(52, 41)
        Me.btnNegative.TabIndex = 41
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 93)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl2.TabIndex = 40
        Me.LabelControl2.Text = "Remianing Balance :"
        '
        'lblRemainingBalance
        '
        Me.lblRemainingBalance.Location = New System.Drawing.Point(118, 93)
        Me.lblRemainingBalance.Name = "lblRemainingBalance"
        Me.lblRemainingBalance.Size = New System.Drawing.Size(6, 13)
        Me.lblRemainingBalance.TabIndex = 39
        Me.lblRemainingBalance.Text = "0"
        '
        'txtQuantitySelect
        '
        Me.txtQuantitySelect.EditValue = "0"
        Me.txtQuantitySelect.Location = New System.Drawing.Point(16, 123)
        Me.txtQuantitySelect.Name = "txtQuantitySelect"
        Me.txtQuantitySelect.Properties.AdvancedModeOptions.Label = "Quantity"
        Me.txtQuantitySelect.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantitySelect.Properties.Appearance.Options.UseFont = True
        Me.txtQuantitySelect.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtQuantitySelect.Properties.ReadOnly = True
        Me.txtQuantitySelect.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtQuantitySelect.Properties.UseReadOnlyAppearance = False
        Me.txtQuantitySelect.Size = New System.Drawing.Size(277, 42)
        Me.txtQuantitySelect.TabIndex = 38
        '
        'txtBatchNumber
        '
        Me.txtBatchNumber.EditValue = "-"
        Me.txtBatchNumber.Location = New System.Drawing.Point(16, 45)
        Me.txtBatchNumber.Name = "txtBatchNumber"
        Me.txtBatchNumber.Properties.AdvancedModeOptions.Label = "Batch Number"
        Me.txtBatchNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBatchNumber.Properties.Appearance.Options.UseFont = True
        Me.txtBatchNumber.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtBatchNumber.Properties.ReadOnly = True
        Me.txtBatchNumber.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBatchNumber.Properties.UseReadOnlyAppearance = False
        Me.txtBatchNumber.Size = New System.Drawing.Size(277, 42)
        Me.txtBatchNumber.TabIndex = 37
        '
        'txtStockID
        '
        Me.txtStockID.EditValue = "-"
        Me.txtStockID.Location = New System.Drawing.Point(23, 108)
        Me.txtStockID.Name = "txtStockID"
        Me.txtStockID.Properties.AdvancedModeOptions.Label = "Stock ID"
        Me.txtStockID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockID.Properties.Appearance.Options.UseFont = True
        Me.txtStockID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtStockID.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtStockID.Size = New System.Drawing.Size(227, 42)
        Me.txtStockID.TabIndex = 36
        '
        'txtStockuom
        '
        Me.txtStockuom.EditValue = "-"
        Me.txtStockuom.Location = New System.Drawing.Point(256, 108)
        Me.txtStockuom.Name = "txtStockuom"
        Me.txtStockuom.Properties.AdvancedModeOptions.Label = "Stock UOM"
        Me.txtStockuom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockuom.Properties.Appearance.Options.UseFont = True
        Me.txtStockuom.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtStockuom.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtStockuom.Size = New System.Drawing.Size(174, 42)
        Me.txtStockuom.TabIndex = 37
        '
        'txtQuantity
        '
        Me.txtQuantity.EditValue = "-"
        Me.txtQuantity.Location = New System.Drawing.Point(436, 108)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Properties.AdvancedModeOptions.Label = "Stock Quantity"
        Me.txtQuantity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity.Properties.Appearance.Options.UseFont = True
        Me.txtQuantity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtQuantity.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtQuantity.Size = New System.Drawing.Size(128, 42)
        Me.txtQuantity.TabIndex = 38
        '
        'frmBatchNumberInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(961, 620)
        Me.Controls.Add(Me.txtQuantity)
        Me.Controls.Add(Me.txtStockuom)
        Me.Controls.Add(Me.txtStockID)
        Me.Controls.Add(Me.gcBatchInfo)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.gcBatchNotFound)
        Me.Controls.Add(Me.gcSelectBatchNumber)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBatchNumberInput"
        Me.Text = "frmBatchNumberInput"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.gcSelectBatchNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSelectBatchNumber.ResumeLayout(False)
        CType(Me.txtBatchNumberInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcBatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BsAcCSDBatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BatchNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btndel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcBatchNotFound, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBatchNotFound.ResumeLayout(False)
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        Me.pnlRight.PerformLayout()
        CType(Me.txtCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcBatchInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcBatchInfo.ResumeLayout(False)
        Me.gcBatchInfo.PerformLayout()
        CType(Me.txtQuantitySelect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStockID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStockuom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents gcSelectBatchNumber As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtBatchNumberInput As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents gcBatch As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BsAcCSDBatch As System.Windows.Forms.BindingSource
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockUOMID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockBatchNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemRemark1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemRemark2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBatchID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AcCSDBatchTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcCSDBatchTableAdapter
    Friend WithEvents gcBatchNotFound As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pnlRight As DevExpress.XtraEditors.PanelControl
    Friend WithEvents coldel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btndel As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnGeneralBatch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcBatchInfo As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtStockID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStockuom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRemainingBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtQuantitySelect As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBatchNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNumpad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPositive As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNegative As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddToList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtQuantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dsBatch As System.Data.DataSet
    Friend WithEvents BatchNumber As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
End Class
