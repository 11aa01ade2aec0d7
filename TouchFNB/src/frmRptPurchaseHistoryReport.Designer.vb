<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRptPurchaseHistoryReport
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
    Friend WithEvents FnbDataSet As TouchFNB.FNBDataSet

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRptPurchaseHistoryReport))
        Me.rptCashSales = New Stimulsoft.Report.StiReport()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.btnDesign = New System.Windows.Forms.ToolStripButton()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.btnPrint = New System.Windows.Forms.ToolStripButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.FnbDataSet = New TouchFNB.FNBDataSet()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.dtpStaTime = New DevExpress.XtraEditors.DateEdit()
        Me.dtpEndTime = New DevExpress.XtraEditors.DateEdit()
        Me.ExpCalendar = New DevExpress.XtraEditors.PanelControl()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlRight = New DevExpress.XtraEditors.PanelControl()
        Me.ExpCondition = New DevExpress.XtraEditors.PanelControl()
        Me.cboStaStock = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndStock = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaCustomer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaGroup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaBrand = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboColumnOrder = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboRowOrder = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStaCategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndCategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndCustomer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndGroup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboEndBrand = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.AcCardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.AcSmBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcPersonalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcSmTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcSmTableAdapter()
        Me.AcPersonalTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcPersonalTableAdapter()
        Me.TerminalTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.TerminalTableAdapter()
        Me.AcCardTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcCardTableAdapter()
        Me.SysTerminalCounterHistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysTerminalCounterHistTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.SysTerminalCounterHistTableAdapter()
        Me.ToolStrip.SuspendLayout()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        CType(Me.dtpStaTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStaTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpCalendar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpCalendar.SuspendLayout()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRight.SuspendLayout()
        CType(Me.ExpCondition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpCondition.SuspendLayout()
        CType(Me.cboStaStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboColumnOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRowOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStaCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboEndBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcPersonalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SysTerminalCounterHistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'rptCashSales
        '
        Me.rptCashSales.CookieContainer = Nothing
        Me.rptCashSales.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptCashSales.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptCashSales.ReportAlias = "Report"
        Me.rptCashSales.ReportGuid = "71607b9eae52499cb24cec360e3680e5"
        Me.rptCashSales.ReportImage = Nothing
        Me.rptCashSales.ReportName = "Report"
        Me.rptCashSales.ReportSource = Nothing
        Me.rptCashSales.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptCashSales.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.rptCashSales.UseProgressInThread = False
        '
        'ToolStrip
        '
        Me.ToolStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDesign, Me.btnPreview, Me.btnPrint})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip.Location = New System.Drawing.Point(820, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(204, 110)
        Me.ToolStrip.TabIndex = 9
        Me.ToolStrip.Text = "Terminal Setting"
        '
        'btnDesign
        '
        Me.btnDesign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnDesign.Image = My.Resources.Resources.edit_file_48_orange
        Me.btnDesign.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDesign.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnDesign.Size = New System.Drawing.Size(67, 107)
        Me.btnDesign.Text = "&Design"
        Me.btnDesign.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDesign.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDesign.ToolTipText = "Design (F7)"
        '
        'btnPreview
        '
        Me.btnPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnPreview.Image = My.Resources.Resources.icons8_file_preview_48_orange2
        Me.btnPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnPreview.Size = New System.Drawing.Size(67, 107)
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPreview.ToolTipText = "Preview (F8)"
        '
        'btnPrint
        '
        Me.btnPrint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
        Me.btnPrint.Size = New System.Drawing.Size(67, 107)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPrint.ToolTipText = "Print (F6)"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'FnbDataSet
        '
        Me.FnbDataSet.DataSetName = "FNBDataSet"
        Me.FnbDataSet.EnforceConstraints = False
        Me.FnbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabItem1
        '
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "Misc"
        Me.TabItem1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(38, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 39)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Report"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(967, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(57, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(0, 1, 10, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(44, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.ToolStrip2)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1024, 80)
        Me.PanelControl1.TabIndex = 45
        '
        'pnlBottom
        '
        Me.pnlBottom.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pnlBottom.Appearance.Options.UseBackColor = True
        Me.pnlBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBottom.Controls.Add(Me.ToolStrip)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 658)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(1024, 110)
        Me.pnlBottom.TabIndex = 46
        '
        'dtpStaTime
        '
        Me.dtpStaTime.EditValue = Nothing
        Me.dtpStaTime.Location = New System.Drawing.Point(21, 42)
        Me.dtpStaTime.Name = "dtpStaTime"
        Me.dtpStaTime.Properties.AdvancedModeOptions.Label = "From "
        Me.dtpStaTime.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStaTime.Properties.Appearance.Options.UseFont = True
        Me.dtpStaTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.dtpStaTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.dtpStaTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtpStaTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.dtpStaTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStaTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStaTime.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dtpStaTime.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtpStaTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.dtpStaTime.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtpStaTime.Size = New System.Drawing.Size(358, 48)
        Me.dtpStaTime.TabIndex = 50
        '
        'dtpEndTime
        '
        Me.dtpEndTime.EditValue = Nothing
        Me.dtpEndTime.Location = New System.Drawing.Point(21, 107)
        Me.dtpEndTime.Name = "dtpEndTime"
        Me.dtpEndTime.Properties.AdvancedModeOptions.Label = "To"
        Me.dtpEndTime.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEndTime.Properties.Appearance.Options.UseFont = True
        Me.dtpEndTime.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.dtpEndTime.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(142, Byte), Integer))
        Me.dtpEndTime.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtpEndTime.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.dtpEndTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEndTime.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dtpEndTime.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtpEndTime.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.dtpEndTime.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtpEndTime.Size = New System.Drawing.Size(358, 48)
        Me.dtpEndTime.TabIndex = 51
        '
        'ExpCalendar
        '
        Me.ExpCalendar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ExpCalendar.Controls.Add(Me.lblStatus)
        Me.ExpCalendar.Controls.Add(Me.Label1)
        Me.ExpCalendar.Controls.Add(Me.LabelControl2)
        Me.ExpCalendar.Controls.Add(Me.dtpStaTime)
        Me.ExpCalendar.Controls.Add(Me.dtpEndTime)
        Me.ExpCalendar.Dock = System.Windows.Forms.DockStyle.Top
        Me.ExpCalendar.Location = New System.Drawing.Point(0, 0)
        Me.ExpCalendar.Name = "ExpCalendar"
        Me.ExpCalendar.Size = New System.Drawing.Size(1024, 179)
        Me.ExpCalendar.TabIndex = 52
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Green
        Me.lblStatus.Location = New System.Drawing.Point(458, 10)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(185, 27)
        Me.lblStatus.TabIndex = 78
        Me.lblStatus.Text = "Online"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(390, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 23)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Mode:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(125, 24)
        Me.LabelControl2.TabIndex = 76
        Me.LabelControl2.Text = "Reporting Date"
        '
        'pnlRight
        '
        Me.pnlRight.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRight.Controls.Add(Me.ExpCondition)
        Me.pnlRight.Controls.Add(Me.ExpCalendar)
        Me.pnlRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRight.Location = New System.Drawing.Point(0, 80)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(1024, 578)
        Me.pnlRight.TabIndex = 53
        '
        'ExpCondition
        '
        Me.ExpCondition.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ExpCondition.Controls.Add(Me.cboStaStock)
        Me.ExpCondition.Controls.Add(Me.cboEndStock)
        Me.ExpCondition.Controls.Add(Me.cboStaCustomer)
        Me.ExpCondition.Controls.Add(Me.cboStaGroup)
        Me.ExpCondition.Controls.Add(Me.cboStaBrand)
        Me.ExpCondition.Controls.Add(Me.LabelControl1)
        Me.ExpCondition.Controls.Add(Me.cboColumnOrder)
        Me.ExpCondition.Controls.Add(Me.cboRowOrder)
        Me.ExpCondition.Controls.Add(Me.cboStaCategory)
        Me.ExpCondition.Controls.Add(Me.cboEndCategory)
        Me.ExpCondition.Controls.Add(Me.cboEndCustomer)
        Me.ExpCondition.Controls.Add(Me.cboEndGroup)
        Me.ExpCondition.Controls.Add(Me.cboEndBrand)
        Me.ExpCondition.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExpCondition.Location = New System.Drawing.Point(0, 179)
        Me.ExpCondition.Name = "ExpCondition"
        Me.ExpCondition.Size = New System.Drawing.Size(1024, 399)
        Me.ExpCondition.TabIndex = 75
        '
        'cboStaStock
        '
        Me.cboStaStock.Location = New System.Drawing.Point(21, 59)
        Me.cboStaStock.Name = "cboStaStock"
        Me.cboStaStock.Properties.AdvancedModeOptions.Label = "From Stock"
        Me.cboStaStock.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaStock.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaStock.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaStock.Properties.Appearance.Options.UseFont = True
        Me.cboStaStock.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaStock.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStaStock.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaStock.Size = New System.Drawing.Size(173, 40)
        Me.cboStaStock.TabIndex = 81
        '
        'cboEndStock
        '
        Me.cboEndStock.Location = New System.Drawing.Point(206, 59)
        Me.cboEndStock.Name = "cboEndStock"
        Me.cboEndStock.Properties.AdvancedModeOptions.Label = "To Stock"
        Me.cboEndStock.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndStock.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndStock.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndStock.Properties.Appearance.Options.UseFont = True
        Me.cboEndStock.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndStock.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboEndStock.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndStock.Size = New System.Drawing.Size(173, 40)
        Me.cboEndStock.TabIndex = 80
        '
        'cboStaCustomer
        '
        Me.cboStaCustomer.Location = New System.Drawing.Point(385, 59)
        Me.cboStaCustomer.Name = "cboStaCustomer"
        Me.cboStaCustomer.Properties.AdvancedModeOptions.Label = "From Customer"
        Me.cboStaCustomer.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaCustomer.Properties.Appearance.Options.UseFont = True
        Me.cboStaCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaCustomer.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaCustomer.Size = New System.Drawing.Size(173, 40)
        Me.cboStaCustomer.TabIndex = 79
        Me.cboStaCustomer.Visible = False
        '
        'cboStaGroup
        '
        Me.cboStaGroup.Location = New System.Drawing.Point(21, 176)
        Me.cboStaGroup.Name = "cboStaGroup"
        Me.cboStaGroup.Properties.AdvancedModeOptions.Label = "From Group"
        Me.cboStaGroup.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaGroup.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaGroup.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaGroup.Properties.Appearance.Options.UseFont = True
        Me.cboStaGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStaGroup.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaGroup.Size = New System.Drawing.Size(173, 40)
        Me.cboStaGroup.TabIndex = 78
        '
        'cboStaBrand
        '
        Me.cboStaBrand.Location = New System.Drawing.Point(21, 118)
        Me.cboStaBrand.Name = "cboStaBrand"
        Me.cboStaBrand.Properties.AdvancedModeOptions.Label = "From Brand"
        Me.cboStaBrand.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaBrand.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaBrand.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaBrand.Properties.Appearance.Options.UseFont = True
        Me.cboStaBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaBrand.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStaBrand.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaBrand.Size = New System.Drawing.Size(173, 40)
        Me.cboStaBrand.TabIndex = 77
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(21, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(135, 24)
        Me.LabelControl1.TabIndex = 75
        Me.LabelControl1.Text = "Filter Conditions"
        '
        'cboColumnOrder
        '
        Me.cboColumnOrder.Location = New System.Drawing.Point(21, 293)
        Me.cboColumnOrder.Name = "cboColumnOrder"
        Me.cboColumnOrder.Properties.AdvancedModeOptions.Label = "From Order By"
        Me.cboColumnOrder.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboColumnOrder.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboColumnOrder.Properties.Appearance.Options.UseBackColor = True
        Me.cboColumnOrder.Properties.Appearance.Options.UseFont = True
        Me.cboColumnOrder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboColumnOrder.Properties.Items.AddRange(New Object() {"Date", "Terminal", "Cashier", "Sales Person", "Customer", "Waiter", "Table", "Dine Type", "Brand", "Group", "Category", "Colour", "Size", "Stock Code", "Top Sales Quantity", "Category Desc"})
        Me.cboColumnOrder.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboColumnOrder.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboColumnOrder.Size = New System.Drawing.Size(173, 40)
        Me.cboColumnOrder.TabIndex = 74
        Me.cboColumnOrder.Visible = False
        '
        'cboRowOrder
        '
        Me.cboRowOrder.Location = New System.Drawing.Point(206, 293)
        Me.cboRowOrder.Name = "cboRowOrder"
        Me.cboRowOrder.Properties.AdvancedModeOptions.Label = "To Order By"
        Me.cboRowOrder.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboRowOrder.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRowOrder.Properties.Appearance.Options.UseBackColor = True
        Me.cboRowOrder.Properties.Appearance.Options.UseFont = True
        Me.cboRowOrder.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRowOrder.Properties.Items.AddRange(New Object() {"Date", "Terminal", "Cashier", "Sales Person", "Customer", "Waiter", "Table", "Dine Type", "Brand", "Group", "Category", "Colour", "Size", "Stock Code", "Top Sales Quantity", "Category Desc"})
        Me.cboRowOrder.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRowOrder.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboRowOrder.Size = New System.Drawing.Size(173, 40)
        Me.cboRowOrder.TabIndex = 73
        Me.cboRowOrder.Visible = False
        '
        'cboStaCategory
        '
        Me.cboStaCategory.Location = New System.Drawing.Point(21, 234)
        Me.cboStaCategory.Name = "cboStaCategory"
        Me.cboStaCategory.Properties.AdvancedModeOptions.Label = "From Category"
        Me.cboStaCategory.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboStaCategory.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStaCategory.Properties.Appearance.Options.UseBackColor = True
        Me.cboStaCategory.Properties.Appearance.Options.UseFont = True
        Me.cboStaCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStaCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStaCategory.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboStaCategory.Size = New System.Drawing.Size(173, 40)
        Me.cboStaCategory.TabIndex = 72
        '
        'cboEndCategory
        '
        Me.cboEndCategory.Location = New System.Drawing.Point(206, 234)
        Me.cboEndCategory.Name = "cboEndCategory"
        Me.cboEndCategory.Properties.AdvancedModeOptions.Label = "To Category"
        Me.cboEndCategory.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndCategory.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndCategory.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndCategory.Properties.Appearance.Options.UseFont = True
        Me.cboEndCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboEndCategory.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndCategory.Size = New System.Drawing.Size(173, 40)
        Me.cboEndCategory.TabIndex = 71
        '
        'cboEndCustomer
        '
        Me.cboEndCustomer.Location = New System.Drawing.Point(570, 59)
        Me.cboEndCustomer.Name = "cboEndCustomer"
        Me.cboEndCustomer.Properties.AdvancedModeOptions.Label = "To Customer"
        Me.cboEndCustomer.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndCustomer.Properties.Appearance.Options.UseFont = True
        Me.cboEndCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndCustomer.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndCustomer.Size = New System.Drawing.Size(173, 40)
        Me.cboEndCustomer.TabIndex = 70
        Me.cboEndCustomer.Visible = False
        '
        'cboEndGroup
        '
        Me.cboEndGroup.Location = New System.Drawing.Point(206, 176)
        Me.cboEndGroup.Name = "cboEndGroup"
        Me.cboEndGroup.Properties.AdvancedModeOptions.Label = "To Group"
        Me.cboEndGroup.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndGroup.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndGroup.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndGroup.Properties.Appearance.Options.UseFont = True
        Me.cboEndGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndGroup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboEndGroup.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndGroup.Size = New System.Drawing.Size(173, 40)
        Me.cboEndGroup.TabIndex = 69
        '
        'cboEndBrand
        '
        Me.cboEndBrand.Location = New System.Drawing.Point(206, 118)
        Me.cboEndBrand.Name = "cboEndBrand"
        Me.cboEndBrand.Properties.AdvancedModeOptions.Label = "To Brand"
        Me.cboEndBrand.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboEndBrand.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboEndBrand.Properties.Appearance.Options.UseBackColor = True
        Me.cboEndBrand.Properties.Appearance.Options.UseFont = True
        Me.cboEndBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEndBrand.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboEndBrand.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboEndBrand.Size = New System.Drawing.Size(173, 40)
        Me.cboEndBrand.TabIndex = 68
        '
        'AcCardBindingSource
        '
        Me.AcCardBindingSource.DataMember = "AcCard"
        Me.AcCardBindingSource.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcSmBindingSource
        '
        Me.AcSmBindingSource.DataMember = "AcSm"
        Me.AcSmBindingSource.DataSource = Me.LookUpDataSet
        '
        'AcPersonalBindingSource
        '
        Me.AcPersonalBindingSource.DataMember = "AcPersonal"
        Me.AcPersonalBindingSource.DataSource = Me.LookUpDataSet
        '
        'TerminalBindingSource
        '
        Me.TerminalBindingSource.DataMember = "Terminal"
        Me.TerminalBindingSource.DataSource = Me.LookUpDataSet
        '
        'AcSmTableAdapter
        '
        Me.AcSmTableAdapter.ClearBeforeFill = True
        '
        'AcPersonalTableAdapter
        '
        Me.AcPersonalTableAdapter.ClearBeforeFill = True
        '
        'TerminalTableAdapter
        '
        Me.TerminalTableAdapter.ClearBeforeFill = True
        '
        'AcCardTableAdapter
        '
        Me.AcCardTableAdapter.ClearBeforeFill = True
        '
        'SysTerminalCounterHistBindingSource
        '
        Me.SysTerminalCounterHistBindingSource.DataMember = "SysTerminalCounterHist"
        Me.SysTerminalCounterHistBindingSource.DataSource = Me.LookUpDataSet
        '
        'SysTerminalCounterHistTableAdapter
        '
        Me.SysTerminalCounterHistTableAdapter.ClearBeforeFill = True
        '
        'frmRptPurchaseHistoryReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlRight)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmRptPurchaseHistoryReport"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPreviewReport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        CType(Me.FnbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlBottom.PerformLayout()
        CType(Me.dtpStaTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStaTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpCalendar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpCalendar.ResumeLayout(False)
        Me.ExpCalendar.PerformLayout()
        CType(Me.pnlRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.ExpCondition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpCondition.ResumeLayout(False)
        Me.ExpCondition.PerformLayout()
        CType(Me.cboStaStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboColumnOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboRowOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStaCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboEndBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcSmBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcPersonalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SysTerminalCounterHistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptCashSales As Stimulsoft.Report.StiReport
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents btnDesign As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents LookUpDataSet As LookUpDataSet
    Friend WithEvents AcSmBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcSmTableAdapter As LookUpDataSetTableAdapters.AcSmTableAdapter
    Friend WithEvents AcPersonalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcPersonalTableAdapter As LookUpDataSetTableAdapters.AcPersonalTableAdapter
    Friend WithEvents TerminalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TerminalTableAdapter As LookUpDataSetTableAdapters.TerminalTableAdapter
    Friend WithEvents AcCardBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcCardTableAdapter As LookUpDataSetTableAdapters.AcCardTableAdapter
    Friend WithEvents SysTerminalCounterHistBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SysTerminalCounterHistTableAdapter As LookUpDataSetTableAdapters.SysTerminalCounterHistTableAdapter
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents Label3 As Label
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtpStaTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpEndTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ExpCalendar As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlRight As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cboEndGroup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndBrand As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndCustomer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaCategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndCategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboColumnOrder As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboRowOrder As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ExpCondition As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStaCustomer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaGroup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaBrand As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboStaStock As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboEndStock As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblStatus As Label
    Friend WithEvents Label1 As Label
End Class
