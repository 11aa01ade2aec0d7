<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.btnTimeAttendance = New System.Windows.Forms.ToolStripButton()
        Me.btnLicenseInformation = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckVersionUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnShutDown1 = New System.Windows.Forms.ToolStripButton()
        Me.btnDownloadLicenseFile = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEvaluation = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.BusinessCutOffDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblBusinessDate = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.plOpenCounter = New System.Windows.Forms.Panel()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.lblCounterTime = New System.Windows.Forms.Label()
        Me.lblCounterBy = New System.Windows.Forms.Label()
        Me.lblCounterStatus = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnLastLoginInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlProgress = New System.Windows.Forms.Panel()
        Me.pbarProgress = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.lblProgressText = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.pnlKeyInfo = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.SimpleButton()
        Me.txtUserName = New DevExpress.XtraEditors.TextEdit()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblBuild = New System.Windows.Forms.Label()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnBackSpace = New System.Windows.Forms.Button()
        Me.TimerLogin = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New DevComponents.DotNetBar.SuperTooltip()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BusinessDateRefress = New System.Windows.Forms.Timer(Me.components)
        Me.timerClientSocket = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BusinessCutOffDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessCutOffDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.plOpenCounter.SuspendLayout()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProgress.SuspendLayout()
        CType(Me.pbarProgress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKeyInfo.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.btnLicenseInformation)
        Me.Panel1.Controls.Add(Me.btnCheckVersionUpdate)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.btnDownloadLicenseFile)
        Me.Panel1.Controls.Add(Me.lblEvaluation)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.BusinessCutOffDate)
        Me.Panel1.Controls.Add(Me.lblBusinessDate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 666)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 102)
        Me.Panel1.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.AutoSize = True
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel5.Controls.Add(Me.ToolStrip3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.ForeColor = System.Drawing.Color.Transparent
        Me.Panel5.Location = New System.Drawing.Point(793, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(102, 102)
        Me.Panel5.TabIndex = 11
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip3.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnTimeAttendance})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip3.Size = New System.Drawing.Size(102, 102)
        Me.ToolStrip3.TabIndex = 37
        Me.ToolStrip3.Text = "Terminal Setting"
        '
        'btnTimeAttendance
        '
        Me.btnTimeAttendance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTimeAttendance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimeAttendance.ForeColor = System.Drawing.Color.White
        Me.btnTimeAttendance.Image = My.Resources.Resources.icons8_time_card_80
        Me.btnTimeAttendance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTimeAttendance.Name = "btnTimeAttendance"
        Me.btnTimeAttendance.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.btnTimeAttendance.Size = New System.Drawing.Size(248, 99)
        Me.btnTimeAttendance.Text = "Time Attendance"
        Me.btnTimeAttendance.ToolTipText = "Time Attendance (Ctl + A)"
        Me.btnTimeAttendance.Visible = False
        '
        'btnLicenseInformation
        '
        Me.btnLicenseInformation.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLicenseInformation.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.btnLicenseInformation.Appearance.Options.UseBackColor = True
        Me.btnLicenseInformation.Appearance.Options.UseForeColor = True
        Me.btnLicenseInformation.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnLicenseInformation.AppearanceHovered.Options.UseBackColor = True
        Me.btnLicenseInformation.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnLicenseInformation.AppearancePressed.Options.UseBackColor = True
        Me.btnLicenseInformation.ImageOptions.Image = My.Resources.Resources.icon_license_40
        Me.btnLicenseInformation.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnLicenseInformation.Location = New System.Drawing.Point(23, 45)
        Me.btnLicenseInformation.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLicenseInformation.Name = "btnLicenseInformation"
        Me.btnLicenseInformation.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnLicenseInformation.Size = New System.Drawing.Size(40, 42)
        Me.btnLicenseInformation.TabIndex = 8
        Me.btnLicenseInformation.ToolTip = "Show license details."
        Me.btnLicenseInformation.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.btnLicenseInformation.ToolTipTitle = "License Information"
        '
        'btnCheckVersionUpdate
        '
        Me.btnCheckVersionUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckVersionUpdate.Appearance.Options.UseBackColor = True
        Me.btnCheckVersionUpdate.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckVersionUpdate.AppearanceHovered.Options.UseBackColor = True
        Me.btnCheckVersionUpdate.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckVersionUpdate.AppearancePressed.Options.UseBackColor = True
        Me.btnCheckVersionUpdate.ImageOptions.Image = My.Resources.Resources.icons8_buy_upgrade_40_white
        Me.btnCheckVersionUpdate.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnCheckVersionUpdate.Location = New System.Drawing.Point(119, 45)
        Me.btnCheckVersionUpdate.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCheckVersionUpdate.Name = "btnCheckVersionUpdate"
        Me.btnCheckVersionUpdate.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCheckVersionUpdate.Size = New System.Drawing.Size(40, 42)
        Me.btnCheckVersionUpdate.TabIndex = 9
        Me.btnCheckVersionUpdate.ToolTip = "Check Version Update"
        Me.btnCheckVersionUpdate.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.btnCheckVersionUpdate.ToolTipTitle = "Check Version Update"
        '
        'Panel6
        '
        Me.Panel6.AutoSize = True
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.Panel6.Controls.Add(Me.ToolStrip1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.ForeColor = System.Drawing.Color.Transparent
        Me.Panel6.Location = New System.Drawing.Point(895, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(129, 102)
        Me.Panel6.TabIndex = 37
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnShutDown1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(129, 102)
        Me.ToolStrip1.TabIndex = 36
        Me.ToolStrip1.Text = "Terminal Setting"
        '
        'btnShutDown1
        '
        Me.btnShutDown1.BackColor = System.Drawing.Color.Transparent
        Me.btnShutDown1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShutDown1.ForeColor = System.Drawing.Color.White
        Me.btnShutDown1.Image = CType(resources.GetObject("btnShutDown1.Image"), System.Drawing.Image)
        Me.btnShutDown1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnShutDown1.Name = "btnShutDown1"
        Me.btnShutDown1.Size = New System.Drawing.Size(125, 99)
        Me.btnShutDown1.Text = "Exit"
        Me.btnShutDown1.ToolTipText = "Exit System (Esc)"
        '
        'btnDownloadLicenseFile
        '
        Me.btnDownloadLicenseFile.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDownloadLicenseFile.Appearance.Options.UseBackColor = True
        Me.btnDownloadLicenseFile.AppearanceHovered.BackColor = System.Drawing.Color.Transparent
        Me.btnDownloadLicenseFile.AppearanceHovered.Options.UseBackColor = True
        Me.btnDownloadLicenseFile.AppearancePressed.BackColor = System.Drawing.Color.Transparent
        Me.btnDownloadLicenseFile.AppearancePressed.Options.UseBackColor = True
        Me.btnDownloadLicenseFile.ImageOptions.Image = My.Resources.Resources.icon_installer_40
        Me.btnDownloadLicenseFile.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnDownloadLicenseFile.Location = New System.Drawing.Point(71, 45)
        Me.btnDownloadLicenseFile.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDownloadLicenseFile.Name = "btnDownloadLicenseFile"
        Me.btnDownloadLicenseFile.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDownloadLicenseFile.Size = New System.Drawing.Size(40, 42)
        Me.btnDownloadLicenseFile.TabIndex = 10
        Me.btnDownloadLicenseFile.ToolTip = "Download License File"
        Me.btnDownloadLicenseFile.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.btnDownloadLicenseFile.ToolTipTitle = "Download License File"
        '
        'lblEvaluation
        '
        Me.lblEvaluation.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEvaluation.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvaluation.ForeColor = System.Drawing.Color.White
        Me.lblEvaluation.Location = New System.Drawing.Point(20, 16)
        Me.lblEvaluation.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblEvaluation.Name = "lblEvaluation"
        Me.lblEvaluation.Size = New System.Drawing.Size(382, 23)
        Me.lblEvaluation.TabIndex = 25
        Me.lblEvaluation.Text = "Evaluation Copy"
        Me.lblEvaluation.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LinkLabel2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel2.ForeColor = System.Drawing.Color.White
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(0, 75)
        Me.LinkLabel2.TabIndex = 4
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.White
        '
        'BusinessCutOffDate
        '
        Me.BusinessCutOffDate.EditValue = Nothing
        Me.BusinessCutOffDate.Enabled = False
        Me.BusinessCutOffDate.Location = New System.Drawing.Point(441, 48)
        Me.BusinessCutOffDate.Margin = New System.Windows.Forms.Padding(2)
        Me.BusinessCutOffDate.Name = "BusinessCutOffDate"
        Me.BusinessCutOffDate.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.BusinessCutOffDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusinessCutOffDate.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.BusinessCutOffDate.Properties.Appearance.Options.UseBackColor = True
        Me.BusinessCutOffDate.Properties.Appearance.Options.UseFont = True
        Me.BusinessCutOffDate.Properties.Appearance.Options.UseForeColor = True
        Me.BusinessCutOffDate.Properties.ReadOnly = True
        Me.BusinessCutOffDate.Size = New System.Drawing.Size(142, 28)
        Me.BusinessCutOffDate.TabIndex = 95
        Me.BusinessCutOffDate.TabStop = False
        Me.BusinessCutOffDate.Visible = False
        '
        'lblBusinessDate
        '
        Me.lblBusinessDate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBusinessDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBusinessDate.Location = New System.Drawing.Point(313, 52)
        Me.lblBusinessDate.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBusinessDate.Name = "lblBusinessDate"
        Me.lblBusinessDate.Size = New System.Drawing.Size(126, 26)
        Me.lblBusinessDate.TabIndex = 96
        Me.lblBusinessDate.Text = "Business Date :"
        Me.lblBusinessDate.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 110)
        Me.Panel2.TabIndex = 9
        Me.Panel2.UseWaitCursor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1024, 666)
        Me.Panel3.TabIndex = 10
        '
        'Panel4
        '
        Me.Panel4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.plOpenCounter)
        Me.Panel4.Controls.Add(Me.btnLastLoginInfo)
        Me.Panel4.Controls.Add(Me.pnlProgress)
        Me.Panel4.Controls.Add(Me.PictureBox2)
        Me.Panel4.Controls.Add(Me.pnlKeyInfo)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1024, 666)
        Me.Panel4.TabIndex = 0
        '
        'plOpenCounter
        '
        Me.plOpenCounter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.plOpenCounter.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.plOpenCounter.Controls.Add(Me.SeparatorControl2)
        Me.plOpenCounter.Controls.Add(Me.SeparatorControl1)
        Me.plOpenCounter.Controls.Add(Me.lblCounterTime)
        Me.plOpenCounter.Controls.Add(Me.lblCounterBy)
        Me.plOpenCounter.Controls.Add(Me.lblCounterStatus)
        Me.plOpenCounter.Controls.Add(Me.Label6)
        Me.plOpenCounter.Controls.Add(Me.Label5)
        Me.plOpenCounter.Controls.Add(Me.Label3)
        Me.plOpenCounter.Location = New System.Drawing.Point(601, 39)
        Me.plOpenCounter.Margin = New System.Windows.Forms.Padding(2)
        Me.plOpenCounter.Name = "plOpenCounter"
        Me.plOpenCounter.Size = New System.Drawing.Size(390, 122)
        Me.plOpenCounter.TabIndex = 9
        Me.plOpenCounter.Visible = False
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.LineColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.SeparatorControl2.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl2.LineThickness = 2
        Me.SeparatorControl2.Location = New System.Drawing.Point(187, -3)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(12, 62)
        Me.SeparatorControl2.TabIndex = 7
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.LineColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.SeparatorControl1.LineThickness = 2
        Me.SeparatorControl1.Location = New System.Drawing.Point(3, 48)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0, 9, 0, 9)
        Me.SeparatorControl1.Size = New System.Drawing.Size(384, 26)
        Me.SeparatorControl1.TabIndex = 6
        '
        'lblCounterTime
        '
        Me.lblCounterTime.AutoSize = True
        Me.lblCounterTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounterTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.lblCounterTime.Location = New System.Drawing.Point(12, 94)
        Me.lblCounterTime.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCounterTime.Name = "lblCounterTime"
        Me.lblCounterTime.Size = New System.Drawing.Size(139, 16)
        Me.lblCounterTime.TabIndex = 5
        Me.lblCounterTime.Text = "Last Counter Status :"
        '
        'lblCounterBy
        '
        Me.lblCounterBy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCounterBy.AutoSize = True
        Me.lblCounterBy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounterBy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.lblCounterBy.Location = New System.Drawing.Point(222, 30)
        Me.lblCounterBy.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCounterBy.Name = "lblCounterBy"
        Me.lblCounterBy.Size = New System.Drawing.Size(139, 16)
        Me.lblCounterBy.TabIndex = 4
        Me.lblCounterBy.Text = "Last Counter Status :"
        '
        'lblCounterStatus
        '
        Me.lblCounterStatus.AutoSize = True
        Me.lblCounterStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounterStatus.ForeColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.lblCounterStatus.Location = New System.Drawing.Point(12, 30)
        Me.lblCounterStatus.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCounterStatus.Name = "lblCounterStatus"
        Me.lblCounterStatus.Size = New System.Drawing.Size(139, 16)
        Me.lblCounterStatus.TabIndex = 3
        Me.lblCounterStatus.Text = "Last Counter Status :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(12, 71)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Time"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(222, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "By"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Last Counter Status"
        '
        'btnLastLoginInfo
        '
        Me.btnLastLoginInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLastLoginInfo.ImageOptions.Image = CType(resources.GetObject("btnLastLoginInfo.ImageOptions.Image"), System.Drawing.Image)
        Me.btnLastLoginInfo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnLastLoginInfo.Location = New System.Drawing.Point(962, 15)
        Me.btnLastLoginInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnLastLoginInfo.Name = "btnLastLoginInfo"
        Me.btnLastLoginInfo.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnLastLoginInfo.Size = New System.Drawing.Size(50, 50)
        Me.btnLastLoginInfo.TabIndex = 97
        Me.btnLastLoginInfo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'pnlProgress
        '
        Me.pnlProgress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlProgress.BackColor = System.Drawing.Color.Black
        Me.pnlProgress.Controls.Add(Me.pbarProgress)
        Me.pnlProgress.Controls.Add(Me.lblProgressText)
        Me.pnlProgress.Location = New System.Drawing.Point(12, 512)
        Me.pnlProgress.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlProgress.Name = "pnlProgress"
        Me.pnlProgress.Size = New System.Drawing.Size(390, 100)
        Me.pnlProgress.TabIndex = 35
        Me.pnlProgress.Visible = False
        '
        'pbarProgress
        '
        Me.pbarProgress.EditValue = 0
        Me.pbarProgress.Location = New System.Drawing.Point(26, 60)
        Me.pbarProgress.Margin = New System.Windows.Forms.Padding(2)
        Me.pbarProgress.Name = "pbarProgress"
        Me.pbarProgress.Properties.ProgressAnimationMode = DevExpress.Utils.Drawing.ProgressAnimationMode.Cycle
        Me.pbarProgress.Properties.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.pbarProgress.Size = New System.Drawing.Size(346, 18)
        Me.pbarProgress.TabIndex = 1
        '
        'lblProgressText
        '
        Me.lblProgressText.AutoSize = True
        Me.lblProgressText.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgressText.ForeColor = System.Drawing.Color.White
        Me.lblProgressText.Location = New System.Drawing.Point(22, 18)
        Me.lblProgressText.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblProgressText.Name = "lblProgressText"
        Me.lblProgressText.Size = New System.Drawing.Size(96, 23)
        Me.lblProgressText.TabIndex = 0
        Me.lblProgressText.Text = "Loading..."
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(0, 2)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(127, 88)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'pnlKeyInfo
        '
        Me.pnlKeyInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlKeyInfo.BackColor = System.Drawing.Color.Transparent
        Me.pnlKeyInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlKeyInfo.Controls.Add(Me.PanelControl1)
        Me.pnlKeyInfo.Controls.Add(Me.txtUserName)
        Me.pnlKeyInfo.Controls.Add(Me.btn0)
        Me.pnlKeyInfo.Controls.Add(Me.btn1)
        Me.pnlKeyInfo.Controls.Add(Me.btn2)
        Me.pnlKeyInfo.Controls.Add(Me.btn3)
        Me.pnlKeyInfo.Controls.Add(Me.lblDateTime)
        Me.pnlKeyInfo.Controls.Add(Me.lblVersion)
        Me.pnlKeyInfo.Controls.Add(Me.lblBuild)
        Me.pnlKeyInfo.Controls.Add(Me.btn4)
        Me.pnlKeyInfo.Controls.Add(Me.btn5)
        Me.pnlKeyInfo.Controls.Add(Me.btn6)
        Me.pnlKeyInfo.Controls.Add(Me.btn9)
        Me.pnlKeyInfo.Controls.Add(Me.btn7)
        Me.pnlKeyInfo.Controls.Add(Me.btn8)
        Me.pnlKeyInfo.Controls.Add(Me.btnOK)
        Me.pnlKeyInfo.Controls.Add(Me.btnBackSpace)
        Me.pnlKeyInfo.Enabled = False
        Me.pnlKeyInfo.ForeColor = System.Drawing.Color.White
        Me.pnlKeyInfo.Location = New System.Drawing.Point(316, 45)
        Me.pnlKeyInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.pnlKeyInfo.Name = "pnlKeyInfo"
        Me.pnlKeyInfo.Size = New System.Drawing.Size(441, 567)
        Me.pnlKeyInfo.TabIndex = 30
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.ContentImage = CType(resources.GetObject("PanelControl1.ContentImage"), System.Drawing.Image)
        Me.PanelControl1.Controls.Add(Me.btnKeyboard)
        Me.PanelControl1.Location = New System.Drawing.Point(207, 422)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Padding = New System.Windows.Forms.Padding(3)
        Me.PanelControl1.Size = New System.Drawing.Size(87, 87)
        Me.PanelControl1.TabIndex = 99
        '
        'btnKeyboard
        '
        Me.btnKeyboard.AllowFocus = False
        Me.btnKeyboard.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnKeyboard.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKeyboard.Appearance.Options.UseBackColor = True
        Me.btnKeyboard.Appearance.Options.UseFont = True
        Me.btnKeyboard.BackgroundImage = CType(resources.GetObject("btnKeyboard.BackgroundImage"), System.Drawing.Image)
        Me.btnKeyboard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnKeyboard.Location = New System.Drawing.Point(0, 1)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnKeyboard.Size = New System.Drawing.Size(86, 86)
        Me.btnKeyboard.TabIndex = 98
        '
        'txtUserName
        '
        Me.txtUserName.EditValue = ""
        Me.txtUserName.Location = New System.Drawing.Point(23, 58)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.txtUserName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.txtUserName.Properties.Appearance.Options.UseBackColor = True
        Me.txtUserName.Properties.Appearance.Options.UseFont = True
        Me.txtUserName.Properties.Appearance.Options.UseForeColor = True
        Me.txtUserName.Properties.NullValuePrompt = "Enter Password to begin"
        Me.txtUserName.Properties.Padding = New System.Windows.Forms.Padding(18)
        Me.txtUserName.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtUserName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtUserName.Size = New System.Drawing.Size(390, 74)
        Me.txtUserName.TabIndex = 36
        '
        'btn0
        '
        Me.btn0.BackColor = System.Drawing.Color.Transparent
        Me.btn0.BackgroundImage = My.Resources.Resources.WhiteBox180x87
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn0.FlatAppearance.BorderSize = 0
        Me.btn0.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn0.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn0.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.ForeColor = System.Drawing.Color.Black
        Me.btn0.Location = New System.Drawing.Point(22, 421)
        Me.btn0.Margin = New System.Windows.Forms.Padding(2)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(180, 87)
        Me.btn0.TabIndex = 16
        Me.btn0.TabStop = False
        Me.btn0.Text = "0"
        Me.btn0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn0.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.Transparent
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn1.FlatAppearance.BorderSize = 0
        Me.btn1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.Black
        Me.btn1.Location = New System.Drawing.Point(23, 328)
        Me.btn1.Margin = New System.Windows.Forms.Padding(2)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(87, 87)
        Me.btn1.TabIndex = 16
        Me.btn1.TabStop = False
        Me.btn1.Text = "1"
        Me.btn1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.Color.Transparent
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn2.FlatAppearance.BorderSize = 0
        Me.btn2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.ForeColor = System.Drawing.Color.Black
        Me.btn2.Location = New System.Drawing.Point(115, 328)
        Me.btn2.Margin = New System.Windows.Forms.Padding(2)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(87, 87)
        Me.btn2.TabIndex = 17
        Me.btn2.TabStop = False
        Me.btn2.Text = "2"
        Me.btn2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn2.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.Color.Transparent
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn3.FlatAppearance.BorderSize = 0
        Me.btn3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.ForeColor = System.Drawing.Color.Black
        Me.btn3.Location = New System.Drawing.Point(208, 328)
        Me.btn3.Margin = New System.Windows.Forms.Padding(2)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(87, 87)
        Me.btn3.TabIndex = 18
        Me.btn3.Text = "3"
        Me.btn3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn3.UseVisualStyleBackColor = False
        '
        'lblDateTime
        '
        Me.lblDateTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(100, 17)
        Me.lblDateTime.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(241, 28)
        Me.lblDateTime.TabIndex = 31
        Me.lblDateTime.Text = "19 / 12 / 2007 | 11:12:00PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDateTime.Visible = False
        '
        'lblVersion
        '
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Silver
        Me.lblVersion.Location = New System.Drawing.Point(126, 527)
        Me.lblVersion.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(114, 21)
        Me.lblVersion.TabIndex = 93
        Me.lblVersion.Text = "Version : "
        '
        'lblBuild
        '
        Me.lblBuild.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuild.ForeColor = System.Drawing.Color.Silver
        Me.lblBuild.Location = New System.Drawing.Point(238, 526)
        Me.lblBuild.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblBuild.Name = "lblBuild"
        Me.lblBuild.Size = New System.Drawing.Size(146, 21)
        Me.lblBuild.TabIndex = 94
        Me.lblBuild.Text = "Build "
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.Color.Transparent
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn4.FlatAppearance.BorderSize = 0
        Me.btn4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.ForeColor = System.Drawing.Color.Black
        Me.btn4.Location = New System.Drawing.Point(22, 235)
        Me.btn4.Margin = New System.Windows.Forms.Padding(2)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(87, 87)
        Me.btn4.TabIndex = 16
        Me.btn4.TabStop = False
        Me.btn4.Text = "4"
        Me.btn4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.Color.Transparent
        Me.btn5.BackgroundImage = CType(resources.GetObject("btn5.BackgroundImage"), System.Drawing.Image)
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn5.FlatAppearance.BorderSize = 0
        Me.btn5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.ForeColor = System.Drawing.Color.Black
        Me.btn5.Location = New System.Drawing.Point(115, 235)
        Me.btn5.Margin = New System.Windows.Forms.Padding(2)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(87, 87)
        Me.btn5.TabIndex = 17
        Me.btn5.TabStop = False
        Me.btn5.Text = "5"
        Me.btn5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn5.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.Color.Transparent
        Me.btn6.BackgroundImage = CType(resources.GetObject("btn6.BackgroundImage"), System.Drawing.Image)
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn6.FlatAppearance.BorderSize = 0
        Me.btn6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.ForeColor = System.Drawing.Color.Black
        Me.btn6.Location = New System.Drawing.Point(208, 235)
        Me.btn6.Margin = New System.Windows.Forms.Padding(2)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(87, 87)
        Me.btn6.TabIndex = 18
        Me.btn6.TabStop = False
        Me.btn6.Text = "6"
        Me.btn6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn6.UseVisualStyleBackColor = False
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.Color.Transparent
        Me.btn9.BackgroundImage = CType(resources.GetObject("btn9.BackgroundImage"), System.Drawing.Image)
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn9.FlatAppearance.BorderSize = 0
        Me.btn9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.ForeColor = System.Drawing.Color.Black
        Me.btn9.Location = New System.Drawing.Point(208, 141)
        Me.btn9.Margin = New System.Windows.Forms.Padding(2)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(87, 87)
        Me.btn9.TabIndex = 18
        Me.btn9.TabStop = False
        Me.btn9.Text = "9"
        Me.btn9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.Color.Transparent
        Me.btn7.BackgroundImage = CType(resources.GetObject("btn7.BackgroundImage"), System.Drawing.Image)
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn7.FlatAppearance.BorderSize = 0
        Me.btn7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.ForeColor = System.Drawing.Color.Black
        Me.btn7.Location = New System.Drawing.Point(22, 141)
        Me.btn7.Margin = New System.Windows.Forms.Padding(0, 0, 8, 0)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(87, 87)
        Me.btn7.TabIndex = 16
        Me.btn7.TabStop = False
        Me.btn7.Tag = ""
        Me.btn7.Text = "7"
        Me.btn7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.Color.Transparent
        Me.btn8.BackgroundImage = CType(resources.GetObject("btn8.BackgroundImage"), System.Drawing.Image)
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn8.FlatAppearance.BorderSize = 0
        Me.btn8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btn8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.ForeColor = System.Drawing.Color.Black
        Me.btn8.Location = New System.Drawing.Point(115, 141)
        Me.btn8.Margin = New System.Windows.Forms.Padding(2)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(87, 87)
        Me.btn8.TabIndex = 17
        Me.btn8.TabStop = False
        Me.btn8.Text = "8"
        Me.btn8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.BackgroundImage = My.Resources.Resources.A5Greenbox112x180
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOK.FlatAppearance.BorderSize = 0
        Me.btnOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Image = My.Resources.Resources.icons8_key_2_60
        Me.btnOK.Location = New System.Drawing.Point(302, 328)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(112, 180)
        Me.btnOK.TabIndex = 87
        Me.btnOK.TabStop = False
        Me.btnOK.Text = "Login"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnBackSpace
        '
        Me.btnBackSpace.BackColor = System.Drawing.Color.Transparent
        Me.btnBackSpace.BackgroundImage = My.Resources.Resources.graybox112x180
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.FlatAppearance.BorderSize = 0
        Me.btnBackSpace.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBackSpace.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBackSpace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackSpace.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.ForeColor = System.Drawing.Color.Black
        Me.btnBackSpace.Image = CType(resources.GetObject("btnBackSpace.Image"), System.Drawing.Image)
        Me.btnBackSpace.Location = New System.Drawing.Point(302, 141)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(2)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.Size = New System.Drawing.Size(112, 181)
        Me.btnBackSpace.TabIndex = 88
        Me.btnBackSpace.TabStop = False
        Me.btnBackSpace.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnBackSpace.UseVisualStyleBackColor = False
        '
        'TimerLogin
        '
        Me.TimerLogin.Interval = 1000
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'BusinessDateRefress
        '
        Me.BusinessDateRefress.Enabled = True
        Me.BusinessDateRefress.Interval = 60000
        '
        'timerClientSocket
        '
        Me.timerClientSocket.Enabled = True
        Me.timerClientSocket.Interval = 1800000
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmLogin"
        Me.Opacity = 0.99R
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TouchPOS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BusinessCutOffDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessCutOffDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.plOpenCounter.ResumeLayout(False)
        Me.plOpenCounter.PerformLayout()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProgress.ResumeLayout(False)
        Me.pnlProgress.PerformLayout()
        CType(Me.pbarProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKeyInfo.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents TimerLogin As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblEvaluation As System.Windows.Forms.Label
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents plOpenCounter As System.Windows.Forms.Panel
    Friend WithEvents lblCounterBy As System.Windows.Forms.Label
    Friend WithEvents lblCounterStatus As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCounterTime As System.Windows.Forms.Label
    Friend WithEvents pnlKeyInfo As System.Windows.Forms.Panel
    Friend WithEvents lblBuild As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btnBackSpace As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlProgress As System.Windows.Forms.Panel
    Friend WithEvents lblProgressText As System.Windows.Forms.Label
    Friend WithEvents pbarProgress As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents BusinessCutOffDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblBusinessDate As System.Windows.Forms.Label
    Friend WithEvents BusinessDateRefress As System.Windows.Forms.Timer
    Friend WithEvents btnLicenseInformation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckVersionUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDownloadLicenseFile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnShutDown1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel6 As Panel
    Friend WithEvents ToolStrip3 As ToolStrip
    Friend WithEvents btnTimeAttendance As ToolStripButton
    Friend WithEvents txtUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents btnLastLoginInfo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents timerClientSocket As System.Windows.Forms.Timer
End Class
