<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKiosk
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKiosk))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnMemberPoint = New System.Windows.Forms.ToolStripButton()
        Me.btnCheckPrice = New System.Windows.Forms.ToolStripButton()
        Me.lstMovie = New System.Windows.Forms.ListBox()
        Me.lstAuto = New System.Windows.Forms.ListBox()
        Me.PicAuto = New System.Windows.Forms.PictureBox()
        Me.timerKiosk = New System.Windows.Forms.Timer(Me.components)
        Me.LookupStockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.lblStockId = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblDescription1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblBarCode = New System.Windows.Forms.Label()
        Me.lblPromoPrice = New System.Windows.Forms.Label()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblPriceInclusiveGST = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.plIncardMember = New System.Windows.Forms.Panel()
        Me.lblIncardCredit = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblIncardAmount = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblIncardExpiryDate = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblIncardMemberNo = New System.Windows.Forms.Label()
        Me.lblIncardPoint = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblIncardName = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtIncardNo = New System.Windows.Forms.TextBox()
        Me.plMember = New System.Windows.Forms.Panel()
        Me.lblExpireDate = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblMemberNo = New System.Windows.Forms.Label()
        Me.lblPoint = New System.Windows.Forms.Label()
        Me.labelPoint = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtMemberNo = New System.Windows.Forms.TextBox()
        Me.lblQty = New System.Windows.Forms.Label()
        Me.LabelQty = New System.Windows.Forms.Label()
        Me.TimerBarcode = New System.Windows.Forms.Timer(Me.components)
        Me.lblType = New System.Windows.Forms.Label()
        Me.VlcControl1 = New Vlc.DotNet.Forms.VlcControl()
        Me.LookupStockTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.LookupStockTableAdapter()
        Me.AcCSDCheckTableAdapter1 = New TouchFNB.FNBDataSetTableAdapters.AcCSDCheckTableAdapter()
        Me.cmsChangeColor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.KioskImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleNormal = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleScratch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageScaleZoom = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StretchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlHidden = New DevExpress.XtraEditors.PanelControl()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnExit = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.txtBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.picItem = New System.Windows.Forms.PictureBox()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupStockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plIncardMember.SuspendLayout()
        Me.plMember.SuspendLayout()
        CType(Me.VlcControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsChangeColor.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pnlHidden, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHidden.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnMemberPoint, Me.btnCheckPrice})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(27, 287)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(356, 87)
        Me.ToolStrip2.TabIndex = 16
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnMemberPoint
        '
        Me.btnMemberPoint.ForeColor = System.Drawing.Color.White
        Me.btnMemberPoint.Image = CType(resources.GetObject("btnMemberPoint.Image"), System.Drawing.Image)
        Me.btnMemberPoint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnMemberPoint.Name = "btnMemberPoint"
        Me.btnMemberPoint.Size = New System.Drawing.Size(167, 84)
        Me.btnMemberPoint.Text = "&Member Point"
        Me.btnMemberPoint.ToolTipText = "Member Point (Ctl + P)"
        '
        'btnCheckPrice
        '
        Me.btnCheckPrice.ForeColor = System.Drawing.Color.White
        Me.btnCheckPrice.Image = My.Resources.Resources.Search_Computer
        Me.btnCheckPrice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCheckPrice.Name = "btnCheckPrice"
        Me.btnCheckPrice.Size = New System.Drawing.Size(186, 84)
        Me.btnCheckPrice.Text = "&Check Item Status"
        Me.btnCheckPrice.ToolTipText = "Check Item Price (Ctl + I)"
        '
        'lstMovie
        '
        Me.lstMovie.FormattingEnabled = True
        Me.lstMovie.Location = New System.Drawing.Point(252, 35)
        Me.lstMovie.Name = "lstMovie"
        Me.lstMovie.Size = New System.Drawing.Size(38, 17)
        Me.lstMovie.TabIndex = 17
        Me.lstMovie.Visible = False
        '
        'lstAuto
        '
        Me.lstAuto.FormattingEnabled = True
        Me.lstAuto.Location = New System.Drawing.Point(252, 12)
        Me.lstAuto.Name = "lstAuto"
        Me.lstAuto.Size = New System.Drawing.Size(38, 17)
        Me.lstAuto.TabIndex = 16
        Me.lstAuto.Visible = False
        '
        'PicAuto
        '
        Me.PicAuto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicAuto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicAuto.ErrorImage = Nothing
        Me.PicAuto.Image = My.Resources.Resources.Smart_3D_Logo
        Me.PicAuto.InitialImage = Nothing
        Me.PicAuto.Location = New System.Drawing.Point(17, 472)
        Me.PicAuto.Name = "PicAuto"
        Me.PicAuto.Size = New System.Drawing.Size(556, 210)
        Me.PicAuto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicAuto.TabIndex = 15
        Me.PicAuto.TabStop = False
        '
        'timerKiosk
        '
        Me.timerKiosk.Enabled = True
        Me.timerKiosk.Interval = 5000
        '
        'LookupStockBindingSource
        '
        Me.LookupStockBindingSource.DataMember = "LookupStock"
        Me.LookupStockBindingSource.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblStockId
        '
        Me.lblStockId.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStockId.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblStockId.Location = New System.Drawing.Point(149, 497)
        Me.lblStockId.Name = "lblStockId"
        Me.lblStockId.Size = New System.Drawing.Size(211, 20)
        Me.lblStockId.TabIndex = 41
        Me.lblStockId.Text = "StockId"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(24, 497)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 20)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Stock Id:"
        '
        'lblDescription1
        '
        Me.lblDescription1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblDescription1.Location = New System.Drawing.Point(147, 603)
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Size = New System.Drawing.Size(267, 72)
        Me.lblDescription1.TabIndex = 9
        Me.lblDescription1.Text = "Description1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(23, 603)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Description1:"
        '
        'lblBarCode
        '
        Me.lblBarCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBarCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblBarCode.Location = New System.Drawing.Point(148, 463)
        Me.lblBarCode.Name = "lblBarCode"
        Me.lblBarCode.Size = New System.Drawing.Size(211, 20)
        Me.lblBarCode.TabIndex = 7
        Me.lblBarCode.Text = "Barcode"
        '
        'lblPromoPrice
        '
        Me.lblPromoPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPromoPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.lblPromoPrice.Location = New System.Drawing.Point(203, 400)
        Me.lblPromoPrice.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPromoPrice.Name = "lblPromoPrice"
        Me.lblPromoPrice.Size = New System.Drawing.Size(161, 44)
        Me.lblPromoPrice.TabIndex = 6
        Me.lblPromoPrice.Text = "Promo Price"
        '
        'lblPrice
        '
        Me.lblPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblPrice.Location = New System.Drawing.Point(21, 401)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(161, 46)
        Me.lblPrice.TabIndex = 6
        Me.lblPrice.Text = "Price"
        '
        'lblDescription
        '
        Me.lblDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblDescription.Location = New System.Drawing.Point(147, 535)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(267, 62)
        Me.lblDescription.TabIndex = 5
        Me.lblDescription.Text = "Description"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(206, 374)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 18)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Promotion Price:"
        '
        'lblPriceInclusiveGST
        '
        Me.lblPriceInclusiveGST.AutoSize = True
        Me.lblPriceInclusiveGST.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriceInclusiveGST.ForeColor = System.Drawing.Color.Black
        Me.lblPriceInclusiveGST.Location = New System.Drawing.Point(24, 374)
        Me.lblPriceInclusiveGST.Name = "lblPriceInclusiveGST"
        Me.lblPriceInclusiveGST.Size = New System.Drawing.Size(47, 18)
        Me.lblPriceInclusiveGST.TabIndex = 4
        Me.lblPriceInclusiveGST.Text = "Price"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(23, 535)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 20)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Description:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 463)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Barcode:"
        '
        'plIncardMember
        '
        Me.plIncardMember.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.plIncardMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plIncardMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plIncardMember.Controls.Add(Me.lblIncardCredit)
        Me.plIncardMember.Controls.Add(Me.Label26)
        Me.plIncardMember.Controls.Add(Me.lblIncardAmount)
        Me.plIncardMember.Controls.Add(Me.Label25)
        Me.plIncardMember.Controls.Add(Me.lblIncardExpiryDate)
        Me.plIncardMember.Controls.Add(Me.Label11)
        Me.plIncardMember.Controls.Add(Me.lblIncardMemberNo)
        Me.plIncardMember.Controls.Add(Me.lblIncardPoint)
        Me.plIncardMember.Controls.Add(Me.Label15)
        Me.plIncardMember.Controls.Add(Me.Label19)
        Me.plIncardMember.Controls.Add(Me.lblIncardName)
        Me.plIncardMember.Controls.Add(Me.Label21)
        Me.plIncardMember.Controls.Add(Me.Label22)
        Me.plIncardMember.Controls.Add(Me.Label23)
        Me.plIncardMember.Controls.Add(Me.txtIncardNo)
        Me.plIncardMember.Location = New System.Drawing.Point(27, 20)
        Me.plIncardMember.Name = "plIncardMember"
        Me.plIncardMember.Size = New System.Drawing.Size(556, 225)
        Me.plIncardMember.TabIndex = 26
        '
        'lblIncardCredit
        '
        Me.lblIncardCredit.AutoSize = True
        Me.lblIncardCredit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardCredit.ForeColor = System.Drawing.Color.White
        Me.lblIncardCredit.Location = New System.Drawing.Point(221, 198)
        Me.lblIncardCredit.Name = "lblIncardCredit"
        Me.lblIncardCredit.Size = New System.Drawing.Size(0, 20)
        Me.lblIncardCredit.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(25, 200)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(129, 18)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "Credit Available:"
        '
        'lblIncardAmount
        '
        Me.lblIncardAmount.AutoSize = True
        Me.lblIncardAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardAmount.ForeColor = System.Drawing.Color.White
        Me.lblIncardAmount.Location = New System.Drawing.Point(221, 167)
        Me.lblIncardAmount.Name = "lblIncardAmount"
        Me.lblIncardAmount.Size = New System.Drawing.Size(0, 20)
        Me.lblIncardAmount.TabIndex = 16
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(25, 169)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(141, 18)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Amount Available:"
        '
        'lblIncardExpiryDate
        '
        Me.lblIncardExpiryDate.AutoSize = True
        Me.lblIncardExpiryDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardExpiryDate.ForeColor = System.Drawing.Color.White
        Me.lblIncardExpiryDate.Location = New System.Drawing.Point(220, 109)
        Me.lblIncardExpiryDate.Name = "lblIncardExpiryDate"
        Me.lblIncardExpiryDate.Size = New System.Drawing.Size(0, 20)
        Me.lblIncardExpiryDate.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(23, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 18)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Expiry Date:"
        '
        'lblIncardMemberNo
        '
        Me.lblIncardMemberNo.AutoSize = True
        Me.lblIncardMemberNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardMemberNo.ForeColor = System.Drawing.Color.White
        Me.lblIncardMemberNo.Location = New System.Drawing.Point(218, 53)
        Me.lblIncardMemberNo.Name = "lblIncardMemberNo"
        Me.lblIncardMemberNo.Size = New System.Drawing.Size(0, 20)
        Me.lblIncardMemberNo.TabIndex = 12
        '
        'lblIncardPoint
        '
        Me.lblIncardPoint.AutoSize = True
        Me.lblIncardPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardPoint.ForeColor = System.Drawing.Color.White
        Me.lblIncardPoint.Location = New System.Drawing.Point(220, 137)
        Me.lblIncardPoint.Name = "lblIncardPoint"
        Me.lblIncardPoint.Size = New System.Drawing.Size(0, 20)
        Me.lblIncardPoint.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(24, 139)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 18)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Point:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(103, 51)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 20)
        Me.Label19.TabIndex = 7
        '
        'lblIncardName
        '
        Me.lblIncardName.AutoSize = True
        Me.lblIncardName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncardName.ForeColor = System.Drawing.Color.White
        Me.lblIncardName.Location = New System.Drawing.Point(218, 79)
        Me.lblIncardName.Name = "lblIncardName"
        Me.lblIncardName.Size = New System.Drawing.Size(0, 20)
        Me.lblIncardName.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(22, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 18)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Name:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(22, 53)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 18)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Member No:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(22, 15)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(190, 18)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Scan Member No Here :"
        '
        'txtIncardNo
        '
        Me.txtIncardNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIncardNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncardNo.ForeColor = System.Drawing.Color.Black
        Me.txtIncardNo.Location = New System.Drawing.Point(218, 12)
        Me.txtIncardNo.Name = "txtIncardNo"
        Me.txtIncardNo.Size = New System.Drawing.Size(266, 26)
        Me.txtIncardNo.TabIndex = 0
        '
        'plMember
        '
        Me.plMember.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plMember.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.plMember.Controls.Add(Me.lblExpireDate)
        Me.plMember.Controls.Add(Me.Label8)
        Me.plMember.Controls.Add(Me.lblMemberNo)
        Me.plMember.Controls.Add(Me.lblPoint)
        Me.plMember.Controls.Add(Me.labelPoint)
        Me.plMember.Controls.Add(Me.Label12)
        Me.plMember.Controls.Add(Me.lblName)
        Me.plMember.Controls.Add(Me.Label16)
        Me.plMember.Controls.Add(Me.Label17)
        Me.plMember.Controls.Add(Me.Label18)
        Me.plMember.Controls.Add(Me.txtMemberNo)
        Me.plMember.Location = New System.Drawing.Point(23, 35)
        Me.plMember.Name = "plMember"
        Me.plMember.Size = New System.Drawing.Size(505, 195)
        Me.plMember.TabIndex = 19
        '
        'lblExpireDate
        '
        Me.lblExpireDate.AutoSize = True
        Me.lblExpireDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpireDate.ForeColor = System.Drawing.Color.White
        Me.lblExpireDate.Location = New System.Drawing.Point(218, 131)
        Me.lblExpireDate.Name = "lblExpireDate"
        Me.lblExpireDate.Size = New System.Drawing.Size(101, 20)
        Me.lblExpireDate.TabIndex = 14
        Me.lblExpireDate.Text = "Expiry Date"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(22, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 18)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Expiry Date:"
        '
        'lblMemberNo
        '
        Me.lblMemberNo.AutoSize = True
        Me.lblMemberNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemberNo.ForeColor = System.Drawing.Color.White
        Me.lblMemberNo.Location = New System.Drawing.Point(218, 53)
        Me.lblMemberNo.Name = "lblMemberNo"
        Me.lblMemberNo.Size = New System.Drawing.Size(100, 20)
        Me.lblMemberNo.TabIndex = 12
        Me.lblMemberNo.Text = "Member No"
        '
        'lblPoint
        '
        Me.lblPoint.AutoSize = True
        Me.lblPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoint.ForeColor = System.Drawing.Color.White
        Me.lblPoint.Location = New System.Drawing.Point(218, 106)
        Me.lblPoint.Name = "lblPoint"
        Me.lblPoint.Size = New System.Drawing.Size(50, 20)
        Me.lblPoint.TabIndex = 11
        Me.lblPoint.Text = "Point"
        '
        'labelPoint
        '
        Me.labelPoint.AutoSize = True
        Me.labelPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPoint.ForeColor = System.Drawing.Color.Black
        Me.labelPoint.Location = New System.Drawing.Point(22, 107)
        Me.labelPoint.Name = "labelPoint"
        Me.labelPoint.Size = New System.Drawing.Size(52, 18)
        Me.labelPoint.TabIndex = 10
        Me.labelPoint.Text = "Point:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(103, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 20)
        Me.Label12.TabIndex = 7
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.White
        Me.lblName.Location = New System.Drawing.Point(218, 79)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(55, 20)
        Me.lblName.TabIndex = 5
        Me.lblName.Text = "Name"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(22, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 18)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Name:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(22, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 18)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Member No:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(22, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(190, 18)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Scan Member No Here :"
        '
        'txtMemberNo
        '
        Me.txtMemberNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMemberNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemberNo.ForeColor = System.Drawing.Color.Black
        Me.txtMemberNo.Location = New System.Drawing.Point(218, 12)
        Me.txtMemberNo.Name = "txtMemberNo"
        Me.txtMemberNo.Size = New System.Drawing.Size(266, 26)
        Me.txtMemberNo.TabIndex = 0
        '
        'lblQty
        '
        Me.lblQty.AutoSize = True
        Me.lblQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblQty.Location = New System.Drawing.Point(34, 396)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(100, 25)
        Me.lblQty.TabIndex = 11
        Me.lblQty.Text = "Quantity"
        '
        'LabelQty
        '
        Me.LabelQty.AutoSize = True
        Me.LabelQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelQty.ForeColor = System.Drawing.Color.Black
        Me.LabelQty.Location = New System.Drawing.Point(40, 437)
        Me.LabelQty.Name = "LabelQty"
        Me.LabelQty.Size = New System.Drawing.Size(110, 18)
        Me.LabelQty.TabIndex = 10
        Me.LabelQty.Text = "Estimate Qty:"
        '
        'TimerBarcode
        '
        Me.TimerBarcode.Interval = 10000
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.ForeColor = System.Drawing.Color.White
        Me.lblType.Location = New System.Drawing.Point(420, 454)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(0, 20)
        Me.lblType.TabIndex = 21
        '
        'VlcControl1
        '
        Me.VlcControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VlcControl1.BackColor = System.Drawing.Color.Black
        Me.VlcControl1.Location = New System.Drawing.Point(17, 44)
        Me.VlcControl1.Name = "VlcControl1"
        Me.VlcControl1.Size = New System.Drawing.Size(556, 400)
        Me.VlcControl1.Spu = -1
        Me.VlcControl1.TabIndex = 32
        Me.VlcControl1.Text = "VlcControl1"
        Me.VlcControl1.Visible = False
        Me.VlcControl1.VlcLibDirectory = Nothing
        Me.VlcControl1.VlcMediaplayerOptions = Nothing
        '
        'LookupStockTableAdapter
        '
        Me.LookupStockTableAdapter.ClearBeforeFill = True
        '
        'AcCSDCheckTableAdapter1
        '
        Me.AcCSDCheckTableAdapter1.ClearBeforeFill = True
        '
        'cmsChangeColor
        '
        Me.cmsChangeColor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KioskImageToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.cmsChangeColor.Name = "cmsChangeColor"
        Me.cmsChangeColor.ShowImageMargin = False
        Me.cmsChangeColor.Size = New System.Drawing.Size(83, 48)
        Me.cmsChangeColor.Text = "Change Back Colour"
        '
        'KioskImageToolStripMenuItem
        '
        Me.KioskImageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImageScaleNormal, Me.ImageScaleScratch, Me.ImageScaleZoom})
        Me.KioskImageToolStripMenuItem.Name = "KioskImageToolStripMenuItem"
        Me.KioskImageToolStripMenuItem.Size = New System.Drawing.Size(82, 22)
        Me.KioskImageToolStripMenuItem.Text = "Image"
        '
        'ImageScaleNormal
        '
        Me.ImageScaleNormal.Name = "ImageScaleNormal"
        Me.ImageScaleNormal.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleNormal.Text = "Normal"
        '
        'ImageScaleScratch
        '
        Me.ImageScaleScratch.Name = "ImageScaleScratch"
        Me.ImageScaleScratch.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleScratch.Text = "Stretch"
        '
        'ImageScaleZoom
        '
        Me.ImageScaleZoom.Name = "ImageScaleZoom"
        Me.ImageScaleZoom.Size = New System.Drawing.Size(114, 22)
        Me.ImageScaleZoom.Text = "Zoom"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.StretchToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripMenuItem1.Text = "Video"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.NormalToolStripMenuItem.Text = "Normal"
        '
        'StretchToolStripMenuItem1
        '
        Me.StretchToolStripMenuItem1.Name = "StretchToolStripMenuItem1"
        Me.StretchToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.StretchToolStripMenuItem1.Text = "Stretch"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.pnlHidden)
        Me.Panel1.Controls.Add(Me.picLogo)
        Me.Panel1.Controls.Add(Me.ToolStripMain)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblCompanyName)
        Me.Panel1.Controls.Add(Me.lstAuto)
        Me.Panel1.Controls.Add(Me.lstMovie)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 80)
        Me.Panel1.TabIndex = 32
        '
        'pnlHidden
        '
        Me.pnlHidden.Controls.Add(Me.plIncardMember)
        Me.pnlHidden.Controls.Add(Me.plMember)
        Me.pnlHidden.Controls.Add(Me.ToolStrip2)
        Me.pnlHidden.Controls.Add(Me.LabelQty)
        Me.pnlHidden.Controls.Add(Me.lblQty)
        Me.pnlHidden.Location = New System.Drawing.Point(-900, 35)
        Me.pnlHidden.Name = "pnlHidden"
        Me.pnlHidden.Size = New System.Drawing.Size(200, 484)
        Me.pnlHidden.TabIndex = 35
        '
        'picLogo
        '
        Me.picLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.picLogo.BackgroundImage = CType(resources.GetObject("picLogo.BackgroundImage"), System.Drawing.Image)
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picLogo.ErrorImage = My.Resources.Resources.TouchPOS_White
        Me.picLogo.InitialImage = Nothing
        Me.picLogo.Location = New System.Drawing.Point(586, 8)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(70, 66)
        Me.picLogo.TabIndex = 26
        Me.picLogo.TabStop = False
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Location = New System.Drawing.Point(922, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(102, 80)
        Me.ToolStripMain.Stretch = True
        Me.ToolStripMain.TabIndex = 8
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnExit
        '
        Me.btnExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnExit.Image = My.Resources.Resources.iconclose
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Margin = New System.Windows.Forms.Padding(20, 1, 10, 2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(52, 77)
        Me.btnExit.Text = "Close"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnExit.ToolTipText = "Close (Esc)"
        Me.btnExit.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(31, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 38)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enquiry"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCompanyName.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblCompanyName.ForeColor = System.Drawing.Color.White
        Me.lblCompanyName.Location = New System.Drawing.Point(685, 23)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(234, 29)
        Me.lblCompanyName.TabIndex = 13
        Me.lblCompanyName.Text = "Companyname"
        Me.lblCompanyName.UseMnemonic = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.lblDateTime)
        Me.PanelControl1.Controls.Add(Me.VlcControl1)
        Me.PanelControl1.Controls.Add(Me.PicAuto)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 80)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(586, 688)
        Me.PanelControl1.TabIndex = 33
        '
        'lblDateTime
        '
        Me.lblDateTime.AutoSize = True
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.White
        Me.lblDateTime.Location = New System.Drawing.Point(20, 6)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(0, 29)
        Me.lblDateTime.TabIndex = 33
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.lblStockId)
        Me.PanelControl2.Controls.Add(Me.txtBarcode)
        Me.PanelControl2.Controls.Add(Me.Label10)
        Me.PanelControl2.Controls.Add(Me.picItem)
        Me.PanelControl2.Controls.Add(Me.lblDescription1)
        Me.PanelControl2.Controls.Add(Me.lblPriceInclusiveGST)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.lblPrice)
        Me.PanelControl2.Controls.Add(Me.lblBarCode)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.lblDescription)
        Me.PanelControl2.Controls.Add(Me.lblPromoPrice)
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(586, 80)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(438, 688)
        Me.PanelControl2.TabIndex = 34
        '
        'txtBarcode
        '
        Me.txtBarcode.Location = New System.Drawing.Point(27, 292)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Properties.AdvancedModeOptions.Label = "Scan Barcode Here"
        Me.txtBarcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarcode.Properties.Appearance.Options.UseFont = True
        Me.txtBarcode.Properties.UseAdvancedMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtBarcode.Size = New System.Drawing.Size(370, 46)
        Me.txtBarcode.TabIndex = 34
        '
        'picItem
        '
        Me.picItem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picItem.ErrorImage = Nothing
        Me.picItem.Image = My.Resources.Resources.Smart_3D_Logo
        Me.picItem.InitialImage = Nothing
        Me.picItem.Location = New System.Drawing.Point(28, 13)
        Me.picItem.Name = "picItem"
        Me.picItem.Size = New System.Drawing.Size(369, 264)
        Me.picItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picItem.TabIndex = 33
        Me.picItem.TabStop = False
        '
        'frmKiosk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ContextMenuStrip = Me.cmsChangeColor
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmKiosk"
        Me.ShowInTaskbar = False
        Me.Text = "Form10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.PicAuto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupStockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plIncardMember.ResumeLayout(False)
        Me.plIncardMember.PerformLayout()
        Me.plMember.ResumeLayout(False)
        Me.plMember.PerformLayout()
        CType(Me.VlcControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsChangeColor.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pnlHidden, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHidden.ResumeLayout(False)
        Me.pnlHidden.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnMemberPoint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCheckPrice As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicAuto As System.Windows.Forms.PictureBox
    Friend WithEvents timerKiosk As System.Windows.Forms.Timer
    Friend WithEvents lstAuto As System.Windows.Forms.ListBox
    Friend WithEvents lblPriceInclusiveGST As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblBarCode As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents TimerBarcode As System.Windows.Forms.Timer
    Friend WithEvents plMember As System.Windows.Forms.Panel
    Friend WithEvents lblPoint As System.Windows.Forms.Label
    Friend WithEvents labelPoint As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtMemberNo As System.Windows.Forms.TextBox
    Friend WithEvents lblMemberNo As System.Windows.Forms.Label
    Friend WithEvents lblExpireDate As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lstMovie As System.Windows.Forms.ListBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblDescription1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblQty As System.Windows.Forms.Label
    Friend WithEvents LabelQty As System.Windows.Forms.Label
    Friend WithEvents lblPromoPrice As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LookUpDataSet As TouchFNB.LookUpDataSet
    Friend WithEvents LookupStockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupStockTableAdapter As TouchFNB.LookUpDataSetTableAdapters.LookupStockTableAdapter
    Friend WithEvents AcCSDCheckTableAdapter1 As TouchFNB.FNBDataSetTableAdapters.AcCSDCheckTableAdapter
    Friend WithEvents lblStockId As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents plIncardMember As System.Windows.Forms.Panel
    Friend WithEvents lblIncardCredit As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblIncardAmount As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblIncardExpiryDate As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblIncardMemberNo As System.Windows.Forms.Label
    Friend WithEvents lblIncardPoint As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblIncardName As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtIncardNo As System.Windows.Forms.TextBox
    Friend WithEvents VlcControl1 As Vlc.DotNet.Forms.VlcControl
    Friend WithEvents cmsChangeColor As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents KioskImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleScratch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleZoom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StretchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents picItem As System.Windows.Forms.PictureBox
    Friend WithEvents pnlHidden As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
End Class
