<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPopUpAddressInfo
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
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btn_GetGeocode = New System.Windows.Forms.Button()
        Me.GC_DocumentListDropOff = New DevExpress.XtraEditors.GroupControl()
        Me.FLP_DropOffDocumentNo = New System.Windows.Forms.FlowLayoutPanel()
        Me.tb_PhoneNo = New DevExpress.XtraEditors.TextEdit()
        Me.tb_ContactName = New DevExpress.XtraEditors.TextEdit()
        Me.btn_Confirm = New System.Windows.Forms.Button()
        Me.tb_Address = New System.Windows.Forms.TextBox()
        Me.tb_Longitude = New System.Windows.Forms.TextBox()
        Me.tb_Latitude = New System.Windows.Forms.TextBox()
        Me.ME_Remark = New DevExpress.XtraEditors.MemoEdit()
        Me.Me_GeneratedRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.chk_UseGeoCoordinate = New DevExpress.XtraEditors.CheckEdit()
        Me.LCG_RootMain = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_Remark = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_GeneratedRemark = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_DropOffDocNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lci_Address = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_Name = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCG_Geocode = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LCG_Geocoodination = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lci_Latitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lci_Longitude = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LCI_btnGetGeocode = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lbl_mandatoryWarning = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.BehaviorManager1 = New DevExpress.Utils.Behaviors.BehaviorManager(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.GC_DocumentListDropOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GC_DocumentListDropOff.SuspendLayout()
        CType(Me.tb_PhoneNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_ContactName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ME_Remark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Me_GeneratedRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_UseGeoCoordinate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_RootMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_Remark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_GeneratedRemark, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_DropOffDocNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_Name, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_Geocode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCG_Geocoodination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_Latitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lci_Longitude, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LCI_btnGetGeocode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbl_mandatoryWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.BackColor = System.Drawing.Color.White
        Me.LayoutControl1.Controls.Add(Me.btn_GetGeocode)
        Me.LayoutControl1.Controls.Add(Me.GC_DocumentListDropOff)
        Me.LayoutControl1.Controls.Add(Me.tb_PhoneNo)
        Me.LayoutControl1.Controls.Add(Me.tb_ContactName)
        Me.LayoutControl1.Controls.Add(Me.btn_Confirm)
        Me.LayoutControl1.Controls.Add(Me.tb_Address)
        Me.LayoutControl1.Controls.Add(Me.tb_Longitude)
        Me.LayoutControl1.Controls.Add(Me.tb_Latitude)
        Me.LayoutControl1.Controls.Add(Me.ME_Remark)
        Me.LayoutControl1.Controls.Add(Me.Me_GeneratedRemark)
        Me.LayoutControl1.Controls.Add(Me.chk_UseGeoCoordinate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 80)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(677, 277, 812, 500)
        Me.LayoutControl1.Root = Me.LCG_RootMain
        Me.LayoutControl1.Size = New System.Drawing.Size(800, 620)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btn_GetGeocode
        '
        Me.btn_GetGeocode.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_GetGeocode.Location = New System.Drawing.Point(175, 152)
        Me.btn_GetGeocode.MaximumSize = New System.Drawing.Size(300, 100)
        Me.btn_GetGeocode.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn_GetGeocode.Name = "btn_GetGeocode"
        Me.btn_GetGeocode.Size = New System.Drawing.Size(300, 49)
        Me.btn_GetGeocode.TabIndex = 14
        Me.btn_GetGeocode.Text = "Convert Address to Coordinate"
        Me.btn_GetGeocode.UseVisualStyleBackColor = True
        '
        'GC_DocumentListDropOff
        '
        Me.GC_DocumentListDropOff.Controls.Add(Me.FLP_DropOffDocumentNo)
        Me.GC_DocumentListDropOff.Location = New System.Drawing.Point(175, 12)
        Me.GC_DocumentListDropOff.Name = "GC_DocumentListDropOff"
        Me.GC_DocumentListDropOff.ShowCaption = False
        Me.GC_DocumentListDropOff.Size = New System.Drawing.Size(613, 56)
        Me.GC_DocumentListDropOff.TabIndex = 11
        Me.GC_DocumentListDropOff.Text = "GroupControl_DropOffDocu"
        '
        'FLP_DropOffDocumentNo
        '
        Me.FLP_DropOffDocumentNo.BackColor = System.Drawing.Color.White
        Me.FLP_DropOffDocumentNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FLP_DropOffDocumentNo.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FLP_DropOffDocumentNo.Location = New System.Drawing.Point(2, 2)
        Me.FLP_DropOffDocumentNo.Name = "FLP_DropOffDocumentNo"
        Me.FLP_DropOffDocumentNo.Size = New System.Drawing.Size(609, 52)
        Me.FLP_DropOffDocumentNo.TabIndex = 0
        '
        'tb_PhoneNo
        '
        Me.tb_PhoneNo.EditValue = ""
        Me.tb_PhoneNo.Location = New System.Drawing.Point(175, 268)
        Me.tb_PhoneNo.Name = "tb_PhoneNo"
        Me.tb_PhoneNo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb_PhoneNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_PhoneNo.Properties.Appearance.Options.UseBackColor = True
        Me.tb_PhoneNo.Properties.Appearance.Options.UseFont = True
        Me.tb_PhoneNo.Properties.NullValuePrompt = "eg: +60121223334 , must start with +60"
        Me.tb_PhoneNo.Properties.UseMaskAsDisplayFormat = False
        Me.tb_PhoneNo.Size = New System.Drawing.Size(613, 26)
        Me.tb_PhoneNo.StyleController = Me.LayoutControl1
        Me.tb_PhoneNo.TabIndex = 8
        '
        'tb_ContactName
        '
        Me.tb_ContactName.Location = New System.Drawing.Point(175, 234)
        Me.tb_ContactName.Name = "tb_ContactName"
        Me.tb_ContactName.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb_ContactName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb_ContactName.Properties.Appearance.Options.UseBackColor = True
        Me.tb_ContactName.Properties.Appearance.Options.UseFont = True
        Me.tb_ContactName.Properties.NullValuePrompt = "eg: Business Branch A"
        Me.tb_ContactName.Size = New System.Drawing.Size(613, 30)
        Me.tb_ContactName.StyleController = Me.LayoutControl1
        Me.tb_ContactName.TabIndex = 7
        '
        'btn_Confirm
        '
        Me.btn_Confirm.Location = New System.Drawing.Point(313, 556)
        Me.btn_Confirm.MaximumSize = New System.Drawing.Size(250, 50)
        Me.btn_Confirm.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn_Confirm.Name = "btn_Confirm"
        Me.btn_Confirm.Size = New System.Drawing.Size(250, 50)
        Me.btn_Confirm.TabIndex = 5
        Me.btn_Confirm.Text = "Confirm"
        Me.btn_Confirm.UseVisualStyleBackColor = True
        '
        'tb_Address
        '
        Me.tb_Address.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb_Address.Location = New System.Drawing.Point(175, 72)
        Me.tb_Address.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tb_Address.Multiline = True
        Me.tb_Address.Name = "tb_Address"
        Me.tb_Address.Size = New System.Drawing.Size(613, 48)
        Me.tb_Address.TabIndex = 4
        '
        'tb_Longitude
        '
        Me.tb_Longitude.Location = New System.Drawing.Point(478, 205)
        Me.tb_Longitude.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tb_Longitude.Name = "tb_Longitude"
        Me.tb_Longitude.Size = New System.Drawing.Size(310, 25)
        Me.tb_Longitude.TabIndex = 4
        '
        'tb_Latitude
        '
        Me.tb_Latitude.Location = New System.Drawing.Point(175, 205)
        Me.tb_Latitude.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.tb_Latitude.Name = "tb_Latitude"
        Me.tb_Latitude.Size = New System.Drawing.Size(223, 25)
        Me.tb_Latitude.TabIndex = 4
        '
        'ME_Remark
        '
        Me.ME_Remark.EditValue = ""
        Me.ME_Remark.Location = New System.Drawing.Point(175, 298)
        Me.ME_Remark.MinimumSize = New System.Drawing.Size(0, 93)
        Me.ME_Remark.Name = "ME_Remark"
        Me.ME_Remark.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ME_Remark.Properties.Appearance.Options.UseFont = True
        CType(Me.ME_Remark.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).NullValuePrompt = "Eg: Block No#, Lot #, PickUp Order####. Drop off Order###"
        Me.ME_Remark.Size = New System.Drawing.Size(613, 106)
        Me.ME_Remark.StyleController = Me.LayoutControl1
        Me.ME_Remark.TabIndex = 9
        '
        'Me_GeneratedRemark
        '
        Me.Me_GeneratedRemark.EditValue = ""
        Me.Me_GeneratedRemark.Location = New System.Drawing.Point(175, 408)
        Me.Me_GeneratedRemark.MinimumSize = New System.Drawing.Size(0, 93)
        Me.Me_GeneratedRemark.Name = "Me_GeneratedRemark"
        Me.Me_GeneratedRemark.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.Me_GeneratedRemark.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Me_GeneratedRemark.Properties.Appearance.Options.UseBackColor = True
        Me.Me_GeneratedRemark.Properties.Appearance.Options.UseFont = True
        CType(Me.Me_GeneratedRemark.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).NullValuePrompt = "Eg: Block No#, Lot #, PickUp Order####. Drop off Order###"
        Me.Me_GeneratedRemark.Properties.ReadOnly = True
        Me.Me_GeneratedRemark.Size = New System.Drawing.Size(613, 119)
        Me.Me_GeneratedRemark.StyleController = Me.LayoutControl1
        Me.Me_GeneratedRemark.TabIndex = 9
        '
        'chk_UseGeoCoordinate
        '
        Me.chk_UseGeoCoordinate.Location = New System.Drawing.Point(175, 124)
        Me.chk_UseGeoCoordinate.Name = "chk_UseGeoCoordinate"
        Me.chk_UseGeoCoordinate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_UseGeoCoordinate.Properties.Appearance.Options.UseFont = True
        Me.chk_UseGeoCoordinate.Properties.Caption = "Use geographic coordinate "
        Me.chk_UseGeoCoordinate.Size = New System.Drawing.Size(613, 24)
        Me.chk_UseGeoCoordinate.StyleController = Me.LayoutControl1
        Me.chk_UseGeoCoordinate.TabIndex = 13
        '
        'LCG_RootMain
        '
        Me.LCG_RootMain.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LCG_RootMain.GroupBordersVisible = False
        Me.LCG_RootMain.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.EmptySpaceItem4, Me.LayoutControlItem3, Me.LCI_Remark, Me.LCI_GeneratedRemark, Me.LCI_DropOffDocNo, Me.lci_Address, Me.LCI_Name, Me.LCG_Geocode, Me.lbl_mandatoryWarning})
        Me.LCG_RootMain.Name = "Root"
        Me.LCG_RootMain.OptionsItemText.TextToControlDistance = 4
        Me.LCG_RootMain.Size = New System.Drawing.Size(800, 620)
        Me.LCG_RootMain.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btn_Confirm
        Me.LayoutControlItem1.ControlAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutControlItem1.FillControlToClientArea = False
        Me.LayoutControlItem1.Location = New System.Drawing.Point(260, 543)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(336, 57)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(336, 57)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(336, 57)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 543)
        Me.EmptySpaceItem1.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(260, 57)
        Me.EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(596, 543)
        Me.EmptySpaceItem4.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(184, 57)
        Me.EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem4.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.tb_PhoneNo
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 256)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(780, 30)
        Me.LayoutControlItem3.Text = "Phone Number*"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(159, 19)
        '
        'LCI_Remark
        '
        Me.LCI_Remark.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_Remark.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_Remark.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCI_Remark.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LCI_Remark.Control = Me.ME_Remark
        Me.LCI_Remark.Location = New System.Drawing.Point(0, 286)
        Me.LCI_Remark.Name = "LCI_Remark"
        Me.LCI_Remark.Size = New System.Drawing.Size(780, 110)
        Me.LCI_Remark.Text = "Remark"
        Me.LCI_Remark.TextSize = New System.Drawing.Size(159, 19)
        '
        'LCI_GeneratedRemark
        '
        Me.LCI_GeneratedRemark.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_GeneratedRemark.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_GeneratedRemark.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCI_GeneratedRemark.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LCI_GeneratedRemark.Control = Me.Me_GeneratedRemark
        Me.LCI_GeneratedRemark.CustomizationFormText = "Remark"
        Me.LCI_GeneratedRemark.Location = New System.Drawing.Point(0, 396)
        Me.LCI_GeneratedRemark.Name = "LCI_GeneratedRemark"
        Me.LCI_GeneratedRemark.OptionsToolTip.ToolTip = "Generated Remark is based on selected drop off DocumentNo. To notify driver to dro" &
    "p which package to which destination. This generate remark will add after user r" &
    "emark."
        Me.LCI_GeneratedRemark.OptionsToolTip.ToolTipTitle = "How does it work?"
        Me.LCI_GeneratedRemark.Size = New System.Drawing.Size(780, 123)
        Me.LCI_GeneratedRemark.Text = "Generated Remark"
        Me.LCI_GeneratedRemark.TextSize = New System.Drawing.Size(159, 19)
        '
        'LCI_DropOffDocNo
        '
        Me.LCI_DropOffDocNo.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_DropOffDocNo.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_DropOffDocNo.Control = Me.GC_DocumentListDropOff
        Me.LCI_DropOffDocNo.Location = New System.Drawing.Point(0, 0)
        Me.LCI_DropOffDocNo.Name = "LCI_DropOffDocNo"
        Me.LCI_DropOffDocNo.Size = New System.Drawing.Size(780, 60)
        Me.LCI_DropOffDocNo.Text = "Drop off DocumentNo"
        Me.LCI_DropOffDocNo.TextSize = New System.Drawing.Size(159, 19)
        '
        'lci_Address
        '
        Me.lci_Address.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lci_Address.AppearanceItemCaption.Options.UseFont = True
        Me.lci_Address.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_Address.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lci_Address.Control = Me.tb_Address
        Me.lci_Address.Location = New System.Drawing.Point(0, 60)
        Me.lci_Address.Name = "lci_Address"
        Me.lci_Address.Size = New System.Drawing.Size(780, 52)
        Me.lci_Address.Text = "Stop Address*"
        Me.lci_Address.TextSize = New System.Drawing.Size(159, 19)
        '
        'LCI_Name
        '
        Me.LCI_Name.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCI_Name.AppearanceItemCaption.Options.UseFont = True
        Me.LCI_Name.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LCI_Name.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LCI_Name.Control = Me.tb_ContactName
        Me.LCI_Name.Location = New System.Drawing.Point(0, 222)
        Me.LCI_Name.Name = "LCI_Name"
        Me.LCI_Name.OptionsPrint.AppearanceItem.Options.UseTextOptions = True
        Me.LCI_Name.OptionsPrint.AppearanceItem.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LCI_Name.Size = New System.Drawing.Size(780, 34)
        Me.LCI_Name.Text = "{0} Name*"
        Me.LCI_Name.TextSize = New System.Drawing.Size(159, 19)
        '
        'LCG_Geocode
        '
        Me.LCG_Geocode.CustomizationFormText = "LCG_Geocode"
        Me.LCG_Geocode.GroupBordersVisible = False
        Me.LCG_Geocode.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LCG_Geocoodination, Me.LayoutControlItem4, Me.LCI_btnGetGeocode})
        Me.LCG_Geocode.Location = New System.Drawing.Point(0, 112)
        Me.LCG_Geocode.Name = "LCG_Geocode"
        Me.LCG_Geocode.OptionsItemText.TextToControlDistance = 4
        Me.LCG_Geocode.Size = New System.Drawing.Size(780, 110)
        '
        'LCG_Geocoodination
        '
        Me.LCG_Geocoodination.CustomizationFormText = "Geocoodination"
        Me.LCG_Geocoodination.GroupBordersVisible = False
        Me.LCG_Geocoodination.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lci_Latitude, Me.lci_Longitude})
        Me.LCG_Geocoodination.Location = New System.Drawing.Point(0, 81)
        Me.LCG_Geocoodination.Name = "LCG_Geocoodination"
        Me.LCG_Geocoodination.OptionsItemText.TextToControlDistance = 4
        Me.LCG_Geocoodination.Size = New System.Drawing.Size(780, 29)
        '
        'lci_Latitude
        '
        Me.lci_Latitude.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lci_Latitude.AppearanceItemCaption.Options.UseFont = True
        Me.lci_Latitude.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_Latitude.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lci_Latitude.Control = Me.tb_Latitude
        Me.lci_Latitude.CustomizationFormText = "Latitude"
        Me.lci_Latitude.Location = New System.Drawing.Point(0, 0)
        Me.lci_Latitude.Name = "lci_Latitude"
        Me.lci_Latitude.Size = New System.Drawing.Size(390, 29)
        Me.lci_Latitude.Text = "Latitude"
        Me.lci_Latitude.TextLocation = DevExpress.Utils.Locations.Left
        Me.lci_Latitude.TextSize = New System.Drawing.Size(159, 19)
        Me.lci_Latitude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lci_Longitude
        '
        Me.lci_Longitude.AppearanceItemCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lci_Longitude.AppearanceItemCaption.Options.UseFont = True
        Me.lci_Longitude.AppearanceItemCaption.Options.UseTextOptions = True
        Me.lci_Longitude.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lci_Longitude.Control = Me.tb_Longitude
        Me.lci_Longitude.CustomizationFormText = "Longitude"
        Me.lci_Longitude.Location = New System.Drawing.Point(390, 0)
        Me.lci_Longitude.Name = "lci_Longitude"
        Me.lci_Longitude.Size = New System.Drawing.Size(390, 29)
        Me.lci_Longitude.Text = "Longitude"
        Me.lci_Longitude.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lci_Longitude.TextLocation = DevExpress.Utils.Locations.Left
        Me.lci_Longitude.TextSize = New System.Drawing.Size(71, 19)
        Me.lci_Longitude.TextToControlDistance = 5
        Me.lci_Longitude.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.chk_UseGeoCoordinate
        Me.LayoutControlItem4.CustomizationFormText = "ChkEdit Use Geo code"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(780, 28)
        Me.LayoutControlItem4.Text = " "
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(159, 16)
        '
        'LCI_btnGetGeocode
        '
        Me.LCI_btnGetGeocode.Control = Me.btn_GetGeocode
        Me.LCI_btnGetGeocode.ControlAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.LCI_btnGetGeocode.CustomizationFormText = " Geocode"
        Me.LCI_btnGetGeocode.FillControlToClientArea = False
        Me.LCI_btnGetGeocode.Location = New System.Drawing.Point(0, 28)
        Me.LCI_btnGetGeocode.Name = "LCI_btnGetGeocode"
        Me.LCI_btnGetGeocode.Size = New System.Drawing.Size(780, 53)
        Me.LCI_btnGetGeocode.Text = " "
        Me.LCI_btnGetGeocode.TextSize = New System.Drawing.Size(159, 16)
        Me.LCI_btnGetGeocode.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lbl_mandatoryWarning
        '
        Me.lbl_mandatoryWarning.AllowHotTrack = False
        Me.lbl_mandatoryWarning.Location = New System.Drawing.Point(0, 519)
        Me.lbl_mandatoryWarning.Name = "lbl_mandatoryWarning"
        Me.lbl_mandatoryWarning.Size = New System.Drawing.Size(780, 24)
        Me.lbl_mandatoryWarning.Text = "* are mandatory field"
        Me.lbl_mandatoryWarning.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lbl_mandatoryWarning.TextSize = New System.Drawing.Size(50, 20)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(128, 128)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(410, 22)
        Me.TextBox2.TabIndex = 4
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(128, 128)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(410, 22)
        Me.TextBox4.TabIndex = 4
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(800, 80)
        Me.pnlTop.TabIndex = 72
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
        Me.btnClose.Location = New System.Drawing.Point(725, 0)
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
        Me.lblFormText.Location = New System.Drawing.Point(27, 27)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(256, 35)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Stop Address info"
        '
        'frmPopUpAddressInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(11.0!, 23.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 700)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.pnlTop)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmPopUpAddressInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stop Address info"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.GC_DocumentListDropOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GC_DocumentListDropOff.ResumeLayout(False)
        CType(Me.tb_PhoneNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_ContactName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ME_Remark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Me_GeneratedRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_UseGeoCoordinate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_RootMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_Remark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_GeneratedRemark, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_DropOffDocNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_Name, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_Geocode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCG_Geocoodination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_Latitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lci_Longitude, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LCI_btnGetGeocode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbl_mandatoryWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.BehaviorManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LCG_RootMain As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents tb_Address As TextBox
    Friend WithEvents lci_Address As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_Confirm As Button
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tb_Longitude As TextBox
    Friend WithEvents tb_Latitude As TextBox
    Friend WithEvents lci_Longitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_Latitude As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents tb_ContactName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LCI_Name As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tb_PhoneNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ME_Remark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LCI_Remark As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GC_DocumentListDropOff As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LCI_DropOffDocNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FLP_DropOffDocumentNo As FlowLayoutPanel
    Friend WithEvents Me_GeneratedRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LCI_GeneratedRemark As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chk_UseGeoCoordinate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btn_GetGeocode As Button
    Friend WithEvents LCI_btnGetGeocode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LCG_Geocode As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LCG_Geocoodination As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lbl_mandatoryWarning As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BehaviorManager1 As DevExpress.Utils.Behaviors.BehaviorManager
End Class
