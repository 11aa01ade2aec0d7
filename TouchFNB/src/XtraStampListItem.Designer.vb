<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraStampListItem
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.picStamp = New DevExpress.XtraEditors.PictureEdit()
        Me.pbProgress = New DevExpress.XtraEditors.SeparatorControl()
        Me.pbBase = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStampConversionRate = New DevExpress.XtraEditors.LabelControl()
        Me.lblStampBalance = New DevExpress.XtraEditors.LabelControl()
        Me.lblStampName = New DevExpress.XtraEditors.LabelControl()
        Me.pnlGift = New DevExpress.XtraEditors.PanelControl()
        Me.lblNewGiftBalance = New DevExpress.XtraEditors.LabelControl()
        Me.lblGiftText = New DevExpress.XtraEditors.LabelControl()
        Me.htmlDesc = New DevExpress.XtraEditors.HtmlContentControl()
        CType(Me.picStamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlGift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGift.SuspendLayout()
        CType(Me.htmlDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picStamp
        '
        Me.picStamp.Dock = System.Windows.Forms.DockStyle.Top
        Me.picStamp.Location = New System.Drawing.Point(0, 0)
        Me.picStamp.Name = "picStamp"
        Me.picStamp.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picStamp.Size = New System.Drawing.Size(250, 154)
        Me.picStamp.TabIndex = 4
        '
        'pbProgress
        '
        Me.pbProgress.BackColor = System.Drawing.Color.Transparent
        Me.pbProgress.LineColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pbProgress.LineThickness = 5
        Me.pbProgress.Location = New System.Drawing.Point(11, 229)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Padding = New System.Windows.Forms.Padding(0)
        Me.pbProgress.Size = New System.Drawing.Size(135, 23)
        Me.pbProgress.TabIndex = 6
        '
        'pbBase
        '
        Me.pbBase.LineColor = System.Drawing.Color.FromArgb(CType(CType(202, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.pbBase.LineThickness = 5
        Me.pbBase.Location = New System.Drawing.Point(11, 229)
        Me.pbBase.Name = "pbBase"
        Me.pbBase.Padding = New System.Windows.Forms.Padding(0)
        Me.pbBase.Size = New System.Drawing.Size(172, 23)
        Me.pbBase.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(211, 234)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "/"
        '
        'lblStampConversionRate
        '
        Me.lblStampConversionRate.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStampConversionRate.Appearance.Options.UseFont = True
        Me.lblStampConversionRate.Location = New System.Drawing.Point(219, 234)
        Me.lblStampConversionRate.Name = "lblStampConversionRate"
        Me.lblStampConversionRate.Size = New System.Drawing.Size(12, 14)
        Me.lblStampConversionRate.TabIndex = 3
        Me.lblStampConversionRate.Text = "10"
        '
        'lblStampBalance
        '
        Me.lblStampBalance.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStampBalance.Appearance.Options.UseFont = True
        Me.lblStampBalance.Location = New System.Drawing.Point(193, 234)
        Me.lblStampBalance.Name = "lblStampBalance"
        Me.lblStampBalance.Size = New System.Drawing.Size(6, 14)
        Me.lblStampBalance.TabIndex = 2
        Me.lblStampBalance.Text = "1"
        '
        'lblStampName
        '
        Me.lblStampName.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStampName.Appearance.Options.UseFont = True
        Me.lblStampName.Location = New System.Drawing.Point(12, 162)
        Me.lblStampName.Name = "lblStampName"
        Me.lblStampName.Size = New System.Drawing.Size(89, 16)
        Me.lblStampName.TabIndex = 0
        Me.lblStampName.Text = "LabelControl1"
        '
        'pnlGift
        '
        Me.pnlGift.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.pnlGift.Appearance.Options.UseBackColor = True
        Me.pnlGift.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlGift.Controls.Add(Me.lblNewGiftBalance)
        Me.pnlGift.Controls.Add(Me.lblGiftText)
        Me.pnlGift.Location = New System.Drawing.Point(139, 3)
        Me.pnlGift.Name = "pnlGift"
        Me.pnlGift.Size = New System.Drawing.Size(108, 27)
        Me.pnlGift.TabIndex = 5
        '
        'lblNewGiftBalance
        '
        Me.lblNewGiftBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewGiftBalance.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblNewGiftBalance.Appearance.Options.UseFont = True
        Me.lblNewGiftBalance.Appearance.Options.UseForeColor = True
        Me.lblNewGiftBalance.Location = New System.Drawing.Point(9, 5)
        Me.lblNewGiftBalance.Name = "lblNewGiftBalance"
        Me.lblNewGiftBalance.Size = New System.Drawing.Size(24, 16)
        Me.lblNewGiftBalance.TabIndex = 1
        Me.lblNewGiftBalance.Text = "133"
        '
        'lblGiftText
        '
        Me.lblGiftText.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGiftText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblGiftText.Appearance.Options.UseForeColor = True
        Me.lblGiftText.Location = New System.Drawing.Point(47, 7)
        Me.lblGiftText.Name = "lblGiftText"
        Me.lblGiftText.Size = New System.Drawing.Size(57, 13)
        Me.lblGiftText.TabIndex = 0
        Me.lblGiftText.Text = "Gift Balance"
        '
        'htmlDesc
        '
        Me.htmlDesc.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.htmlDesc.Appearance.Options.UseFont = True
        Me.htmlDesc.Cursor = System.Windows.Forms.Cursors.Default
        Me.htmlDesc.HtmlTemplate.Template = "<h2>Html text</h2>"
        Me.htmlDesc.Location = New System.Drawing.Point(12, 183)
        Me.htmlDesc.Name = "htmlDesc"
        Me.htmlDesc.Size = New System.Drawing.Size(231, 45)
        Me.htmlDesc.TabIndex = 7
        '
        'XtraStampListItem
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.htmlDesc)
        Me.Controls.Add(Me.pbProgress)
        Me.Controls.Add(Me.pbBase)
        Me.Controls.Add(Me.pnlGift)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.picStamp)
        Me.Controls.Add(Me.lblStampConversionRate)
        Me.Controls.Add(Me.lblStampName)
        Me.Controls.Add(Me.lblStampBalance)
        Me.Name = "XtraStampListItem"
        Me.Size = New System.Drawing.Size(250, 256)
        CType(Me.picStamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlGift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGift.ResumeLayout(False)
        Me.pnlGift.PerformLayout()
        CType(Me.htmlDesc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents picStamp As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pbProgress As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents pbBase As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStampConversionRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStampBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStampName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlGift As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblNewGiftBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGiftText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents htmlDesc As DevExpress.XtraEditors.HtmlContentControl

End Class
