<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankInReconDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBankInReconDetails))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtExcessShort = New DevExpress.XtraEditors.TextEdit()
        Me.txtLoose = New DevExpress.XtraEditors.TextEdit()
        Me.txtOtherRemark = New DevExpress.XtraEditors.TextEdit()
        Me.txtOtherAmount = New DevExpress.XtraEditors.TextEdit()
        Me.txtPettyCashRemark = New DevExpress.XtraEditors.TextEdit()
        Me.txtPettyCashAmount = New DevExpress.XtraEditors.TextEdit()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.lblOutstandingAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalCollectionAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblDocumentNo = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblSalesDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtActionDate = New DevExpress.XtraEditors.DateEdit()
        Me.txtBankInRemark = New DevExpress.XtraEditors.TextEdit()
        Me.txtBankInAmount = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtExcessShort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLoose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPettyCashRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPettyCashAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtActionDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtActionDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBankInRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBankInAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(749, 80)
        Me.Panel1.TabIndex = 15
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
        Me.btnKeyboard.Location = New System.Drawing.Point(593, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 100
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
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
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(652, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(97, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(30, 1, 20, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(44, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnSave)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.txtExcessShort)
        Me.PanelControl1.Controls.Add(Me.txtLoose)
        Me.PanelControl1.Controls.Add(Me.txtOtherRemark)
        Me.PanelControl1.Controls.Add(Me.txtOtherAmount)
        Me.PanelControl1.Controls.Add(Me.txtPettyCashRemark)
        Me.PanelControl1.Controls.Add(Me.txtPettyCashAmount)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl1.Controls.Add(Me.lblOutstandingAmount)
        Me.PanelControl1.Controls.Add(Me.lblTotalCollectionAmount)
        Me.PanelControl1.Controls.Add(Me.lblDocumentNo)
        Me.PanelControl1.Controls.Add(Me.lblTime)
        Me.PanelControl1.Controls.Add(Me.lblSalesDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.dtActionDate)
        Me.PanelControl1.Controls.Add(Me.txtBankInRemark)
        Me.PanelControl1.Controls.Add(Me.txtBankInAmount)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(749, 645)
        Me.PanelControl1.TabIndex = 16
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnSave.Location = New System.Drawing.Point(252, 571)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(195, 51)
        Me.btnSave.TabIndex = 151
        Me.btnSave.Text = "Update Bank In Reconcilation"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(371, 427)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(181, 14)
        Me.LabelControl11.TabIndex = 150
        Me.LabelControl11.Text = "E.G. TNG tdw00026597684, Incentive"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(371, 356)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(134, 14)
        Me.LabelControl10.TabIndex = 149
        Me.LabelControl10.Text = "E.G.  PETTYCASH JAN2022"
        '
        'txtExcessShort
        '
        Me.txtExcessShort.Location = New System.Drawing.Point(69, 505)
        Me.txtExcessShort.Name = "txtExcessShort"
        Me.txtExcessShort.Properties.AdvancedModeOptions.Label = "Excess/Short"
        Me.txtExcessShort.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExcessShort.Properties.Appearance.Options.UseFont = True
        Me.txtExcessShort.Properties.ReadOnly = True
        Me.txtExcessShort.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtExcessShort.Properties.UseReadOnlyAppearance = False
        Me.txtExcessShort.Size = New System.Drawing.Size(278, 40)
        Me.txtExcessShort.TabIndex = 148
        '
        'txtLoose
        '
        Me.txtLoose.EditValue = ""
        Me.txtLoose.Location = New System.Drawing.Point(69, 446)
        Me.txtLoose.Name = "txtLoose"
        Me.txtLoose.Properties.AdvancedModeOptions.Label = "Loose Change"
        Me.txtLoose.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoose.Properties.Appearance.Options.UseFont = True
        Me.txtLoose.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtLoose.Size = New System.Drawing.Size(278, 40)
        Me.txtLoose.TabIndex = 147
        '
        'txtOtherRemark
        '
        Me.txtOtherRemark.Location = New System.Drawing.Point(371, 381)
        Me.txtOtherRemark.Name = "txtOtherRemark"
        Me.txtOtherRemark.Properties.AdvancedModeOptions.Label = "Miscellaneous Remark"
        Me.txtOtherRemark.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtherRemark.Properties.Appearance.Options.UseFont = True
        Me.txtOtherRemark.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtOtherRemark.Size = New System.Drawing.Size(267, 40)
        Me.txtOtherRemark.TabIndex = 146
        '
        'txtOtherAmount
        '
        Me.txtOtherAmount.EditValue = ""
        Me.txtOtherAmount.Location = New System.Drawing.Point(69, 381)
        Me.txtOtherAmount.Name = "txtOtherAmount"
        Me.txtOtherAmount.Properties.AdvancedModeOptions.Label = "Miscellaneous Amount"
        Me.txtOtherAmount.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOtherAmount.Properties.Appearance.Options.UseFont = True
        Me.txtOtherAmount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtOtherAmount.Size = New System.Drawing.Size(278, 40)
        Me.txtOtherAmount.TabIndex = 145
        '
        'txtPettyCashRemark
        '
        Me.txtPettyCashRemark.Location = New System.Drawing.Point(371, 314)
        Me.txtPettyCashRemark.Name = "txtPettyCashRemark"
        Me.txtPettyCashRemark.Properties.AdvancedModeOptions.Label = "Petty Cash Remark"
        Me.txtPettyCashRemark.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPettyCashRemark.Properties.Appearance.Options.UseFont = True
        Me.txtPettyCashRemark.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPettyCashRemark.Size = New System.Drawing.Size(267, 40)
        Me.txtPettyCashRemark.TabIndex = 144
        '
        'txtPettyCashAmount
        '
        Me.txtPettyCashAmount.EditValue = ""
        Me.txtPettyCashAmount.Location = New System.Drawing.Point(69, 314)
        Me.txtPettyCashAmount.Name = "txtPettyCashAmount"
        Me.txtPettyCashAmount.Properties.AdvancedModeOptions.Label = "Petty Cash Withdrawal Amount"
        Me.txtPettyCashAmount.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPettyCashAmount.Properties.Appearance.Options.UseFont = True
        Me.txtPettyCashAmount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPettyCashAmount.Size = New System.Drawing.Size(278, 40)
        Me.txtPettyCashAmount.TabIndex = 143
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.LineColor = System.Drawing.Color.Gray
        Me.SeparatorControl1.Location = New System.Drawing.Point(48, 160)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(665, 23)
        Me.SeparatorControl1.TabIndex = 142
        '
        'lblOutstandingAmount
        '
        Me.lblOutstandingAmount.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutstandingAmount.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblOutstandingAmount.Appearance.Options.UseFont = True
        Me.lblOutstandingAmount.Appearance.Options.UseForeColor = True
        Me.lblOutstandingAmount.Location = New System.Drawing.Point(316, 135)
        Me.lblOutstandingAmount.Name = "lblOutstandingAmount"
        Me.lblOutstandingAmount.Size = New System.Drawing.Size(81, 19)
        Me.lblOutstandingAmount.TabIndex = 141
        Me.lblOutstandingAmount.Text = "100000000"
        '
        'lblTotalCollectionAmount
        '
        Me.lblTotalCollectionAmount.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCollectionAmount.Appearance.Options.UseFont = True
        Me.lblTotalCollectionAmount.Location = New System.Drawing.Point(89, 135)
        Me.lblTotalCollectionAmount.Name = "lblTotalCollectionAmount"
        Me.lblTotalCollectionAmount.Size = New System.Drawing.Size(81, 18)
        Me.lblTotalCollectionAmount.TabIndex = 140
        Me.lblTotalCollectionAmount.Text = "100000000"
        '
        'lblDocumentNo
        '
        Me.lblDocumentNo.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumentNo.Appearance.Options.UseFont = True
        Me.lblDocumentNo.Location = New System.Drawing.Point(496, 47)
        Me.lblDocumentNo.Name = "lblDocumentNo"
        Me.lblDocumentNo.Size = New System.Drawing.Size(27, 18)
        Me.lblDocumentNo.TabIndex = 139
        Me.lblDocumentNo.Text = "001"
        '
        'lblTime
        '
        Me.lblTime.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Appearance.Options.UseFont = True
        Me.lblTime.Location = New System.Drawing.Point(316, 47)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(40, 18)
        Me.lblTime.TabIndex = 138
        Me.lblTime.Text = "11:11"
        '
        'lblSalesDate
        '
        Me.lblSalesDate.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesDate.Appearance.Options.UseFont = True
        Me.lblSalesDate.Location = New System.Drawing.Point(89, 47)
        Me.lblSalesDate.Name = "lblSalesDate"
        Me.lblSalesDate.Size = New System.Drawing.Size(98, 18)
        Me.lblSalesDate.TabIndex = 137
        Me.lblSalesDate.Text = "2022 - 01 - 20"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(316, 100)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(165, 17)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Outstanding Amount(RM)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(89, 100)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(143, 17)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Sys Log Amount (RM)"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(496, 25)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Bank In ID"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(316, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 16)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Time"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(89, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Sales Date"
        '
        'dtActionDate
        '
        Me.dtActionDate.EditValue = Nothing
        Me.dtActionDate.Location = New System.Drawing.Point(214, 189)
        Me.dtActionDate.Name = "dtActionDate"
        Me.dtActionDate.Properties.AdvancedModeOptions.Label = "Bank In Date"
        Me.dtActionDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtActionDate.Properties.Appearance.Options.UseFont = True
        Me.dtActionDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtActionDate.Properties.CalendarTimeEditing = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtActionDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtActionDate.Properties.CalendarTimeProperties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtActionDate.Properties.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtActionDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtActionDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtActionDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.dtActionDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.dtActionDate.Properties.MaskSettings.Set("mask", "yyyy-MM-dd")
        Me.dtActionDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dtActionDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtActionDate.Size = New System.Drawing.Size(278, 40)
        Me.dtActionDate.TabIndex = 2
        '
        'txtBankInRemark
        '
        Me.txtBankInRemark.EditValue = "Deposit"
        Me.txtBankInRemark.Location = New System.Drawing.Point(371, 253)
        Me.txtBankInRemark.Name = "txtBankInRemark"
        Me.txtBankInRemark.Properties.AdvancedModeOptions.Label = "Bank In Remark"
        Me.txtBankInRemark.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankInRemark.Properties.Appearance.Options.UseFont = True
        Me.txtBankInRemark.Properties.ReadOnly = True
        Me.txtBankInRemark.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBankInRemark.Size = New System.Drawing.Size(267, 40)
        Me.txtBankInRemark.TabIndex = 1
        '
        'txtBankInAmount
        '
        Me.txtBankInAmount.EditValue = ""
        Me.txtBankInAmount.Location = New System.Drawing.Point(69, 253)
        Me.txtBankInAmount.Name = "txtBankInAmount"
        Me.txtBankInAmount.Properties.AdvancedModeOptions.Label = "Bank In Amount*"
        Me.txtBankInAmount.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankInAmount.Properties.Appearance.Options.UseFont = True
        Me.txtBankInAmount.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBankInAmount.Size = New System.Drawing.Size(278, 40)
        Me.txtBankInAmount.TabIndex = 0
        '
        'frmBankInReconDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(749, 725)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBankInReconDetails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBankInReconDetails"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtExcessShort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLoose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPettyCashRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPettyCashAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtActionDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtActionDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBankInRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBankInAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtBankInRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBankInAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtActionDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblSalesDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtExcessShort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLoose As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOtherRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOtherAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPettyCashRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPettyCashAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents lblOutstandingAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalCollectionAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDocumentNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
End Class
