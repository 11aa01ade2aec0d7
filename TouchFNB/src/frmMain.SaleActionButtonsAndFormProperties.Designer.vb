Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'pnlHiddenItems
        '
        Me.pnlHiddenItems.Controls.Add(btnModifier)
        Me.pnlHiddenItems.Controls.Add(btnUp)
        Me.pnlHiddenItems.Controls.Add(Me.pnlUser)
        Me.pnlHiddenItems.Controls.Add(Me.pnlPointRedemption)
        Me.pnlHiddenItems.Controls.Add(Me.TableLayoutPanel2)
        Me.pnlHiddenItems.Controls.Add(Me.pnlMemberEnquiry)
        Me.pnlHiddenItems.Controls.Add(Me.btnModifier2)
        Me.pnlHiddenItems.Controls.Add(Me.txtMemberNo)
        Me.pnlHiddenItems.Controls.Add(Me.btnUndoAll)
        Me.pnlHiddenItems.Controls.Add(Me.PanelControl69)
        Me.pnlHiddenItems.Controls.Add(Me.PanelControl76)
        Me.pnlHiddenItems.Location = New System.Drawing.Point(-400, 69)
        Me.pnlHiddenItems.Name = "pnlHiddenItems"
        Me.pnlHiddenItems.Size = New System.Drawing.Size(371, 441)
        Me.pnlHiddenItems.TabIndex = 89
        '
        'btnAddon
        '
        Me.btnAddon.Location = New System.Drawing.Point(123, 10)
        Me.btnAddon.Name = "btnAddon"
        Me.btnAddon.Size = New System.Drawing.Size(57, 43)
        Me.btnAddon.TabIndex = 89
        Me.btnAddon.Text = "Addon"
        '
        'btnSalesPerson
        '
        Me.btnSalesPerson.Location = New System.Drawing.Point(-100, 81)
        Me.btnSalesPerson.Name = "btnSalesPerson"
        Me.btnSalesPerson.Size = New System.Drawing.Size(75, 23)
        Me.btnSalesPerson.TabIndex = 80
        Me.btnSalesPerson.Text = "SimpleButton1"
        '
        'lblSalesperson
        '
        Me.lblSalesperson.Anchor = AnchorStyles.Right Or AnchorStyles.Top
        Me.lblSalesperson.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAccsm, "SalesPerson", True))
        Me.lblSalesperson.EditValue = "SalesMan"
        Me.lblSalesperson.Location = New System.Drawing.Point(239, 13)
        Me.lblSalesperson.Name = "lblSalesperson"
        Me.lblSalesperson.Properties.AdvancedModeOptions.Label = "Sales Person"
        Me.lblSalesperson.Properties.AdvancedModeOptions.LabelAppearance.Options.UseFont = True
        Me.lblSalesperson.Properties.Appearance.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSalesperson.Properties.Appearance.Options.UseFont = True
        Me.lblSalesperson.Properties.ContextImageOptions.Alignment = DevExpress.XtraEditors.ContextImageAlignment.Far
        Me.lblSalesperson.Properties.ContextImageOptions.Image = My.Resources.Resources.icons8_sort_down_8
        Me.lblSalesperson.Properties.ContextImageOptions.SvgImageColorizationMode = DevExpress.Utils.SvgImageColorizationMode.CommonPalette
        Me.lblSalesperson.Properties.Padding = New System.Windows.Forms.Padding(3)
        Me.lblSalesperson.Properties.ReadOnly = True
        Me.lblSalesperson.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblSalesperson.Properties.UseReadOnlyAppearance = False
        Me.lblSalesperson.Size = New System.Drawing.Size(145, 44)
        Me.lblSalesperson.TabIndex = 79
        Me.lblSalesperson.ToolTip = "F4"
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(86, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.lblAmount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAmount.Location = New System.Drawing.Point(3, 48)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(85, 41)
        Me.lblAmount.TabIndex = 18
        Me.lblAmount.Text = "0.00"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        Me.lblTotal.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTotal.Location = New System.Drawing.Point(2, 13)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(79, 32)
        Me.lblTotal.TabIndex = 17
        Me.lblTotal.Text = "Total"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlPrice)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlDiscount)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlPromotion)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlHold)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlRetrieve)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlReprint)
        Me.FlowLayoutPanel1.Controls.Add(Me.pnlUserLock2)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(420, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(8, 8, 8, 50)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(92, 688)
        Me.FlowLayoutPanel1.TabIndex = 86
        '
        'pnlPrice
        '
        Me.pnlPrice.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlPrice.Appearance.Options.UseBackColor = True
        Me.pnlPrice.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPrice.Controls.Add(Me.btnPrice)
        Me.pnlPrice.Location = New System.Drawing.Point(11, 11)
        Me.pnlPrice.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlPrice.Name = "pnlPrice"
        Me.pnlPrice.Size = New System.Drawing.Size(70, 80)
        Me.pnlPrice.TabIndex = 90
        '
        'btnPrice
        '
        Me.btnPrice.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrice.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrice.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrice.Appearance.Options.UseBackColor = True
        Me.btnPrice.Appearance.Options.UseFont = True
        Me.btnPrice.Appearance.Options.UseForeColor = True
        Me.btnPrice.Appearance.Options.UseTextOptions = True
        Me.btnPrice.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPrice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPrice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrice.ImageOptions.Image = CType(resources.GetObject("btnPrice.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrice.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnPrice.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPrice.Location = New System.Drawing.Point(0, 0)
        Me.btnPrice.Name = "btnPrice"
        Me.btnPrice.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPrice.Size = New System.Drawing.Size(70, 80)
        Me.btnPrice.TabIndex = 87
        Me.btnPrice.Text = "Price"
        Me.btnPrice.ToolTip = "F6"
        '
        'pnlDiscount
        '
        Me.pnlDiscount.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlDiscount.Appearance.Options.UseBackColor = True
        Me.pnlDiscount.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlDiscount.Controls.Add(Me.btnDiscount)
        Me.pnlDiscount.Location = New System.Drawing.Point(11, 99)
        Me.pnlDiscount.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlDiscount.Name = "pnlDiscount"
        Me.pnlDiscount.Size = New System.Drawing.Size(70, 80)
        Me.pnlDiscount.TabIndex = 86
        '
        'btnDiscount
        '
        Me.btnDiscount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDiscount.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiscount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDiscount.Appearance.Options.UseBackColor = True
        Me.btnDiscount.Appearance.Options.UseFont = True
        Me.btnDiscount.Appearance.Options.UseForeColor = True
        Me.btnDiscount.Appearance.Options.UseTextOptions = True
        Me.btnDiscount.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnDiscount.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDiscount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDiscount.ImageOptions.Image = CType(resources.GetObject("btnDiscount.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDiscount.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnDiscount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDiscount.Location = New System.Drawing.Point(0, 0)
        Me.btnDiscount.Name = "btnDiscount"
        Me.btnDiscount.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDiscount.Size = New System.Drawing.Size(70, 80)
        Me.btnDiscount.TabIndex = 87
        Me.btnDiscount.Text = "Discount"
        Me.btnDiscount.ToolTip = "F7"
        '
        'pnlPromotion
        '
        Me.pnlPromotion.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlPromotion.Appearance.Options.UseBackColor = True
        Me.pnlPromotion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlPromotion.Controls.Add(Me.btnPromotion)
        Me.pnlPromotion.Location = New System.Drawing.Point(11, 187)
        Me.pnlPromotion.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlPromotion.Name = "pnlPromotion"
        Me.pnlPromotion.Size = New System.Drawing.Size(70, 80)
        Me.pnlPromotion.TabIndex = 92
        '
        'btnPromotion
        '
        Me.btnPromotion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPromotion.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPromotion.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPromotion.Appearance.Options.UseBackColor = True
        Me.btnPromotion.Appearance.Options.UseFont = True
        Me.btnPromotion.Appearance.Options.UseForeColor = True
        Me.btnPromotion.Appearance.Options.UseTextOptions = True
        Me.btnPromotion.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnPromotion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPromotion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPromotion.ImageOptions.Image = CType(resources.GetObject("btnPromotion.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPromotion.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnPromotion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnPromotion.Location = New System.Drawing.Point(0, 0)
        Me.btnPromotion.Name = "btnPromotion"
        Me.btnPromotion.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnPromotion.Size = New System.Drawing.Size(70, 80)
        Me.btnPromotion.TabIndex = 87
        Me.btnPromotion.Text = "Promotion"
        Me.btnPromotion.ToolTip = "F8"
        '
        'pnlHold
        '
        Me.pnlHold.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlHold.Appearance.Options.UseBackColor = True
        Me.pnlHold.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlHold.Controls.Add(Me.btnHold)
        Me.pnlHold.Location = New System.Drawing.Point(11, 275)
        Me.pnlHold.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlHold.Name = "pnlHold"
        Me.pnlHold.Size = New System.Drawing.Size(70, 80)
        Me.pnlHold.TabIndex = 88
        '
        'btnHold
        '
        Me.btnHold.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnHold.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHold.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnHold.Appearance.Options.UseBackColor = True
        Me.btnHold.Appearance.Options.UseFont = True
        Me.btnHold.Appearance.Options.UseForeColor = True
        Me.btnHold.Appearance.Options.UseTextOptions = True
        Me.btnHold.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnHold.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHold.ImageOptions.Image = CType(resources.GetObject("btnHold.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHold.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnHold.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnHold.Location = New System.Drawing.Point(0, 0)
        Me.btnHold.Name = "btnHold"
        Me.btnHold.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnHold.Size = New System.Drawing.Size(70, 80)
        Me.btnHold.TabIndex = 87
        Me.btnHold.Text = "Hold"
        Me.btnHold.ToolTip = "Ctrl + H"
        '
        'pnlRetrieve
        '
        Me.pnlRetrieve.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlRetrieve.Appearance.Options.UseBackColor = True
        Me.pnlRetrieve.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlRetrieve.Controls.Add(Me.btnRetrieve)
        Me.pnlRetrieve.Location = New System.Drawing.Point(11, 363)
        Me.pnlRetrieve.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlRetrieve.Name = "pnlRetrieve"
        Me.pnlRetrieve.Size = New System.Drawing.Size(70, 80)
        Me.pnlRetrieve.TabIndex = 89
        '
        'btnRetrieve
        '
        Me.btnRetrieve.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRetrieve.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetrieve.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRetrieve.Appearance.Options.UseBackColor = True
        Me.btnRetrieve.Appearance.Options.UseFont = True
        Me.btnRetrieve.Appearance.Options.UseForeColor = True
        Me.btnRetrieve.Appearance.Options.UseTextOptions = True
        Me.btnRetrieve.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnRetrieve.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRetrieve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRetrieve.ImageOptions.Image = CType(resources.GetObject("btnRetrieve.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRetrieve.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnRetrieve.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnRetrieve.Location = New System.Drawing.Point(0, 0)
        Me.btnRetrieve.Name = "btnRetrieve"
        Me.btnRetrieve.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnRetrieve.Size = New System.Drawing.Size(70, 80)
        Me.btnRetrieve.TabIndex = 87
        Me.btnRetrieve.Text = "Retrieve"
        Me.btnRetrieve.ToolTip = "Ctrl + R"
        '
        'pnlReprint
        '
        Me.pnlReprint.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlReprint.Appearance.Options.UseBackColor = True
        Me.pnlReprint.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlReprint.Controls.Add(Me.btnReprint)
        Me.pnlReprint.Location = New System.Drawing.Point(11, 451)
        Me.pnlReprint.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlReprint.Name = "pnlReprint"
        Me.pnlReprint.Size = New System.Drawing.Size(70, 80)
        Me.pnlReprint.TabIndex = 90
        '
        'btnReprint
        '
        Me.btnReprint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReprint.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReprint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnReprint.Appearance.Options.UseBackColor = True
        Me.btnReprint.Appearance.Options.UseFont = True
        Me.btnReprint.Appearance.Options.UseForeColor = True
        Me.btnReprint.Appearance.Options.UseTextOptions = True
        Me.btnReprint.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnReprint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReprint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReprint.ImageOptions.Image = CType(resources.GetObject("btnReprint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnReprint.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnReprint.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnReprint.Location = New System.Drawing.Point(0, 0)
        Me.btnReprint.Name = "btnReprint"
        Me.btnReprint.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnReprint.Size = New System.Drawing.Size(70, 80)
        Me.btnReprint.TabIndex = 87
        Me.btnReprint.Text = "Receipt"
        Me.btnReprint.ToolTip = "Ctrl + P"
        '
        'pnlUserLock2
        '
        Me.pnlUserLock2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.pnlUserLock2.Appearance.Options.UseBackColor = True
        Me.pnlUserLock2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlUserLock2.Controls.Add(Me.btnUserLock2)
        Me.pnlUserLock2.Controls.Add(Me.btnUserLock)
        Me.pnlUserLock2.Location = New System.Drawing.Point(11, 539)
        Me.pnlUserLock2.Name = "pnlUserLock2"
        Me.pnlUserLock2.Size = New System.Drawing.Size(70, 80)
        Me.pnlUserLock2.TabIndex = 91
        '
        'btnUserLock2
        '
        Me.btnUserLock2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUserLock2.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUserLock2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUserLock2.Appearance.Options.UseBackColor = True
        Me.btnUserLock2.Appearance.Options.UseFont = True
        Me.btnUserLock2.Appearance.Options.UseForeColor = True
        Me.btnUserLock2.Appearance.Options.UseTextOptions = True
        Me.btnUserLock2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnUserLock2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUserLock2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUserLock2.ImageOptions.Image = CType(resources.GetObject("btnUserLock2.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUserLock2.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnUserLock2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUserLock2.Location = New System.Drawing.Point(0, 0)
        Me.btnUserLock2.Name = "btnUserLock2"
        Me.btnUserLock2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnUserLock2.Size = New System.Drawing.Size(70, 80)
        Me.btnUserLock2.TabIndex = 88
        Me.btnUserLock2.Text = "U. Lock"
        Me.btnUserLock2.ToolTip = "User Lock"
        '
        'btnUserLock
        '
        Me.btnUserLock.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUserLock.Appearance.Options.UseBackColor = True
        Me.btnUserLock.Appearance.Options.UseTextOptions = True
        Me.btnUserLock.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnUserLock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUserLock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUserLock.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnUserLock.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUserLock.Location = New System.Drawing.Point(0, 0)
        Me.btnUserLock.Name = "btnUserLock"
        Me.btnUserLock.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnUserLock.Size = New System.Drawing.Size(70, 80)
        Me.btnUserLock.TabIndex = 87
        Me.btnUserLock.Text = "U. Lock"
        '
        'BSSysSetting
        '
        Me.BSSysSetting.DataMember = "SysSetting"
        Me.BSSysSetting.DataSource = Me.FNBDataSet
        '
        'SysSettingTableAdapter
        '
        Me.SysSettingTableAdapter.ClearBeforeFill = True
        '
        'TimerDisplayDateTIm
        '
        Me.TimerDisplayDateTIm.Enabled = True
        Me.TimerDisplayDateTIm.Interval = 1000
        '
        'ScrollingNews1
        '
        Me.ScrollingNews1.BackColor = System.Drawing.Color.Black
        Me.ScrollingNews1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ScrollingNews1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ScrollingNews1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ScrollingNews1.ForeColor = System.Drawing.Color.White
        Me.ScrollingNews1.Location = New System.Drawing.Point(0, 0)
        Me.ScrollingNews1.Name = "ScrollingNews1"
        Me.ScrollingNews1.Size = New System.Drawing.Size(564, 22)
        Me.ScrollingNews1.TabIndex = 0
        Me.ScrollingNews1.Visible = False
        '
        'BSAccsMCheck
        '
        Me.BSAccsMCheck.DataMember = "AcCSMCheck"
        Me.BSAccsMCheck.DataSource = Me.FNBDataSet
        '
        'AcCSMCheckTableAdapter
        '
        Me.AcCSMCheckTableAdapter.ClearBeforeFill = True
        '
        'BSAccsDCheck
        '
        Me.BSAccsDCheck.DataMember = "AcCSDCheck"
        Me.BSAccsDCheck.DataSource = Me.FNBDataSet
        '
        'AcCSDCheckTableAdapter
        '
        Me.AcCSDCheckTableAdapter.ClearBeforeFill = True
        '
        'TimerClearMemory
        '
        Me.TimerClearMemory.Enabled = True
        Me.TimerClearMemory.Interval = 1800000
        '
        'AcCIMTableAdapter1
        '
        Me.AcCIMTableAdapter1.ClearBeforeFill = True
        '
        'AcCIDTableAdapter1
        '
        Me.AcCIDTableAdapter1.ClearBeforeFill = True
        '
        'TimerGST
        '
        Me.TimerGST.Interval = 1000
        '
        'SysCompanyProfileTableAdapter1
        '
        Me.SysCompanyProfileTableAdapter1.ClearBeforeFill = True
        '
        'auiMgrOnlineOrder
        '
        Me.auiMgrOnlineOrder.Elements.Add(Me.badgeOnlineOrder)
        Me.auiMgrOnlineOrder.Owner = Me
        '
        'badgeOnlineOrder
        '
        Me.badgeOnlineOrder.Properties.Location = New System.Nullable(Of System.Drawing.ContentAlignment)(System.Drawing.ContentAlignment.TopRight)
        Me.badgeOnlineOrder.TargetElement = Me.btnSolvaDexTop
        Me.badgeOnlineOrder.Visible = False
        '
        'fswOnlineOrder
        '
        Me.fswOnlineOrder.EnableRaisingEvents = True
        Me.fswOnlineOrder.Filter = "*.mo"
        Me.fswOnlineOrder.SynchronizingObject = Me
        '
        'TimerLogout
        '
        Me.TimerLogout.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.plRight)
        Me.Controls.Add(Me.plMainRight)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = " "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FlowLayoutPanel6.ResumeLayout(False)
        CType(Me.BSAccsm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.BSAccsD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plQty.ResumeLayout(False)
        Me.plMainButtonScan.ResumeLayout(False)
        CType(Me.TCSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TCSales.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel1.PerformLayout()
        Me.plMainButton.ResumeLayout(False)
        CType(Me.pnlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlItem1.ResumeLayout(False)
        CType(Me.PanelControl41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl41.ResumeLayout(False)
        CType(Me.PanelControl42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl42.ResumeLayout(False)
        CType(Me.PanelControl43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl43.ResumeLayout(False)
        CType(Me.PanelControl44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl44.ResumeLayout(False)
        CType(Me.PanelControl45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl45.ResumeLayout(False)
        CType(Me.PanelControl46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl46.ResumeLayout(False)
        CType(Me.PanelControl47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl47.ResumeLayout(False)
        CType(Me.PanelControl48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl48.ResumeLayout(False)
        Me.PlAddonUp.ResumeLayout(False)
        CType(Me.PanelControl49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl49.ResumeLayout(False)
        CType(Me.pnlOOS8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS8.ResumeLayout(False)
        CType(Me.PanelControl50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl50.ResumeLayout(False)
        CType(Me.pnlOOS7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS7.ResumeLayout(False)
        CType(Me.PanelControl51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl51.ResumeLayout(False)
        CType(Me.pnlOOS6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS6.ResumeLayout(False)
        CType(Me.PanelControl52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl52.ResumeLayout(False)
        CType(Me.pnlOOS5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS5.ResumeLayout(False)
        CType(Me.PanelControl53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl53.ResumeLayout(False)
        CType(Me.pnlOOS4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS4.ResumeLayout(False)
        CType(Me.PanelControl54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl54.ResumeLayout(False)
        CType(Me.pnlOOS3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS3.ResumeLayout(False)
        CType(Me.PanelControl55, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl55.ResumeLayout(False)
        CType(Me.pnlOOS2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS2.ResumeLayout(False)
        CType(Me.PanelControl56, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl56.ResumeLayout(False)
        CType(Me.pnlOOS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS1.ResumeLayout(False)
        CType(Me.pnlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlItem2.ResumeLayout(False)
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl25.ResumeLayout(False)
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl26.ResumeLayout(False)
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl27.ResumeLayout(False)
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl28.ResumeLayout(False)
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl29.ResumeLayout(False)
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl30.ResumeLayout(False)
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl31.ResumeLayout(False)
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl33.ResumeLayout(False)
        CType(Me.pnlOOS16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS16.ResumeLayout(False)
        CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl34.ResumeLayout(False)
        CType(Me.pnlOOS15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS15.ResumeLayout(False)
        CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl35.ResumeLayout(False)
        CType(Me.pnlOOS14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS14.ResumeLayout(False)
        CType(Me.PanelControl36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl36.ResumeLayout(False)
        CType(Me.pnlOOS13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS13.ResumeLayout(False)
        CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl37.ResumeLayout(False)
        CType(Me.pnlOOS12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS12.ResumeLayout(False)
        CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl38.ResumeLayout(False)
        CType(Me.pnlOOS11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS11.ResumeLayout(False)
        CType(Me.PanelControl39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl39.ResumeLayout(False)
        CType(Me.pnlOOS10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS10.ResumeLayout(False)
        CType(Me.PanelControl40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl40.ResumeLayout(False)
        CType(Me.pnlOOS9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS9.ResumeLayout(False)
        CType(Me.pnlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlItem3.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl14.ResumeLayout(False)
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl16.ResumeLayout(False)
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl18.ResumeLayout(False)
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl20.ResumeLayout(False)
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl22.ResumeLayout(False)
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl24.ResumeLayout(False)
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl23.ResumeLayout(False)
        CType(Me.pnlOOS24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS24.ResumeLayout(False)
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl21.ResumeLayout(False)
        CType(Me.pnlOOS23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS23.ResumeLayout(False)
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl19.ResumeLayout(False)
        CType(Me.pnlOOS22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS22.ResumeLayout(False)
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl17.ResumeLayout(False)
        CType(Me.pnlOOS21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS21.ResumeLayout(False)
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl15.ResumeLayout(False)
        CType(Me.pnlOOS20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS20.ResumeLayout(False)
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.pnlOOS19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS19.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        CType(Me.pnlOOS18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS18.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.pnlOOS17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOS17.ResumeLayout(False)
        CType(Me.pnlCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCategory.ResumeLayout(False)
        CType(Me.PanelControl66, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl66.ResumeLayout(False)
        CType(Me.PanelControl64, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl64.ResumeLayout(False)
        CType(Me.PanelControl63, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl63.ResumeLayout(False)
        CType(Me.PanelControl62, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl62.ResumeLayout(False)
        CType(Me.PanelControl61, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl61.ResumeLayout(False)
        CType(Me.PanelControl60, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl60.ResumeLayout(False)
        CType(Me.PanelControl59, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl59.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl58, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl58.ResumeLayout(False)
        CType(Me.PanelControl57, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl57.ResumeLayout(False)
        CType(Me.PnlMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMenu.ResumeLayout(False)
        CType(Me.SeparatorControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel4.ResumeLayout(False)
        CType(Me.pnlCustomMod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCustomMod.ResumeLayout(False)
        CType(Me.txtCustomModifier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlModifierButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlModifierButtons.ResumeLayout(False)
        CType(Me.PanelControl162, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl162.ResumeLayout(False)
        CType(Me.PanelControl163, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl163.ResumeLayout(False)
        CType(Me.PanelControl164, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl164.ResumeLayout(False)
        CType(Me.PanelControl165, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl165.ResumeLayout(False)
        CType(Me.PanelControl166, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl166.ResumeLayout(False)
        CType(Me.PanelControl167, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl167.ResumeLayout(False)
        CType(Me.PanelControl168, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl168.ResumeLayout(False)
        CType(Me.PanelControl169, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl169.ResumeLayout(False)
        CType(Me.PanelControl170, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl170.ResumeLayout(False)
        CType(Me.PanelControl171, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl171.ResumeLayout(False)
        CType(Me.PanelControl172, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl172.ResumeLayout(False)
        CType(Me.PanelControl143, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl143.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.PanelControl144, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl144.ResumeLayout(False)
        CType(Me.pnlOOSMD33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD33.ResumeLayout(False)
        CType(Me.PanelControl146, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl146.ResumeLayout(False)
        CType(Me.pnlOOSMD29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD29.ResumeLayout(False)
        CType(Me.PanelControl148, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl148.ResumeLayout(False)
        CType(Me.pnlOOSMD25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD25.ResumeLayout(False)
        CType(Me.PanelControl150, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl150.ResumeLayout(False)
        CType(Me.pnlOOSMD21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD21.ResumeLayout(False)
        CType(Me.PanelControl152, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl152.ResumeLayout(False)
        CType(Me.pnlOOSMD17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD17.ResumeLayout(False)
        CType(Me.PanelControl154, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl154.ResumeLayout(False)
        CType(Me.pnlOOSMD13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD13.ResumeLayout(False)
        CType(Me.PanelControl156, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl156.ResumeLayout(False)
        CType(Me.pnlOOSMD9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD9.ResumeLayout(False)
        CType(Me.PanelControl158, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl158.ResumeLayout(False)
        CType(Me.pnlOOSMD5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD5.ResumeLayout(False)
        CType(Me.PanelControl160, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl160.ResumeLayout(False)
        CType(Me.pnlOOSMD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD1.ResumeLayout(False)
        CType(Me.PanelControl124, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl124.ResumeLayout(False)
        CType(Me.PanelControl125, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl125.ResumeLayout(False)
        CType(Me.pnlOOSMD34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD34.ResumeLayout(False)
        CType(Me.PanelControl127, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl127.ResumeLayout(False)
        CType(Me.pnlOOSMD30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD30.ResumeLayout(False)
        CType(Me.PanelControl129, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl129.ResumeLayout(False)
        CType(Me.pnlOOSMD26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD26.ResumeLayout(False)
        CType(Me.PanelControl131, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl131.ResumeLayout(False)
        CType(Me.pnlOOSMD22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD22.ResumeLayout(False)
        CType(Me.PanelControl133, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl133.ResumeLayout(False)
        CType(Me.pnlOOSMD18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD18.ResumeLayout(False)
        CType(Me.PanelControl135, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl135.ResumeLayout(False)
        CType(Me.pnlOOSMD14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD14.ResumeLayout(False)
        CType(Me.PanelControl137, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl137.ResumeLayout(False)
        CType(Me.pnlOOSMD10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD10.ResumeLayout(False)
        CType(Me.PanelControl139, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl139.ResumeLayout(False)
        CType(Me.pnlOOSMD6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD6.ResumeLayout(False)
        CType(Me.PanelControl141, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl141.ResumeLayout(False)
        CType(Me.pnlOOSMD2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD2.ResumeLayout(False)
        CType(Me.PanelControl89, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl89.ResumeLayout(False)
        CType(Me.PanelControl90, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl90.ResumeLayout(False)
        CType(Me.pnlOOSMD35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD35.ResumeLayout(False)
        CType(Me.PanelControl92, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl92.ResumeLayout(False)
        CType(Me.pnlOOSMD31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD31.ResumeLayout(False)
        CType(Me.PanelControl110, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl110.ResumeLayout(False)
        CType(Me.pnlOOSMD27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD27.ResumeLayout(False)
        CType(Me.PanelControl112, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl112.ResumeLayout(False)
        CType(Me.pnlOOSMD23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD23.ResumeLayout(False)
        CType(Me.PanelControl114, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl114.ResumeLayout(False)
        CType(Me.pnlOOSMD19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD19.ResumeLayout(False)
        CType(Me.PanelControl116, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl116.ResumeLayout(False)
        CType(Me.pnlOOSMD15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD15.ResumeLayout(False)
        CType(Me.pnlMod11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMod11.ResumeLayout(False)
        CType(Me.pnlOOSMD11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOOSMD11.ResumeLayout(False)
        CType(Me.PanelControl120, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
