<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeAttendance
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimeAttendance))
        Me.lblLastType = New System.Windows.Forms.Label()
        Me.lblLastTime = New System.Windows.Forms.Label()
        Me.lblCurrentTime = New System.Windows.Forms.Label()
        Me.lblCurrentType = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.chkLastStatus = New System.Windows.Forms.CheckBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.lblToSwap = New System.Windows.Forms.Label()
        Me.SwipeCacheTime = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNo = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCode = New DevExpress.XtraEditors.TextEdit()
        Me.fpnlAdvMod = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btnWorkIn = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnWorkOut = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.btnDineIn = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnDineOut = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.btnTeaBreakIn = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.btnTeaBreakOut = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUserLock = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.btnOtherOut = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.btnOtherIn = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.btnEditor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl11 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fpnlAdvMod.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl11.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLastType
        '
        Me.lblLastType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastType.ForeColor = System.Drawing.Color.Black
        Me.lblLastType.Location = New System.Drawing.Point(3, 106)
        Me.lblLastType.Name = "lblLastType"
        Me.lblLastType.Size = New System.Drawing.Size(187, 37)
        Me.lblLastType.TabIndex = 106
        Me.lblLastType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastTime
        '
        Me.lblLastTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastTime.ForeColor = System.Drawing.Color.Black
        Me.lblLastTime.Location = New System.Drawing.Point(200, 106)
        Me.lblLastTime.Name = "lblLastTime"
        Me.lblLastTime.Size = New System.Drawing.Size(252, 37)
        Me.lblLastTime.TabIndex = 107
        Me.lblLastTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentTime
        '
        Me.lblCurrentTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTime.ForeColor = System.Drawing.Color.Black
        Me.lblCurrentTime.Location = New System.Drawing.Point(201, 49)
        Me.lblCurrentTime.Name = "lblCurrentTime"
        Me.lblCurrentTime.Size = New System.Drawing.Size(252, 37)
        Me.lblCurrentTime.TabIndex = 112
        Me.lblCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentType
        '
        Me.lblCurrentType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentType.ForeColor = System.Drawing.Color.Black
        Me.lblCurrentType.Location = New System.Drawing.Point(3, 49)
        Me.lblCurrentType.Name = "lblCurrentType"
        Me.lblCurrentType.Size = New System.Drawing.Size(187, 37)
        Me.lblCurrentType.TabIndex = 111
        Me.lblCurrentType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(196, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 37)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "Time   "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(10, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 37)
        Me.Label10.TabIndex = 109
        Me.Label10.Text = "Status "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Black
        Me.lblName.Location = New System.Drawing.Point(134, 36)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(292, 37)
        Me.lblName.TabIndex = 114
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'chkLastStatus
        '
        Me.chkLastStatus.AutoSize = True
        Me.chkLastStatus.BackColor = System.Drawing.Color.Transparent
        Me.chkLastStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLastStatus.ForeColor = System.Drawing.Color.Black
        Me.chkLastStatus.Location = New System.Drawing.Point(18, 202)
        Me.chkLastStatus.Name = "chkLastStatus"
        Me.chkLastStatus.Size = New System.Drawing.Size(223, 29)
        Me.chkLastStatus.TabIndex = 116
        Me.chkLastStatus.Text = "Check Last Status"
        Me.chkLastStatus.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 5000
        '
        'lblToSwap
        '
        Me.lblToSwap.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToSwap.ForeColor = System.Drawing.Color.Black
        Me.lblToSwap.Location = New System.Drawing.Point(58, 22)
        Me.lblToSwap.Name = "lblToSwap"
        Me.lblToSwap.Size = New System.Drawing.Size(292, 37)
        Me.lblToSwap.TabIndex = 122
        Me.lblToSwap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SwipeCacheTime
        '
        Me.SwipeCacheTime.Interval = 1000
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.ErrorImage = Nothing
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(38, 36)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(90, 91)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 117
        Me.PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btnKeyboard)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 85)
        Me.Panel1.TabIndex = 6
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
        Me.btnKeyboard.Location = New System.Drawing.Point(880, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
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
        Me.btnClose.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 85)
        Me.btnClose.TabIndex = 17
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(37, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(321, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Time Attendance"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.Black
        Me.lblDateTime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(134, 89)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(314, 38)
        Me.lblDateTime.TabIndex = 16
        Me.lblDateTime.Text = "19/12/2007 11:12:00PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel2)
        Me.PanelControl1.Controls.Add(Me.btnOK)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel3)
        Me.PanelControl1.Controls.Add(Me.btnNo)
        Me.PanelControl1.Controls.Add(Me.lblToSwap)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel4)
        Me.PanelControl1.Controls.Add(Me.btnBackSpace)
        Me.PanelControl1.Controls.Add(Me.txtCode)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(614, 85)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(410, 683)
        Me.PanelControl1.TabIndex = 124
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(24, 178)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel1.TabIndex = 141
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.BackgroundImage = CType(resources.GetObject("btn7.BackgroundImage"), System.Drawing.Image)
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.Location = New System.Drawing.Point(0, 3)
        Me.btn7.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn7.Size = New System.Drawing.Size(80, 80)
        Me.btn7.TabIndex = 6
        Me.btn7.Tag = "7"
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.BackgroundImage = CType(resources.GetObject("btn8.BackgroundImage"), System.Drawing.Image)
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.Location = New System.Drawing.Point(88, 3)
        Me.btn8.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn8.Size = New System.Drawing.Size(80, 80)
        Me.btn8.TabIndex = 7
        Me.btn8.Tag = "8"
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.BackgroundImage = CType(resources.GetObject("btn9.BackgroundImage"), System.Drawing.Image)
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.Location = New System.Drawing.Point(176, 3)
        Me.btn9.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn9.Size = New System.Drawing.Size(80, 80)
        Me.btn9.TabIndex = 8
        Me.btn9.Tag = "9"
        Me.btn9.Text = "9"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn5)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn6)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(24, 265)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel2.TabIndex = 142
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Location = New System.Drawing.Point(0, 3)
        Me.btn4.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn4.Size = New System.Drawing.Size(80, 80)
        Me.btn4.TabIndex = 6
        Me.btn4.Tag = "4"
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.BackgroundImage = CType(resources.GetObject("btn5.BackgroundImage"), System.Drawing.Image)
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.Location = New System.Drawing.Point(88, 3)
        Me.btn5.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn5.Name = "btn5"
        Me.btn5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn5.Size = New System.Drawing.Size(80, 80)
        Me.btn5.TabIndex = 7
        Me.btn5.Tag = "5"
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.BackgroundImage = CType(resources.GetObject("btn6.BackgroundImage"), System.Drawing.Image)
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.Location = New System.Drawing.Point(176, 3)
        Me.btn6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn6.Size = New System.Drawing.Size(80, 80)
        Me.btn6.TabIndex = 8
        Me.btn6.Tag = "6"
        Me.btn6.Text = "6"
        '
        'btnOK
        '
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.BackgroundImage = My.Resources.Resources.bluebox112x180
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(286, 354)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(100, 167)
        Me.btnOK.TabIndex = 139
        Me.btnOK.Tag = "{ENTER}"
        Me.btnOK.Text = "Enter"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(24, 352)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel3.TabIndex = 143
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.Location = New System.Drawing.Point(0, 3)
        Me.btn1.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn1.Name = "btn1"
        Me.btn1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn1.Size = New System.Drawing.Size(80, 80)
        Me.btn1.TabIndex = 3
        Me.btn1.Tag = "1"
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.Location = New System.Drawing.Point(88, 3)
        Me.btn2.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn2.Name = "btn2"
        Me.btn2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn2.Size = New System.Drawing.Size(80, 80)
        Me.btn2.TabIndex = 4
        Me.btn2.Tag = "2"
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.Location = New System.Drawing.Point(176, 3)
        Me.btn3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn3.Name = "btn3"
        Me.btn3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn3.Size = New System.Drawing.Size(80, 80)
        Me.btn3.TabIndex = 5
        Me.btn3.Tag = "3"
        Me.btn3.Text = "3"
        '
        'btnNo
        '
        Me.btnNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnNo.Appearance.Options.UseFont = True
        Me.btnNo.Appearance.Options.UseForeColor = True
        Me.btnNo.BackgroundImage = CType(resources.GetObject("btnNo.BackgroundImage"), System.Drawing.Image)
        Me.btnNo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNo.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnNo.Location = New System.Drawing.Point(286, 268)
        Me.btnNo.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnNo.Size = New System.Drawing.Size(100, 80)
        Me.btnNo.TabIndex = 140
        Me.btnNo.Text = "Clear"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(24, 439)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(256, 83)
        Me.FlowLayoutPanel4.TabIndex = 144
        '
        'btn0
        '
        Me.btn0.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.BackgroundImage = CType(resources.GetObject("btn0.BackgroundImage"), System.Drawing.Image)
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(0, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(256, 80)
        Me.btn0.TabIndex = 0
        Me.btn0.Tag = "0"
        Me.btn0.Text = "0"
        '
        'btnBackSpace
        '
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = CType(resources.GetObject("btnBackSpace.BackgroundImage"), System.Drawing.Image)
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = My.Resources.Resources.icons8_clear_symbol_45_grey
        Me.btnBackSpace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnBackSpace.Location = New System.Drawing.Point(286, 181)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(100, 80)
        Me.btnBackSpace.TabIndex = 138
        Me.btnBackSpace.Tag = "{BACKSPACE}"
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(21, 105)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode.Properties.Appearance.Options.UseFont = True
        Me.txtCode.Properties.AutoHeight = False
        Me.txtCode.Properties.NullValuePrompt = "Enter User Code"
        Me.txtCode.Size = New System.Drawing.Size(365, 56)
        Me.txtCode.TabIndex = 96
        '
        'fpnlAdvMod
        '
        Me.fpnlAdvMod.AutoScroll = True
        Me.fpnlAdvMod.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl5)
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl2)
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl3)
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl4)
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl6)
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl7)
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl8)
        Me.fpnlAdvMod.Controls.Add(Me.PanelControl9)
        Me.fpnlAdvMod.Dock = System.Windows.Forms.DockStyle.Right
        Me.fpnlAdvMod.Location = New System.Drawing.Point(522, 85)
        Me.fpnlAdvMod.Name = "fpnlAdvMod"
        Me.fpnlAdvMod.Padding = New System.Windows.Forms.Padding(8, 8, 8, 50)
        Me.fpnlAdvMod.Size = New System.Drawing.Size(92, 683)
        Me.fpnlAdvMod.TabIndex = 125
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.btnWorkIn)
        Me.PanelControl5.Location = New System.Drawing.Point(11, 11)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl5.TabIndex = 90
        '
        'btnWorkIn
        '
        Me.btnWorkIn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkIn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWorkIn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnWorkIn.Appearance.Options.UseBackColor = True
        Me.btnWorkIn.Appearance.Options.UseFont = True
        Me.btnWorkIn.Appearance.Options.UseForeColor = True
        Me.btnWorkIn.Appearance.Options.UseTextOptions = True
        Me.btnWorkIn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnWorkIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWorkIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnWorkIn.ImageOptions.Image = CType(resources.GetObject("btnWorkIn.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWorkIn.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnWorkIn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnWorkIn.Location = New System.Drawing.Point(0, 0)
        Me.btnWorkIn.Name = "btnWorkIn"
        Me.btnWorkIn.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnWorkIn.Size = New System.Drawing.Size(70, 71)
        Me.btnWorkIn.TabIndex = 87
        Me.btnWorkIn.Text = "Work In"
        Me.btnWorkIn.ToolTip = "Work In"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnWorkOut)
        Me.PanelControl2.Location = New System.Drawing.Point(11, 90)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl2.TabIndex = 86
        '
        'btnWorkOut
        '
        Me.btnWorkOut.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnWorkOut.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWorkOut.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnWorkOut.Appearance.Options.UseBackColor = True
        Me.btnWorkOut.Appearance.Options.UseFont = True
        Me.btnWorkOut.Appearance.Options.UseForeColor = True
        Me.btnWorkOut.Appearance.Options.UseTextOptions = True
        Me.btnWorkOut.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnWorkOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnWorkOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnWorkOut.ImageOptions.Image = CType(resources.GetObject("btnWorkOut.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWorkOut.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnWorkOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnWorkOut.Location = New System.Drawing.Point(0, 0)
        Me.btnWorkOut.Name = "btnWorkOut"
        Me.btnWorkOut.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnWorkOut.Size = New System.Drawing.Size(70, 71)
        Me.btnWorkOut.TabIndex = 87
        Me.btnWorkOut.Text = "Work Out"
        Me.btnWorkOut.ToolTip = "Work Out"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.btnDineIn)
        Me.PanelControl3.Location = New System.Drawing.Point(11, 169)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl3.TabIndex = 88
        '
        'btnDineIn
        '
        Me.btnDineIn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDineIn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDineIn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnDineIn.Appearance.Options.UseBackColor = True
        Me.btnDineIn.Appearance.Options.UseFont = True
        Me.btnDineIn.Appearance.Options.UseForeColor = True
        Me.btnDineIn.Appearance.Options.UseTextOptions = True
        Me.btnDineIn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnDineIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDineIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDineIn.ImageOptions.Image = CType(resources.GetObject("btnDineIn.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDineIn.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnDineIn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDineIn.Location = New System.Drawing.Point(0, 0)
        Me.btnDineIn.Name = "btnDineIn"
        Me.btnDineIn.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDineIn.Size = New System.Drawing.Size(70, 71)
        Me.btnDineIn.TabIndex = 87
        Me.btnDineIn.Text = "Dine In"
        Me.btnDineIn.ToolTip = "Dine In"
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.btnDineOut)
        Me.PanelControl4.Location = New System.Drawing.Point(11, 248)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl4.TabIndex = 89
        '
        'btnDineOut
        '
        Me.btnDineOut.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDineOut.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDineOut.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnDineOut.Appearance.Options.UseBackColor = True
        Me.btnDineOut.Appearance.Options.UseFont = True
        Me.btnDineOut.Appearance.Options.UseForeColor = True
        Me.btnDineOut.Appearance.Options.UseTextOptions = True
        Me.btnDineOut.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnDineOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDineOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDineOut.ImageOptions.Image = CType(resources.GetObject("btnDineOut.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDineOut.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnDineOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDineOut.Location = New System.Drawing.Point(0, 0)
        Me.btnDineOut.Name = "btnDineOut"
        Me.btnDineOut.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDineOut.Size = New System.Drawing.Size(70, 71)
        Me.btnDineOut.TabIndex = 87
        Me.btnDineOut.Text = "Dine Out"
        Me.btnDineOut.ToolTip = "Dine Out"
        '
        'PanelControl6
        '
        Me.PanelControl6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl6.Appearance.Options.UseBackColor = True
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl6.Controls.Add(Me.btnTeaBreakIn)
        Me.PanelControl6.Location = New System.Drawing.Point(11, 327)
        Me.PanelControl6.Margin = New System.Windows.Forms.Padding(3, 3, 3, 5)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl6.TabIndex = 90
        '
        'btnTeaBreakIn
        '
        Me.btnTeaBreakIn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTeaBreakIn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTeaBreakIn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnTeaBreakIn.Appearance.Options.UseBackColor = True
        Me.btnTeaBreakIn.Appearance.Options.UseFont = True
        Me.btnTeaBreakIn.Appearance.Options.UseForeColor = True
        Me.btnTeaBreakIn.Appearance.Options.UseTextOptions = True
        Me.btnTeaBreakIn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnTeaBreakIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTeaBreakIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTeaBreakIn.ImageOptions.Image = CType(resources.GetObject("btnTeaBreakIn.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeaBreakIn.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnTeaBreakIn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTeaBreakIn.Location = New System.Drawing.Point(0, 0)
        Me.btnTeaBreakIn.Name = "btnTeaBreakIn"
        Me.btnTeaBreakIn.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnTeaBreakIn.Size = New System.Drawing.Size(70, 71)
        Me.btnTeaBreakIn.TabIndex = 87
        Me.btnTeaBreakIn.Text = "Tea Break In"
        Me.btnTeaBreakIn.ToolTip = "Tea Break In"
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.btnTeaBreakOut)
        Me.PanelControl7.Controls.Add(Me.btnUserLock)
        Me.PanelControl7.Location = New System.Drawing.Point(11, 406)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl7.TabIndex = 91
        '
        'btnTeaBreakOut
        '
        Me.btnTeaBreakOut.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTeaBreakOut.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTeaBreakOut.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnTeaBreakOut.Appearance.Options.UseBackColor = True
        Me.btnTeaBreakOut.Appearance.Options.UseFont = True
        Me.btnTeaBreakOut.Appearance.Options.UseForeColor = True
        Me.btnTeaBreakOut.Appearance.Options.UseTextOptions = True
        Me.btnTeaBreakOut.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnTeaBreakOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTeaBreakOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTeaBreakOut.ImageOptions.Image = CType(resources.GetObject("btnTeaBreakOut.ImageOptions.Image"), System.Drawing.Image)
        Me.btnTeaBreakOut.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnTeaBreakOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnTeaBreakOut.Location = New System.Drawing.Point(0, 0)
        Me.btnTeaBreakOut.Name = "btnTeaBreakOut"
        Me.btnTeaBreakOut.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnTeaBreakOut.Size = New System.Drawing.Size(70, 71)
        Me.btnTeaBreakOut.TabIndex = 88
        Me.btnTeaBreakOut.Text = "Tea Break Out"
        Me.btnTeaBreakOut.ToolTip = "Tea Break Out"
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
        Me.btnUserLock.Size = New System.Drawing.Size(70, 71)
        Me.btnUserLock.TabIndex = 87
        Me.btnUserLock.Text = "U. Lock"
        '
        'PanelControl8
        '
        Me.PanelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl8.Appearance.Options.UseBackColor = True
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.btnOtherOut)
        Me.PanelControl8.Controls.Add(Me.SimpleButton12)
        Me.PanelControl8.Location = New System.Drawing.Point(11, 483)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl8.TabIndex = 92
        '
        'btnOtherOut
        '
        Me.btnOtherOut.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOtherOut.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOtherOut.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnOtherOut.Appearance.Options.UseBackColor = True
        Me.btnOtherOut.Appearance.Options.UseFont = True
        Me.btnOtherOut.Appearance.Options.UseForeColor = True
        Me.btnOtherOut.Appearance.Options.UseTextOptions = True
        Me.btnOtherOut.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnOtherOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOtherOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOtherOut.ImageOptions.Image = CType(resources.GetObject("btnOtherOut.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOtherOut.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnOtherOut.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOtherOut.Location = New System.Drawing.Point(0, 0)
        Me.btnOtherOut.Name = "btnOtherOut"
        Me.btnOtherOut.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOtherOut.Size = New System.Drawing.Size(70, 71)
        Me.btnOtherOut.TabIndex = 88
        Me.btnOtherOut.Text = "Other Out"
        Me.btnOtherOut.ToolTip = "Other Out"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton12.Appearance.Options.UseBackColor = True
        Me.SimpleButton12.Appearance.Options.UseTextOptions = True
        Me.SimpleButton12.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton12.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SimpleButton12.Location = New System.Drawing.Point(0, 0)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton12.Size = New System.Drawing.Size(70, 71)
        Me.SimpleButton12.TabIndex = 87
        Me.SimpleButton12.Text = "U. Lock"
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.btnOtherIn)
        Me.PanelControl9.Controls.Add(Me.SimpleButton14)
        Me.PanelControl9.Location = New System.Drawing.Point(11, 560)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(70, 71)
        Me.PanelControl9.TabIndex = 93
        '
        'btnOtherIn
        '
        Me.btnOtherIn.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOtherIn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOtherIn.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.btnOtherIn.Appearance.Options.UseBackColor = True
        Me.btnOtherIn.Appearance.Options.UseFont = True
        Me.btnOtherIn.Appearance.Options.UseForeColor = True
        Me.btnOtherIn.Appearance.Options.UseTextOptions = True
        Me.btnOtherIn.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnOtherIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOtherIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOtherIn.ImageOptions.Image = CType(resources.GetObject("btnOtherIn.ImageOptions.Image"), System.Drawing.Image)
        Me.btnOtherIn.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnOtherIn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOtherIn.Location = New System.Drawing.Point(0, 0)
        Me.btnOtherIn.Name = "btnOtherIn"
        Me.btnOtherIn.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOtherIn.Size = New System.Drawing.Size(70, 71)
        Me.btnOtherIn.TabIndex = 88
        Me.btnOtherIn.Text = "Other In"
        Me.btnOtherIn.ToolTip = "Other In"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton14.Appearance.Options.UseBackColor = True
        Me.SimpleButton14.Appearance.Options.UseTextOptions = True
        Me.SimpleButton14.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.SimpleButton14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SimpleButton14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SimpleButton14.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.SimpleButton14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SimpleButton14.Location = New System.Drawing.Point(0, 0)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.SimpleButton14.Size = New System.Drawing.Size(70, 71)
        Me.SimpleButton14.TabIndex = 87
        Me.SimpleButton14.Text = "U. Lock"
        '
        'PanelControl10
        '
        Me.PanelControl10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.PanelControl10.Appearance.Options.UseBackColor = True
        Me.PanelControl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl10.Controls.Add(Me.PanelControl13)
        Me.PanelControl10.Controls.Add(Me.PanelControl12)
        Me.PanelControl10.Controls.Add(Me.PanelControl11)
        Me.PanelControl10.Controls.Add(Me.chkLastStatus)
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl10.Location = New System.Drawing.Point(0, 85)
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Size = New System.Drawing.Size(522, 683)
        Me.PanelControl10.TabIndex = 126
        '
        'PanelControl13
        '
        Me.PanelControl13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl13.Controls.Add(Me.btnEditor)
        Me.PanelControl13.Controls.Add(Me.btnRefresh)
        Me.PanelControl13.Location = New System.Drawing.Point(15, 483)
        Me.PanelControl13.Name = "PanelControl13"
        Me.PanelControl13.Size = New System.Drawing.Size(464, 100)
        Me.PanelControl13.TabIndex = 127
        '
        'btnEditor
        '
        Me.btnEditor.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnEditor.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnEditor.Appearance.Options.UseBackColor = True
        Me.btnEditor.Appearance.Options.UseFont = True
        Me.btnEditor.Location = New System.Drawing.Point(13, 12)
        Me.btnEditor.Name = "btnEditor"
        Me.btnEditor.Size = New System.Drawing.Size(173, 75)
        Me.btnEditor.TabIndex = 125
        Me.btnEditor.Text = "Edit"
        Me.btnEditor.ToolTip = "Editor (Ctl + E)"
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.btnRefresh.Appearance.Options.UseBackColor = True
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.ImageOptions.Image = CType(resources.GetObject("btnRefresh.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.btnRefresh.Location = New System.Drawing.Point(265, 12)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(183, 75)
        Me.btnRefresh.TabIndex = 126
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.ToolTip = "Refresh (F5)"
        '
        'PanelControl12
        '
        Me.PanelControl12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl12.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl12.Appearance.Options.UseBackColor = True
        Me.PanelControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl12.Controls.Add(Me.Label10)
        Me.PanelControl12.Controls.Add(Me.Label9)
        Me.PanelControl12.Controls.Add(Me.lblCurrentType)
        Me.PanelControl12.Controls.Add(Me.lblLastType)
        Me.PanelControl12.Controls.Add(Me.lblLastTime)
        Me.PanelControl12.Controls.Add(Me.lblCurrentTime)
        Me.PanelControl12.Location = New System.Drawing.Point(15, 248)
        Me.PanelControl12.Name = "PanelControl12"
        Me.PanelControl12.Size = New System.Drawing.Size(464, 158)
        Me.PanelControl12.TabIndex = 124
        '
        'PanelControl11
        '
        Me.PanelControl11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl11.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl11.Appearance.Options.UseBackColor = True
        Me.PanelControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl11.Controls.Add(Me.PictureBox2)
        Me.PanelControl11.Controls.Add(Me.lblName)
        Me.PanelControl11.Controls.Add(Me.lblDateTime)
        Me.PanelControl11.Location = New System.Drawing.Point(15, 22)
        Me.PanelControl11.Name = "PanelControl11"
        Me.PanelControl11.Size = New System.Drawing.Size(464, 164)
        Me.PanelControl11.TabIndex = 123
        '
        'frmTimeAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PanelControl10)
        Me.Controls.Add(Me.fpnlAdvMod)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(200, 0)
        Me.Name = "frmTimeAttendance"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmTimeAttendance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fpnlAdvMod.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl10.ResumeLayout(False)
        Me.PanelControl10.PerformLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl13.ResumeLayout(False)
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl12.ResumeLayout(False)
        CType(Me.PanelControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLastType As System.Windows.Forms.Label
    Friend WithEvents lblLastTime As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTime As System.Windows.Forms.Label
    Friend WithEvents lblCurrentType As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents chkLastStatus As System.Windows.Forms.CheckBox
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblToSwap As System.Windows.Forms.Label
    Friend WithEvents SwipeCacheTime As System.Windows.Forms.Timer
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As FlowLayoutPanel
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackSpace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents fpnlAdvMod As FlowLayoutPanel
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnWorkIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnWorkOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnDineIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnDineOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnTeaBreakIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnTeaBreakOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUserLock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOtherOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOtherIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnEditor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
End Class
