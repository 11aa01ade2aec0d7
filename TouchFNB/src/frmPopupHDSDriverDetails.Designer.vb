<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPopupHDSDriverDetails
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
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSaveDriver = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl_Main = New DevExpress.XtraLayout.LayoutControl()
        Me.txtDriverID = New DevExpress.XtraEditors.TextEdit()
        Me.txtDriverName = New DevExpress.XtraEditors.TextEdit()
        Me.txtDriverPhoneNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtVehicleNo = New DevExpress.XtraEditors.TextEdit()
        Me.LCG_DriverDetail = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCI_SMS = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_FleetType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_FleetType1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCMain.SuspendLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl_Main.SuspendLayout()
        CType(Me.txtDriverID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDriverName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDriverPhoneNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVehicleNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_DriverDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_SMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_FleetType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_FleetType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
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
        Me.LabelControl1.Location = New System.Drawing.Point(9, 8)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(0, 29)
        Me.LabelControl1.TabIndex = 2
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCancel.Location = New System.Drawing.Point(162, 335)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(370, 61)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'PCMain
        '
        Me.PCMain.AllowTouchScroll = True
        Me.PCMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PCMain.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PCMain.Controls.Add(Me.LabelControl2)
        Me.PCMain.Controls.Add(Me.btnSaveDriver)
        Me.PCMain.Controls.Add(Me.LayoutControl_Main)
        Me.PCMain.Controls.Add(Me.LabelControl1)
        Me.PCMain.Controls.Add(Me.btnCancel)
        Me.PCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCMain.Location = New System.Drawing.Point(0, 0)
        Me.PCMain.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.PCMain.Name = "PCMain"
        Me.PCMain.Size = New System.Drawing.Size(729, 428)
        Me.PCMain.TabIndex = 17
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(19, 19)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(138, 24)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "Driver Details"
        '
        'btnSaveDriver
        '
        Me.btnSaveDriver.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSaveDriver.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSaveDriver.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveDriver.Appearance.Options.UseBackColor = True
        Me.btnSaveDriver.Appearance.Options.UseFont = True
        Me.btnSaveDriver.Appearance.Options.UseForeColor = True
        Me.btnSaveDriver.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSaveDriver.Location = New System.Drawing.Point(162, 264)
        Me.btnSaveDriver.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.btnSaveDriver.Name = "btnSaveDriver"
        Me.btnSaveDriver.Size = New System.Drawing.Size(370, 61)
        Me.btnSaveDriver.TabIndex = 18
        Me.btnSaveDriver.Text = "Save Driver"
        '
        'LayoutControl_Main
        '
        Me.LayoutControl_Main.AutoScroll = False
        Me.LayoutControl_Main.Controls.Add(Me.txtDriverID)
        Me.LayoutControl_Main.Controls.Add(Me.txtDriverName)
        Me.LayoutControl_Main.Controls.Add(Me.txtDriverPhoneNo)
        Me.LayoutControl_Main.Controls.Add(Me.txtVehicleNo)
        Me.LayoutControl_Main.Location = New System.Drawing.Point(9, 49)
        Me.LayoutControl_Main.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.LayoutControl_Main.Name = "LayoutControl_Main"
        Me.LayoutControl_Main.Root = Me.LCG_DriverDetail
        Me.LayoutControl_Main.Size = New System.Drawing.Size(682, 206)
        Me.LayoutControl_Main.TabIndex = 17
        Me.LayoutControl_Main.Text = "LayoutControl1"
        '
        'txtDriverID
        '
        Me.txtDriverID.EditValue = ""
        Me.txtDriverID.Location = New System.Drawing.Point(123, 14)
        Me.txtDriverID.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.txtDriverID.MinimumSize = New System.Drawing.Size(250, 0)
        Me.txtDriverID.Name = "txtDriverID"
        Me.txtDriverID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDriverID.Properties.Appearance.Options.UseFont = True
        Me.txtDriverID.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDriverID.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtDriverID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtDriverID.Size = New System.Drawing.Size(545, 30)
        Me.txtDriverID.StyleController = Me.LayoutControl_Main
        Me.txtDriverID.TabIndex = 4
        '
        'txtDriverName
        '
        Me.txtDriverName.EditValue = ""
        Me.txtDriverName.Location = New System.Drawing.Point(123, 48)
        Me.txtDriverName.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.txtDriverName.Name = "txtDriverName"
        Me.txtDriverName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDriverName.Properties.Appearance.Options.UseFont = True
        Me.txtDriverName.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDriverName.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.txtDriverName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtDriverName.Size = New System.Drawing.Size(545, 30)
        Me.txtDriverName.StyleController = Me.LayoutControl_Main
        Me.txtDriverName.TabIndex = 5
        '
        'txtDriverPhoneNo
        '
        Me.txtDriverPhoneNo.EditValue = ""
        Me.txtDriverPhoneNo.Location = New System.Drawing.Point(123, 82)
        Me.txtDriverPhoneNo.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.txtDriverPhoneNo.Name = "txtDriverPhoneNo"
        Me.txtDriverPhoneNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDriverPhoneNo.Properties.Appearance.Options.UseFont = True
        Me.txtDriverPhoneNo.Size = New System.Drawing.Size(545, 30)
        Me.txtDriverPhoneNo.StyleController = Me.LayoutControl_Main
        Me.txtDriverPhoneNo.TabIndex = 6
        '
        'txtVehicleNo
        '
        Me.txtVehicleNo.EditValue = ""
        Me.txtVehicleNo.Location = New System.Drawing.Point(123, 116)
        Me.txtVehicleNo.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.txtVehicleNo.Name = "txtVehicleNo"
        Me.txtVehicleNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVehicleNo.Properties.Appearance.Options.UseFont = True
        Me.txtVehicleNo.Size = New System.Drawing.Size(545, 30)
        Me.txtVehicleNo.StyleController = Me.LayoutControl_Main
        Me.txtVehicleNo.TabIndex = 6
        '
        'LCG_DriverDetail
        '
        Me.LCG_DriverDetail.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_DriverDetail.GroupBordersVisible = False
        Me.LCG_DriverDetail.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCI_SMS, Me.LayoutControlItem2, Me.LCI_FleetType, Me.LCI_FleetType1, Me.EmptySpaceItem1})
        Me.LCG_DriverDetail.Name = "LCG_DriverDetail"
        Me.LCG_DriverDetail.Size = New System.Drawing.Size(682, 206)
        Me.LCG_DriverDetail.TextVisible = False
        '
        'LCI_SMS
        '
        Me.LCI_SMS.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LCI_SMS.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_SMS.Control = Me.txtDriverID
        Me.LCI_SMS.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LCI_SMS.FillControlToClientArea = False
        Me.LCI_SMS.Location = New System.Drawing.Point(0, 0)
        Me.LCI_SMS.Name = "LCI_SMS"
        Me.LCI_SMS.Size = New System.Drawing.Size(658, 34)
        Me.LCI_SMS.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_SMS.Text = "Driver ID"
        Me.LCI_SMS.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCI_SMS.TextSize = New System.Drawing.Size(94, 24)
        Me.LCI_SMS.TrimClientAreaToControl = False
        Me.LCI_SMS.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem2.Control = Me.txtDriverName
        Me.LayoutControlItem2.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutControlItem2.FillControlToClientArea = False
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(658, 34)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "Name"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(94, 24)
        Me.LayoutControlItem2.TrimClientAreaToControl = False
        '
        'LCI_FleetType
        '
        Me.LCI_FleetType.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LCI_FleetType.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_FleetType.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LCI_FleetType.Control = Me.txtDriverPhoneNo
        Me.LCI_FleetType.CustomizationFormText = "PhoneNo"
        Me.LCI_FleetType.Location = New System.Drawing.Point(0, 68)
        Me.LCI_FleetType.Name = "LCI_FleetType"
        Me.LCI_FleetType.Size = New System.Drawing.Size(658, 34)
        Me.LCI_FleetType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_FleetType.Text = "PhoneNo"
        Me.LCI_FleetType.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCI_FleetType.TextSize = New System.Drawing.Size(94, 24)
        '
        'LCI_FleetType1
        '
        Me.LCI_FleetType1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LCI_FleetType1.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_FleetType1.ContentVertAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LCI_FleetType1.Control = Me.txtVehicleNo
        Me.LCI_FleetType1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCI_FleetType1.CustomizationFormText = "Vehicle No"
        Me.LCI_FleetType1.Location = New System.Drawing.Point(0, 102)
        Me.LCI_FleetType1.Name = "LCI_FleetType1"
        Me.LCI_FleetType1.Size = New System.Drawing.Size(658, 34)
        Me.LCI_FleetType1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_FleetType1.Text = "Vehicle No"
        Me.LCI_FleetType1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LCI_FleetType1.TextSize = New System.Drawing.Size(94, 24)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 136)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(658, 46)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'frmPopupHDSDriverDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(729, 428)
        Me.Controls.Add(Me.PCMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmPopupHDSDriverDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPopupHDSDriverDetails"
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCMain.ResumeLayout(False)
        Me.PCMain.PerformLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl_Main.ResumeLayout(False)
        CType(Me.txtDriverID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDriverName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDriverPhoneNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVehicleNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_DriverDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_SMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_FleetType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_FleetType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PCMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl_Main As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCG_DriverDetail As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCI_SMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCI_FleetType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSaveDriver As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDriverID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDriverName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDriverPhoneNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVehicleNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_FleetType1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
