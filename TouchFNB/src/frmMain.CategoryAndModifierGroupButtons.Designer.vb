Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.PanelControl60.Size = New System.Drawing.Size(125, 58)
        Me.PanelControl60.TabIndex = 95
        Me.btnCat5.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCat5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnCat5.Appearance.Options.UseFont = True
        Me.btnCat5.Appearance.Options.UseForeColor = True
        Me.btnCat5.Appearance.Options.UseTextOptions = True
        Me.btnCat5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCat5.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnCat5.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat5.AppearanceHovered.Options.UseBackColor = True
        Me.btnCat5.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCat5.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnCat5.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat5.AppearancePressed.Options.UseBackColor = True
        Me.btnCat5.AppearancePressed.Options.UseBorderColor = True
        Me.btnCat5.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnCat5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCat5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCat5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCat5.Location = New System.Drawing.Point(5, 5)
        Me.btnCat5.Name = "btnCat5"
        Me.btnCat5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCat5.Size = New System.Drawing.Size(115, 48)
        Me.btnCat5.TabIndex = 87
        Me.btnCat5.Text = "Meal"
        '
        'PanelControl59
        '
        Me.PanelControl59.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl59.Controls.Add(Me.btnCat4)
        Me.PanelControl59.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl59.Location = New System.Drawing.Point(0, 174)
        Me.PanelControl59.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl59.Name = "PanelControl59"
        Me.PanelControl59.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl59.Size = New System.Drawing.Size(125, 58)
        Me.PanelControl59.TabIndex = 94
        '
        'btnCat4
        '
        Me.btnCat4.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCat4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnCat4.Appearance.Options.UseFont = True
        Me.btnCat4.Appearance.Options.UseForeColor = True
        Me.btnCat4.Appearance.Options.UseTextOptions = True
        Me.btnCat4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCat4.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnCat4.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat4.AppearanceHovered.Options.UseBackColor = True
        Me.btnCat4.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCat4.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnCat4.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat4.AppearancePressed.Options.UseBackColor = True
        Me.btnCat4.AppearancePressed.Options.UseBorderColor = True
        Me.btnCat4.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnCat4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCat4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCat4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCat4.Location = New System.Drawing.Point(5, 5)
        Me.btnCat4.Name = "btnCat4"
        Me.btnCat4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCat4.Size = New System.Drawing.Size(115, 48)
        Me.btnCat4.TabIndex = 87
        Me.btnCat4.Text = "Side Order"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnCat3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 116)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl1.Size = New System.Drawing.Size(125, 58)
        Me.PanelControl1.TabIndex = 93
        '
        'btnCat3
        '
        Me.btnCat3.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCat3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnCat3.Appearance.Options.UseFont = True
        Me.btnCat3.Appearance.Options.UseForeColor = True
        Me.btnCat3.Appearance.Options.UseTextOptions = True
        Me.btnCat3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCat3.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnCat3.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat3.AppearanceHovered.Options.UseBackColor = True
        Me.btnCat3.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCat3.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnCat3.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat3.AppearancePressed.Options.UseBackColor = True
        Me.btnCat3.AppearancePressed.Options.UseBorderColor = True
        Me.btnCat3.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnCat3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCat3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCat3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCat3.Location = New System.Drawing.Point(5, 5)
        Me.btnCat3.Name = "btnCat3"
        Me.btnCat3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCat3.Size = New System.Drawing.Size(115, 48)
        Me.btnCat3.TabIndex = 87
        Me.btnCat3.Text = "Noodle"
        '
        'PanelControl58
        '
        Me.PanelControl58.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl58.Controls.Add(Me.btnCat2)
        Me.PanelControl58.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl58.Location = New System.Drawing.Point(0, 58)
        Me.PanelControl58.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl58.Name = "PanelControl58"
        Me.PanelControl58.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl58.Size = New System.Drawing.Size(125, 58)
        Me.PanelControl58.TabIndex = 92
        '
        'btnCat2
        '
        Me.btnCat2.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCat2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnCat2.Appearance.Options.UseFont = True
        Me.btnCat2.Appearance.Options.UseForeColor = True
        Me.btnCat2.Appearance.Options.UseTextOptions = True
        Me.btnCat2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCat2.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnCat2.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat2.AppearanceHovered.Options.UseBackColor = True
        Me.btnCat2.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCat2.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnCat2.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat2.AppearancePressed.Options.UseBackColor = True
        Me.btnCat2.AppearancePressed.Options.UseBorderColor = True
        Me.btnCat2.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnCat2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCat2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCat2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCat2.Location = New System.Drawing.Point(5, 5)
        Me.btnCat2.Name = "btnCat2"
        Me.btnCat2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCat2.Size = New System.Drawing.Size(115, 48)
        Me.btnCat2.TabIndex = 87
        Me.btnCat2.Text = "Rice"
        '
        'PanelControl57
        '
        Me.PanelControl57.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl57.Controls.Add(Me.btnCat1)
        Me.PanelControl57.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl57.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl57.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl57.Name = "PanelControl57"
        Me.PanelControl57.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl57.Size = New System.Drawing.Size(125, 58)
        Me.PanelControl57.TabIndex = 91
        '
        'btnCat1
        '
        Me.btnCat1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCat1.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCat1.Appearance.Options.UseFont = True
        Me.btnCat1.Appearance.Options.UseForeColor = True
        Me.btnCat1.Appearance.Options.UseTextOptions = True
        Me.btnCat1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnCat1.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnCat1.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat1.AppearanceHovered.Options.UseBackColor = True
        Me.btnCat1.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCat1.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnCat1.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnCat1.AppearancePressed.Options.UseBackColor = True
        Me.btnCat1.AppearancePressed.Options.UseBorderColor = True
        Me.btnCat1.BackgroundImage = My.Resources.Resources.A5Greenbox115x48
        Me.btnCat1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCat1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCat1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCat1.Location = New System.Drawing.Point(5, 5)
        Me.btnCat1.Name = "btnCat1"
        Me.btnCat1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCat1.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnCat1.Size = New System.Drawing.Size(115, 48)
        Me.btnCat1.TabIndex = 87
        Me.btnCat1.Text = "Drinks"
        '
        'PnlMenu
        '
        Me.PnlMenu.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.PnlMenu.Appearance.Options.UseBackColor = True
        Me.PnlMenu.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnlMenu.Controls.Add(Me.SeparatorControl8)
        Me.PnlMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlMenu.Location = New System.Drawing.Point(0, 0)
        Me.PnlMenu.Name = "PnlMenu"
        Me.PnlMenu.Size = New System.Drawing.Size(510, 43)
        Me.PnlMenu.TabIndex = 26
        '
        'SeparatorControl8
        '
        Me.SeparatorControl8.LineColor = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.SeparatorControl8.LineThickness = 4
        Me.SeparatorControl8.Location = New System.Drawing.Point(-1, 32)
        Me.SeparatorControl8.Name = "SeparatorControl8"
        Me.SeparatorControl8.Size = New System.Drawing.Size(131, 19)
        Me.SeparatorControl8.TabIndex = 41
        '
        'tiFast
        '
        Me.tiFast.AttachedControl = Me.TabControlPanel1
        Me.tiFast.Name = "tiFast"
        Me.tiFast.Text = "Fast Selection"
        Me.tiFast.Visible = False
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.pnlCustomMod)
        Me.TabControlPanel4.Controls.Add(Me.pnlModifierButtons)
        Me.TabControlPanel4.Controls.Add(Me.pnlModifierTop)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(2)
        Me.TabControlPanel4.Size = New System.Drawing.Size(512, 593)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 4
        Me.TabControlPanel4.TabItem = Me.tiModifier
        '
        'pnlCustomMod
        '
        Me.pnlCustomMod.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.pnlCustomMod.Appearance.Options.UseBackColor = True
        Me.pnlCustomMod.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlCustomMod.Controls.Add(Me.btnModAdd)
        Me.pnlCustomMod.Controls.Add(Me.btnModifierKeyboard)
        Me.pnlCustomMod.Controls.Add(Me.txtCustomModifier)
        Me.pnlCustomMod.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlCustomMod.Location = New System.Drawing.Point(2, 506)
        Me.pnlCustomMod.Name = "pnlCustomMod"
        Me.pnlCustomMod.Size = New System.Drawing.Size(508, 85)
        Me.pnlCustomMod.TabIndex = 32
        Me.pnlCustomMod.Visible = False
        '
        'btnModAdd
        '
        Me.btnModAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnModAdd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnModAdd.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.btnModAdd.Appearance.Options.UseBackColor = True
        Me.btnModAdd.Appearance.Options.UseFont = True
        Me.btnModAdd.Location = New System.Drawing.Point(376, 12)
        Me.btnModAdd.Name = "btnModAdd"
        Me.btnModAdd.Size = New System.Drawing.Size(124, 62)
        Me.btnModAdd.TabIndex = 89
        Me.btnModAdd.Text = "OK"
        Me.btnModAdd.ToolTip = "F9"
        '
        'btnModifierKeyboard
        '
        Me.btnModifierKeyboard.Appearance.BackColor = System.Drawing.Color.White
        Me.btnModifierKeyboard.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnModifierKeyboard.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnModifierKeyboard.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModifierKeyboard.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnModifierKeyboard.Appearance.Options.UseBackColor = True
        Me.btnModifierKeyboard.Appearance.Options.UseBorderColor = True
        Me.btnModifierKeyboard.Appearance.Options.UseFont = True
        Me.btnModifierKeyboard.Appearance.Options.UseForeColor = True
        Me.btnModifierKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnModifierKeyboard.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModifierKeyboard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModifierKeyboard.ImageOptions.Image = CType(resources.GetObject("btnModifierKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnModifierKeyboard.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnModifierKeyboard.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModifierKeyboard.Location = New System.Drawing.Point(297, 12)
        Me.btnModifierKeyboard.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnModifierKeyboard.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnModifierKeyboard.Name = "btnModifierKeyboard"
        Me.btnModifierKeyboard.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModifierKeyboard.Size = New System.Drawing.Size(70, 64)
        Me.btnModifierKeyboard.TabIndex = 88
        '
        'txtCustomModifier
        '
        Me.txtCustomModifier.Location = New System.Drawing.Point(7, 10)
        Me.txtCustomModifier.Name = "txtCustomModifier"
        Me.txtCustomModifier.Properties.AdvancedModeOptions.Label = "Custom Modifier"
        Me.txtCustomModifier.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomModifier.Properties.Appearance.Options.UseFont = True
        Me.txtCustomModifier.Properties.AutoHeight = False
        Me.txtCustomModifier.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 70, 0)
        Me.txtCustomModifier.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCustomModifier.Size = New System.Drawing.Size(359, 66)
        Me.txtCustomModifier.TabIndex = 0
        '
        'pnlModifierButtons
        '
        Me.pnlModifierButtons.Controls.Add(Me.PanelControl162)
        Me.pnlModifierButtons.Controls.Add(Me.PanelControl143)
        Me.pnlModifierButtons.Controls.Add(Me.PanelControl124)
        Me.pnlModifierButtons.Controls.Add(Me.PanelControl89)
        Me.pnlModifierButtons.Controls.Add(Me.PanelControl85)
        Me.pnlModifierButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlModifierButtons.Location = New System.Drawing.Point(2, 45)
        Me.pnlModifierButtons.Name = "pnlModifierButtons"
        Me.pnlModifierButtons.Size = New System.Drawing.Size(508, 546)
        Me.pnlModifierButtons.TabIndex = 31
        '
        'PanelControl162
        '
        Me.PanelControl162.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl162.Controls.Add(Me.PanelControl163)
        Me.PanelControl162.Controls.Add(Me.PanelControl164)
        Me.PanelControl162.Controls.Add(Me.PanelControl165)
        Me.PanelControl162.Controls.Add(Me.PanelControl166)
        Me.PanelControl162.Controls.Add(Me.PanelControl167)
        Me.PanelControl162.Controls.Add(Me.PanelControl168)
        Me.PanelControl162.Controls.Add(Me.PanelControl169)
        Me.PanelControl162.Controls.Add(Me.PanelControl170)
        Me.PanelControl162.Controls.Add(Me.PanelControl171)
        Me.PanelControl162.Controls.Add(Me.PanelControl172)
        Me.PanelControl162.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl162.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl162.Name = "PanelControl162"
        Me.PanelControl162.Size = New System.Drawing.Size(101, 542)
        Me.PanelControl162.TabIndex = 29
        '
        'PanelControl163
        '
        Me.PanelControl163.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl163.Controls.Add(Me.btnModGrpUp)
        Me.PanelControl163.Controls.Add(Me.btnModGrpDown)
        Me.PanelControl163.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl163.Location = New System.Drawing.Point(0, 495)
        Me.PanelControl163.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl163.Name = "PanelControl163"
        Me.PanelControl163.Padding = New System.Windows.Forms.Padding(10)
        Me.PanelControl163.Size = New System.Drawing.Size(101, 50)
        Me.PanelControl163.TabIndex = 101
        '
        'btnModGrpUp
        '
        Me.btnModGrpUp.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrpUp.Appearance.Options.UseForeColor = True
        Me.btnModGrpUp.Appearance.Options.UseTextOptions = True
        Me.btnModGrpUp.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrpUp.BackgroundImage = My.Resources.Resources.SquareBox40x40
        Me.btnModGrpUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrpUp.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnModGrpUp.ImageOptions.Image = CType(resources.GetObject("btnModGrpUp.ImageOptions.Image"), System.Drawing.Image)
        Me.btnModGrpUp.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnModGrpUp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrpUp.Location = New System.Drawing.Point(10, 10)
        Me.btnModGrpUp.Name = "btnModGrpUp"
        Me.btnModGrpUp.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrpUp.Size = New System.Drawing.Size(30, 30)
        Me.btnModGrpUp.TabIndex = 88
        '
        'btnModGrpDown
        '
        Me.btnModGrpDown.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrpDown.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrpDown.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrpDown.Appearance.Options.UseBackColor = True
        Me.btnModGrpDown.Appearance.Options.UseBorderColor = True
        Me.btnModGrpDown.Appearance.Options.UseForeColor = True
        Me.btnModGrpDown.Appearance.Options.UseTextOptions = True
        Me.btnModGrpDown.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrpDown.BackgroundImage = My.Resources.Resources.SquareBox40x40
        Me.btnModGrpDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrpDown.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnModGrpDown.ImageOptions.Image = My.Resources.Resources.icon_down_active
        Me.btnModGrpDown.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnModGrpDown.Location = New System.Drawing.Point(61, 10)
        Me.btnModGrpDown.Name = "btnModGrpDown"
        Me.btnModGrpDown.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrpDown.Size = New System.Drawing.Size(30, 30)
        Me.btnModGrpDown.TabIndex = 88
        '
        'PanelControl164
        '
        Me.PanelControl164.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl164.Controls.Add(Me.btnModGrp9)
        Me.PanelControl164.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl164.Location = New System.Drawing.Point(0, 440)
        Me.PanelControl164.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl164.Name = "PanelControl164"
        Me.PanelControl164.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl164.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl164.TabIndex = 99
        '
        'btnModGrp9
        '
        Me.btnModGrp9.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp9.Appearance.Options.UseFont = True
        Me.btnModGrp9.Appearance.Options.UseForeColor = True
        Me.btnModGrp9.Appearance.Options.UseTextOptions = True
        Me.btnModGrp9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp9.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp9.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp9.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp9.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp9.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp9.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp9.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp9.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp9.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp9.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp9.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnModGrp9.Name = "btnModGrp9"
        Me.btnModGrp9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp9.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp9.TabIndex = 87
        '
        'PanelControl165
        '
        Me.PanelControl165.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl165.Controls.Add(Me.btnModGrp8)
        Me.PanelControl165.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl165.Location = New System.Drawing.Point(0, 385)
        Me.PanelControl165.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl165.Name = "PanelControl165"
        Me.PanelControl165.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl165.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl165.TabIndex = 98
        '
        'btnModGrp8
        '
        Me.btnModGrp8.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp8.Appearance.Options.UseFont = True
        Me.btnModGrp8.Appearance.Options.UseForeColor = True
        Me.btnModGrp8.Appearance.Options.UseTextOptions = True
        Me.btnModGrp8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp8.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp8.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp8.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp8.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp8.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp8.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp8.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp8.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp8.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp8.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp8.Name = "btnModGrp8"
        Me.btnModGrp8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp8.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp8.TabIndex = 87
        '
        'PanelControl166
        '
        Me.PanelControl166.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl166.Controls.Add(Me.btnModGrp7)
        Me.PanelControl166.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl166.Location = New System.Drawing.Point(0, 330)
        Me.PanelControl166.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl166.Name = "PanelControl166"
        Me.PanelControl166.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl166.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl166.TabIndex = 97
        '
        'btnModGrp7
        '
        Me.btnModGrp7.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp7.Appearance.Options.UseFont = True
        Me.btnModGrp7.Appearance.Options.UseForeColor = True
        Me.btnModGrp7.Appearance.Options.UseTextOptions = True
        Me.btnModGrp7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp7.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp7.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp7.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp7.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp7.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp7.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp7.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp7.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp7.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp7.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp7.Name = "btnModGrp7"
        Me.btnModGrp7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp7.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp7.TabIndex = 87
        '
        'PanelControl167
        '
        Me.PanelControl167.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl167.Controls.Add(Me.btnModGrp6)
        Me.PanelControl167.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl167.Location = New System.Drawing.Point(0, 275)
        Me.PanelControl167.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl167.Name = "PanelControl167"
        Me.PanelControl167.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl167.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl167.TabIndex = 96
        '
        'btnModGrp6
        '
        Me.btnModGrp6.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp6.Appearance.Options.UseFont = True
        Me.btnModGrp6.Appearance.Options.UseForeColor = True
        Me.btnModGrp6.Appearance.Options.UseTextOptions = True
        Me.btnModGrp6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp6.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp6.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp6.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp6.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp6.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp6.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp6.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp6.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp6.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp6.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp6.Name = "btnModGrp6"
        Me.btnModGrp6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp6.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp6.TabIndex = 87
        '
        'PanelControl168
        '
        Me.PanelControl168.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl168.Controls.Add(Me.btnModGrp5)
        Me.PanelControl168.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl168.Location = New System.Drawing.Point(0, 220)
        Me.PanelControl168.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl168.Name = "PanelControl168"
        Me.PanelControl168.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl168.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl168.TabIndex = 95
        '
        'btnModGrp5
        '
        Me.btnModGrp5.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp5.Appearance.Options.UseFont = True
        Me.btnModGrp5.Appearance.Options.UseForeColor = True
        Me.btnModGrp5.Appearance.Options.UseTextOptions = True
        Me.btnModGrp5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp5.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp5.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp5.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp5.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp5.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp5.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp5.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp5.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp5.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp5.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp5.Name = "btnModGrp5"
        Me.btnModGrp5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp5.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp5.TabIndex = 87
        '
        'PanelControl169
        '
        Me.PanelControl169.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl169.Controls.Add(Me.btnModGrp4)
        Me.PanelControl169.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl169.Location = New System.Drawing.Point(0, 165)
        Me.PanelControl169.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl169.Name = "PanelControl169"
        Me.PanelControl169.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl169.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl169.TabIndex = 94
        '
        'btnModGrp4
        '
        Me.btnModGrp4.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp4.Appearance.Options.UseFont = True
        Me.btnModGrp4.Appearance.Options.UseForeColor = True
        Me.btnModGrp4.Appearance.Options.UseTextOptions = True
        Me.btnModGrp4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp4.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp4.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp4.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp4.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp4.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp4.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp4.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp4.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp4.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp4.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp4.Name = "btnModGrp4"
        Me.btnModGrp4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp4.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp4.TabIndex = 87
        '
        'PanelControl170
        '
        Me.PanelControl170.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl170.Controls.Add(Me.btnModGrp3)
        Me.PanelControl170.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl170.Location = New System.Drawing.Point(0, 110)
        Me.PanelControl170.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl170.Name = "PanelControl170"
        Me.PanelControl170.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl170.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl170.TabIndex = 93
        '
        'btnModGrp3
        '
        Me.btnModGrp3.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModGrp3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.btnModGrp3.Appearance.Options.UseFont = True
        Me.btnModGrp3.Appearance.Options.UseForeColor = True
        Me.btnModGrp3.Appearance.Options.UseTextOptions = True
        Me.btnModGrp3.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnModGrp3.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp3.AppearanceHovered.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp3.AppearanceHovered.Options.UseBackColor = True
        Me.btnModGrp3.AppearanceHovered.Options.UseBorderColor = True
        Me.btnModGrp3.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnModGrp3.AppearancePressed.BorderColor = System.Drawing.Color.Transparent
        Me.btnModGrp3.AppearancePressed.Options.UseBackColor = True
        Me.btnModGrp3.AppearancePressed.Options.UseBorderColor = True
        Me.btnModGrp3.BackgroundImage = My.Resources.Resources.box90x45___roundedgrey
        Me.btnModGrp3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnModGrp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnModGrp3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnModGrp3.Location = New System.Drawing.Point(5, 5)
        Me.btnModGrp3.Name = "btnModGrp3"
        Me.btnModGrp3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnModGrp3.Size = New System.Drawing.Size(91, 45)
        Me.btnModGrp3.TabIndex = 87
        '
        'PanelControl171
        '
        Me.PanelControl171.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl171.Controls.Add(Me.btnModGrp2)
        Me.PanelControl171.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl171.Location = New System.Drawing.Point(0, 55)
        Me.PanelControl171.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl171.Name = "PanelControl171"
        Me.PanelControl171.Padding = New System.Windows.Forms.Padding(5)
        Me.PanelControl171.Size = New System.Drawing.Size(101, 55)
        Me.PanelControl171.TabIndex = 92
    End Sub
End Class
