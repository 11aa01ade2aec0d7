<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRazerDirectPaymentLink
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
        Me.txtPaymentLink = New System.Windows.Forms.TextBox()
        Me.lbl_PaymentCaption = New System.Windows.Forms.Label()
        Me.btnCopyLink = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_FormTitleCaption = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_PaymentStatusValue = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_ExpireDateValue = New System.Windows.Forms.Label()
        Me.btn_CheckPaymentStatus = New System.Windows.Forms.Button()
        Me.btn_QueryRazerServer = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbl_PaymentAmount = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btn_MoreFunction = New System.Windows.Forms.Button()
        Me.btn_RegenerateNewLink = New System.Windows.Forms.Button()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPaymentLink
        '
        Me.txtPaymentLink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtPaymentLink.Font = New System.Drawing.Font("Arial", 16.0!)
        Me.txtPaymentLink.Location = New System.Drawing.Point(20, 363)
        Me.txtPaymentLink.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPaymentLink.Multiline = True
        Me.txtPaymentLink.Name = "txtPaymentLink"
        Me.txtPaymentLink.ReadOnly = True
        Me.txtPaymentLink.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPaymentLink.Size = New System.Drawing.Size(968, 165)
        Me.txtPaymentLink.TabIndex = 168
        '
        'lbl_PaymentCaption
        '
        Me.lbl_PaymentCaption.AutoSize = True
        Me.lbl_PaymentCaption.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PaymentCaption.ForeColor = System.Drawing.Color.Black
        Me.lbl_PaymentCaption.Location = New System.Drawing.Point(24, 111)
        Me.lbl_PaymentCaption.Name = "lbl_PaymentCaption"
        Me.lbl_PaymentCaption.Size = New System.Drawing.Size(422, 35)
        Me.lbl_PaymentCaption.TabIndex = 163
        Me.lbl_PaymentCaption.Text = "Payment Link generated below"
        '
        'btnCopyLink
        '
        Me.btnCopyLink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopyLink.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.btnCopyLink.Location = New System.Drawing.Point(251, 533)
        Me.btnCopyLink.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnCopyLink.Name = "btnCopyLink"
        Me.btnCopyLink.Size = New System.Drawing.Size(476, 50)
        Me.btnCopyLink.TabIndex = 162
        Me.btnCopyLink.Text = "Copy Link"
        Me.btnCopyLink.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 91)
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
        Me.ToolStrip2.Location = New System.Drawing.Point(913, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(87, 94)
        Me.ToolStrip2.TabIndex = 29
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.lbl_FormTitleCaption)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 94)
        Me.Panel1.TabIndex = 159
        '
        'lbl_FormTitleCaption
        '
        Me.lbl_FormTitleCaption.AutoSize = True
        Me.lbl_FormTitleCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_FormTitleCaption.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_FormTitleCaption.ForeColor = System.Drawing.Color.White
        Me.lbl_FormTitleCaption.Location = New System.Drawing.Point(12, 20)
        Me.lbl_FormTitleCaption.Name = "lbl_FormTitleCaption"
        Me.lbl_FormTitleCaption.Size = New System.Drawing.Size(538, 47)
        Me.lbl_FormTitleCaption.TabIndex = 28
        Me.lbl_FormTitleCaption.Text = "Razer Direct Payment Link"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(36, 234)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 32)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "Payment Status:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_PaymentStatusValue
        '
        Me.lbl_PaymentStatusValue.AutoSize = True
        Me.lbl_PaymentStatusValue.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_PaymentStatusValue.Location = New System.Drawing.Point(253, 233)
        Me.lbl_PaymentStatusValue.Name = "lbl_PaymentStatusValue"
        Me.lbl_PaymentStatusValue.Size = New System.Drawing.Size(152, 35)
        Me.lbl_PaymentStatusValue.TabIndex = 170
        Me.lbl_PaymentStatusValue.Text = "PENDING"
        Me.lbl_PaymentStatusValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(87, 284)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(164, 32)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "Expire Date:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_ExpireDateValue
        '
        Me.lbl_ExpireDateValue.AutoSize = True
        Me.lbl_ExpireDateValue.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_ExpireDateValue.Location = New System.Drawing.Point(253, 286)
        Me.lbl_ExpireDateValue.Name = "lbl_ExpireDateValue"
        Me.lbl_ExpireDateValue.Size = New System.Drawing.Size(270, 32)
        Me.lbl_ExpireDateValue.TabIndex = 172
        Me.lbl_ExpireDateValue.Text = "2021-12-11 13:14:00"
        Me.lbl_ExpireDateValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_CheckPaymentStatus
        '
        Me.btn_CheckPaymentStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_CheckPaymentStatus.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_CheckPaymentStatus.Location = New System.Drawing.Point(736, 97)
        Me.btn_CheckPaymentStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_CheckPaymentStatus.Name = "btn_CheckPaymentStatus"
        Me.btn_CheckPaymentStatus.Size = New System.Drawing.Size(252, 50)
        Me.btn_CheckPaymentStatus.TabIndex = 173
        Me.btn_CheckPaymentStatus.Text = "Check Callback Status"
        Me.btn_CheckPaymentStatus.UseVisualStyleBackColor = True
        '
        'btn_QueryRazerServer
        '
        Me.btn_QueryRazerServer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_QueryRazerServer.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_QueryRazerServer.Location = New System.Drawing.Point(736, 151)
        Me.btn_QueryRazerServer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_QueryRazerServer.Name = "btn_QueryRazerServer"
        Me.btn_QueryRazerServer.Size = New System.Drawing.Size(252, 50)
        Me.btn_QueryRazerServer.TabIndex = 174
        Me.btn_QueryRazerServer.Text = "Query Razer Server"
        Me.btn_QueryRazerServer.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 594)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1000, 46)
        Me.Panel2.TabIndex = 160
        '
        'lbl_PaymentAmount
        '
        Me.lbl_PaymentAmount.AutoSize = True
        Me.lbl_PaymentAmount.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_PaymentAmount.Location = New System.Drawing.Point(253, 185)
        Me.lbl_PaymentAmount.Name = "lbl_PaymentAmount"
        Me.lbl_PaymentAmount.Size = New System.Drawing.Size(68, 32)
        Me.lbl_PaymentAmount.TabIndex = 177
        Me.lbl_PaymentAmount.Text = "0.00"
        Me.lbl_PaymentAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(24, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(229, 32)
        Me.Label4.TabIndex = 176
        Me.Label4.Text = "Payment Amount:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_MoreFunction
        '
        Me.btn_MoreFunction.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_MoreFunction.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_MoreFunction.Location = New System.Drawing.Point(736, 205)
        Me.btn_MoreFunction.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_MoreFunction.Name = "btn_MoreFunction"
        Me.btn_MoreFunction.Size = New System.Drawing.Size(252, 50)
        Me.btn_MoreFunction.TabIndex = 178
        Me.btn_MoreFunction.Text = "More Function"
        Me.btn_MoreFunction.UseVisualStyleBackColor = True
        '
        'btn_RegenerateNewLink
        '
        Me.btn_RegenerateNewLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_RegenerateNewLink.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_RegenerateNewLink.Location = New System.Drawing.Point(736, 259)
        Me.btn_RegenerateNewLink.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_RegenerateNewLink.Name = "btn_RegenerateNewLink"
        Me.btn_RegenerateNewLink.Size = New System.Drawing.Size(252, 50)
        Me.btn_RegenerateNewLink.TabIndex = 175
        Me.btn_RegenerateNewLink.Text = "Regenerate Link"
        Me.btn_RegenerateNewLink.UseVisualStyleBackColor = True
        Me.btn_RegenerateNewLink.Visible = False
        '
        'frmRazerDirectPaymentLink
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_MoreFunction)
        Me.Controls.Add(Me.lbl_PaymentAmount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_RegenerateNewLink)
        Me.Controls.Add(Me.btn_QueryRazerServer)
        Me.Controls.Add(Me.btn_CheckPaymentStatus)
        Me.Controls.Add(Me.lbl_ExpireDateValue)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_PaymentStatusValue)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPaymentLink)
        Me.Controls.Add(Me.lbl_PaymentCaption)
        Me.Controls.Add(Me.btnCopyLink)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmRazerDirectPaymentLink"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmRazerDirectPaymentLink"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPaymentLink As TextBox
    Friend WithEvents lbl_PaymentCaption As Label
    Friend WithEvents btnCopyLink As Button
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lbl_FormTitleCaption As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_PaymentStatusValue As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lbl_ExpireDateValue As Label
    Friend WithEvents btn_CheckPaymentStatus As Button
    Friend WithEvents btn_QueryRazerServer As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lbl_PaymentAmount As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents btn_MoreFunction As Button
    Friend WithEvents btn_RegenerateNewLink As Button
End Class
