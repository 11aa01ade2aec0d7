<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineOrder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOnlineOrder))
        Me.plBottom = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStripWait = New System.Windows.Forms.ToolStrip()
        Me.btnAutoRefresh = New System.Windows.Forms.ToolStripSplitButton()
        Me.btnStartTimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnStopTimer = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnWaitRefresh = New System.Windows.Forms.ToolStripButton()
        Me.btnUserLock = New System.Windows.Forms.ToolStripButton()
        Me.btnPayment = New System.Windows.Forms.ToolStripButton()
        Me.btnUpdateStatus = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripWaitbottom = New System.Windows.Forms.ToolStrip()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.bsOnlineStatus = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOnlineOrder = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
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
        Me.DataColumn18 = New System.Data.DataColumn()
        Me.DataColumn19 = New System.Data.DataColumn()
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
        Me.DataColumn38 = New System.Data.DataColumn()
        Me.DataColumn39 = New System.Data.DataColumn()
        Me.DataColumn40 = New System.Data.DataColumn()
        Me.DataColumn41 = New System.Data.DataColumn()
        Me.DataColumn42 = New System.Data.DataColumn()
        Me.DataColumn43 = New System.Data.DataColumn()
        Me.DataColumn44 = New System.Data.DataColumn()
        Me.DataColumn45 = New System.Data.DataColumn()
        Me.DataColumn46 = New System.Data.DataColumn()
        Me.DataColumn47 = New System.Data.DataColumn()
        Me.DataColumn48 = New System.Data.DataColumn()
        Me.DataColumn49 = New System.Data.DataColumn()
        Me.DataColumn50 = New System.Data.DataColumn()
        Me.DataColumn51 = New System.Data.DataColumn()
        Me.DataColumn52 = New System.Data.DataColumn()
        Me.DataColumn53 = New System.Data.DataColumn()
        Me.DataColumn54 = New System.Data.DataColumn()
        Me.DataColumn55 = New System.Data.DataColumn()
        Me.DataColumn56 = New System.Data.DataColumn()
        Me.DataColumn57 = New System.Data.DataColumn()
        Me.DataColumn58 = New System.Data.DataColumn()
        Me.DataColumn59 = New System.Data.DataColumn()
        Me.DataColumn60 = New System.Data.DataColumn()
        Me.DataColumn61 = New System.Data.DataColumn()
        Me.DataColumn62 = New System.Data.DataColumn()
        Me.DataColumn63 = New System.Data.DataColumn()
        Me.DataColumn64 = New System.Data.DataColumn()
        Me.DataColumn65 = New System.Data.DataColumn()
        Me.DataColumn66 = New System.Data.DataColumn()
        Me.DataColumn67 = New System.Data.DataColumn()
        Me.DataColumn68 = New System.Data.DataColumn()
        Me.DataColumn69 = New System.Data.DataColumn()
        Me.DataColumn70 = New System.Data.DataColumn()
        Me.DataColumn71 = New System.Data.DataColumn()
        Me.DataColumn72 = New System.Data.DataColumn()
        Me.DataColumn73 = New System.Data.DataColumn()
        Me.DataColumn74 = New System.Data.DataColumn()
        Me.DataColumn75 = New System.Data.DataColumn()
        Me.DataColumn76 = New System.Data.DataColumn()
        Me.DataColumn77 = New System.Data.DataColumn()
        Me.DataColumn78 = New System.Data.DataColumn()
        Me.DataColumn79 = New System.Data.DataColumn()
        Me.DataColumn80 = New System.Data.DataColumn()
        Me.DataColumn81 = New System.Data.DataColumn()
        Me.DataColumn82 = New System.Data.DataColumn()
        Me.DataColumn83 = New System.Data.DataColumn()
        Me.DataColumn84 = New System.Data.DataColumn()
        Me.DataColumn85 = New System.Data.DataColumn()
        Me.DataColumn86 = New System.Data.DataColumn()
        Me.DataColumn87 = New System.Data.DataColumn()
        Me.DataColumn88 = New System.Data.DataColumn()
        Me.DataColumn89 = New System.Data.DataColumn()
        Me.DataColumn90 = New System.Data.DataColumn()
        Me.DataColumn91 = New System.Data.DataColumn()
        Me.DataColumn92 = New System.Data.DataColumn()
        Me.DataColumn93 = New System.Data.DataColumn()
        Me.DataColumn94 = New System.Data.DataColumn()
        Me.DataColumn95 = New System.Data.DataColumn()
        Me.DataColumn96 = New System.Data.DataColumn()
        Me.DataColumn97 = New System.Data.DataColumn()
        Me.DataColumn98 = New System.Data.DataColumn()
        Me.DataColumn99 = New System.Data.DataColumn()
        Me.DataColumn100 = New System.Data.DataColumn()
        Me.DataColumn101 = New System.Data.DataColumn()
        Me.DataColumn102 = New System.Data.DataColumn()
        Me.DataColumn103 = New System.Data.DataColumn()
        Me.DataColumn104 = New System.Data.DataColumn()
        Me.DataColumn105 = New System.Data.DataColumn()
        Me.DataColumn106 = New System.Data.DataColumn()
        Me.DataColumn107 = New System.Data.DataColumn()
        Me.DataColumn108 = New System.Data.DataColumn()
        Me.DataColumn109 = New System.Data.DataColumn()
        Me.DataColumn110 = New System.Data.DataColumn()
        Me.DataColumn111 = New System.Data.DataColumn()
        Me.DataColumn112 = New System.Data.DataColumn()
        Me.DataColumn113 = New System.Data.DataColumn()
        Me.DataColumn114 = New System.Data.DataColumn()
        Me.DataColumn115 = New System.Data.DataColumn()
        Me.DataColumn116 = New System.Data.DataColumn()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyboard = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.SmartOnlineOrderList = New TouchFNB.SmartOnlineOrderList()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ButtonStyleController = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.TimerDisplayDateTIm = New System.Windows.Forms.Timer(Me.components)
        Me.TimerRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.plBottom.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStripWait.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsOnlineStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOnlineOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripMain.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'plBottom
        '
        Me.plBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.plBottom.Controls.Add(Me.Panel2)
        Me.plBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.plBottom.Location = New System.Drawing.Point(0, 696)
        Me.plBottom.Name = "plBottom"
        Me.plBottom.Size = New System.Drawing.Size(1024, 72)
        Me.plBottom.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStripWait)
        Me.Panel2.Controls.Add(Me.ToolStripWaitbottom)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, -581)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 653)
        Me.Panel2.TabIndex = 2
        '
        'ToolStripWait
        '
        Me.ToolStripWait.BackColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripWait.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStripWait.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWait.ImageScalingSize = New System.Drawing.Size(68, 68)
        Me.ToolStripWait.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAutoRefresh, Me.btnWaitRefresh, Me.btnUserLock, Me.btnPayment, Me.btnUpdateStatus})
        Me.ToolStripWait.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripWait.Location = New System.Drawing.Point(0, 578)
        Me.ToolStripWait.Name = "ToolStripWait"
        Me.ToolStripWait.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWait.Size = New System.Drawing.Size(1024, 75)
        Me.ToolStripWait.TabIndex = 0
        Me.ToolStripWait.Text = "ToolStrip1"
        '
        'btnAutoRefresh
        '
        Me.btnAutoRefresh.DropDownButtonWidth = 15
        Me.btnAutoRefresh.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnStartTimer, Me.btnStopTimer})
        Me.btnAutoRefresh.ForeColor = System.Drawing.Color.White
        Me.btnAutoRefresh.Image = My.Resources.Resources.Reboot1
        Me.btnAutoRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAutoRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAutoRefresh.Name = "btnAutoRefresh"
        Me.btnAutoRefresh.Size = New System.Drawing.Size(239, 72)
        Me.btnAutoRefresh.Text = "Refresh In 00:00:00 Seconds"
        Me.btnAutoRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAutoRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnAutoRefresh.ToolTipText = "Refresh (Alt + W)"
        '
        'btnStartTimer
        '
        Me.btnStartTimer.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.btnStartTimer.Name = "btnStartTimer"
        Me.btnStartTimer.Size = New System.Drawing.Size(165, 30)
        Me.btnStartTimer.Text = "Start Timer"
        '
        'btnStopTimer
        '
        Me.btnStopTimer.Font = New System.Drawing.Font("Segoe UI", 13.0!)
        Me.btnStopTimer.Name = "btnStopTimer"
        Me.btnStopTimer.Size = New System.Drawing.Size(165, 30)
        Me.btnStopTimer.Text = "Stop Timer"
        '
        'btnWaitRefresh
        '
        Me.btnWaitRefresh.ForeColor = System.Drawing.Color.White
        Me.btnWaitRefresh.Image = My.Resources.Resources.Reboot1
        Me.btnWaitRefresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnWaitRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnWaitRefresh.Name = "btnWaitRefresh"
        Me.btnWaitRefresh.Size = New System.Drawing.Size(118, 72)
        Me.btnWaitRefresh.Text = "Refresh"
        Me.btnWaitRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWaitRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnWaitRefresh.ToolTipText = "Refresh (Alt + W)"
        '
        'btnUserLock
        '
        Me.btnUserLock.ForeColor = System.Drawing.Color.White
        Me.btnUserLock.Image = CType(resources.GetObject("btnUserLock.Image"), System.Drawing.Image)
        Me.btnUserLock.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUserLock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUserLock.Name = "btnUserLock"
        Me.btnUserLock.Size = New System.Drawing.Size(130, 72)
        Me.btnUserLock.Text = "User Lock"
        Me.btnUserLock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUserLock.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnUserLock.ToolTipText = "User Lock (Ctl + U)"
        '
        'btnPayment
        '
        Me.btnPayment.ForeColor = System.Drawing.Color.White
        Me.btnPayment.Image = CType(resources.GetObject("btnPayment.Image"), System.Drawing.Image)
        Me.btnPayment.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.btnPayment.Size = New System.Drawing.Size(136, 72)
        Me.btnPayment.Text = "Payment"
        Me.btnPayment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnPayment.ToolTipText = "Payment (F9)"
        '
        'btnUpdateStatus
        '
        Me.btnUpdateStatus.ForeColor = System.Drawing.Color.White
        Me.btnUpdateStatus.Image = CType(resources.GetObject("btnUpdateStatus.Image"), System.Drawing.Image)
        Me.btnUpdateStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUpdateStatus.Name = "btnUpdateStatus"
        Me.btnUpdateStatus.Size = New System.Drawing.Size(152, 72)
        Me.btnUpdateStatus.Text = "Update Status"
        Me.btnUpdateStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdateStatus.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripWaitbottom
        '
        Me.ToolStripWaitbottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripWaitbottom.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStripWaitbottom.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripWaitbottom.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripWaitbottom.Location = New System.Drawing.Point(370, 599)
        Me.ToolStripWaitbottom.Name = "ToolStripWaitbottom"
        Me.ToolStripWaitbottom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripWaitbottom.Size = New System.Drawing.Size(102, 25)
        Me.ToolStripWaitbottom.TabIndex = 10
        Me.ToolStripWaitbottom.Text = "ToolStrip2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(140, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(246, 38)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Online Order"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(107, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'lblDateTime
        '
        Me.lblDateTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDateTime.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDateTime.Location = New System.Drawing.Point(142, 45)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(262, 18)
        Me.lblDateTime.TabIndex = 15
        Me.lblDateTime.Text = "19/12/2007 11:12:00PM"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bsOnlineStatus
        '
        Me.bsOnlineStatus.DataMember = "dtOnlineOrder"
        Me.bsOnlineStatus.DataSource = Me.dsOnlineOrder
        '
        'dsOnlineOrder
        '
        Me.dsOnlineOrder.DataSetName = "OnlineOrder"
        Me.dsOnlineOrder.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31, Me.DataColumn32, Me.DataColumn33, Me.DataColumn34, Me.DataColumn35, Me.DataColumn36, Me.DataColumn37, Me.DataColumn38, Me.DataColumn39, Me.DataColumn40, Me.DataColumn41, Me.DataColumn42, Me.DataColumn43, Me.DataColumn44, Me.DataColumn45, Me.DataColumn46, Me.DataColumn47, Me.DataColumn48, Me.DataColumn49, Me.DataColumn50, Me.DataColumn51, Me.DataColumn52, Me.DataColumn53, Me.DataColumn54, Me.DataColumn55, Me.DataColumn56, Me.DataColumn57, Me.DataColumn58, Me.DataColumn59, Me.DataColumn60, Me.DataColumn61, Me.DataColumn62, Me.DataColumn63, Me.DataColumn64, Me.DataColumn65, Me.DataColumn66, Me.DataColumn67, Me.DataColumn68, Me.DataColumn69, Me.DataColumn70, Me.DataColumn71, Me.DataColumn72, Me.DataColumn73, Me.DataColumn74, Me.DataColumn75, Me.DataColumn76, Me.DataColumn77, Me.DataColumn78, Me.DataColumn79, Me.DataColumn80, Me.DataColumn81, Me.DataColumn82, Me.DataColumn83, Me.DataColumn84, Me.DataColumn85, Me.DataColumn86, Me.DataColumn87, Me.DataColumn88, Me.DataColumn89, Me.DataColumn90, Me.DataColumn91, Me.DataColumn92, Me.DataColumn93, Me.DataColumn94, Me.DataColumn95, Me.DataColumn96, Me.DataColumn97, Me.DataColumn98, Me.DataColumn99, Me.DataColumn100, Me.DataColumn101, Me.DataColumn102, Me.DataColumn103, Me.DataColumn104, Me.DataColumn105, Me.DataColumn106, Me.DataColumn107, Me.DataColumn108, Me.DataColumn109, Me.DataColumn110, Me.DataColumn111, Me.DataColumn112, Me.DataColumn113, Me.DataColumn114, Me.DataColumn115, Me.DataColumn116})
        Me.DataTable1.TableName = "dtOnlineOrder"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "Document No"
        Me.DataColumn1.ColumnName = "DocumentNo"
        '
        'DataColumn2
        '
        Me.DataColumn2.AllowDBNull = False
        Me.DataColumn2.Caption = "Card ID"
        Me.DataColumn2.ColumnName = "CardID"
        '
        'DataColumn3
        '
        Me.DataColumn3.AllowDBNull = False
        Me.DataColumn3.Caption = "Document Date"
        Me.DataColumn3.ColumnName = "DocumentDate"
        Me.DataColumn3.DataType = GetType(Date)
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Sales Person"
        Me.DataColumn4.ColumnName = "SalesPerson"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "Area"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "Ship Via"
        Me.DataColumn6.ColumnName = "ShipVia"
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Ship Attention"
        Me.DataColumn7.ColumnName = "ShipAttention"
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Ship Address 1"
        Me.DataColumn8.ColumnName = "ShipAddress1"
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Ship Address 2"
        Me.DataColumn9.ColumnName = "ShipAddress2"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Ship Address 3"
        Me.DataColumn10.ColumnName = "ShipAddress3"
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "Ship Address 4"
        Me.DataColumn11.ColumnName = "ShipAddress4"
        '
        'DataColumn12
        '
        Me.DataColumn12.Caption = "Ship Tel 1"
        Me.DataColumn12.ColumnName = "ShipTel1"
        '
        'DataColumn13
        '
        Me.DataColumn13.Caption = "Ship Tel 2"
        Me.DataColumn13.ColumnName = "ShipTel2"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "Amount"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "Discount"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "Tax"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "Remark"
        '
        'DataColumn18
        '
        Me.DataColumn18.Caption = "Create By"
        Me.DataColumn18.ColumnName = "CreateBy"
        '
        'DataColumn19
        '
        Me.DataColumn19.Caption = "Create Date"
        Me.DataColumn19.ColumnName = "CreateDate"
        Me.DataColumn19.DataType = GetType(Date)
        '
        'DataColumn20
        '
        Me.DataColumn20.Caption = "Edit By"
        Me.DataColumn20.ColumnName = "EditBy"
        '
        'DataColumn21
        '
        Me.DataColumn21.Caption = "Edit Date"
        Me.DataColumn21.ColumnName = "EditDate"
        Me.DataColumn21.DataType = GetType(Date)
        '
        'DataColumn22
        '
        Me.DataColumn22.Caption = "Is Sync"
        Me.DataColumn22.ColumnName = "IsSync"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "Terminal"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "Cash"
        Me.DataColumn24.DataType = GetType(Decimal)
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "Cashier"
        '
        'DataColumn26
        '
        Me.DataColumn26.Caption = "Total Quantity"
        Me.DataColumn26.ColumnName = "TotalQty"
        Me.DataColumn26.DataType = GetType(Decimal)
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "Change"
        Me.DataColumn27.DataType = GetType(Decimal)
        '
        'DataColumn28
        '
        Me.DataColumn28.Caption = "Document Time"
        Me.DataColumn28.ColumnName = "DocumentTime"
        Me.DataColumn28.DataType = GetType(Date)
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "Card"
        Me.DataColumn29.DataType = GetType(Decimal)
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "Other"
        Me.DataColumn30.DataType = GetType(Decimal)
        '
        'DataColumn31
        '
        Me.DataColumn31.Caption = "Card No"
        Me.DataColumn31.ColumnName = "CardNo"
        '
        'DataColumn32
        '
        Me.DataColumn32.Caption = "Bank Charges"
        Me.DataColumn32.ColumnName = "BankCharges"
        Me.DataColumn32.DataType = GetType(Decimal)
        '
        'DataColumn33
        '
        Me.DataColumn33.Caption = "Approval Code"
        Me.DataColumn33.ColumnName = "ApprovalCode"
        '
        'DataColumn34
        '
        Me.DataColumn34.Caption = "Card Type"
        Me.DataColumn34.ColumnName = "CardType"
        '
        'DataColumn35
        '
        Me.DataColumn35.Caption = "Card Account"
        Me.DataColumn35.ColumnName = "CardAccount"
        '
        'DataColumn36
        '
        Me.DataColumn36.Caption = "Table No"
        Me.DataColumn36.ColumnName = "TableNo"
        '
        'DataColumn37
        '
        Me.DataColumn37.Caption = "Tax 1"
        Me.DataColumn37.ColumnName = "Tax1"
        Me.DataColumn37.DataType = GetType(Decimal)
        '
        'DataColumn38
        '
        Me.DataColumn38.Caption = "Bank Charges Type"
        Me.DataColumn38.ColumnName = "BankChargesType"
        '
        'DataColumn39
        '
        Me.DataColumn39.Caption = "Point 1"
        Me.DataColumn39.ColumnName = "Point1"
        Me.DataColumn39.DataType = GetType(Decimal)
        '
        'DataColumn40
        '
        Me.DataColumn40.Caption = "Point 2"
        Me.DataColumn40.ColumnName = "Point2"
        Me.DataColumn40.DataType = GetType(Decimal)
        '
        'DataColumn41
        '
        Me.DataColumn41.Caption = "Point 3"
        Me.DataColumn41.ColumnName = "Point3"
        Me.DataColumn41.DataType = GetType(Decimal)
        '
        'DataColumn42
        '
        Me.DataColumn42.Caption = "Point Method"
        Me.DataColumn42.ColumnName = "PointMethod"
        '
        'DataColumn43
        '
        Me.DataColumn43.ColumnName = "Points"
        Me.DataColumn43.DataType = GetType(Decimal)
        '
        'DataColumn44
        '
        Me.DataColumn44.Caption = "Point Amount"
        Me.DataColumn44.ColumnName = "PointAmount"
        Me.DataColumn44.DataType = GetType(Decimal)
        '
        'DataColumn45
        '
        Me.DataColumn45.Caption = "Allow Point"
        Me.DataColumn45.ColumnName = "AllowPoint"
        '
        'DataColumn46
        '
        Me.DataColumn46.Caption = "Upload Date"
        Me.DataColumn46.ColumnName = "UploadDate"
        Me.DataColumn46.DataType = GetType(Date)
        '
        'DataColumn47
        '
        Me.DataColumn47.Caption = "Point Exclude Discount"
        Me.DataColumn47.ColumnName = "PointExcludeDiscount"
        '
        'DataColumn48
        '
        Me.DataColumn48.Caption = "Supervisor Login"
        Me.DataColumn48.ColumnName = "SupervisorLogin"
        '
        'DataColumn49
        '
        Me.DataColumn49.ColumnName = "Void"
        '
        'DataColumn50
        '
        Me.DataColumn50.Caption = "Is Void Sync"
        Me.DataColumn50.ColumnName = "IsVoidSync"
        '
        'DataColumn51
        '
        Me.DataColumn51.Caption = "Term ID"
        Me.DataColumn51.ColumnName = "TermID"
        '
        'DataColumn52
        '
        Me.DataColumn52.Caption = "Job No"
        Me.DataColumn52.ColumnName = "JobNo"
        '
        'DataColumn53
        '
        Me.DataColumn53.Caption = "Delete Login"
        Me.DataColumn53.ColumnName = "DeleteLogin"
        '
        'DataColumn54
        '
        Me.DataColumn54.Caption = "Point 4"
        Me.DataColumn54.ColumnName = "Point4"
        Me.DataColumn54.DataType = GetType(Decimal)
        '
        'DataColumn55
        '
        Me.DataColumn55.Caption = "Void Login"
        Me.DataColumn55.ColumnName = "VoidLogin"
        '
        'DataColumn56
        '
        Me.DataColumn56.Caption = "Discount Login"
        Me.DataColumn56.ColumnName = "DiscountLogin"
        '
        'DataColumn57
        '
        Me.DataColumn57.Caption = "Item Discount"
        Me.DataColumn57.ColumnName = "ItemDiscount"
        Me.DataColumn57.DataType = GetType(Decimal)
        '
        'DataColumn58
        '
        Me.DataColumn58.Caption = "Net Amount"
        Me.DataColumn58.ColumnName = "NetAmount"
        Me.DataColumn58.DataType = GetType(Decimal)
        '
        'DataColumn59
        '
        Me.DataColumn59.Caption = "Point Collect"
        Me.DataColumn59.ColumnName = "PointCollect"
        Me.DataColumn59.DataType = GetType(Decimal)
        '
        'DataColumn60
        '
        Me.DataColumn60.ColumnName = "Status"
        '
        'DataColumn61
        '
        Me.DataColumn61.ColumnName = "Pax"
        Me.DataColumn61.DataType = GetType(Integer)
        '
        'DataColumn62
        '
        Me.DataColumn62.ColumnName = "Type"
        '
        'DataColumn63
        '
        Me.DataColumn63.Caption = "Receipt No"
        Me.DataColumn63.ColumnName = "ReceiptNo"
        '
        'DataColumn64
        '
        Me.DataColumn64.Caption = "Is Hold"
        Me.DataColumn64.ColumnName = "IsHold"
        '
        'DataColumn65
        '
        Me.DataColumn65.Caption = "Cent Balance"
        Me.DataColumn65.ColumnName = "CentBalance"
        Me.DataColumn65.DataType = GetType(Decimal)
        '
        'DataColumn66
        '
        Me.DataColumn66.Caption = "Is Printed"
        Me.DataColumn66.ColumnName = "IsPrinted"
        '
        'DataColumn67
        '
        Me.DataColumn67.Caption = "Table Original"
        Me.DataColumn67.ColumnName = "TableOriginal"
        '
        'DataColumn68
        '
        Me.DataColumn68.Caption = "Print Count"
        Me.DataColumn68.ColumnName = "PrintCount"
        Me.DataColumn68.DataType = GetType(Integer)
        '
        'DataColumn69
        '
        Me.DataColumn69.Caption = "Hold Print Count"
        Me.DataColumn69.ColumnName = "HoldPrintCount"
        Me.DataColumn69.DataType = GetType(Integer)
        '
        'DataColumn70
        '
        Me.DataColumn70.ColumnName = "Entertainment"
        Me.DataColumn70.DataType = GetType(Decimal)
        '
        'DataColumn71
        '
        Me.DataColumn71.Caption = "Ref Hold Sales"
        Me.DataColumn71.ColumnName = "RefHoldSales"
        '
        'DataColumn72
        '
        Me.DataColumn72.Caption = "Refund Receipt No"
        Me.DataColumn72.ColumnName = "RefundReceiptNo"
        '
        'DataColumn73
        '
        Me.DataColumn73.Caption = "Table Section"
        Me.DataColumn73.ColumnName = "TableSection"
        '
        'DataColumn74
        '
        Me.DataColumn74.ColumnName = "deposit"
        Me.DataColumn74.DataType = GetType(Decimal)
        '
        'DataColumn75
        '
        Me.DataColumn75.Caption = "Terminal Hold"
        Me.DataColumn75.ColumnName = "TerminalHold"
        '
        'DataColumn76
        '
        Me.DataColumn76.Caption = "Order Sequence"
        Me.DataColumn76.ColumnName = "OrderSeq"
        Me.DataColumn76.DataType = GetType(Integer)
        '
        'DataColumn77
        '
        Me.DataColumn77.Caption = "Is Export CSV"
        Me.DataColumn77.ColumnName = "IsExportCSV"
        '
        'DataColumn78
        '
        Me.DataColumn78.Caption = "Deposit Cash"
        Me.DataColumn78.ColumnName = "DepositCash"
        Me.DataColumn78.DataType = GetType(Decimal)
        '
        'DataColumn79
        '
        Me.DataColumn79.Caption = "Deposit Card"
        Me.DataColumn79.ColumnName = "DepositCard"
        Me.DataColumn79.DataType = GetType(Decimal)
        '
        'DataColumn80
        '
        Me.DataColumn80.Caption = "Deposit Other"
        Me.DataColumn80.ColumnName = "DepositOther"
        Me.DataColumn80.DataType = GetType(Decimal)
        '
        'DataColumn81
        '
        Me.DataColumn81.Caption = "Deposit No"
        Me.DataColumn81.ColumnName = "DepositNo"
        '
        'DataColumn82
        '
        Me.DataColumn82.ColumnName = "ReSync"
        '
        'DataColumn83
        '
        Me.DataColumn83.Caption = "Is PDA Sync"
        Me.DataColumn83.ColumnName = "IsPDASync"
        '
        'DataColumn84
        '
        Me.DataColumn84.Caption = "Discount Code"
        Me.DataColumn84.ColumnName = "AcDiscountCode"
        '
        'DataColumn85
        '
        Me.DataColumn85.ColumnName = "Reason"
        '
        'DataColumn86
        '
        Me.DataColumn86.Caption = "FB Total"
        Me.DataColumn86.ColumnName = "FBTotal"
        Me.DataColumn86.DataType = GetType(Decimal)
        '
        'DataColumn87
        '
        Me.DataColumn87.Caption = "K Total"
        Me.DataColumn87.ColumnName = "KTotal"
        Me.DataColumn87.DataType = GetType(Decimal)
        '
        'DataColumn88
        '
        Me.DataColumn88.Caption = "Is Deposit Transaction"
        Me.DataColumn88.ColumnName = "IsDepositTransaction"
        '
        'DataColumn89
        '
        Me.DataColumn89.Caption = "Deposit Collection Date"
        Me.DataColumn89.ColumnName = "DepositCollectionDate"
        Me.DataColumn89.DataType = GetType(Date)
        '
        'DataColumn90
        '
        Me.DataColumn90.Caption = "Is Deposit Void"
        Me.DataColumn90.ColumnName = "IsDepositVoid"
        '
        'DataColumn91
        '
        Me.DataColumn91.Caption = "Deposit Remark"
        Me.DataColumn91.ColumnName = "DepositRemark"
        '
        'DataColumn92
        '
        Me.DataColumn92.Caption = "Is Deposit Refund"
        Me.DataColumn92.ColumnName = "IsDepositRefund"
        '
        'DataColumn93
        '
        Me.DataColumn93.Caption = "INCard No"
        Me.DataColumn93.ColumnName = "InCardNo"
        '
        'DataColumn94
        '
        Me.DataColumn94.Caption = "InCard Name"
        Me.DataColumn94.ColumnName = "InCardName"
        '
        'DataColumn95
        '
        Me.DataColumn95.Caption = "INCard Open Point Balance"
        Me.DataColumn95.ColumnName = "InCardOpenPointBalance"
        Me.DataColumn95.DataType = GetType(Integer)
        '
        'DataColumn96
        '
        Me.DataColumn96.Caption = "INCard Point Collect"
        Me.DataColumn96.ColumnName = "InCardPointCollect"
        Me.DataColumn96.DataType = GetType(Integer)
        '
        'DataColumn97
        '
        Me.DataColumn97.Caption = "INCard Point Balance"
        Me.DataColumn97.ColumnName = "InCardPointBalance"
        Me.DataColumn97.DataType = GetType(Integer)
        '
        'DataColumn98
        '
        Me.DataColumn98.Caption = "INCard Amount Available"
        Me.DataColumn98.ColumnName = "InCardAmountAvailable"
        Me.DataColumn98.DataType = GetType(Decimal)
        '
        'DataColumn99
        '
        Me.DataColumn99.Caption = "INCard SaleApproval No"
        Me.DataColumn99.ColumnName = "InCardSaleApprovalNo"
        '
        'DataColumn100
        '
        Me.DataColumn100.Caption = "INCard Redeem Approval No"
        Me.DataColumn100.ColumnName = "InCardRedeemApprovalNo"
        '
        'DataColumn101
        '
        Me.DataColumn101.Caption = "INCard Redeem Amount"
        Me.DataColumn101.ColumnName = "InCardRedeemAmount"
        Me.DataColumn101.DataType = GetType(Decimal)
        '
        'DataColumn102
        '
        Me.DataColumn102.Caption = "INCard Point Redeem"
        Me.DataColumn102.ColumnName = "InCardPointRedeem"
        Me.DataColumn102.DataType = GetType(Integer)
        '
        'DataColumn103
        '
        Me.DataColumn103.Caption = "Is GST Registered"
        Me.DataColumn103.ColumnName = "IsGSTReg"
        '
        'DataColumn104
        '
        Me.DataColumn104.Caption = "GST Amount"
        Me.DataColumn104.ColumnName = "fGSTAmt"
        Me.DataColumn104.DataType = GetType(Decimal)
        '
        'DataColumn105
        '
        Me.DataColumn105.Caption = "GST Amount Exclusive"
        Me.DataColumn105.ColumnName = "fGSTAmtExc"
        Me.DataColumn105.DataType = GetType(Decimal)
        '
        'DataColumn106
        '
        Me.DataColumn106.Caption = "Tax 1 GST Amount"
        Me.DataColumn106.ColumnName = "Tax1fGSTAmt"
        Me.DataColumn106.DataType = GetType(Decimal)
        '
        'DataColumn107
        '
        Me.DataColumn107.Caption = "Tax 1 With GST"
        Me.DataColumn107.ColumnName = "Tax1WGST"
        Me.DataColumn107.DataType = GetType(Decimal)
        '
        'DataColumn108
        '
        Me.DataColumn108.Caption = "Tax 1 Without GST"
        Me.DataColumn108.ColumnName = "Tax1WOGST"
        Me.DataColumn108.DataType = GetType(Decimal)
        '
        'DataColumn109
        '
        Me.DataColumn109.Caption = "GST Amount Deposit"
        Me.DataColumn109.ColumnName = "fGSTAmtDep"
        Me.DataColumn109.DataType = GetType(Decimal)
        '
        'DataColumn110
        '
        Me.DataColumn110.Caption = "Is Tax 1 Compound Tax"
        Me.DataColumn110.ColumnName = "IsTax1CompoundTax"
        '
        'DataColumn111
        '
        Me.DataColumn111.Caption = "Tax 1 GST Tax Code"
        Me.DataColumn111.ColumnName = "Tax1AcGstTaxCode"
        '
        'DataColumn112
        '
        Me.DataColumn112.Caption = "GST Rate"
        Me.DataColumn112.ColumnName = "fGstRate"
        Me.DataColumn112.DataType = GetType(Decimal)
        '
        'DataColumn113
        '
        Me.DataColumn113.Caption = "Is GST Full Tax Invoice"
        Me.DataColumn113.ColumnName = "IsGSTFullTaxInv"
        '
        'DataColumn114
        '
        Me.DataColumn114.Caption = "INCard Open Credit Balance"
        Me.DataColumn114.ColumnName = "InCardOpenCreditBalance"
        Me.DataColumn114.DataType = GetType(Decimal)
        '
        'DataColumn115
        '
        Me.DataColumn115.Caption = "Customer Name"
        Me.DataColumn115.ColumnName = "CustomerName"
        '
        'DataColumn116
        '
        Me.DataColumn116.AllowDBNull = False
        Me.DataColumn116.Caption = "Order Status"
        Me.DataColumn116.ColumnName = "OrderStatus"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.ShutDown1
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 84)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'btnKeyboard
        '
        Me.btnKeyboard.ForeColor = System.Drawing.Color.White
        Me.btnKeyboard.Image = CType(resources.GetObject("btnKeyboard.Image"), System.Drawing.Image)
        Me.btnKeyboard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyboard.Name = "btnKeyboard"
        Me.btnKeyboard.Size = New System.Drawing.Size(141, 84)
        Me.btnKeyboard.Text = "Keyboard"
        Me.btnKeyboard.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnKeyboard.ToolTipText = "Keyboard (Ctl + B)"
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.btnKeyboard})
        Me.ToolStripMain.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(1024, 87)
        Me.ToolStripMain.TabIndex = 5
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.SmartOnlineOrderList)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 87)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1024, 609)
        Me.LayoutControl1.TabIndex = 17
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'SmartOnlineOrderList
        '
        Me.SmartOnlineOrderList.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SmartOnlineOrderList.Appearance.Options.UseBackColor = True
        Me.SmartOnlineOrderList.Location = New System.Drawing.Point(12, 12)
        Me.SmartOnlineOrderList.Name = "SmartOnlineOrderList"
        Me.SmartOnlineOrderList.OrderStatus = "NEW"
        Me.SmartOnlineOrderList.PaymentStatus = "''"
        Me.SmartOnlineOrderList.Size = New System.Drawing.Size(1000, 585)
        Me.SmartOnlineOrderList.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1024, 609)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.SmartOnlineOrderList
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1004, 589)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'ButtonStyleController
        '
        Me.ButtonStyleController.Appearance.BackColor = System.Drawing.Color.Gray
        Me.ButtonStyleController.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStyleController.Appearance.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.Appearance.Options.UseBackColor = True
        Me.ButtonStyleController.Appearance.Options.UseFont = True
        Me.ButtonStyleController.Appearance.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceDisabled.BackColor = System.Drawing.Color.SlateGray
        Me.ButtonStyleController.AppearanceDisabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceDisabled.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseFont = True
        Me.ButtonStyleController.AppearanceDisabled.Options.UseForeColor = True
        Me.ButtonStyleController.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonStyleController.AppearanceFocused.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonStyleController.AppearanceFocused.ForeColor = System.Drawing.Color.White
        Me.ButtonStyleController.AppearanceFocused.Options.UseBackColor = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseFont = True
        Me.ButtonStyleController.AppearanceFocused.Options.UseForeColor = True
        Me.ButtonStyleController.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.ButtonStyleController.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        '
        'TimerDisplayDateTIm
        '
        Me.TimerDisplayDateTIm.Enabled = True
        Me.TimerDisplayDateTIm.Interval = 1000
        '
        'TimerRefresh
        '
        Me.TimerRefresh.Enabled = True
        Me.TimerRefresh.Interval = 1000
        '
        'frmOnlineOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RoyalBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.lblDateTime)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.plBottom)
        Me.Controls.Add(Me.ToolStripMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmOnlineOrder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Waiting List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.plBottom.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStripWait.ResumeLayout(False)
        Me.ToolStripWait.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsOnlineStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOnlineOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonStyleController, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents plBottom As System.Windows.Forms.Panel
    Friend WithEvents ToolStripWaitbottom As System.Windows.Forms.ToolStrip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripWait As System.Windows.Forms.ToolStrip
    Friend WithEvents btnUserLock As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents dsOnlineOrder As System.Data.DataSet
    Friend WithEvents bsOnlineStatus As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1 As System.Data.DataTable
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
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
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
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents DataColumn53 As System.Data.DataColumn
    Friend WithEvents DataColumn54 As System.Data.DataColumn
    Friend WithEvents DataColumn55 As System.Data.DataColumn
    Friend WithEvents DataColumn56 As System.Data.DataColumn
    Friend WithEvents DataColumn57 As System.Data.DataColumn
    Friend WithEvents DataColumn58 As System.Data.DataColumn
    Friend WithEvents DataColumn59 As System.Data.DataColumn
    Friend WithEvents DataColumn60 As System.Data.DataColumn
    Friend WithEvents DataColumn61 As System.Data.DataColumn
    Friend WithEvents DataColumn62 As System.Data.DataColumn
    Friend WithEvents DataColumn63 As System.Data.DataColumn
    Friend WithEvents DataColumn64 As System.Data.DataColumn
    Friend WithEvents DataColumn65 As System.Data.DataColumn
    Friend WithEvents DataColumn66 As System.Data.DataColumn
    Friend WithEvents DataColumn67 As System.Data.DataColumn
    Friend WithEvents DataColumn68 As System.Data.DataColumn
    Friend WithEvents DataColumn69 As System.Data.DataColumn
    Friend WithEvents DataColumn70 As System.Data.DataColumn
    Friend WithEvents DataColumn71 As System.Data.DataColumn
    Friend WithEvents DataColumn72 As System.Data.DataColumn
    Friend WithEvents DataColumn73 As System.Data.DataColumn
    Friend WithEvents DataColumn74 As System.Data.DataColumn
    Friend WithEvents DataColumn75 As System.Data.DataColumn
    Friend WithEvents DataColumn76 As System.Data.DataColumn
    Friend WithEvents DataColumn77 As System.Data.DataColumn
    Friend WithEvents DataColumn78 As System.Data.DataColumn
    Friend WithEvents DataColumn79 As System.Data.DataColumn
    Friend WithEvents DataColumn80 As System.Data.DataColumn
    Friend WithEvents DataColumn81 As System.Data.DataColumn
    Friend WithEvents DataColumn82 As System.Data.DataColumn
    Friend WithEvents DataColumn83 As System.Data.DataColumn
    Friend WithEvents DataColumn84 As System.Data.DataColumn
    Friend WithEvents DataColumn85 As System.Data.DataColumn
    Friend WithEvents DataColumn86 As System.Data.DataColumn
    Friend WithEvents DataColumn87 As System.Data.DataColumn
    Friend WithEvents DataColumn88 As System.Data.DataColumn
    Friend WithEvents DataColumn89 As System.Data.DataColumn
    Friend WithEvents DataColumn90 As System.Data.DataColumn
    Friend WithEvents DataColumn91 As System.Data.DataColumn
    Friend WithEvents DataColumn92 As System.Data.DataColumn
    Friend WithEvents DataColumn93 As System.Data.DataColumn
    Friend WithEvents DataColumn94 As System.Data.DataColumn
    Friend WithEvents DataColumn95 As System.Data.DataColumn
    Friend WithEvents DataColumn96 As System.Data.DataColumn
    Friend WithEvents DataColumn97 As System.Data.DataColumn
    Friend WithEvents DataColumn98 As System.Data.DataColumn
    Friend WithEvents DataColumn99 As System.Data.DataColumn
    Friend WithEvents DataColumn100 As System.Data.DataColumn
    Friend WithEvents DataColumn101 As System.Data.DataColumn
    Friend WithEvents DataColumn102 As System.Data.DataColumn
    Friend WithEvents DataColumn103 As System.Data.DataColumn
    Friend WithEvents DataColumn104 As System.Data.DataColumn
    Friend WithEvents DataColumn105 As System.Data.DataColumn
    Friend WithEvents DataColumn106 As System.Data.DataColumn
    Friend WithEvents DataColumn107 As System.Data.DataColumn
    Friend WithEvents DataColumn108 As System.Data.DataColumn
    Friend WithEvents DataColumn109 As System.Data.DataColumn
    Friend WithEvents DataColumn110 As System.Data.DataColumn
    Friend WithEvents DataColumn111 As System.Data.DataColumn
    Friend WithEvents DataColumn112 As System.Data.DataColumn
    Friend WithEvents DataColumn113 As System.Data.DataColumn
    Friend WithEvents DataColumn114 As System.Data.DataColumn
    Friend WithEvents DataColumn115 As System.Data.DataColumn
    Friend WithEvents DataColumn116 As System.Data.DataColumn
    Friend WithEvents btnPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnUpdateStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonStyleController As DevExpress.XtraEditors.StyleController
    Friend WithEvents SmartOnlineOrderList As TouchFNB.SmartOnlineOrderList
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TimerDisplayDateTIm As System.Windows.Forms.Timer
    Friend WithEvents TimerRefresh As System.Windows.Forms.Timer
    Friend WithEvents btnAutoRefresh As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents btnStartTimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnStopTimer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnWaitRefresh As System.Windows.Forms.ToolStripButton
End Class
