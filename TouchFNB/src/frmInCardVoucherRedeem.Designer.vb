<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInCardVoucherRedeem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInCardVoucherRedeem))
        Me.lblPoints = New DevExpress.XtraEditors.LabelControl()
        Me.txtCardNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnList = New System.Windows.Forms.Button()
        Me.btnScanMultiple = New System.Windows.Forms.Button()
        Me.lblVoucherCount = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVoucherNumber = New System.Windows.Forms.TextBox()
        Me.btnRedeemNow = New System.Windows.Forms.Button()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPoints
        '
        Me.lblPoints.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoints.Appearance.Options.UseFont = True
        Me.lblPoints.Location = New System.Drawing.Point(144, 335)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(0, 18)
        Me.lblPoints.TabIndex = 49
        Me.lblPoints.Visible = False
        '
        'txtCardNo
        '
        Me.txtCardNo.Enabled = False
        Me.txtCardNo.Location = New System.Drawing.Point(214, 105)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.Properties.AdvancedModeOptions.Label = "Member No"
        Me.txtCardNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardNo.Properties.Appearance.Options.UseFont = True
        Me.txtCardNo.Properties.ReadOnly = True
        Me.txtCardNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCardNo.Properties.UseReadOnlyAppearance = False
        Me.txtCardNo.Size = New System.Drawing.Size(434, 46)
        Me.txtCardNo.TabIndex = 1
        '
        'lblAmount
        '
        Me.lblAmount.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.Appearance.Options.UseFont = True
        Me.lblAmount.Location = New System.Drawing.Point(47, 335)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(0, 18)
        Me.lblAmount.TabIndex = 51
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel2.Controls.Add(Me.lblVoucherCount)
        Me.Panel2.Controls.Add(Me.LabelControl3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 419)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(868, 49)
        Me.Panel2.TabIndex = 42
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnList)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnScanMultiple)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(312, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(4, 4, 0, 4)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(556, 49)
        Me.FlowLayoutPanel1.TabIndex = 134
        '
        'btnList
        '
        Me.btnList.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnList.FlatAppearance.BorderSize = 0
        Me.btnList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnList.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnList.ForeColor = System.Drawing.Color.White
        Me.btnList.Location = New System.Drawing.Point(340, 7)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(209, 36)
        Me.btnList.TabIndex = 131
        Me.btnList.Text = "Open Voucher/Coupon List"
        Me.btnList.UseVisualStyleBackColor = False
        Me.btnList.Visible = False
        '
        'btnScanMultiple
        '
        Me.btnScanMultiple.BackColor = System.Drawing.Color.White
        Me.btnScanMultiple.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScanMultiple.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScanMultiple.ForeColor = System.Drawing.Color.Black
        Me.btnScanMultiple.Location = New System.Drawing.Point(125, 7)
        Me.btnScanMultiple.Name = "btnScanMultiple"
        Me.btnScanMultiple.Size = New System.Drawing.Size(209, 36)
        Me.btnScanMultiple.TabIndex = 133
        Me.btnScanMultiple.Text = "Scan Multiple"
        Me.btnScanMultiple.UseVisualStyleBackColor = True
        '
        'lblVoucherCount
        '
        Me.lblVoucherCount.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVoucherCount.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVoucherCount.Appearance.Options.UseFont = True
        Me.lblVoucherCount.Appearance.Options.UseForeColor = True
        Me.lblVoucherCount.Location = New System.Drawing.Point(215, 16)
        Me.lblVoucherCount.Name = "lblVoucherCount"
        Me.lblVoucherCount.Size = New System.Drawing.Size(9, 18)
        Me.lblVoucherCount.TabIndex = 133
        Me.lblVoucherCount.Text = "0"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 14)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(197, 18)
        Me.LabelControl3.TabIndex = 132
        Me.LabelControl3.Text = "Voucher/Coupon Available : "
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(333, 247)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(177, 18)
        Me.LabelControl5.TabIndex = 53
        Me.LabelControl5.Text = "Voucher/Coupon Number"
        '
        'txtVoucherNumber
        '
        Me.txtVoucherNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtVoucherNumber.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVoucherNumber.Location = New System.Drawing.Point(214, 289)
        Me.txtVoucherNumber.Name = "txtVoucherNumber"
        Me.txtVoucherNumber.Size = New System.Drawing.Size(434, 29)
        Me.txtVoucherNumber.TabIndex = 129
        '
        'btnRedeemNow
        '
        Me.btnRedeemNow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRedeemNow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRedeemNow.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRedeemNow.ForeColor = System.Drawing.Color.White
        Me.btnRedeemNow.Location = New System.Drawing.Point(349, 327)
        Me.btnRedeemNow.Name = "btnRedeemNow"
        Me.btnRedeemNow.Size = New System.Drawing.Size(132, 36)
        Me.btnRedeemNow.TabIndex = 130
        Me.btnRedeemNow.Text = "Redeem Now"
        Me.btnRedeemNow.UseVisualStyleBackColor = False
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnKeyboard)
        Me.pnlTop.Controls.Add(Me.PanelControl1)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(868, 80)
        Me.pnlTop.TabIndex = 131
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(717, 11)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 102
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.PictureBox2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(80, 80)
        Me.PanelControl1.TabIndex = 10
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.TouchFNB.My.Resources.Resources.Regular_member_C_80x80
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(793, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 1
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(112, 28)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(294, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Voucher/Coupon Redeem"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(214, 171)
        Me.lblName.Name = "lblName"
        Me.lblName.Properties.AdvancedModeOptions.Label = "Name"
        Me.lblName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Properties.Appearance.Options.UseFont = True
        Me.lblName.Properties.ReadOnly = True
        Me.lblName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.lblName.Properties.UseReadOnlyAppearance = False
        Me.lblName.Size = New System.Drawing.Size(434, 46)
        Me.lblName.TabIndex = 132
        '
        'frmInCardVoucherRedeem
        '
        Me.AcceptButton = Me.btnRedeemNow
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(868, 468)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.btnRedeemNow)
        Me.Controls.Add(Me.txtVoucherNumber)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.lblPoints)
        Me.Controls.Add(Me.txtCardNo)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmInCardVoucherRedeem"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InCard Voucher Redeem"
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPoints As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVoucherNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnRedeemNow As System.Windows.Forms.Button
    Friend WithEvents lblVoucherCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents btnScanMultiple As Button
End Class
