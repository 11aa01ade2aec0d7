<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPopupLalamoveOrderDeliveryOption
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
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.PCMain = New DevExpress.XtraEditors.PanelControl()
        Me.btn_PlaceDeliveryOrder = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl_Main = New DevExpress.XtraLayout.LayoutControl()
        Me.lbl_DeliveryCost = New DevExpress.XtraEditors.LabelControl()
        Me.cbe_FleetOption = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chk_POD = New DevExpress.XtraEditors.CheckEdit()
        Me.chk_SMS = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCI_SMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_FleetType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCMain.SuspendLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl_Main.SuspendLayout()
        CType(Me.cbe_FleetOption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_POD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_SMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_SMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_FleetType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(7, 6)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(158, 27)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Select Options"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCancel.Location = New System.Drawing.Point(29, 521)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(296, 49)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'PCMain
        '
        Me.PCMain.AllowTouchScroll = True
        Me.PCMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PCMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PCMain.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PCMain.Controls.Add(Me.btn_PlaceDeliveryOrder)
        Me.PCMain.Controls.Add(Me.LayoutControl_Main)
        Me.PCMain.Controls.Add(Me.LabelControl1)
        Me.PCMain.Controls.Add(Me.btnCancel)
        Me.PCMain.Location = New System.Drawing.Point(0, 0)
        Me.PCMain.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PCMain.Name = "PCMain"
        Me.PCMain.Size = New System.Drawing.Size(373, 603)
        Me.PCMain.TabIndex = 17
        '
        'btn_PlaceDeliveryOrder
        '
        Me.btn_PlaceDeliveryOrder.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btn_PlaceDeliveryOrder.Appearance.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btn_PlaceDeliveryOrder.Appearance.ForeColor = System.Drawing.Color.White
        Me.btn_PlaceDeliveryOrder.Appearance.Options.UseBackColor = True
        Me.btn_PlaceDeliveryOrder.Appearance.Options.UseFont = True
        Me.btn_PlaceDeliveryOrder.Appearance.Options.UseForeColor = True
        Me.btn_PlaceDeliveryOrder.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btn_PlaceDeliveryOrder.Location = New System.Drawing.Point(29, 448)
        Me.btn_PlaceDeliveryOrder.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btn_PlaceDeliveryOrder.Name = "btn_PlaceDeliveryOrder"
        Me.btn_PlaceDeliveryOrder.Size = New System.Drawing.Size(296, 49)
        Me.btn_PlaceDeliveryOrder.TabIndex = 18
        Me.btn_PlaceDeliveryOrder.Text = "Place Delivery Order"
        '
        'LayoutControl_Main
        '
        Me.LayoutControl_Main.AutoScroll = False
        Me.LayoutControl_Main.Controls.Add(Me.lbl_DeliveryCost)
        Me.LayoutControl_Main.Controls.Add(Me.cbe_FleetOption)
        Me.LayoutControl_Main.Controls.Add(Me.chk_POD)
        Me.LayoutControl_Main.Controls.Add(Me.chk_SMS)
        Me.LayoutControl_Main.Location = New System.Drawing.Point(7, 42)
        Me.LayoutControl_Main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LayoutControl_Main.Name = "LayoutControl_Main"
        Me.LayoutControl_Main.Root = Me.LayoutControlGroup1
        Me.LayoutControl_Main.Size = New System.Drawing.Size(347, 401)
        Me.LayoutControl_Main.TabIndex = 17
        Me.LayoutControl_Main.Text = "LayoutControl1"
        '
        'lbl_DeliveryCost
        '
        Me.lbl_DeliveryCost.Appearance.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_DeliveryCost.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DeliveryCost.Appearance.Options.UseFont = True
        Me.lbl_DeliveryCost.Appearance.Options.UseForeColor = True
        Me.lbl_DeliveryCost.Appearance.Options.UseTextOptions = True
        Me.lbl_DeliveryCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl_DeliveryCost.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl_DeliveryCost.Location = New System.Drawing.Point(22, 341)
        Me.lbl_DeliveryCost.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lbl_DeliveryCost.Name = "lbl_DeliveryCost"
        Me.lbl_DeliveryCost.Size = New System.Drawing.Size(303, 38)
        Me.lbl_DeliveryCost.StyleController = Me.LayoutControl_Main
        Me.lbl_DeliveryCost.TabIndex = 7
        Me.lbl_DeliveryCost.Text = "{0}"
        '
        'cbe_FleetOption
        '
        Me.cbe_FleetOption.EditValue = "All Driver"
        Me.cbe_FleetOption.Location = New System.Drawing.Point(16, 135)
        Me.cbe_FleetOption.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbe_FleetOption.Name = "cbe_FleetOption"
        Me.cbe_FleetOption.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbe_FleetOption.Properties.Appearance.Options.UseFont = True
        Me.cbe_FleetOption.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbe_FleetOption.Properties.Items.AddRange(New Object() {"All Driver", "Favourite Driver First", "Favourite Driver Only"})
        Me.cbe_FleetOption.Size = New System.Drawing.Size(315, 30)
        Me.cbe_FleetOption.StyleController = Me.LayoutControl_Main
        Me.cbe_FleetOption.TabIndex = 6
        '
        'chk_POD
        '
        Me.chk_POD.EditValue = True
        Me.chk_POD.Location = New System.Drawing.Point(16, 75)
        Me.chk_POD.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chk_POD.Name = "chk_POD"
        Me.chk_POD.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_POD.Properties.Appearance.Options.UseFont = True
        Me.chk_POD.Properties.Appearance.Options.UseTextOptions = True
        Me.chk_POD.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chk_POD.Properties.Caption = "Proof Of Delivery"
        Me.chk_POD.Size = New System.Drawing.Size(315, 30)
        Me.chk_POD.StyleController = Me.LayoutControl_Main
        Me.chk_POD.TabIndex = 5
        '
        'chk_SMS
        '
        Me.chk_SMS.Location = New System.Drawing.Point(16, 25)
        Me.chk_SMS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.chk_SMS.Name = "chk_SMS"
        Me.chk_SMS.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_SMS.Properties.Appearance.Options.UseFont = True
        Me.chk_SMS.Properties.Appearance.Options.UseTextOptions = True
        Me.chk_SMS.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.chk_SMS.Properties.Caption = "SMS to last recipient"
        Me.chk_SMS.Size = New System.Drawing.Size(315, 30)
        Me.chk_SMS.StyleController = Me.LayoutControl_Main
        Me.chk_SMS.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCI_SMS, Me.LayoutControlItem2, Me.LCI_FleetType, Me.LayoutControlItem3, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(347, 401)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCI_SMS
        '
        Me.LCI_SMS.Control = Me.chk_SMS
        Me.LCI_SMS.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_SMS.FillControlToClientArea = False
        Me.LCI_SMS.Location = New System.Drawing.Point(0, 0)
        Me.LCI_SMS.MinSize = New System.Drawing.Size(200, 32)
        Me.LCI_SMS.Name = "LCI_SMS"
        Me.LCI_SMS.Size = New System.Drawing.Size(321, 56)
        Me.LCI_SMS.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_SMS.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_SMS.TextVisible = False
        Me.LCI_SMS.TrimClientAreaToControl = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.chk_POD
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutControlItem2.FillControlToClientArea = False
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(197, 38)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(321, 45)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        Me.LayoutControlItem2.TrimClientAreaToControl = False
        '
        'LCI_FleetType
        '
        Me.LCI_FleetType.Control = Me.cbe_FleetOption
        Me.LCI_FleetType.Location = New System.Drawing.Point(0, 101)
        Me.LCI_FleetType.MinSize = New System.Drawing.Size(132, 55)
        Me.LCI_FleetType.Name = "LCI_FleetType"
        Me.LCI_FleetType.Size = New System.Drawing.Size(321, 56)
        Me.LCI_FleetType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_FleetType.Text = "Select Driver Priority :"
        Me.LCI_FleetType.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCI_FleetType.TextSize = New System.Drawing.Size(126, 16)
        Me.LCI_FleetType.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.Control = Me.lbl_DeliveryCost
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 296)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Padding = New DevExpress.XtraLayout.Utils.Padding(9, 9, 10, 10)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(321, 81)
        Me.LayoutControlItem3.Text = "Delivery Cost:"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(126, 19)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 157)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(105, 26)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(321, 139)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'frmPopupLalamoveOrderDeliveryOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(373, 603)
        Me.Controls.Add(Me.PCMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmPopupLalamoveOrderDeliveryOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOnlineOrderPopup"
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCMain.ResumeLayout(False)
        Me.PCMain.PerformLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl_Main.ResumeLayout(False)
        CType(Me.cbe_FleetOption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_POD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_SMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_SMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_FleetType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PCMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl_Main As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents cbe_FleetOption As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chk_POD As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk_SMS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCI_SMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCI_FleetType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbl_DeliveryCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_PlaceDeliveryOrder As DevExpress.XtraEditors.SimpleButton
End Class
