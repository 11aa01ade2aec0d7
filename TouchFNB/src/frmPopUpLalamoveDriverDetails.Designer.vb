<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPopUpLalamoveDriverDetails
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
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl_Main = New DevExpress.XtraLayout.LayoutControl()
        Me.pic_DriverImage = New DevExpress.XtraEditors.PictureEdit()
        Me.txt_Name = New DevExpress.XtraEditors.TextEdit()
        Me.txt_DriverID = New DevExpress.XtraEditors.TextEdit()
        Me.txt_Phone = New DevExpress.XtraEditors.TextEdit()
        Me.btn_LocationViewInBrowser = New DevExpress.XtraEditors.SimpleButton()
        Me.txt_VehiclePlateNo = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCI_DriverName1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_DriverName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_DriverPhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_Image = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_DriverLocation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_UpdateDateTime = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LCI_DriverPlateNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btn_LocationViewInBrowser1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LCI_DriverLocation1 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PCMain.SuspendLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl_Main.SuspendLayout()
        CType(Me.pic_DriverImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_DriverID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Phone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_VehiclePlateNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_UpdateDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverPlateNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DriverLocation1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LabelControl1.Size = New System.Drawing.Size(130, 27)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Driver Detail"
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
        Me.btnClose.Location = New System.Drawing.Point(296, 623)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.PCMain.Controls.Add(Me.btnRefresh)
        Me.PCMain.Controls.Add(Me.LayoutControl_Main)
        Me.PCMain.Controls.Add(Me.LabelControl1)
        Me.PCMain.Controls.Add(Me.btnClose)
        Me.PCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PCMain.Location = New System.Drawing.Point(0, 0)
        Me.PCMain.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PCMain.Name = "PCMain"
        Me.PCMain.Size = New System.Drawing.Size(544, 694)
        Me.PCMain.TabIndex = 17
        '
        'btnRefresh
        '
        Me.btnRefresh.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.Appearance.Options.UseBackColor = True
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnRefresh.Location = New System.Drawing.Point(49, 623)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(181, 49)
        Me.btnRefresh.TabIndex = 21
        Me.btnRefresh.Text = "Refresh"
        '
        'LayoutControl_Main
        '
        Me.LayoutControl_Main.AutoScroll = False
        Me.LayoutControl_Main.Controls.Add(Me.pic_DriverImage)
        Me.LayoutControl_Main.Controls.Add(Me.txt_Name)
        Me.LayoutControl_Main.Controls.Add(Me.txt_DriverID)
        Me.LayoutControl_Main.Controls.Add(Me.txt_Phone)
        Me.LayoutControl_Main.Controls.Add(Me.btn_LocationViewInBrowser)
        Me.LayoutControl_Main.Controls.Add(Me.txt_VehiclePlateNo)
        Me.LayoutControl_Main.Controls.Add(Me.btn_LocationViewInBrowser1)
        Me.LayoutControl_Main.Location = New System.Drawing.Point(7, 42)
        Me.LayoutControl_Main.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.LayoutControl_Main.Name = "LayoutControl_Main"
        Me.LayoutControl_Main.Root = Me.LayoutControlGroup1
        Me.LayoutControl_Main.Size = New System.Drawing.Size(517, 533)
        Me.LayoutControl_Main.TabIndex = 17
        Me.LayoutControl_Main.Text = "LayoutControl1"
        '
        'pic_DriverImage
        '
        Me.pic_DriverImage.Cursor = System.Windows.Forms.Cursors.Default
        Me.pic_DriverImage.Location = New System.Drawing.Point(42, 190)
        Me.pic_DriverImage.Margin = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.pic_DriverImage.Name = "pic_DriverImage"
        Me.pic_DriverImage.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.pic_DriverImage.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.pic_DriverImage.Size = New System.Drawing.Size(433, 236)
        Me.pic_DriverImage.StyleController = Me.LayoutControl_Main
        Me.pic_DriverImage.TabIndex = 9
        '
        'txt_Name
        '
        Me.txt_Name.Location = New System.Drawing.Point(176, 60)
        Me.txt_Name.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Name.Properties.Appearance.Options.UseFont = True
        Me.txt_Name.Properties.ReadOnly = True
        Me.txt_Name.Size = New System.Drawing.Size(325, 30)
        Me.txt_Name.StyleController = Me.LayoutControl_Main
        Me.txt_Name.TabIndex = 8
        '
        'txt_DriverID
        '
        Me.txt_DriverID.Location = New System.Drawing.Point(176, 18)
        Me.txt_DriverID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_DriverID.Name = "txt_DriverID"
        Me.txt_DriverID.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_DriverID.Properties.Appearance.Options.UseFont = True
        Me.txt_DriverID.Properties.ReadOnly = True
        Me.txt_DriverID.Size = New System.Drawing.Size(325, 30)
        Me.txt_DriverID.StyleController = Me.LayoutControl_Main
        Me.txt_DriverID.TabIndex = 8
        '
        'txt_Phone
        '
        Me.txt_Phone.Location = New System.Drawing.Point(176, 102)
        Me.txt_Phone.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_Phone.Name = "txt_Phone"
        Me.txt_Phone.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Phone.Properties.Appearance.Options.UseFont = True
        Me.txt_Phone.Properties.ReadOnly = True
        Me.txt_Phone.Size = New System.Drawing.Size(325, 30)
        Me.txt_Phone.StyleController = Me.LayoutControl_Main
        Me.txt_Phone.TabIndex = 8
        '
        'btn_LocationViewInBrowser
        '
        Me.btn_LocationViewInBrowser.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LocationViewInBrowser.Appearance.Options.UseFont = True
        Me.btn_LocationViewInBrowser.Location = New System.Drawing.Point(176, 438)
        Me.btn_LocationViewInBrowser.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_LocationViewInBrowser.Name = "btn_LocationViewInBrowser"
        Me.btn_LocationViewInBrowser.Size = New System.Drawing.Size(325, 27)
        Me.btn_LocationViewInBrowser.StyleController = Me.LayoutControl_Main
        Me.btn_LocationViewInBrowser.TabIndex = 10
        Me.btn_LocationViewInBrowser.Text = "View in Browser"
        '
        'txt_VehiclePlateNo
        '
        Me.txt_VehiclePlateNo.Location = New System.Drawing.Point(176, 144)
        Me.txt_VehiclePlateNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt_VehiclePlateNo.Name = "txt_VehiclePlateNo"
        Me.txt_VehiclePlateNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_VehiclePlateNo.Properties.Appearance.Options.UseFont = True
        Me.txt_VehiclePlateNo.Properties.ReadOnly = True
        Me.txt_VehiclePlateNo.Size = New System.Drawing.Size(325, 30)
        Me.txt_VehiclePlateNo.StyleController = Me.LayoutControl_Main
        Me.txt_VehiclePlateNo.TabIndex = 8
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCI_DriverName1, Me.LCI_DriverName, Me.LCI_DriverPhone, Me.LCI_Image, Me.LCI_DriverLocation, Me.lbl_UpdateDateTime, Me.LCI_DriverPlateNumber, Me.LCI_DriverLocation1})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(517, 533)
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
        Me.LCI_DriverName1.Size = New System.Drawing.Size(491, 42)
        Me.LCI_DriverName1.Text = "Driver ID:"
        Me.LCI_DriverName1.TextSize = New System.Drawing.Size(144, 23)
        '
        'LCI_DriverName
        '
        Me.LCI_DriverName.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_DriverName.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_DriverName.Control = Me.txt_Name
        Me.LCI_DriverName.Location = New System.Drawing.Point(0, 42)
        Me.LCI_DriverName.Name = "LCI_DriverName"
        Me.LCI_DriverName.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 6, 6)
        Me.LCI_DriverName.Size = New System.Drawing.Size(491, 42)
        Me.LCI_DriverName.Text = "Name:"
        Me.LCI_DriverName.TextSize = New System.Drawing.Size(144, 23)
        '
        'LCI_DriverPhone
        '
        Me.LCI_DriverPhone.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_DriverPhone.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_DriverPhone.Control = Me.txt_Phone
        Me.LCI_DriverPhone.CustomizationFormText = "Driver Name:"
        Me.LCI_DriverPhone.FillControlToClientArea = False
        Me.LCI_DriverPhone.Location = New System.Drawing.Point(0, 84)
        Me.LCI_DriverPhone.MaxSize = New System.Drawing.Size(0, 42)
        Me.LCI_DriverPhone.MinSize = New System.Drawing.Size(147, 42)
        Me.LCI_DriverPhone.Name = "LCI_DriverPhone"
        Me.LCI_DriverPhone.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 6, 6)
        Me.LCI_DriverPhone.Size = New System.Drawing.Size(491, 42)
        Me.LCI_DriverPhone.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_DriverPhone.Text = "Phone:"
        Me.LCI_DriverPhone.TextSize = New System.Drawing.Size(144, 23)
        Me.LCI_DriverPhone.TrimClientAreaToControl = False
        '
        'LCI_Image
        '
        Me.LCI_Image.Control = Me.pic_DriverImage
        Me.LCI_Image.Location = New System.Drawing.Point(0, 168)
        Me.LCI_Image.Name = "LCI_Image"
        Me.LCI_Image.Padding = New DevExpress.XtraLayout.Utils.Padding(29, 29, 10, 10)
        Me.LCI_Image.Size = New System.Drawing.Size(491, 256)
        Me.LCI_Image.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.SupportHorzAlignment
        Me.LCI_Image.TextSize = New System.Drawing.Size(0, 0)
        Me.LCI_Image.TextVisible = False
        '
        'LCI_DriverLocation
        '
        Me.LCI_DriverLocation.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_DriverLocation.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_DriverLocation.Control = Me.btn_LocationViewInBrowser
        Me.LCI_DriverLocation.Location = New System.Drawing.Point(0, 424)
        Me.LCI_DriverLocation.Name = "LCI_DriverLocation"
        Me.LCI_DriverLocation.Size = New System.Drawing.Size(491, 31)
        Me.LCI_DriverLocation.Text = "Driver Location: "
        Me.LCI_DriverLocation.TextSize = New System.Drawing.Size(144, 23)
        '
        'lbl_UpdateDateTime
        '
        Me.lbl_UpdateDateTime.AllowHotTrack = False
        Me.lbl_UpdateDateTime.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_UpdateDateTime.AppearanceItemCaption.Options.UseFont = True
        Me.lbl_UpdateDateTime.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lbl_UpdateDateTime.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl_UpdateDateTime.Location = New System.Drawing.Point(0, 455)
        Me.lbl_UpdateDateTime.Name = "lbl_UpdateDateTime"
        Me.lbl_UpdateDateTime.Size = New System.Drawing.Size(491, 23)
        Me.lbl_UpdateDateTime.Text = "Update At {0}"
        Me.lbl_UpdateDateTime.TextSize = New System.Drawing.Size(144, 19)
        '
        'LCI_DriverPlateNumber
        '
        Me.LCI_DriverPlateNumber.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_DriverPlateNumber.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_DriverPlateNumber.Control = Me.txt_VehiclePlateNo
        Me.LCI_DriverPlateNumber.CustomizationFormText = "Vehicle Number:"
        Me.LCI_DriverPlateNumber.Location = New System.Drawing.Point(0, 126)
        Me.LCI_DriverPlateNumber.MaxSize = New System.Drawing.Size(0, 42)
        Me.LCI_DriverPlateNumber.MinSize = New System.Drawing.Size(147, 42)
        Me.LCI_DriverPlateNumber.Name = "LCI_DriverPlateNumber"
        Me.LCI_DriverPlateNumber.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 6, 6)
        Me.LCI_DriverPlateNumber.Size = New System.Drawing.Size(491, 42)
        Me.LCI_DriverPlateNumber.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LCI_DriverPlateNumber.Text = "Vehicle Number:"
        Me.LCI_DriverPlateNumber.TextSize = New System.Drawing.Size(144, 23)
        Me.LCI_DriverPlateNumber.TrimClientAreaToControl = False
        '
        'btn_LocationViewInBrowser1
        '
        Me.btn_LocationViewInBrowser1.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LocationViewInBrowser1.Appearance.Options.UseFont = True
        Me.btn_LocationViewInBrowser1.Location = New System.Drawing.Point(177, 492)
        Me.btn_LocationViewInBrowser1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btn_LocationViewInBrowser1.Name = "btn_LocationViewInBrowser1"
        Me.btn_LocationViewInBrowser1.Size = New System.Drawing.Size(323, 27)
        Me.btn_LocationViewInBrowser1.StyleController = Me.LayoutControl_Main
        Me.btn_LocationViewInBrowser1.TabIndex = 10
        Me.btn_LocationViewInBrowser1.Text = "View in Browser"
        '
        'LCI_DriverLocation1
        '
        Me.LCI_DriverLocation1.Control = Me.btn_LocationViewInBrowser1
        Me.LCI_DriverLocation1.ControlAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.LCI_DriverLocation1.CustomizationFormText = "Driver Location: "
        Me.LCI_DriverLocation1.Location = New System.Drawing.Point(0, 478)
        Me.LCI_DriverLocation1.Name = "LCI_DriverLocation1"
        Me.LCI_DriverLocation1.Padding = New DevExpress.XtraLayout.Utils.Padding(4, 4, 2, 2)
        Me.LCI_DriverLocation1.Size = New System.Drawing.Size(491, 31)
        Me.LCI_DriverLocation1.Text = "Driver Location: "
        Me.LCI_DriverLocation1.TextSize = New System.Drawing.Size(144, 16)
        '
        'frmPopUpLalamoveDriverDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(544, 694)
        Me.Controls.Add(Me.PCMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmPopUpLalamoveDriverDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOnlineOrderPopup"
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PCMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PCMain.ResumeLayout(False)
        Me.PCMain.PerformLayout()
        CType(Me.LayoutControl_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl_Main.ResumeLayout(False)
        CType(Me.pic_DriverImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_DriverID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Phone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_VehiclePlateNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_Image, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_UpdateDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverPlateNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DriverLocation1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PCMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl_Main As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txt_Name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_DriverName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_DriverID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_DriverName1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txt_Phone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_DriverPhone As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents pic_DriverImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LCI_Image As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn_LocationViewInBrowser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCI_DriverLocation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lbl_UpdateDateTime As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents txt_VehiclePlateNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_DriverPlateNumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_LocationViewInBrowser1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LCI_DriverLocation1 As DevExpress.XtraLayout.LayoutControlItem
End Class
