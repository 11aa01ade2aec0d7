<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMifareThemeParkSecondDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMifareThemeParkSecondDisplay))
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCardNo = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSmartCardReaderConnection = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPackage = New DevExpress.XtraEditors.LabelControl()
        Me.dsMember = New System.Data.DataSet()
        Me.dtMember = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.DataColumn13 = New System.Data.DataColumn()
        Me.DataColumn14 = New System.Data.DataColumn()
        Me.DataColumn15 = New System.Data.DataColumn()
        Me.DataColumn16 = New System.Data.DataColumn()
        Me.DataColumn17 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.DataColumn25 = New System.Data.DataColumn()
        Me.DataColumn26 = New System.Data.DataColumn()
        Me.DataColumn27 = New System.Data.DataColumn()
        Me.DataColumn28 = New System.Data.DataColumn()
        Me.DataColumn29 = New System.Data.DataColumn()
        Me.DataColumn30 = New System.Data.DataColumn()
        Me.DataColumn31 = New System.Data.DataColumn()
        Me.DataColumn32 = New System.Data.DataColumn()
        Me.DataColumn33 = New System.Data.DataColumn()
        Me.DataColumn34 = New System.Data.DataColumn()
        Me.DataColumn35 = New System.Data.DataColumn()
        Me.DataColumn36 = New System.Data.DataColumn()
        Me.DataColumn37 = New System.Data.DataColumn()
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.txtOpenBalance = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSteps = New DevExpress.XtraEditors.LabelControl()
        Me.txtPurchaseDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtNoOfDay = New DevExpress.XtraEditors.TextEdit()
        Me.txtCashSalesNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtNewBalance = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.AcCSDMifareTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDMifareTableAdapter()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMifareCardStatus = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMember, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOpenBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPurchaseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoOfDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashSalesNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(38, 339)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(90, 19)
        Me.LabelControl2.TabIndex = 35
        Me.LabelControl2.Text = "No of Day(s)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(82, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "MIFARE Card Info"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(38, 147)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 19)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "Card No"
        '
        'txtCardNo
        '
        Me.txtCardNo.Location = New System.Drawing.Point(205, 144)
        Me.txtCardNo.Name = "txtCardNo"
        Me.txtCardNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCardNo.Properties.Appearance.Options.UseFont = True
        Me.txtCardNo.Properties.ReadOnly = True
        Me.txtCardNo.Size = New System.Drawing.Size(255, 26)
        Me.txtCardNo.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(782, 71)
        Me.Panel1.TabIndex = 30
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(68, 70)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(38, 299)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl4.TabIndex = 39
        Me.LabelControl4.Text = "Purchase Date"
        '
        'lblSmartCardReaderConnection
        '
        Me.lblSmartCardReaderConnection.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSmartCardReaderConnection.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSmartCardReaderConnection.Appearance.Options.UseFont = True
        Me.lblSmartCardReaderConnection.Appearance.Options.UseForeColor = True
        Me.lblSmartCardReaderConnection.Location = New System.Drawing.Point(38, 109)
        Me.lblSmartCardReaderConnection.Name = "lblSmartCardReaderConnection"
        Me.lblSmartCardReaderConnection.Size = New System.Drawing.Size(216, 16)
        Me.lblSmartCardReaderConnection.TabIndex = 46
        Me.lblSmartCardReaderConnection.Text = "Mifare Card Reader Not Detected"
        Me.lblSmartCardReaderConnection.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(38, 219)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(165, 19)
        Me.LabelControl8.TabIndex = 71
        Me.LabelControl8.Text = "Opening Credit Balance"
        '
        'lblPackage
        '
        Me.lblPackage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage.Appearance.Options.UseFont = True
        Me.lblPackage.Location = New System.Drawing.Point(205, 353)
        Me.lblPackage.Name = "lblPackage"
        Me.lblPackage.Size = New System.Drawing.Size(0, 19)
        Me.lblPackage.TabIndex = 74
        Me.lblPackage.UseMnemonic = False
        '
        'dsMember
        '
        Me.dsMember.DataSetName = "NewDataSet"
        Me.dsMember.Tables.AddRange(New System.Data.DataTable() {Me.dtMember})
        '
        'dtMember
        '
        Me.dtMember.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn18, Me.DataColumn19})
        Me.dtMember.TableName = "dtMember"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "InCard No"
        Me.DataColumn1.ColumnName = "CardNumber"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Card Type"
        Me.DataColumn2.ColumnName = "CardType"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Name"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Email"
        Me.DataColumn4.ColumnName = "Username"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "ID No"
        Me.DataColumn5.ColumnName = "IDNo"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "Mobile No"
        Me.DataColumn6.ColumnName = "Mobile"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Address 1"
        Me.DataColumn7.ColumnName = "Addr1"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Address 2"
        Me.DataColumn8.ColumnName = "Addr2"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "Status"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DOB"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "Registered Date"
        Me.DataColumn11.ColumnName = "RegDate"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "Registered Outlet ID"
        Me.DataColumn12.ColumnName = "RegOutletID"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "Registered Outlet"
        Me.DataColumn13.ColumnName = "RegOutlet"
        '
        'DataColumn14
        '
        Me.DataColumn14.Caption = "Expiry Date"
        Me.DataColumn14.ColumnName = "Expiry"
        '
        'DataColumn15
        '
        Me.DataColumn15.Caption = "Point Balance"
        Me.DataColumn15.ColumnName = "PtBal"
        '
        'DataColumn16
        '
        Me.DataColumn16.Caption = "Point Value Balance"
        Me.DataColumn16.ColumnName = "PtValBal"
        '
        'DataColumn17
        '
        Me.DataColumn17.Caption = "Credit Balance"
        Me.DataColumn17.ColumnName = "CreditBal"
        '
        'DataColumn20
        '
        Me.DataColumn20.Caption = "DOB Promo"
        Me.DataColumn20.ColumnName = "DOBPromo"
        '
        'DataColumn21
        '
        Me.DataColumn21.Caption = "Package"
        Me.DataColumn21.ColumnName = "PackageName"
        '
        'DataColumn22
        '
        Me.DataColumn22.Caption = "Package ID"
        Me.DataColumn22.ColumnName = "CardPackageID"
        '
        'DataColumn23
        '
        Me.DataColumn23.Caption = "Member Level"
        Me.DataColumn23.ColumnName = "MemberLvl"
        '
        'DataColumn24
        '
        Me.DataColumn24.Caption = "Discount Level"
        Me.DataColumn24.ColumnName = "DiscountLvl"
        '
        'DataColumn25
        '
        Me.DataColumn25.Caption = "Price Level"
        Me.DataColumn25.ColumnName = "PriceLvl"
        '
        'DataColumn26
        '
        Me.DataColumn26.Caption = "Owner ID"
        Me.DataColumn26.ColumnName = "OwnerID"
        '
        'DataColumn27
        '
        Me.DataColumn27.Caption = "Prepaid Active Card"
        Me.DataColumn27.ColumnName = "PreActiveCard"
        '
        'DataColumn28
        '
        Me.DataColumn28.Caption = "Self Register Pin"
        Me.DataColumn28.ColumnName = "SelfRegPin"
        '
        'DataColumn29
        '
        Me.DataColumn29.Caption = "Voucher Enable"
        Me.DataColumn29.ColumnName = "VoucherEn"
        '
        'DataColumn30
        '
        Me.DataColumn30.Caption = "Refer Enable"
        Me.DataColumn30.ColumnName = "ReferEn"
        '
        'DataColumn31
        '
        Me.DataColumn31.Caption = "Stamp Enable"
        Me.DataColumn31.ColumnName = "StampEn"
        '
        'DataColumn32
        '
        Me.DataColumn32.Caption = "Referrer Card No"
        Me.DataColumn32.ColumnName = "ReferrerCardNo"
        '
        'DataColumn33
        '
        Me.DataColumn33.ColumnName = "Remarks"
        '
        'DataColumn34
        '
        Me.DataColumn34.ColumnName = "Remarks2"
        '
        'DataColumn35
        '
        Me.DataColumn35.Caption = "Post Code"
        Me.DataColumn35.ColumnName = "Poskod"
        '
        'DataColumn36
        '
        Me.DataColumn36.ColumnName = "City"
        '
        'DataColumn37
        '
        Me.DataColumn37.ColumnName = "State"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "CardPinEn"
        '
        'DataColumn19
        '
        Me.DataColumn19.Caption = "Home No"
        Me.DataColumn19.ColumnName = "HomeNo"
        '
        'txtOpenBalance
        '
        Me.txtOpenBalance.Location = New System.Drawing.Point(205, 216)
        Me.txtOpenBalance.Name = "txtOpenBalance"
        Me.txtOpenBalance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOpenBalance.Properties.Appearance.Options.UseFont = True
        Me.txtOpenBalance.Properties.ReadOnly = True
        Me.txtOpenBalance.Size = New System.Drawing.Size(255, 26)
        Me.txtOpenBalance.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(38, 379)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl3.TabIndex = 89
        Me.LabelControl3.Text = "Cash Sales No"
        '
        'lblSteps
        '
        Me.lblSteps.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteps.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblSteps.Appearance.Options.UseFont = True
        Me.lblSteps.Appearance.Options.UseForeColor = True
        Me.lblSteps.Location = New System.Drawing.Point(38, 86)
        Me.lblSteps.Name = "lblSteps"
        Me.lblSteps.Size = New System.Drawing.Size(98, 16)
        Me.lblSteps.TabIndex = 91
        Me.lblSteps.Text = "Process Status"
        Me.lblSteps.Visible = False
        '
        'txtPurchaseDate
        '
        Me.txtPurchaseDate.EditValue = ""
        Me.txtPurchaseDate.Location = New System.Drawing.Point(205, 296)
        Me.txtPurchaseDate.Name = "txtPurchaseDate"
        Me.txtPurchaseDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurchaseDate.Properties.Appearance.Options.UseFont = True
        Me.txtPurchaseDate.Properties.ReadOnly = True
        Me.txtPurchaseDate.Size = New System.Drawing.Size(255, 26)
        Me.txtPurchaseDate.TabIndex = 5
        '
        'txtNoOfDay
        '
        Me.txtNoOfDay.EditValue = ""
        Me.txtNoOfDay.Location = New System.Drawing.Point(205, 336)
        Me.txtNoOfDay.Name = "txtNoOfDay"
        Me.txtNoOfDay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoOfDay.Properties.Appearance.Options.UseFont = True
        Me.txtNoOfDay.Properties.ReadOnly = True
        Me.txtNoOfDay.Size = New System.Drawing.Size(255, 26)
        Me.txtNoOfDay.TabIndex = 6
        '
        'txtCashSalesNo
        '
        Me.txtCashSalesNo.EditValue = ""
        Me.txtCashSalesNo.Location = New System.Drawing.Point(205, 376)
        Me.txtCashSalesNo.Name = "txtCashSalesNo"
        Me.txtCashSalesNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashSalesNo.Properties.Appearance.Options.UseFont = True
        Me.txtCashSalesNo.Properties.ReadOnly = True
        Me.txtCashSalesNo.Size = New System.Drawing.Size(255, 26)
        Me.txtCashSalesNo.TabIndex = 7
        '
        'txtNewBalance
        '
        Me.txtNewBalance.Location = New System.Drawing.Point(205, 256)
        Me.txtNewBalance.Name = "txtNewBalance"
        Me.txtNewBalance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewBalance.Properties.Appearance.Options.UseFont = True
        Me.txtNewBalance.Properties.ReadOnly = True
        Me.txtNewBalance.Size = New System.Drawing.Size(255, 26)
        Me.txtNewBalance.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(38, 259)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(136, 19)
        Me.LabelControl5.TabIndex = 97
        Me.LabelControl5.Text = "New Credit Balance"
        '
        'AcCSDMifareTableAdapter
        '
        Me.AcCSDMifareTableAdapter.ClearBeforeFill = True
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(37, 183)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(81, 19)
        Me.LabelControl6.TabIndex = 98
        Me.LabelControl6.Text = "Card Status"
        '
        'lblMifareCardStatus
        '
        Me.lblMifareCardStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMifareCardStatus.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblMifareCardStatus.Appearance.Options.UseFont = True
        Me.lblMifareCardStatus.Appearance.Options.UseForeColor = True
        Me.lblMifareCardStatus.Location = New System.Drawing.Point(205, 183)
        Me.lblMifareCardStatus.Name = "lblMifareCardStatus"
        Me.lblMifareCardStatus.Size = New System.Drawing.Size(42, 16)
        Me.lblMifareCardStatus.TabIndex = 99
        Me.lblMifareCardStatus.Text = "Active"
        '
        'frmMifareThemeParkSecondDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(782, 437)
        Me.Controls.Add(Me.lblMifareCardStatus)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtNewBalance)
        Me.Controls.Add(Me.txtCashSalesNo)
        Me.Controls.Add(Me.txtNoOfDay)
        Me.Controls.Add(Me.txtPurchaseDate)
        Me.Controls.Add(Me.lblSteps)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtOpenBalance)
        Me.Controls.Add(Me.lblPackage)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.lblSmartCardReaderConnection)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtCardNo)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmMifareThemeParkSecondDisplay"
        Me.Opacity = 0.99R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mifare"
        CType(Me.txtCardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMember, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOpenBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPurchaseDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoOfDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashSalesNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCardNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSmartCardReaderConnection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPackage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dsMember As System.Data.DataSet
    Friend WithEvents dtMember As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents txtOpenBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSteps As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPurchaseDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNoOfDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCashSalesNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNewBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AcCSDMifareTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcCSDMifareTableAdapter
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMifareCardStatus As DevExpress.XtraEditors.LabelControl
End Class
