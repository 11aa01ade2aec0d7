<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSerialNumberInput
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSerialNumberInput))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.lblStockID = New DevExpress.XtraEditors.LabelControl()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnOK = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.gcText = New DevExpress.XtraEditors.GroupControl()
        Me.btnAddToList = New System.Windows.Forms.Button()
        Me.txtSerialNumber = New DevExpress.XtraEditors.ButtonEdit()
        Me.gcRange = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAdvance = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerialSuffix = New DevExpress.XtraEditors.TextEdit()
        Me.txtSerialTo = New DevExpress.XtraEditors.SpinEdit()
        Me.txtSampleOutputTo = New DevExpress.XtraEditors.TextEdit()
        Me.btnAddToListByRange = New System.Windows.Forms.Button()
        Me.txtSerialDigit = New DevExpress.XtraEditors.SpinEdit()
        Me.pbarMaster = New DevExpress.XtraEditors.ProgressBarControl()
        Me.txtSerialPrefix = New DevExpress.XtraEditors.TextEdit()
        Me.txtSerialFrom = New DevExpress.XtraEditors.SpinEdit()
        Me.txtSampleOutputFrom = New DevExpress.XtraEditors.TextEdit()
        Me.btnClearList = New System.Windows.Forms.Button()
        Me.btnDeleteFromList = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.grdSerial = New DevExpress.XtraGrid.GridControl()
        Me.bsSerial = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSerial = New System.Data.DataSet()
        Me.SerialNumber = New System.Data.DataTable()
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
        Me.gvSerial = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSerialID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocumentNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemDisplaySeq = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAcStockUOMID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockSerialNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemRemark1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemRemark2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.gcText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcText.SuspendLayout()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcRange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcRange.SuspendLayout()
        CType(Me.btnAdvance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialSuffix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSampleOutputTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialDigit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbarMaster.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialPrefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSampleOutputFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.grdSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Controls.Add(Me.lblDescription)
        Me.Panel1.Controls.Add(Me.lblStockID)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 97)
        Me.Panel1.TabIndex = 12
        '
        'lblDescription
        '
        Me.lblDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblDescription.Appearance.Options.UseFont = True
        Me.lblDescription.Appearance.Options.UseForeColor = True
        Me.lblDescription.Location = New System.Drawing.Point(22, 67)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(122, 29)
        Me.lblDescription.TabIndex = 33
        Me.lblDescription.Text = "Description"
        '
        'lblStockID
        '
        Me.lblStockID.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStockID.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblStockID.Appearance.Options.UseFont = True
        Me.lblStockID.Appearance.Options.UseForeColor = True
        Me.lblStockID.Location = New System.Drawing.Point(22, 40)
        Me.lblStockID.Name = "lblStockID"
        Me.lblStockID.Size = New System.Drawing.Size(83, 29)
        Me.lblStockID.TabIndex = 32
        Me.lblStockID.Text = "StockID"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKeyboard, Me.btnOK, Me.btnCancel})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(645, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(255, 97)
        Me.ToolStrip2.TabIndex = 13
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = My.Resources.Resources.keyboardTransparent
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(84, 94)
        Me.btnKeyboard.Text = "&Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'btnOK
        '
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Image = My.Resources.Resources.Tick
        Me.btnOK.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 94)
        Me.btnOK.Text = "&OK"
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnOK.ToolTipText = "OK (Enter)"
        '
        'btnCancel
        '
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Image = My.Resources.Resources.ShutDown1
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(84, 94)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancel.ToolTipText = "Cancel (Esc)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(343, 39)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Serial Number Input"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Controls.Add(Me.gcText)
        Me.Panel2.Controls.Add(Me.gcRange)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 97)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(536, 583)
        Me.Panel2.TabIndex = 20
        '
        'gcText
        '
        Me.gcText.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.gcText.Appearance.Options.UseBackColor = True
        Me.gcText.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcText.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.gcText.AppearanceCaption.Options.UseFont = True
        Me.gcText.AppearanceCaption.Options.UseForeColor = True
        Me.gcText.Controls.Add(Me.btnAddToList)
        Me.gcText.Controls.Add(Me.txtSerialNumber)
        Me.gcText.Location = New System.Drawing.Point(11, -3)
        Me.gcText.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcText.LookAndFeel.UseWindowsXPTheme = True
        Me.gcText.Name = "gcText"
        Me.gcText.Size = New System.Drawing.Size(523, 132)
        Me.gcText.TabIndex = 30
        Me.gcText.Text = "By Serial Number"
        '
        'btnAddToList
        '
        Me.btnAddToList.AutoSize = True
        Me.btnAddToList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAddToList.BackgroundImage = My.Resources.Resources.Plus
        Me.btnAddToList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAddToList.Location = New System.Drawing.Point(426, 38)
        Me.btnAddToList.Name = "btnAddToList"
        Me.btnAddToList.Size = New System.Drawing.Size(88, 80)
        Me.btnAddToList.TabIndex = 23
        Me.btnAddToList.UseVisualStyleBackColor = False
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.Location = New System.Drawing.Point(12, 61)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialNumber.Properties.Appearance.Options.UseFont = True
        Me.txtSerialNumber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", 20, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtSerialNumber.Properties.MaxLength = 40
        Me.txtSerialNumber.Size = New System.Drawing.Size(406, 36)
        Me.txtSerialNumber.TabIndex = 28
        '
        'gcRange
        '
        Me.gcRange.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.gcRange.Appearance.Options.UseBackColor = True
        Me.gcRange.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcRange.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.gcRange.AppearanceCaption.Options.UseFont = True
        Me.gcRange.AppearanceCaption.Options.UseForeColor = True
        Me.gcRange.Controls.Add(Me.LabelControl7)
        Me.gcRange.Controls.Add(Me.btnAdvance)
        Me.gcRange.Controls.Add(Me.LabelControl6)
        Me.gcRange.Controls.Add(Me.LabelControl5)
        Me.gcRange.Controls.Add(Me.LabelControl4)
        Me.gcRange.Controls.Add(Me.LabelControl3)
        Me.gcRange.Controls.Add(Me.LabelControl2)
        Me.gcRange.Controls.Add(Me.LabelControl1)
        Me.gcRange.Controls.Add(Me.txtSerialSuffix)
        Me.gcRange.Controls.Add(Me.txtSerialTo)
        Me.gcRange.Controls.Add(Me.txtSampleOutputTo)
        Me.gcRange.Controls.Add(Me.btnAddToListByRange)
        Me.gcRange.Controls.Add(Me.txtSerialDigit)
        Me.gcRange.Controls.Add(Me.pbarMaster)
        Me.gcRange.Controls.Add(Me.txtSerialPrefix)
        Me.gcRange.Controls.Add(Me.txtSerialFrom)
        Me.gcRange.Controls.Add(Me.txtSampleOutputFrom)
        Me.gcRange.Location = New System.Drawing.Point(10, 139)
        Me.gcRange.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcRange.LookAndFeel.UseWindowsXPTheme = True
        Me.gcRange.Name = "gcRange"
        Me.gcRange.Size = New System.Drawing.Size(524, 372)
        Me.gcRange.TabIndex = 29
        Me.gcRange.Text = "Advance"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(10, 251)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(134, 29)
        Me.LabelControl7.TabIndex = 32
        Me.LabelControl7.Text = "Output From"
        '
        'btnAdvance
        '
        Me.btnAdvance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAdvance.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAdvance.EditValue = resources.GetObject("btnAdvance.EditValue")
        Me.btnAdvance.Location = New System.Drawing.Point(488, 7)
        Me.btnAdvance.Name = "btnAdvance"
        Me.btnAdvance.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdvance.Properties.Appearance.Options.UseBackColor = True
        Me.btnAdvance.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAdvance.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.btnAdvance.Size = New System.Drawing.Size(28, 28)
        Me.btnAdvance.TabIndex = 31
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(10, 292)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(107, 29)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "Output To"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(10, 210)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 29)
        Me.LabelControl5.TabIndex = 30
        Me.LabelControl5.Text = "Digit"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(10, 169)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(59, 29)
        Me.LabelControl4.TabIndex = 29
        Me.LabelControl4.Text = "Suffix"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(10, 128)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(49, 29)
        Me.LabelControl3.TabIndex = 28
        Me.LabelControl3.Text = "To #"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(10, 87)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 29)
        Me.LabelControl2.TabIndex = 27
        Me.LabelControl2.Text = "From #"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(10, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(62, 29)
        Me.LabelControl1.TabIndex = 26
        Me.LabelControl1.Text = "Prefix"
        '
        'txtSerialSuffix
        '
        Me.txtSerialSuffix.Location = New System.Drawing.Point(151, 166)
        Me.txtSerialSuffix.Name = "txtSerialSuffix"
        Me.txtSerialSuffix.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialSuffix.Properties.Appearance.Options.UseFont = True
        Me.txtSerialSuffix.Size = New System.Drawing.Size(268, 36)
        Me.txtSerialSuffix.TabIndex = 17
        '
        'txtSerialTo
        '
        Me.txtSerialTo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSerialTo.Location = New System.Drawing.Point(151, 125)
        Me.txtSerialTo.Name = "txtSerialTo"
        Me.txtSerialTo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialTo.Properties.Appearance.Options.UseFont = True
        Me.txtSerialTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtSerialTo.Properties.IsFloatValue = False
        Me.txtSerialTo.Properties.Mask.EditMask = "N00"
        Me.txtSerialTo.Size = New System.Drawing.Size(268, 36)
        Me.txtSerialTo.TabIndex = 15
        '
        'txtSampleOutputTo
        '
        Me.txtSampleOutputTo.Location = New System.Drawing.Point(151, 289)
        Me.txtSampleOutputTo.Name = "txtSampleOutputTo"
        Me.txtSampleOutputTo.Properties.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.txtSampleOutputTo.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSampleOutputTo.Properties.Appearance.Options.UseBackColor = True
        Me.txtSampleOutputTo.Properties.Appearance.Options.UseFont = True
        Me.txtSampleOutputTo.Properties.ReadOnly = True
        Me.txtSampleOutputTo.Size = New System.Drawing.Size(362, 36)
        Me.txtSampleOutputTo.TabIndex = 20
        '
        'btnAddToListByRange
        '
        Me.btnAddToListByRange.AutoSize = True
        Me.btnAddToListByRange.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnAddToListByRange.BackgroundImage = CType(resources.GetObject("btnAddToListByRange.BackgroundImage"), System.Drawing.Image)
        Me.btnAddToListByRange.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAddToListByRange.Location = New System.Drawing.Point(426, 164)
        Me.btnAddToListByRange.Name = "btnAddToListByRange"
        Me.btnAddToListByRange.Size = New System.Drawing.Size(88, 80)
        Me.btnAddToListByRange.TabIndex = 25
        Me.btnAddToListByRange.UseVisualStyleBackColor = False
        '
        'txtSerialDigit
        '
        Me.txtSerialDigit.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtSerialDigit.Location = New System.Drawing.Point(151, 207)
        Me.txtSerialDigit.Name = "txtSerialDigit"
        Me.txtSerialDigit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialDigit.Properties.Appearance.Options.UseFont = True
        Me.txtSerialDigit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtSerialDigit.Properties.IsFloatValue = False
        Me.txtSerialDigit.Properties.Mask.EditMask = "N00"
        Me.txtSerialDigit.Size = New System.Drawing.Size(268, 36)
        Me.txtSerialDigit.TabIndex = 18
        '
        'pbarMaster
        '
        Me.pbarMaster.Location = New System.Drawing.Point(10, 330)
        Me.pbarMaster.Name = "pbarMaster"
        Me.pbarMaster.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbarMaster.Properties.EndColor = System.Drawing.Color.LimeGreen
        Me.pbarMaster.Properties.ShowTitle = True
        Me.pbarMaster.Size = New System.Drawing.Size(503, 31)
        Me.pbarMaster.TabIndex = 21
        '
        'txtSerialPrefix
        '
        Me.txtSerialPrefix.EditValue = ""
        Me.txtSerialPrefix.Location = New System.Drawing.Point(151, 43)
        Me.txtSerialPrefix.Name = "txtSerialPrefix"
        Me.txtSerialPrefix.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialPrefix.Properties.Appearance.Options.UseFont = True
        Me.txtSerialPrefix.Size = New System.Drawing.Size(268, 36)
        Me.txtSerialPrefix.TabIndex = 16
        '
        'txtSerialFrom
        '
        Me.txtSerialFrom.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSerialFrom.Location = New System.Drawing.Point(151, 84)
        Me.txtSerialFrom.Name = "txtSerialFrom"
        Me.txtSerialFrom.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerialFrom.Properties.Appearance.Options.UseFont = True
        Me.txtSerialFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtSerialFrom.Properties.IsFloatValue = False
        Me.txtSerialFrom.Properties.Mask.EditMask = "N00"
        Me.txtSerialFrom.Size = New System.Drawing.Size(268, 36)
        Me.txtSerialFrom.TabIndex = 14
        '
        'txtSampleOutputFrom
        '
        Me.txtSampleOutputFrom.Location = New System.Drawing.Point(151, 248)
        Me.txtSampleOutputFrom.Name = "txtSampleOutputFrom"
        Me.txtSampleOutputFrom.Properties.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.txtSampleOutputFrom.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSampleOutputFrom.Properties.Appearance.Options.UseBackColor = True
        Me.txtSampleOutputFrom.Properties.Appearance.Options.UseFont = True
        Me.txtSampleOutputFrom.Properties.ReadOnly = True
        Me.txtSampleOutputFrom.Size = New System.Drawing.Size(362, 36)
        Me.txtSampleOutputFrom.TabIndex = 19
        '
        'btnClearList
        '
        Me.btnClearList.AutoSize = True
        Me.btnClearList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClearList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnClearList.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearList.Location = New System.Drawing.Point(183, 517)
        Me.btnClearList.Name = "btnClearList"
        Me.btnClearList.Size = New System.Drawing.Size(174, 60)
        Me.btnClearList.TabIndex = 27
        Me.btnClearList.Text = "DELETE ALL"
        Me.btnClearList.UseVisualStyleBackColor = False
        '
        'btnDeleteFromList
        '
        Me.btnDeleteFromList.AutoSize = True
        Me.btnDeleteFromList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDeleteFromList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDeleteFromList.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteFromList.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeleteFromList.Location = New System.Drawing.Point(3, 517)
        Me.btnDeleteFromList.Name = "btnDeleteFromList"
        Me.btnDeleteFromList.Size = New System.Drawing.Size(174, 60)
        Me.btnDeleteFromList.TabIndex = 26
        Me.btnDeleteFromList.Text = "DELETE"
        Me.btnDeleteFromList.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.Controls.Add(Me.grdSerial)
        Me.Panel3.Controls.Add(Me.btnClearList)
        Me.Panel3.Controls.Add(Me.btnDeleteFromList)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(536, 97)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(364, 583)
        Me.Panel3.TabIndex = 21
        '
        'grdSerial
        '
        Me.grdSerial.DataSource = Me.bsSerial
        Me.grdSerial.EmbeddedNavigator.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdSerial.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.None
        Me.grdSerial.EmbeddedNavigator.ToolTipIconType = DevExpress.Utils.ToolTipIconType.None
        Me.grdSerial.Location = New System.Drawing.Point(3, 16)
        Me.grdSerial.MainView = Me.gvSerial
        Me.grdSerial.Name = "grdSerial"
        Me.grdSerial.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grdSerial.Size = New System.Drawing.Size(354, 495)
        Me.grdSerial.TabIndex = 1
        Me.grdSerial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSerial})
        '
        'bsSerial
        '
        Me.bsSerial.DataMember = "SerialNumber"
        Me.bsSerial.DataSource = Me.dsSerial
        '
        'dsSerial
        '
        Me.dsSerial.DataSetName = "NewDataSet"
        Me.dsSerial.Tables.AddRange(New System.Data.DataTable() {Me.SerialNumber})
        '
        'SerialNumber
        '
        Me.SerialNumber.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15})
        Me.SerialNumber.TableName = "SerialNumber"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "Serial ID"
        Me.DataColumn1.ColumnName = "SerialID"
        '
        'DataColumn2
        '
        Me.DataColumn2.Caption = "Document Number"
        Me.DataColumn2.ColumnName = "DocumentNo"
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Item No"
        Me.DataColumn3.ColumnName = "ItemNo"
        Me.DataColumn3.DataType = GetType(Integer)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Display Seq"
        Me.DataColumn4.ColumnName = "ItemDisplaySeq"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "Stock ID"
        Me.DataColumn5.ColumnName = "AcStockID"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "UOM ID"
        Me.DataColumn6.ColumnName = "AcStockUOMID"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Serial Number"
        Me.DataColumn7.ColumnName = "StockSerialNumber"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Quantity"
        Me.DataColumn8.ColumnName = "ItemQuantity"
        Me.DataColumn8.DataType = GetType(Integer)
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Remark 1"
        Me.DataColumn9.ColumnName = "ItemRemark1"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Remark 2"
        Me.DataColumn10.ColumnName = "ItemRemark2"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "Create By"
        Me.DataColumn11.ColumnName = "CreateBy"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "Create Date"
        Me.DataColumn12.ColumnName = "CreateDate"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "Edit By"
        Me.DataColumn13.ColumnName = "EditBy"
        '
        'DataColumn14
        '
        Me.DataColumn14.Caption = "Edit Date"
        Me.DataColumn14.ColumnName = "EditDate"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "Stamp"
        Me.DataColumn15.DataType = GetType(Integer)
        '
        'gvSerial
        '
        Me.gvSerial.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvSerial.Appearance.ColumnFilterButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvSerial.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvSerial.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.ColumnFilterButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvSerial.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvSerial.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvSerial.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvSerial.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvSerial.Appearance.ColumnFilterButtonActive.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.gvSerial.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvSerial.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.ColumnFilterButtonActive.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvSerial.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvSerial.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvSerial.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvSerial.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.Empty.Options.UseBackColor = True
        Me.gvSerial.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvSerial.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvSerial.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvSerial.Appearance.FilterCloseButton.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.gvSerial.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvSerial.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.FilterCloseButton.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvSerial.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvSerial.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvSerial.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvSerial.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvSerial.Appearance.FilterPanel.ForeColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvSerial.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvSerial.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.gvSerial.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvSerial.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gvSerial.Appearance.FocusedCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSerial.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvSerial.Appearance.FocusedCell.Options.UseFont = True
        Me.gvSerial.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvSerial.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gvSerial.Appearance.FocusedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSerial.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvSerial.Appearance.FocusedRow.Options.UseFont = True
        Me.gvSerial.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvSerial.Appearance.FooterPanel.BackColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.FooterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvSerial.Appearance.FooterPanel.BorderColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.FooterPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSerial.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.FooterPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvSerial.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvSerial.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvSerial.Appearance.FooterPanel.Options.UseFont = True
        Me.gvSerial.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvSerial.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvSerial.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvSerial.Appearance.GroupButton.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvSerial.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvSerial.Appearance.GroupButton.Options.UseForeColor = True
        Me.gvSerial.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvSerial.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvSerial.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvSerial.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvSerial.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvSerial.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(62, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvSerial.Appearance.GroupPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvSerial.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvSerial.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvSerial.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvSerial.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.gvSerial.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.gvSerial.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvSerial.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvSerial.Appearance.GroupRow.Options.UseFont = True
        Me.gvSerial.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvSerial.Appearance.HeaderPanel.BackColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.HeaderPanel.BackColor2 = System.Drawing.Color.White
        Me.gvSerial.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.Transparent
        Me.gvSerial.Appearance.HeaderPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSerial.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.HeaderPanel.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gvSerial.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvSerial.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvSerial.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvSerial.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvSerial.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gvSerial.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSerial.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvSerial.Appearance.HideSelectionRow.Options.UseFont = True
        Me.gvSerial.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvSerial.Appearance.HorzLine.BackColor = System.Drawing.Color.Transparent
        Me.gvSerial.Appearance.HorzLine.Options.UseBackColor = True
        Me.gvSerial.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.OddRow.Options.UseBackColor = True
        Me.gvSerial.Appearance.OddRow.Options.UseForeColor = True
        Me.gvSerial.Appearance.Preview.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvSerial.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(185, Byte), Integer))
        Me.gvSerial.Appearance.Preview.Options.UseBackColor = True
        Me.gvSerial.Appearance.Preview.Options.UseForeColor = True
        Me.gvSerial.Appearance.Row.BackColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSerial.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvSerial.Appearance.Row.Options.UseBackColor = True
        Me.gvSerial.Appearance.Row.Options.UseFont = True
        Me.gvSerial.Appearance.Row.Options.UseForeColor = True
        Me.gvSerial.Appearance.RowSeparator.BackColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvSerial.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gvSerial.Appearance.SelectedRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvSerial.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.gvSerial.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvSerial.Appearance.SelectedRow.Options.UseFont = True
        Me.gvSerial.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvSerial.Appearance.VertLine.BackColor = System.Drawing.Color.Transparent
        Me.gvSerial.Appearance.VertLine.Options.UseBackColor = True
        Me.gvSerial.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSerialID, Me.colDocumentNo, Me.colItemNo, Me.colItemDisplaySeq, Me.colAcStockID, Me.colAcStockUOMID, Me.colStockSerialNumber, Me.colItemQuantity, Me.colItemRemark1, Me.colItemRemark2, Me.colCreateBy, Me.colCreateDate, Me.colEditBy, Me.colEditDate, Me.colStamp})
        Me.gvSerial.GridControl = Me.grdSerial
        Me.gvSerial.Name = "gvSerial"
        Me.gvSerial.OptionsBehavior.AutoSelectAllInEditor = False
        Me.gvSerial.OptionsBehavior.Editable = False
        Me.gvSerial.OptionsBehavior.ReadOnly = True
        Me.gvSerial.OptionsCustomization.AllowColumnMoving = False
        Me.gvSerial.OptionsCustomization.AllowColumnResizing = False
        Me.gvSerial.OptionsCustomization.AllowFilter = False
        Me.gvSerial.OptionsCustomization.AllowGroup = False
        Me.gvSerial.OptionsCustomization.AllowQuickHideColumns = False
        Me.gvSerial.OptionsCustomization.AllowSort = False
        Me.gvSerial.OptionsMenu.EnableColumnMenu = False
        Me.gvSerial.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvSerial.OptionsSelection.MultiSelect = True
        Me.gvSerial.OptionsView.ColumnAutoWidth = False
        Me.gvSerial.OptionsView.ShowFooter = True
        Me.gvSerial.OptionsView.ShowGroupPanel = False
        Me.gvSerial.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSerial.OptionsView.ShowIndicator = False
        Me.gvSerial.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSerial.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvSerial.PaintStyleName = "WindowsXP"
        '
        'colSerialID
        '
        Me.colSerialID.Caption = "Serial ID"
        Me.colSerialID.FieldName = "SerialID"
        Me.colSerialID.Name = "colSerialID"
        Me.colSerialID.OptionsColumn.AllowEdit = False
        Me.colSerialID.OptionsColumn.ReadOnly = True
        '
        'colDocumentNo
        '
        Me.colDocumentNo.Caption = "Document No"
        Me.colDocumentNo.FieldName = "DocumentNo"
        Me.colDocumentNo.Name = "colDocumentNo"
        Me.colDocumentNo.OptionsColumn.AllowEdit = False
        Me.colDocumentNo.OptionsColumn.ReadOnly = True
        '
        'colItemNo
        '
        Me.colItemNo.Caption = "Item No"
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.Name = "colItemNo"
        Me.colItemNo.OptionsColumn.AllowEdit = False
        Me.colItemNo.OptionsColumn.ReadOnly = True
        '
        'colItemDisplaySeq
        '
        Me.colItemDisplaySeq.Caption = "Display Seq"
        Me.colItemDisplaySeq.FieldName = "ItemDisplaySeq"
        Me.colItemDisplaySeq.Name = "colItemDisplaySeq"
        Me.colItemDisplaySeq.OptionsColumn.AllowEdit = False
        Me.colItemDisplaySeq.OptionsColumn.ReadOnly = True
        '
        'colAcStockID
        '
        Me.colAcStockID.Caption = "Stock ID"
        Me.colAcStockID.FieldName = "AcStockID"
        Me.colAcStockID.Name = "colAcStockID"
        Me.colAcStockID.OptionsColumn.AllowEdit = False
        Me.colAcStockID.OptionsColumn.ReadOnly = True
        '
        'colAcStockUOMID
        '
        Me.colAcStockUOMID.Caption = "UOM ID"
        Me.colAcStockUOMID.FieldName = "AcStockUOMID"
        Me.colAcStockUOMID.Name = "colAcStockUOMID"
        Me.colAcStockUOMID.OptionsColumn.AllowEdit = False
        Me.colAcStockUOMID.OptionsColumn.ReadOnly = True
        '
        'colStockSerialNumber
        '
        Me.colStockSerialNumber.Caption = "Serial Number"
        Me.colStockSerialNumber.FieldName = "StockSerialNumber"
        Me.colStockSerialNumber.Name = "colStockSerialNumber"
        Me.colStockSerialNumber.OptionsColumn.AllowEdit = False
        Me.colStockSerialNumber.OptionsColumn.ReadOnly = True
        Me.colStockSerialNumber.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.colStockSerialNumber.Visible = True
        Me.colStockSerialNumber.VisibleIndex = 0
        Me.colStockSerialNumber.Width = 350
        '
        'colItemQuantity
        '
        Me.colItemQuantity.Caption = "Quantity"
        Me.colItemQuantity.FieldName = "ItemQuantity"
        Me.colItemQuantity.Name = "colItemQuantity"
        Me.colItemQuantity.OptionsColumn.AllowEdit = False
        Me.colItemQuantity.OptionsColumn.ReadOnly = True
        '
        'colItemRemark1
        '
        Me.colItemRemark1.Caption = "Remark 1"
        Me.colItemRemark1.FieldName = "ItemRemark1"
        Me.colItemRemark1.Name = "colItemRemark1"
        Me.colItemRemark1.OptionsColumn.AllowEdit = False
        Me.colItemRemark1.OptionsColumn.ReadOnly = True
        '
        'colItemRemark2
        '
        Me.colItemRemark2.Caption = "Remark 2"
        Me.colItemRemark2.FieldName = "ItemRemark2"
        Me.colItemRemark2.Name = "colItemRemark2"
        Me.colItemRemark2.OptionsColumn.AllowEdit = False
        Me.colItemRemark2.OptionsColumn.ReadOnly = True
        '
        'colCreateBy
        '
        Me.colCreateBy.Caption = "Create By"
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        Me.colCreateBy.OptionsColumn.AllowEdit = False
        Me.colCreateBy.OptionsColumn.ReadOnly = True
        '
        'colCreateDate
        '
        Me.colCreateDate.Caption = "Create Date"
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.OptionsColumn.AllowEdit = False
        Me.colCreateDate.OptionsColumn.ReadOnly = True
        '
        'colEditBy
        '
        Me.colEditBy.Caption = "Edit By"
        Me.colEditBy.FieldName = "EditBy"
        Me.colEditBy.Name = "colEditBy"
        Me.colEditBy.OptionsColumn.AllowEdit = False
        Me.colEditBy.OptionsColumn.ReadOnly = True
        '
        'colEditDate
        '
        Me.colEditDate.Caption = "Edit Date"
        Me.colEditDate.FieldName = "EditDate"
        Me.colEditDate.Name = "colEditDate"
        Me.colEditDate.OptionsColumn.AllowEdit = False
        Me.colEditDate.OptionsColumn.ReadOnly = True
        '
        'colStamp
        '
        Me.colStamp.Caption = "Stamp"
        Me.colStamp.FieldName = "Stamp"
        Me.colStamp.Name = "colStamp"
        Me.colStamp.OptionsColumn.AllowEdit = False
        Me.colStamp.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'frmSerialNumberInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Xp_Blue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(900, 680)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MinimizeBox = False
        Me.Name = "frmSerialNumberInput"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stock Remark Template"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.gcText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcText.ResumeLayout(False)
        Me.gcText.PerformLayout()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcRange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcRange.ResumeLayout(False)
        Me.gcRange.PerformLayout()
        CType(Me.btnAdvance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialSuffix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSampleOutputTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialDigit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbarMaster.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialPrefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSampleOutputFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.grdSerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSerial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents bsSerial As System.Windows.Forms.BindingSource
    Friend WithEvents grdSerial As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSerial As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents pbarMaster As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents txtSampleOutputTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSampleOutputFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerialDigit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtSerialSuffix As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerialPrefix As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSerialTo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtSerialFrom As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnClearList As System.Windows.Forms.Button
    Friend WithEvents btnDeleteFromList As System.Windows.Forms.Button
    Friend WithEvents btnAddToListByRange As System.Windows.Forms.Button
    Friend WithEvents btnAddToList As System.Windows.Forms.Button
    Friend WithEvents dsSerial As System.Data.DataSet
    Friend WithEvents SerialNumber As System.Data.DataTable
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
    Friend WithEvents colSerialID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocumentNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemDisplaySeq As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAcStockUOMID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStockSerialNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemRemark1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemRemark2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStamp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents gcRange As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcText As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerialNumber As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStockID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAdvance As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
