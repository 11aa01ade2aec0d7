<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorDialog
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblTransactionID = New System.Windows.Forms.Label()
        Me.lblSummary = New System.Windows.Forms.Label()
        Me.txtErrorDetail = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.btnYes = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(25, 20)
        Me.Label1.Size = New System.Drawing.Size(600, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Error"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(718, 64)
        '
        'lblTransactionID
        '
        Me.lblTransactionID.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTransactionID.Location = New System.Drawing.Point(20, 10)
        Me.lblTransactionID.Name = "lblTransactionID"
        Me.lblTransactionID.Size = New System.Drawing.Size(670, 24)
        '
        'lblSummary
        '
        Me.lblSummary.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSummary.ForeColor = System.Drawing.Color.Red
        Me.lblSummary.Location = New System.Drawing.Point(20, 38)
        Me.lblSummary.Name = "lblSummary"
        Me.lblSummary.Size = New System.Drawing.Size(670, 48)
        '
        'txtErrorDetail
        '
        Me.txtErrorDetail.Location = New System.Drawing.Point(20, 90)
        Me.txtErrorDetail.Multiline = True
        Me.txtErrorDetail.Name = "txtErrorDetail"
        Me.txtErrorDetail.ReadOnly = True
        Me.txtErrorDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorDetail.Size = New System.Drawing.Size(670, 150)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(246, 247, 251)
        Me.Panel3.Controls.Add(Me.lblTransactionID)
        Me.Panel3.Controls.Add(Me.lblSummary)
        Me.Panel3.Controls.Add(Me.txtErrorDetail)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Name = "Panel3"
        '
        'btnYes
        '
        Me.btnYes.BackColor = System.Drawing.Color.White
        Me.btnYes.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnYes.Location = New System.Drawing.Point(299, 4)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(120, 45)
        Me.btnYes.Text = "OK"
        Me.btnYes.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(236, 239, 248)
        Me.Panel5.Controls.Add(Me.btnYes)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(718, 56)
        '
        'frmErrorDialog
        '
        Me.AcceptButton = Me.btnYes
        Me.BackColor = System.Drawing.Color.FromArgb(11, 41, 101)
        Me.ClientSize = New System.Drawing.Size(724, 374)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmErrorDialog"
        Me.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Error"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents lblTransactionID As Label
    Friend WithEvents lblSummary As Label
    Friend WithEvents txtErrorDetail As TextBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents btnYes As Button
End Class
