<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInCardVerifyMember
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInCardVerifyMember))
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.pnlBottom = New DevExpress.XtraEditors.PanelControl()
        Me.btnManualOTP = New DevExpress.XtraEditors.SimpleButton()
        Me.lblResendCountdown = New DevExpress.XtraEditors.LabelControl()
        Me.btnResend = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegisterNow = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtOTP = New DevExpress.XtraEditors.TextEdit()
        Me.txtMobileNo = New DevExpress.XtraEditors.TextEdit()
        Me.tmrOTPCountdown = New System.Windows.Forms.Timer(Me.components)
        Me.rptManualOTP = New Stimulsoft.Report.StiReport()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBottom.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.txtOTP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobileNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnKeyboard)
        Me.pnlTop.Controls.Add(Me.PictureBox1)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(493, 80)
        Me.pnlTop.TabIndex = 74
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(877, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Regular_member_C_80x80
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.TabIndex = 69
        Me.PictureBox1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(418, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 1
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(106, 29)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(166, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Verify Member"
        '
        'pnlBottom
        '
        Me.pnlBottom.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pnlBottom.Appearance.Options.UseBackColor = True
        Me.pnlBottom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlBottom.Controls.Add(Me.btnManualOTP)
        Me.pnlBottom.Controls.Add(Me.lblResendCountdown)
        Me.pnlBottom.Controls.Add(Me.btnResend)
        Me.pnlBottom.Controls.Add(Me.btnRegisterNow)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Location = New System.Drawing.Point(0, 292)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(493, 93)
        Me.pnlBottom.TabIndex = 120
        '
        'btnManualOTP
        '
        Me.btnManualOTP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnManualOTP.Appearance.BackColor = System.Drawing.Color.White
        Me.btnManualOTP.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManualOTP.Appearance.Options.UseBackColor = True
        Me.btnManualOTP.Appearance.Options.UseFont = True
        Me.btnManualOTP.Appearance.Options.UseTextOptions = True
        Me.btnManualOTP.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnManualOTP.Location = New System.Drawing.Point(12, 19)
        Me.btnManualOTP.Name = "btnManualOTP"
        Me.btnManualOTP.Size = New System.Drawing.Size(135, 62)
        Me.btnManualOTP.TabIndex = 7
        Me.btnManualOTP.Text = "Manual OTP Request"
        Me.btnManualOTP.Visible = False
        '
        'lblResendCountdown
        '
        Me.lblResendCountdown.Appearance.BackColor = System.Drawing.Color.Red
        Me.lblResendCountdown.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResendCountdown.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblResendCountdown.Appearance.Options.UseBackColor = True
        Me.lblResendCountdown.Appearance.Options.UseFont = True
        Me.lblResendCountdown.Appearance.Options.UseForeColor = True
        Me.lblResendCountdown.Appearance.Options.UseTextOptions = True
        Me.lblResendCountdown.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblResendCountdown.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblResendCountdown.Location = New System.Drawing.Point(12, 19)
        Me.lblResendCountdown.Name = "lblResendCountdown"
        Me.lblResendCountdown.Size = New System.Drawing.Size(135, 62)
        Me.lblResendCountdown.TabIndex = 6
        Me.lblResendCountdown.Text = "(60)"
        Me.lblResendCountdown.Visible = False
        '
        'btnResend
        '
        Me.btnResend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResend.Appearance.BackColor = System.Drawing.Color.White
        Me.btnResend.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResend.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnResend.Appearance.Options.UseBackColor = True
        Me.btnResend.Appearance.Options.UseFont = True
        Me.btnResend.Appearance.Options.UseForeColor = True
        Me.btnResend.Location = New System.Drawing.Point(12, 19)
        Me.btnResend.Name = "btnResend"
        Me.btnResend.Size = New System.Drawing.Size(135, 62)
        Me.btnResend.TabIndex = 5
        Me.btnResend.Text = "Request OTP"
        '
        'btnRegisterNow
        '
        Me.btnRegisterNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegisterNow.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnRegisterNow.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegisterNow.Appearance.Options.UseBackColor = True
        Me.btnRegisterNow.Appearance.Options.UseFont = True
        Me.btnRegisterNow.Location = New System.Drawing.Point(346, 19)
        Me.btnRegisterNow.Name = "btnRegisterNow"
        Me.btnRegisterNow.Size = New System.Drawing.Size(135, 62)
        Me.btnRegisterNow.TabIndex = 4
        Me.btnRegisterNow.Text = "Verify"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Panel3.Controls.Add(Me.txtOTP)
        Me.Panel3.Controls.Add(Me.txtMobileNo)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 80)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(493, 212)
        Me.Panel3.TabIndex = 121
        '
        'txtOTP
        '
        Me.txtOTP.Location = New System.Drawing.Point(87, 118)
        Me.txtOTP.Name = "txtOTP"
        Me.txtOTP.Properties.AdvancedModeOptions.Label = "OTP (6 Digit)"
        Me.txtOTP.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOTP.Properties.Appearance.Options.UseFont = True
        Me.txtOTP.Properties.MaxLength = 6
        Me.txtOTP.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtOTP.Properties.UseMaskAsDisplayFormat = True
        Me.txtOTP.Size = New System.Drawing.Size(298, 46)
        Me.txtOTP.TabIndex = 2
        '
        'txtMobileNo
        '
        Me.txtMobileNo.Location = New System.Drawing.Point(87, 44)
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.Properties.AdvancedModeOptions.Label = "Mobile No"
        Me.txtMobileNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNo.Properties.Appearance.Options.UseFont = True
        Me.txtMobileNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtMobileNo.Size = New System.Drawing.Size(298, 46)
        Me.txtMobileNo.TabIndex = 1
        '
        'tmrOTPCountdown
        '
        Me.tmrOTPCountdown.Interval = 1000
        '
        'rptManualOTP
        '
        Me.rptManualOTP.CookieContainer = Nothing
        Me.rptManualOTP.EngineVersion = Stimulsoft.Report.Engine.StiEngineVersion.EngineV2
        Me.rptManualOTP.Key = "50e0c171c8704fcdba8b6bb107d8f61e"
        Me.rptManualOTP.ReferencedAssemblies = New String() {"System.Dll", "System.Drawing.Dll", "System.Windows.Forms.Dll", "System.Data.Dll", "System.Xml.Dll", "Stimulsoft.Controls.Dll", "Stimulsoft.Base.Dll", "Stimulsoft.Report.Dll"}
        Me.rptManualOTP.ReportAlias = "Report"
        Me.rptManualOTP.ReportGuid = "27d998cce3054b198ced9c7e20537e97"
        Me.rptManualOTP.ReportName = "Report"
        Me.rptManualOTP.ReportSource = Nothing
        Me.rptManualOTP.ReportUnit = Stimulsoft.Report.StiReportUnitType.Inches
        Me.rptManualOTP.ScriptLanguage = Stimulsoft.Report.StiReportLanguageType.VB
        Me.rptManualOTP.UseProgressInThread = False
        '
        'frmInCardVerifyMember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 385)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInCardVerifyMember"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmInCardVerifyMember"
        Me.TopMost = True
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBottom.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.txtOTP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobileNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlBottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRegisterNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel3 As Panel
    Friend WithEvents txtMobileNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOTP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnResend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmrOTPCountdown As Timer
    Friend WithEvents lblResendCountdown As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnManualOTP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rptManualOTP As Stimulsoft.Report.StiReport
End Class
