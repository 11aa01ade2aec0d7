<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiscount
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDiscount))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbThisItem = New System.Windows.Forms.RadioButton()
        Me.rbAllItem = New System.Windows.Forms.RadioButton()
        Me.pnlDiscountType = New System.Windows.Forms.Panel()
        Me.plDiscount = New System.Windows.Forms.Panel()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.cboType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackspace = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.Button10 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInput = New DevExpress.XtraEditors.TextEdit()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.AcDiscountReasonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.AcDiscountReasonTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.AcDiscountReasonTableAdapter()
        Me.chkDiscountIncludeGST = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cboReason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.AcDiscountReasonBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.plDiscount.SuspendLayout()
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.AcDiscountReasonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cboReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcDiscountReasonBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(38, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 40)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Discount"
        '
        'rbThisItem
        '
        Me.rbThisItem.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbThisItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbThisItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rbThisItem.Checked = True
        Me.rbThisItem.FlatAppearance.BorderSize = 0
        Me.rbThisItem.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbThisItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbThisItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbThisItem.ForeColor = System.Drawing.Color.White
        Me.rbThisItem.Location = New System.Drawing.Point(18, 26)
        Me.rbThisItem.Name = "rbThisItem"
        Me.rbThisItem.Size = New System.Drawing.Size(130, 50)
        Me.rbThisItem.TabIndex = 69
        Me.rbThisItem.TabStop = True
        Me.rbThisItem.Text = "Selected Item"
        Me.rbThisItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbThisItem.UseVisualStyleBackColor = False
        '
        'rbAllItem
        '
        Me.rbAllItem.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbAllItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.rbAllItem.FlatAppearance.BorderSize = 0
        Me.rbAllItem.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.rbAllItem.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbAllItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAllItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.rbAllItem.Location = New System.Drawing.Point(178, 26)
        Me.rbAllItem.Name = "rbAllItem"
        Me.rbAllItem.Size = New System.Drawing.Size(130, 50)
        Me.rbAllItem.TabIndex = 70
        Me.rbAllItem.Text = "Whole Bill"
        Me.rbAllItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbAllItem.UseVisualStyleBackColor = False
        '
        'pnlDiscountType
        '
        Me.pnlDiscountType.AutoScroll = True
        Me.pnlDiscountType.Location = New System.Drawing.Point(12, 191)
        Me.pnlDiscountType.Name = "pnlDiscountType"
        Me.pnlDiscountType.Size = New System.Drawing.Size(403, 442)
        Me.pnlDiscountType.TabIndex = 80
        '
        'plDiscount
        '
        Me.plDiscount.Controls.Add(Me.btnOK)
        Me.plDiscount.Controls.Add(Me.cboType)
        Me.plDiscount.Controls.Add(Me.btnClear)
        Me.plDiscount.Controls.Add(Me.btnBackspace)
        Me.plDiscount.Controls.Add(Me.FlowLayoutPanel4)
        Me.plDiscount.Controls.Add(Me.txtInput)
        Me.plDiscount.Controls.Add(Me.FlowLayoutPanel3)
        Me.plDiscount.Controls.Add(Me.FlowLayoutPanel2)
        Me.plDiscount.Controls.Add(Me.FlowLayoutPanel1)
        Me.plDiscount.Location = New System.Drawing.Point(425, 191)
        Me.plDiscount.Name = "plDiscount"
        Me.plDiscount.Size = New System.Drawing.Size(385, 442)
        Me.plDiscount.TabIndex = 81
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
        Me.btnOK.Location = New System.Drawing.Point(277, 268)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(100, 167)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "Enter"
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(306, 21)
        Me.cboType.Name = "cboType"
        Me.cboType.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.cboType.Properties.Appearance.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboType.Properties.Appearance.Options.UseBackColor = True
        Me.cboType.Properties.Appearance.Options.UseFont = True
        Me.cboType.Properties.Appearance.Options.UseTextOptions = True
        Me.cboType.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.cboType.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cboType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboType.Properties.Items.AddRange(New Object() {"$", "%"})
        Me.cboType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboType.Size = New System.Drawing.Size(70, 48)
        Me.cboType.TabIndex = 71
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
        Me.btnClear.Location = New System.Drawing.Point(277, 182)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClear.Size = New System.Drawing.Size(100, 80)
        Me.btnClear.TabIndex = 10
        Me.btnClear.Text = "Clear"
        '
        'btnBackspace
        '
        Me.btnBackspace.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackspace.Appearance.Options.UseFont = True
        Me.btnBackspace.BackgroundImage = CType(resources.GetObject("btnBackspace.BackgroundImage"), System.Drawing.Image)
        Me.btnBackspace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackspace.ImageOptions.Image = CType(resources.GetObject("btnBackspace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBackspace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBackspace.Location = New System.Drawing.Point(277, 95)
        Me.btnBackspace.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackspace.Size = New System.Drawing.Size(100, 80)
        Me.btnBackspace.TabIndex = 9
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btnDot)
        Me.FlowLayoutPanel4.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel4.Controls.Add(Me.Button10)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(15, 353)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(256, 83)
        Me.FlowLayoutPanel4.TabIndex = 66
        '
        'btnDot
        '
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.Location = New System.Drawing.Point(0, 3)
        Me.btnDot.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDot.Size = New System.Drawing.Size(80, 80)
        Me.btnDot.TabIndex = 1
        Me.btnDot.Text = "."
        '
        'btn0
        '
        Me.btn0.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.BackgroundImage = CType(resources.GetObject("btn0.BackgroundImage"), System.Drawing.Image)
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(88, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(80, 80)
        Me.btn0.TabIndex = 0
        Me.btn0.Text = "0"
        '
        'Button10
        '
        Me.Button10.Appearance.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Appearance.Options.UseFont = True
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Location = New System.Drawing.Point(176, 3)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.Button10.Size = New System.Drawing.Size(80, 80)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "%"
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(15, 19)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Properties.Appearance.Font = New System.Drawing.Font("Arial", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Properties.Appearance.Options.UseFont = True
        Me.txtInput.Properties.Padding = New System.Windows.Forms.Padding(0, 0, 70, 0)
        Me.txtInput.Size = New System.Drawing.Size(362, 52)
        Me.txtInput.TabIndex = 72
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(15, 266)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel3.TabIndex = 65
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
        Me.btn3.Text = "3"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn5)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn6)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(15, 179)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel2.TabIndex = 64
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
        Me.btn6.Text = "6"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(15, 92)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(256, 87)
        Me.FlowLayoutPanel1.TabIndex = 63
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
        Me.btn9.Text = "9"
        '
        'AcDiscountReasonBindingSource
        '
        Me.AcDiscountReasonBindingSource.DataMember = "AcDiscountReason"
        Me.AcDiscountReasonBindingSource.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcDiscountReasonTableAdapter
        '
        Me.AcDiscountReasonTableAdapter.ClearBeforeFill = True
        '
        'chkDiscountIncludeGST
        '
        Me.chkDiscountIncludeGST.AutoSize = True
        Me.chkDiscountIncludeGST.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDiscountIncludeGST.ForeColor = System.Drawing.Color.Black
        Me.chkDiscountIncludeGST.Location = New System.Drawing.Point(353, 77)
        Me.chkDiscountIncludeGST.Name = "chkDiscountIncludeGST"
        Me.chkDiscountIncludeGST.Size = New System.Drawing.Size(249, 26)
        Me.chkDiscountIncludeGST.TabIndex = 86
        Me.chkDiscountIncludeGST.Text = "Discount Inclusive of GST"
        Me.chkDiscountIncludeGST.UseVisualStyleBackColor = True
        Me.chkDiscountIncludeGST.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnCancel.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnCancel.Location = New System.Drawing.Point(743, 0)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(8, 3, 8, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnCancel.Size = New System.Drawing.Size(75, 80)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.ToolTip = "Cancel (Esc)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnKeyboard)
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(818, 80)
        Me.PanelControl1.TabIndex = 88
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(669, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 100
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.chkDiscountIncludeGST)
        Me.PanelControl2.Controls.Add(Me.cboReason)
        Me.PanelControl2.Controls.Add(Me.rbAllItem)
        Me.PanelControl2.Controls.Add(Me.rbThisItem)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(818, 105)
        Me.PanelControl2.TabIndex = 89
        '
        'cboReason
        '
        Me.cboReason.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcDiscountReasonBindingSource1, "AcDiscountReasonDesc", True))
        Me.cboReason.Location = New System.Drawing.Point(353, 25)
        Me.cboReason.Name = "cboReason"
        Me.cboReason.Properties.AdvancedModeOptions.Label = "Reason"
        Me.cboReason.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboReason.Properties.Appearance.Options.UseFont = True
        Me.cboReason.Properties.AutoHeight = False
        Me.cboReason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboReason.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboReason.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboReason.Size = New System.Drawing.Size(443, 50)
        Me.cboReason.TabIndex = 71
        '
        'AcDiscountReasonBindingSource1
        '
        Me.AcDiscountReasonBindingSource1.DataMember = "AcDiscountReason"
        Me.AcDiscountReasonBindingSource1.DataSource = Me.LookUpDataSet
        '
        'frmDiscount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(818, 643)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.plDiscount)
        Me.Controls.Add(Me.pnlDiscountType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDiscount"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCalculator"
        Me.plDiscount.ResumeLayout(False)
        CType(Me.cboType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.AcDiscountReasonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.cboReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcDiscountReasonBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents rbThisItem As RadioButton
    Friend WithEvents rbAllItem As RadioButton
    Friend WithEvents pnlDiscountType As Panel
    Friend WithEvents plDiscount As Panel
    Friend WithEvents LookUpDataSet As LookUpDataSet
    Friend WithEvents AcDiscountReasonBindingSource As BindingSource
    Friend WithEvents AcDiscountReasonTableAdapter As LookUpDataSetTableAdapters.AcDiscountReasonTableAdapter
    Friend WithEvents chkDiscountIncludeGST As CheckBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents FlowLayoutPanel4 As FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents cboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtInput As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Button10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackspace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboReason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AcDiscountReasonBindingSource1 As BindingSource
End Class
