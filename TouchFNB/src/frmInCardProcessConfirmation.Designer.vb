<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInCardProcessConfirmation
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
        Me.lblfunction = New System.Windows.Forms.Label()
        Me.rtbMessage = New System.Windows.Forms.RichTextBox()
        Me.btnYes = New System.Windows.Forms.Button()
        Me.btnNo = New System.Windows.Forms.Button()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox2.Width = 65
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        '
        'lblfunction
        '
        Me.lblfunction.Name = "lblfunction"
        Me.lblfunction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblfunction.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.25!, System.Drawing.FontStyle.Bold)
        Me.lblfunction.ForeColor = System.Drawing.Color.White
        '
        'rtbMessage
        '
        Me.rtbMessage.Name = "rtbMessage"
        Me.rtbMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbMessage.ReadOnly = True
        '
        'btnYes
        '
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnYes.Text = "Yes"
        Me.btnYes.Width = 100
        Me.btnYes.DialogResult = System.Windows.Forms.DialogResult.Yes
        '
        'btnNo
        '
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnNo.Text = "No"
        Me.btnNo.Width = 100
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.No
        '
        'PanelControl1
        '
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Height = 65
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(11, 41, 101)
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Height = 64
        '
        'Panel3
        '
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PanelControl1)
        Me.Panel5.Controls.Add(Me.btnNo)
        Me.Panel5.Controls.Add(Me.btnYes)
        Me.Panel3.Controls.Add(Me.rtbMessage)
        Me.PanelControl1.Controls.Add(Me.lblfunction)
        Me.PanelControl1.Controls.Add(Me.PictureBox2)
        '
        'frmInCardProcessConfirmation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 380)
        Me.KeyPreview = True
        Me.Name = "frmInCardProcessConfirmation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InCard"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblfunction As System.Windows.Forms.Label
    Friend WithEvents rtbMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents btnYes As System.Windows.Forms.Button
    Friend WithEvents btnNo As System.Windows.Forms.Button
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
