<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGHLPaySysECRPayment
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If

        If _paySysERCManager IsNot Nothing Then
            _paySysERCManager.Dispose()
        End If

        If _cancelButtonVisibleTimer IsNot Nothing Then
            _cancelButtonVisibleTimer.Dispose()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGHLPaySysECRPayment))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnRetry = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblProcess = New System.Windows.Forms.Label()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.rtbMessage = New System.Windows.Forms.RichTextBox()
        Me.GHLResponseWaitingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblWait = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblResponse = New System.Windows.Forms.Label()
        Me.lbl_WaitTimer = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Image = My.Resources.Resources.iconclose
        Me.btnCancel.Location = New System.Drawing.Point(419, 141)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(100, 80)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnRetry
        '
        Me.btnRetry.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnRetry.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRetry.ForeColor = System.Drawing.Color.Black
        Me.btnRetry.Image = CType(resources.GetObject("btnRetry.Image"), System.Drawing.Image)
        Me.btnRetry.Location = New System.Drawing.Point(419, 58)
        Me.btnRetry.Name = "btnRetry"
        Me.btnRetry.Size = New System.Drawing.Size(100, 80)
        Me.btnRetry.TabIndex = 7
        Me.btnRetry.TabStop = False
        Me.btnRetry.Text = "Retry"
        Me.btnRetry.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRetry.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRetry.UseVisualStyleBackColor = False
        Me.btnRetry.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 228)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(531, 32)
        Me.Panel2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(129, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(338, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "**To Cancel Please Press Cancel Button on Terminal"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lblProcess)
        Me.Panel1.Controls.Add(Me.ToolStripMain)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(531, 52)
        Me.Panel1.TabIndex = 2
        '
        'lblProcess
        '
        Me.lblProcess.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblProcess.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess.ForeColor = System.Drawing.Color.White
        Me.lblProcess.Location = New System.Drawing.Point(5, 9)
        Me.lblProcess.Name = "lblProcess"
        Me.lblProcess.Size = New System.Drawing.Size(412, 38)
        Me.lblProcess.TabIndex = 0
        Me.lblProcess.Text = "PROCESSING..."
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(55, 55)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.btnKeyboard})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(531, 62)
        Me.ToolStripMain.TabIndex = 6
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(59, 59)
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(61, 59)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        Me.btnKeyboard.Visible = False
        '
        'rtbMessage
        '
        Me.rtbMessage.Location = New System.Drawing.Point(0, 229)
        Me.rtbMessage.Name = "rtbMessage"
        Me.rtbMessage.Size = New System.Drawing.Size(531, 71)
        Me.rtbMessage.TabIndex = 8
        Me.rtbMessage.Text = ""
        Me.rtbMessage.Visible = False
        '
        'GHLResponseWaitingTimer
        '
        Me.GHLResponseWaitingTimer.Interval = 1000
        '
        'lblWait
        '
        Me.lblWait.AutoSize = True
        Me.lblWait.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblWait.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWait.Location = New System.Drawing.Point(5, 206)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(211, 16)
        Me.lblWait.TabIndex = 9
        Me.lblWait.Text = "Waiting... (Click here for details)"
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(8, 66)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(406, 92)
        Me.lblStatus.TabIndex = 10
        Me.lblStatus.Text = "{0}"
        '
        'lblResponse
        '
        Me.lblResponse.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblResponse.Location = New System.Drawing.Point(8, 157)
        Me.lblResponse.Name = "lblResponse"
        Me.lblResponse.Size = New System.Drawing.Size(405, 38)
        Me.lblResponse.TabIndex = 11
        Me.lblResponse.Text = "{0}"
        '
        'lbl_WaitTimer
        '
        Me.lbl_WaitTimer.AutoSize = True
        Me.lbl_WaitTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_WaitTimer.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_WaitTimer.Location = New System.Drawing.Point(353, 193)
        Me.lbl_WaitTimer.Name = "lbl_WaitTimer"
        Me.lbl_WaitTimer.Size = New System.Drawing.Size(59, 32)
        Me.lbl_WaitTimer.TabIndex = 12
        Me.lbl_WaitTimer.Text = "20s"
        '
        'frmGHLPaySysECRPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(531, 260)
        Me.Controls.Add(Me.lbl_WaitTimer)
        Me.Controls.Add(Me.lblResponse)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblWait)
        Me.Controls.Add(Me.btnRetry)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.rtbMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGHLPaySysECRPayment"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSwapCard"
        Me.TopMost = True
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblProcess As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnRetry As System.Windows.Forms.Button
    Friend WithEvents rtbMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents GHLResponseWaitingTimer As System.Windows.Forms.Timer
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblResponse As System.Windows.Forms.Label
    Friend WithEvents ToolStripMain As ToolStrip
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents btnKeyboard As ToolStripButton
    Friend WithEvents lbl_WaitTimer As Label
End Class
