Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.btnModGrp2.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp2.Appearance.Options.UseFont = True
        Me.btnModGrp2.Appearance.Options.UseForeColor = True
        Me.btnModGrp2.Appearance.Options.UseTextOptions = True
        Me.btnModGrp2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp2.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp2.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp2.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp2.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp2.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp2.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp2.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp2.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp2.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp2.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp2.Name = "btnModGrp2"
        Me.btnModGrp2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp2.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp2.TabIndex = 87
        '
        'PanelControl172
        '
        Me.PanelControl172.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl172.Controls.Add(Me.btnModGrp1)
        Me.PanelControl172.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl172.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl172.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl172.Name = "PanelControl172"
        Me.PanelControl172.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl172.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl172.TabIndex = 91
        '
        'btnModGrp1
        '
        Me.btnModGrp1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp1.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnModGrp1.Appearance.Options.UseFont = True
        Me.btnModGrp1.Appearance.Options.UseForeColor = True
        Me.btnModGrp1.Appearance.Options.UseTextOptions = True
        Me.btnModGrp1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp1.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp1.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp1.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp1.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp1.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp1.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp1.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp1.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp1.BackgroundImage = My.Resources.Resources.box90x45___roundedblue
        Me.btnModGrp1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp1.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp1.Name = "btnModGrp1"
        Me.btnModGrp1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp1.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp1.TabIndex = 87
        '
        'PanelControl143
        '
        Me.PanelControl143.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl143.Controls.Add(Me.Panel6)
        Me.PanelControl143.Controls.Add(Me.PanelControl144)
        Me.PanelControl143.Controls.Add(Me.PanelControl146)
        Me.PanelControl143.Controls.Add(Me.PanelControl148)
        Me.PanelControl143.Controls.Add(Me.PanelControl150)
        Me.PanelControl143.Controls.Add(Me.PanelControl152)
        Me.PanelControl143.Controls.Add(Me.PanelControl154)
        Me.PanelControl143.Controls.Add(Me.PanelControl156)
        Me.PanelControl143.Controls.Add(Me.PanelControl158)
        Me.PanelControl143.Controls.Add(Me.PanelControl160)
        Me.PanelControl143.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl143.Location = New System.Drawing.Point(102, 2)
        Me.PanelControl143.Name = "PanelControl143"
        Me.PanelControl143.Size = New System.Drawing.Size(101, 542)
        Me.PanelControl143.TabIndex = 28
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.btnModGroupNUmber)
        Me.Panel6.Controls.Add(Me.btnModDown)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 495)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel6.Size = New System.Drawing.Size(101, 50)
        Me.Panel6.TabIndex = 0
        '
        'btnModGroupNUmber
        '
        Me.btnModGroupNUmber.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnModGroupNUmber.Location = New System.Drawing.Point(5, 5)
        Me.btnModGroupNUmber.Name = "btnModGroupNUmber"
        Me.btnModGroupNUmber.Size = New System.Drawing.Size(33, 40)
        Me.btnModGroupNUmber.TabIndex = 26
        Me.btnModGroupNUmber.Text = "1"
        Me.btnModGroupNUmber.Visible = False
        '
        'btnModDown
        '
        Me.btnModDown.BackgroundImage = My.Resources.Resources.SquareBox40x40
        Me.btnModDown.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnModDown.ImageOptions.Image = My.Resources.Resources.icon_previous_active
        Me.btnModDown.Location = New System.Drawing.Point(56, 5)
        Me.btnModDown.Name = "btnModDown"
        Me.btnModDown.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModDown.Size = New System.Drawing.Size(40, 40)
        Me.btnModDown.TabIndex = 25
        '
        'PanelControl144
        '
        Me.PanelControl144.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl144.Controls.Add(Me.pnlOOSMD33)
        Me.PanelControl144.Controls.Add(Me.btnMod33)
        Me.PanelControl144.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl144.Location = New System.Drawing.Point(0, 440)
        Me.PanelControl144.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl144.Name = "PanelControl144"
        Me.PanelControl144.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl144.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl144.TabIndex = 91
        '
        'pnlOOSMD33
        '
        Me.pnlOOSMD33.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD33.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD33.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD33.ContentImage = My.Resources.Resources.pinkbackground
        Me.pnlOOSMD33.Controls.Add(Me.LabelControl54)
        Me.pnlOOSMD33.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD33.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD33.Name = "pnlOOSMD33"
        Me.pnlOOSMD33.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD33.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD33.TabIndex = 88
        Me.pnlOOSMD33.Visible = False
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Appearance.Options.UseForeColor = True
        Me.LabelControl54.Appearance.Options.UseTextOptions = True
        Me.LabelControl54.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl54.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl54.TabIndex = 0
        Me.LabelControl54.Text = "Out of Stock"
        '
        'btnMod33
        '
        Me.btnMod33.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod33.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod33.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod33.Appearance.Options.UseBackColor = True
        Me.btnMod33.Appearance.Options.UseFont = True
        Me.btnMod33.Appearance.Options.UseForeColor = True
        Me.btnMod33.Appearance.Options.UseTextOptions = True
        Me.btnMod33.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod33.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod33.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod33.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod33.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod33.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod33.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod33.AppearancePressed.Options.UseBackColor = True
        Me.btnMod33.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod33.BackgroundImage = CType(resources.GetObject("btnMod33.BackgroundImage"), System.Drawing.Image)
        Me.btnMod33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod33.Location = New System.Drawing.Point(5, 5)
        Me.btnMod33.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMod33.Name = "btnMod33"
        Me.btnMod33.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod33.Size = New System.Drawing.Size(91, 45)
        Me.btnMod33.TabIndex = 87
        '
        'PanelControl146
        '
        Me.PanelControl146.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl146.Controls.Add(Me.pnlOOSMD29)
        Me.PanelControl146.Controls.Add(Me.btnMod29)
        Me.PanelControl146.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl146.Location = New System.Drawing.Point(0, 385)
        Me.PanelControl146.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl146.Name = "PanelControl146"
        Me.PanelControl146.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl146.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl146.TabIndex = 90
        '
        'pnlOOSMD29
        '
        Me.pnlOOSMD29.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD29.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD29.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD29.ContentImage = My.Resources.Resources.pinkbackground
        Me.pnlOOSMD29.Controls.Add(Me.LabelControl55)
        Me.pnlOOSMD29.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD29.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD29.Name = "pnlOOSMD29"
        Me.pnlOOSMD29.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD29.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD29.TabIndex = 88
        Me.pnlOOSMD29.Visible = False
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl55.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseForeColor = True
        Me.LabelControl55.Appearance.Options.UseTextOptions = True
        Me.LabelControl55.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl55.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl55.TabIndex = 0
        Me.LabelControl55.Text = "Out of Stock"
        '
        'btnMod29
        '
        Me.btnMod29.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod29.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod29.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod29.Appearance.Options.UseBackColor = True
        Me.btnMod29.Appearance.Options.UseFont = True
        Me.btnMod29.Appearance.Options.UseForeColor = True
        Me.btnMod29.Appearance.Options.UseTextOptions = True
        Me.btnMod29.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod29.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod29.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod29.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod29.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod29.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod29.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod29.AppearancePressed.Options.UseBackColor = True
        Me.btnMod29.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod29.BackgroundImage = CType(resources.GetObject("btnMod29.BackgroundImage"), System.Drawing.Image)
        Me.btnMod29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod29.Location = New System.Drawing.Point(5, 5)
        Me.btnMod29.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMod29.Name = "btnMod29"
        Me.btnMod29.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod29.Size = New System.Drawing.Size(91, 45)
        Me.btnMod29.TabIndex = 87
        '
        'PanelControl148
        '
        Me.PanelControl148.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl148.Controls.Add(Me.pnlOOSMD25)
        Me.PanelControl148.Controls.Add(Me.btnMod25)
        Me.PanelControl148.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl148.Location = New System.Drawing.Point(0, 330)
        Me.PanelControl148.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl148.Name = "PanelControl148"
        Me.PanelControl148.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl148.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl148.TabIndex = 90
        '
        'pnlOOSMD25
        '
        Me.pnlOOSMD25.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD25.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD25.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD25.ContentImage = CType(resources.GetObject("pnlOOSMD25.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD25.Controls.Add(Me.LabelControl56)
        Me.pnlOOSMD25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD25.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD25.Name = "pnlOOSMD25"
        Me.pnlOOSMD25.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD25.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD25.TabIndex = 89
        Me.pnlOOSMD25.Visible = False
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseForeColor = True
        Me.LabelControl56.Appearance.Options.UseTextOptions = True
        Me.LabelControl56.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl56.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl56.TabIndex = 0
        Me.LabelControl56.Text = "Out of Stock"
        '
        'btnMod25
        '
        Me.btnMod25.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod25.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod25.Appearance.Options.UseBackColor = True
        Me.btnMod25.Appearance.Options.UseFont = True
        Me.btnMod25.Appearance.Options.UseForeColor = True
        Me.btnMod25.Appearance.Options.UseTextOptions = True
        Me.btnMod25.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod25.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod25.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod25.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod25.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod25.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod25.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod25.AppearancePressed.Options.UseBackColor = True
        Me.btnMod25.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod25.BackgroundImage = CType(resources.GetObject("btnMod25.BackgroundImage"), System.Drawing.Image)
        Me.btnMod25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod25.Location = New System.Drawing.Point(5, 5)
        Me.btnMod25.Name = "btnMod25"
        Me.btnMod25.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod25.Size = New System.Drawing.Size(91, 45)
        Me.btnMod25.TabIndex = 87
        '
        'PanelControl150
        '
        Me.PanelControl150.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl150.Controls.Add(Me.pnlOOSMD21)
        Me.PanelControl150.Controls.Add(Me.btnMod21)
        Me.PanelControl150.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl150.Location = New System.Drawing.Point(0, 275)
        Me.PanelControl150.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl150.Name = "PanelControl150"
        Me.PanelControl150.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl150.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl150.TabIndex = 90
        '
        'pnlOOSMD21
        '
        Me.pnlOOSMD21.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD21.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD21.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD21.ContentImage = CType(resources.GetObject("pnlOOSMD21.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD21.Controls.Add(Me.LabelControl57)
        Me.pnlOOSMD21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD21.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD21.Name = "pnlOOSMD21"
        Me.pnlOOSMD21.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD21.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD21.TabIndex = 89
        Me.pnlOOSMD21.Visible = False
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseForeColor = True
        Me.LabelControl57.Appearance.Options.UseTextOptions = True
        Me.LabelControl57.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl57.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl57.TabIndex = 0
        Me.LabelControl57.Text = "Out of Stock"
        '
        'btnMod21
        '
        Me.btnMod21.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod21.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod21.Appearance.Options.UseBackColor = True
        Me.btnMod21.Appearance.Options.UseFont = True
        Me.btnMod21.Appearance.Options.UseForeColor = True
        Me.btnMod21.Appearance.Options.UseTextOptions = True
        Me.btnMod21.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod21.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod21.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod21.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod21.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod21.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod21.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod21.AppearancePressed.Options.UseBackColor = True
        Me.btnMod21.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod21.BackgroundImage = CType(resources.GetObject("btnMod21.BackgroundImage"), System.Drawing.Image)
        Me.btnMod21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod21.Location = New System.Drawing.Point(5, 5)
        Me.btnMod21.Name = "btnMod21"
        Me.btnMod21.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod21.Size = New System.Drawing.Size(91, 45)
        Me.btnMod21.TabIndex = 87
        '
        'PanelControl152
        '
        Me.PanelControl152.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl152.Controls.Add(Me.pnlOOSMD17)
        Me.PanelControl152.Controls.Add(Me.btnMod17)
        Me.PanelControl152.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl152.Location = New System.Drawing.Point(0, 220)
        Me.PanelControl152.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl152.Name = "PanelControl152"
        Me.PanelControl152.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl152.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl152.TabIndex = 90
        '
        'pnlOOSMD17
        '
        Me.pnlOOSMD17.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD17.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD17.ContentImage = CType(resources.GetObject("pnlOOSMD17.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD17.Controls.Add(Me.LabelControl58)
        Me.pnlOOSMD17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD17.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD17.Name = "pnlOOSMD17"
        Me.pnlOOSMD17.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD17.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD17.TabIndex = 89
        Me.pnlOOSMD17.Visible = False
        '
        'LabelControl58
        '
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseForeColor = True
        Me.LabelControl58.Appearance.Options.UseTextOptions = True
        Me.LabelControl58.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl58.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl58.TabIndex = 0
        Me.LabelControl58.Text = "Out of Stock"
        '
        'btnMod17
        '
        Me.btnMod17.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod17.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod17.Appearance.Options.UseBackColor = True
        Me.btnMod17.Appearance.Options.UseFont = True
        Me.btnMod17.Appearance.Options.UseForeColor = True
        Me.btnMod17.Appearance.Options.UseTextOptions = True
        Me.btnMod17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod17.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod17.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod17.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod17.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod17.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod17.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod17.AppearancePressed.Options.UseBackColor = True
        Me.btnMod17.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod17.BackgroundImage = CType(resources.GetObject("btnMod17.BackgroundImage"), System.Drawing.Image)
        Me.btnMod17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod17.Location = New System.Drawing.Point(5, 5)
        Me.btnMod17.Name = "btnMod17"
        Me.btnMod17.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod17.Size = New System.Drawing.Size(91, 45)
        Me.btnMod17.TabIndex = 87
        '
        'PanelControl154
        '
        Me.PanelControl154.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl154.Controls.Add(Me.pnlOOSMD13)
        Me.PanelControl154.Controls.Add(Me.btnMod13)
        Me.PanelControl154.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl154.Location = New System.Drawing.Point(0, 165)
        Me.PanelControl154.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl154.Name = "PanelControl154"
        Me.PanelControl154.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl154.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl154.TabIndex = 90
        '
        'pnlOOSMD13
        '
        Me.pnlOOSMD13.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD13.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD13.ContentImage = CType(resources.GetObject("pnlOOSMD13.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD13.Controls.Add(Me.LabelControl59)
        Me.pnlOOSMD13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD13.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD13.Name = "pnlOOSMD13"
        Me.pnlOOSMD13.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD13.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD13.TabIndex = 89
        Me.pnlOOSMD13.Visible = False
        '
        'LabelControl59
        '
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl59.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseForeColor = True
        Me.LabelControl59.Appearance.Options.UseTextOptions = True
        Me.LabelControl59.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl59.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl59.TabIndex = 0
        Me.LabelControl59.Text = "Out of Stock"
        '
        'btnMod13
        '
        Me.btnMod13.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod13.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod13.Appearance.Options.UseBackColor = True
        Me.btnMod13.Appearance.Options.UseFont = True
        Me.btnMod13.Appearance.Options.UseForeColor = True
        Me.btnMod13.Appearance.Options.UseTextOptions = True
        Me.btnMod13.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod13.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod13.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod13.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod13.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod13.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod13.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod13.AppearancePressed.Options.UseBackColor = True
        Me.btnMod13.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod13.BackgroundImage = CType(resources.GetObject("btnMod13.BackgroundImage"), System.Drawing.Image)
        Me.btnMod13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod13.Location = New System.Drawing.Point(5, 5)
        Me.btnMod13.Name = "btnMod13"
        Me.btnMod13.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod13.Size = New System.Drawing.Size(91, 45)
        Me.btnMod13.TabIndex = 87
        '
        'PanelControl156
        '
        Me.PanelControl156.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl156.Controls.Add(Me.pnlOOSMD9)
        Me.PanelControl156.Controls.Add(Me.btnMod9)
        Me.PanelControl156.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl156.Location = New System.Drawing.Point(0, 110)
        Me.PanelControl156.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl156.Name = "PanelControl156"
        Me.PanelControl156.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl156.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl156.TabIndex = 90
        '
        'pnlOOSMD9
        '
        Me.pnlOOSMD9.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD9.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD9.ContentImage = CType(resources.GetObject("pnlOOSMD9.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD9.Controls.Add(Me.LabelControl60)
        Me.pnlOOSMD9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD9.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD9.Name = "pnlOOSMD9"
        Me.pnlOOSMD9.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD9.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD9.TabIndex = 89
        Me.pnlOOSMD9.Visible = False
        '
        'LabelControl60
        '
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl60.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseForeColor = True
        Me.LabelControl60.Appearance.Options.UseTextOptions = True
        Me.LabelControl60.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl60.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl60.TabIndex = 0
        Me.LabelControl60.Text = "Out of Stock"
        '
        'btnMod9
        '
        Me.btnMod9.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod9.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod9.Appearance.Options.UseBackColor = True
        Me.btnMod9.Appearance.Options.UseFont = True
        Me.btnMod9.Appearance.Options.UseForeColor = True
        Me.btnMod9.Appearance.Options.UseTextOptions = True
        Me.btnMod9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod9.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod9.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod9.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod9.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod9.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod9.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod9.AppearancePressed.Options.UseBackColor = True
        Me.btnMod9.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod9.BackgroundImage = CType(resources.GetObject("btnMod9.BackgroundImage"), System.Drawing.Image)
        Me.btnMod9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod9.Location = New System.Drawing.Point(5, 5)
        Me.btnMod9.Name = "btnMod9"
        Me.btnMod9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod9.Size = New System.Drawing.Size(91, 45)
        Me.btnMod9.TabIndex = 87
        '
        'PanelControl158
        '
        Me.PanelControl158.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl158.Controls.Add(Me.pnlOOSMD5)
        Me.PanelControl158.Controls.Add(Me.btnMod5)
        Me.PanelControl158.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl158.Location = New System.Drawing.Point(0, 55)
        Me.PanelControl158.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl158.Name = "PanelControl158"
        Me.PanelControl158.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl158.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl158.TabIndex = 90
        '
        'pnlOOSMD5
        '
        Me.pnlOOSMD5.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD5.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD5.ContentImage = CType(resources.GetObject("pnlOOSMD5.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD5.Controls.Add(Me.LabelControl61)
        Me.pnlOOSMD5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD5.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD5.Name = "pnlOOSMD5"
        Me.pnlOOSMD5.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD5.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD5.TabIndex = 89
        Me.pnlOOSMD5.Visible = False
        '
        'LabelControl61
        '
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseForeColor = True
        Me.LabelControl61.Appearance.Options.UseTextOptions = True
        Me.LabelControl61.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl61.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl61.TabIndex = 0
        Me.LabelControl61.Text = "Out of Stock"
        '
        'btnMod5
        '
        Me.btnMod5.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod5.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod5.Appearance.Options.UseBackColor = True
        Me.btnMod5.Appearance.Options.UseFont = True
        Me.btnMod5.Appearance.Options.UseForeColor = True
        Me.btnMod5.Appearance.Options.UseTextOptions = True
        Me.btnMod5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMod5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod5.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod5.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod5.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod5.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod5.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod5.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod5.AppearancePressed.Options.UseBackColor = True
        Me.btnMod5.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod5.BackgroundImage = CType(resources.GetObject("btnMod5.BackgroundImage"), System.Drawing.Image)
        Me.btnMod5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod5.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub

End Class
