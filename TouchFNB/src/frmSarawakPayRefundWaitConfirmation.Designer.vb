<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSarawakPayRefundWaitConfirmation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSarawakPayPaymentWaitConfirmation))
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.pb_SarawakPayLogo = New System.Windows.Forms.PictureBox()
        Me.lbl_FormTitleCaption = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.timer_TimeOut = New System.Windows.Forms.Timer(Me.components)
        Me.pb_paymentProcess = New System.Windows.Forms.ProgressBar()
        Me.lbl_Message = New System.Windows.Forms.Label()
        Me.lbl_QueryStatus = New System.Windows.Forms.Label()
        CType(Me.pb_SarawakPayLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Cancel.Location = New System.Drawing.Point(245, 257)
        Me.btn_Cancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(188, 75)
        Me.btn_Cancel.TabIndex = 187
        Me.btn_Cancel.Text = "Cancel"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        '
        'pb_SarawakPayLogo
        '
        Me.pb_SarawakPayLogo.BackColor = System.Drawing.Color.Transparent
        Me.pb_SarawakPayLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_SarawakPayLogo.Image = My.Resources.Resources.SarawakPayLogo
        Me.pb_SarawakPayLogo.Location = New System.Drawing.Point(3, 2)
        Me.pb_SarawakPayLogo.Name = "pb_SarawakPayLogo"
        Me.pb_SarawakPayLogo.Size = New System.Drawing.Size(785, 70)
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
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.pb_SarawakPayLogo)
        Me.Panel1.Controls.Add(Me.lbl_FormTitleCaption)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(723, 73)
        Me.Panel1.TabIndex = 177
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 115200
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 379)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(723, 46)
        Me.Panel2.TabIndex = 178
        '
        'timer_TimeOut
        '
        Me.timer_TimeOut.Interval = 1000
        '
        'pb_paymentProcess
        '
        Me.pb_paymentProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_paymentProcess.Location = New System.Drawing.Point(128, 199)
        Me.pb_paymentProcess.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.pb_paymentProcess.MarqueeAnimationSpeed = 30
        Me.pb_paymentProcess.Name = "pb_paymentProcess"
        Me.pb_paymentProcess.Size = New System.Drawing.Size(407, 33)
        Me.pb_paymentProcess.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pb_paymentProcess.TabIndex = 188
        Me.pb_paymentProcess.UseWaitCursor = True
        '
        'lbl_Message
        '
        Me.lbl_Message.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl_Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.lbl_Message.Location = New System.Drawing.Point(42, 89)
        Me.lbl_Message.Name = "lbl_Message"
        Me.lbl_Message.Size = New System.Drawing.Size(632, 91)
        Me.lbl_Message.TabIndex = 189
        Me.lbl_Message.Text = "Waiting for Customer's confirmation..."
        Me.lbl_Message.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_QueryStatus
        '
        Me.lbl_QueryStatus.AutoSize = True
        Me.lbl_QueryStatus.Location = New System.Drawing.Point(125, 180)
        Me.lbl_QueryStatus.Name = "lbl_QueryStatus"
        Me.lbl_QueryStatus.Size = New System.Drawing.Size(178, 17)
        Me.lbl_QueryStatus.TabIndex = 190
        Me.lbl_QueryStatus.Text = "Query Payment in 5 secs..."
        Me.lbl_QueryStatus.UseWaitCursor = True
        '
        'frmSarawakPayPaymentWaitConfirmation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 425)
        Me.Controls.Add(Me.lbl_QueryStatus)
        Me.Controls.Add(Me.lbl_Message)
        Me.Controls.Add(Me.pb_paymentProcess)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSarawakPayPaymentWaitConfirmation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SarawakPayPaymentWaitConfirmation"
        CType(Me.pb_SarawakPayLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents pb_SarawakPayLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_FormTitleCaption As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents timer_TimeOut As System.Windows.Forms.Timer
    Friend WithEvents pb_paymentProcess As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl_Message As System.Windows.Forms.Label
    Friend WithEvents lbl_QueryStatus As System.Windows.Forms.Label
End Class
