<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SmartCoverInfo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SmartCoverInfo))
        Me.lyMaster = New DevExpress.XtraLayout.LayoutControl()
        Me.chkPOSSolvadex = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIsCoverPlus = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMYEGEISIntegration = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPOSINCardIntegration = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPOSCCTVIntegration = New DevExpress.XtraEditors.CheckEdit()
        Me.txtServiceProviderContactPerson = New DevExpress.XtraEditors.TextEdit()
        Me.txtProductLicenseUserCount = New DevExpress.XtraEditors.TextEdit()
        Me.txtProductActivationDate = New DevExpress.XtraEditors.DateEdit()
        Me.txtProductSerialKey = New DevExpress.XtraEditors.TextEdit()
        Me.txtProductIsActivate = New DevExpress.XtraEditors.CheckEdit()
        Me.txtProductRegisteredToCompanyROC = New DevExpress.XtraEditors.TextEdit()
        Me.txtProductRegisteredToCompanyName = New DevExpress.XtraEditors.TextEdit()
        Me.txtCoverSerialKey = New DevExpress.XtraEditors.TextEdit()
        Me.txtCoverActivateDate = New DevExpress.XtraEditors.DateEdit()
        Me.txtCoverYearVersion = New DevExpress.XtraEditors.TextEdit()
        Me.txtServiceProviderEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtServiceProviderSmartAccWebSite = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.txtServiceProviderName = New DevExpress.XtraEditors.TextEdit()
        Me.txtServiceProviderFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtServiceProviderTelephone = New DevExpress.XtraEditors.TextEdit()
        Me.txtServiceProviderWebSite = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.txtCoverValidSubscriber = New DevExpress.XtraEditors.CheckEdit()
        Me.txtProductVersion = New DevExpress.XtraEditors.TextEdit()
        Me.txtCoverDaysToExpire = New DevExpress.XtraEditors.TextEdit()
        Me.txtCoverExpiryDate = New DevExpress.XtraEditors.DateEdit()
        Me.chkProductTwoInOneKey = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.chkPOSWebAPI = New DevExpress.XtraEditors.CheckEdit()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.lyMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lyMaster.SuspendLayout()
        CType(Me.chkPOSSolvadex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsCoverPlus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMYEGEISIntegration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOSINCardIntegration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOSCCTVIntegration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderContactPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductLicenseUserCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductActivationDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductActivationDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductSerialKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductIsActivate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductRegisteredToCompanyROC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductRegisteredToCompanyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverSerialKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverActivateDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverActivateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverYearVersion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderSmartAccWebSite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderTelephone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServiceProviderWebSite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverValidSubscriber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductVersion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverDaysToExpire.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverExpiryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoverExpiryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProductTwoInOneKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPOSWebAPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lyMaster
        '
        Me.lyMaster.Controls.Add(Me.chkPOSSolvadex)
        Me.lyMaster.Controls.Add(Me.chkIsCoverPlus)
        Me.lyMaster.Controls.Add(Me.chkMYEGEISIntegration)
        Me.lyMaster.Controls.Add(Me.txtPOSINCardIntegration)
        Me.lyMaster.Controls.Add(Me.txtPOSCCTVIntegration)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderContactPerson)
        Me.lyMaster.Controls.Add(Me.txtProductLicenseUserCount)
        Me.lyMaster.Controls.Add(Me.txtProductActivationDate)
        Me.lyMaster.Controls.Add(Me.txtProductSerialKey)
        Me.lyMaster.Controls.Add(Me.txtProductIsActivate)
        Me.lyMaster.Controls.Add(Me.txtProductRegisteredToCompanyROC)
        Me.lyMaster.Controls.Add(Me.txtProductRegisteredToCompanyName)
        Me.lyMaster.Controls.Add(Me.txtCoverSerialKey)
        Me.lyMaster.Controls.Add(Me.txtCoverActivateDate)
        Me.lyMaster.Controls.Add(Me.txtCoverYearVersion)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderEmail)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderSmartAccWebSite)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderName)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderFax)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderTelephone)
        Me.lyMaster.Controls.Add(Me.txtServiceProviderWebSite)
        Me.lyMaster.Controls.Add(Me.txtCoverValidSubscriber)
        Me.lyMaster.Controls.Add(Me.txtProductVersion)
        Me.lyMaster.Controls.Add(Me.txtCoverDaysToExpire)
        Me.lyMaster.Controls.Add(Me.txtCoverExpiryDate)
        Me.lyMaster.Controls.Add(Me.chkProductTwoInOneKey)
        Me.lyMaster.Controls.Add(Me.chkPOSWebAPI)
        Me.lyMaster.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lyMaster.Location = New System.Drawing.Point(0, 0)
        Me.lyMaster.Name = "lyMaster"
        Me.lyMaster.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(382, 491, 650, 400))
        Me.lyMaster.OptionsView.IsReadOnly = DevExpress.Utils.DefaultBoolean.[True]
        Me.lyMaster.Root = Me.LayoutControlGroup1
        Me.lyMaster.Size = New System.Drawing.Size(335, 704)
        Me.lyMaster.TabIndex = 0
        Me.lyMaster.Text = "LayoutControl1"
        '
        'chkPOSSolvadex
        '
        Me.chkPOSSolvadex.Location = New System.Drawing.Point(24, 312)
        Me.chkPOSSolvadex.Name = "chkPOSSolvadex"
        Me.chkPOSSolvadex.Properties.Caption = "POS - SOLVADEX"
        Me.chkPOSSolvadex.Properties.ReadOnly = True
        Me.chkPOSSolvadex.Size = New System.Drawing.Size(270, 20)
        Me.chkPOSSolvadex.StyleController = Me.lyMaster
        Me.chkPOSSolvadex.TabIndex = 34
        '
        'chkIsCoverPlus
        '
        Me.chkIsCoverPlus.Location = New System.Drawing.Point(24, 552)
        Me.chkIsCoverPlus.Margin = New System.Windows.Forms.Padding(2)
        Me.chkIsCoverPlus.Name = "chkIsCoverPlus"
        Me.chkIsCoverPlus.Properties.Caption = "Cover Plus"
        Me.chkIsCoverPlus.Properties.ReadOnly = True
        Me.chkIsCoverPlus.Size = New System.Drawing.Size(270, 20)
        Me.chkIsCoverPlus.StyleController = Me.lyMaster
        Me.chkIsCoverPlus.TabIndex = 32
        '
        'chkMYEGEISIntegration
        '
        Me.chkMYEGEISIntegration.Location = New System.Drawing.Point(24, 288)
        Me.chkMYEGEISIntegration.Name = "chkMYEGEISIntegration"
        Me.chkMYEGEISIntegration.Properties.Caption = "POS - MYEG EIS Integration"
        Me.chkMYEGEISIntegration.Properties.ReadOnly = True
        Me.chkMYEGEISIntegration.Size = New System.Drawing.Size(270, 20)
        Me.chkMYEGEISIntegration.StyleController = Me.lyMaster
        Me.chkMYEGEISIntegration.TabIndex = 31
        '
        'txtPOSINCardIntegration
        '
        Me.txtPOSINCardIntegration.Location = New System.Drawing.Point(24, 264)
        Me.txtPOSINCardIntegration.Name = "txtPOSINCardIntegration"
        Me.txtPOSINCardIntegration.Properties.Caption = "POS - INCard Integration"
        Me.txtPOSINCardIntegration.Properties.ReadOnly = True
        Me.txtPOSINCardIntegration.Size = New System.Drawing.Size(270, 20)
        Me.txtPOSINCardIntegration.StyleController = Me.lyMaster
        Me.txtPOSINCardIntegration.TabIndex = 30
        '
        'txtPOSCCTVIntegration
        '
        Me.txtPOSCCTVIntegration.Location = New System.Drawing.Point(24, 240)
        Me.txtPOSCCTVIntegration.Name = "txtPOSCCTVIntegration"
        Me.txtPOSCCTVIntegration.Properties.Caption = "POS - CCTV Integration"
        Me.txtPOSCCTVIntegration.Properties.ReadOnly = True
        Me.txtPOSCCTVIntegration.Size = New System.Drawing.Size(270, 20)
        Me.txtPOSCCTVIntegration.StyleController = Me.lyMaster
        Me.txtPOSCCTVIntegration.TabIndex = 29
        '
        'txtServiceProviderContactPerson
        '
        Me.txtServiceProviderContactPerson.Location = New System.Drawing.Point(140, 645)
        Me.txtServiceProviderContactPerson.Name = "txtServiceProviderContactPerson"
        Me.txtServiceProviderContactPerson.Properties.ReadOnly = True
        Me.txtServiceProviderContactPerson.Size = New System.Drawing.Size(154, 20)
        Me.txtServiceProviderContactPerson.StyleController = Me.lyMaster
        Me.txtServiceProviderContactPerson.TabIndex = 26
        '
        'txtProductLicenseUserCount
        '
        Me.txtProductLicenseUserCount.Location = New System.Drawing.Point(140, 192)
        Me.txtProductLicenseUserCount.Name = "txtProductLicenseUserCount"
        Me.txtProductLicenseUserCount.Properties.ReadOnly = True
        Me.txtProductLicenseUserCount.Size = New System.Drawing.Size(154, 20)
        Me.txtProductLicenseUserCount.StyleController = Me.lyMaster
        Me.txtProductLicenseUserCount.TabIndex = 25
        '
        'txtProductActivationDate
        '
        Me.txtProductActivationDate.EditValue = Nothing
        Me.txtProductActivationDate.Location = New System.Drawing.Point(140, 144)
        Me.txtProductActivationDate.Name = "txtProductActivationDate"
        Me.txtProductActivationDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtProductActivationDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtProductActivationDate.Properties.ReadOnly = True
        Me.txtProductActivationDate.Size = New System.Drawing.Size(154, 20)
        Me.txtProductActivationDate.StyleController = Me.lyMaster
        Me.txtProductActivationDate.TabIndex = 23
        '
        'txtProductSerialKey
        '
        Me.txtProductSerialKey.Location = New System.Drawing.Point(140, 72)
        Me.txtProductSerialKey.Name = "txtProductSerialKey"
        Me.txtProductSerialKey.Properties.ReadOnly = True
        Me.txtProductSerialKey.Size = New System.Drawing.Size(154, 20)
        Me.txtProductSerialKey.StyleController = Me.lyMaster
        Me.txtProductSerialKey.TabIndex = 22
        '
        'txtProductIsActivate
        '
        Me.txtProductIsActivate.Location = New System.Drawing.Point(24, 45)
        Me.txtProductIsActivate.Name = "txtProductIsActivate"
        Me.txtProductIsActivate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtProductIsActivate.Properties.Appearance.Options.UseFont = True
        Me.txtProductIsActivate.Properties.Caption = "Product Activation"
        Me.txtProductIsActivate.Properties.ReadOnly = True
        Me.txtProductIsActivate.Size = New System.Drawing.Size(270, 23)
        Me.txtProductIsActivate.StyleController = Me.lyMaster
        Me.txtProductIsActivate.TabIndex = 21
        '
        'txtProductRegisteredToCompanyROC
        '
        Me.txtProductRegisteredToCompanyROC.Location = New System.Drawing.Point(140, 120)
        Me.txtProductRegisteredToCompanyROC.Name = "txtProductRegisteredToCompanyROC"
        Me.txtProductRegisteredToCompanyROC.Properties.ReadOnly = True
        Me.txtProductRegisteredToCompanyROC.Size = New System.Drawing.Size(154, 20)
        Me.txtProductRegisteredToCompanyROC.StyleController = Me.lyMaster
        Me.txtProductRegisteredToCompanyROC.TabIndex = 20
        '
        'txtProductRegisteredToCompanyName
        '
        Me.txtProductRegisteredToCompanyName.Location = New System.Drawing.Point(140, 96)
        Me.txtProductRegisteredToCompanyName.Name = "txtProductRegisteredToCompanyName"
        Me.txtProductRegisteredToCompanyName.Properties.ReadOnly = True
        Me.txtProductRegisteredToCompanyName.Size = New System.Drawing.Size(154, 20)
        Me.txtProductRegisteredToCompanyName.StyleController = Me.lyMaster
        Me.txtProductRegisteredToCompanyName.TabIndex = 19
        '
        'txtCoverSerialKey
        '
        Me.txtCoverSerialKey.Location = New System.Drawing.Point(140, 432)
        Me.txtCoverSerialKey.Name = "txtCoverSerialKey"
        Me.txtCoverSerialKey.Properties.ReadOnly = True
        Me.txtCoverSerialKey.Size = New System.Drawing.Size(154, 20)
        Me.txtCoverSerialKey.StyleController = Me.lyMaster
        Me.txtCoverSerialKey.TabIndex = 18
        '
        'txtCoverActivateDate
        '
        Me.txtCoverActivateDate.EditValue = Nothing
        Me.txtCoverActivateDate.Location = New System.Drawing.Point(140, 456)
        Me.txtCoverActivateDate.Name = "txtCoverActivateDate"
        Me.txtCoverActivateDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCoverActivateDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCoverActivateDate.Properties.ReadOnly = True
        Me.txtCoverActivateDate.Size = New System.Drawing.Size(154, 20)
        Me.txtCoverActivateDate.StyleController = Me.lyMaster
        Me.txtCoverActivateDate.TabIndex = 17
        '
        'txtCoverYearVersion
        '
        Me.txtCoverYearVersion.Location = New System.Drawing.Point(140, 528)
        Me.txtCoverYearVersion.Name = "txtCoverYearVersion"
        Me.txtCoverYearVersion.Properties.ReadOnly = True
        Me.txtCoverYearVersion.Size = New System.Drawing.Size(154, 20)
        Me.txtCoverYearVersion.StyleController = Me.lyMaster
        Me.txtCoverYearVersion.TabIndex = 16
        '
        'txtServiceProviderEmail
        '
        Me.txtServiceProviderEmail.Location = New System.Drawing.Point(140, 717)
        Me.txtServiceProviderEmail.Name = "txtServiceProviderEmail"
        Me.txtServiceProviderEmail.Properties.ReadOnly = True
        Me.txtServiceProviderEmail.Size = New System.Drawing.Size(154, 20)
        Me.txtServiceProviderEmail.StyleController = Me.lyMaster
        Me.txtServiceProviderEmail.TabIndex = 15
        '
        'txtServiceProviderSmartAccWebSite
        '
        Me.txtServiceProviderSmartAccWebSite.Location = New System.Drawing.Point(140, 765)
        Me.txtServiceProviderSmartAccWebSite.Name = "txtServiceProviderSmartAccWebSite"
        Me.txtServiceProviderSmartAccWebSite.Properties.ReadOnly = True
        Me.txtServiceProviderSmartAccWebSite.Size = New System.Drawing.Size(154, 20)
        Me.txtServiceProviderSmartAccWebSite.StyleController = Me.lyMaster
        Me.txtServiceProviderSmartAccWebSite.TabIndex = 14
        '
        'txtServiceProviderName
        '
        Me.txtServiceProviderName.Location = New System.Drawing.Point(140, 621)
        Me.txtServiceProviderName.Name = "txtServiceProviderName"
        Me.txtServiceProviderName.Properties.ReadOnly = True
        Me.txtServiceProviderName.Size = New System.Drawing.Size(154, 20)
        Me.txtServiceProviderName.StyleController = Me.lyMaster
        Me.txtServiceProviderName.TabIndex = 13
        '
        'txtServiceProviderFax
        '
        Me.txtServiceProviderFax.Location = New System.Drawing.Point(140, 693)
        Me.txtServiceProviderFax.Name = "txtServiceProviderFax"
        Me.txtServiceProviderFax.Properties.ReadOnly = True
        Me.txtServiceProviderFax.Size = New System.Drawing.Size(154, 20)
        Me.txtServiceProviderFax.StyleController = Me.lyMaster
        Me.txtServiceProviderFax.TabIndex = 12
        '
        'txtServiceProviderTelephone
        '
        Me.txtServiceProviderTelephone.Location = New System.Drawing.Point(140, 669)
        Me.txtServiceProviderTelephone.Name = "txtServiceProviderTelephone"
        Me.txtServiceProviderTelephone.Properties.ReadOnly = True
        Me.txtServiceProviderTelephone.Size = New System.Drawing.Size(154, 20)
        Me.txtServiceProviderTelephone.StyleController = Me.lyMaster
        Me.txtServiceProviderTelephone.TabIndex = 11
        '
        'txtServiceProviderWebSite
        '
        Me.txtServiceProviderWebSite.Location = New System.Drawing.Point(140, 741)
        Me.txtServiceProviderWebSite.Name = "txtServiceProviderWebSite"
        Me.txtServiceProviderWebSite.Properties.ReadOnly = True
        Me.txtServiceProviderWebSite.Size = New System.Drawing.Size(154, 20)
        Me.txtServiceProviderWebSite.StyleController = Me.lyMaster
        Me.txtServiceProviderWebSite.TabIndex = 10
        '
        'txtCoverValidSubscriber
        '
        Me.txtCoverValidSubscriber.Location = New System.Drawing.Point(24, 405)
        Me.txtCoverValidSubscriber.Name = "txtCoverValidSubscriber"
        Me.txtCoverValidSubscriber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCoverValidSubscriber.Properties.Appearance.Options.UseFont = True
        Me.txtCoverValidSubscriber.Properties.Caption = "Valid Cover Subscriber"
        Me.txtCoverValidSubscriber.Properties.ReadOnly = True
        Me.txtCoverValidSubscriber.Size = New System.Drawing.Size(270, 23)
        Me.txtCoverValidSubscriber.StyleController = Me.lyMaster
        Me.txtCoverValidSubscriber.TabIndex = 9
        '
        'txtProductVersion
        '
        Me.txtProductVersion.Location = New System.Drawing.Point(140, 216)
        Me.txtProductVersion.Name = "txtProductVersion"
        Me.txtProductVersion.Properties.ReadOnly = True
        Me.txtProductVersion.Size = New System.Drawing.Size(154, 20)
        Me.txtProductVersion.StyleController = Me.lyMaster
        Me.txtProductVersion.TabIndex = 7
        '
        'txtCoverDaysToExpire
        '
        Me.txtCoverDaysToExpire.Location = New System.Drawing.Point(140, 504)
        Me.txtCoverDaysToExpire.Name = "txtCoverDaysToExpire"
        Me.txtCoverDaysToExpire.Properties.ReadOnly = True
        Me.txtCoverDaysToExpire.Size = New System.Drawing.Size(154, 20)
        Me.txtCoverDaysToExpire.StyleController = Me.lyMaster
        Me.txtCoverDaysToExpire.TabIndex = 6
        '
        'txtCoverExpiryDate
        '
        Me.txtCoverExpiryDate.EditValue = Nothing
        Me.txtCoverExpiryDate.Location = New System.Drawing.Point(140, 480)
        Me.txtCoverExpiryDate.Name = "txtCoverExpiryDate"
        Me.txtCoverExpiryDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCoverExpiryDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCoverExpiryDate.Properties.ReadOnly = True
        Me.txtCoverExpiryDate.Size = New System.Drawing.Size(154, 20)
        Me.txtCoverExpiryDate.StyleController = Me.lyMaster
        Me.txtCoverExpiryDate.TabIndex = 5
        '
        'chkProductTwoInOneKey
        '
        Me.chkProductTwoInOneKey.Location = New System.Drawing.Point(24, 168)
        Me.chkProductTwoInOneKey.Name = "chkProductTwoInOneKey"
        Me.chkProductTwoInOneKey.Properties.Caption = "Standalone"
        Me.chkProductTwoInOneKey.Properties.ReadOnly = True
        Me.chkProductTwoInOneKey.Size = New System.Drawing.Size(270, 20)
        Me.chkProductTwoInOneKey.StyleController = Me.lyMaster
        Me.chkProductTwoInOneKey.TabIndex = 33
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlGroup4})
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(318, 809)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CaptionImageOptions.Image = CType(resources.GetObject("LayoutControlGroup2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LayoutControlGroup2.CustomizationFormText = "Smart Cover Information"
        Me.LayoutControlGroup2.ExpandButtonVisible = True
        Me.LayoutControlGroup2.ExpandOnDoubleClick = True
        Me.LayoutControlGroup2.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem6, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem25})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 360)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(298, 216)
        Me.LayoutControlGroup2.Text = "Smart Cover Information"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtCoverExpiryDate
        Me.LayoutControlItem2.CustomizationFormText = "Expiry Date"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 75)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem2.Text = "Expiry Date"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtCoverDaysToExpire
        Me.LayoutControlItem3.CustomizationFormText = "Days to Expire"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 99)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem3.Text = "Days to Expire"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtCoverValidSubscriber
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(274, 27)
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.txtCoverYearVersion
        Me.LayoutControlItem13.CustomizationFormText = "Covered Year Version"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 123)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem13.Text = "Covered Year Version"
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtCoverActivateDate
        Me.LayoutControlItem14.CustomizationFormText = "Activation Date"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 51)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem14.Text = "Activation Date"
        Me.LayoutControlItem14.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.txtCoverSerialKey
        Me.LayoutControlItem15.CustomizationFormText = "Serial Key"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 27)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem15.Text = "Serial Key"
        Me.LayoutControlItem15.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.chkIsCoverPlus
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 147)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CaptionImageOptions.Image = CType(resources.GetObject("LayoutControlGroup3.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LayoutControlGroup3.CustomizationFormText = "Service Provider Information"
        Me.LayoutControlGroup3.ExpandButtonVisible = True
        Me.LayoutControlGroup3.ExpandOnDoubleClick = True
        Me.LayoutControlGroup3.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlItem7, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 576)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(298, 213)
        Me.LayoutControlGroup3.Text = "Service Provider Information"
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtServiceProviderFax
        Me.LayoutControlItem9.CustomizationFormText = "Fax"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem9.Text = "Fax"
        Me.LayoutControlItem9.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtServiceProviderTelephone
        Me.LayoutControlItem8.CustomizationFormText = "Telephone"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem8.Text = "Telephone"
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.txtServiceProviderName
        Me.LayoutControlItem10.CustomizationFormText = "Name"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem10.Text = "Name"
        Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtServiceProviderWebSite
        Me.LayoutControlItem7.CustomizationFormText = "Web Site"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem7.Text = "Web Site"
        Me.LayoutControlItem7.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.txtServiceProviderSmartAccWebSite
        Me.LayoutControlItem11.CustomizationFormText = "Smart-Acc Web Site"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem11.Text = "Smart-Acc Web Site"
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtServiceProviderEmail
        Me.LayoutControlItem12.CustomizationFormText = "Email"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem12.Text = "Email"
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtServiceProviderContactPerson
        Me.LayoutControlItem1.CustomizationFormText = "Contact Person"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem1.Text = "Contact Person"
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CaptionImageOptions.Image = CType(resources.GetObject("LayoutControlGroup4.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.LayoutControlGroup4.CustomizationFormText = "Product Information"
        Me.LayoutControlGroup4.ExpandButtonVisible = True
        Me.LayoutControlGroup4.ExpandOnDoubleClick = True
        Me.LayoutControlGroup4.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem17, Me.LayoutControlItem16, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem4, Me.LayoutControlItem22, Me.LayoutControlItem24, Me.LayoutControlItem5, Me.LayoutControlItem23, Me.LayoutControlItem21, Me.LayoutControlItem26, Me.LayoutControlItem27})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(298, 360)
        Me.LayoutControlGroup4.Text = "Product Information"
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.txtProductRegisteredToCompanyROC
        Me.LayoutControlItem17.CustomizationFormText = "ROC"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 75)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem17.Text = "ROC"
        Me.LayoutControlItem17.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.txtProductRegisteredToCompanyName
        Me.LayoutControlItem16.CustomizationFormText = "Registered to"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 51)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem16.Text = "Registered to"
        Me.LayoutControlItem16.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.txtProductIsActivate
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(274, 27)
        Me.LayoutControlItem18.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.txtProductSerialKey
        Me.LayoutControlItem19.CustomizationFormText = "Serial Key"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 27)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem19.Text = "Serial Key"
        Me.LayoutControlItem19.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.txtProductActivationDate
        Me.LayoutControlItem20.CustomizationFormText = "Activation Date"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 99)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem20.Text = "Activation Date"
        Me.LayoutControlItem20.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtProductVersion
        Me.LayoutControlItem4.CustomizationFormText = "Product Version"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 171)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem4.Text = "Product Version"
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.txtProductLicenseUserCount
        Me.LayoutControlItem22.CustomizationFormText = "License User Count"
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 147)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem22.Text = "License User Count"
        Me.LayoutControlItem22.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(104, 13)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.txtPOSCCTVIntegration
        Me.LayoutControlItem24.CustomizationFormText = "LayoutControlItem24"
        Me.LayoutControlItem24.Location = New System.Drawing.Point(0, 195)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem24.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtPOSINCardIntegration
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 219)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.chkMYEGEISIntegration
        Me.LayoutControlItem23.CustomizationFormText = "LayoutControlItem23"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 243)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem23.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.chkProductTwoInOneKey
        Me.LayoutControlItem21.Location = New System.Drawing.Point(0, 123)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.chkPOSSolvadex
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 267)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextVisible = False
        '
        'chkPOSWebAPI
        '
        Me.chkPOSWebAPI.Location = New System.Drawing.Point(24, 336)
        Me.chkPOSWebAPI.Name = "chkPOSWebAPI"
        Me.chkPOSWebAPI.Properties.Caption = "POS - Web API"
        Me.chkPOSWebAPI.Properties.ReadOnly = True
        Me.chkPOSWebAPI.Size = New System.Drawing.Size(270, 20)
        Me.chkPOSWebAPI.StyleController = Me.lyMaster
        Me.chkPOSWebAPI.TabIndex = 35
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.chkPOSWebAPI
        Me.LayoutControlItem27.Location = New System.Drawing.Point(0, 291)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(274, 24)
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextVisible = False
        '
        'SmartCoverInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lyMaster)
        Me.Name = "SmartCoverInfo"
        Me.Size = New System.Drawing.Size(335, 704)
        CType(Me.lyMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lyMaster.ResumeLayout(False)
        CType(Me.chkPOSSolvadex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsCoverPlus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMYEGEISIntegration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOSINCardIntegration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOSCCTVIntegration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProviderContactPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductLicenseUserCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductActivationDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductActivationDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductSerialKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductIsActivate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductRegisteredToCompanyROC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductRegisteredToCompanyName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverSerialKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverActivateDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverActivateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverYearVersion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProviderEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProviderSmartAccWebSite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProviderName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProviderFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProviderTelephone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServiceProviderWebSite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverValidSubscriber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductVersion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverDaysToExpire.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverExpiryDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoverExpiryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProductTwoInOneKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPOSWebAPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lyMaster As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtCoverDaysToExpire As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCoverExpiryDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtProductVersion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCoverValidSubscriber As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtServiceProviderName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderTelephone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtServiceProviderWebSite As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtServiceProviderSmartAccWebSite As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtServiceProviderEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCoverYearVersion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCoverActivateDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCoverSerialKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtProductRegisteredToCompanyROC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProductRegisteredToCompanyName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtProductIsActivate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtProductSerialKey As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtProductActivationDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtProductLicenseUserCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtServiceProviderContactPerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtPOSCCTVIntegration As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtPOSINCardIntegration As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkMYEGEISIntegration As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkIsCoverPlus As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkProductTwoInOneKey As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkPOSSolvadex As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkPOSWebAPI As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem

End Class
