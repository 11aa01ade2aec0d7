<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmiPay88eWalletRequery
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmiPay88eWalletRequery))
        Me.lbl_LastReceiptNo = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lbl_FormTitleCaption = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.lbl_PaymentCaption = New System.Windows.Forms.Label()
        Me.pb_paymentProcess = New System.Windows.Forms.ProgressBar()
        Me.lbl_ProcessingPayment = New System.Windows.Forms.Label()
        Me.lbl_barcodeText = New System.Windows.Forms.Label()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.btn_RequeryTransaction = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_ReceiptNo = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_LastReceiptNo
        '
        Me.lbl_LastReceiptNo.AutoSize = True
        Me.lbl_LastReceiptNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LastReceiptNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_LastReceiptNo.Location = New System.Drawing.Point(328, 147)
        Me.lbl_LastReceiptNo.Name = "lbl_LastReceiptNo"
        Me.lbl_LastReceiptNo.Size = New System.Drawing.Size(0, 46)
        Me.lbl_LastReceiptNo.TabIndex = 133
        Me.lbl_LastReceiptNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 456)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(802, 45)
        Me.Panel2.TabIndex = 131
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(116, 264)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(201, 36)
        Me.lblStatus.TabIndex = 129
        Me.lblStatus.Text = "Amount (RM):"
        '
        'lbl_FormTitleCaption
        '
        Me.lbl_FormTitleCaption.AutoSize = True
        Me.lbl_FormTitleCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_FormTitleCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FormTitleCaption.ForeColor = System.Drawing.Color.White
        Me.lbl_FormTitleCaption.Location = New System.Drawing.Point(12, 5)
        Me.lbl_FormTitleCaption.Name = "lbl_FormTitleCaption"
        Me.lbl_FormTitleCaption.Size = New System.Drawing.Size(569, 47)
        Me.lbl_FormTitleCaption.TabIndex = 28
        Me.lbl_FormTitleCaption.Text = "iPay88 Requery Transaction"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.lbl_FormTitleCaption)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(802, 73)
        Me.Panel1.TabIndex = 130
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(656, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(146, 73)
        Me.ToolStrip2.TabIndex = 29
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.ShutDown1
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(143, 70)
        Me.btnClose.Text = "Close"
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'lbl_PaymentCaption
        '
        Me.lbl_PaymentCaption.AutoSize = True
        Me.lbl_PaymentCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PaymentCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_PaymentCaption.Location = New System.Drawing.Point(80, 92)
        Me.lbl_PaymentCaption.Name = "lbl_PaymentCaption"
        Me.lbl_PaymentCaption.Size = New System.Drawing.Size(504, 36)
        Me.lbl_PaymentCaption.TabIndex = 136
        Me.lbl_PaymentCaption.Text = "Requery past transaction (POS REF)"
        '
        'pb_paymentProcess
        '
        Me.pb_paymentProcess.Location = New System.Drawing.Point(99, 402)
        Me.pb_paymentProcess.MarqueeAnimationSpeed = 30
        Me.pb_paymentProcess.Name = "pb_paymentProcess"
        Me.pb_paymentProcess.Size = New System.Drawing.Size(642, 23)
        Me.pb_paymentProcess.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pb_paymentProcess.TabIndex = 141
        Me.pb_paymentProcess.UseWaitCursor = True
        Me.pb_paymentProcess.Visible = False
        '
        'lbl_ProcessingPayment
        '
        Me.lbl_ProcessingPayment.AutoSize = True
        Me.lbl_ProcessingPayment.Location = New System.Drawing.Point(96, 382)
        Me.lbl_ProcessingPayment.Name = "lbl_ProcessingPayment"
        Me.lbl_ProcessingPayment.Size = New System.Drawing.Size(149, 17)
        Me.lbl_ProcessingPayment.TabIndex = 142
        Me.lbl_ProcessingPayment.Text = "Processing Payment..."
        Me.lbl_ProcessingPayment.UseWaitCursor = True
        Me.lbl_ProcessingPayment.Visible = False
        '
        'lbl_barcodeText
        '
        Me.lbl_barcodeText.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lbl_barcodeText.AutoSize = True
        Me.lbl_barcodeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.lbl_barcodeText.Location = New System.Drawing.Point(33, 213)
        Me.lbl_barcodeText.Name = "lbl_barcodeText"
        Me.lbl_barcodeText.Size = New System.Drawing.Size(285, 36)
        Me.lbl_barcodeText.TabIndex = 148
        Me.lbl_barcodeText.Text = "Receipt No/Pos Ref:"
        Me.lbl_barcodeText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(325, 266)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(416, 41)
        Me.txtAmount.TabIndex = 149
        '
        'btn_RequeryTransaction
        '
        Me.btn_RequeryTransaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_RequeryTransaction.Location = New System.Drawing.Point(95, 323)
        Me.btn_RequeryTransaction.Name = "btn_RequeryTransaction"
        Me.btn_RequeryTransaction.Size = New System.Drawing.Size(646, 49)
        Me.btn_RequeryTransaction.TabIndex = 150
        Me.btn_RequeryTransaction.Text = "Get Payment Transaction Record"
        Me.btn_RequeryTransaction.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(81, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 36)
        Me.Label1.TabIndex = 151
        Me.Label1.Text = "Last Receipt No:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_ReceiptNo
        '
        Me.txt_ReceiptNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ReceiptNo.Location = New System.Drawing.Point(325, 211)
        Me.txt_ReceiptNo.Name = "txt_ReceiptNo"
        Me.txt_ReceiptNo.Size = New System.Drawing.Size(416, 41)
        Me.txt_ReceiptNo.TabIndex = 152
        '
        'frmiPay88eWalletRequery
        '
        Me.ClientSize = New System.Drawing.Size(802, 501)
        Me.Controls.Add(Me.txt_ReceiptNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_RequeryTransaction)
        Me.Controls.Add(Me.lbl_barcodeText)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.lbl_ProcessingPayment)
        Me.Controls.Add(Me.pb_paymentProcess)
        Me.Controls.Add(Me.lbl_LastReceiptNo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl_PaymentCaption)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmiPay88eWalletRequery"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_LastReceiptNo As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblStatus As Label
    Friend WithEvents lbl_FormTitleCaption As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents lbl_PaymentCaption As Label
    Friend WithEvents pb_paymentProcess As ProgressBar
    Friend WithEvents lbl_ProcessingPayment As Label
    Friend WithEvents lbl_barcodeText As Label
    Friend WithEvents txtAmount As TextBox
    Friend WithEvents btn_RequeryTransaction As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_ReceiptNo As TextBox
End Class
