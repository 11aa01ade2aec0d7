Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOrderInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then CloseDialog(Me)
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
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrderInfo))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.rgParcelHandlingMethod = New DevExpress.XtraEditors.RadioGroup()
        Me.txtCustomerName = New DevExpress.XtraEditors.TextEdit()
        Me.txtShipAddress4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtShipAttention = New DevExpress.XtraEditors.TextEdit()
        Me.txtShipAddress3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtShipAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtShipAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtShipTel1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDepositRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.DateCollect = New DevExpress.XtraEditors.DateEdit()
        Me.timeCollect = New DevExpress.XtraEditors.TimeEdit()
        Me.lblCustomerId = New System.Windows.Forms.Label()
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.lblOrderInfo = New System.Windows.Forms.Label()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.rgParcelHandlingMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShipAddress4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShipAttention.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShipAddress3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShipAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShipAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShipTel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepositRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateCollect.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateCollect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeCollect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(61, 143)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(135, 22)
        Label6.TabIndex = 61
        Label6.Text = "Telephone No*"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(60, 108)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(155, 22)
        Label5.TabIndex = 60
        Label5.Text = "Customer Name*"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(60, 72)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(118, 22)
        Label2.TabIndex = 59
        Label2.Text = "Customer ID"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(61, 178)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(82, 22)
        Label3.TabIndex = 53
        Label3.Text = "Address"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(61, 351)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(139, 22)
        Label4.TabIndex = 154
        Label4.Text = "Collection Date"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(61, 388)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(147, 22)
        Label7.TabIndex = 157
        Label7.Text = "Deposit Remark"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(61, 318)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(57, 22)
        Label1.TabIndex = 159
        Label1.Text = "Email"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(60, 27)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(210, 22)
        Label8.TabIndex = 161
        Label8.Text = "Parcel Handling Method"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.rgParcelHandlingMethod)
        Me.Panel1.Controls.Add(Me.txtCustomerName)
        Me.Panel1.Controls.Add(Me.txtShipAddress4)
        Me.Panel1.Controls.Add(Me.txtShipAttention)
        Me.Panel1.Controls.Add(Me.txtShipAddress3)
        Me.Panel1.Controls.Add(Me.txtShipAddress2)
        Me.Panel1.Controls.Add(Me.txtShipAddress1)
        Me.Panel1.Controls.Add(Me.txtShipTel1)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.txtDepositRemark)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.DateCollect)
        Me.Panel1.Controls.Add(Me.timeCollect)
        Me.Panel1.Controls.Add(Me.lblCustomerId)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Location = New System.Drawing.Point(0, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(694, 570)
        Me.Panel1.TabIndex = 7
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnCancel.Location = New System.Drawing.Point(283, 500)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(154, 58)
        Me.btnCancel.TabIndex = 163
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Arial", 14.0!)
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(462, 500)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(170, 58)
        Me.btnSave.TabIndex = 162
        Me.btnSave.Text = "Save"
        '
        'rgParcelHandlingMethod
        '
        Me.rgParcelHandlingMethod.EditValue = "NA"
        Me.rgParcelHandlingMethod.Location = New System.Drawing.Point(282, 17)
        Me.rgParcelHandlingMethod.Name = "rgParcelHandlingMethod"
        Me.rgParcelHandlingMethod.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.rgParcelHandlingMethod.Properties.Appearance.Options.UseFont = True
        Me.rgParcelHandlingMethod.Properties.ColumnIndent = 0
        Me.rgParcelHandlingMethod.Properties.Columns = 3
        Me.rgParcelHandlingMethod.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("NA", "NA"), New DevExpress.XtraEditors.Controls.RadioGroupItem("SELFPICKUP", "Self Pickup"), New DevExpress.XtraEditors.Controls.RadioGroupItem("DELIVERY", "Delivery")})
        Me.rgParcelHandlingMethod.Size = New System.Drawing.Size(350, 46)
        Me.rgParcelHandlingMethod.TabIndex = 160
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Location = New System.Drawing.Point(282, 103)
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCustomerName.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomerName.Properties.Appearance.Options.UseBackColor = True
        Me.txtCustomerName.Properties.Appearance.Options.UseFont = True
        Me.txtCustomerName.Size = New System.Drawing.Size(350, 28)
        Me.txtCustomerName.TabIndex = 1
        '
        'txtShipAddress4
        '
        Me.txtShipAddress4.Location = New System.Drawing.Point(282, 278)
        Me.txtShipAddress4.Name = "txtShipAddress4"
        Me.txtShipAddress4.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipAddress4.Properties.Appearance.Options.UseFont = True
        Me.txtShipAddress4.Size = New System.Drawing.Size(350, 28)
        Me.txtShipAddress4.TabIndex = 6
        '
        'txtShipAttention
        '
        Me.txtShipAttention.Location = New System.Drawing.Point(282, 313)
        Me.txtShipAttention.Name = "txtShipAttention"
        Me.txtShipAttention.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipAttention.Properties.Appearance.Options.UseFont = True
        Me.txtShipAttention.Size = New System.Drawing.Size(350, 28)
        Me.txtShipAttention.TabIndex = 7
        '
        'txtShipAddress3
        '
        Me.txtShipAddress3.Location = New System.Drawing.Point(282, 243)
        Me.txtShipAddress3.Name = "txtShipAddress3"
        Me.txtShipAddress3.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipAddress3.Properties.Appearance.Options.UseFont = True
        Me.txtShipAddress3.Size = New System.Drawing.Size(350, 28)
        Me.txtShipAddress3.TabIndex = 5
        '
        'txtShipAddress2
        '
        Me.txtShipAddress2.Location = New System.Drawing.Point(282, 208)
        Me.txtShipAddress2.Name = "txtShipAddress2"
        Me.txtShipAddress2.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipAddress2.Properties.Appearance.Options.UseFont = True
        Me.txtShipAddress2.Size = New System.Drawing.Size(350, 28)
        Me.txtShipAddress2.TabIndex = 4
        '
        'txtShipAddress1
        '
        Me.txtShipAddress1.Location = New System.Drawing.Point(282, 173)
        Me.txtShipAddress1.Name = "txtShipAddress1"
        Me.txtShipAddress1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipAddress1.Properties.Appearance.Options.UseFont = True
        Me.txtShipAddress1.Size = New System.Drawing.Size(350, 28)
        Me.txtShipAddress1.TabIndex = 3
        '
        'txtShipTel1
        '
        Me.txtShipTel1.Location = New System.Drawing.Point(282, 138)
        Me.txtShipTel1.Name = "txtShipTel1"
        Me.txtShipTel1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtShipTel1.Properties.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipTel1.Properties.Appearance.Options.UseBackColor = True
        Me.txtShipTel1.Properties.Appearance.Options.UseFont = True
        Me.txtShipTel1.Size = New System.Drawing.Size(350, 28)
        Me.txtShipTel1.TabIndex = 2
        '
        'txtDepositRemark
        '
        Me.txtDepositRemark.Location = New System.Drawing.Point(283, 386)
        Me.txtDepositRemark.Name = "txtDepositRemark"
        Me.txtDepositRemark.Properties.Appearance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositRemark.Properties.Appearance.Options.UseFont = True
        Me.txtDepositRemark.Size = New System.Drawing.Size(349, 98)
        Me.txtDepositRemark.TabIndex = 10
        '
        'DateCollect
        '
        Me.DateCollect.EditValue = Nothing
        Me.DateCollect.Location = New System.Drawing.Point(282, 348)
        Me.DateCollect.Name = "DateCollect"
        Me.DateCollect.Properties.Appearance.Font = New System.Drawing.Font("Arial", 16.0!)
        Me.DateCollect.Properties.Appearance.Options.UseFont = True
        Me.DateCollect.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateCollect.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateCollect.Size = New System.Drawing.Size(180, 30)
        Me.DateCollect.TabIndex = 8
        '
        'timeCollect
        '
        Me.timeCollect.EditValue = New Date(2010, 12, 17, 0, 0, 0, 0)
        Me.timeCollect.Location = New System.Drawing.Point(468, 348)
        Me.timeCollect.Name = "timeCollect"
        Me.timeCollect.Properties.Appearance.Font = New System.Drawing.Font("Arial", 16.0!)
        Me.timeCollect.Properties.Appearance.Options.UseFont = True
        Me.timeCollect.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.timeCollect.Size = New System.Drawing.Size(164, 30)
        Me.timeCollect.TabIndex = 9
        '
        'lblCustomerId
        '
        Me.lblCustomerId.AutoSize = True
        Me.lblCustomerId.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerId.ForeColor = System.Drawing.Color.Black
        Me.lblCustomerId.Location = New System.Drawing.Point(279, 72)
        Me.lblCustomerId.Name = "lblCustomerId"
        Me.lblCustomerId.Size = New System.Drawing.Size(118, 22)
        Me.lblCustomerId.TabIndex = 62
        Me.lblCustomerId.Text = "Customer ID"
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnKeyboard)
        Me.Panel2.Controls.Add(Me.lblOrderInfo)
        Me.Panel2.Controls.Add(Me.ToolStrip2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(694, 80)
        Me.Panel2.TabIndex = 162
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKeyboard.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Appearance.Options.UseForeColor = True
        Me.btnKeyboard.Appearance.Options.UseTextOptions = True
        Me.btnKeyboard.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnKeyboard.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnKeyboard.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.btnKeyboard.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnKeyboard.ImageOptions.Image = CType(resources.GetObject("btnKeyboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKeyboard.Location = New System.Drawing.Point(592, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 101
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'lblOrderInfo
        '
        Me.lblOrderInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOrderInfo.AutoSize = True
        Me.lblOrderInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOrderInfo.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblOrderInfo.ForeColor = System.Drawing.Color.White
        Me.lblOrderInfo.Location = New System.Drawing.Point(14, 21)
        Me.lblOrderInfo.Name = "lblOrderInfo"
        Me.lblOrderInfo.Size = New System.Drawing.Size(192, 47)
        Me.lblOrderInfo.TabIndex = 24
        Me.lblOrderInfo.Text = "Order Info"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(592, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(102, 80)
        Me.ToolStrip2.TabIndex = 9
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(30, 1, 20, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(23, 77)
        Me.btnClose.ToolTipText = "Close (Esc)"
        Me.btnClose.Visible = False
        '
        'frmOrderInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.ClientSize = New System.Drawing.Size(694, 650)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmOrderInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOrderInfo"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.rgParcelHandlingMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShipAddress4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShipAttention.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShipAddress3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShipAddress2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShipAddress1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShipTel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepositRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateCollect.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateCollect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeCollect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCustomerId As System.Windows.Forms.Label
    Friend WithEvents DateCollect As DevExpress.XtraEditors.DateEdit
    Friend WithEvents timeCollect As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtDepositRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents txtShipTel1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtShipAttention As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtShipAddress3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtShipAddress2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtShipAddress1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtShipAddress4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rgParcelHandlingMethod As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblOrderInfo As System.Windows.Forms.Label
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
End Class
