<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOpenCounter
    Inherits frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpenCounter))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateNavigator = New DevExpress.XtraEditors.SpinEdit()
        Me.BusinessCutOffDate = New DevExpress.XtraEditors.DateEdit()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtInput = New DevExpress.XtraEditors.TextEdit()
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
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSessionID = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessCutOffDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BusinessCutOffDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(30, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(214, 24)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Open Counter Amount"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(903, 80)
        Me.Panel1.TabIndex = 110
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(828, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 999
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(22, 23)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(68, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 22)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Open Counter"
        '
        'DateNavigator
        '
        Me.DateNavigator.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.DateNavigator.Location = New System.Drawing.Point(412, 163)
        Me.DateNavigator.Name = "DateNavigator"
        Me.DateNavigator.Properties.AllowFocused = False
        Me.DateNavigator.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateNavigator.Properties.Appearance.Options.UseFont = True
        Me.DateNavigator.Properties.AutoHeight = False
        Me.DateNavigator.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateNavigator.Properties.MaskSettings.Set("mask", "99/99/00")
        Me.DateNavigator.Properties.ReadOnly = True
        Me.DateNavigator.Size = New System.Drawing.Size(20, 56)
        Me.DateNavigator.TabIndex = 125
        '
        'BusinessCutOffDate
        '
        Me.BusinessCutOffDate.EditValue = Nothing
        Me.BusinessCutOffDate.Location = New System.Drawing.Point(35, 161)
        Me.BusinessCutOffDate.Name = "BusinessCutOffDate"
        Me.BusinessCutOffDate.Properties.AdvancedModeOptions.Label = "Open Counter Date"
        Me.BusinessCutOffDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.BusinessCutOffDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusinessCutOffDate.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BusinessCutOffDate.Properties.Appearance.Options.UseBackColor = True
        Me.BusinessCutOffDate.Properties.Appearance.Options.UseFont = True
        Me.BusinessCutOffDate.Properties.Appearance.Options.UseForeColor = True
        Me.BusinessCutOffDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.BusinessCutOffDate.Properties.DisplayFormat.FormatString = "G"
        Me.BusinessCutOffDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BusinessCutOffDate.Properties.EditFormat.FormatString = "G"
        Me.BusinessCutOffDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.BusinessCutOffDate.Properties.MaskSettings.Set("mask", "G")
        Me.BusinessCutOffDate.Properties.ReadOnly = True
        Me.BusinessCutOffDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.BusinessCutOffDate.Size = New System.Drawing.Size(371, 58)
        Me.BusinessCutOffDate.TabIndex = 123
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 225)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(451, 448)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 126
        Me.PictureBox2.TabStop = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.txtInput)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel1)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel2)
        Me.PanelControl1.Controls.Add(Me.btnOK)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel3)
        Me.PanelControl1.Controls.Add(Me.btnClear)
        Me.PanelControl1.Controls.Add(Me.FlowLayoutPanel4)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.btnBackSpace)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl1.Location = New System.Drawing.Point(451, 80)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(452, 563)
        Me.PanelControl1.TabIndex = 127
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(35, 80)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtInput.Properties.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Properties.Appearance.Options.UseBackColor = True
        Me.txtInput.Properties.Appearance.Options.UseFont = True
        Me.txtInput.Properties.AutoHeight = False
        Me.txtInput.Properties.NullValuePrompt = "Amount"
        Me.txtInput.Size = New System.Drawing.Size(362, 52)
        Me.txtInput.TabIndex = 152
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(35, 144)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel1.TabIndex = 148
        '
        'btn7
        '
        Me.btn7.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btn8.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btn9.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(35, 231)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel2.TabIndex = 149
        '
        'btn4
        '
        Me.btn4.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btn5.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btn6.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.BackgroundImage = My.Resources.Resources.bluebox112x180
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnOK.Location = New System.Drawing.Point(297, 320)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(100, 167)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Tag = ""
        Me.btnOK.Text = "OK"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(35, 318)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel3.TabIndex = 150
        '
        'btn1
        '
        Me.btn1.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btn2.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btn3.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClear.Location = New System.Drawing.Point(297, 234)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClear.Size = New System.Drawing.Size(100, 80)
        Me.btnClear.TabIndex = 147
        Me.btnClear.Text = "Clear"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnDot)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(35, 405)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(256, 83)
        Me.FlowLayoutPanel4.TabIndex = 151
        '
        'btn0
        '
        Me.btn0.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.BackgroundImage = CType(resources.GetObject("btn0.BackgroundImage"), System.Drawing.Image)
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(0, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(168, 80)
        Me.btn0.TabIndex = 0
        Me.btn0.Tag = "0"
        Me.btn0.Text = "0"
        '
        'btnDot
        '
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.Location = New System.Drawing.Point(176, 3)
        Me.btnDot.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDot.Size = New System.Drawing.Size(80, 80)
        Me.btnDot.TabIndex = 6
        Me.btnDot.Tag = "."
        Me.btnDot.Text = "."
        '
        'btnBackSpace
        '
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = CType(resources.GetObject("btnBackSpace.BackgroundImage"), System.Drawing.Image)
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = My.Resources.Resources.icons8_clear_symbol_45_grey
        Me.btnBackSpace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBackSpace.Location = New System.Drawing.Point(297, 147)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(100, 80)
        Me.btnBackSpace.TabIndex = 145
        Me.btnBackSpace.Tag = "{BACKSPACE}"
        '
        'lblSessionID
        '
        Me.lblSessionID.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSessionID.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSessionID.ForeColor = System.Drawing.Color.Black
        Me.lblSessionID.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblSessionID.Location = New System.Drawing.Point(0, 110)
        Me.lblSessionID.Name = "lblSessionID"
        Me.lblSessionID.Size = New System.Drawing.Size(451, 37)
        Me.lblSessionID.TabIndex = 136
        Me.lblSessionID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(0, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(451, 26)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "Opening Session"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmOpenCounter
        '
        Me.AcceptButton = Me.btnOK
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(903, 643)
        Me.Controls.Add(Me.lblSessionID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.DateNavigator)
        Me.Controls.Add(Me.BusinessCutOffDate)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmOpenCounter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessCutOffDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BusinessCutOffDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateNavigator As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BusinessCutOffDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackSpace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtInput As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSessionID As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
