Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnCloseCounter.Appearance.Options.UseForeColor = True
        Me.btnCloseCounter.Appearance.Options.UseTextOptions = True
        Me.btnCloseCounter.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCloseCounter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCloseCounter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCloseCounter.ImageOptions.Image = CType(resources.GetObject("btnCloseCounter.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCloseCounter.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnCloseCounter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCloseCounter.Location = New System.Drawing.Point(0, 0)
        Me.btnCloseCounter.Name = "btnCloseCounter"
        Me.btnCloseCounter.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCloseCounter.Size = New System.Drawing.Size(80, 85)
        Me.btnCloseCounter.TabIndex = 87
        Me.btnCloseCounter.Text = "Close Counter"
        Me.btnCloseCounter.ToolTip = "Alt+ C"
        '
        'pnlOpenCounter
        '
        Me.pnlOpenCounter.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlOpenCounter.Appearance.Options.UseBackColor = True
        Me.pnlOpenCounter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOpenCounter.Controls.Add(Me.btnOpenCounter)
        Me.pnlOpenCounter.Location = New System.Drawing.Point(13, 146)
        Me.pnlOpenCounter.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlOpenCounter.Name = "pnlOpenCounter"
        Me.pnlOpenCounter.Size = New System.Drawing.Size(80, 85)
        Me.pnlOpenCounter.TabIndex = 96
        '
        'btnOpenCounter
        '
        Me.btnOpenCounter.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenCounter.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenCounter.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOpenCounter.Appearance.Options.UseBackColor = True
        Me.btnOpenCounter.Appearance.Options.UseFont = True
        Me.btnOpenCounter.Appearance.Options.UseForeColor = True
        Me.btnOpenCounter.Appearance.Options.UseTextOptions = True
        Me.btnOpenCounter.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnOpenCounter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOpenCounter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpenCounter.ImageOptions.Image = My.Resources.Resources.opencounter_40
        Me.btnOpenCounter.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnOpenCounter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOpenCounter.Location = New System.Drawing.Point(0, 0)
        Me.btnOpenCounter.Name = "btnOpenCounter"
        Me.btnOpenCounter.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOpenCounter.Size = New System.Drawing.Size(80, 85)
        Me.btnOpenCounter.TabIndex = 87
        Me.btnOpenCounter.Text = "Open Counter"
        Me.btnOpenCounter.ToolTip = "Alt + O"
        '
        'pnlPreviewReport
        '
        Me.pnlPreviewReport.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlPreviewReport.Appearance.Options.UseBackColor = True
        Me.pnlPreviewReport.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPreviewReport.Controls.Add(Me.btnPreviewReport)
        Me.pnlPreviewReport.Location = New System.Drawing.Point(208, 50)
        Me.pnlPreviewReport.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlPreviewReport.Name = "pnlPreviewReport"
        Me.pnlPreviewReport.Size = New System.Drawing.Size(80, 85)
        Me.pnlPreviewReport.TabIndex = 95
        '
        'btnPreviewReport
        '
        Me.btnPreviewReport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPreviewReport.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreviewReport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPreviewReport.Appearance.Options.UseBackColor = True
        Me.btnPreviewReport.Appearance.Options.UseFont = True
        Me.btnPreviewReport.Appearance.Options.UseForeColor = True
        Me.btnPreviewReport.Appearance.Options.UseTextOptions = True
        Me.btnPreviewReport.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPreviewReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPreviewReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPreviewReport.ImageOptions.Image = CType(resources.GetObject("btnPreviewReport.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPreviewReport.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnPreviewReport.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPreviewReport.Location = New System.Drawing.Point(0, 0)
        Me.btnPreviewReport.Name = "btnPreviewReport"
        Me.btnPreviewReport.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPreviewReport.Size = New System.Drawing.Size(80, 85)
        Me.btnPreviewReport.TabIndex = 87
        Me.btnPreviewReport.Text = "Reports"
        Me.btnPreviewReport.ToolTip = "Ctrl + F"
        '
        'pnlCashInOut
        '
        Me.pnlCashInOut.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlCashInOut.Appearance.Options.UseBackColor = True
        Me.pnlCashInOut.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlCashInOut.Controls.Add(Me.btnCashInOut)
        Me.pnlCashInOut.Location = New System.Drawing.Point(209, 147)
        Me.pnlCashInOut.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlCashInOut.Name = "pnlCashInOut"
        Me.pnlCashInOut.Size = New System.Drawing.Size(80, 85)
        Me.pnlCashInOut.TabIndex = 94
        '
        'btnCashInOut
        '
        Me.btnCashInOut.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCashInOut.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCashInOut.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCashInOut.Appearance.Options.UseBackColor = True
        Me.btnCashInOut.Appearance.Options.UseFont = True
        Me.btnCashInOut.Appearance.Options.UseForeColor = True
        Me.btnCashInOut.Appearance.Options.UseTextOptions = True
        Me.btnCashInOut.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCashInOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCashInOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCashInOut.ImageOptions.Image = CType(resources.GetObject("btnCashInOut.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCashInOut.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnCashInOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCashInOut.Location = New System.Drawing.Point(0, 0)
        Me.btnCashInOut.Name = "btnCashInOut"
        Me.btnCashInOut.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCashInOut.Size = New System.Drawing.Size(80, 85)
        Me.btnCashInOut.TabIndex = 87
        Me.btnCashInOut.Text = "Cash In/Out"
        Me.btnCashInOut.ToolTip = "Ctrl + S"
        '
        'pnlEnquiry
        '
        Me.pnlEnquiry.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlEnquiry.Appearance.Options.UseBackColor = True
        Me.pnlEnquiry.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlEnquiry.Controls.Add(Me.btnEnquiry)
        Me.pnlEnquiry.Location = New System.Drawing.Point(208, 246)
        Me.pnlEnquiry.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlEnquiry.Name = "pnlEnquiry"
        Me.pnlEnquiry.Size = New System.Drawing.Size(80, 85)
        Me.pnlEnquiry.TabIndex = 92
        Me.pnlEnquiry.Visible = False
        '
        'btnEnquiry
        '
        Me.btnEnquiry.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEnquiry.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnquiry.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnEnquiry.Appearance.Options.UseBackColor = True
        Me.btnEnquiry.Appearance.Options.UseFont = True
        Me.btnEnquiry.Appearance.Options.UseForeColor = True
        Me.btnEnquiry.Appearance.Options.UseTextOptions = True
        Me.btnEnquiry.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnEnquiry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEnquiry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEnquiry.ImageOptions.Image = CType(resources.GetObject("btnEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnEnquiry.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnEnquiry.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnEnquiry.Location = New System.Drawing.Point(0, 0)
        Me.btnEnquiry.Name = "btnEnquiry"
        Me.btnEnquiry.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnEnquiry.Size = New System.Drawing.Size(80, 85)
        Me.btnEnquiry.TabIndex = 87
        Me.btnEnquiry.Text = "Enquiry"
        Me.btnEnquiry.ToolTip = "Ctrl + E"
        '
        'pnlOpenDrawer
        '
        Me.pnlOpenDrawer.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlOpenDrawer.Appearance.Options.UseBackColor = True
        Me.pnlOpenDrawer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOpenDrawer.Controls.Add(Me.btnOpenDrawer)
        Me.pnlOpenDrawer.Location = New System.Drawing.Point(111, 50)
        Me.pnlOpenDrawer.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlOpenDrawer.Name = "pnlOpenDrawer"
        Me.pnlOpenDrawer.Size = New System.Drawing.Size(80, 85)
        Me.pnlOpenDrawer.TabIndex = 91
        '
        'btnOpenDrawer
        '
        Me.btnOpenDrawer.AllowFocus = False
        Me.btnOpenDrawer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOpenDrawer.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenDrawer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOpenDrawer.Appearance.Options.UseBackColor = True
        Me.btnOpenDrawer.Appearance.Options.UseFont = True
        Me.btnOpenDrawer.Appearance.Options.UseForeColor = True
        Me.btnOpenDrawer.Appearance.Options.UseTextOptions = True
        Me.btnOpenDrawer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnOpenDrawer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOpenDrawer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpenDrawer.ImageOptions.Image = CType(resources.GetObject("btnOpenDrawer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOpenDrawer.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnOpenDrawer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOpenDrawer.Location = New System.Drawing.Point(0, 0)
        Me.btnOpenDrawer.Name = "btnOpenDrawer"
        Me.btnOpenDrawer.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOpenDrawer.Size = New System.Drawing.Size(80, 85)
        Me.btnOpenDrawer.TabIndex = 87
        Me.btnOpenDrawer.Text = "Open Drawer"
        Me.btnOpenDrawer.ToolTip = "Ctrl + K"
        '
        'lblOperations
        '
        Me.lblOperations.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperations.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.lblOperations.Appearance.Options.UseFont = True
        Me.lblOperations.Appearance.Options.UseForeColor = True
        Me.lblOperations.Location = New System.Drawing.Point(16, 12)
        Me.lblOperations.Name = "lblOperations"
        Me.lblOperations.Size = New System.Drawing.Size(93, 22)
        Me.lblOperations.TabIndex = 0
        Me.lblOperations.Text = "Operations"
        '
        'tsSetting
        '
        Me.tsSetting.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsSetting.Dock = System.Windows.Forms.DockStyle.Right
        Me.tsSetting.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsSetting.ImageScalingSize = New System.Drawing.Size(70, 70)
        Me.tsSetting.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.btnCatPos, Me.btnProductPos, Me.btnItemPic, Me.btnItemModifier})
        Me.tsSetting.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsSetting.Location = New System.Drawing.Point(400, 2)
        Me.tsSetting.Name = "tsSetting"
        Me.tsSetting.Padding = New System.Windows.Forms.Padding(0)
        Me.tsSetting.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.tsSetting.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tsSetting.Size = New System.Drawing.Size(110, 589)
        Me.tsSetting.Stretch = True
        Me.tsSetting.TabIndex = 12
        Me.tsSetting.Text = "Terminal Setting"
        Me.tsSetting.Visible = False
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(109, 16)
        Me.ToolStripLabel4.Text = "Setting"
        '
        'btnCatPos
        '
        Me.btnCatPos.ForeColor = System.Drawing.Color.Black
        Me.btnCatPos.Image = CType(resources.GetObject("btnCatPos.Image"), System.Drawing.Image)
        Me.btnCatPos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCatPos.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnCatPos.Name = "btnCatPos"
        Me.btnCatPos.Size = New System.Drawing.Size(104, 89)
        Me.btnCatPos.Text = "Category Position"
        Me.btnCatPos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCatPos.ToolTipText = "Alt + C"
        Me.btnCatPos.Visible = False
        '
        'btnProductPos
        '
        Me.btnProductPos.ForeColor = System.Drawing.Color.Black
        Me.btnProductPos.Image = CType(resources.GetObject("btnProductPos.Image"), System.Drawing.Image)
        Me.btnProductPos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnProductPos.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnProductPos.Name = "btnProductPos"
        Me.btnProductPos.Size = New System.Drawing.Size(104, 89)
        Me.btnProductPos.Text = "Item Position"
        Me.btnProductPos.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnProductPos.ToolTipText = "Alt  + D"
        Me.btnProductPos.Visible = False
        '
        'btnItemPic
        '
        Me.btnItemPic.ForeColor = System.Drawing.Color.Black
        Me.btnItemPic.Image = CType(resources.GetObject("btnItemPic.Image"), System.Drawing.Image)
        Me.btnItemPic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnItemPic.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnItemPic.Name = "btnItemPic"
        Me.btnItemPic.Size = New System.Drawing.Size(104, 89)
        Me.btnItemPic.Text = "Item Picture"
        Me.btnItemPic.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnItemPic.ToolTipText = "Alt  + E"
        Me.btnItemPic.Visible = False
        '
        'btnItemModifier
        '
        Me.btnItemModifier.ForeColor = System.Drawing.Color.Black
        Me.btnItemModifier.Image = CType(resources.GetObject("btnItemModifier.Image"), System.Drawing.Image)
        Me.btnItemModifier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnItemModifier.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnItemModifier.Name = "btnItemModifier"
        Me.btnItemModifier.Size = New System.Drawing.Size(104, 89)
        Me.btnItemModifier.Text = "Item Modifier"
        Me.btnItemModifier.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnItemModifier.ToolTipText = "Alt  + F"
        Me.btnItemModifier.Visible = False
        '
        'tiFunction
        '
        Me.tiFunction.AttachedControl = Me.TabControlPanel3
        Me.tiFunction.Name = "tiFunction"
        Me.tiFunction.Text = "Functions"
        Me.tiFunction.Visible = False
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.CanvasColor = System.Drawing.Color.Gray
        Me.TabControlPanel2.Controls.Add(Me.plMainScan)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(512, 593)
        Me.TabControlPanel2.Style.Alignment = System.Drawing.StringAlignment.Far
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel2.Style.BorderWidth = 0
        Me.TabControlPanel2.Style.GradientAngle = -90
        Me.TabControlPanel2.StyleMouseDown.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel2.StyleMouseDown.BorderWidth = 0
        Me.TabControlPanel2.StyleMouseOver.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel2.StyleMouseOver.BorderWidth = 0
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.tiBarcode
        Me.TabControlPanel2.UseCustomStyle = True
        '
        'plMainScan
        '
        Me.plMainScan.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.plMainScan.Controls.Add(Me.btnStockLookup)
        Me.plMainScan.Controls.Add(Me.txtBarcode)
        Me.plMainScan.Controls.Add(Me.btnOK)
        Me.plMainScan.Controls.Add(Me.FlowLayoutPanel4)
        Me.plMainScan.Controls.Add(Me.FlowLayoutPanel3)
        Me.plMainScan.Controls.Add(Me.FlowLayoutPanel2)
        Me.plMainScan.Controls.Add(Me.FlowLayoutPanel5)
        Me.plMainScan.Controls.Add(Me.pnlProductContainer)
        Me.plMainScan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plMainScan.Location = New System.Drawing.Point(1, 1)
        Me.plMainScan.Name = "plMainScan"
        Me.plMainScan.Size = New System.Drawing.Size(510, 591)
        Me.plMainScan.TabIndex = 0
        '
        'btnStockLookup
        '
        Me.btnStockLookup.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStockLookup.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnStockLookup.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStockLookup.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnStockLookup.Appearance.Options.UseBackColor = True
        Me.btnStockLookup.Appearance.Options.UseBorderColor = True
        Me.btnStockLookup.Appearance.Options.UseFont = True
        Me.btnStockLookup.Appearance.Options.UseForeColor = True
        Me.btnStockLookup.ImageOptions.Image = My.Resources.Resources.icons8_search_32_grey
        Me.btnStockLookup.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.btnStockLookup.Location = New System.Drawing.Point(355, 281)
        Me.btnStockLookup.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnStockLookup.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnStockLookup.Name = "btnStockLookup"
        Me.btnStockLookup.Size = New System.Drawing.Size(126, 48)
        Me.btnStockLookup.TabIndex = 93
        Me.btnStockLookup.Text = "F10"
        '
        'txtBarcode
        '
        Me.txtBarcode.Location = New System.Drawing.Point(23, 280)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBarcode.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarcode.Properties.Appearance.Options.UseBackColor = True
        Me.txtBarcode.Properties.Appearance.Options.UseFont = True
        Me.txtBarcode.Properties.AutoHeight = False
        Me.txtBarcode.Properties.NullValuePrompt = "Barcode"
        Me.txtBarcode.Properties.Padding = New System.Windows.Forms.Padding(3, 3, 126, 3)
        Me.txtBarcode.Size = New System.Drawing.Size(458, 49)
        Me.txtBarcode.TabIndex = 38
        '
        'btnOK
        '
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.BackgroundImage = My.Resources.Resources.bluebox112x180
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(374, 478)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(107, 140)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "Enter"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnDot)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(23, 551)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(346, 70)
        Me.FlowLayoutPanel4.TabIndex = 66
        '
        'btn0
        '
        Me.btn0.Appearance.BackColor = System.Drawing.Color.White
        Me.btn0.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseBackColor = True
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.BackgroundImage = My.Resources.Resources.box219x60___roundedwhite
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(0, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(224, 60)
        Me.btn0.TabIndex = 0
        Me.btn0.Text = "0"
        '
        'btnDot
        '
        Me.btnDot.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.Options.UseBackColor = True
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnDot.Location = New System.Drawing.Point(234, 3)
        Me.btnDot.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDot.Size = New System.Drawing.Size(107, 60)
        Me.btnDot.TabIndex = 2
        Me.btnDot.Text = "00"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(23, 478)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(346, 70)
        Me.FlowLayoutPanel3.TabIndex = 65
        '
        'btn1
        '
        Me.btn1.Appearance.BackColor = System.Drawing.Color.White
        Me.btn1.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseBackColor = True
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.Location = New System.Drawing.Point(0, 3)
        Me.btn1.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn1.Name = "btn1"
        Me.btn1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn1.Size = New System.Drawing.Size(107, 60)
        Me.btn1.TabIndex = 3
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Appearance.BackColor = System.Drawing.Color.White
        Me.btn2.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.Options.UseBackColor = True
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.Location = New System.Drawing.Point(117, 3)
        Me.btn2.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn2.Name = "btn2"
        Me.btn2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn2.Size = New System.Drawing.Size(107, 60)
        Me.btn2.TabIndex = 4
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Appearance.BackColor = System.Drawing.Color.White
        Me.btn3.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.Options.UseBackColor = True
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.Location = New System.Drawing.Point(234, 3)
        Me.btn3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn3.Name = "btn3"
        Me.btn3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn3.Size = New System.Drawing.Size(107, 60)
        Me.btn3.TabIndex = 5
        Me.btn3.Text = "3"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn5)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn6)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnClear)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(23, 406)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(471, 70)
        Me.FlowLayoutPanel2.TabIndex = 64
        '
        'btn4
        '
        Me.btn4.Appearance.BackColor = System.Drawing.Color.White
        Me.btn4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.Options.UseBackColor = True
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Location = New System.Drawing.Point(0, 3)
        Me.btn4.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn4.Size = New System.Drawing.Size(107, 60)
        Me.btn4.TabIndex = 6
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Appearance.BackColor = System.Drawing.Color.White
        Me.btn5.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.Options.UseBackColor = True
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.BackgroundImage = CType(resources.GetObject("btn5.BackgroundImage"), System.Drawing.Image)
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.Location = New System.Drawing.Point(117, 3)
        Me.btn5.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn5.Name = "btn5"
        Me.btn5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn5.Size = New System.Drawing.Size(107, 60)
        Me.btn5.TabIndex = 7
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Appearance.BackColor = System.Drawing.Color.White
        Me.btn6.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.Options.UseBackColor = True
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.BackgroundImage = CType(resources.GetObject("btn6.BackgroundImage"), System.Drawing.Image)
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.Location = New System.Drawing.Point(234, 3)
        Me.btn6.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn6.Size = New System.Drawing.Size(107, 60)
        Me.btn6.TabIndex = 8
        Me.btn6.Text = "6"
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.BackgroundImage = My.Resources.Resources.box107x60___roundedgrey2
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(351, 3)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClear.Size = New System.Drawing.Size(107, 60)
        Me.btnClear.TabIndex = 68
        Me.btnClear.Text = "Clear"
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel5.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel5.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel5.Controls.Add(Me.btnBackSpace)
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(23, 336)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(471, 70)
        Me.FlowLayoutPanel5.TabIndex = 63
        '
        'btn7
        '
        Me.btn7.Appearance.BackColor = System.Drawing.Color.White
        Me.btn7.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.Options.UseBackColor = True
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.BackgroundImage = My.Resources.Resources.box107x60___roundedwhite2
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.Location = New System.Drawing.Point(0, 3)
        Me.btn7.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn7.Size = New System.Drawing.Size(107, 60)
        Me.btn7.TabIndex = 6
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Appearance.BackColor = System.Drawing.Color.White
        Me.btn8.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.Options.UseBackColor = True
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.BackgroundImage = CType(resources.GetObject("btn8.BackgroundImage"), System.Drawing.Image)
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.Location = New System.Drawing.Point(117, 3)
        Me.btn8.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn8.Size = New System.Drawing.Size(107, 60)
        Me.btn8.TabIndex = 7
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Appearance.BackColor = System.Drawing.Color.White
        Me.btn9.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.Options.UseBackColor = True
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.BackgroundImage = CType(resources.GetObject("btn9.BackgroundImage"), System.Drawing.Image)
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.Location = New System.Drawing.Point(234, 3)
        Me.btn9.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn9.Size = New System.Drawing.Size(107, 60)
        Me.btn9.TabIndex = 8
        Me.btn9.Text = "9"
        '
        'btnBackSpace
        '
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = My.Resources.Resources.box107x60___roundedgrey2
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = CType(resources.GetObject("btnBackSpace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBackSpace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBackSpace.Location = New System.Drawing.Point(351, 3)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(107, 60)
        Me.btnBackSpace.TabIndex = 9
        '
        'pnlProductContainer
        '
        Me.pnlProductContainer.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.pnlProductContainer.Appearance.Options.UseBackColor = True
        Me.pnlProductContainer.Controls.Add(Me.btnCoupon)
        Me.pnlProductContainer.Controls.Add(Me.SeparatorControl2)
        Me.pnlProductContainer.Controls.Add(Me.SeparatorControl1)
        Me.pnlProductContainer.Controls.Add(Me.pnlProductSelected)
        Me.pnlProductContainer.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlProductContainer.Location = New System.Drawing.Point(0, 0)
        Me.pnlProductContainer.Name = "pnlProductContainer"
        Me.pnlProductContainer.Padding = New System.Windows.Forms.Padding(8)
        Me.pnlProductContainer.Size = New System.Drawing.Size(510, 275)
        Me.pnlProductContainer.TabIndex = 92
        '
        'btnCoupon
        '
        Me.btnCoupon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCoupon.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnCoupon.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCoupon.Appearance.Options.UseBackColor = True
        Me.btnCoupon.Appearance.Options.UseFont = True
        Me.btnCoupon.ImageOptions.Image = CType(resources.GetObject("btnCoupon.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCoupon.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnCoupon.Location = New System.Drawing.Point(279, 207)
        Me.btnCoupon.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCoupon.Name = "btnCoupon"
        Me.btnCoupon.Size = New System.Drawing.Size(60, 58)
        Me.btnCoupon.TabIndex = 96
        Me.btnCoupon.Text = "Coupon"
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.BackColor = System.Drawing.Color.White
        Me.SeparatorControl2.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl2.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl2.LineThickness = 2
        Me.SeparatorControl2.Location = New System.Drawing.Point(332, 207)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(16, 58)
        Me.SeparatorControl2.TabIndex = 95
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.BackColor = System.Drawing.Color.White
        Me.SeparatorControl1.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl1.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl1.LineThickness = 2
        Me.SeparatorControl1.Location = New System.Drawing.Point(156, 207)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(15, 59)
        Me.SeparatorControl1.TabIndex = 94
        '
        'pnlProductSelected
        '
        Me.pnlProductSelected.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlProductSelected.Appearance.Options.UseBackColor = True
        Me.pnlProductSelected.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlProductSelected.Controls.Add(Me.pnlItemInfo)
        Me.pnlProductSelected.Controls.Add(Me.TablePanel1)
        Me.pnlProductSelected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlProductSelected.Location = New System.Drawing.Point(10, 10)
        Me.pnlProductSelected.Name = "pnlProductSelected"
        Me.pnlProductSelected.Size = New System.Drawing.Size(490, 255)
        Me.pnlProductSelected.TabIndex = 91
        '
        'pnlItemInfo
        '
        Me.pnlItemInfo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlItemInfo.Controls.Add(Me.lblPromotionType)
        Me.pnlItemInfo.Controls.Add(Me.Label2)
        Me.pnlItemInfo.Controls.Add(Me.Label3)
        Me.pnlItemInfo.Controls.Add(Me.PicItem)
        Me.pnlItemInfo.Controls.Add(Me.Label49)
        Me.pnlItemInfo.Controls.Add(Me.Label48)
        Me.pnlItemInfo.Controls.Add(Me.SeparatorControl6)
        Me.pnlItemInfo.Controls.Add(Me.Label47)
        Me.pnlItemInfo.Controls.Add(Me.Label28)
        Me.pnlItemInfo.Controls.Add(Me.Label26)
        Me.pnlItemInfo.Controls.Add(Me.Label27)
        Me.pnlItemInfo.Controls.Add(Me.Label15)
        Me.pnlItemInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlItemInfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlItemInfo.Name = "pnlItemInfo"
        Me.pnlItemInfo.Size = New System.Drawing.Size(490, 198)
        Me.pnlItemInfo.TabIndex = 96
        '
        'lblPromotionType
        '
        Me.lblPromotionType.AutoSize = True
        Me.lblPromotionType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "PromotionType", True))
        Me.lblPromotionType.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPromotionType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.lblPromotionType.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPromotionType.Location = New System.Drawing.Point(280, 162)
        Me.lblPromotionType.Name = "lblPromotionType"
        Me.lblPromotionType.Size = New System.Drawing.Size(55, 18)
        Me.lblPromotionType.TabIndex = 96
        Me.lblPromotionType.Text = "Label5"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(182, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 18)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Promotion"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(56, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(340, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 21)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "|"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicItem
        '
        Me.PicItem.BackColor = System.Drawing.Color.White
        Me.PicItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicItem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicItem.ErrorImage = CType(resources.GetObject("PicItem.ErrorImage"), System.Drawing.Image)
        Me.PicItem.Image = CType(resources.GetObject("PicItem.Image"), System.Drawing.Image)
        Me.PicItem.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PicItem.InitialImage = CType(resources.GetObject("PicItem.InitialImage"), System.Drawing.Image)
        Me.PicItem.Location = New System.Drawing.Point(8, 8)
        Me.PicItem.Name = "PicItem"
        Me.PicItem.Size = New System.Drawing.Size(150, 150)
        Me.PicItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicItem.TabIndex = 84
        Me.PicItem.TabStop = False
    End Sub

End Class
