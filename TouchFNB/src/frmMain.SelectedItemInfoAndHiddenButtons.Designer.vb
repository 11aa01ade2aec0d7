Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label49.AutoSize = True
        Me.Label49.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "AcGstTaxCode", True))
        Me.Label49.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(349, 133)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 18)
        Me.Label49.TabIndex = 90
        Me.Label49.Text = "Label49"
        '
        'Label48
        '
        Me.Label48.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "fGSTAmt", True))
        Me.Label48.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(267, 132)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(76, 21)
        Me.Label48.TabIndex = 88
        Me.Label48.Text = "1000.00"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeparatorControl6
        '
        Me.SeparatorControl6.LineColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.SeparatorControl6.LineThickness = 2
        Me.SeparatorControl6.Location = New System.Drawing.Point(-7, 183)
        Me.SeparatorControl6.Name = "SeparatorControl6"
        Me.SeparatorControl6.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl6.Size = New System.Drawing.Size(540, 24)
        Me.SeparatorControl6.TabIndex = 93
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(179, 133)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(99, 25)
        Me.Label47.TabIndex = 89
        Me.Label47.Text = "Tax | Code"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "PriceInput", True))
        Me.Label28.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(254, 99)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 22)
        Me.Label28.TabIndex = 69
        Me.Label28.Text = "Label28"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Label26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "BarCode", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "F"))
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(182, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Padding = New System.Windows.Forms.Padding(5)
        Me.Label26.Size = New System.Drawing.Size(70, 26)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "Barcode"
        '
        'Label27
        '
        Me.Label27.AutoEllipsis = True
        Me.Label27.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "Notes", True))
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(182, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(296, 45)
        Me.Label27.TabIndex = 68
        Me.Label27.Text = "Description"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(181, 99)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 22)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Price"
        '
        'TablePanel1
        '
        Me.TablePanel1.Appearance.BackColor = System.Drawing.Color.White
        Me.TablePanel1.Appearance.Options.UseBackColor = True
        Me.TablePanel1.Columns.AddRange(New DevExpress.Utils.Layout.TablePanelColumn() {New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 153.0!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 181.0!), New DevExpress.Utils.Layout.TablePanelColumn(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 177.0!)})
        Me.TablePanel1.Controls.Add(Me.Label16)
        Me.TablePanel1.Controls.Add(Me.Label46)
        Me.TablePanel1.Controls.Add(Me.Label29)
        Me.TablePanel1.Controls.Add(Me.Label30)
        Me.TablePanel1.Controls.Add(Me.Label8)
        Me.TablePanel1.Controls.Add(Me.Label31)
        Me.TablePanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TablePanel1.Location = New System.Drawing.Point(0, 198)
        Me.TablePanel1.Name = "TablePanel1"
        Me.TablePanel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.TablePanel1.Rows.AddRange(New DevExpress.Utils.Layout.TablePanelRow() {New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 26.0!), New DevExpress.Utils.Layout.TablePanelRow(DevExpress.Utils.Layout.TablePanelEntityStyle.Relative, 26.0!)})
        Me.TablePanel1.Size = New System.Drawing.Size(490, 57)
        Me.TablePanel1.TabIndex = 0
        '
        'Label16
        '
        Me.TablePanel1.SetColumn(Me.Label16, 0)
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(3, 0)
        Me.Label16.Name = "Label16"
        Me.TablePanel1.SetRow(Me.Label16, 0)
        Me.Label16.Size = New System.Drawing.Size(147, 26)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "Quantity "
        '
        'Label46
        '
        Me.TablePanel1.SetColumn(Me.Label46, 1)
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(156, 0)
        Me.Label46.Name = "Label46"
        Me.TablePanel1.SetRow(Me.Label46, 0)
        Me.Label46.Size = New System.Drawing.Size(175, 26)
        Me.Label46.TabIndex = 86
        Me.Label46.Text = "Discount"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label29, 0)
        Me.Label29.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "UomQty", True))
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(3, 26)
        Me.Label29.Name = "Label29"
        Me.TablePanel1.SetRow(Me.Label29, 1)
        Me.Label29.Size = New System.Drawing.Size(147, 21)
        Me.Label29.TabIndex = 70
        Me.Label29.Text = "10000"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label30, 1)
        Me.Label30.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "Discount", True))
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(156, 26)
        Me.Label30.Name = "Label30"
        Me.TablePanel1.SetRow(Me.Label30, 1)
        Me.Label30.Size = New System.Drawing.Size(175, 21)
        Me.Label30.TabIndex = 71
        Me.Label30.Text = "lblDisc"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label8, 2)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(337, 0)
        Me.Label8.Name = "Label8"
        Me.TablePanel1.SetRow(Me.Label8, 0)
        Me.Label8.Size = New System.Drawing.Size(150, 26)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "Total"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.TablePanel1.SetColumn(Me.Label31, 2)
        Me.Label31.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsD, "ItemTotalWGST", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Label31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(337, 26)
        Me.Label31.Name = "Label31"
        Me.TablePanel1.SetRow(Me.Label31, 1)
        Me.Label31.Size = New System.Drawing.Size(150, 21)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "Label31"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tiBarcode
        '
        Me.tiBarcode.AttachedControl = Me.TabControlPanel2
        Me.tiBarcode.Name = "tiBarcode"
        Me.tiBarcode.Text = "Barcode Scanning"
        '
        'pnlMainCustomer
        '
        Me.pnlMainCustomer.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlMainCustomer.Appearance.Options.UseBackColor = True
        Me.pnlMainCustomer.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlMainCustomer.Controls.Add(Me.btnMainCustomer)
        Me.pnlMainCustomer.Location = New System.Drawing.Point(311, 135)
        Me.pnlMainCustomer.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlMainCustomer.Name = "pnlMainCustomer"
        Me.pnlMainCustomer.Size = New System.Drawing.Size(80, 85)
        Me.pnlMainCustomer.TabIndex = 110
        '
        'btnMainCustomer
        '
        Me.btnMainCustomer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMainCustomer.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMainCustomer.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMainCustomer.Appearance.Options.UseBackColor = True
        Me.btnMainCustomer.Appearance.Options.UseFont = True
        Me.btnMainCustomer.Appearance.Options.UseForeColor = True
        Me.btnMainCustomer.Appearance.Options.UseTextOptions = True
        Me.btnMainCustomer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMainCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMainCustomer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMainCustomer.ImageOptions.Image = CType(resources.GetObject("btnMainCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMainCustomer.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnMainCustomer.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMainCustomer.Location = New System.Drawing.Point(0, 0)
        Me.btnMainCustomer.Name = "btnMainCustomer"
        Me.btnMainCustomer.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMainCustomer.Size = New System.Drawing.Size(80, 85)
        Me.btnMainCustomer.TabIndex = 87
        Me.btnMainCustomer.Text = "Manage Customer"
        Me.btnMainCustomer.ToolTip = "Customer"
        '
        'pnlPointRedemption
        '
        Me.pnlPointRedemption.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlPointRedemption.Appearance.Options.UseBackColor = True
        Me.pnlPointRedemption.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPointRedemption.Controls.Add(Me.btnPointRedemption)
        Me.pnlPointRedemption.Location = New System.Drawing.Point(214, 136)
        Me.pnlPointRedemption.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlPointRedemption.Name = "pnlPointRedemption"
        Me.pnlPointRedemption.Size = New System.Drawing.Size(80, 85)
        Me.pnlPointRedemption.TabIndex = 104
        '
        'btnPointRedemption
        '
        Me.btnPointRedemption.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPointRedemption.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPointRedemption.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnPointRedemption.Appearance.Options.UseBackColor = True
        Me.btnPointRedemption.Appearance.Options.UseFont = True
        Me.btnPointRedemption.Appearance.Options.UseForeColor = True
        Me.btnPointRedemption.Appearance.Options.UseTextOptions = True
        Me.btnPointRedemption.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPointRedemption.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPointRedemption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPointRedemption.ImageOptions.Image = CType(resources.GetObject("btnPointRedemption.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPointRedemption.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnPointRedemption.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPointRedemption.Location = New System.Drawing.Point(0, 0)
        Me.btnPointRedemption.Name = "btnPointRedemption"
        Me.btnPointRedemption.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPointRedemption.Size = New System.Drawing.Size(80, 85)
        Me.btnPointRedemption.TabIndex = 87
        Me.btnPointRedemption.Text = "Point Redemption"
        Me.btnPointRedemption.ToolTip = "Ctrl + O"
        '
        'pnlMemberEnquiry
        '
        Me.pnlMemberEnquiry.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlMemberEnquiry.Appearance.Options.UseBackColor = True
        Me.pnlMemberEnquiry.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlMemberEnquiry.Controls.Add(Me.btnMemberEnquiry)
        Me.pnlMemberEnquiry.Location = New System.Drawing.Point(116, 135)
        Me.pnlMemberEnquiry.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlMemberEnquiry.Name = "pnlMemberEnquiry"
        Me.pnlMemberEnquiry.Size = New System.Drawing.Size(80, 85)
        Me.pnlMemberEnquiry.TabIndex = 103
        '
        'btnMemberEnquiry
        '
        Me.btnMemberEnquiry.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMemberEnquiry.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMemberEnquiry.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMemberEnquiry.Appearance.Options.UseBackColor = True
        Me.btnMemberEnquiry.Appearance.Options.UseFont = True
        Me.btnMemberEnquiry.Appearance.Options.UseForeColor = True
        Me.btnMemberEnquiry.Appearance.Options.UseTextOptions = True
        Me.btnMemberEnquiry.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMemberEnquiry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMemberEnquiry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMemberEnquiry.ImageOptions.Image = CType(resources.GetObject("btnMemberEnquiry.ImageOptions.Image"), System.Drawing.Image)
        Me.btnMemberEnquiry.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnMemberEnquiry.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMemberEnquiry.Location = New System.Drawing.Point(0, 0)
        Me.btnMemberEnquiry.Name = "btnMemberEnquiry"
        Me.btnMemberEnquiry.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMemberEnquiry.Size = New System.Drawing.Size(80, 85)
        Me.btnMemberEnquiry.TabIndex = 87
        Me.btnMemberEnquiry.Text = "Customer Records"
        Me.btnMemberEnquiry.ToolTip = "Ctrl + Q"
        '
        'pnlUser
        '
        Me.pnlUser.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlUser.Appearance.Options.UseBackColor = True
        Me.pnlUser.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlUser.Controls.Add(Me.btnUser)
        Me.pnlUser.Location = New System.Drawing.Point(126, 307)
        Me.pnlUser.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlUser.Name = "pnlUser"
        Me.pnlUser.Size = New System.Drawing.Size(80, 85)
        Me.pnlUser.TabIndex = 100
        '
        'btnUser
        '
        Me.btnUser.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUser.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUser.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnUser.Appearance.Options.UseBackColor = True
        Me.btnUser.Appearance.Options.UseFont = True
        Me.btnUser.Appearance.Options.UseForeColor = True
        Me.btnUser.Appearance.Options.UseTextOptions = True
        Me.btnUser.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUser.ImageOptions.Image = CType(resources.GetObject("btnUser.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUser.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnUser.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUser.Location = New System.Drawing.Point(0, 0)
        Me.btnUser.Name = "btnUser"
        Me.btnUser.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnUser.Size = New System.Drawing.Size(80, 85)
        Me.btnUser.TabIndex = 87
        Me.btnUser.Text = "User"
        Me.btnUser.ToolTip = "Ctrl + M"
        '
        'PanelControl76
        '
        Me.PanelControl76.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl76.Appearance.Options.UseBackColor = True
        Me.PanelControl76.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl76.Controls.Add(Me.btnTimeAttendance)
        Me.PanelControl76.Location = New System.Drawing.Point(273, 178)
        Me.PanelControl76.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl76.Name = "PanelControl76"
        Me.PanelControl76.Size = New System.Drawing.Size(80, 85)
        Me.PanelControl76.TabIndex = 99
        Me.PanelControl76.Visible = False
        '
        'btnTimeAttendance
        '
        Me.btnTimeAttendance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTimeAttendance.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimeAttendance.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnTimeAttendance.Appearance.Options.UseBackColor = True
        Me.btnTimeAttendance.Appearance.Options.UseFont = True
        Me.btnTimeAttendance.Appearance.Options.UseForeColor = True
        Me.btnTimeAttendance.Appearance.Options.UseTextOptions = True
        Me.btnTimeAttendance.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnTimeAttendance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTimeAttendance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTimeAttendance.ImageOptions.Image = CType(resources.GetObject("btnTimeAttendance.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTimeAttendance.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnTimeAttendance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTimeAttendance.Location = New System.Drawing.Point(0, 0)
        Me.btnTimeAttendance.Name = "btnTimeAttendance"
        Me.btnTimeAttendance.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnTimeAttendance.Size = New System.Drawing.Size(80, 85)
        Me.btnTimeAttendance.TabIndex = 87
        Me.btnTimeAttendance.Text = "Time Attendance"
        Me.btnTimeAttendance.ToolTip = "Ctrl + T"
        '
        'PanelControl69
        '
        Me.PanelControl69.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl69.Appearance.Options.UseBackColor = True
        Me.PanelControl69.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl69.Controls.Add(Me.btnChangeMenu)
        Me.PanelControl69.Location = New System.Drawing.Point(187, 178)
        Me.PanelControl69.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl69.Name = "PanelControl69"
        Me.PanelControl69.Size = New System.Drawing.Size(80, 85)
        Me.PanelControl69.TabIndex = 93
        Me.PanelControl69.Visible = False
        '
        'btnChangeMenu
        '
        Me.btnChangeMenu.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnChangeMenu.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMenu.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnChangeMenu.Appearance.Options.UseBackColor = True
        Me.btnChangeMenu.Appearance.Options.UseFont = True
        Me.btnChangeMenu.Appearance.Options.UseForeColor = True
        Me.btnChangeMenu.Appearance.Options.UseTextOptions = True
        Me.btnChangeMenu.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnChangeMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnChangeMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnChangeMenu.ImageOptions.Image = CType(resources.GetObject("btnChangeMenu.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeMenu.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnChangeMenu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnChangeMenu.Location = New System.Drawing.Point(0, 0)
        Me.btnChangeMenu.Name = "btnChangeMenu"
        Me.btnChangeMenu.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnChangeMenu.Size = New System.Drawing.Size(80, 85)
        Me.btnChangeMenu.TabIndex = 87
        Me.btnChangeMenu.Text = "Change Menu"
        Me.btnChangeMenu.ToolTip = "Ctrl + I"
        '
        'tsFNB
        '
        Me.tsFNB.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsFNB.Dock = System.Windows.Forms.DockStyle.None
        Me.tsFNB.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFNB.ImageScalingSize = New System.Drawing.Size(70, 70)
        Me.tsFNB.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel5, Me.btnMifareBalance, Me.btnEISResubmit, Me.btnTouchNGO})
        Me.tsFNB.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsFNB.Location = New System.Drawing.Point(10, 65)
        Me.tsFNB.Name = "tsFNB"
        Me.tsFNB.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.tsFNB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tsFNB.Size = New System.Drawing.Size(91, 113)
        Me.tsFNB.Stretch = True
        Me.tsFNB.TabIndex = 13
        Me.tsFNB.Text = "Terminal Setting"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(88, 16)
        Me.ToolStripLabel5.Text = "Sales Type"
        '
        'btnMifareBalance
        '
        Me.btnMifareBalance.Image = CType(resources.GetObject("btnMifareBalance.Image"), System.Drawing.Image)
        Me.btnMifareBalance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMifareBalance.Name = "btnMifareBalance"
        Me.btnMifareBalance.Size = New System.Drawing.Size(88, 89)
        Me.btnMifareBalance.Text = "Mifare Balance"
        Me.btnMifareBalance.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnEISResubmit
        '
        Me.btnEISResubmit.ForeColor = System.Drawing.Color.Black
        Me.btnEISResubmit.Image = My.Resources.Upload_File
        Me.btnEISResubmit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEISResubmit.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnEISResubmit.Name = "btnEISResubmit"
        Me.btnEISResubmit.Size = New System.Drawing.Size(83, 89)
        Me.btnEISResubmit.Text = "EIS Resubmit"
        Me.btnEISResubmit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEISResubmit.ToolTipText = "Ctrl + O"
        Me.btnEISResubmit.Visible = False
        '
        'btnTouchNGO
        '
        Me.btnTouchNGO.ForeColor = System.Drawing.Color.Black
        Me.btnTouchNGO.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTouchNGO.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnTouchNGO.Name = "btnTouchNGO"
        Me.btnTouchNGO.Size = New System.Drawing.Size(83, 19)
        Me.btnTouchNGO.Text = "Touch N GO"
        Me.btnTouchNGO.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnTouchNGO.ToolTipText = "Ctrl + O"
        Me.btnTouchNGO.Visible = False
        '
        'ToolStrip5
        '
        Me.ToolStrip5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip5.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip5.ImageScalingSize = New System.Drawing.Size(70, 70)
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.btnInCard})
        Me.ToolStrip5.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip5.Location = New System.Drawing.Point(113, 88)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip5.Size = New System.Drawing.Size(89, 21)
        Me.ToolStrip5.Stretch = True
        Me.ToolStrip5.TabIndex = 11
        Me.ToolStrip5.Text = "Terminal Setting"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(88, 16)
        Me.ToolStripLabel3.Text = "Maintenance"
        '
        'btnInCard
        '
        Me.btnInCard.ForeColor = System.Drawing.Color.Black
        Me.btnInCard.Image = CType(resources.GetObject("btnInCard.Image"), System.Drawing.Image)
        Me.btnInCard.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnInCard.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnInCard.Name = "btnInCard"
        Me.btnInCard.Size = New System.Drawing.Size(95, 89)
        Me.btnInCard.Text = "InCard Function"
        Me.btnInCard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnInCard.ToolTipText = "Ctrl + O"
        Me.btnInCard.Visible = False
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.ImageScalingSize = New System.Drawing.Size(70, 70)
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.btnHelp})
        Me.ToolStrip4.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip4.Location = New System.Drawing.Point(225, 88)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip4.Size = New System.Drawing.Size(54, 21)
        Me.ToolStrip4.Stretch = True
        Me.ToolStrip4.TabIndex = 6
        Me.ToolStrip4.Text = "Terminal Setting"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(53, 16)
        Me.ToolStripLabel2.Text = "Utilities"
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnHelp.ForeColor = System.Drawing.Color.Black
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(73, 89)
        Me.btnHelp.Text = "Help"
        Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnHelp.ToolTipText = "F1"
        Me.btnHelp.Visible = False
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(70, 70)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.btnFassPay})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip3.Location = New System.Drawing.Point(324, 88)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip3.Size = New System.Drawing.Size(72, 21)
        Me.ToolStrip3.Stretch = True
        Me.ToolStrip3.TabIndex = 5
        Me.ToolStrip3.Text = "Terminal Setting"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(69, 16)
        Me.ToolStripLabel1.Text = "Operation"
        '
        'btnFassPay
        '
        Me.btnFassPay.ForeColor = System.Drawing.Color.Black
        Me.btnFassPay.Image = My.Resources.fasspay
        Me.btnFassPay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFassPay.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.btnFassPay.Name = "btnFassPay"
        Me.btnFassPay.Size = New System.Drawing.Size(73, 89)
        Me.btnFassPay.Text = "FassPay"
        Me.btnFassPay.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFassPay.ToolTipText = "Shift + C"
        Me.btnFassPay.Visible = False
        '
        'btnSwitchToBar
        '
        Me.btnSwitchToBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSwitchToBar.BackgroundImage = CType(resources.GetObject("btnSwitchToBar.BackgroundImage"), System.Drawing.Image)
        Me.btnSwitchToBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSwitchToBar.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSwitchToBar.ForeColor = System.Drawing.Color.Black
        Me.btnSwitchToBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSwitchToBar.Location = New System.Drawing.Point(65, 370)
        Me.btnSwitchToBar.Name = "btnSwitchToBar"
        Me.btnSwitchToBar.Size = New System.Drawing.Size(56, 59)
        Me.btnSwitchToBar.TabIndex = 21
        Me.btnSwitchToBar.Text = "1"
        Me.btnSwitchToBar.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnSwitchToBar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSwitchToBar.UseVisualStyleBackColor = False
        '
        'btnModifier
        '
        Me.btnModifier.AutoSize = True
        Me.btnModifier.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnModifier.BackgroundImage = CType(resources.GetObject("btnModifier.BackgroundImage"), System.Drawing.Image)
        Me.btnModifier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnModifier.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModifier.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModifier.Location = New System.Drawing.Point(3, 371)
        Me.btnModifier.Name = "btnModifier"
        Me.btnModifier.Size = New System.Drawing.Size(58, 59)
        Me.btnModifier.TabIndex = 15
        Me.btnModifier.Text = "1"
        Me.btnModifier.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnModifier.UseCompatibleTextRendering = True
        Me.btnModifier.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.49275!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.50725!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label37, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label33, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label38, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(185, 104)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 42.22222!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 57.77778!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(138, 46)
        Me.TableLayoutPanel2.TabIndex = 36
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(3, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 19)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Table"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Visible = False
        '
        'Label37
        '
        Me.Label37.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "Pax", True))
        Me.Label37.Font = New System.Drawing.Font("Arial", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(92, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(43, 26)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = "Pax"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label37.Visible = False
        '
        'Label33
        '
        Me.Label33.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "TableNo", True))
        Me.Label33.Font = New System.Drawing.Font("Arial", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(3, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 26)
        Me.Label33.TabIndex = 25
        Me.Label33.Text = "Table"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(92, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 19)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "Pax"
        Me.Label38.Visible = False
        '
        'btnModifier2
        '
        Me.btnModifier2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnModifier2.BackgroundImage = CType(resources.GetObject("btnModifier2.BackgroundImage"), System.Drawing.Image)
        Me.btnModifier2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnModifier2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnModifier2.ForeColor = System.Drawing.Color.Black
        Me.btnModifier2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModifier2.Location = New System.Drawing.Point(66, 10)
        Me.btnModifier2.Name = "btnModifier2"
        Me.btnModifier2.Size = New System.Drawing.Size(51, 47)
        Me.btnModifier2.TabIndex = 88
        Me.btnModifier2.TabStop = False
        Me.btnModifier2.UseVisualStyleBackColor = False
        '
        'btnUndoAll
        '
        Me.btnUndoAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUndoAll.BackgroundImage = CType(resources.GetObject("btnUndoAll.BackgroundImage"), System.Drawing.Image)
        Me.btnUndoAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUndoAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUndoAll.ForeColor = System.Drawing.Color.Black
        Me.btnUndoAll.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUndoAll.Location = New System.Drawing.Point(5, 303)
        Me.btnUndoAll.Name = "btnUndoAll"
        Me.btnUndoAll.Size = New System.Drawing.Size(94, 58)
        Me.btnUndoAll.TabIndex = 78
        Me.btnUndoAll.TabStop = False
        Me.btnUndoAll.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btnUndoAll.UseVisualStyleBackColor = False
        '
        'gbLastTransaction
        '
        Me.gbLastTransaction.BackColor = System.Drawing.Color.Black
        Me.gbLastTransaction.Controls.Add(Me.lblLastChange)
        Me.gbLastTransaction.Controls.Add(Me.Label36)
        Me.gbLastTransaction.Controls.Add(Me.lblLastTotal)
        Me.gbLastTransaction.Controls.Add(Me.Label34)
        Me.gbLastTransaction.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.gbLastTransaction.ForeColor = System.Drawing.Color.White
        Me.gbLastTransaction.Location = New System.Drawing.Point(10, 230)
        Me.gbLastTransaction.Name = "gbLastTransaction"
        Me.gbLastTransaction.Size = New System.Drawing.Size(123, 58)
        Me.gbLastTransaction.TabIndex = 19
        Me.gbLastTransaction.TabStop = False
        Me.gbLastTransaction.Text = "Last Transaction"
        Me.gbLastTransaction.Visible = False
        '
        'lblLastChange
        '
        Me.lblLastChange.AutoSize = True
        Me.lblLastChange.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblLastChange.ForeColor = System.Drawing.Color.Gold
        Me.lblLastChange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLastChange.Location = New System.Drawing.Point(58, 32)
        Me.lblLastChange.Name = "lblLastChange"
        Me.lblLastChange.Size = New System.Drawing.Size(52, 15)
        Me.lblLastChange.TabIndex = 22
        Me.lblLastChange.Text = "Label35"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(3, 35)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 14)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "Change :"
        '
        'lblLastTotal
        '
        Me.lblLastTotal.AutoSize = True
        Me.lblLastTotal.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblLastTotal.ForeColor = System.Drawing.Color.Gold
        Me.lblLastTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLastTotal.Location = New System.Drawing.Point(58, 15)
        Me.lblLastTotal.Name = "lblLastTotal"
        Me.lblLastTotal.Size = New System.Drawing.Size(52, 15)
        Me.lblLastTotal.TabIndex = 20
        Me.lblLastTotal.Text = "Label32"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(3, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(39, 14)
        Me.Label34.TabIndex = 19
        Me.Label34.Text = "Total :"
        '
        'btnSwitchToMain
        '
        Me.btnSwitchToMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSwitchToMain.BackgroundImage = CType(resources.GetObject("btnSwitchToMain.BackgroundImage"), System.Drawing.Image)
        Me.btnSwitchToMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSwitchToMain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnSwitchToMain.ForeColor = System.Drawing.Color.Black
        Me.btnSwitchToMain.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSwitchToMain.Location = New System.Drawing.Point(12, 10)
        Me.btnSwitchToMain.Name = "btnSwitchToMain"
        Me.btnSwitchToMain.Size = New System.Drawing.Size(51, 47)
        Me.btnSwitchToMain.TabIndex = 86
        Me.btnSwitchToMain.TabStop = False
        Me.btnSwitchToMain.UseVisualStyleBackColor = False
        '
        'txtMemberNo
        '
        Me.txtMemberNo.AutoSize = True
        Me.txtMemberNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "CardID", True))
        Me.txtMemberNo.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemberNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.txtMemberNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtMemberNo.Location = New System.Drawing.Point(10, 74)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Size = New System.Drawing.Size(54, 14)
        Me.txtMemberNo.TabIndex = 24
        Me.txtMemberNo.Text = "Member"
        '
        'btnUp
        '
        Me.btnUp.AutoSize = True
        Me.btnUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUp.BackgroundImage = CType(resources.GetObject("btnUp.BackgroundImage"), System.Drawing.Image)
        Me.btnUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUp.Location = New System.Drawing.Point(51, 164)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(48, 48)
        Me.btnUp.TabIndex = 6
        Me.btnUp.UseVisualStyleBackColor = False
        '
        'btnDown
        '
        Me.btnDown.AutoSize = True
        Me.btnDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDown.BackgroundImage = CType(resources.GetObject("btnDown.BackgroundImage"), System.Drawing.Image)
        Me.btnDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDown.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDown.Location = New System.Drawing.Point(3, 164)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(48, 48)
        Me.btnDown.TabIndex = 7
        Me.btnDown.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 14)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Member:"
        '
        'lblInCardId
        '
        Me.lblInCardId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "InCardNo", True))
        Me.lblInCardId.AutoSize = True
        Me.lblInCardId.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInCardId.ForeColor = System.Drawing.Color.Red
        Me.lblInCardId.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblInCardId.Location = New System.Drawing.Point(65, 32)
        Me.lblInCardId.Name = "lblInCardId"
        Me.lblInCardId.Size = New System.Drawing.Size(66, 14)
        Me.lblInCardId.TabIndex = 41
        Me.lblInCardId.Text = "lblInCardID"
        '
        'lblIncard
        '
        Me.lblIncard.AutoSize = True
        Me.lblIncard.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncard.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lblIncard.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblIncard.Location = New System.Drawing.Point(3, 32)
        Me.lblIncard.Name = "lblIncard"
        Me.lblIncard.Size = New System.Drawing.Size(53, 14)
        Me.lblIncard.TabIndex = 40
        Me.lblIncard.Text = "Caring ID:"
        '
        'lblcardName
        '
        Me.lblcardName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "CardID", True))
        Me.lblcardName.AutoSize = True
        Me.lblcardName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcardName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lblcardName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblcardName.Location = New System.Drawing.Point(9, 3)
        Me.lblcardName.Margin = New System.Windows.Forms.Padding(3)
        Me.lblcardName.Name = "lblcardName"
        Me.lblcardName.Size = New System.Drawing.Size(43, 14)
        Me.lblcardName.TabIndex = 35
        Me.lblcardName.Text = "Label9"
        '
        'lblSalesNo
        '
        Me.lblSalesNo.AutoSize = True
        Me.lblSalesNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "DocumentNo", True))
        Me.lblSalesNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lblSalesNo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSalesNo.Location = New System.Drawing.Point(64, 58)
        Me.lblSalesNo.Name = "lblSalesNo"
        Me.lblSalesNo.Size = New System.Drawing.Size(127, 14)
        Me.lblSalesNo.TabIndex = 15
        Me.lblSalesNo.Text = "12345678901234567890"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "Terminal", True))
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(66, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 14)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Label10"
        '
        'lblBusinessDate
        '
        Me.lblBusinessDate.AutoSize = True
        Me.lblBusinessDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBusinessDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lblBusinessDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblBusinessDate.Location = New System.Drawing.Point(65, 84)
        Me.lblBusinessDate.Name = "lblBusinessDate"
        Me.lblBusinessDate.Size = New System.Drawing.Size(49, 14)
        Me.lblBusinessDate.TabIndex = 33
        Me.lblBusinessDate.Text = "Label12"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
    End Sub

End Class
