<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInCardVoucherRedeemMultiple
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInCardVoucherRedeemMultiple))
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.lblOtherPayAmount = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblName = New DevExpress.XtraEditors.TextEdit()
        Me.txtVoucher = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnVerify = New System.Windows.Forms.Button()
        Me.txtCardNo = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox() With {.Dock = System.Windows.Forms.DockStyle.Right, .Width = 65, .BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom}
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblBalance = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblVoucherAmt = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.pnlCoupon = New System.Windows.Forms.Panel()
        Me.grdCoupon = New DevExpress.XtraGrid.GridControl()
        Me.gvCoupon = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelCoupon = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ColVoucherItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlVoucher = New DevExpress.XtraEditors.PanelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcPaymentCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCardNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlInfo.SuspendLayout()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVoucher.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.pnlCoupon.SuspendLayout()
        CType(Me.grdCoupon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCoupon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelCoupon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.pnlVoucher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVoucher.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlInfo
        '
        Me.pnlInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlInfo.Controls.Add(Me.lblOtherPayAmount)
        Me.pnlInfo.Controls.Add(Me.Label8)
        Me.pnlInfo.Controls.Add(Me.Label3)
        Me.pnlInfo.Controls.Add(Me.lblName)
        Me.pnlInfo.Controls.Add(Me.txtVoucher)
        Me.pnlInfo.Controls.Add(Me.Label9)
        Me.pnlInfo.Controls.Add(Me.btnVerify)
        Me.pnlInfo.Controls.Add(Me.txtCardNo)
        Me.pnlInfo.Controls.Add(Me.Panel1)
        Me.pnlInfo.Controls.Add(Me.Label7)
        Me.pnlInfo.Controls.Add(Me.Label5)
        Me.pnlInfo.Controls.Add(Me.Label6)
        Me.pnlInfo.Controls.Add(Me.lblBalance)
        Me.pnlInfo.Controls.Add(Me.Label2)
        Me.pnlInfo.Controls.Add(Me.lblVoucherAmt)
        Me.pnlInfo.Controls.Add(Me.Label4)
        Me.pnlInfo.Controls.Add(Me.lblAmount)
        Me.pnlInfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlInfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(1024, 210)
        Me.pnlInfo.TabIndex = 24
        '
        'lblOtherPayAmount
        '
        Me.lblOtherPayAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOtherPayAmount.AutoSize = True
        Me.lblOtherPayAmount.BackColor = System.Drawing.Color.Transparent
        Me.lblOtherPayAmount.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOtherPayAmount.ForeColor = System.Drawing.Color.Black
        Me.lblOtherPayAmount.Location = New System.Drawing.Point(923, 144)
        Me.lblOtherPayAmount.Name = "lblOtherPayAmount"
        Me.lblOtherPayAmount.Size = New System.Drawing.Size(52, 24)
        Me.lblOtherPayAmount.TabIndex = 140
        Me.lblOtherPayAmount.Text = "0.00"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(847, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 24)
        Me.Label8.TabIndex = 139
        Me.Label8.Text = " :"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(590, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(254, 24)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "Total Other Pay Amount " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblName
        '
        Me.lblName.Enabled = False
        Me.lblName.Location = New System.Drawing.Point(253, 85)
        Me.lblName.Name = "lblName"
        Me.lblName.Properties.AdvancedModeOptions.Label = "Name"
        Me.lblName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Properties.Appearance.Options.UseFont = True
        Me.lblName.Properties.ReadOnly = True
        Me.lblName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblName.Properties.UseReadOnlyAppearance = False
        Me.lblName.Size = New System.Drawing.Size(290, 46)
        Me.lblName.TabIndex = 137
        '
        'txtVoucher
        '
        Me.txtVoucher.Location = New System.Drawing.Point(12, 145)
        Me.txtVoucher.Name = "txtVoucher"
        Me.txtVoucher.Properties.AdvancedModeOptions.Label = "Voucher/Coupon No"
        Me.txtVoucher.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVoucher.Properties.Appearance.Options.UseFont = True
        Me.txtVoucher.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVoucher.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtVoucher.Properties.UseReadOnlyAppearance = False
        Me.txtVoucher.Size = New System.Drawing.Size(366, 46)
        Me.txtVoucher.TabIndex = 136
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(847, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 24)
        Me.Label9.TabIndex = 135
        Me.Label9.Text = " :"
        '
        'btnVerify
        '
        Me.btnVerify.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnVerify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerify.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerify.ForeColor = System.Drawing.Color.White
        Me.btnVerify.Location = New System.Drawing.Point(397, 145)
        Me.btnVerify.Name = "btnVerify"
        Me.btnVerify.Size = New System.Drawing.Size(146, 46)
        Me.btnVerify.TabIndex = 19
        Me.btnVerify.Text = "Verify"
        Me.btnVerify.UseVisualStyleBackColor = False
        '
        'txtCardNo
        '
        Me.txtCardNo.Enabled = False
        Me.txtCardNo.Location = New System.Drawing.Point(12, 85)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.Properties.AdvancedModeOptions.Label = "Member No"
        Me.txtCardNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardNo.Properties.Appearance.Options.UseFont = True
        Me.txtCardNo.Properties.ReadOnly = True
        Me.txtCardNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCardNo.Properties.UseReadOnlyAppearance = False
        Me.txtCardNo.Size = New System.Drawing.Size(235, 46)
        Me.txtCardNo.TabIndex = 133
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 79)
        Me.Panel1.TabIndex = 22
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton3})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(948, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.ToolStrip1.Size = New System.Drawing.Size(76, 79)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "Terminal Setting"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton2.ForeColor = System.Drawing.Color.White
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Red
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Padding = New System.Windows.Forms.Padding(5, 0, 4, 0)
        Me.ToolStripButton2.Size = New System.Drawing.Size(72, 76)
        Me.ToolStripButton2.Text = "&Keyboard"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton2.ToolTipText = "Keyboard (Ctl + B)"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.ForeColor = System.Drawing.Color.White
        Me.ToolStripButton3.Image = My.Resources.Resources.iconclose
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Red
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Padding = New System.Windows.Forms.Padding(13, 0, 13, 0)
        Me.ToolStripButton3.Size = New System.Drawing.Size(70, 76)
        Me.ToolStripButton3.ToolTipText = "Close (Esc)"
        Me.ToolStripButton3.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(450, 47)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Multiple Voucher/Coupon"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(847, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 24)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = " :"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(588, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 34)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Balance "
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(847, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 24)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = " :"
        '
        'lblBalance
        '
        Me.lblBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBalance.AutoSize = True
        Me.lblBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblBalance.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalance.ForeColor = System.Drawing.Color.Black
        Me.lblBalance.Location = New System.Drawing.Point(921, 171)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(71, 34)
        Me.lblBalance.TabIndex = 9
        Me.lblBalance.Text = "0.00"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(589, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Total Voucher Amount " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblVoucherAmt
        '
        Me.lblVoucherAmt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVoucherAmt.AutoSize = True
        Me.lblVoucherAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblVoucherAmt.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoucherAmt.ForeColor = System.Drawing.Color.Black
        Me.lblVoucherAmt.Location = New System.Drawing.Point(922, 115)
        Me.lblVoucherAmt.Name = "lblVoucherAmt"
        Me.lblVoucherAmt.Size = New System.Drawing.Size(52, 24)
        Me.lblVoucherAmt.TabIndex = 3
        Me.lblVoucherAmt.Text = "0.00"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(590, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(189, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Payment Amount "
        '
        'lblAmount
        '
        Me.lblAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAmount.AutoSize = True
        Me.lblAmount.BackColor = System.Drawing.Color.Transparent
        Me.lblAmount.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.Black
        Me.lblAmount.Location = New System.Drawing.Point(922, 84)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(52, 24)
        Me.lblAmount.TabIndex = 7
        Me.lblAmount.Text = "0.00"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.btnOK)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(0, 684)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1024, 84)
        Me.PanelControl4.TabIndex = 25
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(805, 14)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(197, 58)
        Me.btnOK.TabIndex = 20
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'pnlCoupon
        '
        Me.pnlCoupon.Controls.Add(Me.grdCoupon)
        Me.pnlCoupon.Controls.Add(Me.PanelControl1)
        Me.pnlCoupon.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlCoupon.Location = New System.Drawing.Point(0, 491)
        Me.pnlCoupon.Name = "pnlCoupon"
        Me.pnlCoupon.Size = New System.Drawing.Size(1024, 193)
        Me.pnlCoupon.TabIndex = 26
        '
        'grdCoupon
        '
        Me.grdCoupon.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdCoupon.EmbeddedNavigator.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdCoupon.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grdCoupon.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.None
        Me.grdCoupon.EmbeddedNavigator.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        Me.grdCoupon.Location = New System.Drawing.Point(0, 38)
        Me.grdCoupon.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.grdCoupon.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdCoupon.MainView = Me.gvCoupon
        Me.grdCoupon.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.grdCoupon.Name = "grdCoupon"
        Me.grdCoupon.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.btnDelCoupon})
        Me.grdCoupon.Size = New System.Drawing.Size(1024, 155)
        Me.grdCoupon.TabIndex = 134
        Me.grdCoupon.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCoupon})
        '
        'gvCoupon
        '
        Me.gvCoupon.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvCoupon.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvCoupon.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.Empty.Options.UseBackColor = True
        Me.gvCoupon.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvCoupon.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCoupon.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvCoupon.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FixedLine.BackColor = System.Drawing.Color.Transparent
        Me.gvCoupon.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FocusedCell.BackColor = System.Drawing.Color.Gainsboro
        Me.gvCoupon.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.gvCoupon.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FocusedCell.Options.UseFont = True
        Me.gvCoupon.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FocusedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvCoupon.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.gvCoupon.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FocusedRow.Options.UseFont = True
        Me.gvCoupon.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.FooterPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCoupon.Appearance.FooterPanel.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.gvCoupon.Appearance.FooterPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.FooterPanel.Options.UseFont = True
        Me.gvCoupon.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvCoupon.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvCoupon.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvCoupon.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCoupon.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.gvCoupon.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvCoupon.Appearance.GroupRow.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.GroupRow.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.GroupRow.Options.UseFont = True
        Me.gvCoupon.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.gvCoupon.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvCoupon.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvCoupon.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvCoupon.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.gvCoupon.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvCoupon.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvCoupon.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvCoupon.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.OddRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.OddRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCoupon.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvCoupon.Appearance.Preview.Options.UseBackColor = True
        Me.gvCoupon.Appearance.Preview.Options.UseForeColor = True
        Me.gvCoupon.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.Row.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCoupon.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.Row.Options.UseBackColor = True
        Me.gvCoupon.Appearance.Row.Options.UseFont = True
        Me.gvCoupon.Appearance.Row.Options.UseForeColor = True
        Me.gvCoupon.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvCoupon.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvCoupon.Appearance.SelectedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvCoupon.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.gvCoupon.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCoupon.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvCoupon.Appearance.SelectedRow.Options.UseFont = True
        Me.gvCoupon.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvCoupon.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvCoupon.Appearance.VertLine.Options.UseBackColor = True
        Me.gvCoupon.ColumnPanelRowHeight = 30
        Me.gvCoupon.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.colDel, Me.ColVoucherItemNo})
        Me.gvCoupon.FixedLineWidth = 1
        Me.gvCoupon.GridControl = Me.grdCoupon
        Me.gvCoupon.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Value", Me.GridColumn2, "(Value: SUM={0:0.##})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "Decription", Me.GridColumn1, "")})
        Me.gvCoupon.Name = "gvCoupon"
        Me.gvCoupon.OptionsBehavior.AutoSelectAllInEditor = False
        Me.gvCoupon.OptionsCustomization.AllowColumnMoving = False
        Me.gvCoupon.OptionsCustomization.AllowColumnResizing = False
        Me.gvCoupon.OptionsCustomization.AllowFilter = False
        Me.gvCoupon.OptionsCustomization.AllowGroup = False
        Me.gvCoupon.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvCoupon.OptionsCustomization.AllowSort = False
        Me.gvCoupon.OptionsMenu.EnableColumnMenu = False
        Me.gvCoupon.OptionsView.EnableAppearanceEvenRow = True
        Me.gvCoupon.OptionsView.EnableAppearanceOddRow = True
        Me.gvCoupon.OptionsView.ShowFooter = True
        Me.gvCoupon.OptionsView.ShowGroupPanel = False
        Me.gvCoupon.OptionsView.ShowIndicator = False
        Me.gvCoupon.RowHeight = 30
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Coupon Number"
        Me.GridColumn1.FieldName = "PromotionBatchID"
        Me.GridColumn1.MinWidth = 19
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "PromotionBatchID", "{0}")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 265
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Value"
        Me.GridColumn2.FieldName = "Value"
        Me.GridColumn2.MinWidth = 19
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Value", "{0:0.##}")})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 243
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Description"
        Me.GridColumn3.FieldName = "Description"
        Me.GridColumn3.MinWidth = 19
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 465
        '
        'colDel
        '
        Me.colDel.Caption = "Delete"
        Me.colDel.ColumnEdit = Me.btnDelCoupon
        Me.colDel.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colDel.Name = "colDel"
        Me.colDel.OptionsColumn.FixedWidth = True
        Me.colDel.Visible = True
        Me.colDel.VisibleIndex = 0
        Me.colDel.Width = 50
        '
        'btnDelCoupon
        '
        Me.btnDelCoupon.AutoHeight = False
        EditorButtonImageOptions2.Image = CType(resources.GetObject("EditorButtonImageOptions1.Image"), System.Drawing.Image)
        Me.btnDelCoupon.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.btnDelCoupon.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDelCoupon.Name = "btnDelCoupon"
        Me.btnDelCoupon.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'ColVoucherItemNo
        '
        Me.ColVoucherItemNo.Caption = "VoucherItemNo"
        Me.ColVoucherItemNo.FieldName = "VoucherItemNo"
        Me.ColVoucherItemNo.Name = "ColVoucherItemNo"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1024, 38)
        Me.PanelControl1.TabIndex = 135
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(15, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Coupon List"
        '
        'pnlVoucher
        '
        Me.pnlVoucher.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlVoucher.Controls.Add(Me.GridControl1)
        Me.pnlVoucher.Controls.Add(Me.PanelControl3)
        Me.pnlVoucher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlVoucher.Location = New System.Drawing.Point(0, 210)
        Me.pnlVoucher.Name = "pnlVoucher"
        Me.pnlVoucher.Size = New System.Drawing.Size(1024, 281)
        Me.pnlVoucher.TabIndex = 27
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Appearance.Font = New System.Drawing.Font("Arial", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseFont = True
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.TextStringFormat = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 38)
        Me.GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.btnDelete})
        Me.GridControl1.Size = New System.Drawing.Size(1024, 243)
        Me.GridControl1.TabIndex = 131
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.BurlyWood
        Me.GridView1.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.BurlyWood
        Me.GridView1.Appearance.ColumnFilterButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Gray
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseFont = True
        Me.GridView1.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.GridView1.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Blue
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.GridView1.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.GridView1.Appearance.Empty.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.GridView1.Appearance.Empty.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.GridView1.Appearance.FilterPanel.BackColor = System.Drawing.Color.SaddleBrown
        Me.GridView1.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(212, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GridView1.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.FilterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GridView1.Appearance.FilterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FilterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.FooterPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FooterPanel.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.GridView1.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.FooterPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.FooterPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.GridView1.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupButton.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupButton.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.GridView1.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupFooter.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.GridView1.Appearance.GroupFooter.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.BackColor = System.Drawing.Color.SaddleBrown
        Me.GridView1.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.Appearance.GroupPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupRow.BackColor = System.Drawing.Color.PeachPuff
        Me.GridView1.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.GroupRow.Options.UseBackColor = True
        Me.GridView1.Appearance.GroupRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridView1.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.ForeColor = System.Drawing.Color.SaddleBrown
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.Options.UseForeColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.Gainsboro
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.TopNewRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.GridView1.Appearance.TopNewRow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.GridView1.Appearance.TopNewRow.Options.UseBackColor = True
        Me.GridView1.Appearance.TopNewRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.ColumnPanelRowHeight = 30
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDocumentNo, Me.colAcPaymentCode, Me.colAmount, Me.colCardNo, Me.colPaymentType, Me.btnDel, Me.colDescription, Me.ColItemNo})
        Me.GridView1.CustomizationFormBounds = New System.Drawing.Rectangle(808, 425, 216, 199)
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", Me.colAmount, "(Amount: {0:0.##})"), New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Count, "CardNo", Me.colCardNo, "(Number: Count={0})")})
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridView1.OptionsMenu.EnableColumnMenu = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.RowHeight = 30
        '
        'colDocumentNo
        '
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.OptionsColumn.AllowEdit = False
        Me.colDocumentNo.OptionsColumn.ReadOnly = True
        '
        'colAcPaymentCode
        '
        Me.colAcPaymentCode.FieldName = "AcPaymentCode"
        Me.colAcPaymentCode.Name = "colAcPaymentCode"
        Me.colAcPaymentCode.OptionsColumn.AllowEdit = False
        Me.colAcPaymentCode.OptionsColumn.ReadOnly = True
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.DisplayFormat.FormatString = "n2"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:n2}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 3
        Me.colAmount.Width = 246
        '
        'colCardNo
        '
        Me.colCardNo.Caption = "Voucher Number"
        Me.colCardNo.CustomizationCaption = "Number"
        Me.colCardNo.FieldName = "CardNo"
        Me.colCardNo.Name = "colCardNo"
        Me.colCardNo.OptionsColumn.AllowEdit = False
        Me.colCardNo.OptionsColumn.ReadOnly = True
        Me.colCardNo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "CardNo", "{0}")})
        Me.colCardNo.Visible = True
        Me.colCardNo.VisibleIndex = 1
        Me.colCardNo.Width = 268
        '
        'colPaymentType
        '
        Me.colPaymentType.FieldName = "PaymentType"
        Me.colPaymentType.Name = "colPaymentType"
        Me.colPaymentType.OptionsColumn.AllowEdit = False
        Me.colPaymentType.OptionsColumn.ReadOnly = True
        Me.colPaymentType.Width = 83
        '
        'btnDel
        '
        Me.btnDel.Caption = "Delete"
        Me.btnDel.ColumnEdit = Me.btnDelete
        Me.btnDel.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.btnDel.Name = "btnDel"
        Me.btnDel.OptionsColumn.FixedWidth = True
        Me.btnDel.Visible = True
        Me.btnDel.VisibleIndex = 0
        Me.btnDel.Width = 50
        '
        'btnDelete
        '
        Me.btnDelete.AutoHeight = False
        EditorButtonImageOptions3.Image = My.Resources.Resources.icons8_delete_24_grey
        Me.btnDelete.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.btnDelete.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'colDescription
        '
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "PaymentInfoDesc"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        Me.colDescription.Width = 454
        '
        'ColItemNo
        '
        Me.ColItemNo.Caption = "ItemNo"
        Me.ColItemNo.FieldName = "ItemNo"
        Me.ColItemNo.Name = "ColItemNo"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1024, 38)
        Me.PanelControl3.TabIndex = 136
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Voucher List"
        '
        'frmInCardVoucherRedeemMultiple
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.pnlVoucher)
        Me.Controls.Add(Me.pnlCoupon)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.pnlInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmInCardVoucherRedeemMultiple"
        Me.Text = "frmInCardVoucherRedeemMultiple"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlInfo.PerformLayout()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVoucher.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.pnlCoupon.ResumeLayout(False)
        CType(Me.grdCoupon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCoupon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelCoupon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.pnlVoucher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVoucher.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlInfo As Panel
    Friend WithEvents lblName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVoucher As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label9 As Label
    Friend WithEvents btnVerify As Button
    Friend WithEvents txtCardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStripButton3 As ToolStripButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblBalance As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lblVoucherAmt As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lblAmount As Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As Button
    Friend WithEvents pnlCoupon As Panel
    Friend WithEvents grdCoupon As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCoupon As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelCoupon As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents ColVoucherItemNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlVoucher As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcPaymentCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCardNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ColItemNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblOtherPayAmount As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents colDel As DevExpress.XtraGrid.Columns.GridColumn
End Class
