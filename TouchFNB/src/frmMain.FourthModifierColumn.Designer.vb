Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnlOOSMD3.Visible = False
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseForeColor = True
        Me.LabelControl44.Appearance.Options.UseTextOptions = True
        Me.LabelControl44.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl44.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl44.TabIndex = 0
        Me.LabelControl44.Text = "Out of Stock"
        '
        'btnMod3
        '
        Me.btnMod3.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod3.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod3.Appearance.Options.UseBackColor = True
        Me.btnMod3.Appearance.Options.UseFont = True
        Me.btnMod3.Appearance.Options.UseForeColor = True
        Me.btnMod3.Appearance.Options.UseTextOptions = True
        Me.btnMod3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod3.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod3.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod3.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod3.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod3.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod3.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod3.AppearancePressed.Options.UseBackColor = True
        Me.btnMod3.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod3.BackgroundImage = CType(resources.GetObject("btnMod3.BackgroundImage"), System.Drawing.Image)
        Me.btnMod3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod3.Location = New System.Drawing.Point(5, 5)
        Me.btnMod3.Name = "btnMod3"
        Me.btnMod3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod3.Size = New System.Drawing.Size(91, 45)
        Me.btnMod3.TabIndex = 87
        '
        'PanelControl85
        '
        Me.PanelControl85.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl85.Controls.Add(Me.Panel3)
        Me.PanelControl85.Controls.Add(Me.PanelControl87)
        Me.PanelControl85.Controls.Add(Me.PanelControl108)
        Me.PanelControl85.Controls.Add(Me.PanelControl94)
        Me.PanelControl85.Controls.Add(Me.PanelControl96)
        Me.PanelControl85.Controls.Add(Me.PanelControl98)
        Me.PanelControl85.Controls.Add(Me.PanelControl100)
        Me.PanelControl85.Controls.Add(Me.PanelControl102)
        Me.PanelControl85.Controls.Add(Me.PanelControl104)
        Me.PanelControl85.Controls.Add(Me.PanelControl106)
        Me.PanelControl85.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl85.Location = New System.Drawing.Point(405, 2)
        Me.PanelControl85.Name = "PanelControl85"
        Me.PanelControl85.Size = New System.Drawing.Size(101, 542)
        Me.PanelControl85.TabIndex = 25
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblModPage)
        Me.Panel3.Controls.Add(Me.btnModUp)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 495)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(101, 50)
        Me.Panel3.TabIndex = 0
        '
        'lblModPage
        '
        Me.lblModPage.AutoSize = True
        Me.lblModPage.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblModPage.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblModPage.ForeColor = System.Drawing.Color.Black
        Me.lblModPage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblModPage.Location = New System.Drawing.Point(72, 5)
        Me.lblModPage.Name = "lblModPage"
        Me.lblModPage.Size = New System.Drawing.Size(21, 22)
        Me.lblModPage.TabIndex = 37
        Me.lblModPage.Text = "1"
        Me.lblModPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblModPage.Visible = False
        '
        'btnModUp
        '
        Me.btnModUp.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnModUp.Appearance.Options.UseBackColor = True
        Me.btnModUp.BackgroundImage = My.Resources.Resources.SquareBox40x40
        Me.btnModUp.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnModUp.ImageOptions.Image = My.Resources.Resources.icon_next_active
        Me.btnModUp.Location = New System.Drawing.Point(5, 5)
        Me.btnModUp.Name = "btnModUp"
        Me.btnModUp.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModUp.Size = New System.Drawing.Size(40, 40)
        Me.btnModUp.TabIndex = 23
        '
        'PanelControl87
        '
        Me.PanelControl87.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl87.Controls.Add(Me.pnlOOSMD36)
        Me.PanelControl87.Controls.Add(Me.btnMod36)
        Me.PanelControl87.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl87.Location = New System.Drawing.Point(0, 440)
        Me.PanelControl87.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl87.Name = "PanelControl87"
        Me.PanelControl87.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl87.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl87.TabIndex = 91
        '
        'pnlOOSMD36
        '
        Me.pnlOOSMD36.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD36.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD36.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD36.ContentImage = My.Resources.Resources.pinkbackground
        Me.pnlOOSMD36.Controls.Add(Me.LabelControl35)
        Me.pnlOOSMD36.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD36.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD36.Name = "pnlOOSMD36"
        Me.pnlOOSMD36.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD36.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD36.TabIndex = 88
        Me.pnlOOSMD36.Visible = False
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseForeColor = True
        Me.LabelControl35.Appearance.Options.UseTextOptions = True
        Me.LabelControl35.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl35.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl35.TabIndex = 0
        Me.LabelControl35.Text = "Out of Stock"
        '
        'btnMod36
        '
        Me.btnMod36.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod36.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod36.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod36.Appearance.Options.UseBackColor = True
        Me.btnMod36.Appearance.Options.UseFont = True
        Me.btnMod36.Appearance.Options.UseForeColor = True
        Me.btnMod36.Appearance.Options.UseTextOptions = True
        Me.btnMod36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod36.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod36.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod36.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod36.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod36.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod36.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod36.AppearancePressed.Options.UseBackColor = True
        Me.btnMod36.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod36.BackgroundImage = CType(resources.GetObject("btnMod36.BackgroundImage"), System.Drawing.Image)
        Me.btnMod36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod36.Location = New System.Drawing.Point(5, 5)
        Me.btnMod36.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMod36.Name = "btnMod36"
        Me.btnMod36.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod36.Size = New System.Drawing.Size(91, 45)
        Me.btnMod36.TabIndex = 87
        '
        'PanelControl108
        '
        Me.PanelControl108.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl108.Controls.Add(Me.pnlOOSMD32)
        Me.PanelControl108.Controls.Add(Me.btnMod32)
        Me.PanelControl108.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl108.Location = New System.Drawing.Point(0, 385)
        Me.PanelControl108.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl108.Name = "PanelControl108"
        Me.PanelControl108.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl108.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl108.TabIndex = 90
        '
        'pnlOOSMD32
        '
        Me.pnlOOSMD32.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD32.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD32.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD32.ContentImage = My.Resources.Resources.pinkbackground
        Me.pnlOOSMD32.Controls.Add(Me.LabelControl34)
        Me.pnlOOSMD32.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD32.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD32.Name = "pnlOOSMD32"
        Me.pnlOOSMD32.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD32.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD32.TabIndex = 88
        Me.pnlOOSMD32.Visible = False
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseForeColor = True
        Me.LabelControl34.Appearance.Options.UseTextOptions = True
        Me.LabelControl34.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl34.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl34.TabIndex = 0
        Me.LabelControl34.Text = "Out of Stock"
        '
        'btnMod32
        '
        Me.btnMod32.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod32.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod32.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod32.Appearance.Options.UseBackColor = True
        Me.btnMod32.Appearance.Options.UseFont = True
        Me.btnMod32.Appearance.Options.UseForeColor = True
        Me.btnMod32.Appearance.Options.UseTextOptions = True
        Me.btnMod32.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod32.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod32.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod32.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod32.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod32.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod32.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod32.AppearancePressed.Options.UseBackColor = True
        Me.btnMod32.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod32.BackgroundImage = CType(resources.GetObject("btnMod32.BackgroundImage"), System.Drawing.Image)
        Me.btnMod32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod32.Location = New System.Drawing.Point(5, 5)
        Me.btnMod32.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMod32.Name = "btnMod32"
        Me.btnMod32.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod32.Size = New System.Drawing.Size(91, 45)
        Me.btnMod32.TabIndex = 87
        '
        'PanelControl94
        '
        Me.PanelControl94.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl94.Controls.Add(Me.pnlOOSMD28)
        Me.PanelControl94.Controls.Add(Me.btnMod28)
        Me.PanelControl94.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl94.Location = New System.Drawing.Point(0, 330)
        Me.PanelControl94.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl94.Name = "PanelControl94"
        Me.PanelControl94.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl94.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl94.TabIndex = 90
        '
        'pnlOOSMD28
        '
        Me.pnlOOSMD28.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD28.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD28.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD28.ContentImage = CType(resources.GetObject("pnlOOSMD28.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD28.Controls.Add(Me.LabelControl27)
        Me.pnlOOSMD28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD28.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD28.Name = "pnlOOSMD28"
        Me.pnlOOSMD28.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD28.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD28.TabIndex = 89
        Me.pnlOOSMD28.Visible = False
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.Appearance.Options.UseTextOptions = True
        Me.LabelControl27.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl27.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl27.TabIndex = 0
        Me.LabelControl27.Text = "Out of Stock"
        '
        'btnMod28
        '
        Me.btnMod28.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod28.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod28.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod28.Appearance.Options.UseBackColor = True
        Me.btnMod28.Appearance.Options.UseFont = True
        Me.btnMod28.Appearance.Options.UseForeColor = True
        Me.btnMod28.Appearance.Options.UseTextOptions = True
        Me.btnMod28.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod28.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod28.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod28.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod28.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod28.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod28.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod28.AppearancePressed.Options.UseBackColor = True
        Me.btnMod28.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod28.BackgroundImage = CType(resources.GetObject("btnMod28.BackgroundImage"), System.Drawing.Image)
        Me.btnMod28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod28.Location = New System.Drawing.Point(5, 5)
        Me.btnMod28.Name = "btnMod28"
        Me.btnMod28.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod28.Size = New System.Drawing.Size(91, 45)
        Me.btnMod28.TabIndex = 87
        '
        'PanelControl96
        '
        Me.PanelControl96.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl96.Controls.Add(Me.pnlOOSMD24)
        Me.PanelControl96.Controls.Add(Me.btnMod24)
        Me.PanelControl96.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl96.Location = New System.Drawing.Point(0, 275)
        Me.PanelControl96.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl96.Name = "PanelControl96"
        Me.PanelControl96.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl96.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl96.TabIndex = 90
        '
        'pnlOOSMD24
        '
        Me.pnlOOSMD24.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD24.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD24.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD24.ContentImage = CType(resources.GetObject("pnlOOSMD24.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD24.Controls.Add(Me.LabelControl28)
        Me.pnlOOSMD24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD24.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD24.Name = "pnlOOSMD24"
        Me.pnlOOSMD24.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD24.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD24.TabIndex = 89
        Me.pnlOOSMD24.Visible = False
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.Appearance.Options.UseTextOptions = True
        Me.LabelControl28.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl28.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl28.TabIndex = 0
        Me.LabelControl28.Text = "Out of Stock"
        '
        'btnMod24
        '
        Me.btnMod24.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod24.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod24.Appearance.Options.UseBackColor = True
        Me.btnMod24.Appearance.Options.UseFont = True
        Me.btnMod24.Appearance.Options.UseForeColor = True
        Me.btnMod24.Appearance.Options.UseTextOptions = True
        Me.btnMod24.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod24.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod24.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod24.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod24.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod24.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod24.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod24.AppearancePressed.Options.UseBackColor = True
        Me.btnMod24.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod24.BackgroundImage = CType(resources.GetObject("btnMod24.BackgroundImage"), System.Drawing.Image)
        Me.btnMod24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod24.Location = New System.Drawing.Point(5, 5)
        Me.btnMod24.Name = "btnMod24"
        Me.btnMod24.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod24.Size = New System.Drawing.Size(91, 45)
        Me.btnMod24.TabIndex = 87
        '
        'PanelControl98
        '
        Me.PanelControl98.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl98.Controls.Add(Me.pnlOOSMD20)
        Me.PanelControl98.Controls.Add(Me.btnMod20)
        Me.PanelControl98.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl98.Location = New System.Drawing.Point(0, 220)
        Me.PanelControl98.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl98.Name = "PanelControl98"
        Me.PanelControl98.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl98.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl98.TabIndex = 90
        '
        'pnlOOSMD20
        '
        Me.pnlOOSMD20.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD20.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD20.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD20.ContentImage = CType(resources.GetObject("pnlOOSMD20.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD20.Controls.Add(Me.LabelControl29)
        Me.pnlOOSMD20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD20.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD20.Name = "pnlOOSMD20"
        Me.pnlOOSMD20.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD20.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD20.TabIndex = 89
        Me.pnlOOSMD20.Visible = False
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.Appearance.Options.UseTextOptions = True
        Me.LabelControl29.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl29.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl29.TabIndex = 0
        Me.LabelControl29.Text = "Out of Stock"
        '
        'btnMod20
        '
        Me.btnMod20.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod20.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod20.Appearance.Options.UseBackColor = True
        Me.btnMod20.Appearance.Options.UseFont = True
        Me.btnMod20.Appearance.Options.UseForeColor = True
        Me.btnMod20.Appearance.Options.UseTextOptions = True
        Me.btnMod20.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod20.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod20.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod20.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod20.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod20.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod20.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod20.AppearancePressed.Options.UseBackColor = True
        Me.btnMod20.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod20.BackgroundImage = CType(resources.GetObject("btnMod20.BackgroundImage"), System.Drawing.Image)
        Me.btnMod20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod20.Location = New System.Drawing.Point(5, 5)
        Me.btnMod20.Name = "btnMod20"
        Me.btnMod20.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod20.Size = New System.Drawing.Size(91, 45)
        Me.btnMod20.TabIndex = 87
        '
        'PanelControl100
        '
        Me.PanelControl100.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl100.Controls.Add(Me.pnlOOSMD16)
        Me.PanelControl100.Controls.Add(Me.btnMod16)
        Me.PanelControl100.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl100.Location = New System.Drawing.Point(0, 165)
        Me.PanelControl100.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl100.Name = "PanelControl100"
        Me.PanelControl100.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl100.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl100.TabIndex = 90
        '
        'pnlOOSMD16
        '
        Me.pnlOOSMD16.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD16.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD16.ContentImage = CType(resources.GetObject("pnlOOSMD16.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD16.Controls.Add(Me.LabelControl30)
        Me.pnlOOSMD16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD16.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD16.Name = "pnlOOSMD16"
        Me.pnlOOSMD16.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD16.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD16.TabIndex = 89
        Me.pnlOOSMD16.Visible = False
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.Appearance.Options.UseTextOptions = True
        Me.LabelControl30.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl30.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl30.TabIndex = 0
        Me.LabelControl30.Text = "Out of Stock"
        '
        'btnMod16
        '
        Me.btnMod16.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod16.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod16.Appearance.Options.UseBackColor = True
        Me.btnMod16.Appearance.Options.UseFont = True
        Me.btnMod16.Appearance.Options.UseForeColor = True
        Me.btnMod16.Appearance.Options.UseTextOptions = True
        Me.btnMod16.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod16.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod16.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod16.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod16.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod16.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod16.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod16.AppearancePressed.Options.UseBackColor = True
        Me.btnMod16.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod16.BackgroundImage = CType(resources.GetObject("btnMod16.BackgroundImage"), System.Drawing.Image)
        Me.btnMod16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod16.Location = New System.Drawing.Point(5, 5)
        Me.btnMod16.Name = "btnMod16"
        Me.btnMod16.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod16.Size = New System.Drawing.Size(91, 45)
        Me.btnMod16.TabIndex = 87
        '
        'PanelControl102
        '
        Me.PanelControl102.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl102.Controls.Add(Me.pnlOOSMD12)
        Me.PanelControl102.Controls.Add(Me.btnMod12)
        Me.PanelControl102.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl102.Location = New System.Drawing.Point(0, 110)
        Me.PanelControl102.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl102.Name = "PanelControl102"
        Me.PanelControl102.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl102.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl102.TabIndex = 90
        '
        'pnlOOSMD12
        '
        Me.pnlOOSMD12.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD12.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD12.ContentImage = CType(resources.GetObject("pnlOOSMD12.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD12.Controls.Add(Me.LabelControl31)
        Me.pnlOOSMD12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD12.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD12.Name = "pnlOOSMD12"
        Me.pnlOOSMD12.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD12.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD12.TabIndex = 89
        Me.pnlOOSMD12.Visible = False
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.Appearance.Options.UseTextOptions = True
        Me.LabelControl31.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl31.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl31.TabIndex = 0
        Me.LabelControl31.Text = "Out of Stock"
        '
        'btnMod12
        '
        Me.btnMod12.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod12.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod12.Appearance.Options.UseBackColor = True
        Me.btnMod12.Appearance.Options.UseFont = True
        Me.btnMod12.Appearance.Options.UseForeColor = True
        Me.btnMod12.Appearance.Options.UseTextOptions = True
        Me.btnMod12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod12.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod12.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod12.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod12.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod12.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod12.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod12.AppearancePressed.Options.UseBackColor = True
        Me.btnMod12.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod12.BackgroundImage = CType(resources.GetObject("btnMod12.BackgroundImage"), System.Drawing.Image)
        Me.btnMod12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod12.Location = New System.Drawing.Point(5, 5)
        Me.btnMod12.Name = "btnMod12"
        Me.btnMod12.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod12.Size = New System.Drawing.Size(91, 45)
        Me.btnMod12.TabIndex = 87
        '
        'PanelControl104
        '
        Me.PanelControl104.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl104.Controls.Add(Me.pnlOOSMD8)
        Me.PanelControl104.Controls.Add(Me.btnMod8)
        Me.PanelControl104.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl104.Location = New System.Drawing.Point(0, 55)
        Me.PanelControl104.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl104.Name = "PanelControl104"
        Me.PanelControl104.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl104.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl104.TabIndex = 90
        '
        'pnlOOSMD8
        '
        Me.pnlOOSMD8.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD8.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD8.ContentImage = CType(resources.GetObject("pnlOOSMD8.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD8.Controls.Add(Me.LabelControl32)
        Me.pnlOOSMD8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD8.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD8.Name = "pnlOOSMD8"
        Me.pnlOOSMD8.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD8.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD8.TabIndex = 89
        Me.pnlOOSMD8.Visible = False
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.Appearance.Options.UseTextOptions = True
        Me.LabelControl32.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl32.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl32.TabIndex = 0
        Me.LabelControl32.Text = "Out of Stock"
        '
        'btnMod8
        '
        Me.btnMod8.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod8.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod8.Appearance.Options.UseBackColor = True
        Me.btnMod8.Appearance.Options.UseFont = True
        Me.btnMod8.Appearance.Options.UseForeColor = True
        Me.btnMod8.Appearance.Options.UseTextOptions = True
        Me.btnMod8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMod8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMod8.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod8.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod8.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod8.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod8.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod8.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod8.AppearancePressed.Options.UseBackColor = True
        Me.btnMod8.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod8.BackgroundImage = CType(resources.GetObject("btnMod8.BackgroundImage"), System.Drawing.Image)
        Me.btnMod8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod8.Location = New System.Drawing.Point(5, 5)
        Me.btnMod8.Name = "btnMod8"
        Me.btnMod8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod8.Size = New System.Drawing.Size(91, 45)
        Me.btnMod8.TabIndex = 87
        '
        'PanelControl106
        '
        Me.PanelControl106.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl106.Controls.Add(Me.pnlOOSMD4)
        Me.PanelControl106.Controls.Add(Me.btnMod4)
        Me.PanelControl106.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl106.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl106.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl106.Name = "PanelControl106"
        Me.PanelControl106.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl106.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl106.TabIndex = 90
        '
        'pnlOOSMD4
        '
        Me.pnlOOSMD4.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD4.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    End Sub
End Class
