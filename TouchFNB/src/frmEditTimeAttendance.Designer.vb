<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditTimeAttendance
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpStaTime = New System.Windows.Forms.DateTimePicker()
        Me.dtpEndTime = New System.Windows.Forms.DateTimePicker()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpUpdateTimeFrom = New System.Windows.Forms.DateTimePicker()
        Me.BSAcTimeAttend = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUpDataSet = New TouchFNB.LookUpDataSet()
        Me.dtpUpdateTimeTo = New System.Windows.Forms.DateTimePicker()
        Me.rdUpdateFrom = New System.Windows.Forms.RadioButton()
        Me.rdUpdateTo = New System.Windows.Forms.RadioButton()
        Me.rdUpdateBoth = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SwapTimeInDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SwapTimeOutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SwapType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAAcTimeAttend = New TouchFNB.LookUpDataSetTableAdapters.AcTimeAttendTableAdapter()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tsMain.SuspendLayout()
        CType(Me.BSAcTimeAttend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Xp_Blue
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(990, 85)
        Me.Panel1.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureBox1.Image = My.Resources.Resources.TouchPOS_White
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(166, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnClose})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(867, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(123, 85)
        Me.ToolStrip2.TabIndex = 10
        Me.ToolStrip2.Text = "Terminal Setting"
        '
        'btnClose
        '
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Image = My.Resources.Resources.ShutDown1
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Red
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 82)
        Me.btnClose.Text = "&Close"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(177, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(319, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Time Attendance Editor"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(179, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 20)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "To"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 20)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "From"
        '
        'dtpStaTime
        '
        Me.dtpStaTime.CustomFormat = "dd/MM/yyyy hh:mm:ss tt"
        Me.dtpStaTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStaTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStaTime.Location = New System.Drawing.Point(31, 40)
        Me.dtpStaTime.Name = "dtpStaTime"
        Me.dtpStaTime.ShowUpDown = True
        Me.dtpStaTime.Size = New System.Drawing.Size(146, 35)
        Me.dtpStaTime.TabIndex = 25
        Me.dtpStaTime.Value = New Date(2007, 8, 23, 0, 0, 0, 0)
        '
        'dtpEndTime
        '
        Me.dtpEndTime.CustomFormat = "dd/MM/yyyy hh:mm:ss tt"
        Me.dtpEndTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpEndTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEndTime.Location = New System.Drawing.Point(183, 40)
        Me.dtpEndTime.Name = "dtpEndTime"
        Me.dtpEndTime.ShowUpDown = True
        Me.dtpEndTime.Size = New System.Drawing.Size(147, 35)
        Me.dtpEndTime.TabIndex = 26
        Me.dtpEndTime.Value = New Date(2007, 8, 23, 23, 59, 59, 0)
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblName.Location = New System.Drawing.Point(590, 114)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(292, 37)
        Me.lblName.TabIndex = 116
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label7.Location = New System.Drawing.Point(502, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 37)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "Name :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BackgroundImage = My.Resources.Resources.Xp_Blue
        Me.Panel2.Controls.Add(Me.tsMain)
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 511)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(990, 101)
        Me.Panel2.TabIndex = 118
        '
        'tsMain
        '
        Me.tsMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tsMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.ImageScalingSize = New System.Drawing.Size(80, 80)
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRefresh})
        Me.tsMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tsMain.Location = New System.Drawing.Point(903, 0)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(87, 101)
        Me.tsMain.TabIndex = 5
        Me.tsMain.Text = "Terminal Setting"
        '
        'btnRefresh
        '
        Me.btnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRefresh.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.ForeColor = System.Drawing.Color.White
        Me.btnRefresh.Image = My.Resources.Resources.Tick
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(84, 98)
        Me.btnRefresh.Text = "Update"
        Me.btnRefresh.ToolTipText = "Update"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 48.0!, System.Drawing.FontStyle.Bold)
        Me.LinkLabel2.ForeColor = System.Drawing.Color.White
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(0, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(0, 73)
        Me.LinkLabel2.TabIndex = 4
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.White
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.BackgroundImage = My.Resources.Resources.Tick
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(336, 40)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(118, 35)
        Me.btnOK.TabIndex = 119
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(189, 20)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Change Sign Out Time"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 20)
        Me.Label4.TabIndex = 122
        Me.Label4.Text = "Change Sign In Time"
        '
        'dtpUpdateTimeFrom
        '
        Me.dtpUpdateTimeFrom.CustomFormat = "dd/MM/yyyy hh:mm:ss tt"
        Me.dtpUpdateTimeFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BSAcTimeAttend, "SwapTimeIn", True))
        Me.dtpUpdateTimeFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpUpdateTimeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUpdateTimeFrom.Location = New System.Drawing.Point(32, 38)
        Me.dtpUpdateTimeFrom.Name = "dtpUpdateTimeFrom"
        Me.dtpUpdateTimeFrom.ShowUpDown = True
        Me.dtpUpdateTimeFrom.Size = New System.Drawing.Size(283, 35)
        Me.dtpUpdateTimeFrom.TabIndex = 120
        Me.dtpUpdateTimeFrom.Value = New Date(2007, 8, 23, 0, 0, 0, 0)
        '
        'BSAcTimeAttend
        '
        Me.BSAcTimeAttend.DataMember = "AcTimeAttend"
        Me.BSAcTimeAttend.DataSource = Me.LookUpDataSet
        '
        'LookUpDataSet
        '
        Me.LookUpDataSet.DataSetName = "LookUpDataSet"
        Me.LookUpDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtpUpdateTimeTo
        '
        Me.dtpUpdateTimeTo.CustomFormat = "dd/MM/yyyy hh:mm:ss tt"
        Me.dtpUpdateTimeTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BSAcTimeAttend, "SwapTimeOut", True))
        Me.dtpUpdateTimeTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpUpdateTimeTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUpdateTimeTo.Location = New System.Drawing.Point(32, 130)
        Me.dtpUpdateTimeTo.Name = "dtpUpdateTimeTo"
        Me.dtpUpdateTimeTo.ShowUpDown = True
        Me.dtpUpdateTimeTo.Size = New System.Drawing.Size(283, 35)
        Me.dtpUpdateTimeTo.TabIndex = 121
        Me.dtpUpdateTimeTo.Value = New Date(2007, 8, 23, 23, 59, 59, 0)
        '
        'rdUpdateFrom
        '
        Me.rdUpdateFrom.AutoSize = True
        Me.rdUpdateFrom.Location = New System.Drawing.Point(26, 19)
        Me.rdUpdateFrom.Name = "rdUpdateFrom"
        Me.rdUpdateFrom.Size = New System.Drawing.Size(122, 17)
        Me.rdUpdateFrom.TabIndex = 124
        Me.rdUpdateFrom.TabStop = True
        Me.rdUpdateFrom.Text = "Update Sign In Time"
        Me.rdUpdateFrom.UseVisualStyleBackColor = True
        '
        'rdUpdateTo
        '
        Me.rdUpdateTo.AutoSize = True
        Me.rdUpdateTo.Location = New System.Drawing.Point(26, 51)
        Me.rdUpdateTo.Name = "rdUpdateTo"
        Me.rdUpdateTo.Size = New System.Drawing.Size(130, 17)
        Me.rdUpdateTo.TabIndex = 125
        Me.rdUpdateTo.TabStop = True
        Me.rdUpdateTo.Text = "Update Sign Out Time"
        Me.rdUpdateTo.UseVisualStyleBackColor = True
        '
        'rdUpdateBoth
        '
        Me.rdUpdateBoth.AutoSize = True
        Me.rdUpdateBoth.Location = New System.Drawing.Point(26, 85)
        Me.rdUpdateBoth.Name = "rdUpdateBoth"
        Me.rdUpdateBoth.Size = New System.Drawing.Size(111, 17)
        Me.rdUpdateBoth.TabIndex = 126
        Me.rdUpdateBoth.TabStop = True
        Me.rdUpdateBoth.Text = "Update Both Date"
        Me.rdUpdateBoth.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdUpdateFrom)
        Me.GroupBox1.Controls.Add(Me.rdUpdateBoth)
        Me.GroupBox1.Controls.Add(Me.rdUpdateTo)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 171)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(283, 119)
        Me.GroupBox1.TabIndex = 127
        Me.GroupBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.dtpEndTime)
        Me.Panel3.Controls.Add(Me.dtpStaTime)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.btnOK)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 85)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(990, 82)
        Me.Panel3.TabIndex = 128
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.dtpUpdateTimeTo)
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.dtpUpdateTimeFrom)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(652, 167)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(338, 344)
        Me.Panel4.TabIndex = 129
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodeDataGridViewTextBoxColumn, Me.SwapTimeInDataGridViewTextBoxColumn, Me.SwapTimeOutDataGridViewTextBoxColumn, Me.SwapType})
        Me.DataGridView1.DataSource = Me.BSAcTimeAttend
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(0, 167)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(652, 344)
        Me.DataGridView1.TabIndex = 130
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        Me.CodeDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        '
        'SwapTimeInDataGridViewTextBoxColumn
        '
        Me.SwapTimeInDataGridViewTextBoxColumn.DataPropertyName = "SwapTimeIn"
        Me.SwapTimeInDataGridViewTextBoxColumn.HeaderText = "Sign In Time"
        Me.SwapTimeInDataGridViewTextBoxColumn.Name = "SwapTimeInDataGridViewTextBoxColumn"
        Me.SwapTimeInDataGridViewTextBoxColumn.Width = 150
        '
        'SwapTimeOutDataGridViewTextBoxColumn
        '
        Me.SwapTimeOutDataGridViewTextBoxColumn.DataPropertyName = "SwapTimeOut"
        Me.SwapTimeOutDataGridViewTextBoxColumn.HeaderText = "Sign Out Time"
        Me.SwapTimeOutDataGridViewTextBoxColumn.Name = "SwapTimeOutDataGridViewTextBoxColumn"
        Me.SwapTimeOutDataGridViewTextBoxColumn.Width = 150
        '
        'SwapType
        '
        Me.SwapType.DataPropertyName = "SwapType"
        Me.SwapType.HeaderText = "SwapType"
        Me.SwapType.Name = "SwapType"
        '
        'DAAcTimeAttend
        '
        Me.DAAcTimeAttend.ClearBeforeFill = True
        '
        'frmEditTimeAttendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 612)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmEditTimeAttendance"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEditTimeAttendance"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        CType(Me.BSAcTimeAttend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents btnClose As ToolStripButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpStaTime As DateTimePicker
    Friend WithEvents dtpEndTime As DateTimePicker
    Friend WithEvents LookUpDataSet As TouchFNB.LookUpDataSet
    Friend WithEvents BSAcTimeAttend As BindingSource
    Friend WithEvents DAAcTimeAttend As LookUpDataSetTableAdapters.AcTimeAttendTableAdapter
    Friend WithEvents lblName As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents tsMain As ToolStrip
    Friend WithEvents btnRefresh As ToolStripButton
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents btnOK As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents dtpUpdateTimeFrom As DateTimePicker
    Friend WithEvents dtpUpdateTimeTo As DateTimePicker
    Friend WithEvents rdUpdateFrom As RadioButton
    Friend WithEvents rdUpdateTo As RadioButton
    Friend WithEvents rdUpdateBoth As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents CodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SwapTimeInDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SwapTimeOutDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SwapType As DataGridViewTextBoxColumn
End Class
