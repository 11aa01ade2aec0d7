<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchNumberLookup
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatchNumberLookup))
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.lblKiosk = New System.Windows.Forms.Label()
    Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
    Me.btnOK = New System.Windows.Forms.ToolStripButton()
    Me.btnClose = New System.Windows.Forms.ToolStripButton()
    Me.pnlInfo = New DevExpress.XtraEditors.PanelControl()
    Me.txtAcStockUOMID = New DevExpress.XtraEditors.TextEdit()
    Me.txtAcStockID = New DevExpress.XtraEditors.TextEdit()
    Me.gcBatchNumber = New DevExpress.XtraGrid.GridControl()
    Me.AcStockBatchBalanceLocationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
    Me.gvBatchNumber = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.colStockBatchNumber = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colBalanceQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colStockBatchAdmissionDate = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colStockBatchExpiryDate = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colStockBatchManufactureDate = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colItemRemark1 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colItemRemark2 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.colItemRemark3 = New DevExpress.XtraGrid.Columns.GridColumn()
    Me.AcStockBatchBalanceLocationTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcStockBatchBalanceLocationTableAdapter()
    Me.Panel1.SuspendLayout()
    Me.ToolStrip2.SuspendLayout()
    CType(Me.pnlInfo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlInfo.SuspendLayout()
    CType(Me.txtAcStockUOMID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtAcStockID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gcBatchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AcStockBatchBalanceLocationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gvBatchNumber, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
    Me.Panel1.Controls.Add(Me.lblKiosk)
    Me.Panel1.Controls.Add(Me.ToolStrip2)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(859, 91)
    Me.Panel1.TabIndex = 1
    '
    'lblKiosk
    '
    Me.lblKiosk.AutoSize = True
    Me.lblKiosk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.lblKiosk.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold)
    Me.lblKiosk.ForeColor = System.Drawing.Color.White
    Me.lblKiosk.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.lblKiosk.Location = New System.Drawing.Point(31, 26)
    Me.lblKiosk.Name = "lblKiosk"
    Me.lblKiosk.Size = New System.Drawing.Size(363, 41)
    Me.lblKiosk.TabIndex = 13
    Me.lblKiosk.Text = "Select Batch Number"
    '
    'ToolStrip2
    '
    Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
    Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
    Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
    Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOK, Me.btnClose})
    Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
    Me.ToolStrip2.Location = New System.Drawing.Point(696, 0)
    Me.ToolStrip2.Name = "ToolStrip2"
    Me.ToolStrip2.Size = New System.Drawing.Size(163, 91)
    Me.ToolStrip2.TabIndex = 10
    Me.ToolStrip2.Text = "Terminal Setting"
    '
    'btnOK
    '
    Me.btnOK.AutoSize = False
    Me.btnOK.ForeColor = System.Drawing.Color.White
    Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
    Me.btnOK.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.btnOK.ImageTransparentColor = System.Drawing.Color.Red
    Me.btnOK.Name = "btnOK"
    Me.btnOK.Size = New System.Drawing.Size(80, 80)
    Me.btnOK.Text = "&OK"
    Me.btnOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.btnOK.ToolTipText = "OK (Enter)"
    '
    'btnClose
    '
    Me.btnClose.AutoSize = False
    Me.btnClose.ForeColor = System.Drawing.Color.White
    Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
    Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
    Me.btnClose.ImageTransparentColor = System.Drawing.Color.Red
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(80, 80)
    Me.btnClose.Text = "Cancel"
    Me.btnClose.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.btnClose.ToolTipText = "Close (Esc)"
    '
    'pnlInfo
    '
    Me.pnlInfo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
    Me.pnlInfo.Appearance.Options.UseBackColor = True
    Me.pnlInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.pnlInfo.Controls.Add(Me.txtAcStockUOMID)
    Me.pnlInfo.Controls.Add(Me.txtAcStockID)
    Me.pnlInfo.Dock = System.Windows.Forms.DockStyle.Top
    Me.pnlInfo.Location = New System.Drawing.Point(0, 91)
    Me.pnlInfo.Name = "pnlInfo"
    Me.pnlInfo.Size = New System.Drawing.Size(859, 117)
    Me.pnlInfo.TabIndex = 2
    '
    'txtAcStockUOMID
    '
    Me.txtAcStockUOMID.EditValue = "-"
    Me.txtAcStockUOMID.Location = New System.Drawing.Point(429, 15)
    Me.txtAcStockUOMID.Name = "txtAcStockUOMID"
    Me.txtAcStockUOMID.Properties.AdvancedModeOptions.Label = "UOM"
    Me.txtAcStockUOMID.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
    Me.txtAcStockUOMID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtAcStockUOMID.Properties.Appearance.Options.UseBackColor = True
    Me.txtAcStockUOMID.Properties.Appearance.Options.UseFont = True
    Me.txtAcStockUOMID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.txtAcStockUOMID.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
    Me.txtAcStockUOMID.Size = New System.Drawing.Size(327, 72)
    Me.txtAcStockUOMID.TabIndex = 1
    '
    'txtAcStockID
    '
    Me.txtAcStockID.EditValue = "-"
    Me.txtAcStockID.Location = New System.Drawing.Point(38, 15)
    Me.txtAcStockID.Name = "txtAcStockID"
    Me.txtAcStockID.Properties.AdvancedModeOptions.Label = "Stock ID"
    Me.txtAcStockID.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
    Me.txtAcStockID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtAcStockID.Properties.Appearance.Options.UseBackColor = True
    Me.txtAcStockID.Properties.Appearance.Options.UseFont = True
    Me.txtAcStockID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.txtAcStockID.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
    Me.txtAcStockID.Size = New System.Drawing.Size(327, 72)
    Me.txtAcStockID.TabIndex = 0
    '
    'gcBatchNumber
    '
    Me.gcBatchNumber.DataSource = Me.AcStockBatchBalanceLocationBindingSource
    Me.gcBatchNumber.Dock = System.Windows.Forms.DockStyle.Fill
    Me.gcBatchNumber.Location = New System.Drawing.Point(0, 208)
    Me.gcBatchNumber.MainView = Me.gvBatchNumber
    Me.gcBatchNumber.Name = "gcBatchNumber"
    Me.gcBatchNumber.Size = New System.Drawing.Size(859, 461)
    Me.gcBatchNumber.TabIndex = 3
    Me.gcBatchNumber.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBatchNumber})
    '
    'AcStockBatchBalanceLocationBindingSource
    '
    Me.AcStockBatchBalanceLocationBindingSource.DataMember = "AcStockBatchBalanceLocation"
    Me.AcStockBatchBalanceLocationBindingSource.DataSource = Me.LookUpDataSet
    '
    'LookUpDataSet
    '
    Me.LookUpDataSet.DataSetName = "LookUpDataSet"
    Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'gvBatchNumber
    '
    Me.gvBatchNumber.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colStockBatchNumber, Me.colBalanceQuantity, Me.colStockBatchAdmissionDate, Me.colStockBatchExpiryDate, Me.colStockBatchManufactureDate, Me.colItemRemark1, Me.colItemRemark2, Me.colItemRemark3})
    Me.gvBatchNumber.GridControl = Me.gcBatchNumber
    Me.gvBatchNumber.Name = "gvBatchNumber"
    Me.gvBatchNumber.OptionsBehavior.Editable = False
    Me.gvBatchNumber.OptionsCustomization.AllowGroup = False
    Me.gvBatchNumber.OptionsView.ShowGroupPanel = False
    Me.gvBatchNumber.OptionsView.ShowIndicator = False
    '
    'colStockBatchNumber
    '
    Me.colStockBatchNumber.FieldName = "StockBatchNumber"
    Me.colStockBatchNumber.Name = "colStockBatchNumber"
    Me.colStockBatchNumber.Visible = True
    Me.colStockBatchNumber.VisibleIndex = 0
    '
    'colBalanceQuantity
    '
    Me.colBalanceQuantity.AppearanceCell.Options.UseTextOptions = True
    Me.colBalanceQuantity.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
    Me.colBalanceQuantity.FieldName = "BalanceQuantity"
    Me.colBalanceQuantity.Name = "colBalanceQuantity"
    Me.colBalanceQuantity.Visible = True
    Me.colBalanceQuantity.VisibleIndex = 1
    '
    'colStockBatchAdmissionDate
    '
    Me.colStockBatchAdmissionDate.Caption = "Batch Admission Date"
    Me.colStockBatchAdmissionDate.FieldName = "StockBatchAdmissionDate"
    Me.colStockBatchAdmissionDate.Name = "colStockBatchAdmissionDate"
    Me.colStockBatchAdmissionDate.Visible = True
    Me.colStockBatchAdmissionDate.VisibleIndex = 2
    '
    'colStockBatchExpiryDate
    '
    Me.colStockBatchExpiryDate.Caption = "Batch Expiry Date"
    Me.colStockBatchExpiryDate.FieldName = "StockBatchExpiryDate"
    Me.colStockBatchExpiryDate.Name = "colStockBatchExpiryDate"
    Me.colStockBatchExpiryDate.Visible = True
    Me.colStockBatchExpiryDate.VisibleIndex = 3
    '
    'colStockBatchManufactureDate
    '
    Me.colStockBatchManufactureDate.Caption = "Batch Manufacture Date"
    Me.colStockBatchManufactureDate.FieldName = "StockBatchManufactureDate"
    Me.colStockBatchManufactureDate.Name = "colStockBatchManufactureDate"
    Me.colStockBatchManufactureDate.Visible = True
    Me.colStockBatchManufactureDate.VisibleIndex = 4
    '
    'colItemRemark1
    '
    Me.colItemRemark1.FieldName = "ItemRemark1"
    Me.colItemRemark1.Name = "colItemRemark1"
    Me.colItemRemark1.Visible = True
    Me.colItemRemark1.VisibleIndex = 5
    '
    'colItemRemark2
    '
    Me.colItemRemark2.FieldName = "ItemRemark2"
    Me.colItemRemark2.Name = "colItemRemark2"
    Me.colItemRemark2.Visible = True
    Me.colItemRemark2.VisibleIndex = 6
    '
    'colItemRemark3
    '
    Me.colItemRemark3.FieldName = "ItemRemark3"
    Me.colItemRemark3.Name = "colItemRemark3"
    Me.colItemRemark3.Visible = True
    Me.colItemRemark3.VisibleIndex = 7
    '
    'AcStockBatchBalanceLocationTableAdapter
    '
    Me.AcStockBatchBalanceLocationTableAdapter.ClearBeforeFill = True
    '
    'frmBatchNumberLookup
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
    Me.ClientSize = New System.Drawing.Size(859, 669)
    Me.Controls.Add(Me.gcBatchNumber)
    Me.Controls.Add(Me.pnlInfo)
    Me.Controls.Add(Me.Panel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "frmBatchNumberLookup"
    Me.Text = "frmBatchNumberLookup"
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.ToolStrip2.ResumeLayout(False)
    Me.ToolStrip2.PerformLayout()
    CType(Me.pnlInfo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlInfo.ResumeLayout(False)
    CType(Me.txtAcStockUOMID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtAcStockID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gcBatchNumber, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.AcStockBatchBalanceLocationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gvBatchNumber, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub

  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents lblKiosk As System.Windows.Forms.Label
  Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
  Friend WithEvents btnOK As System.Windows.Forms.ToolStripButton
  Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
  Friend WithEvents pnlInfo As DevExpress.XtraEditors.PanelControl
  Friend WithEvents txtAcStockUOMID As DevExpress.XtraEditors.TextEdit
  Friend WithEvents txtAcStockID As DevExpress.XtraEditors.TextEdit
  Friend WithEvents gcBatchNumber As DevExpress.XtraGrid.GridControl
  Friend WithEvents gvBatchNumber As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents AcStockBatchBalanceLocationBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents LookUpDataSet As TouchFNB.LookUpDataSet
  Friend WithEvents colStockBatchNumber As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colBalanceQuantity As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colStockBatchAdmissionDate As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colStockBatchExpiryDate As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colStockBatchManufactureDate As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colItemRemark1 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colItemRemark2 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents colItemRemark3 As DevExpress.XtraGrid.Columns.GridColumn
  Friend WithEvents AcStockBatchBalanceLocationTableAdapter As TouchFNB.LookUpDataSetTableAdapters.AcStockBatchBalanceLocationTableAdapter
End Class
