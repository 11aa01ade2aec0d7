<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashCountOpenCounter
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
        Dim CountTotalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashCountOpenCounter))
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ToolStripMain = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnKeyBoard = New System.Windows.Forms.ToolStripButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.TotalOfCash = New System.Windows.Forms.Label()
        Me.dsCashCountOpenCounter = New System.Data.DataSet()
        Me.AcCshCntOpenCounterD = New System.Data.DataTable()
        Me.Document = New System.Data.DataColumn()
        Me.Value = New System.Data.DataColumn()
        Me.Qty = New System.Data.DataColumn()
        Me.QtyValue = New System.Data.DataColumn()
        Me.Description = New System.Data.DataColumn()
        Me.ItemNo = New System.Data.DataColumn()
        Me.SumQtyValue = New System.Data.DataColumn()
        Me.Code = New System.Data.DataColumn()
        Me.BSCashCountOpenCounter = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtInput = New DevExpress.XtraEditors.TextEdit()
        Me.gdCount = New DevExpress.XtraGrid.GridControl()
        Me.gvCashCount = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtyValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtCountTotal = New System.Windows.Forms.TextBox()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        CountTotalLabel = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.ToolStripMain.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.dsCashCountOpenCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcCshCntOpenCounterD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSCashCountOpenCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gdCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvCashCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CountTotalLabel
        '
        CountTotalLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        CountTotalLabel.AutoSize = True
        CountTotalLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CountTotalLabel.Location = New System.Drawing.Point(225, 554)
        CountTotalLabel.Name = "CountTotalLabel"
        CountTotalLabel.Size = New System.Drawing.Size(141, 25)
        CountTotalLabel.TabIndex = 94
        CountTotalLabel.Text = "Count Total:"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(11, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.ToolStripMain)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(903, 80)
        Me.Panel4.TabIndex = 32
        '
        'ToolStripMain
        '
        Me.ToolStripMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStripMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStripMain.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose, Me.btnKeyBoard})
        Me.ToolStripMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStripMain.Location = New System.Drawing.Point(818, 0)
        Me.ToolStripMain.Name = "ToolStripMain"
        Me.ToolStripMain.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStripMain.Size = New System.Drawing.Size(85, 80)
        Me.ToolStripMain.Stretch = True
        Me.ToolStripMain.TabIndex = 8
        Me.ToolStripMain.Text = "ToolStrip1"
        '
        'btnClose
        '
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClose.Image = My.Resources.Resources.icon_close
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Margin = New System.Windows.Forms.Padding(20, 1, 10, 2)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(52, 77)
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnClose.ToolTipText = "Close (Esc)"
        '
        'btnKeyBoard
        '
        Me.btnKeyBoard.ForeColor = System.Drawing.Color.White
        Me.btnKeyBoard.Image = My.Resources.Resources.icon_keyboard_white
        Me.btnKeyBoard.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnKeyBoard.Name = "btnKeyBoard"
        Me.btnKeyBoard.Size = New System.Drawing.Size(61, 77)
        Me.btnKeyBoard.Text = "Keyboard"
        Me.btnKeyBoard.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnKeyBoard.ToolTipText = "Keyboard (Ctrl + B)"
        Me.btnKeyBoard.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(12, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(427, 38)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Cash Count Open Counter"
        '
        'btnOK
        '
        Me.btnOK.AllowFocus = False
        Me.btnOK.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOK.Appearance.Options.UseFont = True
        Me.btnOK.Appearance.Options.UseForeColor = True
        Me.btnOK.BackgroundImage = CType(resources.GetObject("btnOK.BackgroundImage"), System.Drawing.Image)
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOK.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnOK.Location = New System.Drawing.Point(784, 384)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnOK.Size = New System.Drawing.Size(89, 144)
        Me.btnOK.TabIndex = 81
        Me.btnOK.Text = "Ok"
        '
        'btnClear
        '
        Me.btnClear.AllowFocus = False
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.BackgroundImage = CType(resources.GetObject("btnClear.BackgroundImage"), System.Drawing.Image)
        Me.btnClear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnClear.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClear.Location = New System.Drawing.Point(784, 308)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClear.Size = New System.Drawing.Size(89, 70)
        Me.btnClear.TabIndex = 82
        Me.btnClear.Text = "Clear"
        '
        'btnBackSpace
        '
        Me.btnBackSpace.AllowFocus = False
        Me.btnBackSpace.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackSpace.Appearance.Options.UseFont = True
        Me.btnBackSpace.BackgroundImage = CType(resources.GetObject("btnBackSpace.BackgroundImage"), System.Drawing.Image)
        Me.btnBackSpace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBackSpace.ImageOptions.Image = CType(resources.GetObject("btnBackSpace.ImageOptions.Image"), System.Drawing.Image)
        Me.btnBackSpace.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBackSpace.Location = New System.Drawing.Point(784, 232)
        Me.btnBackSpace.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btnBackSpace.Name = "btnBackSpace"
        Me.btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnBackSpace.Size = New System.Drawing.Size(89, 70)
        Me.btnBackSpace.TabIndex = 80
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btn0)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnDot)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(548, 459)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel4.TabIndex = 86
        '
        'btn0
        '
        Me.btn0.AllowFocus = False
        Me.btn0.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.BackgroundImage = CType(resources.GetObject("btn0.BackgroundImage"), System.Drawing.Image)
        Me.btn0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn0.Location = New System.Drawing.Point(0, 3)
        Me.btn0.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn0.Name = "btn0"
        Me.btn0.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn0.Size = New System.Drawing.Size(148, 66)
        Me.btn0.TabIndex = 0
        Me.btn0.Text = "0"
        '
        'btnDot
        '
        Me.btnDot.AllowFocus = False
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.Location = New System.Drawing.Point(156, 3)
        Me.btnDot.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnDot.Size = New System.Drawing.Size(70, 66)
        Me.btnDot.TabIndex = 1
        Me.btnDot.Text = "."
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btn1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn2)
        Me.FlowLayoutPanel3.Controls.Add(Me.btn3)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(548, 384)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel3.TabIndex = 85
        '
        'btn1
        '
        Me.btn1.AllowFocus = False
        Me.btn1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn1.Location = New System.Drawing.Point(0, 3)
        Me.btn1.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn1.Name = "btn1"
        Me.btn1.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn1.Size = New System.Drawing.Size(70, 66)
        Me.btn1.TabIndex = 3
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.AllowFocus = False
        Me.btn2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.BackgroundImage = CType(resources.GetObject("btn2.BackgroundImage"), System.Drawing.Image)
        Me.btn2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn2.Location = New System.Drawing.Point(78, 3)
        Me.btn2.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn2.Name = "btn2"
        Me.btn2.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn2.Size = New System.Drawing.Size(70, 66)
        Me.btn2.TabIndex = 4
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.AllowFocus = False
        Me.btn3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.BackgroundImage = CType(resources.GetObject("btn3.BackgroundImage"), System.Drawing.Image)
        Me.btn3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn3.Location = New System.Drawing.Point(156, 3)
        Me.btn3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn3.Name = "btn3"
        Me.btn3.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn3.Size = New System.Drawing.Size(70, 66)
        Me.btn3.TabIndex = 5
        Me.btn3.Text = "3"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel2.Controls.Add(Me.btn4)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn5)
        Me.FlowLayoutPanel2.Controls.Add(Me.btn6)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(548, 308)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel2.TabIndex = 84
        '
        'btn4
        '
        Me.btn4.AllowFocus = False
        Me.btn4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.BackgroundImage = CType(resources.GetObject("btn4.BackgroundImage"), System.Drawing.Image)
        Me.btn4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn4.Location = New System.Drawing.Point(0, 3)
        Me.btn4.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn4.Name = "btn4"
        Me.btn4.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn4.Size = New System.Drawing.Size(70, 67)
        Me.btn4.TabIndex = 6
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.AllowFocus = False
        Me.btn5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.BackgroundImage = CType(resources.GetObject("btn5.BackgroundImage"), System.Drawing.Image)
        Me.btn5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn5.Location = New System.Drawing.Point(78, 3)
        Me.btn5.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn5.Name = "btn5"
        Me.btn5.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn5.Size = New System.Drawing.Size(70, 67)
        Me.btn5.TabIndex = 7
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.AllowFocus = False
        Me.btn6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.BackgroundImage = CType(resources.GetObject("btn6.BackgroundImage"), System.Drawing.Image)
        Me.btn6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn6.Location = New System.Drawing.Point(156, 3)
        Me.btn6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn6.Name = "btn6"
        Me.btn6.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn6.Size = New System.Drawing.Size(70, 67)
        Me.btn6.TabIndex = 8
        Me.btn6.Text = "6"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn7)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn8)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn9)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(548, 232)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(226, 75)
        Me.FlowLayoutPanel1.TabIndex = 83
        '
        'btn7
        '
        Me.btn7.AllowFocus = False
        Me.btn7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.BackgroundImage = CType(resources.GetObject("btn7.BackgroundImage"), System.Drawing.Image)
        Me.btn7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn7.Location = New System.Drawing.Point(0, 3)
        Me.btn7.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn7.Size = New System.Drawing.Size(70, 67)
        Me.btn7.TabIndex = 6
        Me.btn7.Text = "7"
        '
        'btn8
        '
        Me.btn8.AllowFocus = False
        Me.btn8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.BackgroundImage = CType(resources.GetObject("btn8.BackgroundImage"), System.Drawing.Image)
        Me.btn8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn8.Location = New System.Drawing.Point(78, 3)
        Me.btn8.Margin = New System.Windows.Forms.Padding(0, 3, 8, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn8.Size = New System.Drawing.Size(70, 67)
        Me.btn8.TabIndex = 7
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.AllowFocus = False
        Me.btn9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.BackgroundImage = CType(resources.GetObject("btn9.BackgroundImage"), System.Drawing.Image)
        Me.btn9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn9.Location = New System.Drawing.Point(156, 3)
        Me.btn9.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btn9.Size = New System.Drawing.Size(70, 67)
        Me.btn9.TabIndex = 8
        Me.btn9.Text = "9"
        '
        'TotalOfCash
        '
        Me.TotalOfCash.AutoSize = True
        Me.TotalOfCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalOfCash.Location = New System.Drawing.Point(392, 385)
        Me.TotalOfCash.Name = "TotalOfCash"
        Me.TotalOfCash.Size = New System.Drawing.Size(0, 24)
        Me.TotalOfCash.TabIndex = 88
        '
        'dsCashCountOpenCounter
        '
        Me.dsCashCountOpenCounter.DataSetName = "NewDataSet"
        Me.dsCashCountOpenCounter.Tables.AddRange(New System.Data.DataTable() {Me.AcCshCntOpenCounterD})
        '
        'AcCshCntOpenCounterD
        '
        Me.AcCshCntOpenCounterD.Columns.AddRange(New System.Data.DataColumn() {Me.Document, Me.Value, Me.Qty, Me.QtyValue, Me.Description, Me.ItemNo, Me.SumQtyValue, Me.Code})
        Me.AcCshCntOpenCounterD.TableName = "AcCshCntOpenCounterD"
        '
        'Document
        '
        Me.Document.ColumnName = "DocumentNo"
        '
        'Value
        '
        Me.Value.ColumnName = "Value"
        '
        'Qty
        '
        Me.Qty.ColumnName = "Qty"
        '
        'QtyValue
        '
        Me.QtyValue.ColumnName = "QtyValue"
        '
        'Description
        '
        Me.Description.ColumnName = "Description"
        '
        'ItemNo
        '
        Me.ItemNo.ColumnName = "ItemNo"
        '
        'SumQtyValue
        '
        Me.SumQtyValue.ColumnName = "SumQtyValue"
        '
        'Code
        '
        Me.Code.ColumnName = "Code"
        '
        'BSCashCountOpenCounter
        '
        Me.BSCashCountOpenCounter.DataMember = "AcCshCntOpenCounterD"
        Me.BSCashCountOpenCounter.DataSource = Me.dsCashCountOpenCounter
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(548, 157)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Properties.Appearance.Options.UseFont = True
        Me.txtInput.Properties.NullValuePrompt = "Enter Amount"
        Me.txtInput.Size = New System.Drawing.Size(329, 42)
        Me.txtInput.TabIndex = 91
        '
        'gdCount
        '
        Me.gdCount.DataMember = Nothing
        Me.gdCount.DataSource = Me.BSCashCountOpenCounter
        Me.gdCount.Location = New System.Drawing.Point(0, 86)
        Me.gdCount.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.gdCount.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gdCount.MainView = Me.gvCashCount
        Me.gdCount.Name = "gdCount"
        Me.gdCount.Size = New System.Drawing.Size(520, 462)
        Me.gdCount.TabIndex = 92
        Me.gdCount.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCashCount})
        '
        'gvCashCount
        '
        Me.gvCashCount.Appearance.ColumnFilterButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButton.ForeColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.ColumnFilterButton.Options.UseBackColor = True
        Me.gvCashCount.Appearance.ColumnFilterButton.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.ColumnFilterButton.Options.UseForeColor = True
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.Options.UseBackColor = True
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.ColumnFilterButtonActive.Options.UseForeColor = True
        Me.gvCashCount.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.Empty.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.Empty.Options.UseBackColor = True
        Me.gvCashCount.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.EvenRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.EvenRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.EvenRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.EvenRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.EvenRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FilterCloseButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FilterCloseButton.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FilterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.FilterPanel.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FilterPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FilterPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FixedLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.gvCashCount.Appearance.FixedLine.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.FocusedCell.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.FocusedCell.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FocusedCell.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FocusedCell.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FocusedCell.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.FocusedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FocusedRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FocusedRow.Options.UseFont = True
        Me.gvCashCount.Appearance.FocusedRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.FooterPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FooterPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.FooterPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.FooterPanel.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.FooterPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.GroupButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.GroupButton.BorderColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gvCashCount.Appearance.GroupButton.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupButton.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.GroupFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupFooter.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupFooter.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.GroupFooter.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupFooter.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.GroupFooter.Options.UseForeColor = True
        Me.gvCashCount.Appearance.GroupPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.GroupPanel.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.GroupPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.GroupRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.gvCashCount.Appearance.GroupRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.GroupRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.GroupRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.GroupRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.HeaderPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gvCashCount.Appearance.HeaderPanel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gvCashCount.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.gvCashCount.Appearance.HeaderPanel.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.gvCashCount.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.HideSelectionRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.HideSelectionRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.OddRow.BorderColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.OddRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.OddRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.OddRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.OddRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.Preview.Font = New System.Drawing.Font("Verdana", 7.5!)
        Me.gvCashCount.Appearance.Preview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.gvCashCount.Appearance.Preview.Options.UseFont = True
        Me.gvCashCount.Appearance.Preview.Options.UseForeColor = True
        Me.gvCashCount.Appearance.Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvCashCount.Appearance.Row.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.Row.Options.UseBackColor = True
        Me.gvCashCount.Appearance.Row.Options.UseFont = True
        Me.gvCashCount.Appearance.Row.Options.UseForeColor = True
        Me.gvCashCount.Appearance.RowSeparator.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvCashCount.Appearance.RowSeparator.BackColor2 = System.Drawing.Color.White
        Me.gvCashCount.Appearance.RowSeparator.Options.UseBackColor = True
        Me.gvCashCount.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.SelectedRow.BorderColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.gvCashCount.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.gvCashCount.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvCashCount.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.gvCashCount.Appearance.SelectedRow.Options.UseForeColor = True
        Me.gvCashCount.Appearance.TopNewRow.BackColor = System.Drawing.Color.White
        Me.gvCashCount.Appearance.TopNewRow.Options.UseBackColor = True
        Me.gvCashCount.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDescription, Me.colValue, Me.colQty, Me.colQtyValue})
        Me.gvCashCount.DetailHeight = 284
        Me.gvCashCount.GridControl = Me.gdCount
        Me.gvCashCount.Name = "gvCashCount"
        Me.gvCashCount.OptionsCustomization.AllowFilter = False
        Me.gvCashCount.OptionsNavigation.EnterMoveNextColumn = True
        Me.gvCashCount.OptionsView.EnableAppearanceEvenRow = True
        Me.gvCashCount.OptionsView.EnableAppearanceOddRow = True
        Me.gvCashCount.OptionsView.ShowGroupPanel = False
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.MinWidth = 15
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        Me.colDescription.Width = 118
        '
        'colValue
        '
        Me.colValue.Caption = "Unit"
        Me.colValue.CustomizationCaption = "Unit"
        Me.colValue.FieldName = "Value"
        Me.colValue.MinWidth = 15
        Me.colValue.Name = "colValue"
        Me.colValue.OptionsColumn.AllowFocus = False
        Me.colValue.OptionsColumn.ReadOnly = True
        Me.colValue.Visible = True
        Me.colValue.VisibleIndex = 1
        Me.colValue.Width = 79
        '
        'colQty
        '
        Me.colQty.Caption = "Qty/ Value"
        Me.colQty.CustomizationCaption = "Qty/ Value"
        Me.colQty.FieldName = "Qty"
        Me.colQty.MinWidth = 15
        Me.colQty.Name = "colQty"
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 2
        Me.colQty.Width = 91
        '
        'colQtyValue
        '
        Me.colQtyValue.Caption = "Amount"
        Me.colQtyValue.CustomizationCaption = "Amount"
        Me.colQtyValue.FieldName = "QtyValue"
        Me.colQtyValue.MinWidth = 15
        Me.colQtyValue.Name = "colQtyValue"
        Me.colQtyValue.OptionsColumn.AllowFocus = False
        Me.colQtyValue.OptionsColumn.ReadOnly = True
        Me.colQtyValue.Visible = True
        Me.colQtyValue.VisibleIndex = 3
        Me.colQtyValue.Width = 115
        '
        'txtCountTotal
        '
        Me.txtCountTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCountTotal.BackColor = System.Drawing.Color.White
        Me.txtCountTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCountTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.txtCountTotal.Location = New System.Drawing.Point(372, 554)
        Me.txtCountTotal.Name = "txtCountTotal"
        Me.txtCountTotal.ReadOnly = True
        Me.txtCountTotal.Size = New System.Drawing.Size(145, 42)
        Me.txtCountTotal.TabIndex = 93
        Me.txtCountTotal.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(66, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(548, 554)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(158, 50)
        Me.btnCancel.TabIndex = 96
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.ToolTip = "Cancel (Ctl + C)"
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(91, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(712, 554)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(161, 51)
        Me.btnSave.TabIndex = 95
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTip = "Save (Ctl + Enter)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(551, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 25)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Open Counter Amount"
        '
        'frmCashCountOpenCounter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(903, 643)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(CountTotalLabel)
        Me.Controls.Add(Me.txtCountTotal)
        Me.Controls.Add(Me.gdCount)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.TotalOfCash)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnBackSpace)
        Me.Controls.Add(Me.FlowLayoutPanel4)
        Me.Controls.Add(Me.FlowLayoutPanel3)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCashCountOpenCounter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOpenCounterCount"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ToolStripMain.ResumeLayout(False)
        Me.ToolStripMain.PerformLayout()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.dsCashCountOpenCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcCshCntOpenCounterD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BSCashCountOpenCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gdCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvCashCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripMain As System.Windows.Forms.ToolStrip
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKeyBoard As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackSpace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As FlowLayoutPanel
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TotalOfCash As Label
    Friend WithEvents dsCashCountOpenCounter As DataSet
    Friend WithEvents BSCashCountOpenCounter As BindingSource
    Friend WithEvents AcCshCntOpenCounterD As DataTable
    Friend WithEvents Document As DataColumn
    Friend WithEvents Value As DataColumn
    Friend WithEvents Qty As DataColumn
    Friend WithEvents QtyValue As DataColumn
    Friend WithEvents Description As DataColumn
    Friend WithEvents ItemNo As DataColumn
    Friend WithEvents txtInput As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gdCount As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvCashCount As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQtyValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtCountTotal As TextBox
    Friend WithEvents SumQtyValue As DataColumn
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Code As DataColumn
    Friend WithEvents Label1 As Label
End Class
