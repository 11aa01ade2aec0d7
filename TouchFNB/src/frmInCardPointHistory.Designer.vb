<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInCardPointHistory
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.lblPage = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.dgvHistory = New System.Windows.Forms.DataGridView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox2.Width = 65
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        '
        'lblTitle
        '
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Text = "Point History"
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        '
        'btnRefresh
        '
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.Width = 100
        '
        'btnPrev
        '
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPrev.Text = "<"
        Me.btnPrev.Width = 60
        '
        'lblPage
        '
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblPage.Width = 160
        Me.lblPage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNext
        '
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNext.Text = ">"
        Me.btnNext.Width = 60
        '
        'btnClose
        '
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.Text = "Close"
        Me.btnClose.Width = 100
        '
        'dgvHistory
        '
        Me.dgvHistory.Name = "dgvHistory"
        Me.dgvHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvHistory.ReadOnly = True
        Me.dgvHistory.AllowUserToAddRows = False
        '
        'Panel5
        '
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Height = 65
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(11, 41, 101)
        '
        'PanelControl9
        '
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl9.Height = 55
        '
        'PanelControl10
        '
        Me.PanelControl10.Name = "PanelControl10"
        Me.PanelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.PanelControl10)
        Me.Controls.Add(Me.PanelControl9)
        Me.Controls.Add(Me.Panel5)
        Me.PanelControl10.Controls.Add(Me.dgvHistory)
        Me.PanelControl9.Controls.Add(Me.btnClose)
        Me.PanelControl9.Controls.Add(Me.btnNext)
        Me.PanelControl9.Controls.Add(Me.lblPage)
        Me.PanelControl9.Controls.Add(Me.btnPrev)
        Me.PanelControl9.Controls.Add(Me.btnRefresh)
        Me.Panel5.Controls.Add(Me.lblTitle)
        Me.Panel5.Controls.Add(Me.PictureBox2)
        '
        'frmInCardPointHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.KeyPreview = True
        Me.Name = "frmInCardPointHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InCard Point History"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents lblPage As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents dgvHistory As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
End Class
