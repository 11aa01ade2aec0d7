<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBackup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBackup))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtBackupPath = New System.Windows.Forms.TextBox()
        Me.BSAcDatabase = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.btnCard1 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.chkBackupReport = New System.Windows.Forms.CheckBox()
        Me.chkBackupDB = New System.Windows.Forms.CheckBox()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnReindex = New System.Windows.Forms.Button()
        Me.AcDatabaseTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcDatabaseTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBackupPath2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbMonth = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbYear = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblWarning2 = New System.Windows.Forms.Label()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.btnKeyboard = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFormText = New DevExpress.XtraEditors.LabelControl()
        Me.XtraScrollableControl1 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.XtraScrollableControl2 = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnLogRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ChkSysLogUserLogin = New System.Windows.Forms.CheckBox()
        Me.ChkSysLogRMSTNGTerminal = New System.Windows.Forms.CheckBox()
        Me.ChkSysEWalletTrx = New System.Windows.Forms.CheckBox()
        Me.ChkSysLogUserActivity = New System.Windows.Forms.CheckBox()
        Me.ChkSysLogINCardAPI = New System.Windows.Forms.CheckBox()
        Me.ChkSysLogCreditCardTerminal = New System.Windows.Forms.CheckBox()
        Me.ChkSysLogTrxErr = New System.Windows.Forms.CheckBox()
        Me.ChkSysLogGivadoWebAPIRequest = New System.Windows.Forms.CheckBox()
        Me.ChkSysLogAPITrxRow = New System.Windows.Forms.CheckBox()
        Me.cbMonth1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbYear1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.BSAcDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.cbMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.XtraScrollableControl1.SuspendLayout()
        Me.XtraScrollableControl2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.cbMonth1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbYear1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.AutoSize = True
        Me.btnOK.BackColor = System.Drawing.Color.White
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Location = New System.Drawing.Point(797, 278)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(120, 65)
        Me.btnOK.TabIndex = 138
        Me.btnOK.TabStop = False
        Me.btnOK.Text = "Backup"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtBackupPath
        '
        Me.txtBackupPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcDatabase, "BackupPath", True))
        Me.txtBackupPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackupPath.Location = New System.Drawing.Point(29, 144)
        Me.txtBackupPath.Name = "txtBackupPath"
        Me.txtBackupPath.Size = New System.Drawing.Size(484, 29)
        Me.txtBackupPath.TabIndex = 139
        '
        'BSAcDatabase
        '
        Me.BSAcDatabase.DataMember = "AcDatabase"
        Me.BSAcDatabase.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCard1
        '
        Me.btnCard1.BackColor = System.Drawing.Color.White
        Me.btnCard1.BackgroundImage = CType(resources.GetObject("btnCard1.BackgroundImage"), System.Drawing.Image)
        Me.btnCard1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCard1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCard1.Location = New System.Drawing.Point(533, 110)
        Me.btnCard1.Name = "btnCard1"
        Me.btnCard1.Size = New System.Drawing.Size(125, 63)
        Me.btnCard1.TabIndex = 140
        Me.btnCard1.Text = "F2"
        Me.btnCard1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.btnCard1.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(25, 114)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 24)
        Me.Label11.TabIndex = 141
        Me.Label11.Text = "Backup Directory"
        '
        'chkBackupReport
        '
        Me.chkBackupReport.AutoSize = True
        Me.chkBackupReport.BackColor = System.Drawing.Color.Transparent
        Me.chkBackupReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.chkBackupReport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBackupReport.Location = New System.Drawing.Point(29, 26)
        Me.chkBackupReport.Name = "chkBackupReport"
        Me.chkBackupReport.Size = New System.Drawing.Size(310, 28)
        Me.chkBackupReport.TabIndex = 142
        Me.chkBackupReport.Text = "Backup System Report Format"
        Me.chkBackupReport.UseVisualStyleBackColor = False
        '
        'chkBackupDB
        '
        Me.chkBackupDB.AutoSize = True
        Me.chkBackupDB.BackColor = System.Drawing.Color.Transparent
        Me.chkBackupDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.chkBackupDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBackupDB.Location = New System.Drawing.Point(29, 60)
        Me.chkBackupDB.Name = "chkBackupDB"
        Me.chkBackupDB.Size = New System.Drawing.Size(263, 28)
        Me.chkBackupDB.TabIndex = 143
        Me.chkBackupDB.Text = "Backup System Database"
        Me.chkBackupDB.UseVisualStyleBackColor = False
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.lblWarning.BackColor = System.Drawing.Color.Transparent
        Me.lblWarning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblWarning.Location = New System.Drawing.Point(48, 91)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(368, 13)
        Me.lblWarning.TabIndex = 144
        Me.lblWarning.Text = "*Cannot Backup System Database Because Database Not In This Computer"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.chkBackupReport)
        Me.GroupBox1.Controls.Add(Me.txtBackupPath)
        Me.GroupBox1.Controls.Add(Me.lblWarning)
        Me.GroupBox1.Controls.Add(Me.btnCard1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.chkBackupDB)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 82)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(896, 190)
        Me.GroupBox1.TabIndex = 145
        Me.GroupBox1.TabStop = False
        '
        'btnReindex
        '
        Me.btnReindex.AutoSize = True
        Me.btnReindex.BackColor = System.Drawing.Color.White
        Me.btnReindex.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReindex.ForeColor = System.Drawing.Color.Black
        Me.btnReindex.Location = New System.Drawing.Point(514, 107)
        Me.btnReindex.Name = "btnReindex"
        Me.btnReindex.Size = New System.Drawing.Size(270, 65)
        Me.btnReindex.TabIndex = 146
        Me.btnReindex.TabStop = False
        Me.btnReindex.Text = "Rebuild database Index" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnReindex.UseVisualStyleBackColor = False
        '
        'AcDatabaseTableAdapter
        '
        Me.AcDatabaseTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(84, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 20)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Reindex Database to Increase System Performance"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtBackupPath2)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cbMonth)
        Me.GroupBox2.Controls.Add(Me.cbYear)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 363)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(896, 199)
        Me.GroupBox2.TabIndex = 149
        Me.GroupBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(26, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(349, 13)
        Me.Label5.TabIndex = 156
        Me.Label5.Text = "*There will be a Database Backup before processing Database Cleaning"
        '
        'txtBackupPath2
        '
        Me.txtBackupPath2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcDatabase, "BackupPath", True))
        Me.txtBackupPath2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackupPath2.Location = New System.Drawing.Point(29, 143)
        Me.txtBackupPath2.Name = "txtBackupPath2"
        Me.txtBackupPath2.Size = New System.Drawing.Size(484, 29)
        Me.txtBackupPath2.TabIndex = 152
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(533, 109)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 63)
        Me.Button1.TabIndex = 153
        Me.Button1.Text = "F2"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(25, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 24)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "Backup Directory"
        '
        'cbMonth
        '
        Me.cbMonth.Location = New System.Drawing.Point(266, 72)
        Me.cbMonth.Name = "cbMonth"
        Me.cbMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMonth.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cbMonth.Size = New System.Drawing.Size(100, 20)
        Me.cbMonth.TabIndex = 151
        '
        'cbYear
        '
        Me.cbYear.Location = New System.Drawing.Point(74, 72)
        Me.cbYear.Name = "cbYear"
        Me.cbYear.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbYear.Size = New System.Drawing.Size(100, 20)
        Me.cbYear.TabIndex = 150
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(207, 67)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(53, 24)
        Me.LabelControl3.TabIndex = 149
        Me.LabelControl3.Text = "Month"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(29, 67)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 24)
        Me.LabelControl2.TabIndex = 148
        Me.LabelControl2.Text = "Year"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(29, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(173, 24)
        Me.LabelControl1.TabIndex = 146
        Me.LabelControl1.Text = "Remove Data Before"
        '
        'lblWarning2
        '
        Me.lblWarning2.AutoSize = True
        Me.lblWarning2.BackColor = System.Drawing.Color.Transparent
        Me.lblWarning2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblWarning2.Location = New System.Drawing.Point(413, 569)
        Me.lblWarning2.Name = "lblWarning2"
        Me.lblWarning2.Size = New System.Drawing.Size(378, 13)
        Me.lblWarning2.TabIndex = 155
        Me.lblWarning2.Text = "*Cannot Proceed Database Cleaning Because Database Not In This Computer"
        Me.lblWarning2.Visible = False
        '
        'btnRemove
        '
        Me.btnRemove.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnRemove.Appearance.Options.UseFont = True
        Me.btnRemove.Location = New System.Drawing.Point(797, 568)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(120, 65)
        Me.btnRemove.TabIndex = 147
        Me.btnRemove.Text = "Data " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cleaning"
        Me.btnRemove.ToolTip = "Ctrl + Enter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(14, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(248, 39)
        Me.Label2.TabIndex = 157
        Me.Label2.Text = "Data Cleaning"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(14, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(226, 39)
        Me.Label6.TabIndex = 158
        Me.Label6.Text = "Data Backup"
        '
        'pnlTop
        '
        Me.pnlTop.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.pnlTop.Appearance.Options.UseBackColor = True
        Me.pnlTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnlTop.Controls.Add(Me.btnKeyboard)
        Me.pnlTop.Controls.Add(Me.btnClose)
        Me.pnlTop.Controls.Add(Me.lblFormText)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1041, 80)
        Me.pnlTop.TabIndex = 159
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
        Me.btnKeyboard.Location = New System.Drawing.Point(888, 12)
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(72, 52)
        Me.btnKeyboard.TabIndex = 98
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.ToolTip = "Keyboard (Ctl + B)"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.iconclose
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.BottomCenter
        Me.btnClose.Location = New System.Drawing.Point(966, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(75, 80)
        Me.btnClose.TabIndex = 1
        Me.btnClose.ToolTip = "Close (Esc)"
        '
        'lblFormText
        '
        Me.lblFormText.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormText.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblFormText.Appearance.Options.UseFont = True
        Me.lblFormText.Appearance.Options.UseForeColor = True
        Me.lblFormText.Location = New System.Drawing.Point(25, 22)
        Me.lblFormText.Name = "lblFormText"
        Me.lblFormText.Size = New System.Drawing.Size(596, 29)
        Me.lblFormText.TabIndex = 0
        Me.lblFormText.Text = "Database Maintenance and Backup Report Format"
        '
        'XtraScrollableControl1
        '
        Me.XtraScrollableControl1.Controls.Add(Me.XtraScrollableControl2)
        Me.XtraScrollableControl1.Location = New System.Drawing.Point(0, 166)
        Me.XtraScrollableControl1.Name = "XtraScrollableControl1"
        Me.XtraScrollableControl1.Size = New System.Drawing.Size(1041, 622)
        Me.XtraScrollableControl1.TabIndex = 160
        '
        'XtraScrollableControl2
        '
        Me.XtraScrollableControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraScrollableControl2.Controls.Add(Me.Label4)
        Me.XtraScrollableControl2.Controls.Add(Me.btnLogRemove)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupBox3)
        Me.XtraScrollableControl2.Controls.Add(Me.Label9)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupBox1)
        Me.XtraScrollableControl2.Controls.Add(Me.Label6)
        Me.XtraScrollableControl2.Controls.Add(Me.lblWarning2)
        Me.XtraScrollableControl2.Controls.Add(Me.btnRemove)
        Me.XtraScrollableControl2.Controls.Add(Me.GroupBox2)
        Me.XtraScrollableControl2.Controls.Add(Me.btnOK)
        Me.XtraScrollableControl2.Controls.Add(Me.Label2)
        Me.XtraScrollableControl2.Location = New System.Drawing.Point(0, 12)
        Me.XtraScrollableControl2.Name = "XtraScrollableControl2"
        Me.XtraScrollableControl2.Size = New System.Drawing.Size(1041, 610)
        Me.XtraScrollableControl2.TabIndex = 159
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(417, 956)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(378, 13)
        Me.Label4.TabIndex = 161
        Me.Label4.Text = "*Cannot Proceed Database Cleaning Because Database Not In This Computer"
        Me.Label4.Visible = False
        '
        'btnLogRemove
        '
        Me.btnLogRemove.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnLogRemove.Appearance.Options.UseFont = True
        Me.btnLogRemove.Location = New System.Drawing.Point(801, 956)
        Me.btnLogRemove.Name = "btnLogRemove"
        Me.btnLogRemove.Size = New System.Drawing.Size(120, 65)
        Me.btnLogRemove.TabIndex = 159
        Me.btnLogRemove.Text = "Log " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cleaning"
        Me.btnLogRemove.ToolTip = "Ctrl + Enter"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.ChkSysLogUserLogin)
        Me.GroupBox3.Controls.Add(Me.ChkSysLogRMSTNGTerminal)
        Me.GroupBox3.Controls.Add(Me.ChkSysEWalletTrx)
        Me.GroupBox3.Controls.Add(Me.ChkSysLogUserActivity)
        Me.GroupBox3.Controls.Add(Me.ChkSysLogINCardAPI)
        Me.GroupBox3.Controls.Add(Me.ChkSysLogCreditCardTerminal)
        Me.GroupBox3.Controls.Add(Me.ChkSysLogTrxErr)
        Me.GroupBox3.Controls.Add(Me.ChkSysLogGivadoWebAPIRequest)
        Me.GroupBox3.Controls.Add(Me.ChkSysLogAPITrxRow)
        Me.GroupBox3.Controls.Add(Me.cbMonth1)
        Me.GroupBox3.Controls.Add(Me.cbYear1)
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Controls.Add(Me.LabelControl5)
        Me.GroupBox3.Controls.Add(Me.LabelControl6)
        Me.GroupBox3.Location = New System.Drawing.Point(25, 662)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(896, 288)
        Me.GroupBox3.TabIndex = 160
        Me.GroupBox3.TabStop = False
        '
        'ChkSysLogUserLogin
        '
        Me.ChkSysLogUserLogin.AutoSize = True
        Me.ChkSysLogUserLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogUserLogin.Location = New System.Drawing.Point(543, 220)
        Me.ChkSysLogUserLogin.Name = "ChkSysLogUserLogin"
        Me.ChkSysLogUserLogin.Size = New System.Drawing.Size(157, 28)
        Me.ChkSysLogUserLogin.TabIndex = 160
        Me.ChkSysLogUserLogin.Text = "User Login Log"
        Me.ChkSysLogUserLogin.UseVisualStyleBackColor = True
        '
        'ChkSysLogRMSTNGTerminal
        '
        Me.ChkSysLogRMSTNGTerminal.AutoSize = True
        Me.ChkSysLogRMSTNGTerminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogRMSTNGTerminal.Location = New System.Drawing.Point(543, 170)
        Me.ChkSysLogRMSTNGTerminal.Name = "ChkSysLogRMSTNGTerminal"
        Me.ChkSysLogRMSTNGTerminal.Size = New System.Drawing.Size(186, 28)
        Me.ChkSysLogRMSTNGTerminal.TabIndex = 159
        Me.ChkSysLogRMSTNGTerminal.Text = "RMS Terminal Log"
        Me.ChkSysLogRMSTNGTerminal.UseVisualStyleBackColor = True
        '
        'ChkSysEWalletTrx
        '
        Me.ChkSysEWalletTrx.AutoSize = True
        Me.ChkSysEWalletTrx.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysEWalletTrx.Location = New System.Drawing.Point(543, 120)
        Me.ChkSysEWalletTrx.Name = "ChkSysEWalletTrx"
        Me.ChkSysEWalletTrx.Size = New System.Drawing.Size(130, 28)
        Me.ChkSysEWalletTrx.TabIndex = 158
        Me.ChkSysEWalletTrx.Text = "EWallet Log"
        Me.ChkSysEWalletTrx.UseVisualStyleBackColor = True
        '
        'ChkSysLogUserActivity
        '
        Me.ChkSysLogUserActivity.AutoSize = True
        Me.ChkSysLogUserActivity.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogUserActivity.Location = New System.Drawing.Point(300, 220)
        Me.ChkSysLogUserActivity.Name = "ChkSysLogUserActivity"
        Me.ChkSysLogUserActivity.Size = New System.Drawing.Size(167, 28)
        Me.ChkSysLogUserActivity.TabIndex = 157
        Me.ChkSysLogUserActivity.Text = "User Activity Log"
        Me.ChkSysLogUserActivity.UseVisualStyleBackColor = True
        '
        'ChkSysLogINCardAPI
        '
        Me.ChkSysLogINCardAPI.AutoSize = True
        Me.ChkSysLogINCardAPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogINCardAPI.Location = New System.Drawing.Point(300, 170)
        Me.ChkSysLogINCardAPI.Name = "ChkSysLogINCardAPI"
        Me.ChkSysLogINCardAPI.Size = New System.Drawing.Size(152, 28)
        Me.ChkSysLogINCardAPI.TabIndex = 156
        Me.ChkSysLogINCardAPI.Text = "Incard API Log"
        Me.ChkSysLogINCardAPI.UseVisualStyleBackColor = True
        '
        'ChkSysLogCreditCardTerminal
        '
        Me.ChkSysLogCreditCardTerminal.AutoSize = True
        Me.ChkSysLogCreditCardTerminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogCreditCardTerminal.Location = New System.Drawing.Point(300, 120)
        Me.ChkSysLogCreditCardTerminal.Name = "ChkSysLogCreditCardTerminal"
        Me.ChkSysLogCreditCardTerminal.Size = New System.Drawing.Size(160, 28)
        Me.ChkSysLogCreditCardTerminal.TabIndex = 155
        Me.ChkSysLogCreditCardTerminal.Text = "Credit Card Log"
        Me.ChkSysLogCreditCardTerminal.UseVisualStyleBackColor = True
        '
        'ChkSysLogTrxErr
        '
        Me.ChkSysLogTrxErr.AutoSize = True
        Me.ChkSysLogTrxErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogTrxErr.Location = New System.Drawing.Point(30, 220)
        Me.ChkSysLogTrxErr.Name = "ChkSysLogTrxErr"
        Me.ChkSysLogTrxErr.Size = New System.Drawing.Size(220, 28)
        Me.ChkSysLogTrxErr.TabIndex = 154
        Me.ChkSysLogTrxErr.Text = "System Transation Log"
        Me.ChkSysLogTrxErr.UseVisualStyleBackColor = True
        '
        'ChkSysLogGivadoWebAPIRequest
        '
        Me.ChkSysLogGivadoWebAPIRequest.AutoSize = True
        Me.ChkSysLogGivadoWebAPIRequest.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogGivadoWebAPIRequest.Location = New System.Drawing.Point(30, 170)
        Me.ChkSysLogGivadoWebAPIRequest.Name = "ChkSysLogGivadoWebAPIRequest"
        Me.ChkSysLogGivadoWebAPIRequest.Size = New System.Drawing.Size(171, 28)
        Me.ChkSysLogGivadoWebAPIRequest.TabIndex = 153
        Me.ChkSysLogGivadoWebAPIRequest.Text = "GIVABO API Log"
        Me.ChkSysLogGivadoWebAPIRequest.UseVisualStyleBackColor = True
        '
        'ChkSysLogAPITrxRow
        '
        Me.ChkSysLogAPITrxRow.AutoSize = True
        Me.ChkSysLogAPITrxRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSysLogAPITrxRow.Location = New System.Drawing.Point(30, 120)
        Me.ChkSysLogAPITrxRow.Name = "ChkSysLogAPITrxRow"
        Me.ChkSysLogAPITrxRow.Size = New System.Drawing.Size(188, 28)
        Me.ChkSysLogAPITrxRow.TabIndex = 152
        Me.ChkSysLogAPITrxRow.Text = "API Transation Log"
        Me.ChkSysLogAPITrxRow.UseVisualStyleBackColor = True
        '
        'cbMonth1
        '
        Me.cbMonth1.Location = New System.Drawing.Point(266, 72)
        Me.cbMonth1.Name = "cbMonth1"
        Me.cbMonth1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbMonth1.Properties.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cbMonth1.Size = New System.Drawing.Size(100, 20)
        Me.cbMonth1.TabIndex = 151
        '
        'cbYear1
        '
        Me.cbYear1.Location = New System.Drawing.Point(74, 72)
        Me.cbYear1.Name = "cbYear1"
        Me.cbYear1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbYear1.Size = New System.Drawing.Size(100, 20)
        Me.cbYear1.TabIndex = 150
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(207, 67)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 24)
        Me.LabelControl4.TabIndex = 149
        Me.LabelControl4.Text = "Month"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(29, 67)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(39, 24)
        Me.LabelControl5.TabIndex = 148
        Me.LabelControl5.Text = "Year"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(29, 30)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(168, 24)
        Me.LabelControl6.TabIndex = 146
        Me.LabelControl6.Text = "Remove Log Before"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(18, 622)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(231, 39)
        Me.Label9.TabIndex = 162
        Me.Label9.Text = "Log Cleaning"
        '
        'frmBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1041, 788)
        Me.Controls.Add(Me.XtraScrollableControl1)
        Me.Controls.Add(Me.pnlTop)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnReindex)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmBackup"
        Me.Opacity = 0.99R
        Me.ShowInTaskbar = False
        Me.Text = "frmBackup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BSAcDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.cbMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.XtraScrollableControl1.ResumeLayout(False)
        Me.XtraScrollableControl2.ResumeLayout(False)
        Me.XtraScrollableControl2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.cbMonth1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbYear1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtBackupPath As System.Windows.Forms.TextBox
    Friend WithEvents btnCard1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents chkBackupReport As System.Windows.Forms.CheckBox
    Friend WithEvents chkBackupDB As System.Windows.Forms.CheckBox
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReindex As System.Windows.Forms.Button
    Friend WithEvents BSAcDatabase As System.Windows.Forms.BindingSource
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents AcDatabaseTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcDatabaseTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblWarning2 As System.Windows.Forms.Label
    Friend WithEvents txtBackupPath2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbMonth As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbYear As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnKeyboard As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFormText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents XtraScrollableControl2 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnLogRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkSysLogGivadoWebAPIRequest As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSysLogAPITrxRow As System.Windows.Forms.CheckBox
    Friend WithEvents cbMonth1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbYear1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ChkSysLogUserLogin As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSysLogRMSTNGTerminal As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSysEWalletTrx As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSysLogUserActivity As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSysLogINCardAPI As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSysLogCreditCardTerminal As System.Windows.Forms.CheckBox
    Friend WithEvents ChkSysLogTrxErr As System.Windows.Forms.CheckBox
End Class
