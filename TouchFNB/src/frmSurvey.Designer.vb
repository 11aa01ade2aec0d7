<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSurvey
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSurvey))
        Me.pnlBase = New DevExpress.XtraEditors.PanelControl()
        Me.btnDone = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPreviousQuestion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNextQuestion = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlAnswerPool = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.pnlBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBase.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBase
        '
        Me.pnlBase.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.pnlBase.Appearance.Options.UseBackColor = True
        Me.pnlBase.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBase.Controls.Add(Me.btnDone)
        Me.pnlBase.Controls.Add(Me.btnPreviousQuestion)
        Me.pnlBase.Controls.Add(Me.btnNextQuestion)
        Me.pnlBase.Controls.Add(Me.pnlAnswerPool)
        Me.pnlBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBase.Location = New System.Drawing.Point(0, 0)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(739, 600)
        Me.pnlBase.TabIndex = 0
        '
        'btnDone
        '
        Me.btnDone.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDone.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnDone.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.Appearance.Options.UseBackColor = True
        Me.btnDone.Appearance.Options.UseFont = True
        Me.btnDone.Location = New System.Drawing.Point(279, 538)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(124, 55)
        Me.btnDone.TabIndex = 102
        Me.btnDone.Text = "Submit"
        '
        'btnPreviousQuestion
        '
        Me.btnPreviousQuestion.ImageOptions.Image = CType(resources.GetObject("btnPreviousQuestion.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPreviousQuestion.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPreviousQuestion.Location = New System.Drawing.Point(723, 162)
        Me.btnPreviousQuestion.Name = "btnPreviousQuestion"
        Me.btnPreviousQuestion.Size = New System.Drawing.Size(52, 47)
        Me.btnPreviousQuestion.TabIndex = 5
        Me.btnPreviousQuestion.Visible = False
        '
        'btnNextQuestion
        '
        Me.btnNextQuestion.ImageOptions.Image = CType(resources.GetObject("btnNextQuestion.ImageOptions.Image"), System.Drawing.Image)
        Me.btnNextQuestion.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNextQuestion.Location = New System.Drawing.Point(723, 374)
        Me.btnNextQuestion.Name = "btnNextQuestion"
        Me.btnNextQuestion.Size = New System.Drawing.Size(52, 43)
        Me.btnNextQuestion.TabIndex = 4
        Me.btnNextQuestion.Visible = False
        '
        'pnlAnswerPool
        '
        Me.pnlAnswerPool.AutoScroll = True
        Me.pnlAnswerPool.Location = New System.Drawing.Point(26, 102)
        Me.pnlAnswerPool.Name = "pnlAnswerPool"
        Me.pnlAnswerPool.Size = New System.Drawing.Size(678, 428)
        Me.pnlAnswerPool.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(739, 71)
        Me.Panel1.TabIndex = 42
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.btnClose.Location = New System.Drawing.Point(664, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 71)
        Me.btnClose.TabIndex = 130
        Me.btnClose.ToolTip = "Close (Esc)"
        Me.btnClose.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(34, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Survey"
        '
        'frmSurvey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(739, 600)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlBase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmSurvey"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSurvey"
        CType(Me.pnlBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBase.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBase As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlAnswerPool As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents btnPreviousQuestion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNextQuestion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDone As DevExpress.XtraEditors.SimpleButton
End Class
