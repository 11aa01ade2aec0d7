<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSarawakPay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSarawakPay))
        Me.timer_TimeOut = New System.Windows.Forms.Timer(Me.components)
        Me.lbl_timeOutTimer = New System.Windows.Forms.Label()
        Me.lbl_barcodeText = New System.Windows.Forms.Label()
        Me.txtBarcode = New System.Windows.Forms.TextBox()
        Me.lbl_ProcessingPayment = New System.Windows.Forms.Label()
        Me.pb_paymentProcess = New System.Windows.Forms.ProgressBar()
        Me.lbl_PaymentCaption = New System.Windows.Forms.Label()
        Me.btnPayment = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pb_SarawakPayLogo = New System.Windows.Forms.PictureBox()
        Me.lbl_FormTitleCaption = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pb_SarawakPayLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'timer_TimeOut
        '
        Me.timer_TimeOut.Interval = 1000
        '
        'lbl_timeOutTimer
        '
        Me.lbl_timeOutTimer.AutoSize = True
        Me.lbl_timeOutTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.lbl_timeOutTimer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_timeOutTimer.Location = New System.Drawing.Point(327, 354)
        Me.lbl_timeOutTimer.Name = "lbl_timeOutTimer"
        Me.lbl_timeOutTimer.Size = New System.Drawing.Size(59, 31)
        Me.lbl_timeOutTimer.TabIndex = 174
        Me.lbl_timeOutTimer.Text = "999"
        Me.lbl_timeOutTimer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_timeOutTimer.Visible = False
        '
        'lbl_barcodeText
        '
        Me.lbl_barcodeText.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lbl_barcodeText.AutoSize = True
        Me.lbl_barcodeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_barcodeText.Location = New System.Drawing.Point(96, 228)
        Me.lbl_barcodeText.Name = "lbl_barcodeText"
        Me.lbl_barcodeText.Size = New System.Drawing.Size(194, 36)
        Me.lbl_barcodeText.TabIndex = 167
        Me.lbl_barcodeText.Text = "QR/Barcode: "
        Me.lbl_barcodeText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBarcode
        '
        Me.txtBarcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarcode.Location = New System.Drawing.Point(323, 225)
        Me.txtBarcode.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(396, 41)
        Me.txtBarcode.TabIndex = 168
        '
        'lbl_ProcessingPayment
        '
        Me.lbl_ProcessingPayment.AutoSize = True
        Me.lbl_ProcessingPayment.Location = New System.Drawing.Point(99, 368)
        Me.lbl_ProcessingPayment.Name = "lbl_ProcessingPayment"
        Me.lbl_ProcessingPayment.Size = New System.Drawing.Size(149, 17)
        Me.lbl_ProcessingPayment.TabIndex = 165
        Me.lbl_ProcessingPayment.Text = "Processing Payment..."
        Me.lbl_ProcessingPayment.UseWaitCursor = True
        Me.lbl_ProcessingPayment.Visible = False
        '
        'pb_paymentProcess
        '
        Me.pb_paymentProcess.Location = New System.Drawing.Point(99, 391)
        Me.pb_paymentProcess.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pb_paymentProcess.MarqueeAnimationSpeed = 30
        Me.pb_paymentProcess.Name = "pb_paymentProcess"
        Me.pb_paymentProcess.Size = New System.Drawing.Size(624, 23)
        Me.pb_paymentProcess.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pb_paymentProcess.TabIndex = 164
        Me.pb_paymentProcess.UseWaitCursor = True
        Me.pb_paymentProcess.Visible = False
        '
        'lbl_PaymentCaption
        '
        Me.lbl_PaymentCaption.AutoSize = True
        Me.lbl_PaymentCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PaymentCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_PaymentCaption.Location = New System.Drawing.Point(59, 115)
        Me.lbl_PaymentCaption.Name = "lbl_PaymentCaption"
        Me.lbl_PaymentCaption.Size = New System.Drawing.Size(655, 36)
        Me.lbl_PaymentCaption.TabIndex = 163
        Me.lbl_PaymentCaption.Text = "Scan Customer SarawakPay code for Payment..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnPayment
        '
        Me.btnPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnPayment.Location = New System.Drawing.Point(323, 274)
        Me.btnPayment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(396, 50)
        Me.btnPayment.TabIndex = 162
        Me.btnPayment.Text = "Pay Now"
        Me.btnPayment.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.ShutDown1
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(129, 90)
        Me.btnClose.Text = "Close"
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(689, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(132, 93)
        Me.ToolStrip2.TabIndex = 29
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.pb_SarawakPayLogo)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.lbl_FormTitleCaption)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(821, 93)
        Me.Panel1.TabIndex = 159
        '
        'pb_SarawakPayLogo
        '
        Me.pb_SarawakPayLogo.BackColor = System.Drawing.Color.Transparent
        Me.pb_SarawakPayLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pb_SarawakPayLogo.Image = My.Resources.Resources.SPayGlobal_logo_800
        Me.pb_SarawakPayLogo.Location = New System.Drawing.Point(0, 0)
        Me.pb_SarawakPayLogo.Name = "pb_SarawakPayLogo"
        Me.pb_SarawakPayLogo.Size = New System.Drawing.Size(290, 93)
        Me.pb_SarawakPayLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pb_SarawakPayLogo.TabIndex = 175
        Me.pb_SarawakPayLogo.TabStop = False
        '
        'lbl_FormTitleCaption
        '
        Me.lbl_FormTitleCaption.AutoSize = True
        Me.lbl_FormTitleCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_FormTitleCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FormTitleCaption.ForeColor = System.Drawing.Color.White
        Me.lbl_FormTitleCaption.Location = New System.Drawing.Point(12, 5)
        Me.lbl_FormTitleCaption.Name = "lbl_FormTitleCaption"
        Me.lbl_FormTitleCaption.Size = New System.Drawing.Size(262, 47)
        Me.lbl_FormTitleCaption.TabIndex = 28
        Me.lbl_FormTitleCaption.Text = "SarawakPay"
        Me.lbl_FormTitleCaption.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 450)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(821, 46)
        Me.Panel2.TabIndex = 160
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(83, 174)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(201, 36)
        Me.lblStatus.TabIndex = 158
        Me.lblStatus.Text = "Amount (RM):"
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 115200
        '
        'lblAmount
        '
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAmount.Location = New System.Drawing.Point(325, 169)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(158, 46)
        Me.lblAmount.TabIndex = 161
        Me.lblAmount.Text = "Amount"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Cancel.Location = New System.Drawing.Point(524, 335)
        Me.btn_Cancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(190, 50)
        Me.btn_Cancel.TabIndex = 175
        Me.btn_Cancel.Text = "Cancel"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        Me.btn_Cancel.Visible = False
        '
        'frmSarawakPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 496)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.lbl_timeOutTimer)
        Me.Controls.Add(Me.lbl_barcodeText)
        Me.Controls.Add(Me.txtBarcode)
        Me.Controls.Add(Me.lbl_ProcessingPayment)
        Me.Controls.Add(Me.pb_paymentProcess)
        Me.Controls.Add(Me.lbl_PaymentCaption)
        Me.Controls.Add(Me.btnPayment)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblAmount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmSarawakPay"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmSarawakPay"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pb_SarawakPayLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents timer_TimeOut As Timer
    Friend WithEvents lbl_timeOutTimer As Label
    Friend WithEvents lbl_barcodeText As Label
    Friend WithEvents txtBarcode As TextBox
    Friend WithEvents lbl_ProcessingPayment As Label
    Friend WithEvents pb_paymentProcess As ProgressBar
    Friend WithEvents lbl_PaymentCaption As Label
    Friend WithEvents btnPayment As Button
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lbl_FormTitleCaption As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblStatus As Label
    Friend WithEvents SerialPort1 As IO.Ports.SerialPort
    Friend WithEvents lblAmount As Label
    Friend WithEvents pb_SarawakPayLogo As PictureBox
    Friend WithEvents btn_Cancel As Button
End Class
