Partial Class frmEInvoiceBuyerInfoFill
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEInvoiceBuyerInfoFill))
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.lblValidationStatus = New DevExpress.XtraEditors.LabelControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSendEInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRetrieveStatus = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSubmitEInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveNGenerate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChangeStatus = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtDocumentno = New DevExpress.XtraEditors.TextEdit()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblInvoiceCreatedDate = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAcceptanceStatus = New DevExpress.XtraEditors.LabelControl()
        Me.grpInfo = New System.Windows.Forms.GroupBox()
        Me.btnGeneralTinList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnValidate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBuyerName = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerSST = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerContact = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerTIN = New DevExpress.XtraEditors.TextEdit()
        Me.grpAddress = New System.Windows.Forms.GroupBox()
        Me.cboBuyerState = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtBuyerAddress = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerPostal = New DevExpress.XtraEditors.TextEdit()
        Me.grpID = New System.Windows.Forms.GroupBox()
        Me.cbIDType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBuyerBRN = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerArmy = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerNRIC = New DevExpress.XtraEditors.TextEdit()
        Me.txtBuyerPassport = New DevExpress.XtraEditors.TextEdit()
        Me.rptCashSales = New Stimulsoft.Report.StiReport()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.popGeneralTIN = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.bbtnGeneralTin = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnForeignTin = New DevExpress.XtraBars.BarButtonItem()
        Me.bbtnGovTin = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnDesign = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.txtDocumentno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.grpInfo.SuspendLayout()
        CType(Me.txtBuyerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerSST.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerTIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAddress.SuspendLayout()
        CType(Me.cboBuyerState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpID.SuspendLayout()
        CType(Me.cbIDType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerBRN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerArmy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerNRIC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuyerPassport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popGeneralTIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnKeyboard)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Controls.Add(Me.lblValidationStatus)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 80)
        Me.pnlTop.TabIndex = 71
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
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.icon_close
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
        Me.lblFormText.Size = New System.Drawing.Size(231, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Generate E-Invoice"
        '
        'lblValidationStatus
        '
        Me.lblValidationStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValidationStatus.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblValidationStatus.Appearance.Options.UseFont = True
        Me.lblValidationStatus.Appearance.Options.UseForeColor = True
        Me.lblValidationStatus.Location = New System.Drawing.Point(295, 42)
        Me.lblValidationStatus.Name = "lblValidationStatus"
        Me.lblValidationStatus.Size = New System.Drawing.Size(97, 23)
        Me.lblValidationStatus.TabIndex = 2
        Me.lblValidationStatus.Text = "Validation"
        Me.lblValidationStatus.Visible = False
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.XtraScrollableControl1.Appearance.Options.UseBackColor = True
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl1)
        Me.XtraScrollableControl1.Controls.Add(Me.PanelControl2)
        Me.XtraScrollableControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 80)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(1024, 688)
        Me.XtraScrollableControl1.TabIndex = 72
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSendEInvoice)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSave)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnRetrieveStatus)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSubmitEInvoice)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSaveNGenerate)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnChangeStatus)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(135, 0)
        Me.FlowLayoutPanel1.MaximumSize = New System.Drawing.Size(1024, 93)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10, 10, 0, 10)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(889, 93)
        Me.FlowLayoutPanel1.TabIndex = 23
        '
        'btnSendEInvoice
        '
        Me.btnSendEInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendEInvoice.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSendEInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendEInvoice.Appearance.Options.UseBackColor = True
        Me.btnSendEInvoice.Appearance.Options.UseFont = True
        Me.btnSendEInvoice.Appearance.Options.UseTextOptions = True
        Me.btnSendEInvoice.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnSendEInvoice.Location = New System.Drawing.Point(714, 13)
        Me.btnSendEInvoice.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnSendEInvoice.Name = "btnSendEInvoice"
        Me.btnSendEInvoice.Size = New System.Drawing.Size(145, 62)
        Me.btnSendEInvoice.TabIndex = 25
        Me.btnSendEInvoice.Text = "Send Via Whatsapp/Email"
        Me.btnSendEInvoice.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(582, 13)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(109, 62)
        Me.btnSave.TabIndex = 22
        Me.btnSave.Text = "Preview"
        Me.btnSave.Visible = False
        '
        'btnRetrieveStatus
        '
        Me.btnRetrieveStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRetrieveStatus.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRetrieveStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetrieveStatus.Appearance.Options.UseBackColor = True
        Me.btnRetrieveStatus.Appearance.Options.UseFont = True
        Me.btnRetrieveStatus.Appearance.Options.UseTextOptions = True
        Me.btnRetrieveStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnRetrieveStatus.Location = New System.Drawing.Point(428, 13)
        Me.btnRetrieveStatus.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnRetrieveStatus.Name = "btnRetrieveStatus"
        Me.btnRetrieveStatus.Size = New System.Drawing.Size(131, 62)
        Me.btnRetrieveStatus.TabIndex = 23
        Me.btnRetrieveStatus.Text = "Retrieve Status"
        '
        'btnSubmitEInvoice
        '
        Me.btnSubmitEInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubmitEInvoice.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSubmitEInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubmitEInvoice.Appearance.Options.UseBackColor = True
        Me.btnSubmitEInvoice.Appearance.Options.UseFont = True
        Me.btnSubmitEInvoice.Appearance.Options.UseTextOptions = True
        Me.btnSubmitEInvoice.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnSubmitEInvoice.Location = New System.Drawing.Point(255, 13)
        Me.btnSubmitEInvoice.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnSubmitEInvoice.Name = "btnSubmitEInvoice"
        Me.btnSubmitEInvoice.Size = New System.Drawing.Size(150, 62)
        Me.btnSubmitEInvoice.TabIndex = 27
        Me.btnSubmitEInvoice.Text = "Submit E-Invoice"
        '
        'btnSaveNGenerate
        '
        Me.btnSaveNGenerate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveNGenerate.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSaveNGenerate.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveNGenerate.Appearance.Options.UseBackColor = True
        Me.btnSaveNGenerate.Appearance.Options.UseFont = True
        Me.btnSaveNGenerate.Appearance.Options.UseTextOptions = True
        Me.btnSaveNGenerate.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnSaveNGenerate.Location = New System.Drawing.Point(82, 13)
        Me.btnSaveNGenerate.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnSaveNGenerate.Name = "btnSaveNGenerate"
        Me.btnSaveNGenerate.Size = New System.Drawing.Size(150, 62)
        Me.btnSaveNGenerate.TabIndex = 24
        Me.btnSaveNGenerate.Text = "Save Buyer Info"
        Me.btnSaveNGenerate.Visible = False
        '
        'btnChangeStatus
        '
        Me.btnChangeStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeStatus.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnChangeStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeStatus.Appearance.Options.UseBackColor = True
        Me.btnChangeStatus.Appearance.Options.UseFont = True
        Me.btnChangeStatus.Appearance.Options.UseTextOptions = True
        Me.btnChangeStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnChangeStatus.Location = New System.Drawing.Point(727, 81)
        Me.btnChangeStatus.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnChangeStatus.Name = "btnChangeStatus"
        Me.btnChangeStatus.Size = New System.Drawing.Size(132, 62)
        Me.btnChangeStatus.TabIndex = 26
        Me.btnChangeStatus.Text = "Change Status (For Testing)"
        Me.btnChangeStatus.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDocumentno)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.grpInfo)
        Me.GroupBox1.Controls.Add(Me.grpAddress)
        Me.GroupBox1.Controls.Add(Me.grpID)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 573)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Buyer's Details"
        '
        'txtDocumentno
        '
        Me.txtDocumentno.Location = New System.Drawing.Point(626, 29)
        Me.txtDocumentno.Name = "txtDocumentno"
        Me.txtDocumentno.Properties.AdvancedModeOptions.Label = "Document No"
        Me.txtDocumentno.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumentno.Properties.Appearance.Options.UseFont = True
        Me.txtDocumentno.Properties.ReadOnly = True
        Me.txtDocumentno.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDocumentno.Properties.UseReadOnlyAppearance = False
        Me.txtDocumentno.Size = New System.Drawing.Size(349, 46)
        Me.txtDocumentno.TabIndex = 23
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblInvoiceCreatedDate)
        Me.GroupBox5.Controls.Add(Me.LabelControl6)
        Me.GroupBox5.Controls.Add(Me.lblAcceptanceStatus)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GroupBox5.Location = New System.Drawing.Point(626, 423)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(349, 138)
        Me.GroupBox5.TabIndex = 22
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Status"
        '
        'lblInvoiceCreatedDate
        '
        Me.lblInvoiceCreatedDate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceCreatedDate.Appearance.Options.UseFont = True
        Me.lblInvoiceCreatedDate.Location = New System.Drawing.Point(22, 99)
        Me.lblInvoiceCreatedDate.Name = "lblInvoiceCreatedDate"
        Me.lblInvoiceCreatedDate.Size = New System.Drawing.Size(208, 23)
        Me.lblInvoiceCreatedDate.TabIndex = 5
        Me.lblInvoiceCreatedDate.Text = "14-09-2024 14:30 PM"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(22, 80)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = "E-Invoice Validated On"
        '
        'lblAcceptanceStatus
        '
        Me.lblAcceptanceStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcceptanceStatus.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAcceptanceStatus.Appearance.Options.UseFont = True
        Me.lblAcceptanceStatus.Appearance.Options.UseForeColor = True
        Me.lblAcceptanceStatus.Location = New System.Drawing.Point(22, 35)
        Me.lblAcceptanceStatus.Name = "lblAcceptanceStatus"
        Me.lblAcceptanceStatus.Size = New System.Drawing.Size(97, 23)
        Me.lblAcceptanceStatus.TabIndex = 3
        Me.lblAcceptanceStatus.Text = "Validation"
        '
        'grpInfo
        '
        Me.grpInfo.Controls.Add(Me.btnGeneralTinList)
        Me.grpInfo.Controls.Add(Me.btnValidate)
        Me.grpInfo.Controls.Add(Me.txtBuyerName)
        Me.grpInfo.Controls.Add(Me.txtBuyerEmail)
        Me.grpInfo.Controls.Add(Me.txtBuyerSST)
        Me.grpInfo.Controls.Add(Me.txtBuyerContact)
        Me.grpInfo.Controls.Add(Me.txtBuyerTIN)
        Me.grpInfo.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grpInfo.Location = New System.Drawing.Point(13, 24)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(591, 224)
        Me.grpInfo.TabIndex = 21
        Me.grpInfo.TabStop = False
        Me.grpInfo.Text = "Buyer's Info"
        '
        'btnGeneralTinList
        '
        Me.btnGeneralTinList.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGeneralTinList.Appearance.Options.UseFont = True
        Me.btnGeneralTinList.Appearance.Options.UseTextOptions = True
        Me.btnGeneralTinList.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnGeneralTinList.Location = New System.Drawing.Point(466, 164)
        Me.btnGeneralTinList.Name = "btnGeneralTinList"
        Me.BarManager1.SetPopupContextMenu(Me.btnGeneralTinList, Me.popGeneralTIN)
        Me.btnGeneralTinList.Size = New System.Drawing.Size(103, 40)
        Me.btnGeneralTinList.TabIndex = 7
        Me.btnGeneralTinList.Text = "Choose General TIN"
        '
        'btnValidate
        '
        Me.btnValidate.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnValidate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValidate.Appearance.Options.UseBackColor = True
        Me.btnValidate.Appearance.Options.UseFont = True
        Me.btnValidate.Location = New System.Drawing.Point(357, 164)
        Me.btnValidate.Name = "btnValidate"
        Me.btnValidate.Size = New System.Drawing.Size(103, 40)
        Me.btnValidate.TabIndex = 6
        Me.btnValidate.Text = "Validate"
        '
        'txtBuyerName
        '
        Me.txtBuyerName.Location = New System.Drawing.Point(20, 22)
        Me.txtBuyerName.Name = "txtBuyerName"
        Me.txtBuyerName.Properties.AdvancedModeOptions.Label = "Name*"
        Me.txtBuyerName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyerName.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerName.Size = New System.Drawing.Size(549, 40)
        Me.txtBuyerName.TabIndex = 1
        '
        'txtBuyerEmail
        '
        Me.txtBuyerEmail.Location = New System.Drawing.Point(20, 68)
        Me.txtBuyerEmail.Name = "txtBuyerEmail"
        Me.txtBuyerEmail.Properties.AdvancedModeOptions.Label = "Email"
        Me.txtBuyerEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyerEmail.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerEmail.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerEmail.Size = New System.Drawing.Size(279, 40)
        Me.txtBuyerEmail.TabIndex = 2
        '
        'txtBuyerSST
        '
        Me.txtBuyerSST.Location = New System.Drawing.Point(20, 114)
        Me.txtBuyerSST.Name = "txtBuyerSST"
        Me.txtBuyerSST.Properties.AdvancedModeOptions.Label = "SST (If Applicable)"
        Me.txtBuyerSST.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerSST.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerSST.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerSST.Size = New System.Drawing.Size(549, 40)
        Me.txtBuyerSST.TabIndex = 4
        '
        'txtBuyerContact
        '
        Me.txtBuyerContact.Location = New System.Drawing.Point(305, 68)
        Me.txtBuyerContact.Name = "txtBuyerContact"
        Me.txtBuyerContact.Properties.AdvancedModeOptions.Label = "Contact No*"
        Me.txtBuyerContact.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyerContact.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerContact.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerContact.Size = New System.Drawing.Size(264, 40)
        Me.txtBuyerContact.TabIndex = 3
        '
        'txtBuyerTIN
        '
        Me.txtBuyerTIN.Location = New System.Drawing.Point(22, 164)
        Me.txtBuyerTIN.Name = "txtBuyerTIN"
        Me.txtBuyerTIN.Properties.AdvancedModeOptions.Label = "TIN Number*"
        Me.txtBuyerTIN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyerTIN.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerTIN.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtBuyerTIN.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerTIN.Size = New System.Drawing.Size(329, 40)
        Me.txtBuyerTIN.TabIndex = 5
        '
        'grpAddress
        '
        Me.grpAddress.Controls.Add(Me.cboBuyerState)
        Me.grpAddress.Controls.Add(Me.txtBuyerAddress)
        Me.grpAddress.Controls.Add(Me.txtBuyerAddress2)
        Me.grpAddress.Controls.Add(Me.txtBuyerCity)
        Me.grpAddress.Controls.Add(Me.txtBuyerAddress1)
        Me.grpAddress.Controls.Add(Me.txtBuyerPostal)
        Me.grpAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAddress.Location = New System.Drawing.Point(13, 262)
        Me.grpAddress.Name = "grpAddress"
        Me.grpAddress.Size = New System.Drawing.Size(591, 301)
        Me.grpAddress.TabIndex = 20
        Me.grpAddress.TabStop = False
        Me.grpAddress.Text = "Buyer's Address"
        '
        'cboBuyerState
        '
        Me.cboBuyerState.EditValue = ""
        Me.cboBuyerState.Location = New System.Drawing.Point(22, 238)
        Me.cboBuyerState.Name = "cboBuyerState"
        Me.cboBuyerState.Properties.AdvancedModeOptions.Label = "State*"
        Me.cboBuyerState.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.cboBuyerState.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.cboBuyerState.Properties.Appearance.Options.UseFont = True
        Me.cboBuyerState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBuyerState.Properties.ImmediatePopup = True
        Me.cboBuyerState.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboBuyerState.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboBuyerState.Size = New System.Drawing.Size(547, 40)
        Me.cboBuyerState.TabIndex = 11
        '
        'txtBuyerAddress
        '
        Me.txtBuyerAddress.Location = New System.Drawing.Point(22, 30)
        Me.txtBuyerAddress.Name = "txtBuyerAddress"
        Me.txtBuyerAddress.Properties.AdvancedModeOptions.Label = "Address*"
        Me.txtBuyerAddress.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerAddress.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerAddress.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerAddress.Size = New System.Drawing.Size(547, 40)
        Me.txtBuyerAddress.TabIndex = 6
        '
        'txtBuyerAddress2
        '
        Me.txtBuyerAddress2.Location = New System.Drawing.Point(22, 134)
        Me.txtBuyerAddress2.Name = "txtBuyerAddress2"
        Me.txtBuyerAddress2.Properties.AdvancedModeOptions.Label = "Address 2"
        Me.txtBuyerAddress2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerAddress2.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerAddress2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerAddress2.Size = New System.Drawing.Size(547, 40)
        Me.txtBuyerAddress2.TabIndex = 8
        '
        'txtBuyerCity
        '
        Me.txtBuyerCity.Location = New System.Drawing.Point(314, 186)
        Me.txtBuyerCity.Name = "txtBuyerCity"
        Me.txtBuyerCity.Properties.AdvancedModeOptions.Label = "City*"
        Me.txtBuyerCity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerCity.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerCity.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerCity.Size = New System.Drawing.Size(255, 40)
        Me.txtBuyerCity.TabIndex = 10
        '
        'txtBuyerAddress1
        '
        Me.txtBuyerAddress1.Location = New System.Drawing.Point(22, 82)
        Me.txtBuyerAddress1.Name = "txtBuyerAddress1"
        Me.txtBuyerAddress1.Properties.AdvancedModeOptions.Label = "Address 1"
        Me.txtBuyerAddress1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerAddress1.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerAddress1.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerAddress1.Size = New System.Drawing.Size(547, 40)
        Me.txtBuyerAddress1.TabIndex = 7
        '
        'txtBuyerPostal
        '
        Me.txtBuyerPostal.Location = New System.Drawing.Point(22, 186)
        Me.txtBuyerPostal.Name = "txtBuyerPostal"
        Me.txtBuyerPostal.Properties.AdvancedModeOptions.Label = "Postal Zone"
        Me.txtBuyerPostal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerPostal.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerPostal.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerPostal.Size = New System.Drawing.Size(277, 40)
        Me.txtBuyerPostal.TabIndex = 9
        '
        'grpID
        '
        Me.grpID.Controls.Add(Me.cbIDType)
        Me.grpID.Controls.Add(Me.LabelControl1)
        Me.grpID.Controls.Add(Me.txtBuyerBRN)
        Me.grpID.Controls.Add(Me.txtBuyerArmy)
        Me.grpID.Controls.Add(Me.txtBuyerNRIC)
        Me.grpID.Controls.Add(Me.txtBuyerPassport)
        Me.grpID.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpID.Location = New System.Drawing.Point(626, 97)
        Me.grpID.Name = "grpID"
        Me.grpID.Size = New System.Drawing.Size(349, 312)
        Me.grpID.TabIndex = 19
        Me.grpID.TabStop = False
        Me.grpID.Text = "Buyer's ID"
        '
        'cbIDType
        '
        Me.cbIDType.EditValue = "NRIC"
        Me.cbIDType.Location = New System.Drawing.Point(22, 31)
        Me.cbIDType.Name = "cbIDType"
        Me.cbIDType.Properties.AdvancedModeOptions.Label = "ID Type*"
        Me.cbIDType.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.cbIDType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.cbIDType.Properties.Appearance.Options.UseFont = True
        Me.cbIDType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbIDType.Properties.ImmediatePopup = True
        Me.cbIDType.Properties.Items.AddRange(New Object() {"NRIC", "PASSPORT", "ARMY", "BRN"})
        Me.cbIDType.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cbIDType.Size = New System.Drawing.Size(303, 40)
        Me.cbIDType.TabIndex = 12
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(22, 79)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(197, 13)
        Me.LabelControl1.TabIndex = 19
        Me.LabelControl1.Text = "* For Business Claim, please select ""BRN"""
        '
        'txtBuyerBRN
        '
        Me.txtBuyerBRN.Enabled = False
        Me.txtBuyerBRN.Location = New System.Drawing.Point(22, 265)
        Me.txtBuyerBRN.Name = "txtBuyerBRN"
        Me.txtBuyerBRN.Properties.AdvancedModeOptions.Label = "BRN*"
        Me.txtBuyerBRN.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerBRN.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerBRN.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerBRN.Size = New System.Drawing.Size(303, 40)
        Me.txtBuyerBRN.TabIndex = 16
        '
        'txtBuyerArmy
        '
        Me.txtBuyerArmy.Enabled = False
        Me.txtBuyerArmy.Location = New System.Drawing.Point(22, 215)
        Me.txtBuyerArmy.Name = "txtBuyerArmy"
        Me.txtBuyerArmy.Properties.AdvancedModeOptions.Label = "Army No.*"
        Me.txtBuyerArmy.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerArmy.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerArmy.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerArmy.Size = New System.Drawing.Size(303, 40)
        Me.txtBuyerArmy.TabIndex = 15
        '
        'txtBuyerNRIC
        '
        Me.txtBuyerNRIC.Enabled = False
        Me.txtBuyerNRIC.Location = New System.Drawing.Point(22, 111)
        Me.txtBuyerNRIC.Name = "txtBuyerNRIC"
        Me.txtBuyerNRIC.Properties.AdvancedModeOptions.Label = "NRIC*"
        Me.txtBuyerNRIC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerNRIC.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerNRIC.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerNRIC.Size = New System.Drawing.Size(303, 40)
        Me.txtBuyerNRIC.TabIndex = 13
        '
        'txtBuyerPassport
        '
        Me.txtBuyerPassport.Enabled = False
        Me.txtBuyerPassport.Location = New System.Drawing.Point(22, 163)
        Me.txtBuyerPassport.Name = "txtBuyerPassport"
        Me.txtBuyerPassport.Properties.AdvancedModeOptions.Label = "Passport*"
        Me.txtBuyerPassport.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txtBuyerPassport.Properties.Appearance.Options.UseFont = True
        Me.txtBuyerPassport.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBuyerPassport.Size = New System.Drawing.Size(303, 40)
        Me.txtBuyerPassport.TabIndex = 14
        '
        'rptCashSales
        '
        Me.rptCashSales.CookieContainer = Nothing
        Me.rptCashSales.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptCashSales.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptCashSales.ReportAlias = "Report"
        Me.rptCashSales.ReportGuid = "fbffe12fa4324c9b8e7ece6fb31e0ff5"
        Me.rptCashSales.ReportImage = Nothing
        Me.rptCashSales.ReportName = "Report"
        Me.rptCashSales.ReportSource = resources.GetString("rptCashSales.ReportSource")
        Me.rptCashSales.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptCashSales.SaveReportInResources = False
        Me.rptCashSales.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.CSharp
        Me.rptCashSales.UseProgressInThread = False
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.bbtnGeneralTin, Me.bbtnForeignTin, Me.bbtnGovTin})
        Me.BarManager1.MaxItemId = 5
        '
        'popGeneralTIN
        '
        Me.popGeneralTIN.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnGeneralTin), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnForeignTin), New DevExpress.XtraBars.LinkPersistInfo(Me.bbtnGovTin)})
        Me.popGeneralTIN.Manager = Me.BarManager1
        Me.popGeneralTIN.Name = "popGeneralTIN"
        '
        'bbtnGeneralTin
        '
        Me.bbtnGeneralTin.Caption = "General Public's TIN"
        Me.bbtnGeneralTin.Id = 2
        Me.bbtnGeneralTin.Name = "bbtnGeneralTin"
        '
        'bbtnForeignTin
        '
        Me.bbtnForeignTin.Caption = "Foreign Buyer's TIN"
        Me.bbtnForeignTin.Id = 3
        Me.bbtnForeignTin.Name = "bbtnForeignTin"
        '
        'bbtnGovTin
        '
        Me.bbtnGovTin.Caption = "Goverment Authority's TIN"
        Me.bbtnGovTin.Id = 4
        Me.bbtnGovTin.Name = "bbtnGovTin"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1024, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 768)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1024, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 768)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1024, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 768)
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.MinimumSize = New System.Drawing.Size(1024, 595)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1024, 595)
        Me.PanelControl1.TabIndex = 24
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl2.Controls.Add(Me.PanelControl3)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 595)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1024, 93)
        Me.PanelControl2.TabIndex = 25
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.btnDesign)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(135, 93)
        Me.PanelControl3.TabIndex = 0
        '
        'btnDesign
        '
        Me.btnDesign.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesign.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDesign.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDesign.Appearance.Options.UseBackColor = True
        Me.btnDesign.Appearance.Options.UseFont = True
        Me.btnDesign.Location = New System.Drawing.Point(13, 19)
        Me.btnDesign.Margin = New System.Windows.Forms.Padding(3, 3, 20, 3)
        Me.btnDesign.Name = "btnDesign"
        Me.btnDesign.Size = New System.Drawing.Size(109, 62)
        Me.btnDesign.TabIndex = 23
        Me.btnDesign.Text = "Design"
        '
        'frmEInvoiceBuyerInfoFill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmEInvoiceBuyerInfoFill"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEInvoiceBuyerInfoFill"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.txtDocumentno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.grpInfo.ResumeLayout(False)
        CType(Me.txtBuyerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerSST.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerTIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAddress.ResumeLayout(False)
        CType(Me.cboBuyerState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerPostal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpID.ResumeLayout(False)
        Me.grpID.PerformLayout()
        CType(Me.cbIDType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerBRN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerArmy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerNRIC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyerPassport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popGeneralTIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
