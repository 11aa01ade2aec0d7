<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserSetting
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
        Dim SmokingLabel As System.Windows.Forms.Label
        Dim GuestsLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserSetting))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnSaveDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnFirst = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.btnLast = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNew = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.btnEdit = New System.Windows.Forms.ToolStripButton()
        Me.btnCancel = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tcbrowse = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.btnPict = New System.Windows.Forms.Button()
        Me.PictUser = New System.Windows.Forms.PictureBox()
        Me.plview = New System.Windows.Forms.Panel()
        Me.chkFingerPrint = New System.Windows.Forms.CheckBox()
        Me.chkMSR = New System.Windows.Forms.CheckBox()
        Me.chkPassword = New System.Windows.Forms.CheckBox()
        Me.btnFingerPrint = New System.Windows.Forms.Button()
        Me.lblButtonVisibility = New System.Windows.Forms.Label()
        Me.beTempID = New DevExpress.XtraEditors.ButtonEdit()
        Me.BSAcPersonal = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.IsSystemUser = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtDiscount = New System.Windows.Forms.TextBox()
        Me.chkSupervisor = New System.Windows.Forms.CheckBox()
        Me.rbActive = New System.Windows.Forms.CheckBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.tcView = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.btnClone = New System.Windows.Forms.Button()
        Me.dgBrowse = New System.Windows.Forms.DataGridView()
        Me.Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Active = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsSupervisor = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MaxDiscPercD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.btnFirstDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnPreviousDoc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNextDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnLastDoc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cboRecord = New System.Windows.Forms.ToolStripComboBox()
        Me.btnGenerate = New System.Windows.Forms.ToolStripButton()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.plclone = New System.Windows.Forms.Panel()
        Me.btnUntickAll = New System.Windows.Forms.Button()
        Me.btnTickAll = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.dgAccess = New System.Windows.Forms.DataGridView()
        Me.Access = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TranCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BSSysModule = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.lstModule = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BNAcPersonal = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.btnNewDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnDeleteDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnEditDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnCancelDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboardDoc = New System.Windows.Forms.ToolStripButton()
        Me.btnCloseDoc = New System.Windows.Forms.ToolStripButton()
        Me.SysModuleTableAdapter = New TouchFNB.LookUpDataSetTableAdapters.SysModuleTableAdapter()
        Me.OpenPictDir = New System.Windows.Forms.OpenFileDialog()
        Me.AcPersonalTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcPersonalTableAdapter()
        SmokingLabel = New System.Windows.Forms.Label()
        GuestsLabel = New System.Windows.Forms.Label()
        PhoneLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.tcbrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcbrowse.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.PictUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plview.SuspendLayout()
        CType(Me.beTempID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAcPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.plclone.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.dgAccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSSysModule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.BNAcPersonal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BNAcPersonal.SuspendLayout()
        Me.SuspendLayout()
        '
        'SmokingLabel
        '
        SmokingLabel.AutoSize = True
        SmokingLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SmokingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SmokingLabel.Location = New System.Drawing.Point(61, 72)
        SmokingLabel.Name = "SmokingLabel"
        SmokingLabel.Size = New System.Drawing.Size(78, 20)
        SmokingLabel.TabIndex = 16
        SmokingLabel.Text = "Password"
        '
        'GuestsLabel
        '
        GuestsLabel.AutoSize = True
        GuestsLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        GuestsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GuestsLabel.Location = New System.Drawing.Point(84, 40)
        GuestsLabel.Name = "GuestsLabel"
        GuestsLabel.Size = New System.Drawing.Size(51, 20)
        GuestsLabel.TabIndex = 14
        GuestsLabel.Text = "Name"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        PhoneLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PhoneLabel.Location = New System.Drawing.Point(88, 8)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(47, 20)
        PhoneLabel.TabIndex = 12
        PhoneLabel.Text = "Code"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(3, 194)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(143, 20)
        Label2.TabIndex = 19
        Label2.Text = "Maximum Discount"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(34, 160)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(106, 20)
        Label3.TabIndex = 33
        Label3.Text = "Login Method"
        '
        'btnSaveDoc
        '
        Me.btnSaveDoc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSaveDoc.Image = My.Resources.Resources.Tick
        Me.btnSaveDoc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSaveDoc.Name = "btnSaveDoc"
        Me.btnSaveDoc.Size = New System.Drawing.Size(64, 72)
        Me.btnSaveDoc.Text = "Save"
        Me.btnSaveDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSaveDoc.ToolTipText = "Save (Ctl + Enter)"
        '
        'btnSave
        '
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSave.Image = My.Resources.Resources.Tick
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(52, 58)
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Enabled = False
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 58)
        Me.BindingNavigatorCountItem.Text = "of 0"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(141, 58)
        Me.ToolStripLabel1.Text = "User Setting"
        '
        'btnFirst
        '
        Me.btnFirst.Image = My.Resources.Resources.Button_First
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.RightToLeftAutoMirrorImage = True
        Me.btnFirst.Size = New System.Drawing.Size(52, 58)
        Me.btnFirst.Text = "First"
        Me.btnFirst.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPrevious
        '
        Me.btnPrevious.Image = My.Resources.Resources.Button_Rewind
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.RightToLeftAutoMirrorImage = True
        Me.btnPrevious.Size = New System.Drawing.Size(52, 58)
        Me.btnPrevious.Text = "Previous"
        Me.btnPrevious.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 61)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 61)
        '
        'btnNext
        '
        Me.btnNext.Name = "btnNext"
        Me.btnNext.RightToLeftAutoMirrorImage = True
        Me.btnNext.Size = New System.Drawing.Size(52, 58)
        Me.btnNext.Text = "Next"
        Me.btnNext.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnLast
        '
        Me.btnLast.Image = My.Resources.Resources.Button_Last
        Me.btnLast.Name = "btnLast"
        Me.btnLast.RightToLeftAutoMirrorImage = True
        Me.btnLast.Size = New System.Drawing.Size(52, 58)
        Me.btnLast.Text = "Last"
        Me.btnLast.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 61)
        '
        'btnNew
        '
        Me.btnNew.Image = My.Resources.Resources.New_File
        Me.btnNew.Name = "btnNew"
        Me.btnNew.RightToLeftAutoMirrorImage = True
        Me.btnNew.Size = New System.Drawing.Size(52, 58)
        Me.btnNew.Text = "New"
        Me.btnNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnDelete
        '
        Me.btnDelete.Image = My.Resources.Resources.Cancel_Document
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.RightToLeftAutoMirrorImage = True
        Me.btnDelete.Size = New System.Drawing.Size(52, 58)
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnEdit
        '
        Me.btnEdit.Image = My.Resources.Resources.Text
        Me.btnEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(52, 58)
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnCancel
        '
        Me.btnCancel.Image = My.Resources.Resources.Delete_Database
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(52, 58)
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnKeyboard
        '
        Me.btnKeyboard.Image = My.Resources.Resources.keyboardTransparent
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(57, 58)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnClose
        '
        Me.btnClose.Image = My.Resources.Resources.ShutDown1
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(52, 58)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tcbrowse)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1043, 305)
        Me.Panel1.TabIndex = 16
        '
        'tcbrowse
        '
        Me.tcbrowse.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tcbrowse.CanReorderTabs = True
        Me.tcbrowse.Controls.Add(Me.TabControlPanel1)
        Me.tcbrowse.Controls.Add(Me.TabControlPanel2)
        Me.tcbrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcbrowse.Location = New System.Drawing.Point(0, 0)
        Me.tcbrowse.Name = "tcbrowse"
        Me.tcbrowse.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tcbrowse.SelectedTabIndex = 0
        Me.tcbrowse.Size = New System.Drawing.Size(1043, 305)
        Me.tcbrowse.TabIndex = 15
        Me.tcbrowse.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.tcbrowse.Tabs.Add(Me.TabItem2)
        Me.tcbrowse.Tabs.Add(Me.tcView)
        Me.tcbrowse.Text = "View"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.btnPict)
        Me.TabControlPanel2.Controls.Add(Me.PictUser)
        Me.TabControlPanel2.Controls.Add(Me.plview)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(1043, 279)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.tcView
        '
        'btnPict
        '
        Me.btnPict.AutoSize = True
        Me.btnPict.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPict.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPict.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPict.Location = New System.Drawing.Point(882, 212)
        Me.btnPict.Name = "btnPict"
        Me.btnPict.Size = New System.Drawing.Size(107, 50)
        Me.btnPict.TabIndex = 26
        Me.btnPict.Text = "Browse"
        Me.btnPict.UseVisualStyleBackColor = False
        '
        'PictUser
        '
        Me.PictUser.ErrorImage = My.Resources.Resources.Administrator
        Me.PictUser.InitialImage = Nothing
        Me.PictUser.Location = New System.Drawing.Point(797, 4)
        Me.PictUser.Name = "PictUser"
        Me.PictUser.Size = New System.Drawing.Size(192, 202)
        Me.PictUser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictUser.TabIndex = 13
        Me.PictUser.TabStop = False
        '
        'plview
        '
        Me.plview.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plview.Controls.Add(Me.chkFingerPrint)
        Me.plview.Controls.Add(Me.chkMSR)
        Me.plview.Controls.Add(Me.chkPassword)
        Me.plview.Controls.Add(Label3)
        Me.plview.Controls.Add(Me.btnFingerPrint)
        Me.plview.Controls.Add(Me.lblButtonVisibility)
        Me.plview.Controls.Add(Me.beTempID)
        Me.plview.Controls.Add(Me.IsSystemUser)
        Me.plview.Controls.Add(Label2)
        Me.plview.Controls.Add(Me.Label43)
        Me.plview.Controls.Add(Me.txtDiscount)
        Me.plview.Controls.Add(Me.chkSupervisor)
        Me.plview.Controls.Add(Me.rbActive)
        Me.plview.Controls.Add(SmokingLabel)
        Me.plview.Controls.Add(Me.txtPassword)
        Me.plview.Controls.Add(GuestsLabel)
        Me.plview.Controls.Add(Me.txtName)
        Me.plview.Controls.Add(PhoneLabel)
        Me.plview.Controls.Add(Me.txtCode)
        Me.plview.Location = New System.Drawing.Point(50, 4)
        Me.plview.Name = "plview"
        Me.plview.Size = New System.Drawing.Size(708, 254)
        Me.plview.TabIndex = 12
        '
        'chkFingerPrint
        '
        Me.chkFingerPrint.AutoSize = True
        Me.chkFingerPrint.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFingerPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFingerPrint.Location = New System.Drawing.Point(351, 158)
        Me.chkFingerPrint.Name = "chkFingerPrint"
        Me.chkFingerPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkFingerPrint.Size = New System.Drawing.Size(105, 24)
        Me.chkFingerPrint.TabIndex = 36
        Me.chkFingerPrint.Text = "FingerPrint"
        Me.chkFingerPrint.UseVisualStyleBackColor = True
        '
        'chkMSR
        '
        Me.chkMSR.AutoSize = True
        Me.chkMSR.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMSR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMSR.Location = New System.Drawing.Point(261, 158)
        Me.chkMSR.Name = "chkMSR"
        Me.chkMSR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkMSR.Size = New System.Drawing.Size(64, 24)
        Me.chkMSR.TabIndex = 35
        Me.chkMSR.Text = "MSR"
        Me.chkMSR.UseVisualStyleBackColor = True
        '
        'chkPassword
        '
        Me.chkPassword.AutoSize = True
        Me.chkPassword.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPassword.Location = New System.Drawing.Point(145, 158)
        Me.chkPassword.Name = "chkPassword"
        Me.chkPassword.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPassword.Size = New System.Drawing.Size(97, 24)
        Me.chkPassword.TabIndex = 34
        Me.chkPassword.Text = "Password"
        Me.chkPassword.UseVisualStyleBackColor = True
        '
        'btnFingerPrint
        '
        Me.btnFingerPrint.Location = New System.Drawing.Point(619, 194)
        Me.btnFingerPrint.Name = "btnFingerPrint"
        Me.btnFingerPrint.Size = New System.Drawing.Size(75, 51)
        Me.btnFingerPrint.TabIndex = 32
        Me.btnFingerPrint.Text = "Register FingerPrint"
        Me.btnFingerPrint.UseVisualStyleBackColor = True
        '
        'lblButtonVisibility
        '
        Me.lblButtonVisibility.AutoSize = True
        Me.lblButtonVisibility.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblButtonVisibility.Location = New System.Drawing.Point(3, 226)
        Me.lblButtonVisibility.Name = "lblButtonVisibility"
        Me.lblButtonVisibility.Size = New System.Drawing.Size(137, 20)
        Me.lblButtonVisibility.TabIndex = 31
        Me.lblButtonVisibility.Text = "Button Visibility ID"
        '
        'beTempID
        '
        Me.beTempID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcPersonal, "acPOSSysModuleButtonVisibilityTemplateMID", True))
        Me.beTempID.Location = New System.Drawing.Point(145, 220)
        Me.beTempID.Name = "beTempID"
        Me.beTempID.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.beTempID.Properties.Appearance.Options.UseFont = True
        Me.beTempID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.beTempID.Size = New System.Drawing.Size(241, 26)
        Me.beTempID.TabIndex = 30
        '
        'BSAcPersonal
        '
        Me.BSAcPersonal.DataMember = "AcPersonal"
        Me.BSAcPersonal.DataSource = Me.FNBDataSet
        '
        'FNBDataSet
        '
        Me.FNBDataSet.DataSetName = "FNBDataSet"
        Me.FNBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IsSystemUser
        '
        Me.IsSystemUser.AutoSize = True
        Me.IsSystemUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IsSystemUser.Location = New System.Drawing.Point(197, 101)
        Me.IsSystemUser.Name = "IsSystemUser"
        Me.IsSystemUser.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.IsSystemUser.Size = New System.Drawing.Size(136, 24)
        Me.IsSystemUser.TabIndex = 20
        Me.IsSystemUser.Text = "Is System User"
        Me.IsSystemUser.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(215, 194)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 20)
        Me.Label43.TabIndex = 18
        Me.Label43.Text = "%"
        '
        'txtDiscount
        '
        Me.txtDiscount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcPersonal, "MaxDiscPercD", True))
        Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount.Location = New System.Drawing.Point(145, 188)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(64, 26)
        Me.txtDiscount.TabIndex = 17
        '
        'chkSupervisor
        '
        Me.chkSupervisor.AutoSize = True
        Me.chkSupervisor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSupervisor.Location = New System.Drawing.Point(56, 101)
        Me.chkSupervisor.Name = "chkSupervisor"
        Me.chkSupervisor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkSupervisor.Size = New System.Drawing.Size(103, 24)
        Me.chkSupervisor.TabIndex = 3
        Me.chkSupervisor.Text = "Supervisor"
        Me.chkSupervisor.UseVisualStyleBackColor = True
        '
        'rbActive
        '
        Me.rbActive.AutoSize = True
        Me.rbActive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbActive.Location = New System.Drawing.Point(88, 131)
        Me.rbActive.Name = "rbActive"
        Me.rbActive.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rbActive.Size = New System.Drawing.Size(71, 24)
        Me.rbActive.TabIndex = 4
        Me.rbActive.Text = "Active"
        Me.rbActive.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcPersonal, "FNBPassword", True))
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(145, 69)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(155, 26)
        Me.txtPassword.TabIndex = 2
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcPersonal, "Name", True))
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(145, 37)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(391, 26)
        Me.txtName.TabIndex = 1
        '
        'txtCode
        '
        Me.txtCode.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BSAcPersonal, "Code", True))
        Me.txtCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCode.Location = New System.Drawing.Point(145, 5)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(155, 26)
        Me.txtCode.TabIndex = 0
        '
        'tcView
        '
        Me.tcView.AttachedControl = Me.TabControlPanel2
        Me.tcView.Name = "tcView"
        Me.tcView.Text = "View"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.btnClone)
        Me.TabControlPanel1.Controls.Add(Me.dgBrowse)
        Me.TabControlPanel1.Controls.Add(Me.BindingNavigator1)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(1043, 279)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem2
        '
        'btnClone
        '
        Me.btnClone.AutoSize = True
        Me.btnClone.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnClone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnClone.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClone.Location = New System.Drawing.Point(658, 7)
        Me.btnClone.Name = "btnClone"
        Me.btnClone.Size = New System.Drawing.Size(149, 50)
        Me.btnClone.TabIndex = 23
        Me.btnClone.Text = "&Clone Access"
        Me.btnClone.UseVisualStyleBackColor = False
        '
        'dgBrowse
        '
        Me.dgBrowse.AllowUserToAddRows = False
        Me.dgBrowse.AllowUserToDeleteRows = False
        Me.dgBrowse.AllowUserToOrderColumns = True
        Me.dgBrowse.AllowUserToResizeRows = False
        Me.dgBrowse.AutoGenerateColumns = False
        Me.dgBrowse.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBrowse.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Code, Me.NameDataGridViewTextBoxColumn, Me.Active, Me.IsSupervisor, Me.DataGridViewCheckBoxColumn1, Me.MaxDiscPercD})
        Me.dgBrowse.DataSource = Me.BSAcPersonal
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgBrowse.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgBrowse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBrowse.Location = New System.Drawing.Point(1, 69)
        Me.dgBrowse.Name = "dgBrowse"
        Me.dgBrowse.ReadOnly = True
        Me.dgBrowse.RowTemplate.Height = 30
        Me.dgBrowse.Size = New System.Drawing.Size(1041, 209)
        Me.dgBrowse.TabIndex = 23
        '
        'Code
        '
        Me.Code.DataPropertyName = "Code"
        Me.Code.HeaderText = "Code"
        Me.Code.Name = "Code"
        Me.Code.ReadOnly = True
        Me.Code.Width = 150
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NameDataGridViewTextBoxColumn.Width = 300
        '
        'Active
        '
        Me.Active.DataPropertyName = "Active"
        Me.Active.FalseValue = "N"
        Me.Active.HeaderText = "Active"
        Me.Active.Name = "Active"
        Me.Active.ReadOnly = True
        Me.Active.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Active.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Active.TrueValue = "Y"
        '
        'IsSupervisor
        '
        Me.IsSupervisor.DataPropertyName = "IsSupervisor"
        Me.IsSupervisor.FalseValue = "N"
        Me.IsSupervisor.HeaderText = "Supervisor"
        Me.IsSupervisor.Name = "IsSupervisor"
        Me.IsSupervisor.ReadOnly = True
        Me.IsSupervisor.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsSupervisor.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IsSupervisor.TrueValue = "Y"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "IsSystemUser"
        Me.DataGridViewCheckBoxColumn1.FalseValue = "N"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "IsSystemUser"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.TrueValue = "Y"
        '
        'MaxDiscPercD
        '
        Me.MaxDiscPercD.DataPropertyName = "MaxDiscPercD"
        Me.MaxDiscPercD.HeaderText = "Maximum Discount %"
        Me.MaxDiscPercD.Name = "MaxDiscPercD"
        Me.MaxDiscPercD.ReadOnly = True
        Me.MaxDiscPercD.Width = 150
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.AutoSize = False
        Me.BindingNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BindingNavigator1.BindingSource = Me.BSAcPersonal
        Me.BindingNavigator1.CountItem = Me.ToolStripLabel2
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFirstDoc, Me.btnPreviousDoc, Me.ToolStripSeparator1, Me.ToolStripTextBox1, Me.ToolStripLabel2, Me.ToolStripSeparator2, Me.btnNextDoc, Me.btnLastDoc, Me.ToolStripSeparator3, Me.cboRecord, Me.btnGenerate})
        Me.BindingNavigator1.Location = New System.Drawing.Point(1, 1)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.ToolStripTextBox1
        Me.BindingNavigator1.Size = New System.Drawing.Size(1041, 68)
        Me.BindingNavigator1.TabIndex = 22
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(62, 65)
        Me.ToolStripLabel2.Text = "of {0}"
        Me.ToolStripLabel2.ToolTipText = "Total number of items"
        '
        'btnFirstDoc
        '
        Me.btnFirstDoc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFirstDoc.Image = My.Resources.Resources.Button_First
        Me.btnFirstDoc.Name = "btnFirstDoc"
        Me.btnFirstDoc.RightToLeftAutoMirrorImage = True
        Me.btnFirstDoc.Size = New System.Drawing.Size(64, 65)
        Me.btnFirstDoc.Text = "First"
        Me.btnFirstDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnPreviousDoc
        '
        Me.btnPreviousDoc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPreviousDoc.Image = My.Resources.Resources.Button_Rewind
        Me.btnPreviousDoc.Name = "btnPreviousDoc"
        Me.btnPreviousDoc.RightToLeftAutoMirrorImage = True
        Me.btnPreviousDoc.Size = New System.Drawing.Size(64, 65)
        Me.btnPreviousDoc.Text = "Previous"
        Me.btnPreviousDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 68)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.AutoSize = False
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(50, 35)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 68)
        '
        'btnNextDoc
        '
        Me.btnNextDoc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNextDoc.Image = CType(resources.GetObject("btnNextDoc.Image"), System.Drawing.Image)
        Me.btnNextDoc.Name = "btnNextDoc"
        Me.btnNextDoc.RightToLeftAutoMirrorImage = True
        Me.btnNextDoc.Size = New System.Drawing.Size(64, 65)
        Me.btnNextDoc.Text = "Next"
        Me.btnNextDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'btnLastDoc
        '
        Me.btnLastDoc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLastDoc.Image = My.Resources.Resources.Button_Last
        Me.btnLastDoc.Name = "btnLastDoc"
        Me.btnLastDoc.RightToLeftAutoMirrorImage = True
        Me.btnLastDoc.Size = New System.Drawing.Size(64, 65)
        Me.btnLastDoc.Text = "Last"
        Me.btnLastDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 68)
        '
        'cboRecord
        '
        Me.cboRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRecord.Items.AddRange(New Object() {"Active User Only", "All user"})
        Me.cboRecord.Name = "cboRecord"
        Me.cboRecord.Size = New System.Drawing.Size(180, 68)
        '
        'btnGenerate
        '
        Me.btnGenerate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGenerate.Image = My.Resources.Resources.Search
        Me.btnGenerate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(64, 65)
        Me.btnGenerate.Text = "Generate"
        Me.btnGenerate.ToolTipText = "F10"
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel1
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "Record"
        '
        'plclone
        '
        Me.plclone.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plclone.Controls.Add(Me.btnUntickAll)
        Me.plclone.Controls.Add(Me.btnTickAll)
        Me.plclone.Controls.Add(Me.Label1)
        Me.plclone.Dock = System.Windows.Forms.DockStyle.Top
        Me.plclone.Location = New System.Drawing.Point(0, 380)
        Me.plclone.Name = "plclone"
        Me.plclone.Size = New System.Drawing.Size(1043, 58)
        Me.plclone.TabIndex = 18
        '
        'btnUntickAll
        '
        Me.btnUntickAll.AutoSize = True
        Me.btnUntickAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUntickAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUntickAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUntickAll.Location = New System.Drawing.Point(381, 3)
        Me.btnUntickAll.Name = "btnUntickAll"
        Me.btnUntickAll.Size = New System.Drawing.Size(107, 50)
        Me.btnUntickAll.TabIndex = 25
        Me.btnUntickAll.Text = "&Untick All"
        Me.btnUntickAll.UseVisualStyleBackColor = False
        '
        'btnTickAll
        '
        Me.btnTickAll.AutoSize = True
        Me.btnTickAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnTickAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTickAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTickAll.Location = New System.Drawing.Point(279, 2)
        Me.btnTickAll.Name = "btnTickAll"
        Me.btnTickAll.Size = New System.Drawing.Size(96, 50)
        Me.btnTickAll.TabIndex = 24
        Me.btnTickAll.Text = "&Tick All"
        Me.btnTickAll.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(225, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Access Setting"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.dgAccess)
        Me.Panel3.Controls.Add(Me.lstModule)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 438)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1043, 330)
        Me.Panel3.TabIndex = 19
        '
        'dgAccess
        '
        Me.dgAccess.AllowUserToAddRows = False
        Me.dgAccess.AllowUserToDeleteRows = False
        Me.dgAccess.AllowUserToResizeColumns = False
        Me.dgAccess.AllowUserToResizeRows = False
        Me.dgAccess.AutoGenerateColumns = False
        Me.dgAccess.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAccess.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Access, Me.TranCodeDataGridViewTextBoxColumn})
        Me.dgAccess.DataSource = Me.BSSysModule
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgAccess.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgAccess.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAccess.Location = New System.Drawing.Point(279, 0)
        Me.dgAccess.Name = "dgAccess"
        Me.dgAccess.RowHeadersVisible = False
        Me.dgAccess.Size = New System.Drawing.Size(764, 330)
        Me.dgAccess.TabIndex = 3
        '
        'Access
        '
        Me.Access.DataPropertyName = "Access"
        Me.Access.FalseValue = "N"
        Me.Access.HeaderText = "Access"
        Me.Access.Name = "Access"
        Me.Access.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Access.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Access.TrueValue = "Y"
        '
        'TranCodeDataGridViewTextBoxColumn
        '
        Me.TranCodeDataGridViewTextBoxColumn.DataPropertyName = "TranCode"
        Me.TranCodeDataGridViewTextBoxColumn.HeaderText = "Function"
        Me.TranCodeDataGridViewTextBoxColumn.Name = "TranCodeDataGridViewTextBoxColumn"
        Me.TranCodeDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TranCodeDataGridViewTextBoxColumn.Width = 300
        '
        'BSSysModule
        '
        Me.BSSysModule.DataMember = "SysModule"
        Me.BSSysModule.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lstModule
        '
        Me.lstModule.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstModule.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstModule.FormattingEnabled = True
        Me.lstModule.ItemHeight = 24
        Me.lstModule.Location = New System.Drawing.Point(0, 0)
        Me.lstModule.Name = "lstModule"
        Me.lstModule.Size = New System.Drawing.Size(279, 330)
        Me.lstModule.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel2.Controls.Add(Me.BNAcPersonal)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1043, 75)
        Me.Panel2.TabIndex = 15
        '
        'BNAcPersonal
        '
        Me.BNAcPersonal.AddNewItem = Nothing
        Me.BNAcPersonal.AutoSize = False
        Me.BNAcPersonal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BNAcPersonal.BindingSource = Me.BSAcPersonal
        Me.BNAcPersonal.CountItem = Nothing
        Me.BNAcPersonal.DeleteItem = Nothing
        Me.BNAcPersonal.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BNAcPersonal.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.BNAcPersonal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.btnNewDoc, Me.btnDeleteDoc, Me.btnEditDoc, Me.btnSaveDoc, Me.btnCancelDoc, Me.btnKeyboardDoc, Me.btnCloseDoc})
        Me.BNAcPersonal.Location = New System.Drawing.Point(0, 0)
        Me.BNAcPersonal.MoveFirstItem = Nothing
        Me.BNAcPersonal.MoveLastItem = Nothing
        Me.BNAcPersonal.MoveNextItem = Nothing
        Me.BNAcPersonal.MovePreviousItem = Nothing
        Me.BNAcPersonal.Name = "BNAcPersonal"
        Me.BNAcPersonal.PositionItem = Nothing
        Me.BNAcPersonal.Size = New System.Drawing.Size(1043, 75)
        Me.BNAcPersonal.TabIndex = 21
        Me.BNAcPersonal.Text = "BindingNavigator1"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(182, 72)
        Me.ToolStripLabel3.Text = "User Setting"
        '
        'btnNewDoc
        '
        Me.btnNewDoc.Image = My.Resources.Resources.New_File
        Me.btnNewDoc.Name = "btnNewDoc"
        Me.btnNewDoc.RightToLeftAutoMirrorImage = True
        Me.btnNewDoc.Size = New System.Drawing.Size(64, 72)
        Me.btnNewDoc.Text = "New"
        Me.btnNewDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnNewDoc.ToolTipText = "New (F2)"
        '
        'btnDeleteDoc
        '
        Me.btnDeleteDoc.Image = My.Resources.Resources.Cancel_Document
        Me.btnDeleteDoc.Name = "btnDeleteDoc"
        Me.btnDeleteDoc.RightToLeftAutoMirrorImage = True
        Me.btnDeleteDoc.Size = New System.Drawing.Size(64, 72)
        Me.btnDeleteDoc.Text = "Delete"
        Me.btnDeleteDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDeleteDoc.ToolTipText = "Delete (Ctl + D)"
        '
        'btnEditDoc
        '
        Me.btnEditDoc.Image = My.Resources.Resources.Text
        Me.btnEditDoc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditDoc.Name = "btnEditDoc"
        Me.btnEditDoc.Size = New System.Drawing.Size(64, 72)
        Me.btnEditDoc.Text = "Edit"
        Me.btnEditDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnEditDoc.ToolTipText = "Edit (Ctl + E)"
        '
        'btnCancelDoc
        '
        Me.btnCancelDoc.Image = My.Resources.Resources.Delete_Database
        Me.btnCancelDoc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancelDoc.Name = "btnCancelDoc"
        Me.btnCancelDoc.Size = New System.Drawing.Size(64, 72)
        Me.btnCancelDoc.Text = "Cancel"
        Me.btnCancelDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCancelDoc.ToolTipText = "Cancel (Ctl + C)"
        '
        'btnKeyboardDoc
        '
        Me.btnKeyboardDoc.Image = My.Resources.Resources.keyboardTransparent
        Me.btnKeyboardDoc.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboardDoc.Name = "btnKeyboardDoc"
        Me.btnKeyboardDoc.Size = New System.Drawing.Size(64, 72)
        Me.btnKeyboardDoc.Text = "Keyboard"
        Me.btnKeyboardDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyboardDoc.ToolTipText = "Keyboard (Ctl + B)"
        '
        'btnCloseDoc
        '
        Me.btnCloseDoc.Image = My.Resources.Resources.ShutDown1
        Me.btnCloseDoc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCloseDoc.Name = "btnCloseDoc"
        Me.btnCloseDoc.Size = New System.Drawing.Size(64, 72)
        Me.btnCloseDoc.Text = "Close"
        Me.btnCloseDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCloseDoc.ToolTipText = "Close (Esc)"
        '
        'SysModuleTableAdapter
        '
        Me.SysModuleTableAdapter.ClearBeforeFill = True
        '
        'OpenPictDir
        '
        Me.OpenPictDir.FileName = "OpenFileDialog1"
        Me.OpenPictDir.Filter = """JPEG|*.jpg|All|*.*"""
        '
        'AcPersonalTableAdapter
        '
        Me.AcPersonalTableAdapter.ClearBeforeFill = True
        '
        'frmUserSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1043, 768)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.plclone)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmUserSetting"
        Me.ShowInTaskbar = False
        Me.Text = "User Settting"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.tcbrowse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcbrowse.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.TabControlPanel2.PerformLayout()
        CType(Me.PictUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.plview.ResumeLayout(False)
        Me.plview.PerformLayout()
        CType(Me.beTempID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSAcPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel1.PerformLayout()
        CType(Me.dgBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.plclone.ResumeLayout(False)
        Me.plclone.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.dgAccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSSysModule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.BNAcPersonal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BNAcPersonal.ResumeLayout(False)
        Me.BNAcPersonal.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tcbrowse As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents tcView As DevComponents.DotNetBar.TabItem
    Friend WithEvents LookUpDataSet As TouchFNB.LookUpDataSet
    Friend WithEvents BSSysModule As System.Windows.Forms.BindingSource
    Friend WithEvents SysModuleTableAdapter As TouchFNB.LookUpDataSetTableAdapters.SysModuleTableAdapter
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents BSAcPersonal As System.Windows.Forms.BindingSource
    Friend WithEvents AcPersonalTableAdapter As TouchFNB.FNBDataSetTableAdapters.AcPersonalTableAdapter
    Friend WithEvents plclone As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dgAccess As System.Windows.Forms.DataGridView
    Friend WithEvents TranCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Access As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents lstModule As System.Windows.Forms.ListBox
    Friend WithEvents btnClone As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents plview As System.Windows.Forms.Panel
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents rbActive As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BNAcPersonal As System.Windows.Forms.BindingNavigator
    Friend WithEvents btnNewDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnCancelDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboardDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCloseDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEditDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkSupervisor As System.Windows.Forms.CheckBox
    Friend WithEvents btnUntickAll As System.Windows.Forms.Button
    Friend WithEvents btnTickAll As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtDiscount As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnFirstDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviousDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNextDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLastDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgBrowse As System.Windows.Forms.DataGridView
    Friend WithEvents cboRecord As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnGenerate As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictUser As System.Windows.Forms.PictureBox
    Friend WithEvents btnPict As System.Windows.Forms.Button
    Friend WithEvents OpenPictDir As System.Windows.Forms.OpenFileDialog
    Friend WithEvents IsSystemUser As System.Windows.Forms.CheckBox
    Friend WithEvents Code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Active As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsSupervisor As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MaxDiscPercD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents beTempID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblButtonVisibility As System.Windows.Forms.Label
    Friend WithEvents btnFingerPrint As System.Windows.Forms.Button
    Friend WithEvents chkFingerPrint As System.Windows.Forms.CheckBox
    Friend WithEvents chkMSR As System.Windows.Forms.CheckBox
    Friend WithEvents chkPassword As System.Windows.Forms.CheckBox
End Class
