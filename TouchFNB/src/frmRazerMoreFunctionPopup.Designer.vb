<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRazerMoreFunctionPopup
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
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRegenerateLink = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteLink = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditLink = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonStyleController
        '
        Me.ButtonStyleController.Appearance.BackColor = System.Drawing.Color.Gray
        Me.ButtonStyleController.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStyleController.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.Appearance.Options.UseBackColor = True
        Me.ButtonStyleController.Appearance.Options.UseFont = True
        Me.ButtonStyleController.Appearance.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonStyleController.AppearanceDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseFont = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonStyleController.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceFocused.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseFont = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseForeColor = True
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.AppearanceDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.AppearanceDisabled.Options.UseBackColor = True
        Me.SimpleButton1.AppearanceDisabled.Options.UseFont = True
        Me.SimpleButton1.AppearanceDisabled.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton1.Location = New System.Drawing.Point(50, 252)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(222, 89)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Collected"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 6)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(239, 29)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Payment Link Function"
        '
        'btnRegenerateLink
        '
        Me.btnRegenerateLink.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnRegenerateLink.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnRegenerateLink.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRegenerateLink.Appearance.Options.UseBackColor = True
        Me.btnRegenerateLink.Appearance.Options.UseFont = True
        Me.btnRegenerateLink.Appearance.Options.UseForeColor = True
        Me.btnRegenerateLink.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnRegenerateLink.AppearanceDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnRegenerateLink.AppearanceDisabled.Options.UseBackColor = True
        Me.btnRegenerateLink.AppearanceDisabled.Options.UseFont = True
        Me.btnRegenerateLink.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRegenerateLink.Location = New System.Drawing.Point(7, 42)
        Me.btnRegenerateLink.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRegenerateLink.Name = "btnRegenerateLink"
        Me.btnRegenerateLink.Size = New System.Drawing.Size(296, 110)
        Me.btnRegenerateLink.TabIndex = 11
        Me.btnRegenerateLink.Text = "Regenerate Link"
        '
        'btnDeleteLink
        '
        Me.btnDeleteLink.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnDeleteLink.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnDeleteLink.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDeleteLink.Appearance.Options.UseBackColor = True
        Me.btnDeleteLink.Appearance.Options.UseFont = True
        Me.btnDeleteLink.Appearance.Options.UseForeColor = True
        Me.btnDeleteLink.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnDeleteLink.AppearanceDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnDeleteLink.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnDeleteLink.AppearanceDisabled.Options.UseBackColor = True
        Me.btnDeleteLink.AppearanceDisabled.Options.UseFont = True
        Me.btnDeleteLink.AppearanceDisabled.Options.UseForeColor = True
        Me.btnDeleteLink.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDeleteLink.Location = New System.Drawing.Point(7, 275)
        Me.btnDeleteLink.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDeleteLink.Name = "btnDeleteLink"
        Me.btnDeleteLink.Size = New System.Drawing.Size(296, 110)
        Me.btnDeleteLink.TabIndex = 12
        Me.btnDeleteLink.Text = "Delete Link"
        '
        'btnEditLink
        '
        Me.btnEditLink.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnEditLink.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnEditLink.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnEditLink.Appearance.Options.UseBackColor = True
        Me.btnEditLink.Appearance.Options.UseFont = True
        Me.btnEditLink.Appearance.Options.UseForeColor = True
        Me.btnEditLink.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnEditLink.AppearanceDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnEditLink.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnEditLink.AppearanceDisabled.Options.UseBackColor = True
        Me.btnEditLink.AppearanceDisabled.Options.UseFont = True
        Me.btnEditLink.AppearanceDisabled.Options.UseForeColor = True
        Me.btnEditLink.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEditLink.Location = New System.Drawing.Point(7, 160)
        Me.btnEditLink.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEditLink.Name = "btnEditLink"
        Me.btnEditLink.Size = New System.Drawing.Size(296, 110)
        Me.btnEditLink.TabIndex = 14
        Me.btnEditLink.Text = "Edit Link"
        '
        'btnBack
        '
        Me.btnBack.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.btnBack.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnBack.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBack.Appearance.Options.UseBackColor = True
        Me.btnBack.Appearance.Options.UseFont = True
        Me.btnBack.Appearance.Options.UseForeColor = True
        Me.btnBack.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnBack.Location = New System.Drawing.Point(7, 393)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(296, 49)
        Me.btnBack.TabIndex = 16
        Me.btnBack.Text = "Back"
        '
        'PanelControl1
        '
        Me.PanelControl1.AllowTouchScroll = True
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.AutoSize = True
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnBack)
        Me.PanelControl1.Controls.Add(Me.btnRegenerateLink)
        Me.PanelControl1.Controls.Add(Me.btnDeleteLink)
        Me.PanelControl1.Controls.Add(Me.btnEditLink)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(311, 450)
        Me.PanelControl1.TabIndex = 17
        '
        'frmRazerMoreFunctionPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(313, 452)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmRazerMoreFunctionPopup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOnlineOrderPopup"
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRegenerateLink As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDeleteLink As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditLink As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
