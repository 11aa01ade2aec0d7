<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInCardFullInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInCardFullInfo))
        Me.txtInCardRefererNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtcardNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.txtICNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtMobileNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtPostCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtState = New DevExpress.XtraEditors.TextEdit()
        Me.txtRemarks = New DevExpress.XtraEditors.TextEdit()
        Me.txtDOB = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPriceLevel = New DevExpress.XtraEditors.TextEdit()
        Me.txtMemberLevel = New DevExpress.XtraEditors.TextEdit()
        Me.txtExpiryDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtPackage = New DevExpress.XtraEditors.TextEdit()
        Me.txtRegisteredOutlet = New DevExpress.XtraEditors.TextEdit()
        Me.txtStatus = New DevExpress.XtraEditors.TextEdit()
        Me.txtRegisteredDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtOwnerID = New DevExpress.XtraEditors.TextEdit()
        Me.txtRemarks2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPointBalance = New DevExpress.XtraEditors.TextEdit()
        Me.txtPointValueBalance = New DevExpress.XtraEditors.TextEdit()
        Me.txtCreditBalance = New DevExpress.XtraEditors.TextEdit()
        Me.chkStampEnable = New System.Windows.Forms.CheckBox()
        Me.chkPrepaidActive = New System.Windows.Forms.CheckBox()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtSalutation = New DevExpress.XtraEditors.TextEdit()
        Me.txtLastname = New DevExpress.XtraEditors.TextEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.htmlPackageNotification = New DevExpress.XtraEditors.HtmlContentControl()
        CType(Me.txtInCardRefererNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtICNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobileNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDOB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriceLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMemberLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExpiryDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPackage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegisteredOutlet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegisteredDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOwnerID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemarks2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPointBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPointValueBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreditBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtSalutation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.htmlPackageNotification, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInCardRefererNo
        '
        Me.txtInCardRefererNo.Location = New System.Drawing.Point(21, 532)
        Me.txtInCardRefererNo.Name = "txtInCardRefererNo"
        Me.txtInCardRefererNo.Properties.AdvancedModeOptions.Label = "INCard Referer No"
        Me.txtInCardRefererNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtInCardRefererNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInCardRefererNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtInCardRefererNo.Properties.Appearance.Options.UseFont = True
        Me.txtInCardRefererNo.Properties.ReadOnly = True
        Me.txtInCardRefererNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtInCardRefererNo.Size = New System.Drawing.Size(430, 40)
        Me.txtInCardRefererNo.TabIndex = 4
        Me.txtInCardRefererNo.Visible = False
        '
        'txtcardNo
        '
        Me.txtcardNo.Location = New System.Drawing.Point(25, 24)
        Me.txtcardNo.Name = "txtcardNo"
        Me.txtcardNo.Properties.AdvancedModeOptions.Label = "INCard No"
        Me.txtcardNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtcardNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcardNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtcardNo.Properties.Appearance.Options.UseFont = True
        Me.txtcardNo.Properties.ReadOnly = True
        Me.txtcardNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtcardNo.Size = New System.Drawing.Size(423, 40)
        Me.txtcardNo.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(25, 84)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.AdvancedModeOptions.Label = "First Name"
        Me.txtName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Properties.Appearance.Options.UseBackColor = True
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.ReadOnly = True
        Me.txtName.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtName.Size = New System.Drawing.Size(138, 40)
        Me.txtName.TabIndex = 5
        '
        'txtICNo
        '
        Me.txtICNo.Location = New System.Drawing.Point(25, 144)
        Me.txtICNo.Name = "txtICNo"
        Me.txtICNo.Properties.AdvancedModeOptions.Label = "ID No"
        Me.txtICNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtICNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtICNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtICNo.Properties.Appearance.Options.UseFont = True
        Me.txtICNo.Properties.ReadOnly = True
        Me.txtICNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtICNo.Size = New System.Drawing.Size(208, 40)
        Me.txtICNo.TabIndex = 8
        '
        'txtMobileNo
        '
        Me.txtMobileNo.Location = New System.Drawing.Point(25, 204)
        Me.txtMobileNo.Name = "txtMobileNo"
        Me.txtMobileNo.Properties.AdvancedModeOptions.Label = "Mobile No"
        Me.txtMobileNo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtMobileNo.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobileNo.Properties.Appearance.Options.UseBackColor = True
        Me.txtMobileNo.Properties.Appearance.Options.UseFont = True
        Me.txtMobileNo.Properties.ReadOnly = True
        Me.txtMobileNo.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtMobileNo.Size = New System.Drawing.Size(208, 40)
        Me.txtMobileNo.TabIndex = 2
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(240, 204)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.AdvancedModeOptions.Label = "Email"
        Me.txtEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEmail.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.txtEmail.Properties.Appearance.Options.UseFont = True
        Me.txtEmail.Properties.ReadOnly = True
        Me.txtEmail.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtEmail.Size = New System.Drawing.Size(208, 40)
        Me.txtEmail.TabIndex = 3
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(149, 370)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Properties.AdvancedModeOptions.Label = "City"
        Me.txtCity.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCity.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Properties.Appearance.Options.UseBackColor = True
        Me.txtCity.Properties.Appearance.Options.UseFont = True
        Me.txtCity.Properties.ReadOnly = True
        Me.txtCity.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCity.Size = New System.Drawing.Size(141, 40)
        Me.txtCity.TabIndex = 13
        '
        'txtPostCode
        '
        Me.txtPostCode.Location = New System.Drawing.Point(25, 370)
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Properties.AdvancedModeOptions.Label = "Post Code"
        Me.txtPostCode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPostCode.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPostCode.Properties.Appearance.Options.UseBackColor = True
        Me.txtPostCode.Properties.Appearance.Options.UseFont = True
        Me.txtPostCode.Properties.ReadOnly = True
        Me.txtPostCode.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPostCode.Size = New System.Drawing.Size(118, 40)
        Me.txtPostCode.TabIndex = 14
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(296, 370)
        Me.txtState.Name = "txtState"
        Me.txtState.Properties.AdvancedModeOptions.Label = "State"
        Me.txtState.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtState.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.Properties.Appearance.Options.UseBackColor = True
        Me.txtState.Properties.Appearance.Options.UseFont = True
        Me.txtState.Properties.ReadOnly = True
        Me.txtState.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtState.Size = New System.Drawing.Size(152, 40)
        Me.txtState.TabIndex = 15
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(25, 479)
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Properties.AdvancedModeOptions.Label = "Remark"
        Me.txtRemarks.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRemarks.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks.Properties.Appearance.Options.UseBackColor = True
        Me.txtRemarks.Properties.Appearance.Options.UseFont = True
        Me.txtRemarks.Properties.MaxLength = 50
        Me.txtRemarks.Properties.ReadOnly = True
        Me.txtRemarks.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtRemarks.Size = New System.Drawing.Size(423, 40)
        Me.txtRemarks.TabIndex = 18
        '
        'txtDOB
        '
        Me.txtDOB.Location = New System.Drawing.Point(240, 144)
        Me.txtDOB.Name = "txtDOB"
        Me.txtDOB.Properties.AdvancedModeOptions.Label = "DOB"
        Me.txtDOB.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDOB.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDOB.Properties.Appearance.Options.UseBackColor = True
        Me.txtDOB.Properties.Appearance.Options.UseFont = True
        Me.txtDOB.Properties.ReadOnly = True
        Me.txtDOB.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDOB.Size = New System.Drawing.Size(208, 40)
        Me.txtDOB.TabIndex = 87
        '
        'txtAddress1
        '
        Me.txtAddress1.Location = New System.Drawing.Point(25, 259)
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Properties.AdvancedModeOptions.Label = "Address 1 (Unit No, Building Name, Street Name)" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtAddress1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtAddress1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress1.Properties.Appearance.Options.UseBackColor = True
        Me.txtAddress1.Properties.Appearance.Options.UseFont = True
        Me.txtAddress1.Properties.ReadOnly = True
        Me.txtAddress1.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAddress1.Size = New System.Drawing.Size(423, 40)
        Me.txtAddress1.TabIndex = 88
        '
        'txtAddress2
        '
        Me.txtAddress2.Location = New System.Drawing.Point(25, 314)
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Properties.AdvancedModeOptions.Label = "Address2 (Residential" & Global.Microsoft.VisualBasic.ChrW(160) & "Area" & Global.Microsoft.VisualBasic.ChrW(160) & "Name)"
        Me.txtAddress2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtAddress2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress2.Properties.Appearance.Options.UseBackColor = True
        Me.txtAddress2.Properties.Appearance.Options.UseFont = True
        Me.txtAddress2.Properties.ReadOnly = True
        Me.txtAddress2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAddress2.Size = New System.Drawing.Size(423, 40)
        Me.txtAddress2.TabIndex = 89
        '
        'txtPriceLevel
        '
        Me.txtPriceLevel.Location = New System.Drawing.Point(21, 587)
        Me.txtPriceLevel.Name = "txtPriceLevel"
        Me.txtPriceLevel.Properties.AdvancedModeOptions.Label = "Price Level"
        Me.txtPriceLevel.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPriceLevel.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriceLevel.Properties.Appearance.Options.UseBackColor = True
        Me.txtPriceLevel.Properties.Appearance.Options.UseFont = True
        Me.txtPriceLevel.Properties.ReadOnly = True
        Me.txtPriceLevel.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPriceLevel.Size = New System.Drawing.Size(208, 40)
        Me.txtPriceLevel.TabIndex = 90
        Me.txtPriceLevel.Visible = False
        '
        'txtMemberLevel
        '
        Me.txtMemberLevel.Location = New System.Drawing.Point(243, 587)
        Me.txtMemberLevel.Name = "txtMemberLevel"
        Me.txtMemberLevel.Properties.AdvancedModeOptions.Label = "Member Level"
        Me.txtMemberLevel.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtMemberLevel.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemberLevel.Properties.Appearance.Options.UseBackColor = True
        Me.txtMemberLevel.Properties.Appearance.Options.UseFont = True
        Me.txtMemberLevel.Properties.ReadOnly = True
        Me.txtMemberLevel.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtMemberLevel.Size = New System.Drawing.Size(208, 40)
        Me.txtMemberLevel.TabIndex = 91
        Me.txtMemberLevel.Visible = False
        '
        'txtExpiryDate
        '
        Me.txtExpiryDate.Location = New System.Drawing.Point(243, 204)
        Me.txtExpiryDate.Name = "txtExpiryDate"
        Me.txtExpiryDate.Properties.AdvancedModeOptions.Label = "Expiry Date"
        Me.txtExpiryDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtExpiryDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpiryDate.Properties.Appearance.Options.UseBackColor = True
        Me.txtExpiryDate.Properties.Appearance.Options.UseFont = True
        Me.txtExpiryDate.Properties.ReadOnly = True
        Me.txtExpiryDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtExpiryDate.Size = New System.Drawing.Size(208, 40)
        Me.txtExpiryDate.TabIndex = 92
        Me.txtExpiryDate.Visible = False
        '
        'txtPackage
        '
        Me.txtPackage.Location = New System.Drawing.Point(21, 370)
        Me.txtPackage.Name = "txtPackage"
        Me.txtPackage.Properties.AdvancedModeOptions.Label = "Member Tier"
        Me.txtPackage.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPackage.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPackage.Properties.Appearance.Options.UseBackColor = True
        Me.txtPackage.Properties.Appearance.Options.UseFont = True
        Me.txtPackage.Properties.ReadOnly = True
        Me.txtPackage.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPackage.Size = New System.Drawing.Size(430, 40)
        Me.txtPackage.TabIndex = 94
        Me.txtPackage.Visible = False
        '
        'txtRegisteredOutlet
        '
        Me.txtRegisteredOutlet.Location = New System.Drawing.Point(21, 259)
        Me.txtRegisteredOutlet.Name = "txtRegisteredOutlet"
        Me.txtRegisteredOutlet.Properties.AdvancedModeOptions.Label = "Registered Outlet"
        Me.txtRegisteredOutlet.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRegisteredOutlet.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisteredOutlet.Properties.Appearance.Options.UseBackColor = True
        Me.txtRegisteredOutlet.Properties.Appearance.Options.UseFont = True
        Me.txtRegisteredOutlet.Properties.ReadOnly = True
        Me.txtRegisteredOutlet.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtRegisteredOutlet.Size = New System.Drawing.Size(430, 40)
        Me.txtRegisteredOutlet.TabIndex = 96
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(25, 424)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Properties.AdvancedModeOptions.Label = "Status"
        Me.txtStatus.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtStatus.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.Properties.Appearance.Options.UseBackColor = True
        Me.txtStatus.Properties.Appearance.Options.UseFont = True
        Me.txtStatus.Properties.ReadOnly = True
        Me.txtStatus.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtStatus.Size = New System.Drawing.Size(423, 40)
        Me.txtStatus.TabIndex = 98
        '
        'txtRegisteredDate
        '
        Me.txtRegisteredDate.Location = New System.Drawing.Point(21, 204)
        Me.txtRegisteredDate.Name = "txtRegisteredDate"
        Me.txtRegisteredDate.Properties.AdvancedModeOptions.Label = "Registered Date"
        Me.txtRegisteredDate.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRegisteredDate.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisteredDate.Properties.Appearance.Options.UseBackColor = True
        Me.txtRegisteredDate.Properties.Appearance.Options.UseFont = True
        Me.txtRegisteredDate.Properties.ReadOnly = True
        Me.txtRegisteredDate.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtRegisteredDate.Size = New System.Drawing.Size(208, 40)
        Me.txtRegisteredDate.TabIndex = 99
        '
        'txtOwnerID
        '
        Me.txtOwnerID.Location = New System.Drawing.Point(21, 24)
        Me.txtOwnerID.Name = "txtOwnerID"
        Me.txtOwnerID.Properties.AdvancedModeOptions.Label = "Owner ID"
        Me.txtOwnerID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtOwnerID.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOwnerID.Properties.Appearance.Options.UseBackColor = True
        Me.txtOwnerID.Properties.Appearance.Options.UseFont = True
        Me.txtOwnerID.Properties.ReadOnly = True
        Me.txtOwnerID.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtOwnerID.Size = New System.Drawing.Size(430, 40)
        Me.txtOwnerID.TabIndex = 100
        '
        'txtRemarks2
        '
        Me.txtRemarks2.Location = New System.Drawing.Point(25, 532)
        Me.txtRemarks2.Name = "txtRemarks2"
        Me.txtRemarks2.Properties.AdvancedModeOptions.Label = "Remarks 2"
        Me.txtRemarks2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRemarks2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRemarks2.Properties.Appearance.Options.UseBackColor = True
        Me.txtRemarks2.Properties.Appearance.Options.UseFont = True
        Me.txtRemarks2.Properties.MaxLength = 50
        Me.txtRemarks2.Properties.ReadOnly = True
        Me.txtRemarks2.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtRemarks2.Size = New System.Drawing.Size(423, 40)
        Me.txtRemarks2.TabIndex = 102
        '
        'txtPointBalance
        '
        Me.txtPointBalance.Location = New System.Drawing.Point(21, 84)
        Me.txtPointBalance.Name = "txtPointBalance"
        Me.txtPointBalance.Properties.AdvancedModeOptions.Label = "Point Balance"
        Me.txtPointBalance.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPointBalance.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointBalance.Properties.Appearance.Options.UseBackColor = True
        Me.txtPointBalance.Properties.Appearance.Options.UseFont = True
        Me.txtPointBalance.Properties.ReadOnly = True
        Me.txtPointBalance.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPointBalance.Size = New System.Drawing.Size(208, 40)
        Me.txtPointBalance.TabIndex = 107
        '
        'txtPointValueBalance
        '
        Me.txtPointValueBalance.Location = New System.Drawing.Point(243, 84)
        Me.txtPointValueBalance.Name = "txtPointValueBalance"
        Me.txtPointValueBalance.Properties.AdvancedModeOptions.Label = "Point Value Balance"
        Me.txtPointValueBalance.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPointValueBalance.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPointValueBalance.Properties.Appearance.Options.UseBackColor = True
        Me.txtPointValueBalance.Properties.Appearance.Options.UseFont = True
        Me.txtPointValueBalance.Properties.ReadOnly = True
        Me.txtPointValueBalance.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtPointValueBalance.Size = New System.Drawing.Size(208, 40)
        Me.txtPointValueBalance.TabIndex = 108
        '
        'txtCreditBalance
        '
        Me.txtCreditBalance.Location = New System.Drawing.Point(21, 144)
        Me.txtCreditBalance.Name = "txtCreditBalance"
        Me.txtCreditBalance.Properties.AdvancedModeOptions.Label = "Credit Balance"
        Me.txtCreditBalance.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCreditBalance.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditBalance.Properties.Appearance.Options.UseBackColor = True
        Me.txtCreditBalance.Properties.Appearance.Options.UseFont = True
        Me.txtCreditBalance.Properties.ReadOnly = True
        Me.txtCreditBalance.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtCreditBalance.Size = New System.Drawing.Size(430, 40)
        Me.txtCreditBalance.TabIndex = 109
        '
        'chkStampEnable
        '
        Me.chkStampEnable.AutoCheck = False
        Me.chkStampEnable.AutoSize = True
        Me.chkStampEnable.BackColor = System.Drawing.Color.Transparent
        Me.chkStampEnable.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStampEnable.Location = New System.Drawing.Point(21, 335)
        Me.chkStampEnable.Margin = New System.Windows.Forms.Padding(2)
        Me.chkStampEnable.Name = "chkStampEnable"
        Me.chkStampEnable.Size = New System.Drawing.Size(119, 21)
        Me.chkStampEnable.TabIndex = 111
        Me.chkStampEnable.Text = "Stamp Enable"
        Me.chkStampEnable.UseVisualStyleBackColor = False
        '
        'chkPrepaidActive
        '
        Me.chkPrepaidActive.AutoCheck = False
        Me.chkPrepaidActive.AutoSize = True
        Me.chkPrepaidActive.BackColor = System.Drawing.Color.Transparent
        Me.chkPrepaidActive.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrepaidActive.Location = New System.Drawing.Point(243, 333)
        Me.chkPrepaidActive.Margin = New System.Windows.Forms.Padding(2)
        Me.chkPrepaidActive.Name = "chkPrepaidActive"
        Me.chkPrepaidActive.Size = New System.Drawing.Size(128, 21)
        Me.chkPrepaidActive.TabIndex = 113
        Me.chkPrepaidActive.Text = "Pre Active Card"
        Me.chkPrepaidActive.UseVisualStyleBackColor = False
        Me.chkPrepaidActive.Visible = False
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.PictureBox1)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 80)
        Me.pnlTop.TabIndex = 114
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 80)
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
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
        Me.btnClose.Location = New System.Drawing.Point(949, 0)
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
        Me.lblFormText.Location = New System.Drawing.Point(121, 25)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(214, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Customer Full Info"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.txtSalutation)
        Me.PanelControl1.Controls.Add(Me.txtLastname)
        Me.PanelControl1.Controls.Add(Me.txtcardNo)
        Me.PanelControl1.Controls.Add(Me.txtName)
        Me.PanelControl1.Controls.Add(Me.txtICNo)
        Me.PanelControl1.Controls.Add(Me.txtDOB)
        Me.PanelControl1.Controls.Add(Me.txtMobileNo)
        Me.PanelControl1.Controls.Add(Me.txtEmail)
        Me.PanelControl1.Controls.Add(Me.txtAddress1)
        Me.PanelControl1.Controls.Add(Me.txtAddress2)
        Me.PanelControl1.Controls.Add(Me.txtPostCode)
        Me.PanelControl1.Controls.Add(Me.txtCity)
        Me.PanelControl1.Controls.Add(Me.txtState)
        Me.PanelControl1.Controls.Add(Me.txtStatus)
        Me.PanelControl1.Controls.Add(Me.txtRemarks2)
        Me.PanelControl1.Controls.Add(Me.txtRemarks)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(20, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(483, 648)
        Me.PanelControl1.TabIndex = 115
        '
        'txtSalutation
        '
        Me.txtSalutation.Location = New System.Drawing.Point(359, 84)
        Me.txtSalutation.Name = "txtSalutation"
        Me.txtSalutation.Properties.AdvancedModeOptions.Label = "Salutation"
        Me.txtSalutation.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtSalutation.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalutation.Properties.Appearance.Options.UseBackColor = True
        Me.txtSalutation.Properties.Appearance.Options.UseFont = True
        Me.txtSalutation.Properties.ReadOnly = True
        Me.txtSalutation.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtSalutation.Size = New System.Drawing.Size(89, 40)
        Me.txtSalutation.TabIndex = 104
        '
        'txtLastname
        '
        Me.txtLastname.Location = New System.Drawing.Point(169, 84)
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.Properties.AdvancedModeOptions.Label = "Last Name/ Family Name"
        Me.txtLastname.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtLastname.Properties.Appearance.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastname.Properties.Appearance.Options.UseBackColor = True
        Me.txtLastname.Properties.Appearance.Options.UseFont = True
        Me.txtLastname.Properties.ReadOnly = True
        Me.txtLastname.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtLastname.Size = New System.Drawing.Size(184, 40)
        Me.txtLastname.TabIndex = 103
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.htmlPackageNotification)
        Me.PanelControl2.Controls.Add(Me.txtOwnerID)
        Me.PanelControl2.Controls.Add(Me.txtPointBalance)
        Me.PanelControl2.Controls.Add(Me.txtPointValueBalance)
        Me.PanelControl2.Controls.Add(Me.chkPrepaidActive)
        Me.PanelControl2.Controls.Add(Me.txtCreditBalance)
        Me.PanelControl2.Controls.Add(Me.txtRegisteredDate)
        Me.PanelControl2.Controls.Add(Me.chkStampEnable)
        Me.PanelControl2.Controls.Add(Me.txtExpiryDate)
        Me.PanelControl2.Controls.Add(Me.txtRegisteredOutlet)
        Me.PanelControl2.Controls.Add(Me.txtPackage)
        Me.PanelControl2.Controls.Add(Me.txtPriceLevel)
        Me.PanelControl2.Controls.Add(Me.txtMemberLevel)
        Me.PanelControl2.Controls.Add(Me.txtInCardRefererNo)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(521, 20)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(483, 648)
        Me.PanelControl2.TabIndex = 116
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl3.Controls.Add(Me.PanelControl2)
        Me.PanelControl3.Controls.Add(Me.PanelControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Padding = New System.Windows.Forms.Padding(20)
        Me.PanelControl3.Size = New System.Drawing.Size(1024, 688)
        Me.PanelControl3.TabIndex = 117
        '
        'htmlPackageNotification
        '
        Me.htmlPackageNotification.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.htmlPackageNotification.Appearance.Options.UseFont = True
        Me.htmlPackageNotification.Cursor = System.Windows.Forms.Cursors.Default
        Me.htmlPackageNotification.HtmlTemplate.Template = "Shop RM8,000.00 more to tier up to Gold Membership"
        Me.htmlPackageNotification.Location = New System.Drawing.Point(21, 431)
        Me.htmlPackageNotification.Name = "htmlPackageNotification"
        Me.htmlPackageNotification.Size = New System.Drawing.Size(430, 196)
        Me.htmlPackageNotification.TabIndex = 115
        Me.htmlPackageNotification.Visible = False
        '
        'frmInCardFullInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmInCardFullInfo"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "INCard Full Info"
        CType(Me.txtInCardRefererNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtcardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtICNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobileNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDOB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriceLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMemberLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExpiryDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPackage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegisteredOutlet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegisteredDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOwnerID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemarks2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPointBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPointValueBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreditBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.txtSalutation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.htmlPackageNotification, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtInCardRefererNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtcardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtICNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMobileNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPostCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtState As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRemarks As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDOB As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPriceLevel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMemberLevel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExpiryDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPackage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRegisteredOutlet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStatus As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRegisteredDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtOwnerID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRemarks2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPointBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPointValueBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCreditBalance As DevExpress.XtraEditors.TextEdit

    Friend WithEvents chkStampEnable As CheckBox
    Friend WithEvents chkPrepaidActive As CheckBox
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtSalutation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLastname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents htmlPackageNotification As DevExpress.XtraEditors.HtmlContentControl
End Class
