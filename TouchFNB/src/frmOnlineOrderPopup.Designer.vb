<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOnlineOrderPopup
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnProcessing = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReadyCollect = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCollected = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNotCollect = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRejected = New DevExpress.XtraEditors.SimpleButton()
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
        Me.ButtonStyleController.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStyleController.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.Appearance.Options.UseBackColor = True
        Me.ButtonStyleController.Appearance.Options.UseFont = True
        Me.ButtonStyleController.Appearance.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonStyleController.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseFont = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonStyleController.AppearanceFocused.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceFocused.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseFont = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseForeColor = True
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.AppearanceDisabled.Options.UseBackColor = True
        Me.SimpleButton1.AppearanceDisabled.Options.UseFont = True
        Me.SimpleButton1.AppearanceDisabled.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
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
        Me.LabelControl1.Location = New System.Drawing.Point(5, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(108, 23)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Select Status"
        '
        'btnProcessing
        '
        Me.btnProcessing.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnProcessing.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnProcessing.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnProcessing.Appearance.Options.UseBackColor = True
        Me.btnProcessing.Appearance.Options.UseFont = True
        Me.btnProcessing.Appearance.Options.UseForeColor = True
        Me.btnProcessing.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnProcessing.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnProcessing.AppearanceDisabled.Options.UseBackColor = True
        Me.btnProcessing.AppearanceDisabled.Options.UseFont = True
        Me.btnProcessing.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnProcessing.Location = New System.Drawing.Point(5, 34)
        Me.btnProcessing.Name = "btnProcessing"
        Me.btnProcessing.Size = New System.Drawing.Size(222, 89)
        Me.btnProcessing.TabIndex = 11
        Me.btnProcessing.Text = "Processing"
        '
        'btnReadyCollect
        '
        Me.btnReadyCollect.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnReadyCollect.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnReadyCollect.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnReadyCollect.Appearance.Options.UseBackColor = True
        Me.btnReadyCollect.Appearance.Options.UseFont = True
        Me.btnReadyCollect.Appearance.Options.UseForeColor = True
        Me.btnReadyCollect.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnReadyCollect.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnReadyCollect.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnReadyCollect.AppearanceDisabled.Options.UseBackColor = True
        Me.btnReadyCollect.AppearanceDisabled.Options.UseFont = True
        Me.btnReadyCollect.AppearanceDisabled.Options.UseForeColor = True
        Me.btnReadyCollect.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnReadyCollect.Location = New System.Drawing.Point(5, 129)
        Me.btnReadyCollect.Name = "btnReadyCollect"
        Me.btnReadyCollect.Size = New System.Drawing.Size(222, 89)
        Me.btnReadyCollect.TabIndex = 12
        Me.btnReadyCollect.Text = "Ready To Collect"
        '
        'btnCollected
        '
        Me.btnCollected.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnCollected.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCollected.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCollected.Appearance.Options.UseBackColor = True
        Me.btnCollected.Appearance.Options.UseFont = True
        Me.btnCollected.Appearance.Options.UseForeColor = True
        Me.btnCollected.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnCollected.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCollected.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnCollected.AppearanceDisabled.Options.UseBackColor = True
        Me.btnCollected.AppearanceDisabled.Options.UseFont = True
        Me.btnCollected.AppearanceDisabled.Options.UseForeColor = True
        Me.btnCollected.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCollected.AppearanceHovered.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCollected.AppearanceHovered.Options.UseBackColor = True
        Me.btnCollected.AppearancePressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCollected.AppearancePressed.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCollected.AppearancePressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCollected.AppearancePressed.Options.UseBackColor = True
        Me.btnCollected.AppearancePressed.Options.UseBorderColor = True
        Me.btnCollected.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnCollected.Location = New System.Drawing.Point(5, 224)
        Me.btnCollected.Name = "btnCollected"
        Me.btnCollected.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnCollected.Size = New System.Drawing.Size(222, 89)
        Me.btnCollected.TabIndex = 13
        Me.btnCollected.Text = "Collected"
        '
        'btnNotCollect
        '
        Me.btnNotCollect.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnNotCollect.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnNotCollect.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnNotCollect.Appearance.Options.UseBackColor = True
        Me.btnNotCollect.Appearance.Options.UseFont = True
        Me.btnNotCollect.Appearance.Options.UseForeColor = True
        Me.btnNotCollect.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnNotCollect.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnNotCollect.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnNotCollect.AppearanceDisabled.Options.UseBackColor = True
        Me.btnNotCollect.AppearanceDisabled.Options.UseFont = True
        Me.btnNotCollect.AppearanceDisabled.Options.UseForeColor = True
        Me.btnNotCollect.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnNotCollect.Location = New System.Drawing.Point(5, 319)
        Me.btnNotCollect.Name = "btnNotCollect"
        Me.btnNotCollect.Size = New System.Drawing.Size(222, 89)
        Me.btnNotCollect.TabIndex = 14
        Me.btnNotCollect.Text = "Not Collect"
        '
        'btnRejected
        '
        Me.btnRejected.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnRejected.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnRejected.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRejected.Appearance.Options.UseBackColor = True
        Me.btnRejected.Appearance.Options.UseFont = True
        Me.btnRejected.Appearance.Options.UseForeColor = True
        Me.btnRejected.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnRejected.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnRejected.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnRejected.AppearanceDisabled.Options.UseBackColor = True
        Me.btnRejected.AppearanceDisabled.Options.UseFont = True
        Me.btnRejected.AppearanceDisabled.Options.UseForeColor = True
        Me.btnRejected.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnRejected.Location = New System.Drawing.Point(5, 414)
        Me.btnRejected.Name = "btnRejected"
        Me.btnRejected.Size = New System.Drawing.Size(222, 89)
        Me.btnRejected.TabIndex = 15
        Me.btnRejected.Text = "Rejected"
        '
        'btnBack
        '
        Me.btnBack.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.btnBack.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnBack.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBack.Appearance.Options.UseBackColor = True
        Me.btnBack.Appearance.Options.UseFont = True
        Me.btnBack.Appearance.Options.UseForeColor = True
        Me.btnBack.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnBack.Location = New System.Drawing.Point(5, 509)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(222, 40)
        Me.btnBack.TabIndex = 16
        Me.btnBack.Text = "Back"
        '
        'PanelControl1
        '
        Me.PanelControl1.AllowTouchScroll = True
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.AutoSize = True
        Me.PanelControl1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnBack)
        Me.PanelControl1.Controls.Add(Me.btnProcessing)
        Me.PanelControl1.Controls.Add(Me.btnRejected)
        Me.PanelControl1.Controls.Add(Me.btnReadyCollect)
        Me.PanelControl1.Controls.Add(Me.btnNotCollect)
        Me.PanelControl1.Controls.Add(Me.btnCollected)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(234, 556)
        Me.PanelControl1.TabIndex = 17
        '
        'frmOnlineOrderPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(235, 562)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmOnlineOrderPopup"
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
    Friend WithEvents btnProcessing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReadyCollect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCollected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNotCollect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRejected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
End Class
