<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPopUpHomeDeliveryServiceSelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPopUpHomeDeliveryServiceSelection))
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lbl_selectionTitle = New DevExpress.XtraEditors.LabelControl()
        Me.btnHomeDeliveryService = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLalamove = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonStyleController
        '
        Me.ButtonStyleController.Appearance.BackColor = System.Drawing.Color.Gray
        Me.ButtonStyleController.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStyleController.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.Appearance.Options.UseBackColor = True
        Me.ButtonStyleController.Appearance.Options.UseFont = True
        Me.ButtonStyleController.Appearance.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonStyleController.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseFont = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonStyleController.AppearanceFocused.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceFocused.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseFont = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseForeColor = True
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.SimpleButton1.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.SimpleButton1.AppearanceDisabled.Options.UseBackColor = True
        Me.SimpleButton1.AppearanceDisabled.Options.UseFont = True
        Me.SimpleButton1.AppearanceDisabled.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.SimpleButton1.Location = New System.Drawing.Point(50, 252)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(222, 89)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Collected"
        '
        'lbl_selectionTitle
        '
        Me.lbl_selectionTitle.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_selectionTitle.Appearance.ForeColor = System.Drawing.Color.White
        Me.lbl_selectionTitle.Appearance.Options.UseFont = True
        Me.lbl_selectionTitle.Appearance.Options.UseForeColor = True
        Me.lbl_selectionTitle.Location = New System.Drawing.Point(20, 32)
        Me.lbl_selectionTitle.Margin = New System.Windows.Forms.Padding(4)
        Me.lbl_selectionTitle.Name = "lbl_selectionTitle"
        Me.lbl_selectionTitle.Size = New System.Drawing.Size(280, 32)
        Me.lbl_selectionTitle.TabIndex = 2
        Me.lbl_selectionTitle.Text = "Select Delivery Service"
        '
        'btnHomeDeliveryService
        '
        Me.btnHomeDeliveryService.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHomeDeliveryService.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnHomeDeliveryService.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnHomeDeliveryService.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnHomeDeliveryService.Appearance.Options.UseBackColor = True
        Me.btnHomeDeliveryService.Appearance.Options.UseFont = True
        Me.btnHomeDeliveryService.Appearance.Options.UseForeColor = True
        Me.btnHomeDeliveryService.AppearanceDisabled.BackColor = System.Drawing.Color.Transparent
        Me.btnHomeDeliveryService.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnHomeDeliveryService.AppearanceDisabled.Options.UseBackColor = True
        Me.btnHomeDeliveryService.AppearanceDisabled.Options.UseFont = True
        Me.btnHomeDeliveryService.BackgroundImage = CType(resources.GetObject("btnHomeDeliveryService.BackgroundImage"), System.Drawing.Image)
        Me.btnHomeDeliveryService.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnHomeDeliveryService.Location = New System.Drawing.Point(43, 40)
        Me.btnHomeDeliveryService.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHomeDeliveryService.Name = "btnHomeDeliveryService"
        Me.btnHomeDeliveryService.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnHomeDeliveryService.Size = New System.Drawing.Size(232, 121)
        Me.btnHomeDeliveryService.TabIndex = 11
        '
        'btnLalamove
        '
        Me.btnLalamove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLalamove.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLalamove.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnLalamove.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnLalamove.Appearance.Options.UseBackColor = True
        Me.btnLalamove.Appearance.Options.UseFont = True
        Me.btnLalamove.Appearance.Options.UseForeColor = True
        Me.btnLalamove.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnLalamove.AppearanceDisabled.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnLalamove.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnLalamove.AppearanceDisabled.Options.UseBackColor = True
        Me.btnLalamove.AppearanceDisabled.Options.UseFont = True
        Me.btnLalamove.AppearanceDisabled.Options.UseForeColor = True
        Me.btnLalamove.BackgroundImage = CType(resources.GetObject("btnLalamove.BackgroundImage"), System.Drawing.Image)
        Me.btnLalamove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLalamove.Location = New System.Drawing.Point(346, 40)
        Me.btnLalamove.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLalamove.Name = "btnLalamove"
        Me.btnLalamove.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnLalamove.Size = New System.Drawing.Size(228, 121)
        Me.btnLalamove.TabIndex = 12
        '
        'PanelControl1
        '
        Me.PanelControl1.AllowTouchScroll = True
        Me.PanelControl1.Appearance.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.AutoSize = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnHomeDeliveryService)
        Me.PanelControl1.Controls.Add(Me.btnLalamove)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 102)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(631, 230)
        Me.PanelControl1.TabIndex = 17
        '
        'btnBack
        '
        Me.btnBack.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnBack.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnBack.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBack.Appearance.Options.UseBackColor = True
        Me.btnBack.Appearance.Options.UseFont = True
        Me.btnBack.Appearance.Options.UseForeColor = True
        Me.btnBack.Appearance.Options.UseImage = True
        Me.btnBack.BackgroundImage = My.Resources.Resources.iconclose
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBack.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnBack.Location = New System.Drawing.Point(555, 13)
        Me.btnBack.Margin = New System.Windows.Forms.Padding(4)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(66, 72)
        Me.btnBack.TabIndex = 16
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnBack)
        Me.PanelControl2.Controls.Add(Me.lbl_selectionTitle)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(631, 102)
        Me.PanelControl2.TabIndex = 18
        '
        'frmPopUpHomeDeliveryServiceSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(631, 332)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPopUpHomeDeliveryServiceSelection"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPopUpHomeDeliveryServiceSelection"
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbl_selectionTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHomeDeliveryService As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLalamove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
