<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivateProductSelection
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
        Me.btnSelectTouchFNB = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectIKiosk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoThanks = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblOrderInfo = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSelectTouchFNB
        '
        Me.btnSelectTouchFNB.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnSelectTouchFNB.Appearance.Options.UseFont = True
        Me.btnSelectTouchFNB.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnSelectTouchFNB.Location = New System.Drawing.Point(42, 97)
        Me.btnSelectTouchFNB.Name = "btnSelectTouchFNB"
        Me.btnSelectTouchFNB.Size = New System.Drawing.Size(170, 71)
        Me.btnSelectTouchFNB.TabIndex = 0
        Me.btnSelectTouchFNB.Text = "Touch POS"
        '
        'btnSelectIKiosk
        '
        Me.btnSelectIKiosk.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnSelectIKiosk.Appearance.Options.UseFont = True
        Me.btnSelectIKiosk.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.btnSelectIKiosk.Location = New System.Drawing.Point(42, 174)
        Me.btnSelectIKiosk.Name = "btnSelectIKiosk"
        Me.btnSelectIKiosk.Size = New System.Drawing.Size(170, 71)
        Me.btnSelectIKiosk.TabIndex = 1
        Me.btnSelectIKiosk.Text = "i-Kiosk"
        Me.btnSelectIKiosk.Visible = False
        '
        'btnNoThanks
        '
        Me.btnNoThanks.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.btnNoThanks.Appearance.Options.UseFont = True
        Me.btnNoThanks.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNoThanks.Location = New System.Drawing.Point(244, 97)
        Me.btnNoThanks.Name = "btnNoThanks"
        Me.btnNoThanks.Size = New System.Drawing.Size(170, 71)
        Me.btnNoThanks.TabIndex = 2
        Me.btnNoThanks.Text = "No, Thanks."
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel2.Controls.Add(Me.lblOrderInfo)
        Me.Panel2.Controls.Add(Me.ToolStrip2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(455, 80)
        Me.Panel2.TabIndex = 163
        '
        'lblOrderInfo
        '
        Me.lblOrderInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOrderInfo.AutoSize = True
        Me.lblOrderInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderInfo.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrderInfo.ForeColor = System.Drawing.Color.White
        Me.lblOrderInfo.Location = New System.Drawing.Point(19, 27)
        Me.lblOrderInfo.Name = "lblOrderInfo"
        Me.lblOrderInfo.Size = New System.Drawing.Size(414, 22)
        Me.lblOrderInfo.TabIndex = 24
        Me.lblOrderInfo.Text = "Choose Your Desired Product for Activation"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(353, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(102, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(30, 1, 20, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(23, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        Me.btnClose.Visible = False
        '
        'frmActivateProductSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 189)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnNoThanks)
        Me.Controls.Add(Me.btnSelectIKiosk)
        Me.Controls.Add(Me.btnSelectTouchFNB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmActivateProductSelection"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Choose Your Desired Product for Activation"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSelectTouchFNB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectIKiosk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNoThanks As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel2 As Panel
    Friend WithEvents lblOrderInfo As Label
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents btnClose As ToolStripButton
End Class
