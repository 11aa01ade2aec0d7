<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInCardRegistration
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lsbReader = New System.Windows.Forms.ListBox()
        Me.btnSmartCardReader = New DevExpress.XtraEditors.SimpleButton()
        Me.Status1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnRegisterNow = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpFields = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.txtCardNo = New System.Windows.Forms.TextBox()
        Me.cboSalutation = New System.Windows.Forms.ComboBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtLastName = New System.Windows.Forms.TextBox()
        Me.cboNationality = New System.Windows.Forms.ComboBox()
        Me.cboIDType = New System.Windows.Forms.ComboBox()
        Me.txtIDNo = New System.Windows.Forms.TextBox()
        Me.dtpDOB = New System.Windows.Forms.DateTimePicker()
        Me.txtMobileNo = New System.Windows.Forms.TextBox()
        Me.cboGender = New System.Windows.Forms.ComboBox()
        Me.cboRace = New System.Windows.Forms.ComboBox()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.txtStreet = New System.Windows.Forms.TextBox()
        Me.txtAddress2 = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtPostCode = New System.Windows.Forms.TextBox()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.txtHomeNo = New System.Windows.Forms.TextBox()
        Me.txtReferrer = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Width = 65
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        '
        'lblTitle
        '
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Text = "Member Registration"
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        '
        'lsbReader
        '
        Me.lsbReader.Name = "lsbReader"
        Me.lsbReader.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'btnSmartCardReader
        '
        Me.btnSmartCardReader.Name = "btnSmartCardReader"
        Me.btnSmartCardReader.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSmartCardReader.Text = "Read MyKad"
        Me.btnSmartCardReader.Width = 120
        '
        'Status1
        '
        Me.Status1.Text = "Ready"
        '
        'btnRegisterNow
        '
        Me.btnRegisterNow.Name = "btnRegisterNow"
        Me.btnRegisterNow.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnRegisterNow.Text = "Register Now"
        Me.btnRegisterNow.Width = 140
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
        'StatusStrip1
        '
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        'pnlBottom
        '
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Height = 55
        '
        'PanelControl4
        '
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl4.Height = 60
        '
        'PanelControl5
        '
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl5.Width = 10
        '
        'PanelControl3
        '
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'txtCardNo
        '
        Me.txtCardNo.Name = "txtCardNo"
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
        'cboNationality
        '
        Me.cboNationality.Name = "cboNationality"
        '
        'cboIDType
        '
        Me.cboIDType.Name = "cboIDType"
        '
        'txtIDNo
        '
        Me.txtIDNo.Name = "txtIDNo"
        '
        'dtpDOB
        '
        Me.dtpDOB.Name = "dtpDOB"
        Me.dtpDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDOB.CustomFormat = "dd/MM/yyyy"
        '
        'txtMobileNo
        '
        Me.txtMobileNo.Name = "txtMobileNo"
        '
        'cboGender
        '
        Me.cboGender.Name = "cboGender"
        '
        'cboRace
        '
        Me.cboRace.Name = "cboRace"
        '
        'txtEmail
        '
        Me.txtEmail.Name = "txtEmail"
        '
        'txtStreet
        '
        Me.txtStreet.Name = "txtStreet"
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
        'txtHomeNo
        '
        Me.txtHomeNo.Name = "txtHomeNo"
        '
        'txtReferrer
        '
        Me.txtReferrer.Name = "txtReferrer"
        '
        'txtPassword
        '
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = "*"c
        '
        'txtRemarks
        '
        Me.txtRemarks.Name = "txtRemarks"
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.pnlTop)
        Me.PanelControl3.Controls.Add(Me.tlpFields)
        Me.pnlBottom.Controls.Add(Me.btnClose)
        Me.pnlBottom.Controls.Add(Me.btnRegisterNow)
        Me.StatusStrip1.Items.Add(Me.Status1)
        Me.PanelControl4.Controls.Add(Me.btnSmartCardReader)
        Me.PanelControl4.Controls.Add(Me.lsbReader)
        Me.pnlTop.Controls.Add(Me.lblTitle)
        Me.pnlTop.Controls.Add(Me.PictureBox1)
        '
        'frmInCardRegistration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 640)
        Me.KeyPreview = True
        Me.Name = "frmInCardRegistration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "InCard Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lsbReader As System.Windows.Forms.ListBox
    Friend WithEvents btnSmartCardReader As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Status1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnRegisterNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpFields As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtCardNo As System.Windows.Forms.TextBox
    Friend WithEvents cboSalutation As System.Windows.Forms.ComboBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents cboNationality As System.Windows.Forms.ComboBox
    Friend WithEvents cboIDType As System.Windows.Forms.ComboBox
    Friend WithEvents txtIDNo As System.Windows.Forms.TextBox
    Friend WithEvents dtpDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtMobileNo As System.Windows.Forms.TextBox
    Friend WithEvents cboGender As System.Windows.Forms.ComboBox
    Friend WithEvents cboRace As System.Windows.Forms.ComboBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtPostCode As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtHomeNo As System.Windows.Forms.TextBox
    Friend WithEvents txtReferrer As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
End Class
