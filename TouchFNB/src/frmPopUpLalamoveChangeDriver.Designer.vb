<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPopUpLalamoveChangeDriver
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
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.PCMain = New DevExpress.XtraEditors.PanelControl()
        Me.btnChangeDriver = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl_Main = New DevExpress.XtraLayout.LayoutControl()
        Me.cbe_ChangeDriverReason = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txt_DriverID = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCI_DriverName1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_ChangeDriverReason = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCMain.SuspendLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl_Main.SuspendLayout()
        CType(Me.cbe_ChangeDriverReason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DriverID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_ChangeDriverReason, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(155, 27)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Change Driver"
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(36, Byte), Integer))
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnClose.Location = New System.Drawing.Point(295, 211)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(181, 49)
        Me.btnClose.TabIndex = 16
        Me.btnClose.Text = "Close"
        '
        'PCMain
        '
        Me.PCMain.AllowTouchScroll = True
        Me.PCMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PCMain.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PCMain.Controls.Add(Me.btnChangeDriver)
        Me.PCMain.Controls.Add(Me.LayoutControl_Main)
        Me.PCMain.Controls.Add(Me.LabelControl1)
        Me.PCMain.Controls.Add(Me.btnClose)
        Me.PCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCMain.Location = New System.Drawing.Point(0, 0)
        Me.PCMain.Margin = New System.Windows.Forms.Padding(4)
        Me.PCMain.Name = "PCMain"
        Me.PCMain.Size = New System.Drawing.Size(544, 289)
        Me.PCMain.TabIndex = 17
        '
        'btnChangeDriver
        '
        Me.btnChangeDriver.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnChangeDriver.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnChangeDriver.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnChangeDriver.Appearance.Options.UseBackColor = True
        Me.btnChangeDriver.Appearance.Options.UseFont = True
        Me.btnChangeDriver.Appearance.Options.UseForeColor = True
        Me.btnChangeDriver.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnChangeDriver.Location = New System.Drawing.Point(50, 211)
        Me.btnChangeDriver.Margin = New System.Windows.Forms.Padding(4)
        Me.btnChangeDriver.Name = "btnChangeDriver"
        Me.btnChangeDriver.Size = New System.Drawing.Size(181, 49)
        Me.btnChangeDriver.TabIndex = 21
        Me.btnChangeDriver.Text = "Change"
        '
        'LayoutControl_Main
        '
        Me.LayoutControl_Main.AutoScroll = False
        Me.LayoutControl_Main.Controls.Add(Me.cbe_ChangeDriverReason)
        Me.LayoutControl_Main.Controls.Add(Me.txt_DriverID)
        Me.LayoutControl_Main.Location = New System.Drawing.Point(7, 42)
        Me.LayoutControl_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.LayoutControl_Main.Name = "LayoutControl_Main"
        Me.LayoutControl_Main.Root = Me.LayoutControlGroup1
        Me.LayoutControl_Main.Size = New System.Drawing.Size(517, 152)
        Me.LayoutControl_Main.TabIndex = 17
        Me.LayoutControl_Main.Text = "LayoutControl1"
        '
        'cbe_ChangeDriverReason
        '
        Me.cbe_ChangeDriverReason.Location = New System.Drawing.Point(12, 85)
        Me.cbe_ChangeDriverReason.Name = "cbe_ChangeDriverReason"
        Me.cbe_ChangeDriverReason.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cbe_ChangeDriverReason.Properties.Appearance.Options.UseFont = True
        Me.cbe_ChangeDriverReason.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbe_ChangeDriverReason.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbe_ChangeDriverReason.Properties.AppearanceItemHighlight.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.cbe_ChangeDriverReason.Properties.AppearanceItemHighlight.Options.UseFont = True
        Me.cbe_ChangeDriverReason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbe_ChangeDriverReason.Properties.DropDownRows = 4
        Me.cbe_ChangeDriverReason.Size = New System.Drawing.Size(493, 40)
        Me.cbe_ChangeDriverReason.StyleController = Me.LayoutControl_Main
        Me.cbe_ChangeDriverReason.TabIndex = 12
        '
        'txt_DriverID
        '
        Me.txt_DriverID.Location = New System.Drawing.Point(240, 16)
        Me.txt_DriverID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_DriverID.Name = "txt_DriverID"
        Me.txt_DriverID.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DriverID.Properties.Appearance.Options.UseFont = True
        Me.txt_DriverID.Properties.ReadOnly = True
        Me.txt_DriverID.Size = New System.Drawing.Size(264, 30)
        Me.txt_DriverID.StyleController = Me.LayoutControl_Main
        Me.txt_DriverID.TabIndex = 8
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCI_DriverName1, Me.LCI_ChangeDriverReason})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(517, 152)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LCI_DriverName1
        '
        Me.LCI_DriverName1.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_DriverName1.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_DriverName1.Control = Me.txt_DriverID
        Me.LCI_DriverName1.CustomizationFormText = "Driver Name:"
        Me.LCI_DriverName1.Location = New System.Drawing.Point(0, 0)
        Me.LCI_DriverName1.Name = "LCI_DriverName1"
        Me.LCI_DriverName1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 6, 6)
        Me.LCI_DriverName1.Size = New System.Drawing.Size(497, 42)
        Me.LCI_DriverName1.Text = "Driver ID:"
        Me.LCI_DriverName1.TextSize = New System.Drawing.Size(215, 23)
        '
        'LCI_ChangeDriverReason
        '
        Me.LCI_ChangeDriverReason.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.LCI_ChangeDriverReason.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_ChangeDriverReason.Control = Me.cbe_ChangeDriverReason
        Me.LCI_ChangeDriverReason.Location = New System.Drawing.Point(0, 42)
        Me.LCI_ChangeDriverReason.Name = "LCI_ChangeDriverReason"
        Me.LCI_ChangeDriverReason.Size = New System.Drawing.Size(497, 90)
        Me.LCI_ChangeDriverReason.Text = "Change driver reason"
        Me.LCI_ChangeDriverReason.TextLocation = DevExpress.Utils.Locations.Top
        Me.LCI_ChangeDriverReason.TextSize = New System.Drawing.Size(215, 28)
        '
        'frmPopUpLalamoveChangeDriver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(544, 289)
        Me.Controls.Add(Me.PCMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPopUpLalamoveChangeDriver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOnlineOrderPopup"
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCMain.ResumeLayout(False)
        Me.PCMain.PerformLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl_Main.ResumeLayout(False)
        CType(Me.cbe_ChangeDriverReason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DriverID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_ChangeDriverReason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PCMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl_Main As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txt_DriverID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_DriverName1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnChangeDriver As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbe_ChangeDriverReason As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LCI_ChangeDriverReason As DevExpress.XtraLayout.LayoutControlItem
End Class
