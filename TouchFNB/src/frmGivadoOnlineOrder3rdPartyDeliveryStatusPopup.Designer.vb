<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGivadoOnlineOrder3rdPartyDeliveryStatusPopup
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
        Me.btnProcessing = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReadyToShip = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelOrder = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCompleted = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShippedOut = New DevExpress.XtraEditors.SimpleButton()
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
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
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
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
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
        Me.btnProcessing.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnProcessing.Location = New System.Drawing.Point(5, 34)
        Me.btnProcessing.Name = "btnProcessing"
        Me.btnProcessing.Size = New System.Drawing.Size(222, 89)
        Me.btnProcessing.TabIndex = 11
        Me.btnProcessing.Text = "Processing"
        '
        'btnReadyToShip
        '
        Me.btnReadyToShip.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnReadyToShip.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnReadyToShip.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnReadyToShip.Appearance.Options.UseBackColor = True
        Me.btnReadyToShip.Appearance.Options.UseFont = True
        Me.btnReadyToShip.Appearance.Options.UseForeColor = True
        Me.btnReadyToShip.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnReadyToShip.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnReadyToShip.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnReadyToShip.AppearanceDisabled.Options.UseBackColor = True
        Me.btnReadyToShip.AppearanceDisabled.Options.UseFont = True
        Me.btnReadyToShip.AppearanceDisabled.Options.UseForeColor = True
        Me.btnReadyToShip.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnReadyToShip.Location = New System.Drawing.Point(5, 129)
        Me.btnReadyToShip.Name = "btnReadyToShip"
        Me.btnReadyToShip.Size = New System.Drawing.Size(222, 89)
        Me.btnReadyToShip.TabIndex = 12
        Me.btnReadyToShip.Text = "Ready To Ship"
        '
        'btnCancelOrder
        '
        Me.btnCancelOrder.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnCancelOrder.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelOrder.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelOrder.Appearance.Options.UseBackColor = True
        Me.btnCancelOrder.Appearance.Options.UseFont = True
        Me.btnCancelOrder.Appearance.Options.UseForeColor = True
        Me.btnCancelOrder.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnCancelOrder.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelOrder.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnCancelOrder.AppearanceDisabled.Options.UseBackColor = True
        Me.btnCancelOrder.AppearanceDisabled.Options.UseFont = True
        Me.btnCancelOrder.AppearanceDisabled.Options.UseForeColor = True
        Me.btnCancelOrder.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCancelOrder.Location = New System.Drawing.Point(5, 415)
        Me.btnCancelOrder.Name = "btnCancelOrder"
        Me.btnCancelOrder.Size = New System.Drawing.Size(222, 89)
        Me.btnCancelOrder.TabIndex = 14
        Me.btnCancelOrder.Text = "Cancel Order"
        '
        'btnBack
        '
        Me.btnBack.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.btnBack.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnBack.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnBack.Appearance.Options.UseBackColor = True
        Me.btnBack.Appearance.Options.UseFont = True
        Me.btnBack.Appearance.Options.UseForeColor = True
        Me.btnBack.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnBack.Location = New System.Drawing.Point(5, 510)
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
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl1.Controls.Add(Me.btnCompleted)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnBack)
        Me.PanelControl1.Controls.Add(Me.btnProcessing)
        Me.PanelControl1.Controls.Add(Me.btnReadyToShip)
        Me.PanelControl1.Controls.Add(Me.btnCancelOrder)
        Me.PanelControl1.Controls.Add(Me.btnShippedOut)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(234, 557)
        Me.PanelControl1.TabIndex = 17
        '
        'btnCompleted
        '
        Me.btnCompleted.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnCompleted.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCompleted.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCompleted.Appearance.Options.UseBackColor = True
        Me.btnCompleted.Appearance.Options.UseFont = True
        Me.btnCompleted.Appearance.Options.UseForeColor = True
        Me.btnCompleted.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnCompleted.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCompleted.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnCompleted.AppearanceDisabled.Options.UseBackColor = True
        Me.btnCompleted.AppearanceDisabled.Options.UseFont = True
        Me.btnCompleted.AppearanceDisabled.Options.UseForeColor = True
        Me.btnCompleted.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCompleted.Location = New System.Drawing.Point(5, 319)
        Me.btnCompleted.Name = "btnCompleted"
        Me.btnCompleted.Size = New System.Drawing.Size(222, 89)
        Me.btnCompleted.TabIndex = 18
        Me.btnCompleted.Text = "Completed"
        '
        'btnShippedOut
        '
        Me.btnShippedOut.Appearance.BackColor = System.Drawing.Color.DarkOrange
        Me.btnShippedOut.Appearance.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnShippedOut.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnShippedOut.Appearance.Options.UseBackColor = True
        Me.btnShippedOut.Appearance.Options.UseFont = True
        Me.btnShippedOut.Appearance.Options.UseForeColor = True
        Me.btnShippedOut.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnShippedOut.AppearanceDisabled.Font = New System.Drawing.Font("Arial Unicode MS", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnShippedOut.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnShippedOut.AppearanceDisabled.Options.UseBackColor = True
        Me.btnShippedOut.AppearanceDisabled.Options.UseFont = True
        Me.btnShippedOut.AppearanceDisabled.Options.UseForeColor = True
        Me.btnShippedOut.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnShippedOut.Location = New System.Drawing.Point(5, 224)
        Me.btnShippedOut.Name = "btnShippedOut"
        Me.btnShippedOut.Size = New System.Drawing.Size(222, 89)
        Me.btnShippedOut.TabIndex = 17
        Me.btnShippedOut.Text = "Shipped Out"
        '
        'frmGivadoOnlineOrder3rdPartyDeliveryStatusPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(235, 562)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGivadoOnlineOrder3rdPartyDeliveryStatusPopup"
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
    Friend WithEvents btnReadyToShip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnShippedOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCompleted As DevExpress.XtraEditors.SimpleButton
End Class
