<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInCardUpdateEmail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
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
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpFields = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtCardNo = New System.Windows.Forms.TextBox()
        Me.cboSalutation = New System.Windows.Forms.ComboBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.cboIDType = New System.Windows.Forms.ComboBox()
        Me.txtIDNo = New System.Windows.Forms.TextBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtAddress1 = New System.Windows.Forms.TextBox()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtPostCode = New System.Windows.Forms.TextBox()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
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
        Me.lblTitle.Text = "Update Member Profile"
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        '
        'btnSave
        '
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Text = "Save"
        Me.btnSave.Width = 120
        '
        'btnClose
        '
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnClose.Text = "Close"
        Me.btnClose.Width = 100
        '
        'tlpFields
        '
        Me.tlpFields.Name = "tlpFields"
        Me.tlpFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpFields.ColumnCount = 2
        Me.tlpFields.AutoScroll = True
        '
        'pnlTop
        '
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Height = 65
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(11, 41, 101)
        Me.pnlTop.Appearance.Options.UseBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Height = 55
        '
        'PanelControl1
        '
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'txtCardNo
        '
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.ReadOnly = True
        '
        'cboSalutation
        '
        Me.cboSalutation.Name = "cboSalutation"
        '
        'txtName
        '
        Me.txtName.Name = "txtName"
        '
        'txtLastName
        '
        Me.txtLastName.Name = "txtLastName"
        '
        'cboIDType
        '
        Me.cboIDType.Name = "cboIDType"
        '
        'txtIDNo
        '
        Me.txtIDNo.Name = "txtIDNo"
        '
        'txtEmail
        '
        Me.txtEmail.Name = "txtEmail"
        '
        'txtAddress1
        '
        Me.txtAddress1.Name = "txtAddress1"
        '
        'txtAddress2
        '
        Me.txtAddress2.Name = "txtAddress2"
        '
        'txtCity
        '
        Me.txtCity.Name = "txtCity"
        '
        'txtPostCode
        '
        Me.txtPostCode.Name = "txtPostCode"
        '
        'txtState
        '
        Me.txtState.Name = "txtState"
        '
        'txtCountry
        '
        Me.txtCountry.Name = "txtCountry"
        '
        'txtPassword
        '
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = "*"c
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlTop)
        Me.PanelControl1.Controls.Add(Me.tlpFields)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.pnlTop.Controls.Add(Me.lblTitle)
        Me.pnlTop.Controls.Add(Me.PictureBox2)
        '
        'frmInCardUpdateEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 520)
        Me.KeyPreview = True
        Me.Name = "frmInCardUpdateEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InCard Update Profile"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpFields As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCardNo As System.Windows.Forms.TextBox
    Friend WithEvents cboSalutation As System.Windows.Forms.ComboBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents cboIDType As System.Windows.Forms.ComboBox
    Friend WithEvents txtIDNo As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
End Class
