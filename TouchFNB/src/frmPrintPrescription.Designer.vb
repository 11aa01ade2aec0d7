<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPrescription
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintPrescription))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.txtDate = New DevExpress.XtraEditors.TextEdit()
        Me.gcPrescription = New DevExpress.XtraGrid.GridControl()
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.gvPrescription = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTick = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chkEnable = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.memMulti = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.coplDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIntakeMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDosage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDosageForm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFrequency = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboFrequency = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colDaily = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTakeInstruction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecialInstruction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoisonCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoisonCategoryDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUOM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUOMQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrintQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.spinQty = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colIndication = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboIndicationMulti = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDesign = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPreview = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseWindow = New DevExpress.XtraEditors.SimpleButton()
        Me.rptPrescription = New Stimulsoft.Report.StiReport()
        Me.LookUpDataSet = New LookUpDataSet()
        Me.AcStkPoisonPrescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcStkPoisonPrescriptionTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcStkPoisonPrescriptionTableAdapter()
        Me.FNBDataSet = New FNBDataSet()
        Me.Panel1.SuspendLayout()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPrescription, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsGrid.SuspendLayout()
        CType(Me.gvPrescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEnable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memMulti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIndicationMulti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcStkPoisonPrescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(924, 73)
        Me.Panel1.TabIndex = 13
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
        Me.btnKeyboard.Location = New System.Drawing.Point(840, 10)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 99
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(22, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(333, 47)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Medicine Labelling"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(30, 94)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.AdvancedModeOptions.Label = "Name"
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.AutoHeight = False
        Me.txtName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtName.Size = New System.Drawing.Size(324, 61)
        Me.txtName.TabIndex = 14
        '
        'txtDate
        '
        Me.txtDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDate.Location = New System.Drawing.Point(569, 94)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Properties.AdvancedModeOptions.Label = "Date"
        Me.txtDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDate.Properties.Appearance.Options.UseFont = True
        Me.txtDate.Properties.AutoHeight = False
        Me.txtDate.Properties.ReadOnly = True
        Me.txtDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDate.Properties.UseReadOnlyAppearance = False
        Me.txtDate.Size = New System.Drawing.Size(324, 61)
        Me.txtDate.TabIndex = 15
        '
        'gcPrescription
        '
        Me.gcPrescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPrescription.ContextMenuStrip = Me.cmsGrid
        Me.gcPrescription.Location = New System.Drawing.Point(30, 192)
        Me.gcPrescription.MainView = Me.gvPrescription
        Me.gcPrescription.Name = "gcPrescription"
        Me.gcPrescription.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.chkEnable, Me.spinQty, Me.cboFrequency, Me.memMulti, Me.cboIndicationMulti})
        Me.gcPrescription.Size = New System.Drawing.Size(863, 218)
        Me.gcPrescription.TabIndex = 16
        Me.gcPrescription.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPrescription})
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
        'gvPrescription
        '
        Me.gvPrescription.Appearance.FocusedCell.Options.UseTextOptions = True
        Me.gvPrescription.Appearance.FocusedCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gvPrescription.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTick, Me.colNo, Me.colName, Me.coplDescription, Me.colIntakeMethod, Me.colDosage, Me.colDosageForm, Me.colFrequency, Me.colDaily, Me.colTakeInstruction, Me.colRoute, Me.colSpecialInstruction, Me.colPoisonCategory, Me.colPoisonCategoryDescription, Me.colUOM, Me.colUOMQTY, Me.colPrintQty, Me.colIndication})
        Me.gvPrescription.GridControl = Me.gcPrescription
        Me.gvPrescription.Name = "gvPrescription"
        Me.gvPrescription.OptionsCustomization.AllowGroup = False
        Me.gvPrescription.OptionsDetail.SmartDetailHeight = True
        Me.gvPrescription.OptionsView.RowAutoHeight = True
        Me.gvPrescription.OptionsView.ShowGroupPanel = False
        Me.gvPrescription.OptionsView.ShowIndicator = False
        '
        'colTick
        '
        Me.colTick.AppearanceHeader.Options.UseTextOptions = True
        Me.colTick.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTick.Caption = "Print?"
        Me.colTick.ColumnEdit = Me.chkEnable
        Me.colTick.FieldName = "IsPrint"
        Me.colTick.Name = "colTick"
        Me.colTick.Visible = True
        Me.colTick.VisibleIndex = 0
        Me.colTick.Width = 52
        '
        'chkEnable
        '
        Me.chkEnable.AutoHeight = False
        Me.chkEnable.DisplayValueChecked = "True"
        Me.chkEnable.DisplayValueUnchecked = "False"
        Me.chkEnable.Name = "chkEnable"
        '
        'colNo
        '
        Me.colNo.Caption = "No"
        Me.colNo.FieldName = "No"
        Me.colNo.Name = "colNo"
        Me.colNo.OptionsColumn.AllowEdit = False
        Me.colNo.Visible = True
        Me.colNo.VisibleIndex = 1
        '
        'colName
        '
        Me.colName.AppearanceCell.Options.UseTextOptions = True
        Me.colName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colName.Caption = "Name"
        Me.colName.ColumnEdit = Me.memMulti
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 2
        '
        'memMulti
        '
        Me.memMulti.Appearance.Options.UseTextOptions = True
        Me.memMulti.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.memMulti.Name = "memMulti"
        '
        'coplDescription
        '
        Me.coplDescription.AppearanceCell.Options.UseTextOptions = True
        Me.coplDescription.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.coplDescription.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.coplDescription.Caption = "Description"
        Me.coplDescription.ColumnEdit = Me.memMulti
        Me.coplDescription.FieldName = "Desription"
        Me.coplDescription.Name = "coplDescription"
        Me.coplDescription.OptionsColumn.AllowEdit = False
        Me.coplDescription.Visible = True
        Me.coplDescription.VisibleIndex = 3
        '
        'colIntakeMethod
        '
        Me.colIntakeMethod.AppearanceCell.Options.UseTextOptions = True
        Me.colIntakeMethod.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIntakeMethod.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIntakeMethod.Caption = "Intake Method"
        Me.colIntakeMethod.ColumnEdit = Me.memMulti
        Me.colIntakeMethod.FieldName = "IntakeMethod"
        Me.colIntakeMethod.Name = "colIntakeMethod"
        Me.colIntakeMethod.Visible = True
        Me.colIntakeMethod.VisibleIndex = 4
        '
        'colDosage
        '
        Me.colDosage.AppearanceCell.Options.UseTextOptions = True
        Me.colDosage.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colDosage.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDosage.Caption = "Dosage"
        Me.colDosage.ColumnEdit = Me.memMulti
        Me.colDosage.FieldName = "Dosage"
        Me.colDosage.Name = "colDosage"
        Me.colDosage.Visible = True
        Me.colDosage.VisibleIndex = 6
        '
        'colDosageForm
        '
        Me.colDosageForm.AppearanceCell.Options.UseTextOptions = True
        Me.colDosageForm.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colDosageForm.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colDosageForm.Caption = "Dosage Form"
        Me.colDosageForm.ColumnEdit = Me.memMulti
        Me.colDosageForm.FieldName = "DosageForm"
        Me.colDosageForm.Name = "colDosageForm"
        Me.colDosageForm.Visible = True
        Me.colDosageForm.VisibleIndex = 5
        '
        'colFrequency
        '
        Me.colFrequency.Caption = "Frequency"
        Me.colFrequency.ColumnEdit = Me.cboFrequency
        Me.colFrequency.FieldName = "Frequency"
        Me.colFrequency.Name = "colFrequency"
        Me.colFrequency.Visible = True
        Me.colFrequency.VisibleIndex = 7
        '
        'cboFrequency
        '
        Me.cboFrequency.AutoHeight = False
        Me.cboFrequency.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFrequency.Name = "cboFrequency"
        '
        'colDaily
        '
        Me.colDaily.Caption = "Daily"
        Me.colDaily.FieldName = "Frequency"
        Me.colDaily.Name = "colDaily"
        Me.colDaily.Visible = True
        Me.colDaily.VisibleIndex = 8
        '
        'colTakeInstruction
        '
        Me.colTakeInstruction.AppearanceCell.Options.UseTextOptions = True
        Me.colTakeInstruction.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colTakeInstruction.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colTakeInstruction.Caption = "Take Instruction"
        Me.colTakeInstruction.ColumnEdit = Me.memMulti
        Me.colTakeInstruction.FieldName = "IntakeInstruction"
        Me.colTakeInstruction.Name = "colTakeInstruction"
        Me.colTakeInstruction.Visible = True
        Me.colTakeInstruction.VisibleIndex = 9
        '
        'colRoute
        '
        Me.colRoute.AppearanceCell.Options.UseTextOptions = True
        Me.colRoute.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colRoute.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colRoute.Caption = "Route"
        Me.colRoute.ColumnEdit = Me.memMulti
        Me.colRoute.FieldName = "Route"
        Me.colRoute.Name = "colRoute"
        Me.colRoute.Visible = True
        Me.colRoute.VisibleIndex = 10
        '
        'colSpecialInstruction
        '
        Me.colSpecialInstruction.AppearanceCell.Options.UseTextOptions = True
        Me.colSpecialInstruction.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSpecialInstruction.Caption = "Special Instruction"
        Me.colSpecialInstruction.ColumnEdit = Me.memMulti
        Me.colSpecialInstruction.FieldName = "SpecialInstruction"
        Me.colSpecialInstruction.Name = "colSpecialInstruction"
        '
        'colPoisonCategory
        '
        Me.colPoisonCategory.Caption = "Poison Category"
        Me.colPoisonCategory.ColumnEdit = Me.memMulti
        Me.colPoisonCategory.FieldName = "PoisonCategory"
        Me.colPoisonCategory.Name = "colPoisonCategory"
        '
        'colPoisonCategoryDescription
        '
        Me.colPoisonCategoryDescription.Caption = "Poison Category Description"
        Me.colPoisonCategoryDescription.ColumnEdit = Me.memMulti
        Me.colPoisonCategoryDescription.FieldName = "PoisonCategoryDescription"
        Me.colPoisonCategoryDescription.Name = "colPoisonCategoryDescription"
        Me.colPoisonCategoryDescription.Visible = True
        Me.colPoisonCategoryDescription.VisibleIndex = 11
        '
        'colUOM
        '
        Me.colUOM.Caption = "UOM"
        Me.colUOM.FieldName = "UOM"
        Me.colUOM.Name = "colUOM"
        '
        'colUOMQTY
        '
        Me.colUOMQTY.Caption = "QTY"
        Me.colUOMQTY.FieldName = "UOMQTY"
        Me.colUOMQTY.Name = "colUOMQTY"
        '
        'colPrintQty
        '
        Me.colPrintQty.Caption = "Print QTY"
        Me.colPrintQty.ColumnEdit = Me.spinQty
        Me.colPrintQty.DisplayFormat.FormatString = "N00"
        Me.colPrintQty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colPrintQty.FieldName = "PrintQTY"
        Me.colPrintQty.Name = "colPrintQty"
        Me.colPrintQty.Visible = True
        Me.colPrintQty.VisibleIndex = 12
        '
        'spinQty
        '
        Me.spinQty.AutoHeight = False
        Me.spinQty.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spinQty.IsFloatValue = False
        Me.spinQty.MaskSettings.Set("mask", "N00")
        Me.spinQty.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.spinQty.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spinQty.Name = "spinQty"
        '
        'colIndication
        '
        Me.colIndication.AppearanceCell.Options.UseTextOptions = True
        Me.colIndication.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colIndication.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colIndication.Caption = "Indication"
        Me.colIndication.ColumnEdit = Me.cboIndicationMulti
        Me.colIndication.FieldName = "Indication"
        Me.colIndication.Name = "colIndication"
        Me.colIndication.Visible = True
        Me.colIndication.VisibleIndex = 13
        '
        'cboIndicationMulti
        '
        Me.cboIndicationMulti.AllowMultiSelect = True
        Me.cboIndicationMulti.AutoHeight = False
        Me.cboIndicationMulti.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIndicationMulti.Name = "cboIndicationMulti"
        Me.cboIndicationMulti.SelectAllItemVisible = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPrint.Location = New System.Drawing.Point(735, 431)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(150, 62)
        Me.btnPrint.TabIndex = 25
        Me.btnPrint.Text = "Print (F9)"
        '
        'btnDesign
        '
        Me.btnDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesign.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDesign.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesign.Appearance.Options.UseBackColor = True
        Me.btnDesign.Appearance.Options.UseFont = True
        Me.btnDesign.Appearance.Options.UseTextOptions = True
        Me.btnDesign.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnDesign.Location = New System.Drawing.Point(561, 431)
        Me.btnDesign.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Size = New System.Drawing.Size(150, 62)
        Me.btnDesign.TabIndex = 26
        Me.btnDesign.Text = "Design"
        '
        'btnPreview
        '
        Me.btnPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPreview.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPreview.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.Appearance.Options.UseBackColor = True
        Me.btnPreview.Appearance.Options.UseFont = True
        Me.btnPreview.Appearance.Options.UseTextOptions = True
        Me.btnPreview.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPreview.Location = New System.Drawing.Point(388, 431)
        Me.btnPreview.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(150, 62)
        Me.btnPreview.TabIndex = 27
        Me.btnPreview.Text = "Preview"
        '
        'btnCloseWindow
        '
        Me.btnCloseWindow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseWindow.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCloseWindow.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloseWindow.Appearance.Options.UseBackColor = True
        Me.btnCloseWindow.Appearance.Options.UseFont = True
        Me.btnCloseWindow.Appearance.Options.UseTextOptions = True
        Me.btnCloseWindow.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCloseWindow.Location = New System.Drawing.Point(215, 431)
        Me.btnCloseWindow.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnCloseWindow.Name = "btnCloseWindow"
        Me.btnCloseWindow.Size = New System.Drawing.Size(150, 62)
        Me.btnCloseWindow.TabIndex = 28
        Me.btnCloseWindow.Text = "Close (Esc)"
        '
        'rptPrescription
        '
        Me.rptPrescription.CookieContainer = Nothing
        Me.rptPrescription.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptPrescription.Key = "75c1d278e26c4f709fc1212b2bf13d9c"
        Me.rptPrescription.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptPrescription.ReportAlias = "Report"
        Me.rptPrescription.ReportGuid = "fbffe12fa4324c9b8e7ece6fb31e0ff5"
        Me.rptPrescription.ReportName = "Report"
        Me.rptPrescription.ReportSource = resources.GetString("rptPrescription.ReportSource")
        Me.rptPrescription.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptPrescription.SaveReportInResources = False
        Me.rptPrescription.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.rptPrescription.UseProgressInThread = False
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcStkPoisonPrescriptionBindingSource
        '
        Me.AcStkPoisonPrescriptionBindingSource.DataMember = "AcStkPoisonPrescription"
        Me.AcStkPoisonPrescriptionBindingSource.DataSource = Me.LookUpDataSet
        '
        'AcStkPoisonPrescriptionTableAdapter
        '
        Me.AcStkPoisonPrescriptionTableAdapter.ClearBeforeFill = True
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmPrintPrescription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(924, 505)
        Me.Controls.Add(Me.btnCloseWindow)
        Me.Controls.Add(Me.btnPreview)
        Me.Controls.Add(Me.btnDesign)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.gcPrescription)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmPrintPrescription"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPrintPrescription"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPrescription, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsGrid.ResumeLayout(False)
        CType(Me.gvPrescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEnable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIndicationMulti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcStkPoisonPrescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As Label
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcPrescription As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPrescription As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTick As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkEnable As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coplDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDosage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDaily As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTakeInstruction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecialInstruction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDesign As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPreview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCloseWindow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rptPrescription As Stimulsoft.Report.StiReport
    Friend WithEvents LookUpDataSet As LookUpDataSet
    Friend WithEvents AcStkPoisonPrescriptionBindingSource As BindingSource
    Friend WithEvents AcStkPoisonPrescriptionTableAdapter As LookUpDataSetTableAdapters.AcStkPoisonPrescriptionTableAdapter
    Friend WithEvents colPoisonCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmsGrid As ContextMenuStrip
    Friend WithEvents SaveLayoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RestoreDefaultLayoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FNBDataSet As FNBDataSet
    Friend WithEvents colPoisonCategoryDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUOM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUOMQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIntakeMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDosageForm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFrequency As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrintQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents spinQty As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents colIndication As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboFrequency As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents memMulti As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents cboIndicationMulti As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
End Class
