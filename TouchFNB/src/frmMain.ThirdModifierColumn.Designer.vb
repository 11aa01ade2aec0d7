Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.PanelControl141.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl141.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl141.TabIndex = 90
        '
        'pnlOOSMD2
        '
        Me.pnlOOSMD2.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD2.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD2.ContentImage = CType(resources.GetObject("pnlOOSMD2.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD2.Controls.Add(Me.LabelControl53)
        Me.pnlOOSMD2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD2.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD2.Name = "pnlOOSMD2"
        Me.pnlOOSMD2.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD2.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD2.TabIndex = 89
        Me.pnlOOSMD2.Visible = False
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.Appearance.Options.UseTextOptions = True
        Me.LabelControl53.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl53.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl53.TabIndex = 0
        Me.LabelControl53.Text = "Out of Stock"
        '
        'btnMod2
        '
        Me.btnMod2.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod2.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod2.Appearance.Options.UseBackColor = True
        Me.btnMod2.Appearance.Options.UseFont = True
        Me.btnMod2.Appearance.Options.UseForeColor = True
        Me.btnMod2.Appearance.Options.UseTextOptions = True
        Me.btnMod2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod2.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod2.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod2.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod2.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod2.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod2.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod2.AppearancePressed.Options.UseBackColor = True
        Me.btnMod2.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod2.BackgroundImage = CType(resources.GetObject("btnMod2.BackgroundImage"), System.Drawing.Image)
        Me.btnMod2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod2.Location = New System.Drawing.Point(5, 5)
        Me.btnMod2.Name = "btnMod2"
        Me.btnMod2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod2.Size = New System.Drawing.Size(91, 45)
        Me.btnMod2.TabIndex = 87
        '
        'PanelControl89
        '
        Me.PanelControl89.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl89.Controls.Add(Me.Panel4)
        Me.PanelControl89.Controls.Add(Me.PanelControl90)
        Me.PanelControl89.Controls.Add(Me.PanelControl92)
        Me.PanelControl89.Controls.Add(Me.PanelControl110)
        Me.PanelControl89.Controls.Add(Me.PanelControl112)
        Me.PanelControl89.Controls.Add(Me.PanelControl114)
        Me.PanelControl89.Controls.Add(Me.PanelControl116)
        Me.PanelControl89.Controls.Add(Me.pnlMod11)
        Me.PanelControl89.Controls.Add(Me.PanelControl120)
        Me.PanelControl89.Controls.Add(Me.PanelControl122)
        Me.PanelControl89.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl89.Location = New System.Drawing.Point(304, 2)
        Me.PanelControl89.Name = "PanelControl89"
        Me.PanelControl89.Size = New System.Drawing.Size(101, 542)
        Me.PanelControl89.TabIndex = 26
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 495)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel4.Size = New System.Drawing.Size(101, 50)
        Me.Panel4.TabIndex = 0
        '
        'PanelControl90
        '
        Me.PanelControl90.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl90.Controls.Add(Me.pnlOOSMD35)
        Me.PanelControl90.Controls.Add(Me.btnMod35)
        Me.PanelControl90.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl90.Location = New System.Drawing.Point(0, 440)
        Me.PanelControl90.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl90.Name = "PanelControl90"
        Me.PanelControl90.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl90.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl90.TabIndex = 91
        '
        'pnlOOSMD35
        '
        Me.pnlOOSMD35.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD35.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD35.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD35.ContentImage = My.Resources.Resources.pinkbackground
        Me.pnlOOSMD35.Controls.Add(Me.LabelControl36)
        Me.pnlOOSMD35.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD35.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD35.Name = "pnlOOSMD35"
        Me.pnlOOSMD35.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD35.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD35.TabIndex = 88
        Me.pnlOOSMD35.Visible = False
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.Appearance.Options.UseTextOptions = True
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl36.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl36.TabIndex = 0
        Me.LabelControl36.Text = "Out of Stock"
        '
        'btnMod35
        '
        Me.btnMod35.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod35.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod35.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod35.Appearance.Options.UseBackColor = True
        Me.btnMod35.Appearance.Options.UseFont = True
        Me.btnMod35.Appearance.Options.UseForeColor = True
        Me.btnMod35.Appearance.Options.UseTextOptions = True
        Me.btnMod35.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod35.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod35.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod35.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod35.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod35.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod35.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod35.AppearancePressed.Options.UseBackColor = True
        Me.btnMod35.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod35.BackgroundImage = CType(resources.GetObject("btnMod35.BackgroundImage"), System.Drawing.Image)
        Me.btnMod35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod35.Location = New System.Drawing.Point(5, 5)
        Me.btnMod35.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMod35.Name = "btnMod35"
        Me.btnMod35.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod35.Size = New System.Drawing.Size(91, 45)
        Me.btnMod35.TabIndex = 87
        '
        'PanelControl92
        '
        Me.PanelControl92.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl92.Controls.Add(Me.pnlOOSMD31)
        Me.PanelControl92.Controls.Add(Me.btnMod31)
        Me.PanelControl92.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl92.Location = New System.Drawing.Point(0, 385)
        Me.PanelControl92.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl92.Name = "PanelControl92"
        Me.PanelControl92.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl92.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl92.TabIndex = 90
        '
        'pnlOOSMD31
        '
        Me.pnlOOSMD31.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD31.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD31.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD31.ContentImage = My.Resources.Resources.pinkbackground
        Me.pnlOOSMD31.Controls.Add(Me.LabelControl37)
        Me.pnlOOSMD31.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD31.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD31.Name = "pnlOOSMD31"
        Me.pnlOOSMD31.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD31.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD31.TabIndex = 88
        Me.pnlOOSMD31.Visible = False
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.Appearance.Options.UseTextOptions = True
        Me.LabelControl37.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl37.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl37.TabIndex = 0
        Me.LabelControl37.Text = "Out of Stock"
        '
        'btnMod31
        '
        Me.btnMod31.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod31.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod31.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod31.Appearance.Options.UseBackColor = True
        Me.btnMod31.Appearance.Options.UseFont = True
        Me.btnMod31.Appearance.Options.UseForeColor = True
        Me.btnMod31.Appearance.Options.UseTextOptions = True
        Me.btnMod31.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod31.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod31.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod31.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod31.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod31.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod31.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod31.AppearancePressed.Options.UseBackColor = True
        Me.btnMod31.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod31.BackgroundImage = CType(resources.GetObject("btnMod31.BackgroundImage"), System.Drawing.Image)
        Me.btnMod31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod31.Location = New System.Drawing.Point(5, 5)
        Me.btnMod31.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMod31.Name = "btnMod31"
        Me.btnMod31.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod31.Size = New System.Drawing.Size(91, 45)
        Me.btnMod31.TabIndex = 87
        '
        'PanelControl110
        '
        Me.PanelControl110.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl110.Controls.Add(Me.pnlOOSMD27)
        Me.PanelControl110.Controls.Add(Me.btnMod27)
        Me.PanelControl110.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl110.Location = New System.Drawing.Point(0, 330)
        Me.PanelControl110.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl110.Name = "PanelControl110"
        Me.PanelControl110.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl110.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl110.TabIndex = 90
        '
        'pnlOOSMD27
        '
        Me.pnlOOSMD27.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD27.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD27.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD27.ContentImage = CType(resources.GetObject("pnlOOSMD27.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD27.Controls.Add(Me.LabelControl38)
        Me.pnlOOSMD27.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD27.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD27.Name = "pnlOOSMD27"
        Me.pnlOOSMD27.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD27.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD27.TabIndex = 89
        Me.pnlOOSMD27.Visible = False
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl38.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl38.TabIndex = 0
        Me.LabelControl38.Text = "Out of Stock"
        '
        'btnMod27
        '
        Me.btnMod27.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod27.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod27.Appearance.Options.UseBackColor = True
        Me.btnMod27.Appearance.Options.UseFont = True
        Me.btnMod27.Appearance.Options.UseForeColor = True
        Me.btnMod27.Appearance.Options.UseTextOptions = True
        Me.btnMod27.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod27.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod27.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod27.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod27.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod27.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod27.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod27.AppearancePressed.Options.UseBackColor = True
        Me.btnMod27.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod27.BackgroundImage = CType(resources.GetObject("btnMod27.BackgroundImage"), System.Drawing.Image)
        Me.btnMod27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod27.Location = New System.Drawing.Point(5, 5)
        Me.btnMod27.Name = "btnMod27"
        Me.btnMod27.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod27.Size = New System.Drawing.Size(91, 45)
        Me.btnMod27.TabIndex = 87
        '
        'PanelControl112
        '
        Me.PanelControl112.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl112.Controls.Add(Me.pnlOOSMD23)
        Me.PanelControl112.Controls.Add(Me.btnMod23)
        Me.PanelControl112.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl112.Location = New System.Drawing.Point(0, 275)
        Me.PanelControl112.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl112.Name = "PanelControl112"
        Me.PanelControl112.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl112.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl112.TabIndex = 90
        '
        'pnlOOSMD23
        '
        Me.pnlOOSMD23.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD23.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD23.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD23.ContentImage = CType(resources.GetObject("pnlOOSMD23.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD23.Controls.Add(Me.LabelControl39)
        Me.pnlOOSMD23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD23.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD23.Name = "pnlOOSMD23"
        Me.pnlOOSMD23.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD23.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD23.TabIndex = 89
        Me.pnlOOSMD23.Visible = False
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.Appearance.Options.UseTextOptions = True
        Me.LabelControl39.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl39.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl39.TabIndex = 0
        Me.LabelControl39.Text = "Out of Stock"
        '
        'btnMod23
        '
        Me.btnMod23.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod23.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod23.Appearance.Options.UseBackColor = True
        Me.btnMod23.Appearance.Options.UseFont = True
        Me.btnMod23.Appearance.Options.UseForeColor = True
        Me.btnMod23.Appearance.Options.UseTextOptions = True
        Me.btnMod23.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod23.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod23.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod23.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod23.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod23.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod23.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod23.AppearancePressed.Options.UseBackColor = True
        Me.btnMod23.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod23.BackgroundImage = CType(resources.GetObject("btnMod23.BackgroundImage"), System.Drawing.Image)
        Me.btnMod23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod23.Location = New System.Drawing.Point(5, 5)
        Me.btnMod23.Name = "btnMod23"
        Me.btnMod23.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod23.Size = New System.Drawing.Size(91, 45)
        Me.btnMod23.TabIndex = 87
        '
        'PanelControl114
        '
        Me.PanelControl114.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl114.Controls.Add(Me.pnlOOSMD19)
        Me.PanelControl114.Controls.Add(Me.btnMod19)
        Me.PanelControl114.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl114.Location = New System.Drawing.Point(0, 220)
        Me.PanelControl114.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl114.Name = "PanelControl114"
        Me.PanelControl114.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl114.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl114.TabIndex = 90
        '
        'pnlOOSMD19
        '
        Me.pnlOOSMD19.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD19.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD19.ContentImage = CType(resources.GetObject("pnlOOSMD19.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD19.Controls.Add(Me.LabelControl40)
        Me.pnlOOSMD19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD19.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD19.Name = "pnlOOSMD19"
        Me.pnlOOSMD19.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD19.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD19.TabIndex = 89
        Me.pnlOOSMD19.Visible = False
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseForeColor = True
        Me.LabelControl40.Appearance.Options.UseTextOptions = True
        Me.LabelControl40.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl40.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl40.TabIndex = 0
        Me.LabelControl40.Text = "Out of Stock"
        '
        'btnMod19
        '
        Me.btnMod19.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod19.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod19.Appearance.Options.UseBackColor = True
        Me.btnMod19.Appearance.Options.UseFont = True
        Me.btnMod19.Appearance.Options.UseForeColor = True
        Me.btnMod19.Appearance.Options.UseTextOptions = True
        Me.btnMod19.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod19.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod19.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod19.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod19.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod19.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod19.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod19.AppearancePressed.Options.UseBackColor = True
        Me.btnMod19.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod19.BackgroundImage = CType(resources.GetObject("btnMod19.BackgroundImage"), System.Drawing.Image)
        Me.btnMod19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod19.Location = New System.Drawing.Point(5, 5)
        Me.btnMod19.Name = "btnMod19"
        Me.btnMod19.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod19.Size = New System.Drawing.Size(91, 45)
        Me.btnMod19.TabIndex = 87
        '
        'PanelControl116
        '
        Me.PanelControl116.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl116.Controls.Add(Me.pnlOOSMD15)
        Me.PanelControl116.Controls.Add(Me.btnMod15)
        Me.PanelControl116.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl116.Location = New System.Drawing.Point(0, 165)
        Me.PanelControl116.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl116.Name = "PanelControl116"
        Me.PanelControl116.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl116.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl116.TabIndex = 90
        '
        'pnlOOSMD15
        '
        Me.pnlOOSMD15.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD15.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD15.ContentImage = CType(resources.GetObject("pnlOOSMD15.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD15.Controls.Add(Me.LabelControl41)
        Me.pnlOOSMD15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD15.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD15.Name = "pnlOOSMD15"
        Me.pnlOOSMD15.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD15.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD15.TabIndex = 89
        Me.pnlOOSMD15.Visible = False
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseForeColor = True
        Me.LabelControl41.Appearance.Options.UseTextOptions = True
        Me.LabelControl41.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl41.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl41.TabIndex = 0
        Me.LabelControl41.Text = "Out of Stock"
        '
        'btnMod15
        '
        Me.btnMod15.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod15.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod15.Appearance.Options.UseBackColor = True
        Me.btnMod15.Appearance.Options.UseFont = True
        Me.btnMod15.Appearance.Options.UseForeColor = True
        Me.btnMod15.Appearance.Options.UseTextOptions = True
        Me.btnMod15.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod15.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod15.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod15.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod15.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod15.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod15.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod15.AppearancePressed.Options.UseBackColor = True
        Me.btnMod15.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod15.BackgroundImage = CType(resources.GetObject("btnMod15.BackgroundImage"), System.Drawing.Image)
        Me.btnMod15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod15.Location = New System.Drawing.Point(5, 5)
        Me.btnMod15.Name = "btnMod15"
        Me.btnMod15.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod15.Size = New System.Drawing.Size(91, 45)
        Me.btnMod15.TabIndex = 87
        '
        'pnlMod11
        '
        Me.pnlMod11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlMod11.Controls.Add(Me.pnlOOSMD11)
        Me.pnlMod11.Controls.Add(Me.btnMod11)
        Me.pnlMod11.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlMod11.Location = New System.Drawing.Point(0, 110)
        Me.pnlMod11.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.pnlMod11.Name = "pnlMod11"
        Me.pnlMod11.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlMod11.Size = New System.Drawing.Size(101, 55)
        Me.pnlMod11.TabIndex = 90
        '
        'pnlOOSMD11
        '
        Me.pnlOOSMD11.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD11.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD11.ContentImage = CType(resources.GetObject("pnlOOSMD11.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD11.Controls.Add(Me.LabelControl42)
        Me.pnlOOSMD11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD11.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD11.Name = "pnlOOSMD11"
        Me.pnlOOSMD11.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD11.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD11.TabIndex = 89
        Me.pnlOOSMD11.Visible = False
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseForeColor = True
        Me.LabelControl42.Appearance.Options.UseTextOptions = True
        Me.LabelControl42.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl42.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl42.TabIndex = 0
        Me.LabelControl42.Text = "Out of Stock"
        '
        'btnMod11
        '
        Me.btnMod11.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod11.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod11.Appearance.Options.UseBackColor = True
        Me.btnMod11.Appearance.Options.UseFont = True
        Me.btnMod11.Appearance.Options.UseForeColor = True
        Me.btnMod11.Appearance.Options.UseTextOptions = True
        Me.btnMod11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod11.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod11.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod11.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod11.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod11.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod11.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod11.AppearancePressed.Options.UseBackColor = True
        Me.btnMod11.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod11.BackgroundImage = CType(resources.GetObject("btnMod11.BackgroundImage"), System.Drawing.Image)
        Me.btnMod11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod11.Location = New System.Drawing.Point(5, 5)
        Me.btnMod11.Name = "btnMod11"
        Me.btnMod11.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod11.Size = New System.Drawing.Size(91, 45)
        Me.btnMod11.TabIndex = 87
        '
        'PanelControl120
        '
        Me.PanelControl120.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl120.Controls.Add(Me.pnlOOSMD7)
        Me.PanelControl120.Controls.Add(Me.btnMod7)
        Me.PanelControl120.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl120.Location = New System.Drawing.Point(0, 55)
        Me.PanelControl120.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl120.Name = "PanelControl120"
        Me.PanelControl120.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl120.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl120.TabIndex = 90
        '
        'pnlOOSMD7
        '
        Me.pnlOOSMD7.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD7.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD7.ContentImage = CType(resources.GetObject("pnlOOSMD7.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD7.Controls.Add(Me.LabelControl43)
        Me.pnlOOSMD7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD7.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD7.Name = "pnlOOSMD7"
        Me.pnlOOSMD7.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD7.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD7.TabIndex = 89
        Me.pnlOOSMD7.Visible = False
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseForeColor = True
        Me.LabelControl43.Appearance.Options.UseTextOptions = True
        Me.LabelControl43.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl43.Location = New System.Drawing.Point(20, 0)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(51, 15)
        Me.LabelControl43.TabIndex = 0
        Me.LabelControl43.Text = "Out of Stock"
        '
        'btnMod7
        '
        Me.btnMod7.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMod7.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMod7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnMod7.Appearance.Options.UseBackColor = True
        Me.btnMod7.Appearance.Options.UseFont = True
        Me.btnMod7.Appearance.Options.UseForeColor = True
        Me.btnMod7.Appearance.Options.UseTextOptions = True
        Me.btnMod7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMod7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnMod7.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnMod7.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod7.AppearanceHovered.Options.UseBackColor = True
        Me.btnMod7.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMod7.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnMod7.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnMod7.AppearancePressed.Options.UseBackColor = True
        Me.btnMod7.AppearancePressed.Options.UseBorderColor = True
        Me.btnMod7.BackgroundImage = CType(resources.GetObject("btnMod7.BackgroundImage"), System.Drawing.Image)
        Me.btnMod7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMod7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMod7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnMod7.Location = New System.Drawing.Point(5, 5)
        Me.btnMod7.Name = "btnMod7"
        Me.btnMod7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnMod7.Size = New System.Drawing.Size(91, 45)
        Me.btnMod7.TabIndex = 87
        '
        'PanelControl122
        '
        Me.PanelControl122.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl122.Controls.Add(Me.pnlOOSMD3)
        Me.PanelControl122.Controls.Add(Me.btnMod3)
        Me.PanelControl122.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl122.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl122.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl122.Name = "PanelControl122"
        Me.PanelControl122.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl122.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl122.TabIndex = 90
        '
        'pnlOOSMD3
        '
        Me.pnlOOSMD3.Appearance.BackColor = System.Drawing.Color.White
        Me.pnlOOSMD3.Appearance.Options.UseBackColor = True
        Me.pnlOOSMD3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlOOSMD3.ContentImage = CType(resources.GetObject("pnlOOSMD3.ContentImage"), System.Drawing.Image)
        Me.pnlOOSMD3.Controls.Add(Me.LabelControl44)
        Me.pnlOOSMD3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlOOSMD3.Location = New System.Drawing.Point(5, 35)
        Me.pnlOOSMD3.Name = "pnlOOSMD3"
        Me.pnlOOSMD3.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.pnlOOSMD3.Size = New System.Drawing.Size(91, 15)
        Me.pnlOOSMD3.TabIndex = 89
    End Sub

End Class
