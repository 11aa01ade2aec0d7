Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.FlowLayoutPanel6)
        Me.Panel1.Controls.Add(Me.lblSessionID)
        Me.Panel1.Controls.Add(Me.lblCashier)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.lblDateTime)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 80)
        Me.Panel1.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(176, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 18)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Session ID :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.Controls.Add(Me.btnSaleScreen)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnFastMenu)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnIncardCustomer)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnMall)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnCustomer)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnSolvaDexTop)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnRMS)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnFunction)
        Me.FlowLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(420, 0)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(604, 80)
        Me.FlowLayoutPanel6.TabIndex = 20
        '
        'btnSaleScreen
        '
        Me.btnSaleScreen.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSaleScreen.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaleScreen.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaleScreen.Appearance.Options.UseBackColor = True
        Me.btnSaleScreen.Appearance.Options.UseFont = True
        Me.btnSaleScreen.Appearance.Options.UseForeColor = True
        Me.btnSaleScreen.ImageOptions.Image = CType(resources.GetObject("btnSaleScreen.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSaleScreen.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnSaleScreen.Location = New System.Drawing.Point(524, 5)
        Me.btnSaleScreen.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSaleScreen.Name = "btnSaleScreen"
        Me.btnSaleScreen.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnSaleScreen.Size = New System.Drawing.Size(75, 69)
        Me.btnSaleScreen.TabIndex = 0
        Me.btnSaleScreen.Text = "Sales Screen"
        Me.btnSaleScreen.ToolTip = "Ctrl + S"
        '
        'btnFastMenu
        '
        Me.btnFastMenu.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFastMenu.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFastMenu.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnFastMenu.Appearance.Options.UseBackColor = True
        Me.btnFastMenu.Appearance.Options.UseFont = True
        Me.btnFastMenu.Appearance.Options.UseForeColor = True
        Me.btnFastMenu.Appearance.Options.UseTextOptions = True
        Me.btnFastMenu.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnFastMenu.ImageOptions.Image = CType(resources.GetObject("btnFastMenu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFastMenu.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnFastMenu.Location = New System.Drawing.Point(439, 5)
        Me.btnFastMenu.Margin = New System.Windows.Forms.Padding(5)
        Me.btnFastMenu.Name = "btnFastMenu"
        Me.btnFastMenu.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnFastMenu.Size = New System.Drawing.Size(75, 69)
        Me.btnFastMenu.TabIndex = 1
        Me.btnFastMenu.Text = "Fast Menu"
        Me.btnFastMenu.ToolTip = "Ctrl + F"
        '
        'btnIncardCustomer
        '
        Me.btnIncardCustomer.AllowFocus = False
        Me.btnIncardCustomer.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIncardCustomer.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnIncardCustomer.Appearance.Options.UseFont = True
        Me.btnIncardCustomer.Appearance.Options.UseForeColor = True
        Me.btnIncardCustomer.Appearance.Options.UseTextOptions = True
        Me.btnIncardCustomer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnIncardCustomer.ImageOptions.Image = CType(resources.GetObject("btnIncardCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnIncardCustomer.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnIncardCustomer.Location = New System.Drawing.Point(354, 5)
        Me.btnIncardCustomer.Margin = New System.Windows.Forms.Padding(5)
        Me.btnIncardCustomer.Name = "btnIncardCustomer"
        Me.btnIncardCustomer.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnIncardCustomer.Size = New System.Drawing.Size(75, 69)
        Me.btnIncardCustomer.TabIndex = 2
        Me.btnIncardCustomer.Text = "Caring"
        '
        'btnMall
        '
        Me.btnMall.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMall.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMall.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnMall.Appearance.Options.UseBackColor = True
        Me.btnMall.Appearance.Options.UseFont = True
        Me.btnMall.Appearance.Options.UseForeColor = True
        Me.btnMall.Appearance.Options.UseTextOptions = True
        Me.btnMall.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMall.ImageOptions.Image = CType(resources.GetObject("btnMall.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMall.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnMall.Location = New System.Drawing.Point(269, 5)
        Me.btnMall.Margin = New System.Windows.Forms.Padding(5)
        Me.btnMall.Name = "btnMall"
        Me.btnMall.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMall.Size = New System.Drawing.Size(75, 69)
        Me.btnMall.TabIndex = 7
        Me.btnMall.Text = "Customer"
        Me.btnMall.Visible = False
        '
        'btnCustomer
        '
        Me.btnCustomer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCustomer.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustomer.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCustomer.Appearance.Options.UseBackColor = True
        Me.btnCustomer.Appearance.Options.UseFont = True
        Me.btnCustomer.Appearance.Options.UseForeColor = True
        Me.btnCustomer.Appearance.Options.UseTextOptions = True
        Me.btnCustomer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCustomer.ImageOptions.Image = CType(resources.GetObject("btnCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnCustomer.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnCustomer.Location = New System.Drawing.Point(184, 5)
        Me.btnCustomer.Margin = New System.Windows.Forms.Padding(5)
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCustomer.Size = New System.Drawing.Size(75, 69)
        Me.btnCustomer.TabIndex = 6
        Me.btnCustomer.Text = "Staff"
        Me.btnCustomer.Visible = False
        '
        'btnSolvaDexTop
        '
        Me.btnSolvaDexTop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSolvaDexTop.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSolvaDexTop.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSolvaDexTop.Appearance.Options.UseBackColor = True
        Me.btnSolvaDexTop.Appearance.Options.UseFont = True
        Me.btnSolvaDexTop.Appearance.Options.UseForeColor = True
        Me.btnSolvaDexTop.Appearance.Options.UseTextOptions = True
        Me.btnSolvaDexTop.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnSolvaDexTop.ImageOptions.Image = CType(resources.GetObject("btnSolvaDexTop.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSolvaDexTop.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnSolvaDexTop.Location = New System.Drawing.Point(99, 5)
        Me.btnSolvaDexTop.Margin = New System.Windows.Forms.Padding(5)
        Me.btnSolvaDexTop.Name = "btnSolvaDexTop"
        Me.btnSolvaDexTop.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnSolvaDexTop.Size = New System.Drawing.Size(75, 69)
        Me.btnSolvaDexTop.TabIndex = 3
        Me.btnSolvaDexTop.Text = "Online Order"
        '
        'btnRMS
        '
        Me.btnRMS.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRMS.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRMS.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRMS.Appearance.Options.UseBackColor = True
        Me.btnRMS.Appearance.Options.UseFont = True
        Me.btnRMS.Appearance.Options.UseForeColor = True
        Me.btnRMS.Appearance.Options.UseTextOptions = True
        Me.btnRMS.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnRMS.ImageOptions.Image = CType(resources.GetObject("btnRMS.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRMS.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnRMS.Location = New System.Drawing.Point(14, 5)
        Me.btnRMS.Margin = New System.Windows.Forms.Padding(5)
        Me.btnRMS.Name = "btnRMS"
        Me.btnRMS.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnRMS.Size = New System.Drawing.Size(75, 69)
        Me.btnRMS.TabIndex = 4
        Me.btnRMS.Text = "RMS"
        Me.btnRMS.ToolTip = "Ctrl + M"
        Me.btnRMS.Visible = False
        '
        'btnFunction
        '
        Me.btnFunction.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFunction.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFunction.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnFunction.Appearance.Options.UseBackColor = True
        Me.btnFunction.Appearance.Options.UseFont = True
        Me.btnFunction.Appearance.Options.UseForeColor = True
        Me.btnFunction.Appearance.Options.UseTextOptions = True
        Me.btnFunction.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnFunction.ImageOptions.Image = CType(resources.GetObject("btnFunction.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFunction.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnFunction.Location = New System.Drawing.Point(524, 84)
        Me.btnFunction.Margin = New System.Windows.Forms.Padding(5)
        Me.btnFunction.Name = "btnFunction"
        Me.btnFunction.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnFunction.Size = New System.Drawing.Size(75, 69)
        Me.btnFunction.TabIndex = 5
        Me.btnFunction.Text = "Function"
        '
        'lblSessionID
        '
        Me.lblSessionID.AutoSize = True
        Me.lblSessionID.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSessionID.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSessionID.ForeColor = System.Drawing.Color.White
        Me.lblSessionID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSessionID.Location = New System.Drawing.Point(261, 59)
        Me.lblSessionID.Name = "lblSessionID"
        Me.lblSessionID.Size = New System.Drawing.Size(40, 16)
        Me.lblSessionID.TabIndex = 14
        Me.lblSessionID.Text = "SHFT"
        Me.lblSessionID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSessionID.UseMnemonic = False
        '
        'lblCashier
        '
        Me.lblCashier.AutoSize = True
        Me.lblCashier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "Cashier", True))
        Me.lblCashier.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashier.ForeColor = System.Drawing.Color.White
        Me.lblCashier.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblCashier.Location = New System.Drawing.Point(261, 36)
        Me.lblCashier.Name = "lblCashier"
        Me.lblCashier.Size = New System.Drawing.Size(52, 15)
        Me.lblCashier.TabIndex = 19
        Me.lblCashier.Text = "Label12"
        '
        'BSAccsm
        '
        Me.BSAccsm.DataMember = "AcCSM"
        Me.BSAccsm.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(176, 33)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 18)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Login As :"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(175, 8)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(245, 18)
        Me.lblDateTime.TabIndex = 13
        Me.lblDateTime.Text = "19 Dec 2020 | 11:12:00 PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(166, 80)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(40, 40)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnModifier1})
        Me.ToolStrip2.Location = New System.Drawing.Point(189, 6)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip2.Size = New System.Drawing.Size(80, 62)
        Me.ToolStrip2.Stretch = True
        Me.ToolStrip2.TabIndex = 4
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnModifier1
        '
        Me.btnModifier1.ForeColor = System.Drawing.Color.White
        Me.btnModifier1.Image = CType(resources.GetObject("btnModifier1.Image"), System.Drawing.Image)
        Me.btnModifier1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnModifier1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnModifier1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnModifier1.Name = "btnModifier1"
        Me.btnModifier1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.btnModifier1.Size = New System.Drawing.Size(76, 59)
        Me.btnModifier1.Text = "Modifier"
        Me.btnModifier1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BSAccsD
        '
        Me.BSAccsD.DataMember = "AcCSD"
        Me.BSAccsD.DataSource = Me.FNBDataSet
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(8, 365)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(458, 51)
        Me.Label24.TabIndex = 41
        Me.Label24.Text = "Promotion/PWP/Buy1 Free 1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(17, 496)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(335, 20)
        Me.TextBox1.TabIndex = 16
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(8, 439)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(220, 51)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Scan Barcode"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(8, 240)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(149, 51)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Discount"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(8, 302)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(161, 51)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "ItemTotal"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(229, 164)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 51)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Qty"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(8, 164)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 51)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Price"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(8, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(187, 51)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Description"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 39.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(6, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(138, 51)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Barcode"
        '
        'plQty
        '
        Me.plQty.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plQty.Controls.Add(Me.btnNegative)
        Me.plQty.Controls.Add(Me.Button20)
        Me.plQty.Controls.Add(Me.Button15)
        Me.plQty.Controls.Add(Me.Button13)
        Me.plQty.Controls.Add(Me.Button11)
        Me.plQty.Controls.Add(Me.Button10)
        Me.plQty.Controls.Add(Me.Button9)
        Me.plQty.Controls.Add(Me.Button8)
        Me.plQty.Controls.Add(Me.Button7)
        Me.plQty.Controls.Add(Me.btnQty1)
        Me.plQty.Controls.Add(Me.btnQuantity)
        Me.plQty.Dock = System.Windows.Forms.DockStyle.Top
        Me.plQty.Location = New System.Drawing.Point(0, 0)
        Me.plQty.Name = "plQty"
        Me.plQty.Size = New System.Drawing.Size(512, 48)
        Me.plQty.TabIndex = 20
        '
        'btnNegative
        '
        Me.btnNegative.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnNegative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNegative.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnNegative.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNegative.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNegative.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnNegative.Location = New System.Drawing.Point(460, 0)
        Me.btnNegative.Name = "btnNegative"
        Me.btnNegative.Size = New System.Drawing.Size(52, 48)
        Me.btnNegative.TabIndex = 31
        Me.btnNegative.Text = "X -"
        Me.btnNegative.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(418, 0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(42, 48)
        Me.Button20.TabIndex = 30
        Me.Button20.Text = "9"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(376, 0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(42, 48)
        Me.Button15.TabIndex = 27
        Me.Button15.Text = "8"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(334, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(42, 48)
        Me.Button13.TabIndex = 26
        Me.Button13.Text = "7"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(292, 0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(42, 48)
        Me.Button11.TabIndex = 25
        Me.Button11.TabStop = False
        Me.Button11.Text = "6"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(250, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(42, 48)
        Me.Button10.TabIndex = 24
        Me.Button10.Text = "5"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(208, 0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(42, 48)
        Me.Button9.TabIndex = 23
        Me.Button9.TabStop = False
        Me.Button9.Text = "4"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(166, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 48)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "3"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(124, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(42, 48)
        Me.Button7.TabIndex = 21
        Me.Button7.TabStop = False
        Me.Button7.Text = "2"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'btnQty1
        '
        Me.btnQty1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.btnQty1.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQty1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnQty1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQty1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQty1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQty1.Location = New System.Drawing.Point(82, 0)
        Me.btnQty1.Name = "btnQty1"
        Me.btnQty1.Size = New System.Drawing.Size(42, 48)
        Me.btnQty1.TabIndex = 20
        Me.btnQty1.Text = "1"
        Me.btnQty1.UseVisualStyleBackColor = False
        '
        'btnQuantity
        '
        Me.btnQuantity.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnQuantity.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnQuantity.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(129, Byte), Integer))
        Me.btnQuantity.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuantity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnQuantity.ForeColor = System.Drawing.Color.White
        Me.btnQuantity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnQuantity.Location = New System.Drawing.Point(0, 0)
        Me.btnQuantity.Name = "btnQuantity"
        Me.btnQuantity.Size = New System.Drawing.Size(82, 48)
        Me.btnQuantity.TabIndex = 19
        Me.btnQuantity.Text = "Quantity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F5"
        Me.btnQuantity.UseVisualStyleBackColor = False
        '
        'plMainButtonScan
        '
        Me.plMainButtonScan.Controls.Add(Me.TCSales)
        Me.plMainButtonScan.Controls.Add(Me.plQty)
        Me.plMainButtonScan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plMainButtonScan.Location = New System.Drawing.Point(0, 21)
        Me.plMainButtonScan.Name = "plMainButtonScan"
        Me.plMainButtonScan.Size = New System.Drawing.Size(512, 667)
        Me.plMainButtonScan.TabIndex = 21
        '
        'TCSales
        '
        Me.TCSales.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TCSales.CanReorderTabs = True
        Me.TCSales.ColorScheme.TabBackground = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TCSales.Controls.Add(Me.TabControlPanel1)
        Me.TCSales.Controls.Add(Me.TabControlPanel4)
        Me.TCSales.Controls.Add(Me.TabControlPanel3)
        Me.TCSales.Controls.Add(Me.TabControlPanel2)
        Me.TCSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TCSales.Location = New System.Drawing.Point(0, 48)
        Me.TCSales.Margin = New System.Windows.Forms.Padding(0)
        Me.TCSales.Name = "TCSales"
        Me.TCSales.SelectedTabFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TCSales.SelectedTabIndex = 0
        Me.TCSales.Size = New System.Drawing.Size(512, 619)
        Me.TCSales.TabIndex = 26
        Me.TCSales.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.MultilineNoNavigationBox
        Me.TCSales.Tabs.Add(Me.tiFast)
        Me.TCSales.Tabs.Add(Me.tiBarcode)
        Me.TCSales.Tabs.Add(Me.tiFunction)
        Me.TCSales.Tabs.Add(Me.tiModifier)
        Me.TCSales.TabsVisible = False
        Me.TCSales.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.plMainButton)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(512, 593)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.BorderWidth = 0
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.StyleMouseDown.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel1.StyleMouseDown.BorderWidth = 0
        Me.TabControlPanel1.StyleMouseOver.BorderSide = DevComponents.DotNetBar.eBorderSide.None
        Me.TabControlPanel1.StyleMouseOver.BorderWidth = 0
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.tiFast
        '
        'plMainButton
        '
        Me.plMainButton.AutoSize = True
        Me.plMainButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.plMainButton.Controls.Add(Me.pnlItem1)
        Me.plMainButton.Controls.Add(Me.pnlItem2)
        Me.plMainButton.Controls.Add(Me.pnlItem3)
        Me.plMainButton.Controls.Add(Me.pnlCategory)
        Me.plMainButton.Controls.Add(Me.PnlMenu)
        Me.plMainButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.plMainButton.Location = New System.Drawing.Point(1, 1)
        Me.plMainButton.Name = "plMainButton"
        Me.plMainButton.Size = New System.Drawing.Size(510, 591)
        Me.plMainButton.TabIndex = 4
        '
        'pnlItem1
        '
        Me.pnlItem1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlItem1.Controls.Add(Me.PanelControl41)
        Me.pnlItem1.Controls.Add(Me.PanelControl56)
        Me.pnlItem1.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlItem1.Location = New System.Drawing.Point(135, 43)
        Me.pnlItem1.Name = "pnlItem1"
        Me.pnlItem1.Size = New System.Drawing.Size(125, 548)
        Me.pnlItem1.TabIndex = 24
        '
        'PanelControl41
        '
        Me.PanelControl41.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl41.Controls.Add(Me.PanelControl42)
        Me.PanelControl41.Controls.Add(Me.PanelControl55)
        Me.PanelControl41.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl41.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl41.Name = "PanelControl41"
        Me.PanelControl41.Size = New System.Drawing.Size(125, 483)
        Me.PanelControl41.TabIndex = 91
        '
        'PanelControl42
        '
        Me.PanelControl42.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl42.Controls.Add(Me.PanelControl43)
        Me.PanelControl42.Controls.Add(Me.PanelControl54)
        Me.PanelControl42.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl42.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl42.Name = "PanelControl42"
        Me.PanelControl42.Size = New System.Drawing.Size(125, 418)
        Me.PanelControl42.TabIndex = 91
        '
        'PanelControl43
        '
        Me.PanelControl43.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl43.Controls.Add(Me.PanelControl44)
        Me.PanelControl43.Controls.Add(Me.PanelControl53)
        Me.PanelControl43.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl43.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl43.Name = "PanelControl43"
        Me.PanelControl43.Size = New System.Drawing.Size(125, 353)
        Me.PanelControl43.TabIndex = 91
        '
        'PanelControl44
        '
        Me.PanelControl44.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl44.Controls.Add(Me.PanelControl45)
        Me.PanelControl44.Controls.Add(Me.PanelControl52)
        Me.PanelControl44.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl44.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl44.Name = "PanelControl44"
        Me.PanelControl44.Size = New System.Drawing.Size(125, 288)
        Me.PanelControl44.TabIndex = 91
        '
        'PanelControl45
        '
        Me.PanelControl45.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl45.Controls.Add(Me.PanelControl46)
        Me.PanelControl45.Controls.Add(Me.PanelControl51)
        Me.PanelControl45.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl45.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl45.Name = "PanelControl45"
        Me.PanelControl45.Size = New System.Drawing.Size(125, 223)
        Me.PanelControl45.TabIndex = 91
        '
        'PanelControl46
        '
        Me.PanelControl46.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl46.Controls.Add(Me.PanelControl47)
        Me.PanelControl46.Controls.Add(Me.PanelControl50)
        Me.PanelControl46.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl46.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl46.Name = "PanelControl46"
        Me.PanelControl46.Size = New System.Drawing.Size(125, 158)
        Me.PanelControl46.TabIndex = 91
        '
        'PanelControl47
        '
        Me.PanelControl47.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl47.Controls.Add(Me.PanelControl48)
        Me.PanelControl47.Controls.Add(Me.PanelControl49)
        Me.PanelControl47.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl47.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl47.Name = "PanelControl47"
        Me.PanelControl47.Size = New System.Drawing.Size(125, 93)
        Me.PanelControl47.TabIndex = 91
        '
        'PanelControl48
        '
        Me.PanelControl48.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl48.Controls.Add(Me.PlAddonUp)
        Me.PanelControl48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl48.Location = New System.Drawing.Point(0, 65)
        Me.PanelControl48.Name = "PanelControl48"
        Me.PanelControl48.Size = New System.Drawing.Size(125, 28)
        Me.PanelControl48.TabIndex = 91
        '
        'PlAddonUp
        '
        Me.PlAddonUp.Controls.Add(Me.btnItemDown)
        Me.PlAddonUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.PlAddonUp.Location = New System.Drawing.Point(0, 0)
        Me.PlAddonUp.Name = "PlAddonUp"
        Me.PlAddonUp.Padding = New System.Windows.Forms.Padding(5)
        Me.PlAddonUp.Size = New System.Drawing.Size(125, 58)
        Me.PlAddonUp.TabIndex = 0
        '
        'btnItemDown
        '
        Me.btnItemDown.BackgroundImage = My.Resources.Resources.SquareBox40x40
        Me.btnItemDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnItemDown.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnItemDown.ImageOptions.Image = CType(resources.GetObject("btnItemDown.ImageOptions.Image"), System.Drawing.Image)
        Me.btnItemDown.Location = New System.Drawing.Point(72, 5)
        Me.btnItemDown.Name = "btnItemDown"
        Me.btnItemDown.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnItemDown.Size = New System.Drawing.Size(48, 48)
        Me.btnItemDown.TabIndex = 25
        '
        'PanelControl49
        '
        Me.PanelControl49.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl49.Controls.Add(Me.pnlOOS8)
        Me.PanelControl49.Controls.Add(Me.btnItem8)
        Me.PanelControl49.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl49.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl49.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl49.Name = "PanelControl49"
        Me.PanelControl49.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl49.Size = New System.Drawing.Size(125, 65)
        Me.PanelControl49.TabIndex = 90
        '
        'pnlOOS8
        '
        Me.pnlOOS8.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOS8.Appearance.Options.UseBackColor = True
        Me.pnlOOS8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOS8.ContentImage = CType(resources.GetObject("pnlOOS8.ContentImage"), System.Drawing.Image)
        Me.pnlOOS8.Controls.Add(Me.LabelControl8)
        Me.pnlOOS8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOS8.Location = New System.Drawing.Point(5, 45)
        Me.pnlOOS8.Name = "pnlOOS8"
        Me.pnlOOS8.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOS8.Size = New System.Drawing.Size(115, 15)
        Me.pnlOOS8.TabIndex = 89
        Me.pnlOOS8.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "Out of Stock"
        '
        'btnItem8
        '
        Me.btnItem8.Appearance.BackColor = System.Drawing.Color.White
        Me.btnItem8.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnItem8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnItem8.Appearance.Options.UseBackColor = True
        Me.btnItem8.Appearance.Options.UseFont = True
        Me.btnItem8.Appearance.Options.UseForeColor = True
        Me.btnItem8.Appearance.Options.UseTextOptions = True
        Me.btnItem8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnItem8.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnItem8.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnItem8.AppearanceHovered.Options.UseBackColor = True
        Me.btnItem8.AppearanceHovered.Options.UseBorderColor = True
        Me.btnItem8.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnItem8.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnItem8.AppearancePressed.Options.UseBackColor = True
        Me.btnItem8.AppearancePressed.Options.UseBorderColor = True
        Me.btnItem8.BackgroundImage = CType(resources.GetObject("btnItem8.BackgroundImage"), System.Drawing.Image)
        Me.btnItem8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnItem8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnItem8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnItem8.Location = New System.Drawing.Point(5, 5)
        Me.btnItem8.Name = "btnItem8"
        Me.btnItem8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnItem8.Size = New System.Drawing.Size(115, 55)
        Me.btnItem8.TabIndex = 87
        Me.btnItem8.Text = "btnItem8"
        '
        'PanelControl50
        '
        Me.PanelControl50.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl50.Controls.Add(Me.pnlOOS7)
        Me.PanelControl50.Controls.Add(Me.btnItem7)
        Me.PanelControl50.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl50.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl50.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl50.Name = "PanelControl50"
        Me.PanelControl50.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl50.Size = New System.Drawing.Size(125, 65)
        Me.PanelControl50.TabIndex = 90
        '
        'pnlOOS7
        '
        Me.pnlOOS7.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOS7.Appearance.Options.UseBackColor = True
        Me.pnlOOS7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOS7.ContentImage = CType(resources.GetObject("pnlOOS7.ContentImage"), System.Drawing.Image)
        Me.pnlOOS7.Controls.Add(Me.LabelControl7)
    End Sub
End Class
